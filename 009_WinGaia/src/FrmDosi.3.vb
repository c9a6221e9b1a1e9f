' Drives a form whose FlowLayoutPanel1 buttons each select one of 24 parameter blocks. Load
' numbers and wires those buttons, routes every scroll bar to one shared handler, locks all groups
' except the button strip and starts Timer1. Timer1's single tick calls Ondat for a fixed set of
' indices. A click passes the button's 1-based tag to Aggiorna, which locks the groups, sets
' IndexBevanda and calls Ondat for that block's 54 indices. Closing calls Offdat over the whole
' block range and the timer's fixed indices.
Imports System.IO.Ports
Imports System.Threading


Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form

    Private WithEvents HScrollBar0_0 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox0_0 As System.Windows.Forms.TextBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label

    Private Sub EnableALL()
        GroupBox1.Enabled = True
        GroupBox5.Enabled = True
        GroupBox6.Enabled = True
        FlowLayoutPanel1.Enabled = True

        ControlBox = True
    End Sub
    ''' <summary>
    ''' Mirrors EnableALL on the same four containers; clearing ControlBox also hides the title-bar
    ''' close box while the form is locked.
    ''' </summary>
    Private Sub DisableALL()
        GroupBox1.Enabled = False
        GroupBox5.Enabled = False
        FlowLayoutPanel1.Enabled = False
        GroupBox6.Enabled = False

        ControlBox = False

    End Sub
    ''' <summary>
    ''' Calls Offdat for 372 through 2910, a range that covers all 24 blocks Aggiorna can request
    ''' (the last ends at 1667). It then repeats the indices that Timer1_Tick passed to Ondat.
    ''' </summary>
    Private Sub FrmDosi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer

        For i = 372 To 2910
            Offdat(i)
        Next

        Offdat(71)
        Offdat(75)
        Offdat(3)

        Offdat(2964)
        ' Step 7 from 2964 lands exactly on 3041, giving 12 indices: 2964, 2971, … 3041.
        For i = 2964 To 3041 Step 7
            Offdat(i)
        Next

        Offdat(83)
        Offdat(84)

    End Sub

    Private Sub FrmDosi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Turns off the WinForms cross-thread check, so touching controls from another thread
        ' raises no exception.
        CheckForIllegalCrossThreadCalls = False
        modifyHscroll(Me)
        InitMessaggi()

        Dim i As Integer
        For i = 0 To FlowLayoutPanel1.Controls.Count - 1
            ' The Tag is 1-based to match Aggiorna's cases, so the first control gets tag 1 and
            ' selects block 372.
            FlowLayoutPanel1.Controls.Item(i).Tag = i + 1
            AddHandler FlowLayoutPanel1.Controls.Item(i).Click, AddressOf Button_Click
        Next
        Dim hs As New HScrollBar

        For i = 0 To Panel1.Controls.Count - 1
            If TypeOf (Panel1.Controls.Item(i)) Is HScrollBar Then
                hs = Panel1.Controls.Item(i)
                AddHandler hs.ValueChanged, AddressOf HScrollBar_ValueChanged
            End If
        Next
        For i = 0 To Panel2.Controls.Count - 1
            If TypeOf (Panel2.Controls.Item(i)) Is HScrollBar Then
                hs = Panel2.Controls.Item(i)
                AddHandler hs.ValueChanged, AddressOf HScrollBar_ValueChanged
            End If
        Next
        For i = 0 To Panel3.Controls.Count - 1
            If TypeOf (Panel3.Controls.Item(i)) Is HScrollBar Then
                hs = Panel3.Controls.Item(i)
                AddHandler hs.ValueChanged, AddressOf HScrollBar_ValueChanged
            End If
        Next

        ' These two bars sit outside the panel loops, so they are wired by name.
        AddHandler HScrollBar0_0.ValueChanged, AddressOf HScrollBar_ValueChanged
        AddHandler HScrollBar0_1.ValueChanged, AddressOf HScrollBar_ValueChanged


        DisableALL()
        ' Only the selection strip stays usable until a block is picked.
        FlowLayoutPanel1.Enabled = True
        Timer1.Enabled = True
        If Is303o(Costanti.TipoMacchina) = True Then
            Button17.Enabled = False : Button18.Enabled = False
            Button19.Enabled = False : Button20.Enabled = False
            Button21.Enabled = False : Button22.Enabled = False
            Button23.Enabled = False : Button24.Enabled = False
        End If

        If cRev < 4 Then EnableComand(False)

        TopMost = True
        MdiParent = MDIForm

    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)

        Dim i As Integer
        'label "usoInterno"
        For i = 0 To FlowLayoutPanel1.Controls.Count - 1
            ' The label text is followed by the 1-based position, so the control at index 0 ends
            ' in "1".
            FlowLayoutPanel1.Controls.Item(i).Text = Label_uso_interno.Text & i + 1
        Next

        ' These three captions sit 31–33 entries past the offset that startReturn gives for this
        ' form.
        Button25.Text = lista(startReturn(Me) + 31)
        Button26.Text = lista(startReturn(Me) + 32)
        Button27.Text = lista(startReturn(Me) + 33)

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' Disabling the timer first makes this run once after Load.
        Timer1.Enabled = False

        For i = 2964 To 3041 Step 7
            Ondat(i)
        Next
        Ondat(71)
        Ondat(75)
        Ondat(3)

        Ondat(83)
        Ondat(84)

    End Sub


    Private Sub Aggiorna(ByVal indice)
        Dim i As Integer
        Dim Num_param As Integer
        DisableALL()

        ' Each block is 54 indices wide, starting at 372 + 54 × (indice − 1). For example, indice
        ' 3 gives 480, and the loop below reads 480 through 533.
        Select Case indice
            Case 1
                Num_param = 372
            Case 2
                Num_param = 426
            Case 3
                Num_param = 480
            Case 4
                Num_param = 534
            Case 5
                Num_param = 588

            Case 6
                Num_param = 642
            Case 7
                Num_param = 696

            Case 8
                Num_param = 750
            Case 9
                Num_param = 804
            Case 10
                Num_param = 858

            Case 11
                Num_param = 912
            Case 12
                Num_param = 966
            Case 13
                Num_param = 1020
            Case 14
                Num_param = 1074

            Case 15
                Num_param = 1128
            Case 16
                Num_param = 1182
            Case 17
                Num_param = 1236

            Case 18
                Num_param = 1290
            Case 19
                Num_param = 1344
            Case 20
                Num_param = 1398

            Case 21
                Num_param = 1452
            Case 22
                Num_param = 1506

            Case 23
                Num_param = 1560
            Case 24
                Num_param = 1614
        End Select

        ' Stored zero-based, one less than the button tag.
        IndexBevanda = indice - 1
        'ricevo
        For i = 0 To 53
            Ondat(Num_param + i)
        Next

    End Sub

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer

        ' sender is typed Object, so Tag, Text and BackColor are resolved late-bound at run time.
        Aggiorna(sender.tag)

        GroupBox1.Text = sender.text
        GroupBox6.Text = sender.text

        ' Every button is reset before the clicked one is tinted, so only the current selection
        ' stays highlighted.
        For i = 0 To FlowLayoutPanel1.Controls.Count - 1
            FlowLayoutPanel1.Controls.Item(i).BackColor = SystemColors.Control
        Next

        sender.backcolor = Drawing.Color.LightSteelBlue

    End Sub



End Class
