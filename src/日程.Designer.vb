<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 日程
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(日程))
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RadioButton1一次 = New System.Windows.Forms.RadioButton
        Me.RadioButton1每日 = New System.Windows.Forms.RadioButton
        Me.RadioButton2每周 = New System.Windows.Forms.RadioButton
        Me.RadioButton3每月 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker1开始 = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1提醒 = New System.Windows.Forms.CheckBox
        Me.Button2关闭 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "日程："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(53, 6)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(421, 123)
        Me.TextBox1.TabIndex = 1
        '
        'RadioButton1一次
        '
        Me.RadioButton1一次.AutoSize = True
        Me.RadioButton1一次.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton1一次.Name = "RadioButton1一次"
        Me.RadioButton1一次.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1一次.TabIndex = 2
        Me.RadioButton1一次.TabStop = True
        Me.RadioButton1一次.Text = "一次"
        Me.RadioButton1一次.UseVisualStyleBackColor = True
        '
        'RadioButton1每日
        '
        Me.RadioButton1每日.AutoSize = True
        Me.RadioButton1每日.Location = New System.Drawing.Point(56, 3)
        Me.RadioButton1每日.Name = "RadioButton1每日"
        Me.RadioButton1每日.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1每日.TabIndex = 2
        Me.RadioButton1每日.TabStop = True
        Me.RadioButton1每日.Text = "每日"
        Me.RadioButton1每日.UseVisualStyleBackColor = True
        '
        'RadioButton2每周
        '
        Me.RadioButton2每周.AutoSize = True
        Me.RadioButton2每周.Location = New System.Drawing.Point(109, 3)
        Me.RadioButton2每周.Name = "RadioButton2每周"
        Me.RadioButton2每周.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton2每周.TabIndex = 2
        Me.RadioButton2每周.TabStop = True
        Me.RadioButton2每周.Text = "每周"
        Me.RadioButton2每周.UseVisualStyleBackColor = True
        '
        'RadioButton3每月
        '
        Me.RadioButton3每月.AutoSize = True
        Me.RadioButton3每月.Location = New System.Drawing.Point(162, 3)
        Me.RadioButton3每月.Name = "RadioButton3每月"
        Me.RadioButton3每月.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3每月.TabIndex = 2
        Me.RadioButton3每月.TabStop = True
        Me.RadioButton3每月.Text = "每月"
        Me.RadioButton3每月.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "开始："
        '
        'DateTimePicker1开始
        '
        Me.DateTimePicker1开始.Location = New System.Drawing.Point(42, 2)
        Me.DateTimePicker1开始.Name = "DateTimePicker1开始"
        Me.DateTimePicker1开始.Size = New System.Drawing.Size(154, 21)
        Me.DateTimePicker1开始.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.ok
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(159, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1一次)
        Me.Panel1.Controls.Add(Me.RadioButton1每日)
        Me.Panel1.Controls.Add(Me.RadioButton2每周)
        Me.Panel1.Controls.Add(Me.RadioButton3每月)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(256, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(233, 21)
        Me.Panel1.TabIndex = 6
        '
        'CheckBox1提醒
        '
        Me.CheckBox1提醒.AutoSize = True
        Me.CheckBox1提醒.Location = New System.Drawing.Point(202, 6)
        Me.CheckBox1提醒.Name = "CheckBox1提醒"
        Me.CheckBox1提醒.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1提醒.TabIndex = 8
        Me.CheckBox1提醒.Text = "提醒"
        Me.CheckBox1提醒.UseVisualStyleBackColor = True
        '
        'Button2关闭
        '
        Me.Button2关闭.Image = My.Resources.Resources.close1
        Me.Button2关闭.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2关闭.Location = New System.Drawing.Point(240, 181)
        Me.Button2关闭.Name = "Button2关闭"
        Me.Button2关闭.Size = New System.Drawing.Size(75, 23)
        Me.Button2关闭.TabIndex = 9
        Me.Button2关闭.Text = "关闭"
        Me.Button2关闭.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox1提醒)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.DateTimePicker1开始)
        Me.Panel2.Location = New System.Drawing.Point(9, 135)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(528, 25)
        Me.Panel2.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(245, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "提醒，以挂件形式，显示在桌面右下角。"
        '
        '日程
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 213)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2关闭)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "日程"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日程"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1一次 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1每日 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2每周 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3每月 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1开始 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2关闭 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
