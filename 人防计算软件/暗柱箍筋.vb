''' <summary>
''' Computes, when Button7 is clicked, how many bars fit along one storey height, using the
''' diameter, spacings and offsets typed into the form. Each intermediate result is written back
''' into a text box and later reread with Val, so the lap-zone count must be set before the non-lap
''' count, and both before the total. RadioButton1 uses the code spacing for the lap zone and
''' RadioButton2 uses the custom spacing.
''' </summary>
Public Class 暗柱箍筋

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim g As String
        ' Code spacing is five times the diameter, capped at 100: diameter 16 gives 80, and
        ' diameter 25 gives 125, so 100.
        Dim guifan As Integer = 5 * Val(钢筋直径.Text) '规范

        If guifan > 100 Then '间距大于100的话 规范间距就为100
            规范间距.Text = 100
        Else
            规范间距.Text = guifan
        End If

        ' An empty custom spacing defaults to 100; otherwise the box is rewritten with its value
        ' rounded to a whole number.
        Dim a1 As Integer = Val(自定义.Text)
        If 自定义.Text = "" Then
            自定义.Text = 100
        Else
            自定义.Text = a1
        End If
        ' A zero spacing or diameter would make the Integer counts below throw OverflowException.
        If Val(规范间距.Text) = 0 Or Val(自定义.Text) = 0 Or Val(非搭接区间距.Text) = 0 Then
            MsgBox("钢筋直径和间距不能为空或零", MsgBoxStyle.OkOnly, "友情提示!!!")
            Exit Sub
        End If
        Dim dajie As Integer '搭接长度
        dajie = Val(钢筋直径.Text) * Val(系数.Text) * Val(锚固.Text)
        搭接长度.Text = dajie
        Dim guige As String
        guige = Val(规范间距.Text)
        ' Integer assignment rounds the quotient: lap 700 at spacing 100 gives 7 per side, so 14
        ' lap-zone bars.
        Dim g1 As Integer = dajie / guige
        Dim g2 As Integer = dajie / guige

        ' If neither radio button is checked, the lap-zone box keeps its previous text.
        If RadioButton1.Checked = True Then
            搭接区个数.Text = g1 + g2
        End If
        g = 自定义.Text
        Dim h1 As Integer = dajie / g
        Dim h2 As Integer = dajie / g
        If RadioButton2.Checked = True Then
            搭接区个数.Text = h1 + h2
        End If

        Dim f1, f2, f3, t As Integer
        ' The length left for non-lap bars is storey height minus 100, the lap zone beyond its two
        ' end bars, the stagger distance and the low-stub height.
        f1 = (Val(楼高.Text) - 100 - (Val(搭接区个数.Text) - 2) * Val(规范间距.Text) - Val(错开距离.Text) - Val(低桩距地高度.Text)) / Val(非搭接区间距.Text)
        f2 = (Val(楼高.Text) - 100 - (Val(搭接区个数.Text) - 2) * Val(自定义.Text) - Val(错开距离.Text) - Val(低桩距地高度.Text)) / Val(非搭接区间距.Text)

        t = (Val(错开距离.Text) / Val(非搭接区间距.Text) - 1)
        f3 = Val(低桩距地高度.Text) / Val(非搭接区间距.Text)

        Dim zl, zh, zh1 As Integer
        '非搭接区个数
        zh = f1 + t + f3
        If RadioButton1.Checked = True Then
            非搭接区个数.Text = zh + 1
        End If

        zh1 = f2 + t + f3
        If RadioButton2.Checked = True Then
            非搭接区个数.Text = zh1 + 1
        End If

        zl = Val(非搭接区个数.Text) + Val(搭接区个数.Text) + Val(附加个数.Text)
        Dim gjz As Integer
        ' The total is capped at the count for code spacing over the whole height.
        gjz = (Val(楼高.Text) - 100) / Val(规范间距.Text) + 1
        If zl > gjz Then
            GJSL.Text = gjz
        Else
            GJSL.Text = zl
        End If

        Dim a2, a3 As Integer

        a2 = (Val(楼高.Text) - 100) / Val(自定义.Text) + 1
        a3 = (Val(楼高.Text) - 100) / Val(规范间距.Text) + 1

        ' With a uniform spacing the count is height/spacing + 1; the code-spacing check runs
        ' last, so it wins if both spacings match.
        If Val(非搭接区间距.Text) = Val(自定义.Text) Then
            GJSL.Text = a2
        End If
        If Val(非搭接区间距.Text) = Val(规范间距.Text) Then
            GJSL.Text = a3
        End If

    End Sub
End Class
