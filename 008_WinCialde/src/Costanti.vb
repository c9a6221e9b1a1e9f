' Fixes, as compile-time Integer constants, the numeric addresses of named entries in two address
' families, EPMA_ and RAMA_, plus seven CKMA_ addresses, the CodiceScheda, Versione, Revisione and
' CodiceCliente numbers, bit masks and the bounds of four address ranges. Most entries exist as an
' EPMA_ and RAMA_ pair, and the distance between the two changes from group to group, so a partner
' address must be looked up rather than computed. Groups are packed end to end, so the distance
' from one constant to the next higher one is the room that entry has; moving or widening an entry
' shifts nothing else, and overlaps must be checked by hand. The only mutable state is cRev. With
' Option Strict Off these Integer values convert implicitly when assigned to narrower types, so an
' out-of-range narrowing fails at run time, not at compile time.
Option Explicit On
Option Strict Off
Imports VB = Microsoft.VisualBasic
Module Costanti
''' <summary>
''' Both bases are zero, so adding either to an address below leaves it unchanged; the EPMA_ and
''' RAMA_ values are absolute numbers in one shared numbering.
''' </summary>
Public Const EPMA As Integer = 0 'ind memoria Epromma
Public Const RAMA As Integer = 0 'ind memoria Ramma
''' <summary>
''' The only variable in the module: a shared Byte, so it holds 0 to 255, starts at 0 until some
''' code assigns it, and is visible to every form and module of the project.
''' </summary>
Public cRev As Byte


''' <summary>
''' BASETIME is one second as a fraction of a day (1/86400), the unit of the VB Date type; for
''' example STEPTIME * BASETIME = 4/86400 day, which is four seconds.
''' </summary>
Public Const STEPTIME As Integer = 4
Public Const BASETIME As Double = 1 / 86400

'Codice Scheda e Versione
Public Const CodiceScheda As Integer = &H14B
''' <summary>
''' CodiceScheda above is &amp;H14B, 331 in decimal; changing any of these four values needs a
''' rebuild, since Const values are compiled into every place that uses them.
''' </summary>
Public Const Versione As Integer = 1
Public Const Revisione As Integer = 0
Public Const CodiceCliente As Integer = 18

'****************************************
'IND RAMMA
Public Const RAMA_TIPOS1 As Integer = 1
''' <summary>
''' RAMA_TIPOS1 to RAMA_TIPOS3 take addresses 1 to 3 and have no EPMA_ counterpart in this module.
''' </summary>
Public Const RAMA_TIPOS2 As Integer = 2
Public Const RAMA_TIPOS3 As Integer = 3
''' <summary>
''' Declared apart from its group, RAMA_RPUNTO at 50 sits between RAMA_TIPOGETT at 49 and
''' RAMA_TOUTCRED at 51 and keeps the +19 offset from EPMA_RPUNTO at 31.
''' </summary>
Public Const RAMA_RPUNTO As Integer = 50

''' <summary>
''' EPMA_PREZ1 at 136 and RAMA_PREZ1 at 186 are 50 apart, giving each up to 50 addresses; the same
''' step reaches EPMA_SCONT1 at 236.
''' </summary>
Public Const EPMA_PREZ1 As Integer = 136
''' <summary>
''' EPMA_ENASGETT at 33 and RAMA_ENASGETT at 52 fill the one-address holes in the two runs below (32
''' to 34 and 51 to 53), again with an offset of 19.
''' </summary>
Public Const EPMA_ENASGETT As Integer = 33

Public Const RAMA_PREZ1 As Integer = 186
Public Const RAMA_ENASGETT As Integer = 52
'****************************************
'IND EPROMMA E RAMMA
Public Const EPMA_TIPOGETT As Integer = 30
''' <summary>
''' In this group each RAMA_ address is its EPMA_ twin plus 19: EPMA_TIPOGETT 30 maps to
''' RAMA_TIPOGETT 49, and EPMA_VALTKMDB 46 to RAMA_VALTKMDB 65.
''' </summary>
Public Const EPMA_RPUNTO As Integer = 31
Public Const EPMA_TOUTCRED As Integer = 32
Public Const EPMA_TOUTPREZ As Integer = 34
Public Const EPMA_TABLEPRICE As Integer = 35
Public Const EPMA_ENAEXE As Integer = 36
Public Const EPMA_RMAXMDB As Integer = 37
Public Const EPMA_CMAXMMDB As Integer = 38
Public Const EPMA_CMAXCHMDB As Integer = 39
Public Const EPMA_ENAMDB As Integer = 40
''' <summary>
''' EPMA_LIVMIN at 41 is followed by EPMA_VALTKMDB at 46, leaving 41 to 45 for it; RAMA_LIVMIN has
''' the same five-address span, 60 to 64.
''' </summary>
Public Const EPMA_LIVMIN As Integer = 41
Public Const EPMA_VALTKMDB As Integer = 46

Public Const RAMA_TIPOGETT As Integer = 49
Public Const RAMA_TOUTCRED As Integer = 51
Public Const RAMA_TOUTPREZ As Integer = 53
Public Const RAMA_TABLEPRICE As Integer = 54
Public Const RAMA_ENAEXE As Integer = 55
Public Const RAMA_RMAXMDB As Integer = 56
Public Const RAMA_CMAXMMDB As Integer = 57
Public Const RAMA_CMAXCHMDB As Integer = 58
Public Const RAMA_ENAMDB As Integer = 59
Public Const RAMA_LIVMIN As Integer = 60
Public Const RAMA_VALTKMDB As Integer = 65

'-----------------------------------------------------------------
Public Const EPMA_ENBGEN As Integer = 860 ' vettore n. 10
''' <summary>
''' The vector blocks from here on are spaced 60 apart whatever their trailing element count: 860 +
''' 60 = 920 for EPMA_ENUMBRIC, and the last, EPMA_REF6E3 at 6200, ends where EPMA_GECAL1S1 starts
''' at 6260.
''' </summary>
Public Const EPMA_ENUMBRIC As Integer = 920 ' vettore n. 10
''' <summary>
''' Declared with 60 elements, EPMA_TIMEZE exactly fills its slot from 980 to 1039, leaving no spare
''' address before EPMA_EPN1EVB at 1040.
''' </summary>
Public Const EPMA_TIMEZE As Integer = 980 ' vettore n. 60

''' <summary>
''' Each EVB group holds five blocks (N, T, R, TMX, RM) of 60, so the three groups start 300 apart:
''' 1040, 1340 and 1640, and 1640 + 300 = 1940 is EPMA_EPTS11E.
''' </summary>
Public Const EPMA_EPN1EVB As Integer = 1040 ' vettore n. 10
Public Const EPMA_EPT1EVB As Integer = 1100 ' vettore n. 10
Public Const EPMA_EPR1EVB As Integer = 1160 ' vettore n. 10
Public Const EPMA_EPTMX1EVB As Integer = 1220 ' vettore n. 10
Public Const EPMA_EPRM1EB As Integer = 1280 ' vettore n. 10

Public Const EPMA_EPN2EVB As Integer = 1340 ' vettore n. 10
Public Const EPMA_EPT2EVB As Integer = 1400 ' vettore n. 10
Public Const EPMA_EPR2EVB As Integer = 1460 ' vettore n. 10
Public Const EPMA_EPTMX2EVB As Integer = 1520 ' vettore n. 10
Public Const EPMA_EPRM2EB As Integer = 1580 ' vettore n. 10

