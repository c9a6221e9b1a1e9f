' Registers a fixed set of numeric input controls on the form as parameter entries, each with a
' group number and an index. It then routes every change in those controls to one shared handler.
' It also appends each label's tab index to the label's text in three group boxes. makeList fills
' the shared ListPar collection in a fixed order and then wires FullCtr_ValueChanged across the
' whole collection, so any entry already in ListPar when it runs is wired too. InitMessaggi first
' lets AggiornaLabel set the form's labels and only then adds the numeric suffixes to them.
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Drawing2D, System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Math


Partial Public Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

#Region "Definizione Lista Parametri"
    ''' <summary>
    ''' Each entry pairs a control with a group number (21 or 23) and an index, built by
    ''' Routine.makePar. The event hookup at the end walks all of ListPar, so this should run once
    ''' per form instance. A second call would add every control again and attach
    ''' FullCtr_ValueChanged a second time, so each change would raise the handler twice.
    ''' </summary>
    Private Sub makeList()
        ' The first thirteen group-21 entries use hand-picked indices rather than a counter: 3 to
        ' 10 for FullCtr1 to FullCtr8, then 12, 220, 221, 11 and 13.
        ListPar.Add(Routine.makePar(Me.FullCtr1, 21, 3))
        ListPar.Add(Routine.makePar(Me.FullCtr2, 21, 4))
        ListPar.Add(Routine.makePar(Me.FullCtr3, 21, 5))
        ListPar.Add(Routine.makePar(Me.FullCtr4, 21, 6))
        ListPar.Add(Routine.makePar(Me.FullCtr5, 21, 7))
        ListPar.Add(Routine.makePar(Me.FullCtr6, 21, 8))
        ListPar.Add(Routine.makePar(Me.FullCtr7, 21, 9))
        ListPar.Add(Routine.makePar(Me.FullCtr8, 21, 10))
        ' FullCtr9 takes index 12 while FullCtr82 below takes 11. The index sequence does not
        ' follow the control numbering, so match each control by its literal value when editing.
        ListPar.Add(Routine.makePar(Me.FullCtr9, 21, 12))
        ' FullCtr80 and FullCtr81 sit far from the other indices (220, 221). The neighbouring
        ' lines do not constrain them.
        ListPar.Add(Routine.makePar(Me.FullCtr80, 21, 220))
        ListPar.Add(Routine.makePar(Me.FullCtr81, 21, 221))
        ListPar.Add(Routine.makePar(Me.FullCtr82, 21, 11))
        ListPar.Add(Routine.makePar(Me.FullCtr83, 21, 13))

        ' The running offset i gives consecutive indices to each block of seventy controls, with
        ' no hand-written number per line. It must be zero here so the block starts exactly at its
        ' base value.
        Dim i As Integer = 0

        ' Group 21, base 118: seven rows of ten controls take indices 118 to 187 in the order
        ' listed. Within each row the control whose name ends in 0 comes last. For example,
        ' FullCtr11 gets 118, FullCtr10 gets 127 and FullCtr21 gets 128.
        ListPar.Add(Routine.makePar(Me.FullCtr11, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr12, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr13, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr14, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr15, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr16, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr17, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr18, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr19, 21, 118 + i)) : i = i + 1
        ' FullCtr10 is the tenth control of its row. At this point i is 9, so its index is 127.
        ListPar.Add(Routine.makePar(Me.FullCtr10, 21, 118 + i)) : i = i + 1

        ' The counter carries over from the previous row without a reset, which is why this row
        ' starts at 128. Inserting or removing a line anywhere in the block shifts the index of
        ' every control after it.
        ListPar.Add(Routine.makePar(Me.FullCtr21, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr22, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr23, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr24, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr25, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr26, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr27, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr28, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr29, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr20, 21, 118 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr31, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr32, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr33, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr34, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr35, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr36, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr37, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr38, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr39, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr30, 21, 118 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr41, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr42, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr43, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr44, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr45, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr46, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr47, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr48, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr49, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr40, 21, 118 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr51, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr52, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr53, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr54, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr55, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr56, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr57, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr58, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr59, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr50, 21, 118 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr61, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr62, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr63, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr64, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr65, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr66, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr67, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr68, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr69, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr60, 21, 118 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr71, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr72, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr73, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr74, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr75, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr76, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr77, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr78, 21, 118 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr79, 21, 118 + i)) : i = i + 1
        ' This is the seventieth control of the block: i is 69, so FullCtr70 gets 187.
        ListPar.Add(Routine.makePar(Me.FullCtr70, 21, 118 + i)) : i = i + 1

        ' Resetting i is required before the next block. Without it, the "s" controls would start
        ' at 22 + 70 = 92 instead of 22.
        i = 0
        ' Group 21, base 22: the seventy "s" controls follow the same row order as the block above
        ' and take indices 22 to 91. For example, FullCtr11s gets 22, FullCtr10s gets 31 and
        ' FullCtr70s gets 91.
        ListPar.Add(Routine.makePar(Me.FullCtr11s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr12s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr13s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr14s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr15s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr16s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr17s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr18s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr19s, 21, 22 + i)) : i = i + 1
        ' As in the first block, the control ending in 0 closes the row. Here i is 9, giving index
        ' 31.
        ListPar.Add(Routine.makePar(Me.FullCtr10s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr21s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr22s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr23s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr24s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr25s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr26s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr27s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr28s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr29s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr20s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr31s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr32s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr33s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr34s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr35s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr36s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr37s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr38s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr39s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr30s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr41s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr42s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr43s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr44s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr45s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr46s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr47s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr48s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr49s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr40s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr51s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr52s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr53s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr54s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr55s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr56s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr57s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr58s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr59s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr50s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr61s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr62s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr63s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr64s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr65s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr66s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr67s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr68s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr69s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr60s, 21, 22 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr71s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr72s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr73s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr74s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr75s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr76s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr77s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr78s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr79s, 21, 22 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr70s, 21, 22 + i)) : i = i + 1

        ' These two controls lie outside the counted block and take fixed indices 110 and 111. The
        ' running counter is not applied to them.
        ListPar.Add(Routine.makePar(Me.FullCtr80s, 21, 110))
        ListPar.Add(Routine.makePar(Me.FullCtr81s, 21, 111))


        ' The counter is reset again so the "E" block starts at its own base. It would otherwise
        ' continue from 70.
        i = 0
        ' Group 23, base 96: the seventy "E" controls take indices 96 to 165 in the same row
        ' order. For example, FullCtr11E gets 96, FullCtr10E gets 105 and FullCtr70E gets 165.
        ListPar.Add(Routine.makePar(Me.FullCtr11E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr12E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr13E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr14E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr15E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr16E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr17E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr18E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr19E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr10E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr21E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr22E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr23E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr24E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr25E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr26E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr27E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr28E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr29E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr20E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr31E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr32E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr33E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr34E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr35E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr36E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr37E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr38E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr39E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr30E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr41E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr42E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr43E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr44E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr45E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr46E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr47E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr48E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr49E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr40E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr51E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr52E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr53E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr54E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr55E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr56E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr57E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr58E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr59E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr50E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr61E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr62E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr63E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr64E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr65E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr66E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr67E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr68E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr69E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr60E, 23, 96 + i)) : i = i + 1

        ListPar.Add(Routine.makePar(Me.FullCtr71E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr72E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr73E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr74E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr75E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr76E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr77E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr78E, 23, 96 + i)) : i = i + 1
        ListPar.Add(Routine.makePar(Me.FullCtr79E, 23, 96 + i)) : i = i + 1
        ' The last increment leaves i at 70, and nothing below reads it.
        ListPar.Add(Routine.makePar(Me.FullCtr70E, 23, 96 + i)) : i = i + 1

        ' The loop runs after all registrations and covers the entire ListPar. Every control added
        ' above, plus any entry added to ListPar earlier, shares the single FullCtr_ValueChanged
        ' handler. Each element's Controllo must expose a ValueChanged event for this line to
        ' compile.
        For Each CP As Costanti.Par In ListPar
            ' Only one handler exists for all entries. FullCtr_ValueChanged therefore has to tell
            ' controls apart through the sender, not through separate subscriptions.
            AddHandler CP.Controllo.ValueChanged, AddressOf FullCtr_ValueChanged
        Next CP
    End Sub
