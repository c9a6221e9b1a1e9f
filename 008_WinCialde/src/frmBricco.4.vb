' Shows a stream of code/value pairs as numbers on labels. Each change to Slabel0 or Slabel1 feeds
' the pair into one handler. Code 50 sets the shared decimal-place count RPUNTO. Other codes write
' a value to Label3, Label4, or one of the Label2_n and Label6_n series. EditPunto scales those
' values by RPUNTO. When RPUNTO changes after the labels are filled, the text already shown is
' rescaled in place, and a static field remembers which count is currently applied.
Partial Class frmBricco
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both labels raise this handler, and it always rereads both texts. If the code and then the
    ''' value change one after the other, the pair is handled twice. The first pass uses the old
    ''' value and the second uses the new one, so the last write wins.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Static, so it keeps its value between calls. It holds the decimal count that the
        ' displayed Label2_n/Label6_n texts were last scaled with. Case 50 compares it with the
        ' new RPUNTO to find how far to shift the text already shown.
        Static rp As Byte

        ' Lets the sender be switched off so that text changes made while it is disabled are
        ' ignored.
        If sender.Enabled = False Then
            Exit Sub
        End If
        With Me
            ' Val reads the leading number of the text and gives 0 for non-numeric text. No case
            ' handles 0, so such input does nothing. The Double is then rounded into a Long.
            Dim CG0 As Long = Val(.Slabel0.Text)
            ' The value paired with the code above. It is shown raw for codes 8865 and 8926, and
            ' scaled through EditPunto for the label series.
            Dim CG1 As Long = Val(.Slabel1.Text)
            ' Codes not listed below are ignored.
            Select Case CG0
                Case 50
                    ' Only 0 to 3 decimal places are accepted; any count above 3 falls back to 0.
                    If CG1 > 3 Then CG1 = 0
                    RPUNTO = CG1
                    ' Label6_60 is the last label written (code 8986). While it is empty the
                    ' series has not been filled, so there is nothing to rescale. Dividing empty
                    ' text would also fail to convert to a number.
                    If Label6_60.Text = "" Then Exit Sub

                    ' Rescales only when the count really changed. Repeating code 50 with the same
                    ' value leaves the text alone.
                    If RPUNTO <> rp Then
                        For Each ctrl In GroupBox2.Controls
                            ' Picks controls by the character at index 5 of the name. For a name
                            ' like Label2_7 that character is "2". Other controls in the box are
                            ' left untouched.
                            If ctrl.Name(5) = "2" Then
                                ' Shifts the shown number by the difference in decimal places. For
                                ' example, with rp = 1 and RPUNTO = 2, "12.3" becomes 12.3 / 10^1
                                ' = 1.23. Going from 2 back to 0 multiplies by 100, so 1.23
                                ' becomes 123.
                                ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - CSng(rp))
                            End If
                        Next

                        ' Same rescale for the second series, matched by "6" at index 5, such as
                        ' Label6_12.
                        For Each ctrl In GroupBox3.Controls
                            If ctrl.Name(5) = "6" Then
                                ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - CSng(rp))
                            End If
                        Next

                        ' Records the new count so that a later change is measured from it.
                        rp = RPUNTO
                    End If

                Case 8865
                    ' Shown as the raw value, with no decimal scaling.
                    Label3.Text = CG1

                Case 8926
                    ' Also shown raw.
                    Label4.Text = CG1


                ' Codes 8866 to 8925 map in order to Label2_1 to Label2_60: label number = code −
                ' 8865. For example, 8890 goes to Label2_25.
                Case 8866 To 8925
                    Select Case CG0
                        ' Group2
                        Case 8866
                            ' Each value is scaled by the current RPUNTO. With RPUNTO = 2, a value
                            ' of 1234 is shown as 12.34.
                            Label2_1.Text = EditPunto(CG1)
                        Case 8867
                            Label2_2.Text = EditPunto(CG1)
                        Case 8868
                            Label2_3.Text = EditPunto(CG1)
                        Case 8869
                            Label2_4.Text = EditPunto(CG1)
                        Case 8870
                            Label2_5.Text = EditPunto(CG1)
                        Case 8871
                            Label2_6.Text = EditPunto(CG1)
                        Case 8872
                            Label2_7.Text = EditPunto(CG1)
                        Case 8873
                            Label2_8.Text = EditPunto(CG1)
                        Case 8874
                            Label2_9.Text = EditPunto(CG1)
                        Case 8875
                            Label2_10.Text = EditPunto(CG1)
                        Case 8876
                            Label2_11.Text = EditPunto(CG1)
                        Case 8877
                            Label2_12.Text = EditPunto(CG1)
                        Case 8878
                            Label2_13.Text = EditPunto(CG1)
                        Case 8879
                            Label2_14.Text = EditPunto(CG1)
                        Case 8880
                            Label2_15.Text = EditPunto(CG1)
                        Case 8881
                            Label2_16.Text = EditPunto(CG1)
                        Case 8882
                            Label2_17.Text = EditPunto(CG1)
                        Case 8883
                            Label2_18.Text = EditPunto(CG1)
                        Case 8884
                            Label2_19.Text = EditPunto(CG1)
                        Case 8885
                            Label2_20.Text = EditPunto(CG1)
                        Case 8886
                            Label2_21.Text = EditPunto(CG1)
                        Case 8887
                            Label2_22.Text = EditPunto(CG1)
                        Case 8888
                            Label2_23.Text = EditPunto(CG1)
                        Case 8889
                            Label2_24.Text = EditPunto(CG1)
                        Case 8890
                            Label2_25.Text = EditPunto(CG1)
                        Case 8891
                            Label2_26.Text = EditPunto(CG1)
                        Case 8892
                            Label2_27.Text = EditPunto(CG1)
                        Case 8893
                            Label2_28.Text = EditPunto(CG1)
                        Case 8894
                            Label2_29.Text = EditPunto(CG1)
                        Case 8895
                            Label2_30.Text = EditPunto(CG1)
                        Case 8896
                            Label2_31.Text = EditPunto(CG1)
                        Case 8897
                            Label2_32.Text = EditPunto(CG1)
                        Case 8898
                            Label2_33.Text = EditPunto(CG1)
                        Case 8899
                            Label2_34.Text = EditPunto(CG1)
                        Case 8900
                            Label2_35.Text = EditPunto(CG1)
                        Case 8901
                            Label2_36.Text = EditPunto(CG1)
                        Case 8902
                            Label2_37.Text = EditPunto(CG1)
                        Case 8903
                            Label2_38.Text = EditPunto(CG1)
                        Case 8904
                            Label2_39.Text = EditPunto(CG1)
                        Case 8905
                            Label2_40.Text = EditPunto(CG1)
                        Case 8906
                            Label2_41.Text = EditPunto(CG1)
                        Case 8907
                            Label2_42.Text = EditPunto(CG1)
                        Case 8908
                            Label2_43.Text = EditPunto(CG1)
                        Case 8909
                            Label2_44.Text = EditPunto(CG1)
                        Case 8910
                            Label2_45.Text = EditPunto(CG1)
                        Case 8911
                            Label2_46.Text = EditPunto(CG1)
                        Case 8912
                            Label2_47.Text = EditPunto(CG1)
                        Case 8913
                            Label2_48.Text = EditPunto(CG1)
                        Case 8914
                            Label2_49.Text = EditPunto(CG1)
                        Case 8915
                            Label2_50.Text = EditPunto(CG1)
                        Case 8916
                            Label2_51.Text = EditPunto(CG1)
                        Case 8917
                            Label2_52.Text = EditPunto(CG1)
                        Case 8918
                            Label2_53.Text = EditPunto(CG1)
                        Case 8919
                            Label2_54.Text = EditPunto(CG1)
                        Case 8920
                            Label2_55.Text = EditPunto(CG1)
                        Case 8921
                            Label2_56.Text = EditPunto(CG1)
                        Case 8922
                            Label2_57.Text = EditPunto(CG1)
                        Case 8923
                            Label2_58.Text = EditPunto(CG1)
                        Case 8924
                            Label2_59.Text = EditPunto(CG1)
                        Case 8925
                            Label2_60.Text = EditPunto(CG1)

                    End Select

                ' Codes 8927 to 8986 map to Label6_1 to Label6_60: label number = code − 8926. For
                ' example, 8950 goes to Label6_24.
                Case 8927 To 8986
                    Select Case CG0
                        ' Group6
                        Case 8927
                            ' Scaled in the same way as the Label2_n series.
                            Label6_1.Text = EditPunto(CG1)

                        Case 8928
                            Label6_2.Text = EditPunto(CG1)

                        Case 8929
                            Label6_3.Text = EditPunto(CG1)

                        Case 8930
                            Label6_4.Text = EditPunto(CG1)

                        Case 8931
                            Label6_5.Text = EditPunto(CG1)

                        Case 8932
                            Label6_6.Text = EditPunto(CG1)

                        Case 8933
                            Label6_7.Text = EditPunto(CG1)

                        Case 8934
                            Label6_8.Text = EditPunto(CG1)

                        Case 8935
                            Label6_9.Text = EditPunto(CG1)

                        Case 8936
                            Label6_10.Text = EditPunto(CG1)

                        Case 8937
                            Label6_11.Text = EditPunto(CG1)

                        Case 8938
                            Label6_12.Text = EditPunto(CG1)

                        Case 8939
                            Label6_13.Text = EditPunto(CG1)

                        Case 8940
                            Label6_14.Text = EditPunto(CG1)

                        Case 8941
                            Label6_15.Text = EditPunto(CG1)

                        Case 8942
                            Label6_16.Text = EditPunto(CG1)

                        Case 8943
                            Label6_17.Text = EditPunto(CG1)

                        Case 8944
                            Label6_18.Text = EditPunto(CG1)

                        Case 8945
                            Label6_19.Text = EditPunto(CG1)

                        Case 8946
                            Label6_20.Text = EditPunto(CG1)

                        Case 8947
                            Label6_21.Text = EditPunto(CG1)

                        Case 8948
                            Label6_22.Text = EditPunto(CG1)

                        Case 8949
                            Label6_23.Text = EditPunto(CG1)

                        Case 8950
                            Label6_24.Text = EditPunto(CG1)

                        Case 8951
                            Label6_25.Text = EditPunto(CG1)

                        Case 8952
                            Label6_26.Text = EditPunto(CG1)

                        Case 8953
                            Label6_27.Text = EditPunto(CG1)

                        Case 8954
                            Label6_28.Text = EditPunto(CG1)

                        Case 8955
                            Label6_29.Text = EditPunto(CG1)

                        Case 8956
                            Label6_30.Text = EditPunto(CG1)

                        Case 8957
                            Label6_31.Text = EditPunto(CG1)

                        Case 8958
                            Label6_32.Text = EditPunto(CG1)

                        Case 8959
                            Label6_33.Text = EditPunto(CG1)

                        Case 8960
                            Label6_34.Text = EditPunto(CG1)

                        Case 8961
                            Label6_35.Text = EditPunto(CG1)

                        Case 8962
                            Label6_36.Text = EditPunto(CG1)

                        Case 8963
                            Label6_37.Text = EditPunto(CG1)

                        Case 8964
                            Label6_38.Text = EditPunto(CG1)

                        Case 8965
                            Label6_39.Text = EditPunto(CG1)

                        Case 8966
                            Label6_40.Text = EditPunto(CG1)

                        Case 8967
                            Label6_41.Text = EditPunto(CG1)

                        Case 8968
                            Label6_42.Text = EditPunto(CG1)

                        Case 8969
                            Label6_43.Text = EditPunto(CG1)

                        Case 8970
                            Label6_44.Text = EditPunto(CG1)

                        Case 8971
                            Label6_45.Text = EditPunto(CG1)

                        Case 8972
                            Label6_46.Text = EditPunto(CG1)

                        Case 8973
                            Label6_47.Text = EditPunto(CG1)

                        Case 8974
                            Label6_48.Text = EditPunto(CG1)

                        Case 8975
                            Label6_49.Text = EditPunto(CG1)

                        Case 8976
                            Label6_50.Text = EditPunto(CG1)

                        Case 8977
                            Label6_51.Text = EditPunto(CG1)

                        Case 8978
                            Label6_52.Text = EditPunto(CG1)

                        Case 8979
                            Label6_53.Text = EditPunto(CG1)

                        Case 8980
                            Label6_54.Text = EditPunto(CG1)

                        Case 8981
                            Label6_55.Text = EditPunto(CG1)

                        Case 8982
                            Label6_56.Text = EditPunto(CG1)

                        Case 8983
                            Label6_57.Text = EditPunto(CG1)

                        Case 8984
                            Label6_58.Text = EditPunto(CG1)

                        Case 8985
                            Label6_59.Text = EditPunto(CG1)

                        Case 8986
                            ' Writing this label is what makes the empty-text check under code 50
                            ' pass from now on.
                            Label6_60.Text = EditPunto(CG1)
                            ' The series was just written with the current RPUNTO, so rp is synced
                            ' to it. Otherwise the next code 50 would rescale these fresh values
                            ' by a stale difference.
                            rp = RPUNTO


                    End Select




            End Select

        End With
    End Sub

    ''' <summary>
    ''' Converts a raw value into its displayed number by moving the decimal point RPUNTO places to
    ''' the left. Both label series use it; the rescale in code 50 adjusts text it produced earlier.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        Dim TX5 As Double

        ' With RPUNTO = 0 the value is unchanged; with RPUNTO = 3, 5 becomes 0.005. The divisor
        ' comes from the shared RPUNTO at call time, so it must already be set before the values
        ' arrive.
        TX5 = CGdat / 10 ^ RPUNTO

        EditPunto = TX5
    End Function

End Class
