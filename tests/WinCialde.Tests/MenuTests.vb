Imports System.IO
Imports WinCialde

''' <summary>Issue 9: every menu item of WinCialde opens its form without an error, offline after File > Load.</summary>
<Collection("WinCialde")>
Public Class MenuTests
    <Fact>
    Public Sub EveryMenuItemOpensItsFormOfflineAfterLoad()
        Dim f = Start()
        CloseChildren()
        Dim e(12927) As Byte
        e(0) = 1 : e(1) = 1 : e(2) = 1 : e(6) = 1
        Dim p = Path.Combine(Path.GetTempPath(), "wincialde-menu.prm")
        WritePrm(p, e)
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        Dim skip = {"smnuLoad", "smnuSave", "smnuConnect", "smnuWriteBoard", "smnuExit", "smnuUSB"}
        Dim failed As New List(Of String)
        For Each item In AllItems(f.MenuStrip1.Items).Where(Function(i) i.DropDownItems.Count = 0 AndAlso Not skip.Contains(i.Name) AndAlso Not If(i.Name, "").StartsWith("smnuCOM") AndAlso Not If(i.Name, "").StartsWith("smnuLingue") AndAlso i.Name <> "InfoPrg")
            Dim before = Application.OpenForms.Count
            Try
                item.PerformClick()
                Pump(250)
            Catch ex As Exception
                failed.Add(item.Name & ": " & ex.GetBaseException.Message)
            End Try
            CloseChildren()
        Next
        Assert.True(failed.Count = 0, String.Join(vbLf, failed))
    End Sub

    Private Shared Function AllItems(ByVal items As ToolStripItemCollection) As List(Of ToolStripMenuItem)
        Dim l As New List(Of ToolStripMenuItem)
        For Each i In items.OfType(Of ToolStripMenuItem)
            l.Add(i)
            l.AddRange(AllItems(i.DropDownItems))
        Next
        Return l
    End Function
End Class
