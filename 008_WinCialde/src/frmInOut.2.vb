' Sets up a diagnostic form that shows input and output channels and lets the user drive outputs
' and toggle a test state. On load, every button in the output and expansion group boxes is wired
' to the shared Out_Click handler. The labels are then handed to VisualizzaMessaggi together with
' the form title, and the input/output panels are shown according to the Slave configuration.
' Finally the output buttons are disabled and a fixed set of Ondat requests is issued. Button1
' sends code 10482 with a value that depends on TestState.
Option Strict Off
Option Explicit On

Partial Public Class frmInOut
    Inherits System.Windows.Forms.Form

    '================================================
    '   modulo rilevazione canali.
    '================================================

    Private Sub frmInOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Ctr As System.Windows.Forms.Control
        Dim Item As System.Windows.Forms.Control

        Control.CheckForIllegalCrossThreadCalls = False
        ' Every button, whichever channel it belongs to, shares the one Out_Click handler, so that
        ' handler must tell the buttons apart by the sender argument.
        For Each Ctr In GroupBoxOUT.Controls
            If TypeOf Ctr Is Button Then
                AddHandler CType(Ctr, Button).Click, AddressOf Out_Click
            End If
        Next

        For Each Item In GroupBoxExp.Controls
            If TypeOf Item Is Button Then
                AddHandler CType(Item, Button).Click, AddressOf Out_Click
            End If
        Next
        ' Labels are given their text before the panels are shown or hidden.
        InitMessaggi()
        TopMost = True

        ' SetSlave picks which panels are visible, EnableOuts(False) locks the output buttons, and
        ' only then does InitDati request the data.
        SetSlave()
        EnableOuts(False)
        InitDati()

    End Sub
    '==============================================================
    'carica le scritte di messaggi corrette
    '==============================================================
    Private Sub InitMessaggi()
        ' The controls are passed to VisualizzaMessaggi in exactly this order, which is not
        ' numeric (for example Label28 comes before Label27). Keep the order when adding or moving
        ' labels.
        Dim Elementi As New Collection

        Elementi.Add(GroupBox1)
        Elementi.Add(GroupBoxOUT)
        Elementi.Add(GroupBox2)
        Elementi.Add(GroupBoxExp)
        Elementi.Add(Label2)
        Elementi.Add(Label3)
        Elementi.Add(Label4)
        Elementi.Add(Label5)
        Elementi.Add(Label6)
        Elementi.Add(Label7)
        Elementi.Add(Label8)
        Elementi.Add(Label9)

        Elementi.Add(Label10)
        Elementi.Add(Label11)
        Elementi.Add(Label12)
        Elementi.Add(Label13)
        Elementi.Add(Label18)
        Elementi.Add(Label19)
        Elementi.Add(Label20)
        Elementi.Add(Label21)
        Elementi.Add(Label22)
        Elementi.Add(Label23)
        Elementi.Add(Label24)
        Elementi.Add(Label28)
        Elementi.Add(Label27)
        Elementi.Add(Label26)
        Elementi.Add(Label25)
        Elementi.Add(Label31)
        Elementi.Add(Label30)
        Elementi.Add(Label29)

        Elementi.Add(Label32)
        Elementi.Add(Label33)
        Elementi.Add(Label34)
        Elementi.Add(Label35)
        Elementi.Add(Label36)
        Elementi.Add(Label37)
        Elementi.Add(Label38)
        Elementi.Add(Label39)
        Elementi.Add(Label40)
        Elementi.Add(Label41)
        Elementi.Add(Label42)

        Elementi.Add(Label68)
        Elementi.Add(Label69)
        Elementi.Add(Label70)
        Elementi.Add(Label71)
        Elementi.Add(Label72)
        Elementi.Add(Label73)
        Elementi.Add(Label79)
        Elementi.Add(Label78)
        Elementi.Add(Label77)
        Elementi.Add(Label76)
        Elementi.Add(Label75)
        Elementi.Add(Label74)

        Elementi.Add(Label84)
        Elementi.Add(Label86)
        Elementi.Add(Label91)
        Elementi.Add(Label90)
        Elementi.Add(Label89)
        Elementi.Add(Label88)
        Elementi.Add(Label87)

        Elementi.Add(Label82)
        Elementi.Add(Label81)
        Elementi.Add(Label92)
        Elementi.Add(Label80)
        Elementi.Add(Label17)
        Elementi.Add(Label16)
        Elementi.Add(Label15)
        Elementi.Add(Label14)
        VisualizzaMessaggi(Elementi, Titolo(Me))
    End Sub
    '===================================
    '   enable controls slave
    '===================================
    Private Sub SetSlave()
        ' Each slot is checked on its own, and values outside the listed cases change nothing.
        Select Case Variabili.Slave(1)
            Case 1, 2
                GroupBoxOUT.Visible = True
                GroupBox2.Visible = True
            Case 3, 4, 5, 6, 7
                ' With Slave(1) = 4 and Slave(2) = 0, IS1 moves to IS2's spot and is shown, while
                ' this Select leaves IS2 unchanged, so the two panels do not sit on top of each
                ' other.
                GroupBoxIS1.Location = GroupBoxIS2.Location
                GroupBoxIS1.Visible = True
        End Select
        Select Case Variabili.Slave(2)
            Case 3, 4, 5, 6, 7
                GroupBoxIS2.Visible = True
        End Select
        Select Case Variabili.Slave(3)
            Case 3, 4, 5, 6, 7
                GroupBoxIS3.Visible = True
        End Select
    End Sub
    '===================================
    '   enable/disable outs
    '===================================
    Private Sub EnableOuts(ByVal P As Boolean)
        Dim Ctr As System.Windows.Forms.Control
        Dim Item As System.Windows.Forms.Control

        ' Disabling also resets button backgrounds to Transparent, clearing any colour set while
        ' they were active. Enabling leaves the colours as they are.
        For Each Ctr In GroupBoxOUT.Controls
            Ctr.Enabled = P
            If P = False Then
                If TypeOf Ctr Is Button Then Ctr.BackColor = Color.Transparent
            End If
        Next
        For Each Item In GroupBoxExp.Controls
            Item.Enabled = P
            If P = False Then
                If TypeOf Item Is Button Then Item.BackColor = Color.Transparent
            End If
        Next
    End Sub
    '===================================
    '   carica tutti gli OUT e IN abilitati
    '===================================
    Private Sub InitDati()

        ' Requests are grouped 10471 to 10476, then 10483, then 10477 to 10480. 10483 is requested
        ' before 10477 to 10480 rather than in numeric order.
        Ondat(10471)
        Ondat(10472)
        Ondat(10473)
        Ondat(10474)
        Ondat(10475)
        Ondat(10476)

        Ondat(10483)

        Ondat(10477)
        Ondat(10478)
        Ondat(10479)
        Ondat(10480)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button and the wait cursor stay in this state after the request, because this
        ' handler does not restore them.
        Button1.Enabled = False
        Cursor = Cursors.WaitCursor
        ' When TestState is True the value sent is 0, and otherwise it is 60.
        If TestState = True Then
            Newdat(10482, 0)
        Else
            Newdat(10482, CByte(60))
        End If
    End Sub

End Class
