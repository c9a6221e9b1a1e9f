' Shows 70 register values, each as a label and a horizontal scroll bar pair, and keeps them in
' step with registers 8167 to 8236. A one-shot timer tick calls Ondat for every register in that
' range. The register number and value arrive in the text of Slabel0 and Slabel1, and the
' text-change handler copies the value into the matching pair. When the user moves a scroll bar,
' its handler works out the register from the control's name suffix and passes the new value to
' WriteControl. The shared NoWrite flag stops values read in from being written straight back, and
' contatore decides when the scroll bars get enabled.
Partial Public Class frmItemNumber2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the text of either Slabel0 or Slabel1 changes, so one register update can fire it
    ''' twice, once per label, and each firing reads both labels again.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged      'Valore Registro 
        ' Enabled is read late-bound through Object; when the firing label is disabled nothing
        ' happens at all, not even the contatore count further down.
        If sender.Enabled = False Then Exit Sub 'Se disabilitato esce

        ' Raised before any scroll bar Value is set, so the ValueChanged handler below returns
        ' early instead of sending the value back out.
        NoWrite = True
        ' Val reads the leading number; empty or non-numeric text gives 0, which is outside the
        ' register range, so no pair is touched but the call still counts toward contatore.
        Dim Nreg As Long = Val(Slabel0.Text)
        ' Val of empty or non-numeric text here gives 0, which passes the 254 check and sets the
        ' pair for a valid register to 0.
        Dim Nreg1 As Long = Val(Slabel1.Text)

        ' 8167 to 8236 is 70 registers, one for each label and scroll bar pair; any other register
        ' number falls through with no update.
        Select Case Nreg
            Case 8167 To 8236
                ' A value above 254 leaves the pair unchanged; Exit Select leaves only the outer
                ' Select, so the counting and the NoWrite reset below still run.
                If Nreg1 > 254 Then Exit Select
                ' The offset picks the pair whose suffix is the offset plus one, e.g. register
                ' 8178 gives 8178 - 8167 = 11, which selects Label2_12 and HScrollBar1_12.
                Select Case Nreg - 8167
                    Case Is = 0
                        Label2_1.Text = CStr(Nreg1)
                        ' Setting Value raises ValueChanged on this bar, and the NoWrite flag set
                        ' above makes that handler return before WriteControl is called.
                        HScrollBar1_1.Value = Nreg1
                    Case Is = 1
                        Label2_2.Text = CStr(Nreg1)
                        HScrollBar1_2.Value = Nreg1
                    Case Is = 2
                        Label2_3.Text = CStr(Nreg1)
                        HScrollBar1_3.Value = Nreg1
                    Case Is = 3
                        Label2_4.Text = CStr(Nreg1)
                        HScrollBar1_4.Value = Nreg1
                    Case Is = 4
                        Label2_5.Text = CStr(Nreg1)
                        HScrollBar1_5.Value = Nreg1
                    Case Is = 5
                        Label2_6.Text = CStr(Nreg1)
                        HScrollBar1_6.Value = Nreg1
                    Case Is = 6
                        Label2_7.Text = CStr(Nreg1)
                        HScrollBar1_7.Value = Nreg1
                    Case Is = 7
                        Label2_8.Text = CStr(Nreg1)
                        HScrollBar1_8.Value = Nreg1
                    Case Is = 8
                        Label2_9.Text = CStr(Nreg1)
                        HScrollBar1_9.Value = Nreg1
                    Case Is = 9
                        Label2_10.Text = CStr(Nreg1)
                        HScrollBar1_10.Value = Nreg1
                    Case Is = 10
                        Label2_11.Text = CStr(Nreg1)
                        HScrollBar1_11.Value = Nreg1
                    Case Is = 11
                        Label2_12.Text = CStr(Nreg1)
                        HScrollBar1_12.Value = Nreg1
                    Case Is = 12
                        Label2_13.Text = CStr(Nreg1)
                        HScrollBar1_13.Value = Nreg1
                    Case Is = 13
                        Label2_14.Text = CStr(Nreg1)
                        HScrollBar1_14.Value = Nreg1
                    Case Is = 14
                        Label2_15.Text = CStr(Nreg1)
                        HScrollBar1_15.Value = Nreg1
                    Case Is = 15
                        Label2_16.Text = CStr(Nreg1)
                        HScrollBar1_16.Value = Nreg1
                    Case Is = 16
                        Label2_17.Text = CStr(Nreg1)
                        HScrollBar1_17.Value = Nreg1
                    Case Is = 17
                        Label2_18.Text = CStr(Nreg1)
                        HScrollBar1_18.Value = Nreg1
                    Case Is = 18
                        Label2_19.Text = CStr(Nreg1)
                        HScrollBar1_19.Value = Nreg1
                    Case Is = 19
                        Label2_20.Text = CStr(Nreg1)
                        HScrollBar1_20.Value = Nreg1
                    Case Is = 20
                        Label2_21.Text = CStr(Nreg1)
                        HScrollBar1_21.Value = Nreg1
                    Case Is = 21
                        Label2_22.Text = CStr(Nreg1)
                        HScrollBar1_22.Value = Nreg1
                    Case Is = 22
                        Label2_23.Text = CStr(Nreg1)
                        HScrollBar1_23.Value = Nreg1
                    Case Is = 23
                        Label2_24.Text = CStr(Nreg1)
                        HScrollBar1_24.Value = Nreg1
                    Case Is = 24
                        Label2_25.Text = CStr(Nreg1)
                        HScrollBar1_25.Value = Nreg1
                    Case Is = 25
                        Label2_26.Text = CStr(Nreg1)
                        HScrollBar1_26.Value = Nreg1
                    Case Is = 26
                        Label2_27.Text = CStr(Nreg1)
                        HScrollBar1_27.Value = Nreg1
                    Case Is = 27
                        Label2_28.Text = CStr(Nreg1)
                        HScrollBar1_28.Value = Nreg1
                    Case Is = 28
                        Label2_29.Text = CStr(Nreg1)
                        HScrollBar1_29.Value = Nreg1
                    Case Is = 29
                        Label2_30.Text = CStr(Nreg1)
                        HScrollBar1_30.Value = Nreg1
                    Case Is = 30
                        Label2_31.Text = CStr(Nreg1)
                        HScrollBar1_31.Value = Nreg1
                    Case Is = 31
                        Label2_32.Text = CStr(Nreg1)
                        HScrollBar1_32.Value = Nreg1
                    Case Is = 32
                        Label2_33.Text = CStr(Nreg1)
                        HScrollBar1_33.Value = Nreg1
                    Case Is = 33
                        Label2_34.Text = CStr(Nreg1)
                        HScrollBar1_34.Value = Nreg1
                    Case Is = 34
                        Label2_35.Text = CStr(Nreg1)
                        HScrollBar1_35.Value = Nreg1
                    Case Is = 35
                        Label2_36.Text = CStr(Nreg1)
                        HScrollBar1_36.Value = Nreg1
                    Case Is = 36
                        Label2_37.Text = CStr(Nreg1)
                        HScrollBar1_37.Value = Nreg1
                    Case Is = 37
                        Label2_38.Text = CStr(Nreg1)
                        HScrollBar1_38.Value = Nreg1
                    Case Is = 38
                        Label2_39.Text = CStr(Nreg1)
                        HScrollBar1_39.Value = Nreg1
                    Case Is = 39
                        Label2_40.Text = CStr(Nreg1)
                        HScrollBar1_40.Value = Nreg1
                    Case Is = 40
                        Label2_41.Text = CStr(Nreg1)
                        HScrollBar1_41.Value = Nreg1
                    Case Is = 41
                        Label2_42.Text = CStr(Nreg1)
                        HScrollBar1_42.Value = Nreg1
                    Case Is = 42
                        Label2_43.Text = CStr(Nreg1)
                        HScrollBar1_43.Value = Nreg1
                    Case Is = 43
                        Label2_44.Text = CStr(Nreg1)
                        HScrollBar1_44.Value = Nreg1
                    Case Is = 44
                        Label2_45.Text = CStr(Nreg1)
                        HScrollBar1_45.Value = Nreg1
                    Case Is = 45
                        Label2_46.Text = CStr(Nreg1)
                        HScrollBar1_46.Value = Nreg1
                    Case Is = 46
                        Label2_47.Text = CStr(Nreg1)
                        HScrollBar1_47.Value = Nreg1
                    Case Is = 47
                        Label2_48.Text = CStr(Nreg1)
                        HScrollBar1_48.Value = Nreg1
                    Case Is = 48
                        Label2_49.Text = CStr(Nreg1)
                        HScrollBar1_49.Value = Nreg1
                    Case Is = 49
                        Label2_50.Text = CStr(Nreg1)
                        HScrollBar1_50.Value = Nreg1
                    Case Is = 50
                        Label2_51.Text = CStr(Nreg1)
                        HScrollBar1_51.Value = Nreg1
                    Case Is = 51
                        Label2_52.Text = CStr(Nreg1)
                        HScrollBar1_52.Value = Nreg1
                    Case Is = 52
                        Label2_53.Text = CStr(Nreg1)
                        HScrollBar1_53.Value = Nreg1
                    Case Is = 53
                        Label2_54.Text = CStr(Nreg1)
                        HScrollBar1_54.Value = Nreg1
                    Case Is = 54
                        Label2_55.Text = CStr(Nreg1)
                        HScrollBar1_55.Value = Nreg1
                    Case Is = 55
                        Label2_56.Text = CStr(Nreg1)
                        HScrollBar1_56.Value = Nreg1
                    Case Is = 56
                        Label2_57.Text = CStr(Nreg1)
                        HScrollBar1_57.Value = Nreg1
                    Case Is = 57
                        Label2_58.Text = CStr(Nreg1)
                        HScrollBar1_58.Value = Nreg1
                    Case Is = 58
                        Label2_59.Text = CStr(Nreg1)
                        HScrollBar1_59.Value = Nreg1
                    Case Is = 59
                        Label2_60.Text = CStr(Nreg1)
                        HScrollBar1_60.Value = Nreg1
                    Case Is = 60
                        Label2_61.Text = CStr(Nreg1)
                        HScrollBar1_61.Value = Nreg1
                    Case Is = 61
                        Label2_62.Text = CStr(Nreg1)
                        HScrollBar1_62.Value = Nreg1
                    Case Is = 62
                        Label2_63.Text = CStr(Nreg1)
                        HScrollBar1_63.Value = Nreg1
                    Case Is = 63
                        Label2_64.Text = CStr(Nreg1)
                        HScrollBar1_64.Value = Nreg1
                    Case Is = 64
                        Label2_65.Text = CStr(Nreg1)
                        HScrollBar1_65.Value = Nreg1
                    Case Is = 65
                        Label2_66.Text = CStr(Nreg1)
                        HScrollBar1_66.Value = Nreg1
                    Case Is = 66
                        Label2_67.Text = CStr(Nreg1)
                        HScrollBar1_67.Value = Nreg1
                    Case Is = 67
                        Label2_68.Text = CStr(Nreg1)
                        HScrollBar1_68.Value = Nreg1
                    Case Is = 68
                        Label2_69.Text = CStr(Nreg1)
                        HScrollBar1_69.Value = Nreg1
                    Case Is = 69
                        Label2_70.Text = CStr(Nreg1)
                        ' Offset 69 is the last one (8236 - 8167 = 69), so each register in the
                        ' outer range has its own case.
                        HScrollBar1_70.Value = Nreg1
                End Select
        End Select

        ' Counts every call that got past the Enabled check, from either label and in or out of
        ' range, not distinct registers.
        contatore = contatore + 1
        ' The test is for equality, so the enabling loop runs when the count reaches exactly 70
        ' and not on later calls.
        If contatore = 70 Then
            ' ctrl is late-bound; only the direct children of GroupBox1 are scanned, and the name
            ' test matches HScrollBar1_1 through HScrollBar1_70.
            For Each ctrl In Me.GroupBox1.Controls
                If ctrl.Name.Contains("HScrollBar1") Then ctrl.Enabled = True
            Next
        End If

        ' Cleared at the end so that later moves by the user reach WriteControl again; every path
        ' through the method reaches this line, including the out-of-range cases.
        NoWrite = False
    End Sub

    ''' <summary>
    ''' Requests all 70 registers whose replies this form shows.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turned off first, so one enabling of the timer leads to one round of requests and not a
        ' repeat on every interval.
        Timer1.Enabled = False
        ' f runs 0 to 69, so 8167 + f covers 8167 to 8236, the same range LabelA_TextChanged maps
        ' onto the pairs.
        For f As Integer = 0 To 69     'Richiede tutti i registri

            Ondat(8167 + f)
        Next
    End Sub


    ''' <summary>
    ''' One handler for all 70 scroll bars; it maps the moved bar back to its register and writes
    ''' the value, the reverse of the mapping in LabelA_TextChanged.
    ''' </summary>
    Private Sub frmItemNumber2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged,
        HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_15.ValueChanged, HScrollBar1_16.ValueChanged, HScrollBar1_17.ValueChanged, HScrollBar1_18.ValueChanged, HScrollBar1_19.ValueChanged, HScrollBar1_20.ValueChanged, HScrollBar1_21.ValueChanged, HScrollBar1_22.ValueChanged, HScrollBar1_23.ValueChanged, HScrollBar1_24.ValueChanged, HScrollBar1_25.ValueChanged, HScrollBar1_26.ValueChanged, HScrollBar1_27.ValueChanged, HScrollBar1_28.ValueChanged, HScrollBar1_29.ValueChanged, HScrollBar1_30.ValueChanged, HScrollBar1_31.ValueChanged, HScrollBar1_32.ValueChanged, HScrollBar1_33.ValueChanged, HScrollBar1_34.ValueChanged, HScrollBar1_35.ValueChanged, HScrollBar1_36.ValueChanged, HScrollBar1_37.ValueChanged, _
        HScrollBar1_38.ValueChanged, HScrollBar1_39.ValueChanged, HScrollBar1_40.ValueChanged, HScrollBar1_41.ValueChanged, HScrollBar1_42.ValueChanged, HScrollBar1_43.ValueChanged, HScrollBar1_44.ValueChanged, HScrollBar1_45.ValueChanged, HScrollBar1_46.ValueChanged, HScrollBar1_47.ValueChanged, HScrollBar1_48.ValueChanged, HScrollBar1_49.ValueChanged, HScrollBar1_50.ValueChanged, HScrollBar1_51.ValueChanged, HScrollBar1_52.ValueChanged, HScrollBar1_53.ValueChanged, HScrollBar1_54.ValueChanged, HScrollBar1_55.ValueChanged, HScrollBar1_56.ValueChanged, HScrollBar1_57.ValueChanged, HScrollBar1_58.ValueChanged, HScrollBar1_59.ValueChanged, HScrollBar1_60.ValueChanged, HScrollBar1_61.ValueChanged, HScrollBar1_62.ValueChanged, HScrollBar1_63.ValueChanged, HScrollBar1_64.ValueChanged, HScrollBar1_65.ValueChanged, HScrollBar1_66.ValueChanged, HScrollBar1_67.ValueChanged, HScrollBar1_68.ValueChanged, HScrollBar1_69.ValueChanged, HScrollBar1_70.ValueChanged

        ' Changes made by LabelA_TextChanged while it sets Value arrive with NoWrite True and stop
        ' here, so only changes made while NoWrite is False are written.
        If NoWrite Then Exit Sub

        ' sender is read late-bound for Name and Value; the register comes from the control name
        ' and not from the order of the Handles list.
        Nome = sender.Name
        Valore = sender.Value
        ' Takes everything after the first underscore, e.g. "HScrollBar1_12": InStr finds "_" at
        ' 12, the length is 14, so Mid(Nome, 13, 2) gives "12".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' The suffix is 1-based, so index 12 gives 8167 + 12 - 1 = 8178, HScrollBar1_1 maps to
        ' 8167 and HScrollBar1_70 to 8236.
        NAdd = 8167 + CInt(Indice) - 1

        ' Called once per ValueChanged event with the register, a fixed 0 and the bar's value, so
        ' dragging a bar can issue several writes in a row.
        WriteControl(NAdd, 0, Valore)

    End Sub

End Class
