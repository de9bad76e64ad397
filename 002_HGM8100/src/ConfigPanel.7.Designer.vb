Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        Me.Panel61.Controls.Add(Me.Label504)
        Me.Panel61.Controls.Add(Me.Label505)
        resources.ApplyResources(Me.Panel61, "Panel61")
        Me.Panel61.Name = "Panel61"
        '
        'Panel62
        '
        Me.Panel62.Controls.Add(Me.Label493)
        Me.Panel62.Controls.Add(Me.NumericUpDown114)
        Me.Panel62.Controls.Add(Me.TrackBar110)
        Me.Panel62.Controls.Add(Me.Label494)
        Me.Panel62.Controls.Add(Me.Label495)
        Me.Panel62.Controls.Add(Me.Label496)
        resources.ApplyResources(Me.Panel62, "Panel62")
        Me.Panel62.Name = "Panel62"
        '
        'Label493
        '
        resources.ApplyResources(Me.Label493, "Label493")
        Me.Label493.ForeColor = System.Drawing.Color.Blue
        Me.Label493.Name = "Label493"
        '
        'NumericUpDown114
        '
        resources.ApplyResources(Me.NumericUpDown114, "NumericUpDown114")
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        '
        'TrackBar110
        '
        Me.TrackBar110.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar110, "TrackBar110")
        Me.TrackBar110.LargeChange = 1
        Me.TrackBar110.Maximum = 3600
        Me.TrackBar110.Name = "TrackBar110"
        Me.TrackBar110.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label494
        '
        resources.ApplyResources(Me.Label494, "Label494")
        Me.Label494.ForeColor = System.Drawing.Color.Sienna
        Me.Label494.Name = "Label494"
        '
        'Label495
        '
        resources.ApplyResources(Me.Label495, "Label495")
        Me.Label495.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label495.Name = "Label495"
        '
        'Label496
        '
        resources.ApplyResources(Me.Label496, "Label496")
        Me.Label496.ForeColor = System.Drawing.Color.Black
        Me.Label496.Name = "Label496"
        '
        'Panel63
        '
        Me.Panel63.Controls.Add(Me.NumericUpDown115)
        Me.Panel63.Controls.Add(Me.TrackBar111)
        Me.Panel63.Controls.Add(Me.Label497)
        Me.Panel63.Controls.Add(Me.Label498)
        Me.Panel63.Controls.Add(Me.Label499)
        Me.Panel63.Controls.Add(Me.Label500)
        resources.ApplyResources(Me.Panel63, "Panel63")
        Me.Panel63.Name = "Panel63"
        '
        'NumericUpDown115
        '
        resources.ApplyResources(Me.NumericUpDown115, "NumericUpDown115")
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        '
        'TrackBar111
        '
        Me.TrackBar111.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar111, "TrackBar111")
        Me.TrackBar111.LargeChange = 1
        Me.TrackBar111.Maximum = 1000
        Me.TrackBar111.Name = "TrackBar111"
        Me.TrackBar111.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label497
        '
        resources.ApplyResources(Me.Label497, "Label497")
        Me.Label497.ForeColor = System.Drawing.Color.Sienna
        Me.Label497.Name = "Label497"
        '
        'Label498
        '
        resources.ApplyResources(Me.Label498, "Label498")
        Me.Label498.ForeColor = System.Drawing.Color.Blue
        Me.Label498.Name = "Label498"
        '
        'Label499
        '
        resources.ApplyResources(Me.Label499, "Label499")
        Me.Label499.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label499.Name = "Label499"
        '
        'Label500
        '
        resources.ApplyResources(Me.Label500, "Label500")
        Me.Label500.ForeColor = System.Drawing.Color.Black
        Me.Label500.Name = "Label500"
        '
        'NumericUpDown137
        '
        resources.ApplyResources(Me.NumericUpDown137, "NumericUpDown137")
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        '
        'Label501
        '
        resources.ApplyResources(Me.Label501, "Label501")
        Me.Label501.ForeColor = System.Drawing.Color.Sienna
        Me.Label501.Name = "Label501"
        '
        'Label502
        '
        resources.ApplyResources(Me.Label502, "Label502")
        Me.Label502.ForeColor = System.Drawing.Color.Blue
        Me.Label502.Name = "Label502"
        '
        'ComboBox69
        '
        Me.ComboBox69.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox69, "ComboBox69")
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Name = "ComboBox69"
        '
        'Label503
        '
        resources.ApplyResources(Me.Label503, "Label503")
        Me.Label503.ForeColor = System.Drawing.Color.Black
        Me.Label503.Name = "Label503"
        '
        'TrackBar112
        '
        Me.TrackBar112.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar112, "TrackBar112")
        Me.TrackBar112.LargeChange = 1
        Me.TrackBar112.Maximum = 1000
        Me.TrackBar112.Name = "TrackBar112"
        Me.TrackBar112.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label504
        '
        resources.ApplyResources(Me.Label504, "Label504")
        Me.Label504.ForeColor = System.Drawing.Color.Black
        Me.Label504.Name = "Label504"
        '
        'Label505
        '
        resources.ApplyResources(Me.Label505, "Label505")
        Me.Label505.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label505.Name = "Label505"
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox54.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = False
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.Transparent
        Me.TabPage14.Controls.Add(Me.Label49)
        Me.TabPage14.Controls.Add(Me.Label48)
        Me.TabPage14.Controls.Add(Me.GroupBox35)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ComboBox70)
        Me.GroupBox35.Controls.Add(Me.Label506)
        Me.GroupBox35.Controls.Add(Me.CheckBox34)
        Me.GroupBox35.Controls.Add(Me.TrackBar98)
        Me.GroupBox35.Controls.Add(Me.TrackBar97)
        Me.GroupBox35.Controls.Add(Me.TrackBar96)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown98)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown99)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown100)
        Me.GroupBox35.Controls.Add(Me.Label445)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown101)
        Me.GroupBox35.Controls.Add(Me.TrackBar95)
        Me.GroupBox35.Controls.Add(Me.CheckBox33)
        Me.GroupBox35.Controls.Add(Me.Label446)
        Me.GroupBox35.Controls.Add(Me.Label433)
        Me.GroupBox35.Controls.Add(Me.Label434)
        Me.GroupBox35.Controls.Add(Me.Label447)
        Me.GroupBox35.Controls.Add(Me.Label435)
        Me.GroupBox35.Controls.Add(Me.Label448)
        Me.GroupBox35.Controls.Add(Me.Label436)
        Me.GroupBox35.Controls.Add(Me.Label444)
        Me.GroupBox35.Controls.Add(Me.Label437)
        Me.GroupBox35.Controls.Add(Me.Label443)
        Me.GroupBox35.Controls.Add(Me.Label438)
        Me.GroupBox35.Controls.Add(Me.Label439)
        Me.GroupBox35.Controls.Add(Me.Label442)
        Me.GroupBox35.Controls.Add(Me.Label441)
        Me.GroupBox35.Controls.Add(Me.Label440)
        resources.ApplyResources(Me.GroupBox35, "GroupBox35")
        Me.GroupBox35.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.TabStop = False
        '
        'ComboBox70
        '
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox70, "ComboBox70")
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Name = "ComboBox70"
        '
        'Label506
        '
        resources.ApplyResources(Me.Label506, "Label506")
        Me.Label506.ForeColor = System.Drawing.Color.Black
        Me.Label506.Name = "Label506"
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.ForeColor = System.Drawing.Color.Black
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'TrackBar98
        '
        resources.ApplyResources(Me.TrackBar98, "TrackBar98")
        Me.TrackBar98.LargeChange = 1
        Me.TrackBar98.Maximum = 200
        Me.TrackBar98.Name = "TrackBar98"
        Me.TrackBar98.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar97
        '
        resources.ApplyResources(Me.TrackBar97, "TrackBar97")
        Me.TrackBar97.LargeChange = 1
        Me.TrackBar97.Maximum = 200
        Me.TrackBar97.Name = "TrackBar97"
        Me.TrackBar97.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar96
        '
        resources.ApplyResources(Me.TrackBar96, "TrackBar96")
        Me.TrackBar96.LargeChange = 1
        Me.TrackBar96.Maximum = 200
        Me.TrackBar96.Name = "TrackBar96"
        Me.TrackBar96.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown98
        '
        resources.ApplyResources(Me.NumericUpDown98, "NumericUpDown98")
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown99, "NumericUpDown99")
        Me.NumericUpDown99.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {200, 0, 0, 65536})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown100, "NumericUpDown100")
        Me.NumericUpDown100.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {200, 0, 0, 65536})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        '
        'Label445
        '
        resources.ApplyResources(Me.Label445, "Label445")
        Me.Label445.ForeColor = System.Drawing.Color.Black
        Me.Label445.Name = "Label445"
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown101, "NumericUpDown101")
        Me.NumericUpDown101.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {200, 0, 0, 65536})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        '
        'TrackBar95
        '
        resources.ApplyResources(Me.TrackBar95, "TrackBar95")
        Me.TrackBar95.LargeChange = 1
        Me.TrackBar95.Maximum = 7200
        Me.TrackBar95.Name = "TrackBar95"
        Me.TrackBar95.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.ForeColor = System.Drawing.Color.Black
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label446
        '
        resources.ApplyResources(Me.Label446, "Label446")
        Me.Label446.ForeColor = System.Drawing.Color.Blue
        Me.Label446.Name = "Label446"
        '
        'Label433
        '
        resources.ApplyResources(Me.Label433, "Label433")
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Name = "Label433"
        '
        'Label434
        '
        resources.ApplyResources(Me.Label434, "Label434")
        Me.Label434.ForeColor = System.Drawing.Color.Blue
        Me.Label434.Name = "Label434"
        '
        'Label447
        '
        resources.ApplyResources(Me.Label447, "Label447")
        Me.Label447.ForeColor = System.Drawing.Color.Sienna
        Me.Label447.Name = "Label447"
        '
        'Label435
        '
        resources.ApplyResources(Me.Label435, "Label435")
        Me.Label435.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label435.Name = "Label435"
        '
        'Label448
        '
        resources.ApplyResources(Me.Label448, "Label448")
        Me.Label448.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label448.Name = "Label448"
        '
        'Label436
        '
        resources.ApplyResources(Me.Label436, "Label436")
        Me.Label436.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label436.Name = "Label436"
        '
        'Label444
        '
        resources.ApplyResources(Me.Label444, "Label444")
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.Name = "Label444"
        '
        'Label437
        '
        resources.ApplyResources(Me.Label437, "Label437")
        Me.Label437.ForeColor = System.Drawing.Color.Blue
        Me.Label437.Name = "Label437"
        '
        'Label443
        '
        resources.ApplyResources(Me.Label443, "Label443")
        Me.Label443.ForeColor = System.Drawing.Color.Sienna
        Me.Label443.Name = "Label443"
        '
        'Label438
        '
        resources.ApplyResources(Me.Label438, "Label438")
        Me.Label438.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label438.Name = "Label438"
        '
        'Label439
        '
        resources.ApplyResources(Me.Label439, "Label439")
        Me.Label439.ForeColor = System.Drawing.Color.Sienna
        Me.Label439.Name = "Label439"
        '
        'Label442
        '
        resources.ApplyResources(Me.Label442, "Label442")
        Me.Label442.ForeColor = System.Drawing.Color.Sienna
        Me.Label442.Name = "Label442"
        '
        'Label441
        '
        resources.ApplyResources(Me.Label441, "Label441")
        Me.Label441.ForeColor = System.Drawing.Color.Black
        Me.Label441.Name = "Label441"
        '
        'Label440
        '
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.ForeColor = System.Drawing.Color.Blue
        Me.Label440.Name = "Label440"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.TabControl6)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage33)
        Me.TabControl6.Controls.Add(Me.TabPage34)
        Me.TabControl6.Controls.Add(Me.TabPage35)
        Me.TabControl6.Controls.Add(Me.TabPage36)
        resources.ApplyResources(Me.TabControl6, "TabControl6")
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage33.Controls.Add(Me.TabControl10)
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage59)
        Me.TabControl10.Controls.Add(Me.TabPage60)
        Me.TabControl10.Controls.Add(Me.TabPage20)
        resources.ApplyResources(Me.TabControl10, "TabControl10")
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        '
        'TabPage59
        '
        Me.TabPage59.BackColor = System.Drawing.Color.Transparent
        Me.TabPage59.Controls.Add(Me.GroupBox37)
        Me.TabPage59.Controls.Add(Me.GroupBox36)
        resources.ApplyResources(Me.TabPage59, "TabPage59")
        Me.TabPage59.Name = "TabPage59"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.CheckBox35)
        Me.GroupBox37.Controls.Add(Me.Panel27)
        resources.ApplyResources(Me.GroupBox37, "GroupBox37")
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.TabStop = False
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label451)
        Me.Panel27.Controls.Add(Me.Label452)
        Me.Panel27.Controls.Add(Me.Label453)
        Me.Panel27.Controls.Add(Me.NumericUpDown104)
        Me.Panel27.Controls.Add(Me.NumericUpDown103)
        Me.Panel27.Controls.Add(Me.NumericUpDown102)
        Me.Panel27.Controls.Add(Me.Label454)
        Me.Panel27.Controls.Add(Me.Label455)
        Me.Panel27.Controls.Add(Me.Label456)
        Me.Panel27.Controls.Add(Me.TrackBar101)
        Me.Panel27.Controls.Add(Me.TrackBar100)
        Me.Panel27.Controls.Add(Me.Label457)
        Me.Panel27.Controls.Add(Me.TrackBar99)
        Me.Panel27.Controls.Add(Me.Label458)
        Me.Panel27.Controls.Add(Me.Label459)
        Me.Panel27.Controls.Add(Me.Label460)
        Me.Panel27.Controls.Add(Me.Label461)
        Me.Panel27.Controls.Add(Me.Label462)
        resources.ApplyResources(Me.Panel27, "Panel27")
        Me.Panel27.Name = "Panel27"
        '
        'Label451
        '
        resources.ApplyResources(Me.Label451, "Label451")
        Me.Label451.ForeColor = System.Drawing.Color.Blue
        Me.Label451.Name = "Label451"
        '
        'Label452
        '
        resources.ApplyResources(Me.Label452, "Label452")
        Me.Label452.ForeColor = System.Drawing.Color.Sienna
        Me.Label452.Name = "Label452"
        '
        'Label453
        '
        resources.ApplyResources(Me.Label453, "Label453")
        Me.Label453.ForeColor = System.Drawing.Color.Blue
        Me.Label453.Name = "Label453"
        '
        'NumericUpDown104
        '
        resources.ApplyResources(Me.NumericUpDown104, "NumericUpDown104")
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        '
        'NumericUpDown103
        '
        resources.ApplyResources(Me.NumericUpDown103, "NumericUpDown103")
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'NumericUpDown102
        '
        resources.ApplyResources(Me.NumericUpDown102, "NumericUpDown102")
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label454
        '
        resources.ApplyResources(Me.Label454, "Label454")
        Me.Label454.ForeColor = System.Drawing.Color.Sienna
        Me.Label454.Name = "Label454"
        '
        'Label455
        '
        resources.ApplyResources(Me.Label455, "Label455")
        Me.Label455.ForeColor = System.Drawing.Color.Blue
        Me.Label455.Name = "Label455"
        '
        'Label456
        '
        resources.ApplyResources(Me.Label456, "Label456")
        Me.Label456.ForeColor = System.Drawing.Color.Sienna
        Me.Label456.Name = "Label456"
        '
        'TrackBar101
        '
        resources.ApplyResources(Me.TrackBar101, "TrackBar101")
        Me.TrackBar101.LargeChange = 1
        Me.TrackBar101.Maximum = 3600
        Me.TrackBar101.Name = "TrackBar101"
        Me.TrackBar101.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar100
        '
        resources.ApplyResources(Me.TrackBar100, "TrackBar100")
        Me.TrackBar100.LargeChange = 1
        Me.TrackBar100.Maximum = 300
        Me.TrackBar100.Name = "TrackBar100"
        Me.TrackBar100.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label457
        '
        resources.ApplyResources(Me.Label457, "Label457")
        Me.Label457.ForeColor = System.Drawing.Color.Black
        Me.Label457.Name = "Label457"
        '
        'TrackBar99
        '
        resources.ApplyResources(Me.TrackBar99, "TrackBar99")
        Me.TrackBar99.LargeChange = 1
        Me.TrackBar99.Maximum = 300
        Me.TrackBar99.Name = "TrackBar99"
        Me.TrackBar99.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label458
        '
        resources.ApplyResources(Me.Label458, "Label458")
        Me.Label458.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label458.Name = "Label458"
        '
        'Label459
        '
        resources.ApplyResources(Me.Label459, "Label459")
        Me.Label459.ForeColor = System.Drawing.Color.Black
        Me.Label459.Name = "Label459"
        '
        'Label460
        '
        resources.ApplyResources(Me.Label460, "Label460")
        Me.Label460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label460.Name = "Label460"
        '
        'Label461
        '
        resources.ApplyResources(Me.Label461, "Label461")
        Me.Label461.ForeColor = System.Drawing.Color.Black
        Me.Label461.Name = "Label461"
        '
        'Label462
        '
        resources.ApplyResources(Me.Label462, "Label462")
        Me.Label462.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label462.Name = "Label462"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Button4)
        Me.GroupBox36.Controls.Add(Me.ComboBox10)
        Me.GroupBox36.Controls.Add(Me.Label449)
        Me.GroupBox36.Controls.Add(Me.ComboBox11)
        Me.GroupBox36.Controls.Add(Me.Label450)
        resources.ApplyResources(Me.GroupBox36, "GroupBox36")
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.TabStop = False
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.曲线
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Name = "ComboBox10"
        '
        'Label449
        '
        resources.ApplyResources(Me.Label449, "Label449")
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Name = "Label449"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Name = "ComboBox11"
        '
        'Label450
        '
        resources.ApplyResources(Me.Label450, "Label450")
        Me.Label450.ForeColor = System.Drawing.Color.Black
        Me.Label450.Name = "Label450"
        '
        'TabPage60
        '
        Me.TabPage60.BackColor = System.Drawing.Color.Transparent
        Me.TabPage60.Controls.Add(Me.GroupBox38)
        Me.TabPage60.Controls.Add(Me.GroupBox39)
        resources.ApplyResources(Me.TabPage60, "TabPage60")
        Me.TabPage60.Name = "TabPage60"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.CheckBox37)
        Me.GroupBox38.Controls.Add(Me.Panel29)
        resources.ApplyResources(Me.GroupBox38, "GroupBox38")
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.TabStop = False
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox37.Checked = True
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.NumericUpDown109)
        Me.Panel29.Controls.Add(Me.Label463)
        Me.Panel29.Controls.Add(Me.NumericUpDown108)
        Me.Panel29.Controls.Add(Me.Label476)
        Me.Panel29.Controls.Add(Me.NumericUpDown107)
        Me.Panel29.Controls.Add(Me.Label478)
        Me.Panel29.Controls.Add(Me.Label465)
        Me.Panel29.Controls.Add(Me.Label467)
        Me.Panel29.Controls.Add(Me.Label468)
        Me.Panel29.Controls.Add(Me.Label469)
        Me.Panel29.Controls.Add(Me.TrackBar106)
        Me.Panel29.Controls.Add(Me.TrackBar105)
        Me.Panel29.Controls.Add(Me.Label470)
        Me.Panel29.Controls.Add(Me.Label471)
        Me.Panel29.Controls.Add(Me.TrackBar104)
        Me.Panel29.Controls.Add(Me.Label472)
        Me.Panel29.Controls.Add(Me.Label473)
        Me.Panel29.Controls.Add(Me.Label474)
        resources.ApplyResources(Me.Panel29, "Panel29")
        Me.Panel29.Name = "Panel29"
        '
        'NumericUpDown109
        '
        resources.ApplyResources(Me.NumericUpDown109, "NumericUpDown109")
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        '
        'Label463
        '
        resources.ApplyResources(Me.Label463, "Label463")
        Me.Label463.ForeColor = System.Drawing.Color.Blue
        Me.Label463.Name = "Label463"
        '
        'NumericUpDown108
        '
        resources.ApplyResources(Me.NumericUpDown108, "NumericUpDown108")
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label476
        '
        resources.ApplyResources(Me.Label476, "Label476")
        Me.Label476.ForeColor = System.Drawing.Color.Sienna
        Me.Label476.Name = "Label476"
        '
        'NumericUpDown107
        '
        resources.ApplyResources(Me.NumericUpDown107, "NumericUpDown107")
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label478
        '
        resources.ApplyResources(Me.Label478, "Label478")
        Me.Label478.ForeColor = System.Drawing.Color.Sienna
        Me.Label478.Name = "Label478"
        '
        'Label465
        '
        resources.ApplyResources(Me.Label465, "Label465")
        Me.Label465.ForeColor = System.Drawing.Color.Blue
        Me.Label465.Name = "Label465"
        '
        'Label467
        '
        resources.ApplyResources(Me.Label467, "Label467")
        Me.Label467.ForeColor = System.Drawing.Color.Blue
        Me.Label467.Name = "Label467"
        '
        'Label468
        '
        resources.ApplyResources(Me.Label468, "Label468")
        Me.Label468.ForeColor = System.Drawing.Color.Sienna
        Me.Label468.Name = "Label468"
        '
        'Label469
        '
        resources.ApplyResources(Me.Label469, "Label469")
        Me.Label469.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label469.Name = "Label469"
        '
        'TrackBar106
        '
        resources.ApplyResources(Me.TrackBar106, "TrackBar106")
        Me.TrackBar106.LargeChange = 1
        Me.TrackBar106.Maximum = 3600
        Me.TrackBar106.Name = "TrackBar106"
        Me.TrackBar106.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar105
        '
        resources.ApplyResources(Me.TrackBar105, "TrackBar105")
        Me.TrackBar105.LargeChange = 1
        Me.TrackBar105.Maximum = 300
        Me.TrackBar105.Name = "TrackBar105"
        Me.TrackBar105.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label470
        '
        resources.ApplyResources(Me.Label470, "Label470")
        Me.Label470.ForeColor = System.Drawing.Color.Black
        Me.Label470.Name = "Label470"
        '
        'Label471
        '
        resources.ApplyResources(Me.Label471, "Label471")
        Me.Label471.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label471.Name = "Label471"
        '
        'TrackBar104
        '
        resources.ApplyResources(Me.TrackBar104, "TrackBar104")
        Me.TrackBar104.LargeChange = 1
        Me.TrackBar104.Maximum = 300
        Me.TrackBar104.Name = "TrackBar104"
        Me.TrackBar104.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label472
        '
        resources.ApplyResources(Me.Label472, "Label472")
        Me.Label472.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label472.Name = "Label472"
        '
        'Label473
        '
        resources.ApplyResources(Me.Label473, "Label473")
        Me.Label473.ForeColor = System.Drawing.Color.Black
        Me.Label473.Name = "Label473"
        '
        'Label474
        '
        resources.ApplyResources(Me.Label474, "Label474")
        Me.Label474.ForeColor = System.Drawing.Color.Black
        Me.Label474.Name = "Label474"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Panel30)
        Me.GroupBox39.Controls.Add(Me.CheckBox36)
        resources.ApplyResources(Me.GroupBox39, "GroupBox39")
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.TabStop = False
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.NumericUpDown106)
        Me.Panel30.Controls.Add(Me.NumericUpDown105)
        Me.Panel30.Controls.Add(Me.Label475)
        Me.Panel30.Controls.Add(Me.Label477)
        Me.Panel30.Controls.Add(Me.TrackBar103)
        Me.Panel30.Controls.Add(Me.Label464)
        Me.Panel30.Controls.Add(Me.TrackBar102)
        Me.Panel30.Controls.Add(Me.Label479)
        Me.Panel30.Controls.Add(Me.Label466)
        Me.Panel30.Controls.Add(Me.Label480)
        Me.Panel30.Controls.Add(Me.Label481)
        Me.Panel30.Controls.Add(Me.Label482)
        resources.ApplyResources(Me.Panel30, "Panel30")
        Me.Panel30.Name = "Panel30"
        '
        'NumericUpDown106
        '
        resources.ApplyResources(Me.NumericUpDown106, "NumericUpDown106")
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        '
        'NumericUpDown105
        '
        resources.ApplyResources(Me.NumericUpDown105, "NumericUpDown105")
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label475
        '
        resources.ApplyResources(Me.Label475, "Label475")
        Me.Label475.ForeColor = System.Drawing.Color.Blue
        Me.Label475.Name = "Label475"
        '
        'Label477
        '
        resources.ApplyResources(Me.Label477, "Label477")
        Me.Label477.ForeColor = System.Drawing.Color.Blue
        Me.Label477.Name = "Label477"
        '
        'TrackBar103
        '
        resources.ApplyResources(Me.TrackBar103, "TrackBar103")
        Me.TrackBar103.LargeChange = 1
        Me.TrackBar103.Maximum = 3600
        Me.TrackBar103.Name = "TrackBar103"
        Me.TrackBar103.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label464
        '
        resources.ApplyResources(Me.Label464, "Label464")
        Me.Label464.ForeColor = System.Drawing.Color.Sienna
        Me.Label464.Name = "Label464"
        '
        'TrackBar102
        '
        resources.ApplyResources(Me.TrackBar102, "TrackBar102")
        Me.TrackBar102.LargeChange = 1
        Me.TrackBar102.Maximum = 300
        Me.TrackBar102.Name = "TrackBar102"
        Me.TrackBar102.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label479
        '
        resources.ApplyResources(Me.Label479, "Label479")
        Me.Label479.ForeColor = System.Drawing.Color.Black
        Me.Label479.Name = "Label479"
        '
        'Label466
        '
        resources.ApplyResources(Me.Label466, "Label466")
        Me.Label466.ForeColor = System.Drawing.Color.Sienna
        Me.Label466.Name = "Label466"
        '
        'Label480
        '
        resources.ApplyResources(Me.Label480, "Label480")
        Me.Label480.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label480.Name = "Label480"
        '
        'Label481
        '
        resources.ApplyResources(Me.Label481, "Label481")
        Me.Label481.ForeColor = System.Drawing.Color.Black
        Me.Label481.Name = "Label481"
        '
        'Label482
        '
        resources.ApplyResources(Me.Label482, "Label482")
        Me.Label482.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label482.Name = "Label482"
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = False
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage20.Controls.Add(Me.GroupBox86)
        Me.TabPage20.Controls.Add(Me.GroupBox85)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        '
        'GroupBox86
        '
        Me.GroupBox86.Controls.Add(Me.CheckBox56)
        Me.GroupBox86.Controls.Add(Me.Panel65)
        resources.ApplyResources(Me.GroupBox86, "GroupBox86")
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.TabStop = False
        '
        'CheckBox56
        '
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox56.Checked = True
        Me.CheckBox56.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox56.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = False
        '
        'Panel65
        '
        Me.Panel65.Controls.Add(Me.Label640)
        Me.Panel65.Controls.Add(Me.Label643)
        Me.Panel65.Controls.Add(Me.Label644)
        Me.Panel65.Controls.Add(Me.NumericUpDown141)
        Me.Panel65.Controls.Add(Me.NumericUpDown142)
        Me.Panel65.Controls.Add(Me.Label641)
        Me.Panel65.Controls.Add(Me.NumericUpDown143)
        Me.Panel65.Controls.Add(Me.Label642)
        Me.Panel65.Controls.Add(Me.Label645)
        Me.Panel65.Controls.Add(Me.Label646)
        Me.Panel65.Controls.Add(Me.TrackBar142)
        Me.Panel65.Controls.Add(Me.TrackBar143)
        Me.Panel65.Controls.Add(Me.Label647)
        Me.Panel65.Controls.Add(Me.Label648)
        Me.Panel65.Controls.Add(Me.TrackBar144)
        Me.Panel65.Controls.Add(Me.Label649)
        Me.Panel65.Controls.Add(Me.Label650)
        Me.Panel65.Controls.Add(Me.Label651)
        resources.ApplyResources(Me.Panel65, "Panel65")
        Me.Panel65.Name = "Panel65"
        '
        'Label640
        '
        resources.ApplyResources(Me.Label640, "Label640")
        Me.Label640.ForeColor = System.Drawing.Color.Blue
        Me.Label640.Name = "Label640"
        '
        'Label643
        '
        resources.ApplyResources(Me.Label643, "Label643")
        Me.Label643.ForeColor = System.Drawing.Color.Blue
        Me.Label643.Name = "Label643"
        '
        'Label644
        '
        resources.ApplyResources(Me.Label644, "Label644")
        Me.Label644.ForeColor = System.Drawing.Color.Blue
        Me.Label644.Name = "Label644"
        '
        'NumericUpDown141
        '
        resources.ApplyResources(Me.NumericUpDown141, "NumericUpDown141")
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown141.Name = "NumericUpDown141"
        '
        'NumericUpDown142
        '
        resources.ApplyResources(Me.NumericUpDown142, "NumericUpDown142")
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown142.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label641
        '
        resources.ApplyResources(Me.Label641, "Label641")
        Me.Label641.ForeColor = System.Drawing.Color.Sienna
        Me.Label641.Name = "Label641"
        '
        'NumericUpDown143
        '
        resources.ApplyResources(Me.NumericUpDown143, "NumericUpDown143")
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown143.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label642
        '
        resources.ApplyResources(Me.Label642, "Label642")
        Me.Label642.ForeColor = System.Drawing.Color.Sienna
        Me.Label642.Name = "Label642"
        '
        'Label645
        '
        resources.ApplyResources(Me.Label645, "Label645")
        Me.Label645.ForeColor = System.Drawing.Color.Sienna
        Me.Label645.Name = "Label645"
        '
        'Label646
        '
        resources.ApplyResources(Me.Label646, "Label646")
        Me.Label646.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label646.Name = "Label646"
        '
        'TrackBar142
        '
        Me.TrackBar142.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar142, "TrackBar142")
        Me.TrackBar142.LargeChange = 1
        Me.TrackBar142.Maximum = 3600
        Me.TrackBar142.Name = "TrackBar142"
        Me.TrackBar142.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar143
        '
        Me.TrackBar143.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar143, "TrackBar143")
        Me.TrackBar143.LargeChange = 1
        Me.TrackBar143.Maximum = 300
        Me.TrackBar143.Minimum = -50
        Me.TrackBar143.Name = "TrackBar143"
        Me.TrackBar143.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label647
        '
        resources.ApplyResources(Me.Label647, "Label647")
        Me.Label647.ForeColor = System.Drawing.Color.Black
        Me.Label647.Name = "Label647"
        '
        'Label648
        '
        resources.ApplyResources(Me.Label648, "Label648")
        Me.Label648.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label648.Name = "Label648"
        '
        'TrackBar144
        '
        Me.TrackBar144.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar144, "TrackBar144")
        Me.TrackBar144.LargeChange = 1
        Me.TrackBar144.Maximum = 300
        Me.TrackBar144.Minimum = -50
        Me.TrackBar144.Name = "TrackBar144"
        Me.TrackBar144.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label649
        '
        resources.ApplyResources(Me.Label649, "Label649")
        Me.Label649.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label649.Name = "Label649"
        '
        'Label650
        '
        resources.ApplyResources(Me.Label650, "Label650")
        Me.Label650.ForeColor = System.Drawing.Color.Black
        Me.Label650.Name = "Label650"
        '
        'Label651
        '
        resources.ApplyResources(Me.Label651, "Label651")
        Me.Label651.ForeColor = System.Drawing.Color.Black
        Me.Label651.Name = "Label651"
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.CheckBox55)
        Me.GroupBox85.Controls.Add(Me.Panel64)
        resources.ApplyResources(Me.GroupBox85, "GroupBox85")
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.TabStop = False
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox55.Checked = True
        Me.CheckBox55.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox55.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = False
        '
        'Panel64
        '
        Me.Panel64.Controls.Add(Me.Label621)
        Me.Panel64.Controls.Add(Me.Label625)
        Me.Panel64.Controls.Add(Me.NumericUpDown138)
        Me.Panel64.Controls.Add(Me.NumericUpDown139)
        Me.Panel64.Controls.Add(Me.Label623)
        Me.Panel64.Controls.Add(Me.NumericUpDown140)
        Me.Panel64.Controls.Add(Me.Label624)
        Me.Panel64.Controls.Add(Me.Label626)
        Me.Panel64.Controls.Add(Me.Label633)
        Me.Panel64.Controls.Add(Me.Label634)
        Me.Panel64.Controls.Add(Me.TrackBar139)
        Me.Panel64.Controls.Add(Me.TrackBar140)
        Me.Panel64.Controls.Add(Me.Label635)
        Me.Panel64.Controls.Add(Me.Label636)
        Me.Panel64.Controls.Add(Me.TrackBar141)
        Me.Panel64.Controls.Add(Me.Label637)
        Me.Panel64.Controls.Add(Me.Label638)
        Me.Panel64.Controls.Add(Me.Label639)
        resources.ApplyResources(Me.Panel64, "Panel64")
        Me.Panel64.Name = "Panel64"
        '
        'Label621
        '
        resources.ApplyResources(Me.Label621, "Label621")
        Me.Label621.ForeColor = System.Drawing.Color.Blue
        Me.Label621.Name = "Label621"
        '
        'Label625
        '
        resources.ApplyResources(Me.Label625, "Label625")
        Me.Label625.ForeColor = System.Drawing.Color.Blue
        Me.Label625.Name = "Label625"
        '
        'NumericUpDown138
        '
        resources.ApplyResources(Me.NumericUpDown138, "NumericUpDown138")
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        '
        'NumericUpDown139
        '
        resources.ApplyResources(Me.NumericUpDown139, "NumericUpDown139")
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown139.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label623
        '
        resources.ApplyResources(Me.Label623, "Label623")
        Me.Label623.ForeColor = System.Drawing.Color.Sienna
        Me.Label623.Name = "Label623"
        '
        'NumericUpDown140
        '
        resources.ApplyResources(Me.NumericUpDown140, "NumericUpDown140")
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown140.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label624
        '
        resources.ApplyResources(Me.Label624, "Label624")
        Me.Label624.ForeColor = System.Drawing.Color.Sienna
        Me.Label624.Name = "Label624"
        '
        'Label626
        '
        resources.ApplyResources(Me.Label626, "Label626")
        Me.Label626.ForeColor = System.Drawing.Color.Blue
        Me.Label626.Name = "Label626"
        '
        'Label633
        '
        resources.ApplyResources(Me.Label633, "Label633")
        Me.Label633.ForeColor = System.Drawing.Color.Sienna
        Me.Label633.Name = "Label633"
        '
        'Label634
        '
        resources.ApplyResources(Me.Label634, "Label634")
        Me.Label634.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label634.Name = "Label634"
        '
        'TrackBar139
        '
        Me.TrackBar139.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar139, "TrackBar139")
        Me.TrackBar139.LargeChange = 1
        Me.TrackBar139.Maximum = 3600
        Me.TrackBar139.Name = "TrackBar139"
        Me.TrackBar139.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar140
        '
        Me.TrackBar140.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar140, "TrackBar140")
        Me.TrackBar140.LargeChange = 1
        Me.TrackBar140.Maximum = 300
        Me.TrackBar140.Minimum = -50
        Me.TrackBar140.Name = "TrackBar140"
        Me.TrackBar140.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label635
        '
        resources.ApplyResources(Me.Label635, "Label635")
        Me.Label635.ForeColor = System.Drawing.Color.Black
        Me.Label635.Name = "Label635"
        '
        'Label636
        '
        resources.ApplyResources(Me.Label636, "Label636")
        Me.Label636.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label636.Name = "Label636"
        '
        'TrackBar141
        '
        Me.TrackBar141.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar141, "TrackBar141")
        Me.TrackBar141.LargeChange = 1
        Me.TrackBar141.Maximum = 300
        Me.TrackBar141.Minimum = -50
        Me.TrackBar141.Name = "TrackBar141"
        Me.TrackBar141.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label637
        '
        resources.ApplyResources(Me.Label637, "Label637")
        Me.Label637.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label637.Name = "Label637"
        '
        'Label638
        '
        resources.ApplyResources(Me.Label638, "Label638")
        Me.Label638.ForeColor = System.Drawing.Color.Black
        Me.Label638.Name = "Label638"
        '
        'Label639
        '
        resources.ApplyResources(Me.Label639, "Label639")
        Me.Label639.ForeColor = System.Drawing.Color.Black
        Me.Label639.Name = "Label639"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.Transparent
        Me.TabPage34.Controls.Add(Me.GroupBox42)
        Me.TabPage34.Controls.Add(Me.GroupBox43)
        Me.TabPage34.Controls.Add(Me.GroupBox44)
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Name = "TabPage34"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.CheckBox41)
        Me.GroupBox42.Controls.Add(Me.Panel33)
        resources.ApplyResources(Me.GroupBox42, "GroupBox42")
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.TabStop = False
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.NumericUpDown120)
        Me.Panel33.Controls.Add(Me.Label507)
        Me.Panel33.Controls.Add(Me.NumericUpDown119)
        Me.Panel33.Controls.Add(Me.Label522)
        Me.Panel33.Controls.Add(Me.NumericUpDown118)
        Me.Panel33.Controls.Add(Me.Label524)
        Me.Panel33.Controls.Add(Me.Label509)
        Me.Panel33.Controls.Add(Me.Label511)
        Me.Panel33.Controls.Add(Me.Label512)
        Me.Panel33.Controls.Add(Me.Label513)
        Me.Panel33.Controls.Add(Me.TrackBar117)
        Me.Panel33.Controls.Add(Me.TrackBar116)
        Me.Panel33.Controls.Add(Me.Label514)
        Me.Panel33.Controls.Add(Me.Label515)
        Me.Panel33.Controls.Add(Me.TrackBar115)
        Me.Panel33.Controls.Add(Me.Label516)
        Me.Panel33.Controls.Add(Me.Label517)
        Me.Panel33.Controls.Add(Me.Label518)
        resources.ApplyResources(Me.Panel33, "Panel33")
        Me.Panel33.Name = "Panel33"
        '
        'NumericUpDown120
        '
        resources.ApplyResources(Me.NumericUpDown120, "NumericUpDown120")
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        '
        'Label507
        '
        resources.ApplyResources(Me.Label507, "Label507")
        Me.Label507.ForeColor = System.Drawing.Color.Blue
        Me.Label507.Name = "Label507"
        '
        'NumericUpDown119
        '
        resources.ApplyResources(Me.NumericUpDown119, "NumericUpDown119")
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        '
        'Label522
        '
        resources.ApplyResources(Me.Label522, "Label522")
        Me.Label522.ForeColor = System.Drawing.Color.Sienna
        Me.Label522.Name = "Label522"
        '
        'NumericUpDown118
        '
        resources.ApplyResources(Me.NumericUpDown118, "NumericUpDown118")
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        '
        'Label524
        '
        resources.ApplyResources(Me.Label524, "Label524")
        Me.Label524.ForeColor = System.Drawing.Color.Sienna
        Me.Label524.Name = "Label524"
        '
        'Label509
        '
        resources.ApplyResources(Me.Label509, "Label509")
        Me.Label509.ForeColor = System.Drawing.Color.Blue
        Me.Label509.Name = "Label509"
        '
        'Label511
        '
        resources.ApplyResources(Me.Label511, "Label511")
        Me.Label511.ForeColor = System.Drawing.Color.Blue
        Me.Label511.Name = "Label511"
        '
        'Label512
        '
        resources.ApplyResources(Me.Label512, "Label512")
        Me.Label512.ForeColor = System.Drawing.Color.Sienna
        Me.Label512.Name = "Label512"
        '
        'Label513
        '
        resources.ApplyResources(Me.Label513, "Label513")
        Me.Label513.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label513.Name = "Label513"
        '
        'TrackBar117
        '
        resources.ApplyResources(Me.TrackBar117, "TrackBar117")
        Me.TrackBar117.LargeChange = 1
        Me.TrackBar117.Maximum = 3600
        Me.TrackBar117.Name = "TrackBar117"
        Me.TrackBar117.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar116
        '
        resources.ApplyResources(Me.TrackBar116, "TrackBar116")
        Me.TrackBar116.LargeChange = 1
        Me.TrackBar116.Maximum = 1000
        Me.TrackBar116.Name = "TrackBar116"
        Me.TrackBar116.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label514
        '
        resources.ApplyResources(Me.Label514, "Label514")
        Me.Label514.ForeColor = System.Drawing.Color.Black
        Me.Label514.Name = "Label514"
        '
        'Label515
        '
        resources.ApplyResources(Me.Label515, "Label515")
        Me.Label515.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label515.Name = "Label515"
        '
        'TrackBar115
        '
        resources.ApplyResources(Me.TrackBar115, "TrackBar115")
        Me.TrackBar115.LargeChange = 1
        Me.TrackBar115.Maximum = 1000
        Me.TrackBar115.Name = "TrackBar115"
        Me.TrackBar115.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label516
        '
        resources.ApplyResources(Me.Label516, "Label516")
        Me.Label516.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label516.Name = "Label516"
        '
        'Label517
        '
        resources.ApplyResources(Me.Label517, "Label517")
        Me.Label517.ForeColor = System.Drawing.Color.Black
        Me.Label517.Name = "Label517"
        '
        'Label518
        '
        resources.ApplyResources(Me.Label518, "Label518")
        Me.Label518.ForeColor = System.Drawing.Color.Black
        Me.Label518.Name = "Label518"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Button5)
        Me.GroupBox43.Controls.Add(Me.ComboBox12)
        Me.GroupBox43.Controls.Add(Me.Label519)
        Me.GroupBox43.Controls.Add(Me.ComboBox13)
        Me.GroupBox43.Controls.Add(Me.Label520)
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.曲线
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Name = "ComboBox12"
        '
        'Label519
        '
        resources.ApplyResources(Me.Label519, "Label519")
        Me.Label519.ForeColor = System.Drawing.Color.Black
        Me.Label519.Name = "Label519"
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label520
        '
        resources.ApplyResources(Me.Label520, "Label520")
        Me.Label520.ForeColor = System.Drawing.Color.Black
        Me.Label520.Name = "Label520"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Panel34)
        Me.GroupBox44.Controls.Add(Me.CheckBox40)
        resources.ApplyResources(Me.GroupBox44, "GroupBox44")
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.TabStop = False
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label510)
        Me.Panel34.Controls.Add(Me.NumericUpDown117)
        Me.Panel34.Controls.Add(Me.NumericUpDown116)
        Me.Panel34.Controls.Add(Me.Label521)
        Me.Panel34.Controls.Add(Me.Label523)
        Me.Panel34.Controls.Add(Me.Label508)
        Me.Panel34.Controls.Add(Me.TrackBar114)
        Me.Panel34.Controls.Add(Me.TrackBar113)
        Me.Panel34.Controls.Add(Me.Label525)
        Me.Panel34.Controls.Add(Me.Label526)
        Me.Panel34.Controls.Add(Me.Label527)
        Me.Panel34.Controls.Add(Me.Label528)
        resources.ApplyResources(Me.Panel34, "Panel34")
        Me.Panel34.Name = "Panel34"
        '
        'Label510
        '
        resources.ApplyResources(Me.Label510, "Label510")
        Me.Label510.ForeColor = System.Drawing.Color.Sienna
        Me.Label510.Name = "Label510"
        '
        'NumericUpDown117
        '
        resources.ApplyResources(Me.NumericUpDown117, "NumericUpDown117")
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        '
        'NumericUpDown116
        '
        resources.ApplyResources(Me.NumericUpDown116, "NumericUpDown116")
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        '
        'Label521
        '
        resources.ApplyResources(Me.Label521, "Label521")
        Me.Label521.ForeColor = System.Drawing.Color.Blue
        Me.Label521.Name = "Label521"
        '
        'Label523
        '
        resources.ApplyResources(Me.Label523, "Label523")
        Me.Label523.ForeColor = System.Drawing.Color.Blue
        Me.Label523.Name = "Label523"
        '
        'Label508
        '
        resources.ApplyResources(Me.Label508, "Label508")
        Me.Label508.ForeColor = System.Drawing.Color.Sienna
        Me.Label508.Name = "Label508"
        '
        'TrackBar114
        '
        resources.ApplyResources(Me.TrackBar114, "TrackBar114")
        Me.TrackBar114.LargeChange = 1
        Me.TrackBar114.Maximum = 3600
        Me.TrackBar114.Name = "TrackBar114"
        Me.TrackBar114.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar113
        '
        resources.ApplyResources(Me.TrackBar113, "TrackBar113")
        Me.TrackBar113.LargeChange = 1
        Me.TrackBar113.Maximum = 1000
        Me.TrackBar113.Name = "TrackBar113"
        Me.TrackBar113.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label525
        '
        resources.ApplyResources(Me.Label525, "Label525")
        Me.Label525.ForeColor = System.Drawing.Color.Black
        Me.Label525.Name = "Label525"
        '
        'Label526
        '
        resources.ApplyResources(Me.Label526, "Label526")
        Me.Label526.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label526.Name = "Label526"
        '
        'Label527
        '
        resources.ApplyResources(Me.Label527, "Label527")
        Me.Label527.ForeColor = System.Drawing.Color.Black
        Me.Label527.Name = "Label527"
        '
        'Label528
        '
        resources.ApplyResources(Me.Label528, "Label528")
        Me.Label528.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label528.Name = "Label528"
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox40.Checked = True
        Me.CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox40.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = False
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.Transparent
        Me.TabPage35.Controls.Add(Me.GroupBox45)
        Me.TabPage35.Controls.Add(Me.GroupBox47)
        Me.TabPage35.Controls.Add(Me.GroupBox46)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Panel35)
        Me.GroupBox45.Controls.Add(Me.CheckBox43)
        resources.ApplyResources(Me.GroupBox45, "GroupBox45")
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.TabStop = False
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.TrackBar123)
        Me.Panel35.Controls.Add(Me.TrackBar122)
        Me.Panel35.Controls.Add(Me.TrackBar121)
        Me.Panel35.Controls.Add(Me.NumericUpDown126)
        Me.Panel35.Controls.Add(Me.NumericUpDown125)
        Me.Panel35.Controls.Add(Me.Label544)
        Me.Panel35.Controls.Add(Me.Label548)
        Me.Panel35.Controls.Add(Me.NumericUpDown124)
        Me.Panel35.Controls.Add(Me.Label546)
        Me.Panel35.Controls.Add(Me.Label529)
        Me.Panel35.Controls.Add(Me.Label530)
        Me.Panel35.Controls.Add(Me.Label532)
    End Sub

End Class
