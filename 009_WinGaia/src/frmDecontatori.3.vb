' Mirrors device register values onto this form and sends values the user edits back through
' WriteControl. Slabel0 carries an address and Slabel1 a value; each text change on either label
' decodes the pair into text boxes, switches and enabled states. Nowrite is raised while the form
' is being filled, so the ValueChanged and KeyPress handlers do not echo received values back. The
' enable bits are kept whole in tem, which address 222 fills and Abilitazioni_OnChange edits.
' Edited boxes are written to the same addresses they are read from.
Partial Public Class FrmDecontatori
	Inherits System.Windows.Forms.Form


	Private Sub LabelA_TextChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles Slabel0.TextChanged, Slabel1.TextChanged

		' Static, so the count persists across calls. It rises on every accepted change of either
		' label, and after 25 the tab pages are enabled and the count restarts.
		Static D As Integer
		Dim A As Long
		Dim V As Long
		Dim S As String
		Dim l As Byte
		Dim gr As Byte
		Dim rf As System.Collections.ArrayList
		Dim r As Long

		' A disabled label is ignored entirely, so it does not count toward D.
		If sender.Enabled = False Then Exit Sub
		Nowrite = True

		A = Val(Slabel0.Text)
		V = Val(Slabel1.Text)
		D += 1

		Select Case A
			' Addresses 223 to 228 map in order onto the six row 0 boxes, for example 225 gives l
			' = 2 and fills TextBox0_2.
			Case 223 To 228
				l = A - 223
				S = OneDec(V)
				Select Case l
					Case 0
						TextBox0_0.Text = S
					Case 1
						TextBox0_1.Text = S
					Case 2
						TextBox0_2.Text = S
					Case 3
						TextBox0_3.Text = S
					Case 4
						TextBox0_4.Text = S
					Case 5
						TextBox0_5.Text = S
				End Select
			Case 231 To 236
				l = A - 231
				S = OneDec(V)
				Select Case l
					Case 0
						TextBox1_0.Text = S
						' Tag keeps the last device value so the KeyPress handlers can restore it
						' after bad input; yellow marks a value that came from the device.
						TextBox1_0.Tag = TextBox1_0.Text
						TextBox1_0.BackColor = Color.Yellow
					Case 1
						TextBox1_1.Text = S
						TextBox1_1.Tag = TextBox1_1.Text
						TextBox1_1.BackColor = Color.Yellow
					Case 2
						TextBox1_2.Text = S
						TextBox1_2.Tag = TextBox1_2.Text
						TextBox1_2.BackColor = Color.Yellow
					Case 3
						TextBox1_3.Text = S
						TextBox1_3.Tag = TextBox1_3.Text
						TextBox1_3.BackColor = Color.Yellow
					Case 4
						TextBox1_4.Text = S
						TextBox1_4.Tag = TextBox1_4.Text
						TextBox1_4.BackColor = Color.Yellow
					Case 5
						TextBox1_5.Text = S
						TextBox1_5.Tag = TextBox1_5.Text
						TextBox1_5.BackColor = Color.Yellow
				End Select

			Case 239 To 244
				l = A - 239
				S = OneDec(V)
				Select Case l
					Case 0
						TextBox2_0.Text = S
						TextBox2_0.Tag = TextBox2_0.Text
						TextBox2_0.BackColor = Color.Yellow
					Case 1
						TextBox2_1.Text = S
						TextBox2_1.Tag = TextBox2_1.Text
						TextBox2_1.BackColor = Color.Yellow
					Case 2
						TextBox2_2.Text = S
						TextBox2_2.Tag = TextBox2_2.Text
						TextBox2_2.BackColor = Color.Yellow
					Case 3
						TextBox2_3.Text = S
						TextBox2_3.Tag = TextBox2_3.Text
						TextBox2_3.BackColor = Color.Yellow
					Case 4
						TextBox2_4.Text = S
						TextBox2_4.Tag = TextBox2_4.Text
						TextBox2_4.BackColor = Color.Yellow
					Case 5
						TextBox2_5.Text = S
						TextBox2_5.Tag = TextBox2_5.Text
						TextBox2_5.BackColor = Color.Yellow
				End Select
			' Addresses 229, 237 and 245 show V as it is, without OneDec.
			Case 229
				TextBox0_6.Text = V
			Case 237
				TextBox1_6.Text = V
				TextBox1_6.Tag = TextBox1_6.Text
				TextBox1_6.BackColor = Color.Yellow
			Case 245
				TextBox2_6.Text = V
				TextBox2_6.Tag = TextBox2_6.Text
				TextBox2_6.BackColor = Color.Yellow
			Case 230
				S = V
				TextBox0_7.Text = S
			Case 238
				S = V
				TextBox1_7.Text = S
				TextBox1_7.Tag = TextBox1_7.Text
				TextBox1_7.BackColor = Color.Yellow
			Case 246
				S = V
				TextBox2_7.Text = S
				TextBox2_7.Tag = TextBox2_7.Text
				TextBox2_7.BackColor = Color.Yellow
			Case 222
				' The whole register is kept so a later switch change can flip one bit and write
				' the other bits back unchanged.
				tem = V
				'----------------------------
				If V And &H1 Then
					ENAB_0.Value = 1
					ENABL_0.Text = "On"
					EnableAbi()
				Else
					ENAB_0.Value = 0
					ENABL_0.Text = "Off"
					DisableAbi()
				End If

				If V And &H8 Then
					ENAB_1.Value = 1
					ENABL_1.Text = "On"
				Else
					ENAB_1.Value = 0
					ENABL_1.Text = "Off"
				End If

				If V And &H2 Then
					RadioButton2.Checked = True
				Else
					RadioButton1.Checked = True
				End If

				' This test runs after the &H2 test, so bit &H4 decides which radio button ends up
				' checked.
				If V And &H4 Then
					RadioButton1.Checked = True
				Else
					RadioButton2.Checked = True
				End If

			Case 1
				Select Case V
					Case 7,8,9
						Group_Dec_7.Enabled = True
					Case Else
						Group_Dec_7.Enabled = False
				End Select
				Select Case V
					Case 3,6,11,9
						Group_Dec_8.Enabled = False
					Case Else
						Group_Dec_8.Enabled = True
				End Select

			Case 73
				' The first V groups are enabled and the rest disabled, for example V = 4 enables
				' Group_Dec_1 to 4 and disables 5 and 6. V = 0 disables all six, and V = 6 jumps
				' past the disabling loop.
				rf = gruppi()
				If V = 0 Then
				Else
					For gr = 0 To V - 1
						rf(gr).enabled = True
					Next
					If V = 6 Then GoTo fine
				End If
				For gr = V To 5
					rf(gr).enabled = False
				Next
