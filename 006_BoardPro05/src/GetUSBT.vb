''' <summary>
''' Looks up the COM port name of a USB serial adapter in the Windows registry through ANSI Advapi32
''' calls. GetUSB first lists the subkeys of "Config Manager\Enum" under the HDD root and reads each
''' one's HardWareKey until one contains "FTDIBUS", then reads PortName under "Enum\" plus that
''' value. Failing that, it reads value "0" of the FTSER2K service's Enum key under HLM and takes
''' PortName from that device's "Device Parameters". The helpers pass data through module-level
''' fields: szBuffer must hold the key path before each helper call, and the results come back in
''' GetHW, GetServ and GetUSB_1.
''' </summary>
Module GetUSBT

    Public Const HLM As Integer = &H80000002
    Public Const HDD As Integer = &H80000006
    Public Const KRD As Integer = &H20019
    Public Const E_OK As Short = 0
    Public Const SDB As Short = 255

#Region "Get_USB"

    ''' <summary>
    ''' KeyValSize is the byte count that RegQueryValueEx wrote, which can include a terminating
    ''' null; that last character is dropped if it is Chr(0). For example, "COM3" plus a null gives
    ''' a size of 5, Mid at position 5 is Chr(0), and the result is Left$ of 4, "COM3".
    ''' </summary>
    Public Function ConvertString(ByRef tmpVal As String, ByRef KeyValSize As Integer) As String
        'this function converts the buffer to string
        'and takes out the trailing null character


        If Asc(Mid$(tmpVal, KeyValSize, 1)) = &H0 Then
            ConvertString = Left$(tmpVal, KeyValSize - 1)
        Else
            ConvertString = Left$(tmpVal, KeyValSize)
        End If

    End Function

