' Backs a form that shows the parameters of group 22 in FullCtr controls and writes any change
' back. makeList pairs each control with a parameter ID in ListPar and hooks its ValueChanged
' event. Timer1_Tick reads the group once, loads every control through setNumeric and enables or
' disables the form depending on the read result. OnInit stays True until loading ends, so
' FullCtr_ValueChanged ignores the changes the load itself causes and only writes edits made
' afterwards, through writeNumeric.
Imports System.Collections
Imports System.Windows.Forms

Partial Public Class FrmAssPSFA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds ListPar with 72 entries, all in group 22. Within each block of ten,
    ''' FullCtrN1..FullCtrN9 come first and FullCtrN0 comes last, so the N0 control takes the
    ''' block's highest ID. For example, FullCtr11 gets ID 0, FullCtr19 gets ID 8, FullCtr10 gets ID
    ''' 9, FullCtr21 gets ID 10 and FullCtr70 gets ID 69.
    ''' </summary>
    Private Sub makeList()
        Dim ns As Int32 = 0
        ListPar.Add(makePar(Me.FullCtr11, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr12, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr13, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr14, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr15, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr16, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr17, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr18, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr19, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr10, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr21, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr22, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr23, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr24, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr25, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr26, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr27, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr28, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr29, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr20, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr31, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr32, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr33, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr34, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr35, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr36, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr37, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr38, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr39, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr30, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr41, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr42, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr43, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr44, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr45, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr46, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr47, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr48, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr49, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr40, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr51, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr52, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr53, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr54, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr55, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr56, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr57, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr58, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr59, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr50, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr61, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr62, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr63, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr64, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr65, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr66, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr67, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr68, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr69, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr60, 22, 0 + ns)): ns += 1

        ListPar.Add(makePar(Me.FullCtr71, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr72, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr73, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr74, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr75, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr76, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr77, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr78, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr79, 22, 0 + ns)): ns += 1
        ListPar.Add(makePar(Me.FullCtr70, 22, 0 + ns)): ns += 1

        ' The running counter ends at 70, but these two entries use fixed IDs 88 and 89, so IDs 70
        ' to 87 have no control.
        ListPar.Add(makePar(Me.FullCtr80, 22, 88))
        ListPar.Add(makePar(Me.FullCtr81, 22, 89))

        ' Every entry shares one handler, which finds its parameter again through ListPar, so a
        ' control missing from the list gets no write-back.
        For Each par As Costanti.Par In ListPar
            AddHandler par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

    ''' <summary>
    ''' Labels are first refreshed by AggiornaLabel, then each Label directly inside GroupBox1 gets
    ''' a space and its TabIndex appended, e.g. "Speed" with TabIndex 12 becomes "Speed 12". The
    ''' text and tabindex members are reached late-bound through Object. Each call appends the
    ''' number again.
    ''' </summary>
    Public Sub InitMessaggi()
        AggiornaLabel(Me)

        For Each a As Object In Me.GroupBox1.Controls
            If TypeOf (a) Is Label Then
                With a
                    .text = .text & " " + CStr(a.tabindex)
                End With
            End If
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy, the tick returns before Timer1 is disabled, so the read is retried on the
        ' next tick.
        If busy Then Exit Sub
        ' The timer is switched off before reading, so the group is loaded only once.
        Timer1.Enabled = False
        If ReadGroup(22, True) Then  '<---- Gruppo
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' OnInit is cleared only after loadValues has run. Clearing it earlier would make each
        ' value set during loading raise FullCtr_ValueChanged and write it straight back.
        OnInit = False
    End Sub

    ''' <summary>
    ''' Only the form's top-level controls are toggled. Controls inside containers follow their
    ''' parent's Enabled state.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim ctr As Control
        For Each ctr In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub

    ''' <summary>
    ''' Fills each control from its group and ID in ListPar order. This runs while OnInit is still
    ''' True.
    ''' </summary>
    Private Sub loadValues()
        Dim par As Costanti.Par
        For Each par In ListPar
            setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next
    End Sub

    ''' <summary>
    ''' Writes a user edit of one FullCtr back to its group and ID. The sender is matched to its
    ''' ListPar entry with getPar.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim par As Costanti.Par = getPar(Me.ListPar, CType(sender, FullCtr))
        writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub

End Class
