''' <summary>
''' Holds the program-wide shared state and the numeric codes used to address device parameters and
''' statistics. It has fields for connection status and board, firmware and customer identity, plus
''' large in-memory value tables. Most constants follow a layout of a group code, such as
''' CONFIGURAZIONE_0 or CONF_GEN_FA, followed by small offsets used with it, and the Par structure
''' carries the same pairing as Gruppo and IDPar. Every member is Public in a Module, so any part of
''' the program reads and writes it directly, with no locking or call order enforced here. Many
''' constants share a value, so a number alone does not tell which name produced it.
''' </summary>
Module Costanti
    ''' <summary>
    ''' lista is an untyped ArrayList, so items come back as Object and each reader has to cast
    ''' them.
    ''' </summary>
    Public lista As New ArrayList
    Public Pcom As String = ""
    ''' <summary>
    ''' lunghezza labels messaggi da/per PCO.
    ''' </summary>
    ''' <remarks></remarks>
    Public Const N_LABEL As Integer = 2051

    ''' <summary>
    ''' Connect and offline are independent Booleans that both start False; nothing here stops them
    ''' from being True at the same time.
    ''' </summary>
    Public Connect As Boolean
    Public offline As Boolean

    ''' <summary>
    ''' CodiceScheda and CodiceCliente are fixed constants, while CodSc and CodCli nearby are fields
    ''' that start at 0; CodCli is a Byte, so it can hold only 0 to 255.
    ''' </summary>
    Public Const CodiceScheda As Integer = 581
    Public RevFW As Byte
    ''' <summary>
    ''' VersioneHW and VersioneSW have no declared type, so they are Integer constants; VerHW, VerFW
    ''' and RevFW are separate Byte fields that default to 0.
    ''' </summary>
    Public Const VersioneHW = 0
    Public Const VersioneSW = 1
    Public VerFW As Byte
    Public VerHW As Byte
    Public Const CodiceCliente As Integer = 18
    Public CodCli As Byte
    Public Const revfileInt As Integer = 4
    Public Const revStrDati As Integer = 0
    Public CodSc As Integer
    Public Nbeta As Byte                        'se 1 firmware BETA
    Public DimBuffer As Integer                 'variabile che gestisce miglioramento ripristino firmware
    Public RTC As Boolean                       'Valore da impostare su scheda == 1 se RTC presente
    Public FreddoA As Boolean
    Public FreddoB As Boolean
    ''' <summary>
    ''' definisce il codice di scheda per identificare scheda slave come Scheda Accessoria Slave 1
    ''' </summary>
    ''' <remarks></remarks>
    Public CodiceSchedaSlave1 As Short
    ''' <summary>
    ''' definisce il codice di scheda per identificare scheda slave come Scheda Accessoria Slave 2
    ''' </summary>
    ''' <remarks></remarks>
    Public CodiceSchedaSlave2 As Short
    ''' <summary>
    ''' definisce il codice di scheda per identificare scheda slave come Scheda Accessoria Slave3
    ''' </summary>
    ''' <remarks></remarks>
    Public CodiceSchedaSlave3 As Short
    ''' <summary>
    ''' definisce il codice di scheda per identificare scheda slave come Scheda Accessoria Slave4
    ''' </summary>
    ''' <remarks></remarks>
    Public CodiceSchedaSlave4 As Short
    ''' <summary>
    ''' Par bundles a control of type FullCtr with two Integer coordinates, Gruppo and IDPar; as a
    ''' Structure it is copied on assignment, so changing a copy leaves the original untouched.
    ''' </summary>
    Structure Par
        Dim Controllo As FullCtr
        Dim Gruppo As Integer
        Dim IDPar As Integer
    End Structure

    ''' <summary>
    ''' VB array bounds are inclusive, so currPrmInt(63) has 64 elements, indices 0 to 63.
    ''' </summary>
    Public currPrmInt(63) As Byte

    ''' <summary>
    ''' ListErrorCode holds 255 strings, indices 0 to 254, so indexing it with 255 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ListErrorCode(254) As String
    ''' <summary>
    ''' ListVal and ListValOOT are each 65536 by 256 Longs, which is 16,777,216 elements of 8 bytes,
    ''' about 128 MiB apiece. They are allocated when the module is first touched, and the first
    ''' index spans a full 16-bit range while the second spans a byte.
    ''' </summary>
    Public ListVal(65535, 255) As Long
    Public ListValOOT(65535, 255) As Long
    ''' <summary>
    ''' DimParGR has one byte per first index of the tables above. ListaPresenti has the same 65536
    ''' by 256 shape as ListVal, but in bytes, so it takes 16 MiB.
    ''' </summary>
    Public DimParGR(65535) As Byte
    Public ListaPresenti(65535, 255) As Byte
    ''' <summary>
    ''' DatiSlaveRAM grows as bytes are added, unlike the fixed-size arrays above.
    ''' </summary>
    Public DatiSlaveRAM As New System.Collections.Generic.List(Of Byte)

    Public Const BIT0 = 1
    Public Const BIT1 = 2
    Public Const BIT2 = 4
    Public Const BIT3 = 8
    Public Const BIT4 = 16
    Public Const BIT5 = 32
    Public Const BIT6 = 64
    Public Const BIT7 = 128
    ''' <summary>
    ''' BIT0 to BIT7 have no declared type and are Integer, but BIT8 to BIT15 are Double, so
    ''' arithmetic that mixes them gives a Double (BIT0 + BIT8 = 257.0), and bitwise use of the
    ''' upper ones relies on converting Double to an integral type.
    ''' </summary>
    Public Const BIT8 As Double = 256
    Public Const BIT9 As Double = 512
    Public Const BIT10 As Double = 1024
    Public Const BIT11 As Double = 2048
    Public Const BIT12 As Double = 4096
    Public Const BIT13 As Double = 8192
    Public Const BIT14 As Double = 16384
    Public Const BIT15 As Double = 32768
    ''' <summary>
    ''' CONFIGURAZIONE_0 and ABILIT1 both equal 0, like many group and offset pairs below.
    ''' </summary>
    Public Const CONFIGURAZIONE_0 = 0
    Public Const ABILIT1 = 0
    Public Const ABILIT2 = 1
    Public Const ABILIT3 As Integer = 2 'restituisce configurazione macchina, gestito bit ABILT3_GSAFE_ENABLE
    Public Const BRUNIC = 3
    Public Const NMAXEV = 4
    Public Const NMAXMIXER = 5  'gestione mixer scaduti
    Public Const NMAXSCA = 6
    Public Const NSCAZUCC = 7
    ''' <summary>
    ''' MIXEV1 to MIXEV6 run 8 to 13. P1EV, P2EV and P3EV follow in blocks of six from 14, so PkEVj
    ''' = 14 + 6*(k-1) + (j-1); for example, P3EV4 = 14 + 12 + 3 = 29.
    ''' </summary>
    Public Const MIXEV1 = 8
    Public Const MIXEV2 = 9
    Public Const MIXEV3 = 10
    Public Const MIXEV4 = 11
    Public Const MIXEV5 = 12
    Public Const MIXEV6 = 13
    Public Const P1EV1 = 14
    Public Const P1EV2 = 15
    Public Const P1EV3 = 16
    Public Const P1EV4 = 17
    Public Const P1EV5 = 18
    Public Const P1EV6 = 19
    Public Const P2EV1 = 20
    Public Const P2EV2 = 21
    Public Const P2EV3 = 22
    Public Const P2EV4 = 23
    Public Const P2EV5 = 24
    Public Const P2EV6 = 25
    Public Const P3EV1 = 26
    Public Const P3EV2 = 27
    Public Const P3EV3 = 28
    Public Const P3EV4 = 29
    Public Const P3EV5 = 30
    Public Const P3EV6 = 31
    ''' <summary>
    ''' TPAUSAF1 to TPAUSAF6 are consecutive from 34 to 39, and no constant here names 41 or 42
    ''' between EXTRAZ and VMOTO1.
    ''' </summary>
    Public Const TSTARTP = 32
    Public Const TOFFP = 33
    Public Const TPAUSAF1 = 34
    Public Const TPAUSAF2 = 35
    Public Const TPAUSAF3 = 36
    Public Const TPAUSAF4 = 37
    Public Const TPAUSAF5 = 38
    Public Const TPAUSAF6 = 39
    Public Const EXTRAZ = 40
    ''' <summary>
    ''' VMOTO1 to VMOTO5 take 43 to 47, VGRUPPO takes 48, and VMOTO6 and VMOTO7 resume at 49 and 50,
    ''' so no single addition maps all seven motor numbers to offsets.
    ''' </summary>
    Public Const VMOTO1 = 43
    Public Const VMOTO2 = 44
    Public Const VMOTO3 = 45
    Public Const VMOTO4 = 46
    Public Const VMOTO5 = 47
    Public Const VGRUPPO = 48

    Public Const VMOTO6 = 49
    Public Const VMOTO7 = 50

    Public Const TIPOMACCHINA = 51
    Public Const ABILTOUCH = 52
    Public Const TIPOCALDAIA = 58
    Public Const TIPOGESTIONEFRIGO = 75
    Public Const PRELPROD = 77
    Public Const TOUCH_FUNZMAN = 78
    Public Const TIPOLCD = 84

    Public Const CONFIGURAZIONE_1 = 1
    ''' <summary>
    ''' ENCOD1 to ENCOD14 map to offsets 0 to 13, one below their suffix.
    ''' </summary>
    Public Const ENCOD1 = 0
    Public Const ENCOD2 = 1
    Public Const ENCOD3 = 2
    Public Const ENCOD4 = 3
    Public Const ENCOD5 = 4
    Public Const ENCOD6 = 5
    Public Const ENCOD7 = 6
    Public Const ENCOD8 = 7
    Public Const ENCOD9 = 8
    Public Const ENCOD10 = 9
    Public Const ENCOD11 = 10
    Public Const ENCOD12 = 11
    Public Const ENCOD13 = 12
    Public Const ENCOD14 = 13
    Public Const PASSWORD_0 = 2
    Public Const PSWMC = 0
    Public Const PSWMR = 1
    Public Const PSWMV = 2
    Public Const PSWCOL = 3
    Public Const PASSWORD_1 = 3
    Public Const PSWCANC = 0
    Public Const PSWCANCMDB = 1
    Public Const PAGAMENTO_0 = 4
    Public Const TIPOSIS = 0
    Public Const PUNTO = 1
    Public Const TOUTCRE = 2
    Public Const ABISIS1 = 3
    Public Const TOUTPREZZO = 6
    Public Const ESCROW = 7
    Public Const ABISIS2 = 8
    Public Const EXCH = 9

    ''' <summary>
    ''' LIVMIN1 to LIVMIN6 are 10 to 15, directly after EXCH at 9.
    ''' </summary>
    Public Const LIVMIN1 = 10
    Public Const LIVMIN2 = 11
    Public Const LIVMIN3 = 12
    Public Const LIVMIN4 = 13
    Public Const LIVMIN5 = 14
    Public Const LIVMIN6 = 15
    Public Const PAGAMENTO_1 = 5
    Public Const RESTOMAX = 0
    Public Const CREDITOMAX = 1
    Public Const CREDITOMAXKEY = 2
    Public Const ABISIS3 = 3
    Public Const TOKEN1 = 4
    Public Const TOKEN2 = 5
    Public Const TOKEN3 = 6
    Public Const SOVRAPR = 7
    Public Const MONETEBANCONOTE = 6
    ''' <summary>
    ''' Coin and banknote offsets use spans of 16: MONETA1 is 0 and ABIMON is 16, and BANCO1 is 17
    ''' and ABIBAN is 33, so BANCO1 + 16 = ABIBAN.
    ''' </summary>
    Public Const MONETA1 = 0
    Public Const ABIMON = 16
    Public Const BANCO1 = 17
    Public Const ABIBAN = 33
    Public Const PREZZI = 7
    Public Const PREZZO1 = 0
    ''' <summary>
    ''' PREZZI, SCONTI and SCONTIKEY all equal 7, so price, discount and key-discount entries differ
    ''' only by offset: PREZZO1 is 0, SCONTO1 is 50 and SCONTOKEY1 is 102.
    ''' </summary>
    Public Const SCONTI = 7
    Public Const SCONTO1 = 50
    Public Const SCONTOFEDE = 100
    Public Const SCONTONOBIC = 101
    Public Const SCONTIKEY = 7
    Public Const SCONTOKEY1 = 102
    Public Const OPZIONI_0 = 8
    Public Const NUMMAC = 0
    Public Const OPZIONI_1 = 9
    Public Const NUMLOC = 0
    Public Const NUMCLI = 1
    Public Const CURRCODE = 2
    Public Const ABIOPZ1 = 3
    Public Const OPZIONI_2 = 10
    Public Const LING = 0
    Public Const LIVEVA = 1
    ''' <summary>
    ''' OPZIONI_3 is 0, the same as CONFIGURAZIONE_0, while OPZIONI_0 to OPZIONI_2 run 8 to 10.
    ''' </summary>
    Public Const OPZIONI_3 = 0
    Public Const ABIOPZ2 = 1
    Public Const ABIOPZ3 = 2
    Public Const ABI_BARRA0 = 52
    Public Const TIPODATIMDB = 76
    Public Const NUMBERMACHINEASSERT = 79
    Public Const TENTSGANCIOBICCH = 85

    Public Const GRTECNICO = 26

    Public Const TEMPISOGLIE_0 = 9
    Public Const TCAF1 = 4
    Public Const TCAF2 = 5
    Public Const TEMPISOGLIE_1 = 10
    Public Const TOUTP = 2
    Public Const TOUTCAR = 3
    Public Const TOUTPBIB = 4
    Public Const TOUTPBIB2 = 77
    Public Const TOUTMAC = 5
    Public Const TOUTGIO = 6
    Public Const TOUTGR = 7
    Public Const TLAV = 8
    ''' <summary>
    ''' TPE1 to TPE6 are consecutive from 9 to 14.
    ''' </summary>
    Public Const TPE1 = 9
    Public Const TPE2 = 10
    Public Const TPE3 = 11
    Public Const TPE4 = 12
    'FRIGO.TOUT_ENTRATA
    Public Const TPE5 = 13
    'FRIGO.TOUT_ENTRATA
    Public Const TPE6 = 14
    Public Const TEMPISOGLIE_2 = 0
    Public Const SOGLIAM = 42
    Public Const TEMPOATTESABICCHPROG = 91
    ''' <summary>
    ''' ASSPS, ASSPB and ASSPPS all equal 13.
    ''' </summary>
    Public Const ASSPS = 13
    Public Const ASSPSEL1 = 24
    Public Const ASSPB = 13
    Public Const ASSPBR1 = 84
    Public Const ASSPPS = 13
    Public Const ASSPPRE1 = 0 	' RELEASE 03.05.13: nuova gestione con assort. presel. 
    Public Const ASSSPRE1 = 12	' RELEASE 03.05.13: nuova gestione con assort. presel. 
    Public Const AZPRE = 14
    Public Const DEP = 0
    Public Const CAL1 = 1
    Public Const CAL2 = 2
    Public Const HACCP = 3
    Public Const ELETT = 4
    Public Const GUAR = 5
    Public Const MAC1 = 6
    Public Const MAC2 = 7
    Public Const FILTRI = 8

    'gestione bricco tradizionale per testata/sbrinatore
    Public Const DOSIT1_0 = 15
    Public Const ABIDOSE1 = 0
    Public Const CODBEV = 3
    Public Const NUMBR = 4
    Public Const TZUCC = 5
    Public Const TFISA = 60
    Public Const TOPPING = 61
    Public Const SCIROPPO = 62
    Public Const TONBIB = 66
    Public Const TOFFBIB = 67

    Public Const NEV1 = 6
    Public Const BICCHIERE = 2
    Public Const DOSIT1_1 = 16
    Public Const DOSEEV1 = 0
    Public Const TEVBIB = 64
    Public Const TEMPOSCIROPPO = 63
    Public Const RITARDOSCIROPPO = 65

    Public Const DOSIT1_2 = 17
    Public Const DOSIT1_3 = 18

    Public Const DOSI_3 = 10
    Public Const ITEMNUMBER = 17
    Public Const DOSI_FREDDO = 25

    Public Const PRESELEZIONI_0 = 17
    Public Const PRESELEZIONI_1 = 18
    Public Const PRESELEZIONI_2 = 19
    Public Const TIPOPRE1 = 0
    Public Const PRODSCAPRE1 = 1
    Public Const TPRODPRE1 = 2
    Public Const TPIUPRODPRE1 = 3
    Public Const ABIPRE1 = 8
    Public Const ACQUAPRE1 = 0
    Public Const ACQUAPPRE1 = 1
    Public Const OROLOGIO = 11
    ''' <summary>
    ''' OROLOGIO and TEMPERATURE share 11. MININI1 at 0, MINLAV1 at 16 and AB_DA at 24 leave spans
    ''' of 16 and 8, and TCAL1 to TSBYCAL2 then run 26 to 30.
    ''' </summary>
    Public Const TEMPERATURE = 11
    Public Const MININI1 = 0
    Public Const MINLAV1 = 16
    Public Const AB_DA = 24
    Public Const ABITEMP = 25
    Public Const TCAL1 = 26
    Public Const TCAL2 = 27
    Public Const TCOOL = 28
    Public Const TSBYCAL1 = 29
    Public Const TSBYCAL2 = 30
    Public Const DELTAT = 134
    Public Const MONETE = 6
    ''' <summary>
    ''' In group value 6, which is shared by MONETE, BANCONOTE and MONETEBANCONOTE, CONTMON1 at 128
    ''' and CONTBAN1 at 144 are 16 apart, matching the 16-wide coin and banknote spans.
    ''' </summary>
    Public Const CONTMON1 = 128
    Public Const BANCONOTE = 6
    Public Const CONTBAN1 = 144
    Public Const BRICCO = 9
    Public Const BRIBEV1 = 120
    ''' <summary>
    ''' BRICCOGRATIS and BRICCOPROVA both equal 10, and their offsets are in reverse order:
    ''' BRIPROBEV1 is 0 and BRIGRABEV1 is 40.
    ''' </summary>
    Public Const BRICCOGRATIS = 10
    Public Const BRIGRABEV1 = 40
    Public Const BRICCOPROVA = 10
    Public Const BRIPROBEV1 = 0
    Public Const AUDITMDB = 5

    'Audit Trail Totali - START
    Public Const IMPTUBI = 16
    'Audit Trail Totali - END

    Public Const TOTALI = 5
    ''' <summary>
    ''' TOTALI shares 5 with AUDITMDB. In most NONAZ and AZ pairs, the AZ offset is the NONAZ offset
    ''' plus 13 (BATNONAZ 40 to BATAZ 53), but the BATGRABRI and BATPROBRI pairs differ by 4 (63 to
    ''' 67, 64 to 68), so no single formula gives the pairing.
    ''' </summary>
    Public Const BATNONAZ = 40
    Public Const BATAZ = 53
    Public Const GRANONAZ = 42
    Public Const GRAAZ = 55
    Public Const PRONONAZ = 44
    Public Const PROAZ = 57
    Public Const BATBRINONAZ = 43
    Public Const BATBRIAZ = 56
    Public Const BATGRABRINONAZ = 63
    Public Const BATGRABRIAZ = 67
    Public Const BATPROBRINONAZ = 64
    Public Const BATPROBRIAZ = 68

    'inserimento Audit Trail Totali 2012-06-22
    Public Const TOTALI_1 = 4

    ''' <summary>
    ''' The +13 step also holds in TOTALI_1 for IMSCO, BATTOT and OVERPAY (36 to 49, 38 to 51, 45 to
    ''' 58), while IMTOTNONAZ and IMTOTAZ are 0 and 1.
    ''' </summary>
    Public Const IMTOTNONAZ = 0
    Public Const IMSCONONAZ = 36
    Public Const BATTOTNONAZ = 38
    Public Const OVERPAYNONAZ = 45

    Public Const IMTOTAZ = 1
    Public Const IMSCOAZ = 49
    Public Const BATTOTAZ = 51
    Public Const OVERPAYAZ = 58


    ''' <summary>
    ''' BATTUTECALDONA and BATTUTECALDOA have the same values as BATNONAZ and BATAZ (40 and 53),
    ''' while the IMPORTO pairs step by 2 instead: 32 to 34 and 33 to 35.
    ''' </summary>
    Public Const BATTUTECALDONA = 40
    Public Const BATTUTECALDOA = 53
    Public Const BATTUTEFREDDONA = 41
    Public Const BATTUTEFREDDOA = 54
    Public Const IMPORTOCALDONA = 32
    Public Const IMPORTOCALDOA = 34
    Public Const IMPORTOFREDDONA = 33
    Public Const IMPORTOFREDDOA = 35

    ''' <summary>
    ''' BATTUTE, GRATIS and PROVA all equal 9, as does BRICCO, and their first offsets BATBEV1,
    ''' GRABEV1, PROBEV1 and BRIBEV1 step by 40: 0, 40, 80 and 120.
    ''' </summary>
    Public Const BATTUTE = 9
    Public Const BATBEV1 = 0
    'INSERIMENTO AUDT TRAIL TOTALI
    Public Const GRATIS = 9
    Public Const GRABEV1 = 40
    Public Const PROVA = 9
    Public Const PROBEV1 = 80

    Public Const CODA_ALLARMI = 12
    Public Const PUNT_ALLARMI = 13
    Public Const ALLARMI_TEST = 30

    'INSERIMENTO 22/01/07
    Public Const STEP_COLLAUDO_0 = 53
    ''' <summary>
    ''' STEP_COLLAUDO_0 to STEP_COLLAUDO_4 run consecutively from 53 to 57.
    ''' </summary>
    Public Const STEP_COLLAUDO_1 = 54
    Public Const STEP_COLLAUDO_2 = 55
    Public Const STEP_COLLAUDO_3 = 56
    Public Const STEP_COLLAUDO_4 = 57
    '****************************************************parametri aggiuntivi 07/03/13
    Public Const TP1 = 59
    'FINE INSERIMENTO 22/01/07

    Public Const CONF_GEN_FA = 20
    Public Const TIPO_FRIGO_FA = 0
    Public Const ABIL1_FA = 1
    Public Const ABIL2_FA = 2
    'FRIGO.GESTIONE_SPINE
    Public Const TEMP_FRIGO_FA = 3
    Public Const OFFSET_TEMP_FA = 4
    Public Const DELTA_TEMP_FA = 5

    Public Const DELTA_SIC_FA = 6

    Public Const TEMP_SIC_FA = 7

    Public Const SBRINA_DOPO_FA = 8
    Public Const SBRINA_PER_FA = 9
    Public Const TIMEOUT_SP_FA = 10
    Public Const TEMPORILSCP_FA = 11
    Public Const TEMP_POWEROFF_FA = 12
    Public Const TIMEOUTSCP_FA = 13 'FRIGO.TIME_SCP
    Public Const TENTATIVICASSETTO_FA = 14

    Public Const SEQSPIRALI_FA = 22
    Public Const SS_COLONNA1_FA = 110
    Public Const SS_COLONNA2_FA = 111

    Public Const ITEMNUMBER_FA = 118
    'FRIGO.GESTIONE_SPINE
    Public Const ABIL3_FA = 215
    Public Const DIS_CAS_FA = 216

    'PARMCAM1
    Public Const EXTRATEMPIXX_FA = 96
    'PARMCAM2
    Public Const TIMEOUTMOTCOL_FA = 220
    Public Const DELTATMAXSBRIN_FA = 221
    Public Const TIPO_VISTA_FA = 222 'FRIGO.FRONTALE
    ''' <summary>
    ''' ASSPREZSET_FA has the same value, 22, as SEQSPIRALI_FA.
    ''' </summary>
    Public Const ASSPREZSET_FA = 22 'numero dose presentate dall'aosortimento selezionabile dal setup
    Public Const ASSPREZSETXX_FA = 0
    Public Const APS_COLONNA1_FA = 88
    Public Const APS_COLONNA2_FA = 89

    'FREDDO B
    Public Const CONF_GEN_FB = 21
    ''' <summary>
    ''' The Freddo B offsets repeat the Freddo A ones value for value. Only CONF_GEN_FB (21 against
    ''' 20) and ASSPREZSET_FB (23 against 22) differ, and SEQSPIRALI is 22 in both sets.
    ''' </summary>
    Public Const TIPO_FRIGO_FB = 0
    Public Const ABIL1_FB = 1
    Public Const ABIL2_FB = 2
    'FRIGO.GESTIONE_SPINE
    Public Const TEMP_FRIGO_FB = 3
    Public Const OFFSET_TEMP_FB = 4
    Public Const DELTA_TEMP_FB = 5

    Public Const DELTA_SIC_FB = 6

    Public Const TEMP_SIC_FB = 7

    Public Const SBRINA_DOPO_FB = 8
    Public Const SBRINA_PER_FB = 9
    Public Const TIMEOUT_SP_FB = 10
    Public Const TEMPORILSCP_FB = 11
    Public Const TEMP_POWEROFF_FB = 12
    Public Const TIMEOUTSCP_FB = 13 'FRIGO.TIME_SCP
    Public Const TENTATIVICASSETTO_FB = 14

    Public Const SEQSPIRALI_FB = 22
    Public Const SS_COLONNA1_FB = 110
    Public Const SS_COLONNA2_FB = 111

    Public Const ITEMNUMBER_FB = 118
    'FRIGO.GESTIONE_SPINE
    Public Const ABIL3_FB = 215
    Public Const DIS_CAS_FB = 216

    'PARMCAM1
    Public Const EXTRATEMPIXX_FB = 96
    'PARMCAM2
    Public Const TIMEOUTMOTCOL_FB = 220
    Public Const DELTATMAXSBRIN_FB = 221
    Public Const TIPO_VISTA_FB = 222 'FRIGO.FRONTALE
    Public Const ASSPREZSET_FB = 23 'numero dose presentate dall'aosortimento selezionabile dal setup
    Public Const ASSPREZSETXX_FB = 0
    Public Const APS_COLONNA1_FB = 88
    Public Const APS_COLONNA2_FB = 89

    Public Const ENERGYSAVISTA_FA = 217
    Public Const TEMP_ILL_VANO_FA = 218
    Public Const TEMP_DIS_PULL_FA = 219
    Public Const TEMP_ILL_PORTA_FA = 223

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo A
    ''' </summary>
    ''' <remarks></remarks>
    Public Const BATTUTEAZZ_FA = 24
    ''' <summary>
    ''' For Freddo A, each NONAZZ and AZZ pair is 6 apart (BATTUTE 18 and 24, GRATIS 19 and 25,
    ''' PROVA 20 and 26). Each Freddo B code is the Freddo A code plus 3, for example PROVAAZZ_FB =
    ''' 26 + 3 = 29, and COL1 and COL2 are 88 and 89 in every set.
    ''' </summary>
    Public Const BATTUTENONAZZ_FA = 18
    Public Const BATTUTECOL1_FA = 88
    Public Const BATTUTECOL2_FA = 89

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo B
    ''' </summary>
    ''' <remarks></remarks>
    Public Const BATTUTEAZZ_FB = 27
    Public Const BATTUTENONAZZ_FB = 21
    Public Const BATTUTECOL1_FB = 88
    Public Const BATTUTECOL2_FB = 89

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo A
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GRATISAZZ_FA = 25
    Public Const GRATISNONAZZ_FA = 19
    Public Const GRATISCOL1_FA = 88
    Public Const GRATISCOL2_FA = 89

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo B
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GRATISAZZ_FB = 28
    Public Const GRATISNONAZZ_FB = 22
    Public Const GRATISCOL1_FB = 88
    Public Const GRATISCOL2_FB = 89

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo A
    ''' </summary>
    ''' <remarks></remarks>
    Public Const PROVAAZZ_FA = 26
    Public Const PROVANONAZZ_FA = 20
    Public Const PROVACOL1_FA = 88
    Public Const PROVACOL2_FA = 89

    ''' <summary>
    ''' Codice Statistiche andamento produzione Freddo B
    ''' </summary>
    ''' <remarks></remarks>
    Public Const PROVAAZZ_FB = 29
    Public Const PROVANONAZZ_FB = 23
    Public Const PROVACOL1_FB = 88
    Public Const PROVACOL2_FB = 89

    Public Const TOUCH = 12
    ''' <summary>
    ''' Touch offsets come in blocks for each index n: TOUCH_ABI_n = 25 + 8*(n-1), then ASS, CALDO,
    ''' FREDDO1, FREDDO2 and FREDDO3 at +1 to +5, and two values are skipped before the next block;
    ''' for example, TOUCH_CALDO_3 = 41 + 2 = 43.
    ''' </summary>
    Public Const TOUCH_ABI_1 = 25
    Public Const TOUCH_ASS_1 = 26
    Public Const TOUCH_CALDO_1 = 27
    Public Const TOUCH_FREDDO1_1 = 28
    Public Const TOUCH_FREDDO2_1 = 29
    Public Const TOUCH_FREDDO3_1 = 30
    Public Const TOUCH_ABI_2 = 33
    Public Const TOUCH_ASS_2 = 34
    Public Const TOUCH_CALDO_2 = 35
    Public Const TOUCH_FREDDO1_2 = 36
    Public Const TOUCH_FREDDO2_2 = 37
    Public Const TOUCH_FREDDO3_2 = 38
    Public Const TOUCH_ABI_3 = 41
    Public Const TOUCH_ASS_3 = 42
    Public Const TOUCH_CALDO_3 = 43
    Public Const TOUCH_FREDDO1_3 = 44
    Public Const TOUCH_FREDDO2_3 = 45
    Public Const TOUCH_FREDDO3_3 = 46
    Public Const TOUCH_ABI_4 = 49
    Public Const TOUCH_ASS_4 = 50
    Public Const TOUCH_CALDO_4 = 51
    Public Const TOUCH_FREDDO1_4 = 52
    Public Const TOUCH_FREDDO2_4 = 53
    Public Const TOUCH_FREDDO3_4 = 54
    Public Const TOUCH_ABI_5 = 57
    Public Const TOUCH_ASS_5 = 58
    Public Const TOUCH_CALDO_5 = 59
    Public Const TOUCH_FREDDO1_5 = 60
    Public Const TOUCH_FREDDO2_5 = 61
    Public Const TOUCH_FREDDO3_5 = 62
    Public Const TOUCH_ABI_6 = 65
    Public Const TOUCH_ASS_6 = 66
    Public Const TOUCH_CALDO_6 = 67
    Public Const TOUCH_FREDDO1_6 = 68
    Public Const TOUCH_FREDDO2_6 = 69
    Public Const TOUCH_FREDDO3_6 = 70

    'COD_TABELLA_TOUCH_SCREEN_SPIRALE
    'se non diversamente specificato record da 2 byte dalla spirale della prima colonna alla ultima (con numerazione assoluta)
    Public Const TOUCH_SPIRALE_1 = 73
    ''' <summary>
    ''' TOUCH_SPIRALE_1 to TOUCH_SPIRALE_6 run 73 to 78, skipping 71 and 72 after TOUCH_FREDDO3_6.
    ''' </summary>
    Public Const TOUCH_SPIRALE_2 = 74
    Public Const TOUCH_SPIRALE_3 = 75
    Public Const TOUCH_SPIRALE_4 = 76
    Public Const TOUCH_SPIRALE_5 = 77
    Public Const TOUCH_SPIRALE_6 = 78
    '---------------- INIZIO codice per menu RID -------------------------
    Public Const MENURID1 = 27
    ''' <summary>
    ''' MENURID1 and MENURID2 are 27 and 28, the same values as TOUCH_CALDO_1 and TOUCH_FREDDO1_1,
    ''' so the value alone does not show which one is meant.
    ''' </summary>
    Public Const MENURID2 = 28
    'fine codice menu rid.---------------------------------

End Module
