' Event handlers for the options form that turn edits in text boxes and toggle controls into calls
' to WriteControl, each with an address pair set in Costanti. Every handler first returns when
' Nowrite is set, so the form can fill its controls without writing anything back. Most toggles do
' not send their own value. They set or clear one bit in a shared word (tem, tem1, abiVega,
' abiRow, abi2, abi3) and send the whole word. That way bits set by other controls that use the
' same word are sent again too.
Option Strict Off
Option Explicit On

Imports System.Drawing.Color
Partial Public Class FrmOpzioni
    Inherits System.Windows.Forms.Form

	Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1_4.KeyPress, _
        TextBox1_3.KeyPress, TextBox1_2.KeyPress, TextBox1_1.KeyPress, TextBox1_0.KeyPress
		' se premo il tasto return
		Dim max As Long
		Dim curpos, Lung As Byte
        Dim s As String
        Dim name As Object
		Dim KeyAscii As Integer
		
		If Nowrite Then Exit Sub
		
		KeyAscii = Asc(e.KeyChar)

		
		' Only Enter commits the value. Other keys pass through untouched.
		If KeyAscii = 13 Then
			Costanti.Nome = sender.name
            ' Takes the text after the underscore as the index. For "TextBox1_3", InStr gives 9
            ' and Len gives 10, so Mid(…, 10, 1) yields "3".
            Costanti.Indice = Mid(Costanti.Nome, InStr(Costanti.Nome, "_") + 1, Len(Costanti.Nome) - InStr(Costanti.Nome, "_"))
			name = Costanti.Nome
			Select Case name
				Case "TextBox1_0", "TextBox1_1"
					max = 99999999
				Case "TextBox1_2", "TextBox1_3"
					' A field showing "*****" is rejected with a beep and no other change.
					If sender.text = "*****" Then
						Beep()
						Exit Sub
					End If
					max = 65535
				Case "TextBox1_4"
                    max = 999
			End Select
			
			' controllo la validita del parametro
			Lung = Len((sender.text))
			' Each character must be numeric on its own, so a sign or decimal point fails. The
			' text is then restored from Tag and the field stays unwritten.
			For curpos = 1 To Lung
                s = Mid(sender.text, curpos, 1)
                If Not (IsNumeric(s)) Then
                    sender.backcolor = Red
                    sender.text = sender.tag
                    MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                    sender.backcolor = White
                    Exit Sub
                End If

			Next curpos
			' An empty field is caught by Lung = 0 before CLng is reached. OrElse keeps CLng from
			' running on empty text.
			If Lung = 0 OrElse CLng(sender.text) > max Then
				sender.backcolor = Red
				sender.text = sender.tag
                MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
                sender.backcolor = White
                Exit Sub
            End If

            ' Indice is a string compared against integers, which works because Option Strict is
            ' Off. Index 4 maps to 175/183, not 174/182.
            Select Case Costanti.Indice
				Case 0
					Costanti.NAdd = 170
					Costanti.NAddR = 178
				Case 1
					Costanti.NAdd = 171
					Costanti.NAddR = 179
				Case 2
					Costanti.NAdd = 172
					Costanti.NAddR = 180
				Case 3
					Costanti.NAdd = 173
					Costanti.NAddR = 181
				Case 4
					Costanti.NAdd = 175
					Costanti.NAddR = 183
			End Select
			
			' GreenYellow marks a value that passed validation and was sent.
			sender.backcolor = GreenYellow
			Costanti.Valore = sender.text
			Call WriteControl(Costanti.NAdd, Costanti.NAddR, Costanti.Valore)
			
		End If
	End Sub
	
    Private Sub Abilitazioni1_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB_0.ValueChanged, _
        ENAB_1.ValueChanged, ENAB_2.ValueChanged, ENAB_3.ValueChanged, ENAB_4.ValueChanged
		Dim resto As Double
		Dim Vflag As Byte
		
		If Nowrite Then Exit Sub
		Vflag = CByte(sender.Value)
		
		' substring(5) takes the text after "ENAB_". ENAB_3 gives 3, so value 1 sets &H100 (256)
		' in tem.
		resto = Val(sender.name.substring(5))
		
		If resto = 0 Then
			If Vflag = 1 Then
				tem = tem Or &H1
			Else
				tem = tem And Not &H1
			End If
		Else
			If resto = 1 Then
				If Vflag = 1 Then
					tem = tem Or &H2
				Else
					tem = tem And Not &H2
				End If
			Else
				If resto = 2 Then
					If Vflag = 1 Then
						tem = tem Or &H4
					Else
						tem = tem And Not &H4
					End If
				Else
					If resto = 3 Then
						If Vflag = 1 Then
							tem = tem Or &H100
						Else
							tem = tem And Not &H100
						End If
					Else
						If resto = 4 Then
							If Vflag = 1 Then
								tem = tem Or &H800
							Else
								tem = tem And Not &H800
							End If
						End If
					End If
				End If
			End If
		End If
		
		Costanti.NAdd = 177 '' Protezioni 1
		Costanti.NAddR = 185
		
		' All five switches share tem, so every change resends the other four bits too.
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, tem)
		
	End Sub
	
	Private Sub AbilitazioniVega_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAV_0.ValueChanged, _
        ENAV_1.ValueChanged, ENAV_2.ValueChanged, ENAZ_3.ValueChanged, ENAZ_4.ValueChanged
        Dim half As Byte
		Dim Vflag As Byte
		
		If Nowrite Then Exit Sub
		Vflag = CByte(sender.value)
		
		' Bit number comes from the name suffix. ENAV_2 gives 2, and 2^2 = 4 sets bit 2. ENAZ_3
		' and ENAZ_4 are handled the same way as bits 3 and 4.
		half = CInt(sender.name.substring(5))
		
		If Vflag = 1 Then
			abiVega = abiVega Or (CDbl(2 ^ half))
		Else
			abiVega = abiVega And (Not (CDbl(2 ^ half)))
		End If
		
		Costanti.NAdd = 4117 '' Protezioni 1
		Costanti.NAddR = 4118
		
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, abiVega)
	End Sub
	
    Private Sub AbilitazioniRigheVega_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAR_0.ValueChanged, _
        ENAR_1.ValueChanged, ENAR_2.ValueChanged, ENAR_3.ValueChanged, ENAR_4.ValueChanged, ENAR_5.ValueChanged, ENAR_6.ValueChanged
        Dim half As Byte
		Dim Vflag As Byte
		
		If Nowrite Then Exit Sub
        Vflag = CByte(sender.value)

        half = CInt(sender.name.substring(5))
		
		' Any nonzero value sets the bit here. The other handlers test for exactly 1.
		If Vflag <> 0 Then
			abiRow = abiRow Or (CDbl(2 ^ half))
		Else
			abiRow = abiRow And (Not (CDbl(2 ^ half)))
		End If
		
		Costanti.NAdd = 4119 '' Protezioni 1
		Costanti.NAddR = 4120
		
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, abiRow)
		
	End Sub
	
	Private Sub Abilitazioni_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAA_0.ValueChanged
        Dim Vflag As Byte

        If Nowrite Then Exit Sub
        Vflag = CByte(sender.Value)
		If Vflag = 1 Then
			tem1 = tem1 Or &H80
		Else
			tem1 = tem1 And Not &H80
		End If
		Costanti.NAdd = 4026 '' Protezioni 2
		Costanti.NAddR = 4027
		
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, tem1)
	End Sub
	
	Private Sub EVADTS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EVADTS_1.CheckedChanged, _
         EVADTS_2.CheckedChanged
		If Nowrite Then Exit Sub
		
		' Both radio buttons run this handler, but only EVADTS_2's state decides bit &H200.
		If EVADTS_2.Checked Then
			abi2 = abi2 Or &H200S
		Else
			abi2 = abi2 And Not &H200S
		End If
		
		Costanti.NAdd = 84
		Costanti.NAddR = 86
		
        ' abi2 is also changed by ENAV_3_ValueChanged, which writes to the same address pair. Both
        ' handlers therefore always send each other's bits as well.
        Call WriteControl(Costanti.NAdd, Costanti.NAddR, abi2)
	End Sub
	
    Private Sub ENAV_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAV_3.ValueChanged, _
        ENAV_5.ValueChanged, ENAV_6.ValueChanged, ENAV_7.ValueChanged, ENAB_5.ValueChanged
        Dim Vflag As Byte
        Dim name As Object
		If Nowrite = True Then Exit Sub
		Vflag = (CByte(sender.value))
		name = sender.name
		
		' Each name owns one bit of abi2. For example, ENAV_7 uses &H8000, written with the &
		' suffix as a Long literal.
		If name = "ENAV_3" Then
			If Vflag = 1 Then
				abi2 = abi2 Or &H1000S
			Else
				abi2 = abi2 And Not &H1000S
			End If
		ElseIf name = "ENAV_5" Then 
			If Vflag = 1 Then
				abi2 = abi2 Or &H2000S
			Else
				abi2 = abi2 And Not &H2000S
			End If
		ElseIf name = "ENAV_6" Then
			If Vflag = 1 Then
				abi2 = abi2 Or &H4000S
			Else
				abi2 = abi2 And Not &H4000S
			End If
        ElseIf name = "ENAV_7" Then
            If Vflag = 1 Then
                abi2 = abi2 Or &H8000&
            Else
                abi2 = abi2 And Not &H8000&
            End If
        ElseIf name = "ENAB_5" Then
            If Vflag = 1 Then
                abi2 = abi2 Or &H20S
            Else
                abi2 = abi2 And Not &H20S
            End If
		End If
		
		Costanti.NAdd = 84 '' Protezioni 2
		Costanti.NAddR = 86
		
        Call WriteControl(Costanti.NAdd, Costanti.NAddR, abi2)
		
	End Sub
	
	Private Sub ENAV_4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAV_4.ValueChanged
		Dim Vflag As Byte
		If Nowrite = True Then Exit Sub
		Vflag = (CByte(sender.value))
		
		Costanti.NAdd = 4879 '' Protezioni 2
		Costanti.NAddR = 4880
		
		' The raw control value is sent, with no shared bit mask.
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, Vflag)
		
	End Sub
	
	Private Sub ENAB3_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ENAB3_0.ValueChanged
		Dim Vflag As Byte
		If Nowrite = True Then Exit Sub
		Vflag = (CByte(sender.value))
		
        If Vflag = 1 Then
            ' Only bit 1 of abi3 is controlled here.
            abi3 = abi3 Or 1S
        Else
            abi3 = abi3 And Not 1S
        End If
		
		Costanti.NAdd = 4911 '' Protezioni 3
		Costanti.NAddR = 4912
		
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, abi3)
	End Sub

    Private Sub NumericUpDown1_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown1.Click
        ' When Label19 shows "---", a click sends the current value even though it did not change.
        ' ValueChanged would not fire in that case.
        If Label19.Text = "---" Then
            NumericUpDown1_ValueChanged(sender, Nothing)
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
		Dim ColPlus As Byte
		
		' The first ValueChanged after OnInit is set is swallowed, and the flag is cleared so
		' later changes are written.
		If OnInit = True Then
			OnInit = False
			Exit Sub
		End If
		If Nowrite Then Exit Sub
		
		ColPlus = CByte(sender.Value)
        Costanti.NAdd = 4903
		Costanti.NAddR = 4904
		
		Call WriteControl(Costanti.NAdd, Costanti.NAddR, ColPlus)
	End Sub
End Class
