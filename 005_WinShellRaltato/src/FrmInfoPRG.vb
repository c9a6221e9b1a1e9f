''' <summary>
''' Info > Programs: the programs of the suite found below the shell's folder, each with its
''' version.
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
            ListPrograms.Items.Add(IO.Path.GetFileNameWithoutExtension(exe) & "  " & FileVersionInfo.GetVersionInfo(exe).FileVersion)
        Next
    End Sub
End Class
