''' <summary>
''' Form che visualizza i totali con vari valori
''' </summary>
Public Class frmTotali

    ''' <summary>
    ''' On load the form is attached to the MDI parent and the timer is started, so the request for
    ''' code 3152 is made on the first tick after the form has loaded.
    ''' </summary>
    Private Sub frmTotali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        Timer1.Enabled = True
        InitMessaggi()
    End Sub
    Public Sub InitMessaggi()
        'scorro tutte le label e setto il testo corretto solo per quelle che hanno il tag
        Call LingueAndCOM.AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off before the request, so code 3152 is requested only once per
        ' opening of the form.
        Timer1.Enabled = False
        Seriale.Ondat(3152)

    End Sub


    ''' <summary>
    ''' On close, Offdat is called for 3152 and for every code from 3684 to 3705, the same codes
    ''' this form passes to Ondat.
    ''' </summary>
    Private Sub frmTotali_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(3152)
        Dim j As Integer
        For j = 3684 To 3705
            Seriale.Offdat(j)
        Next
    End Sub

    ''' <summary>
    ''' Both labels share this handler, so a change to either one reparses the pair: Slabel0 holds
    ''' the code and Slabel1 holds its value.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If (sender.Enabled = False) Then
            Exit Sub
        Else
            Dim chs As Long
            Dim dato As Long

            chs = Val(Slabel0.Text)
            dato = Val(Slabel1.Text)

            Dim Codice As Long = chs
            Select Case Codice

                Case 3152 '3152	RPUNTO	0 3 
                    ' Values above 3 become 0, so RPUNTO is set to at most 3 and the divisor in
                    ' EditPunto is at most 1000.
                    If dato > 3 Then
                        dato = 0
                    End If
                    RPUNTO = dato

                    ' Ondat for the total codes is called only in this branch, after RPUNTO has
                    ' been set, so scaled values are formatted with the current decimal count.
                    For i = 3684 To 3705
                        Seriale.Ondat(i)
                    Next


                ' The offset from 3684 selects the label: offsets 0 to 6 are scaled by EditPunto
                ' and 7 to 10 are shown unchanged. For example, 3690 gives offset 6, so Label4_7
                ' is scaled.
                Case 3684 To 3694
                    Select Case Codice - 3684
                        Case 0
                            Label4_1.Text = EditPunto(dato)
                        Case 1
                            Label4_2.Text = EditPunto(dato)
                        Case 2
                            Label4_3.Text = EditPunto(dato)
                        Case 3
                            Label4_4.Text = EditPunto(dato)
                        Case 4
                            Label4_5.Text = EditPunto(dato)
                        Case 5
                            Label4_6.Text = EditPunto(dato)
                        Case 6
                            Label4_7.Text = EditPunto(dato)
                        Case 7
                            Label4_8.Text = dato
                        Case 8
                            Label4_9.Text = dato
                        Case 9
                            Label4_10.Text = dato
                        Case 10
                            Label4_11.Text = dato
                        Case Else
                    End Select

                ' Same layout for the second row: 3695 fills Label5_1, and 3705 gives offset 10,
                ' which fills Label5_11 with the raw value.
                Case 3695 To 3705
                    Select Case Codice - 3695
                        Case 0
                            Label5_1.Text = EditPunto(dato)
                        Case 1
                            Label5_2.Text = EditPunto(dato)
                        Case 2
                            Label5_3.Text = EditPunto(dato)
                        Case 3
                            Label5_4.Text = EditPunto(dato)
                        Case 4
                            Label5_5.Text = EditPunto(dato)
                        Case 5
                            Label5_6.Text = EditPunto(dato)
                        Case 6
                            Label5_7.Text = EditPunto(dato)
                        Case 7
                            Label5_8.Text = dato
                        Case 8
                            Label5_9.Text = dato
                        Case 9
                            Label5_10.Text = dato
                        Case 10
                            Label5_11.Text = dato
                        Case Else
                    End Select

                Case Else
            End Select

        End If
    End Sub


    ''' <summary>
    ''' Divides by ten to the power RPUNTO. For example, with RPUNTO = 2, a value of 12345 becomes
    ''' 123.45, and with RPUNTO = 0 it stays unchanged.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function

End Class
