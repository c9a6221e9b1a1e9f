' Keeps the touch form's caption labels and price labels in step with its FullCtr spin controls.
' SetLabelFullCtr finds the label sitting one pixel right of and below a control and writes a code
' derived from the control's value. SetPrezzo picks the price label for a control by its name and
' hands off to SetPromozione or SetSpirale, which read tables from Costanti.ListVal and format
' prices through FormatMoneta using the shared PuntoDec. refreshDati, the Upgradable entry point,
' reruns those price updates when table 7, 22, 23 or 4 changes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class FrmTouch
	Inherits System.Windows.Forms.Form
	Implements Upgradable

	Private Sub SetLabelFullCtr(ByVal FC As FullCtr)
		Dim i As Object
		' Controls without an AccessibleName get no caption, and its first character picks the
		' labelling scheme below.
		If FC.AccessibleName = "" Then Exit Sub
		For Each i In FC.Parent.Controls
			' The caption label is found only by position, offset by exactly one on both axes
			' within the same parent, and the first match wins; i is late-bound because Option
			' Strict is Off.
			If i.left = FC.Left + 1 AndAlso i.top = FC.Top + 1 Then
				' Text shown for an out-of-range value takes precedence over any computed code.
				If FC.ShowText <> "" Then
					i.text = FC.ShowText
					Exit Sub
				End If
				Select Case FC.AccessibleName.Chars(0)
					Case "F"
						Select Case FC.Value
							' Values above 141 match no case and leave the label unchanged.
							Case 0, 71
								i.text = "none"
							Case 1 To 70
								If FC.Value Mod 10 = 0 Then
									i.text = "A" & FC.Value
								Else
									' The + binds tighter than the &, so 10 is added before
									' concatenating: 23 gives "A33", while 30 keeps "A30".
									i.text = "A" & FC.Value + 10
								End If
							Case 72 To 141
								' For example, 81 gives "B10" (81 - 71) and 75 gives "B14" (75 -
								' 61).
								If FC.Value Mod 10 = 1 Then
									i.text = "B" & FC.Value - 71
								Else
									i.text = "B" & FC.Value - 61
								End If
						End Select
					Case "C"
						If FC.Value = 0 Then
							i.text = "none"
						Else
							i.text = FC.Value
						End If
					Case "S"
                        'qui non dovrei arrivarci mai
				End Select
				' Once the positioned label is found, the search ends even when no case matched,
				' as with "S".
				Exit Sub
			End If
		Next 
	End Sub
	
	Private Sub SetPrezzo(ByVal FC As FullCtr)
		' Only these twelve names have a price label, and any other control is ignored.
		Select Case FC.Name
			Case "FullCtr1"
				SetPromozione(FC, LabelPR1)
			Case "FullCtr6"
				SetPromozione(FC, LabelPR2)
			Case "FullCtr11"
				SetPromozione(FC, LabelPR3)
			Case "FullCtr16"
				SetPromozione(FC, LabelPR4)
			Case "FullCtr21"
				SetPromozione(FC, LabelPR5)
			Case "FullCtr26"
				SetPromozione(FC, LabelPR6)
			Case "FullCtr31"
				SetSpirale(FC, LabelSP1)
			Case "FullCtr32"
				SetSpirale(FC, LabelSP2)
			Case "FullCtr33"
				SetSpirale(FC, LabelSP3)
			Case "FullCtr34"
				SetSpirale(FC, LabelSP4)
			Case "FullCtr35"
				SetSpirale(FC, LabelSP5)
			Case "FullCtr36"
				SetSpirale(FC, LabelSP6)
		End Select
	End Sub
	
	Private Sub SetPromozione(ByVal FC As FullCtr, ByRef L As System.Windows.Forms.Label)
		If FC.ShowText = "" Then
			' Value N reads entry N-1 of table 7 and divides by 10^PuntoDec; a stored 150 with
			' PuntoDec 2 becomes 1.5 and shows "1.50".
			L.Text = FormatMoneta(Costanti.ListVal(7, FC.Value - 1) / 10 ^ PuntoDec)
		Else
			L.Text = "..."
		End If
	End Sub
	
	Private Sub SetSpirale(ByVal FC As FullCtr, ByRef L As System.Windows.Forms.Label)
        If FC.ShowText <> "" Then
            L.Text = "..."
            Exit Sub
        End If
        ' Values 1-70 read table 22 at Value-1 and 72-141 read table 23 at Value-72, so 72 maps to
        ' entry 0; an entry of 49 or less is then used as the index into price table 7.
        Select Case FC.Value
            Case 0, 71
                L.Text = ""
            Case 1 To 70
                If Costanti.ListVal(22, FC.Value - 1) <= 49 Then
                    L.Text = FormatMoneta(Costanti.ListVal(7, CInt(Costanti.ListVal(22, FC.Value - 1))) / 10 ^ PuntoDec)
                Else
                    L.Text = "..."
                End If
            Case 72 To 141
                If Costanti.ListVal(23, FC.Value - 72) <= 49 Then
                    L.Text = FormatMoneta(Costanti.ListVal(7, CInt(Costanti.ListVal(23, FC.Value - 72))) / 10 ^ PuntoDec)
                Else
                    L.Text = ""
                End If
        End Select
	End Sub
	
	Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        ' Gruppo is the number of the table that changed and IDPar the entry within it.
        Select Case Gruppo
            Case 7 'aggiorno i prezzi
                SetPromozione(Me.FullCtr1, LabelPR1) : SetPromozione(Me.FullCtr6, LabelPR2) : SetPromozione(Me.FullCtr11, LabelPR3)
                SetPromozione(Me.FullCtr16, LabelPR4) : SetPromozione(Me.FullCtr21, LabelPR5) : SetPromozione(Me.FullCtr26, LabelPR6)
                SetSpirale(Me.FullCtr31, LabelSP1) : SetSpirale(Me.FullCtr32, LabelSP2) : SetSpirale(Me.FullCtr33, LabelSP3)
                SetSpirale(Me.FullCtr34, LabelSP4) : SetSpirale(Me.FullCtr35, LabelSP5) : SetSpirale(Me.FullCtr36, LabelSP6)

            Case 22, 23 ' svuoto o riempio una spirale
                SetSpirale(Me.FullCtr31, LabelSP1) : SetSpirale(Me.FullCtr32, LabelSP2) : SetSpirale(Me.FullCtr33, LabelSP3)
                SetSpirale(Me.FullCtr34, LabelSP4) : SetSpirale(Me.FullCtr35, LabelSP5) : SetSpirale(Me.FullCtr36, LabelSP6)
            Case 4 ' recupero punto decimale

                If IDPar = 1 Then ' Setto PuntoDec
                    ' PuntoDec is stored before the labels are redrawn, because every price is
                    ' scaled and formatted with it.
                    PuntoDec = Costanti.ListVal(4, 1)
                    SetPromozione(Me.FullCtr1, LabelPR1) : SetPromozione(Me.FullCtr6, LabelPR2) : SetPromozione(Me.FullCtr11, LabelPR3)
                    SetPromozione(Me.FullCtr16, LabelPR4) : SetPromozione(Me.FullCtr21, LabelPR5) : SetPromozione(Me.FullCtr26, LabelPR6)
                    SetSpirale(Me.FullCtr31, LabelSP1) : SetSpirale(Me.FullCtr32, LabelSP2) : SetSpirale(Me.FullCtr33, LabelSP3)
                    SetSpirale(Me.FullCtr34, LabelSP4) : SetSpirale(Me.FullCtr35, LabelSP5) : SetSpirale(Me.FullCtr36, LabelSP6)
                End If
        End Select

	End Sub
	
	Private Function FormatMoneta(ByVal Valore As Object) As String
		' Any PuntoDec outside 0-3 falls through the Select, so the function returns Nothing.
		Select Case PuntoDec
			Case 0
				Return Format(Valore, "#0")
			Case 1
				Return Format(Valore, "#0.0")
			Case 2
				Return Format(Valore, "#0.00")
			Case 3
				Return Format(Valore, "#0.000")
		End Select
	End Function
	
End Class
