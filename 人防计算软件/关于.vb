Public NotInheritable Class 关于

    Private Sub 关于_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '得到此程序集的标题
        ' 将程序集版本设置为版本标签。
        '得到此程序集的程度名称
        '得到此程序集的版本号
        '得到此程序集的版权信息
        '得到此程序集的公司名称
        ' 将程序集信息的公司设置为公司标签。
        Dim ApplicationTitle As String
        ' An empty Title falls back to the assembly name, with any text after its last dot
        ' removed.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("关于 {0}", ApplicationTitle)
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.版本号.Text = String.Format("版本 {0}", My.Application.Info.Version.ToString)
        Me.版权.Text = My.Application.Info.Copyright
        Me.技术支持.Text = My.Application.Info.CompanyName

    End Sub

    ''' <summary>
    ''' Close ends this dialog only.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
