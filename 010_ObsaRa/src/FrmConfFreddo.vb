''' <summary>
''' The form binds its controls to group 20 parameters and reads the 0xDE value of groups 20 and 21;
''' it loads them once, then writes each later user change back. The timer waits until ReadWrite is
''' no longer busy, reads group 20, fills the controls, and enables or disables all of them
''' depending on whether that read succeeded. OnInit stays True until that first load is done, so
''' change events raised while the code sets values do not write anything back. refreshDati reacts
''' to outside updates of the two 0xDE values by running CheckVista again.
''' </summary>
Public Class FrmConfFreddo
    Implements Upgradable

    ''' <summary>
    ''' Each Par links a control to its group and parameter ID; FullCtr_ValueChanged finds the
    ''' sender here to know what to write.
    ''' </summary>
    Private ListPar As ArrayList = New ArrayList()
    ''' <summary>
    ''' Cleared after the first read even when it fails, so every edit after that is written back.
    ''' </summary>
    Private OnInit As Boolean = True

    ''' <summary>
    ''' Cached copy of group 20 parameter 1; the checkbox handlers change one bit and write the
    ''' whole byte, so the bits below 0x10 keep their read value.
    ''' </summary>
    Private abi As Byte
    Private TipoVistaA As Byte
    Private TipoVistaB As Byte


    Private Sub FrmConfFreddo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        makeList()
        InitMessaggi()
        Timer1.Enabled = True
    End Sub

    Private Sub makeList()
        ListPar.Add(makePar(FullCtr80, 20, &HDA))
        ListPar.Add(makePar(FullCtr81, 20, &HDB))
        ListPar.Add(makePar(FullCtr1, 20, &HDF))

        For Each itm As Par In ListPar
            AddHandler itm.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While busy, the timer stays enabled and tries again on the next tick, so the read runs
        ' only once, when the link is free.
        If ReadWrite.busy Then Return
        Timer1.Enabled = False
        If ReadGroup(20, True) Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        ' Only the form's direct child controls are toggled here.
        For Each ctr As Control In Controls
            ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()

        For Each itm As Par In ListPar
            setNumeric(itm.Controllo, itm.Gruppo, itm.IDPar)
        Next

        If FullCtr80.Value = 0 Then
            LabelOff1.Visible = True
        Else
            LabelOff1.Visible = False
        End If

        If FullCtr81.Value = 0 Then
            LabelOff2.Visible = True
        Else
            LabelOff2.Visible = False
        End If

        ' An index outside the DomainUpDown items makes SelectedIndex throw, so the text is
        ' cleared instead.
        Try
            DomainUpDown1.SelectedIndex = ListVal(20, &HD9)
        Catch
            DomainUpDown1.ResetText()
        End Try

        abi = ListVal(20, 1)
        ' Bits 0x10, 0x20, 0x40 and 0x80 map to CheckBox1 to CheckBox4; for example, abi = &H50
        ' checks boxes 1 and 3.
        If abi And &H10 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If abi And &H20 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If abi And &H40 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If abi And &H80 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If

        TipoVistaA = ListVal(20, &HDE)
        TipoVistaB = ListVal(21, &HDE)
        CheckVista()
    End Sub

    Public Sub refreshDati(ByVal Gruppo As Integer, ByVal IDPar As Integer) Implements Upgradable.refreshDati
        Select Case Gruppo
            Case 20
                Select Case IDPar
                    Case &HDE
                        TipoVistaA = ListVal(20, &HDE)
                        CheckVista()
                End Select
            Case 21
                Select Case IDPar
                    Case &HDE
                        TipoVistaB = ListVal(21, &HDE)
                        CheckVista()
                End Select
        End Select
    End Sub

    Private Sub CheckVista()
        ' When offline, the enabled state is left as it was.
        If offline Then Return
        Dim docheck As Boolean = False
        ' Enabled only if a slave with code 652 has a view type below 2; for example, with both at
        ' 652, A=3 and B=1 gives True. If neither slave is 652, docheck stays False.
        If CodiceSchedaSlave3 = 652 AndAlso CodiceSchedaSlave4 = 652 Then
            If TipoVistaA < 2 OrElse TipoVistaB < 2 Then
                docheck = True
            End If
        ElseIf CodiceSchedaSlave3 = 652 Then
            If TipoVistaA < 2 Then
                docheck = True
            End If
        ElseIf CodiceSchedaSlave4 = 652 Then
            If TipoVistaB < 2 Then
                docheck = True
            End If
        End If
        Label155.Enabled = docheck
        FullCtr80.Enabled = docheck
        LabelOff1.Enabled = docheck
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Return
        ' The handler is attached only to controls in ListPar, so the lookup finds a matching
        ' entry.
        Dim itm As Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(itm.Controllo, itm.Gruppo, itm.IDPar)
        ' The off labels show when a value is 0, the same as in loadValues.
        If FullCtr80.Value = 0 Then
            LabelOff1.Visible = True
        Else
            LabelOff1.Visible = False
        End If
        If FullCtr81.Value = 0 Then
            LabelOff2.Visible = True
        Else
            LabelOff2.Visible = False
        End If
    End Sub

    Private Sub CheckBoxAb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged
        If OnInit Then Return
        ' sender is late-bound and matched by control name.
        Select Case sender.name
            Case CheckBox1.Name
                If sender.checked Then
                    abi = abi Or &H10
                Else
                    ' Clears only this bit; for example, &HF0 becomes &HE0.
                    abi = abi And Not &H10
                End If
            Case CheckBox2.Name
                If sender.checked Then
                    abi = abi Or &H20
                Else
                    abi = abi And Not &H20
                End If
            Case CheckBox3.Name
                If sender.checked Then
                    abi = abi Or &H40
                Else
                    abi = abi And Not &H40
                End If
            Case CheckBox4.Name
                If sender.checked Then
                    abi = abi Or &H80
                Else
                    abi = abi And Not &H80
                End If
        End Select
        writePar(20, 1, abi)
    End Sub

    Private Sub DomainUpDown1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.TextChanged
        If OnInit Then Return
        ' Writes the selected position, not the text, to parameter 0xD9.
        writePar(20, &HD9, DomainUpDown1.SelectedIndex)
    End Sub

End Class
