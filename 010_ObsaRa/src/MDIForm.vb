''' <summary>
''' The main window, started first: the MDI parent of every form of the program, the serial port
''' and its lock, the menus and the status strip with the TX/RX/error lights. Every job is reached
''' from its menus, which stay disabled until Connect or File > Open.
''' </summary>
Public Class MDIForm

    ''' <summary>
    ''' Taken (SyncLock) by every exchange with the board, so two never overlap.
    ''' </summary>
    Public Lock As New Object

    Private Sub MDIForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitErrorCode()
        OnSPanel()
        ' Languages (from the .lng files beside the exe) and COM ports.
        InitMDIForm()
        ' Each item named after a form ("Frm..." + "ToolStripMenuItem") opens that form.
        For Each top As ToolStripMenuItem In MenuStrip1.Items
            If top.Name.StartsWith("Frm") Then AddHandler top.Click, AddressOf ApriForm_Click
            For Each item As ToolStripItem In top.DropDownItems
                If item.Name.StartsWith("Frm") Then AddHandler item.Click, AddressOf ApriForm_Click
            Next
        Next
        enableMenu(False)
    End Sub

    Private Sub ApriForm_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim nome As String = sender.Name.Replace("ToolStripMenuItem", "")
        Dim frm As Form = My.Forms.GetType().GetProperty(nome).GetValue(My.Forms, Nothing)
        frm.MdiParent = Me
        frm.Show()
        frm.BringToFront()
    End Sub

    ''' <summary>
    ''' Enables or disables the parameter menus. Freddo A/B follow FreddoA/FreddoB, the clock RTC,
    ''' Touch bit 0 of group 0 ID 52, and Read board needs a connected board.
    ''' </summary>
    Public Sub enableMenu(ByVal flag As Boolean)
        ConfigurazioneMacchinaToolStripMenuItem.Enabled = flag
        ParametriToolStripMenuItem.Enabled = flag
        PagamentiToolStripMenuItem.Enabled = flag
        TecnicoToolStripMenuItem.Enabled = flag
        FreddoAToolStripMenuItem.Enabled = flag And FreddoA
        FreddoBToolStripMenuItem.Enabled = flag And FreddoB
        OrologioToolStripMenuItem.Enabled = flag And RTC
        TouchToolStripMenuItem.Enabled = flag And (ListVal(0, 52) And 1) = 1
        SaveToolStripMenuItem.Enabled = flag
        WriteBoardToolStripMenuItem.Enabled = flag
        ReadBoardToolStripMenuItem.Enabled = flag And Connect
    End Sub

    ''' <summary>
    ''' Connects to the board on the chosen COM port, or disconnects when already connected. The
    ''' board's status (command 0x20, sub-command 2, block 0) must show board 581 with byte 18 = 1;
    ''' it gives the packet size DimBuffer that ReadGroup and WriteBoard use.
    ''' </summary>
    Public Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        If Connect Then
            Connect = False
            Try
                BackToTroll()
                SerialPort1.Close()
            Catch
            End Try
            ConnectToolStripMenuItem.Checked = False
            Text = "WinFENNOTO2Cup"
            enableMenu(False)
            Return
        End If

        offline = False
        Troll = LogToolStripMenuItem.Checked
        Try
            If Not SerialPort1.IsOpen Then
                SerialPort1.PortName = Pcom
                SerialPort1.Open()
            End If
        Catch ex As Exception
            MsgBox("Nessuna porta accessibile", MsgBoxStyle.Critical)
            Return
        End Try
        CambioProtocollo()
        Dim stato As ReadWrite.esito = SendCommand(0, &H20, New Byte() {2, 0, 0})
        If stato.ErrorCode <> 0 Then
            MessageBox.Show("Board not ready!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            SerialPort1.Close()
            Return
        End If
        If stato.ReturnedArray(20) + stato.ReturnedArray(21) * 256 <> CodiceScheda Or stato.ReturnedArray(18) <> 1 Then
            MsgBox("Board not Compatible", MsgBoxStyle.Critical, "Error")
            SerialPort1.Close()
            Return
        End If
        DimBuffer = stato.ReturnedArray(24) + stato.ReturnedArray(25) * 256
        Nbeta = stato.ReturnedArray(22)
        Connect = True
        ' The clock flags: bit 1 tells that the board has its RTC.
        Dim orologio As ReadWrite.esito = ReadContin(4)
        RTC = orologio.ErrorCode = 0 AndAlso (orologio.ReturnedArray(0) And 2) <> 0
        ' Both cold units are offered, as after File > Open.
        FreddoA = True
        FreddoB = True
        ' Group 0 gives the Touch rule (ID 52).
        ReadGroup(0, True)
        ConnectToolStripMenuItem.Checked = True
        Text = "WinFENNOTO2Cup    <->    " & Pcom
        enableMenu(True)
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenPRM()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SavePRM()
    End Sub

    Private Sub ReadBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadBoardToolStripMenuItem.Click
        ReadPRM()
    End Sub

    Private Sub WriteBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteBoardToolStripMenuItem.Click
        WriteBoard()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    ''' <summary>
    ''' The serial trace: while checked, SendCommand writes every frame to FrmLog.
    ''' </summary>
    Private Sub LogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogToolStripMenuItem.Click
        LogToolStripMenuItem.Checked = Not LogToolStripMenuItem.Checked
        Troll = LogToolStripMenuItem.Checked
        If Troll Then FrmLog.MdiParent = Me : FrmLog.Show()
    End Sub

    ''' <summary>
    ''' Like the suite's other children, closing goes back to the shell one folder up.
    ''' </summary>
    Private Sub MDIForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Shell(Chr(34) & IO.Path.GetDirectoryName(My.Application.Info.DirectoryPath) & "\WINRALTATO.EXE" & Chr(34), AppWinStyle.NormalFocus)
        Catch
        End Try
    End Sub
End Class
