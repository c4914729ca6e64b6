' Keeps a list of programs and files in ListView1我的软件 and mirrors each entry in the 我的软件 menu, so
' it can be launched from either place. Paths come from files dropped on the list or from 包含文件.txt
' in the application's startup folder. Every change to the list's contents, whether a drop,
' drag-reorder, delete, move or removal of a missing file, goes through 进行排序. That method writes
' the current order back to the text file and rebuilds the list, both image lists and the menu
' from it. The three fields carry an in-list drag across ItemDrag, ItemMouseHover and MouseUp, and
' most handlers end silently on any exception.
Imports Microsoft.Win32
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item where the in-list drag started; set by ItemDrag and cleared after a successful move in
    ''' MouseUp.
    ''' </summary>
    Private draggingitem As ListViewItem
    ''' <summary>
    ''' Item under the pointer; ItemMouseHover sets it, but MouseUp replaces it with its own hit
    ''' test before using it.
    ''' </summary>
    Private aboveitem As ListViewItem
    ''' <summary>
    ''' True from ItemDrag until the next MouseUp; while set, MouseClick does not launch and
    ''' hovering selects the item.
    ''' </summary>
    Private draggingmode As Boolean

    ''' <summary>
    ''' Adds every dropped file or folder at the end of the list, then calls 进行排序 to save and
    ''' rebuild, so the items built here are replaced by the rebuilt ones.
    ''' </summary>
    Private Sub ListView1我的软件_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1我的软件.DragDrop

        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim 文件 As String() = e.Data.GetData(DataFormats.FileDrop)
                Dim i As Integer
                For i = 0 To 文件.Length - 1
                    Dim FileName As String = ""
                    ' The display name drops the extension: "C:\Tools\app.exe" gives extension
                    ' ".exe" and file name "app.exe", and removing ".exe" leaves "app".
                    If Path.GetExtension(文件(i)) <> "" Then
                        FileName = Path.GetFileName(文件(i)).Replace(Path.GetExtension(文件(i)), "")
                    Else
                        FileName = Path.GetFileName(文件(i))
                    End If
                    Dim 项 As New ListViewItem(FileName)
                    项.Name = FileName
                    ' A dropped shortcut stores its target path in Tag, so the saved list holds
                    ' the target and not the .lnk file; other paths are stored as dropped.
                    If 文件(i).EndsWith(".lnk") Then
                        Dim WshShell As New IWshRuntimeLibrary.WshShell
                        Dim shortCut As IWshRuntimeLibrary.IWshShortcut = WshShell.CreateShortcut(文件(i).Trim())
                        项.Tag = shortCut.TargetPath
                    Else
                        项.Tag = 文件(i)
                    End If

                    ' The same icon goes into both image lists, so entry n matches in each, and
                    ' the item uses the newest entry. For a shortcut the icon is taken from the
                    ' .lnk path itself.
                    ImageList2我的软件小.ImageSize = New System.Drawing.Size(16, 16)
                    ImageList2我的软件小.ColorDepth = ColorDepth.Depth32Bit
                    ImageList2我的软件小.Images.Add(FileAttributes.getIcon(文件(i)).ToBitmap)
                    ImageList2我的软件大.ImageSize = New System.Drawing.Size(32, 32)
                    ImageList2我的软件大.ColorDepth = ColorDepth.Depth32Bit
                    ImageList2我的软件大.Images.Add(FileAttributes.getIcon(文件(i)).ToBitmap)
                    项.ImageKey = ImageList2我的软件大.Images.Count - 1
                    项.ImageIndex = ImageList2我的软件小.Images.Count - 1

                    ListView1我的软件.Items.Add(项)
                Next
            End If
            进行排序()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the saved paths into the list and the menu, keeping file order. The menu is cleared
    ''' first, but the list is not. If the file is missing, nothing changes.
    ''' </summary>
    Public Sub 读取我的软件()
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\包含文件.txt") = True Then
                Dim TXTINFO As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\包含文件.txt")
                ' The text is split on LF only; the Trim below removes the CR left by CrLf line
                ' ends.
                Dim 行们() As String = TXTINFO.Split(vbLf)
                我的软件ToolStripMenuItem.DropDownItems.Clear()
                Dim i As Integer
                For i = 0 To 行们.Length - 1
                    Dim 路径 As String = 行们(i).Trim
                    ' shortCut stays Nothing unless the path ends in ".lnk", and it is read only
                    ' under that same test.
                    Dim shortCut As Object = Nothing
                    ' A path ending in ".lnk" is treated as a shortcut and resolved through the
                    ' Windows Script Host.
                    If 路径.EndsWith(".lnk") = True Then
                        Dim WshShell As New IWshRuntimeLibrary.WshShell
                        shortCut = WshShell.CreateShortcut(路径)
                    End If
                    ' Blank lines are skipped, including the empty one after the final line break
                    ' that 进行排序 writes.
                    If 路径 <> "" Then
                        Dim FileName As String = ""
                        If Path.GetExtension(路径) <> "" Then
                            FileName = Path.GetFileName(路径).Replace(Path.GetExtension(路径), "")
                        Else
                            FileName = Path.GetFileName(路径)
                        End If
                        ' The text starts as the full file name but is set to the name without
                        ' extension two lines below.
                        Dim 项 As New ListViewItem(Path.GetFileName(路径))
                        项.Name = FileName
                        项.Text = FileName
                        If 路径.EndsWith(".lnk") = True Then
                            项.Tag = shortCut.TargetPath
                        Else
                            项.Tag = 路径
                        End If
                        项.ToolTipText = FileName
                        ImageList2我的软件小.ImageSize = New System.Drawing.Size(16, 16)
                        ImageList2我的软件小.ColorDepth = ColorDepth.Depth32Bit
                        ImageList2我的软件小.Images.Add(FileAttributes.getIcon(路径).ToBitmap)
                        ImageList2我的软件大.ImageSize = New System.Drawing.Size(32, 32)
                        ImageList2我的软件大.ColorDepth = ColorDepth.Depth32Bit
                        ImageList2我的软件大.Images.Add(FileAttributes.getIcon(路径).ToBitmap)
                        项.ImageKey = ImageList2我的软件大.Images.Count - 1
                        项.ImageIndex = ImageList2我的软件小.Images.Count - 1
                        ' Inserted at i, the line's position in the file, so the items keep the
                        ' saved order.
                        ListView1我的软件.Items.Insert(i, 项)
                        ' Each entry gets a menu item whose Tag is the path as read, followed by a
                        ' separator; clicking it runs MiClicked.
                        Dim tsmi = New ToolStripMenuItem
                        tsmi.Tag = 路径
                        tsmi.Text = Path.GetFileName(路径)
                        AddHandler tsmi.Click, AddressOf MiClicked
                        我的软件ToolStripMenuItem.DropDownItems.Add(tsmi)
                        我的软件ToolStripMenuItem.DropDownItems.Add("-")
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Starts the path in the menu item's Tag through the shell, so a document opens in its
    ''' associated program.
    ''' </summary>
    Private Sub MiClicked(ByVal sender As Object, ByVal e As EventArgs)

        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If clickedItem.Tag <> "" Then
            Process.Start(clickedItem.Tag)
        End If

    End Sub
    ''' <summary>
    ''' Saves the list order to 包含文件.txt and rebuilds everything from it. The Tags are first copied
    ''' into ListBox1我的软件排序 as a staging list, because the ListView is emptied before the rebuild.
    ''' </summary>
    Public Sub 进行排序()
        Try
            ListBox1我的软件排序.Items.Clear()
            Dim SPSTRING As String = ""
            Dim i As Integer
            For i = 0 To ListView1我的软件.Items.Count - 1
                ListBox1我的软件排序.Items.Add(ListView1我的软件.Items.Item(i).Tag)
                ' Every path is followed by CrLf, so the file always ends with a line break.
                SPSTRING = SPSTRING & (ListView1我的软件.Items.Item(i).Tag & vbCrLf)
            Next
            ' False overwrites the file rather than appending.
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\包含文件.txt", SPSTRING, False)

            我的软件ToolStripMenuItem.DropDownItems.Clear()
            ' The image lists are cleared with the items, so icon indices restart at 0 and line up
            ' with item positions again.
            ListView1我的软件.Items.Clear()
            ImageList2我的软件大.Images.Clear()
            ImageList2我的软件小.Images.Clear()
            Dim 路径 As String
            Dim j As Integer
            For j = 0 To ListBox1我的软件排序.Items.Count - 1
                路径 = ListBox1我的软件排序.Items.Item(j).ToString
                ' Here the item text keeps the extension, unlike the names built in the drop
                ' handler and in 读取我的软件.
                Dim 项 As New ListViewItem(Path.GetFileName(路径))
                项.Name = Path.GetFileName(路径)
                项.Tag = 路径
                ImageList2我的软件小.ImageSize = New System.Drawing.Size(16, 16)
                ImageList2我的软件小.ColorDepth = ColorDepth.Depth32Bit
                ImageList2我的软件小.Images.Add(FileAttributes.getIcon(路径).ToBitmap)
                ImageList2我的软件大.ImageSize = New System.Drawing.Size(32, 32)
                ImageList2我的软件大.ColorDepth = ColorDepth.Depth32Bit
                ImageList2我的软件大.Images.Add(FileAttributes.getIcon(路径).ToBitmap)
                项.ImageKey = ImageList2我的软件大.Images.Count - 1
                项.ImageIndex = ImageList2我的软件小.Images.Count - 1
                ListView1我的软件.Items.Insert(j, 项)
                Dim tsmi = New ToolStripMenuItem
                tsmi.Tag = 路径
                tsmi.Text = Path.GetFileName(路径)
                AddHandler tsmi.Click, AddressOf MiClicked
                我的软件ToolStripMenuItem.DropDownItems.Add(tsmi)
                我的软件ToolStripMenuItem.DropDownItems.Add("-")

            Next
            ListBox1我的软件排序.Items.Clear()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets the Move effect for anything dragged over the list; the drop handler then acts only on
    ''' file-drop data.
    ''' </summary>
    Private Sub ListView1我的软件_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1我的软件.DragEnter
        Try
            e.Effect = DragDropEffects.Move
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only records the item; no drag operation is started, and the move happens in MouseUp using
    ''' the item under the pointer there.
    ''' </summary>
    Private Sub ListView1我的软件_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles ListView1我的软件.ItemDrag
        Try
            draggingitem = e.Item
            Cursor = Cursors.Hand
            draggingmode = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Finishes an in-list drag. The target index is read after the dragged item is removed, so the
    ''' item always lands just before the target. Dragging index 0 onto index 3 removes it, the
    ''' target moves to 2, and inserting at 2 puts the item just before it.
    ''' </summary>
    Private Sub ListView1我的软件_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1我的软件.MouseUp
        Try
            If draggingmode Then aboveitem = ListView1我的软件.GetItemAt(e.X, e.Y) Else aboveitem = Nothing
            draggingmode = False
            If aboveitem IsNot Nothing AndAlso draggingitem IsNot Nothing Then
                ' Dropping an item on itself changes nothing, so nothing is saved.
                If draggingitem.Index <> aboveitem.Index Then
                    Me.ListView1我的软件.Items.RemoveAt(draggingitem.Index)
                    Me.ListView1我的软件.Items.Insert(aboveitem.Index, draggingitem)
                    进行排序()
                    draggingitem = Nothing
                    aboveitem = Nothing
                End If
            End If
            Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the selection and selects the hovered item only while dragging, which shows where the
    ''' drop will go.
    ''' </summary>
    Private Sub ListView1我的软件_ItemMouseHover(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemMouseHoverEventArgs) Handles ListView1我的软件.ItemMouseHover
        Try
            Me.aboveitem = e.Item
            ListView1我的软件.SelectedItems.Clear()
            If draggingmode Then
                e.Item.Selected = True
            Else
                e.Item.Selected = False
            End If
            Cursor = Cursors.Hand
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A left click that is not ending a drag handles only the first selected item with a non-empty
    ''' Tag, because both branches exit the loop.
    ''' </summary>
    Private Sub ListView1我的软件_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1我的软件.MouseClick
        Try
            If e.Button = MouseButtons.Left And Not draggingmode Then
                For Each 项 As ListViewItem In ListView1我的软件.Items
                    If 项.Selected = True And 项.Tag <> "" Then
                        ' A path that is no longer a file or a folder gets a message, is removed
                        ' from the list and the list is saved again.
                        If My.Computer.FileSystem.FileExists(项.Tag) = True Or My.Computer.FileSystem.DirectoryExists(项.Tag) = True Then
                            Process.Start(项.Tag)
                            Exit For
                        Else
                            MsgBox("源文件已被移走或删除，请重新选择该文件！")
                            ListView1我的软件.Items.RemoveAt(项.Index)
                            进行排序()
                            Exit For
                        End If
                    End If
                Next
            End If
            ' The right button does nothing here.
            If e.Button = MouseButtons.Right Then
            End If

        Catch ex As Exception

        End Try
    End Sub

    '菜单“打开程序”
    Private Sub 打开ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开ToolStripMenuItem.Click
        Try
            ' Starts every selected item, not just the first.
            For Each 项 As ListViewItem In ListView1我的软件.Items
                If 项.Selected = True And 项.Tag <> "" Then
                    Process.Start(项.Tag)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the cursor on each move; ItemMouseHover sets the hand cursor again over an item.
    ''' </summary>
    Private Sub ListView1我的软件_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1我的软件.MouseMove
        Cursor = Cursors.Default
    End Sub

    Private Sub 大图标排列ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大图标排列ToolStripMenuItem.Click
        Try

            ListView1我的软件.View = View.LargeIcon
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 小图标排列ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小图标排列ToolStripMenuItem.Click
        Try

            ListView1我的软件.View = View.SmallIcon

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected items, then saves and rebuilds through 进行排序.
    ''' </summary>
    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        Try
            For Each 项 As ListViewItem In ListView1我的软件.Items
                If 项.Selected = True And 项.Tag <> "" Then
                    ListView1我的软件.Items.RemoveAt(项.Index)
                End If
            Next
            进行排序()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each selected item is taken out and put back at index 0, and the new order is then saved.
    ''' </summary>
    Private Sub 移到最前ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 移到最前ToolStripMenuItem.Click
        Try
            For Each 项 As ListViewItem In ListView1我的软件.Items

                If 项.Selected = True And 项.Tag <> "" Then
                    ListView1我的软件.Items.RemoveAt(项.Index)
                    ListView1我的软件.Items.Insert(0, 项)
                End If
            Next
            进行排序()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 移到最后ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 移到最后ToolStripMenuItem.Click
        Try
            For Each 项 As ListViewItem In ListView1我的软件.Items

                If 项.Selected = True And 项.Tag <> "" Then
                    ListView1我的软件.Items.RemoveAt(项.Index)
                    ' After the removal, Count is one less, so inserting at Count appends the item
                    ' at the end.
                    ListView1我的软件.Items.Insert(ListView1我的软件.Items.Count, 项)
                End If
            Next
            进行排序()
        Catch ex As Exception

        End Try
    End Sub

    '菜单“打开文件位置”
    Private Sub 打开选中ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开选中ToolStripMenuItem.Click
        ' Opens the folder of each selected item by removing the file name from its path.
        ' "C:\Tools\app.exe" becomes "C:\Tools\", which the shell opens as a folder.
        Try
            For Each 项 As ListViewItem In ListView1我的软件.Items

                If 项.Selected = True And 项.Tag <> "" Then
                    Process.Start(项.Tag.ToString.Replace(Path.GetFileName(项.Tag), ""))
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
