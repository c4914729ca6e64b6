Imports System.Data.OleDb
Public Class 日程
    Public 状态 As String = "新建"
    Public 日程id As Integer = 0

    Private Sub 日程_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            DateTimePicker1开始.CustomFormat = "yyyy/MM/dd HH:mm"
            DateTimePicker1开始.Format = DateTimePickerFormat.Custom
            If 状态 = "修改" Then
                Button1.Text = "修改"
                Dim dt As DataTable = 查找数据库表格("select * from 日程 where id=" & 日程id)
                If dt.Rows.Count > 0 Then
                    TextBox1.Text = dt.Rows(0)("标题")
                    DateTimePicker1开始.Value = dt.Rows(0)("开始时间")
                    If dt.Rows(0)("提醒").ToString <> "" Then
                        CheckBox1提醒.Checked = True
                        Select Case dt.Rows(0)("提醒").ToString
                            Case "一次"
                                RadioButton1一次.Checked = True
                            Case "每日"
                                RadioButton1每日.Checked = True
                            Case "每周"
                                RadioButton2每周.Checked = True
                            Case "每月"
                                RadioButton3每月.Checked = True
                        End Select
                    End If
                End If
            End If

            If 状态 = "提醒" Then
                Button1.Visible = False
                Panel1.Visible = False
                Panel2.Visible = False
                Me.Label3.Visible = False
                Button2关闭.Left = Button2关闭.Left - 25
                TextBox1.Height = TextBox1.Height + 25
                Dim dt As DataTable = 查找数据库表格("select * from 日程 where id=" & 日程id)
                If dt.Rows.Count > 0 Then
                    TextBox1.Text = dt.Rows(0)("标题")
                    DateTimePicker1开始.Value = dt.Rows(0)("开始时间")
                    If dt.Rows(0)("提醒").ToString <> "" Then
                        CheckBox1提醒.Checked = True
                        Select Case dt.Rows(0)("提醒").ToString
                            Case "一次"
                                RadioButton1一次.Checked = True
                            Case "每日"
                                RadioButton1每日.Checked = True
                            Case "每周"
                                RadioButton2每周.Checked = True
                            Case "每月"
                                RadioButton3每月.Checked = True
                        End Select
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBox1提醒_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1提醒.CheckedChanged
        Try
            If CheckBox1提醒.Checked = True Then
                Panel1.Enabled = True
            Else
                Panel1.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If 状态 = "新建" Then
                If TextBox1.Text.Trim = "" Then
                    ToolTip("内容不能为空。", TextBox1)
                    Exit Sub
                End If
                Dim 提醒 As String = ""
                If CheckBox1提醒.Checked = True Then
                    If RadioButton1一次.Checked = False And RadioButton1每日.Checked = False And RadioButton2每周.Checked = False And RadioButton3每月.Checked = False Then
                        Dim t As New System.Windows.Forms.ToolTip
                        t.IsBalloon = True
                        t.SetToolTip(CheckBox1提醒, "如要提醒，请至少选择一种提醒方式。")
                        t.Show("如要提醒，请至少选择一种提醒方式。", CheckBox1提醒, 1000)
                        Exit Sub
                    End If
                    If RadioButton1一次.Checked = True Then
                        提醒 = "一次"
                    End If
                    If RadioButton1每日.Checked = True Then
                        提醒 = "每日"
                    End If
                    If RadioButton2每周.Checked = True Then
                        提醒 = "每周"
                    End If
                    If RadioButton3每月.Checked = True Then
                        提醒 = "每月"
                    End If
                End If
                Try
                    Dim MsgBoxid As Integer = Form1.DataGridView1日程.Rows.Count
                    If 已使用天数 > CDbl(解密("<试用天数密文>", 获取密钥("<密钥名>"))) And 已注册 = False And 启用试用限制 = True Then
                        MsgBox(解密("<提示密文1>", 获取密钥("<密钥名1>")) & "。 " & 解密("<提示密文2>", 获取密钥("<密钥名2>")))
                        Dim pp As Integer = 0
                        For i As Integer = 0 To 120
                            pp = i
                        Next
                        If pp = 120 Then
                            Dim ff As New 程序注册
                            ff.ShowDialog()
                            Me.Close()
                        End If
                        Exit Sub
                    End If
                    If 启用试用限制 = True Then
                        If 已使用天数 > CDbl(解密("<试用天数密文>", 获取密钥("<密钥名>"))) And 已注册 = False Then
                            Form1.Timer4注册提示.Enabled = True
                            Form1.Timer4注册提示.Interval = 10
                        Else
                            Dim Conn As OleDbConnection
                            Conn = New OleDbConnection
                            Conn.ConnectionString = 上班日志文件设置()
                            Conn.Open()
                            Dim comm As New OleDbCommand("insert into 日程 (开始时间,标题,提醒) VALUES (?,?,?)", Conn)
                            comm.Parameters.AddWithValue("@开始时间", CStr(DateTimePicker1开始.Value))
                            comm.Parameters.AddWithValue("@标题", TextBox1.Text.Trim)
                            comm.Parameters.AddWithValue("@提醒", 提醒)
                            comm.ExecuteNonQuery()
                            Conn.Close()
                            获取输入焦点("程序启动窗口名", "注册提示", 1)
                            TextBox1.Text = ""
                            获取输入焦点("编辑行，鼠标左键双击修改，方向键上下选择，鼠标滚轮翻页，鼠标滚轮下压监测。所在时间：" & DateTimePicker1开始.Value.Date & "——————>>")
                        End If
                    Else
                        Dim Conn2 As OleDbConnection
                        Conn2 = New OleDbConnection
                        Conn2.ConnectionString = 上班日志文件设置()
                        Conn2.Open()
                        Dim comm2 As New OleDbCommand("insert into 日程 (开始时间,标题,提醒) VALUES (?,?,?)", Conn2)
                        comm2.Parameters.AddWithValue("@开始时间", CStr(DateTimePicker1开始.Value))
                        comm2.Parameters.AddWithValue("@标题", TextBox1.Text.Trim)
                        comm2.Parameters.AddWithValue("@提醒", 提醒)
                        comm2.ExecuteNonQuery()
                        Conn2.Close()
                        获取输入焦点("程序启动窗口名", "注册提示", 1)
                        TextBox1.Text = ""
                        获取输入焦点("编辑行，鼠标左键双击修改，方向键上下选择，鼠标滚轮翻页，鼠标滚轮下压监测。所在时间：" & DateTimePicker1开始.Value.Date & "——————>>")
                    End If
                Catch ex As Exception

                End Try
            End If

            If 状态 = "修改" Then
                If TextBox1.Text.Trim = "" Then
                    ToolTip("内容不能为空。", TextBox1)
                    Exit Sub
                End If
                Dim 提醒 As String = ""
                If CheckBox1提醒.Checked = True Then
                    If RadioButton1一次.Checked = False And RadioButton1每日.Checked = False And RadioButton2每周.Checked = False And RadioButton3每月.Checked = False Then
                        Dim t As New System.Windows.Forms.ToolTip
                        t.IsBalloon = True
                        t.SetToolTip(CheckBox1提醒, "如要提醒，请至少选择一种提醒方式。")
                        t.Show("如要提醒，请至少选择一种提醒方式。", CheckBox1提醒, 1000)
                        Exit Sub
                    End If
                    If RadioButton1一次.Checked = True Then
                        提醒 = "一次"
                    End If
                    If RadioButton1每日.Checked = True Then
                        提醒 = "每日"
                    End If
                    If RadioButton2每周.Checked = True Then
                        提醒 = "每周"
                    End If
                    If RadioButton3每月.Checked = True Then
                        提醒 = "每月"
                    End If
                End If

                Dim Conn2 As OleDbConnection
                Conn2 = New OleDbConnection
                Conn2.ConnectionString = 上班日志文件设置()
                Conn2.Open()
                Dim comm2 As New OleDbCommand("Update 日程 Set 开始时间 = ?, 标题 = ?,提醒 = ? where ID= " & 日程id, Conn2)
                comm2.Parameters.AddWithValue("@开始时间", CStr(DateTimePicker1开始.Value))
                comm2.Parameters.AddWithValue("@标题", TextBox1.Text.Trim)
                comm2.Parameters.AddWithValue("@提醒", 提醒)

                comm2.ExecuteNonQuery()
                Conn2.Close()
                刷新日程表格()
                日程表格()
                日程定时提醒()
                获取输入焦点("程序启动窗口名", "注册提醒", 2)
                获取输入焦点("修改时间：" & DateTimePicker1开始.Value & "，修改状态完成，鼠标滚轮翻页，鼠标滚轮下压监测。")
                Me.Close()
            End If
        Catch ex As Exception
            错误信息提示(ex.Message & vbNewLine & ex.StackTrace & vbNewLine & "函数：日程 修改 按钮 单击")
        End Try
    End Sub

    Private Sub Button2关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2关闭.Click
        Me.Close()
    End Sub
End Class
