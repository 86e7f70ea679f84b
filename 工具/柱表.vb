' Reads column-table data from a drawing and writes it back as multi-line text. 拾取柱数 fills zList
' with label and count pairs picked from text. 选择对象 and 写入 later look those pairs up by column
' label, so counts only show after 拾取柱数 has run. 比例 reads a dimension's linear scale into ZOOM.
' 拾取长度 and 拾取截面 multiply picked distances by ZOOM before taking off the Bf1 or Bf2 margin, and
' 拾取箍筋 and 拾取拉钩 repeat those picks, appending one line per pick until a pick gives nothing usable.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports System.Text.RegularExpressions
Public Class 柱表
    ''' <summary>
    ''' ZOOM stays 1 until 比例 reads a dimension, and it goes back to 1 if that factor is negative.
    ''' </summary>
    Public ZOOM As Single = 1
    '----标识点左右为50，下排顶部为30
    Private Bf1 As Integer = 50
    Private Bf2 As Integer = 30

    ''' <summary>
    ''' zList holds Str_Lon items, newest first. Only 拾取柱数 adds to it, and this class never clears
    ''' it, so repeated picks pile up.
    ''' </summary>
    Private zList As New ArrayList

    '柱号 选择表格、文字对象,主要采集柱号和钢筋
    Public Sub 选择对象(ByRef Tbox1 As System.Windows.Forms.TextBox, ByRef Tbox2 As System.Windows.Forms.TextBox, ByRef Tbox3 As System.Windows.Forms.TextBox, ByRef Tbox4 As System.Windows.Forms.TextBox, ByVal Lbel As System.Windows.Forms.Label)

        Dim d As Boolean = 连接CAD()
        If d Then
            ' The set is deleted in Finally, so the next call adds it under the same name on an
            ' empty slate.
            Dim ss As AcadSelectionSet = Dment.SelectionSets.Add("柱大样")
            Try
                ss.SelectOnScreen()
                For Each o As Object In ss
                    '----文字
                    If o.ObjectName = "AcDbText" Then
                        Dim str1 As String = o.TextString
                        If InStr(str1, "Z") Then
                            Tbox1.Text = str1
                        Else
                            If InStr(str1, "%%") Then
                                If InStr(str1, "@") Then
                                    Dim str2 As String = cText(str1)
                                    ' If the cleaned text holds a letter A, B or C followed by
                                    ' digits, only the first such run is kept; for example,
                                    ' "C8@100" would give "C8".
                                    Dim str3 As String = "[A|B|C]{1}\d+"
                                    If Regex.IsMatch(str2, str3) Then
                                        Dim m2 As Match = Regex.Match(str2, str3)
                                        str2 = m2.Value
                                    End If
                                    Tbox3.Text = str2
                                Else
                                    Tbox2.Text = cText(str1)
                                End If
                            End If
                        End If
                    End If

                Next
                '---搜索 
                Dim s1 As Long = 0
                ' If the label is not in zList, s1 stays 0 and the label reports 0 found.
                For Each st As Str_Lon In zList
                    If st.Str = Tbox1.Text Then
                        s1 = st.Lon
                        Exit For
                    End If
                Next
                Lbel.Text = "找到：" & s1 & "个"
            Catch ex As Exception

            Finally
                ss.Delete()
            End Try

        End If
    End Sub
    '----写入柱表
    Public Sub 写入(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, ByVal str4 As String, ByVal str5 As String)
        Dim a As Object
        Dim d As Boolean = 连接CAD()
        If d Then
            ' The picked point becomes the insertion point of an MText 3000 wide.
            Dim s As Object = Dment.Utility.GetPoint(, "拾取写入点")
            Dim s1 As String
            s1 = str1
            Dim s2 As String = ""
            For Each st As Str_Lon In zList
                If st.Str = s1 Then
                    s2 = st.Lon
                    Exit For
                End If
            Next

            ' The first line reads label<count>str4, so "KZ1" with count 4 and str4 "500x500"
            ' gives "KZ1<4>500x500". A missing label leaves "<>" empty.
            s1 &= "<" & s2 & ">" & str4 & vbCrLf
            s1 &= str2 & vbCrLf
            s1 &= str5
            ' "\P" is the MText paragraph break, so each vbCrLf becomes a new line in the drawing.
            s1 = s1.Replace(vbCrLf, "\P")
            a = Dment.ModelSpace.AddMText(s, 3000, s1)
            a.color = 2
            a.Height = 200
        End If
    End Sub
    Public Sub 比例()
        Dim d As Boolean = 连接CAD()
        If d Then
            Try
                Dim Obj, Pnt
                Obj = Nothing
                Pnt = Nothing
                ' GetEntity fills Obj and Pnt by reference. A cancelled pick throws, is caught
                ' below, and leaves ZOOM as it was.
                Dment.Utility.GetEntity(Obj, Pnt, "选择一个要操作的对象")
                '---当选择到符合要求的对象
                If Obj.ObjectName = "AcDbRotatedDimension" Or Obj.ObjectName = "AcDbAlignedDimension" Then
                    ZOOM = Obj.LinearScaleFactor
                    If ZOOM < 0 Then ZOOM = 1
                End If
            Catch e As Exception
            Finally
            End Try
        End If
    End Sub
    '----拾取同一文字下的多个箍筋位置
    Public Sub 拾取箍筋(ByRef Tbox1 As System.Windows.Forms.TextBox, ByRef Tbox2 As System.Windows.Forms.TextBox)
        Dim d As Boolean = 连接CAD()
        If d Then
            Try
                Dim b As Boolean = True
                ' Each pass appends the Tbox1 text, a space and the "WxH" size, and an empty
                ' result ends the loop.
                While b
                    Dim str1 As String = 拾取截面()

                    If str1 <> "" Then
                        If Tbox2.Text <> "" Then Tbox2.Text &= vbCrLf
                        Tbox2.Text &= Tbox1.Text & " " & str1
                    Else
                        b = False
                    End If
                End While
            Catch e As Exception
            Finally
            End Try
        End If
    End Sub
    '----拾取同一文字下的多个拉钩
    Public Sub 拾取拉钩(ByRef Tbox1 As System.Windows.Forms.TextBox, ByRef Tbox2 As System.Windows.Forms.TextBox)
        Dim d As Boolean = 连接CAD()
        If d Then
            Try
                Dim b As Boolean = True
                While b
                    ' A cancelled pick throws out of 拾取长度 and ends the loop through Catch. A
                    ' length at or below Bf2 also ends it. For example, a 400 pick at ZOOM 1
                    ' appends "L370".
                    Dim b1 As Long = 拾取长度() - Bf2
                    If b1 > 0 Then
                        Dim str1 As String = "L" & CStr(b1)
                        If Tbox2.Text <> "" Then Tbox2.Text &= vbCrLf
                        Tbox2.Text &= Tbox1.Text & " " & str1
                    Else
                        b = False
                    End If
                End While
            Catch e As Exception
            Finally
            End Try
        End If
    End Sub


    Private Function 拾取长度() As Long
        Dim Res As Long = 0
        Dim Res1 As Long
        Dim Res2 As Long
        Dim C1, C2

        C1 = Dment.Utility.GetPoint(, "拾取第1点")
        C2 = Dment.Utility.GetPoint(C1, "拾取第2点")
        ' The larger of the x and y offsets is used, so a slanted pick measures its dominant axis
        ' rather than the true distance.
        Res1 = Math.Abs(C1(0) - C2(0))
        Res2 = Math.Abs(C1(1) - C2(1))
        Res = IIf(Res1 > Res2, Res1, Res2)
        '----等比例
        Return Res * ZOOM
    End Function
    Private Function 拾取截面() As String
        Dim Res As String = ""


        Dim d1 As Long
        Dim d2 As Long
        Dim a1 As Long
        Dim a2 As Long
        Dim dA, dB, dC1, dC3
        Try
            ' Picks 1 to 2 give the first side. The 3 to 4 leg sets d2, and a cancel at any pick
            ' jumps to Finally with what was gathered.
            dA = Dment.Utility.GetPoint(, "拾取第1点")
            dB = Dment.Utility.GetPoint(dA, "拾取第2点")
            Dim b1 As Long = Math.Abs(dA(0) - dB(0))
            Dim b2 As Long = Math.Abs(dA(1) - dB(1))
            d1 = IIf(b1 > b2, b1, b2)

            a1 = Math.Abs(dA(0) - dB(0))
            a2 = Math.Abs(dA(1) - dB(1))

            dC1 = Dment.Utility.GetPoint(dB, "拾取第3点")
            b1 = Math.Abs(dB(0) - dC1(0))
            b2 = Math.Abs(dB(1) - dC1(1))
            d2 = IIf(b1 > b2, b1, b2)

            dC3 = Dment.Utility.GetPoint(dC1, "拾取第4点")

            b1 = Math.Abs(dC1(0) - dC3(0))
            b2 = Math.Abs(dC1(1) - dC3(1))
            d2 = IIf(b1 > b2, b1, b2)
        Catch ex As Exception
        Finally
            ' Cancelling at the third pick leaves d2 at 0. The two picks are then read as opposite
            ' corners, so offsets of 600 and 400 become the two sides.
            If d1 > 0 And d2 = 0 Then
                d1 = a1
                d2 = a2
            End If
            ' At ZOOM 1, sides of 600 and 400 become 550 and 350 and give "350x550", smaller side
            ' first. A cancel at the first pick leaves d1 at 0 and returns "".
            If d1 > 0 And d2 > 0 Then
                d1 = d1 * ZOOM - Bf1
                d2 = d2 * ZOOM - Bf1
                Dim d3 As Long = IIf(d1 > d2, d2, d1)
                Dim d4 As Long = IIf(d1 > d2, d1, d2)

                Res = d3 & "x" & d4
            End If
        End Try
        Return Res
    End Function

    Public Sub 拾取柱数()

        Dim d As Boolean = 连接CAD()
        If d Then
            Dim ss As AcadSelectionSet = Dment.SelectionSets.Add("xZBQ")
            Try

                ss.SelectOnScreen()
                ' Only single-line text containing "=" is read; all other picked objects are
                ' ignored.
                For Each o As Object In ss
                    '----文字
                    If o.ObjectName = "AcDbText" Then
                        Dim str1 As String = o.TextString
                        Dim n As Integer = InStr(str1, "=")
                        If n > 0 Then
                            Dim st1 As New Str_Lon
                            ' Text such as "KZ1=4" gives label "KZ1" and count 4, and Val yields 0
                            ' for a non-numeric count. Each pick goes to the front of the list,
                            ' so lookups use the latest count picked for a label.
                            st1.Str = Mid(str1, 1, n - 1)
                            st1.Lon = Val(Mid(str1, n + 1))
                            zList.Insert(0, st1)
                        End If
                    End If
                Next
            Catch ex As Exception
            Finally
                ss.Delete()
            End Try
        End If

    End Sub
End Class
