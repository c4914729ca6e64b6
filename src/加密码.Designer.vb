<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 加密码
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
        Me.Label1密码 = New System.Windows.Forms.Label
        Me.Label2确认密码 = New System.Windows.Forms.Label
        Me.TextBox1密码 = New System.Windows.Forms.TextBox
        Me.TextBox2确认密码 = New System.Windows.Forms.TextBox
        Me.Button1确定 = New System.Windows.Forms.Button
        Me.Button2取消 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1密码
        '
        Me.Label1密码.AutoSize = True
        Me.Label1密码.Location = New System.Drawing.Point(22, 21)
        Me.Label1密码.Name = "Label1密码"
        Me.Label1密码.Size = New System.Drawing.Size(41, 12)
        Me.Label1密码.TabIndex = 0
        Me.Label1密码.Text = "密码："
        '
        'TextBox1密码
        '
        Me.TextBox1密码.Location = New System.Drawing.Point(94, 18)
        Me.TextBox1密码.Name = "TextBox1密码"
        Me.TextBox1密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1密码.Size = New System.Drawing.Size(160, 21)
        Me.TextBox1密码.TabIndex = 1
        '
        'Label2确认密码
        '
        Me.Label2确认密码.AutoSize = True
        Me.Label2确认密码.Location = New System.Drawing.Point(22, 54)
        Me.Label2确认密码.Name = "Label2确认密码"
        Me.Label2确认密码.Size = New System.Drawing.Size(65, 12)
        Me.Label2确认密码.TabIndex = 2
        Me.Label2确认密码.Text = "确认密码："
        '
        'TextBox2确认密码
        '
        Me.TextBox2确认密码.Location = New System.Drawing.Point(94, 51)
        Me.TextBox2确认密码.Name = "TextBox2确认密码"
        Me.TextBox2确认密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2确认密码.Size = New System.Drawing.Size(160, 21)
        Me.TextBox2确认密码.TabIndex = 3
        '
        'Button1确定
        '
        Me.Button1确定.Location = New System.Drawing.Point(94, 88)
        Me.Button1确定.Name = "Button1确定"
        Me.Button1确定.Size = New System.Drawing.Size(75, 23)
        Me.Button1确定.TabIndex = 4
        Me.Button1确定.Text = "确定"
        Me.Button1确定.UseVisualStyleBackColor = True
        '
        'Button2取消
        '
        Me.Button2取消.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2取消.Location = New System.Drawing.Point(179, 88)
        Me.Button2取消.Name = "Button2取消"
        Me.Button2取消.Size = New System.Drawing.Size(75, 23)
        Me.Button2取消.TabIndex = 5
        Me.Button2取消.Text = "取消"
        Me.Button2取消.UseVisualStyleBackColor = True
        '
        '加密码
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2取消
        Me.ClientSize = New System.Drawing.Size(278, 126)
        Me.Controls.Add(Me.Label1密码)
        Me.Controls.Add(Me.TextBox1密码)
        Me.Controls.Add(Me.Label2确认密码)
        Me.Controls.Add(Me.TextBox2确认密码)
        Me.Controls.Add(Me.Button1确定)
        Me.Controls.Add(Me.Button2取消)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "加密码"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "设置日志密码"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1密码 As System.Windows.Forms.Label
    Friend WithEvents Label2确认密码 As System.Windows.Forms.Label
    Friend WithEvents TextBox1密码 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2确认密码 As System.Windows.Forms.TextBox
    Friend WithEvents Button1确定 As System.Windows.Forms.Button
    Friend WithEvents Button2取消 As System.Windows.Forms.Button
End Class
