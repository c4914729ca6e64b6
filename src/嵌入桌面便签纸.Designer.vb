<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 嵌入桌面便签纸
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
        Me.Panel1标题 = New System.Windows.Forms.Panel
        Me.Label1针头 = New System.Windows.Forms.Label
        Me.Label2关闭 = New System.Windows.Forms.Label
        Me.TextBox1内容 = New System.Windows.Forms.TextBox
        Me.Label1时间 = New System.Windows.Forms.Label
        Me.Panel1标题.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1标题
        '
        Me.Panel1标题.Controls.Add(Me.Label1针头)
        Me.Panel1标题.Controls.Add(Me.Label2关闭)
        Me.Panel1标题.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel1标题.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1标题.Location = New System.Drawing.Point(4, 0)
        Me.Panel1标题.Name = "Panel1标题"
        Me.Panel1标题.Size = New System.Drawing.Size(192, 22)
        Me.Panel1标题.TabIndex = 0
        '
        'Label1针头
        '
        Me.Label1针头.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1针头.ForeColor = System.Drawing.Color.Red
        Me.Label1针头.Location = New System.Drawing.Point(0, 0)
        Me.Label1针头.Name = "Label1针头"
        Me.Label1针头.Size = New System.Drawing.Size(22, 22)
        Me.Label1针头.TabIndex = 0
        Me.Label1针头.Text = "●"
        Me.Label1针头.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2关闭
        '
        Me.Label2关闭.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2关闭.Location = New System.Drawing.Point(170, 0)
        Me.Label2关闭.Name = "Label2关闭"
        Me.Label2关闭.Size = New System.Drawing.Size(22, 22)
        Me.Label2关闭.TabIndex = 1
        Me.Label2关闭.Text = "×"
        Me.Label2关闭.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1内容
        '
        Me.TextBox1内容.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1内容.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1内容.Location = New System.Drawing.Point(4, 22)
        Me.TextBox1内容.Multiline = True
        Me.TextBox1内容.Name = "TextBox1内容"
        Me.TextBox1内容.ReadOnly = True
        Me.TextBox1内容.Size = New System.Drawing.Size(192, 138)
        Me.TextBox1内容.TabIndex = 1
        Me.TextBox1内容.TabStop = False
        '
        'Label1时间
        '
        Me.Label1时间.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1时间.Location = New System.Drawing.Point(4, 160)
        Me.Label1时间.Name = "Label1时间"
        Me.Label1时间.Size = New System.Drawing.Size(192, 16)
        Me.Label1时间.TabIndex = 2
        Me.Label1时间.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '嵌入桌面便签纸
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(200, 180)
        Me.Controls.Add(Me.TextBox1内容)
        Me.Controls.Add(Me.Label1时间)
        Me.Controls.Add(Me.Panel1标题)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "嵌入桌面便签纸"
        Me.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "便签纸"
        Me.Panel1标题.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1标题 As System.Windows.Forms.Panel
    Friend WithEvents Label1针头 As System.Windows.Forms.Label
    Friend WithEvents Label2关闭 As System.Windows.Forms.Label
    Friend WithEvents TextBox1内容 As System.Windows.Forms.TextBox
    Friend WithEvents Label1时间 As System.Windows.Forms.Label
End Class
