Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = &H20

    Friend WithEvents 开关 As System.Windows.Forms.Button
    Friend WithEvents 颜色选择 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 红色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 绿色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 蓝色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 紫色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 定义数组 As System.Windows.Forms.Button
    Friend WithEvents 加载配置 As System.Windows.Forms.Button
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自动换色免费 As System.Windows.Forms.Timer
    Friend WithEvents 调试模式 As System.Windows.Forms.CheckBox
    Friend WithEvents 自动换色截图 As System.Windows.Forms.PictureBox
    Friend WithEvents 版本日期 As System.Windows.Forms.Label
    Friend WithEvents 注册热键 As System.Windows.Forms.Button
    Friend WithEvents 提示倒计时 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Each cell's Tag holds two characters giving the icon index for 双明 mode, followed by the
    ''' index for 四暗 mode. A left click toggles the mark on or off. Any other button flips an
    ''' existing mark between the icon's Image and its InitialImage.
    ''' </summary>
    Private Sub PictureBox55_Click(sender As Object, e As MouseEventArgs) Handles PictureBox57.Click, PictureBox56.Click, PictureBox55.Click, PictureBox64.Click, PictureBox63.Click, PictureBox62.Click, PictureBox61.Click, PictureBox60.Click, PictureBox59.Click, PictureBox58.Click, PictureBox89.Click, PictureBox88.Click, PictureBox87.Click, PictureBox86.Click, PictureBox85.Click, PictureBox84.Click, PictureBox83.Click, PictureBox82.Click, PictureBox81.Click, PictureBox80.Click, PictureBox79.Click, PictureBox78.Click, PictureBox77.Click, PictureBox76.Click, PictureBox75.Click, PictureBox74.Click, PictureBox73.Click, PictureBox72.Click, PictureBox71.Click, PictureBox70.Click, PictureBox69.Click, PictureBox68.Click, PictureBox67.Click, PictureBox66.Click, PictureBox65.Click, PictureBox97.Click, PictureBox96.Click, PictureBox95.Click, PictureBox94.Click, PictureBox93.Click, PictureBox92.Click, PictureBox91.Click, PictureBox90.Click, PictureBox102.Click, PictureBox101.Click, PictureBox100.Click, PictureBox99.Click, PictureBox98.Click
        '鼠标中间标记(掀开暗棋)
        Dim 双明图标, 四暗图标 As Integer
        ' Example: tag "0517" gives 双明图标 = 5 and 四暗图标 = 17 through implicit string-to-integer
        ' conversion.
        Dim tagText As String = sender.tag
        双明图标 = tagText.Substring(0, 2)
        四暗图标 = tagText.Substring(2)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If 设置页.双明.Checked Then
                If sender.IMAGE Is Nothing Then
                    sender.IMAGE = 明记棋子图标(双明图标).Image
                Else
                    sender.IMAGE = Nothing
                End If
            Else
                If sender.IMAGE Is Nothing Then
                    sender.IMAGE = 明记棋子图标(四暗图标).Image
                Else
                    sender.IMAGE = Nothing
                End If
            End If
            ' Both left-click outcomes leave CenterImage and WaitOnLoad = False. The other-button
            ' branch therefore starts from "showing Image, centered".
            sender.sizemode = PictureBoxSizeMode.CenterImage
            sender.waitonload = False
        Else
            ' Only an already marked cell reacts. WaitOnLoad is used as a flag for which picture
            ' is showing: False means Image and True means InitialImage.
            If sender.IMAGE IsNot Nothing Then
                If sender.waitonload = False Then
                    If 设置页.双明.Checked Then
                        sender.IMAGE = 明记棋子图标(双明图标).InitialImage
                    Else
                        sender.IMAGE = 明记棋子图标(四暗图标).InitialImage
                    End If
                    sender.waitonload = True
                Else
                    If 设置页.双明.Checked Then
                        sender.IMAGE = 明记棋子图标(双明图标).Image
                    Else
                        sender.IMAGE = 明记棋子图标(四暗图标).Image
                    End If
                    sender.waitonload = False
                End If
                ' The size mode toggles on each flip, alternating between Normal and CenterImage.
                If sender.sizemode = PictureBoxSizeMode.Normal Then
                    sender.sizemode = PictureBoxSizeMode.CenterImage
                Else
                    sender.sizemode = PictureBoxSizeMode.Normal
                End If
            End If
        End If
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        设置页.Tag = "EXIT"
        检查更新页.Tag = "EXIT"
        ' Both tags already hold "EXIT" by the time Application.Exit closes 设置页 and 检查更新页.
        Application.Exit()
    End Sub

    Private Sub 显示隐藏ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示隐藏ToolStripMenuItem.Click
        Me.Visible = Not Me.Visible   '若显示则隐藏，反之亦然
        ' Hiding also stops 自动跟踪, because its tick sets Visible back to True whenever the game
        ' window exists. Showing restarts the timer only if tracking is enabled in settings.
        If Me.Visible = False Then    '若隐藏
            sender.TEXT = "显示"
            自动跟踪.Enabled = False
            托盘.BalloonTipText = "记棋器已隐藏至任务栏，点击图标可恢复！"
            托盘.ShowBalloonTip(500)
        Else                          '若显示
            If 设置页.自动跟踪游戏窗口.Checked = True Then
                自动跟踪.Enabled = True
            End If
            sender.TEXT = "隐藏"
        End If
    End Sub

    Private Sub 主页_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try '获取文档文件夹 Vista
            ' Falls back to a fixed folder on drive C when the documents folder cannot be
            ' resolved.
            INI文件夹路径 = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\四国军棋记棋器\"
        Catch ex As Exception 'XP
            INI文件夹路径 = "C:\四国军棋记棋器\"
        End Try
        INI文件路径 = INI文件夹路径 & "install.ini"
        布局记录文件夹路径 = INI文件夹路径 & "布局记录\"
        获取QQ游戏目录.PerformClick()

        ' Command() returns the raw command-line arguments as one string.
        Dim 启动参数 As String = Command()

        ' Shrinking to 1×1 and pushing the form just past the top-left corner keeps it out of
        ' sight until the real size and position are applied later in Load.
        Me.Width = 1 '先设为最小尺寸
        Me.Height = 1
        Me.Left = 0 - Me.Width '移到左上角
        Me.Top = 0 - Me.Height '即使是首次运行，Xy尺寸在最小只会后移动半个长宽
        ' The argument "布局编辑器", or any argument containing ".jql", opens the layout editor instead
        ' of the main panel. The quotes a shell puts around a file path are stripped before the
        ' existence check. Setting the JQL tag and exiting skips all normal startup.
        If 启动参数 = "布局编辑器" Or InStr(启动参数, ".jql") Then '新建或打开布局文件
            Me.Tag = "JQL"
            Dim JQLDZ As String = Replace(启动参数, """", "")
            布局编辑页.Show()
            布局编辑页.BGM.BackgroundImage = 设置页.PF2.BackgroundImage
            Timer启动参数.Enabled = True
            If IO.File.Exists(JQLDZ) Then
                布局编辑页.加载布局文件.Tag = JQLDZ
                布局编辑页.加载布局文件.PerformClick()
            End If
            Exit Sub
        ElseIf 启动参数 = "复盘管理器" Then
            Me.Tag = "JQL"
            复盘管理页.Show()
            复盘管理页.BGM.BackgroundImage = 设置页.PF2.BackgroundImage
            Timer启动参数.Enabled = True
            Exit Sub
        ElseIf UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then '获取当前进程数量
            Dim x As MsgBoxResult
            x = MsgBox("发现程序已运行，是否继续？", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If x = MsgBoxResult.No Then
                退出ToolStripMenuItem.PerformClick()
                ' Without this exit the rest of Load would still run after the exit request.
                Exit Sub
            End If
        End If
        加载配置.PerformClick()
        定义数组.PerformClick()
        注册热键.PerformClick()
        加载图片.PerformClick() '加载全部窗体皮肤 并且 加载布局管理页的布局列表
        Dim Rvalue As String
        ' A path stored under 检查更新/旧版文件 is deleted, and the key is cleared only after deletion
        ' succeeds. A failed delete leaves the key, so it is retried at the next start.
        Rvalue = GetINI("检查更新", "旧版文件", "", INI文件路径)
        If Rvalue <> "" Then
            Try
                IO.File.Delete(Rvalue)
                WriteINI("检查更新", "旧版文件", "", INI文件路径)
            Catch ex As Exception

            End Try
        End If
        If 设置页.快捷方式.Checked Then 创建快捷方式.PerformClick()
        Rvalue = GetINI("启动坐标", "LEFT", "", INI文件路径)
        If Rvalue <> "" Then
            ' The saved coordinates are converted implicitly to integers. A saved position with
            ' either coordinate negative is replaced by the screen center.
            Dim Rleft As Integer = Rvalue
            Dim Rtop As Integer = GetINI("启动坐标", "TOP", "", INI文件路径)
            Me.Left = Rleft
            Me.Top = Rtop
            If Me.Left < 0 OrElse Me.Top < 0 Then
                ' Centering example: a screen 1080 high and a form 300 high give Top = (1080 −
                ' 300) / 2 = 390.
                Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
                Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
            End If
        Else
            Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
            Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
        End If
        ' With debug mode off, startup presses the shape-adjust, reset and red-color buttons, so
        ' the panel opens in its normal layout with red colors applied.
        If Me.调试模式.Checked = False Then
            Me.面板形状调整BUTUON.PerformClick()
            Me.重记.PerformClick()
            Me.红色ToolStripMenuItem.PerformClick()
        End If
        ' VIP(0) is filled by 加载配置 from the INI activation code. A code exactly 8 characters long
        ' opens the activation page with its RACT timer running.
        If Len(VIP(0)) = 8 Then
            会员购买激活页.Show()
            会员购买激活页.RACT.Enabled = True
        End If
        设置页.Show()
        If 设置页.自动跟踪游戏窗口.Checked Then 自动跟踪.Enabled = True
        If 设置页.自动更换面板颜色免费.Checked Then 自动换色免费.Enabled = True
        If 设置页.打开小贴士.Checked Then
            小贴士页.Show()
            小贴士页.Timer1.Enabled = True
        End If
        If 设置页.显示玩家信息.Checked Then
            游戏信息页.Show()
            游戏信息页.查找窗口.Enabled = True
        End If
        If 设置页.游戏开始时自动标记.Checked Then 进程监控页.自动标记窗口查找分类.Enabled = True
        If 设置页.自动更换面板颜色.Checked Then 进程监控页.自动换色.Enabled = True
        If 设置页.关闭游戏后自动重记.Checked Then 关闭游戏重记.Enabled = True
        ' 首次运行 is checked by 加载配置 when it has to create the settings folder or the INI file.
        If 首次运行.Checked = True Then
            引导页.Show()
            引导页.Left = Me.Left + Me.Width + 10
            引导页.Top = Me.Top
        End If
        检查更新页.Label1.Text = "当前版本：" & 版本日期.Text
        If 检查更新页.CheckBox1.Checked Then
            检查更新页.Show()
            检查更新页.自动更新.Enabled = True
        End If
        If 设置页.导航文字模式.Checked Then
            ' The navigation style is written back on every start, so the INI always mirrors the
            ' checkbox. The matching bar is also brought to the front on both this form and 工具栏页.
            WriteINI("个性装扮", "导航样式", "1", INI文件路径)
            Me.T导航BGM.BringToFront()
            工具栏页.T导航BGM.BringToFront()
        Else
            WriteINI("个性装扮", "导航样式", "0", INI文件路径)
            Me.导航BGM.BringToFront()
            工具栏页.导航BGM.BringToFront()
        End If
        托盘.Visible = True
        菜单页.Show()
        进程监控页.Show()
        弹出提示("", 5000)
        设置页.Hide()
        设置页.ShowInTaskbar = True
        会员购买激活页.ShowInTaskbar = True
        检查更新页.ShowInTaskbar = True
    End Sub

    Private Sub 自动跟踪_Tick(sender As Object, e As EventArgs) Handles 自动跟踪.Tick
        ' The game window is looked up by its exact title on every tick. 0 means it was not found.
        Dim 游戏窗口 As Integer = FindWindow(vbNullString, "四国军棋角色版")
        ' Either collapse switch at "0" pauses tracking completely, leaving the panel where it is.
        If 工具栏页.G开关.Tag = "0" Or 开关.Tag = "0" Then Exit Sub
        ' When found, the panel snaps to an offset from the window's top-left corner. Tag "T" or
        ' "F" remembers the last state, so the tip or balloon appears once per change rather than
        ' on every tick.
        If 游戏窗口 <> 0 Then
            Dim lpRect As RECT
            GetWindowRect(游戏窗口, lpRect)
            If Me.Visible = False Then Me.Visible = True
            工具栏页.G开关.Image = 图片资源页.展开状态图标.Image
            工具栏页.G开关.Tag = "1"
            ' Offsets depend on the two layout settings. Example: toolbar mode with the extended
            ' panel gives Top = window top + 68 and Left = window left. Without the extended panel
            ' it gives +80 and +15.
            If 设置页.工具栏模式.Checked Then
                If 设置页.开启扩展面板.Checked Then
                    Me.Top = lpRect.Top + 68
                    Me.Left = lpRect.Left + 0
                Else
                    Me.Top = lpRect.Top + 80
                    Me.Left = lpRect.Left + 15
                End If
            Else
                If 设置页.开启扩展面板.Checked Then
                    Me.Top = lpRect.Top + 35
                    Me.Left = lpRect.Left + 0
                Else
                    Me.Top = lpRect.Top + 60
                    Me.Left = lpRect.Left + 15
                End If
            End If
            If 自动跟踪.Tag = "T" Then Exit Sub
            弹出提示("", 3000)
            自动跟踪.Tag = "T"
        Else
            ' With 游戏未运行时隐藏面板 on, the panel is hidden on every tick while the game is absent, not
            ' just on the change.
            If 设置页.游戏未运行时隐藏面板.Checked Then
                Me.Visible = False
            End If
            If 自动跟踪.Tag = "F" Then Exit Sub
            If 设置页.游戏未运行时隐藏面板.Checked Then
                托盘.BalloonTipText = "未发现游戏，记棋器已隐藏至任务栏！"
                托盘.ShowBalloonTip(500)
            Else
                弹出提示("", 3000)
            End If
            自动跟踪.Tag = "F"
        End If
    End Sub

    ''' <summary>
    ''' Every mark cell and extended piece opens 标记面板页 at the cursor. It records the clicked control
    ''' in 标记选中的棋子 and sets the caller type to 1 first.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox48.Click, PictureBox47.Click, PictureBox46.Click, PictureBox45.Click, PictureBox44.Click, PictureBox43.Click, PictureBox42.Click, PictureBox41.Click, PictureBox40.Click, PictureBox39.Click, PictureBox38.Click, PictureBox37.Click, PictureBox36.Click, PictureBox35.Click, PictureBox34.Click, PictureBox33.Click, PictureBox32.Click, PictureBox31.Click, PictureBox30.Click, PictureBox29.Click, PictureBox28.Click, PictureBox27.Click, PictureBox26.Click, PictureBox25.Click, PictureBox24.Click, PictureBox23.Click, PictureBox22.Click, PictureBox21.Click, PictureBox20.Click, PictureBox19.Click, PictureBox18.Click, PictureBox17.Click, PictureBox16.Click, PictureBox15.Click, PictureBox14.Click, PictureBox13.Click, PictureBox12.Click, PictureBox11.Click, PictureBox10.Click, PictureBox9.Click, PictureBox8.Click, PictureBox7.Click, PictureBox6.Click, PictureBox5.Click, PictureBox4.Click, PictureBox3.Click, PictureBox2.Click, PictureBox1.Click, 扩展棋子12.Click, 扩展棋子11.Click, 扩展棋子10.Click, 扩展棋子9.Click, 扩展棋子8.Click, 扩展棋子7.Click, 扩展棋子6.Click, 扩展棋子5.Click, 扩展棋子4.Click, 扩展棋子3.Click, 扩展棋子2.Click, 扩展棋子1.Click, 扩展棋子22.Click, 扩展棋子21.Click, 扩展棋子20.Click, 扩展棋子19.Click, 扩展棋子18.Click, 扩展棋子17.Click, 扩展棋子13.Click, 扩展棋子16.Click, 扩展棋子15.Click, 扩展棋子14.Click
        调用标记面板页的类型 = 1
        标记面板页.Show()
        标记面板页.Top = MousePosition.Y '移动标记面板
        标记面板页.Left = MousePosition.X
        标记选中的棋子 = sender
    End Sub

    Private Sub 焦点_Click(sender As Object, e As EventArgs) Handles 焦点.Click

    End Sub

    Private Sub VIPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VIPToolStripMenuItem.Click
        设置页.Show()
    End Sub

    Private Sub 红色ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 红色ToolStripMenuItem.Click,
