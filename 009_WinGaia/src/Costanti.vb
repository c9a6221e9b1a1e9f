' Holds program-wide state and a fixed table of memory positions for exchanging configuration
' data: byte buffers big enough for whole memory images, flags and counters for serial traffic,
' and hundreds of named positions. Because everything is declared in a Module, each field has
' exactly one copy, and all code in the program reads and writes that same copy; changing a flag
' here changes it for every other routine. Many parameters appear as a pair, one constant prefixed
' EPMA_ and one prefixed RAMA_ or RAM_, and the distance between the two members of a pair changes
' from group to group. The Compatibility import supplies the VB6 namespace that StringaFissa
' needs.
Imports Microsoft.VisualBasic.Compatibility
Module Costanti

    ''' <summary>
    ''' Created the first time the module is used. ArrayList stores items as Object, so code that
    ''' reads them must cast, and nothing stops items of different types from being added.
    ''' </summary>
    Public lista As New ArrayList()
    '--- MMTAR/MMTRT variables ---
    Public Connessione As Boolean
    ''' <summary>
    ''' VB.NET applies the single As Byte clause to every name in the list, so all four are Byte and
    ''' start at 0. Assigning a value above 255 or below 0 to any of them raises an overflow at run
    ''' time.
    ''' </summary>
    Public RPCFLO, RPUNTO, ENASGETT, OLD_PUNTO2 As Byte
    Public slaveC As Boolean
    '-----------------------------

    '------------------------- Variabili ---------------------------------
    Public Const N_LABEL As Integer = 993
    ' Revisione più utilizzata modificata tramite programma PC
    Public Const revfileInt As Integer = 1
    '---------------------------------------------------------------------
    '------------------------- Variabili ---------------------------------
    Public DatiEeprom(400000) As Byte
    ''' <summary>
    ''' The upper bound is 400000, so the array holds 400001 bytes, indices 0 through 400000.
    ''' DatiEeprom has the same bound, so the two buffers line up index for index. Both are
    ''' allocated when the module starts and hold zeros until filled.
    ''' </summary>
    Public DatiEepromBoard(400000) As Byte
    '---------------------------------------------------------------------
    Public Addloop(33000) As String
    ''' <summary>
    ''' A VB array bound is the highest index, so Addinf holds 21 strings (0 to 20) and OkDato holds
    ''' 11 flags (0 to 10). String elements that have not been assigned are Nothing, not text.
    ''' </summary>
    Public Addinf(20) As String
    Public OkDato(10) As Boolean
    ''' <summary>
    ''' These strings start as a single space rather than Nothing, so string functions called on
    ''' them before the first assignment do not meet a null reference. Any later assignment can give
    ''' them any length.
    ''' </summary>
    Public Tuni As String = " "
    Public Tcmd As String = " "
    Public TAddL As String = " "
    Public TAddH As String = " "
    Public Tdat As String = " "
    ' Only Costanti.2.vb (the other copy of this module, left out of the build) held these two.
    Public Tcmd10 As String
    ''' <summary>
    ''' Bound 100 gives 101 slots, indices 0 to 100, each Nothing until assigned.
    ''' </summary>
    Public DatoEeprom(100) As String
    Public Rdat As String = " "
    Public TipoMacchina As Integer
    ''' <summary>
    ''' FixedLengthString from the VB6 compatibility library keeps its Value exactly 23 characters
    ''' long: shorter text is padded with spaces and longer text is cut off. With a space as the
    ''' initial value it starts as 23 spaces.
    ''' </summary>
    Public StringaFissa As New VB6.FixedLengthString(23, " ")

    '------------------------------------------------
    Public CodiceSchedaSlave As Integer
    Public Connect As Boolean
    ''' <summary>
    ''' Long is 64-bit in VB.NET, so Addr, NAdd, NAddR and Cntadd can hold any position named in
    ''' this module with ample headroom.
    ''' </summary>
    Public Addr As Long
    Public FlagEvent As Byte

    '--- SERIALE -----
    Public Addmax As Integer
    ''' <summary>
    ''' Nome and Valore have no As clause, so they are typed Object and start as Nothing. Such
    ''' declarations compile only with Option Strict Off.
    ''' </summary>
    Public Nome
    Public Indice As String
    Public Valore
    Public NAdd As Long
    Public NAddR As Long
    ''' <summary>
    ''' NByte and the other Byte fields accept only 0 to 255; an assignment outside that range
    ''' raises an overflow.
    ''' </summary>
    Public NByte As Byte
    Public Aggiorna As Boolean
    Public ErroreSeriale As Boolean
    ''' <summary>
    ''' Bound 1 gives two bytes, indices 0 and 1, the same count as NSLAVE below.
    ''' </summary>
    Public Slave(1) As Byte
    Public Opens As Boolean
    Public Sbusy As Boolean
    Public Pcom As Integer
    Public OKCom As Boolean
    Public NUdat As Byte
    Public TCk As Byte
    Public Dck As String
    Public Cntadd As Long
    Public ReturnStr As String
    Public DataReceived As Boolean
    Public puntatore As Integer
    Public CSch As Integer
    Public Ver As Integer
    Public Rev As Integer
    Public CCli As Integer
    '----------------
    Public Const NSLAVE = 2
    ''' <summary>
    ''' In VB.NET an unsuffixed &amp;H8000 is the Integer 32768, the value of bit 15 alone, because
    ''' Integer is 32-bit and the literal is not sign-extended.
    ''' </summary>
    Public Const MIDWORD As Integer = &H8000
    ''' <summary>
    ''' &amp;HFFF is 4095, the low 12 bits all set. ANDing a value with it keeps only 0 to 4095; for
    ''' example 5000 And &amp;HFFF = 904.
    ''' </summary>
    Public Const MaxAddr As Integer = &HFFF
    '-------------------

    '---MAPPA MEMORIA EPROM EC---
    '-------------------

    '---MAPPA MEMORIA EPROM EC---
    '-------------------
    '------ Cripitaggio ----------
    Public Cript As Boolean
    Public CreateForm As Boolean
    Public Saving As Boolean

    '------------------------------

    Public Const EPMA = 0    'offset aree EPROM
    Public Const RAMA = 0  'offset aree RAM
    Public cRev As Byte

    '-------------------
    Public Const STEPTIME As Integer = 4
    ''' <summary>
    ''' 1.1574074074074073E-05 is 1/86400 at double precision.
    ''' </summary>
    Public Const BASETIME As Double = 1.1574074074074073E-05

    ''' <summary>
    ''' These identification numbers are compile-time Integers. Editing them changes the value
    ''' wherever they are referenced, because constants are substituted at compile time.
    ''' </summary>
    Public Const CodiceScheda = 506
    Public Const Versione = 0
    Public Const Revisione = 0

    ''' <summary>
    ''' Codeclient just below is defined from this constant, so both names always hold 18 and only
    ''' this line needs editing.
    ''' </summary>
    Public Const CodiceCliente = 18
    'Stesura tabellare e commenti eliminati uso richiede "Const CodiceCliente"
    Public Const Codeclient = CodiceCliente
    ' Bits
    ' EPMA AREA
    Public Const BIT0 = 1
    Public Const BIT1 = 2
    Public Const BIT2 = 4
    Public Const BIT3 = 8
    Public Const BIT4 = 16
    Public Const BIT5 = 32
    Public Const BIT6 = 64
    Public Const BIT7 = 128

    '-------------------
    ' RAMA AREA
    Public Const EPMA_TIPOMACCHINA = 1
    Public Const RAMA_TIPOMACCHINA = 2
    Public Const EPMA_BRICCOUNICO = 3
    Public Const RAMA_BRICCOUNICO = 4
    Public Const EPMA_VELMOTORID = 5
    Public Const RAMA_VELMOTORID = 13    '1 nibble
    Public Const RAMA_SLAVE1 = 4043
    Public Const RAMA_SLAVE2 = 4044
    Public Const RAMA_CODSLAVE = 4900
    '---------DECONT1--
    Public Const EPMA_POLVERE1 = 21
    Public Const EPMA_POLVERE2 = 31
    Public Const EPMA_POLVERE3 = 41
    Public Const RAMA_POLVERE1 = 26
    Public Const RAMA_POLVERE2 = 36
    Public Const RAMA_POLVERE3 = 46
    '---------EC1-------
    Public Const EPMA_MIXEVS1 = 51
    Public Const EPMA_TIMESTOPEV = 61
    Public Const RAMA_MIXEVS1 = 56
    Public Const RAMA_TIMESTOPEV = 66

    '-------------------
    Public Const EPMA_ES1NEV = 71
    Public Const EPMA_NFIMXS1 = 72
    Public Const EPMA_NFIPOS1 = 73
    Public Const EPMA_NFIZUCS1 = 74
    Public Const RAMA_ES1NEV = 75
    Public Const RAMA_NFIMXS1 = 76
    Public Const RAMA_NFIPOS1 = 77
    Public Const RAMA_NFIZUCS1 = 78
    '-------------------
    Public Const EPMA_TIMSTAS1 = 79
    Public Const EPMA_TIMOFFS1 = 80
    Public Const RAMA_TIMSTAS1 = 81
    Public Const RAMA_TIMOFFS1 = 82
    '-------------------
    Public Const EPMA_ABI1 = 83
    Public Const EPMA_ABI2 = 84
    Public Const RAMA_ABI1 = 85
    Public Const RAMA_ABI2 = 86
    ''' <summary>
    ''' ABI3 sits far from ABI1 and ABI2, and its RAM name uses the RAM_ prefix rather than RAMA_,
    ''' so a search for RAMA_ alone misses it.
    ''' </summary>
    Public Const EPMA_ABI3 = 4911
    Public Const RAM_ABI3 = 4912
    '-------------------
    Public Const EPMA_ASSSETT = 4045
    '-------------------
    Public Const EPMA_TIPOFR = 4115
    Public Const RAMA_TIPOFR = 4116
    Public Const EPMA_TIPOVISTA = 4901
    Public Const RAMA_TIPOVISTA = 4902
    '-------------------
    Public Const EPMA_SCELTAMENU = 87
    '-------------------
    Public Const EPMA_CONFIGURAZIONESLAVE = 88
    '-------------------
    Public Const EPMA_OPZIONI = 89

    '-------------------
    ' Non utilizzati
    Public Const EPMA_TEMPERATURA = 90
    Public Const EPMA_TEMPIESOGLIE = 91
    Public Const EPMA_PREPRESELEZIONI = 92
    Public Const EPMA_PREDOSI = 93
    Public Const EPMA_EXTRATEMPOSPIRALI = 94
    Public Const EPMA_SEQUENZASPIRALI = 95

    Public Const EPMA_ITEMNUMBER = 96
    Public Const EPMA_SISTEMIPAGAMENTO = 97

    Public Const EPMA_PREZZI = 98
    Public Const EPMA_ASSOCIAZIONEPREZZI = 99
    Public Const EPMA_SCONTI = 100
    Public Const EPMA_PREVENDITE = 101
    Public Const EPMA_AZIONEPREVENTIVA = 102
    Public Const EPMA_PREDECONTATORI = 103
    Public Const EPMA_PREOROLOGIO = 104
    Public Const EPMA_CONNESSIONEREMOTA = 105
    Public Const EPMA_DATIDEFAULT = 106
    Public Const EPMA_PROMOZIONI = 107

    '------------------
    Public Const EPMA_DOSIBEVANDA1 = 108
    Public Const EPMA_DOSIBEVANDA2 = 109
    Public Const EPMA_DOSIBEVANDA3 = 110
    Public Const EPMA_DOSIBEVANDA4 = 111
    Public Const EPMA_DOSIBEVANDA5 = 112
    Public Const EPMA_DOSIBEVANDA6 = 113
    Public Const EPMA_DOSIBEVANDA7 = 114
    Public Const EPMA_DOSIBEVANDA8 = 115
    Public Const EPMA_DOSIBEVANDA9 = 116
    '-----------------
    Public Const EPMA_DOSIBEVANDA10 = 117
    Public Const EPMA_DOSIBEVANDA11 = 118
    Public Const EPMA_DOSIBEVANDA12 = 119
    Public Const EPMA_DOSIBEVANDA13 = 120
    Public Const EPMA_DOSIBEVANDA14 = 121
    Public Const EPMA_DOSIBEVANDA15 = 122
    Public Const EPMA_DOSIBEVANDA16 = 123
    '-----------------
    Public Const EPMA_DOSIBEVANDA17 = 124
    Public Const EPMA_DOSIBEVANDA18 = 125
    Public Const EPMA_DOSIBEVANDA19 = 126
    Public Const EPMA_DOSIBEVANDA20 = 127
    Public Const EPMA_DOSIBEVANDA21 = 128
    Public Const EPMA_DOSIBEVANDA22 = 129
    Public Const EPMA_DOSIBEVANDA23 = 130
    Public Const EPMA_DOSIBEVANDA24 = 131

    Public Const EPMA_PROGRAMMAZIONEGRUPPI = 132
    Public Const EPMA_SISTEMIDIPAGAMENTOGEN = 133
    Public Const EPMA_LINEAABILITAZIONIMONETE = 134
    Public Const EPMA_LINEAABILITAZIONIBAN = 135
    Public Const EPMA_ACCENDISPEGNI = 136

    ''' <summary>
    ''' Positions 137 to 152 continue without gaps and have no RAM partners here.
    ''' </summary>
    Public Const EPMA_LAVAGGI = 137
    Public Const EPMA_VENDITEINCASSOCALDO = 138
    Public Const EPMA_VENDITEINCASSOSNACK = 139
    Public Const EPMA_VENDITEINCASSOTOTALE = 140
    Public Const EPMA_VENDITESCONTO = 141
    Public Const EPMA_VENDITEOVERPAY = 142
    Public Const EPMA_VENDITEBATTUTETOTALI = 143
    Public Const EPMA_VENDITEBATTUTEPAGATE = 144
    Public Const EPMA_VENDITEBATTUTEG = 145
    Public Const EPMA_VENDITEBATTUTEB = 146
    Public Const EPMA_VENDITEBATTUTEP = 147

    Public Const EPMA_VENDITEPRESELEZIONI = 148
    Public Const EPMA_VENDITEMONETE = 149
    Public Const EPMA_VENDITEBANCONOTE = 150
    Public Const EPMA_VENDITECODICEVENDITE = 151
    Public Const EPMA_VENDITEAUDITGETT = 152

    ''' <summary>
    ''' PRESELEZIONI n sits at 152 + n, so 1 is at 153 and 12 at 164.
    ''' </summary>
    Public Const EPMA_PRESELEZIONI1 = 153
    Public Const EPMA_PRESELEZIONI2 = 154
    Public Const EPMA_PRESELEZIONI3 = 155
    Public Const EPMA_PRESELEZIONI4 = 156
    Public Const EPMA_PRESELEZIONI5 = 157
    Public Const EPMA_PRESELEZIONI6 = 158
    Public Const EPMA_PRESELEZIONI7 = 159
    Public Const EPMA_PRESELEZIONI8 = 160
    Public Const EPMA_PRESELEZIONI9 = 161
    Public Const EPMA_PRESELEZIONI10 = 162
    Public Const EPMA_PRESELEZIONI11 = 163
    Public Const EPMA_PRESELEZIONI12 = 164

    Public Const EPMA_DECONTATORIGEN = 165
    Public Const EPMA_DECONTATORI = 166

    Public Const EPMA_RISERVA = 167
    Public Const EPMA_RICARICA = 168
    Public Const EPMA_ABILITAZIONI = 169

    ''' <summary>
    ''' For the entries from MATRICOLADIS to ABI_SLAVE_CALDO, the RAM_ partner is EPROM + 8: 170
    ''' pairs with 178, and 177 with 185.
    ''' </summary>
    Public Const EPMA_MATRICOLADIS = 170
    Public Const RAM_MATRICOLADIS = 178
    Public Const EPMA_MATRICOLAVEGA = 171
    Public Const RAM_MATRICOLAVEGA = 179 'I/O BOARD
    Public Const EPMA_LOCAZIONE = 172
    Public Const RAM_LOCAZIONE = 180
    Public Const EPMA_CLIENTE = 173
    Public Const RAM_CLIENTE = 181
    Public Const EPMA_LINGUE = 174
    Public Const RAM_LINGUE = 182
    Public Const EPMA_CURRCODE = 175
    Public Const RAM_CURRCODE = 183

    Public Const EPMA_EVADTS = 176
    Public Const RAM_EVADTS = 184
    Public Const EPMA_ABI_SLAVE_CALDO = 177
    Public Const RAM_ABI_SLAVE_CALDO = 185


    ''' <summary>
    ''' EPMA_ABPASSW has no RAM partner; it sits next to RAMA_SLAVE1, RAMA_SLAVE2 and EPMA_ASSSETT
    ''' at 4043 to 4045.
    ''' </summary>
    Public Const EPMA_ABPASSW = 4042
    '------------------------------------  Non ancora utilizzati
    Public Const EPMA_ABI_VEGA = 4117
    ''' <summary>
    ''' Each of these pairs is adjacent, with the RAM_ entry one above its EPMA_ entry.
    ''' </summary>
    Public Const RAM_ABI_VEGA = 4118
    Public Const EPMA_ABIROW = 4119
    Public Const RAM_ABIROW = 4120
    '--------------------------------
    Public Const EPMA_ENERGYSAVING = 4879
    Public Const RAM_ENERGYSAVING = 4880
    Public Const EPMA_NTSB = 4903
    Public Const RAM_NTSB = 4904

    ''' <summary>
    ''' LINGUA1 to LINGUA6 carry no area prefix and fill 186 to 191, directly after
    ''' RAM_ABI_SLAVE_CALDO at 185.
    ''' </summary>
    Public Const LINGUA1 = 186
    Public Const LINGUA2 = 187
    Public Const LINGUA3 = 188
    Public Const LINGUA4 = 189
    Public Const LINGUA5 = 190
    Public Const LINGUA6 = 191

    ''' <summary>
    ''' The EPROM password starts at 192 and the RAM password at 198, six apart; the next position
    ''' used, EPMA_DECDEP, is another six above, at 204.
    ''' </summary>
    Public Const EPMA_PASSWORD = 192
    Public Const RAMA_PASSWORD = 198
    '------------------------------------------------------  Decontatori e ricariche 
    Public Const EPMA_DECDEP = 204
    Public Const EPMA_DECCAL = 205
    Public Const EPMA_DECHACCP = 206
    Public Const EPMA_DECELE = 207
    Public Const EPMA_DECGUA = 208
    Public Const EPMA_DECMAC = 209
    Public Const EPMA_DECCAF = 210
    Public Const EPMA_DECFON = 211
    Public Const EPMA_RICFON = 212
    Public Const RAMA_DECDEP = 213
    Public Const RAMA_DECCAL = 214
    Public Const RAMA_DECHACCP = 215
    Public Const RAMA_DECELE = 216
    Public Const RAMA_DECGUA = 217
    Public Const RAMA_DECMAC = 218
    Public Const RAMA_DECCAF = 219
    Public Const RAMA_DECFON = 220
    Public Const RAMA_RICFON = 221
    '------------------------------------------------  Polaroid
    Public Const EPMA_DEC_ABI = 222
    Public Const EPMA_DEC_POL1 = 223
    Public Const EPMA_DEC_POL2 = 224
    Public Const EPMA_DEC_POL3 = 225
    Public Const EPMA_DEC_POL4 = 226
    Public Const EPMA_DEC_POL5 = 227
    Public Const EPMA_DEC_POL6 = 228
    Public Const EPMA_DEC_BIC = 229
    Public Const EPMA_DEC_GRA = 230
    '-------------------------------------------------------
    Public Const EPMA_RIC_POL1 = 231
    Public Const EPMA_RIC_POL2 = 232
    Public Const EPMA_RIC_POL3 = 233
    Public Const EPMA_RIC_POL4 = 234
    Public Const EPMA_RIC_POL5 = 235
    Public Const EPMA_RIC_POL6 = 236
    Public Const EPMA_RIC_BIC = 237
    Public Const EPMA_RIC_GRA = 238
    '-------------------------------------------------------
    Public Const EPMA_RIS_POL1 = 239
    Public Const EPMA_RIS_POL2 = 240
    Public Const EPMA_RIS_POL3 = 241
    Public Const EPMA_RIS_POL4 = 242
    Public Const EPMA_RIS_POL5 = 243
    Public Const EPMA_RIS_POL6 = 244
    Public Const EPMA_RIS_BIC = 245
    Public Const EPMA_RIS_GRA = 246
    '--------------------------------------------------------
    Public Const EPMA_TEM_CAL = 247
    Public Const RAMA_TEM_CAL = 248

    ''' <summary>
    ''' Here RAMA_ is EPMA_ + 8 for TFRIGO through ABIT98 (4145/4153 to 4152/4160), + 2 for TEMPSB1
    ''' and TEMPSB2 (4863/4865, 4864/4866), and + 1 for DELTATMS (4898/4899).
    ''' </summary>
    Public Const EPMA_TFRIGO = 4145
    Public Const RAMA_TFRIGO = 4153
    Public Const EPMA_OFFTEM = 4146
    Public Const RAMA_OFFTEM = 4154
    Public Const EPMA_DELTAT = 4147
    Public Const RAMA_DELTAT = 4155
    Public Const EPMA_DELTAS = 4148
    Public Const RAMA_DELTAS = 4156
    Public Const EPMA_TSICUR = 4149
    Public Const RAMA_TSICUR = 4157
    Public Const EPMA_SBRDOP = 4150
    Public Const RAMA_SBRDOP = 4158
    Public Const EPMA_SBRPER = 4151
    Public Const RAMA_SBRPER = 4159
    Public Const EPMA_ABIT98 = 4152
    Public Const RAMA_ABIT98 = 4160
    Public Const EPMA_TEMPSB1 = 4863
    Public Const RAMA_TEMPSB1 = 4865
    Public Const EPMA_TEMPSB2 = 4864
    Public Const RAMA_TEMPSB2 = 4866
    Public Const EPMA_DELTATMS = 4898
    Public Const RAMA_DELTATMS = 4899


    '-----------------------------------------------------------Slave
    Public Const EPMA_TS_TIM_MAC = 249
    Public Const EPMA_TS_SOG_MAC = 250
    Public Const EPMA_TS_TIM_GRU = 251
    Public Const EPMA_TS_TIM_POM = 252
    Public Const EPMA_TS_TIM_CAR = 253
    Public Const EPMA_TS_TEM_LAV = 254
    Public Const EPMA_TS_LIV1 = 255
    Public Const EPMA_TS_LIV2 = 256
    Public Const EPMA_RIT = 4032
    Public Const EPMA_TOUTS = 4121
    Public Const EPMA_TRILE = 4122
    Public Const EPMA_TPOWO = 4123
    Public Const EPMA_TSENS = 4124
    Public Const EPMA_TENTC = 4125
    Public Const EPMA_TILLVAN = 4875
    Public Const EPMA_TDISMAGNPULL = 4876
    Public Const EPMA_TILLPORTA = 4905
    Public Const EPMA_TPDSB = 4907
    Public Const EPMA_TADSB = 4909
    Public Const EPMA_INTLED = 4977


    '-------------------
    Public Const RAMA_TS_TIM_MAC = 257
    Public Const RAMA_TS_SOG_MAC = 258
    Public Const RAMA_TS_TIM_GRU = 259
    Public Const RAMA_TS_TIM_POM = 260
    Public Const RAMA_TS_TIM_CAR = 261
    Public Const RAMA_TS_TEM_LAV = 262
    Public Const RAMA_TS_LIV1 = 263
    Public Const RAMA_TS_LIV2 = 264
    Public Const RAMA_RIT = 4033
    Public Const RAMA_TOUTS = 4133
    Public Const RAMA_TRILE = 4134
    Public Const RAMA_TPOWO = 4135
    Public Const RAMA_TSENS = 4136
    Public Const RAMA_TENTC = 4137
    Public Const RAMA_TILLVAN = 4877
    Public Const RAMA_TDISMAGNPULL = 4878
    Public Const RAMA_TILLPORTA = 4906
    Public Const RAMA_TPDSB = 4908
    Public Const RAMA_TADSB = 4910
    Public Const RAMA_INTLED = 4978

    ' Extra tempo
    Public Const EPMA_EXTRAT1 = 4793

    '-------------------
    Public Const EPMA_MINI1 = 265
    Public Const EPMA_ORAI1 = 266
    Public Const EPMA_MINF1 = 267
    Public Const EPMA_ORAF1 = 268
    Public Const EPMA_MINI2 = 269
    Public Const EPMA_ORAI2 = 270
    Public Const EPMA_MINF2 = 271
    Public Const EPMA_ORAF2 = 272
    Public Const EPMA_MINI3 = 4882
    Public Const EPMA_ORAI3 = 4883
    Public Const EPMA_MINF3 = 4884
    Public Const EPMA_ORAF3 = 4885
    Public Const EPMA_MINI4 = 4886
    Public Const EPMA_ORAI4 = 4887
    Public Const EPMA_MINF4 = 4888
    Public Const EPMA_ORAF4 = 4889

    ''' <summary>
    ''' From 265 through 289, every RAM partner below is EPROM + 25; for example, ENAOR is 281 and
    ''' 306, and ORAF2TB is 289 and 314. Slots 3 and 4 instead use + 8 (4882 with 4890).
    ''' </summary>
    Public Const EPMA_MINIL1 = 273
    Public Const EPMA_ORAIL1 = 274
    Public Const EPMA_MINIL2 = 275
    Public Const EPMA_ORAIL2 = 276
    Public Const EPMA_MINIL3 = 277
    Public Const EPMA_ORAIL3 = 278
    Public Const EPMA_MINIL4 = 279
    Public Const EPMA_ORAIL4 = 280
    Public Const EPMA_ENAOR = 281

    Public Const EPMA_MINI1TB = 282
    Public Const EPMA_ORAI1TB = 283
    Public Const EPMA_MINF1TB = 284
    Public Const EPMA_ORAF1TB = 285
    Public Const EPMA_MINI2TB = 286
    Public Const EPMA_ORAI2TB = 287
    Public Const EPMA_MINF2TB = 288
    Public Const EPMA_ORAF2TB = 289
    '-------------------
    Public Const RAMA_MINI1 = 290
    Public Const RAMA_ORAI1 = 291
    Public Const RAMA_MINF1 = 292
    Public Const RAMA_ORAF1 = 293
    Public Const RAMA_MINI2 = 294
    Public Const RAMA_ORAI2 = 295
    Public Const RAMA_MINF2 = 296
    Public Const RAMA_ORAF2 = 297
    Public Const RAMA_MINI3 = 4890
    Public Const RAMA_ORAI3 = 4891
    Public Const RAMA_MINF3 = 4892
    Public Const RAMA_ORAF3 = 4893
    Public Const RAMA_MINI4 = 4894
    Public Const RAMA_ORAI4 = 4895
    Public Const RAMA_MINF4 = 4896
    Public Const RAMA_ORAF4 = 4897

    Public Const RAMA_MINIL1 = 298
    Public Const RAMA_ORAIL1 = 299
    Public Const RAMA_MINIL2 = 300
    Public Const RAMA_ORAIL2 = 301
    Public Const RAMA_MINIL3 = 302
    Public Const RAMA_ORAIL3 = 303
    Public Const RAMA_MINIL4 = 304
    Public Const RAMA_ORAIL4 = 305
    Public Const RAMA_ENAOR = 306

    Public Const RAMA_MINI1TB = 307
    Public Const RAMA_ORAI1TB = 308
    Public Const RAMA_MINF1TB = 309
    Public Const RAMA_ORAF1TB = 310
    Public Const RAMA_MINI2TB = 311
    Public Const RAMA_ORAI2TB = 312
    Public Const RAMA_MINF2TB = 313
    Public Const RAMA_ORAF2TB = 314

    Public Const RAMA_RPCFLO = 315

    '-------------------
    Public Const CKMA_SECOND = 316
    Public Const CKMA_HOUR = 317
    Public Const CKMA_MINUTE = 318
    Public Const CKMA_DAY = 319
    Public Const CKMA_MONTH = 320
    Public Const CKMA_YEAR = 321
    Public Const CKMA_DAYWEEK = 322
    '-------------------
    Public Const TEM_SON = 323
    Public Const TEM_SON2 = 4791
    Public Const TEM_SONF = 4792
    '-------------------
    Public Const EPMA_IN_1 = 324  'non utilizzati
    Public Const RAMA_IN_1 = 348
    Public Const EPMA_IN_2 = 4161
    '-------------------
    Public Const EPMA_DOSE1 = 372
    Public Const EPMA_DOSE2 = 426
    Public Const EPMA_DOSE3 = 480
    Public Const EPMA_DOSE4 = 534
    Public Const EPMA_DOSE5 = 588
    Public Const EPMA_DOSE6 = 642
    Public Const EPMA_DOSE7 = 696
    Public Const EPMA_DOSE8 = 750
    Public Const EPMA_DOSE9 = 804
    Public Const EPMA_DOSE10 = 858
    Public Const EPMA_DOSE11 = 912
    Public Const EPMA_DOSE12 = 966
    Public Const EPMA_DOSE13 = 1020
    Public Const EPMA_DOSE14 = 1074
    Public Const EPMA_DOSE15 = 1128
    Public Const EPMA_DOSE16 = 1182
    Public Const EPMA_DOSE17 = 1236
    Public Const EPMA_DOSE18 = 1290
    Public Const EPMA_DOSE19 = 1344
    Public Const EPMA_DOSE20 = 1398
    Public Const EPMA_DOSE21 = 1452
    Public Const EPMA_DOSE22 = 1506
    Public Const EPMA_DOSE23 = 1560
    Public Const EPMA_DOSE24 = 1614
    '------------------------ RAM
    Public Const RAMA_DOSE1 = 1668
    Public Const RAMA_DOSE2 = 1722
    Public Const RAMA_DOSE3 = 1776
    Public Const RAMA_DOSE4 = 1830
    Public Const RAMA_DOSE5 = 1884
    Public Const RAMA_DOSE6 = 1938
    Public Const RAMA_DOSE7 = 1992
    Public Const RAMA_DOSE8 = 2046
    Public Const RAMA_DOSE9 = 2100
    Public Const RAMA_DOSE10 = 2154
    Public Const RAMA_DOSE11 = 2208
    Public Const RAMA_DOSE12 = 2262
    Public Const RAMA_DOSE13 = 2316
    Public Const RAMA_DOSE14 = 2370
    Public Const RAMA_DOSE15 = 2424
    Public Const RAMA_DOSE16 = 2478
    Public Const RAMA_DOSE17 = 2532
    Public Const RAMA_DOSE18 = 2586
    Public Const RAMA_DOSE19 = 2640
    Public Const RAMA_DOSE20 = 2694
    Public Const RAMA_DOSE21 = 2748
    Public Const RAMA_DOSE22 = 2802
    Public Const RAMA_DOSE23 = 2856
    Public Const RAMA_DOSE24 = 2910

    '--------------------------------
    Public Const EPMA_PRES = 2964
    Public Const EPMA_PPRES = 2965
    Public Const EPMA_TPRES = 2966
    Public Const EPMA_APRES = 2967
    Public Const EPMA_TPPRES = 2968
    Public Const EPMA_APPRES = 2969
    Public Const EPMA_ABIPRES = 2970

    Public Const RAMA_PRES = 3048
    Public Const RAMA_PPRES = 3049
    Public Const RAMA_TPRES = 3050
    Public Const RAMA_APRES = 3051
    Public Const RAMA_TPPRES = 3052
    Public Const RAMA_APPRES = 3053
    Public Const RAMA_ABIPRES = 3054

    '-------------------------------
    ' sistemi di pagamenti non generalizzati nuova codifica 
    Public Const EPMA_TIPO_SIS = 3132
    Public Const EPMA_PUNTO = 3133
    Public Const EPMA_TIMEOUT_CRE = 3134
    Public Const EPMA_ABI_SIS = 3135
    Public Const EPMA_TIMEOUT_PRE = 3136
    Public Const EPMA_ABI_SIS_EXE = 3137
    Public Const EPMA_RESTO_MDB = 3138
    Public Const EPMA_CRED_MDB = 3139
    Public Const EPMA_CRED_CHI_MDB = 3140
    Public Const EPMA_ABI_MDB = 3141
    Public Const EPMA_LIV_TUB1 = 3142
    Public Const EPMA_TOK1 = 3147
    Public Const EPMA_EXAC = 3150
    Public Const RAMA_TIPO_SIS = 3151
    Public Const RAMA_PUNTO = 3152
    Public Const RAMA_TIMEOUT_CRE = 3153
    Public Const RAMA_ABI_SIS = 3154
    Public Const RAMA_TIMEOUT_PRE = 3155
    Public Const RAMA_ABI_SIS_EXE = 3156
    Public Const RAMA_RESTO_MDB = 3157
    Public Const RAMA_CRED_MDB = 3158
    Public Const RAMA_CRED_CHI_MDB = 3159
    Public Const RAMA_ABI_MDB = 3160
    Public Const RAMA_LIV_TUB1 = 3161
    Public Const RAMA_TOK1 = 3166
    Public Const RAMA_EXAC = 3169

    ''' <summary>
    ''' The coin and banknote tables start 16 apart in the two areas (3170/3186, 3204/3220), while
    ''' their enable entries are adjacent (3202/3203, 3236/3237).
    ''' </summary>
    Public Const EPMA_MONETA = 3170
    Public Const RAMA_MONETA = 3186
    '----------------
    Public Const EPMA_ABIMONETA = 3202
    Public Const RAMA_ABIMONETA = 3203
    '----------------
    Public Const EPMA_BANCONOTA = 3204
    Public Const RAMA_BANCONOTA = 3220
    '----------------
    Public Const EPMA_ABIBANCONOTE = 3236
    Public Const RAMA_ABIBANCONOTE = 3237

    '   prezzi di vendita
    Public Const EPMA_PREZ1 = 3238
    ''' <summary>
    ''' EPMA_ENASGETT has the same value as EPMA_ABI_SIS, and RAMA_ENASGETT the same as
    ''' RAMA_ABI_SIS, so each pair of names refers to one location. Editing one constant does not
    ''' move the other.
    ''' </summary>
    Public Const EPMA_ENASGETT = 3135
    Public Const RAMA_PREZ1 = 3288
    Public Const RAMA_ENASGETT = 3154
    ''' <summary>
    ''' The gaps between EPROM and RAM positions vary in this price group: 50 for PREZ1, 24 for
    ''' PREZZOSEL and PREZZOBRI, 12 for PREZZOPR and 70 for PREZZOST.
    ''' </summary>
    Public Const EPMA_PREZZOSEL = 3338
    Public Const RAMA_PREZZOSEL = 3362
    Public Const EPMA_PREZZOBRI = 3386
    Public Const RAMA_PREZZOBRI = 3410

    Public Const EPMA_PREZZOPR = 3434
    Public Const RAMA_PREZZOPR = 3446
    Public Const EPMA_PREZZOST = 4231
    Public Const RAMA_PREZZOST = 4301

    ''' <summary>
    ''' The discount groups also have varying gaps: 51 for SCONT1 (3458/3509), 50 for SCONT1KEY and
    ''' 12 for SCONTOPR.
    ''' </summary>
    Public Const EPMA_SCONT1 = 3458
    Public Const RAMA_SCONT1 = 3509
    '----------------------------
    Public Const EPMA_SCONT1KEY = 3560
    Public Const RAMA_SCONT1KEY = 3610
    '----------------------------
    Public Const EPMA_SCONTOPR = 3660
    Public Const RAMA_SCONTOPR = 3672
    '----------------------------
    Public Const EPMA_IMP_TOT = 3684
    Public Const EPMA_IMP_TOTC = 3685
    Public Const EPMA_IMP_TOTS = 3686
    Public Const EPMA_IMP_SCO = 3687
    Public Const EPMA_IMP_BRI = 3688
    Public Const EPMA_IMP_OVER = 3689

    Public Const EPMA_SCO_BIC = 3690
    Public Const EPMA_BAT_TOT = 3691
    Public Const EPMA_BAT_CS = 3692
    Public Const EPMA_BAT_C = 3693
    Public Const EPMA_BAT_S = 3694

    '-------------------------------------  battute zucchero e valutazione
    Public Const EPMA_IMP_TOTAZ = 3695
    Public Const EPMA_IMP_TOTCAZ = 3696
    Public Const EPMA_IMP_TOTSAZ = 3697
    Public Const EPMA_IMP_SCOAZ = 3698
    Public Const EPMA_IMP_BRIAZ = 3699
    Public Const EPMA_IMP_OVERAZ = 3700

    Public Const EPMA_SCO_BICAZ = 3701
    Public Const EPMA_BAT_TOTAZ = 3702
    Public Const EPMA_BAT_CSAZ = 3703
    Public Const EPMA_BAT_CAZ = 3704
    Public Const EPMA_BAT_SAZ = 3705

    '---------------------------------------------- battute nr. posizioni
    Public Const EPMA_BATTUTE_NA_S1 = 3706
    Public Const EPMA_BATTUTE_A_S1 = 3730
    Public Const EPMA_BATTUTE_NA_S2 = 4371
    Public Const EPMA_BATTUTE_A_S2 = 4441
    '----------------------------------------------
    ' prove+bricco
    Public Const EPMA_BATTUTEGRATIS_NA = 3802
    Public Const EPMA_BATTUTEGRATIS_A = 3803
    Public Const EPMA_BATTUTEGRATIS_NA_S1 = 3754
    Public Const EPMA_BATTUTEGRATIS_A_S1 = 3778
    Public Const EPMA_BATTUTEGRATIS_NA_S2 = 4511
    Public Const EPMA_BATTUTEGRATIS_A_S2 = 4581
    '---------------------------------------------- prova
    Public Const EPMA_BATTUTEPROVA_NA = 3828
    Public Const EPMA_BATTUTEPROVA_A = 3853
    Public Const EPMA_BATTUTEPROVA_NA_S1 = 3804
    Public Const EPMA_BATTUTEPROVA_A_S1 = 3829
    Public Const EPMA_BATTUTEPROVA_NA_S2 = 4651
    Public Const EPMA_BATTUTEPROVA_A_S2 = 4721
    '---------------------------------------------- bricco
    Public Const EPMA_BATTUTEBRICCO_NA = 3878
    Public Const EPMA_BATTUTEBRICCO_NA_S1 = 3854

    Public Const EPMA_BATTUTEBRICCO_A = 3903
    Public Const EPMA_BATTUTEBRICCO_A_S1 = 3879
    '----------------------------------------------  Prezzo e monete e banconote
    Public Const EPMA_BATTUTEPRE_NA_S1 = 3936
    Public Const EPMA_BATTUTEPRE_A_S1 = 3948
    Public Const EPMA_BATTUTEMON_NA_S1 = 3960
    Public Const EPMA_BATTUTEMON_A_S1 = 3976
    Public Const EPMA_BATTUTEBAN_NA_S1 = 3992
    Public Const EPMA_BATTUTEBAN_A_S1 = 4008

    ''' <summary>
    ''' The two audit lists start 16 apart. The entries from EVCONT to RIC_DEC pair each EPROM
    ''' position with the one right after it, except DEC and RIC_DEC, whose RAM partners are 4030
    ''' and 4031.
    ''' </summary>
    Public Const EPMA_AUDIT_NA = 3904
    Public Const EPMA_AUDIT_A = 3920
    Public Const EPMA_EVCONT = 4024
    Public Const RAMA_EVCONT = 4025
    Public Const EPMA_VALL = 4026
    Public Const RAMA_VALL = 4027
    Public Const EPMA_DEC = 4028
    Public Const EPMA_RIC_DEC = 4029
    Public Const RAMA_DEC = 4030
    Public Const RAMA_RIC_DEC = 4031

    ''' <summary>
    ''' PARPCOM and RPCOM have RAM positions only, declared next to each other at 4034 and 4035.
    ''' </summary>
    Public Const RAMA_PARPCOM = 4034
    Public Const RAMA_RPCOM = 4035

    Public Const EPMA_REINTEGRO = 4036
    Public Const RAMA_REINTEGRO = 4037
    Public Const EPMA_TCAL2 = 4038
    Public Const RAMA_TCAL2 = 4039

    ''' <summary>
    ''' These RAM-only test positions fill 4867 to 4874 without gaps. RAMA_CMDTEST at 4881 sits
    ''' apart from them, just below the EPROM time slot 3 entries.
    ''' </summary>
    Public Const RAMA_CAL2 = 4040
    Public Const RAMA_REALPCFLO = 4041
    Public Const RAMA_IN_TEST = 4867
    Public Const RAMA_OUT_TEST_R = 4868
    Public Const RAMA_OUT_TEST_W = 4869
    Public Const RAMA_OUT_TEST_GETT = 4870
    Public Const RAMA_IO_TEMPC1 = 4871
    Public Const RAMA_IO_TEMPC2 = 4872
    Public Const RAMA_IO_STARTSTOP = 4873
    Public Const RAMA_IO_TIMEOUTTEST = 4874
    Public Const RAMA_CMDTEST = 4881

End Module
