''' <summary>简图上的输入框：MText 即其文字；isVertical 标明竖排的框。</summary>
Public Class MTextBox
    Inherits System.Windows.Forms.TextBox

    Public Property isVertical As Boolean

    ''' <summary>
    ''' Only another name for Text, so setting either one gives the same value.
    ''' </summary>
    Public Property MText As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property
End Class
