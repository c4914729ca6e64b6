' Stand-in for the Sonic HtmlEditor control (Sonic.HtmlEditor.HtmlEditor): a plain text box holding the HTML source.

Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace Global.Sonic.HtmlEditor

    Public Class HtmlEditor
        Inherits UserControl

        Private ReadOnly toolBar As New ToolStrip()
        Private ReadOnly source As New TextBox()
        Private _showToolBar As Boolean = True
        Private Shared ReadOnly bodyRegex As New Regex("(<body[^>]*>)(.*)(</body>)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Public Sub New()
            source.Multiline = True
            source.ScrollBars = ScrollBars.Both
            source.WordWrap = False
            source.AcceptsTab = True
            source.Dock = DockStyle.Fill
            toolBar.Dock = DockStyle.Top
            toolBar.Items.Add("B", Nothing, Sub(s, e) WrapSelection("b"))
            toolBar.Items.Add("I", Nothing, Sub(s, e) WrapSelection("i"))
            Controls.Add(source)
            Controls.Add(toolBar)
        End Sub

        ' Puts <tag></tag> around the selected text of the source.
        Private Sub WrapSelection(tag As String)
            source.SelectedText = "<" & tag & ">" & source.SelectedText & "</" & tag & ">"
            source.Focus()
        End Sub

        ''' <summary>The whole document text.</summary>
        Public Property HTML As String
            Get
                Return source.Text
            End Get
            Set(value As String)
                source.Text = If(value, "")
            End Set
        End Property

        ''' <summary>The text inside the body (or the whole text when there is no body), without tags.</summary>
        Public Property BodyInnerText As String
            Get
                Dim text As String = source.Text
                Dim m As Match = bodyRegex.Match(text)
                If m.Success Then text = m.Groups(2).Value
                text = Regex.Replace(text, "<[^>]*>", "")
                Return text.Replace("&nbsp;", " ").Replace("&lt;", "<").Replace("&gt;", ">").Replace("&amp;", "&")
            End Get
            Set(value As String)
                Dim encoded As String = If(value, "").Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
                Dim m As Match = bodyRegex.Match(source.Text)
                If m.Success Then
                    source.Text = source.Text.Substring(0, m.Groups(2).Index) & encoded & source.Text.Substring(m.Groups(3).Index)
                Else
                    source.Text = encoded
                End If
            End Set
        End Property

        ''' <summary>Shows or hides the tool strip.</summary>
        Public Property ShowToolBar As Boolean
            Get
                Return _showToolBar
            End Get
            Set(value As Boolean)
                _showToolBar = value
                toolBar.Visible = value
            End Set
        End Property

    End Class

End Namespace
