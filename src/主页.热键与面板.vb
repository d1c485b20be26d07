Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    Friend WithEvents 颜色 As System.Windows.Forms.Button
    Friend WithEvents 标记 As System.Windows.Forms.Button
    Friend WithEvents 提示框 As System.Windows.Forms.FlowLayoutPanel

    ''' <summary>
    ''' Set by the buttons' MouseDown handler and read by their MouseMove handler to decide whether
    ''' the pointer has moved far enough to start a drag.
    ''' </summary>
    Private MouseDownPos As Point
#Region "快捷键"
    ''' <summary>
    ''' Each checkbox on 设置页 registers or unregisters its hotkeys on this window's handle. The ids 0
    ''' to 7 are the same ones WndProc dispatches and FormClosing releases. Modifier 2 is Ctrl and 0
    ''' is none. Ctrl+R is id 0, Ctrl+1 to Ctrl+4 are ids 4 to 7, and F1, F2 and F3 are ids 1, 2 and
    ''' 3.
    ''' </summary>
    Private Sub 注册热键_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注册热键.Click
        If 设置页.热键重记.Checked = True Then
            RegisterHotKey(Me.Handle, 0, 2, Keys.R)
        Else
            UnRegisterHotKey(Me.Handle, 0)
        End If

        If 设置页.热键换色.Checked = True Then
            RegisterHotKey(Me.Handle, 4, 2, Keys.D1)
            RegisterHotKey(Me.Handle, 5, 2, Keys.D2)
            RegisterHotKey(Me.Handle, 6, 2, Keys.D3)
            RegisterHotKey(Me.Handle, 7, 2, Keys.D4)
        Else
            UnRegisterHotKey(Me.Handle, 4)
            UnRegisterHotKey(Me.Handle, 5)
            UnRegisterHotKey(Me.Handle, 6)
            UnRegisterHotKey(Me.Handle, 7)
        End If

        If 设置页.热键标记全部.Checked = True Then
            RegisterHotKey(Me.Handle, 1, 0, Keys.F1)
        Else
            UnRegisterHotKey(Me.Handle, 1)
        End If

        If 设置页.热键标记上下家.Checked = True Then
            RegisterHotKey(Me.Handle, 2, 0, Keys.F2)
        Else
            UnRegisterHotKey(Me.Handle, 2)
        End If


        If 设置页.热键标记对家.Checked = True Then
            RegisterHotKey(Me.Handle, 3, 0, Keys.F3)
            UnRegisterHotKey(Me.Handle, 3)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Sequential layout keeps the fields in the Left, Top, Right, Bottom order of the Win32 RECT
    ''' structure.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure
    Private Declare Function GetWindowRect Lib "user32" (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer
    ''' <summary>
    ''' A WM_HOTKEY message carries the registered hotkey id in WParam, and the matching button or
    ''' menu item is clicked in code. Every message, hotkey or not, still goes on to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Const WM_HOTKEY As Int32 = &H312


        If (m.Msg = WM_HOTKEY) Then
            Select Case m.WParam.ToInt32()
                Case 0 : 重记.PerformClick()
                Case 1 : 标记.PerformClick()
                Case 4 : 红色ToolStripMenuItem.PerformClick() ''热键 ctrl+1 换花色
                Case 5 : 绿色ToolStripMenuItem.PerformClick()  ''热键 ctrl+2
                Case 6 : 蓝色ToolStripMenuItem.PerformClick()  ''热键 ctrl+3
                Case 7 : 紫色ToolStripMenuItem.PerformClick()  ''热键 ctrl+4
            End Select
        End If
        MyBase.WndProc(m)
    End Sub
