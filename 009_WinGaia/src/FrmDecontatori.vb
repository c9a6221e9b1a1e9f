' Designer-generated partial declaration of a Windows Forms form that holds the form's controls as
' fields: numbered group boxes with labels, two radio buttons in a group box, a tab control, and
' numeric up-down inputs each paired with a label. The constructor builds these controls, and
' Dispose releases the designer's component container before the base form cleans up.
Imports System
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDecontatori
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the partial class bind to these controls with Handles
    ''' clauses; reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents LabelAb_1 As System.Windows.Forms.Label
    Friend WithEvents LabelAb_0 As System.Windows.Forms.Label
    Friend WithEvents Group_Dec_8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each ENAB_n input is declared next to an ENABL_n label with the same index.
    ''' </summary>
    Friend WithEvents ENABL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAB_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_1 As System.Windows.Forms.Label
    Friend WithEvents ENAB_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAB_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENABL_2 As System.Windows.Forms.Label
    Friend WithEvents ENAB_2 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Dim at class level makes these fields private; Nowrite starts False and tem starts 0 until
    ''' code sets them.
    ''' </summary>
    Dim Nowrite As Boolean
    Dim tem As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because the control fields stay Nothing until it assigns
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer. The
        ' null check covers forms whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own handle and child controls are still
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
