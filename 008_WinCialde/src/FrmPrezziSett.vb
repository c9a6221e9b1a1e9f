<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrezziSett
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A class-level Dim is private to this form. As a Boolean field it starts False on every new
    ''' instance, until code on the form sets it.
    ''' </summary>
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent has run. Any code that reaches a
    ''' control before that call, including code added above it here, gets a NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True. A False value means the call came
        ' from the finalizer, where other managed objects may already be finalized and must not be
        ' touched. The container holds only the components added to it, and child controls are
        ' released by the base form instead.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call must run on both paths, so it sits outside the If. It comes last so that the
        ' container is released before the base form tears down its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
