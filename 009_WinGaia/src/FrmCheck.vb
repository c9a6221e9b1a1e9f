' Checks whether this workstation is activated and at what level before the main window opens.
' Load derives an eight-character machine number from the drive serial and reads or creates a
' registration file, verifying its machine prefix and a stamp built from the file's creation time.
' Stored or typed 20-digit codes are matched against the binary .key file by CheckLevel, with
' Expiration and Check_codcli as fallbacks, setting Livello and possibly DataScade. Timer1 then
' checks that date, and Scade guards against the clock going backwards. The methods share
' module-level state (keypc, keylevel, code, insert, lpBuffer/DirSize, AppDir), so leggi_file must
' fill keypc before code is built and any key check runs.
Imports VB = Microsoft.VisualBasic
Imports visual = Microsoft.VisualBasic.Compatibility.VB6
Public Class FrmCheck
    ''' <summary>
    ''' While set, TextBox2_Change returns at once, so Load can copy the stored level groups into
    ''' the entry boxes without validation or focus jumps.
    ''' </summary>
    Dim NoWrite As Boolean
    ''' <summary>
    ''' Set when the registration file is not in the Windows folder, so the base folder becomes the
    ''' parent of the application-data folder. In that mode crea_file and Aggiorna_File append a
    ''' four-character suffix to the first line, and leggi_file checks and strips it.
    ''' </summary>
    Dim NewFileRES As Boolean

    ''' <summary>
    ''' All open file numbers are released first. When no level was recognised (Livello 0), the
    ''' executable in the parent of the program folder is started, and any error from that is
    ''' swallowed.
    ''' </summary>
    Private Sub FrmCheck_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        VB.FileSystem.FileClose()
        If (Livello = 0) Then
            Try
                Dim percorso As String = My.Application.Info.DirectoryPath
                ' Switches drive before ChDir, since ChDir alone does not change the current
                ' drive. CurDir then yields the parent folder.
                ChDrive(My.Application.Info.DirectoryPath)
                VB.FileSystem.ChDir(percorso)
                VB.FileSystem.ChDir("..")
                percorso = VB.FileSystem.CurDir()
                Dim foldPath As String = percorso + "\WINRALTATO.EXE"
                Dim dd As Integer = Shell(foldPath, 1)
            Catch
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Builds three control arrays in code: five read-only yellow boxes for the machine code, five
    ''' editable boxes for the four-digit groups of the level code, and eleven result boxes. Indexes
    ''' 0-9 of the result boxes are level labels and 10 is the error slot. TabIndex equals the array
    ''' index, which TextBox2_Change relies on to find the box that raised the event.
    ''' </summary>
    Private Sub InizializzaComponent()
        Dim J As Integer
        ReDim TextBox1_Check(4)
        ReDim TextBox2_Check(4)
        ReDim TextBox3_Check(10)


        'Group Box
        Dim GroupBox1 As New GroupBox()
        Me.Controls.Add(GroupBox1)
        GroupBox1.Width = 195
        GroupBox1.Height = 84
        GroupBox1.Top = 2
        GroupBox1.Left = 2

        For J = 0 To 4
            TextBox1_Check(J) = New System.Windows.Forms.TextBox()
            TextBox1_Check(J).CreateControl()
            GroupBox1.Controls.Add(TextBox1_Check(J))
            TextBox1_Check(J).Width = 32
            TextBox1_Check(J).Height = 20
            ' Boxes sit edge to edge: for J = 2 the left is 17 + 2 * 32 = 81.
            TextBox1_Check(J).Left = 17 + J * TextBox1_Check(J).Width
            TextBox1_Check(J).Top = 20
            TextBox1_Check(J).ReadOnly = True
            TextBox1_Check(J).BackColor = Color.Yellow
            TextBox1_Check(J).TabIndex = J
        Next J

        For J = 0 To 4
            TextBox2_Check(J) = New System.Windows.Forms.TextBox()
            TextBox2_Check(J).CreateControl()
            GroupBox1.Controls.Add(TextBox2_Check(J))
            TextBox2_Check(J).Width = 32
            TextBox2_Check(J).Height = 20
            TextBox2_Check(J).Left = 17 + J * TextBox2_Check(J).Width
            TextBox2_Check(J).Top = 50
            TextBox2_Check(J).ReadOnly = False
            TextBox2_Check(J).BackColor = Color.White
            TextBox2_Check(J).TabIndex = J
            ' Four characters per group; TextBox2_Change moves focus on once a box holds four.
            TextBox2_Check(J).MaxLength = 4
            AddHandler TextBox2_Check(J).TextChanged, AddressOf TextBox2_Change

        Next J

        For J = 0 To 10
            TextBox3_Check(J) = New System.Windows.Forms.TextBox()
            TextBox3_Check(J).CreateControl()
            ' All eleven result boxes go on the form itself at the same position, so they overlap
            ' and only the one made visible shows.
            Me.Controls.Add(TextBox3_Check(J))
            TextBox3_Check(J).Width = 80
            TextBox3_Check(J).Height = 30
            TextBox3_Check(J).Left = 115
            TextBox3_Check(J).Top = 98
            TextBox3_Check(J).ReadOnly = True
            TextBox3_Check(J).TextAlign = HorizontalAlignment.Center
            TextBox3_Check(J).BackColor = Color.White
            TextBox3_Check(J).TabIndex = J

        Next J
    End Sub

    ''' <summary>
    ''' Order matters. Controls must exist, the base folder and AppDir must be set, and the machine
    ''' number must be built before leggi_file. The machine code boxes must be filled before code()
    ''' is derived for the key checks.
    ''' </summary>
    Private Sub FrmCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim i As Integer
        Dim j As Integer
        Dim LL As Integer
        Dim KK As Integer
        Dim levelcurrent As Object
        Dim value As Integer
        Dim result As Integer
        Dim newfile As String
        Dim driveinfo As Diskinfo.DriveInformation

        InizializzaComponent()

        CreateMutex(0, 0, "WSW0155")

        ' GetWindowsDirectory fills lpBuffer and returns the character count. Everywhere below,
        ' VB.Left(lpBuffer.Value, DirSize) is the base folder for the .RES files.
        result = GetWindowsDirectory(lpBuffer.Value, BufferSize)


        DirSize = result

        ' When no registration file exists in the Windows folder, the base folder becomes the
        ' application-data folder with its last path segment cut off at the final separator.
        If Not My.Computer.FileSystem.FileExists(VB.Left(lpBuffer.Value, DirSize) + "\REGD" + VB.Right("WSW0155", 4) + ".RES") Then
            newfile = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
            newfile = newfile.Substring(0, newfile.LastIndexOf(IO.Path.DirectorySeparatorChar))
            lpBuffer.Value = newfile
            DirSize = newfile.Length
            NewFileRES = True
        End If

        ' The relative names of the .key and .dat files resolve against the program folder set
        ' here. AppDir is only the drive, for example "C:" (empty for a path with no drive letter).
        VB.FileSystem.ChDir(My.Application.Info.DirectoryPath)
        AppDir = Mid(My.Application.Info.DirectoryPath, 1, InStr(My.Application.Info.DirectoryPath, ":"))
        VB.FileSystem.ChDrive(AppDir)

        If False Then
            Command1.Text = "Demo"
        Else
            Command1.Text = "Ok"
        End If

        ' The form title is the key file name without its four-character extension.
        Me.Text = VB.Left("WSW0155.key", Len("WSW0155.key") - 4)
        For J = 0 To 9
            TextBox3_Check(J).Text = "LEVEL " & J + 1
        Next J

        If True Then
            driveinfo = Diskinfo.DriveSNumber
            HDnumber = driveinfo.SerialNumber

        Else
            HDnumber = Mid("", 1, 8)
        End If

        ' Left-pads the serial with zeros to eight characters, e.g. "1A2B3" becomes "0001A2B3".
        If Len(HDnumber) < 8 Then
            Do
                HDnumber = 0 & HDnumber
            Loop Until Len(HDnumber) = 8
        End If

        ' Hnumber is the first and Lnumber the second half of the last eight characters. Together
        ' they form the machine prefix that keypc must start with.
        Hnumber = Mid(HDnumber, Len(HDnumber) - 7, 4)
        Lnumber = Mid(HDnumber, Len(HDnumber) - 3, 4)

        leggi_file()

        ' With both stored codes present and no change_select, the form is made fully transparent
        ' while Timer2 rechecks the stored code. Otherwise it stays visible for entry.
        If change_select Then
            Me.Opacity = 100.0
        Else
            If keypc <> "" And keylevel <> "" Then
                Me.Opacity = 0.0
            Else
                Me.Opacity = 100.0
            End If
        End If

        ' A registration file made on another machine has a different eight-character prefix, so
        ' it is replaced by a fresh one and the entry boxes are cleared.
        If (Mid(keypc, 1, 8) <> Hnumber & Lnumber) Then
            MsgBox("New Workstation", MsgBoxStyle.Exclamation)
            keypc = ""
            keylevel = ""
            crea_file()
            leggi_file()

            For value = 0 To 4
                TextBox2_Check(value).Text = ""
                TextBox2_Check(value).Enabled = True
            Next value
            Command1.Enabled = True
            Me.Show()
            TextBox2_Check(0).Focus()
        End If
        ' A keypc shorter than 20 characters, or a non-empty keylevel shorter than 20, counts as
        ' damaged and is reset the same way.
        If Len(keypc) < 20 Or (Len(keylevel) < 20 And keylevel <> "") Then
            keypc = ""
            keylevel = ""
            crea_file()
            leggi_file()

            For value = 0 To 4
                TextBox2_Check(value).Text = ""
                TextBox2_Check(value).Enabled = True
            Next value
            Command1.Enabled = True
            Me.Show()
            TextBox2_Check(0).Focus()
        End If
        If change_select = True Then
            change_select = False
            ' aggiorna immagine pc su video
            LL = 1
            KK = 0
            For j = 0 To 4
                TextBox1_Check(KK).Text = Mid(keypc, LL, 4)
                LL = LL + 4
                KK = KK + 1
            Next j

            Command1.Enabled = True
            Me.Show()
            TextBox2_Check(0).Focus()
        Else


            NoWrite = True
            LL = 1
            KK = 0
            For j = 0 To 4
                TextBox1_Check(KK).Text = Mid(keypc, LL, 4)
                TextBox2_Check(KK).Text = Mid(keylevel, LL, 4)
                LL = LL + 4
                KK = KK + 1
            Next j
            NoWrite = False
            'conversione text1 in code
            KK = 0

            ' Each of the 20 characters shown in the machine boxes becomes one entry of
            ' code(0..19). The key checks use it as an offset 0-9 inside each ten-byte cell. A
            ' non-digit character makes CDbl throw here.
            For LL = 0 To 4
                For J = 1 To 4
                    code(KK) = Int(CDbl(Mid(TextBox1_Check(LL).Text, J, 1)))
                    KK = KK + 1
                Next J
            Next LL

            'controllo 2 parte
            j = 0
            j = 0

            For j = 0 To 4
                ' Groups already filled from the stored level code are locked against editing.
                If Not TextBox2_Check(j).Text = "" Then
                    TextBox2_Check(j).Enabled = False
                End If
            Next j

            For j = 0 To 9
                TextBox3_Check(j).Visible = False
            Next j

            ' The stored digits go into insert with levelchange False, so CheckLevel will not
            ' rewrite the file. Timer2 runs the check after Load has returned.
            If Len(keylevel) >= 20 Then
                For i = 1 To 20
                    insert(i - 1) = CShort(Mid(keylevel, i, 1))
                Next i
                levelchange = False
                Timer2.Enabled = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' One-shot: the timer is disabled before the check, so the check runs once.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        CheckLevel()
    End Sub
    ''' <summary>
    ''' Fallback used when the registration file is missing. It reads the .dat file in the program
    ''' folder with the same layout, renames it to the registration name, moves it into the base
    ''' folder and re-reads it through leggi_file. If the .dat file is also missing, a fresh
    ''' registration file is created and read. A truncated file is deleted and the program ends. Any
    ''' other failure, including creating the scripting object, also ends the program.
    ''' </summary>
    Public Sub Leggi_FileDat()

        Dim newfile As String
        Dim data As Object
        Dim FSO As Object

        Dim Num_file As Integer

        Try
            VB.FileSystem.ChDrive(AppDir)

            VB.FileSystem.ChDir(My.Application.Info.DirectoryPath)
            FileData = "WSW0155.dat"
            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Input)
            VB.FileSystem.Input(Num_file, keypc)
            ' Each Input overwrites keylevel, so only the last field of the file is kept.
            Do Until VB.FileSystem.EOF(Num_file)
                VB.FileSystem.Input(Num_file, keylevel)
            Loop
            VB.FileSystem.FileClose(Num_file)
            Num_file = 0
            FSO = CreateObject("Scripting.FileSystemObject")
            data = FSO.GetFile(FileData)
            newfile = VB.Right("WSW0155", Len("WSW0155") - 3)
            ' Renaming through the FileSystemObject keeps the file in place. Move to a path ending
            ' in a backslash then moves it into that folder under the new name.
            data.Name = "REGD" & newfile & ".RES"
            data.Move(VB.Left(lpBuffer.Value, DirSize) & "\")
            leggi_file()

        Catch ex As System.IO.FileNotFoundException
            ' leggi_file calls back into this method on FileNotFoundException, so the two recurse
            ' through crea_file until a readable file exists.
            VB.FileSystem.FileClose(Num_file)
            Num_file = 0
            crea_file()
            leggi_file()
        Catch ex As System.IO.EndOfStreamException
            MsgBox("""WSW0155.dat"" not correct", MsgBoxStyle.Critical, "FILE ERROR")
            VB.FileSystem.FileClose(Num_file)
            Num_file = 0
            VB.FileSystem.Kill(FileData)
            VB.FileSystem.FileClose()
            End
        Catch ex As Exception
            MsgBox("Please, install 'VBScript'.", MsgBoxStyle.Critical, "SYSTEM ERROR")
            VB.FileSystem.FileClose()
            End
        End Try
    End Sub
    ''' <summary>
    ''' Saves an accepted level code into the registration file. When DataScade is empty, the file
    ''' is overwritten with the machine line, plus the suffix in NewFileRES mode, and then the code.
    ''' Otherwise the code is appended after the existing lines.
    ''' </summary>
    Public Sub Aggiorna_File(ByRef levelcurrent)
        Dim x As Integer
        Dim IL As String
        Dim xx As String
        Dim Num_file As Integer

        IL = VB.Right("WSW0155", Len("WSW0155") - 3)
        FileData = VB.Left(lpBuffer.Value, DirSize) & "\REGD" & IL & ".RES"

        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.ChDrive(AppDir)

        VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Input)
        For x = 0 To 2
            If VB.FileSystem.EOF(Num_file) Then Exit For
            VB.FileSystem.Input(Num_file, file_copy(x))
        Next x

        VB.FileSystem.FileClose(Num_file)
        Num_file = 0

        ' Output mode truncates the file, so the machine line must be written again before the
        ' level code.
        If DataScade = "" Then
            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Output)
            xx = ""
            If NewFileRES Then
                xx = StrReverse(VB.Right("WSW0155", 4))
            End If
            VB.FileSystem.PrintLine(Num_file, keypc & xx)

            VB.FileSystem.PrintLine(Num_file, levelcurrent)
        Else
            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Append)
            VB.FileSystem.PrintLine(Num_file, levelcurrent)
        End If
        VB.FileSystem.FileClose(Num_file)
        Num_file = 0

    End Sub
    ''' <summary>
    ''' Decodes the typed code against the expiry table of the .key file. Immagine gets 200 bytes,
    ''' 20 per row for ten rows, each taken at offset code(i) in its ten-byte cell. Each typed digit
    ''' is then looked up among the 11 bytes of its cell in the table at offset 1600, and the
    ''' matching index replaces it. Each row is tried until its decoded digits pass a checksum.
    ''' Livello ends as the row number 1-10 or 0, and DataScade keeps the last row decoded.
    ''' </summary>
    Public Sub Expiration()

        Dim i As Integer
        Dim Num_file As Integer

        Dim xxx As String
        Dim data As Double
        Dim cnt As Integer
        Dim sum2 As Integer
        Dim cont As Integer


        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.ChDrive(AppDir)
        VB.FileSystem.FileOpen(Num_file, "WSW0155.key", OpenMode.Binary)

        cont = 0
        xxx = " "
        Do
            For i = 0 To 19
                ' One-based byte position: for cont 25 and code(5) = 3 it is 10 * 25 + 3 + 1 =
                ' 254.
                VB.FileSystem.FileGet(Num_file, xxx, 10 * cont + code(i) + 1)
                Immagine(cont) = Asc(xxx)
                cont = cont + 1
            Next i
        Loop Until cont = 200
        cont = 0
        xxx = " "
        For sum2 = 0 To 19
            For cnt = 0 To 10
                ' E.g. sum2 2 and cnt 4 read byte 1600 + 20 + 4 + 1 = 1625. If none of the 11
                ' bytes equals the typed digit, insertT keeps the last byte value read.
                VB.FileSystem.FileGet(Num_file, xxx, 1600 + 10 * sum2 + cnt + 1)
                insertT(cont) = Asc(xxx)
                If insertT(cont) = insert(cont) Then
                    insertT(cont) = cnt
                    Exit For
                End If
            Next cnt
            cont = cont + 1
        Next sum2
        Livello = 0
        cont = 0
        Do
            DataScade = ""
            For cnt = 0 To 19
                ' Borrowing ten keeps the difference non-negative when both values are 0-9, e.g. 3
                ' against 7 gives 13 - 7 = 6.
                If insertT(cnt) < Immagine(cont) Then
                    insertR(cnt) = insertT(cnt) + 10
                Else
                    insertR(cnt) = insertT(cnt)
                End If
                ' The subtraction binds tighter than &, so the difference is appended as text.
                DataScade = DataScade & insertR(cnt) - Immagine(cont)
                cont = cont + 1
            Next cnt
            Livello = Livello + 1
            data = 0
            ' Sums characters 1 to 13. A sum of 47 formats to "0047", which must equal characters
            ' 13-16 for the row to be accepted.
            For cnt = 0 To 12
                data = data + Int(CDbl(Mid(DataScade, 1 + cnt, 1)))
            Next
            xxx = CStr(data)
            xxx = visual.Format(xxx, "0000")
            If Mid(DataScade, 13, 4) = xxx Then
                GoTo trovato
            End If
        Loop Until cont = 200
        ' No row passed, so no level was found by this table.
        Livello = 0
trovato:
        VB.FileSystem.FileClose(Num_file)
        Num_file = 0
    End Sub

    ''' <summary>
    ''' Writes the current time into FileSdate, then rewrites the registration file minus its last
    ''' field, where Aggiorna_File puts the level code. Up to 12 fields are read. With 3 fields, x
    ''' stops at 2 on EOF and becomes 1, so fields 0-1 are written back. With all 12 present, the
    ''' loop leaves x at 12, then 11, so nothing is dropped.
    ''' </summary>
    Public Sub delete_level()
        Dim Num_file As Integer
        Dim IL As String
        Dim x As Integer
        IL = VB.Right("WSW0155", Len("WSW0155") - 3)
        FileData = VB.Left(lpBuffer.Value, DirSize) & "\REGD" & IL & ".RES"

        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.ChDrive(AppDir)

        VB.FileSystem.FileOpen(Num_file, FileSdate, OpenMode.Output)

        VB.FileSystem.PrintLine(Num_file, VB.DateAndTime.Now)
        VB.FileSystem.FileClose(Num_file)
        Num_file = 0


        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Input)
        For x = 0 To 11
            If VB.FileSystem.EOF(Num_file) Then
                x = x - 1
                Exit For
            End If
            VB.FileSystem.Input(Num_file, file_copy(x))
        Next x

        VB.FileSystem.FileClose(Num_file)
        Num_file = 0
        x = x - 1
        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Output)
        Dim conto As Integer
        For conto = 0 To x
            VB.FileSystem.PrintLine(Num_file, file_copy(conto))
        Next conto

        VB.FileSystem.FileClose(Num_file)
        Num_file = 0

    End Sub
    ''' <summary>
    ''' Same decoding as Expiration, but against the table at offset 2000 into codcliT. A row is
    ''' accepted when the sum of characters 1-13 equals the number in characters 14-17. DataScade is
    ''' cleared at the end on both outcomes, so a level found here skips the expiry check in Timer1.
    ''' </summary>
    Public Sub Check_codcli()

        Dim i As Integer
        Dim J As Integer

        Dim Num_file As Integer

        Dim xxx As String
        Dim data As Integer

        Dim cnt As Integer
        Dim sum2 As Integer
        Dim cont As Integer


        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.ChDrive(AppDir)
        VB.FileSystem.FileOpen(Num_file, "WSW0155.key", OpenMode.Binary)

        cont = 0
        xxx = " "
        Do
            For i = 0 To 19
                VB.FileSystem.FileGet(Num_file, xxx, 10 * cont + code(i) + 1)
                Immagine(cont) = Asc(xxx)
                cont = cont + 1
            Next i
        Loop Until cont = 200
        cont = 0
        xxx = " "
        For sum2 = 0 To 19
            For cnt = 0 To 10
                VB.FileSystem.FileGet(Num_file, xxx, 2000 + 10 * sum2 + cnt + 1)
                insertT(cont) = Asc(xxx)
                If insertT(cont) = insert(cont) Then
                    insertT(cont) = cnt
                    Exit For
                End If
            Next cnt
            cont = cont + 1
        Next sum2
        Livello = 0
        cont = 0
        Do
            codcliT = ""
            For cnt = 0 To 19
                If insertT(cnt) < Immagine(cont) Then
                    insertR(cnt) = insertT(cnt) + 10
                Else
                    insertR(cnt) = insertT(cnt)
                End If
                codcliT = codcliT & insertR(cnt) - Immagine(cont)
                cont = cont + 1
            Next cnt
            Livello = Livello + 1
            data = 0
            For J = 1 To 13
                ' CShort throws on a non-digit character, and nothing here catches it.
                data = data + CShort(Mid(codcliT, J, 1))
            Next
            If CShort(Mid(codcliT, 14, 4)) = data Then
                GoTo trovato
            End If
        Loop Until cont = 200
        Livello = 0
trovato:

        DataScade = ""
        VB.FileSystem.FileClose(Num_file)
        Num_file = 0

    End Sub

    ''' <summary>
    ''' Matches the 20 typed digits in insert against the level table. At position sum1, the byte at
    ''' 10 * sum1 + code(sum1) + 200 * level + 1 is compared with the digit for each of ten levels.
    ''' From the second position on, only levels still marked True are read, so a level survives
    ''' only if all 20 positions match. Livello becomes the highest surviving level. When none is
    ''' left, Expiration and then Check_codcli are tried. The result box, saving and Timer1 follow.
    ''' </summary>
    Public Sub CheckLevel()

        Dim i As Integer
        Dim Num_file As Integer
        Dim cont As Integer
        Dim cnt As Integer
        Dim sum2 As Integer
        Dim sum1 As Integer
        Dim x As String
        Dim fd As Integer
        Dim value As String
        Dim a As Object
        Dim c As Object
        Dim cod As Object


        For sum2 = 0 To 10
            level(sum2) = False
        Next sum2
        DataScade = ""
        Num_file = VB.FileSystem.FreeFile()
        VB.FileSystem.ChDrive(VB.Left(AppDir, 1))

        VB.FileSystem.FileOpen(Num_file, "WSW0155.key", OpenMode.Binary)
        ' A key file under 10000 bytes is treated as a broken install and the program ends.
        If VB.FileSystem.LOF(Num_file) < 10000 Then
            MsgBox("Error Program " & Chr(10) & "Please Reload SETUP", MsgBoxStyle.Critical)
            End
        End If

        For sum1 = 0 To 19
            Livello = 0
            a = insert(sum1)
            cod = code(sum1)
            value = " "


            For sum2 = 0 To 9
                If sum1 <> 0 And level(sum2) = False Then

                Else
                    ' E.g. sum1 3, code(3) = 7 and level index 2 read byte 30 + 7 + 400 + 1 = 438.
                    c = 10 * sum1 + cod + 200 * sum2 + 1
                    VB.FileSystem.FileGet(Num_file, value, c)
                    ' The character code of the byte is compared directly with the typed digit
                    ' value.
                    x = Asc(value)
                    If x = a Then
                        level(sum2) = True
                        Livello = sum2 + 1
                    Else
                        level(sum2) = False
                    End If
                End If
            Next sum2
            ' The key file is closed first because Expiration opens it again under its own file
            ' number.
            If Livello = 0 Then
                ' Chiudo file 
                VB.FileSystem.FileClose(Num_file)
                Num_file = 0
                Expiration()
                Exit For
            End If
        Next sum1
        If Livello = 0 Then
            Check_codcli()
        End If
        If Livello = 0 Then
            cont_tentativi = cont_tentativi + 1
        End If

        ' sum1 reaches 20 only when every position was checked without leaving early. A level from
        ' a fallback table also counts as success.
        If sum1 = 20 Or Livello <> 0 Then
            For sum2 = 0 To 10
                ' Only the box of the found level is shown, in green. The others are hidden and
                ' reset to red.
                If sum2 = Livello - 1 Then
                    TextBox3_Check(sum2).BackColor = Color.Lime
                    TextBox3_Check(sum2).Visible = True
                    TextBox3_Check(sum2).Text = "LIVELLO " & Livello
                Else
                    TextBox3_Check(sum2).Visible = False
                    TextBox3_Check(sum2).BackColor = Color.Red
                End If

            Next sum2

            ' Only a typed code (levelchange True) that yields a level is saved. A stored code
            ' rechecked at load is never rewritten.
            If levelchange = False Then GoTo jl

            x = ""
            For sum2 = 0 To 19
                ' Concatenates the 20 digits, e.g. 1, 2, 0 ... gives "120...".
                x = x & insert(sum2)
            Next sum2
            If Livello = 0 Then GoTo jl

            Call Aggiorna_File(x)

jl:
            ' Timer1 continues with the expiry-date check or opens the main window.
            Timer1.Enabled = True

            Command1.Enabled = False
        Else
            For sum2 = 0 To 10
                TextBox3_Check(sum2).Visible = False
                TextBox3_Check(sum2).BackColor = Color.Red
            Next sum2
            TextBox3_Check(10).Text = "ERROR"
            TextBox3_Check(10).Visible = True

            For sum2 = 0 To 4
                TextBox2_Check(sum2).Enabled = True
            Next sum2

            Command1.Enabled = True
            Me.Show()
            TextBox2_Check(0).Focus()
        End If
        VB.FileSystem.FileClose(Num_file)
        Num_file = 0
    End Sub
    ''' <summary>
    ''' Waits about one second while still pumping messages. Then, if there have been fewer than 10
    ''' failed checks, it requires four characters in each group, converts the 20 characters to
    ''' digits in insert and runs CheckLevel with levelchange set so a found level is saved. From
    ''' the tenth failure on, a click does nothing after the wait.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim z As Integer
        Dim x As Integer
        Dim a As Integer

        Dim diff As Double

        Dim fd As Integer

        If False And TextBox2_Check(z).Text = "" Then
            Livello = 0
            MDIForm.Show()
            Me.Close()
        Else

            diff = VB.Timer + 1
            Do
                Application.DoEvents()
            Loop While VB.Timer < diff
            If cont_tentativi < 10 Then
                x = 0
                For z = 0 To 4
                    If Len(TextBox2_Check(z).Text) < 4 Then
                        If False Then
                            fd = MsgBox("Please insert the complete code.", MsgBoxStyle.AbortRetryIgnore)
                            If fd = 5 Then
                                Livello = 0
                                Timer1.Enabled = True
                            ElseIf fd = 3 Then
                                Me.Close()
                            End If
                        Else
                            ' A No answer (7) closes the form; Yes leaves it open for completing
                            ' the code.
                            fd = MsgBox("Please insert the complete code.", MsgBoxStyle.YesNo)
                            If fd = 7 Then
                                Me.Close()
                            End If
                        End If

                        Exit Sub
                    End If

                    For a = 1 To 4
                        insert(x) = Int(CDbl(Mid(TextBox2_Check(z).Text, a, 1)))
                        x = x + 1
                    Next
                Next
                levelchange = True
                CheckLevel()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Clears the five entry groups and blanks the error box so a code can be typed again.
    ''' </summary>
    Private Sub Command2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command2.Click
        Dim z As Integer


        For z = 0 To 4
            TextBox2_Check(z).Text = ""
        Next z
        TextBox2_Check(0).Focus()
        TextBox3_Check(10).Text = ""
        TextBox3_Check(10).BackColor = Color.White
        TextBox3_Check(10).Visible = True

    End Sub
    ''' <summary>
    ''' TabIndex identifies which entry box changed. Once it holds four characters, the text is
    ''' checked as a number. Text that IsNumeric rejects, such as "12a4", or whose value differs
    ''' from its Val reading, is cleared with a message. Otherwise focus moves to the next box, or
    ''' to the OK button after the fifth.
    ''' </summary>
    Private Sub TextBox2_Change(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim number As Double
        Dim BB
        Dim valueT As Double
        Indice = CType(sender, System.Windows.Forms.TextBox).TabIndex
        If False Then Command1.Text = "OK"

        If NoWrite Then Exit Sub

        If Len(TextBox2_Check(Indice).Text) = 4 Then
            valueT = Val(TextBox2_Check(Indice).Text)
            If Mid(TextBox2_Check(Indice).Text, 3, 1) = "0" And Len(valueT) = 1 Then
                number = 0 & 0 & 0 & LTrim(Str(valueT))
            ElseIf Mid(TextBox2_Check(Indice).Text, 2, 1) = "0" And Len(valueT) = 2 Then
                number = 0 & 0 & LTrim(Str(valueT))
            ElseIf Mid(TextBox2_Check(Indice).Text, 1, 1) = "0" And Len(valueT) = 3 Then
                number = 0 & LTrim(Str(valueT))
            Else
                number = LTrim(Str(valueT))
            End If

            If Not IsNumeric(TextBox2_Check(Indice).Text) OrElse CDbl(TextBox2_Check(Indice).Text) <> number Then
                MsgBox("Please, insert numbers only")
                TextBox2_Check(Indice).Text = ""
                Exit Sub
            End If

            If Indice = 4 Then Command1.Focus() : Exit Sub

            TextBox2_Check(Indice + 1).Focus()

        End If


    End Sub

    ''' <summary>
    ''' Reads the registration file: the first field into keypc and the last into keylevel. In
    ''' NewFileRES mode the four-character suffix is split off and a mismatch counts as a new
    ''' workstation. Characters 9-20 of keypc must then equal a stamp built from the file's creation
    ''' time, with one hour of tolerance either way. A mismatch recreates and re-reads the file and
    ''' reopens entry. A missing file goes to Leggi_FileDat.
    ''' </summary>
    Sub leggi_file()
        Dim w As String = ""
        Dim newfile As String
        Dim data As Object
        Dim FSO As Object

        Dim data2 As String
        Dim day As String
        Dim month As String
        Dim year As String
        Dim hour As String
        Dim minute As String
        Dim second As String
        Dim time As String
        Dim i As Integer
        Dim string1 As String
        Dim string2 As String
        Dim result As String

        Dim Num_file As Integer
        Dim creation As Date


        Try

            newfile = VB.Right("WSW0155", Len("WSW0155") - 3)
            w = VB.Left(lpBuffer.Value, DirSize) & "\REGD" & newfile & ".RES"
            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.ChDrive(AppDir)
            VB.FileSystem.FileOpen(Num_file, w, OpenMode.Input)
            VB.FileSystem.Input(Num_file, keypc)
            If NewFileRES Then

                Dim cod As String = VB.Right(keypc, 4)
                keypc = keypc.Substring(0, keypc.Length - 4)
                If StrReverse(cod) <> VB.Right("WSW0155", 4) Then
                    VB.FileSystem.FileClose(Num_file)
                    GoTo 1
                End If
            End If
            Do Until VB.FileSystem.EOF(Num_file)
                VB.FileSystem.Input(Num_file, keylevel)
            Loop
            VB.FileSystem.FileClose(Num_file)
            Num_file = 0
            If False Then
                keypc = ""
                Exit Sub
            End If
            FSO = CreateObject("Scripting.FileSystemObject")

            data = FSO.GetFile(w)

            creation = data.DateCreated

            day = visual.Format(creation, "dd")
            month = visual.Format(creation, "mm")
            year = visual.Format(creation, "yy")
            time = visual.Format(creation, "hh:mm:ss")
            hour = Mid(time, 1, 2)
            minute = Mid(time, 4, 2)
            second = Mid(time, 7, 2)

            string1 = day & month & year
            string2 = hour & minute & second

            result = ""

            For i = 1 To 6
                ' Interleaves the date digits with the time digits read backwards. For string1
                ' d1d2m1m2y1y2 and string2 h1h2n1n2s1s2 the result is d1 s2 d2 s1 m1 n2 m2 n1 y1
                ' h2 y2 h1.
                result = result & Mid(string1, i, 1) & Mid(string2, 7 - i, 1)
            Next


            ' Characters 1-8 of keypc are the machine number, so the stamp occupies characters
            ' 9-20.
            If result <> Mid(keypc, 9, 12) Then

                'aggiunge 0 iniziale sull ora nulla se passato qualche minuto

                string2 = visual.Format(CStr(Val(hour) - 1), "00") & minute & second

                result = ""

                For i = 1 To 6
                    result = result & Mid(string1, i, 1) & Mid(string2, 7 - i, 1)
                Next
                If result = Mid(keypc, 9, 12) Then
                    Exit Sub
                End If



                ' Second retry with the hour one higher; a match with either shifted hour is
                ' accepted.
                string2 = visual.Format(CStr(Val(hour) + 1), "00") & minute & second

                result = ""

                For i = 1 To 6
                    result = result & Mid(string1, i, 1) & Mid(string2, 7 - i, 1)
                Next

                If result = Mid(keypc, 9, 12) Then
                    Exit Sub
                End If

1:              MsgBox("New Workstation", MsgBoxStyle.Exclamation)
                keypc = ""
                keylevel = ""
                crea_file()
                leggi_file()

                For i = 0 To 3
                    TextBox2_Check(i).Text = ""
                    TextBox2_Check(i).Enabled = True

                Next i
                Command1.Enabled = True
                Me.Show()
                TextBox2_Check(0).Focus()
            End If
        Catch ex As System.IO.FileNotFoundException
            VB.FileSystem.FileClose(Num_file)
            Call Leggi_FileDat()
        Catch ex As System.IO.EndOfStreamException
            MsgBox("""WSW0155 File data "" not correct", MsgBoxStyle.Critical, "FILE ERROR")
            VB.FileSystem.FileClose(Num_file)
            VB.FileSystem.Kill(w)
            VB.FileSystem.FileClose()
            End
        Catch ex As Exception
            MsgBox("Please, install 'VBScript'.", MsgBoxStyle.Critical, "SYSTEM ERROR")
            VB.FileSystem.FileClose()
            End
        End Try

    End Sub

    ''' <summary>
    ''' Creates the registration file for this machine. An empty file is created first, so the
    ''' creation time exists to be read through the FileSystemObject. The same stamp as in
    ''' leggi_file is built from it. The same file is then rewritten with the machine number, stamp
    ''' and optional suffix on one line, so leggi_file later reads the creation time the stamp came
    ''' from.
    ''' </summary>
    Sub crea_file()
        Dim w As String
        Dim newfile As String
        Dim data As Object
        Dim FSO As Object

        Dim data2 As String
        Dim day As String
        Dim month As String
        Dim year As String
        Dim hour As String
        Dim minute As String
        Dim second As String
        Dim time As String
        Dim i As Integer
        Dim string1 As String
        Dim string2 As String
        Dim result As String
        Dim Num_file As Integer
        Dim creation As Object
        Dim cod As String


        Try

            newfile = VB.Right("WSW0155", Len("WSW0155") - 3)
            FileData = VB.Left(lpBuffer.Value, DirSize) & "\REGD" & newfile & ".RES"

            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.ChDrive(AppDir)
            VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Output)
            VB.FileSystem.FileClose(Num_file)
            Num_file = 0


            FSO = CreateObject("Scripting.FileSystemObject")

            data = FSO.GetFile(FileData)

            creation = data.DateCreated

            day = visual.Format(creation, "dd")
            month = visual.Format(creation, "mm")
            year = visual.Format(creation, "yy")
            time = visual.Format(creation, "hh:mm:ss")
            hour = Mid(time, 1, 2)
            minute = Mid(time, 4, 2)
            second = Mid(time, 7, 2)


            string1 = day & month & year
            string2 = hour & minute & second

            result = ""

            For i = 1 To 6
                result = result & Mid(string1, i, 1) & Mid(string2, 7 - i, 1)
            Next

            cod = ""
            If NewFileRES Then
                cod = StrReverse(VB.Right("WSW0155", 4))
            End If

            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.FileOpen(Num_file, FileData, OpenMode.Output)
            If True Then
                VB.FileSystem.PrintLine(Num_file, Hnumber & Lnumber & result & cod)
            Else
                VB.FileSystem.PrintLine(Num_file, "" & cod)
            End If

            VB.FileSystem.FileClose(Num_file)
            Num_file = 0

        Catch ex As System.IO.FileNotFoundException
            VB.FileSystem.FileClose(Num_file)
            ' On a missing path the method calls itself and then leggi_file, so a persistent
            ' failure keeps recursing.
            Call crea_file()
            leggi_file()
        Catch ex As System.IO.EndOfStreamException
            MsgBox("""WSW0155.dat"" not correct", MsgBoxStyle.Critical, "FILE ERROR")
            VB.FileSystem.FileClose(Num_file)
            VB.FileSystem.Kill(FileData)
            VB.FileSystem.FileClose()
        Catch ex As Exception
            MsgBox("Please, install 'VBScript'.", MsgBoxStyle.Critical, "SYSTEM ERROR")
            VB.FileSystem.FileClose()
            End
        End Try

    End Sub

    ''' <summary>
    ''' Evaluation guard using the REGT file in the base folder. If the file's date or contents
    ''' cannot be read, handler a writes today's date into it and Resume retries the failing
    ''' statement. When the file date is not after today, the stored date is read; an empty value is
    ''' replaced with today. A stored date on or before today is overwritten with today and the
    ''' method returns. Any date after today shows the end-of-evaluation message and ends the
    ''' program.
    ''' </summary>
    Sub Scade()
        On Error GoTo a

        Dim d1 As Date
        Dim today As Object
        Dim diff As Double

        Dim K As Integer
        Dim diff2 As Double
        Dim lvl2 As Object
        Dim mydate As String
        Dim FILE_DAT As String
        Dim Num_file As Integer
        Dim newfile As String

        today = visual.Format(VB.Now(), ("d/M/yyyy"))

        newfile = VB.Right("WSW0155", Len("WSW0155") - 3)
        FileSdate = VB.Left(lpBuffer.Value, DirSize) & "\REGT" & newfile & ".RES"
        K = 1

        Fdate1 = FileDateTime(FileSdate)

        d1 = visual.Format(Fdate1, "d/M/yyyy")

        ' Whole days from the file's last-write date to today; negative means the file date lies
        ' in the future.
        diff = DateDiff(VB.DateInterval.Day, d1, today)

        If diff >= 0 Then


            Num_file = VB.FileSystem.FreeFile()
            VB.FileSystem.ChDrive(AppDir)

            VB.FileSystem.FileOpen(Num_file, FileSdate, OpenMode.Input)
            VB.FileSystem.Input(Num_file, Fdate2)
            ' Stored as day/month/two-digit year. The characters below rely on positions 1-2, 4-5
            ' and 7-8.
            Fdate2 = visual.Format(Fdate2, "dd/mm/yy")


            VB.FileSystem.FileClose(Num_file)
            Num_file = 0


            If Fdate2 = "" Then
                Fdate2 = visual.Format(today, "dd/mm/yy")
                Num_file = VB.FileSystem.FreeFile()
                VB.FileSystem.FileOpen(Num_file, FileSdate, OpenMode.Output)
                VB.FileSystem.PrintLine(Num_file, visual.Format(today, "dd/mm/yy"))
                VB.FileSystem.FileClose(Num_file)
                Num_file = 0
            End If

            ' Rebuilds the stored date with year from characters 7-8, month from 4-5 and day from
            ' 1-2. DateSerial applies its own century rule to a two-digit year.
            lvl2 = DateSerial(CShort(Mid(Fdate2, 7, 2)), CShort(Mid(Fdate2 _
                            , 4, 2)), CShort(Mid(Fdate2, 1, 2)))

            diff2 = Val(DateDiff(VB.DateInterval.Day, lvl2, today))

            If diff2 >= 0 Then
                Num_file = VB.FileSystem.FreeFile()
                VB.FileSystem.FileOpen(Num_file, FileSdate, OpenMode.Output)
                VB.FileSystem.PrintLine(Num_file, visual.Format(today, "dd/mm/yy"))
                VB.FileSystem.FileClose(Num_file)
                Num_file = 0
                Exit Sub
            End If
            ' Reached only when the stored date is later than today.
            GoTo b
a:
            If K = 1 Then
                Num_file = VB.FileSystem.FreeFile()
                VB.FileSystem.FileOpen(Num_file, FileSdate, OpenMode.Output)
                VB.FileSystem.PrintLine(Num_file, visual.Format(today, "dd/mm/yy"))
                VB.FileSystem.FileClose(Num_file)
                Num_file = 0
                ' Resume re-executes the statement that raised the error, now that the file holds
                ' today's date.
                Resume
            End If
        End If
' Reached when the file date or the stored date is later than today.
b:
        VB.FileSystem.FileClose()
        mydate = "CALL Service" & Chr(13) & Chr(10) & "End evaluation period"
        MsgBox(mydate, vbCritical, "Internal Error")
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' Runs once after a level is found. An empty DataScade means no expiry applies and the main
    ''' window opens. Otherwise DataScade characters 7-12 give the expiry date. On or before today,
    ''' the code is rejected, the entry is reopened, Scade runs and delete_level drops the saved
    ''' code. Otherwise Scade runs and the main window opens.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim d1 As Date
        Dim d2 As Date
        Dim today As Date
        Dim data As String
        Dim diff As Double

        Dim K As Integer
        Dim myError As String

        If DataScade = "" Then
            MDIForm.Show()
            Me.Close()
            Exit Sub
        End If

        ' Day comes from characters 7-8, month from 9-10 and year from 11-12. DateSerial rolls
        ' out-of-range parts over into the next month or year instead of failing.
        data = DateSerial(CInt(Mid(DataScade, 11, 2)), CInt(Mid(DataScade _
                        , 9, 2)), CInt(Mid(DataScade, 7, 2)))
        If Not IsDate(data) Then
            MsgBox("Date ERROR", MsgBoxStyle.Critical)
            delete_level()
            VB.FileSystem.FileClose()
            End
        End If
        today = visual.Format(VB.Now(), ("d/M/yyyy"))
        d2 = visual.Format(data, ("d/M/yyyy"))

        ' Days from today to the expiry date; zero or less means the level has expired.
        diff = Val(DateDiff(VB.DateInterval.DayOfYear, today, d2))
        If diff <= 0 Then

            myError = "Program Expired in date: " & Chr(13) & Mid(DataScade, 7, 2) & "/" & Mid(DataScade, 9, 2) & "/" & Mid(DataScade, 11, 2) & "  (Level " & Livello & ")"

            MsgBox(myError, MsgBoxStyle.Critical)
            For K = 0 To 4
                TextBox2_Check(K).Text = ""
                TextBox2_Check(K).Enabled = True
            Next K
            Command1.Enabled = True
            TextBox2_Check(0).Focus()
            TextBox3_Check(10).BackColor = Color.White
            TextBox3_Check(10).Visible = True
            Scade()
            ' Drops the last field of the registration file, where Aggiorna_File saved the level
            ' code, so the next start asks for a code again.
            delete_level()
            Me.Opacity = 100.0
            Me.Show()
            Exit Sub
        Else
            Scade()
            MDIForm.Show()
            Me.Close()

        End If
    End Sub


End Class
