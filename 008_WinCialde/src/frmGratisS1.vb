' Declares the fields of a partial Windows Forms class: a component container, eighteen labels and
' two class-level helper fields. Other partial parts of the class can use any of these fields.
Imports WinCialde.ComportNET
Imports Declarations
Imports System.ComponentModel
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGratisS1
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form"

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handler methods attach to these labels with Handles clauses. Assigning a new
    ''' label to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents Label5_18 As System.Windows.Forms.Label
    Friend WithEvents Label5_17 As System.Windows.Forms.Label
    Friend WithEvents Label5_16 As System.Windows.Forms.Label
    Friend WithEvents Label5_15 As System.Windows.Forms.Label
    Friend WithEvents Label5_14 As System.Windows.Forms.Label
    Friend WithEvents Label5_13 As System.Windows.Forms.Label
    Friend WithEvents Label5_12 As System.Windows.Forms.Label
    Friend WithEvents Label5_11 As System.Windows.Forms.Label
    Friend WithEvents Label5_10 As System.Windows.Forms.Label
    Friend WithEvents Label5_9 As System.Windows.Forms.Label
    Friend WithEvents Label5_8 As System.Windows.Forms.Label
    Friend WithEvents Label5_7 As System.Windows.Forms.Label
    Friend WithEvents Label5_6 As System.Windows.Forms.Label
    Friend WithEvents Label5_5 As System.Windows.Forms.Label
    Friend WithEvents Label5_4 As System.Windows.Forms.Label
    Friend WithEvents Label5_3 As System.Windows.Forms.Label
    Friend WithEvents Label5_2 As System.Windows.Forms.Label
    Friend WithEvents Label5_1 As System.Windows.Forms.Label
#End Region

    Dim ctrl As Control
    ''' <summary>
    ''' As a Byte, k holds only 0 to 255. Going past 255 raises an OverflowException while Visual
    ''' Basic's default overflow checks are on.
    ''' </summary>
    Dim k As Byte
End Class
