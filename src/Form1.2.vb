Imports IrisSkin2
Imports Microsoft.Win32
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Data.oledb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "自定义函数"
    ''全局变量定义
    Dim VarZZJGStep As Integer = 0, VarTreeviewIndex As Integer = 0, VarSaveExistStatus As Integer = 0, VarShowSaveStatus As Integer = 0, VarMaxRowCount As Integer = 0
    Dim VarBakDataSet As DataSet = New DataSet, VarZZCreateBody As String = "", VarZZCreateHead As String = "", VarTmpFileName As String = ""
    Public 网络新闻地址 As String = "", 特价机票地址 As String = "", 淘宝购物地址 As String = "", 天气预报地址 As String = ""

    Dim MyIntNetStatus As Integer = 0, MyBln38Test As Boolean = False, MyStrUserHead As String = "", MyIntCheckNewEmailTimer As Integer = 60, MyStrMyGetMailID As String = ""
    Dim MyStrGetNewEmailNum As String = "", MyGetEmailHead As String = "", MyGetEmailSrc As String = "", MyGetEmailFtpFile As String = ""
    Dim MyEmailPostIndexObj As ListViewItem = Nothing, MyEmailReadIndexObj As ListViewItem = Nothing, MyBlnDeleteEmailFTPed As Boolean = False, MyIntInitStep As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates the window's controls, so it must run before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is still released if disposing the component list throws.
        Try
            ' Components are only released on explicit disposal, not from the finalizer, where
            ' they may already be finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region
End Class
