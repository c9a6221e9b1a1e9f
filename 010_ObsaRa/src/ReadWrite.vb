' Sends one framed command to a device on the main form's serial port and reads back its framed
' reply, returning the data bytes or an error code in an esito value. SendCommand builds the
' frame: SOH, a little-endian length, the address, the command and any data bytes, a 16-bit
' checksum made by checksum, and EOT. It then polls the port until the reply header and body
' arrive, and verifies the reply's checksum the same way. The module-level busy flag is True for
' the whole exchange and is reset before each return. The timerBL timer is disabled at the start
' and re-enabled on the failure paths.
Imports System.Runtime.CompilerServices
Imports System.IO.Ports
Imports System.Threading
Module ReadWrite

    Public busy As Boolean
    Private SOH As Byte = 1
    Private EOT As Byte = 4
    ''' <summary>
    ''' Timeout in milliseconds for each of the two reply wait loops.
    ''' </summary>
    Private WAITR As Integer = 2000

    '' Result structure
    Structure esito
        ''' <summary>
        ''' Data bytes that follow the reply's first three payload bytes; stays Nothing when the
        ''' reply carries no data.
        ''' </summary>
        Dim ReturnedArray As Byte()
        ''' <summary>
        ''' Zero on success, a local code (249 to 254) set below, or the device's own status byte.
        ''' </summary>
        Dim ErrorCode As Byte
    End Structure

    Public Function SendCommand(ByVal AddrDevice As Byte, cmd As Byte, Optional ByVal Dati() As Byte = Nothing) As esito

        busy = True

        Dim SOdata, SCHK As Integer
        Dim cont As Integer
        Dim Inchk As Integer
        Dim inSOdata As Integer
        Dim usingdefault As Boolean
        Dim exitval As esito = Nothing
        Dim txdata(), rxdata() As Byte
        Dim res As esito = New esito


        Try
            '' Disable PING timer
            timerBL.Enabled = False
            usingdefault = False
