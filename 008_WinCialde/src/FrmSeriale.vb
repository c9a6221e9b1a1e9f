' Hosts a serial port on a hidden form and drives a timer-based poll loop over it. Loading opens
' the port Pcom, loads settings through OpenSconf and starts Timer1, which calls Seriale.Sloop
' while Sbusy is set. SerialPort1_DataReceived checks each reply's checksum and resends through
' Starttx on a mismatch. It then calls Seriale.Tloop, or only sets Sbusy while Opens is true.
' Timer2 decides whether to transmit, and Timer6 reports an error when it finds Sbusy false.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.File
Imports System.Object
Imports System.BitConverter
Imports System.Windows.Forms

Public Class FrmSeriale

    ''' <summary>
    ''' Opens stays true while the port and settings load, so a reply arriving meanwhile only sets
    ''' Sbusy; if either step fails the poll loop is never started.
    ''' </summary>
    Private Sub FrmSeriale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Zero size, plus Visible = False in Timer1, keeps the form out of sight as a host for
            ' the port and timers.
            Width = 0
            Height = 0
            Opens = True
            If Me.TestCom(Pcom, False) = False Then
                Exit Sub
            End If

            If OpenSconf() = False Then Exit Sub
            Opens = False
            Sbusy = True
            Timer1.Enabled = True

        Catch Exc As ObjectDisposedException

        End Try
    End Sub
    ''' <summary>
    ''' With Test false, opens COM&lt;Com&gt; and stores it in Pcom, setting ErroreSeriale on
    ''' failure. With Test true, the first port that opens is checked in the menu and becomes Pcom,
    ''' and a port that fails is disabled in the menu.
    ''' </summary>
    Public Function TestCom(ByVal Com As Integer, ByVal Test As Boolean) As Boolean
        TestCom = True
        Dim Open As Boolean = False
        Try
            If Test = False Then
                SerialPort1.Close()
                SerialPort1.PortName = "COM" + CStr(Com)
                Try
                    SerialPort1.Open()
                    Open = True
                    Pcom = Com
                Catch IOExc As IOException
                    ErroreSeriale = True
                Catch UnauthExc As UnauthorizedAccessException
                    ErroreSeriale = True
                End Try

            Else
                If Test = True Then
                    SerialPort1.Close()
                    SerialPort1.PortName = "COM" + CStr(Com)
                    Try
                        SerialPort1.Open()
                        ' Once a port has been accepted, later probes that open leave the menu and
                        ' Pcom unchanged.
                        If OKCom = True Then Exit Try
                        Select Case Com
                            Case 1 : MDIForm.smnuCOM1.Checked = True
                            Case 2 : MDIForm.smnuCOM2.Checked = True
                            Case 3 : MDIForm.smnuCOM3.Checked = True
                            Case 4 : MDIForm.smnuCOM4.Checked = True
                        End Select
                        OKCom = True
                        Pcom = Com
                    Catch IO_Exc As Exception When TypeOf IO_Exc Is System.IO.IOException OrElse TypeOf IO_Exc Is UnauthorizedAccessException
                        Select Case Com
                            Case 1 : MDIForm.smnuCOM1.Enabled = False
                            Case 2 : MDIForm.smnuCOM2.Enabled = False
                            Case 3 : MDIForm.smnuCOM3.Enabled = False
                            Case 4 : MDIForm.smnuCOM4.Enabled = False
                        End Select
                    End Try
                End If

            End If
        Catch Exc As ObjectDisposedException

        End Try

        ' Open is set only in the non-test branch, so in test mode the result is False and success
        ' shows through OKCom and Pcom.
        TestCom = Open

    End Function
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Visible = False
            ' Stopping the timer while Sloop runs keeps ticks from piling up.
            Timer1.Enabled = False
            ' tronco il loop
            If Sbusy = True Then
                Seriale.Sloop()
            End If
            Timer1.Enabled = True
        Catch Exc As ObjectDisposedException

        End Try
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Timer2.Enabled = False
            Try
                SerialPort1.Close()
                SerialPort1.Open()
            Catch exc_Unauth As UnauthorizedAccessException
                Exit Sub
            End Try
            ' The fourth character of the current loop address decides. VariantType.Short equals
            ' 2, so bit 1 is tested: code 6 gives 6 And 2 = 2 and Starttx sends, while code 5
            ' gives 0 and only Sbusy is set.
            Dim addr As String = Addloop(cntadd)
            Dim CMD As VariantType = CInt(Asc(Mid(addr, 4, 1)))
            If CMD And VariantType.Short Then
                Starttx()
            Else : Sbusy = True
            End If

        Catch Exc As ObjectDisposedException

        End Try


    End Sub

    ''' <summary>
    ''' Updates LEDs 1 to 3 once, then stops itself.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Led(1)
            Led(2)
            Led(3)
            Timer3.Enabled = False
        Catch Exc As ObjectDisposedException

        End Try
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

    End Sub


    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            Dim dafare As Object
            dafare = True
            Timer5.Enabled = False
        Catch Exc As ObjectDisposedException

        End Try
    End Sub
    ''' <summary>
    ''' Watchdog: while Sbusy is set it restarts its interval. When Sbusy is false, it stops itself
    ''' and halts the poll loop while the error box shows, then resumes only Timer1.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Sbusy Then

            Timer6.Enabled = False
            Timer6.Stop()
            Timer6.Enabled = True
            Timer6.Start()
        Else
            Try

                Timer6.Enabled = False
                Timer6.Stop()
                Timer1.Enabled = False
                Timer1.Stop()
                MsgBox("Error Com or Board Not Ready", MsgBoxStyle.Critical, "Serial Error")
                Timer1.Enabled = True
                Timer1.Start()
            Catch Exc As ObjectDisposedException

            End Try

        End If

    End Sub
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Counts consecutive checksum failures across calls.
        Static ao As Integer
        ' The port raises DataReceived on a thread of its own; the reply is handled on the form's
        ' thread, which owns the timers and the flags that the poll loop shares.
        If InvokeRequired Then BeginInvoke(New System.IO.Ports.SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e) : Exit Sub
        Dim Reply(17) As Byte
        Dim j, i, Ck, RetCk
        Dim bytes As Integer
        Dim CalcCk

        Try
            If Saving Then Exit Sub
            ' A reply is handled only once more than NUdat+1 bytes are waiting, meaning the data
            ' bytes plus one checksum byte. With NUdat = 3, at least 5 bytes must be waiting. A
            ' write (command of 128 or more) is answered with one byte.
            If If(Asc(Tcmd) < 128, NUdat + 1, 0) >= SerialPort1.BytesToRead Then Exit Sub
            ' There are characters in the buffer

            Timer2.Enabled = False
            ' A reply has arrived, so the pending transmit timer and the watchdog stop.
            Timer6.Enabled = False
            Timer6.Stop()

            ' Bytes land from offset puntatore, which advances by the count read; both buffers are
            ' then emptied so leftovers cannot mix into the next reply.
            bytes = SerialPort1.Read(Reply, puntatore, SerialPort1.BytesToRead)
            puntatore = puntatore + bytes
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
            ReturnStr = ""

            For i = 0 To bytes - 1
                ReturnStr = ReturnStr + Chr(CInt(CStr(Reply(i))))
            Next i

            If Asc(Tcmd) < 128 Then
                Rdat = Mid(ReturnStr, 1, NUdat + 1)
                RetCk = Strings.Right(ReturnStr, 1)
                Ck = 0
                ' The checksum is the low byte of the sum of the first NUdat+1 characters. With
                ' NUdat = 3 and codes 100, 100, 50, 10 the sum is 260, and 260 And 255 gives 4, so
                ' the last byte must be Chr(4).
                For j = 0 To NUdat
                    Ck = (Ck + Asc(Mid(ReturnStr, j + 1, 1))) And 255

                Next j
                CalcCk = Chr(Ck)

            Else
                Rdat = Tdat
                RetCk = ReturnStr

                ' The single-byte answer to a write must equal twice the sent checksum, low byte
                ' only: TCk = 200 gives 400 And 255 = 144.
                CalcCk = Chr((TCk * 2) And 255)

            End If
            DataReceived = True
            ' A bad checksum lights LED 6 and resends. Once four tries have failed, the next reply
            ' is accepted with Rdat cleared, and the counter resets.
            If Not (ao = 4) Then
                If CalcCk <> RetCk Then

                    Led(6)
                    ao = ao + 1
                    Starttx()
                    Exit Sub
                End If
            Else
                Rdat = ""
            End If
            ao = 0

            ' During loading only Sbusy is set; otherwise Seriale.Tloop continues the exchange.
            If Opens Then
                Sbusy = True
            Else
                Seriale.Tloop()

            End If

        Catch Exc As ObjectDisposedException

        End Try
    End Sub
End Class
