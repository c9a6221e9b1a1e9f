Imports System.Reflection

''' <summary>
''' What a user does with the modal windows the programs open: a message box is read and closed, a
''' file dialog gets the file name typed and its OK button pressed. Also starts a program as its own
''' process and reads its window title (xdotool). Linked into BoardPro.Tests too.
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
            Dim sw = Stopwatch.StartNew()
            Dim win = ""
            Do While win = "" AndAlso sw.Elapsed.TotalSeconds < 20
                Threading.Thread.Sleep(200)
                win = Windows(windowName).Except(before).FirstOrDefault()
            Loop
            Threading.Thread.Sleep(1000)
            Return Run("xdotool", "getwindowname " & win)
        Finally
            If Not p.HasExited Then p.Kill()
            p.WaitForExit(5000)
        End Try
    End Function

    Private Shared Function Windows(name As String) As String()
        Return Run("xdotool", "search --onlyvisible --name ^" & name).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Shared Function Run(file As String, args As String) As String
        Dim p = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text.Trim()
    End Function
End Class
