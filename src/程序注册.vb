''' <summary>
''' The registration dialog. This program's key check is not available, so no code is
''' accepted: 注册 only ever reports failure and 已注册 is never set here.
''' </summary>
Public Class 程序注册

    Private Sub Button1注册_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1注册.Click
        Try
            If TextBox1注册码.Text.Trim = "" Then
                SB("请输入注册码", TextBox1注册码)
                TextBox1注册码.Focus()
                Exit Sub
            End If
            MsgBox("注册码无效，注册失败！")
            TextBox1注册码.Focus()
            TextBox1注册码.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2关闭.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
