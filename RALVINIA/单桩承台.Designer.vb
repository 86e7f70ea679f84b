<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 单桩承台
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
        Me.components = New System.ComponentModel.Container()
        Dim 简图数据1 As New 新料表.简图数据
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(单桩承台))
        Me.SPJZN = New System.Windows.Forms.CheckBox()
        Me.YL = New 新料表.MTextBox()
        Me.XL = New 新料表.MTextBox()
        Me.HL = New 新料表.MTextBox()
        Me.H1 = New 新料表.MTextBox()
        Me.XJ = New System.Windows.Forms.ComboBox()
        Me.HJ = New System.Windows.Forms.ComboBox()
        Me.YJ = New System.Windows.Forms.ComboBox()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.简图库 = New 新料表.简图库(Me.components)
        Me.SuspendLayout()
        '
        'SPJZN
        '
        Me.SPJZN.AutoSize = True
        Me.SPJZN.Checked = True
        Me.SPJZN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SPJZN.Location = New System.Drawing.Point(106, 244)
        Me.SPJZN.Name = "SPJZN"
        Me.SPJZN.Size = New System.Drawing.Size(84, 16)
        Me.SPJZN.TabIndex = 0
        Me.SPJZN.Text = "水平筋在内"
        Me.SPJZN.UseVisualStyleBackColor = True
        '
        'YL
        '
        Me.YL.BackColor = System.Drawing.Color.White
        Me.YL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YL.ForeColor = System.Drawing.Color.Fuchsia
        Me.YL.isVertical = True
        Me.YL.Location = New System.Drawing.Point(24, 57)
        Me.YL.MText = "1000"
        Me.YL.Multiline = False
        Me.YL.Name = "YL"
        Me.YL.Size = New System.Drawing.Size(16, 40)
        Me.YL.TabIndex = 1
        '
        'XL
        '
        Me.XL.BackColor = System.Drawing.Color.White
        Me.XL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.XL.ForeColor = System.Drawing.Color.Fuchsia
        Me.XL.isVertical = False
        Me.XL.Location = New System.Drawing.Point(131, 156)
        Me.XL.MText = "1000"
        Me.XL.Multiline = False
        Me.XL.Name = "XL"
        Me.XL.Size = New System.Drawing.Size(40, 16)
        Me.XL.TabIndex = 2
        '
        'HL
        '
        Me.HL.BackColor = System.Drawing.Color.White
        Me.HL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HL.ForeColor = System.Drawing.Color.Fuchsia
        Me.HL.isVertical = True
        Me.HL.Location = New System.Drawing.Point(24, 257)
        Me.HL.MText = "1000"
        Me.HL.Multiline = False
        Me.HL.Name = "HL"
        Me.HL.Size = New System.Drawing.Size(16, 40)
        Me.HL.TabIndex = 3
        '
        'H1
        '
        Me.H1.BackColor = System.Drawing.Color.White
        Me.H1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H1.ForeColor = System.Drawing.Color.Fuchsia
        Me.H1.isVertical = False
        Me.H1.Location = New System.Drawing.Point(44, 324)
        Me.H1.MText = "100"
        Me.H1.Multiline = False
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(32, 16)
        Me.H1.TabIndex = 4
        '
        'XJ
        '
        Me.XJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.XJ.FormattingEnabled = True
        Me.XJ.Items.AddRange(New Object() {"C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.XJ.Location = New System.Drawing.Point(211, 225)
        Me.XJ.Name = "XJ"
        Me.XJ.Size = New System.Drawing.Size(75, 22)
        Me.XJ.TabIndex = 9
        Me.XJ.Text = "C12@150"
        '
        'HJ
        '
        Me.HJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.HJ.FormattingEnabled = True
        Me.HJ.Items.AddRange(New Object() {"C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.HJ.Location = New System.Drawing.Point(211, 275)
        Me.HJ.Name = "HJ"
        Me.HJ.Size = New System.Drawing.Size(75, 22)
        Me.HJ.TabIndex = 10
        Me.HJ.Text = "C12@150"
        '
        'YJ
        '
        Me.YJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.YJ.FormattingEnabled = True
        Me.YJ.Items.AddRange(New Object() {"C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.YJ.Location = New System.Drawing.Point(211, 318)
        Me.YJ.Name = "YJ"
        Me.YJ.Size = New System.Drawing.Size(75, 22)
        Me.YJ.TabIndex = 11
        Me.YJ.Text = "C12@150"
        '
        'GJSL
        '
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(140, 399)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(40, 20)
        Me.GJSL.TabIndex = 15
        Me.GJSL.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(108, 403)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "件数"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(1, 403)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "名称"
        '
        'GJMC
        '
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"CT1", "CT2", "CT3", "CT4", "CT5"})
        Me.GJMC.Location = New System.Drawing.Point(31, 399)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(71, 20)
        Me.GJMC.TabIndex = 12
        Me.GJMC.Text = "CT1"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Magenta
        Me.Button1.Location = New System.Drawing.Point(217, 397)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "生成料单"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '简图库
        '
        简图数据1.数据 = resources.GetString("简图数据1.数据")
        Me.简图库.项.Add(简图数据1)
        '
        '单桩承台
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(289, 421)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.YJ)
        Me.Controls.Add(Me.HJ)
        Me.Controls.Add(Me.XJ)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.HL)
        Me.Controls.Add(Me.XL)
        Me.Controls.Add(Me.YL)
        Me.Controls.Add(Me.SPJZN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "单桩承台"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "单桩承台"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SPJZN As System.Windows.Forms.CheckBox
    Friend WithEvents YL As 新料表.MTextBox
    Friend WithEvents XL As 新料表.MTextBox
    Friend WithEvents HL As 新料表.MTextBox
    Friend WithEvents H1 As 新料表.MTextBox
    Friend WithEvents XJ As System.Windows.Forms.ComboBox
    Friend WithEvents HJ As System.Windows.Forms.ComboBox
    Friend WithEvents YJ As System.Windows.Forms.ComboBox
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 简图库 As 新料表.简图库
End Class
