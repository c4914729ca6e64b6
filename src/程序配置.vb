''' <summary>
''' Backup settings form for the database file sdlt.mdb beside the executable. On load it shows the
''' first row of the backup-info table in the strategy radio buttons, path boxes and last-backup
''' label. Saving writes the chosen strategy and automatic path back. Manual backup copies the
''' database into a folder under a timestamped name, and restore copies a chosen file over it.
''' Writes go through B_operate.ExecuteSQL with single quotes in paths doubled, and the update
''' statements have no WHERE clause, so they apply to every row of the table.
''' </summary>
Public Class 程序配置
    Private Sub 程序配置_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared first so it stays empty when the stored row has neither a strategy nor a path.
        Me.Label上次备份时间.Text = ""
        Dim dt As DataTable = B_operate.Select_YXbackinfo("select * from 系统备份信息")
        ' Only the first row is read, so the table must hold at least one row or Rows(0) throws.
        ' Both fields empty means nothing has been configured, and every control keeps its
        ' designer state.
        If dt.Rows(0)("定时策略").ToString = "" And dt.Rows(0)("备份路径").ToString = "" Then
        Else
            Dim 策略 As String = dt.Rows(0)("定时策略").ToString
            If 策略 = "Day" Then
                Me.RadioButton1每天.Checked = True
            ElseIf 策略 = "Week" Then
                Me.RadioButton1每周.Checked = True
            ElseIf 策略 = "Month" Then
                Me.RadioButton1每月.Checked = True
            ElseIf 策略 = "" Then
                Me.RadioButton1no.Checked = True
            Else
                ' Saving stores "no" for the none option, which matches no branch above and lands
                ' here, so it reloads as RadioButton1no.
                Me.RadioButton1no.Checked = True
            End If
            Me.TextBox1备份路径.Text = dt.Rows(0)("备份路径").ToString
            Me.TextBox1手工备份路径.Text = dt.Rows(0)("手工备份路径").ToString
            Me.Label上次备份时间.Text = dt.Rows(0)("上次备份时间").ToString
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            If Me.TextBox1备份路径.Text.Trim = "" Then
                MsgBox("备份路径不能为空！")
                Exit Sub
            End If
            If Me.RadioButton1no.Checked = False And Me.RadioButton1每天.Checked = False And Me.RadioButton1每周.Checked = False And Me.RadioButton1每月.Checked = False Then
                MsgBox("必须选择一种备份策略！")
                Exit Sub
            End If
            Dim 策略 As String = ""
            ' The checks run in this order, so if several options were checked the last one
            ' checked would win.
            If Me.RadioButton1no.Checked = True Then
                策略 = "no"
            End If
            If Me.RadioButton1每天.Checked = True Then
                策略 = "Day"
            End If
            If Me.RadioButton1每周.Checked = True Then
                策略 = "Week"
            End If
            If Me.RadioButton1每月.Checked = True Then
                策略 = "Month"
            End If
            ' The strategy is one of four fixed literals, so only the path needs its quotes
            ' doubled. The last-backup time is set to now on every save, even though no copy is
            ' made here.
            If B_operate.ExecuteSQL("update 系统备份信息 set 定时策略='" & 策略 & "',备份路径='" & Me.TextBox1备份路径.Text.Trim.Replace("'", "''") & "',上次备份时间='" & Now() & "'") Then
                MsgBox("程序设置保存成功！")
                Me.Close()
            Else
                MsgBox("程序设置保存失败！")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2选择路径_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2选择路径.Click
        Try
            Dim folder As New FolderBrowserDialog
            folder.ShowNewFolderButton = True
            ' The folder dialog starts in the application folder, and cancelling leaves the box
            ' unchanged.
            folder.SelectedPath = Application.StartupPath
            If folder.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.TextBox1备份路径.Text = folder.SelectedPath
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim folder As New FolderBrowserDialog
            folder.ShowNewFolderButton = True
            folder.SelectedPath = Application.StartupPath
            If folder.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.TextBox1手工备份路径.Text = folder.SelectedPath
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' A blank manual path does nothing and shows no message.
            If Me.TextBox1手工备份路径.Text.Trim <> "" Then
                ' Semicolons stand in for colons in the time because Windows file names cannot
                ' contain colons. The final True overwrites a file with the same name.
                My.Computer.FileSystem.CopyFile(Application.StartupPath & "\sdlt.mdb", Me.TextBox1手工备份路径.Text.Trim & "\sdlt数据库备份(" & Now.ToString("yyyy-MM-dd HH;mm;ss") & ").mdb", True)
                ' The update's result is not checked, so the success message appears once the copy
                ' succeeds.
                B_operate.ExecuteSQL("update 系统备份信息 set 手工备份路径='" & Me.TextBox1手工备份路径.Text.Trim.Replace("'", "''") & "',上次备份时间='" & Now() & "'")
                MsgBox("手工备份成功！")
            End If

        Catch ex As Exception
            MsgBox("手工备份失败：" & ex.Message)

        End Try
    End Sub

    Private Sub Button6关闭窗口_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6关闭窗口.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5确定还原_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5确定还原.Click
        Try
            ' This overwrites the database beside the executable. If the copy throws, the flag and
            ' the message are skipped and the failure is shown.
            My.Computer.FileSystem.CopyFile(Me.TextBox1旧数据文件.Text.Trim, Application.StartupPath & "\sdlt.mdb", True)
            贸度.程序继续 = True
            MsgBox("程序重新启动后才能生效！")

        Catch ex As Exception
            MsgBox("还原失败：" & ex.Message)

        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Choosing a file only fills the text box; the restore itself happens in
            ' Button5确定还原_Click.
            If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.TextBox1旧数据文件.Text = Me.OpenFileDialog1.FileName
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
