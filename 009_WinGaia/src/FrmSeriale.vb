Imports System.IO.Ports

Public Class FrmSeriale

    Private Sub FrmSeriale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Width = 0
            Height = 0
            Opens = True
            'apri Com
            If TestCom(Pcom, False) = False Then Exit Sub
            If OpenSconf() = False Then Exit Sub
            Opens = False
            Sbusy = True
            'apri thread
            Timer1.Enabled = True


        Catch ex As ObjectDisposedException


        End Try
    End Sub
    ''************************************************************
    ''* Esegue la reale apertura della porta e la verifica       *
    ''*                                                          *
    ''* Pcom= numero della Comx da aprire                        *
    ''************************************************************
    Public Function TestCom(ByVal Com As Integer, ByVal Test As Boolean) As Boolean
        Dim i As Boolean = True

        Dim b As Boolean = False
        Try
            Select Case Test
                Case False
                    SerialPort1.Close()
                    ' PortName is set while the port is closed. For example, Com = 3 gives "COM3".
                    ' Pcom changes only if Open succeeds.
                    SerialPort1.PortName = "COM" & Com
                    Try
                        SerialPort1.Open()
                        b = True
                        Pcom = Com
                    Catch ex As IO.IOException
                        ErroreSeriale = True
                    Catch ex As UnauthorizedAccessException
                        ErroreSeriale = True
                    End Try


                Case i

            End Select

        Catch ex As ObjectDisposedException

        End Try
        Return b

    End Function
    ''***************************************************************************************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Timer1 stays off during Sloop so a 50 ms tick cannot start it again before it
            ' returns.
            Visible = False : Timer1.Enabled = False
            If Sbusy = True Then Sloop()
            Timer1.Enabled = True
        Catch ex As ObjectDisposedException
        End Try
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Dim ss As String
            Dim aascwii As VariantType
            Timer2.Enabled = False
            Try
                SerialPort1.Close() : SerialPort1.Open()
            Catch ex As UnauthorizedAccessException
                Exit Sub
            End Try
            ss = Addloop(Cntadd)
            aascwii = Asc(Mid(ss, 4, 1))
            ' Tests the bit worth 2 (VariantType.Short) in the fourth character.
            If aascwii And VariantType.Short Then
                Starttx()
            Else
                Sbusy = True
            End If
        Catch ex As ObjectDisposedException
        End Try
    End Sub


    'lampeggi velocissimi
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Led(1) : Led(2) : Led(3)

            Timer3.Enabled = False
        Catch ex As ObjectDisposedException
        End Try

    End Sub
    'lampeggi veloci
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

    End Sub

    'lampeggi lenti
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            Dim i As Object = True

            Timer5.Enabled = False

        Catch ex As ObjectDisposedException
        End Try
    End Sub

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

                ' Polling is held while the modal message is open, then resumes.
                Timer1.Enabled = False
                Timer1.Stop()

                MsgBox("Error Com or Board Not Ready", MsgBoxStyle.Critical, "Serial Error")

                Timer1.Enabled = True
                Timer1.Start()

            Catch ex As ObjectDisposedException


            End Try
        End If
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Static Num As Integer
        ' The port raises DataReceived on a thread of its own; the reply is handled on the form's
        ' thread, which owns the timers and the flags that the poll loop shares.
        If InvokeRequired Then BeginInvoke(New System.IO.Ports.SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e) : Exit Sub
        Dim InData(17) As Byte
        Try
            Dim Scrk, Mex As Object
            Dim bt As Integer

            'stru dati ricevuti
            'Flg     status   
            '0       saving
            '1       Reset Saving
            'Num     Stato su 5 Bit
            '10=3 =Saving  ruota con cadenza di 250 ms 
            '01=1 =Reset Saving
            '00=0=Fine Reset Saving


            'Mtk     Byte delle analogiche (3)
            'Stato   Byte delle Digitali (7)
            'Save    Contatore 0 0xffff
            'Time    Orario in Secondi da 0 a23*60*60

            If Saving Then Exit Sub
            ' Proceeds only once more than NUdat+1 bytes are waiting, i.e. the NUdat+1 data bytes
            ' plus a checksum byte; for NUdat = 3 that means at least 5 bytes. A write (command of
            ' 128 or more) is answered with one byte. Otherwise it returns and the next
            ' DataReceived event checks again.
            If If(Asc(Tcmd) < 128, NUdat + 1, 0) >= Me.SerialPort1.BytesToRead Then Exit Sub
            ' A full reply stops the Timer6 watchdog so it does not report the board as not
            ' answering.
            Timer2.Enabled = False : Timer6.Enabled = False : Timer6.Stop()

            bt = SerialPort1.Read(InData, 0, Math.Min(Me.SerialPort1.BytesToRead, InData.Length))
            puntatore += bt
            SerialPort1.DiscardInBuffer() : Me.SerialPort1.DiscardOutBuffer()
            ReturnStr = ""
            For I As Integer = 0 To bt - 1
                ReturnStr = ReturnStr & Chr(CStr(InData(I)))
            Next
            If (Asc(Tcmd) < 128) Then
                Rdat = Mid(ReturnStr, 1, NUdat + 1)
                Mex = Microsoft.VisualBasic.Right(ReturnStr, 1)
                Scrk = 0
                ' The checksum is the sum of the first NUdat+1 bytes kept to 8 bits, compared with
                ' the last byte of the reply. For example, 10 + 250 = 260, And 255 = 4.
                For i As Integer = 0 To NUdat
                    Scrk = (Scrk + Asc(Microsoft.VisualBasic.Mid(ReturnStr, i + 1, 1))) And 255

                Next
                Scrk = Chr(Scrk)
            Else
                Rdat = Tdat
                Mex = ReturnStr
                ' For commands of 128 or more the reply is one byte, expected to be TCk*2 kept to
                ' 8 bits. For example, TCk = 200 gives 400 And 255 = 144.
                Scrk = Chr(TCk * 2 And 255)
            End If

            DataReceived = True
            ' Num is Static, so it counts consecutive bad checksums across events. Each one
            ' resends the command. On the fifth reply the checksum is skipped, Rdat is emptied and
            ' the count restarts.
            If Num <> 4 Then
                If Scrk <> Mex Then
                    Led(6)
                    Num += 1 : Starttx()
                    Exit Sub
                End If

            Else
                Rdat = ""


            End If
            Num = 0
            If Opens Then
                Sbusy = True
            Else
                Tloop()
            End If

        Catch ex As ObjectDisposedException


        End Try
    End Sub


End Class
