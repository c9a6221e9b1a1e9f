Partial Class frmBattuteS3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBattuteS3))
        Me.Slabel0 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slabel1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2_70 = New System.Windows.Forms.Label()
        Me.Label2_69 = New System.Windows.Forms.Label()
        Me.Label2_68 = New System.Windows.Forms.Label()
        Me.Label2_67 = New System.Windows.Forms.Label()
        Me.Label2_66 = New System.Windows.Forms.Label()
        Me.Label2_65 = New System.Windows.Forms.Label()
        Me.Label2_64 = New System.Windows.Forms.Label()
        Me.Label2_63 = New System.Windows.Forms.Label()
        Me.Label2_62 = New System.Windows.Forms.Label()
        Me.Label2_61 = New System.Windows.Forms.Label()
        Me.Label1_70 = New System.Windows.Forms.Label()
        Me.Label1_69 = New System.Windows.Forms.Label()
        Me.Label1_68 = New System.Windows.Forms.Label()
        Me.Label1_67 = New System.Windows.Forms.Label()
        Me.Label1_66 = New System.Windows.Forms.Label()
        Me.Label1_65 = New System.Windows.Forms.Label()
        Me.Label1_64 = New System.Windows.Forms.Label()
        Me.Label1_63 = New System.Windows.Forms.Label()
        Me.Label1_62 = New System.Windows.Forms.Label()
        Me.Label1_61 = New System.Windows.Forms.Label()
        Me.Label2_60 = New System.Windows.Forms.Label()
        Me.Label2_59 = New System.Windows.Forms.Label()
        Me.Label2_58 = New System.Windows.Forms.Label()
        Me.Label2_57 = New System.Windows.Forms.Label()
        Me.Label2_56 = New System.Windows.Forms.Label()
        Me.Label2_55 = New System.Windows.Forms.Label()
        Me.Label2_54 = New System.Windows.Forms.Label()
        Me.Label2_53 = New System.Windows.Forms.Label()
        Me.Label2_52 = New System.Windows.Forms.Label()
        Me.Label2_51 = New System.Windows.Forms.Label()
        Me.Label1_60 = New System.Windows.Forms.Label()
        Me.Label1_59 = New System.Windows.Forms.Label()
        Me.Label1_58 = New System.Windows.Forms.Label()
        Me.Label1_57 = New System.Windows.Forms.Label()
        Me.Label1_56 = New System.Windows.Forms.Label()
        Me.Label1_55 = New System.Windows.Forms.Label()
        Me.Label1_54 = New System.Windows.Forms.Label()
        Me.Label1_53 = New System.Windows.Forms.Label()
        Me.Label1_52 = New System.Windows.Forms.Label()
        Me.Label1_51 = New System.Windows.Forms.Label()
        Me.Label2_50 = New System.Windows.Forms.Label()
        Me.Label2_49 = New System.Windows.Forms.Label()
        Me.Label2_48 = New System.Windows.Forms.Label()
        Me.Label2_47 = New System.Windows.Forms.Label()
        Me.Label2_46 = New System.Windows.Forms.Label()
        Me.Label2_45 = New System.Windows.Forms.Label()
        Me.Label2_44 = New System.Windows.Forms.Label()
        Me.Label2_43 = New System.Windows.Forms.Label()
        Me.Label2_42 = New System.Windows.Forms.Label()
        Me.Label2_41 = New System.Windows.Forms.Label()
        Me.Label1_50 = New System.Windows.Forms.Label()
        Me.Label1_49 = New System.Windows.Forms.Label()
        Me.Label1_48 = New System.Windows.Forms.Label()
        Me.Label1_47 = New System.Windows.Forms.Label()
        Me.Label1_46 = New System.Windows.Forms.Label()
        Me.Label1_45 = New System.Windows.Forms.Label()
        Me.Label1_44 = New System.Windows.Forms.Label()
        Me.Label1_43 = New System.Windows.Forms.Label()
        Me.Label1_42 = New System.Windows.Forms.Label()
        Me.Label1_41 = New System.Windows.Forms.Label()
        Me.Label2_40 = New System.Windows.Forms.Label()
        Me.Label2_39 = New System.Windows.Forms.Label()
        Me.Label2_38 = New System.Windows.Forms.Label()
        Me.Label2_37 = New System.Windows.Forms.Label()
        Me.Label2_36 = New System.Windows.Forms.Label()
        Me.Label2_35 = New System.Windows.Forms.Label()
        Me.Label2_34 = New System.Windows.Forms.Label()
        Me.Label2_33 = New System.Windows.Forms.Label()
        Me.Label2_32 = New System.Windows.Forms.Label()
        Me.Label2_31 = New System.Windows.Forms.Label()
        Me.Label2_30 = New System.Windows.Forms.Label()
        Me.Label2_29 = New System.Windows.Forms.Label()
        Me.Label2_28 = New System.Windows.Forms.Label()
        Me.Label2_27 = New System.Windows.Forms.Label()
        Me.Label2_26 = New System.Windows.Forms.Label()
        Me.Label2_25 = New System.Windows.Forms.Label()
        Me.Label2_24 = New System.Windows.Forms.Label()
        Me.Label2_23 = New System.Windows.Forms.Label()
        Me.Label2_22 = New System.Windows.Forms.Label()
        Me.Label2_21 = New System.Windows.Forms.Label()
        Me.Label1_40 = New System.Windows.Forms.Label()
        Me.Label1_39 = New System.Windows.Forms.Label()
        Me.Label1_38 = New System.Windows.Forms.Label()
        Me.Label1_37 = New System.Windows.Forms.Label()
        Me.Label1_36 = New System.Windows.Forms.Label()
        Me.Label1_35 = New System.Windows.Forms.Label()
        Me.Label1_34 = New System.Windows.Forms.Label()
        Me.Label1_33 = New System.Windows.Forms.Label()
        Me.Label1_32 = New System.Windows.Forms.Label()
        Me.Label1_31 = New System.Windows.Forms.Label()
        Me.Label1_30 = New System.Windows.Forms.Label()
        Me.Label1_29 = New System.Windows.Forms.Label()
        Me.Label1_28 = New System.Windows.Forms.Label()
        Me.Label1_27 = New System.Windows.Forms.Label()
        Me.Label1_26 = New System.Windows.Forms.Label()
        Me.Label1_25 = New System.Windows.Forms.Label()
        Me.Label1_24 = New System.Windows.Forms.Label()
        Me.Label1_23 = New System.Windows.Forms.Label()
        Me.Label1_22 = New System.Windows.Forms.Label()
        Me.Label1_21 = New System.Windows.Forms.Label()
        Me.Label2_20 = New System.Windows.Forms.Label()
        Me.Label2_19 = New System.Windows.Forms.Label()
        Me.Label2_18 = New System.Windows.Forms.Label()
        Me.Label2_17 = New System.Windows.Forms.Label()
        Me.Label2_16 = New System.Windows.Forms.Label()
        Me.Label2_15 = New System.Windows.Forms.Label()
        Me.Label2_14 = New System.Windows.Forms.Label()
        Me.Label2_13 = New System.Windows.Forms.Label()
        Me.Label2_12 = New System.Windows.Forms.Label()
        Me.Label2_11 = New System.Windows.Forms.Label()
        Me.Label2_10 = New System.Windows.Forms.Label()
        Me.Label2_9 = New System.Windows.Forms.Label()
        Me.Label2_8 = New System.Windows.Forms.Label()
        Me.Label2_7 = New System.Windows.Forms.Label()
        Me.Label2_6 = New System.Windows.Forms.Label()
        Me.Label2_5 = New System.Windows.Forms.Label()
        Me.Label2_4 = New System.Windows.Forms.Label()
        Me.Label2_3 = New System.Windows.Forms.Label()
        Me.Label2_2 = New System.Windows.Forms.Label()
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.Label1_20 = New System.Windows.Forms.Label()
        Me.Label1_19 = New System.Windows.Forms.Label()
        Me.Label1_18 = New System.Windows.Forms.Label()
        Me.Label1_17 = New System.Windows.Forms.Label()
        Me.Label1_16 = New System.Windows.Forms.Label()
        Me.Label1_15 = New System.Windows.Forms.Label()
        Me.Label1_14 = New System.Windows.Forms.Label()
        Me.Label1_13 = New System.Windows.Forms.Label()
        Me.Label1_12 = New System.Windows.Forms.Label()
        Me.Label1_11 = New System.Windows.Forms.Label()
        Me.Label1_10 = New System.Windows.Forms.Label()
        Me.Label1_9 = New System.Windows.Forms.Label()
        Me.Label1_8 = New System.Windows.Forms.Label()
        Me.Label1_7 = New System.Windows.Forms.Label()
        Me.Label1_6 = New System.Windows.Forms.Label()
        Me.Label1_5 = New System.Windows.Forms.Label()
        Me.Label1_4 = New System.Windows.Forms.Label()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6_70 = New System.Windows.Forms.Label()
        Me.Label6_69 = New System.Windows.Forms.Label()
        Me.Label6_68 = New System.Windows.Forms.Label()
        Me.Label6_67 = New System.Windows.Forms.Label()
        Me.Label6_66 = New System.Windows.Forms.Label()
        Me.Label6_65 = New System.Windows.Forms.Label()
        Me.Label6_64 = New System.Windows.Forms.Label()
        Me.Label6_63 = New System.Windows.Forms.Label()
        Me.Label6_62 = New System.Windows.Forms.Label()
        Me.Label6_61 = New System.Windows.Forms.Label()
        Me.Label5_70 = New System.Windows.Forms.Label()
        Me.Label5_69 = New System.Windows.Forms.Label()
        Me.Label5_68 = New System.Windows.Forms.Label()
        Me.Label5_67 = New System.Windows.Forms.Label()
        Me.Label5_66 = New System.Windows.Forms.Label()
        Me.Label5_65 = New System.Windows.Forms.Label()
        Me.Label5_64 = New System.Windows.Forms.Label()
        Me.Label5_63 = New System.Windows.Forms.Label()
        Me.Label5_62 = New System.Windows.Forms.Label()
        Me.Label5_61 = New System.Windows.Forms.Label()
        Me.Label6_60 = New System.Windows.Forms.Label()
        Me.Label6_59 = New System.Windows.Forms.Label()
        Me.Label6_58 = New System.Windows.Forms.Label()
        Me.Label6_57 = New System.Windows.Forms.Label()
        Me.Label6_56 = New System.Windows.Forms.Label()
        Me.Label6_55 = New System.Windows.Forms.Label()
        Me.Label6_54 = New System.Windows.Forms.Label()
        Me.Label6_53 = New System.Windows.Forms.Label()
        Me.Label6_52 = New System.Windows.Forms.Label()
        Me.Label6_51 = New System.Windows.Forms.Label()
        Me.Label5_60 = New System.Windows.Forms.Label()
        Me.Label5_59 = New System.Windows.Forms.Label()
        Me.Label5_58 = New System.Windows.Forms.Label()
        Me.Label5_57 = New System.Windows.Forms.Label()
        Me.Label5_56 = New System.Windows.Forms.Label()
        Me.Label5_55 = New System.Windows.Forms.Label()
        Me.Label5_54 = New System.Windows.Forms.Label()
        Me.Label5_53 = New System.Windows.Forms.Label()
        Me.Label5_52 = New System.Windows.Forms.Label()
        Me.Label5_51 = New System.Windows.Forms.Label()
        Me.Label6_50 = New System.Windows.Forms.Label()
        Me.Label6_49 = New System.Windows.Forms.Label()
        Me.Label6_48 = New System.Windows.Forms.Label()
        Me.Label6_47 = New System.Windows.Forms.Label()
        Me.Label6_46 = New System.Windows.Forms.Label()
        Me.Label6_45 = New System.Windows.Forms.Label()
        Me.Label6_44 = New System.Windows.Forms.Label()
        Me.Label6_43 = New System.Windows.Forms.Label()
        Me.Label6_42 = New System.Windows.Forms.Label()
        Me.Label6_41 = New System.Windows.Forms.Label()
        Me.Label5_50 = New System.Windows.Forms.Label()
        Me.Label5_49 = New System.Windows.Forms.Label()
        Me.Label5_48 = New System.Windows.Forms.Label()
        Me.Label5_47 = New System.Windows.Forms.Label()
        Me.Label5_46 = New System.Windows.Forms.Label()
        Me.Label5_45 = New System.Windows.Forms.Label()
        Me.Label5_44 = New System.Windows.Forms.Label()
        Me.Label5_43 = New System.Windows.Forms.Label()
        Me.Label5_42 = New System.Windows.Forms.Label()
        Me.Label5_41 = New System.Windows.Forms.Label()
        Me.Label6_40 = New System.Windows.Forms.Label()
        Me.Label6_39 = New System.Windows.Forms.Label()
        Me.Label6_38 = New System.Windows.Forms.Label()
        Me.Label6_37 = New System.Windows.Forms.Label()
        Me.Label6_36 = New System.Windows.Forms.Label()
        Me.Label6_35 = New System.Windows.Forms.Label()
        Me.Label6_34 = New System.Windows.Forms.Label()
        Me.Label6_33 = New System.Windows.Forms.Label()
        Me.Label6_32 = New System.Windows.Forms.Label()
        Me.Label6_31 = New System.Windows.Forms.Label()
        Me.Label6_30 = New System.Windows.Forms.Label()
        Me.Label6_29 = New System.Windows.Forms.Label()
        Me.Label6_28 = New System.Windows.Forms.Label()
        Me.Label6_27 = New System.Windows.Forms.Label()
        Me.Label6_26 = New System.Windows.Forms.Label()
        Me.Label6_25 = New System.Windows.Forms.Label()
        Me.Label6_24 = New System.Windows.Forms.Label()
        Me.Label6_23 = New System.Windows.Forms.Label()
        Me.Label6_22 = New System.Windows.Forms.Label()
        Me.Label6_21 = New System.Windows.Forms.Label()
        Me.Label5_40 = New System.Windows.Forms.Label()
        Me.Label5_39 = New System.Windows.Forms.Label()
        Me.Label5_38 = New System.Windows.Forms.Label()
        Me.Label5_37 = New System.Windows.Forms.Label()
        Me.Label5_36 = New System.Windows.Forms.Label()
        Me.Label5_35 = New System.Windows.Forms.Label()
        Me.Label5_34 = New System.Windows.Forms.Label()
        Me.Label5_33 = New System.Windows.Forms.Label()
        Me.Label5_32 = New System.Windows.Forms.Label()
        Me.Label5_31 = New System.Windows.Forms.Label()
        Me.Label5_30 = New System.Windows.Forms.Label()
        Me.Label5_29 = New System.Windows.Forms.Label()
        Me.Label5_28 = New System.Windows.Forms.Label()
        Me.Label5_27 = New System.Windows.Forms.Label()
        Me.Label5_26 = New System.Windows.Forms.Label()
        Me.Label5_25 = New System.Windows.Forms.Label()
        Me.Label5_24 = New System.Windows.Forms.Label()
        Me.Label5_23 = New System.Windows.Forms.Label()
        Me.Label5_22 = New System.Windows.Forms.Label()
        Me.Label5_21 = New System.Windows.Forms.Label()
        Me.Label6_20 = New System.Windows.Forms.Label()
        Me.Label6_19 = New System.Windows.Forms.Label()
        Me.Label6_18 = New System.Windows.Forms.Label()
        Me.Label6_17 = New System.Windows.Forms.Label()
        Me.Label6_16 = New System.Windows.Forms.Label()
        Me.Label6_15 = New System.Windows.Forms.Label()
        Me.Label6_14 = New System.Windows.Forms.Label()
        Me.Label6_13 = New System.Windows.Forms.Label()
        Me.Label6_12 = New System.Windows.Forms.Label()
        Me.Label6_11 = New System.Windows.Forms.Label()
        Me.Label6_10 = New System.Windows.Forms.Label()
        Me.Label6_9 = New System.Windows.Forms.Label()
        Me.Label6_8 = New System.Windows.Forms.Label()
        Me.Label6_7 = New System.Windows.Forms.Label()
        Me.Label6_6 = New System.Windows.Forms.Label()
        Me.Label6_5 = New System.Windows.Forms.Label()
        Me.Label6_4 = New System.Windows.Forms.Label()
        Me.Label6_3 = New System.Windows.Forms.Label()
        Me.Label6_2 = New System.Windows.Forms.Label()
        Me.Label6_1 = New System.Windows.Forms.Label()
        Me.Label5_20 = New System.Windows.Forms.Label()
        Me.Label5_19 = New System.Windows.Forms.Label()
        Me.Label5_18 = New System.Windows.Forms.Label()
        Me.Label5_17 = New System.Windows.Forms.Label()
        Me.Label5_16 = New System.Windows.Forms.Label()
        Me.Label5_15 = New System.Windows.Forms.Label()
        Me.Label5_14 = New System.Windows.Forms.Label()
        Me.Label5_13 = New System.Windows.Forms.Label()
        Me.Label5_12 = New System.Windows.Forms.Label()
        Me.Label5_11 = New System.Windows.Forms.Label()
        Me.Label5_10 = New System.Windows.Forms.Label()
        Me.Label5_9 = New System.Windows.Forms.Label()
        Me.Label5_8 = New System.Windows.Forms.Label()
        Me.Label5_7 = New System.Windows.Forms.Label()
        Me.Label5_6 = New System.Windows.Forms.Label()
        Me.Label5_5 = New System.Windows.Forms.Label()
        Me.Label5_4 = New System.Windows.Forms.Label()
        Me.Label5_3 = New System.Windows.Forms.Label()
        Me.Label5_2 = New System.Windows.Forms.Label()
        Me.Label5_1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.SuspendLayout
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(237, 10)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(21, 17)
        Me.Slabel0.TabIndex = 843
        Me.Slabel0.Visible = false
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(206, 10)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(21, 17)
        Me.Slabel1.TabIndex = 844
        Me.Slabel1.Visible = false
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(630, 517)
        Me.TabControl1.TabIndex = 842
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(622, 491)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Non Azzerabili"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2_70)
        Me.GroupBox2.Controls.Add(Me.Label2_69)
        Me.GroupBox2.Controls.Add(Me.Label2_68)
        Me.GroupBox2.Controls.Add(Me.Label2_67)
        Me.GroupBox2.Controls.Add(Me.Label2_66)
        Me.GroupBox2.Controls.Add(Me.Label2_65)
        Me.GroupBox2.Controls.Add(Me.Label2_64)
        Me.GroupBox2.Controls.Add(Me.Label2_63)
        Me.GroupBox2.Controls.Add(Me.Label2_62)
        Me.GroupBox2.Controls.Add(Me.Label2_61)
        Me.GroupBox2.Controls.Add(Me.Label1_70)
        Me.GroupBox2.Controls.Add(Me.Label1_69)
        Me.GroupBox2.Controls.Add(Me.Label1_68)
        Me.GroupBox2.Controls.Add(Me.Label1_67)
        Me.GroupBox2.Controls.Add(Me.Label1_66)
        Me.GroupBox2.Controls.Add(Me.Label1_65)
        Me.GroupBox2.Controls.Add(Me.Label1_64)
        Me.GroupBox2.Controls.Add(Me.Label1_63)
        Me.GroupBox2.Controls.Add(Me.Label1_62)
        Me.GroupBox2.Controls.Add(Me.Label1_61)
        Me.GroupBox2.Controls.Add(Me.Label2_60)
        Me.GroupBox2.Controls.Add(Me.Label2_59)
        Me.GroupBox2.Controls.Add(Me.Label2_58)
        Me.GroupBox2.Controls.Add(Me.Label2_57)
        Me.GroupBox2.Controls.Add(Me.Label2_56)
        Me.GroupBox2.Controls.Add(Me.Label2_55)
        Me.GroupBox2.Controls.Add(Me.Label2_54)
        Me.GroupBox2.Controls.Add(Me.Label2_53)
        Me.GroupBox2.Controls.Add(Me.Label2_52)
        Me.GroupBox2.Controls.Add(Me.Label2_51)
        Me.GroupBox2.Controls.Add(Me.Label1_60)
        Me.GroupBox2.Controls.Add(Me.Label1_59)
        Me.GroupBox2.Controls.Add(Me.Label1_58)
        Me.GroupBox2.Controls.Add(Me.Label1_57)
        Me.GroupBox2.Controls.Add(Me.Label1_56)
        Me.GroupBox2.Controls.Add(Me.Label1_55)
        Me.GroupBox2.Controls.Add(Me.Label1_54)
        Me.GroupBox2.Controls.Add(Me.Label1_53)
        Me.GroupBox2.Controls.Add(Me.Label1_52)
        Me.GroupBox2.Controls.Add(Me.Label1_51)
        Me.GroupBox2.Controls.Add(Me.Label2_50)
        Me.GroupBox2.Controls.Add(Me.Label2_49)
        Me.GroupBox2.Controls.Add(Me.Label2_48)
        Me.GroupBox2.Controls.Add(Me.Label2_47)
        Me.GroupBox2.Controls.Add(Me.Label2_46)
        Me.GroupBox2.Controls.Add(Me.Label2_45)
        Me.GroupBox2.Controls.Add(Me.Label2_44)
        Me.GroupBox2.Controls.Add(Me.Label2_43)
        Me.GroupBox2.Controls.Add(Me.Label2_42)
        Me.GroupBox2.Controls.Add(Me.Label2_41)
        Me.GroupBox2.Controls.Add(Me.Label1_50)
        Me.GroupBox2.Controls.Add(Me.Label1_49)
        Me.GroupBox2.Controls.Add(Me.Label1_48)
        Me.GroupBox2.Controls.Add(Me.Label1_47)
        Me.GroupBox2.Controls.Add(Me.Label1_46)
        Me.GroupBox2.Controls.Add(Me.Label1_45)
        Me.GroupBox2.Controls.Add(Me.Label1_44)
        Me.GroupBox2.Controls.Add(Me.Label1_43)
        Me.GroupBox2.Controls.Add(Me.Label1_42)
        Me.GroupBox2.Controls.Add(Me.Label1_41)
        Me.GroupBox2.Controls.Add(Me.Label2_40)
        Me.GroupBox2.Controls.Add(Me.Label2_39)
        Me.GroupBox2.Controls.Add(Me.Label2_38)
        Me.GroupBox2.Controls.Add(Me.Label2_37)
        Me.GroupBox2.Controls.Add(Me.Label2_36)
        Me.GroupBox2.Controls.Add(Me.Label2_35)
        Me.GroupBox2.Controls.Add(Me.Label2_34)
        Me.GroupBox2.Controls.Add(Me.Label2_33)
        Me.GroupBox2.Controls.Add(Me.Label2_32)
        Me.GroupBox2.Controls.Add(Me.Label2_31)
        Me.GroupBox2.Controls.Add(Me.Label2_30)
        Me.GroupBox2.Controls.Add(Me.Label2_29)
        Me.GroupBox2.Controls.Add(Me.Label2_28)
        Me.GroupBox2.Controls.Add(Me.Label2_27)
        Me.GroupBox2.Controls.Add(Me.Label2_26)
        Me.GroupBox2.Controls.Add(Me.Label2_25)
        Me.GroupBox2.Controls.Add(Me.Label2_24)
        Me.GroupBox2.Controls.Add(Me.Label2_23)
        Me.GroupBox2.Controls.Add(Me.Label2_22)
        Me.GroupBox2.Controls.Add(Me.Label2_21)
        Me.GroupBox2.Controls.Add(Me.Label1_40)
        Me.GroupBox2.Controls.Add(Me.Label1_39)
        Me.GroupBox2.Controls.Add(Me.Label1_38)
        Me.GroupBox2.Controls.Add(Me.Label1_37)
        Me.GroupBox2.Controls.Add(Me.Label1_36)
        Me.GroupBox2.Controls.Add(Me.Label1_35)
        Me.GroupBox2.Controls.Add(Me.Label1_34)
        Me.GroupBox2.Controls.Add(Me.Label1_33)
        Me.GroupBox2.Controls.Add(Me.Label1_32)
        Me.GroupBox2.Controls.Add(Me.Label1_31)
        Me.GroupBox2.Controls.Add(Me.Label1_30)
        Me.GroupBox2.Controls.Add(Me.Label1_29)
        Me.GroupBox2.Controls.Add(Me.Label1_28)
        Me.GroupBox2.Controls.Add(Me.Label1_27)
        Me.GroupBox2.Controls.Add(Me.Label1_26)
        Me.GroupBox2.Controls.Add(Me.Label1_25)
        Me.GroupBox2.Controls.Add(Me.Label1_24)
        Me.GroupBox2.Controls.Add(Me.Label1_23)
        Me.GroupBox2.Controls.Add(Me.Label1_22)
        Me.GroupBox2.Controls.Add(Me.Label1_21)
        Me.GroupBox2.Controls.Add(Me.Label2_20)
        Me.GroupBox2.Controls.Add(Me.Label2_19)
        Me.GroupBox2.Controls.Add(Me.Label2_18)
        Me.GroupBox2.Controls.Add(Me.Label2_17)
        Me.GroupBox2.Controls.Add(Me.Label2_16)
        Me.GroupBox2.Controls.Add(Me.Label2_15)
        Me.GroupBox2.Controls.Add(Me.Label2_14)
        Me.GroupBox2.Controls.Add(Me.Label2_13)
        Me.GroupBox2.Controls.Add(Me.Label2_12)
        Me.GroupBox2.Controls.Add(Me.Label2_11)
        Me.GroupBox2.Controls.Add(Me.Label2_10)
        Me.GroupBox2.Controls.Add(Me.Label2_9)
        Me.GroupBox2.Controls.Add(Me.Label2_8)
        Me.GroupBox2.Controls.Add(Me.Label2_7)
        Me.GroupBox2.Controls.Add(Me.Label2_6)
        Me.GroupBox2.Controls.Add(Me.Label2_5)
        Me.GroupBox2.Controls.Add(Me.Label2_4)
        Me.GroupBox2.Controls.Add(Me.Label2_3)
        Me.GroupBox2.Controls.Add(Me.Label2_2)
        Me.GroupBox2.Controls.Add(Me.Label2_1)
        Me.GroupBox2.Controls.Add(Me.Label1_20)
        Me.GroupBox2.Controls.Add(Me.Label1_19)
        Me.GroupBox2.Controls.Add(Me.Label1_18)
        Me.GroupBox2.Controls.Add(Me.Label1_17)
        Me.GroupBox2.Controls.Add(Me.Label1_16)
        Me.GroupBox2.Controls.Add(Me.Label1_15)
        Me.GroupBox2.Controls.Add(Me.Label1_14)
        Me.GroupBox2.Controls.Add(Me.Label1_13)
        Me.GroupBox2.Controls.Add(Me.Label1_12)
        Me.GroupBox2.Controls.Add(Me.Label1_11)
        Me.GroupBox2.Controls.Add(Me.Label1_10)
        Me.GroupBox2.Controls.Add(Me.Label1_9)
        Me.GroupBox2.Controls.Add(Me.Label1_8)
        Me.GroupBox2.Controls.Add(Me.Label1_7)
        Me.GroupBox2.Controls.Add(Me.Label1_6)
        Me.GroupBox2.Controls.Add(Me.Label1_5)
        Me.GroupBox2.Controls.Add(Me.Label1_4)
        Me.GroupBox2.Controls.Add(Me.Label1_3)
        Me.GroupBox2.Controls.Add(Me.Label1_2)
        Me.GroupBox2.Controls.Add(Me.Label1_1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(610, 474)
        Me.GroupBox2.TabIndex = 824
        Me.GroupBox2.TabStop = false
        '
        'Label2_70
        '
        Me.Label2_70.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_70.Location = New System.Drawing.Point(536, 325)
        Me.Label2_70.Name = "Label2_70"
        Me.Label2_70.Size = New System.Drawing.Size(51, 21)
        Me.Label2_70.TabIndex = 981
        Me.Label2_70.Text = " "
        Me.Label2_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_69
        '
        Me.Label2_69.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_69.Location = New System.Drawing.Point(536, 304)
        Me.Label2_69.Name = "Label2_69"
        Me.Label2_69.Size = New System.Drawing.Size(51, 21)
        Me.Label2_69.TabIndex = 980
        Me.Label2_69.Text = " "
        Me.Label2_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_68
        '
        Me.Label2_68.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_68.Location = New System.Drawing.Point(536, 283)
        Me.Label2_68.Name = "Label2_68"
        Me.Label2_68.Size = New System.Drawing.Size(51, 21)
        Me.Label2_68.TabIndex = 979
        Me.Label2_68.Text = " "
        Me.Label2_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_67
        '
        Me.Label2_67.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_67.Location = New System.Drawing.Point(536, 264)
        Me.Label2_67.Name = "Label2_67"
        Me.Label2_67.Size = New System.Drawing.Size(51, 21)
        Me.Label2_67.TabIndex = 978
        Me.Label2_67.Text = " "
        Me.Label2_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_66
        '
        Me.Label2_66.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_66.Location = New System.Drawing.Point(536, 244)
        Me.Label2_66.Name = "Label2_66"
        Me.Label2_66.Size = New System.Drawing.Size(51, 21)
        Me.Label2_66.TabIndex = 977
        Me.Label2_66.Text = " "
        Me.Label2_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_65
        '
        Me.Label2_65.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_65.Location = New System.Drawing.Point(536, 223)
        Me.Label2_65.Name = "Label2_65"
        Me.Label2_65.Size = New System.Drawing.Size(51, 21)
        Me.Label2_65.TabIndex = 976
        Me.Label2_65.Text = " "
        Me.Label2_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_64
        '
        Me.Label2_64.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_64.Location = New System.Drawing.Point(536, 202)
        Me.Label2_64.Name = "Label2_64"
        Me.Label2_64.Size = New System.Drawing.Size(51, 21)
        Me.Label2_64.TabIndex = 975
        Me.Label2_64.Text = " "
        Me.Label2_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_63
        '
        Me.Label2_63.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_63.Location = New System.Drawing.Point(536, 181)
        Me.Label2_63.Name = "Label2_63"
        Me.Label2_63.Size = New System.Drawing.Size(51, 21)
        Me.Label2_63.TabIndex = 974
        Me.Label2_63.Text = " "
        Me.Label2_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_62
        '
        Me.Label2_62.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_62.Location = New System.Drawing.Point(536, 160)
        Me.Label2_62.Name = "Label2_62"
        Me.Label2_62.Size = New System.Drawing.Size(51, 21)
        Me.Label2_62.TabIndex = 973
        Me.Label2_62.Text = " "
        Me.Label2_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_61
        '
        Me.Label2_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_61.Location = New System.Drawing.Point(536, 139)
        Me.Label2_61.Name = "Label2_61"
        Me.Label2_61.Size = New System.Drawing.Size(51, 21)
        Me.Label2_61.TabIndex = 972
        Me.Label2_61.Text = " "
        Me.Label2_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_70
        '
        Me.Label1_70.AutoSize = true
        Me.Label1_70.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_70.Location = New System.Drawing.Point(456, 332)
        Me.Label1_70.Name = "Label1_70"
        Me.Label1_70.Size = New System.Drawing.Size(73, 13)
        Me.Label1_70.TabIndex = 971
        Me.Label1_70.Text = "Selezione 1"
        '
        'Label1_69
        '
        Me.Label1_69.AutoSize = true
        Me.Label1_69.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_69.Location = New System.Drawing.Point(456, 311)
        Me.Label1_69.Name = "Label1_69"
        Me.Label1_69.Size = New System.Drawing.Size(73, 13)
        Me.Label1_69.TabIndex = 970
        Me.Label1_69.Text = "Selezione 1"
        '
        'Label1_68
        '
        Me.Label1_68.AutoSize = true
        Me.Label1_68.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_68.Location = New System.Drawing.Point(456, 290)
        Me.Label1_68.Name = "Label1_68"
        Me.Label1_68.Size = New System.Drawing.Size(73, 13)
        Me.Label1_68.TabIndex = 969
        Me.Label1_68.Text = "Selezione 1"
        '
        'Label1_67
        '
        Me.Label1_67.AutoSize = true
        Me.Label1_67.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_67.Location = New System.Drawing.Point(456, 269)
        Me.Label1_67.Name = "Label1_67"
        Me.Label1_67.Size = New System.Drawing.Size(73, 13)
        Me.Label1_67.TabIndex = 968
        Me.Label1_67.Text = "Selezione 1"
        '
        'Label1_66
        '
        Me.Label1_66.AutoSize = true
        Me.Label1_66.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_66.Location = New System.Drawing.Point(456, 248)
        Me.Label1_66.Name = "Label1_66"
        Me.Label1_66.Size = New System.Drawing.Size(73, 13)
        Me.Label1_66.TabIndex = 967
        Me.Label1_66.Text = "Selezione 1"
        '
        'Label1_65
        '
        Me.Label1_65.AutoSize = true
        Me.Label1_65.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_65.Location = New System.Drawing.Point(456, 227)
        Me.Label1_65.Name = "Label1_65"
        Me.Label1_65.Size = New System.Drawing.Size(73, 13)
        Me.Label1_65.TabIndex = 966
        Me.Label1_65.Text = "Selezione 1"
        '
        'Label1_64
        '
        Me.Label1_64.AutoSize = true
        Me.Label1_64.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_64.Location = New System.Drawing.Point(456, 206)
        Me.Label1_64.Name = "Label1_64"
        Me.Label1_64.Size = New System.Drawing.Size(73, 13)
        Me.Label1_64.TabIndex = 965
        Me.Label1_64.Text = "Selezione 1"
        '
        'Label1_63
        '
        Me.Label1_63.AutoSize = true
        Me.Label1_63.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_63.Location = New System.Drawing.Point(456, 185)
        Me.Label1_63.Name = "Label1_63"
        Me.Label1_63.Size = New System.Drawing.Size(73, 13)
        Me.Label1_63.TabIndex = 964
        Me.Label1_63.Text = "Selezione 1"
        '
        'Label1_62
        '
        Me.Label1_62.AutoSize = true
        Me.Label1_62.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_62.Location = New System.Drawing.Point(456, 164)
        Me.Label1_62.Name = "Label1_62"
        Me.Label1_62.Size = New System.Drawing.Size(73, 13)
        Me.Label1_62.TabIndex = 963
        Me.Label1_62.Text = "Selezione 1"
        '
        'Label1_61
        '
        Me.Label1_61.AutoSize = true
        Me.Label1_61.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_61.Location = New System.Drawing.Point(456, 143)
        Me.Label1_61.Name = "Label1_61"
        Me.Label1_61.Size = New System.Drawing.Size(73, 13)
        Me.Label1_61.TabIndex = 962
        Me.Label1_61.Text = "Selezione 1"
        '
        'Label2_60
        '
        Me.Label2_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_60.Location = New System.Drawing.Point(383, 442)
        Me.Label2_60.Name = "Label2_60"
        Me.Label2_60.Size = New System.Drawing.Size(51, 21)
        Me.Label2_60.TabIndex = 951
        Me.Label2_60.Text = " "
        Me.Label2_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_59
        '
        Me.Label2_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_59.Location = New System.Drawing.Point(383, 421)
        Me.Label2_59.Name = "Label2_59"
        Me.Label2_59.Size = New System.Drawing.Size(51, 21)
        Me.Label2_59.TabIndex = 950
        Me.Label2_59.Text = " "
        Me.Label2_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_58
        '
        Me.Label2_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_58.Location = New System.Drawing.Point(383, 402)
        Me.Label2_58.Name = "Label2_58"
        Me.Label2_58.Size = New System.Drawing.Size(51, 21)
        Me.Label2_58.TabIndex = 949
        Me.Label2_58.Text = " "
        Me.Label2_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_57
        '
        Me.Label2_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_57.Location = New System.Drawing.Point(383, 382)
        Me.Label2_57.Name = "Label2_57"
        Me.Label2_57.Size = New System.Drawing.Size(51, 21)
        Me.Label2_57.TabIndex = 948
        Me.Label2_57.Text = " "
        Me.Label2_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_56
        '
        Me.Label2_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_56.Location = New System.Drawing.Point(383, 361)
        Me.Label2_56.Name = "Label2_56"
        Me.Label2_56.Size = New System.Drawing.Size(51, 21)
        Me.Label2_56.TabIndex = 947
        Me.Label2_56.Text = " "
        Me.Label2_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_55
        '
        Me.Label2_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_55.Location = New System.Drawing.Point(383, 340)
        Me.Label2_55.Name = "Label2_55"
        Me.Label2_55.Size = New System.Drawing.Size(51, 21)
        Me.Label2_55.TabIndex = 946
        Me.Label2_55.Text = " "
        Me.Label2_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_54
        '
        Me.Label2_54.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_54.Location = New System.Drawing.Point(383, 319)
        Me.Label2_54.Name = "Label2_54"
        Me.Label2_54.Size = New System.Drawing.Size(51, 21)
        Me.Label2_54.TabIndex = 945
        Me.Label2_54.Text = " "
        Me.Label2_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_53
        '
        Me.Label2_53.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_53.Location = New System.Drawing.Point(383, 298)
        Me.Label2_53.Name = "Label2_53"
        Me.Label2_53.Size = New System.Drawing.Size(51, 21)
        Me.Label2_53.TabIndex = 944
        Me.Label2_53.Text = " "
        Me.Label2_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_52
        '
        Me.Label2_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_52.Location = New System.Drawing.Point(383, 277)
        Me.Label2_52.Name = "Label2_52"
        Me.Label2_52.Size = New System.Drawing.Size(51, 21)
        Me.Label2_52.TabIndex = 943
        Me.Label2_52.Text = " "
        Me.Label2_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_51
        '
        Me.Label2_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_51.Location = New System.Drawing.Point(383, 256)
        Me.Label2_51.Name = "Label2_51"
        Me.Label2_51.Size = New System.Drawing.Size(51, 21)
        Me.Label2_51.TabIndex = 942
        Me.Label2_51.Text = " "
        Me.Label2_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_60
        '
        Me.Label1_60.AutoSize = true
        Me.Label1_60.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_60.Location = New System.Drawing.Point(305, 445)
        Me.Label1_60.Name = "Label1_60"
        Me.Label1_60.Size = New System.Drawing.Size(73, 13)
        Me.Label1_60.TabIndex = 931
        Me.Label1_60.Text = "Selezione 1"
        '
        'Label1_59
        '
        Me.Label1_59.AutoSize = true
        Me.Label1_59.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_59.Location = New System.Drawing.Point(304, 424)
        Me.Label1_59.Name = "Label1_59"
        Me.Label1_59.Size = New System.Drawing.Size(73, 13)
        Me.Label1_59.TabIndex = 930
        Me.Label1_59.Text = "Selezione 1"
        '
        'Label1_58
        '
        Me.Label1_58.AutoSize = true
        Me.Label1_58.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_58.Location = New System.Drawing.Point(304, 403)
        Me.Label1_58.Name = "Label1_58"
        Me.Label1_58.Size = New System.Drawing.Size(73, 13)
        Me.Label1_58.TabIndex = 929
        Me.Label1_58.Text = "Selezione 1"
        '
        'Label1_57
        '
        Me.Label1_57.AutoSize = true
        Me.Label1_57.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_57.Location = New System.Drawing.Point(304, 382)
        Me.Label1_57.Name = "Label1_57"
        Me.Label1_57.Size = New System.Drawing.Size(73, 13)
        Me.Label1_57.TabIndex = 928
        Me.Label1_57.Text = "Selezione 1"
        '
        'Label1_56
        '
        Me.Label1_56.AutoSize = true
        Me.Label1_56.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_56.Location = New System.Drawing.Point(304, 361)
        Me.Label1_56.Name = "Label1_56"
        Me.Label1_56.Size = New System.Drawing.Size(73, 13)
        Me.Label1_56.TabIndex = 927
        Me.Label1_56.Text = "Selezione 1"
        '
        'Label1_55
        '
        Me.Label1_55.AutoSize = true
        Me.Label1_55.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_55.Location = New System.Drawing.Point(304, 340)
        Me.Label1_55.Name = "Label1_55"
        Me.Label1_55.Size = New System.Drawing.Size(73, 13)
        Me.Label1_55.TabIndex = 926
        Me.Label1_55.Text = "Selezione 1"
        '
        'Label1_54
        '
        Me.Label1_54.AutoSize = true
        Me.Label1_54.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_54.Location = New System.Drawing.Point(304, 319)
        Me.Label1_54.Name = "Label1_54"
        Me.Label1_54.Size = New System.Drawing.Size(73, 13)
        Me.Label1_54.TabIndex = 925
        Me.Label1_54.Text = "Selezione 1"
        '
        'Label1_53
        '
        Me.Label1_53.AutoSize = true
        Me.Label1_53.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_53.Location = New System.Drawing.Point(304, 298)
        Me.Label1_53.Name = "Label1_53"
        Me.Label1_53.Size = New System.Drawing.Size(73, 13)
        Me.Label1_53.TabIndex = 924
        Me.Label1_53.Text = "Selezione 1"
        '
        'Label1_52
        '
        Me.Label1_52.AutoSize = true
        Me.Label1_52.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_52.Location = New System.Drawing.Point(304, 277)
        Me.Label1_52.Name = "Label1_52"
        Me.Label1_52.Size = New System.Drawing.Size(73, 13)
        Me.Label1_52.TabIndex = 923
        Me.Label1_52.Text = "Selezione 1"
        '
        'Label1_51
        '
        Me.Label1_51.AutoSize = true
        Me.Label1_51.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_51.Location = New System.Drawing.Point(304, 256)
        Me.Label1_51.Name = "Label1_51"
        Me.Label1_51.Size = New System.Drawing.Size(73, 13)
        Me.Label1_51.TabIndex = 922
        Me.Label1_51.Text = "Selezione 1"
        '
        'Label2_50
        '
        Me.Label2_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_50.Location = New System.Drawing.Point(383, 207)
        Me.Label2_50.Name = "Label2_50"
        Me.Label2_50.Size = New System.Drawing.Size(51, 21)
        Me.Label2_50.TabIndex = 911
        Me.Label2_50.Text = " "
        Me.Label2_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_49
        '
        Me.Label2_49.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_49.Location = New System.Drawing.Point(383, 185)
        Me.Label2_49.Name = "Label2_49"
        Me.Label2_49.Size = New System.Drawing.Size(51, 21)
        Me.Label2_49.TabIndex = 910
        Me.Label2_49.Text = " "
        Me.Label2_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_48
        '
        Me.Label2_48.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_48.Location = New System.Drawing.Point(383, 164)
        Me.Label2_48.Name = "Label2_48"
        Me.Label2_48.Size = New System.Drawing.Size(51, 21)
        Me.Label2_48.TabIndex = 909
        Me.Label2_48.Text = " "
        Me.Label2_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_47
        '
        Me.Label2_47.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_47.Location = New System.Drawing.Point(383, 143)
        Me.Label2_47.Name = "Label2_47"
        Me.Label2_47.Size = New System.Drawing.Size(51, 21)
        Me.Label2_47.TabIndex = 908
        Me.Label2_47.Text = " "
        Me.Label2_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_46
        '
        Me.Label2_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_46.Location = New System.Drawing.Point(383, 121)
        Me.Label2_46.Name = "Label2_46"
        Me.Label2_46.Size = New System.Drawing.Size(51, 21)
        Me.Label2_46.TabIndex = 907
        Me.Label2_46.Text = " "
        Me.Label2_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_45
        '
        Me.Label2_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_45.Location = New System.Drawing.Point(383, 100)
        Me.Label2_45.Name = "Label2_45"
        Me.Label2_45.Size = New System.Drawing.Size(51, 21)
        Me.Label2_45.TabIndex = 906
        Me.Label2_45.Text = " "
        Me.Label2_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_44
        '
        Me.Label2_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_44.Location = New System.Drawing.Point(383, 79)
        Me.Label2_44.Name = "Label2_44"
        Me.Label2_44.Size = New System.Drawing.Size(51, 21)
        Me.Label2_44.TabIndex = 905
        Me.Label2_44.Text = " "
        Me.Label2_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_43
        '
        Me.Label2_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_43.Location = New System.Drawing.Point(383, 58)
        Me.Label2_43.Name = "Label2_43"
        Me.Label2_43.Size = New System.Drawing.Size(51, 21)
        Me.Label2_43.TabIndex = 904
        Me.Label2_43.Text = " "
        Me.Label2_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_42
        '
        Me.Label2_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_42.Location = New System.Drawing.Point(383, 37)
        Me.Label2_42.Name = "Label2_42"
        Me.Label2_42.Size = New System.Drawing.Size(51, 21)
        Me.Label2_42.TabIndex = 903
        Me.Label2_42.Text = " "
        Me.Label2_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_41
        '
        Me.Label2_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_41.Location = New System.Drawing.Point(383, 16)
        Me.Label2_41.Name = "Label2_41"
        Me.Label2_41.Size = New System.Drawing.Size(51, 21)
        Me.Label2_41.TabIndex = 902
        Me.Label2_41.Text = " "
        Me.Label2_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_50
        '
        Me.Label1_50.AutoSize = true
        Me.Label1_50.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_50.Location = New System.Drawing.Point(304, 207)
        Me.Label1_50.Name = "Label1_50"
        Me.Label1_50.Size = New System.Drawing.Size(73, 13)
        Me.Label1_50.TabIndex = 901
        Me.Label1_50.Text = "Selezione 1"
        '
        'Label1_49
        '
        Me.Label1_49.AutoSize = true
        Me.Label1_49.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_49.Location = New System.Drawing.Point(304, 186)
        Me.Label1_49.Name = "Label1_49"
        Me.Label1_49.Size = New System.Drawing.Size(73, 13)
        Me.Label1_49.TabIndex = 900
        Me.Label1_49.Text = "Selezione 1"
        '
        'Label1_48
        '
        Me.Label1_48.AutoSize = true
        Me.Label1_48.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_48.Location = New System.Drawing.Point(304, 165)
        Me.Label1_48.Name = "Label1_48"
        Me.Label1_48.Size = New System.Drawing.Size(73, 13)
        Me.Label1_48.TabIndex = 899
        Me.Label1_48.Text = "Selezione 1"
        '
        'Label1_47
        '
        Me.Label1_47.AutoSize = true
        Me.Label1_47.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_47.Location = New System.Drawing.Point(304, 144)
        Me.Label1_47.Name = "Label1_47"
        Me.Label1_47.Size = New System.Drawing.Size(73, 13)
        Me.Label1_47.TabIndex = 898
        Me.Label1_47.Text = "Selezione 1"
        '
        'Label1_46
        '
        Me.Label1_46.AutoSize = true
        Me.Label1_46.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_46.Location = New System.Drawing.Point(304, 123)
        Me.Label1_46.Name = "Label1_46"
        Me.Label1_46.Size = New System.Drawing.Size(73, 13)
        Me.Label1_46.TabIndex = 897
        Me.Label1_46.Text = "Selezione 1"
        '
        'Label1_45
        '
        Me.Label1_45.AutoSize = true
        Me.Label1_45.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_45.Location = New System.Drawing.Point(304, 102)
        Me.Label1_45.Name = "Label1_45"
        Me.Label1_45.Size = New System.Drawing.Size(73, 13)
        Me.Label1_45.TabIndex = 896
        Me.Label1_45.Text = "Selezione 1"
        '
        'Label1_44
        '
        Me.Label1_44.AutoSize = true
        Me.Label1_44.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_44.Location = New System.Drawing.Point(304, 81)
        Me.Label1_44.Name = "Label1_44"
        Me.Label1_44.Size = New System.Drawing.Size(73, 13)
        Me.Label1_44.TabIndex = 895
        Me.Label1_44.Text = "Selezione 1"
        '
        'Label1_43
        '
        Me.Label1_43.AutoSize = true
        Me.Label1_43.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_43.Location = New System.Drawing.Point(304, 60)
        Me.Label1_43.Name = "Label1_43"
        Me.Label1_43.Size = New System.Drawing.Size(73, 13)
        Me.Label1_43.TabIndex = 894
        Me.Label1_43.Text = "Selezione 1"
        '
        'Label1_42
        '
        Me.Label1_42.AutoSize = true
        Me.Label1_42.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_42.Location = New System.Drawing.Point(304, 39)
        Me.Label1_42.Name = "Label1_42"
        Me.Label1_42.Size = New System.Drawing.Size(73, 13)
        Me.Label1_42.TabIndex = 893
        Me.Label1_42.Text = "Selezione 1"
        '
        'Label1_41
        '
        Me.Label1_41.AutoSize = true
        Me.Label1_41.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_41.Location = New System.Drawing.Point(304, 18)
        Me.Label1_41.Name = "Label1_41"
        Me.Label1_41.Size = New System.Drawing.Size(73, 13)
        Me.Label1_41.TabIndex = 892
        Me.Label1_41.Text = "Selezione 1"
        '
        'Label2_40
        '
        Me.Label2_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_40.Location = New System.Drawing.Point(233, 442)
        Me.Label2_40.Name = "Label2_40"
        Me.Label2_40.Size = New System.Drawing.Size(51, 21)
        Me.Label2_40.TabIndex = 871
        Me.Label2_40.Text = " "
        Me.Label2_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_39
        '
        Me.Label2_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_39.Location = New System.Drawing.Point(233, 421)
        Me.Label2_39.Name = "Label2_39"
        Me.Label2_39.Size = New System.Drawing.Size(51, 21)
        Me.Label2_39.TabIndex = 870
        Me.Label2_39.Text = " "
        Me.Label2_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_38
        '
        Me.Label2_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_38.Location = New System.Drawing.Point(233, 402)
        Me.Label2_38.Name = "Label2_38"
        Me.Label2_38.Size = New System.Drawing.Size(51, 21)
        Me.Label2_38.TabIndex = 869
        Me.Label2_38.Text = " "
        Me.Label2_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_37
        '
        Me.Label2_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_37.Location = New System.Drawing.Point(233, 382)
        Me.Label2_37.Name = "Label2_37"
        Me.Label2_37.Size = New System.Drawing.Size(51, 21)
        Me.Label2_37.TabIndex = 868
        Me.Label2_37.Text = " "
        Me.Label2_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_36
        '
        Me.Label2_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_36.Location = New System.Drawing.Point(233, 361)
        Me.Label2_36.Name = "Label2_36"
        Me.Label2_36.Size = New System.Drawing.Size(51, 21)
        Me.Label2_36.TabIndex = 867
        Me.Label2_36.Text = " "
        Me.Label2_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_35
        '
        Me.Label2_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_35.Location = New System.Drawing.Point(233, 340)
        Me.Label2_35.Name = "Label2_35"
        Me.Label2_35.Size = New System.Drawing.Size(51, 21)
        Me.Label2_35.TabIndex = 866
        Me.Label2_35.Text = " "
        Me.Label2_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_34
        '
        Me.Label2_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_34.Location = New System.Drawing.Point(233, 319)
        Me.Label2_34.Name = "Label2_34"
        Me.Label2_34.Size = New System.Drawing.Size(51, 21)
        Me.Label2_34.TabIndex = 865
        Me.Label2_34.Text = " "
        Me.Label2_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_33
        '
        Me.Label2_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_33.Location = New System.Drawing.Point(233, 298)
        Me.Label2_33.Name = "Label2_33"
        Me.Label2_33.Size = New System.Drawing.Size(51, 21)
        Me.Label2_33.TabIndex = 864
        Me.Label2_33.Text = " "
        Me.Label2_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_32
        '
        Me.Label2_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_32.Location = New System.Drawing.Point(233, 277)
        Me.Label2_32.Name = "Label2_32"
        Me.Label2_32.Size = New System.Drawing.Size(51, 21)
        Me.Label2_32.TabIndex = 863
        Me.Label2_32.Text = " "
        Me.Label2_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_31
        '
        Me.Label2_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_31.Location = New System.Drawing.Point(233, 255)
        Me.Label2_31.Name = "Label2_31"
        Me.Label2_31.Size = New System.Drawing.Size(51, 21)
        Me.Label2_31.TabIndex = 862
        Me.Label2_31.Text = " "
        Me.Label2_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_30
        '
        Me.Label2_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_30.Location = New System.Drawing.Point(233, 207)
        Me.Label2_30.Name = "Label2_30"
        Me.Label2_30.Size = New System.Drawing.Size(51, 21)
        Me.Label2_30.TabIndex = 861
        Me.Label2_30.Text = " "
        Me.Label2_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_29
        '
        Me.Label2_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_29.Location = New System.Drawing.Point(233, 185)
        Me.Label2_29.Name = "Label2_29"
        Me.Label2_29.Size = New System.Drawing.Size(51, 21)
        Me.Label2_29.TabIndex = 860
        Me.Label2_29.Text = " "
        Me.Label2_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_28
        '
        Me.Label2_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_28.Location = New System.Drawing.Point(233, 164)
        Me.Label2_28.Name = "Label2_28"
        Me.Label2_28.Size = New System.Drawing.Size(51, 21)
        Me.Label2_28.TabIndex = 859
        Me.Label2_28.Text = " "
        Me.Label2_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_27
        '
        Me.Label2_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_27.Location = New System.Drawing.Point(233, 143)
        Me.Label2_27.Name = "Label2_27"
        Me.Label2_27.Size = New System.Drawing.Size(51, 21)
        Me.Label2_27.TabIndex = 858
        Me.Label2_27.Text = " "
        Me.Label2_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_26
        '
        Me.Label2_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_26.Location = New System.Drawing.Point(233, 121)
        Me.Label2_26.Name = "Label2_26"
        Me.Label2_26.Size = New System.Drawing.Size(51, 21)
        Me.Label2_26.TabIndex = 857
        Me.Label2_26.Text = " "
        Me.Label2_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_25
        '
        Me.Label2_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_25.Location = New System.Drawing.Point(233, 100)
        Me.Label2_25.Name = "Label2_25"
        Me.Label2_25.Size = New System.Drawing.Size(51, 21)
        Me.Label2_25.TabIndex = 856
        Me.Label2_25.Text = " "
        Me.Label2_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_24
        '
        Me.Label2_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_24.Location = New System.Drawing.Point(233, 79)
        Me.Label2_24.Name = "Label2_24"
        Me.Label2_24.Size = New System.Drawing.Size(51, 21)
        Me.Label2_24.TabIndex = 855
        Me.Label2_24.Text = " "
        Me.Label2_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_23
        '
        Me.Label2_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_23.Location = New System.Drawing.Point(233, 58)
        Me.Label2_23.Name = "Label2_23"
        Me.Label2_23.Size = New System.Drawing.Size(51, 21)
        Me.Label2_23.TabIndex = 854
        Me.Label2_23.Text = " "
        Me.Label2_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_22
        '
        Me.Label2_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_22.Location = New System.Drawing.Point(233, 37)
        Me.Label2_22.Name = "Label2_22"
        Me.Label2_22.Size = New System.Drawing.Size(51, 21)
        Me.Label2_22.TabIndex = 853
        Me.Label2_22.Text = " "
        Me.Label2_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_21
        '
        Me.Label2_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_21.Location = New System.Drawing.Point(233, 16)
        Me.Label2_21.Name = "Label2_21"
        Me.Label2_21.Size = New System.Drawing.Size(51, 21)
        Me.Label2_21.TabIndex = 852
        Me.Label2_21.Text = " "
        Me.Label2_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_40
        '
        Me.Label1_40.AutoSize = true
        Me.Label1_40.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_40.Location = New System.Drawing.Point(154, 445)
        Me.Label1_40.Name = "Label1_40"
        Me.Label1_40.Size = New System.Drawing.Size(73, 13)
        Me.Label1_40.TabIndex = 851
        Me.Label1_40.Text = "Selezione 1"
        '
        'Label1_39
        '
        Me.Label1_39.AutoSize = true
        Me.Label1_39.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_39.Location = New System.Drawing.Point(154, 424)
        Me.Label1_39.Name = "Label1_39"
        Me.Label1_39.Size = New System.Drawing.Size(73, 13)
        Me.Label1_39.TabIndex = 850
        Me.Label1_39.Text = "Selezione 1"
        '
        'Label1_38
        '
        Me.Label1_38.AutoSize = true
        Me.Label1_38.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_38.Location = New System.Drawing.Point(154, 403)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.Size = New System.Drawing.Size(73, 13)
        Me.Label1_38.TabIndex = 849
        Me.Label1_38.Text = "Selezione 1"
        '
        'Label1_37
        '
        Me.Label1_37.AutoSize = true
        Me.Label1_37.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_37.Location = New System.Drawing.Point(154, 382)
        Me.Label1_37.Name = "Label1_37"
        Me.Label1_37.Size = New System.Drawing.Size(73, 13)
        Me.Label1_37.TabIndex = 848
        Me.Label1_37.Text = "Selezione 1"
        '
        'Label1_36
        '
        Me.Label1_36.AutoSize = true
        Me.Label1_36.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_36.Location = New System.Drawing.Point(154, 361)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.Size = New System.Drawing.Size(73, 13)
        Me.Label1_36.TabIndex = 847
        Me.Label1_36.Text = "Selezione 1"
        '
        'Label1_35
        '
        Me.Label1_35.AutoSize = true
        Me.Label1_35.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_35.Location = New System.Drawing.Point(154, 340)
        Me.Label1_35.Name = "Label1_35"
        Me.Label1_35.Size = New System.Drawing.Size(73, 13)
        Me.Label1_35.TabIndex = 846
        Me.Label1_35.Text = "Selezione 1"
        '
        'Label1_34
        '
        Me.Label1_34.AutoSize = true
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_34.Location = New System.Drawing.Point(154, 319)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(73, 13)
        Me.Label1_34.TabIndex = 845
        Me.Label1_34.Text = "Selezione 1"
        '
        'Label1_33
        '
        Me.Label1_33.AutoSize = true
        Me.Label1_33.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_33.Location = New System.Drawing.Point(154, 298)
        Me.Label1_33.Name = "Label1_33"
        Me.Label1_33.Size = New System.Drawing.Size(73, 13)
        Me.Label1_33.TabIndex = 844
        Me.Label1_33.Text = "Selezione 1"
        '
        'Label1_32
        '
        Me.Label1_32.AutoSize = true
        Me.Label1_32.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_32.Location = New System.Drawing.Point(154, 277)
        Me.Label1_32.Name = "Label1_32"
        Me.Label1_32.Size = New System.Drawing.Size(73, 13)
        Me.Label1_32.TabIndex = 843
        Me.Label1_32.Text = "Selezione 1"
        '
        'Label1_31
        '
        Me.Label1_31.AutoSize = true
        Me.Label1_31.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_31.Location = New System.Drawing.Point(154, 256)
        Me.Label1_31.Name = "Label1_31"
        Me.Label1_31.Size = New System.Drawing.Size(73, 13)
        Me.Label1_31.TabIndex = 842
        Me.Label1_31.Text = "Selezione 1"
        '
        'Label1_30
        '
        Me.Label1_30.AutoSize = true
        Me.Label1_30.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_30.Location = New System.Drawing.Point(154, 207)
        Me.Label1_30.Name = "Label1_30"
        Me.Label1_30.Size = New System.Drawing.Size(73, 13)
        Me.Label1_30.TabIndex = 841
        Me.Label1_30.Text = "Selezione 1"
        '
        'Label1_29
        '
        Me.Label1_29.AutoSize = true
        Me.Label1_29.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_29.Location = New System.Drawing.Point(154, 186)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.Size = New System.Drawing.Size(73, 13)
        Me.Label1_29.TabIndex = 840
        Me.Label1_29.Text = "Selezione 1"
        '
        'Label1_28
        '
        Me.Label1_28.AutoSize = true
        Me.Label1_28.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_28.Location = New System.Drawing.Point(154, 165)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.Size = New System.Drawing.Size(73, 13)
        Me.Label1_28.TabIndex = 839
        Me.Label1_28.Text = "Selezione 1"
        '
        'Label1_27
        '
        Me.Label1_27.AutoSize = true
        Me.Label1_27.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_27.Location = New System.Drawing.Point(154, 144)
        Me.Label1_27.Name = "Label1_27"
        Me.Label1_27.Size = New System.Drawing.Size(73, 13)
        Me.Label1_27.TabIndex = 838
        Me.Label1_27.Text = "Selezione 1"
        '
        'Label1_26
        '
        Me.Label1_26.AutoSize = true
        Me.Label1_26.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_26.Location = New System.Drawing.Point(154, 123)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.Size = New System.Drawing.Size(73, 13)
        Me.Label1_26.TabIndex = 837
        Me.Label1_26.Text = "Selezione 1"
        '
        'Label1_25
        '
        Me.Label1_25.AutoSize = true
        Me.Label1_25.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_25.Location = New System.Drawing.Point(154, 102)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.Size = New System.Drawing.Size(73, 13)
        Me.Label1_25.TabIndex = 836
        Me.Label1_25.Text = "Selezione 1"
        '
        'Label1_24
        '
        Me.Label1_24.AutoSize = true
        Me.Label1_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_24.Location = New System.Drawing.Point(154, 81)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.Size = New System.Drawing.Size(73, 13)
        Me.Label1_24.TabIndex = 835
        Me.Label1_24.Text = "Selezione 1"
        '
        'Label1_23
        '
        Me.Label1_23.AutoSize = true
        Me.Label1_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_23.Location = New System.Drawing.Point(154, 60)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.Size = New System.Drawing.Size(73, 13)
        Me.Label1_23.TabIndex = 834
        Me.Label1_23.Text = "Selezione 1"
        '
        'Label1_22
        '
        Me.Label1_22.AutoSize = true
        Me.Label1_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_22.Location = New System.Drawing.Point(154, 39)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.Size = New System.Drawing.Size(73, 13)
        Me.Label1_22.TabIndex = 833
        Me.Label1_22.Text = "Selezione 1"
        '
        'Label1_21
        '
        Me.Label1_21.AutoSize = true
        Me.Label1_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_21.Location = New System.Drawing.Point(154, 18)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.Size = New System.Drawing.Size(73, 13)
        Me.Label1_21.TabIndex = 832
        Me.Label1_21.Text = "Selezione 1"
        '
        'Label2_20
        '
        Me.Label2_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_20.Location = New System.Drawing.Point(88, 442)
        Me.Label2_20.Name = "Label2_20"
        Me.Label2_20.Size = New System.Drawing.Size(51, 21)
        Me.Label2_20.TabIndex = 811
        Me.Label2_20.Text = " "
        Me.Label2_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_19
        '
        Me.Label2_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_19.Location = New System.Drawing.Point(88, 421)
        Me.Label2_19.Name = "Label2_19"
        Me.Label2_19.Size = New System.Drawing.Size(51, 21)
        Me.Label2_19.TabIndex = 810
        Me.Label2_19.Text = " "
        Me.Label2_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_18
        '
        Me.Label2_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_18.Location = New System.Drawing.Point(88, 400)
        Me.Label2_18.Name = "Label2_18"
        Me.Label2_18.Size = New System.Drawing.Size(51, 21)
        Me.Label2_18.TabIndex = 809
        Me.Label2_18.Text = " "
        Me.Label2_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_17
        '
        Me.Label2_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_17.Location = New System.Drawing.Point(88, 378)
        Me.Label2_17.Name = "Label2_17"
        Me.Label2_17.Size = New System.Drawing.Size(51, 21)
        Me.Label2_17.TabIndex = 808
        Me.Label2_17.Text = " "
        Me.Label2_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_16
        '
        Me.Label2_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_16.Location = New System.Drawing.Point(88, 357)
        Me.Label2_16.Name = "Label2_16"
        Me.Label2_16.Size = New System.Drawing.Size(51, 21)
        Me.Label2_16.TabIndex = 807
        Me.Label2_16.Text = " "
        Me.Label2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_15
        '
        Me.Label2_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_15.Location = New System.Drawing.Point(88, 336)
        Me.Label2_15.Name = "Label2_15"
        Me.Label2_15.Size = New System.Drawing.Size(51, 21)
        Me.Label2_15.TabIndex = 806
        Me.Label2_15.Text = " "
        Me.Label2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_14
        '
        Me.Label2_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_14.Location = New System.Drawing.Point(88, 315)
        Me.Label2_14.Name = "Label2_14"
        Me.Label2_14.Size = New System.Drawing.Size(51, 21)
        Me.Label2_14.TabIndex = 805
        Me.Label2_14.Text = " "
        Me.Label2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_13
        '
        Me.Label2_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_13.Location = New System.Drawing.Point(88, 294)
        Me.Label2_13.Name = "Label2_13"
        Me.Label2_13.Size = New System.Drawing.Size(51, 21)
        Me.Label2_13.TabIndex = 804
        Me.Label2_13.Text = " "
        Me.Label2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_12.Location = New System.Drawing.Point(88, 273)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(51, 21)
        Me.Label2_12.TabIndex = 803
        Me.Label2_12.Text = " "
        Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_11.Location = New System.Drawing.Point(88, 252)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(51, 21)
        Me.Label2_11.TabIndex = 802
        Me.Label2_11.Text = " "
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_10.Location = New System.Drawing.Point(88, 207)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(51, 21)
        Me.Label2_10.TabIndex = 801
        Me.Label2_10.Text = " "
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_9.Location = New System.Drawing.Point(88, 185)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(51, 21)
        Me.Label2_9.TabIndex = 800
        Me.Label2_9.Text = " "
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_8.Location = New System.Drawing.Point(88, 164)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(51, 21)
        Me.Label2_8.TabIndex = 799
        Me.Label2_8.Text = " "
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_7.Location = New System.Drawing.Point(88, 143)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(51, 21)
        Me.Label2_7.TabIndex = 798
        Me.Label2_7.Text = " "
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_6.Location = New System.Drawing.Point(88, 121)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(51, 21)
        Me.Label2_6.TabIndex = 797
        Me.Label2_6.Text = " "
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_5.Location = New System.Drawing.Point(88, 100)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(51, 21)
        Me.Label2_5.TabIndex = 796
        Me.Label2_5.Text = " "
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_4.Location = New System.Drawing.Point(88, 79)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(51, 21)
        Me.Label2_4.TabIndex = 795
        Me.Label2_4.Text = " "
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_3.Location = New System.Drawing.Point(88, 58)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(51, 21)
        Me.Label2_3.TabIndex = 794
        Me.Label2_3.Text = " "
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_2.Location = New System.Drawing.Point(88, 37)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(51, 21)
        Me.Label2_2.TabIndex = 793
        Me.Label2_2.Text = " "
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_1.Location = New System.Drawing.Point(88, 16)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(51, 21)
        Me.Label2_1.TabIndex = 792
        Me.Label2_1.Text = " "
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_20
        '
        Me.Label1_20.AutoSize = true
        Me.Label1_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_20.Location = New System.Drawing.Point(9, 445)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.Size = New System.Drawing.Size(73, 13)
        Me.Label1_20.TabIndex = 791
        Me.Label1_20.Text = "Selezione 1"
        '
        'Label1_19
        '
        Me.Label1_19.AutoSize = true
        Me.Label1_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_19.Location = New System.Drawing.Point(9, 424)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.Size = New System.Drawing.Size(73, 13)
        Me.Label1_19.TabIndex = 790
        Me.Label1_19.Text = "Selezione 1"
        '
        'Label1_18
        '
        Me.Label1_18.AutoSize = true
        Me.Label1_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_18.Location = New System.Drawing.Point(9, 403)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.Size = New System.Drawing.Size(73, 13)
        Me.Label1_18.TabIndex = 789
        Me.Label1_18.Text = "Selezione 1"
        '
        'Label1_17
        '
        Me.Label1_17.AutoSize = true
        Me.Label1_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_17.Location = New System.Drawing.Point(9, 382)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.Size = New System.Drawing.Size(73, 13)
        Me.Label1_17.TabIndex = 788
        Me.Label1_17.Text = "Selezione 1"
        '
        'Label1_16
        '
        Me.Label1_16.AutoSize = true
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_16.Location = New System.Drawing.Point(9, 361)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(73, 13)
        Me.Label1_16.TabIndex = 787
        Me.Label1_16.Text = "Selezione 1"
        '
        'Label1_15
        '
        Me.Label1_15.AutoSize = true
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_15.Location = New System.Drawing.Point(9, 340)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(73, 13)
        Me.Label1_15.TabIndex = 786
        Me.Label1_15.Text = "Selezione 1"
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = true
        Me.Label1_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_14.Location = New System.Drawing.Point(9, 319)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(73, 13)
        Me.Label1_14.TabIndex = 785
        Me.Label1_14.Text = "Selezione 1"
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = true
        Me.Label1_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_13.Location = New System.Drawing.Point(9, 298)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(73, 13)
        Me.Label1_13.TabIndex = 784
        Me.Label1_13.Text = "Selezione 1"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = true
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(9, 277)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(73, 13)
        Me.Label1_12.TabIndex = 783
        Me.Label1_12.Text = "Selezione 1"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = true
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(9, 256)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(73, 13)
        Me.Label1_11.TabIndex = 782
        Me.Label1_11.Text = "Selezione 1"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = true
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(9, 207)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(73, 13)
        Me.Label1_10.TabIndex = 781
        Me.Label1_10.Text = "Selezione 1"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = true
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(9, 186)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(73, 13)
        Me.Label1_9.TabIndex = 780
        Me.Label1_9.Text = "Selezione 1"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = true
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(9, 165)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(73, 13)
        Me.Label1_8.TabIndex = 779
        Me.Label1_8.Text = "Selezione 1"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = true
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(9, 144)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(73, 13)
        Me.Label1_7.TabIndex = 778
        Me.Label1_7.Text = "Selezione 1"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = true
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(9, 123)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(73, 13)
        Me.Label1_6.TabIndex = 777
        Me.Label1_6.Text = "Selezione 1"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = true
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(9, 102)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(73, 13)
        Me.Label1_5.TabIndex = 776
        Me.Label1_5.Text = "Selezione 1"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = true
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(9, 81)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(73, 13)
        Me.Label1_4.TabIndex = 775
        Me.Label1_4.Text = "Selezione 1"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = true
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(9, 60)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(73, 13)
        Me.Label1_3.TabIndex = 774
        Me.Label1_3.Text = "Selezione 1"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = true
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(9, 39)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(73, 13)
        Me.Label1_2.TabIndex = 773
        Me.Label1_2.Text = "Selezione 1"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = true
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(9, 18)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 772
        Me.Label1_1.Text = "Selezione 1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(622, 491)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Azzerabili"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(441, 420)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(181, 45)
        Me.GroupBox4.TabIndex = 832
        Me.GroupBox4.TabStop = false
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(22, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 833
        Me.Label8.Text = "Battute Gratis"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(115, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 21)
        Me.Label4.TabIndex = 793
        Me.Label4.Text = " "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6_70)
        Me.GroupBox3.Controls.Add(Me.Label6_69)
        Me.GroupBox3.Controls.Add(Me.Label6_68)
        Me.GroupBox3.Controls.Add(Me.Label6_67)
        Me.GroupBox3.Controls.Add(Me.Label6_66)
        Me.GroupBox3.Controls.Add(Me.Label6_65)
        Me.GroupBox3.Controls.Add(Me.Label6_64)
        Me.GroupBox3.Controls.Add(Me.Label6_63)
        Me.GroupBox3.Controls.Add(Me.Label6_62)
        Me.GroupBox3.Controls.Add(Me.Label6_61)
        Me.GroupBox3.Controls.Add(Me.Label5_70)
        Me.GroupBox3.Controls.Add(Me.Label5_69)
        Me.GroupBox3.Controls.Add(Me.Label5_68)
        Me.GroupBox3.Controls.Add(Me.Label5_67)
        Me.GroupBox3.Controls.Add(Me.Label5_66)
        Me.GroupBox3.Controls.Add(Me.Label5_65)
        Me.GroupBox3.Controls.Add(Me.Label5_64)
        Me.GroupBox3.Controls.Add(Me.Label5_63)
        Me.GroupBox3.Controls.Add(Me.Label5_62)
        Me.GroupBox3.Controls.Add(Me.Label5_61)
        Me.GroupBox3.Controls.Add(Me.Label6_60)
        Me.GroupBox3.Controls.Add(Me.Label6_59)
        Me.GroupBox3.Controls.Add(Me.Label6_58)
        Me.GroupBox3.Controls.Add(Me.Label6_57)
        Me.GroupBox3.Controls.Add(Me.Label6_56)
        Me.GroupBox3.Controls.Add(Me.Label6_55)
        Me.GroupBox3.Controls.Add(Me.Label6_54)
        Me.GroupBox3.Controls.Add(Me.Label6_53)
        Me.GroupBox3.Controls.Add(Me.Label6_52)
        Me.GroupBox3.Controls.Add(Me.Label6_51)
        Me.GroupBox3.Controls.Add(Me.Label5_60)
        Me.GroupBox3.Controls.Add(Me.Label5_59)
        Me.GroupBox3.Controls.Add(Me.Label5_58)
        Me.GroupBox3.Controls.Add(Me.Label5_57)
        Me.GroupBox3.Controls.Add(Me.Label5_56)
        Me.GroupBox3.Controls.Add(Me.Label5_55)
        Me.GroupBox3.Controls.Add(Me.Label5_54)
        Me.GroupBox3.Controls.Add(Me.Label5_53)
        Me.GroupBox3.Controls.Add(Me.Label5_52)
        Me.GroupBox3.Controls.Add(Me.Label5_51)
        Me.GroupBox3.Controls.Add(Me.Label6_50)
        Me.GroupBox3.Controls.Add(Me.Label6_49)
        Me.GroupBox3.Controls.Add(Me.Label6_48)
        Me.GroupBox3.Controls.Add(Me.Label6_47)
        Me.GroupBox3.Controls.Add(Me.Label6_46)
        Me.GroupBox3.Controls.Add(Me.Label6_45)
        Me.GroupBox3.Controls.Add(Me.Label6_44)
        Me.GroupBox3.Controls.Add(Me.Label6_43)
        Me.GroupBox3.Controls.Add(Me.Label6_42)
        Me.GroupBox3.Controls.Add(Me.Label6_41)
        Me.GroupBox3.Controls.Add(Me.Label5_50)
        Me.GroupBox3.Controls.Add(Me.Label5_49)
        Me.GroupBox3.Controls.Add(Me.Label5_48)
        Me.GroupBox3.Controls.Add(Me.Label5_47)
        Me.GroupBox3.Controls.Add(Me.Label5_46)
        Me.GroupBox3.Controls.Add(Me.Label5_45)
        Me.GroupBox3.Controls.Add(Me.Label5_44)
        Me.GroupBox3.Controls.Add(Me.Label5_43)
        Me.GroupBox3.Controls.Add(Me.Label5_42)
        Me.GroupBox3.Controls.Add(Me.Label5_41)
        Me.GroupBox3.Controls.Add(Me.Label6_40)
        Me.GroupBox3.Controls.Add(Me.Label6_39)
        Me.GroupBox3.Controls.Add(Me.Label6_38)
        Me.GroupBox3.Controls.Add(Me.Label6_37)
        Me.GroupBox3.Controls.Add(Me.Label6_36)
        Me.GroupBox3.Controls.Add(Me.Label6_35)
        Me.GroupBox3.Controls.Add(Me.Label6_34)
        Me.GroupBox3.Controls.Add(Me.Label6_33)
        Me.GroupBox3.Controls.Add(Me.Label6_32)
        Me.GroupBox3.Controls.Add(Me.Label6_31)
        Me.GroupBox3.Controls.Add(Me.Label6_30)
        Me.GroupBox3.Controls.Add(Me.Label6_29)
        Me.GroupBox3.Controls.Add(Me.Label6_28)
        Me.GroupBox3.Controls.Add(Me.Label6_27)
        Me.GroupBox3.Controls.Add(Me.Label6_26)
        Me.GroupBox3.Controls.Add(Me.Label6_25)
        Me.GroupBox3.Controls.Add(Me.Label6_24)
        Me.GroupBox3.Controls.Add(Me.Label6_23)
        Me.GroupBox3.Controls.Add(Me.Label6_22)
        Me.GroupBox3.Controls.Add(Me.Label6_21)
        Me.GroupBox3.Controls.Add(Me.Label5_40)
        Me.GroupBox3.Controls.Add(Me.Label5_39)
        Me.GroupBox3.Controls.Add(Me.Label5_38)
        Me.GroupBox3.Controls.Add(Me.Label5_37)
        Me.GroupBox3.Controls.Add(Me.Label5_36)
        Me.GroupBox3.Controls.Add(Me.Label5_35)
        Me.GroupBox3.Controls.Add(Me.Label5_34)
        Me.GroupBox3.Controls.Add(Me.Label5_33)
        Me.GroupBox3.Controls.Add(Me.Label5_32)
        Me.GroupBox3.Controls.Add(Me.Label5_31)
        Me.GroupBox3.Controls.Add(Me.Label5_30)
        Me.GroupBox3.Controls.Add(Me.Label5_29)
        Me.GroupBox3.Controls.Add(Me.Label5_28)
        Me.GroupBox3.Controls.Add(Me.Label5_27)
        Me.GroupBox3.Controls.Add(Me.Label5_26)
        Me.GroupBox3.Controls.Add(Me.Label5_25)
        Me.GroupBox3.Controls.Add(Me.Label5_24)
        Me.GroupBox3.Controls.Add(Me.Label5_23)
        Me.GroupBox3.Controls.Add(Me.Label5_22)
        Me.GroupBox3.Controls.Add(Me.Label5_21)
        Me.GroupBox3.Controls.Add(Me.Label6_20)
        Me.GroupBox3.Controls.Add(Me.Label6_19)
        Me.GroupBox3.Controls.Add(Me.Label6_18)
        Me.GroupBox3.Controls.Add(Me.Label6_17)
        Me.GroupBox3.Controls.Add(Me.Label6_16)
        Me.GroupBox3.Controls.Add(Me.Label6_15)
        Me.GroupBox3.Controls.Add(Me.Label6_14)
        Me.GroupBox3.Controls.Add(Me.Label6_13)
        Me.GroupBox3.Controls.Add(Me.Label6_12)
        Me.GroupBox3.Controls.Add(Me.Label6_11)
        Me.GroupBox3.Controls.Add(Me.Label6_10)
        Me.GroupBox3.Controls.Add(Me.Label6_9)
        Me.GroupBox3.Controls.Add(Me.Label6_8)
        Me.GroupBox3.Controls.Add(Me.Label6_7)
        Me.GroupBox3.Controls.Add(Me.Label6_6)
        Me.GroupBox3.Controls.Add(Me.Label6_5)
        Me.GroupBox3.Controls.Add(Me.Label6_4)
        Me.GroupBox3.Controls.Add(Me.Label6_3)
        Me.GroupBox3.Controls.Add(Me.Label6_2)
        Me.GroupBox3.Controls.Add(Me.Label6_1)
        Me.GroupBox3.Controls.Add(Me.Label5_20)
        Me.GroupBox3.Controls.Add(Me.Label5_19)
        Me.GroupBox3.Controls.Add(Me.Label5_18)
        Me.GroupBox3.Controls.Add(Me.Label5_17)
        Me.GroupBox3.Controls.Add(Me.Label5_16)
        Me.GroupBox3.Controls.Add(Me.Label5_15)
        Me.GroupBox3.Controls.Add(Me.Label5_14)
        Me.GroupBox3.Controls.Add(Me.Label5_13)
        Me.GroupBox3.Controls.Add(Me.Label5_12)
        Me.GroupBox3.Controls.Add(Me.Label5_11)
        Me.GroupBox3.Controls.Add(Me.Label5_10)
        Me.GroupBox3.Controls.Add(Me.Label5_9)
        Me.GroupBox3.Controls.Add(Me.Label5_8)
        Me.GroupBox3.Controls.Add(Me.Label5_7)
        Me.GroupBox3.Controls.Add(Me.Label5_6)
        Me.GroupBox3.Controls.Add(Me.Label5_5)
        Me.GroupBox3.Controls.Add(Me.Label5_4)
        Me.GroupBox3.Controls.Add(Me.Label5_3)
        Me.GroupBox3.Controls.Add(Me.Label5_2)
        Me.GroupBox3.Controls.Add(Me.Label5_1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(610, 474)
        Me.GroupBox3.TabIndex = 824
        Me.GroupBox3.TabStop = false
        '
        'Label6_70
        '
        Me.Label6_70.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_70.Location = New System.Drawing.Point(536, 325)
        Me.Label6_70.Name = "Label6_70"
        Me.Label6_70.Size = New System.Drawing.Size(51, 21)
        Me.Label6_70.TabIndex = 1001
        Me.Label6_70.Text = " "
        Me.Label6_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_69
        '
        Me.Label6_69.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_69.Location = New System.Drawing.Point(536, 304)
        Me.Label6_69.Name = "Label6_69"
        Me.Label6_69.Size = New System.Drawing.Size(51, 21)
        Me.Label6_69.TabIndex = 1000
        Me.Label6_69.Text = " "
        Me.Label6_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_68
        '
        Me.Label6_68.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_68.Location = New System.Drawing.Point(536, 283)
        Me.Label6_68.Name = "Label6_68"
        Me.Label6_68.Size = New System.Drawing.Size(51, 21)
        Me.Label6_68.TabIndex = 999
        Me.Label6_68.Text = " "
        Me.Label6_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_67
        '
        Me.Label6_67.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_67.Location = New System.Drawing.Point(536, 264)
        Me.Label6_67.Name = "Label6_67"
        Me.Label6_67.Size = New System.Drawing.Size(51, 21)
        Me.Label6_67.TabIndex = 998
        Me.Label6_67.Text = " "
        Me.Label6_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_66
        '
        Me.Label6_66.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_66.Location = New System.Drawing.Point(536, 244)
        Me.Label6_66.Name = "Label6_66"
        Me.Label6_66.Size = New System.Drawing.Size(51, 21)
        Me.Label6_66.TabIndex = 997
        Me.Label6_66.Text = " "
        Me.Label6_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_65
        '
        Me.Label6_65.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_65.Location = New System.Drawing.Point(536, 223)
        Me.Label6_65.Name = "Label6_65"
        Me.Label6_65.Size = New System.Drawing.Size(51, 21)
        Me.Label6_65.TabIndex = 996
        Me.Label6_65.Text = " "
        Me.Label6_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_64
        '
        Me.Label6_64.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_64.Location = New System.Drawing.Point(536, 202)
        Me.Label6_64.Name = "Label6_64"
        Me.Label6_64.Size = New System.Drawing.Size(51, 21)
        Me.Label6_64.TabIndex = 995
        Me.Label6_64.Text = " "
        Me.Label6_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_63
        '
        Me.Label6_63.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_63.Location = New System.Drawing.Point(536, 181)
        Me.Label6_63.Name = "Label6_63"
        Me.Label6_63.Size = New System.Drawing.Size(51, 21)
        Me.Label6_63.TabIndex = 994
        Me.Label6_63.Text = " "
        Me.Label6_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_62
        '
        Me.Label6_62.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_62.Location = New System.Drawing.Point(536, 160)
        Me.Label6_62.Name = "Label6_62"
        Me.Label6_62.Size = New System.Drawing.Size(51, 21)
        Me.Label6_62.TabIndex = 993
        Me.Label6_62.Text = " "
        Me.Label6_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_61
        '
        Me.Label6_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_61.Location = New System.Drawing.Point(536, 139)
        Me.Label6_61.Name = "Label6_61"
        Me.Label6_61.Size = New System.Drawing.Size(51, 21)
        Me.Label6_61.TabIndex = 992
        Me.Label6_61.Text = " "
        Me.Label6_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_70
        '
        Me.Label5_70.AutoSize = true
        Me.Label5_70.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_70.Location = New System.Drawing.Point(456, 332)
        Me.Label5_70.Name = "Label5_70"
        Me.Label5_70.Size = New System.Drawing.Size(73, 13)
        Me.Label5_70.TabIndex = 991
        Me.Label5_70.Text = "Selezione 1"
        '
        'Label5_69
        '
        Me.Label5_69.AutoSize = true
        Me.Label5_69.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_69.Location = New System.Drawing.Point(456, 311)
        Me.Label5_69.Name = "Label5_69"
        Me.Label5_69.Size = New System.Drawing.Size(73, 13)
        Me.Label5_69.TabIndex = 990
        Me.Label5_69.Text = "Selezione 1"
        '
        'Label5_68
        '
        Me.Label5_68.AutoSize = true
        Me.Label5_68.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_68.Location = New System.Drawing.Point(456, 290)
        Me.Label5_68.Name = "Label5_68"
        Me.Label5_68.Size = New System.Drawing.Size(73, 13)
        Me.Label5_68.TabIndex = 989
        Me.Label5_68.Text = "Selezione 1"
        '
        'Label5_67
        '
        Me.Label5_67.AutoSize = true
        Me.Label5_67.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_67.Location = New System.Drawing.Point(456, 269)
        Me.Label5_67.Name = "Label5_67"
        Me.Label5_67.Size = New System.Drawing.Size(73, 13)
        Me.Label5_67.TabIndex = 988
        Me.Label5_67.Text = "Selezione 1"
        '
        'Label5_66
        '
        Me.Label5_66.AutoSize = true
        Me.Label5_66.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_66.Location = New System.Drawing.Point(456, 248)
        Me.Label5_66.Name = "Label5_66"
        Me.Label5_66.Size = New System.Drawing.Size(73, 13)
        Me.Label5_66.TabIndex = 987
        Me.Label5_66.Text = "Selezione 1"
        '
        'Label5_65
        '
        Me.Label5_65.AutoSize = true
        Me.Label5_65.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_65.Location = New System.Drawing.Point(456, 227)
        Me.Label5_65.Name = "Label5_65"
        Me.Label5_65.Size = New System.Drawing.Size(73, 13)
        Me.Label5_65.TabIndex = 986
        Me.Label5_65.Text = "Selezione 1"
        '
        'Label5_64
        '
        Me.Label5_64.AutoSize = true
        Me.Label5_64.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_64.Location = New System.Drawing.Point(456, 206)
        Me.Label5_64.Name = "Label5_64"
        Me.Label5_64.Size = New System.Drawing.Size(73, 13)
        Me.Label5_64.TabIndex = 985
        Me.Label5_64.Text = "Selezione 1"
        '
        'Label5_63
        '
        Me.Label5_63.AutoSize = true
        Me.Label5_63.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_63.Location = New System.Drawing.Point(456, 185)
        Me.Label5_63.Name = "Label5_63"
        Me.Label5_63.Size = New System.Drawing.Size(73, 13)
        Me.Label5_63.TabIndex = 984
        Me.Label5_63.Text = "Selezione 1"
        '
        'Label5_62
        '
        Me.Label5_62.AutoSize = true
        Me.Label5_62.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_62.Location = New System.Drawing.Point(456, 164)
        Me.Label5_62.Name = "Label5_62"
        Me.Label5_62.Size = New System.Drawing.Size(73, 13)
        Me.Label5_62.TabIndex = 983
        Me.Label5_62.Text = "Selezione 1"
        '
        'Label5_61
        '
        Me.Label5_61.AutoSize = true
        Me.Label5_61.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_61.Location = New System.Drawing.Point(456, 143)
        Me.Label5_61.Name = "Label5_61"
        Me.Label5_61.Size = New System.Drawing.Size(73, 13)
        Me.Label5_61.TabIndex = 982
        Me.Label5_61.Text = "Selezione 1"
        '
        'Label6_60
        '
        Me.Label6_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_60.Location = New System.Drawing.Point(383, 442)
        Me.Label6_60.Name = "Label6_60"
        Me.Label6_60.Size = New System.Drawing.Size(51, 21)
        Me.Label6_60.TabIndex = 951
        Me.Label6_60.Text = " "
        Me.Label6_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_59
        '
        Me.Label6_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_59.Location = New System.Drawing.Point(383, 421)
        Me.Label6_59.Name = "Label6_59"
        Me.Label6_59.Size = New System.Drawing.Size(51, 21)
        Me.Label6_59.TabIndex = 950
        Me.Label6_59.Text = " "
        Me.Label6_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_58
        '
        Me.Label6_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_58.Location = New System.Drawing.Point(383, 402)
        Me.Label6_58.Name = "Label6_58"
        Me.Label6_58.Size = New System.Drawing.Size(51, 21)
        Me.Label6_58.TabIndex = 949
        Me.Label6_58.Text = " "
        Me.Label6_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_57
        '
        Me.Label6_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_57.Location = New System.Drawing.Point(383, 382)
        Me.Label6_57.Name = "Label6_57"
        Me.Label6_57.Size = New System.Drawing.Size(51, 21)
        Me.Label6_57.TabIndex = 948
        Me.Label6_57.Text = " "
        Me.Label6_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_56
        '
        Me.Label6_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_56.Location = New System.Drawing.Point(383, 361)
        Me.Label6_56.Name = "Label6_56"
        Me.Label6_56.Size = New System.Drawing.Size(51, 21)
        Me.Label6_56.TabIndex = 947
        Me.Label6_56.Text = " "
        Me.Label6_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_55
        '
        Me.Label6_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_55.Location = New System.Drawing.Point(383, 340)
        Me.Label6_55.Name = "Label6_55"
        Me.Label6_55.Size = New System.Drawing.Size(51, 21)
        Me.Label6_55.TabIndex = 946
        Me.Label6_55.Text = " "
        Me.Label6_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_54
        '
        Me.Label6_54.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_54.Location = New System.Drawing.Point(383, 319)
        Me.Label6_54.Name = "Label6_54"
        Me.Label6_54.Size = New System.Drawing.Size(51, 21)
        Me.Label6_54.TabIndex = 945
        Me.Label6_54.Text = " "
        Me.Label6_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_53
        '
        Me.Label6_53.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_53.Location = New System.Drawing.Point(383, 298)
        Me.Label6_53.Name = "Label6_53"
        Me.Label6_53.Size = New System.Drawing.Size(51, 21)
        Me.Label6_53.TabIndex = 944
        Me.Label6_53.Text = " "
        Me.Label6_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_52
        '
        Me.Label6_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_52.Location = New System.Drawing.Point(383, 277)
        Me.Label6_52.Name = "Label6_52"
        Me.Label6_52.Size = New System.Drawing.Size(51, 21)
        Me.Label6_52.TabIndex = 943
        Me.Label6_52.Text = " "
        Me.Label6_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_51
        '
        Me.Label6_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_51.Location = New System.Drawing.Point(383, 256)
        Me.Label6_51.Name = "Label6_51"
        Me.Label6_51.Size = New System.Drawing.Size(51, 21)
        Me.Label6_51.TabIndex = 942
        Me.Label6_51.Text = " "
        Me.Label6_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_60
        '
        Me.Label5_60.AutoSize = true
        Me.Label5_60.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_60.Location = New System.Drawing.Point(304, 445)
        Me.Label5_60.Name = "Label5_60"
        Me.Label5_60.Size = New System.Drawing.Size(73, 13)
        Me.Label5_60.TabIndex = 931
        Me.Label5_60.Text = "Selezione 1"
        '
        'Label5_59
        '
        Me.Label5_59.AutoSize = true
        Me.Label5_59.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_59.Location = New System.Drawing.Point(304, 424)
        Me.Label5_59.Name = "Label5_59"
        Me.Label5_59.Size = New System.Drawing.Size(73, 13)
        Me.Label5_59.TabIndex = 930
        Me.Label5_59.Text = "Selezione 1"
        '
        'Label5_58
        '
        Me.Label5_58.AutoSize = true
        Me.Label5_58.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_58.Location = New System.Drawing.Point(304, 403)
        Me.Label5_58.Name = "Label5_58"
        Me.Label5_58.Size = New System.Drawing.Size(73, 13)
        Me.Label5_58.TabIndex = 929
        Me.Label5_58.Text = "Selezione 1"
        '
        'Label5_57
        '
        Me.Label5_57.AutoSize = true
        Me.Label5_57.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_57.Location = New System.Drawing.Point(304, 382)
        Me.Label5_57.Name = "Label5_57"
        Me.Label5_57.Size = New System.Drawing.Size(73, 13)
        Me.Label5_57.TabIndex = 928
        Me.Label5_57.Text = "Selezione 1"
        '
        'Label5_56
        '
        Me.Label5_56.AutoSize = true
        Me.Label5_56.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_56.Location = New System.Drawing.Point(304, 361)
        Me.Label5_56.Name = "Label5_56"
        Me.Label5_56.Size = New System.Drawing.Size(73, 13)
        Me.Label5_56.TabIndex = 927
        Me.Label5_56.Text = "Selezione 1"
        '
        'Label5_55
        '
        Me.Label5_55.AutoSize = true
        Me.Label5_55.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_55.Location = New System.Drawing.Point(304, 340)
        Me.Label5_55.Name = "Label5_55"
        Me.Label5_55.Size = New System.Drawing.Size(73, 13)
        Me.Label5_55.TabIndex = 926
        Me.Label5_55.Text = "Selezione 1"
        '
        'Label5_54
        '
        Me.Label5_54.AutoSize = true
        Me.Label5_54.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_54.Location = New System.Drawing.Point(304, 319)
        Me.Label5_54.Name = "Label5_54"
        Me.Label5_54.Size = New System.Drawing.Size(73, 13)
        Me.Label5_54.TabIndex = 925
        Me.Label5_54.Text = "Selezione 1"
        '
        'Label5_53
        '
        Me.Label5_53.AutoSize = true
        Me.Label5_53.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_53.Location = New System.Drawing.Point(304, 298)
        Me.Label5_53.Name = "Label5_53"
        Me.Label5_53.Size = New System.Drawing.Size(73, 13)
        Me.Label5_53.TabIndex = 924
        Me.Label5_53.Text = "Selezione 1"
        '
        'Label5_52
        '
        Me.Label5_52.AutoSize = true
        Me.Label5_52.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_52.Location = New System.Drawing.Point(304, 277)
        Me.Label5_52.Name = "Label5_52"
        Me.Label5_52.Size = New System.Drawing.Size(73, 13)
        Me.Label5_52.TabIndex = 923
        Me.Label5_52.Text = "Selezione 1"
        '
        'Label5_51
        '
        Me.Label5_51.AutoSize = true
        Me.Label5_51.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_51.Location = New System.Drawing.Point(304, 256)
        Me.Label5_51.Name = "Label5_51"
        Me.Label5_51.Size = New System.Drawing.Size(73, 13)
        Me.Label5_51.TabIndex = 922
        Me.Label5_51.Text = "Selezione 1"
        '
        'Label6_50
        '
        Me.Label6_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_50.Location = New System.Drawing.Point(383, 207)
        Me.Label6_50.Name = "Label6_50"
        Me.Label6_50.Size = New System.Drawing.Size(51, 21)
        Me.Label6_50.TabIndex = 911
        Me.Label6_50.Text = " "
        Me.Label6_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_49
        '
        Me.Label6_49.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_49.Location = New System.Drawing.Point(383, 185)
        Me.Label6_49.Name = "Label6_49"
        Me.Label6_49.Size = New System.Drawing.Size(51, 21)
        Me.Label6_49.TabIndex = 910
        Me.Label6_49.Text = " "
        Me.Label6_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_48
        '
        Me.Label6_48.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_48.Location = New System.Drawing.Point(383, 164)
        Me.Label6_48.Name = "Label6_48"
        Me.Label6_48.Size = New System.Drawing.Size(51, 21)
        Me.Label6_48.TabIndex = 909
        Me.Label6_48.Text = " "
        Me.Label6_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_47
        '
        Me.Label6_47.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_47.Location = New System.Drawing.Point(383, 143)
        Me.Label6_47.Name = "Label6_47"
        Me.Label6_47.Size = New System.Drawing.Size(51, 21)
        Me.Label6_47.TabIndex = 908
        Me.Label6_47.Text = " "
        Me.Label6_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_46
        '
        Me.Label6_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_46.Location = New System.Drawing.Point(383, 121)
        Me.Label6_46.Name = "Label6_46"
        Me.Label6_46.Size = New System.Drawing.Size(51, 21)
        Me.Label6_46.TabIndex = 907
        Me.Label6_46.Text = " "
        Me.Label6_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_45
        '
        Me.Label6_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_45.Location = New System.Drawing.Point(383, 100)
        Me.Label6_45.Name = "Label6_45"
        Me.Label6_45.Size = New System.Drawing.Size(51, 21)
        Me.Label6_45.TabIndex = 906
        Me.Label6_45.Text = " "
        Me.Label6_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_44
        '
        Me.Label6_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_44.Location = New System.Drawing.Point(383, 79)
        Me.Label6_44.Name = "Label6_44"
        Me.Label6_44.Size = New System.Drawing.Size(51, 21)
        Me.Label6_44.TabIndex = 905
        Me.Label6_44.Text = " "
        Me.Label6_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_43
        '
        Me.Label6_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_43.Location = New System.Drawing.Point(383, 58)
        Me.Label6_43.Name = "Label6_43"
        Me.Label6_43.Size = New System.Drawing.Size(51, 21)
        Me.Label6_43.TabIndex = 904
        Me.Label6_43.Text = " "
        Me.Label6_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_42
        '
        Me.Label6_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_42.Location = New System.Drawing.Point(383, 37)
        Me.Label6_42.Name = "Label6_42"
        Me.Label6_42.Size = New System.Drawing.Size(51, 21)
        Me.Label6_42.TabIndex = 903
        Me.Label6_42.Text = " "
        Me.Label6_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_41
        '
        Me.Label6_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_41.Location = New System.Drawing.Point(383, 16)
        Me.Label6_41.Name = "Label6_41"
        Me.Label6_41.Size = New System.Drawing.Size(51, 21)
        Me.Label6_41.TabIndex = 902
        Me.Label6_41.Text = " "
        Me.Label6_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_50
        '
        Me.Label5_50.AutoSize = true
        Me.Label5_50.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_50.Location = New System.Drawing.Point(304, 207)
        Me.Label5_50.Name = "Label5_50"
        Me.Label5_50.Size = New System.Drawing.Size(73, 13)
        Me.Label5_50.TabIndex = 901
        Me.Label5_50.Text = "Selezione 1"
        '
        'Label5_49
        '
        Me.Label5_49.AutoSize = true
        Me.Label5_49.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_49.Location = New System.Drawing.Point(304, 186)
        Me.Label5_49.Name = "Label5_49"
        Me.Label5_49.Size = New System.Drawing.Size(73, 13)
        Me.Label5_49.TabIndex = 900
        Me.Label5_49.Text = "Selezione 1"
        '
        'Label5_48
        '
        Me.Label5_48.AutoSize = true
        Me.Label5_48.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_48.Location = New System.Drawing.Point(304, 165)
        Me.Label5_48.Name = "Label5_48"
        Me.Label5_48.Size = New System.Drawing.Size(73, 13)
        Me.Label5_48.TabIndex = 899
        Me.Label5_48.Text = "Selezione 1"
        '
        'Label5_47
        '
        Me.Label5_47.AutoSize = true
        Me.Label5_47.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_47.Location = New System.Drawing.Point(304, 144)
        Me.Label5_47.Name = "Label5_47"
        Me.Label5_47.Size = New System.Drawing.Size(73, 13)
        Me.Label5_47.TabIndex = 898
        Me.Label5_47.Text = "Selezione 1"
        '
        'Label5_46
        '
        Me.Label5_46.AutoSize = true
        Me.Label5_46.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_46.Location = New System.Drawing.Point(304, 123)
        Me.Label5_46.Name = "Label5_46"
        Me.Label5_46.Size = New System.Drawing.Size(73, 13)
        Me.Label5_46.TabIndex = 897
        Me.Label5_46.Text = "Selezione 1"
        '
        'Label5_45
        '
        Me.Label5_45.AutoSize = true
        Me.Label5_45.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_45.Location = New System.Drawing.Point(304, 102)
        Me.Label5_45.Name = "Label5_45"
        Me.Label5_45.Size = New System.Drawing.Size(73, 13)
        Me.Label5_45.TabIndex = 896
        Me.Label5_45.Text = "Selezione 1"
        '
        'Label5_44
        '
        Me.Label5_44.AutoSize = true
        Me.Label5_44.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_44.Location = New System.Drawing.Point(304, 81)
        Me.Label5_44.Name = "Label5_44"
        Me.Label5_44.Size = New System.Drawing.Size(73, 13)
        Me.Label5_44.TabIndex = 895
        Me.Label5_44.Text = "Selezione 1"
        '
        'Label5_43
        '
        Me.Label5_43.AutoSize = true
        Me.Label5_43.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_43.Location = New System.Drawing.Point(304, 60)
        Me.Label5_43.Name = "Label5_43"
        Me.Label5_43.Size = New System.Drawing.Size(73, 13)
        Me.Label5_43.TabIndex = 894
        Me.Label5_43.Text = "Selezione 1"
        '
        'Label5_42
        '
        Me.Label5_42.AutoSize = true
        Me.Label5_42.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_42.Location = New System.Drawing.Point(304, 39)
        Me.Label5_42.Name = "Label5_42"
        Me.Label5_42.Size = New System.Drawing.Size(73, 13)
        Me.Label5_42.TabIndex = 893
        Me.Label5_42.Text = "Selezione 1"
        '
        'Label5_41
        '
        Me.Label5_41.AutoSize = true
        Me.Label5_41.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_41.Location = New System.Drawing.Point(304, 18)
        Me.Label5_41.Name = "Label5_41"
        Me.Label5_41.Size = New System.Drawing.Size(73, 13)
        Me.Label5_41.TabIndex = 892
        Me.Label5_41.Text = "Selezione 1"
        '
        'Label6_40
        '
        Me.Label6_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_40.Location = New System.Drawing.Point(233, 442)
        Me.Label6_40.Name = "Label6_40"
        Me.Label6_40.Size = New System.Drawing.Size(51, 21)
        Me.Label6_40.TabIndex = 871
        Me.Label6_40.Text = " "
        Me.Label6_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_39
        '
        Me.Label6_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_39.Location = New System.Drawing.Point(233, 421)
        Me.Label6_39.Name = "Label6_39"
        Me.Label6_39.Size = New System.Drawing.Size(51, 21)
        Me.Label6_39.TabIndex = 870
        Me.Label6_39.Text = " "
        Me.Label6_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_38
        '
        Me.Label6_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_38.Location = New System.Drawing.Point(233, 402)
        Me.Label6_38.Name = "Label6_38"
        Me.Label6_38.Size = New System.Drawing.Size(51, 21)
        Me.Label6_38.TabIndex = 869
        Me.Label6_38.Text = " "
        Me.Label6_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_37
        '
        Me.Label6_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_37.Location = New System.Drawing.Point(233, 382)
        Me.Label6_37.Name = "Label6_37"
        Me.Label6_37.Size = New System.Drawing.Size(51, 21)
        Me.Label6_37.TabIndex = 868
        Me.Label6_37.Text = " "
        Me.Label6_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_36
        '
        Me.Label6_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_36.Location = New System.Drawing.Point(233, 361)
        Me.Label6_36.Name = "Label6_36"
        Me.Label6_36.Size = New System.Drawing.Size(51, 21)
        Me.Label6_36.TabIndex = 867
        Me.Label6_36.Text = " "
        Me.Label6_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_35
        '
        Me.Label6_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_35.Location = New System.Drawing.Point(233, 340)
        Me.Label6_35.Name = "Label6_35"
        Me.Label6_35.Size = New System.Drawing.Size(51, 21)
        Me.Label6_35.TabIndex = 866
        Me.Label6_35.Text = " "
        Me.Label6_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_34
        '
        Me.Label6_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_34.Location = New System.Drawing.Point(233, 319)
        Me.Label6_34.Name = "Label6_34"
        Me.Label6_34.Size = New System.Drawing.Size(51, 21)
        Me.Label6_34.TabIndex = 865
        Me.Label6_34.Text = " "
        Me.Label6_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_33
        '
        Me.Label6_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_33.Location = New System.Drawing.Point(233, 298)
        Me.Label6_33.Name = "Label6_33"
        Me.Label6_33.Size = New System.Drawing.Size(51, 21)
        Me.Label6_33.TabIndex = 864
        Me.Label6_33.Text = " "
        Me.Label6_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_32
        '
        Me.Label6_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_32.Location = New System.Drawing.Point(233, 277)
        Me.Label6_32.Name = "Label6_32"
        Me.Label6_32.Size = New System.Drawing.Size(51, 21)
        Me.Label6_32.TabIndex = 863
        Me.Label6_32.Text = " "
        Me.Label6_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_31
        '
        Me.Label6_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_31.Location = New System.Drawing.Point(233, 255)
        Me.Label6_31.Name = "Label6_31"
        Me.Label6_31.Size = New System.Drawing.Size(51, 21)
        Me.Label6_31.TabIndex = 862
        Me.Label6_31.Text = " "
        Me.Label6_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_30
        '
        Me.Label6_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_30.Location = New System.Drawing.Point(233, 207)
        Me.Label6_30.Name = "Label6_30"
        Me.Label6_30.Size = New System.Drawing.Size(51, 21)
        Me.Label6_30.TabIndex = 861
        Me.Label6_30.Text = " "
        Me.Label6_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_29
        '
        Me.Label6_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_29.Location = New System.Drawing.Point(233, 185)
        Me.Label6_29.Name = "Label6_29"
        Me.Label6_29.Size = New System.Drawing.Size(51, 21)
        Me.Label6_29.TabIndex = 860
        Me.Label6_29.Text = " "
        Me.Label6_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_28
        '
        Me.Label6_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_28.Location = New System.Drawing.Point(233, 164)
        Me.Label6_28.Name = "Label6_28"
        Me.Label6_28.Size = New System.Drawing.Size(51, 21)
        Me.Label6_28.TabIndex = 859
        Me.Label6_28.Text = " "
        Me.Label6_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_27
        '
        Me.Label6_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_27.Location = New System.Drawing.Point(233, 143)
        Me.Label6_27.Name = "Label6_27"
        Me.Label6_27.Size = New System.Drawing.Size(51, 21)
        Me.Label6_27.TabIndex = 858
        Me.Label6_27.Text = " "
        Me.Label6_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_26
        '
        Me.Label6_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_26.Location = New System.Drawing.Point(233, 121)
        Me.Label6_26.Name = "Label6_26"
        Me.Label6_26.Size = New System.Drawing.Size(51, 21)
        Me.Label6_26.TabIndex = 857
        Me.Label6_26.Text = " "
        Me.Label6_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_25
        '
        Me.Label6_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_25.Location = New System.Drawing.Point(233, 100)
        Me.Label6_25.Name = "Label6_25"
        Me.Label6_25.Size = New System.Drawing.Size(51, 21)
        Me.Label6_25.TabIndex = 856
        Me.Label6_25.Text = " "
        Me.Label6_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_24
        '
        Me.Label6_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_24.Location = New System.Drawing.Point(233, 79)
        Me.Label6_24.Name = "Label6_24"
        Me.Label6_24.Size = New System.Drawing.Size(51, 21)
        Me.Label6_24.TabIndex = 855
        Me.Label6_24.Text = " "
        Me.Label6_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_23
        '
        Me.Label6_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_23.Location = New System.Drawing.Point(233, 58)
        Me.Label6_23.Name = "Label6_23"
        Me.Label6_23.Size = New System.Drawing.Size(51, 21)
        Me.Label6_23.TabIndex = 854
        Me.Label6_23.Text = " "
        Me.Label6_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_22
        '
        Me.Label6_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_22.Location = New System.Drawing.Point(233, 37)
        Me.Label6_22.Name = "Label6_22"
        Me.Label6_22.Size = New System.Drawing.Size(51, 21)
        Me.Label6_22.TabIndex = 853
        Me.Label6_22.Text = " "
        Me.Label6_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_21
        '
        Me.Label6_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_21.Location = New System.Drawing.Point(233, 16)
        Me.Label6_21.Name = "Label6_21"
        Me.Label6_21.Size = New System.Drawing.Size(51, 21)
        Me.Label6_21.TabIndex = 852
        Me.Label6_21.Text = " "
        Me.Label6_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_40
        '
        Me.Label5_40.AutoSize = true
        Me.Label5_40.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_40.Location = New System.Drawing.Point(154, 445)
        Me.Label5_40.Name = "Label5_40"
        Me.Label5_40.Size = New System.Drawing.Size(73, 13)
        Me.Label5_40.TabIndex = 851
        Me.Label5_40.Text = "Selezione 1"
        '
        'Label5_39
        '
        Me.Label5_39.AutoSize = true
        Me.Label5_39.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_39.Location = New System.Drawing.Point(154, 424)
        Me.Label5_39.Name = "Label5_39"
        Me.Label5_39.Size = New System.Drawing.Size(73, 13)
        Me.Label5_39.TabIndex = 850
        Me.Label5_39.Text = "Selezione 1"
        '
        'Label5_38
        '
        Me.Label5_38.AutoSize = true
        Me.Label5_38.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_38.Location = New System.Drawing.Point(154, 403)
        Me.Label5_38.Name = "Label5_38"
        Me.Label5_38.Size = New System.Drawing.Size(73, 13)
        Me.Label5_38.TabIndex = 849
        Me.Label5_38.Text = "Selezione 1"
        '
        'Label5_37
        '
        Me.Label5_37.AutoSize = true
        Me.Label5_37.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_37.Location = New System.Drawing.Point(154, 382)
        Me.Label5_37.Name = "Label5_37"
        Me.Label5_37.Size = New System.Drawing.Size(73, 13)
        Me.Label5_37.TabIndex = 848
        Me.Label5_37.Text = "Selezione 1"
        '
        'Label5_36
        '
        Me.Label5_36.AutoSize = true
        Me.Label5_36.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_36.Location = New System.Drawing.Point(154, 361)
        Me.Label5_36.Name = "Label5_36"
        Me.Label5_36.Size = New System.Drawing.Size(73, 13)
        Me.Label5_36.TabIndex = 847
        Me.Label5_36.Text = "Selezione 1"
        '
        'Label5_35
        '
        Me.Label5_35.AutoSize = true
        Me.Label5_35.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_35.Location = New System.Drawing.Point(154, 340)
        Me.Label5_35.Name = "Label5_35"
        Me.Label5_35.Size = New System.Drawing.Size(73, 13)
        Me.Label5_35.TabIndex = 846
        Me.Label5_35.Text = "Selezione 1"
        '
        'Label5_34
        '
        Me.Label5_34.AutoSize = true
        Me.Label5_34.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_34.Location = New System.Drawing.Point(154, 319)
        Me.Label5_34.Name = "Label5_34"
        Me.Label5_34.Size = New System.Drawing.Size(73, 13)
        Me.Label5_34.TabIndex = 845
        Me.Label5_34.Text = "Selezione 1"
        '
        'Label5_33
        '
        Me.Label5_33.AutoSize = true
        Me.Label5_33.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_33.Location = New System.Drawing.Point(154, 298)
        Me.Label5_33.Name = "Label5_33"
        Me.Label5_33.Size = New System.Drawing.Size(73, 13)
        Me.Label5_33.TabIndex = 844
        Me.Label5_33.Text = "Selezione 1"
        '
        'Label5_32
        '
        Me.Label5_32.AutoSize = true
        Me.Label5_32.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_32.Location = New System.Drawing.Point(154, 277)
        Me.Label5_32.Name = "Label5_32"
        Me.Label5_32.Size = New System.Drawing.Size(73, 13)
        Me.Label5_32.TabIndex = 843
        Me.Label5_32.Text = "Selezione 1"
        '
        'Label5_31
        '
        Me.Label5_31.AutoSize = true
        Me.Label5_31.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_31.Location = New System.Drawing.Point(154, 256)
        Me.Label5_31.Name = "Label5_31"
        Me.Label5_31.Size = New System.Drawing.Size(73, 13)
        Me.Label5_31.TabIndex = 842
        Me.Label5_31.Text = "Selezione 1"
        '
        'Label5_30
        '
        Me.Label5_30.AutoSize = true
        Me.Label5_30.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_30.Location = New System.Drawing.Point(154, 207)
        Me.Label5_30.Name = "Label5_30"
        Me.Label5_30.Size = New System.Drawing.Size(73, 13)
        Me.Label5_30.TabIndex = 841
        Me.Label5_30.Text = "Selezione 1"
        '
        'Label5_29
        '
        Me.Label5_29.AutoSize = true
        Me.Label5_29.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_29.Location = New System.Drawing.Point(154, 186)
        Me.Label5_29.Name = "Label5_29"
        Me.Label5_29.Size = New System.Drawing.Size(73, 13)
        Me.Label5_29.TabIndex = 840
        Me.Label5_29.Text = "Selezione 1"
        '
        'Label5_28
        '
        Me.Label5_28.AutoSize = true
        Me.Label5_28.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_28.Location = New System.Drawing.Point(154, 165)
        Me.Label5_28.Name = "Label5_28"
        Me.Label5_28.Size = New System.Drawing.Size(73, 13)
        Me.Label5_28.TabIndex = 839
        Me.Label5_28.Text = "Selezione 1"
        '
        'Label5_27
        '
        Me.Label5_27.AutoSize = true
        Me.Label5_27.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_27.Location = New System.Drawing.Point(154, 144)
        Me.Label5_27.Name = "Label5_27"
        Me.Label5_27.Size = New System.Drawing.Size(73, 13)
        Me.Label5_27.TabIndex = 838
        Me.Label5_27.Text = "Selezione 1"
        '
        'Label5_26
        '
        Me.Label5_26.AutoSize = true
        Me.Label5_26.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_26.Location = New System.Drawing.Point(154, 123)
        Me.Label5_26.Name = "Label5_26"
        Me.Label5_26.Size = New System.Drawing.Size(73, 13)
        Me.Label5_26.TabIndex = 837
        Me.Label5_26.Text = "Selezione 1"
        '
        'Label5_25
        '
        Me.Label5_25.AutoSize = true
        Me.Label5_25.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_25.Location = New System.Drawing.Point(154, 102)
        Me.Label5_25.Name = "Label5_25"
        Me.Label5_25.Size = New System.Drawing.Size(73, 13)
        Me.Label5_25.TabIndex = 836
        Me.Label5_25.Text = "Selezione 1"
        '
        'Label5_24
        '
        Me.Label5_24.AutoSize = true
        Me.Label5_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_24.Location = New System.Drawing.Point(154, 81)
        Me.Label5_24.Name = "Label5_24"
        Me.Label5_24.Size = New System.Drawing.Size(73, 13)
        Me.Label5_24.TabIndex = 835
        Me.Label5_24.Text = "Selezione 1"
        '
        'Label5_23
        '
        Me.Label5_23.AutoSize = true
        Me.Label5_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_23.Location = New System.Drawing.Point(154, 60)
        Me.Label5_23.Name = "Label5_23"
        Me.Label5_23.Size = New System.Drawing.Size(73, 13)
        Me.Label5_23.TabIndex = 834
        Me.Label5_23.Text = "Selezione 1"
        '
        'Label5_22
        '
        Me.Label5_22.AutoSize = true
        Me.Label5_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_22.Location = New System.Drawing.Point(154, 39)
        Me.Label5_22.Name = "Label5_22"
        Me.Label5_22.Size = New System.Drawing.Size(73, 13)
        Me.Label5_22.TabIndex = 833
        Me.Label5_22.Text = "Selezione 1"
        '
        'Label5_21
        '
        Me.Label5_21.AutoSize = true
        Me.Label5_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_21.Location = New System.Drawing.Point(154, 18)
        Me.Label5_21.Name = "Label5_21"
        Me.Label5_21.Size = New System.Drawing.Size(73, 13)
        Me.Label5_21.TabIndex = 832
        Me.Label5_21.Text = "Selezione 1"
        '
        'Label6_20
        '
        Me.Label6_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_20.Location = New System.Drawing.Point(88, 442)
        Me.Label6_20.Name = "Label6_20"
        Me.Label6_20.Size = New System.Drawing.Size(51, 21)
        Me.Label6_20.TabIndex = 811
        Me.Label6_20.Text = " "
        Me.Label6_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_19
        '
        Me.Label6_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_19.Location = New System.Drawing.Point(88, 421)
        Me.Label6_19.Name = "Label6_19"
        Me.Label6_19.Size = New System.Drawing.Size(51, 21)
        Me.Label6_19.TabIndex = 810
        Me.Label6_19.Text = " "
        Me.Label6_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_18
        '
        Me.Label6_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_18.Location = New System.Drawing.Point(88, 400)
        Me.Label6_18.Name = "Label6_18"
        Me.Label6_18.Size = New System.Drawing.Size(51, 21)
        Me.Label6_18.TabIndex = 809
        Me.Label6_18.Text = " "
        Me.Label6_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_17
        '
        Me.Label6_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_17.Location = New System.Drawing.Point(88, 378)
        Me.Label6_17.Name = "Label6_17"
        Me.Label6_17.Size = New System.Drawing.Size(51, 21)
        Me.Label6_17.TabIndex = 808
        Me.Label6_17.Text = " "
        Me.Label6_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_16
        '
        Me.Label6_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_16.Location = New System.Drawing.Point(88, 357)
        Me.Label6_16.Name = "Label6_16"
        Me.Label6_16.Size = New System.Drawing.Size(51, 21)
        Me.Label6_16.TabIndex = 807
        Me.Label6_16.Text = " "
        Me.Label6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_15
        '
        Me.Label6_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_15.Location = New System.Drawing.Point(88, 336)
        Me.Label6_15.Name = "Label6_15"
        Me.Label6_15.Size = New System.Drawing.Size(51, 21)
        Me.Label6_15.TabIndex = 806
        Me.Label6_15.Text = " "
        Me.Label6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_14
        '
        Me.Label6_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_14.Location = New System.Drawing.Point(88, 315)
        Me.Label6_14.Name = "Label6_14"
        Me.Label6_14.Size = New System.Drawing.Size(51, 21)
        Me.Label6_14.TabIndex = 805
        Me.Label6_14.Text = " "
        Me.Label6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_13
        '
        Me.Label6_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_13.Location = New System.Drawing.Point(88, 294)
        Me.Label6_13.Name = "Label6_13"
        Me.Label6_13.Size = New System.Drawing.Size(51, 21)
        Me.Label6_13.TabIndex = 804
        Me.Label6_13.Text = " "
        Me.Label6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_12
        '
        Me.Label6_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_12.Location = New System.Drawing.Point(88, 273)
        Me.Label6_12.Name = "Label6_12"
        Me.Label6_12.Size = New System.Drawing.Size(51, 21)
        Me.Label6_12.TabIndex = 803
        Me.Label6_12.Text = " "
        Me.Label6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_11
        '
        Me.Label6_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_11.Location = New System.Drawing.Point(88, 252)
        Me.Label6_11.Name = "Label6_11"
        Me.Label6_11.Size = New System.Drawing.Size(51, 21)
        Me.Label6_11.TabIndex = 802
        Me.Label6_11.Text = " "
        Me.Label6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_10
        '
        Me.Label6_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_10.Location = New System.Drawing.Point(88, 207)
        Me.Label6_10.Name = "Label6_10"
        Me.Label6_10.Size = New System.Drawing.Size(51, 21)
        Me.Label6_10.TabIndex = 801
        Me.Label6_10.Text = " "
        Me.Label6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_9
        '
        Me.Label6_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_9.Location = New System.Drawing.Point(88, 185)
        Me.Label6_9.Name = "Label6_9"
        Me.Label6_9.Size = New System.Drawing.Size(51, 21)
        Me.Label6_9.TabIndex = 800
        Me.Label6_9.Text = " "
        Me.Label6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_8
        '
        Me.Label6_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_8.Location = New System.Drawing.Point(88, 164)
        Me.Label6_8.Name = "Label6_8"
        Me.Label6_8.Size = New System.Drawing.Size(51, 21)
        Me.Label6_8.TabIndex = 799
        Me.Label6_8.Text = " "
        Me.Label6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_7
        '
        Me.Label6_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_7.Location = New System.Drawing.Point(88, 143)
        Me.Label6_7.Name = "Label6_7"
        Me.Label6_7.Size = New System.Drawing.Size(51, 21)
        Me.Label6_7.TabIndex = 798
        Me.Label6_7.Text = " "
        Me.Label6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_6
        '
        Me.Label6_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_6.Location = New System.Drawing.Point(88, 121)
        Me.Label6_6.Name = "Label6_6"
        Me.Label6_6.Size = New System.Drawing.Size(51, 21)
        Me.Label6_6.TabIndex = 797
        Me.Label6_6.Text = " "
        Me.Label6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_5
        '
        Me.Label6_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_5.Location = New System.Drawing.Point(88, 100)
        Me.Label6_5.Name = "Label6_5"
        Me.Label6_5.Size = New System.Drawing.Size(51, 21)
        Me.Label6_5.TabIndex = 796
        Me.Label6_5.Text = " "
        Me.Label6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_4
        '
        Me.Label6_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_4.Location = New System.Drawing.Point(88, 79)
        Me.Label6_4.Name = "Label6_4"
        Me.Label6_4.Size = New System.Drawing.Size(51, 21)
        Me.Label6_4.TabIndex = 795
        Me.Label6_4.Text = " "
        Me.Label6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_3
        '
        Me.Label6_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_3.Location = New System.Drawing.Point(88, 58)
        Me.Label6_3.Name = "Label6_3"
        Me.Label6_3.Size = New System.Drawing.Size(51, 21)
        Me.Label6_3.TabIndex = 794
        Me.Label6_3.Text = " "
        Me.Label6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_2
        '
        Me.Label6_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_2.Location = New System.Drawing.Point(88, 37)
        Me.Label6_2.Name = "Label6_2"
        Me.Label6_2.Size = New System.Drawing.Size(51, 21)
        Me.Label6_2.TabIndex = 793
        Me.Label6_2.Text = " "
        Me.Label6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6_1
        '
        Me.Label6_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6_1.Location = New System.Drawing.Point(88, 16)
        Me.Label6_1.Name = "Label6_1"
        Me.Label6_1.Size = New System.Drawing.Size(51, 21)
        Me.Label6_1.TabIndex = 792
        Me.Label6_1.Text = " "
        Me.Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5_20
        '
        Me.Label5_20.AutoSize = true
        Me.Label5_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_20.Location = New System.Drawing.Point(9, 445)
        Me.Label5_20.Name = "Label5_20"
        Me.Label5_20.Size = New System.Drawing.Size(73, 13)
        Me.Label5_20.TabIndex = 791
        Me.Label5_20.Text = "Selezione 1"
        '
        'Label5_19
        '
        Me.Label5_19.AutoSize = true
        Me.Label5_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_19.Location = New System.Drawing.Point(9, 424)
        Me.Label5_19.Name = "Label5_19"
        Me.Label5_19.Size = New System.Drawing.Size(73, 13)
        Me.Label5_19.TabIndex = 790
        Me.Label5_19.Text = "Selezione 1"
        '
        'Label5_18
        '
        Me.Label5_18.AutoSize = true
        Me.Label5_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_18.Location = New System.Drawing.Point(9, 403)
        Me.Label5_18.Name = "Label5_18"
        Me.Label5_18.Size = New System.Drawing.Size(73, 13)
        Me.Label5_18.TabIndex = 789
        Me.Label5_18.Text = "Selezione 1"
        '
        'Label5_17
        '
        Me.Label5_17.AutoSize = true
        Me.Label5_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_17.Location = New System.Drawing.Point(9, 382)
        Me.Label5_17.Name = "Label5_17"
        Me.Label5_17.Size = New System.Drawing.Size(73, 13)
        Me.Label5_17.TabIndex = 788
        Me.Label5_17.Text = "Selezione 1"
        '
        'Label5_16
        '
        Me.Label5_16.AutoSize = true
        Me.Label5_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_16.Location = New System.Drawing.Point(9, 361)
        Me.Label5_16.Name = "Label5_16"
        Me.Label5_16.Size = New System.Drawing.Size(73, 13)
        Me.Label5_16.TabIndex = 787
        Me.Label5_16.Text = "Selezione 1"
        '
        'Label5_15
        '
        Me.Label5_15.AutoSize = true
        Me.Label5_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_15.Location = New System.Drawing.Point(9, 340)
        Me.Label5_15.Name = "Label5_15"
        Me.Label5_15.Size = New System.Drawing.Size(73, 13)
        Me.Label5_15.TabIndex = 786
        Me.Label5_15.Text = "Selezione 1"
        '
        'Label5_14
        '
        Me.Label5_14.AutoSize = true
        Me.Label5_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_14.Location = New System.Drawing.Point(9, 319)
        Me.Label5_14.Name = "Label5_14"
        Me.Label5_14.Size = New System.Drawing.Size(73, 13)
        Me.Label5_14.TabIndex = 785
        Me.Label5_14.Text = "Selezione 1"
        '
        'Label5_13
        '
        Me.Label5_13.AutoSize = true
        Me.Label5_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_13.Location = New System.Drawing.Point(9, 298)
        Me.Label5_13.Name = "Label5_13"
        Me.Label5_13.Size = New System.Drawing.Size(73, 13)
        Me.Label5_13.TabIndex = 784
        Me.Label5_13.Text = "Selezione 1"
        '
        'Label5_12
        '
        Me.Label5_12.AutoSize = true
        Me.Label5_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_12.Location = New System.Drawing.Point(9, 277)
        Me.Label5_12.Name = "Label5_12"
        Me.Label5_12.Size = New System.Drawing.Size(73, 13)
        Me.Label5_12.TabIndex = 783
        Me.Label5_12.Text = "Selezione 1"
        '
        'Label5_11
        '
        Me.Label5_11.AutoSize = true
        Me.Label5_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_11.Location = New System.Drawing.Point(9, 256)
        Me.Label5_11.Name = "Label5_11"
        Me.Label5_11.Size = New System.Drawing.Size(73, 13)
        Me.Label5_11.TabIndex = 782
        Me.Label5_11.Text = "Selezione 1"
        '
        'Label5_10
        '
        Me.Label5_10.AutoSize = true
        Me.Label5_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_10.Location = New System.Drawing.Point(9, 207)
        Me.Label5_10.Name = "Label5_10"
        Me.Label5_10.Size = New System.Drawing.Size(73, 13)
        Me.Label5_10.TabIndex = 781
        Me.Label5_10.Text = "Selezione 1"
        '
        'Label5_9
        '
        Me.Label5_9.AutoSize = true
        Me.Label5_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_9.Location = New System.Drawing.Point(9, 186)
        Me.Label5_9.Name = "Label5_9"
        Me.Label5_9.Size = New System.Drawing.Size(73, 13)
        Me.Label5_9.TabIndex = 780
        Me.Label5_9.Text = "Selezione 1"
        '
        'Label5_8
        '
        Me.Label5_8.AutoSize = true
        Me.Label5_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_8.Location = New System.Drawing.Point(9, 165)
        Me.Label5_8.Name = "Label5_8"
        Me.Label5_8.Size = New System.Drawing.Size(73, 13)
        Me.Label5_8.TabIndex = 779
        Me.Label5_8.Text = "Selezione 1"
        '
        'Label5_7
        '
        Me.Label5_7.AutoSize = true
        Me.Label5_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_7.Location = New System.Drawing.Point(9, 144)
        Me.Label5_7.Name = "Label5_7"
        Me.Label5_7.Size = New System.Drawing.Size(73, 13)
        Me.Label5_7.TabIndex = 778
        Me.Label5_7.Text = "Selezione 1"
        '
        'Label5_6
        '
        Me.Label5_6.AutoSize = true
        Me.Label5_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_6.Location = New System.Drawing.Point(9, 123)
        Me.Label5_6.Name = "Label5_6"
        Me.Label5_6.Size = New System.Drawing.Size(73, 13)
        Me.Label5_6.TabIndex = 777
        Me.Label5_6.Text = "Selezione 1"
        '
        'Label5_5
        '
        Me.Label5_5.AutoSize = true
        Me.Label5_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_5.Location = New System.Drawing.Point(9, 102)
        Me.Label5_5.Name = "Label5_5"
        Me.Label5_5.Size = New System.Drawing.Size(73, 13)
        Me.Label5_5.TabIndex = 776
        Me.Label5_5.Text = "Selezione 1"
        '
        'Label5_4
        '
        Me.Label5_4.AutoSize = true
        Me.Label5_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_4.Location = New System.Drawing.Point(9, 81)
        Me.Label5_4.Name = "Label5_4"
        Me.Label5_4.Size = New System.Drawing.Size(73, 13)
        Me.Label5_4.TabIndex = 775
        Me.Label5_4.Text = "Selezione 1"
        '
        'Label5_3
        '
        Me.Label5_3.AutoSize = true
        Me.Label5_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_3.Location = New System.Drawing.Point(9, 60)
        Me.Label5_3.Name = "Label5_3"
        Me.Label5_3.Size = New System.Drawing.Size(73, 13)
        Me.Label5_3.TabIndex = 774
        Me.Label5_3.Text = "Selezione 1"
        '
        'Label5_2
        '
        Me.Label5_2.AutoSize = true
        Me.Label5_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_2.Location = New System.Drawing.Point(9, 39)
        Me.Label5_2.Name = "Label5_2"
        Me.Label5_2.Size = New System.Drawing.Size(73, 13)
        Me.Label5_2.TabIndex = 773
        Me.Label5_2.Text = "Selezione 1"
        '
        'Label5_1
        '
        Me.Label5_1.AutoSize = true
        Me.Label5_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5_1.Location = New System.Drawing.Point(9, 18)
        Me.Label5_1.Name = "Label5_1"
        Me.Label5_1.Size = New System.Drawing.Size(73, 13)
        Me.Label5_1.TabIndex = 772
        Me.Label5_1.Text = "Selezione 1"
        '
        'frmBattuteS3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 537)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.Name = "frmBattuteS3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Battute - Slave 3"
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.TabPage2.ResumeLayout(false)
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.ResumeLayout(false)

End Sub
End Class
