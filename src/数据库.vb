Imports System.Data.OleDb
Imports System.IO

'主库 sdlt.mdb 的连接串与查询
Public Module 数据库连接串
    Public Function 数据库连接串() As String
        Return 数据库.数据库链接串 & Application.StartupPath & 数据库.剑儿工作通主库
    End Function

    Public Function DataTable(ByVal sql As String) As System.Data.DataTable
        Return 查询(数据库连接串(), sql)
    End Function

    Public Function 查询(ByVal 连接串 As String, ByVal sql As String) As System.Data.DataTable
        Dim dt As New System.Data.DataTable
        Dim da As New OleDbDataAdapter(sql, New OleDbConnection(连接串))
        da.Fill(dt)
        Return dt
    End Function

    Public Function 执行(ByVal 连接串 As String, ByVal sql As String) As Integer
        Using conn As New OleDbConnection(连接串)
            conn.Open()
            Return New OleDbCommand(sql, conn).ExecuteNonQuery()
        End Using
    End Function

    Public Function 上班日志文件设置() As String
        Return 数据库连接串()
    End Function

    Public Function 查找数据库表格(ByVal sql As String) As System.Data.DataTable
        Return DataTable(sql)
    End Function
End Module

Public Module 数据库
    Public 数据库链接串 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Public 剑儿工作通主库 As String = "\sdlt.mdb;"
End Module

Namespace 其它
    Public Class 其它
        Public Shared ReadOnly Property GetConnectionString() As String
            Get
                Return 数据库连接串.数据库连接串()
            End Get
        End Property
    End Class
End Namespace

Public Module B_operate
    '执行语句，答是否成功
    Public Function ExecuteSQL(ByVal sql As String) As Boolean
        Try
            执行(数据库连接串.数据库连接串(), sql)
            Return True
        Catch ex As Exception
            写入错误日志(ex.Message & " " & sql)
            Return False
        End Try
    End Function

    Public Function Select_YXbackinfo(ByVal sql As String) As DataTable
        Return 数据库连接串.DataTable(sql)
    End Function
End Module

Public Module cls_SQL
    Public Function dr_sql(ByVal sql As String) As Boolean
        Return ExecuteSQL(sql)
    End Function

    Public Function cx_sql(ByVal sql As String) As DataTable
        Return 数据库连接串.DataTable(sql)
    End Function
End Module

'日志库 log.mdb 与分类文件
Public Module Notes_XmlHelper
    Public ReadOnly Property ConnString() As String
        Get
            Return 数据库.数据库链接串 & Application.StartupPath & "\log.mdb;"
        End Get
    End Property

    Public Function UpdateRow(ByVal sql As String) As Integer
        Return 执行(ConnString, sql)
    End Function

    '读取分类文件（分类id, 类名）；先定好表的样子，分类删光后的空文件也读得出空表
    Public Function DataTableSELECT(ByVal 路径 As String) As DataTable
        Dim ds As New DataSet("分类表")
        ds.Tables.Add("分类").Columns.AddRange({New DataColumn("分类id"), New DataColumn("类名")})
        ds.ReadXml(路径)
        Return ds.Tables(0)
    End Function
End Module

Public Module cls_ip
    Public ReadOnly Property apppath() As String
        Get
            Return Application.StartupPath & Path.DirectorySeparatorChar
        End Get
    End Property

    Public ReadOnly Property exepath() As String
        Get
            Return Application.ExecutablePath
        End Get
    End Property

    Public Sub clickopen(ByVal 程序 As String)
        StartProgram(程序)
    End Sub

    Public Sub onerror3(ByVal 路径 As String, ByVal 文本 As String)
        FormStyle.Information(InformationHeader & "找不到文件：" & 路径 & vbCrLf & 文本, "反馈信息")
    End Sub
End Module

Public Module 剑儿
    Public Sub 气泡提示(ByVal 文本 As String, ByVal 控件 As Control)
        SB(文本, 控件)
    End Sub

    '由快捷网址表重写收藏夹页面并重新载入
    Public Sub 刷新网址菜单(ByVal 所属小组 As String, ByVal 分类 As String, ByVal n As Integer)
        Dim 页面 As New Text.StringBuilder("<html><head><meta charset=""utf-8""><title>网址收藏夹</title></head><body><h3>网址收藏夹</h3><ul>")
        For Each r As DataRow In 数据库连接串.DataTable("select * from 网址收藏夹 order by 排序").Rows
            页面.AppendFormat("<li><a href=""{0}"" target=""_blank"">{1}</a> <a href=""http://myurl/更新网址/{2}"" target=""_blank"">修改</a> <a href=""http://myurl/删除网址/{2}"" target=""_blank"">删除</a></li>", r("网址"), Net.WebUtility.HtmlEncode(r("名称").ToString), r("renvonex"))
        Next
        页面.Append("</ul><a href=""http://myurl/添加到网址收藏夹"" target=""_blank"">添加网址</a></body></html>")
        File.WriteAllText(Application.StartupPath & "\iee_press.htm", 页面.ToString, Text.Encoding.Default)
        Form1主窗口.WebBrowser2网址收藏夹.DocumentText = 页面.ToString
    End Sub

    Public Sub 窗体渐隐透明()
        Dim f As Form = Form.ActiveForm
        If f Is Nothing Then Exit Sub
        For o As Double = 1 To 0 Step -0.2
            f.Opacity = o
            Threading.Thread.Sleep(20)
        Next
    End Sub
End Module

'程序的提示框
Public Module FormStyle
    Public Sub Show(ByVal 文本 As String, ByVal 标题 As String, ByVal 按钮 As String, ByVal 文件 As String)
        ShowOnWindowsBottomRight(文本, 标题 & "：" & 按钮, 3)
    End Sub

    Public Sub Information(ByVal 文本 As String, ByVal 标题 As String)
        ShowOnWindowsBottomRight(文本, 标题, 5)
    End Sub
End Module
