''' <summary>
''' A sticky note shown on the desktop. The caller sets the public fields (and
''' Label1时间.Text) before Show(); Load applies them. The × glyph closes the note and takes
''' it out of 便签总数组. Closing it from code (Close()) leaves 便签总数组 alone, because the
''' editor in 便签纸 closes a note and then removes it from the list by index itself.
''' </summary>
Public Class 嵌入桌面便签纸

    Public 便签id As Integer = 0
    Public 内容 As String = ""
    Public 背景 As Color = Color.Empty
    Public 字体 As Color = Color.Empty
    '背景、字体的 "#RRGGBB" 文本，为空表示未设置，保持默认颜色
    Public 背景1 As String = ""
    Public 字体1 As String = ""
    '针头样式序号（便签纸中针头下拉框的 SelectedIndex），针头按该项名字的颜色画
    Public 针头 As Integer = 0
    '位置X、位置Y 都为 0 时随机放在屏幕工作区内
    Public 位置X As Integer = 0
    Public 位置Y As Integer = 0

    Private Shared ReadOnly 针头颜色() As Color = {Color.Red, Color.Red, Color.Green, Color.Green, Color.Orange, Color.Blue, Color.Purple, Color.White, Color.Gray, Color.Yellow,
        Color.White, Color.Yellow, Color.Orange, Color.Red, Color.Blue, Color.Green, Color.Purple, Color.Red, Color.Orange, Color.OrangeRed, Color.Blue, Color.Green, Color.Green, Color.Pink, Color.White, Color.Yellow}
    Private Shared ReadOnly 随机数 As New Random()
    Private 拖动偏移 As Size

    Private Sub 嵌入桌面便签纸_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            TextBox1内容.Text = 内容
            If 背景1 <> "" AndAlso Not 背景.IsEmpty Then
                Me.BackColor = 背景
                TextBox1内容.BackColor = 背景
            End If
            If 字体1 <> "" AndAlso Not 字体.IsEmpty Then
                Me.ForeColor = 字体
                TextBox1内容.ForeColor = 字体
            End If
            Label1针头.ForeColor = 针头颜色(Math.Max(0, 针头) Mod 针头颜色.Length)

            Dim 区域 As Rectangle
            Dim x As Integer = 位置X
            Dim y As Integer = 位置Y
            If x = 0 AndAlso y = 0 Then
                区域 = Screen.PrimaryScreen.WorkingArea
                x = 区域.Left + 随机数.Next(0, Math.Max(1, 区域.Width - Me.Width + 1))
                y = 区域.Top + 随机数.Next(0, Math.Max(1, 区域.Height - Me.Height + 1))
            Else
                区域 = Screen.FromPoint(New Point(x, y)).WorkingArea
            End If
            '保证便签完整地留在屏幕上
            x = Math.Max(区域.Left, Math.Min(x, 区域.Right - Me.Width))
            y = Math.Max(区域.Top, Math.Min(y, 区域.Bottom - Me.Height))
            Me.Location = New Point(x, y)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label2关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2关闭.Click
        Try
            If 便签总数组 IsNot Nothing Then 便签总数组.Remove(Me)
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    '按住顶部横条（含针头）拖动便签
    Private Sub 标题_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1标题.MouseDown, Label1针头.MouseDown
        Try
            If e.Button = MouseButtons.Left Then
                拖动偏移 = New Size(Control.MousePosition.X - Me.Left, Control.MousePosition.Y - Me.Top)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 标题_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1标题.MouseMove, Label1针头.MouseMove
        Try
            If e.Button = MouseButtons.Left Then
                Me.Location = Control.MousePosition - 拖动偏移
                位置X = Me.Left
                位置Y = Me.Top
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
