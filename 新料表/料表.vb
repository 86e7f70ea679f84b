Imports System.IO

''' <summary>计算所填的料表：程序所在文件夹中的 料表.txt，每行一行料，七个字段以制表符分隔。</summary>
Public Class 料表
    ''' <summary>
    ''' Resolved against the application base directory on each read, so it does not depend on the
    ''' current working directory.
    ''' </summary>
    Public Shared ReadOnly Property 文件 As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "料表.txt")
        End Get
    End Property

    ''' <summary>开始一张新的空料表。</summary>
    Public Shared Sub SetNew()
        ' Overwrites any earlier rows, or creates the file if it is missing.
        File.WriteAllText(文件, "")
    End Sub

    Public Shared Sub 添加(行 As String())
        ' Appends one tab-joined row. The file is created if it does not exist.
        File.AppendAllText(文件, String.Join(ControlChars.Tab, 行) & Environment.NewLine)
    End Sub
End Class
