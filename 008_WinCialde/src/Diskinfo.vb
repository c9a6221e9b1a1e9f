' Reads the volume serial number of drive C: through the Win32 GetVolumeInformation call and hands
' it back, together with a success flag, in a DriveInformation value.
Option Strict Off
Option Explicit On

Module Diskinfo

    Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    ''' <summary>
    ''' SerialNumber is meaningful only when DriveOK is True.
    ''' </summary>
    Public Structure DriveInformation
        Dim DriveOK As Boolean
        Dim SerialNumber As Integer
    End Structure
    Public Function DriveSNumber() As DriveInformation
        Dim DrInfo As DriveInformation ' contents of DriveInformation
        Dim SerialNo As Integer
        Dim Ret As Integer
        Dim Drive As String
        Dim VolName As String ' not used
        Dim VolNameBytes As Integer ' not used
        Dim GreatestStrLen As Integer ' not used
        Dim Flag As Integer ' not used
        Dim SysName As String ' not used

        SerialNo = 0
        Drive = "C:\"
        ' The API writes into these strings, so they are pre-filled with 256 spaces to match the
        ' buffer sizes passed in the call.
        VolName = Space(256)
        VolNameBytes = 256
        GreatestStrLen = 0
        Flag = 0
        SysName = Space(256)
        'GetVolumeInformation returns 0 if error
        Ret = GetVolumeInformation(Drive, VolName, VolNameBytes, SerialNo, GreatestStrLen, Flag, SysName, 256)

        ' fill DriveInformation structure with return values
        If Ret = 0 Then
            ' SerialNumber keeps its default of 0 here, so callers must test DriveOK rather than
            ' the number.
            DrInfo.DriveOK = False
        Else
            DrInfo.DriveOK = True
            DrInfo.SerialNumber = SerialNo
        End If
        DriveSNumber = DrInfo
    End Function

End Module
