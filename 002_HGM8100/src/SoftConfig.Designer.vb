<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoftConfig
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Comb_COM = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Comb_COM)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox1.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox1.Text = "通信设置"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "串口"
        Me.Label1.Name = "Label1"
        '
        'Comb_COM
        '
        Me.Comb_COM.Location = New System.Drawing.Point(110, 26)
        Me.Comb_COM.Size = New System.Drawing.Size(170, 20)
        Me.Comb_COM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comb_COM.Name = "Comb_COM"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(15, 65)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Text = "自动连接串口"
        Me.CheckBox1.Name = "CheckBox1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 140)
        Me.GroupBox2.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox2.Text = "单位"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 30)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "压力单位"
        Me.Label2.Name = "Label2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(110, 26)
        Me.ComboBox1.Size = New System.Drawing.Size(170, 20)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(Unit_Oil)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 65)
        Me.Label3.AutoSize = True
        Me.Label3.Text = "温度单位"
        Me.Label3.Name = "Label3"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(110, 61)
        Me.ComboBox2.Size = New System.Drawing.Size(170, 20)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(Unit_Temp)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(340, 20)
        Me.GroupBox3.Size = New System.Drawing.Size(300, 320)
        Me.GroupBox3.Text = "仪表显示"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(15, 25)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Text = "发动机仪表"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(150, 25)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Text = "电量仪表"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(15, 55)
        Me.ListBox1.Size = New System.Drawing.Size(270, 250)
        Me.ListBox1.Name = "ListBox1"
        '
        'SoftConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "SoftConfig"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Comb_COM As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
