Imports System.Data.OleDb

''' <summary>
''' Form for editing an existing note. The caller fills the public fields before showing it. Load
''' fills the category list and the date picker, the timer then puts the body into the editor, and
''' Button1修改 writes the edit to both stores and refreshes the main window's tables and grids.
''' </summary>
Public Class 内容详细窗口
    Public 是否加密 As Boolean = False
    ''' <summary>
    ''' HTML body of the note. It is not set in Load; Timer1_Tick puts it into HtmlEditor1 on the
    ''' first tick.
    ''' </summary>
    Public 内容 As String = ""
    ''' <summary>
    ''' An empty string leaves the category combo on whatever item the binding selects first.
    ''' </summary>
    Public 分类id As String = ""
    ''' <summary>
    ''' Nothing disables the date picker; any other value must convert through CDate, or Load stops
    ''' at that point.
    ''' </summary>
    Public 提醒时间 As Object = Nothing


    ''' <summary>
    ''' Must run before Load assigns SelectedValue, since that value is matched against the 分类id
    ''' column bound here.
    ''' </summary>
    Public Sub 读取分类()
        Dim dt = Notes_XmlHelper.DataTableSELECT(xmlPath分类)
        ComboBox1修改分类.DataSource = dt
        ComboBox1修改分类.DisplayMember = "类名"
        ComboBox1修改分类.ValueMember = "分类id"

    End Sub

    Private Sub 内容详细窗口_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Exceptions are swallowed, so a failure partway leaves the later settings, such as the
        ' timer and the picker format, unapplied.
        Try
            读取分类()
            If 分类id <> "" Then ComboBox1修改分类.SelectedValue = 分类id

            HtmlEditor1.ShowToolBar = True
            ' A 1 ms timer defers loading the HTML until the form has finished loading; the tick
            ' handler then switches the timer off.
            Timer1.Enabled = True
            Timer1.Interval = 1
            DateTimePicker1.CustomFormat = "M月d日 ddd"
            DateTimePicker1.Format = DateTimePickerFormat.Custom
            If 提醒时间 IsNot Nothing Then
                DateTimePicker1.Value = CDate(提醒时间)
            Else
                DateTimePicker1.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 内容详细窗口_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Button1修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1修改.Click
        Try

            If TextBox1标题.Text.Trim = "" Then
                msg("还没有写标题", TextBox1标题)
                TextBox1标题.Focus()
                Return
            End If
            ' Only the plain text is checked, so a body holding only images or empty markup counts
            ' as empty.
            If HtmlEditor1.BodyInnerText.Trim = "" Then

                Dim tooltip As New ToolTip
                tooltip.IsBalloon = True
                tooltip.SetToolTip(HtmlEditor1, "还没有内容呢")
                tooltip.Show("输入你想写的任何东西，比如说你在想谁", HtmlEditor1, 1000)
                HtmlEditor1.Focus()
                Return
            End If
            ' The category is checked by its display text, not by its id.
            If ComboBox1修改分类.Text = "写日记" Then
                Dim tooltip As New ToolTip
                tooltip.IsBalloon = True
                tooltip.SetToolTip(ComboBox1修改分类, "写日记不能修改分类，你当初为什么不重新创建一条新日记")
                tooltip.Show("改不了的" & vbCrLf & "有些事是改不了的，比如说重做自己" & vbCrLf & "跟挂断电话时去主动联系他一个人", ComboBox1修改分类, 1000)
                ComboBox1修改分类.Focus()
                Return
            End If

            ' This local shadows the public field of the same name; only the local decides
            ' encryption here.
            Dim 是否加密 As Boolean = False ' 日记是否加密

            Dim 提醒text = ""
            Dim 是否提醒 As Integer = 0

            ' When the box is unchecked, no 日历时间 fragment is added to the update, so the stored
            ' calendar time is left unchanged.
            If CheckBox1提醒.Checked Then
                是否提醒 = 1
                提醒text = ",日历时间='" & CStr(DateTimePicker1.Value) & "'"
                ' Only reminders dated today are pushed into the main window's reminder table and
                ' grid.
                If DateTimePicker1.Value.Date = Today Then
                    DataTable日志提醒.Rows.Add(New Object() {Button1修改.Tag, TextBox1标题.Text.Trim, DateTimePicker1.Value})
                    Form1主窗口.DataGridView1日志提醒.DataSource = DataTable日志提醒
                    Form1主窗口.提醒日志标题id.DataPropertyName = "id"
                    Form1主窗口.提醒日志时间.DataPropertyName = "时间"
                    Form1主窗口.提醒日志标题.DataPropertyName = "标题"
                End If

            End If
            ' Encryption needs a non-empty 主密码; with the box checked and no password, the note is
            ' saved as plain text.
            If CheckBox1加密.Checked And 主密码 <> "" Then
                是否加密 = True
            End If
            ' One timestamp is shared by the XML row, the cached DataTable row and the grid cell
            ' so that all three match.
            Dim now日志修改时间 = Now
            ' Single quotes in the title and category are doubled for the SQL literal. The row is
            ' chosen by the note id kept in Button1修改.Tag.
            Notes_XmlHelper.UpdateRow("update 日志 set 标题='" & TextBox1标题.Text.Trim.Replace("'", "''") & "',时间='" & CStr(now日志修改时间) & "',分类='" & ComboBox1修改分类.Text.Replace("'", "''") & "',分类id='" & ComboBox1修改分类.SelectedValue & "',保护=" & 是否加密 & ",提醒=" & 是否提醒 & 提醒text & " where 日志id=" & Button1修改.Tag)
            Dim 内容string = HtmlEditor1.HTML
            If CheckBox1保存图片.Checked Then
                GetpicListFromText(HtmlEditor1.HTML)
                ' Entry i of ListBox1网络地址 is replaced by entry i of ListBox1本地地址, so both lists
                ' must have the same order and length.
                For i = 0 To Form1主窗口.ListBox1网络地址.Items.Count - 1

                    内容string = 内容string.Replace(Form1主窗口.ListBox1网络地址.Items(i).ToString, Form1主窗口.ListBox1本地地址.Items(i).ToString) ' 保存的时候显示本地地址
                Next
            End If
            ' Runs after the path swap, so the encrypted text holds the local image paths. The key
            ' is the main password, itself encrypted under the 生成密钥 result.
            If 是否加密 Then 内容string = 加密字符串(内容string, 加密字符串(主密码, 生成密钥("KEY_PLACEHOLDER")))

            Using conn As New System.Data.OleDb.OleDbConnection
            conn.ConnectionString = Notes_XmlHelper.ConnString
            conn.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand("update 内容表 set 内容=@内容 where 日志id=" & Button1修改.Tag, conn)
            cmd.Parameters.AddWithValue("@内容", 内容string)
            cmd.ExecuteNonQuery()
            End Using
            ' Only the first cached row with this id is updated. Its 内容 receives the possibly
            ' encrypted string.
            For i As Integer = 0 To DataTable日志.Rows.Count - 1
                If DataTable日志.Rows(i)("日志id") = Button1修改.Tag Then
                    DataTable日志.Rows(i)("标题") = TextBox1标题.Text.Trim
                    DataTable日志.Rows(i)("分类id") = ComboBox1修改分类.SelectedValue
                    DataTable日志.Rows(i)("保护") = 是否加密
                    DataTable日志.Rows(i)("是否提醒") = 是否提醒
                    If 是否提醒 = 1 Then DataTable日志.Rows(i)("日历时间") = DateTimePicker1.Value
                    DataTable日志.Rows(i)("分类id") = ComboBox1修改分类.SelectedValue
                    DataTable日志.Rows(i)("所属分类") = ComboBox1修改分类.Text
                    DataTable日志.Rows(i)("时间") = now日志修改时间
                    DataTable日志.Rows(i)("内容") = 内容string
                    Exit For
                End If
            Next
            ' The title box's Tag holds the row index in dgvInfo; a negative value skips the grid
            ' refresh.
            If Me.TextBox1标题.Tag >= 0 Then
                Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容标题").Value = Me.TextBox1标题.Text.Trim
                Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容类别").Value = Me.ComboBox1修改分类.Text
                Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容日期").Value = now日志修改时间

                If 是否加密 Then
                    Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容加密").Value = True
                Else
                    Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容加密").Value = False
                End If
                If 是否提醒 = 1 Then
                    Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容提醒").Value = 1
                Else
                    Form1主窗口.dgvInfo.Rows(Me.TextBox1标题.Tag).Cells("内容提醒").Value = 0
                End If
            End If
            ' Matching rows get the new title and picker time even if the reminder box was
            ' unchecked.
            For i = 0 To Form1主窗口.DataGridView1日志提醒.Rows.Count - 1
                If Form1主窗口.DataGridView1日志提醒.Rows(i).Cells("提醒日志标题id").Value.ToString = Button1修改.Tag Then
                    Form1主窗口.DataGridView1日志提醒.Rows(i).Cells("提醒日志标题").Value = TextBox1标题.Text.Trim
                    Form1主窗口.DataGridView1日志提醒.Rows(i).Cells("提醒日志时间").Value = DateTimePicker1.Value
                End If
            Next
            ShowOnWindowsBottomRight("日志修改成功", "标题：", 3)
            Me.Close()
        Catch ex As Exception
            ' Writes completed before the failure stay in place.
            MsgBox("日志修改失败：" & ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        HtmlEditor1.HTML = 内容
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub but放日记_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()
    End Sub


    ''' <summary>
    ''' The picker is usable only while the reminder box is checked.
    ''' </summary>
    Private Sub checkB日记提醒_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1提醒.CheckedChanged
        If CheckBox1提醒.Checked Then
            DateTimePicker1.Enabled = True
        Else
            DateTimePicker1.Enabled = False
        End If
    End Sub


End Class
