' AutoCAD 的替身（stand-in），不是 AutoCAD：图中实体只有本项目后期绑定调用的成员，
' 每次修改（文字、颜色、高度、旋转、宽度）和删除都打印到标准输出。
Imports Autodesk.AutoCAD.Interop

Namespace Autodesk.AutoCAD.Interop.Common

    ''' <summary>
    ''' Only acRed is defined here, while AutoCAD's ACAD_COLOR also has members such as acBlue and
    ''' acByLayer.
    ''' </summary>
    Public Enum ACAD_COLOR
        acRed = 1
    End Enum

    Public Enum AcWindowState
        acNorm = 1
        acMin = 2
        acMax = 3
    End Enum

    Public MustInherit Class AcadEntity
        Friend 号 As Integer
        Friend 所属 As AcadBlock
        Private 颜色 As Integer = 256
        Private 图层 As String = "0"

        Public MustOverride ReadOnly Property ObjectName As String
        Friend MustOverride ReadOnly Property DXF名 As String
        Friend MustOverride Function 描述() As String

        Friend Overridable Function 参考点() As Double()
            Return {0, 0, 0}
        End Function

        Protected Sub 改(属性 As String, 值 As String)
            If 号 > 0 Then 输出("set #" & 号 & " " & 属性 & " " & 值)
        End Sub

        Public Property Color As Integer
            Get
                Return 颜色
            End Get
            Set(value As Integer)
                颜色 = value
                改("Color", CStr(value))
            End Set
        End Property

        Public Property Layer As String
            Get
                Return 图层
            End Get
            Set(value As String)
                图层 = value
                改("Layer", value)
            End Set
        End Property

        Public Sub Delete()
            所属.实体.Remove(Me)
            输出("delete #" & 号)
        End Sub

        ''' <summary>
        ''' This does nothing here, whereas AutoCAD's Update redraws the entity on screen.
        ''' </summary>
        Public Sub Update()
        End Sub
    End Class

    ''' <summary>单行与多行文字共有的内容、插入点和字高。</summary>
    Public MustInherit Class 文字实体
        Inherits AcadEntity
        Protected 文字 As String, 插入点 As Double(), 高 As Double

        Friend Overrides Function 参考点() As Double()
            Return 插入点.Clone()
        End Function

        Public Property TextString As String
            Get
                Return 文字
            End Get
            Set(value As String)
                文字 = value
                改("TextString", """" & value & """")
            End Set
        End Property

        ''' <summary>
        ''' This is read-only here, while AutoCAD also lets InsertionPoint be set.
        ''' </summary>
        Public ReadOnly Property InsertionPoint As Object
            Get
                Return 插入点.Clone()
            End Get
        End Property

        Public Property Height As Double
            Get
                Return 高
            End Get
            Set(value As Double)
                高 = value
                改("Height", 数(value))
            End Set
        End Property
    End Class

    Public Class AcadText
        Inherits 文字实体
        Friend 旋转 As Double

        Friend Sub New(文字 As String, 插入点 As Double(), 高 As Double)
            Me.文字 = 文字
            Me.插入点 = 插入点
            Me.高 = 高
        End Sub

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return "AcDbText"
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "TEXT"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Return """" & 文字 & """ at " & 点文字(插入点) & " height " & 数(高) & If(旋转 <> 0, " rotation " & 数(旋转), "")
        End Function

        Public Property Rotation As Double
            Get
                Return 旋转
            End Get
            Set(value As Double)
                旋转 = value
                改("Rotation", 数(value))
            End Set
        End Property

        ''' <summary>绕基点转动：插入点随之转动，文字角度增加。</summary>
        Public Sub Rotate(BasePoint As Object, RotationAngle As Double)
            Dim 基点() As Double = 点(BasePoint)
            Dim dx As Double = 插入点(0) - 基点(0), dy As Double = 插入点(1) - 基点(1)
            插入点 = {基点(0) + dx * Math.Cos(RotationAngle) - dy * Math.Sin(RotationAngle), 基点(1) + dx * Math.Sin(RotationAngle) + dy * Math.Cos(RotationAngle), 插入点(2)}
            Rotation = 旋转 + RotationAngle
        End Sub
    End Class

    Public Class AcadMText
        Inherits 文字实体
        Private ReadOnly 宽 As Double

        Friend Sub New(插入点 As Double(), 宽 As Double, 文字 As String)
            Me.插入点 = 插入点
            Me.宽 = 宽
            Me.文字 = 文字
            高 = 250
        End Sub

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return "AcDbMText"
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "MTEXT"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Return """" & 文字 & """ at " & 点文字(插入点) & " width " & 数(宽)
        End Function
    End Class

    Public Class AcadLine
        Inherits AcadEntity
        Private ReadOnly 起点 As Double(), 终点 As Double()

        Friend Sub New(起点 As Double(), 终点 As Double())
            Me.起点 = 起点
            Me.终点 = 终点
        End Sub

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return "AcDbLine"
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "LINE"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Return 点文字(起点) & "-" & 点文字(终点)
        End Function

        Public ReadOnly Property StartPoint As Object
            Get
                Return 起点.Clone()
            End Get
        End Property

        Public ReadOnly Property EndPoint As Object
            Get
                Return 终点.Clone()
            End Get
        End Property
    End Class

    Public Class AcadLWPolyline
        Inherits AcadEntity
        Private ReadOnly 坐标 As Double()
        Private 宽 As Double, 闭合 As Boolean

        Friend Sub New(坐标 As Double())
            Me.坐标 = 坐标
        End Sub

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return "AcDbPolyline"
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "LWPOLYLINE"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Dim 点组 As New List(Of String)
            For i As Integer = 0 To 坐标.Length - 2 Step 2
                点组.Add(数(坐标(i)) & "," & 数(坐标(i + 1)))
            Next
            Return "(" & String.Join(" ", 点组) & ")"
        End Function

        Public Property ConstantWidth As Double
            Get
                Return 宽
            End Get
            Set(value As Double)
                宽 = value
                改("ConstantWidth", 数(value))
            End Set
        End Property

        Public Property Closed As Boolean
            Get
                Return 闭合
            End Get
            Set(value As Boolean)
                闭合 = value
                改("Closed", CStr(value))
            End Set
        End Property
    End Class

    Public Class AcadDimension
        Inherits AcadEntity
        Private ReadOnly 对齐 As Boolean, 点1 As Double(), 点2 As Double()
        Private ReadOnly 比例 As Double

        Friend Sub New(对齐 As Boolean, 点1 As Double(), 点2 As Double(), 比例 As Double)
            Me.对齐 = 对齐
            Me.点1 = 点1
            Me.点2 = 点2
            Me.比例 = 比例
        End Sub

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return If(对齐, "AcDbAlignedDimension", "AcDbRotatedDimension")
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "DIMENSION"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Return 点文字(点1) & "-" & 点文字(点2) & " scale " & 数(比例)
        End Function

        ''' <summary>
        ''' This is read-only here, while AutoCAD also lets LinearScaleFactor be set.
        ''' </summary>
        Public ReadOnly Property LinearScaleFactor As Double
            Get
                Return 比例
            End Get
        End Property
    End Class

    Public Class AcadBlockReference
        Inherits AcadEntity
        Private ReadOnly 插入点 As Double()

        ''' <summary>
        ''' Only the name and insertion point are kept, while an AutoCAD block reference also
        ''' carries its scale factors and rotation.
        ''' </summary>
        Friend Sub New(Name As String, 插入点 As Double())
            Me.Name = Name
            Me.插入点 = 插入点
        End Sub

        Public ReadOnly Property Name As String

        Public Overrides ReadOnly Property ObjectName As String
            Get
                Return "AcDbBlockReference"
            End Get
        End Property

        Friend Overrides ReadOnly Property DXF名 As String
            Get
                Return "INSERT"
            End Get
        End Property

        Friend Overrides Function 描述() As String
            Return Name & " at " & 点文字(插入点)
        End Function
    End Class
End Namespace
