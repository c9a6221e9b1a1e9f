''' <summary>
''' Configurazione > Menu Ridotto: one box per menu entry of the machine, EPMA_SCELTAMENU to
''' EPMA_PRESELEZIONI12 (87 to 164, no RAM twins), box CheckBox&lt;entry&gt;. As in the sister form a
''' box is checked when its bit (bit 0) is clear. The tabs open once every entry is read.
''' </summary>
Public Class frmMenuRidotto

    Dim OnInit As Boolean = True        'flag utilizzato per evitare segnali di riscrittura non voluti
    Dim ParLong(EPMA_PRESELEZIONI12) As Long    'valore letto di ogni voce
    Dim nr As Integer

    Private Sub FrmMenuRidotto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form.CheckForIllegalCrossThreadCalls = False
        MdiParent = MDIForm
        InitMessaggi()
        For Each Pag As TabPage In TabControl1.TabPages
            For Each Ctrl As Control In Pag.Controls
                If TypeOf Ctrl Is GroupBox Then
                    For Each CkbPar As CheckBox In Ctrl.Controls
                        AddHandler CkbPar.CheckedChanged, AddressOf Par_CheckedChanged
                    Next
                End If
            Next
        Next
        Timer1.Enabled = True
    End Sub

    Public Sub InitMessaggi()
        AggiornaLabel(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        For n = EPMA_SCELTAMENU To EPMA_PRESELEZIONI12
            Seriale.Ondat(n)
        Next
    End Sub

    Private Sub FrmMenuRidotto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For n = EPMA_SCELTAMENU To EPMA_PRESELEZIONI12
            Seriale.Offdat(n)
        Next
    End Sub

    Private Sub LabelA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slabel0.TextChanged, Slabel1.TextChanged
        If sender.Enabled = False Then Exit Sub
        Dim n As Long = Val(Slabel0.Text)
        If n < EPMA_SCELTAMENU Or n > EPMA_PRESELEZIONI12 Then Exit Sub

        ParLong(n) = Val(Slabel1.Text)
        ' Raising OnInit around the assignment makes Par_CheckedChanged return early, so a value
        ' just read is not written straight back.
        Dim OldInit As Boolean = OnInit
        OnInit = True
        CType(Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked = ((ParLong(n) And 1) = 0)
        OnInit = OldInit

        ' Editing opens and change events start writing only once every entry has been read.
        If nr <= EPMA_PRESELEZIONI12 - EPMA_SCELTAMENU Then
            nr += 1
            If nr > EPMA_PRESELEZIONI12 - EPMA_SCELTAMENU Then
                TabControl1.Enabled = True      'riabilita il TabControl
                OnInit = False
            End If
        End If
    End Sub

    Private Sub Par_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If OnInit Then Exit Sub         'solo se nn sono in inizializzazzione
        ' The entry is the number after "CheckBox"; checking clears its bit, unchecking sets it.
        Dim n As Integer = Val(sender.Name.Substring(8))
        If sender.checked Then
            ParLong(n) = ParLong(n) And (Not 1)
        Else
            ParLong(n) = ParLong(n) Or 1
        End If
        WriteControl(n, 0, ParLong(n))
    End Sub
End Class
