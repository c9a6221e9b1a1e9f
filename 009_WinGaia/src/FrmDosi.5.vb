' Turns a preselection event into enabled or disabled buttons on FlowLayoutPanel1 and sends the
' three command buttons' codes through WriteControl. ControlloPre converts a raw index into a slot
' number. It then toggles that slot's controls in a layout chosen by machine type. When CNT is 12
' it clicks the first enabled control and can re-enable the command buttons. ButtonCommand_Click
' disables those buttons and sets 4041 through Ondat, and EnableComand(True) is the step that
' clears 4041 and enables them again.
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    Public Structure Preselezioni
        Dim PreselSINO As Boolean
        Dim PreselTipo As String
    End Structure

#Region "Var"
#End Region

#Region "Routine Tastiera"

    Private Sub ControlloPre(ByVal dato As Object, ByVal ind As Integer)

        Dim i, ind1 As Int32
        ' Slots are counted in steps of 7 from 2964, and / divides as Double so CInt rounds to
        ' nearest, e.g. ind 2978 gives 2 and ind 2981 gives 17/7 = 2.43, which rounds to 2.
        ind1 = CInt((ind - 2964) / 7)

        'GESTIONE DEL CONTROL ASSOCIATO AI BOTTONI CHE MOSTRANO IL FUNZIONAMENTO DELLE PRESELEZIONI
        'PER OGNI GRUPPO
        '303
        If (Funzioni.Is303(Costanti.TipoMacchina) And Not Funzioni.Is303o(Costanti.TipoMacchina)) Then
            ' Only slots 0 to 7 are handled here, each toggling three controls 8 apart, so slot 3
            ' affects controls 3, 11 and 19.
            If ind1 < 8 Then
                ' dato is an Object compared late-bound with 0: zero enables the slot's controls,
                ' any other value disables them.
                If dato = 0 Then
                    FlowLayoutPanel1.Controls(0 + ind1).Enabled = True
                    FlowLayoutPanel1.Controls(8 + ind1).Enabled = True
                    FlowLayoutPanel1.Controls(16 + ind1).Enabled = True

                Else
                    FlowLayoutPanel1.Controls(0 + ind1).Enabled = False
                    FlowLayoutPanel1.Controls(8 + ind1).Enabled = False
                    FlowLayoutPanel1.Controls(16 + ind1).Enabled = False

                End If
            Else

            End If
        End If
        '901
        If Funzioni.Is901(Costanti.TipoMacchina) Then


            If dato = 0 Then


                ' Slots below 2 or above 7 own one control, while slots 2 to 7 also toggle the
                ' controls at +10 and +16, e.g. slot 4 affects 4, 14 and 20.
                If ind1 < 2 Or ind1 > 7 Then
                    FlowLayoutPanel1.Controls(ind1).Enabled = True
                Else


                    FlowLayoutPanel1.Controls(ind1).Enabled = True
                    FlowLayoutPanel1.Controls(10 + ind1).Enabled = True
                    FlowLayoutPanel1.Controls(16 + ind1).Enabled = True

                End If
            Else


                If ind1 < 2 Or ind1 > 7 Then
                    FlowLayoutPanel1.Controls(ind1).Enabled = False
                Else
                    FlowLayoutPanel1.Controls(ind1).Enabled = False
                    FlowLayoutPanel1.Controls(10 + ind1).Enabled = False
                    FlowLayoutPanel1.Controls(16 + ind1).Enabled = False

                End If
            End If
        End If
        '911
        If Funzioni.Is911(Costanti.TipoMacchina) Then


            If dato = 0 Then

                ' Here the three-control slots are 4 to 9, with partners at +8 and +12, e.g. slot
                ' 5 affects 5, 13 and 17.
                If ind1 < 4 Or ind1 > 9 Then
                    FlowLayoutPanel1.Controls(ind1).Enabled = True

                Else

                    FlowLayoutPanel1.Controls(ind1).Enabled = True
                    FlowLayoutPanel1.Controls(8 + ind1).Enabled = True
                    FlowLayoutPanel1.Controls(12 + ind1).Enabled = True
                End If
            Else


                If ind1 < 4 Or ind1 > 9 Then
                    FlowLayoutPanel1.Controls(ind1).Enabled = False
                Else

                    FlowLayoutPanel1.Controls(ind1).Enabled = False
                    FlowLayoutPanel1.Controls(8 + ind1).Enabled = False
                    FlowLayoutPanel1.Controls(12 + ind1).Enabled = False
                End If
            End If
        End If
        '303o

        If Funzioni.Is303o(Costanti.TipoMacchina) Then
            ' Slots 0 to 9 each pair with the control 10 positions later, e.g. slot 2 with control
            ' 12.
            If ind1 < 10 Then
                If dato = 0 Then
                    FlowLayoutPanel1.Controls(0 + ind1).Enabled = True
                    FlowLayoutPanel1.Controls(10 + ind1).Enabled = True
                Else
                    FlowLayoutPanel1.Controls(0 + ind1).Enabled = False
                    FlowLayoutPanel1.Controls(10 + ind1).Enabled = False
                End If

            Else

            End If
        End If


        ' The first enabled control in panel order is clicked in code and the method returns, and
        ' with cRev 4 or more the command buttons come back too; if no control is enabled nothing
        ' further happens.
        If CNT = 12 Then

            For i = 0 To FlowLayoutPanel1.Controls.Count - 1
                If FlowLayoutPanel1.Controls(i).Enabled Then
                    Button_Click(FlowLayoutPanel1.Controls(i), Nothing)
                    If Costanti.cRev >= 4 Then Call EnableComand(True)
                    Return
                End If
            Next
        End If
    End Sub

#End Region


#Region "Command"
    Private Sub ButtonCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click, Button26.Click, Button27.Click
        Dim cmd As Byte
        ' NoWrite stops the whole command, so neither value is written.
        If NoWrite Then Exit Sub

        ' IndexBevanda goes out one-based at 4034 before the command code is written to 4035.
        Call WriteControl(0, 4034, IndexBevanda + 1)


        ' sender.name is read late-bound, and cmd stays 0 if the sender matches none of the three
        ' names.
        Select Case sender.name
            Case Button25.Name
                cmd = 4
            Case Button26.Name
                cmd = 2
            Case Button27.Name
                cmd = 3
        End Select
        Call WriteControl(0, 4035, cmd)
        ' The buttons stay off and 4041 stays set until EnableComand(True) runs.
        Call EnableComand(False)
        Call Ondat(4041)


    End Sub
    Private Sub EnableComand(ByVal flag As Boolean)

        ' Only re-enabling clears 4041, which ButtonCommand_Click sets right after disabling.
        If flag Then Call Offdat(4041)
        Button25.Enabled = flag
        Button26.Enabled = flag
        Button27.Enabled = flag

    End Sub

#End Region

End Class
