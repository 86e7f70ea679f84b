''' <summary>
''' 主窗口：每个菜单项以模态方式打开其窗体的默认实例。
''' </summary>
Public Class 零星构件

    ''' <summary>
    ''' ShowDialog blocks this window until the opened form closes.
    ''' </summary>
    Private Sub 桩芯ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 桩芯ToolStripMenuItem.Click
        桩芯.ShowDialog()
    End Sub

    Private Sub 收头柱ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收头柱ToolStripMenuItem.Click
        收头柱.ShowDialog()
    End Sub

    ''' <summary>
    ''' Like the other items, this shows the form's default instance rather than a new one.
    ''' </summary>
    Private Sub 放坡独基AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 放坡独基AToolStripMenuItem.Click
        放坡独基A.ShowDialog()
    End Sub
End Class
