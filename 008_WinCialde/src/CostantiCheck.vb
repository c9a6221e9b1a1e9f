Option Strict Off
Option Explicit On

Module CostantiCheck
    Public Const prog_name As String = "WSW0136" 'nome del file
    Public Const DemoCodici As Boolean = False 'programma demo
    Public change_select As Boolean 'livello di change driver selezionato
    Public levelchange As Boolean 'livello di change input box selezionato
    'variabili funzione check
    Public DataScade As String 'data di scadenza utilizzo programma
    Public Const keyfix As String = ""
    Public Const file_chiavi As String = "WSW0136.key" 'file chiavi
    Public Const fileN As String = "WSW0136.dat" 'file date
    ''' <summary>
    ''' cont_tentativi is a Byte, so it can count up to this limit with no overflow.
    ''' </summary>
    Public Const max_tentativi As Integer = 10 'numero massimo accessi non permessi
    Public cont_tentativi As Byte 'contatore accessi login non permessi
    Public Demo As Boolean 'flag esecuzione programma tipo demo
    Public Livello As Integer 'flag esecuzione programma tipo demo
    Public MyBox1 As GroupBox ' box di form 1
    Public MyBox2 As GroupBox ' box di form 2
    Public MyBox3 As GroupBox ' box di form 3
    Public AppDir ' path installazione programma
    Public DirSize ' path greco
    Public keypc As String ' numero chiave pc
    Public keylevel As String ' numero altro livello
    Public HDnumber As String ' numero chiave hard disk
    Public Hnumber As String ' numero chiave dongle alto
    Public Lnumber As String ' numero chiave dongle basso
    Public FileData As String ' file della data
    Public FileSdate As String ' file della data senza estensione
    Public Fdate1 As String ' prima data
    Public Fdate2 As String ' seconda data
    Public Fdate3 As String ' terza data
    Public codcliT As String ' codice cliente
    'compact
    Public TextBox1_Check(4) As TextBox 'array textbox box1
    Public TextBox2_Check(4) As TextBox 'array textbox box2
    Public TextBox3_Check(10) As TextBox 'array textbox box3
    Public file_copy(22) As String 'file da copiare
    Public Immagine(500) As Integer ' immagine iniziale textbox


    'check hard disk number
    Public BufferSize = 250 'grandezza name buffer variabile
    ''' <summary>
    ''' Fixed at 250 characters to match BufferSize; the size passed to GetWindowsDirectory must not
    ''' exceed this length.
    ''' </summary>
    Public lpBuffer As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(250) 'stringa path directory windows 250 costante
    Public Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    ' determination of executable current
    Public Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByVal lpMutexAttributes As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer

    ' variabili per declare esterne costanti
    Public code(200) 'variabile per codice clienti
    Public insertR(20) ' variabile inserimento chiave remote
    Public insert(20) ' variabile inserimento chiave
    Public insertT(20) ' variabile inserimento chiave livello
    Public level(10) ' variabile array livelli

End Module
