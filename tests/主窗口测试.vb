Imports System.Drawing
Imports Microsoft.Win32

Public Class 主窗口测试
    Inherits 测试环境

    <Fact>
    Public Sub 窗口载入时各列表从数据库填好_重新加定不重复()
        插入日志("insert into 日志 (标题,分类,提醒,日历时间) values('今天的约定','工作','1我在今天和家人有个约定。','" & Now & "')")
        插入日志("insert into 日志 (标题,分类,提醒,日历时间) values('昨天的约定','工作','1','" & Now.AddDays(-1) & "')")
        执行(数据库连接串.数据库连接串(), "insert into 日程 (开始时间,标题,提醒) values('" & Now & "','交报告','每日')")
        执行(数据库连接串.数据库连接串(), "insert into 便签纸 (内容,字体颜色,背景颜色,位置,便签样式,嵌入,时间) values('桌面便签','#000080','#FFFF80','300,200',2,1,'" & Now & "')")
        执行(数据库连接串.数据库连接串(), "insert into 便签纸 (内容,字体颜色,背景颜色,位置,便签样式,嵌入,时间) values('列表便签','','#FFFFFF','100,100',0,0,'" & Now & "')")
        File.WriteAllText(Application.StartupPath & "\备忘录.txt", "今天买菜")
        File.WriteAllText(Application.StartupPath & "\包含文件.txt", xmlPath分类)
        写入设置("设置", "程序皮肤", "蓝色.ssk", PubPublic)
        Try
            主窗口.Form1_Load(主窗口, EventArgs.Empty)
            Assert.Equal(3, 主窗口.ListBox1分类.Items.Count)
            Assert.Equal(2, DataTable日志.Rows.Count)
            Assert.Equal("1", 主窗口.lblPageCount.Text)
            Assert.Equal("今天的约定", 提醒日志表.Rows.Cast(Of DataRow).Single()("标题"))
            Assert.Same(提醒日志表, 主窗口.DataGridView1日志提醒.DataSource)
            Assert.Equal(1, CType(主窗口.DataGridView1日程.DataSource, DataTable).Rows.Count)
            Assert.Equal(1, CType(主窗口.DataGridView1日程每天提醒.DataSource, DataTable).Rows.Count)
            Assert.Equal(2, CType(主窗口.DataGridView1便签纸.DataSource, DataTable).Rows.Count)
            Dim 便签 As 嵌入桌面便签纸 = 便签总数组.Cast(Of 嵌入桌面便签纸).Single()
            Assert.Equal(New Point(300, 200), 便签.Location)
            Assert.Equal(Color.FromArgb(255, 255, 128).ToArgb, 便签.BackColor.ToArgb)
            Assert.Equal("桌面便签", 便签.TextBox1内容.Text)
            Assert.Equal("今天买菜", 主窗口.RichTextBox1备忘录.Text)
            Assert.Equal("蓝色.ssk", 主窗口.SkinEngine1.SkinFile)
            Assert.True(主窗口.Timer检测日志提醒.Enabled)
            Assert.True(主窗口.程序注册ToolStripMenuItem.Available)
            Assert.Equal(1, 主窗口.ListView1我的软件.Items.Count)
            主窗口.重新加定ToolStripMenuItem.PerformClick()
            Assert.Equal(1, 主窗口.ListView1我的软件.Items.Count)
            Assert.Equal(1, 主窗口.ImageList2我的软件大.Images.Count)
        Finally
            For Each f As Form In 便签总数组
                f.Close()
            Next
            便签总数组.Clear()
            File.Delete(Application.StartupPath & "\备忘录.txt")
            File.Delete(Application.StartupPath & "\包含文件.txt")
        End Try
    End Sub

    <Fact>
    Public Sub 载入时天气预报面板与标签菜单照开关_隐藏后标签控件回到原高()
        主窗口.Show()
        Dim 高度 As Integer = 主窗口.TabControl1.Height
        Try
            主窗口.Form1_Load(主窗口, EventArgs.Empty)
            Assert.Equal({"显示天气预报", "添加网络新闻"}, {主窗口.天气预报ToolStripMenuItem.Text, 主窗口.网络新闻ToolStripMenuItem.Text})
            Assert.False(主窗口.WebBrowser2天气预报.Visible)
            写入设置("天气预报", "显示天气预报", "1", PubPublic)
            写入设置("网络新闻", "添加网络新闻", "1", PubPublic)
            主窗口.Form1_Load(主窗口, EventArgs.Empty)
            Assert.Equal({"隐藏天气预报", "删除网络新闻"}, {主窗口.天气预报ToolStripMenuItem.Text, 主窗口.网络新闻ToolStripMenuItem.Text})
            Assert.True(主窗口.WebBrowser2天气预报.Visible)
            Assert.Equal(高度 - 主窗口.WebBrowser2天气预报.Height, 主窗口.TabControl1.Height)
            主窗口.天气预报ToolStripMenuItem.PerformClick()
            Assert.False(主窗口.WebBrowser2天气预报.Visible)
            Assert.Equal(高度, 主窗口.TabControl1.Height)
        Finally
            主窗口.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub 关闭窗口缩到托盘_返回系统带回_退出系统答否不退出()
        主窗口.Show()
        主窗口.Close()
        Assert.False(主窗口.IsDisposed)
        Assert.False(主窗口.Visible)
        主窗口.返回系统ToolStripMenuItem.PerformClick()
        Assert.True(主窗口.Visible)
        Dim 问了 As Boolean = False
        应答模态窗口(Sub(f)
                       问了 = True
                       f.DialogResult = DialogResult.No
                   End Sub)
        主窗口.退出系统ToolStripMenuItem.PerformClick()
        Assert.True(问了)
        Assert.True(主窗口.Visible)
        主窗口.Hide()
    End Sub

    <Fact>
    Public Sub 快捷方式菜单建立又删除lnk()
        Dim 开始菜单 As String = Environment.GetFolderPath(Environment.SpecialFolder.Programs)
        If 开始菜单 = "" Then 开始菜单 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Microsoft", "Windows", "Start Menu", "Programs")
        For Each 项 In {({主窗口.发送到桌面ToolStripMenuItem, 主窗口.取消桌面快捷方式ToolStripMenuItem}, Environment.GetFolderPath(Environment.SpecialFolder.Desktop)),
                        ({主窗口.发送到开始菜单ToolStripMenuItem, 主窗口.删除开始菜单快捷方式ToolStripMenuItem}, 开始菜单)}
            Dim 文件 As String = Path.Combine(项.Item2, "dralerix.lnk")
            项.Item1(0).PerformClick()
            Assert.Equal(Application.ExecutablePath, New IWshRuntimeLibrary.WshShell().CreateShortcut(文件).TargetPath)
            项.Item1(1).PerformClick()
            Assert.False(File.Exists(文件))
            项.Item1(1).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub 开机启动写入又取消Run值()
        主窗口.开机启动ToolStripMenuItem1.PerformClick()
        Assert.Contains(Application.ExecutablePath, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("dralerix").ToString)
        主窗口.取消启动ToolStripMenuItem.PerformClick()
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("dralerix"))
    End Sub

    <Fact>
    Public Sub 注册对话框拒绝注册码_提示定时器停下()
        Dim 提示了 As Boolean = False
        应答模态窗口(Sub(f)
                       应答模态窗口(Sub(m)
                                      提示了 = True
                                      m.Close()
                                  End Sub)
                       CType(f, 程序注册).TextBox1注册码.Text = "ABCD-1234"
                       CType(f, 程序注册).Button1注册.PerformClick()
                       f.Close()
                   End Sub)
        主窗口.Timer4注册提示.Interval = 60000
        主窗口.Timer4注册提示.Enabled = True
        主窗口.程序注册ToolStripMenuItem.PerformClick()
        Assert.True(提示了)
        Assert.False(已注册)
        Assert.False(主窗口.Timer4注册提示.Enabled)
    End Sub

    <Fact>
    Public Sub 软件声音菜单切换设置与文字()
        主窗口.程序设置ToolStripMenuItem.PerformClick()
        Assert.Equal("0", 读取设置("设置", "软件声音", PubPublic))
        Assert.Equal("软件声音(关)", 主窗口.程序设置ToolStripMenuItem.Text)
        主窗口.程序设置ToolStripMenuItem.PerformClick()
        Assert.Equal("1", 读取设置("设置", "软件声音", PubPublic))
        Assert.Equal("软件声音(开)", 主窗口.程序设置ToolStripMenuItem.Text)
    End Sub
End Class
