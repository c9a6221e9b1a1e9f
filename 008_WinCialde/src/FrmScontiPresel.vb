''' <summary>
''' Edits twelve values held at addresses 6929 to 6940, one per TextBox_n and HScrollBar_n pair. On
''' load the form locks GroupBox1 and the control box and starts Timer1, whose one tick passes every
''' address to Ondat; closing passes the same twelve to Offdat. Updates arrive as an address in
''' Slabel0 and a value in Slabel1 and are shown through EditControl, while Nowrite stops those
''' programmatic changes from being written back. After twelve in-range updates the form unlocks,
''' and from then on user scrolling is sent out through WriteControl.
''' </summary>
Public Class FrmScontiPresel


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turned off first so the twelve addresses go to Ondat only once.
        Timer1.Enabled = False
        For x As Integer = 0 To 11
            Ondat(6929 + x)
        Next
    End Sub

    Private Sub FrmPrezziPresel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        For x As Integer = 0 To 11
            Offdat(6929 + x)
        Next
    End Sub


#Region "Gestione Messaggi"
    Private Sub FrmPrezziPresel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The group and control box stay locked until LabelA_TextChanged has counted twelve
        ' updates.
        GroupBox1.Enabled = False
        ControlBox = False
        Timer1.Enabled = True
        'Messaggistica
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim C As Control
        Dim numeroForm As Byte
        Dim Colle As New Collection
        Colle.Add(GroupBox1)
        Call VisualizzaMessaggi(Colle, Titolo(Me))
        numeroForm = NumForm(Me)

        For Each C In GroupBox1.Controls
            If TypeOf C Is Label Then
                ' The label's name minus its first five characters follows the form's message, so
                ' a label named Label3 would show that message, a space and 3.
                C.Text = Matrice(numeroForm, 3) + " " + C.Name.Substring(5)
            End If
        Next
    End Sub
#End Region

    'Gestione della scrittura contemporanea
#Region "Sincronizzazione con macchina in scrittura"
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private Nowrite As Boolean = True
    ''' <summary>
    ''' Counts in-range updates since load and goes back to zero only when it reaches 12.
    ''' </summary>
    Private an As Byte
    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        'SE NON è ABILITATA LA SCRITTURA allora esci
        If sender.Enabled = False Then Exit Sub
        ' Set before EditControl so the ValueChanged events these programmatic updates raise are
        ' ignored and not written back.
        Nowrite = True

        Dim NumAddress As Long = Val(Slabel0.Text)
        Dim Valor As Long = Val(Slabel1.Text)


        Select Case NumAddress
            Case 6929 To 6940
                Dim x As Byte
                ' Offset into the twelve pairs: address 6935 gives x = 6, which selects TextBox_7
                ' and HScrollBar_7.
                x = CByte(NumAddress - 6929)
                ' Each handled change of either label with an in-range address adds one, repeats
                ' included.
                an = CByte(an + 1)
                Select Case x
                    Case 0  'TextBox_1
                        EditControl(TextBox_1, HScrollBar_1, Valor, False, False)
                    Case 1  'TextBox_2
                        EditControl(TextBox_2, HScrollBar_2, Valor, False, False)
                    Case 2  'TextBox_3
                        EditControl(TextBox_3, HScrollBar_3, Valor, False, False)
                    Case 3  'TextBox_4
                        EditControl(TextBox_4, HScrollBar_4, Valor, False, False)
                    Case 4  'TextBox_5
                        EditControl(TextBox_5, HScrollBar_5, Valor, False, False)
                    Case 5  'TextBox_6
                        EditControl(TextBox_6, HScrollBar_6, Valor, False, False)
                    Case 6  'TextBox_7
                        EditControl(TextBox_7, HScrollBar_7, Valor, False, False)
                    Case 7  'TextBox_8
                        EditControl(TextBox_8, HScrollBar_8, Valor, False, False)
                    Case 8  'TextBox_9
                        EditControl(TextBox_9, HScrollBar_9, Valor, False, False)
                    Case 9  'TextBox_10
                        EditControl(TextBox_10, HScrollBar_10, Valor, False, False)
                    Case 10  'TextBox_11
                        EditControl(TextBox_11, HScrollBar_11, Valor, False, False)
                    Case 11 'TextBox_12
                        EditControl(TextBox_12, HScrollBar_12, Valor, False, False)
                End Select
        End Select
        Nowrite = False
        ' Reaching exactly 12 unlocks the form for manual editing.
        If an = 12 Then
            an = 0
            GroupBox1.Enabled = True
            ControlBox = True
        End If
    End Sub
#End Region

    Private Sub PrezziPresel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar_1.ValueChanged, HScrollBar_2.ValueChanged, HScrollBar_3.ValueChanged, HScrollBar_4.ValueChanged, HScrollBar_5.ValueChanged, HScrollBar_6.ValueChanged, HScrollBar_7.ValueChanged, HScrollBar_8.ValueChanged, HScrollBar_9.ValueChanged, HScrollBar_10.ValueChanged, HScrollBar_11.ValueChanged, HScrollBar_12.ValueChanged
        'Se stiamo scrivendo sullo zoccolo inibisci e non fa via manuale
        If Nowrite = True Then Exit Sub
        SetScroll(sender, 5)
        Nome = sender.Name
        Valore = sender.Value
        ' Takes the characters after the first underscore, so HScrollBar_7 yields 7.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))
        ' Maps the control to its address pair: index 7 gives NAdd 6935 and NAddR 6947, and both
        ' go to WriteControl with the new value.
        NAdd = 6929 + CInt(Indice - 1)
        NAddR = 6941 + CInt(Indice - 1)
        WriteControl(NAdd, NAddR, Valore)
    End Sub

End Class
