''' <summary>
''' Shared globals: the Addloop entry table, the DatiEeprom byte image, the Connect flag choosing
''' between them, and working values such as Addr, Valore and NByte.
''' </summary>
Module Variabili
    Public Addloop() As String
    Public Iloop As Integer
    Public Dato As Integer
    Public AddI As String
    Public AddBin As String
    Public Addhex As String
    Public DatoS As String
    Public DatoStemp As String
    Public Addk As Integer
    Public Connect As Boolean
    Public Addr As Long
    Public Valore As Long
    Public DatiEeprom() As Byte
    Public FlagEeprom As Boolean
    Public FileInit As Boolean
    Public NByte As Byte
End Module
