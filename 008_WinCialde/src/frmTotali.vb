' Holds the designer-managed fields of a Windows Forms form: a component container, four numbered
' sets of labels (15, 20, 13 and 13 labels), one group box and a timer. The controls are declared
' WithEvents, so any method of the partial class can bind to their events through a Handles
' clause. Two further fields give the class a reference to a control and a small byte counter.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTotali
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ' Oggetto Designer richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels are grouped only by their names, Label6_n, Label5_n, Label7_n and Label8_n. Their
    ''' order in this list differs from their numbering, so code that walks them by name must build
    ''' the name rather than rely on declaration order.
    ''' </summary>
    Friend WithEvents Label6_15 As System.Windows.Forms.Label
    Friend WithEvents Label6_14 As System.Windows.Forms.Label
    Friend WithEvents Label6_13 As System.Windows.Forms.Label
    Friend WithEvents Label6_12 As System.Windows.Forms.Label
    Friend WithEvents Label6_11 As System.Windows.Forms.Label
    Friend WithEvents Label6_10 As System.Windows.Forms.Label
    Friend WithEvents Label6_9 As System.Windows.Forms.Label
    Friend WithEvents Label6_8 As System.Windows.Forms.Label
    Friend WithEvents Label6_7 As System.Windows.Forms.Label
    Friend WithEvents Label6_6 As System.Windows.Forms.Label
    Friend WithEvents Label6_5 As System.Windows.Forms.Label
    Friend WithEvents Label6_4 As System.Windows.Forms.Label
    Friend WithEvents Label6_3 As System.Windows.Forms.Label
    Friend WithEvents Label6_2 As System.Windows.Forms.Label
    Friend WithEvents Label6_1 As System.Windows.Forms.Label
    Friend WithEvents Label5_20 As System.Windows.Forms.Label
    Friend WithEvents Label5_19 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' Because the group box is declared WithEvents, assigning a new instance to this field moves
    ''' any Handles-bound handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8_13 As System.Windows.Forms.Label
    Friend WithEvents Label7_10 As System.Windows.Forms.Label
    Friend WithEvents Label8_12 As System.Windows.Forms.Label
    Friend WithEvents Label7_13 As System.Windows.Forms.Label
    Friend WithEvents Label8_11 As System.Windows.Forms.Label
    Friend WithEvents Label7_12 As System.Windows.Forms.Label
    Friend WithEvents Label8_10 As System.Windows.Forms.Label
    Friend WithEvents Label7_11 As System.Windows.Forms.Label
    Friend WithEvents Label8_9 As System.Windows.Forms.Label
    Friend WithEvents Label7_9 As System.Windows.Forms.Label
    Friend WithEvents Label8_8 As System.Windows.Forms.Label
    Friend WithEvents Label7_7 As System.Windows.Forms.Label
    Friend WithEvents Label8_7 As System.Windows.Forms.Label
    Friend WithEvents Label7_8 As System.Windows.Forms.Label
    Friend WithEvents Label8_6 As System.Windows.Forms.Label
    Friend WithEvents Label7_6 As System.Windows.Forms.Label
    Friend WithEvents Label8_5 As System.Windows.Forms.Label
    Friend WithEvents Label7_5 As System.Windows.Forms.Label
    Friend WithEvents Label8_4 As System.Windows.Forms.Label
    Friend WithEvents Label7_4 As System.Windows.Forms.Label
    Friend WithEvents Label8_3 As System.Windows.Forms.Label
    Friend WithEvents Label7_3 As System.Windows.Forms.Label
    Friend WithEvents Label7_2 As System.Windows.Forms.Label
    Friend WithEvents Label8_2 As System.Windows.Forms.Label
    Friend WithEvents Label8_1 As System.Windows.Forms.Label
    Friend WithEvents Label7_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update these labels
    ''' directly without marshalling. It raises no Tick until Enabled is set to True or Start is
    ''' called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
#End Region


    ''' <summary>
    ''' This field has no initializer, so it stays Nothing until code assigns it. Any member access
    ''' before that assignment throws NullReferenceException.
    ''' </summary>
    Private ctrl As Control
    ''' <summary>
    ''' Dim at class level makes this field Private. It starts at 0 and holds values from 0 to 255.
    ''' With Visual Basic's default integer overflow checking, adding 1 to 255 throws
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim ar As Byte

End Class
