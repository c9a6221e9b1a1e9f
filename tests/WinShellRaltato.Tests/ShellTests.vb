Imports System.Reflection

Public Class ShellTests
    ''' <summary>Closes the next modal window (a MsgBox or a dialog) once it opens, and keeps its text.</summary>
    Friend Shared Function CloseNextModal(ByVal owner As Form) As Func(Of String)
        Dim seen As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                   If f IsNot owner AndAlso f.Modal Then
                                       ' Mono's message box paints its text itself: read it from the form's string fields.
                                       seen = f.Text & "|" & String.Join("|", f.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(f)))
                                       t.Stop()
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return Function() seen
    End Function

    Private Shared Function ShellButton(ByVal f As WinShellRaltato.MDIForm, ByVal text As String) As Button
        Return f.Controls.OfType(Of Button).First(Function(b) b.Text = text)
    End Function

    <Fact>
    Public Sub StartShowsTheButtonsAndListsUnlicensedProgramsUnderSoftware()
        Dim f As New WinShellRaltato.MDIForm
        f.Show()
        Try
            Assert.True(ShellButton(f, "BoardPro").Visible)
            Assert.True(ShellButton(f, "WinFENNOTO").Visible)
            ' No licence file is present here: every licensed program is a Software item, not a button.
            Assert.False(ShellButton(f, "WinCialde").Visible)
            Dim software = CType(f.MainMenuStrip.Items(0), ToolStripMenuItem)
            Assert.Equal("Software", software.Text)
            software.ShowDropDown()
            Assert.All(software.DropDownItems.Cast(Of ToolStripItem), Sub(i) Assert.True(i.Visible, i.Text))
            software.HideDropDown()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaunchBuildsTheChildCommandAndReportsAMissingChild()
        Dim f As New WinShellRaltato.MDIForm
        f.Show()
        Try
            Dim boxText = CloseNextModal(f)
            ' The test folder holds no BoardPro child, so Shell fails before End and the code's own message shows.
            ShellButton(f, "BoardPro").PerformClick()
            Assert.Equal("""" & My.Application.Info.DirectoryPath & "\BoardPro\BoardPro.exe"" /F01", f.FileName)
            Assert.Contains("Program not available", boxText())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub InfoMenuOpensProgramsAndAbout()
        ' As in out/: BoardPro05.exe in its own folder, and its copy beside the shell, which joins it.
        Dim program = My.Application.Info.DirectoryPath & "/BoardPro"
        IO.Directory.CreateDirectory(program & "/BoardPro05")
        IO.File.Copy(My.Application.Info.DirectoryPath & "/BoardPro05.exe", program & "/BoardPro05/BoardPro05.exe", True)
        Dim f As New WinShellRaltato.MDIForm
        f.Show()
        Try
            Dim info = CType(f.MainMenuStrip.Items(2), ToolStripMenuItem)
            For Each item As ToolStripItem In info.DropDownItems
                item.PerformClick()
            Next
            Dim open = Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType.Name).ToList
            Assert.Contains("FrmInfoPRG", open)
            Assert.Contains("FrmInfo", open)
            Dim listed = Application.OpenForms.OfType(Of WinShellRaltato.FrmInfoPRG).First.Controls.OfType(Of ListBox).First.Items.Cast(Of String).ToList
            Assert.Equal(listed.Distinct, listed)
        Finally
            For Each o As Form In Application.OpenForms.Cast(Of Form).ToArray
                o.Close()
            Next
            IO.Directory.Delete(program, True)
        End Try
    End Sub
End Class
