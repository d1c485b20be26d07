Imports 四国军棋记棋器_2018_.My

''' <summary>The background watcher (进程监控页), tips, player info and the guide.</summary>
Public Class 后台Tests
    ''' <summary>
    ''' Always the program's default 进程监控页, so its timers and HwndList carry over between tests.
    ''' </summary>
    Private Shared ReadOnly Property 监 As 进程监控页
        Get
            Return MyProject.Forms.进程监控页
        End Get
    End Property

    <Fact>
    Public Sub 新复盘的记录没有会员时不做()
        运行(Sub()
               Dim 文件夹 = 新文件夹()
               ' Uses the game's Game_year_month_day_hour_minute naming, taken from the same clock
               ' as the file's write time.
               Dim 名称 = "Game_" & Format(Now, "yyyy_M_d_H_m") & ".jgs"
               Dim 路径 = 复盘Tests.复盘文件(文件夹, 名称, Now)
               MyProject.Forms.设置页.记录对战QQ.Checked = True
               MyProject.Forms.游戏信息页.Show()
               调用(监, "复盘监控_Created", 监.复盘监控, New IO.FileSystemEventArgs(IO.WatcherChangeTypes.Created, 文件夹, 名称))
               ' Even with recording on and 游戏信息页 shown, the Created event must not put the path
               ' into 加载复盘.Tag or make the layout record folder.
               Assert.NotEqual(路径, CStr(MyProject.Forms.复盘管理页.加载复盘.Tag))
               Assert.False(IO.Directory.Exists(布局记录文件夹路径))
               ' Reset because later tests share these form instances.
               MyProject.Forms.设置页.记录对战QQ.Checked = False
               MyProject.Forms.游戏信息页.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub 游戏窗口分类而会员换色不做()
        运行(Sub()
               当前换色颜色 = 1
               Dim 游戏 = 开游戏窗口(100, 100)
               Dim 窗口 = ModMem.FindWindow(Nothing, "四国军棋角色版")
               Try
                   调用(监, "自动换色_Tick", 监.自动换色, EventArgs.Empty)
                   Assert.Equal(1, 当前换色颜色)
                   调用(监, "自动标记窗口查找分类_Tick", 监.自动标记窗口查找分类, EventArgs.Empty)
                   调用(监, "自动标记窗口查找分类_Tick", 监.自动标记窗口查找分类, EventArgs.Empty)
                   ' Two classification ticks still list the handle only once; the items are boxed
                   ' Integers, hence CInt.
                   Assert.Equal(1, 监.HwndList.Items.Cast(Of Object).Count(Function(h) CInt(h) = 窗口))
               Finally
                   关游戏窗口(游戏)
               End Try
               调用(监, "复盘窗口_Tick", New Timer With {.Tag = 窗口}, EventArgs.Empty)
               ' Once the game exits, a 复盘窗口 tick whose Timer carries the handle in its Tag
               ' removes that handle from HwndList.
               Assert.DoesNotContain(CObj(窗口), 监.HwndList.Items.Cast(Of Object))
           End Sub)
    End Sub

    <Fact>
    Public Sub 小贴士只在游戏窗口在前时显示在其下方并可关闭()
        运行(Sub()
               Dim 设 = MyProject.Forms.设置页
               Dim 贴 = MyProject.Forms.小贴士页
               设.打开小贴士.Checked = True
               调用(设, "打开小贴士_Click", 设.打开小贴士, EventArgs.Empty)
               Assert.Equal("1", GetINI("常规", "小贴士", "", 配置文件))
               Dim 游戏 = 开游戏窗口(200, 150)
               Try
                   调用(贴, "Timer1_Tick", 贴.Timer1, EventArgs.Empty)
                   Assert.True(贴.Visible)
                   ' With the game at (200, 150), the tip shares its Left of 200 and sits at Top
                   ' 750, 600 pixels lower, under the game.
                   Assert.Equal(750, 贴.Top)
                   Assert.Equal(200, 贴.Left)
               Finally
                   关游戏窗口(游戏)
               End Try
               调用(贴, "Timer1_Tick", 贴.Timer1, EventArgs.Empty)
               ' With no game window, the next tick hides the tip.
               Assert.False(贴.Visible)
               调用(贴, "Button2_Click", 贴.Button2, EventArgs.Empty)
               ' Button2 switches tips off: the INI value goes back to 0, the settings box is
               ' unchecked and Timer1 stops.
               Assert.Equal("0", GetINI("常规", "小贴士", "", 配置文件))
               Assert.False(设.打开小贴士.Checked)
               Assert.False(贴.Timer1.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub 玩家信息在游戏旁显示未知帐号而引导页带出面板介绍()
        运行(Sub()
               Dim 设 = MyProject.Forms.设置页
               Dim 信息 = MyProject.Forms.游戏信息页
               设.显示玩家信息.Checked = True
               调用(设, "显示玩家信息_Click", 设.显示玩家信息, EventArgs.Empty)
               Assert.Equal("1", GetINI("VIP", "玩家信息", "", 配置文件))
               ' Saving the option also starts 查找窗口, the timer that looks for the game.
               Assert.True(信息.查找窗口.Enabled)
               Dim 游戏 = 开游戏窗口(100, 120)
               Try
                   调用(信息, "查找窗口_Tick", 信息.查找窗口, EventArgs.Empty)
                   Assert.True(信息.Visible)
                   ' With the game at (100, 120), the panel goes to Left 900, 800 right of the
                   ' game, at the game's Top of 120.
                   Assert.Equal(900, 信息.Left)
                   Assert.Equal(120, 信息.Top)
                   For i = 0 To 2
                       Assert.Equal("未知", 信息.信息列表View.Items(i).SubItems(1).Text)
                   Next
               Finally
                   关游戏窗口(游戏)
               End Try
               调用(信息, "查找窗口_Tick", 信息.查找窗口, EventArgs.Empty)
               Assert.False(信息.Visible)
               设.显示玩家信息.Checked = False
               调用(设, "显示玩家信息_Click", 设.显示玩家信息, EventArgs.Empty)
               Assert.False(信息.查找窗口.Enabled)
               Dim 引导 = MyProject.Forms.引导页
               引导.Show()
               ' Hidden first, so the Visible check below proves that Button3 showed it.
               MyProject.Forms.面板功能介绍页.Hide()
               调用(引导, "Button3_Click", 引导.Button3, EventArgs.Empty)
               Assert.True(MyProject.Forms.面板功能介绍页.Visible)
               MyProject.Forms.面板功能介绍页.Hide()
           End Sub)
    End Sub
End Class
