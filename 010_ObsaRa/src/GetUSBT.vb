' Finds the port name of an FTDI USB-serial device in the registry through ANSI Advapi32 calls.
' GetUSB first lists the subkeys of "Config Manager\Enum" under the HDD root and reads each one's
' HardWareKey until a value containing "FTDIBUS" turns up, then reads PortName from that path
' under Enum in the HLM root. Failing that, it reads value "0" of the FTSER2K service's Enum key
' and reads PortName from that device's Device Parameters key. The helpers pass data only through
' module fields (szBuffer holds the key path; dataBuff and ldataBuffSize hold the value buffer;
' GetHW, GetServ and GetUSB_1 hold results), so each path must be set before its helper runs and
' the calls must not overlap.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module GetUSBT
    'Main Key
    Public Const HLM As Integer = &H80000002
    Public Const HDD As Integer = &H80000006

    'Access Type
    Public Const KRD As Integer = 131097

    Public Const E_OK As Short = 0
    ''' <summary>
    ''' SDB is the buffer length, in characters, that every value query starts from.
    ''' </summary>
    Public Const SDB As Short = 255
    ''' <summary>
    ''' String arguments must be preallocated (here with Space) so the API can write into them, and
    ''' the ByRef size arguments come back holding the count actually written.
    ''' </summary>
    Declare Function RegQueryInfoKey Lib "Advapi32.dll" Alias "RegQueryInfoKeyA" (ByVal hKey As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpReserved As Integer, ByRef lpcSubKeys As Integer, ByRef lpcbMaxSubKeyLen As Integer, ByRef lpcbMaxClassLen As Integer, ByRef lpcValues As Integer, ByRef lpcbMaxValueNameLen As Integer, ByRef lpcbMaxValueLen As Integer, ByRef lpcbSecurityDescriptor As Integer, ByRef lpftLastWriteTime As System.ValueType) As Integer

    Declare Function RegEnumKeyEx Lib "Advapi32.dll" Alias "RegEnumKeyExA" (ByVal hKey As Integer, ByVal dwIndex As Integer, ByVal lpName As String, ByRef lpcbName As Integer, ByRef lpReserved As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpftLastWriteTime As FileTime) As Integer

    Declare Function RegCloseKey Lib "Advapi32.dll" (ByVal hKey As Integer) As Integer

    Declare Function RegOpenKeyEx Lib "Advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer

    Declare Function RegQueryValueEx Lib "Advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal szData As String, ByRef lpcbData As Integer) As Integer

    'Variables
    Private GetServ As Object
    Private GetHW As Object
    Private GetUSB_1 As String
    Private M As Object
    Private n As Object
    Private KEYV As String
    Private szBuffer As String
    Private dataBuff As String
    Private ldataBuffSize As Integer
    Private phkResult As Integer
    Private hKey As Integer
    Private hKeyd As Integer
    Private RetVal As Integer
    Private Value As String
    Private Service As String
    Private HardW As String
    Private WRegEnumIndex As Integer

    ''' <summary>
    ''' Receives the array of subkey names that RegEnumKey returns.
    ''' </summary>
    Dim x(1024) As String

    ''' <summary>
    ''' Registry string data counts its terminating null in the returned size, so a null in the last
    ''' counted position is dropped: "COM3" plus a null with size 5 gives "COM3". KeyValSize must be
    ''' at least 1 for Mid to accept it.
    ''' </summary>
    Public Function ConvertString(ByRef tmpVal As String, ByRef KeyValSize As Integer) As String
        If Asc(Mid(tmpVal, KeyValSize, 1)) = 0 Then
            ConvertString = Left(tmpVal, KeyValSize - 1)
        Else
            ConvertString = Left(tmpVal, KeyValSize)
        End If
    End Function

    ''' <summary>
    ''' Returns a String array of subkey names, or the plain string "0" when there are none; GetUSB
    ''' tells the two apart with TypeOf. The subkey count comes from RegQueryInfoKey, and each name
    ''' is then fetched by index with RegEnumKeyEx.
    ''' </summary>
    Public Function RegEnumKey(ByRef hKey As Integer)
        Dim lpName(1024) As String
        Dim lpcbName As Integer
        Dim lpClass(1024) As String
        Dim lpcbClass As Integer
        Dim NResult As Integer
        Dim lpcsubkeys As Integer
        Dim lpMaxSubKeyLen As Integer
        Dim lpcbMaxClassLen As Integer
        Dim lpcbMaxValueNameLen As Integer
        Dim lpValues As Integer
        Dim lpcbMaxValueLen As Integer
        Dim lpcbSecurityDescriptor As Integer
        Dim lpftLastWriteTime As FileTime
        Dim i As Integer
        Dim j As Integer
        Dim LName As String
        Dim LClass As String

        For j = 0 To 1024
            lpClass(j) = Space(1024)
        Next j

        lpftLastWriteTime.dwHighDateTime = 0
        lpftLastWriteTime.dwLowDateTime = 0
        lpcbClass = 1024
        LClass = Space(1024)
        ' Only the subkey count is used from this call.
        NResult = RegQueryInfoKey(hKey, LClass, lpcbClass, 0, lpcsubkeys, lpMaxSubKeyLen, lpcbMaxClassLen, lpValues, lpcbMaxValueNameLen, lpcbMaxValueLen, lpcbSecurityDescriptor, lpftLastWriteTime)

        If (lpcsubkeys > 0) Then
            For i = 0 To lpcsubkeys - 1
                LName = Space(1024)
                ' The sizes are reset on each pass because the API overwrites them with the length
                ' it wrote.
                lpcbName = 1024
                LClass = Space(1024)
                lpcbClass = 1024
                lpftLastWriteTime.dwHighDateTime = 0
                lpftLastWriteTime.dwLowDateTime = 0
                ' LClass is the buffer passed in the name position, so each name is read back from
                ' LClass using lpcbClass.
                NResult = RegEnumKeyEx(hKey, i, LClass, lpcbClass, 0, LName, lpcbName, lpftLastWriteTime)
                ' Each resize keeps one slot past the current index, so the array ends with a
                ' blank entry that the search loop in GetUSB stops on.
                ReDim Preserve lpName(i + 1)
                ReDim Preserve lpClass(i + 1)
                lpName(i) = Left(LClass, lpcbClass)
                lpClass(i) = Left(LClass, lpcbClass)
            Next i
            Array.Copy(lpName, lpClass, i - 1)
            RegEnumKey = lpClass
        Else
            RegEnumKey = "0"
        End If
    End Function

    Public Function GetUSB() As String
        dataBuff = Space(SDB)
        ldataBuffSize = SDB
        Value = "PortName"
        Service = "0"
        HardW = "HardWareKey"
        KEYV = "Config Manager\Enum"
        ' The enumeration key is opened read-only in the HDD root and closed as soon as its names
        ' are copied.
        RetVal = RegOpenKeyEx(HDD, KEYV, 0, KRD, phkResult)
        Dim subKeys As Object = Nothing
        If RetVal = 0 Then
            subKeys = RegEnumKey(phkResult)
            RegCloseKey(phkResult)
        End If
        If TypeOf subKeys Is String() Then
            n = 0
            x = subKeys
            ' At least the first name is always checked; the loop stops on the first HardWareKey
            ' containing "FTDIBUS" (M is its InStr position, where 0 means absent) or on a blank
            ' name.
            Do
                szBuffer = KEYV & "\" & x(n)
                GetHardW()
                M = InStr(GetHW, "FTDIBUS")
                n = n + 1
            Loop While Not Trim(x(n)) = "" And M = 0
            If Not M = 0 Then
                ' The matching HardWareKey value is itself a path below Enum in the HLM root, and
                ' that key holds PortName.
                szBuffer = "Enum\" + GetHW
                GetPname()
                If GetUSB_1 <> "" Then
                    GetUSB = GetUSB_1
                    ' GetUSB_1 is cleared after copying so the next call starts empty.
                    GetUSB_1 = ""
                    Exit Function
                End If
            End If
        End If
        ' Try COM from driver
        szBuffer = "SYSTEM\CurrentControlSet\Services\FTSER2K\Enum\"
        GetService()
        If GetServ <> "" Then
            ' The service's value "0" is used as a device path under CurrentControlSet\Enum.
            szBuffer = "SYSTEM\CurrentControlSet\Enum\" + GetServ + "\Device Parameters"
            GetPname()
            If GetUSB_1 <> "" Then
                GetUSB = GetUSB_1
                GetUSB_1 = ""
                Exit Function
            End If
        End If
        GetUSB = GetUSB_1
        GetUSB_1 = ""
    End Function

    Private Function GetHardW() As String
        ' The size is reset to SDB because the previous query shrank it to that data's length;
        ' dataBuff is reused, so only its first ldataBuffSize characters matter.
        ldataBuffSize = SDB
        RetVal = RegOpenKeyEx(HDD, szBuffer, 0, KRD, phkResult)
        If RetVal = 0 Then
            RetVal = RegQueryValueEx(phkResult, HardW, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If
        ' RetVal holds the open result when the query was skipped, so a failure of either call
        ' yields "".
        If RetVal = 0 Then
            GetHW = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetHW = ""
        End If
        GetHardW = GetHW
    End Function

    Private Function GetPname() As String
        ldataBuffSize = SDB
        'Open RegKey Under KEY_LOCAL_MACHINE

        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)

        If RetVal = 0 Then
            RetVal = RegQueryValueEx(phkResult, Value, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If

        If RetVal = 0 Then
            GetUSB_1 = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetUSB_1 = ""
        End If
        GetPname = GetUSB_1
    End Function

    Private Function GetService() As String
        ldataBuffSize = SDB
        'Open RegKey Under KEY_LOCAL_MACHINE
        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)
        If RetVal = 0 Then
            RetVal = RegQueryValueEx(phkResult, Service, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If

        If RetVal = 0 Then
            GetServ = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetServ = ""
        End If
        GetService = GetServ
    End Function
End Module
