' Turns operator changes on toggles, scroll bars and radio buttons into WriteControl calls, each
' carrying a pair of numeric addresses and a value, and polls the same addresses through Ondat
' from a one-shot timer. Every handler finds a control's position from the text after the
' underscore in its name, then maps it to NAdd (6260–6310 or 6592–6599) and NAddR, which for most
' handlers sits 51 above NAdd. The handlers share the Nome, Valore, Indice, NAdd and NAddR
' variables and do nothing while NoWrite is True. EnableEV and DisableEV switch between two
' opposite sets of enabled controls.
Partial Public Class FrmConfCaldo
    Inherits System.Windows.Forms.Form

    Private d As Byte
#Region "Abilitazione EV"
    ''' <summary>
    ''' Disables both TextBox8/HScrollBar8 pairs and enables, in GroupBox2, 3, 4, 5 and 7, each
    ''' HScrollBar whose name ends in _0; other scroll bars in those boxes keep their current state.
    ''' </summary>
    Private Sub EnableEV()
        TextBox8_0.Enabled = False
        HScrollBar8_0.Enabled = False
        TextBox8_1.Enabled = False
        HScrollBar8_1.Enabled = False
        ' Turns off the Windows Forms check for cross-thread control access; each later loop sets
        ' it to False again.
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto As Control
        For Each oggetto In GroupBox2.Controls
            ' Takes everything after the first underscore: for "HScrollBar2_0", InStr gives 12 and
            ' Len gives 13, so Mid(name, 13, 1) returns "0". A name with no underscore makes InStr
            ' return 0, and Mid then returns the whole name.
            indice = Mid(oggetto.Name, InStr(oggetto.Name, "_") + 1, Len(oggetto.Name) - InStr(oggetto.Name, "_"))
            ' Only scroll bars are switched; text boxes in the same group keep their state even
            ' when their suffix is 0.
            If TypeOf oggetto Is HScrollBar Then
                If indice = "0" Then
                    oggetto.Enabled = True
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto1 As Control
        For Each oggetto1 In GroupBox3.Controls
            indice = Mid(oggetto1.Name, InStr(oggetto1.Name, "_") + 1, Len(oggetto1.Name) - InStr(oggetto1.Name, "_"))
            If TypeOf oggetto1 Is HScrollBar Then
                If indice = "0" Then
                    oggetto1.Enabled = True
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto2 As Control
        For Each oggetto2 In GroupBox4.Controls
            indice = Mid(oggetto2.Name, InStr(oggetto2.Name, "_") + 1, Len(oggetto2.Name) - InStr(oggetto2.Name, "_"))
            If TypeOf oggetto2 Is HScrollBar Then
                If indice = "0" Then
                    oggetto2.Enabled = True
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto3 As Control
        For Each oggetto3 In GroupBox5.Controls
            indice = Mid(oggetto3.Name, InStr(oggetto3.Name, "_") + 1, Len(oggetto3.Name) - InStr(oggetto3.Name, "_"))
            If TypeOf oggetto3 Is HScrollBar Then
                If indice = "0" Then
                    oggetto3.Enabled = True
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto4 As Control
        For Each oggetto4 In GroupBox7.Controls
            indice = Mid(oggetto4.Name, InStr(oggetto4.Name, "_") + 1, Len(oggetto4.Name) - InStr(oggetto4.Name, "_"))
            If TypeOf oggetto4 Is HScrollBar Then
                If indice = "0" Then
                    oggetto4.Enabled = True
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Mirror of EnableEV: re-enables both TextBox8/HScrollBar8 pairs and disables the _0 scroll
    ''' bar in each of the five group boxes, so each of the two methods undoes the other.
    ''' </summary>
    Private Sub DisableEV()
        TextBox8_0.Enabled = True
        HScrollBar8_0.Enabled = True
        TextBox8_1.Enabled = True
        HScrollBar8_1.Enabled = True
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto As Control
        For Each oggetto In GroupBox2.Controls
            indice = Mid(oggetto.Name, InStr(oggetto.Name, "_") + 1, Len(oggetto.Name) - InStr(oggetto.Name, "_"))
            If TypeOf oggetto Is HScrollBar Then
                If indice = "0" Then
                    oggetto.Enabled = False
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto1 As Control
        For Each oggetto1 In GroupBox3.Controls
            indice = Mid(oggetto1.Name, InStr(oggetto1.Name, "_") + 1, Len(oggetto1.Name) - InStr(oggetto1.Name, "_"))
            If TypeOf oggetto1 Is HScrollBar Then
                If indice = "0" Then
                    oggetto1.Enabled = False
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto2 As Control
        For Each oggetto2 In GroupBox4.Controls
            indice = Mid(oggetto2.Name, InStr(oggetto2.Name, "_") + 1, Len(oggetto2.Name) - InStr(oggetto2.Name, "_"))
            If TypeOf oggetto2 Is HScrollBar Then
                If indice = "0" Then
                    oggetto2.Enabled = False
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto3 As Control
        For Each oggetto3 In GroupBox5.Controls
            indice = Mid(oggetto3.Name, InStr(oggetto3.Name, "_") + 1, Len(oggetto3.Name) - InStr(oggetto3.Name, "_"))
            If TypeOf oggetto3 Is HScrollBar Then
                If indice = "0" Then
                    oggetto3.Enabled = False
                End If
            End If
        Next
        Control.CheckForIllegalCrossThreadCalls = False
        Dim oggetto4 As Control
        For Each oggetto4 In GroupBox7.Controls
            indice = Mid(oggetto4.Name, InStr(oggetto4.Name, "_") + 1, Len(oggetto4.Name) - InStr(oggetto4.Name, "_"))
            If TypeOf oggetto4 Is HScrollBar Then
                If indice = "0" Then
                    oggetto4.Enabled = False
                End If
            End If
        Next

    End Sub

