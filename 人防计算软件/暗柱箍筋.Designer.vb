<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 暗柱箍筋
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.自定义 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.低桩距地高度 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GJSL = New System.Windows.Forms.TextBox()
        Me.附加个数 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.非搭接区个数 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.搭接区个数 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.错开距离 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.搭接长度 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.规范间距 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.钢筋直径 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.系数 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.非搭接区间距 = New System.Windows.Forms.ComboBox()
        Me.锚固 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.楼高 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.自定义)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.低桩距地高度)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.GJSL)
        Me.GroupBox1.Controls.Add(Me.附加个数)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.非搭接区个数)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.搭接区个数)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.错开距离)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.搭接长度)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.规范间距)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.钢筋直径)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.系数)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.非搭接区间距)
        Me.GroupBox1.Controls.Add(Me.锚固)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.楼高)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, -7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 296)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(131, 101)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 12)
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "间  距"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(132, 84)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 12)
        Me.Label34.TabIndex = 76
        Me.Label34.Text = "搭接区"
        '
        '自定义
        '
        Me.自定义.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.自定义.BackColor = System.Drawing.Color.White
        Me.自定义.DropDownWidth = 60
        Me.自定义.Font = New System.Drawing.Font("宋体", 7.5!)
        Me.自定义.ForeColor = System.Drawing.Color.Blue
        Me.自定义.Items.AddRange(New Object() {"80", "90", "100"})
        Me.自定义.Location = New System.Drawing.Point(79, 100)
        Me.自定义.MaxDropDownItems = 12
        Me.自定义.MaximumSize = New System.Drawing.Size(45, 0)
        Me.自定义.MinimumSize = New System.Drawing.Size(45, 0)
        Me.自定义.Name = "自定义"
        Me.自定义.Size = New System.Drawing.Size(45, 18)
        Me.自定义.TabIndex = 75
        Me.自定义.Text = "100"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(4, 99)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton2.TabIndex = 74
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "自定义"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 81)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton1.TabIndex = 73
        Me.RadioButton1.Text = "规  范"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(83, 232)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(91, 14)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "低桩距地高度"
        '
        '低桩距地高度
        '
        Me.低桩距地高度.BackColor = System.Drawing.Color.White
        Me.低桩距地高度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.低桩距地高度.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.低桩距地高度.ForeColor = System.Drawing.Color.Magenta
        Me.低桩距地高度.Location = New System.Drawing.Point(4, 228)
        Me.低桩距地高度.Multiline = True
        Me.低桩距地高度.Name = "低桩距地高度"
        Me.低桩距地高度.Size = New System.Drawing.Size(58, 21)
        Me.低桩距地高度.TabIndex = 63
        Me.低桩距地高度.Text = "500"
        Me.低桩距地高度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(97, 254)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 14)
        Me.Label40.TabIndex = 71
        Me.Label40.Text = "箍筋总数"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(83, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(91, 14)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "附加箍筋个数"
        '
        'GJSL
        '
        Me.GJSL.BackColor = System.Drawing.Color.White
        Me.GJSL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GJSL.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.GJSL.ForeColor = System.Drawing.Color.Magenta
        Me.GJSL.Location = New System.Drawing.Point(4, 250)
        Me.GJSL.Multiline = True
        Me.GJSL.Name = "GJSL"
        Me.GJSL.ReadOnly = True
        Me.GJSL.Size = New System.Drawing.Size(58, 21)
        Me.GJSL.TabIndex = 64
        Me.GJSL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '附加个数
        '
        Me.附加个数.BackColor = System.Drawing.Color.White
        Me.附加个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.附加个数.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.附加个数.ForeColor = System.Drawing.Color.Magenta
        Me.附加个数.Location = New System.Drawing.Point(4, 206)
        Me.附加个数.Multiline = True
        Me.附加个数.Name = "附加个数"
        Me.附加个数.Size = New System.Drawing.Size(58, 21)
        Me.附加个数.TabIndex = 61
        Me.附加个数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(83, 187)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 14)
        Me.Label38.TabIndex = 69
        Me.Label38.Text = "非搭接区个数"
        '
        '非搭接区个数
        '
        Me.非搭接区个数.BackColor = System.Drawing.Color.White
        Me.非搭接区个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.非搭接区个数.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.非搭接区个数.ForeColor = System.Drawing.Color.Magenta
        Me.非搭接区个数.Location = New System.Drawing.Point(4, 184)
        Me.非搭接区个数.Multiline = True
        Me.非搭接区个数.Name = "非搭接区个数"
        Me.非搭接区个数.ReadOnly = True
        Me.非搭接区个数.Size = New System.Drawing.Size(58, 21)
        Me.非搭接区个数.TabIndex = 60
        Me.非搭接区个数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(89, 165)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 14)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "搭接区个数"
        '
        '搭接区个数
        '
        Me.搭接区个数.BackColor = System.Drawing.Color.White
        Me.搭接区个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.搭接区个数.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.搭接区个数.ForeColor = System.Drawing.Color.Magenta
        Me.搭接区个数.Location = New System.Drawing.Point(4, 162)
        Me.搭接区个数.Multiline = True
        Me.搭接区个数.Name = "搭接区个数"
        Me.搭接区个数.ReadOnly = True
        Me.搭接区个数.Size = New System.Drawing.Size(58, 21)
        Me.搭接区个数.TabIndex = 59
        Me.搭接区个数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(82, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(91, 14)
        Me.Label36.TabIndex = 67
        Me.Label36.Text = "接头错开距离"
        '
        '错开距离
        '
        Me.错开距离.BackColor = System.Drawing.Color.White
        Me.错开距离.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.错开距离.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.错开距离.ForeColor = System.Drawing.Color.Magenta
        Me.错开距离.Location = New System.Drawing.Point(4, 140)
        Me.错开距离.Multiline = True
        Me.错开距离.Name = "错开距离"
        Me.错开距离.Size = New System.Drawing.Size(58, 21)
        Me.错开距离.TabIndex = 58
        Me.错开距离.Text = "500"
        Me.错开距离.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(95, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 14)
        Me.Label35.TabIndex = 66
        Me.Label35.Text = "搭接长度"
        '
        '搭接长度
        '
        Me.搭接长度.BackColor = System.Drawing.Color.White
        Me.搭接长度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.搭接长度.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.搭接长度.ForeColor = System.Drawing.Color.Magenta
        Me.搭接长度.Location = New System.Drawing.Point(4, 118)
        Me.搭接长度.Multiline = True
        Me.搭接长度.Name = "搭接长度"
        Me.搭接长度.ReadOnly = True
        Me.搭接长度.Size = New System.Drawing.Size(58, 21)
        Me.搭接长度.TabIndex = 57
        Me.搭接长度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button7
        '
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(3, 271)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(71, 22)
        Me.Button7.TabIndex = 65
        Me.Button7.Text = "计算查看"
        Me.Button7.UseVisualStyleBackColor = True
        '
        '规范间距
        '
        Me.规范间距.BackColor = System.Drawing.Color.White
        Me.规范间距.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.规范间距.Font = New System.Drawing.Font("宋体", 7.5!)
        Me.规范间距.ForeColor = System.Drawing.Color.Magenta
        Me.规范间距.Location = New System.Drawing.Point(79, 81)
        Me.规范间距.Multiline = True
        Me.规范间距.Name = "规范间距"
        Me.规范间距.ReadOnly = True
        Me.规范间距.Size = New System.Drawing.Size(45, 18)
        Me.规范间距.TabIndex = 56
        Me.规范间距.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(73, 65)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 14)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "非搭接区间距"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(146, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 14)
        Me.Label32.TabIndex = 54
        Me.Label32.Text = "直径"
        '
        '钢筋直径
        '
        Me.钢筋直径.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.钢筋直径.BackColor = System.Drawing.Color.White
        Me.钢筋直径.DropDownWidth = 60
        Me.钢筋直径.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.钢筋直径.ForeColor = System.Drawing.Color.Blue
        Me.钢筋直径.Items.AddRange(New Object() {"6", "6.5", "8", "10", "12", "14", "16", "18", "20", "22", "25", "28", "32", "36", "40", "46", "50"})
        Me.钢筋直径.Location = New System.Drawing.Point(98, 39)
        Me.钢筋直径.MaxDropDownItems = 12
        Me.钢筋直径.MaximumSize = New System.Drawing.Size(45, 0)
        Me.钢筋直径.MinimumSize = New System.Drawing.Size(45, 0)
        Me.钢筋直径.Name = "钢筋直径"
        Me.钢筋直径.Size = New System.Drawing.Size(45, 20)
        Me.钢筋直径.TabIndex = 53
        Me.钢筋直径.Text = "14"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(53, 44)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 14)
        Me.Label30.TabIndex = 52
        Me.Label30.Text = "系数"
        '
        '系数
        '
        Me.系数.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.系数.BackColor = System.Drawing.Color.White
        Me.系数.DropDownWidth = 60
        Me.系数.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.系数.ForeColor = System.Drawing.Color.Blue
        Me.系数.Items.AddRange(New Object() {"1.2", "1.4", "1.6"})
        Me.系数.Location = New System.Drawing.Point(4, 40)
        Me.系数.MaxDropDownItems = 12
        Me.系数.MaximumSize = New System.Drawing.Size(45, 0)
        Me.系数.MinimumSize = New System.Drawing.Size(45, 0)
        Me.系数.Name = "系数"
        Me.系数.Size = New System.Drawing.Size(45, 20)
        Me.系数.TabIndex = 51
        Me.系数.Text = "1.4"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(146, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 14)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "锚固"
        '
        '非搭接区间距
        '
        Me.非搭接区间距.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.非搭接区间距.BackColor = System.Drawing.Color.White
        Me.非搭接区间距.DropDownWidth = 60
        Me.非搭接区间距.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.非搭接区间距.ForeColor = System.Drawing.Color.Blue
        Me.非搭接区间距.Items.AddRange(New Object() {"100", "150", "180", "200", "240", "300", "400"})
        Me.非搭接区间距.Location = New System.Drawing.Point(4, 61)
        Me.非搭接区间距.MaxDropDownItems = 12
        Me.非搭接区间距.MaximumSize = New System.Drawing.Size(58, 0)
        Me.非搭接区间距.MinimumSize = New System.Drawing.Size(58, 0)
        Me.非搭接区间距.Name = "非搭接区间距"
        Me.非搭接区间距.Size = New System.Drawing.Size(58, 20)
        Me.非搭接区间距.TabIndex = 55
        Me.非搭接区间距.Text = "200"
        '
        '锚固
        '
        Me.锚固.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.锚固.BackColor = System.Drawing.Color.White
        Me.锚固.DropDownWidth = 60
        Me.锚固.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.锚固.ForeColor = System.Drawing.Color.Blue
        Me.锚固.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45"})
        Me.锚固.Location = New System.Drawing.Point(98, 18)
        Me.锚固.MaxDropDownItems = 12
        Me.锚固.MaximumSize = New System.Drawing.Size(45, 0)
        Me.锚固.MinimumSize = New System.Drawing.Size(45, 0)
        Me.锚固.Name = "锚固"
        Me.锚固.Size = New System.Drawing.Size(45, 20)
        Me.锚固.TabIndex = 49
        Me.锚固.Text = "30"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("楷体", 10.5!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(64, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 14)
        Me.Label28.TabIndex = 48
        Me.Label28.Text = "层高"
        '
        '楼高
        '
        Me.楼高.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.楼高.BackColor = System.Drawing.Color.White
        Me.楼高.DropDownWidth = 60
        Me.楼高.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.楼高.ForeColor = System.Drawing.Color.Blue
        Me.楼高.Items.AddRange(New Object() {"2700", "2800", "2900", "3000", "3200", "3500", "3600", "3700", "3800", "3900", "4000", "4100", "4200", "4500", "5000", "5200", "5700", "6000"})
        Me.楼高.Location = New System.Drawing.Point(4, 19)
        Me.楼高.MaxDropDownItems = 12
        Me.楼高.MaximumSize = New System.Drawing.Size(58, 0)
        Me.楼高.MinimumSize = New System.Drawing.Size(58, 0)
        Me.楼高.Name = "楼高"
        Me.楼高.Size = New System.Drawing.Size(58, 20)
        Me.楼高.TabIndex = 47
        Me.楼高.Text = "3000"
        '
        '暗柱箍筋
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(189, 286)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(205, 325)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(205, 325)
        Me.Name = "暗柱箍筋"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "暗柱箍筋"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Private WithEvents 自定义 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents 低桩距地高度 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents GJSL As System.Windows.Forms.TextBox
    Public WithEvents 附加个数 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents 非搭接区个数 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents 搭接区个数 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents 错开距离 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents 搭接长度 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents 规范间距 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Private WithEvents 钢筋直径 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Private WithEvents 系数 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Private WithEvents 非搭接区间距 As System.Windows.Forms.ComboBox
    Private WithEvents 锚固 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Private WithEvents 楼高 As System.Windows.Forms.ComboBox

End Class
