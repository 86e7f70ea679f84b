Imports Xunit
Imports RALVINIA

''' <summary>
''' The tests drive the real dialogs through the main window's menu on the UI thread, read the
''' material table the buttons write, and compare it with rows computed by hand in the comments.
''' </summary>
Public Class 基础构件测试
    ''' <summary>
    ''' These are My.Forms default instances: assigning Nothing to one makes its next access build a
    ''' new form, which the tests use to reset dialogs.
    ''' </summary>
    Private Shared ReadOnly Property 窗体 As Global.RALVINIA.My.MyProject.MyForms
        Get
            Return Global.RALVINIA.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>在主窗口上点菜单项；打开的对话框先交给 处理，再关闭。返回打开的各窗口。</summary>
    Private Shared Function 点菜单(菜单项 As Func(Of 基础构件, ToolStripMenuItem), Optional 处理 As Action(Of Form) = Nothing) As List(Of String)
        ' 结果 receives the list 界面.弹窗 returns; 打开 keeps every form the click opened so they can be
        ' disposed afterwards.
        Dim 结果 As List(Of String) = Nothing, 打开 As New List(Of Form)
        界面.执行(Sub()
                    ' The same default 基础构件 instance serves every call; it is shown before its
                    ' menu item is clicked.
                    Dim 主窗口 = 窗体.基础构件
                    主窗口.Show()
                    结果 = 界面.弹窗(Sub() 菜单项(主窗口).PerformClick(), Sub(f)
                                                                       打开.Add(f)
                                                                       ' 处理 may be Nothing when a test only needs the
                                                                       ' window names.
                                                                       If 处理 IsNot Nothing Then 处理(f)
                                                                   End Sub)
                    ' 计算设置 留着（各计算读它）；其余对话框下次重新创建，各测试互不影响
                    For Each f In 打开.Where(Function(o) Not TypeOf o Is 计算设置)
                        f.Dispose()
                    Next
                End Sub)
        Return 结果
    End Function

    ''' <summary>经菜单打开对话框，交给 处理 后关闭；返回此间写入料表的行。</summary>
    Private Shared Function 计算(Of T As Form)(菜单项 As Func(Of 基础构件, ToolStripMenuItem), 处理 As Action(Of T)) As List(Of String)
        新料表.料表.SetNew()
        点菜单(菜单项, Sub(f) 处理(CType(f, T)))
        ' SetNew ran first, so the lines read here are only those the dialog wrote.
        Return 料表行()
    End Function

    ''' <summary>
    ''' Rows are tab-joined like the table file; a trailing "" field leaves a trailing tab.
    ''' </summary>
    Private Shared Function 行(ParamArray 字段() As String) As String
        Return String.Join(vbTab, 字段)
    End Function

    ''' <summary>经菜单打开 计算设置，改动后按确定；返回后执行 动作，最后恢复设计器的设置。</summary>
    Private Shared Sub 在设置下(改动 As Action(Of 计算设置), 动作 As Action)
        点菜单(Function(f As 基础构件) f.计算设置ToolStripMenuItem, Sub(f) 改动(CType(f, 计算设置)))
        ' The Finally runs even when 动作 fails, so a changed 计算设置 does not carry into later tests.
        Try
            动作()
        Finally
            界面.执行(Sub()
                        窗体.计算设置.Dispose()
                        窗体.计算设置 = Nothing
                    End Sub)
        End Try
    End Sub

    <Fact>
    Sub 启动显示基础构件并新建料表()
        ' Main must start a new table: the old line written here has to be gone once startup
        ' finishes.
        IO.File.WriteAllText(新料表.料表.文件, "旧行" & vbCrLf)
        界面.执行(Sub() 窗体.基础构件 = Nothing)
        ' 菜单 is filled by the callback 界面.启动 invokes with the first form Main shows.
        Dim 菜单 As String = Nothing
        界面.执行(Sub() 界面.启动(Sub() Global.RALVINIA.My.MyApplication.Main(New String() {}),
                                  Sub(f) 菜单 = f.Name & ":" & String.Join(",", CType(f, 基础构件).MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))))
        ' The first form shown is 基础构件, and its top-level menu has these five items in this order.
        Assert.Equal("基础构件:功能,基础,基坑,柱墩,帮助", 菜单)
        Assert.Empty(料表行())
    End Sub

    <Fact>
    Sub 菜单打开各对话框_退出关闭主窗口()
        ' 打开的 gathers the single name each click reports.
        Dim 打开的 As New List(Of String)
        ' Each item must open exactly one window; Single throws if a click opens none or several.
        For Each 项 As Func(Of 基础构件, ToolStripMenuItem) In {
                Function(f As 基础构件) f.计算设置ToolStripMenuItem, Function(f As 基础构件) f.矩形承台ToolStripMenuItem,
                Function(f As 基础构件) f.单桩承台ToolStripMenuItem, Function(f As 基础构件) f.两桩承台ToolStripMenuItem,
                Function(f As 基础构件) f.矩形直边柱墩ToolStripMenuItem, Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1,
                Function(f As 基础构件) f.矩形ToolStripMenuItem, Function(f As 基础构件) f.矩形斜边ToolStripMenuItem,
                Function(f As 基础构件) f.关于软件ToolStripMenuItem}
            打开的.Add(点菜单(项).Single())
        Next
        ' 矩形斜边ToolStripMenuItem1 opens 矩形斜边柱墩 and 矩形斜边ToolStripMenuItem opens 矩形斜边基坑.
        Assert.Equal({"计算设置", "矩形承台", "单桩承台", "两桩承台", "矩形直边柱墩计算", "矩形斜边柱墩计算", "矩形直边基坑计算", "矩形斜边基坑计算", "关于 基础构件"}, 打开的)
        Dim 关闭了 As Boolean
        界面.执行(Sub()
                    Dim 主窗口 = 窗体.基础构件
                    主窗口.Show()
                    ' The handler must be attached before the click so the close is observed.
                    AddHandler 主窗口.FormClosed, Sub() 关闭了 = True
                    主窗口.退出ToolStripMenuItem.PerformClick()
                End Sub)
        ' 关闭了 only becomes True through FormClosed, so this proves 退出 closed the main window.
        Assert.True(关闭了)
    End Sub

    ''' <summary>
    ''' This test and the next differ only in the hook setting, which isolates its effect on shape
    ''' code and lengths.
    ''' </summary>
    <Fact>
    Sub 计算设置的弯钩为计算所用_弯钩为0时为直筋()
        ' 行组 is set inside 在设置下, before the Finally restores 计算设置, so the rows reflect the hook of
        ' 0.
        Dim 行组 As List(Of String) = Nothing
        在设置下(Sub(d)
                  ' A hook of 0 turns the shape code from 10202 with "180;2400;180" into 10000
                  ' with the bare length "2400;".
                  d.弯钩.Text = "0"
                  d.OK_Button.PerformClick()
              End Sub,
              Sub() 行组 = 计算(Of 矩形承台)(Function(f As 基础构件) f.矩形承台ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
        ' 10000 rows list one length with a trailing semicolon; the 17 bars match (2500-100)/150+1
        ' from the next test.
        Assert.Equal({行("CT10<1>件", "10000", "2400;", "C18", "17*1", "X向底筋,@150", ""),
                      行("", "10000", "2400;", "C18", "17*1", "Y向底筋,@150", "")}, 行组)
    End Sub

    <Fact>
    Sub 矩形承台生成料单()
        ' 弯钩 10*d → 180；(2500-50-50)/150+1 = 17 根
        Assert.Equal({行("CT10<1>件", "10202", "180;2400;180", "C18", "17*1", "X向底筋,@150", ""),
                      行("", "10202", "180;2400;180", "C18", "17*1", "Y向底筋,@150", "")},
                     计算(Of 矩形承台)(Function(f As 基础构件) f.矩形承台ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
    End Sub

    <Fact>
    Sub 矩形承台重叠时2500及以上分通长筋与九成长筋()
        ' 行组 must be captured inside 动作, because the SF setting is discarded once 在设置下 returns.
        Dim 行组 As List(Of String) = Nothing
        在设置下(Sub(d)
                  ' SF set to "是" enables the overlap split checked below.
                  d.SF.Text = "是"
                  d.OK_Button.PerformClick()
              End Sub,
              Sub() 行组 = 计算(Of 矩形承台)(Function(f As 基础构件) f.矩形承台ToolStripMenuItem,
                                         Sub(d)
                                             d.YL.MText = "2000"
                                             d.Button1.PerformClick()
                                         End Sub))
        ' X 向长 2500：两根通长 2400，(1900/150-1 → 12) 根 2500×0.9 = 2250；Y 向长 2000 不足 2500：全部通长
        Assert.Equal({行("CT10<1>件", "10202", "180;2400;180", "C18", "2*1", "X向底筋,@150", ""),
                      行("", "10202", "180;2250;180", "C18", "12*1", "X向底筋,@150", ""),
                      行("", "10202", "180;1900;180", "C18", "17*1", "Y向底筋,@150", "")}, 行组)
    End Sub

    <Fact>
    Sub 矩形承台CAD拾取尺寸与文字()
        新图("text 0 0 CT5", "text 0 500 C20@200", "text 0 1000 C16@100",
             "point 0 0", "point 3000 20", "point 0 0", "point 10 1800", "pick 1", "pick 2", "pick 3")
        ' The script supplies three texts, two point pairs and three picks, used by one CAD button
        ' press.
        Dim 结果 As String = Nothing
        ' 绘图记录 captures what is printed while the dialog runs; only the "set" lines are checked
        ' below.
        Dim 记录 = 绘图记录(Sub() 点菜单(Function(f As 基础构件) f.矩形承台ToolStripMenuItem,
                                        Sub(f)
                                            Dim d = CType(f, 矩形承台)
                                            ' One press fills length, width, name and both spacing
                                            ' fields from the drawing.
                                            d.CAD.PerformClick()
                                            结果 = String.Join(",", d.XL.MText, d.YL.MText, d.GJMC.Text, d.XJ.Text, d.YJ.Text)
                                        End Sub))
        ' The points are slightly off-axis, (3000,20) and (10,1800), yet the fields get 3000 and
        ' 1800.
        Assert.Equal("3000,1800,CT5,C20@200,C16@100", 结果)
        ' Each picked text is recoloured to 3, and the application window is minimised last.
        Assert.Equal({"set #1 Color 3", "set #2 Color 3", "set #3 Color 3", "set application WindowState acMin"}, 记录.Where(Function(l) l.StartsWith("set")))
    End Sub

    ''' <summary>
    ''' Defaults alone drive this calculation: no field is changed before Button1.
    ''' </summary>
    <Fact>
    Sub 单桩承台生成料单()
        ' (1000-50-50)/150+1 = 7 根；水平筋 (1000-25-100)/150-1 → 5 根
        Assert.Equal({行("CT1<1>件", "4203", "900;875", "C12", "7*1", "X向筋,@150", ""),
                      行("", "4203", "900;841", "C12", "7*1", "Y向筋,@150", ""),
                      行("", "4203", "871;871", "C12", "5*1", "水平筋,@150", "")},
                     计算(Of 单桩承台)(Function(f As 基础构件) f.单桩承台ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
    End Sub

    <Fact>
    Sub 两桩承台生成料单()
        ' 面筋 15*18 = 270；底筋 (1200-100)/150+1 → 8；腰筋 Truncate(1525/150-1)×2 = 18；箍 (3000-200)/150+1 → 20，内箍 20×(6/2-1) = 40
        Assert.Equal({行("CT1<1>件", "10101", "270;2900;270", "C18", "8*1", "面筋", ""),
                      行("", "10000", "2900;", "C20", "18*1", "腰筋,@150", ""),
                      行("", "10202", "200;2900;200", "C20", "8*1", "底筋,@150", ""),
                      行("", "4203", "1100;1525", "C12", "20*1", "外箍,@150", ""),
                      行("", "4203", "190;1525", "C12", "40*1", "内箍,@150,內箍套2根", ""),
                      行("", "4220", "1121;", "A8", "72*1", "拉钩,@400", "")},
                     计算(Of 两桩承台)(Function(f As 基础构件) f.两桩承台ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
    End Sub

    <Fact>
    Sub 两桩承台CAD拾取()
        新图("text 0 0 CT2", "text 0 500 C22@100", "text 0 1000 C14@100(4)", "text 0 1500 C16@200", "text 0 2000 6C20", "text 0 2500 A6@300",
             "point 0 0", "point 2800 0", "point 0 0", "point 0 1100", "pick 1", "pick 2", "pick 3", "pick 4", "pick 5", "pick 6")
        Dim 结果 As String = Nothing
        绘图记录(Sub() 点菜单(Function(f As 基础构件) f.两桩承台ToolStripMenuItem,
                              Sub(f)
                                  Dim d = CType(f, 两桩承台)
                                  ' Button2 is the CAD button on this dialog; picks 1 to 6 fill
                                  ' GJMC and J1 to J5 in that order.
                                  d.Button2.PerformClick()
                                  结果 = String.Join(",", d.XL.MText, d.YL.MText, d.GJMC.Text, d.J1.Text, d.J2.Text, d.J3.Text, d.J4.Text, d.J5.Text)
                              End Sub))
        ' Bracketed counts such as (4) and leading counts such as 6C20 stay in the text as picked.
        Assert.Equal("2800,1100,CT2,C22@100,C14@100(4),C16@200,6C20,A6@300", 结果)
    End Sub

    <Fact>
    Sub 规格历史在对话框关闭后重开时仍在()
        ' The history files in the application base directory are deleted so each combo list
        ' starts empty.
        For Each 文件 In {"J1.dat", "J5.dat", "XJ.dat", "SPJ.dat", "YJ1.dat", "J11.dat", "J66.dat"}
            IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, 文件))
        Next
        计算(Of 两桩承台)(Function(f As 基础构件) f.两桩承台ToolStripMenuItem, Sub(d)
                                                                                ' Each run types specs into combo fields and presses
                                                                                ' the calculate button; the reopened forms below
                                                                                ' must still list them.
                                                                                d.J1.Text = "C22@120"
                                                                                d.J5.Text = "A6@200"
                                                                                d.Button1.PerformClick()
                                                                            End Sub)
        计算(Of 矩形直边柱墩)(Function(f As 基础构件) f.矩形直边柱墩ToolStripMenuItem, Sub(d)
                                                                                  d.XJ.Text = "C28@200"
                                                                                  d.SPJ.Text = "C14@200"
                                                                                  d.Button1.PerformClick()
                                                                              End Sub)
        计算(Of 矩形斜边柱墩)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1, Sub(d)
                                                                                     d.YJ.Text = "C22@150"
                                                                                     d.Button1.PerformClick()
                                                                                 End Sub)
        计算(Of 矩形斜边基坑)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem, Sub(d)
                                                                                    d.J1.Text = "C18@150"
                                                                                    d.J6.Text = "C12@200"
                                                                                    ' On 矩形斜边基坑, Button2 is the calculate button.
                                                                                    d.Button2.PerformClick()
                                                                                End Sub)
        ' 重开：新的窗体实例从文件读回
        Dim 列表 As New List(Of String)
        ' Each entry becomes "Name=item item …" with the combo's items in stored order.
        Dim 读 = Sub(c As ComboBox) 列表.Add(c.Name & "=" & String.Join(" ", c.Items.Cast(Of String)))
        界面.执行(Sub()
                    窗体.两桩承台 = Nothing : 窗体.矩形直边柱墩 = Nothing : 窗体.矩形斜边柱墩 = Nothing : 窗体.矩形斜边基坑 = Nothing
                End Sub)
        点菜单(Function(f As 基础构件) f.两桩承台ToolStripMenuItem, Sub(f)
                                                                 读(CType(f, 两桩承台).J1)
                                                                 读(CType(f, 两桩承台).J5)
                                                             End Sub)
        点菜单(Function(f As 基础构件) f.矩形直边柱墩ToolStripMenuItem, Sub(f)
                                                                 读(CType(f, 矩形直边柱墩).XJ)
                                                                 读(CType(f, 矩形直边柱墩).SPJ)
                                                             End Sub)
        点菜单(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1, Sub(f) 读(CType(f, 矩形斜边柱墩).YJ))
        点菜单(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem, Sub(f)
                                                                  读(CType(f, 矩形斜边基坑).J1)
                                                                  读(CType(f, 矩形斜边基坑).J6)
                                                              End Sub)
        ' Only the text up to the first space is compared, that is the name and the first stored
        ' item, so each value typed above must come first in its reloaded list.
        Assert.Equal({"J1=C22@120", "J5=A6@200", "XJ=C28@200", "SPJ=C14@200", "YJ=C22@150", "J1=C18@150", "J6=C12@200"}, 列表.Select(Function(l) l.Substring(0, If(l.IndexOf(" ") > 0, l.IndexOf(" "), l.Length))))
    End Sub

    <Fact>
    Sub 矩形直边柱墩生成料单()
        ' (4000-100)/200+1 = 20.5 → 20；H2 975 ≥ 29×25 → 1000-50+725 = 1675；水平筋 15×12 = 180，(950/200 → 5)×2 根
        Assert.Equal({行("ZD1<1>件", "10202", "1675;2900;1675", "C25", "20*1", "X底筋,@200", ""),
                      行("", "10202", "1675;3900;1675", "C25", "20*1", "Y底筋,@150", ""),
                      行("", "10202", "180;2840;180", "C12", "10*1", "X向水平筋,@200", ""),
                      行("", "10202", "180;3840;180", "C12", "10*1", "Y向水平筋,@200", "")},
                     计算(Of 矩形直边柱墩)(Function(f As 基础构件) f.矩形直边柱墩ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
    End Sub

    ''' <summary>
    ''' JGWQ splits each direction into two rows of alternating bars; the two settings runs compare
    ''' mode 1 and mode 2.
    ''' </summary>
    <Fact>
    Sub 矩形直边柱墩隔一弯折时模式1与模式2各出两行()
        ' Both lists come from the same 柱墩 inputs, so only the settings differ between them.
        Dim 模式1 As List(Of String) = Nothing, 模式2 As List(Of String) = Nothing
        ' X 向 (3400-100)/180+1 → 19 根，分作 10 与 9
        Dim 柱墩 = Function() 计算(Of 矩形直边柱墩)(Function(f As 基础构件) f.矩形直边柱墩ToolStripMenuItem,
                                          Sub(d)
                                              ' GJSL of 2 makes the header read <2>件 and every
                                              ' count column n*2.
                                              d.GJMC.Text = "ZD7" : d.L1.Text = "2600*3400" : d.H1.MText = "900" : d.H2.MText = "800"
                                              d.XJ.Text = "C22@180" : d.YJ.Text = "C20@160" : d.SPJ.Text = "C10@150" : d.GJSL.Text = "2"
                                              d.Button1.PerformClick()
                                          End Sub)
        在设置下(Sub(d)
                  ' With JGWQ alone the first mode is used: two 10202 rows per direction, one with
                  ' 1488 anchorage legs and one with 220 = 10×22 hooks.
                  d.JGWQ.Checked = True
                  d.OK_Button.PerformClick()
              End Sub,
              Sub() 模式1 = 柱墩())
        在设置下(Sub(d)
                  d.JGWQ.Checked = True
                  ' Mode 2 must be checked and mode 1 unchecked together.
                  d.MS2.Checked = True
                  d.MS1.Checked = False
                  d.OK_Button.PerformClick()
              End Sub,
              Sub() 模式2 = 柱墩())
        界面.执行(Sub() 窗体.矩形直边柱墩 = Nothing)
        ' 900-50+29×22 = 1488；模式1 先写 9 根一行，两种模式的 X 两行都合为 19 根
        Assert.Equal({行("ZD7<2>件", "10202", "1488;2500;1488", "C22", "9*2", "X底筋,间隔布筋，@360", ""),
                      行("", "10202", "220;2500;220", "C22", "10*2", "X底筋,间隔布筋，@360", ""),
                      行("", "10202", "1430;3300;1430", "C20", "8*2", "Y底筋,间隔布筋，@320", ""),
                      行("", "10202", "200;3300;200", "C20", "9*2", "Y底筋,间隔布筋，@320", "")}, 模式1.Take(4))
        ' Mode 2 bends one end only: 10200 lists the leg first and 10002 lists it last, so the
        ' bent end alternates between the two rows.
        Assert.Equal({行("ZD7<2>件", "10200", "1488;2500", "C22", "9*2", "X底筋,间隔布筋，@360", ""),
                      行("", "10002", "2500;1488", "C22", "10*2", "X底筋,间隔布筋，@360", ""),
                      行("", "10200", "1430;3300", "C20", "8*2", "Y底筋,间隔布筋，@320", ""),
                      行("", "10002", "3300;1430", "C20", "9*2", "Y底筋,间隔布筋，@320", "")}, 模式2.Take(4))
    End Sub

    <Fact>
    Sub 矩形斜边柱墩按坡度算坡宽()
        Dim 坡宽 As New List(Of String)
        点菜单(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1, Sub(f)
                                                                  Dim d = CType(f, 矩形斜边柱墩)
                                                                  ' Button2 on this dialog computes the slope widths
                                                                  ' LL2 and LL3 from PD.
                                                                  d.Button2.PerformClick()
                                                                  坡宽.Add(d.LL2.Text & "," & d.LL3.Text)
                                                                  ' Changing PD alone and pressing again recomputes
                                                                  ' both widths.
                                                                  d.PD.Text = "60°"
                                                                  d.Button2.PerformClick()
                                                                  坡宽.Add(d.LL2.Text & "," & d.LL3.Text)
                                                                  d.PD.Text = "45°"
                                                              End Sub)
        ' At 45° both widths are 1000; at 60° they shrink to 577, about 1000/√3.
        Assert.Equal({"1000,1000", "577,577"}, 坡宽)
    End Sub

    <Fact>
    Sub 矩形斜边柱墩生成料单_45度与60度()
        ' 料 runs one calculation at the given slope; SetNew inside 计算 keeps the two result lists
        ' apart.
        Dim 料 = Function(坡度 As String) 计算(Of 矩形斜边柱墩)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1,
                                                      Sub(d)
                                                          d.PD.Text = 坡度
                                                          d.Button1.PerformClick()
                                                          d.PD.Text = "45°"
                                                      End Sub)
        Dim 四十五 As List(Of String) = 料("45°"), 六十 As List(Of String) = 料("60°")
        ' 45°：(1000-50)×1.414 → 1343，+29×25 = 2068，/1.414 → 1463；斜边 1343/200 → 7 根
        Assert.Equal(行("ZD1<1>件,角度=45°", "3023", "2068;2900;2068;1463", "C25", "20*1", "X底筋,@200", ""), 四十五(0))
        Assert.Equal(行("", "3023", "1868;3183;1868;1321", "C25", "2*1", "X向斜边,1#,@200", ""), 四十五(1))
        Assert.Equal(7, 四十五.Where(Function(l) l.Contains("X向斜边")).Count())
        ' 60°：950×1.153 → 1095，+725 = 1820，/1.153 → 1578；斜边 1095/200 → 5 根
        Assert.Equal(行("ZD1<1>件,角度=60°", "3023", "1820;2900;1820;1578", "C25", "20*1", "X底筋,@200", ""), 六十(0))
        ' The slope count drops from 7 to 5 because the slope length shrinks from 1343 to 1095.
        Assert.Equal(5, 六十.Where(Function(l) l.Contains("X向斜边")).Count())
        ' HH 580：(580-25)×1.414 → 785，容得下 X 的 29×25 = 725，容不下 Y 的 29×28 = 812，Y 向斜边带弯钩，
        ' 角度值也按弯钩形：(1000+580-75-50)×1.414-150 → 1907，/1.414 → 1349
        Dim 不同径 = 计算(Of 矩形斜边柱墩)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem1,
                                     Sub(d)
                                         d.HH.MText = "580" : d.YJ.Text = "C28@150"
                                         d.Button1.PerformClick()
                                     End Sub)
        ' Shape 5012 lists six segments: two 280 = 10×28 hooks, two 1907 slope lengths, the 4112
        ' middle run and the 1349 angle value.
        Assert.Equal(行("", "5012", "280;1907;4112;1907;280;1349", "C28", "2*1", "Y向斜边,1#,@150", ""), 不同径.First(Function(l) l.Contains("Y向斜边")))
    End Sub

    <Fact>
    Sub 矩形直边基坑生成料单()
        ' 475 ≥ 29×16 = 464：底筋直钩 500+1200-50+464 = 2114；面筋 1200+2×464 = 2128
        Assert.Equal({行("JK1<1>件", "10202", "2114;2100;2114", "C16", "17*1", "X向底筋@150", ""),
                      行("", "10202", "2114;2400;2114", "C16", "15*1", "Y向底筋@150", ""),
                      行("", "10202", "240;2058;240", "C16", "22*1", "X向水平筋,@150", ""),
                      行("", "10202", "240;2358;240", "C16", "22*1", "Y向水平筋,@150", ""),
                      行("", "10000", "2128;", "C16", "10*1", "X向底板面筋,@150", ""),
                      行("", "10000", "2428;", "C16", "8*1", "Y向底板面筋,@150", ""),
                      行("", "10000", "2128;", "C16", "22*1", "X向坑壁水平筋,@150", ""),
                      行("", "10000", "2428;", "C16", "22*1", "Y向坑壁水平筋,@150", "")},
                     计算(Of 矩形直边基坑)(Function(f As 基础构件) f.矩形ToolStripMenuItem, Sub(d) d.Button1.PerformClick()))
        ' 面筋 C12@200 不改 C16@150 水平筋的根数；面筋 1200+2×29×12 = 1896，(1500-100)/200+1 = 8 根
        Assert.Equal({行("", "10202", "240;2058;240", "C16", "22*1", "X向水平筋,@150", ""),
                      行("", "10202", "240;2358;240", "C16", "22*1", "Y向水平筋,@150", ""),
                      行("", "10000", "1896;", "C12", "8*1", "X向底板面筋,@200", "")},
                     计算(Of 矩形直边基坑)(Function(f As 基础构件) f.矩形ToolStripMenuItem, Sub(d)
                                                                                 ' Only J2 changes; Skip(2).Take(3) leaves the two
                                                                                 ' horizontal rows and the X face row.
                                                                                 d.J2.Text = "C12@200"
                                                                                 d.Button1.PerformClick()
                                                                             End Sub).Skip(2).Take(3))
    End Sub

    <Fact>
    Sub 矩形斜边基坑按坡度算坡宽()
        Dim 坡宽 As New List(Of String)
        点菜单(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem, Sub(f)
                                                                 Dim d = CType(f, 矩形斜边基坑)
                                                                 ' The first press uses the PD the dialog opens with,
                                                                 ' which yields 865 = 1500×0.577; Button1 here
                                                                 ' computes B1, B5, H1 and H5.
                                                                 d.Button1.PerformClick()
                                                                 坡宽.Add(String.Join(",", d.B1.Text, d.B5.Text, d.H1.Text, d.H5.Text))
                                                                 d.PD.Text = "45°"
                                                                 d.Button1.PerformClick()
                                                                 坡宽.Add(String.Join(",", d.B1.Text, d.B5.Text, d.H1.Text, d.H5.Text))
                                                                 d.PD.Text = "60°"
                                                             End Sub)
        ' 1500×0.577 在浮点中为 865.4999… → 865
        Assert.Equal({"865,865,865,865", "1500,1500,1500,1500"}, 坡宽)
    End Sub

    ''' <summary>
    ''' The slope decides the shape: 5012 with hooks when the anchorage does not fit along the
    ''' slope, 3023 when it does.
    ''' </summary>
    <Fact>
    Sub 矩形斜边基坑生成料单_60度带弯钩_45度直锚()
        Dim 料 = Function(坡度 As String) 计算(Of 矩形斜边基坑)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem,
                                                      Sub(d)
                                                          d.PD.Text = 坡度
                                                          ' On this dialog Button2 generates the list, while
                                                          ' Button1 computes the slope widths.
                                                          d.Button2.PerformClick()
                                                          d.PD.Text = "60°"
                                                      End Sub)
        ' 六十 is computed first; each 料 call reopens the dialog, so the 45° run does not inherit
        ' the 60° state.
        Dim 六十 As List(Of String) = 料("60°"), 四十五 As List(Of String) = 料("45°")
        ' 60°：锚固 20×29 = 580 > (500-25)×1.153 → 548，用 5012；斜长 1885×1.153 → 2173；(2400/150+1) = 17 根
        Assert.Equal(行("JK1<1>件", "5012", "200;2173;2400;2173;200;1885", "C20", "17*1", "1#,@150", ""), 六十(0))
        ' Rows for the second bar group carry "2-" in their note; 60° yields 11 of them and 45°
        ' yields 14.
        Assert.Equal(11, 六十.Where(Function(l) l.Contains("2-")).Count())
        ' 45°：(500-25)×1.414 → 672 ≥ 580，用 3023；1500×1.414 → 2121，+580 = 2701
        Assert.Equal(行("JK1<1>件", "3023", "2701;2400;2701;1910", "C20", "17*1", "1#,@150", ""), 四十五(0))
        Assert.Equal(14, 四十五.Where(Function(l) l.Contains("2-")).Count())
        ' The second-to-last row at 45° is the straight 5# bar, 2660 long with 10 bars.
        Assert.Equal(行("", "10000", "2660;", "C20", "10*1", "5#,@150", ""), 四十五(四十五.Count - 2))
        ' ② 为 @200：每根宽出 200×1.414 → 283，沿坡短 200；2121+580-200 = 2501，2400+283 = 2683
        Dim 二号 = 计算(Of 矩形斜边基坑)(Function(f As 基础构件) f.矩形斜边ToolStripMenuItem,
                                    Sub(d)
                                        d.PD.Text = "45°" : d.J2.Text = "C20@200"
                                        d.Button2.PerformClick()
                                        d.PD.Text = "60°"
                                    End Sub)
        ' Successive 2- rows differ by 200 along the slope and 283 in width: 2501→2301 and
        ' 2683→2966.
        Assert.Equal({行("", "3023", "2501;2683;2501;1769", "C20", "2*1", "2-1#,@200", ""),
                      行("", "3023", "2301;2966;2301;1628", "C20", "2*1", "2-2#,@200", "")}, 二号.Where(Function(l) l.Contains("2-")).Take(2))
    End Sub
End Class
