''' <summary>
''' Holds the state shared by the serial routines: the Addinf and Addloop record tables with their
''' count Addmax and cursor Cntadd, the fields of the frame being sent (Tcmd, Tuni, TAddL, TAddH,
''' Tdat, NUdat, TCk), the last reply Rdat, the board identity, the DatiEeprom image and status
''' flags.
''' </summary>
Module Costanti

    Public Addmax As Integer
    Public Addinf(20) As String
    Public Addloop(100) As String
    Public DataReceived As Boolean
    Public Cntadd As Long
    Public Sbusy As Boolean
    Public Tuni As String
    Public Tcmd As String
    Public TAddL As String
    Public TAddH As String
    Public Tcmd10 As String
    Public Tdat As String
    Public NUdat As Byte
    Public Addr As Long
    Public TCk As Byte
    Public Valore As Object
    Public Aggiorna As Boolean
    Public Rdat As String
    Public StringaFissa As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(23)
    Public Ver As Integer
    Public Rev As Integer
    Public cRev As Byte
    Public CSch As Integer
    Public CCli As Integer
    Public DatoEeprom(100) As String
    Public DatiEeprom(&H10000) As Byte
    Public Connect As Boolean
    Public NByte As Byte
    Public Dck As String
    Public ErroreSeriale As Boolean
    Public puntatore As Integer
End Module
