''' <summary>
''' Info > Programs: the programs of the suite found below the shell's folder, each once with its
''' version (the build lays a copy of BoardPro05.exe beside each part that joins it).
''' </summary>
Public Class FrmInfoPRG
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListPrograms As ListBox

    Public Sub New()
        ListPrograms = New ListBox With {.Dock = DockStyle.Fill}
        Me.Controls.Add(ListPrograms)
        Me.ClientSize = New Size(420, 260)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Programs"
    End Sub

    Private Sub FrmInfoPRG_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ListPrograms.Items.Clear()
        For Each exe As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath, FileIO.SearchOption.SearchAllSubDirectories, "*.exe")
            Dim Program As String = IO.Path.GetFileNameWithoutExtension(exe) & "  " & FileVersionInfo.GetVersionInfo(exe).FileVersion
            If Not ListPrograms.Items.Contains(Program) Then ListPrograms.Items.Add(Program)
        Next
    End Sub
End Class
