' Shows and edits a block of GSM settings held at addresses 10191 to 10224. On load, if Connect is
' true, InitDati asks Seriale for each address, enables ButtonWRITEALL, hides the six group boxes
' and disables the tool strip. Otherwise the write and save buttons and the form are disabled.
' Either way the DatoX buffer is cleared and messages are set up. InitDatiOFF reads the same range
' from DatoX through ReadDatiNOCNT, and the ScriviText methods join split string parts into text
' boxes.
Partial Public Class frmGSM
	Inherits System.Windows.Forms.Form

#Region "Controlli"
#End Region

#Region "Dichiarazioni"
#End Region

#Region "DatiGSM"
#End Region

#Region "VariabiliDATI"
#End Region

#Region "Init ALL"
	Private Sub frmGSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim m As Integer
		If Connect = True Then
			Call InitDati() 'Init Proprieta CONTROLS
			Me.ButtonWRITEALL.Enabled = True

			Me.GroupBox1.Visible = False
			Me.GroupBox2.Visible = False
			Me.GroupBox3.Visible = False
			Me.GroupBox4.Visible = False
			Me.GroupBox5.Visible = False
			Me.GroupBox6.Visible = False

			Me.ToolStrip1.Enabled = False

		Else
			Me.ButtonWRITEALL.Enabled = False
			Me.ButtonSAVE.Enabled = False
			Call DisableFORM()
		End If

		' Reset on every load so the form starts with no file marked as open.
		VarOpenFile = False
		' The loop bound is inclusive, so DatoX needs DatiGSM + 1 slots; every byte read later as
		' a character starts as zero.
		For m = 0 To DatiGSM Step 1
			DatoX(m) = 0
		Next m

		' Keeps the form above other windows.
		TopMost = True
		InitMessaggi()
	End Sub

	Private Sub InitDati()
		' The addresses follow one another from 10191 to 10224, the same range InitDatiOFF reads
		' from the buffer.
		Seriale.Ondat(10191)
		Seriale.Ondat(10192)
		Seriale.Ondat(10193)
		Seriale.Ondat(10194)
		Seriale.Ondat(10195)
		Seriale.Ondat(10196)
		Seriale.Ondat(10197)
		Seriale.Ondat(10198)
		Seriale.Ondat(10199)
		Seriale.Ondat(10200)
		Seriale.Ondat(10201)
		Seriale.Ondat(10202)
		Seriale.Ondat(10203)
		Seriale.Ondat(10204)
		Seriale.Ondat(10205)
		Seriale.Ondat(10206)
		Seriale.Ondat(10207)
		Seriale.Ondat(10208)
		Seriale.Ondat(10209)
		Seriale.Ondat(10210)
		Seriale.Ondat(10211)
		Seriale.Ondat(10212)
		Seriale.Ondat(10213)
		Seriale.Ondat(10214)
		Seriale.Ondat(10215)
		Seriale.Ondat(10216)
		Seriale.Ondat(10217)
		Seriale.Ondat(10218)
		Seriale.Ondat(10219)
		Seriale.Ondat(10220)
		Seriale.Ondat(10221)
		Seriale.Ondat(10222)
		Seriale.Ondat(10223)
		Seriale.Ondat(10224)
	End Sub

	Public Sub InitDatiOFF()

		'dati ONLY READ
		Dim mDati As Long

		' Lengths are fixed per address: 16 for text fields, 1 for single bytes and 8 for 10199.
		' Each call replaces Slabel1 and Slabel0, so after the whole sequence they show the last
		' address read.
		mDati = 10191
		ReadDatiNOCNT(mDati, 16)
		mDati = 10192
		ReadDatiNOCNT(mDati, 16)
		mDati = 10193
		ReadDatiNOCNT(mDati, 16)
		mDati = 10194
		ReadDatiNOCNT(mDati, 16)
		mDati = 10195
		ReadDatiNOCNT(mDati, 16)
		mDati = 10196
		ReadDatiNOCNT(mDati, 16)
		mDati = 10197
		ReadDatiNOCNT(mDati, 1)
		mDati = 10198
		ReadDatiNOCNT(mDati, 1)
		mDati = 10199
		ReadDatiNOCNT(mDati, 8)
		mDati = 10200
		ReadDatiNOCNT(mDati, 16)
		mDati = 10201
		ReadDatiNOCNT(mDati, 16)
		mDati = 10202
		ReadDatiNOCNT(mDati, 16)
		mDati = 10203
		ReadDatiNOCNT(mDati, 16)
		mDati = 10204
		ReadDatiNOCNT(mDati, 16)
		mDati = 10205
		ReadDatiNOCNT(mDati, 16)
		mDati = 10206
		ReadDatiNOCNT(mDati, 16)
		mDati = 10207
		ReadDatiNOCNT(mDati, 16)
		mDati = 10208
		ReadDatiNOCNT(mDati, 16)
		mDati = 10209
		ReadDatiNOCNT(mDati, 1)
		mDati = 10210
		ReadDatiNOCNT(mDati, 1)
		mDati = 10211
		ReadDatiNOCNT(mDati, 1)
		mDati = 10212
		ReadDatiNOCNT(mDati, 1)
		mDati = 10213
		ReadDatiNOCNT(mDati, 1)
		mDati = 10214
		ReadDatiNOCNT(mDati, 1)
		mDati = 10215
		ReadDatiNOCNT(mDati, 1)
		mDati = 10216
		ReadDatiNOCNT(mDati, 1)
		ReadDatiNOCNT(mDati, 1)
		mDati = 10217
		ReadDatiNOCNT(mDati, 16)
		mDati = 10218
		ReadDatiNOCNT(mDati, 16)
		mDati = 10219
		ReadDatiNOCNT(mDati, 16)
		mDati = 10220
		ReadDatiNOCNT(mDati, 16)
		mDati = 10221
		ReadDatiNOCNT(mDati, 16)
		mDati = 10222
		ReadDatiNOCNT(mDati, 16)
		mDati = 10223
		ReadDatiNOCNT(mDati, 16)
		mDati = 10224
		ReadDatiNOCNT(mDati, 16)

	End Sub

	''' <summary>
	''' Builds a string of Byt characters from DatoX and shows it in Slabel1, with the address
	''' number in Slabel0.
	''' </summary>
	Private Sub ReadDatiNOCNT(ByVal Nadd As Long, ByVal Byt As Byte)
		Dim DatoUP As Long
		Dim Ls As Integer
		Dim DatoAd As Long

		DatoUP = GetAddr(Nadd)
		Slabel0.Enabled = False
		Slabel1.Enabled = False
		Slabel0.Text = ""
		Testo = ""
		' When Byt is 0 the loop does not run, and Slabel1 is left empty.
		For Ls = 0 To (Byt - 1) Step 1
			' Converts the device address to a buffer index. For example, if GetAddr returns 3830,
			' the offset is 6, so a 16-byte read takes DatoX(82) to DatoX(97).
			DatoAd = DatoUP - 3824
			Testo = Testo & Chr(DatoX(CInt(76 + (DatoAd) + Ls)))
		Next Ls
		Me.Slabel1.Text = Testo
		Slabel0.Enabled = True
		Slabel0.Text = CStr(Nadd)

	End Sub
