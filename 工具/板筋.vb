' Draws slab reinforcement annotations in an AutoCAD drawing through the COM interop API, using
' the model space, selection sets and point prompts reached through Dment. Each public routine has
' the user pick objects or points, reduces picked lines to sorted lists of distinct positions, and
' turns spans and spacings into a bar length and a bar count. It then adds a wide polyline and a
' "length-count" label. GetAng sorts lines into horizontal and vertical, SpaceBetween reads
' spacings from "@" texts, and AddTextHA places rotated labels. 盖筋 and 底筋 share the named
' selection set "6BQ", and each routine returns False when picking is cancelled or the geometry is
' too thin.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Module 板筋
    ''' <summary>
    ''' Jj is the fallback spacing, PbType1 and PbType2 choose where a bar end sits relative to the
    ''' outer lines, and TextHeight sizes the label. The first picked line fixes the orientation,
    ''' lines of that orientation give the positions across the bar, and two picked points give the
    ''' spread that sets the bar count.
    ''' </summary>
    Public Function 盖筋(ByVal Jj As Integer, ByVal PbType1 As Integer, ByVal PbType2 As Integer, ByVal TextHeight As Long) As Boolean
        盖筋 = True
        Dim 间距标注数字 As Integer
        Dim 找到的起点单线 As ArrayList
        找到的起点单线 = New ArrayList
        Dim 编号 As Integer = -1
        Dim ss As AcadSelectionSet
        Dim 文字 As New ArrayList
        Dim 标注线 As ArrayList
        Dim 线坐标 As Double
        Dim 筋长 As Long
        标注线 = New ArrayList
        间距标注数字 = Jj
        ' SelectionSets.Add raises when a set with this name already exists, so the catch falls
        ' back to reusing that set.
        Try
            ss = Dment.SelectionSets.Add("6BQ")
        Catch ex As Exception
            ss = Dment.SelectionSets.Item("6BQ")
        End Try
        ss.SelectOnScreen()
        If ss.Count > 0 Then
            For Each item In ss
                ' Lines are candidate positions, "@" texts override the spacing, other texts are
                ' read as end-extension lengths, and polylines are collected only so they can be
                ' deleted once the new annotation is drawn.
                Select Case item.ObjectName
                    Case "AcDbLine"
                        找到的起点单线.Add(item)
                    Case "AcDbText"
                        Dim zfc As String
                        zfc = item.TextString
                        ' A text such as "x@150" sets the spacing to 150; a result of 0 from
                        ' SpaceBetween restores Jj.
                        If InStr(zfc, "@") > 0 Then
                            间距标注数字 = SpaceBetween(zfc)
                            If 间距标注数字 = 0 Then
                                间距标注数字 = Jj
                            End If
                        Else
                            文字.Add(item)
                        End If
                    Case "AcDbPolyline"
                        标注线.Add(item)
                End Select
            Next
            If 找到的起点单线.Count > 0 Then
                编号 = GetAng(找到的起点单线.Item(0))
                If 编号 > -1 Then
                    ' For horizontal lines this holds each line's start Y, for vertical lines its
                    ' start X. Lines of the other orientation are skipped.
                    Dim 横坐标集合 As New List(Of Double)
                    For Each 单线 In 找到的起点单线
                        If GetAng(单线) = 编号 Then
                            Dim s1 As Double
                            Dim s3 = 单线.StartPoint
                            s1 = IIf(编号 = 0, s3(1), s3(0))
                            Dim i2 As Boolean = True
                            For Each i3 In 横坐标集合
                                ' A position within 5 units of one already stored counts as the
                                ' same line: 1000 then 1003 keeps one entry, 1000 then 1006 keeps
                                ' two.
                                If (s1 < i3 + 5) And (s1 > i3 - 5) Then
                                    i2 = False
                                    Exit For
                                End If
                            Next
                            If i2 = True Then
                                横坐标集合.Add(s1)
                            End If
                        End If
                    Next
                    Dim 间距点 As Long = 0
                    Dim RR0 As Object
                    Try
                        Dim SP, EP As Double
                        ' The second prompt rubber-bands from RR0. Cancelling either prompt
                        ' raises, which sets the count to 0 and the result to False.
                        RR0 = Dment.Utility.GetPoint(, "拾取布置起点")
                        Dim RR1 As Object
                        RR1 = Dment.Utility.GetPoint(RR0, "拾取布置终点")
                        ' SP and EP are taken along the lines: X for horizontal lines, Y for
                        ' vertical ones.
                        SP = IIf(编号 = 0, RR0(0), RR0(1))
                        EP = IIf(编号 = 0, RR1(0), RR1(1))
                        线坐标 = IIf(SP > EP, EP, SP)
                        线坐标 = 线坐标 + Math.Abs(SP - EP) / 2
                        ' 线坐标 starts at the midpoint of the two picks. The count is
                        ' CLng((span-100)/spacing+1), e.g. picks at 0 and 3100 with spacing 200
                        ' give p1=3000 and 16 bars, with 线坐标=1550.
                        Dim p1 As Long = Math.Abs(SP - EP) - 100
                        间距点 = CLng(p1 / 间距标注数字 + 1)
                    Catch ex As Exception
                        间距点 = 0
                        盖筋 = False
                    End Try
                    ' At least two distinct positions are needed because the outer pair defines
                    ' the bar ends.
                    If 横坐标集合.Count > 1 And 间距点 > 0 Then
                        横坐标集合.Sort()

                        Dim Col As Integer = 横坐标集合.Count - 1
                        Dim a2 As Long = 0
                        Dim a4 As Long = 0
                        ' a3 keeps the length text that will be rewritten as the label. a2 is read
                        ' from text before the first position and a4 from text at or beyond the
                        ' last position minus 200. Val gives 0 for non-numeric text.
                        Dim a3 ''方头板筋标注信息
                        a3 = Nothing
                        If 文字.Count > 0 Then
                            For Each item In 文字
                                Dim pPt As Object
                                Dim Lx1 As Double
                                pPt = item.InsertionPoint
                                ' Lx1 is the text's coordinate across the lines, the same axis as
                                ' the stored positions.
                                Lx1 = IIf(编号 = 0, pPt(1), pPt(0))
                                If Lx1 < 横坐标集合(0) Then
                                    a2 = Val(item.TextString)
                                    Dim a5 = IIf(编号 = 0, pPt(0) - 400, pPt(1) + 400)
                                    线坐标 = a5
                                    a3 = item
                                End If
                                If Lx1 >= 横坐标集合(Col) - 200 Then
                                    a4 = Val(item.TextString)
                                    Dim a5 = IIf(编号 = 0, pPt(0) - 400, pPt(1) + 400)
                                    线坐标 = a5
                                    a3 = item
                                End If
                            Next
                        End If

                        Dim JoinPoint(7) As Double
                        ' t0 and t1 are the bar ends across the lines. A side without a length
                        ' text sits 50 units inside its outer line.
                        If a2 > 0 Or a4 > 0 Then
                            Dim t0 As Double '底筋Y坐标
                            Dim t1 As Double
                            If a2 > 0 Then
                                ' With a start extension and more than two positions (or an end
                                ' extension too), the start is the first line, moved to mid first
                                ' gap when PbType2 is 0. E.g. positions 0, 2000, 5000, a2=1200,
                                ' PbType2=0 give t0 = 0+1000-1200 = -200.
                                If 横坐标集合.Count > 2 Or a4 > 0 Then
                                    t0 = 横坐标集合(0)
                                    If PbType2 = 0 Then t0 += Math.Abs(横坐标集合(1) - 横坐标集合(0)) / 2
                                Else
                                    ' With exactly two positions and only a start extension,
                                    ' PbType1 picks 0: second line minus 50, 1: midpoint, or 2:
                                    ' first line before a2 is subtracted.
                                    If PbType1 = 0 Then t0 = 横坐标集合(1) - 50
                                    If PbType1 = 1 Then t0 = 横坐标集合(1) - Math.Abs(横坐标集合(1) - 横坐标集合(0)) / 2
                                    If PbType1 = 2 Then t0 = 横坐标集合(0)
                                End If
                                t0 -= a2
                            Else
                                t0 = 横坐标集合(0) + 50
                            End If
                            ' Mirrors the start-side rules on the last two positions, adding a4
                            ' outward instead of subtracting.
                            If a4 > 0 Then
                                If a2 > 0 Or 横坐标集合.Count > 2 Then
                                    t1 = 横坐标集合(Col)
                                    If PbType2 = 0 Then t1 -= Math.Abs(横坐标集合(Col) - 横坐标集合(Col - 1)) / 2
                                Else
                                    If PbType1 = 0 Then t1 = 横坐标集合(Col - 1) + 50
                                    If PbType1 = 1 Then t1 = 横坐标集合(Col - 1) + Math.Abs(横坐标集合(Col) - 横坐标集合(Col - 1)) / 2
                                    If PbType1 = 2 Then t1 = 横坐标集合(Col)
                                End If
                                t1 += a4
                            Else
                                t1 = 横坐标集合(Col) - 50
                            End If
                            ' Four vertices as x,y pairs: a 150-unit hook, the bar along 线坐标 from
                            ' t0 to t1, and a hook back. For vertical lines the bar is horizontal
                            ' with hooks below; for horizontal lines it is vertical with hooks to
                            ' the right.
                            If 编号 = 1 Then ''竖向板筋组合标注
                                JoinPoint(0) = t0
                                JoinPoint(1) = 线坐标 - 150
                                JoinPoint(2) = t0
                                JoinPoint(3) = 线坐标
                                JoinPoint(4) = t1
                                JoinPoint(5) = 线坐标
                                JoinPoint(6) = t1
                                JoinPoint(7) = 线坐标 - 150
                            End If
                            If 编号 = 0 Then ''横向板筋组合标注
                                JoinPoint(0) = 线坐标 + 150
                                JoinPoint(1) = t0
                                JoinPoint(2) = 线坐标
                                JoinPoint(3) = t0
                                JoinPoint(4) = 线坐标
                                JoinPoint(5) = t1
                                JoinPoint(6) = 线坐标 + 150
                                JoinPoint(7) = t1
                            End If
                            筋长 = Math.Abs(t0 - t1)


                            ' The kept text becomes "length-count", takes TextHeight and the new
                            ' polyline's colour. It stays where it was, since a3 is set whenever
                            ' a2 or a4 is.
                            a3.TextString = 筋长 & "-" & 间距点
                            a3.Height = TextHeight
                            Dim joinPline As Object
                            joinPline = Dment.ModelSpace.AddLightWeightPolyline(JoinPoint)
                            joinPline.ConstantWidth = 40
                            a3.color = joinPline.color
                        Else
                            ' Without length texts the bar runs 50 units inside both outer lines,
                            ' and a new label is placed near the bar's middle, offset by 100 along
                            ' the bar and TextHeight+50 across it.
                            Dim t0 As Double
                            Dim t1 As Double
                            t0 = 横坐标集合(0) + 50
                            t1 = 横坐标集合(Col) - 50
                            Dim insertPoint(2) As Double
                            Dim A1 As Integer
                            If 编号 = 1 Then ''竖向板筋组合
                                JoinPoint(0) = t0
                                JoinPoint(1) = 线坐标 - 150
                                JoinPoint(2) = t0
                                JoinPoint(3) = 线坐标
                                JoinPoint(4) = t1
                                JoinPoint(5) = 线坐标
                                JoinPoint(6) = t1
                                JoinPoint(7) = 线坐标 - 150
                                A1 = 0
                                insertPoint(0) = t0 + (t1 - t0) / 2 + 100
                                insertPoint(1) = 线坐标 - TextHeight - 50
                                insertPoint(2) = 0
                            End If
                            If 编号 = 0 Then ''横向板筋组合
                                JoinPoint(0) = 线坐标 + 150
                                JoinPoint(1) = t0
                                JoinPoint(2) = 线坐标
                                JoinPoint(3) = t0
                                JoinPoint(4) = 线坐标
                                JoinPoint(5) = t1
                                JoinPoint(6) = 线坐标 + 150
                                JoinPoint(7) = t1
                                ' Horizontal lines give a vertical bar, so the label is rotated 90
                                ' degrees to follow it.
                                A1 = 90
                                insertPoint(0) = 线坐标 + TextHeight + 50
                                insertPoint(1) = t0 + (t1 - t0) / 2 + 100
                                insertPoint(2) = 0
                            End If
                            筋长 = Math.Abs(t0 - t1)
                            AddTextHA(筋长 & "-" & 间距点, insertPoint, TextHeight, A1)
                            '单线筋, 间距标注
                            Dim joinPline As Object
                            joinPline = Dment.ModelSpace.AddLightWeightPolyline(JoinPoint)
                            joinPline.constantWidth = 40
                        End If
                        ' Picked length texts other than the reused label are removed, and so are
                        ' the picked polylines. "@" texts were never added to 文字, so they remain.
                        For Each 单线 In 文字
                            If a3 IsNot 单线 Then
                                单线.Delete()
                            End If
                        Next
                        For Each 单线 In 标注线
                            单线.Delete()
                        Next
                    Else
                        盖筋 = False
                    End If
                Else
                    盖筋 = False
                End If
            End If
        Else
            盖筋 = False
        End If
        ' Removing the set lets the next call's SelectionSets.Add succeed instead of falling into
        ' the catch.
        ss.Delete()
    End Function
    ''' <summary>
    ''' JjX and JjY are fallback spacings. Horizontal lines supply Y positions and vertical lines X
    ''' positions, and "@" texts override a spacing according to their rotation. Two crossing marks
    ''' with end ticks and two labels are drawn only when both position lists have an even count
    ''' above three.
    ''' </summary>
    Public Function 底筋(ByVal JjX As Integer, ByVal JjY As Integer, ByVal TextHeight As Long) As Boolean
        底筋 = True
        Dim 找到的起点单线, 找到的终点单线 As ArrayList
        Dim 编号 As Integer
        Dim ss As AcadSelectionSet
        Dim X1, Y1 As Integer
        Dim 标注线 As ArrayList
        Dim 横坐标集合, 横副坐标集合 As List(Of Double)
        Try
            ss = Dment.SelectionSets.Add("6BQ")
        Catch ex As Exception
            ss = Dment.SelectionSets.Item("6BQ")
        End Try
        ss.SelectOnScreen()
        If ss.Count > 0 Then
            找到的起点单线 = New ArrayList
            找到的终点单线 = New ArrayList
            标注线 = New ArrayList
            X1 = JjX
            Y1 = JjY
            For I As Integer = 0 To ss.Count - 1
                Dim xx As Object = ss.Item(I)
                Select Case xx.ObjectName
                    Case "AcDbLine"
                        编号 = GetAng(xx)
                        Dim p1 = xx.StartPoint
                        If 编号 = 0 Then 找到的起点单线.Add(p1(1))
                        If 编号 = 1 Then 找到的终点单线.Add(p1(0))
                    Case "AcDbText"
                        Dim zfc As String
                        zfc = ss.Item(I).TextString
                        If InStr(zfc, "@") > 0 Then
                            Dim 筋间距 As Integer = SpaceBetween(zfc)
                            If 筋间距 > 0 Then
                                ' Text at rotation 0 sets the X spacing and text near π/2 radians
                                ' (1.536 to 1.6) sets the Y spacing. Either kind is recoloured red
                                ' to show it was used.
                                If ss.Item(I).Rotation = 0 Then
                                    X1 = 筋间距
                                    ss.Item(I).color = ACAD_COLOR.acRed
                                End If
                                If ss.Item(I).Rotation > 1.536 And ss.Item(I).Rotation < 1.6 Then
                                    Y1 = 筋间距
                                    ss.Item(I).color = ACAD_COLOR.acRed
                                End If
                            End If
                        End If
                    Case "AcDbPolyline"
                        标注线.Add(ss.Item(I))
                End Select
            Next
            ' The set is removed before drawing, so its name is free for the next call.
            ss.Delete()
            横坐标集合 = New List(Of Double)
            ' Same 5-unit de-duplication as in 盖筋, applied separately to each orientation and
            ' followed by sorting.
            For Each i As Double In 找到的起点单线
                Dim i1 As Double = i
                Dim i2 As Boolean = True
                For Each i3 In 横坐标集合
                    If (i1 < i3 + 5) And (i1 > i3 - 5) Then
                        i2 = False
                        Exit For
                    End If
                Next
                If i2 = True Then
                    横坐标集合.Add(i1)
                End If
            Next
            横坐标集合.Sort()
            横副坐标集合 = New List(Of Double)
            For Each i As Double In 找到的终点单线
                Dim i1 As Double = i
                Dim i2 As Boolean = True
                For Each i3 In 横副坐标集合
                    If (i1 < i3 + 5) And (i1 > i3 - 5) Then
                        i2 = False
                        Exit For
                    End If
                Next
                If i2 = True Then
                    横副坐标集合.Add(i1)
                End If
            Next
            横副坐标集合.Sort()
            Dim C1, H1 As Integer
            C1 = 横坐标集合.Count
            H1 = 横副坐标集合.Count
            Dim X1筋, Y1筋 As Long
            X1筋 = 0
            Y1筋 = 0
            If C1 > 3 And H1 > 3 Then
                Dim xin1, xin3 As Double
                Dim yin1, yin3 As Double
                ' The outer lines come in pairs, so each mark starts 25 units outside the middle
                ' of the first gap and ends 25 units outside the middle of the last gap.
                If C1 Mod 2 = 0 And H1 Mod 2 = 0 Then
                    xin1 = 横副坐标集合(0) + (横副坐标集合(1) - 横副坐标集合(0)) / 2 - 25
                    xin3 = 横副坐标集合(H1 - 1) - (横副坐标集合(H1 - 1) - 横副坐标集合(H1 - 2)) / 2 + 25
                    yin1 = 横坐标集合(0) + (横坐标集合(1) - 横坐标集合(0)) / 2 - 25
                    yin3 = 横坐标集合(C1 - 1) - (横坐标集合(C1 - 1) - 横坐标集合(C1 - 2)) / 2 + 25
                    ' XX3 and XX4 are the mark lengths in X and Y, rounded into Longs; xin and yin
                    ' are the centres where the two marks cross.
                    Dim XX3, XX4 As Long
                    XX3 = xin3 - xin1
                    XX4 = yin3 - yin1
                    Dim yin, xin As Double
                    yin = yin1 + XX4 / 2
                    xin = xin1 + XX3 / 2
                    Dim XP1 As Long
                    ' Positions are paired as (1,2), (3,4) and so on. Each inner gap adds
                    ' (gap-100)/spacing+1 bars, e.g. positions 0, 200, 3300, 3500 with spacing 200
                    ' give a gap of 3100 and 16 bars.
                    For I As Integer = 1 To (C1 - 2) / 2
                        XP1 = 横坐标集合(I * 2) - 横坐标集合(I * 2 - 1)
                        X1筋 += (XP1 - 100) / X1 + 1
                    Next
                    Dim XP2 As Long
                    For I As Integer = 1 To (H1 - 2) / 2
                        XP2 = 横副坐标集合(I * 2) - 横副坐标集合(I * 2 - 1)
                        Y1筋 += (XP2 - 100) / Y1 + 1
                    Next
                    '方头板筋标注
                    Dim a3(7) As Double
                    a3(0) = xin1 + 130
                    a3(1) = yin + 77
                    a3(2) = xin1
                    a3(3) = yin
                    a3(4) = xin3
                    a3(5) = yin
                    a3(6) = xin3 - 130
                    a3(7) = yin + 77
                    Dim A As Object
                    A = Dment.ModelSpace.AddLightWeightPolyline(a3)
                    A.ConstantWidth = 40
                    ' Vertical mark at xin from yin1 to yin3, with end ticks reaching 77 left and
                    ' 130 inward.
                    Dim A4(7) As Double
                    A4(0) = xin - 77
                    A4(1) = yin1 + 130
                    A4(2) = xin
                    A4(3) = yin1
                    A4(4) = xin
                    A4(5) = yin3
                    A4(6) = xin - 77
                    A4(7) = yin3 - 130
                    A = Dment.ModelSpace.AddLightWeightPolyline(A4)
                    A.ConstantWidth = 40
                    ''单线筋, 间距标注
                    Dim insertPoint(2) As Double
                    insertPoint(0) = xin + 100
                    insertPoint(1) = yin + 50
                    insertPoint(2) = 0
                    ' The horizontal label pairs the X length with the count from the
                    ' horizontal-line gaps; the vertical label, rotated 90 degrees, pairs the Y
                    ' length with the count from the vertical-line gaps.
                    AddTextHA(XX3 & "-" & X1筋, insertPoint, TextHeight, 0)
                    Dim insertPoint0(2) As Double
                    insertPoint0(0) = xin - 50
                    insertPoint0(1) = yin + 100
                    insertPoint0(2) = 0
                    AddTextHA(XX4 & "-" & Y1筋, insertPoint0, TextHeight, 90)
                    ' Old polylines are deleted only when the new marks were drawn.
                    For I As Integer = 0 To 标注线.Count - 1
                        标注线.Item(I).Delete()
                    Next
                End If
            Else
                底筋 = False
            End If
        Else
            底筋 = False
        End If
    End Function
    ''' <summary>
    ''' Lf is added twice to each length as end anchorage, Jj is the spacing, and TextHeight sizes
    ''' the labels. Four chained picks give X positions and four more give Y positions. If picking
    ''' stops after exactly two points, a start and end pick choose a single direction instead.
    ''' </summary>
    Public Function 分步筋(ByVal Jj As Integer, ByVal Lf As Integer, ByVal TextHeight As Long) As Boolean
        分步筋 = True
        Dim 循环次 As Integer
        Dim RR0, RR1 As Object '点坐标
        Dim XX() As Double
        Dim JS As New ArrayList
        Dim 长1 As New List(Of Double)
        Dim 长2 As New List(Of Double)
        Dim i1, i2 As Long
        Dim WF, QF, QS As Long
        Dim pline As Object
        Dim Xin1, Yin1 As Double
        ' Cancelling a prompt raises; the empty catch just stops collecting, and the Finally block
        ' branches on how many points were gathered.
        Try
            RR0 = Dment.Utility.GetPoint(, "拾取布置点")
            JS.Add(RR0)
            For 循环次 = 1 To 3
                RR1 = Dment.Utility.GetPoint(RR0, "拾取布置点")
                JS.Add(RR1)
                RR0 = RR1
            Next
        Catch ex As Exception
        Finally
            If JS.Count = 4 Then
                Dim TS As New ArrayList
                Dim XX0, XX1 As Object
                Try
                    XX0 = Dment.Utility.GetPoint(, "拾取布置点")
                    TS.Add(XX0)
                    For 循环次 = 1 To 3
                        XX1 = Dment.Utility.GetPoint(XX0, "拾取布置点")
                        TS.Add(XX1)
                        XX0 = XX1
                    Next

                Catch ex As Exception
                Finally
                    ' The first four picks contribute only X, the second four only Y; both are
                    ' sorted so indices 0 to 3 run low to high.
                    If TS.Count = 4 Then
                        For Each i As Object In JS
                            长1.Add(i(0))
                        Next
                        For Each i As Object In TS
                            长2.Add(i(1))
                        Next
                        长1.Sort()
                        长2.Sort()
                        ' Length is the inner span plus 2·Lf, e.g. X picks 0, 200, 3200, 3400 with
                        ' Lf=300 give 3600.
                        i1 = 长1(2) - 长1(1) + Lf * 2
                        i2 = 长2(2) - 长2(1) + Lf * 2
                        ' The count is the two edge gaps each divided by Jj, plus 2, e.g. Y picks
                        ' 0, 150, 2150, 2300 with Jj=150 give 1+1+2=4. WF takes its gaps from the
                        ' Y picks and QF from the X picks.
                        WF = (长2(1) - 长2(0)) / Jj
                        WF = WF + ((长2(3) - 长2(2)) / Jj + 2)
                        QF = (长1(1) - 长1(0)) / Jj
                        QF = QF + ((长1(3) - 长1(2)) / Jj + 2)
                        Xin1 = 长1(0) + (长1(3) - 长1(0)) / 2
                        Yin1 = 长2(0) + (长2(3) - 长2(0)) / 2
                        ' A closed 1160 by 700 box (first vertex repeated) centred on the outer
                        ' picks, with one label in its upper half and one in its lower half.
                        ReDim XX(9)
                        XX(0) = Xin1 - 580
                        XX(1) = Yin1 + 350
                        XX(2) = Xin1 + 580
                        XX(3) = Yin1 + 350
                        XX(4) = Xin1 + 580
                        XX(5) = Yin1 - 350
                        XX(6) = Xin1 - 580
                        XX(7) = Yin1 - 350
                        XX(8) = Xin1 - 580
                        XX(9) = Yin1 + 350
                        pline = Dment.ModelSpace.AddLightWeightPolyline(XX)
                        Dim insertPoint(2) As Double
                        insertPoint(0) = Xin1 - 550
                        insertPoint(1) = Yin1 + 25
                        insertPoint(2) = 0
                        AddTextHA(i1 & "-" & WF, insertPoint, TextHeight, 0)
                        Dim insertPoint0(2) As Double
                        insertPoint0(0) = Xin1 - 550
                        insertPoint0(1) = Yin1 - 325
                        insertPoint0(2) = 0
                        AddTextHA(i2 & "-" & QF, insertPoint0, TextHeight, 0)
                    Else
                        分步筋 = False
                    End If
                End Try
            Else
                ' Two points mean the user stopped at the third pick of the first chain.
                If JS.Count = 2 Then
                    Dim 起点, 终点 As Object
                    起点 = Nothing
                    终点 = Nothing
                    Try
                        起点 = Dment.Utility.GetPoint(, "拾取布置起点")
                        终点 = Dment.Utility.GetPoint(起点, "拾取布置终点")
                    Catch ex As Exception
                        分步筋 = False
                    Finally
                        ' The Finally block also runs after a cancelled pick, so this flag keeps
                        ' the drawing from using missing points.
                        If 分步筋 = True Then
                            Dim SymbolDirection As Boolean = True
                            QS = Math.Abs(起点(0) - 终点(0))
                            QF = Math.Abs(起点(1) - 终点(1))
                            ' Direction follows the longer side of the start-end pick. When the Y
                            ' span is at least the X span, the length uses the two X picks and the
                            ' count uses the Y span. E.g. start (0,0), end (100,3000), Jj=100 give
                            ' (3000-100)/100+1=30.
                            If QS > QF Then
                                SymbolDirection = False
                            End If
                            For Each i As Object In JS
                                If SymbolDirection = True Then
                                    长1.Add(i(0))
                                Else
                                    长1.Add(i(1))
                                End If
                            Next
                            长1.Sort()
                            i1 = 长1(1) - 长1(0) + Lf * 2
                            If SymbolDirection = True Then
                                Xin1 = 长1(0) + (长1(1) - 长1(0)) / 2
                                Yin1 = Math.Min(起点(1), 终点(1)) + Math.Abs(起点(1) - 终点(1)) / 2
                                WF = (QF - 100) / Jj + 1
                            Else
                                Xin1 = Math.Min(起点(0), 终点(0)) + Math.Abs(起点(0) - 终点(0)) / 2
                                Yin1 = 长1(0) + (长1(1) - 长1(0)) / 2
                                WF = (QS - 100) / Jj + 1
                            End If
                            ' A 1160 by 340 box for the vertical-span case or 340 by 1160 for the
                            ' other, with the label rotated 90 in the second.
                            If SymbolDirection = True Then
                                ReDim XX(9)
                                XX(0) = Xin1 - 580
                                XX(1) = Yin1 + 170
                                XX(2) = Xin1 + 580
                                XX(3) = Yin1 + 170
                                XX(4) = Xin1 + 580
                                XX(5) = Yin1 - 170
                                XX(6) = Xin1 - 580
                                XX(7) = Yin1 - 170
                                XX(8) = Xin1 - 580
                                XX(9) = Yin1 + 170
                                pline = Dment.ModelSpace.AddLightWeightPolyline(XX)
                                Dim insertPoint(2) As Double
                                insertPoint(0) = Xin1 - 550
                                insertPoint(1) = Yin1 - 150
                                insertPoint(2) = 0
                                AddTextHA(i1 & "-" & WF, insertPoint, TextHeight, 0)
                            Else
                                ReDim XX(9)
                                XX(0) = Xin1 - 170
                                XX(1) = Yin1 + 580
                                XX(2) = Xin1 + 170
                                XX(3) = Yin1 + 580
                                XX(4) = Xin1 + 170
                                XX(5) = Yin1 - 580
                                XX(6) = Xin1 - 170
                                XX(7) = Yin1 - 580
                                XX(8) = Xin1 - 170
                                XX(9) = Yin1 + 580
                                pline = Dment.ModelSpace.AddLightWeightPolyline(XX)
                                Dim insertPoint(2) As Double
                                insertPoint(0) = Xin1 + 150
                                insertPoint(1) = Yin1 - 570
                                insertPoint(2) = 0
                                AddTextHA(i1 & "-" & WF, insertPoint, TextHeight, 90)
                            End If

                        End If
                    End Try
                Else
                    分步筋 = False
                End If
            End If
        End Try
    End Function
    ''' <summary>
    ''' Returns the number after the first "@" using Val, which reads leading digits and stops at
    ''' the first non-numeric character, so "x@200mm" gives 200. No "@" or no digits gives 0.
    ''' </summary>
    Public Function SpaceBetween(ByVal Txt As String) As Integer
        Dim i As Integer
        SpaceBetween = 0
        i = InStr(Txt, "@")
        If i > 0 Then
            Txt = Mid(Txt, i + 1)
            SpaceBetween = Val(Txt)
        End If
    End Function
    ''' <summary>
    ''' Returns 0 when the end Y values are within 1 unit, 1 when the X values are, and -1 for
    ''' slanted lines. The X test runs last, so a near-zero-length line returns 1. E.g.
    ''' (0,0)-(500,0.5) gives 0.
    ''' </summary>
    Public Function GetAng(ByVal obj As Object) As Integer
        Dim 角度 As Integer = -1
        Dim PT1 = obj.StartPoint
        Dim PT2 = obj.EndPoint
        If PT1(1) > (PT2(1) - 1) And PT1(1) < (PT2(1) + 1) Then 角度 = 0
        If PT1(0) > (PT2(0) - 1) And PT1(0) < (PT2(0) + 1) Then 角度 = 1
        Return 角度
    End Function
    ''' <summary>
    ''' Adds model-space text at PT with height H, rotates it about PT by angle degrees converted to
    ''' radians (90 becomes π/2), and returns the text object.
    ''' </summary>
    Public Function AddTextHA(ByVal text As String, ByVal PT As Object, ByVal H As Double, ByVal angle As Integer)
        Dim obj
        obj = Dment.ModelSpace.AddText(text, PT, H)
        obj.Rotate(PT, angle * Math.PI / 180)
        obj.Update()
        AddTextHA = obj
    End Function

End Module
