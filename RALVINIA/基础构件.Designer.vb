<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 基础构件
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基础构件))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.功能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.计算设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基础ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矩形承台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单桩承台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.两桩承台ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基坑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矩形ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矩形斜边ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.柱墩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矩形直边柱墩ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.矩形斜边ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.功能ToolStripMenuItem, Me.基础ToolStripMenuItem, Me.基坑ToolStripMenuItem, Me.柱墩ToolStripMenuItem, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(319, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '功能ToolStripMenuItem
        '
        Me.功能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.计算设置ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.功能ToolStripMenuItem.Image = CType(resources.GetObject("功能ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.功能ToolStripMenuItem.Name = "功能ToolStripMenuItem"
        Me.功能ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.功能ToolStripMenuItem.Text = "功能"
        '
        '计算设置ToolStripMenuItem
        '
        Me.计算设置ToolStripMenuItem.Image = CType(resources.GetObject("计算设置ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.计算设置ToolStripMenuItem.Name = "计算设置ToolStripMenuItem"
        Me.计算设置ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.计算设置ToolStripMenuItem.Text = "计算设置"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Image = CType(resources.GetObject("退出ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '基础ToolStripMenuItem
        '
        Me.基础ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.矩形承台ToolStripMenuItem, Me.单桩承台ToolStripMenuItem, Me.两桩承台ToolStripMenuItem})
        Me.基础ToolStripMenuItem.Image = CType(resources.GetObject("基础ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.基础ToolStripMenuItem.Name = "基础ToolStripMenuItem"
        Me.基础ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.基础ToolStripMenuItem.Text = "基础"
        '
        '矩形承台ToolStripMenuItem
        '
        Me.矩形承台ToolStripMenuItem.Image = CType(resources.GetObject("矩形承台ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.矩形承台ToolStripMenuItem.Name = "矩形承台ToolStripMenuItem"
        Me.矩形承台ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.矩形承台ToolStripMenuItem.Text = "矩形承台"
        '
        '单桩承台ToolStripMenuItem
        '
        Me.单桩承台ToolStripMenuItem.Image = CType(resources.GetObject("单桩承台ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.单桩承台ToolStripMenuItem.Name = "单桩承台ToolStripMenuItem"
        Me.单桩承台ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.单桩承台ToolStripMenuItem.Text = "单桩承台"
        '
        '两桩承台ToolStripMenuItem
        '
        Me.两桩承台ToolStripMenuItem.Image = CType(resources.GetObject("两桩承台ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.两桩承台ToolStripMenuItem.Name = "两桩承台ToolStripMenuItem"
        Me.两桩承台ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.两桩承台ToolStripMenuItem.Text = "两桩承台"
        '
        '基坑ToolStripMenuItem
        '
        Me.基坑ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.矩形ToolStripMenuItem, Me.矩形斜边ToolStripMenuItem})
        Me.基坑ToolStripMenuItem.Image = CType(resources.GetObject("基坑ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.基坑ToolStripMenuItem.Name = "基坑ToolStripMenuItem"
        Me.基坑ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.基坑ToolStripMenuItem.Text = "基坑"
        '
        '矩形ToolStripMenuItem
        '
        Me.矩形ToolStripMenuItem.Image = CType(resources.GetObject("矩形ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.矩形ToolStripMenuItem.Name = "矩形ToolStripMenuItem"
        Me.矩形ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.矩形ToolStripMenuItem.Text = "矩形直边"
        '
        '矩形斜边ToolStripMenuItem
        '
        Me.矩形斜边ToolStripMenuItem.Image = CType(resources.GetObject("矩形斜边ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.矩形斜边ToolStripMenuItem.Name = "矩形斜边ToolStripMenuItem"
        Me.矩形斜边ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.矩形斜边ToolStripMenuItem.Text = "矩形斜边"
        '
        '柱墩ToolStripMenuItem
        '
        Me.柱墩ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.矩形直边柱墩ToolStripMenuItem, Me.矩形斜边ToolStripMenuItem1})
        Me.柱墩ToolStripMenuItem.Image = CType(resources.GetObject("柱墩ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.柱墩ToolStripMenuItem.Name = "柱墩ToolStripMenuItem"
        Me.柱墩ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.柱墩ToolStripMenuItem.Text = "柱墩"
        '
        '矩形直边柱墩ToolStripMenuItem
        '
        Me.矩形直边柱墩ToolStripMenuItem.Name = "矩形直边柱墩ToolStripMenuItem"
        Me.矩形直边柱墩ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.矩形直边柱墩ToolStripMenuItem.Text = "矩形直边"
        '
        '矩形斜边ToolStripMenuItem1
        '
        Me.矩形斜边ToolStripMenuItem1.Name = "矩形斜边ToolStripMenuItem1"
        Me.矩形斜边ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.矩形斜边ToolStripMenuItem1.Text = "矩形斜边"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于软件ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Image = CType(resources.GetObject("帮助ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.帮助ToolStripMenuItem.Text = "帮助"
        '
        '关于软件ToolStripMenuItem
        '
        Me.关于软件ToolStripMenuItem.Image = CType(resources.GetObject("关于软件ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.关于软件ToolStripMenuItem.Name = "关于软件ToolStripMenuItem"
        Me.关于软件ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.关于软件ToolStripMenuItem.Text = "关于软件"
        '
        '基础构件
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(319, 36)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(325, 65)
        Me.MinimumSize = New System.Drawing.Size(325, 65)
        Me.Name = "基础构件"
        Me.Text = "RALVINIA"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 功能ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 计算设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 基础ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矩形承台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 单桩承台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 两桩承台ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 基坑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矩形ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 柱墩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矩形直边柱墩ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矩形斜边ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 矩形斜边ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于软件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
