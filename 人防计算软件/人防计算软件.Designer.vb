Partial Class 人防计算软件
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(人防计算软件))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.G16 = New System.Windows.Forms.ComboBox
        Me.G15 = New System.Windows.Forms.ComboBox
        Me.G14 = New System.Windows.Forms.ComboBox
        Me.G13 = New System.Windows.Forms.ComboBox
        Me.G12 = New System.Windows.Forms.ComboBox
        Me.G11 = New System.Windows.Forms.ComboBox
        Me.G10 = New System.Windows.Forms.ComboBox
        Me.G9 = New System.Windows.Forms.ComboBox
        Me.G8 = New System.Windows.Forms.ComboBox
        Me.G7 = New System.Windows.Forms.ComboBox
        Me.G6 = New System.Windows.Forms.ComboBox
        Me.G5 = New System.Windows.Forms.ComboBox
        Me.G4 = New System.Windows.Forms.ComboBox
        Me.G3 = New System.Windows.Forms.ComboBox
        Me.G2 = New System.Windows.Forms.ComboBox
        Me.G1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.YQH = New System.Windows.Forms.ComboBox
        Me.ZQH = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TH = New System.Windows.Forms.ComboBox
        Me.H2 = New System.Windows.Forms.ComboBox
        Me.H1 = New System.Windows.Forms.ComboBox
        Me.A2 = New System.Windows.Forms.ComboBox
        Me.A1 = New System.Windows.Forms.ComboBox
        Me.MH = New System.Windows.Forms.ComboBox
        Me.MB = New System.Windows.Forms.ComboBox
        Me.T = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LJCD = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.双层 = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.板厚 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.JCGD = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CG = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.LCCD = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.SL = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GJMC = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.功能菜单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.计算设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.另存数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.选项ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.料表部位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.锚固参考ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.箍筋个数ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.暗柱计算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.框柱计算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.料单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出料表 = New System.Windows.Forms.ToolStripMenuItem
        Me.导出CD型料表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.导出门框柱料表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.BHC5 = New System.Windows.Forms.TextBox
        Me.BHC16 = New System.Windows.Forms.TextBox
        Me.BHC15 = New System.Windows.Forms.TextBox
        Me.BHC11 = New System.Windows.Forms.TextBox
        Me.BHC12 = New System.Windows.Forms.TextBox
        Me.BHC10 = New System.Windows.Forms.TextBox
        Me.BHC14 = New System.Windows.Forms.TextBox
        Me.BHC13 = New System.Windows.Forms.TextBox
        Me.BHC9 = New System.Windows.Forms.TextBox
        Me.BHC8 = New System.Windows.Forms.TextBox
        Me.BHC7 = New System.Windows.Forms.TextBox
        Me.BHC6 = New System.Windows.Forms.TextBox
        Me.BHC4 = New System.Windows.Forms.TextBox
        Me.BHC3 = New System.Windows.Forms.TextBox
        Me.BHC2 = New System.Windows.Forms.TextBox
        Me.BHC1 = New System.Windows.Forms.TextBox
        Me.U4 = New System.Windows.Forms.CheckBox
        Me.U1 = New System.Windows.Forms.CheckBox
        Me.U9 = New System.Windows.Forms.CheckBox
        Me.U15 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BHB5 = New System.Windows.Forms.TextBox
        Me.BHB16 = New System.Windows.Forms.TextBox
        Me.BHB15 = New System.Windows.Forms.TextBox
        Me.BHB11 = New System.Windows.Forms.TextBox
        Me.BHB12 = New System.Windows.Forms.TextBox
        Me.BHB10 = New System.Windows.Forms.TextBox
        Me.BHB14 = New System.Windows.Forms.TextBox
        Me.BHB13 = New System.Windows.Forms.TextBox
        Me.BHB9 = New System.Windows.Forms.TextBox
        Me.BHB8 = New System.Windows.Forms.TextBox
        Me.BHB7 = New System.Windows.Forms.TextBox
        Me.BHB6 = New System.Windows.Forms.TextBox
        Me.BHB4 = New System.Windows.Forms.TextBox
        Me.BHB3 = New System.Windows.Forms.TextBox
        Me.BHB2 = New System.Windows.Forms.TextBox
        Me.BHB1 = New System.Windows.Forms.TextBox
        Me.MKSPJ1 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.BH16 = New System.Windows.Forms.TextBox
        Me.BH15 = New System.Windows.Forms.TextBox
        Me.BH11 = New System.Windows.Forms.TextBox
        Me.BH12 = New System.Windows.Forms.TextBox
        Me.BH10 = New System.Windows.Forms.TextBox
        Me.BH14 = New System.Windows.Forms.TextBox
        Me.BH13 = New System.Windows.Forms.TextBox
        Me.BH9 = New System.Windows.Forms.TextBox
        Me.BH8 = New System.Windows.Forms.TextBox
        Me.BH7 = New System.Windows.Forms.TextBox
        Me.BH6 = New System.Windows.Forms.TextBox
        Me.BH5 = New System.Windows.Forms.TextBox
        Me.BH4 = New System.Windows.Forms.TextBox
        Me.BH3 = New System.Windows.Forms.TextBox
        Me.BH2 = New System.Windows.Forms.TextBox
        Me.BH1 = New System.Windows.Forms.TextBox
        Me.MKSPJ = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.门框类型 = New System.Windows.Forms.TabControl
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.ComboBox
        Me.T1 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.HH4 = New System.Windows.Forms.ComboBox
        Me.AA4 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.YQH1 = New System.Windows.Forms.ComboBox
        Me.ZQH1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HH3 = New System.Windows.Forms.ComboBox
        Me.AA3 = New System.Windows.Forms.ComboBox
        Me.AA = New System.Windows.Forms.ComboBox
        Me.AA2 = New System.Windows.Forms.ComboBox
        Me.AA1 = New System.Windows.Forms.ComboBox
        Me.HH = New System.Windows.Forms.ComboBox
        Me.HH1 = New System.Windows.Forms.ComboBox
        Me.HH2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.加筋长度 = New System.Windows.Forms.ComboBox
        Me.斜加筋 = New System.Windows.Forms.ComboBox
        Me.门框柱数据输入 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.总数量 = New System.Windows.Forms.TextBox
        Me.套根数 = New System.Windows.Forms.ComboBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.数量 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.MC = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.LX = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.GJ = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.HJ = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.BJ = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.JJ = New System.Windows.Forms.ComboBox
        Me.JM = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.门框类型.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.门框柱数据输入.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.G16)
        Me.GroupBox1.Controls.Add(Me.G15)
        Me.GroupBox1.Controls.Add(Me.G14)
        Me.GroupBox1.Controls.Add(Me.G13)
        Me.GroupBox1.Controls.Add(Me.G12)
        Me.GroupBox1.Controls.Add(Me.G11)
        Me.GroupBox1.Controls.Add(Me.G10)
        Me.GroupBox1.Controls.Add(Me.G9)
        Me.GroupBox1.Controls.Add(Me.G8)
        Me.GroupBox1.Controls.Add(Me.G7)
        Me.GroupBox1.Controls.Add(Me.G6)
        Me.GroupBox1.Controls.Add(Me.G5)
        Me.GroupBox1.Controls.Add(Me.G4)
        Me.GroupBox1.Controls.Add(Me.G3)
        Me.GroupBox1.Controls.Add(Me.G2)
        Me.GroupBox1.Controls.Add(Me.G1)
        Me.GroupBox1.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(1109, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(146, 455)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "钢筋数据输入框"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(2, 21)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 426)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        '
        'G16
        '
        Me.G16.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G16.ForeColor = System.Drawing.Color.Blue
        Me.G16.FormattingEnabled = True
        Me.G16.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G16.Location = New System.Drawing.Point(54, 422)
        Me.G16.Name = "G16"
        Me.G16.Size = New System.Drawing.Size(88, 23)
        Me.G16.TabIndex = 36
        Me.G16.Text = "C12@150"
        '
        'G15
        '
        Me.G15.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G15.ForeColor = System.Drawing.Color.Blue
        Me.G15.FormattingEnabled = True
        Me.G15.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G15.Location = New System.Drawing.Point(54, 395)
        Me.G15.Name = "G15"
        Me.G15.Size = New System.Drawing.Size(88, 23)
        Me.G15.TabIndex = 35
        Me.G15.Text = "C12@150"
        '
        'G14
        '
        Me.G14.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G14.ForeColor = System.Drawing.Color.Blue
        Me.G14.FormattingEnabled = True
        Me.G14.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18"})
        Me.G14.Location = New System.Drawing.Point(54, 369)
        Me.G14.Name = "G14"
        Me.G14.Size = New System.Drawing.Size(88, 23)
        Me.G14.TabIndex = 34
        Me.G14.Text = "2C16"
        '
        'G13
        '
        Me.G13.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G13.ForeColor = System.Drawing.Color.Blue
        Me.G13.FormattingEnabled = True
        Me.G13.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G13.Location = New System.Drawing.Point(54, 342)
        Me.G13.Name = "G13"
        Me.G13.Size = New System.Drawing.Size(88, 23)
        Me.G13.TabIndex = 33
        Me.G13.Text = "4C18"
        '
        'G12
        '
        Me.G12.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G12.ForeColor = System.Drawing.Color.Blue
        Me.G12.FormattingEnabled = True
        Me.G12.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G12.Location = New System.Drawing.Point(54, 315)
        Me.G12.Name = "G12"
        Me.G12.Size = New System.Drawing.Size(88, 23)
        Me.G12.TabIndex = 32
        Me.G12.Text = "C12@150"
        '
        'G11
        '
        Me.G11.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G11.ForeColor = System.Drawing.Color.Blue
        Me.G11.FormattingEnabled = True
        Me.G11.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G11.Location = New System.Drawing.Point(54, 288)
        Me.G11.Name = "G11"
        Me.G11.Size = New System.Drawing.Size(88, 23)
        Me.G11.TabIndex = 31
        Me.G11.Text = "C12@150"
        '
        'G10
        '
        Me.G10.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G10.ForeColor = System.Drawing.Color.Blue
        Me.G10.FormattingEnabled = True
        Me.G10.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G10.Location = New System.Drawing.Point(54, 261)
        Me.G10.Name = "G10"
        Me.G10.Size = New System.Drawing.Size(88, 23)
        Me.G10.TabIndex = 30
        Me.G10.Text = "C12@150"
        '
        'G9
        '
        Me.G9.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G9.ForeColor = System.Drawing.Color.Blue
        Me.G9.FormattingEnabled = True
        Me.G9.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G9.Location = New System.Drawing.Point(54, 234)
        Me.G9.Name = "G9"
        Me.G9.Size = New System.Drawing.Size(88, 23)
        Me.G9.TabIndex = 29
        Me.G9.Text = "3C18"
        '
        'G8
        '
        Me.G8.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G8.ForeColor = System.Drawing.Color.Blue
        Me.G8.FormattingEnabled = True
        Me.G8.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G8.Location = New System.Drawing.Point(54, 208)
        Me.G8.Name = "G8"
        Me.G8.Size = New System.Drawing.Size(88, 23)
        Me.G8.TabIndex = 28
        Me.G8.Text = "C12@150"
        '
        'G7
        '
        Me.G7.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G7.ForeColor = System.Drawing.Color.Blue
        Me.G7.FormattingEnabled = True
        Me.G7.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G7.Location = New System.Drawing.Point(54, 181)
        Me.G7.Name = "G7"
        Me.G7.Size = New System.Drawing.Size(88, 23)
        Me.G7.TabIndex = 27
        Me.G7.Text = "3C16"
        '
        'G6
        '
        Me.G6.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G6.ForeColor = System.Drawing.Color.Blue
        Me.G6.FormattingEnabled = True
        Me.G6.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G6.Location = New System.Drawing.Point(54, 154)
        Me.G6.Name = "G6"
        Me.G6.Size = New System.Drawing.Size(88, 23)
        Me.G6.TabIndex = 26
        Me.G6.Text = "C12@150"
        '
        'G5
        '
        Me.G5.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G5.ForeColor = System.Drawing.Color.Blue
        Me.G5.FormattingEnabled = True
        Me.G5.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G5.Location = New System.Drawing.Point(54, 127)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(88, 23)
        Me.G5.TabIndex = 25
        Me.G5.Text = "C12@150"
        '
        'G4
        '
        Me.G4.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G4.ForeColor = System.Drawing.Color.Blue
        Me.G4.FormattingEnabled = True
        Me.G4.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G4.Location = New System.Drawing.Point(54, 100)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(88, 23)
        Me.G4.TabIndex = 24
        Me.G4.Text = "C12@150"
        '
        'G3
        '
        Me.G3.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G3.ForeColor = System.Drawing.Color.Blue
        Me.G3.FormattingEnabled = True
        Me.G3.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G3.Location = New System.Drawing.Point(54, 73)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(88, 23)
        Me.G3.TabIndex = 23
        Me.G3.Text = "C12@150"
        '
        'G2
        '
        Me.G2.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G2.ForeColor = System.Drawing.Color.Blue
        Me.G2.FormattingEnabled = True
        Me.G2.Items.AddRange(New Object() {"2C14", "3C14", "2C16", "3C16", "4C16", "3C18", "4C18", "C12@150", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G2.Location = New System.Drawing.Point(54, 47)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(88, 23)
        Me.G2.TabIndex = 22
        Me.G2.Text = "C12@150"
        '
        'G1
        '
        Me.G1.Font = New System.Drawing.Font("GJFH", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G1.ForeColor = System.Drawing.Color.Blue
        Me.G1.FormattingEnabled = True
        Me.G1.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.G1.Location = New System.Drawing.Point(54, 20)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(88, 23)
        Me.G1.TabIndex = 21
        Me.G1.Text = "C12@150"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.YQH)
        Me.GroupBox2.Controls.Add(Me.ZQH)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.TH)
        Me.GroupBox2.Controls.Add(Me.H2)
        Me.GroupBox2.Controls.Add(Me.H1)
        Me.GroupBox2.Controls.Add(Me.A2)
        Me.GroupBox2.Controls.Add(Me.A1)
        Me.GroupBox2.Controls.Add(Me.MH)
        Me.GroupBox2.Controls.Add(Me.MB)
        Me.GroupBox2.Controls.Add(Me.T)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(922, 227)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 144)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "A,B型尺寸输入"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(95, 121)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 17)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "右"
        '
        'YQH
        '
        Me.YQH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YQH.ForeColor = System.Drawing.Color.Blue
        Me.YQH.FormattingEnabled = True
        Me.YQH.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.YQH.Location = New System.Drawing.Point(120, 117)
        Me.YQH.Name = "YQH"
        Me.YQH.Size = New System.Drawing.Size(59, 25)
        Me.YQH.TabIndex = 54
        Me.YQH.Text = "300"
        '
        'ZQH
        '
        Me.ZQH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZQH.ForeColor = System.Drawing.Color.Blue
        Me.ZQH.FormattingEnabled = True
        Me.ZQH.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.ZQH.Location = New System.Drawing.Point(28, 117)
        Me.ZQH.Name = "ZQH"
        Me.ZQH.Size = New System.Drawing.Size(59, 25)
        Me.ZQH.TabIndex = 52
        Me.ZQH.Text = "300"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(3, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 17)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "左"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(98, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(12, 17)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "t"
        '
        'TH
        '
        Me.TH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TH.ForeColor = System.Drawing.Color.Blue
        Me.TH.FormattingEnabled = True
        Me.TH.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "550", "600", "700", "800", "900", "1000"})
        Me.TH.Location = New System.Drawing.Point(120, 92)
        Me.TH.Name = "TH"
        Me.TH.Size = New System.Drawing.Size(59, 25)
        Me.TH.TabIndex = 49
        Me.TH.Text = "500"
        '
        'H2
        '
        Me.H2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H2.ForeColor = System.Drawing.Color.Blue
        Me.H2.FormattingEnabled = True
        Me.H2.Items.AddRange(New Object() {"1000", "1100", "1200", "1300", "1400", "1500", "1600", "1700", "1800", "1900", "2000"})
        Me.H2.Location = New System.Drawing.Point(28, 92)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(59, 25)
        Me.H2.TabIndex = 48
        Me.H2.Text = "1800"
        '
        'H1
        '
        Me.H1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.H1.ForeColor = System.Drawing.Color.Blue
        Me.H1.FormattingEnabled = True
        Me.H1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.H1.Location = New System.Drawing.Point(28, 67)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(59, 25)
        Me.H1.TabIndex = 47
        Me.H1.Text = "150"
        '
        'A2
        '
        Me.A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.A2.ForeColor = System.Drawing.Color.Blue
        Me.A2.FormattingEnabled = True
        Me.A2.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.A2.Location = New System.Drawing.Point(28, 42)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(59, 25)
        Me.A2.TabIndex = 46
        Me.A2.Text = "500"
        '
        'A1
        '
        Me.A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.A1.ForeColor = System.Drawing.Color.Blue
        Me.A1.FormattingEnabled = True
        Me.A1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.A1.Location = New System.Drawing.Point(28, 17)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(59, 25)
        Me.A1.TabIndex = 45
        Me.A1.Text = "500"
        '
        'MH
        '
        Me.MH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MH.ForeColor = System.Drawing.Color.Blue
        Me.MH.FormattingEnabled = True
        Me.MH.Items.AddRange(New Object() {"1500", "1800", "2000", "2200", "2500", "3000"})
        Me.MH.Location = New System.Drawing.Point(120, 67)
        Me.MH.Name = "MH"
        Me.MH.Size = New System.Drawing.Size(59, 25)
        Me.MH.TabIndex = 44
        Me.MH.Text = "2000"
        '
        'MB
        '
        Me.MB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MB.ForeColor = System.Drawing.Color.Blue
        Me.MB.FormattingEnabled = True
        Me.MB.Items.AddRange(New Object() {"1500", "1800", "2000", "2200", "2500", "3000"})
        Me.MB.Location = New System.Drawing.Point(120, 17)
        Me.MB.Name = "MB"
        Me.MB.Size = New System.Drawing.Size(59, 25)
        Me.MB.TabIndex = 43
        Me.MB.Text = "2000"
        '
        'T
        '
        Me.T.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T.ForeColor = System.Drawing.Color.Blue
        Me.T.FormattingEnabled = True
        Me.T.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.T.Location = New System.Drawing.Point(120, 42)
        Me.T.Name = "T"
        Me.T.Size = New System.Drawing.Size(59, 25)
        Me.T.TabIndex = 40
        Me.T.Text = "300"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(96, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 17)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "th"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(1, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 17)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "h2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(1, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 17)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "h1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(1, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 17)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "a2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(1, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 17)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "a1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(90, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 17)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "mb"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(90, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 17)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "mh"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LJCD)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.双层)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.板厚)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.JCGD)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.CG)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.LCCD)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.SL)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.GJMC)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(920, 27)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(184, 200)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "构件数据输入"
        '
        'LJCD
        '
        Me.LJCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LJCD.ForeColor = System.Drawing.Color.Blue
        Me.LJCD.FormattingEnabled = True
        Me.LJCD.Items.AddRange(New Object() {"3000", "4500", "5000", "6000"})
        Me.LJCD.Location = New System.Drawing.Point(87, 177)
        Me.LJCD.Name = "LJCD"
        Me.LJCD.Size = New System.Drawing.Size(94, 25)
        Me.LJCD.TabIndex = 57
        Me.LJCD.Tag = "                               "
        Me.LJCD.Text = "4500"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(7, 182)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 14)
        Me.Label48.TabIndex = 56
        Me.Label48.Tag = " "
        Me.Label48.Text = "接筋长度"
        '
        '双层
        '
        Me.双层.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.双层.ForeColor = System.Drawing.Color.Blue
        Me.双层.FormattingEnabled = True
        Me.双层.Items.AddRange(New Object() {"是", "否"})
        Me.双层.Location = New System.Drawing.Point(87, 152)
        Me.双层.Name = "双层"
        Me.双层.Size = New System.Drawing.Size(94, 24)
        Me.双层.TabIndex = 55
        Me.双层.Tag = "                               "
        Me.双层.Text = "否"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(7, 158)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 14)
        Me.Label47.TabIndex = 54
        Me.Label47.Tag = " "
        Me.Label47.Text = "是否双层"
        '
        '板厚
        '
        Me.板厚.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.板厚.ForeColor = System.Drawing.Color.Blue
        Me.板厚.FormattingEnabled = True
        Me.板厚.Items.AddRange(New Object() {"150", "180", "200", "250", "300", "400", "500"})
        Me.板厚.Location = New System.Drawing.Point(87, 129)
        Me.板厚.Name = "板厚"
        Me.板厚.Size = New System.Drawing.Size(94, 25)
        Me.板厚.TabIndex = 53
        Me.板厚.Tag = "                               "
        Me.板厚.Text = "200"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 52
        Me.Label1.Tag = " "
        Me.Label1.Text = "人防板厚"
        '
        'JCGD
        '
        Me.JCGD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.JCGD.ForeColor = System.Drawing.Color.Blue
        Me.JCGD.FormattingEnabled = True
        Me.JCGD.Items.AddRange(New Object() {"500", "600", "700", "800", "1000", "1200", "1500"})
        Me.JCGD.Location = New System.Drawing.Point(87, 106)
        Me.JCGD.Name = "JCGD"
        Me.JCGD.Size = New System.Drawing.Size(94, 25)
        Me.JCGD.TabIndex = 51
        Me.JCGD.Tag = "                               "
        Me.JCGD.Text = "1000"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 14)
        Me.Label14.TabIndex = 50
        Me.Label14.Tag = " "
        Me.Label14.Text = "基础高度"
        '
        'CG
        '
        Me.CG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CG.ForeColor = System.Drawing.Color.Blue
        Me.CG.FormattingEnabled = True
        Me.CG.Items.AddRange(New Object() {"3000", "3200", "3500", "3900", "4000", "4200", "4500", "5000"})
        Me.CG.Location = New System.Drawing.Point(87, 83)
        Me.CG.Name = "CG"
        Me.CG.Size = New System.Drawing.Size(94, 25)
        Me.CG.TabIndex = 49
        Me.CG.Tag = "                               "
        Me.CG.Text = "3900+3500"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 48
        Me.Label13.Tag = " "
        Me.Label13.Text = "楼层层高"
        '
        'LCCD
        '
        Me.LCCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LCCD.ForeColor = System.Drawing.Color.Blue
        Me.LCCD.FormattingEnabled = True
        Me.LCCD.Items.AddRange(New Object() {"500+1500", "1000+2000"})
        Me.LCCD.Location = New System.Drawing.Point(87, 60)
        Me.LCCD.Name = "LCCD"
        Me.LCCD.Size = New System.Drawing.Size(94, 25)
        Me.LCCD.TabIndex = 47
        Me.LCCD.Tag = "                               "
        Me.LCCD.Text = "1000+2000"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 14)
        Me.Label31.TabIndex = 46
        Me.Label31.Tag = " "
        Me.Label31.Text = "露出长度"
        '
        'SL
        '
        Me.SL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SL.ForeColor = System.Drawing.Color.Blue
        Me.SL.FormattingEnabled = True
        Me.SL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.SL.Location = New System.Drawing.Point(87, 37)
        Me.SL.Name = "SL"
        Me.SL.Size = New System.Drawing.Size(94, 25)
        Me.SL.TabIndex = 43
        Me.SL.Text = "1"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 14)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "构件数量"
        '
        'GJMC
        '
        Me.GJMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GJMC.ForeColor = System.Drawing.Color.Red
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"MKQ1", "MKQ2", "HMKQ1", "HMKQ2"})
        Me.GJMC.Location = New System.Drawing.Point(87, 13)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(94, 25)
        Me.GJMC.TabIndex = 41
        Me.GJMC.Text = "MKQ1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 14)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "构件名称"
        '
        'Timer1
        '
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.功能菜单ToolStripMenuItem, Me.选项ToolStripMenuItem, Me.料单ToolStripMenuItem, Me.关于软件ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(329, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '功能菜单ToolStripMenuItem
        '
        Me.功能菜单ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.计算设置ToolStripMenuItem, Me.打开数据ToolStripMenuItem, Me.保存数据ToolStripMenuItem, Me.另存数据ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.功能菜单ToolStripMenuItem.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.功能菜单ToolStripMenuItem.Image = CType(resources.GetObject("功能菜单ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.功能菜单ToolStripMenuItem.Name = "功能菜单ToolStripMenuItem"
        Me.功能菜单ToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.功能菜单ToolStripMenuItem.Text = "功能菜单"
        '
        '计算设置ToolStripMenuItem
        '
        Me.计算设置ToolStripMenuItem.Image = CType(resources.GetObject("计算设置ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.计算设置ToolStripMenuItem.Name = "计算设置ToolStripMenuItem"
        Me.计算设置ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.计算设置ToolStripMenuItem.Text = "计算设置"
        '
        '打开数据ToolStripMenuItem
        '
        Me.打开数据ToolStripMenuItem.Image = CType(resources.GetObject("打开数据ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打开数据ToolStripMenuItem.Name = "打开数据ToolStripMenuItem"
        Me.打开数据ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.打开数据ToolStripMenuItem.Text = "打开数据"
        '
        '保存数据ToolStripMenuItem
        '
        Me.保存数据ToolStripMenuItem.Image = CType(resources.GetObject("保存数据ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.保存数据ToolStripMenuItem.Name = "保存数据ToolStripMenuItem"
        Me.保存数据ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.保存数据ToolStripMenuItem.Text = "保存数据"
        '
        '另存数据ToolStripMenuItem
        '
        Me.另存数据ToolStripMenuItem.Image = CType(resources.GetObject("另存数据ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.另存数据ToolStripMenuItem.Name = "另存数据ToolStripMenuItem"
        Me.另存数据ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.另存数据ToolStripMenuItem.Text = "另存数据"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Image = CType(resources.GetObject("退出ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '选项ToolStripMenuItem
        '
        Me.选项ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.料表部位ToolStripMenuItem, Me.锚固参考ToolStripMenuItem, Me.箍筋个数ToolStripMenuItem})
        Me.选项ToolStripMenuItem.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.选项ToolStripMenuItem.Image = CType(resources.GetObject("选项ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.选项ToolStripMenuItem.Name = "选项ToolStripMenuItem"
        Me.选项ToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.选项ToolStripMenuItem.Text = "工具选项"
        '
        '料表部位ToolStripMenuItem
        '
        Me.料表部位ToolStripMenuItem.Image = CType(resources.GetObject("料表部位ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.料表部位ToolStripMenuItem.Name = "料表部位ToolStripMenuItem"
        Me.料表部位ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.料表部位ToolStripMenuItem.Text = "料表部位"
        '
        '锚固参考ToolStripMenuItem
        '
        Me.锚固参考ToolStripMenuItem.Image = CType(resources.GetObject("锚固参考ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.锚固参考ToolStripMenuItem.Name = "锚固参考ToolStripMenuItem"
        Me.锚固参考ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.锚固参考ToolStripMenuItem.Text = "锚固参考"
        '
        '箍筋个数ToolStripMenuItem
        '
        Me.箍筋个数ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.暗柱计算ToolStripMenuItem, Me.框柱计算ToolStripMenuItem})
        Me.箍筋个数ToolStripMenuItem.Image = CType(resources.GetObject("箍筋个数ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.箍筋个数ToolStripMenuItem.Name = "箍筋个数ToolStripMenuItem"
        Me.箍筋个数ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.箍筋个数ToolStripMenuItem.Text = "箍筋个数"
        '
        '暗柱计算ToolStripMenuItem
        '
        Me.暗柱计算ToolStripMenuItem.Name = "暗柱计算ToolStripMenuItem"
        Me.暗柱计算ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.暗柱计算ToolStripMenuItem.Text = "暗柱计算"
        '
        '框柱计算ToolStripMenuItem
        '
        Me.框柱计算ToolStripMenuItem.Name = "框柱计算ToolStripMenuItem"
        Me.框柱计算ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.框柱计算ToolStripMenuItem.Text = "框柱计算"
        '
        '料单ToolStripMenuItem
        '
        Me.料单ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.导出料表, Me.导出CD型料表ToolStripMenuItem, Me.导出门框柱料表ToolStripMenuItem})
        Me.料单ToolStripMenuItem.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.料单ToolStripMenuItem.Image = CType(resources.GetObject("料单ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.料单ToolStripMenuItem.Name = "料单ToolStripMenuItem"
        Me.料单ToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.料单ToolStripMenuItem.Text = "生成料单"
        '
        '导出料表
        '
        Me.导出料表.Image = CType(resources.GetObject("导出料表.Image"), System.Drawing.Image)
        Me.导出料表.Name = "导出料表"
        Me.导出料表.Size = New System.Drawing.Size(154, 22)
        Me.导出料表.Text = "导出A/B型料表"
        '
        '导出CD型料表ToolStripMenuItem
        '
        Me.导出CD型料表ToolStripMenuItem.Image = CType(resources.GetObject("导出CD型料表ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.导出CD型料表ToolStripMenuItem.Name = "导出CD型料表ToolStripMenuItem"
        Me.导出CD型料表ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.导出CD型料表ToolStripMenuItem.Text = "导出C/D型料表"
        '
        '导出门框柱料表ToolStripMenuItem
        '
        Me.导出门框柱料表ToolStripMenuItem.Image = CType(resources.GetObject("导出门框柱料表ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.导出门框柱料表ToolStripMenuItem.Name = "导出门框柱料表ToolStripMenuItem"
        Me.导出门框柱料表ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.导出门框柱料表ToolStripMenuItem.Text = "导出门框柱料表"
        '
        '关于软件ToolStripMenuItem
        '
        Me.关于软件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于ToolStripMenuItem})
        Me.关于软件ToolStripMenuItem.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关于软件ToolStripMenuItem.Image = CType(resources.GetObject("关于软件ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.关于软件ToolStripMenuItem.Name = "关于软件ToolStripMenuItem"
        Me.关于软件ToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.关于软件ToolStripMenuItem.Text = "帮助(H)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Image = CType(resources.GetObject("关于ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.关于ToolStripMenuItem.Text = "关于软件"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.BHC5)
        Me.TabPage4.Controls.Add(Me.BHC16)
        Me.TabPage4.Controls.Add(Me.BHC15)
        Me.TabPage4.Controls.Add(Me.BHC11)
        Me.TabPage4.Controls.Add(Me.BHC12)
        Me.TabPage4.Controls.Add(Me.BHC10)
        Me.TabPage4.Controls.Add(Me.BHC14)
        Me.TabPage4.Controls.Add(Me.BHC13)
        Me.TabPage4.Controls.Add(Me.BHC9)
        Me.TabPage4.Controls.Add(Me.BHC8)
        Me.TabPage4.Controls.Add(Me.BHC7)
        Me.TabPage4.Controls.Add(Me.BHC6)
        Me.TabPage4.Controls.Add(Me.BHC4)
        Me.TabPage4.Controls.Add(Me.BHC3)
        Me.TabPage4.Controls.Add(Me.BHC2)
        Me.TabPage4.Controls.Add(Me.BHC1)
        Me.TabPage4.Controls.Add(Me.U4)
        Me.TabPage4.Controls.Add(Me.U1)
        Me.TabPage4.Controls.Add(Me.U9)
        Me.TabPage4.Controls.Add(Me.U15)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(902, 643)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "C型"
        '
        'BHC5
        '
        Me.BHC5.BackColor = System.Drawing.Color.Black
        Me.BHC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC5.ForeColor = System.Drawing.Color.Lime
        Me.BHC5.Location = New System.Drawing.Point(182, 460)
        Me.BHC5.Name = "BHC5"
        Me.BHC5.Size = New System.Drawing.Size(20, 22)
        Me.BHC5.TabIndex = 105
        Me.BHC5.Text = "5"
        Me.BHC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC16
        '
        Me.BHC16.BackColor = System.Drawing.Color.Black
        Me.BHC16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC16.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC16.ForeColor = System.Drawing.Color.Lime
        Me.BHC16.Location = New System.Drawing.Point(536, 77)
        Me.BHC16.Name = "BHC16"
        Me.BHC16.Size = New System.Drawing.Size(26, 22)
        Me.BHC16.TabIndex = 104
        Me.BHC16.Text = "16"
        Me.BHC16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC15
        '
        Me.BHC15.BackColor = System.Drawing.Color.Black
        Me.BHC15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC15.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC15.ForeColor = System.Drawing.Color.Lime
        Me.BHC15.Location = New System.Drawing.Point(704, 62)
        Me.BHC15.Name = "BHC15"
        Me.BHC15.Size = New System.Drawing.Size(26, 22)
        Me.BHC15.TabIndex = 103
        Me.BHC15.Text = "15"
        Me.BHC15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC11
        '
        Me.BHC11.BackColor = System.Drawing.Color.Black
        Me.BHC11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC11.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC11.ForeColor = System.Drawing.Color.Lime
        Me.BHC11.Location = New System.Drawing.Point(701, 407)
        Me.BHC11.Name = "BHC11"
        Me.BHC11.Size = New System.Drawing.Size(26, 22)
        Me.BHC11.TabIndex = 102
        Me.BHC11.Text = "11"
        Me.BHC11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC12
        '
        Me.BHC12.BackColor = System.Drawing.Color.Black
        Me.BHC12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC12.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC12.ForeColor = System.Drawing.Color.Lime
        Me.BHC12.Location = New System.Drawing.Point(528, 372)
        Me.BHC12.Name = "BHC12"
        Me.BHC12.Size = New System.Drawing.Size(26, 22)
        Me.BHC12.TabIndex = 101
        Me.BHC12.Text = "12"
        Me.BHC12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC10
        '
        Me.BHC10.BackColor = System.Drawing.Color.Black
        Me.BHC10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC10.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC10.ForeColor = System.Drawing.Color.Lime
        Me.BHC10.Location = New System.Drawing.Point(544, 505)
        Me.BHC10.Name = "BHC10"
        Me.BHC10.Size = New System.Drawing.Size(26, 22)
        Me.BHC10.TabIndex = 100
        Me.BHC10.Text = "10"
        Me.BHC10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC14
        '
        Me.BHC14.BackColor = System.Drawing.Color.Black
        Me.BHC14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC14.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC14.ForeColor = System.Drawing.Color.Lime
        Me.BHC14.Location = New System.Drawing.Point(704, 210)
        Me.BHC14.Name = "BHC14"
        Me.BHC14.Size = New System.Drawing.Size(26, 22)
        Me.BHC14.TabIndex = 99
        Me.BHC14.Text = "14"
        Me.BHC14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC13
        '
        Me.BHC13.BackColor = System.Drawing.Color.Black
        Me.BHC13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC13.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC13.ForeColor = System.Drawing.Color.Lime
        Me.BHC13.Location = New System.Drawing.Point(528, 276)
        Me.BHC13.Name = "BHC13"
        Me.BHC13.Size = New System.Drawing.Size(26, 22)
        Me.BHC13.TabIndex = 98
        Me.BHC13.Text = "13"
        Me.BHC13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC9
        '
        Me.BHC9.BackColor = System.Drawing.Color.Black
        Me.BHC9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC9.ForeColor = System.Drawing.Color.Lime
        Me.BHC9.Location = New System.Drawing.Point(692, 502)
        Me.BHC9.Name = "BHC9"
        Me.BHC9.Size = New System.Drawing.Size(20, 22)
        Me.BHC9.TabIndex = 97
        Me.BHC9.Text = "9"
        Me.BHC9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC8
        '
        Me.BHC8.BackColor = System.Drawing.Color.Black
        Me.BHC8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC8.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC8.ForeColor = System.Drawing.Color.Lime
        Me.BHC8.Location = New System.Drawing.Point(322, 444)
        Me.BHC8.Name = "BHC8"
        Me.BHC8.Size = New System.Drawing.Size(20, 22)
        Me.BHC8.TabIndex = 96
        Me.BHC8.Text = "8"
        Me.BHC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC7
        '
        Me.BHC7.BackColor = System.Drawing.Color.Black
        Me.BHC7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC7.ForeColor = System.Drawing.Color.Lime
        Me.BHC7.Location = New System.Drawing.Point(123, 443)
        Me.BHC7.Name = "BHC7"
        Me.BHC7.Size = New System.Drawing.Size(20, 22)
        Me.BHC7.TabIndex = 95
        Me.BHC7.Text = "7"
        Me.BHC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC6
        '
        Me.BHC6.BackColor = System.Drawing.Color.Black
        Me.BHC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC6.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC6.ForeColor = System.Drawing.Color.Lime
        Me.BHC6.Location = New System.Drawing.Point(268, 462)
        Me.BHC6.Name = "BHC6"
        Me.BHC6.Size = New System.Drawing.Size(20, 22)
        Me.BHC6.TabIndex = 94
        Me.BHC6.Text = "6"
        Me.BHC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC4
        '
        Me.BHC4.BackColor = System.Drawing.Color.Black
        Me.BHC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC4.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC4.ForeColor = System.Drawing.Color.Lime
        Me.BHC4.Location = New System.Drawing.Point(346, 588)
        Me.BHC4.Name = "BHC4"
        Me.BHC4.Size = New System.Drawing.Size(20, 22)
        Me.BHC4.TabIndex = 93
        Me.BHC4.Text = "4"
        Me.BHC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC3
        '
        Me.BHC3.BackColor = System.Drawing.Color.Black
        Me.BHC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC3.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC3.ForeColor = System.Drawing.Color.Lime
        Me.BHC3.Location = New System.Drawing.Point(251, 507)
        Me.BHC3.Name = "BHC3"
        Me.BHC3.Size = New System.Drawing.Size(20, 22)
        Me.BHC3.TabIndex = 92
        Me.BHC3.Text = "3"
        Me.BHC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC2
        '
        Me.BHC2.BackColor = System.Drawing.Color.Black
        Me.BHC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC2.ForeColor = System.Drawing.Color.Lime
        Me.BHC2.Location = New System.Drawing.Point(173, 507)
        Me.BHC2.Name = "BHC2"
        Me.BHC2.Size = New System.Drawing.Size(20, 22)
        Me.BHC2.TabIndex = 91
        Me.BHC2.Text = "2"
        Me.BHC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHC1
        '
        Me.BHC1.BackColor = System.Drawing.Color.Black
        Me.BHC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHC1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHC1.ForeColor = System.Drawing.Color.Lime
        Me.BHC1.Location = New System.Drawing.Point(104, 588)
        Me.BHC1.Name = "BHC1"
        Me.BHC1.Size = New System.Drawing.Size(20, 22)
        Me.BHC1.TabIndex = 90
        Me.BHC1.Text = "1"
        Me.BHC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'U4
        '
        Me.U4.AutoSize = True
        Me.U4.BackColor = System.Drawing.Color.Black
        Me.U4.Checked = True
        Me.U4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.U4.ForeColor = System.Drawing.Color.Fuchsia
        Me.U4.Location = New System.Drawing.Point(263, 588)
        Me.U4.Name = "U4"
        Me.U4.Size = New System.Drawing.Size(47, 18)
        Me.U4.TabIndex = 6
        Me.U4.Text = "U型"
        Me.U4.UseVisualStyleBackColor = False
        '
        'U1
        '
        Me.U1.AutoSize = True
        Me.U1.BackColor = System.Drawing.Color.Black
        Me.U1.Checked = True
        Me.U1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.U1.ForeColor = System.Drawing.Color.Fuchsia
        Me.U1.Location = New System.Drawing.Point(184, 588)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(47, 18)
        Me.U1.TabIndex = 5
        Me.U1.Text = "U型"
        Me.U1.UseVisualStyleBackColor = False
        '
        'U9
        '
        Me.U9.AutoSize = True
        Me.U9.BackColor = System.Drawing.Color.Black
        Me.U9.Checked = True
        Me.U9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.U9.ForeColor = System.Drawing.Color.Fuchsia
        Me.U9.Location = New System.Drawing.Point(543, 447)
        Me.U9.Name = "U9"
        Me.U9.Size = New System.Drawing.Size(47, 18)
        Me.U9.TabIndex = 4
        Me.U9.Text = "U型"
        Me.U9.UseVisualStyleBackColor = False
        '
        'U15
        '
        Me.U15.AutoSize = True
        Me.U15.BackColor = System.Drawing.Color.Black
        Me.U15.Checked = True
        Me.U15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.U15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.U15.ForeColor = System.Drawing.Color.Fuchsia
        Me.U15.Location = New System.Drawing.Point(543, 208)
        Me.U15.Name = "U15"
        Me.U15.Size = New System.Drawing.Size(42, 16)
        Me.U15.TabIndex = 3
        Me.U15.Text = "U型"
        Me.U15.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BHB5)
        Me.TabPage2.Controls.Add(Me.BHB16)
        Me.TabPage2.Controls.Add(Me.BHB15)
        Me.TabPage2.Controls.Add(Me.BHB11)
        Me.TabPage2.Controls.Add(Me.BHB12)
        Me.TabPage2.Controls.Add(Me.BHB10)
        Me.TabPage2.Controls.Add(Me.BHB14)
        Me.TabPage2.Controls.Add(Me.BHB13)
        Me.TabPage2.Controls.Add(Me.BHB9)
        Me.TabPage2.Controls.Add(Me.BHB8)
        Me.TabPage2.Controls.Add(Me.BHB7)
        Me.TabPage2.Controls.Add(Me.BHB6)
        Me.TabPage2.Controls.Add(Me.BHB4)
        Me.TabPage2.Controls.Add(Me.BHB3)
        Me.TabPage2.Controls.Add(Me.BHB2)
        Me.TabPage2.Controls.Add(Me.BHB1)
        Me.TabPage2.Controls.Add(Me.MKSPJ1)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(902, 643)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "B型"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BHB5
        '
        Me.BHB5.BackColor = System.Drawing.Color.Black
        Me.BHB5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB5.ForeColor = System.Drawing.Color.Lime
        Me.BHB5.Location = New System.Drawing.Point(378, 579)
        Me.BHB5.Name = "BHB5"
        Me.BHB5.Size = New System.Drawing.Size(20, 22)
        Me.BHB5.TabIndex = 88
        Me.BHB5.Text = "5"
        Me.BHB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB16
        '
        Me.BHB16.BackColor = System.Drawing.Color.Black
        Me.BHB16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB16.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB16.ForeColor = System.Drawing.Color.Lime
        Me.BHB16.Location = New System.Drawing.Point(766, 55)
        Me.BHB16.Name = "BHB16"
        Me.BHB16.Size = New System.Drawing.Size(26, 22)
        Me.BHB16.TabIndex = 87
        Me.BHB16.Text = "16"
        Me.BHB16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB15
        '
        Me.BHB15.BackColor = System.Drawing.Color.Black
        Me.BHB15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB15.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB15.ForeColor = System.Drawing.Color.Lime
        Me.BHB15.Location = New System.Drawing.Point(621, 55)
        Me.BHB15.Name = "BHB15"
        Me.BHB15.Size = New System.Drawing.Size(26, 22)
        Me.BHB15.TabIndex = 86
        Me.BHB15.Text = "15"
        Me.BHB15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB11
        '
        Me.BHB11.BackColor = System.Drawing.Color.Black
        Me.BHB11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB11.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB11.ForeColor = System.Drawing.Color.Lime
        Me.BHB11.Location = New System.Drawing.Point(754, 96)
        Me.BHB11.Name = "BHB11"
        Me.BHB11.Size = New System.Drawing.Size(26, 22)
        Me.BHB11.TabIndex = 85
        Me.BHB11.Text = "11"
        Me.BHB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB12
        '
        Me.BHB12.BackColor = System.Drawing.Color.Black
        Me.BHB12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB12.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB12.ForeColor = System.Drawing.Color.Lime
        Me.BHB12.Location = New System.Drawing.Point(749, 149)
        Me.BHB12.Name = "BHB12"
        Me.BHB12.Size = New System.Drawing.Size(26, 22)
        Me.BHB12.TabIndex = 84
        Me.BHB12.Text = "12"
        Me.BHB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB10
        '
        Me.BHB10.BackColor = System.Drawing.Color.Black
        Me.BHB10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB10.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB10.ForeColor = System.Drawing.Color.Lime
        Me.BHB10.Location = New System.Drawing.Point(606, 120)
        Me.BHB10.Name = "BHB10"
        Me.BHB10.Size = New System.Drawing.Size(26, 22)
        Me.BHB10.TabIndex = 83
        Me.BHB10.Text = "10"
        Me.BHB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB14
        '
        Me.BHB14.BackColor = System.Drawing.Color.Black
        Me.BHB14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB14.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB14.ForeColor = System.Drawing.Color.Lime
        Me.BHB14.Location = New System.Drawing.Point(640, 181)
        Me.BHB14.Name = "BHB14"
        Me.BHB14.Size = New System.Drawing.Size(26, 22)
        Me.BHB14.TabIndex = 82
        Me.BHB14.Text = "14"
        Me.BHB14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB13
        '
        Me.BHB13.BackColor = System.Drawing.Color.Black
        Me.BHB13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB13.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB13.ForeColor = System.Drawing.Color.Lime
        Me.BHB13.Location = New System.Drawing.Point(589, 283)
        Me.BHB13.Name = "BHB13"
        Me.BHB13.Size = New System.Drawing.Size(26, 22)
        Me.BHB13.TabIndex = 81
        Me.BHB13.Text = "13"
        Me.BHB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB9
        '
        Me.BHB9.BackColor = System.Drawing.Color.Black
        Me.BHB9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB9.ForeColor = System.Drawing.Color.Lime
        Me.BHB9.Location = New System.Drawing.Point(627, 469)
        Me.BHB9.Name = "BHB9"
        Me.BHB9.Size = New System.Drawing.Size(20, 22)
        Me.BHB9.TabIndex = 80
        Me.BHB9.Text = "9"
        Me.BHB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB8
        '
        Me.BHB8.BackColor = System.Drawing.Color.Black
        Me.BHB8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB8.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB8.ForeColor = System.Drawing.Color.Lime
        Me.BHB8.Location = New System.Drawing.Point(761, 522)
        Me.BHB8.Name = "BHB8"
        Me.BHB8.Size = New System.Drawing.Size(20, 22)
        Me.BHB8.TabIndex = 79
        Me.BHB8.Text = "8"
        Me.BHB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB7
        '
        Me.BHB7.BackColor = System.Drawing.Color.Black
        Me.BHB7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB7.ForeColor = System.Drawing.Color.Lime
        Me.BHB7.Location = New System.Drawing.Point(253, 475)
        Me.BHB7.Name = "BHB7"
        Me.BHB7.Size = New System.Drawing.Size(20, 22)
        Me.BHB7.TabIndex = 78
        Me.BHB7.Text = "7"
        Me.BHB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB6
        '
        Me.BHB6.BackColor = System.Drawing.Color.Black
        Me.BHB6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB6.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB6.ForeColor = System.Drawing.Color.Lime
        Me.BHB6.Location = New System.Drawing.Point(277, 565)
        Me.BHB6.Name = "BHB6"
        Me.BHB6.Size = New System.Drawing.Size(20, 22)
        Me.BHB6.TabIndex = 77
        Me.BHB6.Text = "6"
        Me.BHB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB4
        '
        Me.BHB4.BackColor = System.Drawing.Color.Black
        Me.BHB4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB4.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB4.ForeColor = System.Drawing.Color.Lime
        Me.BHB4.Location = New System.Drawing.Point(516, 545)
        Me.BHB4.Name = "BHB4"
        Me.BHB4.Size = New System.Drawing.Size(20, 22)
        Me.BHB4.TabIndex = 76
        Me.BHB4.Text = "4"
        Me.BHB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB3
        '
        Me.BHB3.BackColor = System.Drawing.Color.Black
        Me.BHB3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB3.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB3.ForeColor = System.Drawing.Color.Lime
        Me.BHB3.Location = New System.Drawing.Point(235, 565)
        Me.BHB3.Name = "BHB3"
        Me.BHB3.Size = New System.Drawing.Size(20, 22)
        Me.BHB3.TabIndex = 75
        Me.BHB3.Text = "3"
        Me.BHB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB2
        '
        Me.BHB2.BackColor = System.Drawing.Color.Black
        Me.BHB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB2.ForeColor = System.Drawing.Color.Lime
        Me.BHB2.Location = New System.Drawing.Point(136, 577)
        Me.BHB2.Name = "BHB2"
        Me.BHB2.Size = New System.Drawing.Size(20, 22)
        Me.BHB2.TabIndex = 74
        Me.BHB2.Text = "2"
        Me.BHB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BHB1
        '
        Me.BHB1.BackColor = System.Drawing.Color.Black
        Me.BHB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BHB1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BHB1.ForeColor = System.Drawing.Color.Lime
        Me.BHB1.Location = New System.Drawing.Point(16, 532)
        Me.BHB1.Name = "BHB1"
        Me.BHB1.Size = New System.Drawing.Size(20, 22)
        Me.BHB1.TabIndex = 73
        Me.BHB1.Text = "1"
        Me.BHB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MKSPJ1
        '
        Me.MKSPJ1.BackColor = System.Drawing.Color.Black
        Me.MKSPJ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MKSPJ1.Font = New System.Drawing.Font("GJFH", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MKSPJ1.ForeColor = System.Drawing.Color.Lime
        Me.MKSPJ1.Location = New System.Drawing.Point(604, 524)
        Me.MKSPJ1.Name = "MKSPJ1"
        Me.MKSPJ1.Size = New System.Drawing.Size(73, 19)
        Me.MKSPJ1.TabIndex = 4
        Me.MKSPJ1.Text = "C12@150"
        Me.MKSPJ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Black
        Me.Label38.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Magenta
        Me.Label38.Location = New System.Drawing.Point(231, 322)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 16)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "斜加筋"
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-2, -5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(903, 645)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.BH16)
        Me.TabPage1.Controls.Add(Me.BH15)
        Me.TabPage1.Controls.Add(Me.BH11)
        Me.TabPage1.Controls.Add(Me.BH12)
        Me.TabPage1.Controls.Add(Me.BH10)
        Me.TabPage1.Controls.Add(Me.BH14)
        Me.TabPage1.Controls.Add(Me.BH13)
        Me.TabPage1.Controls.Add(Me.BH9)
        Me.TabPage1.Controls.Add(Me.BH8)
        Me.TabPage1.Controls.Add(Me.BH7)
        Me.TabPage1.Controls.Add(Me.BH6)
        Me.TabPage1.Controls.Add(Me.BH5)
        Me.TabPage1.Controls.Add(Me.BH4)
        Me.TabPage1.Controls.Add(Me.BH3)
        Me.TabPage1.Controls.Add(Me.BH2)
        Me.TabPage1.Controls.Add(Me.BH1)
        Me.TabPage1.Controls.Add(Me.MKSPJ)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(902, 643)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "A型"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BH16
        '
        Me.BH16.BackColor = System.Drawing.Color.Black
        Me.BH16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH16.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH16.ForeColor = System.Drawing.Color.Lime
        Me.BH16.Location = New System.Drawing.Point(761, 59)
        Me.BH16.Name = "BH16"
        Me.BH16.Size = New System.Drawing.Size(26, 22)
        Me.BH16.TabIndex = 72
        Me.BH16.Text = "16"
        Me.BH16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH15
        '
        Me.BH15.BackColor = System.Drawing.Color.Black
        Me.BH15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH15.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH15.ForeColor = System.Drawing.Color.Lime
        Me.BH15.Location = New System.Drawing.Point(598, 61)
        Me.BH15.Name = "BH15"
        Me.BH15.Size = New System.Drawing.Size(26, 22)
        Me.BH15.TabIndex = 71
        Me.BH15.Text = "15"
        Me.BH15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH11
        '
        Me.BH11.BackColor = System.Drawing.Color.Black
        Me.BH11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH11.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH11.ForeColor = System.Drawing.Color.Lime
        Me.BH11.Location = New System.Drawing.Point(775, 116)
        Me.BH11.Name = "BH11"
        Me.BH11.Size = New System.Drawing.Size(26, 22)
        Me.BH11.TabIndex = 70
        Me.BH11.Text = "11"
        Me.BH11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH12
        '
        Me.BH12.BackColor = System.Drawing.Color.Black
        Me.BH12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH12.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH12.ForeColor = System.Drawing.Color.Lime
        Me.BH12.Location = New System.Drawing.Point(730, 159)
        Me.BH12.Name = "BH12"
        Me.BH12.Size = New System.Drawing.Size(26, 22)
        Me.BH12.TabIndex = 69
        Me.BH12.Text = "12"
        Me.BH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH10
        '
        Me.BH10.BackColor = System.Drawing.Color.Black
        Me.BH10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH10.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH10.ForeColor = System.Drawing.Color.Lime
        Me.BH10.Location = New System.Drawing.Point(592, 132)
        Me.BH10.Name = "BH10"
        Me.BH10.Size = New System.Drawing.Size(26, 22)
        Me.BH10.TabIndex = 68
        Me.BH10.Text = "10"
        Me.BH10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH14
        '
        Me.BH14.BackColor = System.Drawing.Color.Black
        Me.BH14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH14.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH14.ForeColor = System.Drawing.Color.Lime
        Me.BH14.Location = New System.Drawing.Point(792, 243)
        Me.BH14.Name = "BH14"
        Me.BH14.Size = New System.Drawing.Size(26, 22)
        Me.BH14.TabIndex = 67
        Me.BH14.Text = "14"
        Me.BH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH13
        '
        Me.BH13.BackColor = System.Drawing.Color.Black
        Me.BH13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH13.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH13.ForeColor = System.Drawing.Color.Lime
        Me.BH13.Location = New System.Drawing.Point(592, 191)
        Me.BH13.Name = "BH13"
        Me.BH13.Size = New System.Drawing.Size(26, 22)
        Me.BH13.TabIndex = 66
        Me.BH13.Text = "13"
        Me.BH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH9
        '
        Me.BH9.BackColor = System.Drawing.Color.Black
        Me.BH9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH9.ForeColor = System.Drawing.Color.Lime
        Me.BH9.Location = New System.Drawing.Point(611, 434)
        Me.BH9.Name = "BH9"
        Me.BH9.Size = New System.Drawing.Size(20, 22)
        Me.BH9.TabIndex = 65
        Me.BH9.Text = "9"
        Me.BH9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH8
        '
        Me.BH8.BackColor = System.Drawing.Color.Black
        Me.BH8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH8.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH8.ForeColor = System.Drawing.Color.Lime
        Me.BH8.Location = New System.Drawing.Point(752, 495)
        Me.BH8.Name = "BH8"
        Me.BH8.Size = New System.Drawing.Size(20, 22)
        Me.BH8.TabIndex = 64
        Me.BH8.Text = "8"
        Me.BH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH7
        '
        Me.BH7.BackColor = System.Drawing.Color.Black
        Me.BH7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH7.ForeColor = System.Drawing.Color.Lime
        Me.BH7.Location = New System.Drawing.Point(241, 476)
        Me.BH7.Name = "BH7"
        Me.BH7.Size = New System.Drawing.Size(20, 22)
        Me.BH7.TabIndex = 63
        Me.BH7.Text = "7"
        Me.BH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH6
        '
        Me.BH6.BackColor = System.Drawing.Color.Black
        Me.BH6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH6.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH6.ForeColor = System.Drawing.Color.Lime
        Me.BH6.Location = New System.Drawing.Point(265, 566)
        Me.BH6.Name = "BH6"
        Me.BH6.Size = New System.Drawing.Size(20, 22)
        Me.BH6.TabIndex = 61
        Me.BH6.Text = "6"
        Me.BH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH5
        '
        Me.BH5.BackColor = System.Drawing.Color.Black
        Me.BH5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH5.ForeColor = System.Drawing.Color.Lime
        Me.BH5.Location = New System.Drawing.Point(359, 578)
        Me.BH5.Name = "BH5"
        Me.BH5.Size = New System.Drawing.Size(20, 22)
        Me.BH5.TabIndex = 60
        Me.BH5.Text = "5"
        Me.BH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH4
        '
        Me.BH4.BackColor = System.Drawing.Color.Black
        Me.BH4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH4.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH4.ForeColor = System.Drawing.Color.Lime
        Me.BH4.Location = New System.Drawing.Point(496, 546)
        Me.BH4.Name = "BH4"
        Me.BH4.Size = New System.Drawing.Size(20, 22)
        Me.BH4.TabIndex = 59
        Me.BH4.Text = "4"
        Me.BH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH3
        '
        Me.BH3.BackColor = System.Drawing.Color.Black
        Me.BH3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH3.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH3.ForeColor = System.Drawing.Color.Lime
        Me.BH3.Location = New System.Drawing.Point(223, 566)
        Me.BH3.Name = "BH3"
        Me.BH3.Size = New System.Drawing.Size(20, 22)
        Me.BH3.TabIndex = 58
        Me.BH3.Text = "3"
        Me.BH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH2
        '
        Me.BH2.BackColor = System.Drawing.Color.Black
        Me.BH2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH2.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH2.ForeColor = System.Drawing.Color.Lime
        Me.BH2.Location = New System.Drawing.Point(124, 579)
        Me.BH2.Name = "BH2"
        Me.BH2.Size = New System.Drawing.Size(20, 22)
        Me.BH2.TabIndex = 57
        Me.BH2.Text = "2"
        Me.BH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BH1
        '
        Me.BH1.BackColor = System.Drawing.Color.Black
        Me.BH1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BH1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BH1.ForeColor = System.Drawing.Color.Lime
        Me.BH1.Location = New System.Drawing.Point(10, 533)
        Me.BH1.Name = "BH1"
        Me.BH1.Size = New System.Drawing.Size(20, 22)
        Me.BH1.TabIndex = 56
        Me.BH1.Text = "1"
        Me.BH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MKSPJ
        '
        Me.MKSPJ.BackColor = System.Drawing.Color.Black
        Me.MKSPJ.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MKSPJ.Font = New System.Drawing.Font("GJFH", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MKSPJ.ForeColor = System.Drawing.Color.Cyan
        Me.MKSPJ.Location = New System.Drawing.Point(552, 525)
        Me.MKSPJ.Name = "MKSPJ"
        Me.MKSPJ.Size = New System.Drawing.Size(69, 19)
        Me.MKSPJ.TabIndex = 55
        Me.MKSPJ.Text = "C12@150"
        Me.MKSPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Black
        Me.Label37.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Magenta
        Me.Label37.Location = New System.Drawing.Point(227, 330)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 16)
        Me.Label37.TabIndex = 54
        Me.Label37.Text = "斜加筋"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(576, 315)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 12)
        Me.Label32.TabIndex = 53
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-3, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(910, 646)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        '门框类型
        '
        Me.门框类型.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.门框类型.Controls.Add(Me.TabPage1)
        Me.门框类型.Controls.Add(Me.TabPage2)
        Me.门框类型.Controls.Add(Me.TabPage4)
        Me.门框类型.Location = New System.Drawing.Point(1, 29)
        Me.门框类型.Multiline = True
        Me.门框类型.Name = "门框类型"
        Me.门框类型.Padding = New System.Drawing.Point(3, 3)
        Me.门框类型.SelectedIndex = 0
        Me.门框类型.Size = New System.Drawing.Size(910, 671)
        Me.门框类型.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.门框类型.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.Location = New System.Drawing.Point(780, 680)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 17)
        Me.Label33.TabIndex = 25
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.T2)
        Me.GroupBox3.Controls.Add(Me.T1)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.HH4)
        Me.GroupBox3.Controls.Add(Me.AA4)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.YQH1)
        Me.GroupBox3.Controls.Add(Me.ZQH1)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.HH3)
        Me.GroupBox3.Controls.Add(Me.AA3)
        Me.GroupBox3.Controls.Add(Me.AA)
        Me.GroupBox3.Controls.Add(Me.AA2)
        Me.GroupBox3.Controls.Add(Me.AA1)
        Me.GroupBox3.Controls.Add(Me.HH)
        Me.GroupBox3.Controls.Add(Me.HH1)
        Me.GroupBox3.Controls.Add(Me.HH2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(922, 372)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(183, 197)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "C,D型尺寸输入"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(97, 149)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 17)
        Me.Label25.TabIndex = 80
        Me.Label25.Tag = ""
        Me.Label25.Text = "t2"
        '
        'T2
        '
        Me.T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Blue
        Me.T2.FormattingEnabled = True
        Me.T2.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.T2.Location = New System.Drawing.Point(121, 145)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(58, 25)
        Me.T2.TabIndex = 82
        Me.T2.Text = "500"
        '
        'T1
        '
        Me.T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Blue
        Me.T1.FormattingEnabled = True
        Me.T1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.T1.Location = New System.Drawing.Point(30, 145)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(59, 25)
        Me.T1.TabIndex = 81
        Me.T1.Text = "200"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(7, 149)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 17)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "t1"
        '
        'HH4
        '
        Me.HH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH4.ForeColor = System.Drawing.Color.Blue
        Me.HH4.FormattingEnabled = True
        Me.HH4.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "550", "600", "700", "800", "900", "1000"})
        Me.HH4.Location = New System.Drawing.Point(120, 119)
        Me.HH4.Name = "HH4"
        Me.HH4.Size = New System.Drawing.Size(59, 25)
        Me.HH4.TabIndex = 78
        Me.HH4.Text = "300"
        '
        'AA4
        '
        Me.AA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AA4.ForeColor = System.Drawing.Color.Blue
        Me.AA4.FormattingEnabled = True
        Me.AA4.Items.AddRange(New Object() {"1000", "1100", "1200", "1300", "1400", "1500", "1600", "1700", "1800", "1900", "2000"})
        Me.AA4.Location = New System.Drawing.Point(30, 119)
        Me.AA4.Name = "AA4"
        Me.AA4.Size = New System.Drawing.Size(59, 25)
        Me.AA4.TabIndex = 77
        Me.AA4.Text = "500"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(94, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 17)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "h4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(5, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 17)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "a4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(96, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 17)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "右"
        '
        'YQH1
        '
        Me.YQH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YQH1.ForeColor = System.Drawing.Color.Blue
        Me.YQH1.FormattingEnabled = True
        Me.YQH1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.YQH1.Location = New System.Drawing.Point(121, 171)
        Me.YQH1.Name = "YQH1"
        Me.YQH1.Size = New System.Drawing.Size(58, 25)
        Me.YQH1.TabIndex = 74
        Me.YQH1.Text = "300"
        '
        'ZQH1
        '
        Me.ZQH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZQH1.ForeColor = System.Drawing.Color.Blue
        Me.ZQH1.FormattingEnabled = True
        Me.ZQH1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.ZQH1.Location = New System.Drawing.Point(30, 171)
        Me.ZQH1.Name = "ZQH1"
        Me.ZQH1.Size = New System.Drawing.Size(59, 25)
        Me.ZQH1.TabIndex = 73
        Me.ZQH1.Text = "300"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "左"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(96, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 17)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "h2"
        '
        'HH3
        '
        Me.HH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH3.ForeColor = System.Drawing.Color.Blue
        Me.HH3.FormattingEnabled = True
        Me.HH3.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "550", "600", "700", "800", "900", "1000"})
        Me.HH3.Location = New System.Drawing.Point(120, 93)
        Me.HH3.Name = "HH3"
        Me.HH3.Size = New System.Drawing.Size(59, 25)
        Me.HH3.TabIndex = 69
        Me.HH3.Text = "200"
        '
        'AA3
        '
        Me.AA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AA3.ForeColor = System.Drawing.Color.Blue
        Me.AA3.FormattingEnabled = True
        Me.AA3.Items.AddRange(New Object() {"1000", "1100", "1200", "1300", "1400", "1500", "1600", "1700", "1800", "1900", "2000"})
        Me.AA3.Location = New System.Drawing.Point(30, 93)
        Me.AA3.Name = "AA3"
        Me.AA3.Size = New System.Drawing.Size(59, 25)
        Me.AA3.TabIndex = 68
        Me.AA3.Text = "300"
        '
        'AA
        '
        Me.AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AA.ForeColor = System.Drawing.Color.Blue
        Me.AA.FormattingEnabled = True
        Me.AA.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.AA.Location = New System.Drawing.Point(30, 67)
        Me.AA.Name = "AA"
        Me.AA.Size = New System.Drawing.Size(59, 25)
        Me.AA.TabIndex = 67
        Me.AA.Text = "1000"
        '
        'AA2
        '
        Me.AA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AA2.ForeColor = System.Drawing.Color.Blue
        Me.AA2.FormattingEnabled = True
        Me.AA2.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.AA2.Location = New System.Drawing.Point(30, 41)
        Me.AA2.Name = "AA2"
        Me.AA2.Size = New System.Drawing.Size(59, 25)
        Me.AA2.TabIndex = 66
        Me.AA2.Text = "200"
        '
        'AA1
        '
        Me.AA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AA1.ForeColor = System.Drawing.Color.Blue
        Me.AA1.FormattingEnabled = True
        Me.AA1.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "450", "500", "600", "700", "800", "900", "1000"})
        Me.AA1.Location = New System.Drawing.Point(30, 15)
        Me.AA1.Name = "AA1"
        Me.AA1.Size = New System.Drawing.Size(59, 25)
        Me.AA1.TabIndex = 65
        Me.AA1.Text = "500"
        '
        'HH
        '
        Me.HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH.ForeColor = System.Drawing.Color.Blue
        Me.HH.FormattingEnabled = True
        Me.HH.Items.AddRange(New Object() {"1500", "1800", "2000", "2200", "2500", "3000"})
        Me.HH.Location = New System.Drawing.Point(120, 67)
        Me.HH.Name = "HH"
        Me.HH.Size = New System.Drawing.Size(59, 25)
        Me.HH.TabIndex = 64
        Me.HH.Text = "2000"
        '
        'HH1
        '
        Me.HH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH1.ForeColor = System.Drawing.Color.Blue
        Me.HH1.FormattingEnabled = True
        Me.HH1.Items.AddRange(New Object() {"1500", "1800", "2000", "2200", "2500", "3000"})
        Me.HH1.Location = New System.Drawing.Point(120, 15)
        Me.HH1.Name = "HH1"
        Me.HH1.Size = New System.Drawing.Size(59, 25)
        Me.HH1.TabIndex = 63
        Me.HH1.Text = "1000"
        '
        'HH2
        '
        Me.HH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HH2.ForeColor = System.Drawing.Color.Blue
        Me.HH2.FormattingEnabled = True
        Me.HH2.Items.AddRange(New Object() {"200", "250", "300", "350", "400", "500"})
        Me.HH2.Location = New System.Drawing.Point(120, 41)
        Me.HH2.Name = "HH2"
        Me.HH2.Size = New System.Drawing.Size(59, 25)
        Me.HH2.TabIndex = 62
        Me.HH2.Text = "200"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(95, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 17)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "h3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 17)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "a3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(10, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 17)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "a"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(4, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 17)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "a2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 17)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "a1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(95, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 17)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "h1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(100, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 17)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "h"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.加筋长度)
        Me.GroupBox4.Controls.Add(Me.斜加筋)
        Me.GroupBox4.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(1111, 482)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(142, 87)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "附加钢筋"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(2, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 17)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "钢筋长度"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(2, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 17)
        Me.Label35.TabIndex = 65
        Me.Label35.Text = "数量规格"
        '
        '加筋长度
        '
        Me.加筋长度.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.加筋长度.ForeColor = System.Drawing.Color.Blue
        Me.加筋长度.FormattingEnabled = True
        Me.加筋长度.Items.AddRange(New Object() {"1500", "1800", "2000", "2200", "2500", "3000"})
        Me.加筋长度.Location = New System.Drawing.Point(79, 50)
        Me.加筋长度.Name = "加筋长度"
        Me.加筋长度.Size = New System.Drawing.Size(60, 23)
        Me.加筋长度.TabIndex = 64
        Me.加筋长度.Text = "2000"
        '
        '斜加筋
        '
        Me.斜加筋.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.斜加筋.ForeColor = System.Drawing.Color.Blue
        Me.斜加筋.FormattingEnabled = True
        Me.斜加筋.Items.AddRange(New Object() {"2C14", "3C14", "4C14", "2C16", "3C16", "4C16", "2C18", "3C18", "4C18"})
        Me.斜加筋.Location = New System.Drawing.Point(79, 23)
        Me.斜加筋.Name = "斜加筋"
        Me.斜加筋.Size = New System.Drawing.Size(60, 22)
        Me.斜加筋.TabIndex = 34
        Me.斜加筋.Text = "4C18"
        '
        '门框柱数据输入
        '
        Me.门框柱数据输入.Controls.Add(Me.CheckBox1)
        Me.门框柱数据输入.Controls.Add(Me.Label5)
        Me.门框柱数据输入.Controls.Add(Me.Label30)
        Me.门框柱数据输入.Controls.Add(Me.TextBox51)
        Me.门框柱数据输入.Controls.Add(Me.总数量)
        Me.门框柱数据输入.Controls.Add(Me.套根数)
        Me.门框柱数据输入.Controls.Add(Me.TextBox49)
        Me.门框柱数据输入.Controls.Add(Me.数量)
        Me.门框柱数据输入.Controls.Add(Me.Label46)
        Me.门框柱数据输入.Controls.Add(Me.MC)
        Me.门框柱数据输入.Controls.Add(Me.Label45)
        Me.门框柱数据输入.Controls.Add(Me.LX)
        Me.门框柱数据输入.Controls.Add(Me.Label44)
        Me.门框柱数据输入.Controls.Add(Me.GJ)
        Me.门框柱数据输入.Controls.Add(Me.Label43)
        Me.门框柱数据输入.Controls.Add(Me.Label42)
        Me.门框柱数据输入.Controls.Add(Me.HJ)
        Me.门框柱数据输入.Controls.Add(Me.Label41)
        Me.门框柱数据输入.Controls.Add(Me.BJ)
        Me.门框柱数据输入.Controls.Add(Me.Label40)
        Me.门框柱数据输入.Controls.Add(Me.JJ)
        Me.门框柱数据输入.Controls.Add(Me.JM)
        Me.门框柱数据输入.Controls.Add(Me.Label39)
        Me.门框柱数据输入.Location = New System.Drawing.Point(921, 570)
        Me.门框柱数据输入.Name = "门框柱数据输入"
        Me.门框柱数据输入.Size = New System.Drawing.Size(331, 107)
        Me.门框柱数据输入.TabIndex = 28
        Me.门框柱数据输入.TabStop = False
        Me.门框柱数据输入.Text = "门框柱数据输入"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(233, 64)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 18)
        Me.CheckBox1.TabIndex = 106
        Me.CheckBox1.Text = "角筋为长筋"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(267, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 14)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Label5"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(232, 87)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 14)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "时间:"
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("楷体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox51.ForeColor = System.Drawing.Color.Red
        Me.TextBox51.Location = New System.Drawing.Point(283, 36)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(46, 21)
        Me.TextBox51.TabIndex = 103
        Me.TextBox51.Text = "25"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '总数量
        '
        Me.总数量.BackColor = System.Drawing.SystemColors.Control
        Me.总数量.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.总数量.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.总数量.ForeColor = System.Drawing.Color.Black
        Me.总数量.Location = New System.Drawing.Point(233, 39)
        Me.总数量.Name = "总数量"
        Me.总数量.Size = New System.Drawing.Size(49, 16)
        Me.总数量.TabIndex = 102
        Me.总数量.Text = "数  量"
        Me.总数量.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '套根数
        '
        Me.套根数.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.套根数.ForeColor = System.Drawing.Color.Magenta
        Me.套根数.FormattingEnabled = True
        Me.套根数.Items.AddRange(New Object() {"2+2", "3+3", "3+2", "2+3"})
        Me.套根数.Location = New System.Drawing.Point(283, 13)
        Me.套根数.Name = "套根数"
        Me.套根数.Size = New System.Drawing.Size(46, 22)
        Me.套根数.TabIndex = 101
        Me.套根数.Text = "2+2"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.Black
        Me.TextBox49.Location = New System.Drawing.Point(235, 17)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(45, 16)
        Me.TextBox49.TabIndex = 100
        Me.TextBox49.Text = "套根数"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '数量
        '
        Me.数量.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.数量.ForeColor = System.Drawing.Color.Blue
        Me.数量.FormattingEnabled = True
        Me.数量.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.数量.Location = New System.Drawing.Point(44, 36)
        Me.数量.Name = "数量"
        Me.数量.Size = New System.Drawing.Size(75, 22)
        Me.数量.TabIndex = 67
        Me.数量.Text = "2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(7, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 14)
        Me.Label46.TabIndex = 66
        Me.Label46.Tag = " "
        Me.Label46.Text = "数量"
        '
        'MC
        '
        Me.MC.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MC.ForeColor = System.Drawing.Color.Blue
        Me.MC.FormattingEnabled = True
        Me.MC.Items.AddRange(New Object() {"MKZ1", "MKZ2", "MKZ3"})
        Me.MC.Location = New System.Drawing.Point(44, 13)
        Me.MC.Name = "MC"
        Me.MC.Size = New System.Drawing.Size(75, 22)
        Me.MC.TabIndex = 65
        Me.MC.Text = "MKZ1"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.Location = New System.Drawing.Point(7, 17)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 14)
        Me.Label45.TabIndex = 64
        Me.Label45.Tag = " "
        Me.Label45.Text = "名称"
        '
        'LX
        '
        Me.LX.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LX.ForeColor = System.Drawing.Color.Blue
        Me.LX.FormattingEnabled = True
        Me.LX.Items.AddRange(New Object() {"5*5", "6*6", "7*7", "8*8"})
        Me.LX.Location = New System.Drawing.Point(157, 82)
        Me.LX.Name = "LX"
        Me.LX.Size = New System.Drawing.Size(75, 22)
        Me.LX.TabIndex = 59
        Me.LX.Text = "4*4"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(122, 87)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 14)
        Me.Label44.TabIndex = 58
        Me.Label44.Tag = " "
        Me.Label44.Text = "类型"
        '
        'GJ
        '
        Me.GJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GJ.ForeColor = System.Drawing.Color.Blue
        Me.GJ.FormattingEnabled = True
        Me.GJ.Items.AddRange(New Object() {"C12@150", "C12@180", "C12@200", "C14@150", "C14@200", "C16@150", "C16@200"})
        Me.GJ.Location = New System.Drawing.Point(157, 59)
        Me.GJ.Name = "GJ"
        Me.GJ.Size = New System.Drawing.Size(75, 22)
        Me.GJ.TabIndex = 57
        Me.GJ.Text = "C12@150"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(122, 63)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 14)
        Me.Label43.TabIndex = 56
        Me.Label43.Tag = " "
        Me.Label43.Text = "箍筋"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.Location = New System.Drawing.Point(126, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 14)
        Me.Label42.TabIndex = 55
        Me.Label42.Tag = " "
        Me.Label42.Text = "H侧"
        '
        'HJ
        '
        Me.HJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HJ.ForeColor = System.Drawing.Color.Blue
        Me.HJ.FormattingEnabled = True
        Me.HJ.Items.AddRange(New Object() {"4C14", "4C16", "4C18", "4C20", "4C22", "4C25", "4C28", "4C32"})
        Me.HJ.Location = New System.Drawing.Point(157, 36)
        Me.HJ.Name = "HJ"
        Me.HJ.Size = New System.Drawing.Size(75, 22)
        Me.HJ.TabIndex = 54
        Me.HJ.Text = "4C20"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.Location = New System.Drawing.Point(126, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 14)
        Me.Label41.TabIndex = 53
        Me.Label41.Tag = " "
        Me.Label41.Text = "B侧"
        '
        'BJ
        '
        Me.BJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BJ.ForeColor = System.Drawing.Color.Blue
        Me.BJ.FormattingEnabled = True
        Me.BJ.Items.AddRange(New Object() {"4C14", "4C16", "4C18", "4C20", "4C22", "4C25", "4C28", "4C32"})
        Me.BJ.Location = New System.Drawing.Point(157, 13)
        Me.BJ.Name = "BJ"
        Me.BJ.Size = New System.Drawing.Size(75, 22)
        Me.BJ.TabIndex = 52
        Me.BJ.Text = "4C20"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 87)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 14)
        Me.Label40.TabIndex = 51
        Me.Label40.Tag = " "
        Me.Label40.Text = "角筋"
        '
        'JJ
        '
        Me.JJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JJ.ForeColor = System.Drawing.Color.Blue
        Me.JJ.FormattingEnabled = True
        Me.JJ.Items.AddRange(New Object() {"4C14", "4C16", "4C18", "4C20", "4C22", "4C25", "4C28", "4C32"})
        Me.JJ.Location = New System.Drawing.Point(44, 82)
        Me.JJ.Name = "JJ"
        Me.JJ.Size = New System.Drawing.Size(75, 22)
        Me.JJ.TabIndex = 50
        Me.JJ.Text = "4C20"
        '
        'JM
        '
        Me.JM.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.JM.ForeColor = System.Drawing.Color.Blue
        Me.JM.FormattingEnabled = True
        Me.JM.Items.AddRange(New Object() {"600*600", "700*700", "800*800"})
        Me.JM.Location = New System.Drawing.Point(44, 59)
        Me.JM.Name = "JM"
        Me.JM.Size = New System.Drawing.Size(75, 22)
        Me.JM.TabIndex = 49
        Me.JM.Tag = "                               "
        Me.JM.Text = "500*500"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.Location = New System.Drawing.Point(7, 64)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 14)
        Me.Label39.TabIndex = 48
        Me.Label39.Tag = " "
        Me.Label39.Text = "截面"
        '
        '人防计算软件
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 26)
        Me.Controls.Add(Me.门框柱数据输入)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.门框类型)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("楷体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1265, 730)
        Me.MinimumSize = New System.Drawing.Size(335, 50)
        Me.Name = "人防计算软件"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "欢迎您使用E-JIN人防计算工具，祝您工作愉快！！"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.门框类型.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.门框柱数据输入.ResumeLayout(False)
        Me.门框柱数据输入.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
