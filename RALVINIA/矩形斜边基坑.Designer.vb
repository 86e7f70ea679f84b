<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 矩形斜边基坑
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(矩形斜边基坑))
        Dim 简图数据2 As 新料表.简图数据 = New 新料表.简图数据()
        Dim 简图数据3 As 新料表.简图数据 = New 新料表.简图数据()
        Me.HH = New System.Windows.Forms.TextBox()
        Me.H = New System.Windows.Forms.TextBox()
        Me.B1 = New System.Windows.Forms.TextBox()
        Me.B2 = New System.Windows.Forms.TextBox()
        Me.B4 = New System.Windows.Forms.TextBox()
        Me.B5 = New System.Windows.Forms.TextBox()
        Me.B3 = New System.Windows.Forms.TextBox()
        Me.H3 = New System.Windows.Forms.TextBox()
        Me.H5 = New System.Windows.Forms.TextBox()
        Me.H4 = New System.Windows.Forms.TextBox()
        Me.H2 = New System.Windows.Forms.TextBox()
        Me.H1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PD = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.J1 = New System.Windows.Forms.ComboBox()
        Me.J2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.J3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.J4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.J5 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.J6 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.简图库 = New 新料表.简图库(Me.components)
        Me.SuspendLayout()
        '
        'HH
        '
        Me.HH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HH.ForeColor = System.Drawing.Color.Magenta
        Me.HH.Location = New System.Drawing.Point(254, 311)
        Me.HH.Name = "HH"
        Me.HH.Size = New System.Drawing.Size(33, 14)
        Me.HH.TabIndex = 0
        Me.HH.Text = "500"
        Me.HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H
        '
        Me.H.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H.ForeColor = System.Drawing.Color.Magenta
        Me.H.Location = New System.Drawing.Point(254, 359)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(33, 14)
        Me.H.TabIndex = 1
        Me.H.Text = "1500"
        Me.H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B1
        '
        Me.B1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B1.ForeColor = System.Drawing.Color.Magenta
        Me.B1.Location = New System.Drawing.Point(52, 401)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(30, 14)
        Me.B1.TabIndex = 2
        Me.B1.Text = "800"
        Me.B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B2
        '
        Me.B2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B2.ForeColor = System.Drawing.Color.Magenta
        Me.B2.Location = New System.Drawing.Point(85, 401)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(25, 14)
        Me.B2.TabIndex = 3
        Me.B2.Text = "500"
        Me.B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B4
        '
        Me.B4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B4.ForeColor = System.Drawing.Color.Magenta
        Me.B4.Location = New System.Drawing.Point(170, 401)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(25, 14)
        Me.B4.TabIndex = 4
        Me.B4.Text = "500"
        Me.B4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B5
        '
        Me.B5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B5.ForeColor = System.Drawing.Color.Magenta
        Me.B5.Location = New System.Drawing.Point(201, 401)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(25, 14)
        Me.B5.TabIndex = 5
        Me.B5.Text = "800"
        Me.B5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3
        '
        Me.B3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.B3.ForeColor = System.Drawing.Color.Magenta
        Me.B3.Location = New System.Drawing.Point(129, 401)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(25, 14)
        Me.B3.TabIndex = 6
        Me.B3.Text = "1500"
        Me.B3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H3
        '
        Me.H3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H3.ForeColor = System.Drawing.Color.Magenta
        Me.H3.Location = New System.Drawing.Point(129, 419)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(25, 14)
        Me.H3.TabIndex = 11
        Me.H3.Text = "1500"
        Me.H3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H5
        '
        Me.H5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H5.ForeColor = System.Drawing.Color.Magenta
        Me.H5.Location = New System.Drawing.Point(201, 419)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(25, 14)
        Me.H5.TabIndex = 10
        Me.H5.Text = "800"
        Me.H5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H4
        '
        Me.H4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H4.ForeColor = System.Drawing.Color.Magenta
        Me.H4.Location = New System.Drawing.Point(170, 419)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(25, 14)
        Me.H4.TabIndex = 9
        Me.H4.Text = "500"
        Me.H4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H2
        '
        Me.H2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H2.ForeColor = System.Drawing.Color.Magenta
        Me.H2.Location = New System.Drawing.Point(85, 419)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(25, 14)
        Me.H2.TabIndex = 8
        Me.H2.Text = "500"
        Me.H2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'H1
        '
        Me.H1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H1.ForeColor = System.Drawing.Color.Magenta
        Me.H1.Location = New System.Drawing.Point(52, 419)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(30, 14)
        Me.H1.TabIndex = 7
        Me.H1.Text = "800"
        Me.H1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(291, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "构件名称"
        '
        'GJMC
        '
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"JK1", "JK2", "JK3", "JK4", "JK5", "JK6", "JK7", "JK8", "JK9", "JK10"})
        Me.GJMC.Location = New System.Drawing.Point(352, 5)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(58, 20)
        Me.GJMC.TabIndex = 13
        Me.GJMC.Text = "JK1"
        '
        'GJSL
        '
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(352, 33)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(58, 20)
        Me.GJSL.TabIndex = 15
        Me.GJSL.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(291, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "构件数量"
        '
        'PD
        '
        Me.PD.FormattingEnabled = True
        Me.PD.Items.AddRange(New Object() {"45°", "60°"})
        Me.PD.Location = New System.Drawing.Point(352, 62)
        Me.PD.Name = "PD"
        Me.PD.Size = New System.Drawing.Size(58, 20)
        Me.PD.TabIndex = 17
        Me.PD.Text = "60°"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(291, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "构件坡度"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(292, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "①配筋"
        '
        'J1
        '
        Me.J1.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J1.ForeColor = System.Drawing.Color.Magenta
        Me.J1.FormattingEnabled = True
        Me.J1.Location = New System.Drawing.Point(331, 93)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(79, 22)
        Me.J1.TabIndex = 19
        Me.J1.Text = "C20@150"
        '
        'J2
        '
        Me.J2.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J2.ForeColor = System.Drawing.Color.Magenta
        Me.J2.FormattingEnabled = True
        Me.J2.Location = New System.Drawing.Point(331, 125)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(79, 22)
        Me.J2.TabIndex = 21
        Me.J2.Text = "C20@150"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(292, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "②配筋"
        '
        'J3
        '
        Me.J3.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J3.ForeColor = System.Drawing.Color.Magenta
        Me.J3.FormattingEnabled = True
        Me.J3.Location = New System.Drawing.Point(331, 156)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(79, 22)
        Me.J3.TabIndex = 23
        Me.J3.Text = "C20@150"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(292, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "③配筋"
        '
        'J4
        '
        Me.J4.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J4.ForeColor = System.Drawing.Color.Magenta
        Me.J4.FormattingEnabled = True
        Me.J4.Location = New System.Drawing.Point(331, 189)
        Me.J4.Name = "J4"
        Me.J4.Size = New System.Drawing.Size(79, 22)
        Me.J4.TabIndex = 25
        Me.J4.Text = "C20@150"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(292, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "④配筋"
        '
        'J5
        '
        Me.J5.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J5.ForeColor = System.Drawing.Color.Magenta
        Me.J5.FormattingEnabled = True
        Me.J5.Location = New System.Drawing.Point(331, 221)
        Me.J5.Name = "J5"
        Me.J5.Size = New System.Drawing.Size(79, 22)
        Me.J5.TabIndex = 27
        Me.J5.Text = "C20@150"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(292, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "⑤配筋"
        '
        'J6
        '
        Me.J6.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J6.ForeColor = System.Drawing.Color.Magenta
        Me.J6.FormattingEnabled = True
        Me.J6.Location = New System.Drawing.Point(331, 253)
        Me.J6.Name = "J6"
        Me.J6.Size = New System.Drawing.Size(79, 22)
        Me.J6.TabIndex = 29
        Me.J6.Text = "C20@150"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(292, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "⑥配筋"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button1.Location = New System.Drawing.Point(288, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 23)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "计算坡宽"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button2.Location = New System.Drawing.Point(351, 418)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 23)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "生成料表"
        Me.Button2.UseVisualStyleBackColor = True
        '
        '简图库
        '
        简图数据1.数据 = resources.GetString("简图数据1.数据")
        简图数据2.数据 = resources.GetString("简图数据2.数据")
        简图数据3.数据 = resources.GetString("简图数据3.数据")
        Me.简图库.项.Add(简图数据1)
        Me.简图库.项.Add(简图数据2)
        Me.简图库.项.Add(简图数据3)
        '
        '矩形斜边基坑
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(414, 441)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.J6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.J5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.J4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H5)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.B5)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.HH)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(430, 480)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(430, 480)
        Me.Name = "矩形斜边基坑"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矩形斜边基坑计算"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HH As System.Windows.Forms.TextBox
    Friend WithEvents H As System.Windows.Forms.TextBox
    Friend WithEvents B1 As System.Windows.Forms.TextBox
    Friend WithEvents B2 As System.Windows.Forms.TextBox
    Friend WithEvents B4 As System.Windows.Forms.TextBox
    Friend WithEvents B5 As System.Windows.Forms.TextBox
    Friend WithEvents B3 As System.Windows.Forms.TextBox
    Friend WithEvents H3 As System.Windows.Forms.TextBox
    Friend WithEvents H5 As System.Windows.Forms.TextBox
    Friend WithEvents H4 As System.Windows.Forms.TextBox
    Friend WithEvents H2 As System.Windows.Forms.TextBox
    Friend WithEvents H1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PD As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents J1 As System.Windows.Forms.ComboBox
    Friend WithEvents J2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents J3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents J4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents J5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents J6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents 简图库 As 新料表.简图库
End Class
