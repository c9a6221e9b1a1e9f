' Variabili globali del flasher, lette e scritte da Routine, GestioneFilesBrilanix e
' GestionFilesMotorola. Tipi e dimensioni seguono dall'uso che ne fanno i moduli.
Module Variabili

    ' Porta seriale preferita ("COM3"): connetti e GetCode la provano per prima.
    Public Pcom As String = ""
    ' Codice scheda e revisione letti dal record S0 del file (es. "0256A").
    Public Cod_VerBoard As String = ""
    Public IRDA As Boolean
    Public Moto As Boolean
    Public Abort As Boolean
    ' Slave trovati da InfoBoard (numero da mandare con SendCommand 2 {2, n}); indice 0 based.
    Public SlaveOK As New ArrayList
    Public currIndex As Integer

    ' Mappa della flash: 9 blocchi (pagine da 64K) di 5 sottoblocchi ciascuno.
    Public Structure AddrBlock
        Public ini As Long
        Public ends As Long
    End Structure
    Public TabAddrBlock(8, 4) As AddrBlock
    ' Byte di intestazione mandato con SendNewBlock per scegliere il blocco.
    Public TabHeaderBlock(8) As Byte
    ' Maschera dei sottoblocchi usati (bit 0..4) e loro indirizzo finale (uno oltre l'ultimo byte).
    Public SubBlock(8) As Byte
    Public TopBlock(8, 4) As Long
    ' Immagine della flash per blocco, indicizzata con i 16 bit bassi dell'indirizzo.
    Public FlashMem(8, 65536) As Byte
    Public idxblock As Integer
    Public BlocchiTotali As Integer

    ' File Motorola S19
    Public microFile As Integer
    Public presente As Boolean
    Public startaddress As Long
    Public endaddress As Long
    Public flashdata() As Byte
    Public FLBPR As String = ""
    Public ind_lim As Long
    Public ind_upg As Long
    Public LOC_CODSCH As Long
    Public LOC_NFIVER As Long
    Public LOC_NFIRVS As Long
    Public LOC_NBETA As Long
    Public EMU As Boolean
    Public LOCCHK As Long
    Public LOCSTA As Long
    Public LOCEND As Long
    Public startprog As Long
    Public endprog As Long
    Public ccheck As Long
    Public startupg As Long
    Public endupg As Long
    Public ucheck As Long

    ' File ISO
    Public nomeISO As String = ""
    Public outdir As String = ""
    Public outfile As String = ""
    Public fileloaded As String = ""

    ' Riempie la mappa: il blocco i e' la pagina i (indirizzi i0000..iFFFF, intestazione i), divisa in
    ' quattro sottoblocchi da 16K; il quinto resta vuoto (ini > ends, non trova mai un indirizzo).
    Public Sub InitTabBlock()
        For i As Integer = 0 To 8
            TabHeaderBlock(i) = CByte(i)
            For n As Integer = 0 To 4
                If n < 4 Then
                    TabAddrBlock(i, n).ini = i * &H10000L + n * &H4000L
                    TabAddrBlock(i, n).ends = TabAddrBlock(i, n).ini + &H3FFFL
                Else
                    TabAddrBlock(i, n).ini = 1
                    TabAddrBlock(i, n).ends = 0
                End If
            Next
        Next
    End Sub

End Module
