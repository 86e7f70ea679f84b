''' <summary>
''' 锚固参考：只显示参考图，没有要读的输入。
''' </summary>
Public Class 人防锚固

    ''' <summary>
    ''' Only closes the window; no result value is set here.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
