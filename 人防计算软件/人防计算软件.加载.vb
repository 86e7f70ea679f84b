' When the form loads, it shows GetTime's result in Label5 and then starts Timer1.
Partial Public Class 人防计算软件
    Inherits System.Windows.Forms.Form

    Private Sub 人防计算软件_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label5.Text = GetTime()
        Me.Timer1.Start()
    End Sub
End Class
