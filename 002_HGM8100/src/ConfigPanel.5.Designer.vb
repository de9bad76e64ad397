Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        Me.NumericUpDown58.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {600, 0, 0, 65536})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown57.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown57, "NumericUpDown57")
        Me.NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {600, 0, 0, 65536})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.ForeColor = System.Drawing.Color.Sienna
        Me.Label263.Name = "Label263"
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.ForeColor = System.Drawing.Color.Sienna
        Me.Label264.Name = "Label264"
        resources.ApplyResources(Me.TrackBar56, "TrackBar56")
        Me.TrackBar56.LargeChange = 1
        Me.TrackBar56.Maximum = 3600
        Me.TrackBar56.Name = "TrackBar56"
        Me.TrackBar56.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.TrackBar55, "TrackBar55")
        Me.TrackBar55.LargeChange = 1
        Me.TrackBar55.Maximum = 600
        Me.TrackBar55.Name = "TrackBar55"
        Me.TrackBar55.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.Name = "Label265"
        resources.ApplyResources(Me.TrackBar54, "TrackBar54")
        Me.TrackBar54.LargeChange = 1
        Me.TrackBar54.Maximum = 600
        Me.TrackBar54.Name = "TrackBar54"
        Me.TrackBar54.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.ForeColor = System.Drawing.Color.Blue
        Me.Label266.Name = "Label266"
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.ForeColor = System.Drawing.Color.Blue
        Me.Label267.Name = "Label267"
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Name = "Label268"
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Name = "Label269"
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.Name = "Label270"
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.ForeColor = System.Drawing.Color.Blue
        Me.Label271.Name = "Label271"
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.Color.Black
        Me.Label272.Name = "Label272"
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.Name = "Label273"
        Me.TabPage12.BackColor = System.Drawing.Color.Transparent
        Me.TabPage12.Controls.Add(Me.TabControl5)
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.TabControl5.Controls.Add(Me.TabPage30)
        Me.TabControl5.Controls.Add(Me.TabPage31)
        Me.TabControl5.Controls.Add(Me.TabPage32)
        Me.TabControl5.Controls.Add(Me.TabPage52)
        Me.TabControl5.Controls.Add(Me.TabPage53)
        Me.TabControl5.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.TabControl5, "TabControl5")
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabPage30.BackColor = System.Drawing.Color.Transparent
        Me.TabPage30.Controls.Add(Me.GroupBox21)
        Me.TabPage30.Controls.Add(Me.GroupBox22)
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        Me.GroupBox21.Controls.Add(Me.Panel32)
        Me.GroupBox21.Controls.Add(Me.CheckBox19)
        Me.GroupBox21.Controls.Add(Me.CheckBox20)
        Me.GroupBox21.Controls.Add(Me.ComboBox4)
        Me.GroupBox21.Controls.Add(Me.Label279)
        Me.GroupBox21.Controls.Add(Me.ComboBox5)
        Me.GroupBox21.Controls.Add(Me.Label292)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        Me.Panel32.Controls.Add(Me.Label287)
        Me.Panel32.Controls.Add(Me.NumericUpDown64)
        Me.Panel32.Controls.Add(Me.Label281)
        Me.Panel32.Controls.Add(Me.Label283)
        Me.Panel32.Controls.Add(Me.Label285)
        Me.Panel32.Controls.Add(Me.Label280)
        Me.Panel32.Controls.Add(Me.NumericUpDown63)
        Me.Panel32.Controls.Add(Me.TrackBar61)
        Me.Panel32.Controls.Add(Me.NumericUpDown62)
        Me.Panel32.Controls.Add(Me.Label282)
        Me.Panel32.Controls.Add(Me.NumericUpDown61)
        Me.Panel32.Controls.Add(Me.Label284)
        Me.Panel32.Controls.Add(Me.Label286)
        Me.Panel32.Controls.Add(Me.TrackBar60)
        Me.Panel32.Controls.Add(Me.TrackBar59)
        Me.Panel32.Controls.Add(Me.Label288)
        Me.Panel32.Controls.Add(Me.Label289)
        Me.Panel32.Controls.Add(Me.Label290)
        Me.Panel32.Controls.Add(Me.Label291)
        Me.Panel32.Controls.Add(Me.Label293)
        Me.Panel32.Controls.Add(Me.Label294)
        Me.Panel32.Controls.Add(Me.Label295)
        Me.Panel32.Controls.Add(Me.Label296)
        Me.Panel32.Controls.Add(Me.TrackBar58)
        resources.ApplyResources(Me.Panel32, "Panel32")
        Me.Panel32.Name = "Panel32"
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.ForeColor = System.Drawing.Color.Sienna
        Me.Label287.Name = "Label287"
        resources.ApplyResources(Me.NumericUpDown64, "NumericUpDown64")
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        resources.ApplyResources(Me.Label281, "Label281")
        Me.Label281.ForeColor = System.Drawing.Color.Sienna
        Me.Label281.Name = "Label281"
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.ForeColor = System.Drawing.Color.Sienna
        Me.Label283.Name = "Label283"
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.ForeColor = System.Drawing.Color.Sienna
        Me.Label285.Name = "Label285"
        resources.ApplyResources(Me.Label280, "Label280")
        Me.Label280.ForeColor = System.Drawing.Color.Blue
        Me.Label280.Name = "Label280"
        Me.NumericUpDown63.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown63, "NumericUpDown63")
        Me.NumericUpDown63.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {6000, 0, 0, 65536})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        resources.ApplyResources(Me.TrackBar61, "TrackBar61")
        Me.TrackBar61.LargeChange = 1
        Me.TrackBar61.Maximum = 200
        Me.TrackBar61.Name = "TrackBar61"
        Me.TrackBar61.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown62, "NumericUpDown62")
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.Color.Blue
        Me.Label282.Name = "Label282"
        resources.ApplyResources(Me.NumericUpDown61, "NumericUpDown61")
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Value = New Decimal(New Integer() {30, 0, 0, 0})
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.ForeColor = System.Drawing.Color.Blue
        Me.Label284.Name = "Label284"
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.ForeColor = System.Drawing.Color.Blue
        Me.Label286.Name = "Label286"
        resources.ApplyResources(Me.TrackBar60, "TrackBar60")
        Me.TrackBar60.LargeChange = 1
        Me.TrackBar60.Maximum = 6000
        Me.TrackBar60.Minimum = 100
        Me.TrackBar60.Name = "TrackBar60"
        Me.TrackBar60.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar60.Value = 100
        resources.ApplyResources(Me.TrackBar59, "TrackBar59")
        Me.TrackBar59.LargeChange = 1
        Me.TrackBar59.Maximum = 200
        Me.TrackBar59.Name = "TrackBar59"
        Me.TrackBar59.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Name = "Label288"
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Name = "Label289"
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Name = "Label290"
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.ForeColor = System.Drawing.Color.Black
        Me.Label291.Name = "Label291"
        resources.ApplyResources(Me.Label293, "Label293")
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Name = "Label293"
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Name = "Label294"
        resources.ApplyResources(Me.Label295, "Label295")
        Me.Label295.ForeColor = System.Drawing.Color.Black
        Me.Label295.Name = "Label295"
        resources.ApplyResources(Me.Label296, "Label296")
        Me.Label296.ForeColor = System.Drawing.Color.Black
        Me.Label296.Name = "Label296"
        resources.ApplyResources(Me.TrackBar58, "TrackBar58")
        Me.TrackBar58.LargeChange = 1
        Me.TrackBar58.Maximum = 30000
        Me.TrackBar58.Minimum = 30
        Me.TrackBar58.Name = "TrackBar58"
        Me.TrackBar58.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar58.Value = 30
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Black
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Black
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Name = "ComboBox4"
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.ForeColor = System.Drawing.Color.Black
        Me.Label279.Name = "Label279"
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Name = "ComboBox5"
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.Color.Black
        Me.Label292.Name = "Label292"
        Me.GroupBox22.Controls.Add(Me.Panel15)
        Me.GroupBox22.Controls.Add(Me.CheckBox21)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        Me.Panel15.Controls.Add(Me.Label298)
        Me.Panel15.Controls.Add(Me.Label300)
        Me.Panel15.Controls.Add(Me.Label299)
        Me.Panel15.Controls.Add(Me.TrackBar63)
        Me.Panel15.Controls.Add(Me.TrackBar62)
        Me.Panel15.Controls.Add(Me.Label297)
        Me.Panel15.Controls.Add(Me.NumericUpDown66)
        Me.Panel15.Controls.Add(Me.NumericUpDown65)
        Me.Panel15.Controls.Add(Me.Label301)
        Me.Panel15.Controls.Add(Me.Label302)
        Me.Panel15.Controls.Add(Me.Label303)
        Me.Panel15.Controls.Add(Me.Label304)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.ForeColor = System.Drawing.Color.Sienna
        Me.Label298.Name = "Label298"
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.ForeColor = System.Drawing.Color.Sienna
        Me.Label300.Name = "Label300"
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.ForeColor = System.Drawing.Color.Blue
        Me.Label299.Name = "Label299"
        resources.ApplyResources(Me.TrackBar63, "TrackBar63")
        Me.TrackBar63.LargeChange = 1
        Me.TrackBar63.Maximum = 1000
        Me.TrackBar63.Minimum = 30
        Me.TrackBar63.Name = "TrackBar63"
        Me.TrackBar63.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar63.Value = 30
        resources.ApplyResources(Me.TrackBar62, "TrackBar62")
        Me.TrackBar62.LargeChange = 1
        Me.TrackBar62.Maximum = 30000
        Me.TrackBar62.Minimum = 30
        Me.TrackBar62.Name = "TrackBar62"
        Me.TrackBar62.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar62.Value = 30
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.ForeColor = System.Drawing.Color.Blue
        Me.Label297.Name = "Label297"
        resources.ApplyResources(Me.NumericUpDown66, "NumericUpDown66")
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Value = New Decimal(New Integer() {30, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown65, "NumericUpDown65")
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Value = New Decimal(New Integer() {30, 0, 0, 0})
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.Name = "Label301"
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.Name = "Label302"
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Name = "Label303"
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.ForeColor = System.Drawing.Color.Black
        Me.Label304.Name = "Label304"
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox21.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = False
        Me.TabPage31.BackColor = System.Drawing.Color.Transparent
        Me.TabPage31.Controls.Add(Me.GroupBox23)
        Me.TabPage31.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.Name = "TabPage31"
        Me.GroupBox23.Controls.Add(Me.Panel16)
        Me.GroupBox23.Controls.Add(Me.CheckBox22)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        Me.Panel16.Controls.Add(Me.Label305)
        Me.Panel16.Controls.Add(Me.Label306)
        Me.Panel16.Controls.Add(Me.TrackBar65)
        Me.Panel16.Controls.Add(Me.Label307)
        Me.Panel16.Controls.Add(Me.Label308)
        Me.Panel16.Controls.Add(Me.NumericUpDown67)
        Me.Panel16.Controls.Add(Me.NumericUpDown68)
        Me.Panel16.Controls.Add(Me.TrackBar64)
        Me.Panel16.Controls.Add(Me.Label309)
        Me.Panel16.Controls.Add(Me.Label310)
        Me.Panel16.Controls.Add(Me.Label311)
        Me.Panel16.Controls.Add(Me.Label312)
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.ForeColor = System.Drawing.Color.Sienna
        Me.Label305.Name = "Label305"
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.ForeColor = System.Drawing.Color.Sienna
        Me.Label306.Name = "Label306"
        resources.ApplyResources(Me.TrackBar65, "TrackBar65")
        Me.TrackBar65.LargeChange = 1
        Me.TrackBar65.Maximum = 3600
        Me.TrackBar65.Name = "TrackBar65"
        Me.TrackBar65.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.ForeColor = System.Drawing.Color.Blue
        Me.Label307.Name = "Label307"
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.ForeColor = System.Drawing.Color.Blue
        Me.Label308.Name = "Label308"
        resources.ApplyResources(Me.NumericUpDown67, "NumericUpDown67")
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        resources.ApplyResources(Me.NumericUpDown68, "NumericUpDown68")
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        resources.ApplyResources(Me.TrackBar64, "TrackBar64")
        Me.TrackBar64.LargeChange = 1
        Me.TrackBar64.Maximum = 200
        Me.TrackBar64.Name = "TrackBar64"
        Me.TrackBar64.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.Name = "Label309"
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.Name = "Label310"
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.ForeColor = System.Drawing.Color.Black
        Me.Label311.Name = "Label311"
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.Color.Black
        Me.Label312.Name = "Label312"
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = False
        Me.GroupBox24.Controls.Add(Me.CheckBox23)
        Me.GroupBox24.Controls.Add(Me.Panel17)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = False
        Me.Panel17.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel17.Controls.Add(Me.ComboBox78)
        Me.Panel17.Controls.Add(Me.Label785)
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Name = "Panel17"
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel73)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel72)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel74)
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.Panel73.Controls.Add(Me.Label313)
        Me.Panel73.Controls.Add(Me.TrackBar66)
        Me.Panel73.Controls.Add(Me.NumericUpDown69)
        Me.Panel73.Controls.Add(Me.Label318)
        Me.Panel73.Controls.Add(Me.Label319)
        Me.Panel73.Controls.Add(Me.Label324)
        resources.ApplyResources(Me.Panel73, "Panel73")
        Me.Panel73.Name = "Panel73"
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.Color.Sienna
        Me.Label313.Name = "Label313"
        resources.ApplyResources(Me.TrackBar66, "TrackBar66")
        Me.TrackBar66.LargeChange = 1
        Me.TrackBar66.Maximum = 1000
        Me.TrackBar66.Name = "TrackBar66"
        Me.TrackBar66.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown69, "NumericUpDown69")
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.ForeColor = System.Drawing.Color.Blue
        Me.Label318.Name = "Label318"
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.Name = "Label319"
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.ForeColor = System.Drawing.Color.Black
        Me.Label324.Name = "Label324"
        Me.Panel72.Controls.Add(Me.Label314)
        Me.Panel72.Controls.Add(Me.TrackBar67)
        Me.Panel72.Controls.Add(Me.NumericUpDown70)
        Me.Panel72.Controls.Add(Me.Label317)
        Me.Panel72.Controls.Add(Me.Label320)
        Me.Panel72.Controls.Add(Me.Label323)
        resources.ApplyResources(Me.Panel72, "Panel72")
        Me.Panel72.Name = "Panel72"
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.Color.Sienna
        Me.Label314.Name = "Label314"
        resources.ApplyResources(Me.TrackBar67, "TrackBar67")
        Me.TrackBar67.LargeChange = 1
        Me.TrackBar67.Maximum = 1000
        Me.TrackBar67.Name = "TrackBar67"
        Me.TrackBar67.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown70, "NumericUpDown70")
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.ForeColor = System.Drawing.Color.Blue
        Me.Label317.Name = "Label317"
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.Name = "Label320"
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.ForeColor = System.Drawing.Color.Black
        Me.Label323.Name = "Label323"
        Me.Panel74.Controls.Add(Me.Label315)
        Me.Panel74.Controls.Add(Me.TrackBar68)
        Me.Panel74.Controls.Add(Me.NumericUpDown71)
        Me.Panel74.Controls.Add(Me.Label316)
        Me.Panel74.Controls.Add(Me.Label321)
        Me.Panel74.Controls.Add(Me.Label322)
        resources.ApplyResources(Me.Panel74, "Panel74")
        Me.Panel74.Name = "Panel74"
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.ForeColor = System.Drawing.Color.Sienna
        Me.Label315.Name = "Label315"
        resources.ApplyResources(Me.TrackBar68, "TrackBar68")
        Me.TrackBar68.LargeChange = 1
        Me.TrackBar68.Maximum = 3600
        Me.TrackBar68.Name = "TrackBar68"
        Me.TrackBar68.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown71, "NumericUpDown71")
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.Color.Blue
        Me.Label316.Name = "Label316"
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.Name = "Label321"
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.ForeColor = System.Drawing.Color.Black
        Me.Label322.Name = "Label322"
        Me.ComboBox78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox78, "ComboBox78")
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Name = "ComboBox78"
        resources.ApplyResources(Me.Label785, "Label785")
        Me.Label785.Name = "Label785"
        Me.TabPage32.BackColor = System.Drawing.Color.Transparent
        Me.TabPage32.Controls.Add(Me.GroupBox25)
        Me.TabPage32.Controls.Add(Me.GroupBox26)
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Name = "TabPage32"
        Me.GroupBox25.Controls.Add(Me.Panel18)
        Me.GroupBox25.Controls.Add(Me.CheckBox24)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        Me.Panel18.Controls.Add(Me.Label325)
        Me.Panel18.Controls.Add(Me.Label326)
        Me.Panel18.Controls.Add(Me.Label327)
        Me.Panel18.Controls.Add(Me.Label328)
        Me.Panel18.Controls.Add(Me.NumericUpDown73)
        Me.Panel18.Controls.Add(Me.NumericUpDown72)
        Me.Panel18.Controls.Add(Me.TrackBar70)
        Me.Panel18.Controls.Add(Me.TrackBar69)
        Me.Panel18.Controls.Add(Me.Label329)
        Me.Panel18.Controls.Add(Me.Label330)
        Me.Panel18.Controls.Add(Me.Label331)
        Me.Panel18.Controls.Add(Me.Label332)
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.Name = "Panel18"
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.ForeColor = System.Drawing.Color.Sienna
        Me.Label325.Name = "Label325"
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.Color.Sienna
        Me.Label326.Name = "Label326"
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.ForeColor = System.Drawing.Color.Blue
        Me.Label327.Name = "Label327"
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.ForeColor = System.Drawing.Color.Blue
        Me.Label328.Name = "Label328"
        resources.ApplyResources(Me.NumericUpDown73, "NumericUpDown73")
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        resources.ApplyResources(Me.NumericUpDown72, "NumericUpDown72")
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        resources.ApplyResources(Me.TrackBar70, "TrackBar70")
        Me.TrackBar70.LargeChange = 1
        Me.TrackBar70.Maximum = 3600
        Me.TrackBar70.Name = "TrackBar70"
        Me.TrackBar70.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.TrackBar69, "TrackBar69")
        Me.TrackBar69.LargeChange = 1
        Me.TrackBar69.Maximum = 200
        Me.TrackBar69.Name = "TrackBar69"
        Me.TrackBar69.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label329, "Label329")
        Me.Label329.Name = "Label329"
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.Name = "Label330"
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.ForeColor = System.Drawing.Color.Black
        Me.Label331.Name = "Label331"
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.ForeColor = System.Drawing.Color.Black
        Me.Label332.Name = "Label332"
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.GroupBox26.Controls.Add(Me.CheckBox25)
        Me.GroupBox26.Controls.Add(Me.Panel19)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = False
        Me.Panel19.Controls.Add(Me.ComboBox79)
        Me.Panel19.Controls.Add(Me.Label786)
        Me.Panel19.Controls.Add(Me.FlowLayoutPanel2)
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.Name = "Panel19"
        Me.ComboBox79.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox79.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox79, "ComboBox79")
        Me.ComboBox79.Name = "ComboBox79"
        resources.ApplyResources(Me.Label786, "Label786")
        Me.Label786.Name = "Label786"
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel77)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel76)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel75)
        resources.ApplyResources(Me.FlowLayoutPanel2, "FlowLayoutPanel2")
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.Panel77.Controls.Add(Me.Label338)
        Me.Panel77.Controls.Add(Me.Label333)
        Me.Panel77.Controls.Add(Me.NumericUpDown74)
        Me.Panel77.Controls.Add(Me.TrackBar71)
        Me.Panel77.Controls.Add(Me.Label339)
        Me.Panel77.Controls.Add(Me.Label344)
        resources.ApplyResources(Me.Panel77, "Panel77")
        Me.Panel77.Name = "Panel77"
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.ForeColor = System.Drawing.Color.Blue
        Me.Label338.Name = "Label338"
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.ForeColor = System.Drawing.Color.Sienna
        Me.Label333.Name = "Label333"
        resources.ApplyResources(Me.NumericUpDown74, "NumericUpDown74")
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        resources.ApplyResources(Me.TrackBar71, "TrackBar71")
        Me.TrackBar71.LargeChange = 1
        Me.TrackBar71.Maximum = 1000
        Me.TrackBar71.Name = "TrackBar71"
        Me.TrackBar71.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.Name = "Label339"
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Name = "Label344"
        Me.Panel76.Controls.Add(Me.Label334)
        Me.Panel76.Controls.Add(Me.NumericUpDown75)
        Me.Panel76.Controls.Add(Me.TrackBar72)
        Me.Panel76.Controls.Add(Me.Label337)
        Me.Panel76.Controls.Add(Me.Label340)
        Me.Panel76.Controls.Add(Me.Label343)
        resources.ApplyResources(Me.Panel76, "Panel76")
        Me.Panel76.Name = "Panel76"
        resources.ApplyResources(Me.Label334, "Label334")
        Me.Label334.ForeColor = System.Drawing.Color.Sienna
        Me.Label334.Name = "Label334"
        resources.ApplyResources(Me.NumericUpDown75, "NumericUpDown75")
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        resources.ApplyResources(Me.TrackBar72, "TrackBar72")
        Me.TrackBar72.LargeChange = 1
        Me.TrackBar72.Maximum = 1000
        Me.TrackBar72.Name = "TrackBar72"
        Me.TrackBar72.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.ForeColor = System.Drawing.Color.Blue
        Me.Label337.Name = "Label337"
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.Name = "Label340"
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Name = "Label343"
        Me.Panel75.Controls.Add(Me.Label335)
        Me.Panel75.Controls.Add(Me.TrackBar73)
        Me.Panel75.Controls.Add(Me.NumericUpDown76)
        Me.Panel75.Controls.Add(Me.Label336)
        Me.Panel75.Controls.Add(Me.Label342)
        Me.Panel75.Controls.Add(Me.Label341)
        resources.ApplyResources(Me.Panel75, "Panel75")
        Me.Panel75.Name = "Panel75"
        resources.ApplyResources(Me.Label335, "Label335")
        Me.Label335.ForeColor = System.Drawing.Color.Sienna
        Me.Label335.Name = "Label335"
        resources.ApplyResources(Me.TrackBar73, "TrackBar73")
        Me.TrackBar73.LargeChange = 1
        Me.TrackBar73.Maximum = 3600
        Me.TrackBar73.Name = "TrackBar73"
        Me.TrackBar73.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown76, "NumericUpDown76")
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.ForeColor = System.Drawing.Color.Blue
        Me.Label336.Name = "Label336"
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Name = "Label342"
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.Name = "Label341"
        Me.TabPage52.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage52.Controls.Add(Me.GroupBox27)
        Me.TabPage52.Controls.Add(Me.GroupBox28)
        resources.ApplyResources(Me.TabPage52, "TabPage52")
        Me.TabPage52.Name = "TabPage52"
        Me.GroupBox27.Controls.Add(Me.Panel20)
        Me.GroupBox27.Controls.Add(Me.CheckBox26)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        Me.Panel20.Controls.Add(Me.Label345)
        Me.Panel20.Controls.Add(Me.Label346)
        Me.Panel20.Controls.Add(Me.Label347)
        Me.Panel20.Controls.Add(Me.Label348)
        Me.Panel20.Controls.Add(Me.NumericUpDown78)
        Me.Panel20.Controls.Add(Me.NumericUpDown77)
        Me.Panel20.Controls.Add(Me.TrackBar75)
        Me.Panel20.Controls.Add(Me.TrackBar74)
        Me.Panel20.Controls.Add(Me.Label349)
        Me.Panel20.Controls.Add(Me.Label350)
        Me.Panel20.Controls.Add(Me.Label351)
        Me.Panel20.Controls.Add(Me.Label352)
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.Name = "Panel20"
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.ForeColor = System.Drawing.Color.Sienna
        Me.Label345.Name = "Label345"
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.ForeColor = System.Drawing.Color.Sienna
        Me.Label346.Name = "Label346"
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.ForeColor = System.Drawing.Color.Blue
        Me.Label347.Name = "Label347"
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.ForeColor = System.Drawing.Color.Blue
        Me.Label348.Name = "Label348"
        resources.ApplyResources(Me.NumericUpDown78, "NumericUpDown78")
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        resources.ApplyResources(Me.NumericUpDown77, "NumericUpDown77")
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        resources.ApplyResources(Me.TrackBar75, "TrackBar75")
        Me.TrackBar75.LargeChange = 1
        Me.TrackBar75.Maximum = 3600
        Me.TrackBar75.Name = "TrackBar75"
        Me.TrackBar75.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.TrackBar74, "TrackBar74")
        Me.TrackBar74.LargeChange = 1
        Me.TrackBar74.Maximum = 200
        Me.TrackBar74.Name = "TrackBar74"
        Me.TrackBar74.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.Name = "Label349"
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.Name = "Label350"
        resources.ApplyResources(Me.Label351, "Label351")
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Name = "Label351"
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Name = "Label352"
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.GroupBox28.Controls.Add(Me.CheckBox27)
        Me.GroupBox28.Controls.Add(Me.Panel21)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.Panel21.Controls.Add(Me.ComboBox80)
        Me.Panel21.Controls.Add(Me.Label787)
        Me.Panel21.Controls.Add(Me.FlowLayoutPanel3)
        resources.ApplyResources(Me.Panel21, "Panel21")
        Me.Panel21.Name = "Panel21"
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox80, "ComboBox80")
        Me.ComboBox80.Name = "ComboBox80"
        resources.ApplyResources(Me.Label787, "Label787")
        Me.Label787.Name = "Label787"
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel80)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel79)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel78)
        resources.ApplyResources(Me.FlowLayoutPanel3, "FlowLayoutPanel3")
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.Panel80.Controls.Add(Me.Label353)
        Me.Panel80.Controls.Add(Me.Label359)
        Me.Panel80.Controls.Add(Me.NumericUpDown79)
        Me.Panel80.Controls.Add(Me.Label358)
        Me.Panel80.Controls.Add(Me.TrackBar76)
        Me.Panel80.Controls.Add(Me.Label364)
        resources.ApplyResources(Me.Panel80, "Panel80")
        Me.Panel80.Name = "Panel80"
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.ForeColor = System.Drawing.Color.Sienna
        Me.Label353.Name = "Label353"
        resources.ApplyResources(Me.Label359, "Label359")
        Me.Label359.Name = "Label359"
        resources.ApplyResources(Me.NumericUpDown79, "NumericUpDown79")
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.ForeColor = System.Drawing.Color.Blue
        Me.Label358.Name = "Label358"
        resources.ApplyResources(Me.TrackBar76, "TrackBar76")
        Me.TrackBar76.LargeChange = 1
        Me.TrackBar76.Maximum = 1000
        Me.TrackBar76.Name = "TrackBar76"
        Me.TrackBar76.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Name = "Label364"
        Me.Panel79.Controls.Add(Me.Label354)
        Me.Panel79.Controls.Add(Me.NumericUpDown80)
        Me.Panel79.Controls.Add(Me.TrackBar77)
        Me.Panel79.Controls.Add(Me.Label357)
        Me.Panel79.Controls.Add(Me.Label360)
        Me.Panel79.Controls.Add(Me.Label363)
        resources.ApplyResources(Me.Panel79, "Panel79")
        Me.Panel79.Name = "Panel79"
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.ForeColor = System.Drawing.Color.Sienna
        Me.Label354.Name = "Label354"
        resources.ApplyResources(Me.NumericUpDown80, "NumericUpDown80")
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        resources.ApplyResources(Me.TrackBar77, "TrackBar77")
        Me.TrackBar77.LargeChange = 1
        Me.TrackBar77.Maximum = 1000
        Me.TrackBar77.Name = "TrackBar77"
        Me.TrackBar77.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.ForeColor = System.Drawing.Color.Blue
        Me.Label357.Name = "Label357"
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.Name = "Label360"
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Name = "Label363"
        Me.Panel78.Controls.Add(Me.Label355)
        Me.Panel78.Controls.Add(Me.TrackBar78)
        Me.Panel78.Controls.Add(Me.NumericUpDown81)
        Me.Panel78.Controls.Add(Me.Label356)
        Me.Panel78.Controls.Add(Me.Label361)
        Me.Panel78.Controls.Add(Me.Label362)
        resources.ApplyResources(Me.Panel78, "Panel78")
        Me.Panel78.Name = "Panel78"
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.ForeColor = System.Drawing.Color.Sienna
        Me.Label355.Name = "Label355"
        resources.ApplyResources(Me.TrackBar78, "TrackBar78")
        Me.TrackBar78.LargeChange = 1
        Me.TrackBar78.Maximum = 3600
        Me.TrackBar78.Name = "TrackBar78"
        Me.TrackBar78.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown81, "NumericUpDown81")
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.ForeColor = System.Drawing.Color.Blue
        Me.Label356.Name = "Label356"
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.Name = "Label361"
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Name = "Label362"
        Me.TabPage53.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage53.Controls.Add(Me.GroupBox29)
        Me.TabPage53.Controls.Add(Me.GroupBox30)
        resources.ApplyResources(Me.TabPage53, "TabPage53")
        Me.TabPage53.Name = "TabPage53"
        Me.GroupBox29.Controls.Add(Me.Panel22)
        Me.GroupBox29.Controls.Add(Me.CheckBox28)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        Me.Panel22.Controls.Add(Me.Label365)
        Me.Panel22.Controls.Add(Me.Label366)
        Me.Panel22.Controls.Add(Me.Label367)
        Me.Panel22.Controls.Add(Me.Label368)
        Me.Panel22.Controls.Add(Me.NumericUpDown83)
        Me.Panel22.Controls.Add(Me.NumericUpDown82)
        Me.Panel22.Controls.Add(Me.TrackBar80)
        Me.Panel22.Controls.Add(Me.TrackBar79)
        Me.Panel22.Controls.Add(Me.Label369)
        Me.Panel22.Controls.Add(Me.Label370)
        Me.Panel22.Controls.Add(Me.Label371)
        Me.Panel22.Controls.Add(Me.Label372)
        resources.ApplyResources(Me.Panel22, "Panel22")
        Me.Panel22.Name = "Panel22"
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.ForeColor = System.Drawing.Color.Sienna
        Me.Label365.Name = "Label365"
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.ForeColor = System.Drawing.Color.Sienna
        Me.Label366.Name = "Label366"
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.ForeColor = System.Drawing.Color.Blue
        Me.Label367.Name = "Label367"
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.ForeColor = System.Drawing.Color.Blue
        Me.Label368.Name = "Label368"
        resources.ApplyResources(Me.NumericUpDown83, "NumericUpDown83")
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        resources.ApplyResources(Me.NumericUpDown82, "NumericUpDown82")
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        resources.ApplyResources(Me.TrackBar80, "TrackBar80")
        Me.TrackBar80.LargeChange = 1
        Me.TrackBar80.Maximum = 3600
        Me.TrackBar80.Name = "TrackBar80"
        Me.TrackBar80.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.TrackBar79, "TrackBar79")
        Me.TrackBar79.LargeChange = 1
        Me.TrackBar79.Maximum = 200
        Me.TrackBar79.Name = "TrackBar79"
        Me.TrackBar79.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.Name = "Label369"
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.Name = "Label370"
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Name = "Label371"
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Name = "Label372"
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.GroupBox30.Controls.Add(Me.CheckBox29)
        Me.GroupBox30.Controls.Add(Me.Panel23)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.Panel23.Controls.Add(Me.ComboBox81)
        Me.Panel23.Controls.Add(Me.Label788)
        Me.Panel23.Controls.Add(Me.FlowLayoutPanel4)
        Me.Panel23.Controls.Add(Me.Label4)
        Me.Panel23.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel23, "Panel23")
        Me.Panel23.Name = "Panel23"
        Me.ComboBox81.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox81.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox81, "ComboBox81")
        Me.ComboBox81.Name = "ComboBox81"
        resources.ApplyResources(Me.Label788, "Label788")
        Me.Label788.Name = "Label788"
        Me.FlowLayoutPanel4.Controls.Add(Me.Panel83)
        Me.FlowLayoutPanel4.Controls.Add(Me.Panel82)
        Me.FlowLayoutPanel4.Controls.Add(Me.Panel81)
        resources.ApplyResources(Me.FlowLayoutPanel4, "FlowLayoutPanel4")
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.Panel83.Controls.Add(Me.Label378)
        Me.Panel83.Controls.Add(Me.Label373)
        Me.Panel83.Controls.Add(Me.NumericUpDown84)
        Me.Panel83.Controls.Add(Me.TrackBar81)
        Me.Panel83.Controls.Add(Me.Label379)
        Me.Panel83.Controls.Add(Me.Label384)
        resources.ApplyResources(Me.Panel83, "Panel83")
        Me.Panel83.Name = "Panel83"
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.ForeColor = System.Drawing.Color.Blue
        Me.Label378.Name = "Label378"
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.ForeColor = System.Drawing.Color.Sienna
        Me.Label373.Name = "Label373"
        resources.ApplyResources(Me.NumericUpDown84, "NumericUpDown84")
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        resources.ApplyResources(Me.TrackBar81, "TrackBar81")
        Me.TrackBar81.LargeChange = 1
        Me.TrackBar81.Maximum = 1000
        Me.TrackBar81.Name = "TrackBar81"
        Me.TrackBar81.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.Name = "Label379"
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Name = "Label384"
        Me.Panel82.Controls.Add(Me.Label377)
        Me.Panel82.Controls.Add(Me.Label374)
        Me.Panel82.Controls.Add(Me.NumericUpDown85)
        Me.Panel82.Controls.Add(Me.TrackBar82)
        Me.Panel82.Controls.Add(Me.Label380)
        Me.Panel82.Controls.Add(Me.Label383)
        resources.ApplyResources(Me.Panel82, "Panel82")
        Me.Panel82.Name = "Panel82"
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.ForeColor = System.Drawing.Color.Blue
        Me.Label377.Name = "Label377"
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.ForeColor = System.Drawing.Color.Sienna
        Me.Label374.Name = "Label374"
        resources.ApplyResources(Me.NumericUpDown85, "NumericUpDown85")
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        resources.ApplyResources(Me.TrackBar82, "TrackBar82")
        Me.TrackBar82.LargeChange = 1
        Me.TrackBar82.Maximum = 1000
        Me.TrackBar82.Name = "TrackBar82"
        Me.TrackBar82.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.Name = "Label380"
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Name = "Label383"
        Me.Panel81.Controls.Add(Me.Label375)
        Me.Panel81.Controls.Add(Me.TrackBar83)
        Me.Panel81.Controls.Add(Me.NumericUpDown86)
        Me.Panel81.Controls.Add(Me.Label376)
        Me.Panel81.Controls.Add(Me.Label381)
        Me.Panel81.Controls.Add(Me.Label382)
        resources.ApplyResources(Me.Panel81, "Panel81")
        Me.Panel81.Name = "Panel81"
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.ForeColor = System.Drawing.Color.Sienna
        Me.Label375.Name = "Label375"
        resources.ApplyResources(Me.TrackBar83, "TrackBar83")
        Me.TrackBar83.LargeChange = 1
        Me.TrackBar83.Maximum = 3600
        Me.TrackBar83.Name = "TrackBar83"
        Me.TrackBar83.TickStyle = System.Windows.Forms.TickStyle.None
        resources.ApplyResources(Me.NumericUpDown86, "NumericUpDown86")
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.ForeColor = System.Drawing.Color.Blue
        Me.Label376.Name = "Label376"
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.Name = "Label381"
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Name = "Label382"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
    End Sub

End Class
