Imports AxisDigitalLibrary
Partial Public Class FrmDosi
    Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Slabel1 = New System.Windows.Forms.Label
        Me.Slabel0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4_60 = New System.Windows.Forms.Label
        Me.Label4_39 = New System.Windows.Forms.Label
        Me.Label4_59 = New System.Windows.Forms.Label
        Me.Label4_45 = New System.Windows.Forms.Label
        Me.Label4_57 = New System.Windows.Forms.Label
        Me.Label4_44 = New System.Windows.Forms.Label
        Me.Label4_58 = New System.Windows.Forms.Label
        Me.Label4_43 = New System.Windows.Forms.Label
        Me.Label4_56 = New System.Windows.Forms.Label
        Me.Label4_42 = New System.Windows.Forms.Label
        Me.Label4_55 = New System.Windows.Forms.Label
        Me.Label4_41 = New System.Windows.Forms.Label
        Me.Label4_54 = New System.Windows.Forms.Label
        Me.Label4_40 = New System.Windows.Forms.Label
        Me.Label4_53 = New System.Windows.Forms.Label
        Me.Label4_38 = New System.Windows.Forms.Label
        Me.Label4_52 = New System.Windows.Forms.Label
        Me.Label4_37 = New System.Windows.Forms.Label
        Me.Label4_51 = New System.Windows.Forms.Label
        Me.Label4_36 = New System.Windows.Forms.Label
        Me.Label4_50 = New System.Windows.Forms.Label
        Me.Label4_34 = New System.Windows.Forms.Label
        Me.Label4_49 = New System.Windows.Forms.Label
        Me.Label4_35 = New System.Windows.Forms.Label
        Me.Label4_48 = New System.Windows.Forms.Label
        Me.Label4_33 = New System.Windows.Forms.Label
        Me.Label4_47 = New System.Windows.Forms.Label
        Me.Label4_32 = New System.Windows.Forms.Label
        Me.Label4_46 = New System.Windows.Forms.Label
        Me.Label4_31 = New System.Windows.Forms.Label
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.HScrollBar7_5 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar7_4 = New System.Windows.Forms.HScrollBar
        Me.Label3_33 = New System.Windows.Forms.Label
        Me.TextBox7_5 = New System.Windows.Forms.TextBox
        Me.TextBox7_4 = New System.Windows.Forms.TextBox
        Me.Label3_20 = New System.Windows.Forms.Label
        Me.Label3_19 = New System.Windows.Forms.Label
        Me.Label3_18 = New System.Windows.Forms.Label
        Me.HScrollBar7_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox7_1 = New System.Windows.Forms.TextBox
        Me.Label3_17 = New System.Windows.Forms.Label
        Me.HScrollBar7_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox7_0 = New System.Windows.Forms.TextBox
        Me.Label3_16 = New System.Windows.Forms.Label
        Me.Label3_15 = New System.Windows.Forms.Label
        Me.Label3_14 = New System.Windows.Forms.Label
        Me.Label3_13 = New System.Windows.Forms.Label
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HScrollBar3_17 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_17 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_16 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_16 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_15 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_15 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_14 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_14 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_13 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_13 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_12 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_12 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar3_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox3_0 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HScrollBar2_17 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_17 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_16 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_16 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_15 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_15 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_14 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_14 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_13 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_13 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_12 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_12 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_1 = New System.Windows.Forms.TextBox
        Me.HScrollBar2_0 = New System.Windows.Forms.HScrollBar
        Me.TextBox2_0 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.HScrollBar1_17 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_17 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar1_16 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_16 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_15 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_15 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_14 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_14 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_13 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_13 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_12 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_12 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar1_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox1_1 = New System.Windows.Forms.TextBox
        Me.TextBox1_0 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label3_32 = New System.Windows.Forms.Label
        Me.Label3_31 = New System.Windows.Forms.Label
        Me.Label3_30 = New System.Windows.Forms.Label
        Me.Label3_29 = New System.Windows.Forms.Label
        Me.Label3_28 = New System.Windows.Forms.Label
        Me.Label3_27 = New System.Windows.Forms.Label
        Me.Label3_26 = New System.Windows.Forms.Label
        Me.Label3_25 = New System.Windows.Forms.Label
        Me.Label3_24 = New System.Windows.Forms.Label
        Me.Label3_23 = New System.Windows.Forms.Label
        Me.Label3_22 = New System.Windows.Forms.Label
        Me.Label3_21 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.HScrollBar6_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar6_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar6_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox6_1 = New System.Windows.Forms.TextBox
        Me.TextBox6_0 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.HScrollBar5_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar5_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar5_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox5_1 = New System.Windows.Forms.TextBox
        Me.TextBox5_0 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.HScrollBar4_0 = New System.Windows.Forms.HScrollBar
        Me.HScrollBar4_11 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_11 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_10 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_10 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_9 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_9 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_8 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_8 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_7 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_7 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_6 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_6 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_5 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_5 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_4 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_4 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_3 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_3 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_2 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_2 = New System.Windows.Forms.TextBox
        Me.HScrollBar4_1 = New System.Windows.Forms.HScrollBar
        Me.TextBox4_1 = New System.Windows.Forms.TextBox
        Me.TextBox4_0 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label1_40 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_5 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.Label1_38 = New System.Windows.Forms.Label
        Me.Label1_37 = New System.Windows.Forms.Label
        Me.Label1_36 = New System.Windows.Forms.Label
        Me.Label1_35 = New System.Windows.Forms.Label
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.AxiSwitchToggleX1_4 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_3 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_2 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_1 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.AxiSwitchToggleX1_0 = New AxisDigitalLibrary.AxiSwitchToggleX
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.AxiSwitchToggleX1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxiSwitchToggleX1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Slabel1
        '
        Me.Slabel1.BackColor = System.Drawing.Color.Red
        Me.Slabel1.Location = New System.Drawing.Point(221, 4)
        Me.Slabel1.Name = "Slabel1"
        Me.Slabel1.Size = New System.Drawing.Size(52, 16)
        Me.Slabel1.TabIndex = 4
        Me.Slabel1.Visible = False
        '
        'Slabel0
        '
        Me.Slabel0.BackColor = System.Drawing.Color.Red
        Me.Slabel0.Location = New System.Drawing.Point(163, 4)
        Me.Slabel0.Name = "Slabel0"
        Me.Slabel0.Size = New System.Drawing.Size(52, 16)
        Me.Slabel0.TabIndex = 3
        Me.Slabel0.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label4_60)
        Me.GroupBox1.Controls.Add(Me.Label4_39)
        Me.GroupBox1.Controls.Add(Me.Label4_59)
        Me.GroupBox1.Controls.Add(Me.Label4_45)
        Me.GroupBox1.Controls.Add(Me.Label4_57)
        Me.GroupBox1.Controls.Add(Me.Label4_44)
        Me.GroupBox1.Controls.Add(Me.Label4_58)
        Me.GroupBox1.Controls.Add(Me.Label4_43)
        Me.GroupBox1.Controls.Add(Me.Label4_56)
        Me.GroupBox1.Controls.Add(Me.Label4_42)
        Me.GroupBox1.Controls.Add(Me.Label4_55)
        Me.GroupBox1.Controls.Add(Me.Label4_41)
        Me.GroupBox1.Controls.Add(Me.Label4_54)
        Me.GroupBox1.Controls.Add(Me.Label4_40)
        Me.GroupBox1.Controls.Add(Me.Label4_53)
        Me.GroupBox1.Controls.Add(Me.Label4_38)
        Me.GroupBox1.Controls.Add(Me.Label4_52)
        Me.GroupBox1.Controls.Add(Me.Label4_37)
        Me.GroupBox1.Controls.Add(Me.Label4_51)
        Me.GroupBox1.Controls.Add(Me.Label4_36)
        Me.GroupBox1.Controls.Add(Me.Label4_50)
        Me.GroupBox1.Controls.Add(Me.Label4_34)
        Me.GroupBox1.Controls.Add(Me.Label4_49)
        Me.GroupBox1.Controls.Add(Me.Label4_35)
        Me.GroupBox1.Controls.Add(Me.Label4_48)
        Me.GroupBox1.Controls.Add(Me.Label4_33)
        Me.GroupBox1.Controls.Add(Me.Label4_47)
        Me.GroupBox1.Controls.Add(Me.Label4_32)
        Me.GroupBox1.Controls.Add(Me.Label4_46)
        Me.GroupBox1.Controls.Add(Me.Label4_31)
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
        Me.GroupBox1.Location = New System.Drawing.Point(9, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(181, 580)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Label4_60
        '
        Me.Label4_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_60.Location = New System.Drawing.Point(134, 535)
        Me.Label4_60.Name = "Label4_60"
        Me.Label4_60.Size = New System.Drawing.Size(35, 35)
        Me.Label4_60.TabIndex = 79
        Me.Label4_60.Text = "30"
        Me.Label4_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_39
        '
        Me.Label4_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_39.Location = New System.Drawing.Point(93, 313)
        Me.Label4_39.Name = "Label4_39"
        Me.Label4_39.Size = New System.Drawing.Size(35, 35)
        Me.Label4_39.TabIndex = 78
        Me.Label4_39.Text = "29"
        Me.Label4_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_59
        '
        Me.Label4_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_59.Location = New System.Drawing.Point(134, 498)
        Me.Label4_59.Name = "Label4_59"
        Me.Label4_59.Size = New System.Drawing.Size(35, 35)
        Me.Label4_59.TabIndex = 77
        Me.Label4_59.Text = "28"
        Me.Label4_59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_45
        '
        Me.Label4_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_45.Location = New System.Drawing.Point(93, 535)
        Me.Label4_45.Name = "Label4_45"
        Me.Label4_45.Size = New System.Drawing.Size(35, 35)
        Me.Label4_45.TabIndex = 76
        Me.Label4_45.Text = "27"
        Me.Label4_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_57
        '
        Me.Label4_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_57.Location = New System.Drawing.Point(134, 424)
        Me.Label4_57.Name = "Label4_57"
        Me.Label4_57.Size = New System.Drawing.Size(35, 35)
        Me.Label4_57.TabIndex = 75
        Me.Label4_57.Text = "26"
        Me.Label4_57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_44
        '
        Me.Label4_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_44.Location = New System.Drawing.Point(93, 498)
        Me.Label4_44.Name = "Label4_44"
        Me.Label4_44.Size = New System.Drawing.Size(35, 35)
        Me.Label4_44.TabIndex = 74
        Me.Label4_44.Text = "25"
        Me.Label4_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_58
        '
        Me.Label4_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_58.Location = New System.Drawing.Point(134, 461)
        Me.Label4_58.Name = "Label4_58"
        Me.Label4_58.Size = New System.Drawing.Size(35, 35)
        Me.Label4_58.TabIndex = 73
        Me.Label4_58.Text = "24"
        Me.Label4_58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_43
        '
        Me.Label4_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_43.Location = New System.Drawing.Point(93, 461)
        Me.Label4_43.Name = "Label4_43"
        Me.Label4_43.Size = New System.Drawing.Size(35, 35)
        Me.Label4_43.TabIndex = 72
        Me.Label4_43.Text = "23"
        Me.Label4_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_56
        '
        Me.Label4_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_56.Location = New System.Drawing.Point(134, 387)
        Me.Label4_56.Name = "Label4_56"
        Me.Label4_56.Size = New System.Drawing.Size(35, 35)
        Me.Label4_56.TabIndex = 71
        Me.Label4_56.Text = "22"
        Me.Label4_56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_42
        '
        Me.Label4_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_42.Location = New System.Drawing.Point(93, 424)
        Me.Label4_42.Name = "Label4_42"
        Me.Label4_42.Size = New System.Drawing.Size(35, 35)
        Me.Label4_42.TabIndex = 70
        Me.Label4_42.Text = "21"
        Me.Label4_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_55
        '
        Me.Label4_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_55.Location = New System.Drawing.Point(134, 350)
        Me.Label4_55.Name = "Label4_55"
        Me.Label4_55.Size = New System.Drawing.Size(35, 35)
        Me.Label4_55.TabIndex = 69
        Me.Label4_55.Text = "20"
        Me.Label4_55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_41
        '
        Me.Label4_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_41.Location = New System.Drawing.Point(93, 387)
        Me.Label4_41.Name = "Label4_41"
        Me.Label4_41.Size = New System.Drawing.Size(35, 35)
        Me.Label4_41.TabIndex = 68
        Me.Label4_41.Text = "19"
        Me.Label4_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_54
        '
        Me.Label4_54.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_54.Location = New System.Drawing.Point(134, 313)
        Me.Label4_54.Name = "Label4_54"
        Me.Label4_54.Size = New System.Drawing.Size(35, 35)
        Me.Label4_54.TabIndex = 67
        Me.Label4_54.Text = "18"
        Me.Label4_54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_40
        '
        Me.Label4_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_40.Location = New System.Drawing.Point(93, 350)
        Me.Label4_40.Name = "Label4_40"
        Me.Label4_40.Size = New System.Drawing.Size(35, 35)
        Me.Label4_40.TabIndex = 66
        Me.Label4_40.Text = "17"
        Me.Label4_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_53
        '
        Me.Label4_53.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_53.Location = New System.Drawing.Point(134, 276)
        Me.Label4_53.Name = "Label4_53"
        Me.Label4_53.Size = New System.Drawing.Size(35, 35)
        Me.Label4_53.TabIndex = 65
        Me.Label4_53.Text = "16"
        Me.Label4_53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_38
        '
        Me.Label4_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_38.Location = New System.Drawing.Point(93, 276)
        Me.Label4_38.Name = "Label4_38"
        Me.Label4_38.Size = New System.Drawing.Size(35, 35)
        Me.Label4_38.TabIndex = 64
        Me.Label4_38.Text = "15"
        Me.Label4_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_52
        '
        Me.Label4_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_52.Location = New System.Drawing.Point(134, 239)
        Me.Label4_52.Name = "Label4_52"
        Me.Label4_52.Size = New System.Drawing.Size(35, 35)
        Me.Label4_52.TabIndex = 63
        Me.Label4_52.Text = "14"
        Me.Label4_52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_37
        '
        Me.Label4_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_37.Location = New System.Drawing.Point(93, 239)
        Me.Label4_37.Name = "Label4_37"
        Me.Label4_37.Size = New System.Drawing.Size(35, 35)
        Me.Label4_37.TabIndex = 62
        Me.Label4_37.Text = "13"
        Me.Label4_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_51
        '
        Me.Label4_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_51.Location = New System.Drawing.Point(134, 202)
        Me.Label4_51.Name = "Label4_51"
        Me.Label4_51.Size = New System.Drawing.Size(35, 35)
        Me.Label4_51.TabIndex = 61
        Me.Label4_51.Text = "12"
        Me.Label4_51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_36
        '
        Me.Label4_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_36.Location = New System.Drawing.Point(93, 202)
        Me.Label4_36.Name = "Label4_36"
        Me.Label4_36.Size = New System.Drawing.Size(35, 35)
        Me.Label4_36.TabIndex = 60
        Me.Label4_36.Text = "11"
        Me.Label4_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_50
        '
        Me.Label4_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_50.Location = New System.Drawing.Point(134, 165)
        Me.Label4_50.Name = "Label4_50"
        Me.Label4_50.Size = New System.Drawing.Size(35, 35)
        Me.Label4_50.TabIndex = 59
        Me.Label4_50.Text = "10"
        Me.Label4_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_34
        '
        Me.Label4_34.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_34.Location = New System.Drawing.Point(93, 128)
        Me.Label4_34.Name = "Label4_34"
        Me.Label4_34.Size = New System.Drawing.Size(35, 35)
        Me.Label4_34.TabIndex = 58
        Me.Label4_34.Text = "9"
        Me.Label4_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_49
        '
        Me.Label4_49.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_49.Location = New System.Drawing.Point(134, 128)
        Me.Label4_49.Name = "Label4_49"
        Me.Label4_49.Size = New System.Drawing.Size(35, 35)
        Me.Label4_49.TabIndex = 57
        Me.Label4_49.Text = "8"
        Me.Label4_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_35
        '
        Me.Label4_35.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_35.Location = New System.Drawing.Point(93, 165)
        Me.Label4_35.Name = "Label4_35"
        Me.Label4_35.Size = New System.Drawing.Size(35, 35)
        Me.Label4_35.TabIndex = 56
        Me.Label4_35.Text = "7"
        Me.Label4_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_48
        '
        Me.Label4_48.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_48.Location = New System.Drawing.Point(134, 91)
        Me.Label4_48.Name = "Label4_48"
        Me.Label4_48.Size = New System.Drawing.Size(35, 35)
        Me.Label4_48.TabIndex = 55
        Me.Label4_48.Text = "6"
        Me.Label4_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_33
        '
        Me.Label4_33.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_33.Location = New System.Drawing.Point(93, 91)
        Me.Label4_33.Name = "Label4_33"
        Me.Label4_33.Size = New System.Drawing.Size(35, 35)
        Me.Label4_33.TabIndex = 54
        Me.Label4_33.Text = "5"
        Me.Label4_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_47
        '
        Me.Label4_47.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_47.Location = New System.Drawing.Point(134, 54)
        Me.Label4_47.Name = "Label4_47"
        Me.Label4_47.Size = New System.Drawing.Size(35, 35)
        Me.Label4_47.TabIndex = 53
        Me.Label4_47.Text = "4"
        Me.Label4_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_32
        '
        Me.Label4_32.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_32.Location = New System.Drawing.Point(93, 54)
        Me.Label4_32.Name = "Label4_32"
        Me.Label4_32.Size = New System.Drawing.Size(35, 35)
        Me.Label4_32.TabIndex = 52
        Me.Label4_32.Text = "3"
        Me.Label4_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_46
        '
        Me.Label4_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_46.Location = New System.Drawing.Point(134, 17)
        Me.Label4_46.Name = "Label4_46"
        Me.Label4_46.Size = New System.Drawing.Size(35, 35)
        Me.Label4_46.TabIndex = 51
        Me.Label4_46.Text = "2"
        Me.Label4_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4_31
        '
        Me.Label4_31.BackColor = System.Drawing.SystemColors.Control
        Me.Label4_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4_31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4_31.Location = New System.Drawing.Point(93, 17)
        Me.Label4_31.Name = "Label4_31"
        Me.Label4_31.Size = New System.Drawing.Size(35, 35)
        Me.Label4_31.TabIndex = 50
        Me.Label4_31.Text = "1"
        Me.Label4_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_30
        '
        Me.Label1_30.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_30.Location = New System.Drawing.Point(52, 535)
        Me.Label1_30.Name = "Label1_30"
        Me.Label1_30.Size = New System.Drawing.Size(35, 35)
        Me.Label1_30.TabIndex = 49
        Me.Label1_30.Text = "30"
        Me.Label1_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_29
        '
        Me.Label1_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_29.Location = New System.Drawing.Point(52, 498)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.Size = New System.Drawing.Size(35, 35)
        Me.Label1_29.TabIndex = 48
        Me.Label1_29.Text = "29"
        Me.Label1_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_28
        '
        Me.Label1_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_28.Location = New System.Drawing.Point(52, 461)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.Size = New System.Drawing.Size(35, 35)
        Me.Label1_28.TabIndex = 47
        Me.Label1_28.Text = "28"
        Me.Label1_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_27
        '
        Me.Label1_27.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_27.Location = New System.Drawing.Point(52, 424)
        Me.Label1_27.Name = "Label1_27"
        Me.Label1_27.Size = New System.Drawing.Size(35, 35)
        Me.Label1_27.TabIndex = 46
        Me.Label1_27.Text = "27"
        Me.Label1_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_26
        '
        Me.Label1_26.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_26.Location = New System.Drawing.Point(52, 387)
        Me.Label1_26.Name = "Label1_26"
        Me.Label1_26.Size = New System.Drawing.Size(35, 35)
        Me.Label1_26.TabIndex = 45
        Me.Label1_26.Text = "26"
        Me.Label1_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_25
        '
        Me.Label1_25.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_25.Location = New System.Drawing.Point(52, 350)
        Me.Label1_25.Name = "Label1_25"
        Me.Label1_25.Size = New System.Drawing.Size(35, 35)
        Me.Label1_25.TabIndex = 44
        Me.Label1_25.Text = "25"
        Me.Label1_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_24
        '
        Me.Label1_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_24.Location = New System.Drawing.Point(52, 313)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.Size = New System.Drawing.Size(35, 35)
        Me.Label1_24.TabIndex = 43
        Me.Label1_24.Text = "24"
        Me.Label1_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_23
        '
        Me.Label1_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_23.Location = New System.Drawing.Point(52, 276)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.Size = New System.Drawing.Size(35, 35)
        Me.Label1_23.TabIndex = 42
        Me.Label1_23.Text = "23"
        Me.Label1_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_22
        '
        Me.Label1_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_22.Location = New System.Drawing.Point(52, 239)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.Size = New System.Drawing.Size(35, 35)
        Me.Label1_22.TabIndex = 41
        Me.Label1_22.Text = "22"
        Me.Label1_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_21
        '
        Me.Label1_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_21.Location = New System.Drawing.Point(52, 202)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.Size = New System.Drawing.Size(35, 35)
        Me.Label1_21.TabIndex = 40
        Me.Label1_21.Text = "21"
        Me.Label1_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_20
        '
        Me.Label1_20.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_20.Location = New System.Drawing.Point(52, 165)
        Me.Label1_20.Name = "Label1_20"
        Me.Label1_20.Size = New System.Drawing.Size(35, 35)
        Me.Label1_20.TabIndex = 39
        Me.Label1_20.Text = "20"
        Me.Label1_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_19
        '
        Me.Label1_19.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_19.Location = New System.Drawing.Point(52, 128)
        Me.Label1_19.Name = "Label1_19"
        Me.Label1_19.Size = New System.Drawing.Size(35, 35)
        Me.Label1_19.TabIndex = 38
        Me.Label1_19.Text = "19"
        Me.Label1_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_18
        '
        Me.Label1_18.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_18.Location = New System.Drawing.Point(52, 91)
        Me.Label1_18.Name = "Label1_18"
        Me.Label1_18.Size = New System.Drawing.Size(35, 35)
        Me.Label1_18.TabIndex = 37
        Me.Label1_18.Text = "18"
        Me.Label1_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_17
        '
        Me.Label1_17.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_17.Location = New System.Drawing.Point(52, 54)
        Me.Label1_17.Name = "Label1_17"
        Me.Label1_17.Size = New System.Drawing.Size(35, 35)
        Me.Label1_17.TabIndex = 36
        Me.Label1_17.Text = "17"
        Me.Label1_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_16
        '
        Me.Label1_16.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_16.Location = New System.Drawing.Point(52, 17)
        Me.Label1_16.Name = "Label1_16"
        Me.Label1_16.Size = New System.Drawing.Size(35, 35)
        Me.Label1_16.TabIndex = 35
        Me.Label1_16.Text = "16"
        Me.Label1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_15
        '
        Me.Label1_15.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_15.Location = New System.Drawing.Point(11, 535)
        Me.Label1_15.Name = "Label1_15"
        Me.Label1_15.Size = New System.Drawing.Size(35, 35)
        Me.Label1_15.TabIndex = 34
        Me.Label1_15.Text = "15"
        Me.Label1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_14
        '
        Me.Label1_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_14.Location = New System.Drawing.Point(11, 498)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.Size = New System.Drawing.Size(35, 35)
        Me.Label1_14.TabIndex = 33
        Me.Label1_14.Text = "14"
        Me.Label1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_13
        '
        Me.Label1_13.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_13.Location = New System.Drawing.Point(11, 461)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(35, 35)
        Me.Label1_13.TabIndex = 32
        Me.Label1_13.Text = "13"
        Me.Label1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_12.Location = New System.Drawing.Point(11, 424)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(35, 35)
        Me.Label1_12.TabIndex = 31
        Me.Label1_12.Text = "12"
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_11
        '
        Me.Label1_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_11.Location = New System.Drawing.Point(11, 387)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(35, 35)
        Me.Label1_11.TabIndex = 30
        Me.Label1_11.Text = "11"
        Me.Label1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_10
        '
        Me.Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_10.Location = New System.Drawing.Point(11, 350)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(35, 35)
        Me.Label1_10.TabIndex = 29
        Me.Label1_10.Text = "10"
        Me.Label1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_9
        '
        Me.Label1_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_9.Location = New System.Drawing.Point(11, 313)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(35, 35)
        Me.Label1_9.TabIndex = 28
        Me.Label1_9.Text = "9"
        Me.Label1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_8
        '
        Me.Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1_8.Location = New System.Drawing.Point(11, 276)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(35, 35)
        Me.Label1_8.TabIndex = 27
        Me.Label1_8.Text = "8"
        Me.Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

#End Region
End Class
