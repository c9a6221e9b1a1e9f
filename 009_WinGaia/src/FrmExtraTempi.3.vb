' Gathers the form's 70 value labels, 70 text boxes and 70 horizontal scrollbars into three lists
' in a fixed order, then hooks every scrollbar's ValueChanged event to ItemNumber_ValueChanged.
' The lists line up by position, so one index picks a label, a text box and a scrollbar from the
' same row. Any code that walks listaLabel, listaVal or listaHS by index relies on that order.
' makeList only appends to the lists and adds handlers, so it has to run once, after the designer
' controls exist.
Partial Public Class FrmExtraTempi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills each list in seven blocks of ten, so block g and slot s (both counted from 0) land at
    ''' list index g*10+s. Entries are appended and nothing is cleared. A second call would double
    ''' every list and give each scrollbar two handlers, so ItemNumber_ValueChanged would run twice
    ''' per change.
    ''' </summary>
    Private Sub makeList()

        ' Labels are taken at even numbers except the first: index 0 is Label1_1 and any index k
        ' above 0 is Label(2k), so index 10 is Label20 and index 69 is Label138.
        listaLabel.Add(Label1_1)
        listaLabel.Add(Label2)
        listaLabel.Add(Label4)
        listaLabel.Add(Label6)
        listaLabel.Add(Label8)
        listaLabel.Add(Label10)
        listaLabel.Add(Label12)
        listaLabel.Add(Label14)
        listaLabel.Add(Label16)
        listaLabel.Add(Label18)

        ' Each later block of ten keeps the step of two, starting at Label20, Label40, Label60 and
        ' so on up to Label120.
        listaLabel.Add(Label20)
        listaLabel.Add(Label22)
        listaLabel.Add(Label24)
        listaLabel.Add(Label26)
        listaLabel.Add(Label28)
        listaLabel.Add(Label30)
        listaLabel.Add(Label32)
        listaLabel.Add(Label34)
        listaLabel.Add(Label36)
        listaLabel.Add(Label38)

        listaLabel.Add(Label40)
        listaLabel.Add(Label42)
        listaLabel.Add(Label44)
        listaLabel.Add(Label46)
        listaLabel.Add(Label48)
        listaLabel.Add(Label50)
        listaLabel.Add(Label52)
        listaLabel.Add(Label54)
        listaLabel.Add(Label56)
        listaLabel.Add(Label58)

        listaLabel.Add(Label60)
        listaLabel.Add(Label62)
        listaLabel.Add(Label64)
        listaLabel.Add(Label66)
        listaLabel.Add(Label68)
        listaLabel.Add(Label70)
        listaLabel.Add(Label72)
        listaLabel.Add(Label74)
        listaLabel.Add(Label76)
        listaLabel.Add(Label78)

        listaLabel.Add(Label80)
        listaLabel.Add(Label82)
        listaLabel.Add(Label84)
        listaLabel.Add(Label86)
        listaLabel.Add(Label88)
        listaLabel.Add(Label90)
        listaLabel.Add(Label92)
        listaLabel.Add(Label94)
        listaLabel.Add(Label96)
        listaLabel.Add(Label98)

        listaLabel.Add(Label100)
        listaLabel.Add(Label102)
        listaLabel.Add(Label104)
        listaLabel.Add(Label106)
        listaLabel.Add(Label108)
        listaLabel.Add(Label110)
        listaLabel.Add(Label112)
        listaLabel.Add(Label114)
        listaLabel.Add(Label116)
        listaLabel.Add(Label118)

        listaLabel.Add(Label120)
        listaLabel.Add(Label122)
        listaLabel.Add(Label124)
        listaLabel.Add(Label126)
        listaLabel.Add(Label128)
        listaLabel.Add(Label130)
        listaLabel.Add(Label132)
        listaLabel.Add(Label134)
        listaLabel.Add(Label136)
        listaLabel.Add(Label138)

        '******************************************************

        listaVal.Add(TextBox1)
        listaVal.Add(TextBox2)
        listaVal.Add(TextBox3)
        listaVal.Add(TextBox4)
        listaVal.Add(TextBox5)
        listaVal.Add(TextBox6)
        listaVal.Add(TextBox7)
        listaVal.Add(TextBox8)
        listaVal.Add(TextBox9)
        ' The zero-numbered box comes last in each block, not first: index 9 is TextBox0, index 10
        ' is TextBox11 and index 19 is TextBox10. So within the block whose tens digit is d, slots
        ' 0 to 8 hold d1 to d9 and slot 9 holds d0.
        listaVal.Add(TextBox0)

        listaVal.Add(TextBox11)
        listaVal.Add(TextBox12)
        listaVal.Add(TextBox13)
        listaVal.Add(TextBox14)
        listaVal.Add(TextBox15)
        listaVal.Add(TextBox16)
        listaVal.Add(TextBox17)
        listaVal.Add(TextBox18)
        listaVal.Add(TextBox19)
        listaVal.Add(TextBox10)

        listaVal.Add(TextBox21)
        listaVal.Add(TextBox22)
        listaVal.Add(TextBox23)
        listaVal.Add(TextBox24)
        listaVal.Add(TextBox25)
        listaVal.Add(TextBox26)
        listaVal.Add(TextBox27)
        listaVal.Add(TextBox28)
        listaVal.Add(TextBox29)
        listaVal.Add(TextBox20)

        listaVal.Add(TextBox31)
        listaVal.Add(TextBox32)
        listaVal.Add(TextBox33)
        listaVal.Add(TextBox34)
        listaVal.Add(TextBox35)
        listaVal.Add(TextBox36)
        listaVal.Add(TextBox37)
        listaVal.Add(TextBox38)
        listaVal.Add(TextBox39)
        listaVal.Add(TextBox30)

        listaVal.Add(TextBox41)
        listaVal.Add(TextBox42)
        listaVal.Add(TextBox43)
        listaVal.Add(TextBox44)
        listaVal.Add(TextBox45)
        listaVal.Add(TextBox46)
        listaVal.Add(TextBox47)
        listaVal.Add(TextBox48)
        listaVal.Add(TextBox49)
        listaVal.Add(TextBox40)

        listaVal.Add(TextBox51)
        listaVal.Add(TextBox52)
        listaVal.Add(TextBox53)
        listaVal.Add(TextBox54)
        listaVal.Add(TextBox55)
        listaVal.Add(TextBox56)
        listaVal.Add(TextBox57)
        listaVal.Add(TextBox58)
        listaVal.Add(TextBox59)
        listaVal.Add(TextBox50)

        listaVal.Add(TextBox61)
        listaVal.Add(TextBox62)
        listaVal.Add(TextBox63)
        listaVal.Add(TextBox64)
        listaVal.Add(TextBox65)
        listaVal.Add(TextBox66)
        listaVal.Add(TextBox67)
        listaVal.Add(TextBox68)
        listaVal.Add(TextBox69)
        listaVal.Add(TextBox60)

        ' Scrollbars follow the same numbering as the text boxes, with HScrollBar0, HScrollBar10
        ' and so on at the end of each block, so listaHS(i) and listaVal(i) always share a number;
        ' index 19 holds HScrollBar10, TextBox10 and Label38.
        listaHS.Add(HScrollBar1)
        listaHS.Add(HScrollBar2)
        listaHS.Add(HScrollBar3)
        listaHS.Add(HScrollBar4)
        listaHS.Add(HScrollBar5)
        listaHS.Add(HScrollBar6)
        listaHS.Add(HScrollBar7)
        listaHS.Add(HScrollBar8)
        listaHS.Add(HScrollBar9)
        listaHS.Add(HScrollBar0)

        listaHS.Add(HScrollBar11)
        listaHS.Add(HScrollBar12)
        listaHS.Add(HScrollBar13)
        listaHS.Add(HScrollBar14)
        listaHS.Add(HScrollBar15)
        listaHS.Add(HScrollBar16)
        listaHS.Add(HScrollBar17)
        listaHS.Add(HScrollBar18)
        listaHS.Add(HScrollBar19)
        listaHS.Add(HScrollBar10)

        listaHS.Add(HScrollBar21)
        listaHS.Add(HScrollBar22)
        listaHS.Add(HScrollBar23)
        listaHS.Add(HScrollBar24)
        listaHS.Add(HScrollBar25)
        listaHS.Add(HScrollBar26)
        listaHS.Add(HScrollBar27)
        listaHS.Add(HScrollBar28)
        listaHS.Add(HScrollBar29)
        listaHS.Add(HScrollBar20)

        listaHS.Add(HScrollBar31)
        listaHS.Add(HScrollBar32)
        listaHS.Add(HScrollBar33)
        listaHS.Add(HScrollBar34)
        listaHS.Add(HScrollBar35)
        listaHS.Add(HScrollBar36)
        listaHS.Add(HScrollBar37)
        listaHS.Add(HScrollBar38)
        listaHS.Add(HScrollBar39)
        listaHS.Add(HScrollBar30)

        listaHS.Add(HScrollBar41)
        listaHS.Add(HScrollBar42)
        listaHS.Add(HScrollBar43)
        listaHS.Add(HScrollBar44)
        listaHS.Add(HScrollBar45)
        listaHS.Add(HScrollBar46)
        listaHS.Add(HScrollBar47)
        listaHS.Add(HScrollBar48)
        listaHS.Add(HScrollBar49)
        listaHS.Add(HScrollBar40)

        listaHS.Add(HScrollBar51)
        listaHS.Add(HScrollBar52)
        listaHS.Add(HScrollBar53)
        listaHS.Add(HScrollBar54)
        listaHS.Add(HScrollBar55)
        listaHS.Add(HScrollBar56)
        listaHS.Add(HScrollBar57)
        listaHS.Add(HScrollBar58)
        listaHS.Add(HScrollBar59)
        listaHS.Add(HScrollBar50)

        listaHS.Add(HScrollBar61)
        listaHS.Add(HScrollBar62)
        listaHS.Add(HScrollBar63)
        listaHS.Add(HScrollBar64)
        listaHS.Add(HScrollBar65)
        listaHS.Add(HScrollBar66)
        listaHS.Add(HScrollBar67)
        listaHS.Add(HScrollBar68)
        listaHS.Add(HScrollBar69)
        listaHS.Add(HScrollBar60)

        '************************************************************************
        'cambia i numeri dei textbox modificando gli scrollbar
        '*************************************************************************
        For Each ctl As HScrollBar In listaHS
            ' Handlers are added only after all three lists are full, so any ValueChanged raised
            ' through this handler finds every list complete. One handler serves all 70 bars, so
            ' the sender argument is the only thing that tells which bar moved.
            AddHandler ctl.ValueChanged, AddressOf ItemNumber_ValueChanged
        Next
        '*************************************************************************
    End Sub

End Class
