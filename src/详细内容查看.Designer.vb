<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 详细内容查看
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(详细内容查看))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label分类 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label提醒 = New System.Windows.Forms.Label()
        Me.Label加密 = New System.Windows.Forms.Label()
        Me.Label2添加时间 = New System.Windows.Forms.Label()
        Me.Button1修改本内容 = New System.Windows.Forms.Button()
        Me.Label提醒时间 = New System.Windows.Forms.Label()
        Me.Label2dvid = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1字体大小 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1字体颜色 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1背景颜色 = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "内容分类："
        '
        'Label分类
        '
        Me.Label分类.AutoSize = True
        Me.Label分类.Location = New System.Drawing.Point(77, 9)
        Me.Label分类.Name = "Label分类"
        Me.Label分类.Size = New System.Drawing.Size(29, 12)
        Me.Label分类.TabIndex = 1
        Me.Label分类.Text = "分类"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(843, 377)
        Me.WebBrowser1.TabIndex = 2
        '
        'Label提醒
        '
        Me.Label提醒.AutoSize = True
        Me.Label提醒.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label提醒.Location = New System.Drawing.Point(468, 9)
        Me.Label提醒.Name = "Label提醒"
        Me.Label提醒.Size = New System.Drawing.Size(31, 12)
        Me.Label提醒.TabIndex = 3
        Me.Label提醒.Text = "提醒"
        '
        'Label加密
        '
        Me.Label加密.AutoSize = True
        Me.Label加密.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label加密.Location = New System.Drawing.Point(188, 9)
        Me.Label加密.Name = "Label加密"
        Me.Label加密.Size = New System.Drawing.Size(31, 12)
        Me.Label加密.TabIndex = 4
        Me.Label加密.Text = "加密"
        '
        'Label2添加时间
        '
        Me.Label2添加时间.AutoSize = True
        Me.Label2添加时间.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2添加时间.Location = New System.Drawing.Point(256, 9)
        Me.Label2添加时间.Name = "Label2添加时间"
        Me.Label2添加时间.Size = New System.Drawing.Size(57, 12)
        Me.Label2添加时间.TabIndex = 5
        Me.Label2添加时间.Text = "添加时间"
        '
        'Button1修改本内容
        '
        Me.Button1修改本内容.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1修改本内容.Image = Global.dralerix.My.Resources.Resources.编辑
        Me.Button1修改本内容.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1修改本内容.Location = New System.Drawing.Point(485, 5)
        Me.Button1修改本内容.Name = "Button1修改本内容"
        Me.Button1修改本内容.Size = New System.Drawing.Size(100, 23)
        Me.Button1修改本内容.TabIndex = 6
        Me.Button1修改本内容.Text = "修改本内容"
        Me.Button1修改本内容.UseVisualStyleBackColor = True
        '
        'Label提醒时间
        '
        Me.Label提醒时间.AutoSize = True
        Me.Label提醒时间.Location = New System.Drawing.Point(523, 9)
        Me.Label提醒时间.Name = "Label提醒时间"
        Me.Label提醒时间.Size = New System.Drawing.Size(53, 12)
        Me.Label提醒时间.TabIndex = 7
        Me.Label提醒时间.Text = "提醒时间"
        '
        'Label2dvid
        '
        Me.Label2dvid.AutoSize = True
        Me.Label2dvid.Location = New System.Drawing.Point(743, 9)
        Me.Label2dvid.Name = "Label2dvid"
        Me.Label2dvid.Size = New System.Drawing.Size(41, 12)
        Me.Label2dvid.TabIndex = 8
        Me.Label2dvid.Text = "dvoreid"
        Me.Label2dvid.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Image = Global.dralerix.My.Resources.Resources.删除
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(591, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "关闭本窗"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(3, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(847, 381)
        Me.Panel1.TabIndex = 10
        '
        'ComboBox1字体大小
        '
        Me.ComboBox1字体大小.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1字体大小.FormattingEnabled = True
        Me.ComboBox1字体大小.Items.AddRange(New Object() {"10", "14", "18", "22", "26", "30", "36", "40", "50", "60", "72", "90", "108", "126", "144"})
        Me.ComboBox1字体大小.Location = New System.Drawing.Point(70, 6)
        Me.ComboBox1字体大小.Name = "ComboBox1字体大小"
        Me.ComboBox1字体大小.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox1字体大小.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "字体大小:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "字体颜色:"
        '
        'ComboBox1字体颜色
        '
        Me.ComboBox1字体颜色.FormattingEnabled = True
        Me.ComboBox1字体颜色.Items.AddRange(New Object() {"选择颜色"})
        Me.ComboBox1字体颜色.Location = New System.Drawing.Point(211, 6)
        Me.ComboBox1字体颜色.Name = "ComboBox1字体颜色"
        Me.ComboBox1字体颜色.Size = New System.Drawing.Size(87, 20)
        Me.ComboBox1字体颜色.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(304, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "背景颜色:"
        '
        'ComboBox1背景颜色
        '
        Me.ComboBox1背景颜色.FormattingEnabled = True
        Me.ComboBox1背景颜色.Items.AddRange(New Object() {"选择颜色"})
        Me.ComboBox1背景颜色.Location = New System.Drawing.Point(369, 6)
        Me.ComboBox1背景颜色.Name = "ComboBox1背景颜色"
        Me.ComboBox1背景颜色.Size = New System.Drawing.Size(87, 20)
        Me.ComboBox1背景颜色.TabIndex = 14
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.ComboBox1字体大小)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button1修改本内容)
        Me.Panel2.Controls.Add(Me.ComboBox1背景颜色)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ComboBox1字体颜色)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(5, 410)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(845, 34)
        Me.Panel2.TabIndex = 15
        '
        '详细内容查看
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 440)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2dvid)
        Me.Controls.Add(Me.Label提醒时间)
        Me.Controls.Add(Me.Label2添加时间)
        Me.Controls.Add(Me.Label加密)
        Me.Controls.Add(Me.Label提醒)
        Me.Controls.Add(Me.Label分类)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "详细内容查看"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "详细内容查看"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label分类 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label提醒 As System.Windows.Forms.Label
    Friend WithEvents Label加密 As System.Windows.Forms.Label
    Friend WithEvents Label2添加时间 As System.Windows.Forms.Label
    Friend WithEvents Button1修改本内容 As System.Windows.Forms.Button
    Friend WithEvents Label提醒时间 As System.Windows.Forms.Label
    Friend WithEvents Label2dvid As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1字体大小 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1字体颜色 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1背景颜色 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
