Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigPanel))
        Me.NumericUpDown155.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox74, "ComboBox74")
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Name = "ComboBox74"
        resources.ApplyResources(Me.Label670, "Label670")
        Me.Label670.ForeColor = System.Drawing.Color.Blue
        Me.Label670.Name = "Label670"
        resources.ApplyResources(Me.Label671, "Label671")
        Me.Label671.ForeColor = System.Drawing.Color.Black
        Me.Label671.Name = "Label671"
        resources.ApplyResources(Me.Label672, "Label672")
        Me.Label672.ForeColor = System.Drawing.Color.Black
        Me.Label672.Name = "Label672"
        resources.ApplyResources(Me.Label673, "Label673")
        Me.Label673.ForeColor = System.Drawing.Color.Sienna
        Me.Label673.Name = "Label673"
        resources.ApplyResources(Me.Label674, "Label674")
        Me.Label674.ForeColor = System.Drawing.Color.Black
        Me.Label674.Name = "Label674"
        resources.ApplyResources(Me.Label675, "Label675")
        Me.Label675.ForeColor = System.Drawing.Color.Blue
        Me.Label675.Name = "Label675"
        resources.ApplyResources(Me.Label676, "Label676")
        Me.Label676.ForeColor = System.Drawing.Color.Sienna
        Me.Label676.Name = "Label676"
        resources.ApplyResources(Me.Label677, "Label677")
        Me.Label677.ForeColor = System.Drawing.Color.Black
        Me.Label677.Name = "Label677"
        resources.ApplyResources(Me.Label678, "Label678")
        Me.Label678.ForeColor = System.Drawing.Color.Black
        Me.Label678.Name = "Label678"
        resources.ApplyResources(Me.NumericUpDown158, "NumericUpDown158")
        Me.NumericUpDown158.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown158.Name = "NumericUpDown158"
        resources.ApplyResources(Me.NumericUpDown157, "NumericUpDown157")
        Me.NumericUpDown157.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown157.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Value = New Decimal(New Integer() {5, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown156, "NumericUpDown156")
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDown156.Name = "NumericUpDown156"
        resources.ApplyResources(Me.Label687, "Label687")
        Me.Label687.ForeColor = System.Drawing.Color.Sienna
        Me.Label687.Name = "Label687"
        Me.GroupBox89.Controls.Add(Me.Panel84)
        Me.GroupBox89.Controls.Add(Me.ComboBox73)
        Me.GroupBox89.Controls.Add(Me.Label665)
        Me.GroupBox89.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox89, "GroupBox89")
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.TabStop = False
        Me.Panel84.Controls.Add(Me.TrackBar148)
        Me.Panel84.Controls.Add(Me.TrackBar147)
        Me.Panel84.Controls.Add(Me.NumericUpDown146)
        Me.Panel84.Controls.Add(Me.NumericUpDown147)
        Me.Panel84.Controls.Add(Me.Label661)
        Me.Panel84.Controls.Add(Me.Label662)
        Me.Panel84.Controls.Add(Me.Label663)
        Me.Panel84.Controls.Add(Me.Label664)
        Me.Panel84.Controls.Add(Me.Label666)
        Me.Panel84.Controls.Add(Me.Label667)
        Me.Panel84.Controls.Add(Me.Label668)
        Me.Panel84.Controls.Add(Me.Label669)
        resources.ApplyResources(Me.Panel84, "Panel84")
        Me.Panel84.Name = "Panel84"
        resources.ApplyResources(Me.TrackBar148, "TrackBar148")
        Me.TrackBar148.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar148.Maximum = 750
        Me.TrackBar148.Minimum = 100
        Me.TrackBar148.Name = "TrackBar148"
        Me.TrackBar148.Value = 100
        resources.ApplyResources(Me.TrackBar147, "TrackBar147")
        Me.TrackBar147.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar147.Maximum = 30000
        Me.TrackBar147.Minimum = 30
        Me.TrackBar147.Name = "TrackBar147"
        Me.TrackBar147.Value = 30
        resources.ApplyResources(Me.NumericUpDown146, "NumericUpDown146")
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown146.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown147.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown147, "NumericUpDown147")
        Me.NumericUpDown147.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {750, 0, 0, 65536})
        Me.NumericUpDown147.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        resources.ApplyResources(Me.Label661, "Label661")
        Me.Label661.ForeColor = System.Drawing.Color.Blue
        Me.Label661.Name = "Label661"
        resources.ApplyResources(Me.Label662, "Label662")
        Me.Label662.ForeColor = System.Drawing.Color.Black
        Me.Label662.Name = "Label662"
        resources.ApplyResources(Me.Label663, "Label663")
        Me.Label663.ForeColor = System.Drawing.Color.Black
        Me.Label663.Name = "Label663"
        resources.ApplyResources(Me.Label664, "Label664")
        Me.Label664.ForeColor = System.Drawing.Color.Sienna
        Me.Label664.Name = "Label664"
        resources.ApplyResources(Me.Label666, "Label666")
        Me.Label666.ForeColor = System.Drawing.Color.Blue
        Me.Label666.Name = "Label666"
        resources.ApplyResources(Me.Label667, "Label667")
        Me.Label667.ForeColor = System.Drawing.Color.Sienna
        Me.Label667.Name = "Label667"
        resources.ApplyResources(Me.Label668, "Label668")
        Me.Label668.ForeColor = System.Drawing.Color.Black
        Me.Label668.Name = "Label668"
        resources.ApplyResources(Me.Label669, "Label669")
        Me.Label669.ForeColor = System.Drawing.Color.Black
        Me.Label669.Name = "Label669"
        Me.ComboBox73.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox73, "ComboBox73")
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Name = "ComboBox73"
        resources.ApplyResources(Me.Label665, "Label665")
        Me.Label665.ForeColor = System.Drawing.Color.Black
        Me.Label665.Name = "Label665"
        resources.ApplyResources(Me.Label684, "Label684")
        Me.Label684.ForeColor = System.Drawing.Color.Sienna
        Me.Label684.Name = "Label684"
        resources.ApplyResources(Me.Label686, "Label686")
        Me.Label686.ForeColor = System.Drawing.Color.Blue
        Me.Label686.Name = "Label686"
        resources.ApplyResources(Me.Label683, "Label683")
        Me.Label683.ForeColor = System.Drawing.Color.Blue
        Me.Label683.Name = "Label683"
        resources.ApplyResources(Me.Label690, "Label690")
        Me.Label690.ForeColor = System.Drawing.Color.Black
        Me.Label690.Name = "Label690"
        resources.ApplyResources(Me.Label689, "Label689")
        Me.Label689.ForeColor = System.Drawing.Color.Black
        Me.Label689.Name = "Label689"
        resources.ApplyResources(Me.Label688, "Label688")
        Me.Label688.ForeColor = System.Drawing.Color.Black
        Me.Label688.Name = "Label688"
        resources.ApplyResources(Me.Label685, "Label685")
        Me.Label685.ForeColor = System.Drawing.Color.Black
        Me.Label685.Name = "Label685"
        resources.ApplyResources(Me.Label679, "Label679")
        Me.Label679.ForeColor = System.Drawing.Color.Sienna
        Me.Label679.Name = "Label679"
        resources.ApplyResources(Me.Label682, "Label682")
        Me.Label682.ForeColor = System.Drawing.Color.Black
        Me.Label682.Name = "Label682"
        resources.ApplyResources(Me.Label680, "Label680")
        Me.Label680.ForeColor = System.Drawing.Color.Blue
        Me.Label680.Name = "Label680"
        resources.ApplyResources(Me.Label681, "Label681")
        Me.Label681.ForeColor = System.Drawing.Color.Black
        Me.Label681.Name = "Label681"
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox58.Checked = True
        Me.CheckBox58.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox58.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = False
        Me.TabControl16.Controls.Add(Me.TabPage29)
        Me.TabControl16.Controls.Add(Me.TabPage37)
        Me.TabControl16.Controls.Add(Me.TabPage38)
        resources.ApplyResources(Me.TabControl16, "TabControl16")
        Me.TabControl16.Multiline = True
        Me.TabControl16.Name = "TabControl16"
        Me.TabControl16.SelectedIndex = 0
        Me.TabPage29.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabPage38, "TabPage38")
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.UseVisualStyleBackColor = True
        Me.TabPage39.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage39.Controls.Add(Me.GroupBox92)
        Me.TabPage39.Controls.Add(Me.GroupBox91)
        resources.ApplyResources(Me.TabPage39, "TabPage39")
        Me.TabPage39.Name = "TabPage39"
        Me.GroupBox92.Controls.Add(Me.ComboBox76)
        Me.GroupBox92.Controls.Add(Me.CheckBox60)
        resources.ApplyResources(Me.GroupBox92, "GroupBox92")
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.TabStop = False
        Me.ComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox76, "ComboBox76")
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Name = "ComboBox76"
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox60.Checked = True
        Me.CheckBox60.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox60.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = False
        Me.GroupBox91.Controls.Add(Me.CheckBox59)
        Me.GroupBox91.Controls.Add(Me.ComboBox75)
        resources.ApplyResources(Me.GroupBox91, "GroupBox91")
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.TabStop = False
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox59.Checked = True
        Me.CheckBox59.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox59.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = False
        Me.ComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox75, "ComboBox75")
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Name = "ComboBox75"
        Me.GroupBox88.Controls.Add(Me.NumericUpDown144)
        Me.GroupBox88.Controls.Add(Me.NumericUpDown145)
        Me.GroupBox88.Controls.Add(Me.ComboBox72)
        Me.GroupBox88.Controls.Add(Me.Label652)
        Me.GroupBox88.Controls.Add(Me.Label653)
        Me.GroupBox88.Controls.Add(Me.Label654)
        Me.GroupBox88.Controls.Add(Me.Label655)
        Me.GroupBox88.Controls.Add(Me.Label656)
        Me.GroupBox88.Controls.Add(Me.Label657)
        Me.GroupBox88.Controls.Add(Me.Label658)
        Me.GroupBox88.Controls.Add(Me.TrackBar145)
        Me.GroupBox88.Controls.Add(Me.TrackBar146)
        Me.GroupBox88.Controls.Add(Me.Label659)
        Me.GroupBox88.Controls.Add(Me.Label660)
        Me.GroupBox88.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.GroupBox88, "GroupBox88")
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.TabStop = False
        resources.ApplyResources(Me.NumericUpDown144, "NumericUpDown144")
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown144.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown145.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown145, "NumericUpDown145")
        Me.NumericUpDown145.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {750, 0, 0, 65536})
        Me.NumericUpDown145.Minimum = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        Me.ComboBox72.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox72, "ComboBox72")
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Name = "ComboBox72"
        resources.ApplyResources(Me.Label652, "Label652")
        Me.Label652.ForeColor = System.Drawing.Color.Blue
        Me.Label652.Name = "Label652"
        resources.ApplyResources(Me.Label653, "Label653")
        Me.Label653.ForeColor = System.Drawing.Color.Black
        Me.Label653.Name = "Label653"
        resources.ApplyResources(Me.Label654, "Label654")
        Me.Label654.ForeColor = System.Drawing.Color.Black
        Me.Label654.Name = "Label654"
        resources.ApplyResources(Me.Label655, "Label655")
        Me.Label655.ForeColor = System.Drawing.Color.Sienna
        Me.Label655.Name = "Label655"
        resources.ApplyResources(Me.Label656, "Label656")
        Me.Label656.ForeColor = System.Drawing.Color.Black
        Me.Label656.Name = "Label656"
        resources.ApplyResources(Me.Label657, "Label657")
        Me.Label657.ForeColor = System.Drawing.Color.Blue
        Me.Label657.Name = "Label657"
        resources.ApplyResources(Me.Label658, "Label658")
        Me.Label658.ForeColor = System.Drawing.Color.Sienna
        Me.Label658.Name = "Label658"
        Me.TrackBar145.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        resources.ApplyResources(Me.TrackBar145, "TrackBar145")
        Me.TrackBar145.LargeChange = 1
        Me.TrackBar145.Maximum = 750
        Me.TrackBar145.Minimum = 100
        Me.TrackBar145.Name = "TrackBar145"
        Me.TrackBar145.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar145.Value = 100
        Me.TrackBar146.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        resources.ApplyResources(Me.TrackBar146, "TrackBar146")
        Me.TrackBar146.LargeChange = 1
        Me.TrackBar146.Maximum = 30000
        Me.TrackBar146.Minimum = 30
        Me.TrackBar146.Name = "TrackBar146"
        Me.TrackBar146.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar146.Value = 30
        resources.ApplyResources(Me.Label659, "Label659")
        Me.Label659.ForeColor = System.Drawing.Color.Black
        Me.Label659.Name = "Label659"
        resources.ApplyResources(Me.Label660, "Label660")
        Me.Label660.ForeColor = System.Drawing.Color.Black
        Me.Label660.Name = "Label660"
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.BackColor = System.Drawing.Color.White
        Me.CheckBox57.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = False
        Me.TabPage41.Controls.Add(Me.TextBox12)
        Me.TabPage41.Controls.Add(Me.Label799)
        Me.TabPage41.Controls.Add(Me.TextBox7)
        Me.TabPage41.Controls.Add(Me.TextBox11)
        Me.TabPage41.Controls.Add(Me.Label794)
        Me.TabPage41.Controls.Add(Me.Label798)
        Me.TabPage41.Controls.Add(Me.TextBox6)
        Me.TabPage41.Controls.Add(Me.TextBox10)
        Me.TabPage41.Controls.Add(Me.Label793)
        Me.TabPage41.Controls.Add(Me.Label797)
        Me.TabPage41.Controls.Add(Me.TextBox5)
        Me.TabPage41.Controls.Add(Me.TextBox9)
        Me.TabPage41.Controls.Add(Me.Label792)
        Me.TabPage41.Controls.Add(Me.Label796)
        Me.TabPage41.Controls.Add(Me.TextBox4)
        Me.TabPage41.Controls.Add(Me.TextBox8)
        Me.TabPage41.Controls.Add(Me.Label791)
        Me.TabPage41.Controls.Add(Me.Label795)
        Me.TabPage41.Controls.Add(Me.TextBox3)
        Me.TabPage41.Controls.Add(Me.Label790)
        resources.ApplyResources(Me.TabPage41, "TabPage41")
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        resources.ApplyResources(Me.Label790, "Label790")
        Me.Label790.ForeColor = System.Drawing.Color.Black
        Me.Label790.Name = "Label790"
        resources.ApplyResources(Me.Label791, "Label791")
        Me.Label791.ForeColor = System.Drawing.Color.Black
        Me.Label791.Name = "Label791"
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        resources.ApplyResources(Me.Label792, "Label792")
        Me.Label792.ForeColor = System.Drawing.Color.Black
        Me.Label792.Name = "Label792"
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        resources.ApplyResources(Me.Label793, "Label793")
        Me.Label793.ForeColor = System.Drawing.Color.Black
        Me.Label793.Name = "Label793"
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        resources.ApplyResources(Me.Label794, "Label794")
        Me.Label794.ForeColor = System.Drawing.Color.Black
        Me.Label794.Name = "Label794"
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        resources.ApplyResources(Me.Label795, "Label795")
        Me.Label795.ForeColor = System.Drawing.Color.Black
        Me.Label795.Name = "Label795"
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        resources.ApplyResources(Me.Label796, "Label796")
        Me.Label796.ForeColor = System.Drawing.Color.Black
        Me.Label796.Name = "Label796"
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        resources.ApplyResources(Me.Label797, "Label797")
        Me.Label797.ForeColor = System.Drawing.Color.Black
        Me.Label797.Name = "Label797"
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        resources.ApplyResources(Me.Label798, "Label798")
        Me.Label798.ForeColor = System.Drawing.Color.Black
        Me.Label798.Name = "Label798"
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        resources.ApplyResources(Me.Label799, "Label799")
        Me.Label799.ForeColor = System.Drawing.Color.Black
        Me.Label799.Name = "Label799"
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "ConfigPanel"
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage48.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage49.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage40.ResumeLayout(False)
        Me.GroupBox93.ResumeLayout(False)
        Me.GroupBox93.PerformLayout()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar161, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage50.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage51.ResumeLayout(False)
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.GroupBox97.ResumeLayout(False)
        Me.GroupBox97.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar162, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.TrackBar63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.TrackBar65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        CType(Me.TrackBar66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        CType(Me.TrackBar67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        CType(Me.TrackBar68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage32.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar69, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        CType(Me.TrackBar73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage52.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar76, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        CType(Me.TrackBar78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage53.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar82, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        CType(Me.TrackBar83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox64.PerformLayout()
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox65.PerformLayout()
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox69.PerformLayout()
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.GroupBox77.ResumeLayout(False)
        Me.GroupBox78.ResumeLayout(False)
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox79.ResumeLayout(False)
        Me.GroupBox80.ResumeLayout(False)
        Me.GroupBox81.ResumeLayout(False)
        Me.GroupBox72.ResumeLayout(False)
        Me.GroupBox76.ResumeLayout(False)
        Me.GroupBox73.ResumeLayout(False)
        Me.GroupBox73.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox74.ResumeLayout(False)
        Me.GroupBox74.PerformLayout()
        Me.GroupBox75.ResumeLayout(False)
        Me.GroupBox75.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage54.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar87, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar84, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage55.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar91, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar89, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar94, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar92, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar158, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar160, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar107, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar109, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox83.ResumeLayout(False)
        Me.GroupBox83.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar110, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar112, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.TrackBar98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar95, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabControl10.ResumeLayout(False)

    End Sub
End Class
