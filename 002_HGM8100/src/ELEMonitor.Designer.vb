<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELEMonitor
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown
        Me.Button3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox3.Size = New System.Drawing.Size(300, 90)
        Me.GroupBox3.Text = "仪表数量"
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 28)
        Me.Label5.AutoSize = True
        Me.Label5.Text = "发动机仪表数量"
        Me.Label5.Name = "Label5"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(150, 25)
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 58)
        Me.Label6.AutoSize = True
        Me.Label6.Text = "电量仪表数量"
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(150, 58)
        Me.Label7.AutoSize = True
        Me.Label7.Text = "0"
        Me.Label7.Name = "Label7"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 110)
        Me.GroupBox4.Size = New System.Drawing.Size(300, 150)
        Me.GroupBox4.Text = "发动机仪表"
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.ComboBox4)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(15, 28)
        Me.Label8.AutoSize = True
        Me.Label8.Text = "仪表1"
        Me.Label8.Name = "Label8"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(90, 25)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(15, 58)
        Me.Label9.AutoSize = True
        Me.Label9.Text = "仪表2"
        Me.Label9.Name = "Label9"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(90, 55)
        Me.ComboBox2.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(15, 88)
        Me.Label10.AutoSize = True
        Me.Label10.Text = "仪表3"
        Me.Label10.Name = "Label10"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(90, 85)
        Me.ComboBox3.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(15, 118)
        Me.Label11.AutoSize = True
        Me.Label11.Text = "仪表4"
        Me.Label11.Name = "Label11"
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(90, 115)
        Me.ComboBox4.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Name = "ComboBox4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(330, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 180)
        Me.GroupBox1.Text = "市电"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Controls.Add(Me.ListBox2)
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(10, 20)
        Me.ListBox2.Size = New System.Drawing.Size(180, 150)
        Me.ListBox2.Name = "ListBox2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(330, 200)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 300)
        Me.GroupBox2.Text = "发电"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Controls.Add(Me.ListBox3)
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(10, 20)
        Me.ListBox3.Size = New System.Drawing.Size(180, 270)
        Me.ListBox3.Name = "ListBox3"
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(540, 10)
        Me.GroupBox10.Size = New System.Drawing.Size(200, 180)
        Me.GroupBox10.Text = "分相功率"
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Controls.Add(Me.ListBox4)
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(10, 20)
        Me.ListBox4.Size = New System.Drawing.Size(180, 150)
        Me.ListBox4.Name = "ListBox4"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(550, 220)
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.Text = "增加 >>"
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(550, 260)
        Me.Button2.Size = New System.Drawing.Size(90, 26)
        Me.Button2.Text = "<< 移除"
        Me.Button2.Name = "Button2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(750, 10)
        Me.GroupBox5.Size = New System.Drawing.Size(220, 320)
        Me.GroupBox5.Text = "电量仪表"
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(10, 20)
        Me.ListBox1.Size = New System.Drawing.Size(200, 290)
        Me.ListBox1.Name = "ListBox1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 270)
        Me.GroupBox6.Size = New System.Drawing.Size(300, 330)
        Me.GroupBox6.Text = "量程（下限～上限）"
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(15, 28)
        Me.Label12.AutoSize = True
        Me.Label12.Text = "转速"
        Me.Label12.Name = "Label12"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(100, 25)
        Me.NumericUpDown3.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(190, 25)
        Me.NumericUpDown4.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(15, 60)
        Me.Label13.AutoSize = True
        Me.Label13.Text = "温度"
        Me.Label13.Name = "Label13"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(100, 57)
        Me.NumericUpDown5.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(190, 57)
        Me.NumericUpDown6.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(15, 92)
        Me.Label14.AutoSize = True
        Me.Label14.Text = "压力"
        Me.Label14.Name = "Label14"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(100, 89)
        Me.NumericUpDown7.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(190, 89)
        Me.NumericUpDown8.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(15, 124)
        Me.Label15.AutoSize = True
        Me.Label15.Text = "直流电压"
        Me.Label15.Name = "Label15"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(100, 121)
        Me.NumericUpDown9.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(190, 121)
        Me.NumericUpDown10.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(15, 156)
        Me.Label16.AutoSize = True
        Me.Label16.Text = "线电压"
        Me.Label16.Name = "Label16"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(100, 153)
        Me.NumericUpDown11.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(190, 153)
        Me.NumericUpDown12.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(15, 188)
        Me.Label17.AutoSize = True
        Me.Label17.Text = "相电压"
        Me.Label17.Name = "Label17"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(100, 185)
        Me.NumericUpDown13.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(190, 185)
        Me.NumericUpDown14.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(15, 220)
        Me.Label18.AutoSize = True
        Me.Label18.Text = "电流"
        Me.Label18.Name = "Label18"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(100, 217)
        Me.NumericUpDown15.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(190, 217)
        Me.NumericUpDown16.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(15, 252)
        Me.Label19.AutoSize = True
        Me.Label19.Text = "频率"
        Me.Label19.Name = "Label19"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(100, 249)
        Me.NumericUpDown17.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(190, 249)
        Me.NumericUpDown18.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(15, 284)
        Me.Label20.AutoSize = True
        Me.Label20.Text = "功率"
        Me.Label20.Name = "Label20"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(100, 281)
        Me.NumericUpDown19.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(190, 281)
        Me.NumericUpDown20.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(750, 345)
        Me.Button3.Size = New System.Drawing.Size(90, 26)
        Me.Button3.Text = "确定"
        Me.Button3.Name = "Button3"
        '
        'ELEMonitor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button3)
        Me.Size = New System.Drawing.Size(1000, 620)
        Me.Name = "ELEMonitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
