' Defines a Windows Forms window as a designer-marked partial class. Its fields are many
' ObsaRa.FullCtr controls, most paired with a Label, plus a Timer. The constructor runs the base
' Form constructor and then InitializeComponent; until that call, every WithEvents control field
' is Nothing. An ArrayList and a Boolean that starts True hold form-level state for the other
' members of this partial class. Dispose frees the components container only on an explicit
' dispose, and always passes the call on to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAssPSFB
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field wires any Handles clauses on it to the new control. The FullCtr
    ''' and Label numbers do not run in matching pairs; for example, FullCtr39 is declared beside
    ''' Label53.
    ''' </summary>
    Friend WithEvents FullCtr39 As ObsaRa.FullCtr
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents FullCtr38 As ObsaRa.FullCtr
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents FullCtr37 As ObsaRa.FullCtr
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents FullCtr36 As ObsaRa.FullCtr
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents FullCtr35 As ObsaRa.FullCtr
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents FullCtr34 As ObsaRa.FullCtr
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents FullCtr33 As ObsaRa.FullCtr
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents FullCtr32 As ObsaRa.FullCtr
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents FullCtr31 As ObsaRa.FullCtr
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents FullCtr30 As ObsaRa.FullCtr
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents FullCtr50 As ObsaRa.FullCtr
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents FullCtr51 As ObsaRa.FullCtr
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents FullCtr52 As ObsaRa.FullCtr
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents FullCtr53 As ObsaRa.FullCtr
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents FullCtr54 As ObsaRa.FullCtr
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents FullCtr55 As ObsaRa.FullCtr
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents FullCtr56 As ObsaRa.FullCtr
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents FullCtr57 As ObsaRa.FullCtr
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents FullCtr58 As ObsaRa.FullCtr
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents FullCtr59 As ObsaRa.FullCtr
    Friend WithEvents FullCtr49 As ObsaRa.FullCtr
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents FullCtr48 As ObsaRa.FullCtr
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents FullCtr47 As ObsaRa.FullCtr
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents FullCtr46 As ObsaRa.FullCtr
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents FullCtr45 As ObsaRa.FullCtr
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents FullCtr44 As ObsaRa.FullCtr
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents FullCtr43 As ObsaRa.FullCtr
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents FullCtr42 As ObsaRa.FullCtr
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents FullCtr41 As ObsaRa.FullCtr
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents FullCtr40 As ObsaRa.FullCtr
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr81 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr80 As ObsaRa.FullCtr

    ''' <summary>
    ''' Untyped ArrayList: items are stored as Object and must be cast back when read.
    ''' </summary>
    Dim ListPar As New ArrayList
    ''' <summary>
    ''' VB runs field initializers right after MyBase.New, so this is already True while
    ''' InitializeComponent sets control properties.
    ''' </summary>
    Dim OnInit As Boolean = True

    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when no designer component needed a container. disposing is
            ' False on the finalizer path, where managed objects must be left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base Form still releases its handle and child controls even
            ' if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
