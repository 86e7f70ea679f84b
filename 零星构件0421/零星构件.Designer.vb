<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 零星构件
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.桩芯ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.收头柱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.放坡独基AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.桩芯ToolStripMenuItem, Me.收头柱ToolStripMenuItem, Me.放坡独基AToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(260, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '桩芯ToolStripMenuItem
        '
        Me.桩芯ToolStripMenuItem.Name = "桩芯ToolStripMenuItem"
        Me.桩芯ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.桩芯ToolStripMenuItem.Text = "桩芯"
        '
        '收头柱ToolStripMenuItem
        '
        Me.收头柱ToolStripMenuItem.Name = "收头柱ToolStripMenuItem"
        Me.收头柱ToolStripMenuItem.Size = New System.Drawing.Size(56, 21)
        Me.收头柱ToolStripMenuItem.Text = "收头柱"
        '
        '放坡独基AToolStripMenuItem
        '
        Me.放坡独基AToolStripMenuItem.Name = "放坡独基AToolStripMenuItem"
        Me.放坡独基AToolStripMenuItem.Size = New System.Drawing.Size(79, 21)
        Me.放坡独基AToolStripMenuItem.Text = "放坡独基A"
        '
        '零星构件
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 36)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "零星构件"
        Me.Text = "零星构件"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 桩芯ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 收头柱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 放坡独基AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
