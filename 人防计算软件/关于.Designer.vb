<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 关于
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
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents 版本号 As System.Windows.Forms.Label
    Friend WithEvents 技术支持 As System.Windows.Forms.Label
    Friend WithEvents 说明 As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents 版权 As System.Windows.Forms.Label

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。 
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(关于))
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.版本号 = New System.Windows.Forms.Label()
        Me.版权 = New System.Windows.Forms.Label()
        Me.技术支持 = New System.Windows.Forms.Label()
        Me.说明 = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TableLayoutPanel.Controls.Add(Me.LabelProductName, 1, 0)
        Me.TableLayoutPanel.Controls.Add(Me.版本号, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.版权, 1, 2)
        Me.TableLayoutPanel.Controls.Add(Me.技术支持, 1, 3)
        Me.TableLayoutPanel.Controls.Add(Me.说明, 1, 4)
        Me.TableLayoutPanel.Controls.Add(Me.OKButton, 1, 5)
        Me.TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TableLayoutPanel.Location = New System.Drawing.Point(9, 8)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 6
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(396, 239)
        Me.TableLayoutPanel.TabIndex = 0
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TableLayoutPanel.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(124, 233)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'LabelProductName
        '
        Me.LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelProductName.Location = New System.Drawing.Point(136, 0)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 16)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(257, 16)
        Me.LabelProductName.TabIndex = 0
        Me.LabelProductName.Text = "简用人防计算工具"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '版本号
        '
        Me.版本号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.版本号.Location = New System.Drawing.Point(136, 23)
        Me.版本号.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.版本号.MaximumSize = New System.Drawing.Size(0, 16)
        Me.版本号.Name = "版本号"
        Me.版本号.Size = New System.Drawing.Size(257, 16)
        Me.版本号.TabIndex = 0
        Me.版本号.Tag = ""
        Me.版本号.Text = "版本号"
        Me.版本号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '版权
        '
        Me.版权.Dock = System.Windows.Forms.DockStyle.Fill
        Me.版权.Location = New System.Drawing.Point(136, 46)
        Me.版权.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.版权.MaximumSize = New System.Drawing.Size(0, 16)
        Me.版权.Name = "版权"
        Me.版权.Size = New System.Drawing.Size(257, 16)
        Me.版权.TabIndex = 0
        Me.版权.Text = "版权"
        Me.版权.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '技术支持
        '
        Me.技术支持.Dock = System.Windows.Forms.DockStyle.Fill
        Me.技术支持.Location = New System.Drawing.Point(136, 69)
        Me.技术支持.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.技术支持.MaximumSize = New System.Drawing.Size(0, 16)
        Me.技术支持.Name = "技术支持"
        Me.技术支持.Size = New System.Drawing.Size(257, 16)
        Me.技术支持.TabIndex = 0
        Me.技术支持.Text = "技术支持"
        Me.技术支持.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '说明
        '
        Me.说明.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.说明.ForeColor = System.Drawing.Color.Black
        Me.说明.Location = New System.Drawing.Point(136, 95)
        Me.说明.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.说明.Multiline = True
        Me.说明.Name = "说明"
        Me.说明.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.说明.Size = New System.Drawing.Size(257, 113)
        Me.说明.TabIndex = 0
        Me.说明.TabStop = False
        Me.说明.Text = "说明：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.本小工具需结合E-JIN钢筋翻样软件使用。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.在使用过程中如发现问题请及时反馈，方" & _
        "便我们及时修改错误。QQ群：123456789 。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(318, 215)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 21)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "确定(&O)"
        '
        '关于
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(414, 255)
        Me.Controls.Add(Me.TableLayoutPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "关于"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "简用人防计算小工具"
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
