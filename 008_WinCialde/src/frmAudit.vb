''' <summary>
''' Shows two groups of counters: a decimal-point setting (register 50) and two blocks of 16
''' registers (8833–8848 and 8849–8864). On load, the group texts are filled from MessaggiLingue. A
''' one-shot timer passes every register number to Ondat, and closing the form passes the same
''' numbers to Offdat. Incoming values arrive as a register number in Slabel0 and a value in
''' Slabel1. Their TextChanged handler writes each value to its label, scaled by EditPunto, and the
''' shared RPUNTO and OldDigit rescale the labels already shown when the decimal setting changes.
''' </summary>
Public Class frmAudit
    Dim ctrl As Control

    Private Sub frmAudit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub


    Public Sub InitMessaggi()
        Dim ctl As Control
        Dim Matrice As New Collection

        ' Generazione automatica dei messaggi nel form
        Matrice.Add(GroupBox1)
        Matrice.Add(GroupBox2)
        MessaggiLingue.VisualizzaMessaggi(Matrice, MessaggiLingue.Titolo(Me))

        Dim NumForm As Byte = MessaggiLingue.NumForm(Me)

        For Each ctl In GroupBox1.Controls
            ' Character 5 is the one right after "Label", and Substring(7) is the suffix after
            ' "Label3_". So Label3_4 takes message index 3 + 4 = 7.
            If ctl.Name.Chars(5) = "3" Then
                ctl.Text = MessaggiLingue.Matrice(NumForm, 3 + Val(ctl.Name.Substring(7)))
            End If
        Next
        For Each ctl In GroupBox2.Controls
            If ctl.Name.Chars(5) = "1" Then
                ctl.Text = MessaggiLingue.Matrice(NumForm, 3 + Val(ctl.Name.Substring(7)))
            End If
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim I As Integer

        ' The timer is disabled first so the registrations run only once, after the form has
        ' loaded.
        Timer1.Enabled = False
        ' The decimal-point register comes before the two blocks, so RPUNTO can be set before the
        ' block values are scaled.
        Ondat(50)
        For I = 0 To 15
            Ondat(8833 + I)
        Next
        For I = 0 To 15
            Ondat(8849 + I)
        Next
    End Sub


    Private Sub frmItemNumber1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Byte

        Offdat(50)
        For I = 0 To 15
            Offdat(8833 + I)
        Next
        For I = 0 To 15
            Offdat(8849 + I)
        Next

    End Sub

    Dim OldDigit As Byte

    ''' <summary>
    ''' Both labels raise this handler, so it may run after only one of them has changed. It always
    ''' reads the pair as it currently stands.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Rec As Long
        Dim Dato As Long
        Rec = Val(Slabel0.Text)
        Dato = Val(Slabel1.Text)
        Select Case Rec
            Case 50
                ' The decimal-point count is kept to 0–3, and any larger value is treated as 0.
                If Dato > 3 Then Dato = 0
                RPUNTO = Dato
                ' Label2_16 is filled by the last register of the second block. Until then there
                ' are no shown values to rescale, so only RPUNTO is updated and OldDigit stays
                ' unchanged.
                If Label2_16.Text = "" Then Exit Sub
                If RPUNTO <> OldDigit Then
                    ' Each shown value is divided by 10 raised to the change in digits. For
                    ' example, with OldDigit 1 and RPUNTO 2, "12.3" becomes 1.23. Labels 8, 10 and
                    ' 14–16 of each block are left alone because they show raw values.
                    Label4_1.Text = Label4_1.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_2.Text = Label4_2.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_3.Text = Label4_3.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_4.Text = Label4_4.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_5.Text = Label4_5.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_6.Text = Label4_6.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_7.Text = Label4_7.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_9.Text = Label4_9.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_11.Text = Label4_11.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_12.Text = Label4_12.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label4_13.Text = Label4_13.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))

                    Label2_1.Text = Label2_1.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_2.Text = Label2_2.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_3.Text = Label2_3.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_4.Text = Label2_4.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_5.Text = Label2_5.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_6.Text = Label2_6.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_7.Text = Label2_7.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_9.Text = Label2_9.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_11.Text = Label2_11.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_12.Text = Label2_12.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    Label2_13.Text = Label2_13.Text / (10 ^ (CSng(RPUNTO) - CSng(OldDigit)))
                    ' Recording the new count makes the next change rescale only by the
                    ' difference.
                    OldDigit = RPUNTO
                End If
            ' Rec minus the base gives a 0–15 offset that selects the label in the first block.
            Case 8833 To 8848
                Select Case Rec - 8833
                    Case 0
                        Label4_1.Text = EditPunto(Dato)
                    Case 1
                        Label4_2.Text = EditPunto(Dato)
                    Case 2
                        Label4_3.Text = EditPunto(Dato)
                    Case 3
                        Label4_4.Text = EditPunto(Dato)
                    Case 4
                        Label4_5.Text = EditPunto(Dato)
                    Case 5
                        Label4_6.Text = EditPunto(Dato)
                    Case 6
                        Label4_7.Text = EditPunto(Dato)
                    Case 7
                        ' Offsets 7, 9, 13, 14 and 15 are shown as raw integers without decimal
                        ' scaling, and so are skipped when rescaling.
                        Label4_8.Text = Dato
                    Case 8
                        Label4_9.Text = EditPunto(Dato)
                    Case 9
                        Label4_10.Text = Dato
                    Case 10
                        Label4_11.Text = EditPunto(Dato)
                    Case 11
                        Label4_12.Text = EditPunto(Dato)
                    Case 12
                        Label4_13.Text = EditPunto(Dato)
                    Case 13
                        Label4_14.Text = Dato
                    Case 14
                        Label4_15.Text = Dato
                    Case 15
                        Label4_16.Text = Dato
                End Select
            Case 8849 To 8864
                ' The second block uses the same offset layout as the first, with base 8849.
                Select Case Rec - 8849
                    Case 0
                        Label2_1.Text = EditPunto(Dato)
                    Case 1
                        Label2_2.Text = EditPunto(Dato)
                    Case 2
                        Label2_3.Text = EditPunto(Dato)
                    Case 3
                        Label2_4.Text = EditPunto(Dato)
                    Case 4
                        Label2_5.Text = EditPunto(Dato)
                    Case 5
                        Label2_6.Text = EditPunto(Dato)
                    Case 6
                        Label2_7.Text = EditPunto(Dato)
                    Case 7
                        Label2_8.Text = Dato
                    Case 8
                        Label2_9.Text = EditPunto(Dato)
                    Case 9
                        Label2_10.Text = Dato
                    Case 10
                        Label2_11.Text = EditPunto(Dato)
                    Case 11
                        Label2_12.Text = EditPunto(Dato)
                    Case 12
                        Label2_13.Text = EditPunto(Dato)
                    Case 13
                        Label2_14.Text = Dato
                    Case 14
                        Label2_15.Text = Dato
                    Case 15
                        Label2_16.Text = Dato
                        ' Once the last register has arrived, OldDigit is set to the count that
                        ' was used to format these values. A later change of register 50 then
                        ' rescales them by the right amount.
                        OldDigit = RPUNTO
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Divides the raw integer by 10 to the power RPUNTO to place the decimal point. For example,
    ''' 12345 with RPUNTO 2 gives 123.45, and with RPUNTO 0 the value is unchanged.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function
End Class
