Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Dim PrimaLettura As Boolean = True
    ''' <summary>
    ''' Upper bound 30 gives 31 entries, indices 0 through 30.
    ''' </summary>
    Dim PRES(30) As Preselezioni

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is released only on an explicit dispose, and may be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
