Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer自动点击 As System.Windows.Forms.Timer
    Friend WithEvents WebBrowsere爱广爱告 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowsere爱广爱告反馈 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage1备忘录 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1备忘录 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button保存备忘录 As System.Windows.Forms.Button
    Friend WithEvents 打开ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 备忘录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage1便签纸 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox便签纸 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1便签纸 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1添加便签纸 As System.Windows.Forms.Button
    Friend WithEvents 便签纸ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸内容 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸状态 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸嵌入桌面 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 便签修改 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 便签纸删除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 便签id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸背景 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸状态1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签纸坐标 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 字体颜色值 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 便签针头 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 添加便签ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 内容序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容标题 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents 内容类别 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容日期 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容加密 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容加密1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents 内容提醒 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内容提醒1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents 内容修改 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 内容删除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 重新加定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
