' Shows data arriving as address/value pairs. Slabel0 holds an address code and Slabel1 its value,
' and a change to either label runs one handler that reads both labels and routes the value by
' address. Address 50 sets RPUNTO, the number of decimals used by EditPunto, and rescales the
' scale labels already shown. Two address blocks of 70 fill the red and blue point labels through
' EditPunto. old_R records the decimals the shown labels were written with: it is set when the
' last blue point arrives or after a rescale, so the next decimal change rescales by the right
' difference.
Partial Public Class frmGratisS2
    Inherits System.Windows.Forms.Form
    Dim old_R As Byte

#Region " Dati provenienti dalla S2 "

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        ' Because sender is typed Object, Enabled is looked up late-bound at run time. A disabled
        ' sender leaves every label and RPUNTO untouched.
        If sender.Enabled = False Then Exit Sub 'Questo serve per escludere le Label usate come juke, dove enabled è falsa

        Dim Sla0, Slb0 As Long 'Indicano gli Indirizzi 1100 , 1101
        ' Val reads the leading number of the text, so empty or non-numeric text gives 0, which
        ' matches no case below. Because each label fires the handler, one new pair can be
        ' processed twice: first with the new address and the old value, then with both new.
        Sla0 = Val(Slabel0.Text)
        Slb0 = Val(Slabel1.Text)

        ' The address alone picks the target. Values for addresses outside the listed cases are
        ' ignored.
        Select Case Sla0
            Case 50 ' Numero punti decimali Asse Y 
                ' Only the upper bound is checked, so RPUNTO stays at most 3.
                If Slb0 > 3 Then Slb0 = 0 'Inutile paranoia
                ' Set before any rescale, so points that arrive later are divided by the new
                ' decimal count in EditPunto.
                RPUNTO = Slb0

                ' An empty last blue label means the point set is not complete, so nothing is
                ' rescaled and old_R keeps its value. It is brought in line when that label is
                ' filled.
                If Label6_70.Text = "" Then Exit Sub
                If RPUNTO <> old_R Then 'Fa lo zoom del grafico sul fondo

                    ' Each label is divided by 10 raised to the change in decimals. From old_R = 1
                    ' to RPUNTO = 2, "12.5" becomes 1.25. From 2 down to 0 the power is -2, so the
                    ' text is multiplied by 100.
                    For Each ctrl In GroupBox2.Controls  'In Groupbox2 ci sono le label della scala verticale
                        ' Name(5) is the sixth character, so "Label2_7" matches and other controls
                        ' in the box are skipped. A name shorter than six characters would throw
                        ' an index error.
                        If ctrl.Name(5) = "2" Then
                            ' The text is converted to Double late-bound. Text that is not a
                            ' number throws an invalid-cast error, and the result is written back
                            ' as text.
                            ctrl.Text = ctrl.Text / 10 ^ (RPUNTO - old_R)
                        End If
                    Next

                    For Each ctrl In GroupBox3.Controls  'In Groupbox3 ci sono le label relative allo scorrimento della curva
                        If ctrl.Name(5) = "6" Then
                            ctrl.Text = ctrl.Text / 10 ^ (RPUNTO - old_R)
                        End If
                    Next

                    ' Recorded only after both boxes are rescaled, so a repeat of the same value
                    ' finds RPUNTO equal to old_R and changes nothing.
                    old_R = RPUNTO

                End If

            Case 8987 'Numero Ordine (Assoluto)
                ' The raw whole value is shown without decimal scaling, unlike the point labels.
                Label3.Text = Slb0
            Case 9188 'Anno 
                Label4.Text = Slb0

            ' The 70 consecutive addresses map to Label2_1..Label2_70 with an offset of one. For
            ' example, 9050 gives offset 2, which writes Label2_3.
            Case 9048 To 9117  'Punto Rosso,
                Select Case Sla0 - 9048
                    Case 0 : Label2_1.Text = EditPunto(Slb0)
                    Case 1 : Label2_2.Text = EditPunto(Slb0)
                    Case 2 : Label2_3.Text = EditPunto(Slb0)
                    Case 3 : Label2_4.Text = EditPunto(Slb0)
                    Case 4 : Label2_5.Text = EditPunto(Slb0)
                    Case 5 : Label2_6.Text = EditPunto(Slb0)
                    Case 6 : Label2_7.Text = EditPunto(Slb0)
                    Case 7 : Label2_8.Text = EditPunto(Slb0)
                    Case 8 : Label2_9.Text = EditPunto(Slb0)
                    Case 9 : Label2_10.Text = EditPunto(Slb0)
                    Case 10 : Label2_11.Text = EditPunto(Slb0)
                    Case 11 : Label2_12.Text = EditPunto(Slb0)
                    Case 12 : Label2_13.Text = EditPunto(Slb0)
                    Case 13 : Label2_14.Text = EditPunto(Slb0)
                    Case 14 : Label2_15.Text = EditPunto(Slb0)
                    Case 15 : Label2_16.Text = EditPunto(Slb0)
                    Case 16 : Label2_17.Text = EditPunto(Slb0)
                    Case 17 : Label2_18.Text = EditPunto(Slb0)
                    Case 18 : Label2_19.Text = EditPunto(Slb0)
                    Case 19 : Label2_20.Text = EditPunto(Slb0)
                    Case 20 : Label2_21.Text = EditPunto(Slb0)
                    Case 21 : Label2_22.Text = EditPunto(Slb0)
                    Case 22 : Label2_23.Text = EditPunto(Slb0)
                    Case 23 : Label2_24.Text = EditPunto(Slb0)
                    Case 24 : Label2_25.Text = EditPunto(Slb0)
                    Case 25 : Label2_26.Text = EditPunto(Slb0)
                    Case 26 : Label2_27.Text = EditPunto(Slb0)
                    Case 27 : Label2_28.Text = EditPunto(Slb0)
                    Case 28 : Label2_29.Text = EditPunto(Slb0)
                    Case 29 : Label2_30.Text = EditPunto(Slb0)
                    Case 30 : Label2_31.Text = EditPunto(Slb0)
                    Case 31 : Label2_32.Text = EditPunto(Slb0)
                    Case 32 : Label2_33.Text = EditPunto(Slb0)
                    Case 33 : Label2_34.Text = EditPunto(Slb0)
                    Case 34 : Label2_35.Text = EditPunto(Slb0)
                    Case 35 : Label2_36.Text = EditPunto(Slb0)
                    Case 36 : Label2_37.Text = EditPunto(Slb0)
                    Case 37 : Label2_38.Text = EditPunto(Slb0)
                    Case 38 : Label2_39.Text = EditPunto(Slb0)
                    Case 39 : Label2_40.Text = EditPunto(Slb0)
                    Case 40 : Label2_41.Text = EditPunto(Slb0)
                    Case 41 : Label2_42.Text = EditPunto(Slb0)
                    Case 42 : Label2_43.Text = EditPunto(Slb0)
                    Case 43 : Label2_44.Text = EditPunto(Slb0)
                    Case 44 : Label2_45.Text = EditPunto(Slb0)
                    Case 45 : Label2_46.Text = EditPunto(Slb0)
                    Case 46 : Label2_47.Text = EditPunto(Slb0)
                    Case 47 : Label2_48.Text = EditPunto(Slb0)
                    Case 48 : Label2_49.Text = EditPunto(Slb0)
                    Case 49 : Label2_50.Text = EditPunto(Slb0)
                    Case 50 : Label2_51.Text = EditPunto(Slb0)
                    Case 51 : Label2_52.Text = EditPunto(Slb0)
                    Case 52 : Label2_53.Text = EditPunto(Slb0)
                    Case 53 : Label2_54.Text = EditPunto(Slb0)
                    Case 54 : Label2_55.Text = EditPunto(Slb0)
                    Case 55 : Label2_56.Text = EditPunto(Slb0)
                    Case 56 : Label2_57.Text = EditPunto(Slb0)
                    Case 57 : Label2_58.Text = EditPunto(Slb0)
                    Case 58 : Label2_59.Text = EditPunto(Slb0)
                    Case 59 : Label2_60.Text = EditPunto(Slb0)
                    Case 60 : Label2_61.Text = EditPunto(Slb0)
                    Case 61 : Label2_62.Text = EditPunto(Slb0)
                    Case 62 : Label2_63.Text = EditPunto(Slb0)
                    Case 63 : Label2_64.Text = EditPunto(Slb0)
                    Case 64 : Label2_65.Text = EditPunto(Slb0)
                    Case 65 : Label2_66.Text = EditPunto(Slb0)
                    Case 66 : Label2_67.Text = EditPunto(Slb0)
                    Case 67 : Label2_68.Text = EditPunto(Slb0)
                    Case 68 : Label2_69.Text = EditPunto(Slb0)
                    Case 69 : Label2_70.Text = EditPunto(Slb0)

                End Select

                ' punto Blu
            Case 9249 To 9318  'punto Blu
                ' Same layout as the red block: 9249..9318 map to Label6_1..Label6_70. For
                ' example, 9318 gives offset 69, the last label.
                Select Case Sla0 - 9249
                    Case 0 : Label6_1.Text = EditPunto(Slb0)
                    Case 1 : Label6_2.Text = EditPunto(Slb0)
                    Case 2 : Label6_3.Text = EditPunto(Slb0)
                    Case 3 : Label6_4.Text = EditPunto(Slb0)
                    Case 4 : Label6_5.Text = EditPunto(Slb0)
                    Case 5 : Label6_6.Text = EditPunto(Slb0)
                    Case 6 : Label6_7.Text = EditPunto(Slb0)
                    Case 7 : Label6_8.Text = EditPunto(Slb0)
                    Case 8 : Label6_9.Text = EditPunto(Slb0)
                    Case 9 : Label6_10.Text = EditPunto(Slb0)
                    Case 10 : Label6_11.Text = EditPunto(Slb0)
                    Case 11 : Label6_12.Text = EditPunto(Slb0)
                    Case 12 : Label6_13.Text = EditPunto(Slb0)
                    Case 13 : Label6_14.Text = EditPunto(Slb0)
                    Case 14 : Label6_15.Text = EditPunto(Slb0)
                    Case 15 : Label6_16.Text = EditPunto(Slb0)
                    Case 16 : Label6_17.Text = EditPunto(Slb0)
                    Case 17 : Label6_18.Text = EditPunto(Slb0)
                    Case 18 : Label6_19.Text = EditPunto(Slb0)
                    Case 19 : Label6_20.Text = EditPunto(Slb0)
                    Case 20 : Label6_21.Text = EditPunto(Slb0)
                    Case 21 : Label6_22.Text = EditPunto(Slb0)
                    Case 22 : Label6_23.Text = EditPunto(Slb0)
                    Case 23 : Label6_24.Text = EditPunto(Slb0)
                    Case 24 : Label6_25.Text = EditPunto(Slb0)
                    Case 25 : Label6_26.Text = EditPunto(Slb0)
                    Case 26 : Label6_27.Text = EditPunto(Slb0)
                    Case 27 : Label6_28.Text = EditPunto(Slb0)
                    Case 28 : Label6_29.Text = EditPunto(Slb0)
                    Case 29 : Label6_30.Text = EditPunto(Slb0)
                    Case 30 : Label6_31.Text = EditPunto(Slb0)
                    Case 31 : Label6_32.Text = EditPunto(Slb0)
                    Case 32 : Label6_33.Text = EditPunto(Slb0)
                    Case 33 : Label6_34.Text = EditPunto(Slb0)
                    Case 34 : Label6_35.Text = EditPunto(Slb0)
                    Case 35 : Label6_36.Text = EditPunto(Slb0)
                    Case 36 : Label6_37.Text = EditPunto(Slb0)
                    Case 37 : Label6_38.Text = EditPunto(Slb0)
                    Case 38 : Label6_39.Text = EditPunto(Slb0)
                    Case 39 : Label6_40.Text = EditPunto(Slb0)
                    Case 40 : Label6_41.Text = EditPunto(Slb0)
                    Case 41 : Label6_42.Text = EditPunto(Slb0)
                    Case 42 : Label6_43.Text = EditPunto(Slb0)
                    Case 43 : Label6_44.Text = EditPunto(Slb0)
                    Case 44 : Label6_45.Text = EditPunto(Slb0)
                    Case 45 : Label6_46.Text = EditPunto(Slb0)
                    Case 46 : Label6_47.Text = EditPunto(Slb0)
                    Case 47 : Label6_48.Text = EditPunto(Slb0)
                    Case 48 : Label6_49.Text = EditPunto(Slb0)
                    Case 49 : Label6_50.Text = EditPunto(Slb0)
                    Case 50 : Label6_51.Text = EditPunto(Slb0)
                    Case 51 : Label6_52.Text = EditPunto(Slb0)
                    Case 52 : Label6_53.Text = EditPunto(Slb0)
                    Case 53 : Label6_54.Text = EditPunto(Slb0)
                    Case 54 : Label6_55.Text = EditPunto(Slb0)
                    Case 55 : Label6_56.Text = EditPunto(Slb0)
                    Case 56 : Label6_57.Text = EditPunto(Slb0)
                    Case 57 : Label6_58.Text = EditPunto(Slb0)
                    Case 58 : Label6_59.Text = EditPunto(Slb0)
                    Case 59 : Label6_60.Text = EditPunto(Slb0)
                    Case 60 : Label6_61.Text = EditPunto(Slb0)
                    Case 61 : Label6_62.Text = EditPunto(Slb0)
                    Case 62 : Label6_63.Text = EditPunto(Slb0)
                    Case 63 : Label6_64.Text = EditPunto(Slb0)
                    Case 64 : Label6_65.Text = EditPunto(Slb0)
                    Case 65 : Label6_66.Text = EditPunto(Slb0)
                    Case 66 : Label6_67.Text = EditPunto(Slb0)
                    Case 67 : Label6_68.Text = EditPunto(Slb0)
                    Case 68 : Label6_69.Text = EditPunto(Slb0)
                    ' The last blue point marks the set as complete. This is also the label the
                    ' decimal handler checks before it rescales.
                    Case 69
                        Label6_70.Text = EditPunto(Slb0)

                        ' The labels were just written with the current RPUNTO, so recording it
                        ' here makes a later address-50 change rescale from the right starting
                        ' point.
                        old_R = RPUNTO 'Devo usare questa variabile (OLD_R) nel caso Punto 50, Ogni sistema opera sul dato 
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Turns a raw whole value into its display number by dividing by 10 to the power RPUNTO. For
    ''' example, 1234 with RPUNTO = 2 gives 12.34, and with RPUNTO = 0 the value is unchanged. CGdat
    ''' has no declared type, so the division is resolved at run time. Callers assign the Double to
    ''' a label Text, where it becomes a string.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        Dim x As Double
        x = CGdat / 10 ^ RPUNTO
        Return x
    End Function

#End Region
End Class
