Imports System.Linq
Imports 四国军棋记棋器_2018_.My

''' <summary>The layout editor (布局编辑页): its files, its swap rules, random layouts and its folder tree.</summary>
Public Class 布局Tests
    Private Shared ReadOnly Property 编 As 布局编辑页
        Get
            Return MyProject.Forms.布局编辑页
        End Get
    End Property

    ''' <summary>
    ''' Empty cells (0) whose pieces stay hidden; 规则布局 skips them.
    ''' </summary>
    Private Shared ReadOnly 空位 As Integer() = {26, 28, 32, 36, 38}

    ''' <summary>A layout by the rules: 军棋 (2) on 46, 地雷 (3) on 45, 47, 49, 炸弹 (4) on 30, 31, the rest in order.</summary>
    Friend Shared Function 规则布局() As Byte()
        Dim 字节(49) As Byte
        字节(46) = 2 : 字节(45) = 3 : 字节(47) = 3 : 字节(49) = 3 : 字节(30) = 4 : 字节(31) = 4
        ' 19 values, for the 30 cells less the 6 fixed pieces and the 5 empty cells.
        Dim 其余 As Byte() = {5, 6, 7, 7, 8, 8, 9, 9, 10, 10, 11, 11, 11, 12, 12, 12, 13, 13, 13}
        Dim k = 0
        ' In order, cells 20..25 get 5, 6, 7, 7, 8, 8, then 27 gets 9, and the last free cell, 48,
        ' gets 13.
        For C = 20 To 49
            If 字节(C) = 0 AndAlso Not 空位.Contains(C) Then 字节(C) = 其余(k) : k += 1
        Next
        Return 字节
    End Function

    Private Shared Function 布局文件(ByVal 文件夹 As String, ByVal 名称 As String) As String
        Dim 路径 = IO.Path.Combine(文件夹, 名称)
        IO.File.WriteAllBytes(路径, 规则布局())
        Return 路径
    End Function

    ''' <summary>Shows the editor with the red piece set, as it starts.</summary>
    Private Shared Sub 红色打开()
        编.Show()
        编.加载布局数组.Tag = 0
        编.加载布局数组.PerformClick()
    End Sub

    <Fact>
    Public Sub 打开布局文件而拒绝错误文件()
        运行(Sub()
               红色打开()
               Dim 文件夹 = 新文件夹()
               编.打开对话框.InitialDirectory = 文件夹
               ' The path is typed into the open dialog; the return is the dialog's listing, which
               ' must show 甲.jql.
               Dim 列出 = 选择路径(布局文件(文件夹, "甲.jql"), Sub() 调用(编, "打开_Click", 编.调入布局, EventArgs.Empty))
               Assert.Contains("甲.jql", 列出)
               Assert.Equal(2, 棋子布局数组(46))
               Assert.Same(红色图(12).Image, 布局棋子(46).Image)
               ' Flag 2 shows red image 12; cell 26 is an empty cell and stays hidden.
               Assert.False(布局棋子(26).Visible)
               Assert.Equal("当前布局：甲.jql", 编.Label布局名称.Text)
               Dim 错 = IO.Path.Combine(文件夹, "错.jql")
               ' 49 bytes, one short of a layout: the file is refused, and the loaded name stays
               ' 甲.jql.
               IO.File.WriteAllBytes(错, New Byte(48) {})
               编.加载布局文件.Tag = 错
               Assert.Contains("请选择正确的文件！", String.Join("", 关闭对话框(Sub() 编.加载布局文件.PerformClick())))
               Assert.Equal("当前布局：甲.jql", 编.Label布局名称.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub 点两子交换并守军旗地雷炸弹的位置()
        运行(Sub()
               红色打开()
               编.加载布局文件.Tag = 布局文件(新文件夹(), "乙.jql")
               编.加载布局文件.PerformClick()
               ' One click selects a cell, and the next swaps the two cells unless a placement
               ' rule forbids it.
               Dim 点 = Sub(格 As Integer) 调用(编, "棋20_Click", 布局棋子(格), EventArgs.Empty)
               点(46) : 点(20)
               ' The flag may not go to 20 and 46 stays selected, so the next click, on 48, moves
               ' it there.
               Assert.Equal(2, 棋子布局数组(46))
               点(48)
               Assert.Equal(2, 棋子布局数组(48))
               Assert.Same(红色图(12).Image, 布局棋子(48).Image)
               点(45) : 点(35) : 点(45)
               ' A mine may not go to 35, and clicking 45 again leaves it in place.
               Assert.Equal(3, 棋子布局数组(45))
               点(30) : 点(20)
               ' A bomb may not go to 20, yet a move to 25 is allowed.
               Assert.Equal(4, 棋子布局数组(30))
               点(25)
               Assert.Equal(4, 棋子布局数组(25))
           End Sub)
    End Sub

    <Fact>
    Public Sub 随机布局守规则并可一五二四列互换()
        运行(Sub()
               编.Show()
               编.随机布局.PerformClick()
               ' The random layout's cells 20..49 must be a rearrangement of 规则布局's cells.
               Dim 子 = Enumerable.Range(20, 30).Select(Function(C) 棋子布局数组(C)).ToArray()
               Assert.Equal(规则布局().Skip(20).OrderBy(Function(b) b), 子.OrderBy(Function(b) b))
               Assert.True(棋子布局数组(46) = 2 OrElse 棋子布局数组(48) = 2)
               ' Mines go only at 40 or above and bombs at 25 or above, and pieces show only on
               ' non-empty cells.
               For C = 20 To 49
                   If 棋子布局数组(C) = 3 Then Assert.True(C >= 40)
                   If 棋子布局数组(C) = 4 Then Assert.True(C >= 25)
                   Assert.Equal(Not 空位.Contains(C), 布局棋子(C).Visible)
               Next
               ' Copied first, because both handlers change 棋子布局数组 in place.
               Dim 原 = CType(棋子布局数组.Clone(), Byte())
               调用(编, "一五互换_Click", 编.一五互换, EventArgs.Empty)
               调用(编, "二四互换_Click", 编.二四互换, EventArgs.Empty)
               ' Together the two swaps mirror every row of five: cell 首+k takes the old 首+4-k, so
               ' row 0 reads old 24, 23, 22, 21, 20.
               For 行 = 0 To 5
                   Dim 首 = 20 + 行 * 5
                   Assert.Equal({原(首 + 4), 原(首 + 3), 原(首 + 2), 原(首 + 1), 原(首)}, 棋子布局数组.Skip(首).Take(5).ToArray())
               Next
           End Sub)
    End Sub

    <Fact>
    Public Sub 保存布局目录树与点子声音选项()
        运行(Sub()
               编.Show()
               Dim 根 = 新文件夹()
               IO.Directory.CreateDirectory(根 & "/子")
               布局文件(根 & "/子", "丙.jql")
               编.随机布局.PerformClick()
               选择路径(根 & "/丁", Sub() 调用(编, "保存_Click", 编.保存, EventArgs.Empty))
               ' Saving to 根/丁 writes 根/丁.jql, holding 棋子布局数组 byte for byte.
               Assert.Equal(棋子布局数组, IO.File.ReadAllBytes(根 & "/丁.jql"))
               Dim 配置 = INI文件夹路径 & "jqledit.ini"
               编.选择文件夹.SelectedPath = 根
               选择路径("", Sub() 调用(编, "添加目录_Click", 编.添加目录, EventArgs.Empty))
               Dim 序 = 编.ListBox布局目录.Items.IndexOf(根)
               ' Folders are kept under [目录] by 1-based position, so list index 序 is key 序+1.
               Assert.Equal(根, GetINI("目录", (序 + 1).ToString(), "", 配置))
               ' Adding 根 also counts layouts in its subfolders: 丁.jql plus 子/丙.jql makes 2.
               Assert.Equal("布局总数：2", 编.Label布局总数.Text)
               编.ListBox布局目录.SelectedIndex = 序
               调用(编, "删除目录_Click", 编.删除目录, EventArgs.Empty)
               Assert.Equal(CStr(编.ListBox布局目录.Items.Count), GetINI("布局管理", "目录总数", "", 配置))
               Assert.Equal("布局总数：0", 编.Label布局总数.Text)
               编.播放声音开关.Checked = False
               调用(编, "播放声音开关_Click", 编.播放声音开关, EventArgs.Empty)
               Assert.Equal("0", GetINI("布局编辑", "播放声音", "", 配置文件))
               编.播放声音开关.Checked = True
               调用(编, "播放声音开关_Click", 编.播放声音开关, EventArgs.Empty)
               ' With the game installed and no sound stored yet, the game's own Select.wav is found.
               Dim 安装 = 游戏已安装(新文件夹())
               ' The value is expected in this backslash form, while the file is made through the
               ' forward-slash path below.
               Dim 声音 = 安装 & "\MiniGames\junqiRPG\res\Select.wav"
               IO.Directory.CreateDirectory(安装 & "MiniGames/junqiRPG/res")
               IO.File.WriteAllBytes(安装 & "MiniGames/junqiRPG/res/Select.wav", {})
               ' Clears the stored sound, so 获取声音及配置 must find it in the install folder.
               WriteINI("布局编辑", "SelectWAV", "", 配置文件)
               编.获取声音及配置.PerformClick()
               Assert.Equal(声音, GetINI("布局编辑", "SelectWAV", "", 配置文件))
               Assert.Equal(声音, 编.获取声音及配置.Tag)
               调用(编, "棋20_Click", 布局棋子(20), EventArgs.Empty)
               调用(编, "棋20_Click", 布局棋子(20), EventArgs.Empty)
           End Sub)
    End Sub
End Class
