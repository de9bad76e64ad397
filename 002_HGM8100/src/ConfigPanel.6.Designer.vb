Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.TabControl7)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage4)
        Me.TabControl7.Controls.Add(Me.TabPage5)
        Me.TabControl7.Controls.Add(Me.TabPage7)
        Me.TabControl7.Controls.Add(Me.TabPage8)
        resources.ApplyResources(Me.TabControl7, "TabControl7")
        Me.TabControl7.Multiline = True
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Panel52)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        '
        'Panel52
        '
        resources.ApplyResources(Me.Panel52, "Panel52")
        Me.Panel52.Controls.Add(Me.GroupBox41)
        Me.Panel52.Controls.Add(Me.GroupBox60)
        Me.Panel52.Name = "Panel52"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.CheckBox48)
        Me.GroupBox41.Controls.Add(Me.ComboBox24)
        Me.GroupBox41.Controls.Add(Me.ComboBox25)
        Me.GroupBox41.Controls.Add(Me.Label50)
        Me.GroupBox41.Controls.Add(Me.Label51)
        resources.ApplyResources(Me.GroupBox41, "GroupBox41")
        Me.GroupBox41.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.TabStop = False
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.Name = "ComboBox24"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.Name = "ComboBox25"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Name = "Label50"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Name = "Label51"
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.CheckBox49)
        Me.GroupBox60.Controls.Add(Me.ComboBox26)
        Me.GroupBox60.Controls.Add(Me.ComboBox47)
        Me.GroupBox60.Controls.Add(Me.Label52)
        Me.GroupBox60.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.GroupBox60, "GroupBox60")
        Me.GroupBox60.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.TabStop = False
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.Name = "ComboBox26"
        '
        'ComboBox47
        '
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.Name = "ComboBox47"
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
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Name = "Label53"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Panel53)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.ComboBox48)
        Me.Panel53.Controls.Add(Me.Label54)
        Me.Panel53.Controls.Add(Me.Label55)
        Me.Panel53.Controls.Add(Me.Label56)
        Me.Panel53.Controls.Add(Me.HScrollBar6)
        Me.Panel53.Controls.Add(Me.GroupBox62)
        Me.Panel53.Controls.Add(Me.GroupBox64)
        Me.Panel53.Controls.Add(Me.GroupBox65)
        Me.Panel53.Controls.Add(Me.GroupBox66)
        resources.ApplyResources(Me.Panel53, "Panel53")
        Me.Panel53.Name = "Panel53"
        '
        'ComboBox48
        '
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.Name = "ComboBox48"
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
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Name = "Label56"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar6, "HScrollBar6")
        Me.HScrollBar6.Maximum = 3000
        Me.HScrollBar6.Minimum = 50
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Value = 50
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.Label57)
        Me.GroupBox62.Controls.Add(Me.Label58)
        Me.GroupBox62.Controls.Add(Me.HScrollBar5)
        resources.ApplyResources(Me.GroupBox62, "GroupBox62")
        Me.GroupBox62.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.TabStop = False
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Name = "Label58"
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar5, "HScrollBar5")
        Me.HScrollBar5.Maximum = 20
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Value = 5
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.Label59)
        Me.GroupBox64.Controls.Add(Me.HScrollBar4)
        Me.GroupBox64.Controls.Add(Me.Label60)
        resources.ApplyResources(Me.GroupBox64, "GroupBox64")
        Me.GroupBox64.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.TabStop = False
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Name = "Label59"
        '
        'HScrollBar4
        '
        Me.HScrollBar4.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar4, "HScrollBar4")
        Me.HScrollBar4.Maximum = 300
        Me.HScrollBar4.Name = "HScrollBar4"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Name = "Label60"
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.Label61)
        Me.GroupBox65.Controls.Add(Me.Label62)
        Me.GroupBox65.Controls.Add(Me.Label63)
        Me.GroupBox65.Controls.Add(Me.Label64)
        Me.GroupBox65.Controls.Add(Me.HScrollBar3)
        Me.GroupBox65.Controls.Add(Me.HScrollBar2)
        resources.ApplyResources(Me.GroupBox65, "GroupBox65")
        Me.GroupBox65.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.TabStop = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Name = "Label61"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Name = "Label64"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar3, "HScrollBar3")
        Me.HScrollBar3.Maximum = 20
        Me.HScrollBar3.Name = "HScrollBar3"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar2, "HScrollBar2")
        Me.HScrollBar2.Maximum = 20
        Me.HScrollBar2.Name = "HScrollBar2"
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.Label65)
        Me.GroupBox66.Controls.Add(Me.HScrollBar1)
        Me.GroupBox66.Controls.Add(Me.Label66)
        resources.ApplyResources(Me.GroupBox66, "GroupBox66")
        Me.GroupBox66.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.TabStop = False
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Name = "Label65"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar1, "HScrollBar1")
        Me.HScrollBar1.Maximum = 500
        Me.HScrollBar1.Minimum = 100
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Value = 100
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Name = "Label66"
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Controls.Add(Me.Panel54)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.SystemColors.Control
        Me.Panel54.Controls.Add(Me.GroupBox69)
        Me.Panel54.Controls.Add(Me.GroupBox70)
        Me.Panel54.Controls.Add(Me.GroupBox71)
        resources.ApplyResources(Me.Panel54, "Panel54")
        Me.Panel54.Name = "Panel54"
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.Label74)
        Me.GroupBox69.Controls.Add(Me.Label75)
        Me.GroupBox69.Controls.Add(Me.HScrollBar10)
        resources.ApplyResources(Me.GroupBox69, "GroupBox69")
        Me.GroupBox69.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.TabStop = False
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
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Name = "Label75"
        '
        'HScrollBar10
        '
        resources.ApplyResources(Me.HScrollBar10, "HScrollBar10")
        Me.HScrollBar10.LargeChange = 1
        Me.HScrollBar10.Maximum = 1000
        Me.HScrollBar10.Minimum = 1
        Me.HScrollBar10.Name = "HScrollBar10"
        Me.HScrollBar10.Value = 1
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.Label76)
        Me.GroupBox70.Controls.Add(Me.ComboBox50)
        Me.GroupBox70.Controls.Add(Me.HScrollBar11)
        Me.GroupBox70.Controls.Add(Me.Label78)
        Me.GroupBox70.Controls.Add(Me.Label79)
        resources.ApplyResources(Me.GroupBox70, "GroupBox70")
        Me.GroupBox70.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.TabStop = False
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Name = "Label76"
        '
        'ComboBox50
        '
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Name = "ComboBox50"
        '
        'HScrollBar11
        '
        resources.ApplyResources(Me.HScrollBar11, "HScrollBar11")
        Me.HScrollBar11.LargeChange = 1
        Me.HScrollBar11.Maximum = 20000
        Me.HScrollBar11.Minimum = 1
        Me.HScrollBar11.Name = "HScrollBar11"
        Me.HScrollBar11.Value = 1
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
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Name = "Label79"
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.Label80)
        Me.GroupBox71.Controls.Add(Me.ComboBox51)
        Me.GroupBox71.Controls.Add(Me.Label81)
        Me.GroupBox71.Controls.Add(Me.Label82)
        Me.GroupBox71.Controls.Add(Me.HScrollBar12)
        resources.ApplyResources(Me.GroupBox71, "GroupBox71")
        Me.GroupBox71.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.TabStop = False
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Name = "Label80"
        '
        'ComboBox51
        '
        Me.ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Name = "ComboBox51"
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
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Name = "Label82"
        '
        'HScrollBar12
        '
        resources.ApplyResources(Me.HScrollBar12, "HScrollBar12")
        Me.HScrollBar12.LargeChange = 1
        Me.HScrollBar12.Maximum = 20000
        Me.HScrollBar12.Minimum = 1
        Me.HScrollBar12.Name = "HScrollBar12"
        Me.HScrollBar12.Value = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel57)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel57
        '
        resources.ApplyResources(Me.Panel57, "Panel57")
        Me.Panel57.Controls.Add(Me.GroupBox77)
        Me.Panel57.Controls.Add(Me.GroupBox72)
        Me.Panel57.Name = "Panel57"
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.GroupBox78)
        Me.GroupBox77.Controls.Add(Me.GroupBox79)
        Me.GroupBox77.Controls.Add(Me.GroupBox80)
        Me.GroupBox77.Controls.Add(Me.GroupBox81)
        resources.ApplyResources(Me.GroupBox77, "GroupBox77")
        Me.GroupBox77.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.TabStop = False
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.Label740)
        Me.GroupBox78.Controls.Add(Me.NumericUpDown110)
        resources.ApplyResources(Me.GroupBox78, "GroupBox78")
        Me.GroupBox78.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.TabStop = False
        '
        'Label740
        '
        resources.ApplyResources(Me.Label740, "Label740")
        Me.Label740.ForeColor = System.Drawing.Color.Blue
        Me.Label740.Name = "Label740"
        '
        'NumericUpDown110
        '
        resources.ApplyResources(Me.NumericUpDown110, "NumericUpDown110")
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown110.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.ComboBox53)
        resources.ApplyResources(Me.GroupBox79, "GroupBox79")
        Me.GroupBox79.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.TabStop = False
        '
        'ComboBox53
        '
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox53.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.Name = "ComboBox53"
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.ComboBox66)
        resources.ApplyResources(Me.GroupBox80, "GroupBox80")
        Me.GroupBox80.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.TabStop = False
        '
        'ComboBox66
        '
        Me.ComboBox66.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox66, "ComboBox66")
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Name = "ComboBox66"
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.ComboBox67)
        resources.ApplyResources(Me.GroupBox81, "GroupBox81")
        Me.GroupBox81.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.TabStop = False
        '
        'ComboBox67
        '
        Me.ComboBox67.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox67, "ComboBox67")
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Name = "ComboBox67"
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.GroupBox76)
        Me.GroupBox72.Controls.Add(Me.GroupBox73)
        Me.GroupBox72.Controls.Add(Me.GroupBox74)
        Me.GroupBox72.Controls.Add(Me.GroupBox75)
        resources.ApplyResources(Me.GroupBox72, "GroupBox72")
        Me.GroupBox72.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.TabStop = False
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.ComboBox52)
        resources.ApplyResources(Me.GroupBox76, "GroupBox76")
        Me.GroupBox76.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.TabStop = False
        '
        'ComboBox52
        '
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox52.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.Name = "ComboBox52"
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.CheckBox52)
        Me.GroupBox73.Controls.Add(Me.Label739)
        Me.GroupBox73.Controls.Add(Me.NumericUpDown1)
        resources.ApplyResources(Me.GroupBox73, "GroupBox73")
        Me.GroupBox73.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.TabStop = False
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox52.Checked = True
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = False
        '
        'Label739
        '
        resources.ApplyResources(Me.Label739, "Label739")
        Me.Label739.ForeColor = System.Drawing.Color.Blue
        Me.Label739.Name = "Label739"
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Label83)
        Me.GroupBox74.Controls.Add(Me.HScrollBar13)
        resources.ApplyResources(Me.GroupBox74, "GroupBox74")
        Me.GroupBox74.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.TabStop = False
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Name = "Label83"
        '
        'HScrollBar13
        '
        Me.HScrollBar13.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar13, "HScrollBar13")
        Me.HScrollBar13.Name = "HScrollBar13"
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.Label84)
        Me.GroupBox75.Controls.Add(Me.HScrollBar14)
        resources.ApplyResources(Me.GroupBox75, "GroupBox75")
        Me.GroupBox75.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.TabStop = False
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Name = "Label84"
        '
        'HScrollBar14
        '
        Me.HScrollBar14.LargeChange = 1
        resources.ApplyResources(Me.HScrollBar14, "HScrollBar14")
        Me.HScrollBar14.Name = "HScrollBar14"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TabControl9)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage54)
        Me.TabControl9.Controls.Add(Me.TabPage55)
        Me.TabControl9.Controls.Add(Me.TabPage11)
        resources.ApplyResources(Me.TabControl9, "TabControl9")
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        '
        'TabPage54
        '
        Me.TabPage54.BackColor = System.Drawing.Color.Transparent
        Me.TabPage54.Controls.Add(Me.GroupBox31)
        Me.TabPage54.Controls.Add(Me.GroupBox32)
        resources.ApplyResources(Me.TabPage54, "TabPage54")
        Me.TabPage54.Name = "TabPage54"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Panel24)
        Me.GroupBox31.Controls.Add(Me.CheckBox30)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.NumericUpDown91)
        Me.Panel24.Controls.Add(Me.NumericUpDown90)
        Me.Panel24.Controls.Add(Me.ComboBox6)
        Me.Panel24.Controls.Add(Me.Label385)
        Me.Panel24.Controls.Add(Me.TrackBar88)
        Me.Panel24.Controls.Add(Me.Label386)
        Me.Panel24.Controls.Add(Me.Label398)
        Me.Panel24.Controls.Add(Me.ComboBox7)
        Me.Panel24.Controls.Add(Me.Label400)
        Me.Panel24.Controls.Add(Me.Label388)
        Me.Panel24.Controls.Add(Me.TrackBar87)
        Me.Panel24.Controls.Add(Me.Label390)
        Me.Panel24.Controls.Add(Me.Label391)
        Me.Panel24.Controls.Add(Me.Label392)
        Me.Panel24.Controls.Add(Me.Label393)
        Me.Panel24.Controls.Add(Me.Label394)
        resources.ApplyResources(Me.Panel24, "Panel24")
        Me.Panel24.Name = "Panel24"
        '
        'NumericUpDown91
        '
        resources.ApplyResources(Me.NumericUpDown91, "NumericUpDown91")
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        '
        'NumericUpDown90
        '
        resources.ApplyResources(Me.NumericUpDown90, "NumericUpDown90")
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label385
        '
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Name = "Label385"
        '
        'TrackBar88
        '
        resources.ApplyResources(Me.TrackBar88, "TrackBar88")
        Me.TrackBar88.LargeChange = 1
        Me.TrackBar88.Maximum = 3600
        Me.TrackBar88.Name = "TrackBar88"
        Me.TrackBar88.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label386
        '
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.ForeColor = System.Drawing.Color.Blue
        Me.Label386.Name = "Label386"
        '
        'Label398
        '
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.ForeColor = System.Drawing.Color.Sienna
        Me.Label398.Name = "Label398"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label400
        '
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.ForeColor = System.Drawing.Color.Sienna
        Me.Label400.Name = "Label400"
        '
        'Label388
        '
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.ForeColor = System.Drawing.Color.Blue
        Me.Label388.Name = "Label388"
        '
        'TrackBar87
        '
        resources.ApplyResources(Me.TrackBar87, "TrackBar87")
        Me.TrackBar87.LargeChange = 1
        Me.TrackBar87.Maximum = 200
        Me.TrackBar87.Name = "TrackBar87"
        Me.TrackBar87.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label390
        '
        resources.ApplyResources(Me.Label390, "Label390")
        Me.Label390.Name = "Label390"
        '
        'Label391
        '
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.Name = "Label391"
        '
        'Label392
        '
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label392.Name = "Label392"
        '
        'Label393
        '
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.Name = "Label393"
        '
        'Label394
        '
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label394.Name = "Label394"
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.NumericUpDown89)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown88)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown87)
        Me.GroupBox32.Controls.Add(Me.Label395)
        Me.GroupBox32.Controls.Add(Me.Label396)
        Me.GroupBox32.Controls.Add(Me.Label397)
        Me.GroupBox32.Controls.Add(Me.Label399)
        Me.GroupBox32.Controls.Add(Me.Label387)
        Me.GroupBox32.Controls.Add(Me.TrackBar86)
        Me.GroupBox32.Controls.Add(Me.TrackBar85)
        Me.GroupBox32.Controls.Add(Me.TrackBar84)
        Me.GroupBox32.Controls.Add(Me.Label389)
        Me.GroupBox32.Controls.Add(Me.Label401)
        Me.GroupBox32.Controls.Add(Me.Label402)
        Me.GroupBox32.Controls.Add(Me.Label403)
        Me.GroupBox32.Controls.Add(Me.Label404)
        Me.GroupBox32.Controls.Add(Me.Label405)
        Me.GroupBox32.Controls.Add(Me.Label406)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        '
        'NumericUpDown89
        '
        resources.ApplyResources(Me.NumericUpDown89, "NumericUpDown89")
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        '
        'NumericUpDown88
        '
        resources.ApplyResources(Me.NumericUpDown88, "NumericUpDown88")
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown88.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown87
        '
        resources.ApplyResources(Me.NumericUpDown87, "NumericUpDown87")
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown87.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label395
        '
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.Name = "Label395"
        '
        'Label396
        '
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.ForeColor = System.Drawing.Color.Sienna
        Me.Label396.Name = "Label396"
        '
        'Label397
        '
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.Name = "Label397"
        '
        'Label399
        '
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.Name = "Label399"
        '
        'Label387
        '
        resources.ApplyResources(Me.Label387, "Label387")
        Me.Label387.ForeColor = System.Drawing.Color.Sienna
        Me.Label387.Name = "Label387"
        '
        'TrackBar86
        '
        resources.ApplyResources(Me.TrackBar86, "TrackBar86")
        Me.TrackBar86.LargeChange = 1
        Me.TrackBar86.Maximum = 6000
        Me.TrackBar86.Name = "TrackBar86"
        Me.TrackBar86.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar85
        '
        resources.ApplyResources(Me.TrackBar85, "TrackBar85")
        Me.TrackBar85.LargeChange = 1
        Me.TrackBar85.Maximum = 6000
        Me.TrackBar85.Minimum = 5
        Me.TrackBar85.Name = "TrackBar85"
        Me.TrackBar85.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar85.Value = 5
        '
        'TrackBar84
        '
        resources.ApplyResources(Me.TrackBar84, "TrackBar84")
        Me.TrackBar84.LargeChange = 1
        Me.TrackBar84.Maximum = 6000
        Me.TrackBar84.Minimum = 5
        Me.TrackBar84.Name = "TrackBar84"
        Me.TrackBar84.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar84.Value = 5
        '
        'Label389
        '
        resources.ApplyResources(Me.Label389, "Label389")
        Me.Label389.ForeColor = System.Drawing.Color.Sienna
        Me.Label389.Name = "Label389"
        '
        'Label401
        '
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.ForeColor = System.Drawing.Color.Black
        Me.Label401.Name = "Label401"
        '
        'Label402
        '
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label402.Name = "Label402"
        '
        'Label403
        '
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Name = "Label403"
        '
        'Label404
        '
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label404.Name = "Label404"
        '
        'Label405
        '
        resources.ApplyResources(Me.Label405, "Label405")
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.Name = "Label405"
        '
        'Label406
        '
        resources.ApplyResources(Me.Label406, "Label406")
        Me.Label406.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label406.Name = "Label406"
        '
        'TabPage55
        '
        Me.TabPage55.BackColor = System.Drawing.Color.Transparent
        Me.TabPage55.Controls.Add(Me.GroupBox33)
        Me.TabPage55.Controls.Add(Me.GroupBox34)
        resources.ApplyResources(Me.TabPage55, "TabPage55")
        Me.TabPage55.Name = "TabPage55"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Panel25)
        Me.GroupBox33.Controls.Add(Me.CheckBox31)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Panel8)
        Me.Panel25.Controls.Add(Me.Panel4)
        Me.Panel25.Controls.Add(Me.NumericUpDown92)
        Me.Panel25.Controls.Add(Me.Label408)
        Me.Panel25.Controls.Add(Me.Label411)
        Me.Panel25.Controls.Add(Me.ComboBox8)
        Me.Panel25.Controls.Add(Me.Label413)
        Me.Panel25.Controls.Add(Me.TrackBar89)
        Me.Panel25.Controls.Add(Me.Label418)
        Me.Panel25.Controls.Add(Me.Label419)
        resources.ApplyResources(Me.Panel25, "Panel25")
        Me.Panel25.Name = "Panel25"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label407)
        Me.Panel8.Controls.Add(Me.NumericUpDown94)
        Me.Panel8.Controls.Add(Me.TrackBar91)
        Me.Panel8.Controls.Add(Me.Label412)
        Me.Panel8.Controls.Add(Me.Label415)
        Me.Panel8.Controls.Add(Me.Label414)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'Label407
        '
        resources.ApplyResources(Me.Label407, "Label407")
        Me.Label407.ForeColor = System.Drawing.Color.Blue
        Me.Label407.Name = "Label407"
        '
        'NumericUpDown94
        '
        resources.ApplyResources(Me.NumericUpDown94, "NumericUpDown94")
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        '
        'TrackBar91
        '
        resources.ApplyResources(Me.TrackBar91, "TrackBar91")
        Me.TrackBar91.LargeChange = 1
        Me.TrackBar91.Maximum = 3600
        Me.TrackBar91.Name = "TrackBar91"
        Me.TrackBar91.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label412
        '
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.ForeColor = System.Drawing.Color.Sienna
        Me.Label412.Name = "Label412"
        '
        'Label415
        '
        resources.ApplyResources(Me.Label415, "Label415")
        Me.Label415.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label415.Name = "Label415"
        '
        'Label414
        '
        resources.ApplyResources(Me.Label414, "Label414")
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Name = "Label414"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.NumericUpDown93)
        Me.Panel4.Controls.Add(Me.TrackBar90)
        Me.Panel4.Controls.Add(Me.Label410)
        Me.Panel4.Controls.Add(Me.Label409)
        Me.Panel4.Controls.Add(Me.Label416)
        Me.Panel4.Controls.Add(Me.Label417)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'NumericUpDown93
        '
        resources.ApplyResources(Me.NumericUpDown93, "NumericUpDown93")
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        '
        'TrackBar90
        '
        resources.ApplyResources(Me.TrackBar90, "TrackBar90")
        Me.TrackBar90.LargeChange = 1
        Me.TrackBar90.Maximum = 1000
        Me.TrackBar90.Name = "TrackBar90"
        Me.TrackBar90.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label410
        '
        resources.ApplyResources(Me.Label410, "Label410")
        Me.Label410.ForeColor = System.Drawing.Color.Sienna
        Me.Label410.Name = "Label410"
        '
        'Label409
        '
        resources.ApplyResources(Me.Label409, "Label409")
        Me.Label409.ForeColor = System.Drawing.Color.Blue
        Me.Label409.Name = "Label409"
        '
        'Label416
        '
        resources.ApplyResources(Me.Label416, "Label416")
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Name = "Label416"
        '
        'Label417
        '
        resources.ApplyResources(Me.Label417, "Label417")
        Me.Label417.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label417.Name = "Label417"
        '
        'NumericUpDown92
        '
        resources.ApplyResources(Me.NumericUpDown92, "NumericUpDown92")
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        '
        'Label408
        '
        resources.ApplyResources(Me.Label408, "Label408")
        Me.Label408.ForeColor = System.Drawing.Color.Sienna
        Me.Label408.Name = "Label408"
        '
        'Label411
        '
        resources.ApplyResources(Me.Label411, "Label411")
        Me.Label411.ForeColor = System.Drawing.Color.Blue
        Me.Label411.Name = "Label411"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label413
        '
        resources.ApplyResources(Me.Label413, "Label413")
        Me.Label413.ForeColor = System.Drawing.Color.Black
        Me.Label413.Name = "Label413"
        '
        'TrackBar89
        '
        resources.ApplyResources(Me.TrackBar89, "TrackBar89")
        Me.TrackBar89.LargeChange = 1
        Me.TrackBar89.Maximum = 1000
        Me.TrackBar89.Name = "TrackBar89"
        Me.TrackBar89.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label418
        '
        resources.ApplyResources(Me.Label418, "Label418")
        Me.Label418.ForeColor = System.Drawing.Color.Black
        Me.Label418.Name = "Label418"
        '
        'Label419
        '
        resources.ApplyResources(Me.Label419, "Label419")
        Me.Label419.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label419.Name = "Label419"
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox31.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = False
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Panel26)
        Me.GroupBox34.Controls.Add(Me.CheckBox32)
        resources.ApplyResources(Me.GroupBox34, "GroupBox34")
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Panel9)
        Me.Panel26.Controls.Add(Me.Panel1)
        Me.Panel26.Controls.Add(Me.NumericUpDown95)
        Me.Panel26.Controls.Add(Me.Label421)
        Me.Panel26.Controls.Add(Me.Label424)
        Me.Panel26.Controls.Add(Me.ComboBox9)
        Me.Panel26.Controls.Add(Me.Label426)
        Me.Panel26.Controls.Add(Me.TrackBar92)
        Me.Panel26.Controls.Add(Me.Label431)
        Me.Panel26.Controls.Add(Me.Label432)
        resources.ApplyResources(Me.Panel26, "Panel26")
        Me.Panel26.Name = "Panel26"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label420)
        Me.Panel9.Controls.Add(Me.NumericUpDown97)
        Me.Panel9.Controls.Add(Me.TrackBar94)
        Me.Panel9.Controls.Add(Me.Label425)
        Me.Panel9.Controls.Add(Me.Label428)
        Me.Panel9.Controls.Add(Me.Label427)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'Label420
        '
        resources.ApplyResources(Me.Label420, "Label420")
        Me.Label420.ForeColor = System.Drawing.Color.Blue
        Me.Label420.Name = "Label420"
        '
        'NumericUpDown97
        '
        resources.ApplyResources(Me.NumericUpDown97, "NumericUpDown97")
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        '
        'TrackBar94
        '
        resources.ApplyResources(Me.TrackBar94, "TrackBar94")
        Me.TrackBar94.LargeChange = 1
        Me.TrackBar94.Maximum = 3600
        Me.TrackBar94.Name = "TrackBar94"
        Me.TrackBar94.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label425
        '
        resources.ApplyResources(Me.Label425, "Label425")
        Me.Label425.ForeColor = System.Drawing.Color.Sienna
        Me.Label425.Name = "Label425"
        '
        'Label428
        '
        resources.ApplyResources(Me.Label428, "Label428")
        Me.Label428.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label428.Name = "Label428"
        '
        'Label427
        '
        resources.ApplyResources(Me.Label427, "Label427")
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Name = "Label427"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumericUpDown96)
        Me.Panel1.Controls.Add(Me.TrackBar93)
        Me.Panel1.Controls.Add(Me.Label423)
        Me.Panel1.Controls.Add(Me.Label422)
        Me.Panel1.Controls.Add(Me.Label430)
        Me.Panel1.Controls.Add(Me.Label429)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'NumericUpDown96
        '
        resources.ApplyResources(Me.NumericUpDown96, "NumericUpDown96")
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        '
        'TrackBar93
        '
        resources.ApplyResources(Me.TrackBar93, "TrackBar93")
        Me.TrackBar93.LargeChange = 1
        Me.TrackBar93.Maximum = 1000
        Me.TrackBar93.Name = "TrackBar93"
        Me.TrackBar93.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label423
        '
        resources.ApplyResources(Me.Label423, "Label423")
        Me.Label423.ForeColor = System.Drawing.Color.Sienna
        Me.Label423.Name = "Label423"
        '
        'Label422
        '
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.ForeColor = System.Drawing.Color.Blue
        Me.Label422.Name = "Label422"
        '
        'Label430
        '
        resources.ApplyResources(Me.Label430, "Label430")
        Me.Label430.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label430.Name = "Label430"
        '
        'Label429
        '
        resources.ApplyResources(Me.Label429, "Label429")
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.Name = "Label429"
        '
        'NumericUpDown95
        '
        resources.ApplyResources(Me.NumericUpDown95, "NumericUpDown95")
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        '
        'Label421
        '
        resources.ApplyResources(Me.Label421, "Label421")
        Me.Label421.ForeColor = System.Drawing.Color.Sienna
        Me.Label421.Name = "Label421"
        '
        'Label424
        '
        resources.ApplyResources(Me.Label424, "Label424")
        Me.Label424.ForeColor = System.Drawing.Color.Blue
        Me.Label424.Name = "Label424"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Name = "ComboBox9"
        '
        'Label426
        '
        resources.ApplyResources(Me.Label426, "Label426")
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Name = "Label426"
        '
        'TrackBar92
        '
        resources.ApplyResources(Me.TrackBar92, "TrackBar92")
        Me.TrackBar92.LargeChange = 1
        Me.TrackBar92.Maximum = 1000
        Me.TrackBar92.Name = "TrackBar92"
        Me.TrackBar92.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label431
        '
        resources.ApplyResources(Me.Label431, "Label431")
        Me.Label431.ForeColor = System.Drawing.Color.Black
        Me.Label431.Name = "Label431"
        '
        'Label432
        '
        resources.ApplyResources(Me.Label432, "Label432")
        Me.Label432.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label432.Name = "Label432"
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox32.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = False
        '
        'TabPage11
        '
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage11.Controls.Add(Me.Panel55)
        Me.TabPage11.Name = "TabPage11"
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.GroupBox67)
        Me.Panel55.Controls.Add(Me.GroupBox82)
        Me.Panel55.Controls.Add(Me.GroupBox83)
        resources.ApplyResources(Me.Panel55, "Panel55")
        Me.Panel55.Name = "Panel55"
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.Panel67)
        Me.GroupBox67.Controls.Add(Me.CheckBox50)
        resources.ApplyResources(Me.GroupBox67, "GroupBox67")
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.TabStop = False
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.Label732)
        Me.Panel67.Controls.Add(Me.Panel68)
        Me.Panel67.Controls.Add(Me.Panel69)
        Me.Panel67.Controls.Add(Me.NumericUpDown161)
        Me.Panel67.Controls.Add(Me.Label731)
        Me.Panel67.Controls.Add(Me.ComboBox77)
        Me.Panel67.Controls.Add(Me.Label733)
        Me.Panel67.Controls.Add(Me.TrackBar160)
        Me.Panel67.Controls.Add(Me.Label734)
        Me.Panel67.Controls.Add(Me.Label735)
        resources.ApplyResources(Me.Panel67, "Panel67")
        Me.Panel67.Name = "Panel67"
        '
        'Label732
        '
        resources.ApplyResources(Me.Label732, "Label732")
        Me.Label732.ForeColor = System.Drawing.Color.Blue
        Me.Label732.Name = "Label732"
        '
        'Panel68
        '
        Me.Panel68.Controls.Add(Me.Label67)
        Me.Panel68.Controls.Add(Me.NumericUpDown159)
        Me.Panel68.Controls.Add(Me.TrackBar158)
        Me.Panel68.Controls.Add(Me.Label68)
        Me.Panel68.Controls.Add(Me.Label69)
        Me.Panel68.Controls.Add(Me.Label70)
        resources.ApplyResources(Me.Panel68, "Panel68")
        Me.Panel68.Name = "Panel68"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Name = "Label67"
        '
        'NumericUpDown159
        '
        resources.ApplyResources(Me.NumericUpDown159, "NumericUpDown159")
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown159.Name = "NumericUpDown159"
        '
        'TrackBar158
        '
        Me.TrackBar158.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar158, "TrackBar158")
        Me.TrackBar158.LargeChange = 1
        Me.TrackBar158.Maximum = 3600
        Me.TrackBar158.Name = "TrackBar158"
        Me.TrackBar158.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Sienna
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label69.Name = "Label69"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Name = "Label70"
        '
        'Panel69
        '
        Me.Panel69.Controls.Add(Me.Label692)
        Me.Panel69.Controls.Add(Me.NumericUpDown160)
        Me.Panel69.Controls.Add(Me.TrackBar159)
        Me.Panel69.Controls.Add(Me.Label691)
        Me.Panel69.Controls.Add(Me.Label729)
        Me.Panel69.Controls.Add(Me.Label730)
        resources.ApplyResources(Me.Panel69, "Panel69")
        Me.Panel69.Name = "Panel69"
        '
        'Label692
        '
        resources.ApplyResources(Me.Label692, "Label692")
        Me.Label692.ForeColor = System.Drawing.Color.Blue
        Me.Label692.Name = "Label692"
        '
        'NumericUpDown160
        '
        resources.ApplyResources(Me.NumericUpDown160, "NumericUpDown160")
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown160.Name = "NumericUpDown160"
        '
        'TrackBar159
        '
        Me.TrackBar159.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar159, "TrackBar159")
        Me.TrackBar159.LargeChange = 1
        Me.TrackBar159.Maximum = 1000
        Me.TrackBar159.Name = "TrackBar159"
        Me.TrackBar159.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label691
        '
        resources.ApplyResources(Me.Label691, "Label691")
        Me.Label691.ForeColor = System.Drawing.Color.Sienna
        Me.Label691.Name = "Label691"
        '
        'Label729
        '
        resources.ApplyResources(Me.Label729, "Label729")
        Me.Label729.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label729.Name = "Label729"
        '
        'Label730
        '
        resources.ApplyResources(Me.Label730, "Label730")
        Me.Label730.ForeColor = System.Drawing.Color.Black
        Me.Label730.Name = "Label730"
        '
        'NumericUpDown161
        '
        resources.ApplyResources(Me.NumericUpDown161, "NumericUpDown161")
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown161.Name = "NumericUpDown161"
        '
        'Label731
        '
        resources.ApplyResources(Me.Label731, "Label731")
        Me.Label731.ForeColor = System.Drawing.Color.Sienna
        Me.Label731.Name = "Label731"
        '
        'ComboBox77
        '
        Me.ComboBox77.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox77, "ComboBox77")
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Name = "ComboBox77"
        '
        'Label733
        '
        resources.ApplyResources(Me.Label733, "Label733")
        Me.Label733.ForeColor = System.Drawing.Color.Black
        Me.Label733.Name = "Label733"
        '
        'TrackBar160
        '
        Me.TrackBar160.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar160, "TrackBar160")
        Me.TrackBar160.LargeChange = 1
        Me.TrackBar160.Maximum = 1000
        Me.TrackBar160.Name = "TrackBar160"
        Me.TrackBar160.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label734
        '
        resources.ApplyResources(Me.Label734, "Label734")
        Me.Label734.ForeColor = System.Drawing.Color.Black
        Me.Label734.Name = "Label734"
        '
        'Label735
        '
        resources.ApplyResources(Me.Label735, "Label735")
        Me.Label735.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label735.Name = "Label735"
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox50.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = False
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.Panel58)
        Me.GroupBox82.Controls.Add(Me.CheckBox53)
        resources.ApplyResources(Me.GroupBox82, "GroupBox82")
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.TabStop = False
        '
        'Panel58
        '
        Me.Panel58.Controls.Add(Me.Panel59)
        Me.Panel58.Controls.Add(Me.Panel60)
        Me.Panel58.Controls.Add(Me.NumericUpDown113)
        Me.Panel58.Controls.Add(Me.Label488)
        Me.Panel58.Controls.Add(Me.Label489)
        Me.Panel58.Controls.Add(Me.ComboBox68)
        Me.Panel58.Controls.Add(Me.Label490)
        Me.Panel58.Controls.Add(Me.TrackBar109)
        Me.Panel58.Controls.Add(Me.Label491)
        Me.Panel58.Controls.Add(Me.Label492)
        resources.ApplyResources(Me.Panel58, "Panel58")
        Me.Panel58.Name = "Panel58"
        '
        'Panel59
        '
        Me.Panel59.Controls.Add(Me.Label85)
        Me.Panel59.Controls.Add(Me.NumericUpDown111)
        Me.Panel59.Controls.Add(Me.TrackBar107)
        Me.Panel59.Controls.Add(Me.Label86)
        Me.Panel59.Controls.Add(Me.Label87)
        Me.Panel59.Controls.Add(Me.Label483)
        resources.ApplyResources(Me.Panel59, "Panel59")
        Me.Panel59.Name = "Panel59"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Name = "Label85"
        '
        'NumericUpDown111
        '
        resources.ApplyResources(Me.NumericUpDown111, "NumericUpDown111")
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        '
        'TrackBar107
        '
        Me.TrackBar107.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar107, "TrackBar107")
        Me.TrackBar107.LargeChange = 1
        Me.TrackBar107.Maximum = 3600
        Me.TrackBar107.Name = "TrackBar107"
        Me.TrackBar107.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Sienna
        Me.Label86.Name = "Label86"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label87.Name = "Label87"
        '
        'Label483
        '
        resources.ApplyResources(Me.Label483, "Label483")
        Me.Label483.ForeColor = System.Drawing.Color.Black
        Me.Label483.Name = "Label483"
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(Me.NumericUpDown112)
        Me.Panel60.Controls.Add(Me.TrackBar108)
        Me.Panel60.Controls.Add(Me.Label484)
        Me.Panel60.Controls.Add(Me.Label485)
        Me.Panel60.Controls.Add(Me.Label486)
        Me.Panel60.Controls.Add(Me.Label487)
        resources.ApplyResources(Me.Panel60, "Panel60")
        Me.Panel60.Name = "Panel60"
        '
        'NumericUpDown112
        '
        resources.ApplyResources(Me.NumericUpDown112, "NumericUpDown112")
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        '
        'TrackBar108
        '
        Me.TrackBar108.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar108, "TrackBar108")
        Me.TrackBar108.LargeChange = 1
        Me.TrackBar108.Maximum = 1000
        Me.TrackBar108.Name = "TrackBar108"
        Me.TrackBar108.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label484
        '
        resources.ApplyResources(Me.Label484, "Label484")
        Me.Label484.ForeColor = System.Drawing.Color.Sienna
        Me.Label484.Name = "Label484"
        '
        'Label485
        '
        resources.ApplyResources(Me.Label485, "Label485")
        Me.Label485.ForeColor = System.Drawing.Color.Blue
        Me.Label485.Name = "Label485"
        '
        'Label486
        '
        resources.ApplyResources(Me.Label486, "Label486")
        Me.Label486.ForeColor = System.Drawing.Color.Black
        Me.Label486.Name = "Label486"
        '
        'Label487
        '
        resources.ApplyResources(Me.Label487, "Label487")
        Me.Label487.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label487.Name = "Label487"
        '
        'NumericUpDown113
        '
        resources.ApplyResources(Me.NumericUpDown113, "NumericUpDown113")
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        '
        'Label488
        '
        resources.ApplyResources(Me.Label488, "Label488")
        Me.Label488.ForeColor = System.Drawing.Color.Sienna
        Me.Label488.Name = "Label488"
        '
        'Label489
        '
        resources.ApplyResources(Me.Label489, "Label489")
        Me.Label489.ForeColor = System.Drawing.Color.Blue
        Me.Label489.Name = "Label489"
        '
        'ComboBox68
        '
        Me.ComboBox68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox68, "ComboBox68")
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Name = "ComboBox68"
        '
        'Label490
        '
        resources.ApplyResources(Me.Label490, "Label490")
        Me.Label490.ForeColor = System.Drawing.Color.Black
        Me.Label490.Name = "Label490"
        '
        'TrackBar109
        '
        Me.TrackBar109.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TrackBar109, "TrackBar109")
        Me.TrackBar109.LargeChange = 1
        Me.TrackBar109.Maximum = 1000
        Me.TrackBar109.Name = "TrackBar109"
        Me.TrackBar109.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label491
        '
        resources.ApplyResources(Me.Label491, "Label491")
        Me.Label491.ForeColor = System.Drawing.Color.Black
        Me.Label491.Name = "Label491"
        '
        'Label492
        '
        resources.ApplyResources(Me.Label492, "Label492")
        Me.Label492.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label492.Name = "Label492"
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox53.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = False
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.Panel61)
        Me.GroupBox83.Controls.Add(Me.CheckBox54)
        resources.ApplyResources(Me.GroupBox83, "GroupBox83")
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.TabStop = False
        '
        'Panel61
        '
        Me.Panel61.Controls.Add(Me.Panel62)
        Me.Panel61.Controls.Add(Me.Panel63)
        Me.Panel61.Controls.Add(Me.NumericUpDown137)
        Me.Panel61.Controls.Add(Me.Label501)
        Me.Panel61.Controls.Add(Me.Label502)
        Me.Panel61.Controls.Add(Me.ComboBox69)
        Me.Panel61.Controls.Add(Me.Label503)
        Me.Panel61.Controls.Add(Me.TrackBar112)
    End Sub
End Class
