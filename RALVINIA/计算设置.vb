''' <summary>
''' 计算设置类
''' </summary>
''' <remarks></remarks>
Public Class 计算设置

    ''' <summary>
    ''' Ends the dialog as accepted, so a caller that opened the form with ShowDialog gets OK back
    ''' as its result.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ends the dialog as Cancel, so a caller of ShowDialog can tell it from an OK close and
        ' ignore the settings.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(sender As Object, e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub 面筋弯钩_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles 面筋弯钩.SelectedIndexChanged

    End Sub
End Class
