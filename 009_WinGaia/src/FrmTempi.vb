''' <summary>
''' Keeps a fixed set of 38 numeric addresses in step with paired text box and scroll bar controls.
''' The first timer tick passes each address to Ondat, and closing the form passes the same list to
''' Offdat. Incoming values arrive as text in Slabel0 (address) and Slabel1 (value), and
''' LabelA_TextChanged copies them into the matching controls. When the user moves a scroll bar, the
''' Slave handlers map it back to an address pair and call WriteControl. NoWrite is shared between
''' these paths so that values pushed into the bars are not written back, and EnableComponent
''' unlocks the tabs once enough updates have been counted.
''' </summary>
Public Class FrmTempi
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private NoWrite As Boolean = True
    ''' <summary>
    ''' Runs once, because the timer disables itself first, and only after Load has finished. The
    ''' address list here must match the one in FormClosed and the cases handled in
    ''' LabelA_TextChanged. Addresses 257 to 264 are the NAddR partners of 249 to 256 and have no
    ''' case of their own.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        Dim I As Integer

        For I = 249 To 264
            Ondat(I)
        Next
        Ondat(4032)
        Ondat(4036)
        Ondat(4121)
        Ondat(4122)
        Ondat(4123)
        Ondat(4124)
        For I = 0 To 7
            Ondat(4125 + I)
        Next
        Ondat(315)
        Ondat(4875)
        Ondat(4876)
        Ondat(4901)
        Ondat(4905)
        Ondat(4907)
        Ondat(4909)
        Ondat(4977)

    End Sub
    ''' <summary>
    ''' Uses the same address list as Timer1_Tick, in the same order, so every address passed to
    ''' Ondat is also released.
    ''' </summary>
    Private Sub FrmTempi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Integer
        For I = 249 To 264
            Offdat(I)
        Next
        Offdat(4032)
        Offdat(4036)
        Offdat(4121)
        Offdat(4122)
        Offdat(4123)
        Offdat(4124)
        For I = 0 To 7
            Offdat(4125 + I)
        Next
        Offdat(315)

        Offdat(4875)
        Offdat(4876)
        Offdat(4901)
        Offdat(4905)
        Offdat(4907)
        Offdat(4909)
        Offdat(4977)
    End Sub

    ''' <summary>
    ''' The tab control stays disabled until EnableComponent runs after the incoming updates have
    ''' been counted.
    ''' </summary>
    Private Sub FrmTempi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TopMost = True
        Me.MdiParent = MDIForm
        modifyHscroll(Me)
        TabControl1.Enabled = False

        InitMessaggi()
        Timer1.Enabled = True
    End Sub
    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    ''' <summary>
    ''' Counts handled label change events, not distinct addresses. The target of 38 equals the
    ''' number of addresses passed to Ondat.
    ''' </summary>
    Private af As Integer
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        ' Sender is late-bound, so any control raising the event must expose Enabled.
        If sender.Enabled = False Then Exit Sub
        ' Set before EditControl moves a scroll bar, so the ValueChanged handlers exit instead of
        ' writing the value back.
        NoWrite = True

        ' Val reads only a leading number. Text that is not a number gives 0, which matches no
        ' case, yet the update is still counted in af.
        Dim Address As Long = Val(Slabel0.Text)
        Dim Value As Long = Val(Slabel1.Text)
        Select Case Address

            Case 249
                EditControl(TextBox1_1, HScrollBar1_1, Value, True)
            Case 250
                EditControl(TextBox1_2, HScrollBar1_2, Value, True)
            Case 251
                EditControl(TextBox1_3, HScrollBar1_3, Value, True)
            Case 252
                EditControl(TextBox1_4, HScrollBar1_4, Value)
            Case 253
                EditControl(TextBox1_5, HScrollBar1_5, Value)
            Case 254
                EditControl(TextBox1_6, HScrollBar1_6, Value, True)
            Case 255
                EditControl(TextBox1_7, HScrollBar1_7, Value)
            Case 256
                EditControl(TextBox1_8, HScrollBar1_8, Value)
            Case 4032
                EditControl(TextBox1_9, HScrollBar1_9, Value, True)
            Case 4036
                EditControl(TextBox1_10, HScrollBar1_10, Value)
            Case 4121
                EditControl(TextBox2_0, HScrollBar2_0, Value, True)
            Case 4122
                EditControl(TextBox2_1, HScrollBar2_1, Value, True)
            Case 4123
                ' The text box shows five times the raw value and overrides what EditControl
                ' wrote. For example, a raw 12 is shown as 60.
                EditControl(TextBox2_2, HScrollBar2_2, Value) : TextBox2_2.Text = Value * 5
            Case 4124
                EditControl(TextBox2_3, HScrollBar2_3, Value)
            Case 4125
                EditControl(TextBox2_4, HScrollBar2_4, Value)
            Case 4126
                EditControl(TextBox2_5, HScrollBar2_5, Value)
            Case 4127
                EditControl(TextBox2_6, HScrollBar2_6, Value)
            Case 4128
                EditControl(TextBox2_7, HScrollBar2_7, Value)
            Case 4129
                EditControl(TextBox2_8, HScrollBar2_8, Value)
            Case 4130
                EditControl(TextBox2_9, HScrollBar2_9, Value)
            Case 4131
                EditControl(TextBox2_10, HScrollBar2_10, Value)
            Case 4132
                EditControl(TextBox2_11, HScrollBar2_11, Value)
            Case 315
                ' This value drives no control directly. EnableComponent later tests its bit 4 to
                ' decide whether the TextBox2_2 group is usable.
                RPCFLO = Value

            Case 4875
                EditControl(TextBox2_12, HScrollBar2_12, Value)
                ' A raw zero is shown as "Off" rather than as a number.
                If HScrollBar2_12.Value = 0 Then TextBox2_12.Text = "Off"
            Case 4876
                EditControl(TextBox2_13, HScrollBar2_13, Value)
                If HScrollBar2_13.Value = 0 Then TextBox2_13.Text = "Off"
            Case 4901
                ' Address 4901 only toggles the TextBox2_12 group. The group is disabled when
                ' connected and the slave board code is not 652, or when it is 652 and the value
                ' is 2. For example, code 652 with value 1 leaves the group enabled.
                If (Connect = True AndAlso ((CodiceSchedaSlave <> 652) OrElse ((CodiceSchedaSlave = 652) AndAlso (Value = 2)))) Then
                    Label2.Enabled = False
                    TextBox2_12.Enabled = False
                    HScrollBar2_12.Enabled = False
                Else
                    Label2.Enabled = True
                    TextBox2_12.Enabled = True
                    HScrollBar2_12.Enabled = True
                End If
            Case 4905
                EditControl(TextBox2_14, HScrollBar2_14, Value, True)
            Case 4907
                EditControl(TextBox2_15, HScrollBar2_15, Value, True)
            Case 4909
                EditControl(TextBox2_16, HScrollBar2_16, Value, True)
            Case 4977
                EditControl(TextBox1_11, HScrollBar1_11, Value)

        End Select
        ' Cleared after every update, which also ends the initial True state that blocks writes
        ' during startup.
        NoWrite = False
        af = af + 1
        ' The equality test fires only when the count reaches exactly 38. Later updates keep
        ' incrementing af without calling EnableComponent again.
        If af = 38 Then EnableComponent()
    End Sub

    ''' <summary>
    ''' Grays out controls that do not apply to the current machine type, slave state or connection.
    ''' The TipoMacchina checks only ever disable controls, and only the RPCFLO and connection
    ''' checks at the end re-enable theirs.
    ''' </summary>
    Public Sub EnableComponent()


        TabControl1.Enabled = True

        If slaveC = True Then

            GroupBox2.Enabled = True
        Else
            GroupBox2.Enabled = False
        End If

        ' The two IsSol checks are mutually exclusive, so exactly one of the groups (7 and 8, or 3
        ' and 10) ends up disabled.
        If (IsSol(TipoMacchina) = False) Then
            Label1_7.Enabled = False
            Label1_8.Enabled = False
            TextBox1_7.Enabled = False
            TextBox1_8.Enabled = False
            HScrollBar1_7.Enabled = False
            HScrollBar1_8.Enabled = False
        End If


        If (IsSol(TipoMacchina) = True) Then
            Label1_3.Enabled = False
            TextBox1_3.Enabled = False
            HScrollBar1_3.Enabled = False

            Label1_10.Enabled = False
            TextBox1_10.Enabled = False
            HScrollBar1_10.Enabled = False
        End If

        If (IsExp(TipoMacchina) = False) Then
            Label1_1.Enabled = False
            Label1_2.Enabled = False
            TextBox1_1.Enabled = False
            TextBox1_2.Enabled = False
            HScrollBar1_1.Enabled = False
            HScrollBar1_2.Enabled = False
        End If

        If Is303(TipoMacchina) Then
            Label1_9.Enabled = False
            TextBox1_9.Enabled = False
            HScrollBar1_9.Enabled = False

        End If

        ' Bit mask test. For example, RPCFLO = 6 gives 6 And 4 = 4, which enables the group, while
        ' RPCFLO = 3 gives 0, which disables it.
        If (RPCFLO And 4) = 4 Then  'almeno 1 spirale

            Label4_2.Enabled = True
            TextBox2_2.Enabled = True
            HScrollBar2_2.Enabled = True
        Else
            Label4_2.Enabled = False
            TextBox2_2.Enabled = False
            HScrollBar2_2.Enabled = False
        End If

        ' Uses the same condition as the 4901 case but without the value test, applied to the
        ' TextBox2_13 group.
        If (Connect = True AndAlso (CodiceSchedaSlave <> 652)) Then
            Label1.Enabled = False
            TextBox2_13.Enabled = False
            HScrollBar2_13.Enabled = False
        Else
            Label1.Enabled = True
            TextBox2_13.Enabled = True
            HScrollBar2_13.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Maps a first-tab scroll bar back to its address pair and writes the new value.
    ''' </summary>
    Private Sub Slave1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    HScrollBar1_1.ValueChanged, HScrollBar1_2.ValueChanged, HScrollBar1_3.ValueChanged, HScrollBar1_4.ValueChanged, _
    HScrollBar1_5.ValueChanged, HScrollBar1_6.ValueChanged, HScrollBar1_7.ValueChanged, HScrollBar1_8.ValueChanged, _
    HScrollBar1_9.ValueChanged, HScrollBar1_10.ValueChanged, HScrollBar1_11.ValueChanged

        If NoWrite Then Exit Sub
        Nome = sender.Name
        Valore = sender.Value

        ' Takes everything after the first underscore, so "HScrollBar1_10" yields "10". That text
        ' is then compared with the integer cases.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - (InStr(Nome, "_")))

        Select Case Indice
            Case 1
                ' Bars 1 to 8 pair each address with one 8 higher (249 with 257 up to 256 with
                ' 264). Bars 9 to 11 pair with the next address, for example 4032 with 4033.
                NAdd = 249
                NAddR = NAdd + 8
            Case 2
                NAdd = 250
                NAddR = NAdd + 8
            Case 3
                NAdd = 251
                NAddR = NAdd + 8
            Case 4
                NAdd = 252
                NAddR = NAdd + 8
            Case 5
                NAdd = 253
                NAddR = NAdd + 8
            Case 6
                NAdd = 254
                NAddR = NAdd + 8
            Case 7
                NAdd = 255
                NAddR = NAdd + 8
            Case 8
                NAdd = 256
                NAddR = NAdd + 8
            Case 9
                NAdd = 4032
                NAddR = NAdd + 1
            Case 10
                NAdd = 4036
                NAddR = NAdd + 1
            Case 11
                NAdd = 4977
                NAddR = NAdd + 1
        End Select
        ' Receives both the address and its paired address along with the raw scroll bar value.
        WriteControl(NAdd, NAddR, Valore)
    End Sub

    ''' <summary>
    ''' Same mapping as Slave1_ValueChanged, applied to the second-tab scroll bars.
    ''' </summary>
    Private Sub Slave2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    HScrollBar2_0.ValueChanged, HScrollBar2_1.ValueChanged, HScrollBar2_2.ValueChanged, HScrollBar2_3.ValueChanged, _
    HScrollBar2_4.ValueChanged, HScrollBar2_5.ValueChanged, HScrollBar2_6.ValueChanged, HScrollBar2_7.ValueChanged, _
    HScrollBar2_8.ValueChanged, HScrollBar2_9.ValueChanged, HScrollBar2_10.ValueChanged, HScrollBar2_11.ValueChanged, _
    HScrollBar2_12.ValueChanged, HScrollBar2_13.ValueChanged, HScrollBar2_14.ValueChanged, HScrollBar2_15.ValueChanged, _
    HScrollBar2_16.ValueChanged

        If NoWrite Then Exit Sub
        Valore = sender.Value
        ' Skips the 12 characters of "HScrollBar2_", so "HScrollBar2_16" yields "16". This relies
        ' on every handled bar keeping that exact prefix.
        Indice = sender.name.substring(12)
        Select Case Indice
            Case 0
                ' Offsets differ by range. Addresses 4121 to 4132 pair with one 12 higher (for
                ' example 4125 with 4137), 4875 and 4876 with one 2 higher, and 4905 to 4909 with
                ' the next address.
                NAdd = 4121
                NAddR = NAdd + 12
            Case 1
                NAdd = 4122
                NAddR = NAdd + 12
            Case 2
                NAdd = 4123
                NAddR = NAdd + 12
            Case 3
                NAdd = 4124
                NAddR = NAdd + 12
            Case 4
                NAdd = 4125
                NAddR = NAdd + 12
            Case 5
                NAdd = 4126
                NAddR = NAdd + 12
            Case 6
                NAdd = 4127
                NAddR = NAdd + 12
            Case 7
                NAdd = 4128
                NAddR = NAdd + 12
            Case 8
                NAdd = 4129
                NAddR = NAdd + 12
            Case 9
                NAdd = 4130
                NAddR = NAdd + 12
            Case 10
                NAdd = 4131
                NAddR = NAdd + 12
            Case 11
                NAdd = 4132
                NAddR = NAdd + 12
            Case 12
                NAdd = 4875
                NAddR = NAdd + 2
            Case 13
                NAdd = 4876
                NAddR = NAdd + 2
            Case 14
                NAdd = 4905
                NAddR = NAdd + 1
            Case 15
                NAdd = 4907
                NAddR = NAdd + 1
            Case 16
                NAdd = 4909
                NAddR = NAdd + 1

        End Select
        ' Bar 2_2 writes its raw value, not the five-times figure shown in its text box.
        WriteControl(NAdd, NAddR, Valore)
    End Sub

End Class
