' Connects to CAD and stops if that fails, then minimizes the form while it picks text,
' fence-selects, measures, takes a point and draws a line, polyline and layer. It then restores
' the form, shows the five rebar fields and gets an anchorage length. Next it stores TextBox1 in
' 设置 under the form caption and reads it back. Finally it queues two rows in arrL before 写入料表
' writes them.
Imports CAD.Acad
Public Class 收头柱

    Private Sub 操作CAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The CAD calls below need this connection.
        If Not 连接CAD() Then
            Exit Sub
        End If
        Me.WindowState = FormWindowState.Minimized   '窗体最小化  
        '---------------------求钢筋的根数，级别，直径，间距1，间距2-----------------   
        Dim 拾取 As String = 拾取文字("", 0)
        Dim 栏选 As String()
        栏选 = 栏选文字(0)
        Dim 逐一量取 As Integer() = CAD.Acad.逐一量取("", True)
        Dim 连续量取 As Integer() = CAD.Acad.连续量取("", True)
        Dim 坐标 As Double() = 获取坐标("选取坐标点")
        标注文字("文字", 300, 0)
        Dim 点1(2) As Double
        点1(0) = 100
        点1(1) = 100
        点1(2) = 0
        Dim 点2(2) As Double
        点2(0) = 10000
        点2(1) = 10000
        点2(2) = 0
        画直线(点1, 点2, 2)
        ' The six values are three x,y vertices: (0,0), (1000,1000) and (2000,0).
        Dim pointsa(5) As Double        '坐标数组  此处放入数据
        pointsa(0) = 0  '  x
        pointsa(1) = 0      'y
        pointsa(2) = 1000  '下一个点的x
        pointsa(3) = 1000       '下一个点的y
        pointsa(4) = 2000  '下一个点的x
        pointsa(5) = 0    '下一个点的y
        画多段线(pointsa, 30, 1)
        创建图层("", 1)
        窗体小化()
        Me.WindowState = FormWindowState.Normal    '窗体还原 
        Dim 钢筋数组 As String() = CAD.Acad.钢筋数组("")
        ' The array must hold at least five entries, read as count, grade, diameter, spacing 1 and
        ' spacing 2.
        MessageBox.Show("根数 " + 钢筋数组(0) + " 级别 " + 钢筋数组(1) + " 直径 " + 钢筋数组(2) + " 间距1 " + 钢筋数组(3) + " 间距2 " + 钢筋数组(4))
        '-------------锚固长度---------------------------
        Dim 锚固长度 As Integer = CAD.Acad.锚固长度("2C25", "3", "C30")
        '==============================保存窗体数据========================================================================
        设置(0) = Me.TextBox1.Text
        保存设置(Me.Text)
        取出设置(Me.Text)
        ' Because loading follows saving, TextBox1 gets back the value just stored under the key
        ' Me.Text.
        Me.TextBox1.Text = 设置(0)

        arrL.Add(New String() {"KL1", "10101", "300;6000;500", "C20", "4*2", "面筋", ""})
        arrL.Add(New String() {"", "4202", "200;600", "C10", "20", "@100/200", ""})
        写入料表()
        Dim s As String = ""
        Dim len As Integer = s.Length()
        Dim m As Integer = 0
        Dim 单个字符 As String = ""
        Dim 字符 As String = ""
        ' Mid is 1-based, so m runs from 1 to the length.
        For m = 1 To len
            单个字符 = Mid(s, m, 1)   '待求的某一个字符
            If IsNumeric(单个字符) Then
                字符 += 单个字符   '只收集数字
            End If
        Next
    End Sub

End Class
