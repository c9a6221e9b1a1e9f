<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmItemNumber1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, where disposing is True.
        ' During finalization they may already have been collected, so they are left alone. The
        ' Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Every component registered in the container is disposed with it. A Timer constructed
            ' with this container, for example, stops raising Tick here.
            components.Dispose()
        End If
        ' This line is reached on both paths, so the base Form always frees its window handle and
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As class-level fields, the Boolean starts False, the Integer starts at 0 and the Control
    ''' starts as Nothing until assigned.
    ''' </summary>
    Private NoWrite As Boolean
    Private contatore As Integer
    ''' <summary>
    ''' The field is typed as Control, so it can refer to any of the labels, sliders or the group
    ''' box. Members specific to Label or HScrollBar need a cast before use.
    ''' </summary>
    Private ctrl As Control

    ''' <summary>
    ''' The debugger steps over this constructor. Code added here that uses the control fields must
    ''' come after InitializeComponent. The declarations above create no instances, so the fields
    ''' are Nothing until that call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
