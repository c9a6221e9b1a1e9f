' Holds shared constants and module-level state for the program's key-based unlock check. The
' program code in prog_name is the base for both the key file and the data file names, so changing
' it renames both. The module also keeps an attempt limit with its counter, level and expiry
' values, and arrays of group boxes and text boxes for the check screens. It declares two ANSI
' kernel32 entry points.
Imports Microsoft.VisualBasic.Compatibility

Module CostantiCheck

    Public Const prog_name As String = "WSW0155"

    Public Const DemoCodici As Boolean = False


    'Dichiarazione funzione per la creazione del MUTEX di windows
    Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByVal lpMutexAttributes As Int32, ByVal bInitialOwner As Int32, ByVal lpName As String) As Int32

    'Dichiarazione funzione per la lettura della directory di windows
    Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer


    Public change_select As Boolean
    Public levelchange As Boolean

    'Dichiarazioni per lo sblocco
    Public DataScade As String

    Public Demo As Boolean
    Public Livello As Integer
    Public Const keyfix As String = ""
    ''' <summary>
    ''' With prog_name "WSW0155", this evaluates to "WSW0155.key", and fileN evaluates to
    ''' "WSW0155.dat".
    ''' </summary>
    Public Const file_chiavi As String = prog_name & ".key"
    Public Const fileN As String = prog_name & ".dat"
    Public Const max_tentativi As Integer = 10
    ''' <summary>
    ''' A Byte holds 0 to 255, so the counter has room well beyond the limit of 10.
    ''' </summary>
    Public cont_tentativi As Byte

    Public MyBox1 As GroupBox
    Public MyBox2 As GroupBox
    Public MyBox3 As GroupBox

    ''' <summary>
    ''' The bounds are upper indexes, so these arrays hold five, five and eleven text boxes.
    ''' </summary>
    Public TextBox1_Check(4) As TextBox
    Public TextBox2_Check(4) As TextBox
    Public TextBox3_Check(10) As TextBox

    ''' <summary>
    ''' With no type given, AppDir and DirSize are Object.
    ''' </summary>
    Public AppDir
    Public DirSize
    Public keypc As String
    Public keylevel As String
    Public BufferSize = 250
    ''' <summary>
    ''' BufferSize equals this buffer's fixed length of 250, so the two describe the same buffer.
    ''' </summary>
    Public lpBuffer As New VB6.FixedLengthString(250)


    Public HDnumber As String
    Public Hnumber As String
    Public Lnumber As String
    Public FileData As String
    Public FileSdate As String

    Public Fdate1 As String
    Public Fdate2 As String
    Public Fdate3 As String
    Public codcliT As String

    Public file_copy(22) As String
    Public Immagine(500) As Integer

    Public code(200)
    Public insertR(20)
    Public insert(20)
    Public insertT(20)
    Public level(10)

End Module
