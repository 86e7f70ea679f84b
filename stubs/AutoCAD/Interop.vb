' AutoCAD 的替身（stand-in），不是 AutoCAD：只有本项目调用的成员。
' 内存中只有一张图。环境变量 ACAD_SCRIPT 指向的纯文本脚本先给出图中已有的实体，
' 再依次给出用户对每个提示的回答（见 README）；添加、修改、删除的每一项都打印到标准输出。
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.Interop.Common

Namespace Autodesk.AutoCAD.Interop

    ''' <summary>替身：本机没有 COM，GetObject 由此模块提供正在运行的实例。</summary>
    Public Module 运行实例
        Private 当前 As AcadApplication
        Private 当前脚本 As String

        ''' <summary>
        ''' Only the class "AutoCAD.Application" is accepted and PathName is ignored, unlike Visual
        ''' Basic's GetObject, which can also open a file by its path. The call fails unless
        ''' ACAD_SCRIPT names an existing file, and it returns the same application for as long as
        ''' that path stays the same.
        ''' </summary>
        Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
            Dim 脚本 As String = Environment.GetEnvironmentVariable("ACAD_SCRIPT")
            If [Class] <> "AutoCAD.Application" OrElse String.IsNullOrEmpty(脚本) OrElse Not File.Exists(脚本) Then
                Throw New Exception("Cannot create ActiveX component.")
            End If
            If 当前 Is Nothing OrElse 当前脚本 <> 脚本 Then
                当前 = New AcadApplication()
                当前脚本 = 脚本
            End If
            Return 当前
        End Function

        Friend Sub 输出(行 As String)
            Console.WriteLine("acad: " & 行)
        End Sub

        Friend Function 数(值 As Double) As String
            Return Math.Round(值, 4).ToString(CultureInfo.InvariantCulture)
        End Function

        Friend Function 点(值 As Object) As Double()
            Dim 结果(2) As Double
            For i As Integer = 0 To Math.Min(2, UBound(值))
                结果(i) = CDbl(值(i))
            Next
            Return 结果
        End Function

        Friend Function 点文字(值 As Double()) As String
            Return "(" & 数(值(0)) & "," & 数(值(1)) & "," & 数(值(2)) & ")"
        End Function

        Friend Function 取消(提示 As Object) As COMException
            Return New COMException("用户取消: " & CStr(提示))
        End Function
    End Module

    <ProgId("AutoCAD.Application")>
    Public Class AcadApplication
        Public ReadOnly Property ActiveDocument As AcadDocument
        Private 窗口状态 As AcWindowState = AcWindowState.acNorm

        Public Sub New()
            ActiveDocument = New AcadDocument(Me, Environment.GetEnvironmentVariable("ACAD_SCRIPT"))
        End Sub

        Public ReadOnly Property HWND As Long
            Get
                ' This is a fixed 1 instead of the handle of AutoCAD's main window.
                Return 1
            End Get
        End Property

        Public Property WindowState As AcWindowState
            Get
                Return 窗口状态
            End Get
            Set(value As AcWindowState)
                窗口状态 = value
                输出("set application WindowState " & value.ToString())
            End Set
        End Property

        ''' <summary>
        ''' This does nothing here, whereas AutoCAD's Update redraws the application window.
        ''' </summary>
        Public Sub Update()
        End Sub
    End Class

    Public Class AcadDocument
        Public ReadOnly Property Application As AcadApplication
        Public ReadOnly Property ModelSpace As AcadModelSpace
        Public ReadOnly Property Utility As AcadUtility
        Public ReadOnly Property SelectionSets As AcadSelectionSets
        Public ReadOnly Property Layers As New AcadLayers()
        Public ReadOnly Property Blocks As AcadBlocks
        Friend ReadOnly 回答 As New Queue(Of String())
        Private 编号 As Integer

        Friend Sub New(程序 As AcadApplication, 脚本 As String)
            Application = 程序
            ModelSpace = New AcadModelSpace(Me)
            Utility = New AcadUtility(Me)
            Blocks = New AcadBlocks(Me)
            SelectionSets = New AcadSelectionSets(Me)
            If String.IsNullOrEmpty(脚本) OrElse Not File.Exists(脚本) Then Return
            For Each 行 As String In File.ReadAllLines(脚本)
                Dim 词() As String = 行.Trim().Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If 词.Length = 0 OrElse 词(0).StartsWith("#") Then Continue For
                Select Case 词(0)
                    Case "text", "mtext"
                        Dim 位置 As Integer = 3, 旋转 As Double = 0, 高 As Double = 250
                        While 位置 < 词.Length AndAlso (词(位置).StartsWith("r=") OrElse 词(位置).StartsWith("h="))
                            If 词(位置).StartsWith("r=") Then 旋转 = 读数(词(位置).Substring(2)) Else 高 = 读数(词(位置).Substring(2))
                            位置 += 1
                        End While
                        Dim 文字 As String = String.Join(" ", 词, 位置, 词.Length - 位置)
                        Dim 插入点() As Double = {读数(词(1)), 读数(词(2)), 0}
                        Dim 实体 As AcadEntity
                        If 词(0) = "text" Then
                            实体 = New AcadText(文字, 插入点, 高) With {.旋转 = 旋转}
                        Else
                            实体 = New AcadMText(插入点, 0, 文字)
                        End If
                        ModelSpace.放入(实体, False)
                    Case "line"
                        ModelSpace.放入(New AcadLine({读数(词(1)), 读数(词(2)), 0}, {读数(词(3)), 读数(词(4)), 0}), False)
                    Case "pline"
                        ModelSpace.放入(New AcadLWPolyline(词.Skip(1).Select(AddressOf 读数).ToArray()), False)
                    Case "dim"
                        Dim 比例 As Double = If(词.Length > 6, 读数(词(6)), 1)
                        ModelSpace.放入(New AcadDimension(词(1) = "aligned", {读数(词(2)), 读数(词(3)), 0}, {读数(词(4)), 读数(词(5)), 0}, 比例), False)
                    Case "point", "pick", "select", "cancel"
                        回答.Enqueue(词)
                    Case Else
                        Throw New FormatException("ACAD_SCRIPT: 不认识的行 " & 行)
                End Select
            Next
        End Sub

        Private Shared Function 读数(文字 As String) As Double
            Return Double.Parse(文字, CultureInfo.InvariantCulture)
        End Function

        Friend Function 新编号() As Integer
            编号 += 1
            Return 编号
        End Function

        Friend Function 找实体(号 As Integer) As AcadEntity
            Return ModelSpace.实体.FirstOrDefault(Function(e) e.号 = 号)
        End Function

        ''' <summary>取下一个回答；没有回答或回答是 cancel 时抛出，与 AutoCAD 中取消拾取一样。</summary>
        Friend Function 取回答(种类 As String, 提示 As Object) As String()
            If 回答.Count = 0 Then Throw 取消(提示)
            Dim 词() As String = 回答.Dequeue()
            If 词(0) = "cancel" Then Throw 取消(提示)
            If 词(0) <> 种类 Then Throw New InvalidOperationException("ACAD_SCRIPT: " & CStr(提示) & " 需要 " & 种类 & "，脚本给的是 " & 词(0))
            Return 词
        End Function
    End Class

    Public Class AcadUtility
        Private ReadOnly 文档 As AcadDocument

        Friend Sub New(文档 As AcadDocument)
            Me.文档 = 文档
        End Sub

        ''' <summary>
        ''' The Point argument is ignored here, so no rubber band follows the cursor as it does in
        ''' AutoCAD, and the returned Z is always 0.
        ''' </summary>
        Public Function GetPoint(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Object
            Dim 词() As String = 文档.取回答("point", Prompt)
            Dim 结果() As Double = {Double.Parse(词(1), CultureInfo.InvariantCulture), Double.Parse(词(2), CultureInfo.InvariantCulture), 0}
            输出("> " & CStr(Prompt) & " " & 点文字(结果))
            Return 结果
        End Function

        Public Sub GetEntity(ByRef PickedObject As Object, ByRef PickPoint As Object, Optional Prompt As Object = Nothing)
            Dim 词() As String = 文档.取回答("pick", Prompt)
            Dim 实体 As AcadEntity = 文档.找实体(CInt(词(1)))
            If 实体 Is Nothing Then Throw 取消(Prompt)
            输出("> " & CStr(Prompt) & " #" & 实体.号)
            PickedObject = 实体
            ' PickPoint is the entity's reference point (the insertion point for text, the origin
            ' for other entities), not the spot the user clicked as in AutoCAD.
            PickPoint = 实体.参考点()
        End Sub
    End Class

    Public Class AcadSelectionSets
        Private ReadOnly 集合 As New List(Of AcadSelectionSet)
        Friend ReadOnly 文档 As AcadDocument

        Friend Sub New(文档 As AcadDocument)
            Me.文档 = 文档
        End Sub

        Public Function Add(Name As String) As AcadSelectionSet
            If 集合.Any(Function(s) s.Name = Name) Then Throw New COMException("选择集已存在: " & Name)
            Dim 选集 As New AcadSelectionSet(Name, Me)
            集合.Add(选集)
            Return 选集
        End Function

        Default Public ReadOnly Property Item(Index As Object) As AcadSelectionSet
            Get
                Dim 选集 As AcadSelectionSet = 集合.FirstOrDefault(Function(s) s.Name = CStr(Index))
                If 选集 Is Nothing Then Throw New COMException("没有选择集: " & CStr(Index))
                Return 选集
            End Get
        End Property

        Friend Sub 移除(选集 As AcadSelectionSet)
            集合.Remove(选集)
        End Sub
    End Class

    Public Class AcadSelectionSet
        Implements IEnumerable
        Public ReadOnly Property Name As String
        Private ReadOnly 所属 As AcadSelectionSets
        Private ReadOnly 项 As New List(Of AcadEntity)

        Friend Sub New(Name As String, 所属 As AcadSelectionSets)
            Me.Name = Name
            Me.所属 = 所属
        End Sub

        ''' <summary>选中脚本下一行 select 列出的实体；FilterType 0 的 FilterData 按 DXF 名（TEXT、LINE…）筛选。cancel 时选集为空。</summary>
        Public Sub SelectOnScreen(Optional FilterType As Object = Nothing, Optional FilterData As Object = Nothing)
            Dim 文档 As AcadDocument = 所属.文档
            If 文档.回答.Count = 0 Then Throw 取消("选择对象")
            If 文档.回答.Peek()(0) = "cancel" Then
                文档.回答.Dequeue()
                Return
            End If
            Dim 词() As String = 文档.取回答("select", "选择对象")
            Dim 允许() As String = Nothing
            ' Only filter code 0 (entity type) is applied, and any other code in FilterType is
            ' ignored here, while AutoCAD applies every filter pair it is given.
            If FilterType IsNot Nothing Then
                For i As Integer = 0 To UBound(FilterType)
                    If CInt(FilterType(i)) = 0 Then 允许 = CStr(FilterData(i)).ToUpperInvariant().Split(","c)
                Next
            End If
            For Each 号 As String In 词.Skip(1)
                Dim 实体 As AcadEntity = 文档.找实体(CInt(号))
                If 实体 IsNot Nothing AndAlso (允许 Is Nothing OrElse 允许.Contains(实体.DXF名)) Then 项.Add(实体)
            Next
            输出("> 选择对象 " & String.Join(" ", 项.Select(Function(e) "#" & e.号)))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return 项.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return 项(CInt(Index))
            End Get
        End Property

        Public Sub Delete()
            所属.移除(Me)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return 项.GetEnumerator()
        End Function
    End Class

    Public Class AcadLayers
        Private ReadOnly 集合 As New List(Of AcadLayer) From {New AcadLayer("0")}

        Public Function Add(Name As String) As AcadLayer
            Dim 层 As AcadLayer = 集合.FirstOrDefault(Function(l) l.Name = Name)
            If 层 Is Nothing Then
                层 = New AcadLayer(Name)
                集合.Add(层)
                输出("add layer " & Name)
            End If
            Return 层
        End Function

        Default Public ReadOnly Property Item(Index As Object) As AcadLayer
            Get
                Dim 层 As AcadLayer = 集合.FirstOrDefault(Function(l) l.Name = CStr(Index))
                If 层 Is Nothing Then Throw New COMException("没有图层: " & CStr(Index))
                Return 层
            End Get
        End Property
    End Class

    Public Class AcadLayer
        Public ReadOnly Property Name As String
        Private 颜色 As Integer = 7, 打开 As Boolean = True, 锁定 As Boolean

        Friend Sub New(Name As String)
            Me.Name = Name
        End Sub

        Public Property Color As Integer
            Get
                Return 颜色
            End Get
            Set(value As Integer)
                颜色 = value
                输出("set layer " & Name & " Color " & value)
            End Set
        End Property

        Public Property LayerOn As Boolean
            Get
                Return 打开
            End Get
            Set(value As Boolean)
                打开 = value
                输出("set layer " & Name & " LayerOn " & value)
            End Set
        End Property

        Public Property Lock As Boolean
            Get
                Return 锁定
            End Get
            Set(value As Boolean)
                锁定 = value
                输出("set layer " & Name & " Lock " & value)
            End Set
        End Property
    End Class

    Public Class AcadBlocks
        Private ReadOnly 文档 As AcadDocument
        Private ReadOnly 集合 As New List(Of AcadBlock)

        Friend Sub New(文档 As AcadDocument)
            Me.文档 = 文档
        End Sub

        Public Function Add(InsertionPoint As Object, Name As String) As AcadBlock
            Dim 块 As AcadBlock = 集合.FirstOrDefault(Function(b) b.Name = Name)
            If 块 Is Nothing Then
                块 = New AcadBlock(文档, Name)
                集合.Add(块)
                输出("add block " & Name & " base " & 点文字(点(InsertionPoint)))
            End If
            Return 块
        End Function

        Default Public ReadOnly Property Item(Index As Object) As AcadBlock
            Get
                Dim 块 As AcadBlock = 集合.FirstOrDefault(Function(b) b.Name = CStr(Index))
                If 块 Is Nothing Then Throw New COMException("没有块: " & CStr(Index))
                Return 块
            End Get
        End Property
    End Class

    ''' <summary>块定义；模型空间也是一个块。</summary>
    Public Class AcadBlock
        Public ReadOnly Property Name As String
        Friend ReadOnly 文档 As AcadDocument
        Friend ReadOnly 实体 As New List(Of AcadEntity)

        Friend Sub New(文档 As AcadDocument, Name As String)
            Me.文档 = 文档
            Me.Name = Name
        End Sub

        Friend Function 放入(项 As AcadEntity, Optional 打印 As Boolean = True) As AcadEntity
            项.号 = 文档.新编号()
            项.所属 = Me
            实体.Add(项)
            If 打印 Then 输出("add #" & 项.号 & " " & 项.ObjectName & " " & 项.描述() & If(TypeOf Me Is AcadModelSpace, "", " in block " & Name))
            Return 项
        End Function

        Public Function AddText(TextString As String, InsertionPoint As Object, Height As Double) As AcadText
            Return 放入(New AcadText(TextString, 点(InsertionPoint), Height))
        End Function

        Public Function AddMText(InsertionPoint As Object, Width As Double, Text As String) As AcadMText
            Return 放入(New AcadMText(点(InsertionPoint), Width, Text))
        End Function

        Public Function AddLine(StartPoint As Object, EndPoint As Object) As AcadLine
            Return 放入(New AcadLine(点(StartPoint), 点(EndPoint)))
        End Function

        Public Function AddLightWeightPolyline(VerticesList As Object) As AcadLWPolyline
            Dim 坐标 As New List(Of Double)
            For Each 值 As Object In VerticesList
                坐标.Add(CDbl(值))
            Next
            Return 放入(New AcadLWPolyline(坐标.ToArray()))
        End Function
    End Class

    Public Class AcadModelSpace
        Inherits AcadBlock

        Friend Sub New(文档 As AcadDocument)
            MyBase.New(文档, "*Model_Space")
        End Sub

        Public Function InsertBlock(InsertionPoint As Object, Name As String, Xscale As Double, Yscale As Double, Zscale As Double, Rotation As Double) As AcadBlockReference
            ' The block must exist or Item throws. The scale factors and rotation are ignored
            ' here, while AutoCAD applies them to the new reference.
            Dim 块 As AcadBlock = 文档.Blocks.Item(Name)
            Return 放入(New AcadBlockReference(Name, 点(InsertionPoint)))
        End Function
    End Class
End Namespace