fine:

		End Select


		Nowrite = False
		If D = 25 Then
			D = 0
			TabPage1.Enabled = True
			TabPage3.Enabled = True
			TabPage4.Enabled = True

		End If
	End Sub


	Sub EnableAbi()
		LabelAb_1.Enabled = True
		ENAB_1.Enabled = True
		ENABL_1.Enabled = True
		GroupBox3.Enabled = True
	End Sub
	Sub DisableAbi()
		LabelAb_1.Enabled = False
		ENAB_1.Enabled = False
		ENABL_1.Enabled = False
		GroupBox3.Enabled = False
	End Sub

	''' <summary>
	''' The list order matches the group numbers, so index gr addresses Group_Dec_(gr + 1).
	''' </summary>
	Function gruppi() As System.Collections.ArrayList
		Dim a As New System.Collections.ArrayList

		a.Add(Group_Dec_1)
		a.Add(Group_Dec_2)
		a.Add(Group_Dec_3)
		a.Add(Group_Dec_4)
		a.Add(Group_Dec_5)
		a.Add(Group_Dec_6)

		Return a

	End Function

	''' <summary>
	''' The switch index comes from the name after its fifth character, so ENAB_1 gives 1 and
	''' toggles bit &amp;H8. The full tem is then written to address 222.
	''' </summary>
	Private Sub Abilitazioni_OnChange( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles ENAB_0.ValueChanged, ENAB_1.ValueChanged
		Dim b As Byte
		Dim nd As Double

		If Nowrite Then Exit Sub
		b = sender.value
		nd = Val(sender.name.substring(5))

		If nd = 0 Then
			If b = 1 Then
				tem = tem Or &H1
			Else
				tem = tem And Not (&H1)
			End If
		ElseIf nd = 1 Then
			If b = 1 Then
				tem = tem Or &H8
			Else
				tem = tem And Not (&H8)
			End If
		End If

		Costanti.NAdd = 222
		Costanti.NAddR = 0
		WriteControl(Costanti.NAdd, Costanti.NAddR, tem)

	End Sub

	Private Sub Bicchieri_KeyPress( _
	ByVal sender As System.Object, _
	ByVal e As System.Windows.Forms.KeyPressEventArgs) _
	Handles TextBox1_6.KeyPress, _
	TextBox2_6.KeyPress

		Dim i As Integer
		Dim cn As Integer
		Dim numchar As String
		Dim dv As String

		If Nowrite Then Exit Sub
		cn = Asc(e.KeyChar)
		If cn = 13 Then

			' Every character must be a digit, which rejects signs and decimal points.
			For i = 1 To Len(sender.text)
				numchar = Mid(sender.text, i, 1)
				If IsNumeric(numchar) = False Then

					sender.backcolor = Color.Red
					sender.text = sender.tag
					MsgBox("Error Value out of Range", vbCritical)

					' MsgBox blocks, so the box stays red while the message is open.
					sender.backcolor = Color.White
					Exit Sub
				End If
			Next

			If Len(sender.text) = 0 OrElse Val(sender.text) > 1000 Then

				sender.backcolor = Color.Red
				sender.text = sender.tag
				MsgBox("Error Value out of Range", vbCritical)
				sender.backcolor = Color.White
				Exit Sub
			End If

			Nome = sender.Name
			Valore = sender.text
			' Val stops at the underscore, so TextBox2_6 gives "2_6" and Indice 2, which selects
			' address 245.
			Indice = Val(Nome.substring(7))

			sender.backcolor = Color.GreenYellow

			dv = Indice
			Select Case dv
				Case 1
					NAdd = 237
					NAddR = 0
				Case 2
					NAdd = 245
					NAddR = 0
			End Select
			WriteControl(NAdd, NAddR, CLng(Valore))
		End If
	End Sub

	Private Sub Polveri_KeyPress( _
ByVal sender As System.Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) _
Handles TextBox1_0.KeyPress, _
TextBox1_1.KeyPress, TextBox1_2.KeyPress, TextBox1_3.KeyPress, _
TextBox1_4.KeyPress, TextBox1_5.KeyPress, _
TextBox2_0.KeyPress, TextBox2_1.KeyPress, TextBox2_2.KeyPress, TextBox2_3.KeyPress, _
TextBox2_4.KeyPress, TextBox2_5.KeyPress

		Dim key As Integer
		Dim Mode As String

		Dim ld As String


		If Nowrite Then Exit Sub
		key = Asc(e.KeyChar)
		If key = 13 Then
			Valore = sender.Text
			' A comma is accepted as the decimal separator.
			Valore = Valore.Replace(",", ".")

			If IsNumeric(Valore) Then
				Valore = Val(Valore)
			Else
				sender.backcolor = Color.Red
				sender.text = sender.Tag
				sender.Select(0, sender.Text.Length)
				MsgBox("Error Value out of Range", vbCritical)
				sender.backcolor = Color.White

				Exit Sub
			End If
			Nome = sender.Name
			' Indice is the text after the underscore and Mode is the character just before it, so
			' TextBox2_3 gives Mode 2 and Indice 3.
			Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
			Mode = Mid(Nome, InStr(Nome, "_", CompareMethod.Text) - 1, 1)
			If Mode = 1 Then

				' Row 1 allows up to 99999.9 and row 2 up to 6553.5, which times ten is 65535.
				If Valore > 99999.9 Then
					sender.backcolor = Color.Red
					sender.text = sender.tag
					MsgBox("Error Value out of Range", vbCritical)
					sender.backcolor = Color.White
					Exit Sub
				End If
			Else

				If Valore > 6553.5 Then
					sender.backcolor = Color.Red
					sender.text = sender.tag
					MsgBox("Error Value out of Range", vbCritical)
					sender.backcolor = Color.White
					Exit Sub
				End If
			End If

			sender.backcolor = Color.GreenYellow
			ld = Mode
			Select Case ld
				Case 1
					NAdd = 231 + CInt(Indice)
					NAddR = 0

				Case 2
					NAdd = 239 + CInt(Indice)
					NAddR = 0

			End Select
			' The value is sent in tenths, for example "12,5" typed in TextBox2_3 writes 125 to
			' address 242.
			WriteControl(NAdd, NAddR, CLng(Valore * 10))
		End If
	End Sub
End Class