#End Region
#Region "Gestione Scrittore EV"
    ''' <summary>
    ''' Keeps one value, ABIMACC1S1, in which bit n follows the state of AxiSwitchToggleX2_n, and
    ''' sends the whole value after every change.
    ''' </summary>
    Private Sub AbilitazioniONE_OnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxiSwitchToggleX2_0.OnChange, _
        AxiSwitchToggleX2_1.OnChange, AxiSwitchToggleX2_2.OnChange, AxiSwitchToggleX2_3.OnChange, AxiSwitchToggleX2_4.OnChange, AxiSwitchToggleX2_5.OnChange, AxiSwitchToggleX2_6.OnChange, AxiSwitchToggleX2_7.OnChange
        ' While NoWrite is True, changes to these controls produce no WriteControl call.
        If NoWrite Then Exit Sub
        Nome = sender.Name
        ' sender is late-bound; Active is read as the toggle's new state.
        Dim ValoreEV As Boolean = sender.Active
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        If ValoreEV Then
            ' Sets bit Indice: for AxiSwitchToggleX2_3, 2 ^ 3 = 8, so a value of 5 becomes 13.
            ABIMACC1S1 = ABIMACC1S1 Or (2 ^ CInt(Indice))
        Else
            ' Clears the same bit with And Not; with bit 3 cleared, 13 goes back to 5.
            ABIMACC1S1 = ABIMACC1S1 And Not (2 ^ CInt(Indice))
        End If

        ' All eight toggles share this one address pair, so it gets the full set of bits, not just
        ' the one that changed.
        NAdd = 6262
        NAddR = 6313
        WriteControl(NAdd, NAddR, ABIMACC1S1)
    End Sub
