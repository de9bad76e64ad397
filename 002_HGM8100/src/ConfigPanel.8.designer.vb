Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        'ComboBox34
        '
        Me.ComboBox34.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox34.Name = "ComboBox34"
        '
        'Label609
        '
        resources.ApplyResources(Me.Label609, "Label609")
        Me.Label609.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label609.Name = "Label609"
        '
        'ComboBox37
        '
        Me.ComboBox37.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox37.Name = "ComboBox37"
        '
        'ComboBox31
        '
        Me.ComboBox31.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox31.Name = "ComboBox31"
        '
        'ComboBox28
        '
        Me.ComboBox28.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox28.DropDownHeight = 324
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.DropDownWidth = 183
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox28.Name = "ComboBox28"
        '
        'Label610
        '
        resources.ApplyResources(Me.Label610, "Label610")
        Me.Label610.ForeColor = System.Drawing.Color.Blue
        Me.Label610.Name = "Label610"
        '
        'Label611
        '
        resources.ApplyResources(Me.Label611, "Label611")
        Me.Label611.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label611.Name = "Label611"
        '
        'TrackBar136
        '
        resources.ApplyResources(Me.TrackBar136, "TrackBar136")
        Me.TrackBar136.LargeChange = 1
        Me.TrackBar136.Maximum = 200
        Me.TrackBar136.Name = "TrackBar136"
        Me.TrackBar136.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox54.Controls.Add(Me.TextBox24)
        Me.GroupBox54.Controls.Add(Me.Label612)
        Me.GroupBox54.Controls.Add(Me.ComboBox30)
        Me.GroupBox54.Controls.Add(Me.ComboBox27)
        Me.GroupBox54.Controls.Add(Me.ComboBox33)
        Me.GroupBox54.Controls.Add(Me.ComboBox36)
        Me.GroupBox54.Controls.Add(Me.Label613)
        Me.GroupBox54.Controls.Add(Me.Label608)
        Me.GroupBox54.Controls.Add(Me.TrackBar135)
        resources.ApplyResources(Me.GroupBox54, "GroupBox54")
        Me.GroupBox54.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.TabStop = False
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        '
        'Label612
        '
        resources.ApplyResources(Me.Label612, "Label612")
        Me.Label612.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label612.Name = "Label612"
        '
        'ComboBox30
        '
        Me.ComboBox30.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox30.Name = "ComboBox30"
        '
        'ComboBox27
        '
        Me.ComboBox27.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox27.DropDownHeight = 324
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.DropDownWidth = 183
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox27.Name = "ComboBox27"
        '
        'ComboBox33
        '
        Me.ComboBox33.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox33, "ComboBox33")
        Me.ComboBox33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox33.Name = "ComboBox33"
        '
        'ComboBox36
        '
        Me.ComboBox36.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox36.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox36.Name = "ComboBox36"
        '
        'Label613
        '
        resources.ApplyResources(Me.Label613, "Label613")
        Me.Label613.ForeColor = System.Drawing.Color.Blue
        Me.Label613.Name = "Label613"
        '
        'Label608
        '
        resources.ApplyResources(Me.Label608, "Label608")
        Me.Label608.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label608.Name = "Label608"
        '
        'TrackBar135
        '
        resources.ApplyResources(Me.TrackBar135, "TrackBar135")
        Me.TrackBar135.LargeChange = 1
        Me.TrackBar135.Maximum = 200
        Me.TrackBar135.Name = "TrackBar135"
        Me.TrackBar135.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.TabPage56)
        Me.TabControl12.Controls.Add(Me.TabPage57)
        Me.TabControl12.Controls.Add(Me.TabPage27)
        resources.ApplyResources(Me.TabControl12, "TabControl12")
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        '
        'TabPage56
        '
        Me.TabPage56.BackColor = System.Drawing.Color.Transparent
        Me.TabPage56.Controls.Add(Me.txtLose)
        resources.ApplyResources(Me.TabPage56, "TabPage56")
        Me.TabPage56.Name = "TabPage56"
        '
        'txtLose
        '
        resources.ApplyResources(Me.txtLose, "txtLose")
        Me.txtLose.Name = "txtLose"
        '
        'TabPage57
        '
        Me.TabPage57.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.TabPage57, "TabPage57")
        Me.TabPage57.Name = "TabPage57"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.Transparent
        Me.TabPage17.Controls.Add(Me.GroupBox61)
        Me.TabPage17.Controls.Add(Me.GroupBox63)
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Panel85)
        Me.GroupBox61.Controls.Add(Me.Label628)
        Me.GroupBox61.Controls.Add(Me.ComboBox65)
        Me.GroupBox61.Controls.Add(Me.ComboBox59)
        resources.ApplyResources(Me.GroupBox61, "GroupBox61")
        Me.GroupBox61.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.TabStop = False
        '
        'Panel85
        '
        Me.Panel85.Controls.Add(Me.Label2)
        Me.Panel85.Controls.Add(Me.ComboBox43)
        Me.Panel85.Controls.Add(Me.Label1)
        Me.Panel85.Controls.Add(Me.ComboBox3)
        Me.Panel85.Controls.Add(Me.ComboBox42)
        Me.Panel85.Controls.Add(Me.ComboBox2)
        resources.ApplyResources(Me.Panel85, "Panel85")
        Me.Panel85.Name = "Panel85"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'ComboBox43
        '
        Me.ComboBox43.DropDownHeight = 324
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.ForeColor = System.Drawing.Color.Black
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Name = "ComboBox43"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ComboBox42
        '
        Me.ComboBox42.DropDownHeight = 324
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.ForeColor = System.Drawing.Color.Black
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Name = "ComboBox42"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label628
        '
        resources.ApplyResources(Me.Label628, "Label628")
        Me.Label628.ForeColor = System.Drawing.Color.Black
        Me.Label628.Name = "Label628"
        '
        'ComboBox65
        '
        Me.ComboBox65.DropDownHeight = 324
        Me.ComboBox65.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox65, "ComboBox65")
        Me.ComboBox65.ForeColor = System.Drawing.Color.Black
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Name = "ComboBox65"
        '
        'ComboBox59
        '
        Me.ComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox59, "ComboBox59")
        Me.ComboBox59.ForeColor = System.Drawing.Color.Black
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Name = "ComboBox59"
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.ComboBox64)
        Me.GroupBox63.Controls.Add(Me.Label629)
        Me.GroupBox63.Controls.Add(Me.ComboBox58)
        Me.GroupBox63.Controls.Add(Me.ComboBox55)
        Me.GroupBox63.Controls.Add(Me.ComboBox57)
        Me.GroupBox63.Controls.Add(Me.ComboBox62)
        Me.GroupBox63.Controls.Add(Me.ComboBox54)
        Me.GroupBox63.Controls.Add(Me.ComboBox56)
        Me.GroupBox63.Controls.Add(Me.ComboBox60)
        Me.GroupBox63.Controls.Add(Me.ComboBox61)
        Me.GroupBox63.Controls.Add(Me.ComboBox63)
        Me.GroupBox63.Controls.Add(Me.Label631)
        Me.GroupBox63.Controls.Add(Me.Label632)
        Me.GroupBox63.Controls.Add(Me.Label627)
        Me.GroupBox63.Controls.Add(Me.Label630)
        resources.ApplyResources(Me.GroupBox63, "GroupBox63")
        Me.GroupBox63.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.TabStop = False
        '
        'ComboBox64
        '
        Me.ComboBox64.DropDownHeight = 324
        Me.ComboBox64.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox64, "ComboBox64")
        Me.ComboBox64.ForeColor = System.Drawing.Color.Black
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Name = "ComboBox64"
        '
        'Label629
        '
        resources.ApplyResources(Me.Label629, "Label629")
        Me.Label629.ForeColor = System.Drawing.Color.Black
        Me.Label629.Name = "Label629"
        '
        'ComboBox58
        '
        Me.ComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox58, "ComboBox58")
        Me.ComboBox58.ForeColor = System.Drawing.Color.Black
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Name = "ComboBox58"
        '
        'ComboBox55
        '
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.ForeColor = System.Drawing.Color.Black
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Name = "ComboBox55"
        '
        'ComboBox57
        '
        Me.ComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox57, "ComboBox57")
        Me.ComboBox57.ForeColor = System.Drawing.Color.Black
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Name = "ComboBox57"
        '
        'ComboBox62
        '
        Me.ComboBox62.DropDownHeight = 324
        Me.ComboBox62.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox62, "ComboBox62")
        Me.ComboBox62.ForeColor = System.Drawing.Color.Black
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Name = "ComboBox62"
        '
        'ComboBox54
        '
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.ForeColor = System.Drawing.Color.Black
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Name = "ComboBox54"
        '
        'ComboBox56
        '
        Me.ComboBox56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.ForeColor = System.Drawing.Color.Black
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Name = "ComboBox56"
        '
        'ComboBox60
        '
        Me.ComboBox60.DropDownHeight = 324
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox60, "ComboBox60")
        Me.ComboBox60.ForeColor = System.Drawing.Color.Black
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Name = "ComboBox60"
        '
        'ComboBox61
        '
        Me.ComboBox61.DropDownHeight = 324
        Me.ComboBox61.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox61, "ComboBox61")
        Me.ComboBox61.ForeColor = System.Drawing.Color.Black
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Name = "ComboBox61"
        '
        'ComboBox63
        '
        Me.ComboBox63.DropDownHeight = 324
        Me.ComboBox63.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox63, "ComboBox63")
        Me.ComboBox63.ForeColor = System.Drawing.Color.Black
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Name = "ComboBox63"
        '
        'Label631
        '
        resources.ApplyResources(Me.Label631, "Label631")
        Me.Label631.ForeColor = System.Drawing.Color.Black
        Me.Label631.Name = "Label631"
        '
        'Label632
        '
        resources.ApplyResources(Me.Label632, "Label632")
        Me.Label632.ForeColor = System.Drawing.Color.Black
        Me.Label632.Name = "Label632"
        '
        'Label627
        '
        resources.ApplyResources(Me.Label627, "Label627")
        Me.Label627.ForeColor = System.Drawing.Color.Black
        Me.Label627.Name = "Label627"
        '
        'Label630
        '
        resources.ApplyResources(Me.Label630, "Label630")
        Me.Label630.ForeColor = System.Drawing.Color.Black
        Me.Label630.Name = "Label630"
        '
        'TabPage69
        '
        Me.TabPage69.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage69.Controls.Add(Me.GroupBox119)
        Me.TabPage69.Controls.Add(Me.TabControl14)
        resources.ApplyResources(Me.TabPage69, "TabPage69")
        Me.TabPage69.Name = "TabPage69"
        Me.TabPage69.UseVisualStyleBackColor = True
        '
        'GroupBox119
        '
        Me.GroupBox119.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox119.Controls.Add(Me.GroupBox120)
        Me.GroupBox119.Controls.Add(Me.GroupBox122)
        Me.GroupBox119.Controls.Add(Me.PictureBox16)
        Me.GroupBox119.Controls.Add(Me.Label620)
        resources.ApplyResources(Me.GroupBox119, "GroupBox119")
        Me.GroupBox119.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox119.Name = "GroupBox119"
        Me.GroupBox119.TabStop = False
        '
        'GroupBox120
        '
        Me.GroupBox120.Controls.Add(Me.NumericUpDown153)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown154)
        Me.GroupBox120.Controls.Add(Me.GroupBox121)
        Me.GroupBox120.Controls.Add(Me.TrackBar138)
        Me.GroupBox120.Controls.Add(Me.Label603)
        Me.GroupBox120.Controls.Add(Me.TrackBar134)
        Me.GroupBox120.Controls.Add(Me.Label604)
        Me.GroupBox120.Controls.Add(Me.Label605)
        Me.GroupBox120.Controls.Add(Me.Label615)
        Me.GroupBox120.Controls.Add(Me.Label616)
        Me.GroupBox120.Controls.Add(Me.Label617)
        Me.GroupBox120.Controls.Add(Me.Label618)
        Me.GroupBox120.Controls.Add(Me.Label619)
        resources.ApplyResources(Me.GroupBox120, "GroupBox120")
        Me.GroupBox120.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.TabStop = False
        '
        'NumericUpDown153
        '
        resources.ApplyResources(Me.NumericUpDown153, "NumericUpDown153")
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.NumericUpDown153.Name = "NumericUpDown153"
        '
        'NumericUpDown154
        '
        resources.ApplyResources(Me.NumericUpDown154, "NumericUpDown154")
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.NumericUpDown154.Name = "NumericUpDown154"
        '
        'GroupBox121
        '
        Me.GroupBox121.Controls.Add(Me.CheckBox169)
        Me.GroupBox121.Controls.Add(Me.CheckBox161)
        Me.GroupBox121.Controls.Add(Me.CheckBox168)
        Me.GroupBox121.Controls.Add(Me.CheckBox160)
        Me.GroupBox121.Controls.Add(Me.CheckBox159)
        Me.GroupBox121.Controls.Add(Me.CheckBox167)
        Me.GroupBox121.Controls.Add(Me.CheckBox158)
        Me.GroupBox121.Controls.Add(Me.CheckBox166)
        Me.GroupBox121.Controls.Add(Me.CheckBox157)
        Me.GroupBox121.Controls.Add(Me.CheckBox165)
        Me.GroupBox121.Controls.Add(Me.CheckBox156)
        Me.GroupBox121.Controls.Add(Me.CheckBox164)
        Me.GroupBox121.Controls.Add(Me.CheckBox155)
        Me.GroupBox121.Controls.Add(Me.CheckBox163)
        Me.GroupBox121.Controls.Add(Me.CheckBox154)
        Me.GroupBox121.Controls.Add(Me.CheckBox162)
        resources.ApplyResources(Me.GroupBox121, "GroupBox121")
        Me.GroupBox121.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.TabStop = False
        '
        'CheckBox169
        '
        resources.ApplyResources(Me.CheckBox169, "CheckBox169")
        Me.CheckBox169.ForeColor = System.Drawing.Color.Black
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        resources.ApplyResources(Me.CheckBox161, "CheckBox161")
        Me.CheckBox161.ForeColor = System.Drawing.Color.Black
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        resources.ApplyResources(Me.CheckBox168, "CheckBox168")
        Me.CheckBox168.ForeColor = System.Drawing.Color.Black
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        resources.ApplyResources(Me.CheckBox160, "CheckBox160")
        Me.CheckBox160.ForeColor = System.Drawing.Color.Black
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        resources.ApplyResources(Me.CheckBox159, "CheckBox159")
        Me.CheckBox159.ForeColor = System.Drawing.Color.Black
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        resources.ApplyResources(Me.CheckBox167, "CheckBox167")
        Me.CheckBox167.ForeColor = System.Drawing.Color.Black
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        resources.ApplyResources(Me.CheckBox158, "CheckBox158")
        Me.CheckBox158.ForeColor = System.Drawing.Color.Black
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        resources.ApplyResources(Me.CheckBox166, "CheckBox166")
        Me.CheckBox166.ForeColor = System.Drawing.Color.Black
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        resources.ApplyResources(Me.CheckBox157, "CheckBox157")
        Me.CheckBox157.ForeColor = System.Drawing.Color.Black
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        resources.ApplyResources(Me.CheckBox165, "CheckBox165")
        Me.CheckBox165.ForeColor = System.Drawing.Color.Black
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        resources.ApplyResources(Me.CheckBox156, "CheckBox156")
        Me.CheckBox156.ForeColor = System.Drawing.Color.Black
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        resources.ApplyResources(Me.CheckBox164, "CheckBox164")
        Me.CheckBox164.ForeColor = System.Drawing.Color.Black
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        resources.ApplyResources(Me.CheckBox155, "CheckBox155")
        Me.CheckBox155.ForeColor = System.Drawing.Color.Black
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        resources.ApplyResources(Me.CheckBox163, "CheckBox163")
        Me.CheckBox163.ForeColor = System.Drawing.Color.Black
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        resources.ApplyResources(Me.CheckBox154, "CheckBox154")
        Me.CheckBox154.ForeColor = System.Drawing.Color.Black
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        resources.ApplyResources(Me.CheckBox162, "CheckBox162")
        Me.CheckBox162.ForeColor = System.Drawing.Color.Black
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'TrackBar138
        '
        resources.ApplyResources(Me.TrackBar138, "TrackBar138")
        Me.TrackBar138.LargeChange = 1
        Me.TrackBar138.Maximum = 7200
        Me.TrackBar138.Name = "TrackBar138"
        Me.TrackBar138.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label603
        '
        resources.ApplyResources(Me.Label603, "Label603")
        Me.Label603.ForeColor = System.Drawing.Color.Black
        Me.Label603.Name = "Label603"
        '
        'TrackBar134
        '
        resources.ApplyResources(Me.TrackBar134, "TrackBar134")
        Me.TrackBar134.LargeChange = 1
        Me.TrackBar134.Maximum = 7200
        Me.TrackBar134.Name = "TrackBar134"
        Me.TrackBar134.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label604
        '
        resources.ApplyResources(Me.Label604, "Label604")
        Me.Label604.ForeColor = System.Drawing.Color.Black
        Me.Label604.Name = "Label604"
        '
        'Label605
        '
        resources.ApplyResources(Me.Label605, "Label605")
        Me.Label605.ForeColor = System.Drawing.Color.Sienna
        Me.Label605.Name = "Label605"
        '
        'Label615
        '
        resources.ApplyResources(Me.Label615, "Label615")
        Me.Label615.ForeColor = System.Drawing.Color.Blue
        Me.Label615.Name = "Label615"
        '
        'Label616
        '
        resources.ApplyResources(Me.Label616, "Label616")
        Me.Label616.ForeColor = System.Drawing.Color.Sienna
        Me.Label616.Name = "Label616"
        '
        'Label617
        '
        resources.ApplyResources(Me.Label617, "Label617")
        Me.Label617.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label617.Name = "Label617"
        '
        'Label618
        '
        resources.ApplyResources(Me.Label618, "Label618")
        Me.Label618.ForeColor = System.Drawing.Color.Blue
        Me.Label618.Name = "Label618"
        '
        'Label619
        '
        resources.ApplyResources(Me.Label619, "Label619")
        Me.Label619.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label619.Name = "Label619"
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.ComboBox40)
        Me.GroupBox122.Controls.Add(Me.ComboBox41)
        resources.ApplyResources(Me.GroupBox122, "GroupBox122")
        Me.GroupBox122.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.TabStop = False
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownHeight = 324
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.DropDownWidth = 217
        Me.ComboBox40.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.Name = "ComboBox40"
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.Name = "ComboBox41"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.logic2
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'Label620
        '
        resources.ApplyResources(Me.Label620, "Label620")
        Me.Label620.ForeColor = System.Drawing.Color.Black
        Me.Label620.Name = "Label620"
        '
        'TabControl14
        '
        Me.TabControl14.Controls.Add(Me.TabPage71)
        Me.TabControl14.Controls.Add(Me.TabPage72)
        Me.TabControl14.Controls.Add(Me.TabPage75)
        Me.TabControl14.Controls.Add(Me.TabPage76)
        Me.TabControl14.Controls.Add(Me.TabPage77)
        Me.TabControl14.Controls.Add(Me.TabPage78)
        resources.ApplyResources(Me.TabControl14, "TabControl14")
        Me.TabControl14.Name = "TabControl14"
        Me.TabControl14.SelectedIndex = 0
        '
        'TabPage71
        '
        Me.TabPage71.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage71, "TabPage71")
        Me.TabPage71.Name = "TabPage71"
        '
        'TabPage72
        '
        Me.TabPage72.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage72, "TabPage72")
        Me.TabPage72.Name = "TabPage72"
        '
        'TabPage75
        '
        resources.ApplyResources(Me.TabPage75, "TabPage75")
        Me.TabPage75.Name = "TabPage75"
        Me.TabPage75.UseVisualStyleBackColor = True
        '
        'TabPage76
        '
        resources.ApplyResources(Me.TabPage76, "TabPage76")
        Me.TabPage76.Name = "TabPage76"
        Me.TabPage76.UseVisualStyleBackColor = True
        '
        'TabPage77
        '
        resources.ApplyResources(Me.TabPage77, "TabPage77")
        Me.TabPage77.Name = "TabPage77"
        Me.TabPage77.UseVisualStyleBackColor = True
        '
        'TabPage78
        '
        resources.ApplyResources(Me.TabPage78, "TabPage78")
        Me.TabPage78.Name = "TabPage78"
        Me.TabPage78.UseVisualStyleBackColor = True
        '
        'TabPage70
        '
        Me.TabPage70.Controls.Add(Me.GroupBox53)
        Me.TabPage70.Controls.Add(Me.TabControl15)
        resources.ApplyResources(Me.TabPage70, "TabPage70")
        Me.TabPage70.Name = "TabPage70"
        Me.TabPage70.UseVisualStyleBackColor = True
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox53.Controls.Add(Me.GroupBox57)
        Me.GroupBox53.Controls.Add(Me.GroupBox58)
        Me.GroupBox53.Controls.Add(Me.GroupBox59)
        Me.GroupBox53.Controls.Add(Me.Label599)
        Me.GroupBox53.Controls.Add(Me.PictureBox15)
        resources.ApplyResources(Me.GroupBox53, "GroupBox53")
        Me.GroupBox53.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.TabStop = False
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.ComboBox39)
        Me.GroupBox57.Controls.Add(Me.ComboBox21)
        Me.GroupBox57.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox57, "GroupBox57")
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.TabStop = False
        '
        'ComboBox39
        '
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.ForeColor = System.Drawing.Color.Black
        Me.ComboBox39.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.Name = "ComboBox39"
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownHeight = 324
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ComboBox21.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.Name = "ComboBox21"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.ComboBox23)
        Me.GroupBox58.Controls.Add(Me.ComboBox20)
        Me.GroupBox58.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox58, "GroupBox58")
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.TabStop = False
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.ForeColor = System.Drawing.Color.Black
        Me.ComboBox23.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.Name = "ComboBox23"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownHeight = 324
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.DropDownWidth = 204
        Me.ComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ComboBox20.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.Name = "ComboBox20"
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.ComboBox22)
        Me.GroupBox59.Controls.Add(Me.ComboBox19)
        Me.GroupBox59.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox59, "GroupBox59")
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.TabStop = False
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ComboBox22.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.Name = "ComboBox22"
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownHeight = 324
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.DropDownWidth = 204
        Me.ComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ComboBox19.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.Name = "ComboBox19"
        '
        'Label599
        '
        resources.ApplyResources(Me.Label599, "Label599")
        Me.Label599.ForeColor = System.Drawing.Color.Black
        Me.Label599.Name = "Label599"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.Logic0
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'TabControl15
        '
        Me.TabControl15.Controls.Add(Me.TabPage73)
        Me.TabControl15.Controls.Add(Me.TabPage74)
        Me.TabControl15.Controls.Add(Me.TabPage79)
        Me.TabControl15.Controls.Add(Me.TabPage80)
        Me.TabControl15.Controls.Add(Me.TabPage81)
        Me.TabControl15.Controls.Add(Me.TabPage82)
        resources.ApplyResources(Me.TabControl15, "TabControl15")
        Me.TabControl15.Name = "TabControl15"
        Me.TabControl15.SelectedIndex = 0
        '
        'TabPage73
        '
        Me.TabPage73.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage73, "TabPage73")
        Me.TabPage73.Name = "TabPage73"
        '
        'TabPage74
        '
        resources.ApplyResources(Me.TabPage74, "TabPage74")
        Me.TabPage74.Name = "TabPage74"
        Me.TabPage74.UseVisualStyleBackColor = True
        '
        'TabPage79
        '
        resources.ApplyResources(Me.TabPage79, "TabPage79")
        Me.TabPage79.Name = "TabPage79"
        Me.TabPage79.UseVisualStyleBackColor = True
        '
        'TabPage80
        '
        resources.ApplyResources(Me.TabPage80, "TabPage80")
        Me.TabPage80.Name = "TabPage80"
        Me.TabPage80.UseVisualStyleBackColor = True
        '
        'TabPage81
        '
        resources.ApplyResources(Me.TabPage81, "TabPage81")
        Me.TabPage81.Name = "TabPage81"
        Me.TabPage81.UseVisualStyleBackColor = True
        '
        'TabPage82
        '
        resources.ApplyResources(Me.TabPage82, "TabPage82")
        Me.TabPage82.Name = "TabPage82"
        Me.TabPage82.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.Transparent
        Me.TabPage18.Controls.Add(Me.GroupBox84)
        Me.TabPage18.Controls.Add(Me.GroupBox68)
        Me.TabPage18.Controls.Add(Me.GroupBox40)
        Me.TabPage18.Controls.Add(Me.GroupBox111)
        Me.TabPage18.Controls.Add(Me.GroupBox112)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.Label622)
        Me.GroupBox84.Controls.Add(Me.ComboBox71)
        resources.ApplyResources(Me.GroupBox84, "GroupBox84")
        Me.GroupBox84.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.TabStop = False
        '
        'Label622
        '
        resources.ApplyResources(Me.Label622, "Label622")
        Me.Label622.ForeColor = System.Drawing.Color.Black
        Me.Label622.Name = "Label622"
        '
        'ComboBox71
        '
        Me.ComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox71, "ComboBox71")
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Name = "ComboBox71"
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.Label71)
        Me.GroupBox68.Controls.Add(Me.Label72)
        Me.GroupBox68.Controls.Add(Me.ComboBox49)
        resources.ApplyResources(Me.GroupBox68, "GroupBox68")
        Me.GroupBox68.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.TabStop = False
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        '
        'ComboBox49
        '
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Name = "ComboBox49"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label47)
        Me.GroupBox40.Controls.Add(Me.Label5)
        Me.GroupBox40.Controls.Add(Me.ComboBox46)
        resources.ApplyResources(Me.GroupBox40, "GroupBox40")
        Me.GroupBox40.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.TabStop = False
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'ComboBox46
        '
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Name = "ComboBox46"
        '
        'GroupBox111
        '
        Me.GroupBox111.Controls.Add(Me.Label37)
        Me.GroupBox111.Controls.Add(Me.Label693)
        Me.GroupBox111.Controls.Add(Me.Label694)
        Me.GroupBox111.Controls.Add(Me.Label695)
        Me.GroupBox111.Controls.Add(Me.Label696)
        Me.GroupBox111.Controls.Add(Me.Label697)
        Me.GroupBox111.Controls.Add(Me.Label698)
        Me.GroupBox111.Controls.Add(Me.Label699)
        Me.GroupBox111.Controls.Add(Me.ComboBox116)
        resources.ApplyResources(Me.GroupBox111, "GroupBox111")
        Me.GroupBox111.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox111.Name = "GroupBox111"
        Me.GroupBox111.TabStop = False
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'Label693
        '
        resources.ApplyResources(Me.Label693, "Label693")
        Me.Label693.ForeColor = System.Drawing.Color.Black
        Me.Label693.Name = "Label693"
        '
        'Label694
        '
        resources.ApplyResources(Me.Label694, "Label694")
        Me.Label694.ForeColor = System.Drawing.Color.Black
        Me.Label694.Name = "Label694"
        '
        'Label695
        '
        resources.ApplyResources(Me.Label695, "Label695")
        Me.Label695.ForeColor = System.Drawing.Color.Black
        Me.Label695.Name = "Label695"
        '
        'Label696
        '
        resources.ApplyResources(Me.Label696, "Label696")
        Me.Label696.ForeColor = System.Drawing.Color.Black
        Me.Label696.Name = "Label696"
        '
        'Label697
        '
        resources.ApplyResources(Me.Label697, "Label697")
        Me.Label697.ForeColor = System.Drawing.Color.Black
        Me.Label697.Name = "Label697"
        '
        'Label698
        '
        resources.ApplyResources(Me.Label698, "Label698")
        Me.Label698.ForeColor = System.Drawing.Color.Black
        Me.Label698.Name = "Label698"
        '
        'Label699
        '
        resources.ApplyResources(Me.Label699, "Label699")
        Me.Label699.ForeColor = System.Drawing.Color.Black
        Me.Label699.Name = "Label699"
        '
        'ComboBox116
        '
        Me.ComboBox116.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox116, "ComboBox116")
        Me.ComboBox116.FormattingEnabled = True
        Me.ComboBox116.Name = "ComboBox116"
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.CheckBox51)
        Me.GroupBox112.Controls.Add(Me.ComboBox114)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown149)
        Me.GroupBox112.Controls.Add(Me.Label700)
        Me.GroupBox112.Controls.Add(Me.Label701)
        Me.GroupBox112.Controls.Add(Me.Label702)
        Me.GroupBox112.Controls.Add(Me.ComboBox115)
        Me.GroupBox112.Controls.Add(Me.TrackBar153)
        Me.GroupBox112.Controls.Add(Me.Label703)
        Me.GroupBox112.Controls.Add(Me.Label704)
        Me.GroupBox112.Controls.Add(Me.TextBox2)
        Me.GroupBox112.Controls.Add(Me.Label705)
        Me.GroupBox112.Controls.Add(Me.Label706)
        resources.ApplyResources(Me.GroupBox112, "GroupBox112")
        Me.GroupBox112.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.TabStop = False
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.ForeColor = System.Drawing.Color.Black
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'ComboBox114
        '
        Me.ComboBox114.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox114, "ComboBox114")
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Name = "ComboBox114"
        '
        'NumericUpDown149
        '
        resources.ApplyResources(Me.NumericUpDown149, "NumericUpDown149")
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NumericUpDown149.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label700
        '
        resources.ApplyResources(Me.Label700, "Label700")
        Me.Label700.Name = "Label700"
        '
        'Label701
        '
        resources.ApplyResources(Me.Label701, "Label701")
        Me.Label701.ForeColor = System.Drawing.Color.Blue
        Me.Label701.Name = "Label701"
        '
        'Label702
        '
        resources.ApplyResources(Me.Label702, "Label702")
        Me.Label702.ForeColor = System.Drawing.Color.Sienna
        Me.Label702.Name = "Label702"
        '
        'ComboBox115
        '
        Me.ComboBox115.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox115, "ComboBox115")
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Name = "ComboBox115"
        '
        'TrackBar153
        '
        resources.ApplyResources(Me.TrackBar153, "TrackBar153")
        Me.TrackBar153.LargeChange = 1
        Me.TrackBar153.Maximum = 254
        Me.TrackBar153.Minimum = 1
        Me.TrackBar153.Name = "TrackBar153"
        Me.TrackBar153.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar153.Value = 1
        '
        'Label703
        '
        resources.ApplyResources(Me.Label703, "Label703")
        Me.Label703.ForeColor = System.Drawing.Color.Black
        Me.Label703.Name = "Label703"
        '
        'Label704
        '
        resources.ApplyResources(Me.Label704, "Label704")
        Me.Label704.ForeColor = System.Drawing.Color.Black
        Me.Label704.Name = "Label704"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label705
        '
        resources.ApplyResources(Me.Label705, "Label705")
        Me.Label705.ForeColor = System.Drawing.Color.Black
        Me.Label705.Name = "Label705"
        '
        'Label706
        '
        resources.ApplyResources(Me.Label706, "Label706")
        Me.Label706.ForeColor = System.Drawing.Color.Black
        Me.Label706.Name = "Label706"
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.TabControl13)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabControl13
        '
        Me.TabControl13.Controls.Add(Me.TabPage67)
        Me.TabControl13.Controls.Add(Me.TabPage68)
        resources.ApplyResources(Me.TabControl13, "TabControl13")
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        '
        'TabPage67
        '
        Me.TabPage67.BackColor = System.Drawing.Color.Transparent
        Me.TabPage67.Controls.Add(Me.GroupBox113)
        resources.ApplyResources(Me.TabPage67, "TabPage67")
        Me.TabPage67.Name = "TabPage67"
        '
        'GroupBox113
        '
        Me.GroupBox113.Controls.Add(Me.Panel42)
        Me.GroupBox113.Controls.Add(Me.CheckBox144)
        resources.ApplyResources(Me.GroupBox113, "GroupBox113")
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.TabStop = False
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Panel43)
        Me.Panel42.Controls.Add(Me.ComboBox119)
        Me.Panel42.Controls.Add(Me.ComboBox118)
        Me.Panel42.Controls.Add(Me.ComboBox117)
        Me.Panel42.Controls.Add(Me.Label713)
        Me.Panel42.Controls.Add(Me.Label714)
        Me.Panel42.Controls.Add(Me.Label715)
        resources.ApplyResources(Me.Panel42, "Panel42")
        Me.Panel42.Name = "Panel42"
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.NumericUpDown150)
        Me.Panel43.Controls.Add(Me.Label707)
        Me.Panel43.Controls.Add(Me.Label708)
        Me.Panel43.Controls.Add(Me.Label709)
        Me.Panel43.Controls.Add(Me.Label710)
        Me.Panel43.Controls.Add(Me.Label711)
        Me.Panel43.Controls.Add(Me.TrackBar154)
        Me.Panel43.Controls.Add(Me.Label712)
        Me.Panel43.Controls.Add(Me.ComboBox121)
        Me.Panel43.Controls.Add(Me.ComboBox120)
        resources.ApplyResources(Me.Panel43, "Panel43")
        Me.Panel43.Name = "Panel43"
        '
        'NumericUpDown150
        '
        resources.ApplyResources(Me.NumericUpDown150, "NumericUpDown150")
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown150.Name = "NumericUpDown150"
        '
        'Label707
        '
        resources.ApplyResources(Me.Label707, "Label707")
        Me.Label707.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label707.Name = "Label707"
        '
        'Label708
        '
        resources.ApplyResources(Me.Label708, "Label708")
        Me.Label708.ForeColor = System.Drawing.Color.Blue
        Me.Label708.Name = "Label708"
        '
        'Label709
        '
        resources.ApplyResources(Me.Label709, "Label709")
        Me.Label709.Name = "Label709"
        '
        'Label710
        '
        resources.ApplyResources(Me.Label710, "Label710")
        Me.Label710.ForeColor = System.Drawing.Color.Sienna
        Me.Label710.Name = "Label710"
        '
        'Label711
        '
        resources.ApplyResources(Me.Label711, "Label711")
        Me.Label711.Name = "Label711"
        '
        'TrackBar154
        '
        resources.ApplyResources(Me.TrackBar154, "TrackBar154")
        Me.TrackBar154.LargeChange = 1
        Me.TrackBar154.Maximum = 30000
        Me.TrackBar154.Name = "TrackBar154"
        Me.TrackBar154.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label712
        '
        resources.ApplyResources(Me.Label712, "Label712")
        Me.Label712.Name = "Label712"
        '
        'ComboBox121
        '
        Me.ComboBox121.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox121.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox121, "ComboBox121")
        Me.ComboBox121.Name = "ComboBox121"
        '
        'ComboBox120
        '
        Me.ComboBox120.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox120.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox120, "ComboBox120")
        Me.ComboBox120.Name = "ComboBox120"
        '
        'ComboBox119
        '
        Me.ComboBox119.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox119.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox119, "ComboBox119")
        Me.ComboBox119.Name = "ComboBox119"
        '
        'ComboBox118
        '
        Me.ComboBox118.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox118.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox118, "ComboBox118")
        Me.ComboBox118.Name = "ComboBox118"
        '
        'ComboBox117
        '
        Me.ComboBox117.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox117.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox117, "ComboBox117")
        Me.ComboBox117.Name = "ComboBox117"
        '
        'Label713
        '
        resources.ApplyResources(Me.Label713, "Label713")
        Me.Label713.Name = "Label713"
        '
        'Label714
        '
        resources.ApplyResources(Me.Label714, "Label714")
        Me.Label714.Name = "Label714"
        '
        'Label715
        '
        resources.ApplyResources(Me.Label715, "Label715")
        Me.Label715.Name = "Label715"
        '
        'CheckBox144
        '
        resources.ApplyResources(Me.CheckBox144, "CheckBox144")
        Me.CheckBox144.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox144.Checked = True
        Me.CheckBox144.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox144.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = False
        '
        'TabPage68
        '
        Me.TabPage68.BackColor = System.Drawing.Color.Transparent
        Me.TabPage68.Controls.Add(Me.GroupBox114)
        Me.TabPage68.Controls.Add(Me.GroupBox115)
        resources.ApplyResources(Me.TabPage68, "TabPage68")
        Me.TabPage68.Name = "TabPage68"
        '
        'GroupBox114
        '
        Me.GroupBox114.Controls.Add(Me.Panel44)
        Me.GroupBox114.Controls.Add(Me.CheckBox145)
        resources.ApplyResources(Me.GroupBox114, "GroupBox114")
        Me.GroupBox114.Name = "GroupBox114"
        Me.GroupBox114.TabStop = False
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Panel45)
        Me.Panel44.Controls.Add(Me.ComboBox123)
        Me.Panel44.Controls.Add(Me.ComboBox122)
        Me.Panel44.Controls.Add(Me.Label722)
        Me.Panel44.Controls.Add(Me.Label723)
        resources.ApplyResources(Me.Panel44, "Panel44")
        Me.Panel44.Name = "Panel44"
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.NumericUpDown151)
        Me.Panel45.Controls.Add(Me.Label716)
        Me.Panel45.Controls.Add(Me.Label717)
        Me.Panel45.Controls.Add(Me.Label718)
        Me.Panel45.Controls.Add(Me.Label719)
        Me.Panel45.Controls.Add(Me.ComboBox124)
        Me.Panel45.Controls.Add(Me.Label720)
        Me.Panel45.Controls.Add(Me.ComboBox125)
        Me.Panel45.Controls.Add(Me.TrackBar155)
        Me.Panel45.Controls.Add(Me.Label721)
        resources.ApplyResources(Me.Panel45, "Panel45")
        Me.Panel45.Name = "Panel45"
        '
        'NumericUpDown151
        '
        resources.ApplyResources(Me.NumericUpDown151, "NumericUpDown151")
        Me.NumericUpDown151.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown151.Name = "NumericUpDown151"
        '
        'Label716
        '
        resources.ApplyResources(Me.Label716, "Label716")
        Me.Label716.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label716.Name = "Label716"
        '
        'Label717
        '
        resources.ApplyResources(Me.Label717, "Label717")
        Me.Label717.Name = "Label717"
        '
        'Label718
        '
        resources.ApplyResources(Me.Label718, "Label718")
        Me.Label718.Name = "Label718"
        '
        'Label719
        '
        resources.ApplyResources(Me.Label719, "Label719")
        Me.Label719.ForeColor = System.Drawing.Color.Blue
        Me.Label719.Name = "Label719"
        '
        'ComboBox124
        '
        Me.ComboBox124.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox124.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox124, "ComboBox124")
        Me.ComboBox124.Name = "ComboBox124"
        '
        'Label720
        '
        resources.ApplyResources(Me.Label720, "Label720")
        Me.Label720.ForeColor = System.Drawing.Color.Sienna
        Me.Label720.Name = "Label720"
        '
        'ComboBox125
        '
        Me.ComboBox125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox125.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox125, "ComboBox125")
        Me.ComboBox125.Name = "ComboBox125"
        '
        'TrackBar155
        '
        resources.ApplyResources(Me.TrackBar155, "TrackBar155")
        Me.TrackBar155.LargeChange = 1
        Me.TrackBar155.Maximum = 30000
        Me.TrackBar155.Name = "TrackBar155"
        Me.TrackBar155.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label721
        '
        resources.ApplyResources(Me.Label721, "Label721")
        Me.Label721.Name = "Label721"
        '
        'ComboBox123
        '
        Me.ComboBox123.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox123.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox123, "ComboBox123")
        Me.ComboBox123.Name = "ComboBox123"
        '
        'ComboBox122
        '
        Me.ComboBox122.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox122.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox122, "ComboBox122")
        Me.ComboBox122.Name = "ComboBox122"
        '
        'Label722
        '
        resources.ApplyResources(Me.Label722, "Label722")
        Me.Label722.Name = "Label722"
        '
        'Label723
        '
        resources.ApplyResources(Me.Label723, "Label723")
        Me.Label723.Name = "Label723"
        '
        'CheckBox145
        '
        resources.ApplyResources(Me.CheckBox145, "CheckBox145")
        Me.CheckBox145.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox145.Checked = True
        Me.CheckBox145.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox145.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = False
        '
        'GroupBox115
        '
        Me.GroupBox115.Controls.Add(Me.Panel46)
        Me.GroupBox115.Controls.Add(Me.CheckBox146)
        resources.ApplyResources(Me.GroupBox115, "GroupBox115")
        Me.GroupBox115.Name = "GroupBox115"
        Me.GroupBox115.TabStop = False
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.NumericUpDown152)
        Me.Panel46.Controls.Add(Me.Label724)
        Me.Panel46.Controls.Add(Me.ComboBox126)
        Me.Panel46.Controls.Add(Me.Label725)
        Me.Panel46.Controls.Add(Me.Label726)
        Me.Panel46.Controls.Add(Me.Label727)
        Me.Panel46.Controls.Add(Me.Label728)
        Me.Panel46.Controls.Add(Me.TrackBar156)
        resources.ApplyResources(Me.Panel46, "Panel46")
        Me.Panel46.Name = "Panel46"
        '
        'NumericUpDown152
        '
        resources.ApplyResources(Me.NumericUpDown152, "NumericUpDown152")
        Me.NumericUpDown152.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown152.Name = "NumericUpDown152"
        '
        'Label724
        '
        resources.ApplyResources(Me.Label724, "Label724")
        Me.Label724.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label724.Name = "Label724"
        '
        'ComboBox126
        '
        Me.ComboBox126.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox126.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox126, "ComboBox126")
        Me.ComboBox126.Name = "ComboBox126"
        '
        'Label725
        '
        resources.ApplyResources(Me.Label725, "Label725")
        Me.Label725.Name = "Label725"
        '
        'Label726
        '
        resources.ApplyResources(Me.Label726, "Label726")
        Me.Label726.ForeColor = System.Drawing.Color.Blue
        Me.Label726.Name = "Label726"
        '
        'Label727
        '
        resources.ApplyResources(Me.Label727, "Label727")
        Me.Label727.ForeColor = System.Drawing.Color.Sienna
        Me.Label727.Name = "Label727"
        '
        'Label728
        '
        resources.ApplyResources(Me.Label728, "Label728")
        Me.Label728.Name = "Label728"
        '
        'TrackBar156
        '
        resources.ApplyResources(Me.TrackBar156, "TrackBar156")
        Me.TrackBar156.LargeChange = 1
        Me.TrackBar156.Maximum = 30000
        Me.TrackBar156.Name = "TrackBar156"
        Me.TrackBar156.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckBox146
        '
        resources.ApplyResources(Me.CheckBox146, "CheckBox146")
        Me.CheckBox146.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox146.Checked = True
        Me.CheckBox146.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox146.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.GroupBox87)
        Me.TabPage28.Controls.Add(Me.TabControl16)
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'GroupBox87
        '
        Me.GroupBox87.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox87.Controls.Add(Me.Panel66)
        Me.GroupBox87.Controls.Add(Me.CheckBox58)
        resources.ApplyResources(Me.GroupBox87, "GroupBox87")
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.TabStop = False
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.SystemColors.Control
        Me.Panel66.Controls.Add(Me.TrackBar157)
        Me.Panel66.Controls.Add(Me.TrackBar152)
        Me.Panel66.Controls.Add(Me.TrackBar151)
        Me.Panel66.Controls.Add(Me.GroupBox90)
        Me.Panel66.Controls.Add(Me.NumericUpDown158)
        Me.Panel66.Controls.Add(Me.NumericUpDown157)
        Me.Panel66.Controls.Add(Me.NumericUpDown156)
        Me.Panel66.Controls.Add(Me.Label687)
        Me.Panel66.Controls.Add(Me.GroupBox89)
        Me.Panel66.Controls.Add(Me.Label684)
        Me.Panel66.Controls.Add(Me.Label686)
        Me.Panel66.Controls.Add(Me.Label683)
        Me.Panel66.Controls.Add(Me.Label690)
        Me.Panel66.Controls.Add(Me.Label689)
        Me.Panel66.Controls.Add(Me.Label688)
        Me.Panel66.Controls.Add(Me.Label685)
        Me.Panel66.Controls.Add(Me.Label679)
        Me.Panel66.Controls.Add(Me.Label682)
        Me.Panel66.Controls.Add(Me.Label680)
        Me.Panel66.Controls.Add(Me.Label681)
        resources.ApplyResources(Me.Panel66, "Panel66")
        Me.Panel66.Name = "Panel66"
        '
        'TrackBar157
        '
        resources.ApplyResources(Me.TrackBar157, "TrackBar157")
        Me.TrackBar157.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar157.Maximum = 6000
        Me.TrackBar157.Name = "TrackBar157"
        '
        'TrackBar152
        '
        resources.ApplyResources(Me.TrackBar152, "TrackBar152")
        Me.TrackBar152.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar152.Maximum = 6000
        Me.TrackBar152.Minimum = 5
        Me.TrackBar152.Name = "TrackBar152"
        Me.TrackBar152.Value = 5
        '
        'TrackBar151
        '
        resources.ApplyResources(Me.TrackBar151, "TrackBar151")
        Me.TrackBar151.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar151.Maximum = 6000
        Me.TrackBar151.Name = "TrackBar151"
        '
        'GroupBox90
        '
        Me.GroupBox90.Controls.Add(Me.TrackBar150)
        Me.GroupBox90.Controls.Add(Me.TrackBar149)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown148)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown155)
        Me.GroupBox90.Controls.Add(Me.ComboBox74)
        Me.GroupBox90.Controls.Add(Me.Label670)
        Me.GroupBox90.Controls.Add(Me.Label671)
        Me.GroupBox90.Controls.Add(Me.Label672)
        Me.GroupBox90.Controls.Add(Me.Label673)
        Me.GroupBox90.Controls.Add(Me.Label674)
        Me.GroupBox90.Controls.Add(Me.Label675)
        Me.GroupBox90.Controls.Add(Me.Label676)
        Me.GroupBox90.Controls.Add(Me.Label677)
        Me.GroupBox90.Controls.Add(Me.Label678)
        Me.GroupBox90.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox90, "GroupBox90")
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.TabStop = False
        '
        'TrackBar150
        '
        resources.ApplyResources(Me.TrackBar150, "TrackBar150")
        Me.TrackBar150.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar150.Maximum = 750
        Me.TrackBar150.Minimum = 100
        Me.TrackBar150.Name = "TrackBar150"
        Me.TrackBar150.Value = 100
        '
        'TrackBar149
        '
        resources.ApplyResources(Me.TrackBar149, "TrackBar149")
        Me.TrackBar149.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar149.Maximum = 30000
        Me.TrackBar149.Minimum = 30
        Me.TrackBar149.Name = "TrackBar149"
        Me.TrackBar149.Value = 30
        '
        'NumericUpDown148
        '
        resources.ApplyResources(Me.NumericUpDown148, "NumericUpDown148")
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown148.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown155, "NumericUpDown155")
        Me.NumericUpDown155.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {750, 0, 0, 65536})
    End Sub

End Class
