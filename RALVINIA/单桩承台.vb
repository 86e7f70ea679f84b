' Builds X, Y and horizontal bar rows for a single-pile cap from form dimensions, cover settings
' and bar specs, appends them to Acad.arrL, then has Acad.写入料表 write them.
Imports CAD

Public Class 单桩承台
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim 保护层() As String = 计算设置.保护层.Text.Split("+")
        Dim 上下保护层() As String = 计算设置.上下保护层.Text.Split("+")
        Dim X钢筋() As String = Acad.钢筋数组(XJ.Text)
        Dim Y钢筋() As String = Acad.钢筋数组(YJ.Text)
        Dim H钢筋() As String = Acad.钢筋数组(HJ.Text)
        ' E.g. YL 1000, covers 50+50, spacing 100: 900/100+1 = 10 bars; the Integer assignment
        ' rounds any fraction.
        Dim Y数量 As Integer = (Val(YL.MText) - 保护层(0) - 保护层(1)) / X钢筋(3) + 1
        Dim X数量 As Integer = (Val(XL.MText) - 保护层(0) - 保护层(1)) / Y钢筋(3) + 1
        ' Minus one leaves out bars at both ends of the height.
        Dim H数量 As Integer = (Val(HL.MText) - 上下保护层(1) - Val(H1.MText)) / H钢筋(3) - 1
        Dim X长 As Integer = Val(XL.MText) - 保护层(0) - 保护层(1)
        Dim H长 As Integer = Val(HL.MText) - Val(H1.MText) - 上下保护层(1)
        Dim Y长 As Integer = Val(YL.MText) - 保护层(0) - 保护层(1)
        Dim H1长 As Integer = Val(HL.MText) - Val(H1.MText) - 上下保护层(1) - 2 * Y钢筋(2) - 10
        Dim X起始标注 As Integer = 0
        Dim Y起始标注 As Integer = 0
        ' Checked shifts the start mark inward by twice element 2 plus 5; unchecked shifts it
        ' outward.
        If SPJZN.Checked = True Then
            X起始标注 = X长 - 2 * Y钢筋(2) - 5
        Else
            X起始标注 = X长 + 2 * Y钢筋(2) + 5
        End If
        If SPJZN.Checked = True Then
            Y起始标注 = Y长 - 2 * Y钢筋(2) - 5
        Else
            Y起始标注 = Y长 + 2 * Y钢筋(2) + 5
        End If
        ' Only this first row carries name and count; quantities read as per-cap count times GJSL.
        Acad.arrL.Add(New String() {GJMC.Text + "<" + GJSL.Text + ">件", "4203", X长.ToString + ";" + H长.ToString, X钢筋(1) + X钢筋(2), Y数量.ToString + "*" + GJSL.Text, "X向筋" + "," + "@" + X钢筋(3), ""})
        Acad.arrL.Add(New String() {"", "4203", Y长.ToString + ";" + H1长.ToString, Y钢筋(1) + Y钢筋(2), X数量.ToString + "*" + GJSL.Text, "Y向筋" + "," + "@" + Y钢筋(3), ""})
        Acad.arrL.Add(New String() {"", "4203", X起始标注.ToString + ";" + Y起始标注.ToString, H钢筋(1) + H钢筋(2), H数量.ToString + "*" + GJSL.Text, "水平筋" + "," + "@" + H钢筋(3), ""})
        Acad.写入料表()
    End Sub
End Class
