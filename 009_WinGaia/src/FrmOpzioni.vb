' A Windows Forms dialog class whose constructor calls InitializeComponent and whose Dispose
' override releases the component container before the base form. Its fields hold labels, numeric
' spinners, two radio buttons and a group box, plus private flags, counters and byte values.
' Option Strict Off lets this file use late binding and implicit narrowing conversions.
Option Strict Off


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmOpzioni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run here first, because every WithEvents control field stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' Managed components are released only when disposing is True, so a finalizer-driven
            ' call skips them. The Nothing check covers a form with no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls, and Friend exposes
    ''' them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents ENARL_1 As System.Windows.Forms.Label
    Friend WithEvents ENAR_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENARL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAR_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAAL_0 As System.Windows.Forms.Label
    Friend WithEvents ENAA_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EVADTS_2 As System.Windows.Forms.RadioButton
    Friend WithEvents EVADTS_1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ENABL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAB_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ENAVL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAV_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ENAVL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAV_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAVL_7 As System.Windows.Forms.Label
    Friend WithEvents ENAV_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAVL_6 As System.Windows.Forms.Label
    Friend WithEvents ENAV_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAVL_5 As System.Windows.Forms.Label
    Friend WithEvents ENAV_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ENAZL_4 As System.Windows.Forms.Label
    Friend WithEvents ENAZ_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ENAZL_3 As System.Windows.Forms.Label
    Friend WithEvents ENAZ_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ENABL_5 As System.Windows.Forms.Label
    Friend WithEvents ENAB_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ENABL3_0 As System.Windows.Forms.Label
    Friend WithEvents ENAB3_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label

    ''' <summary>
    ''' OnInit starts True, while Nowrite starts False by default.
    ''' </summary>
    Private OnInit As Boolean = True
    Private Nowrite As Boolean

    Private nlingua As Byte
    ''' <summary>
    ''' The upper bound is 6, so the array has seven slots, indexed 0 to 6.
    ''' </summary>
    Private vLingua(6) As String

    Private tem As Integer
    Private tem1 As Integer
    Private attiva As Boolean = False
    Private abi2 As Integer

    Private abiVega As Byte
    Private abiRow As Byte

    ''' <summary>
    ''' A class-level Dim is Private, the same as the fields declared above.
    ''' </summary>
    Dim SensoreBicchiere As Boolean

    ''' <summary>
    ''' Byte fields hold 0 to 255, and assigning values outside that range raises an overflow at run
    ''' time.
    ''' </summary>
    Dim abi3 As Byte
End Class
