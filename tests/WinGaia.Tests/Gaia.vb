Imports System.Reflection

''' <summary>
''' Test helpers: the licence check is left in force, so the tests begin behind it: they set the
''' level themselves and open the program's own MDIForm (one instance for the whole run: closing it
''' ends the process through its End statement).
''' </summary>
Friend Module Gaia
    ' The boxes MDIForm showed while it loaded.
    Public Started As List(Of String)

    Public ReadOnly Property Main As MDIForm
        Get
            Static f As MDIForm
            If f Is Nothing Then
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
        Application.DoEvents()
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
                                       seen.Add(text)
                                       f.DialogResult = answer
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

    Public Sub Pump(Optional ByVal ms As Integer = 200)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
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
