''' <summary>
''' A reminder pop-up that docks in the bottom-right corner of the screen, using the screen size
''' held in 公共模块. On load it starts two timers. Timer1 ticks every second to count down to an
''' optional automatic close. Timer2 ticks every three seconds to shake the form. The details button
''' and the link both hide this form and open a 日程 dialog for the schedule id stored in
''' Label1提醒内容.Tag.
''' </summary>
Public Class 日程提醒

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 日程提醒_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Top = 公共模块.屏幕高度 - Me.Height
            Me.Left = 公共模块.屏幕宽度 - Me.Width
            Label1.Text = ""
            Timer2.Enabled = True
            Timer2.Interval = 3000
            Timer1.Enabled = True
            Timer1.Interval = 1000
        Catch ex As Exception
        End Try
    End Sub
    Dim 倒计时 As Integer = 10 '倒计时10秒
    Private Sub Button1详细_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1详细.Click
        Try
            Dim _日程 As New 日程
            ' The id must be numeric; otherwise CInt throws, the catch swallows it, and no dialog
            ' opens.
            _日程.日程id = CInt(Label1提醒内容.Tag)
            _日程.状态 = "提醒"
            Me.Hide()
            _日程.ShowDialog()

        Catch ex As Exception
        End Try

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If CheckBox1自动关闭.Checked Then
                倒计时 = 倒计时 - 1
                ' The decrement runs before this check, so the label shows 9 down to 1 and the
                ' form closes on the tenth tick.
                If 倒计时 = 0 Then
                    Me.Close()
                Else
                    Label1.Text = 倒计时 & "秒后关闭窗体"
                End If
            Else
                ' Unchecking stops the countdown for good, because only the Load handler here
                ' enables Timer1.
                Timer1.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label1提醒内容_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label1提醒内容.LinkClicked
        Try
            ' Nothing is passed because Button1详细_Click uses neither argument.
            Button1详细_Click(Nothing, Nothing)
        Catch ex As Exception

        End Try

    End Sub

    '声明一个私有整型变量
    Dim 计数 As Integer = 0
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The check runs before the shake, so shakes happen at counts 0, 1 and 2: three shakes in
        ' all.
        Try
            '判断计时值大于等于2执行的代码
            If 计数 >= 2 Then
                '停止时钟2事件
                Timer2.Enabled = False

            End If
            '窗体抖动100次用来提醒用户
            Me.TopMost = True
            Dim b As Boolean = True
            ' The 100 steps alternate +5 and -5, an even number, so the form ends where it
            ' started.
            For i As Integer = 0 To 99
                If b = True Then
                    Me.Top = Me.Top + 5
                    Me.Left = Me.Left + 5
                    b = False
                Else
                    Me.Top = Me.Top - 5
                    Me.Left = Me.Left - 5
                    b = True
                End If
            Next
            Me.TopMost = False
            '计时值+1操作
            计数 += 1
        Catch ex As Exception

        End Try
    End Sub

End Class
