' Computes bar lengths and counts for a rectangular base whose edges rise along a 45° or 60° slope
' from the depth H, and adds them to a bar schedule. Button1 fills the four slope-width boxes from
' H and the slope choice PD. Button2 reads cover, hook and anchorage settings from the 计算设置 form
' and six bar specs from combo boxes J1 to J6. It derives lengths for bar groups 1# to 6#, appends
' one row per bar group or step to arrL, and calls 写入料表; it then adds each combo's text to that
' combo's recent list. Load fills the six lists from J11.dat to J66.dat and FormClosed writes them
' back, so the lists persist between sessions.
Imports CAD.Acad
Imports System.Math
Imports 新料表
Public Class 矩形斜边基坑
    ''' <summary>
    ''' Only the slopes "45°" and "60°" are handled; if PD holds any other text, B1, B5, H1 and H5
    ''' keep their previous contents.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a, b, c, d As Integer
        ' 0.577 is tan 30°, so a 60° slope gives a horizontal width of depth × 0.577, stored in
        ' Integer with banker's rounding. For example, H = 1500 gives 865.4999… in floating point,
        ' which becomes 865. At 45° the width equals the depth.
        a = Val(H.Text) * 0.577
        b = Val(H.Text) * 0.577
        c = Val(H.Text) * 0.577
        d = Val(H.Text) * 0.577
        If PD.Text = "45°" Then
            B1.Text = Val(H.Text)
            B5.Text = Val(H.Text)
            H1.Text = Val(H.Text)
            H5.Text = Val(H.Text)
        Else
            If PD.Text = "60°" Then
                B1.Text = a
            End If
            If PD.Text = "60°" Then
                B5.Text = b
            End If
            If PD.Text = "60°" Then
                H1.Text = c
            End If
            If PD.Text = "60°" Then
                H5.Text = d
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every slope-dependent value below stays 0 unless PD is exactly "45°" or "60°". The rows are
    ''' built in a fixed order (1#, the 2-n steps, 3#, the 4-n steps, 5#, 6#), and then 写入料表 is
    ''' called once.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim bhc As String = 计算设置.保护层.Text
        ' Both cover settings are "a+b" strings, and the code uses only the first two parts. bhcs
        ' gives the two side covers. Of sbhcs, part 0 is taken from the sloped length and part 1
        ' from HH.
        Dim bhcs() As String = bhc.Split("+")
        Dim sbhc As String = 计算设置.上下保护层.Text
        Dim sbhcs() As String = sbhc.Split("+")
        Dim ZW As Integer = 0
        ' ZW is the number of bar diameters taken off the sloped height of the 3# and 4# bars
        ' (wc1, w33jw3); the 2-n bars (w22jw2) always take off 2.
        If 计算设置.GJCC.Checked = True Then
            ZW = 3
        Else
            ZW = 2
        End If
        Dim mgbs As Integer
        mgbs = Val(计算设置.MGBS.Text)

        ' In each spec array, index 2 is substituted for d in the hook formulas and multiplied
        ' into the anchorage, index 3 is the spacing printed after "@", and indexes 1 and 2
        ' together form the bar label.
        Dim J1s() As String = 钢筋数组(J1.Text)
        Dim J2s() As String = 钢筋数组(J2.Text)
        Dim J3s() As String = 钢筋数组(J3.Text)
        Dim J4s() As String = 钢筋数组(J4.Text)
        Dim J5s() As String = 钢筋数组(J5.Text)
        Dim J6s() As String = 钢筋数组(J6.Text)
        Dim sl As Integer
        sl = Val(GJSL.Text)
        ' sl multiplies every row's count as "n*sl"; the heading row still shows GJSL.Text as
        ' typed.
        If sl < 1 Then sl = 1
        Dim n2 As Integer = 1
        Dim n4 As Integer = 1
        Dim w1 As String = 计算设置.弯钩.Text
        ' Both "d" and "D" are replaced, so the hook formula may use either case before NumEval
        ' evaluates it.
        w1 = w1.Replace("d", J1s(2))
        w1 = w1.Replace("D", J1s(2))
        w1 = NumEval.Eval(w1)
        Dim w2 As String = 计算设置.弯钩.Text
        w2 = w2.Replace("d", J2s(2))
        w2 = w2.Replace("D", J2s(2))
        w2 = NumEval.Eval(w2)
        Dim w3 As String = 计算设置.弯钩.Text
        w3 = w3.Replace("d", J3s(2))
        w3 = w3.Replace("D", J3s(2))
        w3 = NumEval.Eval(w3)
        Dim w4 As String = 计算设置.弯钩.Text
        w4 = w4.Replace("d", J4s(2))
        w4 = w4.Replace("D", J4s(2))
        w4 = NumEval.Eval(w4)
        Dim w5 As String = 计算设置.面筋弯钩.Text
        w5 = w5.Replace("d", J5s(2))
        w5 = w5.Replace("D", J5s(2))
        w5 = NumEval.Eval(w5)
        Dim w6 As String = 计算设置.面筋弯钩.Text
        w6 = w6.Replace("d", J6s(2))
        w6 = w6.Replace("D", J6s(2))
        w6 = NumEval.Eval(w6)
        Dim n1 As Integer
        ' The span is divided by the spacing and 1 is added, rounded to Integer. For example, 3000
        ' of height with covers "50+50" and spacing 200 gives 2900 / 200 + 1 = 15.5, which rounds
        ' to 16.
        n1 = (Val(H2.Text) + Val(H3.Text) + Val(H4.Text) - bhcs(0) - bhcs(1)) / J1s(3) + 1
        Dim tj1 As Integer
        tj1 = Val(B2.Text) + Val(B3.Text) + Val(B4.Text) - bhcs(0) - bhcs(1)
        Dim ts1, ts2, ts3, ts4, ts5, ts6 As Integer
        ' The anchorage length is the diameter times the multiple, e.g. a diameter of 20 with MGBS
        ' 35 gives 700.
        ts1 = J1s(2) * mgbs
        ts2 = J2s(2) * mgbs
        ts3 = J3s(2) * mgbs
        ts4 = J4s(2) * mgbs
        ts5 = J5s(2) * mgbs
        ts6 = J6s(2) * mgbs
        Dim pds As String = PD.Text
        Dim hg As Integer = 0
        ' hg is H measured along the slope, e.g. H = 1000 gives 1414 at 45° and 1153 at 60°.
        If PD.Text = "45°" Then
            hg = Val(H.Text) * 1.414
        ElseIf PD.Text = "60°" Then
            hg = Val(H.Text) * 1.153
        Else

        End If
        Dim dt As Integer = 0
        If PD.Text = "45°" Then
            ' dt is the slope length available in HH after the lower cover; the rows below use the
            ' straight shape when the anchorage fits in it and the hooked shape otherwise. For
            ' example, HH = 500 and a cover of 40 at 45° gives 460 × 1.414 ≈ 650.
            dt = (Val(HH.Text) - sbhcs(1)) * 1.414
        ElseIf PD.Text = "60°" Then
            dt = (Val(HH.Text) - sbhcs(1)) * 1.153
        Else

        End If


        Dim w1jw1 As Integer = 0
        If PD.Text = "45°" Then
            ' This is the growth in bottom width for each further 2-n bar, that is, one spacing
            ' scaled by the slope factor.
            w1jw1 = (J2s(3) * 1.414)
        ElseIf PD.Text = "60°" Then
            w1jw1 = (J2s(3) * 1.153)
        Else

        End If
        Dim w4jw4 As Integer = 0
        If PD.Text = "45°" Then
            w4jw4 = (J4s(3) * 1.414)
        ElseIf PD.Text = "60°" Then
            w4jw4 = (J4s(3) * 1.153)
        Else

        End If
        Dim w2jw2 As Integer = 0
        If PD.Text = "45°" Then
            ' The sloped leg of the hooked 1# shape covers H plus HH, less both covers and two 1#
            ' diameters, scaled by the slope factor.
            w2jw2 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - 2 * J1s(2)) * 1.414)
        ElseIf PD.Text = "60°" Then
            w2jw2 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - 2 * J1s(2)) * 1.153)
        Else

        End If

        Dim t1 As Integer = hg + ts1
        Dim w01, w02 As Integer
        w01 = 0
        w02 = 0
        If PD.Text = "45°" Then
            ' w01 divides the leg back by the factor to get the vertical rise, e.g. t1 = 1414 +
            ' 700 at 45° gives 2114 / 1.414 ≈ 1495.
            w01 = t1 / 1.414
        ElseIf PD.Text = "60°" Then
            w01 = t1 / 1.153
        End If
        If PD.Text = "45°" Then
            w02 = w2jw2 / 1.414
        ElseIf PD.Text = "60°" Then
            w02 = w2jw2 / 1.153
        End If



        ' This count of stepped ② bars rounds to Integer. If it is below 1, the loop that writes the
        ' 2-n rows adds none.
        Dim sbtj1 As Integer = (hg - sbhcs(0)) / J2s(3)
        Dim ssjw1 As Single = 0
        If PD.Text = "45°" Then
            ' This is kept as Single so that each loop step takes a fractional spacing off w11 and
            ' w12.
            ssjw1 = J2s(3) / 1.414
        ElseIf PD.Text = "60°" Then
            ssjw1 = J2s(3) / 1.153
        Else

        End If
        ' The first 2-n bar sits one spacing up the slope, so its bottom is one scaled spacing
        ' wider and its leg one spacing shorter than those of bar 1#.
        Dim p1 As Integer = tj1 + w1jw1
        Dim p2 As Integer = hg + ts2 - J2s(3)
        Dim w22jw2 As Integer = 0
        If PD.Text = "45°" Then
            w22jw2 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - 2 * J2s(2)) * 1.414 - J2s(3))
        ElseIf PD.Text = "60°" Then
            w22jw2 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - 2 * J2s(2)) * 1.153 - J2s(3))
        Else

        End If
        Dim w11, w12 As Integer
        w11 = 0
        w12 = 0
        If PD.Text = "45°" Then
            w11 = p2 / 1.414
        ElseIf PD.Text = "60°" Then
            w11 = p2 / 1.153
        End If
        If PD.Text = "45°" Then
            w12 = w22jw2 / 1.414
        ElseIf PD.Text = "60°" Then
            w12 = w22jw2 / 1.153
        End If

        ' The 3# and 4# bars run the other way: they are counted across the B span and have a
        ' length taken from the H span.
        Dim j2b1 As Integer = (Val(B2.Text) + Val(B3.Text) + Val(B4.Text) - bhcs(0) - bhcs(1)) / J3s(3) + 1
        Dim j2b2 As Integer = Val(H2.Text) + Val(H3.Text) + Val(H4.Text) - bhcs(0) - bhcs(1)
        Dim wc1 As Integer = 0
        If PD.Text = "45°" Then
            wc1 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - ZW * J1s(2)) * 1.414)
        ElseIf PD.Text = "60°" Then
            wc1 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - ZW * J1s(2)) * 1.153)
        Else

        End If
        Dim t3 As Integer = hg + ts3
        Dim wn1, wn2 As Integer
        wn1 = 0
        wn2 = 0
        If PD.Text = "45°" Then
            wn1 = t3 / 1.414
        ElseIf PD.Text = "60°" Then
            wn1 = t3 / 1.153
        End If
        If PD.Text = "45°" Then
            wn2 = wc1 / 1.414
        ElseIf PD.Text = "60°" Then
            wn2 = wc1 / 1.153
        End If
        ' As with sbtj1, a result below 1 makes the 4-n loop add no rows.
        Dim j2tj1 As Integer = (hg - sbhcs(0)) / J4s(3)
        Dim ssbjw2 As Single = 0
        If PD.Text = "45°" Then
            ssbjw2 = J4s(3) / 1.414
        ElseIf PD.Text = "60°" Then
            ssbjw2 = J4s(3) / 1.153
        Else

        End If
        Dim p3 As Integer = j2b2 + w4jw4
        Dim p4 As Integer = hg + ts4 - J4s(3)
        Dim w33jw3 As Integer = 0
        If PD.Text = "45°" Then
            w33jw3 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - ZW * J4s(2)) * 1.414 - J4s(3))
        ElseIf PD.Text = "60°" Then
            w33jw3 = ((Val(H.Text) + Val(HH.Text) - sbhcs(0) - sbhcs(1) - ZW * J4s(2)) * 1.153 - J4s(3))
        Else

        End If
        Dim w31, w32 As Integer
        w31 = 0
        w32 = 0
        If PD.Text = "45°" Then
            w31 = p4 / 1.414
        ElseIf PD.Text = "60°" Then
            w31 = p4 / 1.153

        End If
        If PD.Text = "45°" Then
            w32 = w33jw3 / 1.414
        ElseIf PD.Text = "60°" Then
            w32 = w33jw3 / 1.153

        End If
        ' The 5# and 6# bars are spread over H3 and B3 less 100, counted with the same rounding as
        ' n1.
        Dim n5 As Integer = (Val(H3.Text) - 100) / J5s(3) + 1
        Dim n6 As Integer = (Val(B3.Text) - 100) / J6s(3) + 1

        Dim H10 As Integer
        H10 = 0
        If PD.Text = "45°" Then
            ' At 45° the divisor is 1, so H10 is the plain remainder of HH; only 60° scales it.
            H10 = (Val(HH.Text) - sbhcs(1) - bhcs(0)) / (1)
        ElseIf PD.Text = "60°" Then
            H10 = (Val(HH.Text) - sbhcs(1) - bhcs(0)) / (1.153)
        Else
        End If
        Dim B10 As Integer = 0
        ' This test must stay identical to the one that writes the 5# row. B10 is computed for the
        ' straight row or the hooked row, and the two must match.
        If H10 + Val(B2.Text) - bhcs(0) >= ts5 Then
            B10 = Val(B3.Text) + 2 * ts5
        Else
            B10 = H10 * 2 + Val(B2.Text) + Val(B3.Text) + Val(B4.Text) - bhcs(0) - bhcs(1) - 2 * J1s(2) - 2 * J2s(2) - 50
        End If

        Dim H20 As Integer = 0
        If PD.Text = "45°" Then
            ' H20 matches H10 but also takes off one 5# diameter.
            H20 = (Val(HH.Text) - sbhcs(1) - bhcs(0) - J5s(2)) / (1)
        ElseIf PD.Text = "60°" Then
            H20 = (Val(HH.Text) - sbhcs(1) - bhcs(0) - J5s(2)) / (1.153)
        Else
        End If
        Dim B20 As Integer = 0
        ' This test must stay identical to the one that writes the 6# row, as B10's does for 5#.
        If H20 + Val(H2.Text) - bhcs(0) >= ts6 Then
            B20 = Val(H3.Text) + 2 * ts6
        Else
            B20 = H20 * 2 + Val(H2.Text) + Val(H3.Text) + Val(H4.Text) - bhcs(0) - bhcs(1) - 2 * J3s(2) - 2 * J4s(2) - 50
        End If
        '----------
        If ts1 <= dt Then
            ' Straight shape "3023": a leg, the bottom width, a leg and the projected rise. Only
            ' this first row carries the name and the count from GJSL.
            arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "3023", t1 & ";" & tj1 & ";" & t1 & ";" & w01, J1s(1) & J1s(2), n1 & "*" & sl, "1#,@" & J1s(3), ""})
        Else
            arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "5012", w1 & ";" & w2jw2 & ";" & tj1 & ";" & w2jw2 & ";" & w1 & ";" & w02, J1s(1) & J1s(2), n1 & "*" & sl, "1#,@" & J1s(3), ""})
        End If
        ' Each step writes a pair of bars ("2*sl") labelled 2-1#, 2-2#, and so on. For example, hg
        ' = 1414, a cover of 50 and spacing 200 give 1364 / 200 ≈ 7 steps.
        For xh As Integer = 1 To sbtj1
            If ts2 <= dt Then
                arrL.Add({"", "3023", p2 & ";" & p1 & ";" & p2 & ";" & w11, J2s(1) & J2s(2), 2 & "*" & sl, "2-" & n2 & "#,@" & J2s(3), ""})
            Else
                arrL.Add({"", "5012", w2 & ";" & w22jw2 & ";" & p1 & ";" & w22jw2 & ";" & w2 & ";" & w12, J2s(1) & J2s(2), 2 & "*" & sl, "2-" & n2 & "#,@" & J2s(3), ""})
            End If
            n2 = n2 + 1
            ' After each row the bottom widens by one scaled spacing while the leg, the sloped
            ' length and the projected rise shorten, so each step is computed from the previous
            ' one.
            p1 = p1 + w1jw1
            p2 = p2 - J2s(3)
            w22jw2 = w22jw2 - J2s(3)
            ' w11 and w12 are Integer, so subtracting the Single step rounds them again on every
            ' pass and the rounding can add up over the steps.
            w11 = w11 - ssjw1
            w12 = w12 - ssjw1

        Next
        ' Like bar 1#, this row uses the straight or the hooked shape depending on whether ts3
        ' fits in dt.
        If ts3 <= dt Then
            arrL.Add({"", "3023", t3 & ";" & j2b2 & ";" & t3 & ";" & wn1, J3s(1) & J3s(2), j2b1 & "*" & sl, "3#,@" & J3s(3), ""})
        Else
            arrL.Add({"", "5012", w3 & ";" & wc1 & ";" & j2b2 & ";" & wc1 & ";" & w3 & ";" & wn2, J3s(1) & J3s(2), j2b1 & "*" & sl, "3#,@" & J3s(3), ""})
        End If

        ' This loop mirrors the 2-n loop for the 4-n bars, using p3, p4 and ssbjw2.
        For xh As Integer = 1 To j2tj1
            If ts4 <= dt Then
                arrL.Add({"", "3023", p4 & ";" & p3 & ";" & p4 & ";" & w31, J4s(1) & J4s(2), 2 & "*" & sl, "4-" & n4 & "#,@" & J4s(3), ""})
            Else
                arrL.Add({"", "5012", w4 & ";" & w33jw3 & ";" & p3 & ";" & w33jw3 & ";" & w4 & ";" & w32, J4s(1) & J4s(2), 2 & "*" & sl, "4-" & n4 & "#,@" & J4s(3), ""})
            End If
            n4 = n4 + 1
            p3 = p3 + w4jw4
            p4 = p4 - J4s(3)
            w33jw3 = w33jw3 - J4s(3)
            w31 = w31 - ssbjw2
            w32 = w32 - ssbjw2
        Next

        If H10 + Val(B2.Text) - bhcs(0) >= ts5 Then
            ' Shape "10000" is a single straight length, B10; "10404" puts the 5# hook on both
            ' ends of B10.
            arrL.Add({"", "10000", B10 & ";", J5s(1) & J5s(2), n5 & "*" & sl, "5#,@" & J5s(3), ""})
        Else
            arrL.Add({"", "10404", w5 & ";" & B10 & ";" & w5, J5s(1) & J5s(2), n5 & "*" & sl, "5#,@" & J5s(3), ""})
        End If
        If H20 + Val(H2.Text) - bhcs(0) >= ts6 Then
            arrL.Add({"", "10000", B20 & ";", J6s(1) & J6s(2), n6 & "*" & sl, "6#,@" & J6s(3), ""})
        Else
            arrL.Add({"", "10404", w6 & ";" & B20 & ";" & w6, J6s(1) & J6s(2), n6 & "*" & sl, "6#,@" & J6s(3), ""})
        End If
        写入料表()
        '-----

        Dim a As String = J1.Text
        Dim b As Boolean = True
        ' Each combo's text goes to the top of its list only if no item equals it exactly;
        ' repeating an existing value leaves the order unchanged.
        For Each a1 As String In J1.Items
            If a = a1 Then
                b = False
                Exit For
            End If
        Next
        If b Then
            J1.Items.Insert(0, a)

        End If
        ' Only the item at index 20 is removed, which keeps the list at 20 items after the single
        ' insert above.
        If J1.Items.Count > 20 Then
            J1.Items.RemoveAt(20)
        End If
        Dim c As String = J2.Text
        Dim d As Boolean = True
        For Each c1 As String In J2.Items
            If c = c1 Then
                d = False
                Exit For
            End If
        Next
        If d Then
            J2.Items.Insert(0, c)

        End If
        If J2.Items.Count > 20 Then
            J2.Items.RemoveAt(20)
        End If
        Dim X3 As String = J3.Text
        Dim Y3 As Boolean = True
        For Each X31 As String In J3.Items
            If X3 = X31 Then
                Y3 = False
                Exit For
            End If
        Next
        If Y3 Then
            J3.Items.Insert(0, X3)

        End If
        If J3.Items.Count > 20 Then
            J3.Items.RemoveAt(20)
        End If
        Dim X4 As String = J4.Text
        Dim Y4 As Boolean = True
        For Each X41 As String In J4.Items
            If X4 = X41 Then
                Y4 = False
                Exit For
            End If
        Next
        If Y4 Then
            J4.Items.Insert(0, X4)

        End If
        If J4.Items.Count > 20 Then
            J4.Items.RemoveAt(20)
        End If
        Dim X5 As String = J5.Text
        Dim Y5 As Boolean = True
        For Each X51 As String In J5.Items
            If X5 = X51 Then
                Y5 = False
                Exit For
            End If
        Next
        If Y5 Then
            J5.Items.Insert(0, X5)

        End If
        If J5.Items.Count > 20 Then
            J5.Items.RemoveAt(20)
        End If
        Dim X6 As String = J6.Text
        Dim Y6 As Boolean = True
        For Each X61 As String In J6.Items
            If X6 = X61 Then
                Y6 = False
                Exit For
            End If
        Next
        If Y6 Then
            J6.Items.Insert(0, X6)

        End If
        If J6.Items.Count > 20 Then
            J6.Items.RemoveAt(20)
        End If
    End Sub

    ''' <summary>
    ''' Each list is saved to its own file under the key "目录", in display order, which Load reads
    ''' back.
    ''' </summary>
    Private Sub 矩形斜边基坑_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim 数据 As New 数据文件("J11.dat", True)
        Dim arr1 As New List(Of String)
        For Each a In J1.Items
            arr1.Add(a)
        Next
        数据.SetValue("目录", arr1)
        数据.保存("J11.dat", True)
        Dim 数据2 As New 数据文件("J22.dat", True)
        Dim arr2 As New List(Of String)
        For Each a In J2.Items
            arr2.Add(a)
        Next
        数据2.SetValue("目录", arr2)
        数据2.保存("J22.dat", True)
        Dim 数据3 As New 数据文件("J33.dat", True)
        Dim arr3 As New List(Of String)
        For Each a In J3.Items
            arr3.Add(a)
        Next
        数据3.SetValue("目录", arr3)
        数据3.保存("J33.dat", True)
        Dim 数据4 As New 数据文件("J44.dat", True)
        Dim arr4 As New List(Of String)
        For Each a In J4.Items
            arr4.Add(a)
        Next
        数据4.SetValue("目录", arr4)
        数据4.保存("J44.dat", True)
        Dim 数据5 As New 数据文件("J55.dat", True)
        Dim arr5 As New List(Of String)
        For Each a In J5.Items
            arr5.Add(a)
        Next
        数据5.SetValue("目录", arr5)
        数据5.保存("J55.dat", True)
        Dim 数据6 As New 数据文件("J66.dat", True)
        Dim arr6 As New List(Of String)
        For Each a In J6.Items
            arr6.Add(a)
        Next
        数据6.SetValue("目录", arr6)
        数据6.保存("J66.dat", True)



    End Sub

    ''' <summary>
    ''' Items are appended in stored order, so the most recent entry comes first again.
    ''' </summary>
    Private Sub 矩形斜边基坑_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim 数据 As New 数据文件("J11.dat", True)
        Dim arr1 As List(Of String) = 数据.GetValue("目录", Nothing)
        ' A file with no "目录" value leaves that combo's list as it was.
        If arr1 IsNot Nothing Then
            For Each a As String In arr1
                J1.Items.Add(a)
            Next
        End If
        Dim 数据2 As New 数据文件("J22.dat", True)
        Dim arr2 As List(Of String) = 数据2.GetValue("目录", Nothing)
        If arr2 IsNot Nothing Then
            For Each a As String In arr2
                J2.Items.Add(a)
            Next
        End If

        Dim 数据3 As New 数据文件("J33.dat", True)
        Dim arr3 As List(Of String) = 数据3.GetValue("目录", Nothing)
        If arr3 IsNot Nothing Then
            For Each a As String In arr3
                J3.Items.Add(a)
            Next
        End If
        Dim 数据4 As New 数据文件("J44.dat", True)
        Dim arr4 As List(Of String) = 数据4.GetValue("目录", Nothing)
        If arr4 IsNot Nothing Then
            For Each a As String In arr4
                J4.Items.Add(a)
            Next
        End If
        Dim 数据5 As New 数据文件("J55.dat", True)
        Dim arr5 As List(Of String) = 数据5.GetValue("目录", Nothing)
        If arr5 IsNot Nothing Then
            For Each a As String In arr5
                J5.Items.Add(a)
            Next
        End If
        Dim 数据6 As New 数据文件("J66.dat", True)
        Dim arr6 As List(Of String) = 数据6.GetValue("目录", Nothing)
        If arr6 IsNot Nothing Then
            For Each a As String In arr6
                J6.Items.Add(a)
            Next
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(Val(HH.Text))
    End Sub
End Class
