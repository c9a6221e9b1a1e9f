''' <summary>
''' The box lists of the forms laid out as FrmBattuteFreddoA (FrmBattuteFreddoB, FrmGratisFreddoA/B,
''' FrmProvaFreddoA/B), which call it from their Load.
''' </summary>
Module ListeFreddo
    ''' <summary>
    ''' Same order as FrmBattuteFreddoA's list: each run of ten of ListPar1 ends with the box whose
    ''' name ends in 0, and each run of ListPar2 counts down and ends with the box ending in 9.
    ''' </summary>
    Friend Sub makeList(ByVal f As Form, ByRef ListPar1 As ArrayList, ByRef ListPar2 As ArrayList)
        ListPar1 = New ArrayList
        ListPar2 = New ArrayList
        For run As Integer = 0 To 6
            For k As Integer = 1 To 10
                ListPar1.Add(f.Controls.Find("TextBox" & (run * 10 + k Mod 10), True)(0))
            Next
            For Each k As Integer In New Integer() {8, 7, 6, 5, 4, 3, 2, 1, 0, 9}
                ListPar2.Add(f.Controls.Find("TextBox" & (130 - run * 10 + k), True)(0))
            Next
        Next
    End Sub
End Module