绿色ToolStripMenuItem.Click, 蓝色ToolStripMenuItem.Click, 紫色ToolStripMenuItem.Click
        ' The item's Tag (1–4) and the 逆时针 setting pick the 明记 color pair. Example: Tag 3 with 逆时针
        ' off gives case 4, so 明记生色 is red and 明记熟色 is green. Turning 逆时针 on swaps the pair.
        Dim 逆时针真假 As Integer = 0
        当前换色颜色 = sender.TAG '用于判断当前是明记还是暗记
        Select Case sender.TAG
            Case 1
                If 设置页.逆时针.Checked Then
                    逆时针真假 = 1
                Else
                    逆时针真假 = 2
                End If
            Case 2
                If 设置页.逆时针.Checked Then
                    逆时针真假 = 2
                Else
                    逆时针真假 = 1
                End If
            Case 3
                If 设置页.逆时针.Checked Then
                    逆时针真假 = 3
                Else
                    逆时针真假 = 4
                End If
            Case 4
                If 设置页.逆时针.Checked Then
                    逆时针真假 = 4
                Else
                    逆时针真假 = 3
                End If
        End Select
        Dim 明记生色 As PictureBox = Nothing
        Dim 明记熟色 As PictureBox = Nothing
        Dim 暗记生色 As PictureBox = Nothing
        Dim 暗记熟色 As PictureBox = Nothing
        Select Case 逆时针真假
            Case 1
                明记生色 = 图片资源页.蓝色棋子
                明记熟色 = 图片资源页.紫色棋子
            Case 2
                明记生色 = 图片资源页.紫色棋子
                明记熟色 = 图片资源页.蓝色棋子
            Case 3
                明记生色 = 图片资源页.绿色棋子
                明记熟色 = 图片资源页.红色棋子
            Case 4
                明记生色 = 图片资源页.红色棋子
                明记熟色 = 图片资源页.绿色棋子
        End Select
        ' In 四暗 mode each Tag maps both 暗记 colors to one single color. Otherwise the 暗记 colors
        ' repeat the 明记 pair.
        Select Case sender.TAG
            Case 1
                If 设置页.四暗.Checked Then
                    暗记生色 = 图片资源页.绿色棋子
                    暗记熟色 = 图片资源页.绿色棋子
                Else
                    暗记生色 = 明记生色
                    暗记熟色 = 明记熟色
                End If
            Case 2
                If 设置页.四暗.Checked Then
                    暗记生色 = 图片资源页.红色棋子
                    暗记熟色 = 图片资源页.红色棋子
                Else
                    暗记生色 = 明记生色
                    暗记熟色 = 明记熟色
                End If
            Case 3
                If 设置页.四暗.Checked Then
                    暗记生色 = 图片资源页.紫色棋子
                    暗记熟色 = 图片资源页.紫色棋子
                Else
                    暗记生色 = 明记生色
                    暗记熟色 = 明记熟色
                End If
            Case 4
                If 设置页.四暗.Checked Then
                    暗记生色 = 图片资源页.蓝色棋子
                    暗记熟色 = 图片资源页.蓝色棋子
                Else
                    暗记生色 = 明记生色
                    暗记熟色 = 明记熟色
                End If
        End Select
        ' Indices 1–20 of 暗记棋子 and 1–16 of 明记棋子 take the 暗记 colors, and the higher indices take
        ' the 明记 colors. The loops reach index 70 and index 48 respectively.
        For i As Integer = 1 To 10
            暗记棋子(i).BackgroundImage = 暗记生色.Image
        Next
        For i As Integer = 11 To 20
            暗记棋子(i).BackgroundImage = 暗记熟色.Image
        Next
        For i As Integer = 21 To 45
            暗记棋子(i).BackgroundImage = 明记生色.Image
        Next
        For i As Integer = 46 To 70
            暗记棋子(i).BackgroundImage = 明记熟色.Image
        Next
        For i As Integer = 1 To 8
            明记棋子(i).BackgroundImage = 暗记生色.Image
        Next
        For i As Integer = 9 To 16
            明记棋子(i).BackgroundImage = 暗记熟色.Image
        Next
        For i As Integer = 17 To 32
            明记棋子(i).BackgroundImage = 明记生色.Image
        Next
        For i As Integer = 33 To 48
            明记棋子(i).BackgroundImage = 明记熟色.Image
        Next
    End Sub

    Private Sub 颜色_Click(sender As Object, e As EventArgs) Handles 颜色.Click, T颜色.Click
        颜色选择.Show()
        颜色选择.Left = MousePosition.X
        颜色选择.Top = MousePosition.Y
    End Sub

    Private Sub 设置M_Click(sender As Object, e As EventArgs) Handles 设置M.Click
        设置页.Visible = True
        设置页.Top = (My.Computer.Screen.Bounds.Height - 设置页.Height) / 2
        设置页.Left = (My.Computer.Screen.Bounds.Width - 设置页.Width) / 2
    End Sub


    Private Sub 开关_Click(sender As Object, e As EventArgs) Handles 开关.Click, T开关.Click
        提示倒计时.Enabled = False
        ' Tag "1" means expanded. Collapsing leaves only the navigation bar plus 2 px above and
        ' below it. Expanding restores the height stored in 面板形状调整BUTUON.Tag.
        If 开关.Tag = "1" Then
            开关.Image = 图片资源页.收起状态图标.Image
            T开关.Text = "展开"
            开关.Tag = "0"
            Me.Height = 2 + 导航BGM.Height + 2
        Else
            开关.Image = 图片资源页.展开状态图标.Image
            T开关.Text = "收起"
            开关.Tag = "1"
            Me.Height = 面板形状调整BUTUON.Tag
        End If
    End Sub

    Private Sub 释放内存_Tick(sender As Object, e As EventArgs) Handles 释放内存.Tick
        '释放当前进程工作集
        Process.GetCurrentProcess.MaxWorkingSet = 20 * 1024 * 1024
    End Sub

    Private Sub 自动换色免费_Tick(sender As Object, e As EventArgs) Handles 自动换色免费.Tick
        ' When 自动更换面板颜色 is checked, this free variant unchecks itself and stops its own timer.
        If 设置页.自动更换面板颜色.Checked Then
            设置页.自动更换面板颜色免费.Checked = False
            自动换色免费.Enabled = False
        End If
        Dim R窗体句柄 As Integer
        R窗体句柄 = FindWindow(vbNullString, "四国军棋角色版")
        If R窗体句柄 <> 0 Then
            ' Tag "0" means no color has been detected for the current game window. It returns to
            ' "0" only when the window disappears.
            If 自动换色免费.Tag = "0" Then
                Try
                    ' Alt+Print Screen captures the active window, so the capture is attempted
                    ' only while the game window is in the foreground.
                    If GetForegroundWindow() = R窗体句柄 Then '如果游戏窗口处在激活态
                        ' Clearing first means an empty clipboard after the wait yields Nothing,
                        ' not an old picture. The cast or GetPixel then throws, the Catch swallows
                        ' it, and Tag stays "0" so the next tick retries.
                        Clipboard.Clear()
                        自动换色截图.Image = Nothing
                        SendKeys.Send("%{PRTSC}") '发送自定义热键 用于截取窗体
                        Delay(500)
                        自动换色截图.Image = Clipboard.GetImage
                        ' A capture smaller than 421×705 pixels makes GetPixel throw, and that
                        ' case is retried the same way.
                        Dim Color As Color = CType(自动换色截图.Image, Bitmap).GetPixel(420, 704) '取坐标(420，704)的色素
                        Select Case Color.R '取色素中红色通道的值
                            Case 216
                                '红色
                                红色ToolStripMenuItem.PerformClick()
                            Case 40
                                '蓝色
                                蓝色ToolStripMenuItem.PerformClick()
                            Case 112
                                '绿色
                                绿色ToolStripMenuItem.PerformClick()
                            Case 144
                                '紫色
                                紫色ToolStripMenuItem.PerformClick()
                        End Select
                        自动换色免费.Tag = "1"
                    End If
                Catch
                End Try
            End If
        Else
            自动换色免费.Tag = "0"
        End If
    End Sub

End Class
