' Stand-in for one member of the VB run time, Interaction.Shell. Under Mono a program started by a
' path with backslashes (the suite's Shell calls, e.g. "...\BoardPro05\BoardPro05.exe /FA7") runs
' without its .exe.config and with the wrong base folder, so its resources and libraries fail to
' load. Linked into a VB part, this Shell (found before the imported one) turns the backslashes of
' the command into the platform's separator and calls the run time's Shell.
Module ShellPaths
    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        Return Interaction.Shell(PathName.Replace("\"c, System.IO.Path.DirectorySeparatorChar), Style, Wait, Timeout)
    End Function
End Module
