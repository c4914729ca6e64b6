Imports System.Windows.Forms
Public Class 详细内容查看
    ''' <summary>
    ''' Body text rendered into the page by 加载内容; it is inserted as raw HTML, so any markup in it is
    ''' interpreted rather than shown literally.
    ''' </summary>
    Public 内容 As String = ""
    ''' <summary>
    ''' Holds only the hex prefix until a colour is picked, and that bare prefix is what goes into
    ''' the bgcolor attribute until then.
    ''' </summary>
    Private 背景颜色 As String = "&H"
    Private 字体颜色 As String = "&H"
    ''' <summary>
    ''' Used only until the size combo box raises SelectedIndexChanged and replaces it.
    ''' </summary>
    Private 字体大小 As Integer = 12

    Private Sub 详细内容查看_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Copies the viewer's title, ids, flags, text and size into a new editor form, so everything
    ''' must be copied before ShowDialog.
    ''' </summary>
    Friend Sub Button1修改本内容_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1修改本内容.Click
        Dim c As New 内容详细窗口
        c.TextBox1标题.Text = Me.Text
        c.TextBox1标题.Tag = Label2dvid.Text
        c.分类id = Me.Label分类.Tag
        ' A tag of "0" checks the encryption box; any other value leaves it unchecked.
        If Me.Label加密.Tag = "0" Then
            c.CheckBox1加密.Checked = True
        Else
            c.CheckBox1加密.Checked = False
        End If

        ' The reminder time is copied only when the reminder tag equals 1, so the editor otherwise
        ' keeps its own default.
        If Me.Label提醒.Tag = 1 Then
            c.CheckBox1提醒.Checked = True
            c.提醒时间 = Me.Label提醒时间.Text
        Else
            c.CheckBox1提醒.Checked = False
        End If
        c.内容 = Me.内容

        c.Width = Me.Width
        c.Height = Me.Height
        c.Button1修改.Tag = Me.Button1修改本内容.Tag
        ' This blocks until the editor closes. The viewer then closes whatever the editor did, so
        ' it never shows outdated content.
        c.ShowDialog()
        c.Dispose()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub 详细内容查看_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Index 0 raises SelectedIndexChanged, which sets the size to 10 and renders 内容. So 内容
            ' must be set before the form loads or it shows empty.
            ComboBox1字体大小.SelectedIndex = 0
            ComboBox1字体颜色.SelectedIndex = 0
            ComboBox1背景颜色.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Public Sub 加载内容()
        ' Each call rebuilds and replaces the whole document from the current size, colours and
        ' 内容.
        WebBrowser1.DocumentText = "<font face=""微软雅黑"" size=" & 字体大小 & "><br>" & _
                   "<body bgcolor=" & 背景颜色 & ">" & _
                     "<font color=" & 字体颜色 & ">" & _
                     内容 & "</font></body></font>"
    End Sub

    ''' <summary>
    ''' Every click on the box opens the dialog. Cancelling keeps the previous colour.
    ''' </summary>
    Private Sub ComboBox1字体颜色_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1字体颜色.Click
        ' Any exception is swallowed, leaving the colour and page unchanged.
        Try
            Dim d As New ColorDialog
            If d.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim c As Color
                c = d.Color
                '保存颜色
                字体颜色 = 颜色转换(c.R, c.G, c.B)
                ComboBox1字体颜色.Text = 颜色转换(c.R, c.G, c.B)
                '刷新内容
                加载内容()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1背景颜色_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1背景颜色.Click
        Try
            Dim d As New ColorDialog
            If d.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim c As Color
                c = d.Color
                '保存颜色
                背景颜色 = 颜色转换(c.R, c.G, c.B)
                ComboBox1背景颜色.Text = 颜色转换(c.R, c.G, c.B)
                '刷新内容
                加载内容()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1字体大小_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1字体大小.SelectedIndexChanged
        Try
            字体大小 = ComboBox1字体大小.Text
            加载内容()
        Catch ex As Exception

        End Try

    End Sub
End Class
