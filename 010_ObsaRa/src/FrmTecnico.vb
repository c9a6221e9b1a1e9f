''' <summary>
''' Shows and edits a device's technician parameters and polls its run status and latest historic
''' alarm. On load, the form splits the alarm message texts into one list per alarm block and binds
''' four numeric controls to parameters 0–3 of group 26. Timer1 runs one successful pass: if group
''' 26 reads, it fills the controls, enables them and starts Timer2 when connected; otherwise it
''' disables every control. Timer2 then polls the status over 12, updating the start/stop label and
''' a counter. When the status pointer changes, it reads the historic alarm records over 9 and shows
''' the text of the alarm at that pointer.
''' </summary>
Public Class FrmTecnico

    ''' <summary>
    ''' While True, control value changes and selector changes are ignored, so filling the controls
    ''' from the device does not write the values back.
    ''' </summary>
    Private OnInit As Boolean = True
    Dim ListPar As New ArrayList
    Dim Selezione As Byte = 1
    ''' <summary>
    ''' Untyped on purpose: stays Nothing until the first status reply, which only records it; later
    ''' changes trigger the alarm lookup.
    ''' </summary>
    Dim Puntatore = Nothing
    Private ListAlmS As New List(Of ArrayList)

    Private Sub FrmTecnico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
        makeList()
        DomainUpDown1.SelectedItem = "1"
        Timer1.Enabled = True
    End Sub


    Public Sub InitMessaggi()
        Dim idx, bStart As Integer

        ' If the marker is absent, bStart stays 0.
        For i = 0 To lista.Count - 1
            If lista(i) = "***FrmAllarmi" Then
                bStart = i
                Exit For
            End If
        Next

        ' Messages begin five entries after the marker and fill the blocks in order; with block
        ' sizes 3 and 2, block 0 takes entries +5..+7 and block 1 takes +8..+9.
        idx = bStart + 5

        ListAlmS.Clear()

        For i = 0 To FrmAllarmi.DimAlmBlocks.Length - 1
            Dim listC As New ArrayList
            For j = 1 To FrmAllarmi.DimAlmBlocks(i)
                listC.Add(lista(idx))
                idx = idx + 1
            Next
            ListAlmS.Add(listC)
        Next
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If busy Then Exit Sub

        ' Disabled before the read so the pass cannot re-enter; a busy tick leaves the timer
        ' running to retry.
        Timer1.Enabled = False

        If ReadGroup(26, True) = True Then
            loadValues()
            EnabComp(True)
            If Connect Then Timer2.Enabled = True
        Else
            EnabComp(False)
        End If
        OnInit = False
    End Sub

    Private Sub EnabComp(ByVal flag As Boolean)
        For Each ctr As Control In Controls
            ctr.Enabled = flag
        Next
    End Sub

    Private Sub loadValues()

        Dim par As Par
        For Each pp As Par In ListPar
            par = pp
            setNumeric(par.Controllo, par.Gruppo, par.IDPar)
        Next
    End Sub

    Private Sub FullCtr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If OnInit Then Exit Sub

        Dim par As Par = getPar(ListPar, CType(sender, FullCtr))
        writeNumeric(par.Controllo, par.Gruppo, par.IDPar)
    End Sub

    Private Sub makeList()
        ListPar.Add(makePar(FullCtr1, 26, 0))
        ListPar.Add(makePar(FullCtr2, 26, 1))
        ListPar.Add(makePar(FullCtr3, 26, 2))
        ListPar.Add(makePar(FullCtr4, 26, 3))

        Dim param As Par
        For Each pp As Par In ListPar
            param = pp
            ' Wired in code because the controls are known only through ListPar.
            AddHandler param.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next

    End Sub

    Private Sub DomainUpDown1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.TextChanged


        If OnInit Then Exit Sub


        ' For index 140..179 the result is 180−index (140→40, 179→1), for 70..139 it is 219−index
        ' (70→149), and below 70 it is 229−index (0→229).
        If (DomainUpDown1.SelectedIndex >= 140) Then Selezione = 179 - DomainUpDown1.SelectedIndex + 1 Else If (DomainUpDown1.SelectedIndex >= 70) Then Selezione = 219 - DomainUpDown1.SelectedIndex Else Selezione = 229 - DomainUpDown1.SelectedIndex

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Timer2 sets this text from status bit 0, so it chooses start or stop.
        If Button1.Text = "START" Then

            Dim arr(3) As Byte
            arr(0) = 3
            arr(1) = 2
            arr(2) = Selezione
            ' Scaled by 10 into a Byte, so 2.5 is sent as 25 and the value must stay within
            ' 0..25.5.
            arr(3) = FullCtr5.Value * 10
            WriteOutOfGroup(12, arr)

        Else


            Dim arr(1) As Byte
            arr(0) = 3
            arr(1) = 1
            WriteOutOfGroup(12, arr)
        End If


    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button2.Click

        Dim arr(1) As Byte
        arr(0) = 3
        ' Each button's AccessibleName holds its numeric command code, converted late-bound to
        ' Byte.
        arr(1) = sender.accessiblename
        WriteOutOfGroup(12, arr)

    End Sub

  
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If busy Then Exit Sub
        Timer2.Enabled = False

        Dim arr(1) As Byte : arr(0) = 3 : arr(1) = 0

        Dim esito As esito = ReadContin(12, arr)

        If esito.ErrorCode = 0 AndAlso esito.ReturnedArray IsNot Nothing Then


            If (esito.ReturnedArray(0) And &H1) Then Button1.Text = "STOP" Else Button1.Text = "START"

            ' Little-endian 16-bit count: bytes 16 and 2 give 16+2×256=528.
            Label7.Text = esito.ReturnedArray(2) + esito.ReturnedArray(3) * 256

            If Puntatore Is Nothing Then
                Puntatore = esito.ReturnedArray(1)
            Else
                If esito.ReturnedArray(1) <> Puntatore Then

                    Puntatore = esito.ReturnedArray(1)

                    ''''''''''''''''' Lista Allarmi Storici
                    ''''''''''''''''' Lettura del Num Allarmi in memoria

                    ReDim arr(3)
                    arr(0) = &HC : arr(1) = &H0 : arr(2) = &H0 : arr(3) = &H0

                    Dim esito1 As esito = ReadContin(9, arr)

                    ' Timer2 must be re-enabled before leaving, or polling stops.
                    If esito1.ErrorCode > 0 Then Label10.Text = "" : Timer2.Enabled = True : Exit Sub

                    Dim numAllarmi As Byte = esito1.ReturnedArray(3)

                    arr(0) = &HC : arr(1) = &H0 : arr(2) = &H1 : arr(3) = &H0

                    Dim esito2 As esito = ReadContin(9, arr)

                    If esito2.ErrorCode > 0 Then Label10.Text = "" : Timer2.Enabled = True : Exit Sub

                    ' Skipping byte 0, the reply is read in records of numAllarmi+1 bytes whose
                    ' last byte is dropped; numAllarmi=7 with 33 bytes gives rows 0..3 of 7
                    ' columns.
                    Dim cX As Byte = CInt(numAllarmi - 1), cY As Byte = CInt((esito2.ReturnedArray.Length / (numAllarmi + 1)) - 1)
                    Dim ArrSto(cY, cX) As Byte
                    Dim cc, rr As Byte : cc = 0 : rr = 0

                    For i = 1 To esito2.ReturnedArray.Length - 1
                        If i Mod (numAllarmi + 1) = 0 Then
                            cc = 0 : rr = rr + 1
                        Else
                            ArrSto(rr, cc) = esito2.ReturnedArray(i) : cc = cc + 1
                        End If
                    Next

                    Dim alm, idx As Byte
                    Dim testo As String
                    ' Columns 5 and 6 of the row at the pointer hold the alarm block and message
                    ' index.
                    alm = ArrSto(Puntatore, 5) : idx = ArrSto(Puntatore, 6)

                    ' Block 0 and blocks past the last one show "Unknown".
                    If alm > 0 AndAlso alm < FrmAllarmi.DimAlmBlocks.Length Then
                        testo = ListAlmS.Item(alm).Item(idx)
                    Else
                        testo = "Unknown"
                    End If

                    Label10.Text = testo


                End If

            End If

        End If

        Timer2.Enabled = True

    End Sub

End Class
