' Launcher window that shows one button per installed tool and starts the chosen program as a
' separate process, then ends itself. On load it wires the buttons and the software menu items to
' one click handler, hides each button whose registration file is missing (showing its menu item
' instead), then packs the visible buttons into a fixed order. The click handler turns the clicked
' control's text into a quoted executable path, sometimes with a switch built from Livello, stores
' it in FileName and calls StartSW. For one entry it first probes serial ports through
' GetBoardCode and Read to choose which program to run.
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class MDIForm
    ''' <summary>
    ''' Holds the form's buttons indexed by the number in their name minus one, filled by
    ''' InitMatrix.
    ''' </summary>
    Dim ButtonPRG As New Collections.ObjectModel.Collection(Of Button)
    ''' <summary>
    ''' Directory is the launcher's own folder, the root of every launched path; Livello_tmp is the
    ''' level letter used in command-line switches.
    ''' </summary>
    Private Directory, Livello_tmp As String
    ''' <summary>
    ''' Set by Label1_Click or Button_Click and read by StartSW, so it must be assigned before each
    ''' StartSW call.
    ''' </summary>
    Public FileName As String

    ''' <summary>
    ''' Order matters: SetVisible must run before SortButton because SortButton repositions buttons
    ''' according to their Visible state.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Directory = My.Application.Info.DirectoryPath
        InitMatrix()
        For Each ct As ToolStripMenuItem In mnuSoftware.DropDownItems
            AddHandler ct.Click, AddressOf Button_Click
        Next
        SetVisible()
        SortButton()
        ' Level 0 gives "0", otherwise a letter: Livello 1 gives "A", Livello 2 gives "B".
        If Livello = 0 Then Livello_tmp = "0" Else Livello_tmp = Chr(64 + Livello)
    End Sub

    ''' <summary>
    ''' The first pass sizes the collection with one entry per control whose name contains "Button";
    ''' the second pass overwrites each entry by index and attaches the shared click handler.
    ''' </summary>
    Sub InitMatrix()
        Dim i As Object = Nothing
        Dim NomeButton As String
        Dim Sommat As Object = Nothing
        For Each Ct As Control In Me.Controls
            NomeButton = Ct.Name
            If InStr(NomeButton, "Button") Then
                ButtonPRG.Add(Ct)
                Sommat += 1
            End If
        Next Ct
        For Each Ct As Control In Me.Controls
            NomeButton = Ct.Name
            If InStr(NomeButton, "Button") Then
                Console.WriteLine(NomeButton)
                ' Takes up to two characters after "Button": "Button12" gives 12 and index 11,
                ' "Button3" gives "3" and index 2.
                i = CDbl(Mid(NomeButton, 7, 2)) - 1
                ButtonPRG(i) = Ct
                AddHandler ButtonPRG(i).Click, AddressOf Button_Click
            End If
        Next Ct
    End Sub

    ''' <summary>
    ''' Visible buttons are moved, in the fixed order of VectB, onto the screen positions of the
    ''' first slots, so hidden buttons leave no gaps.
    ''' </summary>
    Private Sub SortButton()
        Dim VectB(19) As Button
        VectB(0) = Button1
        VectB(1) = Button2
        VectB(2) = Button3
        VectB(3) = Button11
        VectB(4) = Button12
        VectB(5) = Button18
        VectB(6) = Button15
        VectB(7) = Button10
        VectB(8) = Button16
        VectB(9) = Button14
        VectB(10) = Button19
        VectB(11) = Button13
        VectB(12) = Button7
        VectB(13) = Button4
        VectB(14) = Button6
        VectB(15) = Button17
        VectB(16) = Button8
        VectB(17) = Button5
        VectB(18) = Button9
        VectB(19) = Button20
        Dim VectC(19) As Boolean
        For cont As Integer = 0 To 19
            If VectB(cont).Visible Then VectC(cont) = True
        Next
        ' VectReplace keeps only the visible buttons in VectB order; cont1 ends as their count.
        Dim VectReplace(19) As Button, cont1 As Byte
        For cont As Integer = 0 To 19
            If VectC(cont) Then
                VectReplace(cont1) = VectB(cont)
                cont1 += 1
            End If
        Next
        ' Runs backwards so each slot's location is read before the button that currently occupies
        ' it is moved; VectReplace(cont) always comes from a slot at or after cont. Example: with
        ' VectB(0) hidden, VectB(1) takes VectB(0)'s place.
        For cont As Integer = cont1 - 1 To 0 Step -1
            VectReplace(cont).Location = VectB(cont).Location
            VectReplace(cont).Refresh()
            ' Label1 follows the WinGaia button, offset 8 down and 86 right, wherever that button
            ' lands.
            If VectReplace(cont).Text = "WinGaia" Then
                Label1.Top = VectReplace(cont).Top + 8
                Label1.Left = VectReplace(cont).Left + 86
                Label1.Refresh()
            End If
        Next

    End Sub

    ''' <summary>
    ''' For each product, a registration file longer than 22 bytes shows the button and hides the
    ''' matching menu item; a missing or shorter file does the reverse.
    ''' </summary>
    Private Sub SetVisible()
        'WinModem
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0090.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0090.RES").Length > 22 Then
            Button3.Visible = True
            smnuWinModem.Visible = False
        Else
            Button3.Visible = False
            smnuWinModem.Visible = True
        End If
        'WinKey
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0086.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0086.RES").Length > 22 Then
            Button12.Visible = True
            smnuWinKey.Visible = False
        Else
            Button12.Visible = False
            smnuWinKey.Visible = True
        End If
        'ProgMess
        Dim Basedir As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        Basedir = Basedir.Substring(0, Basedir.LastIndexOf(IO.Path.DirectorySeparatorChar))
        Basedir = Basedir.Substring(0, Basedir.LastIndexOf(IO.Path.DirectorySeparatorChar))
        Dim f1, f2 As Integer
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0152.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0152.RES").Length > 22 Then f1 = 1 Else f1 = 0
        If My.Computer.FileSystem.FileExists(Basedir & "\NewProgMess\REGD0152.RES") AndAlso My.Computer.FileSystem.GetFileInfo(Basedir & "\NewProgMess\REGD0152.RES").Length > 22 Then f2 = 1 Else f2 = 0
        ' Either location is enough; Or on the two 0/1 flags is nonzero when at least one file
        ' qualifies.
        If f1 Or f2 Then
            Button18.Visible = True
            smnuProgMess.Visible = False
        Else
            Button18.Visible = False
            smnuProgMess.Visible = True
        End If
        'ChipCard
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0068.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0068.RES").Length > 22 Then
            Button10.Visible = True
            smnuChipCard.Visible = False
        Else
            Button10.Visible = False
            smnuChipCard.Visible = True
        End If
        'WinPririNix
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0178.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0178.RES").Length > 22 Then
            Button19.Visible = True
            smnuWinPririNix.Visible = False
        Else
            Button19.Visible = False
            smnuWinPririNix.Visible = True
        End If
        'WinCialde
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0136.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0136.RES").Length > 22 Then
            Button7.Visible = True
            smnuWinCialde.Visible = False
        Else
            Button7.Visible = False
            smnuWinCialde.Visible = True
        End If
        'WinMonza
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0122.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0122.RES").Length > 22 Then
            Button4.Visible = True
            smnuWinMonza.Visible = False
        Else
            Button4.Visible = False
            smnuWinMonza.Visible = True
        End If
        'WinSofia
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0132.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0132.RES").Length > 22 Then
            Button6.Visible = True
            smnuWinSofia.Visible = False
        Else
            Button6.Visible = False
            smnuWinSofia.Visible = True
        End If
        'WinVend
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0163.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0163.RES").Length > 22 Then
            Button17.Visible = True
            smnuWinVend.Visible = False
        Else
            Button17.Visible = False
            smnuWinVend.Visible = True
        End If
        'WinLattine&Bottiglie
        If My.Computer.FileSystem.FileExists("C:\Windows\REGD0128.RES") AndAlso My.Computer.FileSystem.GetFileInfo("C:\Windows\REGD0128.RES").Length > 22 Then
            Button5.Visible = True
            smnuLattineBottiglie.Visible = False
        Else
            Button5.Visible = False
            smnuLattineBottiglie.Visible = True
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        FileName = Chr(34) & Directory & "\WinGaia\WinGaia.exe" & Chr(34)
        StartSW()
    End Sub

    ''' <summary>
    ''' Reads the Text of the sender, so a button and a menu item with the same text launch the same
    ''' program. Text that matches no case leaves FileName empty and nothing starts.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Button As String = sender.text
        Dim Passaggio As String
        FileName = ""
        Select Case Button
            Case "WinPririNix"
                FileName = Chr(34) & Directory & "\" & Button & "\WinPririNix.exe" & Chr(34)
            Case "FlashMotorola"
                ' Livello 2 gives the switch " /FB3", level 0 gives " /F03".
                Passaggio = " /F" & Livello_tmp & "3"
                FileName = Chr(34) & Directory & "\" & Button & "\Flash_HC908-19.exe" & Chr(34) & Passaggio
            Case "FlashBrilanix"
                Passaggio = " /F" & Livello_tmp & "3"
                FileName = Chr(34) & Directory & "\" & Button & "\Flash-Brilanix.exe" & Chr(34) & Passaggio
            Case "WinMonza"
                FileName = Chr(34) & Directory & "\" & Button & "\WinMonza.exe" & Chr(34)
            Case "Lattine&Bottiglie"
                FileName = Chr(34) & Directory & "\" & "WinLattine&Bottiglie" & "\WinVendo.exe" & Chr(34)
            Case "WinSofia"
                FileName = Chr(34) & Directory & "\" & Button & "\WinSofia.exe" & Chr(34)
            Case "WinCialde"
                FileName = Chr(34) & Directory & "\" & Button & "\WinCialde.exe" & Chr(34)
            Case "WinInCup"
                FileName = Chr(34) & Directory & "\" & Button & "\WinLyovel.exe" & Chr(34)
            Case "WinGaia"
                FileName = Chr(34) & Directory & "\" & Button & "\WinGaia.exe" & Chr(34)
            Case "WinVend"
                FileName = Chr(34) & Directory & "\" & Button & "\WinVendare.exe" & Chr(34)
            Case "ChipCard"
                FileName = Chr(34) & Directory & "\" & Button & "\Prog_Chipcard.exe" & Chr(34)
            Case "VSPS"
                FileName = Chr(34) & Directory & "\" & Button & "\VSPS.exe" & Chr(34)
            Case "WinModem"
                FileName = Chr(34) & Directory & "\" & Button & "\ModemGSM.exe" & Chr(34)
            Case "WinKey"
                FileName = Chr(34) & Directory & "\" & Button & "\WinKey.exe" & Chr(34)
            Case "WinBVM"
                Passaggio = " /" & Button
                FileName = Chr(34) & Directory & "\" & "SoftwareAperto" & "\" & "NuovaMaster.exe" & Chr(34) & Passaggio
            ' The form is disabled while serial ports are probed. One board code starts
            ' NuovaMaster, another starts ObsaRa, and any other result shows FrmOffline and leaves
            ' FileName empty.
            Case "WinFENNOTO"
                Me.Enabled = False
                Dim BoardCode As String = GetBoardCode()
                If BoardCode = "0581AA" Then
                    Passaggio = " /" & Button
                    FileName = Chr(34) & Directory & "\" & "SoftwareAperto" & "\" & "NuovaMaster.exe" & Chr(34) & Passaggio
                ElseIf BoardCode = "0581AB" Then
                    FileName = Chr(34) & Directory & "\" & "ObsaRa" & "\" & "ObsaRa.exe" & Chr(34)
                Else
                    FrmOffline.ShowDialog()
                End If
                Me.Enabled = True
            Case "BoardPro"
                Passaggio = " /F" & Livello_tmp & "1"
                FileName = Chr(34) & Directory & "\" & Button & "\BoardPro.exe" & Chr(34) & Passaggio
            Case "MsgEeprom"
                Passaggio = " /F" & Livello_tmp & "1"
                FileName = Chr(34) & Directory & "\" & Button & "\MsgEeprom.exe" & Chr(34) & Passaggio
            Case "ProgMess"
                FileName = Chr(34) & Directory & "\" & Button & "\NewProgMess.exe" & Chr(34)
            Case "ProgMess_old"
                Passaggio = " /F" & Livello_tmp
                FileName = Chr(34) & Directory & "\" & Button & "\ProgMess.exe" & Chr(34) & Passaggio
        End Select
        If FileName <> "" Then StartSW()
    End Sub

    ''' <summary>
    ''' Shell with style 1 opens the program in a normal focused window, then End stops this
    ''' launcher at once. If Shell throws, a message is shown and the launcher stays open.
    ''' </summary>
    Private Sub StartSW()
        Try
            Shell(FileName, 1)
            End
        Catch
            MsgBox("Program not available,please conctact service" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first of the two accepted board codes found, or else the last code decoded from
    ''' any port, or "" if no port answered validly.
    ''' </summary>
    Private Function GetBoardCode() As String
        Dim boardCode As String = ""
        Dim _seriallist As New List(Of String)(My.Computer.Ports.SerialPortNames.ToList.Distinct.ToList)
        ' Keeps only names of the form "COM" plus a number from 1 to 256. It walks backwards so
        ' RemoveAt does not shift entries that have not been checked yet.
        For x As Integer = _seriallist.Count - 1 To 0 Step -1
            If _seriallist(x).Length >= 4 Then
                If _seriallist(x).Substring(0, 3) = "COM" Then
                    If IsNumeric(_seriallist(x).Substring(3)) Then
                        If Val(_seriallist(x).Substring(3)) >= 1 Then
                            If Val(_seriallist(x).Substring(3)) <= 256 Then Continue For
                        End If
                    End If
                End If
            End If
            _seriallist.RemoveAt(x)
        Next
        Dim boardUSB As String = GetUSBT.GetUSB
        ' A non-empty name from GetUSBT.GetUSB is moved to the front so it is tried first; Remove
        ' before Insert avoids a duplicate.
        If boardUSB <> "" Then
            _seriallist.Remove(boardUSB)
            _seriallist.Insert(0, boardUSB)
        End If
        For Each serialp As String In _seriallist
            Try
                SerialPort1.PortName = serialp
                SerialPort1.Open()
                ' A port with carrier detect held is closed and skipped without being queried.
                If SerialPort1.CDHolding Then
                    SerialPort1.Close()
                    Continue For
                End If
                Dim datDecod As Object = Read("A", 4, &H10)
                SerialPort1.Close()
                If TypeOf datDecod Is Array Then
                    ' Bytes 2 and 3 form a 12-bit number printed with four digits, followed by "A"
                    ' and a letter from byte 0. Example: byte 2 = 69, byte 3 = 2, byte 0 = 0 gives
                    ' 69 + 512 = 581, then "0581AA".
                    boardCode = Format(datDecod(2) + (datDecod(3) And 15) * 256, "0000") & "A" & Chr(65 + datDecod(0))
                    If boardCode = "0581AA" OrElse boardCode = "0581AB" Then Exit For
                End If
            Catch
                ' Any failure closes the port if it is open and moves on to the next port.
                Try
                    If SerialPort1.IsOpen Then SerialPort1.Close()
                Catch
                End Try
            End Try
        Next
        Return boardCode
    End Function

    ''' <summary>
    ''' Sends a 5-byte request and returns a byte array of NumByte items, or False on timeout or bad
    ''' checksum; callers test for an Array.
    ''' </summary>
    Function Read(ByVal StartAddr As String, ByVal NumByte As Integer, ByVal Device As Byte) As Object
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        Dim Parity As Byte = 0
        Dim DimByte As Long = CLng("&H" & StartAddr)
        Dim Mod256 As Long = DimByte \ 256
        Dim Rem256 As Long = DimByte Mod 256
        ' Checksum is the sum of the four header bytes modulo 256. For Read("A", 4, &H10): first
        ' byte &H13 (19), address 10 gives low 10 and high 0, so the total is 29.
        Dim ByteT As Long = ((Parity Or Device Or (NumByte - 1)) + Parity + Rem256 + Mod256) And 255
        Dim Data1(4) As Byte
        Data1(0) = Parity Or Device Or (NumByte - 1)
        Data1(1) = Parity
        Data1(2) = Rem256
        Data1(3) = Mod256
        Data1(4) = ByteT
        SerialPort1.Write(Data1, 0, 5)
        Dim Sw As Stopwatch = Stopwatch.StartNew
        ' Polls every 10 ms, with DoEvents keeping the UI responsive, until more than NumByte
        ' bytes are waiting (data plus checksum) or 500 ms have passed.
        Do
            Threading.Thread.Sleep(10)
            Application.DoEvents()
        Loop While (SerialPort1.BytesToRead <= (NumByte) AndAlso Sw.ElapsedMilliseconds <= 500)
        Sw.Stop()
        If Sw.ElapsedMilliseconds > 500 Then Return False
        Dim Data(NumByte) As Byte
        Dim Control As Long
        SerialPort1.Read(Data, 0, NumByte + 1)
        ' The reply's last byte must equal the sum of the data bytes modulo 256.
        For x As Integer = 0 To NumByte - 1
            Control = Control + Data(x)
        Next
        Control = Control And 255
        If Control <> Data(NumByte) Then Return False
        ' Drops the checksum byte so only the NumByte data bytes are returned.
        ReDim Preserve Data(NumByte - 1)
        Return Data

    End Function


    Private Sub ProgramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramsToolStripMenuItem.Click
        FrmInfoPRG.Show()
    End Sub

    Private Sub AboutMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMeToolStripMenuItem.Click
        FrmInfo.Show()
    End Sub

    ''' <summary>
    ''' End terminates the whole process immediately, closing any forms this window opened.
    ''' </summary>
    Private Sub Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
        End
    End Sub
End Class
