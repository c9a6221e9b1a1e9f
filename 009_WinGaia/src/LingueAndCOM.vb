Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Module LingueAndCOM
    Private PortaSelezionata
    Private tutte_lingue As New ArrayList 'le lingue tradotte
    Private ComX(255) As ToolStripMenuItem 'menu o porte com disponibili
    Private Porte As New List(Of String) 'le porte com disponibili

    Public Sub InitMDIForm()
        tutte_lingue = lingue() 'Inizializa le lingue caricate col plugin
        Dim s = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        ' Drops the last folder (the version one) of the per-user data path, so the .ini sits one
        ' level up.
        s = s.Substring(0, s.LastIndexOf(IO.Path.DirectorySeparatorChar))
        Dim j As Integer = -1
        For i = 0 To tutte_lingue.Count - 1
            If CType(tutte_lingue(i), ToolStripMenuItem).Enabled Then
                j = i
                Exit For
            End If
        Next
        ' End closes the program when no language file is enabled.
        If j = -1 Then 'le lingue non sono abilitate
            MsgBox("No compatible languages files!", MsgBoxStyle.Critical)
            End
        End If
        'le lingue sono abilitate
        If Not File.Exists(s & "\" & My.Application.Info.ProductName & ".ini") Then
            'non ho un file .ini
            'scelgo la prima lingua abilitata
            Lingua_Click(tutte_lingue(j), Nothing)
        Else 'esiste il file
            'carica la lingua indicata a start
            Dim strl() As String = File.ReadAllLines(s & "\" & My.Application.Info.ProductName & ".ini", System.Text.Encoding.Default)
            Dim trovata As Boolean = False
            For i = 0 To tutte_lingue.Count - 1
                If tutte_lingue(i).ToString.Equals(strl(0)) Then
                    trovata = True
                    ' A saved language that is now disabled falls back to the first enabled one.
                    If CType(tutte_lingue(i), ToolStripMenuItem).Enabled Then
                        Lingua_Click(tutte_lingue(i), Nothing)
                        Exit For
                    Else
                        Lingua_Click(tutte_lingue(j), Nothing)
                        Exit For
                    End If
                End If
            Next
            ' A saved language with no matching file falls back to the first enabled one.
            If Not trovata Then Lingua_Click(tutte_lingue(j), Nothing)
        End If

        OpenSconf()
        Dim usb As String = GetUSBT.GetUSB()
        trova_porte(usb)
        If MDIForm.COM.DropDownItems.Count = 0 Then
            MsgBox("Nessuna porta accessibile", MsgBoxStyle.Critical)
        Else
            ' The first port is selected first; a port shown as "USB" then takes over.
            COM_Selected(MDIForm.COM.DropDownItems(0), Nothing)
            'seleziono la prima porta che c'è  
            For i = 0 To MDIForm.COM.DropDownItems.Count - 1
                If MDIForm.COM.DropDownItems(i).Text = "USB" Then
                    COM_Selected(MDIForm.COM.DropDownItems(i), Nothing)
                    Exit For
                End If
            Next

            ' Opening the COM menu rebuilds the list, so ports plugged in later appear.
            AddHandler MDIForm.COM.Click, AddressOf COM_Click_1
        End If
    End Sub

    Private Sub trova_porte(ByVal Usb As String)
        'elimino i duplicati dalla combo delle porte com
        Porte = (From lst In (From lst2 In My.Computer.Ports.SerialPortNames Select lst2).ToList Select lst).Distinct.ToList
        'Porte è stata riempita. Ora ci sarà un ciclo che elimina le porte che non hanno i numeli: COM12, COM5 ecc. Dovrei eliminare ad esempio COM2_Qualcosa e altre che contengono parole e simboli speciali.
        For i = Porte.Count - 1 To 0 Step -1
            'ho le porte senza duplicati. Se ho un nome di porta particolare, allora lo elimino. 
            If Not IsNumeric(Porte(i).Substring(3)) Then
                ' Going backwards keeps the indices of the entries not yet checked valid.
                ' Substring(3) expects a three-letter prefix such as "COM".
                Porte.RemoveAt(i)
            End If
        Next
        '===============================================

        Dim usb_found As New Object
        Dim j As Integer = 0
        'array contenente i numeri delle porte
        Dim n(Porte.Count - 1) As Integer
        For the_for = 0 To Porte.Count - 1
            n(the_for) = Val(Porte(the_for).Substring(3))
        Next
        'bisogna ordinare le porte a seconda del numero collegato. Se ci sono più porte, ed io collego una mouse ed una tastiera e . . .
        MDIForm.COM.DropDownItems.Clear()

        Dim min As Integer
        For k = 1 To Porte.Count
            min = n.Min 'porta con il numero più piccolo
            For I = 0 To Porte.Count - 1
                If Val(Porte(I).Substring(3)) = min Then
                    ComX(j) = MDIForm.COM.DropDownItems.Add(Porte(I))
                    AddHandler ComX(j).Click, AddressOf COM_Selected
                    If (Porte(I) = Usb) Then
                        ' The USB port is shown as "USB", so PortaSelezionata may hold "USB"
                        ' rather than a port name.
                        ComX(j).Text = "USB"
                    End If
                    ' Restores the check mark on the selected port after a rebuild.
                    If ComX(j).Text.Equals(PortaSelezionata) Then
                        ComX(j).Checked = True
                    End If
                    j = j + 1
                    Exit For
                End If
            Next
            For I = 0 To Porte.Count - 1
                If n(I) = min Then
                    ' Marks this number as used so the next n.Min finds the next smallest; every
                    ' port with the same number is marked at once. For COM3, COM10, COM1 the menu
                    ' becomes COM1, COM3, COM10.
                    n(I) = 257
                End If
            Next
        Next
    End Sub

    Public Sub COM_Selected(ByVal sender As Object, ByVal e As EventArgs)
        For i As Byte = 0 To Porte.Count - 1 'indicizzati a 0
            ComX(i).Checked = False
        Next
        PortaSelezionata = sender.text
        sender.checked = True
        ' The text "USB" carries no number, so the real port name is asked for again.
        If (PortaSelezionata.Equals("USB")) Then
            Dim usb As String = GetUSBT.GetUSB()
            Pcom = usb.Substring(3)
        Else
            Pcom = sender.text.Substring(3)
        End If
    End Sub

    Public Sub COM_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim usb As String = GetUSBT.GetUSB()
        trova_porte(usb)
    End Sub
#Region " FUNZIONI AUSILIARIE PER LA TRADUZIONE LINGUAGGIO "
    Public Function lingue() As ArrayList 'esamina tutti i file .lng nella cartella del programma
        Dim STR = My.Application.Info.DirectoryPath
        Dim i As Integer = 0
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(STR, FileIO.SearchOption.SearchTopLevelOnly, "*.lng")
            Dim j As Integer = 0
            'cerco il nome della lingua
            Dim sep As Integer = foundFile.LastIndexOf(IO.Path.DirectorySeparatorChar) : Dim sep2 As Integer = foundFile.LastIndexOf(".lng", StringComparison.OrdinalIgnoreCase)
            ' The language name is the file name between the last "\" and ".lng"; the menu item
            ' goes into tutte_lingue at index i, which the code below relies on.
            Dim nome = foundFile.Substring(sep + 1, sep2 - sep - 1) : tutte_lingue.Add(MDIForm.Lingua.DropDownItems.Add(nome))
            'carico le traduzioni appena trovate
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(foundFile, System.Text.Encoding.Default)
                Dim currentRow As String
                Do While Not MyReader.EndOfData
                    Try
                        currentRow = MyReader.ReadLine()
                        j = j + 1
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line is not valid and will be skipped.")
                    End Try
                Loop
            End Using

            Dim CTM = CType(tutte_lingue(i), ToolStripMenuItem)
            ' A language is enabled only when its file gives exactly 993 readable lines; a
            ' malformed line is not counted.
            If Not j = 993 Then CTM.Enabled = False
            AddHandler CTM.Click, AddressOf Lingua_Click
            i = i + 1
        Next
        Return tutte_lingue
    End Function

    Public Sub Lingua_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim pp As String = sender.text
        'aggrornamento grafico
        Dim i As Integer
        For i = 0 To tutte_lingue.Count - 1
            Dim sub_menu = CType(tutte_lingue(i), ToolStripMenuItem)
            If Not pp.Equals(tutte_lingue(i)) Then sub_menu.checked = False
        Next
        sender.checked = True
        'applicazione della lingua
        aggiorna_lingua(pp)
        'salvataggio
        Dim s = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        s = s.Substring(0, s.LastIndexOf(IO.Path.DirectorySeparatorChar))
        ' Overwrites the .ini with the language name; InitMDIForm reads it back from the first
        ' line.
        My.Computer.FileSystem.WriteAllText(s & "\" & My.Application.Info.ProductName & ".ini", pp, False)
    End Sub

    Public Sub aggiorna_lingua(ByVal nome As String)
        Dim STR = My.Application.Info.DirectoryPath

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(STR, FileIO.SearchOption.SearchTopLevelOnly, nome & ".lng")
            ' The new file replaces the previous translations completely.
            lista.Clear()
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(foundFile, System.Text.Encoding.Default)
                Dim currentRow As String
                Do While Not MyReader.EndOfData
                    Try
                        currentRow = MyReader.ReadLine()
                        lista.Add(currentRow)
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line is not valid and will be skipped.")
                    End Try
                Loop
            End Using
            ' STG is the index of the "***MDIForm" line; the title is on the next line and each
            ' Tag is an offset from STG. Header at 40 and Tag 3 give lista(43).
            Dim STG As Integer = startReturn(MDIForm)
            MDIForm.Text = lista(STG + 1)
            For Each ob In MDIForm.MenuStrip1.Items
                aggirnaRicorsivamente(ob, STG)
            Next
            For Each obj In My.Application.OpenForms
                ' Every other open form is called late-bound and must have initMessaggi.
                If obj.Name <> "MDIForm" And obj.Name <> "FrmSeriale" And obj.name <> "FrmCheck" And obj.name <> "FrmInfo" Then
                    obj.initMessaggi()
                    'chiamo la funzione locale che carica
                    'i messaggi localizzati per il form
                    'attuale.
                End If
            Next
        Next
    End Sub

    Public Sub aggirnaRicorsivamente(ByVal obj As Object, ByVal start As Integer)
        If TypeOf (obj) Is ToolStripDropDownItem Then
            For Each sott In obj.DropDownItems
                aggirnaRicorsivamente(sott, start)
            Next
        End If
        ' Only items with a Tag are translated; submenus are done first.
        If obj.tag <> Nothing Then
            obj.text = lista(start + obj.tag)
        End If
    End Sub

    Public Sub AggiornaLabel(ByVal obj As Object) 'Form Corrente
        For i = 0 To lista.Count - 1
            If lista(i) = "***" + obj.name Then
                Dim start = i
                obj.text = lista(start + obj.tag)
                procedi(start, obj)
                Exit For
            End If
        Next
    End Sub
    Public Sub procedi(ByVal start As Object, ByVal obj As Object)
        For Each contr In obj.Controls
            procedi(start, contr)
            ' Children are handled first; controls whose name contains "Slabel" are never
            ' translated.
            If (TypeOf contr Is Label Or TypeOf contr Is GroupBox Or TypeOf contr Is CheckBox Or TypeOf contr Is TabPage Or TypeOf contr Is RadioButton Or TypeOf contr Is Button) And InStr(contr.name, "Slabel") = 0 And contr.tag <> Nothing Then
                contr.text = lista(start + contr.tag)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns 0 when the form has no "***" header line.
    ''' </summary>
    Public Function startReturn(ByVal obj As Object) As Integer
        For i = 0 To lista.Count - 1
            If lista(i) = "***" + obj.name Then
                Return i
            End If
        Next
    End Function

#End Region
End Module
