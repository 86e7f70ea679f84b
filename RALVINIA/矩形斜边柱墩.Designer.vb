<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 矩形斜边柱墩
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
        Dim JTSJ1 As 新料表.简图数据 = New 新料表.简图数据()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(矩形斜边柱墩))
        Dim JTSJ2 As 新料表.简图数据 = New 新料表.简图数据()
        Dim JTSJ3 As 新料表.简图数据 = New 新料表.简图数据()
        Dim JTSJ4 As 新料表.简图数据 = New 新料表.简图数据()
        Dim JTSJ5 As 新料表.简图数据 = New 新料表.简图数据()
        Dim JTSJ6 As 新料表.简图数据 = New 新料表.简图数据()
        Dim JTSJ7 As 新料表.简图数据 = New 新料表.简图数据()
        Me.L1 = New System.Windows.Forms.TextBox()
        Me.HH = New 新料表.MTextBox()
        Me.H = New 新料表.MTextBox()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.YJ = New System.Windows.Forms.ComboBox()
        Me.XJ = New System.Windows.Forms.ComboBox()
        Me.LL2 = New System.Windows.Forms.TextBox()
        Me.LL3 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PD = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.简图库 = New 新料表.简图库(Me.components)
        Me.SuspendLayout()
        '
        'L1
        '
        Me.L1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.L1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Magenta
        Me.L1.Location = New System.Drawing.Point(153, 317)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(73, 16)
        Me.L1.TabIndex = 34
        Me.L1.Text = "3000*4000"
        '
        'HH
        '
        Me.HH.BackColor = System.Drawing.Color.White
        Me.HH.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH.ForeColor = System.Drawing.Color.Fuchsia
        Me.HH.isVertical = True
        Me.HH.Location = New System.Drawing.Point(353, 110)
        Me.HH.MText = "1000"
        Me.HH.Multiline = False
        Me.HH.Name = "HH"
        Me.HH.Size = New System.Drawing.Size(16, 40)
        Me.HH.TabIndex = 33
        '
        'H
        '
        Me.H.BackColor = System.Drawing.Color.White
        Me.H.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H.ForeColor = System.Drawing.Color.Fuchsia
        Me.H.isVertical = True
        Me.H.Location = New System.Drawing.Point(353, 174)
        Me.H.MText = "1000"
        Me.H.Multiline = False
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(16, 40)
        Me.H.TabIndex = 32
        '
        'GJSL
        '
        Me.GJSL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(124, 348)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(38, 22)
        Me.GJSL.TabIndex = 31
        Me.GJSL.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(90, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "数量"
        '
        'GJMC
        '
        Me.GJMC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"ZD1", "ZD2", "ZD3", "ZD4", "ZD5"})
        Me.GJMC.Location = New System.Drawing.Point(37, 348)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(50, 22)
        Me.GJMC.TabIndex = 29
        Me.GJMC.Text = "ZD1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "名称"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Magenta
        Me.Button1.Location = New System.Drawing.Point(323, 347)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "生成料单"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'YJ
        '
        Me.YJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.YJ.FormattingEnabled = True
        Me.YJ.Location = New System.Drawing.Point(190, 281)
        Me.YJ.Name = "YJ"
        Me.YJ.Size = New System.Drawing.Size(73, 22)
        Me.YJ.TabIndex = 26
        Me.YJ.Text = "C25@150"
        '
        'XJ
        '
        Me.XJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.XJ.FormattingEnabled = True
        Me.XJ.Location = New System.Drawing.Point(105, 281)
        Me.XJ.Name = "XJ"
        Me.XJ.Size = New System.Drawing.Size(73, 22)
        Me.XJ.TabIndex = 25
        Me.XJ.Text = "C25@200"
        '
        'LL2
        '
        Me.LL2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LL2.ForeColor = System.Drawing.Color.Magenta
        Me.LL2.Location = New System.Drawing.Point(75, 318)
        Me.LL2.Name = "LL2"
        Me.LL2.Size = New System.Drawing.Size(25, 14)
        Me.LL2.TabIndex = 35
        Me.LL2.Text = "500"
        Me.LL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LL3
        '
        Me.LL3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LL3.ForeColor = System.Drawing.Color.Magenta
        Me.LL3.Location = New System.Drawing.Point(268, 318)
        Me.LL3.Name = "LL3"
        Me.LL3.Size = New System.Drawing.Size(25, 14)
        Me.LL3.TabIndex = 36
        Me.LL3.Text = "500"
        Me.LL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Magenta
        Me.Button2.Location = New System.Drawing.Point(260, 347)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 23)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "计算坡宽"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PD
        '
        Me.PD.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PD.FormattingEnabled = True
        Me.PD.Items.AddRange(New Object() {"45°", "60°"})
        Me.PD.Location = New System.Drawing.Point(205, 348)
        Me.PD.Name = "PD"
        Me.PD.Size = New System.Drawing.Size(51, 22)
        Me.PD.TabIndex = 39
        Me.PD.Text = "45°"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(166, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "角度"
        '
        '简图库
        '
        JTSJ1.数据 = resources.GetString("简图数据1.数据")
        JTSJ2.数据 = resources.GetString("简图数据2.数据")
        JTSJ3.数据 = resources.GetString("简图数据3.数据")
        JTSJ4.数据 = resources.GetString("简图数据4.数据")
        JTSJ5.数据 = resources.GetString("简图数据5.数据")
        JTSJ6.数据 = resources.GetString("简图数据6.数据")
        JTSJ7.数据 = resources.GetString("简图数据7.数据")
        Me.简图库.项.Add(JTSJ1)
        Me.简图库.项.Add(JTSJ2)
        Me.简图库.项.Add(JTSJ3)
        Me.简图库.项.Add(JTSJ4)
        Me.简图库.项.Add(JTSJ5)
        Me.简图库.项.Add(JTSJ6)
        Me.简图库.项.Add(JTSJ7)
        '
        '矩形斜边柱墩
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(394, 371)
        Me.Controls.Add(Me.PD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LL3)
        Me.Controls.Add(Me.LL2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.HH)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.YJ)
        Me.Controls.Add(Me.XJ)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(410, 410)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(410, 410)
        Me.Name = "矩形斜边柱墩"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矩形斜边柱墩计算"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L1 As System.Windows.Forms.TextBox
    Friend WithEvents HH As 新料表.MTextBox
    Friend WithEvents H As 新料表.MTextBox
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents YJ As System.Windows.Forms.ComboBox
    Friend WithEvents XJ As System.Windows.Forms.ComboBox
    Friend WithEvents LL2 As System.Windows.Forms.TextBox
    Friend WithEvents LL3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PD As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 简图库 As 新料表.简图库
End Class
