Imports System.Data.OleDb
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Public Module 公共模块
    '试用与注册状态：en 与 启用试用限制 打开试用检查；已注册 本版本无处设置
    Public en As Boolean = True
    Public 启用试用限制 As Boolean = True
    Public 已注册 As Boolean = False
    Public 日志总数 As Integer = 0
    Public 日志密码 As String = ""
    Public 便签总数组 As New ArrayList
    Public 提醒日志表 As DataTable = 新提醒日志表()
    Public DataTable日志 As New DataTable
    Public xmlPath分类 As String = Application.StartupPath & "\分类.xml"
    Public PubPublic As String = Application.StartupPath & "\dralerix.ini"
    Public InformationHeader As String = "dralerix 提示您：" & vbCrLf

    Public ReadOnly Property 主密码() As String
        Get
            Return 日志密码
        End Get
    End Property

    Public ReadOnly Property DataTable日志提醒() As DataTable
        Get
            Return 提醒日志表
        End Get
    End Property

    Public ReadOnly Property Form1主窗口() As Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    Public ReadOnly Property 屏幕高度() As Integer
        Get
            Return Screen.PrimaryScreen.WorkingArea.Height
        End Get
    End Property

    Public ReadOnly Property 屏幕宽度() As Integer
        Get
            Return Screen.PrimaryScreen.WorkingArea.Width
        End Get
    End Property

    '首次启动的日期记在设置文件里
    Public ReadOnly Property 已使用天数() As Integer
        Get
            Dim 首次 As String = 读取设置("试用", "首次启动", PubPublic)
            If Not IsDate(首次) Then 首次 = Today.ToString("yyyy-MM-dd") : 写入设置("试用", "首次启动", 首次, PubPublic)
            Return (Today - CDate(首次)).Days
        End Get
    End Property

    Private Function 新提醒日志表() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("id")
        dt.Columns.Add("标题")
        dt.Columns.Add("时间", GetType(Date))
        Return dt
    End Function

#Region "提示与日志"
    Public Sub SB(ByVal 文本 As String, ByVal 控件 As Control)
        Dim 气泡 As New System.Windows.Forms.ToolTip
        气泡.IsBalloon = True
        气泡.SetToolTip(控件, 文本)
        气泡.Show(文本, 控件, 1000)
    End Sub

    Public Sub 消息框(ByVal 文本 As String, ByVal 控件 As Control)
        SB(文本, 控件)
    End Sub

    Public Sub msg(ByVal 文本 As String, ByVal 控件 As Control)
        SB(文本, 控件)
    End Sub

    Public Sub ToolTip(ByVal 文本 As String, ByVal 控件 As Control)
        SB(文本, 控件)
    End Sub

    Public Sub 写入错误日志(ByVal 文本 As String)
        Try
            File.AppendAllText(Application.StartupPath & "\错误日志.txt", Now & " " & 文本 & vbCrLf)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ExceptionLog(ByVal 文本 As String)
        写入错误日志(文本)
    End Sub

    '提醒的声音，设置中“软件声音”关闭时不响
    Public Sub 提醒声音()
        If 读取设置("设置", "软件声音", PubPublic) <> "0" Then Beep()
    End Sub

    Public Sub 错误信息提示(ByVal 文本 As String)
        MsgBox(文本, MsgBoxStyle.Critical, "错误")
    End Sub

    '屏幕右下角的小提示窗，到时自己关闭
    Public Function ShowOnWindowsBottomRight(ByVal 文本 As String, ByVal 标题 As String, ByVal 秒 As Integer) As Form
        Dim f As New Form
        f.Text = 标题
        f.FormBorderStyle = FormBorderStyle.FixedToolWindow
        f.ShowInTaskbar = False
        f.TopMost = True
        f.StartPosition = FormStartPosition.Manual
        f.Size = New Size(300, 140)
        f.Location = New Point(屏幕宽度 - f.Width, 屏幕高度 - f.Height)
        Dim l As New Label
        l.Dock = DockStyle.Fill
        l.Text = 文本
        f.Controls.Add(l)
        Dim t As New Timer
        t.Interval = 秒 * 1000
        AddHandler t.Tick, Sub()
                               t.Stop()
                               f.Close()
                           End Sub
        f.Show()
        t.Start()
        Return f
    End Function
#End Region

