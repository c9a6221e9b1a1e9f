' Copies a number into one of 140 labels chosen by a code. Whenever the text of Slabel0 or Slabel1
' changes, the handler reads Slabel0 as a code and Slabel1 as a value, both through Val. It writes
' the value into the label that the code selects: codes 9851 to 9920 address Label2_1 to
' Label2_70, and codes 10051 to 10120 address Label6_1 to Label6_70. Both source labels are read
' on every call, so the order in which they are set decides which target label ends up with which
' value.
#Region "Imports"

Imports VB = Microsoft.VisualBasic

#End Region

Partial Public Class frmBattuteS2
    Inherits System.Windows.Forms.Form

#Region "Area Dichiarazioni"

#End Region
    ''' <summary>
    ''' Both source labels raise this handler, so setting a code and then a value runs it twice. The
    ''' first run writes the old contents of Slabel1 into the label for the new code, and the second
    ''' run overwrites it with the new value. If Slabel1 is set before Slabel0, the new value first
    ''' lands in the label for the previous code, and that label keeps it. Only the Enabled of the
    ''' label that raised the event is checked, so Slabel0 is still read when the change comes from
    ''' Slabel1.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged

        'Esco subito se non Enabled
        If sender.Enabled = False Then Exit Sub

        'WS Sorteggiato
        Dim WSorteggio As Long
        ' Value to display. It is read in the same call as the code, so it is whatever Slabel1
        ' holds at that moment, even when only Slabel0 changed.
        Dim WProgressivo As Long

        ' Val reads only the leading numeric part, so "9855xyz" gives 9855. Empty or non-numeric
        ' text gives 0, which matches no case below and leaves every label untouched. The Double
        ' that Val returns is converted to Long on assignment.
        WSorteggio = Val(Slabel0.Text)
        ' The Long is turned back into text when it is assigned to a label, so "0042" is shown as
        ' 42, and text with no leading number is shown as 0.
        WProgressivo = Val(Slabel1.Text)

        ' Only the two ranges below are handled. Any other code, including every code from 9921 to
        ' 10050 and anything below 9851 or above 10120, falls through without changing any label.
        Select Case WSorteggio


            ' The outer range test picks the Label2_ group. The inner Select then maps each code
            ' to Label2_n, where n is the code minus 9850: for example, 9851 goes to Label2_1 and
            ' 9900 goes to Label2_50.
            Case 9851 To 9920
                ' The inner cases cover every integer in the outer range, so no code from 9851 to
                ' 9920 is left without a target label.
                Select Case WSorteggio
                    Case 9851
                        Label2_1.Text = WProgressivo

                    Case 9852
                        Label2_2.Text = WProgressivo

                    Case 9853
                        Label2_3.Text = WProgressivo

                    Case 9854
                        Label2_4.Text = WProgressivo

                    Case 9855
                        Label2_5.Text = WProgressivo

                    Case 9856
                        Label2_6.Text = WProgressivo

                    Case 9857
                        Label2_7.Text = WProgressivo

                    Case 9858
                        Label2_8.Text = WProgressivo

                    Case 9859
                        Label2_9.Text = WProgressivo

                    Case 9860
                        Label2_10.Text = WProgressivo

                    Case 9861
                        Label2_11.Text = WProgressivo

                    Case 9862
                        Label2_12.Text = WProgressivo

                    Case 9863
                        Label2_13.Text = WProgressivo

                    Case 9864
                        Label2_14.Text = WProgressivo

                    Case 9865
                        Label2_15.Text = WProgressivo

                    Case 9866
                        Label2_16.Text = WProgressivo

                    Case 9867
                        Label2_17.Text = WProgressivo

                    Case 9868
                        Label2_18.Text = WProgressivo

                    Case 9869
                        Label2_19.Text = WProgressivo

                    Case 9870
                        Label2_20.Text = WProgressivo

                    Case 9871
                        Label2_21.Text = WProgressivo

                    Case 9872
                        Label2_22.Text = WProgressivo

                    Case 9873
                        Label2_23.Text = WProgressivo

                    Case 9874
                        Label2_24.Text = WProgressivo

                    Case 9875
                        Label2_25.Text = WProgressivo

                    Case 9876
                        Label2_26.Text = WProgressivo

                    Case 9877
                        Label2_27.Text = WProgressivo

                    Case 9878
                        Label2_28.Text = WProgressivo

                    Case 9879
                        Label2_29.Text = WProgressivo

                    Case 9880
                        Label2_30.Text = WProgressivo

                    Case 9881
                        Label2_31.Text = WProgressivo

                    Case 9882
                        Label2_32.Text = WProgressivo

                    Case 9883
                        Label2_33.Text = WProgressivo

                    Case 9884
                        Label2_34.Text = WProgressivo

                    Case 9885
                        Label2_35.Text = WProgressivo

                    Case 9886
                        Label2_36.Text = WProgressivo

                    Case 9887
                        Label2_37.Text = WProgressivo

                    Case 9888
                        Label2_38.Text = WProgressivo

                    Case 9889
                        Label2_39.Text = WProgressivo

                    Case 9890
                        Label2_40.Text = WProgressivo

                    Case 9891
                        Label2_41.Text = WProgressivo

                    Case 9892
                        Label2_42.Text = WProgressivo

                    Case 9893
                        Label2_43.Text = WProgressivo

                    Case 9894
                        Label2_44.Text = WProgressivo

                    Case 9895
                        Label2_45.Text = WProgressivo

                    Case 9896
                        Label2_46.Text = WProgressivo

                    Case 9897
                        Label2_47.Text = WProgressivo

                    Case 9898
                        Label2_48.Text = WProgressivo

                    Case 9899
                        Label2_49.Text = WProgressivo

                    ' Midpoint of the first group: 9900 - 9850 = 50.
                    Case 9900
                        Label2_50.Text = WProgressivo

                    Case 9901
                        Label2_51.Text = WProgressivo

                    Case 9902
                        Label2_52.Text = WProgressivo

                    Case 9903
                        Label2_53.Text = WProgressivo

                    Case 9904
                        Label2_54.Text = WProgressivo

                    Case 9905
                        Label2_55.Text = WProgressivo

                    Case 9906
                        Label2_56.Text = WProgressivo

                    Case 9907
                        Label2_57.Text = WProgressivo

                    Case 9908
                        Label2_58.Text = WProgressivo

                    Case 9909
                        Label2_59.Text = WProgressivo

                    Case 9910
                        Label2_60.Text = WProgressivo

                    Case 9911
                        Label2_61.Text = WProgressivo

                    Case 9912
                        Label2_62.Text = WProgressivo

                    Case 9913
                        Label2_63.Text = WProgressivo

                    Case 9914
                        Label2_64.Text = WProgressivo

                    Case 9915
                        Label2_65.Text = WProgressivo

                    Case 9916
                        Label2_66.Text = WProgressivo

                    Case 9917
                        Label2_67.Text = WProgressivo

                    Case 9918
                        Label2_68.Text = WProgressivo

                    Case 9919
                        Label2_69.Text = WProgressivo

                    Case 9920
                        ' Last code of the first range, since 9920 - 9850 = 70. Adding a Label2_
                        ' target also means widening the outer Case 9851 To 9920; otherwise the
                        ' new inner case is never reached.
                        Label2_70.Text = WProgressivo


                End Select

            ' The second group writes to Label6_ targets with an offset of 10050: 10051 goes to
            ' Label6_1, 10075 to Label6_25 and 10120 to Label6_70.
            Case 10051 To 10120
                ' As in the first group, each integer from 10051 to 10120 has its own case, so the
                ' outer range and the inner cases must be changed together.
                Select Case WSorteggio
                    Case 10051
                        Label6_1.Text = WProgressivo

                    Case 10052
                        Label6_2.Text = WProgressivo

                    Case 10053
                        Label6_3.Text = WProgressivo

                    Case 10054
                        Label6_4.Text = WProgressivo

                    Case 10055
                        Label6_5.Text = WProgressivo

                    Case 10056
                        Label6_6.Text = WProgressivo

                    Case 10057
                        Label6_7.Text = WProgressivo

                    Case 10058
                        Label6_8.Text = WProgressivo

                    Case 10059
                        Label6_9.Text = WProgressivo

                    Case 10060
                        Label6_10.Text = WProgressivo

                    Case 10061
                        Label6_11.Text = WProgressivo

                    Case 10062
                        Label6_12.Text = WProgressivo

                    Case 10063
                        Label6_13.Text = WProgressivo

                    Case 10064
                        Label6_14.Text = WProgressivo

                    Case 10065
                        Label6_15.Text = WProgressivo

                    Case 10066
                        Label6_16.Text = WProgressivo

                    Case 10067
                        Label6_17.Text = WProgressivo

                    Case 10068
                        Label6_18.Text = WProgressivo

                    Case 10069
                        Label6_19.Text = WProgressivo

                    Case 10070
                        Label6_20.Text = WProgressivo

                    Case 10071
                        Label6_21.Text = WProgressivo

                    Case 10072
                        Label6_22.Text = WProgressivo

                    Case 10073
                        Label6_23.Text = WProgressivo

                    Case 10074
                        Label6_24.Text = WProgressivo

                    Case 10075
                        Label6_25.Text = WProgressivo

                    Case 10076
                        Label6_26.Text = WProgressivo

                    Case 10077
                        Label6_27.Text = WProgressivo

                    Case 10078
                        Label6_28.Text = WProgressivo

                    Case 10079
                        Label6_29.Text = WProgressivo

                    Case 10080
                        Label6_30.Text = WProgressivo

                    Case 10081
                        Label6_31.Text = WProgressivo

                    Case 10082
                        Label6_32.Text = WProgressivo

                    Case 10083
                        Label6_33.Text = WProgressivo

                    Case 10084
                        Label6_34.Text = WProgressivo

                    Case 10085
                        Label6_35.Text = WProgressivo

                    Case 10086
                        Label6_36.Text = WProgressivo

                    Case 10087
                        Label6_37.Text = WProgressivo

                    Case 10088
                        Label6_38.Text = WProgressivo

                    Case 10089
                        Label6_39.Text = WProgressivo

                    Case 10090
                        Label6_40.Text = WProgressivo

                    Case 10091
                        Label6_41.Text = WProgressivo

                    Case 10092
                        Label6_42.Text = WProgressivo

                    Case 10093
                        Label6_43.Text = WProgressivo

                    Case 10094
                        Label6_44.Text = WProgressivo

                    Case 10095
                        Label6_45.Text = WProgressivo

                    Case 10096
                        Label6_46.Text = WProgressivo

                    Case 10097
                        Label6_47.Text = WProgressivo

                    Case 10098
                        Label6_48.Text = WProgressivo

                    Case 10099
                        Label6_49.Text = WProgressivo

                    Case 10100
                        Label6_50.Text = WProgressivo

                    Case 10101
                        Label6_51.Text = WProgressivo

                    Case 10102
                        Label6_52.Text = WProgressivo

                    Case 10103
                        Label6_53.Text = WProgressivo

                    Case 10104
                        Label6_54.Text = WProgressivo

                    Case 10105
                        Label6_55.Text = WProgressivo

                    Case 10106
                        Label6_56.Text = WProgressivo

                    Case 10107
                        Label6_57.Text = WProgressivo

                    Case 10108
                        Label6_58.Text = WProgressivo

                    Case 10109
                        Label6_59.Text = WProgressivo

                    Case 10110
                        Label6_60.Text = WProgressivo

                    Case 10111
                        Label6_61.Text = WProgressivo

                    Case 10112
                        Label6_62.Text = WProgressivo

                    Case 10113
                        Label6_63.Text = WProgressivo

                    Case 10114
                        Label6_64.Text = WProgressivo

                    Case 10115
                        Label6_65.Text = WProgressivo

                    Case 10116
                        Label6_66.Text = WProgressivo

                    Case 10117
                        Label6_67.Text = WProgressivo

                    Case 10118
                        Label6_68.Text = WProgressivo

                    Case 10119
                        Label6_69.Text = WProgressivo

                    Case 10120
                        ' Last code handled. Anything above 10120 is ignored by the outer Select,
                        ' and the same rule for extending the range applies as in the first group.
                        Label6_70.Text = WProgressivo


                End Select

        End Select


    End Sub

End Class
