' Stand-in for one member of the VB run time, Interaction.Shell. Under Mono a program started by a
' path with backslashes (the suite's Shell calls, e.g. "...\BoardPro05\BoardPro05.exe /FA7") runs
' without its .exe.config and with the wrong base folder, so its resources and libraries fail to
' load; and the file name must match the disk's case ("..\WINRALTATO.EXE" is WINRALTATO.exe).
' Compiled into 006 (BoardPro05) in the global namespace, this Shell is found before the imported one
' by 006 and by every part that joins 006 (003, 005, 010): it turns the backslashes of the command
' into the platform's separator, takes the exe's name (quoted or not) as it stands in its folder, and
' calls the run time's Shell.
Namespace Global
Module ShellPaths
    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        PathName = PathName.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        Dim exeStart As Integer = If(PathName.StartsWith(""""), 1, 0)
        Dim exeEnd As Integer = PathName.IndexOf(".exe", StringComparison.OrdinalIgnoreCase) + 4
        If exeEnd > 4 Then
            Dim exe As String = PathName.Substring(exeStart, exeEnd - exeStart)
            Dim folder As String = System.IO.Path.GetDirectoryName(exe)
            If Not System.IO.File.Exists(exe) AndAlso System.IO.Directory.Exists(folder) Then
                For Each f As String In System.IO.Directory.GetFiles(folder)
                    If String.Equals(System.IO.Path.GetFileName(f), System.IO.Path.GetFileName(exe), StringComparison.OrdinalIgnoreCase) Then PathName = PathName.Substring(0, exeStart) & System.IO.Path.Combine(folder, System.IO.Path.GetFileName(f)) & PathName.Substring(exeEnd)
                Next
            End If
        End If
        Return Interaction.Shell(PathName, Style, Wait, Timeout)
    End Function
End Module
End Namespace
