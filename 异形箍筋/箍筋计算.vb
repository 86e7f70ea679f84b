''' <summary>
''' Reads section and rebar parameters, derives stirrup dimensions, and appends two stirrup rows to
''' the shared CAD.Acad.arrL list before calling 写入料表. Button1 fills six input boxes by picking
''' texts in CAD. Button2 only shows the derived BC, HC and XC values. Button3 repeats the same
''' arithmetic from its own inputs and then writes the rows, so it does not depend on Button2 having
''' run. Button4 clears the boxes. 形式 index 0 derives both legs, and index 1 fixes HC at 0.
''' </summary>
Public Class 箍筋计算

    '拾取参数
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If the CAD connection fails, nothing on the form changes. Otherwise the form is
        ' minimized so the drawing can be reached while picking.
        If CAD.Acad.连接CAD = False Then
            Exit Sub
        End If
        Me.WindowState = FormWindowState.Minimized

        ' The six picks run in this fixed order, so the texts must be clicked in the order JMCC,
        ' JJ, BJ, HJ, WG, NG.
        Me.JMCC.Text = CAD.Acad.拾取文字("", 3)
        Me.JJ.Text = CAD.Acad.拾取文字("", 3)
        Me.BJ.Text = CAD.Acad.拾取文字("", 3)
        Me.HJ.Text = CAD.Acad.拾取文字("", 3)
        Me.WG.Text = CAD.Acad.拾取文字("", 3)
        Me.NG.Text = CAD.Acad.拾取文字("", 3)

        CAD.Acad.窗体小化()
        Me.WindowState = FormWindowState.Normal


    End Sub

    '计算箍筋长宽
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Any other 形式 index, including -1 when nothing is selected, makes the click do nothing.
        If Me.形式.SelectedIndex = 0 Then
            Dim jjArr As String() = CAD.Acad.钢筋数组(Me.JJ.Text)
            Dim bjArr As String() = CAD.Acad.钢筋数组(Me.BJ.Text)
            Dim hjArr As String() = CAD.Acad.钢筋数组(Me.HJ.Text)
            Dim wgArr As String() = CAD.Acad.钢筋数组(Me.WG.Text)
            Dim ngArr As String() = CAD.Acad.钢筋数组(Me.NG.Text)
            ' TGS must hold two parts joined by "+" and JMCC two parts joined by "*". If a part is
            ' missing, index 1 is out of range and the click throws. The string elements become
            ' numbers implicitly inside the arithmetic.
            Dim tgsArr As String() = Me.TGS.Text.Split("+")
            Dim jmccArr() As String = Me.JMCC.Text.Split("*")

            ' Val yields 0 for blank or non-numeric text, so an empty 保护层 computes as 0 rather
            ' than failing.
            Dim BH As Integer = Val(Me.保护层.Text)

            ' The formula takes what is left of jmccArr(0) after subtracting 2*BH, 2*jjArr(2),
            ' bjArr(0)*bjArr(2) and 2*wgArr(2). It divides that by bjArr(0)+1, multiplies by
            ' tgsArr(0)-1, then adds tgsArr(0)*bjArr(2) and 2*ngArr(2). Example: 600, BH 25, jj
            ' 25, bj 3 and 25, wg 10, tgs 2, ng 8 gives (405/4+50+16)/10 = 16.725, which the
            ' Integer assignment rounds to 17.
            Dim bwjgs As Integer = ((jmccArr(0) - BH * 2 - 2 * jjArr(2) - bjArr(0) * bjArr(2) - 2 * wgArr(2)) / (bjArr(0) + 1) * (tgsArr(0) - 1) + tgsArr(0) * bjArr(2) + 2 * ngArr(2)) / 10
            ' Rounding the tenth and multiplying back snaps the result to a multiple of 10, so 17
            ' becomes 170. VB rounds exact halves to even, so 16.5 gives 160, not 170.
            Dim bHC As Integer = bwjgs * 10
            Me.BC.Text = bHC
            ' This is the same formula applied to jmccArr(1), with hjArr and tgsArr(1) in place of
            ' bjArr and tgsArr(0).
            Dim hwjgs As Integer = ((jmccArr(1) - BH * 2 - 2 * jjArr(2) - hjArr(0) * hjArr(2) - 2 * wgArr(2)) / (hjArr(0) + 1) * (tgsArr(1) - 1) + tgsArr(1) * hjArr(2) + 2 * ngArr(2)) / 10
            Dim hHC As Integer = hwjgs * 10
            Me.HC.Text = hHC
            ' BD is half of what remains of the dimension after removing 2*BH and the derived
            ' value: (600-50-170)/2 = 190.
            Dim BD As Integer = (jmccArr(0) - 2 * BH - bHC) / 2
            Dim HD As Integer = (jmccArr(1) - 2 * BH - hHC) / 2

            ' XC is the hypotenuse of BD and HD, snapped to 10 in the same way. With BD = HD = 190
            ' the root is 268.7, the tenth 26.87 rounds to 27, and XC is 270.
            Dim xbjgs As Integer = Math.Sqrt((BD * BD + HD * HD)) / 10
            Dim xHC As Integer = xbjgs * 10
            Me.XC.Text = xHC

        End If

        If Me.形式.SelectedIndex = 1 Then
            Dim jjArr As String() = CAD.Acad.钢筋数组(Me.JJ.Text)
            Dim bjArr As String() = CAD.Acad.钢筋数组(Me.BJ.Text)
            Dim hjArr As String() = CAD.Acad.钢筋数组(Me.HJ.Text)
            Dim wgArr As String() = CAD.Acad.钢筋数组(Me.WG.Text)
            Dim ngArr As String() = CAD.Acad.钢筋数组(Me.NG.Text)
            Dim tgsArr As String() = Me.TGS.Text.Split("+")
            Dim jmccArr() As String = Me.JMCC.Text.Split("*")

            Dim BH As Integer = Val(Me.保护层.Text)

            Dim bwjgs As Integer = ((jmccArr(0) - BH * 2 - 2 * jjArr(2) - bjArr(0) * bjArr(2) - 2 * wgArr(2)) / (bjArr(0) + 1) * (tgsArr(0) - 1) + tgsArr(0) * bjArr(2) + 2 * ngArr(2)) / 10
            Dim bHC As Integer = bwjgs * 10
            Me.BC.Text = bHC
            ' In this form HJ and tgsArr(1) are parsed but not used. With HC at 0, HD is half of
            ' jmccArr(1) minus 2*BH.
            Dim hHC As Integer = 0
            Me.HC.Text = hHC
            Dim BD As Integer = (jmccArr(0) - 2 * BH - bHC) / 2
            Dim HD As Integer = (jmccArr(1) - 2 * BH - hHC) / 2

            Dim xbjgs As Integer = Math.Sqrt((BD * BD + HD * HD)) / 10
            Dim xHC As Integer = xbjgs * 10
            Me.XC.Text = xHC

        End If

    End Sub

    '写入料表
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Me.形式.SelectedIndex = 0 Then

            Dim jjArr As String() = CAD.Acad.钢筋数组(Me.JJ.Text)
            Dim bjArr As String() = CAD.Acad.钢筋数组(Me.BJ.Text)
            Dim hjArr As String() = CAD.Acad.钢筋数组(Me.HJ.Text)
            Dim wgArr As String() = CAD.Acad.钢筋数组(Me.WG.Text)
            Dim ngArr As String() = CAD.Acad.钢筋数组(Me.NG.Text)
            Dim tgsArr As String() = Me.TGS.Text.Split("+")
            Dim jmccArr() As String = Me.JMCC.Text.Split("*")

            Dim BH As Integer = Val(Me.保护层.Text)
            ' A blank or non-numeric GJGS becomes 0 and is written into the fifth column of both
            ' rows.
            Dim gjgsNum As Integer = Val(Me.GJGS.Text)

            Dim bwjgs As Integer = ((jmccArr(0) - BH * 2 - 2 * jjArr(2) - bjArr(0) * bjArr(2) - 2 * wgArr(2)) / (bjArr(0) + 1) * (tgsArr(0) - 1) + tgsArr(0) * bjArr(2) + 2 * ngArr(2)) / 10
            Dim bHC As Integer = bwjgs * 10
            Me.BC.Text = bHC
            Dim hwjgs As Integer = ((jmccArr(1) - BH * 2 - 2 * jjArr(2) - hjArr(0) * hjArr(2) - 2 * wgArr(2)) / (hjArr(0) + 1) * (tgsArr(1) - 1) + tgsArr(1) * hjArr(2) + 2 * ngArr(2)) / 10
            Dim hHC As Integer = hwjgs * 10
            Me.HC.Text = hHC
            Dim BD As Integer = (jmccArr(0) - 2 * BH - bHC) / 2
            Dim HD As Integer = (jmccArr(1) - 2 * BH - hHC) / 2

            Dim xbjgs As Integer = Math.Sqrt((BD * BD + HD * HD)) / 10
            Dim xHC As Integer = xbjgs * 10
            Me.XC.Text = xHC

            ' WX and NX are the two JMCC dimensions minus 2*BH, and both rows carry them.
            Dim WX As Integer = jmccArr(0) - 2 * BH
            Dim NX As Integer = jmccArr(1) - 2 * BH

            Dim WG1 As String = ""
            ' wgArr(4) is appended after "/" only when it is non-empty; otherwise the label uses
            ' wgArr(3) alone. NG1 follows the same rule.
            If wgArr(4) = "" Then
                WG1 = wgArr(3)
            Else
                WG1 = wgArr(3) & "/" & wgArr(4)

            End If

            Dim NG1 As String = ""
            If ngArr(4) = "" Then
                NG1 = ngArr(3)
            Else
                NG1 = ngArr(3) & "/" & ngArr(4)

            End If
            ' Each row is a seven-element string array: blank, code, semicolon-joined dimensions,
            ' wgArr(1) joined to wgArr(2), GJGS value, label ending in "@" plus the suffix, and
            ' blank. The 外箍 row is the same in both 形式 modes.
            CAD.Acad.arrL.Add(New String() {"", "4203", WX & ";" & NX, wgArr(1) & wgArr(2), gjgsNum & "", "外箍,@" & WG1, ""})
            ' In mode 0 the inner row uses code 4210 with five dimensions in the order
            ' XC;HC;BC;WX;NX.
            CAD.Acad.arrL.Add(New String() {"", "4210", xHC & ";" & hHC & ";" & bHC & ";" & WX & ";" & NX, ngArr(1) & ngArr(2), gjgsNum & "", "內箍,@" & NG1, ""})

            ' Both rows are added before 写入料表 is called, so the call sees the pair together.
            CAD.Acad.写入料表()

        End If

        If Me.形式.SelectedIndex = 1 Then
            Dim jjArr As String() = CAD.Acad.钢筋数组(Me.JJ.Text)
            Dim bjArr As String() = CAD.Acad.钢筋数组(Me.BJ.Text)
            Dim hjArr As String() = CAD.Acad.钢筋数组(Me.HJ.Text)
            Dim wgArr As String() = CAD.Acad.钢筋数组(Me.WG.Text)
            Dim ngArr As String() = CAD.Acad.钢筋数组(Me.NG.Text)
            Dim tgsArr As String() = Me.TGS.Text.Split("+")
            Dim jmccArr() As String = Me.JMCC.Text.Split("*")

            Dim BH As Integer = Val(Me.保护层.Text)
            Dim gjgsNum As Integer = Val(Me.GJGS.Text)

            Dim bwjgs As Integer = ((jmccArr(0) - BH * 2 - 2 * jjArr(2) - bjArr(0) * bjArr(2) - 2 * wgArr(2)) / (bjArr(0) + 1) * (tgsArr(0) - 1) + tgsArr(0) * bjArr(2) + 2 * ngArr(2)) / 10
            Dim bHC As Integer = bwjgs * 10
            Me.BC.Text = bHC
            Dim hHC As Integer = 0
            Me.HC.Text = hHC
            Dim BD As Integer = (jmccArr(0) - 2 * BH - bHC) / 2
            Dim HD As Integer = (jmccArr(1) - 2 * BH - hHC) / 2

            Dim xbjgs As Integer = Math.Sqrt((BD * BD + HD * HD)) / 10
            Dim xHC As Integer = xbjgs * 10
            Me.XC.Text = xHC

            Dim WX As Integer = jmccArr(0) - 2 * BH
            Dim NX As Integer = jmccArr(1) - 2 * BH

            Dim WG1 As String = ""
            If wgArr(4) = "" Then
                WG1 = wgArr(3)
            Else
                WG1 = wgArr(3) & "/" & wgArr(4)

            End If

            Dim NG1 As String = ""
            If ngArr(4) = "" Then
                NG1 = ngArr(3)
            Else
                NG1 = ngArr(3) & "/" & ngArr(4)

            End If
            CAD.Acad.arrL.Add(New String() {"", "4203", WX & ";" & NX, wgArr(1) & wgArr(2), gjgsNum & "", "外箍,@" & WG1, ""})
            ' Mode 1 uses code 4211 and drops HC, leaving four dimensions XC;BC;WX;NX.
            CAD.Acad.arrL.Add(New String() {"", "4211", xHC & ";" & bHC & ";" & WX & ";" & NX, ngArr(1) & ngArr(2), gjgsNum & "", "內箍,@" & NG1, ""})

            CAD.Acad.写入料表()
        End If

    End Sub

    '清除文本
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This clears the nine input boxes and the three result boxes. The 形式 selection is kept.
        Me.JMCC.Text = ""
        Me.JJ.Text = ""
        Me.BJ.Text = ""
        Me.HJ.Text = ""
        Me.WG.Text = ""
        Me.NG.Text = ""
        Me.TGS.Text = ""
        Me.保护层.Text = ""
        Me.GJGS.Text = ""
        Me.BC.Text = ""
        Me.HC.Text = ""
        Me.XC.Text = ""
    End Sub
End Class
