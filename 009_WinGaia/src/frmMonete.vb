''' <summary>
''' Monete (read only): the 16 not resettable counters on the first tab, the 16 resettable
''' ones on the second.
''' </summary>
Public Class frmMonete

    Private Sub frmMonete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIForm
        Timer1.Enabled = True
        InitMessaggi()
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer fires once, so the entries are requested after the form has loaded.
        Timer1.Enabled = False
        For i = 0 To 15
            Seriale.Ondat(EPMA_BATTUTEMON_NA_S1 + i)
            Seriale.Ondat(EPMA_BATTUTEMON_A_S1 + i)
        Next
    End Sub

    Private Sub frmMonete_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For i = 0 To 15
            Seriale.Offdat(EPMA_BATTUTEMON_NA_S1 + i)
            Seriale.Offdat(EPMA_BATTUTEMON_A_S1 + i)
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
            Case EPMA_BATTUTEMON_NA_S1 To EPMA_BATTUTEMON_NA_S1 + 15
                GroupBox2.Controls("Label2_" & CStr(Codice - EPMA_BATTUTEMON_NA_S1 + 1)).Text = dato
            Case EPMA_BATTUTEMON_A_S1 To EPMA_BATTUTEMON_A_S1 + 15
                GroupBox3.Controls("Label6_" & CStr(Codice - EPMA_BATTUTEMON_A_S1 + 1)).Text = dato
        End Select
    End Sub

End Class
