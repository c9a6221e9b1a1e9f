''' <summary>
''' Runs a timed loading screen. Timer1 calls Ondat for units 1 to 3 once. Timer2 then fills the
''' progress bar and, when it is full, enables or disables MDIForm menus from the Slave entries,
''' Connect and Livello. Timer3 calls Offdat for the same units and closes the form. Meanwhile
''' LabelA_TextChanged fills the Slave entries from the texts of Slabel0 and Slabel1.
''' </summary>
Public Class Reading
    Const MaxParConf = 4
    Private Sub Reading_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With this off, controls can be updated from threads other than the UI thread without
        ' raising an exception.
        Control.CheckForIllegalCrossThreadCalls = False
        ProgressBar1.Maximum = 20
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Ondat(1)
        Ondat(2)
        Ondat(3)
        ' Disabling Timer1 here makes the Ondat calls run on a single tick before Timer2 takes
        ' over.
        Timer1.Enabled = False
        Timer2.Enabled = True
    End Sub
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Static, so the count persists across ticks: 2, 4, ... 20. After ten ticks it equals
        ' Maximum (20), and the completion branch runs once because Timer2 is then disabled.
        Static num As Integer

        num = num + 2
        ' num / 100 * 100 gives num back as a Double (for example, 6 becomes 6.0), so the bar
        ' shows num directly.
        ProgressBar1.Value = num / 100 * 100
        If num = ProgressBar1.Maximum Then

            ' A Slave entry left at 0 disables that unit's menus. For units 2 and 3, the ET and
            ' sssmnu items are also re-enabled when the entry is nonzero.
            If Slave(1) = 0 Then
                MDIForm.ssmnuSlave1.Enabled = False
                MDIForm.smnuItemNumberSlave1.Enabled = False
            End If
            If Slave(2) = 0 Then
                MDIForm.ssmnuSlave2.Enabled = False
                MDIForm.smnuItemNumberSlave2.Enabled = False
            End If
            If Slave(3) = 0 Then
                MDIForm.ssmnuSlave3.Enabled = False
                MDIForm.smnuItemNumberSlave3.Enabled = False
            End If
            If Slave(2) = 0 Then
                MDIForm.ssmnuET2.Enabled = False
                MDIForm.sssmnuSlave2.Enabled = False
            Else
                MDIForm.ssmnuET2.Enabled = True
                MDIForm.sssmnuSlave2.Enabled = True
            End If
            If Slave(3) = 0 Then
                MDIForm.ssmnuET3.Enabled = False
                MDIForm.sssmnuSlave3.Enabled = False
            Else
                MDIForm.ssmnuET3.Enabled = True
                MDIForm.sssmnuSlave3.Enabled = True
            End If
            If Slave(1) = 0 Then
                MDIForm.ssmnuGratisS1.Enabled = False
                MDIForm.ssmnuBattuteS1.Enabled = False
                MDIForm.ssmnuProvaS1.Enabled = False
            End If
            If Slave(2) = 0 Then
                MDIForm.ssmnuGratisS2.Enabled = False
                MDIForm.ssmnuBattuteS2.Enabled = False
                MDIForm.ssmnuProvaS2.Enabled = False
            End If
            If Slave(3) = 0 Then
                MDIForm.ssmnuGratisS3.Enabled = False
                MDIForm.ssmnuBattuteS3.Enabled = False
                MDIForm.ssmnuProvaS3.Enabled = False
            End If
            MDIForm.smnuSave.Enabled = True
            MDIForm.smnuConnect.Enabled = True
            MDIForm.mnuDosi.Enabled = True
            MDIForm.mnuTempi.Enabled = True
            MDIForm.mnuConfigurazione.Enabled = True
            MDIForm.mnuTemperatura.Enabled = True
            MDIForm.mnuVending.Enabled = True
            MDIForm.mnuPagamento.Enabled = True
            MDIForm.mnuOpzioni.Enabled = True
            MDIForm.mnuItemNumber.Enabled = True
            MDIForm.mnuOrologio.Enabled = True
            MDIForm.mnuTest.Enabled = True
            If Connect = True Then
                MDIForm.smnuGrafico.Enabled = True
                MDIForm.smnuDecontatori.Enabled = True
                MDIForm.smnuDatiVendita.Enabled = True
            Else
                MDIForm.smnuGrafico.Enabled = False
                MDIForm.smnuDecontatori.Enabled = False
                MDIForm.smnuDatiVendita.Enabled = False
            End If
            Label1.Text = "...DONE..."
            Timer2.Enabled = False
            Timer3.Enabled = True
            Led(1)

            Led(2)
        End If
        ' Checked on every tick outside the completion branch, so with Livello 0 these items end
        ' up disabled even after the branch has enabled them.
        If Livello = 0 Then
            MDIForm.smnuConnect.Enabled = False
            MDIForm.smnuWriteBoard.Enabled = False
            MDIForm.smnuConnect.Enabled = False
            MDIForm.smnuSave.Enabled = False


        End If
    End Sub
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Offdat(1)
        Offdat(2)
        Offdat(3)
        Me.Close()
    End Sub
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        Dim j As Long
        Static i As Integer

        If sender.Enabled = False Then Exit Sub
        j = Val(Slabel0.Text)
        Dim v As Long = Val(Slabel1.Text)
        ' Slabel0 selects the unit (1 to 3), and bit 0 of Slabel1, together with Connect, marks
        ' that unit.
        Select Case j
            Case 1 To 3
                Select Case j
                    Case 1
                        ' Bitwise And: with Connect True (-1) and v = 5, 5 And 1 gives 1, which is
                        ' nonzero, so the entry is set. With v = 4 the result is 0 and the entry
                        ' stays as it was.
                        If Connect And v And 1 Then
                            Slave(1) = 1
                        End If
                        i = i + 1
                    Case 2
                        If Connect And v And 1 Then
                            Slave(2) = 2
                        End If
                        i = i + 1
                    Case 3
                        If Connect And v And 1 Then
                            Slave(3) = 2
                        End If
                        i = i + 1


                End Select

        End Select
        ' The static count i goes 1, 2, 3 over three handled changes and then resets to 0.
        If i = 3 Then i = 0
    End Sub

End Class
