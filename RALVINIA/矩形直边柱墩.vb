' Turns the section size, the two heights H1 and H2, the cover settings and three bar
' specifications into rebar schedule rows, and keeps a short history of the bar texts typed.
' Button1_Click reads this form and the 计算设置 settings, derives leg lengths and bar counts, and
' appends 7-field rows to Acad.arrL. It then calls Acad.写入料表 once and moves new XJ, YJ and SPJ
' texts to the top of their dropdowns. The Load and FormClosed handlers read and write those three
' histories through XJ.dat, YJ.dat and SPJ.dat.
Imports 新料表
Imports CAD

Public Class 矩形直边柱墩
    ''' <summary>
    ''' Sets DialogResult before Close, so a caller that opened the form with ShowDialog gets OK
    ''' back.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as OK, but the caller gets Cancel.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both cover settings are '+'-separated. abh(0) is taken off each side of the section,
        ' abh(1) enters the bar-shape tests below, and shbh(0) and shbh(1) are subtracted from H1
        ' and H2.
        Dim BHC As String = 计算设置.保护层.Text
        Dim abh As String() = BHC.Split("+"c)
        Dim ShBHC As String = 计算设置.上下保护层.Text
        Dim shbh As String() = ShBHC.Split("+"c)
        Dim DTK1 As Integer = Val(计算设置.DTKJ.Text) '定位钢筋 BHC + DTK
        '主筋
        Dim XJS() As String = Acad.钢筋数组(XJ.Text)
        ' Each array from Acad.钢筋数组 is used the same way. Items 1 and 2 are concatenated into the
        ' bar column, item 2 replaces d in formulas and is multiplied as a diameter, and item 3
        ' divides spans into counts and follows @ in descriptions.
        Dim YJS() As String = Acad.钢筋数组(YJ.Text)
        Dim SPJS() As String = Acad.钢筋数组(SPJ.Text)
        ' A text without '*' leaves only L1JS(0), so reading L1JS(1) throws
        ' IndexOutOfRangeException.
        Dim L1JS() As String = L1.Text.Split("*"c) '截面宽度高度
        Dim MGBS1 As Integer = Val(计算设置.MGBS.Text) '末根间距
        Dim XGDX As Integer = 0  '’箍筋的数量
        ' XGDX is only used when XHJ1 falls into its second branch, where it multiplies XJS(2).
        If 计算设置.GJCC.Checked Then
            XGDX = 4
        Else
            XGDX = 3
        End If
        Dim HK1 As String = 计算设置.弯钩.Text '弯勾长度
        ' Both cases are replaced before evaluation, e.g. a setting 10*d with diameter 20 becomes
        ' 10*20 and evaluates to 200.
        HK1 = HK1.Replace("d", XJS(2))  '替换直径
        HK1 = HK1.Replace("D", XJS(2))
        HK1 = NumEval.Eval(HK1)
        Dim XHK1 As String = 计算设置.弯钩.Text '弯勾长度
        XHK1 = XHK1.Replace("d", YJS(2))  '替换直径
        XHK1 = XHK1.Replace("D", YJS(2))
        XHK1 = NumEval.Eval(XHK1)
        '水平筋长度
        Dim D1 As String = 计算设置.SPJ.Text
        D1 = D1.Replace("d", SPJS(2))  '替换直径
        D1 = D1.Replace("D", SPJS(2))
        D1 = NumEval.Eval(D1)

        ' Bars span depth minus two covers, plus one for the first bar; the Integer assignment
        ' rounds. E.g. depth 600, cover 50, spacing 150: 500/150+1 = 4.33, giving 4.
        Dim HXGJZS As Integer = ((Val(L1JS(1)) - 2 * abh(0)) / XJS(3)) + 1
        ' Integer conversion rounds halves to even, so 5 splits as 2 and 3 but 7 splits as 4 and
        ' 3; the two counts always add up to HXGJZS.
        Dim DBGJZS As Integer = HXGJZS / 2
        Dim CBGJZS As Integer = HXGJZS - DBGJZS
        Dim HXGJ3 As Integer = Val(L1JS(0)) - 2 * abh(0)
        Dim HJ1 As Integer = 0 '--X方向
        ' The two branches are exact complements. E.g. H1 1000, H2 500, covers 50 and 40, d 20,
        ' MGBS1 15: 460 >= 300, so HJ1 = 1000-50+300 = 1250.
        If Val(H2.MText) - shbh(1) >= XJS(2) * MGBS1 Then
            HJ1 = Val(H1.MText) - shbh(0) + (MGBS1 * XJS(2))
        ElseIf Val(H2.MText) - shbh(1) < XJS(2) * MGBS1 Then
            HJ1 = Val(H1.MText) + Val(H2.MText) - shbh(0) - shbh(1) - (3 * XJS(2))
        End If '-----不满足:首根主筋距离（首根主筋离柱边25,绘图z+25)+（（主筋终点-主筋起点x-50)/主筋间距y（y向间距+（（y向直径）/2）+1 

        Dim HJ2 As Integer = 0
        ' When QZWZ is off, HJ2 is the shortfall of H2 below MGBS1 diameters. It is positive only
        ' when HJ1 took its second branch, which is when the 5-leg shape is normally chosen.
        If 计算设置.QZWZ.Checked Then
            HJ2 = HK1
        Else
            HJ2 = (MGBS1 * XJS(2)) - (Val(H2.MText) - shbh(1))
        End If
        ' Repeats the count, split and span for the other direction with YJS, swapping the roles
        ' of L1JS(0) and L1JS(1).
        Dim XHXGJZS As Integer = ((Val(L1JS(0)) - 2 * abh(0)) / YJS(3)) + 1

        Dim XDBGJZS As Integer = XHXGJZS / 2

        Dim XCBGJZS As Integer = XHXGJZS - XDBGJZS

        Dim XHXGJ As Integer = Val(L1JS(1)) - 2 * abh(0)

        Dim XHJ1 As Integer = 0
        If Val(H2.MText) - shbh(1) >= YJS(2) * MGBS1 Then
            XHJ1 = Val(H1.MText) - shbh(0) + (MGBS1 * YJS(2))
        ElseIf Val(H2.MText) - shbh(1) < YJS(2) * MGBS1 Then
            XHJ1 = Val(H1.MText) + Val(H2.MText) - shbh(0) - shbh(1) - (XGDX * XJS(2))
        End If '-----不满足:首根主筋距离（首根主筋离柱边25,绘图z+25)+（（主筋终点-主筋起点x-50)/主筋间距y（y向间距+（（y向直径）/2）+1 

        Dim XHJ2 As Integer = 0
        If 计算设置.QZWZ.Checked Then
            XHJ2 = XHK1
        Else
            XHJ2 = (MGBS1 * YJS(2)) - (Val(H2.MText) - shbh(1))
        End If

        ' No +1 here. E.g. H1 1000, cover 50, spacing 200: 950/200 = 4.75 rounds to 5, so SPJ2 =
        ' 10.
        Dim SPJ1 As Integer = (Val(H1.MText) - shbh(0)) / SPJS(3)  '根数
        Dim SPJ2 As Integer = SPJ1 * 2  '根数
        ' The straight lengths shorten the inner span by two YJS or XJS diameters plus 10. The
        ' ring sides lengthen it by two SPJS diameters plus 10.
        Dim SHPJ3 As Integer = HXGJ3 - (2 * YJS(2)) - 10 '拉筋长度
        Dim SHPJ4 As Integer = XHXGJ - (2 * XJS(2)) - 10 '拉筋长度
        Dim SPJ5 As Integer = HXGJ3 + 10 + (2 * SPJS(2)) '拉筋长度终点长度
        Dim SPJ6 As Integer = XHXGJ + 10 + (2 * SPJS(2)) '拉筋长度终点长度
        ' With JGWQ checked, each direction becomes two rows whose counts come from the split
        ' above, labelled at twice the spacing. MS1 and MS2 are tested independently, so both, one
        ' or neither set of rows may be added.
        If 计算设置.JGWQ.Checked = True Then
            If 计算设置.MS1.Checked = True Then
                ' Row shapes are chosen by H2 minus abh(1), not shbh(1). The choice can differ
                ' from the branch taken for HJ1 when those covers differ.
                If Val(H2.MText) - abh(1) >= MGBS1 * XJS(2) Then
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10202", HJ1 & ";" & HXGJ3 & ";" & HJ1, XJS(1) & XJS(2), CBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10202", HK1 & ";" & HXGJ3 & ";" & HK1, XJS(1) & XJS(2), DBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})

                Else
                    ' In each pair, one row has the long end legs and the other has plain hook
                    ' legs HK1. Only the first row written carries the GJMC name and quantity.
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "5015", HJ2 & ";" & HJ1 & ";" & HXGJ3 & ";" & HJ1 & ";" & HJ2, XJS(1) & XJS(2), CBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10202", HK1 & ";" & HXGJ3 & ";" & HK1, XJS(1) & XJS(2), DBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})
                End If


                If Val(H2.MText) - abh(1) >= MGBS1 * YJS(2) Then
                    Acad.arrL.Add({"", "10202", XHJ1 & ";" & XHXGJ & ";" & XHJ1, YJS(1) & YJS(2), XDBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10202", XHK1 & ";" & XHXGJ & ";" & XHK1, YJS(1) & YJS(2), XCBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                Else
                    Acad.arrL.Add({"", "5015", XHJ2 & ";" & XHJ1 & ";" & XHXGJ & ";" & XHJ1 & ";" & XHJ2, YJS(1) & YJS(2), XDBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10202", XHK1 & ";" & XHXGJ & ";" & XHK1, YJS(1) & YJS(2), XCBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})

                End If

            End If
            ' Each MS2 pair gives a leg at one end only, mirrored between the two rows, so the
            ' ends alternate.
            If 计算设置.MS2.Checked = True Then
                If Val(H2.MText) - abh(1) >= MGBS1 * XJS(2) Then
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10200", HJ1 & ";" & HXGJ3 & "", XJS(1) & XJS(2), CBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10002", HXGJ3 & ";" & HJ1 & "", XJS(1) & XJS(2), DBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})

                Else
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10008", HXGJ3 & ";" & HJ1 & ";" & HJ2 & "", XJS(1) & XJS(2), CBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10800", HJ2 & ";" & HJ1 & ";" & HXGJ3 & "", XJS(1) & XJS(2), DBGJZS & "*" & GJSL.Text, "X底筋,间隔布筋，@" & XJS(3) * 2, ""})

                End If

                If Val(H2.MText) - abh(1) >= MGBS1 * YJS(2) Then
                    Acad.arrL.Add({"", "10200", XHJ1 & ";" & XHXGJ & "", YJS(1) & YJS(2), XDBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10002", XHXGJ & ";" & XHJ1 & "", YJS(1) & YJS(2), XCBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                Else
                    Acad.arrL.Add({"", "10008", XHXGJ & ";" & XHJ1 & ";" & XHJ2 & "", YJS(1) & YJS(2), XDBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})
                    Acad.arrL.Add({"", "10800", XHJ2 & ";" & XHJ1 & ";" & XHXGJ & "", YJS(1) & YJS(2), XCBGJZS & "*" & GJSL.Text, "Y底筋,间隔布筋，@" & YJS(3) * 2, ""})

                End If
            End If

        Else
            ' Without JGWQ, one row per direction carries the full count at the normal spacing.
            If Val(H2.MText) - abh(1) >= MGBS1 * XJS(2) Then
                Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10202", HJ1 & ";" & HXGJ3 & ";" & HJ1, XJS(1) & XJS(2), HXGJZS & "*" & GJSL.Text, "X底筋,@" & XJS(3), ""})

            Else
                Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "5015", HJ2 & ";" & HJ1 & ";" & HXGJ3 & ";" & HJ1 & ";" & HJ2, XJS(1) & XJS(2), HXGJZS & "*" & GJSL.Text, "X底筋,@" & XJS(3), ""})

            End If


            If Val(H2.MText) - abh(1) >= MGBS1 * YJS(2) Then
                Acad.arrL.Add({"", "10202", XHJ1 & ";" & XHXGJ & ";" & XHJ1, YJS(1) & YJS(2), XHXGJZS & "*" & GJSL.Text, "Y底筋,@" & YJS(3), ""})
            Else
                Acad.arrL.Add({"", "5015", XHJ2 & ";" & XHJ1 & ";" & XHXGJ & ";" & XHJ1 & ";" & XHJ2, YJS(1) & YJS(2), XHXGJZS & "*" & GJSL.Text, "Y底筋,@" & YJS(3), ""})

            End If


        End If


        ' A ring row uses SPJ2/2 = SPJ1 pieces. Because SPJ2 is even, the division never shows a
        ' decimal in the text.
        If SFGJ.Text = "是" Then '环形水平筋
            '----加入环形水平筋（如果选择:水平筋暂时不设置
            Acad.arrL.Add({"", "4202", SPJ5 & ";" & SPJ6, SPJS(1) & SPJS(2), SPJ2 / 2 & "*" & GJSL.Text, "环形水平筋,@" & SPJS(3), ""})
        Else
            ' Otherwise two straight rows are written, each with the full SPJ2 count.
            Acad.arrL.Add({"", "10202", D1 & ";" & SHPJ3 & ";" & D1, SPJS(1) & SPJS(2), SPJ2 & "*" & GJSL.Text, "X向水平筋,@" & SPJS(3), ""})
            Acad.arrL.Add({"", "10202", D1 & ";" & SHPJ4 & ";" & D1, SPJS(1) & SPJS(2), SPJ2 & "*" & GJSL.Text, "Y向水平筋,@" & SPJS(3), ""})



        End If

        ' Called once, after every row for this member is in Acad.arrL.
        Acad.写入料表()

        ' A new text goes to the front, but an existing one keeps its place; matching is by exact
        ' string equality.
        Dim xj1 As String = XJ.Text
        Dim b0 As Boolean = True
        For Each it As String In XJ.Items
            If xj1 = it Then
                b0 = False
                Exit For
            End If
        Next
        If b0 Then
            XJ.Items.Insert(0, xj1)
        End If
        ' Only one item is removed per click, which is enough because at most one was inserted,
        ' keeping the list at 20 or fewer.
        If XJ.Items.Count > 20 Then XJ.Items.RemoveAt(20)

        Dim YJ1 As String = YJ.Text
        Dim b1 As Boolean = True
        For Each it As String In YJ.Items
            If YJ1 = it Then
                b1 = False
                Exit For
            End If
        Next
        If b1 Then
            YJ.Items.Insert(0, YJ1)
        End If
        If YJ.Items.Count > 20 Then YJ.Items.RemoveAt(20)

        Dim SPJ0 As String = SPJ.Text
        Dim b3 As Boolean = True
        For Each it As String In SPJ.Items
            If SPJ0 = it Then
                b3 = False
                Exit For
            End If
        Next
        If b3 Then
            SPJ.Items.Insert(0, SPJ0)
        End If
        If SPJ.Items.Count > 20 Then SPJ.Items.RemoveAt(20)


    End Sub

    Private Sub 矩形直边柱墩_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saved under "目录" in the same files 矩形直边柱墩_Load reads; names and key must stay in step.
        Dim Dat As New 数据文件("XJ.dat", True)
        ' Items are copied in display order, so the newest entry is saved first and Load restores
        ' the same order.
        Dim StrList As New List(Of String)
        For Each s As String In XJ.Items
            StrList.Add(s)
        Next
        Dat.SetValue("目录", StrList)
        Dat.保存("XJ.dat", True)

        Dim Dat2 As New 数据文件("YJ.dat", True)
        Dim StrList2 As New List(Of String)
        For Each s As String In YJ.Items
            StrList2.Add(s)
        Next
        Dat2.SetValue("目录", StrList2)
        Dat2.保存("YJ.dat", True)

        Dim Dat3 As New 数据文件("SPJ.dat", True)
        Dim StrList3 As New List(Of String)
        For Each s As String In SPJ.Items
            StrList3.Add(s)
        Next
        Dat3.SetValue("目录", StrList3)
        Dat3.保存("SPJ.dat", True)

    End Sub

    Private Sub 矩形直边柱墩_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim Dat As New 数据文件("XJ.dat", True)
        ' The Nothing check covers a file with no saved list. Items are appended rather than
        ' replaced, and nothing removes duplicates here.
        Dim StrList As List(Of String) = Dat.GetValue("目录", Nothing)
        If StrList IsNot Nothing Then
            For Each s As String In StrList
                XJ.Items.Add(s)
            Next
        End If
        Dim Dat2 As New 数据文件("YJ.dat", True)
        Dim StrList2 As List(Of String) = Dat2.GetValue("目录", Nothing)
        If StrList2 IsNot Nothing Then
            For Each s As String In StrList2
                YJ.Items.Add(s)
            Next
        End If
        Dim Dat3 As New 数据文件("SPJ.dat", True)
        Dim StrList3 As List(Of String) = Dat3.GetValue("目录", Nothing)
        If StrList3 IsNot Nothing Then
            For Each s As String In StrList3
                SPJ.Items.Add(s)
            Next
        End If

    End Sub

End Class