#End Region

#Region "SCRIVIDATI"
	Private Sub ScriviText3()
		' Each of these methods puts back together one field stored as two or three global string
		' parts, in the order the parts are listed.
		Me.TextBox1_1.Text = DatoIEMAIL1 & DatoIEMAIL2 & DatoIEMAIL3
	End Sub

	Private Sub ScriviText7()
		Me.TextBox5_5.Text = DatoAPN1 & DatoAPN2
	End Sub

	Private Sub ScriviText8()
		Me.TextBox5_4.Text = DatoSMTP1 & DatoSMTP2
	End Sub

	Private Sub ScriviText11()
		Me.TextBox1_3.Text = DatoOGG1 & DatoOGG2
	End Sub

	Private Sub ScriviText6()
		Me.TextBox5_3.Text = DatoNAMEDOM1 & DatoNAMEDOM2
	End Sub

	Private Sub ScriviText15()
		Me.TextBox4_2.Text = DatoIEMAIL1A & DatoIEMAIL2A & DatoIEMAIL3A
	End Sub

	Private Sub ScriviText1()
		Me.TextBox5_1.Text = DatoNTELSIM1 & DatoNTELSIM2 & DatoNTELSIM3
	End Sub

	Private Sub ScriviText9()
		Me.TextBox1_2.Text = DatoIEMITT1 & DatoIEMITT2 & DatoIEMITT3
	End Sub
#End Region

End Class