Public Const EPMA_EPN3EVB As Integer = 1640 ' vettore n. 10
Public Const EPMA_EPT3EVB As Integer = 1700 ' vettore n. 10
Public Const EPMA_EPR3EVB As Integer = 1760 ' vettore n. 10
Public Const EPMA_EPTMX3EVB As Integer = 1820 ' vettore n. 10
Public Const EPMA_EPRM3EB As Integer = 1880 ' vettore n. 10

''' <summary>
''' These nine groups have four blocks each (EPT, EPR, TON, TOFF), so each starts 240 after the
''' previous, from 1940 to 3860, and 3860 + 240 = 4100 is EPMA_TEF1E1. The first digit after S
''' changes fastest: S11, S21, S31, then S12.
''' </summary>
Public Const EPMA_EPTS11E As Integer = 1940 ' vettore n. 10
Public Const EPMA_EPRS11E As Integer = 2000 ' vettore n. 10
Public Const EPMA_TONS11E As Integer = 2060 ' vettore n. 10
Public Const EPMA_TOFFS11E As Integer = 2120 ' vettore n. 10

Public Const EPMA_EPTS21E As Integer = 2180 ' vettore n. 10
Public Const EPMA_EPRS21E As Integer = 2240 ' vettore n. 10
Public Const EPMA_TONS21E As Integer = 2300 ' vettore n. 10
Public Const EPMA_TOFFS21E As Integer = 2360 ' vettore n. 10

Public Const EPMA_EPTS31E As Integer = 2420 ' vettore n. 10
Public Const EPMA_EPRS31E As Integer = 2480 ' vettore n. 10
Public Const EPMA_TONS31E As Integer = 2540 ' vettore n. 10
Public Const EPMA_TOFFS31E As Integer = 2600 ' vettore n. 10

Public Const EPMA_EPTS12E As Integer = 2660 ' vettore n. 10
Public Const EPMA_EPRS12E As Integer = 2720 ' vettore n. 10
Public Const EPMA_TONS12E As Integer = 2780 ' vettore n. 10
Public Const EPMA_TOFFS12E As Integer = 2840 ' vettore n. 10

Public Const EPMA_EPTS22E As Integer = 2900 ' vettore n. 10
Public Const EPMA_EPRS22E As Integer = 2960 ' vettore n. 10
Public Const EPMA_TONS22E As Integer = 3020 ' vettore n. 10
Public Const EPMA_TOFFS22E As Integer = 3080 ' vettore n. 10

Public Const EPMA_EPTS32E As Integer = 3140 ' vettore n. 10
Public Const EPMA_EPRS32E As Integer = 3200 ' vettore n. 10
Public Const EPMA_TONS32E As Integer = 3260 ' vettore n. 10
Public Const EPMA_TOFFS32E As Integer = 3320 ' vettore n. 10

Public Const EPMA_EPTS13E As Integer = 3380 ' vettore n. 10
Public Const EPMA_EPRS13E As Integer = 3440 ' vettore n. 10
Public Const EPMA_TONS13E As Integer = 3500 ' vettore n. 10
Public Const EPMA_TOFFS13E As Integer = 3560 ' vettore n. 10

Public Const EPMA_EPTS23E As Integer = 3620 ' vettore n. 10
Public Const EPMA_EPRS23E As Integer = 3680 ' vettore n. 10
Public Const EPMA_TONS23E As Integer = 3740 ' vettore n. 10
Public Const EPMA_TOFFS23E As Integer = 3800 ' vettore n. 10

Public Const EPMA_EPTS33E As Integer = 3860 ' vettore n. 10
Public Const EPMA_EPRS33E As Integer = 3920 ' vettore n. 10
Public Const EPMA_TONS33E As Integer = 3980 ' vettore n. 10
Public Const EPMA_TOFFS33E As Integer = 4040 ' vettore n. 10

''' <summary>
''' Each E group is twelve blocks alternating TEF and REF for indices 1 to 6, so the three groups
''' are 720 apart: 4100, 4820 and 5540.
''' </summary>
Public Const EPMA_TEF1E1 As Integer = 4100 ' vettore n. 10
Public Const EPMA_REF1E1 As Integer = 4160 ' vettore n. 10
Public Const EPMA_TEF2E1 As Integer = 4220 ' vettore n. 10
Public Const EPMA_REF2E1 As Integer = 4280 ' vettore n. 10
Public Const EPMA_TEF3E1 As Integer = 4340 ' vettore n. 10
Public Const EPMA_REF3E1 As Integer = 4400 ' vettore n. 10
Public Const EPMA_TEF4E1 As Integer = 4460 ' vettore n. 10
Public Const EPMA_REF4E1 As Integer = 4520 ' vettore n. 10
Public Const EPMA_TEF5E1 As Integer = 4580 ' vettore n. 10
Public Const EPMA_REF5E1 As Integer = 4640 ' vettore n. 10
Public Const EPMA_TEF6E1 As Integer = 4700 ' vettore n. 10
Public Const EPMA_REF6E1 As Integer = 4760 ' vettore n. 10

Public Const EPMA_TEF1E2 As Integer = 4820 ' vettore n. 10
Public Const EPMA_REF1E2 As Integer = 4880 ' vettore n. 10
Public Const EPMA_TEF2E2 As Integer = 4940 ' vettore n. 10
Public Const EPMA_REF2E2 As Integer = 5000 ' vettore n. 10
Public Const EPMA_TEF3E2 As Integer = 5060 ' vettore n. 10
Public Const EPMA_REF3E2 As Integer = 5120 ' vettore n. 10
Public Const EPMA_TEF4E2 As Integer = 5180 ' vettore n. 10
Public Const EPMA_REF4E2 As Integer = 5240 ' vettore n. 10
Public Const EPMA_TEF5E2 As Integer = 5300 ' vettore n. 10
Public Const EPMA_REF5E2 As Integer = 5360 ' vettore n. 10
Public Const EPMA_TEF6E2 As Integer = 5420 ' vettore n. 10
Public Const EPMA_REF6E2 As Integer = 5480 ' vettore n. 10

Public Const EPMA_TEF1E3 As Integer = 5540 ' vettore n. 10
Public Const EPMA_REF1E3 As Integer = 5600 ' vettore n. 10
Public Const EPMA_TEF2E3 As Integer = 5660 ' vettore n. 10
Public Const EPMA_REF2E3 As Integer = 5720 ' vettore n. 10
Public Const EPMA_TEF3E3 As Integer = 5780 ' vettore n. 10
Public Const EPMA_REF3E3 As Integer = 5840 ' vettore n. 10
Public Const EPMA_TEF4E3 As Integer = 5900 ' vettore n. 10
Public Const EPMA_REF4E3 As Integer = 5960 ' vettore n. 10
Public Const EPMA_TEF5E3 As Integer = 6020 ' vettore n. 10
Public Const EPMA_REF5E3 As Integer = 6080 ' vettore n. 10
Public Const EPMA_TEF6E3 As Integer = 6140 ' vettore n. 10
Public Const EPMA_REF6E3 As Integer = 6200 ' vettore n. 10

''' <summary>
''' Listed here but placed far higher: EPMA_CODBEV at 8567 is 100 after EPMA_EXTRATEMPO3 at 8467,
''' and EPMA_CODSPIR at 8627 has 60 addresses up to EPMA_IMPTOT_NA at 8687.
''' </summary>
Public Const EPMA_CODSPIR As Integer = 8627
Public Const EPMA_CODBEV As Integer = 8567

'-----------------------------------------------------------------
'INDIRIZZI SOLO PER MEMORIA EPROMMA
Public Const EPMA_GECAL1S1 As Integer = 6260
''' <summary>
''' Single-address EPMA_ entries from 6260 to 6310, except EPMA_MIXEVS1 and the three EPMA_POLnEVS1
''' entries, which take ten addresses each (6269, 6279, 6289, 6299) before EPMA_TIMSTAS1 at 6309.
''' </summary>
Public Const EPMA_GECAL2S1 As Integer = 6261
Public Const EPMA_ABIMACC1S1 As Integer = 6262
Public Const EPMA_NUMBRIC As Integer = 6263
Public Const EPMA_TYPEGEST As Integer = 6264
Public Const EPMA_ES1NEV As Integer = 6265
Public Const EPMA_NFIMXS1 As Integer = 6266
Public Const EPMA_NFIPOS1 As Integer = 6267
Public Const EPMA_NFIZUCS1 As Integer = 6268
Public Const EPMA_MIXEVS1 As Integer = 6269
Public Const EPMA_POL1EVS1 As Integer = 6279
Public Const EPMA_POL2EVS1 As Integer = 6289
Public Const EPMA_POL3EVS1 As Integer = 6299
Public Const EPMA_TIMSTAS1 As Integer = 6309
Public Const EPMA_TIMOFFS1 As Integer = 6310
''' <summary>
''' EPMA_NCIALDE at 6362 comes right after RAMA_TIMOFFS1 at 6361, so the two families interleave
''' here; EPMA_TUBOCIALDA at 6363 has twelve addresses before RAMA_NCIALDE at 6375.
''' </summary>
Public Const EPMA_NCIALDE As Integer = 6362
Public Const EPMA_TUBOCIALDA As Integer = 6363
Public Const EPMA_TIMESTOPEV As Integer = 6592
'-----------------------------------------------------------------
'INDIRIZZI SOLO PER MEMORIA RAMMA
Public Const RAMA_GECAL1S1 As Integer = 6311
''' <summary>
''' This RAMA_ run mirrors the EPMA_ run above with every address plus 51: EPMA_GECAL1S1 6260 maps
''' to 6311 and EPMA_TIMOFFS1 6310 to 6361. NCIALDE and TUBOCIALDA use +13 instead, and TIMESTOPEV
''' +8.
''' </summary>
Public Const RAMA_GECAL2S1 As Integer = 6312
Public Const RAMA_ABIMACC1S1 As Integer = 6313
Public Const RAMA_NUMBRIC As Integer = 6314
Public Const RAMA_TYPEGEST As Integer = 6315
Public Const RAMA_ES1NEV As Integer = 6316
Public Const RAMA_NFIMXS1 As Integer = 6317
Public Const RAMA_NFIPOS1 As Integer = 6318
Public Const RAMA_NFIZUCS1 As Integer = 6319
Public Const RAMA_MIXEVS1 As Integer = 6320
Public Const RAMA_POL1EVS1 As Integer = 6330
Public Const RAMA_POL2EVS1 As Integer = 6340
Public Const RAMA_POL3EVS1 As Integer = 6350
Public Const RAMA_TIMSTAS1 As Integer = 6360
Public Const RAMA_TIMOFFS1 As Integer = 6361
Public Const RAMA_NCIALDE As Integer = 6375
Public Const RAMA_TUBOCIALDA As Integer = 6376
Public Const RAMA_TIMESTOPEV As Integer = 6600

