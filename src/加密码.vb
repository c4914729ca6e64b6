''' <summary>
''' Asks for the diary password twice. Only 确定 with two equal, non-empty entries sets
''' 日志密码 (stored encrypted); 取消, Esc or the window's close box leave it as it was, so a
''' caller can test 日志密码 = "" afterwards to see whether a password was set.
''' </summary>
Public Class 加密码

    Private Sub Button1确定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1确定.Click
        Try
            If TextBox1密码.Text = "" Then
                SB("密码不能为空", TextBox1密码)
                TextBox1密码.Focus()
                Exit Sub
            End If
            If TextBox1密码.Text <> TextBox2确认密码.Text Then
                SB("两次输入的密码不一致", TextBox2确认密码)
                TextBox2确认密码.Focus()
                TextBox2确认密码.SelectAll()
                Exit Sub
            End If
            日志密码 = 加密字符串(TextBox1密码.Text, 生成密钥("★分隔符号★"))
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2取消_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2取消.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    '在确认密码框中按回车等同于点击「确定」
    Private Sub TextBox2确认密码_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2确认密码.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Button1确定_Click(Button1确定, EventArgs.Empty)
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
