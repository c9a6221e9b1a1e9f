' Edits coin and banknote settings held at numbered addresses, using sixteen scroll bars and
' sixteen toggle switches per group. Scroll bars write an offset value to addresses 6642–6657 for
' coins and 6676–6691 for banknotes. Switches set or clear bits in the masks ABIMONETA and
' ABIBANCONOTE, which are written to 6674 and 6708. Load disables both group boxes and starts
' Timer1, whose tick calls Seriale.Ondat on address 50 and all of those addresses, and FormClosed
' calls Offdat on the same set. Every handler takes its control's index from the text after the
' underscore in the control's name, and the write handlers do nothing while NoWrite is set.
Partial Public Class FrmMoneteBanconote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Address picks the mask and group box, and any value other than 6674 or 6708 changes nothing.
    ''' Each scroll bar or text box is enabled only when its indexed bit is set, so HScrollBar1_3 is
    ''' enabled when ABIMONETA has bit 3 (value 8) set. Other control types keep their state.
    ''' </summary>
    Private Sub EnableComponent(ByVal Address As Object)
        Dim Componente As Control
        Select Case Address
            Case 6674
                For Each Componente In GroupBox1.Controls()
                    If TypeOf Componente Is HScrollBar Then
                        Nome = CType(Componente, HScrollBar).Name
                        ' The name must have a numeric suffix after its first underscore. For
                        ' "HScrollBar1_12", InStr gives 12 and Len gives 14, so Mid(Nome, 13, 2)
                        ' returns "12".
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
                        ' A nonzero result from And counts as True, so only the tested bit decides
                        ' the state.
                        If ABIMONETA And (2 ^ CInt(Indice)) Then
                            CType(Componente, HScrollBar).Enabled = True
                        Else
                            CType(Componente, HScrollBar).Enabled = False
                        End If
                    ElseIf TypeOf Componente Is TextBox Then
                        Nome = CType(Componente, TextBox).Name
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
                        If ABIMONETA And (2 ^ CInt(Indice)) Then
                            CType(Componente, TextBox).Enabled = True
                        Else
                            CType(Componente, TextBox).Enabled = False
                        End If
                    End If
                Next
            ' This is the banknote case, which applies the same bit test to GroupBox2 using
            ' ABIBANCONOTE.
            Case 6708
                For Each Componente In GroupBox2.Controls()
                    If TypeOf Componente Is HScrollBar Then
                        Nome = CType(Componente, HScrollBar).Name
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
                        If ABIBANCONOTE And (2 ^ CInt(Indice)) Then
                            CType(Componente, HScrollBar).Enabled = True
                        Else
                            CType(Componente, HScrollBar).Enabled = False
                        End If
                    ElseIf TypeOf Componente Is TextBox Then
                        Nome = CType(Componente, TextBox).Name
                        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
                        If ABIBANCONOTE And (2 ^ CInt(Indice)) Then
                            CType(Componente, TextBox).Enabled = True
                        Else
                            CType(Componente, TextBox).Enabled = False
                        End If
                    End If
                Next
        End Select
    End Sub

    Private Sub AbilitazioniMONETE_OnChange(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles AxiSwitchToggleX1_15.OnChange, AxiSwitchToggleX1_14.OnChange, AxiSwitchToggleX1_13.OnChange, AxiSwitchToggleX1_12.OnChange, AxiSwitchToggleX1_11.OnChange, AxiSwitchToggleX1_10.OnChange, AxiSwitchToggleX1_9.OnChange, AxiSwitchToggleX1_8.OnChange, AxiSwitchToggleX1_7.OnChange, AxiSwitchToggleX1_6.OnChange, AxiSwitchToggleX1_5.OnChange, AxiSwitchToggleX1_4.OnChange, AxiSwitchToggleX1_3.OnChange, AxiSwitchToggleX1_2.OnChange, AxiSwitchToggleX1_1.OnChange, AxiSwitchToggleX1_0.OnChange
        ' While NoWrite is set, toggling a switch leaves both the mask and the device untouched.
        If NoWrite Then Exit Sub
        Nome = sender.Name()
        Dim Stato As Boolean = sender.Active
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        If Stato = True Then
            ' Turning AxiSwitchToggleX1_5 on ORs in 32. Turning it off ANDs with Not 32, which
            ' clears only bit 5 and keeps the other bits.
            ABIMONETA = ABIMONETA Or (2 ^ CInt(Indice))
        Else
            ABIMONETA = ABIMONETA And (Not 2 ^ CInt(Indice))
        End If
        ' The whole coin mask is written at once through the address pair 6674/6675.
        NAdd = 6674
        NAddR = 6675
        Routine.WriteControl(NAdd, NAddR, ABIMONETA)
    End Sub

    Private Sub AbilitazioniBANCONOTE_OnChange(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) Handles AxiSwitchToggleX2_15.OnChange, AxiSwitchToggleX2_14.OnChange, AxiSwitchToggleX2_13.OnChange, AxiSwitchToggleX2_12.OnChange, AxiSwitchToggleX2_11.OnChange, AxiSwitchToggleX2_10.OnChange, AxiSwitchToggleX2_9.OnChange, AxiSwitchToggleX2_8.OnChange, AxiSwitchToggleX2_7.OnChange, AxiSwitchToggleX2_6.OnChange, AxiSwitchToggleX2_5.OnChange, AxiSwitchToggleX2_4.OnChange, AxiSwitchToggleX2_3.OnChange, AxiSwitchToggleX2_2.OnChange, AxiSwitchToggleX2_1.OnChange, AxiSwitchToggleX2_0.OnChange
        If NoWrite Then Exit Sub
        Nome = sender.Name()
        Dim Stato As Boolean = sender.Active
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        If Stato = True Then
            ABIBANCONOTE = ABIBANCONOTE Or (2 ^ CInt(Indice))
        Else
            ABIBANCONOTE = ABIBANCONOTE And (Not 2 ^ CInt(Indice))
        End If
        ' The banknote mask uses the address pair 6708/6709.
        NAdd = 6708
        NAddR = 6709
        Routine.WriteControl(NAdd, NAddR, ABIBANCONOTE)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is disabled first, so the Ondat calls run once for each time Load starts it.
        Timer1.Enabled = False
        ' The order is address 50, the coin values 6642–6657, the coin mask 6674, the banknote
        ' values 6676–6691, then the banknote mask 6708.
        Seriale.Ondat(50)
        For i As Integer = 0 To 15
            Seriale.Ondat(6642 + i)
        Next
        Seriale.Ondat(6674)
        For i As Integer = 0 To 15
            Seriale.Ondat(6676 + i)
        Next
        Seriale.Ondat(6708)
    End Sub

    Private Sub FrmMoneteBanconote_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' These calls cover exactly the addresses passed to Ondat in Timer1_Tick.
        Seriale.Offdat(50)
        For i As Integer = 0 To 15
            Seriale.Offdat(6642 + i)
        Next
        Seriale.Offdat(6674)
        For i As Integer = 0 To 15
            Seriale.Offdat(6676 + i)
        Next
        Seriale.Offdat(6708)
    End Sub

    Private Sub FrmMoneteBanconote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Componente As Control
        ' Every control in both boxes stays disabled until something re-enables it, for example
        ' EnableComponent.
        For Each Componente In GroupBox1.Controls()
            Componente.Enabled = False
        Next
        For Each Componente In GroupBox2.Controls()
            Componente.Enabled = False
        Next
        Prima = True
        Timer1.Enabled = True
        InitMessaggi()
        TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim ArrComponenti As New Collection
        ArrComponenti.Add(GroupBox1)
        ArrComponenti.Add(GroupBox2)
        Dim IndForm As Byte
        ' Both group boxes go to VisualizzaMessaggi with the form title. The labels read columns 4
        ' to 6 of the NumForm(Me) row of Matrice, and each text is shared by a pair of labels.
        VisualizzaMessaggi(ArrComponenti, Titolo(Me))
        IndForm = NumForm(Me)
        Label3.Text = Matrice(IndForm, 4)
        Label4.Text = Matrice(IndForm, 4)
        Label12.Text = Matrice(IndForm, 5)
        Label1.Text = Matrice(IndForm, 5)
        Label11.Text = Matrice(IndForm, 6)
        Label2.Text = Matrice(IndForm, 6)
    End Sub

    Private Sub Monete_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1_15.ValueChanged, HScrollBar1_14.ValueChanged, HScrollBar1_13.ValueChanged, HScrollBar1_12.ValueChanged, HScrollBar1_11.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_9.ValueChanged, HScrollBar1_8.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_5.ValueChanged, HScrollBar1_4.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_0.ValueChanged
        If NoWrite Then Exit Sub

        ' SetScroll runs before Value is read, so the value sent is the one read after that call.
        SetScroll(sender, 100)
        Nome = sender.Name()
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' The value is offset by &H8000, so 250 becomes 250 + 32768 = 33018 (&H80FA). NumAppo is a
        ' Long, which keeps the sum from overflowing a 16-bit type.
        Dim NumAppo As Long = Valore + &H8000
        ' The second address is always 16 above the first, so index 3 gives NAdd 6645 and NAddR
        ' 6661.
        NAdd = 6642 + CInt(Indice)
        NAddR = 6658 + CInt(Indice)
        Routine.WriteControl(NAdd, NAddR, NumAppo)
    End Sub

    Private Sub Banconote_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2_15.ValueChanged, HScrollBar2_14.ValueChanged, HScrollBar2_13.ValueChanged, HScrollBar2_12.ValueChanged, HScrollBar2_11.ValueChanged, HScrollBar2_10.ValueChanged, HScrollBar2_9.ValueChanged, HScrollBar2_8.ValueChanged, HScrollBar2_7.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_0.ValueChanged
        If NoWrite Then Exit Sub

        SetScroll(sender, 100)
        Nome = sender.Name()
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Dim NumAppo As Long = Valore + &H8000
        ' The banknote addresses start at 6676 and 6692, so index 15 gives 6691 and 6707.
        NAdd = 6676 + CInt(Indice)
        NAddR = 6692 + CInt(Indice)
        Routine.WriteControl(NAdd, NAddR, NumAppo)
    End Sub
End Class
