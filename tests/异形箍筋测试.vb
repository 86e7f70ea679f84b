Imports Xunit

Public Class 异形箍筋测试
    ''' <summary>
    ''' Returns the 箍筋计算 default instance from My.Forms. The tests show it, click its buttons and
    ''' close it.
    ''' </summary>
    Private Shared Function 窗体() As Global.异形箍筋.箍筋计算
        Return Global.异形箍筋.My.MyProject.Forms.箍筋计算
    End Function

    <Fact>
    Sub 启动显示箍筋计算窗口()
        Dim 标题 As String = Nothing
        界面.执行(Sub() 界面.启动(Sub() Global.异形箍筋.My.MyApplication.Main(New String() {}), Sub(f) 标题 = f.Name & "|" & f.Text))
        Assert.Equal("箍筋计算|异形箍筋长度计算", 标题)
    End Sub

    <Fact>
    Sub 计算查看按两种形式算出箍筋尺寸()
        Dim 结果 As New List(Of String)
        界面.执行(Sub()
                    Dim f = 窗体()
                    f.Show()
                    f.Button2.PerformClick()
                    结果.Add(f.BC.Text & "," & f.HC.Text & "," & f.XC.Text)
                    ' Switching 形式 to the second item and recalculating sets HC to 0 and lengthens
                    ' the diagonal to 600.
                    f.形式.SelectedIndex = 1
                    f.Button2.PerformClick()
                    结果.Add(f.BC.Text & "," & f.HC.Text & "," & f.XC.Text)
                    f.Close()
                End Sub)
        ' (1000-50-50-100-24)/5 + 50 + 24 = 229.2 → 230；斜边 √(360²+360²) → 510，形式二 √(360²+475²) → 600
        Assert.Equal({"230,230,510", "230,0,600"}, 结果)
    End Sub

    <Fact>
    Sub 写入料单把两行箍筋加到料表()
        新料表.料表.SetNew()
        界面.执行(Sub()
                    Dim f = 窗体()
                    f.Show()
                    f.Button3.PerformClick()
                    f.Close()
                End Sub)
        ' Button3 appends two tab-joined rows, outer hoop then inner hoop, each with empty first
        ' and last fields. It leaves CAD.Acad.arrL empty.
        Assert.Equal({String.Join(vbTab, "", "4203", "950;950", "C12", "25", "外箍,@100", ""),
                      String.Join(vbTab, "", "4210", "510;230;230;950;950", "C12", "25", "內箍,@100", "")}, 料表行())
        Assert.Empty(CAD.Acad.arrL)
    End Sub

    <Fact>
    Sub CAD拾取填入六个框_清除文本清空()
        新图("text 0 0 800*600", "text 0 500 4C22", "text 0 1000 3C20", "text 0 1500 2C18", "text 0 2000 %%13210@100/200", "text 0 2500 C8@150",
             "pick 1", "pick 2", "pick 3", "pick 4", "pick 5", "pick 6")
        Dim 框 As String = Nothing, 清除后 As String = Nothing
        ' Button1 picks the six texts in order into the six boxes. Button4 then empties all twelve
        ' boxes, results included.
        Dim 记录 = 绘图记录(Sub()
                            Dim f = 窗体()
                            f.Show()
                            f.Button1.PerformClick()
                            框 = String.Join(",", f.JMCC.Text, f.JJ.Text, f.BJ.Text, f.HJ.Text, f.WG.Text, f.NG.Text)
                            f.Button4.PerformClick()
                            清除后 = String.Join("", f.JMCC.Text, f.JJ.Text, f.BJ.Text, f.HJ.Text, f.WG.Text, f.NG.Text, f.TGS.Text, f.保护层.Text, f.GJGS.Text, f.BC.Text, f.HC.Text, f.XC.Text)
                            f.Close()
                        End Sub)
        Assert.Equal("800*600,4C22,3C20,2C18,C10@100/200,C8@150", 框)
        Assert.Equal("", 清除后)
        ' Among the picked texts, #6 is recoloured to 3, and the last step minimises the CAD
        ' application window.
        Assert.Contains("set #6 Color 3", 记录)
        Assert.Equal("set application WindowState acMin", 记录.Last())
    End Sub
End Class
