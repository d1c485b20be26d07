Imports System.IO
''' <summary>
''' Hidden service form that follows the game client's windows and the replay folder. A five-second
''' timer looks up the client window by its title, records each new handle in HwndList and gives
''' that window its own timer: one that only waits for the window to close if it was found outside a
''' game, or one that writes the user's 30 mark icons into all four colours' mark tables once per
''' game. A three-second timer reads the player's seat from the client's memory and clicks the
''' matching colour item on 主页, remembering the last switch in 换过的颜色. The file watcher reacts to a
''' replay named with the current minute by opening it and, through an off-screen 复盘管理页, saving each
''' opponent's layout under that account's folder. The colour switch, the mark writing and the
''' replay handling all first require the reversed activation code to equal 设置页.ACT.Tag.
''' </summary>
Public Class 进程监控页
    ''' <summary>
    ''' Waits without blocking the UI by spinning on DoEvents; one millisecond is 10000 ticks, so
    ''' Delay(500) runs until 5,000,000 ticks have passed. Because messages are pumped, other timer
    ''' ticks and watcher events can run inside the wait.
    ''' </summary>
    Public Shared Sub Delay(ByVal Interval As Int32) '延时函数
        Dim Now As System.DateTime = System.DateTime.Now
        Dim Target As Int64 = Interval * 10000
        Do While (System.DateTime.Now.Ticks - Now.Ticks < Target)
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub
    Private Sub 测试_Click(sender As Object, e As EventArgs) Handles 测试.Click

    End Sub
    ''' <summary>
    ''' Seat index of the last colour switch; 6 lies outside 0–3, so the first in-game tick always
    ''' switches, and resetting it to 6 makes the next game switch again.
    ''' </summary>
    Dim 换过的颜色 As Integer = 6
    Private Sub 自动换色_Tick(sender As Object, e As EventArgs) Handles 自动换色.Tick
        Dim 码 As String = 会员购买激活页.激活码.Text
        Dim 位 As String = 设置页.ACT.Tag
        ' Nothing happens unless the activation code text, reversed, equals the tag on 设置页.ACT.
        If StrReverse(码) <> 位 Then Exit Sub
        Dim 当前进程 As Integer
        Dim 当前窗体 As Integer
        Dim 面板颜色 As Integer
        当前窗体 = ModMem.FindWindow(Nothing, "四国军棋角色版")
        ' Maps 当前换色颜色 1–4 to seat numbers 1→0, 2→2, 3→1, 4→3; any other value leaves 面板颜色 at 0.
        Select Case 当前换色颜色
            Case 1 '红色
                面板颜色 = 0
            Case 2 '绿色
                面板颜色 = 2
            Case 3 '蓝色
                面板颜色 = 1
            Case 4 '紫色
                面板颜色 = 3
        End Select
        If 当前窗体 Then
            Call GetWindowThreadProcessId(当前窗体, 当前进程)
            ' A zero process id means the window could not be resolved, so the tick ends before
            ' any memory is opened.
            If 当前进程 = 0 Then Exit Sub
            Dim 进程句柄 As Integer
            Dim 当前棋局状态 As String
            Dim 游戏颜色 As Integer
            Dim 当前方位 As Integer
            ' Any failure while opening or reading the process is swallowed, so the timer simply
            ' retries on its next tick.
            Try
                进程句柄 = OpenProcess(&H1F0FFF, 0, 当前进程)
                游戏颜色 = ReadAddress(进程句柄, 4840772)
                当前方位 = ReadAddress(进程句柄, 4840840)
                当前棋局状态 = ReadAddress(进程句柄, 4629016) '是否在局中
                ' The in-game flag is read as an integer and held as text, so the test is against
                ' the string "0".
                If 当前棋局状态 <> "0" Then
                    If 当前方位 > 0 Then
                        ' The value read into 游戏颜色 selects the colour: 0 red, 1 blue, 2 green, 3
                        ' purple.
                        Select Case 游戏颜色
                            Case 0
                                ' Clicks again when either the last switch or the mapped current
                                ' colour differs from the value read. Example: after a switch to
                                ' red 换过的颜色 is 0, so a later read of 0 clicks again only if 面板颜色
                                ' is not 0.
                                If 换过的颜色 <> 游戏颜色 OrElse 面板颜色 <> 游戏颜色 Then
                                    主页.红色ToolStripMenuItem.PerformClick()
                                    If 设置页.自动换色时重记面板.Checked Then 主页.重记.PerformClick()
                                    换过的颜色 = 0
                                End If
                            Case 1
                                If 换过的颜色 <> 游戏颜色 OrElse 面板颜色 <> 游戏颜色 Then
                                    主页.蓝色ToolStripMenuItem.PerformClick()
                                    If 设置页.自动换色时重记面板.Checked Then 主页.重记.PerformClick()
                                    换过的颜色 = 1
                                End If
                            Case 2
                                If 换过的颜色 <> 游戏颜色 OrElse 面板颜色 <> 游戏颜色 Then
                                    主页.绿色ToolStripMenuItem.PerformClick()
                                    If 设置页.自动换色时重记面板.Checked Then 主页.重记.PerformClick()
                                    换过的颜色 = 2
                                End If
                            Case 3
                                If 换过的颜色 <> 游戏颜色 OrElse 面板颜色 <> 游戏颜色 Then
                                    主页.紫色ToolStripMenuItem.PerformClick()
                                    If 设置页.自动换色时重记面板.Checked Then 主页.重记.PerformClick()
                                    换过的颜色 = 3
                                End If
                        End Select
                    Else
                        ' A seat of 0 means no game is running; with re-recording enabled the
                        ' marker is reset so the next game switches colour and clears the panel
                        ' again.
                        If 设置页.自动换色时重记面板.Checked Then
                            换过的颜色 = 6
                        End If
                    End If
                End If
                CloseHandle(进程句柄)
            Catch
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Classifies each client window once, when it first appears.
    ''' </summary>
    Private Sub 自动标记窗口查找分类_Tick(sender As Object, e As EventArgs) Handles 自动标记窗口查找分类.Tick
        Dim 当前进程 As Integer
        Dim 当前窗体 As Integer
        Dim 进程句柄 As Integer
        Dim 已记录 As Integer = 0
        Dim 第几个 As Integer
        当前窗体 = ModMem.FindWindow(Nothing, "四国军棋角色版")
        If 当前窗体 Then
            ' A handle already in HwndList has been classified, so the tick stops.
            For 第几个 = 0 To HwndList.Items.Count - 1
                If 当前窗体 = HwndList.Items(第几个) Then 已记录 = 1
            Next
            If 已记录 = 1 Then
                Exit Sub
            Else
                ' The handle is listed before the process is read, so even a failed read is not
                ' retried while the window lives.
                HwndList.Items.Add(当前窗体)
                Call GetWindowThreadProcessId(当前窗体, 当前进程)
                Try
                    If 当前进程 Then
                        进程句柄 = OpenProcess(&H1F0FFF, 0, 当前进程)
                        Call Delay(500)
                        Dim 当前棋局状态 As String
                        当前棋局状态 = ReadAddress(进程句柄, 4629016) '是否在局中 为1则在局中
                        ' In a game the window gets a mark-writing timer; otherwise it only gets a
                        ' timer that removes it from HwndList once it closes.
                        If 当前棋局状态 <> "0" Then
                            ' This local shadows the designer field of the same name; the new
                            ' timer carries "handle|0" and shares the designer timer's Tick
                            ' handler.
                            Dim 游戏窗口 As New Timer '带TAG
                            With 游戏窗口
                                .Interval = 3000
                                .Enabled = True
                                .Tag = 当前窗体 & "|0"
                            End With
                            AddHandler 游戏窗口.Tick, AddressOf 游戏窗口_Tick
                        Else
                            Dim 复盘窗口 As New Timer
                            With 复盘窗口
                                .Interval = 10000
                                .Enabled = True
                                .Tag = 当前窗体
                            End With
                            AddHandler 复盘窗口.Tick, AddressOf 复盘窗口_Tick
                        End If
                        CloseHandle(进程句柄)
                    End If
                Catch
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tag holds a bare window handle; while the window exists the tick does nothing.
    ''' </summary>
    Private Sub 复盘窗口_Tick(sender As Object, e As EventArgs) Handles 复盘窗口.Tick
        Dim 当前窗体 As Integer = sender.TAG
        If ModMem.IsWindow(当前窗体) Then

        Else
            Dim 第几个 As Integer
            ' Removing the handle lets a later window that reuses it be classified afresh.
            For 第几个 = 0 To HwndList.Items.Count - 1
                If HwndList.Items(第几个) = 当前窗体 Then
                    HwndList.Items.Remove(HwndList.Items(第几个))
                    Exit For
                End If
            Next
            ' Each per-window timer stops and disposes itself once its window is gone.
            sender.Enabled = False
            sender.Dispose()
        End If
    End Sub
    Private Sub 游戏窗口_Tick(sender As Object, e As EventArgs) Handles 游戏窗口.Tick
        Dim 第几个 As Integer
        ' Tag is "handle|state"; state 0 means the marks have not been written in the current
        ' game, 1 means they have.
        Dim 位 As String() = Split(sender.TAG, "|")
        Dim 句柄 As Integer = 位(0)
        Dim 状态 As Integer = 位(1)
        Dim 当前进程 As Integer
        If ModMem.IsWindow(句柄) Then
            Dim 码 As String = 会员购买激活页.激活码.Text
            Dim 验 As String = 设置页.ACT.Tag
            If StrReverse(码) <> 验 Then Exit Sub
            Call GetWindowThreadProcessId(句柄, 当前进程)
            If 当前进程 = 0 Then Exit Sub
            Dim 进程句柄 As Integer
            Dim 当前方位 As Integer
            Try
                进程句柄 = OpenProcess(&H1F0FFF, 0, 当前进程)
                当前方位 = ReadAddress(进程句柄, 4840840) '1~4     0表示未开始游戏
                Delay(200)
                ' A seat of 1–4 means a game has started.
                If 当前方位 > 0 Then
                    If 状态 = 0 Then
                        ' Writes the same mark value into the red, blue, green and purple tables
                        ' at slots 1–30; icons whose Tag is 0 are skipped.
                        For 第几个 = 1 To 30
                            If 自定义标记图标(第几个).Tag <> 0 Then
                                WriteAddress(进程句柄, 红方标记内存(第几个), Val(自定义标记图标(第几个).Tag))
                                WriteAddress(进程句柄, 蓝方标记内存(第几个), Val(自定义标记图标(第几个).Tag))
                                WriteAddress(进程句柄, 绿方标记内存(第几个), Val(自定义标记图标(第几个).Tag))
                                WriteAddress(进程句柄, 紫方标记内存(第几个), Val(自定义标记图标(第几个).Tag))
                            End If
                        Next
                        ' Marking the state 1 stops repeated writes for the rest of this game.
                        ' Example: "1234|0" with seat 2 writes once and becomes "1234|1".
                        sender.tag = 句柄 & "|1"
                    End If
                Else
                    ' Back at seat 0 the state returns to 0, so the marks are written again when
                    ' the next game starts.
                    sender.tag = 句柄 & "|0"
                End If
                CloseHandle(进程句柄)
            Catch
            End Try
        Else
            ' Same cleanup as 复盘窗口_Tick: drop the handle from HwndList, then stop and dispose this
            ' timer.
            For 第几个 = 0 To HwndList.Items.Count - 1
                If HwndList.Items(第几个) = 句柄 Then
                    HwndList.Items.Remove(HwndList.Items(第几个))
                    Exit For
                End If
            Next
            sender.Enabled = False
            sender.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the form as a 1×1 window off-screen; it still has to load, because its timers run on
    ''' it and the watcher raises events through it.
    ''' </summary>
    Private Sub 进程监控页_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Left = -Me.Width * 2
        Me.Top = -Me.Height * 2
        Me.Height = 1
        Me.Width = 1
    End Sub
    ''' <summary>
    ''' Any resize, minimise or maximise puts the form back to 1×1 at -100,-100 in the normal state,
    ''' so it never comes into view.
    ''' </summary>
    Private Sub 进程监控页_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Me.Height = 1
        Me.Width = 1
        Me.Top = -100
        Me.Left = -100
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Each new *.jgs file under the watched folder arrives here, on the UI thread through
    ''' SynchronizingObject.
    ''' </summary>
    Private Sub 复盘监控_Created(sender As Object, e As FileSystemEventArgs) Handles 复盘监控.Created
        Dim 码 As String = 会员购买激活页.激活码.Text
        Dim 位 As String = 设置页.ACT.Tag
        If StrReverse(码) <> 位 Then Exit Sub
        Dim 时间 As String
        Dim 文件名 As String
        时间 = Format(Now, "yyyy_M_d_H_m")
        文件名 = e.Name
        文件名 = Replace(文件名, ".jgs", "")
        文件名 = 文件名.Substring(5)
        ' After ".jgs" is removed and the first five characters are dropped, the rest must equal
        ' the current minute stamp. The format has no zero padding, so 9:05 gives "9_5"; only a
        ' replay written in the current minute passes.
        If 文件名 = 时间 Then
            If 设置页.游戏结束后自动打开复盘.Checked Then
                ' After a 1.5 s pause the replay is started through its file association.
                Call Delay(1500)
                Dim 复盘弹出 As New Process
                With 复盘弹出
                    .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                    .StartInfo.FileName = e.FullPath
                    .Start()
                    .Dispose()
                End With
            End If
            If 设置页.记录对战QQ.Checked And 游戏信息页.Visible Then
                ' Rows 0–2 of the info list give the three other players' accounts; "未知" marks an
                ' unknown one.
                Dim 信息(2) As String
                Dim 方1 As Integer
                Dim 方2 As Integer
                Dim 方3 As Integer
                信息(0) = 游戏信息页.信息列表View.Items(0).SubItems(1).Text
                信息(1) = 游戏信息页.信息列表View.Items(1).SubItems(1).Text
                信息(2) = 游戏信息页.信息列表View.Items(2).SubItems(1).Text
                复盘管理页.Show()
                复盘管理页.Top = -复盘管理页.Height * 2
                复盘管理页.Left = -复盘管理页.Width * 2
                复盘管理页.初始化棋子.PerformClick()
                复盘管理页.加载复盘.Tag = e.FullPath
                复盘管理页.加载复盘.PerformClick()
                ' By now the replay has been loaded into the off-screen 复盘管理页, so its per-colour
                ' layout arrays and name labels are filled; each buffer is replaced by one of
                ' those arrays below.
                Dim 布局1(49) As Byte, 布局2(49) As Byte, 布局3(49) As Byte
                ' Maps the own colour to the three other seats: row 0 gets (own+2) mod 4, row 1
                ' (own+1) mod 4, row 2 (own+3) mod 4; own 1 gives 3, 2, 0. Any other value leaves
                ' all three at 0, red.
                Select Case 复盘己方颜色
                    Case 0
                        方1 = 2
                        方2 = 1
                        方3 = 3
                    Case 1
                        方1 = 3
                        方2 = 2
                        方3 = 0
                    Case 2
                        方1 = 0
                        方2 = 3
                        方3 = 1
                    Case 3
                        方1 = 1
                        方2 = 0
                        方3 = 2
                End Select
                ' One flag serves all three blocks and is reset after each write, so one seat's
                ' save cannot carry into the next.
                Dim 是否存储 As Boolean = False
                Dim 名1 As String = ""
                Dim 名2 As String = ""
                Dim 名3 As String = ""
                ' TIME is written for every known account, even when that seat's save item is off
                ' and no layout file follows.
                If 信息(0) <> "未知" Then
                    Directory.CreateDirectory(布局记录文件夹路径 & 信息(0) & "\")
                    WriteINI("", "TIME", Now.ToString("yyyy-MM-dd HH:mm:ss"), 布局记录文件夹路径 & 信息(0) & "\QQ.ini")
                    ' A layout is saved only when the save menu item for that colour has Tag 1;
                    ' its name label is kept with it.
                    Select Case 方1
                        Case 0
                            If 复盘管理页.保存红方ToolStripMenuItem.Tag = 1 Then
                                布局1 = 复盘红棋子布局数组
                                是否存储 = True
                                名1 = 复盘管理页.Label红姓名.Text
                            End If
                        Case 1
                            If 复盘管理页.保存蓝方ToolStripMenuItem.Tag = 1 Then
                                布局1 = 复盘蓝棋子布局数组
                                是否存储 = True
                                名1 = 复盘管理页.Label蓝姓名.Text
                            End If
                        Case 2
                            If 复盘管理页.保存绿方ToolStripMenuItem.Tag = 1 Then
                                布局1 = 复盘绿棋子布局数组
                                是否存储 = True
                                名1 = 复盘管理页.Label绿姓名.Text
                            End If
                        Case 3
                            If 复盘管理页.保存紫方ToolStripMenuItem.Tag = 1 Then
                                布局1 = 复盘紫棋子布局数组
                                是否存储 = True
                                名1 = 复盘管理页.Label紫姓名.Text
                            End If
                    End Select
                    ' The layout goes to a file named by the current second, and NAME is
                    ' overwritten with the latest name.
                    If 是否存储 Then
                        File.WriteAllBytes(布局记录文件夹路径 & 信息(0) & "\" & Now.ToString("yyyy_MM_dd_HH_mm_ss") & ".jql", 布局1)
                        WriteINI("", "NAME", 名1, 布局记录文件夹路径 & 信息(0) & "\QQ.ini")
                        是否存储 = False
                    End If
                End If
                ' Same steps for the account in row 1, using seat 方2.
                If 信息(1) <> "未知" Then
                    Directory.CreateDirectory(布局记录文件夹路径 & 信息(1) & "\")
                    WriteINI("", "TIME", Now.ToString("yyyy-MM-dd HH:mm:ss"), 布局记录文件夹路径 & 信息(1) & "\QQ.ini")
                    Select Case 方2
                        Case 0
                            If 复盘管理页.保存红方ToolStripMenuItem.Tag = 1 Then
                                布局2 = 复盘红棋子布局数组
                                是否存储 = True
                                名2 = 复盘管理页.Label红姓名.Text
                            End If
                        Case 1
                            If 复盘管理页.保存蓝方ToolStripMenuItem.Tag = 1 Then
                                布局2 = 复盘蓝棋子布局数组
                                是否存储 = True
                                名2 = 复盘管理页.Label蓝姓名.Text
                            End If
                        Case 2
                            If 复盘管理页.保存绿方ToolStripMenuItem.Tag = 1 Then
                                布局2 = 复盘绿棋子布局数组
                                是否存储 = True
                                名2 = 复盘管理页.Label绿姓名.Text
                            End If
                        Case 3
                            If 复盘管理页.保存紫方ToolStripMenuItem.Tag = 1 Then
                                布局2 = 复盘紫棋子布局数组
                                是否存储 = True
                                名2 = 复盘管理页.Label紫姓名.Text
                            End If
                    End Select
                    If 是否存储 Then
                        File.WriteAllBytes(布局记录文件夹路径 & 信息(1) & "\" & Now.ToString("yyyy_MM_dd_HH_mm_ss") & ".jql", 布局2)
                        WriteINI("", "NAME", 名2, 布局记录文件夹路径 & 信息(1) & "\QQ.ini")
                        是否存储 = False
                    End If
                End If
                ' Same steps for the account in row 2, using seat 方3.
                If 信息(2) <> "未知" Then
                    Directory.CreateDirectory(布局记录文件夹路径 & 信息(2) & "\")
                    WriteINI("", "TIME", Now.ToString("yyyy-MM-dd HH:mm:ss"), 布局记录文件夹路径 & 信息(2) & "\QQ.ini")
                    Select Case 方3
                        Case 0
                            If 复盘管理页.保存红方ToolStripMenuItem.Tag = 1 Then
                                布局3 = 复盘红棋子布局数组
                                是否存储 = True
                                名3 = 复盘管理页.Label红姓名.Text
                            End If
                        Case 1
                            If 复盘管理页.保存蓝方ToolStripMenuItem.Tag = 1 Then
                                布局3 = 复盘蓝棋子布局数组
                                是否存储 = True
                                名3 = 复盘管理页.Label蓝姓名.Text
                            End If
                        Case 2
                            If 复盘管理页.保存绿方ToolStripMenuItem.Tag = 1 Then
                                布局3 = 复盘绿棋子布局数组
                                是否存储 = True
                                名3 = 复盘管理页.Label绿姓名.Text
                            End If
                        Case 3
                            If 复盘管理页.保存紫方ToolStripMenuItem.Tag = 1 Then
                                布局3 = 复盘紫棋子布局数组
                                是否存储 = True
                                名3 = 复盘管理页.Label紫姓名.Text
                            End If
                    End Select
                    If 是否存储 Then
                        File.WriteAllBytes(布局记录文件夹路径 & 信息(2) & "\" & Now.ToString("yyyy_MM_dd_HH_mm_ss") & ".jql", 布局3)
                        WriteINI("", "NAME", 名3, 布局记录文件夹路径 & 信息(2) & "\QQ.ini")
                        是否存储 = False
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Change events on replay files are received but ignored.
    ''' </summary>
    Private Sub 复盘监控_Changed(sender As Object, e As FileSystemEventArgs) Handles 复盘监控.Changed

    End Sub


End Class
