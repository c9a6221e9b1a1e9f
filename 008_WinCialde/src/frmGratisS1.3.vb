' Turns each change of the Slabel0/Slabel1 text pair, read as a parameter number and a value, into
' an update of the matching display label. Numbers 8988 to 9047 fill the sixty Label2_n labels and
' 9189 to 9248 fill the sixty Label6_n labels through EditPunto, which divides the value by ten to
' the power RPUNTO. Number 50 sets RPUNTO itself. RPUNTO is shared between the handler and
' EditPunto, and a static Old remembers the scaling already applied to the labels on screen, so a
' later change of RPUNTO can rescale them in place. Label6_60 is written last: its text marks the
' counters as present, and writing it records the scaling they were shown with.
Partial Public Class frmGratisS1
    Inherits System.Windows.Forms.Form

#Region "Labels video"

    '--->
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        'aggiorna le etichette
        Dim SCP As Long
        Dim SCO As Long
        ' Keeps its value between calls and starts at 0. It holds the RPUNTO value that the labels
        ' now on screen were scaled with, so the rescale below knows how far to move the decimal
        ' point.
        Static Old As Byte
        ' The handler is late-bound on sender, and a change raised by a disabled label is ignored,
        ' so the pair can be rewritten while disabled without touching the display.
        If sender.Enabled = False Then Exit Sub
        ' Slabel0 carries the parameter number and Slabel1 its value. Both are read whenever
        ' either one changes, so the handler acts on whatever pair is present at that moment. Text
        ' that Val cannot parse gives 0, which matches no case below.
        SCP = Val(Slabel0.Text)
        SCO = Val(Slabel1.Text)

        ' Parameter numbers outside the listed cases are ignored.
        Select Case SCP
            Case 50
                ' Values above 3 fall back to 0 decimal places.
                If SCO > 3 Then SCO = 0
                ' RPUNTO is set before the early exits, so values written later through EditPunto
                ' use the new scaling even when no rescale happens here.
                RPUNTO = SCO
                ' While Label6_60 is still empty the counters have not been filled, so there is
                ' nothing on screen to rescale. Old is left as it is and is brought up to date
                ' when Label6_60 is written.
                If Label6_60.Text = "" Then Exit Sub 'contatori sonoNON presenti non occorre

                ' The labels already carry this scaling, so there is no decimal point to move.
                If RPUNTO = Old Then Exit Sub
                '.................dividi per 10
                For Each ctrl In GroupBox2.Controls
                    ' Character index 5 is the group digit in names such as Label2_7, so only the
                    ' Label2_n values are changed. Each control in the box needs a name at least
                    ' six characters long for this character to be read.
                    If ctrl.Name.Chars(5) = "2" Then
                        ' Moves the decimal point by the difference between the new and old
                        ' scaling. With Old 0 and RPUNTO 2, 1234 becomes 12.34. Going back from 2
                        ' to 1 gives an exponent of -1, so 12.34 becomes 123.4. The text is
                        ' converted to a number and back implicitly.
                        ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - Old)
                    End If
                Next

                For Each ctrl In GroupBox3.Controls
                    ' Same rescale for the Label6_n values in the other group box.
                    If ctrl.Name.Chars(5) = "6" Then
                        ctrl.Text = ctrl.Text / 10 ^ (CSng(RPUNTO) - Old)
                    End If
                Next
                ' Records the scaling now shown, so a further change of RPUNTO rescales from the
                ' right base.
                Old = RPUNTO
            ' These two parameters are shown as raw values, without EditPunto scaling.
            Case 8987
                Label3.Text = SCO
            Case 9188
                Label4.Text = SCO


            ' Parameter 8987 + n fills Label2_n for n from 1 to 60; for example, 9000 goes to
            ' Label2_13.
            Case 8988 To 9047

                Select Case SCP
                    Case 8988
                        Label2_1.Text = EditPunto(SCO)
                    Case 8989
                        Label2_2.Text = EditPunto(SCO)
                    Case 8990
                        Label2_3.Text = EditPunto(SCO)
                    Case 8991
                        Label2_4.Text = EditPunto(SCO)
                    Case 8992
                        Label2_5.Text = EditPunto(SCO)
                    Case 8993
                        Label2_6.Text = EditPunto(SCO)
                    Case 8994
                        Label2_7.Text = EditPunto(SCO)
                    Case 8995
                        Label2_8.Text = EditPunto(SCO)
                    Case 8996
                        Label2_9.Text = EditPunto(SCO)
                    Case 8997
                        Label2_10.Text = EditPunto(SCO)
                    Case 8998
                        Label2_11.Text = EditPunto(SCO)
                    Case 8999
                        Label2_12.Text = EditPunto(SCO)
                    Case 9000
                        Label2_13.Text = EditPunto(SCO)
                    Case 9001
                        Label2_14.Text = EditPunto(SCO)
                    Case 9002
                        Label2_15.Text = EditPunto(SCO)
                    Case 9003
                        Label2_16.Text = EditPunto(SCO)
                    Case 9004
                        Label2_17.Text = EditPunto(SCO)
                    Case 9005
                        Label2_18.Text = EditPunto(SCO)
                    Case 9006
                        Label2_19.Text = EditPunto(SCO)
                    Case 9007
                        Label2_20.Text = EditPunto(SCO)
                    Case 9008
                        Label2_21.Text = EditPunto(SCO)
                    Case 9009
                        Label2_22.Text = EditPunto(SCO)
                    Case 9010
                        Label2_23.Text = EditPunto(SCO)
                    Case 9011
                        Label2_24.Text = EditPunto(SCO)
                    Case 9012
                        Label2_25.Text = EditPunto(SCO)
                    Case 9013
                        Label2_26.Text = EditPunto(SCO)
                    Case 9014
                        Label2_27.Text = EditPunto(SCO)
                    Case 9015
                        Label2_28.Text = EditPunto(SCO)
                    Case 9016
                        Label2_29.Text = EditPunto(SCO)
                    Case 9017
                        Label2_30.Text = EditPunto(SCO)
                    Case 9018
                        Label2_31.Text = EditPunto(SCO)
                    Case 9019
                        Label2_32.Text = EditPunto(SCO)
                    Case 9020
                        Label2_33.Text = EditPunto(SCO)
                    Case 9021
                        Label2_34.Text = EditPunto(SCO)
                    Case 9022
                        Label2_35.Text = EditPunto(SCO)
                    Case 9023
                        Label2_36.Text = EditPunto(SCO)
                    Case 9024
                        Label2_37.Text = EditPunto(SCO)
                    Case 9025
                        Label2_38.Text = EditPunto(SCO)
                    Case 9026
                        Label2_39.Text = EditPunto(SCO)
                    Case 9027
                        Label2_40.Text = EditPunto(SCO)
                    Case 9028
                        Label2_41.Text = EditPunto(SCO)
                    Case 9029
                        Label2_42.Text = EditPunto(SCO)
                    Case 9030
                        Label2_43.Text = EditPunto(SCO)
                    Case 9031
                        Label2_44.Text = EditPunto(SCO)
                    Case 9032
                        Label2_45.Text = EditPunto(SCO)
                    Case 9033
                        Label2_46.Text = EditPunto(SCO)
                    Case 9034
                        Label2_47.Text = EditPunto(SCO)
                    Case 9035
                        Label2_48.Text = EditPunto(SCO)
                    Case 9036
                        Label2_49.Text = EditPunto(SCO)
                    Case 9037
                        Label2_50.Text = EditPunto(SCO)
                    Case 9038
                        Label2_51.Text = EditPunto(SCO)
                    Case 9039
                        Label2_52.Text = EditPunto(SCO)
                    Case 9040
                        Label2_53.Text = EditPunto(SCO)
                    Case 9041
                        Label2_54.Text = EditPunto(SCO)
                    Case 9042
                        Label2_55.Text = EditPunto(SCO)
                    Case 9043
                        Label2_56.Text = EditPunto(SCO)
                    Case 9044
                        Label2_57.Text = EditPunto(SCO)
                    Case 9045
                        Label2_58.Text = EditPunto(SCO)
                    Case 9046
                        Label2_59.Text = EditPunto(SCO)
                    Case 9047
                        Label2_60.Text = EditPunto(SCO)
                End Select

            ' Parameter 9188 + n fills Label6_n for n from 1 to 60; for example, 9200 goes to
            ' Label6_12.
            Case 9189 To 9248

                Select Case SCP
                    Case 9189
                        Label6_1.Text = EditPunto(SCO)
                    Case 9190
                        Label6_2.Text = EditPunto(SCO)
                    Case 9191
                        Label6_3.Text = EditPunto(SCO)
                    Case 9192
                        Label6_4.Text = EditPunto(SCO)
                    Case 9193
                        Label6_5.Text = EditPunto(SCO)
                    Case 9194
                        Label6_6.Text = EditPunto(SCO)
                    Case 9195
                        Label6_7.Text = EditPunto(SCO)
                    Case 9196
                        Label6_8.Text = EditPunto(SCO)
                    Case 9197
                        Label6_9.Text = EditPunto(SCO)
                    Case 9198
                        Label6_10.Text = EditPunto(SCO)
                    Case 9199
                        Label6_11.Text = EditPunto(SCO)
                    Case 9200
                        Label6_12.Text = EditPunto(SCO)
                    Case 9201
                        Label6_13.Text = EditPunto(SCO)
                    Case 9202
                        Label6_14.Text = EditPunto(SCO)
                    Case 9203
                        Label6_15.Text = EditPunto(SCO)
                    Case 9204
                        Label6_16.Text = EditPunto(SCO)
                    Case 9205
                        Label6_17.Text = EditPunto(SCO)
                    Case 9206
                        Label6_18.Text = EditPunto(SCO)
                    Case 9207
                        Label6_19.Text = EditPunto(SCO)
                    Case 9208
                        Label6_20.Text = EditPunto(SCO)
                    Case 9209
                        Label6_21.Text = EditPunto(SCO)
                    Case 9210
                        Label6_22.Text = EditPunto(SCO)
                    Case 9211
                        Label6_23.Text = EditPunto(SCO)
                    Case 9212
                        Label6_24.Text = EditPunto(SCO)
                    Case 9213
                        Label6_25.Text = EditPunto(SCO)
                    Case 9214
                        Label6_26.Text = EditPunto(SCO)
                    Case 9215
                        Label6_27.Text = EditPunto(SCO)
                    Case 9216
                        Label6_28.Text = EditPunto(SCO)
                    Case 9217
                        Label6_29.Text = EditPunto(SCO)
                    Case 9218
                        Label6_30.Text = EditPunto(SCO)
                    Case 9219
                        Label6_31.Text = EditPunto(SCO)
                    Case 9220
                        Label6_32.Text = EditPunto(SCO)
                    Case 9221
                        Label6_33.Text = EditPunto(SCO)
                    Case 9222
                        Label6_34.Text = EditPunto(SCO)
                    Case 9223
                        Label6_35.Text = EditPunto(SCO)
                    Case 9224
                        Label6_36.Text = EditPunto(SCO)
                    Case 9225
                        Label6_37.Text = EditPunto(SCO)
                    Case 9226
                        Label6_38.Text = EditPunto(SCO)
                    Case 9227
                        Label6_39.Text = EditPunto(SCO)
                    Case 9228
                        Label6_40.Text = EditPunto(SCO)
                    Case 9229
                        Label6_41.Text = EditPunto(SCO)
                    Case 9230
                        Label6_42.Text = EditPunto(SCO)
                    Case 9231
                        Label6_43.Text = EditPunto(SCO)
                    Case 9232
                        Label6_44.Text = EditPunto(SCO)
                    Case 9233
                        Label6_45.Text = EditPunto(SCO)
                    Case 9234
                        Label6_46.Text = EditPunto(SCO)
                    Case 9235
                        Label6_47.Text = EditPunto(SCO)
                    Case 9236
                        Label6_48.Text = EditPunto(SCO)
                    Case 9237
                        Label6_49.Text = EditPunto(SCO)
                    Case 9238
                        Label6_50.Text = EditPunto(SCO)
                    Case 9239
                        Label6_51.Text = EditPunto(SCO)
                    Case 9240
                        Label6_52.Text = EditPunto(SCO)
                    Case 9241
                        Label6_53.Text = EditPunto(SCO)
                    Case 9242
                        Label6_54.Text = EditPunto(SCO)
                    Case 9243
                        Label6_55.Text = EditPunto(SCO)
                    Case 9244
                        Label6_56.Text = EditPunto(SCO)
                    Case 9245
                        Label6_57.Text = EditPunto(SCO)
                    Case 9246
                        Label6_58.Text = EditPunto(SCO)
                    Case 9247
                        Label6_59.Text = EditPunto(SCO)
                    Case 9248
                        Label6_60.Text = EditPunto(SCO)
                        ' Label6_60 is the last counter. Once it is written, every counter carries
                        ' the current RPUNTO scaling, so Old is brought level with it. Without
                        ' this step, a later change of RPUNTO would rescale from a stale base.
                        Old = RPUNTO
                End Select

        End Select

    End Sub

#End Region
    ''' <summary>
    ''' Scales a raw integer by RPUNTO decimal places. With RPUNTO 2, 1234 gives 12.34, and with
    ''' RPUNTO 0 the value comes back unchanged. The parameter is untyped, so the division goes
    ''' through implicit conversion of whatever is passed; the handler passes a Long.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        'con criterio
        Return CGdat / 10 ^ RPUNTO

    End Function
End Class
