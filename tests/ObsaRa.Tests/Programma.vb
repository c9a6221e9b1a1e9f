Imports System.IO
Imports System.Reflection
Imports Board
Imports ObsaRa

''' <summary>
''' The running program for the tests: its main window (the default instance MDIForm, loaded once
''' per test run as at start) in a working folder that holds the COM7 link of the serial line.
''' </summary>
Friend Module Programma
    Public ReadOnly Cartella As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "obsara" & Guid.NewGuid().ToString("N"))).FullName
    Private Avviato As Boolean
    ''' <summary>Forms the tests left hidden; disposed with the main window at the end of the run.</summary>
    Public ReadOnly Nascoste As New List(Of Form)

    ''' <summary>Shows the main window once (its Load lists COM7 and reads the language).</summary>
    Public Function Finestra() As MDIForm
        If Not Avviato Then
            Avviato = True
            ' The language .ini goes under the AppData folder: a folder of the test's own.
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Cartella, "config"))
            Directory.SetCurrentDirectory(Cartella)
            Using Line.Open(Cartella, "COM7")
                ObsaRa.My.MyProject.Forms.MDIForm.Show()
                Application.DoEvents()
            End Using
        End If
        Directory.SetCurrentDirectory(Cartella)
        Return ObsaRa.My.MyProject.Forms.MDIForm
    End Function

    Public Function Voce(nome As String) As ToolStripMenuItem
        Dim tutte As New List(Of ToolStripItem)
        For Each v As ToolStripMenuItem In Finestra().MenuStrip1.Items
            tutte.Add(v)
            tutte.AddRange(v.DropDownItems.Cast(Of ToolStripItem))
        Next
        Return tutte.First(Function(v) v.Name = nome)
    End Function

    ''' <summary>The plain stream of a .prm: header, then [count LE16][width][group LE16] and count × [ID][value LE].</summary>
    Public Function Immagine(gruppi As Dictionary(Of Integer, Dictionary(Of Integer, Long)), larghezza As Integer) As Byte()
        Dim s As New List(Of Byte)
        Dim h(63) As Byte
        h(18) = 1 : h(20) = 581 Mod 256 : h(21) = 581 \ 256 : h(23) = 4
        s.AddRange(h)
        For Each g In gruppi
            s.AddRange({CByte(g.Value.Count Mod 256), CByte(g.Value.Count \ 256), CByte(larghezza), CByte(g.Key Mod 256), CByte(g.Key \ 256)})
            For Each v In g.Value
                s.Add(CByte(v.Key))
                s.AddRange(BitConverter.GetBytes(v.Value).Take(larghezza))
            Next
        Next
        Return s.ToArray()
    End Function

    ''' <summary>The value of ID id in group g of the board stand-in's groups m (the group's width, little-endian).</summary>
    Public Property Valore(m As Byte(), g As Integer, id As Integer) As Long
        Get
            Dim v(7) As Byte
            Array.Copy(m, ObsaRaProtocol.Posto(m, g, id), v, 0, m(ObsaRaProtocol.Trova(m, g) + 2))
            Return BitConverter.ToInt64(v, 0)
        End Get
        Set(v As Long)
            Array.Copy(BitConverter.GetBytes(v), 0, m, ObsaRaProtocol.Posto(m, g, id), m(ObsaRaProtocol.Trova(m, g) + 2))
        End Set
    End Property

    ''' <summary>Group g as the board stand-in and a .prm hold it: IDs 0 to n - 1 with the values given, each in w bytes.</summary>
    Public Function Gruppo(g As Integer, w As Integer, ParamArray valori() As Long) As IEnumerable(Of Byte)
        Return Immagine(New Dictionary(Of Integer, Dictionary(Of Integer, Long)) From {{g, Enumerable.Range(0, valori.Length).ToDictionary(Function(id) id, Function(id) valori(id))}}, w).Skip(64)
    End Function

    ''' <summary>Loads into the board an image file of its memories, one line "key 0000 b0 b1 ..." each.</summary>
    Public Sub CaricaImmagine(board As BoardStandIn, memorie As Dictionary(Of Integer, IEnumerable(Of Byte)))
        Dim p = Path.Combine(Cartella, "scheda.img")
        File.WriteAllLines(p, memorie.Select(Function(kv) kv.Key.ToString("X") & " 0000 " & BitConverter.ToString(kv.Value.ToArray()).Replace("-", " ")))
        board.LoadImage(p)
    End Sub

    ''' <summary>A .prm file made as the program makes them: the plain stream, then completeCript.</summary>
    Public Function FilePrm(nome As String, gruppi As Dictionary(Of Integer, Dictionary(Of Integer, Long))) As String
        Dim p = Path.Combine(Cartella, nome)
        File.WriteAllBytes(p, Immagine(gruppi, 2))
        Routine.completeCript(p)
        Return p
    End Function
End Module

''' <summary>
''' Answers the modal windows a job opens, on a timer: a message box is recorded and closed, a file
''' dialog gets the next file name and its Open/Save button.
''' </summary>
Friend Class Risposte
    Implements IDisposable

    Public ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Files As New Queue(Of String)
    Private WithEvents T As New Timer With {.Interval = 100}

    Public Sub New(ParamArray files() As String)
        For Each f In files
            Me.Files.Enqueue(f)
        Next
        T.Start()
    End Sub

    Private Shared Function Campo(o As Object, nome As String) As Object
        Dim t = o.GetType()
        Do While t IsNot Nothing
            Dim f = t.GetField(nome, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If f IsNot Nothing Then Return f.GetValue(o)
            t = t.BaseType
        Loop
        Return Nothing
    End Function

    Private Sub T_Tick(sender As Object, e As EventArgs) Handles T.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Then Continue For
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    Messaggi.Add(CStr(Campo(f, "msgbox_text")))
                    f.Close()
                Case "DialogForm"
                    Dim dlg = Campo(f, "owner")
                    If Files.Count = 0 Then
                        f.Close()
                    Else
                        CType(Campo(dlg, "fileNameComboBox"), ComboBox).Text = Files.Dequeue()
                        CType(Campo(dlg, "openSaveButton"), Button).PerformClick()
                    End If
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        T.Stop()
        T.Dispose()
    End Sub
End Class

<CollectionDefinition("ObsaRa")>
Public Class ObsaRaCollection
    Implements ICollectionFixture(Of FineProgramma)
End Class

''' <summary>
''' Disposes the forms while the display is there: left to the finalizers at unload, Mono's
''' double buffers can fail and the runner then ends without its summary. Then removes the
''' working folder.
''' </summary>
Public Class FineProgramma
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Nascoste.Concat(Application.OpenForms.Cast(Of Form)).Reverse().ToList()
            f.Dispose()
        Next
        Directory.Delete(Cartella, True)
    End Sub
End Class