'-----------------------------------------------------------------
'INDIRIZZI SOLO PER MEMORIA EPROMMA
Public Const EPMA_SETCODSPS2_1 As Integer = 6388
''' <summary>
''' Ten entries per set, ten addresses each: EPMA_SETCODSPS2_n = 6378 + 10 × n, so n = 4 gives 6418;
''' the S3 set keeps the stride, EPMA_SETCODSPS3_n = 6478 + 10 × n, ending at 6578, ten below
''' EPMA_COOLINGS2.
''' </summary>
Public Const EPMA_SETCODSPS2_2 As Integer = 6398
Public Const EPMA_SETCODSPS2_3 As Integer = 6408
Public Const EPMA_SETCODSPS2_4 As Integer = 6418
Public Const EPMA_SETCODSPS2_5 As Integer = 6428
Public Const EPMA_SETCODSPS2_6 As Integer = 6438
Public Const EPMA_SETCODSPS2_7 As Integer = 6448
Public Const EPMA_SETCODSPS2_8 As Integer = 6458
Public Const EPMA_SETCODSPS2_9 As Integer = 6468
Public Const EPMA_SETCODSPS2_10 As Integer = 6478

Public Const EPMA_SETCODSPS3_1 As Integer = 6488
Public Const EPMA_SETCODSPS3_2 As Integer = 6498
Public Const EPMA_SETCODSPS3_3 As Integer = 6508
Public Const EPMA_SETCODSPS3_4 As Integer = 6518
Public Const EPMA_SETCODSPS3_5 As Integer = 6528
Public Const EPMA_SETCODSPS3_6 As Integer = 6538
Public Const EPMA_SETCODSPS3_7 As Integer = 6548
Public Const EPMA_SETCODSPS3_8 As Integer = 6558
Public Const EPMA_SETCODSPS3_9 As Integer = 6568
Public Const EPMA_SETCODSPS3_10 As Integer = 6578

Public Const EPMA_COOLINGS2 As Integer = 6588
Public Const EPMA_COOLINGS3 As Integer = 6589

Public Const RAMA_COOLINGS2 As Integer = 6590
Public Const RAMA_COOLINGS3 As Integer = 6591
'-----------------------------------------------------------------

Public Const EPMA_TIPOMACCHINA As Integer = 6608
''' <summary>
''' The EPMA_ run 6608 to 6611 and the RAMA_ run 6619 to 6622 are eleven apart, which leaves 6611 to
''' 6618 for EPMA_SPEEDMOT and 6622 to 6629 for RAMA_SPEEDMOT.
''' </summary>
Public Const EPMA_TIPOTASTIERA As Integer = 6609
Public Const EPMA_ABILGEN As Integer = 6610
Public Const EPMA_SPEEDMOT As Integer = 6611

Public Const RAMA_TIPOMACCHINA As Integer = 6619
Public Const RAMA_TIPOTASTIERA As Integer = 6620
Public Const RAMA_ABILGEN As Integer = 6621
Public Const RAMA_SPEEDMOT As Integer = 6622
'------------------------------------------------------

'POSIZIONE SONDE 3 NON MODIFICARE INDIRIZZI

Public Const EPMA_NSONDES2 As Integer = 6741
''' <summary>
''' Each RAMA_ entry of this group is its EPMA_ twin plus 4; the eight addresses 6741 to 6748 are
''' contiguous, with EPMA_MINI1 starting at 6749 right after.
''' </summary>
Public Const EPMA_DISABLES2 As Integer = 6742
Public Const EPMA_NSONDES3 As Integer = 6743
Public Const EPMA_DISABLES3 As Integer = 6744

Public Const RAMA_NSONDES2 As Integer = 6745
Public Const RAMA_DISABLES2 As Integer = 6746
Public Const RAMA_NSONDES3 As Integer = 6747
Public Const RAMA_DISABLES3 As Integer = 6748

''' <summary>
''' These four take 10397 to 10400, between RAMA_TEMPVEGAB at 10396 and RAMA_TEMPINVPIAT at 10401,
''' so none of them has spare room.
''' </summary>
Public Const EPMA_IMPENCP1 As Integer = 10397
Public Const EPMA_IMPENCP2 As Integer = 10398
Public Const RAMA_IMPENCP1 As Integer = 10399
Public Const RAMA_IMPENCP2 As Integer = 10400

''' <summary>
''' EPMA_PASSWORD and RAMA_PASSWORD each get six addresses, 6630 to 6635 and 6636 to 6641, before
''' EPMA_MONETA at 6642.
''' </summary>
Public Const EPMA_PASSWORD As Integer = 6630
Public Const RAMA_PASSWORD As Integer = 6636
''' <summary>
''' MONETA and BANCONOTA get sixteen addresses per family (EPMA_MONETA 6642 to 6657, RAMA_MONETA
''' 6658 to 6673), each pair followed by one ABI address per family; the last, at 6708 and 6709,
''' ends just before EPMA_MMASTER.
''' </summary>
Public Const EPMA_MONETA As Integer = 6642
Public Const RAMA_MONETA As Integer = 6658
Public Const EPMA_ABIMONETA As Integer = 6674
Public Const RAMA_ABIMONETA As Integer = 6675
Public Const EPMA_BANCONOTA As Integer = 6676
Public Const RAMA_BANCONOTA As Integer = 6692
Public Const EPMA_ABIBANCONOTE As Integer = 6708
Public Const RAMA_ABIBANCONOTE As Integer = 6709

 
''' <summary>
''' These blocks alternate families: 236, 288, 340 and 390, giving widths of 52, 52, 50 and 50 up to
''' EPMA_PRES at 440.
''' </summary>
Public Const EPMA_SCONT1 As Integer = 236
Public Const RAMA_SCONT1 As Integer = 288
Public Const EPMA_SCONT1KEY As Integer = 340
Public Const RAMA_SCONT1KEY As Integer = 390

