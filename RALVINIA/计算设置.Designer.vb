<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 计算设置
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.上下保护层 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SF = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.弯钩 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.保护层 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NGKD = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.腰筋弯钩 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.面筋弯钩 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTKJ = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.JGWQ = New System.Windows.Forms.CheckBox()
        Me.MS1 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MGBS = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.JJMG = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SFJS = New System.Windows.Forms.ComboBox()
        Me.QZWZ = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SPJ = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GJCC = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MS2 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(150, 196)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(76, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.上下保护层)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.SF)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.弯钩)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.保护层)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 94)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "公用设置"
        '
        '上下保护层
        '
        Me.上下保护层.FormattingEnabled = True
        Me.上下保护层.Items.AddRange(New Object() {"30+30", "35+35", "40+40", "50+50", "70+70", "100+100"})
        Me.上下保护层.Location = New System.Drawing.Point(67, 30)
        Me.上下保护层.Name = "上下保护层"
        Me.上下保护层.Size = New System.Drawing.Size(59, 20)
        Me.上下保护层.TabIndex = 7
        Me.上下保护层.Text = "50+25"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "上下保护层"
        '
        'SF
        '
        Me.SF.FormattingEnabled = True
        Me.SF.Items.AddRange(New Object() {"是", "否"})
        Me.SF.Location = New System.Drawing.Point(85, 72)
        Me.SF.Name = "SF"
        Me.SF.Size = New System.Drawing.Size(41, 20)
        Me.SF.TabIndex = 5
        Me.SF.Text = "否"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "承台是否减短"
        '
        '弯钩
        '
        Me.弯钩.FormattingEnabled = True
        Me.弯钩.Items.AddRange(New Object() {"0", "10*d", "12*d", "15*d", "100", "150", "200", "250", "300"})
        Me.弯钩.Location = New System.Drawing.Point(61, 51)
        Me.弯钩.Name = "弯钩"
        Me.弯钩.Size = New System.Drawing.Size(65, 20)
        Me.弯钩.TabIndex = 3
        Me.弯钩.Text = "10*d"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "底筋弯折"
        '
        '保护层
        '
        Me.保护层.FormattingEnabled = True
        Me.保护层.Items.AddRange(New Object() {"30+30", "35+35", "40+40", "50+50", "70+70", "100+100"})
        Me.保护层.Location = New System.Drawing.Point(67, 9)
        Me.保护层.Name = "保护层"
        Me.保护层.Size = New System.Drawing.Size(59, 20)
        Me.保护层.TabIndex = 1
        Me.保护层.Text = "50+50"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "侧面保护层"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NGKD)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.腰筋弯钩)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.面筋弯钩)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.DTKJ)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(130, 96)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "两桩承台设置"
        '
        'NGKD
        '
        Me.NGKD.FormattingEnabled = True
        Me.NGKD.Items.AddRange(New Object() {"上筋", "下筋"})
        Me.NGKD.Location = New System.Drawing.Point(68, 74)
        Me.NGKD.Name = "NGKD"
        Me.NGKD.Size = New System.Drawing.Size(55, 20)
        Me.NGKD.TabIndex = 8
        Me.NGKD.Text = "上筋"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "內箍宽度"
        '
        '腰筋弯钩
        '
        Me.腰筋弯钩.FormattingEnabled = True
        Me.腰筋弯钩.Items.AddRange(New Object() {"0", "10*d", "12*d", "15*d", "100", "150", "200", "250", "300"})
        Me.腰筋弯钩.Location = New System.Drawing.Point(68, 53)
        Me.腰筋弯钩.Name = "腰筋弯钩"
        Me.腰筋弯钩.Size = New System.Drawing.Size(55, 20)
        Me.腰筋弯钩.TabIndex = 6
        Me.腰筋弯钩.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "腰筋弯折"
        '
        '面筋弯钩
        '
        Me.面筋弯钩.FormattingEnabled = True
        Me.面筋弯钩.Items.AddRange(New Object() {"0", "10*d", "12*d", "15*d", "100", "150", "200", "250", "300"})
        Me.面筋弯钩.Location = New System.Drawing.Point(68, 32)
        Me.面筋弯钩.Name = "面筋弯钩"
        Me.面筋弯钩.Size = New System.Drawing.Size(55, 20)
        Me.面筋弯钩.TabIndex = 4
        Me.面筋弯钩.Text = "15*d"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "面筋弯折"
        '
        'DTKJ
        '
        Me.DTKJ.FormattingEnabled = True
        Me.DTKJ.Items.AddRange(New Object() {"100", "120", "150"})
        Me.DTKJ.Location = New System.Drawing.Point(68, 10)
        Me.DTKJ.Name = "DTKJ"
        Me.DTKJ.Size = New System.Drawing.Size(55, 20)
        Me.DTKJ.TabIndex = 1
        Me.DTKJ.Text = "100"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "两端扣减"
        '
        'JGWQ
        '
        Me.JGWQ.AutoSize = True
        Me.JGWQ.Location = New System.Drawing.Point(1, 16)
        Me.JGWQ.Name = "JGWQ"
        Me.JGWQ.Size = New System.Drawing.Size(96, 16)
        Me.JGWQ.TabIndex = 11
        Me.JGWQ.Text = "是否隔一弯折"
        Me.JGWQ.UseVisualStyleBackColor = True
        '
        'MS1
        '
        Me.MS1.AutoSize = True
        Me.MS1.Checked = True
        Me.MS1.Location = New System.Drawing.Point(3, 37)
        Me.MS1.Name = "MS1"
        Me.MS1.Size = New System.Drawing.Size(53, 16)
        Me.MS1.TabIndex = 4
        Me.MS1.TabStop = True
        Me.MS1.Text = "模式1"
        Me.MS1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "锚固倍数"
        '
        'MGBS
        '
        Me.MGBS.FormattingEnabled = True
        Me.MGBS.Items.AddRange(New Object() {"25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45"})
        Me.MGBS.Location = New System.Drawing.Point(90, 12)
        Me.MGBS.Name = "MGBS"
        Me.MGBS.Size = New System.Drawing.Size(50, 20)
        Me.MGBS.TabIndex = 2
        Me.MGBS.Text = "29"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "加筋锚固"
        '
        'JJMG
        '
        Me.JJMG.FormattingEnabled = True
        Me.JJMG.Items.AddRange(New Object() {"25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45"})
        Me.JJMG.Location = New System.Drawing.Point(90, 33)
        Me.JJMG.Name = "JJMG"
        Me.JJMG.Size = New System.Drawing.Size(50, 20)
        Me.JJMG.TabIndex = 4
        Me.JJMG.Text = "35"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "加筋计算"
        '
        'SFJS
        '
        Me.SFJS.FormattingEnabled = True
        Me.SFJS.Items.AddRange(New Object() {"是", "否"})
        Me.SFJS.Location = New System.Drawing.Point(90, 54)
        Me.SFJS.Name = "SFJS"
        Me.SFJS.Size = New System.Drawing.Size(50, 20)
        Me.SFJS.TabIndex = 6
        Me.SFJS.Text = "否"
        '
        'QZWZ
        '
        Me.QZWZ.AutoSize = True
        Me.QZWZ.Checked = True
        Me.QZWZ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QZWZ.Location = New System.Drawing.Point(8, 99)
        Me.QZWZ.Name = "QZWZ"
        Me.QZWZ.Size = New System.Drawing.Size(96, 16)
        Me.QZWZ.TabIndex = 7
        Me.QZWZ.Text = "底筋强制弯折"
        Me.QZWZ.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 12)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "水平筋弯折"
        '
        'SPJ
        '
        Me.SPJ.FormattingEnabled = True
        Me.SPJ.Items.AddRange(New Object() {"0", "10*d", "12*d", "15*d", "100", "150", "200", "250", "300"})
        Me.SPJ.Location = New System.Drawing.Point(90, 75)
        Me.SPJ.Name = "SPJ"
        Me.SPJ.Size = New System.Drawing.Size(50, 20)
        Me.SPJ.TabIndex = 10
        Me.SPJ.Text = "15*d"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GJCC)
        Me.GroupBox3.Controls.Add(Me.SPJ)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.QZWZ)
        Me.GroupBox3.Controls.Add(Me.SFJS)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.JJMG)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.MGBS)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(144, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(147, 137)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "基坑柱墩设置"
        '
        'GJCC
        '
        Me.GJCC.AutoSize = True
        Me.GJCC.Location = New System.Drawing.Point(8, 116)
        Me.GJCC.Name = "GJCC"
        Me.GJCC.Size = New System.Drawing.Size(120, 16)
        Me.GJCC.TabIndex = 11
        Me.GJCC.Text = "是否考虑钢筋层次"
        Me.GJCC.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MS2)
        Me.GroupBox4.Controls.Add(Me.JGWQ)
        Me.GroupBox4.Controls.Add(Me.MS1)
        Me.GroupBox4.Location = New System.Drawing.Point(144, 142)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(147, 55)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "隔1弯折"
        '
        'MS2
        '
        Me.MS2.AutoSize = True
        Me.MS2.Location = New System.Drawing.Point(87, 36)
        Me.MS2.Name = "MS2"
        Me.MS2.Size = New System.Drawing.Size(53, 16)
        Me.MS2.TabIndex = 13
        Me.MS2.TabStop = True
        Me.MS2.Text = "模式2"
        Me.MS2.UseVisualStyleBackColor = True
        '
        '计算设置
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 221)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(310, 260)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(310, 260)
        Me.Name = "计算设置"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "计算设置"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 弯钩 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 保护层 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SF As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 面筋弯钩 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTKJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 腰筋弯钩 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents JGWQ As System.Windows.Forms.CheckBox
    Friend WithEvents MS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MGBS As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents JJMG As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SFJS As System.Windows.Forms.ComboBox
    Friend WithEvents QZWZ As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SPJ As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MS2 As System.Windows.Forms.RadioButton
    Friend WithEvents GJCC As System.Windows.Forms.CheckBox
    Friend WithEvents 上下保护层 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NGKD As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
