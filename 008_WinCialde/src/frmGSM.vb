' Designer-generated half of a Windows Forms form, holding three switch-slider controls, integer
' mode fields, a large byte buffer, per-board identity bytes and many string fields. The class's
' other partial declarations, including InitializeComponent, use these fields. Dispose releases
' the designer's component container before the base form.
Imports VB = Microsoft.VisualBasic


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmGSM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so event handlers elsewhere in the class can attach to these sliders
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents AxiSwitchSliderX0 As AxisDigitalLibrary.AxiSwitchSliderX
    Friend WithEvents AxiSwitchSliderX1 As AxisDigitalLibrary.AxiSwitchSliderX
    Friend WithEvents AxiSwitchSliderX2 As AxisDigitalLibrary.AxiSwitchSliderX

    Private FLAG As Integer
    Private FModo As Integer
    Private FGio As Integer
    Private FModoC As Integer
    Private FGioC As Integer
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private Nowrite As Boolean = True

    Private VarOpenFile As Boolean
    Private SaveFile As Boolean

    Private Contatore As Integer
    Private PrimaLettura As Boolean = True

    ''' <summary>
    ''' The upper bound is 400000, so the array holds 400001 bytes (indexes 0 to 400000).
    ''' </summary>
    Private DatoX(400000) As Byte 'contiene i valori letti dalla scheda 
    Private Testo As String       'contiene il testo del file

    Private CHScheda As Long
    Private VerScheda As String
    Private RevSoftware As Byte
    Private RevRamEeprom As Byte
    Private CHCliente As Byte
    Private Matricola1 As Byte
    Private Matricola2 As Byte
    Private Matricola3 As Byte
    Private Locazione1 As Byte
    Private Locazione2 As Byte
    Private Locazione3 As Byte
    Private NCliente1 As Byte
    Private NCliente2 As Byte
    Private Tipomachine As Byte

    Const DatiGSM As Integer = 624
    Const StartAddr As Integer = 76

    Const MaxLFLFIX As Integer = 1403
    Const MaxLFLFIX_old As Integer = 987

    Private DatoIEMAIL1 As String
    Private DatoIEMAIL2 As String
    Private DatoIEMAIL3 As String
    Private DatoAPN1 As String
    Private DatoAPN2 As String
    Private DatoSMTP1 As String
    Private DatoSMTP2 As String
    Private DatoOGG1 As String
    Private DatoOGG2 As String
    Private DatoNAMEDOM1 As String
    Private DatoNAMEDOM2 As String

    Private DatoIEMAIL1A As String
    Private DatoIEMAIL2A As String
    Private DatoIEMAIL3A As String

    Private DatoNTELSIM1 As String
    Private DatoNTELSIM2 As String
    Private DatoNTELSIM3 As String

    Private DatoIEMITT1 As String
    Private DatoIEMITT2 As String
    Private DatoIEMITT3 As String

    Private ThisForm As Byte

    ''' <summary>
    ''' Field initializers such as Nowrite = True and PrimaLettura = True run before this body. Any
    ''' ValueChanged raised while InitializeComponent builds the controls therefore already sees
    ''' Nowrite set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws. When disposing is False, the components are left alone and only the base call
        ' runs.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
