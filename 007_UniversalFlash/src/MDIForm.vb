Imports System.ComponentModel
Imports System.IO.Ports

''' <summary>
''' Finestra principale del flasher: apre i file (Brilanix .mhx con OpenMHX, Motorola .s19/.hex con
''' OpenMotorola), scrive i file ISO (MakeISO), e con START si collega alla scheda (connetti) e la
''' programma nel BackgroundWorker (SendStartString, per blocco SendNewBlock, EraseBlock e
''' SendBlock, poi Terminazione). Contiene solo quello che i moduli usano.
''' </summary>
Public Class MDIForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TextBox1 As TextBox
    ''' <summary>
    ''' The port is opened by connetti and closed on a failed connection or when the worker
    ''' completes.
    ''' </summary>
    Friend WithEvents SerialPort1 As SerialPort
    Friend WithEvents BackgroundWorker1 As BackgroundWorker
    Friend WithEvents OpenFileDialog1 As OpenFileDialog

    Public Sub New()
        OpenToolStripMenuItem = New ToolStripMenuItem("Open...")
        ' Le prime due voci del menu File sono fisse, UpdateList aggiunge i file recenti dopo di esse.
        FileToolStripMenuItem = New ToolStripMenuItem("File")
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {OpenToolStripMenuItem, New ToolStripSeparator})
        MenuStrip1 = New MenuStrip
        MenuStrip1.Items.Add(FileToolStripMenuItem)
        Button1 = New Button With {.Text = "START", .BackColor = Color.Lime, .Enabled = False, .Location = New Point(430, 40), .Size = New Size(140, 60)}
        Button3 = New Button With {.Text = "Make ISO", .Enabled = False, .Location = New Point(430, 110), .Size = New Size(140, 30)}
        Label3 = New Label With {.Location = New Point(12, 40), .AutoSize = True}
        Label4 = New Label With {.Location = New Point(150, 40), .AutoSize = True}
        Label5 = New Label With {.Location = New Point(12, 65), .Size = New Size(400, 20)}
        TextBox1 = New TextBox With {.Multiline = True, .ReadOnly = True, .Location = New Point(12, 90), .Size = New Size(400, 110)}
        ListBox1 = New ListBox With {.Location = New Point(12, 210), .Size = New Size(195, 80)}
        ListBox2 = New ListBox With {.Location = New Point(217, 210), .Size = New Size(195, 80)}
        Label6 = New Label With {.Location = New Point(12, 300), .Size = New Size(400, 20)}
        Label7 = New Label With {.Location = New Point(12, 322), .Size = New Size(200, 20)}
        Label10 = New Label With {.Location = New Point(217, 322), .Size = New Size(195, 20)}
        ProgressBar1 = New ProgressBar With {.Location = New Point(12, 346), .Size = New Size(558, 20)}
        ' The port is fixed at 19200 baud with a 4096-byte read buffer, and nothing in this file
        ' changes these settings.
        SerialPort1 = New SerialPort With {.BaudRate = 19200, .ReadBufferSize = 4096}
        ' WorkerReportsProgress must stay True because DoWork's modules report through this
        ' worker, and ReportProgress throws when it is False.
        BackgroundWorker1 = New BackgroundWorker With {.WorkerReportsProgress = True}
        OpenFileDialog1 = New OpenFileDialog With {.Filter = "Brilanix (*.mhx)|*.mhx|Motorola (*.s19;*.hex)|*.s19;*.hex|All files (*.*)|*.*"}
        Me.Controls.AddRange(New Control() {Button1, Button3, Label3, Label4, Label5, TextBox1, ListBox1, ListBox2, Label6, Label7, Label10, ProgressBar1, MenuStrip1})
        Me.MainMenuStrip = MenuStrip1
        Me.ClientSize = New Size(582, 378)
        Me.Text = "Flash Brilanix / Motorola"
    End Sub

    ''' <summary>
    ''' The flash map is filled first, before the command line is read or any file can be opened.
    ''' </summary>
    Private Sub MDIForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        InitTabBlock()
        ' Codice cliente della suite (CodiceCliente delle parti 008, 009, 010): InfoBoard rifiuta le
        ' schede con un altro codice.
        CodeCLIENT = 18
        ' Riga di comando come in 003 e 006: "/F" o "/T", la lettera del livello, poi la porta.
        Try
            ' For example, "/FA3" gives letter A, so Livello 1, Demo False and Pcom "COM3", while
            ' "/TL12" gives Livello 10, Demo True and Pcom "COM12".
            Dim ApriParametro As String = Microsoft.VisualBasic.Command
            Dim Lettera As String = ApriParametro.Substring(2, 1)
            If Lettera = "0" Then
                Livello = 0
                Demo = True
            ElseIf Lettera = "L" Then
                Livello = 10
            ElseIf InStr("ABCDEFGHI", Lettera) > 0 Then
                Livello = InStr("ABCDEFGHI", Lettera)
            End If
            ' The prefix is checked after the letter, so "/F0" ends with Livello 0 but Demo False,
            ' and a prefix other than /F or /T leaves Demo as the letter set it.
            If ApriParametro.Substring(0, 2) = "/F" Then Demo = False
            If ApriParametro.Substring(0, 2) = "/T" Then Demo = True
            ' Everything after the third character is the port number, so with exactly three
            ' characters Pcom becomes just "COM".
            Pcom = "COM" & ApriParametro.Substring(3)
        Catch ex As Exception
            ' A command line shorter than three characters makes Substring throw, so an empty
            ' command line starts at level 0 in demo mode.
            Livello = 0
            Demo = True
        End Try
        UpdateList()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then ApriFile(OpenFileDialog1.FileName)
    End Sub

    ' Le voci dopo le prime due sono i file recenti scritti da UpdateList.
    Private Sub FileToolStripMenuItem_DropDownItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles FileToolStripMenuItem.DropDownItemClicked
        ' Index 0 is Open... and index 1 is the separator, so only recent-file entries reopen a
        ' file, using the item text as the path.
        If FileToolStripMenuItem.DropDownItems.IndexOf(e.ClickedItem) >= 2 Then ApriFile(e.ClickedItem.Text)
    End Sub

    ''' <summary>
    ''' This resets the display, then picks the reader by extension compared in lower case; anything
    ''' that is not .mhx goes to OpenMotorola, including a file chosen under All files.
    ''' </summary>
    Friend Sub ApriFile(ByVal FilePath As String)
        Dim ok As Boolean
        ' I moduli fanno avanzare la barra da 0 (dopo una programmazione resta piena).
        ProgressBar1.Value = 0
        Button3.Enabled = False
        Button1.Enabled = False
        TextBox1.Text = ""
        ListBox2.Items.Clear()
        If LCase(IO.Path.GetExtension(FilePath)) = ".mhx" Then
            ok = OpenMHX(FilePath)
            ' START manda la mappa della flash, che solo un'immagine Brilanix riempie (OpenMotorola
            ' riempie flashdata, che nessun codice manda alla scheda).
            Button1.Enabled = ok
        Else
            ok = OpenMotorola(FilePath)
        End If
        If ok Then
            fileloaded = FilePath
            outdir = IO.Path.GetDirectoryName(FilePath)
            getInfoFile(FilePath)
            UpdateList()
        Else
            ' Dopo un'apertura rifiutata nessun file e' caricato (OpenMHX ha gia' svuotato la mappa).
            Me.Text = "Flash Brilanix / Motorola"
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        MakeISO()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' While programming runs, the same button acts as STOP: it only sets Abort for the modules
        ' to notice, and the button returns to START in RunWorkerCompleted.
        If BackgroundWorker1.IsBusy Then
            Abort = True
            Exit Sub
        End If
        Button1.Enabled = False : Button1.Text = "WAIT" : Button1.BackColor = Color.Yellow
        Label5.Text = "Connecting..." : Label5.Visible = True
        ' SlaveOK is emptied before connecting, so it lists only the slaves found on this
        ' connection.
        SlaveOK.Clear()
        ListBox1.Items.Clear()
        If connetti(SerialPort1, False) Then
            Abort = False
            ' The bar is scaled to 0-100 here because ProgressChanged assigns the reported
            ' percentage to it directly.
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            Label5.Text = "Programming"
            Button1.Text = "STOP" : Button1.BackColor = Color.Red : Button1.Enabled = True
            BackgroundWorker1.RunWorkerAsync()
        Else
            ' If the port is still open after a failed connection it is closed, so the next START
            ' can open it again.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Button1.Enabled = True : Button1.Text = "START" : Button1.BackColor = Color.Lime
        End If
    End Sub

    ''' <summary>
    ''' This runs on a worker thread, and the first step that returns False ends the run.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim work As BackgroundWorker = CType(sender, BackgroundWorker)
        ' Result is set to False first, so every early Exit Sub reports failure.
        e.Result = False
        If Not SendStartString(SerialPort1) Then Exit Sub
        idxblock = 0
        ' Blocks 0 to 8 match the nine map blocks, and a block whose SubBlock mask is 0 has no
        ' data and is skipped.
        For block As Byte = 0 To 8
            If SubBlock(block) <> 0 Then
                ' For each used block, the order is select, erase, then write.
                If Not SendNewBlock(block, work, SerialPort1) Then Exit Sub
                If Not EraseBlock(block, work, SerialPort1) Then Exit Sub
                If Not SendBlock(block, work, SerialPort1) Then Exit Sub
            End If
        Next
        ' Terminazione's result becomes the outcome only when every block has succeeded.
        e.Result = Terminazione(SerialPort1, work)
    End Sub

    ' Messaggi dei moduli: "MS testo", "BA blocco", "BL sottoblocco", "PK pacchetti inviati".
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' This runs on the UI thread. Each message is a two-letter code, a space, then the text,
        ' so Mid(Msg, 4) takes the text: "BA 3" shows "Block 3", then "BL 2" turns it into "Block
        ' 3 / 2". Unknown codes are ignored.
        Dim Msg As String = CStr(e.UserState)
        Select Case Strings.Left(Msg, 2)
            Case "MS"
                Label6.Text = Mid(Msg, 4)
            Case "BA"
                Label7.Text = "Block " & Mid(Msg, 4)
            Case "BL"
                Label7.Text = Label7.Text & " / " & Mid(Msg, 4)
            Case "PK"
                Label10.Text = "Packet " & Mid(Msg, 4) & " / " & BlocchiTotali
                ' The percentage must lie within 0-100, the range set in Button1_Click, or the
                ' ProgressBar throws.
                ProgressBar1.Value = e.ProgressPercentage
        End Select
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If SerialPort1.IsOpen Then SerialPort1.Close()
        ' Error is tested first because reading Result after the worker threw raises an exception
        ' instead of returning a value.
        If e.Error Is Nothing AndAlso CBool(e.Result) Then
            Label5.Text = "Programming OK"
        Else
            Label5.Text = "Programming failed"
        End If
        Button1.Enabled = True : Button1.Text = "START" : Button1.BackColor = Color.Lime
    End Sub

End Class
