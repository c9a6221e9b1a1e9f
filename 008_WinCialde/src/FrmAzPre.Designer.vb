<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAzPre
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAzPre))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(-1, 330)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 17)
        Me.Slabel0.TabIndex = 270
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(70, 330)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 17)
        Me.Slabel1.TabIndex = 271
        Me.Slabel1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBox1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_0)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox1_7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox1_6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox1_5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox1_4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox1_3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox1_2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1_1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1_0)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(297, 315)
        Me.GroupBox1.TabIndex = 272
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Decontatore"
        '
        'HScrollBar1_0
        '
        Me.HScrollBar1_0.LargeChange = 1
        Me.HScrollBar1_0.Location = New System.Drawing.Point(213, 23)
        Me.HScrollBar1_0.Maximum = 32767
        Me.HScrollBar1_0.Minimum = -32768
        Me.HScrollBar1_0.Name = "HScrollBar1_0"
        Me.HScrollBar1_0.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_0.TabIndex = 259
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(213, 54)
        Me.HScrollBar1_1.Maximum = 32767
        Me.HScrollBar1_1.Minimum = -32768
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_1.TabIndex = 258
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(213, 85)
        Me.HScrollBar1_2.Maximum = 32767
        Me.HScrollBar1_2.Minimum = -32768
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_2.TabIndex = 257
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(213, 116)
        Me.HScrollBar1_3.Maximum = 32767
        Me.HScrollBar1_3.Minimum = -32768
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_3.TabIndex = 256
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(213, 147)
        Me.HScrollBar1_4.Maximum = 32767
        Me.HScrollBar1_4.Minimum = -32768
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_4.TabIndex = 255
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(213, 178)
        Me.HScrollBar1_5.Maximum = 32767
        Me.HScrollBar1_5.Minimum = -32768
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_5.TabIndex = 254
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(213, 209)
        Me.HScrollBar1_6.Maximum = 32767
        Me.HScrollBar1_6.Minimum = -32768
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_6.TabIndex = 253
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(213, 240)
        Me.HScrollBar1_7.Maximum = 32767
        Me.HScrollBar1_7.Minimum = -32768
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_7.TabIndex = 252
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 251
        Me.Label8.Text = "Caldaia 2"
        '
        'TextBox1_7
        '
        Me.TextBox1_7.BackColor = System.Drawing.Color.White
        Me.TextBox1_7.Location = New System.Drawing.Point(157, 240)
        Me.TextBox1_7.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_7.MaxLength = 5
        Me.TextBox1_7.Name = "TextBox1_7"
        Me.TextBox1_7.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_7.TabIndex = 250
        Me.TextBox1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 248
        Me.Label7.Text = "Filtri Caffè"
        '
        'TextBox1_6
        '
        Me.TextBox1_6.BackColor = System.Drawing.Color.White
        Me.TextBox1_6.Location = New System.Drawing.Point(157, 209)
        Me.TextBox1_6.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_6.MaxLength = 5
        Me.TextBox1_6.Name = "TextBox1_6"
        Me.TextBox1_6.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_6.TabIndex = 247
        Me.TextBox1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 245
        Me.Label6.Text = "Filtri cialde"
        '
        'TextBox1_5
        '
        Me.TextBox1_5.BackColor = System.Drawing.Color.White
        Me.TextBox1_5.Location = New System.Drawing.Point(157, 178)
        Me.TextBox1_5.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_5.MaxLength = 5
        Me.TextBox1_5.Name = "TextBox1_5"
        Me.TextBox1_5.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_5.TabIndex = 244
        Me.TextBox1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 242
        Me.Label5.Text = "Guarnizioni"
        '
        'TextBox1_4
        '
        Me.TextBox1_4.BackColor = System.Drawing.Color.White
        Me.TextBox1_4.Location = New System.Drawing.Point(157, 147)
        Me.TextBox1_4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_4.MaxLength = 5
        Me.TextBox1_4.Name = "TextBox1_4"
        Me.TextBox1_4.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_4.TabIndex = 241
        Me.TextBox1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 239
        Me.Label4.Text = "Elettrovalvole"
        '
        'TextBox1_3
        '
        Me.TextBox1_3.BackColor = System.Drawing.Color.White
        Me.TextBox1_3.Location = New System.Drawing.Point(157, 116)
        Me.TextBox1_3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_3.MaxLength = 5
        Me.TextBox1_3.Name = "TextBox1_3"
        Me.TextBox1_3.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_3.TabIndex = 238
        Me.TextBox1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 236
        Me.Label3.Text = "HACCP"
        '
        'TextBox1_2
        '
        Me.TextBox1_2.BackColor = System.Drawing.Color.White
        Me.TextBox1_2.Location = New System.Drawing.Point(157, 85)
        Me.TextBox1_2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_2.MaxLength = 5
        Me.TextBox1_2.Name = "TextBox1_2"
        Me.TextBox1_2.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_2.TabIndex = 235
        Me.TextBox1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 233
        Me.Label2.Text = "Caldaia 1"
        '
        'TextBox1_1
        '
        Me.TextBox1_1.BackColor = System.Drawing.Color.White
        Me.TextBox1_1.Location = New System.Drawing.Point(157, 54)
        Me.TextBox1_1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_1.MaxLength = 5
        Me.TextBox1_1.Name = "TextBox1_1"
        Me.TextBox1_1.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_1.TabIndex = 232
        Me.TextBox1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 230
        Me.Label1.Text = "Depuratore"
        '
        'TextBox1_0
        '
        Me.TextBox1_0.BackColor = System.Drawing.Color.White
        Me.TextBox1_0.Location = New System.Drawing.Point(157, 23)
        Me.TextBox1_0.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_0.MaxLength = 5
        Me.TextBox1_0.Name = "TextBox1_0"
        Me.TextBox1_0.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_0.TabIndex = 229
        Me.TextBox1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.LargeChange = 1
        Me.HScrollBar1_8.Location = New System.Drawing.Point(213, 271)
        Me.HScrollBar1_8.Maximum = 32767
        Me.HScrollBar1_8.Minimum = -32768
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_8.TabIndex = 262
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 261
        Me.Label9.Text = "Caldaia 2"
        '
        'TextBox1_8
        '
        Me.TextBox1_8.BackColor = System.Drawing.Color.White
        Me.TextBox1_8.Location = New System.Drawing.Point(157, 271)
        Me.TextBox1_8.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1_8.MaxLength = 5
        Me.TextBox1_8.Name = "TextBox1_8"
        Me.TextBox1_8.Size = New System.Drawing.Size(51, 21)
        Me.TextBox1_8.TabIndex = 260
        Me.TextBox1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrmAzPre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 337)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmAzPre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Azione Preventiva"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents TextBox1_7 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_6 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_5 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_4 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_3 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_2 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_1 As System.Windows.Forms.TextBox
    Private WithEvents TextBox1_0 As System.Windows.Forms.TextBox
    Public WithEvents HScrollBar1_7 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_0 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_1 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_2 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_3 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_4 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_5 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_6 As System.Windows.Forms.HScrollBar
    Public WithEvents HScrollBar1_8 As System.Windows.Forms.HScrollBar
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents TextBox1_8 As System.Windows.Forms.TextBox
End Class
