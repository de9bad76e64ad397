<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calibrate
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox2.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox2.Text = "市电电压"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 120)
        Me.Label67.AutoSize = True
        Me.Label67.Text = "Label67"
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(10, 150)
        Me.Label68.AutoSize = True
        Me.Label68.Text = "Label68"
        Me.Label68.Name = "Label68"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(100, 120)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(240, 120)
        Me.Button45.Text = "Button45"
        Me.Button45.Name = "Button45"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(240, 150)
        Me.Button43.Text = "Button43"
        Me.Button43.Name = "Button43"
        '
        'Calibrate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.NumericUpDown14)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button43)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.Name = "Calibrate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
End Class
