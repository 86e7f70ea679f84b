<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 桩芯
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
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.MenuText
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox50.ForeColor = System.Drawing.Color.Lime
        Me.TextBox50.Location = New System.Drawing.Point(544, 352)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(26, 16)
        Me.TextBox50.TabIndex = 64
        Me.TextBox50.Text = "100"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.MenuText
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.Lime
        Me.TextBox49.Location = New System.Drawing.Point(447, 352)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(26, 16)
        Me.TextBox49.TabIndex = 63
        Me.TextBox49.Text = "100"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.MenuText
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.Lime
        Me.TextBox48.Location = New System.Drawing.Point(430, 124)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(80, 22)
        Me.TextBox48.TabIndex = 62
        Me.TextBox48.Text = "2C10"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Lime
        Me.Label55.Location = New System.Drawing.Point(423, 98)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(104, 19)
        Me.Label55.TabIndex = 61
        Me.Label55.Text = "顶部固定筋"
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(512, 630)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(84, 26)
        Me.TextBox47.TabIndex = 60
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "800"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(422, 633)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 20)
        Me.Label54.TabIndex = 59
        Me.Label54.Tag = ""
        Me.Label54.Text = "加固直径"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(512, 602)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(84, 26)
        Me.TextBox46.TabIndex = 58
        Me.TextBox46.Text = "500"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(422, 605)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(89, 20)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "加固锚固"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(512, 576)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(84, 26)
        Me.TextBox45.TabIndex = 56
        Me.TextBox45.Text = "750"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(422, 579)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(89, 20)
        Me.Label52.TabIndex = 55
        Me.Label52.Text = "加固高度"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(512, 549)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(84, 26)
        Me.TextBox44.TabIndex = 54
        Me.TextBox44.Text = "A8@100"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(422, 552)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(89, 20)
        Me.Label51.TabIndex = 53
        Me.Label51.Text = "加固箍筋"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox42)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.TextBox41)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox40)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.TextBox39)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.TextBox38)
        Me.GroupBox1.Controls.Add(Me.TextBox37)
        Me.GroupBox1.Controls.Add(Me.TextBox36)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 498)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(341, 166)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "设置"
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(97, 98)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(68, 29)
        Me.TextBox42.TabIndex = 16
        Me.TextBox42.Text = "35"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(18, 102)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(69, 20)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "保护层"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(245, 68)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(86, 29)
        Me.TextBox41.TabIndex = 11
        Me.TextBox41.Text = "2"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Location = New System.Drawing.Point(119, 138)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox8.TabIndex = 14
        Me.CheckBox8.Text = "单箍"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button1.Location = New System.Drawing.Point(194, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 33)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "生成料表"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(190, 71)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 20)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "数量"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Location = New System.Drawing.Point(6, 138)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(107, 20)
        Me.CheckBox7.TabIndex = 13
        Me.CheckBox7.Text = "底部焊托板"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(245, 37)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(86, 29)
        Me.TextBox40.TabIndex = 9
        Me.TextBox40.Text = "A8@100"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.Location = New System.Drawing.Point(6, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(89, 20)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "锚固长度"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(190, 40)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 20)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "箍筋"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(89, 20)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "桩芯高度"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(245, 10)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(86, 29)
        Me.TextBox39.TabIndex = 7
        Me.TextBox39.Text = "6C20"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(10, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label43.Size = New System.Drawing.Size(89, 20)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "桩芯直径"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(190, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(49, 20)
        Me.Label46.TabIndex = 6
        Me.Label46.Tag = ""
        Me.Label46.Text = "主筋"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(97, 68)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(68, 29)
        Me.TextBox38.TabIndex = 5
        Me.TextBox38.Text = "35"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(97, 38)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(68, 29)
        Me.TextBox37.TabIndex = 3
        Me.TextBox37.Text = "1500"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(97, 10)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(68, 29)
        Me.TextBox36.TabIndex = 1
        Me.TextBox36.Text = "300"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(512, 521)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(84, 26)
        Me.TextBox43.TabIndex = 51
        Me.TextBox43.Text = "C12@200"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(422, 524)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(89, 20)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "加固主筋"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Location = New System.Drawing.Point(451, 498)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(104, 23)
        Me.CheckBox9.TabIndex = 49
        Me.CheckBox9.Text = "桩顶加强"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        '桩芯
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.桩芯
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(649, 666)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.CheckBox9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "桩芯"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "桩芯"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TextBox50 As System.Windows.Forms.TextBox
    Private WithEvents TextBox49 As System.Windows.Forms.TextBox
    Private WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Private WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
End Class
