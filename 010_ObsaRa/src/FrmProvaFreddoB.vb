' Polls a device for two parameter groups, 23 and 29, and shows their values in text boxes. Each
' timer tick is skipped while ReadWrite.busy is set. Otherwise the tick reads group 29 and then
' group 23. Only if both reads succeed does loadValues copy the values from Costanti.ListValOOT
' and re-enable the form. If either read fails, every top-level control is disabled. loadValues
' expects ListPar1 and ListPar2 to be filled already, and closing the form stops the polling.
Partial Public Class FrmProvaFreddoB
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBoxNAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNAC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAC1 As System.Windows.Forms.TextBox

    Dim ListPar1, ListPar2 As ArrayList

    ''''''''''''''''''''''''''''''''
    '                              '
    '    INITIALIZE MESSAGGI       '
    '                              '
    ''''''''''''''''''''''''''''''''
    Public Sub InitMessaggi()
        LingueAndCOM.AggiornaLabel(Me)

        Dim c1 As Object
        For Each c1 In GroupBox1.Controls
            If TypeOf (c1) Is Label Then
                ' Adds a number taken from the tab index to each label: a tab index of 1084 gives
                ' the suffix " 1".
                c1.text = c1.text & (" " & CStr(c1.tabindex - 1083))
            End If
        Next
        Dim c2 As Object
        For Each c2 In GroupBox2.Controls
            If TypeOf (c2) Is Label Then
                ' Uses the same scheme as the first group but with a different offset: a tab index
                ' of 1104 gives " 1".
                c2.text = c2.text & (" " & CStr(c2.tabindex - 1103))
            End If
        Next
    End Sub

    ''''''''''''''''''''''''''''''''
    '                              '
    '    ENABLE COMPONENTS         '
    '                              '
    ''''''''''''''''''''''''''''''''
    Private Sub EnabComp(ByVal flag As Boolean)
        Dim c As Control
        For Each c In Me.Controls
            ' Only the form's direct children are changed, and controls inside the group boxes
            ' follow their container's enabled state.
            c.Enabled = flag
        Next
    End Sub

    '''''''''''''''''''''''''''''''''''''
    '                                   '
    '    LOAD VALUES FROM DEVICE        '
    '                                   '
    '''''''''''''''''''''''''''''''''''''
    Private Sub loadValues()
        Dim i As Integer
        Dim tb1 As TextBox
        Dim tb2 As TextBox

        'Temperatura parameters
        For Each tb1 In ListPar1
            ' The box's position in the list is used as the value index, so the list order must
            ' match the parameter order.
            i = ListPar1.IndexOf(tb1)
            tb1.Text = Costanti.ListValOOT(23, i)
        Next

        'Umidita' parameters
        For Each tb2 In ListPar2
            i = ListPar2.IndexOf(tb2)
            tb2.Text = Costanti.ListValOOT(29, i)
        Next

        ' Indices 88 and 89 are filled separately: the AC boxes come from group 29 and the NAC
        ' boxes from group 23.
        TextBoxAC1.Text = Costanti.ListValOOT(29, 88)
        TextBoxAC2.Text = Costanti.ListValOOT(29, 89)

        TextBoxNAC1.Text = Costanti.ListValOOT(23, 88)
        TextBoxNAC2.Text = Costanti.ListValOOT(23, 89)
    End Sub

    ''''''''''''''''''''''''''''''''
    '                              '
    '    TIMER TICK                '
    '                              '
    ''''''''''''''''''''''''''''''''
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While another read or write is in progress this tick does nothing, and the next tick
        ' tries again.
        If ReadWrite.busy Then Exit Sub

        ' Stopping the timer during the reads keeps ticks from piling up. Once a tick has run,
        ' polling repeats every 3000 ms.
        Timer1.Enabled = False
        Timer1.Interval = 3000
        ' Because of AndAlso, group 23 is not read when the group 29 read fails.
        If Routine.ReadGroup(29, False) = True AndAlso Routine.ReadGroup(23, False) = True Then
            loadValues()
            EnabComp(True)
        Else
            EnabComp(False)
        End If
        Timer1.Enabled = True
    End Sub

    ''''''''''''''''''''''''''''''''
    '                              '
    '    FORM CLOSING              '
    '                              '
    ''''''''''''''''''''''''''''''''
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer keeps ticks from reading the device or touching controls once the
        ' form is closing.
        Timer1.Enabled = False
    End Sub


End Class
