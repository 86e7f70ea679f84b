' Turns the dimensions typed for a rectangular straight-walled pit, plus settings read from the
' 计算设置 form, into rebar schedule rows. Button1_Click parses three bar specs with Acad.钢筋数组 and
' derives counts and segment lengths for the bottom bars, wall horizontal bars, slab top bars and
' optional extra bars. It appends each row to the shared Acad.arrL list in a fixed order, and only
' after all rows are queued does it call Acad.写入料表. The two dialog-button handlers just close the
' form with a result.
Imports CAD
Imports 新料表

''' <summary>
''' 矩形直边基坑计算
''' </summary>
Public Class 矩形直边基坑


    ''' <summary>
    ''' Closes the dialog and reports OK to the caller.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the dialog and reports Cancel to the caller.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The arithmetic here mixes strings and numbers. Array elements such as B(0) or bJ1(2) are
    ''' converted to numbers implicitly, and each assignment to an Integer rounds half to even.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim 保护层 As String = 计算设置.保护层.Text
        ' Cover text is expected as "a+b", and both B(0) and B(1) are subtracted from each run
        ' length. Text without a "+" has no B(1), so indexing it throws.
        Dim B() As String = (保护层).Split("+")

        Dim 上下保护层 As String = 计算设置.上下保护层.Text
        Dim C() As String = (上下保护层).Split("+")

        ' Element 2 of each spec replaces d in the formulas and multiplies 墙厚. Element 3 divides
        ' lengths into counts and is printed after "@". Elements 1 and 2 are joined with + (string
        ' concatenation) to fill the grade column.
        Dim bJ1() As String = Acad.钢筋数组(J1.Text)
        Dim bJ2() As String = Acad.钢筋数组(J2.Text)
        Dim bJ3() As String = Acad.钢筋数组(J3.Text)
        Dim 底筋挑空 As Integer = Val(计算设置.DTKJ.Text)
        ' L2 holds two sizes as "x*y". X rows take their length from 基坑宽度(0) and their count from
        ' 基坑宽度(1); Y rows swap the two.
        Dim 基坑宽度() As String = L2.MText.Split("*")
        Dim 墙厚 As Integer = Val(计算设置.MGBS.Text)
        Dim 角筋形态 As Integer = Val(计算设置.JJMG.Text)

        ' The hook formula may use d or D for bJ1 element 2. NumEval.Eval then reduces it to a
        ' number, which is kept as text.
        Dim 弯钩 As String = 计算设置.弯钩.Text
        弯钩 = 弯钩.Replace("d", bJ1(2))
        弯钩 = 弯钩.Replace("D", bJ1(2))
        弯钩 = NumEval.Eval(弯钩)

        Dim 上排钢筋长度 As String = 计算设置.SPJ.Text
        上排钢筋长度 = 上排钢筋长度.Replace("d", bJ1(2))
        上排钢筋长度 = 上排钢筋长度.Replace("D", bJ1(2))
        上排钢筋长度 = NumEval.Eval(上排钢筋长度)

        ' Same formula as 弯钩, but sized with the second spec for the slab top bars.
        Dim 弯钩2 As String = 计算设置.弯钩.Text
        弯钩2 = 弯钩2.Replace("d", bJ2(2))
        弯钩2 = 弯钩2.Replace("D", bJ2(2))
        弯钩2 = NumEval.Eval(弯钩2)


        '下排钢筋总数
        Dim 底筋排数 As Integer = 0
        ' GJCC selects the factor 4 or 3 that multiplies d in the Y-direction short-leg case.
        If 计算设置.GJCC.Checked = True Then
            底筋排数 = 4

        Else
            底筋排数 = 3
        End If
        '判断是上排和下排同时能摆得下,还是能摆下一排臭排不下
        Dim 下排钢筋根数1 As Integer = (Val(L1.MText) + Val(基坑宽度(1)) + Val(L3.MText) - B(0) - B(1)) / bJ1(3) + 1
        '基坑长+2*直钩-保护层
        Dim 下排钢筋长度2 As Integer = Val(L1.MText) + Val(基坑宽度(0)) + Val(L3.MText) - B(0) - B(1)
        '在四面墙上有筋与无筋时
        Dim 下排钢筋竖段长度2 As Integer = 0
        ' Example with H1=300, H2=500, H3=400, cover "40+50", 墙厚=15, d=20: 350 ≥ 300, so the leg
        ' is 300+500-40+300=1060. With H3=250 the test fails (200 < 300), and the leg becomes
        ' 300+500+250-40-50-60=900.
        If (Val(H3.MText) - C(1)) >= bJ1(2) * 墙厚 Then
            下排钢筋竖段长度2 = Val(H1.MText) + Val(H2.MText) - C(0) + 墙厚 * bJ1(2)
        ElseIf (Val(H3.MText) - C(1)) < bJ1(2) * 墙厚 Then
            下排钢筋竖段长度2 = Val(H1.MText) + Val(H2.MText) + Val(H3.MText) - C(0) - C(1) - 3 * bJ1(2)
        End If
        '弯筋位置
        Dim 弯筋位置1 As Integer = 0
        ' When QZWZ is checked, the evaluated hook becomes the end bend. Otherwise the bend is the
        ' shortfall of H3-C(1) below 墙厚*d, e.g. 300-200=100.
        If 计算设置.QZWZ.Checked = True Then
            弯筋位置1 = 弯钩
        Else
            弯筋位置1 = 墙厚 * bJ1(2) - (Val(H3.MText) - C(1))
        End If

        '上排钢筋总数
        Dim 下排钢筋根数3 As Integer = (Val(L1.MText) + Val(基坑宽度(0)) + Val(L3.MText) - B(0) - B(1)) / bJ1(3) + 1
        ' This Y run mirrors 下排钢筋长度2 using the other pit size. The count above follows the same
        ' rule: with L1=500, size 2000, L3=500, cover 50+50 and spacing 200, 2900/200+1=15.5 is
        ' stored as 16.
        Dim 下排钢筋长度3 As Integer = Val(L1.MText) + Val(基坑宽度(1)) + Val(L3.MText) - B(0) - B(1)
        '在四面墙上有筋与无筋时
        Dim 下排钢筋竖段长度4 As Integer = 0
        ' Same test as the X leg, but the short-leg case subtracts 底筋排数*d instead of 3*d.
        If (Val(H3.MText) - C(1)) >= bJ1(2) * 墙厚 Then
            下排钢筋竖段长度4 = Val(H1.MText) + Val(H2.MText) - C(0) + 墙厚 * bJ1(2)
        ElseIf (Val(H3.MText) - C(1)) < bJ1(2) * 墙厚 Then
            下排钢筋竖段长度4 = Val(H1.MText) + Val(H2.MText) + Val(H3.MText) - C(0) - C(1) - 底筋排数 * bJ1(2)
        End If
        '弯筋位置
        Dim 弯筋位置2 As Integer = 0
        If 计算设置.QZWZ.Checked = True Then
            弯筋位置2 = 弯钩
        Else
            弯筋位置2 = 墙厚 * bJ1(2) - (Val(H3.MText) - C(1))
        End If


        '横向筋
        '横筋排数3
        Dim 横筋排数3 As Integer = (Val(H1.MText) + Val(H2.MText) - C(0)) / bJ1(3)
        ' Rows of wall horizontal bars cover H1+H2-C(0) at spacing element 3, and the count is
        ' doubled.
        Dim 横筋根数3 As Integer = 横筋排数3 * 2

        '横筋长
        Dim 上排钢筋长度1 As Integer = 下排钢筋长度2 - 2 * bJ1(2) - 10
        ' Each horizontal bar is 2d+10 shorter than the matching bottom-bar run.
        Dim 上排钢筋长度2 As Integer = 下排钢筋长度3 - 2 * bJ1(2) - 10

        '第一排钢筋根数
        Dim 横筋根数5 As Integer = (基坑宽度(1) - 100) / bJ2(3) + 1
        ' Slab top-bar counts use the second spec's spacing over the pit size less 100.
        Dim 横筋根数6 As Integer = (基坑宽度(0) - 100) / bJ2(3) + 1

        '第二排钢筋长度
        '在四面墙上有筋与无筋时
        Dim 横筋L7 As Integer = 0
        ' If 墙厚*d2 fits within both L1 and L3, the bar is the pit size plus 墙厚*d2 at each end.
        ' Otherwise it falls back to the full bottom-bar run.
        If bJ2(2) * 墙厚 <= Val(L1.MText) And bJ2(2) * 墙厚 <= Val(L3.MText) Then
            横筋L7 = 基坑宽度(0) + 2 * 墙厚 * bJ2(2) '长度
        Else
            横筋L7 = 下排钢筋长度2
        End If
        Dim 横筋L8 As Integer = 0
        If bJ2(2) * 墙厚 <= Val(L1.MText) And bJ2(2) * 墙厚 <= Val(L3.MText) Then
            横筋L8 = 基坑宽度(1) + 2 * 墙厚 * bJ2(2) '长度
        Else
            横筋L8 = 下排钢筋长度3
        End If
        '10号墙筋根数
        Dim 横筋N9 As Integer = (Val(H2.MText) + Val(H3.MText) - 50) / bJ1(3)
        ' Same count as 横筋N9, taken over H2+H3-50; each is doubled when written.
        Dim 横筋N11 As Integer = (Val(H2.MText) + Val(H3.MText) - 50) / bJ1(3)

        '附加筋
        Dim 附加筋根数1 As Integer = bJ3(0) * 2
        ' Extra-bar count is bJ3 element 0 doubled. Their lengths add 角筋形态 times bJ3 element 2 at
        ' each end.
        Dim 附加筋根数2 As Integer = bJ3(0) * 2
        Dim 附加筋长度1 As Integer = Val(L1.MText) + 基坑宽度(0) + Val(L3.MText) + 2 * bJ3(2) * 角筋形态
        Dim 附加筋长度2 As Integer = Val(L1.MText) + 基坑宽度(1) + Val(L3.MText) + 2 * bJ3(2) * 角筋形态

        ' Each row holds: name, shape code, segment lengths separated by ";", grade text,
        ' "count*qty", description, and an empty field. Only this first row carries the
        ' "name<qty>件" label. Code 10202 lists three segments, and 5015 lists five with a bend at
        ' each end.
        If Val(H3.MText) - C(1) >= 墙厚 * bJ1(2) Then
            Dim 数据() As String = {GJMC.Text & "<" & GJSL.Text & ">" & "件", "10202", "" & 下排钢筋竖段长度2 & ";" & 下排钢筋长度2 & ";" & 下排钢筋竖段长度2 & "", bJ1(1) + bJ1(2), "" & 下排钢筋根数1 & "*" & GJSL.Text, "X向底筋@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {GJMC.Text & "<" & GJSL.Text & ">" & "件", "5015", "" & 弯筋位置1 & ";" & 下排钢筋竖段长度2 & ";" & 下排钢筋长度2 & ";" & 下排钢筋竖段长度2 & ";" & 弯筋位置1 & "", bJ1(1) + bJ1(2), "" & 下排钢筋根数1 & "*" & GJSL.Text, "X向底筋@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        End If

        If Val(H3.MText) - C(1) >= 墙厚 * bJ1(2) Then
            Dim 数据() As String = {"", "10202", "" & 下排钢筋竖段长度4 & ";" & 下排钢筋长度3 & ";" & 下排钢筋竖段长度4 & "", bJ1(1) + bJ1(2), "" & 下排钢筋根数3 & "*" & GJSL.Text, "Y向底筋@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {"", "5015", "" & 弯筋位置2 & ";" & 下排钢筋竖段长度4 & ";" & 下排钢筋长度3 & ";" & 下排钢筋竖段长度4 & ";" & 弯筋位置2 & "", bJ1(1) + bJ1(2), "" & 下排钢筋根数3 & "*" & GJSL.Text, "Y向底筋@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        End If


        Dim 数据1() As String = {"", "10202", "" & 上排钢筋长度 & ";" & 上排钢筋长度1 & ";" & 上排钢筋长度 & "", bJ1(1) + bJ1(2), "" & 横筋根数3 & "" & "*" & GJSL.Text, "X向水平筋,@" & bJ1(3), ""}
        Acad.arrL.Add(数据1)

        Dim 数据2() As String = {"", "10202", "" & 上排钢筋长度 & ";" & 上排钢筋长度2 & ";" & 上排钢筋长度 & "", bJ1(1) + bJ1(2), "" & 横筋根数3 & "" & "*" & GJSL.Text, "Y向水平筋,@" & bJ1(3), ""}
        Acad.arrL.Add(数据2)


        ' Code 10000 with a single length is used when L1 and L3, each less C(1), reach 墙厚*d2.
        ' Otherwise the bar gets a 弯钩2 hook at both ends.
        If Val(L1.MText) - C(1) >= 墙厚 * bJ2(2) And Val(L3.MText) - C(1) >= 墙厚 * bJ2(2) Then
            Dim 数据() As String = {"", "10000", "" & 横筋L7 & ";", bJ2(1) + bJ2(2), "" & 横筋根数5 & "" & "*" & GJSL.Text, "X向底板面筋,@" & bJ2(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {"", "10202", "" & 弯钩2 & ";" & 横筋L7 & ";" & 弯钩2 & "", bJ2(1) + bJ2(2), "" & 横筋根数5 & "" & "*" & GJSL.Text, "X向底板面筋,@" & bJ2(3), ""}
            Acad.arrL.Add(数据)

        End If

        If Val(L1.MText) - C(1) >= 墙厚 * bJ2(2) And Val(L3.MText) - C(1) >= 墙厚 * bJ2(2) Then
            Dim 数据() As String = {"", "10000", "" & 横筋L8 & ";", bJ2(1) + bJ2(2), "" & 横筋根数6 & "" & "*" & GJSL.Text, "Y向底板面筋,@" & bJ2(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {"", "10202", "" & 弯钩2 & ";" & 横筋L8 & ";" & 弯钩2 & "", bJ2(1) + bJ2(2), "" & 横筋根数6 & "" & "*" & GJSL.Text, "Y向底板面筋,@" & bJ2(3), ""}
            Acad.arrL.Add(数据)

        End If

        ' Wall horizontals make the same choice, but test with the first spec and hook with 弯钩.
        If Val(L1.MText) - C(1) >= 墙厚 * bJ1(2) And Val(L3.MText) - C(1) >= 墙厚 * bJ1(2) Then
            Dim 数据() As String = {"", "10000", "" & 横筋L7 & ";", bJ1(1) + bJ1(2), "" & (横筋N9 * 2) & "" & "*" & GJSL.Text, "X向坑壁水平筋,@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {"", "10202", "" & 弯钩 & ";" & 横筋L7 & ";" & 弯钩 & "", bJ1(1) + bJ1(2), "" & (横筋N9 * 2) & "" & "*" & GJSL.Text, "X向坑壁水平筋,@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        End If

        If Val(L1.MText) - C(1) >= 墙厚 * bJ1(2) And Val(L3.MText) - C(1) >= 墙厚 * bJ1(2) Then
            Dim 数据() As String = {"", "10000", "" & 横筋L8 & ";", bJ1(1) + bJ1(2), "" & (横筋N11 * 2) & "" & "*" & GJSL.Text, "Y向坑壁水平筋,@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        Else
            Dim 数据() As String = {"", "10202", "" & 弯钩 & ";" & 横筋L8 & ";" & 弯钩 & "", bJ1(1) + bJ1(2), "" & (横筋N11 * 2) & "" & "*" & GJSL.Text, "Y向坑壁水平筋,@" & bJ1(3), ""}
            Acad.arrL.Add(数据)
        End If
        ' Extra-bar rows are added only when SFJS reads exactly "是".
        If 计算设置.SFJS.Text = "是" Then
            Dim 数据3() As String = {"", "10000", "" & 附加筋长度1 & ";", bJ3(1) + bJ3(2), "" & 附加筋根数1 & "*" & GJSL.Text, "X向附加筋", ""}
            Acad.arrL.Add(数据3)

            Dim 数据4() As String = {"", "10000", "" & 附加筋长度2 & ";", bJ3(1) + bJ3(2), "" & 附加筋根数2 & "*" & GJSL.Text, "Y向附加筋", ""}
            Acad.arrL.Add(数据4)
        End If

        ' Writes all queued Acad.arrL rows out as the schedule.
        Acad.写入料表()
    End Sub
End Class
