Partial Class frmItemNumber3
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemNumber3))
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_70 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_69 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_68 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_67 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_66 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_65 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_64 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_63 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_62 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_61 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_60 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_59 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_58 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_57 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_56 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_55 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_54 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_53 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_52 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_51 = New System.Windows.Forms.HScrollBar
        Me.Label2_70 = New System.Windows.Forms.Label
        Me.Label2_69 = New System.Windows.Forms.Label
        Me.Label2_68 = New System.Windows.Forms.Label
        Me.Label2_67 = New System.Windows.Forms.Label
        Me.Label2_66 = New System.Windows.Forms.Label
        Me.Label2_65 = New System.Windows.Forms.Label
        Me.Label2_64 = New System.Windows.Forms.Label
        Me.Label2_63 = New System.Windows.Forms.Label
        Me.Label2_62 = New System.Windows.Forms.Label
        Me.Label2_61 = New System.Windows.Forms.Label
        Me.Label2_60 = New System.Windows.Forms.Label
        Me.Label2_59 = New System.Windows.Forms.Label
        Me.Label2_58 = New System.Windows.Forms.Label
        Me.Label2_57 = New System.Windows.Forms.Label
        Me.Label2_56 = New System.Windows.Forms.Label
        Me.Label2_55 = New System.Windows.Forms.Label
        Me.Label2_54 = New System.Windows.Forms.Label
        Me.Label2_53 = New System.Windows.Forms.Label
        Me.Label2_52 = New System.Windows.Forms.Label
        Me.Label2_51 = New System.Windows.Forms.Label
        Me.Label1_70 = New System.Windows.Forms.Label
        Me.Label1_69 = New System.Windows.Forms.Label
        Me.Label1_68 = New System.Windows.Forms.Label
        Me.Label1_67 = New System.Windows.Forms.Label
        Me.Label1_66 = New System.Windows.Forms.Label
        Me.Label1_65 = New System.Windows.Forms.Label
        Me.Label1_64 = New System.Windows.Forms.Label
        Me.Label1_63 = New System.Windows.Forms.Label
        Me.Label1_62 = New System.Windows.Forms.Label
        Me.Label1_61 = New System.Windows.Forms.Label
        Me.Label1_60 = New System.Windows.Forms.Label
        Me.Label1_59 = New System.Windows.Forms.Label
        Me.Label1_58 = New System.Windows.Forms.Label
        Me.Label1_57 = New System.Windows.Forms.Label
        Me.Label1_56 = New System.Windows.Forms.Label
        Me.Label1_55 = New System.Windows.Forms.Label
        Me.Label1_54 = New System.Windows.Forms.Label
        Me.Label1_53 = New System.Windows.Forms.Label
        Me.Label1_52 = New System.Windows.Forms.Label
        Me.Label1_51 = New System.Windows.Forms.Label
        Me.HScrollBar1_50 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_49 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_48 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_47 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_46 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_45 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_44 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_43 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_42 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_41 = New System.Windows.Forms.HScrollBar
        Me.Label2_50 = New System.Windows.Forms.Label
        Me.Label2_49 = New System.Windows.Forms.Label
        Me.Label2_48 = New System.Windows.Forms.Label
        Me.Label2_47 = New System.Windows.Forms.Label
        Me.Label2_46 = New System.Windows.Forms.Label
        Me.Label2_45 = New System.Windows.Forms.Label
        Me.Label2_44 = New System.Windows.Forms.Label
        Me.Label2_43 = New System.Windows.Forms.Label
        Me.Label2_42 = New System.Windows.Forms.Label
        Me.Label2_41 = New System.Windows.Forms.Label
        Me.Label1_50 = New System.Windows.Forms.Label
        Me.Label1_49 = New System.Windows.Forms.Label
        Me.Label1_48 = New System.Windows.Forms.Label
        Me.Label1_47 = New System.Windows.Forms.Label
        Me.Label1_46 = New System.Windows.Forms.Label
        Me.Label1_45 = New System.Windows.Forms.Label
        Me.Label1_44 = New System.Windows.Forms.Label
        Me.Label1_43 = New System.Windows.Forms.Label
        Me.Label1_42 = New System.Windows.Forms.Label
        Me.Label1_41 = New System.Windows.Forms.Label
        Me.HScrollBar1_40 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_39 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_38 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_37 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_36 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_35 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_34 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_33 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_32 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_31 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_30 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_29 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_28 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_27 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_26 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_25 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_24 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_23 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_22 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_21 = New System.Windows.Forms.HScrollBar
        Me.Label2_40 = New System.Windows.Forms.Label
        Me.Label2_39 = New System.Windows.Forms.Label
        Me.Label2_38 = New System.Windows.Forms.Label
        Me.Label2_37 = New System.Windows.Forms.Label
        Me.Label2_36 = New System.Windows.Forms.Label
        Me.Label2_35 = New System.Windows.Forms.Label
        Me.Label2_34 = New System.Windows.Forms.Label
        Me.Label2_33 = New System.Windows.Forms.Label
        Me.Label2_32 = New System.Windows.Forms.Label
        Me.Label2_31 = New System.Windows.Forms.Label
        Me.Label2_30 = New System.Windows.Forms.Label
        Me.Label2_29 = New System.Windows.Forms.Label
        Me.Label2_28 = New System.Windows.Forms.Label
        Me.Label2_27 = New System.Windows.Forms.Label
        Me.Label2_26 = New System.Windows.Forms.Label
        Me.Label2_25 = New System.Windows.Forms.Label
        Me.Label2_24 = New System.Windows.Forms.Label
        Me.Label2_23 = New System.Windows.Forms.Label
        Me.Label2_22 = New System.Windows.Forms.Label
        Me.Label2_21 = New System.Windows.Forms.Label
        Me.Label1_40 = New System.Windows.Forms.Label
        Me.Label1_39 = New System.Windows.Forms.Label
        Me.Label1_38 = New System.Windows.Forms.Label
        Me.Label1_37 = New System.Windows.Forms.Label
        Me.Label1_36 = New System.Windows.Forms.Label
        Me.Label1_35 = New System.Windows.Forms.Label
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.Label1_33 = New System.Windows.Forms.Label
        Me.Label1_32 = New System.Windows.Forms.Label
        Me.Label1_31 = New System.Windows.Forms.Label
        Me.Label1_30 = New System.Windows.Forms.Label
        Me.Label1_29 = New System.Windows.Forms.Label
        Me.Label1_28 = New System.Windows.Forms.Label
        Me.Label1_27 = New System.Windows.Forms.Label
        Me.Label1_26 = New System.Windows.Forms.Label
        Me.Label1_25 = New System.Windows.Forms.Label
        Me.Label1_24 = New System.Windows.Forms.Label
        Me.Label1_23 = New System.Windows.Forms.Label
        Me.Label1_22 = New System.Windows.Forms.Label
        Me.Label1_21 = New System.Windows.Forms.Label
        Me.HScrollBar1_20 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_19 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_18 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_17 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_16 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.Label2_20 = New System.Windows.Forms.Label
        Me.Label2_19 = New System.Windows.Forms.Label
        Me.Label2_18 = New System.Windows.Forms.Label
        Me.Label2_17 = New System.Windows.Forms.Label
        Me.Label2_16 = New System.Windows.Forms.Label
        Me.Label2_15 = New System.Windows.Forms.Label
        Me.Label2_14 = New System.Windows.Forms.Label
        Me.Label2_13 = New System.Windows.Forms.Label
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label2_10 = New System.Windows.Forms.Label
        Me.Label2_9 = New System.Windows.Forms.Label
        Me.Label2_8 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label1_20 = New System.Windows.Forms.Label
        Me.Label1_19 = New System.Windows.Forms.Label
        Me.Label1_18 = New System.Windows.Forms.Label
        Me.Label1_17 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label1_14 = New System.Windows.Forms.Label
        Me.Label1_13 = New System.Windows.Forms.Label
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(50, 606)
        Me.Slabel0.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(23, 17)
        Me.Slabel0.TabIndex = 202
        Me.Slabel0.Visible = False
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(15, 606)
        Me.Slabel1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(23, 17)
        Me.Slabel1.TabIndex = 203
        Me.Slabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(798, 479)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 28)
        Me.Label1.TabIndex = 984
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(726, 479)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 28)
        Me.Label2.TabIndex = 985
        Me.Label2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_70)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_69)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_68)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_67)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_66)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_65)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_64)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_63)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_62)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_61)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_60)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_59)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_58)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_57)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_56)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_55)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_54)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_53)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_52)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_51)
        Me.GroupBox1.Controls.Add(Me.Label2_70)
        Me.GroupBox1.Controls.Add(Me.Label2_69)
        Me.GroupBox1.Controls.Add(Me.Label2_68)
        Me.GroupBox1.Controls.Add(Me.Label2_67)
        Me.GroupBox1.Controls.Add(Me.Label2_66)
        Me.GroupBox1.Controls.Add(Me.Label2_65)
        Me.GroupBox1.Controls.Add(Me.Label2_64)
        Me.GroupBox1.Controls.Add(Me.Label2_63)
        Me.GroupBox1.Controls.Add(Me.Label2_62)
        Me.GroupBox1.Controls.Add(Me.Label2_61)
        Me.GroupBox1.Controls.Add(Me.Label2_60)
        Me.GroupBox1.Controls.Add(Me.Label2_59)
        Me.GroupBox1.Controls.Add(Me.Label2_58)
        Me.GroupBox1.Controls.Add(Me.Label2_57)
        Me.GroupBox1.Controls.Add(Me.Label2_56)
        Me.GroupBox1.Controls.Add(Me.Label2_55)
        Me.GroupBox1.Controls.Add(Me.Label2_54)
        Me.GroupBox1.Controls.Add(Me.Label2_53)
        Me.GroupBox1.Controls.Add(Me.Label2_52)
        Me.GroupBox1.Controls.Add(Me.Label2_51)
        Me.GroupBox1.Controls.Add(Me.Label1_70)
        Me.GroupBox1.Controls.Add(Me.Label1_69)
        Me.GroupBox1.Controls.Add(Me.Label1_68)
        Me.GroupBox1.Controls.Add(Me.Label1_67)
        Me.GroupBox1.Controls.Add(Me.Label1_66)
        Me.GroupBox1.Controls.Add(Me.Label1_65)
        Me.GroupBox1.Controls.Add(Me.Label1_64)
        Me.GroupBox1.Controls.Add(Me.Label1_63)
        Me.GroupBox1.Controls.Add(Me.Label1_62)
        Me.GroupBox1.Controls.Add(Me.Label1_61)
        Me.GroupBox1.Controls.Add(Me.Label1_60)
        Me.GroupBox1.Controls.Add(Me.Label1_59)
        Me.GroupBox1.Controls.Add(Me.Label1_58)
        Me.GroupBox1.Controls.Add(Me.Label1_57)
        Me.GroupBox1.Controls.Add(Me.Label1_56)
        Me.GroupBox1.Controls.Add(Me.Label1_55)
        Me.GroupBox1.Controls.Add(Me.Label1_54)
        Me.GroupBox1.Controls.Add(Me.Label1_53)
        Me.GroupBox1.Controls.Add(Me.Label1_52)
        Me.GroupBox1.Controls.Add(Me.Label1_51)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_50)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_49)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_48)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_47)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_46)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_45)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_44)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_43)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_42)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_41)
        Me.GroupBox1.Controls.Add(Me.Label2_50)
        Me.GroupBox1.Controls.Add(Me.Label2_49)
        Me.GroupBox1.Controls.Add(Me.Label2_48)
        Me.GroupBox1.Controls.Add(Me.Label2_47)
        Me.GroupBox1.Controls.Add(Me.Label2_46)
        Me.GroupBox1.Controls.Add(Me.Label2_45)
        Me.GroupBox1.Controls.Add(Me.Label2_44)
        Me.GroupBox1.Controls.Add(Me.Label2_43)
        Me.GroupBox1.Controls.Add(Me.Label2_42)
        Me.GroupBox1.Controls.Add(Me.Label2_41)
        Me.GroupBox1.Controls.Add(Me.Label1_50)
        Me.GroupBox1.Controls.Add(Me.Label1_49)
        Me.GroupBox1.Controls.Add(Me.Label1_48)
        Me.GroupBox1.Controls.Add(Me.Label1_47)
        Me.GroupBox1.Controls.Add(Me.Label1_46)
        Me.GroupBox1.Controls.Add(Me.Label1_45)
        Me.GroupBox1.Controls.Add(Me.Label1_44)
        Me.GroupBox1.Controls.Add(Me.Label1_43)
        Me.GroupBox1.Controls.Add(Me.Label1_42)
        Me.GroupBox1.Controls.Add(Me.Label1_41)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_40)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_39)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_38)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_37)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_36)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_35)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_34)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_33)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_32)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_31)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_30)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_29)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_28)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_27)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_26)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_25)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_24)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_23)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_22)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_21)
        Me.GroupBox1.Controls.Add(Me.Label2_40)
        Me.GroupBox1.Controls.Add(Me.Label2_39)
        Me.GroupBox1.Controls.Add(Me.Label2_38)
        Me.GroupBox1.Controls.Add(Me.Label2_37)
        Me.GroupBox1.Controls.Add(Me.Label2_36)
        Me.GroupBox1.Controls.Add(Me.Label2_35)
        Me.GroupBox1.Controls.Add(Me.Label2_34)
        Me.GroupBox1.Controls.Add(Me.Label2_33)
        Me.GroupBox1.Controls.Add(Me.Label2_32)
        Me.GroupBox1.Controls.Add(Me.Label2_31)
        Me.GroupBox1.Controls.Add(Me.Label2_30)
        Me.GroupBox1.Controls.Add(Me.Label2_29)
        Me.GroupBox1.Controls.Add(Me.Label2_28)
        Me.GroupBox1.Controls.Add(Me.Label2_27)
        Me.GroupBox1.Controls.Add(Me.Label2_26)
        Me.GroupBox1.Controls.Add(Me.Label2_25)
        Me.GroupBox1.Controls.Add(Me.Label2_24)
        Me.GroupBox1.Controls.Add(Me.Label2_23)
        Me.GroupBox1.Controls.Add(Me.Label2_22)
        Me.GroupBox1.Controls.Add(Me.Label2_21)
        Me.GroupBox1.Controls.Add(Me.Label1_40)
        Me.GroupBox1.Controls.Add(Me.Label1_39)
        Me.GroupBox1.Controls.Add(Me.Label1_38)
        Me.GroupBox1.Controls.Add(Me.Label1_37)
        Me.GroupBox1.Controls.Add(Me.Label1_36)
        Me.GroupBox1.Controls.Add(Me.Label1_35)
        Me.GroupBox1.Controls.Add(Me.Label1_34)
        Me.GroupBox1.Controls.Add(Me.Label1_33)
        Me.GroupBox1.Controls.Add(Me.Label1_32)
        Me.GroupBox1.Controls.Add(Me.Label1_31)
        Me.GroupBox1.Controls.Add(Me.Label1_30)
        Me.GroupBox1.Controls.Add(Me.Label1_29)
        Me.GroupBox1.Controls.Add(Me.Label1_28)
        Me.GroupBox1.Controls.Add(Me.Label1_27)
        Me.GroupBox1.Controls.Add(Me.Label1_26)
        Me.GroupBox1.Controls.Add(Me.Label1_25)
        Me.GroupBox1.Controls.Add(Me.Label1_24)
        Me.GroupBox1.Controls.Add(Me.Label1_23)
        Me.GroupBox1.Controls.Add(Me.Label1_22)
        Me.GroupBox1.Controls.Add(Me.Label1_21)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_20)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_19)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_18)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_17)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_15)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_13)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_11)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_7)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_5)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_4)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_3)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_2)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1_1)
        Me.GroupBox1.Controls.Add(Me.Label2_20)
        Me.GroupBox1.Controls.Add(Me.Label2_19)
        Me.GroupBox1.Controls.Add(Me.Label2_18)
        Me.GroupBox1.Controls.Add(Me.Label2_17)
        Me.GroupBox1.Controls.Add(Me.Label2_16)
        Me.GroupBox1.Controls.Add(Me.Label2_15)
        Me.GroupBox1.Controls.Add(Me.Label2_14)
        Me.GroupBox1.Controls.Add(Me.Label2_13)
        Me.GroupBox1.Controls.Add(Me.Label2_12)
        Me.GroupBox1.Controls.Add(Me.Label2_11)
        Me.GroupBox1.Controls.Add(Me.Label2_10)
        Me.GroupBox1.Controls.Add(Me.Label2_9)
        Me.GroupBox1.Controls.Add(Me.Label2_8)
        Me.GroupBox1.Controls.Add(Me.Label2_7)
        Me.GroupBox1.Controls.Add(Me.Label2_6)
        Me.GroupBox1.Controls.Add(Me.Label2_5)
        Me.GroupBox1.Controls.Add(Me.Label2_4)
        Me.GroupBox1.Controls.Add(Me.Label2_3)
        Me.GroupBox1.Controls.Add(Me.Label2_2)
        Me.GroupBox1.Controls.Add(Me.Label2_1)
        Me.GroupBox1.Controls.Add(Me.Label1_20)
        Me.GroupBox1.Controls.Add(Me.Label1_19)
        Me.GroupBox1.Controls.Add(Me.Label1_18)
        Me.GroupBox1.Controls.Add(Me.Label1_17)
        Me.GroupBox1.Controls.Add(Me.Label1_16)
        Me.GroupBox1.Controls.Add(Me.Label1_15)
        Me.GroupBox1.Controls.Add(Me.Label1_14)
        Me.GroupBox1.Controls.Add(Me.Label1_13)
        Me.GroupBox1.Controls.Add(Me.Label1_12)
        Me.GroupBox1.Controls.Add(Me.Label1_11)
        Me.GroupBox1.Controls.Add(Me.Label1_10)
        Me.GroupBox1.Controls.Add(Me.Label1_9)
        Me.GroupBox1.Controls.Add(Me.Label1_8)
        Me.GroupBox1.Controls.Add(Me.Label1_7)
        Me.GroupBox1.Controls.Add(Me.Label1_6)
        Me.GroupBox1.Controls.Add(Me.Label1_5)
        Me.GroupBox1.Controls.Add(Me.Label1_4)
        Me.GroupBox1.Controls.Add(Me.Label1_3)
        Me.GroupBox1.Controls.Add(Me.Label1_2)
        Me.GroupBox1.Controls.Add(Me.Label1_1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(873, 468)
        Me.GroupBox1.TabIndex = 986
        Me.GroupBox1.TabStop = False
        '
        'HScrollBar1_70
        '
        Me.HScrollBar1_70.LargeChange = 1
        Me.HScrollBar1_70.Location = New System.Drawing.Point(792, 325)
        Me.HScrollBar1_70.Maximum = 7
        Me.HScrollBar1_70.Name = "HScrollBar1_70"
        Me.HScrollBar1_70.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_70.TabIndex = 981
        '
        'HScrollBar1_69
        '
        Me.HScrollBar1_69.LargeChange = 1
        Me.HScrollBar1_69.Location = New System.Drawing.Point(792, 304)
        Me.HScrollBar1_69.Maximum = 7
        Me.HScrollBar1_69.Name = "HScrollBar1_69"
        Me.HScrollBar1_69.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_69.TabIndex = 980
        '
        'HScrollBar1_68
        '
        Me.HScrollBar1_68.LargeChange = 1
        Me.HScrollBar1_68.Location = New System.Drawing.Point(792, 283)
        Me.HScrollBar1_68.Maximum = 7
        Me.HScrollBar1_68.Name = "HScrollBar1_68"
        Me.HScrollBar1_68.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_68.TabIndex = 979
        '
        'HScrollBar1_67
        '
        Me.HScrollBar1_67.LargeChange = 1
        Me.HScrollBar1_67.Location = New System.Drawing.Point(792, 264)
        Me.HScrollBar1_67.Maximum = 7
        Me.HScrollBar1_67.Name = "HScrollBar1_67"
        Me.HScrollBar1_67.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_67.TabIndex = 978
        '
        'HScrollBar1_66
        '
        Me.HScrollBar1_66.LargeChange = 1
        Me.HScrollBar1_66.Location = New System.Drawing.Point(792, 244)
        Me.HScrollBar1_66.Maximum = 7
        Me.HScrollBar1_66.Name = "HScrollBar1_66"
        Me.HScrollBar1_66.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_66.TabIndex = 977
        '
        'HScrollBar1_65
        '
        Me.HScrollBar1_65.LargeChange = 1
        Me.HScrollBar1_65.Location = New System.Drawing.Point(792, 223)
        Me.HScrollBar1_65.Maximum = 7
        Me.HScrollBar1_65.Name = "HScrollBar1_65"
        Me.HScrollBar1_65.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_65.TabIndex = 976
        '
        'HScrollBar1_64
        '
        Me.HScrollBar1_64.LargeChange = 1
        Me.HScrollBar1_64.Location = New System.Drawing.Point(792, 202)
        Me.HScrollBar1_64.Maximum = 7
        Me.HScrollBar1_64.Name = "HScrollBar1_64"
        Me.HScrollBar1_64.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_64.TabIndex = 975
        '
        'HScrollBar1_63
        '
        Me.HScrollBar1_63.LargeChange = 1
        Me.HScrollBar1_63.Location = New System.Drawing.Point(792, 181)
        Me.HScrollBar1_63.Maximum = 7
        Me.HScrollBar1_63.Name = "HScrollBar1_63"
        Me.HScrollBar1_63.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_63.TabIndex = 974
        '
        'HScrollBar1_62
        '
        Me.HScrollBar1_62.LargeChange = 1
        Me.HScrollBar1_62.Location = New System.Drawing.Point(792, 160)
        Me.HScrollBar1_62.Maximum = 7
        Me.HScrollBar1_62.Name = "HScrollBar1_62"
        Me.HScrollBar1_62.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_62.TabIndex = 973
        '
        'HScrollBar1_61
        '
        Me.HScrollBar1_61.LargeChange = 1
        Me.HScrollBar1_61.Location = New System.Drawing.Point(792, 139)
        Me.HScrollBar1_61.Maximum = 7
        Me.HScrollBar1_61.Name = "HScrollBar1_61"
        Me.HScrollBar1_61.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_61.TabIndex = 972
        '
        'HScrollBar1_60
        '
        Me.HScrollBar1_60.LargeChange = 1
        Me.HScrollBar1_60.Location = New System.Drawing.Point(571, 439)
        Me.HScrollBar1_60.Maximum = 7
        Me.HScrollBar1_60.Name = "HScrollBar1_60"
        Me.HScrollBar1_60.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_60.TabIndex = 971
        '
        'HScrollBar1_59
        '
        Me.HScrollBar1_59.LargeChange = 1
        Me.HScrollBar1_59.Location = New System.Drawing.Point(571, 418)
        Me.HScrollBar1_59.Maximum = 7
        Me.HScrollBar1_59.Name = "HScrollBar1_59"
        Me.HScrollBar1_59.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_59.TabIndex = 970
        '
        'HScrollBar1_58
        '
        Me.HScrollBar1_58.LargeChange = 1
        Me.HScrollBar1_58.Location = New System.Drawing.Point(571, 399)
        Me.HScrollBar1_58.Maximum = 7
        Me.HScrollBar1_58.Name = "HScrollBar1_58"
        Me.HScrollBar1_58.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_58.TabIndex = 969
        '
        'HScrollBar1_57
        '
        Me.HScrollBar1_57.LargeChange = 1
        Me.HScrollBar1_57.Location = New System.Drawing.Point(571, 379)
        Me.HScrollBar1_57.Maximum = 7
        Me.HScrollBar1_57.Name = "HScrollBar1_57"
        Me.HScrollBar1_57.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_57.TabIndex = 968
        '
        'HScrollBar1_56
        '
        Me.HScrollBar1_56.LargeChange = 1
        Me.HScrollBar1_56.Location = New System.Drawing.Point(571, 358)
        Me.HScrollBar1_56.Maximum = 7
        Me.HScrollBar1_56.Name = "HScrollBar1_56"
        Me.HScrollBar1_56.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_56.TabIndex = 967
        '
        'HScrollBar1_55
        '
        Me.HScrollBar1_55.LargeChange = 1
        Me.HScrollBar1_55.Location = New System.Drawing.Point(571, 337)
        Me.HScrollBar1_55.Maximum = 7
        Me.HScrollBar1_55.Name = "HScrollBar1_55"
        Me.HScrollBar1_55.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_55.TabIndex = 966
        '
        'HScrollBar1_54
        '
        Me.HScrollBar1_54.LargeChange = 1
        Me.HScrollBar1_54.Location = New System.Drawing.Point(571, 316)
        Me.HScrollBar1_54.Maximum = 7
        Me.HScrollBar1_54.Name = "HScrollBar1_54"
        Me.HScrollBar1_54.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_54.TabIndex = 965
        '
        'HScrollBar1_53
        '
        Me.HScrollBar1_53.LargeChange = 1
        Me.HScrollBar1_53.Location = New System.Drawing.Point(571, 295)
        Me.HScrollBar1_53.Maximum = 7
        Me.HScrollBar1_53.Name = "HScrollBar1_53"
        Me.HScrollBar1_53.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_53.TabIndex = 964
        '
        'HScrollBar1_52
        '
        Me.HScrollBar1_52.LargeChange = 1
        Me.HScrollBar1_52.Location = New System.Drawing.Point(571, 274)
        Me.HScrollBar1_52.Maximum = 7
        Me.HScrollBar1_52.Name = "HScrollBar1_52"
        Me.HScrollBar1_52.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_52.TabIndex = 963
        '
        'HScrollBar1_51
        '
        Me.HScrollBar1_51.LargeChange = 1
        Me.HScrollBar1_51.Location = New System.Drawing.Point(571, 253)
        Me.HScrollBar1_51.Maximum = 7
        Me.HScrollBar1_51.Name = "HScrollBar1_51"
        Me.HScrollBar1_51.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_51.TabIndex = 962
        '
        'Label2_70
        '
        Me.Label2_70.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_70.Location = New System.Drawing.Point(738, 325)
        Me.Label2_70.Name = "Label2_70"
        Me.Label2_70.Size = New System.Drawing.Size(51, 21)
        Me.Label2_70.TabIndex = 961
        Me.Label2_70.Text = " "
        Me.Label2_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_69
        '
        Me.Label2_69.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_69.Location = New System.Drawing.Point(738, 304)
        Me.Label2_69.Name = "Label2_69"
        Me.Label2_69.Size = New System.Drawing.Size(51, 21)
        Me.Label2_69.TabIndex = 960
        Me.Label2_69.Text = " "
        Me.Label2_69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_68
        '
        Me.Label2_68.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_68.Location = New System.Drawing.Point(738, 283)
        Me.Label2_68.Name = "Label2_68"
        Me.Label2_68.Size = New System.Drawing.Size(51, 21)
        Me.Label2_68.TabIndex = 959
        Me.Label2_68.Text = " "
        Me.Label2_68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_67
        '
        Me.Label2_67.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_67.Location = New System.Drawing.Point(738, 264)
        Me.Label2_67.Name = "Label2_67"
        Me.Label2_67.Size = New System.Drawing.Size(51, 21)
        Me.Label2_67.TabIndex = 958
        Me.Label2_67.Text = " "
        Me.Label2_67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_66
        '
        Me.Label2_66.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_66.Location = New System.Drawing.Point(738, 244)
        Me.Label2_66.Name = "Label2_66"
        Me.Label2_66.Size = New System.Drawing.Size(51, 21)
        Me.Label2_66.TabIndex = 957
        Me.Label2_66.Text = " "
        Me.Label2_66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_65
        '
        Me.Label2_65.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_65.Location = New System.Drawing.Point(738, 223)
        Me.Label2_65.Name = "Label2_65"
        Me.Label2_65.Size = New System.Drawing.Size(51, 21)
        Me.Label2_65.TabIndex = 956
        Me.Label2_65.Text = " "
        Me.Label2_65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_64
        '
        Me.Label2_64.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_64.Location = New System.Drawing.Point(738, 202)
        Me.Label2_64.Name = "Label2_64"
        Me.Label2_64.Size = New System.Drawing.Size(51, 21)
        Me.Label2_64.TabIndex = 955
        Me.Label2_64.Text = " "
        Me.Label2_64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_63
        '
        Me.Label2_63.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_63.Location = New System.Drawing.Point(738, 181)
        Me.Label2_63.Name = "Label2_63"
        Me.Label2_63.Size = New System.Drawing.Size(51, 21)
        Me.Label2_63.TabIndex = 954
        Me.Label2_63.Text = " "
        Me.Label2_63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_62
        '
        Me.Label2_62.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_62.Location = New System.Drawing.Point(738, 160)
        Me.Label2_62.Name = "Label2_62"
        Me.Label2_62.Size = New System.Drawing.Size(51, 21)
        Me.Label2_62.TabIndex = 953
        Me.Label2_62.Text = " "
        Me.Label2_62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_61
        '
        Me.Label2_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_61.Location = New System.Drawing.Point(738, 139)
        Me.Label2_61.Name = "Label2_61"
        Me.Label2_61.Size = New System.Drawing.Size(51, 21)
        Me.Label2_61.TabIndex = 952
        Me.Label2_61.Text = " "
        Me.Label2_61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_60
        '
        Me.Label2_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_60.Location = New System.Drawing.Point(517, 439)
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
        Me.Label2_59.Location = New System.Drawing.Point(517, 418)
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
        Me.Label2_58.Location = New System.Drawing.Point(517, 399)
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
        Me.Label2_57.Location = New System.Drawing.Point(517, 379)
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
        Me.Label2_56.Location = New System.Drawing.Point(517, 358)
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
        Me.Label2_55.Location = New System.Drawing.Point(517, 337)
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
        Me.Label2_54.Location = New System.Drawing.Point(517, 316)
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
        Me.Label2_53.Location = New System.Drawing.Point(517, 295)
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
        Me.Label2_52.Location = New System.Drawing.Point(517, 274)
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
        Me.Label2_51.Location = New System.Drawing.Point(517, 253)
        Me.Label2_51.Name = "Label2_51"
        Me.Label2_51.Size = New System.Drawing.Size(51, 21)
        Me.Label2_51.TabIndex = 942
        Me.Label2_51.Text = " "
        Me.Label2_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_70
        '
        Me.Label1_70.AutoSize = True
        Me.Label1_70.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_70.Location = New System.Drawing.Point(658, 332)
        Me.Label1_70.Name = "Label1_70"
        Me.Label1_70.Size = New System.Drawing.Size(73, 13)
        Me.Label1_70.TabIndex = 941
        Me.Label1_70.Text = "Selezione 1"
        '
        'Label1_69
        '
        Me.Label1_69.AutoSize = True
        Me.Label1_69.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_69.Location = New System.Drawing.Point(658, 311)
        Me.Label1_69.Name = "Label1_69"
        Me.Label1_69.Size = New System.Drawing.Size(73, 13)
        Me.Label1_69.TabIndex = 940
        Me.Label1_69.Text = "Selezione 1"
        '
        'Label1_68
        '
        Me.Label1_68.AutoSize = True
        Me.Label1_68.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_68.Location = New System.Drawing.Point(658, 290)
        Me.Label1_68.Name = "Label1_68"
        Me.Label1_68.Size = New System.Drawing.Size(73, 13)
        Me.Label1_68.TabIndex = 939
        Me.Label1_68.Text = "Selezione 1"
        '
        'Label1_67
        '
        Me.Label1_67.AutoSize = True
        Me.Label1_67.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_67.Location = New System.Drawing.Point(658, 269)
        Me.Label1_67.Name = "Label1_67"
        Me.Label1_67.Size = New System.Drawing.Size(73, 13)
        Me.Label1_67.TabIndex = 938
        Me.Label1_67.Text = "Selezione 1"
        '
        'Label1_66
        '
        Me.Label1_66.AutoSize = True
        Me.Label1_66.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_66.Location = New System.Drawing.Point(658, 248)
        Me.Label1_66.Name = "Label1_66"
        Me.Label1_66.Size = New System.Drawing.Size(73, 13)
        Me.Label1_66.TabIndex = 937
        Me.Label1_66.Text = "Selezione 1"
        '
        'Label1_65
        '
        Me.Label1_65.AutoSize = True
        Me.Label1_65.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_65.Location = New System.Drawing.Point(658, 227)
        Me.Label1_65.Name = "Label1_65"
        Me.Label1_65.Size = New System.Drawing.Size(73, 13)
        Me.Label1_65.TabIndex = 936
        Me.Label1_65.Text = "Selezione 1"
        '
        'Label1_64
        '
        Me.Label1_64.AutoSize = True
        Me.Label1_64.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_64.Location = New System.Drawing.Point(658, 206)
        Me.Label1_64.Name = "Label1_64"
        Me.Label1_64.Size = New System.Drawing.Size(73, 13)
        Me.Label1_64.TabIndex = 935
        Me.Label1_64.Text = "Selezione 1"
        '
        'Label1_63
        '
        Me.Label1_63.AutoSize = True
        Me.Label1_63.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_63.Location = New System.Drawing.Point(658, 185)
        Me.Label1_63.Name = "Label1_63"
        Me.Label1_63.Size = New System.Drawing.Size(73, 13)
        Me.Label1_63.TabIndex = 934
        Me.Label1_63.Text = "Selezione 1"
        '
        'Label1_62
        '
        Me.Label1_62.AutoSize = True
        Me.Label1_62.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_62.Location = New System.Drawing.Point(658, 164)
        Me.Label1_62.Name = "Label1_62"
        Me.Label1_62.Size = New System.Drawing.Size(73, 13)
        Me.Label1_62.TabIndex = 933
        Me.Label1_62.Text = "Selezione 1"
        '
        'Label1_61
        '
        Me.Label1_61.AutoSize = True
        Me.Label1_61.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_61.Location = New System.Drawing.Point(658, 143)
        Me.Label1_61.Name = "Label1_61"
        Me.Label1_61.Size = New System.Drawing.Size(73, 13)
        Me.Label1_61.TabIndex = 932
        Me.Label1_61.Text = "Selezione 1"
        '
        'Label1_60
        '
        Me.Label1_60.AutoSize = True
        Me.Label1_60.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_60.Location = New System.Drawing.Point(438, 442)
        Me.Label1_60.Name = "Label1_60"
        Me.Label1_60.Size = New System.Drawing.Size(73, 13)
        Me.Label1_60.TabIndex = 931
        Me.Label1_60.Text = "Selezione 1"
        '
        'Label1_59
        '
        Me.Label1_59.AutoSize = True
        Me.Label1_59.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_59.Location = New System.Drawing.Point(437, 421)
        Me.Label1_59.Name = "Label1_59"
        Me.Label1_59.Size = New System.Drawing.Size(73, 13)
        Me.Label1_59.TabIndex = 930
        Me.Label1_59.Text = "Selezione 1"
        '
        'Label1_58
        '
        Me.Label1_58.AutoSize = True
        Me.Label1_58.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_58.Location = New System.Drawing.Point(437, 400)
        Me.Label1_58.Name = "Label1_58"
        Me.Label1_58.Size = New System.Drawing.Size(73, 13)
        Me.Label1_58.TabIndex = 929
        Me.Label1_58.Text = "Selezione 1"
        '
        'Label1_57
        '
        Me.Label1_57.AutoSize = True
        Me.Label1_57.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_57.Location = New System.Drawing.Point(437, 379)
        Me.Label1_57.Name = "Label1_57"
        Me.Label1_57.Size = New System.Drawing.Size(73, 13)
        Me.Label1_57.TabIndex = 928
        Me.Label1_57.Text = "Selezione 1"
        '
        'Label1_56
        '
        Me.Label1_56.AutoSize = True
        Me.Label1_56.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_56.Location = New System.Drawing.Point(437, 358)
        Me.Label1_56.Name = "Label1_56"
        Me.Label1_56.Size = New System.Drawing.Size(73, 13)
        Me.Label1_56.TabIndex = 927
        Me.Label1_56.Text = "Selezione 1"
        '
        'Label1_55
        '
        Me.Label1_55.AutoSize = True
        Me.Label1_55.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_55.Location = New System.Drawing.Point(437, 337)
        Me.Label1_55.Name = "Label1_55"
        Me.Label1_55.Size = New System.Drawing.Size(73, 13)
        Me.Label1_55.TabIndex = 926
        Me.Label1_55.Text = "Selezione 1"
        '
        'Label1_54
        '
        Me.Label1_54.AutoSize = True
        Me.Label1_54.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_54.Location = New System.Drawing.Point(437, 316)
        Me.Label1_54.Name = "Label1_54"
        Me.Label1_54.Size = New System.Drawing.Size(73, 13)
        Me.Label1_54.TabIndex = 925
        Me.Label1_54.Text = "Selezione 1"
        '
        'Label1_53
        '
        Me.Label1_53.AutoSize = True
        Me.Label1_53.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_53.Location = New System.Drawing.Point(437, 295)
        Me.Label1_53.Name = "Label1_53"
        Me.Label1_53.Size = New System.Drawing.Size(73, 13)
        Me.Label1_53.TabIndex = 924
        Me.Label1_53.Text = "Selezione 1"
        '
        'Label1_52
        '
        Me.Label1_52.AutoSize = True
        Me.Label1_52.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_52.Location = New System.Drawing.Point(437, 274)
        Me.Label1_52.Name = "Label1_52"
        Me.Label1_52.Size = New System.Drawing.Size(73, 13)
        Me.Label1_52.TabIndex = 923
        Me.Label1_52.Text = "Selezione 1"
        '
        'Label1_51
        '
        Me.Label1_51.AutoSize = True
        Me.Label1_51.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_51.Location = New System.Drawing.Point(437, 253)
        Me.Label1_51.Name = "Label1_51"
        Me.Label1_51.Size = New System.Drawing.Size(73, 13)
        Me.Label1_51.TabIndex = 922
        Me.Label1_51.Text = "Selezione 1"
        '
        'HScrollBar1_50
        '
        Me.HScrollBar1_50.LargeChange = 1
        Me.HScrollBar1_50.Location = New System.Drawing.Point(570, 202)
        Me.HScrollBar1_50.Maximum = 7
        Me.HScrollBar1_50.Name = "HScrollBar1_50"
        Me.HScrollBar1_50.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_50.TabIndex = 921
        '
        'HScrollBar1_49
        '
        Me.HScrollBar1_49.LargeChange = 1
        Me.HScrollBar1_49.Location = New System.Drawing.Point(570, 183)
        Me.HScrollBar1_49.Maximum = 7
        Me.HScrollBar1_49.Name = "HScrollBar1_49"
        Me.HScrollBar1_49.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_49.TabIndex = 920
        '
        'HScrollBar1_48
        '
        Me.HScrollBar1_48.LargeChange = 1
        Me.HScrollBar1_48.Location = New System.Drawing.Point(570, 162)
        Me.HScrollBar1_48.Maximum = 7
        Me.HScrollBar1_48.Name = "HScrollBar1_48"
        Me.HScrollBar1_48.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_48.TabIndex = 919
        '
        'HScrollBar1_47
        '
        Me.HScrollBar1_47.LargeChange = 1
        Me.HScrollBar1_47.Location = New System.Drawing.Point(570, 140)
        Me.HScrollBar1_47.Maximum = 7
        Me.HScrollBar1_47.Name = "HScrollBar1_47"
        Me.HScrollBar1_47.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_47.TabIndex = 918
        '
        'HScrollBar1_46
        '
        Me.HScrollBar1_46.LargeChange = 1
        Me.HScrollBar1_46.Location = New System.Drawing.Point(570, 118)
        Me.HScrollBar1_46.Maximum = 7
        Me.HScrollBar1_46.Name = "HScrollBar1_46"
        Me.HScrollBar1_46.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_46.TabIndex = 917
        '
        'HScrollBar1_45
        '
        Me.HScrollBar1_45.LargeChange = 1
        Me.HScrollBar1_45.Location = New System.Drawing.Point(570, 97)
        Me.HScrollBar1_45.Maximum = 7
        Me.HScrollBar1_45.Name = "HScrollBar1_45"
        Me.HScrollBar1_45.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_45.TabIndex = 916
        '
        'HScrollBar1_44
        '
        Me.HScrollBar1_44.LargeChange = 1
        Me.HScrollBar1_44.Location = New System.Drawing.Point(570, 76)
        Me.HScrollBar1_44.Maximum = 7
        Me.HScrollBar1_44.Name = "HScrollBar1_44"
        Me.HScrollBar1_44.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_44.TabIndex = 915
        '
        'HScrollBar1_43
        '
        Me.HScrollBar1_43.LargeChange = 1
        Me.HScrollBar1_43.Location = New System.Drawing.Point(570, 54)
        Me.HScrollBar1_43.Maximum = 7
        Me.HScrollBar1_43.Name = "HScrollBar1_43"
        Me.HScrollBar1_43.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_43.TabIndex = 914
        '
        'HScrollBar1_42
        '
        Me.HScrollBar1_42.LargeChange = 1
        Me.HScrollBar1_42.Location = New System.Drawing.Point(570, 34)
        Me.HScrollBar1_42.Maximum = 7
        Me.HScrollBar1_42.Name = "HScrollBar1_42"
        Me.HScrollBar1_42.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_42.TabIndex = 913
        '
        'HScrollBar1_41
        '
        Me.HScrollBar1_41.LargeChange = 1
        Me.HScrollBar1_41.Location = New System.Drawing.Point(570, 13)
        Me.HScrollBar1_41.Maximum = 7
        Me.HScrollBar1_41.Name = "HScrollBar1_41"
        Me.HScrollBar1_41.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_41.TabIndex = 912
        '
        'Label2_50
        '
        Me.Label2_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_50.Location = New System.Drawing.Point(516, 204)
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
        Me.Label2_49.Location = New System.Drawing.Point(516, 182)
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
        Me.Label2_48.Location = New System.Drawing.Point(516, 161)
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
        Me.Label2_47.Location = New System.Drawing.Point(516, 140)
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
        Me.Label2_46.Location = New System.Drawing.Point(516, 118)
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
        Me.Label2_45.Location = New System.Drawing.Point(516, 97)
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
        Me.Label2_44.Location = New System.Drawing.Point(516, 76)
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
        Me.Label2_43.Location = New System.Drawing.Point(516, 55)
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
        Me.Label2_42.Location = New System.Drawing.Point(516, 34)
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
        Me.Label2_41.Location = New System.Drawing.Point(516, 13)
        Me.Label2_41.Name = "Label2_41"
        Me.Label2_41.Size = New System.Drawing.Size(51, 21)
        Me.Label2_41.TabIndex = 902
        Me.Label2_41.Text = " "
        Me.Label2_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_50
        '
        Me.Label1_50.AutoSize = True
        Me.Label1_50.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_50.Location = New System.Drawing.Point(437, 204)
        Me.Label1_50.Name = "Label1_50"
        Me.Label1_50.Size = New System.Drawing.Size(73, 13)
        Me.Label1_50.TabIndex = 901
        Me.Label1_50.Text = "Selezione 1"
        '
        'Label1_49
        '
        Me.Label1_49.AutoSize = True
        Me.Label1_49.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_49.Location = New System.Drawing.Point(437, 183)
        Me.Label1_49.Name = "Label1_49"
        Me.Label1_49.Size = New System.Drawing.Size(73, 13)
        Me.Label1_49.TabIndex = 900
        Me.Label1_49.Text = "Selezione 1"
        '
        'Label1_48
        '
        Me.Label1_48.AutoSize = True
        Me.Label1_48.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_48.Location = New System.Drawing.Point(437, 162)
        Me.Label1_48.Name = "Label1_48"
        Me.Label1_48.Size = New System.Drawing.Size(73, 13)
        Me.Label1_48.TabIndex = 899
        Me.Label1_48.Text = "Selezione 1"
        '
        'Label1_47
        '
        Me.Label1_47.AutoSize = True
        Me.Label1_47.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_47.Location = New System.Drawing.Point(437, 141)
        Me.Label1_47.Name = "Label1_47"
        Me.Label1_47.Size = New System.Drawing.Size(73, 13)
        Me.Label1_47.TabIndex = 898
        Me.Label1_47.Text = "Selezione 1"
        '
        'Label1_46
        '
        Me.Label1_46.AutoSize = True
        Me.Label1_46.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_46.Location = New System.Drawing.Point(437, 120)
        Me.Label1_46.Name = "Label1_46"
        Me.Label1_46.Size = New System.Drawing.Size(73, 13)
        Me.Label1_46.TabIndex = 897
        Me.Label1_46.Text = "Selezione 1"
        '
        'Label1_45
        '
        Me.Label1_45.AutoSize = True
        Me.Label1_45.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_45.Location = New System.Drawing.Point(437, 99)
        Me.Label1_45.Name = "Label1_45"
        Me.Label1_45.Size = New System.Drawing.Size(73, 13)
        Me.Label1_45.TabIndex = 896
        Me.Label1_45.Text = "Selezione 1"
        '
        'Label1_44
        '
        Me.Label1_44.AutoSize = True
        Me.Label1_44.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_44.Location = New System.Drawing.Point(437, 78)
        Me.Label1_44.Name = "Label1_44"
        Me.Label1_44.Size = New System.Drawing.Size(73, 13)
        Me.Label1_44.TabIndex = 895
        Me.Label1_44.Text = "Selezione 1"
        '
        'Label1_43
        '
        Me.Label1_43.AutoSize = True
        Me.Label1_43.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_43.Location = New System.Drawing.Point(437, 57)
        Me.Label1_43.Name = "Label1_43"
        Me.Label1_43.Size = New System.Drawing.Size(73, 13)
        Me.Label1_43.TabIndex = 894
        Me.Label1_43.Text = "Selezione 1"
        '
        'Label1_42
        '
        Me.Label1_42.AutoSize = True
        Me.Label1_42.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_42.Location = New System.Drawing.Point(437, 36)
        Me.Label1_42.Name = "Label1_42"
        Me.Label1_42.Size = New System.Drawing.Size(73, 13)
        Me.Label1_42.TabIndex = 893
        Me.Label1_42.Text = "Selezione 1"
        '
        'Label1_41
        '
        Me.Label1_41.AutoSize = True
        Me.Label1_41.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_41.Location = New System.Drawing.Point(438, 15)
        Me.Label1_41.Name = "Label1_41"
        Me.Label1_41.Size = New System.Drawing.Size(73, 13)
        Me.Label1_41.TabIndex = 892
        Me.Label1_41.Text = "Selezione 1"
        '
        'HScrollBar1_40
        '
        Me.HScrollBar1_40.LargeChange = 1
        Me.HScrollBar1_40.Location = New System.Drawing.Point(351, 439)
        Me.HScrollBar1_40.Maximum = 7
        Me.HScrollBar1_40.Name = "HScrollBar1_40"
        Me.HScrollBar1_40.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_40.TabIndex = 891
        '
        'HScrollBar1_39
        '
        Me.HScrollBar1_39.LargeChange = 1
        Me.HScrollBar1_39.Location = New System.Drawing.Point(351, 418)
        Me.HScrollBar1_39.Maximum = 7
        Me.HScrollBar1_39.Name = "HScrollBar1_39"
        Me.HScrollBar1_39.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_39.TabIndex = 890
        '
        'HScrollBar1_38
        '
        Me.HScrollBar1_38.LargeChange = 1
        Me.HScrollBar1_38.Location = New System.Drawing.Point(351, 399)
        Me.HScrollBar1_38.Maximum = 7
        Me.HScrollBar1_38.Name = "HScrollBar1_38"
        Me.HScrollBar1_38.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_38.TabIndex = 889
        '
        'HScrollBar1_37
        '
        Me.HScrollBar1_37.LargeChange = 1
        Me.HScrollBar1_37.Location = New System.Drawing.Point(351, 379)
        Me.HScrollBar1_37.Maximum = 7
        Me.HScrollBar1_37.Name = "HScrollBar1_37"
        Me.HScrollBar1_37.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_37.TabIndex = 888
        '
        'HScrollBar1_36
        '
        Me.HScrollBar1_36.LargeChange = 1
        Me.HScrollBar1_36.Location = New System.Drawing.Point(351, 358)
        Me.HScrollBar1_36.Maximum = 7
        Me.HScrollBar1_36.Name = "HScrollBar1_36"
        Me.HScrollBar1_36.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_36.TabIndex = 887
        '
        'HScrollBar1_35
        '
        Me.HScrollBar1_35.LargeChange = 1
        Me.HScrollBar1_35.Location = New System.Drawing.Point(351, 337)
        Me.HScrollBar1_35.Maximum = 7
        Me.HScrollBar1_35.Name = "HScrollBar1_35"
        Me.HScrollBar1_35.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_35.TabIndex = 886
        '
        'HScrollBar1_34
        '
        Me.HScrollBar1_34.LargeChange = 1
        Me.HScrollBar1_34.Location = New System.Drawing.Point(351, 316)
        Me.HScrollBar1_34.Maximum = 7
        Me.HScrollBar1_34.Name = "HScrollBar1_34"
        Me.HScrollBar1_34.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_34.TabIndex = 885
        '
        'HScrollBar1_33
        '
        Me.HScrollBar1_33.LargeChange = 1
        Me.HScrollBar1_33.Location = New System.Drawing.Point(351, 295)
        Me.HScrollBar1_33.Maximum = 7
        Me.HScrollBar1_33.Name = "HScrollBar1_33"
        Me.HScrollBar1_33.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_33.TabIndex = 884
        '
        'HScrollBar1_32
        '
        Me.HScrollBar1_32.LargeChange = 1
        Me.HScrollBar1_32.Location = New System.Drawing.Point(351, 274)
        Me.HScrollBar1_32.Maximum = 7
        Me.HScrollBar1_32.Name = "HScrollBar1_32"
        Me.HScrollBar1_32.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_32.TabIndex = 883
        '
        'HScrollBar1_31
        '
        Me.HScrollBar1_31.LargeChange = 1
        Me.HScrollBar1_31.Location = New System.Drawing.Point(351, 252)
        Me.HScrollBar1_31.Maximum = 7
        Me.HScrollBar1_31.Name = "HScrollBar1_31"
        Me.HScrollBar1_31.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_31.TabIndex = 882
        '
        'HScrollBar1_30
        '
        Me.HScrollBar1_30.LargeChange = 1
        Me.HScrollBar1_30.Location = New System.Drawing.Point(351, 202)
        Me.HScrollBar1_30.Maximum = 7
        Me.HScrollBar1_30.Name = "HScrollBar1_30"
        Me.HScrollBar1_30.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_30.TabIndex = 881
        '
        'HScrollBar1_29
        '
        Me.HScrollBar1_29.LargeChange = 1
        Me.HScrollBar1_29.Location = New System.Drawing.Point(351, 183)
        Me.HScrollBar1_29.Maximum = 7
        Me.HScrollBar1_29.Name = "HScrollBar1_29"
        Me.HScrollBar1_29.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_29.TabIndex = 880
        '
        'HScrollBar1_28
        '
        Me.HScrollBar1_28.LargeChange = 1
        Me.HScrollBar1_28.Location = New System.Drawing.Point(351, 162)
        Me.HScrollBar1_28.Maximum = 7
        Me.HScrollBar1_28.Name = "HScrollBar1_28"
        Me.HScrollBar1_28.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_28.TabIndex = 879
        '
        'HScrollBar1_27
        '
        Me.HScrollBar1_27.LargeChange = 1
        Me.HScrollBar1_27.Location = New System.Drawing.Point(351, 140)
        Me.HScrollBar1_27.Maximum = 7
        Me.HScrollBar1_27.Name = "HScrollBar1_27"
        Me.HScrollBar1_27.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_27.TabIndex = 878
        '
        'HScrollBar1_26
        '
        Me.HScrollBar1_26.LargeChange = 1
        Me.HScrollBar1_26.Location = New System.Drawing.Point(351, 118)
        Me.HScrollBar1_26.Maximum = 7
        Me.HScrollBar1_26.Name = "HScrollBar1_26"
        Me.HScrollBar1_26.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_26.TabIndex = 877
        '
        'HScrollBar1_25
        '
        Me.HScrollBar1_25.LargeChange = 1
        Me.HScrollBar1_25.Location = New System.Drawing.Point(351, 97)
        Me.HScrollBar1_25.Maximum = 7
        Me.HScrollBar1_25.Name = "HScrollBar1_25"
        Me.HScrollBar1_25.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_25.TabIndex = 876
        '
        'HScrollBar1_24
        '
        Me.HScrollBar1_24.LargeChange = 1
        Me.HScrollBar1_24.Location = New System.Drawing.Point(351, 76)
        Me.HScrollBar1_24.Maximum = 7
        Me.HScrollBar1_24.Name = "HScrollBar1_24"
        Me.HScrollBar1_24.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_24.TabIndex = 875
        '
        'HScrollBar1_23
        '
        Me.HScrollBar1_23.LargeChange = 1
        Me.HScrollBar1_23.Location = New System.Drawing.Point(351, 54)
        Me.HScrollBar1_23.Maximum = 7
        Me.HScrollBar1_23.Name = "HScrollBar1_23"
        Me.HScrollBar1_23.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_23.TabIndex = 874
        '
        'HScrollBar1_22
        '
        Me.HScrollBar1_22.LargeChange = 1
        Me.HScrollBar1_22.Location = New System.Drawing.Point(351, 34)
        Me.HScrollBar1_22.Maximum = 7
        Me.HScrollBar1_22.Name = "HScrollBar1_22"
        Me.HScrollBar1_22.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_22.TabIndex = 873
        '
        'HScrollBar1_21
        '
        Me.HScrollBar1_21.LargeChange = 1
        Me.HScrollBar1_21.Location = New System.Drawing.Point(351, 13)
        Me.HScrollBar1_21.Maximum = 7
        Me.HScrollBar1_21.Name = "HScrollBar1_21"
        Me.HScrollBar1_21.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_21.TabIndex = 872
        '
        'Label2_40
        '
        Me.Label2_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_40.Location = New System.Drawing.Point(297, 439)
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
        Me.Label2_39.Location = New System.Drawing.Point(297, 418)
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
        Me.Label2_38.Location = New System.Drawing.Point(297, 399)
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
        Me.Label2_37.Location = New System.Drawing.Point(297, 379)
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
        Me.Label2_36.Location = New System.Drawing.Point(297, 358)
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
        Me.Label2_35.Location = New System.Drawing.Point(297, 337)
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
        Me.Label2_34.Location = New System.Drawing.Point(297, 316)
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
        Me.Label2_33.Location = New System.Drawing.Point(297, 295)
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
        Me.Label2_32.Location = New System.Drawing.Point(297, 274)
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
        Me.Label2_31.Location = New System.Drawing.Point(297, 252)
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
        Me.Label2_30.Location = New System.Drawing.Point(297, 204)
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
        Me.Label2_29.Location = New System.Drawing.Point(297, 182)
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
        Me.Label2_28.Location = New System.Drawing.Point(297, 161)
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
        Me.Label2_27.Location = New System.Drawing.Point(297, 140)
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
        Me.Label2_26.Location = New System.Drawing.Point(297, 118)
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
        Me.Label2_25.Location = New System.Drawing.Point(297, 97)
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
        Me.Label2_24.Location = New System.Drawing.Point(297, 76)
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
        Me.Label2_23.Location = New System.Drawing.Point(297, 55)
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
        Me.Label2_22.Location = New System.Drawing.Point(297, 34)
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
        Me.Label2_21.Location = New System.Drawing.Point(297, 13)
        Me.Label2_21.Name = "Label2_21"
        Me.Label2_21.Size = New System.Drawing.Size(51, 21)
        Me.Label2_21.TabIndex = 852
        Me.Label2_21.Text = " "
        Me.Label2_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_40
        '
        Me.Label1_40.AutoSize = True
        Me.Label1_40.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_40.Location = New System.Drawing.Point(218, 442)
        Me.Label1_40.Name = "Label1_40"
        Me.Label1_40.Size = New System.Drawing.Size(73, 13)
        Me.Label1_40.TabIndex = 851
        Me.Label1_40.Text = "Selezione 1"
        '
        'Label1_39
        '
        Me.Label1_39.AutoSize = True
        Me.Label1_39.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_39.Location = New System.Drawing.Point(218, 421)
        Me.Label1_39.Name = "Label1_39"
        Me.Label1_39.Size = New System.Drawing.Size(73, 13)
        Me.Label1_39.TabIndex = 850
        Me.Label1_39.Text = "Selezione 1"
        '
        'Label1_38
        '
        Me.Label1_38.AutoSize = True
        Me.Label1_38.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_38.Location = New System.Drawing.Point(218, 400)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.Size = New System.Drawing.Size(73, 13)
        Me.Label1_38.TabIndex = 849
        Me.Label1_38.Text = "Selezione 1"
        '
        'Label1_37
        '
        Me.Label1_37.AutoSize = True
        Me.Label1_37.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_37.Location = New System.Drawing.Point(218, 379)
        Me.Label1_37.Name = "Label1_37"
        Me.Label1_37.Size = New System.Drawing.Size(73, 13)
        Me.Label1_37.TabIndex = 848
        Me.Label1_37.Text = "Selezione 1"
        '
        'Label1_36
        '
        Me.Label1_36.AutoSize = True
        Me.Label1_36.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_36.Location = New System.Drawing.Point(218, 358)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.Size = New System.Drawing.Size(73, 13)
        Me.Label1_36.TabIndex = 847
        Me.Label1_36.Text = "Selezione 1"
        '
        'Label1_35
        '
        Me.Label1_35.AutoSize = True
        Me.Label1_35.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_35.Location = New System.Drawing.Point(218, 337)
        Me.Label1_35.Name = "Label1_35"
        Me.Label1_35.Size = New System.Drawing.Size(73, 13)
        Me.Label1_35.TabIndex = 846
        Me.Label1_35.Text = "Selezione 1"
        '
        'Label1_34
        '
        Me.Label1_34.AutoSize = True
        Me.Label1_34.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_34.Location = New System.Drawing.Point(218, 316)
        Me.Label1_34.Name = "Label1_34"
        Me.Label1_34.Size = New System.Drawing.Size(73, 13)
        Me.Label1_34.TabIndex = 845
        Me.Label1_34.Text = "Selezione 1"
        '
        'Label1_33
        '
        Me.Label1_33.AutoSize = True
        Me.Label1_33.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_33.Location = New System.Drawing.Point(218, 295)
        Me.Label1_33.Name = "Label1_33"
        Me.Label1_33.Size = New System.Drawing.Size(73, 13)
        Me.Label1_33.TabIndex = 844
        Me.Label1_33.Text = "Selezione 1"
        '
        'Label1_32
        '
        Me.Label1_32.AutoSize = True
        Me.Label1_32.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_32.Location = New System.Drawing.Point(218, 274)
        Me.Label1_32.Name = "Label1_32"
        Me.Label1_32.Size = New System.Drawing.Size(73, 13)
        Me.Label1_32.TabIndex = 843
        Me.Label1_32.Text = "Selezione 1"
        '
        'Label1_31
        '
        Me.Label1_31.AutoSize = True
        Me.Label1_31.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_31.Location = New System.Drawing.Point(218, 253)
        Me.Label1_31.Name = "Label1_31"
        Me.Label1_31.Size = New System.Drawing.Size(73, 13)
        Me.Label1_31.TabIndex = 842
        Me.Label1_31.Text = "Selezione 1"
        '
        'Label1_30
        '
        Me.Label1_30.AutoSize = True
        Me.Label1_30.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_30.Location = New System.Drawing.Point(218, 204)
        Me.Label1_30.Name = "Label1_30"
        Me.Label1_30.Size = New System.Drawing.Size(73, 13)
        Me.Label1_30.TabIndex = 841
        Me.Label1_30.Text = "Selezione 1"
        '
        'Label1_29
        '
        Me.Label1_29.AutoSize = True
        Me.Label1_29.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_29.Location = New System.Drawing.Point(218, 183)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.Size = New System.Drawing.Size(73, 13)
        Me.Label1_29.TabIndex = 840
        Me.Label1_29.Text = "Selezione 1"
        '
        'Label1_28
        '
        Me.Label1_28.AutoSize = True
        Me.Label1_28.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_28.Location = New System.Drawing.Point(218, 162)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.Size = New System.Drawing.Size(73, 13)
        Me.Label1_28.TabIndex = 839
        Me.Label1_28.Text = "Selezione 1"
        '
        'Label1_27
        '
        Me.Label1_27.AutoSize = True
        Me.Label1_27.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_27.Location = New System.Drawing.Point(218, 141)
        Me.Label1_27.Name = "Label1_27"
        Me.Label1_27.Size = New System.Drawing.Size(73, 13)
        Me.Label1_27.TabIndex = 838
        Me.Label1_27.Text = "Selezione 1"
        '
        'Label1_26
        '
        Me.Label1_26.AutoSize = True
        Me.Label1_26.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_26.Location = New System.Drawing.Point(218, 120)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.Size = New System.Drawing.Size(73, 13)
        Me.Label1_26.TabIndex = 837
        Me.Label1_26.Text = "Selezione 1"
        '
        'Label1_25
        '
        Me.Label1_25.AutoSize = True
        Me.Label1_25.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_25.Location = New System.Drawing.Point(218, 99)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.Size = New System.Drawing.Size(73, 13)
        Me.Label1_25.TabIndex = 836
        Me.Label1_25.Text = "Selezione 1"
        '
        'Label1_24
        '
        Me.Label1_24.AutoSize = True
        Me.Label1_24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_24.Location = New System.Drawing.Point(218, 78)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.Size = New System.Drawing.Size(73, 13)
        Me.Label1_24.TabIndex = 835
        Me.Label1_24.Text = "Selezione 1"
        '
        'Label1_23
        '
        Me.Label1_23.AutoSize = True
        Me.Label1_23.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_23.Location = New System.Drawing.Point(218, 57)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.Size = New System.Drawing.Size(73, 13)
        Me.Label1_23.TabIndex = 834
        Me.Label1_23.Text = "Selezione 1"
        '
        'Label1_22
        '
        Me.Label1_22.AutoSize = True
        Me.Label1_22.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_22.Location = New System.Drawing.Point(218, 36)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.Size = New System.Drawing.Size(73, 13)
        Me.Label1_22.TabIndex = 833
        Me.Label1_22.Text = "Selezione 1"
        '
        'Label1_21
        '
        Me.Label1_21.AutoSize = True
        Me.Label1_21.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_21.Location = New System.Drawing.Point(218, 15)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.Size = New System.Drawing.Size(73, 13)
        Me.Label1_21.TabIndex = 832
        Me.Label1_21.Text = "Selezione 1"
        '
        'HScrollBar1_20
        '
        Me.HScrollBar1_20.LargeChange = 1
        Me.HScrollBar1_20.Location = New System.Drawing.Point(136, 439)
        Me.HScrollBar1_20.Maximum = 7
        Me.HScrollBar1_20.Name = "HScrollBar1_20"
        Me.HScrollBar1_20.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_20.TabIndex = 831
        '
        'HScrollBar1_19
        '
        Me.HScrollBar1_19.LargeChange = 1
        Me.HScrollBar1_19.Location = New System.Drawing.Point(136, 418)
        Me.HScrollBar1_19.Maximum = 7
        Me.HScrollBar1_19.Name = "HScrollBar1_19"
        Me.HScrollBar1_19.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_19.TabIndex = 830
        '
        'HScrollBar1_18
        '
        Me.HScrollBar1_18.LargeChange = 1
        Me.HScrollBar1_18.Location = New System.Drawing.Point(136, 397)
        Me.HScrollBar1_18.Maximum = 7
        Me.HScrollBar1_18.Name = "HScrollBar1_18"
        Me.HScrollBar1_18.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_18.TabIndex = 829
        '
        'HScrollBar1_17
        '
        Me.HScrollBar1_17.LargeChange = 1
        Me.HScrollBar1_17.Location = New System.Drawing.Point(136, 375)
        Me.HScrollBar1_17.Maximum = 7
        Me.HScrollBar1_17.Name = "HScrollBar1_17"
        Me.HScrollBar1_17.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_17.TabIndex = 828
        '
        'HScrollBar1_16
        '
        Me.HScrollBar1_16.LargeChange = 1
        Me.HScrollBar1_16.Location = New System.Drawing.Point(136, 354)
        Me.HScrollBar1_16.Maximum = 7
        Me.HScrollBar1_16.Name = "HScrollBar1_16"
        Me.HScrollBar1_16.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_16.TabIndex = 827
        '
        'HScrollBar1_15
        '
        Me.HScrollBar1_15.LargeChange = 1
        Me.HScrollBar1_15.Location = New System.Drawing.Point(136, 333)
        Me.HScrollBar1_15.Maximum = 7
        Me.HScrollBar1_15.Name = "HScrollBar1_15"
        Me.HScrollBar1_15.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_15.TabIndex = 826
        '
        'HScrollBar1_14
        '
        Me.HScrollBar1_14.LargeChange = 1
        Me.HScrollBar1_14.Location = New System.Drawing.Point(136, 312)
        Me.HScrollBar1_14.Maximum = 7
        Me.HScrollBar1_14.Name = "HScrollBar1_14"
        Me.HScrollBar1_14.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_14.TabIndex = 825
        '
        'HScrollBar1_13
        '
        Me.HScrollBar1_13.LargeChange = 1
        Me.HScrollBar1_13.Location = New System.Drawing.Point(136, 291)
        Me.HScrollBar1_13.Maximum = 7
        Me.HScrollBar1_13.Name = "HScrollBar1_13"
        Me.HScrollBar1_13.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_13.TabIndex = 824
        '
        'HScrollBar1_12
        '
        Me.HScrollBar1_12.LargeChange = 1
        Me.HScrollBar1_12.Location = New System.Drawing.Point(136, 270)
        Me.HScrollBar1_12.Maximum = 7
        Me.HScrollBar1_12.Name = "HScrollBar1_12"
        Me.HScrollBar1_12.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_12.TabIndex = 823
        '
        'HScrollBar1_11
        '
        Me.HScrollBar1_11.LargeChange = 1
        Me.HScrollBar1_11.Location = New System.Drawing.Point(136, 249)
        Me.HScrollBar1_11.Maximum = 7
        Me.HScrollBar1_11.Name = "HScrollBar1_11"
        Me.HScrollBar1_11.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_11.TabIndex = 822
        '
        'HScrollBar1_10
        '
        Me.HScrollBar1_10.LargeChange = 1
        Me.HScrollBar1_10.Location = New System.Drawing.Point(136, 202)
        Me.HScrollBar1_10.Maximum = 7
        Me.HScrollBar1_10.Name = "HScrollBar1_10"
        Me.HScrollBar1_10.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_10.TabIndex = 821
        '
        'HScrollBar1_9
        '
        Me.HScrollBar1_9.LargeChange = 1
        Me.HScrollBar1_9.Location = New System.Drawing.Point(136, 183)
        Me.HScrollBar1_9.Maximum = 7
        Me.HScrollBar1_9.Name = "HScrollBar1_9"
        Me.HScrollBar1_9.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_9.TabIndex = 820
        '
        'HScrollBar1_8
        '
        Me.HScrollBar1_8.LargeChange = 1
        Me.HScrollBar1_8.Location = New System.Drawing.Point(136, 162)
        Me.HScrollBar1_8.Maximum = 7
        Me.HScrollBar1_8.Name = "HScrollBar1_8"
        Me.HScrollBar1_8.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_8.TabIndex = 819
        '
        'HScrollBar1_7
        '
        Me.HScrollBar1_7.LargeChange = 1
        Me.HScrollBar1_7.Location = New System.Drawing.Point(136, 140)
        Me.HScrollBar1_7.Maximum = 7
        Me.HScrollBar1_7.Name = "HScrollBar1_7"
        Me.HScrollBar1_7.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_7.TabIndex = 818
        '
        'HScrollBar1_6
        '
        Me.HScrollBar1_6.LargeChange = 1
        Me.HScrollBar1_6.Location = New System.Drawing.Point(136, 118)
        Me.HScrollBar1_6.Maximum = 7
        Me.HScrollBar1_6.Name = "HScrollBar1_6"
        Me.HScrollBar1_6.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_6.TabIndex = 817
        '
        'HScrollBar1_5
        '
        Me.HScrollBar1_5.LargeChange = 1
        Me.HScrollBar1_5.Location = New System.Drawing.Point(136, 97)
        Me.HScrollBar1_5.Maximum = 7
        Me.HScrollBar1_5.Name = "HScrollBar1_5"
        Me.HScrollBar1_5.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_5.TabIndex = 816
        '
        'HScrollBar1_4
        '
        Me.HScrollBar1_4.LargeChange = 1
        Me.HScrollBar1_4.Location = New System.Drawing.Point(136, 76)
        Me.HScrollBar1_4.Maximum = 7
        Me.HScrollBar1_4.Name = "HScrollBar1_4"
        Me.HScrollBar1_4.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_4.TabIndex = 815
        '
        'HScrollBar1_3
        '
        Me.HScrollBar1_3.LargeChange = 1
        Me.HScrollBar1_3.Location = New System.Drawing.Point(136, 54)
        Me.HScrollBar1_3.Maximum = 7
        Me.HScrollBar1_3.Name = "HScrollBar1_3"
        Me.HScrollBar1_3.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_3.TabIndex = 814
        '
        'HScrollBar1_2
        '
        Me.HScrollBar1_2.LargeChange = 1
        Me.HScrollBar1_2.Location = New System.Drawing.Point(136, 34)
        Me.HScrollBar1_2.Maximum = 7
        Me.HScrollBar1_2.Name = "HScrollBar1_2"
        Me.HScrollBar1_2.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_2.TabIndex = 813
        '
        'HScrollBar1_1
        '
        Me.HScrollBar1_1.LargeChange = 1
        Me.HScrollBar1_1.Location = New System.Drawing.Point(136, 13)
        Me.HScrollBar1_1.Maximum = 7
        Me.HScrollBar1_1.Name = "HScrollBar1_1"
        Me.HScrollBar1_1.Size = New System.Drawing.Size(71, 21)
        Me.HScrollBar1_1.TabIndex = 812
        '
        'Label2_20
        '
        Me.Label2_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2_20.Location = New System.Drawing.Point(82, 439)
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
        Me.Label2_19.Location = New System.Drawing.Point(82, 418)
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
        Me.Label2_18.Location = New System.Drawing.Point(82, 397)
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
        Me.Label2_17.Location = New System.Drawing.Point(82, 375)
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
        Me.Label2_16.Location = New System.Drawing.Point(82, 354)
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
        Me.Label2_15.Location = New System.Drawing.Point(82, 333)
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
        Me.Label2_14.Location = New System.Drawing.Point(82, 312)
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
        Me.Label2_13.Location = New System.Drawing.Point(82, 291)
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
        Me.Label2_12.Location = New System.Drawing.Point(82, 270)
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
        Me.Label2_11.Location = New System.Drawing.Point(82, 249)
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
        Me.Label2_10.Location = New System.Drawing.Point(82, 204)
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
        Me.Label2_9.Location = New System.Drawing.Point(82, 182)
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
        Me.Label2_8.Location = New System.Drawing.Point(82, 161)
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
        Me.Label2_7.Location = New System.Drawing.Point(82, 140)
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
        Me.Label2_6.Location = New System.Drawing.Point(82, 118)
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
        Me.Label2_5.Location = New System.Drawing.Point(82, 97)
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
        Me.Label2_4.Location = New System.Drawing.Point(82, 76)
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
        Me.Label2_3.Location = New System.Drawing.Point(82, 55)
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
        Me.Label2_2.Location = New System.Drawing.Point(82, 34)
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
        Me.Label2_1.Location = New System.Drawing.Point(82, 13)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(51, 21)
        Me.Label2_1.TabIndex = 792
        Me.Label2_1.Text = " "
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_20
        '
        Me.Label1_20.AutoSize = True
        Me.Label1_20.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_20.Location = New System.Drawing.Point(2, 442)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.Size = New System.Drawing.Size(73, 13)
        Me.Label1_20.TabIndex = 791
        Me.Label1_20.Text = "Selezione 1"
        '
        'Label1_19
        '
        Me.Label1_19.AutoSize = True
        Me.Label1_19.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_19.Location = New System.Drawing.Point(2, 421)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.Size = New System.Drawing.Size(73, 13)
        Me.Label1_19.TabIndex = 790
        Me.Label1_19.Text = "Selezione 1"
        '
        'Label1_18
        '
        Me.Label1_18.AutoSize = True
        Me.Label1_18.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_18.Location = New System.Drawing.Point(2, 400)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.Size = New System.Drawing.Size(73, 13)
        Me.Label1_18.TabIndex = 789
        Me.Label1_18.Text = "Selezione 1"
        '
        'Label1_17
        '
        Me.Label1_17.AutoSize = True
        Me.Label1_17.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_17.Location = New System.Drawing.Point(2, 379)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.Size = New System.Drawing.Size(73, 13)
        Me.Label1_17.TabIndex = 788
        Me.Label1_17.Text = "Selezione 1"
        '
        'Label1_16
        '
        Me.Label1_16.AutoSize = True
        Me.Label1_16.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_16.Location = New System.Drawing.Point(2, 358)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(73, 13)
        Me.Label1_16.TabIndex = 787
        Me.Label1_16.Text = "Selezione 1"
        '
        'Label1_15
        '
        Me.Label1_15.AutoSize = True
        Me.Label1_15.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_15.Location = New System.Drawing.Point(2, 337)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(73, 13)
        Me.Label1_15.TabIndex = 786
        Me.Label1_15.Text = "Selezione 1"
        '
        'Label1_14
        '
        Me.Label1_14.AutoSize = True
        Me.Label1_14.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_14.Location = New System.Drawing.Point(2, 316)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(73, 13)
        Me.Label1_14.TabIndex = 785
        Me.Label1_14.Text = "Selezione 1"
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_13.Location = New System.Drawing.Point(2, 295)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(73, 13)
        Me.Label1_13.TabIndex = 784
        Me.Label1_13.Text = "Selezione 1"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_12.Location = New System.Drawing.Point(2, 274)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(73, 13)
        Me.Label1_12.TabIndex = 783
        Me.Label1_12.Text = "Selezione 1"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_11.Location = New System.Drawing.Point(2, 253)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(73, 13)
        Me.Label1_11.TabIndex = 782
        Me.Label1_11.Text = "Selezione 1"
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_10.Location = New System.Drawing.Point(3, 204)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(73, 13)
        Me.Label1_10.TabIndex = 781
        Me.Label1_10.Text = "Selezione 1"
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_9.Location = New System.Drawing.Point(3, 183)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(73, 13)
        Me.Label1_9.TabIndex = 780
        Me.Label1_9.Text = "Selezione 1"
        '
        'Label1_8
        '
        Me.Label1_8.AutoSize = True
        Me.Label1_8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_8.Location = New System.Drawing.Point(3, 162)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(73, 13)
        Me.Label1_8.TabIndex = 779
        Me.Label1_8.Text = "Selezione 1"
        '
        'Label1_7
        '
        Me.Label1_7.AutoSize = True
        Me.Label1_7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_7.Location = New System.Drawing.Point(3, 141)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(73, 13)
        Me.Label1_7.TabIndex = 778
        Me.Label1_7.Text = "Selezione 1"
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_6.Location = New System.Drawing.Point(2, 120)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(73, 13)
        Me.Label1_6.TabIndex = 777
        Me.Label1_6.Text = "Selezione 1"
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_5.Location = New System.Drawing.Point(3, 99)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(73, 13)
        Me.Label1_5.TabIndex = 776
        Me.Label1_5.Text = "Selezione 1"
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_4.Location = New System.Drawing.Point(2, 78)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(73, 13)
        Me.Label1_4.TabIndex = 775
        Me.Label1_4.Text = "Selezione 1"
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_3.Location = New System.Drawing.Point(3, 57)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(73, 13)
        Me.Label1_3.TabIndex = 774
        Me.Label1_3.Text = "Selezione 1"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_2.Location = New System.Drawing.Point(3, 36)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(73, 13)
        Me.Label1_2.TabIndex = 773
        Me.Label1_2.Text = "Selezione 1"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1_1.Location = New System.Drawing.Point(3, 15)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(73, 13)
        Me.Label1_1.TabIndex = 772
        Me.Label1_1.Text = "Selezione 1"
        '
        'frmItemNumber3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 482)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Slabel0)
        Me.Controls.Add(Me.Slabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(9, 8)
        Me.MaximizeBox = False
        Me.Name = "frmItemNumber3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item Number - Slave 3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
