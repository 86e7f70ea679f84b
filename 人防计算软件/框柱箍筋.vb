''' <summary>
''' Computes stirrup counts for a frame column when Button1 is clicked, reading storey height, beam
''' depth, column long side, a zone divisor and two spacings. It fills the bottom and top dense-zone
''' counts first, then derives the middle and total counts from those boxes.
''' </summary>
Public Class 框柱箍筋

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Integer assignment rounds to nearest, so (3000-800)/3/100+1 = 8.33 gives 8. An empty or
        ' zero spacing would make it throw OverflowException, so it is refused first.
        If Val(加密规范.Text) = 0 Or Val(加密区间距.Text) = 0 Or Val(非加密区间距.Text) = 0 Then
            MsgBox("加密规范和间距不能为空或零", MsgBoxStyle.OkOnly, "友情提示!!!")
            Exit Sub
        End If
        Dim a1 As Integer = (Val(层高.Text) - Val(梁高.Text)) / Val(加密规范.Text) / Val(加密区间距.Text) + 1
        Dim a2 As Integer = Val(柱长边.Text) / Val(加密区间距.Text) + 1
        Dim a3, a4, a5, a6 As Integer
        ' The column-side count a2 only enters the maximum when a1 ≤ a2, and the result is never
        ' below 6; with a1 = 8 and a2 = 6 it gives 8.
        If a1 > a2 Then
            下加密个数.Text = New Integer() {a1, 6}.Max()
        Else
            下加密个数.Text = New Integer() {a1, a2, 6}.Max()
        End If
        a3 = (Val(层高.Text) - Val(梁高.Text)) / 6 / Val(加密区间距.Text) + Val(梁高.Text) / Val(加密区间距.Text)
        a4 = Val(柱长边.Text) / Val(加密区间距.Text) + Val(梁高.Text) / Val(加密区间距.Text)
        a5 = 5 + Val(梁高.Text) / Val(加密区间距.Text)
        ' With zero beam depth, one is added to each candidate.
        If Val(梁高.Text) = 0 Then
            上加密个数.Text = New Integer() {a4 + 1, a3 + 1, a5 + 1}.Max()
        Else
            上加密个数.Text = New Integer() {a4, a3, a5}.Max()
        End If
        ' The middle count is the height left after both dense spans, divided by the normal
        ' spacing, minus one.
        a6 = (Val(层高.Text) - (Val(上加密个数.Text) - 1) * Val(加密区间距.Text) - (Val(下加密个数.Text) - 1) * Val(加密区间距.Text)) / Val(非加密区间距.Text) - 1
        中部.Text = a6
        Dim a7, a8 As Integer
        a7 = Val(上加密个数.Text) + Val(中部.Text) + Val(下加密个数.Text)
        a8 = (Val(层高.Text) - 100) / Val(加密区间距.Text) + 1
        ' The total is capped at (height − 100) / dense spacing + 1.
        If a7 > a8 Then
            箍筋总数.Text = a8
        Else
            箍筋总数.Text = a7
        End If
    End Sub

End Class