#End Region
    ''' <summary>
    ''' Acts as a one-shot timer: it restores the height saved in 面板形状调整BUTUON.Tag, which hides the
    ''' hint area below the panels, then disables itself.
    ''' </summary>
    Private Sub 提示倒计时_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提示倒计时.Tick
        Me.Height = 面板形状调整BUTUON.Tag
        提示倒计时.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the menu form with its top-left corner at the cursor.
    ''' </summary>
    Private Sub 更多_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更多.Click, T更多.Click
        菜单页.Show()
        菜单页.BringToFront()
        菜单页.Left = MousePosition.X
        菜单页.Top = Control.MousePosition.Y
    End Sub
    ''' <summary>
    ''' Rebuilds the whole layout. It first parks the hint panel off the left edge and marks both
    ''' the main and toolbar switch as expanded ("1", expanded icon, "收起"). It then picks one of
    ''' four arrangements from the toolbar-mode and extension-panel settings. It ends by saving the
    ''' resulting height for later restores.
    ''' </summary>
    Private Sub 面板形状调整BUTUON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 面板形状调整BUTUON.Click
        提示框.Left = 0 - 提示框.Width
        提示倒计时.Enabled = False
        开关.Tag = "1"
        开关.Image = 图片资源页.展开状态图标.Image
        T开关.Text = "收起"

        工具栏页.G开关.Tag = "1"
        工具栏页.G开关.Image = 图片资源页.展开状态图标.Image
        工具栏页.T开关.Text = "收起"


        ' Without toolbar mode, the navigation bar stays at the top (Top 2) and the note panels
        ' start below it at 47.
        If 设置页.工具栏模式.Checked = False Then
            工具栏页.Hide()
            导航BGM.Top = 2
            If 设置页.开启扩展面板.Checked = True Then
                扩展面板.Visible = True
                扩展面板.Top = 47
                暗记面板.Left = 30
                暗记面板.Top = 扩展面板.Top
                明记面板.Left = 暗记面板.Left
                明记面板.Top = 扩展面板.Top
                导航BGM.Left = 25
                ' With the extension panel, the form takes the panel's width and stops at its
                ' bottom edge, so the hint panel placed just below is clipped until the height
                ' changes.
                Me.Height = 扩展面板.Bottom
                Me.Width = 扩展面板.Width
                提示框.Top = 扩展面板.Bottom + 2

            Else
                扩展面板.Visible = False
                扩展面板.Top = 47
                暗记面板.Left = 5
                暗记面板.Top = 扩展面板.Top
                明记面板.Left = 暗记面板.Left
                明记面板.Top = 扩展面板.Top
                导航BGM.Left = 0
                ' The form size comes from the dark-note panel. For example, Bottom 200 and Right
                ' 300 give a height of 202 and a width of 303.
                Me.Height = 暗记面板.Bottom + 2
                Me.Width = 暗记面板.Right + 3
                提示框.Top = 暗记面板.Bottom + 2

            End If

        Else
            工具栏页.Show()
            导航BGM.Top = -导航BGM.Height

            If 设置页.开启扩展面板.Checked = True Then
                扩展面板.Visible = True
                扩展面板.Top = 2
                暗记面板.Left = 30
                暗记面板.Top = 扩展面板.Top
                明记面板.Left = 暗记面板.Left
                明记面板.Top = 扩展面板.Top
                导航BGM.Left = 26
                Me.Height = 扩展面板.Bottom
                Me.Width = 扩展面板.Width
                提示框.Top = 扩展面板.Bottom + 2

            Else
                扩展面板.Visible = False
                暗记面板.Left = 5
                暗记面板.Top = 2
                明记面板.Left = 暗记面板.Left
                明记面板.Top = 暗记面板.Top
                导航BGM.Left = 2
                Me.Height = 暗记面板.Bottom + 2
                Me.Width = 暗记面板.Right + 3
                提示框.Top = 暗记面板.Bottom + 2

            End If


        End If
        ' T导航BGM always mirrors the position of 导航BGM. The height stored in the Tag is what the
        ' timer and the drag handlers restore.
        T导航BGM.Location = 导航BGM.Location
        面板形状调整BUTUON.Tag = Me.Height
    End Sub
    ''' <summary>
    ''' Every form takes its icons from the same controls on 图片资源页, so changing an image there
    ''' changes it everywhere this runs.
    ''' </summary>
    Private Sub 加载图片_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 加载图片.Click
        重记.Image = 图片资源页.重记图标.Image
        颜色.Image = 图片资源页.换色图标.Image
        标记.Image = 图片资源页.标记图标.Image
        开关.Image = 图片资源页.展开状态图标.Image
        更多.Image = 图片资源页.更多图标.Image

        工具栏页.G重记.Image = 图片资源页.重记图标.Image
        工具栏页.G颜色.Image = 图片资源页.换色图标.Image
        工具栏页.G标记.Image = 图片资源页.标记图标.Image
        工具栏页.G开关.Image = 图片资源页.展开状态图标.Image
        工具栏页.G更多.Image = 图片资源页.更多图标.Image

        会员购买激活页.Label22.Image = 图片资源页.会员用户图标.Image

        菜单页.用户级别图标.Image = 图片资源页.普通用户图标.Image
        设置页.用户级别图标.Image = 图片资源页.普通用户图标.Image
        布局编辑页.BGM标题.Image = 图片资源页.标记图标.Image
        复盘管理页.BGM标题.Image = 图片资源页.标记图标.Image
        菜单页.LOGO.Image = 图片资源页.标记图标.Image
        面板功能介绍页.LOGO.Image = 图片资源页.标记图标.Image
        设置页.标题Tile.Image = 图片资源页.标记图标.Image
        引导页.标题Tile.Image = 图片资源页.标记图标.Image

    End Sub
    ''' <summary>
    ''' Dragging the background starts a native window move. ReleaseCapture frees the mouse, and
    ''' WM_SYSCOMMAND (274) with SC_MOVE plus HTCAPTION (&amp;HF012) makes Windows treat the press
    ''' as a title-bar drag. When the switch Tag is "1", the saved height is restored afterwards.
    ''' </summary>
    Private Sub 主页_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, BGM.MouseDown, 扩展面板.MouseDown, 导航BGM.MouseDown
        ReleaseCapture()
        SendMessage(Me.Handle, 274, &HF012&, 0)
        If 开关.Tag = 1 Then
            Me.Height = 面板形状调整BUTUON.Tag
        End If
    End Sub
    ''' <summary>
    ''' Centers the settings form on the primary screen. The division results are rounded when they
    ''' are assigned to Left and Top.
    ''' </summary>
    Private Sub 设置ToolStripMenuItem_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 设置ToolStripMenuItem.MouseDown
        设置页.Show()
        设置页.Top = (My.Computer.Screen.Bounds.Height - 设置页.Height) / 2
        设置页.Left = (My.Computer.Screen.Bounds.Width - 设置页.Width) / 2
    End Sub

