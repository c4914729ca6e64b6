Imports System.Drawing

Public Class 日程便签测试
    Inherits 测试环境

    Private Sub 加日程(ByVal 标题 As String, ByVal 时间 As Date, ByVal 提醒 As String, Optional ByVal 完成 As Integer = 0)
        数据库连接串.执行(数据库连接串.数据库连接串(), "insert into 日程 (开始时间,标题,提醒,完成) values ('" & CStr(时间) & "','" & 标题 & "','" & 提醒 & "'," & 完成 & ")")
    End Sub

    Private Function 主库(ByVal sql As String) As DataTable
        Return 数据库连接串.DataTable(sql)
    End Function

    '像用户点了表格里的按钮一样引发 CellContentClick
    Private Sub 点(ByVal 表格 As DataGridView, ByVal 列 As String, ByVal 行 As Integer)
        引发(表格, "OnCellContentClick", New DataGridViewCellEventArgs(表格.Columns(列).Index, 行))
    End Sub

    Private Function 列值(ByVal 表格 As DataGridView, ByVal 列 As String) As String()
        Return 表格.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(列).Value.ToString).ToArray()
    End Function

    <Fact>
    Public Sub 新建日程的保存停在试用检查()
        Dim 已保存 As Boolean = False
        应答模态窗口(Sub(f)
                   Dim d As 日程 = f
                   d.TextBox1.Text = "开会"
                   d.Button1.PerformClick()
                   已保存 = True
                   d.Close()
               End Sub)
        引发(主窗口.Button添加日程, "OnClick", EventArgs.Empty)
        Assert.True(已保存)
        Assert.Equal(0, 主库("select * from 日程").Rows.Count)
    End Sub

    <Fact>
    Public Sub 修改日程保存改动()
        加日程("旧标题", #1/2/2024 9:30:00 AM#, "")
        刷新日程表格()
        应答模态窗口(Sub(f)
                   Dim d As 日程 = f
                   Assert.Equal("旧标题", d.TextBox1.Text)
                   d.TextBox1.Text = "新标题"
                   d.CheckBox1提醒.Checked = True
                   d.RadioButton2每周.Checked = True
                   d.Button1.PerformClick()
                   d.Close()
               End Sub)
        点(主窗口.DataGridView1日程, "日程修改", 0)
        Dim r As DataRow = 主库("select * from 日程").Rows(0)
        Assert.Equal("新标题", r("标题"))
        Assert.Equal("每周", r("提醒"))
        Assert.Equal(#1/2/2024 9:30:00 AM#, CDate(r("开始时间")))
        Assert.Equal({"新标题"}, 列值(主窗口.DataGridView1每周提醒日程, "每周提醒日程内容"))
    End Sub

    <Fact>
    Public Sub 完成与删除日程并按种类列出提醒()
        加日程("乙", #1/5/2027#, "每月")
        加日程("甲", #12/20/2026#, "每日")
        刷新日程表格()
        日程表格()
        Assert.Equal({"甲", "乙"}, 列值(主窗口.DataGridView1日程, "日程内容"))
        Assert.Equal({"甲"}, 列值(主窗口.DataGridView1日程每天提醒, "每天提醒日程内容"))
        Assert.Equal({"乙"}, 列值(主窗口.DataGridView1每月提醒日程, "每月提醒日程内容"))
        点(主窗口.DataGridView1日程, "日程是否完成", 0)
        Assert.Equal({"已完成", "未完成"}, 列值(主窗口.DataGridView1日程, "日程是否完成1"))
        Assert.Equal(0, 主窗口.DataGridView1日程每天提醒.Rows.Count)
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.No)
        点(主窗口.DataGridView1日程, "日程删除", 1)
        Assert.Equal(2, 主库("select * from 日程").Rows.Count)
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.Yes)
        点(主窗口.DataGridView1日程, "日程删除", 1)
        Assert.Equal({"甲"}, 列值(主窗口.DataGridView1日程, "日程内容"))
        Assert.Equal(0, 主窗口.DataGridView1每月提醒日程.Rows.Count)
    End Sub

    <Fact>
    Public Sub 日程搜索按内容时间完成提醒筛选()
        加日程("周会", #3/1/2024 9:00:00 AM#, "每周")
        加日程("周报", #3/5/2024 9:00:00 AM#, "", 1)
        加日程("月报", #4/1/2024 9:00:00 AM#, "每月", 1)
        主窗口.TextBox1日程搜索内容.Text = "周"
        引发(主窗口.Button1日程搜索确定, "OnClick", EventArgs.Empty)
        Assert.Equal({"周会", "周报"}, 列值(主窗口.DataGridView1日程, "日程内容"))
        主窗口.TextBox1日程搜索内容.Text = ""
        主窗口.DateTimePicker1日程搜索开始时间.Value = #3/2/2024#
        主窗口.DateTimePicker1日程搜索开始时间.Checked = True
        主窗口.DateTimePicker2日程搜索结束时间.Value = #3/31/2024#
        主窗口.DateTimePicker2日程搜索结束时间.Checked = True
        引发(主窗口.Button1日程搜索确定, "OnClick", EventArgs.Empty)
        Assert.Equal({"周报"}, 列值(主窗口.DataGridView1日程, "日程内容"))
        主窗口.DateTimePicker1日程搜索开始时间.Checked = False
        主窗口.DateTimePicker2日程搜索结束时间.Checked = False
        主窗口.CheckBox1日程搜索完成.Checked = True
        主窗口.CheckBox1日程搜索提醒.Checked = True
        引发(主窗口.Button1日程搜索确定, "OnClick", EventArgs.Empty)
        主窗口.CheckBox1日程搜索完成.Checked = False
        主窗口.CheckBox1日程搜索提醒.Checked = False
        Assert.Equal({"月报"}, 列值(主窗口.DataGridView1日程, "日程内容"))
    End Sub

    <Fact>
    Public Sub 到时的日程按提醒种类弹出提醒窗口()
        If Now.Second > 55 Then Threading.Thread.Sleep(6000)
        Dim 现在 As Date = Now
        Dim 上月 As Date = IIf(现在.AddMonths(-1).Day = 现在.Day, 现在.AddMonths(-1), 现在.AddMonths(-2))
        加日程("一次到", 现在, "一次")
        加日程("一次未到", 现在.AddDays(-1), "一次")
        加日程("每日到", 现在.AddDays(-3), "每日")
        加日程("每日未到", 现在.AddMinutes(-1), "每日")
        加日程("每周到", 现在.AddDays(-14), "每周")
        加日程("每周未到", 现在.AddDays(-1), "每周")
        加日程("每月到", 上月, "每月")
        加日程("每月未到", 现在.AddDays(-7), "每月")
        加日程("不提醒", 现在, "")
        加日程("已完成", 现在, "一次", 1)
        日程定时提醒()
        Dim 到时 As Date = Now.AddSeconds(2.5)
        Do While Now < 到时
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Dim 提醒 As 日程提醒() = Application.OpenForms.OfType(Of 日程提醒).ToArray()
        Assert.Equal({"一次到", "每日到", "每周到", "每月到"}, 提醒.Select(Function(f) f.Label1提醒内容.Text).ToArray())
        '自动关闭的倒计时在走，详细 以只读的 提醒 状态打开日程
        Assert.True(提醒(0).Timer1.Enabled)
        Dim 详细 As 日程 = Nothing
        应答模态窗口(Sub(f)
                   详细 = f
                   f.Close()
               End Sub)
        提醒(0).Button1详细.PerformClick()
        Assert.Equal("一次到", 详细.TextBox1.Text)
        Assert.False(详细.Button1.Visible)
        主窗口.Timer1.Enabled = False
        For Each f As Form In 提醒
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub 备忘录保存到文件并由托盘菜单打开()
        主窗口.RichTextBox1备忘录.Text = "买牛奶" & vbLf & "交电费"
        引发(主窗口.Button保存备忘录, "OnClick", EventArgs.Empty)
        Assert.Equal("买牛奶" & vbLf & "交电费", File.ReadAllText(Application.StartupPath & "\备忘录.txt"))
        主窗口.TabControl1.SelectedIndex = 0
        引发(主窗口.备忘录ToolStripMenuItem, "OnClick", EventArgs.Empty)
        Assert.Same(主窗口.TabPage1备忘录, 主窗口.TabControl1.SelectedTab)
        主窗口.Hide()
        File.Delete(Application.StartupPath & "\备忘录.txt")
    End Sub

    <Fact>
    Public Sub 添加便签的颜色存下并读回_空便签不收()
        应答模态窗口(Sub(f)
                   Dim d As 便签纸 = f
                   d.Button1确定添加.PerformClick()
                   d.TextBox1.Text = "浇花"
                   d.ComboBox1背景颜色选择.Text = "#FFFF80"
                   d.ComboBox1字体颜色.Text = "#0000FF"
                   d.ComboBox1便签针头.SelectedIndex = 2
                   d.Button1确定添加.PerformClick()
                   d.Close()
               End Sub)
        引发(主窗口.Button1添加便签纸, "OnClick", EventArgs.Empty)
        Dim r As DataRow = 主库("select * from 便签纸").Rows(0)
        Assert.Equal(1, 主库("select * from 便签纸").Rows.Count)
        Assert.Equal({"#FFFF80", "#0000FF", "2", "1"}, {r("背景颜色"), r("字体颜色"), r("便签样式").ToString, r("嵌入").ToString})
        Assert.Equal({"浇花"}, 列值(主窗口.DataGridView1便签纸, "便签纸内容"))
        Assert.Equal({"#FFFF80"}, 列值(主窗口.DataGridView1便签纸, "便签纸背景"))
        Dim 桌面 As 嵌入桌面便签纸 = 便签总数组(0)
        Assert.Equal(Color.FromArgb(255, 255, 128).ToArgb, 桌面.TextBox1内容.BackColor.ToArgb)
        Assert.Equal(Color.Blue.ToArgb, 桌面.TextBox1内容.ForeColor.ToArgb)
        Assert.Equal({"●", Color.Green.Name}, {桌面.Label1针头.Text, 桌面.Label1针头.ForeColor.Name})
        桌面.Close()
        便签总数组.Clear()
    End Sub

    <Fact>
    Public Sub 便签表格的修改缩进与删除()
        数据库连接串.执行(数据库连接串.数据库连接串(), "insert into 便签纸 (内容,字体颜色,背景颜色,位置,便签样式,嵌入) values ('旧便签','#FF0000','#00FF00','300,200',3,1)")
        刷新便签纸()
        Dim 旧窗口 As New 嵌入桌面便签纸 With {.便签id = CInt(主库("select id from 便签纸").Rows(0)(0))}
        便签总数组.Add(旧窗口)
        旧窗口.Show()
        应答模态窗口(Sub(f)
                   Dim d As 便签纸 = f
                   Assert.Equal({"旧便签", "#00FF00", "#FF0000", "3", "300", "200"}, {d.TextBox1.Text, d.ComboBox1背景颜色选择.Text, d.ComboBox1字体颜色.Text, d.ComboBox1便签针头.SelectedIndex.ToString, d.坐标X.ToString, d.坐标Y.ToString})
                   d.TextBox1.Text = "新便签"
                   d.Button1确定添加.PerformClick()
               End Sub)
        点(主窗口.DataGridView1便签纸, "便签修改", 0)
        Assert.Equal("新便签", 主库("select 内容 from 便签纸").Rows(0)(0))
        Assert.Equal("300,200", 主库("select 位置 from 便签纸").Rows(0)(0))
        Dim 新窗口 As 嵌入桌面便签纸 = 便签总数组(0)
        Assert.True(旧窗口.IsDisposed)
        Assert.Equal(New Point(300, 200), 新窗口.Location)
        点(主窗口.DataGridView1便签纸, "便签纸嵌入桌面", 0)
        Assert.Equal(0, 便签总数组.Count)
        Assert.True(新窗口.IsDisposed)
        Assert.Equal({"列表"}, 列值(主窗口.DataGridView1便签纸, "便签纸状态"))
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.Yes)
        点(主窗口.DataGridView1便签纸, "便签纸删除", 0)
        Assert.Equal(0, 主库("select * from 便签纸").Rows.Count)
        Assert.Equal(0, 主窗口.DataGridView1便签纸.Rows.Count)
    End Sub
End Class
