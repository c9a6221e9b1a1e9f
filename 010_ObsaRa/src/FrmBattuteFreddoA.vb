' Builds a child window of the application's MDI container that gathers two blocks of seventy text
' boxes into ordered lists and numbers the labels in two group boxes by their tab order. On load,
' the form attaches itself to the MDI parent. It then fills ListPar1 and ListPar2 through
' makeList, refreshes label texts through InitMessaggi, and only after that starts Timer1.
' Positions in both lists come only from the order of the Add calls, so makeList must run once, on
' empty lists, before anything reads them by index.
Partial Public Class FrmBattuteFreddoA
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNAC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The setup steps run before Timer1 is enabled, so the lists and label texts are already in
    ''' place when the timer starts.
    ''' </summary>
    Private Sub FrmBattuteFreddoA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning MdiParent here makes this form a child of the default My.Forms.MDIForm
        ' instance, which My.Forms creates on first access if it does not yet exist.
        MdiParent = My.Forms.MDIForm
        Call makeList()
        Call InitMessaggi()
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Appends seventy text boxes to ListPar1 in blocks of ten, where each block puts the box
    ''' ending in 0 last. For example, ListPar1(0) is TextBox1, ListPar1(9) is TextBox0,
    ''' ListPar1(10) is TextBox11 and ListPar1(19) is TextBox10. Nothing is cleared first, so a
    ''' second call would append duplicates and leave index 70 onward pointing at repeated boxes.
    ''' </summary>
    Private Sub makeList()
        ListPar1.Add(TextBox1)
        ListPar1.Add(TextBox2)
        ListPar1.Add(TextBox3)
        ListPar1.Add(TextBox4)
        ListPar1.Add(TextBox5)
        ListPar1.Add(TextBox6)
        ListPar1.Add(TextBox7)
        ListPar1.Add(TextBox8)
        ListPar1.Add(TextBox9)
        ListPar1.Add(TextBox0)
        ListPar1.Add(TextBox11)
        ListPar1.Add(TextBox12)
        ListPar1.Add(TextBox13)
        ListPar1.Add(TextBox14)
        ListPar1.Add(TextBox15)
        ListPar1.Add(TextBox16)
        ListPar1.Add(TextBox17)
        ListPar1.Add(TextBox18)
        ListPar1.Add(TextBox19)
        ListPar1.Add(TextBox10)
        ListPar1.Add(TextBox21)
        ListPar1.Add(TextBox22)
        ListPar1.Add(TextBox23)
        ListPar1.Add(TextBox24)
        ListPar1.Add(TextBox25)
        ListPar1.Add(TextBox26)
        ListPar1.Add(TextBox27)
        ListPar1.Add(TextBox28)
        ListPar1.Add(TextBox29)
        ListPar1.Add(TextBox20)
        ListPar1.Add(TextBox31)
        ListPar1.Add(TextBox32)
        ListPar1.Add(TextBox33)
        ListPar1.Add(TextBox34)
        ListPar1.Add(TextBox35)
        ListPar1.Add(TextBox36)
        ListPar1.Add(TextBox37)
        ListPar1.Add(TextBox38)
        ListPar1.Add(TextBox39)
        ListPar1.Add(TextBox30)
        ListPar1.Add(TextBox41)
        ListPar1.Add(TextBox42)
        ListPar1.Add(TextBox43)
        ListPar1.Add(TextBox44)
        ListPar1.Add(TextBox45)
        ListPar1.Add(TextBox46)
        ListPar1.Add(TextBox47)
        ListPar1.Add(TextBox48)
        ListPar1.Add(TextBox49)
        ListPar1.Add(TextBox40)
        ListPar1.Add(TextBox51)
        ListPar1.Add(TextBox52)
        ListPar1.Add(TextBox53)
        ListPar1.Add(TextBox54)
        ListPar1.Add(TextBox55)
        ListPar1.Add(TextBox56)
        ListPar1.Add(TextBox57)
        ListPar1.Add(TextBox58)
        ListPar1.Add(TextBox59)
        ListPar1.Add(TextBox50)
        ListPar1.Add(TextBox61)
        ListPar1.Add(TextBox62)
        ListPar1.Add(TextBox63)
        ListPar1.Add(TextBox64)
        ListPar1.Add(TextBox65)
        ListPar1.Add(TextBox66)
        ListPar1.Add(TextBox67)
        ListPar1.Add(TextBox68)
        ListPar1.Add(TextBox69)
        ListPar1.Add(TextBox60)

        ' ListPar2 also takes seventy boxes in blocks of ten, but each block counts down and ends
        ' with the box whose number ends in 9. For example, ListPar2(0) is TextBox138, ListPar2(8)
        ' is TextBox130, ListPar2(9) is TextBox139 and ListPar2(69) is TextBox79. The same index
        ' in ListPar1 and ListPar2 therefore refers to boxes with unrelated numbers.
        ListPar2.Add(TextBox138)
        ListPar2.Add(TextBox137)
        ListPar2.Add(TextBox136)
        ListPar2.Add(TextBox135)
        ListPar2.Add(TextBox134)
        ListPar2.Add(TextBox133)
        ListPar2.Add(TextBox132)
        ListPar2.Add(TextBox131)
        ListPar2.Add(TextBox130)
        ListPar2.Add(TextBox139)
        ListPar2.Add(TextBox128)
        ListPar2.Add(TextBox127)
        ListPar2.Add(TextBox126)
        ListPar2.Add(TextBox125)
        ListPar2.Add(TextBox124)
        ListPar2.Add(TextBox123)
        ListPar2.Add(TextBox122)
        ListPar2.Add(TextBox121)
        ListPar2.Add(TextBox120)
        ListPar2.Add(TextBox129)
        ListPar2.Add(TextBox118)
        ListPar2.Add(TextBox117)
        ListPar2.Add(TextBox116)
        ListPar2.Add(TextBox115)
        ListPar2.Add(TextBox114)
        ListPar2.Add(TextBox113)
        ListPar2.Add(TextBox112)
        ListPar2.Add(TextBox111)
        ListPar2.Add(TextBox110)
        ListPar2.Add(TextBox119)
        ListPar2.Add(TextBox108)
        ListPar2.Add(TextBox107)
        ListPar2.Add(TextBox106)
        ListPar2.Add(TextBox105)
        ListPar2.Add(TextBox104)
        ListPar2.Add(TextBox103)
        ListPar2.Add(TextBox102)
        ListPar2.Add(TextBox101)
        ListPar2.Add(TextBox100)
        ListPar2.Add(TextBox109)
        ListPar2.Add(TextBox98)
        ListPar2.Add(TextBox97)
        ListPar2.Add(TextBox96)
        ListPar2.Add(TextBox95)
        ListPar2.Add(TextBox94)
        ListPar2.Add(TextBox93)
        ListPar2.Add(TextBox92)
        ListPar2.Add(TextBox91)
        ListPar2.Add(TextBox90)
        ListPar2.Add(TextBox99)
        ListPar2.Add(TextBox88)
        ListPar2.Add(TextBox87)
        ListPar2.Add(TextBox86)
        ListPar2.Add(TextBox85)
        ListPar2.Add(TextBox84)
        ListPar2.Add(TextBox83)
        ListPar2.Add(TextBox82)
        ListPar2.Add(TextBox81)
        ListPar2.Add(TextBox80)
        ListPar2.Add(TextBox89)
        ListPar2.Add(TextBox78)
        ListPar2.Add(TextBox77)
        ListPar2.Add(TextBox76)
        ListPar2.Add(TextBox75)
        ListPar2.Add(TextBox74)
        ListPar2.Add(TextBox73)
        ListPar2.Add(TextBox72)
        ListPar2.Add(TextBox71)
        ListPar2.Add(TextBox70)
        ListPar2.Add(TextBox79)
    End Sub


    ''' <summary>
    ''' Refreshes the form's texts and then adds a sequence number to every label that is a direct
    ''' child of GroupBox1 or GroupBox2. The number is worked out from each label's TabIndex. Labels
    ''' nested deeper inside those group boxes are not visited. Each call appends another number, so
    ''' repeated calls without a fresh text reset would stack suffixes.
    ''' </summary>
    Sub InitMessaggi()
        ' The loops below run after this call, so their numbers are appended to whatever label
        ' text it leaves in place.
        LingueAndCOM.AggiornaLabel(Me)

        ' The loop variable has no declared type, so Text and TabIndex are reached through late
        ' binding on each control.
        For Each ff In GroupBox1.Controls
            If TypeOf ff Is Label Then
                With ff
                    ' In Visual Basic, subtraction binds tighter than &, so the number is computed
                    ' first and then joined to a leading space. For example, a label with TabIndex
                    ' 1090 gets " 7" appended, and a TabIndex of 1084 gives " 1".
                    .text = .text & (" " & ff.tabindex - 1083)
                End With
            End If
        Next

        ' GroupBox2 uses an offset 20 higher than GroupBox1, so its numbering restarts at 1 from
        ' TabIndex 1104.
        For Each ff In GroupBox2.Controls
            If TypeOf ff Is Label Then
                With ff
                    ' For example, TabIndex 1110 yields " 7". A TabIndex below 1103 would append a
                    ' zero or negative number.
                    .text = .text & (" " & ff.tabindex - 1103)
                End With
            End If
        Next
    End Sub

End Class
