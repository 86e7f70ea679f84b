<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 放坡独基A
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(放坡独基A))
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.FPDJ生成料表 = New System.Windows.Forms.Button
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.拾取放坡独基数据 = New System.Windows.Forms.Button
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox34.Location = New System.Drawing.Point(489, 151)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(50, 26)
        Me.TextBox34.TabIndex = 88
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label41.Location = New System.Drawing.Point(411, 154)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 16)
        Me.Label41.TabIndex = 87
        Me.Label41.Text = "底边扣减"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox17.Location = New System.Drawing.Point(489, 123)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(50, 26)
        Me.TextBox17.TabIndex = 86
        Me.TextBox17.Text = "40"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label38.Location = New System.Drawing.Point(411, 126)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 16)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "板底扣减"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox16.Location = New System.Drawing.Point(489, 401)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(70, 26)
        Me.TextBox16.TabIndex = 84
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(411, 404)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 23)
        Me.Label37.TabIndex = 83
        Me.Label37.Text = "强制弯钩"
        '
        'FPDJ生成料表
        '
        Me.FPDJ生成料表.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold)
        Me.FPDJ生成料表.ForeColor = System.Drawing.Color.Blue
        Me.FPDJ生成料表.Location = New System.Drawing.Point(464, 596)
        Me.FPDJ生成料表.Name = "FPDJ生成料表"
        Me.FPDJ生成料表.Size = New System.Drawing.Size(142, 41)
        Me.FPDJ生成料表.TabIndex = 82
        Me.FPDJ生成料表.Text = "生成料表"
        Me.FPDJ生成料表.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox4.ForeColor = System.Drawing.Color.DarkMagenta
        Me.ComboBox4.Items.AddRange(New Object() {"不减短", "减短10%"})
        Me.ComboBox4.Location = New System.Drawing.Point(489, 434)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(69, 22)
        Me.ComboBox4.TabIndex = 81
        Me.ComboBox4.Text = "不减短"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label36.ForeColor = System.Drawing.Color.Magenta
        Me.Label36.Location = New System.Drawing.Point(411, 437)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 16)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "是否减短"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label35.Location = New System.Drawing.Point(534, 376)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 16)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "度"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"45", "60"})
        Me.ComboBox3.Location = New System.Drawing.Point(489, 372)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(43, 20)
        Me.ComboBox3.TabIndex = 78
        Me.ComboBox3.Text = "45"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(411, 376)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 16)
        Me.Label34.TabIndex = 77
        Me.Label34.Text = "角   度"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Location = New System.Drawing.Point(545, 129)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox6.TabIndex = 76
        Me.CheckBox6.Text = "底筋交错布置"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(545, 102)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox4.TabIndex = 74
        Me.CheckBox4.Text = "水平筋形式"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(545, 75)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox3.TabIndex = 73
        Me.CheckBox3.Text = "斜壁坑筋形式"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox33.Location = New System.Drawing.Point(489, 325)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(70, 26)
        Me.TextBox33.TabIndex = 71
        Me.TextBox33.Text = "C12@200"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(411, 328)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 16)
        Me.Label32.TabIndex = 70
        Me.Label32.Text = "④配筋Y"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox32.Location = New System.Drawing.Point(489, 296)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(70, 26)
        Me.TextBox32.TabIndex = 69
        Me.TextBox32.Text = "C18@200"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(411, 299)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 16)
        Me.Label31.TabIndex = 68
        Me.Label31.Text = "③配筋Y"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox31.Location = New System.Drawing.Point(489, 266)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(70, 26)
        Me.TextBox31.TabIndex = 67
        Me.TextBox31.Text = "C12@200"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(411, 269)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 16)
        Me.Label30.TabIndex = 66
        Me.Label30.Text = "②配筋X"
        '
        '拾取放坡独基数据
        '
        Me.拾取放坡独基数据.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold)
        Me.拾取放坡独基数据.ForeColor = System.Drawing.Color.Blue
        Me.拾取放坡独基数据.Location = New System.Drawing.Point(464, 542)
        Me.拾取放坡独基数据.Name = "拾取放坡独基数据"
        Me.拾取放坡独基数据.Size = New System.Drawing.Size(142, 47)
        Me.拾取放坡独基数据.TabIndex = 65
        Me.拾取放坡独基数据.Text = "拾取数据"
        Me.拾取放坡独基数据.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox30.Location = New System.Drawing.Point(489, 237)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(70, 26)
        Me.TextBox30.TabIndex = 64
        Me.TextBox30.Text = "C16@200"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(411, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 16)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "①配筋X"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox29.Location = New System.Drawing.Point(489, 179)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(50, 26)
        Me.TextBox29.TabIndex = 62
        Me.TextBox29.Text = "35"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label28.Location = New System.Drawing.Point(411, 182)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 16)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "锚固长度"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox28.Location = New System.Drawing.Point(489, 96)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(50, 26)
        Me.TextBox28.TabIndex = 60
        Me.TextBox28.Text = "60"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label27.Location = New System.Drawing.Point(411, 99)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "板面扣减"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox27.Location = New System.Drawing.Point(489, 69)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(50, 26)
        Me.TextBox27.TabIndex = 58
        Me.TextBox27.Text = "1"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(411, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "构件数量"
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox26.Location = New System.Drawing.Point(538, 21)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 30)
        Me.TextBox26.TabIndex = 56
        Me.TextBox26.Text = "DJ"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(439, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 20)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "构件名称"
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox25.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox25.Location = New System.Drawing.Point(351, 446)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(43, 19)
        Me.TextBox25.TabIndex = 54
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "300"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox24.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox24.Location = New System.Drawing.Point(350, 511)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(43, 19)
        Me.TextBox24.TabIndex = 53
        Me.TextBox24.Text = "1000"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox23.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox23.Location = New System.Drawing.Point(282, 596)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(43, 19)
        Me.TextBox23.TabIndex = 52
        Me.TextBox23.Text = "1000"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox22.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox22.Location = New System.Drawing.Point(282, 571)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(43, 19)
        Me.TextBox22.TabIndex = 51
        Me.TextBox22.Text = "1000"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox19.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox19.Location = New System.Drawing.Point(179, 596)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(43, 19)
        Me.TextBox19.TabIndex = 50
        Me.TextBox19.Text = "2000"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox18.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox18.Location = New System.Drawing.Point(179, 571)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(43, 19)
        Me.TextBox18.TabIndex = 49
        Me.TextBox18.Text = "2000"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox15.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox15.Location = New System.Drawing.Point(71, 596)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(43, 19)
        Me.TextBox15.TabIndex = 48
        Me.TextBox15.Text = "1000"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TextBox14.ForeColor = System.Drawing.Color.Fuchsia
        Me.TextBox14.Location = New System.Drawing.Point(71, 570)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(43, 19)
        Me.TextBox14.TabIndex = 47
        Me.TextBox14.Text = "1000"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '放坡独基A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(650, 668)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.FPDJ生成料表)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.拾取放坡独基数据)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "放坡独基A"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "放坡独基A"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents FPDJ生成料表 As System.Windows.Forms.Button
    Private WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Private WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents 拾取放坡独基数据 As System.Windows.Forms.Button
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Protected Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Private WithEvents TextBox14 As System.Windows.Forms.TextBox
End Class