''' <summary>
''' Seven EPMA_ blocks then seven RAMA_ blocks, all 30 apart; RAMA_ = EPMA_ + 210, so EPMA_ABIPRES
''' 620 pairs with RAMA_ABIPRES 830, and 830 + 30 = 860 reaches EPMA_ENBGEN.
''' </summary>
Public Const EPMA_PRES As Integer = 440
Public Const EPMA_PPRES As Integer = 470
Public Const EPMA_TPRES As Integer = 500
Public Const EPMA_APRES As Integer = 530
Public Const EPMA_TPPRES As Integer = 560
Public Const EPMA_APPRES As Integer = 590
Public Const EPMA_ABIPRES As Integer = 620

Public Const RAMA_PRES As Integer = 650
Public Const RAMA_PPRES As Integer = 680
Public Const RAMA_TPRES As Integer = 710
Public Const RAMA_APRES As Integer = 740
Public Const RAMA_TPPRES As Integer = 770
Public Const RAMA_APPRES As Integer = 800
Public Const RAMA_ABIPRES As Integer = 830

''' <summary>
''' In this group each RAMA_ entry is its EPMA_ twin plus 11, for example EPMA_ABISLAVE3 6720 and
''' RAMA_ABISLAVE3 6731.
''' </summary>
Public Const EPMA_MMASTER As Integer = 6710
Public Const EPMA_MSLAVE2 As Integer = 6711
Public Const EPMA_MSLAVE3 As Integer = 6712
Public Const EPMA_NLOC As Integer = 6713
Public Const EPMA_NCLI As Integer = 6714
Public Const EPMA_LINGUA As Integer = 6715
Public Const EPMA_CCODE As Integer = 6716
Public Const EPMA_ABIMASTER As Integer = 6717
Public Const EPMA_EVADTS As Integer = 6718
Public Const EPMA_ABISLAVE2 As Integer = 6719
Public Const EPMA_ABISLAVE3 As Integer = 6720

Public Const RAMA_MMASTER As Integer = 6721
Public Const RAMA_MSLAVE2 As Integer = 6722
Public Const RAMA_MSLAVE3 As Integer = 6723
Public Const RAMA_NLOC As Integer = 6724
Public Const RAMA_NCLI As Integer = 6725
Public Const RAMA_LINGUA As Integer = 6726
Public Const RAMA_CCODE As Integer = 6727
Public Const RAMA_ABIMASTER As Integer = 6728
Public Const RAMA_EVADTS As Integer = 6729
Public Const RAMA_ABISLAVE2 As Integer = 6730
Public Const RAMA_ABISLAVE3 As Integer = 6731

''' <summary>
''' EPMA_NOMELING1 has nine addresses, 6732 to 6740, before EPMA_NSONDES2 at 6741.
''' </summary>
Public Const EPMA_NOMELING1 As Integer = 6732

''' <summary>
''' These entries run 6749 to 6773 for EPMA_ and 6774 to 6798 for RAMA_, so each RAMA_ twin is the
''' EPMA_ one plus 25, for example EPMA_ENAOR 6765 and RAMA_ENAOR 6790; within each group of four
''' the MIN address precedes the ORA address.
''' </summary>
Public Const EPMA_MINI1 As Integer = 6749
Public Const EPMA_ORAI1 As Integer = 6750
Public Const EPMA_MINF1 As Integer = 6751
Public Const EPMA_ORAF1 As Integer = 6752

Public Const EPMA_MINI2 As Integer = 6753
Public Const EPMA_ORAI2 As Integer = 6754
Public Const EPMA_MINF2 As Integer = 6755
Public Const EPMA_ORAF2 As Integer = 6756

Public Const EPMA_MINIL1 As Integer = 6757
Public Const EPMA_ORAIL1 As Integer = 6758
Public Const EPMA_MINIL2 As Integer = 6759
Public Const EPMA_ORAIL2 As Integer = 6760
Public Const EPMA_MINIL3 As Integer = 6761
Public Const EPMA_ORAIL3 As Integer = 6762
Public Const EPMA_MINIL4 As Integer = 6763
Public Const EPMA_ORAIL4 As Integer = 6764
Public Const EPMA_ENAOR As Integer = 6765

Public Const EPMA_MINI1TB As Integer = 6766
Public Const EPMA_ORAI1TB As Integer = 6767
Public Const EPMA_MINF1TB As Integer = 6768
Public Const EPMA_ORAF1TB As Integer = 6769

Public Const EPMA_MINI2TB As Integer = 6770
Public Const EPMA_ORAI2TB As Integer = 6771
Public Const EPMA_MINF2TB As Integer = 6772
Public Const EPMA_ORAF2TB As Integer = 6773

'indirizzi sola ramma

