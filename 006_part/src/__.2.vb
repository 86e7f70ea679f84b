Imports Autodesk.AutoCAD.Interop

Public Class 工具
    Public Shared Sub 构件统计(Te As String)
        If 连接CAD() Then
            Dim 构件contects, 构件表尺寸 As ArrayList
            Dim 构件型号 As String
            Dim xuanji As AcadSelectionSet
            Dim tpoint As Object
            构件contects = New ArrayList
            ' The set name is fixed, so Finally deletes the set for the next run.
            xuanji = Dment.SelectionSets.Add("xZBQ")
            Try
                xuanji.SelectOnScreen()
                ' A cancelled pick throws before labels are collected, so nothing is written.
                tpoint = Dment.Utility.GetPoint(, "指定插入点: ")
                For Each obj In xuanji
                    If obj.ObjectName = "AcDbText" Then
                        Dim biaoqian As String
                        biaoqian = obj.TextString
                        If InStr(biaoqian, Te) <> 0 Then
                            构件contects.Add(biaoqian)
                        End If
                    End If
                Next

            Catch ex As Exception
                '选择解除异常
            Finally
                xuanji.Delete()  '删除选集
                If 构件contects.Count > 0 Then
                    构件表尺寸 = New ArrayList
                    For i = 0 To 构件contects.Count - 1
                        构件型号 = 构件contects(i)
                        ' Counted labels are blanked below, so a blank here means already counted.
                        If 构件型号 <> "" Then
                            Dim 个数 As Long
                            个数 = 0
                            For y = i To 构件contects.Count - 1
                                If 构件contects(y) <> "" And 构件contects(y) = 构件型号 Then
                                    个数 = 个数 + 1
                                    构件contects(y) = ""
                                End If
                            Next
                            Dim shuju As String
                            ' e.g. A, B, A gives A=2 then B=1, in first-seen order.
                            shuju = 构件型号 & "=" & 个数
                            构件表尺寸.Add(shuju)
                        End If
                    Next

                    For Each d As String In 构件表尺寸
                        ' Rows step down 300 from the pick, so text of height 250 keeps a 50 gap.
                        tpoint(1) = tpoint(1) - 300
                        Dment.ModelSpace.AddText(d, tpoint, 250)
                    Next
                End If
            End Try

        End If
    End Sub
End Class
