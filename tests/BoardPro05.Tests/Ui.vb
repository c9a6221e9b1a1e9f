Imports System.Reflection

''' <summary>
''' What a user does with the modal windows the programs open: a message box is read and closed, a
''' file dialog gets the file name typed and its OK button pressed. Also starts a program as its own
''' process, reads its window title (xdotool) and closes it as a window manager does. Linked into
''' BoardPro.Tests and WinShellRaltato.Tests too.
''' </summary>
Public Class Ui
    Implements IDisposable

    ''' <summary>Texts of the message boxes closed so far, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Tick As New Timer With {.Interval = 50}
    Private PendingDialog As FileDialog, PendingName As String

    Public Sub New()
        AddHandler Tick.Tick, AddressOf Look
        Tick.Start()
    End Sub

    ''' <summary>The next time the dialog shows, the user types this file name and presses OK.</summary>
    Public Sub Answer(dialog As FileDialog, fileName As String)
        PendingDialog = dialog
        PendingName = fileName
    End Sub

    Private Sub Look(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
        Dim dialog = PendingDialog
        If dialog IsNot Nothing Then
            Dim form = CType(Field(dialog, "form"), Form)
            If form IsNot Nothing AndAlso form.Visible Then
                PendingDialog = Nothing
                CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = PendingName
                CType(Field(dialog, "openSaveButton"), Button).PerformClick()
            End If
        End If
    End Sub

    Private Shared Function Field(o As Object, name As String) As Object
        Return GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Dispose()
    End Sub

    ''' <summary>Runs until the condition holds (or 10 s pass), pumping the UI's messages.</summary>
    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do Until condition()
            If sw.Elapsed.TotalSeconds > seconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Starts "mono exe args" in the exe's folder as a user would, waits for its window (a name
    ''' starting with windowName) and returns the window's title; the program is then stopped.
    ''' </summary>
    Public Shared Function StartedTitle(exe As String, args As String, windowName As String) As String
        Dim before = Windows(windowName)
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & args) With {.UseShellExecute = False, .WorkingDirectory = IO.Path.GetDirectoryName(exe)}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim p = Process.Start(psi)
        Try
            Dim win = NewWindow(windowName, before)
            Threading.Thread.Sleep(1000)
            Return Run("xdotool", "getwindowname " & win)
        Finally
            If Not p.HasExited Then p.Kill()
            p.WaitForExit(5000)
        End Try
    End Function

    ''' <summary>Waits for a window whose name starts with name and that is not among before.</summary>
    Public Shared Function NewWindow(name As String, before As String(), Optional seconds As Integer = 20) As String
        Dim sw = Stopwatch.StartNew()
        Dim win = ""
        Do While win = "" AndAlso sw.Elapsed.TotalSeconds < seconds
            Threading.Thread.Sleep(200)
            win = Windows(name).Except(before).FirstOrDefault()
        Loop
        Return If(win, "")
    End Function

    Public Shared Function Windows(name As String) As String()
        Return Run("xdotool", "search --onlyvisible --name ^" & name).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>Stops the programs that a started program started from the folder (by their id).</summary>
    Public Shared Sub StopStartedFrom(folder As String)
        For Each proc In IO.Directory.GetDirectories("/proc").Select(Function(d) IO.Path.GetFileName(d)).Where(Function(n) n.All(AddressOf Char.IsDigit))
            Try
                If IO.File.ReadAllText("/proc/" & proc & "/cmdline").Contains(folder) Then Process.GetProcessById(CInt(proc)).Kill()
            Catch
            End Try
        Next
    End Sub

    Public Shared Function Run(file As String, args As String) As String
        Dim p = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text.Trim()
    End Function

    ''' <summary>Closes a window as a window manager does: sends it WM_DELETE_WINDOW.</summary>
    Public Shared Sub CloseWindow(window As String)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim ev As New XClientMessageEvent With {.type = 33, .window = New IntPtr(CLng(window)), .format = 32,
            .message_type = XInternAtom(display, "WM_PROTOCOLS", False), .l0 = XInternAtom(display, "WM_DELETE_WINDOW", False)}
        XSendEvent(display, ev.window, False, IntPtr.Zero, ev)
        XFlush(display)
        XCloseDisplay(display)
    End Sub

    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential, Size:=192)>
    Private Structure XClientMessageEvent
        Public type As Integer
        Public serial As IntPtr
        Public send_event As Integer
        Public display As IntPtr
        Public window As IntPtr
        Public message_type As IntPtr
        Public format As Integer
        Public l0, l1, l2, l3, l4 As IntPtr
    End Structure

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (display As IntPtr, window As IntPtr, propagate As Boolean, mask As IntPtr, ByRef ev As XClientMessageEvent) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer
End Class