Public Const RAMA_MINI1 As Integer = 6774
Public Const RAMA_ORAI1 As Integer = 6775
Public Const RAMA_MINF1 As Integer = 6776
Public Const RAMA_ORAF1 As Integer = 6777
Public Const RAMA_MINI2 As Integer = 6778
Public Const RAMA_ORAI2 As Integer = 6779
Public Const RAMA_MINF2 As Integer = 6780
Public Const RAMA_ORAF2 As Integer = 6781

Public Const RAMA_MINIL1 As Integer = 6782
Public Const RAMA_ORAIL1 As Integer = 6783
Public Const RAMA_MINIL2 As Integer = 6784
Public Const RAMA_ORAIL2 As Integer = 6785
Public Const RAMA_MINIL3 As Integer = 6786
Public Const RAMA_ORAIL3 As Integer = 6787
Public Const RAMA_MINIL4 As Integer = 6788
Public Const RAMA_ORAIL4 As Integer = 6789
Public Const RAMA_ENAOR As Integer = 6790

Public Const RAMA_MINI1TB As Integer = 6791
Public Const RAMA_ORAI1TB As Integer = 6792
Public Const RAMA_MINF1TB As Integer = 6793
Public Const RAMA_ORAF1TB As Integer = 6794

Public Const RAMA_MINI2TB As Integer = 6795
Public Const RAMA_ORAI2TB As Integer = 6796
Public Const RAMA_MINF2TB As Integer = 6797
Public Const RAMA_ORAF2TB As Integer = 6798

''' <summary>
''' RAMA_RPCFLO has no EPMA_ counterpart in this module and sits alone between the RAMA_ run above
''' and the CKMA_ run.
''' </summary>
Public Const RAMA_RPCFLO As Integer = 6799

''' <summary>
''' The CKMA_ addresses run SECOND, HOUR, MINUTE, DAY, MONTH, YEAR, DAYWEEK from 6800 to 6806, so
''' code stepping through them in sequence meets HOUR before MINUTE.
''' </summary>
Public Const CKMA_SECOND As Integer = 6800
Public Const CKMA_HOUR As Integer = 6801
Public Const CKMA_MINUTE As Integer = 6802
Public Const CKMA_DAY As Integer = 6803
Public Const CKMA_MONTH As Integer = 6804
Public Const CKMA_YEAR As Integer = 6805
Public Const CKMA_DAYWEEK As Integer = 6806

''' <summary>
''' Each RAMA_ twin here is the EPMA_ one plus 18 (EPMA_ABITEMP 6807, RAMA_ABITEMP 6825). Address
''' 6829, where that offset would put the twin of EPMA_TEMPS2, has no name in this module;
''' RAMA_TEMPS2 is 10229 in the run further down.
''' </summary>
Public Const EPMA_ABITEMP As Integer = 6807
Public Const EPMA_TEMPCIALDE As Integer = 6808
Public Const EPMA_TEMPCALDO As Integer = 6809
Public Const EPMA_TEMPFREDDO As Integer = 6810

Public Const EPMA_TEMPS2 As Integer = 6811
Public Const EPMA_OFFSETS2 As Integer = 6812
Public Const EPMA_DTEMPS2 As Integer = 6813
Public Const EPMA_DSICUS2 As Integer = 6814
Public Const EPMA_TSICUS2 As Integer = 6815
Public Const EPMA_SBRINADS2 As Integer = 6816
Public Const EPMA_SBRINAXS2 As Integer = 6817

Public Const EPMA_TEMPS3 As Integer = 6818
Public Const EPMA_OFFSETS3 As Integer = 6819
Public Const EPMA_DTEMPS3 As Integer = 6820
Public Const EPMA_DSICUS3 As Integer = 6821
Public Const EPMA_TSICUS3 As Integer = 6822
Public Const EPMA_SBRINADS3 As Integer = 6823
Public Const EPMA_SBRINAXS3 As Integer = 6824

Public Const RAMA_ABITEMP As Integer = 6825
Public Const RAMA_TEMPCIALDE As Integer = 6826
Public Const RAMA_TEMPCALDO As Integer = 6827
Public Const RAMA_TEMPFREDDO As Integer = 6828

Public Const RAMA_OFFSETS2 As Integer = 6830
Public Const RAMA_DTEMPS2 As Integer = 6831
Public Const RAMA_DSICUS2 As Integer = 6832
Public Const RAMA_TSICUS2 As Integer = 6833
Public Const RAMA_SBRINADS2 As Integer = 6834
Public Const RAMA_SBRINAXS2 As Integer = 6835

Public Const RAMA_TEMPS3 As Integer = 6836
Public Const RAMA_OFFSETS3 As Integer = 6837
Public Const RAMA_DTEMPS3 As Integer = 6838
Public Const RAMA_DSICUS3 As Integer = 6839
Public Const RAMA_TSICUS3 As Integer = 6840
Public Const RAMA_SBRINADS3 As Integer = 6841
Public Const RAMA_SBRINAXS3 As Integer = 6842

''' <summary>
''' In this group each RAMA_ address is its EPMA_ twin plus 31, for example EPMA_TIMEPOMP 6844 and
''' RAMA_TIMEPOMP 6875; EPMA_TIMEEVP at 6843, declared further down, opens the EPMA_ run.
''' </summary>
Public Const EPMA_TIMEPOMP As Integer = 6844
Public Const EPMA_TIMEOUTC As Integer = 6845
Public Const EPMA_TIMEOUTPMP As Integer = 6846
Public Const EPMA_TIMEOUTP As Integer = 6847
Public Const EPMA_TIMEOUTT As Integer = 6848
Public Const EPMA_TIMELAV As Integer = 6849

Public Const EPMA_TIMEOUTMS2 As Integer = 6850
Public Const EPMA_TIMERS2 As Integer = 6851
Public Const EPMA_TIMESS2 As Integer = 6852
Public Const EPMA_TIMESESS2 As Integer = 6853
''' <summary>
''' EPMA_TENTATIVOS2 at 6854 and EPMA_TENTATIVOS3 at 6866 are each followed by an eight-address gap
''' (6855 to 6861, 6867 to 6873), and their RAMA_ twins repeat that spacing.
''' </summary>
Public Const EPMA_TENTATIVOS2 As Integer = 6854

Public Const EPMA_TIMEOUTMS3 As Integer = 6862
Public Const EPMA_TIMERS3 As Integer = 6863
Public Const EPMA_TIMESS3 As Integer = 6864
Public Const EPMA_TIMESESS3 As Integer = 6865
Public Const EPMA_TENTATIVOS3 As Integer = 6866


Public Const RAMA_TIMEEVP As Integer = 6874
Public Const RAMA_TIMEPOMP As Integer = 6875
Public Const RAMA_TIMEOUTC As Integer = 6876
Public Const RAMA_TIMEOUTPMP As Integer = 6877
Public Const RAMA_TIMEOUTP As Integer = 6878
Public Const RAMA_TIMEOUTT As Integer = 6879
Public Const RAMA_TIMELAV As Integer = 6880

Public Const RAMA_TIMEOUTMS2 As Integer = 6881
Public Const RAMA_TIMERS2 As Integer = 6882
Public Const RAMA_TIMESS2 As Integer = 6883
Public Const RAMA_TIMESESS2 As Integer = 6884
Public Const RAMA_TENTATIVOS2 As Integer = 6885

Public Const RAMA_TIMEOUTMS3 As Integer = 6893
Public Const RAMA_TIMERS3 As Integer = 6894
Public Const RAMA_TIMESS3 As Integer = 6895
Public Const RAMA_TIMESESS3 As Integer = 6896
Public Const RAMA_TENTATIVOS3 As Integer = 6897

''' <summary>
''' These four entries are twelve addresses apart, so each holds up to twelve entries, covering 6905
''' to 6952.
''' </summary>
Public Const EPMA_PREZZOPR As Integer = 6905
Public Const RAMA_PREZZOPR As Integer = 6917
Public Const EPMA_SCONTOPR As Integer = 6929
Public Const RAMA_SCONTOPR As Integer = 6941

''' <summary>
''' Sixty addresses per block for the SEL and BRI pairs (6953, 7013, 7073, 7133) and a hundred per
''' block for the SETS2 and SETS3 pairs (7193 to 7493), ending where EPMA_NMESR1 starts at 7593.
''' </summary>
Public Const EPMA_PREZZOSEL As Integer = 6953
Public Const RAMA_PREZZOSEL As Integer = 7013
Public Const EPMA_PREZZOBRI As Integer = 7073
Public Const RAMA_PREZZOBRI As Integer = 7133

Public Const EPMA_PREZZOSETS2 As Integer = 7193
Public Const RAMA_PREZZOSETS2 As Integer = 7293
Public Const EPMA_PREZZOSETS3 As Integer = 7393
Public Const RAMA_PREZZOSETS3 As Integer = 7493

Public Const EPMA_NMESR1 As Integer = 7593
Public Const EPMA_NMESR2 As Integer = 7594
Public Const EPMA_FMESS As Integer = 7595
Public Const EPMA_MESR1 As Integer = 7596
Public Const EPMA_MESR2 As Integer = 7597
Public Const EPMA_LINGUA2 As Integer = 7598

''' <summary>
''' Each RAMA_ entry of this run is its EPMA_ twin plus 6, filling 7593 to 7604 with no gap.
''' </summary>
Public Const RAMA_NMESR1 As Integer = 7599
Public Const RAMA_NMESR2 As Integer = 7600
Public Const RAMA_FMESS As Integer = 7601
Public Const RAMA_MESR1 As Integer = 7602
Public Const RAMA_MESR2 As Integer = 7603
Public Const RAMA_LINGUA2 As Integer = 7604

