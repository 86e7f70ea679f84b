<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 箍筋计算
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(箍筋计算))
        Me.形式 = New System.Windows.Forms.TabControl()
        Me.形式一 = New System.Windows.Forms.TabPage()
        Me.形式二 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GJGS = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.保护层 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TGS = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NG = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WG = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HJ = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.JMCC = New System.Windows.Forms.ComboBox()
        Me.BJ = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.JJ = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.XC = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HC = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BC = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.形式.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        '形式
        '
        Me.形式.Controls.Add(Me.形式一)
        Me.形式.Controls.Add(Me.形式二)
        Me.形式.Location = New System.Drawing.Point(0, 0)
        Me.形式.Multiline = True
        Me.形式.Name = "形式"
        Me.形式.SelectedIndex = 0
        Me.形式.Size = New System.Drawing.Size(270, 300)
        Me.形式.TabIndex = 0
        '
        '形式一
        '
        Me.形式一.BackgroundImage = CType(resources.GetObject("形式一.BackgroundImage"), System.Drawing.Image)
        Me.形式一.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.形式一.Location = New System.Drawing.Point(4, 22)
        Me.形式一.Name = "形式一"
        Me.形式一.Padding = New System.Windows.Forms.Padding(3)
        Me.形式一.Size = New System.Drawing.Size(262, 274)
        Me.形式一.TabIndex = 0
        Me.形式一.Text = "形式一"
        Me.形式一.UseVisualStyleBackColor = True
        '
        '形式二
        '
        Me.形式二.BackgroundImage = CType(resources.GetObject("形式二.BackgroundImage"), System.Drawing.Image)
        Me.形式二.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.形式二.Location = New System.Drawing.Point(4, 22)
        Me.形式二.Name = "形式二"
        Me.形式二.Padding = New System.Windows.Forms.Padding(3)
        Me.形式二.Size = New System.Drawing.Size(262, 274)
        Me.形式二.TabIndex = 1
        Me.形式二.Text = "形式二"
        Me.形式二.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GJGS)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.保护层)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TGS)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.NG)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.WG)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HJ)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.JMCC)
        Me.GroupBox1.Controls.Add(Me.BJ)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.JJ)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(271, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 224)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "数据输入区"
        '
        'GJGS
        '
        Me.GJGS.BackColor = System.Drawing.Color.White
        Me.GJGS.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GJGS.ForeColor = System.Drawing.Color.Magenta
        Me.GJGS.FormattingEnabled = True
        Me.GJGS.Items.AddRange(New Object() {"20", "25", "30", "35", "40", "50", "60", "70"})
        Me.GJGS.Location = New System.Drawing.Point(68, 198)
        Me.GJGS.Name = "GJGS"
        Me.GJGS.Size = New System.Drawing.Size(78, 22)
        Me.GJGS.TabIndex = 18
        Me.GJGS.Text = "25"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 203)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "箍筋个数"
        '
        '保护层
        '
        Me.保护层.BackColor = System.Drawing.Color.White
        Me.保护层.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.保护层.ForeColor = System.Drawing.Color.Magenta
        Me.保护层.FormattingEnabled = True
        Me.保护层.Items.AddRange(New Object() {"15", "20", "25", "30", "35", "40", "50", "60", "70"})
        Me.保护层.Location = New System.Drawing.Point(68, 175)
        Me.保护层.Name = "保护层"
        Me.保护层.Size = New System.Drawing.Size(78, 22)
        Me.保护层.TabIndex = 16
        Me.保护层.Text = "25"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "保 护 层"
        '
        'TGS
        '
        Me.TGS.BackColor = System.Drawing.Color.White
        Me.TGS.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TGS.ForeColor = System.Drawing.Color.Magenta
        Me.TGS.FormattingEnabled = True
        Me.TGS.Items.AddRange(New Object() {"1+2", "1+3", "1+4", "2+1", "2+2", "2+3", "3+1", "3+2", "3+3", "4+1", "4+2", "4+3", "4+4"})
        Me.TGS.Location = New System.Drawing.Point(68, 152)
        Me.TGS.Name = "TGS"
        Me.TGS.Size = New System.Drawing.Size(78, 22)
        Me.TGS.TabIndex = 14
        Me.TGS.Text = "2+2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "套 根 数"
        '
        'NG
        '
        Me.NG.BackColor = System.Drawing.Color.White
        Me.NG.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NG.ForeColor = System.Drawing.Color.Magenta
        Me.NG.FormattingEnabled = True
        Me.NG.Items.AddRange(New Object() {"C10@100", "C12@100", "C14@100", "C16@100", "C18@100", "C20@100"})
        Me.NG.Location = New System.Drawing.Point(68, 129)
        Me.NG.Name = "NG"
        Me.NG.Size = New System.Drawing.Size(78, 22)
        Me.NG.TabIndex = 12
        Me.NG.Text = "C12@100"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "內   箍"
        '
        'WG
        '
        Me.WG.BackColor = System.Drawing.Color.White
        Me.WG.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WG.ForeColor = System.Drawing.Color.Magenta
        Me.WG.FormattingEnabled = True
        Me.WG.Items.AddRange(New Object() {"C10@100", "C12@100", "C14@100", "C16@100", "C18@100", "C20@100", "", "", ""})
        Me.WG.Location = New System.Drawing.Point(68, 106)
        Me.WG.Name = "WG"
        Me.WG.Size = New System.Drawing.Size(78, 22)
        Me.WG.TabIndex = 10
        Me.WG.Text = "C12@100"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "外   箍"
        '
        'HJ
        '
        Me.HJ.BackColor = System.Drawing.Color.White
        Me.HJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HJ.ForeColor = System.Drawing.Color.Magenta
        Me.HJ.FormattingEnabled = True
        Me.HJ.Items.AddRange(New Object() {"2C20", "2C22", "3C22", "4C22", "5C22", "2C25", "3C25", "4C25", "5C25", "2C28", "3C28", "4C28"})
        Me.HJ.Location = New System.Drawing.Point(68, 83)
        Me.HJ.Name = "HJ"
        Me.HJ.Size = New System.Drawing.Size(78, 22)
        Me.HJ.TabIndex = 8
        Me.HJ.Text = "4C25"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "H侧钢筋"
        '
        'JMCC
        '
        Me.JMCC.BackColor = System.Drawing.Color.White
        Me.JMCC.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JMCC.ForeColor = System.Drawing.Color.Magenta
        Me.JMCC.FormattingEnabled = True
        Me.JMCC.Items.AddRange(New Object() {"500*500", "600*600", "700*700", "800*800", "900*900", "1000*1000", "1100*1100", "1000*600", "1000*700"})
        Me.JMCC.Location = New System.Drawing.Point(68, 14)
        Me.JMCC.Name = "JMCC"
        Me.JMCC.Size = New System.Drawing.Size(78, 22)
        Me.JMCC.TabIndex = 6
        Me.JMCC.Text = "1000*1000"
        '
        'BJ
        '
        Me.BJ.BackColor = System.Drawing.Color.White
        Me.BJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BJ.ForeColor = System.Drawing.Color.Magenta
        Me.BJ.FormattingEnabled = True
        Me.BJ.Items.AddRange(New Object() {"2C20", "2C22", "3C22", "4C22", "5C22", "2C25", "3C25", "4C25", "5C25", "2C28", "3C28", "4C28"})
        Me.BJ.Location = New System.Drawing.Point(68, 60)
        Me.BJ.Name = "BJ"
        Me.BJ.Size = New System.Drawing.Size(78, 22)
        Me.BJ.TabIndex = 5
        Me.BJ.Text = "4C25"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "B侧钢筋"
        '
        'JJ
        '
        Me.JJ.BackColor = System.Drawing.Color.White
        Me.JJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JJ.ForeColor = System.Drawing.Color.Magenta
        Me.JJ.FormattingEnabled = True
        Me.JJ.Items.AddRange(New Object() {"4C16", "4C18", "4C20", "4C22", "4C25", "4C28", "4C32", "4C36", "4C40"})
        Me.JJ.Location = New System.Drawing.Point(68, 37)
        Me.JJ.Name = "JJ"
        Me.JJ.Size = New System.Drawing.Size(78, 22)
        Me.JJ.TabIndex = 3
        Me.JJ.Text = "4C25"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "角    筋"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "截面尺寸"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.XC)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.HC)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.BC)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 242)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(150, 82)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "数据显示区"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "斜边尺寸"
        '
        'XC
        '
        Me.XC.BackColor = System.Drawing.Color.MintCream
        Me.XC.ForeColor = System.Drawing.Color.Red
        Me.XC.Location = New System.Drawing.Point(68, 57)
        Me.XC.Name = "XC"
        Me.XC.Size = New System.Drawing.Size(78, 21)
        Me.XC.TabIndex = 4
        Me.XC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "H侧尺寸"
        '
        'HC
        '
        Me.HC.BackColor = System.Drawing.Color.MintCream
        Me.HC.ForeColor = System.Drawing.Color.Red
        Me.HC.Location = New System.Drawing.Point(68, 35)
        Me.HC.Name = "HC"
        Me.HC.Size = New System.Drawing.Size(78, 21)
        Me.HC.TabIndex = 2
        Me.HC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "B侧尺寸"
        '
        'BC
        '
        Me.BC.BackColor = System.Drawing.Color.MintCream
        Me.BC.ForeColor = System.Drawing.Color.Red
        Me.BC.Location = New System.Drawing.Point(68, 13)
        Me.BC.Name = "BC"
        Me.BC.Size = New System.Drawing.Size(78, 21)
        Me.BC.TabIndex = 0
        Me.BC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(1, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "CAD拾取"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(136, 300)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "计算查看"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(204, 300)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 25)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "写入料单"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(68, 300)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(65, 25)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "清除文本"
        Me.Button4.UseVisualStyleBackColor = True
        '
        '箍筋计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 326)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.形式)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(435, 365)
        Me.MinimumSize = New System.Drawing.Size(435, 365)
        Me.Name = "箍筋计算"
        Me.Text = "异形箍筋长度计算"
        Me.TopMost = True
        Me.形式.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 形式 As System.Windows.Forms.TabControl
    Friend WithEvents 形式一 As System.Windows.Forms.TabPage
    Friend WithEvents 形式二 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents JJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 保护层 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TGS As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NG As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WG As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents JMCC As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents XC As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HC As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BC As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GJGS As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
