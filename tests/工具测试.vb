Imports Xunit
Imports 工具

Public Class 工具测试
    ''' <summary>在 工具 主窗口（默认实例）上操作。</summary>
    Private Shared Function 操作(动作 As Action(Of Global.工具.工具)) As List(Of String)
        Return 绘图记录(Sub()
                            Dim f = Global.工具.My.MyProject.Forms.工具
                            f.Show()
                            动作(f)
                        End Sub)
    End Function

    ''' <summary>
    ''' Four texts are selected, then one point is given. The counts come out as KZ1=2 and KZ2=1,
    ''' and LL1, which lacks the filter text, is left out. The labels stack downward from the point
    ''' 300 apart: (1000,2000) gives rows at y 1700 and 1400, numbered #5 and #6 after the four
    ''' texts.
    ''' </summary>
    <Fact>
    Sub 构件统计按筛选文字计数()
        新图("text 0 0 KZ1", "text 0 500 KZ2", "text 0 1000 KZ1", "text 0 1500 LL1", "select 1 2 3 4", "point 1000 2000")
        Dim 记录 = 操作(Sub(f)
                          f.筛选.Text = "KZ"
                          f.Button3.PerformClick()
                      End Sub)
        Assert.Equal({"add #5 AcDbText ""KZ1=2"" at (1000,1700,0) height 250", "add #6 AcDbText ""KZ2=1"" at (1000,1400,0) height 250"}, 记录.Where(Function(l) l.StartsWith("add")))
    End Sub

    <Fact>
    Sub 启动显示工具窗口()
        Dim 按钮 As String = Nothing
        界面.执行(Sub()
                    ' Dropping the default instance makes Main build a fresh main form. 界面.启动 only
                    ' takes a visible form that was not open when it began.
                    Global.工具.My.MyProject.Forms.工具 = Nothing
                    界面.启动(Sub() Global.工具.My.MyApplication.Main(New String() {}),
                              Sub(f) 按钮 = f.Name & ":" & String.Join(",", {f.Controls.Find("Button1", True)(0).Text, f.Controls.Find("Button12", True)(0).Text}))
                End Sub)
        Assert.Equal("工具:布置墙,分步筋", 按钮)
    End Sub

    <Fact>
    Sub 没有打开CAD时提示并不动作()
        无CAD()
        Dim 提示 As List(Of String) = Nothing
        ' The error appears in a modal message box, which would keep PerformClick from returning.
        ' 弹窗 closes it and hands back its title and text joined by |.
        Dim 记录 = 操作(Sub(f) 提示 = 界面.弹窗(Sub() f.Button1.PerformClick()))
        Assert.Equal({"运行错误|程序试图与AutoCAD连接时出错" & vbLf & vbLf & "请错认CAD是否打开或版本正确"}, 提示)
        Assert.Empty(记录)
    End Sub

    <Fact>
    Sub 布置墙按较长方向标注墙长()
        新图("point 0 0", "point 4000 10", "point 0 0", "point 10 3000")
        ' Each click of Button1 takes two points. The first pair runs mostly along X (4000 against
        ' 10), the second mostly along Y (3000 against 10), so only the second label is turned by
        ' 1.5708, a quarter turn in radians. Every label is added at height 250, then set to 200
        ' and colour 2.
        Dim 记录 = 操作(Sub(f)
                          f.墙名.Text = "Q"
                          f.Button1.PerformClick()
                          f.Button1.PerformClick()
                      End Sub)
        ' 横向：(0,0)→(4000,10) 标在 (1450,100)；竖向：标在 (-100,950)，转 90°
        Assert.Equal({"add #1 AcDbText ""Q4000"" at (1450,100,0) height 250", "set #1 Height 200", "set #1 Rotation 0", "set #1 Color 2",
                      "add #2 AcDbText ""Q3000"" at (-100,950,0) height 250", "set #2 Height 200", "set #2 Rotation 1.5708", "set #2 Color 2"},
                     记录.Where(Function(l) Not l.StartsWith(">")))
    End Sub

    <Fact>
    Sub 拾取数量按间距计数并删去临时线()
        新图("point 0 0", "point 1100 0", "point 0 0", "point 0 2100", "cancel")
        Dim 数量 As String = Nothing
        Dim 记录 = 操作(Sub(f)
                          f.间距.Text = "200"
                          f.Button2.PerformClick()
                          数量 = f.数量.Text
                      End Sub)
        ' 1000/200+1 = 6，2000/200+1 = 11
        Assert.Equal("17", 数量)
        ' The two picked pairs of 1100 and 2100 are counted less 100. Each pair leaves a polyline,
        ' #1 widened to 100, and both are deleted before the button returns.
        Assert.Equal({"delete #1", "delete #2"}, 记录.Where(Function(l) l.StartsWith("delete")))
        Assert.Contains("set #1 ConstantWidth 100", 记录)
        ' 间距为空时先提示，不去拾取
        新图("point 0 0", "point 1100 0", "cancel")
        Dim 提示 As List(Of String) = Nothing
        记录 = 操作(Sub(f)
                      f.间距.Text = ""
                      提示 = 界面.弹窗(Sub() f.Button2.PerformClick())
                  End Sub)
        Assert.Equal({"运行错误|间距不能为空或零"}, 提示)
        Assert.Empty(记录)
    End Sub

    <Fact>
    Sub 柱表选取拾取并写入()
        新图("text 0 0 KZ1=4", "text 0 0 KZ1", "text 0 300 12%%13220", "text 0 600 %%13210@100/200", "dim rotated 0 0 100 0 1",
             "select 1", "select 2 3 4", "pick 5",
             "point 0 0", "point 600 0", "point 0 0", "point 0 400", "cancel",
             "point 0 0", "point 330 0", "cancel",
             "point 5000 5000")
        Dim 框 As String = Nothing
        ' The buttons run in this fixed order against the scripted steps. The selections and the
        ' pick are consumed first, then two hoop measurements fill 箍筋表, and the last point places
        ' the table text. 箍筋表 starts empty, so only the two new lines appear in it.
        Dim 记录 = 操作(Sub(f)
                          f.箍筋表.Text = ""
                          f.截面.Text = "600x600"
                          f.Button5.PerformClick()
                          f.Button4.PerformClick()
                          f.Button6.PerformClick()
                          f.Button7.PerformClick()
                          f.Button8.PerformClick()
                          框 = String.Join("|", f.柱号.Text, f.纵筋.Text, f.箍筋.Text, f.找到.Text, f.箍筋表.Text.Replace(vbCrLf, "/"))
                          f.Button9.PerformClick()
                      End Sub)
        ' 600 与 400 各减 50 → 350x550；330-30 → L300
        Assert.Equal("KZ1|12C20|C10|找到：4个|C10 350x550/C10 L300", 框)
        ' The table text joins its parts with \P paragraph breaks: name<count>section, the 纵筋
        ' value, then each line of 箍筋表. It is entity #6, after the five already drawn.
        Assert.Equal("add #6 AcDbMText ""KZ1<4>600x600\P12C20\PC10 350x550\PC10 L300"" at (5000,5000,0) width 3000", 记录.First(Function(l) l.StartsWith("add")))
        ' 选择对象时取消：选择集照样删去，再选一次不出错
        新图("text 0 0 KZ2")
        操作(Sub(f)
               f.Button4.PerformClick()
               f.Button4.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Sub 盖筋按起点标注与PbType1定长度()
        Dim 结果 As New List(Of String)
        ' The drawing is rebuilt on each pass because every run consumes its scripted selection
        ' and points. Only PbType1 changes between passes, and #3 is the text 1200 whose string is
        ' rewritten.
        For Each 类型 In {"0", "1", "2"}
            新图("line 0 0 0 3000", "line 3000 0 3000 3000", "text -500 1500 1200", "pline 0 0 1 1", "select 1 2 3 4", "point 0 0", "point 0 3100")
            Dim 记录 = 操作(Sub(f)
                              f.X间距.Text = "150"
                              f.PbType1.Text = 类型
                              f.PbType2.Text = "0"
                              f.Button10.PerformClick()
                          End Sub)
            结果.Add(记录.First(Function(l) l.StartsWith("set #3 TextString")))
            ' The selected polyline #4 is removed on every pass.
            Assert.Contains("delete #4", 记录)
        Next
        ' 0：t0 = 2950-1200，t1 = 2950 → 1200；1：1500-1200 → 2650；2：0-1200 → 4150；(3100-100)/150+1 = 21
        Assert.Equal({"set #3 TextString ""1200-21""", "set #3 TextString ""2650-21""", "set #3 TextString ""4150-21"""}, 结果)
    End Sub

    <Fact>
    Sub 底筋按成对位置定长度与根数_单数不画()
        ' For each position p this yields one horizontal and one vertical line spanning 0 to 6400.
        ' Four positions give eight lines, which the select step takes in full.
        Dim 线 = Function(位置() As Integer) 位置.SelectMany(Function(p) {$"line 0 {p} 6400 {p}", $"line {p} 0 {p} 6400"}).ToArray()
        新图(线({0, 200, 6200, 6400}).Concat({"select 1 2 3 4 5 6 7 8"}).ToArray())
        Dim 记录 = 操作(Sub(f)
                          f.X间距.Text = "150"
                          f.Y间距.Text = "150"
                          f.Button11.PerformClick()
                      End Sub)
        ' 75 到 6325 为 6250；(6000-100)/150+1 → 40
        Assert.Equal({"6250-40", "6250-40"}, 记录.Where(Function(l) l.Contains("AcDbText")).Select(Function(l) l.Split(""""c)(1)))
        新图(线({0, 200, 6200}).Concat({"select 1 2 3 4 5 6"}).ToArray())
        ' With only three positions the lines cannot all be paired, and nothing is added.
        Assert.Empty(操作(Sub(f) f.Button11.PerformClick()).Where(Function(l) l.StartsWith("add")))
    End Sub

    <Fact>
    Sub 分步筋四点框两行_两点一行_取消不画()
        新图("point 0 0", "point 1000 0", "point 5000 0", "point 6000 0", "point 0 0", "point 0 800", "point 0 4800", "point 0 5600")
        ' Four X points and four Y points give two rows. The inner spans 1000 to 5000 and 800 to
        ' 4800 are both 4000, hence 4600 twice, and the second count is 1000/200 + 1000/200 + 2 =
        ' 12.
        Dim 四点 = 操作(Sub(f)
                          f.X间距.Text = "200"
                          f.Lf.Text = "300"
                          f.Button12.PerformClick()
                      End Sub)
        ' 4000+2×300 = 4600；800/200 + 800/200 + 2 = 10
        Assert.Equal({"4600-10", "4600-12"}, 四点.Where(Function(l) l.Contains("AcDbText")).Select(Function(l) l.Split(""""c)(1)))
        新图("point 0 0", "point 4000 0", "cancel", "point 0 0", "point 0 3100")
        ' Two X points then cancel leave a single row. Lf 300 and X间距 200 are still on the form
        ' from the call above, which is why the length is again 4600.
        Dim 两点 = 操作(Sub(f) f.Button12.PerformClick())
        ' (3100-100)/200+1 = 16
        Assert.Equal({"4600-16"}, 两点.Where(Function(l) l.Contains("AcDbText")).Select(Function(l) l.Split(""""c)(1)))
        新图("point 0 0", "cancel")
        ' A single point followed by cancel draws nothing.
        Assert.Empty(操作(Sub(f) f.Button12.PerformClick()).Where(Function(l) l.StartsWith("add")))
    End Sub
End Class
