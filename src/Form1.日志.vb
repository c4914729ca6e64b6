' Handles the diary page of the main form: saving a new entry, listing entries page by page,
' searching, managing categories and firing reminders. Saving writes a header row whose new id
' comes from 插入日志, then a content row under that id, and then calls 读取日志 to reload. 读取日志 loads
' every entry into DataTable日志, applies an optional RowFilter, and resets the page state that 分页显示
' and the pager buttons share. Categories live in an XML file, and ev("更新列表框数据") rebuilds all
' three category lists from it. 提醒日志表 holds today's pending reminders, which a timer shows and
' then removes.
#Region "命名空间"
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports ADOX
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.IO.File
Imports System.Reflection.Assembly
Imports Sonic
Imports IrisSkin2
#End Region
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks title, body and category in order, and stops at the first failure with the wait
    ''' picture hidden. It then writes the entry in two inserts, header then content, through one of
    ''' two branches that differ only in table names, chosen by en.
    ''' </summary>
    Private Sub Button1添加保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1添加保存.Click
        Try
            If TextBox1添加_标题.Text.Trim() = "" Then
                SB("不能为空", TextBox1添加_标题)
                TextBox1添加_标题.Focus()
                PictureBox1添加内容等待.Visible = False
                Exit Sub
            End If
            If HtmlEditor1.BodyInnerText.Trim() = "" Then
                Dim 气泡 As New ToolTip
                气泡.IsBalloon = True
                气泡.SetToolTip(HtmlEditor1, "你还没有输入内容哦")
                气泡.Show("内容不能为空", HtmlEditor1, 1000)
                HtmlEditor1.Focus()
                PictureBox1添加内容等待.Visible = False
                Exit Sub
            End If

            ' Index 0 of the add-category combo is the placeholder that ev inserts, so this text
            ' means no real category is selected.
            If ComboBox1添加分类.Text = "添加新分类" Then
                Dim 气泡 As New ToolTip
                气泡.IsBalloon = True
                气泡.SetToolTip(ComboBox1添加分类, "分类不能为空,为了日志便于管待")
                气泡.Show("分类不能为空", ComboBox1添加分类, 1000)
                ComboBox1添加分类.Focus()
                PictureBox1添加内容等待.Visible = False
                Exit Sub
            End If
            ' 日志总数 counts every entry loaded by 读取日志, before any search filter, so this limit does
            ' not depend on the current search.
            If en Then
                If 日志总数 > CDbl(解密字符串("要升级试用期到", 生成密钥("次日志"))) And 已注册 = False Then
                    MsgBox(解密字符串("软件未注册,共允许你写:", 生成密钥("一百篇日志!")) + vbNewLine + "未注册软件，禁止添加日志！" + vbNewLine + 解密字符串("请坚决支持王阳明软件项目,写出自己的系列软件,", 生成密钥("感谢您的使用！")))
                    ' The loop always leaves j at 100, so the registration dialog opens before the
                    ' save is abandoned.
                    Dim j As Integer = 0
                    For i = 0 To 100
                        j = i
                    Next
                    If j = 100 Then
                        Dim ss2 As New 程序注册
                        ss2.ShowDialog()
                    End If
                    Exit Sub
                End If
            End If

            Dim 是否加密 As Boolean = False
            Dim 提醒说明 As String = ""
            Dim 是否提醒 As Integer = 0
            Dim 提醒内容 As String = ""

            ' With a reminder set, 是否提醒 becomes 1 and the picked date is written into 提醒内容;
            ' otherwise both stay at their defaults of 0 and empty.
            If CheckBox1添加日志提醒.Checked = True Then
                是否提醒 = 1
                提醒说明 = "和家人的约定"
                提醒内容 = "我在" & DateTimePicker1添加日志提醒日期.Value & "和家人有个约定。"
            End If


            If CheckBox添加日志加密.Checked = True And 日志密码 <> "" Then 是否加密 = True
            PictureBox1添加内容等待.Visible = True

            If en Then
                If dgvInfo.RowCount > CDbl(解密字符串("要升级试用期到", 生成密钥("条"))) And 已注册 = False Then

                    Timer4注册提示.Enabled = True
                    Timer4注册提示.Interval = 10
                Else

                    ' The 提醒 value is 是否提醒 and 提醒内容 joined into one string, for example "0" with
                    ' no reminder, or "1" followed by the sentence holding the date. Single quotes
                    ' in the title and category are doubled so that the SQL literal stays closed.
                    Dim 日志id As Integer
                    日志id = 插入日志("insert into 图片日志 (提醒说明,标题,分类,保护,提醒) values('" & 提醒说明 & "','" & TextBox1添加_标题.Text.Trim().Replace("'", "''") & "','" & CType(ComboBox1添加分类.SelectedItem, 分类和分类名).分类名().Replace("'", "''") & "' ," & 是否加密 & ",'" & 是否提醒 & 提醒内容 & "')")
                    ' An id of 0 or less is treated as a failed header insert, and then no content
                    ' row is written.
                    If 日志id > 0 Then
                        ' Only a reminder for today goes into the live reminder grid.
                        If CheckBox1添加日志提醒.Checked And DateTimePicker1添加日志提醒日期.Value.Date = Today Then 提醒日志表.Rows.Add(日志id, TextBox1添加_标题.Text.Trim(), DateTimePicker1添加日志提醒日期.Value) : DataGridView1日志提醒.DataSource = 提醒日志表 : 提醒日志标题id.DataPropertyName = "id" : 提醒日志时间.DataPropertyName = "时间" : 提醒日志标题.DataPropertyName = "标题"
                        ' The HTML is taken before any rewriting; with image saving on, each web
                        ' address is swapped for its local copy.
                        Dim 内容 As String = HtmlEditor1.HTML
                        If CheckBox1添加保存图片.Checked = True Then
                            保存网络图片(HtmlEditor1.HTML)
                            ' Addresses are paired by index, so the two list boxes must hold the
                            ' same number of items in the same order; a shorter local list throws
                            ' and ends in the catch below.
                            For i = 0 To ListBox1网络地址.Items.Count - 1
                                内容 = 内容.Replace(ListBox1网络地址.Items(i).ToString(), ListBox1本地地址.Items(i).ToString())
                            Next
                        End If
                        ' The stored 日志密码 is first decrypted with a generated key, and the result
                        ' is the key used to encrypt the content.
                        If 是否加密 Then 内容 = 加密字符串(内容, 解密字符串(日志密码, 生成密钥("★分隔符号★")))
                        Using conn As New OleDbConnection
                        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\log.mdb;"
                        conn.Open()
                        ' The content row reuses the header's id, which joins the two tables.
                        Dim cmd As New OleDbCommand("insert into 图片日志内容 (id,内容) values(@id,@内容)", conn)
                        cmd.Parameters.AddWithValue("@id", 日志id)
                        cmd.Parameters.AddWithValue("@内容", 内容)
                        cmd.ExecuteNonQuery()
                        End Using
                        ' Rebuilding the category lists resets both combos to index 0; 读取日志("")
                        ' then clears any search and returns to page 1.
                        ev("更新列表框数据", Nothing, 1)
                        读取日志("")
                        TextBox1添加_标题.Text = ""
                        HtmlEditor1.BodyInnerText = ""
                    End If

                End If

            Else
                ' Same steps as the first branch, but writing to the 日志 and 日志内容 tables.
                Dim 日志id As Integer
                日志id = 插入日志("insert into 日志 (提醒说明,标题,分类,保护,提醒) values('" & 提醒说明 & "','" & TextBox1添加_标题.Text.Trim().Replace("'", "''") & "','" & CType(ComboBox1添加分类.SelectedItem, 分类和分类名).分类名().Replace("'", "''") & "' ," & 是否加密 & ",'" & 是否提醒 & 提醒内容 & "')")
                If 日志id > 0 Then
                    ' As in the first branch, only a reminder dated today is added to the live
                    ' reminder table.
                    If CheckBox1添加日志提醒.Checked And DateTimePicker1添加日志提醒日期.Value.Date = Today Then 提醒日志表.Rows.Add(日志id, TextBox1添加_标题.Text.Trim(), DateTimePicker1添加日志提醒日期.Value) : DataGridView1日志提醒.DataSource = 提醒日志表 : 提醒日志标题id.DataPropertyName = "id" : 提醒日志时间.DataPropertyName = "时间" : 提醒日志标题.DataPropertyName = "标题"
                    Dim 内容 As String = HtmlEditor1.HTML
                    If CheckBox1添加保存图片.Checked = True Then
                        保存网络图片(HtmlEditor1.HTML)
                        For i = 0 To ListBox1网络地址.Items.Count - 1
                            内容 = 内容.Replace(ListBox1网络地址.Items(i).ToString(), ListBox1本地地址.Items(i).ToString())
                        Next
                    End If
                    If 是否加密 Then 内容 = 加密字符串(内容, 解密字符串(日志密码, 生成密钥("★分隔符号★")))
                    Using conn As New OleDbConnection
                    conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\log.mdb;"
                    conn.Open()
                    Dim cmd As New OleDbCommand("insert into 日志内容 (id,内容) values(@id,@内容)", conn)

                    cmd.Parameters.AddWithValue("@id", 日志id)
                    cmd.Parameters.AddWithValue("@内容", 内容)
                    cmd.ExecuteNonQuery()
                    End Using

                    ev("更新列表框数据", Nothing, 1)
                    读取日志("")
                    TextBox1添加_标题.Text = ""
                    HtmlEditor1.BodyInnerText = ""
                End If

            End If

            ' Every path that returns early clears the wait picture itself, so this line is needed
            ' only after a completed save.
            PictureBox1添加内容等待.Visible = False

        Catch ex As Exception
            PictureBox1添加内容等待.Visible = False
            FormStyle.Show("保存失败：" & ex.Message, "警告", "保存内容", PubPublic)
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub
    ''' <summary>
    ''' This handler and the two below all toggle the editor toolbar through ev.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            ev("HtmlEditor工具条", Nothing, 10)

        Catch ex As Exception

            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try

            ev("HtmlEditor工具条", Nothing, 10)

        Catch ex As Exception

            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")


        End Try

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            ev("HtmlEditor工具条", Nothing, 10)

        Catch ex As Exception

            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub
    ''' <summary>
    ''' Also runs when the save-images box changes, and then only re-checks the encryption box. If
    ''' no password exists, the password dialog opens, and the box is unticked again when it closes
    ''' with none set.
    ''' </summary>
    Private Sub CheckBox添加日志加密_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1添加保存图片.CheckedChanged, CheckBox添加日志加密.CheckedChanged
        Try
            If CheckBox添加日志加密.Checked = True Then

                If 日志密码 = "" Then
                    Dim 密码框 As New 加密码
                    密码框.ShowDialog()
                End If
                If 日志密码 = "" Then CheckBox添加日志加密.Checked = False

            End If

        Catch ex As Exception

            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub
    ''' <summary>
    ''' Images shared by every row, created once per form. 空图 is a 1×1 bitmap used as the empty
    ''' image.
    ''' </summary>
    Private 锁图 As Image = My.Resources.已锁定, 提醒图 As Image = My.Resources.发邮件, 空图 As Image = New Bitmap(1, 1)
    ''' <summary>
    ''' Draws the 1-based row number in the row header, 20 px right and 4 px down from the row's
    ''' corner, then sets the two mark cells from the hidden 保护 and 是否提醒 values.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Try
            Dim 画笔 As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' e.RowIndex is 0-based, so row 0 is drawn as "1".
            e.Graphics.DrawString((e.RowIndex + 1).ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, 画笔, e.RowBounds.Location.X + 20, e.RowBounds.Location.Y + 4)
            画笔.Dispose()

            ' The marks are fixed images (each My.Resources call gives a new Bitmap, and setting a
            ' cell to a new value repaints the row, which painted again for ever). An image cell
            ' needs an image: 空图 is the empty mark.
            If CBool(dgvInfo.Rows(e.RowIndex).Cells("内容加密").Value) Then

                dgvInfo.Rows(e.RowIndex).Cells("内容加密1").Value = 锁图
            Else
                dgvInfo.Rows(e.RowIndex).Cells("内容加密1").Value = 空图

            End If
            ' 是否提醒 is the integer column made by the cast in 读取日志's query, so 1 means a reminder
            ' is set.
            If dgvInfo.Rows(e.RowIndex).Cells("内容提醒").Value = 1 Then

                dgvInfo.Rows(e.RowIndex).Cells("内容提醒1").Value = 提醒图
            Else
                dgvInfo.Rows(e.RowIndex).Cells("内容提醒1").Value = 空图

            End If

        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")


        End Try
    End Sub

    ''' <summary>
    ''' Each button sets 当前页 and 起始行 = 每页条数 × (当前页 − 1), then calls 分页显示. With 10 rows a page, page
    ''' 3 starts at row 20.
    ''' </summary>
    Private Sub bdnInfo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles bdnInfo.ItemClicked
        Try

            ' Val of empty or non-numeric text gives 0, which fails the range check, so the jump
            ' below only ever sees a page from 1 to 总页数.
            If e.ClickedItem.Text = "跳转" And (Val(ToolStripTextBox1.Text) < 1 Or Val(ToolStripTextBox1.Text) > 总页数) Then MessageBox.Show("请输入 1 到 " & 总页数 & " 之间的页码") : Exit Sub
            If e.ClickedItem.Text = "跳转" And ToolStripTextBox1.Text.Trim() <> "" Then
                当前页 = ToolStripTextBox1.Text.Trim()
                起始行 = 每页条数 * (CDbl(ToolStripTextBox1.Text.Trim()) - 1)
                分页显示()
            End If


            If e.ClickedItem.Text = "上翻" Then

                当前页 = 当前页 - 1

                ' The page is stepped back again before returning, so 当前页 never stays at 0.
                If 当前页 <= 0 Then
                    当前页 = 当前页 + 1
                    MessageBox.Show("已经是第一页了")
                    Exit Sub
                End If
                起始行 = 每页条数 * (当前页 - 1)
                分页显示()
            End If

            If e.ClickedItem.Text = "下翻" Then
                当前页 = 当前页 + 1

                ' The same guard at the upper end: 当前页 never stays above 总页数.
                If 当前页 > 总页数 Then
                    当前页 = 当前页 - 1
                    MessageBox.Show("已经是最后一页了")
                    Exit Sub
                End If

                起始行 = 每页条数 * (当前页 - 1)
                分页显示()
            End If


        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try


    End Sub


    Private Sub ListBox1分类_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1分类.MouseDoubleClick
        Try

        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try

    End Sub
    ''' <summary>
    ''' The date picker is visible only while a reminder is requested.
    ''' </summary>
    Private Sub CheckBox1添加日志提醒_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1添加日志提醒.CheckedChanged
        Try
            DateTimePicker1添加日志提醒日期.Visible = CheckBox1添加日志提醒.Checked
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '按关键字（标题，勾选内容时也查内容）、分类、加密、提醒与日期搜索日志
    Private Sub Button确定搜索_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button确定搜索.Click
        ' Builds a DataView RowFilter over the columns named in 读取日志, then reloads with it.
        ' Conditions are joined with AND, and the title/content pair is bracketed first so that
        ' its OR does not spread.
        Try
            ' Quotes are doubled once here, and the result is used in both LIKE clauses.
            Dim 关键字 As String = TextBox关键字.Text.Trim().Replace("'", "''")
            Dim 条件 As String = "标题 LIKE '%" & 关键字 & "%'"
            If CheckBox1搜索内容.Checked Then 条件 = "(" & 条件 & " OR 内容 LIKE '%" & 关键字 & "%')"
            ' Index 0 of this combo is "全部分类", so only a real category adds a filter.
            If ComboBox搜索分类.SelectedIndex > 0 Then 条件 &= " AND 所属分类 = '" & ComboBox搜索分类.Text.Replace("'", "''") & "'"
            If CheckBox加密.Checked Then 条件 &= " AND 保护 = True"
            If CheckBox1搜索提醒.Checked Then 条件 &= " AND 是否提醒 = 1"
            ' A one-day range from midnight to the next midnight. Invariant culture keeps the
            ' #MM/dd/yyyy# literal that RowFilter reads, for example #03/05/2024# to #03/06/2024#.
            If DateTimePicker1搜索.Checked Then 条件 &= String.Format(System.Globalization.CultureInfo.InvariantCulture, " AND 时间 >= #{0:MM/dd/yyyy}# AND 时间 < #{1:MM/dd/yyyy}#", DateTimePicker1搜索.Value.Date, DateTimePicker1搜索.Value.Date.AddDays(1))
            读取日志(条件)
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub TextBox关键字_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox关键字.KeyPress
        ' Handled = True stops the Enter key reaching the text box, and then the search runs as if
        ' the button were clicked.
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : Button确定搜索_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs on every click too, so clicking the already-selected category reloads it; the filter
    ''' compares the category name stored on each entry.
    ''' </summary>
    Private Sub ListBox1分类_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1分类.MouseClick, ListBox1分类.SelectedIndexChanged
        Try
            If ListBox1分类.SelectedItem IsNot Nothing Then 读取日志("所属分类 = '" & ListBox1分类.Text.Replace("'", "''") & "'")
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '分类文件：添加（新 id = 最大 id + 1）、改名、删除，然后刷新分类列表
    Private Sub 添加分类ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加分类ToolStripMenuItem.Click, Button1添加新分类.Click
        ' Cancelled or blank input gives an empty name and stops. The new id is one above the
        ' largest existing one, for example ids 1, 2, 5 give 6; an empty file gives 1.
        Try
            Dim 名 As String = InputBox("请输入新分类的名称：", "添加分类").Trim()
            If 名 = "" Then SB("分类名不能为空", ListBox1分类) : Exit Sub
            Dim 表 As DataTable = Notes_XmlHelper.DataTableSELECT(xmlPath分类)
            Dim 最大 As Integer = 0
            For Each r As DataRow In 表.Rows
                最大 = Max(最大, CInt(r("分类id")))
            Next
            表.Rows.Add(最大 + 1, 名)
            表.DataSet.WriteXml(xmlPath分类)
            ev("更新列表框数据", Nothing, 1)
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub 修改分类ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改分类ToolStripMenuItem.Click
        Try
            If ListBox1分类.SelectedItem Is Nothing Then SB("请先选中一个分类", ListBox1分类) : Exit Sub
            Dim 项 As 分类和分类名 = ListBox1分类.SelectedItem
            Dim 名 As String = InputBox("请输入分类的新名称：", "修改分类", 项.类名).Trim()
            If 名 = "" Then SB("分类名不能为空", ListBox1分类) : Exit Sub
            Dim 表 As DataTable = Notes_XmlHelper.DataTableSELECT(xmlPath分类)
            表.Select("分类id = '" & 项.分类id & "'")(0)("类名") = 名
            表.DataSet.WriteXml(xmlPath分类)
            '日志按分类名归类，改名后的分类仍带着原来的日志
            Dim conn As New OleDbConnection(Notes_XmlHelper.ConnString)
            conn.Open()
            Dim cmd As New OleDbCommand("update 日志 set 分类=@新 where 分类=@旧", conn)
            cmd.Parameters.AddWithValue("@新", 名)
            cmd.Parameters.AddWithValue("@旧", 项.类名)
            cmd.ExecuteNonQuery()
            conn.Close()
            ev("更新列表框数据", Nothing, 1)
            读取日志("")
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub 删除选中ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除选中ToolStripMenuItem.Click
        Try
            If ListBox1分类.SelectedItem Is Nothing Then SB("请先选中一个分类", ListBox1分类) : Exit Sub
            Dim 项 As 分类和分类名 = ListBox1分类.SelectedItem
            If MsgBox("确定删除分类「" & 项.类名 & "」吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "删除分类") <> MsgBoxResult.Yes Then Exit Sub
            ' Only the XML row is removed; entries keep the old name and can still be found by it.
            Dim 表 As DataTable = Notes_XmlHelper.DataTableSELECT(xmlPath分类)
            表.Rows.Remove(表.Select("分类id = '" & 项.分类id & "'")(0))
            表.DataSet.WriteXml(xmlPath分类)
            ev("更新列表框数据", Nothing, 1)
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '标题链接打开 详细内容查看，修改按钮打开 内容详细窗口，删除按钮问过后删除日志
    Private Sub dgvInfo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellContentClick
        Try
            ' Clicks on the header row have index −1 and are ignored.
            If e.RowIndex < 0 Then Exit Sub
            ' The hidden 内容id cell holds 日志id, and the full row, including 内容, is read from
            ' DataTable日志 instead of from the page table.
            Dim 行 As DataRow = DataTable日志.Select("日志id = " & dgvInfo.Rows(e.RowIndex).Cells("内容id").Value)(0)
            Dim 列 As String = dgvInfo.Columns(e.ColumnIndex).Name
            If 列 = "内容删除" Then
                If MsgBox("确定删除日志「" & 行("标题") & "」吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "删除日志") <> MsgBoxResult.Yes Then Exit Sub
                Dim conn As New OleDbConnection(Notes_XmlHelper.ConnString)
                conn.Open()
                ' Deletes the header row and the content row under the same 日志id, and then any
                ' pending reminder for it.
                For Each 表 As String In {"日志", "内容表"}
                    Dim cmd As New OleDbCommand("delete from " & 表 & " where 日志id=@id", conn)
                    cmd.Parameters.AddWithValue("@id", 行("日志id"))
                    cmd.ExecuteNonQuery()
                Next
                conn.Close()
                For Each r As DataRow In 提醒日志表.Select("id = '" & 行("日志id") & "'")
                    提醒日志表.Rows.Remove(r)
                Next
                读取日志("")
            ElseIf 列 = "内容标题" Or 列 = "内容修改" Then
                Dim f As New 详细内容查看
                f.Text = 行("标题")
                f.Label2dvid.Text = e.RowIndex
                f.Label分类.Text = 行("所属分类").ToString
                f.Label分类.Tag = 行("分类id").ToString
                ' Entries may lack a 分类id; the id is then looked up by category name, and if
                ' several categories share the name the last match wins.
                If f.Label分类.Tag = "" Then
                    For Each r As DataRow In Notes_XmlHelper.DataTableSELECT(xmlPath分类).Select("类名 = '" & f.Label分类.Text.Replace("'", "''") & "'")
                        f.Label分类.Tag = r("分类id")
                    Next
                End If
                f.Label加密.Text = IIf(行("保护"), "加密", "未加密")
                ' The tag holds "0" for an encrypted entry and "1" for an unencrypted one, the
                ' opposite of the label text.
                f.Label加密.Tag = IIf(行("保护"), "0", "1")
                f.Label2添加时间.Text = 行("时间").ToString
                f.Label提醒.Text = IIf(行("是否提醒") = 1, "提醒：", "不提醒")
                f.Label提醒.Tag = IIf(行("是否提醒") = 1, 1, 0)
                f.Label提醒时间.Text = IIf(行("是否提醒") = 1, 行("日历时间").ToString, "")
                f.Button1修改本内容.Tag = 行("日志id")
                f.内容 = 行("内容").ToString
                ' The title link only opens the window; the edit button calls its edit handler
                ' straight away, without showing the window first.
                If 列 = "内容标题" Then f.Show() Else f.Button1修改本内容_Click(sender, e)
            End If
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '把网络新闻页面的文档放进编辑器
    Private Sub Button1添加_网络文章_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1添加_网络文章.Click
        ' The copy is not made here: the timer does it on its next tick.
        Try
            存储页面地址1 = Convert.ToString(WebBrowser网络新闻.Url)
            Timer4浏览器转本地.Enabled = True
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    Private Sub Timer4浏览器转本地_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4浏览器转本地.Tick
        Try
            ' Disabled first, so each button click gives exactly one copy, even if the copy fails.
            Timer4浏览器转本地.Enabled = False
            If WebBrowser网络新闻.DocumentText = "" Then SB("网络新闻页面还没有内容", HtmlEditor1) : Exit Sub
            HtmlEditor1.HTML = WebBrowser网络新闻.DocumentText
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub

    '到时的日志提醒：右下角通知并响一声，然后从提醒表中取下
    Private Sub Timer检测日志提醒_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer检测日志提醒.Tick
        Try
            ' Walks backwards so that RemoveAt does not shift rows that have not yet been checked.
            For i As Integer = 提醒日志表.Rows.Count - 1 To 0 Step -1
                If 提醒日志表.Rows(i)("时间") <= Now Then
                    ShowOnWindowsBottomRight(提醒日志表.Rows(i)("标题"), "日志提醒", 10)
                    提醒声音()
                    提醒日志表.Rows.RemoveAt(i)
                End If
            Next
        Catch ex As Exception
            写入错误日志(ex.Message + "发生错误" + ex.StackTrace + "工作正常继续")
        End Try
    End Sub
    ''' <summary>
    ''' Shared paging state. 读取日志 resets it, the pager buttons change it, and 分页显示 reads 起始行 and
    ''' 每页条数 to cut the page.
    ''' </summary>
    Public 当前页 As Integer = 1, 起始行 As Integer = 0, 每页条数 As Integer = 10, 总页数 As Integer = 1

    '读取日志（全部，或符合条件的），显示第一页
    Public Sub 读取日志(ByVal 条件 As String)
        ' The fixed schema gives the columns their types, so RowFilter can compare 保护 as a
        ' Boolean, 是否提醒 as an integer and 时间 as a date.
        Dim dt As New DataTable
        dt.Columns.Add("日志id", GetType(Integer))
        dt.Columns.Add("标题")
        dt.Columns.Add("所属分类")
        dt.Columns.Add("分类id")
        dt.Columns.Add("保护", GetType(Boolean))
        dt.Columns.Add("是否提醒", GetType(Integer))
        dt.Columns.Add("日历时间", GetType(Date))
        dt.Columns.Add("时间", GetType(Date))
        dt.Columns.Add("内容")
        ' The left join keeps entries that have no content row, with 内容 empty. Ordering by id
        ' descending puts the newest entries first.
        Dim da As New OleDbDataAdapter("select 日志.日志id,标题,分类 as 所属分类,分类id,保护,cast(提醒 as integer) as 是否提醒,日历时间,时间,内容 from 日志 left join 内容表 on 日志.日志id=内容表.日志id order by 日志.日志id desc", New OleDbConnection(Notes_XmlHelper.ConnString))
        da.Fill(dt)
        日志总数 = dt.Rows.Count
        ' ToTable copies only the rows the filter keeps, so the row counts and paging below apply
        ' to the filtered set.
        If 条件 <> "" Then dt.DefaultView.RowFilter = 条件 : dt = dt.DefaultView.ToTable()
        ' 日志总数 above always counts all rows. 总页数 here is at least 1: 25 rows give 3 pages, and 0
        ' rows give 1.
        DataTable日志 = dt
        总页数 = Max(1, CInt(Ceiling(dt.Rows.Count / 每页条数)))
        当前页 = 1
        起始行 = 0
        分页显示()
    End Sub

    '在 dgvInfo 中显示当前页
    Public Sub 分页显示()
        ' Clone copies only the schema, and the rows for this page are then imported one by one.
        Dim 页 As DataTable = DataTable日志.Clone()
        ' Min stops at the table's end, so with 25 rows and 起始行 20 only rows 20 to 24 are shown.
        For i As Integer = 起始行 To Min(起始行 + 每页条数, DataTable日志.Rows.Count) - 1
            页.ImportRow(DataTable日志.Rows(i))
        Next
        ' With automatic columns off, only the designer columns bound here appear, and 内容 and the
        ' other fields stay out of the grid.
        dgvInfo.AutoGenerateColumns = False
        内容id.DataPropertyName = "日志id"
        内容标题.DataPropertyName = "标题"
        内容类别.DataPropertyName = "所属分类"
        内容日期.DataPropertyName = "时间"
        内容加密.DataPropertyName = "保护"
        内容提醒.DataPropertyName = "是否提醒"
        dgvInfo.DataSource = 页
        txtCurrentPage.Text = 当前页
        lblPageCount.Text = 总页数
    End Sub

    '主窗口的命令
    Public Sub ev(ByVal 命令 As String, ByVal obj As Object, ByVal n As Integer)
        ' Clears and refills the category list and both combos from the XML file, putting a
        ' placeholder at index 0 of each combo. Other code relies on those placeholders: the save
        ' check and the search filter.
        If 命令 = "更新列表框数据" Then
            ListBox1分类.Items.Clear()
            ComboBox1添加分类.Items.Clear()
            ComboBox搜索分类.Items.Clear()
            ComboBox1添加分类.Items.Add("添加新分类")
            ComboBox搜索分类.Items.Add("全部分类")
            For Each r As DataRow In Notes_XmlHelper.DataTableSELECT(xmlPath分类).Rows
                Dim 项 As New 分类和分类名(r("分类id").ToString, r("类名").ToString)
                ListBox1分类.Items.Add(项)
                ComboBox1添加分类.Items.Add(项)
                ComboBox搜索分类.Items.Add(项)
            Next
            ComboBox1添加分类.SelectedIndex = 0
            ComboBox搜索分类.SelectedIndex = 0
        ElseIf 命令 = "HtmlEditor工具条" Then
            ' Each call flips the toolbar, so two calls leave it as it was.
            HtmlEditor1.ShowToolBar = Not HtmlEditor1.ShowToolBar
        End If
    End Sub
End Class
