<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Monitor2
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
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(10, 10)
        Me.Label123.AutoSize = True
        Me.Label123.Text = "Label123"
        Me.Label123.Name = "Label123"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(10, 40)
        Me.Label138.AutoSize = True
        Me.Label138.Text = "Label138"
        Me.Label138.Name = "Label138"
        '
        'Monitor2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label138)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.Name = "Monitor2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
End Class
