' Provides a form for adding a new note or editing an existing one in the 便签纸 table through OleDb,
' with optional display as a desktop note window. The color pickers store hex strings in the two
' combo boxes, and Button1确定添加_Click reads them back when saving. The caller sets 便签id, 坐标X and
' 坐标Y before the form loads. 便签id = 0 selects add mode and any other value selects edit mode.
' After saving, 刷新便签纸 is called, and 便签总数组 keeps every desktop note window shown, replacing a
' window when its note is edited.
Imports System.Data.OleDb
Imports System.Windows.Forms.Screen
Public Class 便签纸
    ''' <summary>
    ''' Background color captured at Load in add mode, used as the saved background when no color is
    ''' picked.
    ''' </summary>
    Dim 原始背景色 As Color
    ''' <summary>
    ''' Preview colors of TextBox1 captured at Load, restored after a successful add so the next
    ''' note starts unstyled.
    ''' </summary>
    Dim 备份背景 As Color
    Dim 备份字体 As Color
    Dim 原始字体色 As Color
    Public 添加修改 As String = "添加"
    ''' <summary>
    ''' Zero means add mode; any other value is the id of the row to update.
    ''' </summary>
    Public 便签id As Integer = 0
    ''' <summary>
    ''' Screen point of the edited note, written back to 位置 and given to its replacement window.
    ''' </summary>
    Public 坐标X As Integer = 0
    Public 坐标Y As Integer = 0
    ''' <summary>
    ''' The picked color goes through hex and back, so the combo text the save step reads matches
    ''' the preview exactly.
    ''' </summary>
    Private Sub ComboBox1背景颜色选择_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1背景颜色选择.Click
        Try
            Dim ColorDialog1 As New ColorDialog
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim colors As Color = ColorDialog1.Color
                ComboBox1背景颜色选择.Text = 十六进制颜色.RGBToHex(colors.R, colors.G, colors.B)
                Me.TextBox1.BackColor = 十六进制颜色.HexToRGB(ComboBox1背景颜色选择.Text)
                原始字体色 = colors
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same hex round trip as the background picker; only the preview foreground changes here.
    ''' </summary>
    Private Sub ComboBox1字体颜色_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1字体颜色.Click
        Try
            Dim ColorDialog1 As New ColorDialog
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim colors As Color = ColorDialog1.Color
                ComboBox1字体颜色.Text = 十六进制颜色.RGBToHex(colors.R, colors.G, colors.B)
                Me.TextBox1.ForeColor = 十六进制颜色.HexToRGB(ComboBox1字体颜色.Text)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Initialization runs only in add mode; in edit mode the caller's values are kept and none of
    ''' these fields are set here.
    ''' </summary>
    Private Sub 便签纸_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If 便签id = 0 Then
                原始背景色 = Me.BackColor
                Me.ComboBox1背景颜色选择.SelectedIndex = 0
                Me.ComboBox1字体颜色.SelectedIndex = 0
                Me.ComboBox1便签针头.SelectedIndex = 0
                备份背景 = TextBox1.BackColor
                备份字体 = Me.TextBox1.ForeColor

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates the content, builds the column values, then either inserts a row or updates row
    ''' 便签id, and optionally shows a desktop window.
    ''' </summary>
    Private Sub Button1确定添加_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1确定添加.Click

        ' Any exception, such as a failed database open, ends the click with a message and leaves
        ' the form open.
        Try
            ' Whitespace-only content counts as empty and saves nothing.
            If Me.TextBox1.Text.Trim = "" Then
                消息框("请填写便签内容！", TextBox1)
                Exit Sub
            End If
            '构建默认临时单位
            Dim 随机Y As Integer
            Dim 随机X As Integer
            ' Default background when the combo still shows its placeholder text.
            Dim tempBackColor As String = 十六进制颜色.RGBToHex(原始背景色.R, 原始背景色.G, 原始背景色.B) '背景颜色
            ' Stays empty when no font color was picked, and that empty string is what gets saved.
            Dim tempforecolor As String = ""
            Dim tempContent As String = Me.TextBox1.Text.Trim
            Dim tempStart As Integer = 0
            ' 嵌入 is stored as 1 when the note is embedded on the desktop, else 0.
            If Me.CheckBox1嵌入桌面.Checked = True Then
                tempStart = 1
            End If
            Dim 随机数 As New Random '定义随机数对象
            ' Random.Next excludes its upper bound, so a 1040 px high working area gives Y in
            ' 100..939. Below 200 px the range is invalid and Next throws, which the outer Catch
            ' reports.
            随机Y = 随机数.Next(100, Screen.PrimaryScreen.WorkingArea.Height - 100)
            随机X = 随机数.Next(100, Screen.PrimaryScreen.WorkingArea.Width - 100)
            ' Position is saved as text "X,Y", for example "350,420".
            Dim temppoint As String = 随机X & "," & 随机Y
            ' The placeholder text "选择颜色.." means no color was chosen, so the default is kept.
            If Me.ComboBox1背景颜色选择.Text.Trim = "选择颜色.." Then
            Else
                tempBackColor = Me.ComboBox1背景颜色选择.Text.Trim
            End If
            If Me.ComboBox1字体颜色.Text.Trim = "选择颜色.." Then
            Else
                tempforecolor = Me.ComboBox1字体颜色.Text.Trim
            End If
            If Me.便签id = 0 Then
                Using conn1 As New OleDbConnection
                conn1.ConnectionString = 数据库连接串.数据库连接串()
                conn1.Open()
                ' OleDb binds parameters by position, not name, so the three AddWithValue calls
                ' must stay in the order @tem, @forecolor, @backcolor.
                Dim cmd1 As New OleDbCommand("insert into 便签纸(内容,字体颜色,背景颜色,位置,便签样式,嵌入,时间)values(@tem,@forecolor,@backcolor,'" & temppoint & "'," & Me.ComboBox1便签针头.SelectedIndex & "," & tempStart & ",'" & Now & "')", conn1)
                cmd1.Parameters.AddWithValue("@tem", Me.TextBox1.Text.Trim)
                cmd1.Parameters.AddWithValue("@forecolor", tempforecolor)
                cmd1.Parameters.AddWithValue("@backcolor", tempBackColor)
                cmd1.ExecuteNonQuery()
                End Using
                ' Refresh follows the insert so the list includes the new row.
                Call 刷新便签纸()
                If Me.CheckBox1嵌入桌面.Checked = True Then
                    Dim 桌面便签 As New 嵌入桌面便签纸
                    ' Takes the highest id as the row just inserted, so this relies on ids only
                    ' growing. With no rows, 桌面便签.便签id keeps its default.
                    Dim dt1 As DataTable = 数据库连接串.DataTable("Select * from 便签纸  order by id desc ")
                    If dt1.Rows.Count > 0 Then
                        桌面便签.便签id = dt1.Rows(0).Item("id")
                    End If
                    桌面便签.背景 = 十六进制颜色.HexToRGB(tempBackColor)
                    桌面便签.字体 = 十六进制颜色.HexToRGB(tempforecolor)
                    桌面便签.背景1 = tempBackColor
                    桌面便签.字体1 = tempforecolor
                    桌面便签.Label1时间.Text = Now
                    桌面便签.内容 = tempContent
                    桌面便签.针头 = Me.ComboBox1便签针头.SelectedIndex
                    便签总数组.Add(桌面便签)
                    桌面便签.Show()
                End If
                ' Resets the form for another note; in add mode the form stays open.
                Me.TextBox1.Text = ""
                Me.ComboBox1背景颜色选择.Text = "选择颜色.."
                Me.ComboBox1字体颜色.Text = "选择颜色.."
                Me.CheckBox1嵌入桌面.Checked = False
                Me.TextBox1.ForeColor = 备份字体
                Me.TextBox1.BackColor = 备份背景
                消息框("添加便签成功完成！", TextBox1)
            Else
                '编辑模式
                Using conn1 As New OleDbConnection
                conn1.ConnectionString = 数据库连接串.数据库连接串()
                conn1.Open()
                ' 位置 keeps the note's point 坐标X/坐标Y, where the replacement window below is placed.
                Dim cmd1 As New OleDbCommand("update 便签纸 set 内容=@tem,字体颜色=@forecolor,背景颜色=@backcolor,位置='" & 坐标X & "," & 坐标Y & "',便签样式=" & Me.ComboBox1便签针头.SelectedIndex & ",嵌入=" & tempStart & ",时间='" & Now & "' where id=" & 便签id, conn1)
                cmd1.Parameters.AddWithValue("@tem", Me.TextBox1.Text.Trim)
                cmd1.Parameters.AddWithValue("@forecolor", tempforecolor)
                cmd1.Parameters.AddWithValue("@backcolor", tempBackColor)
                cmd1.ExecuteNonQuery()
                End Using
                Call 刷新便签纸()
                ' RemoveAt is safe inside this For only because Exit For follows at once; the
                ' upper bound was fixed at entry. With 嵌入桌面 checked a new window is shown
                ' whether or not one was open.
                For i As Integer = 0 To 便签总数组.Count - 1
                    Dim itm As 嵌入桌面便签纸 = 便签总数组(i)
                    ' Windows with id 0 never match a saved note.
                    If itm.便签id > 0 Then
                        If itm.便签id = Me.便签id Then
                            itm.Dispose() 'Mono 不关闭模态对话框期间被禁用的窗口，Close 无效
                            便签总数组.RemoveAt(i)
                            Exit For
                        End If
                    End If
                Next
                ' An unchecked box leaves the note with no desktop window after the old one is
                ' disposed.
                If Me.CheckBox1嵌入桌面.Checked = True Then
                    Dim 桌面便签 As New 嵌入桌面便签纸
                    桌面便签.便签id = Me.便签id
                    桌面便签.背景 = 十六进制颜色.HexToRGB(tempBackColor)
                    桌面便签.字体 = 十六进制颜色.HexToRGB(tempforecolor)
                    桌面便签.背景1 = tempBackColor
                    桌面便签.字体1 = tempforecolor
                    桌面便签.Label1时间.Text = Now
                    桌面便签.内容 = tempContent
                    桌面便签.针头 = Me.ComboBox1便签针头.SelectedIndex
                    桌面便签.位置X = 坐标X
                    桌面便签.位置Y = 坐标Y
                    便签总数组.Add(桌面便签)
                    桌面便签.Show()
                End If
                ' Edit mode closes the form once saved, unlike add mode.
                Me.Close()
            End If
        Catch ex As Exception
            ' The message shows the exception text so open, SQL and parse failures can be told
            ' apart.
            MsgBox("便签保存失败：" & ex.Message)
        End Try


    End Sub
End Class
