' Declares the main window form's state (tray, schedule-reminder, page-address, list-item and
' window-drag fields) and imports SHGetFileInfo from Shell32 and GetCursorPos from user32.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' In VB.NET the trailing As Integer applies to every name in the list, so all five are
    ''' Integer.
    ''' </summary>
    Dim 托盘参数1, 托盘参数2, 托盘参数3, 托盘参数4, 托盘参数5 As Integer '托盘
    Dim 数据集 As DataSet
    Dim 字符串值1, 字符串值2 As String
    Dim 字符串值3 As String

    Dim 日程提醒次数 As Integer '日程提醒次数
    Dim 日程每天提醒发生 As Boolean '日程每天提醒发生
    Dim 内容序列 As String '每次取得内容序列
    Dim 日志提醒句柄 As Integer '日志每天（每次继续使用少一个数）报提醒句柄
    Dim 内容序列2 As String '每次取得内容序列

    Dim 存储页面地址1 As String '存储1---》为了在向数据库传半ing页面地址
    Dim 存储页面地址2 As String '存储2-----》为了在向数据库传回结果页面地址

    Dim 当前软件项 As ListViewItem
    Dim 预览软件项 As ListViewItem '点击预览时定义的ITEM序列

    Dim 窗体拖动中 As Boolean '窗体拖动参数
    Dim 窗体拖动值 As Integer

    ''' <summary>
    ''' Declare without Unicode or Auto marshals pszPath as ANSI; psfi is filled in by the call.
    ''' </summary>
    Declare Function SHGetFileInfo Lib "Shell32.dll" ( _
            ByVal pszPath As String, _
            ByVal dwFileAttributes As UInt32, _
            ByRef psfi As SHFILEINFO, _
            ByVal cbFileInfo As UInt32, _
            ByVal uFlags As UInt32) As Integer

    ''' <summary>
    ''' Writes the cursor's screen coordinates into pt.
    ''' </summary>
    Declare Function GetCursorPos Lib "user32.dll" (ByRef pt As System.Drawing.Point) As Boolean
End Class