''' <summary>
''' Each RAMA_ entry of this run is its EPMA_ twin plus 8 (7605 to 7620); EPMA_DECPIST and
''' RAMA_DECPIST lie apart at 10409 and 10410, directly below EPMA_DOSI_1.
''' </summary>
Public Const EPMA_DECDEP As Integer = 7605
Public Const EPMA_DECCAL1 As Integer = 7606
Public Const EPMA_DECHACCP As Integer = 7607
Public Const EPMA_DECEV As Integer = 7608
Public Const EPMA_DECGUA As Integer = 7609
Public Const EPMA_DECFCI As Integer = 7610
Public Const EPMA_DECFCA As Integer = 7611
Public Const EPMA_DECCAL2 As Integer = 7612
Public Const EPMA_DECPIST As Integer = 10409

Public Const RAMA_DECDEP As Integer = 7613
Public Const RAMA_DECCAL1 As Integer = 7614
Public Const RAMA_DECHACCP As Integer = 7615
Public Const RAMA_DECEV As Integer = 7616
Public Const RAMA_DECGUA As Integer = 7617
Public Const RAMA_DECFCI As Integer = 7618
Public Const RAMA_DECFCA As Integer = 7619
Public Const RAMA_DECCAL2 As Integer = 7620
Public Const RAMA_DECPIST As Integer = 10410

