
'日志：添加、列表与翻页、搜索、分类、查看修改删除、编辑器、到时提醒
Public Class 日志测试
    Inherits 测试环境

    Private Shared Sub 回答输入框(ByVal 文字 As String)
        应答模态窗口(Sub(f)
                       f.Controls.OfType(Of TextBox).First().Text = 文字
                       f.DialogResult = DialogResult.OK
                   End Sub)
    End Sub

    '照添加的 SQL 写一篇日志和它的内容
    Private Shared Function 写日志(ByVal 标题 As String, ByVal 分类 As String, ByVal 保护 As Boolean, ByVal 提醒 As String, ByVal 内容 As String) As Integer
        Dim id As Integer = 插入日志("insert into 图片日志 (提醒说明,标题,分类,保护,提醒) values('','" & 标题 & "','" & 分类 & "' ," & 保护 & ",'" & 提醒 & "')")
        Notes_XmlHelper.UpdateRow("insert into 图片日志内容 (id,内容) values(" & id & ",'" & 内容 & "')")
        Return id
    End Function

    Private Sub 翻页(ByVal 项 As ToolStripItem)
        引发(主窗口.bdnInfo, "OnItemClicked", New ToolStripItemClickedEventArgs(项))
    End Sub

    '点第一行的链接或按钮
    Private Sub 点格(ByVal 列 As String)
        引发(主窗口.dgvInfo, "OnCellContentClick", New DataGridViewCellEventArgs(主窗口.dgvInfo.Columns(列).Index, 0))
    End Sub

    <Fact>
    Public Sub 添加_提醒框显出日期_加密框没设密码就取消勾选()
        日志密码 = ""
        主窗口.Show()
        Try
            主窗口.TabControl1.SelectedTab = 主窗口.TabPage添加新内容
            主窗口.CheckBox1添加日志提醒.Checked = True
            Assert.True(主窗口.DateTimePicker1添加日志提醒日期.Visible)
            主窗口.CheckBox1添加日志提醒.Checked = False
            Assert.False(主窗口.DateTimePicker1添加日志提醒日期.Visible)
            应答模态窗口(Sub(f) f.Close())
            主窗口.CheckBox添加日志加密.Checked = True
            Assert.False(主窗口.CheckBox添加日志加密.Checked)
        Finally
            主窗口.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub 添加的插入_五列各归其位_提醒与内容能读回()
        Dim id As Integer = 写日志("约定", "生活", False, "1我在" & Now & "和家人有个约定。", "<p>内容</p>")
        主窗口.读取日志("")
        Dim r As DataRow = DataTable日志.Rows(0)
        Assert.Equal(id, r("日志id"))
        Assert.Equal("生活", r("所属分类"))
        Assert.Equal(1, r("是否提醒"))
        Assert.Equal("<p>内容</p>", r("内容"))
    End Sub

    <Fact>
    Public Sub 翻页_首页末页与越界页码都有提示()
        For i As Integer = 1 To 11
            写日志("第" & i & "篇", "工作", False, "0", "")
        Next
        主窗口.读取日志("")
        Assert.Equal(2, 主窗口.总页数)
        Dim 提示 As Integer = 0
        Dim 答 As Action(Of Form) = Sub(f)
                                       提示 += 1
                                       f.Close()
                                   End Sub
        应答模态窗口(答)
        翻页(主窗口.BindingNavigatorMovePreviousItem)
        Assert.Equal(1, 提示)
        翻页(主窗口.BindingNavigatorMoveNextItem)
        应答模态窗口(答)
        翻页(主窗口.BindingNavigatorMoveNextItem)
        Assert.Equal(2, 提示)
        Assert.Equal(2, 主窗口.当前页)
        Assert.Equal("第1篇", 主窗口.dgvInfo.Rows(0).Cells("内容标题").Value)
        主窗口.ToolStripTextBox1.Text = "0"
        应答模态窗口(答)
        翻页(主窗口.ToolStripLabel1)
        Assert.Equal(3, 提示)
        Assert.Equal(2, 主窗口.当前页)
        主窗口.ToolStripTextBox1.Text = "1"
        翻页(主窗口.ToolStripLabel1)
        Assert.Equal(10, 主窗口.dgvInfo.RowCount)
        Assert.Equal(11, 日志总数)
    End Sub

    <Fact>
    Public Sub 搜索_关键字内容分类加密提醒与日期()
        写日志("春天", "工作", False, "0", "花开")
        写日志("夏天", "生活", True, "0", "春雨")
        写日志("秋天", "生活", False, "1", "")
        主窗口.ev("更新列表框数据", Nothing, 1)
        Dim 结果 = Function() String.Join(",", DataTable日志.Rows.Cast(Of DataRow).Select(Function(r) r("标题")))
        Dim 搜 = Function()
                    引发(主窗口.Button确定搜索, "OnClick", EventArgs.Empty)
                    Return 结果()
                End Function
        主窗口.TextBox关键字.Text = "春"
        引发(主窗口.TextBox关键字, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("春天", 结果())
        主窗口.CheckBox1搜索内容.Checked = True
        Assert.Equal("夏天,春天", 搜())
        主窗口.ComboBox搜索分类.SelectedIndex = 3
        Assert.Equal("夏天", 搜())
        主窗口.TextBox关键字.Text = ""
        主窗口.CheckBox1搜索提醒.Checked = True
        Assert.Equal("秋天", 搜())
        主窗口.CheckBox1搜索提醒.Checked = False
        主窗口.CheckBox加密.Checked = True
        Assert.Equal("夏天", 搜())
        主窗口.CheckBox加密.Checked = False
        主窗口.DateTimePicker1搜索.Checked = True
        主窗口.DateTimePicker1搜索.Value = Today.AddDays(-1)
        Assert.Equal("", 搜())
        主窗口.DateTimePicker1搜索.Value = Today
        Assert.Equal("秋天,夏天", 搜())
        主窗口.TextBox关键字.Text = "it's"
        Assert.Equal("", 搜())
        主窗口.ListBox1分类.SelectedIndex = 1
        Assert.Equal("春天", 结果())
    End Sub

    <Fact>
    Public Sub 分类_添加改名删除写回分类文件_空名不收()
        写日志("周报", "工作", False, "0", "")
        Dim 类名 = Function() String.Join(",", Notes_XmlHelper.DataTableSELECT(xmlPath分类).Rows.Cast(Of DataRow).Select(Function(r) r("分类id") & r("类名")))
        回答输入框("读书")
        引发(主窗口.Button1添加新分类, "OnClick", EventArgs.Empty)
        回答输入框(" ")
        主窗口.添加分类ToolStripMenuItem.PerformClick()
        Assert.Equal("1写日记,2工作,3生活,4读书", 类名())
        Assert.Equal(4, 主窗口.ListBox1分类.Items.Count)
        主窗口.ListBox1分类.SelectedIndex = 1
        回答输入框("工作日")
        主窗口.修改分类ToolStripMenuItem.PerformClick()
        Assert.Equal("1写日记,2工作日,3生活,4读书", 类名())
        Assert.Equal("工作日", DataTable日志.Rows(0)("所属分类"))
        主窗口.ListBox1分类.SelectedIndex = 3
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.No)
        主窗口.删除选中ToolStripMenuItem.PerformClick()
        主窗口.ListBox1分类.SelectedIndex = 3
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.Yes)
        主窗口.删除选中ToolStripMenuItem.PerformClick()
        Assert.Equal("1写日记,2工作日,3生活", 类名())
        Assert.Equal(3, 主窗口.ComboBox搜索分类.Items.Count - 1)
    End Sub

    <Fact>
    Public Sub 查看_标题链接打开详细内容查看()
        Dim id As Integer = 写日志("秘密", "工作", True, "1", "<b>密文</b>")
        主窗口.读取日志("")
        点格("内容标题")
        Dim f As 详细内容查看 = Application.OpenForms.OfType(Of 详细内容查看).Single()
        Try
            Assert.Equal("秘密", f.Text)
            Assert.Equal("2", f.Label分类.Tag)
            Assert.Equal("0", f.Label加密.Tag)
            Assert.Equal(1, f.Label提醒.Tag)
            Assert.Equal(id, f.Button1修改本内容.Tag)
            Assert.Equal("<b>密文</b>", f.内容)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub 修改_保存写回数据库列表行与提醒表格()
        Dim id As Integer = 写日志("旧标题", "工作", False, "0", "<p>旧</p>")
        主窗口.读取日志("")
        提醒日志表.Rows.Clear()
        提醒日志表.Rows.Add(id, "旧标题", Now.AddHours(1))
        主窗口.提醒日志标题id.DataPropertyName = "id" : 主窗口.提醒日志标题.DataPropertyName = "标题" : 主窗口.提醒日志时间.DataPropertyName = "时间"
        主窗口.DataGridView1日志提醒.DataSource = 提醒日志表
        Dim 原内容 As String = Nothing
        应答模态窗口(Sub(f)
                       Dim c As 内容详细窗口 = f
                       原内容 = c.HtmlEditor1.HTML
                       c.TextBox1标题.Text = "新标题"
                       c.HtmlEditor1.HTML = "<p>More TEXT Here</p>"
                       c.CheckBox1提醒.Checked = True
                       c.DateTimePicker1.Value = New Date(Now.Year, Now.Month, IIf(Now.Day = 1, 2, 1), Now.Hour, 0, 0)
                       c.Button1修改.PerformClick()
                   End Sub)
        点格("内容修改")
        Assert.Equal("<p>旧</p>", 原内容)
        Dim 行 As DataRow = 数据库连接串.查询(Notes_XmlHelper.ConnString, "select * from 日志").Rows(0)
        Assert.Equal("新标题", 行("标题"))
        Assert.Equal("1", 行("提醒").ToString)
        Assert.Equal("工作", 行("分类"))
        Assert.Equal("<p>More TEXT Here</p>", 数据库连接串.查询(Notes_XmlHelper.ConnString, "select 内容 from 内容表").Rows(0)(0))
        Assert.Equal("新标题", 主窗口.dgvInfo.Rows(0).Cells("内容标题").Value)
        Assert.Equal("新标题", 主窗口.DataGridView1日志提醒.Rows(0).Cells("提醒日志标题").Value)
        Assert.Equal(1, 提醒日志表.Rows.Count)
        提醒日志表.Rows.Clear()
    End Sub

    <Fact>
    Public Sub 删除_先问_答否不删_答是删去日志与内容()
        Dim id As Integer = 写日志("要删的", "工作", False, "1", "<p>x</p>")
        提醒日志表.Rows.Clear()
        提醒日志表.Rows.Add(id, "要删的", Now)
        主窗口.读取日志("")
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.No)
        点格("内容删除")
        Assert.Equal(1, 日志行数())
        应答模态窗口(Sub(f) f.DialogResult = DialogResult.Yes)
        点格("内容删除")
        Assert.Equal(0, 日志行数())
        Assert.Equal(0, 数据库连接串.查询(Notes_XmlHelper.ConnString, "select * from 内容表").Rows.Count)
        Assert.Equal(0, 主窗口.dgvInfo.RowCount)
        Assert.Equal(0, 提醒日志表.Rows.Count)
    End Sub

    <Fact>
    Public Sub 编辑器_小图切换工具条_网络文章在空页面时不动编辑器()
        Dim 原样 As Boolean = 主窗口.HtmlEditor1.ShowToolBar
        For Each 图 As PictureBox In {主窗口.PictureBox1, 主窗口.PictureBox2, 主窗口.PictureBox4}
            引发(图, "OnClick", EventArgs.Empty)
            Assert.NotEqual(原样, 主窗口.HtmlEditor1.ShowToolBar)
            原样 = 主窗口.HtmlEditor1.ShowToolBar
        Next
        主窗口.HtmlEditor1.HTML = "<p>草稿</p>"
        引发(主窗口.Button1添加_网络文章, "OnClick", EventArgs.Empty)
        Assert.True(主窗口.Timer4浏览器转本地.Enabled)
        引发(主窗口.Timer4浏览器转本地, "OnTick", EventArgs.Empty)
        Assert.False(主窗口.Timer4浏览器转本地.Enabled)
        Assert.Equal("<p>草稿</p>", 主窗口.HtmlEditor1.HTML)
    End Sub

    <Fact>
    Public Sub 到时提醒_通知并从提醒表取下_未到的留着()
        写入设置("设置", "软件声音", "0", PubPublic)
        提醒日志表.Rows.Clear()
        提醒日志表.Rows.Add(1, "到了", Now.AddMinutes(-1))
        提醒日志表.Rows.Add(2, "还早", Now.AddHours(1))
        引发(主窗口.Timer检测日志提醒, "OnTick", EventArgs.Empty)
        Assert.Equal("还早", 提醒日志表.Rows.Cast(Of DataRow).Single()("标题"))
        Dim 通知 As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "日志提醒")
        Assert.Equal("到了", 通知.Controls(0).Text)
        通知.Close()
        提醒日志表.Rows.Clear()
    End Sub
End Class
