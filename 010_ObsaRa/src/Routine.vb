' Reads and writes grouped device parameters through SendCommand under MDIForm.Lock, keeps the raw
' values in ListVal and pushes every change to the open forms. ReadGroup fills the cache page by
' page and records each group's value width in DimParGR, which writePar later uses to size the
' bytes it sends. setNumeric turns a cached raw value into the number a FullCtr shows, and
' TimerSend_Tick applies the opposite per-group adjustments before calling writePar, so the two
' must change together. writeNumeric debounces edits through timerSend, and the status-bar LEDs
' with their blink timer, file checksum helpers, padding and layout utilities share the same
' module state.
Imports System
Imports System.Diagnostics
Imports System.Windows.Forms


Module Routine
    ''' <summary>
    ''' timerBL drives the error-LED blink in Timerbl_Tick and timerSend is the debounce timer for
    ''' writeNumeric; OnSPanel sets their intervals to 500 ms and 300 ms.
    ''' </summary>
    Public WithEvents timerBL As New Timer()
    Public WithEvents timerSend As New Timer()
    ''' <summary>
    ''' Group, parameter ID and control of the latest edit, read by TimerSend_Tick when timerSend
    ''' fires.
    ''' </summary>
    Dim lastParID As Integer
    Dim lastGroup As Integer
    Dim lastNum As FullCtr
    Public Troll As Boolean

    Public Sub InitErrorCode()
        Dim i As Byte
        ' Fills indices 0 to 254 with the same message; keeping the bound at 254 lets the Byte
        ' counter step to 255 at loop exit without overflowing.
        For i = 0 To 254
            ListErrorCode(i) = "Errore generico"
        Next
    End Sub

    ''' <summary>
    ''' Pads stringa one complement at a time, recursing until the length matches: Formatta("7", 3,
    ''' "0", False) builds "07" and then "007". With append True the padding goes on the right. A
    ''' string already longer than lunghezza raises a message box and yields "".
    ''' </summary>
    Public Function Formatta(ByVal stringa As String, ByVal lunghezza As Integer, ByVal complemento As String, ByVal append As Boolean) As String
        If stringa.Length = lunghezza Then
            Return stringa
        ElseIf stringa.Length > lunghezza Then
            MsgBox("Numero caratteri errato", vbCritical)
            Return ""
        Else
            If append Then
                stringa = Formatta((stringa & complemento), lunghezza, complemento, True)
            Else
                stringa = Formatta((complemento & stringa), lunghezza, complemento, False)
            End If
            Return stringa
        End If
    End Function


    ''' <summary>
    ''' Checks the trailer written by completeCript: sums every byte except the last three into a
    ''' 16-bit total and compares it with the high byte at the end and the low byte three from the
    ''' end, skipping the marker between them. A file shorter than three bytes makes the trailer
    ''' index negative and throws.
    ''' </summary>
    Public Function verifyCheck(ByVal FileName As String) As Boolean
        Dim cont As Integer = 0
        Dim i As Integer = 0
        Dim temp As Integer = 0
        Dim buffer() As Byte

        buffer = My.Computer.FileSystem.ReadAllBytes(FileName)


        For i = 0 To buffer.Count - 4
            cont += buffer(i)
            cont = cont And &HFFFF
        Next

        cont = cont And &HFFFF
        temp = buffer(buffer.Count - 1) * 256 + buffer(buffer.Count - 3)
        If cont <> temp Then Return (False)
        Return (True)
    End Function


    ''' <summary>
    ''' Rewrites the file in place as pairs of original byte and random filler, followed by a
    ''' trailer of checksum low byte, the value 7 and checksum high byte, and returns the new
    ''' buffer. Example: bytes 10,20 (hex) with fillers 05,06 sum to 3B, so the file becomes
    ''' 10,05,20,06,3B,07,00, which verifyCheck accepts.
    ''' </summary>
    Public Function completeCript(ByVal FileName As String)

        Dim cont As Integer = 0
        Dim i As Integer = 0
        Dim CompleteBuffer() As Byte
        Dim buffer() As Byte
        Dim rand As New Random
        buffer = My.Computer.FileSystem.ReadAllBytes(FileName)
        ' An upper bound of 2n+2 gives 2n+3 bytes: 2n interleaved bytes plus the three-byte
        ' trailer.
        ReDim CompleteBuffer(2 * buffer.Count + 2)
        For i = 0 To buffer.Count - 1
            CompleteBuffer(i * 2) = buffer(i)
            CompleteBuffer(i * 2 + 1) = rand.Next(0, 255)
            ' The checksum covers the filler bytes too, matching verifyCheck, which sums
            ' everything before the trailer.
            cont += CInt(CompleteBuffer(i * 2)) + CompleteBuffer(i * 2 + 1)
            cont = cont And &HFFFF
        Next

        cont = cont And &HFFFF

        CompleteBuffer(CompleteBuffer.Count - 3) = cont Mod 256
        CompleteBuffer(CompleteBuffer.Count - 2) = 7
        CompleteBuffer(CompleteBuffer.Count - 1) = cont \ 256
        My.Computer.FileSystem.WriteAllBytes(FileName, CompleteBuffer, False)
        Return CompleteBuffer
    End Function


    ''' <summary>
    ''' Resets the three status images to the ones Led cases 1 to 3 use and sets both timer
    ''' intervals; it should run before either timer starts.
    ''' </summary>
    Sub OnSPanel()
        timerBL.Interval = 500
        timerSend.Interval = 300
        MDIForm.ToolStripStatusLabel1.Image = My.Resources.GTX
        MDIForm.ToolStripStatusLabel2.Image = My.Resources.GRX
        MDIForm.ToolStripStatusLabel3.Image = My.Resources.GER
    End Sub
    ''' <summary>
    ''' Cases 1 to 3 restore one of the three status images and clear the message, while cases 4 to
    ''' 6 switch the same image to its active version and show a message. Any other n changes
    ''' nothing but still repaints.
    ''' </summary>
    Sub Led(ByVal n)
        Select Case n
            Case 1
                MDIForm.ToolStripStatusLabel1.Image = My.Resources.GTX
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 2
                MDIForm.ToolStripStatusLabel2.Image = My.Resources.GRX
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 3
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.GER
                MDIForm.ToolStripStatusLabel4.Text = ""
            Case 4
                MDIForm.ToolStripStatusLabel1.Image = My.Resources.TX
                MDIForm.ToolStripStatusLabel4.Text = "  ... Connecting ..."
            Case 5
                MDIForm.ToolStripStatusLabel2.Image = My.Resources.RX
                MDIForm.ToolStripStatusLabel4.Text = "  ... Connecting ..."
            Case 6
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.ER
                MDIForm.ToolStripStatusLabel4.Text = "    Communication error"
        End Select
        MDIForm.StatusStrip.Refresh()
    End Sub

    ''' <summary>
    ''' Blink phase for Timerbl_Tick, flipped on every tick.
    ''' </summary>
    Private b As Boolean
    ''' <summary>
    ''' While Connect stays True the error image alternates on each tick. Once Connect is False the
    ''' timer stops and Led(3) puts back the idle image.
    ''' </summary>
    Private Sub Timerbl_Tick(sender As Object, e As EventArgs) Handles timerBL.Tick

        If Connect = False Then
            timerBL.Stop()
            Led(3)

        Else
            MDIForm.ToolStripStatusLabel4.Text = "    Communication error"
            If b = True Then
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.GER
                b = False
            Else
                MDIForm.ToolStripStatusLabel3.Image = My.Resources.ER
                b = True
            End If
            MDIForm.StatusStrip.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Under MDIForm.Lock, a first request (page 0) returns the payload length and the per-value
    ''' width. Pages 1, 2 and onward are then fetched, joined and parsed into ListVal when taratura
    ''' is True, or into ListValOOT otherwise. Offline mode returns True without touching the cache.
    ''' A device error or a parse exception returns False and keeps the values already parsed.
    ''' </summary>
    Public Function ReadGroup(ByVal Gruppo As Integer, Optional ByVal taratura As Boolean = True) As Boolean
        Dim lungParametri As Integer
        Dim SubCommand As Byte
        Dim Index2 As Integer
        Dim Indice2 As Integer = 0
        Dim lungPayload As Integer
        Dim esit As esito
        Dim esit2 As esito
        Dim Parameters() As Byte
        Dim Parameters2() As Byte
        Dim WordArray2() As Byte
        Dim k As Integer
        Dim [single] As Long
        Dim mult As Integer

        SyncLock MDIForm.Lock


            If offline Then Return True


            If taratura = True Then
                SubCommand = 1
            Else
                SubCommand = 9
            End If

            ReDim Parameters(4)
            Parameters(0) = SubCommand
            Parameters(1) = Gruppo Mod 256
            Parameters(2) = Gruppo \ 256
            Parameters(3) = 0
            Parameters(4) = 0
            esit = SendCommand(0, &HF4, Parameters)

            If esit.ErrorCode <> 0 Then Return False

            ' The length is three little-endian bytes; byte 3 is the number of bytes per value.
            lungParametri = esit.ReturnedArray(0)
            lungParametri += esit.ReturnedArray(1) * 256
            lungParametri += esit.ReturnedArray(2) * 65536

            mult = esit.ReturnedArray(3)
            ' Only the calibration read records the width that writePar uses to size outgoing
            ' values.
            If taratura = True Then DimParGR(Gruppo) = mult

            lungPayload = DimBuffer - 9

            ' Each pass requests page Index2 \ lungPayload + 1, split into low and high bytes.
            ' Example: length 100 with payload 40 gives Index2 0, 40, 80 and pages 1, 2, 3.
            For Index2 = 0 To lungParametri - 1 Step lungPayload
                ReDim Parameters2(4)
                Parameters2(0) = SubCommand
                Parameters2(1) = Gruppo Mod 256
                Parameters2(2) = Gruppo \ 256
                Parameters2(3) = ((Index2 + lungPayload) \ lungPayload) Mod 256
                Parameters2(4) = ((Index2 + lungPayload) \ lungPayload) \ 256
                esit2 = SendCommand(0, &HF4, Parameters2)
                If esit2.ErrorCode <> 0 Then Return False
                ' Grows WordArray2 and appends the new chunk at Indice2, so pages stay in request
                ' order.
                ReDim Preserve WordArray2(Indice2 + esit2.ReturnedArray.Length - 1)
                Array.Copy(esit2.ReturnedArray, 0, WordArray2, Indice2, esit2.ReturnedArray.Length)
                Indice2 += esit2.ReturnedArray.Length
            Next


            Try

                ' Each record is an index byte k followed by mult value bytes, least significant
                ' first; adding mult to i, plus the loop's own step, lands on the next index.
                ' Example with mult 2: bytes 05,34,12 (hex) store 4660 at k 5. A truncated last
                ' record, or a length of 0 that leaves WordArray2 unset, throws into the Catch.
                For i As Long = 0 To WordArray2.Length - 1
                    k = WordArray2(i)

                    [single] = 0


                    For j As Byte = 0 To mult - 1
                        [single] = [single] + WordArray2(i + 1 + j) * 2 ^ (j * 8)
                    Next

                    If taratura Then
                        ListVal(Gruppo, k) = [single]
                    Else
                        ListValOOT(Gruppo, k) = [single]
                    End If

                    i += mult
                Next
            Catch
                Return False
            End Try

        End SyncLock
        Return True
    End Function
    ''' <summary>
    ''' Sends SubCommand followed by any Dati bytes as one &amp;HF4 request under the lock and
    ''' returns the reply as it is; with Dati Nothing only the subcommand is sent.
    ''' </summary>
    Public Function ReadContin(ByVal SubCommand As Byte, Optional ByVal Dati() As Byte = Nothing) As esito

        SyncLock MDIForm.Lock

            Dim Parameters() As Byte
            Dim result As esito

            ReDim Parameters(0)
            Parameters(0) = SubCommand


            If Dati IsNot Nothing Then
                ReDim Preserve Parameters(Dati.Length)
                Array.Copy(Dati, 0, Parameters, 1, Dati.Length)
            End If

            result = SendCommand(0, &HF4, Parameters)


            Return result
        End SyncLock
    End Function
    ''' <summary>
    ''' Same framing as ReadContin, but Dati is required.
    ''' </summary>
    Public Function WriteOutOfGroup(ByVal SubCommand As Byte, ByVal Dati() As Byte) As esito

        SyncLock MDIForm.Lock

            Dim Parameters() As Byte
            Dim result As esito


            ReDim Parameters(Dati.Length)
            Parameters(0) = SubCommand
            Array.Copy(Dati, 0, Parameters, 1, Dati.Length)

            result = SendCommand(0, &HF4, Parameters)
            Return result
        End SyncLock
    End Function
    ''' <summary>
    ''' Divides the raw value by 10 to the power DecimalPlaces, then applies offsets chosen by group
    ''' and ID. Each adjustment has an opposite in TimerSend_Tick. A cached -1 means no value and
    ''' leaves the control as it is.
    ''' </summary>
    Sub setNumeric(ByVal num As FullCtr, ByVal Gruppo As Integer, ByVal IDPar As Long)
        Dim val As Decimal
        Dim key As String
        Dim ctrl As Object
        Dim keyR As String
        Dim ctrlR As Object

        If ListVal(Gruppo, IDPar) = -1 Then Exit Sub
        val = ListVal(Gruppo, IDPar) / 10 ^ num.DecimalPlaces

        If Gruppo = 13 Then
            If (IDPar >= 24 And IDPar <= 63) Or (IDPar >= 84 And IDPar <= 123) Then
                val += 1
            End If
        End If
        If Gruppo = 13 Then
            If (IDPar >= 0 And IDPar <= 11) Or (IDPar >= 12 And IDPar <= 23) Then
                val += 1
            End If
        End If

        If Gruppo = 17 Then
            If (IDPar Mod 10) = 1 Then
                val += 1
            End If
        End If

        ' ID 4 is shown 5 lower and ID 12 five times larger; TimerSend_Tick adds the 5 back and
        ' divides by 5.
        If Gruppo = 20 And IDPar = 4 Then val -= 5
        If Gruppo = 20 And IDPar = 12 Then val *= 5

        If Gruppo = 21 And IDPar = 4 Then val -= 5
        If Gruppo = 21 And IDPar = 12 Then val *= 5

        ' For IDs 22 to 91, bit 7 is a flag: the matching control on FrmSlaveFreddoA turns
        ' LimeGreen when the flag is set and the low seven bits are not zero. The flag is then
        ' stripped, so raw 133 colours the control and shows 5.
        If Gruppo = 20 And (IDPar >= 22 And IDPar <= 91) Then
            key = "FullCtr" + GetIdxCtrS(IDPar) + "s"
            For Each ctrl In My.Forms.FrmSlaveFreddoA.GroupBox6.Controls
                If ctrl.name = key Then
                    If (val And 128) <> 0 And (val And 127) <> 0 Then
                        ctrl.forecolor = Color.LimeGreen
                        Exit For
                    Else
                        ctrl.forecolor = Color.Black
                        Exit For
                    End If
                End If
            Next
            val = val And 127
        End If
        If Gruppo = 21 And (IDPar >= 22 And IDPar <= 91) Then
            keyR = "FullCtr" + GetIdxCtrS(IDPar) + "s"
            For Each ctrlR In My.Forms.FrmSlaveFreddoB.GroupBox6.Controls
                If ctrlR.name = keyR Then

                    If (val And 128) <> 0 And (val And 127) <> 0 Then
                        ctrlR.forecolor = Color.LimeGreen
                        Exit For
                    Else
                        ctrlR.forecolor = Color.Black
                        Exit For
                    End If
                End If
            Next
            val = val And 127
        End If
        If Gruppo = 22 Then
            If IDPar <= 95 Then
                val += 1
            End If
        End If

        If Gruppo = 23 Then
            If IDPar <= 95 Then
                val += 1
            End If
        End If

        ' Reads the 16-bit raw value as signed, so 65535 shows as -1.
        If Gruppo = 5 And IDPar = 7 Then
            If val > 32767 Then
                val = val - 65536
            End If
        End If
        If Gruppo = 12 Then
            If IDPar = 26 OrElse IDPar = 34 OrElse IDPar = 42 OrElse IDPar = 50 OrElse IDPar = 58 OrElse IDPar = 66 Then
                val += 1
            End If
            ' In these ID ranges, raw values from 100 up are shown 29 lower, so 100 becomes 71;
            ' TimerSend_Tick adds 29 back to anything above 70.
            If (IDPar >= 28 AndAlso IDPar <= 30) OrElse (IDPar >= 36 AndAlso IDPar <= 38) OrElse (IDPar >= 44 AndAlso IDPar <= 46) OrElse (IDPar >= 52 AndAlso IDPar <= 54) OrElse (IDPar >= 60 AndAlso IDPar <= 62) OrElse (IDPar >= 68 AndAlso IDPar <= 70) OrElse (IDPar >= 73 AndAlso IDPar <= 78) Then
                If val >= 100 Then
                    val -= 29
                End If

            End If
        End If
        If Gruppo = 0 And IDPar = 85 Then
            val += 1
            If val > num.Maximum Then
                val = num.Minimum
            End If
        End If

        num.UpdateOOR(val)

    End Sub
    ''' <summary>
    ''' Maps a parameter ID to the number used in control names such as FullCtr10s: IDs ending in 1
    ''' subtract 21 and the others subtract 11, so 31 gives "10" and 35 gives "24".
    ''' </summary>
    Public Function GetIdxCtrS(ByVal IDPar) As String
        If IDPar Mod 10 = 1 Then
            Return IDPar - 21
        Else
            Return IDPar - 11
        End If
    End Function
    ''' <summary>
    ''' Each call stores the control and restarts timerSend, so TimerSend_Tick sends only after the
    ''' edits pause. A new group or ID replaces the stored target only when not busy. The function
    ''' returns no value, so callers get False.
    ''' </summary>
    Public Function writeNumeric(ByVal num As FullCtr, ByVal Gruppo As Integer, ByVal IDPar As Integer) As Boolean
        If busy OrElse (Gruppo = lastGroup AndAlso IDPar = lastParID) Then
            lastNum = num
            timerSend.Stop()
            timerSend.Start()
        Else
            lastGroup = Gruppo
            lastNum = num
            lastParID = IDPar
            timerSend.Start()
        End If

    End Function
    ''' <summary>
    ''' Stopping the timer first makes it fire once per burst of edits.
    ''' </summary>
    Private Sub TimerSend_Tick(sender As Object, e As EventArgs) Handles timerSend.Tick
        Dim val As Integer
        Dim par2 As Long

        timerSend.Stop()

        ' Restores the raw integer: 12.5 with one decimal place gives 125, rounded on conversion
        ' to Integer.
        val = lastNum.Value * 10 ^ lastNum.DecimalPlaces

        If lastGroup = 13 Then
            If (lastParID >= 24 And lastParID <= 63) Or (lastParID >= 84 And lastParID <= 123) Then
                val -= 1
            End If
        End If
        If lastGroup = 13 Then
            If (lastParID >= 0 And lastParID <= 11) Or (lastParID >= 12 And lastParID <= 23) Then
                val -= 1
            End If
        End If

        If lastGroup = 17 Then
            If (lastParID Mod 10) = 1 Then
                val -= 1
            End If
        End If

        If lastGroup = 20 And lastParID = 4 Then val += 5
        If lastGroup = 20 And lastParID = 12 Then val /= 5

        If lastGroup = 21 And lastParID = 4 Then val += 5
        If lastGroup = 21 And lastParID = 12 Then val /= 5

        ' Restores the flag bit that setNumeric strips, taken from the cached raw value, so
        ' editing the number keeps the flag.
        If lastGroup = 20 And (lastParID >= 22 And lastParID <= 91) Then
            par2 = ListVal(lastGroup, lastParID)
            If (par2 And 128) <> 0 Then
                val += 128
            End If


        End If

        If lastGroup = 21 And (lastParID >= 22 And lastParID <= 91) Then
            par2 = ListVal(lastGroup, lastParID)
            If (par2 And 128) <> 0 Then
                val += 128
            End If

        End If

        If lastGroup = 22 Then
            If lastParID <= 95 Then
                val -= 1
            End If
        End If

        If lastGroup = 23 Then
            If lastParID <= 95 Then
                val -= 1
            End If
        End If

        If lastGroup = 5 And lastParID = 7 Then
            If val < 0 Then
                val = val + 65536
            End If
        End If
        If lastGroup = 12 Then
            If lastParID = 26 OrElse lastParID = 34 OrElse lastParID = 42 OrElse lastParID = 50 OrElse lastParID = 58 OrElse lastParID = 66 Then
                val -= 1
            End If
            If (lastParID >= 28 AndAlso lastParID <= 30) OrElse (lastParID >= 36 AndAlso lastParID <= 38) OrElse (lastParID >= 44 AndAlso lastParID <= 46) OrElse (lastParID >= 52 AndAlso lastParID <= 54) OrElse (lastParID >= 60 AndAlso lastParID <= 62) OrElse (lastParID >= 68 AndAlso lastParID <= 70) OrElse (lastParID >= 73 AndAlso lastParID <= 78) Then
                If (val > 70) Then
                    val += 29
                End If

            End If
        End If
        If lastGroup = 0 And lastParID = 85 Then
            val -= 1
        End If

        ' writePar updates the cache and refreshes the forms itself.
        writePar(lastGroup, lastParID, val)

    End Sub
    ''' <summary>
    ''' The new FullCtr is replaced at once by num, so Controllo refers to the caller's control.
    ''' </summary>
    Public Function makePar(ByVal num As FullCtr, ByVal Gruppo As Integer, ByVal ID As Integer) As Par
        Dim p As New Par
        p.Controllo = New FullCtr
        p.Controllo = num
        p.Gruppo = Gruppo
        p.IDPar = ID
        Return p
    End Function


    ''' <summary>
    ''' Returns the first entry whose control has the same Name, or Nothing.
    ''' </summary>
    Public Function getPar(ByVal arrL As ArrayList, ByVal num As FullCtr) As Par
        For Each oPar As Par In arrL
            If oPar.Controllo.Name = num.Name Then
                Return oPar
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends a group write under the lock and stores valore in ListVal only on success or when
    ''' offline. PublishVal runs in every case, so the forms always show the cached value.
    ''' </summary>
    Public Function writePar(ByVal Gruppo As Integer, ByVal ID As Integer, ByVal valore As Long) As Boolean
        Dim Parameters() As Byte
        Dim result As esito
        Dim bitVal() As Byte

        SyncLock MDIForm.Lock
            ' GetBytes yields eight little-endian bytes; trimming to DimParGR(Gruppo) keeps the
            ' low ones, so 300 with width 2 becomes 2C,01 (hex). The width comes from a
            ' calibration ReadGroup.
            bitVal = BitConverter.GetBytes(valore)
            ReDim Preserve bitVal(DimParGR(Gruppo) - 1)

            ' Frame layout: subcommand 3, group low and high bytes, one ID byte, then the value
            ' bytes.
            ReDim Parameters(3 + bitVal.Length)
            Parameters(0) = 3 'scrittura del gruppo
            Parameters(1) = Gruppo Mod 256
            Parameters(2) = Gruppo \ 256
            Parameters(3) = ID
            Array.Copy(bitVal, 0, Parameters, 4, bitVal.Length)
            If offline Then
                ListVal(Gruppo, ID) = valore
                PublishVal(Gruppo, ID)
                Return True
            End If

            result = SendCommand(0, &HF4, Parameters)
            If result.ErrorCode <> 0 Then

                PublishVal(Gruppo, ID)
                Return False
            End If

            ListVal(Gruppo, ID) = valore

            PublishVal(Gruppo, ID)

            Return True
        End SyncLock
    End Function


    ''' <summary>
    ''' Forms that are not Upgradable fail the cast and the exception is ignored, as are exceptions
    ''' from refreshDati.
    ''' </summary>
    Public Sub PublishVal(ByVal Gruppo As Integer, ByVal IDPar As Integer)

        Dim form As Windows.Forms.Form
        For Each form In My.Application.OpenForms
            Try
                CType(form, Upgradable).refreshDati(Gruppo, IDPar)
            Catch ex As Exception
                'non e' detto che tutte le form aperte implementino l'interfaccia,per cui me ne fotto
            End Try
        Next

    End Sub
    ''' <summary>
    ''' With StopThread, messages are pumped once and the thread then blocks for the whole time.
    ''' Otherwise messages are pumped every 10 ms until the time has passed, so Wait(0.5) loops
    ''' about 50 times.
    ''' </summary>
    Public Sub Wait(ByVal time As Double, Optional ByVal StopThread As Boolean = False) 'time in secondi


        If StopThread Then
            Application.DoEvents()
            System.Threading.Thread.Sleep(time * 1000)


        Else
            Dim w As Stopwatch = Stopwatch.StartNew()
            Do
                Application.DoEvents()
                System.Threading.Thread.Sleep(10)
            Loop Until w.ElapsedMilliseconds > time * 1000

        End If

    End Sub

    ''' <summary>
    ''' Writes a fixed six-byte frame straight to SerialPort1, outside SendCommand and MDIForm.Lock,
    ''' then waits half a second while pumping messages.
    ''' </summary>
    Public Sub CambioProtocollo()

        Dim Comando(5) As Byte

        Comando(0) = &HAA
        Comando(1) = &H30
        Comando(2) = &HC
        Comando(3) = &H8
        Comando(4) = &H45
        Comando(5) = 0
        MDIForm.SerialPort1.Write(Comando, 0, Comando.Length)
        Wait(0.5)


    End Sub
    ''' <summary>
    ''' Sends command 4 with a single zero byte through SendCommand, without taking MDIForm.Lock;
    ''' the reply is ignored.
    ''' </summary>
    Public Sub BackToTroll()
        Dim dummy(0) As Byte
        SendCommand(0, 4, dummy)

    End Sub
    ''' <summary>
    ''' Shifting left drops the bits above EndBit from the Byte, and shifting right drops those
    ''' below StartBit. Example: 10110100b with bits 2 to 4 gives 101b, that is 5.
    ''' </summary>
    Public Function GetBit(ByVal B As Byte, Optional ByVal StartBit As Byte = 0, Optional ByVal EndBit As Byte = 7) As Byte
        Return (B << (7 - EndBit)) >> (7 - EndBit + StartBit)
    End Function
    ''' <summary>
    ''' With no parent, the property access throws and the control is centred on the screen working
    ''' area instead.
    ''' </summary>
    Public Sub CentraCtrl(ByVal Ctrl As Control)
        Try
            Ctrl.Left = (Ctrl.Parent.Width - Ctrl.Width) \ 2
            Ctrl.Top = (Ctrl.Parent.Height - Ctrl.Height) \ 2
        Catch
            Ctrl.Left = (My.Computer.Screen.WorkingArea.Size.Width - Ctrl.Width) \ 2
            Ctrl.Top = (My.Computer.Screen.WorkingArea.Size.Height - Ctrl.Height) \ 2
        End Try
    End Sub

    ''' <summary>
    ''' Compares Form.Name; with no match the function ends without Return and yields False.
    ''' </summary>
    Public Function IsOpen(FormName As String) As Boolean
        For Each f As Form In My.Application.OpenForms
            If f.Name = FormName Then Return True
        Next
    End Function
End Module
