Imports System.Linq
Imports 四国军棋记棋器_2018_.My

''' <summary>The settings window (设置页) and the membership page, through their own handlers.</summary>
Public Class 设置Tests
    ''' <summary>
    ''' Reads MyProject.Forms on every access, so every fact in this class except the first acts on
    ''' one shared settings form and sees the state that earlier steps left in it.
    ''' </summary>
    Private Shared ReadOnly Property 设 As 设置页
        Get
            Return MyProject.Forms.设置页
        End Get
    End Property

    ''' <summary>
    ''' Same pattern for the main panel form; checks against 主 observe the side effects that the
    ''' settings handlers push onto it.
    ''' </summary>
    Private Shared ReadOnly Property 主 As 主页
        Get
            Return MyProject.Forms.主页
        End Get
    End Property

    ''' <summary>
    ''' Builds its own settings form and takes it through show, hide and the taskbar flag before
    ''' making it visible, so this fact does not depend on the shared instance.
    ''' </summary>
    <Fact>
    Public Sub 打开时在前的是常规且各功能按钮带出自己的分页()
        运行(Sub()
               ' A settings window as 主页_Load leaves it: shown, hidden and put in the taskbar; then opened.
               Dim 设 As New 设置页
               设.Show() : 设.Hide() : 设.ShowInTaskbar = True
               设.Visible = True
               设.Location = New Point(0, 0)
               处理消息()
               ' Sampling the screen colour one pixel inside the 常规 panel confirms that page is
               ' actually painted on top when the window opens; the window is moved to the origin
               ' first so the point is on screen.
               Assert.Equal(Color.White.ToArgb(), 屏幕色(设.FlowLayoutPanel常规.PointToScreen(New Point(1, 1))).ToArgb())
               ' Pairs each feature button with the page it should bring forward; the CType on the
               ' first pair types the tuple as Control, so FlowLayoutPanel and Panel pages fit one
               ' array, and 常规 comes last so the window ends on its default page.
               Dim 分页 = {(设.Button会员功能, CType(设.FlowLayoutPanel会员, Control)), (设.Button个性装扮, 设.FlowLayoutPanel个性装扮),
                          (设.Button热键, 设.Panel热键), (设.Button关于, 设.Panel关于), (设.Button游戏配置, 设.FlowLayoutPanel游戏设置),
                          (设.Button布局复盘, 设.FlowLayoutPanel布局复盘), (设.Button常规, 设.FlowLayoutPanel常规)}
               ' One handler, 设置功能_Click, serves every button and tells them apart only by the
               ' sender passed as Item1.
               For Each 项 In 分页
                   调用(设, "设置功能_Click", 项.Item1, EventArgs.Empty)
                   ' Child index 0 is the front of the z-order, so the chosen page covers the
                   ' others.
                   Assert.Equal(0, 设.Controls.GetChildIndex(项.Item2))
                   ' All pages sit at the 常规 panel's location, so switching pages changes only
                   ' their order, not their placement.
                   Assert.Equal(设.FlowLayoutPanel常规.Location, 项.Item2.Location)
               Next
               设.Dispose()
           End Sub)
    End Sub

    ''' <summary>
    ''' The check-box handlers write to the config file and 加载配置 reads it back, so the in-memory
    ''' changes made between those two steps must be overwritten by the stored values.
    ''' </summary>
    <Fact>
    Public Sub 常规选项写入配置并在下次启动时恢复()
        运行(Sub()
               设.开启扩展面板.Checked = True
               调用(设, "开启扩展面板_Click", 设.开启扩展面板, EventArgs.Empty)
               设.消耗M.Checked = True
               调用(设, "消耗M_Click", 设.消耗M, EventArgs.Empty)
               ' Enabling the extended panel stores 1 under 扩展面板, and checking 消耗M stores 1 under
               ' 面板设置.
               Assert.Equal("1", GetINI("常规", "扩展面板", "", 配置文件))
               Assert.Equal("1", GetINI("常规", "面板设置", "", 配置文件))
               设.开启扩展面板.Checked = False
               设.标记M.Checked = True
               主.明记面板.Visible = False
               主.加载配置.PerformClick()
               ' After the reload the boxes match the file rather than the edits just above, and
               ' the hidden 明记面板 is shown again, following the stored 消耗M choice.
               Assert.True(设.开启扩展面板.Checked)
               Assert.True(设.消耗M.Checked)
               Assert.True(主.明记面板.Visible)
               设.开启扩展面板.Checked = False
               调用(设, "开启扩展面板_Click", 设.开启扩展面板, EventArgs.Empty)
               设.标记M.Checked = True
               调用(设, "标记M_Click", 设.标记M, EventArgs.Empty)
               ' Checking 标记M makes the 暗记面板 visible, the counterpart of 消耗M showing 明记面板.
               Assert.True(主.暗记面板.Visible)
           End Sub)
    End Sub

    ''' <summary>
    ''' Each personalisation handler both changes 主 and stores a key under 个性装扮; the steps run in
    ''' one sequence, so each starts from the state the previous one left.
    ''' </summary>
    <Fact>
    Public Sub 个性装扮换皮肤颜色图片透明度棋子与文字导航()
        运行(Sub()
               ' 图片资源页 holds the images other forms borrow, which is why the checks compare
               ' references with Assert.Same.
               Dim 图 = MyProject.Forms.图片资源页
               调用(设, "PF1_Click", 设.PF3, EventArgs.Empty)
               ' PF1_Click serves every skin thumbnail and picks the image from its sender, here
               ' PF3, whose Tag is what gets stored as 皮肤ID.
               Assert.Same(设.PF3.BackgroundImage, 主.BackgroundImage)
               Assert.Equal(CStr(设.PF3.Tag), GetINI("个性装扮", "皮肤ID", "", 配置文件))
               调用(设, "B1_Click", 设.B2, EventArgs.Empty)
               ' Choosing a colour swatch drops the background image and takes the swatch's
               ' BackColor instead.
               Assert.Null(主.BackgroundImage)
               Assert.Equal(设.B2.BackColor, 主.BackColor)
               ' A real 400 by 200 PNG is written into a new folder so the custom-skin picker has
               ' a file it can load.
               Dim 图片 = IO.Path.Combine(新文件夹(), "皮肤.png")
               Using b As New Bitmap(400, 200)
                   b.Save(图片, Imaging.ImageFormat.Png)
               End Using
               选择路径(图片, Sub() 调用(设, "自定义皮肤_LinkClicked", 设.自定义皮肤, Nothing))
               ' The chosen path itself is stored, and the picture is stretched over the panel.
               Assert.Equal(图片, GetINI("个性装扮", "自定义皮肤", "", 配置文件))
               Assert.Equal(ImageLayout.Stretch, 主.BackgroundImageLayout)
               设.透明度.Value = 60
               调用(设, "透明度_Scroll", 设.透明度, New ScrollEventArgs(ScrollEventType.EndScroll, 60))
               ' Trackbar value 60 becomes the alpha of the 暗记面板 background colour and is stored
               ' as the text 60.
               Assert.Equal(60, 主.暗记面板.BackColor.A)
               Assert.Equal("60", GetINI("个性装扮", "透明度", "", 配置文件))
               调用(设, "波纹棋子_Click", 设.波纹棋子, EventArgs.Empty)
               ' The ripple style swaps the red piece image for its wave icon and stores 棋子类型 as
               ' 1; 默认棋子 is clicked right after.
               Assert.Same(图.红色棋子波浪图标.Image, 图.红色棋子.Image)
               Assert.Equal("1", GetINI("个性装扮", "棋子类型", "", 配置文件))
               调用(设, "默认棋子_Click", 设.默认棋子, EventArgs.Empty)
               设.导航文字模式.Checked = True
               调用(设, "导航文字模式_Click", 设.导航文字模式, EventArgs.Empty)
               ' Text navigation mode brings T导航BGM to the front of its container; turning the
               ' mode off again stores 导航样式 as 0.
               Assert.Equal(0, 主.T导航BGM.Parent.Controls.GetChildIndex(主.T导航BGM))
               设.导航文字模式.Checked = False
               调用(设, "导航文字模式_Click", 设.导航文字模式, EventArgs.Empty)
               Assert.Equal("0", GetINI("个性装扮", "导航样式", "", 配置文件))
               调用(设, "PF1_Click", 设.PF2, EventArgs.Empty)
           End Sub)
    End Sub

    <Fact>
    Public Sub 自定义标记选图保存并可恢复默认()
        运行(Sub()
               ' CustomBJ.ini keeps the custom marks under an empty section name, one key per slot
               ' number.
               Dim 文件 = IO.Path.Combine(INI文件夹路径, "CustomBJ.ini")
               调用(设, "自定义标记范围_Click", 自定义标记图标(12), EventArgs.Empty)
               Assert.True(MyProject.Forms.标记面板页.Visible)
               调用(MyProject.Forms.标记面板页, "PictureBox1_Click", 标记页图标(7), EventArgs.Empty)
               Assert.Same(标记页图标(7).Image, 自定义标记图标(12).Image)
               ' Slot 12 given mark icon 7 is saved as key 12 with value 7.
               Assert.Equal("7", GetINI("", "12", "", 文件))
               调用(设, "Custom恢复默认_Click", 设.Custom恢复默认, EventArgs.Empty)
               ' Restoring defaults rewrites all 12 keys with this fixed list and clears slot 12's
               ' image.
               Assert.Equal({"1", "1", "1", "1", "1", "6", "0", "6", "0", "6", "0", "0"},
                            Enumerable.Range(1, 12).Select(Function(i) GetINI("", i.ToString(), "", 文件)).ToArray())
               Assert.Null(自定义标记图标(12).Image)
           End Sub)
    End Sub

    ''' <summary>
    ''' The rank names live in the game's own DanRank.ini below its install folder, whose path comes
    ''' from the QQ游戏 section of the config.
    ''' </summary>
    <Fact>
    Public Sub 军衔从游戏的DanRank读写()
        运行(Sub()
               WriteINI("QQ游戏", "安装目录", "/不存在/", 配置文件)
               ' An install path that does not exist makes saving report 配置错误！ in a dialog.
               Assert.Contains("配置错误！", String.Join("", 关闭对话框(Sub() 调用(设, "Button军衔保存修改_Click", 设.Button军衔保存修改, EventArgs.Empty))))
               ' A new folder with a MiniGames/junqiRPG subfolder is built so the DanRank.ini path
               ' resolves.
               Dim 安装 = 新文件夹() & "/"
               Dim 军衔文件 = 安装 & "MiniGames/junqiRPG/DanRank.ini"
               IO.Directory.CreateDirectory(安装 & "MiniGames/junqiRPG")
               WriteINI("QQ游戏", "安装目录", 安装, 配置文件)
               关闭对话框(Sub() 调用(设, "Button军衔恢复_Click", 设.Button军衔恢复, EventArgs.Empty))
               ' Restoring fills both the file and the text boxes from the 军衔默认值 list, index for
               ' index; indexes 15 and 3 sample that mapping.
               Assert.Equal(CStr(设.军衔默认值.Items(15)), GetINI("DanRank", "15", "", 军衔文件))
               Assert.Equal(CStr(设.军衔默认值.Items(3)), 军衔等级文本(3).Text)
               军衔等级文本(3).Text = "新军衔"
               关闭对话框(Sub() 调用(设, "Button军衔保存修改_Click", 设.Button军衔保存修改, EventArgs.Empty))
               ' Saving writes each text box back under DanRank with its index as the key.
               Assert.Equal("新军衔", GetINI("DanRank", "3", "", 军衔文件))
           End Sub)
    End Sub

    <Fact>
    Public Sub 复盘目录快捷方式与布局文件关联()
        运行(Sub()
               Dim 目录 = 新文件夹()
               设.选择文件夹.SelectedPath = 目录
               选择路径("", Sub() 调用(设, "选择复盘保存路径_Click", 设.选择复盘保存路径, EventArgs.Empty))
               ' The chosen folder is stored with a trailing backslash, both in the config and in
               ' the text box.
               Assert.Equal(目录 & "\", GetINI("QQ游戏", "复盘路径", "", 配置文件))
               Assert.Equal(目录 & "\", 设.复盘路径TextBox.Text)
               Dim 桌面 = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
               ' The shortcut is checked by finding its target name inside the .lnk file's bytes
               ' read as text.
               Dim 文字 = 关闭对话框(Sub() 调用(设, "布局编辑器快捷方式_Click", 设.布局编辑器快捷方式, EventArgs.Empty))
               Assert.Contains("创建成功！", String.Join("", 文字))
               Assert.Contains("布局编辑器", IO.File.ReadAllText(IO.Path.Combine(桌面, "布局编辑器.lnk")))
               关闭对话框(Sub() 调用(设, "关联布局文件_Click", 设.关联布局文件, EventArgs.Empty))
               ' Associating .jql registers a jqlfile class whose open command passes the file as
               ' a quoted %1 argument.
               Assert.Equal("jqlfile", Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".jql").GetValue(""))
               Assert.Contains("""%1""", CStr(Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("jqlfile\shell\open\command").GetValue("")))
           End Sub)
    End Sub

    <Fact>
    Public Sub 关于页版本介绍与检查更新()
        运行(Sub()
               Dim 页 = MyProject.Forms.检查更新页
               Assert.Equal("当前版本 " & 主.版本日期.Text, 设.关于版本Label.Text)
               调用(设, "Button3_Click", 设.Button3, EventArgs.Empty)
               ' Button3 opens the feature introduction page, whose 关闭_Click works without a
               ' sender.
               Assert.True(MyProject.Forms.面板功能介绍页.Visible)
               Assert.NotNull(MyProject.Forms.面板功能介绍页.LOGO.Image)
               调用(MyProject.Forms.面板功能介绍页, "关闭_Click", Nothing, EventArgs.Empty)
               Assert.False(MyProject.Forms.面板功能介绍页.Visible)
               页.CheckBox1.Checked = False
               调用(页, "CheckBox1_Click", 页.CheckBox1, EventArgs.Empty)
               Assert.Equal("0", GetINI("检查更新", "自动检查", "", 配置文件))
               ' A port just reported free by the system gives an update address that nothing else
               ' answers on.
               Dim 端口 = 空闲端口()
               WriteINI("检查更新", "更新地址", "http://localhost:" & 端口 & "/", 配置文件)
               ' The page asks again each time the user opens it: from 关于, from the menu's 升级, with no server.
               Dim 从关于 As Action = Sub() 调用(设, "LinkLabel4_LinkClicked", 设.LinkLabel4, Nothing)
               Dim 从菜单 As Action = Sub()
                                       主.更多.PerformClick()
                                       MyProject.Forms.菜单页.升级.PerformClick()
                                   End Sub
               ' Each case holds the text the local server returns (Nothing means no server), the
               ' status expected in Label2 and the way the page is opened; a version far ahead
               ' reports an update, the current version reports up to date.
               For Each 项 In {("2099.1.0", "发现新版本：2099.1.0", 从关于), (主.版本日期.Text, "当前已是最新版本", 从菜单), (Nothing, "无法检查更新", 从关于)}
                   页.Close()
                   ' A new listener for each case, started only when there is a reply to serve and
                   ' disposed before the next case, so the port can be reused.
                   Using 服务 As New Net.HttpListener()
                       If 项.Item1 IsNot Nothing Then
                           服务.Prefixes.Add("http://localhost:" & 端口 & "/")
                           服务.Start()
                           ' GetContext blocks until the page connects, so exactly one request is
                           ' answered on a background task, with the reply written as UTF-8.
                           Threading.Tasks.Task.Run(Sub()
                                                        Dim c = 服务.GetContext()
                                                        Dim b = Text.Encoding.UTF8.GetBytes(项.Item1)
                                                        c.Response.OutputStream.Write(b, 0, b.Length)
                                                        c.Response.Close()
                                                    End Sub)
                       End If
                       项.Item3()
                       ' The page shows at once with the current version, while the check result
                       ' arrives later, so the test waits on Label2.
                       Assert.True(页.Visible)
                       Assert.Equal("当前版本：" & 主.版本日期.Text, 页.Label1.Text)
                       等到(Function() 页.Label2.Text = 项.Item2)
                   End Using
                   ' Checked again after the listener is disposed, to show the result text stays
                   ' in place.
                   Assert.Equal(项.Item2, 页.Label2.Text)
               Next
               页.Close()
               Assert.False(页.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub 会员页切换二维码而激活请求不被认可()
        运行(Sub()
               Dim 会 = MyProject.Forms.会员购买激活页
               调用(设, "开通会员_Click", 设.开通会员, EventArgs.Empty)
               Assert.True(会.Visible)
               调用(会, "微信_Click", 会.QQ, EventArgs.Empty)
               Assert.Same(会.QQ二维码.Image, 会.二维码.Image)
               调用(会, "微信_Click", 会.微信, EventArgs.Empty)
               Assert.Same(会.微信二维码.Image, 会.二维码.Image)
               会.激活码.Text = "12345678"
               调用(会, "激活_Click", 会.激活, EventArgs.Empty)
               ' An 8-character code starts activation: the button reads 请稍后！ and the settings
               ' form's ACT is enabled.
               Assert.Equal("请稍后！", 会.激活.Text)
               Assert.True(设.ACT.Enabled)
               设.WebBrowser1.Tag = "JHT"
               设.GetType().GetField("WC", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(设, "未付款")
               调用(设, "ACT_Tick", 设.ACT, EventArgs.Empty)
               ' With WebBrowser1's Tag and the private WC field set by reflection, one ACT_Tick
               ' refuses activation: the button offers 再试一次 again and is enabled, ACT stops and
               ' nothing is stored under VIP.
               Assert.Contains("再试一次", 会.激活.Text)
               Assert.True(会.激活.Enabled)
               Assert.False(设.ACT.Enabled)
               Assert.Equal("", GetINI("VIP", "激活码", "", 配置文件))
               会.激活码.Text = ""
               会.Hide()
           End Sub)
    End Sub

    ''' <summary>
    ''' Binding to port 0 makes the system choose a free port, which is read off and returned by
    ''' assigning to the function name.
    ''' </summary>
    Private Shared Function 空闲端口() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        空闲端口 = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        ' The listener is stopped so the HttpListener can bind to the same port.
        l.Stop()
    End Function
End Class
