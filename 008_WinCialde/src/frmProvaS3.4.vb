' Shows numeric readings on a form, driven by text changes on two labels: one carries an
' identifier and the other a value. Each change parses both labels, and the identifier picks the
' target. Identifier 50 sets the decimal-point count. 9389 and 9590 go unscaled to single labels.
' The ranges 9520-9589 and 9721-9790 fill the Label2_n and Label6_n series after scaling through
' EditPunto. The PPUNTO field remembers which decimal count the shown values were scaled with, so
' a later change of count can rescale the text already on screen without waiting for fresh
' readings.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports AxiSTRIPCHARTXLib

Partial Public Class frmProvaS3
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Decimal-point count that the values now shown in GroupBox2 and GroupBox3 were scaled with.
	''' It is compared with RPUNTO to decide whether to rescale them and by how much. As a Byte
	''' field it starts at 0.
	''' </summary>
	Dim PPUNTO As Byte
	
	''' <summary>
	''' Handles changes to either label, and each run reads both texts afresh. When only one label
	''' has been updated, the other still holds its previous text, and the pair is dispatched with
	''' that.
	''' </summary>
	Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
		
		' sender is typed Object, so Enabled is resolved at run time. Changes on a disabled label
		' are ignored.
		If sender.Enabled = False Then Exit Sub
		Dim Id As Long
		Dim Valore As Long
		
		' Val reads only leading numeric characters and gives 0 for text that does not start with
		' a number, and CLng then rounds. An Id of 0 matches no case, so such a run does nothing.
		Id = CLng(Val(Slabel0.Text))
		Valore = CLng(Val(Slabel1.Text))
		
		'Riscrive i numeri se cambiato il punto
		Select Case Id
			Case 50
				' Counts above 3 are reset to 0, so this branch stores a decimal count from 0 to
				' 3.
				If Valore > 3 Then Valore = 0
				RPUNTO = CByte(Valore)
				' On-screen values are not rescaled until Label6_70 has been written. Writing that
				' label also sets PPUNTO, so any rescale starts from a baseline that matches what
				' is displayed.
				If Label6_70.Text = "" Then Exit Sub
				If RPUNTO <> PPUNTO Then
					For Each ctrl In GroupBox2.Controls
						' Chars(5) is the sixth character of the control name. A name such as
						' Label2_14 therefore matches "2", and controls of other series are passed
						' over.
						If CStr(ctrl.Name.Chars(5)) = "2" Then
							' Scales relative to the old count. Going from PPUNTO 1 to RPUNTO 2, a
							' text of 12.5 becomes 12.5 / 10^1 = 1.25, the same result EditPunto
							' would give from the raw 125. Each matched text must convert with
							' CDbl.
							ctrl.Text = CStr(CDbl(ctrl.Text) / 10 ^ (RPUNTO - PPUNTO))
						End If
					Next 
					For Each ctrl In GroupBox3.Controls
						' Same rescale for the Label6 series, matched on a sixth character of "6".
						If CStr(ctrl.Name.Chars(5)) = "6" Then
							ctrl.Text = CStr(CDbl(ctrl.Text) / 10 ^ (RPUNTO - PPUNTO))
						End If
					Next 
					' Recording the new count makes the next change scale relative to it, so
					' successive changes do not compound.
					PPUNTO = RPUNTO
				End If
				
			' These two identifiers show the raw value with no decimal scaling.
			Case 9389
				Label3.Text = CStr(Valore)
			Case 9590
				Label4.Text = CStr(Valore)
				
			' Identifier 9520 + k goes to Label2_(k+1); for example, 9523 writes Label2_4. The
			' value is first divided by 10^RPUNTO.
			Case 9520 To 9589
				Select Case Id
						
					Case 9520
						Label2_1.Text = CStr(EditPunto(Valore))
					Case 9520 + 1
						Label2_2.Text = CStr(EditPunto(Valore))
					Case 9520 + 2
						Label2_3.Text = CStr(EditPunto(Valore))
					Case 9520 + 3
						Label2_4.Text = CStr(EditPunto(Valore))
					Case 9520 + 4
						Label2_5.Text = CStr(EditPunto(Valore))
					Case 9520 + 5
						Label2_6.Text = CStr(EditPunto(Valore))
					Case 9520 + 6
						Label2_7.Text = CStr(EditPunto(Valore))
					Case 9520 + 7
						Label2_8.Text = CStr(EditPunto(Valore))
					Case 9520 + 8
						Label2_9.Text = CStr(EditPunto(Valore))
					Case 9520 + 9
						Label2_10.Text = CStr(EditPunto(Valore))
					Case 9520 + 10
						Label2_11.Text = CStr(EditPunto(Valore))
					Case 9520 + 11
						Label2_12.Text = CStr(EditPunto(Valore))
					Case 9520 + 12
						Label2_13.Text = CStr(EditPunto(Valore))
					Case 9520 + 13
						Label2_14.Text = CStr(EditPunto(Valore))
					Case 9520 + 14
						Label2_15.Text = CStr(EditPunto(Valore))
					Case 9520 + 15
						Label2_16.Text = CStr(EditPunto(Valore))
					Case 9520 + 16
						Label2_17.Text = CStr(EditPunto(Valore))
					Case 9520 + 17
						Label2_18.Text = CStr(EditPunto(Valore))
					Case 9520 + 18
						Label2_19.Text = CStr(EditPunto(Valore))
					Case 9520 + 19
						Label2_20.Text = CStr(EditPunto(Valore))
					Case 9520 + 20
						Label2_21.Text = CStr(EditPunto(Valore))
					Case 9520 + 21
						Label2_22.Text = CStr(EditPunto(Valore))
					Case 9520 + 22
						Label2_23.Text = CStr(EditPunto(Valore))
					Case 9520 + 23
						Label2_24.Text = CStr(EditPunto(Valore))
					Case 9520 + 24
						Label2_25.Text = CStr(EditPunto(Valore))
					Case 9520 + 25
						Label2_26.Text = CStr(EditPunto(Valore))
					Case 9520 + 26
						Label2_27.Text = CStr(EditPunto(Valore))
					Case 9520 + 27
						Label2_28.Text = CStr(EditPunto(Valore))
					Case 9520 + 28
						Label2_29.Text = CStr(EditPunto(Valore))
					Case 9520 + 29
						Label2_30.Text = CStr(EditPunto(Valore))
					Case 9520 + 30
						Label2_31.Text = CStr(EditPunto(Valore))
					Case 9520 + 31
						Label2_32.Text = CStr(EditPunto(Valore))
					Case 9520 + 32
						Label2_33.Text = CStr(EditPunto(Valore))
					Case 9520 + 33
						Label2_34.Text = CStr(EditPunto(Valore))
					Case 9520 + 34
						Label2_35.Text = CStr(EditPunto(Valore))
					Case 9520 + 35
						Label2_36.Text = CStr(EditPunto(Valore))
					Case 9520 + 36
						Label2_37.Text = CStr(EditPunto(Valore))
					Case 9520 + 37
						Label2_38.Text = CStr(EditPunto(Valore))
					Case 9520 + 38
						Label2_39.Text = CStr(EditPunto(Valore))
					Case 9520 + 39
						Label2_40.Text = CStr(EditPunto(Valore))
					Case 9520 + 40
						Label2_41.Text = CStr(EditPunto(Valore))
					Case 9520 + 41
						Label2_42.Text = CStr(EditPunto(Valore))
					Case 9520 + 42
						Label2_43.Text = CStr(EditPunto(Valore))
					Case 9520 + 43
						Label2_44.Text = CStr(EditPunto(Valore))
					Case 9520 + 44
						Label2_45.Text = CStr(EditPunto(Valore))
					Case 9520 + 45
						Label2_46.Text = CStr(EditPunto(Valore))
					Case 9520 + 46
						Label2_47.Text = CStr(EditPunto(Valore))
					Case 9520 + 47
						Label2_48.Text = CStr(EditPunto(Valore))
					Case 9520 + 48
						Label2_49.Text = CStr(EditPunto(Valore))
					Case 9520 + 49
						Label2_50.Text = CStr(EditPunto(Valore))
					Case 9520 + 50
						Label2_51.Text = CStr(EditPunto(Valore))
					Case 9520 + 51
						Label2_52.Text = CStr(EditPunto(Valore))
					Case 9520 + 52
						Label2_53.Text = CStr(EditPunto(Valore))
					Case 9520 + 53
						Label2_54.Text = CStr(EditPunto(Valore))
					Case 9520 + 54
						Label2_55.Text = CStr(EditPunto(Valore))
					Case 9520 + 55
						Label2_56.Text = CStr(EditPunto(Valore))
					Case 9520 + 56
						Label2_57.Text = CStr(EditPunto(Valore))
					Case 9520 + 57
						Label2_58.Text = CStr(EditPunto(Valore))
					Case 9520 + 58
						Label2_59.Text = CStr(EditPunto(Valore))
					Case 9520 + 59
						Label2_60.Text = CStr(EditPunto(Valore))
					Case 9520 + 60
						Label2_61.Text = CStr(EditPunto(Valore))
					Case 9520 + 61
						Label2_62.Text = CStr(EditPunto(Valore))
					Case 9520 + 62
						Label2_63.Text = CStr(EditPunto(Valore))
					Case 9520 + 63
						Label2_64.Text = CStr(EditPunto(Valore))
					Case 9520 + 64
						Label2_65.Text = CStr(EditPunto(Valore))
					Case 9520 + 65
						Label2_66.Text = CStr(EditPunto(Valore))
					Case 9520 + 66
						Label2_67.Text = CStr(EditPunto(Valore))
					Case 9520 + 67
						Label2_68.Text = CStr(EditPunto(Valore))
					Case 9520 + 68
						Label2_69.Text = CStr(EditPunto(Valore))
					Case 9520 + 69
						Label2_70.Text = CStr(EditPunto(Valore))
						
				End Select
				
			' Identifier 9721 + k goes to Label6_(k+1). With RPUNTO 2, Id 9725 and value 1234 put
			' 12.34 in Label6_5.
			Case 9721 To 9790
				Select Case Id
						
					Case 9721
						Label6_1.Text = CStr(EditPunto(Valore))
					Case 9721 + 1
						Label6_2.Text = CStr(EditPunto(Valore))
					Case 9721 + 2
						Label6_3.Text = CStr(EditPunto(Valore))
					Case 9721 + 3
						Label6_4.Text = CStr(EditPunto(Valore))
					Case 9721 + 4
						Label6_5.Text = CStr(EditPunto(Valore))
					Case 9721 + 5
						Label6_6.Text = CStr(EditPunto(Valore))
					Case 9721 + 6
						Label6_7.Text = CStr(EditPunto(Valore))
					Case 9721 + 7
						Label6_8.Text = CStr(EditPunto(Valore))
					Case 9721 + 8
						Label6_9.Text = CStr(EditPunto(Valore))
					Case 9721 + 9
						Label6_10.Text = CStr(EditPunto(Valore))
					Case 9721 + 10
						Label6_11.Text = CStr(EditPunto(Valore))
					Case 9721 + 11
						Label6_12.Text = CStr(EditPunto(Valore))
					Case 9721 + 12
						Label6_13.Text = CStr(EditPunto(Valore))
					Case 9721 + 13
						Label6_14.Text = CStr(EditPunto(Valore))
					Case 9721 + 14
						Label6_15.Text = CStr(EditPunto(Valore))
					Case 9721 + 15
						Label6_16.Text = CStr(EditPunto(Valore))
					Case 9721 + 16
						Label6_17.Text = CStr(EditPunto(Valore))
					Case 9721 + 17
						Label6_18.Text = CStr(EditPunto(Valore))
					Case 9721 + 18
						Label6_19.Text = CStr(EditPunto(Valore))
					Case 9721 + 19
						Label6_20.Text = CStr(EditPunto(Valore))
					Case 9721 + 20
						Label6_21.Text = CStr(EditPunto(Valore))
					Case 9721 + 21
						Label6_22.Text = CStr(EditPunto(Valore))
					Case 9721 + 22
						Label6_23.Text = CStr(EditPunto(Valore))
					Case 9721 + 23
						Label6_24.Text = CStr(EditPunto(Valore))
					Case 9721 + 24
						Label6_25.Text = CStr(EditPunto(Valore))
					Case 9721 + 25
						Label6_26.Text = CStr(EditPunto(Valore))
					Case 9721 + 26
						Label6_27.Text = CStr(EditPunto(Valore))
					Case 9721 + 27
						Label6_28.Text = CStr(EditPunto(Valore))
					Case 9721 + 28
						Label6_29.Text = CStr(EditPunto(Valore))
					Case 9721 + 29
						Label6_30.Text = CStr(EditPunto(Valore))
					Case 9721 + 30
						Label6_31.Text = CStr(EditPunto(Valore))
					Case 9721 + 31
						Label6_32.Text = CStr(EditPunto(Valore))
					Case 9721 + 32
						Label6_33.Text = CStr(EditPunto(Valore))
					Case 9721 + 33
						Label6_34.Text = CStr(EditPunto(Valore))
					Case 9721 + 34
						Label6_35.Text = CStr(EditPunto(Valore))
					Case 9721 + 35
						Label6_36.Text = CStr(EditPunto(Valore))
					Case 9721 + 36
						Label6_37.Text = CStr(EditPunto(Valore))
					Case 9721 + 37
						Label6_38.Text = CStr(EditPunto(Valore))
					Case 9721 + 38
						Label6_39.Text = CStr(EditPunto(Valore))
					Case 9721 + 39
						Label6_40.Text = CStr(EditPunto(Valore))
					Case 9721 + 40
						Label6_41.Text = CStr(EditPunto(Valore))
					Case 9721 + 41
						Label6_42.Text = CStr(EditPunto(Valore))
					Case 9721 + 42
						Label6_43.Text = CStr(EditPunto(Valore))
					Case 9721 + 43
						Label6_44.Text = CStr(EditPunto(Valore))
					Case 9721 + 44
						Label6_45.Text = CStr(EditPunto(Valore))
					Case 9721 + 45
						Label6_46.Text = CStr(EditPunto(Valore))
					Case 9721 + 46
						Label6_47.Text = CStr(EditPunto(Valore))
					Case 9721 + 47
						Label6_48.Text = CStr(EditPunto(Valore))
					Case 9721 + 48
						Label6_49.Text = CStr(EditPunto(Valore))
					Case 9721 + 49
						Label6_50.Text = CStr(EditPunto(Valore))
					Case 9721 + 50
						Label6_51.Text = CStr(EditPunto(Valore))
					Case 9721 + 51
						Label6_52.Text = CStr(EditPunto(Valore))
					Case 9721 + 52
						Label6_53.Text = CStr(EditPunto(Valore))
					Case 9721 + 53
						Label6_54.Text = CStr(EditPunto(Valore))
					Case 9721 + 54
						Label6_55.Text = CStr(EditPunto(Valore))
					Case 9721 + 55
						Label6_56.Text = CStr(EditPunto(Valore))
					Case 9721 + 56
						Label6_57.Text = CStr(EditPunto(Valore))
					Case 9721 + 57
						Label6_58.Text = CStr(EditPunto(Valore))
					Case 9721 + 58
						Label6_59.Text = CStr(EditPunto(Valore))
					Case 9721 + 59
						Label6_60.Text = CStr(EditPunto(Valore))
					Case 9721 + 60
						Label6_61.Text = CStr(EditPunto(Valore))
					Case 9721 + 61
						Label6_62.Text = CStr(EditPunto(Valore))
					Case 9721 + 62
						Label6_63.Text = CStr(EditPunto(Valore))
					Case 9721 + 63
						Label6_64.Text = CStr(EditPunto(Valore))
					Case 9721 + 64
						Label6_65.Text = CStr(EditPunto(Valore))
					Case 9721 + 65
						Label6_66.Text = CStr(EditPunto(Valore))
					Case 9721 + 66
						Label6_67.Text = CStr(EditPunto(Valore))
					Case 9721 + 67
						Label6_68.Text = CStr(EditPunto(Valore))
					Case 9721 + 68
						Label6_69.Text = CStr(EditPunto(Valore))
					Case 9721 + 69
						Label6_70.Text = CStr(EditPunto(Valore))
						' Writing the last label of the series marks the shown values as scaled
						' with the current RPUNTO. The now non-empty Label6_70 also lets the
						' identifier 50 branch rescale them later.
						PPUNTO = RPUNTO
				End Select
				
		End Select
		
	End Sub
	
	''' <summary>
	''' Turns a raw integer reading into a decimal by dividing by 10^RPUNTO; with RPUNTO 3, 4500
	''' gives 4.5. The argument is Object, so the division is resolved at run time.
	''' </summary>
	Public Function EditPunto(ByVal CGdat As Object) As Double
		Dim DatR As Double
		
		DatR = CGdat / 10 ^ RPUNTO
		
		EditPunto = DatR
	End Function
End Class
