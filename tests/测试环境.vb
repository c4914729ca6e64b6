Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'每个测试从空的数据库与设置开始
<CollectionDefinition("界面")>
Public Class 界面集合
    Implements ICollectionFixture(Of 界面夹具)
End Class

'测试完后释放窗口，免得进程退出时终结器出错
Public Class 界面夹具
    Implements IDisposable

    '主窗口照程序启动时那样先显示（载入）一次，设置从头开始
    Public Sub New()
        File.Delete(PubPublic)
        Form1主窗口.Show()
        Form1主窗口.Hide()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        Form1主窗口.Dispose()
        Application.Exit()
    End Sub
End Class

<Collection("界面")>
Public MustInherit Class 测试环境
    Implements IDisposable
    Private Shared 等待中 As New List(Of Timer)
    Protected ReadOnly 主窗口 As Form1 = Form1主窗口

    Protected Sub New()
        For Each 文件 As String In {"log.mdb", "sdlt.mdb", "dralerix.ini"}
            File.Delete(Path.Combine(Application.StartupPath, 文件))
        Next
        Dim 原样 As String = Path.Combine(Application.StartupPath, "分类原样.xml")
        If Not File.Exists(原样) Then File.Copy(xmlPath分类, 原样)
        File.Copy(原样, xmlPath分类, True)
    End Sub

    '下一个模态窗口（对话框或 MsgBox）出现时交给 处理，例如设 DialogResult 关闭它
    Protected Shared Sub 应答模态窗口(ByVal 处理 As Action(Of Form))
        Dim 原有 As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = 100}
        等待中.Add(t)
        AddHandler t.Tick, Sub()
                               Dim 新 As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not 原有.Contains(f) AndAlso f.Modal)
                               If 新 Is Nothing Then Exit Sub
                               t.Stop()
                               等待中.Remove(t)
                               处理(新)
                           End Sub
        t.Start()
    End Sub

    '主窗口没有显示时 PerformClick 不起作用：直接引发控件受保护的 OnXxx，事件照程序的 Handles 走到处理程序
    Protected Shared Sub 引发(ByVal 对象 As Object, ByVal 方法 As String, ByVal 参数 As Object)
        对象.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(m) m.Name = 方法 AndAlso m.GetParameters.Length = 1).Invoke(对象, {参数})
    End Sub

    '等着的模态窗口没有出现：测试不算通过，也不留给下一个测试
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim 未用 As Integer = 等待中.Count
        等待中.ForEach(Sub(t) t.Stop())
        等待中.Clear()
        Assert.Equal(0, 未用)
    End Sub

    Protected Function 日志行数() As Integer
        Return 数据库连接串.查询(Notes_XmlHelper.ConnString, "select * from 日志").Rows.Count
    End Function
End Class
