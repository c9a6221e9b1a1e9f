' Builds the Language and COM menus of MDIForm and keeps the chosen entries in effect. InitMDIForm
' must run first: it calls lingue to list every .lng file in the program directory, restores the
' language saved in an ini file, then fills the COM menu and checks one port. Language changes
' load the chosen file into lista and copy its lines into control texts: each Tag is an offset
' from a "***" plus control-name marker line. Port changes set Pcom, and the COM menu is rebuilt
' each time it is clicked.
Imports Microsoft
Imports System.IO
Imports System.Reflection
Module LingueAndCOM
    Dim tutte_lingue As New ArrayList ' elenco delle lingue
    ''' <summary>
    ''' Holds the text of the checked COM item, which may be "USB" rather than a port name, so the
    ''' check can be restored after a rebuild.
    ''' </summary>
    Dim PortaSelezionata
    ' Poleva strumenti 
    Dim ComX(255) As ToolStripMenuItem
    Dim Porte As New List(Of String)

    ' ****************************************
    '				Init della form principale
    ' ****************************************
    Public Sub InitMDIForm()
        ' Ini delle lingue
        tutte_lingue = lingue()
        ' The ini file lives in the parent folder of the per-user application data path, found by
        ' cutting the path at its last separator. Lingua_Click builds the same path.
        Dim startUpPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        startUpPath = startUpPath.Substring(0, startUpPath.LastIndexOf(IO.Path.DirectorySeparatorChar))

        ' Despite the comment below, the fallback is the first enabled item, whichever language
        ' that is.
        Dim index_en As Integer = -1
        For i As Integer = 0 To tutte_lingue.Count - 1 Step +1           'trova un riferimento en.lng
            Dim tmpA As ToolStripMenuItem = tutte_lingue(i)
            If tmpA.Enabled = True Then
                index_en = i
                Exit For
            End If
        Next
        ' Without any file of the required line count the program cannot show text, so it ends
        ' here.
        If index_en = -1 Then
            MsgBox("No compatible languages files!", MsgBoxStyle.Critical)
            End
        End If

        ' No ini yet means the fallback language is applied, and Lingua_Click then writes the ini.
        If Not File.Exists(startUpPath & "\" & My.Application.Info.ProductName & ".ini") Then
            Dim tmp As ToolStripMenuItem = tutte_lingue(index_en)
            Lingua_Click(tmp, Nothing)
        Else


            Dim startLine() As String = System.IO.File.ReadAllLines(startUpPath & "\" & My.Application.Info.ProductName & ".ini", System.Text.Encoding.Default)

            Dim trovata As Boolean = False
            For i As Integer = 0 To tutte_lingue.Count - 1 Step +1
                ' The first line of the ini is matched against the menu texts. A saved language
                ' that is now disabled falls back to index_en.
                If tutte_lingue.Item(i).ToString.Equals(startLine(0)) Then
                    trovata = True
                    Dim tmp As ToolStripMenuItem = tutte_lingue(i)
                    If tmp.Enabled Then
                        Lingua_Click(tmp, Nothing)
                        Exit For
                    Else
                        tmp = tutte_lingue(index_en)
                        Lingua_Click(tmp, Nothing)
                        Exit For
                    End If
                End If
            Next
            ' A saved language with no matching file falls back to index_en.
            If Not trovata Then Lingua_Click(tutte_lingue(index_en), Nothing)

        End If

        ' Ini delle Porte COM sul Menu
        trova_porte()
        ' With no usable port the selection step is skipped, but the click handler is still
        ' attached so a later click can rebuild the menu.
        If MDIForm.COM.DropDownItems.Count = 0 Then
            MsgBox("Nessuna porta accessibile", MsgBoxStyle.Critical)
            AddHandler MDIForm.COM.Click, AddressOf COM_Click_1
            Exit Sub
        End If
        ' Checking the first item ensures some port is selected, and a "USB" item, if present,
        ' then replaces it.
        COM_Selected(MDIForm.COM.DropDownItems(0), Nothing)
        For i As Integer = 0 To MDIForm.COM.DropDownItems.Count - 1 Step +1
            If MDIForm.COM.DropDownItems.Item(i).Text = "USB" Then
                COM_Selected(MDIForm.COM.DropDownItems(i), Nothing)
                Exit For
            End If
        Next
        AddHandler MDIForm.COM.Click, AddressOf COM_Click_1
    End Sub

    ' Prende le porte disponibili per formire il menù strumenti
    Private Sub trova_porte()
        Dim cc As Int32
        Static porte_old
        Dim i As Integer
        Dim index As Integer
        Dim sMini As String

        ' The first call always builds the menu. Later calls compare the concatenated port names
        ' with the last ones seen and keep the current items when nothing has changed.
        If porte_old Is Nothing Then
            porte_old = ""
            For i = 1 To My.Computer.Ports.SerialPortNames.Count Step +1
                porte_old &= My.Computer.Ports.SerialPortNames(i - 1)
            Next
        Else
            sMini = ""
            For i = 1 To My.Computer.Ports.SerialPortNames.Count Step +1
                sMini &= My.Computer.Ports.SerialPortNames(i - 1)
            Next
            If porte_old = sMini Then Exit Sub
            porte_old = sMini
        End If

        Dim s As String = GetUSBT.GetUSB

        ' Distinct drops duplicate names so each port appears once.
        Porte = My.Computer.Ports.SerialPortNames.ToList().Distinct().ToList()

        ' Runs backwards so that RemoveAt does not shift entries that are still to be checked.
        For i = Porte.Count - 1 To 0 Step -1
            Try
                'porta fuori 
                If Porte(i).Length < 4 OrElse Porte(i).Substring(0, 3) <> "COM" OrElse Not IsNumeric(Porte(i).Substring(3)) OrElse Val(Porte(i).Substring(3)) < 1 OrElse Val(Porte(i).Substring(3)) > 256 Then
                    Porte.RemoveAt(i)
                Else    ' testo la porta
                    ' A port that cannot be opened throws and is dropped in the Catch, as is one
                    ' whose carrier-detect line is high.
                    MDIForm.SerialPort1.PortName = Porte(i)
                    MDIForm.SerialPort1.Open()
                    If MDIForm.SerialPort1.CDHolding Then
                        Porte.RemoveAt(i)
                    End If
                    MDIForm.SerialPort1.Close()
                End If
            Catch
                Porte.RemoveAt(i)
            End Try
        Next

        ' Holds the numeric part of each surviving name in the same order as Porte; with no ports
        ' the loop below never runs, so Min is not called on the empty array.
        Dim ordine(Porte.Count - 1) As Int32
        For i = 0 To Porte.Count - 1 Step 1
            ordine(i) = Val(Porte(i).Substring(3))
        Next

        MDIForm.COM.DropDownItems.Clear()
        ' Selection sort by port number: each pass adds the port with the smallest remaining
        ' number, then marks that number with 257, above the 256 limit. For COM10 and COM3, ordine
        ' {10,3} gives COM3 first, then {10,257} gives COM10.
        For iii = 1 To Porte.Count Step 1
            Dim min As Int32 = ordine.Min

            For i = 0 To Porte.Count - 1 Step 1
                If Val(Porte(i).Substring(3)) = min Then
                    ComX(cc) = MDIForm.COM.DropDownItems.Add(Porte(i))
                    AddHandler ComX(cc).Click, AddressOf COM_Selected
                    ' The port whose name equals the string returned by GetUSBT.GetUSB is shown as
                    ' "USB". Matching on the shown text keeps a "USB" choice checked across
                    ' rebuilds.
                    If Porte(i) = s Then
                        ComX(cc).Text = "USB"
                    End If
                    If ComX(cc).Text.Equals(PortaSelezionata) Then ComX(cc).Checked = True
                    cc += 1
                    Exit For
                End If
            Next

            For i = 0 To Porte.Count - 1 Step 1
                If ordine(i) = min Then
                    ordine(i) = 257
                End If
            Next
        Next
    End Sub

    Public Sub COM_Selected(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Byte

        Try
            ' With no ports CByte(-1) overflows, and the empty Catch lets the method go on to
            ' check the sender.
            For i = CByte(0) To CByte(Porte.Count - 1) Step +1
                ComX(i).Checked = False
            Next
        Catch
        End Try

        PortaSelezionata = sender.text

        sender.checked = True
        ' An item shown as "USB" no longer carries its port name, so the name is fetched again.
        If PortaSelezionata.Equals("USB") Then
            '+ in Costanti.vb !
            Dim COM As String = GetUSBT.GetUSB
            Pcom = COM
        Else
            Pcom = sender.text
        End If
    End Sub

    ' chiamato ogni qual volta il menu apre l'elenco com
    Public Sub COM_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Ini delle Porte COM sul Menu
        trova_porte()
    End Sub


    ' Imposta menu lingua
    Public Function lingue() As ArrayList
        Dim startUpPath As String = My.Application.Info.DirectoryPath
        Dim index As Integer = 0 'progressivo lingue

        For Each currentFile As String In My.Computer.FileSystem.GetFiles(startUpPath, FileIO.SearchOption.SearchTopLevelOnly, "*.lng")

            ' leggo il numero di righe file 
            Dim rige_totali As Integer = 0
            ' The language name is the file name without its folder or extension, for example
            ' "C:\App\Italiano.lng" gives "Italiano".
            Dim i_start As Integer = currentFile.LastIndexOf(IO.Path.DirectorySeparatorChar)
            Dim i_end As Integer = currentFile.LastIndexOf(".lng", StringComparison.OrdinalIgnoreCase)
            Dim nome_lingua As String = currentFile.Substring(i_start + 1, i_end - i_start - 1)

            ' The new menu item is kept in tutte_lingue, and index tracks its position so the item
            ' can be fetched after its lines are counted.
            tutte_lingue.Add(MDIForm.Lingua.DropDownItems.Add(nome_lingua))    ' quella usbata nel programma

            Using MyReader As New FileIO.TextFieldParser(currentFile, System.Text.Encoding.Default)
                Dim riga As String
                Do While Not MyReader.EndOfData
                    Try
                        riga = MyReader.ReadLine()
                        rige_totali += 1
                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line is not valid and will be skipped.")
                    End Try
                Loop
            End Using

            Dim currentItem As ToolStripMenuItem = tutte_lingue(index)
            ' Only a file with exactly 2051 readable lines stays selectable; any other count
            ' disables its item.
            If rige_totali <> 2051 Then currentItem.Enabled = False    ' il file non è valido
            AddHandler currentItem.Click, AddressOf Lingua_Click

            index += 1
        Next
        Return tutte_lingue
    End Function

    Public Sub Lingua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lingua As String = sender.text
        For index As Integer = 0 To tutte_lingue.Count - 1 Step +1    'scorre la lista di lingue
            Dim currentItem As ToolStripMenuItem = tutte_lingue(index)
            If Not lingua.Equals(tutte_lingue(index)) Then
                currentItem.Checked = False
            End If
        Next
        ' The clicked item is checked after the loop, so it ends up checked whatever the loop did.
        sender.checked = True
        aggiorna_lingua(lingua)

        ' This rebuilds the ini path used by InitMDIForm and overwrites the file with just the
        ' language name, which InitMDIForm reads back as its first line.
        Dim startUpPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        startUpPath = startUpPath.Substring(0, startUpPath.LastIndexOf(IO.Path.DirectorySeparatorChar))

        'memorizza lingua scelta in file settaggi temporaneo
        My.Computer.FileSystem.WriteAllText(startUpPath & "\" & My.Application.Info.ProductName & ".ini", lingua, False)
    End Sub

    ' Cambia le lingue
    Public Sub aggiorna_lingua(ByVal nome As String)
        Dim startUpPath As String = My.Application.Info.DirectoryPath
        Dim start As Integer
        ' The pattern matches only the named file, so an unknown name leaves lista and every text
        ' unchanged.
        For Each currentFile As String In My.Computer.FileSystem.GetFiles(startUpPath, FileIO.SearchOption.SearchTopLevelOnly, nome & ".lng")
            lista.Clear()
            Using MyReader As New FileIO.TextFieldParser(currentFile, System.Text.Encoding.Default)
                Dim rige As String
                Do While Not MyReader.EndOfData
                    Try
                        rige = MyReader.ReadLine()
                        lista.Add(rige)
                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line is not valid and will be skipped.")
                    End Try
                Loop
            End Using

            ' The main form's marker line is the base; its next line is the window title.
            start = startReturn(MDIForm)
            MDIForm.Text = lista.Item(start + 1)
            For Each obj In MDIForm.MenuStrip1.Items()   ' forzare la aggiornaRicorsivamente 
                aggirnaRicorsivamente(obj, start)
            Next
            For Each frm In My.Application.OpenForms()
                ' The four named forms are skipped; every other open form is asked to reload its
                ' own texts through initMessaggi.
                If (frm.Name <> "MDIForm" And frm.Name <> "FrmSeriale" And frm.name <> "FrmCheck" And frm.name <> "FrmInfo") Then
                    frm.initMessaggi
                End If
            Next
        Next
    End Sub

    ' chiamata ricorsiva
    Public Sub aggirnaRicorsivamente(ByVal obj As Object, ByVal start As Integer)
        ' Sub-items are handled before the item's own text is set, so the whole menu tree is
        ' covered.
        If TypeOf obj Is ToolStripDropDownItem Then
            For Each item In obj.DropDownItems()
                aggirnaRicorsivamente(item, start)
            Next
        End If
        If obj.tag <> Nothing Then
            obj.text = lista(start + obj.tag)
        End If
    End Sub

    ' ********* UK ***********
    Public Sub AggiornaLabel(ByVal obj As Object)
        ' Only the first marker line for the control's name is used; with no marker nothing is
        ' changed.
        For index_i As Integer = 0 To lista.Count - 1 Step +1   'cerca 
            If lista.Item(index_i) = "***" + obj.name Then
                Dim start As Integer = index_i
                If obj.tag <> "" Then
                    obj.text = lista(start + obj.tag)
                End If
                ' Child controls take their offsets from the same marker as their parent.
                procedi(start, obj)
                Exit Sub
            End If
        Next
    End Sub

    ' Ricorsiva per label sotto le tabPage
    Public Sub procedi(ByVal start As Object, ByVal obj As Object)
        For Each form_obj In obj.Controls()          'cerco tutti gli oggetti
            procedi(start, form_obj)
            ' Children are updated before their container. Only these six control types take a
            ' text here; names containing "Slabel" and controls without a Tag keep their current
            ' text.
            If (TypeOf form_obj Is Label Or TypeOf form_obj Is GroupBox Or TypeOf form_obj Is CheckBox Or TypeOf form_obj Is TabPage Or TypeOf form_obj Is RadioButton Or TypeOf form_obj Is Button) And InStr(form_obj.name, "Slabel") = 0 And form_obj.tag <> Nothing Then
                form_obj.text = lista(start + form_obj.tag)
            End If
        Next
    End Sub

    Public Function startReturn(ByVal obj As Object) As Integer
        Dim start As Integer
        For i As Integer = 0 To lista.Count - 1 Step +1  ' visto che i valori nel tag possono essere anche 0, -1 parto prima
            If lista.Item(i) = "***" + obj.name Then
                Return i
            End If
        Next
        ' With no marker found, start keeps its default of 0, so offsets count from the top of
        ' lista.
        Return start
    End Function
End Module
