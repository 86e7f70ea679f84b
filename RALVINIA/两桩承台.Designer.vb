<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 两桩承台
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
Dim 简图数据3 As 新料表.简图数据 = New 新料表.简图数据()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(两桩承台))
Dim 简图数据4 As 新料表.简图数据 = New 新料表.简图数据()
Me.Button1 = New System.Windows.Forms.Button()
Me.Label1 = New System.Windows.Forms.Label()
Me.GJMC = New System.Windows.Forms.ComboBox()
Me.GJSL = New System.Windows.Forms.ComboBox()
Me.Label2 = New System.Windows.Forms.Label()
Me.YL = New 新料表.MTextBox()
Me.XL = New 新料表.MTextBox()
Me.HL = New 新料表.MTextBox()
Me.J4 = New System.Windows.Forms.ComboBox()
Me.J1 = New System.Windows.Forms.ComboBox()
Me.J3 = New System.Windows.Forms.ComboBox()
Me.J2 = New System.Windows.Forms.ComboBox()
Me.J5 = New System.Windows.Forms.ComboBox()
Me.Button2 = New System.Windows.Forms.Button()
Me.Label3 = New System.Windows.Forms.Label()
Me.TGS = New System.Windows.Forms.ComboBox()
Me.简图库 = New 新料表.简图库(Me.components)
Me.SuspendLayout()
'
'Button1
'
Me.Button1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.Button1.ForeColor = System.Drawing.Color.Blue
Me.Button1.Location = New System.Drawing.Point(380, 548)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(75, 23)
Me.Button1.TabIndex = 0
Me.Button1.Text = "生成料单"
Me.Button1.UseVisualStyleBackColor = True
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.Label1.ForeColor = System.Drawing.Color.Blue
Me.Label1.Location = New System.Drawing.Point(2, 553)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(29, 12)
Me.Label1.TabIndex = 1
Me.Label1.Text = "名称"
'
'GJMC
'
Me.GJMC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.GJMC.FormattingEnabled = True
Me.GJMC.Items.AddRange(New Object() {"CT", "CT1", "CT2", "CT3", "CT4", "CT5", "CT6", "CT7", "CT8", "CT9", "CT10"})
Me.GJMC.Location = New System.Drawing.Point(31, 548)
Me.GJMC.Name = "GJMC"
Me.GJMC.Size = New System.Drawing.Size(72, 22)
Me.GJMC.TabIndex = 2
Me.GJMC.Text = "CT1"
'
'GJSL
'
Me.GJSL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.GJSL.FormattingEnabled = True
Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
Me.GJSL.Location = New System.Drawing.Point(142, 548)
Me.GJSL.Name = "GJSL"
Me.GJSL.Size = New System.Drawing.Size(44, 22)
Me.GJSL.TabIndex = 4
Me.GJSL.Text = "1"
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.Label2.ForeColor = System.Drawing.Color.Blue
Me.Label2.Location = New System.Drawing.Point(109, 553)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(29, 12)
Me.Label2.TabIndex = 3
Me.Label2.Text = "数量"
'
'YL
'
Me.YL.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.YL.ForeColor = System.Drawing.Color.Fuchsia
Me.YL.isVertical = True
Me.YL.Location = New System.Drawing.Point(34, 54)
Me.YL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
Me.YL.MText = "1200"
Me.YL.Multiline = False
Me.YL.Name = "YL"
Me.YL.Size = New System.Drawing.Size(18, 44)
Me.YL.TabIndex = 7
'
'XL
'
Me.XL.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.XL.ForeColor = System.Drawing.Color.Fuchsia
Me.XL.isVertical = False
Me.XL.Location = New System.Drawing.Point(209, 150)
Me.XL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
Me.XL.MText = "3000"
Me.XL.Multiline = False
Me.XL.Name = "XL"
Me.XL.Size = New System.Drawing.Size(44, 18)
Me.XL.TabIndex = 8
'
'HL
'
Me.HL.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.HL.ForeColor = System.Drawing.Color.Fuchsia
Me.HL.isVertical = True
Me.HL.Location = New System.Drawing.Point(86, 227)
Me.HL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
Me.HL.MText = "1600"
Me.HL.Multiline = False
Me.HL.Name = "HL"
Me.HL.Size = New System.Drawing.Size(18, 44)
Me.HL.TabIndex = 9
'
'J4
'
Me.J4.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.J4.ForeColor = System.Drawing.Color.Fuchsia
Me.J4.FormattingEnabled = True
Me.J4.Location = New System.Drawing.Point(10, 353)
Me.J4.Name = "J4"
Me.J4.Size = New System.Drawing.Size(75, 23)
Me.J4.TabIndex = 10
Me.J4.Text = "8C18"
'
'J1
'
Me.J1.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.J1.ForeColor = System.Drawing.Color.Fuchsia
Me.J1.FormattingEnabled = True
Me.J1.Location = New System.Drawing.Point(313, 464)
Me.J1.Name = "J1"
Me.J1.Size = New System.Drawing.Size(82, 23)
Me.J1.TabIndex = 11
Me.J1.Text = "C20@150"
'
'J3
'
Me.J3.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.J3.ForeColor = System.Drawing.Color.Fuchsia
Me.J3.FormattingEnabled = True
Me.J3.Location = New System.Drawing.Point(300, 360)
Me.J3.Name = "J3"
Me.J3.Size = New System.Drawing.Size(82, 23)
Me.J3.TabIndex = 12
Me.J3.Text = "C20@150"
'
'J2
'
Me.J2.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.J2.ForeColor = System.Drawing.Color.Fuchsia
Me.J2.FormattingEnabled = True
Me.J2.Location = New System.Drawing.Point(67, 440)
Me.J2.Name = "J2"
Me.J2.Size = New System.Drawing.Size(98, 23)
Me.J2.TabIndex = 13
Me.J2.Text = "C12@150(6)"
'
'J5
'
Me.J5.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.J5.ForeColor = System.Drawing.Color.Fuchsia
Me.J5.FormattingEnabled = True
Me.J5.Location = New System.Drawing.Point(9, 395)
Me.J5.Name = "J5"
Me.J5.Size = New System.Drawing.Size(75, 23)
Me.J5.TabIndex = 14
Me.J5.Text = "A8@400"
'
'Button2
'
Me.Button2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.Button2.ForeColor = System.Drawing.Color.Blue
Me.Button2.Location = New System.Drawing.Point(297, 548)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(75, 23)
Me.Button2.TabIndex = 15
Me.Button2.Text = "拾取数据"
Me.Button2.UseVisualStyleBackColor = True
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.Label3.ForeColor = System.Drawing.Color.Blue
Me.Label3.Location = New System.Drawing.Point(201, 554)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(41, 12)
Me.Label3.TabIndex = 16
Me.Label3.Text = "套根数"
'
'TGS
'
Me.TGS.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
Me.TGS.FormattingEnabled = True
Me.TGS.Items.AddRange(New Object() {"2", "3", "4", "5"})
Me.TGS.Location = New System.Drawing.Point(247, 548)
Me.TGS.Name = "TGS"
Me.TGS.Size = New System.Drawing.Size(34, 22)
Me.TGS.TabIndex = 17
Me.TGS.Text = "2"
'
'简图库
'
简图数据3.数据 = resources.GetString("简图数据3.数据")
简图数据4.数据 = "<简图 高度=""35"" 宽度=""250"" 公式=""A+17.5*d"" 说明=""L"" 数据=""<L(点组 [84 10][161 10])" & _
"(Ltype [1 -1])(Rtype [3 -1])(线宽 1)/><T(位置 [125 19])(内容 150)(对齐 1)(角度 0)(字高 1" & _
"2)(提示 )/>"" />"
Me.简图库.项.Add(简图数据3)
Me.简图库.项.Add(简图数据4)
'
'两桩承台
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
Me.ClientSize = New System.Drawing.Size(454, 571)
Me.Controls.Add(Me.TGS)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.Button2)
Me.Controls.Add(Me.J5)
Me.Controls.Add(Me.J2)
Me.Controls.Add(Me.J3)
Me.Controls.Add(Me.J1)
Me.Controls.Add(Me.J4)
Me.Controls.Add(Me.HL)
Me.Controls.Add(Me.XL)
Me.Controls.Add(Me.YL)
Me.Controls.Add(Me.GJSL)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.GJMC)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.Button1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
Me.MaximizeBox = False
Me.MaximumSize = New System.Drawing.Size(470, 610)
Me.MinimizeBox = False
Me.MinimumSize = New System.Drawing.Size(470, 610)
Me.Name = "两桩承台"
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "两桩承台"
Me.TopMost = True
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents YL As 新料表.MTextBox
    Friend WithEvents XL As 新料表.MTextBox
    Friend WithEvents HL As 新料表.MTextBox
    Friend WithEvents J4 As System.Windows.Forms.ComboBox
    Friend WithEvents J1 As System.Windows.Forms.ComboBox
    Friend WithEvents J3 As System.Windows.Forms.ComboBox
    Friend WithEvents J2 As System.Windows.Forms.ComboBox
    Friend WithEvents J5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TGS As System.Windows.Forms.ComboBox
    Friend WithEvents 简图库 As 新料表.简图库

End Class
