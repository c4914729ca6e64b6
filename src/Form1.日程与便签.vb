Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim 本分钟已提醒 As New List(Of Object) '本分钟已弹出提醒的日程id

    Private Sub Button添加日程_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button添加日程.Click
        Try
            Dim 日程窗口 As New 日程
            日程窗口.ShowDialog()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '修改、完成、删除日程
    Private Sub DataGridView1日程_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1日程.CellContentClick
        Try
            If e.RowIndex < 0 Then Exit Sub
            Dim id As Integer = CInt(DataGridView1日程.Rows(e.RowIndex).Cells("日程id").Value)
            Dim sql As String = "update 日程 set 完成=1 where id=?"
            Select Case DataGridView1日程.Columns(e.ColumnIndex).Name
                Case "日程修改"
                    Dim 日程窗口 As New 日程
                    日程窗口.状态 = "修改"
                    日程窗口.日程id = id
                    日程窗口.ShowDialog()
                    Exit Sub
                Case "日程删除"
                    If MsgBox("确定删除这条日程吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "删除日程") <> MsgBoxResult.Yes Then Exit Sub
                    sql = "delete from 日程 where id=?"
                Case "日程是否完成"
                Case Else
                    Exit Sub
            End Select
            按id执行(sql, id)
            刷新日程表格()
            日程表格()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '按内容、时间段、已完成、提醒筛选日程
    Private Sub Button1日程搜索确定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1日程搜索确定.Click
        Try
            刷新日程表格()
            For Each r As DataRow In CType(DataGridView1日程.DataSource, DataTable).Select()
                If Not r("日程内容").ToString.Contains(TextBox1日程搜索内容.Text.Trim) _
                    OrElse (DateTimePicker1日程搜索开始时间.Checked AndAlso CDate(r("日程时间")) < DateTimePicker1日程搜索开始时间.Value.Date) _
                    OrElse (DateTimePicker2日程搜索结束时间.Checked AndAlso CDate(r("日程时间")) >= DateTimePicker2日程搜索结束时间.Value.Date.AddDays(1)) _
                    OrElse (CheckBox1日程搜索完成.Checked AndAlso r("日程是否完成1").ToString <> "已完成") _
                    OrElse (CheckBox1日程搜索提醒.Checked AndAlso r("日程提醒").ToString = "") Then r.Delete()
            Next
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '日程定时提醒打开的检查：一次到开始时间，每日同一时刻，每周同一星期与时刻，每月同一日与时刻
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim 分钟 As Integer = CInt(Now.ToString("MMddHHmm"))
            If 日程提醒次数 <> 分钟 Then 日程提醒次数 = 分钟 : 本分钟已提醒.Clear()
            For Each r As DataRow In 数据库连接串.DataTable("select id,标题,开始时间,提醒 from 日程 where 完成=0 and 提醒<>''").Rows
                Dim 格式 As String = Interaction.Switch(r("提醒") = "一次", "yyyyMMddHHmm", r("提醒") = "每日", "HHmm", r("提醒") = "每周", "dddHHmm", r("提醒") = "每月", "ddHHmm")
                If 格式 = "" OrElse 本分钟已提醒.Contains(r("id")) OrElse CDate(r("开始时间")).ToString(格式) <> Now.ToString(格式) Then Continue For
                本分钟已提醒.Add(r("id"))
                Dim 提醒窗口 As New 日程提醒
                提醒窗口.Label1提醒内容.Text = r("标题")
                提醒窗口.Label1提醒内容.Tag = r("id")
                提醒窗口.Show()
                提醒声音()
            Next
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '行号，与 dgvInfo 相同
    Private Sub 表格_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1日程.RowPostPaint, DataGridView1便签纸.RowPostPaint
        Try
            Dim 表格 As DataGridView = sender
            Using 画笔 As New SolidBrush(表格.RowHeadersDefaultCellStyle.ForeColor)
                e.Graphics.DrawString((e.RowIndex + 1).ToString(System.Globalization.CultureInfo.CurrentUICulture), 表格.DefaultCellStyle.Font, 画笔, e.RowBounds.Location.X + 20, e.RowBounds.Location.Y + 4)
            End Using
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub Button保存备忘录_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button保存备忘录.Click
        Try
            System.IO.File.WriteAllText(Application.StartupPath & "\备忘录.txt", RichTextBox1备忘录.Text, System.Text.Encoding.UTF8)
            SB("备忘录已保存。", Button保存备忘录)
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub 备忘录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 备忘录ToolStripMenuItem.Click
        Try
            Me.Show()
            Me.WindowState = FormWindowState.Normal
            Me.Activate()
            TabControl1.SelectedTab = TabPage1备忘录
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub Button1添加便签纸_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1添加便签纸.Click, 添加便签ToolStripMenuItem.Click
        Try
            Dim 便签窗口 As New 便签纸
            便签窗口.ShowDialog()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '在桌面显示（修改）、缩进桌面、删除便签
    Private Sub DataGridView1便签纸_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1便签纸.CellContentClick
        Try
            If e.RowIndex < 0 Then Exit Sub
            Dim 行 As DataGridViewRow = DataGridView1便签纸.Rows(e.RowIndex)
            Dim id As Integer = CInt(行.Cells("便签id").Value)
            Dim sql As String = "update 便签纸 set 嵌入=0 where id=?"
            Select Case DataGridView1便签纸.Columns(e.ColumnIndex).Name
                Case "便签修改"
                    Dim 便签窗口 As New 便签纸
                    Dim 坐标() As String = 行.Cells("便签纸坐标").Value.ToString.Split(",")
                    便签窗口.便签id = id
                    便签窗口.坐标X = CInt(坐标(0))
                    便签窗口.坐标Y = CInt(坐标(1))
                    便签窗口.TextBox1.Text = 行.Cells("便签纸内容").Value.ToString
                    便签窗口.ComboBox1背景颜色选择.Text = 行.Cells("便签纸背景").Value.ToString
                    便签窗口.ComboBox1字体颜色.Text = 行.Cells("字体颜色值").Value.ToString
                    便签窗口.ComboBox1便签针头.SelectedIndex = CInt(行.Cells("便签针头").Value)
                    便签窗口.ShowDialog()
                    Exit Sub
                Case "便签纸删除"
                    If MsgBox("确定删除这张便签吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "删除便签") <> MsgBoxResult.Yes Then Exit Sub
                    sql = "delete from 便签纸 where id=?"
                Case "便签纸嵌入桌面"
                Case Else
                    Exit Sub
            End Select
            For Each f As 嵌入桌面便签纸 In 便签总数组.ToArray()
                If f.便签id = id Then f.Close() : 便签总数组.Remove(f)
            Next
            按id执行(sql, id)
            刷新便签纸()
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '主库中按 id 执行一条语句
    Private Sub 按id执行(ByVal sql As String, ByVal id As Integer)
        Dim conn As New OleDbConnection(数据库连接串.数据库连接串())
        conn.Open()
        Dim cmd As New OleDbCommand(sql, conn)
        cmd.Parameters.AddWithValue("@id", id)
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub
End Class
