Imports System.IO

''' <summary>
''' 键值数据文件：004 的工程文件（*.RF）和 002 的钢筋规格历史（J1.dat 等）。
''' 每行一个键：字符串为 "S 键 值"，列表为 "L 键 项1 项2 …"，以制表符分隔。
''' </summary>
Public Class 数据文件
    ''' <summary>
    ''' Holds a String for each S line and a List(Of String) for each L line, and 保存 picks the line
    ''' kind from that type.
    ''' </summary>
    Private ReadOnly 数据 As New Dictionary(Of String, Object)

    ''' <summary>程序目录为 True 时路径在程序所在文件夹中，否则按给出的路径；文件存在时读入。</summary>
    Public Sub New(路径 As String, 程序目录 As Boolean)
        Dim 文件 As String = 完整路径(路径, 程序目录)
        ' A missing file leaves the table empty, so every GetValue returns its default.
        If Not File.Exists(文件) Then Exit Sub
        For Each 行 As String In File.ReadAllLines(文件)
            Dim 段() As String = 行.Split(ControlChars.Tab)
            ' Lines with fewer than two fields are skipped.
            If 段.Length < 2 Then Continue For
            ' Any first field other than L counts as a string when a value follows, and a repeated
            ' key keeps its last line.
            If 段(0) = "L" Then
                数据(段(1)) = 段.Skip(2).ToList()
            ElseIf 段.Length > 2 Then
                数据(段(1)) = 段(2)
            End If
        Next
    End Sub

    Private Shared Function 完整路径(路径 As String, 程序目录 As Boolean) As String
        If 程序目录 Then Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, 路径)
        Return 路径
    End Function

    Public Function GetValue(键 As String, 缺省 As Object) As Object
        ' Values come back as stored: a string, or the list itself for an L line.
        If 数据.ContainsKey(键) Then Return 数据(键)
        Return 缺省
    End Function

    Public Sub SetValue(键 As String, 值 As Object)
        数据(键) = 值
    End Sub

    Public Sub 保存(路径 As String, 程序目录 As Boolean)
        Dim 行 As New List(Of String)
        For Each 项 As KeyValuePair(Of String, Object) In 数据
            If TypeOf 项.Value Is List(Of String) Then
                行.Add(String.Join(ControlChars.Tab, {"L", 项.Key}.Concat(CType(项.Value, List(Of String)))))
            Else
                行.Add("S" & ControlChars.Tab & 项.Key & ControlChars.Tab & CStr(项.Value))
            End If
        Next
        ' Overwrites the whole file with one line per key in the table.
        File.WriteAllLines(完整路径(路径, 程序目录), 行)
    End Sub
End Class
