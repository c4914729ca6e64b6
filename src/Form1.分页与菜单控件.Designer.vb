Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents bdnInfo As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bdsInfo As System.Windows.Forms.BindingSource
    Friend WithEvents lblPageCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents txtCurrentPage As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents HtmlEditor1 As Sonic.HtmlEditor.HtmlEditor
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 程序皮肤ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 程序设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于程序ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTimePicker1搜索 As System.Windows.Forms.DateTimePicker
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents GroupBox1日程 As System.Windows.Forms.GroupBox
    Friend WithEvents Button添加日程 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1搜索内容 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1添加新分类 As System.Windows.Forms.Button
    Friend WithEvents 程序快捷方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer检测日志提醒 As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1日志提醒 As System.Windows.Forms.DataGridView
    Friend WithEvents 提醒日志标题id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 提醒日志标题 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 提醒日志时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotifyIcon1托盘 As System.Windows.Forms.NotifyIcon
End Class
