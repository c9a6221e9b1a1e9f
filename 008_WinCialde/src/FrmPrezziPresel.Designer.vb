<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrezziPresel
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrezziPresel))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar_1 = New System.Windows.Forms.HScrollBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HScrollBar_12 = New System.Windows.Forms.HScrollBar
        Me.TextBox_12 = New System.Windows.Forms.TextBox
        Me.HScrollBar_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox_9 = New System.Windows.Forms.TextBox
        Me.TextBox_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox_2 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar_1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_12)
        Me.GroupBox1.Controls.Add(Me.TextBox_12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_11)
        Me.GroupBox1.Controls.Add(Me.TextBox_11)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_10)
        Me.GroupBox1.Controls.Add(Me.TextBox_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_9)
        Me.GroupBox1.Controls.Add(Me.TextBox_9)
        Me.GroupBox1.Controls.Add(Me.TextBox_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_8)
        Me.GroupBox1.Controls.Add(Me.TextBox_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_7)
        Me.GroupBox1.Controls.Add(Me.TextBox_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_6)
        Me.GroupBox1.Controls.Add(Me.TextBox_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_5)
        Me.GroupBox1.Controls.Add(Me.TextBox_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_4)
        Me.GroupBox1.Controls.Add(Me.TextBox_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_3)
        Me.GroupBox1.Controls.Add(Me.TextBox_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_2)
        Me.GroupBox1.Controls.Add(Me.TextBox_2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 389)
        Me.GroupBox1.TabIndex = 265
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Associazione Prezzo Preselezione "
        '
        'HScrollBar_1
        '
        Me.HScrollBar_1.LargeChange = 1
        Me.HScrollBar_1.Location = New System.Drawing.Point(158, 47)
        Me.HScrollBar_1.Maximum = 50
        Me.HScrollBar_1.Minimum = 1
        Me.HScrollBar_1.Name = "HScrollBar_1"
        Me.HScrollBar_1.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_1.TabIndex = 300
        Me.HScrollBar_1.Value = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 347)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 299
        Me.Label12.Text = "Tasto 12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(24, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 298
        Me.Label11.Text = "Tasto 11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 297
        Me.Label10.Text = "Tasto 10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 266)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 296
        Me.Label9.Text = "Tasto 9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 295
        Me.Label8.Text = "Tasto 8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 294
        Me.Label7.Text = "Tasto 7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 293
        Me.Label6.Text = "Tasto 6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 292
        Me.Label5.Text = "Tasto 5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 291
        Me.Label4.Text = "Tasto 4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 290
        Me.Label3.Text = "Tasto 3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 289
        Me.Label2.Text = "Tasto 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 288
        Me.Label1.Text = "Tasto 1"
        '
        'HScrollBar_12
        '
        Me.HScrollBar_12.LargeChange = 1
        Me.HScrollBar_12.Location = New System.Drawing.Point(159, 344)
        Me.HScrollBar_12.Maximum = 50
        Me.HScrollBar_12.Minimum = 1
        Me.HScrollBar_12.Name = "HScrollBar_12"
        Me.HScrollBar_12.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_12.TabIndex = 287
        Me.HScrollBar_12.Value = 1
        '
        'TextBox_12
        '
        Me.TextBox_12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_12.Location = New System.Drawing.Point(102, 344)
        Me.TextBox_12.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_12.Name = "TextBox_12"
        Me.TextBox_12.ReadOnly = True
        Me.TextBox_12.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_12.TabIndex = 286
        Me.TextBox_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_11
        '
        Me.HScrollBar_11.LargeChange = 1
        Me.HScrollBar_11.Location = New System.Drawing.Point(159, 317)
        Me.HScrollBar_11.Maximum = 50
        Me.HScrollBar_11.Minimum = 1
        Me.HScrollBar_11.Name = "HScrollBar_11"
        Me.HScrollBar_11.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_11.TabIndex = 285
        Me.HScrollBar_11.Value = 1
        '
        'TextBox_11
        '
        Me.TextBox_11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_11.Location = New System.Drawing.Point(102, 317)
        Me.TextBox_11.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_11.Name = "TextBox_11"
        Me.TextBox_11.ReadOnly = True
        Me.TextBox_11.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_11.TabIndex = 284
        Me.TextBox_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_10
        '
        Me.HScrollBar_10.LargeChange = 1
        Me.HScrollBar_10.Location = New System.Drawing.Point(158, 290)
        Me.HScrollBar_10.Maximum = 50
        Me.HScrollBar_10.Minimum = 1
        Me.HScrollBar_10.Name = "HScrollBar_10"
        Me.HScrollBar_10.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_10.TabIndex = 283
        Me.HScrollBar_10.Value = 1
        '
        'TextBox_10
        '
        Me.TextBox_10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_10.Location = New System.Drawing.Point(102, 290)
        Me.TextBox_10.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_10.Name = "TextBox_10"
        Me.TextBox_10.ReadOnly = True
        Me.TextBox_10.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_10.TabIndex = 282
        Me.TextBox_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_9
        '
        Me.HScrollBar_9.LargeChange = 1
        Me.HScrollBar_9.Location = New System.Drawing.Point(158, 263)
        Me.HScrollBar_9.Maximum = 50
        Me.HScrollBar_9.Minimum = 1
        Me.HScrollBar_9.Name = "HScrollBar_9"
        Me.HScrollBar_9.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_9.TabIndex = 281
        Me.HScrollBar_9.Value = 1
        '
        'TextBox_9
        '
        Me.TextBox_9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_9.Location = New System.Drawing.Point(102, 263)
        Me.TextBox_9.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_9.Name = "TextBox_9"
        Me.TextBox_9.ReadOnly = True
        Me.TextBox_9.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_9.TabIndex = 280
        Me.TextBox_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_1
        '
        Me.TextBox_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_1.Location = New System.Drawing.Point(102, 47)
        Me.TextBox_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_1.MaxLength = 6
        Me.TextBox_1.Name = "TextBox_1"
        Me.TextBox_1.ReadOnly = True
        Me.TextBox_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_1.TabIndex = 265
        Me.TextBox_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_8
        '
        Me.HScrollBar_8.LargeChange = 1
        Me.HScrollBar_8.Location = New System.Drawing.Point(158, 236)
        Me.HScrollBar_8.Maximum = 50
        Me.HScrollBar_8.Minimum = 1
        Me.HScrollBar_8.Name = "HScrollBar_8"
        Me.HScrollBar_8.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_8.TabIndex = 279
        Me.HScrollBar_8.Value = 1
        '
        'TextBox_8
        '
        Me.TextBox_8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_8.Location = New System.Drawing.Point(102, 236)
        Me.TextBox_8.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_8.Name = "TextBox_8"
        Me.TextBox_8.ReadOnly = True
        Me.TextBox_8.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_8.TabIndex = 278
        Me.TextBox_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_7
        '
        Me.HScrollBar_7.LargeChange = 1
        Me.HScrollBar_7.Location = New System.Drawing.Point(159, 209)
        Me.HScrollBar_7.Maximum = 50
        Me.HScrollBar_7.Minimum = 1
        Me.HScrollBar_7.Name = "HScrollBar_7"
        Me.HScrollBar_7.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_7.TabIndex = 277
        Me.HScrollBar_7.Value = 1
        '
        'TextBox_7
        '
        Me.TextBox_7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_7.Location = New System.Drawing.Point(103, 209)
        Me.TextBox_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_7.Name = "TextBox_7"
        Me.TextBox_7.ReadOnly = True
        Me.TextBox_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_7.TabIndex = 276
        Me.TextBox_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_6
        '
        Me.HScrollBar_6.LargeChange = 1
        Me.HScrollBar_6.Location = New System.Drawing.Point(158, 180)
        Me.HScrollBar_6.Maximum = 50
        Me.HScrollBar_6.Minimum = 1
        Me.HScrollBar_6.Name = "HScrollBar_6"
        Me.HScrollBar_6.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_6.TabIndex = 275
        Me.HScrollBar_6.Value = 1
        '
        'TextBox_6
        '
        Me.TextBox_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_6.Location = New System.Drawing.Point(102, 182)
        Me.TextBox_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_6.Name = "TextBox_6"
        Me.TextBox_6.ReadOnly = True
        Me.TextBox_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_6.TabIndex = 274
        Me.TextBox_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_5
        '
        Me.HScrollBar_5.LargeChange = 1
        Me.HScrollBar_5.Location = New System.Drawing.Point(158, 155)
        Me.HScrollBar_5.Maximum = 50
        Me.HScrollBar_5.Minimum = 1
        Me.HScrollBar_5.Name = "HScrollBar_5"
        Me.HScrollBar_5.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_5.TabIndex = 273
        Me.HScrollBar_5.Value = 1
        '
        'TextBox_5
        '
        Me.TextBox_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_5.Location = New System.Drawing.Point(102, 155)
        Me.TextBox_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_5.Name = "TextBox_5"
        Me.TextBox_5.ReadOnly = True
        Me.TextBox_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_5.TabIndex = 272
        Me.TextBox_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_4
        '
        Me.HScrollBar_4.LargeChange = 1
        Me.HScrollBar_4.Location = New System.Drawing.Point(158, 128)
        Me.HScrollBar_4.Maximum = 50
        Me.HScrollBar_4.Minimum = 1
        Me.HScrollBar_4.Name = "HScrollBar_4"
        Me.HScrollBar_4.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_4.TabIndex = 271
        Me.HScrollBar_4.Value = 1
        '
        'TextBox_4
        '
        Me.TextBox_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_4.Location = New System.Drawing.Point(103, 128)
        Me.TextBox_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_4.Name = "TextBox_4"
        Me.TextBox_4.ReadOnly = True
        Me.TextBox_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_4.TabIndex = 270
        Me.TextBox_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_3
        '
        Me.HScrollBar_3.LargeChange = 1
        Me.HScrollBar_3.Location = New System.Drawing.Point(159, 101)
        Me.HScrollBar_3.Maximum = 50
        Me.HScrollBar_3.Minimum = 1
        Me.HScrollBar_3.Name = "HScrollBar_3"
        Me.HScrollBar_3.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_3.TabIndex = 269
        Me.HScrollBar_3.Value = 1
        '
        'TextBox_3
        '
        Me.TextBox_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_3.Location = New System.Drawing.Point(102, 101)
        Me.TextBox_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_3.Name = "TextBox_3"
        Me.TextBox_3.ReadOnly = True
        Me.TextBox_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_3.TabIndex = 268
        Me.TextBox_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_2
        '
        Me.HScrollBar_2.LargeChange = 1
        Me.HScrollBar_2.Location = New System.Drawing.Point(158, 74)
        Me.HScrollBar_2.Maximum = 50
        Me.HScrollBar_2.Minimum = 1
        Me.HScrollBar_2.Name = "HScrollBar_2"
        Me.HScrollBar_2.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar_2.TabIndex = 267
        Me.HScrollBar_2.Value = 1
        '
        'TextBox_2
        '
        Me.TextBox_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_2.Location = New System.Drawing.Point(102, 74)
        Me.TextBox_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox_2.Name = "TextBox_2"
        Me.TextBox_2.ReadOnly = True
        Me.TextBox_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox_2.TabIndex = 266
        Me.TextBox_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(12, 404)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 266
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(83, 404)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 267
        Me.Slabel1.Visible = False
        '
        'FrmPrezziPresel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 418)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPrezziPresel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prezzi Preselezioni"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents HScrollBar_1 As System.Windows.Forms.HScrollBar
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents HScrollBar_12 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_12 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_11 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_11 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_10 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_10 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_9 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_1 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_8 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_8 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_7 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_7 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_6 As System.Windows.Forms.HScrollBar
    Private WithEvents TextBox_6 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox_5 As System.Windows.Forms.TextBox
    Private WithEvents HScrollBar_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents HScrollBar_3 As System.Windows.Forms.HScrollBar
    Public WithEvents TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents HScrollBar_2 As System.Windows.Forms.HScrollBar
    Public WithEvents TextBox_2 As System.Windows.Forms.TextBox
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
End Class
