Imports System.Windows.Forms
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2tj As System.Windows.Forms.WebBrowser
    Friend WithEvents Label版本 As System.Windows.Forms.Label
    Friend WithEvents Timer4注册提示 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel2注册程序 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1日程搜索内容 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2日程搜索结束时间 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1日程搜索开始时间 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1日程搜索确定 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1日程搜索完成 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1日程搜索提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel2使用帮助 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 程序配置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 网络新闻ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage1网络新闻 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser网络新闻 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer4浏览器转本地 As System.Windows.Forms.Timer
    Friend WithEvents Button1添加_网络文章 As System.Windows.Forms.Button
    Friend WithEvents 取消桌面快捷方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除开始菜单快捷方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日程序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日程id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日程内容 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents 日程时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日程提醒 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日程是否完成 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 日程是否完成1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日程修改 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 日程删除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 数据备份ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1特价机票 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser2特价机票 As System.Windows.Forms.WebBrowser
    Friend WithEvents 特价机票ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
