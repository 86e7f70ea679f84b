<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 设置
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DTKJ = New System.Windows.Forms.ComboBox
        Me.BHC = New System.Windows.Forms.ComboBox
        Me.SBKJ = New System.Windows.Forms.ComboBox
        Me.JCKJ = New System.Windows.Forms.ComboBox
        Me.DJXS = New System.Windows.Forms.ComboBox
        Me.MG = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.FS = New System.Windows.Forms.CheckBox
        Me.ZJ3 = New System.Windows.Forms.TextBox
        Me.ZJ2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ZJ1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GJNX3 = New System.Windows.Forms.RadioButton
        Me.GJNX2 = New System.Windows.Forms.RadioButton
        Me.GJNX1 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.WZCD = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.插筋通长设置 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.DWGS = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(421, 215)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 24)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 24)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DTKJ)
        Me.GroupBox1.Controls.Add(Me.BHC)
        Me.GroupBox1.Controls.Add(Me.SBKJ)
        Me.GroupBox1.Controls.Add(Me.JCKJ)
        Me.GroupBox1.Controls.Add(Me.DJXS)
        Me.GroupBox1.Controls.Add(Me.MG)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(274, 97)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "公用设置"
        '
        'DTKJ
        '
        Me.DTKJ.ForeColor = System.Drawing.Color.Magenta
        Me.DTKJ.FormattingEnabled = True
        Me.DTKJ.Items.AddRange(New Object() {"70", "80", "90", "100", "120", "150"})
        Me.DTKJ.Location = New System.Drawing.Point(222, 69)
        Me.DTKJ.Name = "DTKJ"
        Me.DTKJ.Size = New System.Drawing.Size(44, 20)
        Me.DTKJ.TabIndex = 17
        Me.DTKJ.Text = "100"
        '
        'BHC
        '
        Me.BHC.ForeColor = System.Drawing.Color.Magenta
        Me.BHC.FormattingEnabled = True
        Me.BHC.Items.AddRange(New Object() {"15", "20", "25", "30", "35", "40", "50"})
        Me.BHC.Location = New System.Drawing.Point(68, 69)
        Me.BHC.Name = "BHC"
        Me.BHC.Size = New System.Drawing.Size(44, 20)
        Me.BHC.TabIndex = 16
        Me.BHC.Text = "25"
        '
        'SBKJ
        '
        Me.SBKJ.ForeColor = System.Drawing.Color.Magenta
        Me.SBKJ.FormattingEnabled = True
        Me.SBKJ.Items.AddRange(New Object() {"30", "50", "80", "100"})
        Me.SBKJ.Location = New System.Drawing.Point(221, 43)
        Me.SBKJ.Name = "SBKJ"
        Me.SBKJ.Size = New System.Drawing.Size(44, 20)
        Me.SBKJ.TabIndex = 15
        Me.SBKJ.Text = "30"
        '
        'JCKJ
        '
        Me.JCKJ.ForeColor = System.Drawing.Color.Magenta
        Me.JCKJ.FormattingEnabled = True
        Me.JCKJ.Items.AddRange(New Object() {"70", "80", "90", "100", "120", "150"})
        Me.JCKJ.Location = New System.Drawing.Point(68, 43)
        Me.JCKJ.Name = "JCKJ"
        Me.JCKJ.Size = New System.Drawing.Size(44, 20)
        Me.JCKJ.TabIndex = 14
        Me.JCKJ.Text = "100"
        '
        'DJXS
        '
        Me.DJXS.ForeColor = System.Drawing.Color.Magenta
        Me.DJXS.FormattingEnabled = True
        Me.DJXS.Items.AddRange(New Object() {"1", "1.2", "1.4", "1.6"})
        Me.DJXS.Location = New System.Drawing.Point(221, 16)
        Me.DJXS.Name = "DJXS"
        Me.DJXS.Size = New System.Drawing.Size(44, 20)
        Me.DJXS.TabIndex = 13
        Me.DJXS.Text = "1.4"
        '
        'MG
        '
        Me.MG.ForeColor = System.Drawing.Color.Magenta
        Me.MG.FormattingEnabled = True
        Me.MG.Items.AddRange(New Object() {"27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41"})
        Me.MG.Location = New System.Drawing.Point(68, 18)
        Me.MG.Name = "MG"
        Me.MG.Size = New System.Drawing.Size(44, 20)
        Me.MG.TabIndex = 12
        Me.MG.Text = "34"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(161, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "端头扣减"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "保 护 层"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(161, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "上部扣减"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "基础扣减"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(161, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "搭接系数"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "锚固倍数"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.FS)
        Me.GroupBox2.Controls.Add(Me.ZJ3)
        Me.GroupBox2.Controls.Add(Me.ZJ2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ZJ1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 109)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " 接头类型"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(197, 12)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "4.如果采用直螺纹丝扣类型用正反丝"
        '
        'FS
        '
        Me.FS.AutoSize = True
        Me.FS.Checked = True
        Me.FS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FS.Location = New System.Drawing.Point(238, 83)
        Me.FS.Name = "FS"
        Me.FS.Size = New System.Drawing.Size(15, 14)
        Me.FS.TabIndex = 6
        Me.FS.UseVisualStyleBackColor = True
        '
        'ZJ3
        '
        Me.ZJ3.ForeColor = System.Drawing.Color.Red
        Me.ZJ3.Location = New System.Drawing.Point(236, 58)
        Me.ZJ3.Name = "ZJ3"
        Me.ZJ3.Size = New System.Drawing.Size(34, 21)
        Me.ZJ3.TabIndex = 5
        Me.ZJ3.Text = "25"
        Me.ZJ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ZJ2
        '
        Me.ZJ2.ForeColor = System.Drawing.Color.Red
        Me.ZJ2.Location = New System.Drawing.Point(236, 35)
        Me.ZJ2.Name = "ZJ2"
        Me.ZJ2.Size = New System.Drawing.Size(34, 21)
        Me.ZJ2.TabIndex = 4
        Me.ZJ2.Text = "22"
        Me.ZJ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(233, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "2.采用<电渣焊>-钢筋直径≥1项与≤该数值"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(191, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "3.采用<直螺纹>-钢筋直径≥该数值"
        '
        'ZJ1
        '
        Me.ZJ1.ForeColor = System.Drawing.Color.Red
        Me.ZJ1.Location = New System.Drawing.Point(236, 13)
        Me.ZJ1.Name = "ZJ1"
        Me.ZJ1.Size = New System.Drawing.Size(34, 21)
        Me.ZJ1.TabIndex = 1
        Me.ZJ1.Text = "16"
        Me.ZJ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(209, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "1.采用<搭  接>，钢筋直径小于该数值"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GJNX3)
        Me.GroupBox3.Controls.Add(Me.GJNX2)
        Me.GroupBox3.Controls.Add(Me.GJNX1)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(291, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 44)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "门框箍筋形式"
        '
        'GJNX3
        '
        Me.GJNX3.AutoSize = True
        Me.GJNX3.Location = New System.Drawing.Point(211, 17)
        Me.GJNX3.Name = "GJNX3"
        Me.GJNX3.Size = New System.Drawing.Size(53, 16)
        Me.GJNX3.TabIndex = 2
        Me.GJNX3.Text = "类型3"
        Me.GJNX3.UseVisualStyleBackColor = True
        '
        'GJNX2
        '
        Me.GJNX2.AutoSize = True
        Me.GJNX2.Location = New System.Drawing.Point(110, 17)
        Me.GJNX2.Name = "GJNX2"
        Me.GJNX2.Size = New System.Drawing.Size(53, 16)
        Me.GJNX2.TabIndex = 1
        Me.GJNX2.Text = "类型2"
        Me.GJNX2.UseVisualStyleBackColor = True
        '
        'GJNX1
        '
        Me.GJNX1.AutoSize = True
        Me.GJNX1.Checked = True
        Me.GJNX1.Location = New System.Drawing.Point(12, 17)
        Me.GJNX1.Name = "GJNX1"
        Me.GJNX1.Size = New System.Drawing.Size(53, 16)
        Me.GJNX1.TabIndex = 0
        Me.GJNX1.TabStop = True
        Me.GJNX1.Text = "类型1"
        Me.GJNX1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(Me.WZCD)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.插筋通长设置)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.DWGS)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(291, 60)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(274, 153)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "门框柱设置选项"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(259, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "D"
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.Color.Magenta
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New System.Drawing.Point(229, 102)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(33, 20)
        Me.ComboBox1.TabIndex = 53
        Me.ComboBox1.Text = "2"
        '
        'WZCD
        '
        Me.WZCD.ForeColor = System.Drawing.Color.Magenta
        Me.WZCD.FormattingEnabled = True
        Me.WZCD.Items.AddRange(New Object() {"10+10", "12+12", "15+15"})
        Me.WZCD.Location = New System.Drawing.Point(199, 125)
        Me.WZCD.Name = "WZCD"
        Me.WZCD.Size = New System.Drawing.Size(57, 20)
        Me.WZCD.TabIndex = 9
        Me.WZCD.Text = "15+12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(215, 12)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "4 .C型1、4#箍筋密闭门垛定位箍筋数量"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(167, 12)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "5.门头柱：插筋+封头弯折长度"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 85)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(119, 12)
        Me.Label16.TabIndex = 51
        Me.Label16.Tag = " "
        Me.Label16.Text = "3 .插筋是否通长设置"
        '
        '插筋通长设置
        '
        Me.插筋通长设置.AutoSize = True
        Me.插筋通长设置.Location = New System.Drawing.Point(131, 85)
        Me.插筋通长设置.Name = "插筋通长设置"
        Me.插筋通长设置.Size = New System.Drawing.Size(15, 14)
        Me.插筋通长设置.TabIndex = 50
        Me.插筋通长设置.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(166, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "个。"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(56, 63)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(197, 12)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "注：如果不填写则按层高默认计算！"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(162, 78)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 22)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "箍筋个数计算"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(7, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 12)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "个计算。"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(215, 37)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(47, 21)
        Me.TextBox10.TabIndex = 4
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(6, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(203, 12)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "2 .当门框柱筋采用搭接时箍筋数量按"
        '
        'DWGS
        '
        Me.DWGS.ForeColor = System.Drawing.Color.Magenta
        Me.DWGS.FormattingEnabled = True
        Me.DWGS.Items.AddRange(New Object() {"3+2", "4+2", "5+2"})
        Me.DWGS.Location = New System.Drawing.Point(104, 15)
        Me.DWGS.Name = "DWGS"
        Me.DWGS.Size = New System.Drawing.Size(56, 20)
        Me.DWGS.TabIndex = 2
        Me.DWGS.Text = "3+2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 12)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "1 .定位箍筋数量"
        '
        '设置
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(574, 256)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(580, 285)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(580, 285)
        Me.Name = "设置"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "计算设置"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GJNX2 As System.Windows.Forms.RadioButton
    Friend WithEvents GJNX1 As System.Windows.Forms.RadioButton
    Friend WithEvents ZJ1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ZJ3 As System.Windows.Forms.TextBox
    Friend WithEvents ZJ2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FS As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents JCKJ As System.Windows.Forms.ComboBox
    Friend WithEvents DJXS As System.Windows.Forms.ComboBox
    Friend WithEvents MG As System.Windows.Forms.ComboBox
    Friend WithEvents DTKJ As System.Windows.Forms.ComboBox
    Friend WithEvents BHC As System.Windows.Forms.ComboBox
    Friend WithEvents SBKJ As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents DWGS As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GJNX3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents 插筋通长设置 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents WZCD As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
