' Builds rebar-schedule rows for a two-pile cap. It takes five bar specifications entered in combo
' boxes J1 to J5, dimensions in XL, YL and HL, and covers, end distance, hook formulas and
' inner-hoop mode read from the 计算设置 form. Button2 fills those inputs by measuring two lengths and
' picking six texts in CAD. Button1 derives counts and segment lengths, appends one row per bar
' kind to arrL, calls 写入料表 and records each entered spec at the top of its combo's history. Load
' reads the histories from J1.dat to J5.dat under the key 目录, and FormClosed writes them back.
Imports System.Windows.Forms
Imports CAD.Acad
Public Class 两桩承台

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub



    ''' <summary>
    ''' Uses each 钢筋数组 result as follows: (0) is an explicit count, and blank means derive it from
    ''' spacing; (2) replaces d in hook formulas and serves as bar size in widths; (3) is the
    ''' spacing, also shown after @; (1) and (2) are joined for the bar column; J2's (5) drives the
    ''' inner hoop count.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both cover fields are expected as two values joined by '+', because (0) and (1) are both
        ' subtracted from the width or height.
        Dim 保护层 As String() = 计算设置.保护层.Text.Split("+")
        Dim 上下保护层 As String() = 计算设置.上下保护层.Text.Split("+")
        Dim J1数组 As String() = 钢筋数组(J1.Text)
        Dim J2数组 As String() = 钢筋数组(J2.Text)
        Dim J3数组 As String() = 钢筋数组(J3.Text)
        Dim J4数组 As String() = 钢筋数组(J4.Text)
        Dim J5数组 As String() = 钢筋数组(J5.Text)
        Dim DTKJ As Integer = Val(计算设置.DTKJ.Text)
        Dim DBWG As String = 计算设置.弯钩.Text
        ' Replaces both cases of d with the bottom bar's size before the text goes to
        ' 新料表.NumEval.Eval, e.g. 6.25*d with size 20 becomes 6.25*20; the waist and face hooks use
        ' the J3 and J4 sizes the same way.
        DBWG = DBWG.Replace("d", J1数组(2))
        DBWG = DBWG.Replace("D", J1数组(2))
        DBWG = 新料表.NumEval.Eval(DBWG)
        Dim YJWG As String = 计算设置.腰筋弯钩.Text
        YJWG = YJWG.Replace("d", J3数组(2))
        YJWG = YJWG.Replace("D", J3数组(2))
        YJWG = 新料表.NumEval.Eval(YJWG)
        Dim MJWG As String = 计算设置.面筋弯钩.Text
        MJWG = MJWG.Replace("d", J4数组(2))
        MJWG = MJWG.Replace("D", J4数组(2))
        MJWG = 新料表.NumEval.Eval(MJWG)
        Dim 底筋数量 As Integer = 0
        ' A blank count is derived as (YL − both covers)/spacing + 1, and the Integer assignment
        ' rounds to nearest with ties to even: YL 1000, covers 50+50, spacing 150 gives 900/150+1
        ' = 7.
        If J1数组(0) = "" Then
            底筋数量 = (Val(YL.MText) - 保护层(0) - 保护层(1)) / J1数组(3) + 1
        Else
            底筋数量 = J1数组(0)
        End If
        Dim 腰筋数量 As Integer = 0
        ' Truncates the space count minus one, then doubles it, so a derived count is even: HL
        ' 1000, covers 50+50, spacing 200 gives 4.5−1 = 3.5 → 3 → 6. The count is halved again for
        ' the tie rows.
        If J3数组(0) = "" Then
            腰筋数量 = Math.Truncate((Val(HL.MText) - 上下保护层(0) - 上下保护层(1)) / J3数组(3) - 1) * 2
        Else
            腰筋数量 = J3数组(0)
        End If
        Dim 面筋数量 As Integer = 0
        If J4数组(0) = "" Then
            面筋数量 = (Val(YL.MText) - 保护层(0) - 保护层(1)) / J4数组(3) + 1
        Else
            面筋数量 = J4数组(0)
        End If

        ' Half of J2数组(5) decides the inner hoops: 5 gives 2.5, so one inner hoop (2−1) per
        ' position plus the extra-column flag; 4 gives one inner hoop and no flag; 2 or less gives
        ' none, and that row is skipped below.
        Dim 箍内间距 As Single = J2数组(5) / 2
        Dim 箍内间距取整 As Integer = Math.Truncate(箍内间距)
        ' Counts hoop positions along XL after removing DTKJ at both ends: XL 3000, DTKJ 50,
        ' spacing 200 gives 2900/200+1 = 15.5, which the Integer assignment rounds to 16.
        Dim 箍数量 As Integer = (Val(XL.MText) - 2 * DTKJ) / J2数组(3) + 1
        Dim GNJGS As Integer = 箍数量 * (箍内间距取整 - 1)
        Dim 另一列标识 As Integer = 0
        If 箍内间距 - 箍内间距取整 > 0 Then
            另一列标识 = 1
        Else
            另一列标识 = 0
        End If
        ' Counts tie positions like hoop positions but with J5's spacing, with one tie per waist
        ' bar pair at each position, so LGGS = (腰筋数量/2) × positions.
        Dim LG个数 As Integer = (Val(XL.MText) - 2 * DTKJ) / J5数组(3) + 1
        Dim 腰筋根数 As Integer = 腰筋数量 / 2
        Dim LGGS As Integer = 腰筋根数 * LG个数
        '========================================================================
        '面筋
        '========================================================================
        Dim MJJX As Integer = Val(XL.MText) - DTKJ
        Dim MJFL As String = ""
        ' The distribution suffix is ',@spacing' only when a spacing was given; the same pattern
        ' repeats for the waist, bottom, hoop and tie labels.
        If J4数组(3) = "" Then
            MJFL = MJFL
        Else
            MJFL = ",@" & J4数组(3)
        End If
        '=========================================================================
        'YSB - YJJX:腰筋间隔
        '=========================================================================
        Dim YJJX As Integer = Val(XL.MText) - DTKJ
        Dim YJFL As String = ""
        If J3数组(3) = "" Then
            YJFL = YJFL
        Else
            YJFL = ",@" & J3数组(3)
        End If
        '========================================================================
        'YSB - DJJX:底筋分布间隔
        'YSB - DJFL:底筋分布
        '========================================================================
        Dim DJJX As Integer = Val(XL.MText) - DTKJ
        Dim DJFL As String = ""
        If J1数组(3) = "" Then
            DJFL = DJFL
        Else
            DJFL = ",@" & J1数组(3)
        End If
        '========================================================================
        'YSB - WJCD :外箍长度
        'YSB - WJJX:外箍纵筋间距
        'YSB - WJFL:外箍分布
        '========================================================================
        Dim WJCD As Integer = Val(YL.MText) - 保护层(0) - 保护层(1)
        ' Sizes the outer hoop from the width less side covers and the height less top and bottom
        ' covers; WJJX is also the height of the inner hoop and of the extra-column piece.
        Dim WJJX As Integer = Val(HL.MText) - 上下保护层(0) - 上下保护层(1)
        '========================================================================
        'YSB - NJZXGS:内箍中线跟数
        'YSB - NJCD:内箍长度
        'YSB - NJFL:内箍分布
        '========================================================================
        Dim NJZXGS As Integer = 0
        ' The inner hoop spans TGS bars of the layer chosen by 计算设置.NGKD (top bars for 上筋,
        ' otherwise bottom bars): clear gap × (TGS−1) + TGS bar sizes + two hoop sizes. Dividing
        ' by 10 before the Integer assignment and multiplying back rounds to tens: width 1000,
        ' covers 50+50, hoop 10, 7 bars of 20 and TGS 3 give 740/6×2+60+20 = 326.7 → 33 → 330.
        If 计算设置.NGKD.Text = "上筋" Then
            NJZXGS = ((Val(YL.MText) - 保护层(0) - 保护层(1) - 2 * J2数组(2) - 面筋数量 * J4数组(2)) / (面筋数量 - 1) * (Val(TGS.Text) - 1) + Val(TGS.Text) * J4数组(2) + 2 * J2数组(2)) / 10
        Else
            NJZXGS = ((Val(YL.MText) - 保护层(0) - 保护层(1) - 2 * J2数组(2) - 底筋数量 * J1数组(2)) / (底筋数量 - 1) * (Val(TGS.Text) - 1) + Val(TGS.Text) * J1数组(2) + 2 * J2数组(2)) / 10
        End If
        Dim NJCD As Integer = NJZXGS * 10
        Dim WJFL As String = ""
        Dim NJFL As String = ""
        If J2数组(3) = "" Then
            WJFL = WJFL
        Else
            WJFL = ",@" & J2数组(3)
        End If
        If J2数组(2) = "" Then
            NJFL = NJFL
        Else
            ' The inner hoop label adds the hoop spacing and the TGS count text.
            NJFL = ",@" & J2数组(3) & ",內箍套" & TGS.Text & "根"
        End If
        '========================================================================
        'YSB - LGJX:拉钩间距
        'YSB - LGFL:拉钩分布
        '========================================================================
        Dim LGJX As Integer = Val(YL.MText) - 2 * 保护层(0) + 2 * J5数组(2) + 5
        Dim LGFL As String = ""
        If J5数组(3) = "" Then
            LGFL = LGFL
        Else
            LGFL = ",@" & J5数组(3)
        End If

        '面筋
        If MJWG > 0 Then
            ' Each row has seven fields: name, shape code, ';'-separated segment lengths, (1) and
            ' (2) joined, count × GJSL.Text, label with distribution, and an empty last field.
            ' Only this face bar row carries the component name. A positive hook gives
            ' hook;length;hook, zero gives the straight length alone, and a negative evaluated
            ' hook adds no row.
            arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件", "10101", MJWG & ";" & MJJX & ";" & MJWG, J4数组(1) + J4数组(2), 面筋数量 & "*" & GJSL.Text, "面筋" & MJFL, ""})
        ElseIf MJWG = 0 Then
            arrL.Add(New String() {GJMC.Text & "<" & GJSL.Text & ">件", "10000", MJJX & ";", J4数组(1) + J4数组(2), 面筋数量 & "*" & GJSL.Text, "面筋" & MJFL, ""})
        End If

        '腰筋
        If YJWG > 0 Then
            arrL.Add(New String() {"", "10101", YJWG & ";" & YJJX & ";" & YJWG, J3数组(1) + J3数组(2), 腰筋数量 & "*" & GJSL.Text, "腰筋" & YJFL, ""})
        ElseIf YJWG = 0 Then
            arrL.Add(New String() {"", "10000", YJJX & ";", J3数组(1) + J3数组(2), 腰筋数量 & "*" & GJSL.Text, "腰筋" & YJFL, ""})
        End If

        '底筋
        If DBWG > 0 Then
            ' Bottom bars use a different shape code from face and waist bars for the hooked form.
            arrL.Add(New String() {"", "10202", DBWG & ";" & DJJX & ";" & DBWG, J1数组(1) + J1数组(2), 底筋数量 & "*" & GJSL.Text, "底筋" & DJFL, ""})
        ElseIf DBWG = 0 Then
            arrL.Add(New String() {"", "10000", DJJX & ";", J1数组(1) + J1数组(2), 底筋数量 & "*" & GJSL.Text, "底筋" & DJFL, ""})
        End If

        '外箍
        arrL.Add(New String() {"", "4203", WJCD & ";" & WJJX, J2数组(1) + J2数组(2), 箍数量 & "*" & GJSL.Text, "外箍" & WJFL, ""})

        '内箍
        If GNJGS < 1 Then

        Else
            ' Inner hoops reuse the outer hoop height and are added only when GNJGS is at least 1.
            arrL.Add(New String() {"", "4203", NJCD & ";" & WJJX, J2数组(1) + J2数组(2), GNJGS & "*" & GJSL.Text, "内箍" & NJFL, ""})
        End If

        '内箍另一列
        If 另一列标识 > 0 Then
            ' Added when half of J2数组(5) has a fraction, e.g. 5: one piece of height WJJX per hoop
            ' position, labelled with the outer hoop distribution.
            arrL.Add(New String() {"", "4221", WJJX & ";", J2数组(1) + J2数组(2), 箍数量 & "*" & GJSL.Text, "内箍拉钩" & WJFL, ""})
        End If

        ' The tie row is added even when LGGS is 0, and every row is in arrL before 写入料表 runs.
        arrL.Add(New String() {"", "4220", LGJX & ";", J5数组(1) + J5数组(2), LGGS & "*" & GJSL.Text, "拉钩" & LGFL, ""})
        写入料表()
        '--------------------
        '向组合列表添加新项目=========================================
        '--------------------
        '向组合列表添加新项目=========================================
        Dim newitem As String
        ' Inserts the current text at the top only when it is absent, so an existing entry keeps
        ' its place and empty text is stored too. One removal at index 20 brings the list back to
        ' 20 after the insert. The same block repeats for J2 to J5.
        newitem = J1.Text
        Dim firstTime As Boolean = True
        For Each i As String In J1.Items
            If newitem = i Then
                firstTime = False
                Exit For
            End If
        Next
        If firstTime = True Then
            J1.Items.Insert(0, newitem)
        End If
        If J1.Items.Count > 20 Then
            J1.Items.RemoveAt(20)
        End If

        '--------------------
        '向组合列表添加新项目=========================================
        '--------------------
        '向组合列表添加新项目=========================================
        Dim newitem1 As String
        newitem1 = J2.Text
        Dim firstTime1 As Boolean = True
        For Each i As String In J2.Items
            If newitem1 = i Then
                firstTime1 = False
                Exit For
            End If
        Next
        If firstTime1 = True Then
            J2.Items.Insert(0, newitem1)
        End If
        If J2.Items.Count > 20 Then
            J2.Items.RemoveAt(20)
        End If

        '--------------------
        '向组合列表添加新项目=========================================
        '--------------------
        '向组合列表添加新项目=========================================
        Dim newitem2 As String
        newitem2 = J3.Text
        Dim firstTime2 As Boolean = True
        For Each i As String In J3.Items
            If newitem2 = i Then
                firstTime2 = False
                Exit For
            End If
        Next
        If firstTime2 = True Then
            J3.Items.Insert(0, newitem2)
        End If
        If J3.Items.Count > 20 Then
            J3.Items.RemoveAt(20)
        End If

        '--------------------
        '向组合列表添加新项目=========================================
        '--------------------
        '向组合列表添加新项目=========================================
        Dim newitem3 As String
        newitem3 = J4.Text
        Dim firstTime3 As Boolean = True
        For Each i As String In J4.Items
            If newitem3 = i Then
                firstTime3 = False
                Exit For
            End If
        Next
        If firstTime3 = True Then
            J4.Items.Insert(0, newitem3)
        End If
        If J4.Items.Count > 20 Then
            J4.Items.RemoveAt(20)
        End If

        '--------------------
        '向组合列表添加新项目=========================================
        '--------------------
        '向组合列表添加新项目=========================================
        Dim newitem4 As String
        newitem4 = J5.Text
        Dim firstTime4 As Boolean = True
        For Each i As String In J5.Items
            If newitem4 = i Then
                firstTime4 = False
                Exit For
            End If
        Next
        If firstTime4 = True Then
            J5.Items.Insert(0, newitem4)
        End If
        If J5.Items.Count > 20 Then
            J5.Items.RemoveAt(20)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns before minimizing when 连接CAD reports failure, so the form stays as it was.
        If Not 连接CAD() Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        ' Sets XL from the first element of the first 逐一量取 result and YL from the second; HL is
        ' not filled here.
        Dim 长度 As Integer() = 逐一量取("", True)
        XL.MText = 长度(0)
        Dim 高度 As Integer() = 逐一量取("", True)
        YL.MText = 高度(0)

        ' The six text picks fill fields in a fixed order: name, J1 bottom, J2 outer hoop, J3
        ' waist, J4 face, J5 tie.
        Dim 构件名称 As String = 拾取文字("", 3)
        GJMC.Text = 构件名称
        Dim 底筋 As String = 拾取文字("", 3)
        J1.Text = 底筋
        Dim 外箍 As String = 拾取文字("", 3)
        J2.Text = 外箍
        Dim 腰筋 As String = 拾取文字("", 3)
        J3.Text = 腰筋
        Dim 面筋 As String = 拾取文字("", 3)
        J4.Text = 面筋
        Dim 拉钩 As String = 拾取文字("", 3)
        J5.Text = 拉钩

        窗体小化()
        Me.WindowState = FormWindowState.Normal

    End Sub

    ''' <summary>
    ''' Writes each combo's current items to its J#.dat under 目录, the same file and key Load reads,
    ''' so the history order carries across sessions.
    ''' </summary>
    Private Sub 两桩承台_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim 数据文件1 As New 新料表.数据文件("J1.dat", True)
        Dim CMB As New List(Of String)
        For Each value As String In J1.Items
            CMB.Add(value)
        Next
        数据文件1.SetValue("目录", CMB)
        数据文件1.保存("J1.dat", True)

        Dim 数据文件2 As New 新料表.数据文件("J2.dat", True)
        Dim CMB2 As New List(Of String)
        For Each value As String In J2.Items
            CMB2.Add(value)
        Next
        数据文件2.SetValue("目录", CMB2)
        数据文件2.保存("J2.dat", True)

        Dim 数据文件3 As New 新料表.数据文件("J3.dat", True)
        Dim CMB3 As New List(Of String)
        For Each value As String In J3.Items
            CMB3.Add(value)
        Next
        数据文件3.SetValue("目录", CMB3)
        数据文件3.保存("J3.dat", True)

        Dim 数据文件4 As New 新料表.数据文件("J4.dat", True)
        Dim CMB4 As New List(Of String)
        For Each value As String In J4.Items
            CMB4.Add(value)
        Next
        数据文件4.SetValue("目录", CMB4)
        数据文件4.保存("J4.dat", True)

        Dim 数据文件5 As New 新料表.数据文件("J5.dat", True)
        Dim CMB5 As New List(Of String)
        For Each value As String In J5.Items
            CMB5.Add(value)
        Next
        数据文件5.SetValue("目录", CMB5)
        数据文件5.保存("J5.dat", True)
    End Sub

    ''' <summary>
    ''' Appends saved history from each J#.dat to its combo; when GetValue returns its default
    ''' Nothing, the combo stays as designed.
    ''' </summary>
    Private Sub 两桩承台_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim 数据文件1 As New 新料表.数据文件("J1.dat", True)
        Dim CMB As List(Of String) = 数据文件1.GetValue("目录", Nothing)
        If Not CMB Is Nothing Then
            For Each value As String In CMB
                J1.Items.Add(value)
            Next
        End If


        Dim 数据文件2 As New 新料表.数据文件("J2.dat", True)
        Dim CMB2 As List(Of String) = 数据文件2.GetValue("目录", Nothing)
        If Not CMB2 Is Nothing Then
            For Each value As String In CMB2
                J2.Items.Add(value)
            Next
        End If


        Dim 数据文件3 As New 新料表.数据文件("J3.dat", True)
        Dim CMB3 As List(Of String) = 数据文件3.GetValue("目录", Nothing)
        If Not CMB3 Is Nothing Then
            For Each value As String In CMB3
                J3.Items.Add(value)
            Next
        End If


        Dim 数据文件4 As New 新料表.数据文件("J4.dat", True)
        Dim CMB4 As List(Of String) = 数据文件4.GetValue("目录", Nothing)
        If Not CMB4 Is Nothing Then
            For Each value As String In CMB4
                J4.Items.Add(value)
            Next
        End If


        Dim 数据文件5 As New 新料表.数据文件("J5.dat", True)
        Dim CMB5 As List(Of String) = 数据文件5.GetValue("目录", Nothing)
        If Not CMB5 Is Nothing Then
            For Each value As String In CMB5
                J5.Items.Add(value)
            Next
        End If
    End Sub
End Class
