Imports System.ComponentModel

''' <summary>窗体上的简图数据集合，由设计器填入。</summary>
Public Class 简图库
    Inherits Component

    ''' <summary>
    ''' Created once with the component and never reassigned. Entries are added to this list in
    ''' place.
    ''' </summary>
    Public ReadOnly Property 项 As New List(Of 简图数据)

    ''' <summary>
    ''' Joins the container, so it is disposed with the form's other components.
    ''' </summary>
    Public Sub New(容器 As IContainer)
        容器.Add(Me)
    End Sub
End Class

Public Class 简图数据
    Public Property 数据 As String
End Class
