Partial Public Class 复盘管理页
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maximizing is undone at once, so the window stays at the size taken from its background
    ''' image.
    ''' </summary>
    Private Sub 复盘管理页_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    Private Sub 复盘管理页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The shared piece arrays are built only once; they must exist before 初始化棋子 below indexes
        ' cells 20 to 49.
        If 布局复盘是否定义 = 0 Then
            布局与复盘页定义数组()
        End If
        Dim 读取INI As String = GetINI("复盘管理", "自动删除", "", INI文件路径)
        ' The box is set before the first refresh so the auto delete rule applies to that listing
        ' too.
        If 读取INI = "1" Then 自动删除复盘.Checked = True
        刷新列表.PerformClick()
        Me.Icon = 主页.Icon
        Me.BGM.BackgroundImage = 布局编辑页.BGM.BackgroundImage
        红布局BGM.BackgroundImage = 布局编辑页.布局BGM.BackgroundImage
        绿布局BGM.BackgroundImage = 布局编辑页.布局BGM.BackgroundImage
        蓝布局BGM.BackgroundImage = 布局编辑页.布局BGM.BackgroundImage
        紫布局BGM.BackgroundImage = 布局编辑页.布局BGM.BackgroundImage
        ' The form takes the background control's size and is centered only after that, so
        ' centering uses the final size.
        Me.Size = Me.BGM.Size
        Me.CenterToScreen()
        初始化棋子.PerformClick()
        保存红方ToolStripMenuItem.Image = 图片资源页.红色棋子默认图标.Image
        保存绿方ToolStripMenuItem.Image = 图片资源页.绿色棋子默认图标.Image
        保存蓝方ToolStripMenuItem.Image = 图片资源页.蓝色棋子默认图标.Image
        保存紫方ToolStripMenuItem.Image = 图片资源页.紫色棋子默认图标.Image
        编辑红ToolStripMenuItem.Image = 图片资源页.红色棋子默认图标.Image
        编辑绿ToolStripMenuItem.Image = 图片资源页.绿色棋子默认图标.Image
        编辑蓝ToolStripMenuItem.Image = 图片资源页.蓝色棋子默认图标.Image
        编辑紫ToolStripMenuItem.Image = 图片资源页.紫色棋子默认图标.Image
    End Sub

    Private Sub BGM关闭_Click(sender As Object, e As EventArgs) Handles BGM关闭.Click
        ' When the main page's Tag is "JQL", closing this window quits through the main menu;
        ' otherwise the form is only hidden, which keeps its loaded state for the next time it is
        ' shown.
        If 主页.Tag = "JQL" Then
            主页.退出ToolStripMenuItem.PerformClick()
        Else
            Me.Hide()
        End If
    End Sub

    Private Sub BGM标题_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles BGM标题.MouseDown
        ' Mouse capture is released from the title control before the message is sent to this
        ' form's own handle.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112, 61458, 0)
    End Sub

    Private Sub 最小化_Click(sender As Object, e As EventArgs) Handles 最小化.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 初始化棋子_Click(sender As System.Object, e As System.EventArgs) Handles 初始化棋子.Click
        ' Only cells 20 to 49 are cleared: these are the thirty cells a replay file fills for each
        ' side, and a transparent back color with no image leaves an empty cell.
        For i = 20 To 49
            复盘红布局棋子(i).BackColor = Color.FromArgb(0, 0, 0, 0)
            复盘红布局棋子(i).Image = Nothing
            复盘绿布局棋子(i).BackColor = Color.FromArgb(0, 0, 0, 0)
            复盘绿布局棋子(i).Image = Nothing
            复盘蓝布局棋子(i).BackColor = Color.FromArgb(0, 0, 0, 0)
            复盘蓝布局棋子(i).Image = Nothing
            复盘紫布局棋子(i).BackColor = Color.FromArgb(0, 0, 0, 0)
            复盘紫布局棋子(i).Image = Nothing
        Next
        Label红姓名.Text = "无"
        Label绿姓名.Text = "无"
        Label蓝姓名.Text = "无"
        Label紫姓名.Text = "无"
        保存红方ToolStripMenuItem.Visible = False
        保存绿方ToolStripMenuItem.Visible = False
        保存蓝方ToolStripMenuItem.Visible = False
        保存紫方ToolStripMenuItem.Visible = False
        保存红方ToolStripMenuItem.Tag = 0
        保存绿方ToolStripMenuItem.Tag = 0
        保存蓝方ToolStripMenuItem.Tag = 0
        保存紫方ToolStripMenuItem.Tag = 0
        编辑红ToolStripMenuItem.Visible = False
        编辑绿ToolStripMenuItem.Visible = False
        编辑蓝ToolStripMenuItem.Visible = False
        编辑紫ToolStripMenuItem.Visible = False
    End Sub

    ''' <summary>
    ''' The path comes from the sender's Tag, so callers set 加载复盘.Tag before PerformClick. Nothing
    ''' is cleared here; cells not matched below keep what they held unless 初始化棋子 ran first.
    ''' </summary>
    Private Sub 加载复盘_Click(sender As System.Object, e As System.EventArgs) Handles 加载复盘.Click
        Try
            Dim 姓名保存(19) As Byte
            Dim 读取字节() As Byte = System.IO.File.ReadAllBytes(sender.TAG)
            复盘己方颜色 = 读取字节(15) '红色为0，绿色为1，蓝色为2，紫色为3
            Dim i As Integer
            Dim j As Integer
            ' Each side has a block 88 bytes apart (32, 120, 208, 296). A block counts as present
            ' when its first byte matches the expected value. A 20-byte name starts 8 bytes after
            ' that byte, and 30 layout bytes follow the name.
            If 读取字节(32) = 0 Then 'Byte.MinValue = 0
                For i = 40 To 59
                    姓名保存(i - 40) = 读取字节(i)
                Next
                ' The 20 name bytes are decoded with the system's default ANSI code page, and any
                ' unused padding bytes are decoded along with them.
                Label红姓名.Text = System.Text.Encoding.Default.GetString(姓名保存)
                保存红方ToolStripMenuItem.Visible = True
                保存红方ToolStripMenuItem.Tag = 1
                编辑红ToolStripMenuItem.Visible = True
                ' Layout byte i goes to cell i - 40, so bytes 60 to 89 fill cells 20 to 49. The
                ' inner loop finds the first of the 13 piece images whose Tag equals the byte; a
                ' byte matching none leaves that cell as it was.
                For i = 60 To 89
                    For j = 0 To 12
                        If 读取字节(i) = 红色图(j).Tag Then
                            复盘红布局棋子(i - 40).Image = 红色图(j).Image
                            复盘红棋子布局数组(i - 40) = 红色图(j).Tag
                            Exit For
                        End If
                    Next
                Next
            End If
            ' This block is read as the blue side and must hold 1. Byte 148 lands in cell 148 -
            ' 128 = 20, and byte 177 lands in cell 49.
            If 读取字节(120) = 1 Then
                For i = 128 To 147
                    姓名保存(i - 128) = 读取字节(i)
                Next
                Label蓝姓名.Text = System.Text.Encoding.Default.GetString(姓名保存)
                保存蓝方ToolStripMenuItem.Visible = True
                保存蓝方ToolStripMenuItem.Tag = 1
                编辑蓝ToolStripMenuItem.Visible = True
                For i = 148 To 177
                    For j = 0 To 12
                        If 读取字节(i) = 蓝色图(j).Tag Then
                            复盘蓝布局棋子(i - 128).Image = 蓝色图(j).Image
                            复盘蓝棋子布局数组(i - 128) = 蓝色图(j).Tag
                            Exit For
                        End If
                    Next
                Next
            End If
            ' The third block is read as green and must hold 2. Its layout bytes 236 to 265 map to
            ' cells 20 to 49.
            If 读取字节(208) = 2 Then
                For i = 216 To 235
                    姓名保存(i - 216) = 读取字节(i)
                Next
                Label绿姓名.Text = System.Text.Encoding.Default.GetString(姓名保存)
                保存绿方ToolStripMenuItem.Visible = True
                保存绿方ToolStripMenuItem.Tag = 1
                编辑绿ToolStripMenuItem.Visible = True
                For i = 236 To 265
                    For j = 0 To 12
                        If 读取字节(i) = 绿色图(j).Tag Then
                            复盘绿布局棋子(i - 216).Image = 绿色图(j).Image
                            复盘绿棋子布局数组(i - 216) = 绿色图(j).Tag
                            Exit For
                        End If
                    Next
                Next
            End If
            ' The fourth block is read as purple and must hold 3. Its layout bytes 324 to 353 map
            ' to cells 20 to 49.
            If 读取字节(296) = 3 Then
                For i = 304 To 323
                    姓名保存(i - 304) = 读取字节(i)
                Next
                Label紫姓名.Text = System.Text.Encoding.Default.GetString(姓名保存)
                保存紫方ToolStripMenuItem.Visible = True
                保存紫方ToolStripMenuItem.Tag = 1
                编辑紫ToolStripMenuItem.Visible = True
                For i = 324 To 353
                    For j = 0 To 12
                        If 读取字节(i) = 紫色图(j).Tag Then
                            复盘紫布局棋子(i - 304).Image = 紫色图(j).Image
                            复盘紫棋子布局数组(i - 304) = 紫色图(j).Tag
                            Exit For
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            ' A short or unreadable file shows its message here. Any sides read before the failure
            ' stay on screen, and the code below still runs.
            MsgBox(ex.Message)
        End Try
        ' This runs outside the Try, so the label and buttons are updated even after a failed
        ' read.
        Dim FI As IO.FileInfo = New IO.FileInfo(sender.tag)
        Label当前复盘.Text = "当前复盘：" & FI.Name
        打开复盘.Enabled = True
        删除当前复盘.Enabled = True
    End Sub

    Private Sub 调入复盘_Click(sender As System.Object, e As System.EventArgs) Handles 调入复盘.Click
        ' The board is cleared first so the file's layout is not mixed with cells left from the
        ' previous replay.
        If 打开对话框.ShowDialog = Windows.Forms.DialogResult.OK Then
            初始化棋子.PerformClick()
            加载复盘.Tag = 打开对话框.FileName
            加载复盘.PerformClick()
            Dim FI As IO.FileInfo = New IO.FileInfo(打开对话框.FileName)
            Label当前复盘.Text = "当前复盘：" & FI.Name
        End If
    End Sub

    ''' <summary>
    ''' The sorter is removed before filling. With a sorter active, new items would be inserted in
    ''' sorted order and Items(行号) would no longer point at the item just added.
    ''' </summary>
    Private Sub 刷新列表_Click(sender As System.Object, e As System.EventArgs) Handles 刷新列表.Click
        目录ListView.ListViewItemSorter = Nothing
        目录ListView.Clear()
        Dim i As Integer
        ' 行号 counts the rows actually added, so it is the index of the next new item. Deleted
        ' files are skipped and do not advance it.
        Dim 行号 As Integer = 0
        Dim 文件组() As String = IO.Directory.GetFiles(TextBox快速浏览目录.Text, "*.jgs")
        目录ListView.Columns.Add("文件名", 200)
        目录ListView.Columns.Add("日期", 88)
        For i = 0 To 文件组.Length - 1
            Dim 文件信息 As New IO.FileInfo(文件组(i))
            ' Both dates are cut to whole days so the time of day is ignored. A file last written
            ' 31 calendar days ago is deleted; one written exactly 30 days ago is kept.
            Dim 日期1 As String = Now().ToString("yyyy-MM-dd")
            Dim 日期2 As String = 文件信息.LastWriteTime.ToString("yyyy-MM-dd")
            Dim 删除标识符 As Boolean = False
            If 自动删除复盘.Checked Then
                If DateDiff("d", CDate(日期2), CDate(日期1)) > 30 Then
                    Try
                        ' A failed delete is ignored, but the file is still left out of the list.
                        IO.File.Delete(文件信息.FullName)
                    Catch ex As Exception

                    End Try
                    删除标识符 = True
                End If
            End If
            If 删除标识符 = False Then
                目录ListView.Items.Add(文件信息.Name, 0)
                目录ListView.Items(行号).SubItems.Add(日期2)
                目录ListView.Items(行号).SubItems.Add(文件信息.FullName)
                行号 += 1
            End If
        Next
        ' The sorter is built with column index 1, the date column. Any error it raises is
        ' swallowed, which leaves the list in file order.
        Try
            目录ListView.ListViewItemSorter = New ListView排序时间类型倒序(1)
        Catch ex As Exception

        End Try
        Label复盘总数.Text = "复盘总数：" & 目录ListView.Items.Count
    End Sub

    Private Sub 设置目录_Click(sender As System.Object, e As System.EventArgs) Handles 设置目录.Click
        选择文件夹.Description = "请选择需要管理的复盘文件夹"
        If 选择文件夹.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen folder is saved under the "快速目录" key before the list is rebuilt from it.
            WriteINI("复盘管理", "快速目录", 选择文件夹.SelectedPath, INI文件路径)
            TextBox快速浏览目录.Text = 选择文件夹.SelectedPath
            刷新列表.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' 保存复盘选择 is shown, then its top-left corner is moved to the cursor in screen coordinates.
    ''' </summary>
    Private Sub 导出布局_Click(sender As System.Object, e As System.EventArgs) Handles 导出布局.Click
        保存复盘选择.Show()
        保存复盘选择.Top = MousePosition.Y
        保存复盘选择.Left = MousePosition.X
    End Sub
End Class
