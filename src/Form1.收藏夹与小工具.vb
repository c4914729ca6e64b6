Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Console
Imports mshtml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub WebBrowser2网址收藏夹_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2网址收藏夹.NewWindow
        Try
            Dim aTag As String = WebBrowser2网址收藏夹.StatusText
            aTag = Mid(aTag, 7, aTag.Length)
            aTag = aTag.Replace("*", "")
            If aTag.Contains("http://myurl/dralerix/") Then
                Dim p As Process = New Process()
                p.StartInfo.FileName = cls_ip.exepath
                p.StartInfo.Arguments = aTag.Replace("http://myurl/dralerix/", "")
                p.Start()
                e.Cancel = True
            End If
            If aTag.Contains("http://myurl/添加到网址收藏夹") Then
                '打开管理窗体
                Dim 收藏夹窗口 As New 收藏夹
                收藏夹窗口.Button1确定添加.Text = "增加"
                收藏夹窗口.ShowDialog()
                e.Cancel = True
            End If
            If aTag.Contains("http://myurl/删除网址") Then
                If MsgBox("确定要删除此链接", MsgBoxStyle.YesNo, "剑儿工作通提示您") = MsgBoxResult.Yes Then
                    cls_SQL.dr_sql("delete from 网址收藏夹 where renvonex='" & aTag.Replace("http://myurl/删除网址/", "").Replace("'", "''") & "'")
                    剑儿.刷新网址菜单("文件", "所有", 1)
                    e.Cancel = True
                End If
            End If
            If aTag.Contains("http://myurl/更新网址") Then
                Dim dt As DataTable = cls_SQL.cx_sql("select * from 网址收藏夹 where renvonex='" & aTag.Replace("http://myurl/更新网址/", "").Replace("'", "''") & "'")
                Dim 收藏夹窗口 As New 收藏夹
                收藏夹窗口.Button1确定添加.Tag = aTag.Replace("http://myurl/更新网址/", "")
                收藏夹窗口.Text = "更新剑儿：" & dt.Rows(0).Item("renvonex").ToString
                收藏夹窗口.Button1确定添加.Text = "修改"
                收藏夹窗口.TextBox1名称.Text = dt.Rows(0).Item("名称").ToString
                收藏夹窗口.TextBox1网址.Text = dt.Rows(0).Item("网址").ToString
                收藏夹窗口.TextBox1排序.Text = dt.Rows(0).Item("排序").ToString
                收藏夹窗口.ShowDialog()
                e.Cancel = True
            End If

        Catch ex As Exception
            e.Cancel = True
            错误信息提示(ex.Message)
        End Try
    End Sub

    Private Sub 头条ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "tt.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "tt.exe", "未找到啊啊啊啊啊啊啊啊")
            End If
            cls_ip.clickopen("tt.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub IEToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IEToolStripMenuItem1.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "HeiKE.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "HeiKE.exe", "未黑客程序")
            End If
            System.Diagnostics.Process.Start(cls_ip.apppath & "HeiKE.exe")
            cls_ip.clickopen("未黑客程序")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 快速进程查看器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 快速进程查看器ToolStripMenuItem.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "ps.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "ps.exe", "")
            End If
            cls_ip.clickopen("ps.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 快速工具集ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 快速工具集ToolStripMenuItem.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "ce.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "ce.exe", "")
            End If
            cls_ip.clickopen("ce.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub IEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IEToolStripMenuItem.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "IE.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "IE.exe", "")
            End If
            cls_ip.clickopen("IE.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 屏幕截屏工具ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 屏幕截屏工具ToolStripMenuItem.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "yi.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "yi.exe", "未找到屏幕通程序")
            End If
            cls_ip.clickopen("yi.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 万年历ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 万年历ToolStripMenuItem2.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "wn.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "wn.exe", "未打开PicSew程序")
            End If
            cls_ip.clickopen("wn.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripSeparator1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSeparator1.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "kia.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "kia.exe", "未找到Chrome程序")
            End If
            cls_ip.clickopen("kia.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "xya.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "xya.exe", "未找到俺不喜欢（）")
            End If
            cls_ip.clickopen("xya.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "ba.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "ba.exe", "未找到https://baidu.com/")
            End If
            cls_ip.clickopen("ba.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "bin/手机号码查询.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "bin/手机号码查询.exe", "未找到icon文件夹图标小软件")
            End If
            cls_ip.clickopen("bin/手机号码查询.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "tyu.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "tyu.exe", "易班网收藏夹")
            End If
            cls_ip.clickopen("tyu.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "XLi.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "XLi.exe", "雷锋网")
            End If
            cls_ip.clickopen("XLi.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 微博ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "we.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "we.exe", "微博热度版+在线听歌+可播放视频和插图")
            End If
            cls_ip.clickopen("we.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "tuc.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "tuc.exe", "")
            End If
            cls_ip.clickopen("tuc.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 简易收集器ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 简易收集器ToolStripMenuItem1.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "枚.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "枚.exe", "")
            End If
            cls_ip.clickopen("枚.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            If Not (My.Computer.FileSystem.FileExists(cls_ip.apppath & "hu.exe")) Then
                cls_ip.onerror3(cls_ip.apppath & "hu.exe", "")
            End If
            cls_ip.clickopen("hu.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 计算器ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 计算器ToolStripMenuItem1.Click
        Try
            System.Diagnostics.Process.Start("Calc")
        Catch ex As Exception
            cls_ip.onerror3("Calc", "")
        End Try
    End Sub

    '收藏夹
End Class
