<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 程序注册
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
        Me.TextBox1说明 = New System.Windows.Forms.TextBox
        Me.Label1注册码 = New System.Windows.Forms.Label
        Me.TextBox1注册码 = New System.Windows.Forms.TextBox
        Me.Button1注册 = New System.Windows.Forms.Button
        Me.Button2关闭 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1说明
        '
        Me.TextBox1说明.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1说明.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1说明.Multiline = True
        Me.TextBox1说明.Name = "TextBox1说明"
        Me.TextBox1说明.ReadOnly = True
        Me.TextBox1说明.Size = New System.Drawing.Size(316, 70)
        Me.TextBox1说明.TabIndex = 0
        Me.TextBox1说明.TabStop = False
        Me.TextBox1说明.Text = "本软件为试用版，试用期满或日志数量超过限制后需要注册。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "请在下面输入注册码，然后点击「注册」。"
        '
        'Label1注册码
        '
        Me.Label1注册码.AutoSize = True
        Me.Label1注册码.Location = New System.Drawing.Point(12, 97)
        Me.Label1注册码.Name = "Label1注册码"
        Me.Label1注册码.Size = New System.Drawing.Size(53, 12)
        Me.Label1注册码.TabIndex = 1
        Me.Label1注册码.Text = "注册码："
        '
        'TextBox1注册码
        '
        Me.TextBox1注册码.Location = New System.Drawing.Point(71, 94)
        Me.TextBox1注册码.Name = "TextBox1注册码"
        Me.TextBox1注册码.Size = New System.Drawing.Size(257, 21)
        Me.TextBox1注册码.TabIndex = 2
        '
        'Button1注册
        '
        Me.Button1注册.Location = New System.Drawing.Point(172, 128)
        Me.Button1注册.Name = "Button1注册"
        Me.Button1注册.Size = New System.Drawing.Size(75, 23)
        Me.Button1注册.TabIndex = 3
        Me.Button1注册.Text = "注册"
        Me.Button1注册.UseVisualStyleBackColor = True
        '
        'Button2关闭
        '
        Me.Button2关闭.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2关闭.Location = New System.Drawing.Point(253, 128)
        Me.Button2关闭.Name = "Button2关闭"
        Me.Button2关闭.Size = New System.Drawing.Size(75, 23)
        Me.Button2关闭.TabIndex = 4
        Me.Button2关闭.Text = "关闭"
        Me.Button2关闭.UseVisualStyleBackColor = True
        '
        '程序注册
        '
        Me.AcceptButton = Me.Button1注册
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2关闭
        Me.ClientSize = New System.Drawing.Size(340, 163)
        Me.Controls.Add(Me.TextBox1说明)
        Me.Controls.Add(Me.Label1注册码)
        Me.Controls.Add(Me.TextBox1注册码)
        Me.Controls.Add(Me.Button1注册)
        Me.Controls.Add(Me.Button2关闭)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "程序注册"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "程序注册"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1说明 As System.Windows.Forms.TextBox
    Friend WithEvents Label1注册码 As System.Windows.Forms.Label
    Friend WithEvents TextBox1注册码 As System.Windows.Forms.TextBox
    Friend WithEvents Button1注册 As System.Windows.Forms.Button
    Friend WithEvents Button2关闭 As System.Windows.Forms.Button
End Class
