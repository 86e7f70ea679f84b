''' <summary>
''' A modal dialog whose OK and Cancel buttons each set DialogResult before closing, so the caller
''' of ShowDialog can tell them apart; Button5 opens 暗柱箍筋 as a nested modal dialog.
''' </summary>
Public Class 设置

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Blocks this dialog until 暗柱箍筋 closes; that dialog's result is not read here.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        暗柱箍筋.ShowDialog()
    End Sub

End Class
