Imports 新料表

''' <summary>
''' Fixed-size top-most launcher. Each item opens its form's default instance modally, blocking this
''' window until closed.
''' </summary>
Public Class 基础构件
    Private Sub 计算部位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 计算设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' 计算设置 is shown through its default instance. A form shown with ShowDialog is hidden on close,
    ''' not disposed, so later clicks reopen the same instance with whatever values it last held.
    ''' </summary>
    Private Sub 计算设置ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算设置ToolStripMenuItem.Click
        计算设置.ShowDialog()
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the other items. Control returns here only after 矩形承台
    ''' closes, so the menu cannot stack two dialogs at once.
    ''' </summary>
    Private Sub 矩形承台ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 矩形承台ToolStripMenuItem.Click
        矩形承台.ShowDialog()
    End Sub

    Private Sub 单桩承台ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 单桩承台ToolStripMenuItem.Click
        单桩承台.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs when the form loads, before any menu item can be clicked, so every dialog opened later
    ''' finds the list already prepared.
    ''' </summary>
    Private Sub 基础构件_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        料表.SetNew()
    End Sub

    Private Sub 两桩承台ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 两桩承台ToolStripMenuItem.Click
        两桩承台.ShowDialog()
    End Sub

    ''' <summary>
    ''' The form opened here is 矩形直边柱墩. Its slanted-edge counterpart is opened from
    ''' 矩形斜边ToolStripMenuItem1.
    ''' </summary>
    Private Sub 矩形直边柱墩ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 矩形直边柱墩ToolStripMenuItem.Click
        矩形直边柱墩.ShowDialog()
    End Sub

    ''' <summary>
    ''' The item named 矩形 opens 矩形直边基坑, so the item name alone does not identify the form.
    ''' </summary>
    Private Sub 矩形ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 矩形ToolStripMenuItem.Click
        矩形直边基坑.ShowDialog()
    End Sub

    Private Sub 关于软件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于软件ToolStripMenuItem.Click
        关于.ShowDialog()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        ' Every dialog opened from this window is modal and has already returned, so closing here
        ' never leaves one of them mid-edit.
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler and the one below share the base name 矩形斜边. The suffix 1 on the next one
    ''' separates the 柱墩 item from this 基坑 item.
    ''' </summary>
    Private Sub 矩形斜边ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 矩形斜边ToolStripMenuItem.Click
        矩形斜边基坑.ShowDialog()
    End Sub

    Private Sub 矩形斜边ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 矩形斜边ToolStripMenuItem1.Click
        矩形斜边柱墩.ShowDialog()
    End Sub
End Class
