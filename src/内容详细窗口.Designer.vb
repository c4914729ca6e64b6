<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 内容详细窗口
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(内容详细窗口))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1标题 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1加密 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1提醒 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1修改分类 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1保存图片 = New System.Windows.Forms.CheckBox()
        Me.HtmlEditor1 = New Sonic.HtmlEditor.HtmlEditor()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1修改 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "标题："
        '
        'TextBox1标题
        '
        Me.TextBox1标题.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1标题.Location = New System.Drawing.Point(59, 6)
        Me.TextBox1标题.Name = "TextBox1标题"
        Me.TextBox1标题.Size = New System.Drawing.Size(313, 21)
        Me.TextBox1标题.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "内容："
        '
        'CheckBox1加密
        '
        Me.CheckBox1加密.AutoSize = True
        Me.CheckBox1加密.Location = New System.Drawing.Point(107, 6)
        Me.CheckBox1加密.Name = "CheckBox1加密"
        Me.CheckBox1加密.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1加密.TabIndex = 4
        Me.CheckBox1加密.Text = "加密"
        Me.CheckBox1加密.UseVisualStyleBackColor = True
        '
        'CheckBox1提醒
        '
        Me.CheckBox1提醒.AutoSize = True
        Me.CheckBox1提醒.Location = New System.Drawing.Point(233, 6)
        Me.CheckBox1提醒.Name = "CheckBox1提醒"
        Me.CheckBox1提醒.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1提醒.TabIndex = 5
        Me.CheckBox1提醒.Text = "提醒"
        Me.CheckBox1提醒.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "m月d日 ddd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(287, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(171, 21)
        Me.DateTimePicker1.TabIndex = 6
        '
        'ComboBox1修改分类
        '
        Me.ComboBox1修改分类.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1修改分类.FormattingEnabled = True
        Me.ComboBox1修改分类.Location = New System.Drawing.Point(0, 4)
        Me.ComboBox1修改分类.Name = "ComboBox1修改分类"
        Me.ComboBox1修改分类.Size = New System.Drawing.Size(99, 20)
        Me.ComboBox1修改分类.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.CheckBox1提醒)
        Me.Panel1.Controls.Add(Me.CheckBox1保存图片)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.ComboBox1修改分类)
        Me.Panel1.Controls.Add(Me.CheckBox1加密)
        Me.Panel1.Location = New System.Drawing.Point(378, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(461, 28)
        Me.Panel1.TabIndex = 10
        '
        'CheckBox1保存图片
        '
        Me.CheckBox1保存图片.AutoSize = True
        Me.CheckBox1保存图片.Checked = True
        Me.CheckBox1保存图片.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1保存图片.Location = New System.Drawing.Point(156, 6)
        Me.CheckBox1保存图片.Name = "CheckBox1保存图片"
        Me.CheckBox1保存图片.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1保存图片.TabIndex = 10
        Me.CheckBox1保存图片.Text = "保存图片"
        Me.CheckBox1保存图片.UseVisualStyleBackColor = True
        '
        'HtmlEditor1
        '
        Me.HtmlEditor1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HtmlEditor1.BodyInnerText = Nothing
        Me.HtmlEditor1.HTML = resources.GetString("HtmlEditor1.HTML")
        Me.HtmlEditor1.Location = New System.Drawing.Point(61, 36)
        Me.HtmlEditor1.Name = "HtmlEditor1"
        Me.HtmlEditor1.ShowToolBar = True
        Me.HtmlEditor1.Size = New System.Drawing.Size(778, 367)
        Me.HtmlEditor1.TabIndex = 11
        '
        'Timer1
        '
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Image = Global.dralerix.My.Resources.Resources.纸飞机放日志
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(451, 409)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "  飞到日记里"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(705, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 28)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Button1修改
        '
        Me.Button1修改.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1修改.Image = Global.dralerix.My.Resources.Resources.漂流瓶
        Me.Button1修改.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1修改.Location = New System.Drawing.Point(326, 409)
        Me.Button1修改.Name = "Button1修改"
        Me.Button1修改.Size = New System.Drawing.Size(92, 23)
        Me.Button1修改.TabIndex = 7
        Me.Button1修改.Text = "改好了"
        Me.Button1修改.UseVisualStyleBackColor = True
        '
        '内容详细窗口
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 440)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.HtmlEditor1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1修改)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1标题)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "内容详细窗口"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1标题 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1加密 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1修改 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1修改分类 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HtmlEditor1 As Sonic.HtmlEditor.HtmlEditor
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1保存图片 As System.Windows.Forms.CheckBox
End Class
