<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfFreddo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfFreddo))
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.LabelOff2 = New System.Windows.Forms.Label()
        Me.LabelOff1 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FullCtr1 = New ObsaRa.FullCtr()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.FullCtr81 = New ObsaRa.FullCtr()
        Me.FullCtr80 = New ObsaRa.FullCtr()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Items.Add(" Off")
        Me.DomainUpDown1.Items.Add(" On")
        Me.DomainUpDown1.Location = New System.Drawing.Point(262, 126)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.DomainUpDown1.TabIndex = 232
        Me.DomainUpDown1.Text = " Off"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(19, 128)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(144, 13)
        Me.Label154.TabIndex = 231
        Me.Label154.Tag = "3"
        Me.Label154.Text = "Energy saving vista"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(282, 27)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 230
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoEllipsis = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(19, 162)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(202, 14)
        Me.Label155.TabIndex = 267
        Me.Label155.Tag = "4"
        Me.Label155.Text = "Tempo illuminazione vano (s)"
        '
        'Label156
        '
        Me.Label156.AutoEllipsis = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(19, 197)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(202, 14)
        Me.Label156.TabIndex = 268
        Me.Label156.Tag = "5"
        Me.Label156.Text = "Tempo disattivazione magnete PULL (s)"
        '
        'LabelOff2
        '
        Me.LabelOff2.AutoEllipsis = True
        Me.LabelOff2.BackColor = System.Drawing.Color.White
        Me.LabelOff2.Location = New System.Drawing.Point(263, 197)
        Me.LabelOff2.Name = "LabelOff2"
        Me.LabelOff2.Size = New System.Drawing.Size(40, 16)
        Me.LabelOff2.TabIndex = 272
        Me.LabelOff2.Tag = ""
        Me.LabelOff2.Text = "Off"
        Me.LabelOff2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOff1
        '
        Me.LabelOff1.AutoEllipsis = True
        Me.LabelOff1.BackColor = System.Drawing.Color.White
        Me.LabelOff1.Location = New System.Drawing.Point(263, 162)
        Me.LabelOff1.Name = "LabelOff1"
        Me.LabelOff1.Size = New System.Drawing.Size(40, 16)
        Me.LabelOff1.TabIndex = 271
        Me.LabelOff1.Tag = ""
        Me.LabelOff1.Text = "Off"
        Me.LabelOff1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(19, 28)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(160, 13)
        Me.Label153.TabIndex = 273
        Me.Label153.Tag = "2"
        Me.Label153.Text = "Abilita ciclo illuminazione porta 1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FullCtr1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.LabelOff2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.LabelOff1)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.FullCtr81)
        Me.GroupBox1.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox1.Controls.Add(Me.FullCtr80)
        Me.GroupBox1.Controls.Add(Me.Label155)
        Me.GroupBox1.Controls.Add(Me.Label156)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 266)
        Me.GroupBox1.TabIndex = 274
        Me.GroupBox1.TabStop = False
        '
        'FullCtr1
        '
        Me.FullCtr1.BackColor = System.Drawing.Color.White
        Me.FullCtr1.DecimalPlaces = 1
        Me.FullCtr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr1.Location = New System.Drawing.Point(262, 231)
        Me.FullCtr1.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.FullCtr1.Name = "FullCtr1"
        Me.FullCtr1.ReadOnly = True
        Me.FullCtr1.ShowTextValue = Nothing
        Me.FullCtr1.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr1.TabIndex = 281
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 232)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(202, 14)
        Me.Label4.TabIndex = 280
        Me.Label4.Tag = "9"
        Me.Label4.Text = "Tempo illuminazione led porta (s)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(19, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 13)
        Me.Label3.TabIndex = 279
        Me.Label3.Tag = "8"
        Me.Label3.Text = "Abilita off porta led 2"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(282, 93)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 278
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(19, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 13)
        Me.Label2.TabIndex = 277
        Me.Label2.Tag = "7"
        Me.Label2.Text = "Abilita off porta led 1"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(282, 71)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 276
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 275
        Me.Label1.Tag = "6"
        Me.Label1.Text = "Abilita ciclo illuminazione porta 2"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(282, 49)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 274
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'FullCtr81
        '
        Me.FullCtr81.BackColor = System.Drawing.Color.White
        Me.FullCtr81.Location = New System.Drawing.Point(262, 196)
        Me.FullCtr81.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.FullCtr81.Name = "FullCtr81"
        Me.FullCtr81.ReadOnly = True
        Me.FullCtr81.ShowTextValue = Nothing
        Me.FullCtr81.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr81.TabIndex = 270
        '
        'FullCtr80
        '
        Me.FullCtr80.BackColor = System.Drawing.Color.White
        Me.FullCtr80.Location = New System.Drawing.Point(262, 161)
        Me.FullCtr80.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.FullCtr80.Name = "FullCtr80"
        Me.FullCtr80.ReadOnly = True
        Me.FullCtr80.ShowTextValue = Nothing
        Me.FullCtr80.Size = New System.Drawing.Size(59, 20)
        Me.FullCtr80.TabIndex = 269
        '
        'FrmConfFreddo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(365, 278)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConfFreddo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "FrmConfFreddo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DomainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents FullCtr80 As ObsaRa.FullCtr
    Friend WithEvents FullCtr81 As ObsaRa.FullCtr
    Friend WithEvents LabelOff2 As System.Windows.Forms.Label
    Friend WithEvents LabelOff1 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents FullCtr1 As ObsaRa.FullCtr
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
