Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' 所有窗体都在同一个界面线程上创建和操作（默认窗体实例属于这个线程）。
''' 执行中弹出的模态窗口（对话框、消息框）由计时器记下后关闭。
''' </summary>
Public Module 界面
    ''' <summary>
    ''' Work items for the one UI thread, run in order by the loop started in 执行.
    ''' </summary>
    Private ReadOnly 队列 As New BlockingCollection(Of Action)
    Private 线程 As Thread

    Public Sub 执行(动作 As Action)
        ' A call made on the UI thread runs directly. Queueing it would wait on 完成 forever, since
        ' this thread is the only consumer.
        If Thread.CurrentThread Is 线程 Then
            动作()
            Return
        End If
        ' The thread starts on first use and serves the whole run. It uses STA, which Windows
        ' Forms needs, and IsBackground lets the process exit while it waits on the queue.
        If 线程 Is Nothing Then
            线程 = New Thread(Sub()
                                For Each 项 In 队列.GetConsumingEnumerable()
                                    项()
                                Next
                            End Sub)
            线程.SetApartmentState(ApartmentState.STA)
            线程.IsBackground = True
            线程.Start()
        End If
        Dim 错误 As Exception = Nothing
        ' An exception from 动作 is caught on the UI thread and rethrown wrapped on the caller, so
        ' the test fails there. Finally sets 完成 in either case.
        Using 完成 As New ManualResetEventSlim()
            队列.Add(Sub()
                       Try
                           动作()
                       Catch ex As Exception
                           错误 = ex
                       Finally
                           完成.Set()
                       End Try
                   End Sub)
            ' A blocked action, such as a modal window nobody closes, fails the test after 60
            ' seconds instead of hanging it.
            If Not 完成.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("界面线程没有返回")
        End Using
        If 错误 IsNot Nothing Then Throw New Exception("界面线程出错", 错误)
    End Sub

    ''' <summary>执行动作；期间弹出的每个模态窗口先交给 处理（可为 Nothing），再关闭。返回各窗口的标题和文字。</summary>
    Public Function 弹窗(动作 As Action, Optional 处理 As Action(Of Form) = Nothing) As List(Of String)
        Dim 记录 As New List(Of String)
        ' Forms already open are remembered so the timer leaves them alone.
        Dim 已有 As New HashSet(Of Form)
        For Each f As Form In Application.OpenForms
            已有.Add(f)
        Next
        ' A Windows Forms timer fires on this thread through the message loop, and a modal window
        ' runs its own loop. Ticks therefore keep arriving while 动作 is blocked in ShowDialog or a
        ' message box.
        Dim 计时器 As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler 计时器.Tick, Sub()
                                 ' The copy is needed because Close changes OpenForms during the
                                 ' loop.
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     ' Adding each handled form to 已有 records it once, even if it
                                     ' is still listed on the next tick.
                                     If 已有.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                     已有.Add(f)
                                     记录.Add(窗口文字(f))
                                     If 处理 IsNot Nothing Then 处理(f)
                                     f.Close()
                                 Next
                             End Sub
        计时器.Start()
        Try
            动作()
        Finally
            计时器.Stop()
            计时器.Dispose()
        End Try
        Return 记录
    End Function

    ''' <summary>像程序启动那样运行 主程序（应用程序框架的 Main）；主窗口显示后交给 检查，再关闭它使 主程序 返回。</summary>
    Public Sub 启动(主程序 As Action, 检查 As Action(Of Form))
        Dim 错误 As Exception = Nothing
        ' Main runs the message loop and only returns when its main window closes, so the check is
        ' made from a timer tick. The first visible form not open beforehand counts as the main
        ' window.
        Dim 已有 As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim 计时器 As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler 计时器.Tick, Sub()
                                 Dim 主窗口 As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not 已有.Contains(f))
                                 If 主窗口 Is Nothing Then Exit Sub
                                 计时器.Stop()
                                 ' An exception from 检查 is kept rather than thrown into the
                                 ' message loop. The window is closed regardless so Main returns,
                                 ' and the exception is rethrown afterwards.
                                 Try
                                     检查(主窗口)
                                 Catch ex As Exception
                                     错误 = ex
                                 End Try
                                 主窗口.Close()
                             End Sub
        计时器.Start()
        主程序()
        计时器.Dispose()
        If 错误 IsNot Nothing Then Throw New Exception("检查主窗口时出错", 错误)
    End Sub

    ''' <summary>窗口的标题；Mono 的消息框另加其文字。</summary>
    Public Function 窗口文字(f As Form) As String
        ' msgbox_text is a private field of Mono's message box. For other forms GetField gives
        ' Nothing and only the title is returned.
        Dim 字段 = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If 字段 IsNot Nothing Then Return f.Text & "|" & CStr(字段.GetValue(f))
        Return f.Text
    End Function
End Module

Public Module 文件框
    ''' <summary>在 Mono 的打开/保存文件对话框中填入路径并按确认键。</summary>
    Public Function 选文件(路径 As String) As Action(Of Form)
        Return Sub(f)
                   Dim 标签 As Label = f.Controls.OfType(Of Label)().First(Function(l) l.Text.StartsWith("File name"))
                   ' Only a box of exactly type ComboBox qualifies, and the one nearest in height
                   ' to the File name label is taken.
                   Dim 框 As ComboBox = f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).
                       OrderBy(Function(c) Math.Abs(c.Top - 标签.Top)).First()
                   框.Text = 路径
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function
End Module

Public Module 点击
    ''' <summary>像用户点击那样触发控件的 Click（标签、复选框没有 PerformClick）。</summary>
    Public Sub 单击(控件 As Control)
        ' Control.OnClick is protected, so it is called through reflection. The call reaches an
        ' override such as CheckBox's, which toggles Checked, as the 放坡独基A tests show.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(控件, {EventArgs.Empty})
    End Sub
End Module

Public Module 查找
    ''' <summary>按名称找窗体上的控件（设计器声明为 Private 的也能找到）。</summary>
    Public Function 控件(窗体 As Control, 名称 As String) As Control
        ' Single throws unless exactly one control at any depth under 窗体 has that name.
        Return 窗体.Controls.Find(名称, True).Single()
    End Function
End Module