#Region "设置文件"
    Public Function 读取设置(ByVal 节 As String, ByVal 键 As String, ByVal 文件 As String) As String
        Dim 当前节 As String = ""
        If Not File.Exists(文件) Then Return ""
        For Each 行 As String In File.ReadAllLines(文件)
            If 行.StartsWith("[") Then
                当前节 = 行.Trim("[]".ToCharArray)
            ElseIf 当前节 = 节 AndAlso 行.StartsWith(键 & "=") Then
                Return 行.Substring(键.Length + 1)
            End If
        Next
        Return ""
    End Function

    Public Sub 写入设置(ByVal 节 As String, ByVal 键 As String, ByVal 值 As String, ByVal 文件 As String)
        Dim 行们 As New List(Of String)
        If File.Exists(文件) Then 行们.AddRange(File.ReadAllLines(文件))
        Dim 节位置 As Integer = 行们.IndexOf("[" & 节 & "]")
        If 节位置 < 0 Then 行们.Add("[" & 节 & "]") : 节位置 = 行们.Count - 1
        Dim i As Integer = 节位置 + 1
        Do While i < 行们.Count AndAlso Not 行们(i).StartsWith("[")
            If 行们(i).StartsWith(键 & "=") Then 行们(i) = 键 & "=" & 值 : File.WriteAllLines(文件, 行们) : Exit Sub
            i += 1
        Loop
        行们.Insert(i, 键 & "=" & 值)
        File.WriteAllLines(文件, 行们)
    End Sub

    '设置文件中的开关：返回是否原为开，并切换它
    Public Function CheckString(ByVal 节 As String, ByVal 键 As String, ByVal 值 As String, ByVal 文件 As String) As Boolean
        Dim 开 As Boolean = 读取设置(节, 键, 文件) = "1"
        写入设置(节, 键, IIf(开, "0", "1"), 文件)
        Return 开
    End Function
#End Region

#Region "程序启动"
    Public Sub StartProgram(ByVal 路径 As String)
        路径 = 路径.Replace("\", Path.DirectorySeparatorChar)
        If Not Path.IsPathRooted(路径) Then 路径 = Path.Combine(Application.StartupPath, 路径)
        Process.Start(路径)
    End Sub
#End Region

#Region "加密"
    Public Function 生成密钥(ByVal 文本 As String) As String
        Return Convert.ToBase64String(SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(文本)))
    End Function

    Public Function 获取密钥(ByVal 文本 As String) As String
        Return 生成密钥(文本)
    End Function

    Public Function 加密字符串(ByVal 文本 As String, ByVal 密钥 As String) As String
        Dim aes As New RijndaelManaged
        aes.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(密钥))
        Dim 明文() As Byte = Encoding.UTF8.GetBytes(文本)
        Dim 密文() As Byte = aes.CreateEncryptor().TransformFinalBlock(明文, 0, 明文.Length)
        Return Convert.ToBase64String(aes.IV.Concat(密文).ToArray())
    End Function

    '程序隐藏的字符串保持隐藏：这里不解码
    Public Function 解密字符串(ByVal 文本 As String, ByVal 密钥 As String) As String
        Throw New NotSupportedException("隐藏的字符串保持隐藏，不能解码")
    End Function

    Public Function 解密(ByVal 文本 As String, ByVal 密钥 As String) As String
        Return 解密字符串(文本, 密钥)
    End Function
#End Region

#Region "日志"
    '在日志库执行插入，返回新行的 日志id（没有插入时为 0）
    Public Function 插入日志(ByVal sql As String) As Integer
        Dim conn As New OleDbConnection(Notes_XmlHelper.ConnString)
        conn.Open()
        Dim 原最大 As Integer = CInt(New OleDbCommand("select ifnull(max(日志id),0) from 日志", conn).ExecuteScalar())
        Call New OleDbCommand(sql, conn).ExecuteNonQuery()
        Dim 新最大 As Integer = CInt(New OleDbCommand("select ifnull(max(日志id),0) from 日志", conn).ExecuteScalar())
        conn.Close()
        If 新最大 > 原最大 Then Return 新最大
        Return 0
    End Function

    '下载内容中的网络图片到程序目录，网络地址与本地地址成对列出
    Public Sub 保存网络图片(ByVal html As String)
        Form1主窗口.ListBox1网络地址.Items.Clear()
        Form1主窗口.ListBox1本地地址.Items.Clear()
        Dim 目录 As String = Application.StartupPath & "\图片"
        Directory.CreateDirectory(目录)
        For Each m As Match In Regex.Matches(html, "<img[^>]+src=[""']?(http[^""' >]+)", RegexOptions.IgnoreCase)
            Dim 网络地址 As String = m.Groups(1).Value
            If Form1主窗口.ListBox1网络地址.Items.Contains(网络地址) Then Continue For
            Dim 本地地址 As String = 目录 & "\" & Guid.NewGuid.ToString("N") & Path.GetExtension(New Uri(网络地址).AbsolutePath)
            Try
                Call New Net.WebClient().DownloadFile(网络地址, 本地地址)
                Form1主窗口.ListBox1网络地址.Items.Add(网络地址)
                Form1主窗口.ListBox1本地地址.Items.Add(本地地址)
            Catch ex As Exception
                写入错误日志("图片下载失败：" & 网络地址 & " " & ex.Message)
            End Try
        Next
    End Sub

    Public Sub GetpicListFromText(ByVal html As String)
        保存网络图片(html)
    End Sub