#Region "USB"

    '****************************************************************
    '     Define API functions

    Declare Function RegQueryInfoKey Lib "Advapi32.dll" _
            Alias "RegQueryInfoKeyA" (ByVal hKey As Integer, _
            ByVal lpClass As String, ByRef lpcbClass As Integer, _
            ByRef lpReserved As Integer, ByRef lpcSubKeys As Integer, _
            ByRef lpcbMaxSubKeyLen As Integer, _
            ByRef lpcbMaxClassLen As Integer, ByRef lpcValues As _
            Integer, ByRef lpcbMaxValueNameLen As Integer, _
            ByRef lpcbMaxValueLen As Integer, _
            ByRef lpcbSecurityDescriptor As Integer, ByRef lpftLastWriteTime As System.ValueType) As Integer

    Declare Function RegEnumKeyEx Lib "Advapi32.dll" Alias _
            "RegEnumKeyExA" (ByVal hKey As Integer, _
            ByVal dwIndex As Integer, ByVal lpName As String, _
            ByRef lpcbName As Integer, ByRef lpReserved _
            As Integer, ByVal lpClass As String, _
            ByRef lpcbClass As Integer, ByRef _
            lpftLastWriteTime As FileTime) As Integer

    Declare Function RegCloseKey Lib "Advapi32.dll" (ByVal hKey As Integer) As Integer

    Declare Function RegOpenKeyEx Lib "Advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer

    Declare Function RegQueryValueEx Lib "Advapi32.dll" Alias "RegQueryValueExA" _
            (ByVal hKey As Integer, ByVal lpValueName As String, _
            ByVal lpReserved As Integer, ByRef lpType As Integer, _
            ByVal szData As String, ByRef lpcbData As Integer) As Integer


    ''' <summary>
    ''' Returns an Object: a String() of subkey names ending with an empty entry, or the plain
    ''' string "0" when no subkeys are reported, which GetUSB tells apart with TypeOf.
    ''' </summary>
    Public Function RegEnumKey(ByRef hKey As Integer)
        'gets an array of the subkey names of a registry key

        Dim sArray(1024) As String
        Dim sCopy(1024) As String
        Dim i As Integer

        For i = 0 To 1024
            sCopy(i) = New String(" ", 1024)
        Next

        Dim WRegEnumIndex As Integer
        Dim newKey As String
        Dim lName As Integer
        Dim strKeyName As String
        Dim strBuff As String
        Dim timeKeyInfo As FileTime

        timeKeyInfo.dwHighDateTime = 0
        timeKeyInfo.dwLowDateTime = 0

        Dim numSubKeys As Integer 'query information about a registry key
        Dim lSub As Integer
        Dim maxKey As Integer
        Dim lKey As Integer
        Dim numVal As Integer
        Dim maxVal As Integer 'end, query information about a registry key
        Dim lMax As Integer
        Dim strclass As String

        '###################################################

        lSub = 1024 ' find out the max Key name length
        strclass = Space$(1024)
        ' Only numSubKeys is used afterwards; the return value is ignored, so if the query fails
        ' numSubKeys stays 0 and the result is "0".
        RegQueryInfoKey(hKey, strclass, lSub, 0, numSubKeys, maxKey, 0, numVal, lKey, maxVal, 0, timeKeyInfo)

        If numSubKeys > 0 Then

            For WRegEnumIndex = 0 To numSubKeys - 1
                strKeyName = New String(" ", 1024)
                lName = 1024
                strclass = Space$(1024)
                lSub = 1024
                timeKeyInfo.dwHighDateTime = 0
                timeKeyInfo.dwLowDateTime = 0

                ' the API function to populate the Key name into "strclass"
                RegEnumKeyEx(hKey, WRegEnumIndex, strclass, lSub, 0, strKeyName, lName, timeKeyInfo)

                ' Each pass grows both arrays to index + 2 elements, so one spare slot always
                ' follows the last name. With 3 subkeys the arrays end with 4 elements,
                ' WRegEnumIndex leaves the loop as 3, lMax is 2, and sCopy(3) becomes the ""
                ' terminator.
                ReDim Preserve sArray(WRegEnumIndex + 1)
                ReDim Preserve sCopy(WRegEnumIndex + 1)
                sArray(WRegEnumIndex) = Left$(strclass, lSub)

                sCopy(WRegEnumIndex) = Left$(strclass, lSub)

            Next WRegEnumIndex
            lMax = WRegEnumIndex - 1
            Array.Copy(sArray, sCopy, lMax)
            sCopy(lMax + 1) = ""
            RegEnumKey = sCopy
        Else
            RegEnumKey = "0"
        End If

    End Function
    ''' <summary>
    ''' This state is shared by GetUSB and its three helpers. dataBuff is sized once in GetUSB and
    ''' reused by every registry read.
    ''' </summary>
    Dim dataBuff As String
    Dim ldataBuffSize As Integer
    Dim szBuffer As String
    Dim phkResult As Integer
    Dim hKey, hKeyd, RetVal As Integer
    Dim x(1024) As String
    Dim Value, Service, HardW, KEYV As String
    Dim WRegEnumIndex As Integer
    Private GetServ, GetHW As Object, GetUSB_1 As String, M, n As Object

    Public Function GetUSB() As String
        dataBuff = Space(255)
        ldataBuffSize = 255

        Value = "PortName"
        Service = "0"
        HardW = "HardWareKey"
        KEYV = "Config Manager\Enum"
        RetVal = RegOpenKeyEx(HDD, KEYV, 0, KRD, phkResult)
        Dim subKeys As Object = Nothing
        If RetVal = 0 Then
            subKeys = RegEnumKey(phkResult)
            RegCloseKey(phkResult)
        End If
        ' A "0" result, or Nothing when the key can't be opened, skips the FTDIBUS search.
        If TypeOf subKeys Is String() Then
            n = 0
            x = subKeys
            ' Checks x(0) at least once. The loop stops at the first subkey whose HardWareKey
            ' contains "FTDIBUS" (M is the InStr position) or when the next entry is the ""
            ' terminator. A failed read leaves GetHW empty, so M is 0 and the search goes on.
            Do
                szBuffer = KEYV & "\" & x(n)
                GetHardW()
                M = InStr(GetHW, "FTDIBUS")
                n = n + 1
            Loop While (x(n) <> "" And M = 0)
            If M <> 0 Then
                szBuffer = "Enum\" + GetHW
                GetPname()
                If GetUSB_1 <> "" Then
                    GetUSB = GetUSB_1
                    ' GetUSB_1 is cleared so that the next call starts from an empty result.
                    GetUSB_1 = ""
                    Exit Function
                End If
            End If
        End If

        ' Fallback path, reached when the first search finds nothing or finds no PortName.
        szBuffer = "SYSTEM\CurrentControlSet\Services\FTSER2K\Enum\"
        GetService()
        If GetServ <> "" Then
            szBuffer = "SYSTEM\CurrentControlSet\Enum\" + GetServ + "\Device Parameters"
            GetPname()
            If GetUSB_1 <> "" Then
                GetUSB = GetUSB_1
                GetUSB_1 = ""
                Exit Function
            End If

        End If
        ' Reached with GetUSB_1 empty, so the caller gets "" when both searches fail.
        GetUSB = GetUSB_1
        GetUSB_1 = ""
    End Function
    Private Function GetHardW() As String
        ' RegQueryValueEx overwrites ldataBuffSize with the bytes written, so it is reset before
        ' each read. A shorter size left from the previous read would otherwise cut the next value
        ' short.
        ldataBuffSize = 255
        RetVal = RegOpenKeyEx(HDD, szBuffer, 0, KRD, phkResult)
        If RetVal = 0 Then
            RetVal = RegQueryValueEx(phkResult, HardW, 0, 0, dataBuff, ldataBuffSize)
            RegCloseKey(phkResult)
        End If
        ' RetVal holds the open result or, if the open succeeded, the query result, so one test
        ' covers both failures.
        If RetVal = 0 Then
            GetHW = ConvertString(dataBuff, ldataBuffSize)

        Else
            GetHW = ""
        End If
        GetHardW = GetHW
    End Function
    Private Function GetPname() As String
        ldataBuffSize = 255
        ' Unlike GetHardW, which reads under HDD, this read and GetService's read are under HLM.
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
        ldataBuffSize = 255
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


#End Region
#End Region


End Module