#End Region
#Region "Gestione Configurazione Caldaia"
    ''' <summary>
    ''' Four scroll bars, each with its own pair: index n goes to 6265+n and 6316+n, spelled out
    ''' case by case.
    ''' </summary>
    Private Sub Configurazione_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1_0.ValueChanged, HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' Indice is a string matched against numeric cases, so "0" matches Case 0.
        Select Case Indice
            Case 0
                NAdd = 6265
                NAddR = 6316
            Case 1
                NAdd = 6266
                NAddR = 6317
            Case 2
                NAdd = 6267
                NAddR = 6318
            Case 3
                NAdd = 6268
                NAddR = 6319
        End Select

        WriteControl(NAdd, NAddR, Valore)

    End Sub
    ''' <summary>
    ''' The four radio buttons choose one value, 0 to 3, that is written to the pair 6260/6311.
    ''' </summary>
    Private Sub Caldaia1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged

        If NoWrite Then Exit Sub
        Nome = sender.Name

        ' The button is found by its full name, so renaming a button in the designer stops it from
        ' matching any case here.
        Select Case Nome
            Case "RadioButton1"
                Valore = 0
            Case "RadioButton2"
                Valore = 1
            Case "RadioButton3"
                Valore = 2
            Case "RadioButton4"
                Valore = 3
        End Select

        NAdd = 6260
        NAddR = 6311
        WriteControl(NAdd, NAddR, Valore)

    End Sub
    ''' <summary>
    ''' This group maps to 0, 2 and 3 at 6261/6312; no button here produces 1.
    ''' </summary>
    Private Sub Caldaia2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Select Case Nome
            Case "RadioButton5"
                Valore = 0
            Case "RadioButton6"
                Valore = 2
            Case "RadioButton7"
                Valore = 3

        End Select

        NAdd = 6261
        NAddR = 6312
        WriteControl(NAdd, NAddR, Valore)

    End Sub

    ''' <summary>
    ''' HScrollBar2_n writes to 6279+n and 6330+n; for example, HScrollBar2_5 goes to 6284 and 6335,
    ''' so the eight bars fill 6279–6286.
    ''' </summary>
    Private Sub PrimaPolvere_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar2_0.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, HScrollBar2_4.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_7.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        NAdd = 6279 + CInt(Indice)
        NAddR = 6330 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)

    End Sub
    ''' <summary>
    ''' Same pattern offset by 10: HScrollBar3_n writes to 6289+n and 6340+n, covering 6289–6296.
    ''' </summary>
    Private Sub SecondaPolvere_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar3_0.ValueChanged, HScrollBar3_1.ValueChanged, HScrollBar3_2.ValueChanged, HScrollBar3_3.ValueChanged, HScrollBar3_4.ValueChanged, HScrollBar3_5.ValueChanged, HScrollBar3_6.ValueChanged, HScrollBar3_7.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        NAdd = 6289 + CInt(Indice)
        NAddR = 6340 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)

    End Sub
    ''' <summary>
    ''' HScrollBar4_n writes to 6299+n and 6350+n, covering 6299–6306.
    ''' </summary>
    Private Sub TerzaPolvere_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar4_0.ValueChanged, HScrollBar4_1.ValueChanged, HScrollBar4_2.ValueChanged, HScrollBar4_3.ValueChanged, HScrollBar4_4.ValueChanged, HScrollBar4_5.ValueChanged, HScrollBar4_6.ValueChanged, HScrollBar4_7.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        NAdd = 6299 + CInt(Indice)
        NAddR = 6350 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)

    End Sub
    ''' <summary>
    ''' HScrollBar5_n writes to 6269+n and 6320+n, covering 6269–6276, just after the four pairs set
    ''' by Configurazione_ValueChanged.
    ''' </summary>
    Private Sub Mixer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar5_0.ValueChanged, HScrollBar5_1.ValueChanged, HScrollBar5_2.ValueChanged, HScrollBar5_3.ValueChanged, HScrollBar5_4.ValueChanged, HScrollBar5_5.ValueChanged, HScrollBar5_6.ValueChanged, HScrollBar5_7.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        NAdd = 6269 + CInt(Indice)
        NAddR = 6320 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)

    End Sub

    ''' <summary>
    ''' Here the second address is only 8 above the first: HScrollBar7_n writes to 6592+n and
    ''' 6600+n, so the two ranges, 6592–6599 and 6600–6607, are adjacent.
    ''' </summary>
    Private Sub TempoPausa_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar7_0.ValueChanged, HScrollBar7_1.ValueChanged, HScrollBar7_2.ValueChanged, HScrollBar7_3.ValueChanged, HScrollBar7_4.ValueChanged, HScrollBar7_5.ValueChanged, HScrollBar7_6.ValueChanged, HScrollBar7_7.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        NAdd = 6592 + CInt(Indice)
        NAddR = 6600 + CInt(Indice)
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    ''' <summary>
    ''' These two scroll bars are the ones EnableEV disables and DisableEV re-enables; index 0 maps
    ''' to 6309/6360 and index 1 to 6310/6361.
    ''' </summary>
    Private Sub TempoPompa_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar8_0.ValueChanged, HScrollBar8_1.ValueChanged
        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        Select Case Indice
            Case 0
                NAdd = 6309
                NAddR = 6360
            Case 1
                NAdd = 6310
                NAddR = 6361
        End Select

        WriteControl(NAdd, NAddR, Valore)
    End Sub
#End Region


    ''' <summary>
    ''' Calls Ondat once for each NAdd used by the handlers in this file, plus 6263 and 6264. The
    ''' NAddR addresses are not passed to Ondat.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Prima is set before the first Ondat call, so it is already True for every call in this
        ' tick.
        Prima = True
        Ondat(6260)
        Ondat(6261)
        Ondat(6262)
        Ondat(6263)
        ' 6263 and 6264 are polled here even though no handler in this file writes to them.
        Ondat(6264)
        Ondat(6265)
        Ondat(6266)
        Ondat(6267)
        Ondat(6268)
        ' Each pass covers index n of the five eight-bar groups, in the same order as their
        ' handlers: 6269, 6279, 6289, 6299 and 6592 plus n.
        For indice As Byte = 0 To 7
            Ondat(6269 + indice)
            Ondat(6279 + indice)
            Ondat(6289 + indice)
            Ondat(6299 + indice)

            Ondat(6592 + indice)
        Next
        Ondat(6309)
        Ondat(6310)

        ' Stopping the timer inside its own tick makes the poll run once for each time Timer1 is
        ' enabled.
        Timer1.Enabled = False
    End Sub
End Class
