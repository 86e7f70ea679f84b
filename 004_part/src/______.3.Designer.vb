Partial Class 人防计算软件
    Inherits System.Windows.Forms.Form

End Class
