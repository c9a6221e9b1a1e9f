' Reads the volume serial number of drive C: through the Win32 GetVolumeInformation call and
' returns it with a success flag in a DriveInformation structure.
Option Strict Off
Option Explicit On
Module Diskinfo
	Public Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
	Public Structure DriveInformation
		Dim SerialNumber As Integer
		Dim DriveOK As Boolean
	End Structure
	
	Public Function DriveSNumber() As DriveInformation
		Dim Serial As Integer
		Dim retval As Integer
		Dim drive As String
		drive = "C:\"
		Dim driveName As String
		driveName = Space(256)
		Dim dlength As Integer
		dlength = 256
		Dim sysname As String
		sysname = Space(256)
		' Name buffers are space-padded to 256 characters so the API has room to write into them.
		' A zero return means failure, and SerialNumber then keeps its default 0, so check DriveOK
		' first.
		retval = GetVolumeInformation(drive, driveName, dlength, Serial, 0, 0, sysname, 256)
		If retval = 0 Then
			DriveSNumber.DriveOK = False
		Else
			DriveSNumber.DriveOK = True
			DriveSNumber.SerialNumber = Serial
		End If
		
	End Function
End Module
