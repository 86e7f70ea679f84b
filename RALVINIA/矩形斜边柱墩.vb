' Computes reinforcing-bar rows for a rectangular pier with sloped edges and passes them to the
' CAD material list. Button2 fills the slope widths LL2 and LL3 from the height H for the angle
' chosen in PD. Button1 reads the covers and hook formula from 计算设置, splits the bar specs in XJ
' and YJ with CAD.Acad.钢筋数组, and reads the plan size from L1. It then adds X and Y bottom-bar rows
' and a run of sloped-edge rows to CAD.Acad.arrL, calls 写入料表, and moves each new spec to the top
' of its list. Load and FormClosed read and write those XJ and YJ lists in data files. Only the PD
' texts "45°" and "60°" produce sloped values; any other text leaves them at zero.
Imports System.Math

Public Class 矩形斜边柱墩
#Region "输入容差及标注角度"
    ''' <summary>
    ''' Sets DialogResult before closing, so a caller that used ShowDialog gets OK back (Cancel
    ''' below does the same with Cancel).
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "计算坡宽"
    ''' <summary>
    ''' The four widths are Integer, so each product is rounded when it is assigned; for example, H
    ''' = 600 gives 600 * 0.577 = 346.2, stored as 346.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim bjQ, bjH, tjQ, tjH As Integer
        bjQ = Val(H.Text) * 0.577
        bjH = Val(H.Text) * 0.577
        tjQ = Val(H.Text) * 0.577
        tjH = Val(H.Text) * 0.577
        ' At 45° both widths equal H as typed. At 60° they take the rounded product. Any other PD
        ' text leaves LL2 and LL3 unchanged.
        If PD.Text = "45°" Then
            LL2.Text = Val(H.Text)
            LL3.Text = Val(H.Text)
        Else
            If PD.Text = "60°" Then
                LL2.Text = bjQ
            End If
            If PD.Text = "60°" Then
                LL3.Text = bjH
            End If
        End If
    End Sub
#End Region

#Region "计算公式"
    ''' <summary>
    ''' Every length and count here is held in Integer, so each intermediate value is rounded on
    ''' assignment and later values build on the rounded ones. The rows must all be in CAD.Acad.arrL
    ''' before 写入料表 is called at the end.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim BH As String = 计算设置.保护层.Text
        ' The cover text must have at least two "+"-separated parts, because both index 0 and
        ' index 1 are read below; otherwise an IndexOutOfRangeException is raised.
        Dim BH1 As String() = BH.Split("+")
        Dim SXBH As String = 计算设置.上下保护层.Text
        Dim SXBH1 As String() = SXBH.Split("+")
        Dim MGBS As Integer = Val(计算设置.MGBS.Text)
        ' Of each spec array, index 2 is used as the bar diameter (in the hook formula and times
        ' MGBS), index 3 as the spacing, and indexes 1 and 2 joined form the bar label on every
        ' row.
        Dim XJ1 As String() = CAD.Acad.钢筋数组(XJ.Text)
        Dim YJ1 As String() = CAD.Acad.钢筋数组(YJ.Text)
        ' L1 is expected as "a*b". BD1(0) gives the X bar length and the Y bar count; BD1(1) gives
        ' the X bar count and the Y bar length.
        Dim BD1 As String() = L1.Text.Split("*")
        Dim SL As Integer
        SL = Val(GJSL.Text)
        ' An empty or zero GJSL still multiplies each row count by at least 1.
        If SL < 1 Then SL = 1
        ' SLX1 and XX1 number the X and Y sloped bars ("1#", "2#", ...) in the loops below.
        Dim SLX1 As Integer = 1
        Dim SLX2 As Integer = 2
        Dim XX1 As Integer = 1
        Dim XX2 As Integer = 2
        Dim XX3 As Integer = 1
        Dim WG1, WG2 As String
        ' The hook formula text has d or D replaced by the diameter string and is then evaluated;
        ' for example, "10*d" with diameter 12 becomes "10*12" = 120.
        WG1 = 计算设置.弯钩.Text
        WG1 = WG1.Replace("d", XJ1(2))
        WG1 = WG1.Replace("D", XJ1(2))
        WG1 = 新料表.NumEval.Eval(WG1)
        WG2 = 计算设置.弯钩.Text
        WG2 = WG2.Replace("d", YJ1(2))
        WG2 = WG2.Replace("D", YJ1(2))
        WG2 = 新料表.NumEval.Eval(WG2)

        Dim JSH11 As Integer
        ' Bar count is the clear width over the spacing plus one, rounded. For example, 1000 wide
        ' with covers 40+40 and spacing 200 gives 920/200 + 1 = 5.6, stored as 6. JSH12 = 3 and
        ' JSH13 = 3 split that count between the two alternating rows; for 5, 2.5 rounds to 2,
        ' leaving 3.
        JSH11 = (BD1(1) - BH1(0) - BH1(1)) / XJ1(3) + 1
        Dim JSH12 As Integer
        JSH12 = JSH11 / 2
        Dim JSH13 As Integer
        JSH13 = JSH11 - JSH12
        Dim CDX1 As Integer '下底筋的总长度
        CDX1 = BD1(0) - BH1(0) - BH1(1)
        Dim CDXSZ1Q As Integer 'X向上边筋钩子长度（上端）
        ' The straight leg is diameter × MGBS. The front (Q) and back (H) legs use the same value.
        CDXSZ1Q = XJ1(2) * MGBS
        Dim CDXSZ1H As Integer
        CDXSZ1H = XJ1(2) * MGBS
        Dim CDXXZ1Q As Integer 'X向下边筋钩子长度（上端）
        CDXXZ1Q = YJ1(2) * MGBS
        Dim CDXXZ1H As Integer
        CDXXZ1H = YJ1(2) * MGBS


        Dim PDJD As String = PD.Text
        Dim CPSZ11 As Integer
        CPSZ11 = 0
        ' CPSZ11 is the length added to each successive X sloped bar: the spacing times the angle
        ' factor.
        If PD.Text = "45°" Then
            CPSZ11 = XJ1(3) * 1.414
        ElseIf PD.Text = "60°" Then
            CPSZ11 = XJ1(3) * 1.153
        End If

        Dim CPXZ11 As Integer
        CPXZ11 = 0
        If PD.Text = "45°" Then
            CPXZ11 = YJ1(3) * 1.414
        ElseIf PD.Text = "60°" Then
            CPXZ11 = YJ1(3) * 1.153
        End If

        Dim CPSHC1H As Integer 'X向斜底筋的偏移量（后段）
        CPSHC1H = 0
        If PD.Text = "45°" Then
            ' Back offset uses H and the first top/bottom cover; the front offset below uses HH
            ' and the second. For example, at 45° with H = 500 and cover 50: 450 * 1.414 = 636.3,
            ' stored as 636.
            CPSHC1H = (Val(H.Text) - SXBH1(0)) * 1.414
        ElseIf PD.Text = "60°" Then
            CPSHC1H = (Val(H.Text) - SXBH1(0)) * 1.153
        End If

        Dim CPSHC1Q As Integer 'X向斜底筋的偏移量（前端）
        CPSHC1Q = 0
        If PD.Text = "45°" Then
            CPSHC1Q = (Val(HH.Text) - SXBH1(1)) * 1.414
        ElseIf PD.Text = "60°" Then
            CPSHC1Q = (Val(HH.Text) - SXBH1(1)) * 1.153
        End If

        Dim JGSL2 As Integer
        JGSL2 = 0
        ' Two or three bar diameters come off the combined height depending on GJCC. The X sloped
        ' width CPSD11 always takes two.
        If 计算设置.GJCC.Checked = True Then
            JGSL2 = 3
        Else
            JGSL2 = 2
        End If
        Dim CPSD11 As Integer
        CPSD11 = 0
        If PD.Text = "45°" Then
            ' The combined sloped depth is taken over both heights, less both covers and two X
            ' diameters, times the angle factor.
            CPSD11 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - 2 * XJ1(2)) * 1.414
        ElseIf PD.Text = "60°" Then
            CPSD11 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - 2 * XJ1(2)) * 1.153
        End If
        '判断上下底筋的长度
        Dim SHDJL As Integer
        SHDJL = 0
        ' When the front offset can hold the leg, the bar uses a leg of CPSHC1H plus the leg
        ' length (shape 3023). Otherwise SHDJL stays 0 and the rows below use the CPSD11 form
        ' (shape 5012).
        If CPSHC1Q >= CDXSZ1Q Then
            SHDJL = CPSHC1H + CDXSZ1Q
        Else
            SHDJL = 0
        End If
        Dim SSHDS, SSHXS As Integer
        SSHDS = 0
        SSHXS = 0
        If PD.Text = "45°" Then
            ' Dividing back by the angle factor gives the fourth field of the 3023 row; SSHXS does
            ' the same for the 5012 row.
            SSHDS = SHDJL / 1.414
        ElseIf PD.Text = "60°" Then
            SSHDS = SHDJL / 1.153
        End If

        If PD.Text = "45°" Then
            SSHXS = CPSD11 / 1.414
        ElseIf PD.Text = "60°" Then
            SSHXS = CPSD11 / 1.153
        End If


        '布筋长度的判断
        Dim JSJSBJ1, JSJSBJ2 As Integer
        ' The number of X sloped bars is the back offset over the X spacing, rounded; for example,
        ' 636/200 = 3.18 gives 3 bars. The loop at the X sloped-edge section runs this many times.
        JSJSBJ1 = CPSHC1H / XJ1(3)
        JSJSBJ2 = JSJSBJ1 / 2 '斜筋的根数的一半，共用
        Dim JSJSBJ3 As Integer
        JSJSBJ3 = JSJSBJ1 - JSJSBJ2   '斜筋的根数的一半，共用
        Dim BJLD11 As Integer
        BJLD11 = 0
        If PD.Text = "45°" Then
            ' BJLD11 is how much BJJD11 drops per sloped bar; at 45° with spacing 200 it is
            ' 200/1.414 = 141.4, stored as 141.
            BJLD11 = XJ1(3) / 1.414
        ElseIf PD.Text = "60°" Then
            BJLD11 = XJ1(3) / 1.153
        End If

        Dim CDSSX11 As Integer '上刷筋总长度
        ' The first sloped bar is one step longer than the bottom bar. Each later bar grows by
        ' another CPSZ11.
        CDSSX11 = CDX1 + CPSZ11
        Dim BJPK1 As Integer
        BJPK1 = 0
        If PD.Text = "45°" Then
            BJPK1 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - 2 * XJ1(2)) * 1.414 - XJ1(3)
        ElseIf PD.Text = "60°" Then
            BJPK1 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - 2 * XJ1(2)) * 1.153 - XJ1(3)
        End If

        Dim CDXSZ1 As Integer '上底筋总长度
        ' The first sloped bar's leg is one spacing shorter than the offset-plus-leg length, and
        ' it shrinks by one spacing per bar in the loop.
        CDXSZ1 = CPSHC1H + CDXSZ1H - XJ1(3)
        '布筋角度和长度的判断（上底筋）
        Dim BJJD11 As Integer '上底筋的角度
        BJJD11 = 0
        ' This uses the same leg test as the rows below, so the starting value matches the shape
        ' each sloped row is given.
        If CDXSZ1Q <= CPSHC1Q Then
            If PD.Text = "45°" Then
                BJJD11 = CDXSZ1 / 1.414
            ElseIf PD.Text = "60°" Then
                BJJD11 = CDXSZ1 / 1.153
            End If
        Else
            If PD.Text = "45°" Then
                BJJD11 = BJPK1 / 1.414
            ElseIf PD.Text = "60°" Then
                BJJD11 = BJPK1 / 1.153
            End If
        End If

        Dim JSH21 As Integer
        ' The Y count uses BD1(0) and the Y spacing, and the Y length uses BD1(1): the reverse of
        ' X.
        JSH21 = (BD1(0) - BH1(0) - BH1(1)) / YJ1(3) + 1
        Dim JSH22 As Integer
        JSH22 = JSH21 / 2
        Dim JSH23 As Integer
        JSH23 = JSH21 - JSH22
        Dim CDY1 As Integer '下底筋的总长度
        CDY1 = BD1(1) - BH1(0) - BH1(1)
        Dim CPSD21 As Integer
        CPSD21 = 0
        If PD.Text = "45°" Then
            CPSD21 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - JGSL2 * XJ1(2)) * 1.414
        ElseIf PD.Text = "60°" Then
            CPSD21 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - JGSL2 * XJ1(2)) * 1.153
        End If
        Dim CPYSD1 As Integer
        CPYSD1 = 0
        ' Same rule as SHDJL, but using the Y bar's leg, so X and Y may end up in different
        ' shapes.
        If CPSHC1Q >= CDXXZ1Q Then
            CPYSD1 = CPSHC1H + CDXXZ1Q
        Else
            CPYSD1 = 0
        End If
        Dim CPYSSD, CPYXSD As Integer
        CPYSSD = 0
        CPYXSD = 0
        If PD.Text = "45°" Then
            CPYSSD = CPYSD1 / 1.414
        ElseIf PD.Text = "60°" Then
            CPYSSD = CPYSD1 / 1.153
        End If
        If PD.Text = "45°" Then
            CPYXSD = CPSD21 / 1.414
        ElseIf PD.Text = "60°" Then
            CPYXSD = CPSD21 / 1.153
        End If

        Dim YJSDS, YJSS, YJXS As Integer

        '第一种布筋方式，X布筋长度的判断
        YJSDS = CPSHC1H / YJ1(3)
        YJXS = YJSDS / 2
        YJSS = YJSDS - YJXS
        Dim JSJS11 As Integer '间斜筋的一半
        JSJS11 = 0
        If PD.Text = "45°" Then
            JSJS11 = YJ1(3) / 1.414
        ElseIf PD.Text = "60°" Then
            JSJS11 = YJ1(3) / 1.153
        End If
        Dim CDXYS2211 As Integer
        ' The first Y sloped bar is one CPXZ11 step longer than the Y bottom bar and grows by
        ' CPXZ11 each iteration.
        CDXYS2211 = CDY1 + CPXZ11
        Dim CDXYS2 As Integer
        CDXYS2 = 0
        If PD.Text = "45°" Then
            CDXYS2 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - JGSL2 * XJ1(2)) * 1.414 - YJ1(3)
        ElseIf PD.Text = "60°" Then
            CDXYS2 = (Val(H.Text) + Val(HH.Text) - SXBH1(0) - SXBH1(1) - JGSL2 * XJ1(2)) * 1.153 - YJ1(3)
        End If
        Dim CDXXZ1 As Integer '下底筋总长度
        CDXXZ1 = CPSHC1H + CDXXZ1H - YJ1(3)
        '布筋角度和长度的判断（下底筋）
        Dim BJJD24 As Integer
        BJJD24 = 0
        If CDXXZ1Q <= CPSHC1Q Then
            If PD.Text = "45°" Then
                BJJD24 = CDXXZ1 / 1.414
            ElseIf PD.Text = "60°" Then
                BJJD24 = CDXXZ1 / 1.153
            End If
        Else
            If PD.Text = "45°" Then
                BJJD24 = CDXYS2 / 1.414
            ElseIf PD.Text = "60°" Then
                BJJD24 = CDXYS2 / 1.153
            End If
        End If

        'X向底筋
        If 计算设置.JGWQ.Checked Then
            If 计算设置.MS1.Checked Then
                If CDXSZ1Q <= CPSHC1Q Then
                    CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "3023", SHDJL & ";" & CDX1 & ";" & SHDJL & ";" & SSHDS, XJ1(1) & XJ1(2), JSH12 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10404", WG1 & ";" & CDX1 & ";" & WG1, XJ1(1) & XJ1(2), JSH13 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                Else
                    CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "5012", WG1 & ";" & CPSD11 & ";" & CDX1 & ";" & CPSD11 & ";" & WG1 & ";" & SSHXS, XJ1(1) & XJ1(2), JSH12 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10404", WG1 & ";" & CDX1 & ";" & WG1, XJ1(1) & XJ1(2), JSH13 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                End If
            End If
            If 计算设置.MS2.Checked Then
                If CDXSZ1Q <= CPSHC1Q Then
                    CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "10400", SHDJL & ";" & CDX1 & ";", XJ1(1) & XJ1(2), JSH12 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10004", CDX1 & ";" & SHDJL & "", XJ1(1) & XJ1(2), JSH13 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                Else
                    CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "10600", WG1 & ";" & CPSD11 & ";" & CDX1 & ";", XJ1(1) & XJ1(2), JSH12 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10006", CDX1 & ";" & CPSD11 & ";" & WG1 & ";", XJ1(1) & XJ1(2), JSH13 & "*" & SL, "X底筋,间隔布筋,@" & XJ1(3) * 2, ""})
                End If
            End If
        Else
            If CDXSZ1Q <= CPSHC1Q Then
                CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "3023", SHDJL & ";" & CDX1 & ";" & SHDJL & ";" & SSHDS, XJ1(1) & XJ1(2), JSH11 & "*" & SL, "X底筋,@" & XJ1(3), ""})
            Else
                CAD.Acad.arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件,角度=" & PDJD, "5012", WG1 & ";" & CPSD11 & ";" & CDX1 & ";" & CPSD11 & ";" & WG1 & ";" & SSHXS, XJ1(1) & XJ1(2), JSH11 & "*" & SL, "X底筋,@" & XJ1(3), ""})
            End If
        End If

        'X向斜边
        For n1 As Integer = 1 To JSJSBJ1
            ' CDXSZ1H equals CDXSZ1Q, so every sloped bar takes the same shape as the X bottom
            ' bar.
            If CDXSZ1H <= CPSHC1Q Then
                CAD.Acad.arrL.Add(New String() {"", "3023", CDXSZ1 & ";" & CDSSX11 & ";" & CDXSZ1 & ";" & BJJD11, XJ1(1) & XJ1(2), "2*" & SL, "X向斜边," & SLX1 & "#,@" & XJ1(3), ""})
            Else
                CAD.Acad.arrL.Add(New String() {"", "5012", WG1 & ";" & BJPK1 & ";" & CDSSX11 & ";" & BJPK1 & ";" & WG1 & ";" & BJJD11, XJ1(1) & XJ1(2), "2*" & SL, "X向斜边," & SLX1 & "#,@" & XJ1(3), ""})
            End If
            SLX1 = SLX1 + 1
            CDSSX11 = CDSSX11 + CPSZ11
            CDXSZ1 = CDXSZ1 - XJ1(3)
            BJPK1 = BJPK1 - XJ1(3)
            BJJD11 = BJJD11 - BJLD11
        Next

        'Y向底筋
        If 计算设置.JGWQ.Checked Then
            If 计算设置.MS1.Checked Then
                If CDXXZ1Q <= CPSHC1Q Then
                    CAD.Acad.arrL.Add(New String() {"", "3023", CPYSD1 & ";" & CDY1 & ";" & CPYSD1 & ";" & CPYSSD, YJ1(1) & YJ1(2), JSH23 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10404", WG2 & ";" & CDY1 & ";" & WG2, YJ1(1) & YJ1(2), JSH22 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                Else
                    CAD.Acad.arrL.Add(New String() {"", "5012", WG2 & ";" & CPSD21 & ";" & CDY1 & ";" & CPSD21 & ";" & WG2 & ";" & CPYXSD, YJ1(1) & YJ1(2), JSH23 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10404", WG2 & ";" & CDY1 & ";" & WG2, YJ1(1) & YJ1(2), JSH22 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                End If
            End If
            If 计算设置.MS2.Checked Then
                If CDXXZ1Q <= CPSHC1Q Then
                    CAD.Acad.arrL.Add(New String() {"", "10400", CPYSD1 & ";" & CDY1 & ";", YJ1(1) & YJ1(2), JSH23 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10004", CDY1 & ";" & CPYSD1 & "", YJ1(1) & YJ1(2), JSH22 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                Else
                    CAD.Acad.arrL.Add(New String() {"", "10600", WG2 & ";" & CPSD21 & ";" & CDY1 & ";", YJ1(1) & YJ1(2), JSH23 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                    CAD.Acad.arrL.Add(New String() {"", "10006", CDY1 & ";" & CPSD21 & ";" & WG2 & ";", YJ1(1) & YJ1(2), JSH22 & "*" & SL, "Y底筋,间隔布筋,@" & YJ1(3) * 2, ""})
                End If
            End If
        Else
            If CDXXZ1Q <= CPSHC1Q Then
                CAD.Acad.arrL.Add(New String() {"", "3023", CPYSD1 & ";" & CDY1 & ";" & CPYSD1 & ";" & CPYSSD, YJ1(1) & YJ1(2), JSH21 & "*" & SL, "Y底筋,@" & YJ1(3), ""})
            Else
                CAD.Acad.arrL.Add(New String() {"", "5012", WG2 & ";" & CPSD21 & ";" & CDY1 & ";" & CPSD21 & ";" & WG2 & ";" & CPYXSD, YJ1(1) & YJ1(2), JSH21 & "*" & SL, "Y底筋,@" & YJ1(3), ""})
            End If
        End If

        'Y向斜边
        For n2 As Integer = 1 To YJSDS
            If CDXXZ1H <= CPSHC1Q Then
                CAD.Acad.arrL.Add(New String() {"", "3023", CDXXZ1 & ";" & CDXYS2211 & ";" & CDXXZ1 & ";" & BJJD24, YJ1(1) & YJ1(2), "2*" & SL, "Y向斜边," & XX1 & "#,@" & YJ1(3), ""})
            Else
                CAD.Acad.arrL.Add(New String() {"", "5012", WG2 & ";" & CDXYS2 & ";" & CDXYS2211 & ";" & CDXYS2 & ";" & WG2 & ";" & BJJD24, YJ1(1) & YJ1(2), "2*" & SL, "Y向斜边," & XX1 & "#,@" & YJ1(3), ""})
            End If
            XX1 = XX1 + 1
            CDXYS2211 = CDXYS2211 + CPXZ11
            CDXXZ1 = CDXXZ1 - YJ1(3)
            CDXYS2 = CDXYS2 - YJ1(3)
            BJJD24 = BJJD24 - JSJS11
        Next

        ' Writes all rows gathered in arrL during this click.
        CAD.Acad.写入料表()

        ' A spec not already in the list is inserted at the top, while existing entries keep their
        ' place. When this pushes the count to 21, the item at index 20 (the last) is dropped,
        ' keeping at most 20.
        Dim XJText As String = XJ.Text
        Dim XJNew As Boolean = True
        For Each item As String In XJ.Items
            If XJText = item Then
                XJNew = False
                Exit For
            End If
        Next
        If XJNew Then XJ.Items.Insert(0, XJText)
        If XJ.Items.Count > 20 Then XJ.Items.RemoveAt(20)

        Dim YJText As String = YJ.Text
        Dim YJNew As Boolean = True
        For Each item As String In YJ.Items
            If YJText = item Then
                YJNew = False
                Exit For
            End If
        Next
        If YJNew Then YJ.Items.Insert(0, YJText)
        If YJ.Items.Count > 20 Then YJ.Items.RemoveAt(20)
    End Sub

    Private Sub 矩形斜边柱墩_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The lists are kept under key "目录" in XJ1.dat and YJ1.dat and read back in 矩形斜边柱墩_Load.
        ' The designer gives these boxes no items of their own.
        Dim data As New 新料表.数据文件("XJ1.dat", True)
        ' Items are copied in their display order, so the newest spec stays first when Load reads
        ' them back.
        Dim list As New List(Of String)
        For Each item As String In XJ.Items
            list.Add(item)
        Next
        data.SetValue("目录", list)
        data.保存("XJ1.dat", True)

        Dim data1 As New 新料表.数据文件("YJ1.dat", True)
        Dim list1 As New List(Of String)
        For Each item1 As String In YJ.Items
            list1.Add(item1)
        Next
        data1.SetValue("目录", list1)
        data1.保存("YJ1.dat", True)
    End Sub

    Private Sub 矩形斜边柱墩_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim data As New 新料表.数据文件("XJ1.dat", True)
        ' When the key is missing, GetValue returns the given Nothing and the box is left as it
        ' is. Otherwise saved items are appended in their stored order.
        Dim dataList As List(Of String) = data.GetValue("目录", Nothing)
        If dataList IsNot Nothing Then
            For Each item As String In dataList
                XJ.Items.Add(item)
            Next
        End If
        Dim data1 As New 新料表.数据文件("YJ1.dat", True)
        Dim dataList1 As List(Of String) = data1.GetValue("目录", Nothing)
        If dataList1 IsNot Nothing Then
            For Each item As String In dataList1
                YJ.Items.Add(item)
            Next
        End If
    End Sub
#End Region
#Region "创建直线"
    ''' <summary>
    ''' Draws a test line from the origin to (1000, 1000, 10000) and then a polyline. Each part runs
    ''' only when 连接CAD returns True.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        If 新料表.InCAD.连接CAD Then
            Dim point As Double() = New Double(2) {}
            point(0) = 0.0
            point(1) = 0.0
            point(2) = 0.0

            Dim point1 As Double() = New Double(2) {}
            point1(0) = 1000.0
            point1(1) = 1000.0
            point1(2) = 10000.0
            新料表.InCAD.Document.ModelSpace.AddLine(point, point1)


            If 新料表.InCAD.连接CAD Then
                ' Read as x,y pairs, the ten values are five points, (0,0), (1000,0), (1000,1000),
                ' (0,1000), (0,0), ending where they start.
                Dim point2 As Double() = New Double(9) {}
                point2(0) = 0.0
                point2(1) = 0.0
                point2(2) = 1000.0
                point2(3) = 0.0
                point2(4) = 1000.0
                point2(5) = 1000.0
                point2(6) = 0.0
                point2(7) = 1000.0
                point2(8) = 0.0
                point2(9) = 0.0
                新料表.InCAD.Document.ModelSpace.AddLightWeightPolyline(point2)

            End If

        End If

    End Sub
#End Region

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
