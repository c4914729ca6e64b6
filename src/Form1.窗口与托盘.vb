' Runs the main window's lifecycle and tray behaviour. On load it applies the saved skin and sound
' setting, hides the registration entries once registered, refills every list, removes optional
' tab pages whose setting is off, restores the memo file, starts the timers and reopens
' desktop-embedded notes. Closing the window only hides it unless 退出程序 is set, which the
' direct-exit handler does before calling Application.Exit. Timer2 and Timer3 read the shared
' table 提醒日志表, filled by 读取全部列表, to blink the tray icon and show today's reminder count. The menu
' handlers switch settings, shortcuts and the per-user Run registry value.
Imports IrisSkin2
Imports Microsoft.Win32
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Data.oledb
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "自定义函数"
    ''全局变量定义
    Dim VarZZJGStep As Integer = 0, VarTreeviewIndex As Integer = 0, VarSaveExistStatus As Integer = 0, VarShowSaveStatus As Integer = 0, VarMaxRowCount As Integer = 0
    Dim VarBakDataSet As DataSet = New DataSet, VarZZCreateBody As String = "", VarZZCreateHead As String = "", VarTmpFileName As String = ""
    Public 网络新闻地址 As String = "", 特价机票地址 As String = "", 淘宝购物地址 As String = "", 天气预报地址 As String = ""

    Dim MyIntNetStatus As Integer = 0, MyBln38Test As Boolean = False, MyStrUserHead As String = "", MyIntCheckNewEmailTimer As Integer = 60, MyStrMyGetMailID As String = ""
    Dim MyStrGetNewEmailNum As String = "", MyGetEmailHead As String = "", MyGetEmailSrc As String = "", MyGetEmailFtpFile As String = ""
    Dim MyEmailPostIndexObj As ListViewItem = Nothing, MyEmailReadIndexObj As ListViewItem = Nothing, MyBlnDeleteEmailFTPed As Boolean = False, MyIntInitStep As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base class dispose the form even if disposing the component list
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region
#Region "窗口、托盘与菜单"
    Dim 退出程序 As Boolean '退出菜单设它，关闭窗口才真正退出

    Friend Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An exception stops loading at the step where it happens and is only logged, so every
        ' later step, such as starting the timers or opening desktop notes, is skipped.
        Try
            SkinEngine1.SkinFile = 读取设置("设置", "程序皮肤", PubPublic)
            程序设置ToolStripMenuItem.Text = "软件声音" & IIf(读取设置("设置", "软件声音", PubPublic) = "0", "(关)", "(开)")
            '未注册时显示注册入口和已试用的天数
            ToolStripStatusLabel2注册程序.Text = "注册程序(已试用" & 已使用天数 & "天)"
            ToolStripStatusLabel2注册程序.Visible = Not 已注册
            程序注册ToolStripMenuItem.Visible = Not 已注册
            读取全部列表()
            '可选的标签页只在设置中的开关打开时留在视图中，菜单文字照开关写
            Dim 页() As TabPage = {TabPage1网络新闻, TabPage1特价机票, TabPage1淘宝购物, TabPage1网址收藏夹, TabPage1我的软件}
            ' Must stay index-aligned with 页: menu item i shows and toggles page i.
            Dim 菜单() As ToolStripMenuItem = {网络新闻ToolStripMenuItem, 特价机票ToolStripMenuItem, 淘宝购物ToolStripMenuItem, 网址收藏夹ToolStripMenuItem, 我的软件ToolStripMenuItem1}
            For i As Integer = 0 To 页.Length - 1
                ' Strips the prefix from the page name, e.g. TabPage1网络新闻 gives 网络新闻, which serves
                ' as both the settings section and the suffix of the key 添加网络新闻.
                Dim 名 As String = 页(i).Name.Replace("TabPage1", "")
                ' Only the stored value "1" counts as on; any other value keeps the page out.
                Dim 开 As Boolean = 读取设置(名, "添加" & 名, PubPublic) = "1"
                菜单(i).Text = IIf(开, "删除", "添加") & 名
                ' Remove only detaches the page from the control; its form field still holds it.
                If Not 开 Then TabControl1.TabPages.Remove(页(i))
            Next
            '天气预报面板照开关：显示时标签控件让出面板的高度
            Dim 显示天气 As Boolean = 读取设置("天气预报", "显示天气预报", PubPublic) = "1"
            天气预报ToolStripMenuItem.Text = IIf(显示天气, "隐藏天气预报", "显示天气预报")
            WebBrowser2天气预报.Visible = 显示天气
            ' The height is taken off only when the panel is shown, so otherwise the tab control
            ' keeps its designed height.
            If 显示天气 Then TabControl1.Height -= WebBrowser2天气预报.Height
            ' The memo is read as UTF-8 from the program folder; without the file the box keeps
            ' its designed text.
            If File.Exists(Application.StartupPath & "\备忘录.txt") Then RichTextBox1备忘录.Text = File.ReadAllText(Application.StartupPath & "\备忘录.txt", System.Text.Encoding.UTF8)
            日程定时提醒()
            Timer检测日志提醒.Enabled = True
            ' At 500 ms the tray icon alternates shown and hidden every tick, so a blink cycle
            ' lasts one second.
            Timer2.Interval = 500
            Timer2.Enabled = True
            ' The tray tooltip is refreshed every five seconds.
            Timer3.Interval = 5000
            Timer3.Enabled = True
            '嵌入桌面的便签纸显示在桌面上
            For Each r As DataRow In 数据库连接串.DataTable("select * from 便签纸 where 嵌入=1").Rows
                Dim 桌面便签 As New 嵌入桌面便签纸
                ' The appended comma guarantees a second element, so index 1 exists even for a
                ' single number; "120,45" gives X 120 and Y 45.
                Dim 位置() As String = (r("位置").ToString & ",").Split(",")
                桌面便签.便签id = r("id")
                桌面便签.背景1 = r("背景颜色").ToString
                桌面便签.字体1 = r("字体颜色").ToString
                桌面便签.背景 = 十六进制颜色.HexToRGB(桌面便签.背景1)
                桌面便签.字体 = 十六进制颜色.HexToRGB(桌面便签.字体1)
                桌面便签.Label1时间.Text = r("时间").ToString
                桌面便签.内容 = r("内容").ToString
                桌面便签.针头 = r("便签样式")
                桌面便签.位置X = Val(位置(0))
                桌面便签.位置Y = Val(位置(1))
                便签总数组.Add(桌面便签)
                桌面便签.Show()
            Next
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '分类、日志、今天的日志提醒、日程、便签纸和我的软件（读取我的软件 是追加，先清空）
    Private Sub 读取全部列表()
        ev("更新列表框数据", Nothing, 1)
        读取日志("")
        提醒日志表.Clear()
        ' Takes diary entries whose 提醒 value begins with 1.
        For Each r As DataRow In 数据库连接串.查询(Notes_XmlHelper.ConnString, "select 日志id,标题,日历时间 from 日志 where 提醒 like '1%'").Rows
            ' Keeps only entries whose calendar time is a valid date falling today; entries with
            ' non-dates or other days are skipped, and the full date and time are kept.
            If IsDate(r("日历时间")) AndAlso CDate(r("日历时间")).Date = Today Then 提醒日志表.Rows.Add(r("日志id"), r("标题"), CDate(r("日历时间")))
        Next
        提醒日志标题id.DataPropertyName = "id" : 提醒日志时间.DataPropertyName = "时间" : 提醒日志标题.DataPropertyName = "标题"
        ' The same table object drives the tray blinking in Timer2 and the tooltip in Timer3.
        DataGridView1日志提醒.DataSource = 提醒日志表
        刷新日程表格()
        日程表格()
        刷新便签纸()
        ListView1我的软件.Items.Clear()
        ImageList2我的软件小.Images.Clear()
        ImageList2我的软件大.Images.Clear()
        读取我的软件()
    End Sub

    Private Sub 重新加定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重新加定ToolStripMenuItem.Click
        ' Reuses the full load sequence as a manual refresh; a failure is only logged.
        Try
            读取全部列表()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '关闭窗口只是缩到托盘
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Not 退出程序 Then
                ' Cancelling keeps the form and its timers alive, so reminders and tray blinking
                ' go on while it is hidden.
                e.Cancel = True
                Me.Hide()
            End If
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub NotifyIcon1托盘_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1托盘.MouseClick
        ' Only the left button restores the window; other buttons do nothing here.
        If e.Button = MouseButtons.Left Then 返回系统ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub 返回系统ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 返回系统ToolStripMenuItem.Click
        Try
            Me.Show()
            ' Show alone would leave a minimized window minimized, so the state is reset to Normal
            ' before it is brought to the front.
            Me.WindowState = FormWindowState.Normal
            Me.Activate()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub 退出系统ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出系统ToolStripMenuItem.Click
        ' A confirmed exit reuses the direct-exit handler rather than repeating its steps.
        If MsgBox("确定要退出系统吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "退出系统") = MsgBoxResult.Yes Then 直接退出系统ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub 直接退出系统ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 直接退出系统ToolStripMenuItem.Click
        退出程序 = True
        Application.Exit()
    End Sub

    '注册对话框；注册提示定时器只提示一次
    Private Sub 程序注册ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 程序注册ToolStripMenuItem.Click, ToolStripStatusLabel2注册程序.Click, Timer4注册提示.Tick
        Try
            ' The timer is stopped before the modal dialog opens; otherwise it would keep ticking
            ' and open another dialog on each tick.
            Timer4注册提示.Enabled = False
            Dim 注册窗口 As New 程序注册
            注册窗口.ShowDialog()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub 程序皮肤ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 程序皮肤ToolStripMenuItem.Click
        Try
            Dim 皮肤 As New OpenFileDialog
            皮肤.Filter = "皮肤文件(*.ssk)|*.ssk|所有文件(*.*)|*.*"
            ' Cancelling the dialog leaves the skin unchanged; on OK the skin applies at once and
            ' the saved path is reapplied by Form1_Load on the next start.
            If 皮肤.ShowDialog() = DialogResult.OK Then
                SkinEngine1.SkinFile = 皮肤.FileName
                写入设置("设置", "程序皮肤", 皮肤.FileName, PubPublic)
            End If
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '软件声音开关，菜单文字显示开或关
    Private Sub 程序设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 程序设置ToolStripMenuItem.Click
        Try
            写入设置("设置", "软件声音", IIf(读取设置("设置", "软件声音", PubPublic) = "0", "1", "0"), PubPublic)
            程序设置ToolStripMenuItem.Text = "软件声音" & IIf(读取设置("设置", "软件声音", PubPublic) = "0", "(关)", "(开)")
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '桌面和开始菜单的快捷方式
    Private Sub 程序快捷方式_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 发送到桌面ToolStripMenuItem.Click, 取消桌面快捷方式ToolStripMenuItem.Click, 发送到开始菜单ToolStripMenuItem.Click, 删除开始菜单快捷方式ToolStripMenuItem.Click
        Try
            ' The desktop is the default; the two start-menu items switch to the Programs folder.
            Dim 目录 As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            If sender Is 发送到开始菜单ToolStripMenuItem Or sender Is 删除开始菜单快捷方式ToolStripMenuItem Then 目录 = Environment.GetFolderPath(Environment.SpecialFolder.Programs)
            'Mono 没有开始菜单目录：用 Windows 上它在应用数据下的位置
            If 目录 = "" Then 目录 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Microsoft", "Windows", "Start Menu", "Programs")
            ' Create and delete use the same file name, so deleting finds the shortcut that
            ' creating made.
            Dim 文件 As String = Path.Combine(目录, "dralerix.lnk")
            If sender Is 发送到桌面ToolStripMenuItem Or sender Is 发送到开始菜单ToolStripMenuItem Then
                ' Makes sure the folder exists before the shortcut is saved into it.
                Directory.CreateDirectory(目录)
                ' Builds the shortcut through the Windows Script Host COM object, pointing it at
                ' this executable and its folder.
                Dim 快捷方式 As IWshRuntimeLibrary.IWshShortcut = New IWshRuntimeLibrary.WshShell().CreateShortcut(文件)
                快捷方式.TargetPath = Application.ExecutablePath
                快捷方式.WorkingDirectory = Application.StartupPath
                快捷方式.Save()
                FormStyle.Information(InformationHeader & "已建立快捷方式：" & 文件, "反馈信息")
            ElseIf File.Exists(文件) Then
                File.Delete(文件)
                FormStyle.Information(InformationHeader & "已删除快捷方式：" & 文件, "反馈信息")
            Else
                FormStyle.Information(InformationHeader & "没有找到快捷方式：" & 文件, "反馈信息")
            End If
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '开机启动：注册表 Run 下的 dralerix
    Private Sub 开机启动ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 开机启动ToolStripMenuItem1.Click, 取消启动ToolStripMenuItem.Click
        Try
            ' Opens the current user's Run key, creating it if absent, and always returns it
            ' writable.
            Dim 启动项 As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            If sender Is 开机启动ToolStripMenuItem1 Then
                启动项.SetValue("dralerix", """" & Application.ExecutablePath & """")
                FormStyle.Information(InformationHeader & "已设为开机启动。", "反馈信息")
            ElseIf 启动项.GetValue("dralerix") IsNot Nothing Then
                启动项.DeleteValue("dralerix")
                FormStyle.Information(InformationHeader & "已取消开机启动。", "反馈信息")
            Else
                FormStyle.Information(InformationHeader & "本程序没有设为开机启动。", "反馈信息")
            End If
            启动项.Close()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '关于与主页（不连网）
    Private Sub 关于程序ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于程序ToolStripMenuItem1.Click, ToolStripStatusLabel1.Click, PictureBoxlogo.Click
        MsgBox("dralerix⇒v2.0" & vbCrLf & "该程序由易软天创软件工作室蓝基开发" & vbCrLf & "一起学习网络、生活、工作！", MsgBoxStyle.Information, "关于程序")
    End Sub

    Private Sub 使用帮助ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使用帮助ToolStripMenuItem.Click, ToolStripStatusLabel2使用帮助.Click
        MsgBox("小提示：右键分类列表可以添加新分类、修改分类和删除分类." & vbCrLf & "小提示：你可以收藏重要的内容，右键收藏的内容可以进行修改的操作" & vbCrLf & "小提示：我的软件中图标下面是启动程序，右键图标可以删除或修改图标快键方式" & vbCrLf & "小提示：关闭窗口时程序缩到托盘，点击托盘图标返回；退出请用「直接退出系统」.", MsgBoxStyle.Information, "使用帮助")
    End Sub

    Private Sub 反馈建议ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 反馈建议ToolStripMenuItem.Click
        MsgBox("使用过程中遇到操作疑问或建议，请记下来告诉我们。" & vbCrLf & "程序出错的记录在程序目录的「错误日志.txt」中，反馈时请一并附上。", MsgBoxStyle.Information, "反馈建议")
    End Sub

    '广告服务不再重建：新窗口一律取消，不点击任何广告，自动点击定时器到时即停
    Private Sub WebBrowserad广告_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowserad广告.NewWindow, WebBrowser网络新闻.NewWindow
        Try
            ' Cancels every new-window request from both browsers, so no separate browser window
            ' opens.
            e.Cancel = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer自动点击_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer自动点击.Tick, WebBrowsere爱广爱告.DocumentCompleted
        ' Stops the timer on its first tick, and also whenever that browser finishes loading a
        ' document.
        Timer自动点击.Enabled = False
    End Sub

    '窗口在托盘里而今天有日志提醒时，托盘图标闪烁（托盘参数1 记亮灭）
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        托盘参数1 = IIf(提醒日志表.Rows.Count > 0 And Not Me.Visible, 1 - 托盘参数1, 0)
        NotifyIcon1托盘.Visible = 托盘参数1 = 0
    End Sub

    '托盘提示文字带上今天的日志提醒条数
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' With three reminders the text gains "：今天有3条日志提醒"; with none only the program name is
        ' shown.
        NotifyIcon1托盘.Text = "dralerix" & IIf(提醒日志表.Rows.Count > 0, "：今天有" & 提醒日志表.Rows.Count & "条日志提醒", "")
    End Sub
#End Region
End Class
