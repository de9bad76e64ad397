Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        Me.TabPage17.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.TabPage69.SuspendLayout()
        Me.GroupBox119.SuspendLayout()
        Me.GroupBox120.SuspendLayout()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox121.SuspendLayout()
        CType(Me.TrackBar138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar134, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox122.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl14.SuspendLayout()
        Me.TabPage70.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl15.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox84.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox111.SuspendLayout()
        Me.GroupBox112.SuspendLayout()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar153, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.TabControl13.SuspendLayout()
        Me.TabPage67.SuspendLayout()
        Me.GroupBox113.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar154, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage68.SuspendLayout()
        Me.GroupBox114.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar155, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox115.SuspendLayout()
        Me.Panel46.SuspendLayout()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar156, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.Panel66.SuspendLayout()
        CType(Me.TrackBar157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar151, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox90.SuspendLayout()
        CType(Me.TrackBar150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox89.SuspendLayout()
        Me.Panel84.SuspendLayout()
        CType(Me.TrackBar148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl16.SuspendLayout()
        Me.TabPage39.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar146, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage41.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.Controls.Add(Me.TabPage69)
        Me.TabControl2.Controls.Add(Me.TabPage70)
        Me.TabControl2.Controls.Add(Me.TabPage18)
        Me.TabControl2.Controls.Add(Me.TabPage19)
        Me.TabControl2.Controls.Add(Me.TabPage28)
        Me.TabControl2.Controls.Add(Me.TabPage39)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.Transparent
        Me.TabPage21.Controls.Add(Me.GroupBox6)
        Me.TabPage21.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.CheckBox39)
        Me.GroupBox6.Controls.Add(Me.CheckBox38)
        Me.GroupBox6.Controls.Add(Me.Panel31)
        Me.GroupBox6.Controls.Add(Me.CheckBox2)
        Me.GroupBox6.Controls.Add(Me.CheckBox1)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.ForeColor = System.Drawing.Color.Black
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.ForeColor = System.Drawing.Color.Black
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.NumericUpDown2)
        Me.Panel31.Controls.Add(Me.NumericUpDown5)
        Me.Panel31.Controls.Add(Me.NumericUpDown4)
        Me.Panel31.Controls.Add(Me.NumericUpDown3)
        Me.Panel31.Controls.Add(Me.TrackBar4)
        Me.Panel31.Controls.Add(Me.ComboBox1)
        Me.Panel31.Controls.Add(Me.Label11)
        Me.Panel31.Controls.Add(Me.Label9)
        Me.Panel31.Controls.Add(Me.Label24)
        Me.Panel31.Controls.Add(Me.Label6)
        Me.Panel31.Controls.Add(Me.TrackBar3)
        Me.Panel31.Controls.Add(Me.Label7)
        Me.Panel31.Controls.Add(Me.Label10)
        Me.Panel31.Controls.Add(Me.Label12)
        Me.Panel31.Controls.Add(Me.Label23)
        Me.Panel31.Controls.Add(Me.Label13)
        Me.Panel31.Controls.Add(Me.Label22)
        Me.Panel31.Controls.Add(Me.Label14)
        Me.Panel31.Controls.Add(Me.Label8)
        Me.Panel31.Controls.Add(Me.Label21)
        Me.Panel31.Controls.Add(Me.TrackBar2)
        Me.Panel31.Controls.Add(Me.TrackBar1)
        Me.Panel31.Controls.Add(Me.Label41)
        Me.Panel31.Controls.Add(Me.Label40)
        Me.Panel31.Controls.Add(Me.Label39)
        Me.Panel31.Controls.Add(Me.Label32)
        resources.ApplyResources(Me.Panel31, "Panel31")
        Me.Panel31.Name = "Panel31"
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {750, 0, 0, 65536})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'TrackBar4
        '
        resources.ApplyResources(Me.TrackBar4, "TrackBar4")
        Me.TrackBar4.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar4.LargeChange = 1
        Me.TrackBar4.Maximum = 3600
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Name = "Label11"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Name = "Label9"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Sienna
        Me.Label24.Name = "Label24"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'TrackBar3
        '
        resources.ApplyResources(Me.TrackBar3, "TrackBar3")
        Me.TrackBar3.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Maximum = 3600
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Name = "Label10"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Sienna
        Me.Label23.Name = "Label23"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Sienna
        Me.Label22.Name = "Label22"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Name = "Label8"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Sienna
        Me.Label21.Name = "Label21"
        '
        'TrackBar2
        '
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Maximum = 750
        Me.TrackBar2.Minimum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar2.Value = 100
        '
        'TrackBar1
        '
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Maximum = 30000
        Me.TrackBar1.Minimum = 30
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 30
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.NumericUpDown7)
        Me.Panel5.Controls.Add(Me.NumericUpDown6)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.TrackBar6)
        Me.Panel5.Controls.Add(Me.TrackBar5)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label42)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Name = "Label15"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Sienna
        Me.Label26.Name = "Label26"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Name = "Label16"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Sienna
        Me.Label25.Name = "Label25"
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar6, "TrackBar6")
        Me.TrackBar6.LargeChange = 1
        Me.TrackBar6.Maximum = 1000
        Me.TrackBar6.Minimum = 30
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar6.Value = 30
        '
        'TrackBar5
        '
        Me.TrackBar5.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar5, "TrackBar5")
        Me.TrackBar5.LargeChange = 1
        Me.TrackBar5.Maximum = 30000
        Me.TrackBar5.Minimum = 30
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar5.Value = 30
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Name = "Label42"
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.Transparent
        Me.TabPage22.Controls.Add(Me.GroupBox4)
        Me.TabPage22.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TrackBar9)
        Me.Panel2.Controls.Add(Me.TrackBar8)
        Me.Panel2.Controls.Add(Me.NumericUpDown10)
        Me.Panel2.Controls.Add(Me.NumericUpDown9)
        Me.Panel2.Controls.Add(Me.NumericUpDown8)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.TrackBar7)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label46)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'TrackBar9
        '
        resources.ApplyResources(Me.TrackBar9, "TrackBar9")
        Me.TrackBar9.LargeChange = 1
        Me.TrackBar9.Maximum = 3600
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar8
        '
        resources.ApplyResources(Me.TrackBar8, "TrackBar8")
        Me.TrackBar8.LargeChange = 1
        Me.TrackBar8.Maximum = 1000
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown10
        '
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'NumericUpDown9
        '
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'NumericUpDown8
        '
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Sienna
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Sienna
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Sienna
        Me.Label33.Name = "Label33"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Name = "Label28"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Name = "Label27"
        '
        'TrackBar7
        '
        resources.ApplyResources(Me.TrackBar7, "TrackBar7")
        Me.TrackBar7.LargeChange = 1
        Me.TrackBar7.Maximum = 1000
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Name = "Label45"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel3)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.NumericUpDown13)
        Me.Panel3.Controls.Add(Me.NumericUpDown12)
        Me.Panel3.Controls.Add(Me.NumericUpDown11)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label77)
        Me.Panel3.Controls.Add(Me.Label88)
        Me.Panel3.Controls.Add(Me.TrackBar12)
        Me.Panel3.Controls.Add(Me.TrackBar11)
        Me.Panel3.Controls.Add(Me.Label89)
        Me.Panel3.Controls.Add(Me.Label90)
        Me.Panel3.Controls.Add(Me.TrackBar10)
        Me.Panel3.Controls.Add(Me.Label91)
        Me.Panel3.Controls.Add(Me.Label92)
        Me.Panel3.Controls.Add(Me.Label93)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.Label95)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'NumericUpDown13
        '
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'NumericUpDown12
        '
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'NumericUpDown11
        '
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.Sienna
        Me.Label38.Name = "Label38"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.Sienna
        Me.Label77.Name = "Label77"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.Sienna
        Me.Label88.Name = "Label88"
        '
        'TrackBar12
        '
        resources.ApplyResources(Me.TrackBar12, "TrackBar12")
        Me.TrackBar12.LargeChange = 1
        Me.TrackBar12.Maximum = 3600
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar11
        '
        resources.ApplyResources(Me.TrackBar11, "TrackBar11")
        Me.TrackBar11.LargeChange = 1
        Me.TrackBar11.Maximum = 1000
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Blue
        Me.Label89.Name = "Label89"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.Blue
        Me.Label90.Name = "Label90"
        '
        'TrackBar10
        '
        resources.ApplyResources(Me.TrackBar10, "TrackBar10")
        Me.TrackBar10.LargeChange = 1
        Me.TrackBar10.Maximum = 1000
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Name = "Label91"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Name = "Label93"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.Transparent
        Me.TabPage23.Controls.Add(Me.GroupBox2)
        Me.TabPage23.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.TrackBar15)
        Me.Panel6.Controls.Add(Me.TrackBar14)
        Me.Panel6.Controls.Add(Me.NumericUpDown16)
        Me.Panel6.Controls.Add(Me.NumericUpDown15)
        Me.Panel6.Controls.Add(Me.NumericUpDown14)
        Me.Panel6.Controls.Add(Me.Label96)
        Me.Panel6.Controls.Add(Me.Label97)
        Me.Panel6.Controls.Add(Me.Label98)
        Me.Panel6.Controls.Add(Me.Label99)
        Me.Panel6.Controls.Add(Me.Label100)
        Me.Panel6.Controls.Add(Me.Label101)
        Me.Panel6.Controls.Add(Me.Label102)
        Me.Panel6.Controls.Add(Me.Label103)
        Me.Panel6.Controls.Add(Me.TrackBar13)
        Me.Panel6.Controls.Add(Me.Label104)
        Me.Panel6.Controls.Add(Me.Label105)
        Me.Panel6.Controls.Add(Me.Label106)
        Me.Panel6.Controls.Add(Me.Label107)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'TrackBar15
        '
        resources.ApplyResources(Me.TrackBar15, "TrackBar15")
        Me.TrackBar15.LargeChange = 1
        Me.TrackBar15.Maximum = 3600
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar14
        '
        resources.ApplyResources(Me.TrackBar14, "TrackBar14")
        Me.TrackBar14.LargeChange = 1
        Me.TrackBar14.Maximum = 1000
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown16
        '
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        '
        'NumericUpDown15
        '
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        '
        'NumericUpDown14
        '
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.Sienna
        Me.Label98.Name = "Label98"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.Sienna
        Me.Label99.Name = "Label99"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.Sienna
        Me.Label100.Name = "Label100"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Name = "Label101"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Name = "Label102"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Name = "Label103"
        '
        'TrackBar13
        '
        resources.ApplyResources(Me.TrackBar13, "TrackBar13")
        Me.TrackBar13.LargeChange = 1
        Me.TrackBar13.Maximum = 1000
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.Name = "Label104"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Name = "Label107"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel7)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.NumericUpDown19)
        Me.Panel7.Controls.Add(Me.NumericUpDown18)
        Me.Panel7.Controls.Add(Me.NumericUpDown17)
        Me.Panel7.Controls.Add(Me.Label108)
        Me.Panel7.Controls.Add(Me.Label109)
        Me.Panel7.Controls.Add(Me.Label110)
        Me.Panel7.Controls.Add(Me.Label111)
        Me.Panel7.Controls.Add(Me.Label112)
        Me.Panel7.Controls.Add(Me.TrackBar18)
        Me.Panel7.Controls.Add(Me.TrackBar17)
        Me.Panel7.Controls.Add(Me.Label113)
        Me.Panel7.Controls.Add(Me.Label114)
        Me.Panel7.Controls.Add(Me.TrackBar16)
        Me.Panel7.Controls.Add(Me.Label115)
        Me.Panel7.Controls.Add(Me.Label116)
        Me.Panel7.Controls.Add(Me.Label117)
        Me.Panel7.Controls.Add(Me.Label118)
        Me.Panel7.Controls.Add(Me.Label119)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'NumericUpDown19
        '
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        '
        'NumericUpDown18
        '
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        '
        'NumericUpDown17
        '
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.Sienna
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.Sienna
        Me.Label111.Name = "Label111"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Sienna
        Me.Label112.Name = "Label112"
        '
        'TrackBar18
        '
        resources.ApplyResources(Me.TrackBar18, "TrackBar18")
        Me.TrackBar18.LargeChange = 1
        Me.TrackBar18.Maximum = 3600
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar17
        '
        resources.ApplyResources(Me.TrackBar17, "TrackBar17")
        Me.TrackBar17.LargeChange = 1
        Me.TrackBar17.Maximum = 1000
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Name = "Label113"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Name = "Label114"
        '
        'TrackBar16
        '
        resources.ApplyResources(Me.TrackBar16, "TrackBar16")
        Me.TrackBar16.LargeChange = 1
        Me.TrackBar16.Maximum = 1000
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Name = "Label115"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Name = "Label117"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Name = "Label118"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Name = "Label119"
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TabControl8)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage48)
        Me.TabControl8.Controls.Add(Me.TabPage49)
        Me.TabControl8.Controls.Add(Me.TabPage40)
        resources.ApplyResources(Me.TabControl8, "TabControl8")
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        '
        'TabPage48
        '
        Me.TabPage48.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage48.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.TabPage48, "TabPage48")
        Me.TabPage48.Name = "TabPage48"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox7.Controls.Add(Me.TrackBar25)
        Me.GroupBox7.Controls.Add(Me.TrackBar24)
        Me.GroupBox7.Controls.Add(Me.TrackBar23)
        Me.GroupBox7.Controls.Add(Me.TrackBar22)
        Me.GroupBox7.Controls.Add(Me.TrackBar21)
        Me.GroupBox7.Controls.Add(Me.TrackBar20)
        Me.GroupBox7.Controls.Add(Me.Label120)
        Me.GroupBox7.Controls.Add(Me.Label121)
        Me.GroupBox7.Controls.Add(Me.Label122)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Controls.Add(Me.Label124)
        Me.GroupBox7.Controls.Add(Me.Label125)
        Me.GroupBox7.Controls.Add(Me.Label126)
        Me.GroupBox7.Controls.Add(Me.Label127)
        Me.GroupBox7.Controls.Add(Me.Label128)
        Me.GroupBox7.Controls.Add(Me.Label129)
        Me.GroupBox7.Controls.Add(Me.Label130)
        Me.GroupBox7.Controls.Add(Me.Label131)
        Me.GroupBox7.Controls.Add(Me.Label132)
        Me.GroupBox7.Controls.Add(Me.Label133)
        Me.GroupBox7.Controls.Add(Me.Label134)
        Me.GroupBox7.Controls.Add(Me.Label135)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.Label137)
        Me.GroupBox7.Controls.Add(Me.Label138)
        Me.GroupBox7.Controls.Add(Me.Label139)
        Me.GroupBox7.Controls.Add(Me.Label140)
        Me.GroupBox7.Controls.Add(Me.Label141)
        Me.GroupBox7.Controls.Add(Me.Label142)
        Me.GroupBox7.Controls.Add(Me.Label143)
        Me.GroupBox7.Controls.Add(Me.Label144)
        Me.GroupBox7.Controls.Add(Me.TrackBar19)
        Me.GroupBox7.Controls.Add(Me.Label145)
        Me.GroupBox7.Controls.Add(Me.Label146)
        Me.GroupBox7.Controls.Add(Me.Label147)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'NumericUpDown26
        '
        resources.ApplyResources(Me.NumericUpDown26, "NumericUpDown26")
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        '
        'NumericUpDown25
        '
        resources.ApplyResources(Me.NumericUpDown25, "NumericUpDown25")
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        '
        'NumericUpDown24
        '
        resources.ApplyResources(Me.NumericUpDown24, "NumericUpDown24")
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        '
        'NumericUpDown23
        '
        resources.ApplyResources(Me.NumericUpDown23, "NumericUpDown23")
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown22
        '
        resources.ApplyResources(Me.NumericUpDown22, "NumericUpDown22")
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown21
        '
        resources.ApplyResources(Me.NumericUpDown21, "NumericUpDown21")
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        '
        'NumericUpDown20
        '
        resources.ApplyResources(Me.NumericUpDown20, "NumericUpDown20")
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        '
        'TrackBar25
        '
        resources.ApplyResources(Me.TrackBar25, "TrackBar25")
        Me.TrackBar25.LargeChange = 1
        Me.TrackBar25.Maximum = 3600
        Me.TrackBar25.Name = "TrackBar25"
        Me.TrackBar25.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar25.Value = 3
        '
        'TrackBar24
        '
        resources.ApplyResources(Me.TrackBar24, "TrackBar24")
        Me.TrackBar24.LargeChange = 1
        Me.TrackBar24.Maximum = 3600
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar23
        '
        resources.ApplyResources(Me.TrackBar23, "TrackBar23")
        Me.TrackBar23.LargeChange = 1
        Me.TrackBar23.Maximum = 3600
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar23.Value = 1
        '
        'TrackBar22
        '
        resources.ApplyResources(Me.TrackBar22, "TrackBar22")
        Me.TrackBar22.LargeChange = 1
        Me.TrackBar22.Maximum = 60
        Me.TrackBar22.Minimum = 3
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar22.Value = 3
        '
        'TrackBar21
        '
        resources.ApplyResources(Me.TrackBar21, "TrackBar21")
        Me.TrackBar21.LargeChange = 1
        Me.TrackBar21.Maximum = 60
        Me.TrackBar21.Minimum = 3
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar21.Value = 3
        '
        'TrackBar20
        '
        resources.ApplyResources(Me.TrackBar20, "TrackBar20")
        Me.TrackBar20.LargeChange = 1
        Me.TrackBar20.Maximum = 3600
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Name = "Label122"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Name = "Label123"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Name = "Label124"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Name = "Label125"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Name = "Label126"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.Sienna
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.Sienna
        Me.Label128.Name = "Label128"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.Blue
        Me.Label129.Name = "Label129"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.Sienna
        Me.Label130.Name = "Label130"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Name = "Label131"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.Sienna
        Me.Label132.Name = "Label132"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Name = "Label133"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.Sienna
        Me.Label134.Name = "Label134"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Name = "Label135"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label136.Name = "Label136"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.Sienna
        Me.Label137.Name = "Label137"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label138.Name = "Label138"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.Blue
        Me.Label139.Name = "Label139"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Name = "Label141"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label142.Name = "Label142"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.Sienna
        Me.Label143.Name = "Label143"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label144.Name = "Label144"
        '
        'TrackBar19
        '
        resources.ApplyResources(Me.TrackBar19, "TrackBar19")
        Me.TrackBar19.LargeChange = 1
        Me.TrackBar19.Maximum = 3600
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label145.Name = "Label145"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.Blue
        Me.Label146.Name = "Label146"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label147.Name = "Label147"
        '
        'TabPage49
        '
        Me.TabPage49.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage49.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.TabPage49, "TabPage49")
        Me.TabPage49.Name = "TabPage49"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox8.Controls.Add(Me.TrackBar31)
        Me.GroupBox8.Controls.Add(Me.TrackBar30)
        Me.GroupBox8.Controls.Add(Me.TrackBar29)
        Me.GroupBox8.Controls.Add(Me.TrackBar28)
        Me.GroupBox8.Controls.Add(Me.TrackBar27)
        Me.GroupBox8.Controls.Add(Me.Label148)
        Me.GroupBox8.Controls.Add(Me.Label149)
        Me.GroupBox8.Controls.Add(Me.Label150)
        Me.GroupBox8.Controls.Add(Me.Label151)
        Me.GroupBox8.Controls.Add(Me.Label152)
        Me.GroupBox8.Controls.Add(Me.TrackBar26)
        Me.GroupBox8.Controls.Add(Me.Label153)
        Me.GroupBox8.Controls.Add(Me.Label154)
        Me.GroupBox8.Controls.Add(Me.Label155)
        Me.GroupBox8.Controls.Add(Me.Label156)
        Me.GroupBox8.Controls.Add(Me.Label157)
        Me.GroupBox8.Controls.Add(Me.Label158)
        Me.GroupBox8.Controls.Add(Me.Label159)
        Me.GroupBox8.Controls.Add(Me.Label160)
        Me.GroupBox8.Controls.Add(Me.Label161)
        Me.GroupBox8.Controls.Add(Me.Label162)
        Me.GroupBox8.Controls.Add(Me.Label163)
        Me.GroupBox8.Controls.Add(Me.Label164)
        Me.GroupBox8.Controls.Add(Me.Label165)
        Me.GroupBox8.Controls.Add(Me.Label166)
        Me.GroupBox8.Controls.Add(Me.Label167)
        Me.GroupBox8.Controls.Add(Me.Label168)
        Me.GroupBox8.Controls.Add(Me.Label169)
        Me.GroupBox8.Controls.Add(Me.Label170)
        Me.GroupBox8.Controls.Add(Me.Label171)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'NumericUpDown32
        '
        resources.ApplyResources(Me.NumericUpDown32, "NumericUpDown32")
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        '
        'NumericUpDown31
        '
        resources.ApplyResources(Me.NumericUpDown31, "NumericUpDown31")
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        '
        'NumericUpDown30
        '
        resources.ApplyResources(Me.NumericUpDown30, "NumericUpDown30")
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        '
        'NumericUpDown29
        '
        resources.ApplyResources(Me.NumericUpDown29, "NumericUpDown29")
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        '
        'NumericUpDown28
        '
        resources.ApplyResources(Me.NumericUpDown28, "NumericUpDown28")
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        '
        'NumericUpDown27
        '
        resources.ApplyResources(Me.NumericUpDown27, "NumericUpDown27")
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        '
        'TrackBar31
        '
        resources.ApplyResources(Me.TrackBar31, "TrackBar31")
        Me.TrackBar31.LargeChange = 1
        Me.TrackBar31.Maximum = 3600
        Me.TrackBar31.Name = "TrackBar31"
        Me.TrackBar31.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar30
        '
        resources.ApplyResources(Me.TrackBar30, "TrackBar30")
        Me.TrackBar30.LargeChange = 1
        Me.TrackBar30.Maximum = 3600
    End Sub

End Class
