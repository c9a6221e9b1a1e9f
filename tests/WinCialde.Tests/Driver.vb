Imports System.Reflection
Imports System.IO
Imports WinCialde

''' <summary>Drives WinCialde's main window from a test: its default instance, modal windows, file dialogs and .prm files.</summary>
Public Module Driver
    ''' <summary>This run's own folder for the files the tests make, so that two runs at once do not meet.</summary>
    Public ReadOnly Temp As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "wincialde-" & Guid.NewGuid().ToString("N"))).FullName

    Public ReadOnly Property Main As MDIForm
        Get
            Return WinCialde.My.MyProject.Forms.MDIForm
        End Get
    End Property

    ''' <summary>Shows the main window (its Load runs OpenSconf and the language setup) and lets its timers run.</summary>
    Public Function Start() As MDIForm
        ' Mono's file dialog first shows the Desktop folder and refuses Open while that folder is
        ' missing, as in a new machine's empty home.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim f = Main
        ' The licence check that sets the level is not in the program: the tests set level 1 before
        ' the window starts, as it would; the DEMO start (level 0) runs in a child test run of its own.
        If Not f.Visible AndAlso Environment.GetEnvironmentVariable("WINCIALDE_DEMO") Is Nothing Then CostantiCheck.Livello = 1
        If Not f.Visible Then f.Show()
        Pump(300)
        Return f
    End Function

    Public Sub Pump(ByVal ms As Integer)
        Dim t = Environment.TickCount
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Environment.TickCount - t < ms
    End Sub

    Public Sub CloseChildren()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
            If f.Name <> "MDIForm" AndAlso f.Name <> "FrmSeriale" Then f.Close()
        Next
        Pump(100)
    End Sub

    Public Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(AllControls(x))
        Next
        Return l
    End Function

    ''' <summary>Writes a .prm as File > Save lays it out: each of the 13004 bytes followed by a filler byte, then chkLow, 7, chkHigh (26011 bytes).</summary>
    Public Sub WritePrm(ByVal path As String, ByVal eeprom As Byte(), Optional ByVal board As String = "0331AB", Optional ByVal badChecksum As Boolean = False)
        Dim logical(13003) As Byte
        For i = 0 To 75 : logical(i) = &HFF : Next
        For i = 0 To 5 : logical(34 + i) = AscW(board(i)) : Next
        For i = 0 To 3 : logical(68 + i) = eeprom(i) : Next
        Array.Copy(eeprom, 0, logical, 76, 12928)
        Dim data As New List(Of Byte)
        Dim chk As Integer
        For Each b In logical
            data.Add(b) : data.Add(&H5A)
            chk = (chk + b + &H5A) And &HFFFF
        Next
        If badChecksum Then chk = (chk + 1) And &HFFFF
        data.Add(chk And 255) : data.Add(7) : data.Add(chk >> 8)
        File.WriteAllBytes(path, data.ToArray)
    End Sub

    ''' <summary>Reads the 13004 logical bytes of a .prm back (every other byte).</summary>
    Public Function ReadPrm(ByVal path As String) As Byte()
        Dim raw = File.ReadAllBytes(path)
        Return Enumerable.Range(0, 13004).Select(Function(i) raw(2 * i)).ToArray
    End Function
End Module

''' <summary>Answers modal windows until stopped: a file dialog gets the file name and OK (and OK to overwrite a file), any other (a message box) is closed. Their texts are kept.</summary>
Public Class ModalAnswerer
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly T As New Timer With {.Interval = 100}
    Private FileName As String

    Public Sub New(ByVal fileName As String)
        Me.FileName = fileName
        AddHandler T.Tick, AddressOf Answer
        T.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        ' The newest first: a file dialog's question whether to overwrite is answered before the dialog.
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse.ToArray
            If f.Modal AndAlso f.Visible Then
                Dim strings = f.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(f))
                Texts.Add(f.Text & "|" & String.Join("|", strings))
                Dim box = AllControls(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If FileName IsNot Nothing AndAlso box IsNot Nothing Then
                    box.Text = FileName
                    FileName = Nothing
                    ' Clicked after this tick, so that the next tick can answer that question.
                    Dim ok = AllControls(f).OfType(Of Button).First(Function(b) b.Text.Contains("Open") OrElse b.Text.Contains("Save"))
                    f.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                ElseIf Texts.Last.Contains("Do you want to overwrite it?") Then
                    AllControls(f).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                Else
                    f.Close()
                End If
                Exit For
            End If
        Next
    End Sub

    Public ReadOnly Property All As String
        Get
            Return String.Join(vbLf, Texts)
        End Get
    End Property

    Public Sub [Stop]()
        T.Stop()
    End Sub
End Class

Public Module Controls_
    ''' <summary>A control of a form by its name (the designers declare most of them Private WithEvents).</summary>
    Public Function Ctl(ByVal f As Form, ByVal name As String) As Object
        Const all = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic
        Dim p = f.GetType.GetProperty(name, all)
        If p IsNot Nothing Then Return p.GetValue(f)
        Return f.GetType.GetField(name, all).GetValue(f)
    End Function

    ''' <summary>A user's click on a control: the mouse pressed over it, through X (xdotool).</summary>
    Public Sub UserClick(ByVal c As Control)
        Ui.Run("xdotool", "mousemove --window " & CStr(c.Handle.ToInt64()) & " 3 3 click 1")
        Pump(300)
    End Sub

    Public Function OpenForm(ByVal item As ToolStripMenuItem, ByVal name As String) As Form
        item.PerformClick()
        Pump(1200)
        Return Application.OpenForms(name)
    End Function
End Module
