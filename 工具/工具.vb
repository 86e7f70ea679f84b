Imports Autodesk.AutoCAD.Interop

Public Class 工具
    ''' <summary>
    ''' Collects the picked text entities whose string contains Te, counts identical strings, and
    ''' writes one label=count line per distinct label as text below a picked point. It does nothing
    ''' unless 连接CAD() returns True.
    ''' </summary>
    Public Shared Sub 构件统计(Te As String)
        If 连接CAD() Then
            Dim 构件标签, 构件表尺寸 As ArrayList
            Dim 构件型号 As String
            Dim xuanji As AcadSelectionSet
            Dim tpoint As Object
            构件标签 = New ArrayList
            ' The set name is fixed, so Finally deletes the set for the next run.
            xuanji = Dment.SelectionSets.Add("xZBQ")
            ' The empty Catch swallows any exception, so Finally still writes whatever labels were
            ' gathered before a failure partway through the loop.
            Try
                xuanji.SelectOnScreen()
                ' A cancelled pick throws before labels are collected, so nothing is written.
                tpoint = Dment.Utility.GetPoint(, "指定插入点: ")
                For Each obj In xuanji
                    ' Only single-line text objects are counted; multiline text and all other
                    ' picked objects are skipped.
                    If obj.ObjectName = "AcDbText" Then
                        Dim biaoqian As String
                        biaoqian = obj.TextString
                        ' An empty Te matches every non-empty text, since InStr returns 1 for an
                        ' empty search string.
                        If InStr(biaoqian, Te) <> 0 Then
                            构件标签.Add(biaoqian)
                        End If
                    End If
                Next

            Catch ex As Exception
                '选择解除异常
            Finally
                ' This runs both after success and after a swallowed exception.
                xuanji.Delete()  '删除选集
                If 构件标签.Count > 0 Then
                    构件表尺寸 = New ArrayList
                    For i = 0 To 构件标签.Count - 1
                        构件型号 = 构件标签(i)
                        ' Counted labels are blanked below, so a blank here means already counted.
                        If 构件型号 <> "" Then
                            Dim 个数 As Long
                            个数 = 0
                            ' Starting at i is enough because i is the first unblanked copy of
                            ' this label, so any earlier copies were already blanked. Including i
                            ' itself makes the count at least 1.
                            For y = i To 构件标签.Count - 1
                                If 构件标签(y) <> "" And 构件标签(y) = 构件型号 Then
                                    个数 = 个数 + 1
                                    构件标签(y) = ""
                                End If
                            Next
                            Dim shuju As String
                            ' e.g. A, B, A gives A=2 then B=1, in first-seen order.
                            shuju = 构件型号 & "=" & 个数
                            构件表尺寸.Add(shuju)
                        End If
                    Next

                    ' The Y coordinate is lowered before each AddText, so the first row is never
                    ' at the pick. For example, a pick at Y=1000 puts rows at 700, 400 and so on.
                    For Each d As String In 构件表尺寸
                        ' Rows step down 300 from the pick, so text of height 250 keeps a 50 gap.
                        tpoint(1) = tpoint(1) - 300
                        Dment.ModelSpace.AddText(d, tpoint, 250)
                    Next
                End If
            End Try

        End If
    End Sub

    ' 柱表 的选取结果（柱数列表、比例）留在这个实例中，整个窗口共用一个
    Private ReadOnly 柱表1 As New 柱表

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        布置墙(墙名.Text)
    End Sub

    ''' <summary>
    ''' Val turns blank or non-numeric spacing text into 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        拾取数量(Val(间距.Text), 数量)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        构件统计(筛选.Text)
    End Sub

    ''' <summary>
    ''' Buttons 4 to 9 all act on the single 柱表1 instance, so state left by one step is what the
    ''' next step sees.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        柱表1.选择对象(柱号, 纵筋, 箍筋, 截面, 找到)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        柱表1.拾取柱数()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        柱表1.比例()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        柱表1.拾取箍筋(箍筋, 箍筋表)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        柱表1.拾取拉钩(箍筋, 箍筋表)
    End Sub

    ''' <summary>
    ''' Passes the boxes' current text, including any edits the user typed after the picks filled
    ''' them.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        柱表1.写入(柱号.Text, 纵筋.Text, 箍筋.Text, 截面.Text, 箍筋表.Text)
    End Sub

    ' 板筋的三个工具自己不连接 AutoCAD，先连接再画
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If 连接CAD() Then 盖筋(Val(X间距.Text), Val(PbType1.Text), Val(PbType2.Text), Val(字高.Text))
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Every numeric box goes through Val, so an empty field reaches the drawing routine as 0.
        If 连接CAD() Then 底筋(Val(X间距.Text), Val(Y间距.Text), Val(字高.Text))
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The shared X间距 and 字高 boxes feed this routine as well as 盖筋 and 底筋.
        If 连接CAD() Then 分步筋(Val(X间距.Text), Val(Lf.Text), Val(字高.Text))
    End Sub
End Class
