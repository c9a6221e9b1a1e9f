''' <summary>
''' Acts as a launcher: at startup it takes a level letter and a full or demo mode from the command
''' line, then fills the language and COM port menus and restores the saved choices through LoadINI.
''' The two menu handlers store the chosen Language and Pcom and persist them with SaveINI. Connect
''' opens SP, reads the device identity with Read, closes the port again and starts a board-specific
''' executable before ending this program. Closing the form starts WINRALTATO.EXE from the parent
''' folder and ends the application.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim texto As String

        Text = My.Application.Info.Title

        CreateMnuLanguage(mnuLanguage, AddressOf smnuLanguage_Click)
        CreateMnuCOM(mnuCOM, AddressOf smnuCOM_Click)
        LoadINI(mnuLanguage, mnuCOM, AddressOf smnuLanguage_Click, AddressOf smnuCOM_Click)
        Try

            ' The third character picks the level: "0" means level 0 in demo mode, and letters map
            ' in order with J and K skipped, so "L" gives 10. An unknown letter leaves Livello
            ' unchanged. Arguments shorter than three characters make Substring throw, and the
            ' Catch then forces demo mode.
            texto = Command()

            Dim c As String = texto.Substring(2, 1)
            Select Case c
                Case "0"
                    Livello = 0
                    Demo = True
                Case "A"
                    Livello = 1
                Case "B"
                    Livello = 2
                Case "C"
                    Livello = 3
                Case "D"
                    Livello = 4
                Case "E"
                    Livello = 5
                Case "F"
                    Livello = 6
                Case "G"
                    Livello = 7
                Case "H"
                    Livello = 8
                Case "I"
                    Livello = 9
                Case "L"
                    Livello = 10

            End Select
            ' The prefix is checked after the level, so "/F0" sets Demo to True and then clears it
            ' again.
            If texto.Substring(0, 2) = "/F" Then
                Demo = False
            End If

            If texto.Substring(0, 2) = "/T" Then
                Demo = True
            End If
        Catch

            Demo = True
        End Try

        ' Demo mode disables Connect, so no device is ever opened.
        If Demo = True Then
            Me.mnuConnect.Enabled = False
            Text = Text + " - DEMO"
        End If

    End Sub

    ''' <summary>
    ''' The port list is rebuilt each time the menu is clicked, so ports attached after startup
    ''' appear.
    ''' </summary>
    Private Sub nmuCOM_Click(sender As System.Object, e As System.EventArgs) Handles mnuCOM.Click

        CreateMnuCOM(mnuCOM, AddressOf smnuCOM_Click)

    End Sub

    ''' <summary>
    ''' It accepts a menu item or a plain port-name string. For a string, the late-bound sender.text
    ''' fails and the Catch uses the string itself, then ticks the matching item. For example, the
    ''' item "COM5 USB Serial" is cut at its first space to "COM5".
    ''' </summary>
    Sub smnuCOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As Object
        Dim s As String = ""
        For Each c In mnuCOM.DropDownItems
            c.checked = False
        Next
        Try
            sender.checked = True
            s = sender.text
            If s.Contains("USB") Then
                s = s.Remove(s.IndexOf(" "))
            End If
            Pcom = s
        Catch

            Pcom = sender

            For Each c In mnuCOM.DropDownItems
                s = c.text
                If s.Contains("USB") Then
                    s = s.Remove(s.IndexOf(" "))
                End If
                If Pcom = s Then
                    c.checked = True
                    Exit For
                End If
            Next

        End Try

        ' A SerialPort must be closed before PortName can change, so the port is closed first.
        If SP.IsOpen = True Then
            SP.Close()
        End If
        SP.PortName = Pcom

        SaveINI()

    End Sub

    ''' <summary>
    ''' If the sender is not a menu item, the Catch keeps the current Language and only refreshes
    ''' the ticks.
    ''' </summary>
    Sub smnuLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim s As String = ""
        Try
            s = sender.text
            Language = s
        Catch

            s = Language

        End Try

        Dim c As Object
        For Each c In mnuLanguage.DropDownItems

            If c.text = s Then
                c.checked = True
            Else
                c.checked = False
            End If
        Next


        SaveINI()

    End Sub

    Private Sub smnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuAbout.Click
        FrmInfo.Show()

    End Sub

    Private Sub smnuPrograms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuPrograms.Click

        FrmInfoPRG.Show()

    End Sub

    Private Sub mnuConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnect.Click
        Dim HH As Integer, SSS As String, TMP() As Byte, chr6 As Byte, AUTO As Boolean
        Dim Pricass As String, command As String

        ' The menu stays disabled while connecting to block re-entry, and every exit path
        ' re-enables it.
        MenuStrip1.Enabled = False
        If Pcom = "" Then
            MsgBox("Select port COM", vbCritical, "ERROR")
            MenuStrip1.Enabled = True
            Exit Sub
        End If

        Try
            If SP.IsOpen = False Then SP.Open()
        Catch

            MsgBox("Device not ready", vbCritical, "ERROR")
            MenuStrip1.Enabled = True
            Exit Sub

        End Try
        Try
            TMP = Read(0, 16, 16, SP)
            ' The ID uses the low nibble of byte 13 as its high part. For example, bytes 0x21 and
            ' 0x35 give 1*256+53=309.
            HH = ((TMP(13) Mod 16) * 256) + TMP(12)
            TMP = Read(13, 1, 0, SP)

            chr6 = TMP(0)
            If (chr6 And &H80) <> 0 Then AUTO = True

        Catch

            MsgBox("Communication error", vbCritical, "ERROR")
            MenuStrip1.Enabled = True
            Exit Sub
        End Try
        Try
            ' The port is released before the launch so the started program can open it.
            If SP.IsOpen = True Then SP.Close()
        Catch

            MsgBox("Device not ready", vbCritical, "ERROR")
            MenuStrip1.Enabled = True
            Exit Sub

        End Try

        SSS = ""
        command = ""
        ' AUTO or an unlisted ID selects BoardPro05. The argument is "/F" plus the level letter
        ' Chr(Asc("A")+Livello-1), so level 3 gives "/FC". The digits after "COM" are appended, so
        ' COM5 yields "/FC5". Non-AUTO IDs 256 and 267 omit the port digits.
        Select Case HH
            Case 256
                If AUTO Then

                    SSS = "BoardPro05"
                    command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1) + Pcom.Substring(3)

                Else

                    SSS = "BoardPro256"
                    command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1)

                End If

            Case 267
                If AUTO Then

                    SSS = "BoardPro05"
                    command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1) + Pcom.Substring(3)

                Else

                    SSS = "BoardPro267"
                    command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1)

                End If
            Case 309
                If AUTO Then

                    SSS = "BoardPro05"

                Else

                    SSS = "BoardPro309"

                End If
                command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1) + Pcom.Substring(3)
            Case Else
                SSS = "BoardPro05"
                command = Chr(34) + My.Application.Info.DirectoryPath + "\" + SSS + "\" + SSS + ".exe" + Chr(34) + " /F" + Chr(Asc("A") + Livello - 1) + Pcom.Substring(3)
        End Select
        Pricass = command
        Try
            ' Shell throws if the executable is missing. Only a successful launch reaches End,
            ' which terminates this launcher.
            Shell(Pricass, AppWinStyle.NormalFocus)
            End
        Catch
            MsgBox("File not found", vbCritical, "ERROR")
        End Try
        MenuStrip1.Enabled = True
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim command As String

        ' The current directory is set to the app folder and then moved up one level, so
        ' WINRALTATO.EXE is looked for in the parent folder. Launch failures are ignored and End
        ' still runs.
        My.Computer.FileSystem.CurrentDirectory = My.Application.Info.DirectoryPath
        ChDir("..")
        command = Chr(34) + My.Computer.FileSystem.CurrentDirectory + "\" & "WINRALTATO.EXE" + Chr(34)
        Try
            Shell(command, AppWinStyle.NormalFocus)
        Catch
        End Try
        End
    End Sub


End Class
