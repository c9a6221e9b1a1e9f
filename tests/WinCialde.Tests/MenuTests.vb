Imports System.IO
Imports WinCialde

''' <summary>Every menu item of WinCialde opens its form without an error, offline after File > Load.</summary>
<Collection("WinCialde")>
Public Class MenuTests
    ''' <summary>
    ''' Loads a blank 12928-byte image with the slave flags of units 1-3 all set, then clicks every
    ''' menu item that has no submenu. An exception's innermost message is recorded under the item's
    ''' name, so one run reports every failing item instead of stopping at the first.
    ''' </summary>
    <Fact>
    Public Sub EveryMenuItemOpensItsFormOfflineAfterLoad()
        Dim f = Start()
        CloseChildren()
        Dim e(12927) As Byte
        e(0) = 1 : e(1) = 1 : e(2) = 1 : e(6) = 1
        Dim p = Path.Combine(Temp, "wincialde-menu.prm")
        WritePrm(p, e)
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        ' These items are left out, along with the COM and Lingue entries and InfoPrg. If(i.Name,
        ' "") lets an item with no name pass the StartsWith checks without a null error.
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
            ' Closing the children after each click means the next item starts with no form left
            ' open by the one before.
            CloseChildren()
        Next
        Assert.True(failed.Count = 0, String.Join(vbLf, failed))
    End Sub

    ''' <summary>
    ''' Walks the menu tree depth first, adding each item before its own dropdown items. OfType
    ''' skips anything that is not a menu item, such as a separator.
    ''' </summary>
    Private Shared Function AllItems(ByVal items As ToolStripItemCollection) As List(Of ToolStripMenuItem)
        Dim l As New List(Of ToolStripMenuItem)
        For Each i In items.OfType(Of ToolStripMenuItem)
            l.Add(i)
            l.AddRange(AllItems(i.DropDownItems))
        Next
        Return l
    End Function

    ''' <summary>
    ''' Padding with spaces gives every entry a fifth character, so a short or empty entry counts as
    ''' a space (32) instead of failing in Mid. Only changes in the total matter, because the test
    ''' compares it with the value taken beforehand.
    ''' </summary>
    Private Shared Function Polled() As Integer
        ' Use counts (character 5) of every Addloop entry: Ondat raises them, Offdat lowers them.
        Return Enumerable.Range(1, 10640).Sum(Function(n) AscW(Mid(Variabili.Addloop(n) & Space(23), 5, 1)))
    End Function

    ''' <summary>
    ''' Connect is set without any line open, so each form starts its requests when shown. Each form
    ''' must raise the total within 700 ms and bring it back to exactly the starting total once
    ''' closed. Finally puts the program back offline for later tests.
    ''' </summary>
    <Fact>
    Public Sub SalesFormsRequestTheirCountersAndStopWhenClosed()
        Dim f = Start()
        CloseChildren()
        Dim before = Polled()
        Variabili.Connect = True
        Try
            For Each form As Form In {CType(New frmTotali, Form), New frmBattuteS1, New frmBattuteS2, New frmBattuteS3, New frmGratisS1, New frmGratisS2, New frmGratisS3, New frmProvaS1, New frmProvaS2, New frmProvaS3, New frmBricco, New frmItemNumber3}
                form.Show()
                Pump(700)
                Assert.True(Polled() > before, form.Name & " requested nothing")
                If TypeOf form Is frmItemNumber3 Then Assert.Equal("Selezione 11", CType(form, frmItemNumber3).Label1_1.Text)
                form.Close()
                Pump(100)
                Assert.True(Polled() = before, form.Name & " kept polling")
            Next
        Finally
            Variabili.Connect = False
        End Try
    End Sub

    <Fact>
    Public Sub OrologioShowsTheFileAndWritesBack()
        Dim f = Start()
        CloseChildren()
        Dim e(12927) As Byte
        e(0) = 1 : e(6) = 1
        Dim p = Path.Combine(Temp, "wincialde-clock.prm")
        WritePrm(p, e)
        Dim answer As New ModalAnswerer(p)
        f.smnuLoad.PerformClick()
        Pump(1500)
        answer.Stop()
        CloseChildren()
        ' These values are written into the image after the load, so the form shows them when it
        ' opens rather than the file's zeros.
        DatiEeprom(Routine.GetAddr(6799)) = 13      ' ore
        DatiEeprom(Routine.GetAddr(6750)) = 45      ' lavaggio 1, minuti
        Dim clock = OpenForm(f.mnuOrologio, "FrmOrologio")
        Assert.Equal("13", Ctl(clock, "TextBox1_0").Text)
        Assert.Equal("45", Ctl(clock, "TextBox2_1").Text)
        Ctl(clock, "HScrollBar2_1").Value = 30
        Assert.Equal(CByte(30), DatiEeprom(Routine.GetAddr(6750)))
        ' Button1 writes the PC clock into the image: the minute into 6800 and the year modulo 100
        ' into 6803.
        CType(Ctl(clock, "Button1"), Button).PerformClick()
        Assert.Equal(CByte(Now.Minute), DatiEeprom(Routine.GetAddr(6800)))
        Assert.Equal(CByte(Now.Year Mod 100), DatiEeprom(Routine.GetAddr(6803)))
        clock.Close()
        CloseChildren()
    End Sub
End Class