#End Region

#Region "日程与便签"
    '重新读取日程表格，按日期时间排序（开始时间存的是文本）
    Public Sub 刷新日程表格()
        Dim dt As DataTable = 数据库连接串.DataTable("select id as 日程id,标题 as 日程内容,开始时间 as 日程时间,提醒 as 日程提醒,iif(完成=1,'已完成','完成') as 日程是否完成,iif(完成=1,'已完成','未完成') as 日程是否完成1 from 日程")
        dt.Columns.Add("排序时间", GetType(Date))
        For Each r As DataRow In dt.Rows : r("排序时间") = CDate(r("日程时间")) : Next
        dt.DefaultView.Sort = "排序时间"
        绑定表格(Form1主窗口.DataGridView1日程, dt.DefaultView.ToTable)
    End Sub

    '设计器的列没有 DataPropertyName：按列名绑定，不另生成列
    Private Sub 绑定表格(ByVal 表格 As DataGridView, ByVal dt As DataTable)
        表格.AutoGenerateColumns = False
        For Each 列 As DataGridViewColumn In 表格.Columns
            If dt.Columns.Contains(列.Name) Then 列.DataPropertyName = 列.Name
        Next
        表格.DataSource = dt
    End Sub

    '每天、每周、每月的提醒表格
    Public Sub 日程表格()
        绑定表格(Form1主窗口.DataGridView1日程每天提醒, 提醒日程("每日", "每天"))
        绑定表格(Form1主窗口.DataGridView1每周提醒日程, 提醒日程("每周", "每周"))
        绑定表格(Form1主窗口.DataGridView1每月提醒日程, 提醒日程("每月", "每月"))
    End Sub

    Private Function 提醒日程(ByVal 提醒 As String, ByVal 列名 As String) As DataTable
        Dim dt As DataTable = 数据库连接串.DataTable("select id,标题,开始时间 from 日程 where 完成=0 and 提醒='" & 提醒 & "'")
        dt.Columns(0).ColumnName = IIf(列名 = "每天", "每天提醒日程id", 列名 & "提醒日程id")
        dt.Columns(1).ColumnName = IIf(列名 = "每天", "每天提醒日程内容", 列名 & "提醒日程内容")
        dt.Columns(2).ColumnName = IIf(列名 = "每天", "每天提醒日程时间", 列名 & "提醒日程时间")
        Return dt
    End Function

    '打开日程定时检查
    Public Sub 日程定时提醒()
        Form1主窗口.Timer1.Interval = 1000
        Form1主窗口.Timer1.Enabled = True
    End Sub

    '保存后把主窗口带到前面并刷新日程表格
    Public Sub 获取输入焦点(ByVal 窗口名 As String, ByVal 提示 As String, ByVal 次数 As Integer)
        刷新日程表格()
        日程表格()
        日程定时提醒()
        Form1主窗口.Activate()
    End Sub

    '在主窗口状态栏显示文字
    Public Sub 获取输入焦点(ByVal 文本 As String)
        Form1主窗口.ToolStripStatusLabel1.Text = 文本
    End Sub

    Public Sub 刷新便签纸()
        绑定表格(Form1主窗口.DataGridView1便签纸, 数据库连接串.DataTable("select id as 便签id,内容 as 便签纸内容,iif(嵌入=1,'桌面','列表') as 便签纸状态,iif(嵌入=1,'缩进桌面','') as 便签纸嵌入桌面,嵌入 as 便签纸状态1,背景颜色 as 便签纸背景,位置 as 便签纸坐标,字体颜色 as 字体颜色值,便签样式 as 便签针头 from 便签纸 order by id"))
    End Sub
#End Region
End Module

Public Module 十六进制颜色
    Public Function RGBToHex(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer) As String
        Return String.Format("#{0:X2}{1:X2}{2:X2}", r, g, b)
    End Function

    Public Function HexToRGB(ByVal 颜色 As String) As Color
        Return ColorTranslator.FromHtml(颜色)
    End Function

    Public Function 颜色转换(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer) As String
        Return RGBToHex(r, g, b)
    End Function
End Module

Public Module 贸度
    Public 程序继续 As Boolean = False
End Module

'组合框、列表框中的分类项
Public Class 分类和分类名
    Public 分类id As String
    Public 类名 As String

    Public Sub New(ByVal id As String, ByVal 名 As String)
        分类id = id
        类名 = 名
    End Sub

    Public Function 分类名() As String
        Return 类名
    End Function

    Public Overrides Function ToString() As String
        Return 类名
    End Function
End Class