#Region "拖动窗口 _拖动_拖动"
    ''' <summary>
    ''' Buttons still get clicks while holding a button down and moving only a little starts a
    ''' window drag. For example, with a 4×4 double-click size, a 3-pixel move is ignored and a
    ''' 5-pixel move starts the drag.
    ''' </summary>
    Private Sub 重记_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 重记.MouseMove, 颜色.MouseMove, 标记.MouseMove, 开关.MouseMove, 更多.MouseMove, T重记.MouseMove, T颜色.MouseMove, T标记.MouseMove, T开关.MouseMove, T更多.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.None Then
            Dim x As Integer = e.X - MouseDownPos.X
            Dim y As Integer = e.Y - MouseDownPos.Y

            If Math.Abs(x) < SystemInformation.DoubleClickSize.Width AndAlso Math.Abs(y) < SystemInformation.DoubleClickSize.Height Then Return
            ReleaseCapture()
            SendMessage(Me.Handle, 274, &HF012&, 0)
            If 开关.Tag = 1 Then
                Me.Height = 面板形状调整BUTUON.Tag
            End If
        End If
    End Sub
    ''' <summary>
    ''' Records where the press happened for the drag test. A right-click on any of these buttons
    ''' opens the menu at the cursor.
    ''' </summary>
    Private Sub 重记_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 重记.MouseDown, 颜色.MouseDown, 标记.MouseDown, 开关.MouseDown, 更多.MouseDown, T重记.MouseDown, T颜色.MouseDown, T标记.MouseDown, T开关.MouseDown, T更多.MouseDown, 设置M.MouseDown
        MouseDownPos = e.Location

        If e.Button = MouseButtons.Right Then
            菜单页.Show()
            菜单页.BringToFront()
            菜单页.Left = MousePosition.X
            菜单页.Top = Control.MousePosition.Y
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Minimizing or maximizing is undone at once. If the size grows past 388 in either direction,
    ''' for example to a width of 400, the layout is rebuilt, which shrinks the form back to its
    ''' panel-based size.
    ''' </summary>
    Private Sub 主页_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.WindowState = FormWindowState.Normal
        If Me.Width > 388 Or Me.Height > 388 Then
            面板形状调整BUTUON.PerformClick()
        End If
    End Sub
    Private Sub 主页_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A form tagged "JQL" closes without saving its position or releasing hotkeys.
        If Me.Tag = "JQL" Then
            Return
        End If

        ' Negative coordinates are stored as 0. For example, Left -15 is saved as "0", so the next
        ' start places the window at the screen edge.
        If Me.Left > 0 Then
            WriteINI("启动坐标", "LEFT", Me.Left, INI文件路径)
        Else
            WriteINI("启动坐标", "LEFT", "0", INI文件路径)
        End If
        If Me.Top > 0 Then
            WriteINI("启动坐标", "TOP", Me.Top, INI文件路径)
        Else
            WriteINI("启动坐标", "TOP", "0", INI文件路径)
        End If

        ' Stores whether the panels are expanded ("1") so the next start can restore that state.
        WriteINI("启动", "展开收起", 开关.Tag, INI文件路径)
        ' Any error while releasing the eight hotkeys is swallowed so it cannot block closing.
        Try
            UnRegisterHotKey(Me.Handle, 0)
            UnRegisterHotKey(Me.Handle, 1)
            UnRegisterHotKey(Me.Handle, 2)
            UnRegisterHotKey(Me.Handle, 3)
            UnRegisterHotKey(Me.Handle, 4)
            UnRegisterHotKey(Me.Handle, 5)
            UnRegisterHotKey(Me.Handle, 6)
            UnRegisterHotKey(Me.Handle, 7)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens the menu with its bottom-right corner at the cursor.
    ''' </summary>
    Private Sub 托盘_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 托盘.MouseDown
        菜单页.Show()
        菜单页.BringToFront()
        菜单页.Left = MousePosition.X - 菜单页.Width
        菜单页.Top = Control.MousePosition.Y - 菜单页.Height
    End Sub
    ''' <summary>
    ''' Whenever one of these buttons receives focus, the focus is handed straight to 焦点.
    ''' </summary>
    Private Sub 重记_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重记.GotFocus, 颜色.GotFocus, 标记.GotFocus, 开关.GotFocus, 更多.GotFocus, 设置M.GotFocus, T重记.GotFocus, T颜色.GotFocus, T标记.GotFocus, T开关.GotFocus, T更多.GotFocus
        焦点.Focus()
    End Sub
    ''''﹣﹣﹣﹣﹣_______﹣﹣____________主页_鼠标移入退出﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣﹣
    Private Sub 主页_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs the marking arrays' setup first, then the main page's arrays.
    ''' </summary>
    Private Sub 定义数组_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 定义数组.Click
        标记功能数组定义()
        主页定义数组()
    End Sub
    ''' <summary>
    ''' Does nothing unless the reversed activation code equals the tag on 设置页.ACT. It polls for the
    ''' game window by its title. Seeing the window sets the Tag to "N". Once the window is gone
    ''' while the Tag is "N", it clicks 重记 and sets the Tag to "Y", so the reset fires once each
    ''' time the game closes.
    ''' </summary>
    Private Sub 关闭游戏重记_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关闭游戏重记.Tick
        Dim Res As Integer
        Dim B As String = 会员购买激活页.激活码.Text
        Dim A As String = 设置页.ACT.Tag
        If StrReverse(B) <> A Then Exit Sub
        Res = FindWindow(Nothing, "四国军棋角色版")
        If Res <> 0 Then
            sender.tag = "N"
        Else
            If sender.Tag = "N" Then
                重记.PerformClick()
                sender.Tag = "Y"
            End If
        End If
    End Sub
    Private Sub 自适应背景调整_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub 主页_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Me.Cursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' Hides the form when it is tagged "JQL". Once the form is invisible for any reason, the timer
    ''' stops itself.
    ''' </summary>
    Private Sub 启动参数_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer启动参数.Tick
        If Me.Tag = "JQL" Then
            Me.Hide()
        End If
        If Me.Visible = False Then
            sender.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Shortcuts are made through the WScript.Shell COM object on the user's desktop. All of them
    ''' point to this executable. The editor and replay shortcuts pass a mode name as their
    ''' argument, while the main one passes none. Any COM or file error is swallowed.
    ''' </summary>
    Private Sub 创建快捷方式_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 创建快捷方式.Click
        Try
            Dim WSH As Object = CreateObject("WScript.Shell")
            Dim DesktopPath As String = WSH.SpecialFolders("Desktop")
            Dim ShortcutApp As Object
            ShortcutApp = WSH.CreateShortcut(DesktopPath & "\四国军棋记棋器.lnk")


            ' The main shortcut object is always created, but it is only written to disk when the
            ' first checkbox is ticked.
            If 设置页.快捷方式1.Checked = True Then
                With ShortcutApp
                    .Arguments = ""
                    .Description = ""
                    .TargetPath = Application.ExecutablePath
                    .WindowStyle = 5
                    .WorkingDirectory = Application.StartupPath
                    .Save()
                End With

            End If

            If 设置页.快捷方式2.Checked = True Then
                ShortcutApp = WSH.CreateShortcut(DesktopPath & "\布局编辑器.lnk")
                With ShortcutApp
                    .Arguments = "布局编辑器"
                    .Description = "布局编辑器"
                    .TargetPath = Application.ExecutablePath
                    .WindowStyle = 5
                    .WorkingDirectory = Application.StartupPath
                    .Save()
                End With
            End If

            If 设置页.快捷方式3.Checked = True Then
                ShortcutApp = WSH.CreateShortcut(DesktopPath & "\复盘管理器.lnk")
                With ShortcutApp
                    .Arguments = "复盘管理器"
                    .Description = "复盘管理器"
                    .TargetPath = Application.ExecutablePath
                    .WindowStyle = 5
                    .WorkingDirectory = Application.StartupPath
                    .Save()
                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 获取QQ游戏目录_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 获取QQ游戏目录.Click


        ' The game config path is cached in Info.ini under the app's INI folder.
        Dim 信息文件 As String = INI文件夹路径 & "Info.ini"
        Dim Key As String = GetINI("QQ游戏", "游戏配置文件", "", 信息文件)
        If Key = "" OrElse Directory.Exists(Key) < 1 Then
            Try

                ' The path is read from the game client's registry value. The last two characters
                ' are cut off, the parent folder is taken, and QQGAME\junqiRPG\Info.ini is
                ' appended. Both the raw value and the derived path are then stored in Info.ini.
                ' If the key is missing, 游戏INI文件路径 is left unchanged.
                Dim RK As RegistryKey = Registry.CurrentUser
                Dim RK1 As RegistryKey = RK.OpenSubKey("software\tencent\qqgame\sys", True)
                If RK1 IsNot Nothing Then
                    Dim K As Object = RK1.GetValue("tempestrootdirectory")
                    RK1.Close()
                    设置页.QQ游戏目录.Text = K

                    Dim 配置文件 As String = 设置页.QQ游戏目录.Text
                    配置文件 = 配置文件.Substring(0, 配置文件.Length - 2)
                    Dim ParentFolder As String = Directory.GetParent(配置文件).ToString
                    ParentFolder += "\QQGAME\junqiRPG\Info.ini"
                    WriteINI("QQ游戏", "安装目录", 设置页.QQ游戏目录.Text, INI文件路径)
                    WriteINI("QQ游戏", "游戏配置文件", ParentFolder, 信息文件)
                    游戏INI文件路径 = ParentFolder
                End If

            Catch ex As Exception

            End Try
        Else
            游戏INI文件路径 = GetINI("QQ游戏", "游戏配置文件", "", 信息文件)
        End If


        ' The replay folder is the SavePath entry of the game's own INI. It is recorded in
        ' Info.ini even when empty.
        Dim 复盘目录 As String = GetINI("public", "SavePath", "", 游戏INI文件路径)
        WriteINI("QQ游戏", "复盘目录", 复盘目录, 信息文件)

        ' A trailing backslash is added when it is missing, so "abc" becomes "abc\". An empty path
        ' leaves the settings box unchanged but is still passed to the replay browser and the file
        ' watcher.
        If Not 复盘目录 = "" Then
            If Not 复盘目录.Substring(复盘目录.Length - 1, 1) = "\" Then
                复盘目录 += "\"
            End If
            设置页.复盘路径TextBox.Text = 复盘目录

        End If
        复盘管理页.TextBox快速浏览目录.Text = 复盘目录
        进程监控页.复盘监控.Path = 复盘目录
    End Sub

    ''' <summary>
    ''' Copies the new background into a Bitmap only to read its size. For example, a 400×200 image
    ''' is stretched because its width exceeds 360, while a 200×100 image is tiled. The same layout
    ''' is applied to the toolbar and two other forms, and the copy is disposed afterwards.
    ''' </summary>
    Private Sub 主页_BackgroundImageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.BackgroundImageChanged
        If Me.BackgroundImage Is Nothing Then Return
        Dim 棋盘 As New Bitmap(Me.BackgroundImage)
        If 棋盘.Width > 360 OrElse 棋盘.Height > 300 Then
            Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
            工具栏页.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
            布局编辑页.BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
            复盘管理页.BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Else
            Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
            工具栏页.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
            布局编辑页.BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
            复盘管理页.BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
        End If
        棋盘.Dispose()
    End Sub

End Class
