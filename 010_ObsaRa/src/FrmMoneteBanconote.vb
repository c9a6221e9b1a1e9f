''' <summary>
''' Edits coin and banknote settings kept in parameter group 6, with the number of decimals taken
''' from group 4 parameter 1. Load builds the control lists and attaches their handlers, then a
''' timer reads both groups once the shared busy flag is clear, fills the controls and enables them
''' only if both reads succeeded. Each numeric control writes back its own parameter. The two rows
''' of 16 checkboxes are packed into the bitmasks abi1 (parameter 16) and abi2 (parameter 33).
''' OnInit stops write-back while values are being put into the controls.
''' </summary>
Public Class FrmMoneteBanconote
    Implements Upgradable
    ' indica fase di inizializzazione, per gestire cambiamenti casuali durante tale fase
    Private OnInit As Boolean = True
    ''' <summary>
    ''' Par entries pair each numeric control with its group and parameter id; parameters 16 and 33
    ''' are left out because they hold the checkbox bitmasks.
    ''' </summary>
    Private ListPar As New ArrayList
    Private ListaCheckMon As New ArrayList
    Private ListaCheckBan As New ArrayList
    ''' <summary>
    ''' Bit i of abi1 mirrors ListaCheckMon item i, and abi2 does the same for ListaCheckBan; e.g.
    ''' abi1 = 5 means items 0 and 2 (labelled 1 and 3) are checked.
    ''' </summary>
    Private abi1 As Integer
    Private abi2 As Integer
    Private Sub FrmMoneteBanconote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        ' makeList must run before InitMessaggi, which indexes 16 items in each checkbox list.
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)
        For i As Byte = 0 To 15
            ' Appends the 1-based position, so item 0 gets " 1" added to its text.
            ListaCheckMon.Item(i).text = ListaCheckMon.Item(i).text & " " & i + 1
            ListaCheckBan.Item(i).text = ListaCheckBan.Item(i).text & " " & i + 1
        Next
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy is set the timer stays enabled and tries again on the next tick; it is
        ' switched off only once the reads start, so loading runs once.
        If busy Then Exit Sub
        Timer1.Enabled = False
        If ReadGroup(6, True) And ReadGroup(4, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        ' Cleared only here, after loadValues, so the Checked and value changes made while loading
        ' do not trigger writes.
        OnInit = False
    End Sub
    Private Sub EnabComp(ByVal flag As Boolean)
        ' Only the form's direct child controls are set; nested controls follow their container's
        ' Enabled state.
        For Each c As Control In Me.Controls
            c.Enabled = flag
        Next
    End Sub
    Private Sub loadValues()
        'LOAD Controllo base
        Dim TemP As Par
        For Each TemP In ListPar
            setNumeric(TemP.Controllo, TemP.Gruppo, TemP.IDPar)
        Next
        abi1 = ListVal(6, 16)
        abi2 = ListVal(6, 33)
        For i As Byte = 0 To 15
            ' A nonzero result of the And counts as True, so the box is checked.
            If (abi1 And Math.Pow(2, i)) Then
                ListaCheckMon.Item(i).checked = True
            Else
                ListaCheckMon.Item(i).checked = False
            End If
            If (abi2 And Math.Pow(2, i)) Then
                ListaCheckBan.Item(i).checked = True
            Else
                ListaCheckBan.Item(i).checked = False
            End If
        Next
        ' Applies the stored decimal count right after the values are loaded.
        refreshDati(4, 1)
    End Sub
    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Select Case Gruppo
            Case 4
                Select Case IDPar
                    Case 1
                        Dim DaCostare As Long = ListVal(4, 1)
                        ' Decimal counts above 3 are ignored, and the controls keep their current
                        ' setting.
                        If Not DaCostare > 3 Then
                            ' Raised so the ValueChanged events fired by SetDecimal do not write
                            ' parameters back.
                            OnInit = True
                            Dim TemP As Par
                            For Each TemP In ListPar
                                TemP.Controllo.SetDecimal(DaCostare)
                            Next
                            OnInit = False
                        End If
                End Select
        End Select
    End Sub
    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        ' Finds the Par whose control raised the event, which gives the group and parameter to
        ' write.
        Dim P As Par = getPar(ListPar, sender)
        writeNumeric(P.Controllo, P.Gruppo, P.IDPar)
    End Sub
    Private Sub AbilitazioniMonete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        ' The position of the sender in the list is its bit number.
        Dim i As Integer = ListaCheckMon.IndexOf(sender)
        If sender.checked Then
            abi1 = abi1 Or Math.Pow(2, i)
        Else
            ' Clears only bit i: with abi1 = 5 and i = 2, 5 And Not 4 gives 1.
            abi1 = abi1 And Not Math.Pow(2, i)
        End If
        ' Writes the whole mask, not just the changed bit.
        writePar(6, 16, abi1)
    End Sub
    Private Sub AbilitazioniBanconote_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub
        Dim i As Integer = ListaCheckBan.IndexOf(sender)
        If sender.checked Then
            abi2 = abi2 Or Math.Pow(2, i)
        Else
            abi2 = abi2 And Not Math.Pow(2, i)
        End If
        writePar(6, 33, abi2)
    End Sub
    Private Sub makeList()
        ' Riempimento ListPar
        ListPar.Add(makePar(FullCtr1, 6, 0))
        ListPar.Add(makePar(FullCtr2, 6, 1))
        ListPar.Add(makePar(FullCtr3, 6, 2))
        ListPar.Add(makePar(FullCtr4, 6, 3))
        ListPar.Add(makePar(FullCtr5, 6, 4))
        ListPar.Add(makePar(FullCtr6, 6, 5))
        ListPar.Add(makePar(FullCtr7, 6, 6))
        ListPar.Add(makePar(FullCtr8, 6, 7))
        ListPar.Add(makePar(FullCtr9, 6, 8))
        ListPar.Add(makePar(FullCtr10, 6, 9))
        ListPar.Add(makePar(FullCtr11, 6, 10))
        ListPar.Add(makePar(FullCtr12, 6, 11))
        ListPar.Add(makePar(FullCtr13, 6, 12))
        ListPar.Add(makePar(FullCtr14, 6, 13))
        ListPar.Add(makePar(FullCtr15, 6, 14))
        ListPar.Add(makePar(FullCtr16, 6, 15))
        ' Controls 32 down to 17 map to parameters 17 up to 32 in reverse order.
        ListPar.Add(makePar(FullCtr32, 6, 17))
        ListPar.Add(makePar(FullCtr31, 6, 18))
        ListPar.Add(makePar(FullCtr30, 6, 19))
        ListPar.Add(makePar(FullCtr29, 6, 20))
        ListPar.Add(makePar(FullCtr28, 6, 21))
        ListPar.Add(makePar(FullCtr27, 6, 22))
        ListPar.Add(makePar(FullCtr26, 6, 23))
        ListPar.Add(makePar(FullCtr25, 6, 24))
        ListPar.Add(makePar(FullCtr24, 6, 25))
        ListPar.Add(makePar(FullCtr23, 6, 26))
        ListPar.Add(makePar(FullCtr22, 6, 27))
        ListPar.Add(makePar(FullCtr21, 6, 28))
        ListPar.Add(makePar(FullCtr20, 6, 29))
        ListPar.Add(makePar(FullCtr19, 6, 30))
        ListPar.Add(makePar(FullCtr18, 6, 31))
        ListPar.Add(makePar(FullCtr17, 6, 32))
        For Each P As Par In ListPar
            ' Attached only after ListPar is complete, so getPar can always find the sender.
            AddHandler P.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
        ListaCheckMon.Add(CheckBox1)
        ListaCheckMon.Add(CheckBox2)
        ListaCheckMon.Add(CheckBox3)
        ListaCheckMon.Add(CheckBox4)
        ListaCheckMon.Add(CheckBox5)
        ListaCheckMon.Add(CheckBox6)
        ListaCheckMon.Add(CheckBox7)
        ListaCheckMon.Add(CheckBox8)
        ListaCheckMon.Add(CheckBox9)
        ListaCheckMon.Add(CheckBox10)
        ListaCheckMon.Add(CheckBox11)
        ListaCheckMon.Add(CheckBox12)
        ListaCheckMon.Add(CheckBox13)
        ListaCheckMon.Add(CheckBox14)
        ListaCheckMon.Add(CheckBox15)
        ListaCheckMon.Add(CheckBox16)
        For Each c As CheckBox In ListaCheckMon
            AddHandler c.CheckedChanged, AddressOf AbilitazioniMonete_CheckedChanged
        Next
        ' Banknote boxes are added from CheckBox32 downward, so CheckBox32 is bit 0 of abi2 and
        ' CheckBox17 is bit 15.
        ListaCheckBan.Add(CheckBox32)
        ListaCheckBan.Add(CheckBox31)
        ListaCheckBan.Add(CheckBox30)
        ListaCheckBan.Add(CheckBox29)
        ListaCheckBan.Add(CheckBox28)
        ListaCheckBan.Add(CheckBox27)
        ListaCheckBan.Add(CheckBox26)
        ListaCheckBan.Add(CheckBox25)
        ListaCheckBan.Add(CheckBox24)
        ListaCheckBan.Add(CheckBox23)
        ListaCheckBan.Add(CheckBox22)
        ListaCheckBan.Add(CheckBox21)
        ListaCheckBan.Add(CheckBox20)
        ListaCheckBan.Add(CheckBox19)
        ListaCheckBan.Add(CheckBox18)
        ListaCheckBan.Add(CheckBox17)
        For Each c As CheckBox In ListaCheckBan
            AddHandler c.CheckedChanged, AddressOf AbilitazioniBanconote_CheckedChanged
        Next
    End Sub
End Class
