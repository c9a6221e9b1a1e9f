''' <summary>
''' Battute caldo (read only): the 24 not resettable counters on the first tab, the 24 resettable
''' ones on the second. It is WinCialde's frmBattuteS1 (60 rows a tab) with the rows past its
''' entries hidden. frmBattutePre, frmMonete and frmBanconote are this form with their own entries
''' (see Voci).
''' </summary>
Public Class frmBattuteCaldo
    Inherits frmBattuteS1

    Public Sub New()
        Voci(Voce, VoceA, Numero, "frmBattuteCaldo", "Battute Caldo", "Selezione")
    End Sub

    ''' <summary>
    ''' First not resettable entry, first resettable entry and number of rows a tab; rows past the
    ''' last entry are hidden.
    ''' </summary>
    Protected Voce As Integer = EPMA_BATTUTE_NA_S1
    Protected VoceA As Integer = EPMA_BATTUTE_A_S1
    Protected Numero As Integer = 24

    ''' <summary>
    ''' Gives a form of this layout its entries, its name and title, and the caption of its rows.
    ''' </summary>
    Protected Sub Voci(ByVal Primo As Integer, ByVal PrimoA As Integer, ByVal Quanti As Integer, ByVal Nome As String, ByVal Titolo As String, ByVal Dicitura As String)
        Voce = Primo : VoceA = PrimoA : Numero = Quanti
        Name = Nome : Text = Titolo
        For Each g In {GroupBox2, GroupBox3}
            For Each Ctrl As Control In g.Controls
                If Ctrl.Name(5) = "1" Or Ctrl.Name(5) = "5" Then Ctrl.Text = Dicitura
                If Val(Ctrl.Name.Substring(7)) > Quanti Then Ctrl.Visible = False
            Next
        Next
    End Sub

    Private Sub frmBattuteCaldo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        InitMessaggi()
        For i = 0 To Numero - 1
            Seriale.Ondat(Voce + i)
            Seriale.Ondat(VoceA + i)
        Next
    End Sub

    ''' <summary>
    ''' Label1_n and Label5_n get the number n after the text AggiornaLabel leaves on them.
    ''' </summary>
    Public Sub InitMessaggi()
        Dim Ctrl As Control
        Call LingueAndCOM.AggiornaLabel(Me)
        For Each Ctrl In GroupBox2.Controls
            If Ctrl.Name(5) = "1" Then Ctrl.Text = Ctrl.Text & " " & Ctrl.Name.Substring(7)
        Next
        For Each Ctrl In GroupBox3.Controls
            If Ctrl.Name(5) = "5" Then Ctrl.Text = Ctrl.Text & " " & Ctrl.Name.Substring(7)
        Next
    End Sub

    Private Sub frmBattuteCaldo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For i = 0 To Numero - 1
            Seriale.Offdat(Voce + i)
            Seriale.Offdat(VoceA + i)
        Next
    End Sub

    ''' <summary>
    ''' The entry is read from Slabel0 and the value from Slabel1; entry n of a block fills the
    ''' value label numbered n + 1 (Label2_ on the first tab, Label6_ on the second).
    ''' </summary>
    Private Sub LabelA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim Codice As Long = Val(Slabel0.Text)
        Dim dato As Long = Val(Slabel1.Text)
        Select Case Codice
            Case Voce To Voce + Numero - 1
                GroupBox2.Controls("Label2_" & CStr(Codice - Voce + 1)).Text = dato
            Case VoceA To VoceA + Numero - 1
                GroupBox3.Controls("Label6_" & CStr(Codice - VoceA + 1)).Text = dato
        End Select
    End Sub

End Class

''' <summary>
''' Battute preselezioni: frmBattuteCaldo on the 12 entries from EPMA_BATTUTEPRE_NA_S1 and EPMA_BATTUTEPRE_A_S1.
''' </summary>
Public Class frmBattutePre
    Inherits frmBattuteCaldo
    Public Sub New()
        Voci(EPMA_BATTUTEPRE_NA_S1, EPMA_BATTUTEPRE_A_S1, 12, "frmBattutePre", "Battute Preselezioni", "Preselezione")
    End Sub
End Class

''' <summary>
''' Monete: frmBattuteCaldo on the 16 entries from EPMA_BATTUTEMON_NA_S1 and EPMA_BATTUTEMON_A_S1.
''' </summary>
Public Class frmMonete
    Inherits frmBattuteCaldo
    Public Sub New()
        Voci(EPMA_BATTUTEMON_NA_S1, EPMA_BATTUTEMON_A_S1, 16, "frmMonete", "Monete", "Moneta")
    End Sub
End Class

''' <summary>
''' Banconote: frmBattuteCaldo on the 16 entries from EPMA_BATTUTEBAN_NA_S1 and EPMA_BATTUTEBAN_A_S1.
''' </summary>
Public Class frmBanconote
    Inherits frmBattuteCaldo
    Public Sub New()
        Voci(EPMA_BATTUTEBAN_NA_S1, EPMA_BATTUTEBAN_A_S1, 16, "frmBanconote", "Banconote", "Banconota")
    End Sub
End Class