#End Region

#Region "Internazionalizzazione"
    ''' <summary>
    ''' Fills the form's label texts, then tags labels in three group boxes with their tab index.
    ''' Each pass reads and writes label text, so this runs after the controls exist. If nothing
    ''' resets the text between calls, each call appends one more number.
    ''' </summary>
    Public Sub InitMessaggi()
        ' This runs first so that the suffixes added below go onto the text AggiornaLabel leaves.
        ' Doing it afterwards could replace the labels and drop the numbers.
        AggiornaLabel(Me)

        ' Only direct children of the group box are visited. Labels nested inside another
        ' container within GroupBox4 get no suffix, and controls that are not labels are skipped.
        For Each c In Me.GroupBox4.Controls
            If (TypeOf c Is Label) Then
                ' The cast to Object makes text a late-bound member access. That works only while
                ' Option Strict is off and fails at run time if the property name does not
                ' resolve.
                Dim cc As Object = CType(c, Object)
                ' Each label gets a space and its TabIndex appended. For example, a label with
                ' text "A" and TabIndex 5 becomes "A 5". Reordering the tab sequence in the
                ' designer therefore changes the displayed numbers.
                cc.text = cc.text & " " & c.tabindex
            End If
        Next
        ' Same suffixing for the labels directly inside GroupBox5, with the same late-bound access
        ' and the same rule that non-label controls are skipped.
        For Each c In Me.GroupBox5.Controls
            If (TypeOf c Is Label) Then
                Dim cc As Object = CType(c, Object)
                cc.text = cc.text & " " & c.tabindex
            End If
        Next
        ' Same suffixing for GroupBox7. Labels in any other group box keep only the text set by
        ' AggiornaLabel.
        For Each c In Me.GroupBox7.Controls
            If (TypeOf c Is Label) Then
                Dim cc As Object = CType(c, Object)
                cc.text = cc.text & " " & c.tabindex
            End If
        Next

    End Sub
#End Region

End Class
