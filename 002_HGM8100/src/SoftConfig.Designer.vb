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
        Me.Comb_COM = New System.Windows.Forms.ComboBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Comb_COM
        '
        Me.Comb_COM.Location = New System.Drawing.Point(100, 20)
        Me.Comb_COM.Size = New System.Drawing.Size(120, 20)
        Me.Comb_COM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comb_COM.Name = "Comb_COM"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(20, 60)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(20, 90)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'SoftConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Comb_COM)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.Name = "SoftConfig"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Comb_COM As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
End Class
