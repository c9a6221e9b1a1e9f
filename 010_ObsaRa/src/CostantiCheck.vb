Imports System.IO
Imports Microsoft.VisualBasic.Compatibility
Module CostantiCheck
    ' Finestra principale
    Public Const prog_name = "WSW0257"  ' Codice e nome progetto
    Public Const DemoCodici = False ' Demo Codici: Memorizza anche password livello2

    ' Parametri per gestione multiutente
    Public change_select As Boolean
    Public levelchange As Boolean
    ' Test di Funzionamento (se mezze, gialle, chiave dati, cambiare password, controllo data/ora, numero seriale)

    Public Const keyfix = ""    ' Chiave fissa (da non memorizzare)
    Public Const file_chiavi = prog_name & ".key"   ' File dati chiavi
    Public Const fileN = prog_name & ".dat"  ' File dati nomi  BETA
    Public DataScade As String
    Public Demo As Boolean
    Public Livello As Integer
    ''''' Controllo UNA sola ESECUZIONE del Programma in Memoria - Creazione Mutex
    Public Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByVal lpMutexAttributes As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer
    ''''''
    ' Variabili generiche
    Public Const max_tentativi = 10
    Public cont_tentativi As Byte
    Public TextBox1_Check(4) As TextBox
    Public TextBox2_Check(4) As TextBox
    Public TextBox3_Check(10) As TextBox
    Public MyBox1 As GroupBox
    Public MyBox2 As GroupBox
    Public MyBox3 As GroupBox
    ' Variabili generiche
    Public AppDir, DirSize, file_copy(22) As String, keypc, keylevel As String, HDnumber As String, Hnumber As String, Lnumber As String, FileData As String, Immagine(500) As Integer, FileSdate As String, Fdate1 As String, Fdate2 As String, Fdate3 As String, codcliT As String
    '''''''''''''''''''''' TEST CHIAVETTA ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    ''' <summary>
    ''' Declared without As, BufferSize is an Object. Its 250 matches the length of lpBuffer.
    ''' </summary>
    Public BufferSize = 250
    Public lpBuffer As New VB6.FixedLengthString(250)
    Public code(200), insertR(20), insert(20), insertT(20), level(10), indice As Integer
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

End Module
