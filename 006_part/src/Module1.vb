Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Public Module Module1
    Public AcadApp As AcadApplication
    ''' <summary>
    ''' Must refer to the open drawing before 构件统计 runs.
    ''' </summary>
    Public Dment As AcadDocument
    Public Msp As AcadModelSpace
End Module
