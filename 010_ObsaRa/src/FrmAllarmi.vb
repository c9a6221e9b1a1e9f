''' <summary>
''' Reads the device's alarm log once after the form opens, shows it in a grid with a text
''' description for each alarm, and can export the grid to a semicolon-separated text file.
''' InitMessaggi loads the window title, the column headers and the description groups from the
''' shared list lista. Timer1_Tick then queries the device through ReadContin and SendCommand,
''' decodes either a circular in-memory store or a chunked file into grid rows, and calls
''' ShowAlmDescription to fill each row's text from its group and type columns. ReadFinished and the
''' enabled state of ToolStripSplitButton1 together decide when FormClosing lets the form close.
''' </summary>
Public Class FrmAllarmi
    ''' <summary>
    ''' Number of description lines in each group, in the order they follow the header in lista; a
    ''' row's group index comes from Column5. The sizes add up to 440 lines, and group 0 is empty,
    ''' so any row with group 0 shows as Unknown.
    ''' </summary>
    Public DimAlmBlocks As Byte() = {0, 16, 16, 16, 16, 16, 16, 16, 32, 24, 8, 8, 96, 24, 8, 8, 96, 24}
    ''' <summary>
    ''' One ArrayList of description strings per entry of DimAlmBlocks, filled by InitMessaggi and
    ''' indexed as ListAlmS(group)(type).
    ''' </summary>
    Private ListAlmS As New List(Of ArrayList)
    ''' <summary>
    ''' Set in the Finally of Timer1_Tick when a read attempt ends, whether it succeeded or not;
    ''' read by FormClosing.
    ''' </summary>
    Private ReadFinished As Boolean = False

    Private Sub FrmAllarmi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIForm
        InitMessaggi()
        ' The descriptions must be loaded before the tick runs, because the tick calls
        ' ShowAlmDescription on the rows it adds.
        Timer1.Enabled = True
    End Sub

    Sub InitMessaggi()
        Dim J As Integer = 0
        Dim StartMsg As Integer
        Dim i As Integer
        Dim W As ArrayList
        Dim k As Integer

        'Cerco la linea con la descrizione dell'impianto
        For i = 0 To lista.Count - 1
            ' The block starts with "***" plus the form name, followed by the title and three
            ' column headers. If no line matches, StartMsg stays 0 and descriptions are read from
            ' lista(5) on.
            If (lista(i) = "***" & Me.Name) Then
                StartMsg = i
                Me.Text = (lista(StartMsg + 1))
                DGV.Columns.Item("Column2").HeaderText = (lista(StartMsg + 2))
                DGV.Columns.Item("Column3").HeaderText = (lista(StartMsg + 3))
                DGV.Columns.Item("Column4").HeaderText = (lista(StartMsg + 4))
                Exit For
            End If
        Next i
        ' Descriptions begin right after the four header lines.
        J = StartMsg + 5

        'inizializzazzione gruppi di segnalazione
        ListAlmS.Clear()
        For i = 0 To DimAlmBlocks.Length - 1
            W = New ArrayList
            ' Groups are read one after another, so lista must hold at least 440 lines from J on,
            ' or lista(J) throws.
            For k = 1 To DimAlmBlocks(i)
                W.Add(lista(J))
                J += 1
            Next k
            ListAlmS.Add(W)
        Next i
        ShowAlmDescription()
    End Sub

    Private Sub ShowAlmDescription()
        Dim J As Integer
        For J = 1 To DGV.RowCount
            ' Column5 selects the group and Column6 the entry within it; for example, group 8 and
            ' type 3 give ListAlmS(8)(3). Both values are checked against the list sizes before
            ' indexing.
            If DGV.Item("Column5", J - 1).Value < DimAlmBlocks.Length AndAlso DGV.Item("Column6", J - 1).Value < ListAlmS(DGV.Item("Column5", J - 1).Value).Count Then
                DGV.Item("Column4", J - 1).Value = ListAlmS(DGV.Item("Column5", J - 1).Value)(DGV.Item("Column6", J - 1).Value)
            Else
                ' An unknown code also overwrites the decoded date and time of that row.
                DGV.Item("Column2", J - 1).Value = "00/00/0000"
                DGV.Item("Column3", J - 1).Value = "00:00"
                DGV.Item("Column4", J - 1).Value = "Unknown"
            End If
        Next J
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Message(3) As Byte
        Dim risp As esito
        Dim Index As Byte
        Dim TotalBlockReading As Integer

        ' This check sits outside the Try, so a skipped tick leaves the timer running and
        ' ReadFinished False; the read is tried again on the next interval.
        If busy Then Exit Sub

        ' Nothing re-enables the timer, so the log is read at most once per form instance.
        Timer1.Enabled = False
        Try
            '*******POINT No. OF BLOCKS OR Pointer to the latest Data ************************************
            Message(0) = &H1E  ' parametri della lettura
            Message(1) = &H0
            Message(2) = &H0  'blocco
            Message(3) = &H0  '
            risp = ReadContin(9, Message)
            ' Every Exit Sub inside the Try still runs the Finally, so ReadFinished becomes True
            ' after any failed step.
            If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub
            ' Each record is later taken to occupy Index + 1 bytes.
            Index = risp.ReturnedArray(3)  'numero dei blocchi
            Message(0) = &H1E  ' parametri della lettura
            Message(1) = &H0
            Message(2) = &H1  'blocco
            Message(3) = &H0  '
            risp = ReadContin(9, Message)
            If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub

            Dim TotalAlarmNr As Long
            ' Byte 1 equal to &HA selects the file branch. Any other value leaves TotalAlarmNr at
            ' 0, so the storage branch below runs.
            If risp.ReturnedArray(1) = &HA Then 'FILE
                Message(0) = &HD  ' parametri della lettura
                Message(1) = &H0
                Message(2) = &H0  'blocco
                Message(3) = &H0  '
                risp = SendCommand(0, 244, Message)
                If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub
                ' The count is little-endian in the first two bytes; for example, 2C 01 gives 44 +
                ' 256 = 300.
                TotalAlarmNr = risp.ReturnedArray(0) + risp.ReturnedArray(1) * 256
            Else
                Message(0) = &HD  ' parametri della lettura
                Message(1) = &H0
                Message(2) = &H0  'blocco
                Message(3) = &H0  '
                risp = ReadContin(9, Message)
                If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub
            End If

            If TotalAlarmNr = 0 Then 'storage
                'servono se no errore caricamento file
                Message(0) = &HD  ' parametri della lettura
                Message(1) = &H0
                Message(2) = &H1  'blocco
                Message(3) = &H0  '
                risp = ReadContin(9, Message)
                If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub

                ' The row where the backward listing below starts.
                Dim istart As Byte = risp.ReturnedArray(1)
                Message(0) = &HC  ' parametri della lettura
                Message(1) = &H0
                Message(2) = &H0  'blocco
                Message(3) = &H0  '
                risp = ReadContin(9, Message)
                If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub
                ' Index is read again here and replaces the value from the &H1E query for the
                ' storage layout.
                Index = risp.ReturnedArray(3)  'numero dei blocchi
                Message(0) = &HC ' parametri della lettura
                Message(1) = &H0
                Message(2) = &H1  'blocco
                Message(3) = &H0  '
                risp = ReadContin(9, Message)
                If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub

                Dim BlkNumber As Byte = Index - 1
                ' For example, Index 7 and 24 bytes give 24 / 8 - 1 = 2, so rows 0 to 2.
                Dim RowNumber As Byte = (risp.ReturnedArray.Length / (Index + 1)) - 1
                Dim matrice(RowNumber, BlkNumber) As Byte
                Dim i As Integer
                Dim iByte As Byte = 0
                Dim iRow As Byte = 0

                ' Starting at 1 skips byte 0. Every byte at a multiple of Index + 1 moves to the
                ' next row and is not stored, so with Index 7, bytes 1-7 fill row 0, byte 8 moves
                ' on, and bytes 9-15 fill row 1.
                For i = 1 To risp.ReturnedArray.Length - 1
                    If i Mod (Index + 1) = 0 Then
                        iByte = 0
                        iRow += 1
                    Else
                        matrice(iRow, iByte) = risp.ReturnedArray(i)
                        iByte += 1
                    End If
                Next i

                Dim k As Integer
                Dim Hour, Day, Minutes, Month As String
                Dim anno As String
                Dim IndexEvent, TipoEvent As Byte
                k = istart
                ' Columns 0-6 hold minutes, hour, day, month, year offset, group and type. Records
                ' with fewer than seven data bytes make the index throw into the Catch.
                For i = 0 To RowNumber
                    Minutes = Format((matrice(k, 0)), "00")
                    Hour = Format(matrice(k, 1), "00")
                    Day = Format((matrice(k, 2)), "00")
                    Month = Format((matrice(k, 3)), "00")
                    ' The year is stored as an offset from 2000; for example, 24 becomes "2024".
                    anno = 2000 + matrice(k, 4)
                    IndexEvent = matrice(k, 5)
                    TipoEvent = matrice(k, 6)
                    DGV.Rows.Add(i + 1, Day & "/" & Month & "/" & CStr(anno), Hour & ":" & Minutes, "", IndexEvent, TipoEvent)

                    ' The loop walks backward from istart and wraps to the last row, so each row
                    ' is listed once; for example, RowNumber 2 and istart 1 list rows 1, 0, 2.
                    k -= 1
                    If k < 0 Then k = RowNumber
                Next i
                ShowAlmDescription()
                ToolStripSplitButton1.Enabled = True
            Else  'FILE
                'leggere i dati del file
                Dim ArrayData As Byte() = New Byte(TotalAlarmNr * (Index + 1) - 1) {}
                ProgressBar1.Visible = True
                ProgressBar1.Maximum = ArrayData.Length
                Do
                    Message(0) = &HD  ' parametri della lettura
                    Message(1) = &H1
                    Message(2) = &H0
                    Message(3) = &H0
                    ' Each call with &HD, 1 returns the next chunk of the file, and the loop
                    ' repeats until the bytes received reach the buffer size.
                    risp = SendCommand(0, 244, Message)
                    If risp.ErrorCode > 0 OrElse risp.ReturnedArray Is Nothing Then Exit Sub
                    ' Chunks are appended in order. If a chunk would run past the end of the
                    ' buffer, only the part that fits is copied.
                    Array.ConstrainedCopy(risp.ReturnedArray, 0, ArrayData, TotalBlockReading, Math.Min(risp.ReturnedArray.Length, ArrayData.Length - TotalBlockReading))
                    TotalBlockReading += risp.ReturnedArray.Length
                    ' The last chunk can push the total past Maximum, and assigning that to Value
                    ' would throw.
                    If TotalBlockReading <= ProgressBar1.Maximum Then
                        ProgressBar1.Value = TotalBlockReading
                    End If
                Loop While TotalBlockReading < ArrayData.Length

                Dim BlkNumber As Byte = Index
                Dim RowNumber As Integer = TotalAlarmNr - 1
                Dim matrice(RowNumber, BlkNumber) As Byte
                Dim i As Integer
                Dim iByte As Byte = 0
                Dim iRow As Short = -1
                ' Unlike the storage branch, the first byte of each record is kept in column 0.
                ' Columns 1-7 therefore hold minutes through type, and the matrix has Index + 1
                ' columns.
                For i = 0 To ArrayData.Length - 1
                    If i Mod (Index + 1) = 0 Then
                        iByte = 0
                        iRow += 1
                    Else
                        iByte += 1
                    End If
                    matrice(iRow, iByte) = ArrayData(i)
                Next i

                Dim k As Integer
                Dim Hour, Day, Minutes, Month As String
                Dim anno As String
                Dim IndexEvent, TipoEvent As Byte
                ' Records are listed from the last to the first, with the last numbered as row 1.
                ' The listing stops at the first record whose column 0 is 255.
                For k = RowNumber To 0 Step -1
                    If matrice(k, 0) = 255 Then Exit For  'non è fine file ma è un blocco nullo.
                    Minutes = Format((matrice(k, 1)), "00")
                    Hour = Format(matrice(k, 2), "00")
                    Day = Format((matrice(k, 3)), "00")
                    Month = Format(matrice(k, 4), "00")
                    anno = 2000 + (matrice(k, 5))
                    IndexEvent = matrice(k, 6)
                    TipoEvent = matrice(k, 7)
                    DGV.Rows.Add(RowNumber - k + 1, Day & "/" & Month & "/" & CStr(anno), Hour & ":" & Minutes, "", IndexEvent, TipoEvent)
                Next k
                ShowAlmDescription()
                ToolStripSplitButton1.Enabled = True
                ' Rows cut off by the 255 stop are reported as a range; for example, 300 alarms
                ' with 120 shown give [121..300].
                If DGV.Rows.Count < TotalAlarmNr Then
                    MsgBox("Alarms [" & DGV.Rows.Count + 1 & ".." & TotalAlarmNr & "] not valid", MsgBoxStyle.Critical)
                End If

            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical, "ERROR")
        Finally
            ReadFinished = True
        End Try
    End Sub

    Private Sub FileToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem1.Click
        If Me.SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim FN As Integer
        Dim header As String
        ' FreeFile returns an unused file number for the VB file functions below.
        FN = FreeFile()

        Try
            ' If the file cannot be opened, the error is shown and the export ends without
            ' writing.
            FileOpen(FN, Me.SaveFileDialog1.FileName, OpenMode.Output)

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            header = ""
            For Each col As DataGridViewColumn In DGV.Columns
                If col.Visible Then
                    ' Only visible columns are written, each followed by a semicolon, so every
                    ' line ends with ";".
                    header &= col.HeaderText & ";"
                End If
            Next
            PrintLine(FN, header)
            ' A blank line separates the header from the data rows.
            PrintLine(FN)
            For Each row As DataGridViewRow In DGV.Rows
                header = ""
                For Each c As DataGridViewCell In row.Cells
                    If c.Visible Then
                        ' An empty or Nothing cell still writes a separator, so the fields stay
                        ' aligned with the header.
                        If c.Value Is Nothing OrElse c.Value.ToString() = "" Then
                            header &= ";"
                        Else
                            header &= c.Value & ";"
                        End If
                    End If
                Next
                PrintLine(FN, header)
            Next
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            ' On a write error the file is closed before leaving.
            FileClose(FN)
            Exit Sub
        End Try

        '###########################################################
        FileClose(FN)
    End Sub

    Private Sub FrmAllarmi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The form cannot close while the Save button is disabled and the read attempt has not
        ' yet ended.
        e.Cancel = Not (ToolStripSplitButton1.Enabled OrElse ReadFinished)
    End Sub
End Class
