Module Funzioni


    '******************************************************************************************************************************
    'confronto stringhe a 2 indici
    '**********************************************************************
    Public Function AreEquals(ByVal P_NEW As Object, ByVal P_OLD As Object) As Boolean
        ' Compares two indexed collections item by item. Any error, such as a null argument or one
        ' without a count member, returns False; two empty collections are equal.
        AreEquals = False
        Try
            If Not P_NEW.count = P_OLD.count Then Exit Function
            For y As Integer = 1 To P_NEW.count
                If Not P_NEW(y - 1) = P_OLD(y - 1) Then Exit Function
            Next
        Catch
            Exit Function
        End Try
        AreEquals = True
    End Function
    '******************************************************************************************************************************
    '    Save INI File
    '    SaveINI
    '
    '**********************************************************************
    Public Sub SaveINI()

        Dim num As Integer

        ' FreeFile gives an unused file number. OpenMode.Output replaces any existing file, written
        ' beside the exe, where LoadINI reads it.
        num = FreeFile()
        'Open file for write.
        FileOpen(num, My.Application.Info.DirectoryPath & "\" & My.Application.Info.Title & ".ini", OpenMode.Output)
        'Write the settings, one per line.
        PrintLine(num, "Port=" & Pcom)
        PrintLine(num, "Language=" & Language)

        FileClose(num)

    End Sub

    '******************************************************************************************************************************
    '    Verifica esistenza e apre la COM
    '    ComOK() 
    'INPUT
    'OUTPUT
    'VARIABILI GLOBALI
    '**********************************************************************
    Public Function ComOK() As Boolean
        ComOK = False
        Try
            ' PortName cannot be changed while the port is open, so it is closed first. Any
            ' failure, including an empty Pcom, shows the message and returns False.
            If Form2.SP.IsOpen Then Form2.SP.Close()
            Form2.SP.PortName = Pcom
            Form2.SP.Open()
        Catch
            MsgBox(Mess(17), MsgBoxStyle.Critical, Mess(18))
            Exit Function
        End Try
        ComOK = True
    End Function

    '******************************************************************************************************************************
    '    Generazione numero casuale
    '    GetRND() As Byte
    'INPUT
    'OUTPUT
    'VARIABILI GLOBALI
    'RND .. è un generatore di numeri casuali che assicura un'uniformità per una sequenza enorme!!! compreso tra 0 - 254
    '**********************************************************************
    Public Function GetRND() As Byte
        ' The upper bound of Random.Next is exclusive, so the result is 0 to 254.
        GetRND = RND.Next(0, 255)
    End Function


    '******************************************************************************************************************************
    '    converte in stringa i dati ricevuti in risposta al comando sfruttando il reclutamento
    '    GetStart(Data() As Byte) As String
    'INPUT
    'sub di appoggio
    'OUTPUT
    'VARIABILI GLOBALI
    '**********************************************************************
    Public Function GetStart(ByVal DATA() As Byte) As String

        ' DATA needs at least 14 bytes. The high nibble of byte 13 is the hardware revision, its
        ' low nibble the top of the part code, and byte 12 the low byte. Example: DATA(10)=0,
        ' DATA(12)=&H0B, DATA(13)=&H21 gives 1*256+11, so the result is "0267CA".
        E_RevSW = DATA(10)
        E_Cliente = DATA(11)
        E_RevHW = (DATA(13) >> 4)
        E_CodSch = Format(((DATA(13) Mod 16) * 256) + DATA(12), "0000")
        GetStart = E_CodSch & Chr(65 + E_RevHW) & Chr(65 + E_RevSW)

    End Function

    '******************************************************************************************************************************
    '    Wait for a specified time
    '    Wait(ByVal time As Double)
    'INPUT
    'sub
    'OUTPUT
    'VARIABILI GLOBALI
    '**********************************************************************
    Public Sub Wait(ByVal time As Double)
        System.Windows.Forms.Application.DoEvents()
        ' Sleep takes milliseconds. No messages are processed during the sleep.
        System.Threading.Thread.Sleep(time * 1000)

    End Sub

    Public Sub Exception267()
        ' Applies only to code 0267 and cycles the sixth character A, B, C, D, A. The text needs
        ' at least six characters, and anything after the sixth is dropped.
        If Form2.Label3.Text.Substring(0, 4) = "0267" Then
            Select Case Form2.Label3.Text.Substring(5, 1)
                Case "A"
                    Form2.Label3.Text = Form2.Label3.Text.Substring(0, 5) & "B"
                Case "B"
                    Form2.Label3.Text = Form2.Label3.Text.Substring(0, 5) & "C"
                Case "C"
                    Form2.Label3.Text = Form2.Label3.Text.Substring(0, 5) & "D"
                Case "D"
                    Form2.Label3.Text = Form2.Label3.Text.Substring(0, 5) & "A"
            End Select
        End If
    End Sub

    ' The menus of the calling form (006 Form2, 003 Form1) are filled and read here.
    Public Sub CreateMnuLanguage(ByVal mnuLanguage As System.Windows.Forms.ToolStripMenuItem, ByVal smnuLanguage_Click As EventHandler)
        ' One item per *.lng file beside the exe, named as the file without its extension.
        mnuLanguage.DropDownItems.Clear()
        For Each FileLng As String In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath, FileIO.SearchOption.SearchTopLevelOnly, "*.lng")
            AddHandler mnuLanguage.DropDownItems.Add(IO.Path.GetFileNameWithoutExtension(FileLng)).Click, smnuLanguage_Click
        Next
    End Sub

    Public Sub CreateMnuCOM(ByVal mnuCOM As System.Windows.Forms.ToolStripMenuItem, ByVal smnuCOM_Click As EventHandler)
        Dim ListaCOM As Object
        Dim OggPortNum() As Integer
        Dim OggPort As Object
        Dim i, PrecoedenteDi As Integer
        Dim NomePorta As String
        Dim StrApp As String
        Dim PrecPort As Object = mnuCOM.Tag

        ListaCOM = My.Computer.Ports.SerialPortNames
        If ListaCOM.count = 0 Then
            mnuCOM.DropDownItems.Clear()
            Pcom = ""
            GoTo Fine
        End If

        ' PrecPort is kept in the menu's Tag, so the menu is rebuilt only when the port list changes.
        ' mnuCOM.Click calls this every time the menu opens.
        If AreEquals(ListaCOM, PrecPort) = True Then GoTo Fine


        PrecPort = ListaCOM : mnuCOM.Tag = PrecPort
        ReDim OggPortNum(ListaCOM.count - 1)
        'lista seriali disponibili
        For i = 1 To ListaCOM.count
            ' Port numbers come from the text after "COM" and are sorted numerically, so COM10
            ' follows COM9.
            OggPortNum(i - 1) = Val(ListaCOM(i - 1).substring(3))
        Next
        ReDim Preserve OggPortNum(ListaCOM.count - 1)
        Array.Sort(OggPortNum)

        'verifico se porta in USB
        StrApp = GetUSBT.GetUSB()
        PrecoedenteDi = 0
        If StrApp <> "" Then
            ' PrecoedenteDi stays 0 when GetUSB returns an empty string.
            PrecoedenteDi = Val(StrApp.Substring(3))
        End If

        mnuCOM.DropDownItems.Clear()

        For i = 1 To OggPortNum.Length
            mnuCOM.DropDownItems.Add("COM" & OggPortNum(i - 1))
            If OggPortNum(i - 1) = PrecoedenteDi Then
                With mnuCOM.DropDownItems(i - 1)
                    .Text = .Text & " (USB)"
                End With
            End If
            ' Items are recreated after Clear, so each new item gets its own handler.
            AddHandler mnuCOM.DropDownItems(i - 1).Click, smnuCOM_Click
        Next

        If Pcom <> "" Then
            For Each OggPort In mnuCOM.DropDownItems
                NomePorta = OggPort.Text
                If OggPort.Text.Contains("USB") Then NomePorta = OggPort.text.remove(OggPort.text.indexof(" "))
                If NomePorta = Pcom Then OggPort.checked = True
            Next
        End If

