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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox1.Text = "市电"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(10, 120)
        Me.GroupBox10.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox10.Text = "GroupBox10"
        Me.GroupBox10.Name = "GroupBox10"
        '
        'ELEMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.Name = "ELEMonitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
End Class