' Retry point after CambioProtocollo; both buffers are cleared so bytes left from the failed
' attempt are not read as the reply.
SARAI:
            MDIForm.SerialPort1.DiscardInBuffer()
            MDIForm.SerialPort1.DiscardOutBuffer()

            If TypeOf Dati Is Array Then
                ' The length counts address and command plus data, so a Nothing Dati gives 2.
                SOdata = Dati.Length + 2
            Else
                SOdata = 2
            End If


            ' Frame size is SOdata + 6: SOH, two length bytes, payload, two checksum bytes and
            ' EOT; for example, Dati = {3} gives SOdata 3 and a 9-byte frame.
            ReDim txdata(SOdata + 5)


            txdata(3) = CByte(AddrDevice)
            txdata(4) = CByte(cmd)
            If SOdata > 2 Then
                For cont = 0 To SOdata - 3
                    txdata(5 + cont) = CByte(Dati(cont))
                Next
            End If

            ' The checksum is taken before the header and trailer are filled in, so those slots
            ' are still zero and only address, command and data are summed.
            SCHK = checksum(txdata)

            txdata(0) = SOH
            txdata(1) = CByte(SOdata Mod 256)
            txdata(2) = CByte(SOdata \ 256)
            txdata(txdata.Length - 3) = CByte(SCHK Mod 256)
            txdata(txdata.Length - 2) = CByte(SCHK \ 256)
            txdata(txdata.Length - 1) = CByte(EOT)


            '' TX Green led ON
            Led(4)
            MDIForm.SerialPort1.Write(txdata, 0, txdata.Length)


            If Troll Then
                FrmLog.TextBox1.AppendText("--> ")

                For cont = 0 To txdata.Length - 1
                    FrmLog.TextBox1.AppendText(Microsoft.VisualBasic.Right("0" + Hex(txdata(cont)), 2) & "  ")
                Next
                FrmLog.TextBox1.AppendText(vbNewLine & vbNewLine)
            End If
            ''' No Read
            If AddrDevice = 0 AndAlso cmd = 4 AndAlso Dati IsNot Nothing AndAlso Dati.Length = 1 AndAlso Dati(0) = 0 Then
                Led(1)
                busy = False
                Return exitval
            End If


            ReDim rxdata(2)

            '' Wait the int.
            '' SOH, LSB, MSB
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' Polls every 10 ms and calls DoEvents so the UI keeps running while it waits for SOH
            ' and the two length bytes.
            Do
                Application.DoEvents()
                Thread.Sleep(10)

            Loop Until sw.ElapsedMilliseconds > WAITR Or MDIForm.SerialPort1.BytesToRead >= 3

            ' The first timeout switches protocol and resends from SARAI; usingdefault makes a
            ' second timeout end with 254.
            If sw.ElapsedMilliseconds > WAITR Then
                If usingdefault Then
                    res.ErrorCode = 254
                    GoTo caputorta
                End If
                usingdefault = True
                CambioProtocollo()
                GoTo SARAI
            End If


            sw.Stop()

            MDIForm.SerialPort1.Read(rxdata, 0, 3)


            '' Troll on
            If Troll Then
                FrmLog.TextBox1.AppendText("<-- ")

                For cont = 0 To rxdata.Length - 1
                    FrmLog.TextBox1.AppendText(Microsoft.VisualBasic.Right("0" + Hex(rxdata(cont)), 2) & "  ")
                Next

            End If

            '' SOH
            If rxdata(0) <> SOH Then
                res.ErrorCode = 249
                GoTo Cubrale
            End If

            ''SO Data
            inSOdata = rxdata(1) + rxdata(2) * 256


            ''OK
            ''Tx LED steady ON and Rx LED flashing
            Led(1)
            Led(5)

            ''Wait the full answer
            sw = Stopwatch.StartNew()
            Do
                Application.DoEvents()
                Thread.Sleep(10)

            Loop Until sw.ElapsedMilliseconds > WAITR Or MDIForm.SerialPort1.BytesToRead >= (inSOdata + 3)


            If sw.ElapsedMilliseconds > WAITR Then
                res.ErrorCode = 254
                GoTo caputorta
            End If

            ' Grows the buffer to inSOdata + 6 bytes and keeps the three header bytes, so the body
            ' is read in at offset 3.
            ReDim Preserve rxdata(inSOdata + 5)

            ' Add the rx byte (SO DATA=..., Type, ...., CHKSUM x 2 )
            MDIForm.SerialPort1.Read(rxdata, 3, inSOdata + 3)


            '' Troll on
            If Troll Then
                For cont = 0 To rxdata.Length - 1
                    FrmLog.TextBox1.AppendText(Microsoft.VisualBasic.Right("0" + Hex(rxdata(cont)), 2) & "  ")
                Next
                FrmLog.TextBox1.AppendText(vbNewLine & vbNewLine)
            End If

            ' Inchk is the received checksum, taken from the two bytes before EOT.
            Inchk = rxdata(rxdata.Length - 3) + rxdata(rxdata.Length - 2) * 256
            ' Verifico checksum

            rxdata(0) = &H0
            rxdata(1) = &H0
            rxdata(2) = &H0

            rxdata(rxdata.Length - 3) = &H0
            rxdata(rxdata.Length - 2) = &H0
            rxdata(rxdata.Length - 1) = &H0
            SCHK = checksum(rxdata)

            If SCHK <> Inchk Then
                res.ErrorCode = 252
                GoTo caputorta
            End If

            ' Payload bytes 3 to 5 are skipped and the data starts at index 6; for example,
            ' inSOdata 5 returns rxdata(6) and rxdata(7).
            If inSOdata > 3 Then
                Dim returnval() As Byte
                ReDim returnval(inSOdata - 4)
                Array.Copy(rxdata, 6, returnval, 0, inSOdata - 3)
                res.ErrorCode = 0
                res.ReturnedArray = returnval
                '' Led Rx off
                Led(1)

                '' Tx Green led OFF
                Led(2)
                Led(3)
                busy = False

                Return res
            ElseIf inSOdata = 3 Then
                If rxdata(5) <> 0 Then
                    res.ErrorCode = rxdata(5)

                    '' Led Rx off
                    Led(1)
                    '' Tx Green led OFF
                    Led(2)
                    Led(3)

                    If Dati IsNot Nothing AndAlso Dati(0) = 3 Then MsgBox("Parameter not supported by firmware", MsgBoxStyle.Critical)

                    busy = False
                    Return res
                End If

                '' Led Rx off
                res.ErrorCode = 0
                Led(1)
                '' Tx Green led OFF
                Led(2)
                Led(3)
                busy = False
                Return res
            Else
                ' A payload shorter than three bytes is rejected with 251.
                res.ErrorCode = 251
                GoTo Cubrale
            End If


' Shared exit for timeout, framing and checksum failures: resets the LEDs, re-enables the ping
' timer and returns the error code.
caputorta:
Cubrale:

            '' Led Rx off
            Led(1)
            ''Tx LED OFF
            Led(2)
            Led(3)
            Led(6)

            timerBL.Enabled = True
            busy = False
            Return res
        Catch ex As Exception
            ' Any exception during the exchange is reported as 250.
            res.ErrorCode = 250
            '' Enable PING
            timerBL.Enabled = True
            busy = False
            Return res
        End Try


    End Function

    ''' <summary>
    ''' Adds every byte and wraps at 16 bits; for example, 255 + 255 gives &amp;H01FE, which is sent
    ''' as &amp;HFE then &amp;H01.
    ''' </summary>
    Private Function checksum(ByVal arr As Byte()) As Integer
        Dim chk As Integer
        For Each b As Byte In arr
            chk = (chk + b) And &HFFFF
        Next
        Return chk
    End Function

End Module
