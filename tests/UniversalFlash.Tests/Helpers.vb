' Helpers for the 007 tests: S-record files written in a temp folder, the program's own main form
' (the default instance that the modules use), and a closer for the modal message boxes.
Module Helpers

    ''' <summary>One S-record line: type, address (2, 3 or 4 bytes by type), data, ones' complement sum.</summary>
    Function SRec(ByVal type As Integer, ByVal addr As Integer, ByVal data() As Byte) As String
        Dim na As Integer = If(type = 2 Or type = 8, 3, If(type = 3 Or type = 7, 4, 2))
        Dim bytes As New List(Of Byte)
        bytes.Add(CByte(na + data.Length + 1))
        For i As Integer = na - 1 To 0 Step -1
            bytes.Add(CByte((addr >> (8 * i)) And &HFF))
        Next
        bytes.AddRange(data)
        Dim sum As Integer = 0
        For Each b In bytes
            sum += b
        Next
        Return "S" & type & String.Concat(bytes.Select(Function(b) b.ToString("X2"))) & ((Not sum) And &HFF).ToString("X2")
    End Function

    Function Ascii(ByVal s As String) As Byte()
        Return System.Text.Encoding.ASCII.GetBytes(s)
    End Function

    Function TempDir() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "flash-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>The running main form as the modules see it (My.Forms default instance), shown.</summary>
    Function MainForm() As MDIForm
        Dim f As MDIForm = UniversalFlash.My.MyProject.Forms.MDIForm
        If Not f.Visible Then f.Show()
        Pcom = ""
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Closes every modal message box that opens while it lives and keeps "caption: text".</summary>
    Class DialogCloser
        Implements IDisposable
        Public ReadOnly Seen As New List(Of String)
        Private WithEvents T As New Timer With {.Interval = 100}

        Sub New()
            T.Start()
        End Sub

        Private Sub T_Tick(sender As Object, e As EventArgs) Handles T.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If f.Modal Then
                    Dim fld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Seen.Add(f.Text & ": " & If(fld Is Nothing, "", CStr(fld.GetValue(f))))
                    f.Close()
                End If
            Next
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            T.Stop()
        End Sub
    End Class
End Module
