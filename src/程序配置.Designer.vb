<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 程序配置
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(程序配置))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton1no = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label上次备份时间 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton1每月 = New System.Windows.Forms.RadioButton
        Me.RadioButton1每周 = New System.Windows.Forms.RadioButton
        Me.RadioButton1每天 = New System.Windows.Forms.RadioButton
        Me.Button2选择路径 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1备份路径 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox1手工备份路径 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button6关闭窗口 = New System.Windows.Forms.Button
        Me.Button5确定还原 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1旧数据文件 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1no)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label上次备份时间)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RadioButton1每月)
        Me.GroupBox1.Controls.Add(Me.RadioButton1每周)
        Me.GroupBox1.Controls.Add(Me.RadioButton1每天)
        Me.GroupBox1.Controls.Add(Me.Button2选择路径)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1备份路径)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 99)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "定时策略"
        '
        'RadioButton1no
        '
        Me.RadioButton1no.AutoSize = True
        Me.RadioButton1no.Location = New System.Drawing.Point(71, 50)
        Me.RadioButton1no.Name = "RadioButton1no"
        Me.RadioButton1no.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton1no.TabIndex = 10
        Me.RadioButton1no.TabStop = True
        Me.RadioButton1no.Text = "手工"
        Me.RadioButton1no.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = Global.dralerix.My.Resources.Resources.Email
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(182, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "开始备份"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label上次备份时间
        '
        Me.Label上次备份时间.AutoSize = True
        Me.Label上次备份时间.Location = New System.Drawing.Point(350, 52)
        Me.Label上次备份时间.Name = "Label上次备份时间"
        Me.Label上次备份时间.Size = New System.Drawing.Size(41, 12)
        Me.Label上次备份时间.TabIndex = 9
        Me.Label上次备份时间.Text = "Label3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "上次备份时间："
        '
        'RadioButton1每月
        '
        Me.RadioButton1每月.AutoSize = True
        Me.RadioButton1每月.Location = New System.Drawing.Point(210, 50)
        Me.RadioButton1每月.Name = "RadioButton1每月"
        Me.RadioButton1每月.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1每月.TabIndex = 7
        Me.RadioButton1每月.Text = "每月"
        Me.RadioButton1每月.UseVisualStyleBackColor = True
        '
        'RadioButton1每周
        '
        Me.RadioButton1每周.AutoSize = True
        Me.RadioButton1每周.Location = New System.Drawing.Point(160, 50)
        Me.RadioButton1每周.Name = "RadioButton1每周"
        Me.RadioButton1每周.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1每周.TabIndex = 6
        Me.RadioButton1每周.Text = "每周"
        Me.RadioButton1每周.UseVisualStyleBackColor = True
        '
        'RadioButton1每天
        '
        Me.RadioButton1每天.AutoSize = True
        Me.RadioButton1每天.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton1每天.Name = "RadioButton1每天"
        Me.RadioButton1每天.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1每天.TabIndex = 5
        Me.RadioButton1每天.Text = "每天"
        Me.RadioButton1每天.UseVisualStyleBackColor = True
        '
        'Button2选择路径
        '
        Me.Button2选择路径.Location = New System.Drawing.Point(394, 12)
        Me.Button2选择路径.Name = "Button2选择路径"
        Me.Button2选择路径.Size = New System.Drawing.Size(75, 23)
        Me.Button2选择路径.TabIndex = 4
        Me.Button2选择路径.Text = "选择路径"
        Me.Button2选择路径.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "备份策略"
        '
        'TextBox1备份路径
        '
        Me.TextBox1备份路径.Location = New System.Drawing.Point(71, 14)
        Me.TextBox1备份路径.Name = "TextBox1备份路径"
        Me.TextBox1备份路径.Size = New System.Drawing.Size(317, 21)
        Me.TextBox1备份路径.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "备份路径"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1手工备份路径)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(475, 83)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "手工备份"
        '
        'TextBox1手工备份路径
        '
        Me.TextBox1手工备份路径.Location = New System.Drawing.Point(74, 20)
        Me.TextBox1手工备份路径.Name = "TextBox1手工备份路径"
        Me.TextBox1手工备份路径.Size = New System.Drawing.Size(317, 21)
        Me.TextBox1手工备份路径.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Image = Global.dralerix.My.Resources.Resources.Order
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(181, 47)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "手动执行备份"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "手工备份"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(397, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "选择路径"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 25)
        Me.TabControl1.Location = New System.Drawing.Point(12, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(518, 231)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(510, 198)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "数据备份"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button6关闭窗口)
        Me.TabPage2.Controls.Add(Me.Button5确定还原)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.TextBox1旧数据文件)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(510, 188)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "数据还原"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button6关闭窗口
        '
        Me.Button6关闭窗口.Image = Global.dralerix.My.Resources.Resources.Delete
        Me.Button6关闭窗口.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6关闭窗口.Location = New System.Drawing.Point(246, 139)
        Me.Button6关闭窗口.Name = "Button6关闭窗口"
        Me.Button6关闭窗口.Size = New System.Drawing.Size(93, 23)
        Me.Button6关闭窗口.TabIndex = 4
        Me.Button6关闭窗口.Text = "关闭 &C)"
        Me.Button6关闭窗口.UseVisualStyleBackColor = True
        '
        'Button5确定还原
        '
        Me.Button5确定还原.Image = Global.dralerix.My.Resources.Resources.Back
        Me.Button5确定还原.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5确定还原.Location = New System.Drawing.Point(140, 139)
        Me.Button5确定还原.Name = "Button5确定还原"
        Me.Button5确定还原.Size = New System.Drawing.Size(100, 23)
        Me.Button5确定还原.TabIndex = 3
        Me.Button5确定还原.Text = "确定还原 &O)"
        Me.Button5确定还原.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(401, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1旧数据文件
        '
        Me.TextBox1旧数据文件.Location = New System.Drawing.Point(83, 34)
        Me.TextBox1旧数据文件.Name = "TextBox1旧数据文件"
        Me.TextBox1旧数据文件.Size = New System.Drawing.Size(316, 21)
        Me.TextBox1旧数据文件.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "旧数据文件"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "mdb"
        Me.OpenFileDialog1.FileName = "sdlt.mdb"
        '
        '程序配置
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 245)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "程序配置"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "程序设置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1备份路径 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2选择路径 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1每月 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1每周 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1每天 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label上次备份时间 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1no As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1手工备份路径 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1旧数据文件 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button6关闭窗口 As System.Windows.Forms.Button
    Friend WithEvents Button5确定还原 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
