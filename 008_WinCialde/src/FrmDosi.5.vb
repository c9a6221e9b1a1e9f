' Sets up the FrmDosi form and tears it down. On load it captions the buttons, applies the
' localized texts and starts Timer1. Timer1 fires once and calls Seriale.Ondat on a fixed set of
' indices. On close, Seriale.Offdat runs on those same indices plus many more. Load must come
' first, since only it starts Timer1.
#Region " Imports "

Imports System.Windows.Forms.Form
Imports System.Drawing
Imports System.Text.ASCIIEncoding
Imports System.IO.Ports
#End Region

Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Calls Offdat on every index the timer tick passed to Ondat (440 to 469, 8567 to 8626, 6260,
    ''' 6262, 6265), so closing also covers the further blocks listed below.
    ''' </summary>
    Private Sub FrmDosi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        For i As Byte = 0 To 29
            Seriale.Offdat(440 + i)
        Next

        ' Each base gets 61 indices and the bases are 60 apart, so each block reaches the first
        ' index of the next. For example, 860 to 920 meets 920 to 980, and 8567 to 8627 meets 8627
        ' to 8687.
        For i As Byte = 0 To 60
            Seriale.Offdat(860 + i)
            Seriale.Offdat(920 + i)
            Seriale.Offdat(980 + i)
            Seriale.Offdat(1040 + i)
            Seriale.Offdat(1100 + i)
            Seriale.Offdat(1160 + i)
            Seriale.Offdat(1220 + i)
            Seriale.Offdat(1280 + i)
            Seriale.Offdat(1340 + i)
            Seriale.Offdat(1400 + i)
            Seriale.Offdat(1460 + i)
            Seriale.Offdat(1520 + i)
            Seriale.Offdat(1580 + i)
            Seriale.Offdat(1640 + i)
            Seriale.Offdat(1700 + i)
            Seriale.Offdat(1760 + i)
            Seriale.Offdat(1820 + i)
            Seriale.Offdat(1880 + i)
            Seriale.Offdat(1940 + i)
            Seriale.Offdat(2000 + i)
            Seriale.Offdat(2060 + i)
            Seriale.Offdat(2120 + i)
            Seriale.Offdat(2180 + i)
            Seriale.Offdat(2240 + i)
            Seriale.Offdat(2300 + i)
            Seriale.Offdat(2360 + i)
            Seriale.Offdat(2420 + i)
            Seriale.Offdat(2480 + i)
            Seriale.Offdat(2540 + i)
            Seriale.Offdat(2600 + i)
            Seriale.Offdat(2660 + i)
            Seriale.Offdat(2720 + i)
            Seriale.Offdat(2780 + i)
            Seriale.Offdat(2840 + i)
            Seriale.Offdat(2900 + i)
            Seriale.Offdat(2960 + i)
            Seriale.Offdat(3020 + i)
            Seriale.Offdat(3080 + i)
            Seriale.Offdat(3140 + i)
            Seriale.Offdat(3200 + i)
            Seriale.Offdat(3260 + i)
            Seriale.Offdat(3320 + i)
            Seriale.Offdat(3380 + i)
            Seriale.Offdat(3440 + i)
            Seriale.Offdat(3500 + i)
            Seriale.Offdat(3560 + i)
            Seriale.Offdat(3620 + i)
            Seriale.Offdat(3680 + i)
            Seriale.Offdat(3740 + i)
            Seriale.Offdat(3800 + i)
            Seriale.Offdat(3860 + i)
            Seriale.Offdat(3920 + i)
            Seriale.Offdat(3980 + i)
            Seriale.Offdat(4040 + i)
            Seriale.Offdat(8627 + i)
            Seriale.Offdat(8567 + i)
        Next
        Seriale.Offdat(6260)
        Seriale.Offdat(6262)
        Seriale.Offdat(6265)

    End Sub

    Private Sub FrmDosi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check, so touching these controls from another thread no
        ' longer raises InvalidOperationException.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        For Each ctl As Control In GroupBox1.Controls
            ' Each caption is the control's name from character 7 onward. For example, "Button_12"
            ' becomes "12". A name of exactly 7 characters gives an empty caption, and a shorter
            ' one throws ArgumentOutOfRangeException.
            ctl.Text = ctl.Name.Substring(7)
        Next
        ' GroupBox1 is re-enabled after DisableALL, so it is the only group left usable when the
        ' form opens.
        DisableALL()
        GroupBox1.Enabled = True
        ' Timer1_Tick switches the timer off again, so it fires exactly once per load.
        Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    ''' <summary>
    ''' The order of the Add calls sets the sequence of controls handed to VisualizzaMessaggi along
    ''' with the form's title.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim col As New Collection

        col.Add(Label2)
        col.Add(GroupBox8)
        col.Add(Label1_34)
        col.Add(Label1_36)
        col.Add(Label1_35)
        col.Add(Label1_37)
        col.Add(Label1_38)
        col.Add(Label1_40)


        col.Add(TabControl1.TabPages(0))
        col.Add(TabControl1.TabPages(1))

        col.Add(GroupBox4)
        col.Add(GroupBox2)
        col.Add(GroupBox3)
        col.Add(GroupBox7)
        col.Add(GroupBox5)
        col.Add(GroupBox6)

        col.Add(Label3_0)
        col.Add(Label3_1)
        col.Add(Label3_2)
        col.Add(Label3_3)
        col.Add(Label3_4)

        col.Add(Label3_33)

        col.Add(Label3_5)
        col.Add(Label3_6)
        col.Add(Label3_7)
        col.Add(Label3_8)
        col.Add(Label3_9)
        col.Add(Label3_10)
        col.Add(Label3_11)
        col.Add(Label3_12)
        col.Add(Label3_13)
        col.Add(Label3_14)
        col.Add(Label3_15)
        col.Add(Label3_16)

        col.Add(Label3_17)
        col.Add(Label3_18)
        col.Add(Label3_19)
        col.Add(Label3_20)
        col.Add(Label3_21)
        col.Add(Label3_22)
        col.Add(Label3_23)
        col.Add(Label3_24)
        col.Add(Label3_25)
        col.Add(Label3_26)
        col.Add(Label3_27)
        col.Add(Label3_28)
        col.Add(Label3_29)
        col.Add(Label3_30)
        col.Add(Label3_31)
        col.Add(Label3_32)


        MessaggiLingue.VisualizzaMessaggi(col, MessaggiLingue.Titolo(Me))
        ' ThisForm is set here and then used as the row index into MessaggiLingue.Matrice on the
        ' next line.
        ThisForm = MessaggiLingue.NumForm(Me)
        ' This is assigned after VisualizzaMessaggi, so Label2 ends up showing this text followed
        ' by IndexBevanda, even though Label2 is also in the collection.
        Label2.Text = MessaggiLingue.Matrice(ThisForm, 2) & " " & IndexBevanda
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first, so the Ondat calls below run only once.
        Timer1.Enabled = False
        For i As Byte = 0 To 30 - 1
            Seriale.Ondat(440 + i)
        Next
        ' This covers 60 indices, 8567 to 8626, whereas the close handler goes from 8567 up to
        ' 8687.
        For i As Byte = 0 To 60 - 1
            Seriale.Ondat(8567 + i)
        Next
        Seriale.Ondat(6260)
        Seriale.Ondat(6262)
        Seriale.Ondat(6265)
    End Sub

End Class
