<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 收藏夹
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(收藏夹))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1名称 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1网址 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1排序 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1确定添加 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "标题"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "名称"
        '
        'TextBox1名称
        '
        Me.TextBox1名称.Location = New System.Drawing.Point(53, 6)
        Me.TextBox1名称.Name = "TextBox1标题"
        Me.TextBox1名称.Size = New System.Drawing.Size(299, 21)
        Me.TextBox1名称.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label网址"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "网址"
        '
        'TextBox1网址
        '
        Me.TextBox1网址.Location = New System.Drawing.Point(53, 38)
        Me.TextBox1网址.Name = "TextBox1网址"
        Me.TextBox1网址.Size = New System.Drawing.Size(299, 21)
        Me.TextBox1网址.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "标题"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "排序"
        '
        'TextBox1排序
        '
        Me.TextBox1排序.Location = New System.Drawing.Point(53, 68)
        Me.TextBox1排序.Name = "TextBox1 排序"
        Me.TextBox1排序.Size = New System.Drawing.Size(100, 21)
        Me.TextBox1排序.TabIndex = 5
        Me.TextBox1排序.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(159, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "(将升序排序)"
        '
        'Button1确定添加
        '
        Me.Button1确定添加.Image = Global.dralerix.My.Resources.Resources.Check
        Me.Button1确定添加.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1确定添加.Location = New System.Drawing.Point(119, 109)
        Me.Button1确定添加.Name = "Button1确定添加"
        Me.Button1确定添加.Size = New System.Drawing.Size(87, 23)
        Me.Button1确定添加.TabIndex = 7
        Me.Button1确定添加.Text = "  确定添加  "
        Me.Button1确定添加.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = Global.dralerix.My.Resources.Resources.Sign_Error
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(212, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "  取 消  "
        Me.Button2.UseVisualStyleBackColor = True
        '
        '收藏夹
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 145)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1确定添加)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1排序)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1网址)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1名称)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "收藏夹"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "添加收藏夹"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1名称 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1网址 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1排序 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1确定添加 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
