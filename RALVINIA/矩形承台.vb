' Computes the bottom reinforcement rows for a rectangular pile cap and appends them to the shared
' list Acad.arrL, which Acad.写入料表 then writes out as a bar schedule. The CAD button fills the
' inputs by measuring both sides and picking three texts in the drawing. Button1 combines those
' inputs with the global settings form 计算设置 (cover, hook formula, overlap switch) to build the
' rows. Each row is a seven-field string array: label, shape code, segment lengths, bar spec,
' count times cap quantity, description and an empty field.
Imports 新料表
Imports CAD

Public Class 矩形承台

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cs As String, cs1() As String, X直径() As String, Y直径() As String, MGJ As String, MGJ2 As String
        cs = 计算设置.保护层.Text
        ' Cover text must be two numbers joined by "+", and both are subtracted from the side
        ' length; text with no "+" fails at cs1(1).
        cs1 = cs.Split("+")
        X直径 = Acad.钢筋数组(XJ.Text)
        Y直径 = Acad.钢筋数组(YJ.Text)
        MGJ = 计算设置.弯钩.Text
        ' The hook formula gets element 2 of the bar array in place of d or D and is then
        ' evaluated. A result of 0 gives straight shape 10000, a positive result gives shape 10202
        ' with a hook at each end, and a negative result adds no row for that direction.
        MGJ = MGJ.Replace("d", X直径(2)) : MGJ = MGJ.Replace("D", X直径(2))
        MGJ = NumEval.Eval(MGJ)
        Dim X弯钩 As Integer = Val(MGJ)
        MGJ2 = 计算设置.弯钩.Text
        MGJ2 = MGJ2.Replace("d", Y直径(2)) : MGJ2 = MGJ2.Replace("D", Y直径(2))
        MGJ2 = NumEval.Eval(MGJ2)
        Dim Y弯钩 As Integer = Val(MGJ2)
        ' Counts use the opposite side, so X bars are spread along YL. For example, YL 2100, cover
        ' 50+50 and element 3 equal to 200 give 2000/200+1 = 11 bars; the Integer assignment
        ' rounds any fraction.
        Dim 长根X通1 As Integer = (Val(YL.MText) - cs1(0) - cs1(1)) / X直径(3) + 1
        Dim 长根X通2 As Integer = 2
        ' With the same numbers, overlap mode gives 2 full-length bars plus 9 shorter ones, which
        ' is still 11 in total.
        Dim 长根X通3 As Integer = (Val(YL.MText) - cs1(0) - cs1(1)) / X直径(3) - 1
        Dim 长根Y通1 As Integer = (Val(XL.MText) - cs1(0) - cs1(1)) / Y直径(3) + 1
        Dim 长根Y通2 As Integer = 2
        Dim 长根Y通3 As Integer = (Val(XL.MText) - cs1(0) - cs1(1)) / Y直径(3) - 1
        Dim 长度Y通1 As Integer = Val(XL.MText) - cs1(0) - cs1(1)
        ' The shorter bars are 0.9 of the whole side with no cover deducted, so XL 3000 gives 2700
        ' against 2900 for a full bar.
        Dim 长度Y筋3 As Integer = Val(XL.MText) * 0.9
        Dim 长度X通1 As Integer = Val(YL.MText) - cs1(0) - cs1(1)
        Dim 长度X通3 As Integer = Val(YL.MText) * 0.9
        If 计算设置.SF.Text = "是" Then '重叠
            ' Shortened bars are used only when the side giving the bar's length is at least 2500;
            ' below that, the single full-count row in the Else branch is used.
            If 计算设置.SF.Text = "是" And Val(XL.MText) >= 2500 Then
                If MGJ = 0 Then
                    ' Only X-direction rows carry the cap name and quantity label, so the Y rows
                    ' that follow have an empty first field.
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10000", 长度Y通1 & ";", X直径(1) + X直径(2), 长根X通2 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
                If MGJ = 0 Then
                    Acad.arrL.Add({"", "10000", 长度Y筋3 & ";", X直径(1) + X直径(2), 长根X通3 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
                If MGJ > 0 Then
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10202", X弯钩 & ";" & 长度Y通1 & ";" & X弯钩, X直径(1) + X直径(2), 长根X通2 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
                If MGJ > 0 Then
                    Acad.arrL.Add({"", "10202", X弯钩 & ";" & 长度Y筋3 & ";" & X弯钩, X直径(1) + X直径(2), 长根X通3 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
            Else
                If MGJ = 0 Then
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10000", 长度Y通1 & ";", X直径(1) + X直径(2), 长根X通1 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
                If MGJ > 0 Then
                    Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10202", X弯钩 & ";" & 长度Y通1 & ";" & X弯钩, X直径(1) + X直径(2), 长根X通1 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
                End If
            End If
            If 计算设置.SF.Text = "是" And Val(YL.MText) >= 2500 Then
                If MGJ2 = 0 Then
                    Acad.arrL.Add({"", "10000", 长度X通1 & ";", Y直径(1) + Y直径(2), 长根Y通2 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
                If MGJ2 = 0 Then
                    Acad.arrL.Add({"", "10000", 长度X通3 & ";", Y直径(1) + Y直径(2), 长根Y通3 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
                If MGJ2 > 0 Then
                    Acad.arrL.Add({"", "10202", Y弯钩 & ";" & 长度X通1 & ";" & Y弯钩, Y直径(1) + Y直径(2), 长根Y通2 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
                If MGJ2 > 0 Then
                    Acad.arrL.Add({"", "10202", Y弯钩 & ";" & 长度X通3 & ";" & Y弯钩, Y直径(1) + Y直径(2), 长根Y通3 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
            Else
                If MGJ2 = 0 Then
                    Acad.arrL.Add({"", "10000", 长度X通1 & ";", Y直径(1) + Y直径(2), 长根Y通1 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
                If MGJ2 > 0 Then
                    Acad.arrL.Add({"", "10202", Y弯钩 & ";" & 长度X通1 & ";" & Y弯钩, Y直径(1) + Y直径(2), 长根Y通1 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
                End If
            End If
        ElseIf 计算设置.SF.Text = "否" Then '不重叠
            If MGJ = 0 Then
                Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10000", 长度Y通1 & ";", X直径(1) + X直径(2), 长根X通1 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
            End If
            If MGJ > 0 Then
                Acad.arrL.Add({GJMC.Text & "<" & GJSL.Text & ">件", "10202", X弯钩 & ";" & 长度Y通1 & ";" & X弯钩, X直径(1) + X直径(2), 长根X通1 & "*" & GJSL.Text, "X向底筋,@" & X直径(3), ""})
            End If
            If MGJ2 = 0 Then
                Acad.arrL.Add({"", "10000", 长度X通1 & ";", Y直径(1) + Y直径(2), 长根Y通1 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
            End If
            If MGJ2 > 0 Then
                Acad.arrL.Add({"", "10202", Y弯钩 & ";" & 长度X通1 & ";" & Y弯钩, Y直径(1) + Y直径(2), 长根Y通1 & "*" & GJSL.Text, "Y向底筋,@" & Y直径(3), ""})
            End If
        Else
        End If
        ' This runs whatever SF holds, even when it is neither 是 nor 否 and no row was added.
        Acad.写入料表()
    End Sub

    Private Sub CAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAD.Click
        If Acad.连接CAD = False Then Exit Sub
        Dim B承台名称, XJ1, YJ1 As String
        Dim x() As Integer
        Dim Y() As Integer

        Me.WindowState = FormWindowState.Minimized

        ' Pick order sets the meaning: the first measurement is the X side and the second the Y
        ' side, followed by texts for the name, the X bar and the Y bar.
        x = Acad.逐一量取("", True)
        XL.MText = x(0)
        Y = Acad.逐一量取("", True)
        YL.MText = Y(0)
        B承台名称 = Acad.拾取文字("", 3)
        GJMC.Text = B承台名称
        XJ1 = Acad.拾取文字("", 3)
        XJ.Text = XJ1
        YJ1 = Acad.拾取文字("", 3)
        YJ.Text = YJ1
        Acad.窗体小化()
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
