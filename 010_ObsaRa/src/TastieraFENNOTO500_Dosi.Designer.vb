<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TastieraFENNOTO500_Dosi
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Button10 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Button12 = New System.Windows.Forms.Button
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Button13 = New System.Windows.Forms.Button
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Button15 = New System.Windows.Forms.Button
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Button17 = New System.Windows.Forms.Button
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Button19 = New System.Windows.Forms.Button
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Button20 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Button21 = New System.Windows.Forms.Button
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Button22 = New System.Windows.Forms.Button
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Button23 = New System.Windows.Forms.Button
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Button24 = New System.Windows.Forms.Button
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Button25 = New System.Windows.Forms.Button
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Button26 = New System.Windows.Forms.Button
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Button27 = New System.Windows.Forms.Button
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Button28 = New System.Windows.Forms.Button
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Button29 = New System.Windows.Forms.Button
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Button30 = New System.Windows.Forms.Button
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Button31 = New System.Windows.Forms.Button
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.Button32 = New System.Windows.Forms.Button
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.Button33 = New System.Windows.Forms.Button
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.Button34 = New System.Windows.Forms.Button
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.Button35 = New System.Windows.Forms.Button
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.Button36 = New System.Windows.Forms.Button
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.Button37 = New System.Windows.Forms.Button
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.Button38 = New System.Windows.Forms.Button
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.Button39 = New System.Windows.Forms.Button
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.Button40 = New System.Windows.Forms.Button
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel11)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel14)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel15)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel16)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel17)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel18)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel19)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel20)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel21)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel22)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel23)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel24)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel25)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel26)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel27)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel28)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel29)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel30)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel31)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel32)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel33)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel34)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel35)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel36)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel37)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel38)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel39)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel40)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel41)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel42)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 9)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(506, 288)
        Me.FlowLayoutPanel1.TabIndex = 3
        Me.FlowLayoutPanel1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 24)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(128, 2)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(124, 24)
        Me.Panel2.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(254, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(250, 24)
        Me.Panel3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(2, 28)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(124, 24)
        Me.Panel4.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 20)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(128, 28)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(124, 24)
        Me.Panel5.TabIndex = 4
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 20)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(254, 28)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(124, 24)
        Me.Panel6.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(118, 20)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(380, 28)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(124, 24)
        Me.Panel7.TabIndex = 6
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(118, 20)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.Location = New System.Drawing.Point(2, 54)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(124, 24)
        Me.Panel8.TabIndex = 7
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(118, 20)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Controls.Add(Me.Button8)
        Me.Panel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.Location = New System.Drawing.Point(128, 54)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(124, 24)
        Me.Panel9.TabIndex = 8
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(118, 20)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Controls.Add(Me.Button9)
        Me.Panel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel10.Location = New System.Drawing.Point(254, 54)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(124, 24)
        Me.Panel10.TabIndex = 9
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(118, 20)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Silver
        Me.Panel11.Controls.Add(Me.Button10)
        Me.Panel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel11.Location = New System.Drawing.Point(380, 54)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(124, 24)
        Me.Panel11.TabIndex = 10
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(118, 20)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Controls.Add(Me.Button11)
        Me.Panel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel12.Location = New System.Drawing.Point(2, 80)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(124, 24)
        Me.Panel12.TabIndex = 11
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(118, 20)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Controls.Add(Me.Button12)
        Me.Panel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel13.Location = New System.Drawing.Point(128, 80)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(124, 24)
        Me.Panel13.TabIndex = 12
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(118, 20)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Controls.Add(Me.Button13)
        Me.Panel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel14.Location = New System.Drawing.Point(254, 80)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(124, 24)
        Me.Panel14.TabIndex = 13
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(118, 20)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Controls.Add(Me.Button14)
        Me.Panel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel15.Location = New System.Drawing.Point(380, 80)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(124, 24)
        Me.Panel15.TabIndex = 14
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(118, 20)
        Me.Button14.TabIndex = 2
        Me.Button14.Text = "14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Controls.Add(Me.Button15)
        Me.Panel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel16.Location = New System.Drawing.Point(2, 106)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(124, 24)
        Me.Panel16.TabIndex = 15
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(118, 20)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Silver
        Me.Panel17.Controls.Add(Me.Button16)
        Me.Panel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel17.Location = New System.Drawing.Point(128, 106)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(124, 24)
        Me.Panel17.TabIndex = 16
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(118, 20)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Silver
        Me.Panel18.Controls.Add(Me.Button17)
        Me.Panel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel18.Location = New System.Drawing.Point(254, 106)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(124, 24)
        Me.Panel18.TabIndex = 17
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(118, 20)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Silver
        Me.Panel19.Controls.Add(Me.Button18)
        Me.Panel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel19.Location = New System.Drawing.Point(380, 106)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(124, 24)
        Me.Panel19.TabIndex = 18
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(118, 20)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Silver
        Me.Panel20.Controls.Add(Me.Button19)
        Me.Panel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel20.Location = New System.Drawing.Point(2, 132)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(124, 24)
        Me.Panel20.TabIndex = 19
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(3, 2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(118, 20)
        Me.Button19.TabIndex = 2
        Me.Button19.Text = "19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Silver
        Me.Panel21.Controls.Add(Me.Button20)
        Me.Panel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel21.Location = New System.Drawing.Point(128, 132)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(124, 24)
        Me.Panel21.TabIndex = 20
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(118, 20)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.Controls.Add(Me.Button21)
        Me.Panel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel22.Location = New System.Drawing.Point(254, 132)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(124, 24)
        Me.Panel22.TabIndex = 21
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(3, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(118, 20)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = "21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Silver
        Me.Panel23.Controls.Add(Me.Button22)
        Me.Panel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel23.Location = New System.Drawing.Point(380, 132)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(124, 24)
        Me.Panel23.TabIndex = 22
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(118, 20)
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Silver
        Me.Panel24.Controls.Add(Me.Button23)
        Me.Panel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel24.Location = New System.Drawing.Point(2, 158)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(124, 24)
        Me.Panel24.TabIndex = 23
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(118, 20)
        Me.Button23.TabIndex = 2
        Me.Button23.Text = "23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Silver
        Me.Panel25.Controls.Add(Me.Button24)
        Me.Panel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel25.Location = New System.Drawing.Point(128, 158)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(124, 24)
        Me.Panel25.TabIndex = 24
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(118, 20)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Silver
        Me.Panel26.Controls.Add(Me.Button25)
        Me.Panel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel26.Location = New System.Drawing.Point(254, 158)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(124, 24)
        Me.Panel26.TabIndex = 25
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(118, 20)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = "25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Silver
        Me.Panel27.Controls.Add(Me.Button26)
        Me.Panel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel27.Location = New System.Drawing.Point(380, 158)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(124, 24)
        Me.Panel27.TabIndex = 26
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(118, 20)
        Me.Button26.TabIndex = 2
        Me.Button26.Text = "26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Silver
        Me.Panel28.Controls.Add(Me.Button27)
        Me.Panel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel28.Location = New System.Drawing.Point(2, 184)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(124, 24)
        Me.Panel28.TabIndex = 27
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(3, 2)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(118, 20)
        Me.Button27.TabIndex = 2
        Me.Button27.Text = "27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Silver
        Me.Panel29.Controls.Add(Me.Button28)
        Me.Panel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel29.Location = New System.Drawing.Point(128, 184)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(124, 24)
        Me.Panel29.TabIndex = 28
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(3, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(118, 20)
        Me.Button28.TabIndex = 2
        Me.Button28.Text = "28"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Silver
        Me.Panel30.Controls.Add(Me.Button29)
        Me.Panel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel30.Location = New System.Drawing.Point(254, 184)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(124, 24)
        Me.Panel30.TabIndex = 29
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(3, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(118, 20)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Silver
        Me.Panel31.Controls.Add(Me.Button30)
        Me.Panel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel31.Location = New System.Drawing.Point(380, 184)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(124, 24)
        Me.Panel31.TabIndex = 30
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(3, 2)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(118, 20)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Silver
        Me.Panel32.Controls.Add(Me.Button31)
        Me.Panel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel32.Location = New System.Drawing.Point(2, 210)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(124, 24)
        Me.Panel32.TabIndex = 31
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(3, 2)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(118, 20)
        Me.Button31.TabIndex = 2
        Me.Button31.Text = "31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Silver
        Me.Panel33.Controls.Add(Me.Button32)
        Me.Panel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel33.Location = New System.Drawing.Point(128, 210)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(124, 24)
        Me.Panel33.TabIndex = 32
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(3, 2)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(118, 20)
        Me.Button32.TabIndex = 2
        Me.Button32.Text = "32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Silver
        Me.Panel34.Controls.Add(Me.Button33)
        Me.Panel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel34.Location = New System.Drawing.Point(254, 210)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(124, 24)
        Me.Panel34.TabIndex = 33
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(3, 2)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(118, 20)
        Me.Button33.TabIndex = 2
        Me.Button33.Text = "33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Silver
        Me.Panel35.Controls.Add(Me.Button34)
        Me.Panel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel35.Location = New System.Drawing.Point(380, 210)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(124, 24)
        Me.Panel35.TabIndex = 34
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(3, 2)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(118, 20)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Silver
        Me.Panel36.Controls.Add(Me.Button35)
        Me.Panel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel36.Location = New System.Drawing.Point(2, 236)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(124, 24)
        Me.Panel36.TabIndex = 35
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(3, 2)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(118, 20)
        Me.Button35.TabIndex = 2
        Me.Button35.Text = "35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Silver
        Me.Panel37.Controls.Add(Me.Button36)
        Me.Panel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel37.Location = New System.Drawing.Point(128, 236)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(124, 24)
        Me.Panel37.TabIndex = 36
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(3, 2)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(118, 20)
        Me.Button36.TabIndex = 2
        Me.Button36.Text = "36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Silver
        Me.Panel38.Controls.Add(Me.Button37)
        Me.Panel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel38.Location = New System.Drawing.Point(254, 236)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(124, 24)
        Me.Panel38.TabIndex = 37
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(3, 2)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(118, 20)
        Me.Button37.TabIndex = 2
        Me.Button37.Text = "37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Silver
        Me.Panel39.Controls.Add(Me.Button38)
        Me.Panel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel39.Location = New System.Drawing.Point(380, 236)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(124, 24)
        Me.Panel39.TabIndex = 38
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(3, 2)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(118, 20)
        Me.Button38.TabIndex = 2
        Me.Button38.Text = "38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Silver
        Me.Panel40.Controls.Add(Me.Button39)
        Me.Panel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel40.Location = New System.Drawing.Point(2, 262)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(124, 24)
        Me.Panel40.TabIndex = 39
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(3, 2)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(118, 20)
        Me.Button39.TabIndex = 2
        Me.Button39.Text = "39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Silver
        Me.Panel41.Controls.Add(Me.Button40)
        Me.Panel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel41.Location = New System.Drawing.Point(128, 262)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(124, 24)
        Me.Panel41.TabIndex = 40
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(3, 2)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(118, 20)
        Me.Button40.TabIndex = 2
        Me.Button40.Text = "40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Silver
        Me.Panel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel42.Location = New System.Drawing.Point(254, 262)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(250, 24)
        Me.Panel42.TabIndex = 41
        '
        'TastieraFENNOTO500_Dosi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 304)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "TastieraFENNOTO500"
        Me.Text = "TastieraFENNOTO500"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
End Class
