''' <summary>
''' Picks footing dimensions and reinforcement texts from a CAD drawing into a Windows form, then
''' computes bar lengths and counts for a footing with sloped sides. It adds one row per bar type to
''' CAD.Acad.arrL and finishes by calling CAD.Acad.写入料表. The pick handler and the label handlers
''' only fill text boxes, and FPDJ生成料表_Click reads those boxes, so picking or typing must come
''' first. TextBox30 and TextBox32 drive the X and Y bottom bars, and TextBox31 and TextBox33 drive
''' the X and Y slope and horizontal bars. CheckBox6, CheckBox3 and CheckBox4 choose which sets of
''' rows are written.
''' </summary>
Public Class 放坡独基A
    ''' <summary>
    ''' Each 连续量取 call yields a pair of lengths with the sign dropped. The first pair fills
    ''' TextBox14 and TextBox22 from element 0 and TextBox18 (later 上边) from element 1. The second
    ''' pair fills TextBox15, TextBox23 and TextBox19 (later 下边) the same way. The four text picks
    ''' come in the order TextBox30, TextBox32, TextBox31, TextBox33, that is X bottom, Y bottom, X
    ''' slope, Y slope bars.
    ''' </summary>
    Private Sub 拾取放坡独基数据_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 拾取放坡独基数据.Click   '分坡独基
        ' When the CAD connection fails nothing is picked and the form keeps its state.
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Dim 量取底边() As Integer = CAD.Acad.连续量取("", True)
        Dim X1 As Integer = Math.Abs(量取底边(0)) : TextBox14.Text = X1 : TextBox22.Text = X1
        TextBox18.Text = Math.Abs(量取底边(1))
        Dim 量取底边X() As Integer = CAD.Acad.连续量取("", True)
        Dim X2 As Integer = Math.Abs(量取底边X(0)) : TextBox15.Text = X2 : TextBox23.Text = X2
        TextBox19.Text = Math.Abs(量取底边X(1))
        TextBox30.Text = CAD.Acad.拾取文字("", 0)
        TextBox32.Text = CAD.Acad.拾取文字("", 0)
        TextBox31.Text = CAD.Acad.拾取文字("", 0)
        TextBox33.Text = CAD.Acad.拾取文字("", 0)
        CAD.Acad.窗体小化()
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Builds every schedule row in one pass. It parses the four bar texts and derives the slope
    ''' factor, end lengths, bar counts and step sizes. It then adds the bottom-bar rows, then the
    ''' optional slope-bar or horizontal-bar rows, and writes the table. Empty or non-numeric text
    ''' in any box read with CDbl makes that conversion throw.
    ''' </summary>
    Private Sub FPDJ生成料表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPDJ生成料表.Click  '分坡独基
        ' Each array is used at index 1 and 2 joined as the bar label, at index 2 as a numeric
        ' multiplier, and at index 3 as the spacing, both as a divisor and after "@".
        Dim FP配筋1() As String = CAD.Acad.钢筋数组(TextBox30.Text)
        Dim FP配筋2() As String = CAD.Acad.钢筋数组(TextBox31.Text)
        Dim FP配筋3() As String = CAD.Acad.钢筋数组(TextBox32.Text)
        Dim FP配筋4() As String = CAD.Acad.钢筋数组(TextBox33.Text)
        Dim X向板底, X向百面筋长度板底, X向底筋长度板底, X向底筋长度底部, 中筋数量X, 中筋数量Y As Double
        Dim 端部3, 端部4, 斜筋端部X, 斜筋端部Y As String
        Dim FPDJX扎角, FPDJY扎角, 中间斜坡段X, 中间斜坡段Y, 中间段分布筋数量X, 中间段分布筋数量Y As Double
        Dim FPDJ分布筋数量X, FPDJ分布筋数量Y, FP分布数量X, FP分布数量Y, 水平筋长度 As Double
        Dim 端部1, 端部2, FPDJ1, FPDJ2, FPDJ3, FPDJ4 As Double
        Dim FPDJ1B配2, FPDJ配2端部2, FPDJ配4端部4, FPDJ12B配1, FPDJ12B配3, FPDJ12B配2, FPDJ12B配4, X向底筋直段, Y向底筋直段 As Double

        ' 扎角 is the slope factor: 1.4142 (√2) for 45 and 1.1547 (2/√3) for 60. Any other angle
        ' leaves it 0, which zeroes every length and count multiplied by it.
        Dim 扎角 As Double
        If ComboBox3.Text = 45 Then
            扎角 = 1.4142
        ElseIf ComboBox3.Text = 60 Then
            扎角 = 1.1547
        End If
        ' A blank TextBox34 gives a ground height of 0; it is subtracted from the start of the
        ' horizontal-bar range below.
        Dim 地面高 As Integer
        If TextBox34.Text = "" Then
            地面高 = 0
        Else
            地面高 = CInt(TextBox34.Text)
        End If
        '下面下边高要加900*tan
        FPDJ1B配2 = Math.Round((CDbl(TextBox25.Text) - CDbl(TextBox28.Text)) * 扎角)
        ' TextBox29 up to 55 is read as a multiple of index 2 of each bar array, and larger values
        ' as an absolute length; e.g. 35 with index 2 of 12 gives 420, while 600 stays 600.
        ' FPDJ1B配2 above is the sloped length (TextBox25 − TextBox28) × 扎角, e.g. (600 − 50) ×
        ' 1.4142 ≈ 778.
        If CDbl(TextBox29.Text) <= 55 Then
            FPDJ配2端部2 = CDbl(TextBox29.Text) * CDbl(FP配筋1(2))
            FPDJ配4端部4 = CDbl(TextBox29.Text) * CDbl(FP配筋3(2))
            FPDJ12B配1 = CDbl(TextBox29.Text) * CDbl(FP配筋2(2))
            FPDJ12B配3 = CDbl(TextBox29.Text) * CDbl(FP配筋4(2))
        Else : FPDJ配2端部2 = CDbl(TextBox29.Text) : FPDJ配4端部4 = CDbl(TextBox29.Text)
            FPDJ12B配1 = CDbl(TextBox29.Text) : FPDJ12B配3 = CDbl(TextBox29.Text)
        End If
        ' These two maxima are compared with FPDJ1B配2 to choose between bar shapes with and
        ' without end pieces.
        FPDJ12B配2 = Math.Max(FPDJ配2端部2, FPDJ配4端部4) : FPDJ12B配4 = Math.Max(FPDJ12B配1, FPDJ12B配3)
        X向板底 = (TextBox24.Text + TextBox25.Text) * 1
        Dim 上边 As Double, 下边 As Double
        ' 上边 and 下边 are the two picked side lengths, less the ground height when TextBox34 is
        ' filled.
        If TextBox34.Text <> "" Then 上边 = CDbl(TextBox18.Text) - CDbl(TextBox34.Text) : 下边 = CDbl(TextBox19.Text) - CDbl(TextBox34.Text) Else 上边 = CDbl(TextBox18.Text) : 下边 = CDbl(TextBox19.Text)
        ' Any choice other than 不减短 cuts both ends to 90%, rounded; e.g. 2000 becomes 1800. The
        ' result also serves as the starting flat length of the slope-bar loops.
        If ComboBox4.Text = "不减短" Then
            端部1 = 上边 : 端部2 = 下边
        Else
            端部1 = Math.Round(上边 * 0.9) : 端部2 = Math.Round(下边 * 0.9)
        End If
        水平筋长度 = Math.Round(CDbl(FP配筋2(2)) * 1.4 * CDbl(TextBox29.Text)) + 100
        ' Straight tail of the 5012 shapes: TextBox24 + TextBox25 − (TextBox28 + TextBox17). 水平筋长度
        ' above always treats TextBox29 as a multiplier; e.g. 12 × 1.4 × 35 = 588 becomes 688.
        X向百面筋长度板底 = CDbl(TextBox24.Text) + CDbl(TextBox25.Text) * 1 - (CDbl(TextBox28.Text) + CDbl(TextBox17.Text) * 1)
        ' Straight tail of the 3023 shapes; the end length is divided by 1.1547 whatever angle is
        ' chosen.
        X向底筋直段 = Math.Round(CDbl(TextBox24.Text) + FPDJ配2端部2 / 1.1547) - (CDbl(TextBox28.Text) + CDbl(TextBox17.Text) * 1)
        Y向底筋直段 = Math.Round(CDbl(TextBox24.Text) + FPDJ配4端部4 / 1.1547) - (CDbl(TextBox28.Text) + CDbl(TextBox17.Text) * 1)
        ' A filled TextBox16 sets the end pieces (above 100 as a length, up to 100 as a multiple
        ' of index 2), and the end-piece shapes are then used regardless of lengths. A blank
        ' TextBox16 makes each end piece the amount by which the required end length exceeds the
        ' sloped length, but at least 100; e.g. 420 − 778 gives 100.
        If TextBox16.Text <> "" Then
            If CDbl(TextBox16.Text) > 100 Then
                端部3 = TextBox16.Text : 端部4 = TextBox16.Text : 斜筋端部X = TextBox16.Text : 斜筋端部Y = TextBox16.Text
            Else : 端部3 = Math.Round(CDbl(TextBox16.Text) * CDbl(FP配筋1(2))) : 端部4 = Math.Round(CDbl(TextBox16.Text) * CDbl(FP配筋3(2))) : 斜筋端部X = Math.Round(CDbl(TextBox16.Text) * CDbl(FP配筋2(2))) : 斜筋端部Y = Math.Round(CDbl(TextBox16.Text) * CDbl(FP配筋4(2)))
            End If
        Else
            端部3 = Math.Max(FPDJ配2端部2 - FPDJ1B配2, 100) : 端部4 = Math.Max(FPDJ配4端部4 - FPDJ1B配2, 100)
            斜筋端部X = Math.Max(FPDJ12B配1 - FPDJ1B配2, 100) : 斜筋端部Y = Math.Max(FPDJ12B配3 - FPDJ1B配2, 100)
        End If
        ' When both required end lengths are shorter than the sloped length, the bent part is
        ' those end lengths. Otherwise both directions take the full sloped length, the same value
        ' as FPDJ1B配2.
        If FPDJ12B配2 < FPDJ1B配2 Then
            X向底筋长度板底 = FPDJ配2端部2 : X向底筋长度底部 = FPDJ配4端部4
        Else
            X向底筋长度板底 = Math.Round((CDbl(TextBox25.Text) - CDbl(TextBox28.Text)) * 扎角)
            X向底筋长度底部 = Math.Round((CDbl(TextBox25.Text) - CDbl(TextBox28.Text)) * 扎角)
        End If
        ' Sloped leg lengths. At 45 both directions use (TextBox24 − TextBox17) × 扎角, e.g. 750 ×
        ' 1.4142 ≈ 1061, plus 778 gives 1839. At 60 the picked widths TextBox22 and TextBox23,
        ' less TextBox17, are doubled. Any other angle leaves both legs 0.
        If ComboBox3.Text = "45" Then
            FPDJX扎角 = Math.Round((CDbl(TextBox24.Text) - CDbl(TextBox17.Text)) * 扎角) + X向底筋长度板底 : FPDJY扎角 = Math.Round((CDbl(TextBox24.Text) - CDbl(TextBox17.Text)) * 扎角) + X向底筋长度底部
        ElseIf ComboBox3.Text = "60" Then
            FPDJX扎角 = Math.Round((CDbl(TextBox22.Text) - CDbl(TextBox17.Text)) * 2) + X向底筋长度板底 : FPDJY扎角 = Math.Round((CDbl(TextBox23.Text) - CDbl(TextBox17.Text)) * 2) + X向底筋长度底部
        End If
        ' X counts span 下边 and Y counts span 上边, less 50, at the bottom-bar spacing, plus one;
        ' e.g. 1900/150 + 1 ≈ 13.67 rounds to 14. The middle-bar count is two less, because the
        ' edge bars are listed separately as 2*.
        FP分布数量X = Math.Round((下边 - 50) / CDbl(FP配筋1(3)) + 1) : FP分布数量Y = Math.Round((上边 - 50) / CDbl(FP配筋3(3)) + 1)
        中筋数量X = Math.Round(FP分布数量X - 2) : 中筋数量Y = Math.Round(FP分布数量Y - 2)
        ' Slope-bar count per face is the sloped length divided by the slope spacing, floored;
        ' e.g. 1060.65 / 200 ≈ 5.3 gives 5. A zero or negative count makes the slope loops add no
        ' rows.
        FPDJ分布筋数量X = Math.Floor((CDbl(TextBox24.Text) - CDbl(TextBox17.Text)) * 扎角 / CDbl(FP配筋2(3)))
        FPDJ分布筋数量Y = Math.Floor((CDbl(TextBox24.Text) - CDbl(TextBox17.Text)) * 扎角 / CDbl(FP配筋4(3)))
        ' Steps for each slope bar: FPDJ2/FPDJ4 shorten the sloped leg by one spacing, and
        ' FPDJ1/FPDJ3 lengthen the flat part by the spacing × √2 at 45, or by the spacing at 60.
        If ComboBox3.Text = "45" Then
            FPDJ1 = Math.Round(CDbl(FP配筋2(3)) * 扎角) : FPDJ2 = CDbl(FP配筋2(3)) : FPDJ3 = Math.Round(CDbl(FP配筋4(3)) * 扎角) : FPDJ4 = CDbl(FP配筋4(3))
        ElseIf ComboBox3.Text = "60" Then
            FPDJ1 = CDbl(FP配筋2(3)) : FPDJ2 = CDbl(FP配筋2(3)) : FPDJ3 = CDbl(FP配筋4(3)) : FPDJ4 = CDbl(FP配筋4(3))
        End If
        ' The horizontal-bar range is written as "start~end". The start is TextBox18 or TextBox19
        ' plus one step, less ground height and 50; the end adds spacing × count, also × 扎角 at 45.
        If ComboBox3.Text = "45" Then
            中间斜坡段X = Math.Round(CDbl(TextBox18.Text) * 1 + FPDJ1 - 地面高 - 50)
            中间段分布筋数量X = Math.Round(CDbl(FP配筋2(3)) * 扎角 * FPDJ分布筋数量X) + 中间斜坡段X
            中间斜坡段Y = Math.Round(CDbl(TextBox19.Text) * 1 + FPDJ3 - 地面高 - 50)
            中间段分布筋数量Y = Math.Round(CDbl(FP配筋4(3)) * 扎角 * FPDJ分布筋数量Y) + 中间斜坡段Y
        ElseIf ComboBox3.Text = "60" Then
            中间斜坡段X = Math.Round(CDbl(TextBox18.Text) * 1 + FPDJ1 - 地面高 - 50)
            中间段分布筋数量X = Math.Round(CDbl(FP配筋2(3)) * FPDJ分布筋数量X) + 中间斜坡段X
            中间斜坡段Y = Math.Round(CDbl(TextBox19.Text) * 1 + FPDJ3 - 地面高 - 50)
            中间段分布筋数量Y = Math.Round(CDbl(FP配筋4(3)) * FPDJ分布筋数量Y) + 中间斜坡段Y
        End If

        ' With CheckBox6 on, two edge bars at full side length 上边/下边 are written, plus the middle
        ' bars with the possibly shortened 端部1/端部2. With it off, one row per direction covers all
        ' bars and uses 端部1/端部2.
        If CheckBox6.Checked = True Then
            If TextBox16.Text <> "" Then
                ' Row fields are label, shape code, segment lengths joined by ";", bar label,
                ' count as n*TextBox27, description, and an empty last field; the second row
                ' carries the angle as its label.
                CAD.Acad.arrL.Add(New String() {TextBox26.Text, "5012", 端部3 & ";" & FPDJX扎角 & ";" & 上边 & ";" & FPDJX扎角 & ";" & 端部3 & ";" & X向百面筋长度板底, FP配筋1(1) & FP配筋1(2), "2*" & TextBox27.Text, "X向底边筋", ""})
                CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "10600", 端部3 & ";" & FPDJX扎角 & ";" & 端部1, FP配筋1(1) & FP配筋1(2), 中筋数量X & "*" & TextBox27.Text, "X向底中筋", ""})
                CAD.Acad.arrL.Add(New String() {"", "5012", 端部4 & ";" & FPDJY扎角 & ";" & 下边 & ";" & FPDJY扎角 & ";" & 端部4 & ";" & X向百面筋长度板底, FP配筋3(1) & FP配筋3(2), "2*" & TextBox27.Text, "Y向底边筋", ""})
                CAD.Acad.arrL.Add(New String() {"", "10006", 端部2 & ";" & FPDJY扎角 & ";" & 端部4, FP配筋3(1) & FP配筋3(2), 中筋数量Y & "*" & TextBox27.Text, "Y向底中筋", ""})
            Else
                ' When the end length runs past the slope, bars keep the 端部3/端部4 end pieces;
                ' otherwise the rows drop them and end in the straight tail X向底筋直段/Y向底筋直段.
                If FPDJ12B配2 > FPDJ1B配2 Then
                    CAD.Acad.arrL.Add(New String() {TextBox26.Text, "5012", 端部3 & ";" & FPDJX扎角 & ";" & 上边 & ";" & FPDJX扎角 & ";" & 端部3 & ";" & X向百面筋长度板底, FP配筋1(1) & FP配筋1(2), "2*" & TextBox27.Text, "X向底边筋", ""})
                    CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "10600", 端部3 & ";" & FPDJX扎角 & ";" & 端部1, FP配筋1(1) & FP配筋1(2), 中筋数量X & "*" & TextBox27.Text, "X向底中筋", ""})
                    CAD.Acad.arrL.Add(New String() {"", "5012", 端部4 & ";" & FPDJY扎角 & ";" & 下边 & ";" & FPDJY扎角 & ";" & 端部4 & ";" & X向百面筋长度板底, FP配筋3(1) & FP配筋3(2), "2*" & TextBox27.Text, "Y向底边筋", ""})
                    CAD.Acad.arrL.Add(New String() {"", "10006", 端部2 & ";" & FPDJY扎角 & ";" & 端部4, FP配筋3(1) & FP配筋3(2), 中筋数量Y & "*" & TextBox27.Text, "Y向底中筋", ""})
                Else
                    CAD.Acad.arrL.Add(New String() {TextBox26.Text, "3023", FPDJX扎角 & ";" & 上边 & ";" & FPDJX扎角 & ";" & X向底筋直段, FP配筋1(1) & FP配筋1(2), FP分布数量X & "*" & TextBox27.Text, "X向底边筋@" & FP配筋1(3), ""})
                    CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "10400", FPDJX扎角 & ";" & 端部1, FP配筋1(1) & FP配筋1(2), 中筋数量X & "*" & TextBox27.Text, "X向底中筋", ""})
                    CAD.Acad.arrL.Add(New String() {"", "3023", FPDJY扎角 & ";" & 下边 & ";" & FPDJY扎角 & ";" & Y向底筋直段, FP配筋3(1) & FP配筋3(2), FP分布数量Y & "*" & TextBox27.Text, "Y向底边筋@" & FP配筋3(3), ""})
                    CAD.Acad.arrL.Add(New String() {"", "10004", 端部2 & ";" & FPDJY扎角, FP配筋3(1) & FP配筋3(2), 中筋数量Y & "*" & TextBox27.Text, "Y向底中筋", ""})
                End If
            End If
        Else
            If TextBox16.Text <> "" Then
                CAD.Acad.arrL.Add(New String() {TextBox26.Text, "5012", 端部3 & ";" & FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角 & ";" & 端部3 & ";" & X向百面筋长度板底, FP配筋1(1) & FP配筋1(2), FP分布数量X & "*" & TextBox27.Text, "X向底筋@" & FP配筋1(3), ""})
                CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "5012", 端部4 & ";" & FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角 & ";" & 端部4 & ";" & X向百面筋长度板底, FP配筋3(1) & FP配筋3(2), FP分布数量Y & "*" & TextBox27.Text, "Y向底筋@" & FP配筋3(3), ""})
            Else
                If FPDJ12B配2 > FPDJ1B配2 Then
                    CAD.Acad.arrL.Add(New String() {TextBox26.Text, "5012", 端部3 & ";" & FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角 & ";" & 端部3 & ";" & X向百面筋长度板底, FP配筋1(1) & FP配筋1(2), FP分布数量X & "*" & TextBox27.Text, "X向底筋@" & FP配筋1(3), ""})
                    CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "5012", 端部4 & ";" & FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角 & ";" & 端部4 & ";" & X向百面筋长度板底, FP配筋3(1) & FP配筋3(2), FP分布数量Y & "*" & TextBox27.Text, "Y向底筋@" & FP配筋3(3), ""})
                Else
                    CAD.Acad.arrL.Add(New String() {TextBox26.Text, "3023", FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角 & ";" & X向底筋直段, FP配筋1(1) & FP配筋1(2), FP分布数量X & "*" & TextBox27.Text, "X向底筋@" & FP配筋1(3), ""})
                    CAD.Acad.arrL.Add(New String() {ComboBox3.Text & "度", "3023", FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角 & ";" & Y向底筋直段, FP配筋3(1) & FP配筋3(2), FP分布数量Y & "*" & TextBox27.Text, "Y向底筋@" & FP配筋3(3), ""})
                End If
            End If
        End If
        ' These loops change FPDJX扎角 and 端部1 in place, so they must come after the bottom-bar rows
        ' that use the original values. Each pass steps first, so the first slope bar is already
        ' one step away; e.g. 1839 and 1800 with steps 200 and 283 give 1639 and 2083.
        If CheckBox3.Checked = True Then
            If TextBox16.Text <> "" Then
                For n As Double = 0 To FPDJ分布筋数量X - 1
                    FPDJX扎角 = FPDJX扎角 - FPDJ2 : 端部1 = 端部1 + FPDJ1
                    CAD.Acad.arrL.Add(New String() {"", "10606", 斜筋端部X & ";" & FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角 & ";" & 斜筋端部X, FP配筋2(1) & FP配筋2(2), "2*" & TextBox27.Text, "X向斜坡筋@" & FP配筋2(3), ""})
                Next n
            Else
                ' Slope bars keep the 斜筋端部X ends only when the larger slope-bar end length exceeds
                ' the sloped length.
                If FPDJ12B配4 > FPDJ1B配2 Then
                    For n As Double = 0 To FPDJ分布筋数量X - 1
                        FPDJX扎角 = FPDJX扎角 - FPDJ2 : 端部1 = 端部1 + FPDJ1
                        CAD.Acad.arrL.Add(New String() {"", "10606", 斜筋端部X & ";" & FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角 & ";" & 斜筋端部X, FP配筋2(1) & FP配筋2(2), "2*" & TextBox27.Text, "X向斜坡筋@" & FP配筋2(3), ""})
                    Next n
                Else
                    For n As Double = 0 To FPDJ分布筋数量X - 1
                        FPDJX扎角 = FPDJX扎角 - FPDJ2 : 端部1 = 端部1 + FPDJ1
                        CAD.Acad.arrL.Add(New String() {"", "10404", FPDJX扎角 & ";" & 端部1 & ";" & FPDJX扎角, FP配筋2(1) & FP配筋2(2), "2*" & TextBox27.Text, "X向斜坡筋@" & FP配筋2(3), ""})
                    Next n
                End If
            End If
        End If
        ' Same stepping for the Y face, using FPDJY扎角, 端部2 and the fourth bar array.
        If CheckBox3.Checked = True Then
            If TextBox16.Text <> "" Then
                For n As Double = 0 To FPDJ分布筋数量Y - 1
                    FPDJY扎角 = FPDJY扎角 - FPDJ4 : 端部2 = 端部2 + FPDJ3
                    CAD.Acad.arrL.Add(New String() {"", "10606", 斜筋端部Y & ";" & FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角 & ";" & 斜筋端部Y, FP配筋4(1) & FP配筋4(2), "2*" & TextBox27.Text, "Y向斜坡筋@" & FP配筋4(3), ""})
                Next n
            Else
                If FPDJ12B配4 > FPDJ1B配2 Then
                    For n As Double = 0 To FPDJ分布筋数量Y - 1
                        FPDJY扎角 = FPDJY扎角 - FPDJ4 : 端部2 = 端部2 + FPDJ3
                        CAD.Acad.arrL.Add(New String() {"", "10606", 斜筋端部Y & ";" & FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角 & ";" & 斜筋端部Y, FP配筋4(1) & FP配筋4(2), "2*" & TextBox27.Text, "Y向斜坡筋@" & FP配筋4(3), ""})
                    Next n
                Else
                    For n As Double = 0 To FPDJ分布筋数量Y - 1
                        FPDJY扎角 = FPDJY扎角 - FPDJ4 : 端部2 = 端部2 + FPDJ3
                        CAD.Acad.arrL.Add(New String() {"", "10404", FPDJY扎角 & ";" & 端部2 & ";" & FPDJY扎角, FP配筋4(1) & FP配筋4(2), "2*" & TextBox27.Text, "Y向斜坡筋@" & FP配筋4(3), ""})
                    Next n
                End If
            End If
        End If
        ' The count is doubled because 2 * TextBox27.Text converts the text and multiplies it
        ' before joining; the description ends with the step FPDJ1/FPDJ3.
        If CheckBox4.Checked = True Then
            CAD.Acad.arrL.Add(New String() {"", "10100", 水平筋长度 & ";" & 中间斜坡段X & "~" & 中间段分布筋数量X & "", FP配筋2(1) & FP配筋2(2), FPDJ分布筋数量X & "*" & 2 * TextBox27.Text, "x向水平筋，▽" & FPDJ1, ""})
        End If
        If CheckBox4.Checked = True Then
            CAD.Acad.arrL.Add(New String() {"", "10100", 水平筋长度 & ";" & 中间斜坡段Y & "~" & 中间段分布筋数量Y & "", FP配筋4(1) & FP配筋4(2), FPDJ分布筋数量Y & "*" & 2 * TextBox27.Text, "y向水平筋，▽" & FPDJ3, ""})
        End If

        ' Writes every row collected in arrL; the messages that follow only report and do not undo
        ' anything.
        CAD.Acad.写入料表()
        ' Unstaggered bars with the 10% cut get a warning, and horizontal bars get a reminder
        ' about corner bars; the first check wins when both apply.
        If CheckBox6.Checked = False And ComboBox4.Text = "减短10%" Then
            MessageBox.Show("料表生成成功，底筋非交错设置不应减短，请检查，曾兴提示")
        ElseIf CheckBox4.Checked = True Then
            MessageBox.Show("料表生成成功，角部放射筋自已添加，曾兴提示")
        Else : MessageBox.Show("料表生成成功")
        End If
    End Sub

    ''' <summary>
    ''' Clicking CheckBox4 clears CheckBox3, and the handler below does the reverse, so a click
    ''' never leaves slope bars and horizontal bars both chosen.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        CheckBox3.Checked = False
    End Sub

    Private Sub CheckBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        CheckBox4.Checked = False
    End Sub

    ''' <summary>
    ''' Re-picks only the row label text into TextBox26, leaving the dimensions untouched.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        TextBox26.Text = CAD.Acad.拾取文字("", 0)
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Label29 and Label31 re-pick the X and Y bottom-bar texts, and Label30 and Label32 the X and
    ''' Y slope-bar texts, each into its own box.
    ''' </summary>
    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        TextBox30.Text = CAD.Acad.拾取文字("", 0)
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        TextBox31.Text = CAD.Acad.拾取文字("", 0)
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        TextBox32.Text = CAD.Acad.拾取文字("", 0)
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click
        If CAD.Acad.连接CAD = False Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        TextBox33.Text = CAD.Acad.拾取文字("", 0)
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
