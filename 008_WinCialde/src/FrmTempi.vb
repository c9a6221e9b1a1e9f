''' <summary>
''' Shows and edits 30 timing values held on a board at addresses 6844 to 6873, split into three
''' groups of scroll bars and text boxes: 6 in the first group and 12 each in the second and third.
''' On load the tabs are disabled, and a one-shot timer calls Seriale.Ondat for every address.
''' Values arrive through the text of Slabel0 (address) and Slabel1 (value), and LabelA_TextChanged
''' routes each one to its control, with NoWrite stopping the echo. Once each address has reported,
''' the tabs become usable. Moving a scroll bar sends its value through WriteControl to its address
''' and to a second address 31 higher, and closing the form calls Offdat for the same 30 addresses.
''' </summary>
Public Class FrmTempi
    ''' <summary>
    ''' This is set while a board value is being shown, so the ValueChanged events it causes do not
    ''' write that value back to the board.
    ''' </summary>
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Dim NoWrite As Boolean = True
    ''' <summary>
    ''' Disabling its own timer first makes this run once, so the Ondat calls for addresses 6844
    ''' through 6873 are made a single time after Load starts the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        Seriale.Ondat(6844)
        Seriale.Ondat(6845)
        Seriale.Ondat(6846)
        Seriale.Ondat(6847)
        Seriale.Ondat(6848)
        Seriale.Ondat(6849)
        Seriale.Ondat(6850)
        Seriale.Ondat(6851)
        Seriale.Ondat(6852)
        Seriale.Ondat(6853)

        ' Covers 6854 to 6861, the eight values shown in TextBox2_4 to TextBox2_11.
        For Id As Integer = 0 To 7
            Seriale.Ondat(6854 + Id)
        Next
        Seriale.Ondat(6862)
        Seriale.Ondat(6863)
        Seriale.Ondat(6864)
        Seriale.Ondat(6865)

        ' Covers 6866 to 6873, shown in TextBox3_4 to TextBox3_11; with the calls above, this is
        ' the same set of 30 addresses that LabelA_TextChanged counts.
        For Id As Integer = 0 To 7
            Seriale.Ondat(6866 + Id)
        Next
    End Sub

    ''' <summary>
    ''' Calls Offdat on exactly the addresses the timer passed to Ondat, in the same order, so each
    ''' Ondat made by this form has a matching Offdat.
    ''' </summary>
    Private Sub FrmTempi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(6844)
        Seriale.Offdat(6845)
        Seriale.Offdat(6846)
        Seriale.Offdat(6847)
        Seriale.Offdat(6848)
        Seriale.Offdat(6849)
        Seriale.Offdat(6850)
        Seriale.Offdat(6851)
        Seriale.Offdat(6852)
        Seriale.Offdat(6853)


        For Id As Integer = 0 To 7
            Seriale.Offdat(6854 + Id)
        Next
        Seriale.Offdat(6862)
        Seriale.Offdat(6863)
        Seriale.Offdat(6864)
        Seriale.Offdat(6865)

        For Id As Integer = 0 To 7
            Seriale.Offdat(6866 + Id)
        Next
    End Sub

    Private Sub FrmTempi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A zero in Slave(2) or Slave(3) disables the second or third group box, so its scroll
        ' bars cannot be moved to send values.
        If Slave(2) = 0 Then
            GroupBox2.Enabled = False
        End If

        If Slave(3) = 0 Then
            GroupBox3.Enabled = False
        End If

        ' The tabs stay disabled until LabelA_TextChanged has seen all 30 addresses, so no edit
        ' can be made before the controls hold board values.
        TabControl1.Enabled = False

        ' Because the timer ticks through the message loop, the Ondat calls happen after this Load
        ' handler and InitMessaggi have finished.
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub
    ''' <summary>
    ''' Number of distinct addresses seen; zSeen marks which of 6844 (index 0) to 6873 (index 29)
    ''' have arrived.
    ''' </summary>
    Dim zAck As Byte
    Dim zSeen(29) As Boolean

    ''' <summary>
    ''' The tab pages and Label1_1 to Label1_6 get their captions from VisualizzaMessaggi using the
    ''' form's title. The labels inside GroupBox2 and GroupBox3 then take their text from Matrice,
    ''' using this form's number.
    ''' </summary>
    Sub InitMessaggi()
        Dim C As New Collection
        C.Add(TabControl1.TabPages(0))
        C.Add(TabControl1.TabPages(1))
        C.Add(TabControl1.TabPages(2))
        C.Add(Label1_1)
        C.Add(Label1_2)
        C.Add(Label1_3)
        C.Add(Label1_4)
        C.Add(Label1_5)
        C.Add(Label1_6)

        VisualizzaMessaggi(C, Titolo(Me))

        Dim CSk As New Collection
        CSk.Add(GroupBox2)
        CSk.Add(GroupBox3)
        Dim Ctrl As Control, IOCtrl As Control
        Dim Num As Byte
        Num = NumForm(Me)
        For Each Ctrl In CSk
            For Each IOCtrl In Ctrl.Controls()
                If IOCtrl.GetType().Name = "Label" Then
                    ' The number is read from the label name after its first seven characters. Val
                    ' stops at the first non-digit and returns 0 for an empty rest, and a name
                    ' shorter than seven characters makes Substring throw. Numbers 0 to 3 pick
                    ' Matrice columns 12 to 15; for example, 2 gives column 14.
                    If Val(IOCtrl.Name.Substring(7)) < 4 Then
                        IOCtrl.Text = Matrice(Num, 12 + Val(IOCtrl.Name.Substring(7)))
                    Else
                        ' Any other number shares column 16, and the labels are told apart by the
                        ' TabIndex appended after a space, e.g. " 7" for TabIndex 7.
                        IOCtrl.Text = Matrice(Num, 16) & " " & IOCtrl.TabIndex
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Runs when either Slabel0 (address) or Slabel1 (value) changes and reads both texts each
    ''' time; a disabled sender is ignored.
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel1.TextChanged, Slabel0.TextChanged
        If sender.Enabled = False Then Exit Sub
        ' This is set before EditControl so the ValueChanged handlers return at once instead of
        ' writing the received value back.
        NoWrite = True

        ' Val turns empty or non-numeric text into 0, which matches no case below and is not
        ' counted.
        Dim Add As Long = Val(Slabel0.Text)
        Dim Valore As Long = Val(Slabel1.Text)

		Select Case Add
			Case 6844 To 6873
				Select Case Add
					Case 6844
						EditControl(TextBox1_1, HScrollBar1_1, Valore, False, False)
					Case 6845
						EditControl(TextBox1_2, HScrollBar1_2, Valore, False, False)
					Case 6846
						EditControl(TextBox1_3, HScrollBar1_3, Valore, False, False)
					Case 6847
						EditControl(TextBox1_4, HScrollBar1_4, Valore, True, False)
					Case 6848
						EditControl(TextBox1_5, HScrollBar1_5, Valore, True, False)
					Case 6849
						EditControl(TextBox1_6, HScrollBar1_6, Valore, True, False)
					Case 6850
						EditControl(TextBox2_0, HScrollBar2_0, Valore, True, False)
					Case 6851
						EditControl(TextBox2_1, HScrollBar2_1, Valore, False, False)
					Case 6852
						EditControl(TextBox2_2, HScrollBar2_2, Valore, False, False)
						' Replaces the text that EditControl set with five times the value, so a
						' received 12 shows as 60; the same happens for 6864 below.
						TextBox2_2.Text = Valore * 5
					Case 6853
						EditControl(TextBox2_3, HScrollBar2_3, Valore, False, False)
					Case 6854 To 6861
						Select Case Add
							Case 6854
								EditControl(TextBox2_4, HScrollBar2_4, Valore, False, False)
							Case 6855
								EditControl(TextBox2_5, HScrollBar2_5, Valore, False, False)
							Case 6856
								EditControl(TextBox2_6, HScrollBar2_6, Valore, False, False)
							Case 6857
								EditControl(TextBox2_7, HScrollBar2_7, Valore, False, False)
							Case 6858
								EditControl(TextBox2_8, HScrollBar2_8, Valore, False, False)
							Case 6859
								EditControl(TextBox2_9, HScrollBar2_9, Valore, False, False)
							Case 6860
								EditControl(TextBox2_10, HScrollBar2_10, Valore, False, False)
							Case 6861
								EditControl(TextBox2_11, HScrollBar2_11, Valore, False, False)
						End Select
					Case 6862
						EditControl(TextBox3_0, HScrollBar3_0, Valore, True, False)
					Case 6863
						EditControl(TextBox3_1, HScrollBar3_1, Valore, False, False)
					Case 6864
						EditControl(TextBox3_2, HScrollBar3_2, Valore, False, False)
						TextBox3_2.Text = Valore * 5
					Case 6865
						EditControl(TextBox3_3, HScrollBar3_3, Valore, False, False)
				End Select
				' Addresses 6866 to 6873 pass through the Select above without a match and are
				' handled by this second Select.
				Select Case Add									'Slave 3
					Case 6866
						EditControl(TextBox3_4, HScrollBar3_4, Valore, False, False)
					Case 6867
						EditControl(TextBox3_5, HScrollBar3_5, Valore, False, False)
					Case 6868
						EditControl(TextBox3_6, HScrollBar3_6, Valore, False, False)
					Case 6869
						EditControl(TextBox3_7, HScrollBar3_7, Valore, False, False)
					Case 6870
						EditControl(TextBox3_8, HScrollBar3_8, Valore, False, False)
					Case 6871
						EditControl(TextBox3_9, HScrollBar3_9, Valore, False, False)
					Case 6872
						EditControl(TextBox3_10, HScrollBar3_10, Valore, False, False)
					Case 6873
						EditControl(TextBox3_11, HScrollBar3_11, Valore, False, False)
				End Select
		End Select
        NoWrite = False
        ' This counts distinct addresses from 6844 to 6873. When all 30 have arrived it re-enables
        ' the tabs and restarts the count.
        If Add >= 6844 And Add <= 6873 Then
            ' Each address counts only once, so repeated updates of the same address do not move
            ' zAck toward 30.
            If Not zSeen(Add - 6844) Then
                zSeen(Add - 6844) = True
                zAck += 1
            End If
        End If
        ' Reaching 30 means each of the 30 addresses has delivered at least one value.
        If zAck = 30 Then
            TabControl1.Enabled = True
            zAck = 0
        End If

    End Sub

	''' <summary>
	''' Handles the six first-group scroll bars. The digits after the underscore pick the address:
	''' HScrollBar1_3 gives 3, so NAdd is 6846 and NAddR is 6877. Every pair in this handler differs
	''' by 31.
	''' </summary>
	Private Sub Slave1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1_1.ValueChanged, _
 HScrollBar1_2.ValueChanged, _
 HScrollBar1_3.ValueChanged, _
HScrollBar1_4.ValueChanged, _
HScrollBar1_5.ValueChanged, _
HScrollBar1_6.ValueChanged
		' NoWrite is True before the first value arrives and while LabelA_TextChanged shows a
		' received value, so only moves made by the user are written.
		If NoWrite Then Exit Sub
		SetScroll(sender, 10)

		Nome = sender.Name
		Valore = sender.Value
		' Takes everything after the first underscore: for "HScrollBar2_10", InStr returns 12 and
		' Mid copies the 2 characters from position 13, giving "10".
		Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
		Select Case Indice
			Case 1
				NAdd = 6844
				NAddR = 6875
			Case 2
				NAdd = 6845
				NAddR = 6876
			Case 3
				NAdd = 6846
				NAddR = 6877
			Case 4
				NAdd = 6847
				NAddR = 6878
			Case 5
				NAdd = 6848
				NAddR = 6879
			Case 6
				NAdd = 6849
				NAddR = 6880
		End Select
		WriteControl(NAdd, NAddR, Valore)
	End Sub
	''' <summary>
	''' Maps index n of HScrollBar2_n to NAdd 6850+n and NAddR 6881+n, and SetScroll runs only for
	''' indices 0, 2 and 3.
	''' </summary>
	Private Sub Slave2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2_11.ValueChanged, _
		   HScrollBar2_10.ValueChanged, _
		   HScrollBar2_9.ValueChanged, _
		  HScrollBar2_8.ValueChanged, _
		  HScrollBar2_7.ValueChanged, _
		  HScrollBar2_6.ValueChanged, _
			HScrollBar2_5.ValueChanged, _
			HScrollBar2_4.ValueChanged, _
			HScrollBar2_3.ValueChanged, _
			HScrollBar2_2.ValueChanged, _
			HScrollBar2_1.ValueChanged, _
			HScrollBar2_0.ValueChanged
		If NoWrite Then Exit Sub
		Nome = sender.Name
		Valore = sender.Value
		Indice = CInt(Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_")))
		Dim id As Byte
		Select Case Indice
			Case 0
				SetScroll(sender, 10)
				NAdd = 6850
				NAddR = 6881
			Case 1
				NAdd = 6851
				NAddR = 6882
			Case 2
				SetScroll(sender, 10)
				NAdd = 6852
				NAddR = 6883
			Case 3
				SetScroll(sender, 10)
				NAdd = 6853
				NAddR = 6884
			Case 4, 5, 6, 7, 8, 9, 10, 11
				' For HScrollBar2_7, id is 3, so NAdd is 6857 and NAddR is 6888.
				id = CInt(Indice) - 4
				NAdd = 6854 + id
				NAddR = 6885 + id
		End Select
		WriteControl(NAdd, NAddR, Valore)
	End Sub

	''' <summary>
	''' Uses the same scheme as the second group, shifted by 12: index n gives NAdd 6862+n and NAddR
	''' 6893+n, with SetScroll only for indices 0, 2 and 3.
	''' </summary>
	Private Sub Slave3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar3_11.ValueChanged, _
		HScrollBar3_10.ValueChanged, _
		HScrollBar3_9.ValueChanged, _
		HScrollBar3_8.ValueChanged, _
		HScrollBar3_7.ValueChanged, _
		HScrollBar3_6.ValueChanged, _
		HScrollBar3_5.ValueChanged, _
		HScrollBar3_4.ValueChanged, _
		HScrollBar3_3.ValueChanged, _
		HScrollBar3_2.ValueChanged, _
		HScrollBar3_1.ValueChanged, _
		HScrollBar3_0.ValueChanged
		If NoWrite Then Exit Sub
		Nome = sender.Name
		Valore = sender.Value
		Indice = CInt(Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_")))
		Dim id As Byte
		Select Case Indice
			Case 0
				SetScroll(sender, 10)
				NAdd = 6862
				NAddR = 6893
			Case 1
				NAdd = 6863
				NAddR = 6894
			Case 2
				SetScroll(sender, 10)
				NAdd = 6864
				NAddR = 6895
			Case 3
				SetScroll(sender, 10)
				NAdd = 6865
				NAddR = 6896
			Case 4, 5, 6, 7, 8, 9, 10, 11
				' For HScrollBar3_11, id is 7, giving NAdd 6873 and NAddR 6904.
				id = CInt(Indice) - 4
				NAdd = 6866 + id
				NAddR = 6897 + id
		End Select
		WriteControl(NAdd, NAddR, Valore)
	End Sub

End Class
