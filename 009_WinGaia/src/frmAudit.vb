''' <summary>
''' Shows two banks of sixteen values read through Seriale: addresses 3904–3919 go into the Label4
''' series and 3920–3935 into the Label2 series, plus a decimal-point setting at address 3152.
''' Loading hides the control box and starts Timer1, whose tick calls Seriale.Ondat for all 33
''' addresses, and closing calls Seriale.Offdat for the same set. Each incoming address/value pair
''' arrives as text in Slabel0 and Slabel1, and their change handler routes the value to its label,
''' dividing most values by 10 to the power RPUNTO. The control box comes back only once address
''' 3935 has filled Label2_16.
''' </summary>
Public Class frmAudit

    Dim ctrl As Control
    Private Sub frmAudit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = MDIForm
        ControlBox = False
        ' Timer1 defers the Ondat calls until after Load has finished.
        Timer1.Enabled = True
        InitMessaggi()
    End Sub
    Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim k As Integer
        ' The timer is disabled first, so the tick runs only once.
        Timer1.Enabled = False
        Seriale.Ondat(3152)
        For k = 0 To 15
            Seriale.Ondat(3904 + k)
        Next
        For k = 0 To 15
            Seriale.Ondat(3920 + k)
        Next
    End Sub

    Private Sub frmItemNumber1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim k As Byte
        ' This mirrors the tick's address list exactly: 3152 plus both 16-address banks.
        Seriale.Offdat(3152)
        For k = 0 To 15
            Seriale.Offdat(3904 + k)
        Next
        For k = 0 To 15
            Seriale.Offdat(3920 + k)
        Next
    End Sub

    ''' <summary>
    ''' Slabel0 carries the address and Slabel1 its value, and a change to either label runs this
    ''' handler unless the sender is disabled.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim iu64 As Long
        Dim iu64b As Long
        Dim iu64c As Long
        ' Static keeps the previous point setting between calls, starting at 0.
        Static last_punto As Byte
        Dim r As Byte
        Dim u As Byte
        If sender.Enabled = False Then
            Exit Sub
        End If
        iu64 = Val(Slabel0.Text)
        iu64b = Val(Slabel1.Text)
        iu64c = iu64
        Select Case iu64c
            Case 3152
                ' Point counts above 3 fall back to 0, so RPUNTO stays within 0 to 3.
                If iu64b > 3 Then iu64b = 0
                RPUNTO = iu64b
                ' While Label2_16 still holds a single space, the last bank value has not arrived,
                ' so only the setting is recorded and nothing is rescaled.
                If Label2_16.Text = " " Then
                    last_punto = RPUNTO    'per non convertire assieme ai contatori quando cambio punti e non è ancora connesso
                    Exit Sub
                End If
                If RPUNTO <> last_punto Then
                    ' This rescales values already shown by the change in point count. Going from
                    ' 1 to 2 divides by 10, so 12.3 becomes 1.23, and going from 2 to 0 multiplies
                    ' by 100. Labels that show raw values (8, 10, 14, 15 and 16 in each bank) are
                    ' left unchanged.
                    Label4_1.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_2.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_3.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_4.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_5.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_6.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_7.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_9.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_11.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_12.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label4_13.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_1.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_2.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_3.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_4.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_5.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_6.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_7.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_9.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_11.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_12.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    Label2_13.Text /= (10 ^ (CSng(RPUNTO) - CSng(last_punto)))
                    last_punto = RPUNTO
                End If
            Case 3904 To 3919
                ' The offset 0 to 15 picks the label. Offsets 7, 9, 13, 14 and 15 are shown raw,
                ' and the rest go through EditPunto.
                r = iu64 - 3904
                Select Case r
                    Case 0 : Label4_1.Text = EditPunto(iu64b)
                    Case 1 : Label4_2.Text = EditPunto(iu64b)
                    Case 2 : Label4_3.Text = EditPunto(iu64b)
                    Case 3 : Label4_4.Text = EditPunto(iu64b)
                    Case 4 : Label4_5.Text = EditPunto(iu64b)
                    Case 5 : Label4_6.Text = EditPunto(iu64b)
                    Case 6 : Label4_7.Text = EditPunto(iu64b)
                    Case 7 : Label4_8.Text = iu64b
                    Case 8 : Label4_9.Text = EditPunto(iu64b)
                    Case 9 : Label4_10.Text = iu64b
                    Case 10 : Label4_11.Text = EditPunto(iu64b)
                    Case 11 : Label4_12.Text = EditPunto(iu64b)
                    Case 12 : Label4_13.Text = EditPunto(iu64b)
                    Case 13 : Label4_14.Text = iu64b
                    Case 14 : Label4_15.Text = iu64b
                    Case 15 : Label4_16.Text = iu64b
                End Select
            Case 3920 To 3935
                u = iu64 - 3920
                Select Case u
                    Case 0 : Label2_1.Text = EditPunto(iu64b)
                    Case 1 : Label2_2.Text = EditPunto(iu64b)
                    Case 2 : Label2_3.Text = EditPunto(iu64b)
                    Case 3 : Label2_4.Text = EditPunto(iu64b)
                    Case 4 : Label2_5.Text = EditPunto(iu64b)
                    Case 5 : Label2_6.Text = EditPunto(iu64b)
                    Case 6 : Label2_7.Text = EditPunto(iu64b)
                    Case 7 : Label2_8.Text = iu64b
                    Case 8 : Label2_9.Text = EditPunto(iu64b)
                    Case 9 : Label2_10.Text = iu64b
                    Case 10 : Label2_11.Text = EditPunto(iu64b)
                    Case 11 : Label2_12.Text = EditPunto(iu64b)
                    Case 12 : Label2_13.Text = EditPunto(iu64b)
                    Case 13 : Label2_14.Text = iu64b
                    Case 14 : Label2_15.Text = iu64b
                    ' The last address of the second bank brings back the close button, and its
                    ' text also ends the wait checked under 3152.
                    Case 15 : Label2_16.Text = iu64b : ControlBox = True
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' EditPunto divides the raw value by 10 to the power RPUNTO, so 1234 with RPUNTO 2 gives
    ''' 12.34, while with RPUNTO 0 it stays 1234.
    ''' </summary>
    Function EditPunto(ByVal CGdat) As Double
        EditPunto = CGdat / (10 ^ RPUNTO)
    End Function
End Class
