''' <summary>
''' Sorts an integer type code into groups, and also adjusts scroll bars across a tree of controls.
''' Codes 1–3, 10 and 11 form one group (Is303), 4–6 another (Is901) and 7–9 a third (Is911). IsExp,
''' IsMac and IsSol each take one code from every triple, and 10 and 11 count as Exp and Mac. Any
''' code outside 1–11 makes every test False.
''' </summary>
Module Funzioni




    Public Function Is303(ByVal tipo As Integer) As Boolean

        If tipo = 1 Or tipo = 2 Or tipo = 3 Or tipo = 10 Or tipo = 11 Then
            Is303 = True
        Else
            Is303 = False
        End If

    End Function

    ''' <summary>
    ''' Is303o and Is303FAP each single out one of the two codes, 10 and 11, that Is303 accepts
    ''' beyond 1–3.
    ''' </summary>
    Public Function Is303o(ByVal tipo As Integer) As Boolean

        If tipo = 10 Then
            Is303o = True
        Else
            Is303o = False
        End If

    End Function

    Public Function Is303FAP(ByVal tipo As Integer) As Boolean

        If tipo = 11 Then
            Is303FAP = True
        Else
            Is303FAP = False
        End If

    End Function


    Public Function Is901(ByVal tipo As Integer) As Boolean

        If tipo = 4 Or tipo = 5 Or tipo = 6 Then
            Is901 = True
        Else
            Is901 = False
        End If

    End Function

    Public Function Is911(ByVal tipo As Integer) As Boolean

        If tipo = 7 Or tipo = 8 Or tipo = 9 Then
            Is911 = True
        Else
            Is911 = False
        End If

    End Function

    Public Function IsExp(ByVal tipo As Integer) As Boolean

        If tipo = 1 Or tipo = 4 Or tipo = 7 Or tipo = 10 Then
            IsExp = True
        Else
            IsExp = False
        End If

    End Function

    Public Function IsMac(ByVal tipo As Integer) As Boolean

        If tipo = 2 Or tipo = 5 Or tipo = 8 Or tipo = 11 Then
            IsMac = True
        Else
            IsMac = False
        End If

    End Function

    Public Function IsSol(ByVal tipo As Integer) As Boolean

        If tipo = 3 Or tipo = 6 Or tipo = 9 Then
            IsSol = True
        Else
            IsSol = False
        End If

    End Function

    ''' <summary>
    ''' Recurses depth-first through obj.Controls, so scroll bars inside nested containers are
    ''' reached too.
    ''' </summary>
    Public Sub modifyHscroll(ByVal obj)
        For Each ctl In obj.Controls
            modifyHscroll(ctl)
            If TypeOf ctl Is HScrollBar Then
                Dim bar As HScrollBar = ctl
                ' A WinForms scroll bar's Value tops out at Maximum - LargeChange + 1, so adding
                ' LargeChange - 1 makes the old Maximum reachable: for example, Maximum 100 with
                ' LargeChange 10 becomes 109, whose reachable top is 100. A second call on the
                ' same tree adds the amount again.
                bar.Maximum += (bar.LargeChange - 1)
            End If
        Next
    End Sub

End Module
