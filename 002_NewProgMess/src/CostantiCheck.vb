' Declares project-wide constants, Win32 imports and mutable fields, with no procedures of its
' own. Because a Module's Public members are shared across the whole project, any procedure can
' read or overwrite these fields, so their values depend on the order in which callers run.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module CostantiCheck
	
	Public Const prog_name As String = "WSW0152"
    Public CodeCLIENT As Object

    Public Const DemoCodici As Boolean = False
    Public change_select As Boolean
    Public levelchange As Boolean

	Public DataScade As String
	Public Demo As Boolean
	Public Livello As Integer


    Public Const keyfix As String = ""
    Public Const file_chiavi As String = "WSW0152.key"
    Public Const fileN As String = "WSW0152.dat"

    Public Const max_tentativi As Integer = 10
    ''' <summary>
    ''' Byte holds 0 to 255, so this counter easily covers the limit of 10 above.
    ''' </summary>
    Public cont_tentativi As Byte


    ''' <summary>
    ''' ANSI variant; passing 0 for lpMutexAttributes requests default security.
    ''' </summary>
    Public Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByVal lpMutexAttributes As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer
	''' <summary>
	''' VB array bounds are upper indexes, so (4) gives five boxes, indexes 0 to 4.
	''' </summary>
	Public TextBox1_Check(4) As System.Windows.Forms.TextBox
	Public TextBox2_Check(4) As System.Windows.Forms.TextBox
	Public TextBox3_Check(10) As System.Windows.Forms.TextBox
	
	Public Declare Function GetWindowsDirectory Lib "kernel32"  Alias "GetWindowsDirectoryA"(ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    ''' <summary>
    ''' Untyped, so under Option Strict Off it is Object; it matches the 250-character buffer below.
    ''' </summary>
    Public BufferSize = 250
    Public lpBuffer As New VB6.FixedLengthString(250)
	Public file_copy(22) As String
	Public Immagine(500) As Integer
	
	''' <summary>
	''' The trailing As Object types every array in this list; code(200) holds 201 elements.
	''' </summary>
	Public code(200), insertR(20), insert(20), insertT(20), level(10) As Object
	
	Public Indice As String
	
	Public MyBox1 As System.Windows.Forms.GroupBox
	Public MyBox2 As System.Windows.Forms.GroupBox
	Public MyBox3 As System.Windows.Forms.GroupBox
	
	Public AppDir As Object ' Variabile pubblica che contiene il Path dell'applicazione
	Public DirSize As Object
	
	Public keypc As String
	Public keylevel As String
	Public HDnumber As String
	Public Hnumber As String
	Public Lnumber As String
	Public FileData As String
	Public FileSdate As String
	Public Fdate1 As String
	Public Fdate2 As String
	Public Fdate3 As String
	Public codcliT As String
End Module
