''' <summary>
''' Shows twelve preset prices held by the machine at addresses 6905 to 6916 and lets the operator
''' change them with scroll bars. The timer's first tick calls Ondat for each address, and each
''' reply arrives as text in Slabel0 (address) and Slabel1 (value), which LabelA_TextChanged routes
''' into the matching textbox and scroll bar pair. The controls and the close box stay disabled
''' until twelve in-range replies have been counted. After that, operator scroll changes are sent
''' out through WriteControl, and closing the form calls Offdat for the same twelve addresses.
''' </summary>
Public Class FrmPrezziPresel

    ''' <summary>
    ''' True while a value read from the machine is applied, so the scroll bar handler does not send
    ''' it back as an operator change.
    ''' </summary>
    ' True until the form's first value arrives: Mono raises ValueChanged when InitializeComponent sets a Minimum.
    Private Nowrite As Boolean = True
    ''' <summary>
    ''' Counts replies in the 6905 to 6916 range, duplicates included; reaching 12 unlocks the form
    ''' and resets it to zero.
    ''' </summary>
    Private Ac As Byte

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Index As Integer
        ' The timer is switched off first so Ondat is called only once per form load.
        Timer1.Enabled = False
        For Index = 0 To 11
            Ondat(6905 + Index) 'Aspetto stato ricezione
        Next
    End Sub

    Private Sub FrmPrezziPresel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Index As Integer
        For Index = 0 To 11
            Offdat(6905 + Index)
        Next
    End Sub

    Private Sub FrmPrezziPresel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        GroupBox1.Enabled = False 'Disabilita eventuali click su controlli successive alla prima lettura
        Me.ControlBox = False
        Me.Timer1.Enabled = True
        InitMessaggi()
        Me.TopMost = True
    End Sub

    Public Sub InitMessaggi()
        Dim Ctl As Control
        Dim Elenco As New Collection
        Dim m_NumForm As Byte
        Elenco.Add(GroupBox1)
        VisualizzaMessaggi(Elenco, Titolo(Me))

        m_NumForm = NumForm(Me)
        For Each Ctl In GroupBox1.Controls
            If TypeOf (Ctl) Is Label Then
                ' Each label gets the form's Matrice text plus its own name from the sixth
                ' character on, so label names must be at least five characters long.
                Ctl.Text = Matrice(m_NumForm, 3) + " " + Ctl.Name.Substring(5)
            End If
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        Dim Indice As Byte
        Dim Valore As Long
        Dim Indirizzo As Long

        ' Text changes made while the sending label is disabled are ignored.
        If sender.Enabled = False Then Exit Sub
        ' Raised while EditControl runs, so the ValueChanged it triggers on the scroll bar is not
        ' written back to the machine.
        Nowrite = True

        ' Both labels are read whatever label changed; for example, address 6910 gives index 5 and
        ' updates TextBox_6 and HScrollBar_6.
        Indirizzo = CLng(Val(Slabel0.Text))
        Valore = CLng(Val(Slabel1.Text))
        Select Case Indirizzo
            Case 6905 To 6916
                Indice = CByte(Indirizzo - 6905)   'Trova l'indice
                Ac = Ac + 1
                Select Case Indice
                    Case 0
                        EditControl(TextBox_1, HScrollBar_1, Valore, False, False)
                    Case 1
                        EditControl(TextBox_2, HScrollBar_2, Valore, False, False)
                    Case 2
                        EditControl(TextBox_3, HScrollBar_3, Valore, False, False)
                    Case 3
                        EditControl(TextBox_4, HScrollBar_4, Valore, False, False)
                    Case 4
                        EditControl(TextBox_5, HScrollBar_5, Valore, False, False)
                    Case 5
                        EditControl(TextBox_6, HScrollBar_6, Valore, False, False)
                    Case 6
                        EditControl(TextBox_7, HScrollBar_7, Valore, False, False)
                    Case 7
                        EditControl(TextBox_8, HScrollBar_8, Valore, False, False)
                    Case 8
                        EditControl(TextBox_9, HScrollBar_9, Valore, False, False)
                    Case 9
                        EditControl(TextBox_10, HScrollBar_10, Valore, False, False)
                    Case 10
                        EditControl(TextBox_11, HScrollBar_11, Valore, False, False)
                    Case 11
                        EditControl(TextBox_12, HScrollBar_12, Valore, False, False)
                End Select
        End Select
        Nowrite = False
        ' Twelve counted replies unlock editing, even if some were repeats of the same address.
        If Ac = 12 Then
            Ac = 0
            GroupBox1.Enabled = True
            Me.ControlBox = True
        End If
    End Sub

    Private Sub PrezziPresel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar_1.ValueChanged, HScrollBar_2.ValueChanged, HScrollBar_3.ValueChanged, HScrollBar_4.ValueChanged, HScrollBar_5.ValueChanged, HScrollBar_6.ValueChanged, HScrollBar_7.ValueChanged, HScrollBar_8.ValueChanged, HScrollBar_9.ValueChanged, HScrollBar_10.ValueChanged, HScrollBar_11.ValueChanged, HScrollBar_12.ValueChanged
        If (Nowrite) Then Exit Sub
        SetScroll(sender, 5)
        Nome = sender.Name
        Valore = sender.Value

        ' The index is the text after the underscore, so "HScrollBar_12" gives 12, NAdd 6916 and
        ' NAddR 6928.
        Indice = Mid(Nome, InStr(Nome, "_") + 1, Len(Nome) - InStr(Nome, "_"))

        NAdd = 6905 + CInt(Indice - 1)
        NAddR = 6917 + CInt(Indice - 1)

        WriteControl(NAdd, NAddR, Valore)
    End Sub
End Class