Fine:


    End Sub


    Public Sub LoadINI(ByVal mnuLanguage As System.Windows.Forms.ToolStripMenuItem, ByVal mnuCOM As System.Windows.Forms.ToolStripMenuItem, ByVal smnuLanguage_Click As EventHandler, ByVal smnuCOM_Click As EventHandler)

        Dim FileN As Integer

        If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & My.Application.Info.Title & ".ini") Then GoTo Carica

        FileN = FreeFile()
        FileOpen(FileN, My.Application.Info.DirectoryPath & "\" & My.Application.Info.Title & ".ini", OpenMode.Input)

        ' The first line is read from character 5 on as the port, the second from character 9 on
        ' as the language.
        Pcom = LineInput(FileN).Substring(5)
        Language = LineInput(FileN).Substring(9)
        FileClose(FileN)


        For i As Integer = 1 To mnuLanguage.DropDownItems.Count
            If mnuLanguage.DropDownItems.Item(i - 1).ToString() = Language Then smnuLanguage_Click(Language, Nothing)
        Next


        Dim sStr As String
        For i As Integer = 1 To mnuCOM.DropDownItems.Count
            sStr = ""
            sStr = mnuCOM.DropDownItems.Item(i - 1).ToString()
            If sStr.Contains("USB") = True Then sStr = sStr.Remove(sStr.IndexOf(" "))
            If sStr = Pcom Then smnuCOM_Click(Pcom, Nothing)
        Next

        ' An empty language falls through to the first language item as the default.
        If Language <> "" Then Exit Sub

Carica:

        Try
            ' This throws if there are no language items or the language file cannot be opened,
            ' and the application then ends.
            smnuLanguage_Click(mnuLanguage.DropDownItems.Item(0), Nothing)
        Catch
            MsgBox("Language file missing!", MsgBoxStyle.Critical, "ERROR")
            End
        End Try
    End Sub
End Module
