' Registers the form's numeric controls in ListPar, pairing each with a group number (0 or 1) and
' an index within that group. It then hooks every registered control to the shared
' FullCtr_ValueChanged handler and fills the six-slot arrays CtrPolvere1, CtrPolvere2, CtrPolvere3
' and CtrMixer with subsets of the same controls. makeList should run once, because a second call
' would duplicate the entries and attach the handler twice.
Imports ObsaRa.Costanti

Partial Public Class FrmConf
    Inherits System.Windows.Forms.Form
    Implements Upgradable


    Private Sub makeList()
        ' Group 0 indexes don't follow control numbers: they span 3 to 40, 43 to 50, then 77 and
        ' 84, so each pairing must stay exactly as written.
        ListPar.Add(makePar(FullCtr31, 0, 4))
        ListPar.Add(makePar(FullCtr32, 0, 5))
        ListPar.Add(makePar(FullCtr33, 0, 6))
        ListPar.Add(makePar(FullCtr34, 0, 7))

        ListPar.Add(makePar(FullCtr35, 0, 32))
        ListPar.Add(makePar(FullCtr36, 0, 33))
        ListPar.Add(makePar(FullCtr37, 0, 3))
        ListPar.Add(makePar(FullCtr38, 0, 40))


        ' Control numbers descend while indexes rise here, except FullCtr46 (50) and FullCtr45
        ' (48).
        ListPar.Add(makePar(FullCtr44, 0, 43))
        ListPar.Add(makePar(FullCtr43, 0, 44))
        ListPar.Add(makePar(FullCtr42, 0, 45))
        ListPar.Add(makePar(FullCtr41, 0, 46))
        ListPar.Add(makePar(FullCtr40, 0, 47))
        ListPar.Add(makePar(FullCtr39, 0, 49))
        ListPar.Add(makePar(FullCtr46, 0, 50))
        ListPar.Add(makePar(FullCtr45, 0, 48))

        ListPar.Add(makePar(FullCtr30, 0, 34))
        ListPar.Add(makePar(FullCtr29, 0, 35))
        ListPar.Add(makePar(FullCtr28, 0, 36))
        ListPar.Add(makePar(FullCtr27, 0, 37))
        ListPar.Add(makePar(FullCtr26, 0, 38))
        ListPar.Add(makePar(FullCtr25, 0, 39))

        ListPar.Add(makePar(FullCtr1, 0, 14))
        ListPar.Add(makePar(FullCtr2, 0, 15))
        ListPar.Add(makePar(FullCtr3, 0, 16))
        ListPar.Add(makePar(FullCtr4, 0, 17))
        ListPar.Add(makePar(FullCtr5, 0, 18))
        ListPar.Add(makePar(FullCtr6, 0, 19))


        ListPar.Add(makePar(FullCtr12, 0, 20))
        ListPar.Add(makePar(FullCtr11, 0, 21))
        ListPar.Add(makePar(FullCtr10, 0, 22))
        ListPar.Add(makePar(FullCtr9, 0, 23))
        ListPar.Add(makePar(FullCtr8, 0, 24))
        ListPar.Add(makePar(FullCtr7, 0, 25))


        ListPar.Add(makePar(FullCtr18, 0, 26))
        ListPar.Add(makePar(FullCtr17, 0, 27))
        ListPar.Add(makePar(FullCtr16, 0, 28))
        ListPar.Add(makePar(FullCtr15, 0, 29))
        ListPar.Add(makePar(FullCtr14, 0, 30))
        ListPar.Add(makePar(FullCtr13, 0, 31))


        ListPar.Add(makePar(FullCtr24, 0, 8))
        ListPar.Add(makePar(FullCtr23, 0, 9))
        ListPar.Add(makePar(FullCtr22, 0, 10))
        ListPar.Add(makePar(FullCtr21, 0, 11))
        ListPar.Add(makePar(FullCtr20, 0, 12))
        ListPar.Add(makePar(FullCtr19, 0, 13))

        ' Group 1 uses consecutive indexes 0 to 13.
        ListPar.Add(makePar(FullCtr50, 1, 0))
        ListPar.Add(makePar(FullCtr47, 1, 1))
        ListPar.Add(makePar(FullCtr48, 1, 2))

        ListPar.Add(makePar(FullCtr51, 1, 3))
        ListPar.Add(makePar(FullCtr52, 1, 4))
        ListPar.Add(makePar(FullCtr49, 1, 5))
        ListPar.Add(makePar(FullCtr53, 1, 6))

        ListPar.Add(makePar(FullCtr56, 1, 7))
        ListPar.Add(makePar(FullCtr60, 1, 8))
        ListPar.Add(makePar(FullCtr57, 1, 9))
        ListPar.Add(makePar(FullCtr59, 1, 10))
        ListPar.Add(makePar(FullCtr58, 1, 11))
        ListPar.Add(makePar(FullCtr55, 1, 12))
        ListPar.Add(makePar(FullCtr54, 1, 13))


        ListPar.Add(makePar(FullCtr61, 0, 77))
        ListPar.Add(makePar(FullCtr62, 0, 84))

        Dim x As Par

        ' One handler receives value changes from all listed controls; a control not added above
        ' gets no handler.
        For Each x In ListPar
            AddHandler x.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next

        ' Slot i holds the control registered with group 0 index 14+i, so CtrPolvere1(5) is
        ' FullCtr6 at index 19.
        CtrPolvere1(0) = FullCtr1
        CtrPolvere1(1) = FullCtr2
        CtrPolvere1(2) = FullCtr3
        CtrPolvere1(3) = FullCtr4
        CtrPolvere1(4) = FullCtr5
        CtrPolvere1(5) = FullCtr6

        ' Slot i matches index 20+i, so control numbers run backwards: slot 0 is FullCtr12 (20),
        ' slot 5 is FullCtr7 (25).
        CtrPolvere2(0) = FullCtr12
        CtrPolvere2(1) = FullCtr11
        CtrPolvere2(2) = FullCtr10
        CtrPolvere2(3) = FullCtr9
        CtrPolvere2(4) = FullCtr8
        CtrPolvere2(5) = FullCtr7

        ' Slot i matches index 26+i, from FullCtr18 down to FullCtr13.
        CtrPolvere3(0) = FullCtr18
        CtrPolvere3(1) = FullCtr17
        CtrPolvere3(2) = FullCtr16
        CtrPolvere3(3) = FullCtr15
        CtrPolvere3(4) = FullCtr14
        CtrPolvere3(5) = FullCtr13

        ' Slot i matches index 8+i. Each array needs at least six slots, or these assignments
        ' throw an index-out-of-range error.
        CtrMixer(0) = FullCtr24
        CtrMixer(1) = FullCtr23
        CtrMixer(2) = FullCtr22
        CtrMixer(3) = FullCtr21
        CtrMixer(4) = FullCtr20
        CtrMixer(5) = FullCtr19

    End Sub


End Class
