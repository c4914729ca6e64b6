<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 便签纸
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(便签纸))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox1嵌入桌面 = New System.Windows.Forms.CheckBox
        Me.ComboBox1背景颜色选择 = New System.Windows.Forms.ComboBox
        Me.ComboBox1字体颜色 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox1便签针头 = New System.Windows.Forms.ComboBox
        Me.Button1确定添加 = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 17)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(399, 136)
        Me.TextBox1.TabIndex = 0
        '
        'CheckBox1嵌入桌面
        '
        Me.CheckBox1嵌入桌面.AutoSize = True
        Me.CheckBox1嵌入桌面.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1嵌入桌面.Checked = True
        Me.CheckBox1嵌入桌面.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1嵌入桌面.Location = New System.Drawing.Point(15, 179)
        Me.CheckBox1嵌入桌面.Name = "CheckBox1嵌入桌面"
        Me.CheckBox1嵌入桌面.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox1嵌入桌面.TabIndex = 1
        Me.CheckBox1嵌入桌面.Text = "嵌入桌面"
        Me.CheckBox1嵌入桌面.UseVisualStyleBackColor = False
        '
        'ComboBox1背景颜色选择
        '
        Me.ComboBox1背景颜色选择.FormattingEnabled = True
        Me.ComboBox1背景颜色选择.Items.AddRange(New Object() {"选择颜色.."})
        Me.ComboBox1背景颜色选择.Location = New System.Drawing.Point(96, 177)
        Me.ComboBox1背景颜色选择.Name = "ComboBox1背景颜色选择"
        Me.ComboBox1背景颜色选择.Size = New System.Drawing.Size(103, 20)
        Me.ComboBox1背景颜色选择.TabIndex = 3
        '
        'ComboBox1字体颜色
        '
        Me.ComboBox1字体颜色.FormattingEnabled = True
        Me.ComboBox1字体颜色.Items.AddRange(New Object() {"选择颜色.."})
        Me.ComboBox1字体颜色.Location = New System.Drawing.Point(205, 177)
        Me.ComboBox1字体颜色.Name = "ComboBox1字体颜色"
        Me.ComboBox1字体颜色.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox1字体颜色.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 159)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "便签内容："
        '
        'ComboBox1便签针头
        '
        Me.ComboBox1便签针头.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1便签针头.FormattingEnabled = True
        Me.ComboBox1便签针头.Items.AddRange(New Object() {"红色1", "红色2", "绿色1", "绿色2", "桔色", "蓝色", "紫色", "白色", "灰色", "黄色", "半透明白", "半透明黄", "半透明橙", "半透明红", "半透明蓝", "半透明绿", "半透明紫", "", "橙色2", "红黄2", "蓝色2", "绿色3", "绿色4", "粉色2", "白色2", "黄色2"})
        Me.ComboBox1便签针头.Location = New System.Drawing.Point(319, 177)
        Me.ComboBox1便签针头.Name = "ComboBox1便签针头"
        Me.ComboBox1便签针头.Size = New System.Drawing.Size(107, 20)
        Me.ComboBox1便签针头.TabIndex = 7
        '
        'Button1确定添加
        '
        Me.Button1确定添加.Image = Global.dralerix.My.Resources.Resources.add01
        Me.Button1确定添加.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1确定添加.Location = New System.Drawing.Point(184, 203)
        Me.Button1确定添加.Name = "Button1确定添加"
        Me.Button1确定添加.Size = New System.Drawing.Size(93, 23)
        Me.Button1确定添加.TabIndex = 2
        Me.Button1确定添加.Text = "确定添加"
        Me.Button1确定添加.UseVisualStyleBackColor = True
        '
        '便签纸
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 231)
        Me.Controls.Add(Me.ComboBox1便签针头)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ComboBox1字体颜色)
        Me.Controls.Add(Me.ComboBox1背景颜色选择)
        Me.Controls.Add(Me.Button1确定添加)
        Me.Controls.Add(Me.CheckBox1嵌入桌面)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "便签纸"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "便签纸"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1嵌入桌面 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1确定添加 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1背景颜色选择 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1字体颜色 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1便签针头 As System.Windows.Forms.ComboBox
End Class
