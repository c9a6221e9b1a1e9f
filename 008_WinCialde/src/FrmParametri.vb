''' <summary>
''' Base of the plain parameter forms that the menus open and no file held (FrmPrezzi, FrmPagamento,
''' FrmConfFreddo, FrmPassword, FrmSconti, FrmScontiKey, FrmOpzioni, FrmPrezziSel, FrmPrezziBricco,
''' FrmDecontatori, frmMenuRidotto). One row a parameter: caption, TextBox and HScrollBar, on the
''' engine of the other forms: Ondat on Load, the values arrive through Slabel0/Slabel1, an edit goes
''' out through WriteControl, Offdat on close. Captions come from the language file (InitMessaggi).
''' </summary>
Public Class FrmParametri
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As New Label
    Public WithEvents Slabel1 As New Label
    Friend Parametri() As Integer
    Friend Etichette As New Collection
    Friend Caselle As New List(Of TextBox)
    Friend Barre As New List(Of HScrollBar)
    Dim NoWrite As Boolean
    Dim ThisForm As Byte

    'Crea una riga per ogni numero di parametro.
    Protected Sub CreaRighe(ByVal Numeri() As Integer)
        Dim I As Integer
        Parametri = Numeri
        For I = 0 To Numeri.Length - 1
            Dim L As New Label With {.Location = New Point(12, 15 + I * 28), .Size = New Size(180, 20), .Text = CStr(Numeri(I))}
            Dim T As New TextBox With {.Location = New Point(200, 12 + I * 28), .Size = New Size(70, 20), .Name = "TextBox" & I}
            Dim H As New HScrollBar With {.Location = New Point(280, 12 + I * 28), .Size = New Size(200, 20), .Name = "HScrollBar" & I, .LargeChange = 1}
            AddHandler H.ValueChanged, AddressOf HScrollBar_ValueChanged
            AddHandler T.Validated, AddressOf TextBox_Validated
            Etichette.Add(L)
            Caselle.Add(T)
            Barre.Add(H)
            Controls.AddRange(New Control() {L, T, H})
        Next
        Slabel0.Visible = False
        Slabel1.Visible = False
        Controls.Add(Slabel0)
        Controls.Add(Slabel1)
        ClientSize = New Size(495, 20 + Numeri.Length * 28)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
    End Sub

    Private Sub FrmParametri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim I As Integer
        Dim txt As String
        ThisForm = NumForm(Me)
        NoWrite = True
        For I = 0 To Parametri.Length - 1
            ' Il nibble basso del comando e' il numero di byte meno uno.
            txt = Hex(Asc(Mid(Addloop(Parametri(I)), 3, 1)))
            Barre(I).Maximum = 256 ^ (Val("&H" & Mid(txt, Len(txt), 1)) + 1) - 1
        Next
        InitMessaggi()
        NoWrite = False
        For I = 0 To Parametri.Length - 1
            Ondat(Parametri(I))
        Next
    End Sub

    Public Sub InitMessaggi()
        VisualizzaMessaggi(Etichette, Titolo(Me))
    End Sub

    Private Sub FrmParametri_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Integer
        For I = 0 To Parametri.Length - 1
            Offdat(Parametri(I))
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim I As Integer = Array.IndexOf(Parametri, CInt(Val(Slabel0.Text)))
        If I < 0 Then Exit Sub
        NoWrite = True
        EditControl(Caselle(I), Barre(I), Val(Slabel1.Text))
        Caselle(I).Tag = Caselle(I).Text
        NoWrite = False
    End Sub

    Private Sub HScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NoWrite = True Then Exit Sub
        Dim I As Integer = Barre.IndexOf(sender)
        Caselle(I).Text = CStr(sender.Value)
        WriteControl(Parametri(I), 0, sender.Value)
    End Sub

    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim I As Integer = Caselle.IndexOf(sender)
        Dim V As Long = Val(sender.Text)
        If V > Barre(I).Maximum Then V = Barre(I).Maximum
        If V < 0 Then V = 0
        Barre(I).Value = V
    End Sub
End Class
