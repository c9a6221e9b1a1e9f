Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinShellRaltato.MDIForm
            ' Mono stacks the MDI client's window above the form's own buttons and label: raise
            ' them once shown, as Windows draws them, from the last added up, so that Label1 (the
            ' first, which Mono does not restack while it stays first) ends over the WinGaia button.
            AddHandler MainForm.Shown, Sub()
                                           For Each Ct As Control In MainForm.Controls.Cast(Of Control).Reverse.ToArray
                                               If Ct.Dock = DockStyle.None AndAlso Not TypeOf Ct Is MdiClient Then Ct.BringToFront()
                                           Next
                                       End Sub
        End Sub
    End Class
End Namespace
