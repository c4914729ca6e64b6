Imports System.Reflection

Public Class 网页软件测试
    Inherits 测试环境

    '点收藏夹页面上的链接：状态栏文字（前 6 个字符被程序去掉）是链接地址；Mono 没有网页引擎，NewWindow 由测试引发
    Private Sub 点链接(ByVal 地址 As String)
        GetType(WebBrowserBase).GetField("status", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(主窗口.WebBrowser2网址收藏夹, "快捷方式: " & 地址)
        引发(主窗口.WebBrowser2网址收藏夹, "OnNewWindow", New ComponentModel.CancelEventArgs)
    End Sub

    Private Shared Function 网址() As DataTable
        Return 数据库连接串.DataTable("select * from 快捷网址 order by ID")
    End Function

    Private Shared Function 页面() As String
        Return Net.WebUtility.HtmlDecode(File.ReadAllText(Path.Combine(Application.StartupPath, "iee_press.htm")))
    End Function

    Private Shared Sub 加两个网址()
        数据库连接串.执行(数据库连接串.数据库连接串(), "insert into 快捷网址(排序ID,标题,网址) values(2,'新浪','http://sina.com.cn'),(1,'百度','http://baidu.com')")
    End Sub

    <Fact>
    Public Sub 网络新闻菜单点两次先加标签再去掉()
        Dim 页 As TabPage = 主窗口.TabPage1网络新闻
        Assert.False(主窗口.TabControl1.TabPages.Contains(页))
        主窗口.Show()
        主窗口.网络新闻ToolStripMenuItem.PerformClick()
        Assert.Same(页, 主窗口.TabControl1.SelectedTab)
        主窗口.网络新闻ToolStripMenuItem.PerformClick()
        主窗口.Hide()
        Assert.False(主窗口.TabControl1.TabPages.Contains(页))
    End Sub

    <Fact>
    Public Sub 收藏夹页面由快捷网址表按排序写出各链接()
        加两个网址()
        剑儿.刷新网址菜单("文件", "所有", 1)
        Dim 文 As String = 页面()
        Assert.True(文.IndexOf("百度") < 文.IndexOf("新浪"))
        Assert.Contains("<a href=""http://sina.com.cn"" target=""_blank"">新浪</a>", 文)
        Assert.Contains("http://myurl/更新网址/2", 文)
        Assert.Contains("http://myurl/删除网址/1", 文)
        Assert.Contains("http://myurl/添加到网址收藏夹", 文)
    End Sub

    <Fact>
    Public Sub 添加链接打开收藏夹对话框空栏不存填全才存()
        Dim 空栏时行数 As Integer = -1
        应答模态窗口(Sub(f)
                      Dim d As 收藏夹 = f
                      Try
                          d.TextBox1网址.Text = "http://qq.com"
                          d.Button1确定添加.PerformClick()
                          空栏时行数 = 网址().Rows.Count
                          d.TextBox1名称.Text = "腾讯"
                          d.Button1确定添加.PerformClick()
                      Finally
                          f.Close()
                      End Try
                  End Sub)
        点链接("http://myurl/添加到网址收藏夹")
        Assert.Equal(0, 空栏时行数)
        Assert.Equal("腾讯", 网址().Rows(0)("标题"))
        Assert.Equal(0L, 网址().Rows(0)("排序ID"))
        Assert.Contains("腾讯", 页面())
    End Sub

    <Fact>
    Public Sub 修改与删除链接改写快捷网址和页面()
        加两个网址()
        Dim 读到 As String = ""
        应答模态窗口(Sub(f)
                      Dim d As 收藏夹 = f
                      Try
                          读到 = d.TextBox1名称.Text & d.TextBox1网址.Text & d.TextBox1排序.Text
                          d.TextBox1名称.Text = "新浪网"
                          d.Button1确定添加.PerformClick()
                      Finally
                          f.Close()
                      End Try
                  End Sub)
        点链接("http://myurl/更新网址/1")
        Assert.Equal("新浪http://sina.com.cn2", 读到)
        Assert.Equal("新浪网", 网址().Rows(0)("标题"))
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.No)
        点链接("http://myurl/删除网址/2")
        Assert.Equal(2, 网址().Rows.Count)
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.Yes)
        点链接("http://myurl/删除网址/2")
        Assert.Equal(1, 网址().Rows.Count)
        Assert.DoesNotContain("百度", 页面())
        Assert.Contains("新浪网", 页面())
    End Sub

    Private ReadOnly 包含文件 As String = Path.Combine(Application.StartupPath, "包含文件.txt")

    '在软件目录下建几个文件，列表与包含文件从空开始
    Private Function 建文件(ByVal ParamArray 名字() As String) As String()
        Dim 目录 As String = Path.Combine(Application.StartupPath, "我的软件测试")
        Directory.CreateDirectory(目录)
        File.Delete(包含文件)
        主窗口.ListView1我的软件.Items.Clear()
        Dim 路径() As String = 名字.Select(Function(n) Path.Combine(目录, n)).ToArray()
        For Each p As String In 路径
            File.WriteAllText(p, "")
        Next
        Return 路径
    End Function

    '把文件拖到“我的软件”列表上
    Private Sub 拖入(ByVal 路径() As String)
        引发(主窗口.ListView1我的软件, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, 路径), 0, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
    End Sub

    Private Function 列表() As String()
        Return 主窗口.ListView1我的软件.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub 拖入的软件连快捷方式记入包含文件按序读回_只有换行符的文件也行()
        Dim p() As String = 建文件("甲.txt", "丁.txt", "乙.sh")
        Dim 快捷方式 As IWshRuntimeLibrary.IWshShortcut = New IWshRuntimeLibrary.WshShell().CreateShortcut(p(1).Replace("丁.txt", "丙.lnk"))
        快捷方式.TargetPath = p(1)
        快捷方式.Save()
        拖入({p(0), 快捷方式.FullName, p(2)})
        Assert.Equal(p, File.ReadAllLines(包含文件))
        主窗口.ListView1我的软件.Items.Clear()
        主窗口.读取我的软件()
        Assert.Equal({"甲", "丁", "乙"}, 列表())
        Assert.Equal(p(1), 主窗口.ListView1我的软件.Items(1).Tag)
        Assert.Equal("丁.txt", 主窗口.我的软件ToolStripMenuItem.DropDownItems(2).Text)
        File.WriteAllText(包含文件, p(2) & vbLf & p(0) & vbLf)
        主窗口.ListView1我的软件.Items.Clear()
        主窗口.读取我的软件()
        Assert.Equal({"乙", "甲"}, 列表())
    End Sub

    <Fact>
    Public Sub 移走的软件点击时报告并去掉_移前与删除都改写包含文件()
        Dim p() As String = 建文件("甲.txt", "乙.txt", "丙.txt")
        拖入(p)
        File.Delete(p(1))
        Directory.CreateDirectory(p(1))
        应答模态窗口(Sub(f) f.Close())
        主窗口.ListView1我的软件.Items(1).Selected = True
        引发(主窗口.ListView1我的软件, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal({"甲.txt", "乙.txt", "丙.txt"}, 列表())
        Directory.Delete(p(1))
        主窗口.ListView1我的软件.Items(1).Selected = True
        引发(主窗口.ListView1我的软件, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal({"甲.txt", "丙.txt"}, 列表())
        Assert.Equal({p(0), p(2)}, File.ReadAllLines(包含文件))
        主窗口.ListView1我的软件.Items(1).Selected = True
        主窗口.移到最前ToolStripMenuItem.PerformClick()
        Assert.Equal({p(2), p(0)}, File.ReadAllLines(包含文件))
        主窗口.ListView1我的软件.Items(0).Selected = True
        主窗口.删除ToolStripMenuItem.PerformClick()
        Assert.Equal({p(0)}, File.ReadAllLines(包含文件))
    End Sub

    <Fact>
    Public Sub 拖动排序_放回原处后单击别的项不移动()
        Dim p() As String = 建文件("甲.txt", "乙.txt", "丙.txt")
        拖入(p)
        Dim 表 As ListView = 主窗口.ListView1我的软件
        For Each 拖 As Integer In {0, 1}
            Dim 放 = 表.Items(If(拖 = 0, 2, 1)).Position
            引发(表, "OnItemDrag", New ItemDragEventArgs(MouseButtons.Left, 表.Items(拖)))
            引发(表, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 放.X + 2, 放.Y + 2, 0))
        Next
        Assert.Equal({p(1), p(0), p(2)}, File.ReadAllLines(包含文件))
        引发(表, "OnItemMouseHover", New ListViewItemMouseHoverEventArgs(表.Items(0)))
        引发(表, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal({p(1), p(0), p(2)}, File.ReadAllLines(包含文件))
    End Sub

    '托盘“小工具中心”的各项启动的是检查过的那个程序
    <Fact>
    Public Sub 托盘小工具启动所检查的程序()
        Dim 记录 As String = Path.Combine(Application.StartupPath, "启动记录.txt")
        File.Delete(记录)
        Dim 项 As New Dictionary(Of ToolStripMenuItem, String) From {{主窗口.ToolStripMenuItem27, "tuc.exe"}, {主窗口.ToolStripMenuItem31, "tyu.exe"}, {主窗口.ToolStripMenuItem32, "XLi.exe"}, {主窗口.ToolStripMenuItem8, "hu.exe"}}
        For Each 一项 In 项
            File.WriteAllText(cls_ip.apppath & 一项.Value, "#!/bin/sh" & vbLf & "echo " & 一项.Value & " >> '" & 记录 & "'" & vbLf)
            Process.Start("chmod", "+x " & cls_ip.apppath & 一项.Value).WaitForExit()
            一项.Key.PerformClick()
        Next
        For i As Integer = 1 To 50
            If File.Exists(记录) AndAlso File.ReadAllLines(记录).Length = 项.Count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(项.Values.OrderBy(Function(n) n), File.ReadAllLines(记录).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub 缺少的小工具在右下角说出文件名()
        主窗口.屏幕截屏工具ToolStripMenuItem.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.Controls.Count > 0 AndAlso f.Controls(0).Text.Contains(cls_ip.apppath & "yi.exe"))
    End Sub

    <Fact>
    Public Sub 数据备份打开程序配置保存策略与路径空路径不存()
        Dim 打开的 As Form = Nothing
        应答模态窗口(Sub(f)
                      打开的 = f
                      f.Close()
                  End Sub)
        主窗口.数据备份ToolStripMenuItem.PerformClick()
        Assert.IsType(Of 程序配置)(打开的)
        Dim d As New 程序配置
        d.Show()
        d.RadioButton1每周.Checked = True
        应答模态窗口(Sub(f) f.Close())
        d.Button1.PerformClick()
        Assert.Equal("", 数据库连接串.DataTable("select 定时策略 from 系统备份信息").Rows(0)(0))
        d.TextBox1备份路径.Text = Application.StartupPath
        应答模态窗口(Sub(f) f.Close())
        d.Button1.PerformClick()
        d = New 程序配置
        d.Show()
        Assert.True(d.RadioButton1每周.Checked)
        Assert.Equal(Application.StartupPath, d.TextBox1备份路径.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub 手工备份sdlt后能还原_备份或还原失败时说出来()
        Dim 目录 As String = Path.Combine(Application.StartupPath, "备份测试")
        If Directory.Exists(目录) Then Directory.Delete(目录, True)
        Directory.CreateDirectory(目录)
        Dim d As New 程序配置
        d.Show()
        Dim 失败 As Integer = 0
        Dim 答 As Action(Of Form) = Sub(f)
                                       失败 += 1
                                       f.Close()
                                   End Sub
        d.TextBox1手工备份路径.Text = Path.Combine(Application.StartupPath, "sdlt.mdb")
        应答模态窗口(答)
        d.Button3.PerformClick()
        Assert.Equal(1, 失败)
        d.TextBox1手工备份路径.Text = 目录
        应答模态窗口(Sub(f) f.Close())
        d.Button3.PerformClick()
        Dim 备份() As String = Directory.GetFiles(目录, "sdlt数据库备份(*).mdb")
        Assert.Single(备份)
        Assert.Equal(目录, 数据库连接串.DataTable("select 手工备份路径 from 系统备份信息").Rows(0)(0))
        加两个网址()
        d.TabControl1.SelectedTab = d.TabPage2
        应答模态窗口(答)
        d.Button5确定还原.PerformClick()
        Assert.Equal(2, 失败)
        d.TextBox1旧数据文件.Text = 备份(0)
        应答模态窗口(Sub(f) f.Close())
        d.Button5确定还原.PerformClick()
        d.Close()
        Assert.Equal(0, 网址().Rows.Count)
        Assert.True(贸度.程序继续)
    End Sub
End Class
