' Reads the volume serial number of drive C: through the ANSI GetVolumeInformation call. It
' returns the serial together with a flag that says whether the call succeeded.
Option Strict Off
Option Explicit On 

Imports System.Runtime.InteropServices.Marshal


Module Diskinfo

    Public Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer


Public Structure DriveInformation
    Dim DriveOK As Boolean
    Dim SerialNumber As Integer
End Structure

    ''' <summary>
    ''' Fresh 256-space strings serve as the volume name and file-system name buffers, and their
    ''' contents are discarded. A zero result sets DriveOK to False and leaves SerialNumber at 0, so
    ''' callers check DriveOK first.
    ''' </summary>
    Public Function DriveSNumber() As DriveInformation

        Dim dSN As DriveInformation
        Dim lngResult As Integer
        Dim strVolumeName As String
        Dim lngSerialNum As Integer
        Dim lngMaxLenOfFilename As Integer
        Dim lngFSFlags As Integer
        Dim strFSNameBuffer As String

        strVolumeName = "C:\"
        ' The serial arrives in a signed Integer, so a serial with its top bit set comes back
        ' negative.
        lngResult = GetVolumeInformation(strVolumeName, Space(256), 256, lngSerialNum, lngMaxLenOfFilename, lngFSFlags, Space(256), 256)
        If lngResult = 0 Then
            dSN.DriveOK = False
        Else
            dSN.DriveOK = True
            dSN.SerialNumber = lngSerialNum
        End If
        DriveSNumber = dSN
    End Function

End Module
