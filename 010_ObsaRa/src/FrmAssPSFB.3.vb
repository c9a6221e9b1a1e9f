' Binds a grid of numeric FullCtr controls on this form to parameters of group 23 and keeps them
' in step with it. makeList pairs each control with a parameter ID in ListPar and hooks its
' ValueChanged event. Timer1_Tick then reads the group, copies the values into the controls and
' enables or disables the form. After that, each edit the user makes is written straight back
' through writeNumeric. The shared OnInit flag keeps the values loaded by the timer from being
' written back as if they were edits.
Partial Public Class FrmAssPSFB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the controls in seven rows of ten. Within a row the order is FullCtrN1 to FullCtrN9,
    ''' then FullCtrN0, and IDs run on across rows, so FullCtr11 gets ID 0, FullCtr10 gets 9,
    ''' FullCtr21 gets 10 and FullCtr70 gets 69. Each entry is added once, so calling this again
    ''' would duplicate entries and attach a second handler to every control.
    ''' </summary>
    Private Sub makeList()
        ' Running parameter ID. After the seventy row entries it equals 70.
        Dim Inc As Integer = 0
        ListPar.Add(makePar(FullCtr11, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr12, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr13, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr14, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr15, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr16, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr17, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr18, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr19, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr10, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr21, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr22, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr23, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr24, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr25, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr26, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr27, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr28, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr29, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr20, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr31, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr32, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr33, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr34, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr35, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr36, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr37, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr38, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr39, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr30, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr41, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr42, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr43, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr44, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr45, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr46, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr47, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr48, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr49, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr40, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr51, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr52, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr53, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr54, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr55, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr56, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr57, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr58, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr59, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr50, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr61, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr62, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr63, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr64, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr65, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr66, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr67, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr68, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr69, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr60, 23, 0 + Inc)) : Inc += 1

        ListPar.Add(makePar(FullCtr71, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr72, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr73, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr74, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr75, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr76, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr77, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr78, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr79, 23, 0 + Inc)) : Inc += 1
        ListPar.Add(makePar(FullCtr70, 23, 0 + Inc)) : Inc += 1

        ' These two are not numbered from the counter. They take the fixed IDs 88 and 89, so IDs
        ' 70 to 87 have no control on this form.
        ListPar.Add(makePar(FullCtr80, 23, 88))
        ListPar.Add(makePar(FullCtr81, 23, 89))

        ' Handlers are attached only after the whole list is built, so any control that raises
        ' ValueChanged can be found in ListPar.
        For Each Par As Costanti.Par In ListPar
            AddHandler Par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next Par
    End Sub

    ''' <summary>
    ''' Runs AggiornaLabel on the form first. Then it appends a space and the TabIndex to the text
    ''' of each Label that sits directly in GroupBox1, so calling it twice appends the number twice.
    ''' </summary>
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
        For Each ctr In GroupBox1.Controls
            If TypeOf ctr Is Label Then
                Dim lbl As Object = ctr
                lbl.text &= " " & CStr(ctr.tabindex)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Acts as a one-shot deferred load.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy is set the timer stays enabled, so the load is simply retried on a later
        ' tick.
        If busy Then
            Exit Sub
        End If
        ' Disabled before reading, so the load runs at most once per enabling of the timer.
        Timer1.Enabled = False

        ' If group 23 can't be read, the controls stay locked instead of showing stale values.
        If ReadGroup(23, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared only after loadValues, so the ValueChanged events raised while the controls are
        ' filled are ignored and nothing is written back.
        OnInit = False
    End Sub

    ''' <summary>
    ''' Touches only the form's top-level controls. Controls inside containers such as GroupBox1
    ''' follow their parent's Enabled state.
    ''' </summary>
    Private Sub EnabComp(ByVal flag As Boolean)
        For Each ctr As Control In Me.Controls
            ctr.Enabled = flag
        Next
    End Sub

    ''' <summary>
    ''' Pushes the stored value of each listed parameter into its control through setNumeric, in
    ''' list order.
    ''' </summary>
    Private Sub loadValues()
        For Each Par As Costanti.Par In ListPar
            setNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
        Next
    End Sub

    ''' <summary>
    ''' Shared handler for every control in ListPar. Each edit is written at once, one parameter at
    ''' a time.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub

        ' The sender must be a FullCtr held in ListPar. getPar maps it back to the group and ID it
        ' was paired with in makeList.
        Dim P As Costanti.Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(P.Controllo, P.Gruppo, P.IDPar)
    End Sub

End Class
