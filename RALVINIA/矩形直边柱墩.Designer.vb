<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 矩形直边柱墩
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
        Dim 简图数据1 As New 新料表.简图数据()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(矩形直边柱墩))
        Dim 简图数据2 As New 新料表.简图数据()
        Dim 简图数据3 As New 新料表.简图数据()
        Dim 简图数据4 As New 新料表.简图数据()
        Me.SPJ = New System.Windows.Forms.ComboBox()
        Me.XJ = New System.Windows.Forms.ComboBox()
        Me.YJ = New System.Windows.Forms.ComboBox()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.H1 = New 新料表.MTextBox()
        Me.H2 = New 新料表.MTextBox()
        Me.简图库 = New 新料表.简图库(Me.components)
        Me.L1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SFGJ = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'SPJ
        '
        Me.SPJ.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.SPJ.FormattingEnabled = True
        Me.SPJ.Location = New System.Drawing.Point(1, 231)
        Me.SPJ.Name = "SPJ"
        Me.SPJ.Size = New System.Drawing.Size(83, 23)
        Me.SPJ.TabIndex = 1
        Me.SPJ.Text = "C12@200"
        '
        'XJ
        '
        Me.XJ.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.XJ.FormattingEnabled = True
        Me.XJ.Location = New System.Drawing.Point(123, 256)
        Me.XJ.Name = "XJ"
        Me.XJ.Size = New System.Drawing.Size(89, 23)
        Me.XJ.TabIndex = 2
        Me.XJ.Text = "C25@200"
        '
        'YJ
        '
        Me.YJ.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YJ.ForeColor = System.Drawing.Color.Fuchsia
        Me.YJ.FormattingEnabled = True
        Me.YJ.Location = New System.Drawing.Point(286, 256)
        Me.YJ.Name = "YJ"
        Me.YJ.Size = New System.Drawing.Size(86, 23)
        Me.YJ.TabIndex = 3
        Me.YJ.Text = "C25@150"
        '
        'GJSL
        '
        Me.GJSL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(121, 338)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(38, 22)
        Me.GJSL.TabIndex = 19
        Me.GJSL.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 342)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "数量"
        '
        'GJMC
        '
        Me.GJMC.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"ZD1", "ZD2", "ZD3", "ZD4", "ZD5"})
        Me.GJMC.Location = New System.Drawing.Point(34, 338)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(53, 22)
        Me.GJMC.TabIndex = 17
        Me.GJMC.Text = "ZD1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 342)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "名称"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Magenta
        Me.Button1.Location = New System.Drawing.Point(320, 337)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "生成料单"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "水平筋"
        '
        'H1
        '
        Me.H1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H1.ForeColor = System.Drawing.Color.Fuchsia
        Me.H1.isVertical = True
        Me.H1.Location = New System.Drawing.Point(343, 167)
        Me.H1.MText = "1000"
        Me.H1.Multiline = False
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(16, 40)
        Me.H1.TabIndex = 21
        '
        'H2
        '
        Me.H2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H2.ForeColor = System.Drawing.Color.Fuchsia
        Me.H2.isVertical = True
        Me.H2.Location = New System.Drawing.Point(343, 103)
        Me.H2.MText = "1000"
        Me.H2.Multiline = False
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(16, 40)
        Me.H2.TabIndex = 22
        '
        '简图库
        '
        简图数据1.数据 = resources.GetString("简图数据1.数据")
        简图数据2.数据 = resources.GetString("简图数据2.数据")
        简图数据3.数据 = resources.GetString("简图数据3.数据")
        简图数据4.数据 = resources.GetString("简图数据4.数据")
        Me.简图库.项.Add(简图数据1)
        Me.简图库.项.Add(简图数据2)
        Me.简图库.项.Add(简图数据3)
        Me.简图库.项.Add(简图数据4)
        '
        'L1
        '
        Me.L1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.L1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Magenta
        Me.L1.Location = New System.Drawing.Point(149, 294)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(73, 16)
        Me.L1.TabIndex = 23
        Me.L1.Text = "3000*4000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(163, 342)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 14)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "水平筋是否为箍筋"
        '
        'SFGJ
        '
        Me.SFGJ.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SFGJ.FormattingEnabled = True
        Me.SFGJ.Items.AddRange(New Object() {"是", "否"})
        Me.SFGJ.Location = New System.Drawing.Point(281, 338)
        Me.SFGJ.Name = "SFGJ"
        Me.SFGJ.Size = New System.Drawing.Size(38, 22)
        Me.SFGJ.TabIndex = 25
        Me.SFGJ.Text = "否"
        '
        '矩形直边柱墩
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.SFGJ)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.YJ)
        Me.Controls.Add(Me.XJ)
        Me.Controls.Add(Me.SPJ)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 400)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 400)
        Me.Name = "矩形直边柱墩"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矩形直边柱墩计算"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SPJ As System.Windows.Forms.ComboBox
    Friend WithEvents XJ As System.Windows.Forms.ComboBox
    Friend WithEvents YJ As System.Windows.Forms.ComboBox
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents H1 As 新料表.MTextBox
    Friend WithEvents H2 As 新料表.MTextBox
    Friend WithEvents 简图库 As 新料表.简图库
    Friend WithEvents L1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SFGJ As System.Windows.Forms.ComboBox

End Class
