' Shows and edits a group of numbered values through paired text boxes and scroll bars. After the
' form loads, a one-shot timer calls Ondat for every address the form displays, and FormClosed
' calls Offdat for the same set. Incoming data arrives as TextChanged on Slabel0 (the address) and
' Slabel1 (the value). LabelA_TextChanged routes each value to its control while NoWrite is True,
' so the scroll bar handlers, which send address pairs to WriteControl, don't echo it back. The
' editing groups stay disabled until 49 label updates have been handled.
Option Explicit On

Public Class frmGruppoCialde
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True
    ''' <summary>
    ''' Holds the last byte received for address 10260. The switch handler sets or clears only the
    ''' bit with value 4 and writes the whole byte back, so the other bits keep what was received.
    ''' </summary>
    Dim flagSC As Byte

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the tick run once. Load enables the timer, so the calls
        ' below happen only after the form has loaded.
        Timer1.Enabled = False
        ' Addresses come in pairs (6843/6874, 6362/6375, 6363+i/6376+i) that match the NAdd/NAddR
        ' pairs the handlers below pass to WriteControl. FormClosed calls Offdat on the same list,
        ' so an address added here must be added there too.
        Ondat(6843) 'Ev_Pistone_up
        Ondat(6874)
        Ondat(6362) 'QtCialde
        Ondat(6375)
        '
        For i As Byte = 0 To 11
            Ondat(6363 + i)      'TuboC
            Ondat(6376 + i)
        Next i

        '*** Encoder
        '
        For i As Byte = 0 To 7
            Ondat(10240 + i)
        Next i
        '
        For i As Byte = 0 To 11
            Ondat(10248 + i)
        Next i
        '
        Ondat(10260)
        '
    End Sub

    Private Sub frmGruppoCialde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim ctrla As Control
        ' The lang index selects the row of Matrice used for the GroupBox2 labels below.
        Dim lang As Byte = NumForm(Me)
        ' Col collects the controls whose texts VisualizzaMessaggi sets, together with the title
        ' from Titolo(Me).
        Dim Col As New Collection
        '
        Col.Add(GroupBox6)
        Col.Add(GroupBox3)
        Col.Add(Label1)
        Col.Add(Label2)
        Col.Add(Label9)
        Col.Add(Label19)
        Col.Add(Label18)
        Col.Add(Label10)
        Col.Add(Label21)
        Col.Add(Label20)
        Col.Add(Label0)
        Col.Add(GroupBox2)
        Col.Add(GroupBox4)
        Col.Add(LabelSi)
        Col.Add(LabelNo)
        '
        VisualizzaMessaggi(Col, Titolo(Me))
        '
        For Each ctrla In GroupBox2.Controls
            ' Each label in GroupBox2 gets the shared text from Matrice column 17 followed by its
            ' TabIndex. For example, TabIndex 3 gives that text plus " 3", so label numbering
            ' follows tab order.
            If TypeOf (ctrla) Is Label Then
                ctrla.Text = Matrice(lang, 17) & " " & ctrla.TabIndex
            End If
        Next
    End Sub


    Private Sub FrmGruppoCialde_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Releases exactly the addresses that Timer1_Tick requested with Ondat, in the same order.
        Offdat(6843)
        Offdat(6874)

        Offdat(6362)
        Offdat(6375)
        '
        For i As Byte = 0 To 11
            Offdat(6363 + i)
            Offdat(6376 + i)
        Next i

        '*** Encoder
        '
        For i As Byte = 0 To 7
            Offdat(10240 + i)
        Next i
        '
        For i As Byte = 0 To 11
            Offdat(10248 + i)
        Next i
        '
        Offdat(10260)
        '
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Static Temp As Integer
        Dim Indirizzo As Long
        Dim Valore As Long
        Dim ctrla As Control

        ' This is a late-bound check. Updates coming through a disabled label are ignored
        ' entirely, including the Temp count.
        If sender.Enabled = False Then Exit Sub
        ' NoWrite stays True while the controls are updated, so ValueChanged handlers triggered by
        ' EditControl return before SetScroll or WriteControl. It is cleared after the Select.
        NoWrite = True
        '
        Indirizzo = Val(Slabel0.Text)
        Valore = Val(Slabel1.Text)
        '
        Select Case Indirizzo
            Case 6843 'Ev_Pistone_Up
                EditControl(TextBox0, HScrollBar0, Valore, True)

            Case 6362 'QtaCialde
                ' The tube count is capped at 12. For example, a received 15 sets both NCIALDE and
                ' the displayed value to 12.
                NCIALDE = Valore
                If NCIALDE > 12 Then NCIALDE = 12 : Valore = 12
                EditControl(TextBox7Q, HScrollBar7Q, Valore)
                '
                For Each ctrla In GroupBox6.Controls
                    If TypeOf (ctrla) Is TextBox Then
                        If Val(ctrla.Text) > NCIALDE Then ctrla.Text = NCIALDE
                    End If
                Next
                '
                EnableNumeroCialde()

            Case 6363 To 6374    '*** Senso Lavoro Cialde (6 pos nastro - 6 neg)
                ' Indice 0..11 selects TextBox6_n/HScrollBar6_n. For example, address 6370 gives
                ' Indice 7.
                Indice = Indirizzo - 6363
                Select Case Indice
                    Case 0
                        EditControl(TextBox6_0, HScrollBar6_0, Valore)
                    Case 1
                        EditControl(TextBox6_1, HScrollBar6_1, Valore)
                    Case 2
                        EditControl(TextBox6_2, HScrollBar6_2, Valore)
                    Case 3
                        EditControl(TextBox6_3, HScrollBar6_3, Valore)
                    Case 4
                        EditControl(TextBox6_4, HScrollBar6_4, Valore)
                    Case 5
                        EditControl(TextBox6_5, HScrollBar6_5, Valore)
                    Case 6
                        EditControl(TextBox6_6, HScrollBar6_6, Valore)
                    Case 7
                        EditControl(TextBox6_7, HScrollBar6_7, Valore)
                    Case 8
                        EditControl(TextBox6_8, HScrollBar6_8, Valore)
                    Case 9
                        EditControl(TextBox6_9, HScrollBar6_9, Valore)
                    Case 10
                        EditControl(TextBox6_10, HScrollBar6_10, Valore)
                    Case 11
                        EditControl(TextBox6_11, HScrollBar6_11, Valore)
                End Select

            Case 10240 To 10247 '*** Tempi
                ' Offsets 0..7 map to TextBox1..TextBox8. For example, 10245 gives offset 5 and
                ' TextBox6.
                Select Case Indirizzo - 10240
                    Case 0
                        EditControl(TextBox1, HScrollBar1, Valore, True)
                    Case 1
                        EditControl(TextBox2, HScrollBar2, Valore, True)
                    Case 2
                        EditControl(TextBox3, HScrollBar3, Valore, True)
                    Case 3
                        EditControl(TextBox4, HScrollBar4, Valore, True)
                    Case 4
                        EditControl(TextBox5, HScrollBar5, Valore, True)
                    Case 5
                        EditControl(TextBox6, HScrollBar6, Valore)
                    Case 6
                        EditControl(TextBox7, HScrollBar7, Valore, True)
                    Case 7
                        EditControl(TextBox8, HScrollBar8, Valore)
                End Select

            Case 10248 To 10259  '*** Encoder
                ' Offset n maps to TextBoxT(n+1)/HScrollBarH(n+1). For example, 10259 gives offset
                ' 11 and TextBoxT12.
                Select Case Indirizzo - 10248
                    Case 0
                        EditControl(TextBoxT1, HScrollBarH1, Valore, , True)
                    Case 1
                        EditControl(TextBoxT2, HScrollBarH2, Valore, , True)
                    Case 2
                        EditControl(TextBoxT3, HScrollBarH3, Valore, , True)
                    Case 3
                        EditControl(TextBoxT4, HScrollBarH4, Valore, , True)
                    Case 4
                        EditControl(TextBoxT5, HScrollBarH5, Valore, , True)
                    Case 5
                        EditControl(TextBoxT6, HScrollBarH6, Valore, , True)
                    Case 6
                        EditControl(TextBoxT7, HScrollBarH7, Valore, , True)
                    Case 7
                        EditControl(TextBoxT8, HScrollBarH8, Valore, , True)
                    Case 8
                        EditControl(TextBoxT9, HScrollBarH9, Valore, , True)
                    Case 9
                        EditControl(TextBoxT10, HScrollBarH10, Valore, , True)
                    Case 10
                        EditControl(TextBoxT11, HScrollBarH11, Valore, , True)
                    Case 11
                        EditControl(TextBoxT12, HScrollBarH12, Valore, , True)
                End Select

            Case 10260 'RMH3
                flagSC = Valore
                ' Only the bit with value 4 is shown. A received 6 turns the switch on; a received
                ' 3 turns it off.
                If flagSC And 4 Then 'bin 100b
                    AxiSwitchToggleX1_0.Active = True

                Else
                    AxiSwitchToggleX1_0.Active = False
                End If
            Case Else
        End Select
        NoWrite = False
        '
        Temp += 1
        If Temp = 49 Then
            HScrollBar7Q.Enabled = True
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            GroupBox6.Enabled = True
            GroupBox3.Enabled = True
            GroupBox4.Enabled = True
        End If
    End Sub

    Private Sub EV_Pistone_UP(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar0.ValueChanged
        ' Skips the write while incoming values are being applied.
        If NoWrite Then Exit Sub
        SetScroll(sender, 10)
        '
        NAdd = 6843
        NAddR = 6874
        '
        Valore = sender.Value
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub Tempi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged, HScrollBar2.ValueChanged, HScrollBar3.ValueChanged, HScrollBar4.ValueChanged, HScrollBar5.ValueChanged, HScrollBar6.ValueChanged, HScrollBar7.ValueChanged, HScrollBar8.ValueChanged
        If NoWrite Then Exit Sub
        SetScroll(sender, 10)
        '
        Nome = sender.Name
        Valore = sender.Value
        '
        Indice = Nome.ToString.Chars(10)
        '
        NAdd = 10240 + (CInt(Indice) - 1)
        NAddR = 10401 + (CInt(Indice) - 1)
        WriteControl(NAdd, NAddR, Valore)
        '
    End Sub

    Private Sub QuantitàCialde_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar7Q.ValueChanged
        If NoWrite Then Exit Sub
        '
        Nome = sender.Name
        Valore = sender.Value
        '
        NAdd = 6362
        NAddR = 6375
        WriteControl(NAdd, NAddR, Valore)

    End Sub

    Private Sub TuboCialde_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar6_0.ValueChanged, _
                                                                                                            HScrollBar6_1.ValueChanged, _
                                                                                                            HScrollBar6_2.ValueChanged, _
                                                                                                            HScrollBar6_3.ValueChanged, _
                                                                                                            HScrollBar6_4.ValueChanged, _
                                                                                                            HScrollBar6_5.ValueChanged, _
                                                                                                            HScrollBar6_6.ValueChanged, _
                                                                                                            HScrollBar6_7.ValueChanged, _
                                                                                                            HScrollBar6_8.ValueChanged, _
                                                                                                            HScrollBar6_9.ValueChanged, _
                                                                                                            HScrollBar6_10.ValueChanged, _
                                                                                                            HScrollBar6_11.ValueChanged
        If NoWrite Then Exit Sub
        '
        Nome = sender.Name
        Valore = sender.Value
        '
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        '
        NAdd = 6363 + CInt(Indice)
        NAddR = 6376 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    Private Sub EncoderTubi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBarH1.ValueChanged, _
                                                                                                  HScrollBarH2.ValueChanged, _
                                                                                                  HScrollBarH3.ValueChanged, _
                                                                                                  HScrollBarH4.ValueChanged, _
                                                                                                  HScrollBarH5.ValueChanged, _
                                                                                                  HScrollBarH6.ValueChanged, _
                                                                                                  HScrollBarH7.ValueChanged, _
                                                                                                  HScrollBarH8.ValueChanged, _
                                                                                                  HScrollBarH9.ValueChanged, _
                                                                                                  HScrollBarH10.ValueChanged, _
                                                                                                  HScrollBarH11.ValueChanged, _
                                                                                                  HScrollBarH12.ValueChanged
        If NoWrite Then Exit Sub
        SetScroll(sender, 100)
        '
        Nome = sender.Name
        Valore = sender.Value
        '
        Indice = Nome.ToString.Substring(11)
        '
        NAdd = 10248 + (CInt(Indice) - 1)
        ' The scroll value is sent offset by 32768. For example, 500 is written as 33268.
        WriteControl(NAdd, NAddR, Valore + 32768)
        '
    End Sub

    Private Sub EnableNumeroCialde()
        ' This runs from LabelA_TextChanged while NoWrite is True, so any ValueChanged raised by
        ' the new Maximum doesn't write back.
        For Each Obj As Control In GroupBox6.Controls
            If TypeOf (Obj) Is HScrollBar Then CType(Obj, HScrollBar).Maximum = NCIALDE
        Next
    End Sub

    Private Sub AxiSwitchToggleX1_0_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_0.OnChange
        If NoWrite Then Exit Sub
        ' Reads the switch state through a late-bound call on sender.
        If sender.active = True Then
            ' Or 4 sets the bit and And 251 (every bit but 4) clears it. For example, flagSC 6
            ' becomes 6 when set or 2 when cleared. The other bits are written back unchanged to
            ' 10260/10261.
            flagSC = flagSC Or 4
        Else
            flagSC = flagSC And 251
        End If
        '
        NAdd = 10260
        NAddR = 10261
        WriteControl(NAdd, NAddR, flagSC)
    End Sub

End Class
