Imports System.IO

''' <summary>给 AutoCAD 替身一张新图（脚本见 README），并读回替身打印的内容与料表。</summary>
Public Module 图纸
    Public Sub 新图(ParamArray 行() As String)
        ' Each call writes a new temp file and points ACAD_SCRIPT at it, replacing the script of
        ' any earlier call.
        Dim 文件 As String = Path.GetTempFileName()
        File.WriteAllLines(文件, 行)
        Environment.SetEnvironmentVariable("ACAD_SCRIPT", 文件)
    End Sub

    Public Sub 无CAD()
        Environment.SetEnvironmentVariable("ACAD_SCRIPT", Nothing)
    End Sub

    ''' <summary>在界面线程上执行，返回替身在此期间打印的行（去掉 "acad: "）。</summary>
    Public Function 绘图记录(动作 As Action) As List(Of String)
        Dim 原输出 As TextWriter = Console.Out
        Dim 记录 As New StringWriter()
        Console.SetOut(记录)
        Try
            界面.执行(动作)
        Finally
            ' Restoring in Finally keeps a failing action from leaving later tests writing into
            ' this StringWriter.
            Console.SetOut(原输出)
        End Try
        ' Substring(6) drops the six-character "acad: " prefix; lines without that prefix are
        ' discarded.
        Return 记录.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).
            Where(Function(l) l.StartsWith("acad: ")).Select(Function(l) l.Substring(6)).ToList()
    End Function

    Public Function 料表行() As List(Of String)
        Return File.ReadAllLines(新料表.料表.文件).ToList()
    End Function
End Module
