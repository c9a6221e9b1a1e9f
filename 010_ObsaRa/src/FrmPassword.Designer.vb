<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPassword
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
    'Può essere modificata usando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPassword))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FullCtr6 = New ObsaRa.FullCtr
        Me.Label6 = New System.Windows.Forms.Label
        Me.FullCtr5 = New ObsaRa.FullCtr
        Me.Label5 = New System.Windows.Forms.Label
        Me.FullCtr4 = New ObsaRa.FullCtr
        Me.Label4 = New System.Windows.Forms.Label
        Me.FullCtr3 = New ObsaRa.FullCtr
        Me.Label3 = New System.Windows.Forms.Label
        Me.FullCtr2 = New ObsaRa.FullCtr
        Me.Label2 = New System.Windows.Forms.Label
        Me.FullCtr1 = New ObsaRa.FullCtr
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FullCtr6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.FullCtr5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FullCtr4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FullCtr3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FullCtr2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(231, 179)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Password"
        '
        'FullCtr6
        '
        Me.FullCtr6.Location = New System.Drawing.Point(164, 151)
        Me.FullCtr6.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FullCtr6.Name = "FullCtr6"
        Me.FullCtr6.ShowTextValue = Nothing
        Me.FullCtr6.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr6.TabIndex = 14
        Me.FullCtr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Tag = "7"
        Me.Label6.Text = "Cancella dati MDB"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr5
        '
        Me.FullCtr5.Location = New System.Drawing.Point(164, 125)
        Me.FullCtr5.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FullCtr5.Name = "FullCtr5"
        Me.FullCtr5.ShowTextValue = Nothing
        Me.FullCtr5.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr5.TabIndex = 12
        Me.FullCtr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Tag = "6"
        Me.Label5.Text = "Cancella dati"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr4
        '
        Me.FullCtr4.Location = New System.Drawing.Point(164, 99)
        Me.FullCtr4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FullCtr4.Name = "FullCtr4"
        Me.FullCtr4.ShowTextValue = Nothing
        Me.FullCtr4.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr4.TabIndex = 10
        Me.FullCtr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Tag = "5"
        Me.Label4.Text = "Collaudo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr3
        '
        Me.FullCtr3.Location = New System.Drawing.Point(164, 73)
        Me.FullCtr3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FullCtr3.Name = "FullCtr3"
        Me.FullCtr3.ShowTextValue = Nothing
        Me.FullCtr3.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr3.TabIndex = 8
        Me.FullCtr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Tag = "4"
        Me.Label3.Text = "Menù vendite"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr2
        '
        Me.FullCtr2.Location = New System.Drawing.Point(164, 21)
        Me.FullCtr2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FullCtr2.Name = "FullCtr2"
        Me.FullCtr2.ShowTextValue = Nothing
        Me.FullCtr2.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr2.TabIndex = 6
        Me.FullCtr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Menù completo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullCtr1
        '
        Me.FullCtr1.Location = New System.Drawing.Point(164, 47)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 4
        Me.FullCtr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Tag = "2"
        Me.Label1.Text = "Menù ridotto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'FrmPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(256, 202)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Password"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FullCtr6 As ObsaRa.FullCtr
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FullCtr5 As ObsaRa.FullCtr
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FullCtr4 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FullCtr3 As ObsaRa.FullCtr
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FullCtr2 As ObsaRa.FullCtr
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
