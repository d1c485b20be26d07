Imports System.IO

Partial Public Class 复盘管理页
    Inherits System.Windows.Forms.Form

    Private Sub 保存红方ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存红方ToolStripMenuItem.Click _
 , 保存绿方ToolStripMenuItem.Click, 保存蓝方ToolStripMenuItem.Click, 保存紫方ToolStripMenuItem.Click
        If 保存对话框.ShowDialog = DialogResult.OK Then
            ' Appends the extension only when ".jql" appears nowhere in the chosen path, so
            ' "layout" becomes "layout.jql" while "a.jql.bak" is left as it is.
            If InStr(保存对话框.FileName, ".jql") = 0 Then 保存对话框.FileName &= ".jql"
            ' The clicked menu item picks the side whose layout array is written: red, blue, green
            ' or purple. (The items' Tags hold the replay's loaded flag, not the side.)
            Select Case Array.IndexOf({保存红方ToolStripMenuItem, 保存蓝方ToolStripMenuItem, 保存绿方ToolStripMenuItem, 保存紫方ToolStripMenuItem}, sender)
                Case 0
                    File.WriteAllBytes(保存对话框.FileName, 复盘红棋子布局数组)
                Case 1
                    File.WriteAllBytes(保存对话框.FileName, 复盘蓝棋子布局数组)
                Case 2
                    File.WriteAllBytes(保存对话框.FileName, 复盘绿棋子布局数组)
                Case 3
                    File.WriteAllBytes(保存对话框.FileName, 复盘紫棋子布局数组)
            End Select
        End If
    End Sub

    Private Sub Label红姓名_Click(sender As Object, e As EventArgs) Handles Label红姓名.Click, Label紫姓名.Click, Label蓝姓名.Click, Label绿姓名.Click
        ' Clicking any of the four player name labels copies that label's text to the clipboard.
        Clipboard.SetText(sender.TEXT)
    End Sub

    Private Sub 打开复盘_Click(sender As Object, e As EventArgs) Handles 打开复盘.Click
        Try
            ' 加载复盘.Tag holds the full path of the replay that was last loaded from the list.
            ' Starting a process on that path opens it with whatever program the shell associates
            ' with the file.
            If File.Exists(加载复盘.Tag) Then
                Dim MyProcess As New Process
                MyProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal '启动窗 口方式
                MyProcess.StartInfo.FileName = 加载复盘.Tag
                MyProcess.Start()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 删除当前复盘_Click(sender As Object, e As EventArgs) Handles 删除当前复盘.Click

        Try
            If File.Exists(加载复盘.Tag) Then
                ' After the file is deleted, the board is reset first and then the list is
                ' rebuilt, so the removed replay no longer appears in either place.
                File.Delete(加载复盘.Tag)
                初始化棋子.PerformClick()
                刷新列表.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "错误")
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Moves focus onto the hidden 焦点 button.
    ''' </summary>
    Private Sub 复盘管理页_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        焦点.Focus()
    End Sub

    ''' <summary>
    ''' Only a single selection loads a replay. The order matters: pieces are cleared, the path from
    ''' column 2 is stored in 加载复盘.Tag, and only then is the load triggered. With several rows
    ''' selected, the previously loaded replay stays and only the context menu is enabled.
    ''' </summary>
    Private Sub 目录ListView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 目录ListView.SelectedIndexChanged
        If 目录ListView.SelectedItems.Count > 0 Then
            If 目录ListView.SelectedItems.Count = 1 Then
                初始化棋子.PerformClick()
                加载复盘.Tag = 目录ListView.SelectedItems.Item(0).SubItems(2).Text
                加载复盘.PerformClick()
            End If

            目录菜单.Enabled = True
        Else
            目录菜单.Enabled = False
        End If
    End Sub

    Private Sub 目录ListView_DoubleClick(sender As Object, e As EventArgs) Handles 目录ListView.DoubleClick
        Try
            ' With nothing selected, Item(0) throws, and the Catch turns that into a message box.
            Dim path As String = 目录ListView.SelectedItems.Item(0).SubItems(2).Text
            If File.Exists(path) Then
                Dim MyProcess As New Process
                MyProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal '启动窗 口方式
                MyProcess.StartInfo.FileName = path
                MyProcess.Start()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 目录ListView_Click(sender As Object, e As EventArgs) Handles 目录ListView.Click

    End Sub

    Private Sub 打开选中的文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开选中的文件ToolStripMenuItem.Click
        Try
            Dim I As Integer
            ' An exception on any file stops the remaining opens. The list refresh below still
            ' runs because it sits outside the Try.
            For I = 0 To 目录ListView.SelectedItems.Count - 1
                Dim path As String = 目录ListView.SelectedItems.Item(I).SubItems(2).Text
                If File.Exists(path) Then
                    Dim MyProcess As New Process
                    MyProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal '启动窗 口方式
                    MyProcess.StartInfo.FileName = path
                    MyProcess.Start()

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        刷新列表.PerformClick()
    End Sub

    Private Sub 删除选中的文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 删除选中的文件ToolStripMenuItem.Click
        ' Answering No cancels before anything is touched.
        If MsgBox("删除后无法找回，是否继续？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "提示") = MsgBoxResult.No Then Return
        Try
            Dim I As Integer
            ' Files are deleted while the selection is still intact. The list is rebuilt only
            ' after the loop, so the indexes stay valid throughout.
            For I = 0 To 目录ListView.SelectedItems.Count - 1
                Dim path As String = 目录ListView.SelectedItems.Item(I).SubItems(2).Text
                If File.Exists(path) Then
                    File.Delete(path)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        刷新列表.PerformClick()
    End Sub

    Private Sub 批量导出选中的复盘布局ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 批量导出选中的复盘布局ToolStripMenuItem.Click
        Dim 读取字节(19) As Byte, I As Integer, J As Integer
        选择文件夹.Description = "请选择保存的文件夹目录"
        If 选择文件夹.ShowDialog() = DialogResult.OK Then
            Try
                For I = 0 To 目录ListView.SelectedItems.Count - 1
                    ' Layout slots 20 to 49 are zeroed for every file. A side whose marker check
                    ' fails then stays all zero, so no data carries over from the previous file.
                    For J = 20 To 49
                        复盘红棋子布局数组(J) = 0
                        复盘绿棋子布局数组(J) = 0
                        复盘蓝棋子布局数组(J) = 0
                        复盘紫棋子布局数组(J) = 0
                    Next
                    '正式加载复盘
                    读取字节 = File.ReadAllBytes(目录ListView.SelectedItems.Item(I).SubItems(2).Text)
                    '------------------------开局布局-----------------------------
                    If 读取字节(32) = 0 Then
                        ' Red's 30 layout bytes sit 28 bytes after its marker. J = 60 lands in
                        ' slot 20 and J = 89 in slot 49. Blue, green and purple follow the same
                        ' pattern in blocks 88 bytes apart, with markers at 120, 208 and 296 that
                        ' must equal 1, 2 and 3.
                        For J = 60 To 89
                            复盘红棋子布局数组(J - 40) = 读取字节(J)
                        Next
                    End If

                    If 读取字节(120) = 1 Then
                        For J = 148 To 177
                            复盘蓝棋子布局数组(J - 128) = 读取字节(J)
                        Next
                    End If

                    If 读取字节(208) = 2 Then
                        For J = 236 To 265
                            复盘绿棋子布局数组(J - 216) = 读取字节(J)
                        Next
                    End If

                    If 读取字节(296) = 3 Then
                        For J = 324 To 353
                            复盘紫棋子布局数组(J - 304) = 读取字节(J)
                        Next
                    End If
                    Dim fi As New FileInfo(目录ListView.SelectedItems.Item(I).SubItems(2).Text)
                    ' Drops ".jgs" from the replay's name, so "game.jgs" yields the base "game" in
                    ' the chosen folder, and each side adds its own suffix such as "_红.jql".
                    Dim path As String = 选择文件夹.SelectedPath & "\" & fi.Name.Replace(".jgs", "")
                    ' A side's file is written only when slot 20 is nonzero, meaning its marker
                    ' matched and a layout was copied.
                    If 复盘红棋子布局数组(20) <> 0 Then File.WriteAllBytes(path & "_红.jql", 复盘红棋子布局数组)
                    If 复盘蓝棋子布局数组(20) <> 0 Then File.WriteAllBytes(path & "_蓝.jql", 复盘蓝棋子布局数组)
                    If 复盘绿棋子布局数组(20) <> 0 Then File.WriteAllBytes(path & "_绿.jql", 复盘绿棋子布局数组)
                    If 复盘紫棋子布局数组(20) <> 0 Then File.WriteAllBytes(path & "_紫.jql", 复盘紫棋子布局数组)
                Next
                ' This message appears once, after every selected file has been processed. An
                ' error on any file skips it and shows the error instead.
                MsgBox("导出完成！", MsgBoxStyle.Information, "提示")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub 编辑布局_Click(sender As Object, e As EventArgs) Handles 编辑布局.Click
        编辑布局选择.Show(MousePosition)
        ' The layout choice menu opens at the cursor. In "JQL" mode the editor's background is
        ' also copied from the settings page image.
        If 主页.Tag = "JQL" Then 布局编辑页.BGM.BackgroundImage = 设置页.PF2.BackgroundImage
    End Sub

    Private Sub 编辑红ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 编辑红ToolStripMenuItem.Click, 编辑绿ToolStripMenuItem.Click _
, 编辑蓝ToolStripMenuItem.Click, 编辑紫ToolStripMenuItem.Click
        ' Tags 0 to 3 map to red, blue, green and purple, the same mapping used for saving. The
        ' chosen replay array goes into 棋子布局数组 before the editor is opened.
        Select Case sender.TAG
            Case 0
                棋子布局数组 = 复盘红棋子布局数组
            Case 1
                棋子布局数组 = 复盘蓝棋子布局数组
            Case 2
                棋子布局数组 = 复盘绿棋子布局数组
            Case 3
                棋子布局数组 = 复盘紫棋子布局数组
        End Select
        布局编辑页.Show()
        布局编辑页.加载布局数组.Tag = sender.TAG
        布局编辑页.加载布局数组.PerformClick()

    End Sub

    Private Sub 自动删除复盘_CheckedChanged(sender As Object, e As EventArgs) Handles 自动删除复盘.CheckedChanged
    End Sub

    Private Sub 自动删除复盘_Click(sender As Object, e As EventArgs) Handles 自动删除复盘.Click
        ' The setting is saved to the INI file as "1" or "0" under section 复盘管理, key 自动删除. Only
        ' switching it on refreshes the list.
        If sender.CHECKED = True Then
            WriteINI("复盘管理", "自动删除", "1", INI文件路径)
            刷新列表.PerformClick()
        Else
            WriteINI("复盘管理", "自动删除", "0", INI文件路径)
        End If
    End Sub

End Class
