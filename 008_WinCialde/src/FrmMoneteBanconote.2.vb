' Applies coded messages to the coin and banknote controls; each message arrives as text in two
' labels, with Slabel0 holding a code and Slabel1 its value. Code 50 rescales every text box when
' the decimal count RPUNTO changes. Codes 6674 and 6708 load enable bitmasks into the toggle
' switches of the two group boxes, and two ranges of sixteen codes load single coin or banknote
' values into paired text box and scroll bar controls. Two Static values persist across calls: a
' counter of value messages and the last RPUNTO used. After 32 value messages both groups are
' enabled and Prima is cleared, so later mask messages call EnableComponent directly.
Partial Public Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

#Region "Getione messaggi"
    'Leggi Dati
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        ' Counts value messages from both ranges across calls; repeats of the same code count too,
        ' and it goes back to 0 only when it reaches 32.
        Static IndiceMoneteDiMinuto As Integer
        ' Last decimal count the text boxes were rescaled for; as a Static Byte it starts at 0, so
        ' a code 50 message while RPUNTO is still 0 leaves the boxes as they are.
        Static UltimoRpunto As Byte
        'Evita cicli infiniti
        If sender.Enabled = False Then Exit Sub
        ' Stays True only while the Select below updates controls, and is cleared right after it.
        NoWrite = True
        ' Val reads the leading number of the label text, so empty or non-numeric text gives 0,
        ' which matches no case and leaves the counter unchanged.
        Dim k1 As Long = CType(Val(Slabel0.Text), Long)
        Dim k2 As Long = CType(Val(Slabel1.Text), Long)
        Dim ctrl As Control
        Select Case k1
            Case 50
                ' Rescaling runs only when RPUNTO has changed, so repeated code 50 messages with
                ' the same RPUNTO change nothing.
                If RPUNTO <> UltimoRpunto Then
                    ' Scroll bar values are offset by 32768 and divided by ten to the power
                    ' RPUNTO; for example a value of 1232 with RPUNTO 2 gives 34000 / 100 = 340.
                    TextBox1_0.Text = (HScrollBar1_0.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_1.Text = (HScrollBar1_1.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_2.Text = (HScrollBar1_2.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_3.Text = (HScrollBar1_3.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_4.Text = (HScrollBar1_4.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_5.Text = (HScrollBar1_5.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_6.Text = (HScrollBar1_6.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_7.Text = (HScrollBar1_7.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_8.Text = (HScrollBar1_8.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_9.Text = (HScrollBar1_9.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_10.Text = (HScrollBar1_10.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_11.Text = (HScrollBar1_11.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_12.Text = (HScrollBar1_12.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_13.Text = (HScrollBar1_13.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_14.Text = (HScrollBar1_14.Value + 32768) / (10 ^ RPUNTO)
                    TextBox1_15.Text = (HScrollBar1_15.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_0.Text = (HScrollBar2_0.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_1.Text = (HScrollBar2_1.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_2.Text = (HScrollBar2_2.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_3.Text = (HScrollBar2_3.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_4.Text = (HScrollBar2_4.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_5.Text = (HScrollBar2_5.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_6.Text = (HScrollBar2_6.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_7.Text = (HScrollBar2_7.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_8.Text = (HScrollBar2_8.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_9.Text = (HScrollBar2_9.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_10.Text = (HScrollBar2_10.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_11.Text = (HScrollBar2_11.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_12.Text = (HScrollBar2_12.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_13.Text = (HScrollBar2_13.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_14.Text = (HScrollBar2_14.Value + 32768) / (10 ^ RPUNTO)
                    TextBox2_15.Text = (HScrollBar2_15.Value + 32768) / (10 ^ RPUNTO)
                    UltimoRpunto = RPUNTO
                End If
            ' Code 6674 carries the coin enable mask for the switches in GroupBox1.
            Case 6674
                ABIMONETA = k2
                For Each ctrl In Me.GroupBox1.Controls
                    If TypeOf ctrl Is AxisDigitalLibrary.AxiSwitchToggleX Then
                        NOME = CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Name
                        ' The switch number is the name text after the first underscore, taken to
                        ' the end of the name; a name ending in _3 gives "3".
                        INDICE = Mid(NOME, InStr(NOME, "_") + 1, Len(NOME) - InStr(NOME, "_"))
                        ' A switch is made active when its bit is set; a mask of 10 (binary 1010)
                        ' turns on switches 1 and 3 and turns off all the others.
                        If ABIMONETA And (2 ^ CInt(INDICE)) Then
                            CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Active = True
                        Else
                            CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Active = False
                        End If
                    End If
                Next ctrl
                ' While Prima is True the enabling waits until the 32 value messages have been
                ' counted at the end of this handler.
                If Prima = False Then
                    EnableComponent(6674)
                End If

            Case 6642 To 6657
                ' The code minus the range start picks the coin slot, held as a string and matched
                ' against string labels; code 6650 gives "8" and so TextBox1_8.
                INDICE = CStr(k1 - 6642)
                Select Case INDICE
                    Case CStr(0)
                        Call EditControl(TextBox1_0, HScrollBar1_0, k2, False, True)
                        ' The text shows the received value scaled directly, without the 32768
                        ' offset used for code 50; a value of 250 with RPUNTO 2 shows 2.5.
                        TextBox1_0.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(1)
                        Call EditControl(TextBox1_1, HScrollBar1_1, k2, False, True)
                        TextBox1_1.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(2)
                        Call EditControl(TextBox1_2, HScrollBar1_2, k2, False, True)
                        TextBox1_2.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(3)
                        Call EditControl(TextBox1_3, HScrollBar1_3, k2, False, True)
                        TextBox1_3.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(4)
                        Call EditControl(TextBox1_4, HScrollBar1_4, k2, False, True)
                        TextBox1_4.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(5)
                        Call EditControl(TextBox1_5, HScrollBar1_5, k2, False, True)
                        TextBox1_5.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(6)
                        Call EditControl(TextBox1_6, HScrollBar1_6, k2, False, True)
                        TextBox1_6.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(7)
                        Call EditControl(TextBox1_7, HScrollBar1_7, k2, False, True)
                        TextBox1_7.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(8)
                        Call EditControl(TextBox1_8, HScrollBar1_8, k2, False, True)
                        TextBox1_8.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(9)
                        Call EditControl(TextBox1_9, HScrollBar1_9, k2, False, True)
                        TextBox1_9.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(10)
                        Call EditControl(TextBox1_10, HScrollBar1_10, k2, False, True)
                        TextBox1_10.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(11)
                        Call EditControl(TextBox1_11, HScrollBar1_11, k2, False, True)
                        TextBox1_11.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(12)
                        Call EditControl(TextBox1_12, HScrollBar1_12, k2, False, True)
                        TextBox1_12.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(13)
                        Call EditControl(TextBox1_13, HScrollBar1_13, k2, False, True)
                        TextBox1_13.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(14)
                        Call EditControl(TextBox1_14, HScrollBar1_14, k2, False, True)
                        TextBox1_14.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(15)
                        Call EditControl(TextBox1_15, HScrollBar1_15, k2, False, True)
                        TextBox1_15.Text = (k2) / (10 ^ RPUNTO)
                End Select
                ' Each coin value message adds one to the shared counter.
                IndiceMoneteDiMinuto += 1

            Case 6708
                ' Same bitmask handling as code 6674, applied to the banknote switches in
                ' GroupBox2.
                ABIBANCONOTE = k2
                For Each ctrl In Me.GroupBox2.Controls
                    If TypeOf ctrl Is AxisDigitalLibrary.AxiSwitchToggleX Then
                        NOME = CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Name
                        INDICE = Mid(NOME, InStr(NOME, "_") + 1, Len(NOME) - InStr(NOME, "_"))
                        If ABIBANCONOTE And (2 ^ CInt(INDICE)) Then
                            CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Active = True
                        Else
                            CType(ctrl, AxisDigitalLibrary.AxiSwitchToggleX).Active = False
                        End If
                    End If
                Next ctrl
                If Prima = False Then
                    EnableComponent(6708)
                End If
            Case 6676 To 6691
                ' Banknote slots follow the same scheme starting from code 6676; code 6691 gives
                ' "15" and so TextBox2_15.
                INDICE = CStr(k1 - 6676)
                Select Case INDICE
                    Case CStr(0)
                        Call EditControl(TextBox2_0, HScrollBar2_0, k2, False, True)
                        TextBox2_0.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(1)
                        Call EditControl(TextBox2_1, HScrollBar2_1, k2, False, True)
                        TextBox2_1.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(2)
                        Call EditControl(TextBox2_2, HScrollBar2_2, k2, False, True)
                        TextBox2_2.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(3)
                        Call EditControl(TextBox2_3, HScrollBar2_3, k2, False, True)
                        TextBox2_3.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(4)
                        Call EditControl(TextBox2_4, HScrollBar2_4, k2, False, True)
                        TextBox2_4.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(5)
                        Call EditControl(TextBox2_5, HScrollBar2_5, k2, False, True)
                        TextBox2_5.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(6)
                        Call EditControl(TextBox2_6, HScrollBar2_6, k2, False, True)
                        TextBox2_6.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(7)
                        Call EditControl(TextBox2_7, HScrollBar2_7, k2, False, True)
                        TextBox2_7.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(8)
                        Call EditControl(TextBox2_8, HScrollBar2_8, k2, False, True)
                        TextBox2_8.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(9)
                        Call EditControl(TextBox2_9, HScrollBar2_9, k2, False, True)
                        TextBox2_9.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(10)
                        Call EditControl(TextBox2_10, HScrollBar2_10, k2, False, True)
                        TextBox2_10.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(11)
                        Call EditControl(TextBox2_11, HScrollBar2_11, k2, False, True)
                        TextBox2_11.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(12)
                        Call EditControl(TextBox2_12, HScrollBar2_12, k2, False, True)
                        TextBox2_12.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(13)
                        Call EditControl(TextBox2_13, HScrollBar2_13, k2, False, True)
                        TextBox2_13.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(14)
                        Call EditControl(TextBox2_14, HScrollBar2_14, k2, False, True)
                        TextBox2_14.Text = (k2) / (10 ^ RPUNTO)
                    Case CStr(15)
                        Call EditControl(TextBox2_15, HScrollBar2_15, k2, False, True)
                        TextBox2_15.Text = (k2) / (10 ^ RPUNTO)
                End Select
                ' Banknote value messages add to the same counter as coin ones, so sixteen of each
                ' together reach 32.
                IndiceMoneteDiMinuto += 1
        End Select
        NoWrite = False
        ' Checked after every message, whatever its code; the block runs once for each 32 counted
        ' value messages.
        If IndiceMoneteDiMinuto = 32 Then
            IndiceMoneteDiMinuto = 0
            ' Clearing Prima lets later 6674 and 6708 messages call EnableComponent themselves.
            Prima = False
            ' Every control in both groups is enabled, not only the toggle switches.
            For Each ctrl In Me.GroupBox1.Controls
                ctrl.Enabled = True
            Next ctrl
            For Each ctrl In Me.GroupBox2.Controls
                ctrl.Enabled = True
            Next ctrl
            ' Applies the enabling for both masks once the 32 value messages have been counted,
            ' since it was skipped while Prima was True.
            EnableComponent(6674)
            EnableComponent(6708)
        End If
    End Sub
#End Region
End Class
