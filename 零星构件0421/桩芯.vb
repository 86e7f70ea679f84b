''' <summary>
''' Builds rebar schedule rows for a pile core from the form's text boxes and appends them to the
''' shared list CAD.Acad.arrL, then has CAD.Acad.写入料表 write them out. Bar specs are split by 钢筋数组,
''' and lengths and counts are derived from the core height and diameter. Rows are added in a fixed
''' order: main bars, then stirrups with fixing bars, then optional top-reinforcement rows; only the
''' first row carries the member name.
''' </summary>
Public Class 桩芯

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '获取钢筋直径及等级
        Dim ZhuJin = CAD.Acad.钢筋数组(TextBox39.Text) '主筋文字分成3个数组
        Dim GuJin = CAD.Acad.钢筋数组(TextBox40.Text) '箍筋文字分成3个数组

        '获取桩芯高度为计算基准
        Dim Hb As Double = TextBox37.Text
        ' Usable width is the diameter less cover on both sides, e.g. 800 - 2*50 = 700; text boxes
        ' convert implicitly, so non-numeric input throws.
        Dim L As Integer = TextBox36.Text - TextBox42.Text * 2 '保护层
        Dim ShuLiang As Integer = TextBox41.Text
        Dim zhG = CAD.Acad.钢筋数组(TextBox48.Text)
        Dim JFJinG = CAD.Acad.钢筋数组(TextBox43.Text)
        Dim JFGuJin = CAD.Acad.钢筋数组(TextBox44.Text)
        Dim JFmg1 As Integer = TextBox45.Text
        Dim JFmg2 As Integer = TextBox46.Text
        Dim JFH As Integer = TextBox47.Text - 70
        Dim ym As Double
        Dim Start As Integer
        Dim JFStart As Integer

        ' Values below 55 are taken as a multiple of bar diameter, e.g. 35*20 = 700; larger values
        ' are used as a length directly. Lap start is never under 300.
        If TextBox38.Text < 55 Then
            ym = Math.Round(TextBox38.Text * ZhuJin(2))
            Start = Math.Max(Math.Round(TextBox38.Text * GuJin(2) * 1.2), 300)
            JFStart = Math.Max(Math.Round(TextBox38.Text * JFGuJin(2) * 1.2), 300)
        Else
            ym = TextBox38.Text
            Start = Math.Max(Math.Round(35 * GuJin(2) * 1.2), 300)
            JFStart = Math.Max(Math.Round(35 * JFGuJin(2) * 1.2), 300)
        End If
        '主筋长
        Dim Lm = Hb + ym
        ' Hook length is 5 diameters capped at half the width, e.g. min(100, 350) = 100.
        Dim Lg = Math.Min(ZhuJin(2) * 5, L / 2)
        '三个数量
        Dim N3 = Math.Round((Hb - 50) / GuJin(3)) + 3
        Dim N2 = Math.Round((Hb - 50) / GuJin(3)) + 1
        Dim N1 As Integer = Math.Round((Hb - 50) / N3)


        Dim JFL As Double = JFmg1 + JFmg2
        Dim JFN3 = Math.Round((JFmg1 - 50) / JFGuJin(3)) + 3
        Dim JFN2 = Math.Round((JFmg1 - 50) / JFGuJin(3)) + 1
        Dim JFN1 As Integer = Math.Round((JFmg1 - 50) / JFN3)

        Dim JFzhLa As Double

        ' With no count given, bars are spread around the circumference, e.g. Round(630*3.14/200)
        ' = 10.
        If JFJinG(0) <> "" Then
            JFzhLa = JFJinG(0)
        Else
            JFzhLa = Math.Round(JFH * 3.14 / JFJinG(3))
        End If
        ' Code 10200 adds the Lg hook leg; 10000 is straight.
        If CheckBox7.Checked Then '根据是否有托板生成主筋
            CAD.Acad.arrL.Add(New String() {"桩芯", "10200", Lg & ";" & Lm & ";", ZhuJin(1) & ZhuJin(2), ZhuJin(0) & "*" & TextBox41.Text, "主筋", ""})
        Else
            CAD.Acad.arrL.Add(New String() {"桩芯", "10000", Lm & ";;", ZhuJin(1) & ZhuJin(2), ZhuJin(0) & "*" & TextBox41.Text, "主筋", ""})
        End If
        ' Single hoops (4205) are counted per pile; otherwise one spiral (4206) per pile carries
        ' N1 and N3.
        If CheckBox8.Checked Then ' 选择单箍
            CAD.Acad.arrL.Add(New String() {"", "4205", L & ";" & Start & ";搭接", GuJin(1) & GuJin(2), N2 & "*" & TextBox41.Text, "箍筋@" & GuJin(3), ""})
            CAD.Acad.arrL.Add(New String() {"", "10000", L + 200 & ";;", zhG(1) & zhG(2), zhG(0) & "*" & TextBox41.Text, "固定筋", ""})
        Else '不生成单箍的
            CAD.Acad.arrL.Add(New String() {"", "4206", L & ";" & N1 & ";" & N3 & "圈;均距", GuJin(1) & GuJin(2), 1 & "*" & TextBox41.Text, "箍筋@" & GuJin(3), ""})
            CAD.Acad.arrL.Add(New String() {"", "10000", L + 200 & ";;", zhG(1) & zhG(2), zhG(0) & "*" & TextBox41.Text, "固定筋", ""})
        End If
        If CheckBox9.Checked Then '按照桩顶加强按钮是否选中加入不同的料表

            CAD.Acad.arrL.Add(New String() {"", "10200", "150" & ";" & JFL & ";", JFJinG(1) & JFJinG(2), JFzhLa & "*" & TextBox41.Text, "外围加固筋", ""})
            If CheckBox8.Checked Then '单箍
                CAD.Acad.arrL.Add(New String() {"", "4205", JFH & ";" & JFStart & ";搭接", JFGuJin(1) & JFGuJin(2), JFN2 & "*" & TextBox41.Text, "加固箍筋@" & JFGuJin(3), ""})
            Else '不生成单箍的
                CAD.Acad.arrL.Add(New String() {"", "4206", JFH & ";" & JFN1 & ";" & JFN3 & "圈;均距", JFGuJin(1) & JFGuJin(2), 1 & "*" & TextBox41.Text, "加固箍筋@" & JFGuJin(3), ""})

            End If

        End If
        CAD.Acad.写入料表()
    End Sub
End Class
