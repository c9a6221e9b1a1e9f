Imports System.Reflection

Partial Public Class FrmConfFreddo

    ' Slave Vega: the 70 spiral sectors (entries 4045 to 4114, one box each, in rows of ten) and
    ' the mode (4115, RAM twin 4116: three buttons). The designer pieces declare the controls but
    ' never create them: InitializeComponent makes each declared one and lays them out.

    Public Sub New()
        InitializeComponent()
    End Sub

    ' Sets a declared WithEvents control (the property of that name, so its Handles clauses join).
    Private Function Crea(Of T As {Control, New})(ByVal nome As String) As T
        Dim c As New T With {.Name = nome}
        Me.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Me, c)
        Return c
    End Function

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "FrmConfFreddo"
        Me.Text = "Slave Vega"
        Me.ClientSize = New Size(760, 400)

        Crea(Of GroupBox)("GroupBox1").SetBounds(8, 8, 740, 280)
        GroupBox1.Text = "Settori"
        For i = 1 To 70
            Dim riga = (i - 1) \ 10, colonna = (i - 1) Mod 10
            Dim t = Crea(Of TextBox)("TextBox" & i)
            t.SetBounds(10 + colonna * 72 + 28, 20 + riga * 36, 36, 20)
            GroupBox1.Controls.Add(t)
            If Me.GetType().GetProperty("Label" & i, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic) IsNot Nothing Then
                Dim l = Crea(Of Label)("Label" & i)
                l.Text = CStr(i)
                l.SetBounds(10 + colonna * 72, 23 + riga * 36, 28, 16)
                GroupBox1.Controls.Add(l)
            End If
        Next

        Crea(Of GroupBox)("GroupBox2").SetBounds(8, 296, 480, 60)
        GroupBox2.Text = "Modo"
        For i = 1 To 3
            Dim r = Crea(Of RadioButton)("RadioButton" & i)
            r.Text = CStr(i - 1)
            r.SetBounds(10 + (i - 1) * 150, 24, 140, 24)
            GroupBox2.Controls.Add(r)
        Next

        Crea(Of GroupBox)("GroupBox3").SetBounds(496, 296, 252, 60)
        Crea(Of Button)("Button1").SetBounds(10, 22, 232, 28)
        Button1.Text = "Reset sectors"
        GroupBox3.Controls.Add(Button1)

        Crea(Of Label)("Slabel0").Visible = False
        Crea(Of Label)("Slabel1").Visible = False
        Me.Controls.AddRange(New Control() {GroupBox1, GroupBox2, GroupBox3, Slabel0, Slabel1})
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmConfFreddo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Form.CheckForIllegalCrossThreadCalls = False
        listaText = New ArrayList
        makeList()
        Call InitMessaggi()
        Me.MdiParent = MDIForm
        ' Locked until the 70 sectors and the mode have come (LabelA_TextChanged unlocks them).
        EnableComponents(False)
        For n = EPMA_ASSSETT To EPMA_TIPOFR
            Ondat(n)
        Next
    End Sub

    Private Sub FrmConfFreddo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        For n = EPMA_ASSSETT To EPMA_TIPOFR
            Offdat(n)
        Next
    End Sub

    Public Sub InitMessaggi()
        'Aggiorna la lingua del Form
        Call AggiornaLabel(Me)
    End Sub

End Class
