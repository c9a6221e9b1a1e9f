' Drives a serial flashing session with a target board. connetti walks the COM ports and, on each
' open port, calls InfoBoard. InfoBoard reads a 16-byte identity block with ReadS and checks the
' client code and version against Cod_VerBoard, or else watches for a byte pattern from a blinking
' board. Matching slaves fill MDIForm.ListBox1 and SlaveOK. SendStartString then selects the
' target through WriteS or SendCommand, and per block SendNewBlock, EraseBlock and SendBlock
' switch section, erase and stream 128-byte pages before Terminazione ends the session.
Imports System.Collections.ObjectModel
Imports System.IO.Ports
Imports System.Threading
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows.Forms.Cursor
Imports System.IO
Imports System.ComponentModel


Module Routine

    ''' <summary>
    ''' Set True by InfoBoard when the user declines the blinking-board prompt or the client code is
    ''' rejected; connetti then returns False at once instead of trying the next port.
    ''' </summary>
    Dim Force As Boolean
    ''' <summary>
    ''' True unless InfoBoard accepted the board through the blinking-board path; when False,
    ''' SendStartString first discards incoming bytes until an &amp;HAA arrives.
    ''' </summary>
    Dim LedOk As Boolean

    ''' <summary>
    ''' Returns True on the first port whose InfoBoard call succeeds. Ports reporting carrier detect
    ''' right after opening are closed and skipped, and any exception while opening or querying is
    ''' swallowed so the scan moves on to the next port.
    ''' </summary>
    Public Function connetti(ByVal seriale As SerialPort, ByVal DTR As Boolean) As Boolean
        Dim trovato As Boolean
        Dim COMnotavil As Boolean
        Force = False
        ' controllo delle porte seriali
        Dim Com As ObjectModel.ReadOnlyCollection(Of String)
        Com = My.Computer.Ports.SerialPortNames
        Dim item As String
        Dim vsplit() As String

        If Com.Count > 0 Then
            'se ho definito una porta nel file che costanti la uso altrimeti le uso tutte
            If Not Pcom = "" Then
                ' With Pcom set, the array is one slot longer so Pcom is tried first and the
                ' detected names follow from index 1; for example Pcom "COM3" with ports COM1 and
                ' COM3 gives the order COM3, COM1, COM3.
                ReDim vsplit(Com.Count)
                Com.CopyTo(vsplit, 1)
                vsplit(0) = Pcom
            Else
                ReDim vsplit(Com.Count - 1)
                Com.CopyTo(vsplit, 0)
            End If
            For Each item In vsplit
                ' The port must be closed before PortName changes, because SerialPort refuses a
                ' new name while open; closing a port that is not open does nothing.
                seriale.Close()
                seriale.PortName = item
                seriale.DtrEnable = DTR
                Try
                    seriale.Open()
                    If seriale.CDHolding Then
                        seriale.Close()
                    Else
                        COMnotavil = True
                        ' With DTR asserted the board gets a 2 second busy wait before it is
                        ' queried.
                        If DTR = True Then Attendi(2)
                        If InfoBoard(seriale) = True Then
                            trovato = True
                            Return True
                        Else
                            If Force = True Then
                                Return False
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
            ' COMnotavil means at least one port opened without carrier detect and was queried
            ' without success, so the "not ready" message replaces the "No COM port" one.
            If COMnotavil = True Then
                If Not trovato Then
                    MessageBox.Show("Board not ready or not compatible!", "No target connected", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    connetti = False
                    Exit Function
                Else
                    connetti = False
                    Exit Function
                End If
            End If
        End If
        ' Reached when no ports exist, or when every port failed to open or had carrier detect.
        MessageBox.Show("No COM port enabled!", "Error COM", MessageBoxButtons.OK, MessageBoxIcon.Information)
        connetti = False
        Exit Function
    End Function
    ''' <summary>
    ''' Returns True when the board (or at least one of its slaves) matches Cod_VerBoard, or when it
    ''' is a blank board whose value agrees with FileName. A failed identity read falls back to a 3
    ''' second watch for the blinking-board byte pattern.
    ''' </summary>
    Public Function InfoBoard(ByRef seriale As SerialPort) As Boolean
        Dim chip As Object
        Dim Cod_CLIENT As Object
        Dim versAp As Object
        Dim versLw As Object
        Dim Cod_versAp As String
        Dim Cod_versLw As String
        Dim rev As Byte
        Dim revAp As Byte
        LedOk = True
        chip = ReadS("0", 16, &H10, seriale)
        If TypeOf chip Is Boolean Then
            ' Reached only when ReadS returned False (after its retries); the board is then given
            ' 3 seconds before the stream is watched for another 3 seconds.
            Attendi(3)
            Dim timer As Stopwatch = Stopwatch.StartNew()
            Dim Datac() As Byte
            ' controllo sulla presenza del lampeggio
            Dim ok_55 As Boolean = False
            Dim ok_45 As Boolean = False
            Dim ok_65 As Boolean = False
            While timer.ElapsedMilliseconds() < 3000
                Dim k As Integer = seriale.BytesToRead

                ' Datac has k+1 slots and is filled from index 1, so slot 0 stays zero and the
                ' loop over 0..k checks every byte read this pass. The flags persist across
                ' passes, so the pattern may arrive spread over several reads.
                ReDim Datac(k)
                If k > 0 Then seriale.Read(Datac, 1, k)
                For j As Integer = 0 To k Step 1
                    If Datac(j) = &HAA Then ok_55 = True
                    If Datac(j) = &H65 Then ok_65 = True
                    If Datac(j) = &H45 Then ok_45 = True
                Next

                ' The board is accepted once &HAA has been seen together with either &H65 or &H45.
                If ((ok_65 And ok_55) Or (ok_45 And ok_55)) Then


                    Dim risp As DialogResult = MessageBox.Show("Led OK Blincking..Board programming on " & seriale.PortName, "COM connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                    ' Yes accepts the board with LedOk cleared; No sets Force so connetti stops
                    ' scanning.
                    If risp = System.Windows.Forms.DialogResult.Yes Then
                        LedOk = False
                        Return True
                    Else
                        Force = True
                        Return False
                    End If
                End If
            End While
            Return False
        End If
        'se chip is boolean lo esamino solo se non è INT o ER
        Cod_CLIENT = chip(11)
        versLw = chip(12)
        versAp = chip(13)

        ' Each code takes the low nibble of one version byte as its high byte and the other
        ' version byte as its low byte, and the high nibbles become revision letters. Example:
        ' byte 12 = &H12 and byte 13 = &H34 give Cod_versLw 564 with rev "B" and Cod_versAp 1042
        ' with revAp "D". The check below then looks for "564B" or "1042D" in Cod_VerBoard.
        Cod_versLw = ((versLw And &HF) * 256) + versAp
        Cod_versAp = ((versAp And &HF) * 256) + versLw

        rev = CByte(versLw >> 4)
        revAp = CByte(versAp >> 4)
        ' A CodeCLIENT of 0 turns the client check off. On a mismatch the start button is restored
        ' and Force stops connetti from trying further ports.
        If (Cod_CLIENT <> CodeCLIENT) And (CodeCLIENT <> 0) Then
            MessageBox.Show("Unauthorized operation!", "Wrong client code", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MDIForm.Button1.Enabled = True : MDIForm.Label5.Text = "" : MDIForm.Button1.Text = "START"
            MDIForm.Button1.BackColor = Color.Lime
            Force = True
            Return False

        End If
        If Cod_VerBoard = "4095P" Then Return True 'BOARD in PROTECT LETTO COME BLANK
        ' An empty Cod_VerBoard rejects every board not already accepted by the client check and
        ' the "4095P" case.
        If Cod_VerBoard = "" Then Return False
        Dim valVer As Object
        ' valVer puts byte 13 in the high byte; byte 12 = 0 with byte 13 = 1 gives &H100. &H100
        ' and &H10B are handled as blank boards below.
        valVer = versLw + versAp * 256
        ' Slaves are queried only when neither code and revision pair is listed in Cod_VerBoard
        ' and the board is not one of the two blank values.
        If Not (Cod_VerBoard.Contains(Cod_versAp + Chr(revAp + 65)) Or Cod_VerBoard.Contains(Cod_versLw + Chr(rev + 65))) AndAlso valVer <> &H100 AndAlso valVer <> &H10B Then


            'NON è IN BLANK qui con la verisone lockall devo aggiungere tutti i possibili codici di polarengine
            Dim Datas() As Byte
            ReDim Datas(0)
            Datas(0) = 1
            Dim result As Object
            ' Command 2 with argument 1 returns the slave table, four bytes per slave.
            result = SendCommand(2, Datas, seriale)
            If TypeOf result Is Boolean Then
                MessageBox.Show("GetSlave command not managed on " & seriale.PortName & "!", "No target slave found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If


            ' riscivo la listbox con gli slave
            MDIForm.ListBox1.Items.Clear()
            SlaveOK.Clear()
            currIndex = 0
            If result.length > 0 Then
                ' In each record, byte 0 plus the low nibble of byte 1 form the slave code, the
                ' high nibble of byte 1 is its revision, and a non-zero byte 3 replaces the
                ' position number. Example: record 5, &H21, x, 0 at position 1 gives code 261 and
                ' revision "C", so "261C" must be in Cod_VerBoard and SlaveOK receives 1.
                For i As Byte = 0 To (result.length - 1) Step 4
                    Dim NewSlave As Object = result(i) + ((result(i + 1) And &HF) * &H100)
                    Dim NewRevSlave As Object = result(i + 1) >> 4
                    If Cod_VerBoard.Contains(CStr(NewSlave) & CStr(Chr(CInt(NewRevSlave + 65)))) Then
                        ' These three codes are listed as "Spiral " rather than as numbered
                        ' slaves, but SlaveOK still receives their address or position.
                        If NewSlave = &HF5 Or NewSlave = &H1ED Or NewSlave = &H1AA Then ' polarengine
                            MDIForm.ListBox1.Items.Add("Spiral ")
                        Else
                            If Not result(i + 3) = 0 Then
                                MDIForm.ListBox1.Items.Add("Slave " & CStr(i \ 4 + 1) & " (" & result(i + 3) & ")")

                            Else
                                MDIForm.ListBox1.Items.Add("Slave " & CStr(i \ 4 + 1))
                            End If
                        End If
                        If Not result(i + 3) = 0 Then
                            SlaveOK.Add(result(i + 3))
                        Else
                            SlaveOK.Add(i \ 4 + 1)
                        End If
                    End If
                Next
            End If

            If MDIForm.ListBox1.Items.Count > 0 Then
                ' With more than one entry and a spiral first, every entry is renamed by index:
                ' Spiral A, Spiral B, and so on.
                If MDIForm.ListBox1.Items.Count > 1 And MDIForm.ListBox1.Items(0) = "Spiral " Then
                    For i As Byte = 0 To MDIForm.ListBox1.Items.Count - 1
                        MDIForm.ListBox1.Items.Item(i) = "Spiral " + CStr(Chr(i + 65))
                    Next
                End If
                ' True as soon as at least one slave matched Cod_VerBoard; the index kept in
                ' currIndex selects among SlaveOK later.
                Return True
            End If
            Return False ' scheda in blank aggiunto
        End If
        If valVer = &H100 OrElse valVer = &H10B Then ' aggiunto 10B, porta elettronica sostituita nel frattempo 
            ' For a blank board, characters 4 to 6 of FileName must give the same number, for
            ' example "256" for &H100 or "267" for &H10B.
            If Val(FileName.Substring(3, 3)) <> valVer Then
                Return False
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' Spins on a stopwatch without pumping messages, so the UI does not respond for sec seconds.
    ''' </summary>
    Public Sub Attendi(ByVal sec As Double)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
        Loop While sw.ElapsedMilliseconds < (sec * 1000)
    End Sub


    ' ******************************************************************************************
    Public Function ReadS(ByVal StartAddr As String, ByVal NumByte As Integer, ByVal Device As Byte, ByRef seriale As SerialPort) As Object

        ' gestisce le letture successive in manuale 
        Static cntrnovalid As Byte

        ' cntrnovalid is static and shared by all calls. It is reset at the start of each call, so
        ' every call gets up to three retries.
        On Error GoTo erroreFatale

        Dim result As Object
        Dim Start As Long
        Dim PartAlta As Long
        Dim PartBassa As Long
        Dim Datas() As Byte
        Dim result_str() As Byte
        Dim byte_at_work As Long
        Dim ControlByte As Byte
        Dim byteidle As Byte
        Dim sw As Stopwatch
        Dim CodExt As Byte
        Dim Timeoutr As Integer

        cntrnovalid = 0
reistart:
        seriale.DiscardInBuffer()
        seriale.DiscardOutBuffer()

        byteidle = 0

        ' The control byte ORs Device with NumByte - 1, leaving bit 7 clear to mark a read; Device
        ' &H10 with 16 bytes gives &H1F.
        ControlByte = CByte(byteidle Or Device Or (NumByte - 1))

        ' Three framings are used: boards whose Cod_VerBoard contains "0630" send extension code
        ' 1, IRDA sends 65, waits up to 5000 ms and expects 5 leading bytes before the data, and
        ' all others send 0.
        If Cod_VerBoard.Contains("0630") Then
            CodExt = 1
            Timeoutr = 500
            result = 0
        ElseIf IRDA Then
            Timeoutr = 5000
            CodExt = 65
            result = 5
        Else
            Timeoutr = 500
            CodExt = 0
            result = 0
        End If


        ' StartAddr is hexadecimal text, so "1A0" becomes 416 and is sent as low byte &HA0 and
        ' high byte 1.
        Start = CLng("&H" & StartAddr)

        PartAlta = Start \ 256
        PartBassa = Start Mod 256

        ' The request checksum is the low byte of the sum of the four header bytes; ReadS("0", 16,
        ' &H10) outside IRDA sends &H1F, 0, 0, 0, &H1F.
        byte_at_work = (ControlByte + CodExt + PartBassa + PartAlta) And &HFF

        ReDim Datas(4)
        Datas(0) = ControlByte
        Datas(1) = CodExt
        Datas(2) = CByte(PartBassa)
        Datas(3) = CByte(PartAlta)
        Datas(4) = CByte(byte_at_work)
        seriale.Write(Datas, 0, 5)

        ' The first byte must arrive within 200 ms, with DoEvents keeping the UI alive; each
        ' timeout here, below, or on a bad checksum restarts the whole request, for up to three
        ' retries.
        sw = Stopwatch.StartNew()
        Do
            Application.DoEvents()
        Loop Until (seriale.BytesToRead > 0) Or (sw.ElapsedMilliseconds > 200)

        If sw.ElapsedMilliseconds > 200 Then
            If cntrnovalid < 3 Then
                cntrnovalid += 1
                GoTo reistart
            Else
                Return False
            End If
        End If
        sw.Reset()
        sw.Start()

        ' The loop waits for NumByte + result + 1 bytes: the leading bytes (IRDA only), the data
        ' and the trailing checksum.
        Do
        Loop Until (seriale.BytesToRead > NumByte + result) Or (sw.ElapsedMilliseconds > Timeoutr)

        If sw.ElapsedMilliseconds > Timeoutr Then

            If cntrnovalid < 3 Then
                cntrnovalid += 1
                GoTo reistart
            Else
                Return False
            End If
        End If

        sw.Stop()
        Dim CSbin As Long = 0

        Dim DatasR(NumByte + result) As Byte
        seriale.Read(DatasR, 0, NumByte + result + 1)

        If Not IRDA Then
            For i As Integer = 0 To NumByte - 1
                CSbin = CSbin + DatasR(i)
            Next
        Else
            ' In IRDA mode only the data bytes after the leading bytes are summed. In both
            ' modes the checksum sits at NumByte + result.
            For i As Integer = result To NumByte + result - 1
                CSbin = CSbin + DatasR(i)
            Next
        End If

        ' Only the low byte of the sum is compared with the checksum byte the board sent.
        CSbin = CSbin And &HFF
        Dim CS As Long

        If Not CSbin = DatasR(NumByte + result) Then
            If cntrnovalid < 3 Then
                cntrnovalid += 1
                GoTo reistart
            Else
                Return False
            End If
        End If


        ' The checksum and, in IRDA mode, the leading bytes are removed, so the caller always
        ' receives exactly NumByte data bytes.
        If Not IRDA Then
            ReDim Preserve DatasR(NumByte - 1)
        Else
            Dim vbyte As Byte() = New Byte(NumByte - 1) {}
            Array.Copy(DatasR, result, vbyte, 0, NumByte)

            ReDim DatasR(NumByte - 1)
            DatasR = CType(vbyte, Byte())
        End If
        cntrnovalid = 0
        Return DatasR

' Any runtime error also yields False; callers tell success from failure by testing whether the
' result is Boolean.
erroreFatale:
        Return False
    End Function
    ' ******************************************************************************************
    Public Function WriteS(ByVal StartAddr As String, ByVal Bytes() As Byte, ByVal Device As Byte, ByRef seriale As SerialPort) As Boolean

        ' gestisce le scritture successive in manuale 
        Static cntrnovalid As Object

        ' The retry counter is static and reset at the start of each call, as in ReadS.
        On Error GoTo erroreFatale

        Dim Start As Long
        Dim PartAlta As Long
        Dim PartBassa As Byte
        Dim Datas() As Byte
        Dim result_str() As Byte
        Dim byte_at_work As Long
        Dim CS As Long
        Dim CS_Temp As Long
        Dim ControlByte As Long
        Dim TimeOutRead As Integer
        Dim Risp() As Byte
        Dim NumByte As Byte
        Dim Count As Integer
        cntrnovalid = 0
retry:
        seriale.DiscardInBuffer()
        seriale.DiscardOutBuffer()

        NumByte = Bytes.Length - 1
        ' Setting bit 7 marks a write; NumByte holds the data length minus one, so a 4-byte write
        ' gives &H83 with device 0.
        ControlByte = CByte(&H80) Or Device Or NumByte
        Dim CodExt As Byte
        If Cod_VerBoard.Contains("0630") Then
            CodExt = 1
            TimeOutRead = 0

        ElseIf IRDA Then
            CodExt = 65
            ' TimeOutRead is the count of leading reply bytes to skip; in IRDA mode the
            ' acknowledgment is the eighth byte.
            TimeOutRead = 7
        Else
            CodExt = 0
            TimeOutRead = 0

        End If
        Start = CLng("&H" & StartAddr)

        PartAlta = Start \ 256
        PartBassa = CByte(Start Mod 256)

        CS_Temp = 0
        For i As Integer = 1 To NumByte + 1 Step 1
            CS_Temp = CS_Temp + Bytes(i - 1)
        Next

        ' The checksum covers the control byte, extension code, both address bytes and every data
        ' byte. Example: WriteS("4", "PrFl" bytes, 0) outside IRDA gives 131 + 0 + 4 + 0 + 372 =
        ' 507, whose low byte is &HFB.
        byte_at_work = (ControlByte + CodExt + PartBassa + PartAlta + CS_Temp) And &HFF
        ReDim Datas(5 + NumByte)
        Datas(0) = CByte(ControlByte)
        Datas(1) = CodExt
        Datas(2) = CByte(PartBassa)
        Datas(3) = CByte(PartAlta)

        For Count = 4 To 4 + NumByte Step 1
            Datas(Count) = Bytes(Count - 4)
        Next
        ' After the loop Count is 5 + NumByte, the index just past the data, where the checksum
        ' goes.
        Datas(Count) = CByte(byte_at_work)
        seriale.Write(Datas, 0, Count + 1)

        Dim timer As Stopwatch = Stopwatch.StartNew()
        Do
        Loop Until (seriale.BytesToRead > (0 + TimeOutRead)) Or (timer.ElapsedMilliseconds > 200)

        If timer.ElapsedMilliseconds > 200 Then
            If cntrnovalid < 3 Then
                cntrnovalid = cntrnovalid + 1
                GoTo retry
            Else
                Return False
            End If
        End If

        ReDim Risp(TimeOutRead + 1)
        seriale.Read(Risp, 0, TimeOutRead + 1)
        ' The board acknowledges by returning the checksum doubled, low byte only; for &HFB it
        ' must answer &HF6. Any other value retries, up to three times.
        If Risp((TimeOutRead)) = ((byte_at_work * 2) And &HFF) Then

            cntrnovalid = 0
            Return True
        Else
            If Not cntrnovalid < 3 Then
                Return False
            End If

            cntrnovalid = cntrnovalid + 1
            GoTo retry

        End If

erroreFatale:
        Return False
    End Function
    ' ******************************************************************************************
    Public Function SendCommand(ByVal Cmd As Byte, ByVal ByteAcc() As Byte, ByRef seriale As SerialPort) As Object
        On Error GoTo erroreCriticoAL
        Dim NumByteA As Byte
        Dim NumByteB As Byte
        Dim ByteControllo As Byte
        Dim Datas() As Byte
        Dim result() As Byte
        Dim result_str() As Byte
        Dim ckcmd As Integer
        Dim ChArray() As Object
        Dim I As Integer
        Dim sw As Stopwatch
        Dim TimeOutRead As Integer
        Dim count As Integer
        Dim CK_CMD_TEMP As Integer


        seriale.DiscardInBuffer()
        seriale.DiscardOutBuffer()


        ByteControllo = &H60
        If IsArray(ByteAcc) Then NumByteA = CByte(ByteAcc.Length)
        NumByteB = 0

        If IsArray(ByteAcc) Then
            For Each item As Byte In ByteAcc
                CK_CMD_TEMP = CK_CMD_TEMP + item
            Next
        End If

        ' Example: Cmd 2 with argument 1 sums to 96 + 1 + 0 + 2 + 1 = 100 and is sent as &H60, 1,
        ' 0, 2, 1, 0, 100.
        ckcmd = (ByteControllo + NumByteA + NumByteB + Cmd + CK_CMD_TEMP) And &HFFFF
        ReDim Datas(5)

        If IsArray(ByteAcc) Then ReDim Datas(5 + ByteAcc.Length)

        Datas(0) = ByteControllo
        Datas(1) = NumByteA
        Datas(2) = NumByteB
        Datas(3) = Cmd

        If IsArray(ByteAcc) Then
            ByteAcc.CopyTo(Datas, 4)
        End If

        Datas(Datas.Length - 2) = CByte(ckcmd \ 256)
        Datas(Datas.Length - 1) = CByte(ckcmd Mod 256)

        seriale.Write(Datas, 0, Datas.Length)

        sw = Stopwatch.StartNew()
        Do
            Application.DoEvents()
        Loop Until (seriale.BytesToRead > 0) Or (sw.ElapsedMilliseconds > 500)

        sw.Stop()
        If sw.ElapsedMilliseconds > 500 Then Return False

        ' The first reply byte is the payload length Ris; Ris + 5 more bytes follow, made of three
        ' header bytes, the payload and two checksum bytes.
        Dim Ris As Integer = seriale.ReadByte()

        sw = Stopwatch.StartNew()
        Do
            Application.DoEvents()
        Loop Until (seriale.BytesToRead >= Ris + 5) Or (sw.ElapsedMilliseconds > 1000)

        If sw.ElapsedMilliseconds > 1000 Then Return False

        ReDim Datas(4 + Ris)

        seriale.Read(Datas, 0, Ris + 5)

        If Datas(2) <> 0 Then Return False

        Dim ICK_CMD As Long
        ' The reply checksum is the sum of the header and payload bytes plus the length byte, kept
        ' to 16 bits.
        For I = 0 To Ris + 2
            ICK_CMD = ICK_CMD + Datas(I)
        Next
        ICK_CMD = ICK_CMD + Ris

        ICK_CMD = ICK_CMD And &HFFFF

        If ICK_CMD <> Datas(Datas.Length - 2) * 256 + Datas(Datas.Length - 1) Then Return False

        ReDim ChArray((Ris - 1))


        ' The payload begins after the three header bytes; Ris of 0 returns an empty array.
        Array.Copy(Datas, 3, ChArray, 0, Ris)

        Return ChArray

erroreCriticoAL:
        Return False
    End Function


    ''' <summary>
    ''' Selects the target for programming: the "PrFl" or "Pf" strings are written to the board with
    ''' WriteS, while a slave number is sent as command 2 with arguments 2 and the slave, followed
    ''' by a wait of up to 4 seconds for &amp;HAA.
    ''' </summary>
    Public Function SendStartString(ByRef seriale As SerialPort) As Boolean

        Dim StartString As String
        Dim risp As Byte
        StartString = getStartSNew()

        ' Exit Function here returns the default False.
        If Abort = True Then
            Exit Function
        End If
        If Not LedOk Then
            ' ReadTimeout applies to each ReadByte, so this fails only if one gap between bytes
            ' exceeds 3 seconds; -1 afterwards restores an unlimited wait.
            seriale.ReadTimeout = 3000
            Try
                Do
                    risp = seriale.ReadByte()
                Loop While (risp <> &HAA)

            Catch ex As System.TimeoutException
                seriale.ReadTimeout = -1
                Return False
            End Try

            seriale.ReadTimeout = -1
        End If

        If StartString = "PrFl" Then
            Dim prfl(3) As Byte


            prfl(0) = &H50   'P
            prfl(1) = &H72   'r
            prfl(2) = &H46   'F
            prfl(3) = &H6C   'l

            If WriteS("4", prfl, 0, seriale) Then
                Return True
            Else
                Return False
            End If
        ElseIf StartString = "Pf" Then
            Dim pf(1) As Byte


            pf(0) = &H50   'P

            pf(1) = &H66    'f

            ' "68" is a hexadecimal address, so the two bytes go to address &H68.
            If WriteS("68", pf, 0, seriale) Then
                Return True
            Else
                Return False
            End If
        Else
            Dim Datas(1) As Byte
            Datas(0) = 2
            ' Here StartString is a slave number from SlaveOK, so it must convert to a value from
            ' 0 to 255.
            Datas(1) = CByte(StartString)

            If TypeOf SendCommand(2, Datas, seriale) Is Boolean Then
                Return False
            End If


            Dim risposta As Byte

            Dim sw As Stopwatch
            sw = New Stopwatch()
            sw = Stopwatch.StartNew()
            Do
                If seriale.BytesToRead > 0 Then risposta = seriale.ReadByte()

            Loop Until (risposta = &HAA) Or (sw.ElapsedMilliseconds > 4000)
            sw.Stop()

            If risposta <> &HAA Then
                MessageBox.Show("Slave communication interrupt !", "Connection refused", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            Else
                Return True
            End If
        End If

    End Function
    ' ******************************************************************************************
    Private Function getStartSNew() As String
        ' With no slaves, Moto picks between the two start strings; otherwise the single slave is
        ' used, or the one at currIndex, which InfoBoard resets to 0.
        If SlaveOK.Count = 0 Then
            If Moto Then
                Return "Pf"
            Else
                Return "PrFl"
            End If
        ElseIf SlaveOK.Count = 1 Then
            Return CStr(SlaveOK.Item(0))
        Else
            Return CStr(SlaveOK.Item(currIndex))
        End If
    End Function
    ' ******************************************************************************************
    Public Function SendNewBlock(ByVal block As Byte, ByVal work As BackgroundWorker, ByRef seriale As SerialPort) As Boolean

        work.ReportProgress(0, "MS Change section")

        Dim dato As Object
        ' The fourth byte is the low byte of the header plus 255; a header of &H10 gives &H0F. The
        ' board must answer &H4F within 900 ms.
        Dim Datas As Byte() = {255, TabHeaderBlock(block), 0, (TabHeaderBlock(block) + 255) And 255}
        seriale.Write(Datas, 0, 4)
        seriale.ReadTimeout = 900
        Try
            dato = seriale.ReadByte
        Catch ex As System.TimeoutException
            seriale.ReadTimeout = -1
            Return False
        End Try
        seriale.ReadTimeout = -1
        If (dato = &H4F) Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Function EraseBlock(ByVal block As Byte, ByVal work As BackgroundWorker, ByRef seriale As SerialPort) As Boolean
        work.ReportProgress(0, "MS Erasing blocks")
        ' The sub-block mask is sent twice, and each of the two reply bytes may take up to 30
        ' seconds; both must be &H4F.
        Dim Datasz As Byte() = {SubBlock(block), SubBlock(block)}
        Dim Risz(1) As Byte
        seriale.Write(Datasz, 0, 2)
        seriale.ReadTimeout = 30000

        Try
            Risz(0) = CByte(seriale.ReadByte)
            Risz(1) = CByte(seriale.ReadByte)
        Catch ex As System.TimeoutException
            seriale.ReadTimeout = -1
            Return False

        End Try

        seriale.ReadTimeout = -1
        If Risz(0) = &H4F And Risz(1) = &H4F Then
            Return True
        Else
            Return False

        End If


    End Function
    ' ******************************************************************************************
    Public Function SendBlock(ByVal block As Byte, ByVal work As BackgroundWorker, ByRef seriale As SerialPort) As Boolean
        Dim AddrS As Long
        Dim Bytes As Double

        Dim OK_c As Integer
        Dim Risp(1) As Byte
        Dim AddrT As Long
        Dim RemB As Integer
        Dim NumB As Integer
        Dim risx As Byte
        Dim count As Integer
        Dim Datas() As Byte
        work.ReportProgress(0, "MS Programming blocks")

        For count = 0 To 4
            work.ReportProgress(0, "BA " & Hex(TabHeaderBlock(block)))
            If (SubBlock(block) And (2 ^ count)) <> 0 Then
                work.ReportProgress(0, "BL " & count)
                ' Only the low 16 bits of the start address are sent, as low byte then high byte.
                AddrS = (TabAddrBlock(block, count).ini And &HFFFF)
                AddrT = TopBlock(block, count) - TabAddrBlock(block, count).ini
                NumB = AddrT \ 128
                RemB = AddrT Mod 128
                ' The page count rounds up: a 300-byte range gives 2 full pages plus 1 for the
                ' remainder, so 3 pages of 128 bytes each.
                If (RemB) Then NumB = NumB + 1

                For OK_c = 0 To NumB - 1 Step 1
                    If Abort Then Return False
                    ReDim Datas(3)

                    Datas(0) = CByte(AddrS And &HFF)
                    Datas(1) = CByte(AddrS \ 256)
                    Datas(2) = 128

                    Datas(3) = check(Datas)
                    seriale.Write(Datas, 0, 4)

                    seriale.ReadTimeout = 10000

                    Try
                        risx = CByte(seriale.ReadByte)

                    Catch ex As TimeoutException
                        seriale.ReadTimeout = -1
                        Return False
                    End Try
                    If risx <> &H4F Then
                        Return False
                    Else
                        ReDim Datas(127)
                        For Contaord As Integer = 0 To 127 Step 1
                            Datas(Contaord) = FlashMem(block, CInt(AddrS + Contaord))
                        Next

                        ' The added 129th slot is zero when check runs, so the checksum covers
                        ' only the 128 data bytes.
                        ReDim Preserve Datas(128)

                        Datas(128) = check(Datas)

                        seriale.Write(Datas, 0, 129)

                        Try
                            Risp(0) = CByte(seriale.ReadByte)
                            Risp(1) = CByte(seriale.ReadByte)
                        Catch ex As TimeoutException

                            seriale.ReadTimeout = -1
                            Return False
                        Catch

                            Return False
                        End Try
                        seriale.ReadTimeout = -1
                        If Not (Risp(0) = &H4F) Or Not (Risp(1) = &H4F) Then
                            Return False
                        Else
                            idxblock += 1
                            ' idxblock counts pages over all blocks; with BlocchiTotali 50 and
                            ' idxblock now 9, progress is (9 + 1) / 50 * 100 = 20, capped at 100.
                            Bytes = ((idxblock + 1) / BlocchiTotali) * 100
                            If Bytes > 100 Then Bytes = 100

                            work.ReportProgress(CInt(Bytes), "PK " & idxblock)

                            MDIForm.Label7.Refresh()
                            MDIForm.Label6.Refresh()
                            MDIForm.Label10.Refresh()

                        End If

                        AddrS = AddrS + 128
                    End If
                Next
            End If
        Next

        Return True

    End Function


    Public Function Terminazione(ByRef seriale As SerialPort, ByVal work As BackgroundWorker) As Boolean
        work.ReportProgress(0, "MS Sending string termination")
        Dim DatiTerm(3) As Byte
        Dim risp As Byte
        ' The terminating frame is four zero bytes; the board has up to 30 seconds to answer &H4F.
        seriale.Write(DatiTerm, 0, 4)
        seriale.ReadTimeout = 30000
        Try
            risp = CByte(seriale.ReadByte)
        Catch ex As System.TimeoutException
            seriale.ReadTimeout = -1
            Return False

        End Try

        seriale.ReadTimeout = -1
        If risp = &H4F Then
            Return True
        Else
            Return False

        End If

    End Function

    ''' <summary>
    ''' Returns the low byte of the sum of every byte in arr; for example the header 0, 1, 128 plus
    ''' its empty slot gives &amp;H81.
    ''' </summary>
    Private Function check(ByVal arr() As Byte) As Byte
        Dim sum As Integer
        For Each item As Byte In arr
            sum += item
            sum = sum And &HFF
        Next
        Return CByte(sum)
    End Function
End Module
