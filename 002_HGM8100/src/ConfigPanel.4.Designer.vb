Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        '
        'TrackBar30
        '
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar29
        '
        resources.ApplyResources(Me.TrackBar29, "TrackBar29")
        Me.TrackBar29.LargeChange = 1
        Me.TrackBar29.Maximum = 3600
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar28
        '
        resources.ApplyResources(Me.TrackBar28, "TrackBar28")
        Me.TrackBar28.LargeChange = 1
        Me.TrackBar28.Maximum = 3600
        Me.TrackBar28.Name = "TrackBar28"
        Me.TrackBar28.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar27
        '
        resources.ApplyResources(Me.TrackBar27, "TrackBar27")
        Me.TrackBar27.LargeChange = 1
        Me.TrackBar27.Maximum = 3600
        Me.TrackBar27.Name = "TrackBar27"
        Me.TrackBar27.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar27.Value = 3
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Name = "Label148"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Name = "Label149"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Name = "Label150"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.Sienna
        Me.Label151.Name = "Label151"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Name = "Label152"
        '
        'TrackBar26
        '
        resources.ApplyResources(Me.TrackBar26, "TrackBar26")
        Me.TrackBar26.LargeChange = 1
        Me.TrackBar26.Maximum = 3600
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Name = "Label155"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Name = "Label156"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Sienna
        Me.Label157.Name = "Label157"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.Blue
        Me.Label158.Name = "Label158"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.Sienna
        Me.Label159.Name = "Label159"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.Blue
        Me.Label160.Name = "Label160"
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label161.Name = "Label161"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.Sienna
        Me.Label162.Name = "Label162"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label163.Name = "Label163"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.Blue
        Me.Label164.Name = "Label164"
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label165.Name = "Label165"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.Sienna
        Me.Label166.Name = "Label166"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label167.Name = "Label167"
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Name = "Label168"
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label169.Name = "Label169"
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.Sienna
        Me.Label170.Name = "Label170"
        '
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label171.Name = "Label171"
        '
        'TabPage40
        '
        Me.TabPage40.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage40.Controls.Add(Me.GroupBox93)
        resources.ApplyResources(Me.TabPage40, "TabPage40")
        Me.TabPage40.Name = "TabPage40"
        '
        'GroupBox93
        '
        Me.GroupBox93.Controls.Add(Me.NumericUpDown162)
        Me.GroupBox93.Controls.Add(Me.TrackBar161)
        Me.GroupBox93.Controls.Add(Me.Label73)
        Me.GroupBox93.Controls.Add(Me.Label736)
        Me.GroupBox93.Controls.Add(Me.Label737)
        Me.GroupBox93.Controls.Add(Me.Label738)
        resources.ApplyResources(Me.GroupBox93, "GroupBox93")
        Me.GroupBox93.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox93.Name = "GroupBox93"
        Me.GroupBox93.TabStop = False
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown162, "NumericUpDown162")
        Me.NumericUpDown162.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown162.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'TrackBar161
        '
        resources.ApplyResources(Me.TrackBar161, "TrackBar161")
        Me.TrackBar161.LargeChange = 1
        Me.TrackBar161.Maximum = 5
        Me.TrackBar161.Minimum = 2
        Me.TrackBar161.Name = "TrackBar161"
        Me.TrackBar161.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar161.Value = 5
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Name = "Label73"
        '
        'Label736
        '
        resources.ApplyResources(Me.Label736, "Label736")
        Me.Label736.ForeColor = System.Drawing.Color.Blue
        Me.Label736.Name = "Label736"
        '
        'Label737
        '
        resources.ApplyResources(Me.Label737, "Label737")
        Me.Label737.ForeColor = System.Drawing.Color.Sienna
        Me.Label737.Name = "Label737"
        '
        'Label738
        '
        resources.ApplyResources(Me.Label738, "Label738")
        Me.Label738.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label738.Name = "Label738"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl4)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage24)
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Controls.Add(Me.TabPage50)
        Me.TabControl4.Controls.Add(Me.TabPage51)
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.Transparent
        Me.TabPage24.Controls.Add(Me.GroupBox10)
        Me.TabPage24.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Name = "TabPage24"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label192)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label193)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown36)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Label192
        '
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.Name = "Label192"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Panel50)
        Me.GroupBox11.Controls.Add(Me.Panel49)
        Me.GroupBox11.Controls.Add(Me.Panel48)
        Me.GroupBox11.Controls.Add(Me.CheckBox11)
        Me.GroupBox11.Controls.Add(Me.CheckBox10)
        Me.GroupBox11.Controls.Add(Me.CheckBox9)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Label185)
        Me.Panel50.Controls.Add(Me.NumericUpDown39)
        Me.Panel50.Controls.Add(Me.Label187)
        Me.Panel50.Controls.Add(Me.TrackBar36)
        Me.Panel50.Controls.Add(Me.Label189)
        resources.ApplyResources(Me.Panel50, "Panel50")
        Me.Panel50.Name = "Panel50"
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.Sienna
        Me.Label185.Name = "Label185"
        '
        'NumericUpDown39
        '
        resources.ApplyResources(Me.NumericUpDown39, "NumericUpDown39")
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        '
        'Label187
        '
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.Name = "Label187"
        '
        'TrackBar36
        '
        resources.ApplyResources(Me.TrackBar36, "TrackBar36")
        Me.TrackBar36.LargeChange = 1
        Me.TrackBar36.Maximum = 1000
        Me.TrackBar36.Name = "TrackBar36"
        Me.TrackBar36.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Name = "Label189"
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Label184)
        Me.Panel49.Controls.Add(Me.NumericUpDown38)
        Me.Panel49.Controls.Add(Me.TrackBar35)
        Me.Panel49.Controls.Add(Me.Label186)
        Me.Panel49.Controls.Add(Me.Label190)
        resources.ApplyResources(Me.Panel49, "Panel49")
        Me.Panel49.Name = "Panel49"
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.Sienna
        Me.Label184.Name = "Label184"
        '
        'NumericUpDown38
        '
        resources.ApplyResources(Me.NumericUpDown38, "NumericUpDown38")
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        '
        'TrackBar35
        '
        resources.ApplyResources(Me.TrackBar35, "TrackBar35")
        Me.TrackBar35.LargeChange = 1
        Me.TrackBar35.Maximum = 200
        Me.TrackBar35.Name = "TrackBar35"
        Me.TrackBar35.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label186
        '
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.Name = "Label186"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Name = "Label190"
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Label183)
        Me.Panel48.Controls.Add(Me.NumericUpDown37)
        Me.Panel48.Controls.Add(Me.Label188)
        Me.Panel48.Controls.Add(Me.TrackBar34)
        Me.Panel48.Controls.Add(Me.Label191)
        resources.ApplyResources(Me.Panel48, "Panel48")
        Me.Panel48.Name = "Panel48"
        '
        'Label183
        '
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.Color.Sienna
        Me.Label183.Name = "Label183"
        '
        'NumericUpDown37
        '
        resources.ApplyResources(Me.NumericUpDown37, "NumericUpDown37")
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        '
        'Label188
        '
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.Name = "Label188"
        '
        'TrackBar34
        '
        resources.ApplyResources(Me.TrackBar34, "TrackBar34")
        Me.TrackBar34.LargeChange = 1
        Me.TrackBar34.Maximum = 200
        Me.TrackBar34.Name = "TrackBar34"
        Me.TrackBar34.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Name = "Label191"
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label193
        '
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Name = "Label193"
        '
        'NumericUpDown36
        '
        resources.ApplyResources(Me.NumericUpDown36, "NumericUpDown36")
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox9.Controls.Add(Me.Panel51)
        Me.GroupBox9.Controls.Add(Me.CheckBox8)
        Me.GroupBox9.Controls.Add(Me.Label172)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox9.Controls.Add(Me.Label174)
        Me.GroupBox9.Controls.Add(Me.Label175)
        Me.GroupBox9.Controls.Add(Me.Label177)
        Me.GroupBox9.Controls.Add(Me.Label789)
        Me.GroupBox9.Controls.Add(Me.Label178)
        Me.GroupBox9.Controls.Add(Me.Label179)
        Me.GroupBox9.Controls.Add(Me.TrackBar32)
        Me.GroupBox9.Controls.Add(Me.ComboBox44)
        Me.GroupBox9.Controls.Add(Me.Label182)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'NumericUpDown33
        '
        resources.ApplyResources(Me.NumericUpDown33, "NumericUpDown33")
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Value = New Decimal(New Integer() {118, 0, 0, 0})
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.NumericUpDown35)
        Me.Panel51.Controls.Add(Me.Label173)
        Me.Panel51.Controls.Add(Me.Label176)
        Me.Panel51.Controls.Add(Me.Label180)
        Me.Panel51.Controls.Add(Me.TrackBar33)
        Me.Panel51.Controls.Add(Me.Label181)
        resources.ApplyResources(Me.Panel51, "Panel51")
        Me.Panel51.Name = "Panel51"
        '
        'NumericUpDown35
        '
        resources.ApplyResources(Me.NumericUpDown35, "NumericUpDown35")
        Me.NumericUpDown35.Name = "NumericUpDown35"
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Name = "Label173"
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.Sienna
        Me.Label176.Name = "Label176"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Name = "Label180"
        '
        'TrackBar33
        '
        resources.ApplyResources(Me.TrackBar33, "TrackBar33")
        Me.TrackBar33.LargeChange = 1
        Me.TrackBar33.Maximum = 100
        Me.TrackBar33.Name = "TrackBar33"
        Me.TrackBar33.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Name = "Label181"
        '
        'CheckBox8
        '
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.Sienna
        Me.Label172.Name = "Label172"
        '
        'NumericUpDown34
        '
        resources.ApplyResources(Me.NumericUpDown34, "NumericUpDown34")
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        '
        'Label174
        '
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.Color.Sienna
        Me.Label174.Name = "Label174"
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.Blue
        Me.Label175.Name = "Label175"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.Name = "Label177"
        '
        'Label789
        '
        resources.ApplyResources(Me.Label789, "Label789")
        Me.Label789.ForeColor = System.Drawing.Color.Black
        Me.Label789.Name = "Label789"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Name = "Label179"
        '
        'TrackBar32
        '
        resources.ApplyResources(Me.TrackBar32, "TrackBar32")
        Me.TrackBar32.LargeChange = 1
        Me.TrackBar32.Maximum = 6000
        Me.TrackBar32.Name = "TrackBar32"
        Me.TrackBar32.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'ComboBox44
        '
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Name = "ComboBox44"
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Name = "Label182"
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.Transparent
        Me.TabPage25.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Name = "TabPage25"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox12.Controls.Add(Me.Label194)
        Me.GroupBox12.Controls.Add(Me.Label195)
        Me.GroupBox12.Controls.Add(Me.GroupBox14)
        Me.GroupBox12.Controls.Add(Me.GroupBox15)
        Me.GroupBox12.Controls.Add(Me.Label232)
        Me.GroupBox12.Controls.Add(Me.TrackBar40)
        Me.GroupBox12.Controls.Add(Me.Label233)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown40, "NumericUpDown40")
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {600, 0, 0, 65536})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        '
        'Label194
        '
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Name = "Label194"
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.Sienna
        Me.Label195.Name = "Label195"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox13)
        Me.GroupBox14.Controls.Add(Me.Panel10)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.NumericUpDown46)
        Me.Panel10.Controls.Add(Me.NumericUpDown45)
        Me.Panel10.Controls.Add(Me.NumericUpDown44)
        Me.Panel10.Controls.Add(Me.Label208)
        Me.Panel10.Controls.Add(Me.Label209)
        Me.Panel10.Controls.Add(Me.Label210)
        Me.Panel10.Controls.Add(Me.TrackBar43)
        Me.Panel10.Controls.Add(Me.Label211)
        Me.Panel10.Controls.Add(Me.Label212)
        Me.Panel10.Controls.Add(Me.Label213)
        Me.Panel10.Controls.Add(Me.Label214)
        Me.Panel10.Controls.Add(Me.Label215)
        Me.Panel10.Controls.Add(Me.Label216)
        Me.Panel10.Controls.Add(Me.TrackBar42)
        Me.Panel10.Controls.Add(Me.TrackBar41)
        Me.Panel10.Controls.Add(Me.Label217)
        Me.Panel10.Controls.Add(Me.Label218)
        Me.Panel10.Controls.Add(Me.Label219)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'NumericUpDown46
        '
        resources.ApplyResources(Me.NumericUpDown46, "NumericUpDown46")
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        '
        'NumericUpDown45
        '
        resources.ApplyResources(Me.NumericUpDown45, "NumericUpDown45")
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        '
        'NumericUpDown44
        '
        resources.ApplyResources(Me.NumericUpDown44, "NumericUpDown44")
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.Sienna
        Me.Label208.Name = "Label208"
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.Color.Sienna
        Me.Label209.Name = "Label209"
        '
        'Label210
        '
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Sienna
        Me.Label210.Name = "Label210"
        '
        'TrackBar43
        '
        resources.ApplyResources(Me.TrackBar43, "TrackBar43")
        Me.TrackBar43.LargeChange = 1
        Me.TrackBar43.Maximum = 3600
        Me.TrackBar43.Name = "TrackBar43"
        Me.TrackBar43.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Name = "Label211"
        '
        'Label212
        '
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Name = "Label212"
        '
        'Label213
        '
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.Blue
        Me.Label213.Name = "Label213"
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Name = "Label214"
        '
        'Label215
        '
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.Blue
        Me.Label215.Name = "Label215"
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Name = "Label216"
        '
        'TrackBar42
        '
        resources.ApplyResources(Me.TrackBar42, "TrackBar42")
        Me.TrackBar42.LargeChange = 1
        Me.TrackBar42.Maximum = 200
        Me.TrackBar42.Name = "TrackBar42"
        Me.TrackBar42.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar41
        '
        resources.ApplyResources(Me.TrackBar41, "TrackBar41")
        Me.TrackBar41.LargeChange = 1
        Me.TrackBar41.Maximum = 200
        Me.TrackBar41.Name = "TrackBar41"
        Me.TrackBar41.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label217
        '
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Name = "Label217"
        '
        'Label218
        '
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Name = "Label218"
        '
        'Label219
        '
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Name = "Label219"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Panel11)
        Me.GroupBox15.Controls.Add(Me.CheckBox14)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.NumericUpDown49)
        Me.Panel11.Controls.Add(Me.NumericUpDown48)
        Me.Panel11.Controls.Add(Me.NumericUpDown47)
        Me.Panel11.Controls.Add(Me.Label220)
        Me.Panel11.Controls.Add(Me.Label221)
        Me.Panel11.Controls.Add(Me.Label222)
        Me.Panel11.Controls.Add(Me.TrackBar46)
        Me.Panel11.Controls.Add(Me.TrackBar45)
        Me.Panel11.Controls.Add(Me.Label223)
        Me.Panel11.Controls.Add(Me.Label224)
        Me.Panel11.Controls.Add(Me.Label225)
        Me.Panel11.Controls.Add(Me.Label226)
        Me.Panel11.Controls.Add(Me.Label227)
        Me.Panel11.Controls.Add(Me.Label228)
        Me.Panel11.Controls.Add(Me.Label229)
        Me.Panel11.Controls.Add(Me.TrackBar44)
        Me.Panel11.Controls.Add(Me.Label230)
        Me.Panel11.Controls.Add(Me.Label231)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'NumericUpDown49
        '
        resources.ApplyResources(Me.NumericUpDown49, "NumericUpDown49")
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        '
        'NumericUpDown48
        '
        resources.ApplyResources(Me.NumericUpDown48, "NumericUpDown48")
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        '
        'NumericUpDown47
        '
        resources.ApplyResources(Me.NumericUpDown47, "NumericUpDown47")
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        '
        'Label220
        '
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.Sienna
        Me.Label220.Name = "Label220"
        '
        'Label221
        '
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.Sienna
        Me.Label221.Name = "Label221"
        '
        'Label222
        '
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.Sienna
        Me.Label222.Name = "Label222"
        '
        'TrackBar46
        '
        resources.ApplyResources(Me.TrackBar46, "TrackBar46")
        Me.TrackBar46.LargeChange = 1
        Me.TrackBar46.Maximum = 3600
        Me.TrackBar46.Name = "TrackBar46"
        Me.TrackBar46.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar45
        '
        resources.ApplyResources(Me.TrackBar45, "TrackBar45")
        Me.TrackBar45.LargeChange = 1
        Me.TrackBar45.Maximum = 200
        Me.TrackBar45.Name = "TrackBar45"
        Me.TrackBar45.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label223
        '
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Name = "Label223"
        '
        'Label224
        '
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Name = "Label224"
        '
        'Label225
        '
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Name = "Label225"
        '
        'Label226
        '
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.Name = "Label226"
        '
        'Label227
        '
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Name = "Label227"
        '
        'Label228
        '
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.Name = "Label228"
        '
        'Label229
        '
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.Name = "Label229"
        '
        'TrackBar44
        '
        resources.ApplyResources(Me.TrackBar44, "TrackBar44")
        Me.TrackBar44.LargeChange = 1
        Me.TrackBar44.Maximum = 200
        Me.TrackBar44.Name = "TrackBar44"
        Me.TrackBar44.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label230
        '
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.Color.Black
        Me.Label230.Name = "Label230"
        '
        'Label231
        '
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Name = "Label231"
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Name = "Label232"
        '
        'TrackBar40
        '
        resources.ApplyResources(Me.TrackBar40, "TrackBar40")
        Me.TrackBar40.LargeChange = 1
        Me.TrackBar40.Maximum = 600
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Name = "Label233"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.Controls.Add(Me.GroupBox13)
        Me.TabPage26.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Panel12)
        Me.GroupBox13.Controls.Add(Me.CheckBox12)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.NumericUpDown42)
        Me.Panel12.Controls.Add(Me.NumericUpDown41)
        Me.Panel12.Controls.Add(Me.Label196)
        Me.Panel12.Controls.Add(Me.Label197)
        Me.Panel12.Controls.Add(Me.Label198)
        Me.Panel12.Controls.Add(Me.Label199)
        Me.Panel12.Controls.Add(Me.TrackBar38)
        Me.Panel12.Controls.Add(Me.TrackBar37)
        Me.Panel12.Controls.Add(Me.Label200)
        Me.Panel12.Controls.Add(Me.Label201)
        Me.Panel12.Controls.Add(Me.Label202)
        Me.Panel12.Controls.Add(Me.Label203)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'NumericUpDown42
        '
        resources.ApplyResources(Me.NumericUpDown42, "NumericUpDown42")
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        '
        'NumericUpDown41
        '
        resources.ApplyResources(Me.NumericUpDown41, "NumericUpDown41")
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.Color.Blue
        Me.Label196.Name = "Label196"
        '
        'Label197
        '
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.Sienna
        Me.Label197.Name = "Label197"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.Blue
        Me.Label198.Name = "Label198"
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.Color.Sienna
        Me.Label199.Name = "Label199"
        '
        'TrackBar38
        '
        resources.ApplyResources(Me.TrackBar38, "TrackBar38")
        Me.TrackBar38.LargeChange = 1
        Me.TrackBar38.Maximum = 3600
        Me.TrackBar38.Name = "TrackBar38"
        Me.TrackBar38.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar37
        '
        resources.ApplyResources(Me.TrackBar37, "TrackBar37")
        Me.TrackBar37.LargeChange = 1
        Me.TrackBar37.Maximum = 200
        Me.TrackBar37.Name = "TrackBar37"
        Me.TrackBar37.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.Name = "Label203"
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox15)
        Me.GroupBox16.Controls.Add(Me.Panel13)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.NumericUpDown51)
        Me.Panel13.Controls.Add(Me.Label204)
        Me.Panel13.Controls.Add(Me.Label205)
        Me.Panel13.Controls.Add(Me.NumericUpDown50)
        Me.Panel13.Controls.Add(Me.NumericUpDown43)
        Me.Panel13.Controls.Add(Me.Label206)
        Me.Panel13.Controls.Add(Me.Label207)
        Me.Panel13.Controls.Add(Me.Label234)
        Me.Panel13.Controls.Add(Me.Label235)
        Me.Panel13.Controls.Add(Me.TrackBar48)
        Me.Panel13.Controls.Add(Me.Label236)
        Me.Panel13.Controls.Add(Me.TrackBar47)
        Me.Panel13.Controls.Add(Me.TrackBar39)
        Me.Panel13.Controls.Add(Me.Label237)
        Me.Panel13.Controls.Add(Me.Label238)
        Me.Panel13.Controls.Add(Me.Label239)
        Me.Panel13.Controls.Add(Me.Label240)
        Me.Panel13.Controls.Add(Me.Label241)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'NumericUpDown51
        '
        resources.ApplyResources(Me.NumericUpDown51, "NumericUpDown51")
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.Sienna
        Me.Label204.Name = "Label204"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.Sienna
        Me.Label205.Name = "Label205"
        '
        'NumericUpDown50
        '
        resources.ApplyResources(Me.NumericUpDown50, "NumericUpDown50")
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        '
        'NumericUpDown43
        '
        resources.ApplyResources(Me.NumericUpDown43, "NumericUpDown43")
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.Sienna
        Me.Label206.Name = "Label206"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.Blue
        Me.Label207.Name = "Label207"
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.Blue
        Me.Label234.Name = "Label234"
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.Color.Blue
        Me.Label235.Name = "Label235"
        '
        'TrackBar48
        '
        resources.ApplyResources(Me.TrackBar48, "TrackBar48")
        Me.TrackBar48.LargeChange = 1
        Me.TrackBar48.Maximum = 3600
        Me.TrackBar48.Name = "TrackBar48"
        Me.TrackBar48.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label236
        '
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.Name = "Label236"
        '
        'TrackBar47
        '
        resources.ApplyResources(Me.TrackBar47, "TrackBar47")
        Me.TrackBar47.LargeChange = 1
        Me.TrackBar47.Maximum = 200
        Me.TrackBar47.Name = "TrackBar47"
        Me.TrackBar47.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar39
        '
        resources.ApplyResources(Me.TrackBar39, "TrackBar39")
        Me.TrackBar39.LargeChange = 1
        Me.TrackBar39.Maximum = 200
        Me.TrackBar39.Name = "TrackBar39"
        Me.TrackBar39.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.Name = "Label237"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.Name = "Label238"
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.Name = "Label239"
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        '
        'TabPage50
        '
        Me.TabPage50.BackColor = System.Drawing.Color.Transparent
        Me.TabPage50.Controls.Add(Me.GroupBox17)
        Me.TabPage50.Controls.Add(Me.GroupBox18)
        resources.ApplyResources(Me.TabPage50, "TabPage50")
        Me.TabPage50.Name = "TabPage50"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Panel14)
        Me.GroupBox17.Controls.Add(Me.CheckBox16)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.NumericUpDown53)
        Me.Panel14.Controls.Add(Me.NumericUpDown52)
        Me.Panel14.Controls.Add(Me.Label242)
        Me.Panel14.Controls.Add(Me.Label243)
        Me.Panel14.Controls.Add(Me.Label244)
        Me.Panel14.Controls.Add(Me.Label245)
        Me.Panel14.Controls.Add(Me.TrackBar50)
        Me.Panel14.Controls.Add(Me.TrackBar49)
        Me.Panel14.Controls.Add(Me.Label246)
        Me.Panel14.Controls.Add(Me.Label247)
        Me.Panel14.Controls.Add(Me.Label248)
        Me.Panel14.Controls.Add(Me.Label249)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'NumericUpDown53
        '
        resources.ApplyResources(Me.NumericUpDown53, "NumericUpDown53")
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        '
        'NumericUpDown52
        '
        resources.ApplyResources(Me.NumericUpDown52, "NumericUpDown52")
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.Color.Blue
        Me.Label242.Name = "Label242"
        '
        'Label243
        '
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.ForeColor = System.Drawing.Color.Sienna
        Me.Label243.Name = "Label243"
        '
        'Label244
        '
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.ForeColor = System.Drawing.Color.Blue
        Me.Label244.Name = "Label244"
        '
        'Label245
        '
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.Color.Sienna
        Me.Label245.Name = "Label245"
        '
        'TrackBar50
        '
        resources.ApplyResources(Me.TrackBar50, "TrackBar50")
        Me.TrackBar50.LargeChange = 1
        Me.TrackBar50.Maximum = 3600
        Me.TrackBar50.Name = "TrackBar50"
        Me.TrackBar50.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar49
        '
        resources.ApplyResources(Me.TrackBar49, "TrackBar49")
        Me.TrackBar49.LargeChange = 1
        Me.TrackBar49.Maximum = 200
        Me.TrackBar49.Name = "TrackBar49"
        Me.TrackBar49.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.Name = "Label246"
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.Name = "Label247"
        '
        'Label248
        '
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.Name = "Label248"
        '
        'Label249
        '
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.Name = "Label249"
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox17)
        Me.GroupBox18.Controls.Add(Me.Panel28)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.NumericUpDown56)
        Me.Panel28.Controls.Add(Me.Label250)
        Me.Panel28.Controls.Add(Me.Label251)
        Me.Panel28.Controls.Add(Me.NumericUpDown55)
        Me.Panel28.Controls.Add(Me.NumericUpDown54)
        Me.Panel28.Controls.Add(Me.Label252)
        Me.Panel28.Controls.Add(Me.Label253)
        Me.Panel28.Controls.Add(Me.Label254)
        Me.Panel28.Controls.Add(Me.Label255)
        Me.Panel28.Controls.Add(Me.TrackBar53)
        Me.Panel28.Controls.Add(Me.Label256)
        Me.Panel28.Controls.Add(Me.TrackBar52)
        Me.Panel28.Controls.Add(Me.TrackBar51)
        Me.Panel28.Controls.Add(Me.Label257)
        Me.Panel28.Controls.Add(Me.Label258)
        Me.Panel28.Controls.Add(Me.Label259)
        Me.Panel28.Controls.Add(Me.Label260)
        Me.Panel28.Controls.Add(Me.Label261)
        resources.ApplyResources(Me.Panel28, "Panel28")
        Me.Panel28.Name = "Panel28"
        '
        'NumericUpDown56
        '
        resources.ApplyResources(Me.NumericUpDown56, "NumericUpDown56")
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.ForeColor = System.Drawing.Color.Sienna
        Me.Label250.Name = "Label250"
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.ForeColor = System.Drawing.Color.Sienna
        Me.Label251.Name = "Label251"
        '
        'NumericUpDown55
        '
        resources.ApplyResources(Me.NumericUpDown55, "NumericUpDown55")
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        '
        'NumericUpDown54
        '
        resources.ApplyResources(Me.NumericUpDown54, "NumericUpDown54")
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.ForeColor = System.Drawing.Color.Sienna
        Me.Label252.Name = "Label252"
        '
        'Label253
        '
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.ForeColor = System.Drawing.Color.Blue
        Me.Label253.Name = "Label253"
        '
        'Label254
        '
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.ForeColor = System.Drawing.Color.Blue
        Me.Label254.Name = "Label254"
        '
        'Label255
        '
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.ForeColor = System.Drawing.Color.Blue
        Me.Label255.Name = "Label255"
        '
        'TrackBar53
        '
        resources.ApplyResources(Me.TrackBar53, "TrackBar53")
        Me.TrackBar53.LargeChange = 1
        Me.TrackBar53.Maximum = 3600
        Me.TrackBar53.Name = "TrackBar53"
        Me.TrackBar53.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label256
        '
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.Name = "Label256"
        '
        'TrackBar52
        '
        resources.ApplyResources(Me.TrackBar52, "TrackBar52")
        Me.TrackBar52.LargeChange = 1
        Me.TrackBar52.Maximum = 200
        Me.TrackBar52.Name = "TrackBar52"
        Me.TrackBar52.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar51
        '
        resources.ApplyResources(Me.TrackBar51, "TrackBar51")
        Me.TrackBar51.LargeChange = 1
        Me.TrackBar51.Maximum = 200
        Me.TrackBar51.Name = "TrackBar51"
        Me.TrackBar51.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label257
        '
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.Name = "Label257"
        '
        'Label258
        '
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.Name = "Label258"
        '
        'Label259
        '
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.Name = "Label259"
        '
        'Label260
        '
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.Name = "Label260"
        '
        'Label261
        '
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.Name = "Label261"
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.Color.Transparent
        Me.TabPage51.Controls.Add(Me.GroupBox94)
        Me.TabPage51.Controls.Add(Me.GroupBox20)
        Me.TabPage51.Controls.Add(Me.GroupBox19)
        resources.ApplyResources(Me.TabPage51, "TabPage51")
        Me.TabPage51.Name = "TabPage51"
        '
        'GroupBox94
        '
        Me.GroupBox94.Controls.Add(Me.GroupBox97)
        Me.GroupBox94.Controls.Add(Me.CheckBox62)
        resources.ApplyResources(Me.GroupBox94, "GroupBox94")
        Me.GroupBox94.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.TabStop = False
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.Panel56)
        Me.GroupBox97.Controls.Add(Me.CheckBox61)
        resources.ApplyResources(Me.GroupBox97, "GroupBox97")
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.TabStop = False
        '
        'Panel56
        '
        Me.Panel56.Controls.Add(Me.NumericUpDown163)
        Me.Panel56.Controls.Add(Me.Label744)
        Me.Panel56.Controls.Add(Me.Label741)
        Me.Panel56.Controls.Add(Me.Label743)
        Me.Panel56.Controls.Add(Me.Label742)
        Me.Panel56.Controls.Add(Me.TrackBar162)
        resources.ApplyResources(Me.Panel56, "Panel56")
        Me.Panel56.Name = "Panel56"
        '
        'NumericUpDown163
        '
        resources.ApplyResources(Me.NumericUpDown163, "NumericUpDown163")
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown163.Name = "NumericUpDown163"
        '
        'Label744
        '
        resources.ApplyResources(Me.Label744, "Label744")
        Me.Label744.ForeColor = System.Drawing.Color.Black
        Me.Label744.Name = "Label744"
        '
        'Label741
        '
        resources.ApplyResources(Me.Label741, "Label741")
        Me.Label741.ForeColor = System.Drawing.Color.Black
        Me.Label741.Name = "Label741"
        '
        'Label743
        '
        resources.ApplyResources(Me.Label743, "Label743")
        Me.Label743.ForeColor = System.Drawing.Color.Blue
        Me.Label743.Name = "Label743"
        '
        'Label742
        '
        resources.ApplyResources(Me.Label742, "Label742")
        Me.Label742.ForeColor = System.Drawing.Color.Sienna
        Me.Label742.Name = "Label742"
        '
        'TrackBar162
        '
        resources.ApplyResources(Me.TrackBar162, "TrackBar162")
        Me.TrackBar162.LargeChange = 1
        Me.TrackBar162.Maximum = 1000
        Me.TrackBar162.Name = "TrackBar162"
        Me.TrackBar162.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox61.Checked = True
        Me.CheckBox61.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox61.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = False
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox62.Checked = True
        Me.CheckBox62.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox62.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox20.Controls.Add(Me.Label274)
        Me.GroupBox20.Controls.Add(Me.ComboBox45)
        Me.GroupBox20.Controls.Add(Me.Label275)
        Me.GroupBox20.Controls.Add(Me.Label276)
        Me.GroupBox20.Controls.Add(Me.Label277)
        Me.GroupBox20.Controls.Add(Me.TrackBar57)
        Me.GroupBox20.Controls.Add(Me.Label278)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'NumericUpDown60
        '
        resources.ApplyResources(Me.NumericUpDown60, "NumericUpDown60")
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.Color.Black
        Me.Label274.Name = "Label274"
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Name = "ComboBox45"
        '
        'Label275
        '
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.Name = "Label275"
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.Color.Blue
        Me.Label276.Name = "Label276"
        '
        'Label277
        '
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.ForeColor = System.Drawing.Color.Sienna
        Me.Label277.Name = "Label277"
        '
        'TrackBar57
        '
        resources.ApplyResources(Me.TrackBar57, "TrackBar57")
        Me.TrackBar57.LargeChange = 1
        Me.TrackBar57.Maximum = 3600
        Me.TrackBar57.Name = "TrackBar57"
        Me.TrackBar57.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label278
        '
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.ForeColor = System.Drawing.Color.Black
        Me.Label278.Name = "Label278"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CheckBox18)
        Me.GroupBox19.Controls.Add(Me.Panel47)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = False
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.NumericUpDown59)
        Me.Panel47.Controls.Add(Me.Label262)
        Me.Panel47.Controls.Add(Me.NumericUpDown58)
        Me.Panel47.Controls.Add(Me.NumericUpDown57)
        Me.Panel47.Controls.Add(Me.Label263)
        Me.Panel47.Controls.Add(Me.Label264)
        Me.Panel47.Controls.Add(Me.TrackBar56)
        Me.Panel47.Controls.Add(Me.TrackBar55)
        Me.Panel47.Controls.Add(Me.Label265)
        Me.Panel47.Controls.Add(Me.TrackBar54)
        Me.Panel47.Controls.Add(Me.Label266)
        Me.Panel47.Controls.Add(Me.Label267)
        Me.Panel47.Controls.Add(Me.Label268)
        Me.Panel47.Controls.Add(Me.Label269)
        Me.Panel47.Controls.Add(Me.Label270)
        Me.Panel47.Controls.Add(Me.Label271)
        Me.Panel47.Controls.Add(Me.Label272)
        Me.Panel47.Controls.Add(Me.Label273)
        resources.ApplyResources(Me.Panel47, "Panel47")
        Me.Panel47.Name = "Panel47"
        '
        'NumericUpDown59
        '
        resources.ApplyResources(Me.NumericUpDown59, "NumericUpDown59")
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        '
        'Label262
        '
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.Sienna
        Me.Label262.Name = "Label262"
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown58, "NumericUpDown58")

    End Sub

End Class
