Imports System.Text.RegularExpressions
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

''' <summary>各部分共用的料表行、钢筋文字、锚固长度、窗体设置和 AutoCAD 操作。</summary>
Public Module Acad
    ''' <summary>正在生成的料表行：名称、简图代号、各段长度（以 ; 连接）、级别直径、根数*件数、备注、""。</summary>
    Public arrL As New List(Of String())
    ''' <summary>窗体存取设置用的数组，见 保存设置 / 取出设置。</summary>
    Public 设置(99) As String

    ''' <summary>把 arrL 的每一行加到料表（新料表.料表）末尾，然后清空 arrL。</summary>
    Public Sub 写入料表()
        ' Rows go into the table in the order they were put into arrL. arrL is emptied only after
        ' the whole loop, so the next caller starts from an empty list and the same rows are not
        ' added twice.
        For Each 行 As String() In arrL
            新料表.料表.添加(行)
        Next
        arrL.Clear()
    End Sub

    ''' <summary>
    ''' 把钢筋文字分成六段：(0) 根数 (1) 级别 (2) 直径 (3) 间距1 (4) 间距2 (5) 括号中的数，没写的为 ""。
    ''' 如 "6C20" 为 {"6","C","20","","",""}，"C10@100/200(4)" 为 {"","C","10","100","200","4"}。
    ''' </summary>
    Public Function 钢筋数组(文字 As String) As String()
        Dim 结果() As String = {"", "", "", "", "", ""}
        ' The text is trimmed, then matched only at its start. "4B16@150" gives
        ' {"4","B","16","150","",""}, and anything after the matched part is ignored, so "2C25 通长"
        ' still gives {"2","C","25","","",""}. Text that is not optional digits, one letter and
        ' then digits leaves every part "".
        Dim m As Match = Regex.Match(Trim(文字), "^(\d*)([A-Za-z])(\d+)(?:@(\d+)(?:/(\d+))?)?(?:\((\d+)\))?")
        If m.Success Then
            ' Group 0 is the whole match, so part i is group i+1. An optional group that did not
            ' match has an empty Value, which keeps the missing parts "".
            For i As Integer = 0 To 5
                结果(i) = m.Groups(i + 1).Value
            Next
        End If
        Return 结果
    End Function

    ' 受拉钢筋基本锚固长度 lab（×d），列为 C20 C25 C30 C35 C40 C45 C50 C55 ≥C60；
    ' C、D 级在表中没有 C20 的值，取 C25 的值。
    Private ReadOnly 基本锚固 As New Dictionary(Of String, Integer()) From {
        {"A", {39, 34, 30, 28, 25, 24, 23, 22, 21}},
        {"B", {38, 33, 29, 27, 25, 23, 22, 21, 21}},
        {"C", {40, 40, 35, 32, 29, 28, 27, 26, 25}},
        {"D", {48, 48, 43, 39, 36, 34, 32, 31, 30}}}

    ''' <summary>抗震锚固长度 labE = ζaE × lab × d，如 ("2C25","3","C30") 为 1.05 × 35 × 25 → 919。</summary>
    Public Function 锚固长度(钢筋 As String, 抗震等级 As String, 混凝土 As String) As Integer
        Dim 筋() As String = 钢筋数组(钢筋)
        Dim 行() As Integer = Nothing
        ' The grade letter is upper-cased, so "c20" works. A letter not in the table, or text that
        ' 钢筋数组 could not split, gives 0.
        If Not 基本锚固.TryGetValue(筋(1).ToUpper(), 行) Then Return 0
        ' The number after the first character picks the column, clamped to 0..8. "C30" gives
        ' (30-20)/5 = 2, "C32" floors 2.4 to 2, "C15" gives -1 → 0, and "C80" gives 12 → 8. Text
        ' with no number reads as 0 and also lands in column 0.
        Dim 列 As Integer = Math.Max(0, Math.Min(8, CInt(Math.Floor((Val(Mid(混凝土, 2)) - 20) / 5))))
        Dim ζaE As Double = 1
        ' Grades "1" and "2" share 1.15 and "3" gives 1.05. Any other value, such as "4" or "",
        ' keeps 1.
        If 抗震等级 = "1" Or 抗震等级 = "2" Then ζaE = 1.15
        If 抗震等级 = "3" Then ζaE = 1.05
        ' ("C16","1","C35") gives 1.15 × 32 × 16 = 588.8 → 589. An empty diameter reads as 0 and
        ' so gives 0. Math.Round sends exact halves to the even integer.
        Return CInt(Math.Round(ζaE * 行(列) * Val(筋(2))))
    End Function

    ''' <summary>把 设置 存在程序目录的 设置.dat 中，键为窗体的名称。</summary>
    Public Sub 保存设置(名称 As String)
        ' Nothing entries are stored as "", so the saved list always has all 100 entries of 设置.
        ' The file is then saved back under the same name.
        Dim 文件 As New 新料表.数据文件("设置.dat", True)
        文件.SetValue(名称, 设置.Select(Function(s) If(s, "")).ToList())
        文件.保存("设置.dat", True)
    End Sub

    ''' <summary>把 保存设置 存下的值读回 设置。</summary>
    Public Sub 取出设置(名称 As String)
        ' A name that was never saved yields Nothing and returns at once, leaving 设置 as it was.
        Dim 值 As List(Of String) = New 新料表.数据文件("设置.dat", True).GetValue(名称, Nothing)
        If 值 Is Nothing Then Exit Sub
        ' Only the overlap is copied. A shorter stored list leaves the rest of 设置 unchanged, and
        ' extra stored entries are dropped.
        For i As Integer = 0 To Math.Min(值.Count, 设置.Length) - 1
            设置(i) = 值(i)
        Next
    End Sub

    ''' <summary>连接正在运行的 AutoCAD（与 新料表.InCAD 为同一个连接）；失败时提示用户并返回 False。</summary>
    Public Function 连接CAD() As Boolean
        Return 新料表.InCAD.连接CAD()
    End Function

    ''' <summary>
    ''' The document is read afresh on every use, so each drawing call goes to whatever document
    ''' 新料表.InCAD holds at that moment. 连接CAD must have succeeded first.
    ''' </summary>
    Private ReadOnly Property 文档 As AcadDocument
        Get
            Return 新料表.InCAD.Document
        End Get
    End Property

    ''' <summary>用户拾取一个文字，返回其内容（%%130–%%133 换成 A–D），该文字改为 颜色；取消时为 ""。</summary>
    Public Function 拾取文字(提示 As String, 颜色 As Integer) As String
        If 提示 = "" Then 提示 = "选择文字"
        Dim 对象 As Object = Nothing, 点 As Object = Nothing
        ' Cancelling the pick makes GetEntity raise, so the call returns "" and no colour is
        ' changed.
        Try
            文档.Utility.GetEntity(对象, 点, 提示)
        Catch ex As Exception
            Return ""
        End Try
        对象.Color = 颜色
        Return 级别符号(对象.TextString)
    End Function

    Private Function 级别符号(文字 As String) As String
        Return 文字.Replace("%%130", "A").Replace("%%131", "B").Replace("%%132", "C").Replace("%%133", "D")
    End Function

    ''' <summary>用户栏选文字，返回各文字的内容，每个文字改为 颜色。</summary>
    Public Function 栏选文字(颜色 As Integer) As String()
        Dim 结果 As New List(Of String)
        ' The set has a fixed name, and AutoCAD refuses a second set with the same name. The
        ' Finally that deletes it is what lets this function run again.
        Dim 选集 As AcadSelectionSet = 文档.SelectionSets.Add("栏选文字")
        Try
            选集.SelectOnScreen(New Short() {0}, New Object() {"TEXT"})
            For Each 对象 As Object In 选集
                对象.Color = 颜色
                结果.Add(级别符号(对象.TextString))
            Next
        Finally
            选集.Delete()
        End Try
        Return 结果.ToArray()
    End Function

    Private Function 间距(点1 As Object, 点2 As Object, 正交 As Boolean) As Integer
        Dim dx As Double = Math.Abs(点1(0) - 点2(0)), dy As Double = Math.Abs(点1(1) - 点2(1))
        ' Only X and Y count. From (0,0) to (300,400) the orthogonal result is 400 and the
        ' straight-line result is 500.
        Return CInt(Math.Round(If(正交, Math.Max(dx, dy), Math.Sqrt(dx * dx + dy * dy))))
    End Function

    ''' <summary>两次拾取，其间距为第一个元素；正交为 True 时取 X、Y 差中较大者，否则取直线距离。</summary>
    Public Function 逐一量取(提示 As String, 正交 As Boolean) As Integer()
        Try
            Dim 点1 As Object = 文档.Utility.GetPoint(, If(提示 = "", "指定第一点", 提示))
            ' The first point is the base, so a rubber band is drawn. Cancelling at either point
            ' returns {0}, so the array always has one element.
            Dim 点2 As Object = 文档.Utility.GetPoint(点1, "指定第二点")
            Return {间距(点1, 点2, 正交)}
        Catch ex As Exception
            Return {0}
        End Try
    End Function

    ''' <summary>逐点拾取直到用户结束，依次返回相邻两点的间距。</summary>
    Public Function 连续量取(提示 As String, 正交 As Boolean) As Integer()
        Dim 结果 As New List(Of Integer)
        Try
            Dim 前点 As Object = 文档.Utility.GetPoint(, If(提示 = "", "指定第一点", 提示))
            ' The loop ends only when GetPoint raises because the user ended or cancelled; the
            ' distances gathered so far are kept. Points at x = 0, 100, 250 give {100, 150}, and
            ' cancelling at the first point gives an empty array.
            Do
                Dim 点 As Object = 文档.Utility.GetPoint(前点, "指定下一点")
                结果.Add(间距(前点, 点, 正交))
                前点 = 点
            Loop
        Catch ex As Exception
        End Try
        Return 结果.ToArray()
    End Function

    ''' <summary>拾取一点，返回 {x, y, z}；取消时为 Nothing。</summary>
    Public Function 获取坐标(提示 As String) As Double()
        Try
            Return 文档.Utility.GetPoint(, 提示)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>拾取一点，在该处写上文字。</summary>
    Public Sub 标注文字(文字 As String, 高度 As Double, 颜色 As Integer)
        Dim 点() As Double = 获取坐标("指定文字位置")
        If 点 Is Nothing Then Exit Sub
        文档.ModelSpace.AddText(文字, 点, 高度).Color = 颜色
    End Sub

    Public Sub 画直线(点1 As Double(), 点2 As Double(), 颜色 As Integer)
        文档.ModelSpace.AddLine(点1, 点2).Color = 颜色
    End Sub

    ''' <summary>点为 x,y 成对排列；宽度为全局宽度。</summary>
    Public Sub 画多段线(点 As Double(), 宽度 As Double, 颜色 As Integer)
        ' 点 must hold an even count of values, one x,y pair per vertex; for example, {0,0, 1000,0,
        ' 1000,500} gives three vertices.
        Dim 多段线 As AcadLWPolyline = 文档.ModelSpace.AddLightWeightPolyline(点)
        多段线.ConstantWidth = 宽度
        多段线.Color = 颜色
    End Sub

    ''' <summary>
    ''' Layers.Add returns the existing layer when the name is taken, so a repeat call only
    ''' recolours it.
    ''' </summary>
    Public Sub 创建图层(名称 As String, 颜色 As Integer)
        文档.Layers.Add(名称).Color = 颜色
    End Sub

    ''' <summary>把 AutoCAD 窗口最小化，调用的窗体回到前面。</summary>
    Public Sub 窗体小化()
        文档.Application.WindowState = AcWindowState.acMin
    End Sub
End Module
