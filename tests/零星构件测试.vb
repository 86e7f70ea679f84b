Imports Xunit
Imports 零星构件0421

Public Class 零星构件测试
    ''' <summary>
    ''' Exposes My.Forms so tests can read and reset default instances, as the startup test does
    ''' with 零星构件.
    ''' </summary>
    Private Shared ReadOnly Property 窗体 As Global.零星构件0421.My.MyProject.MyForms
        Get
            Return Global.零星构件0421.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>从主窗口的菜单项打开窗体，交给 处理，关闭并丢弃它；返回 处理 中弹出的各窗口。</summary>
    Private Shared Function 打开(Of T As Form)(菜单项 As Func(Of 零星构件, ToolStripMenuItem), 处理 As Action(Of T)) As List(Of String)
        ' 打开的 gathers every modal form the outer 弹窗 catches. Only the first, the one the menu item
        ' opened, goes to 处理.
        Dim 结果 As List(Of String) = Nothing, 打开的 As New List(Of Form)
        界面.执行(Sub()
                    Dim 主窗口 = 窗体.零星构件
                    主窗口.Show()
                    界面.弹窗(Sub() 菜单项(主窗口).PerformClick(), Sub(f)
                                                                       打开的.Add(f)
                                                                       ' 处理 runs inside an inner 弹窗, so message boxes it
                                                                       ' raises are recorded, closed and returned as 结果.
                                                                       ' The outer 弹窗 then closes the form itself.
                                                                       If 打开的.Count = 1 Then 结果 = 界面.弹窗(Sub() 处理(CType(f, T)))
                                                                   End Sub)
                    ' A form shown modally is hidden, not disposed, when it closes, so every
                    ' captured form is disposed here.
                    For Each f In 打开的
                        f.Dispose()
                    Next
                End Sub)
        ' Stays Nothing when the menu item opened no modal form.
        Return 结果
    End Function

    Private Shared Function 行(ParamArray 字段() As String) As String
        ' Rows are compared as tab-joined fields, the shape 料表行 returns.
        Return String.Join(vbTab, 字段)
    End Function

    ''' <summary>
    ''' Clears the table with SetNew, opens 桩芯 from the menu, applies 处理 and presses Button1, then
    ''' returns the rows written.
    ''' </summary>
    Private Shared Function 桩芯料表(处理 As Action(Of 桩芯)) As List(Of String)
        新料表.料表.SetNew()
        打开(Of 桩芯)(Function(f As 零星构件) f.桩芯ToolStripMenuItem, Sub(d)
                                                                        处理(d)
                                                                        d.Button1.PerformClick()
                                                                    End Sub)
        Return 料表行()
    End Function

    <Fact>
    Sub 启动显示主窗口_菜单打开三个窗体()
        Dim 菜单 As String = Nothing
        界面.执行(Sub()
                    窗体.零星构件 = Nothing
                    界面.启动(Sub() Global.零星构件0421.My.MyApplication.Main(New String() {}),
                              Sub(f) 菜单 = f.Name & ":" & String.Join(",", CType(f, 零星构件).MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)))
                End Sub)
        Assert.Equal("零星构件:桩芯,收头柱,放坡独基A", 菜单)
        ' Each menu item opens its form modally, which 打开 catches, and the handler only reads the
        ' form's Name.
        Dim 名 As New List(Of String)
        打开(Of Form)(Function(f As 零星构件) f.桩芯ToolStripMenuItem, Sub(f) 名.Add(f.Name))
        打开(Of Form)(Function(f As 零星构件) f.收头柱ToolStripMenuItem, Sub(f) 名.Add(f.Name))
        打开(Of Form)(Function(f As 零星构件) f.放坡独基AToolStripMenuItem, Sub(f) 名.Add(f.Name))
        Assert.Equal({"桩芯", "收头柱", "放坡独基A"}, 名)
    End Sub

    ''' <summary>
    ''' Rows have seven fields. VB's Round takes 14.5 to the even 14, so the hoop turns come to 17,
    ''' not 18.
    ''' </summary>
    <Fact>
    Sub 桩芯按设计器默认值生成料表()
        ' 锚固 35×20 = 700，主筋 1500+700；弯钩 min(100, 115)；N3 = Round(14.5)+3 = 17，N1 = 1450/17 → 85
        Assert.Equal({行("桩芯", "10200", "100;2200;", "C20", "6*2", "主筋", ""),
                      行("", "4206", "230;85;17圈;均距", "A8", "1*2", "箍筋@100", ""),
                      行("", "10000", "430;;", "C10", "2*2", "固定筋", "")},
                     桩芯料表(Sub(d) d.CheckBox7.Checked = True))
    End Sub

    <Fact>
    Sub 桩芯复选框_无托板_单箍_桩顶加强()
        ' Clearing CheckBox7 drops the leading 100 segment and changes the code to 10000.
        ' CheckBox8 turns the hoop row into a lapped single hoop with its own count, and CheckBox9
        ' appends the two reinforcing rows.
        Dim 行组 = 桩芯料表(Sub(d)
                            d.CheckBox7.Checked = False
                            d.CheckBox8.Checked = True
                            d.CheckBox9.Checked = True
                        End Sub)
        ' 单箍起点 35×8×1.2 = 336，N2 = 15；加强筋根数 730×3.14/200 → 11，加强箍 N2 = 700/100+1 = 8
        Assert.Equal({行("桩芯", "10000", "2200;;", "C20", "6*2", "主筋", ""),
                      行("", "4205", "230;336;搭接", "A8", "15*2", "箍筋@100", ""),
                      行("", "10000", "430;;", "C10", "2*2", "固定筋", ""),
                      行("", "10200", "150;1250;", "C12", "11*2", "外围加固筋", ""),
                      行("", "4205", "730;336;搭接", "A8", "8*2", "加固箍筋@100", "")}, 行组)
        ' With CheckBox9 alone, the reinforcing hoop keeps the spiral form, 730;70 with 10 turns.
        Assert.Equal(行("", "4206", "730;70;10圈;均距", "A8", "1*2", "加固箍筋@100", ""),
                     桩芯料表(Sub(d) d.CheckBox9.Checked = True).Last())
    End Sub

    ''' <summary>经菜单打开 放坡独基A，交给 处理 后按生成料表；返回写入的行与弹出的消息。</summary>
    Private Shared Function 放坡料表(处理 As Action(Of 放坡独基A), ByRef 消息 As List(Of String)) As List(Of String)
        新料表.料表.SetNew()
        消息 = 打开(Of 放坡独基A)(Function(f As 零星构件) f.放坡独基AToolStripMenuItem, Sub(d)
                                                                                     处理(d)
                                                                                     d.FPDJ生成料表.PerformClick()
                                                                                 End Sub)
        Return 料表行()
    End Function

    <Fact>
    Sub 放坡独基A_45度生成料表并提示()
        Dim 消息 As List(Of String) = Nothing
        ' ComboBox3 and the other boxes set this way are looked up by name with 控件 rather than
        ' through a member.
        Dim 行组 = 放坡料表(Sub(d) 控件(d, "ComboBox3").Text = "45", 消息)
        ' (300-60)×1.4142 → 339；端部 35×16-339 = 221；斜长 (1000-40)×1.4142 → 1358，+339 = 1697；(2000-50)/200+1 → 11 根，中筋 9
        Assert.Equal({行("DJ", "5012", "221;1697;2000;1697;221;1200", "C16", "2*1", "X向底边筋", ""),
                      行("45度", "10600", "221;1697;2000", "C16", "9*1", "X向底中筋", ""),
                      行("", "5012", "291;1697;2000;1697;291;1200", "C18", "2*1", "Y向底边筋", ""),
                      行("", "10006", "2000;1697;291", "C18", "9*1", "Y向底中筋", ""),
                      行("", "10100", "688;2233~3930", "C12", "6*2", "x向水平筋，▽283", ""),
                      行("", "10100", "688;2233~3930", "C12", "6*2", "y向水平筋，▽283", "")}, 行组)
        ' The message box has an empty title, hence the leading | from 窗口文字.
        Assert.Equal({"|料表生成成功，角部放射筋自已添加，曾兴提示"}, 消息)
        ' 交错又减短 10%，锚固 35×18 = 630 短于坡长 (800-60)×1.4142 → 1047：X、Y 中筋都用减短后的 1800
        Dim 减短 = 放坡料表(Sub(d)
                            控件(d, "TextBox25").Text = "800"
                            控件(d, "ComboBox4").Text = "减短10%"
                        End Sub, 消息)
        Assert.Equal({行("45度", "10400", "1918;1800", "C16", "9*1", "X向底中筋", ""),
                      行("", "10004", "1800;1988", "C18", "9*1", "Y向底中筋", "")}, {减短(1), 减短(3)})
    End Sub

    <Fact>
    Sub 放坡独基A_60度_端部长度_斜壁筋_各提示()
        Dim 消息 As List(Of String) = Nothing
        ' 60°：(300-60)×1.1547 → 277，端部 560-277 = 283；斜长 (1000-40)×2+277 = 2197
        Dim 六十 = 放坡料表(Sub(d) 控件(d, "ComboBox3").Text = "60", 消息)
        Assert.Equal(行("DJ", "5012", "283;2197;2000;2197;283;1200", "C16", "2*1", "X向底边筋", ""), 六十(0))
        Assert.Equal(行("", "10100", "688;2150~3150", "C12", "5*2", "x向水平筋，▽200", ""), 六十(4))
        ' 写了 TextBox16（≤100 为倍数）：端部 10×16 = 160
        Dim 端部 = 放坡料表(Sub(d) 控件(d, "TextBox16").Text = "10", 消息)
        Assert.Equal(行("DJ", "5012", "160;1697;2000;1697;160;1200", "C16", "2*1", "X向底边筋", ""), 端部(0))
        ' 斜壁坑筋形式（与水平筋形式互斥）：每根斜坡筋比上一根短 200、端部长 283
        Dim 斜壁 = 放坡料表(Sub(d) 单击(d.CheckBox3), 消息)
        Assert.Equal({行("", "10606", "100;1497;2283;1497;100", "C12", "2*1", "X向斜坡筋@200", ""),
                      行("", "10606", "100;1297;2566;1297;100", "C12", "2*1", "X向斜坡筋@200", "")}, 斜壁.Skip(4).Take(2))
        Assert.Equal(16, 斜壁.Count)
        Assert.Equal({"|料表生成成功"}, 消息)
        ' 非交错又减短 10%
        Dim 减短 = 放坡料表(Sub(d)
                            d.CheckBox6.Checked = False
                            控件(d, "ComboBox4").Text = "减短10%"
                        End Sub, 消息)
        ' With staggering off and 减短10% chosen, the X bars become one row of 11 at 1800, and the
        ' message adds a warning.
        Assert.Equal(行("DJ", "5012", "221;1697;1800;1697;221;1200", "C16", "11*1", "X向底筋@200", ""), 减短(0))
        Assert.Equal({"|料表生成成功，底筋非交错设置不应减短，请检查，曾兴提示"}, 消息)
    End Sub

    <Fact>
    Sub 放坡独基A_复选框3与4互斥()
        Dim 状态 As New List(Of String)
        打开(Of 放坡独基A)(Function(f As 零星构件) f.放坡独基AToolStripMenuItem, Sub(d)
                                                                            单击(d.CheckBox3)
                                                                            状态.Add(d.CheckBox3.Checked & "," & d.CheckBox4.Checked)
                                                                            单击(d.CheckBox4)
                                                                            状态.Add(d.CheckBox3.Checked & "," & d.CheckBox4.Checked)
                                                                        End Sub)
        Assert.Equal({"True,False", "False,True"}, 状态)
    End Sub

    <Fact>
    Sub 放坡独基A_拾取数据从图中量取并拾取四个文字()
        新图("text 0 0 C20@150", "text 0 500 C22@150", "text 0 1000 C14@200", "text 0 1500 C14@180",
             "point 0 0", "point 1200 0", "point 1200 2500", "cancel",
             "point 0 0", "point 0 1100", "point 2400 1100", "cancel",
             "pick 1", "pick 2", "pick 3", "pick 4")
        Dim 框 As String = Nothing
        ' Each group of three points fills three boxes: the first segment twice and the second
        ' once, as 1200,1200,2500 and 1100,1100,2400 show. The four picks then go to TextBox30,
        ' 32, 31 and 33 in that order. The last step minimises the CAD window.
        Dim 记录 = 绘图记录(Sub() 打开(Of 放坡独基A)(Function(f As 零星构件) f.放坡独基AToolStripMenuItem,
                                                  Sub(d)
                                                      d.拾取放坡独基数据.PerformClick()
                                                      框 = String.Join(",", {"TextBox14", "TextBox22", "TextBox18", "TextBox15", "TextBox23", "TextBox19", "TextBox30", "TextBox32", "TextBox31", "TextBox33"}.Select(Function(n) 控件(d, n).Text))
                                                  End Sub))
        Assert.Equal("1200,1200,2500,1100,1100,2400,C20@150,C22@150,C14@200,C14@180", 框)
        Assert.Equal("set application WindowState acMin", 记录.Last())
    End Sub

    <Fact>
    Sub 放坡独基A_点标签拾取一个文字()
        新图("text 0 0 DJ3", "text 0 500 C16@150", "text 0 1000 C12@150", "text 0 1500 C18@150", "text 0 2000 C12@180",
             "pick 1", "pick 2", "pick 3", "pick 4", "pick 5")
        Dim 框 As String = Nothing
        绘图记录(Sub() 打开(Of 放坡独基A)(Function(f As 零星构件) f.放坡独基AToolStripMenuItem,
                                        Sub(d)
                                            ' Each label click picks one text into one box:
                                            ' Label25 into TextBox26, and Label29 to Label32 into
                                            ' TextBox30 to TextBox33.
                                            For Each 标签 In {d.Label25, d.Label29, d.Label30, d.Label31, d.Label32}
                                                单击(标签)
                                            Next
                                            框 = String.Join(",", {"TextBox26", "TextBox30", "TextBox31", "TextBox32", "TextBox33"}.Select(Function(n) 控件(d, n).Text))
                                        End Sub))
        Assert.Equal("DJ3,C16@150,C12@150,C18@150,C12@180", 框)
    End Sub
End Class
