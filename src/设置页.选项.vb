Imports System.IO
Imports Microsoft.Win32
Partial Public Class 设置页
    Inherits System.Windows.Forms.Form


    Private Sub 自动更换面板颜色免费_Click(sender As Object, e As EventArgs) Handles 自动更换面板颜色免费.Click
        ' A CheckBox's Click event fires after Checked has already toggled, so sender.CHECKED here
        ' and in the other Click handlers is the new state the user asked for.
        If 自动更换面板颜色.Checked = True Then
            MsgBox("您已经开启会员版自动更换面板颜色！", MsgBoxStyle.Information, "提示！")
            ' Turning the free option on while the VIP option is on is refused: the box is set
            ' back unchecked and nothing is written.
            sender.CHECKED = False
        Else
            ' Saves "1" or "0" under 常规/自动换色 and turns the main form's 自动换色免费 component on or off
            ' to match.
            If sender.CHECKED = True Then
                WriteINI("常规", "自动换色", "1", INI文件路径)
                My.Forms.主页.自动换色免费.Enabled = True
            Else
                WriteINI("常规", "自动换色", "0", INI文件路径)
                My.Forms.主页.自动换色免费.Enabled = False
            End If
        End If
    End Sub

    Private Sub 自定义色调_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 自定义色调.LinkClicked

        ' The dialog's result is applied only on OK; Cancel leaves every form and the settings
        ' file as they were.
        If 选择颜色.ShowDialog() = DialogResult.OK Then
            My.Forms.主页.BackColor = 选择颜色.Color
            ' Each background image is cleared because it would otherwise cover the new BackColor.
            My.Forms.主页.BackgroundImage = Nothing
            My.Forms.工具栏页.BackColor = 选择颜色.Color
            My.Forms.工具栏页.BackgroundImage = Nothing
            My.Forms.布局编辑页.BGM.BackgroundImage = Nothing
            My.Forms.布局编辑页.BGM.BackColor = 选择颜色.Color
            My.Forms.复盘管理页.BGM.BackgroundImage = Nothing
            My.Forms.复盘管理页.BGM.BackColor = 选择颜色.Color
            ' The colour is stored as a signed ARGB integer, and 自定义类型 "2" records that a custom
            ' colour rather than another style is active.
            WriteINI("个性装扮", "自定义色调", 选择颜色.Color.ToArgb, INI文件路径)
            WriteINI("个性装扮", "自定义类型", "2", INI文件路径)
        End If
    End Sub

    Private Sub 设置页_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        ' Maximizing is undone at once, and a window grown past 500 pixels in either direction
        ' snaps back to the size of BGM. For example, 520×300 becomes BGM.Size.
        If WindowState = FormWindowState.Maximized Then WindowState = FormWindowState.Normal
        ' Any resize clears the 首次打开 box.
        If 首次打开.Checked = True Then 首次打开.Checked = False
        If Me.Width > 500 Or Me.Height > 500 Then Me.Size = BGM.Size

    End Sub

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        Me.Hide()
    End Sub

    Private Sub 打开小贴士_Click(sender As Object, e As EventArgs) Handles 打开小贴士.Click

        If sender.CHECKED = False Then
            WriteINI("常规", "小贴士", "0", INI文件路径)
            My.Forms.小贴士页.Hide()
            My.Forms.小贴士页.Timer1.Enabled = False
        Else
            My.Forms.小贴士页.Show()
            My.Forms.小贴士页.Timer1.Enabled = True
            WriteINI("常规", "小贴士", "1", INI文件路径)
        End If
    End Sub

    Private Sub 工具栏模式_Click(sender As Object, e As EventArgs) Handles 工具栏模式.Click
        If sender.CHECKED = False Then
            WriteINI("常规", "工具栏模式", "0", INI文件路径)
        Else
            WriteINI("常规", "工具栏模式", "1", INI文件路径)
        End If
        My.Forms.主页.面板形状调整BUTUON.PerformClick()
        My.Forms.主页.Show()
    End Sub

    Private Sub 设置页_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Unless Tag has been set to "EXIT", closing is cancelled and the window is only hidden,
        ' so the My.Forms instance keeps its state for the next time it is shown.
        If Me.Tag <> "EXIT" Then
            e.Cancel = True
            Me.Hide()
        End If

    End Sub

    Private Sub 标题栏_MouseDown(sender As Object, e As MouseEventArgs) Handles 标题栏.MouseDown, 标题Tile.MouseDown
        ' Releases the mouse capture held by the pressed control, then sends a system-command
        ' message to this form's own window handle, so a press on the title areas is handed to
        ' Windows instead of being handled by the control.
        ReleaseCapture()
        SendMessage(Handle, &H112, &HF012, 0)
    End Sub

    Private Sub 默认棋子_Click(sender As Object, e As EventArgs) Handles 默认棋子.Click
        ' Piece style codes are 0 default, 1 wave, 2 diamond and 3 grid. Each handler copies the
        ' matching four icons into the shared 图片资源页 pictures and then runs the red menu item's
        ' Click handler with the new images already in place.
        WriteINI("个性装扮", "棋子类型", "0", INI文件路径)
        My.Forms.图片资源页.红色棋子.Image = My.Forms.图片资源页.红色棋子默认图标.Image
        My.Forms.图片资源页.绿色棋子.Image = My.Forms.图片资源页.绿色棋子默认图标.Image
        My.Forms.图片资源页.蓝色棋子.Image = My.Forms.图片资源页.蓝色棋子默认图标.Image
        My.Forms.图片资源页.紫色棋子.Image = My.Forms.图片资源页.紫色棋子默认图标.Image
        My.Forms.主页.红色ToolStripMenuItem.PerformClick()

    End Sub

    Private Sub 波纹棋子_Click(sender As Object, e As EventArgs) Handles 波纹棋子.Click
        WriteINI("个性装扮", "棋子类型", "1", INI文件路径)
        My.Forms.图片资源页.红色棋子.Image = My.Forms.图片资源页.红色棋子波浪图标.Image
        My.Forms.图片资源页.绿色棋子.Image = My.Forms.图片资源页.绿色棋子波浪图标.Image
        My.Forms.图片资源页.蓝色棋子.Image = My.Forms.图片资源页.蓝色棋子波浪图标.Image
        My.Forms.图片资源页.紫色棋子.Image = My.Forms.图片资源页.紫色棋子波浪图标.Image
        My.Forms.主页.红色ToolStripMenuItem.PerformClick()

    End Sub

    Private Sub 热键重记_MouseMove(sender As Object, e As MouseEventArgs) Handles 热键重记T.MouseMove, 热键换色T.MouseMove, 热键标记对家T.MouseMove, 热键标记全部T.MouseMove, 热键标记上下家T.MouseMove
        ' Hover highlight for the five hotkey rows; MouseLeave restores plain white.
        sender.BACKCOLOR = Color.FromArgb(239, 245, 250)
    End Sub

    Private Sub 热键重记_MouseLeave(sender As Object, e As EventArgs) Handles 热键重记T.MouseLeave, 热键换色T.MouseLeave, 热键标记对家T.MouseLeave, 热键标记全部T.MouseLeave, 热键标记上下家T.MouseLeave
        sender.BACKCOLOR = Color.FromArgb(255, 255, 255)
    End Sub

    Private Sub 开启扩展面板_CheckedChanged(sender As Object, e As EventArgs) Handles 开启扩展面板.CheckedChanged

    End Sub

    Private Sub 菱形棋子_Click(sender As Object, e As EventArgs) Handles 菱形棋子.Click
        WriteINI("个性装扮", "棋子类型", "2", INI文件路径)
        My.Forms.图片资源页.红色棋子.Image = My.Forms.图片资源页.红色棋子菱形图标.Image
        My.Forms.图片资源页.绿色棋子.Image = My.Forms.图片资源页.绿色棋子菱形图标.Image
        My.Forms.图片资源页.蓝色棋子.Image = My.Forms.图片资源页.蓝色棋子菱形图标.Image
        My.Forms.图片资源页.紫色棋子.Image = My.Forms.图片资源页.紫色棋子菱形图标.Image
        My.Forms.主页.红色ToolStripMenuItem.PerformClick()

    End Sub

    Private Sub 工具栏模式_CheckedChanged(sender As Object, e As EventArgs) Handles 工具栏模式.CheckedChanged

    End Sub

    Private Sub 开通会员_Click(sender As Object, e As EventArgs) Handles 开通会员.Click
        My.Forms.会员购买激活页.Show()
        ' The dialog is centred on the full screen bounds after it is shown. "/" gives a Double,
        ' which is rounded when assigned to Top: for a 1080-pixel screen and a 401-pixel form,
        ' (1080-401)/2 = 339.5, which rounds to even, so Top = 340.
        My.Forms.会员购买激活页.Top = (My.Computer.Screen.Bounds.Height - My.Forms.会员购买激活页.Height) / 2
        My.Forms.会员购买激活页.Left = (My.Computer.Screen.Bounds.Width - My.Forms.会员购买激活页.Width) / 2
        Me.Hide()
    End Sub

    Private Sub 设置功能_Click(sender As Object, e As EventArgs) Handles Button关于.Click, Button会员功能.Click, Button个性装扮.Click, Button常规.Click, Button热键.Click, Button游戏配置.Click, Button布局复盘.Click
        ' A white background marks the button that is already selected, so clicking it again does
        ' nothing.
        If CType(sender.BackColor, Color) = Color.FromArgb(255, 255, 255) Then Exit Sub
        ' The previous button gets the unselected grey colours back before the new button is
        ' painted white.
        If 前者 IsNot Nothing Then
            前者.BackColor = Color.FromArgb(232, 237, 240)
            前者.FlatAppearance.MouseOverBackColor = Color.FromArgb(225, 230, 235)
        End If
        前者 = sender
        sender.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 255)
        sender.BackColor = Color.FromArgb(255, 255, 255)
        ' The button's Tag chooses the page to bring forward, from 0 to 6. Any other Tag still
        ' highlights the button but leaves the visible page unchanged.
        Select Case sender.TAG
            Case 0
                FlowLayoutPanel常规.BringToFront()
            Case 1
                FlowLayoutPanel会员.BringToFront()
            Case 2
                FlowLayoutPanel个性装扮.BringToFront()
            Case 3
                Panel热键.BringToFront()
            Case 4
                Panel关于.BringToFront()
            Case 5
                FlowLayoutPanel游戏设置.BringToFront()
            Case 6
                FlowLayoutPanel布局复盘.BringToFront()
        End Select
    End Sub

    Private Sub 格子棋子_Click(sender As Object, e As EventArgs) Handles 格子棋子.Click
        WriteINI("个性装扮", "棋子类型", "3", INI文件路径)
        My.Forms.图片资源页.红色棋子.Image = My.Forms.图片资源页.红色棋子格子图标.Image
        My.Forms.图片资源页.绿色棋子.Image = My.Forms.图片资源页.绿色棋子格子图标.Image
        My.Forms.图片资源页.蓝色棋子.Image = My.Forms.图片资源页.蓝色棋子格子图标.Image
        My.Forms.图片资源页.紫色棋子.Image = My.Forms.图片资源页.紫色棋子格子图标.Image
        My.Forms.主页.红色ToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Button军衔恢复_Click(sender As Object, e As EventArgs) Handles Button军衔恢复.Click
        ' The game's install folder is read from this program's own settings file. The sub-path is
        ' joined on without a separator, so the stored folder must end with a backslash.
        Dim QQ游戏目录 = GetINI("QQ游戏", "安装目录", "", INI文件路径)
        If Directory.Exists(QQ游戏目录) Then
            Dim INI存放路径 = QQ游戏目录 & "MiniGames\junqiRPG\DanRank.ini"
            ' Writes keys "0" to "15" of the DanRank section, taking the text from the first 16
            ' items of 军衔默认值, and copies the same text into the matching 军衔等级文本 entries. Both must
            ' have at least 16 entries or the loop throws.
            For a = 0 To 15
                WriteINI("DanRank", a.ToString, 军衔默认值.Items(a), INI存放路径)
                军衔等级文本(a).Text = 军衔默认值.Items(a)
            Next
            MsgBox("军衔已恢复完成，重启游戏后生效！")
        Else
            MsgBox("配置错误！")
        End If
    End Sub

    Private Sub Button军衔保存修改_Click(sender As Object, e As EventArgs) Handles Button军衔保存修改.Click
        Dim QQ游戏目录 = GetINI("QQ游戏", "安装目录", "", INI文件路径)
        If Directory.Exists(QQ游戏目录) Then
            Dim INI存放路径 = QQ游戏目录 & "MiniGames\junqiRPG\DanRank.ini"
            ' Saves the 16 rank texts as they are now edited, using the same keys and file as the
            ' restore button.
            For a = 0 To 15
                WriteINI("DanRank", a.ToString, 军衔等级文本(a).Text, INI存放路径)
            Next
            MsgBox("军衔已修改完成，重启游戏后生效！")
        Else
            MsgBox("配置错误！")
        End If
    End Sub


    Private Sub 自定义导航栏文字颜色_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 自定义导航栏文字颜色.LinkClicked
        If 选择颜色.ShowDialog() = DialogResult.OK Then
            My.Forms.主页.T重记.ForeColor = 选择颜色.Color
            My.Forms.主页.T颜色.ForeColor = 选择颜色.Color
            My.Forms.主页.T标记.ForeColor = 选择颜色.Color
            My.Forms.主页.T开关.ForeColor = 选择颜色.Color
            My.Forms.主页.T更多.ForeColor = 选择颜色.Color
            My.Forms.工具栏页.T重记.ForeColor = 选择颜色.Color
            My.Forms.工具栏页.T颜色.ForeColor = 选择颜色.Color
            My.Forms.工具栏页.T标记.ForeColor = 选择颜色.Color
            My.Forms.工具栏页.T开关.ForeColor = 选择颜色.Color
            My.Forms.工具栏页.T更多.ForeColor = 选择颜色.Color
            ' Stored as an ARGB integer. The same colour goes to the five navigation labels on
            ' both the main form and the toolbar form so that the two stay alike.
            WriteINI("个性装扮", "导航字体颜色", 选择颜色.Color.ToArgb(), INI文件路径)
        End If
    End Sub

    Private Sub 开启扩展面板_Click(sender As Object, e As EventArgs) Handles 开启扩展面板.Click
        If 开启扩展面板.Checked = True Then
            WriteINI("常规", "扩展面板", "1", INI文件路径)
        Else
            WriteINI("常规", "扩展面板", "0", INI文件路径)
        End If
        ' PerformClick runs the main form's shape-adjust button handler synchronously, after the
        ' new value is already in the settings file.
        My.Forms.主页.面板形状调整BUTUON.PerformClick()

    End Sub

    ''' <summary>
    ''' Whenever one of these buttons gets focus, focus is moved straight on to 焦点.
    ''' </summary>
    Private Sub Button热键_GotFocus(sender As Object, e As EventArgs) Handles 开通会员.GotFocus, Button关于.GotFocus, Button个性装扮.GotFocus, Button会员功能.GotFocus, Button热键.GotFocus, Button常规.GotFocus
        焦点.Focus()
    End Sub

    Private Sub 标题最小化_Click(sender As Object, e As EventArgs) Handles 标题最小化.Click
        WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Thirty custom mark cells share this handler. Before the mark panel is shown at the mouse
    ''' pointer, shared variables record the calling mode (2) and the clicked cell, which tell the
    ''' panel what its choice applies to.
    ''' </summary>
    Private Sub 自定义标记范围_Click(sender As Object, e As EventArgs) Handles CustomBJ04.Click, CustomBJ05.Click, CustomBJ06.Click, CustomBJ07.Click, CustomBJ08.Click, CustomBJ09.Click, CustomBJ02.Click, CustomBJ03.Click, CustomBJ01.Click, CustomBJ14.Click, CustomBJ13.Click, CustomBJ12.Click, CustomBJ11.Click, CustomBJ10.Click, CustomBJ17.Click, CustomBJ16.Click, CustomBJ15.Click, CustomBJ20.Click, CustomBJ19.Click, CustomBJ18.Click, CustomBJ23.Click, CustomBJ22.Click, CustomBJ21.Click, CustomBJ30.Click, CustomBJ26.Click, CustomBJ25.Click, CustomBJ24.Click, CustomBJ29.Click, CustomBJ28.Click, CustomBJ27.Click
        调用标记面板页的类型 = 2
        My.Forms.标记面板页.Show()
        My.Forms.标记面板页.Top = MousePosition.Y
        My.Forms.标记面板页.Left = MousePosition.X
        标记选中的棋子 = sender
    End Sub


    Private Sub Custom恢复默认_Click(sender As Object, e As EventArgs) Handles Custom恢复默认.Click
        ' Custom marks live in their own file under an empty section name, keyed by cell number.
        Dim INI存放位置 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\四国军棋记棋器\CustomBJ.ini"
        ' The order matters. Cells 7 to 30 are cleared first, then cells 1 to 5 get mark 1, and
        ' then cells 6, 8 and 10 get mark 6, overwriting the clears of 8 and 10. Result: 1–5 → 1;
        ' 6, 8, 10 → 6; 7, 9 and 11–30 → 0.
        For a = 7 To 30
            自定义标记图标(a).Image = Nothing
            自定义标记图标(a).Tag = 0
            WriteINI("", a, "0", INI存放位置)
        Next
        For a = 1 To 5
            自定义标记图标(a).Image = My.Forms.标记面板页.PictureBox1.Image
            自定义标记图标(a).Tag = 1
            WriteINI("", a, "1", INI存放位置)
        Next
        For a = 6 To 10 Step 2
            自定义标记图标(a).Image = My.Forms.标记面板页.PictureBox18.Image
            自定义标记图标(a).Tag = 6
            WriteINI("", a, "6", INI存放位置)
        Next

    End Sub


    Private Sub 自动更换面板颜色免费_CheckedChanged(sender As Object, e As EventArgs) Handles 自动更换面板颜色免费.CheckedChanged

    End Sub

    Private Sub 自动更换面板颜色_CheckedChanged(sender As Object, e As EventArgs) Handles 自动更换面板颜色.CheckedChanged


    End Sub

    Private Sub 导航文字模式_Click(sender As Object, e As EventArgs) Handles 导航文字模式.Click
        ' Brings either the text-navigation layer or the icon-navigation layer to the front on
        ' both the main form and the toolbar form, and saves the choice as 1 or 0.
        If 导航文字模式.Checked = True Then
            WriteINI("个性装扮", "导航样式", "1", INI文件路径)
            My.Forms.主页.T导航BGM.BringToFront()
            My.Forms.工具栏页.T导航BGM.BringToFront()
        Else
            WriteINI("个性装扮", "导航样式", "0", INI文件路径)
            My.Forms.主页.导航BGM.BringToFront()
            My.Forms.工具栏页.导航BGM.BringToFront()
        End If



    End Sub

    Private Sub 游戏开始时自动标记_CheckedChanged(sender As Object, e As EventArgs) Handles 游戏开始时自动标记.CheckedChanged

    End Sub

    Private Sub 游戏未运行时隐藏面板_Click(sender As Object, e As EventArgs) Handles 游戏未运行时隐藏面板.Click
        If sender.CHECKED = False Then
            WriteINI("常规", "自动跟踪隐藏", "0", INI文件路径)
            ' Unchecking shows the main form at once, while checking only saves the setting.
            My.Forms.主页.Show()
        Else
            WriteINI("常规", "自动跟踪隐藏", "1", INI文件路径)
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If sender.TAG = 0 Then
            sender.TEXT = "收起编辑框"
            ' Tag 0 means collapsed. Expanding sets Panel4's height to the editor's bottom plus a
            ' 6-pixel margin, and collapsing cuts it back to the editor's top so the editor is
            ' hidden.
            Panel4.Height = ZDYBJ.Bottom + 6
            sender.TAG = 1
        Else
            sender.TAG = 0
            sender.TEXT = "展开编辑框"
            Panel4.Height = ZDYBJ.Top
        End If

    End Sub

    Private Sub 设置页_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        焦点.Focus()

    End Sub

    Private Sub 自动更换面板颜色_Click(sender As Object, e As EventArgs) Handles 自动更换面板颜色.Click
        ' Setting Checked in code raises CheckedChanged, not Click, so the free box's own handler
        ' does not run: its file entry and the main form's timer are turned off here, as its own
        ' handler does when it is unticked.
        If 自动更换面板颜色免费.Checked = True Then
            自动更换面板颜色免费.Checked = False
            WriteINI("常规", "自动换色", "0", INI文件路径)
            My.Forms.主页.自动换色免费.Enabled = False
        End If
        ' Saves under VIP/自动换色, turns the process monitor's 自动换色 component on or off, and lets the
        ' repaint-on-colour-change option be used only while this is on.
        If sender.CHECKED = True Then
            WriteINI("VIP", "自动换色", "1", INI文件路径)
            My.Forms.进程监控页.自动换色.Enabled = True
            自动换色时重记面板.Enabled = True
        Else
            WriteINI("VIP", "自动换色", "0", INI文件路径)
            My.Forms.进程监控页.自动换色.Enabled = False
            自动换色时重记面板.Enabled = False
        End If
    End Sub

    Private Sub 选择复盘保存路径_Click(sender As Object, e As EventArgs) Handles 选择复盘保存路径.Click
        Try
            If 选择文件夹.ShowDialog() = DialogResult.OK Then
                If Directory.Exists(选择文件夹.SelectedPath) Then
                    ' The chosen folder is stored with a trailing backslash and goes to the
                    ' settings file, the text box and the monitor's 复盘监控.Path. If one of these
                    ' steps throws, the catch below discards the error and the later steps do not
                    ' run.
                    WriteINI("QQ游戏", "复盘路径", 选择文件夹.SelectedPath & "\", INI文件路径)
                    复盘路径TextBox.Text = 选择文件夹.SelectedPath & "\"
                    My.Forms.进程监控页.复盘监控.Path = 选择文件夹.SelectedPath & "\"
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 游戏结束后自动打开复盘_CheckedChanged(sender As Object, e As EventArgs) Handles 游戏结束后自动打开复盘.CheckedChanged

    End Sub

    Private Sub 游戏开始时自动标记_Click(sender As Object, e As EventArgs) Handles 游戏开始时自动标记.Click
        If sender.CHECKED = True Then
            ' Saves under VIP/自动标记 and turns the process monitor's 自动标记窗口查找分类 component on or off
            ' to match.
            WriteINI("VIP", "自动标记", "1", INI文件路径)
            My.Forms.进程监控页.自动标记窗口查找分类.Enabled = True
        Else
            WriteINI("VIP", "自动标记", "0", INI文件路径)
            My.Forms.进程监控页.自动标记窗口查找分类.Enabled = False
        End If
    End Sub

    Private Sub 热键重记_Click(sender As Object, e As EventArgs) Handles 热键重记.Click, 热键换色.Click, 热键标记全部.Click, 热键标记上下家.Click, 热键标记对家.Click
        If sender.CHECKED = True Then
            ' Each hotkey box's Tag holds its own key name in the 热键 section, which lets all five
            ' share this handler.
            WriteINI("热键", sender.tag, "1", INI文件路径)
        Else
            WriteINI("热键", sender.tag, "0", INI文件路径)
        End If
        ' Runs the main form's 注册热键 handler once the file has been updated.
        My.Forms.主页.注册热键.PerformClick()
    End Sub

    ''' <summary>
    ''' 创建快捷方式
    ''' </summary>
    Private Sub 布局编辑器快捷方式_Click(sender As Object, e As EventArgs) Handles 布局编辑器快捷方式.Click
        Try
            ' WScript.Shell is created late-bound through COM, so its members are resolved only at
            ' run time and any failure lands in the message-box catch.
            Dim shellApp As Object = CreateObject("WScript.Shell")
            Dim desktop As String = shellApp.SpecialFolders("Desktop")
            ' The desktop shortcut is named 布局编辑器.lnk. It starts this same executable in its
            ' startup folder with 布局编辑器 as the command-line argument.
            With shellApp.CreateShortcut(desktop & "\" & "布局编辑器" & ".lnk")

                .Arguments = "布局编辑器" '启动参数
                .Description = "布局编辑器" '描述
                .TargetPath = Application.ExecutablePath '目标文件
                .WindowStyle = 5 ' 1、2、3、4、5、6、7
                .WorkingDirectory = Application.StartupPath '工作目录
                .Save()
            End With
            MsgBox("创建成功！", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
