''' <summary>
''' Reads the volume serial number of drive C:\ through the Win32 GetVolumeInformation call and
''' returns it with a flag that tells whether the call succeeded.
''' </summary>
Module Diskinfo
    Public Declare Function GetVolumeInformation Lib "kernel32" Alias _
     "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal _
     lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef _
     lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As _
     Integer, ByRef lpFileSystemFlags As Integer, ByVal _
     lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    
    Public Structure DriveInformation
        Dim DriveOK As Boolean
        Dim SerialNumber As Integer
    End Structure
    Public Function DriveSNumber() As DriveInformation

        'Returns a structure containing information about drive C:\

        Dim Out As DriveInformation
        Dim SerNumber As Integer

        Dim Status As Integer
        Dim Drive As String
        Dim VolName As String
        Dim VolNameSize As Integer
        Dim MaxComponentLength As Integer
        Dim FileSystemFlags As Integer
        Dim FileSystemName As String
        Dim FileSystemNameSize As Integer

        Drive = "C:\"
        ' The ANSI call writes into these strings, so they are pre-filled with 256 spaces to match
        ' the sizes passed alongside them.
        VolName = Space(256)
        VolNameSize = 256
        FileSystemName = Space(256)
        FileSystemNameSize = 256

        Status = GetVolumeInformation(Drive, VolName, VolNameSize, SerNumber, MaxComponentLength, FileSystemFlags, FileSystemName, FileSystemNameSize)

        ' A zero return means failure; SerialNumber then stays 0, so callers must check DriveOK
        ' before using it.
        If Status = 0 Then
            'Probably disk not ready, not exist or no valid drive
            Out.DriveOK = False

        Else
            Out.DriveOK = True
            ' The serial comes back through a ByRef Integer, so values above 2,147,483,647 appear
            ' as negative numbers.
            Out.SerialNumber = SerNumber

        End If

        'Return the Structure that holds the Drive information
        Return Out
    End Function
End Module
