Public Class 基础测试
    Inherits 测试环境

    <Fact>
    Public Sub 插入日志得到新编号并能读回()
        Dim id As Integer = 插入日志("insert into 图片日志 (提醒说明,标题,分类,保护,提醒) values('','第一篇','工作',False,'0')")
        Dim id2 As Integer = 插入日志("insert into 图片日志 (提醒说明,标题,分类,保护,提醒) values('','第二篇','生活',True,'1')")
        Assert.Equal(id + 1, id2)
        主窗口.读取日志("")
        Assert.Equal(2, 日志总数)
        Assert.Equal("第二篇", 主窗口.dgvInfo.Rows(0).Cells("内容标题").Value)
        Assert.Equal(True, DataTable日志.Rows(0)("保护"))
        Assert.Equal(0, 插入日志("insert into 图片日志 (标题) select 标题 from 日志 where 0"))
    End Sub

    <Fact>
    Public Sub 试用检查拦下保存什么也不写()
        主窗口.ev("更新列表框数据", Nothing, 1)
        主窗口.TextBox1添加_标题.Text = "试用中的日志"
        主窗口.HtmlEditor1.BodyInnerText = "内容"
        主窗口.ComboBox1添加分类.SelectedIndex = 1
        引发(主窗口.Button1添加保存, "OnClick", EventArgs.Empty)
        Assert.Equal(0, 日志行数())
        Assert.Equal("试用中的日志", 主窗口.TextBox1添加_标题.Text)
        Assert.Contains("隐藏的字符串保持隐藏", File.ReadAllText(Path.Combine(Application.StartupPath, "错误日志.txt")))
    End Sub

    <Fact>
    Public Sub CheckString每次切换开关()
        Assert.False(CheckString("特价机票", "添加特价机票", "", PubPublic))
        Assert.True(CheckString("特价机票", "添加特价机票", "", PubPublic))
        Assert.False(CheckString("特价机票", "添加特价机票", "", PubPublic))
        Assert.False(CheckString("淘宝购物", "添加淘宝购物", "", PubPublic))
    End Sub

    <Fact>
    Public Sub 分类列表由分类文件填写()
        主窗口.ev("更新列表框数据", Nothing, 1)
        Assert.Equal(3, 主窗口.ListBox1分类.Items.Count)
        Assert.Equal("添加新分类", 主窗口.ComboBox1添加分类.Text)
        Assert.Equal("工作", 主窗口.ComboBox搜索分类.Items(2).ToString)
    End Sub
End Class
