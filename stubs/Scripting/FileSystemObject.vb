' Stand-in for the Windows Script Runtime's Scripting.FileSystemObject (COM), which is not to be
' had here: CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. Only the
' members the parts call, doing the real file work: GetFile(path) and, on the file, Name (read, or
' set to rename in place), DateCreated and Move(folder). Linked into each part that uses it.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting
    <ProgId("Scripting.FileSystemObject"), ComVisible(True)>
    Public Class FileSystemObject
        Public Function GetFile(ByVal FilePath As String) As File
            Dim p As String = Path.GetFullPath(FilePath)
            If Not System.IO.File.Exists(p) Then Throw New FileNotFoundException("File not found", FilePath)
            Return New File(p)
        End Function
    End Class

    Public Class File
        Private Percorso As String

        Friend Sub New(ByVal p As String)
            Percorso = p
        End Sub

        Public Property Name As String
            Get
                Return System.IO.Path.GetFileName(Percorso)
            End Get
            Set(ByVal value As String)
                Dim nuovo As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Percorso), value)
                System.IO.File.Move(Percorso, nuovo)
                Percorso = nuovo
            End Set
        End Property

        Public ReadOnly Property DateCreated As Date
            Get
                Return System.IO.File.GetCreationTime(Percorso)
            End Get
        End Property

        ' A destination ending in a separator is a folder: the file keeps its name there.
        Public Sub Move(ByVal Destination As String)
            Dim d As String = Destination.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            If d.EndsWith(System.IO.Path.DirectorySeparatorChar) OrElse Directory.Exists(d) Then d = System.IO.Path.Combine(d, Name)
            System.IO.File.Move(Percorso, d)
            Percorso = System.IO.Path.GetFullPath(d)
        End Sub
    End Class
End Namespace
