Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox1分类 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1分类 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBoxlogo As System.Windows.Forms.PictureBox
    Friend WithEvents SkinEngine1 As Sunisoft.IrisSkin.SkinEngine
    Friend WithEvents ContextMenuStrip分类 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加分类ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 修改分类ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 删除选中ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage添加新内容 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage内容列表 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1内容列表_内容列表 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1内容列表_设置 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox关键字 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox搜索分类 As System.Windows.Forms.ComboBox
    Friend WithEvents Button确定搜索 As System.Windows.Forms.Button
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox加密 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1搜索提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1添加日志提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox添加日志加密 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1添加_标题 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1添加日志提醒日期 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1添加保存 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1添加分类 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1网络地址 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1本地地址 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1添加内容等待 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1我的日程 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
