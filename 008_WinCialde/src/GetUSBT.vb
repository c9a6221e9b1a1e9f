' Finds a serial port name for a device by reading the Windows registry through the ANSI Advapi32
' functions. GetUSB first enumerates the subkeys of "Config Manager\Enum" under the HDD root,
' reading each one's HardWareKey value through GetHardW until one contains "FTDIBUS". It then
' reads PortName under "Enum\" plus that value, below the HLM root. If that gives nothing, it
' reads value "0" of the FTSER2K service's Enum key and takes PortName from that device's "Device
' Parameters" key. The helpers share module fields: each reads the key path from szBuffer, so
' szBuffer must be set before each call, and each reuses dataBuff and ldataBuffSize and leaves its
' result in a field as well as returning it.
Option Strict Off
Option Explicit On
Module GetUSBT
	Declare Function RegQueryInfoKey Lib "Advapi32.dll"  Alias "RegQueryInfoKeyA"(ByVal hKey As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpReserved As Integer, ByRef lpcSubKeys As Integer, ByRef lpcbMaxSubKeyLen As Integer, ByRef lpcbMaxClassLen As Integer, ByRef lpcValues As Integer, ByRef lpcbMaxValueNameLen As Integer, ByRef lpcbMaxValueLen As Integer, ByRef lpcbSecurityDescriptor As Integer, ByRef lpftLastWriteTime As ValueType) As Integer
    
	Declare Function RegEnumKeyEx Lib "Advapi32.dll"  Alias "RegEnumKeyExA"(ByVal hKey As Integer, ByVal dwIndex As Integer, ByVal lpName As String, ByRef lpcbName As Integer, ByRef lpReserved As Integer, ByVal lpClass As String, ByRef lpcbClass As Integer, ByRef lpftLastWriteTime As FileTime) As Integer
    
	Declare Function RegCloseKey Lib "Advapi32.dll" (ByVal hKey As Integer) As Integer
    
	Declare Function RegOpenKeyEx Lib "Advapi32.dll"  Alias "RegOpenKeyExA"(ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    
	''' <summary>
	''' szData is passed ByVal as a String, so the pre-sized buffer receives the data; lpcbData goes
	''' in as the buffer size and comes back as the number of bytes written.
	''' </summary>
	Declare Function RegQueryValueEx Lib "Advapi32.dll"  Alias "RegQueryValueExA"(ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal szData As String, ByRef lpcbData As Integer) As Integer

    'Clave de resultado a abrir
	Public Const HLM As Integer = &H80000002
	Public Const HDD As Integer = &H80000006 'Regedit.exe resultados
	Public Const KRD As Integer = &H20019 'Clave de permisos para abrir
                                        'resutado.
	Public Const E_OK As Short = 0 'Intento Operacao satisfactorio.

	Private GetServ As Object
	Private GetHW As Object
	Private GetUSB_1 As String
	Private M As Object
	Private n As Object
	Private KEYV As String
	''' <summary>
	''' szBuffer is the key path that the next helper opens, and dataBuff is the single output
	''' buffer that all three value reads share.
	''' </summary>
	Private szBuffer, dataBuff As String
	Private ldataBuffSize As Integer
	Private phkResult As Integer, hKey As Integer, hKeyd As Integer
	Public Const SDB As Short = 255
	Private RetVal As Integer
	Private Value As String
	Private Service As String
	Private HardW As String
	Private WRegEnumIndex As Integer


	''' <summary>
	''' Cuts the padded buffer down to the reported byte count, dropping the last counted character
	''' when it is Chr(0); for example "COM3" returned as 5 bytes ends in Chr(0), so the result is
	''' Left(buffer, 4) = "COM3".
	''' </summary>
	Public Function ConvertString(ByRef tmpVal As String, ByRef KeyValSize As Integer) As String
		If Asc(Mid(tmpVal, KeyValSize, 1)) = 0 Then 'Win95 adds Null termination.
			ConvertString = Left(tmpVal, KeyValSize - 1) 'WinNT does not.
		Else
			ConvertString = Left(tmpVal, KeyValSize)
		End If
	End Function

	''' <summary>
	''' GetUSB fills this module-level array from the result of RegEnumKey; the x declared inside
	''' RegEnumKey is a separate local array that hides it.
	''' </summary>
	Private x(1024) As String
	''' <summary>
	''' Returns a String() of subkey names ending in an empty element, or the string "0" when the
	''' key has no subkeys; callers tell the two apart with TypeOf.
	''' </summary>
	Function RegEnumKey(ByRef hKey As Integer) As Object
        Dim x(1024) As String
        Dim El(1024) As String
        Dim i As Integer
        Dim ASVal As Integer, BSVal As Integer, CSVal As Integer, DSVal As Integer
        Dim ESVal As Integer, GSVal As Integer, HSVal As Integer, ISVal As Integer, JSVal As Integer
        Dim EF As Object
        Dim G As String, H As String
        Dim lpftLastWriteTime As FileTime


        For i = 0 To 1024
            El(i) = New String(Chr(32), 1024) 'Se llena con espacios para que muestre mas letrero.
        Next
        Dim FS As Integer

        lpftLastWriteTime.dwHighDateTime = 0
        lpftLastWriteTime.dwLowDateTime = 0

        CSVal = 1024 'Longitud de la cadena
        H = New String(Chr(32), 1024)
        ' Of all the outputs, only FS (the subkey count) is used after this call.
        RegQueryInfoKey(hKey, H, CSVal, 0, FS, ESVal, DSVal, JSVal, HSVal, GSVal, ISVal, lpftLastWriteTime)

        If FS > 0 Then
            For ASVal = 0 To FS - 1 'Enumera subclaves
                G = New String(Chr(32), 1024)
                ' The lengths are reset on every pass because RegEnumKeyEx overwrites them with
                ' the actual name lengths.
                BSVal = 1024
                H = New String(Chr(32), 1024)
                CSVal = 1024
                lpftLastWriteTime.dwHighDateTime = 0
                lpftLastWriteTime.dwLowDateTime = 0

                RegEnumKeyEx(hKey, ASVal, H, CSVal, 0, G, BSVal, lpftLastWriteTime)
                ' This trims the arrays to upper bound ASVal+1; with FS = 3, names fill 0..2 and
                ' index 3 is left for the terminator.
                ReDim Preserve x(ASVal + 1)
                ReDim Preserve El(ASVal + 1)
                x(ASVal) = Left(H, CSVal) 'Analiza el producto
                El(ASVal) = Left(H, CSVal)
            Next ASVal
            Array.Copy(x, El, ASVal - 1)
            ' After the loop ASVal equals FS, so this writes the empty terminator that stops
            ' GetUSB's search loop.
            El(ASVal) = ""
            EF = El
        Else
            EF = "0"
        End If

        Return EF
    End Function

    Public Function GetUSB() As String
        Dim ReVBack As String
        dataBuff = Space(SDB)
        ldataBuffSize = SDB
        Value = "PortName"
        Service = "0"
        HardW = "HardWareKey"
        KEYV = "Config Manager\Enum"
        RetVal = RegOpenKeyEx(HDD, KEYV, 0, KRD, phkResult)
        If RetVal = E_OK Then
            n = 0
            M = 0
            Dim keys As Object = RegEnumKey(phkResult)
            ' The parent handle is closed here; each subkey is reopened later by its full path in
            ' GetHardW.
            RegCloseKey(phkResult)
            If TypeOf keys Is String() Then
                x = keys
            Do 'Enumera subllaves en busca de la clave deseada.
                szBuffer = KEYV & "\" & x(n)
                GetHardW()
                ' InStr gives a 1-based position, or 0 when the text is absent, so a nonzero M
                ' marks a match; the comparison is case-sensitive.
                M = InStr(GetHW, "FTDIBUS", CompareMethod.Binary)
                ' n is advanced before the loop test, so the test looks at the next name, and the
                ' loop ends on the empty terminator.
                n = n + 1
            Loop While (Not x(n) = "") And (M = 0)
            End If
            If M <> 0 Then
                szBuffer = "Enum\" + GetHW
                GetPname()
                If Not GetUSB_1 = "" Then
                    ReVBack = GetUSB_1
                    GoTo EndIT
                End If
            End If
        End If
        ' Fallback path, tried when the enumeration search finds no port name.
        szBuffer = "SYSTEM\CurrentControlSet\Services\FTSER2K\Enum\"
        GetService()
        If GetServ <> "" Then 'Servicio, tome el puerto
            szBuffer = "SYSTEM\CurrentControlSet\Enum\" + GetServ + "\Device Parameters"
            GetPname()
            If Not GetUSB_1 = "" Then
                ReVBack = GetUSB_1
                GoTo EndIT
            End If
        End If
        ' Empty when neither path produced a PortName.
        ReVBack = ""
EndIT:
        Return ReVBack
    End Function

    Private Function GetHardW() As String
        ' The size is reset because the previous query replaced it with a byte count.
        ldataBuffSize = SDB
        RetVal = RegOpenKeyEx(HDD, szBuffer, 0, KRD, phkResult)
        ' If the open fails, the handle is set to 0, so the close is skipped and any nonzero
        ' return from the query gives an empty result.
        If RetVal <> E_OK Then phkResult = 0
        RetVal = RegQueryValueEx(phkResult, HardW, 0, 0, dataBuff, ldataBuffSize)
        If phkResult <> 0 Then RegCloseKey(phkResult)
        If RetVal = E_OK Then
            GetHW = ConvertString(dataBuff, ldataBuffSize)
        Else
            GetHW = ""
        End If
        Return GetHW
    End Function

    ''' <summary>
    ''' Uses the same open, query and close pattern, but under the HLM root and reading the PortName
    ''' value.
    ''' </summary>
    Private Function GetPname() As String
        ''Tomar el listado de puertos USB. UPT
        ldataBuffSize = SDB
        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)
        If RetVal <> E_OK Then phkResult = 0
        RetVal = RegQueryValueEx(phkResult, Value, 0, 0, dataBuff, ldataBuffSize)
        If phkResult <> 0 Then RegCloseKey(phkResult)
        If RetVal = E_OK Then 'Muestre la clave.
            GetUSB_1 = ConvertString(dataBuff, ldataBuffSize)
        Else 'Clave USB no dio resutlado
            GetUSB_1 = ""
        End If
        Return GetUSB_1
    End Function

    ''' <summary>
    ''' Reads the value named "0" under the HLM root; GetUSB uses its text as a device path below
    ''' "SYSTEM\CurrentControlSet\Enum".
    ''' </summary>
    Private Function GetService() As String
        ldataBuffSize = SDB
        RetVal = RegOpenKeyEx(HLM, szBuffer, 0, KRD, phkResult)
        If RetVal <> E_OK Then phkResult = 0
        RetVal = RegQueryValueEx(phkResult, Service, 0, 0, dataBuff, ldataBuffSize)
        If phkResult <> 0 Then RegCloseKey(phkResult)
        If RetVal = E_OK Then 'Muestre la clave.
            GetServ = ConvertString(dataBuff, ldataBuffSize)
        Else 'Clave USB no diio resutlado
            GetServ = ""
        End If
        Return GetServ
    End Function
End Module
