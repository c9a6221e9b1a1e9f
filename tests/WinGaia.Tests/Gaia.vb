Imports System.Reflection
Imports System.Linq

''' <summary>
''' Test helpers: the licence check is left in force, so the tests begin behind it: they set the
''' level themselves and open the program's own MDIForm (one instance for the whole run: closing it
''' ends the process through its End statement).
''' </summary>
Friend Module Gaia
    ' Each box's text is also written out as it is seen (for a run that the program ends).
    Public Echo As Boolean
    ' This run's own folder for the files the tests make, so that two runs at once do not meet.
    Public ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), "wingaia-" & Guid.NewGuid().ToString("N"))
    ' The boxes MDIForm showed while it loaded.
    Public Started As List(Of String)

    Public ReadOnly Property Main As MDIForm
        Get
            Static f As MDIForm
            If f Is Nothing Then
                ' An error raised while messages are pumped goes on out of the pump, into the test
                ' (or the program's own loop that pumps), as in the program; with no handler Mono
                ' would show its exception dialog and wait.
                AddHandler Application.ThreadException, Sub(s, e)
                                                           Console.WriteLine("UI thread: " & e.Exception.ToString())
                                                           Throw e.Exception
                                                       End Sub
                CostantiCheck.Livello = 9
                f = WinGaia.My.MyProject.Forms.MDIForm
                Started = Dialogs(Sub()
                                      f.Show()
                                      Pump(300)
                                  End Sub)
            End If
            Return f
        End Get
    End Property

    Public Function Forms As WinGaia.My.MyProject.MyForms
        Return WinGaia.My.MyProject.Forms
    End Function

    ' Clicks a menu item of MDIForm by its field name.
    Public Sub Menu(ByVal name As String)
        Dim it As ToolStripMenuItem = GetType(MDIForm).GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main)
        it.PerformClick()
        Events()
    End Sub

    ' Runs an action; every modal box it opens is closed and its text recorded.
    Public Function Dialogs(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.Cancel) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       Dim text As String = f.Text
                                       For Each c As Control In f.Controls
                                           text &= "|" & c.Text
                                       Next
                                       ' Mono's message box draws its text: it is in a private field.
                                       For Each fi In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                           If fi.FieldType Is GetType(String) Then text &= "|" & CStr(fi.GetValue(f))
                                       Next
                                       seen.Add(text)
                                       If Echo Then Console.WriteLine("BOX " & text)
                                       ' A file dialog is answered with its own Open/Save button.
                                       For Each b In AllButtons(f)
                                           If b.Text = "Open" Or b.Text = "Save" Then b.PerformClick() : Exit For
                                       Next
                                       If f.Visible Then f.DialogResult = answer
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    Private Function AllButtons(ByVal c As Control) As List(Of Button)
        Dim l As New List(Of Button)
        For Each x As Control In c.Controls
            If TypeOf x Is Button Then l.Add(x)
            l.AddRange(AllButtons(x))
        Next
        Return l
    End Function

    ' File > New (a previous machine-type form is closed first, so New shows a fresh one).
    Public Sub NewFile()
        Dim m = Main
        If Application.OpenForms.OfType(Of ForSelOffline).Any() Then Forms.ForSelOffline.Close() : Pump()
        Menu("NewFileToolStripMenuItem")
    End Sub

    Public Sub Events()
        Application.DoEvents()
    End Sub

    ' Pumps messages until a state is reached (or ms pass): the board's replies come at their own pace.
    Public Function Until(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            If cond() Then Return True
            Events()
            Threading.Thread.Sleep(10)
        End While
        Return cond()
    End Function

    Public Sub Pump(Optional ByVal ms As Integer = 200)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Events()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module

Friend Module Controlli
    ' A control of a form by its name (the designers' controls are private).
    Public Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function
End Module

Friend Module Prm
    ' A .prm as the notes and MDIForm's Load read it: 76-byte header ("0506AA" at 34-39, machine
    ' type at 67), memory 32..4095, 32 zeros; each byte followed by a filler byte; then
    ' [sum lo][7][sum hi] over everything before. 8347 bytes.
    Public Function Make(ByVal memory() As Byte, Optional ByVal board As String = "0506AA") As Byte()
        Dim y(76 + 4096 - 1) As Byte
        For i = 0 To 75 : y(i) = 32 : Next
        For i = 0 To 5 : y(34 + i) = AscW(board(i)) : Next
        y(67) = memory(56)
        For i = 32 To 4095 : y(76 + i - 32) = memory(i) : Next
        Dim k(y.Length * 2 + 2) As Byte
        Dim sum As Integer
        For i = 0 To y.Length - 1
            k(2 * i) = y(i) : k(2 * i + 1) = CByte(i Mod 251)
        Next
        For i = 0 To k.Length - 4 : sum = (sum + k(i)) And &HFFFF : Next
        k(k.Length - 3) = sum And &HFF : k(k.Length - 2) = 7 : k(k.Length - 1) = sum \ 256
        Return k
    End Function

    ' Runs Load or Save through the program's own menu, with the file dialog answered by name.
    Public Function WithFile(ByVal menuName As String, ByVal path As String, ByVal dialogField As String) As List(Of String)
        ' A fresh dialog each time: Mono disposes a file dialog's form once it is answered.
        Dim dlg As FileDialog = If(dialogField = "OpenFileDialog1", New OpenFileDialog(), New SaveFileDialog())
        dlg.FileName = path
        GetType(MDIForm).GetProperty(dialogField, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).SetValue(Main, dlg)
        Pump()
        Dim seen = Dialogs(Sub() Menu(menuName), DialogResult.OK)
        Return seen
    End Function
End Module

' All test classes share one MDIForm: one collection, whose fixture disposes every form at the end
' (Dispose raises no FormClosed, so MDIForm's End is not reached) and runs the finalizers while the
' display is still there.
<CollectionDefinition("Gaia")>
Public Class GaiaCollection
    Implements ICollectionFixture(Of GaiaFixture)
End Class

Public Class GaiaFixture
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class
