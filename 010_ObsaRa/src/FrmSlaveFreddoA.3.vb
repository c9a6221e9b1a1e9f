' Binds the form's value controls to pairs of integers and tags the labels of three group boxes
' with their tab order. makeList appends one Par per control to ListPar by calling makePar with
' the control, a first integer of 20 or 22 and a second integer. It then hooks each list entry's
' Controllo.ValueChanged to the single FullCtr_ValueChanged handler, so one handler receives the
' changes of all 225 listed controls. InitMessaggi first lets LingueAndCOM.AggiornaLabel work on
' the form and then appends each Label's TabIndex in GroupBox4, GroupBox5 and GroupBox7. Both
' routines read the form's control fields, so those controls must exist before either runs.
Partial Public Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fill list with Controls and register handler that handles value changes
    ''' </summary>
    Private Sub makeList()
        ''Word 20 to 34
        ListPar.Add(makePar(Me.FullCtr1, 20, 3))
        ' The first thirteen entries have their second argument written out rather than counted,
        ' and it does not follow the control names: FullCtr1 to FullCtr8 take 3 to 10, FullCtr9
        ' takes 12, FullCtr80 and FullCtr81 take 220 and 221, FullCtr82 takes 11 and FullCtr83
        ' takes 13.
        ListPar.Add(makePar(Me.FullCtr2, 20, 4))
        ListPar.Add(makePar(Me.FullCtr3, 20, 5))
        ListPar.Add(makePar(Me.FullCtr4, 20, 6))
        ListPar.Add(makePar(Me.FullCtr5, 20, 7))
        ListPar.Add(makePar(Me.FullCtr6, 20, 8))
        ListPar.Add(makePar(Me.FullCtr7, 20, 9))
        ListPar.Add(makePar(Me.FullCtr8, 20, 10))
        ListPar.Add(makePar(Me.FullCtr9, 20, 12))
        ListPar.Add(makePar(Me.FullCtr80, 20, 220))
        ListPar.Add(makePar(Me.FullCtr81, 20, 221))
        ListPar.Add(makePar(Me.FullCtr82, 20, 11))
        ListPar.Add(makePar(Me.FullCtr83, 20, 13))
        ' index is the offset inside a counted block: each Add passes base + index and then bumps
        ' it, so the nth call of a block gets base + n - 1. Within each group of ten the names run
        ' x1 to x9 and then x0, so FullCtr10 is the tenth call and gets 118 + 9 = 127, while
        ' FullCtr21 gets 128. The 70 calls of this block cover 118 to 187, and inserting or
        ' removing a line shifts the value of every later call in the block.
        Dim index As Integer = 0
        ListPar.Add(makePar(Me.FullCtr11, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr12, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr13, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr14, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr15, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr16, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr17, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr18, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr19, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr10, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr21, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr22, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr23, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr24, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr25, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr26, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr27, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr28, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr29, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr20, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr31, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr32, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr33, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr34, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr35, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr36, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr37, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr38, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr39, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr30, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr41, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr42, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr43, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr44, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr45, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr46, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr47, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr48, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr49, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr40, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr51, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr52, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr53, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr54, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr55, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr56, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr57, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr58, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr59, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr50, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr61, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr62, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr63, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr64, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr65, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr66, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr67, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr68, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr69, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr60, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr71, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr72, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr73, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr74, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr75, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr76, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr77, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr78, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr79, 20, 118 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr70, 20, 118 + index)) : index += 1
        ' The counter must be reset here, otherwise this block would continue from 70 and start at
        ' 92. This second run of 70 calls with base 22 covers 22 to 91, so FullCtr10s gets 31 and
        ' FullCtr70s gets 91.
        index = 0
        ListPar.Add(makePar(Me.FullCtr11s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr12s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr13s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr14s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr15s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr16s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr17s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr18s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr19s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr10s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr21s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr22s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr23s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr24s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr25s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr26s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr27s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr28s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr29s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr20s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr31s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr32s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr33s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr34s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr35s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr36s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr37s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr38s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr39s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr30s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr41s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr42s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr43s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr44s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr45s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr46s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr47s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr48s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr49s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr40s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr51s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr52s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr53s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr54s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr55s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr56s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr57s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr58s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr59s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr50s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr61s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr62s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr63s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr64s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr65s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr66s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr67s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr68s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr69s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr60s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr71s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr72s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr73s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr74s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr75s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr76s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr77s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr78s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr79s, 20, 22 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr70s, 20, 22 + index)) : index += 1
        ' These two take fixed values instead of continuing the count, so they stay at 110 and 111
        ' whatever the length of the block above. Across all entries with first argument 20 the
        ' second values are currently pairwise distinct: 3 to 13, 22 to 91, 110, 111, 118 to 187,
        ' 220 and 221.
        ListPar.Add(makePar(Me.FullCtr80s, 20, 110))
        ListPar.Add(makePar(Me.FullCtr81s, 20, 111))

        ' The third run uses first argument 22 and base 96, so the 70 calls cover 96 to 165, with
        ' FullCtr11E at 96, FullCtr10E at 105 and FullCtr70E at 165. Its numbers overlap the 118
        ' to 187 run above only in the second value, since the first argument differs.
        index = 0
        ListPar.Add(makePar(Me.FullCtr11E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr12E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr13E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr14E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr15E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr16E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr17E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr18E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr19E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr10E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr21E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr22E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr23E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr24E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr25E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr26E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr27E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr28E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr29E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr20E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr31E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr32E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr33E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr34E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr35E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr36E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr37E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr38E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr39E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr30E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr41E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr42E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr43E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr44E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr45E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr46E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr47E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr48E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr49E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr40E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr51E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr52E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr53E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr54E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr55E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr56E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr57E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr58E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr59E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr50E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr61E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr62E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr63E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr64E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr65E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr66E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr67E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr68E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr69E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr60E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr71E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr72E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr73E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr74E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr75E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr76E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr77E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr78E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr79E, 22, 96 + index)) : index += 1
        ListPar.Add(makePar(Me.FullCtr70E, 22, 96 + index)) : index += 1

        ' Handlers are attached only after the whole list is built, in one loop over every entry
        ' of ListPar, including any entries the list already held before this call.
        Dim p As Par
        For Each p In ListPar
            ' AddHandler does not check for an existing subscription, so running makeList a second
            ' time would add the entries again and attach FullCtr_ValueChanged once more for the
            ' old entries and once for the new ones. The handler would then run several times for
            ' a single value change.
            AddHandler p.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next
    End Sub
    ''' <summary>
    ''' Sets up the form's texts. The translation step runs first and the numbering after it, so the
    ''' tab index is appended to whatever text that call leaves on each label.
    ''' </summary>
    Sub InitMessaggi()
        Dim Oggetto As Object

        ' Runs before the loops below, so any text it assigns to these labels is the base that the
        ' suffix is appended to; swapping the order would let this call overwrite the numbers
        ' again.
        Call LingueAndCOM.AggiornaLabel(Me)
        ' Controls holds only the direct children of the group box, so a label placed inside a
        ' panel within GroupBox4 is not visited, and every control that is not a Label is skipped
        ' unchanged.
        For Each Oggetto In Me.GroupBox4.Controls
            If TypeOf (Oggetto) Is System.Windows.Forms.Label Then
                With Oggetto
                    ' Oggetto is typed Object, so .text and .tabindex are resolved late-bound at
                    ' run time through the With block. For example a label reading Ingresso with
                    ' TabIndex 5 becomes Ingresso 5. The suffix is appended, not set, so each
                    ' further call adds one more number to the label.
                    .text = .text & (" " & CStr(Oggetto.tabindex))
                End With
            End If
        Next

        ' Same numbering for the direct Label children of GroupBox5; its tab indexes are taken as
        ' they stand, so two labels with equal TabIndex receive the same number.
        For Each Oggetto In Me.GroupBox5.Controls
            If TypeOf (Oggetto) Is System.Windows.Forms.Label Then
                With Oggetto
                    .text = .text & (" " & CStr(Oggetto.tabindex))
                End With
            End If
        Next

        ' Same numbering for GroupBox7. GroupBox4, GroupBox5 and GroupBox7 are the only containers
        ' visited, so labels elsewhere on the form keep the text left by AggiornaLabel.
        For Each Oggetto In Me.GroupBox7.Controls
            If TypeOf (Oggetto) Is System.Windows.Forms.Label Then
                With Oggetto
                    .text = .text & (" " & CStr(Oggetto.tabindex))
                End With
            End If
        Next

    End Sub
End Class
