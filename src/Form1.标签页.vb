' Handles the main form's menu and status-bar clicks that add or remove optional browser tabs,
' show or hide a weather panel, and launch helper programs from the Accessory folder. Each tab
' toggle asks CheckString which branch to take, shows a FormStyle notice, flips the menu text, and
' then either adds and selects a TabPage in TabControl1 or removes it. A tab's browser is
' navigated only when its address variable is non-empty and a second CheckString call returns
' True. Launcher handlers look for the file under Application.StartupPath before calling
' StartProgram with the relative path. Tab-handler errors are shown through FormStyle.Show and
' logged by ExceptionLog, while launcher errors are dropped.
Imports Microsoft.Win32
Imports ADOX
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Management
Imports System.Collections.Generic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '网络新闻
    Private Sub 网络新闻ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网络新闻ToolStripMenuItem.Click
        ' The add branch runs when CheckString returns False for the 添加网络新闻 key. The page is added
        ' before SelectedTab is set, so the view is moved to a page that is already in
        ' TabControl1.
        Try
            If Not CheckString("网络新闻", "添加网络新闻", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中添加一个标签。" & vbCrLf & _
                               "添加网络新闻标签", "信息", "添加", PubPublic)

                网络新闻ToolStripMenuItem.Text = "删除网络新闻" '更改状态
                TabControl1.TabPages.Add(TabPage1网络新闻) '将“网络新闻”标签添加到视图中
                ' VB's And does not short-circuit, so CheckString for 网络新闻地址 is called even when
                ' 网络新闻地址 is empty. Navigate runs only when both tests are true.
                If 网络新闻地址 <> "" And CheckString("网络新闻", "网络新闻地址", "", PubPublic) Then WebBrowser网络新闻.Navigate(网络新闻地址)
                TabControl1.SelectedTab = TabPage1网络新闻 '将视图定位在“网络新闻”标签上
            Else
                FormStyle.Show("选择后将删除已添加的网络新闻标签，以再次添加。" & vbCrLf & _
                               "删除网络新闻标签", "信息", "删除", PubPublic)
                网络新闻ToolStripMenuItem.Text = "添加网络新闻" '更改状态
                ' Remove only detaches the page without disposing it, so the same TabPage1网络新闻 and
                ' its browser can be added back on a later click.
                TabControl1.TabPages.Remove(TabPage1网络新闻) '将“网络新闻”标签从视图中移除
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "网络新闻", PubPublic)
            ' The user message and the log entry both carry ex.Message; only the log entry adds
            ' the stack trace.
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

    '数据备份（托盘）
    Private Sub 数据备份ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 数据备份ToolStripMenuItem.Click
        Try
            ' 程序配置 is shown modally, so this handler returns only after the dialog closes.
            ' Failures go to 写入错误日志 rather than ExceptionLog, and nothing is shown to the user.
            Dim 配置窗口 As New 程序配置
            配置窗口.ShowDialog()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '特价机票
    ''' <summary>
    ''' Toggles the flight-deals tab. The branch depends on what CheckString returns, not on whether
    ''' the page is in TabControl1. The menu text is updated but never read.
    ''' </summary>
    Private Sub 特价机票ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 特价机票ToolStripMenuItem.Click
        Try
            If Not CheckString("特价机票", "添加特价机票", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中添加一个标签。" & vbCrLf & _
                               "添加特价机票标签", "信息", "添加", PubPublic)

                特价机票ToolStripMenuItem.Text = "删除特价机票" '更改状态
                TabControl1.TabPages.Add(TabPage1特价机票) '将“特价机票”标签添加到视图中
                If 特价机票地址 <> "" And CheckString("特价机票", "特价机票地址", "", PubPublic) Then WebBrowser2特价机票.Navigate(特价机票地址)
                TabControl1.SelectedTab = TabPage1特价机票 '将视图定位在“特价机票”标签上
            Else
                FormStyle.Show("选择后将删除已添加的特价机票标签，以再次添加。" & vbCrLf & _
                               "删除特价机票标签", "信息", "删除", PubPublic)
                特价机票ToolStripMenuItem.Text = "添加特价机票" '更改状态
                TabControl1.TabPages.Remove(TabPage1特价机票) '将“特价机票”标签从视图中移除
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "特价机票", PubPublic)
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

    '淘宝购物
    ''' <summary>
    ''' Same toggle pattern as the flight-deals tab, with its own CheckString keys and address.
    ''' </summary>
    Private Sub 淘宝购物ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 淘宝购物ToolStripMenuItem.Click
        Try
            If Not CheckString("淘宝购物", "添加淘宝购物", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中添加一个标签。" & vbCrLf & _
                               "添加淘宝购物标签", "信息", "添加", PubPublic)

                淘宝购物ToolStripMenuItem.Text = "删除淘宝购物" '更改状态
                TabControl1.TabPages.Add(TabPage1淘宝购物) '将“淘宝购物”标签添加到视图中
                ' Navigate uses the value held in 淘宝购物地址 at click time, so a changed address takes
                ' effect the next time the tab is added.
                If 淘宝购物地址 <> "" And CheckString("淘宝购物", "淘宝购物地址", "", PubPublic) Then WebBrowser2淘宝购物.Navigate(淘宝购物地址)
                TabControl1.SelectedTab = TabPage1淘宝购物 '将视图定位在“淘宝购物”标签上
            Else
                FormStyle.Show("选择后将删除已添加的淘宝购物标签，以再次添加。" & vbCrLf & _
                               "删除淘宝购物标签", "信息", "删除", PubPublic)
                淘宝购物ToolStripMenuItem.Text = "添加淘宝购物" '更改状态
                TabControl1.TabPages.Remove(TabPage1淘宝购物) '将“淘宝购物”标签从视图中移除
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "淘宝购物", PubPublic)
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the tab toggles, this shows or hides the WebBrowser2天气预报 control in place and trades
    ''' its height against TabControl1, so the two share the same vertical space.
    ''' </summary>
    Private Sub 天气预报ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天气预报ToolStripMenuItem.Click
        Try
            If Not CheckString("天气预报", "显示天气预报", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中显示天气预报信息。" & vbCrLf & _
                               "显示天气预报信息", "信息", "显示", PubPublic)

                天气预报ToolStripMenuItem.Text = "隐藏天气预报" '更改状态
                If 天气预报地址 <> "" And CheckString("天气预报", "天气预报地址", "", PubPublic) Then WebBrowser2天气预报.Navigate(天气预报地址)
                WebBrowser2天气预报.Visible = True '显示由用户提供的天气预报地址链接的窗体
                ' Example: with TabControl1 at 400 pixels and the browser at 120, showing leaves
                ' 280, and the hide branch adds 120 back to give 400. The heights stay balanced
                ' only while the branches alternate, because the branch comes from CheckString
                ' rather than from Visible.
                TabControl1.Height -= WebBrowser2天气预报.Height
            Else
                FormStyle.Show("选择后将隐藏天气预报信息。" & vbCrLf & _
                               "隐藏天气预报信息", "信息", "隐藏", PubPublic)
                天气预报ToolStripMenuItem.Text = "显示天气预报" '更改状态
                WebBrowser2天气预报.Visible = False '隐藏天气预报的窗体
                TabControl1.Height += WebBrowser2天气预报.Height
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "天气预报", PubPublic)
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

    Private Sub WebBrowser2天气预报_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2天气预报.DocumentCompleted
        Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Cancelling NewWindow keeps links in the weather panel from opening a separate browser
    ''' window. The empty Catch means nothing is reported.
    ''' </summary>
    Private Sub WebBrowser2天气预报_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2天气预报.NewWindow
        Try
            e.Cancel = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripStatusLabel2万年历_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2万年历.Click
        Try
            ' The missing-file notice does not return early. StartProgram below is still called,
            ' and anything it throws is dropped by the empty Catch.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Accessory\万年历\万年历.EXE") = False Then
                FormStyle.Information(InformationHeader & "发现您缺少文件。" & vbCrLf & _
                                      "请将[Accessory]文件夹拷贝到软件根目录下。" & vbCrLf & _
                                      "拷贝后，请重启能使用吧软件并再单击该按钮。", "反馈信息")
            End If
            ' StartProgram gets a path relative to the program folder, while the check above
            ' builds the absolute path from Application.StartupPath.
            StartProgram("Accessory\万年历\万年历.EXE")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This uses the same check-then-launch pattern as the calendar label, for ggbox.exe. No
    ''' Handles clause is attached here, so it runs only when connected by AddHandler.
    ''' </summary>
    Private Sub ToolStripStatusLabel2九九表_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Accessory\桌面工具箱(汉化版)\ggbox.exe") = False Then
                FormStyle.Information(InformationHeader & "发现您缺少文件。" & vbCrLf & _
                                      "请将[Accessory]文件夹拷贝到软件根目录下。" & vbCrLf & _
                                      "拷贝后，请重启能使用吧软件并再单击该按钮。", "反馈信息")
            End If
            StartProgram("Accessory\桌面工具箱(汉化版)\ggbox.exe")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripStatusLabel2计算器_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Accessory\小计算器.exe") = False Then
                FormStyle.Information(InformationHeader & "发现您缺少文件。" & vbCrLf & _
                                      "请将[Accessory]文件夹拷贝到软件根目录下。" & vbCrLf & _
                                      "拷贝后，请重启能使用吧软件并再单击该按钮。", "反馈信息")
            End If
            StartProgram("Accessory\小计算器.exe")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This runs on mouse hover rather than on click, and it passes a PNG image to StartProgram
    ''' instead of an executable.
    ''' </summary>
    Private Sub 查看_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Accessory\时间停止\快捷功能缩略图.PNG") = False Then
                FormStyle.Information(InformationHeader & "发现您缺少文件。" & vbCrLf & _
                                      "请将[Accessory]文件夹拷贝到软件根目录下。" & vbCrLf & _
                                      "拷贝后，请重启能使用吧软件并再单击该按钮。", "反馈信息")
            End If
            StartProgram("Accessory\时间停止\快捷功能缩略图.PNG")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 计算器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算器ToolStripMenuItem.Click
        Try
            ' calc.exe is found through the system search path. A failure says the file is missing.
            Process.Start("calc.exe") '打开计算器
        Catch ex As Exception
            ' cls_ip.onerror3 is given the program name and an empty second argument to report the
            ' failure.
            cls_ip.onerror3("calc.exe", "")
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern for 时间停止.exe and also has no Handles clause.
    ''' </summary>
    Private Sub ToolStripStatusLabel2时间停止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Accessory\时间停止\时间停止.exe") = False Then
                FormStyle.Information(InformationHeader & "发现您缺少文件。" & vbCrLf & _
                                      "请将[Accessory]文件夹拷贝到软件根目录下。" & vbCrLf & _
                                      "拷贝后，请重启能使用吧软件并再单击该按钮。", "反馈信息")

            End If
            StartProgram("Accessory\时间停止\时间停止.exe")
        Catch ex As Exception

        End Try
    End Sub

    '网址收藏夹
    Private Sub 加载网址收藏夹(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' This runs on every selection change in TabControl1, not only when the favourites tab is
        ' chosen, so the file is read again each time.
        Try
            WebBrowser2网址收藏夹.Navigate("iee_press.htm")
            ' Setting DocumentText replaces what Navigate loaded with iee_press.htm from the
            ' program folder, read in the system's default ANSI code page. A missing or unreadable
            ' file is swallowed by the empty Catch.
            WebBrowser2网址收藏夹.DocumentText = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\iee_press.htm", System.Text.Encoding.Default)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 我的软件ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 我的软件ToolStripMenuItem1.Click
        Try
            ' This is the same toggle as the other tabs, but no browser is navigated. The page is
            ' only added and selected, or removed.
            If Not CheckString("我的软件", "添加我的软件", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中添加一个标签。" & vbCrLf & _
                               "添加我的软件标签", "信息", "添加", PubPublic)

                我的软件ToolStripMenuItem1.Text = "删除我的软件" '更改状态
                TabControl1.TabPages.Add(TabPage1我的软件) '将“我的软件”标签添加到视图中
                TabControl1.SelectedTab = TabPage1我的软件 '将视图定位在“我的软件”标签上
            Else
                FormStyle.Show("选择后将删除已添加的我的软件标签，以再次添加。" & vbCrLf & _
                               "删除我的软件标签", "信息", "删除", PubPublic)
                我的软件ToolStripMenuItem1.Text = "添加我的软件" '更改状态
                TabControl1.TabPages.Remove(TabPage1我的软件) '将“我的软件”标签从视图中移除
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "我的软件", PubPublic)
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

    ''' <summary>
    ''' Both 网址收藏夹 menu items share this handler, but only 网址收藏夹ToolStripMenuItem has its text
    ''' changed, so the second item keeps its text.
    ''' </summary>
    Private Sub 网址收藏夹ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 网址收藏夹ToolStripMenuItem.Click, 网址收藏夹ToolStripMenuItem1.Click
        Try
            If Not CheckString("网址收藏夹", "添加网址收藏夹", "", PubPublic) Then
                FormStyle.Show("选择后将在软件中添加一个标签。" & vbCrLf & _
                               "添加网址收藏夹标签", "信息", "添加", PubPublic)

                网址收藏夹ToolStripMenuItem.Text = "删除网址收藏夹" '更改状态
                TabControl1.TabPages.Add(TabPage1网址收藏夹) '将“网址收藏夹”标签添加到视图中
                ' When this changes the selected index, SelectedIndexChanged fires and 加载网址收藏夹
                ' reloads iee_press.htm into the favourites browser.
                TabControl1.SelectedTab = TabPage1网址收藏夹 '将视图定位在“网址收藏夹”标签上
            Else
                FormStyle.Show("选择后将删除已添加的网址收藏夹标签，以再次添加。" & vbCrLf & _
                               "删除网址收藏夹标签", "信息", "删除", PubPublic)
                网址收藏夹ToolStripMenuItem.Text = "添加网址收藏夹" '更改状态
                TabControl1.TabPages.Remove(TabPage1网址收藏夹) '将“网址收藏夹”标签从视图中移除
            End If
        Catch ex As Exception
            FormStyle.Show("错误类型：" & ex.Message & vbCrLf & _
                           "点击详细查看详细错误信息。" & vbCrLf & _
                           "提示：该窗体可能已经打开，错误也可能由此引起。", "警告", "网址收藏夹", PubPublic)
            ExceptionLog(ex.Message & vbCrLf & "StackTrace：" & ex.StackTrace & vbCrLf) '输出错误日志
        End Try
    End Sub

End Class
