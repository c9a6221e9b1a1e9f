''' <summary>
''' Shows and edits twelve values held at addresses 3660 to 3671, each through a text box and a
''' scrollbar. On load the group box is disabled and the control box hidden, then the timer tick
''' calls Ondat once for each of the twelve addresses; closing the form calls Offdat for the same
''' addresses. Each reply arrives as an address in Slabel0 and data in Slabel1, and the text-change
''' handler loads the data into the matching control while Nowrite is set. After twelve replies the
''' form is unlocked. User scrolling sends the new value through WriteControl.
''' </summary>
Public Class FrmScontiPresel
    ''' <summary>
    ''' True while incoming data is loaded into the scrollbars, so the ValueChanged handler does not
    ''' write that value back.
    ''' </summary>
    Dim Nowrite As Boolean
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim x As Integer
        ' The timer is disabled before the loop so the twelve requests go out only once.
        Timer1.Enabled = False
        For x = 0 To 11
            Ondat(3660 + x)
        Next
    End Sub

    Private Sub FrmPrezziPresel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim x As Integer
        For x = 0 To 11
            Offdat(3660 + x)
        Next
    End Sub

    Private Sub FrmPrezziPresel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        modifyHscroll(Me)
        Me.MdiParent = MDIForm
        ' Stays disabled until ab reaches twelve in the reply handler.
        GroupBox1.Enabled = False    'disattivo il box
        Me.ControlBox = False        'attivato solo alla fine
        Timer1.Enabled = True
        InitMessaggi()
    End Sub

    Sub InitMessaggi()
        Dim stringa As String
        Dim x As Integer
        Dim temp As Object
        AggiornaLabel(Me)
        ' Each label named Label1 to Label12 gets its own number appended, so Label3's text ends
        ' in " 3".
        For x = 1 To 12
            stringa = "Label" & CStr(x)
            For Each temp In Me.GroupBox1.Controls
                If TypeOf (temp) Is System.Windows.Forms.Label And temp.name = stringa Then
                    temp.Text = temp.Text & " " & CStr(x)
                End If

            Next
        Next
    End Sub

    ''' <summary>
    ''' Counts replies whose address falls in 3660 to 3671; it is reset when it reaches twelve.
    ''' </summary>
    Dim ab As Byte

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Nadd, Ndat As Long
        Dim myscroll As Byte
        ' While the label is disabled, its text changes are ignored.
        If sender.Enabled = False Then Exit Sub
        Nowrite = True     'indico di non scrivere
        Nadd = Val(Slabel0.Text)
        Ndat = Val(Slabel1.Text)
        Select Case Nadd
            Case 3660 To 3671
                ' For example, address 3665 gives 5, which selects TextBox_6 and HScrollBar_6.
                myscroll = Nadd - 3660
                ab += 1
                Select Case myscroll
                    Case 0
                        EditControl(TextBox_1, HScrollBar_1, Ndat, False, False)
                        ' Zero data is shown as "none", overriding the text EditControl set.
                        If Ndat = 0 Then TextBox_1.Text = "none"
                    Case 1
                        EditControl(TextBox_2, HScrollBar_2, Ndat, False, False)
                        If Ndat = 0 Then TextBox_2.Text = "none"
                    Case 2
                        EditControl(TextBox_3, HScrollBar_3, Ndat, False, False)
                        If Ndat = 0 Then TextBox_3.Text = "none"
                    Case 3
                        EditControl(TextBox_4, HScrollBar_4, Ndat, False, False)
                        If Ndat = 0 Then TextBox_4.Text = "none"
                    Case 4
                        EditControl(TextBox_5, HScrollBar_5, Ndat, False, False)
                        If Ndat = 0 Then TextBox_5.Text = "none"
                    Case 5
                        EditControl(TextBox_6, HScrollBar_6, Ndat, False, False)
                        If Ndat = 0 Then TextBox_6.Text = "none"
                    Case 6
                        EditControl(TextBox_7, HScrollBar_7, Ndat, False, False)
                        If Ndat = 0 Then TextBox_7.Text = "none"
                    Case 7
                        EditControl(TextBox_8, HScrollBar_8, Ndat, False, False)
                        If Ndat = 0 Then TextBox_8.Text = "none"
                    Case 8
                        EditControl(TextBox_9, HScrollBar_9, Ndat, False, False)
                        If Ndat = 0 Then TextBox_9.Text = "none"
                    Case 9
                        EditControl(TextBox_10, HScrollBar_10, Ndat, False, False)
                        If Ndat = 0 Then TextBox_10.Text = "none"
                    Case 10
                        EditControl(TextBox_11, HScrollBar_11, Ndat, False, False)
                        If Ndat = 0 Then TextBox_11.Text = "none"
                    Case 11
                        EditControl(TextBox_12, HScrollBar_12, Ndat, False, False)
                        If Ndat = 0 Then TextBox_12.Text = "none"
                End Select
        End Select
        Nowrite = False    'ripristino lo stato iniziale
        ' ab counts every reply in range, including repeats of the same address, so twelve replies
        ' unlock the form even if some addresses never answered.
        If ab = 12 Then ab = 0 : GroupBox1.Enabled = True : Me.ControlBox = True
    End Sub

    Private Sub PrezziPresel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            HScrollBar_1.ValueChanged, HScrollBar_2.ValueChanged, HScrollBar_3.ValueChanged, HScrollBar_4.ValueChanged, HScrollBar_5.ValueChanged, HScrollBar_6.ValueChanged, HScrollBar_7.ValueChanged, HScrollBar_8.ValueChanged, HScrollBar_9.ValueChanged, HScrollBar_10.ValueChanged, HScrollBar_11.ValueChanged, HScrollBar_12.ValueChanged
        If Nowrite = True Then Exit Sub
        Nome = sender.Name  'nome dello scrollbar
        Valore = sender.Value
        ' The index is the text after the underscore, so "HScrollBar_7" gives "7".
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' For index 7 this gives NAdd 3666 and NAddR 3678; the second address is always twelve
        ' above the first.
        NAdd = 3660 + CInt(Indice - 1)
        NAddR = 3672 + CInt(Indice - 1)
        WriteControl(NAdd, NAddR, Valore)
    End Sub
End Class
