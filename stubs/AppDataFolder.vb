' Stand-in for one member of the VB run time, My.Computer.FileSystem.SpecialDirectories.
' CurrentUserApplicationData: under Mono it gives a path with "/" separators, and callers that cut it
' at its last "\" (007's recent-files list) fail. Linked into a VB part's own My, it gives the same
' folder with "\" separators (read back with MONO_IOMAP=all); every other FileSystem member is the
' run time's own.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New MyFileSystem
    End Class

    Friend Class MyFileSystem
        Inherits Global.Microsoft.VisualBasic.FileIO.FileSystem
        Public Shadows ReadOnly Property SpecialDirectories As New MySpecialDirectories
    End Class

    Friend Class MySpecialDirectories
        Inherits Global.Microsoft.VisualBasic.FileIO.SpecialDirectories
        Public Shadows ReadOnly Property CurrentUserApplicationData As String
            Get
                Return Global.Microsoft.VisualBasic.FileIO.SpecialDirectories.CurrentUserApplicationData.Replace("/", "\")
            End Get
        End Property
    End Class
End Namespace
