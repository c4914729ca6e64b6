Partial Class Form1
    Inherits System.Windows.Forms.Form


    Friend WithEvents 发送到桌面ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 发送到开始菜单ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于程序ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 使用帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 反馈建议ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1日程 As System.Windows.Forms.DataGridView
    Friend WithEvents 开机启动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 开机启动ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 取消启动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1日程每天提醒 As System.Windows.Forms.DataGridView
    Friend WithEvents 每天提醒日程id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 每天提醒日程内容 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents 每天提醒日程时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1每周提醒日程 As System.Windows.Forms.DataGridView
    Friend WithEvents 每周提醒日程id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 每周提醒日程内容 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents 每周提醒日程时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1每月提醒日程 As System.Windows.Forms.DataGridView
    Friend WithEvents 每月提醒日程id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 每月提醒日程内容 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents 每月提醒日程时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1托盘右键 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 返回系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 直接退出系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 程序注册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1添加保存图片 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
