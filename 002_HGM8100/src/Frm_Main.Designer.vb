Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    '注意: 下面的过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label734 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ComboBox128 = New System.Windows.Forms.ComboBox()
        Me.ComboBox127 = New System.Windows.Forms.ComboBox()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label732 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox153 = New System.Windows.Forms.CheckBox()
        Me.Label731 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Groupbox2 = New System.Windows.Forms.GroupBox()
        Me._Frame2_88 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.TimeSet_Command = New System.Windows.Forms.Button()
        Me._Label68_0 = New System.Windows.Forms.Label()
        Me._Label68_1 = New System.Windows.Forms.Label()
        Me._Frame2_89 = New System.Windows.Forms.GroupBox()
        Me.PCTime_Command = New System.Windows.Forms.Button()
        Me._Frame2_90 = New System.Windows.Forms.GroupBox()
        Me._Label68_2 = New System.Windows.Forms.Label()
        Me.Date_Label = New System.Windows.Forms.Label()
        Me._Label68_4 = New System.Windows.Forms.Label()
        Me.Time_Label = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Groupbox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.RuntimeSet_Command = New System.Windows.Forms.Button()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.RunNumSet_Command = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._Frame2_94 = New System.Windows.Forms.GroupBox()
        Me._Run_Label_1 = New System.Windows.Forms.Label()
        Me._Run_Label_0 = New System.Windows.Forms.Label()
        Me._Label66_7 = New System.Windows.Forms.Label()
        Me._Label66_8 = New System.Windows.Forms.Label()
        Me.Groupbox4 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RunEnergySet_Command = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._Label66_10 = New System.Windows.Forms.Label()
        Me._Run_Label_2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar13 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.HScrollBar12 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar9 = New System.Windows.Forms.HScrollBar()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar11 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.HScrollBar10 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.HScrollBar15 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.HScrollBar16 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar14 = New System.Windows.Forms.HScrollBar()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar17 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar18 = New System.Windows.Forms.HScrollBar()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar19 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar20 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar21 = New System.Windows.Forms.HScrollBar()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.HScrollBar22 = New System.Windows.Forms.HScrollBar()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar23 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar24 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar25 = New System.Windows.Forms.HScrollBar()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.HScrollBar26 = New System.Windows.Forms.HScrollBar()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar27 = New System.Windows.Forms.HScrollBar()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.HScrollBar28 = New System.Windows.Forms.HScrollBar()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.HScrollBar29 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar30 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.HScrollBar31 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar32 = New System.Windows.Forms.HScrollBar()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.LabelAboutC = New System.Windows.Forms.Label()
        Me.LblAbout = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.LblPCTime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TmrPCTime = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ModulSelect = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8150ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8130ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8110ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8120ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8100BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8110BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM8120BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.语言LangageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Screen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Max = New System.Windows.Forms.ToolStripMenuItem()
        Me.Moderate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Min = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stopbit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stop2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stop1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mode_Version = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exit_soft = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.TmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AxWatch16 = New AxWatchDisplay.AxWatch()
        Me.AxWatch15 = New AxWatchDisplay.AxWatch()
        Me.AxWatch12 = New AxWatchDisplay.AxWatch()
        Me.AxWatch10 = New AxWatchDisplay.AxWatch()
        Me.AxWatch8 = New AxWatchDisplay.AxWatch()
        Me.AxWatch14 = New AxWatchDisplay.AxWatch()
        Me.AxWatch13 = New AxWatchDisplay.AxWatch()
        Me.AxWatch7 = New AxWatchDisplay.AxWatch()
        Me.AxWatch6 = New AxWatchDisplay.AxWatch()
        Me.AxWatch9 = New AxWatchDisplay.AxWatch()
        Me.AxWatch5 = New AxWatchDisplay.AxWatch()
        Me.AxWatch11 = New AxWatchDisplay.AxWatch()
        Me.AxWatch4 = New AxWatchDisplay.AxWatch()
        Me.AxWatch2 = New AxWatchDisplay.AxWatch()
        Me.AxWatch3 = New AxWatchDisplay.AxWatch()
        Me.AxWatch1 = New AxWatchDisplay.AxWatch()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TmrState = New System.Windows.Forms.Timer(Me.components)
        Me.TmrSyn = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label131 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Groupbox2.SuspendLayout()
        Me._Frame2_88.SuspendLayout()
        Me._Frame2_89.SuspendLayout()
        Me._Frame2_90.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Groupbox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Frame2_94.SuspendLayout()
        Me.Groupbox4.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWatch1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Transparent
        Me.TabPage12.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Transparent
        Me.TabPage13.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage3.BackgroundImage = My.Resources.Resources.SamllMain1
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Controls.Add(Me.DateTimePicker3)
        Me.TabPage3.Controls.Add(Me.DateTimePicker2)
        Me.TabPage3.Controls.Add(Me.Label734)
        Me.TabPage3.Controls.Add(Me.Button18)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.ComboBox128)
        Me.TabPage3.Controls.Add(Me.ComboBox127)
        Me.TabPage3.Controls.Add(Me.Label733)
        Me.TabPage3.Controls.Add(Me.Label732)
        Me.TabPage3.Controls.Add(Me.DateTimePicker1)
        Me.TabPage3.Controls.Add(Me.CheckBox153)
        Me.TabPage3.Controls.Add(Me.Label731)
        Me.TabPage3.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle9.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle10.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView3.EnableHeadersVisualStyles = False
        Me.DataGridView3.GridColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.DataGridView3, "DataGridView3")
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.RowTemplate.Height = 23
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker3, "DateTimePicker3")
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Value = New Date(2011, 3, 17, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Value = New Date(2011, 3, 17, 0, 0, 0, 0)
        '
        'Label734
        '
        resources.ApplyResources(Me.Label734, "Label734")
        Me.Label734.BackColor = System.Drawing.Color.Transparent
        Me.Label734.ForeColor = System.Drawing.Color.Aqua
        Me.Label734.Name = "Label734"
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'ComboBox128
        '
        Me.ComboBox128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComboBox128.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboBox128.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox128, "ComboBox128")
        Me.ComboBox128.Name = "ComboBox128"
        '
        'ComboBox127
        '
        Me.ComboBox127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox127.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox127.FormattingEnabled = True
        Me.ComboBox127.Items.AddRange(New Object() {resources.GetString("ComboBox127.Items"), resources.GetString("ComboBox127.Items1"), resources.GetString("ComboBox127.Items2"), resources.GetString("ComboBox127.Items3")})
        resources.ApplyResources(Me.ComboBox127, "ComboBox127")
        Me.ComboBox127.Name = "ComboBox127"
        '
        'Label733
        '
        resources.ApplyResources(Me.Label733, "Label733")
        Me.Label733.BackColor = System.Drawing.Color.Transparent
        Me.Label733.ForeColor = System.Drawing.Color.Aqua
        Me.Label733.Name = "Label733"
        '
        'Label732
        '
        resources.ApplyResources(Me.Label732, "Label732")
        Me.Label732.BackColor = System.Drawing.Color.Transparent
        Me.Label732.ForeColor = System.Drawing.Color.Aqua
        Me.Label732.Name = "Label732"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Value = New Date(2011, 3, 17, 0, 0, 15, 0)
        '
        'CheckBox153
        '
        resources.ApplyResources(Me.CheckBox153, "CheckBox153")
        Me.CheckBox153.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox153.ForeColor = System.Drawing.Color.Aqua
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.UseVisualStyleBackColor = False
        '
        'Label731
        '
        Me.Label731.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label731, "Label731")
        Me.Label731.ForeColor = System.Drawing.Color.Aqua
        Me.Label731.Name = "Label731"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPage4.BackgroundImage = My.Resources.Resources.SamllMain1
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightGreen
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.TabControl2)
        Me.TabPage6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage19)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.Groupbox2)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Groupbox2
        '
        Me.Groupbox2.Controls.Add(Me._Frame2_88)
        Me.Groupbox2.Controls.Add(Me._Frame2_89)
        Me.Groupbox2.Controls.Add(Me._Frame2_90)
        resources.ApplyResources(Me.Groupbox2, "Groupbox2")
        Me.Groupbox2.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox2.Name = "Groupbox2"
        Me.Groupbox2.TabStop = False
        '
        '_Frame2_88
        '
        Me._Frame2_88.Controls.Add(Me.DateTimePicker5)
        Me._Frame2_88.Controls.Add(Me.DateTimePicker4)
        Me._Frame2_88.Controls.Add(Me.TimeSet_Command)
        Me._Frame2_88.Controls.Add(Me._Label68_0)
        Me._Frame2_88.Controls.Add(Me._Label68_1)
        resources.ApplyResources(Me._Frame2_88, "_Frame2_88")
        Me._Frame2_88.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_88.Name = "_Frame2_88"
        Me._Frame2_88.TabStop = False
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Time
        resources.ApplyResources(Me.DateTimePicker5, "DateTimePicker5")
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.ShowUpDown = True
        Me.DateTimePicker5.Value = New Date(2011, 8, 1, 13, 9, 0, 0)
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Checked = False
        resources.ApplyResources(Me.DateTimePicker4, "DateTimePicker4")
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Value = New Date(2010, 7, 12, 0, 0, 0, 0)
        '
        'TimeSet_Command
        '
        Me.TimeSet_Command.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.TimeSet_Command, "TimeSet_Command")
        Me.TimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeSet_Command.Name = "TimeSet_Command"
        Me.TimeSet_Command.UseVisualStyleBackColor = True
        '
        '_Label68_0
        '
        Me._Label68_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label68_0, "_Label68_0")
        Me._Label68_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_0.Name = "_Label68_0"
        '
        '_Label68_1
        '
        Me._Label68_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label68_1, "_Label68_1")
        Me._Label68_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_1.Name = "_Label68_1"
        '
        '_Frame2_89
        '
        Me._Frame2_89.Controls.Add(Me.PCTime_Command)
        resources.ApplyResources(Me._Frame2_89, "_Frame2_89")
        Me._Frame2_89.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_89.Name = "_Frame2_89"
        Me._Frame2_89.TabStop = False
        '
        'PCTime_Command
        '
        Me.PCTime_Command.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PCTime_Command, "PCTime_Command")
        Me.PCTime_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PCTime_Command.Name = "PCTime_Command"
        Me.PCTime_Command.UseVisualStyleBackColor = True
        '
        '_Frame2_90
        '
        Me._Frame2_90.Controls.Add(Me._Label68_2)
        Me._Frame2_90.Controls.Add(Me.Date_Label)
        Me._Frame2_90.Controls.Add(Me._Label68_4)
        Me._Frame2_90.Controls.Add(Me.Time_Label)
        resources.ApplyResources(Me._Frame2_90, "_Frame2_90")
        Me._Frame2_90.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_90.Name = "_Frame2_90"
        Me._Frame2_90.TabStop = False
        '
        '_Label68_2
        '
        Me._Label68_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label68_2, "_Label68_2")
        Me._Label68_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_2.Name = "_Label68_2"
        '
        'Date_Label
        '
        Me.Date_Label.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Date_Label, "Date_Label")
        Me.Date_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Date_Label.Name = "Date_Label"
        '
        '_Label68_4
        '
        Me._Label68_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label68_4, "_Label68_4")
        Me._Label68_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_4.Name = "_Label68_4"
        '
        'Time_Label
        '
        Me.Time_Label.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Time_Label, "Time_Label")
        Me.Time_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Time_Label.Name = "Time_Label"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.Groupbox3)
        Me.TabPage10.Controls.Add(Me.Groupbox4)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Groupbox3
        '
        Me.Groupbox3.Controls.Add(Me.GroupBox1)
        Me.Groupbox3.Controls.Add(Me.NumericUpDown1)
        Me.Groupbox3.Controls.Add(Me.RunNumSet_Command)
        Me.Groupbox3.Controls.Add(Me.Label8)
        Me.Groupbox3.Controls.Add(Me._Frame2_94)
        resources.ApplyResources(Me.Groupbox3, "Groupbox3")
        Me.Groupbox3.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox3.Name = "Groupbox3"
        Me.Groupbox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.RuntimeSet_Command)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'RuntimeSet_Command
        '
        Me.RuntimeSet_Command.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RuntimeSet_Command, "RuntimeSet_Command")
        Me.RuntimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RuntimeSet_Command.Name = "RuntimeSet_Command"
        Me.RuntimeSet_Command.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'RunNumSet_Command
        '
        Me.RunNumSet_Command.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RunNumSet_Command, "RunNumSet_Command")
        Me.RunNumSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RunNumSet_Command.Name = "RunNumSet_Command"
        Me.RunNumSet_Command.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        '_Frame2_94
        '
        Me._Frame2_94.Controls.Add(Me._Run_Label_1)
        Me._Frame2_94.Controls.Add(Me._Run_Label_0)
        Me._Frame2_94.Controls.Add(Me._Label66_7)
        Me._Frame2_94.Controls.Add(Me._Label66_8)
        resources.ApplyResources(Me._Frame2_94, "_Frame2_94")
        Me._Frame2_94.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_94.Name = "_Frame2_94"
        Me._Frame2_94.TabStop = False
        '
        '_Run_Label_1
        '
        Me._Run_Label_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Run_Label_1, "_Run_Label_1")
        Me._Run_Label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_1.Name = "_Run_Label_1"
        '
        '_Run_Label_0
        '
        Me._Run_Label_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Run_Label_0, "_Run_Label_0")
        Me._Run_Label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_0.Name = "_Run_Label_0"
        '
        '_Label66_7
        '
        Me._Label66_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label66_7, "_Label66_7")
        Me._Label66_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_7.Name = "_Label66_7"
        '
        '_Label66_8
        '
        Me._Label66_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label66_8, "_Label66_8")
        Me._Label66_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_8.Name = "_Label66_8"
        '
        'Groupbox4
        '
        Me.Groupbox4.Controls.Add(Me.NumericUpDown4)
        Me.Groupbox4.Controls.Add(Me.NumericUpDown3)
        Me.Groupbox4.Controls.Add(Me.NumericUpDown2)
        Me.Groupbox4.Controls.Add(Me.Button4)
        Me.Groupbox4.Controls.Add(Me.Button5)
        Me.Groupbox4.Controls.Add(Me.Label12)
        Me.Groupbox4.Controls.Add(Me.Label11)
        Me.Groupbox4.Controls.Add(Me.RunEnergySet_Command)
        Me.Groupbox4.Controls.Add(Me.GroupBox5)
        Me.Groupbox4.Controls.Add(Me.Label15)
        resources.ApplyResources(Me.Groupbox4, "Groupbox4")
        Me.Groupbox4.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox4.Name = "Groupbox4"
        Me.Groupbox4.TabStop = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99999999, 0, 0, 65536})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999999, 0, 0, 65536})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999999, 0, 0, 65536})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'RunEnergySet_Command
        '
        Me.RunEnergySet_Command.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RunEnergySet_Command, "RunEnergySet_Command")
        Me.RunEnergySet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RunEnergySet_Command.Name = "RunEnergySet_Command"
        Me.RunEnergySet_Command.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me._Label66_10)
        Me.GroupBox5.Controls.Add(Me._Run_Label_2)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Name = "Label10"
        '
        'Label13
        '
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Name = "Label14"
        '
        '_Label66_10
        '
        Me._Label66_10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label66_10, "_Label66_10")
        Me._Label66_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label66_10.Name = "_Label66_10"
        '
        '_Run_Label_2
        '
        Me._Run_Label_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Run_Label_2, "_Run_Label_2")
        Me._Run_Label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Run_Label_2.Name = "_Run_Label_2"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label24)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Name = "Label24"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Name = "Label28"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button7)
        Me.GroupBox9.Controls.Add(Me.Button8)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label30)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'NumericUpDown8
        '
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Name = "Label30"
        '
        'TabPage15
        '
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Controls.Add(Me.Panel2)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.GroupBox10)
        Me.Panel2.Controls.Add(Me.GroupBox13)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.HScrollBar13)
        Me.GroupBox11.Controls.Add(Me.HScrollBar8)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.HScrollBar12)
        Me.GroupBox11.Controls.Add(Me.HScrollBar9)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.Label37)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label40)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'HScrollBar13
        '
        resources.ApplyResources(Me.HScrollBar13, "HScrollBar13")
        Me.HScrollBar13.Maximum = 109
        Me.HScrollBar13.Name = "HScrollBar13"
        '
        'HScrollBar8
        '
        resources.ApplyResources(Me.HScrollBar8, "HScrollBar8")
        Me.HScrollBar8.Maximum = 409
        Me.HScrollBar8.Minimum = 25
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Value = 25
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Name = "Label31"
        '
        'HScrollBar12
        '
        resources.ApplyResources(Me.HScrollBar12, "HScrollBar12")
        Me.HScrollBar12.Maximum = 109
        Me.HScrollBar12.Name = "HScrollBar12"
        '
        'HScrollBar9
        '
        resources.ApplyResources(Me.HScrollBar9, "HScrollBar9")
        Me.HScrollBar9.Maximum = 169
        Me.HScrollBar9.Minimum = 5
        Me.HScrollBar9.Name = "HScrollBar9"
        Me.HScrollBar9.Value = 5
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Chocolate
        Me.Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Chocolate
        Me.Label34.Name = "Label34"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Name = "Label35"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Chocolate
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Name = "Label39"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Chocolate
        Me.Label40.Name = "Label40"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.HScrollBar5)
        Me.GroupBox12.Controls.Add(Me.Label41)
        Me.GroupBox12.Controls.Add(Me.HScrollBar3)
        Me.GroupBox12.Controls.Add(Me.Label42)
        Me.GroupBox12.Controls.Add(Me.Label43)
        Me.GroupBox12.Controls.Add(Me.Label44)
        Me.GroupBox12.Controls.Add(Me.Label45)
        Me.GroupBox12.Controls.Add(Me.Label46)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'HScrollBar5
        '
        resources.ApplyResources(Me.HScrollBar5, "HScrollBar5")
        Me.HScrollBar5.Maximum = 109
        Me.HScrollBar5.Name = "HScrollBar5"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Name = "Label41"
        '
        'HScrollBar3
        '
        resources.ApplyResources(Me.HScrollBar3, "HScrollBar3")
        Me.HScrollBar3.Maximum = 109
        Me.HScrollBar3.Name = "HScrollBar3"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Name = "Label42"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Chocolate
        Me.Label43.Name = "Label43"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Name = "Label44"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Chocolate
        Me.Label45.Name = "Label45"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Name = "Label46"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.Label63)
        Me.GroupBox13.Controls.Add(Me.Label64)
        Me.GroupBox13.Controls.Add(Me.HScrollBar1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.HScrollBar11)
        Me.GroupBox14.Controls.Add(Me.HScrollBar6)
        Me.GroupBox14.Controls.Add(Me.Label47)
        Me.GroupBox14.Controls.Add(Me.HScrollBar10)
        Me.GroupBox14.Controls.Add(Me.HScrollBar7)
        Me.GroupBox14.Controls.Add(Me.Label48)
        Me.GroupBox14.Controls.Add(Me.Label49)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Controls.Add(Me.Label51)
        Me.GroupBox14.Controls.Add(Me.Label52)
        Me.GroupBox14.Controls.Add(Me.Label53)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.Label55)
        Me.GroupBox14.Controls.Add(Me.Label56)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'HScrollBar11
        '
        resources.ApplyResources(Me.HScrollBar11, "HScrollBar11")
        Me.HScrollBar11.Maximum = 109
        Me.HScrollBar11.Name = "HScrollBar11"
        '
        'HScrollBar6
        '
        resources.ApplyResources(Me.HScrollBar6, "HScrollBar6")
        Me.HScrollBar6.Maximum = 409
        Me.HScrollBar6.Minimum = 25
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Value = 25
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Name = "Label47"
        '
        'HScrollBar10
        '
        resources.ApplyResources(Me.HScrollBar10, "HScrollBar10")
        Me.HScrollBar10.Maximum = 109
        Me.HScrollBar10.Name = "HScrollBar10"
        '
        'HScrollBar7
        '
        resources.ApplyResources(Me.HScrollBar7, "HScrollBar7")
        Me.HScrollBar7.Maximum = 169
        Me.HScrollBar7.Minimum = 5
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Value = 5
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Chocolate
        Me.Label49.Name = "Label49"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Chocolate
        Me.Label50.Name = "Label50"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Name = "Label51"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Name = "Label52"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Chocolate
        Me.Label53.Name = "Label53"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Name = "Label54"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.Chocolate
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Name = "Label56"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.HScrollBar4)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Controls.Add(Me.HScrollBar2)
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Controls.Add(Me.Label60)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.Label62)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'HScrollBar4
        '
        resources.ApplyResources(Me.HScrollBar4, "HScrollBar4")
        Me.HScrollBar4.Maximum = 109
        Me.HScrollBar4.Name = "HScrollBar4"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Name = "Label57"
        '
        'HScrollBar2
        '
        resources.ApplyResources(Me.HScrollBar2, "HScrollBar2")
        Me.HScrollBar2.Maximum = 109
        Me.HScrollBar2.Name = "HScrollBar2"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Name = "Label58"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.Chocolate
        Me.Label59.Name = "Label59"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.Chocolate
        Me.Label61.Name = "Label61"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Name = "Label62"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Name = "Label63"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Chocolate
        Me.Label64.Name = "Label64"
        '
        'HScrollBar1
        '
        resources.ApplyResources(Me.HScrollBar1, "HScrollBar1")
        Me.HScrollBar1.Maximum = 109
        Me.HScrollBar1.Name = "HScrollBar1"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox16.Controls.Add(Me.GroupBox21)
        Me.GroupBox16.Controls.Add(Me.GroupBox17)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.GroupBox23)
        Me.GroupBox21.Controls.Add(Me.GroupBox24)
        Me.GroupBox21.Controls.Add(Me.GroupBox25)
        Me.GroupBox21.Controls.Add(Me.GroupBox26)
        Me.GroupBox21.Controls.Add(Me.GroupBox27)
        Me.GroupBox21.Controls.Add(Me.GroupBox28)
        Me.GroupBox21.Controls.Add(Me.GroupBox29)
        Me.GroupBox21.Controls.Add(Me.GroupBox30)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label67)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'Label67
        '
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Purple
        Me.Label67.Name = "Label67"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button11)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Button15)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RadioButton4)
        Me.GroupBox25.Controls.Add(Me.RadioButton3)
        Me.GroupBox25.Controls.Add(Me.Label68)
        Me.GroupBox25.Controls.Add(Me.HScrollBar15)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Checked = True
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Chocolate
        Me.Label68.Name = "Label68"
        '
        'HScrollBar15
        '
        resources.ApplyResources(Me.HScrollBar15, "HScrollBar15")
        Me.HScrollBar15.Maximum = 1009
        Me.HScrollBar15.Name = "HScrollBar15"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Button10)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label69)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'Label69
        '
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.Purple
        Me.Label69.Name = "Label69"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ComboBox1)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label70)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'Label70
        '
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Purple
        Me.Label70.Name = "Label70"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label71)
        Me.GroupBox30.Controls.Add(Me.Label72)
        Me.GroupBox30.Controls.Add(Me.Label73)
        Me.GroupBox30.Controls.Add(Me.HScrollBar16)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Name = "Label71"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Name = "Label72"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Chocolate
        Me.Label73.Name = "Label73"
        '
        'HScrollBar16
        '
        resources.ApplyResources(Me.HScrollBar16, "HScrollBar16")
        Me.HScrollBar16.Maximum = 1009
        Me.HScrollBar16.Name = "HScrollBar16"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox18)
        Me.GroupBox17.Controls.Add(Me.GroupBox19)
        Me.GroupBox17.Controls.Add(Me.GroupBox20)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.HScrollBar14)
        Me.GroupBox18.Controls.Add(Me.Label65)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'HScrollBar14
        '
        resources.ApplyResources(Me.HScrollBar14, "HScrollBar14")
        Me.HScrollBar14.Maximum = 1009
        Me.HScrollBar14.Name = "HScrollBar14"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Chocolate
        Me.Label65.Name = "Label65"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button9)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label66)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'Label66
        '
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Purple
        Me.Label66.Name = "Label66"
        '
        'TabPage17
        '
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Controls.Add(Me.Panel3)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.GroupBox31)
        Me.Panel3.Controls.Add(Me.GroupBox34)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.GroupBox32)
        Me.GroupBox31.Controls.Add(Me.GroupBox33)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.HScrollBar17)
        Me.GroupBox32.Controls.Add(Me.HScrollBar18)
        Me.GroupBox32.Controls.Add(Me.Label74)
        Me.GroupBox32.Controls.Add(Me.Label75)
        Me.GroupBox32.Controls.Add(Me.Label76)
        Me.GroupBox32.Controls.Add(Me.Label77)
        Me.GroupBox32.Controls.Add(Me.Label78)
        Me.GroupBox32.Controls.Add(Me.Label79)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        '
        'HScrollBar17
        '
        resources.ApplyResources(Me.HScrollBar17, "HScrollBar17")
        Me.HScrollBar17.Maximum = 109
        Me.HScrollBar17.Name = "HScrollBar17"
        '
        'HScrollBar18
        '
        resources.ApplyResources(Me.HScrollBar18, "HScrollBar18")
        Me.HScrollBar18.Maximum = 109
        Me.HScrollBar18.Name = "HScrollBar18"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Name = "Label74"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.Chocolate
        Me.Label75.Name = "Label75"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Name = "Label76"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Name = "Label77"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Name = "Label78"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.Chocolate
        Me.Label79.Name = "Label79"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.HScrollBar19)
        Me.GroupBox33.Controls.Add(Me.HScrollBar20)
        Me.GroupBox33.Controls.Add(Me.HScrollBar21)
        Me.GroupBox33.Controls.Add(Me.Label80)
        Me.GroupBox33.Controls.Add(Me.HScrollBar22)
        Me.GroupBox33.Controls.Add(Me.Label81)
        Me.GroupBox33.Controls.Add(Me.Label82)
        Me.GroupBox33.Controls.Add(Me.Label83)
        Me.GroupBox33.Controls.Add(Me.Label84)
        Me.GroupBox33.Controls.Add(Me.Label85)
        Me.GroupBox33.Controls.Add(Me.Label86)
        Me.GroupBox33.Controls.Add(Me.Label87)
        Me.GroupBox33.Controls.Add(Me.Label88)
        Me.GroupBox33.Controls.Add(Me.Label89)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        '
        'HScrollBar19
        '
        resources.ApplyResources(Me.HScrollBar19, "HScrollBar19")
        Me.HScrollBar19.Maximum = 109
        Me.HScrollBar19.Name = "HScrollBar19"
        '
        'HScrollBar20
        '
        resources.ApplyResources(Me.HScrollBar20, "HScrollBar20")
        Me.HScrollBar20.Maximum = 409
        Me.HScrollBar20.Minimum = 25
        Me.HScrollBar20.Name = "HScrollBar20"
        Me.HScrollBar20.Value = 25
        '
        'HScrollBar21
        '
        resources.ApplyResources(Me.HScrollBar21, "HScrollBar21")
        Me.HScrollBar21.Maximum = 109
        Me.HScrollBar21.Name = "HScrollBar21"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Name = "Label80"
        '
        'HScrollBar22
        '
        resources.ApplyResources(Me.HScrollBar22, "HScrollBar22")
        Me.HScrollBar22.Maximum = 169
        Me.HScrollBar22.Minimum = 5
        Me.HScrollBar22.Name = "HScrollBar22"
        Me.HScrollBar22.Value = 5
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Name = "Label81"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.Chocolate
        Me.Label82.Name = "Label82"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Name = "Label83"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Chocolate
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Chocolate
        Me.Label86.Name = "Label86"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.Chocolate
        Me.Label87.Name = "Label87"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Name = "Label88"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Name = "Label89"
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox34.Controls.Add(Me.GroupBox35)
        Me.GroupBox34.Controls.Add(Me.GroupBox36)
        resources.ApplyResources(Me.GroupBox34, "GroupBox34")
        Me.GroupBox34.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.TabStop = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.HScrollBar23)
        Me.GroupBox35.Controls.Add(Me.HScrollBar24)
        Me.GroupBox35.Controls.Add(Me.HScrollBar25)
        Me.GroupBox35.Controls.Add(Me.Label90)
        Me.GroupBox35.Controls.Add(Me.HScrollBar26)
        Me.GroupBox35.Controls.Add(Me.Label91)
        Me.GroupBox35.Controls.Add(Me.Label92)
        Me.GroupBox35.Controls.Add(Me.Label93)
        Me.GroupBox35.Controls.Add(Me.Label94)
        Me.GroupBox35.Controls.Add(Me.Label95)
        Me.GroupBox35.Controls.Add(Me.Label96)
        Me.GroupBox35.Controls.Add(Me.Label97)
        Me.GroupBox35.Controls.Add(Me.Label98)
        Me.GroupBox35.Controls.Add(Me.Label99)
        resources.ApplyResources(Me.GroupBox35, "GroupBox35")
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.TabStop = False
        '
        'HScrollBar23
        '
        resources.ApplyResources(Me.HScrollBar23, "HScrollBar23")
        Me.HScrollBar23.Maximum = 109
        Me.HScrollBar23.Name = "HScrollBar23"
        '
        'HScrollBar24
        '
        resources.ApplyResources(Me.HScrollBar24, "HScrollBar24")
        Me.HScrollBar24.Maximum = 109
        Me.HScrollBar24.Name = "HScrollBar24"
        '
        'HScrollBar25
        '
        resources.ApplyResources(Me.HScrollBar25, "HScrollBar25")
        Me.HScrollBar25.Maximum = 409
        Me.HScrollBar25.Minimum = 25
        Me.HScrollBar25.Name = "HScrollBar25"
        Me.HScrollBar25.Value = 25
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Name = "Label90"
        '
        'HScrollBar26
        '
        resources.ApplyResources(Me.HScrollBar26, "HScrollBar26")
        Me.HScrollBar26.Maximum = 169
        Me.HScrollBar26.Minimum = 5
        Me.HScrollBar26.Name = "HScrollBar26"
        Me.HScrollBar26.Value = 5
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Name = "Label91"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.Chocolate
        Me.Label92.Name = "Label92"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Name = "Label93"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Chocolate
        Me.Label94.Name = "Label94"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Name = "Label95"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.Chocolate
        Me.Label96.Name = "Label96"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Name = "Label97"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.Chocolate
        Me.Label98.Name = "Label98"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Name = "Label99"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.HScrollBar27)
        Me.GroupBox36.Controls.Add(Me.Label100)
        Me.GroupBox36.Controls.Add(Me.Label101)
        Me.GroupBox36.Controls.Add(Me.Label102)
        Me.GroupBox36.Controls.Add(Me.HScrollBar28)
        Me.GroupBox36.Controls.Add(Me.Label103)
        Me.GroupBox36.Controls.Add(Me.Label104)
        Me.GroupBox36.Controls.Add(Me.Label105)
        resources.ApplyResources(Me.GroupBox36, "GroupBox36")
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.TabStop = False
        '
        'HScrollBar27
        '
        resources.ApplyResources(Me.HScrollBar27, "HScrollBar27")
        Me.HScrollBar27.Maximum = 109
        Me.HScrollBar27.Name = "HScrollBar27"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Name = "Label100"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Name = "Label101"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Name = "Label102"
        '
        'HScrollBar28
        '
        resources.ApplyResources(Me.HScrollBar28, "HScrollBar28")
        Me.HScrollBar28.Maximum = 109
        Me.HScrollBar28.Name = "HScrollBar28"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.Chocolate
        Me.Label103.Name = "Label103"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.Chocolate
        Me.Label104.Name = "Label104"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Name = "Label105"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.Transparent
        Me.TabPage18.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.GroupBox37)
        Me.Panel4.Controls.Add(Me.GroupBox38)
        Me.Panel4.Name = "Panel4"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label106)
        Me.GroupBox37.Controls.Add(Me.Label107)
        Me.GroupBox37.Controls.Add(Me.Label108)
        Me.GroupBox37.Controls.Add(Me.Label109)
        Me.GroupBox37.Controls.Add(Me.Label110)
        Me.GroupBox37.Controls.Add(Me.Label111)
        Me.GroupBox37.Controls.Add(Me.Label112)
        Me.GroupBox37.Controls.Add(Me.Label113)
        Me.GroupBox37.Controls.Add(Me.Label114)
        Me.GroupBox37.Controls.Add(Me.Label115)
        Me.GroupBox37.Controls.Add(Me.Label116)
        Me.GroupBox37.Controls.Add(Me.Label117)
        Me.GroupBox37.Controls.Add(Me.Label118)
        Me.GroupBox37.Controls.Add(Me.Label119)
        Me.GroupBox37.Controls.Add(Me.Label120)
        Me.GroupBox37.Controls.Add(Me.Label121)
        Me.GroupBox37.Controls.Add(Me.HScrollBar29)
        Me.GroupBox37.Controls.Add(Me.HScrollBar30)
        resources.ApplyResources(Me.GroupBox37, "GroupBox37")
        Me.GroupBox37.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.TabStop = False
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Purple
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Purple
        Me.Label107.Name = "Label107"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.Purple
        Me.Label108.Name = "Label108"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Name = "Label109"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Name = "Label111"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Purple
        Me.Label112.Name = "Label112"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Purple
        Me.Label113.Name = "Label113"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.Purple
        Me.Label114.Name = "Label114"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Name = "Label115"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Name = "Label116"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Name = "Label117"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Name = "Label118"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Name = "Label119"
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Name = "Label121"
        '
        'HScrollBar29
        '
        resources.ApplyResources(Me.HScrollBar29, "HScrollBar29")
        Me.HScrollBar29.Maximum = 109
        Me.HScrollBar29.Name = "HScrollBar29"
        '
        'HScrollBar30
        '
        resources.ApplyResources(Me.HScrollBar30, "HScrollBar30")
        Me.HScrollBar30.Maximum = 109
        Me.HScrollBar30.Name = "HScrollBar30"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label122)
        Me.GroupBox38.Controls.Add(Me.Label123)
        Me.GroupBox38.Controls.Add(Me.Label124)
        Me.GroupBox38.Controls.Add(Me.Label125)
        Me.GroupBox38.Controls.Add(Me.Label126)
        Me.GroupBox38.Controls.Add(Me.Label127)
        Me.GroupBox38.Controls.Add(Me.Label128)
        Me.GroupBox38.Controls.Add(Me.Label129)
        Me.GroupBox38.Controls.Add(Me.HScrollBar31)
        Me.GroupBox38.Controls.Add(Me.HScrollBar32)
        resources.ApplyResources(Me.GroupBox38, "GroupBox38")
        Me.GroupBox38.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.TabStop = False
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Purple
        Me.Label122.Name = "Label122"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Name = "Label123"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.Purple
        Me.Label124.Name = "Label124"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Name = "Label125"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Name = "Label126"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Name = "Label128"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Name = "Label129"
        '
        'HScrollBar31
        '
        resources.ApplyResources(Me.HScrollBar31, "HScrollBar31")
        Me.HScrollBar31.Maximum = 109
        Me.HScrollBar31.Name = "HScrollBar31"
        '
        'HScrollBar32
        '
        resources.ApplyResources(Me.HScrollBar32, "HScrollBar32")
        Me.HScrollBar32.Maximum = 109
        Me.HScrollBar32.Name = "HScrollBar32"
        '
        'TabPage19
        '
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        Me.TabPage7.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.ForeColor = System.Drawing.Color.Transparent
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.BackgroundImage = My.Resources.Resources.SamllMain1
        Me.TabPage8.Controls.Add(Me.LabelAboutC)
        Me.TabPage8.Controls.Add(Me.LblAbout)
        Me.TabPage8.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'LabelAboutC
        '
        Me.LabelAboutC.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LabelAboutC, "LabelAboutC")
        Me.LabelAboutC.ForeColor = System.Drawing.Color.Maroon
        Me.LabelAboutC.Name = "LabelAboutC"
        '
        'LblAbout
        '
        Me.LblAbout.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblAbout, "LblAbout")
        Me.LblAbout.ForeColor = System.Drawing.Color.Aqua
        Me.LblAbout.Name = "LblAbout"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Transparent
        Me.TabPage11.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'LblPCTime
        '
        resources.ApplyResources(Me.LblPCTime, "LblPCTime")
        Me.LblPCTime.BackColor = System.Drawing.Color.Transparent
        Me.LblPCTime.ForeColor = System.Drawing.Color.Red
        Me.LblPCTime.Name = "LblPCTime"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.LightGray
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Name = "Label1"
        '
        'TmrPCTime
        '
        Me.TmrPCTime.Interval = 1000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.CadetBlue
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModulSelect, Me.语言LangageToolStripMenuItem, Me.Screen, Me.Stopbit, Me.Mode_Version, Me.Exit_soft})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ModulSelect
        '
        Me.ModulSelect.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM8150ToolStripMenuItem, Me.HGM8130ToolStripMenuItem, Me.HGM8100ToolStripMenuItem, Me.HGM8100BToolStripMenuItem})
        Me.ModulSelect.Name = "ModulSelect"
        resources.ApplyResources(Me.ModulSelect, "ModulSelect")
        '
        'HGM8150ToolStripMenuItem
        '
        Me.HGM8150ToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8150ToolStripMenuItem.Checked = True
        Me.HGM8150ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HGM8150ToolStripMenuItem.Name = "HGM8150ToolStripMenuItem"
        resources.ApplyResources(Me.HGM8150ToolStripMenuItem, "HGM8150ToolStripMenuItem")
        '
        'HGM8130ToolStripMenuItem
        '
        Me.HGM8130ToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8130ToolStripMenuItem.Name = "HGM8130ToolStripMenuItem"
        resources.ApplyResources(Me.HGM8130ToolStripMenuItem, "HGM8130ToolStripMenuItem")
        '
        'HGM8100ToolStripMenuItem
        '
        Me.HGM8100ToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8100ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM8110ToolStripMenuItem, Me.HGM8120ToolStripMenuItem})
        Me.HGM8100ToolStripMenuItem.Name = "HGM8100ToolStripMenuItem"
        resources.ApplyResources(Me.HGM8100ToolStripMenuItem, "HGM8100ToolStripMenuItem")
        '
        'HGM8110ToolStripMenuItem
        '
        Me.HGM8110ToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8110ToolStripMenuItem.Name = "HGM8110ToolStripMenuItem"
        resources.ApplyResources(Me.HGM8110ToolStripMenuItem, "HGM8110ToolStripMenuItem")
        '
        'HGM8120ToolStripMenuItem
        '
        Me.HGM8120ToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8120ToolStripMenuItem.Name = "HGM8120ToolStripMenuItem"
        resources.ApplyResources(Me.HGM8120ToolStripMenuItem, "HGM8120ToolStripMenuItem")
        '
        'HGM8100BToolStripMenuItem
        '
        Me.HGM8100BToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8100BToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM8110BToolStripMenuItem, Me.HGM8120BToolStripMenuItem})
        Me.HGM8100BToolStripMenuItem.Name = "HGM8100BToolStripMenuItem"
        resources.ApplyResources(Me.HGM8100BToolStripMenuItem, "HGM8100BToolStripMenuItem")
        '
        'HGM8110BToolStripMenuItem
        '
        Me.HGM8110BToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8110BToolStripMenuItem.Name = "HGM8110BToolStripMenuItem"
        resources.ApplyResources(Me.HGM8110BToolStripMenuItem, "HGM8110BToolStripMenuItem")
        '
        'HGM8120BToolStripMenuItem
        '
        Me.HGM8120BToolStripMenuItem.BackColor = System.Drawing.Color.LightSlateGray
        Me.HGM8120BToolStripMenuItem.Name = "HGM8120BToolStripMenuItem"
        resources.ApplyResources(Me.HGM8120BToolStripMenuItem, "HGM8120BToolStripMenuItem")
        '
        '语言LangageToolStripMenuItem
        '
        Me.语言LangageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.语言LangageToolStripMenuItem.Name = "语言LangageToolStripMenuItem"
        resources.ApplyResources(Me.语言LangageToolStripMenuItem, "语言LangageToolStripMenuItem")
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.BackColor = System.Drawing.Color.CadetBlue
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.BackColor = System.Drawing.Color.CadetBlue
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        '
        'Screen
        '
        Me.Screen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Max, Me.Moderate, Me.Min})
        Me.Screen.Name = "Screen"
        resources.ApplyResources(Me.Screen, "Screen")
        '
        'Max
        '
        Me.Max.BackColor = System.Drawing.Color.LightSlateGray
        Me.Max.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Max.Name = "Max"
        resources.ApplyResources(Me.Max, "Max")
        '
        'Moderate
        '
        Me.Moderate.BackColor = System.Drawing.Color.LightSlateGray
        Me.Moderate.Checked = True
        Me.Moderate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Moderate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Moderate.Name = "Moderate"
        resources.ApplyResources(Me.Moderate, "Moderate")
        '
        'Min
        '
        Me.Min.BackColor = System.Drawing.Color.LightSlateGray
        Me.Min.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Min.Name = "Min"
        resources.ApplyResources(Me.Min, "Min")
        '
        'Stopbit
        '
        Me.Stopbit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Stop2, Me.Stop1})
        Me.Stopbit.Name = "Stopbit"
        resources.ApplyResources(Me.Stopbit, "Stopbit")
        '
        'Stop2
        '
        Me.Stop2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Stop2.Name = "Stop2"
        resources.ApplyResources(Me.Stop2, "Stop2")
        '
        'Stop1
        '
        Me.Stop1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Stop1.Checked = True
        Me.Stop1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Stop1.Name = "Stop1"
        resources.ApplyResources(Me.Stop1, "Stop1")
        '
        'Mode_Version
        '
        Me.Mode_Version.Name = "Mode_Version"
        resources.ApplyResources(Me.Mode_Version, "Mode_Version")
        '
        'Exit_soft
        '
        Me.Exit_soft.Name = "Exit_soft"
        resources.ApplyResources(Me.Exit_soft, "Exit_soft")
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label5.Name = "Label5"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.LawnGreen
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, resources.GetString("PictureBox3.ToolTip"))
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripLabel2, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton19})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripLabel1
        '
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripLabel2
        '
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'ToolStripButton14
        '
        resources.ApplyResources(Me.ToolStripButton14, "ToolStripButton14")
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Name = "ToolStripButton14"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton15, "ToolStripButton15")
        Me.ToolStripButton15.Name = "ToolStripButton15"
        '
        'ToolStripButton16
        '
        resources.ApplyResources(Me.ToolStripButton16, "ToolStripButton16")
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = My.Resources.Resources.Read
        Me.ToolStripButton16.Name = "ToolStripButton16"
        '
        'ToolStripButton17
        '
        resources.ApplyResources(Me.ToolStripButton17, "ToolStripButton17")
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Name = "ToolStripButton17"
        '
        'ToolStripButton18
        '
        resources.ApplyResources(Me.ToolStripButton18, "ToolStripButton18")
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton18.Image = My.Resources.Resources.print
        Me.ToolStripButton18.Name = "ToolStripButton18"
        '
        'ToolStripButton19
        '
        resources.ApplyResources(Me.ToolStripButton19, "ToolStripButton19")
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Name = "ToolStripButton19"
        '
        'ContentPanel
        '
        resources.ApplyResources(Me.ContentPanel, "ContentPanel")
        '
        'TmrMain
        '
        Me.TmrMain.Interval = 1000
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 650
        Me.ToolTip1.ReshowDelay = 600
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label17.Name = "Label17"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Tag = "1"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Name = "Label18"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(80, Byte), Integer))
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(80, Byte), Integer))
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(80, Byte), Integer))
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(80, Byte), Integer))
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label22.Name = "Label22"
        '
        'AxWatch16
        '
        resources.ApplyResources(Me.AxWatch16, "AxWatch16")
        Me.AxWatch16.Name = "AxWatch16"
        Me.AxWatch16.OcxState = CType(resources.GetObject("AxWatch16.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch15
        '
        resources.ApplyResources(Me.AxWatch15, "AxWatch15")
        Me.AxWatch15.Name = "AxWatch15"
        Me.AxWatch15.OcxState = CType(resources.GetObject("AxWatch15.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch12
        '
        resources.ApplyResources(Me.AxWatch12, "AxWatch12")
        Me.AxWatch12.Name = "AxWatch12"
        Me.AxWatch12.OcxState = CType(resources.GetObject("AxWatch12.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch10
        '
        resources.ApplyResources(Me.AxWatch10, "AxWatch10")
        Me.AxWatch10.Name = "AxWatch10"
        Me.AxWatch10.OcxState = CType(resources.GetObject("AxWatch10.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch8
        '
        resources.ApplyResources(Me.AxWatch8, "AxWatch8")
        Me.AxWatch8.Name = "AxWatch8"
        Me.AxWatch8.OcxState = CType(resources.GetObject("AxWatch8.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch14
        '
        resources.ApplyResources(Me.AxWatch14, "AxWatch14")
        Me.AxWatch14.Name = "AxWatch14"
        Me.AxWatch14.OcxState = CType(resources.GetObject("AxWatch14.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch13
        '
        resources.ApplyResources(Me.AxWatch13, "AxWatch13")
        Me.AxWatch13.Name = "AxWatch13"
        Me.AxWatch13.OcxState = CType(resources.GetObject("AxWatch13.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch7
        '
        resources.ApplyResources(Me.AxWatch7, "AxWatch7")
        Me.AxWatch7.Name = "AxWatch7"
        Me.AxWatch7.OcxState = CType(resources.GetObject("AxWatch7.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch6
        '
        resources.ApplyResources(Me.AxWatch6, "AxWatch6")
        Me.AxWatch6.Name = "AxWatch6"
        Me.AxWatch6.OcxState = CType(resources.GetObject("AxWatch6.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch9
        '
        resources.ApplyResources(Me.AxWatch9, "AxWatch9")
        Me.AxWatch9.Name = "AxWatch9"
        Me.AxWatch9.OcxState = CType(resources.GetObject("AxWatch9.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch5
        '
        resources.ApplyResources(Me.AxWatch5, "AxWatch5")
        Me.AxWatch5.Name = "AxWatch5"
        Me.AxWatch5.OcxState = CType(resources.GetObject("AxWatch5.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch11
        '
        resources.ApplyResources(Me.AxWatch11, "AxWatch11")
        Me.AxWatch11.Name = "AxWatch11"
        Me.AxWatch11.OcxState = CType(resources.GetObject("AxWatch11.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch4
        '
        resources.ApplyResources(Me.AxWatch4, "AxWatch4")
        Me.AxWatch4.Name = "AxWatch4"
        Me.AxWatch4.OcxState = CType(resources.GetObject("AxWatch4.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch2
        '
        resources.ApplyResources(Me.AxWatch2, "AxWatch2")
        Me.AxWatch2.Name = "AxWatch2"
        Me.AxWatch2.OcxState = CType(resources.GetObject("AxWatch2.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch3
        '
        resources.ApplyResources(Me.AxWatch3, "AxWatch3")
        Me.AxWatch3.Name = "AxWatch3"
        Me.AxWatch3.OcxState = CType(resources.GetObject("AxWatch3.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'AxWatch1
        '
        resources.ApplyResources(Me.AxWatch1, "AxWatch1")
        Me.AxWatch1.Name = "AxWatch1"
        Me.AxWatch1.OcxState = CType(resources.GetObject("AxWatch1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.ForeColor = System.Drawing.Color.LightGray
        Me.Label130.Name = "Label130"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Ivory
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'TmrState
        '
        Me.TmrState.Interval = 60000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label131.Name = "Label131"
        '
        'Frm_Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmMain
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LblPCTime)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.AxWatch16)
        Me.Controls.Add(Me.AxWatch15)
        Me.Controls.Add(Me.AxWatch12)
        Me.Controls.Add(Me.AxWatch10)
        Me.Controls.Add(Me.AxWatch8)
        Me.Controls.Add(Me.AxWatch14)
        Me.Controls.Add(Me.AxWatch13)
        Me.Controls.Add(Me.AxWatch7)
        Me.Controls.Add(Me.AxWatch9)
        Me.Controls.Add(Me.AxWatch6)
        Me.Controls.Add(Me.AxWatch5)
        Me.Controls.Add(Me.AxWatch11)
        Me.Controls.Add(Me.AxWatch4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.AxWatch2)
        Me.Controls.Add(Me.AxWatch3)
        Me.Controls.Add(Me.AxWatch1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button6)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_Main"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Groupbox2.ResumeLayout(False)
        Me._Frame2_88.ResumeLayout(False)
        Me._Frame2_89.ResumeLayout(False)
        Me._Frame2_90.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Groupbox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Frame2_94.ResumeLayout(False)
        Me.Groupbox4.ResumeLayout(False)
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWatch1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
