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

' Shown after Connect while the first values come in; it closes itself.
Public Class FrmRead
    Inherits FrmValori
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 2000}
    Public Sub New()
        Me.Text = "Reading..."
        Me.Size = New Size(300, 120)
        SoloLettura = True
        Aggiungi("Machine", EPMA_TIPOMACCHINA, 1)
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
End Class

Public Class FrmBattureSpirali
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Battute Spirali" : SoloLettura = True
        Aggiungi("Settore", EPMA_BATTUTE_NA_S2, EPMA_BATTUTE_A_S2 - EPMA_BATTUTE_NA_S2)
        Aggiungi("Settore Az.", EPMA_BATTUTE_A_S2, EPMA_BATTUTEGRATIS_NA_S2 - EPMA_BATTUTE_A_S2)
    End Sub
End Class

Public Class FrmGratisSpirali
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Gratis Spirali" : SoloLettura = True
        Aggiungi("Settore", EPMA_BATTUTEGRATIS_NA_S2, EPMA_BATTUTEGRATIS_A_S2 - EPMA_BATTUTEGRATIS_NA_S2)
        Aggiungi("Settore Az.", EPMA_BATTUTEGRATIS_A_S2, EPMA_BATTUTEPROVA_NA_S2 - EPMA_BATTUTEGRATIS_A_S2)
    End Sub
End Class

Public Class FrmProvaSpirali
    Inherits FrmValori
    Public Sub New()
        Me.Text = "Prova Spirali" : SoloLettura = True
        Aggiungi("Settore", EPMA_BATTUTEPROVA_NA_S2, EPMA_BATTUTEPROVA_A_S2 - EPMA_BATTUTEPROVA_NA_S2)
        Aggiungi("Settore Az.", EPMA_BATTUTEPROVA_A_S2, EPMA_BATTUTEPROVA_A_S2 - EPMA_BATTUTEPROVA_NA_S2)
    End Sub
End Class
