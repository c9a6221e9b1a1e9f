' Shows 70 sector values and a three-way mode as editable controls, and keeps them in step with
' device addresses 4045 to 4115. Incoming address and value pairs arrive as text in Slabel0 and
' Slabel1. LabelA_TextChanged routes them into the text boxes of listaText or into the radio
' buttons, and the Nowrite flag keeps those updates from being written back. Pressing Enter in a
' text box or changing the radio button sends values out through WriteControl, and the reset
' button writes a starting value to every sector address. makeList must run before any of these
' handlers, because they all index listaText, and Contatore counts incoming updates so that
' controls disabled during a reset come back on after 71 of them.
Partial Public Class FrmConfFreddo
    Inherits System.Windows.Forms.Form

    ' Variabile atta ad evitare loop indesiderati!
    Dim Nowrite As Boolean
    ''' <summary>
    ''' Holds the text boxes in rows of ten, the first row in ascending name order and the later
    ''' rows in descending order, so a box's position in the list, not its name, decides its
    ''' address.
    ''' </summary>
    Private listaText As ArrayList
    ''' <summary>
    ''' Counts values received since the last re-enable; reaching 71 (70 sectors plus the mode)
    ''' turns the controls back on.
    ''' </summary>
    Dim Contatore As Integer

    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Updates coming from a disabled label are ignored, and they are not counted.
        If sender.Enabled = False Then
            Exit Sub
        End If
        ' Stays set while values are applied, so that checking a radio button below does not make
        ' RadioButton_CheckedChanged write the same value back.
        Nowrite = True
        Dim addr As Long
        addr = Val(Slabel0.Text)
        Dim x
        ' For NUdat up to 3 the value is converted to a number; otherwise the raw label text is
        ' kept.
        If NUdat <= 3 Then
            x = Val(Slabel1.Text)
        Else
            x = Slabel1.Text
        End If

        Select Case addr
            Case 4045 To 4114
                Dim pos As Long
                pos = addr - 4045
                ' Address offset 9 of a row goes to the row's first box, and offsets 0 to 8 go to
                ' the next box up. For example, addr 4054 gives pos 9 and box 0, addr 4064 gives
                ' pos 19 and box 10, and addr 4045 gives box 1. Only the low seven bits of the
                ' value are shown.
                If pos Mod 10 = 9 Then
                    listaText(pos \ 10 * 10).text = x And &H7F
                    listaText(pos \ 10 * 10).backcolor = Color.White
                Else
                    listaText(pos + 1).text = x And &H7F
                    listaText(pos + 1).backcolor = Color.White
                End If
                Contatore += 1
            Case 4115
                ' A value other than 0, 1 or 2 leaves the buttons unchanged but is still counted.
                If x = 0 Then
                    RadioButton1.Checked = True
                ElseIf x = 1 Then
                    RadioButton2.Checked = True
                ElseIf x = 2 Then
                    RadioButton3.Checked = True
                End If
                Contatore += 1

        End Select

        Nowrite = False
        ' The counter is set back to zero after re-enabling, so the next reset counts from zero.
        If Contatore >= 71 Then
            EnableComponents(True)
            Contatore = 0
        End If

    End Sub
    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Dim pos As Integer
            pos = listaText.IndexOf(sender)
            ' Reverses the mapping in LabelA_TextChanged: box 0 of a row maps to offset 9, and box
            ' k maps to offset k-1. For example, box 10 gives 4045+10+9=4064, and box 3 gives
            ' 4047.
            If (pos Mod 10) = 0 Then
                NAdd = 4045 + (pos \ 10 * 10) + 9
                NAddR = 0
            Else
                NAdd = 4045 + pos - 1
                NAddR = 0
            End If

            If IsNumeric(sender.text) Then
                ' Accepts values from 0 up to anything that rounds below 71, and CLng rounds the
                ' number before it is written. A lime background marks a value that was sent.
                If Val(sender.text) >= 0 And Math.Round(Val(sender.text)) < 71 Then
                    sender.backcolor = Color.Lime
                    WriteControl(NAdd, NAddR, CLng(Val(sender.text)))
                    Exit Sub
                End If
            End If
            ' Rejected input turns red, and the address is passed to Seriale.Ondat.
            sender.backcolor = Color.Red
            Seriale.Ondat(NAdd)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Ignored while incoming values are being applied.
        If Nowrite = True Then Exit Sub
        If MessageBox.Show("Are you sure?", "Reset sectors", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        End If

        ' Controls stay disabled until LabelA_TextChanged has counted 71 updates.
        EnableComponents(False)
        Contatore = 0
        'resetto tutti i settori
        Dim l1 As Byte, l2 As Integer
        For l1 = 0 To 6
            For l2 = 0 To 8
                ' Offsets 0 to 8 get row*10+offset+2 and offset 9 gets row*10+1, which through the
                ' box mapping gives each box its index plus one. For example, row 0 offset 0 (box
                ' 1) gets 2 and offset 9 (box 0) gets 1, so the boxes end up reading 1 to 70.
                NAdd = 4045 + (l1 * 10 + l2)
                NAddR = 0
                WriteControl(NAdd, NAddR, (l1 * 10 + l2 + 2))
            Next l2
            NAdd = 4045 + (l1 * 10 + 9)
            NAddR = 0
            WriteControl(NAdd, NAddR, (l1 * 10 + 1))

        Next l1
    End Sub

    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton3.CheckedChanged, RadioButton2.CheckedChanged
        ' Nowrite blocks echoes of values set by LabelA_TextChanged; otherwise the checked button
        ' decides whether 0, 1 or 2 is written to 4115.
        If Nowrite = True Then Exit Sub
        If RadioButton1.Checked Then
            WriteControl(4115, 4116, 0)
        ElseIf RadioButton2.Checked Then
            WriteControl(4115, 4116, 1)
        Else
            WriteControl(4115, 4116, 2)
        End If
    End Sub

    Public Sub EnableComponents(ByVal flag As Boolean)
        ' Switches the groups and the reset button together, so no value can be edited while a
        ' reset is being confirmed back.
        Me.GroupBox1.Enabled = flag
        Me.GroupBox2.Enabled = flag
        Me.GroupBox3.Enabled = flag
        Me.Button1.Enabled = flag
    End Sub

    Private Sub makeList()
        ' The order of these calls sets each box's list index, which is what addressing uses;
        ' changing the order changes which box shows which address.
        listaText.Add(Me.TextBox1)
        listaText.Add(Me.TextBox2)
        listaText.Add(Me.TextBox3)
        listaText.Add(Me.TextBox4)
        listaText.Add(Me.TextBox5)
        listaText.Add(Me.TextBox6)
        listaText.Add(Me.TextBox7)
        listaText.Add(Me.TextBox8)
        listaText.Add(Me.TextBox9)
        listaText.Add(Me.TextBox10)

        listaText.Add(Me.TextBox20)
        listaText.Add(Me.TextBox19)
        listaText.Add(Me.TextBox18)
        listaText.Add(Me.TextBox17)
        listaText.Add(Me.TextBox16)
        listaText.Add(Me.TextBox15)
        listaText.Add(Me.TextBox14)
        listaText.Add(Me.TextBox13)
        listaText.Add(Me.TextBox12)
        listaText.Add(Me.TextBox11)

        listaText.Add(Me.TextBox30)
        listaText.Add(Me.TextBox29)
        listaText.Add(Me.TextBox28)
        listaText.Add(Me.TextBox27)
        listaText.Add(Me.TextBox26)
        listaText.Add(Me.TextBox25)
        listaText.Add(Me.TextBox24)
        listaText.Add(Me.TextBox23)
        listaText.Add(Me.TextBox22)
        listaText.Add(Me.TextBox21)

        listaText.Add(Me.TextBox40)
        listaText.Add(Me.TextBox39)
        listaText.Add(Me.TextBox38)
        listaText.Add(Me.TextBox37)
        listaText.Add(Me.TextBox36)
        listaText.Add(Me.TextBox35)
        listaText.Add(Me.TextBox34)
        listaText.Add(Me.TextBox33)
        listaText.Add(Me.TextBox32)
        listaText.Add(Me.TextBox31)

        listaText.Add(Me.TextBox50)
        listaText.Add(Me.TextBox49)
        listaText.Add(Me.TextBox48)
        listaText.Add(Me.TextBox47)
        listaText.Add(Me.TextBox46)
        listaText.Add(Me.TextBox45)
        listaText.Add(Me.TextBox44)
        listaText.Add(Me.TextBox43)
        listaText.Add(Me.TextBox42)
        listaText.Add(Me.TextBox41)

        listaText.Add(Me.TextBox60)
        listaText.Add(Me.TextBox59)
        listaText.Add(Me.TextBox58)
        listaText.Add(Me.TextBox57)
        listaText.Add(Me.TextBox56)
        listaText.Add(Me.TextBox55)
        listaText.Add(Me.TextBox54)
        listaText.Add(Me.TextBox53)
        listaText.Add(Me.TextBox52)
        listaText.Add(Me.TextBox51)


        listaText.Add(Me.TextBox70)
        listaText.Add(Me.TextBox69)
        listaText.Add(Me.TextBox68)
        listaText.Add(Me.TextBox67)
        listaText.Add(Me.TextBox66)
        listaText.Add(Me.TextBox65)
        listaText.Add(Me.TextBox64)
        listaText.Add(Me.TextBox63)
        listaText.Add(Me.TextBox62)
        listaText.Add(Me.TextBox61)

        ' Every box gets the same Enter handler, which finds the box by its position in listaText.
        For Each t As TextBox In listaText
            AddHandler t.KeyDown, AddressOf TextBox_KeyDown
        Next
    End Sub


End Class
