<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 人防计算软件
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents YQH1 As System.Windows.Forms.ComboBox
    Friend WithEvents ZQH1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HH3 As System.Windows.Forms.ComboBox
    Friend WithEvents AA3 As System.Windows.Forms.ComboBox
    Friend WithEvents AA As System.Windows.Forms.ComboBox
    Friend WithEvents AA2 As System.Windows.Forms.ComboBox
    Friend WithEvents AA1 As System.Windows.Forms.ComboBox
    Friend WithEvents HH As System.Windows.Forms.ComboBox
    Friend WithEvents HH1 As System.Windows.Forms.ComboBox
    Friend WithEvents HH2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents 加筋长度 As System.Windows.Forms.ComboBox
    Friend WithEvents 斜加筋 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.ComboBox
    Friend WithEvents T1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents 导出CD型料表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents U9 As System.Windows.Forms.CheckBox
    Friend WithEvents U15 As System.Windows.Forms.CheckBox
    Friend WithEvents U4 As System.Windows.Forms.CheckBox
    Friend WithEvents U1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MKSPJ As System.Windows.Forms.TextBox
    Friend WithEvents MKSPJ1 As System.Windows.Forms.TextBox
    Friend WithEvents 门框柱数据输入 As System.Windows.Forms.GroupBox
    Friend WithEvents LX As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents HJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents BJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents JJ As System.Windows.Forms.ComboBox
    Friend WithEvents JM As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LJCD As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents 双层 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents 数量 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents MC As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents BH2 As System.Windows.Forms.TextBox
    Friend WithEvents BH1 As System.Windows.Forms.TextBox
    Friend WithEvents BH16 As System.Windows.Forms.TextBox
    Friend WithEvents BH15 As System.Windows.Forms.TextBox
    Friend WithEvents BH11 As System.Windows.Forms.TextBox
    Friend WithEvents BH12 As System.Windows.Forms.TextBox
    Friend WithEvents BH10 As System.Windows.Forms.TextBox
    Friend WithEvents BH14 As System.Windows.Forms.TextBox
    Friend WithEvents BH13 As System.Windows.Forms.TextBox
    Friend WithEvents BH9 As System.Windows.Forms.TextBox
    Friend WithEvents BH8 As System.Windows.Forms.TextBox
    Friend WithEvents BH7 As System.Windows.Forms.TextBox
    Friend WithEvents BH6 As System.Windows.Forms.TextBox
    Friend WithEvents BH5 As System.Windows.Forms.TextBox
    Friend WithEvents BH4 As System.Windows.Forms.TextBox
    Friend WithEvents BH3 As System.Windows.Forms.TextBox
    Friend WithEvents 导出门框柱料表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BHB16 As System.Windows.Forms.TextBox
    Friend WithEvents BHB15 As System.Windows.Forms.TextBox
    Friend WithEvents BHB11 As System.Windows.Forms.TextBox
    Friend WithEvents BHB12 As System.Windows.Forms.TextBox
    Friend WithEvents BHB10 As System.Windows.Forms.TextBox
    Friend WithEvents BHB14 As System.Windows.Forms.TextBox
    Friend WithEvents BHB13 As System.Windows.Forms.TextBox
    Friend WithEvents BHB9 As System.Windows.Forms.TextBox
    Friend WithEvents BHB8 As System.Windows.Forms.TextBox
    Friend WithEvents BHB7 As System.Windows.Forms.TextBox
    Friend WithEvents BHB6 As System.Windows.Forms.TextBox
    Friend WithEvents BHB4 As System.Windows.Forms.TextBox
    Friend WithEvents BHB3 As System.Windows.Forms.TextBox
    Friend WithEvents BHB2 As System.Windows.Forms.TextBox
    Friend WithEvents BHB1 As System.Windows.Forms.TextBox
    Friend WithEvents BHC5 As System.Windows.Forms.TextBox
    Friend WithEvents BHC16 As System.Windows.Forms.TextBox
    Friend WithEvents BHC15 As System.Windows.Forms.TextBox
    Friend WithEvents BHC11 As System.Windows.Forms.TextBox
    Friend WithEvents BHC12 As System.Windows.Forms.TextBox
    Friend WithEvents BHC10 As System.Windows.Forms.TextBox
    Friend WithEvents BHC14 As System.Windows.Forms.TextBox
    Friend WithEvents BHC13 As System.Windows.Forms.TextBox
    Friend WithEvents BHC9 As System.Windows.Forms.TextBox
    Friend WithEvents BHC8 As System.Windows.Forms.TextBox
    Friend WithEvents BHC7 As System.Windows.Forms.TextBox
    Friend WithEvents BHC6 As System.Windows.Forms.TextBox
    Friend WithEvents BHC4 As System.Windows.Forms.TextBox
    Friend WithEvents BHC3 As System.Windows.Forms.TextBox
    Friend WithEvents BHC2 As System.Windows.Forms.TextBox
    Friend WithEvents BHC1 As System.Windows.Forms.TextBox
    Friend WithEvents BHB5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents 总数量 As System.Windows.Forms.TextBox
    Friend WithEvents 套根数 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents 暗柱计算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 框柱计算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents 门框类型 As System.Windows.Forms.TabControl
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents G1 As System.Windows.Forms.ComboBox
    Friend WithEvents G6 As System.Windows.Forms.ComboBox
    Friend WithEvents G5 As System.Windows.Forms.ComboBox
    Friend WithEvents G4 As System.Windows.Forms.ComboBox
    Friend WithEvents G3 As System.Windows.Forms.ComboBox
    Friend WithEvents G2 As System.Windows.Forms.ComboBox
    Friend WithEvents G16 As System.Windows.Forms.ComboBox
    Friend WithEvents G15 As System.Windows.Forms.ComboBox
    Friend WithEvents G14 As System.Windows.Forms.ComboBox
    Friend WithEvents G13 As System.Windows.Forms.ComboBox
    Friend WithEvents G12 As System.Windows.Forms.ComboBox
    Friend WithEvents G11 As System.Windows.Forms.ComboBox
    Friend WithEvents G10 As System.Windows.Forms.ComboBox
    Friend WithEvents G9 As System.Windows.Forms.ComboBox
    Friend WithEvents G8 As System.Windows.Forms.ComboBox
    Friend WithEvents G7 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TH As System.Windows.Forms.ComboBox
    Friend WithEvents H2 As System.Windows.Forms.ComboBox
    Friend WithEvents H1 As System.Windows.Forms.ComboBox
    Friend WithEvents A2 As System.Windows.Forms.ComboBox
    Friend WithEvents A1 As System.Windows.Forms.ComboBox
    Friend WithEvents MH As System.Windows.Forms.ComboBox
    Friend WithEvents MB As System.Windows.Forms.ComboBox
    Friend WithEvents T As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents YQH As System.Windows.Forms.ComboBox
    Friend WithEvents ZQH As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents SL As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LCCD As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 功能菜单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 计算设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选项ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 料表部位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 料单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 导出料表 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于软件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CG As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents JCGD As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents 锚固参考ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 箍筋个数ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents 板厚 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HH4 As System.Windows.Forms.ComboBox
    Friend WithEvents AA4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