''' <summary>
''' DEC, RIC and RIS share one 161-address layout: POL at +0 with 8 addresses, BICC at +8 with one,
''' CIALDA at +9 with 12, SETS2 at +21 and SETS3 at +91 with 70 each. So EPMA_RICPOLS1 = 7621 + 161
''' = 7782 and EPMA_RISPOLS1 = 7782 + 161 = 7943.
''' </summary>
Public Const EPMA_DECPOL As Integer = 7621
Public Const EPMA_DECBICC As Integer = 7629
Public Const EPMA_DECCIALDA As Integer = 7630

Public Const EPMA_DECSETS2 As Integer = 7642
Public Const EPMA_DECSETS3 As Integer = 7712

Public Const EPMA_RICPOLS1 As Integer = 7782
Public Const EPMA_RICBICC As Integer = 7790
Public Const EPMA_RICCIALDA As Integer = 7791

Public Const EPMA_RICSETS2 As Integer = 7803
Public Const EPMA_RICSETS3 As Integer = 7873

Public Const EPMA_RISPOLS1 As Integer = 7943
Public Const EPMA_RISBICC As Integer = 7951
Public Const EPMA_RISCIALDA As Integer = 7952

Public Const EPMA_RISSETS2 As Integer = 7964
Public Const EPMA_RISSETS3 As Integer = 8034

''' <summary>
''' These three flags follow the RIS group directly, since 7943 + 161 = 8104, and EPMA_INSLAVE1
''' begins right after them at 8107.
''' </summary>
Public Const EPMA_ENADEC As Integer = 8104
Public Const EPMA_ENARIC As Integer = 8105
Public Const EPMA_ENARIS As Integer = 8106

''' <summary>
''' EPMA_DOSI_n = 10410 + n for n = 1 to 60, so EPMA_DOSI_25 = 10435; the run ends at 10470, one
''' below RAMA_IN_MASTER.
''' </summary>
Public Const EPMA_DOSI_1 As Integer = 10411
Public Const EPMA_DOSI_2 As Integer = 10412
Public Const EPMA_DOSI_3 As Integer = 10413
Public Const EPMA_DOSI_4 As Integer = 10414
Public Const EPMA_DOSI_5 As Integer = 10415
Public Const EPMA_DOSI_6 As Integer = 10416
Public Const EPMA_DOSI_7 As Integer = 10417
Public Const EPMA_DOSI_8 As Integer = 10418
Public Const EPMA_DOSI_9 As Integer = 10419
Public Const EPMA_DOSI_10 As Integer = 10420
Public Const EPMA_DOSI_11 As Integer = 10421
Public Const EPMA_DOSI_12 As Integer = 10422
Public Const EPMA_DOSI_13 As Integer = 10423
Public Const EPMA_DOSI_14 As Integer = 10424
Public Const EPMA_DOSI_15 As Integer = 10425
Public Const EPMA_DOSI_16 As Integer = 10426
Public Const EPMA_DOSI_17 As Integer = 10427
Public Const EPMA_DOSI_18 As Integer = 10428
Public Const EPMA_DOSI_19 As Integer = 10429
Public Const EPMA_DOSI_20 As Integer = 10430
Public Const EPMA_DOSI_21 As Integer = 10431
Public Const EPMA_DOSI_22 As Integer = 10432
Public Const EPMA_DOSI_23 As Integer = 10433
Public Const EPMA_DOSI_24 As Integer = 10434
Public Const EPMA_DOSI_25 As Integer = 10435
Public Const EPMA_DOSI_26 As Integer = 10436
Public Const EPMA_DOSI_27 As Integer = 10437
Public Const EPMA_DOSI_28 As Integer = 10438
Public Const EPMA_DOSI_29 As Integer = 10439
Public Const EPMA_DOSI_30 As Integer = 10440
Public Const EPMA_DOSI_31 As Integer = 10441
Public Const EPMA_DOSI_32 As Integer = 10442
Public Const EPMA_DOSI_33 As Integer = 10443
Public Const EPMA_DOSI_34 As Integer = 10444
Public Const EPMA_DOSI_35 As Integer = 10445
Public Const EPMA_DOSI_36 As Integer = 10446
Public Const EPMA_DOSI_37 As Integer = 10447
Public Const EPMA_DOSI_38 As Integer = 10448
Public Const EPMA_DOSI_39 As Integer = 10449
Public Const EPMA_DOSI_40 As Integer = 10450
Public Const EPMA_DOSI_41 As Integer = 10451
Public Const EPMA_DOSI_42 As Integer = 10452
Public Const EPMA_DOSI_43 As Integer = 10453
Public Const EPMA_DOSI_44 As Integer = 10454
Public Const EPMA_DOSI_45 As Integer = 10455
Public Const EPMA_DOSI_46 As Integer = 10456
Public Const EPMA_DOSI_47 As Integer = 10457
Public Const EPMA_DOSI_48 As Integer = 10458
Public Const EPMA_DOSI_49 As Integer = 10459
Public Const EPMA_DOSI_50 As Integer = 10460
Public Const EPMA_DOSI_51 As Integer = 10461
Public Const EPMA_DOSI_52 As Integer = 10462
Public Const EPMA_DOSI_53 As Integer = 10463
Public Const EPMA_DOSI_54 As Integer = 10464
Public Const EPMA_DOSI_55 As Integer = 10465
Public Const EPMA_DOSI_56 As Integer = 10466
Public Const EPMA_DOSI_57 As Integer = 10467
Public Const EPMA_DOSI_58 As Integer = 10468
Public Const EPMA_DOSI_59 As Integer = 10469
Public Const EPMA_DOSI_60 As Integer = 10470

Public Const NSLAVE As Integer = 4
''' <summary>
''' MIDWORD is 2^15, &amp;H8000: the top bit of a 16-bit word and the midpoint of the unsigned
''' 16-bit range 0 to 65535.
''' </summary>
Public Const MIDWORD As Integer = 32768

''' <summary>
''' MaxAddr equals END4, the top of the last range; the highest address named in this module,
''' RAMA_FLAGTEST at 10483, lies below it.
''' </summary>
Public Const MaxAddr As Integer = 12927
''' <summary>
''' Four ascending, non-overlapping ranges; if each END is inclusive they hold 1936, 208, 768 and
''' 7952 addresses. Addresses 1936 to 2479, 2688 to 3071 and 3840 to 4975 belong to none of them.
''' </summary>
Public Const START1 As Integer = 0
Public Const END1 As Integer = 1935
Public Const START2 As Integer = 2480
Public Const END2 As Integer = 2687
Public Const START3 As Integer = 3072
Public Const END3 As Integer = 3839
Public Const START4 As Integer = 4976
Public Const END4 As Integer = 12927

''' <summary>
''' Single-bit masks for bits 0 to 7 of a byte, each twice the previous; for example 10 And BIT1 =
''' 2, so bit 1 is set, while 10 And BIT2 = 0.
''' </summary>
Public Const BIT0 As Integer = 1
Public Const BIT1 As Integer = 2
Public Const BIT2 As Integer = 4
Public Const BIT3 As Integer = 8
Public Const BIT4 As Integer = 16
Public Const BIT5 As Integer = 32
Public Const BIT6 As Integer = 64
Public Const BIT7 As Integer = 128

''' <summary>
''' EPMA_INSLAVE1 gets 60 addresses (8107 to 8166), while EPMA_INSLAVE2, EPMA_INSLAVE3 and both
''' EPMA_EXTRATEMPO entries get 100 each, up to EPMA_CODBEV at 8567.
''' </summary>
Public Const EPMA_INSLAVE1 As Integer = 8107
Public Const EPMA_INSLAVE2 As Integer = 8167
Public Const EPMA_INSLAVE3 As Integer = 8267
Public Const EPMA_EXTRATEMPO2 As Integer = 8367
Public Const EPMA_EXTRATEMPO3 As Integer = 8467


''' <summary>
''' Each _NA and _A pair sits 73 apart (EPMA_IMPTOT_NA 8687, EPMA_IMPTOT_A 8760): 13 addresses for
''' the IMPTOT entry and 60 for the SCONTOTOTALE entry; EPMA_AUDIT_NA and EPMA_AUDIT_A then take 16
''' each.
''' </summary>
Public Const EPMA_IMPTOT_NA As Integer = 8687
Public Const EPMA_SCONTOTOTALE_NA As Integer = 8700
Public Const EPMA_IMPTOT_A As Integer = 8760
Public Const EPMA_SCONTOTOTALE_A As Integer = 8773

Public Const EPMA_AUDIT_NA As Integer = 8833
Public Const EPMA_AUDIT_A As Integer = 8849


