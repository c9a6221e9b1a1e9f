' Finds the serial port name of an FTDI USB adapter in the Windows registry through Advapi32
' calls. GetUSB first lists the subkeys of Config Manager\Enum and reads each subkey's HardWareKey
' value, stopping at the first value that contains "FTDIBUS". It then reads PortName under Enum\
' plus that value. If that gives nothing, it reads value "0" of the FTSER2K service's Enum key and
' looks for PortName under that path's Device Parameters. The private helpers take their key path
' from the field szBuffer, which must be set before each call, and they leave results in shared
' fields that GetUSB reads afterwards.
Option Strict Off
Option Explicit On
Module GetUSBT

    ' API Decleration to Read the Key.
    Public Declare Function RegQueryInfoKey Lib "Advapi32.dll" Alias "RegQueryInfoKeyA" (ByVal hKey As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpReserved As Integer, ByRef lpcSubKeys As Integer, ByRef lpcbMaxSubKeyLen As Integer, ByRef lpcbMaxClassLen As Integer, ByRef lpcValues As Integer, ByRef lpcbMaxValueNameLen As Integer, ByRef lpcbMaxValueLen As Integer, ByRef lpcbSecurityDescriptor As Integer, ByRef lpftLastWriteTime As System.ValueType) As Integer
    Public Declare Function RegEnumKeyEx Lib "Advapi32.dll" Alias "RegEnumKeyExA" (ByVal hKey As Integer, ByVal dwIndex As Integer, ByVal lpName As String, ByRef lpcbName As Integer, ByRef lpReserved As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpftLastWriteTime As FileTime) As Integer
    Public Declare Function RegCloseKey Lib "Advapi32.dll" (ByVal hKey As Integer) As Integer
    Public Declare Function RegOpenKeyEx Lib "Advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    Public Declare Function RegQueryValueEx Lib "Advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal szData As String, ByRef lpcbData As Integer) As Integer

    ' Winreg.h Constants.
    Public Const HLM As Integer = &H80000002
    ''' <summary>
    ''' HLM is the HKEY_LOCAL_MACHINE root, and HDD is the second root, used only for the Config
    ''' Manager lookups. KRD is the read access mask passed to every open, and E_OK is the success
    ''' code.
    ''' </summary>
    Public Const HDD As Integer = &H80000006
    Public Const KRD = &H20019
    Public Const E_OK As Short = 0
    Public Const SDB As Short = &HFF

    ''' <summary>
    ''' These fields are module-wide state shared by GetUSB and its helpers: szBuffer carries the
    ''' key path in, dataBuff and ldataBuffSize form the value buffer, and RetVal and phkResult hold
    ''' the last API result and handle.
    ''' </summary>
    Private Value, Service, HardW, KEYV As String
    Private RetVal, WRegEnumIndex As Integer
    Private phkResult, hKey, hKeyd As Integer
    Private szBuffer As String
    Private dataBuff As String
    Private ldataBuffSize As Integer
    Private GetUSB_1 As String
    ''' <summary>
    ''' x receives RegEnumKey's array and n indexes it. M is the InStr position of "FTDIBUS", or 0
    ''' when the text is absent.
    ''' </summary>
    Private M, GetServ, n, GetHW As Object
    Private x(1024) As String
    'Function to Convert CHR$(0) to String.
    Public Function ConvertString(ByRef tmpVal As String, ByRef KeyValSize As Integer) As String

        ' KeyValSize is the byte count from RegQueryValueEx, and for a string it includes the
        ' trailing Chr(0). For example, "COM3" comes back with size 5 and a fifth character of
        ' Chr(0), so Left gives "COM3".
        If Asc(Mid(tmpVal, KeyValSize, 1)) = 0 Then
            ConvertString = Left(tmpVal, KeyValSize - 1)
        Else
            ConvertString = Left(tmpVal, KeyValSize)
        End If

    End Function

    'Function to Read All the Subkeys under a Key.

    Public Function RegEnumKey(ByRef hKey As Integer)

        ' Returns a String array of the subkey names followed by one empty entry, or the String
        ' "0" when there are no subkeys. Callers tell the two cases apart by type.
        Dim szBuffer(1024) As String

        Dim ReturnNames(1024) As String
        Dim I As Integer
        Dim lpcbName, lpcbClass, lpcSubKeys, lpcbMaxSubKeyLen, lpcbMaxClassLen, lpcValues, lpcbMaxValueNameLen, lpcbMaxValueLen, lpcbSecurityDescriptor As Integer
        Dim lpName, lpClass As String
        Dim lpftLastWriteTime As FileTime

        I = 0
        Do Until I > 1024
            ReturnNames(I) = New String(" ", 1024)
            I = I + 1
        Loop

        lpftLastWriteTime.dwHighDateTime = 0
        lpftLastWriteTime.dwLowDateTime = 0
        lpcbClass = 1024
        lpClass = New String(" ", 1024)

        Call RegQueryInfoKey(hKey, lpClass, lpcbClass, 0, lpcSubKeys, lpcbMaxSubKeyLen, lpcbMaxClassLen, lpcValues, lpcbMaxValueNameLen, lpcbMaxValueLen, lpcbSecurityDescriptor, lpftLastWriteTime)
        If lpcSubKeys > 0 Then
            For I = 0 To lpcSubKeys - 1
                lpName = New String(" ", 1024)
                lpcbName = 1024
                lpClass = New String(" ", 1024)
                lpcbClass = 1024

                lpftLastWriteTime.dwHighDateTime = 0
                lpftLastWriteTime.dwLowDateTime = 0

                ' The locals lpClass and lpcbClass sit in the API's name and name-length
                ' positions, so they receive the subkey name and its length. That is why both are
                ' reset to 1024 on every pass.
                Call RegEnumKeyEx(hKey, I, lpClass, lpcbClass, 0, lpName, lpcbName, lpftLastWriteTime)

                ' Growing the array to I + 1 leaves an entry after the last name, emptied after
                ' the loop. The loop in GetUSB stops there.
                ReDim Preserve szBuffer(I + 1)
                ReDim Preserve ReturnNames(I + 1)

                szBuffer(I) = Left(lpClass, lpcbClass)
                ReturnNames(I) = Left(lpClass, lpcbClass)
            Next I
            Array.Copy(szBuffer, ReturnNames, I - 1)
            ReturnNames(I) = ""
            RegEnumKey = ReturnNames
        Else
            RegEnumKey = "0"
        End If

    End Function




    ' Function to Read the USB Serial Port Name.

    Public Function GetUSB() As String

        ' The buffer is sized once here and reused by every helper. Each helper resets
        ' ldataBuffSize to 255 first, because RegQueryValueEx overwrites it with the length it
        ' read.
        dataBuff = Space(255)
        ldataBuffSize = 255

        Value = "PortName"
        Service = "0"
        HardW = "HardWareKey"
        KEYV = "Config Manager\Enum"
        RetVal = RegOpenKeyEx(HDD, KEYV, 0, KRD, phkResult)
        Dim subKeys As Object = Nothing
        ' If the key fails to open, subKeys stays Nothing; if there are no subkeys, the String "0"
        ' comes back. In both cases the TypeOf test skips the search and goes to the FTSER2K
        ' route.
        If RetVal = E_OK Then
            subKeys = RegEnumKey(phkResult)
            RegCloseKey(phkResult)
        End If
        If TypeOf subKeys Is String() Then

            n = 0

            x = subKeys

            ' The loop tests at the bottom, so the first subkey is always checked. When it ends on
            ' a match, GetHW still holds the matching value even though n has moved past it.
            Do
                szBuffer = KEYV & "\" & x(n)
                GetHardW()
                M = InStr(GetHW, "FTDIBUS")
                n += 1
            Loop While x(n) <> "" And M = 0

            ' An empty PortName here does not end the search; control falls through to the FTSER2K
            ' route.
            If M <> 0 Then
                szBuffer = "Enum\" + GetHW
                GetPname()
                If GetUSB_1 <> "" Then
                    GetUSB = GetUSB_1
                    Exit Function
                End If
            End If

        End If

        ' The string stored as value "0" here is used below as a subkey path under
        ' CurrentControlSet\Enum.
        szBuffer = "SYSTEM\CurrentControlSet\Services\FTSER2K\Enum\"
        GetService()

        If GetServ <> "" Then

            szBuffer = "SYSTEM\CurrentControlSet\Enum\" + GetServ + "\Device Parameters"
            GetPname()

            If GetUSB_1 <> "" Then
                GetUSB = GetUSB_1
                Exit Function
            End If

        End If

        ' When both routes fail the result is an empty string, not Nothing.
        GetUSB = ""

    End Function

    Private Function GetHardW() As String
        ldataBuffSize = 255
        ' This helper opens under HDD, while GetPname and GetService use HLM. If the open fails,
        ' RetVal stays non-zero, so the query is skipped and GetHW becomes "".
        RetVal = RegOpenKeyEx(HDD, szBuffer, 0, KRD, phkResult)
        If RetVal = E_OK Then
            RetVal = RegQueryValueEx(phkResult, HardW, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If

        If RetVal = E_OK Then
            GetHW = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetHW = ""
        End If

        GetHardW = GetHW
    End Function

    Private Function GetPname() As String
        ldataBuffSize = 255
        ' This follows the GetHardW pattern but reads PortName under HLM, and the result is kept
        ' in GetUSB_1 for GetUSB.
        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)
        If RetVal = E_OK Then
            RetVal = RegQueryValueEx(phkResult, Value, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If

        If RetVal = E_OK Then
            GetUSB_1 = ConvertString(dataBuff, ldataBuffSize)

        Else
            GetUSB_1 = ""
        End If

        GetPname = GetUSB_1
    End Function

    Private Function GetService() As String

        ldataBuffSize = 255
        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)
        If RetVal = E_OK Then
            ' Service holds the value name "0", which is read from the key GetUSB places in
            ' szBuffer.
            RetVal = RegQueryValueEx(phkResult, Service, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If

        If RetVal = E_OK Then
            GetServ = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetServ = ""
        End If

        GetService = GetServ

    End Function

End Module
