Imports Autodesk.AutoCAD.Interop

''' <summary>与正在运行的 AutoCAD 的连接；CAD.Acad 也经由此连接。</summary>
Public Class InCAD
    ''' <summary>
    ''' Shared, so every caller sees the document from the latest successful connection, and a
    ''' failed attempt leaves the previous one.
    ''' </summary>
    Public Shared Document As AcadDocument

    Public Shared Function 连接CAD() As Boolean
        Try
            ' With the path left out, GetObject only attaches to a running instance and never
            ' starts AutoCAD.
            Dim AcadApp As AcadApplication = GetObject(, "AutoCAD.Application")
            Document = AcadApp.ActiveDocument
            连接CAD = True
        Catch ex As Exception
            MsgBox("程序试图与AutoCAD连接时出错" + ControlChars.Lf + ControlChars.Lf + "请确认CAD是否打开或版本正确", vbOKOnly, "运行错误")
            连接CAD = False
        End Try
    End Function
End Class
