<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrezzi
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrezzi))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox_50 = New System.Windows.Forms.TextBox
        Me.HScrollBar_50 = New System.Windows.Forms.HScrollBar
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox_49 = New System.Windows.Forms.TextBox
        Me.HScrollBar_49 = New System.Windows.Forms.HScrollBar
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox_48 = New System.Windows.Forms.TextBox
        Me.HScrollBar_48 = New System.Windows.Forms.HScrollBar
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox_47 = New System.Windows.Forms.TextBox
        Me.HScrollBar_47 = New System.Windows.Forms.HScrollBar
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox_46 = New System.Windows.Forms.TextBox
        Me.HScrollBar_46 = New System.Windows.Forms.HScrollBar
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox_45 = New System.Windows.Forms.TextBox
        Me.HScrollBar_45 = New System.Windows.Forms.HScrollBar
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox_44 = New System.Windows.Forms.TextBox
        Me.HScrollBar_44 = New System.Windows.Forms.HScrollBar
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox_43 = New System.Windows.Forms.TextBox
        Me.HScrollBar_43 = New System.Windows.Forms.HScrollBar
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox_42 = New System.Windows.Forms.TextBox
        Me.HScrollBar_42 = New System.Windows.Forms.HScrollBar
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox_41 = New System.Windows.Forms.TextBox
        Me.HScrollBar_41 = New System.Windows.Forms.HScrollBar
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox_40 = New System.Windows.Forms.TextBox
        Me.HScrollBar_40 = New System.Windows.Forms.HScrollBar
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox_39 = New System.Windows.Forms.TextBox
        Me.HScrollBar_39 = New System.Windows.Forms.HScrollBar
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox_38 = New System.Windows.Forms.TextBox
        Me.HScrollBar_38 = New System.Windows.Forms.HScrollBar
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox_37 = New System.Windows.Forms.TextBox
        Me.HScrollBar_37 = New System.Windows.Forms.HScrollBar
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox_36 = New System.Windows.Forms.TextBox
        Me.HScrollBar_36 = New System.Windows.Forms.HScrollBar
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox_35 = New System.Windows.Forms.TextBox
        Me.HScrollBar_35 = New System.Windows.Forms.HScrollBar
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox_34 = New System.Windows.Forms.TextBox
        Me.HScrollBar_34 = New System.Windows.Forms.HScrollBar
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox_33 = New System.Windows.Forms.TextBox
        Me.HScrollBar_33 = New System.Windows.Forms.HScrollBar
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox_32 = New System.Windows.Forms.TextBox
        Me.HScrollBar_32 = New System.Windows.Forms.HScrollBar
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox_31 = New System.Windows.Forms.TextBox
        Me.HScrollBar_31 = New System.Windows.Forms.HScrollBar
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox_30 = New System.Windows.Forms.TextBox
        Me.HScrollBar_30 = New System.Windows.Forms.HScrollBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox_29 = New System.Windows.Forms.TextBox
        Me.HScrollBar_29 = New System.Windows.Forms.HScrollBar
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox_28 = New System.Windows.Forms.TextBox
        Me.HScrollBar_28 = New System.Windows.Forms.HScrollBar
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox_27 = New System.Windows.Forms.TextBox
        Me.HScrollBar_27 = New System.Windows.Forms.HScrollBar
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox_26 = New System.Windows.Forms.TextBox
        Me.HScrollBar_26 = New System.Windows.Forms.HScrollBar
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_25 = New System.Windows.Forms.TextBox
        Me.HScrollBar_25 = New System.Windows.Forms.HScrollBar
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox_24 = New System.Windows.Forms.TextBox
        Me.HScrollBar_24 = New System.Windows.Forms.HScrollBar
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox_23 = New System.Windows.Forms.TextBox
        Me.HScrollBar_23 = New System.Windows.Forms.HScrollBar
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox_22 = New System.Windows.Forms.TextBox
        Me.HScrollBar_22 = New System.Windows.Forms.HScrollBar
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_21 = New System.Windows.Forms.TextBox
        Me.HScrollBar_21 = New System.Windows.Forms.HScrollBar
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox_20 = New System.Windows.Forms.TextBox
        Me.HScrollBar_20 = New System.Windows.Forms.HScrollBar
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox_19 = New System.Windows.Forms.TextBox
        Me.HScrollBar_19 = New System.Windows.Forms.HScrollBar
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_18 = New System.Windows.Forms.TextBox
        Me.HScrollBar_18 = New System.Windows.Forms.HScrollBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox_17 = New System.Windows.Forms.TextBox
        Me.HScrollBar_17 = New System.Windows.Forms.HScrollBar
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox_16 = New System.Windows.Forms.TextBox
        Me.HScrollBar_16 = New System.Windows.Forms.HScrollBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_15 = New System.Windows.Forms.TextBox
        Me.HScrollBar_15 = New System.Windows.Forms.HScrollBar
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox_14 = New System.Windows.Forms.TextBox
        Me.HScrollBar_14 = New System.Windows.Forms.HScrollBar
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox_13 = New System.Windows.Forms.TextBox
        Me.HScrollBar_13 = New System.Windows.Forms.HScrollBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox_12 = New System.Windows.Forms.TextBox
        Me.HScrollBar_12 = New System.Windows.Forms.HScrollBar
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar_11 = New System.Windows.Forms.HScrollBar
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar_10 = New System.Windows.Forms.HScrollBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar_9 = New System.Windows.Forms.HScrollBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar_8 = New System.Windows.Forms.HScrollBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar_7 = New System.Windows.Forms.HScrollBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar_6 = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar_5 = New System.Windows.Forms.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar_4 = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar_3 = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar_2 = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar_1 = New System.Windows.Forms.HScrollBar
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'GroupBox1

        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.TextBox_50)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_50)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.TextBox_49)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_49)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.TextBox_48)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_48)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.TextBox_47)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_47)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.TextBox_46)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_46)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.TextBox_45)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_45)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.TextBox_44)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_44)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.TextBox_43)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_43)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.TextBox_42)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.TextBox_41)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_41)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.TextBox_40)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.TextBox_39)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.TextBox_38)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.TextBox_37)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.TextBox_36)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.TextBox_35)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.TextBox_34)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.TextBox_33)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.TextBox_32)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.TextBox_31)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.TextBox_30)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBox_29)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TextBox_28)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TextBox_27)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.TextBox_26)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.TextBox_25)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.TextBox_24)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBox_23)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TextBox_22)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBox_21)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox_20)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBox_19)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBox_18)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TextBox_17)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox_16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox_15)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox_14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox_13)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox_12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TextBox_11)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBox_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBox_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_1)
        Me.GroupBox1.Controls.Add(Me.HScrollBar_1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(686, 465)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "1"
        Me.GroupBox1.Text = "Prezzi"
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Location = New System.Drawing.Point(456, 409)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(102, 20)
        Me.Label50.TabIndex = 6
        Me.Label50.Tag = "3"
        Me.Label50.Text = "Prezzo"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_50
        '
        Me.TextBox_50.Location = New System.Drawing.Point(564, 411)
        Me.TextBox_50.Name = "TextBox_50"
        Me.TextBox_50.ReadOnly = True
        Me.TextBox_50.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_50.TabIndex = 7
        Me.TextBox_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_50
        '
        Me.HScrollBar_50.LargeChange = 10
        Me.HScrollBar_50.Location = New System.Drawing.Point(618, 411)
        Me.HScrollBar_50.Maximum = 32767
        Me.HScrollBar_50.Minimum = -32768
        Me.HScrollBar_50.Name = "HScrollBar_50"
        Me.HScrollBar_50.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_50.TabIndex = 8
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Location = New System.Drawing.Point(456, 383)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(102, 20)
        Me.Label49.TabIndex = 9
        Me.Label49.Tag = "3"
        Me.Label49.Text = "Prezzo"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_49
        '
        Me.TextBox_49.Location = New System.Drawing.Point(564, 385)
        Me.TextBox_49.Name = "TextBox_49"
        Me.TextBox_49.ReadOnly = True
        Me.TextBox_49.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_49.TabIndex = 10
        Me.TextBox_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_49
        '
        Me.HScrollBar_49.LargeChange = 10
        Me.HScrollBar_49.Location = New System.Drawing.Point(618, 385)
        Me.HScrollBar_49.Maximum = 32767
        Me.HScrollBar_49.Minimum = -32768
        Me.HScrollBar_49.Name = "HScrollBar_49"
        Me.HScrollBar_49.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_49.TabIndex = 11
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Location = New System.Drawing.Point(456, 357)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(102, 20)
        Me.Label48.TabIndex = 12
        Me.Label48.Tag = "3"
        Me.Label48.Text = "Prezzo"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_48
        '
        Me.TextBox_48.Location = New System.Drawing.Point(564, 359)
        Me.TextBox_48.Name = "TextBox_48"
        Me.TextBox_48.ReadOnly = True
        Me.TextBox_48.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_48.TabIndex = 13
        Me.TextBox_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_48
        '
        Me.HScrollBar_48.LargeChange = 10
        Me.HScrollBar_48.Location = New System.Drawing.Point(618, 359)
        Me.HScrollBar_48.Maximum = 32767
        Me.HScrollBar_48.Minimum = -32768
        Me.HScrollBar_48.Name = "HScrollBar_48"
        Me.HScrollBar_48.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_48.TabIndex = 14
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Location = New System.Drawing.Point(456, 331)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 20)
        Me.Label47.TabIndex = 15
        Me.Label47.Tag = "3"
        Me.Label47.Text = "Prezzo"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_47
        '
        Me.TextBox_47.Location = New System.Drawing.Point(564, 333)
        Me.TextBox_47.Name = "TextBox_47"
        Me.TextBox_47.ReadOnly = True
        Me.TextBox_47.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_47.TabIndex = 16
        Me.TextBox_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_47
        '
        Me.HScrollBar_47.LargeChange = 10
        Me.HScrollBar_47.Location = New System.Drawing.Point(618, 333)
        Me.HScrollBar_47.Maximum = 32767
        Me.HScrollBar_47.Minimum = -32768
        Me.HScrollBar_47.Name = "HScrollBar_47"
        Me.HScrollBar_47.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_47.TabIndex = 17
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Location = New System.Drawing.Point(456, 305)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(102, 20)
        Me.Label46.TabIndex = 18
        Me.Label46.Tag = "3"
        Me.Label46.Text = "Prezzo"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_46
        '
        Me.TextBox_46.Location = New System.Drawing.Point(564, 307)
        Me.TextBox_46.Name = "TextBox_46"
        Me.TextBox_46.ReadOnly = True
        Me.TextBox_46.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_46.TabIndex = 19
        Me.TextBox_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_46
        '
        Me.HScrollBar_46.LargeChange = 10
        Me.HScrollBar_46.Location = New System.Drawing.Point(618, 307)
        Me.HScrollBar_46.Maximum = 32767
        Me.HScrollBar_46.Minimum = -32768
        Me.HScrollBar_46.Name = "HScrollBar_46"
        Me.HScrollBar_46.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_46.TabIndex = 20
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Location = New System.Drawing.Point(456, 279)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(102, 20)
        Me.Label45.TabIndex = 21
        Me.Label45.Tag = "3"
        Me.Label45.Text = "Prezzo"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_45
        '
        Me.TextBox_45.Location = New System.Drawing.Point(564, 281)
        Me.TextBox_45.Name = "TextBox_45"
        Me.TextBox_45.ReadOnly = True
        Me.TextBox_45.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_45.TabIndex = 22
        Me.TextBox_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_45
        '
        Me.HScrollBar_45.LargeChange = 10
        Me.HScrollBar_45.Location = New System.Drawing.Point(618, 281)
        Me.HScrollBar_45.Maximum = 32767
        Me.HScrollBar_45.Minimum = -32768
        Me.HScrollBar_45.Name = "HScrollBar_45"
        Me.HScrollBar_45.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_45.TabIndex = 23
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Location = New System.Drawing.Point(456, 253)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 20)
        Me.Label44.TabIndex = 24
        Me.Label44.Tag = "3"
        Me.Label44.Text = "Prezzo"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_44
        '
        Me.TextBox_44.Location = New System.Drawing.Point(564, 255)
        Me.TextBox_44.Name = "TextBox_44"
        Me.TextBox_44.ReadOnly = True
        Me.TextBox_44.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_44.TabIndex = 25
        Me.TextBox_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_44
        '
        Me.HScrollBar_44.LargeChange = 10
        Me.HScrollBar_44.Location = New System.Drawing.Point(618, 255)
        Me.HScrollBar_44.Maximum = 32767
        Me.HScrollBar_44.Minimum = -32768
        Me.HScrollBar_44.Name = "HScrollBar_44"
        Me.HScrollBar_44.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_44.TabIndex = 26
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Location = New System.Drawing.Point(456, 227)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 20)
        Me.Label43.TabIndex = 27
        Me.Label43.Tag = "3"
        Me.Label43.Text = "Prezzo"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_43
        '
        Me.TextBox_43.Location = New System.Drawing.Point(564, 229)
        Me.TextBox_43.Name = "TextBox_43"
        Me.TextBox_43.ReadOnly = True
        Me.TextBox_43.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_43.TabIndex = 28
        Me.TextBox_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_43
        '
        Me.HScrollBar_43.LargeChange = 10
        Me.HScrollBar_43.Location = New System.Drawing.Point(618, 229)
        Me.HScrollBar_43.Maximum = 32767
        Me.HScrollBar_43.Minimum = -32768
        Me.HScrollBar_43.Name = "HScrollBar_43"
        Me.HScrollBar_43.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_43.TabIndex = 29
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Location = New System.Drawing.Point(456, 201)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(102, 20)
        Me.Label42.TabIndex = 30
        Me.Label42.Tag = "3"
        Me.Label42.Text = "Prezzo"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_42
        '
        Me.TextBox_42.Location = New System.Drawing.Point(564, 203)
        Me.TextBox_42.Name = "TextBox_42"
        Me.TextBox_42.ReadOnly = True
        Me.TextBox_42.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_42.TabIndex = 31
        Me.TextBox_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_42
        '
        Me.HScrollBar_42.LargeChange = 10
        Me.HScrollBar_42.Location = New System.Drawing.Point(618, 203)
        Me.HScrollBar_42.Maximum = 32767
        Me.HScrollBar_42.Minimum = -32768
        Me.HScrollBar_42.Name = "HScrollBar_42"
        Me.HScrollBar_42.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_42.TabIndex = 32
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Location = New System.Drawing.Point(456, 175)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(102, 20)
        Me.Label41.TabIndex = 33
        Me.Label41.Tag = "3"
        Me.Label41.Text = "Prezzo"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_41
        '
        Me.TextBox_41.Location = New System.Drawing.Point(564, 177)
        Me.TextBox_41.Name = "TextBox_41"
        Me.TextBox_41.ReadOnly = True
        Me.TextBox_41.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_41.TabIndex = 34
        Me.TextBox_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_41
        '
        Me.HScrollBar_41.LargeChange = 10
        Me.HScrollBar_41.Location = New System.Drawing.Point(618, 177)
        Me.HScrollBar_41.Maximum = 32767
        Me.HScrollBar_41.Minimum = -32768
        Me.HScrollBar_41.Name = "HScrollBar_41"
        Me.HScrollBar_41.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_41.TabIndex = 35
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Location = New System.Drawing.Point(456, 149)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 20)
        Me.Label40.TabIndex = 36
        Me.Label40.Tag = "3"
        Me.Label40.Text = "Prezzo"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_40
        '
        Me.TextBox_40.Location = New System.Drawing.Point(564, 151)
        Me.TextBox_40.Name = "TextBox_40"
        Me.TextBox_40.ReadOnly = True
        Me.TextBox_40.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_40.TabIndex = 37
        Me.TextBox_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_40
        '
        Me.HScrollBar_40.LargeChange = 10
        Me.HScrollBar_40.Location = New System.Drawing.Point(618, 151)
        Me.HScrollBar_40.Maximum = 32767
        Me.HScrollBar_40.Minimum = -32768
        Me.HScrollBar_40.Name = "HScrollBar_40"
        Me.HScrollBar_40.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_40.TabIndex = 38
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Location = New System.Drawing.Point(456, 123)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(102, 20)
        Me.Label39.TabIndex = 39
        Me.Label39.Tag = "3"
        Me.Label39.Text = "Prezzo"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_39
        '
        Me.TextBox_39.Location = New System.Drawing.Point(564, 125)
        Me.TextBox_39.Name = "TextBox_39"
        Me.TextBox_39.ReadOnly = True
        Me.TextBox_39.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_39.TabIndex = 40
        Me.TextBox_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_39
        '
        Me.HScrollBar_39.LargeChange = 10
        Me.HScrollBar_39.Location = New System.Drawing.Point(618, 125)
        Me.HScrollBar_39.Maximum = 32767
        Me.HScrollBar_39.Minimum = -32768
        Me.HScrollBar_39.Name = "HScrollBar_39"
        Me.HScrollBar_39.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_39.TabIndex = 41
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Location = New System.Drawing.Point(456, 97)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(102, 20)
        Me.Label38.TabIndex = 42
        Me.Label38.Tag = "3"
        Me.Label38.Text = "Prezzo"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_38
        '
        Me.TextBox_38.Location = New System.Drawing.Point(564, 99)
        Me.TextBox_38.Name = "TextBox_38"
        Me.TextBox_38.ReadOnly = True
        Me.TextBox_38.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_38.TabIndex = 43
        Me.TextBox_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_38
        '
        Me.HScrollBar_38.LargeChange = 10
        Me.HScrollBar_38.Location = New System.Drawing.Point(618, 99)
        Me.HScrollBar_38.Maximum = 32767
        Me.HScrollBar_38.Minimum = -32768
        Me.HScrollBar_38.Name = "HScrollBar_38"
        Me.HScrollBar_38.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_38.TabIndex = 44
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Location = New System.Drawing.Point(456, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 20)
        Me.Label37.TabIndex = 45
        Me.Label37.Tag = "3"
        Me.Label37.Text = "Prezzo"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_37
        '
        Me.TextBox_37.Location = New System.Drawing.Point(564, 73)
        Me.TextBox_37.Name = "TextBox_37"
        Me.TextBox_37.ReadOnly = True
        Me.TextBox_37.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_37.TabIndex = 46
        Me.TextBox_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_37
        '
        Me.HScrollBar_37.LargeChange = 10
        Me.HScrollBar_37.Location = New System.Drawing.Point(618, 73)
        Me.HScrollBar_37.Maximum = 32767
        Me.HScrollBar_37.Minimum = -32768
        Me.HScrollBar_37.Name = "HScrollBar_37"
        Me.HScrollBar_37.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_37.TabIndex = 47
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Location = New System.Drawing.Point(456, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(102, 20)
        Me.Label36.TabIndex = 48
        Me.Label36.Tag = "3"
        Me.Label36.Text = "Prezzo"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_36
        '
        Me.TextBox_36.Location = New System.Drawing.Point(564, 47)
        Me.TextBox_36.Name = "TextBox_36"
        Me.TextBox_36.ReadOnly = True
        Me.TextBox_36.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_36.TabIndex = 49
        Me.TextBox_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_36
        '
        Me.HScrollBar_36.LargeChange = 10
        Me.HScrollBar_36.Location = New System.Drawing.Point(618, 47)
        Me.HScrollBar_36.Maximum = 32767
        Me.HScrollBar_36.Minimum = -32768
        Me.HScrollBar_36.Name = "HScrollBar_36"
        Me.HScrollBar_36.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_36.TabIndex = 50
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Location = New System.Drawing.Point(456, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(102, 20)
        Me.Label35.TabIndex = 51
        Me.Label35.Tag = "3"
        Me.Label35.Text = "Prezzo"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_35
        '
        Me.TextBox_35.Location = New System.Drawing.Point(564, 21)
        Me.TextBox_35.Name = "TextBox_35"
        Me.TextBox_35.ReadOnly = True
        Me.TextBox_35.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_35.TabIndex = 52
        Me.TextBox_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_35
        '
        Me.HScrollBar_35.LargeChange = 10
        Me.HScrollBar_35.Location = New System.Drawing.Point(618, 21)
        Me.HScrollBar_35.Maximum = 32767
        Me.HScrollBar_35.Minimum = -32768
        Me.HScrollBar_35.Name = "HScrollBar_35"
        Me.HScrollBar_35.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_35.TabIndex = 53
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Location = New System.Drawing.Point(231, 433)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(102, 20)
        Me.Label34.TabIndex = 54
        Me.Label34.Tag = "3"
        Me.Label34.Text = "Prezzo"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_34
        '
        Me.TextBox_34.Location = New System.Drawing.Point(339, 435)
        Me.TextBox_34.Name = "TextBox_34"
        Me.TextBox_34.ReadOnly = True
        Me.TextBox_34.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_34.TabIndex = 55
        Me.TextBox_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_34
        '
        Me.HScrollBar_34.LargeChange = 10
        Me.HScrollBar_34.Location = New System.Drawing.Point(393, 435)
        Me.HScrollBar_34.Maximum = 32767
        Me.HScrollBar_34.Minimum = -32768
        Me.HScrollBar_34.Name = "HScrollBar_34"
        Me.HScrollBar_34.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_34.TabIndex = 56
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Location = New System.Drawing.Point(231, 407)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(102, 20)
        Me.Label33.TabIndex = 57
        Me.Label33.Tag = "3"
        Me.Label33.Text = "Prezzo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_33
        '
        Me.TextBox_33.Location = New System.Drawing.Point(339, 409)
        Me.TextBox_33.Name = "TextBox_33"
        Me.TextBox_33.ReadOnly = True
        Me.TextBox_33.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_33.TabIndex = 58
        Me.TextBox_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_33
        '
        Me.HScrollBar_33.LargeChange = 10
        Me.HScrollBar_33.Location = New System.Drawing.Point(393, 409)
        Me.HScrollBar_33.Maximum = 32767
        Me.HScrollBar_33.Minimum = -32768
        Me.HScrollBar_33.Name = "HScrollBar_33"
        Me.HScrollBar_33.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_33.TabIndex = 59
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Location = New System.Drawing.Point(231, 381)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(102, 20)
        Me.Label32.TabIndex = 60
        Me.Label32.Tag = "3"
        Me.Label32.Text = "Prezzo"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_32
        '
        Me.TextBox_32.Location = New System.Drawing.Point(339, 383)
        Me.TextBox_32.Name = "TextBox_32"
        Me.TextBox_32.ReadOnly = True
        Me.TextBox_32.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_32.TabIndex = 61
        Me.TextBox_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_32
        '
        Me.HScrollBar_32.LargeChange = 10
        Me.HScrollBar_32.Location = New System.Drawing.Point(393, 383)
        Me.HScrollBar_32.Maximum = 32767
        Me.HScrollBar_32.Minimum = -32768
        Me.HScrollBar_32.Name = "HScrollBar_32"
        Me.HScrollBar_32.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_32.TabIndex = 62
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Location = New System.Drawing.Point(231, 355)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(102, 20)
        Me.Label31.TabIndex = 63
        Me.Label31.Tag = "3"
        Me.Label31.Text = "Prezzo"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_31
        '
        Me.TextBox_31.Location = New System.Drawing.Point(339, 357)
        Me.TextBox_31.Name = "TextBox_31"
        Me.TextBox_31.ReadOnly = True
        Me.TextBox_31.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_31.TabIndex = 64
        Me.TextBox_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_31
        '
        Me.HScrollBar_31.LargeChange = 10
        Me.HScrollBar_31.Location = New System.Drawing.Point(393, 357)
        Me.HScrollBar_31.Maximum = 32767
        Me.HScrollBar_31.Minimum = -32768
        Me.HScrollBar_31.Name = "HScrollBar_31"
        Me.HScrollBar_31.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_31.TabIndex = 65
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Location = New System.Drawing.Point(231, 329)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 20)
        Me.Label30.TabIndex = 66
        Me.Label30.Tag = "3"
        Me.Label30.Text = "Prezzo"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_30
        '
        Me.TextBox_30.Location = New System.Drawing.Point(339, 331)
        Me.TextBox_30.Name = "TextBox_30"
        Me.TextBox_30.ReadOnly = True
        Me.TextBox_30.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_30.TabIndex = 67
        Me.TextBox_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_30
        '
        Me.HScrollBar_30.LargeChange = 10
        Me.HScrollBar_30.Location = New System.Drawing.Point(393, 331)
        Me.HScrollBar_30.Maximum = 32767
        Me.HScrollBar_30.Minimum = -32768
        Me.HScrollBar_30.Name = "HScrollBar_30"
        Me.HScrollBar_30.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_30.TabIndex = 68
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Location = New System.Drawing.Point(231, 303)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 20)
        Me.Label29.TabIndex = 69
        Me.Label29.Tag = "3"
        Me.Label29.Text = "Prezzo"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_29
        '
        Me.TextBox_29.Location = New System.Drawing.Point(339, 305)
        Me.TextBox_29.Name = "TextBox_29"
        Me.TextBox_29.ReadOnly = True
        Me.TextBox_29.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_29.TabIndex = 70
        Me.TextBox_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_29
        '
        Me.HScrollBar_29.LargeChange = 10
        Me.HScrollBar_29.Location = New System.Drawing.Point(393, 305)
        Me.HScrollBar_29.Maximum = 32767
        Me.HScrollBar_29.Minimum = -32768
        Me.HScrollBar_29.Name = "HScrollBar_29"
        Me.HScrollBar_29.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_29.TabIndex = 71
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Location = New System.Drawing.Point(231, 277)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 20)
        Me.Label28.TabIndex = 72
        Me.Label28.Tag = "3"
        Me.Label28.Text = "Prezzo"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_28
        '
        Me.TextBox_28.Location = New System.Drawing.Point(339, 279)
        Me.TextBox_28.Name = "TextBox_28"
        Me.TextBox_28.ReadOnly = True
        Me.TextBox_28.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_28.TabIndex = 73
        Me.TextBox_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_28
        '
        Me.HScrollBar_28.LargeChange = 10
        Me.HScrollBar_28.Location = New System.Drawing.Point(393, 279)
        Me.HScrollBar_28.Maximum = 32767
        Me.HScrollBar_28.Minimum = -32768
        Me.HScrollBar_28.Name = "HScrollBar_28"
        Me.HScrollBar_28.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_28.TabIndex = 74
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Location = New System.Drawing.Point(231, 251)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 20)
        Me.Label27.TabIndex = 75
        Me.Label27.Tag = "3"
        Me.Label27.Text = "Prezzo"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_27
        '
        Me.TextBox_27.Location = New System.Drawing.Point(339, 253)
        Me.TextBox_27.Name = "TextBox_27"
        Me.TextBox_27.ReadOnly = True
        Me.TextBox_27.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_27.TabIndex = 76
        Me.TextBox_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_27
        '
        Me.HScrollBar_27.LargeChange = 10
        Me.HScrollBar_27.Location = New System.Drawing.Point(393, 253)
        Me.HScrollBar_27.Maximum = 32767
        Me.HScrollBar_27.Minimum = -32768
        Me.HScrollBar_27.Name = "HScrollBar_27"
        Me.HScrollBar_27.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_27.TabIndex = 77
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Location = New System.Drawing.Point(231, 225)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 20)
        Me.Label26.TabIndex = 78
        Me.Label26.Tag = "3"
        Me.Label26.Text = "Prezzo"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_26
        '
        Me.TextBox_26.Location = New System.Drawing.Point(339, 227)
        Me.TextBox_26.Name = "TextBox_26"
        Me.TextBox_26.ReadOnly = True
        Me.TextBox_26.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_26.TabIndex = 79
        Me.TextBox_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_26
        '
        Me.HScrollBar_26.LargeChange = 10
        Me.HScrollBar_26.Location = New System.Drawing.Point(393, 227)
        Me.HScrollBar_26.Maximum = 32767
        Me.HScrollBar_26.Minimum = -32768
        Me.HScrollBar_26.Name = "HScrollBar_26"
        Me.HScrollBar_26.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_26.TabIndex = 80
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Location = New System.Drawing.Point(231, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 20)
        Me.Label25.TabIndex = 81
        Me.Label25.Tag = "3"
        Me.Label25.Text = "Prezzo"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_25
        '
        Me.TextBox_25.Location = New System.Drawing.Point(339, 201)
        Me.TextBox_25.Name = "TextBox_25"
        Me.TextBox_25.ReadOnly = True
        Me.TextBox_25.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_25.TabIndex = 82
        Me.TextBox_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_25
        '
        Me.HScrollBar_25.LargeChange = 10
        Me.HScrollBar_25.Location = New System.Drawing.Point(393, 201)
        Me.HScrollBar_25.Maximum = 32767
        Me.HScrollBar_25.Minimum = -32768
        Me.HScrollBar_25.Name = "HScrollBar_25"
        Me.HScrollBar_25.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_25.TabIndex = 83
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Location = New System.Drawing.Point(231, 173)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(102, 20)
        Me.Label24.TabIndex = 84
        Me.Label24.Tag = "3"
        Me.Label24.Text = "Prezzo"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_24
        '
        Me.TextBox_24.Location = New System.Drawing.Point(339, 175)
        Me.TextBox_24.Name = "TextBox_24"
        Me.TextBox_24.ReadOnly = True
        Me.TextBox_24.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_24.TabIndex = 85
        Me.TextBox_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_24
        '
        Me.HScrollBar_24.LargeChange = 10
        Me.HScrollBar_24.Location = New System.Drawing.Point(393, 175)
        Me.HScrollBar_24.Maximum = 32767
        Me.HScrollBar_24.Minimum = -32768
        Me.HScrollBar_24.Name = "HScrollBar_24"
        Me.HScrollBar_24.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_24.TabIndex = 86
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(231, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 20)
        Me.Label23.TabIndex = 87
        Me.Label23.Tag = "3"
        Me.Label23.Text = "Prezzo"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_23
        '
        Me.TextBox_23.Location = New System.Drawing.Point(339, 149)
        Me.TextBox_23.Name = "TextBox_23"
        Me.TextBox_23.ReadOnly = True
        Me.TextBox_23.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_23.TabIndex = 88
        Me.TextBox_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_23
        '
        Me.HScrollBar_23.LargeChange = 10
        Me.HScrollBar_23.Location = New System.Drawing.Point(393, 149)
        Me.HScrollBar_23.Maximum = 32767
        Me.HScrollBar_23.Minimum = -32768
        Me.HScrollBar_23.Name = "HScrollBar_23"
        Me.HScrollBar_23.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_23.TabIndex = 89
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(231, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 20)
        Me.Label22.TabIndex = 90
        Me.Label22.Tag = "3"
        Me.Label22.Text = "Prezzo"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_22
        '
        Me.TextBox_22.Location = New System.Drawing.Point(339, 123)
        Me.TextBox_22.Name = "TextBox_22"
        Me.TextBox_22.ReadOnly = True
        Me.TextBox_22.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_22.TabIndex = 91
        Me.TextBox_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_22
        '
        Me.HScrollBar_22.LargeChange = 10
        Me.HScrollBar_22.Location = New System.Drawing.Point(393, 123)
        Me.HScrollBar_22.Maximum = 32767
        Me.HScrollBar_22.Minimum = -32768
        Me.HScrollBar_22.Name = "HScrollBar_22"
        Me.HScrollBar_22.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_22.TabIndex = 92
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(231, 95)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 20)
        Me.Label21.TabIndex = 93
        Me.Label21.Tag = "3"
        Me.Label21.Text = "Prezzo"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_21
        '
        Me.TextBox_21.Location = New System.Drawing.Point(339, 97)
        Me.TextBox_21.Name = "TextBox_21"
        Me.TextBox_21.ReadOnly = True
        Me.TextBox_21.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_21.TabIndex = 94
        Me.TextBox_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_21
        '
        Me.HScrollBar_21.LargeChange = 10
        Me.HScrollBar_21.Location = New System.Drawing.Point(393, 97)
        Me.HScrollBar_21.Maximum = 32767
        Me.HScrollBar_21.Minimum = -32768
        Me.HScrollBar_21.Name = "HScrollBar_21"
        Me.HScrollBar_21.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_21.TabIndex = 95
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Location = New System.Drawing.Point(231, 69)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 20)
        Me.Label20.TabIndex = 96
        Me.Label20.Tag = "3"
        Me.Label20.Text = "Prezzo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_20
        '
        Me.TextBox_20.Location = New System.Drawing.Point(339, 71)
        Me.TextBox_20.Name = "TextBox_20"
        Me.TextBox_20.ReadOnly = True
        Me.TextBox_20.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_20.TabIndex = 97
        Me.TextBox_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_20
        '
        Me.HScrollBar_20.LargeChange = 10
        Me.HScrollBar_20.Location = New System.Drawing.Point(393, 71)
        Me.HScrollBar_20.Maximum = 32767
        Me.HScrollBar_20.Minimum = -32768
        Me.HScrollBar_20.Name = "HScrollBar_20"
        Me.HScrollBar_20.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_20.TabIndex = 98
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Location = New System.Drawing.Point(231, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 20)
        Me.Label19.TabIndex = 99
        Me.Label19.Tag = "3"
        Me.Label19.Text = "Prezzo"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_19
        '
        Me.TextBox_19.Location = New System.Drawing.Point(339, 45)
        Me.TextBox_19.Name = "TextBox_19"
        Me.TextBox_19.ReadOnly = True
        Me.TextBox_19.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_19.TabIndex = 100
        Me.TextBox_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_19
        '
        Me.HScrollBar_19.LargeChange = 10
        Me.HScrollBar_19.Location = New System.Drawing.Point(393, 45)
        Me.HScrollBar_19.Maximum = 32767
        Me.HScrollBar_19.Minimum = -32768
        Me.HScrollBar_19.Name = "HScrollBar_19"
        Me.HScrollBar_19.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_19.TabIndex = 101
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(231, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 20)
        Me.Label18.TabIndex = 102
        Me.Label18.Tag = "3"
        Me.Label18.Text = "Prezzo"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_18
        '
        Me.TextBox_18.Location = New System.Drawing.Point(339, 19)
        Me.TextBox_18.Name = "TextBox_18"
        Me.TextBox_18.ReadOnly = True
        Me.TextBox_18.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_18.TabIndex = 103
        Me.TextBox_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_18
        '
        Me.HScrollBar_18.LargeChange = 10
        Me.HScrollBar_18.Location = New System.Drawing.Point(393, 19)
        Me.HScrollBar_18.Maximum = 32767
        Me.HScrollBar_18.Minimum = -32768
        Me.HScrollBar_18.Name = "HScrollBar_18"
        Me.HScrollBar_18.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_18.TabIndex = 104
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(6, 433)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 20)
        Me.Label17.TabIndex = 105
        Me.Label17.Tag = "3"
        Me.Label17.Text = "Prezzo"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_17
        '
        Me.TextBox_17.Location = New System.Drawing.Point(114, 435)
        Me.TextBox_17.Name = "TextBox_17"
        Me.TextBox_17.ReadOnly = True
        Me.TextBox_17.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_17.TabIndex = 106
        Me.TextBox_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_17
        '
        Me.HScrollBar_17.LargeChange = 10
        Me.HScrollBar_17.Location = New System.Drawing.Point(168, 435)
        Me.HScrollBar_17.Maximum = 32767
        Me.HScrollBar_17.Minimum = -32768
        Me.HScrollBar_17.Name = "HScrollBar_17"
        Me.HScrollBar_17.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_17.TabIndex = 107
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(6, 407)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 20)
        Me.Label16.TabIndex = 108
        Me.Label16.Tag = "3"
        Me.Label16.Text = "Prezzo"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_16
        '
        Me.TextBox_16.Location = New System.Drawing.Point(114, 409)
        Me.TextBox_16.Name = "TextBox_16"
        Me.TextBox_16.ReadOnly = True
        Me.TextBox_16.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_16.TabIndex = 109
        Me.TextBox_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_16
        '
        Me.HScrollBar_16.LargeChange = 10
        Me.HScrollBar_16.Location = New System.Drawing.Point(168, 409)
        Me.HScrollBar_16.Maximum = 32767
        Me.HScrollBar_16.Minimum = -32768
        Me.HScrollBar_16.Name = "HScrollBar_16"
        Me.HScrollBar_16.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_16.TabIndex = 110
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(6, 381)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 20)
        Me.Label15.TabIndex = 111
        Me.Label15.Tag = "3"
        Me.Label15.Text = "Prezzo"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_15
        '
        Me.TextBox_15.Location = New System.Drawing.Point(114, 383)
        Me.TextBox_15.Name = "TextBox_15"
        Me.TextBox_15.ReadOnly = True
        Me.TextBox_15.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_15.TabIndex = 112
        Me.TextBox_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_15
        '
        Me.HScrollBar_15.LargeChange = 10
        Me.HScrollBar_15.Location = New System.Drawing.Point(168, 383)
        Me.HScrollBar_15.Maximum = 32767
        Me.HScrollBar_15.Minimum = -32768
        Me.HScrollBar_15.Name = "HScrollBar_15"
        Me.HScrollBar_15.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_15.TabIndex = 113
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(6, 355)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 20)
        Me.Label14.TabIndex = 114
        Me.Label14.Tag = "3"
        Me.Label14.Text = "Prezzo"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_14
        '
        Me.TextBox_14.Location = New System.Drawing.Point(114, 357)
        Me.TextBox_14.Name = "TextBox_14"
        Me.TextBox_14.ReadOnly = True
        Me.TextBox_14.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_14.TabIndex = 115
        Me.TextBox_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_14
        '
        Me.HScrollBar_14.LargeChange = 10
        Me.HScrollBar_14.Location = New System.Drawing.Point(168, 357)
        Me.HScrollBar_14.Maximum = 32767
        Me.HScrollBar_14.Minimum = -32768
        Me.HScrollBar_14.Name = "HScrollBar_14"
        Me.HScrollBar_14.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_14.TabIndex = 116
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(6, 329)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 20)
        Me.Label13.TabIndex = 117
        Me.Label13.Tag = "3"
        Me.Label13.Text = "Prezzo"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_13
        '
        Me.TextBox_13.Location = New System.Drawing.Point(114, 331)
        Me.TextBox_13.Name = "TextBox_13"
        Me.TextBox_13.ReadOnly = True
        Me.TextBox_13.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_13.TabIndex = 118
        Me.TextBox_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_13
        '
        Me.HScrollBar_13.LargeChange = 10
        Me.HScrollBar_13.Location = New System.Drawing.Point(168, 331)
        Me.HScrollBar_13.Maximum = 32767
        Me.HScrollBar_13.Minimum = -32768
        Me.HScrollBar_13.Name = "HScrollBar_13"
        Me.HScrollBar_13.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_13.TabIndex = 119
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Location = New System.Drawing.Point(6, 303)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 20)
        Me.Label12.TabIndex = 120
        Me.Label12.Tag = "3"
        Me.Label12.Text = "Prezzo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_12
        '
        Me.TextBox_12.Location = New System.Drawing.Point(114, 305)
        Me.TextBox_12.Name = "TextBox_12"
        Me.TextBox_12.ReadOnly = True
        Me.TextBox_12.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_12.TabIndex = 121
        Me.TextBox_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_12
        '
        Me.HScrollBar_12.LargeChange = 10
        Me.HScrollBar_12.Location = New System.Drawing.Point(168, 305)
        Me.HScrollBar_12.Maximum = 32767
        Me.HScrollBar_12.Minimum = -32768
        Me.HScrollBar_12.Name = "HScrollBar_12"
        Me.HScrollBar_12.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_12.TabIndex = 122
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Location = New System.Drawing.Point(6, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 20)
        Me.Label11.TabIndex = 123
        Me.Label11.Tag = "3"
        Me.Label11.Text = "Prezzo"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_11
        '
        Me.TextBox_11.Location = New System.Drawing.Point(114, 279)
        Me.TextBox_11.Name = "TextBox_11"
        Me.TextBox_11.ReadOnly = True
        Me.TextBox_11.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_11.TabIndex = 124
        Me.TextBox_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_11
        '
        Me.HScrollBar_11.LargeChange = 10
        Me.HScrollBar_11.Location = New System.Drawing.Point(168, 279)
        Me.HScrollBar_11.Maximum = 32767
        Me.HScrollBar_11.Minimum = -32768
        Me.HScrollBar_11.Name = "HScrollBar_11"
        Me.HScrollBar_11.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_11.TabIndex = 125
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(6, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 20)
        Me.Label10.TabIndex = 126
        Me.Label10.Tag = "3"
        Me.Label10.Text = "Prezzo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_10
        '
        Me.TextBox_10.Location = New System.Drawing.Point(114, 253)
        Me.TextBox_10.Name = "TextBox_10"
        Me.TextBox_10.ReadOnly = True
        Me.TextBox_10.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_10.TabIndex = 127
        Me.TextBox_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_10
        '
        Me.HScrollBar_10.LargeChange = 10
        Me.HScrollBar_10.Location = New System.Drawing.Point(168, 253)
        Me.HScrollBar_10.Maximum = 32767
        Me.HScrollBar_10.Minimum = -32768
        Me.HScrollBar_10.Name = "HScrollBar_10"
        Me.HScrollBar_10.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_10.TabIndex = 128
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(6, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 129
        Me.Label9.Tag = "3"
        Me.Label9.Text = "Prezzo"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_9
        '
        Me.TextBox_9.Location = New System.Drawing.Point(114, 227)
        Me.TextBox_9.Name = "TextBox_9"
        Me.TextBox_9.ReadOnly = True
        Me.TextBox_9.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_9.TabIndex = 130
        Me.TextBox_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_9
        '
        Me.HScrollBar_9.LargeChange = 10
        Me.HScrollBar_9.Location = New System.Drawing.Point(168, 227)
        Me.HScrollBar_9.Maximum = 32767
        Me.HScrollBar_9.Minimum = -32768
        Me.HScrollBar_9.Name = "HScrollBar_9"
        Me.HScrollBar_9.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_9.TabIndex = 131
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(6, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 132
        Me.Label8.Tag = "3"
        Me.Label8.Text = "Prezzo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_8
        '
        Me.TextBox_8.Location = New System.Drawing.Point(114, 201)
        Me.TextBox_8.Name = "TextBox_8"
        Me.TextBox_8.ReadOnly = True
        Me.TextBox_8.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_8.TabIndex = 133
        Me.TextBox_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_8
        '
        Me.HScrollBar_8.LargeChange = 10
        Me.HScrollBar_8.Location = New System.Drawing.Point(168, 201)
        Me.HScrollBar_8.Maximum = 32767
        Me.HScrollBar_8.Minimum = -32768
        Me.HScrollBar_8.Name = "HScrollBar_8"
        Me.HScrollBar_8.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_8.TabIndex = 134
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Location = New System.Drawing.Point(6, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 20)
        Me.Label7.TabIndex = 135
        Me.Label7.Tag = "3"
        Me.Label7.Text = "Prezzo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_7
        '
        Me.TextBox_7.Location = New System.Drawing.Point(114, 175)
        Me.TextBox_7.Name = "TextBox_7"
        Me.TextBox_7.ReadOnly = True
        Me.TextBox_7.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_7.TabIndex = 136
        Me.TextBox_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_7
        '
        Me.HScrollBar_7.LargeChange = 10
        Me.HScrollBar_7.Location = New System.Drawing.Point(168, 175)
        Me.HScrollBar_7.Maximum = 32767
        Me.HScrollBar_7.Minimum = -32768
        Me.HScrollBar_7.Name = "HScrollBar_7"
        Me.HScrollBar_7.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_7.TabIndex = 137
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Location = New System.Drawing.Point(6, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 20)
        Me.Label6.TabIndex = 138
        Me.Label6.Tag = "3"
        Me.Label6.Text = "Prezzo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_6
        '
        Me.TextBox_6.Location = New System.Drawing.Point(114, 149)
        Me.TextBox_6.Name = "TextBox_6"
        Me.TextBox_6.ReadOnly = True
        Me.TextBox_6.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_6.TabIndex = 139
        Me.TextBox_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_6
        '
        Me.HScrollBar_6.LargeChange = 10
        Me.HScrollBar_6.Location = New System.Drawing.Point(168, 149)
        Me.HScrollBar_6.Maximum = 32767
        Me.HScrollBar_6.Minimum = -32768
        Me.HScrollBar_6.Name = "HScrollBar_6"
        Me.HScrollBar_6.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_6.TabIndex = 140
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(6, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 141
        Me.Label5.Tag = "3"
        Me.Label5.Text = "Prezzo"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_5
        '
        Me.TextBox_5.Location = New System.Drawing.Point(114, 123)
        Me.TextBox_5.Name = "TextBox_5"
        Me.TextBox_5.ReadOnly = True
        Me.TextBox_5.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_5.TabIndex = 142
        Me.TextBox_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_5
        '
        Me.HScrollBar_5.LargeChange = 10
        Me.HScrollBar_5.Location = New System.Drawing.Point(168, 123)
        Me.HScrollBar_5.Maximum = 32767
        Me.HScrollBar_5.Minimum = -32768
        Me.HScrollBar_5.Name = "HScrollBar_5"
        Me.HScrollBar_5.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_5.TabIndex = 143
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Location = New System.Drawing.Point(6, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 20)
        Me.Label4.TabIndex = 144
        Me.Label4.Tag = "3"
        Me.Label4.Text = "Prezzo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_4
        '
        Me.TextBox_4.Location = New System.Drawing.Point(114, 97)
        Me.TextBox_4.Name = "TextBox_4"
        Me.TextBox_4.ReadOnly = True
        Me.TextBox_4.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_4.TabIndex = 145
        Me.TextBox_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_4
        '
        Me.HScrollBar_4.LargeChange = 10
        Me.HScrollBar_4.Location = New System.Drawing.Point(168, 97)
        Me.HScrollBar_4.Maximum = 32767
        Me.HScrollBar_4.Minimum = -32768
        Me.HScrollBar_4.Name = "HScrollBar_4"
        Me.HScrollBar_4.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_4.TabIndex = 146
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(6, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 20)
        Me.Label3.TabIndex = 147
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Prezzo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_3
        '
        Me.TextBox_3.Location = New System.Drawing.Point(114, 71)
        Me.TextBox_3.Name = "TextBox_3"
        Me.TextBox_3.ReadOnly = True
        Me.TextBox_3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_3.TabIndex = 148
        Me.TextBox_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_3
        '
        Me.HScrollBar_3.LargeChange = 10
        Me.HScrollBar_3.Location = New System.Drawing.Point(168, 71)
        Me.HScrollBar_3.Maximum = 32767
        Me.HScrollBar_3.Minimum = -32768
        Me.HScrollBar_3.Name = "HScrollBar_3"
        Me.HScrollBar_3.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_3.TabIndex = 149
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 20)
        Me.Label2.TabIndex = 150
        Me.Label2.Tag = "3"
        Me.Label2.Text = "Prezzo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_2
        '
        Me.TextBox_2.Location = New System.Drawing.Point(114, 45)
        Me.TextBox_2.Name = "TextBox_2"
        Me.TextBox_2.ReadOnly = True
        Me.TextBox_2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_2.TabIndex = 151
        Me.TextBox_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_2
        '
        Me.HScrollBar_2.LargeChange = 10
        Me.HScrollBar_2.Location = New System.Drawing.Point(168, 45)
        Me.HScrollBar_2.Maximum = 32767
        Me.HScrollBar_2.Minimum = -32768
        Me.HScrollBar_2.Name = "HScrollBar_2"
        Me.HScrollBar_2.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_2.TabIndex = 152
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 20)
        Me.Label1.TabIndex = 153
        Me.Label1.Tag = "3"
        Me.Label1.Text = "Prezzo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_1
        '
        Me.TextBox_1.Location = New System.Drawing.Point(114, 19)
        Me.TextBox_1.Name = "TextBox_1"
        Me.TextBox_1.ReadOnly = True
        Me.TextBox_1.Size = New System.Drawing.Size(51, 20)
        Me.TextBox_1.TabIndex = 154
        Me.TextBox_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar_1
        '
        Me.HScrollBar_1.LargeChange = 10
        Me.HScrollBar_1.Location = New System.Drawing.Point(168, 19)
        Me.HScrollBar_1.Maximum = 32767
        Me.HScrollBar_1.Minimum = -32768
        Me.HScrollBar_1.Name = "HScrollBar_1"
        Me.HScrollBar_1.Size = New System.Drawing.Size(55, 20)
        Me.HScrollBar_1.TabIndex = 155
        '
        'Slabel0
        '
        Me.Slabel0.Location = New System.Drawing.Point(12, 480)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(61, 10)
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.Location = New System.Drawing.Point(83, 480)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(61, 10)
        Me.Slabel1.Visible = False
        '
        'FrmPrezzi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(711, 489)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPrezzi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Prezzi"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox_50 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_50 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox_49 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_49 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox_48 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_48 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox_47 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_47 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox_46 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_46 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox_45 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_45 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox_44 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_44 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox_43 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_43 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox_42 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_42 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox_41 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_41 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox_40 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_40 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox_39 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_39 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox_38 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_38 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox_37 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_37 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox_36 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_36 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox_35 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_35 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_34 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_34 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox_33 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_33 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox_32 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_32 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_31 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_31 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox_30 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_30 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox_29 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_29 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox_28 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_28 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox_27 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_27 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_26 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_26 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox_25 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_25 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox_24 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_24 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox_23 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_23 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_22 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_22 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox_21 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_21 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox_20 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_20 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox_19 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_19 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_18 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_18 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_17 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_17 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_16 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_16 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_15 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_15 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_14 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_14 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_13 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_13 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_12 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_12 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_11 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_11 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_10 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_10 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_9 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_9 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_8 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_8 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_7 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_6 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_5 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_4 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_3 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_2 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_1 As System.Windows.Forms.TextBox
    Friend WithEvents HScrollBar_1 As System.Windows.Forms.HScrollBar
    Public WithEvents Slabel0 As System.Windows.Forms.Label
    Public WithEvents Slabel1 As System.Windows.Forms.Label
End Class
