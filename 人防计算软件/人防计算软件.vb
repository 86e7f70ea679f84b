' Main calculation window: its menu items open the settings, part-list, anchorage-reference and
' about dialogs, a timer keeps a clock label current, and two menu commands write the form's
' inputs to a data file. Save and save-as each collect 123 text values under the keys "1#" to
' "123#" and then call the file object's save once. Most values come from this form's controls,
' but keys 51 to 63 come from controls on the settings dialog. That dialog is reached through its
' default instance, and a form closed after ShowDialog is hidden rather than disposed, so values
' typed there can still be read at save time. Both save paths use the same mapping from keys to
' controls, so the files they write have the same layout.
Imports 新料表
Imports System.Windows.Forms


Partial Public Class 人防计算软件
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ShowDialog is modal, so this handler returns only when the settings dialog closes; whatever
    ''' is left in its fields is what keys 51 to 63 read on the next save.
    ''' </summary>
    Private Sub 计算设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算设置ToolStripMenuItem.Click
        设置.ShowDialog()
    End Sub

    Private Sub 料表部位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 料表部位ToolStripMenuItem.Click
        料表部位.ShowDialog()
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        关于.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each tick overwrites Label5 with the hour and minute, so the label changes at most once a
    ''' minute however often the timer fires.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label5.Text = GetTime()
    End Sub
    ''' <summary>
    ''' Returns the current time of day as hour and minute. Neither part is zero-padded
    ''' and the hour is on the 24-hour clock, so 9:05 shows as "9点5分" and 21:30 shows as "21点30分".
    ''' </summary>
    Private Function GetTime() As String
        Dim YD As DateTime
        YD = DateTime.Now()
        Return (YD.Hour() & "点" & YD.Minute() & "分")
    End Function

    Private Sub 锚固参考ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 锚固参考ToolStripMenuItem.Click
        人防锚固.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes every input to a user-chosen .RF file: pick a path, fill one data-file object key by
    ''' key, then save it once at the end.
    ''' </summary>
    Private Sub 保存数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存数据ToolStripMenuItem.Click
        Dim filename As String = "", sd As 新料表.数据文件
        If filename = "" Then
            Dim FileDialog = New SaveFileDialog()
            FileDialog.Filter = "人防文件|*.RF"
            ' Cancelling leaves the handler before any data-file object exists, so no file is
            ' created or changed; SaveFileDialog by default asks for confirmation before an
            ' existing file is replaced.
            If (FileDialog.ShowDialog() = DialogResult.OK) Then
                filename = FileDialog.FileName
            Else
                Exit Sub
            End If
        End If
        ' The data-file object is built only after a path is known, and that same path is passed
        ' again to 保存 on the last line.
        sd = New 新料表.数据文件(filename, False)
        ' Keys 1# to 16# follow the control numbers directly, so Gn is stored under "n#"; for
        ' example G7 goes to "7#".
        sd.SetValue("1#", G1.Text)
        sd.SetValue("2#", G2.Text)
        sd.SetValue("3#", G3.Text)
        sd.SetValue("4#", G4.Text)
        sd.SetValue("5#", G5.Text)
        sd.SetValue("6#", G6.Text)
        sd.SetValue("7#", G7.Text)
        sd.SetValue("8#", G8.Text)
        sd.SetValue("9#", G9.Text)
        sd.SetValue("10#", G10.Text)
        sd.SetValue("11#", G11.Text)
        sd.SetValue("12#", G12.Text)
        sd.SetValue("13#", G13.Text)
        sd.SetValue("14#", G14.Text)
        sd.SetValue("15#", G15.Text)
        sd.SetValue("16#", G16.Text)
        ' Keys 17# to 50# hold single named controls in a fixed order; each key is a literal, so
        ' each number is used exactly once and keeps its position if lines are moved.
        sd.SetValue("17#", 斜加筋.Text)
        sd.SetValue("18#", 加筋长度.Text)
        sd.SetValue("19#", MKSPJ.Text)
        sd.SetValue("20#", MKSPJ1.Text)
        sd.SetValue("21#", GJMC.Text)
        sd.SetValue("22#", SL.Text)
        sd.SetValue("23#", LCCD.Text)
        sd.SetValue("24#", CG.Text)
        sd.SetValue("25#", JCGD.Text)
        sd.SetValue("26#", 板厚.Text)
        sd.SetValue("27#", A1.Text)
        sd.SetValue("28#", A2.Text)
        sd.SetValue("29#", H1.Text)
        sd.SetValue("30#", H2.Text)
        sd.SetValue("31#", ZQH.Text)
        sd.SetValue("32#", MB.Text)
        sd.SetValue("33#", T.Text)
        sd.SetValue("34#", MH.Text)
        sd.SetValue("35#", TH.Text)
        sd.SetValue("36#", YQH.Text)
        ''新增
        sd.SetValue("37#", AA1.Text)
        sd.SetValue("38#", AA2.Text)
        sd.SetValue("39#", AA.Text)
        sd.SetValue("40#", AA3.Text)
        sd.SetValue("41#", AA4.Text)
        sd.SetValue("42#", T1.Text)
        sd.SetValue("43#", ZQH1.Text)
        sd.SetValue("44#", HH1.Text)
        sd.SetValue("45#", HH2.Text)
        sd.SetValue("46#", HH.Text)
        sd.SetValue("47#", HH3.Text)
        sd.SetValue("48#", HH4.Text)
        sd.SetValue("49#", T2.Text)
        sd.SetValue("50#", YQH1.Text)
        ' Keys 51# to 63# read the settings dialog's controls rather than this form's, so saved
        ' files also carry the current calculation settings.
        sd.SetValue("51#", 设置.MG.Text)
        sd.SetValue("52#", 设置.JCKJ.Text)
        sd.SetValue("53#", 设置.BHC.Text)
        sd.SetValue("54#", 设置.DJXS.Text)
        sd.SetValue("55#", 设置.SBKJ.Text)
        sd.SetValue("56#", 设置.DTKJ.Text)
        sd.SetValue("57#", 设置.ZJ1.Text)
        sd.SetValue("58#", 设置.ZJ2.Text)
        sd.SetValue("59#", 设置.ZJ3.Text)
        sd.SetValue("60#", 设置.WZCD.Text)
        sd.SetValue("61#", 设置.DWGS.Text)
        sd.SetValue("62#", 设置.TextBox10.Text)
        sd.SetValue("63#", 设置.ComboBox1.Text)

        ' Keys 64# to 75# continue the sequence for the controls added after the settings block;
        ' the trailing remarks give each control's meaning.
        sd.SetValue("64#", 双层.Text)     '通缝筋
        sd.SetValue("65#", LJCD.Text)     '连接长度
        sd.SetValue("66#", MC.Text)     '名称两半圆箍筋
        sd.SetValue("67#", 数量.Text)     '数量
        sd.SetValue("68#", JM.Text)        '简码
        sd.SetValue("69#", JJ.Text)        '肩角
        sd.SetValue("70#", BJ.Text)        '边长
        sd.SetValue("71#", HJ.Text)        '横筋
        sd.SetValue("72#", GJ.Text)        '钢筋
        sd.SetValue("73#", LX.Text)
        sd.SetValue("74#", 套根数.Text)    '套根数
        sd.SetValue("75#", TextBox51.Text)

        ' The BH group is stored as key 75 + n, so BH1 goes to "76#" and BH16 to "91#".
        sd.SetValue("76#", BH1.Text)
        sd.SetValue("77#", BH2.Text)
        sd.SetValue("78#", BH3.Text)
        sd.SetValue("79#", BH4.Text)
        sd.SetValue("80#", BH5.Text)
        sd.SetValue("81#", BH6.Text)
        sd.SetValue("82#", BH7.Text)
        sd.SetValue("83#", BH8.Text)
        sd.SetValue("84#", BH9.Text)
        sd.SetValue("85#", BH10.Text)
        sd.SetValue("86#", BH11.Text)
        sd.SetValue("87#", BH12.Text)
        sd.SetValue("88#", BH13.Text)
        sd.SetValue("89#", BH14.Text)
        sd.SetValue("90#", BH15.Text)
        sd.SetValue("91#", BH16.Text)
        ' The BHB group is stored as key 91 + n, so BHB1 goes to "92#" and BHB16 to "107#".
        sd.SetValue("92#", BHB1.Text)
        sd.SetValue("93#", BHB2.Text)
        sd.SetValue("94#", BHB3.Text)
        sd.SetValue("95#", BHB4.Text)
        sd.SetValue("96#", BHB5.Text)
        sd.SetValue("97#", BHB6.Text)
        sd.SetValue("98#", BHB7.Text)
        sd.SetValue("99#", BHB8.Text)
        sd.SetValue("100#", BHB9.Text)
        sd.SetValue("101#", BHB10.Text)
        sd.SetValue("102#", BHB11.Text)
        sd.SetValue("103#", BHB12.Text)
        sd.SetValue("104#", BHB13.Text)
        sd.SetValue("105#", BHB14.Text)
        sd.SetValue("106#", BHB15.Text)
        sd.SetValue("107#", BHB16.Text)
        ' The BHC group is stored as key 107 + n, so BHC1 goes to "108#" and BHC16 to "123#", the
        ' highest key written.
        sd.SetValue("108#", BHC1.Text)
        sd.SetValue("109#", BHC2.Text)
        sd.SetValue("110#", BHC3.Text)
        sd.SetValue("111#", BHC4.Text)
        sd.SetValue("112#", BHC5.Text)
        sd.SetValue("113#", BHC6.Text)
        sd.SetValue("114#", BHC7.Text)
        sd.SetValue("115#", BHC8.Text)
        sd.SetValue("116#", BHC9.Text)
        sd.SetValue("117#", BHC10.Text)
        sd.SetValue("118#", BHC11.Text)
        sd.SetValue("119#", BHC12.Text)
        sd.SetValue("120#", BHC13.Text)
        sd.SetValue("121#", BHC14.Text)
        sd.SetValue("122#", BHC15.Text)
        sd.SetValue("123#", BHC16.Text)
        ' Nothing reaches the chosen file until this call, after all 123 values have been set on
        ' the object.
        sd.保存(filename, False)
    End Sub

    ''' <summary>
    ''' Always asks for a new path and then writes the same 123 keys in the same order as the save
    ''' handler; a key added or renumbered in one handler has to be changed in the other too, or the
    ''' two menus will write different layouts.
    ''' </summary>
    Private Sub 另存数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存数据ToolStripMenuItem.Click
        Dim filename As String = ""
        Dim FileDialog = New SaveFileDialog()
        FileDialog.Filter = "人防文件|*.RF"
        ' Cancelling exits before the data-file object is built, so an existing file keeps its
        ' contents.
        If (FileDialog.ShowDialog() = DialogResult.OK) Then
            filename = FileDialog.FileName
        Else
            Exit Sub
        End If

        ' Built with the same arguments as in the save handler, so both commands produce files of
        ' the same form.
        Dim sd As 数据文件 = New 数据文件(filename, False)
        sd.SetValue("1#", G1.Text)
        sd.SetValue("2#", G2.Text)
        sd.SetValue("3#", G3.Text)
        sd.SetValue("4#", G4.Text)
        sd.SetValue("5#", G5.Text)
        sd.SetValue("6#", G6.Text)
        sd.SetValue("7#", G7.Text)
        sd.SetValue("8#", G8.Text)
        sd.SetValue("9#", G9.Text)
        sd.SetValue("10#", G10.Text)
        sd.SetValue("11#", G11.Text)
        sd.SetValue("12#", G12.Text)
        sd.SetValue("13#", G13.Text)
        sd.SetValue("14#", G14.Text)
        sd.SetValue("15#", G15.Text)
        sd.SetValue("16#", G16.Text)
        sd.SetValue("17#", 斜加筋.Text)
        sd.SetValue("18#", 加筋长度.Text)
        sd.SetValue("19#", MKSPJ.Text)
        sd.SetValue("20#", MKSPJ1.Text)
        sd.SetValue("21#", GJMC.Text)
        sd.SetValue("22#", SL.Text)
        sd.SetValue("23#", LCCD.Text)
        sd.SetValue("24#", CG.Text)
        sd.SetValue("25#", JCGD.Text)
        sd.SetValue("26#", 板厚.Text)
        sd.SetValue("27#", A1.Text)
        sd.SetValue("28#", A2.Text)
        sd.SetValue("29#", H1.Text)
        sd.SetValue("30#", H2.Text)
        sd.SetValue("31#", ZQH.Text)
        sd.SetValue("32#", MB.Text)
        sd.SetValue("33#", T.Text)
        sd.SetValue("34#", MH.Text)
        sd.SetValue("35#", TH.Text)
        sd.SetValue("36#", YQH.Text)
        ''新增
        sd.SetValue("37#", AA1.Text)
        sd.SetValue("38#", AA2.Text)
        sd.SetValue("39#", AA.Text)
        sd.SetValue("40#", AA3.Text)
        sd.SetValue("41#", AA4.Text)
        sd.SetValue("42#", T1.Text)
        sd.SetValue("43#", ZQH1.Text)
        sd.SetValue("44#", HH1.Text)
        sd.SetValue("45#", HH2.Text)
        sd.SetValue("46#", HH.Text)
        sd.SetValue("47#", HH3.Text)
        sd.SetValue("48#", HH4.Text)
        sd.SetValue("49#", T2.Text)
        sd.SetValue("50#", YQH1.Text)
        sd.SetValue("51#", 设置.MG.Text)
        sd.SetValue("52#", 设置.JCKJ.Text)
        sd.SetValue("53#", 设置.BHC.Text)
        sd.SetValue("54#", 设置.DJXS.Text)
        sd.SetValue("55#", 设置.SBKJ.Text)
        sd.SetValue("56#", 设置.DTKJ.Text)
        sd.SetValue("57#", 设置.ZJ1.Text)
        sd.SetValue("58#", 设置.ZJ2.Text)
        sd.SetValue("59#", 设置.ZJ3.Text)
        sd.SetValue("60#", 设置.WZCD.Text)
        sd.SetValue("61#", 设置.DWGS.Text)
        sd.SetValue("62#", 设置.TextBox10.Text)
        sd.SetValue("63#", 设置.ComboBox1.Text)

        ' Keys 64# to 75# match the save handler line for line, including TextBox51 under "75#".
        sd.SetValue("64#", 双层.Text)     '通缝筋
        sd.SetValue("65#", LJCD.Text)     '连接长度
        sd.SetValue("66#", MC.Text)     '名称两半圆箍筋
        sd.SetValue("67#", 数量.Text)     '数量
        sd.SetValue("68#", JM.Text)        '简码
        sd.SetValue("69#", JJ.Text)        '肩角
        sd.SetValue("70#", BJ.Text)        '边长
        sd.SetValue("71#", HJ.Text)        '横筋
        sd.SetValue("72#", GJ.Text)        '钢筋
        sd.SetValue("73#", LX.Text)
        sd.SetValue("74#", 套根数.Text)    '套根数
        sd.SetValue("75#", TextBox51.Text)

        ' Same arithmetic as the save handler: BHn is stored under 75 + n, BHBn under 91 + n and
        ' BHCn under 107 + n.
        sd.SetValue("76#", BH1.Text)
        sd.SetValue("77#", BH2.Text)
        sd.SetValue("78#", BH3.Text)
        sd.SetValue("79#", BH4.Text)
        sd.SetValue("80#", BH5.Text)
        sd.SetValue("81#", BH6.Text)
        sd.SetValue("82#", BH7.Text)
        sd.SetValue("83#", BH8.Text)
        sd.SetValue("84#", BH9.Text)
        sd.SetValue("85#", BH10.Text)
        sd.SetValue("86#", BH11.Text)
        sd.SetValue("87#", BH12.Text)
        sd.SetValue("88#", BH13.Text)
        sd.SetValue("89#", BH14.Text)
        sd.SetValue("90#", BH15.Text)
        sd.SetValue("91#", BH16.Text)
        sd.SetValue("92#", BHB1.Text)
        sd.SetValue("93#", BHB2.Text)
        sd.SetValue("94#", BHB3.Text)
        sd.SetValue("95#", BHB4.Text)
        sd.SetValue("96#", BHB5.Text)
        sd.SetValue("97#", BHB6.Text)
        sd.SetValue("98#", BHB7.Text)
        sd.SetValue("99#", BHB8.Text)
        sd.SetValue("100#", BHB9.Text)
        sd.SetValue("101#", BHB10.Text)
        sd.SetValue("102#", BHB11.Text)
        sd.SetValue("103#", BHB12.Text)
        sd.SetValue("104#", BHB13.Text)
        sd.SetValue("105#", BHB14.Text)
        sd.SetValue("106#", BHB15.Text)
        sd.SetValue("107#", BHB16.Text)
        sd.SetValue("108#", BHC1.Text)
        sd.SetValue("109#", BHC2.Text)
        sd.SetValue("110#", BHC3.Text)
        sd.SetValue("111#", BHC4.Text)
        sd.SetValue("112#", BHC5.Text)
        sd.SetValue("113#", BHC6.Text)
        sd.SetValue("114#", BHC7.Text)
        sd.SetValue("115#", BHC8.Text)
        sd.SetValue("116#", BHC9.Text)
        sd.SetValue("117#", BHC10.Text)
        sd.SetValue("118#", BHC11.Text)
        sd.SetValue("119#", BHC12.Text)
        sd.SetValue("120#", BHC13.Text)
        sd.SetValue("121#", BHC14.Text)
        sd.SetValue("122#", BHC15.Text)
        sd.SetValue("123#", BHC16.Text)
        ' The single write to disk, reached only after a path has been confirmed and every value
        ' has been set.
        sd.保存(filename, False)
    End Sub

End Class
