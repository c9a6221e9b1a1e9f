Partial Class FrmOrologio
    ' Numeri dei parametri: orologio 6799-6804 (ore, minuti, giorno, mese, anno, giorno della
    ' settimana: HScrollBar1_0..5), abilitazione accendi/spegni 6805 (AxiSwitchToggleX1_0), lavaggi
    ' 6749-6756 (HScrollBar2_0..7), accendi/spegni 6757-6764 (HScrollBar3_0..7), fasce della tabella
    ' prezzi 6766-6773 (HScrollBar4_0..7): le stesse liste di Ondat e Offdat.
    Dim NoWrite As Boolean = True
    Dim ThisForm As Byte
    ''' <summary>
    ''' These are the last known values of the six clock parameters 6799-6804; they are updated from
    ''' the board and from the clock scroll bars, and Timer1 shows them.
    ''' </summary>
    Dim Orario(5) As Long

    ''' <summary>
    ''' This maps a control name to its parameter number from the digit before the underscore and
    ''' the index after it. For example, "HScrollBar2_3" gives group 2 and index 3, so 6749 + 3 =
    ''' 6752. Any group other than 1 to 3 counts as group 4.
    ''' </summary>
    Private Function Numero(ByVal Nome As String) As Long
        Dim Gruppo As Integer = Val(Mid(Nome, InStr(Nome, "_") - 1, 1))
        Dim Indice As Integer = Val(Mid(Nome, InStr(Nome, "_") + 1))
        Select Case Gruppo
            Case 1 : Return 6799 + Indice
            Case 2 : Return 6749 + Indice
            Case 3 : Return 6757 + Indice
            Case Else : Return 6766 + Indice
        End Select
    End Function

    Private Sub FrmOrologio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        ThisForm = NumForm(Me)
        InitMessaggi()
        ' The range 6799-6806 covers the clock, the 6805 switch and 6806, which LabelA_TextChanged
        ' ignores; 6765 falls between the later ranges and is not requested.
        For I = 6799 To 6806
            Seriale.Ondat(I)
        Next
        For I = 6749 To 6764
            Seriale.Ondat(I)
        Next
        For I = 6766 To 6773
            Seriale.Ondat(I)
        Next
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        Dim M As New Collection
        M.Add(TabPage1)
        M.Add(TabPage2)
        M.Add(TabPage3)
        M.Add(TabPage4)
        M.Add(GroupBox1)
        M.Add(GroupBox2)
        M.Add(Button1)
        M.Add(Label1)
        M.Add(Label2)
        M.Add(Label3)
        M.Add(Label4)
        M.Add(Label5)
        M.Add(Label6)
        VisualizzaMessaggi(M, Titolo(Me))
    End Sub

    ''' <summary>
    ''' Slabel0 carries the parameter number and Slabel1 its value, so a change to either one
    ''' re-applies the pair to the matching controls.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim N As Long = Val(Slabel0.Text)
        Dim V As Long = Val(Slabel1.Text)
        Dim Nome As String
        Select Case N
            Case 6799 To 6804
                Nome = "1_" & (N - 6799)
                ' Clock values are also kept in Orario so Timer1 can show them.
                Orario(N - 6799) = V
            Case 6805
                ' NoWrite stops the switch's OnChange from writing the value just received back to
                ' the board.
                NoWrite = True
                AxiSwitchToggleX1_0.Active = (V And 1) <> 0
                NoWrite = False
                Exit Sub
            Case 6749 To 6756
                Nome = "2_" & (N - 6749)
            Case 6757 To 6764
                Nome = "3_" & (N - 6757)
            Case 6766 To 6773
                Nome = "4_" & (N - 6766)
            Case Else
                Exit Sub
        End Select
        ' For example, N = 6752 gives "2_3", so TextBox2_3 and HScrollBar2_3 are updated, while
        ' NoWrite keeps HScrollBar_ValueChanged from sending the value back.
        NoWrite = True
        EditControl(Controls.Find("TextBox" & Nome, True)(0), Controls.Find("HScrollBar" & Nome, True)(0), V)
        NoWrite = False
    End Sub

    Private Sub HScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, _
        HScrollBar2_0.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_7.ValueChanged, _
        HScrollBar3_0.ValueChanged, HScrollBar3_1.ValueChanged, HScrollBar3_2.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_4.ValueChanged, HScrollBar3_5.ValueChanged, HScrollBar3_6.ValueChanged, HScrollBar3_7.ValueChanged, _
        HScrollBar4_0.ValueChanged, HScrollBar4_1.ValueChanged, HScrollBar4_2.ValueChanged, HScrollBar4_3.ValueChanged, HScrollBar4_4.ValueChanged, HScrollBar4_5.ValueChanged, HScrollBar4_6.ValueChanged, HScrollBar4_7.ValueChanged
        ' NoWrite starts as True, so nothing is written until the first value from the board has
        ' arrived.
        If NoWrite = True Then Exit Sub
        Dim Nome As String = sender.Name
        ' Mid(Nome, 11) drops the ten letters of "HScrollBar", so "HScrollBar4_2" updates
        ' TextBox4_2.
        Controls.Find("TextBox" & Mid(Nome, 11), True)(0).Text = CStr(sender.Value)
        ' Mid(Nome, 13) is the index after "HScrollBar1_".
        If Nome.StartsWith("HScrollBar1_") Then Orario(Val(Mid(Nome, 13))) = sender.Value
        WriteControl(Numero(Nome), 0, sender.Value)
    End Sub

    Private Sub AxiSwitchToggleX1_0_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_0.OnChange
        If NoWrite = True Then Exit Sub
        WriteControl(6805, 0, IIf(sender.Active, 1, 0))
    End Sub

    ' Copia l'ora del PC nell'orologio della scheda.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Adesso As Date = Now
        ' When NoWrite is False, each assignment raises ValueChanged, so every clock field is
        ' written to the board as a separate parameter.
        HScrollBar1_0.Value = Adesso.Hour
        HScrollBar1_1.Value = Adesso.Minute
        HScrollBar1_2.Value = Adesso.Day
        HScrollBar1_3.Value = Adesso.Month
        ' Only the last two digits of the year are kept.
        HScrollBar1_4.Value = Adesso.Year Mod 100
        ' With Monday as the first day, Monday gives 1 and Sunday gives 7.
        HScrollBar1_5.Value = Weekday(Adesso, FirstDayOfWeek.Monday)
    End Sub

    ' Mostra l'orologio della scheda.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Format "00" pads each value to two digits, so 7 shows as 07.
        Label7.Text = Format(Orario(0), "00") & ":" & Format(Orario(1), "00")
        Label20.Text = Format(Orario(2), "00") & "/" & Format(Orario(3), "00") & "/" & Format(Orario(4), "00")
    End Sub
End Class
