Imports System.Linq
<Collection("Gaia")>
Public Class LingueCom
    <Fact>
    Public Sub LinguaRelabelsTheOpenFormsAndIsSaved()
        Dim m = Main
        Dim dir = WinGaia.My.MyProject.Application.Info.DirectoryPath
        Dim lines = File.ReadAllLines(Path.Combine(dir, "Italiano.lng"))
        ' A section is a "***Name" line followed by one text per control Tag, so head + 2 is the
        ' text for Tag 2.
        Dim head = Array.IndexOf(lines, "***FrmPassword")
        lines(head + 2) = "Menu Ridotto (prova)"          ' Label2.Tag = 2
        lines(Array.IndexOf(lines, "***MDIForm") + 2) = "Archivio"   ' mnuFile.Tag = 2
        File.WriteAllLines(Path.Combine(dir, "Prova.lng"), lines)
        Try
            Dim f = Forms.FrmPassword
            Menu("smnuPassword")
            Pump()
            ' Called directly with an item whose text names the file, it loads Prova.lng and
            ' relabels the forms already open.
            LingueAndCOM.Lingua_Click(New ToolStripMenuItem("Prova"), Nothing)
            Assert.Equal("Menu Ridotto (prova)", Ctl(f, "Label2").Text)
            Assert.Equal("Archivio", m.mnuFile.Text)
            Dim s = WinGaia.My.MyProject.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
            ' The ini sits one folder above the per-user application data folder, and its first
            ' line is the chosen language.
            s = s.Substring(0, s.LastIndexOf(Path.DirectorySeparatorChar))
            Assert.Equal("Prova", File.ReadAllLines(Path.Combine(s, "WinGaia.ini"))(0))
            LingueAndCOM.Lingua_Click(New ToolStripMenuItem("Italiano"), Nothing)
            Assert.Equal("Menù Ridotto", Ctl(f, "Label2").Text)
            f.Close() : Pump()
        Finally
            File.Delete(Path.Combine(dir, "Prova.lng"))
        End Try
    End Sub

    <Fact>
    Public Sub ComListsTheWorkingFolderPortsInOrder()
        Dim m = Main
        Dim made = {"COM12", "COM3"}
        ' Empty files named like ports in the working folder are listed in numeric order, so COM3
        ' comes before COM12.
        For Each n In made : File.WriteAllText(n, "") : Next
        Try
            LingueAndCOM.COM_Click_1(m.COM, Nothing)
            Dim items = m.COM.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToList()
            Assert.Equal({"COM3", "COM12"}, items)
            ' Item 1 is COM12 after ordering, so Pcom becomes 12.
            LingueAndCOM.COM_Selected(m.COM.DropDownItems(1), Nothing)
            Assert.Equal(12, CInt(Costanti.Pcom))
        Finally
            For Each n In made : File.Delete(n) : Next
        End Try
    End Sub
End Class
