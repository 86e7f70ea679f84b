' Connects to an already running AutoCAD through COM interop and stores the application and active
' document in module fields, which both drawing helpers read; each helper calls the connect
' function first. One helper takes two picked points, measures their longer axis span, and writes
' a yellow label made of a prefix plus that length near the midpoint, rotated to suit. The other
' keeps asking for point pairs, draws a temporary wide red polyline for each pair, adds a
' spacing-based count to a label, and then deletes the polylines.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Public Module Module1
    Public AcadApp As AcadApplication
    Public Dment As AcadDocument
    Public Msp As AcadModelSpace

    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As Long) As Long
    ''' <summary>
    ''' Swaps four percent-code sequences for letters; two of the codes map to the same letter.
    ''' </summary>
    Function cText(ByVal Txt As String) As String
        cText = Txt
        cText = cText.Replace("%%130", "A")
        cText = cText.Replace("%%141", "B")
        cText = cText.Replace("%%132", "C")
        cText = cText.Replace("%%146", "C")
    End Function
    Function 连接CAD() As Boolean
        Try
            ' GetObject with no path attaches to a running instance only; if none is running it
            ' throws, and the Catch reports it.
            AcadApp = GetObject(, "AutoCAD.Application")
            Dment = AcadApp.ActiveDocument
            SetForegroundWindow(AcadApp.HWND)
            连接CAD = True
        Catch ex As Exception
            MsgBox("程序试图与AutoCAD连接时出错" + ControlChars.Lf + ControlChars.Lf + "请错认CAD是否打开或版本正确", vbOKOnly, "运行错误")
            连接CAD = False
        End Try
    End Function
    Function 布置墙(ByVal txt As String) As Boolean
        Dim A As Double, W As Long, X As Long, Z As Long, R As Boolean, 插入点() As Double, 点1, 点2, 文字对象 As Object, d As String
        布置墙 = False
        If 连接CAD() Then
            Try
                点1 = Dment.Utility.GetPoint(, "指定第 1 点")
                点2 = Dment.Utility.GetPoint(点1, "指定第 2 点")
                ' X and Z are Long, so the spans round to whole units; e.g. (0,0) to (3000,200)
                ' gives X=3000, Z=200, R=True, W=3000.
                X = Math.Abs(点1(0) - 点2(0))
                Z = Math.Abs(点1(1) - 点2(1))
                If X > Z Then
                    R = True
                    W = X
                Else
                    R = False
                    W = Z
                End If
                Dim 正向 As Boolean
                If R Then
                    正向 = 点1(0) < 点2(0)
                Else
                    正向 = 点1(1) < 点2(1)
                End If
                ReDim 插入点(2)
                ' When the pick runs backwards, the second point is the base, so the label stays
                ' near the midpoint; the example above gives an insertion point of (950, 100).
                If R Then
                    插入点(0) = IIf(正向, 点1(0) + W / 2 - 550, 点2(0) + W / 2 - 550)
                    插入点(1) = IIf(正向, 点1(1) + 100, 点1(1) - 300)
                Else
                    插入点(0) = IIf(正向, 点1(0) - 100, 点1(0) + 300)
                    插入点(1) = IIf(正向, 点1(1) + W / 2 - 550, 点2(1) + W / 2 - 550)
                End If
                ' Horizontal text gets rotation 0; vertical text gets π/2 radians.
                A = IIf(R, 0, Math.PI / 2)
                d = txt & W
                文字对象 = Dment.ModelSpace.AddText(d, 插入点, 250)
                文字对象.Height = 200
                文字对象.Rotation = A
                文字对象.Color = 2
                布置墙 = True
            Catch ex As Exception
            End Try
        End If
    End Function

    Sub 拾取数量(ByVal JJ As Long, ByVal Label As Label)
        Dim 数量 As Long, cx As Long
        ' A zero spacing would make the count below throw OverflowException after the picks.
        If JJ = 0 Then
            MsgBox("间距不能为空或零", vbOKOnly, "运行错误")
            Exit Sub
        End If
        If 连接CAD() Then
            Dim ob As New ArrayList
            cx = 1
            ' Stops when the pick returns 0, either because a pick was cancelled or because the
            ' two points coincide.
            Do Until cx < 1
                cx = 拾取数量_拾取点(ob)
                If cx > 0 Then
                    数量 = 数量 + (cx - 100) / JJ + 1
                End If
            Loop
            Label.Text = 数量
            For Each temp As Object In ob
                temp.Delete() '正应为Temp定义为Object才行，要是用pline的话就变成只对整个内容起作用了
            Next
            Dment.Application.Update()
        End If
    End Sub
    Public Function 拾取数量_拾取点(ByRef ob As ArrayList) As Long
        'ob记录线段对象，返回第一点与第二点间位置
        Dim 点1, 点2, 线段对象 As Object, 长1 As Long, 长2 As Long, 边距 As Long, 点() As Double
        Try
            点1 = Dment.Utility.GetPoint(, "指定第 1 点")
            点2 = Dment.Utility.GetPoint(点1, "指定第 2 点")
            长1 = Math.Abs(点1(0) - 点2(0))
            长2 = Math.Abs(点1(1) - 点2(1))
            边距 = IIf(长1 > 长2, 长1, 长2)
            ' Flat x1,y1,x2,y2 vertex list for a two-vertex lightweight polyline.
            ReDim 点(3)
            点(0) = 点1(0) : 点(1) = 点1(1) : 点(2) = 点2(0) : 点(3) = 点2(1)
            线段对象 = Dment.ModelSpace.AddLightWeightPolyline(点)
            线段对象.ConstantWidth = 100
            线段对象.Color = 1
            ob.Add(线段对象)
        Catch ex As Exception
        End Try
        ' Returns 0 if a pick fails; a failure after the length is computed still returns the
        ' length.
        Return 边距
    End Function

    Public Structure Str_Lon
        Public Str As String
        Public Lon As Long
        Public Sub New(ByVal pstr As String, ByVal plon As Long)
            Str = pstr
            Lon = plon
        End Sub
    End Structure
End Module
