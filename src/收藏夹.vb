' A dialog that inserts or edits one row of the [快捷网址] table, picking the path by the confirm
' button's caption: "增加" inserts and "修改" updates the row whose ID sits in the button's Tag. Both
' paths require non-empty title, URL and sort text. Each then calls 剑儿.刷新网址菜单 for "文件"/"所有", fades
' and closes the form.
Imports System.Data.OleDb
Public Class 收藏夹

   Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      Me.Close()        '关闭.
   End Sub

   Private Sub Button1确定添加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1确定添加.Click

      If Button1确定添加.Text = "增加" Then
         If Me.TextBox1名称.Text.Trim = "" Then
            剑儿.气泡提示("请输入标题。", TextBox1名称)
            Me.TextBox1名称.Focus()
            Exit Sub
         End If
         If Me.TextBox1网址.Text.Trim = "" Then
            剑儿.气泡提示("请输入网址。", TextBox1网址)
            TextBox1网址.Focus()
            Exit Sub
         End If
         If Me.TextBox1排序.Text.Trim = "" Then
            剑儿.气泡提示("请输入排序数字。", TextBox1排序)
            TextBox1排序.Focus()
            Exit Sub
         End If

         '增加一个话题.
         Using db As New System.Data.OleDb.OleDbConnection
         db.ConnectionString = 数据库.数据库链接串 & Application.StartupPath & 数据库.剑儿工作通主库
         db.Open()
         '向表中增加信息.
         Dim cmd As New OleDbCommand("insert into [快捷网址](排序ID,标题,网址,所属小组,分类,日期)values(@排序ID,@标题,@网址,'文件','所有','" & Now.Date & "')", db) '插入命令.
         ' OleDb binds parameters by position, so the AddWithValue order must match the
         ' placeholder order in the SQL. The sort text is passed as a string without a numeric
         ' check.
         cmd.Parameters.AddWithValue("@排序ID", Me.TextBox1排序.Text.Trim)
         cmd.Parameters.AddWithValue("@标题", Me.TextBox1名称.Text.Trim)
         cmd.Parameters.AddWithValue("@网址", Me.TextBox1网址.Text.Trim)
         cmd.ExecuteNonQuery()
         End Using

         '刷新快捷网址菜单.
         剑儿.刷新网址菜单("文件", "所有", 1)
         剑儿.窗体渐隐透明()  '渐消.

         Me.Close()  '关闭窗口.

      End If

      ' This is a separate If rather than ElseIf; a caption other than these two makes the button
      ' do nothing.
      If Button1确定添加.Text = "修改" Then
         If Me.TextBox1名称.Text.Trim = "" Then
            剑儿.气泡提示("请输入标题。", TextBox1名称)
            Me.TextBox1名称.Focus()
            Exit Sub
         End If
         If Me.TextBox1网址.Text.Trim = "" Then
            剑儿.气泡提示("请输入网址。", TextBox1网址)
            TextBox1网址.Focus()
            Exit Sub
         End If
         If Me.TextBox1排序.Text.Trim = "" Then
            剑儿.气泡提示("请输入排序数字。", TextBox1排序)
            TextBox1排序.Focus()
            Exit Sub
         End If

         '修改一个话题.
         Using db As New System.Data.OleDb.OleDbConnection
         db.ConnectionString = 其它.其它.GetConnectionString
         db.Open()
         Dim cmd As New OleDbCommand("UPDATE [快捷网址] SET 标题=@标题,网址=@网址,排序ID=@排序ID WHERE ID=@ID", db) '更新命令.
         cmd.Parameters.AddWithValue("@标题", Me.TextBox1名称.Text.Trim)
         cmd.Parameters.AddWithValue("@网址", Me.TextBox1网址.Text.Trim)
         cmd.Parameters.AddWithValue("@排序ID", Me.TextBox1排序.Text.Trim)
         ' The caller must put the row's ID in the Tag before the dialog is used in edit mode.
         cmd.Parameters.AddWithValue("@ID", Me.Button1确定添加.Tag)
         cmd.ExecuteNonQuery()
         End Using


         '刷新菜单.
         剑儿.刷新网址菜单("文件", "所有", 1)
         剑儿.窗体渐隐透明()  '渐消.

         Me.Close()  '关闭窗口.
      End If

   End Sub

   Private Sub TextBox1网址_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1网址.KeyPress
      ' Chr(13) is Enter. Passing Nothing works because the handler never reads sender or e.
      If e.KeyChar = Chr(13) Then Button1确定添加_Click(Nothing, Nothing)
   End Sub

   Private Sub TextBox1名称_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1名称.KeyPress
      If e.KeyChar = Chr(13) Then Button1确定添加_Click(Nothing, Nothing)
   End Sub

   Private Sub TextBox1排序_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1排序.KeyPress
      If e.KeyChar = Chr(13) Then Button1确定添加_Click(Nothing, Nothing)
   End Sub

End Class
