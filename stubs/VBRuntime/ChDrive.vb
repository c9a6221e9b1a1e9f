' Stand-in for Microsoft.VisualBasic.FileSystem.ChDrive, which Mono's VB runtime refuses for a path
' that starts with no drive letter (ArgumentException "Drive"). Linked into a VB part, it takes the
' bare ChDrive calls; a rooted Unix path has the one root as its drive, so there is nothing to
' change. Any other argument goes on to the runtime.
Module VBChDrive
    Public Sub ChDrive(ByVal Drive As String)
        If Drive <> "" AndAlso Drive.StartsWith("/") Then Exit Sub
        Microsoft.VisualBasic.FileSystem.ChDrive(Drive)
    End Sub
End Module
