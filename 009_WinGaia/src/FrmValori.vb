''' <summary>
''' Forms that MDIForm opens and that no file of the first commit holds. Each is the plainest form
''' its menu item and its entries (Costanti.vb) imply: one row per entry, the entry number, the
''' value it gets through Ondat/SendDato and, where it can be set, a box whose value goes back with
''' WriteControl on Enter (EPROM entry and its RAM twin). Like every form of the engine it carries
''' Slabel0/Slabel1 and InitMessaggi.
''' </summary>
Public Class FrmValori
    Inherits System.Windows.Forms.Form

    Public WithEvents Slabel0 As New Label With {.Visible = False, .Enabled = False}
    Public WithEvents Slabel1 As New Label With {.Visible = False, .Enabled = False}
    Protected Pannello As New System.Windows.Forms.FlowLayoutPanel With {.Dock = System.Windows.Forms.DockStyle.Fill, .AutoScroll = True}
    ' Entry -> RAM twin (0 = none), and entry -> its box.
    Protected Voci As New List(Of Integer)
    Protected Gemelli As New Dictionary(Of Integer, Integer)
    Protected Caselle As New Dictionary(Of Integer, TextBox)
    Protected SoloLettura As Boolean
    Dim NoWrite As Boolean

    Public Sub New()
        Me.Size = New Size(520, 420)
        Me.Controls.Add(Pannello)
        Me.Controls.Add(Slabel0)
        Me.Controls.Add(Slabel1)
    End Sub

    ' Adds Numero entries from Primo; Gemello is the first RAM twin (0 = none).
    Protected Sub Aggiungi(ByVal Titolo As String, ByVal Primo As Integer, ByVal Numero As Integer, Optional ByVal Gemello As Integer = 0)
        For i As Integer = 0 To Numero - 1
            Dim n As Integer = Primo + i
            Dim l As New Label With {.Text = Titolo & " " & (i + 1) & " (" & n & ")", .Width = 160}
            Dim t As New TextBox With {.Name = "TextBox_" & n, .Width = 70, .ReadOnly = SoloLettura}
            Voci.Add(n)
            Gemelli(n) = If(Gemello = 0, 0, Gemello + i)
            Caselle(n) = t
            AddHandler t.KeyPress, AddressOf TextBox_KeyPress
            Pannello.Controls.Add(l)
            Pannello.Controls.Add(t)
            Pannello.SetFlowBreak(t, True)
        Next
    End Sub

    Private Sub FrmValori_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Form.CheckForIllegalCrossThreadCalls = False
        InitMessaggi()
        MdiParent = MDIForm
        For Each n As Integer In Voci
            Seriale.Ondat(n)
        Next
    End Sub

    Private Sub FrmValori_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For Each n As Integer In Voci
            Seriale.Offdat(n)
        Next
    End Sub

    Public Sub InitMessaggi()
        Call AggiornaLabel(Me)
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim t As TextBox = Nothing
        If Not Caselle.TryGetValue(CInt(Val(Slabel0.Text)), t) Then Exit Sub
        NoWrite = True
        t.Text = CStr(Val(Slabel1.Text))
        t.Tag = t.Text
        t.BackColor = Color.White
        NoWrite = False
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If NoWrite Or SoloLettura Or Asc(e.KeyChar) <> 13 Then Exit Sub
        Dim n As Integer = CInt(Mid(sender.Name, 9))
        If Not IsNumeric(sender.text) Then
            sender.text = sender.tag
            MsgBox("Error Value out of Range", MsgBoxStyle.Critical)
            Exit Sub
        End If
        sender.backcolor = Color.GreenYellow
        WriteControl(n, Gemelli(n), CLng(sender.text))
    End Sub
End Class

Public Class frmMenuRidotto
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Menu Ridotto"
        Aggiungi("Menu", EPMA_SCELTAMENU, EPMA_PRESELEZIONI12 - EPMA_SCELTAMENU + 1)
    End Sub
End Class

Public Class FrmConfGen
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Configurazione Generale"
        Aggiungi("Tipo Macchina", EPMA_TIPOMACCHINA, 1, RAMA_TIPOMACCHINA)
        Aggiungi("Bricco Unico", EPMA_BRICCOUNICO, 1, RAMA_BRICCOUNICO)
        Aggiungi("Vel. Motoriduttore", EPMA_VELMOTORID, 1, RAMA_VELMOTORID)
    End Sub
End Class

Public Class FrmPrezzi
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Prezzi"
        Aggiungi("Prezzo", EPMA_PREZ1, RAMA_PREZ1 - EPMA_PREZ1, RAMA_PREZ1)
    End Sub
End Class

Public Class FrmPrezziSel
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Prezzi Selezioni"
        Aggiungi("Selezione", EPMA_PREZZOSEL, RAMA_PREZZOSEL - EPMA_PREZZOSEL, RAMA_PREZZOSEL)
    End Sub
End Class

Public Class FrmPrezziBricco
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Prezzi Bricco"
        Aggiungi("Bricco", EPMA_PREZZOBRI, RAMA_PREZZOBRI - EPMA_PREZZOBRI, RAMA_PREZZOBRI)
    End Sub
End Class

Public Class FrmSconti
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Sconti"
        Aggiungi("Sconto", EPMA_SCONT1, RAMA_SCONT1 - EPMA_SCONT1, RAMA_SCONT1)
    End Sub
End Class

Public Class FrmScontiKey
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Sconti Chiave"
        Aggiungi("Sconto Chiave", EPMA_SCONT1KEY, RAMA_SCONT1KEY - EPMA_SCONT1KEY, RAMA_SCONT1KEY)
    End Sub
End Class

Public Class FrmTecnico
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Tecnico"
        Aggiungi("Abilita Password", EPMA_ABPASSW, 1)
        Aggiungi("Password", EPMA_PASSWORD, 6, RAMA_PASSWORD)
    End Sub
End Class

' Sales counters (read only): not resettable, then resettable.
Public Class frmBattuteCaldo
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Battute Caldo" : SoloLettura = True
        Aggiungi("Battute", EPMA_BATTUTE_NA_S1, EPMA_BATTUTE_A_S1 - EPMA_BATTUTE_NA_S1)
        Aggiungi("Battute Az.", EPMA_BATTUTE_A_S1, EPMA_BATTUTEGRATIS_NA_S1 - EPMA_BATTUTE_A_S1)
    End Sub
End Class

Public Class frmGratisCaldo
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Gratis Caldo" : SoloLettura = True
        Aggiungi("Gratis", EPMA_BATTUTEGRATIS_NA_S1, EPMA_BATTUTEGRATIS_A_S1 - EPMA_BATTUTEGRATIS_NA_S1)
        Aggiungi("Gratis Az.", EPMA_BATTUTEGRATIS_A_S1, EPMA_BATTUTEGRATIS_NA - EPMA_BATTUTEGRATIS_A_S1)
    End Sub
End Class

Public Class frmProvaCaldo
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Prova Caldo" : SoloLettura = True
        Aggiungi("Prova", EPMA_BATTUTEPROVA_NA_S1, EPMA_BATTUTEPROVA_A_S1 - EPMA_BATTUTEPROVA_NA_S1)
        Aggiungi("Prova Az.", EPMA_BATTUTEPROVA_A_S1, EPMA_BATTUTEBRICCO_NA_S1 - EPMA_BATTUTEPROVA_A_S1)
    End Sub
End Class

Public Class frmBricco
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Battute Bricco" : SoloLettura = True
        Aggiungi("Bricco", EPMA_BATTUTEBRICCO_NA_S1, EPMA_BATTUTEBRICCO_A_S1 - EPMA_BATTUTEBRICCO_NA_S1)
        Aggiungi("Bricco Az.", EPMA_BATTUTEBRICCO_A_S1, EPMA_AUDIT_NA - EPMA_BATTUTEBRICCO_A_S1)
    End Sub
End Class

Public Class frmBattutePre
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Battute Preselezioni" : SoloLettura = True
        Aggiungi("Preselezione", EPMA_BATTUTEPRE_NA_S1, EPMA_BATTUTEPRE_A_S1 - EPMA_BATTUTEPRE_NA_S1)
        Aggiungi("Preselezione Az.", EPMA_BATTUTEPRE_A_S1, EPMA_BATTUTEMON_NA_S1 - EPMA_BATTUTEPRE_A_S1)
    End Sub
End Class

Public Class frmMonete
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Monete" : SoloLettura = True
        Aggiungi("Moneta", EPMA_BATTUTEMON_NA_S1, EPMA_BATTUTEMON_A_S1 - EPMA_BATTUTEMON_NA_S1)
        Aggiungi("Moneta Az.", EPMA_BATTUTEMON_A_S1, EPMA_BATTUTEBAN_NA_S1 - EPMA_BATTUTEMON_A_S1)
    End Sub
End Class

Public Class frmBanconote
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Banconote" : SoloLettura = True
        Aggiungi("Banconota", EPMA_BATTUTEBAN_NA_S1, EPMA_BATTUTEBAN_A_S1 - EPMA_BATTUTEBAN_NA_S1)
        Aggiungi("Banconota Az.", EPMA_BATTUTEBAN_A_S1, EPMA_BATTUTEBAN_A_S1 - EPMA_BATTUTEBAN_NA_S1)
    End Sub
End Class
