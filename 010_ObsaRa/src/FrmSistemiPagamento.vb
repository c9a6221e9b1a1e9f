' Settings form that edits parameters held in groups 4, 5 and 0 of the shared parameter store: it
' reads them with ReadGroup and ListVal and writes them back with writePar and writeNumeric. On
' load it pairs each numeric control with a (group, ID) in ListPar and localizes the labels. A
' one-shot timer then waits until busy is clear, reads the three groups, fills every control and
' applies the mode-dependent enabling through refreshDati. Checkbox groups are mirrored as
' bitmasks in the abi fields, and each click rewrites the whole mask, so bits with no checkbox
' keep their stored value.
Option Explicit On

Public Class FrmSistemiPagamento
    Implements Upgradable

    ''' <summary>
    ''' Each entry is a Par holding a numeric control plus its group and parameter ID; loadValues
    ''' reads through it and FullCtr_ValueChanged finds the sender in it.
    ''' </summary>
    Private ListPar As New ArrayList
    ''' <summary>
    ''' Starts True so that the checkbox, combo and numeric change handlers ignore the values the
    ''' form sets while filling itself; the first timer tick clears it.
    ''' </summary>
    Private OnInit As Boolean = True

    ''' <summary>
    ''' Cached copies of bitmask parameters: abi1 is (4,3), abi2 is (4,8), abiEx is (4,9), abi3 is
    ''' (5,3) and abi4 is (0,2). Handlers change one bit and write the whole value back.
    ''' </summary>
    Private abi1, abi2, abiEx As Byte
    ''' <summary>
    ''' Integer rather than Byte because bit 512 is used, which is outside the Byte range.
    ''' </summary>
    Private abi3 As Integer
    Private abi4 As Byte

    ''' <summary>
    ''' makeList must run before the timer starts, because loadValues and the ValueChanged wiring
    ''' both depend on ListPar being filled.
    ''' </summary>
    Private Sub FrmSistemiPagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm

        makeList()

        InitMessaggi()
        ' Values are not read here but on the first tick that finds busy clear.
        Timer1.Enabled = True

    End Sub
    Public Sub InitMessaggi()

        Dim i As Byte

        LingueAndCOM.AggiornaLabel(Me)
        ' Appends a number to each localized label text, for example label text plus " 1".
        Label7.Text &= " 1"
        Label6.Text &= " 2"
        Label5.Text &= " 3"
        Label10.Text &= " 4"
        Label9.Text &= " 5"
        Label8.Text &= " 6"

        ' Replaces the five existing items in place, so ComboBox1 must already hold at least five
        ' entries. Their texts come from lista at the form's start index plus 30 to 34.
        For i = 0 To 4
            ComboBox1.Items(i) = lista(LingueAndCOM.startReturn(Me) + 30 + i)
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Leaves the timer running, so the read is retried on the next tick until busy is clear.
        If busy Then Exit Sub
        ' Disabled before reading, so the load runs only once.
        Timer1.Enabled = False

        ' AndAlso stops at the first group that fails to read, so group 5 is not read if group 4
        ' fails.
        If ReadGroup(4, True) AndAlso ReadGroup(5, True) AndAlso ReadGroup(0, True) Then
            loadValues()
            ' The blanket enable comes first so that refreshDati can then disable the controls
            ' that do not apply to the current mode.
            EnabComp(True)
            refreshDati(4, 0)
            refreshDati(4, 1)
        Else
            ' On a read failure every top-level control stays disabled and the timer is not
            ' restarted.
            EnabComp(False)
        End If

        ' Only from here on do user edits reach writePar or writeNumeric.
        OnInit = False

    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim controllo As Control
        ' Walks only the form's direct children; controls inside containers follow their
        ' container's Enabled state.
        For Each controllo In Me.Controls
            controllo.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        Dim Par As Par

        ' Loads each numeric control from the (group, ID) it was paired with in makeList.
        For Each Par In ListPar
            setNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
        Next

        Dim tempLong As Long

        tempLong = ListVal(4, 0)
        ' Out-of-range stored values leave the current selection unchanged instead of raising an
        ' error on SelectedIndex.
        If tempLong <= 4 Then ComboBox1.SelectedIndex = tempLong '0...4

        tempLong = ListVal(4, 1)
        If tempLong <= 3 Then ComboBox2.SelectedIndex = tempLong '0...3

        ' CByte raises an overflow exception if the stored value exceeds 255.
        abi1 = CByte(ListVal(4, 3))
        If abi1 And 1 Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        If abi1 And 2 Then CheckBox2.Checked = True Else CheckBox2.Checked = False

        abi2 = CByte(ListVal(4, 8))
        If abi2 And 8 Then CheckBox3.Checked = True Else CheckBox3.Checked = False

        abiEx = CByte(ListVal(4, 9))
        If abiEx And 1 Then CheckBox9.Checked = True Else CheckBox9.Checked = False
        If abiEx And 2 Then CheckBox10.Checked = True Else CheckBox10.Checked = False
        If abiEx And 4 Then CheckBox11.Checked = True Else CheckBox11.Checked = False
        If abiEx And 8 Then CheckBox12.Checked = True Else CheckBox12.Checked = False
        If abiEx And 16 Then CheckBox13.Checked = True Else CheckBox13.Checked = False
        If abiEx And 32 Then CheckBox14.Checked = True Else CheckBox14.Checked = False


        ' Bits map to checkboxes as 1→6, 2→5, 4→19, 8→18, 16→17, 32→16, 64→4, 128→7 and 512→8.
        abi3 = CInt(ListVal(5, 3))
        If abi3 And 1 Then CheckBox6.Checked = True Else CheckBox6.Checked = False
        If abi3 And 2 Then CheckBox5.Checked = True Else CheckBox5.Checked = False
        If abi3 And 4 Then CheckBox19.Checked = True Else CheckBox19.Checked = False
        If abi3 And 8 Then CheckBox18.Checked = True Else CheckBox18.Checked = False
        If abi3 And 16 Then CheckBox17.Checked = True Else CheckBox17.Checked = False
        If abi3 And 32 Then CheckBox16.Checked = True Else CheckBox16.Checked = False

        If abi3 And 64 Then CheckBox4.Checked = True Else CheckBox4.Checked = False
        If abi3 And 128 Then CheckBox7.Checked = True Else CheckBox7.Checked = False

        ' Bit 256 is not shown, but it is kept in abi3 and written back unchanged by
        ' Abilitazioni3_CheckedChanged.
        If abi3 And 512 Then CheckBox8.Checked = True Else CheckBox8.Checked = False

        abi4 = CByte(ListVal(0, 2))
        If abi4 And 8 Then CheckBox15.Checked = True Else CheckBox15.Checked = False

    End Sub
    ''' <summary>
    ''' Called through Upgradable with a changed (group, ID). It updates the view only for (4,0),
    ''' (4,1) and (4,3), and ignores every other pair.
    ''' </summary>
    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Dim tempLong As Long

        Select Case Gruppo
            Case 4
                Select Case IDPar
                    Case 0
                        tempLong = ListVal(4, 0)
                        ' Mode values above 4 leave every control as it is.
                        If tempLong > 4 Then Exit Sub
                        ComboBox1.SelectedIndex = tempLong '0...4
                        ' Mode table: TabControl1 and CheckBox8 are enabled only for 4, ComboBox2
                        ' only for 0, CheckBox1 for 0 and 4, CheckBox2 and CheckBox3 for every
                        ' mode except 0, FullCtr0 for 2 and 3, and FullCtr1 for 0 and 4.
                        If tempLong = 0 Then 'parallelo
                            TabControl1.Enabled = False

                            ComboBox2.Enabled = True
                            CheckBox1.Enabled = True
                            CheckBox2.Enabled = False
                            CheckBox3.Enabled = False
                            CheckBox8.Enabled = False

                            Label31.Enabled = False
                            FullCtr0.Enabled = False
                            Label1.Enabled = True
                            FullCtr1.Enabled = True
                        ElseIf tempLong = 1 Then 'executive
                            TabControl1.Enabled = False

                            ComboBox2.Enabled = False
                            CheckBox1.Enabled = False
                            CheckBox2.Enabled = True
                            CheckBox3.Enabled = True
                            CheckBox8.Enabled = False

                            Label31.Enabled = False
                            FullCtr0.Enabled = False
                            Label1.Enabled = False
                            FullCtr1.Enabled = False
                        ElseIf tempLong = 2 Then 'ecs
                            TabControl1.Enabled = False

                            ComboBox2.Enabled = False
                            CheckBox1.Enabled = False
                            CheckBox2.Enabled = True
                            CheckBox3.Enabled = True
                            CheckBox8.Enabled = False

                            Label31.Enabled = True
                            FullCtr0.Enabled = True
                            Label1.Enabled = False
                            FullCtr1.Enabled = False

                        ElseIf tempLong = 3 Then 'price
                            TabControl1.Enabled = False

                            ComboBox2.Enabled = False
                            CheckBox1.Enabled = False
                            CheckBox2.Enabled = True
                            CheckBox3.Enabled = True
                            CheckBox8.Enabled = False


                            Label31.Enabled = True
                            FullCtr0.Enabled = True
                            Label1.Enabled = False
                            FullCtr1.Enabled = False
                        ElseIf tempLong = 4 Then 'MDB
                            TabControl1.Enabled = True

                            ComboBox2.Enabled = False
                            CheckBox1.Enabled = True
                            CheckBox2.Enabled = True
                            CheckBox3.Enabled = True
                            CheckBox8.Enabled = True

                            Label31.Enabled = False
                            FullCtr0.Enabled = False
                            Label1.Enabled = True
                            FullCtr1.Enabled = True
                        End If

                    Case 1
                        tempLong = ListVal(4, 1)
                        If tempLong > 3 Then Exit Sub
                        ComboBox2.SelectedIndex = tempLong '0...3
                        ' Raised around SetDecimal so that any ValueChanged events it causes are
                        ' ignored by FullCtr_ValueChanged. FullCtr14 keeps its own setting.
                        OnInit = True
                        FullCtr2.SetDecimal(tempLong)
                        FullCtr3.SetDecimal(tempLong)
                        FullCtr4.SetDecimal(tempLong)
                        FullCtr13.SetDecimal(tempLong)
                        FullCtr12.SetDecimal(tempLong)
                        FullCtr11.SetDecimal(tempLong)
                        OnInit = False
                    Case 3
                        ' Refreshes only the cached mask, so the next CheckBox1 or CheckBox2 click
                        ' starts from the stored value; the checkboxes themselves are not updated
                        ' here.
                        abi1 = CByte(ListVal(4, 3))
                End Select
        End Select

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected index is written directly as the mode value, 0 to 4, in parameter (4,0).
        If OnInit Then Exit Sub
        writePar(4, 0, ComboBox1.SelectedIndex)
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If OnInit Then Exit Sub
        writePar(4, 1, ComboBox2.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Attached in makeList, not by Handles. getPar finds the Par for the sender so that
    ''' writeNumeric knows which group and ID to write.
    ''' </summary>
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim Par As Par
        Par = getPar(ListPar, sender)
        writeNumeric(Par.Controllo, Par.Gruppo, Par.IDPar)
    End Sub


    Private Sub Abilitazioni1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    CheckBox1.CheckedChanged, CheckBox2.CheckedChanged
        If OnInit Then Exit Sub

        ' sender is an Object, so Name and Checked are late-bound; the case chosen depends on the
        ' control's Name.
        Select Case (sender.name)
            Case CheckBox1.Name
                If sender.checked Then
                    abi1 = abi1 Or 1
                Else
                    abi1 = abi1 And Not 1
                End If
            Case CheckBox2.Name
                If sender.checked Then
                    abi1 = abi1 Or 2
                Else
                    abi1 = abi1 And Not 2
                End If

        End Select

        ' Writes the whole mask. For example, abi1 = 2 with CheckBox1 checked becomes 3.
        writePar(4, 3, abi1)

    End Sub
    ''' <summary>
    ''' Only bit 8 of parameter (4,8) is tied to a checkbox; the other bits keep the value read.
    ''' </summary>
    Private Sub Abilitazioni2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If OnInit Then Exit Sub

        Select Case (sender.name)

            Case CheckBox3.Name
                If sender.checked Then
                    abi2 = abi2 Or 8
                Else
                    abi2 = abi2 And Not 8
                End If
        End Select

        writePar(4, 8, abi2)

    End Sub
    ''' <summary>
    ''' For example, abiEx = 5 with CheckBox11 unchecked gives 5 And Not 4 = 1, and 1 is written to
    ''' (4,9).
    ''' </summary>
    Private Sub AbilitazioniEx_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged
        If OnInit Then Exit Sub

        Select Case (sender.name)
            Case CheckBox9.Name
                If sender.checked Then
                    abiEx = abiEx Or 1
                Else
                    abiEx = abiEx And Not 1
                End If
            Case CheckBox10.Name
                If sender.checked Then
                    abiEx = abiEx Or 2
                Else
                    abiEx = abiEx And Not 2
                End If
            Case CheckBox11.Name
                If sender.checked Then
                    abiEx = abiEx Or 4
                Else
                    abiEx = abiEx And Not 4
                End If
            Case CheckBox12.Name
                If sender.checked Then
                    abiEx = abiEx Or 8
                Else
                    abiEx = abiEx And Not 8
                End If
            Case CheckBox13.Name
                If sender.checked Then
                    abiEx = abiEx Or 16
                Else
                    abiEx = abiEx And Not 16
                End If
            Case CheckBox14.Name
                If sender.checked Then
                    abiEx = abiEx Or 32
                Else
                    abiEx = abiEx And Not 32
                End If
        End Select

        writePar(4, 9, abiEx)
    End Sub
    ''' <summary>
    ''' Same read-modify-write as the other handlers. For example, abi3 = 130 with CheckBox8 checked
    ''' gives 130 Or 512 = 642, which is written to (5,3).
    ''' </summary>
    Private Sub Abilitazioni3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox19.CheckedChanged
        If OnInit Then Exit Sub

        Select Case (sender.name)
            Case CheckBox6.Name
                If sender.checked Then
                    abi3 = abi3 Or 1
                Else
                    abi3 = abi3 And Not 1
                End If
            Case CheckBox5.Name
                If sender.checked Then
                    abi3 = abi3 Or 2
                Else
                    abi3 = abi3 And Not 2
                End If
            Case CheckBox19.Name
                If sender.checked Then
                    abi3 = abi3 Or 4
                Else
                    abi3 = abi3 And Not 4
                End If
            Case CheckBox18.Name
                If sender.checked Then
                    abi3 = abi3 Or 8
                Else
                    abi3 = abi3 And Not 8
                End If
            Case CheckBox17.Name
                If sender.checked Then
                    abi3 = abi3 Or 16
                Else
                    abi3 = abi3 And Not 16
                End If
            Case CheckBox16.Name
                If sender.checked Then
                    abi3 = abi3 Or 32
                Else
                    abi3 = abi3 And Not 32
                End If
            Case CheckBox4.Name
                If sender.checked Then
                    abi3 = abi3 Or 64
                Else
                    abi3 = abi3 And Not 64
                End If
            Case CheckBox7.Name
                If sender.checked Then
                    abi3 = abi3 Or 128
                Else
                    abi3 = abi3 And Not 128
                End If
            Case CheckBox8.Name
                If sender.checked Then
                    abi3 = abi3 Or 512
                Else
                    abi3 = abi3 And Not 512
                End If
        End Select

        writePar(5, 3, abi3)

    End Sub

    ''' <summary>
    ''' Sets or clears only bit 8 of parameter (0,2), so the other bits read in loadValues are
    ''' written back as they were.
    ''' </summary>
    Private Sub Abilitazioni4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged

        If OnInit Then Exit Sub

        Select Case (sender.name)

            Case CheckBox15.Name
                If sender.checked Then
                    abi4 = abi4 Or 8
                Else
                    abi4 = abi4 And Not 8
                End If
        End Select
        writePar(0, 2, abi4)
    End Sub

    Private Sub makeList()
        ' Group 4 numeric parameters; FullCtr0 and FullCtr1 are also enabled or disabled by mode
        ' in refreshDati.
        ListPar.Add(makePar(FullCtr0, 4, 6))
        ListPar.Add(makePar(FullCtr1, 4, 2))
        ListPar.Add(makePar(FullCtr7, 4, 10))
        ListPar.Add(makePar(FullCtr6, 4, 11))
        ListPar.Add(makePar(FullCtr5, 4, 12))
        ListPar.Add(makePar(FullCtr10, 4, 13))
        ListPar.Add(makePar(FullCtr9, 4, 14))
        ListPar.Add(makePar(FullCtr8, 4, 15))
        ListPar.Add(makePar(FullCtr15, 4, 7))

        ' Group 5 numeric parameters; all of them except FullCtr14 get their decimals from
        ' parameter (4,1).
        ListPar.Add(makePar(FullCtr2, 5, 0))
        ListPar.Add(makePar(FullCtr3, 5, 1))
        ListPar.Add(makePar(FullCtr4, 5, 2))
        ListPar.Add(makePar(FullCtr13, 5, 4))
        ListPar.Add(makePar(FullCtr12, 5, 5))
        ListPar.Add(makePar(FullCtr11, 5, 6))
        ListPar.Add(makePar(FullCtr14, 5, 7))

        Dim Par As Par

        ' One shared handler serves every listed control; it tells them apart through getPar.
        For Each Par In ListPar
            AddHandler Par.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

End Class
