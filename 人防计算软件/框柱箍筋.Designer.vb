<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 框柱箍筋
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.箍筋总数 = New System.Windows.Forms.TextBox
        Me.上加密个数 = New System.Windows.Forms.TextBox
        Me.中部 = New System.Windows.Forms.TextBox
        Me.下加密个数 = New System.Windows.Forms.TextBox
        Me.梁高 = New System.Windows.Forms.ComboBox
        Me.非加密区间距 = New System.Windows.Forms.ComboBox
        Me.加密区间距 = New System.Windows.Forms.ComboBox
        Me.柱长边 = New System.Windows.Forms.ComboBox
        Me.加密规范 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.层高 = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.箍筋总数)
        Me.GroupBox1.Controls.Add(Me.上加密个数)
        Me.GroupBox1.Controls.Add(Me.中部)
        Me.GroupBox1.Controls.Add(Me.下加密个数)
        Me.GroupBox1.Controls.Add(Me.梁高)
        Me.GroupBox1.Controls.Add(Me.非加密区间距)
        Me.GroupBox1.Controls.Add(Me.加密区间距)
        Me.GroupBox1.Controls.Add(Me.柱长边)
        Me.GroupBox1.Controls.Add(Me.加密规范)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.层高)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(2, -7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 290)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(8, 266)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 22)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "计算查看"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(82, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 17)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "箍筋总数"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(90, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "中  部"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(89, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 17)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "上加密"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(89, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 17)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "下加密"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(91, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 17)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "梁  高"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(74, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "非加密间距"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(74, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 17)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "加密区间距"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(87, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 17)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "柱长边"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(81, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "加密规范"
        '
        '箍筋总数
        '
        Me.箍筋总数.BackColor = System.Drawing.Color.White
        Me.箍筋总数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.箍筋总数.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.箍筋总数.ForeColor = System.Drawing.Color.Red
        Me.箍筋总数.Location = New System.Drawing.Point(9, 236)
        Me.箍筋总数.Name = "箍筋总数"
        Me.箍筋总数.ReadOnly = True
        Me.箍筋总数.Size = New System.Drawing.Size(58, 23)
        Me.箍筋总数.TabIndex = 32
        Me.箍筋总数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '上加密个数
        '
        Me.上加密个数.BackColor = System.Drawing.Color.White
        Me.上加密个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.上加密个数.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.上加密个数.ForeColor = System.Drawing.Color.Red
        Me.上加密个数.Location = New System.Drawing.Point(9, 211)
        Me.上加密个数.Name = "上加密个数"
        Me.上加密个数.ReadOnly = True
        Me.上加密个数.Size = New System.Drawing.Size(58, 23)
        Me.上加密个数.TabIndex = 31
        Me.上加密个数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '中部
        '
        Me.中部.BackColor = System.Drawing.Color.White
        Me.中部.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.中部.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.中部.ForeColor = System.Drawing.Color.Red
        Me.中部.Location = New System.Drawing.Point(9, 186)
        Me.中部.Name = "中部"
        Me.中部.ReadOnly = True
        Me.中部.Size = New System.Drawing.Size(58, 23)
        Me.中部.TabIndex = 30
        Me.中部.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '下加密个数
        '
        Me.下加密个数.BackColor = System.Drawing.Color.White
        Me.下加密个数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.下加密个数.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.下加密个数.ForeColor = System.Drawing.Color.Red
        Me.下加密个数.Location = New System.Drawing.Point(9, 161)
        Me.下加密个数.Name = "下加密个数"
        Me.下加密个数.ReadOnly = True
        Me.下加密个数.Size = New System.Drawing.Size(58, 23)
        Me.下加密个数.TabIndex = 29
        Me.下加密个数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '梁高
        '
        Me.梁高.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.梁高.AllowDrop = True
        Me.梁高.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.梁高.BackColor = System.Drawing.Color.White
        Me.梁高.DropDownWidth = 60
        Me.梁高.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.梁高.ForeColor = System.Drawing.Color.Magenta
        Me.梁高.Items.AddRange(New Object() {"0", "400", "500", "600", "700", "800", "900", "1000", "1100", "1200", "1300", "1400", "1500"})
        Me.梁高.Location = New System.Drawing.Point(9, 137)
        Me.梁高.MaxDropDownItems = 12
        Me.梁高.MaximumSize = New System.Drawing.Size(58, 0)
        Me.梁高.MinimumSize = New System.Drawing.Size(58, 0)
        Me.梁高.Name = "梁高"
        Me.梁高.Size = New System.Drawing.Size(58, 22)
        Me.梁高.TabIndex = 28
        Me.梁高.Text = "800"
        '
        '非加密区间距
        '
        Me.非加密区间距.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.非加密区间距.AllowDrop = True
        Me.非加密区间距.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.非加密区间距.BackColor = System.Drawing.Color.White
        Me.非加密区间距.DropDownWidth = 60
        Me.非加密区间距.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.非加密区间距.ForeColor = System.Drawing.Color.Magenta
        Me.非加密区间距.Items.AddRange(New Object() {"100", "150", "180", "200", "240", "300", "400"})
        Me.非加密区间距.Location = New System.Drawing.Point(9, 114)
        Me.非加密区间距.MaxDropDownItems = 12
        Me.非加密区间距.MaximumSize = New System.Drawing.Size(58, 0)
        Me.非加密区间距.MinimumSize = New System.Drawing.Size(58, 0)
        Me.非加密区间距.Name = "非加密区间距"
        Me.非加密区间距.Size = New System.Drawing.Size(58, 22)
        Me.非加密区间距.TabIndex = 27
        Me.非加密区间距.Text = "200"
        '
        '加密区间距
        '
        Me.加密区间距.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.加密区间距.AllowDrop = True
        Me.加密区间距.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.加密区间距.BackColor = System.Drawing.Color.White
        Me.加密区间距.DropDownWidth = 60
        Me.加密区间距.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.加密区间距.ForeColor = System.Drawing.Color.Magenta
        Me.加密区间距.Items.AddRange(New Object() {"50", "75", "90", "100", "110", "120", "150", "180", "200"})
        Me.加密区间距.Location = New System.Drawing.Point(9, 91)
        Me.加密区间距.MaxDropDownItems = 12
        Me.加密区间距.MaximumSize = New System.Drawing.Size(58, 0)
        Me.加密区间距.MinimumSize = New System.Drawing.Size(58, 0)
        Me.加密区间距.Name = "加密区间距"
        Me.加密区间距.Size = New System.Drawing.Size(58, 22)
        Me.加密区间距.TabIndex = 26
        Me.加密区间距.Text = "100"
        '
        '柱长边
        '
        Me.柱长边.AllowDrop = True
        Me.柱长边.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.柱长边.BackColor = System.Drawing.Color.White
        Me.柱长边.DropDownWidth = 60
        Me.柱长边.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.柱长边.ForeColor = System.Drawing.Color.Magenta
        Me.柱长边.Items.AddRange(New Object() {"400", "500", "600", "700", "800", "900", "1000", "1100", "1200", "1300", "1400", "1500"})
        Me.柱长边.Location = New System.Drawing.Point(9, 68)
        Me.柱长边.MaxDropDownItems = 12
        Me.柱长边.MaximumSize = New System.Drawing.Size(58, 0)
        Me.柱长边.MinimumSize = New System.Drawing.Size(58, 0)
        Me.柱长边.Name = "柱长边"
        Me.柱长边.Size = New System.Drawing.Size(58, 22)
        Me.柱长边.TabIndex = 25
        Me.柱长边.Text = "800"
        '
        '加密规范
        '
        Me.加密规范.AllowDrop = True
        Me.加密规范.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.加密规范.BackColor = System.Drawing.Color.White
        Me.加密规范.DropDownWidth = 60
        Me.加密规范.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.加密规范.ForeColor = System.Drawing.Color.Magenta
        Me.加密规范.Items.AddRange(New Object() {"3", "6"})
        Me.加密规范.Location = New System.Drawing.Point(9, 45)
        Me.加密规范.MaxDropDownItems = 12
        Me.加密规范.MaximumSize = New System.Drawing.Size(58, 0)
        Me.加密规范.MinimumSize = New System.Drawing.Size(58, 0)
        Me.加密规范.Name = "加密规范"
        Me.加密规范.Size = New System.Drawing.Size(58, 22)
        Me.加密规范.TabIndex = 24
        Me.加密规范.Text = "3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(92, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "层  高"
        '
        '层高
        '
        Me.层高.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.层高.AllowDrop = True
        Me.层高.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.层高.BackColor = System.Drawing.Color.White
        Me.层高.DropDownWidth = 60
        Me.层高.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.层高.ForeColor = System.Drawing.Color.Magenta
        Me.层高.Items.AddRange(New Object() {"2700", "2800", "2900", "3000", "3200", "3500", "3600", "3700", "3800", "3900", "4000", "4100", "4200", "4500", "5000", "5200", "5700", "6000"})
        Me.层高.Location = New System.Drawing.Point(9, 22)
        Me.层高.MaxDropDownItems = 12
        Me.层高.MaximumSize = New System.Drawing.Size(58, 0)
        Me.层高.MinimumSize = New System.Drawing.Size(58, 0)
        Me.层高.Name = "层高"
        Me.层高.Size = New System.Drawing.Size(58, 22)
        Me.层高.TabIndex = 23
        Me.层高.Text = "3000"
        '
        '框柱箍筋
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(174, 281)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "框柱箍筋"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "框柱箍筋计算"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents 箍筋总数 As System.Windows.Forms.TextBox
    Public WithEvents 上加密个数 As System.Windows.Forms.TextBox
    Public WithEvents 中部 As System.Windows.Forms.TextBox
    Public WithEvents 下加密个数 As System.Windows.Forms.TextBox
    Private WithEvents 梁高 As System.Windows.Forms.ComboBox
    Private WithEvents 非加密区间距 As System.Windows.Forms.ComboBox
    Private WithEvents 加密区间距 As System.Windows.Forms.ComboBox
    Friend WithEvents 柱长边 As System.Windows.Forms.ComboBox
    Friend WithEvents 加密规范 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents 层高 As System.Windows.Forms.ComboBox
End Class
