Imports System.IO
Imports Xunit

Public Class 数据文件测试
    <Fact>
    Sub 字符串与列表经文件往返_缺少的键给缺省值()
        Dim 绝对 As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RF")
        Dim 相对 As String = Guid.NewGuid().ToString("N") & ".dat"
        ' Each tuple pairs a path with the flag passed to both the constructor and 保存: False for
        ' the temp-folder path, True for the bare GUID name.
        For Each 位置 In {(绝对, False), (相对, True)}
            Dim 文件 As New 新料表.数据文件(位置.Item1, 位置.Item2)
            Assert.Equal("缺省", 文件.GetValue("1#", "缺省"))
            文件.SetValue("1#", "C20@150")
            文件.SetValue("空#", "")
            文件.SetValue("目录", New List(Of String) From {"C12@100", "A8@200"})
            文件.保存(位置.Item1, 位置.Item2)
            ' A second instance reads from disk, so only what 保存 wrote can make these checks pass.
            Dim 读回 As New 新料表.数据文件(位置.Item1, 位置.Item2)
            Assert.Equal("C20@150", 读回.GetValue("1#", "0"))
            ' An empty string is a stored value and reads back as "", not as the default "0".
            Assert.Equal("", 读回.GetValue("空#", "0"))
            Assert.Equal({"C12@100", "A8@200"}, CType(读回.GetValue("目录", Nothing), List(Of String)))
            Assert.Null(读回.GetValue("没有", Nothing))
        Next
        ' With the True flag the bare name was resolved against the application base directory.
        Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, 相对)))
    End Sub
End Class

Public Class NumEval测试
    <Fact>
    Sub 计算设置中的算式()
        Assert.Equal(160.0, 新料表.NumEval.Eval("10*16"))
        Assert.Equal(375.0, 新料表.NumEval.Eval("15*25"))
        Assert.Equal(0.0, 新料表.NumEval.Eval("0"))
        ' Precedence and brackets hold: 100+(20-5)*10 = 100+150 = 250; 15/2 below gives 7.5, so
        ' division is not integer division.
        Assert.Equal(250.0, 新料表.NumEval.Eval("100+(20-5)*10"))
        Assert.Equal(7.5, 新料表.NumEval.Eval("15/2"))
        Assert.Equal(-5.0, 新料表.NumEval.Eval("-(2+3)"))
        ' Trailing letters make the whole expression fail with FormatException.
        Assert.Throws(Of FormatException)(Function() 新料表.NumEval.Eval("10d"))
    End Sub
End Class

Public Class 料表测试
    <Fact>
    Sub 写入料表追加并清空arrL_SetNew清空料表()
        新料表.料表.SetNew()
        CAD.Acad.arrL.Add({"KL1", "10101", "300;6000;500", "C20", "4*2", "面筋", ""})
        CAD.Acad.写入料表()
        CAD.Acad.arrL.Add({"", "4202", "200;600", "C10", "20", "@100/200", ""})
        CAD.Acad.写入料表()
        ' Two calls leave two lines, so each call wrote its rows and then cleared arrL.
        Assert.Empty(CAD.Acad.arrL)
        ' The empty seventh field keeps its separator, so each line ends with a tab.
        Assert.Equal({"KL1" & vbTab & "10101" & vbTab & "300;6000;500" & vbTab & "C20" & vbTab & "4*2" & vbTab & "面筋" & vbTab,
                      vbTab & "4202" & vbTab & "200;600" & vbTab & "C10" & vbTab & "20" & vbTab & "@100/200" & vbTab}, 料表行())
        新料表.料表.SetNew()
        Assert.Empty(料表行())
    End Sub
End Class

Public Class Acad测试
    <Fact>
    Sub 钢筋数组分出根数级别直径间距与括号数()
        ' 钢筋数组 returns six parts, read from these cases as count, grade, diameter, first spacing,
        ' second spacing and bracket number; absent parts are empty.
        Dim 分 = Function(文字 As String) String.Join("|", CAD.Acad.钢筋数组(文字))
        Assert.Equal("6|C|20|||", 分("6C20"))
        Assert.Equal("|A|8|100||", 分("A8@100"))
        Assert.Equal("|C|12|200||", 分("C12@200"))
        Assert.Equal("|C|10|100|200|", 分("C10@100/200"))
        Assert.Equal("|C|12|150||6", 分("C12@150(6)"))
        Assert.Equal("2|C|10|||", 分("2C10"))
        Assert.Equal("4|C|25|||", 分(" 4C25 "))
        Assert.Equal("|||||", 分(""))
    End Sub

    <Fact>
    Sub 锚固长度按级别混凝土与抗震等级()
        Assert.Equal(919, CAD.Acad.锚固长度("2C25", "3", "C30"))
        Assert.Equal(805, CAD.Acad.锚固长度("C20", "1", "C30"))
        ' At C30, C20 needs 805 at seismic grade "1" but 700 = 35×20 at grade "4"; at C70 it drops
        ' to 500 = 25×20.
        Assert.Equal(700, CAD.Acad.锚固长度("C20", "4", "C30"))
        Assert.Equal(300, CAD.Acad.锚固长度("A10", "4", "C30"))
        Assert.Equal(1075, CAD.Acad.锚固长度("D25", "4", "C30"))
        Assert.Equal(500, CAD.Acad.锚固长度("C20", "4", "C70"))
    End Sub

    <Fact>
    Sub 保存设置后取出设置读回()
        CAD.Acad.设置(0) = "桩芯A"
        CAD.Acad.设置(3) = "35"
        ' 保存设置 stores the shared 设置 values under the form name; 取出设置 must restore both the
        ' overwritten entry and the one set to Nothing.
        CAD.Acad.保存设置("测试窗体")
        CAD.Acad.设置(0) = "改"
        CAD.Acad.设置(3) = Nothing
        CAD.Acad.取出设置("测试窗体")
        Assert.Equal("桩芯A", CAD.Acad.设置(0))
        Assert.Equal("35", CAD.Acad.设置(3))
    End Sub

    <Fact>
    Sub 没有打开CAD时提示_取消拾取为空_量取直线距离()
        无CAD()
        Dim 提示 As List(Of String) = Nothing
        界面.执行(Sub() 提示 = 界面.弹窗(Sub() Assert.False(CAD.Acad.连接CAD())))
        ' With ACAD_SCRIPT cleared by 无CAD, 连接CAD returns False and reports exactly this one
        ' connection-error popup.
        Assert.Equal({"运行错误|程序试图与AutoCAD连接时出错" & vbLf & vbLf & "请确认CAD是否打开或版本正确"}, 提示)
        新图("text 0 0 %%1308@100", "pick 1", "cancel", "point 0 0", "point 300 400", "point 0 0", "point 300 400")
        Dim 结果 As New List(Of String)
        Dim 记录 = 绘图记录(Sub()
                            CAD.Acad.连接CAD()
                            结果.Add(CAD.Acad.拾取文字("", 2))
                            结果.Add(CAD.Acad.拾取文字("选择间距", 2))
                            结果.Add(CAD.Acad.逐一量取("", False)(0))
                            结果.Add(CAD.Acad.逐一量取("", True)(0))
                        End Sub)
        ' The second pick was cancelled, so it yields ""; measuring (0,0)→(300,400) gives the
        ' straight distance 500 with False and 400, the Y difference, with True.
        Assert.Equal({"A8@100", "", "500", "400"}, 结果)
        ' The first picked text is recoloured to colour 2 right after it is selected.
        Assert.Equal({"> 选择文字 #1", "set #1 Color 2"}, 记录.Take(2))
    End Sub
End Class
