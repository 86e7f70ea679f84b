Imports Xunit
Imports 模板计算

Public Class 模板计算测试
    ''' <summary>
    ''' Shows the Form1 default instance and returns what 绘图记录 collected while 动作 ran.
    ''' </summary>
    Private Shared Function 操作(动作 As Action(Of Form1)) As List(Of String)
        Return 绘图记录(Sub()
                            Dim f = Global.模板计算.My.MyProject.Forms.Form1
                            f.Show()
                            动作(f)
                        End Sub)
    End Function

    <Fact>
    Sub 启动显示Form1()
        Dim 结果 As String = Nothing
        界面.执行(Sub()
                    ' Main builds a fresh Form1. The RadioButton4 and Button1 captions joined give
                    ' 板 and 圈布.
                    Global.模板计算.My.MyProject.Forms.Form1 = Nothing
                    界面.启动(Sub() Global.模板计算.My.MyApplication.Main(New String() {}),
                              Sub(f) 结果 = f.Name & ":" & CType(f, Form1).RadioButton4.Text & CType(f, Form1).Button1.Text)
                End Sub)
        Assert.Equal("Form1:板圈布", 结果)
    End Sub

    <Fact>
    Sub 圈布逐个放置闭合轮廓并编号()
        新图("point 0 0", "point 400 0", "point 400 400", "point 0 400", "point 2 3",
             "point 1000 0", "point 1600 0", "point 1600 500", "point 1000 500", "point 1000 0", "cancel")
        Dim 名称 As String = Nothing
        Dim 记录 = 操作(Sub(f)
                          f.RadioButton1.Checked = True
                          f.TextBox1.Text = "KZ1+"
                          f.TextBox2.Text = "0.3"
                          ' The + in KZ1+ marks the number to raise, so the two placed outlines
                          ' become KZ1 and KZ2 and the box ends at KZ3+. The first outline closes
                          ' when (2,3) comes back near (0,0) and the second on the exact start
                          ' (1000,0). The cancel then ends the command.
                          f.Button1.PerformClick()
                          名称 = f.TextBox1.Text
                      End Sub)
        Assert.Equal("KZ3+", 名称)
        ' Prompt lines and layer switches are dropped. The first 11 entries left are the four
        ' layers and the first block; the rest belong to the second.
        Dim 布置 = 记录.Where(Function(l) Not l.StartsWith(">") AndAlso Not l.StartsWith("set layer")).ToList()
        Assert.Equal({"add layer 模板计算-柱", "add layer 模板计算-墙", "add layer 模板计算-梁", "add layer 模板计算-板",
                      "add block KZ1 base (0,0,0)", "add #1 AcDbPolyline (0,0 400,0 400,400 0,400 2,3) in block KZ1", "set #1 Closed True",
                      "add #2 AcDbMText ""KZ1\P1,0.3"" at (200,200,0) width 0 in block KZ1",
                      "add #3 AcDbBlockReference KZ1 at (0,0,0)", "set #3 Layer 模板计算-柱", "set #3 Color 2"}, 布置.Take(11))
        ' Each label sits at the middle of its outline's extent, (1300,250) for 1000–1600 by
        ' 0–500. Its second line carries 1 and the TextBox2 value 0.3.
        Assert.Equal({"add block KZ2 base (0,0,0)", "add #4 AcDbPolyline (1000,0 1600,0 1600,500 1000,500 1000,0) in block KZ2", "set #4 Closed True",
                      "add #5 AcDbMText ""KZ2\P1,0.3"" at (1300,250,0) width 0 in block KZ2",
                      "add #6 AcDbBlockReference KZ2 at (0,0,0)", "set #6 Layer 模板计算-柱", "set #6 Color 2"}, 布置.Skip(11))
    End Sub

    <Fact>
    Sub 圈布在首点5以内闭合_不足四点或未闭合不放置()
        ' 第三点离首点 6，不闭合；三点加闭合点共四点，放置；随后两点加闭合点只有三点，不放置，结束
        新图("point 0 0", "point 100 0", "point 6 0", "point 0 100", "point 4 4",
             "point 500 500", "point 600 500", "point 501 501")
        Dim 记录 = 操作(Sub(f)
                          f.RadioButton3.Checked = True
                          f.TextBox1.Text = "KL1"
                          f.Button1.PerformClick()
                      End Sub)
        ' Only the first outline is placed: (4,4) counts as a return to (0,0) while (6,0) does
        ' not. Its block reference #3 gets colour 4.
        Assert.Equal({"add #1 AcDbPolyline (0,0 100,0 6,0 0,100 4,4) in block KL1"}, 记录.Where(Function(l) l.Contains("AcDbPolyline")))
        Assert.Equal(1, 记录.Where(Function(l) l.StartsWith("add block")).Count())
        Assert.Contains("set #3 Color 4", 记录)
    End Sub

    <Fact>
    Sub 对布构件按两角放置矩形_零宽结束()
        新图("point 0 0", "point 3000 2000", "point 5000 0", "point 5000 800")
        Dim 记录 = 操作(Sub(f)
                          f.RadioButton4.Checked = True
                          f.TextBox1.Text = "B1+"
                          f.Button2.PerformClick()
                      End Sub)
        ' The two corners give a closed rectangle starting at its upper-left corner. The second
        ' pair has zero width in X, which ends the command.
        Assert.Equal({"add #1 AcDbPolyline (0,2000 3000,2000 3000,0 0,0 0,2000) in block B1"}, 记录.Where(Function(l) l.Contains("AcDbPolyline")))
        Assert.Equal({"set #3 Layer 模板计算-板", "set #3 Color 6"}, 记录.Where(Function(l) l.StartsWith("set #3")))
    End Sub

    <Fact>
    Sub RaiseNO把数字加号换成下一个号()
        Dim 名 As String = "KL3+ (2)"
        ' RaiseNO returns the name with the + removed. Through ByRef, it also advances the number
        ' before the + in the caller's variable.
        Assert.Equal("KL3 (2)", RaiseNO(名))
        Assert.Equal("KL4+ (2)", 名)
        Dim 无号 As String = " KZ "
        ' Without a +, the trimmed name is returned and the variable is left as it was.
        Assert.Equal("KZ", RaiseNO(无号))
        Assert.Equal(" KZ ", 无号)
    End Sub

    <Fact>
    Sub FindSize与FindName读标注()
        ' FindSize gives the second figure over 1000 with either an X or a * separator, and 0 when
        ' there is no size. FindName finds the name before or after the size, drops (2), and gives
        ' an empty string when there is none.
        Assert.Equal(0.6, FindSize("KL1(2) 300X600"))
        Assert.Equal(0.5, FindSize("250*500"))
        Assert.Equal(0, FindSize("KL1"))
        Assert.Equal("KL1", FindName("KL1(2) 300x600"))
        Assert.Equal("KZ2", FindName("300x300 KZ2"))
        Assert.Equal("", FindName("300x600"))
    End Sub
End Class
