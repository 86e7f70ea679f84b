Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Namespace MBJS

    ''' <summary>模板计算与正在运行的 AutoCAD 的连接，及 圈布、对布构件 所用的拾取和布置。</summary>
    Public Class CAD
        ''' <summary>
        ''' Set by 连接. The other members use it and need 连接 to have succeeded first.
        ''' </summary>
        Public Document As AcadDocument

        ''' <summary>连接正在运行的 AutoCAD，并确保 模板计算 的四个图层存在；失败时提示用户并返回 False。</summary>
        Public Function 连接() As Boolean
            Try
                ' Without a path, GetObject attaches only to a running instance. If none is
                ' running, it throws, and the Catch reports it.
                Dim AcadApp As AcadApplication = GetObject(, "AutoCAD.Application")
                Document = AcadApp.ActiveDocument
                ' Runs on every connection, so the layer looked up later for the chosen member
                ' type is in the collection.
                For Each 图层 As String In {"模板计算-柱", "模板计算-墙", "模板计算-梁", "模板计算-板"}
                    Document.Layers.Add(图层)
                Next
                连接 = True
            Catch ex As Exception
                MsgBox("程序试图与AutoCAD连接时出错" + ControlChars.Lf + ControlChars.Lf + "请确认CAD是否打开或版本正确", vbOKOnly, "运行错误")
                连接 = False
            End Try
        End Function

        ''' <summary>拾取一点；用户取消时为 Nothing。</summary>
        Public Function GetPoint1(提示 As String) As Object
            Try
                Return Document.Utility.GetPoint(, 提示)
            Catch ex As Exception
                ' A cancelled pick makes GetPoint throw. Returning Nothing here lets the callers'
                ' placing loops end.
                Return Nothing
            End Try
        End Function

        ''' <summary>从基点拾取下一点；用户取消时为 Nothing。</summary>
        Public Function GetPoint2(基点 As Object, 提示 As String) As Object
            Try
                ' The rubber-band line is drawn from 基点, so the user sees the edge being picked.
                Return Document.Utility.GetPoint(基点, 提示)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' 把经过 点（x,y 成对）的闭合轮廓和居中的名称做成块 名称，插入到 图层 上，颜色为 颜色。
        ''' 名称下一行写 序号（1 柱 2 墙 3 梁 4 板）和 d。
        ''' </summary>
        Public Sub AddBlock(名称 As String, 序号 As Integer, d As Double, 点 As Double(), 颜色 As Integer, 图层 As String)
            Dim X As New List(Of Double), Y As New List(Of Double)
            ' Reads x,y pairs. If the array has an odd length, the trailing value is skipped
            ' because the loop stops at Length - 2.
            For i As Integer = 0 To 点.Length - 2 Step 2
                X.Add(点(i))
                Y.Add(点(i + 1))
            Next
            Dim 原点() As Double = {0, 0, 0}
            ' This is the bounding-box centre. For example, the corners (0,0), (400,0), (400,600)
            ' and (0,600) give (200,300,0).
            Dim 中心() As Double = {(X.Min() + X.Max()) / 2, (Y.Min() + Y.Max()) / 2, 0}
            ' The block's base point is the world origin and the outline keeps the picked
            ' coordinates. Inserting it at the origin with scale 1 and rotation 0 therefore puts
            ' it where it was picked.
            Dim 块 As AcadBlock = Document.Blocks.Add(原点, 名称)
            块.AddLightWeightPolyline(点).Closed = True
            块.AddMText(中心, 0, 名称 & "\P" & 序号 & "," & d)
            Dim 块参照 As AcadBlockReference = Document.ModelSpace.InsertBlock(原点, 名称, 1, 1, 1, 0)
            块参照.Layer = 图层
            块参照.Color = 颜色
        End Sub
    End Class
End Namespace
