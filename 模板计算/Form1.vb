''' <summary>模板计算的主窗口：构件类型、名称（带 "+" 时逐个编号）和 d，两种布置方式。</summary>
Public Class Form1

    ''' <summary>
    ''' Places outlines picked point by point until the user cancels.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        圈布()
    End Sub

    ''' <summary>
    ''' Places rectangles from two opposite corners until the user cancels.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        对布构件()
    End Sub

End Class
