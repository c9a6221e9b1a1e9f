' Shows and edits temperature settings held at addresses 6807–6824 through Seriale. On load the
' tabs are locked, the sections of any absent slave are disabled, and a one-shot timer registers
' each address with Seriale.Ondat. Incoming updates arrive as text changes on Slabel0 (address)
' and Slabel1 (value), and LabelA_TextChanged copies them into the switches, text boxes and scroll
' bars. After 18 handled updates the tabs unlock. User changes to switches or scroll bars are then
' sent with WriteControl as a read address plus a paired write address, and closing the form calls
' Offdat for the same 18 addresses.
Option Strict Off
Option Explicit On

Public Class FrmTemperatura
	
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private NoWrite As Boolean = True
    ''' <summary>
    ''' Disabling the timer first makes it fire once, so the 18 Ondat calls for 6807–6824 happen a
    ''' single time after Load enables it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Seriale.Ondat(6807)
        Seriale.Ondat(6808)
        Seriale.Ondat(6809)
        Seriale.Ondat(6810)
        Seriale.Ondat(6811)
        Seriale.Ondat(6812)
        Seriale.Ondat(6813)
        Seriale.Ondat(6814)
        Seriale.Ondat(6815)
        Seriale.Ondat(6816)
        Seriale.Ondat(6817)
        Seriale.Ondat(6818)
        Seriale.Ondat(6819)
        Seriale.Ondat(6820)
        Seriale.Ondat(6821)
        Seriale.Ondat(6822)
        Seriale.Ondat(6823)
        Seriale.Ondat(6824)
    End Sub

    ''' <summary>
    ''' Mirrors the Timer1_Tick list with Offdat for the same 18 addresses, so an address added to
    ''' one list needs adding to the other.
    ''' </summary>
    Private Sub FrmTemperatura_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Seriale.Offdat(6807)
        Seriale.Offdat(6808)
        Seriale.Offdat(6809)
        Seriale.Offdat(6810)
        Seriale.Offdat(6811)
        Seriale.Offdat(6812)
        Seriale.Offdat(6813)
        Seriale.Offdat(6814)
        Seriale.Offdat(6815)
        Seriale.Offdat(6816)
        Seriale.Offdat(6817)
        Seriale.Offdat(6818)
        Seriale.Offdat(6819)
        Seriale.Offdat(6820)
        Seriale.Offdat(6821)
        Seriale.Offdat(6822)
        Seriale.Offdat(6823)
        Seriale.Offdat(6824)
    End Sub


    Private Sub FrmTemperatura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tabs stay locked until LabelA_TextChanged has counted 18 updates, so nothing can be
        ' edited before the values are loaded.
        Me.TabControl1.Enabled = False
        ' A zero in Variabili.Slave for slave 2 or 3 disables that slave's switch, label and group
        ' box.
        If Variabili.Slave(2) = 0 Then
            Me.AxiSwitchToggleX1_2.Enabled = False
            Me.Label9.Enabled = False
            Me.GroupBox2.Enabled = False
        End If
        If Variabili.Slave(3) = 0 Then
            Me.AxiSwitchToggleX1_3.Enabled = False
            Me.Label10.Enabled = False
            Me.GroupBox3.Enabled = False
        End If
        Timer1.Enabled = True


        Call InitMessaggi()
        Me.TopMost = True
    End Sub

	Sub InitMessaggi()
		' VisualizzaMessaggi receives these controls in this order, together with Titolo(Me).
		Dim Elenco As New Collection
		Elenco.Add(TabControl1.TabPages(0))
		Elenco.Add(TabControl1.TabPages(1))
		Elenco.Add(TabControl1.TabPages(2))
		Elenco.Add(Label1_0)
		Elenco.Add(Label1_1)
		Elenco.Add(Label1_2)
		Elenco.Add(GroupBox4)
		Elenco.Add(Label2_11)
		Elenco.Add(Label2_12)
		Elenco.Add(Label1_34)
		Elenco.Add(Label8)
		Elenco.Add(Label9)
		Elenco.Add(Label10)
		Elenco.Add(GroupBox3)
		Elenco.Add(Label7)
		Elenco.Add(Label6)
		Elenco.Add(Label5)
		Elenco.Add(Label4)
		Elenco.Add(Label3)
		Elenco.Add(Label2)
		Elenco.Add(Label1)
		
		Dim i As Byte
		Call VisualizzaMessaggi(Elenco, Titolo(Me))
		
		
		' GroupBox2 and Label4_0–Label4_6 are kept out of the collection and take their texts
		' directly from columns 15–22 of Matrice's row for this form.
		i = NumForm(Me)
        GroupBox2.Text = Matrice(i, 15)
        Label4_0.Text = Matrice(i, 16)
        Label4_1.Text = Matrice(i, 17)
        Label4_2.Text = Matrice(i, 18)
        Label4_3.Text = Matrice(i, 19)
        Label4_4.Text = Matrice(i, 20)
        Label4_5.Text = Matrice(i, 21)
        Label4_6.Text = Matrice(i, 22)
	End Sub
	
	''' <summary>
	''' Counts handled updates in LabelA_TextChanged, and 18 is the number of addresses requested.
	''' Any address advances it, so repeated updates of one address count too, and it restarts from
	''' zero once the tabs unlock.
	''' </summary>
	Dim ap As Byte
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' sender is late-bound under Option Strict Off, and a disabled label is ignored.
        If sender.Enabled = False Then Exit Sub
        ' Holding NoWrite up while controls are set keeps the switch and scroll bar handlers from
        ' writing received values back.
        NoWrite = True
        Dim Ctr As Long
        Dim Num As Long
        ' Val gives 0 for non-numeric text, so an unparsable address matches no Case.
        Ctr = CLng(Val(Slabel0.Text))
        Num = CLng(Val(Slabel1.Text))

        Select Case Ctr
            Case 6807 'stato AbiTemp
                ' CByte raises an overflow outside 0–255. Bits 0–3 drive switches _0 to _3: Num 5
                ' (binary 0101) turns _0 and _2 on and _1 and _3 off.
                ABITEMP = CByte(Num)
                If (ABITEMP And 1) Then
                    AxiSwitchToggleX1_0.Active = True
                Else
                    AxiSwitchToggleX1_0.Active = False
                End If
                If (ABITEMP And 2) Then
                    AxiSwitchToggleX1_1.Active = True
                Else
                    AxiSwitchToggleX1_1.Active = False
                End If
                If (ABITEMP And 4) Then
                    AxiSwitchToggleX1_2.Active = True
                Else
                    AxiSwitchToggleX1_2.Active = False
                End If
                If (ABITEMP And 8) Then
                    AxiSwitchToggleX1_3.Active = True
                Else
                    AxiSwitchToggleX1_3.Active = False
                End If
            Case 6808 'temp caldaia cialde
                Call EditControl(TextBox1_0, HScrollBar1_0, Num, False, False)
            Case 6809 'temp caldaia solubili
                Call EditControl(TextBox1_1, HScrollBar1_1, Num, False, False)
            Case 6810 'temp cool unit
                Call EditControl(TextBox1_2, HScrollBar1_2, Num, True, False)
            Case 6811
                Call EditControl(TextBox2_0, HScrollBar2_0, Num, True, False)
            Case 6812
                Call EditControl(TextBox2_1, HScrollBar2_1, Num, False, False)
                ' The box then shows five less than the received value, for example 90 shows 85,
                ' replacing what EditControl wrote. Address 6819 does the same.
                TextBox2_1.Text = CStr(Num - 5)
            Case 6813
                Call EditControl(TextBox2_2, HScrollBar2_2, Num, True, False)
            Case 6814
                Call EditControl(TextBox2_3, HScrollBar2_3, Num, False, False)
            Case 6815
                Call EditControl(TextBox2_4, HScrollBar2_4, Num, False, False)
            Case 6816
                Call EditControl(TextBox2_5, HScrollBar2_5, Num, False, False)
            Case 6817
                Call EditControl(TextBox2_6, HScrollBar2_6, Num, False, False)
            Case 6818
                Call EditControl(TextBox3_0, HScrollBar3_0, Num, True, False)
            Case 6819
                Call EditControl(TextBox3_1, HScrollBar3_1, Num, False, False)
                TextBox3_1.Text = CStr(Num - 5)
            Case 6820
                Call EditControl(TextBox3_2, HScrollBar3_2, Num, True, False)
            Case 6821
                Call EditControl(TextBox3_3, HScrollBar3_3, Num, False, False)
            Case 6822
                Call EditControl(TextBox3_4, HScrollBar3_4, Num, False, False)
            Case 6823
                Call EditControl(TextBox3_5, HScrollBar3_5, Num, False, False)
            Case 6824
                Call EditControl(TextBox3_6, HScrollBar3_6, Num, False, False)
        End Select
        ' Re-enables writes only after every control for this update has been set.
        NoWrite = False
        ap = ap + 1
        If ap = 18 Then
            Me.TabControl1.Enabled = True
            ap = 0
        End If
    End Sub

    ''' <summary>
    ''' Setting or clearing a switch changes its bit in the shared ABITEMP, and the whole mask is
    ''' sent.
    ''' </summary>
    Private Sub Abilitazioni_OnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_0.OnChange, AxiSwitchToggleX1_1.OnChange, AxiSwitchToggleX1_2.OnChange, AxiSwitchToggleX1_3.OnChange
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Dim check As Boolean
        check = CBool(sender.Active)
        ' Indice is the name's text after the first underscore: "AxiSwitchToggleX1_2" gives "2",
        ' so bit value 4, and switching it on with ABITEMP 1 gives 5.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        If check = True Then
            ABITEMP = CByte(ABITEMP Or (2 ^ CInt(Indice)))
        Else
            ABITEMP = CByte(ABITEMP And Not (2 ^ CInt(Indice)))
        End If
        ' 6807 is the address read back and 6825 is its paired write address.
        Nadd = 6807 : NaddR = 6825
        Call WriteControl(Nadd, NaddR, ABITEMP)
    End Sub

    ''' <summary>
    ''' For slave 1's bars, the name suffix selects the address pair and the bar's value is sent:
    ''' HScrollBar1_1 maps to read 6809 and write 6827.
    ''' </summary>
    Private Sub TempSLAVE1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' The suffix is matched against Cases 0–2, and a suffix matching none leaves the shared
        ' Nadd and NaddR as they were last set.
        Select Case Indice
            Case 0
                Nadd = 6808 : NaddR = 6826
            Case 1
                Nadd = 6809 : NaddR = 6827
            Case 2
                Nadd = 6810 : NaddR = 6828
        End Select
        Call WriteControl(Nadd, NaddR, CLng(Valore))
    End Sub
    ''' <summary>
    ''' Slave 2's seven bars map suffix n to read address 6811+n. Write addresses run 6830–6835 for
    ''' suffixes 1–6, and suffix 0 uses 10229.
    ''' </summary>
    Private Sub TempSLAVE2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2_0.ValueChanged, _
    HScrollBar2_1.ValueChanged, _
    HScrollBar2_2.ValueChanged, _
    HScrollBar2_3.ValueChanged, _
    HScrollBar2_4.ValueChanged, _
    HScrollBar2_5.ValueChanged, _
    HScrollBar2_6.ValueChanged
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Select Case Indice
            Case 0
                Nadd = 6811 : NaddR = 10229
            Case 1
                Nadd = 6812 : NaddR = 6830
            Case 2
                Nadd = 6813 : NaddR = 6831
            Case 3
                Nadd = 6814 : NaddR = 6832
            Case 4
                Nadd = 6815 : NaddR = 6833
            Case 5
                Nadd = 6816 : NaddR = 6834
            Case 6
                Nadd = 6817 : NaddR = 6835
        End Select
        Call WriteControl(Nadd, NaddR, CLng(Valore))
    End Sub
    ''' <summary>
    ''' Slave 3's bars map suffix n to read 6818+n and write 6836+n, so HScrollBar3_4 maps to 6822
    ''' and 6840.
    ''' </summary>
    Private Sub TempSLAVE3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    HScrollBar3_0.ValueChanged, _
    HScrollBar3_1.ValueChanged, _
    HScrollBar3_2.ValueChanged, _
    HScrollBar3_3.ValueChanged, _
    HScrollBar3_4.ValueChanged, _
    HScrollBar3_5.ValueChanged, _
    HScrollBar3_6.ValueChanged
        If NoWrite = True Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Select Case Indice
            Case 0
                Nadd = 6818 : NaddR = 6836
            Case 1
                Nadd = 6819 : NaddR = 6837
            Case 2
                Nadd = 6820 : NaddR = 6838
            Case 3
                Nadd = 6821 : NaddR = 6839
            Case 4
                Nadd = 6822 : NaddR = 6840
            Case 5
                Nadd = 6823 : NaddR = 6841
            Case 6
                Nadd = 6824 : NaddR = 6842
        End Select
        Call WriteControl(Nadd, NaddR, CLng(Valore))
    End Sub

End Class
