Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        Me.Panel35.Controls.Add(Me.Label534)
        Me.Panel35.Controls.Add(Me.Label536)
        Me.Panel35.Controls.Add(Me.Label537)
        Me.Panel35.Controls.Add(Me.Label538)
        Me.Panel35.Controls.Add(Me.Label539)
        Me.Panel35.Controls.Add(Me.Label540)
        resources.ApplyResources(Me.Panel35, "Panel35")
        Me.Panel35.Name = "Panel35"
        '
        'TrackBar123
        '
        resources.ApplyResources(Me.TrackBar123, "TrackBar123")
        Me.TrackBar123.LargeChange = 1
        Me.TrackBar123.Maximum = 3600
        Me.TrackBar123.Name = "TrackBar123"
        Me.TrackBar123.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar122
        '
        resources.ApplyResources(Me.TrackBar122, "TrackBar122")
        Me.TrackBar122.LargeChange = 1
        Me.TrackBar122.Maximum = 300
        Me.TrackBar122.Name = "TrackBar122"
        Me.TrackBar122.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar121
        '
        resources.ApplyResources(Me.TrackBar121, "TrackBar121")
        Me.TrackBar121.LargeChange = 1
        Me.TrackBar121.Maximum = 300
        Me.TrackBar121.Name = "TrackBar121"
        Me.TrackBar121.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown126
        '
        resources.ApplyResources(Me.NumericUpDown126, "NumericUpDown126")
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        '
        'NumericUpDown125
        '
        resources.ApplyResources(Me.NumericUpDown125, "NumericUpDown125")
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        '
        'Label544
        '
        resources.ApplyResources(Me.Label544, "Label544")
        Me.Label544.ForeColor = System.Drawing.Color.Sienna
        Me.Label544.Name = "Label544"
        '
        'Label548
        '
        resources.ApplyResources(Me.Label548, "Label548")
        Me.Label548.ForeColor = System.Drawing.Color.Sienna
        Me.Label548.Name = "Label548"
        '
        'NumericUpDown124
        '
        resources.ApplyResources(Me.NumericUpDown124, "NumericUpDown124")
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        '
        'Label546
        '
        resources.ApplyResources(Me.Label546, "Label546")
        Me.Label546.ForeColor = System.Drawing.Color.Sienna
        Me.Label546.Name = "Label546"
        '
        'Label529
        '
        resources.ApplyResources(Me.Label529, "Label529")
        Me.Label529.ForeColor = System.Drawing.Color.Black
        Me.Label529.Name = "Label529"
        '
        'Label530
        '
        resources.ApplyResources(Me.Label530, "Label530")
        Me.Label530.ForeColor = System.Drawing.Color.Blue
        Me.Label530.Name = "Label530"
        '
        'Label532
        '
        resources.ApplyResources(Me.Label532, "Label532")
        Me.Label532.ForeColor = System.Drawing.Color.Blue
        Me.Label532.Name = "Label532"
        '
        'Label534
        '
        resources.ApplyResources(Me.Label534, "Label534")
        Me.Label534.ForeColor = System.Drawing.Color.Blue
        Me.Label534.Name = "Label534"
        '
        'Label536
        '
        resources.ApplyResources(Me.Label536, "Label536")
        Me.Label536.ForeColor = System.Drawing.Color.Black
        Me.Label536.Name = "Label536"
        '
        'Label537
        '
        resources.ApplyResources(Me.Label537, "Label537")
        Me.Label537.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label537.Name = "Label537"
        '
        'Label538
        '
        resources.ApplyResources(Me.Label538, "Label538")
        Me.Label538.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label538.Name = "Label538"
        '
        'Label539
        '
        resources.ApplyResources(Me.Label539, "Label539")
        Me.Label539.ForeColor = System.Drawing.Color.Black
        Me.Label539.Name = "Label539"
        '
        'Label540
        '
        resources.ApplyResources(Me.Label540, "Label540")
        Me.Label540.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label540.Name = "Label540"
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox43.Checked = True
        Me.CheckBox43.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox43.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = False
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.CheckBox42)
        Me.GroupBox47.Controls.Add(Me.Panel36)
        resources.ApplyResources(Me.GroupBox47, "GroupBox47")
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.TabStop = False
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox42.Checked = True
        Me.CheckBox42.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox42.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = False
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TrackBar120)
        Me.Panel36.Controls.Add(Me.NumericUpDown123)
        Me.Panel36.Controls.Add(Me.Label533)
        Me.Panel36.Controls.Add(Me.NumericUpDown122)
        Me.Panel36.Controls.Add(Me.NumericUpDown121)
        Me.Panel36.Controls.Add(Me.Label543)
        Me.Panel36.Controls.Add(Me.TrackBar119)
        Me.Panel36.Controls.Add(Me.Label545)
        Me.Panel36.Controls.Add(Me.Label547)
        Me.Panel36.Controls.Add(Me.Label549)
        Me.Panel36.Controls.Add(Me.Label531)
        Me.Panel36.Controls.Add(Me.Label550)
        Me.Panel36.Controls.Add(Me.Label551)
        Me.Panel36.Controls.Add(Me.Label535)
        Me.Panel36.Controls.Add(Me.TrackBar118)
        Me.Panel36.Controls.Add(Me.Label552)
        Me.Panel36.Controls.Add(Me.Label553)
        Me.Panel36.Controls.Add(Me.Label554)
        resources.ApplyResources(Me.Panel36, "Panel36")
        Me.Panel36.Name = "Panel36"
        '
        'TrackBar120
        '
        resources.ApplyResources(Me.TrackBar120, "TrackBar120")
        Me.TrackBar120.LargeChange = 1
        Me.TrackBar120.Maximum = 3600
        Me.TrackBar120.Name = "TrackBar120"
        Me.TrackBar120.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown123
        '
        resources.ApplyResources(Me.NumericUpDown123, "NumericUpDown123")
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        '
        'Label533
        '
        resources.ApplyResources(Me.Label533, "Label533")
        Me.Label533.ForeColor = System.Drawing.Color.Sienna
        Me.Label533.Name = "Label533"
        '
        'NumericUpDown122
        '
        resources.ApplyResources(Me.NumericUpDown122, "NumericUpDown122")
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        '
        'NumericUpDown121
        '
        resources.ApplyResources(Me.NumericUpDown121, "NumericUpDown121")
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        '
        'Label543
        '
        resources.ApplyResources(Me.Label543, "Label543")
        Me.Label543.ForeColor = System.Drawing.Color.Blue
        Me.Label543.Name = "Label543"
        '
        'TrackBar119
        '
        resources.ApplyResources(Me.TrackBar119, "TrackBar119")
        Me.TrackBar119.LargeChange = 1
        Me.TrackBar119.Maximum = 300
        Me.TrackBar119.Name = "TrackBar119"
        Me.TrackBar119.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label545
        '
        resources.ApplyResources(Me.Label545, "Label545")
        Me.Label545.ForeColor = System.Drawing.Color.Blue
        Me.Label545.Name = "Label545"
        '
        'Label547
        '
        resources.ApplyResources(Me.Label547, "Label547")
        Me.Label547.ForeColor = System.Drawing.Color.Blue
        Me.Label547.Name = "Label547"
        '
        'Label549
        '
        resources.ApplyResources(Me.Label549, "Label549")
        Me.Label549.ForeColor = System.Drawing.Color.Black
        Me.Label549.Name = "Label549"
        '
        'Label531
        '
        resources.ApplyResources(Me.Label531, "Label531")
        Me.Label531.ForeColor = System.Drawing.Color.Sienna
        Me.Label531.Name = "Label531"
        '
        'Label550
        '
        resources.ApplyResources(Me.Label550, "Label550")
        Me.Label550.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label550.Name = "Label550"
        '
        'Label551
        '
        resources.ApplyResources(Me.Label551, "Label551")
        Me.Label551.ForeColor = System.Drawing.Color.Black
        Me.Label551.Name = "Label551"
        '
        'Label535
        '
        resources.ApplyResources(Me.Label535, "Label535")
        Me.Label535.ForeColor = System.Drawing.Color.Sienna
        Me.Label535.Name = "Label535"
        '
        'TrackBar118
        '
        resources.ApplyResources(Me.TrackBar118, "TrackBar118")
        Me.TrackBar118.LargeChange = 1
        Me.TrackBar118.Maximum = 300
        Me.TrackBar118.Name = "TrackBar118"
        Me.TrackBar118.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label552
        '
        resources.ApplyResources(Me.Label552, "Label552")
        Me.Label552.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label552.Name = "Label552"
        '
        'Label553
        '
        resources.ApplyResources(Me.Label553, "Label553")
        Me.Label553.ForeColor = System.Drawing.Color.Black
        Me.Label553.Name = "Label553"
        '
        'Label554
        '
        resources.ApplyResources(Me.Label554, "Label554")
        Me.Label554.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label554.Name = "Label554"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Button6)
        Me.GroupBox46.Controls.Add(Me.ComboBox14)
        Me.GroupBox46.Controls.Add(Me.Label541)
        Me.GroupBox46.Controls.Add(Me.ComboBox15)
        Me.GroupBox46.Controls.Add(Me.Label542)
        resources.ApplyResources(Me.GroupBox46, "GroupBox46")
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.TabStop = False
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.曲线
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Name = "ComboBox14"
        '
        'Label541
        '
        resources.ApplyResources(Me.Label541, "Label541")
        Me.Label541.ForeColor = System.Drawing.Color.Black
        Me.Label541.Name = "Label541"
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Label542
        '
        resources.ApplyResources(Me.Label542, "Label542")
        Me.Label542.ForeColor = System.Drawing.Color.Black
        Me.Label542.Name = "Label542"
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage36.Controls.Add(Me.TabControl11)
        Me.TabPage36.Controls.Add(Me.TabControl1)
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'TabControl11
        '
        Me.TabControl11.Controls.Add(Me.TabPage62)
        Me.TabControl11.Controls.Add(Me.TabPage63)
        Me.TabControl11.Controls.Add(Me.TabPage41)
        resources.ApplyResources(Me.TabControl11, "TabControl11")
        Me.TabControl11.Name = "TabControl11"
        Me.TabControl11.SelectedIndex = 0
        '
        'TabPage62
        '
        Me.TabPage62.BackColor = System.Drawing.Color.Transparent
        Me.TabPage62.Controls.Add(Me.Panel_C2)
        Me.TabPage62.Controls.Add(Me.GroupBox48)
        Me.TabPage62.Controls.Add(Me.Panel_C1)
        resources.ApplyResources(Me.TabPage62, "TabPage62")
        Me.TabPage62.Name = "TabPage62"
        Me.TabPage62.UseVisualStyleBackColor = True
        '
        'Panel_C2
        '
        Me.Panel_C2.Controls.Add(Me.GroupBox95)
        Me.Panel_C2.Controls.Add(Me.NumericUpDown168)
        Me.Panel_C2.Controls.Add(Me.Label764)
        Me.Panel_C2.Controls.Add(Me.TrackBar167)
        Me.Panel_C2.Controls.Add(Me.Label763)
        Me.Panel_C2.Controls.Add(Me.Label762)
        Me.Panel_C2.Controls.Add(Me.Label761)
        resources.ApplyResources(Me.Panel_C2, "Panel_C2")
        Me.Panel_C2.Name = "Panel_C2"
        '
        'GroupBox95
        '
        Me.GroupBox95.Controls.Add(Me.Panel70)
        Me.GroupBox95.Controls.Add(Me.CheckBox63)
        resources.ApplyResources(Me.GroupBox95, "GroupBox95")
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.TabStop = False
        '
        'Panel70
        '
        Me.Panel70.Controls.Add(Me.NumericUpDown167)
        Me.Panel70.Controls.Add(Me.Label760)
        Me.Panel70.Controls.Add(Me.NumericUpDown166)
        Me.Panel70.Controls.Add(Me.Label756)
        Me.Panel70.Controls.Add(Me.Label752)
        Me.Panel70.Controls.Add(Me.Label745)
        Me.Panel70.Controls.Add(Me.NumericUpDown165)
        Me.Panel70.Controls.Add(Me.Label759)
        Me.Panel70.Controls.Add(Me.Label755)
        Me.Panel70.Controls.Add(Me.NumericUpDown164)
        Me.Panel70.Controls.Add(Me.Label758)
        Me.Panel70.Controls.Add(Me.Label751)
        Me.Panel70.Controls.Add(Me.Label754)
        Me.Panel70.Controls.Add(Me.TrackBar166)
        Me.Panel70.Controls.Add(Me.Label750)
        Me.Panel70.Controls.Add(Me.TrackBar165)
        Me.Panel70.Controls.Add(Me.Label746)
        Me.Panel70.Controls.Add(Me.Label757)
        Me.Panel70.Controls.Add(Me.TrackBar164)
        Me.Panel70.Controls.Add(Me.Label753)
        Me.Panel70.Controls.Add(Me.Label747)
        Me.Panel70.Controls.Add(Me.Label749)
        Me.Panel70.Controls.Add(Me.TrackBar163)
        Me.Panel70.Controls.Add(Me.Label748)
        resources.ApplyResources(Me.Panel70, "Panel70")
        Me.Panel70.Name = "Panel70"
        '
        'NumericUpDown167
        '
        resources.ApplyResources(Me.NumericUpDown167, "NumericUpDown167")
        Me.NumericUpDown167.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown167.Name = "NumericUpDown167"
        '
        'Label760
        '
        resources.ApplyResources(Me.Label760, "Label760")
        Me.Label760.ForeColor = System.Drawing.Color.Blue
        Me.Label760.Name = "Label760"
        '
        'NumericUpDown166
        '
        resources.ApplyResources(Me.NumericUpDown166, "NumericUpDown166")
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown166.Name = "NumericUpDown166"
        '
        'Label756
        '
        resources.ApplyResources(Me.Label756, "Label756")
        Me.Label756.ForeColor = System.Drawing.Color.Blue
        Me.Label756.Name = "Label756"
        '
        'Label752
        '
        resources.ApplyResources(Me.Label752, "Label752")
        Me.Label752.ForeColor = System.Drawing.Color.Blue
        Me.Label752.Name = "Label752"
        '
        'Label745
        '
        resources.ApplyResources(Me.Label745, "Label745")
        Me.Label745.ForeColor = System.Drawing.Color.Blue
        Me.Label745.Name = "Label745"
        '
        'NumericUpDown165
        '
        resources.ApplyResources(Me.NumericUpDown165, "NumericUpDown165")
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown165.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown165.Name = "NumericUpDown165"
        '
        'Label759
        '
        resources.ApplyResources(Me.Label759, "Label759")
        Me.Label759.ForeColor = System.Drawing.Color.Sienna
        Me.Label759.Name = "Label759"
        '
        'Label755
        '
        resources.ApplyResources(Me.Label755, "Label755")
        Me.Label755.ForeColor = System.Drawing.Color.Sienna
        Me.Label755.Name = "Label755"
        '
        'NumericUpDown164
        '
        resources.ApplyResources(Me.NumericUpDown164, "NumericUpDown164")
        Me.NumericUpDown164.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown164.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown164.Name = "NumericUpDown164"
        '
        'Label758
        '
        resources.ApplyResources(Me.Label758, "Label758")
        Me.Label758.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label758.Name = "Label758"
        '
        'Label751
        '
        resources.ApplyResources(Me.Label751, "Label751")
        Me.Label751.ForeColor = System.Drawing.Color.Sienna
        Me.Label751.Name = "Label751"
        '
        'Label754
        '
        resources.ApplyResources(Me.Label754, "Label754")
        Me.Label754.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label754.Name = "Label754"
        '
        'TrackBar166
        '
        resources.ApplyResources(Me.TrackBar166, "TrackBar166")
        Me.TrackBar166.LargeChange = 1
        Me.TrackBar166.Maximum = 3600
        Me.TrackBar166.Name = "TrackBar166"
        Me.TrackBar166.Tag = "0"
        Me.TrackBar166.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label750
        '
        resources.ApplyResources(Me.Label750, "Label750")
        Me.Label750.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label750.Name = "Label750"
        '
        'TrackBar165
        '
        resources.ApplyResources(Me.TrackBar165, "TrackBar165")
        Me.TrackBar165.LargeChange = 1
        Me.TrackBar165.Maximum = 3600
        Me.TrackBar165.Name = "TrackBar165"
        Me.TrackBar165.Tag = "0"
        Me.TrackBar165.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar165.Value = 155
        '
        'Label746
        '
        resources.ApplyResources(Me.Label746, "Label746")
        Me.Label746.ForeColor = System.Drawing.Color.Sienna
        Me.Label746.Name = "Label746"
        '
        'Label757
        '
        resources.ApplyResources(Me.Label757, "Label757")
        Me.Label757.ForeColor = System.Drawing.Color.Black
        Me.Label757.Name = "Label757"
        '
        'TrackBar164
        '
        resources.ApplyResources(Me.TrackBar164, "TrackBar164")
        Me.TrackBar164.LargeChange = 1
        Me.TrackBar164.Maximum = 1000
        Me.TrackBar164.Minimum = -50
        Me.TrackBar164.Name = "TrackBar164"
        Me.TrackBar164.Tag = "0"
        Me.TrackBar164.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label753
        '
        resources.ApplyResources(Me.Label753, "Label753")
        Me.Label753.ForeColor = System.Drawing.Color.Black
        Me.Label753.Name = "Label753"
        '
        'Label747
        '
        resources.ApplyResources(Me.Label747, "Label747")
        Me.Label747.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label747.Name = "Label747"
        '
        'Label749
        '
        resources.ApplyResources(Me.Label749, "Label749")
        Me.Label749.ForeColor = System.Drawing.Color.Black
        Me.Label749.Name = "Label749"
        '
        'TrackBar163
        '
        resources.ApplyResources(Me.TrackBar163, "TrackBar163")
        Me.TrackBar163.LargeChange = 1
        Me.TrackBar163.Maximum = 1000
        Me.TrackBar163.Minimum = -50
        Me.TrackBar163.Name = "TrackBar163"
        Me.TrackBar163.Tag = "0"
        Me.TrackBar163.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label748
        '
        resources.ApplyResources(Me.Label748, "Label748")
        Me.Label748.ForeColor = System.Drawing.Color.Black
        Me.Label748.Name = "Label748"
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox63.Checked = True
        Me.CheckBox63.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox63.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = False
        '
        'NumericUpDown168
        '
        resources.ApplyResources(Me.NumericUpDown168, "NumericUpDown168")
        Me.NumericUpDown168.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown168.Name = "NumericUpDown168"
        '
        'Label764
        '
        resources.ApplyResources(Me.Label764, "Label764")
        Me.Label764.ForeColor = System.Drawing.Color.Blue
        Me.Label764.Name = "Label764"
        '
        'TrackBar167
        '
        resources.ApplyResources(Me.TrackBar167, "TrackBar167")
        Me.TrackBar167.LargeChange = 1
        Me.TrackBar167.Maximum = 3600
        Me.TrackBar167.Name = "TrackBar167"
        Me.TrackBar167.Tag = "0"
        Me.TrackBar167.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label763
        '
        resources.ApplyResources(Me.Label763, "Label763")
        Me.Label763.ForeColor = System.Drawing.Color.Sienna
        Me.Label763.Name = "Label763"
        '
        'Label762
        '
        resources.ApplyResources(Me.Label762, "Label762")
        Me.Label762.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label762.Name = "Label762"
        '
        'Label761
        '
        resources.ApplyResources(Me.Label761, "Label761")
        Me.Label761.ForeColor = System.Drawing.Color.Black
        Me.Label761.Name = "Label761"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Panel37)
        Me.GroupBox48.Controls.Add(Me.ComboBox18)
        Me.GroupBox48.Controls.Add(Me.Label558)
        resources.ApplyResources(Me.GroupBox48, "GroupBox48")
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.TabStop = False
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.TextBox1)
        Me.Panel37.Controls.Add(Me.Label555)
        Me.Panel37.Controls.Add(Me.Button7)
        Me.Panel37.Controls.Add(Me.ComboBox16)
        Me.Panel37.Controls.Add(Me.Label556)
        Me.Panel37.Controls.Add(Me.ComboBox17)
        Me.Panel37.Controls.Add(Me.Label557)
        resources.ApplyResources(Me.Panel37, "Panel37")
        Me.Panel37.Name = "Panel37"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label555
        '
        resources.ApplyResources(Me.Label555, "Label555")
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.Name = "Label555"
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.曲线
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label556
        '
        resources.ApplyResources(Me.Label556, "Label556")
        Me.Label556.ForeColor = System.Drawing.Color.Black
        Me.Label556.Name = "Label556"
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Name = "ComboBox17"
        '
        'Label557
        '
        resources.ApplyResources(Me.Label557, "Label557")
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Name = "Label557"
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Name = "ComboBox18"
        '
        'Label558
        '
        resources.ApplyResources(Me.Label558, "Label558")
        Me.Label558.ForeColor = System.Drawing.Color.Black
        Me.Label558.Name = "Label558"
        '
        'Panel_C1
        '
        Me.Panel_C1.Controls.Add(Me.GroupBox50)
        Me.Panel_C1.Controls.Add(Me.GroupBox49)
        resources.ApplyResources(Me.Panel_C1, "Panel_C1")
        Me.Panel_C1.Name = "Panel_C1"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.CheckBox44)
        Me.GroupBox50.Controls.Add(Me.Panel39)
        resources.ApplyResources(Me.GroupBox50, "GroupBox50")
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.TabStop = False
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox44.Checked = True
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.NumericUpDown128)
        Me.Panel39.Controls.Add(Me.NumericUpDown127)
        Me.Panel39.Controls.Add(Me.Label567)
        Me.Panel39.Controls.Add(Me.Label560)
        Me.Panel39.Controls.Add(Me.Label562)
        Me.Panel39.Controls.Add(Me.Label569)
        Me.Panel39.Controls.Add(Me.TrackBar125)
        Me.Panel39.Controls.Add(Me.TrackBar124)
        Me.Panel39.Controls.Add(Me.Label571)
        Me.Panel39.Controls.Add(Me.Label572)
        Me.Panel39.Controls.Add(Me.Label573)
        Me.Panel39.Controls.Add(Me.Label574)
        resources.ApplyResources(Me.Panel39, "Panel39")
        Me.Panel39.Name = "Panel39"
        '
        'NumericUpDown128
        '
        resources.ApplyResources(Me.NumericUpDown128, "NumericUpDown128")
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown128.Name = "NumericUpDown128"
        '
        'NumericUpDown127
        '
        resources.ApplyResources(Me.NumericUpDown127, "NumericUpDown127")
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown127.Name = "NumericUpDown127"
        '
        'Label567
        '
        resources.ApplyResources(Me.Label567, "Label567")
        Me.Label567.ForeColor = System.Drawing.Color.Blue
        Me.Label567.Name = "Label567"
        '
        'Label560
        '
        resources.ApplyResources(Me.Label560, "Label560")
        Me.Label560.ForeColor = System.Drawing.Color.Sienna
        Me.Label560.Name = "Label560"
        '
        'Label562
        '
        resources.ApplyResources(Me.Label562, "Label562")
        Me.Label562.ForeColor = System.Drawing.Color.Sienna
        Me.Label562.Name = "Label562"
        '
        'Label569
        '
        resources.ApplyResources(Me.Label569, "Label569")
        Me.Label569.ForeColor = System.Drawing.Color.Blue
        Me.Label569.Name = "Label569"
        '
        'TrackBar125
        '
        resources.ApplyResources(Me.TrackBar125, "TrackBar125")
        Me.TrackBar125.LargeChange = 1
        Me.TrackBar125.Maximum = 3600
        Me.TrackBar125.Name = "TrackBar125"
        Me.TrackBar125.Tag = "0"
        Me.TrackBar125.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar124
        '
        resources.ApplyResources(Me.TrackBar124, "TrackBar124")
        Me.TrackBar124.LargeChange = 1
        Me.TrackBar124.Maximum = 1000
        Me.TrackBar124.Name = "TrackBar124"
        Me.TrackBar124.Tag = "0"
        Me.TrackBar124.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label571
        '
        resources.ApplyResources(Me.Label571, "Label571")
        Me.Label571.ForeColor = System.Drawing.Color.Black
        Me.Label571.Name = "Label571"
        '
        'Label572
        '
        resources.ApplyResources(Me.Label572, "Label572")
        Me.Label572.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label572.Name = "Label572"
        '
        'Label573
        '
        resources.ApplyResources(Me.Label573, "Label573")
        Me.Label573.ForeColor = System.Drawing.Color.Black
        Me.Label573.Name = "Label573"
        '
        'Label574
        '
        resources.ApplyResources(Me.Label574, "Label574")
        Me.Label574.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label574.Name = "Label574"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.CheckBox45)
        Me.GroupBox49.Controls.Add(Me.Panel38)
        resources.ApplyResources(Me.GroupBox49, "GroupBox49")
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.TabStop = False
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.TrackBar127)
        Me.Panel38.Controls.Add(Me.Label570)
        Me.Panel38.Controls.Add(Me.NumericUpDown130)
        Me.Panel38.Controls.Add(Me.NumericUpDown129)
        Me.Panel38.Controls.Add(Me.Label568)
        Me.Panel38.Controls.Add(Me.Label559)
        Me.Panel38.Controls.Add(Me.Label561)
        Me.Panel38.Controls.Add(Me.TrackBar126)
        Me.Panel38.Controls.Add(Me.Label563)
        Me.Panel38.Controls.Add(Me.Label564)
        Me.Panel38.Controls.Add(Me.Label565)
        Me.Panel38.Controls.Add(Me.Label566)
        resources.ApplyResources(Me.Panel38, "Panel38")
        Me.Panel38.Name = "Panel38"
        '
        'TrackBar127
        '
        resources.ApplyResources(Me.TrackBar127, "TrackBar127")
        Me.TrackBar127.LargeChange = 1
        Me.TrackBar127.Maximum = 3600
        Me.TrackBar127.Name = "TrackBar127"
        Me.TrackBar127.Tag = "0"
        Me.TrackBar127.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label570
        '
        resources.ApplyResources(Me.Label570, "Label570")
        Me.Label570.ForeColor = System.Drawing.Color.Sienna
        Me.Label570.Name = "Label570"
        '
        'NumericUpDown130
        '
        resources.ApplyResources(Me.NumericUpDown130, "NumericUpDown130")
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        '
        'NumericUpDown129
        '
        resources.ApplyResources(Me.NumericUpDown129, "NumericUpDown129")
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        '
        'Label568
        '
        resources.ApplyResources(Me.Label568, "Label568")
        Me.Label568.ForeColor = System.Drawing.Color.Sienna
        Me.Label568.Name = "Label568"
        '
        'Label559
        '
        resources.ApplyResources(Me.Label559, "Label559")
        Me.Label559.ForeColor = System.Drawing.Color.Blue
        Me.Label559.Name = "Label559"
        '
        'Label561
        '
        resources.ApplyResources(Me.Label561, "Label561")
        Me.Label561.ForeColor = System.Drawing.Color.Blue
        Me.Label561.Name = "Label561"
        '
        'TrackBar126
        '
        resources.ApplyResources(Me.TrackBar126, "TrackBar126")
        Me.TrackBar126.LargeChange = 1
        Me.TrackBar126.Maximum = 1000
        Me.TrackBar126.Name = "TrackBar126"
        Me.TrackBar126.Tag = "0"
        Me.TrackBar126.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label563
        '
        resources.ApplyResources(Me.Label563, "Label563")
        Me.Label563.ForeColor = System.Drawing.Color.Black
        Me.Label563.Name = "Label563"
        '
        'Label564
        '
        resources.ApplyResources(Me.Label564, "Label564")
        Me.Label564.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label564.Name = "Label564"
        '
        'Label565
        '
        resources.ApplyResources(Me.Label565, "Label565")
        Me.Label565.ForeColor = System.Drawing.Color.Black
        Me.Label565.Name = "Label565"
        '
        'Label566
        '
        resources.ApplyResources(Me.Label566, "Label566")
        Me.Label566.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label566.Name = "Label566"
        '
        'TabPage63
        '
        Me.TabPage63.BackColor = System.Drawing.Color.Transparent
        Me.TabPage63.Controls.Add(Me.Panel_C4)
        Me.TabPage63.Controls.Add(Me.Panel_C3)
        resources.ApplyResources(Me.TabPage63, "TabPage63")
        Me.TabPage63.Name = "TabPage63"
        Me.TabPage63.UseVisualStyleBackColor = True
        '
        'Panel_C4
        '
        Me.Panel_C4.Controls.Add(Me.NumericUpDown169)
        Me.Panel_C4.Controls.Add(Me.GroupBox96)
        Me.Panel_C4.Controls.Add(Me.Label765)
        Me.Panel_C4.Controls.Add(Me.TrackBar168)
        Me.Panel_C4.Controls.Add(Me.Label778)
        Me.Panel_C4.Controls.Add(Me.Label772)
        Me.Panel_C4.Controls.Add(Me.Label768)
        resources.ApplyResources(Me.Panel_C4, "Panel_C4")
        Me.Panel_C4.Name = "Panel_C4"
        '
        'NumericUpDown169
        '
        resources.ApplyResources(Me.NumericUpDown169, "NumericUpDown169")
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown169.Name = "NumericUpDown169"
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.Panel71)
        Me.GroupBox96.Controls.Add(Me.CheckBox64)
        resources.ApplyResources(Me.GroupBox96, "GroupBox96")
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.TabStop = False
        '
        'Panel71
        '
        Me.Panel71.Controls.Add(Me.NumericUpDown170)
        Me.Panel71.Controls.Add(Me.Label766)
        Me.Panel71.Controls.Add(Me.NumericUpDown171)
        Me.Panel71.Controls.Add(Me.Label767)
        Me.Panel71.Controls.Add(Me.NumericUpDown172)
        Me.Panel71.Controls.Add(Me.Label769)
        Me.Panel71.Controls.Add(Me.Label770)
        Me.Panel71.Controls.Add(Me.Label771)
        Me.Panel71.Controls.Add(Me.NumericUpDown173)
        Me.Panel71.Controls.Add(Me.Label773)
        Me.Panel71.Controls.Add(Me.Label774)
        Me.Panel71.Controls.Add(Me.Label775)
        Me.Panel71.Controls.Add(Me.Label776)
        Me.Panel71.Controls.Add(Me.TrackBar169)
        Me.Panel71.Controls.Add(Me.Label777)
        Me.Panel71.Controls.Add(Me.TrackBar170)
        Me.Panel71.Controls.Add(Me.Label779)
        Me.Panel71.Controls.Add(Me.Label780)
        Me.Panel71.Controls.Add(Me.TrackBar171)
        Me.Panel71.Controls.Add(Me.Label781)
        Me.Panel71.Controls.Add(Me.Label782)
        Me.Panel71.Controls.Add(Me.Label783)
        Me.Panel71.Controls.Add(Me.TrackBar172)
        Me.Panel71.Controls.Add(Me.Label784)
        resources.ApplyResources(Me.Panel71, "Panel71")
        Me.Panel71.Name = "Panel71"
        '
        'NumericUpDown170
        '
        resources.ApplyResources(Me.NumericUpDown170, "NumericUpDown170")
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown170.Name = "NumericUpDown170"
        '
        'Label766
        '
        resources.ApplyResources(Me.Label766, "Label766")
        Me.Label766.ForeColor = System.Drawing.Color.Blue
        Me.Label766.Name = "Label766"
        '
        'NumericUpDown171
        '
        resources.ApplyResources(Me.NumericUpDown171, "NumericUpDown171")
        Me.NumericUpDown171.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown171.Name = "NumericUpDown171"
        '
        'Label767
        '
        resources.ApplyResources(Me.Label767, "Label767")
        Me.Label767.ForeColor = System.Drawing.Color.Blue
        Me.Label767.Name = "Label767"
        '
        'NumericUpDown172
        '
        resources.ApplyResources(Me.NumericUpDown172, "NumericUpDown172")
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown172.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown172.Name = "NumericUpDown172"
        '
        'Label769
        '
        resources.ApplyResources(Me.Label769, "Label769")
        Me.Label769.ForeColor = System.Drawing.Color.Sienna
        Me.Label769.Name = "Label769"
        '
        'Label770
        '
        resources.ApplyResources(Me.Label770, "Label770")
        Me.Label770.ForeColor = System.Drawing.Color.Blue
        Me.Label770.Name = "Label770"
        '
        'Label771
        '
        resources.ApplyResources(Me.Label771, "Label771")
        Me.Label771.ForeColor = System.Drawing.Color.Sienna
        Me.Label771.Name = "Label771"
        '
        'NumericUpDown173
        '
        resources.ApplyResources(Me.NumericUpDown173, "NumericUpDown173")
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown173.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        '
        'Label773
        '
        resources.ApplyResources(Me.Label773, "Label773")
        Me.Label773.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label773.Name = "Label773"
        '
        'Label774
        '
        resources.ApplyResources(Me.Label774, "Label774")
        Me.Label774.ForeColor = System.Drawing.Color.Sienna
        Me.Label774.Name = "Label774"
        '
        'Label775
        '
        resources.ApplyResources(Me.Label775, "Label775")
        Me.Label775.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label775.Name = "Label775"
        '
        'Label776
        '
        resources.ApplyResources(Me.Label776, "Label776")
        Me.Label776.ForeColor = System.Drawing.Color.Blue
        Me.Label776.Name = "Label776"
        '
        'TrackBar169
        '
        resources.ApplyResources(Me.TrackBar169, "TrackBar169")
        Me.TrackBar169.LargeChange = 1
        Me.TrackBar169.Maximum = 3600
        Me.TrackBar169.Name = "TrackBar169"
        Me.TrackBar169.Tag = "0"
        Me.TrackBar169.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar169.Value = 155
        '
        'Label777
        '
        resources.ApplyResources(Me.Label777, "Label777")
        Me.Label777.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label777.Name = "Label777"
        '
        'TrackBar170
        '
        resources.ApplyResources(Me.TrackBar170, "TrackBar170")
        Me.TrackBar170.LargeChange = 1
        Me.TrackBar170.Maximum = 3600
        Me.TrackBar170.Name = "TrackBar170"
        Me.TrackBar170.Tag = "0"
        Me.TrackBar170.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar170.Value = 155
        '
        'Label779
        '
        resources.ApplyResources(Me.Label779, "Label779")
        Me.Label779.ForeColor = System.Drawing.Color.Sienna
        Me.Label779.Name = "Label779"
        '
        'Label780
        '
        resources.ApplyResources(Me.Label780, "Label780")
        Me.Label780.ForeColor = System.Drawing.Color.Black
        Me.Label780.Name = "Label780"
        '
        'TrackBar171
        '
        resources.ApplyResources(Me.TrackBar171, "TrackBar171")
        Me.TrackBar171.LargeChange = 1
        Me.TrackBar171.Maximum = 1000
        Me.TrackBar171.Minimum = -50
        Me.TrackBar171.Name = "TrackBar171"
        Me.TrackBar171.Tag = "0"
        Me.TrackBar171.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label781
        '
        resources.ApplyResources(Me.Label781, "Label781")
        Me.Label781.ForeColor = System.Drawing.Color.Black
        Me.Label781.Name = "Label781"
        '
        'Label782
        '
        resources.ApplyResources(Me.Label782, "Label782")
        Me.Label782.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label782.Name = "Label782"
        '
        'Label783
        '
        resources.ApplyResources(Me.Label783, "Label783")
        Me.Label783.ForeColor = System.Drawing.Color.Black
        Me.Label783.Name = "Label783"
        '
        'TrackBar172
        '
        resources.ApplyResources(Me.TrackBar172, "TrackBar172")
        Me.TrackBar172.LargeChange = 1
        Me.TrackBar172.Maximum = 1000
        Me.TrackBar172.Minimum = -50
        Me.TrackBar172.Name = "TrackBar172"
        Me.TrackBar172.Tag = "0"
        Me.TrackBar172.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label784
        '
        resources.ApplyResources(Me.Label784, "Label784")
        Me.Label784.ForeColor = System.Drawing.Color.Black
        Me.Label784.Name = "Label784"
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox64.Checked = True
        Me.CheckBox64.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox64.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = False
        '
        'Label765
        '
        resources.ApplyResources(Me.Label765, "Label765")
        Me.Label765.ForeColor = System.Drawing.Color.Blue
        Me.Label765.Name = "Label765"
        '
        'TrackBar168
        '
        resources.ApplyResources(Me.TrackBar168, "TrackBar168")
        Me.TrackBar168.LargeChange = 1
        Me.TrackBar168.Maximum = 3600
        Me.TrackBar168.Name = "TrackBar168"
        Me.TrackBar168.Tag = "0"
        Me.TrackBar168.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar168.Value = 155
        '
        'Label778
        '
        resources.ApplyResources(Me.Label778, "Label778")
        Me.Label778.ForeColor = System.Drawing.Color.Black
        Me.Label778.Name = "Label778"
        '
        'Label772
        '
        resources.ApplyResources(Me.Label772, "Label772")
        Me.Label772.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label772.Name = "Label772"
        '
        'Label768
        '
        resources.ApplyResources(Me.Label768, "Label768")
        Me.Label768.ForeColor = System.Drawing.Color.Sienna
        Me.Label768.Name = "Label768"
        '
        'Panel_C3
        '
        Me.Panel_C3.Controls.Add(Me.GroupBox51)
        Me.Panel_C3.Controls.Add(Me.GroupBox52)
        resources.ApplyResources(Me.Panel_C3, "Panel_C3")
        Me.Panel_C3.Name = "Panel_C3"
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Panel40)
        Me.GroupBox51.Controls.Add(Me.CheckBox46)
        resources.ApplyResources(Me.GroupBox51, "GroupBox51")
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.TabStop = False
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Label576)
        Me.Panel40.Controls.Add(Me.NumericUpDown133)
        Me.Panel40.Controls.Add(Me.NumericUpDown132)
        Me.Panel40.Controls.Add(Me.NumericUpDown131)
        Me.Panel40.Controls.Add(Me.Label575)
        Me.Panel40.Controls.Add(Me.Label577)
        Me.Panel40.Controls.Add(Me.Label578)
        Me.Panel40.Controls.Add(Me.Label579)
        Me.Panel40.Controls.Add(Me.Label580)
        Me.Panel40.Controls.Add(Me.Label581)
        Me.Panel40.Controls.Add(Me.TrackBar130)
        Me.Panel40.Controls.Add(Me.Label582)
        Me.Panel40.Controls.Add(Me.TrackBar129)
        Me.Panel40.Controls.Add(Me.Label583)
        Me.Panel40.Controls.Add(Me.Label584)
        Me.Panel40.Controls.Add(Me.TrackBar128)
        Me.Panel40.Controls.Add(Me.Label585)
        Me.Panel40.Controls.Add(Me.Label586)
        resources.ApplyResources(Me.Panel40, "Panel40")
        Me.Panel40.Name = "Panel40"
        '
        'Label576
        '
        resources.ApplyResources(Me.Label576, "Label576")
        Me.Label576.ForeColor = System.Drawing.Color.Sienna
        Me.Label576.Name = "Label576"
        '
        'NumericUpDown133
        '
        resources.ApplyResources(Me.NumericUpDown133, "NumericUpDown133")
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        '
        'NumericUpDown132
        '
        resources.ApplyResources(Me.NumericUpDown132, "NumericUpDown132")
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        '
        'NumericUpDown131
        '
        resources.ApplyResources(Me.NumericUpDown131, "NumericUpDown131")
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        '
        'Label575
        '
        resources.ApplyResources(Me.Label575, "Label575")
        Me.Label575.ForeColor = System.Drawing.Color.Blue
        Me.Label575.Name = "Label575"
        '
        'Label577
        '
        resources.ApplyResources(Me.Label577, "Label577")
        Me.Label577.ForeColor = System.Drawing.Color.Blue
        Me.Label577.Name = "Label577"
        '
        'Label578
        '
        resources.ApplyResources(Me.Label578, "Label578")
        Me.Label578.ForeColor = System.Drawing.Color.Sienna
        Me.Label578.Name = "Label578"
        '
        'Label579
        '
        resources.ApplyResources(Me.Label579, "Label579")
        Me.Label579.ForeColor = System.Drawing.Color.Blue
        Me.Label579.Name = "Label579"
        '
        'Label580
        '
        resources.ApplyResources(Me.Label580, "Label580")
        Me.Label580.ForeColor = System.Drawing.Color.Sienna
        Me.Label580.Name = "Label580"
        '
        'Label581
        '
        resources.ApplyResources(Me.Label581, "Label581")
        Me.Label581.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label581.Name = "Label581"
        '
        'TrackBar130
        '
        resources.ApplyResources(Me.TrackBar130, "TrackBar130")
        Me.TrackBar130.LargeChange = 1
        Me.TrackBar130.Maximum = 3600
        Me.TrackBar130.Name = "TrackBar130"
        Me.TrackBar130.Tag = "0"
        Me.TrackBar130.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label582
        '
        resources.ApplyResources(Me.Label582, "Label582")
        Me.Label582.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label582.Name = "Label582"
        '
        'TrackBar129
        '
        resources.ApplyResources(Me.TrackBar129, "TrackBar129")
        Me.TrackBar129.LargeChange = 1
        Me.TrackBar129.Maximum = 1000
        Me.TrackBar129.Name = "TrackBar129"
        Me.TrackBar129.Tag = "0"
        Me.TrackBar129.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label583
        '
        resources.ApplyResources(Me.Label583, "Label583")
        Me.Label583.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label583.Name = "Label583"
        '
        'Label584
        '
        resources.ApplyResources(Me.Label584, "Label584")
        Me.Label584.ForeColor = System.Drawing.Color.Black
        Me.Label584.Name = "Label584"
        '
        'TrackBar128
        '
        resources.ApplyResources(Me.TrackBar128, "TrackBar128")
        Me.TrackBar128.LargeChange = 1
        Me.TrackBar128.Maximum = 1000
        Me.TrackBar128.Name = "TrackBar128"
        Me.TrackBar128.Tag = "0"
        Me.TrackBar128.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label585
        '
        resources.ApplyResources(Me.Label585, "Label585")
        Me.Label585.ForeColor = System.Drawing.Color.Black
        Me.Label585.Name = "Label585"
        '
        'Label586
        '
        resources.ApplyResources(Me.Label586, "Label586")
        Me.Label586.ForeColor = System.Drawing.Color.Black
        Me.Label586.Name = "Label586"
        '
        'CheckBox46
        '
        Me.CheckBox46.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = False
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.CheckBox47)
        Me.GroupBox52.Controls.Add(Me.Panel41)
        resources.ApplyResources(Me.GroupBox52, "GroupBox52")
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.TabStop = False
        '
        'CheckBox47
        '
        Me.CheckBox47.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox47.Checked = True
        Me.CheckBox47.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.NumericUpDown136)
        Me.Panel41.Controls.Add(Me.NumericUpDown135)
        Me.Panel41.Controls.Add(Me.NumericUpDown134)
        Me.Panel41.Controls.Add(Me.Label587)
        Me.Panel41.Controls.Add(Me.Label588)
        Me.Panel41.Controls.Add(Me.Label589)
        Me.Panel41.Controls.Add(Me.Label590)
        Me.Panel41.Controls.Add(Me.Label591)
        Me.Panel41.Controls.Add(Me.Label592)
        Me.Panel41.Controls.Add(Me.Label593)
        Me.Panel41.Controls.Add(Me.TrackBar133)
        Me.Panel41.Controls.Add(Me.Label594)
        Me.Panel41.Controls.Add(Me.TrackBar132)
        Me.Panel41.Controls.Add(Me.Label595)
        Me.Panel41.Controls.Add(Me.Label596)
        Me.Panel41.Controls.Add(Me.TrackBar131)
        Me.Panel41.Controls.Add(Me.Label597)
        Me.Panel41.Controls.Add(Me.Label598)
        resources.ApplyResources(Me.Panel41, "Panel41")
        Me.Panel41.Name = "Panel41"
        '
        'NumericUpDown136
        '
        resources.ApplyResources(Me.NumericUpDown136, "NumericUpDown136")
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        '
        'NumericUpDown135
        '
        resources.ApplyResources(Me.NumericUpDown135, "NumericUpDown135")
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        '
        'NumericUpDown134
        '
        resources.ApplyResources(Me.NumericUpDown134, "NumericUpDown134")
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        '
        'Label587
        '
        resources.ApplyResources(Me.Label587, "Label587")
        Me.Label587.ForeColor = System.Drawing.Color.Blue
        Me.Label587.Name = "Label587"
        '
        'Label588
        '
        resources.ApplyResources(Me.Label588, "Label588")
        Me.Label588.ForeColor = System.Drawing.Color.Sienna
        Me.Label588.Name = "Label588"
        '
        'Label589
        '
        resources.ApplyResources(Me.Label589, "Label589")
        Me.Label589.ForeColor = System.Drawing.Color.Blue
        Me.Label589.Name = "Label589"
        '
        'Label590
        '
        resources.ApplyResources(Me.Label590, "Label590")
        Me.Label590.ForeColor = System.Drawing.Color.Sienna
        Me.Label590.Name = "Label590"
        '
        'Label591
        '
        resources.ApplyResources(Me.Label591, "Label591")
        Me.Label591.ForeColor = System.Drawing.Color.Blue
        Me.Label591.Name = "Label591"
        '
        'Label592
        '
        resources.ApplyResources(Me.Label592, "Label592")
        Me.Label592.ForeColor = System.Drawing.Color.Sienna
        Me.Label592.Name = "Label592"
        '
        'Label593
        '
        resources.ApplyResources(Me.Label593, "Label593")
        Me.Label593.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label593.Name = "Label593"
        '
        'TrackBar133
        '
        resources.ApplyResources(Me.TrackBar133, "TrackBar133")
        Me.TrackBar133.LargeChange = 1
        Me.TrackBar133.Maximum = 3600
        Me.TrackBar133.Name = "TrackBar133"
        Me.TrackBar133.Tag = "0"
        Me.TrackBar133.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label594
        '
        resources.ApplyResources(Me.Label594, "Label594")
        Me.Label594.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label594.Name = "Label594"
        '
        'TrackBar132
        '
        resources.ApplyResources(Me.TrackBar132, "TrackBar132")
        Me.TrackBar132.LargeChange = 1
        Me.TrackBar132.Maximum = 1000
        Me.TrackBar132.Name = "TrackBar132"
        Me.TrackBar132.Tag = "0"
        Me.TrackBar132.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label595
        '
        resources.ApplyResources(Me.Label595, "Label595")
        Me.Label595.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label595.Name = "Label595"
        '
        'Label596
        '
        resources.ApplyResources(Me.Label596, "Label596")
        Me.Label596.ForeColor = System.Drawing.Color.Black
        Me.Label596.Name = "Label596"
        '
        'TrackBar131
        '
        resources.ApplyResources(Me.TrackBar131, "TrackBar131")
        Me.TrackBar131.LargeChange = 1
        Me.TrackBar131.Maximum = 1000
        Me.TrackBar131.Name = "TrackBar131"
        Me.TrackBar131.Tag = "0"
        Me.TrackBar131.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label597
        '
        resources.ApplyResources(Me.Label597, "Label597")
        Me.Label597.ForeColor = System.Drawing.Color.Black
        Me.Label597.Name = "Label597"
        '
        'Label598
        '
        resources.ApplyResources(Me.Label598, "Label598")
        Me.Label598.ForeColor = System.Drawing.Color.Black
        Me.Label598.Name = "Label598"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage16.Controls.Add(Me.Label600)
        Me.TabPage16.Controls.Add(Me.Label601)
        Me.TabPage16.Controls.Add(Me.Label602)
        Me.TabPage16.Controls.Add(Me.GroupBox56)
        Me.TabPage16.Controls.Add(Me.GroupBox55)
        Me.TabPage16.Controls.Add(Me.GroupBox54)
        Me.TabPage16.Controls.Add(Me.TabControl12)
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Label600, "Label600")
        Me.Label600.ForeColor = System.Drawing.Color.Black
        Me.Label600.Name = "Label600"
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Label601, "Label601")
        Me.Label601.ForeColor = System.Drawing.Color.Black
        Me.Label601.Name = "Label601"
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.Label602, "Label602")
        Me.Label602.ForeColor = System.Drawing.Color.Black
        Me.Label602.Name = "Label602"
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox56.Controls.Add(Me.TextBox26)
        Me.GroupBox56.Controls.Add(Me.ComboBox35)
        Me.GroupBox56.Controls.Add(Me.Label606)
        Me.GroupBox56.Controls.Add(Me.ComboBox29)
        Me.GroupBox56.Controls.Add(Me.ComboBox38)
        Me.GroupBox56.Controls.Add(Me.ComboBox32)
        Me.GroupBox56.Controls.Add(Me.Label607)
        Me.GroupBox56.Controls.Add(Me.TrackBar137)
        Me.GroupBox56.Controls.Add(Me.Label614)
        resources.ApplyResources(Me.GroupBox56, "GroupBox56")
        Me.GroupBox56.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.TabStop = False
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        '
        'ComboBox35
        '
        Me.ComboBox35.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox35.Name = "ComboBox35"
        '
        'Label606
        '
        resources.ApplyResources(Me.Label606, "Label606")
        Me.Label606.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label606.Name = "Label606"
        '
        'ComboBox29
        '
        Me.ComboBox29.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox29.DropDownHeight = 324
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.DropDownWidth = 183
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox29.Name = "ComboBox29"
        '
        'ComboBox38
        '
        Me.ComboBox38.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox38.Name = "ComboBox38"
        '
        'ComboBox32
        '
        Me.ComboBox32.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox32.Name = "ComboBox32"
        '
        'Label607
        '
        resources.ApplyResources(Me.Label607, "Label607")
        Me.Label607.ForeColor = System.Drawing.Color.Blue
        Me.Label607.Name = "Label607"
        '
        'TrackBar137
        '
        resources.ApplyResources(Me.TrackBar137, "TrackBar137")
        Me.TrackBar137.LargeChange = 1
        Me.TrackBar137.Maximum = 200
        Me.TrackBar137.Name = "TrackBar137"
        Me.TrackBar137.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label614
        '
        resources.ApplyResources(Me.Label614, "Label614")
        Me.Label614.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label614.Name = "Label614"
        '
        'GroupBox55
        '
        Me.GroupBox55.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox55.Controls.Add(Me.TextBox25)
        Me.GroupBox55.Controls.Add(Me.ComboBox34)
        Me.GroupBox55.Controls.Add(Me.Label609)
        Me.GroupBox55.Controls.Add(Me.ComboBox37)
        Me.GroupBox55.Controls.Add(Me.ComboBox31)
        Me.GroupBox55.Controls.Add(Me.ComboBox28)
        Me.GroupBox55.Controls.Add(Me.Label610)
        Me.GroupBox55.Controls.Add(Me.Label611)
        Me.GroupBox55.Controls.Add(Me.TrackBar136)
        resources.ApplyResources(Me.GroupBox55, "GroupBox55")
        Me.GroupBox55.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.TabStop = False
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
    End Sub

End Class
