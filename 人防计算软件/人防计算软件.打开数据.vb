' Holds this form's menu handlers for loading a saved .RF data file into its input fields, closing
' the form and opening two modal dialogs. Loading reads a fixed run of keys, 1# through 123#, and
' copies each value into the Text of one control, mostly on this form and a few reached through
' 设置. The two export handlers only show a message box. The pairing of each key with one control is
' the file layout, so it has to match whatever writes these files.
Partial Public Class 人防计算软件
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing on the form changes until a file is chosen. After that every field in the list is
    ''' overwritten, and "0" is passed as the second argument of each lookup. No value is parsed or
    ''' checked here, so text from the file goes straight into the controls.
    ''' </summary>
    Private Sub 打开数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开数据ToolStripMenuItem.Click
        Dim FilePath As String = ""
        Dim dia1 As New OpenFileDialog
        dia1.Filter = "打开文件|*.RF"
        ' Cancelling leaves through Exit Sub before any field is touched, so the current inputs
        ' stay as they were and FilePath is never used while it is still empty.
        If dia1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FilePath = dia1.FileName
        Else
            Exit Sub
        End If
        ' FilePath is always a chosen file name here. It is passed together with False to
        ' 新料表.数据文件, which supplies the GetValue lookups below.
        Dim data As New 新料表.数据文件(FilePath, False)
        ' The key number follows the control number, so Gn reads key n#: G1 reads 1# and G16 reads
        ' 16#. The next keys continue from 17#.
        G1.Text = data.GetValue("1#", "0")
        G2.Text = data.GetValue("2#", "0")
        G3.Text = data.GetValue("3#", "0")
        G4.Text = data.GetValue("4#", "0")
        G5.Text = data.GetValue("5#", "0")
        G6.Text = data.GetValue("6#", "0")
        G7.Text = data.GetValue("7#", "0")
        G8.Text = data.GetValue("8#", "0")
        G9.Text = data.GetValue("9#", "0")
        G10.Text = data.GetValue("10#", "0")
        G11.Text = data.GetValue("11#", "0")
        G12.Text = data.GetValue("12#", "0")
        G13.Text = data.GetValue("13#", "0")
        G14.Text = data.GetValue("14#", "0")
        G15.Text = data.GetValue("15#", "0")
        G16.Text = data.GetValue("16#", "0")
        斜加筋.Text = data.GetValue("17#", "0")
        加筋长度.Text = data.GetValue("18#", "0")
        MKSPJ.Text = data.GetValue("19#", "0")
        MKSPJ1.Text = data.GetValue("20#", "0")
        GJMC.Text = data.GetValue("21#", "0")
        SL.Text = data.GetValue("22#", "0")
        LCCD.Text = data.GetValue("23#", "0")
        CG.Text = data.GetValue("24#", "0")
        JCGD.Text = data.GetValue("25#", "0")
        板厚.Text = data.GetValue("26#", "0")

        ' The numbering runs on without gaps. A1 reads 27# and YQH1 reads 50#, and keys 51# to 63#
        ' then fill controls reached through 设置 rather than this form's own.
        A1.Text = data.GetValue("27#", "0")
        A2.Text = data.GetValue("28#", "0")
        H1.Text = data.GetValue("29#", "0")
        H2.Text = data.GetValue("30#", "0")
        ZQH.Text = data.GetValue("31#", "0")
        MB.Text = data.GetValue("32#", "0")
        T.Text = data.GetValue("33#", "0")
        MH.Text = data.GetValue("34#", "0")
        TH.Text = data.GetValue("35#", "0")
        YQH.Text = data.GetValue("36#", "0")
        AA1.Text = data.GetValue("37#", "0")
        AA2.Text = data.GetValue("38#", "0")
        AA.Text = data.GetValue("39#", "0")
        AA3.Text = data.GetValue("40#", "0")
        AA4.Text = data.GetValue("41#", "0")
        T1.Text = data.GetValue("42#", "0")
        ZQH1.Text = data.GetValue("43#", "0")
        HH1.Text = data.GetValue("44#", "0")
        HH2.Text = data.GetValue("45#", "0")
        HH.Text = data.GetValue("46#", "0")
        HH3.Text = data.GetValue("47#", "0")
        HH4.Text = data.GetValue("48#", "0")
        T2.Text = data.GetValue("49#", "0")
        YQH1.Text = data.GetValue("50#", "0")

        设置.MG.Text = data.GetValue("51#", "0")
        设置.JCKJ.Text = data.GetValue("52#", "0")
        设置.BHC.Text = data.GetValue("53#", "0")
        设置.DJXS.Text = data.GetValue("54#", "0")
        设置.SBKJ.Text = data.GetValue("55#", "0")
        设置.DTKJ.Text = data.GetValue("56#", "0")
        设置.ZJ1.Text = data.GetValue("57#", "0")
        设置.ZJ2.Text = data.GetValue("58#", "0")
        设置.ZJ3.Text = data.GetValue("59#", "0")
        设置.WZCD.Text = data.GetValue("60#", "0")
        设置.DWGS.Text = data.GetValue("61#", "0")
        设置.TextBox10.Text = data.GetValue("62#", "0")
        设置.ComboBox1.Text = data.GetValue("63#", "0")

        双层.Text = data.GetValue("64#", "0")
        ' Key 64# was read into 双层 just above, so LJCD continues the sequence with 65#.
        LJCD.Text = data.GetValue("65#", "0")

        ' MC reads key 66#, 数量 67# and JM 68#, the keys both save handlers write them under.
        MC.Text = data.GetValue("66#", "0")
        数量.Text = data.GetValue("67#", "0")
        JM.Text = data.GetValue("68#", "0")
        JJ.Text = data.GetValue("69#", "0")
        BJ.Text = data.GetValue("70#", "0")
        HJ.Text = data.GetValue("71#", "0")
        GJ.Text = data.GetValue("72#", "0")
        LX.Text = data.GetValue("73#", "0")
        套根数.Text = data.GetValue("74#", "0")
        ' TextBox51 takes 75#, the last key before the three blocks of sixteen below.
        TextBox51.Text = data.GetValue("75#", "0")

        ' Three blocks of sixteen follow, each with a fixed offset: BHn reads key 75+n, BHBn reads
        ' 91+n and BHCn reads 107+n. For example, BH1 reads 76#, BHB1 reads 92# and BHC16 reads
        ' 123#. Adding a field means choosing a new key rather than renumbering these.
        BH1.Text = data.GetValue("76#", "0")
        BH2.Text = data.GetValue("77#", "0")
        BH3.Text = data.GetValue("78#", "0")
        BH4.Text = data.GetValue("79#", "0")
        BH5.Text = data.GetValue("80#", "0")
        BH6.Text = data.GetValue("81#", "0")
        BH7.Text = data.GetValue("82#", "0")
        BH8.Text = data.GetValue("83#", "0")
        BH9.Text = data.GetValue("84#", "0")
        BH10.Text = data.GetValue("85#", "0")
        BH11.Text = data.GetValue("86#", "0")
        BH12.Text = data.GetValue("87#", "0")
        BH13.Text = data.GetValue("88#", "0")
        BH14.Text = data.GetValue("89#", "0")
        BH15.Text = data.GetValue("90#", "0")
        BH16.Text = data.GetValue("91#", "0")
        BHB1.Text = data.GetValue("92#", "0")
        BHB2.Text = data.GetValue("93#", "0")
        BHB3.Text = data.GetValue("94#", "0")
        BHB4.Text = data.GetValue("95#", "0")
        BHB5.Text = data.GetValue("96#", "0")
        BHB6.Text = data.GetValue("97#", "0")
        BHB7.Text = data.GetValue("98#", "0")
        BHB8.Text = data.GetValue("99#", "0")
        BHB9.Text = data.GetValue("100#", "0")
        BHB10.Text = data.GetValue("101#", "0")
        BHB11.Text = data.GetValue("102#", "0")
        BHB12.Text = data.GetValue("103#", "0")
        BHB13.Text = data.GetValue("104#", "0")
        BHB14.Text = data.GetValue("105#", "0")
        BHB15.Text = data.GetValue("106#", "0")
        BHB16.Text = data.GetValue("107#", "0")
        BHC1.Text = data.GetValue("108#", "0")
        BHC2.Text = data.GetValue("109#", "0")
        BHC3.Text = data.GetValue("110#", "0")
        BHC4.Text = data.GetValue("111#", "0")
        BHC5.Text = data.GetValue("112#", "0")
        BHC6.Text = data.GetValue("113#", "0")
        BHC7.Text = data.GetValue("114#", "0")
        BHC8.Text = data.GetValue("115#", "0")
        BHC9.Text = data.GetValue("116#", "0")
        BHC10.Text = data.GetValue("117#", "0")
        BHC11.Text = data.GetValue("118#", "0")
        BHC12.Text = data.GetValue("119#", "0")
        BHC13.Text = data.GetValue("120#", "0")
        BHC14.Text = data.GetValue("121#", "0")
        BHC15.Text = data.GetValue("122#", "0")
        BHC16.Text = data.GetValue("123#", "0")


    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This one handler serves both the menu item and the Click of 导出料表. Either source only shows
    ''' the message box.
    ''' </summary>
    Private Sub 导出CD型料表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出CD型料表ToolStripMenuItem.Click, 导出料表.Click
        MsgBox("正在完善中，敬请期待!!!", MsgBoxStyle.OkOnly, "友情提示!!!")
    End Sub

    Private Sub 导出门框柱料表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出门框柱料表ToolStripMenuItem.Click
        MsgBox("正在完善中，敬请期待!!!", MsgBoxStyle.OkOnly, "友情提示!!!")
    End Sub

    ''' <summary>
    ''' ShowDialog opens the dialog modally, so this handler waits until the dialog is closed before
    ''' it returns.
    ''' </summary>
    Private Sub 暗柱计算ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 暗柱计算ToolStripMenuItem.Click

        暗柱箍筋.ShowDialog()
    End Sub

    ''' <summary>
    ''' The dialog opens modally through its default instance, as with the 暗柱箍筋 handler above.
    ''' </summary>
    Private Sub 框柱计算ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 框柱计算ToolStripMenuItem.Click
        框柱箍筋.ShowDialog()
    End Sub

End Class
