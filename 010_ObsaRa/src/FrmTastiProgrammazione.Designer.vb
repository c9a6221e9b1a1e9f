<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTastiProgrammazione
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTastiProgrammazione))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FullCtr8 = New ObsaRa.FullCtr
        Me.FullCtr7 = New ObsaRa.FullCtr
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.FullCtr0 = New ObsaRa.FullCtr
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.FullCtr8)
        Me.GroupBox1.Controls.Add(Me.FullCtr7)
        Me.GroupBox1.Controls.Add(Me.FullCtr6)
        Me.GroupBox1.Controls.Add(Me.FullCtr5)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.FullCtr0)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 279)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(183, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 21)
        Me.Label6.TabIndex = 38
        Me.Label6.Tag = "11"
        Me.Label6.Text = "TASTO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Location = New System.Drawing.Point(15, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Tag = "10"
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(15, 222)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 13)
        Me.Label8.TabIndex = 36
        Me.Label8.Tag = "9"
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(15, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Tag = "8"
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(15, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(167, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Tag = "7"
        Me.Label10.Text = "Label10"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(15, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Tag = "6"
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Location = New System.Drawing.Point(15, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Tag = "5"
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(15, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Tag = "4"
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(15, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(15, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Tag = "2"
        Me.Label1.Text = "Label1"
        '
        'FullCtr8
        '
        Me.FullCtr8.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr8.Location = New System.Drawing.Point(186, 245)
        Me.FullCtr8.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr8.Name = "FullCtr8"
        Me.FullCtr8.ShowTextValue = Nothing
        Me.FullCtr8.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr8.TabIndex = 27
        Me.FullCtr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr7
        '
        Me.FullCtr7.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr7.Location = New System.Drawing.Point(186, 219)
        Me.FullCtr7.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr7.Name = "FullCtr7"
        Me.FullCtr7.ShowTextValue = Nothing
        Me.FullCtr7.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr7.TabIndex = 26
        Me.FullCtr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr6
        '
        Me.FullCtr6.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr6.Location = New System.Drawing.Point(186, 193)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr6.TabIndex = 25
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr5
        '
        Me.FullCtr5.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr5.Location = New System.Drawing.Point(186, 167)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr5.TabIndex = 24
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr4
        '
        Me.FullCtr4.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr4.Location = New System.Drawing.Point(186, 141)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr4.TabIndex = 23
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr3
        '
        Me.FullCtr3.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr3.Location = New System.Drawing.Point(186, 115)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr3.TabIndex = 22
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr2
        '
        Me.FullCtr2.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr2.Location = New System.Drawing.Point(186, 89)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr2.TabIndex = 21
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr1
        '
        Me.FullCtr1.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr1.Location = New System.Drawing.Point(186, 63)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr1.TabIndex = 20
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr0
        '
        Me.FullCtr0.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr0.Location = New System.Drawing.Point(186, 37)
        Me.FullCtr0.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.FullCtr0.Name = "FullCtr0"
        Me.FullCtr0.ShowTextValue = Nothing
        Me.FullCtr0.Size = New System.Drawing.Size(63, 20)
        Me.FullCtr0.TabIndex = 19
        Me.FullCtr0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        '
        'FrmTastiProgrammazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(298, 298)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTastiProgrammazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Tasti Programmazione"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr0 As ObsaRa.FullCtr
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FullCtr8 As ObsaRa.FullCtr
    Friend WithEvents FullCtr7 As ObsaRa.FullCtr
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
