Imports 四国军棋记棋器_2018_.My

''' <summary>The note panel (主页), its toolbar and its menus, through their own handlers.</summary>
Public Class 面板Tests
    ''' <summary>
    ''' Reads MyProject.Forms on every access, so all facts here share one main panel and the state
    ''' earlier steps leave in it.
    ''' </summary>
    Private Shared ReadOnly Property 主 As 主页
        Get
            Return MyProject.Forms.主页
        End Get
    End Property

    <Fact>
    Public Sub 标记面板选中的图标进入暗记棋子()
        运行(Sub()
               ' Clicking a hidden-mark piece opens the mark panel; picking icon 5 there copies
               ' its image onto that piece and closes the panel.
               Dim 棋子 = 主.PictureBox1
               调用(主, "PictureBox1_Click", 棋子, EventArgs.Empty)
               Assert.True(MyProject.Forms.标记面板页.Visible)
               调用(MyProject.Forms.标记面板页, "PictureBox1_Click", 标记页图标(5), EventArgs.Empty)
               Assert.Same(标记页图标(5).Image, 棋子.Image)
               Assert.False(MyProject.Forms.标记面板页.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub 消耗面板左键显示清除右键换第二图()
        运行(Sub()
               ' With 双明 off, the icon number comes from the second two-digit field of the piece's
               ' Tag.
               MyProject.Forms.设置页.双明.Checked = False
               Dim 棋子 = 主.PictureBox55
               棋子.Image = Nothing
               ' The Tag holds two two-digit icon numbers; Substring(2, 2) takes the second, so a
               ' Tag of 0312 gives 12.
               Dim 图标 = 明记棋子图标(CInt(CStr(棋子.Tag).Substring(2, 2)))
               调用(主, "PictureBox55_Click", 棋子, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
               Assert.Same(图标.Image, 棋子.Image)
               调用(主, "PictureBox55_Click", 棋子, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
               ' A right click switches to the icon's InitialImage, and a second right click
               ' switches back.
               Assert.Same(图标.InitialImage, 棋子.Image)
               调用(主, "PictureBox55_Click", 棋子, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
               Assert.Same(图标.Image, 棋子.Image)
               调用(主, "PictureBox55_Click", 棋子, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
               ' A left click on a filled piece clears it.
               Assert.Null(棋子.Image)
           End Sub)
    End Sub

    <Fact>
    Public Sub 重记清空暗记并按双明恢复明记图标()
        运行(Sub()
               暗记棋子(3).Image = 标记页图标(1).Image
               ' With 双明 on, 重记 restores each 明记 piece from the first two digits of its Tag; with
               ' it off, from the last two.
               MyProject.Forms.设置页.双明.Checked = True
               主.重记.PerformClick()
               Assert.Null(暗记棋子(3).Image)
               Assert.Same(明记棋子图标(CInt(CStr(明记棋子(20).Tag).Substring(0, 2))).Image, 明记棋子(20).Image)
               MyProject.Forms.设置页.双明.Checked = False
               主.重记.PerformClick()
               Assert.Same(明记棋子图标(CInt(CStr(明记棋子(20).Tag).Substring(2, 2))).Image, 明记棋子(20).Image)
               ' Every one of the 48 pieces has an image after the reset, so each Tag maps to an
               ' existing icon.
               For i = 1 To 48
                   Assert.NotNull(明记棋子(i).Image)
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub 换色按方位和四暗给棋子背景()
        运行(Sub()
               Dim 图 = MyProject.Forms.图片资源页
               ' With 逆时针 and 四暗 off, choosing blue gives hidden piece 1 a red background, and
               ' hidden piece 70 and shown piece 48 green ones.
               MyProject.Forms.设置页.逆时针.Checked = False
               MyProject.Forms.设置页.四暗.Checked = False
               主.蓝色ToolStripMenuItem.PerformClick()
               Assert.Same(图.红色棋子.Image, 暗记棋子(1).BackgroundImage)
               Assert.Same(图.绿色棋子.Image, 暗记棋子(70).BackgroundImage)
               Assert.Same(图.绿色棋子.Image, 明记棋子(48).BackgroundImage)
               MyProject.Forms.设置页.四暗.Checked = True
               主.蓝色ToolStripMenuItem.PerformClick()
               ' With 四暗 on, the same choice gives piece 1 purple and piece 21 red; 四暗 is turned
               ' off again afterwards.
               Assert.Same(图.紫色棋子.Image, 暗记棋子(1).BackgroundImage)
               Assert.Same(图.红色棋子.Image, 暗记棋子(21).BackgroundImage)
               MyProject.Forms.设置页.四暗.Checked = False
           End Sub)
    End Sub

    <Fact>
    Public Sub 开关收起展开与提示不越过面板尺寸()
        运行(Sub()
               主.面板形状调整BUTUON.PerformClick()
               ' After the layout button runs, its Tag holds the expanded height, read here
               ' through an implicit conversion.
               Dim 高 As Integer = 主.面板形状调整BUTUON.Tag
               主.开关.PerformClick()
               ' Collapsed, the panel is only the navigation strip plus 2 px above and below, and
               ' the toggle reads 展开.
               Assert.Equal(2 + 主.导航BGM.Height + 2, 主.Height)
               Assert.Equal("展开", 主.T开关.Text)
               主.开关.PerformClick()
               Assert.Equal(高, 主.Height)
               主.弹出提示("", 3000)
               ' A tip adds the tip box's height below the panel, yet both sides stay within 388.
               Assert.Equal(高 + 主.提示框.Height, 主.Height)
               Assert.True(主.Height <= 388 AndAlso 主.Width <= 388)
               MyProject.Forms.设置页.开启扩展面板.Checked = True
               主.面板形状调整BUTUON.PerformClick()
               主.弹出提示("", 3000)
               Assert.True(主.Height <= 388 AndAlso 主.Width <= 388)
               ' With the extended panel on, the size limit still holds and the extended panel is
               ' visible; it is then switched off and the layout redone.
               Assert.True(主.扩展面板.Visible)
               MyProject.Forms.设置页.开启扩展面板.Checked = False
               主.面板形状调整BUTUON.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub 更多和托盘菜单()
        运行(Sub()
               Dim 菜单 = MyProject.Forms.菜单页
               ' As 主页_Load leaves them: the menu shown off-screen and the panel shown above it.
               菜单.Show() : 主.BringToFront()
               Cursor.Position = 主.更多.PointToScreen(New Point(5, 5))
               主.更多.PerformClick()
               处理消息()
               Assert.True(菜单.Visible)
               For Each 项 In {菜单.打开设置, 菜单.个性装扮, 菜单.布局编辑, 菜单.复盘管理, 菜单.反馈, 菜单.退出}
                   ' Each item's bounds go through screen coordinates into the menu's client
                   ' space, so the check holds wherever the menu sits.
                   Dim 区 = 菜单.RectangleToClient(项.RectangleToScreen(项.ClientRectangle))
                   ' The height sum leaves out the rows' 1-px margins, so the last row ends 1 px lower, as designed.
                   区.Height -= 1
                   ' The item's text is the failure message, naming the row that overflows.
                   Assert.True(菜单.ClientRectangle.Contains(区), 项.Text)
               Next
               ' A point just inside 打开设置 also lies over the panel, and reading white there shows
               ' the menu is drawn above the panel.
               Dim 重叠 = 菜单.打开设置.PointToScreen(New Point(2, 2))
               Assert.True(主.Bounds.Contains(重叠))
               Assert.Equal(Color.White.ToArgb(), 屏幕色(重叠).ToArgb())
               菜单.打开设置.PerformClick()
               Assert.True(MyProject.Forms.设置页.Visible)
               ' Opening settings from the menu hides the menu.
               Assert.False(菜单.Visible)
               主.更多.PerformClick()
               菜单.个性装扮.PerformClick()
               ' The menu's 个性装扮 item opens settings with that page in front.
               Assert.Equal(0, MyProject.Forms.设置页.Controls.GetChildIndex(MyProject.Forms.设置页.FlowLayoutPanel个性装扮))
               主.更多.PerformClick()
               菜单.升级.PerformClick()
               Assert.True(MyProject.Forms.检查更新页.Visible)
               MyProject.Forms.检查更新页.Hide()
               MyProject.Forms.设置页.Hide()
               主.显示隐藏ToolStripMenuItem.PerformClick()
               Assert.False(主.Visible)
               ' The tray item toggles the panel and its own text, which reads 显示 while the panel
               ' is hidden.
               Assert.Equal("显示", 主.显示隐藏ToolStripMenuItem.Text)
               主.显示隐藏ToolStripMenuItem.PerformClick()
               Assert.True(主.Visible)
               调用(主, "设置ToolStripMenuItem_MouseDown", 主.设置ToolStripMenuItem, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
               Assert.True(MyProject.Forms.设置页.Visible)
               MyProject.Forms.设置页.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub 工具栏模式转交按钮并在下次启动时回到原位()
        运行(Sub()
               Dim 设 = MyProject.Forms.设置页
               Dim 栏 = MyProject.Forms.工具栏页
               设.工具栏模式.Checked = True
               调用(设, "工具栏模式_Click", 设.工具栏模式, EventArgs.Empty)
               ' Turning toolbar mode on stores 1 and shows the toolbar form.
               Assert.Equal("1", GetINI("常规", "工具栏模式", "", 配置文件))
               Assert.True(栏.Visible)
               暗记棋子(5).Image = 标记页图标(2).Image
               栏.G重记.PerformClick()
               ' The toolbar buttons reuse the panel's actions: G重记 clears the marks, G颜色 shows
               ' the colour picker, G开关 hides the panel and T开关 shows it again.
               Assert.Null(暗记棋子(5).Image)
               栏.G颜色.PerformClick()
               Assert.True(主.颜色选择.Visible)
               主.颜色选择.Hide()
               栏.G开关.PerformClick()
               Assert.False(主.Visible)
               栏.T开关.PerformClick()
               Assert.True(主.Visible)
               栏.G更多.PerformClick()
               Assert.True(MyProject.Forms.菜单页.Visible)
               设.Hide()
               栏.G标记.PerformClick()
               ' G标记 opens settings with the member page in front.
               Assert.Equal(0, 设.Controls.GetChildIndex(设.FlowLayoutPanel会员))
               栏.Left = 400 : 栏.Top = 60
               ' 退出 comes while the program runs its message loop with 主页 as its main form.
               Dim 计时 As New Timer With {.Interval = 100}
               ' 退出 has to be pressed while Application.Run is running, so a timer does it; the
               ' timer stops itself first so it fires once.
               AddHandler 计时.Tick, Sub()
                                       计时.Stop()
                                       MyProject.Forms.菜单页.退出.PerformClick()
                                   End Sub
               计时.Start()
               ' Run returns once 主 closes, and by then the toolbar position 400, 60 is stored
               ' under 启动坐标.
               System.Windows.Forms.Application.Run(New ApplicationContext(主))
               Assert.Equal("400", GetINI("启动坐标", "GLEFT", "", 配置文件))
               Assert.Equal("60", GetINI("启动坐标", "GTOP", "", 配置文件))
               关闭对话框(Sub() 主.Show())
               处理消息()
               ' Showing 主 again, with any dialog it raises closed, places the toolbar at the
               ' stored position.
               Assert.Equal(New Point(400, 60), MyProject.Forms.工具栏页.Location)
               设 = MyProject.Forms.设置页
               设.工具栏模式.Checked = False
               调用(设, "工具栏模式_Click", 设.工具栏模式, EventArgs.Empty)
               ' Turning toolbar mode off hides the toolbar form.
               Assert.False(MyProject.Forms.工具栏页.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub 热键消息转到重记和换色()
        运行(Sub()
               Dim 设 = MyProject.Forms.设置页
               设.热键重记.Checked = True
               调用(设, "热键重记_Click", 设.热键重记, EventArgs.Empty)
               ' The check box's Tag is the key its state is stored under in the 热键 section.
               Assert.Equal("1", GetINI("热键", 设.热键重记.Tag, "", 配置文件))
               暗记棋子(7).Image = 标记页图标(3).Image
               调用(主, "WndProc", Message.Create(主.Handle, &H312, New IntPtr(0), IntPtr.Zero))
               ' Message &H312 with wParam 0, sent to 主's WndProc, clears the hidden marks as 重记
               ' does.
               Assert.Null(暗记棋子(7).Image)
               调用(主, "WndProc", Message.Create(主.Handle, &H312, New IntPtr(7), IntPtr.Zero))
               ' wParam 7 sets the colour to 4, and wParam 4 sets it to 1, so the wParam value
               ' selects the action.
               Assert.Equal(4, 当前换色颜色)
               调用(主, "WndProc", Message.Create(主.Handle, &H312, New IntPtr(4), IntPtr.Zero))
               Assert.Equal(1, 当前换色颜色)
           End Sub)
    End Sub

    <Fact>
    Public Sub 跟踪游戏窗口并在游戏关闭后隐藏()
        运行(Sub()
               Dim 设 = MyProject.Forms.设置页
               设.自动跟踪游戏窗口.Checked = True
               调用(设, "自动跟踪游戏窗口_Click", 设.自动跟踪游戏窗口, EventArgs.Empty)
               设.游戏未运行时隐藏面板.Checked = True
               ' A window at 300, 200 is opened for the tracker to find, and closed in Finally
               ' even when an assertion fails.
               Dim 游戏 = 开游戏窗口(300, 200)
               Try
                   调用(主, "自动跟踪_Tick", 主.自动跟踪, EventArgs.Empty)
                   ' One tick places the panel at top 260 and left 315 for a window opened at 300,
                   ' 200.
                   Assert.Equal(260, 主.Top)
                   Assert.Equal(315, 主.Left)
               Finally
                   关游戏窗口(游戏)
               End Try
               调用(主, "自动跟踪_Tick", 主.自动跟踪, EventArgs.Empty)
               ' Once the window is gone and 游戏未运行时隐藏面板 is on, the next tick hides the panel.
               Assert.False(主.Visible)
               设.自动跟踪游戏窗口.Checked = False
               调用(设, "自动跟踪游戏窗口_Click", 设.自动跟踪游戏窗口, EventArgs.Empty)
               设.游戏未运行时隐藏面板.Checked = False
               ' Turning tracking off shows the panel again and stores 0 under 自动跟踪.
               Assert.True(主.Visible)
               Assert.Equal("0", GetINI("常规", "自动跟踪", "", 配置文件))
               ' The members' auto colour takes the free one's place, in its timer and in the file.
               设.自动更换面板颜色免费.Checked = True
               调用(设, "自动更换面板颜色免费_Click", 设.自动更换面板颜色免费, EventArgs.Empty)
               Assert.True(主.自动换色免费.Enabled)
               设.自动更换面板颜色.Checked = True
               调用(设, "自动更换面板颜色_Click", 设.自动更换面板颜色, EventArgs.Empty)
               ' Enabling the member option also unticks the free one, stops its timer and stores
               ' 0 under 自动换色.
               Assert.False(设.自动更换面板颜色免费.Checked)
               Assert.False(主.自动换色免费.Enabled)
               Assert.Equal("0", GetINI("常规", "自动换色", "", 配置文件))
               设.自动更换面板颜色.Checked = False
               调用(设, "自动更换面板颜色_Click", 设.自动更换面板颜色, EventArgs.Empty)
           End Sub)
    End Sub

    <Fact>
    Public Sub 桌面快捷方式经WScriptShell写出()
        运行(Sub()
               Dim 桌面 = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
               主.创建快捷方式.PerformClick()
               ' 创建快捷方式 writes two desktop shortcuts; the 复盘管理器 one is checked by its target name
               ' inside the raw file text.
               Dim 文字 = IO.File.ReadAllText(IO.Path.Combine(桌面, "复盘管理器.lnk"))
               Assert.Contains("复盘管理器", 文字)
               Assert.True(IO.File.Exists(IO.Path.Combine(桌面, "四国军棋记棋器.lnk")))
           End Sub)
    End Sub

    <Fact>
    Public Sub 会员功能未激活时拒绝()
        运行(Sub()
               Dim 会 = MyProject.Forms.会员购买激活页
               会.激活码.Text = "1234567"
               调用(会, "激活_Click", 会.激活, EventArgs.Empty)
               ' A 7-character code is refused at once, with 激活码错误 on the button.
               Assert.Contains("激活码错误", 会.激活.Text)
               会.激活码.Text = "12345678"
               MyProject.Forms.设置页.Hide()
               主.标记.PerformClick()
               ' Without activation, 标记 opens settings with the member page in front.
               Assert.True(MyProject.Forms.设置页.Visible)
               Assert.Equal(0, MyProject.Forms.设置页.Controls.GetChildIndex(MyProject.Forms.设置页.FlowLayoutPanel会员))
               MyProject.Forms.设置页.Hide()
               Dim 游戏 = 开游戏窗口(100, 100)
               调用(主, "关闭游戏重记_Tick", 主.关闭游戏重记, EventArgs.Empty)
               关游戏窗口(游戏)
               暗记棋子(9).Image = 标记页图标(1).Image
               调用(主, "关闭游戏重记_Tick", 主.关闭游戏重记, EventArgs.Empty)
               ' 关闭游戏重记_Tick runs once while a window is open and once after it closes, and the
               ' mark set on piece 9 survives the second tick.
               Assert.NotNull(暗记棋子(9).Image)
               会.激活码.Text = ""
           End Sub)
    End Sub

    <Fact>
    Public Sub 找到游戏目录并把复盘目录交给设置复盘管理与监控()
        运行(Sub()
               Dim 根 = 新文件夹()
               ' 获取QQ游戏目录 must find the install that 游戏已安装 lays out under 根 and store the path it
               ' returns.
               Dim 安装 = 游戏已安装(根)
               主.获取QQ游戏目录.PerformClick()
               Assert.Equal(安装, GetINI("QQ游戏", "安装目录", "", 配置文件))
               ' The replay folder is stored in Info.ini as 根/复盘 without a trailing separator,
               ' while the settings box, the replay manager and the monitor's Path receive it with
               ' a backslash.
               Assert.Equal(根 & "/复盘", GetINI("QQ游戏", "复盘目录", "", INI文件夹路径 & "Info.ini"))
               Assert.Equal(根 & "/复盘\", MyProject.Forms.设置页.复盘路径TextBox.Text)
               Assert.Equal(根 & "/复盘\", MyProject.Forms.复盘管理页.TextBox快速浏览目录.Text)
               Assert.Equal(根 & "/复盘\", MyProject.Forms.进程监控页.复盘监控.Path)
           End Sub)
    End Sub
End Class
