Imports Xunit
Imports 人防计算软件

Public Class 人防计算软件测试
    ''' <summary>
    ''' These are My.Forms default instances. Assigning Nothing to one disposes that form, so the
    ''' next access creates a fresh one; the tests use this to reset windows between checks.
    ''' </summary>
    Private Shared ReadOnly Property 窗体 As Global.人防计算软件.My.MyProject.MyForms
        Get
            Return Global.人防计算软件.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs inside 界面.执行, shows the main window, clicks the chosen menu item and returns what 界面.弹窗
    ''' collects for that click. When 处理 is given, it is passed on and receives the opened form, as
    ''' the calls below show.
    ''' </summary>
    Private Shared Function 点菜单(菜单项 As Func(Of Global.人防计算软件.人防计算软件, ToolStripMenuItem), Optional 处理 As Action(Of Form) = Nothing) As List(Of String)
        Dim 结果 As List(Of String) = Nothing
        界面.执行(Sub()
                    Dim 主窗口 = 窗体.人防计算软件
                    主窗口.Show()
                    结果 = 界面.弹窗(Sub() 菜单项(主窗口).PerformClick(), 处理)
                End Sub)
        Return 结果
    End Function

    <Fact>
    Sub 启动显示主窗口和时钟()
        ' The main window's default instance is cleared so that Main builds a new one. The check
        ' reads its Name and Label5, which must hold hours and minutes such as "9点5分", each one or
        ' two digits.
        Dim 结果 As String = Nothing
        界面.执行(Sub()
                    窗体.人防计算软件 = Nothing
                    界面.启动(Sub() Global.人防计算软件.My.MyApplication.Main(New String() {}),
                              Sub(f) 结果 = f.Name & ":" & CType(f, Global.人防计算软件.人防计算软件).Label5.Text)
                End Sub)
        Assert.Matches("^人防计算软件:\d{1,2}点\d{1,2}分$", 结果)
    End Sub

    <Fact>
    Sub 菜单打开各对话框_导出项显示提示_退出关闭()
        Dim 打开的 As New List(Of String)
        For Each 项 As Func(Of Global.人防计算软件.人防计算软件, ToolStripMenuItem) In {
                Function(f As Global.人防计算软件.人防计算软件) f.计算设置ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.料表部位ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.锚固参考ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.暗柱计算ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.框柱计算ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.关于ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.导出料表,
                Function(f As Global.人防计算软件.人防计算软件) f.导出CD型料表ToolStripMenuItem,
                Function(f As Global.人防计算软件.人防计算软件) f.导出门框柱料表ToolStripMenuItem}
            打开的.Add(String.Join("/", 点菜单(项)))
        Next
        ' The last three entries come from the three export items. They are message boxes rather
        ' than dialogs, recorded as caption|text.
        Assert.Equal({"计算设置", "料表部位", "锚固参考", "暗柱箍筋", "框柱箍筋计算", "关于 人防计算软件",
                      "友情提示!!!|正在完善中，敬请期待!!!", "友情提示!!!|正在完善中，敬请期待!!!", "友情提示!!!|正在完善中，敬请期待!!!"}, 打开的)
        ' 设置 的 Button5 打开 暗柱箍筋
        Dim 设置中打开 As List(Of String) = Nothing
        点菜单(Function(f As Global.人防计算软件.人防计算软件) f.计算设置ToolStripMenuItem,
              Sub(f) 设置中打开 = 界面.弹窗(Sub() CType(f, 设置).Button5.PerformClick()))
        Assert.Equal({"暗柱箍筋"}, 设置中打开)
        Dim 关闭了 As Boolean
        界面.执行(Sub()
                    Dim 主窗口 = 窗体.人防计算软件
                    ' The handler is attached before the click so that the FormClosed raised by 退出
                    ' is seen.
                    AddHandler 主窗口.FormClosed, Sub() 关闭了 = True
                    主窗口.退出ToolStripMenuItem.PerformClick()
                End Sub)
        Assert.True(关闭了)
    End Sub

    ''' <summary>工程文件中的全部 123 个输入：主窗口上的与 设置 对话框上的。</summary>
    Private Shared Function 全部输入() As List(Of Control)
        Dim 主 As Form = 窗体.人防计算软件, 设 As Form = 窗体.设置
        ' The counts add up to 123: 16 G fields plus 34 names on the main window, 13 on 设置, then
        ' 12 plus 3 × 16 more on the main window. Single makes any missing or duplicated name fail
        ' at once.
        Dim 名 As New List(Of String)
        For i = 1 To 16 : 名.Add("G" & i) : Next
        名.AddRange({"斜加筋", "加筋长度", "MKSPJ", "MKSPJ1", "GJMC", "SL", "LCCD", "CG", "JCGD", "板厚", "A1", "A2", "H1", "H2", "ZQH", "MB", "T", "MH", "TH", "YQH",
                    "AA1", "AA2", "AA", "AA3", "AA4", "T1", "ZQH1", "HH1", "HH2", "HH", "HH3", "HH4", "T2", "YQH1"})
        Dim 设置名() As String = {"MG", "JCKJ", "BHC", "DJXS", "SBKJ", "DTKJ", "ZJ1", "ZJ2", "ZJ3", "WZCD", "DWGS", "TextBox10", "ComboBox1"}
        Dim 后名 As New List(Of String) From {"双层", "LJCD", "MC", "数量", "JM", "JJ", "BJ", "HJ", "GJ", "LX", "套根数", "TextBox51"}
        For Each 组 In {"BH", "BHB", "BHC"}
            For i = 1 To 16 : 后名.Add(组 & i) : Next
        Next
        Return 名.Select(Function(n) 主.Controls.Find(n, True).Single()).
            Concat(设置名.Select(Function(n) 设.Controls.Find(n, True).Single())).
            Concat(后名.Select(Function(n) 主.Controls.Find(n, True).Single())).ToList()
    End Function

    <Fact>
    Sub 保存与另存的文件打开后每个输入都复原()
        ' Random names in the temp folder keep separate runs from colliding.
        Dim 文件1 As String = IO.Path.Combine(IO.Path.GetTempPath(), "保存" & Guid.NewGuid().ToString("N") & ".RF")
        Dim 文件2 As String = IO.Path.Combine(IO.Path.GetTempPath(), "另存" & Guid.NewGuid().ToString("N") & ".RF")
        Dim 复原 As List(Of String) = Nothing, 数目 As Integer
        界面.执行(Sub()
                    Dim 主窗口 = 窗体.人防计算软件
                    主窗口.Show()
                    Dim 输入 = 全部输入()
                    数目 = 输入.Count
                    ' Each input gets a distinct value, so a value restored into the wrong control
                    ' shows up in the comparison.
                    For i = 0 To 输入.Count - 1
                        输入(i).Text = "值" & i
                    Next
                    界面.弹窗(Sub() 主窗口.保存数据ToolStripMenuItem.PerformClick(), 选文件(文件1))
                    界面.弹窗(Sub() 主窗口.另存数据ToolStripMenuItem.PerformClick(), 选文件(文件2))
                    ' Overwriting every input before opening means any input the file fails to
                    ' restore keeps "改" and breaks the check.
                    For Each c In 输入
                        c.Text = "改"
                    Next
                    界面.弹窗(Sub() 主窗口.打开数据ToolStripMenuItem.PerformClick(), 选文件(文件1))
                    复原 = 输入.Select(Function(c) c.Text).ToList()
                End Sub)
        Assert.Equal(123, 数目)
        Assert.Equal(Enumerable.Range(0, 123).Select(Function(i) "值" & i), 复原)
        ' Save and save-as must write exactly the same text for the same inputs.
        Assert.Equal(IO.File.ReadAllText(文件1), IO.File.ReadAllText(文件2))
    End Sub

    <Fact>
    Sub 暗柱箍筋计算查看()
        ' The 暗柱箍筋 dialog is disposed after the checks, so the radio-button and field changes made
        ' here do not carry over to a later opening.
        Dim 结果 As String = Nothing
        点菜单(Function(f As Global.人防计算软件.人防计算软件) f.暗柱计算ToolStripMenuItem,
              Sub(f)
                  Dim d = CType(f, 暗柱箍筋)
                  ' Values fill the named fields in this order, and an empty value between commas
                  ' clears that field. The last two calls use this to leave 自定义 empty, and then
                  ' both 非搭接区间距 and 自定义 empty.
                  Dim 查看 = Function(输入 As String)
                               Dim 值() As String = 输入.Split(","c), 名() As String = {"钢筋直径", "系数", "锚固", "楼高", "非搭接区间距", "自定义"}
                               For i = 0 To 值.Length - 1 : 控件(d, 名(i)).Text = 值(i) : Next
                               d.Button7.PerformClick()
                               Return String.Join(",", d.规范间距.Text, 控件(d, "自定义").Text, d.搭接长度.Text, d.搭接区个数.Text, d.非搭接区个数.Text, d.GJSL.Text)
                           End Function
                  结果 = 查看("14,1.4,30,3000,200,100")
                  ' The input is the same as in the first call and only the radio button changes.
                  ' The expected 搭接区个数 rises from 12 to 16 and GJSL from 21 to 26.
                  d.RadioButton1.Checked = True
                  结果 &= "|" & 查看("14,1.4,30,3000,200,100")
                  ' 规范 5×22 = 110 取 100，与非搭接区间距相同：(4200-100)/100+1 = 42
                  d.附加个数.Text = 2 : d.错开距离.Text = 600 : d.低桩距地高度.Text = 400
                  结果 &= "|" & 查看("22,1.2,35,4200,100,90")
                  ' 自定义 空时取 100：16×1.2×35 = 672，672/100 → 7，两端 14 个
                  d.RadioButton2.Checked = True
                  结果 &= "|" & 查看("16,1.2,35,3600,150,")
                  结果 &= "|" & String.Join(",", 界面.弹窗(Sub() 查看("16,1.2,35,3600,,")))
              End Sub)
        界面.执行(Sub() 窗体.暗柱箍筋 = Nothing)
        ' 14×1.4×30 = 588；自定义 100：588/100 → 6，两端 12 个；规范 5×14 = 70：588/70 → 8，两端 16 个
        Assert.Equal("70,100,588,12,9,21|70,100,588,16,10,26|100,90,924,18,25,42|80,100,672,14,16,32|友情提示!!!|钢筋直径和间距不能为空或零", 结果)
    End Sub

    <Fact>
    Sub 框柱箍筋计算()
        Dim 结果 As String = Nothing
        点菜单(Function(f As Global.人防计算软件.人防计算软件) f.框柱计算ToolStripMenuItem,
              Sub(f)
                  Dim d = CType(f, 框柱箍筋)
                  ' Each call clicks Button1 and reads 下加密个数, 上加密个数, 中部 and 箍筋总数. In both expected
                  ' groups the total is the sum of the other three: 9 + 16 + 2 = 27 and 6 + 8 + 5
                  ' = 19.
                  Dim 查看 = Function()
                               d.Button1.PerformClick()
                               Return String.Join(",", d.下加密个数.Text, d.上加密个数.Text, d.中部.Text, d.箍筋总数.Text)
                           End Function
                  结果 = 查看()
                  ' 2400/300，加密规范 6，柱长边 200：下 2100/6/100+1 → 4 > 200/100+1 = 3，仍至少 6
                  控件(d, "层高").Text = 2400 : 控件(d, "梁高").Text = 300 : 控件(d, "加密规范").Text = 6 : 控件(d, "柱长边").Text = 200
                  结果 &= "|" & 查看()
                  控件(d, "加密区间距").Text = ""
                  结果 &= "|" & String.Join(",", 界面.弹窗(Sub() d.Button1.PerformClick()))
              End Sub)
        ' 3000/800，加密 100：下 max(8, 9, 6) = 9，上 max(16, 12, 13) = 16，中部 (3000-1500-800)/200-1 → 2
        Assert.Equal("9,16,2,27|6,8,5,19|友情提示!!!|加密规范和间距不能为空或零", 结果)
    End Sub
End Class
