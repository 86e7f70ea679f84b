<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 矩形直边基坑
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
        Dim 简图数据1 As 新料表.简图数据 = New 新料表.简图数据()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(矩形直边基坑))
        Me.H3 = New 新料表.MTextBox()
        Me.H2 = New 新料表.MTextBox()
        Me.H1 = New 新料表.MTextBox()
        Me.L1 = New 新料表.MTextBox()
        Me.L2 = New 新料表.MTextBox()
        Me.L3 = New 新料表.MTextBox()
        Me.J3 = New 新料表.MTextBox()
        Me.J2 = New 新料表.MTextBox()
        Me.J1 = New 新料表.MTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.简图库 = New 新料表.简图库(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'H3
        '
        Me.H3.BackColor = System.Drawing.Color.White
        Me.H3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H3.ForeColor = System.Drawing.Color.Magenta
        Me.H3.isVertical = True
        Me.H3.Location = New System.Drawing.Point(338, 27)
        Me.H3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.H3.MText = "500"
        Me.H3.Multiline = False
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(18, 35)
        Me.H3.TabIndex = 1
        '
        'H2
        '
        Me.H2.BackColor = System.Drawing.Color.White
        Me.H2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H2.ForeColor = System.Drawing.Color.Magenta
        Me.H2.isVertical = True
        Me.H2.Location = New System.Drawing.Point(338, 93)
        Me.H2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.H2.MText = "1200"
        Me.H2.Multiline = False
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(18, 44)
        Me.H2.TabIndex = 2
        '
        'H1
        '
        Me.H1.BackColor = System.Drawing.Color.White
        Me.H1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H1.ForeColor = System.Drawing.Color.Magenta
        Me.H1.isVertical = True
        Me.H1.Location = New System.Drawing.Point(338, 163)
        Me.H1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.H1.MText = "500"
        Me.H1.Multiline = False
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(18, 35)
        Me.H1.TabIndex = 3
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Magenta
        Me.L1.isVertical = False
        Me.L1.Location = New System.Drawing.Point(74, 225)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.L1.MText = "500"
        Me.L1.Multiline = False
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(35, 18)
        Me.L1.TabIndex = 4
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Magenta
        Me.L2.isVertical = False
        Me.L2.Location = New System.Drawing.Point(125, 225)
        Me.L2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.L2.MText = "1200*1500"
        Me.L2.Multiline = False
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(89, 18)
        Me.L2.TabIndex = 5
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.White
        Me.L3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Magenta
        Me.L3.isVertical = False
        Me.L3.Location = New System.Drawing.Point(226, 225)
        Me.L3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.L3.MText = "500"
        Me.L3.Multiline = False
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(35, 18)
        Me.L3.TabIndex = 6
        '
        'J3
        '
        Me.J3.BackColor = System.Drawing.Color.White
        Me.J3.Font = New System.Drawing.Font("GJFH", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J3.ForeColor = System.Drawing.Color.Magenta
        Me.J3.isVertical = False
        Me.J3.Location = New System.Drawing.Point(123, 13)
        Me.J3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.J3.MText = "3C20"
        Me.J3.Multiline = False
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(49, 20)
        Me.J3.TabIndex = 7
        '
        'J2
        '
        Me.J2.BackColor = System.Drawing.Color.White
        Me.J2.Font = New System.Drawing.Font("GJFH", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2.ForeColor = System.Drawing.Color.Magenta
        Me.J2.isVertical = False
        Me.J2.Location = New System.Drawing.Point(129, 114)
        Me.J2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.J2.MText = "C16@150"
        Me.J2.Multiline = False
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(83, 20)
        Me.J2.TabIndex = 8
        '
        'J1
        '
        Me.J1.BackColor = System.Drawing.Color.White
        Me.J1.Font = New System.Drawing.Font("GJFH", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1.ForeColor = System.Drawing.Color.Magenta
        Me.J1.isVertical = True
        Me.J1.Location = New System.Drawing.Point(177, 27)
        Me.J1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.J1.MText = "C16@150"
        Me.J1.Multiline = False
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(20, 83)
        Me.J1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(308, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "生成料单"
        Me.Button1.UseVisualStyleBackColor = False
        '
        '简图数据1
        '
        简图数据1.数据 = resources.GetString("简图数据1.数据")
        Me.简图库.项.Add(简图数据1)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 262)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "构件名称"
        '
        'GJMC
        '
        Me.GJMC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"JK", "JK1", "JK2", "JK3", "JK4", "JK5", "JK6", "JK7", "JK8", "JK9", "JK10"})
        Me.GJMC.Location = New System.Drawing.Point(64, 258)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(50, 22)
        Me.GJMC.TabIndex = 12
        Me.GJMC.Text = "JK1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(117, 261)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "构件数量"
        '
        'GJSL
        '
        Me.GJSL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(183, 257)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(38, 22)
        Me.GJSL.TabIndex = 14
        Me.GJSL.Text = "1"
        '
        '矩形直边基坑
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(384, 281)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 320)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 320)
        Me.Name = "矩形直边基坑"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矩形直边基坑计算"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents H3 As 新料表.MTextBox
    Friend WithEvents H1 As 新料表.MTextBox
    Friend WithEvents L1 As 新料表.MTextBox
    Friend WithEvents L2 As 新料表.MTextBox
    Friend WithEvents L3 As 新料表.MTextBox
    Friend WithEvents J3 As 新料表.MTextBox
    Friend WithEvents J2 As 新料表.MTextBox
    Friend WithEvents J1 As 新料表.MTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 简图库 As 新料表.简图库
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents H2 As 新料表.MTextBox

End Class
