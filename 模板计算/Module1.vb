' Places labelled formwork-calculation blocks in a connected CAD drawing, and pulls member names
' and sizes out of text. 圈布 and 对布构件 first pick a layer, color and index from Form1's radio
' buttons. They then loop: the user gives a closed outline, and it goes to CAD.AddBlock with a
' label from RaiseNO and a value from TextBox2. Each loop ends when the user cancels or gives an
' unusable shape.
Imports System.Text.RegularExpressions
Module Module1
    Public CAD As New MBJS.CAD
    ''' <summary>
    ''' Returns the text with its first "number +" cut down to the bare number, and rewrites Txt
    ''' with that number plus one. For example, "KL1+" returns "KL1" and leaves "KL2+". Because
    ''' Form1.TextBox1.Text is passed ByRef, VB copies the new value back into the box, so the next
    ''' block gets the next number.
    ''' </summary>
    Function RaiseNO(ByRef Txt As String) As String
        RaiseNO = Txt
        Dim exp2 As String = "(?<A>\d+)\s*[+]"
        If Regex.IsMatch(RaiseNO, exp2) Then
            With Regex.Match(RaiseNO, exp2)
                Dim iVal As Integer = Val(.Groups("A").Value) + 1
                RaiseNO = New Regex(exp2).Replace(RaiseNO, .Groups("A").Value, 1)
                Txt = New Regex(exp2).Replace(Txt, iVal & "+", 1)
            End With
        End If
        RaiseNO = Trim(RaiseNO)
    End Function
    ''' <summary>
    ''' Picks one of four color/index/layer sets from the checked radio button, falling back to the
    ''' last one. It then turns that layer on and unlocks it before blocks are added to it.
    ''' </summary>
    Private Sub 取构件图层(ByRef Color%, ByRef Layer$, ByRef Index%)
        If Form1.RadioButton1.Checked Then
            Color = 2
            Index = 1
            Layer = "模板计算-柱"
        ElseIf Form1.RadioButton2.Checked Then
            Color = 3
            Index = 2
            Layer = "模板计算-墙"
        ElseIf Form1.RadioButton3.Checked Then
            Color = 4
            Index = 3
            Layer = "模板计算-梁"
        Else
            Color = 6
            Index = 4
            Layer = "模板计算-板"
        End If
        With CAD.Document.Layers.Item(Layer)
            .LayerOn = True
        End With
        With CAD.Document.Layers(Layer)
            .Lock = False
        End With
    End Sub
    Public Sub 圈布()
        If CAD.连接() = False Then Exit Sub
        Dim Layer As String = ""
        Dim Color%, Index%
        取构件图层(Color, Layer, Index)
        ' Returns False when GetPoints yields no outline, which ends the While loop below.
        Dim PlaceOne = Function() As Boolean
                           Dim Pts() As Double = GetPoints()
                           If Pts Is Nothing Then Return False
                           Dim d#
                           Dim ss As String
                           ss = RaiseNO(Form1.TextBox1.Text)
                           d = Val(Form1.TextBox2.Text)
                           CAD.AddBlock(ss, Index, d, Pts, Color, Layer)
                           Return True
                       End Function
        While PlaceOne()
        End While
    End Sub
    ''' <summary>
    ''' Collects flat x,y pairs until a point lands within 5 units of the first in both x and y.
    ''' That point is stored as the closing pair. Cancelling first returns Nothing, as does a result
    ''' shorter than four pairs. For example, (0,0),(100,0),(100,100),(3,2) is the smallest shape
    ''' accepted.
    ''' </summary>
    Private Function GetPoints() As Double()
        Dim bm As Boolean
        Dim lst As New List(Of Double)
        Dim v As Object = CAD.GetPoint1("指定第一点:")
        While v IsNot Nothing
            lst.Add(v(0))
            lst.Add(v(1))
            v = CAD.GetPoint2(v, "指定下一点")
            If v IsNot Nothing Then
                If Math.Abs(lst(0) - v(0)) < 5 And Math.Abs(lst(1) - v(1)) < 5 Then
                    lst.Add(v(0))
                    lst.Add(v(1))
                    bm = True
                    Exit While
                End If
            End If
        End While
        If bm = True AndAlso lst.Count > 7 Then
            Return lst.ToArray
        Else
            Return Nothing
        End If
    End Function
    Public Sub 对布构件()
        If CAD.连接() = False Then Exit Sub
        Dim Layer As String = ""
        Dim Color%, Index%
        取构件图层(Color, Layer, Index)
        ' Returns False on cancel, or when the corners share an x or a y, which ends the loop.
        Dim PlaceOne = Function() As Boolean
                           Dim Pt1 As Object = CAD.GetPoint1("指定第 1 点")
                           If Pt1 Is Nothing Then Return False
                           Dim Pt2 As Object = CAD.GetPoint2(Pt1, "指定对角点")
                           If Pt2 Is Nothing Then Return False
                           Dim d#
                           Dim x(9) As Double
                           Dim xyMax(1), xyMin(1) As Double
                           If Pt1(0) <> Pt2(0) And Pt1(1) <> Pt2(1) Then
                               xyMax(0) = Math.Max(Pt1(0), Pt2(0))
                               xyMax(1) = Math.Max(Pt1(1), Pt2(1))
                               xyMin(0) = Math.Min(Pt1(0), Pt2(0))
                               xyMin(1) = Math.Min(Pt1(1), Pt2(1))
                               ' Corners go top-left, top-right, bottom-right, bottom-left and
                               ' back to top-left. This gives the same closed shape that GetPoints
                               ' returns.
                               x(0) = xyMin(0)
                               x(1) = xyMax(1)
                               x(2) = xyMax(0)
                               x(3) = xyMax(1)
                               x(4) = xyMax(0)
                               x(5) = xyMin(1)
                               x(6) = xyMin(0)
                               x(7) = xyMin(1)
                               x(8) = x(0)
                               x(9) = x(1)
                               Dim ss As String = RaiseNO(Form1.TextBox1.Text)
                               d = Val(Form1.TextBox2.Text)
                               CAD.AddBlock(ss, Index, d, x, Color, Layer)
                               Return True
                           Else
                               Return False
                           End If
                       End Function
        While PlaceOne()
        End While
    End Sub
    Public Function FindSize(ByVal Txt As String) As Double
        Dim exp As String = "\d+[Xx*](?<A>\d+)"
        Dim m As Match
        If Regex.IsMatch(Txt, exp) Then
            m = Regex.Match(Txt, exp)
            Dim sD As String = m.Groups("A").Value
            FindSize = Val(sD) / 1000
        Else
            FindSize = 0
        End If

    End Function
    ''' <summary>
    ''' Returns the first whitespace-separated token containing an uppercase L, Z, B or Q, cut
    ''' before its first "(" unless that is its first character. For example, "2KL1(3) 300X600"
    ''' gives "2KL1". Returns "" when no token matches.
    ''' </summary>
    Public Function FindName(ByVal Txt As String)
        Dim exp As String = "^\S*[LZBQ]\S*\s*|\s\S*[LZBQ]\S*\s*"
        Dim m As Match
        If Regex.IsMatch(Txt, exp) Then
            m = Regex.Match(Txt, exp)
            Dim name As String = m.Value.Trim
            If (name <> "") Then
                Dim i As Integer
                i = InStr(name, "(")
                If i > 1 Then name = Mid(name, 1, i - 1)
            End If
            FindName = name
        Else
            FindName = ""
        End If

    End Function
End Module
