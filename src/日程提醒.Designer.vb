<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 日程提醒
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(日程提醒))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1提醒内容 = New System.Windows.Forms.LinkLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1自动关闭 = New System.Windows.Forms.CheckBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1详细 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1提醒内容)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 81)
        Me.Panel1.TabIndex = 0
        '
        'Label1提醒内容
        '
        Me.Label1提醒内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1提醒内容.Location = New System.Drawing.Point(0, 0)
        Me.Label1提醒内容.Name = "Label1提醒内容"
        Me.Label1提醒内容.Size = New System.Drawing.Size(265, 81)
        Me.Label1提醒内容.TabIndex = 1
        Me.Label1提醒内容.TabStop = True
        Me.Label1提醒内容.Text = "Label1提醒内容"
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(149, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'CheckBox1自动关闭
        '
        Me.CheckBox1自动关闭.AutoSize = True
        Me.CheckBox1自动关闭.Checked = True
        Me.CheckBox1自动关闭.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1自动关闭.Location = New System.Drawing.Point(59, 128)
        Me.CheckBox1自动关闭.Name = "CheckBox1自动关闭"
        Me.CheckBox1自动关闭.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1自动关闭.TabIndex = 3
        Me.CheckBox1自动关闭.Text = "自动关闭"
        Me.CheckBox1自动关闭.UseVisualStyleBackColor = True
        Me.CheckBox1自动关闭.Visible = False
        '
        'Timer2
        '
        '
        'Button2
        '
        Me.Button2.Image = Global.dralerix.My.Resources.Resources.SAVE
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(161, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1详细
        '
        Me.Button1详细.Image = Global.dralerix.My.Resources.Resources.DETAIL
        Me.Button1详细.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1详细.Location = New System.Drawing.Point(64, 99)
        Me.Button1详细.Name = "Button1详细"
        Me.Button1详细.Size = New System.Drawing.Size(91, 23)
        Me.Button1详细.TabIndex = 1
        Me.Button1详细.Text = "详细信息"
        Me.Button1详细.UseVisualStyleBackColor = True
        '
        '日程提醒
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 126)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1自动关闭)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1详细)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "日程提醒"
        Me.Text = "工作提醒"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1详细 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1提醒内容 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1自动关闭 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
