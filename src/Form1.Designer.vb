Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2注册程序 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2使用帮助 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2万年历 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1分类 = New System.Windows.Forms.GroupBox()
        Me.Button1添加新分类 = New System.Windows.Forms.Button()
        Me.PictureBoxlogo = New System.Windows.Forms.PictureBox()
        Me.ListBox1分类 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip分类 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.添加分类ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.修改分类ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.删除选中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkinEngine1 = New Sunisoft.IrisSkin.SkinEngine(CType(Me, System.ComponentModel.Component))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage内容列表 = New System.Windows.Forms.TabPage()
        Me.Label版本 = New System.Windows.Forms.Label()
        Me.bdnInfo = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.txtCurrentPage = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.lblPageCount = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBox1内容列表_内容列表 = New System.Windows.Forms.GroupBox()
        Me.WebBrowsere爱广爱告反馈 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowsere爱广爱告 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2tj = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.DataGridView1日志提醒 = New System.Windows.Forms.DataGridView()
        Me.提醒日志标题id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.提醒日志标题 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.提醒日志时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.内容序号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容标题 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.内容类别 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容日期 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容加密 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容加密1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.内容提醒 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内容提醒1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.内容修改 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.内容删除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox1内容列表_设置 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1搜索内容 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1搜索 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox加密 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1搜索提醒 = New System.Windows.Forms.CheckBox()
        Me.Button确定搜索 = New System.Windows.Forms.Button()
        Me.ComboBox搜索分类 = New System.Windows.Forms.ComboBox()
        Me.TextBox关键字 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage添加新内容 = New System.Windows.Forms.TabPage()
        Me.PictureBox1添加内容等待 = New System.Windows.Forms.PictureBox()
        Me.Button1添加_网络文章 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ListBox1本地地址 = New System.Windows.Forms.ListBox()
        Me.ListBox1网络地址 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1添加分类 = New System.Windows.Forms.ComboBox()
        Me.Button1添加保存 = New System.Windows.Forms.Button()
        Me.CheckBox1添加保存图片 = New System.Windows.Forms.CheckBox()
        Me.CheckBox添加日志加密 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1添加日志提醒 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1添加日志提醒日期 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1添加_标题 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HtmlEditor1 = New Sonic.HtmlEditor.HtmlEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage1我的日程 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1日程搜索完成 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1日程搜索提醒 = New System.Windows.Forms.CheckBox()
        Me.Button1日程搜索确定 = New System.Windows.Forms.Button()
        Me.DateTimePicker2日程搜索结束时间 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker1日程搜索开始时间 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1日程搜索内容 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1日程 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1每月提醒日程 = New System.Windows.Forms.DataGridView()
        Me.每月提醒日程id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.每月提醒日程内容 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.每月提醒日程时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1每周提醒日程 = New System.Windows.Forms.DataGridView()
        Me.每周提醒日程id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.每周提醒日程内容 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.每周提醒日程时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1日程每天提醒 = New System.Windows.Forms.DataGridView()
        Me.每天提醒日程id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.每天提醒日程内容 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.每天提醒日程时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1日程 = New System.Windows.Forms.DataGridView()
        Me.日程序号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日程id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日程内容 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.日程时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日程提醒 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日程是否完成 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.日程是否完成1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日程修改 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.日程删除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Button添加日程 = New System.Windows.Forms.Button()
        Me.TabPage1备忘录 = New System.Windows.Forms.TabPage()
        Me.Button保存备忘录 = New System.Windows.Forms.Button()
        Me.RichTextBox1备忘录 = New System.Windows.Forms.RichTextBox()
        Me.TabPage1便签纸 = New System.Windows.Forms.TabPage()
        Me.Button1添加便签纸 = New System.Windows.Forms.Button()
        Me.GroupBox便签纸 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1便签纸 = New System.Windows.Forms.DataGridView()
        Me.便签纸ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸内容 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸状态 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸嵌入桌面 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.便签修改 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.便签纸删除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.便签id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸背景 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸状态1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签纸坐标 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.字体颜色值 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.便签针头 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage1网络新闻 = New System.Windows.Forms.TabPage()
        Me.WebBrowser网络新闻 = New System.Windows.Forms.WebBrowser()
        Me.TabPage1特价机票 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2特价机票 = New System.Windows.Forms.WebBrowser()
        Me.TabPage1淘宝购物 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2淘宝购物 = New System.Windows.Forms.WebBrowser()
        Me.TabPage1网址收藏夹 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2网址收藏夹 = New System.Windows.Forms.WebBrowser()
        Me.TabPage1我的软件 = New System.Windows.Forms.TabPage()
        Me.ListBox1我的软件排序 = New System.Windows.Forms.ListBox()
        Me.ListView1我的软件 = New System.Windows.Forms.ListView()
        Me.ContextMenuStrip1我的软件 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开选中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator()
        Me.小图标排列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.大图标排列ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripSeparator()
        Me.打开ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripSeparator()
        Me.移到最前ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.移到最后ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageList2我的软件大 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2我的软件小 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.程序皮肤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.程序设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.程序快捷方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.发送到桌面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消桌面快捷方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.发送到开始菜单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除开始菜单快捷方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.开机启动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.开机启动ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.取消启动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.程序配置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.网络新闻ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.特价机票ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.淘宝购物ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.天气预报ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.网址收藏夹ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripSeparator()
        Me.我的软件ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.小工具中心ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.万年历ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.计算器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripSeparator()
        Me.屏幕截屏工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.IEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.快速工具集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.快速进程查看器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.IEToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.简易收集器ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.关于程序ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于程序ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.使用帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.反馈建议ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.程序注册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重新加定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.直接退出系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer检测日志提醒 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1托盘 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1托盘右键 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.返回系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.计算器ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.网址收藏夹ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.我的软件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripSeparator()
        Me.添加便签ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripSeparator()
        Me.备忘录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripSeparator()
        Me.数据备份ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4注册提示 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4浏览器转本地 = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser2天气预报 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser广告1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowserad广告 = New System.Windows.Forms.WebBrowser()
        Me.Timer自动点击 = New System.Windows.Forms.Timer(Me.components)
        Me.bdsInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1分类.SuspendLayout()
        CType(Me.PictureBoxlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip分类.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage内容列表.SuspendLayout()
        CType(Me.bdnInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bdnInfo.SuspendLayout()
        Me.GroupBox1内容列表_内容列表.SuspendLayout()
        CType(Me.DataGridView1日志提醒, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1内容列表_设置.SuspendLayout()
        Me.TabPage添加新内容.SuspendLayout()
        CType(Me.PictureBox1添加内容等待, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1我的日程.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox1日程.SuspendLayout()
        CType(Me.DataGridView1每月提醒日程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1每周提醒日程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1日程每天提醒, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1日程, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1备忘录.SuspendLayout()
        Me.TabPage1便签纸.SuspendLayout()
        Me.GroupBox便签纸.SuspendLayout()
        CType(Me.DataGridView1便签纸, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1网络新闻.SuspendLayout()
        Me.TabPage1特价机票.SuspendLayout()
        Me.TabPage1淘宝购物.SuspendLayout()
        Me.TabPage1网址收藏夹.SuspendLayout()
        Me.TabPage1我的软件.SuspendLayout()
        Me.ContextMenuStrip1我的软件.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1托盘右键.SuspendLayout()
        CType(Me.bdsInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2注册程序, Me.ToolStripStatusLabel2使用帮助, Me.ToolStripStatusLabel2万年历})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 476)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(984, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(253, 17)
        Me.ToolStripStatusLabel1.Text = "该程序由易软天创软件工作室蓝基开发"
        '
        'ToolStripStatusLabel2注册程序
        '
        Me.ToolStripStatusLabel2注册程序.IsLink = True
        Me.ToolStripStatusLabel2注册程序.Name = "ToolStripStatusLabel2注册程序"
        Me.ToolStripStatusLabel2注册程序.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel2注册程序.Text = "注册程序"
        Me.ToolStripStatusLabel2注册程序.Visible = False
        '
        'ToolStripStatusLabel2使用帮助
        '
        Me.ToolStripStatusLabel2使用帮助.IsLink = True
        Me.ToolStripStatusLabel2使用帮助.Name = "ToolStripStatusLabel2使用帮助"
        Me.ToolStripStatusLabel2使用帮助.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel2使用帮助.Text = "使用帮助"
        '
        'ToolStripStatusLabel2万年历
        '
        Me.ToolStripStatusLabel2万年历.IsLink = True
        Me.ToolStripStatusLabel2万年历.Name = "ToolStripStatusLabel2万年历"
        Me.ToolStripStatusLabel2万年历.Size = New System.Drawing.Size(134, 17)
        Me.ToolStripStatusLabel2万年历.Text = "一起学习网络、生活、工作！"
        Me.ToolStripStatusLabel2万年历.ToolTipText = "点击进入或访问：www.studio.example"
        '
        'GroupBox1分类
        '
        Me.GroupBox1分类.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1分类.Controls.Add(Me.Button1添加新分类)
        Me.GroupBox1分类.Controls.Add(Me.PictureBoxlogo)
        Me.GroupBox1分类.Controls.Add(Me.ListBox1分类)
        Me.GroupBox1分类.Location = New System.Drawing.Point(0, 28)
        Me.GroupBox1分类.Name = "GroupBox1分类"
        Me.GroupBox1分类.Size = New System.Drawing.Size(160, 439)
        Me.GroupBox1分类.TabIndex = 2
        Me.GroupBox1分类.TabStop = False
        Me.GroupBox1分类.Text = "分类"
        '
        'Button1添加新分类
        '
        Me.Button1添加新分类.Image = My.Resources.Resources.ICON_SORT
        Me.Button1添加新分类.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1添加新分类.Location = New System.Drawing.Point(6, 13)
        Me.Button1添加新分类.Name = "Button1添加新分类"
        Me.Button1添加新分类.Size = New System.Drawing.Size(148, 23)
        Me.Button1添加新分类.TabIndex = 3
        Me.Button1添加新分类.Text = "添加新分类"
        Me.Button1添加新分类.UseVisualStyleBackColor = True
        '
        'PictureBoxlogo
        '
        Me.PictureBoxlogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxlogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxlogo.ErrorImage = CType(resources.GetObject("PictureBoxlogo.ErrorImage"), System.Drawing.Image)
        Me.PictureBoxlogo.Image = CType(resources.GetObject("PictureBoxlogo.Image"), System.Drawing.Image)
        Me.PictureBoxlogo.InitialImage = CType(resources.GetObject("PictureBoxlogo.InitialImage"), System.Drawing.Image)
        Me.PictureBoxlogo.Location = New System.Drawing.Point(6, 380)
        Me.PictureBoxlogo.Name = "PictureBoxlogo"
        Me.PictureBoxlogo.Size = New System.Drawing.Size(147, 53)
        Me.PictureBoxlogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxlogo.TabIndex = 2
        Me.PictureBoxlogo.TabStop = False
        '
        'ListBox1分类
        '
        Me.ListBox1分类.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1分类.ContextMenuStrip = Me.ContextMenuStrip分类
        Me.ListBox1分类.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1分类.FormattingEnabled = True
        Me.ListBox1分类.ItemHeight = 12
        Me.ListBox1分类.Location = New System.Drawing.Point(6, 40)
        Me.ListBox1分类.Name = "ListBox1分类"
        Me.ListBox1分类.Size = New System.Drawing.Size(148, 340)
        Me.ListBox1分类.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ListBox1分类, "小提示：右键菜单可以添加新分类、修改分类和删除分类.")
        '
        'ContextMenuStrip分类
        '
        Me.ContextMenuStrip分类.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加分类ToolStripMenuItem, Me.ToolStripMenuItem1, Me.修改分类ToolStripMenuItem, Me.ToolStripMenuItem2, Me.删除选中ToolStripMenuItem})
        Me.ContextMenuStrip分类.Name = "ContextMenuStrip分类"
        Me.ContextMenuStrip分类.Size = New System.Drawing.Size(125, 82)
        '
        '添加分类ToolStripMenuItem
        '
        Me.添加分类ToolStripMenuItem.Image = CType(resources.GetObject("添加分类ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.添加分类ToolStripMenuItem.Name = "添加分类ToolStripMenuItem"
        Me.添加分类ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.添加分类ToolStripMenuItem.Text = "添加分类(&N)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 6)
        '
        '修改分类ToolStripMenuItem
        '
        Me.修改分类ToolStripMenuItem.Image = CType(resources.GetObject("修改分类ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.修改分类ToolStripMenuItem.Name = "修改分类ToolStripMenuItem"
        Me.修改分类ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.修改分类ToolStripMenuItem.Text = "修改分类(&M)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(121, 6)
        '
        '删除选中ToolStripMenuItem
        '
        Me.删除选中ToolStripMenuItem.Image = CType(resources.GetObject("删除选中ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.删除选中ToolStripMenuItem.Name = "删除选中ToolStripMenuItem"
        Me.删除选中ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.删除选中ToolStripMenuItem.Text = "删除分类(&D)"
        '
        'SkinEngine1
        '
        Me.SkinEngine1.SerialNumber = ""
        Me.SkinEngine1.SkinFile = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage内容列表)
        Me.TabControl1.Controls.Add(Me.TabPage添加新内容)
        Me.TabControl1.Controls.Add(Me.TabPage1我的日程)
        Me.TabControl1.Controls.Add(Me.TabPage1备忘录)
        Me.TabControl1.Controls.Add(Me.TabPage1便签纸)
        Me.TabControl1.Controls.Add(Me.TabPage1网络新闻)
        Me.TabControl1.Controls.Add(Me.TabPage1特价机票)
        Me.TabControl1.Controls.Add(Me.TabPage1淘宝购物)
        Me.TabControl1.Controls.Add(Me.TabPage1网址收藏夹)
        Me.TabControl1.Controls.Add(Me.TabPage1我的软件)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 25)
        Me.TabControl1.Location = New System.Drawing.Point(167, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(817, 361)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage内容列表
        '
        Me.TabPage内容列表.Controls.Add(Me.Label版本)
        Me.TabPage内容列表.Controls.Add(Me.bdnInfo)
        Me.TabPage内容列表.Controls.Add(Me.GroupBox1内容列表_内容列表)
        Me.TabPage内容列表.Controls.Add(Me.GroupBox1内容列表_设置)
        Me.TabPage内容列表.ImageIndex = 1
        Me.TabPage内容列表.Location = New System.Drawing.Point(4, 29)
        Me.TabPage内容列表.Name = "TabPage内容列表"
        Me.TabPage内容列表.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage内容列表.Size = New System.Drawing.Size(809, 328)
        Me.TabPage内容列表.TabIndex = 1
        Me.TabPage内容列表.Text = "内容列表"
        Me.TabPage内容列表.UseVisualStyleBackColor = True
        '
        'Label版本
        '
        Me.Label版本.AutoSize = True
        Me.Label版本.Location = New System.Drawing.Point(537, 333)
        Me.Label版本.Name = "Label版本"
        Me.Label版本.Size = New System.Drawing.Size(23, 12)
        Me.Label版本.TabIndex = 3
        Me.Label版本.Text = "1.0"
        Me.Label版本.Visible = False
        '
        'bdnInfo
        '
        Me.bdnInfo.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bdnInfo.CountItem = Me.BindingNavigatorCountItem
        Me.bdnInfo.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bdnInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bdnInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripLabel2, Me.txtCurrentPage, Me.ToolStripLabel4, Me.lblPageCount, Me.ToolStripLabel3, Me.ToolStripLabel5, Me.ToolStripTextBox1, Me.ToolStripLabel1})
        Me.bdnInfo.Location = New System.Drawing.Point(3, 300)
        Me.bdnInfo.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bdnInfo.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bdnInfo.Name = "bdnInfo"
        Me.bdnInfo.PositionItem = Me.BindingNavigatorPositionItem
        Me.bdnInfo.Size = New System.Drawing.Size(803, 25)
        Me.bdnInfo.TabIndex = 2
        Me.bdnInfo.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "添加新内容"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(32, 22)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "上翻"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "下翻"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripLabel2.Text = "页次："
        '
        'txtCurrentPage
        '
        Me.txtCurrentPage.Name = "txtCurrentPage"
        Me.txtCurrentPage.Size = New System.Drawing.Size(44, 22)
        Me.txtCurrentPage.Text = "KUYUN"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel4.Text = "/"
        '
        'lblPageCount
        '
        Me.lblPageCount.Name = "lblPageCount"
        Me.lblPageCount.Size = New System.Drawing.Size(44, 22)
        Me.lblPageCount.Text = "KUYUN"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripLabel3.Text = "(共页)"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel5.Text = "转到"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(30, 25)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(30, 0)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripLabel1.Text = "跳转"
        '
        'GroupBox1内容列表_内容列表
        '
        Me.GroupBox1内容列表_内容列表.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.WebBrowsere爱广爱告反馈)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.WebBrowsere爱广爱告)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.WebBrowser2tj)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.WebBrowser1)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.DataGridView1日志提醒)
        Me.GroupBox1内容列表_内容列表.Controls.Add(Me.dgvInfo)
        Me.GroupBox1内容列表_内容列表.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox1内容列表_内容列表.Name = "GroupBox1内容列表_内容列表"
        Me.GroupBox1内容列表_内容列表.Size = New System.Drawing.Size(797, 252)
        Me.GroupBox1内容列表_内容列表.TabIndex = 1
        Me.GroupBox1内容列表_内容列表.TabStop = False
        Me.GroupBox1内容列表_内容列表.Text = "内容列表"
        '
        'WebBrowsere爱广爱告反馈
        '
        Me.WebBrowsere爱广爱告反馈.Location = New System.Drawing.Point(164, 46)
        Me.WebBrowsere爱广爱告反馈.Name = "WebBrowsere爱广爱告反馈"
        Me.WebBrowsere爱广爱告反馈.ScriptErrorsSuppressed = True
        Me.WebBrowsere爱广爱告反馈.ScrollBarsEnabled = False
        Me.WebBrowsere爱广爱告反馈.Size = New System.Drawing.Size(74, 33)
        Me.WebBrowsere爱广爱告反馈.TabIndex = 8
        Me.WebBrowsere爱广爱告反馈.Visible = False
        '
        'WebBrowsere爱广爱告
        '
        Me.WebBrowsere爱广爱告.Location = New System.Drawing.Point(88, 46)
        Me.WebBrowsere爱广爱告.Name = "WebBrowsere爱广爱告"
        Me.WebBrowsere爱广爱告.ScriptErrorsSuppressed = True
        Me.WebBrowsere爱广爱告.ScrollBarsEnabled = False
        Me.WebBrowsere爱广爱告.Size = New System.Drawing.Size(70, 33)
        Me.WebBrowsere爱广爱告.TabIndex = 7
        Me.WebBrowsere爱广爱告.Visible = False
        '
        'WebBrowser2tj
        '
        Me.WebBrowser2tj.Location = New System.Drawing.Point(453, 150)
        Me.WebBrowser2tj.Name = "WebBrowser2tj"
        Me.WebBrowser2tj.ScriptErrorsSuppressed = True
        Me.WebBrowser2tj.ScrollBarsEnabled = False
        Me.WebBrowser2tj.Size = New System.Drawing.Size(142, 47)
        Me.WebBrowser2tj.TabIndex = 3
        Me.WebBrowser2tj.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(453, 84)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(142, 60)
        Me.WebBrowser1.TabIndex = 2
        Me.WebBrowser1.Visible = False
        '
        'DataGridView1日志提醒
        '
        Me.DataGridView1日志提醒.AllowUserToAddRows = False
        Me.DataGridView1日志提醒.AllowUserToDeleteRows = False
        Me.DataGridView1日志提醒.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1日志提醒.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.提醒日志标题id, Me.提醒日志标题, Me.提醒日志时间})
        Me.DataGridView1日志提醒.Location = New System.Drawing.Point(60, 97)
        Me.DataGridView1日志提醒.Name = "DataGridView1日志提醒"
        Me.DataGridView1日志提醒.ReadOnly = True
        Me.DataGridView1日志提醒.RowTemplate.Height = 23
        Me.DataGridView1日志提醒.Size = New System.Drawing.Size(367, 88)
        Me.DataGridView1日志提醒.TabIndex = 1
        Me.DataGridView1日志提醒.Visible = False
        '
        '提醒日志标题id
        '
        Me.提醒日志标题id.HeaderText = "信息编号"
        Me.提醒日志标题id.Name = "提醒日志标题id"
        Me.提醒日志标题id.ReadOnly = True
        '
        '提醒日志标题
        '
        Me.提醒日志标题.HeaderText = "标题"
        Me.提醒日志标题.Name = "提醒日志标题"
        Me.提醒日志标题.ReadOnly = True
        '
        '提醒日志时间
        '
        Me.提醒日志时间.HeaderText = "时间"
        Me.提醒日志时间.Name = "提醒日志时间"
        Me.提醒日志时间.ReadOnly = True
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.AllowUserToResizeRows = False
        Me.dgvInfo.ColumnHeadersHeight = 25
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.内容序号, Me.内容标题, Me.内容类别, Me.内容日期, Me.内容加密1, Me.内容提醒1, Me.内容修改, Me.内容删除, Me.内容id, Me.内容加密, Me.内容提醒})
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(3, 17)
        Me.dgvInfo.MultiSelect = False
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowHeadersVisible = False
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(791, 232)
        Me.dgvInfo.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.dgvInfo, "小提示：你可以收藏重要的内容，右键收藏的内容可以进行修改的操作")
        '
        '内容序号
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.内容序号.DefaultCellStyle = DataGridViewCellStyle1
        Me.内容序号.HeaderText = "序号"
        Me.内容序号.Name = "内容序号"
        Me.内容序号.ReadOnly = True
        Me.内容序号.Width = 52
        '
        '内容id
        '
        Me.内容id.HeaderText = "内容id"
        Me.内容id.Name = "内容id"
        Me.内容id.ReadOnly = True
        Me.内容id.Visible = False
        Me.内容id.Width = 50
        '
        '内容标题
        '
        Me.内容标题.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.内容标题.HeaderText = "标题"
        Me.内容标题.Name = "内容标题"
        Me.内容标题.ReadOnly = True
        Me.内容标题.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.内容标题.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        '内容类别
        '
        Me.内容类别.HeaderText = "分类"
        Me.内容类别.Name = "内容类别"
        Me.内容类别.ReadOnly = True
        Me.内容类别.Width = 120
        '
        '内容日期
        '
        Me.内容日期.HeaderText = "日期"
        Me.内容日期.Name = "内容日期"
        Me.内容日期.ReadOnly = True
        Me.内容日期.Width = 110
        '
        '内容加密
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.内容加密.DefaultCellStyle = DataGridViewCellStyle2
        Me.内容加密.HeaderText = "编号"
        Me.内容加密.Name = "内容加密"
        Me.内容加密.ReadOnly = True
        Me.内容加密.Visible = False
        Me.内容加密.Width = 50
        '
        '内容加密1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.内容加密1.DefaultCellStyle = DataGridViewCellStyle3
        Me.内容加密1.HeaderText = "加密"
        Me.内容加密1.Name = "内容加密1"
        Me.内容加密1.ReadOnly = True
        Me.内容加密1.Width = 50
        '
        '内容提醒
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.内容提醒.DefaultCellStyle = DataGridViewCellStyle4
        Me.内容提醒.HeaderText = "编号"
        Me.内容提醒.Name = "内容提醒"
        Me.内容提醒.ReadOnly = True
        Me.内容提醒.Visible = False
        Me.内容提醒.Width = 50
        '
        '内容提醒1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.内容提醒1.DefaultCellStyle = DataGridViewCellStyle5
        Me.内容提醒1.HeaderText = "提醒"
        Me.内容提醒1.Name = "内容提醒1"
        Me.内容提醒1.ReadOnly = True
        Me.内容提醒1.Width = 50
        '
        '内容修改
        '
        Me.内容修改.HeaderText = "修改"
        Me.内容修改.Name = "内容修改"
        Me.内容修改.ReadOnly = True
        Me.内容修改.Text = "修改"
        Me.内容修改.UseColumnTextForButtonValue = True
        Me.内容修改.Width = 50
        '
        '内容删除
        '
        Me.内容删除.HeaderText = "删除"
        Me.内容删除.Name = "内容删除"
        Me.内容删除.ReadOnly = True
        Me.内容删除.Text = "删除"
        Me.内容删除.UseColumnTextForButtonValue = True
        Me.内容删除.Width = 50
        '
        'GroupBox1内容列表_设置
        '
        Me.GroupBox1内容列表_设置.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.CheckBox1搜索内容)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.DateTimePicker1搜索)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.CheckBox加密)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.CheckBox1搜索提醒)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.Button确定搜索)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.ComboBox搜索分类)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.TextBox关键字)
        Me.GroupBox1内容列表_设置.Controls.Add(Me.Label1)
        Me.GroupBox1内容列表_设置.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1内容列表_设置.Name = "GroupBox1内容列表_设置"
        Me.GroupBox1内容列表_设置.Size = New System.Drawing.Size(797, 39)
        Me.GroupBox1内容列表_设置.TabIndex = 0
        Me.GroupBox1内容列表_设置.TabStop = False
        '
        'CheckBox1搜索内容
        '
        Me.CheckBox1搜索内容.AutoSize = True
        Me.CheckBox1搜索内容.Location = New System.Drawing.Point(307, 16)
        Me.CheckBox1搜索内容.Name = "CheckBox1搜索内容"
        Me.CheckBox1搜索内容.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1搜索内容.TabIndex = 8
        Me.CheckBox1搜索内容.Text = "内容"
        Me.CheckBox1搜索内容.UseVisualStyleBackColor = True
        '
        'DateTimePicker1搜索
        '
        Me.DateTimePicker1搜索.Checked = False
        Me.DateTimePicker1搜索.Location = New System.Drawing.Point(466, 14)
        Me.DateTimePicker1搜索.Name = "DateTimePicker1搜索"
        Me.DateTimePicker1搜索.ShowCheckBox = True
        Me.DateTimePicker1搜索.Size = New System.Drawing.Size(129, 21)
        Me.DateTimePicker1搜索.TabIndex = 7
        '
        'CheckBox加密
        '
        Me.CheckBox加密.AutoSize = True
        Me.CheckBox加密.Location = New System.Drawing.Point(361, 16)
        Me.CheckBox加密.Name = "CheckBox加密"
        Me.CheckBox加密.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox加密.TabIndex = 6
        Me.CheckBox加密.Text = "加密"
        Me.CheckBox加密.UseVisualStyleBackColor = True
        '
        'CheckBox1搜索提醒
        '
        Me.CheckBox1搜索提醒.AutoSize = True
        Me.CheckBox1搜索提醒.Location = New System.Drawing.Point(412, 16)
        Me.CheckBox1搜索提醒.Name = "CheckBox1搜索提醒"
        Me.CheckBox1搜索提醒.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1搜索提醒.TabIndex = 5
        Me.CheckBox1搜索提醒.Text = "提醒"
        Me.CheckBox1搜索提醒.UseVisualStyleBackColor = True
        '
        'Button确定搜索
        '
        Me.Button确定搜索.Image = My.Resources.Resources.ICON_SEARCH
        Me.Button确定搜索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button确定搜索.Location = New System.Drawing.Point(601, 13)
        Me.Button确定搜索.Name = "Button确定搜索"
        Me.Button确定搜索.Size = New System.Drawing.Size(94, 23)
        Me.Button确定搜索.TabIndex = 4
        Me.Button确定搜索.Text = "确定搜索"
        Me.Button确定搜索.UseVisualStyleBackColor = True
        '
        'ComboBox搜索分类
        '
        Me.ComboBox搜索分类.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox搜索分类.FormattingEnabled = True
        Me.ComboBox搜索分类.Location = New System.Drawing.Point(190, 14)
        Me.ComboBox搜索分类.Name = "ComboBox搜索分类"
        Me.ComboBox搜索分类.Size = New System.Drawing.Size(111, 20)
        Me.ComboBox搜索分类.TabIndex = 2
        '
        'TextBox关键字
        '
        Me.TextBox关键字.Location = New System.Drawing.Point(53, 14)
        Me.TextBox关键字.Name = "TextBox关键字"
        Me.TextBox关键字.Size = New System.Drawing.Size(131, 21)
        Me.TextBox关键字.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "搜索分类"
        '
        'TabPage添加新内容
        '
        Me.TabPage添加新内容.Controls.Add(Me.PictureBox1添加内容等待)
        Me.TabPage添加新内容.Controls.Add(Me.Button1添加_网络文章)
        Me.TabPage添加新内容.Controls.Add(Me.PictureBox3)
        Me.TabPage添加新内容.Controls.Add(Me.ListBox1本地地址)
        Me.TabPage添加新内容.Controls.Add(Me.ListBox1网络地址)
        Me.TabPage添加新内容.Controls.Add(Me.Panel1)
        Me.TabPage添加新内容.Controls.Add(Me.TextBox1添加_标题)
        Me.TabPage添加新内容.Controls.Add(Me.Label2)
        Me.TabPage添加新内容.Controls.Add(Me.HtmlEditor1)
        Me.TabPage添加新内容.Controls.Add(Me.Label3)
        Me.TabPage添加新内容.ImageIndex = 0
        Me.TabPage添加新内容.Location = New System.Drawing.Point(4, 29)
        Me.TabPage添加新内容.Name = "TabPage添加新内容"
        Me.TabPage添加新内容.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage添加新内容.Size = New System.Drawing.Size(809, 328)
        Me.TabPage添加新内容.TabIndex = 0
        Me.TabPage添加新内容.Text = "添加新内容"
        Me.TabPage添加新内容.UseVisualStyleBackColor = True
        '
        'PictureBox1添加内容等待
        '
        Me.PictureBox1添加内容等待.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1添加内容等待.Image = CType(resources.GetObject("PictureBox1添加内容等待.Image"), System.Drawing.Image)
        Me.PictureBox1添加内容等待.Location = New System.Drawing.Point(347, 143)
        Me.PictureBox1添加内容等待.Name = "PictureBox1添加内容等待"
        Me.PictureBox1添加内容等待.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox1添加内容等待.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1添加内容等待.TabIndex = 13
        Me.PictureBox1添加内容等待.TabStop = False
        Me.PictureBox1添加内容等待.Visible = False
        '
        'Button1添加_网络文章
        '
        Me.Button1添加_网络文章.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1添加_网络文章.Image = My.Resources.Resources.ICON_PLUG
        Me.Button1添加_网络文章.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1添加_网络文章.Location = New System.Drawing.Point(640, 8)
        Me.Button1添加_网络文章.Name = "Button1添加_网络文章"
        Me.Button1添加_网络文章.Size = New System.Drawing.Size(117, 23)
        Me.Button1添加_网络文章.TabIndex = 34
        Me.Button1添加_网络文章.Text = "添加网络文章"
        Me.Button1添加_网络文章.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(689, 43)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 20)
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'ListBox1本地地址
        '
        Me.ListBox1本地地址.FormattingEnabled = True
        Me.ListBox1本地地址.ItemHeight = 12
        Me.ListBox1本地地址.Location = New System.Drawing.Point(394, 76)
        Me.ListBox1本地地址.Name = "ListBox1本地地址"
        Me.ListBox1本地地址.Size = New System.Drawing.Size(185, 64)
        Me.ListBox1本地地址.TabIndex = 12
        Me.ListBox1本地地址.Visible = False
        '
        'ListBox1网络地址
        '
        Me.ListBox1网络地址.FormattingEnabled = True
        Me.ListBox1网络地址.ItemHeight = 12
        Me.ListBox1网络地址.Location = New System.Drawing.Point(115, 84)
        Me.ListBox1网络地址.Name = "ListBox1网络地址"
        Me.ListBox1网络地址.Size = New System.Drawing.Size(228, 52)
        Me.ListBox1网络地址.TabIndex = 11
        Me.ListBox1网络地址.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1添加分类)
        Me.Panel1.Controls.Add(Me.Button1添加保存)
        Me.Panel1.Controls.Add(Me.CheckBox1添加保存图片)
        Me.Panel1.Controls.Add(Me.CheckBox添加日志加密)
        Me.Panel1.Controls.Add(Me.CheckBox1添加日志提醒)
        Me.Panel1.Controls.Add(Me.DateTimePicker1添加日志提醒日期)
        Me.Panel1.Location = New System.Drawing.Point(43, 295)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(716, 34)
        Me.Panel1.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(348, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(284, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(198, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1添加分类
        '
        Me.ComboBox1添加分类.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1添加分类.FormattingEnabled = True
        Me.ComboBox1添加分类.ItemHeight = 12
        Me.ComboBox1添加分类.Location = New System.Drawing.Point(3, 9)
        Me.ComboBox1添加分类.Name = "ComboBox1添加分类"
        Me.ComboBox1添加分类.Size = New System.Drawing.Size(141, 20)
        Me.ComboBox1添加分类.TabIndex = 3
        '
        'Button1添加保存
        '
        Me.Button1添加保存.Image = My.Resources.Resources.ICON_SAVE
        Me.Button1添加保存.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1添加保存.Location = New System.Drawing.Point(523, 8)
        Me.Button1添加保存.Name = "Button1添加保存"
        Me.Button1添加保存.Size = New System.Drawing.Size(93, 23)
        Me.Button1添加保存.TabIndex = 37
        Me.Button1添加保存.Text = "保存内容"
        Me.Button1添加保存.UseVisualStyleBackColor = True
        '
        'CheckBox1添加保存图片
        '
        Me.CheckBox1添加保存图片.AutoSize = True
        Me.CheckBox1添加保存图片.Checked = True
        Me.CheckBox1添加保存图片.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1添加保存图片.Location = New System.Drawing.Point(216, 11)
        Me.CheckBox1添加保存图片.Name = "CheckBox1添加保存图片"
        Me.CheckBox1添加保存图片.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1添加保存图片.TabIndex = 34
        Me.CheckBox1添加保存图片.Text = "保存图片"
        Me.CheckBox1添加保存图片.UseVisualStyleBackColor = True
        '
        'CheckBox添加日志加密
        '
        Me.CheckBox添加日志加密.AutoSize = True
        Me.CheckBox添加日志加密.Location = New System.Drawing.Point(154, 11)
        Me.CheckBox添加日志加密.Name = "CheckBox添加日志加密"
        Me.CheckBox添加日志加密.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox添加日志加密.TabIndex = 34
        Me.CheckBox添加日志加密.Text = "加密"
        Me.CheckBox添加日志加密.UseVisualStyleBackColor = True
        '
        'CheckBox1添加日志提醒
        '
        Me.CheckBox1添加日志提醒.AutoSize = True
        Me.CheckBox1添加日志提醒.Location = New System.Drawing.Point(304, 11)
        Me.CheckBox1添加日志提醒.Name = "CheckBox1添加日志提醒"
        Me.CheckBox1添加日志提醒.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1添加日志提醒.TabIndex = 35
        Me.CheckBox1添加日志提醒.Text = "提醒"
        Me.CheckBox1添加日志提醒.UseVisualStyleBackColor = True
        '
        'DateTimePicker1添加日志提醒日期
        '
        Me.DateTimePicker1添加日志提醒日期.Location = New System.Drawing.Point(367, 9)
        Me.DateTimePicker1添加日志提醒日期.Name = "DateTimePicker1添加日志提醒日期"
        Me.DateTimePicker1添加日志提醒日期.Size = New System.Drawing.Size(150, 21)
        Me.DateTimePicker1添加日志提醒日期.TabIndex = 36
        Me.DateTimePicker1添加日志提醒日期.Visible = False
        '
        'TextBox1添加_标题
        '
        Me.TextBox1添加_标题.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1添加_标题.Location = New System.Drawing.Point(43, 10)
        Me.TextBox1添加_标题.Name = "TextBox1添加_标题"
        Me.TextBox1添加_标题.Size = New System.Drawing.Size(591, 21)
        Me.TextBox1添加_标题.TabIndex = 31
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "标题："
        '
        'HtmlEditor1
        '
        Me.HtmlEditor1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HtmlEditor1.BodyInnerText = Nothing
        Me.HtmlEditor1.HTML = resources.GetString("HtmlEditor1.HTML")
        Me.HtmlEditor1.Location = New System.Drawing.Point(43, 39)
        Me.HtmlEditor1.Name = "HtmlEditor1"
        Me.HtmlEditor1.ShowToolBar = False
        Me.HtmlEditor1.Size = New System.Drawing.Size(758, 256)
        Me.HtmlEditor1.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "内容："
        '
        'TabPage1我的日程
        '
        Me.TabPage1我的日程.Controls.Add(Me.GroupBox1)
        Me.TabPage1我的日程.Controls.Add(Me.Label4)
        Me.TabPage1我的日程.Controls.Add(Me.GroupBox1日程)
        Me.TabPage1我的日程.Controls.Add(Me.MonthCalendar1)
        Me.TabPage1我的日程.Controls.Add(Me.Button添加日程)
        Me.TabPage1我的日程.ImageIndex = 3
        Me.TabPage1我的日程.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1我的日程.Name = "TabPage1我的日程"
        Me.TabPage1我的日程.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1我的日程.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1我的日程.TabIndex = 2
        Me.TabPage1我的日程.Text = "我的日程"
        Me.TabPage1我的日程.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CheckBox1日程搜索完成)
        Me.GroupBox1.Controls.Add(Me.CheckBox1日程搜索提醒)
        Me.GroupBox1.Controls.Add(Me.Button1日程搜索确定)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2日程搜索结束时间)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1日程搜索开始时间)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox1日程搜索内容)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 153)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "搜索日程"
        '
        'CheckBox1日程搜索完成
        '
        Me.CheckBox1日程搜索完成.AutoSize = True
        Me.CheckBox1日程搜索完成.Location = New System.Drawing.Point(53, 98)
        Me.CheckBox1日程搜索完成.Name = "CheckBox1日程搜索完成"
        Me.CheckBox1日程搜索完成.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox1日程搜索完成.TabIndex = 8
        Me.CheckBox1日程搜索完成.Text = "已完成"
        Me.CheckBox1日程搜索完成.UseVisualStyleBackColor = True
        '
        'CheckBox1日程搜索提醒
        '
        Me.CheckBox1日程搜索提醒.AutoSize = True
        Me.CheckBox1日程搜索提醒.Location = New System.Drawing.Point(6, 98)
        Me.CheckBox1日程搜索提醒.Name = "CheckBox1日程搜索提醒"
        Me.CheckBox1日程搜索提醒.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1日程搜索提醒.TabIndex = 7
        Me.CheckBox1日程搜索提醒.Text = "提醒"
        Me.CheckBox1日程搜索提醒.UseVisualStyleBackColor = True
        '
        'Button1日程搜索确定
        '
        Me.Button1日程搜索确定.Image = My.Resources.Resources.ICON_FIND
        Me.Button1日程搜索确定.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1日程搜索确定.Location = New System.Drawing.Point(119, 94)
        Me.Button1日程搜索确定.Name = "Button1日程搜索确定"
        Me.Button1日程搜索确定.Size = New System.Drawing.Size(93, 23)
        Me.Button1日程搜索确定.TabIndex = 6
        Me.Button1日程搜索确定.Text = "确定搜索"
        Me.Button1日程搜索确定.UseVisualStyleBackColor = True
        '
        'DateTimePicker2日程搜索结束时间
        '
        Me.DateTimePicker2日程搜索结束时间.Checked = False
        Me.DateTimePicker2日程搜索结束时间.Location = New System.Drawing.Point(71, 69)
        Me.DateTimePicker2日程搜索结束时间.Name = "DateTimePicker2日程搜索结束时间"
        Me.DateTimePicker2日程搜索结束时间.ShowCheckBox = True
        Me.DateTimePicker2日程搜索结束时间.Size = New System.Drawing.Size(141, 21)
        Me.DateTimePicker2日程搜索结束时间.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 12)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "结束时间"
        '
        'DateTimePicker1日程搜索开始时间
        '
        Me.DateTimePicker1日程搜索开始时间.Checked = False
        Me.DateTimePicker1日程搜索开始时间.Location = New System.Drawing.Point(71, 42)
        Me.DateTimePicker1日程搜索开始时间.Name = "DateTimePicker1日程搜索开始时间"
        Me.DateTimePicker1日程搜索开始时间.ShowCheckBox = True
        Me.DateTimePicker1日程搜索开始时间.Size = New System.Drawing.Size(141, 21)
        Me.DateTimePicker1日程搜索开始时间.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "开始时间"
        '
        'TextBox1日程搜索内容
        '
        Me.TextBox1日程搜索内容.Location = New System.Drawing.Point(40, 14)
        Me.TextBox1日程搜索内容.Name = "TextBox1日程搜索内容"
        Me.TextBox1日程搜索内容.Size = New System.Drawing.Size(172, 21)
        Me.TextBox1日程搜索内容.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "内容"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(197, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "选中日期后右键添加每天，每周，每月提醒。"
        '
        'GroupBox1日程
        '
        Me.GroupBox1日程.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1日程.Controls.Add(Me.DataGridView1每月提醒日程)
        Me.GroupBox1日程.Controls.Add(Me.DataGridView1每周提醒日程)
        Me.GroupBox1日程.Controls.Add(Me.DataGridView1日程每天提醒)
        Me.GroupBox1日程.Controls.Add(Me.DataGridView1日程)
        Me.GroupBox1日程.Location = New System.Drawing.Point(224, 6)
        Me.GroupBox1日程.Name = "GroupBox1日程"
        Me.GroupBox1日程.Size = New System.Drawing.Size(584, 316)
        Me.GroupBox1日程.TabIndex = 1
        Me.GroupBox1日程.TabStop = False
        Me.GroupBox1日程.Text = "提醒日程"
        '
        'DataGridView1每月提醒日程
        '
        Me.DataGridView1每月提醒日程.AllowUserToAddRows = False
        Me.DataGridView1每月提醒日程.AllowUserToDeleteRows = False
        Me.DataGridView1每月提醒日程.AllowUserToResizeRows = False
        Me.DataGridView1每月提醒日程.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1每月提醒日程.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.每月提醒日程id, Me.每月提醒日程内容, Me.每月提醒日程时间})
        Me.DataGridView1每月提醒日程.Location = New System.Drawing.Point(27, 255)
        Me.DataGridView1每月提醒日程.MultiSelect = False
        Me.DataGridView1每月提醒日程.Name = "DataGridView1每月提醒日程"
        Me.DataGridView1每月提醒日程.ReadOnly = True
        Me.DataGridView1每月提醒日程.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1每月提醒日程.RowHeadersVisible = False
        Me.DataGridView1每月提醒日程.RowTemplate.Height = 23
        Me.DataGridView1每月提醒日程.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1每月提醒日程.Size = New System.Drawing.Size(303, 54)
        Me.DataGridView1每月提醒日程.TabIndex = 3
        Me.DataGridView1每月提醒日程.Visible = False
        '
        '每月提醒日程id
        '
        Me.每月提醒日程id.HeaderText = "信息编号"
        Me.每月提醒日程id.Name = "每月提醒日程id"
        Me.每月提醒日程id.ReadOnly = True
        Me.每月提醒日程id.Width = 90
        '
        '每月提醒日程内容
        '
        Me.每月提醒日程内容.HeaderText = "提醒日程内容"
        Me.每月提醒日程内容.Name = "每月提醒日程内容"
        Me.每月提醒日程内容.ReadOnly = True
        Me.每月提醒日程内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.每月提醒日程内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        '每月提醒日程时间
        '
        Me.每月提醒日程时间.HeaderText = "保存时间"
        Me.每月提醒日程时间.Name = "每月提醒日程时间"
        Me.每月提醒日程时间.ReadOnly = True
        '
        'DataGridView1每周提醒日程
        '
        Me.DataGridView1每周提醒日程.AllowUserToAddRows = False
        Me.DataGridView1每周提醒日程.AllowUserToDeleteRows = False
        Me.DataGridView1每周提醒日程.AllowUserToResizeRows = False
        Me.DataGridView1每周提醒日程.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1每周提醒日程.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.每周提醒日程id, Me.每周提醒日程内容, Me.每周提醒日程时间})
        Me.DataGridView1每周提醒日程.Location = New System.Drawing.Point(27, 195)
        Me.DataGridView1每周提醒日程.MultiSelect = False
        Me.DataGridView1每周提醒日程.Name = "DataGridView1每周提醒日程"
        Me.DataGridView1每周提醒日程.ReadOnly = True
        Me.DataGridView1每周提醒日程.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1每周提醒日程.RowHeadersVisible = False
        Me.DataGridView1每周提醒日程.RowTemplate.Height = 23
        Me.DataGridView1每周提醒日程.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1每周提醒日程.Size = New System.Drawing.Size(303, 54)
        Me.DataGridView1每周提醒日程.TabIndex = 2
        Me.DataGridView1每周提醒日程.Visible = False
        '
        '每周提醒日程id
        '
        Me.每周提醒日程id.HeaderText = "信息编号"
        Me.每周提醒日程id.Name = "每周提醒日程id"
        Me.每周提醒日程id.ReadOnly = True
        Me.每周提醒日程id.Width = 90
        '
        '每周提醒日程内容
        '
        Me.每周提醒日程内容.HeaderText = "提醒日程内容"
        Me.每周提醒日程内容.Name = "每周提醒日程内容"
        Me.每周提醒日程内容.ReadOnly = True
        Me.每周提醒日程内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.每周提醒日程内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        '每周提醒日程时间
        '
        Me.每周提醒日程时间.HeaderText = "保存时间"
        Me.每周提醒日程时间.Name = "每周提醒日程时间"
        Me.每周提醒日程时间.ReadOnly = True
        '
        'DataGridView1日程每天提醒
        '
        Me.DataGridView1日程每天提醒.AllowUserToAddRows = False
        Me.DataGridView1日程每天提醒.AllowUserToDeleteRows = False
        Me.DataGridView1日程每天提醒.AllowUserToResizeRows = False
        Me.DataGridView1日程每天提醒.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1日程每天提醒.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.每天提醒日程id, Me.每天提醒日程内容, Me.每天提醒日程时间})
        Me.DataGridView1日程每天提醒.Location = New System.Drawing.Point(27, 130)
        Me.DataGridView1日程每天提醒.MultiSelect = False
        Me.DataGridView1日程每天提醒.Name = "DataGridView1日程每天提醒"
        Me.DataGridView1日程每天提醒.ReadOnly = True
        Me.DataGridView1日程每天提醒.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1日程每天提醒.RowHeadersVisible = False
        Me.DataGridView1日程每天提醒.RowTemplate.Height = 23
        Me.DataGridView1日程每天提醒.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1日程每天提醒.Size = New System.Drawing.Size(303, 54)
        Me.DataGridView1日程每天提醒.TabIndex = 1
        Me.DataGridView1日程每天提醒.Visible = False
        '
        '每天提醒日程id
        '
        Me.每天提醒日程id.HeaderText = "信息编号"
        Me.每天提醒日程id.Name = "每天提醒日程id"
        Me.每天提醒日程id.ReadOnly = True
        Me.每天提醒日程id.Width = 90
        '
        '每天提醒日程内容
        '
        Me.每天提醒日程内容.HeaderText = "提醒日程内容"
        Me.每天提醒日程内容.Name = "每天提醒日程内容"
        Me.每天提醒日程内容.ReadOnly = True
        Me.每天提醒日程内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.每天提醒日程内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        '每天提醒日程时间
        '
        Me.每天提醒日程时间.HeaderText = "保存时间"
        Me.每天提醒日程时间.Name = "每天提醒日程时间"
        Me.每天提醒日程时间.ReadOnly = True
        '
        'DataGridView1日程
        '
        Me.DataGridView1日程.AllowUserToAddRows = False
        Me.DataGridView1日程.AllowUserToDeleteRows = False
        Me.DataGridView1日程.AllowUserToResizeRows = False
        Me.DataGridView1日程.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1日程.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.日程序号, Me.日程id, Me.日程内容, Me.日程时间, Me.日程提醒, Me.日程是否完成, Me.日程是否完成1, Me.日程修改, Me.日程删除})
        Me.DataGridView1日程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1日程.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView1日程.MultiSelect = False
        Me.DataGridView1日程.Name = "DataGridView1日程"
        Me.DataGridView1日程.ReadOnly = True
        Me.DataGridView1日程.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1日程.RowHeadersVisible = False
        Me.DataGridView1日程.RowTemplate.Height = 23
        Me.DataGridView1日程.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1日程.Size = New System.Drawing.Size(578, 296)
        Me.DataGridView1日程.TabIndex = 0
        '
        '日程序号
        '
        Me.日程序号.HeaderText = "序号"
        Me.日程序号.Name = "日程序号"
        Me.日程序号.ReadOnly = True
        Me.日程序号.Width = 55
        '
        '日程id
        '
        Me.日程id.HeaderText = "日程id"
        Me.日程id.Name = "日程id"
        Me.日程id.ReadOnly = True
        Me.日程id.Visible = False
        '
        '日程内容
        '
        Me.日程内容.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.日程内容.HeaderText = "内容"
        Me.日程内容.Name = "日程内容"
        Me.日程内容.ReadOnly = True
        Me.日程内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.日程内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        '日程时间
        '
        Me.日程时间.HeaderText = "时间"
        Me.日程时间.Name = "日程时间"
        Me.日程时间.ReadOnly = True
        '
        '日程提醒
        '
        Me.日程提醒.HeaderText = "提醒"
        Me.日程提醒.Name = "日程提醒"
        Me.日程提醒.ReadOnly = True
        Me.日程提醒.Width = 55
        '
        '日程是否完成
        '
        Me.日程是否完成.HeaderText = "完成"
        Me.日程是否完成.Name = "日程是否完成"
        Me.日程是否完成.ReadOnly = True
        Me.日程是否完成.Width = 50
        '
        '日程是否完成1
        '
        Me.日程是否完成1.HeaderText = "是否完成"
        Me.日程是否完成1.Name = "日程是否完成1"
        Me.日程是否完成1.ReadOnly = True
        Me.日程是否完成1.Visible = False
        '
        '日程修改
        '
        Me.日程修改.HeaderText = "修改"
        Me.日程修改.Name = "日程修改"
        Me.日程修改.ReadOnly = True
        Me.日程修改.Text = "修改"
        Me.日程修改.UseColumnTextForButtonValue = True
        Me.日程修改.Width = 50
        '
        '日程删除
        '
        Me.日程删除.HeaderText = "删除"
        Me.日程删除.Name = "日程删除"
        Me.日程删除.ReadOnly = True
        Me.日程删除.Text = "删除"
        Me.日程删除.UseColumnTextForButtonValue = True
        Me.日程删除.Width = 50
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(1, 4)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'Button添加日程
        '
        Me.Button添加日程.Image = My.Resources.Resources.Add_16x16
        Me.Button添加日程.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button添加日程.Location = New System.Drawing.Point(6, 181)
        Me.Button添加日程.Name = "Button添加日程"
        Me.Button添加日程.Size = New System.Drawing.Size(212, 23)
        Me.Button添加日程.TabIndex = 2
        Me.Button添加日程.Text = "添加日程"
        Me.Button添加日程.UseVisualStyleBackColor = True
        '
        'TabPage1备忘录
        '
        Me.TabPage1备忘录.Controls.Add(Me.Button保存备忘录)
        Me.TabPage1备忘录.Controls.Add(Me.RichTextBox1备忘录)
        Me.TabPage1备忘录.ImageIndex = 10
        Me.TabPage1备忘录.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1备忘录.Name = "TabPage1备忘录"
        Me.TabPage1备忘录.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1备忘录.TabIndex = 8
        Me.TabPage1备忘录.Text = "备忘录"
        Me.TabPage1备忘录.UseVisualStyleBackColor = True
        '
        'Button保存备忘录
        '
        Me.Button保存备忘录.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button保存备忘录.Image = My.Resources.Resources.ICON_SAVE
        Me.Button保存备忘录.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button保存备忘录.Location = New System.Drawing.Point(365, 300)
        Me.Button保存备忘录.Name = "Button保存备忘录"
        Me.Button保存备忘录.Size = New System.Drawing.Size(96, 23)
        Me.Button保存备忘录.TabIndex = 1
        Me.Button保存备忘录.Text = "保存内容"
        Me.Button保存备忘录.UseVisualStyleBackColor = True
        '
        'RichTextBox1备忘录
        '
        Me.RichTextBox1备忘录.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1备忘录.Location = New System.Drawing.Point(3, 0)
        Me.RichTextBox1备忘录.Name = "RichTextBox1备忘录"
        Me.RichTextBox1备忘录.Size = New System.Drawing.Size(803, 294)
        Me.RichTextBox1备忘录.TabIndex = 0
        Me.RichTextBox1备忘录.Text = ""
        Me.ToolTip1.SetToolTip(Me.RichTextBox1备忘录, "小提示：自己可以编辑文本内容作为一个备忘录，当点击关闭程序的时候会自动保存内容。保存在：安装目录->AppData" & _
                "->folder1")
        '
        'TabPage1便签纸
        '
        Me.TabPage1便签纸.Controls.Add(Me.Button1添加便签纸)
        Me.TabPage1便签纸.Controls.Add(Me.GroupBox便签纸)
        Me.TabPage1便签纸.ImageIndex = 11
        Me.TabPage1便签纸.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1便签纸.Name = "TabPage1便签纸"
        Me.TabPage1便签纸.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1便签纸.TabIndex = 9
        Me.TabPage1便签纸.Text = "便签纸"
        Me.TabPage1便签纸.UseVisualStyleBackColor = True
        '
        'Button1添加便签纸
        '
        Me.Button1添加便签纸.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1添加便签纸.Image = My.Resources.Resources.Add_16x16
        Me.Button1添加便签纸.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1添加便签纸.Location = New System.Drawing.Point(380, 299)
        Me.Button1添加便签纸.Name = "Button1添加便签纸"
        Me.Button1添加便签纸.Size = New System.Drawing.Size(103, 23)
        Me.Button1添加便签纸.TabIndex = 1
        Me.Button1添加便签纸.Text = "新建便签纸"
        Me.Button1添加便签纸.UseVisualStyleBackColor = True
        '
        'GroupBox便签纸
        '
        Me.GroupBox便签纸.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox便签纸.Controls.Add(Me.DataGridView1便签纸)
        Me.GroupBox便签纸.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox便签纸.Name = "GroupBox便签纸"
        Me.GroupBox便签纸.Size = New System.Drawing.Size(798, 293)
        Me.GroupBox便签纸.TabIndex = 0
        Me.GroupBox便签纸.TabStop = False
        Me.GroupBox便签纸.Text = "便签纸"
        '
        'DataGridView1便签纸
        '
        Me.DataGridView1便签纸.AllowUserToAddRows = False
        Me.DataGridView1便签纸.AllowUserToDeleteRows = False
        Me.DataGridView1便签纸.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1便签纸.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.便签纸ID, Me.便签纸内容, Me.便签纸状态, Me.便签纸嵌入桌面, Me.便签修改, Me.便签纸删除, Me.便签id, Me.便签纸背景, Me.便签纸状态1, Me.便签纸坐标, Me.字体颜色值, Me.便签针头})
        Me.DataGridView1便签纸.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1便签纸.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView1便签纸.MultiSelect = False
        Me.DataGridView1便签纸.Name = "DataGridView1便签纸"
        Me.DataGridView1便签纸.ReadOnly = True
        Me.DataGridView1便签纸.RowHeadersVisible = False
        Me.DataGridView1便签纸.RowTemplate.Height = 23
        Me.DataGridView1便签纸.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1便签纸.Size = New System.Drawing.Size(792, 273)
        Me.DataGridView1便签纸.TabIndex = 0
        '
        '便签纸ID
        '
        Me.便签纸ID.HeaderText = "编号"
        Me.便签纸ID.Name = "便签纸ID"
        Me.便签纸ID.ReadOnly = True
        Me.便签纸ID.Width = 60
        '
        '便签纸内容
        '
        Me.便签纸内容.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.便签纸内容.DefaultCellStyle = DataGridViewCellStyle6
        Me.便签纸内容.HeaderText = "提醒内容"
        Me.便签纸内容.Name = "便签纸内容"
        Me.便签纸内容.ReadOnly = True
        '
        '便签纸状态
        '
        Me.便签纸状态.HeaderText = "状态"
        Me.便签纸状态.Name = "便签纸状态"
        Me.便签纸状态.ReadOnly = True
        Me.便签纸状态.Width = 80
        '
        '便签纸嵌入桌面
        '
        Me.便签纸嵌入桌面.HeaderText = "缩放"
        Me.便签纸嵌入桌面.Name = "便签纸嵌入桌面"
        Me.便签纸嵌入桌面.ReadOnly = True
        Me.便签纸嵌入桌面.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.便签纸嵌入桌面.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.便签纸嵌入桌面.Text = "缩进桌面"
        Me.便签纸嵌入桌面.Width = 90
        '
        '便签修改
        '
        Me.便签修改.HeaderText = "操作"
        Me.便签修改.Name = "便签修改"
        Me.便签修改.ReadOnly = True
        Me.便签修改.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.便签修改.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.便签修改.Text = "在桌面显示"
        Me.便签修改.UseColumnTextForButtonValue = True
        Me.便签修改.Width = 70
        '
        '便签纸删除
        '
        Me.便签纸删除.HeaderText = "删除"
        Me.便签纸删除.Name = "便签纸删除"
        Me.便签纸删除.ReadOnly = True
        Me.便签纸删除.Text = "删除便签"
        Me.便签纸删除.UseColumnTextForButtonValue = True
        Me.便签纸删除.Width = 70
        '
        '便签id
        '
        Me.便签id.HeaderText = "便签id"
        Me.便签id.Name = "便签id"
        Me.便签id.ReadOnly = True
        Me.便签id.Visible = False
        '
        '便签纸背景
        '
        Me.便签纸背景.HeaderText = "背景颜色值"
        Me.便签纸背景.Name = "便签纸背景"
        Me.便签纸背景.ReadOnly = True
        Me.便签纸背景.Visible = False
        '
        '便签纸状态1
        '
        Me.便签纸状态1.HeaderText = "状态1"
        Me.便签纸状态1.Name = "便签纸状态1"
        Me.便签纸状态1.ReadOnly = True
        Me.便签纸状态1.Visible = False
        '
        '便签纸坐标
        '
        Me.便签纸坐标.HeaderText = "坐标值"
        Me.便签纸坐标.Name = "便签纸坐标"
        Me.便签纸坐标.ReadOnly = True
        Me.便签纸坐标.Visible = False
        '
        '字体颜色值
        '
        Me.字体颜色值.HeaderText = "字体颜色值"
        Me.字体颜色值.Name = "字体颜色值"
        Me.字体颜色值.ReadOnly = True
        Me.字体颜色值.Visible = False
        '
        '便签针头
        '
        Me.便签针头.HeaderText = "便签针头"
        Me.便签针头.Name = "便签针头"
        Me.便签针头.ReadOnly = True
        Me.便签针头.Visible = False
        '
        'TabPage1网络新闻
        '
        Me.TabPage1网络新闻.Controls.Add(Me.WebBrowser网络新闻)
        Me.TabPage1网络新闻.ImageIndex = 4
        Me.TabPage1网络新闻.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1网络新闻.Name = "TabPage1网络新闻"
        Me.TabPage1网络新闻.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1网络新闻.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1网络新闻.TabIndex = 3
        Me.TabPage1网络新闻.Text = "网络新闻"
        Me.ToolTip1.SetToolTip(Me.TabPage1网络新闻, "小提示：点击刷新按钮才会加载内容.")
        Me.TabPage1网络新闻.ToolTipText = "点击刷新按钮才会加载内容."
        Me.TabPage1网络新闻.UseVisualStyleBackColor = True
        '
        'WebBrowser网络新闻
        '
        Me.WebBrowser网络新闻.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser网络新闻.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser网络新闻.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser网络新闻.Name = "WebBrowser网络新闻"
        Me.WebBrowser网络新闻.ScriptErrorsSuppressed = True
        Me.WebBrowser网络新闻.Size = New System.Drawing.Size(803, 322)
        Me.WebBrowser网络新闻.TabIndex = 0
        '
        'TabPage1特价机票
        '
        Me.TabPage1特价机票.Controls.Add(Me.WebBrowser2特价机票)
        Me.TabPage1特价机票.ImageIndex = 5
        Me.TabPage1特价机票.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1特价机票.Name = "TabPage1特价机票"
        Me.TabPage1特价机票.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1特价机票.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1特价机票.TabIndex = 4
        Me.TabPage1特价机票.Text = "特价机票"
        Me.TabPage1特价机票.UseVisualStyleBackColor = True
        '
        'WebBrowser2特价机票
        '
        Me.WebBrowser2特价机票.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2特价机票.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2特价机票.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2特价机票.Name = "WebBrowser2特价机票"
        Me.WebBrowser2特价机票.ScriptErrorsSuppressed = True
        Me.WebBrowser2特价机票.Size = New System.Drawing.Size(803, 322)
        Me.WebBrowser2特价机票.TabIndex = 0
        '
        'TabPage1淘宝购物
        '
        Me.TabPage1淘宝购物.Controls.Add(Me.WebBrowser2淘宝购物)
        Me.TabPage1淘宝购物.ImageIndex = 6
        Me.TabPage1淘宝购物.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1淘宝购物.Name = "TabPage1淘宝购物"
        Me.TabPage1淘宝购物.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1淘宝购物.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1淘宝购物.TabIndex = 5
        Me.TabPage1淘宝购物.Text = "淘宝购物"
        Me.TabPage1淘宝购物.UseVisualStyleBackColor = True
        '
        'WebBrowser2淘宝购物
        '
        Me.WebBrowser2淘宝购物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2淘宝购物.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2淘宝购物.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2淘宝购物.Name = "WebBrowser2淘宝购物"
        Me.WebBrowser2淘宝购物.ScriptErrorsSuppressed = True
        Me.WebBrowser2淘宝购物.Size = New System.Drawing.Size(803, 322)
        Me.WebBrowser2淘宝购物.TabIndex = 0
        '
        'TabPage1网址收藏夹
        '
        Me.TabPage1网址收藏夹.Controls.Add(Me.WebBrowser2网址收藏夹)
        Me.TabPage1网址收藏夹.ImageIndex = 9
        Me.TabPage1网址收藏夹.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1网址收藏夹.Name = "TabPage1网址收藏夹"
        Me.TabPage1网址收藏夹.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1网址收藏夹.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1网址收藏夹.TabIndex = 6
        Me.TabPage1网址收藏夹.Text = "网址收藏夹"
        Me.TabPage1网址收藏夹.UseVisualStyleBackColor = True
        '
        'WebBrowser2网址收藏夹
        '
        Me.WebBrowser2网址收藏夹.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2网址收藏夹.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2网址收藏夹.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2网址收藏夹.Name = "WebBrowser2网址收藏夹"
        Me.WebBrowser2网址收藏夹.ScriptErrorsSuppressed = True
        Me.WebBrowser2网址收藏夹.Size = New System.Drawing.Size(803, 322)
        Me.WebBrowser2网址收藏夹.TabIndex = 0
        '
        'TabPage1我的软件
        '
        Me.TabPage1我的软件.AllowDrop = True
        Me.TabPage1我的软件.Controls.Add(Me.ListBox1我的软件排序)
        Me.TabPage1我的软件.Controls.Add(Me.ListView1我的软件)
        Me.TabPage1我的软件.ImageIndex = 8
        Me.TabPage1我的软件.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1我的软件.Name = "TabPage1我的软件"
        Me.TabPage1我的软件.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1我的软件.Size = New System.Drawing.Size(809, 328)
        Me.TabPage1我的软件.TabIndex = 7
        Me.TabPage1我的软件.Text = "我的软件"
        Me.TabPage1我的软件.UseVisualStyleBackColor = True
        '
        'ListBox1我的软件排序
        '
        Me.ListBox1我的软件排序.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1我的软件排序.FormattingEnabled = True
        Me.ListBox1我的软件排序.ItemHeight = 12
        Me.ListBox1我的软件排序.Location = New System.Drawing.Point(673, 239)
        Me.ListBox1我的软件排序.Name = "ListBox1我的软件排序"
        Me.ListBox1我的软件排序.Size = New System.Drawing.Size(10, 36)
        Me.ListBox1我的软件排序.TabIndex = 1
        Me.ListBox1我的软件排序.TabStop = False
        Me.ListBox1我的软件排序.Visible = False
        '
        'ListView1我的软件
        '
        Me.ListView1我的软件.AllowDrop = True
        Me.ListView1我的软件.ContextMenuStrip = Me.ContextMenuStrip1我的软件
        Me.ListView1我的软件.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1我的软件.LargeImageList = Me.ImageList2我的软件大
        Me.ListView1我的软件.Location = New System.Drawing.Point(3, 3)
        Me.ListView1我的软件.Name = "ListView1我的软件"
        Me.ListView1我的软件.Size = New System.Drawing.Size(803, 322)
        Me.ListView1我的软件.SmallImageList = Me.ImageList2我的软件小
        Me.ListView1我的软件.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ListView1我的软件, "小提示：图标下面是启动程序，右键图标可以删除或修改图标快键方式")
        Me.ListView1我的软件.UseCompatibleStateImageBehavior = False
        '
        'ContextMenuStrip1我的软件
        '
        Me.ContextMenuStrip1我的软件.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开选中ToolStripMenuItem, Me.ToolStripMenuItem25, Me.小图标排列ToolStripMenuItem, Me.大图标排列ToolStripMenuItem, Me.ToolStripMenuItem33, Me.打开ToolStripMenuItem, Me.ToolStripMenuItem41, Me.移到最前ToolStripMenuItem, Me.移到最后ToolStripMenuItem, Me.ToolStripMenuItem34, Me.删除ToolStripMenuItem, Me.ToolStripMenuItem35})
        Me.ContextMenuStrip1我的软件.Name = "ContextMenuStrip1我的软件"
        Me.ContextMenuStrip1我的软件.Size = New System.Drawing.Size(149, 188)
        '
        '打开选中ToolStripMenuItem
        '
        Me.打开选中ToolStripMenuItem.Image = CType(resources.GetObject("打开选中ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打开选中ToolStripMenuItem.Name = "打开选中ToolStripMenuItem"
        Me.打开选中ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.打开选中ToolStripMenuItem.Text = "打开文件位置(&O)"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(145, 6)
        '
        '小图标排列ToolStripMenuItem
        '
        Me.小图标排列ToolStripMenuItem.Image = CType(resources.GetObject("小图标排列ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.小图标排列ToolStripMenuItem.Name = "小图标排列ToolStripMenuItem"
        Me.小图标排列ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.小图标排列ToolStripMenuItem.Text = "小图标排列(&S)"
        '
        '大图标排列ToolStripMenuItem
        '
        Me.大图标排列ToolStripMenuItem.Image = CType(resources.GetObject("大图标排列ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.大图标排列ToolStripMenuItem.Name = "大图标排列ToolStripMenuItem"
        Me.大图标排列ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.大图标排列ToolStripMenuItem.Text = "大图标排列(&L)"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(145, 6)
        '
        '打开ToolStripMenuItem
        '
        Me.打开ToolStripMenuItem.Image = CType(resources.GetObject("打开ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打开ToolStripMenuItem.Name = "打开ToolStripMenuItem"
        Me.打开ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.打开ToolStripMenuItem.Text = "打开程序(&O)"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(145, 6)
        '
        '移到最前ToolStripMenuItem
        '
        Me.移到最前ToolStripMenuItem.Image = CType(resources.GetObject("移到最前ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.移到最前ToolStripMenuItem.Name = "移到最前ToolStripMenuItem"
        Me.移到最前ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.移到最前ToolStripMenuItem.Text = "移到最前(&U)"
        '
        '移到最后ToolStripMenuItem
        '
        Me.移到最后ToolStripMenuItem.Image = CType(resources.GetObject("移到最后ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.移到最后ToolStripMenuItem.Name = "移到最后ToolStripMenuItem"
        Me.移到最后ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.移到最后ToolStripMenuItem.Text = "移到最后(&O)"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(145, 6)
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.删除ToolStripMenuItem.Image = CType(resources.GetObject("删除ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.删除ToolStripMenuItem.Text = "删除(&D)"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(145, 6)
        '
        'ImageList2我的软件大
        '
        Me.ImageList2我的软件大.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2我的软件大.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList2我的软件大.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList2我的软件小
        '
        Me.ImageList2我的软件小.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2我的软件小.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList2我的软件小.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ICON_FORM.ICO")
        Me.ImageList1.Images.SetKeyName(1, "ICON_GRID.ICO")
        Me.ImageList1.Images.SetKeyName(2, "ICON_INSERT.ICO")
        Me.ImageList1.Images.SetKeyName(3, "ICON_KEY.ICO")
        Me.ImageList1.Images.SetKeyName(4, "世界.png")
        Me.ImageList1.Images.SetKeyName(5, "飞机.png")
        Me.ImageList1.Images.SetKeyName(6, "购物.png")
        Me.ImageList1.Images.SetKeyName(7, "IE.png")
        Me.ImageList1.Images.SetKeyName(8, "软件.png")
        Me.ImageList1.Images.SetKeyName(9, "收藏.png")
        Me.ImageList1.Images.SetKeyName(10, "📝.png")
        Me.ImageList1.Images.SetKeyName(11, "便签纸.png")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.程序皮肤ToolStripMenuItem, Me.程序设置ToolStripMenuItem, Me.程序快捷方式ToolStripMenuItem, Me.开机启动ToolStripMenuItem, Me.程序配置ToolStripMenuItem, Me.小工具中心ToolStripMenuItem, Me.关于程序ToolStripMenuItem, Me.重新加定ToolStripMenuItem, Me.直接退出系统ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 25)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '程序皮肤ToolStripMenuItem
        '
        Me.程序皮肤ToolStripMenuItem.Image = CType(resources.GetObject("程序皮肤ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.程序皮肤ToolStripMenuItem.Name = "程序皮肤ToolStripMenuItem"
        Me.程序皮肤ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.程序皮肤ToolStripMenuItem.Text = "程序皮肤"
        '
        '程序设置ToolStripMenuItem
        '
        Me.程序设置ToolStripMenuItem.Image = CType(resources.GetObject("程序设置ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.程序设置ToolStripMenuItem.Name = "程序设置ToolStripMenuItem"
        Me.程序设置ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.程序设置ToolStripMenuItem.Text = "软件声音"
        '
        '程序快捷方式ToolStripMenuItem
        '
        Me.程序快捷方式ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.发送到桌面ToolStripMenuItem, Me.取消桌面快捷方式ToolStripMenuItem, Me.ToolStripMenuItem3, Me.发送到开始菜单ToolStripMenuItem, Me.删除开始菜单快捷方式ToolStripMenuItem})
        Me.程序快捷方式ToolStripMenuItem.Image = CType(resources.GetObject("程序快捷方式ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.程序快捷方式ToolStripMenuItem.Name = "程序快捷方式ToolStripMenuItem"
        Me.程序快捷方式ToolStripMenuItem.Size = New System.Drawing.Size(108, 21)
        Me.程序快捷方式ToolStripMenuItem.Text = "程序快捷方式"
        '
        '发送到桌面ToolStripMenuItem
        '
        Me.发送到桌面ToolStripMenuItem.Image = CType(resources.GetObject("发送到桌面ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.发送到桌面ToolStripMenuItem.Name = "发送到桌面ToolStripMenuItem"
        Me.发送到桌面ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.发送到桌面ToolStripMenuItem.Text = "发送到桌面(&D)"
        '
        '取消桌面快捷方式ToolStripMenuItem
        '
        Me.取消桌面快捷方式ToolStripMenuItem.Image = CType(resources.GetObject("取消桌面快捷方式ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.取消桌面快捷方式ToolStripMenuItem.Name = "取消桌面快捷方式ToolStripMenuItem"
        Me.取消桌面快捷方式ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.取消桌面快捷方式ToolStripMenuItem.Text = "取消桌面快捷方式"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(193, 6)
        '
        '发送到开始菜单ToolStripMenuItem
        '
        Me.发送到开始菜单ToolStripMenuItem.Image = CType(resources.GetObject("发送到开始菜单ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.发送到开始菜单ToolStripMenuItem.Name = "发送到开始菜单ToolStripMenuItem"
        Me.发送到开始菜单ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.发送到开始菜单ToolStripMenuItem.Text = "发送到开始菜单"
        '
        '删除开始菜单快捷方式ToolStripMenuItem
        '
        Me.删除开始菜单快捷方式ToolStripMenuItem.Image = CType(resources.GetObject("删除开始菜单快捷方式ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.删除开始菜单快捷方式ToolStripMenuItem.Name = "删除开始菜单快捷方式ToolStripMenuItem"
        Me.删除开始菜单快捷方式ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.删除开始菜单快捷方式ToolStripMenuItem.Text = "删除开始菜单快捷方式"
        '
        '开机启动ToolStripMenuItem
        '
        Me.开机启动ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.开机启动ToolStripMenuItem1, Me.ToolStripMenuItem6, Me.取消启动ToolStripMenuItem})
        Me.开机启动ToolStripMenuItem.Image = CType(resources.GetObject("开机启动ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.开机启动ToolStripMenuItem.Name = "开机启动ToolStripMenuItem"
        Me.开机启动ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.开机启动ToolStripMenuItem.Text = "开机启动"
        '
        '开机启动ToolStripMenuItem1
        '
        Me.开机启动ToolStripMenuItem1.Image = CType(resources.GetObject("开机启动ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.开机启动ToolStripMenuItem1.Name = "开机启动ToolStripMenuItem1"
        Me.开机启动ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.开机启动ToolStripMenuItem1.Text = "开机启动(&O)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(121, 6)
        '
        '取消启动ToolStripMenuItem
        '
        Me.取消启动ToolStripMenuItem.Image = CType(resources.GetObject("取消启动ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.取消启动ToolStripMenuItem.Name = "取消启动ToolStripMenuItem"
        Me.取消启动ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.取消启动ToolStripMenuItem.Text = "取消启动(&E)"
        '
        '程序配置ToolStripMenuItem
        '
        Me.程序配置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.网络新闻ToolStripMenuItem, Me.ToolStripMenuItem9, Me.特价机票ToolStripMenuItem, Me.ToolStripMenuItem11, Me.淘宝购物ToolStripMenuItem, Me.ToolStripMenuItem12, Me.天气预报ToolStripMenuItem, Me.ToolStripMenuItem13, Me.网址收藏夹ToolStripMenuItem, Me.ToolStripMenuItem40, Me.我的软件ToolStripMenuItem1})
        Me.程序配置ToolStripMenuItem.Image = CType(resources.GetObject("程序配置ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.程序配置ToolStripMenuItem.Name = "程序配置ToolStripMenuItem"
        Me.程序配置ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.程序配置ToolStripMenuItem.Text = "程序配置"
        '
        '网络新闻ToolStripMenuItem
        '
        Me.网络新闻ToolStripMenuItem.Image = CType(resources.GetObject("网络新闻ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.网络新闻ToolStripMenuItem.Name = "网络新闻ToolStripMenuItem"
        Me.网络新闻ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.网络新闻ToolStripMenuItem.Text = "网络新闻(&1)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(133, 6)
        '
        '特价机票ToolStripMenuItem
        '
        Me.特价机票ToolStripMenuItem.Image = CType(resources.GetObject("特价机票ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.特价机票ToolStripMenuItem.Name = "特价机票ToolStripMenuItem"
        Me.特价机票ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.特价机票ToolStripMenuItem.Text = "特价机票(&2)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(133, 6)
        '
        '淘宝购物ToolStripMenuItem
        '
        Me.淘宝购物ToolStripMenuItem.Image = CType(resources.GetObject("淘宝购物ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.淘宝购物ToolStripMenuItem.Name = "淘宝购物ToolStripMenuItem"
        Me.淘宝购物ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.淘宝购物ToolStripMenuItem.Text = "淘宝购物(&3)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(133, 6)
        '
        '天气预报ToolStripMenuItem
        '
        Me.天气预报ToolStripMenuItem.Image = CType(resources.GetObject("天气预报ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.天气预报ToolStripMenuItem.Name = "天气预报ToolStripMenuItem"
        Me.天气预报ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.天气预报ToolStripMenuItem.Text = "天气预报(&4)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(133, 6)
        '
        '网址收藏夹ToolStripMenuItem
        '
        Me.网址收藏夹ToolStripMenuItem.Image = CType(resources.GetObject("网址收藏夹ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.网址收藏夹ToolStripMenuItem.Name = "网址收藏夹ToolStripMenuItem"
        Me.网址收藏夹ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.网址收藏夹ToolStripMenuItem.Text = "网址收藏夹(&5)"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(133, 6)
        '
        '我的软件ToolStripMenuItem1
        '
        Me.我的软件ToolStripMenuItem1.Image = CType(resources.GetObject("我的软件ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.我的软件ToolStripMenuItem1.Name = "我的软件ToolStripMenuItem1"
        Me.我的软件ToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.我的软件ToolStripMenuItem1.Text = "我的软件(&6)"
        '
        '小工具中心ToolStripMenuItem
        '
        Me.小工具中心ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.万年历ToolStripMenuItem2, Me.ToolStripMenuItem17, Me.计算器ToolStripMenuItem, Me.ToolStripMenuItem36, Me.屏幕截屏工具ToolStripMenuItem, Me.ToolStripMenuItem18, Me.IEToolStripMenuItem, Me.ToolStripMenuItem19, Me.快速工具集ToolStripMenuItem, Me.ToolStripMenuItem20, Me.快速进程查看器ToolStripMenuItem, Me.ToolStripMenuItem21, Me.IEToolStripMenuItem1, Me.ToolStripMenuItem22, Me.简易收集器ToolStripMenuItem1, Me.ToolStripMenuItem24})
        Me.小工具中心ToolStripMenuItem.Image = CType(resources.GetObject("小工具中心ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.小工具中心ToolStripMenuItem.Name = "小工具中心ToolStripMenuItem"
        Me.小工具中心ToolStripMenuItem.Size = New System.Drawing.Size(96, 21)
        Me.小工具中心ToolStripMenuItem.Text = "小工具中心"
        '
        '万年历ToolStripMenuItem2
        '
        Me.万年历ToolStripMenuItem2.Image = CType(resources.GetObject("万年历ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.万年历ToolStripMenuItem2.Name = "万年历ToolStripMenuItem2"
        Me.万年历ToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.万年历ToolStripMenuItem2.Text = "万年历(&1)"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(157, 6)
        '
        '计算器ToolStripMenuItem
        '
        Me.计算器ToolStripMenuItem.Image = CType(resources.GetObject("计算器ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.计算器ToolStripMenuItem.Name = "计算器ToolStripMenuItem"
        Me.计算器ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.计算器ToolStripMenuItem.Text = "计算器(&2)"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(157, 6)
        '
        '屏幕截屏工具ToolStripMenuItem
        '
        Me.屏幕截屏工具ToolStripMenuItem.Image = CType(resources.GetObject("屏幕截屏工具ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.屏幕截屏工具ToolStripMenuItem.Name = "屏幕截屏工具ToolStripMenuItem"
        Me.屏幕截屏工具ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.屏幕截屏工具ToolStripMenuItem.Text = "屏幕截屏工具(&3)"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(157, 6)
        '
        'IEToolStripMenuItem
        '
        Me.IEToolStripMenuItem.Image = CType(resources.GetObject("IEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IEToolStripMenuItem.Name = "IEToolStripMenuItem"
        Me.IEToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.IEToolStripMenuItem.Text = "IE小助手(&4)"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(157, 6)
        '
        '快速工具集ToolStripMenuItem
        '
        Me.快速工具集ToolStripMenuItem.Image = CType(resources.GetObject("快速工具集ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.快速工具集ToolStripMenuItem.Name = "快速工具集ToolStripMenuItem"
        Me.快速工具集ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.快速工具集ToolStripMenuItem.Text = "快速工具集(&5)"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(157, 6)
        '
        '快速进程查看器ToolStripMenuItem
        '
        Me.快速进程查看器ToolStripMenuItem.Image = CType(resources.GetObject("快速进程查看器ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.快速进程查看器ToolStripMenuItem.Name = "快速进程查看器ToolStripMenuItem"
        Me.快速进程查看器ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.快速进程查看器ToolStripMenuItem.Text = "快速进程查看器(&6)"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(157, 6)
        '
        'IEToolStripMenuItem1
        '
        Me.IEToolStripMenuItem1.Image = CType(resources.GetObject("IEToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.IEToolStripMenuItem1.Name = "IEToolStripMenuItem1"
        Me.IEToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.IEToolStripMenuItem1.Text = "IE小助手(&7)"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(157, 6)
        '
        '简易收集器ToolStripMenuItem1
        '
        Me.简易收集器ToolStripMenuItem1.Image = CType(resources.GetObject("简易收集器ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.简易收集器ToolStripMenuItem1.Name = "简易收集器ToolStripMenuItem1"
        Me.简易收集器ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.简易收集器ToolStripMenuItem1.Text = "简易收集器(&8)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(157, 6)
        '
        '关于程序ToolStripMenuItem
        '
        Me.关于程序ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于程序ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.使用帮助ToolStripMenuItem, Me.ToolStripMenuItem5, Me.反馈建议ToolStripMenuItem, Me.ToolStripMenuItem15, Me.程序注册ToolStripMenuItem})
        Me.关于程序ToolStripMenuItem.Image = CType(resources.GetObject("关于程序ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.关于程序ToolStripMenuItem.Name = "关于程序ToolStripMenuItem"
        Me.关于程序ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.关于程序ToolStripMenuItem.Text = "关于程序"
        '
        '关于程序ToolStripMenuItem1
        '
        Me.关于程序ToolStripMenuItem1.Image = CType(resources.GetObject("关于程序ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.关于程序ToolStripMenuItem1.Name = "关于程序ToolStripMenuItem1"
        Me.关于程序ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.关于程序ToolStripMenuItem1.Text = "关于(&O)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(121, 6)
        '
        '使用帮助ToolStripMenuItem
        '
        Me.使用帮助ToolStripMenuItem.Image = CType(resources.GetObject("使用帮助ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.使用帮助ToolStripMenuItem.Name = "使用帮助ToolStripMenuItem"
        Me.使用帮助ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.使用帮助ToolStripMenuItem.Text = "帮助(&E)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(121, 6)
        '
        '反馈建议ToolStripMenuItem
        '
        Me.反馈建议ToolStripMenuItem.Image = CType(resources.GetObject("反馈建议ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.反馈建议ToolStripMenuItem.Name = "反馈建议ToolStripMenuItem"
        Me.反馈建议ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.反馈建议ToolStripMenuItem.Text = "反馈建议(&F)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(121, 6)
        '
        '程序注册ToolStripMenuItem
        '
        Me.程序注册ToolStripMenuItem.Image = CType(resources.GetObject("程序注册ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.程序注册ToolStripMenuItem.Name = "程序注册ToolStripMenuItem"
        Me.程序注册ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.程序注册ToolStripMenuItem.Text = "程序注册(&R)"
        Me.程序注册ToolStripMenuItem.Visible = False
        '
        '重新加定ToolStripMenuItem
        '
        Me.重新加定ToolStripMenuItem.Image = My.Resources.Resources.猛击
        Me.重新加定ToolStripMenuItem.Name = "重新加定ToolStripMenuItem"
        Me.重新加定ToolStripMenuItem.Size = New System.Drawing.Size(84, 21)
        Me.重新加定ToolStripMenuItem.Text = "重新加定"
        Me.重新加定ToolStripMenuItem.ToolTipText = "召唤剑儿的伙伴出来玩具箱"
        '
        '直接退出系统ToolStripMenuItem
        '
        Me.直接退出系统ToolStripMenuItem.Image = CType(resources.GetObject("直接退出系统ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.直接退出系统ToolStripMenuItem.Name = "直接退出系统ToolStripMenuItem"
        Me.直接退出系统ToolStripMenuItem.Size = New System.Drawing.Size(108, 21)
        Me.直接退出系统ToolStripMenuItem.Text = "直接退出系统"
        '
        'Timer检测日志提醒
        '
        Me.Timer检测日志提醒.Interval = 55000
        '
        'NotifyIcon1托盘
        '
        Me.NotifyIcon1托盘.ContextMenuStrip = Me.ContextMenuStrip1托盘右键
        Me.NotifyIcon1托盘.Icon = CType(resources.GetObject("NotifyIcon1托盘.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1托盘.Text = "dralerix"
        Me.NotifyIcon1托盘.Visible = True
        '
        'ContextMenuStrip1托盘右键
        '
        Me.ContextMenuStrip1托盘右键.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.返回系统ToolStripMenuItem, Me.ToolStripMenuItem14, Me.ToolStripMenuItem26, Me.ToolStripMenuItem16, Me.网址收藏夹ToolStripMenuItem1, Me.ToolStripMenuItem10, Me.我的软件ToolStripMenuItem, Me.ToolStripMenuItem39, Me.添加便签ToolStripMenuItem, Me.ToolStripMenuItem43, Me.备忘录ToolStripMenuItem, Me.ToolStripMenuItem42, Me.数据备份ToolStripMenuItem, Me.ToolStripMenuItem7, Me.退出系统ToolStripMenuItem, Me.ToolStripMenuItem23})
        Me.ContextMenuStrip1托盘右键.Name = "ContextMenuStrip1托盘右键"
        Me.ContextMenuStrip1托盘右键.Size = New System.Drawing.Size(137, 228)
        '
        '返回系统ToolStripMenuItem
        '
        Me.返回系统ToolStripMenuItem.Image = CType(resources.GetObject("返回系统ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.返回系统ToolStripMenuItem.Name = "返回系统ToolStripMenuItem"
        Me.返回系统ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.返回系统ToolStripMenuItem.Text = "返回系统(&1)"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripSeparator1, Me.计算器ToolStripMenuItem1, Me.ToolStripMenuItem38, Me.ToolStripMenuItem28, Me.ToolStripSeparator2, Me.ToolStripMenuItem29, Me.ToolStripSeparator3, Me.ToolStripMenuItem30, Me.ToolStripSeparator4, Me.ToolStripMenuItem31, Me.ToolStripSeparator5, Me.ToolStripMenuItem32, Me.ToolStripSeparator6, Me.ToolStripMenuItem8, Me.ToolStripMenuItem37})
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem26.Text = "小工具中心"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem27.Text = "万年历(&1)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        '计算器ToolStripMenuItem1
        '
        Me.计算器ToolStripMenuItem1.Image = CType(resources.GetObject("计算器ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.计算器ToolStripMenuItem1.Name = "计算器ToolStripMenuItem1"
        Me.计算器ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.计算器ToolStripMenuItem1.Text = "计算器(&2)"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Image = CType(resources.GetObject("ToolStripMenuItem28.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem28.Text = "屏幕截屏工具(&3)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = CType(resources.GetObject("ToolStripMenuItem29.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem29.Text = "IE小助手(&4)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Image = CType(resources.GetObject("ToolStripMenuItem30.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem30.Text = "快速工具集(&5)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Image = CType(resources.GetObject("ToolStripMenuItem31.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem31.Text = "快速进程查看器(&6)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Image = CType(resources.GetObject("ToolStripMenuItem32.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem32.Text = "IE小助手(&7)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem8.Text = "简易收集器(&8)"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(133, 6)
        '
        '网址收藏夹ToolStripMenuItem1
        '
        Me.网址收藏夹ToolStripMenuItem1.Image = CType(resources.GetObject("网址收藏夹ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.网址收藏夹ToolStripMenuItem1.Name = "网址收藏夹ToolStripMenuItem1"
        Me.网址收藏夹ToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.网址收藏夹ToolStripMenuItem1.Text = "网址收藏夹(&5)"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(133, 6)
        '
        '我的软件ToolStripMenuItem
        '
        Me.我的软件ToolStripMenuItem.Image = CType(resources.GetObject("我的软件ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.我的软件ToolStripMenuItem.Name = "我的软件ToolStripMenuItem"
        Me.我的软件ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.我的软件ToolStripMenuItem.Text = "我的软件(&6)"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(133, 6)
        '
        '添加便签ToolStripMenuItem
        '
        Me.添加便签ToolStripMenuItem.Image = CType(resources.GetObject("添加便签ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.添加便签ToolStripMenuItem.Name = "添加便签ToolStripMenuItem"
        Me.添加便签ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.添加便签ToolStripMenuItem.Text = "添加便签(&9)"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(133, 6)
        '
        '备忘录ToolStripMenuItem
        '
        Me.备忘录ToolStripMenuItem.Image = CType(resources.GetObject("备忘录ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.备忘录ToolStripMenuItem.Name = "备忘录ToolStripMenuItem"
        Me.备忘录ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.备忘录ToolStripMenuItem.Text = "备忘录(&W)"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(133, 6)
        '
        '数据备份ToolStripMenuItem
        '
        Me.数据备份ToolStripMenuItem.Image = CType(resources.GetObject("数据备份ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.数据备份ToolStripMenuItem.Name = "数据备份ToolStripMenuItem"
        Me.数据备份ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.数据备份ToolStripMenuItem.Text = "数据备份(&E)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(133, 6)
        '
        '退出系统ToolStripMenuItem
        '
        Me.退出系统ToolStripMenuItem.Image = CType(resources.GetObject("退出系统ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.退出系统ToolStripMenuItem.Name = "退出系统ToolStripMenuItem"
        Me.退出系统ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.退出系统ToolStripMenuItem.Text = "退出系统(&F)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(133, 6)
        '
        'WebBrowser2天气预报
        '
        Me.WebBrowser2天气预报.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser2天气预报.Location = New System.Drawing.Point(166, 451)
        Me.WebBrowser2天气预报.Name = "WebBrowser2天气预报"
        Me.WebBrowser2天气预报.ScriptErrorsSuppressed = True
        Me.WebBrowser2天气预报.ScrollBarsEnabled = False
        Me.WebBrowser2天气预报.Size = New System.Drawing.Size(818, 16)
        Me.WebBrowser2天气预报.TabIndex = 4
        Me.WebBrowser2天气预报.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser广告1
        '
        Me.WebBrowser广告1.Location = New System.Drawing.Point(723, 390)
        Me.WebBrowser广告1.Name = "WebBrowser广告1"
        Me.WebBrowser广告1.ScriptErrorsSuppressed = True
        Me.WebBrowser广告1.ScrollBarsEnabled = False
        Me.WebBrowser广告1.Size = New System.Drawing.Size(44, 20)
        Me.WebBrowser广告1.TabIndex = 5
        Me.WebBrowser广告1.Visible = False
        '
        'WebBrowserad广告
        '
        Me.WebBrowserad广告.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowserad广告.Location = New System.Drawing.Point(166, 386)
        Me.WebBrowserad广告.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserad广告.Name = "WebBrowserad广告"
        Me.WebBrowserad广告.ScriptErrorsSuppressed = True
        Me.WebBrowserad广告.ScrollBarsEnabled = False
        Me.WebBrowserad广告.Size = New System.Drawing.Size(813, 60)
        Me.WebBrowserad广告.TabIndex = 6
        Me.WebBrowserad广告.Visible = False
        '
        'Timer自动点击
        '
        Me.Timer自动点击.Enabled = True
        Me.Timer自动点击.Interval = 5000
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 498)
        Me.Controls.Add(Me.WebBrowser广告1)
        Me.Controls.Add(Me.WebBrowser2天气预报)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1分类)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.WebBrowserad广告)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dralerix⇒v2.0(小提示：使用过程中中遇到操作疑问或建议请点击那’反馈建议’)"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1分类.ResumeLayout(False)
        CType(Me.PictureBoxlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip分类.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage内容列表.ResumeLayout(False)
        Me.TabPage内容列表.PerformLayout()
        CType(Me.bdnInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bdnInfo.ResumeLayout(False)
        Me.bdnInfo.PerformLayout()
        Me.GroupBox1内容列表_内容列表.ResumeLayout(False)
        CType(Me.DataGridView1日志提醒, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1内容列表_设置.ResumeLayout(False)
        Me.GroupBox1内容列表_设置.PerformLayout()
        Me.TabPage添加新内容.ResumeLayout(False)
        Me.TabPage添加新内容.PerformLayout()
        CType(Me.PictureBox1添加内容等待, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1我的日程.ResumeLayout(False)
        Me.TabPage1我的日程.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox1日程.ResumeLayout(False)
        CType(Me.DataGridView1每月提醒日程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1每周提醒日程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1日程每天提醒, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1日程, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1备忘录.ResumeLayout(False)
        Me.TabPage1便签纸.ResumeLayout(False)
        Me.GroupBox便签纸.ResumeLayout(False)
        CType(Me.DataGridView1便签纸, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1网络新闻.ResumeLayout(False)
        Me.TabPage1特价机票.ResumeLayout(False)
        Me.TabPage1淘宝购物.ResumeLayout(False)
        Me.TabPage1网址收藏夹.ResumeLayout(False)
        Me.TabPage1我的软件.ResumeLayout(False)
        Me.ContextMenuStrip1我的软件.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1托盘右键.ResumeLayout(False)
        CType(Me.bdsInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