'per comprensione funzionamento Mdb e Audit
Public Const EPMA_BATTUTEBRICCO_NA As Integer = 8865
''' <summary>
''' The BRICCO entries have a one-address base followed by an S1 block of 60, so the _A copy starts
''' 61 later, at 8926.
''' </summary>
Public Const EPMA_BATTUTEBRICCO_NA_S1 As Integer = 8866
Public Const EPMA_BATTUTEBRICCO_A As Integer = 8926
Public Const EPMA_BATTUTEBRICCO_A_S1 As Integer = 8927
''' <summary>
''' GRATIS and PROVA share one layout: base, S1 at base+1 with 60 addresses, S2 at base+61 and S3 at
''' base+131 with 70 each. Each _A copy is its _NA twin plus 201 (8987 to 9188), and
''' EPMA_BATTUTEPROVA_NA = EPMA_BATTUTEGRATIS_NA + 402.
''' </summary>
Public Const EPMA_BATTUTEGRATIS_NA As Integer = 8987
Public Const EPMA_BATTUTEGRATIS_NA_S1 As Integer = 8988
Public Const EPMA_BATTUTEGRATIS_NA_S2 As Integer = 9048
Public Const EPMA_BATTUTEGRATIS_NA_S3 As Integer = 9118
Public Const EPMA_BATTUTEGRATIS_A As Integer = 9188
Public Const EPMA_BATTUTEGRATIS_A_S1 As Integer = 9189
Public Const EPMA_BATTUTEGRATIS_A_S2 As Integer = 9249
Public Const EPMA_BATTUTEGRATIS_A_S3 As Integer = 9319


Public Const EPMA_BATTUTEPROVA_NA As Integer = 9389
Public Const EPMA_BATTUTEPROVA_NA_S1 As Integer = 9390
Public Const EPMA_BATTUTEPROVA_NA_S2 As Integer = 9450
Public Const EPMA_BATTUTEPROVA_NA_S3 As Integer = 9520
Public Const EPMA_BATTUTEPROVA_A As Integer = 9590
Public Const EPMA_BATTUTEPROVA_A_S1 As Integer = 9591
Public Const EPMA_BATTUTEPROVA_A_S2 As Integer = 9651
Public Const EPMA_BATTUTEPROVA_A_S3 As Integer = 9721


''' <summary>
''' These BATTUTE blocks have no base address: S1 takes 60, S2 and S3 take 70, and each _A block is
''' its _NA twin plus 200 (9791 to 9991); EPMA_BATTUTE_A_S3 ends at 10190, just below EPMA_NTELSIM1.
''' </summary>
Public Const EPMA_BATTUTE_NA_S1 As Integer = 9791
Public Const EPMA_BATTUTE_NA_S2 As Integer = 9851
Public Const EPMA_BATTUTE_NA_S3 As Integer = 9921
Public Const EPMA_BATTUTE_A_S1 As Integer = 9991
Public Const EPMA_BATTUTE_A_S2 As Integer = 10051
Public Const EPMA_BATTUTE_A_S3 As Integer = 10121


''' <summary>
''' From here to EPMA_IEMAIL3A at 10224 every entry takes exactly one address, 34 in a row, with no
''' RAMA_ twins.
''' </summary>
Public Const EPMA_NTELSIM1 As Integer = 10191
Public Const EPMA_NTELSIM2 As Integer = 10192
Public Const EPMA_NTELSIM3 As Integer = 10193
Public Const EPMA_IEMITT1 As Integer = 10194
Public Const EPMA_IEMITT2 As Integer = 10195
Public Const EPMA_IEMITT3 As Integer = 10196
Public Const EPMA_FLAGALL As Integer = 10197
Public Const EPMA_TYPTEL As Integer = 10198
Public Const EPMA_PIN As Integer = 10199
Public Const EPMA_IEMAIL1 As Integer = 10200
Public Const EPMA_IEMAIL2 As Integer = 10201
Public Const EPMA_IEMAIL3 As Integer = 10202
Public Const EPMA_APN1 As Integer = 10203
Public Const EPMA_APN2 As Integer = 10204
Public Const EPMA_SMTP1 As Integer = 10205
Public Const EPMA_SMTP2 As Integer = 10206
Public Const EPMA_OGG1 As Integer = 10207
Public Const EPMA_OGG2 As Integer = 10208
Public Const EPMA_MININV As Integer = 10209
Public Const EPMA_ORAINV As Integer = 10210
Public Const EPMA_GIOINV As Integer = 10211
Public Const EPMA_MODOINV As Integer = 10212
Public Const EPMA_MINCANC As Integer = 10213
Public Const EPMA_ORACANC As Integer = 10214
Public Const EPMA_GIOCANC As Integer = 10215
Public Const EPMA_MODOCANC As Integer = 10216
Public Const EPMA_NAMEDOM1 As Integer = 10217
Public Const EPMA_NAMEDOM2 As Integer = 10218
Public Const EPMA_CSERV As Integer = 10219
Public Const EPMA_NDSMS As Integer = 10220
Public Const EPMA_PWGPRS As Integer = 10221
Public Const EPMA_IEMAIL1A As Integer = 10222
Public Const EPMA_IEMAIL2A As Integer = 10223
Public Const EPMA_IEMAIL3A As Integer = 10224


''' <summary>
''' Ten consecutive RAMA_-only addresses, 10225 to 10234, directly after the single-address EPMA_
''' run above.
''' </summary>
Public Const RAMA_TEMPS1 As Integer = 10225
Public Const RAMA_TEMP2S1 As Integer = 10226
Public Const RAMA_TEMPFS1 As Integer = 10227
Public Const RAMA_TEMPVES1 As Integer = 10228
Public Const RAMA_TEMPS2 As Integer = 10229
Public Const RAMA_TEMP2S2 As Integer = 10230
Public Const RAMA_TEMPFS2 As Integer = 10231
Public Const RAMA_TEMPVES2 As Integer = 10232
Public Const RAMA_TEMPVES3 As Integer = 10233
Public Const RAMA_TEMPVES4 As Integer = 10234


''' <summary>
''' Declared out of numeric order: the addresses run EPMA_GECAL1S2 10235, EPMA_GECAL2S2 10236,
''' EPMA_TIPMACCH 10237, EPMA_ABIMACC1S2 10238, continuing the run without a gap.
''' </summary>
Public Const EPMA_TIPMACCH As Integer = 10237
Public Const EPMA_GECAL1S2 As Integer = 10235
Public Const EPMA_GECAL2S2 As Integer = 10236
Public Const EPMA_ABIMACC1S2 As Integer = 10238

''' <summary>
''' RAMA_TEMP470 at 10239 and EPMA_TEMPINVPIAT at 10240 close this run; RAMA_TEMPCALD1 to
''' RAMA_TEMPVEGAB sit far higher, at 10393 to 10396.
''' </summary>
Public Const RAMA_TEMP470 As Integer = 10239
Public Const RAMA_TEMPCALD1 As Integer = 10393
Public Const RAMA_TEMPCALD2 As Integer = 10394
Public Const RAMA_TEMPVEGAA As Integer = 10395
Public Const RAMA_TEMPVEGAB As Integer = 10396

Public Const EPMA_TEMPINVPIAT As Integer = 10240
Public Const RAMA_TEMPINVPIAT As Integer = 10401


''' <summary>
''' EPMA_TIMEEVP belongs by number to the 6843 to 6849 run with EPMA_TIMEPOMP, not to the addresses
''' declared around it here.
''' </summary>
Public Const EPMA_TIMEEVP As Integer = 6843
''' <summary>
''' Nothing is named from 10249 to 10259, so EPMA_ENCODERTUBO1 has twelve addresses before
''' EPMA_SEQUENZCIALDE at 10260.
''' </summary>
Public Const EPMA_ENCODERTUBO1 As Integer = 10248 ' UWORD

'---------------------------------------------------

Public Const EPMA_SEQUENZCIALDE As Integer = 10260
''' <summary>
''' EPMA_SEQUENZCIALDE, RAMA_SEQUENZCIALDE and EPMA_MENURIDOTTO take 10260 to 10262; nothing is
''' named from 10263 up to RAMA_TEMPCALD1 at 10393.
''' </summary>
Public Const RAMA_SEQUENZCIALDE As Integer = 10261

Public Const EPMA_MENURIDOTTO As Integer = 10262

''' <summary>
''' These thirteen RAMA_ entries run 10471 to 10483 with one address each, starting right after
''' EPMA_DOSI_60 at 10470; RAMA_FLAGTEST is the highest address named here, and nothing is named
''' from 10484 up to MaxAddr.
''' </summary>
Public Const RAMA_IN_MASTER As Integer = 10471
Public Const RAMA_IN_MASTERG As Integer = 10472
Public Const RAMA_IN_SLAVE1 As Integer = 10473
Public Const RAMA_IN_SLAVEEXP As Integer = 10474
Public Const RAMA_TEMPSL As Integer = 10475
Public Const RAMA_TEMPEXP As Integer = 10476
Public Const RAMA_OUT_SLAVE_R As Integer = 10477
Public Const RAMA_OUT_EXP_R As Integer = 10478
Public Const RAMA_OUT_SLAVE_W As Integer = 10479
Public Const RAMA_OUT_EXP_W As Integer = 10480
Public Const RAMA_RPCOM As Integer = 10481
Public Const RAMA_RPCOM1 As Integer = 10482
Public Const RAMA_FLAGTEST As Integer = 10483
End Module
