Option Strict Off
Option Explicit On

Module Variabili
    'generali
    'VARIABILI CHE VENGONO PASSATE ALLA CHEKKAGGIORNAMENTO
    Public Slave(4) As Byte 'indirizzo slave per aggiornamento
    Public CreateForm As Boolean 'crea form2
    Public Saving As Boolean 'salva cambiamenti
    Public Connect As Boolean 'connesso
    ''' <summary>
    ''' Long is 64-bit here, while Pcom is a 32-bit Int32.
    ''' </summary>
    Public Addr As Long 'indirizzo lavoro
    Public FlagEvent As Byte 'gestione scansione monetiere
    ''' <summary>
    ''' Bound 400000 gives 400001 bytes, indices 0 to 400000; DatiEepromBoard has the same size, so
    ''' the two buffers can be compared index by index.
    ''' </summary>
    Public DatiEeprom(400000) As Byte ' puntatore a buffer eeprom
    Public DatiEepromBoard(400000) As Byte ' puntatore a buffer eeprom su board
    Public Addmax As Integer 'numero massimo indirizzi caricati
    ''' <summary>
    ''' Indices 0 to 33000, so 33001 entries.
    ''' </summary>
    Public Addloop(33000) As String 'array indirizzi e sottoindirizzi collegati
    ''' <summary>
    ''' Declared without a type, so under Option Strict Off this is an Object and is bound late; the
    ''' same holds for Valore.
    ''' </summary>
    Public Nome 'variabile Descrittore lag;
    Public Addinf(20) As String 'nome sottoindirizzo
    ''' <summary>
    ''' Presel and PreselGett share the range 0 to 32.
    ''' </summary>
    Public Presel(32) As Byte 'array preselettori
    Public PreselGett(32) As Boolean ' ottiene preselettori
    ''' <summary>
    ''' Tasto and Promozioni share the range 0 to 58, so one index reaches both.
    ''' </summary>
    Public Tasto(58) As Byte 'array tastiera promozioni
    Public Promozioni(58) As String 'array descrizione promozioni
    Public Indice As String 'indice array indirizzi collegati
    Public Valore 'array valori indirizzi collegati
    Public NAdd As Long 'numero indirizzo lavoro
    Public NAddR As Long 'numero indirizzo da ricercare
    Public NByte As Byte 'numero byte indirizzo lavoro
    Public ENASGETT As Byte 'abilitazione sgettoniera (B2)
    Public RPUNTO As Byte 'abilitazione punto Euro
    Public ENAMDB As Long 'abilitazione mdb
    Public ENAEXE As Long 'abilitazione generica (mdb fultmdb exe)
    Public NCIALDE As Byte 'numero base
    Public COOLINGS2 As Byte 'abilitazione gettoniera con taglio di vassoio
    Public COOLINGS3 As Byte 'abilitazione gettoniera astoro con 3 riferimeni
    Public ABILGEN As Byte 'abilitazione audit gettoniera 8 bit
    Public ABIBANCONOTE As Long 'abilitazione uscita banconote
    Public ABIMONETA As Long 'abilitazione uscita monete
    Public ABIPRES As Byte ' abilitazione preselettori
    Public ABIMASTER As Byte 'presenza slave
    Public ABISLAVE2 As Byte 'presenza slave moneta
    Public ABISLAVE3 As Byte 'presenza slave banconote
    Public ABIMACC1S1 As Long 'uscita in macchina 1 coolins1
    Public DISABLES2 As Byte 'disabilita slave 2
    Public DISABLES3 As Byte ' disabilita slave 3
    Public ABITEMP As Byte ' con sensore di temperatura
    Public Nlingua2 As Byte 'linguaggio exe
    Public ENADEC As Byte 'con decimali
    Public ENARIC As Byte 'abilitazione ricevuto
    Public ENARIS As Byte 'abilitazione resto
    Public GECAL1S1 As Long ' calibrazione1 slave 1
    Public GECAL2S1 As Long ' calibrazione2 slave 1
    Public ABIMACC2S1 As Long ' uscita in macchina 1 slave 1
    Public ABIMACC3S1 As Long ' uscita in macchina 1 slave 1
    Public ABIMACC4S1 As Long ' uscita in macchina 1 slave 1
    Public GECAL1S2 As Long ' calibrazione1 slave 2
    Public GECAL2S2 As Long ' calibrazione2 slave 2
    Public ABIMACC1S2 As Long ' uscita in macchina 1 slave 2
    Public ABIMACC2S2 As Long ' uscita in macchina 1 slave 2
    Public ABIMACC3S2 As Long ' uscita in macchina 1 slave 2
    Public ABIMACC4S2 As Long ' uscita in macchina 1 slave 2
    Public GECAL1S3 As Long ' calibrazione1 slave 3
    Public GECAL2S3 As Long ' calibrazione2 slave 3
    Public ABIMACC1S3 As Long ' uscita in macchina 1 slave 3
    Public ABIMACC2S3 As Long ' uscita in macchina 1 slave 3
    Public ABIMACC3S3 As Long ' uscita in macchina 1 slave 3
    Public ABIMACC4S3 As Long ' uscita in macchina 1 slave 3
    Public GECAL1S4 As Long ' calibrazione1 slave 4
    Public GECAL2S4 As Long ' calibrazione2 slave 4
    Public ABIMACC1S4 As Long ' uscita in macchina 1 slave 4
    Public ABIMACC2S4 As Long ' uscita in macchina 1 slave 4
    Public ABIMACC3S4 As Long ' uscita in macchina 1 slave 4
    Public ABIMACC4S4 As Long ' uscita in macchina 1 slave 4
    Public ES1NEV As Long 'evento 1 num
    Public NFIMXS1 As Long 'dimensione fifo max slave 1
    Public NFIPOS1 As Long 'puntatore fifo att slave 1
    Public NFIZUCS1 As Long 'zucche in fifo slave 1
    Public GRUPP1S1 As Long ' gruppi
    Public GRUPP2S1 As Long ' gruppi
    Public ES2NEV As Byte 'evento 2 num
    Public ABIONE As Byte '1 EURO
    Public MESSCUST As Byte ' messaggio custodia
    Public ENBGEN As Byte ' abilitazione vafer general resolution
    Public ENABIO As Byte ' enable Free IO
    Public RPCFLO As Byte
    'variabili locali
    Public Aggiorna As Boolean
    Public ErroreSeriale As Boolean 'errore seriale
    Public Opens As Boolean 'flag porta seriale aperta
    Public Sbusy As Boolean 'OCCUPATO PER RICEZIONE SERIALE
    Public Pcom As Int32 'porta seriale
    Public OKCom As Boolean 'attiva timer
    Public NUdat As Byte 'NUMERO DATI
    ''' <summary>
    ''' A Byte holds only 0 to 255; a running sum stored here must be kept in that range or the
    ''' assignment raises OverflowException.
    ''' </summary>
    Public TCk As Byte 'TOTALE PACCHETTO CHECK SUM
    Public Dck As String 'CHECK SUM (HEX)
    Public Cntadd As Long 'CONTATORE ADDRESS LETTI
    ''' <summary>
    ''' These start as one space rather than Nothing, so string operations on them work before
    ''' anything is assigned.
    ''' </summary>
    Public Tuni As String = " " 'ADDRESS INIZIALE 
    Public Tcmd As String = " " 'COMANDO
    Public TAddL As String = " " 'ADDRESS bassoLETTI
    Public TAddH As String = " " 'ADDRESS ALTO LETTI
    Public Tdat As String = " " 'numero byte
    Public Rdat As String = " " 'DATI LETTI IN ARRAY STRINGA HEX
    Public ReturnStr As String 'STRINGA PER ACQUISIZIONE RETURN DA PORTA SERIALE
    Public DataReceived As Boolean 'dato ricevuto
    Public puntatore As Integer ' puntatore prelettura tastiera
    ''' <summary>
    ''' Indices 0 to 10, eleven flags; MessaggioPromo uses the same range.
    ''' </summary>
    Public OkDato(10) As Boolean
    Public CSch As Integer 'check scheda versione 202
    Public Ver As Integer 'versione
    Public Rev As Integer 'revisione board
    Public CCli As Integer 'codice cliente
    Public ENGENDEC As Integer 'modifica decimali generici
    Public EDECPOLS1 As Byte 'slave1 decimali polso
    Public EDECPOLS2 As Byte 'slave1 decimali polso
    Public EDECPOLS3 As Byte 'slave1 decimali polso
    Public MessaggioPromo(10) As String 'messaggio


    ''' <summary>
    ''' Always 23 characters: shorter values are padded with spaces and longer ones are cut to 23.
    ''' </summary>
    Public StringaFissa As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(23, " ")

    'da Variabili.2
    Public Iloop As Integer
    Public Dato As Integer
    Public AddI As String
    Public AddBin As String
    Public Addhex As String
    Public DatoS As String
    Public DatoStemp As String
    Public Addk As Integer
    Public FlagEeprom As Boolean
    Public FileInit As Boolean

End Module
