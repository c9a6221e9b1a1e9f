' Declares part of a Windows Forms window: thirty labels and thirty ObsaRa.FullCtr controls in
' three blocks of ten each, a group box, and two more label and FullCtr pairs. It also holds a
' private list and an initialisation flag for the form's own code. The constructor builds the
' controls, and Dispose releases the designer's component container before the base form cleans
' up. Controls are Friend WithEvents, so other code in the same project can reach them and handler
' methods with Handles clauses can attach to their events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAssPSFA
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' FullCtr30 to FullCtr39 sit beside Label33 to Label42. The blocks below follow the same
    ''' pattern: FullCtr20 to 29 with Label23 to 32, and FullCtr10 to 19 with Label13 to 22.
    ''' </summary>
    Friend WithEvents FullCtr30 As ObsaRa.FullCtr
    Friend WithEvents FullCtr31 As ObsaRa.FullCtr
    Friend WithEvents FullCtr32 As ObsaRa.FullCtr
    Friend WithEvents FullCtr33 As ObsaRa.FullCtr
    Friend WithEvents FullCtr34 As ObsaRa.FullCtr
    Friend WithEvents FullCtr35 As ObsaRa.FullCtr
    Friend WithEvents FullCtr36 As ObsaRa.FullCtr
    Friend WithEvents FullCtr37 As ObsaRa.FullCtr
    Friend WithEvents FullCtr38 As ObsaRa.FullCtr
    Friend WithEvents FullCtr39 As ObsaRa.FullCtr
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents FullCtr20 As ObsaRa.FullCtr
    Friend WithEvents FullCtr21 As ObsaRa.FullCtr
    Friend WithEvents FullCtr22 As ObsaRa.FullCtr
    Friend WithEvents FullCtr23 As ObsaRa.FullCtr
    Friend WithEvents FullCtr24 As ObsaRa.FullCtr
    Friend WithEvents FullCtr25 As ObsaRa.FullCtr
    Friend WithEvents FullCtr26 As ObsaRa.FullCtr
    Friend WithEvents FullCtr27 As ObsaRa.FullCtr
    Friend WithEvents FullCtr28 As ObsaRa.FullCtr
    Friend WithEvents FullCtr29 As ObsaRa.FullCtr
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FullCtr19 As ObsaRa.FullCtr
    Friend WithEvents FullCtr18 As ObsaRa.FullCtr
    Friend WithEvents FullCtr17 As ObsaRa.FullCtr
    Friend WithEvents FullCtr16 As ObsaRa.FullCtr
    Friend WithEvents FullCtr15 As ObsaRa.FullCtr
    Friend WithEvents FullCtr14 As ObsaRa.FullCtr
    Friend WithEvents FullCtr13 As ObsaRa.FullCtr
    Friend WithEvents FullCtr12 As ObsaRa.FullCtr
    Friend WithEvents FullCtr11 As ObsaRa.FullCtr
    Friend WithEvents FullCtr10 As ObsaRa.FullCtr
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr80 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr81 As ObsaRa.FullCtr

    ''' <summary>
    ''' An untyped ArrayList holds Object items, so code reading from it must cast each element back
    ''' to its real type.
    ''' </summary>
    Private ListPar As New ArrayList
    ''' <summary>
    ''' Starts True for every new instance of the form. Nothing shown here sets it to False.
    ''' </summary>
    Private OnInit As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it has been called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' When disposing is False the call comes from finalisation, where other managed
            ' objects may already be gone, so only the True path touches the container. The
            ' container can also be Nothing if no component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
