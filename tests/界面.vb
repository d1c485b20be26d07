Imports System.Collections.Concurrent
Imports System.Linq
Imports System.Threading
Imports 四国军棋记棋器_2018_.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread, as the program runs on its own: the program's default form
''' instances belong to the thread that made them. The program starts once, as 主页 shows.
''' </summary>
Module 界面
    Private ReadOnly 队列 As New BlockingCollection(Of Action)
    Private ReadOnly 线程 As Thread = 开线程()

    Private Function 开线程() As Thread
        Dim t As New Thread(Sub()
                                For Each 动作 In 队列.GetConsumingEnumerable()
                                    动作()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the action on the program's thread, with the program started, and waits for it.</summary>
    Public Sub 运行(ByVal 动作 As Action)
        Dim 失败 As Exception = Nothing
        Using 完成 As New ManualResetEventSlim()
            队列.Add(Sub()
                       Try
                           启动()
                           动作()
                           If 错误.Count > 0 Then Throw New AggregateException(错误.ToArray())
                       Catch ex As Exception
                           失败 = ex
                       Finally
                           错误.Clear()
                           完成.Set()
                       End Try
                   End Sub)
            完成.Wait()
        End Using
        If 失败 IsNot Nothing Then Throw New Exception(失败.ToString(), 失败)
    End Sub

    Private 已启动 As Boolean
    ''' <summary>What the program's own event handlers threw while messages were handled.</summary>
    Private ReadOnly 错误 As New List(Of Exception)

    Private Sub 启动()
        If 已启动 Then Return
        已启动 = True
        Dim 桌面 = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        IO.Directory.CreateDirectory(桌面)
        AddHandler System.Windows.Forms.Application.ThreadException, Sub(o, e) 错误.Add(e.Exception)
        关闭对话框(Sub() MyProject.Forms.主页.Show())
        处理消息()
    End Sub

    Public ReadOnly Property 配置文件 As String
        Get
            Return INI文件路径
        End Get
    End Property

    Public Sub 处理消息(Optional ByVal 毫秒 As Integer = 50)
        Dim 到时 = Date.Now.AddMilliseconds(毫秒)
        Do
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(5)
        Loop While Date.Now < 到时
    End Sub

    ''' <summary>Closes the message boxes that the action opens, as a user answering them would.</summary>
    Public Function 关闭对话框(ByVal 动作 As Action) As List(Of String)
        Dim 文字 As New List(Of String)
        应答(Sub(f)
               If Not f.GetType().Name.Contains("MessageBox") Then Return
               文字.Add(f.Text & "|" & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f)))
               Dim 按钮 = f.Controls.OfType(Of Button)().FirstOrDefault()
               If 按钮 IsNot Nothing Then 按钮.PerformClick() Else f.Close()
           End Sub, 动作)
        Return 文字
    End Function

    ''' <summary>
    ''' Answers the file or folder dialog that the action opens, as a user choosing 路径 would: the
    ''' file name box gets the path (a folder dialog keeps the SelectedPath the test gave it).
    ''' Returns the names that the dialog's file list showed.
    ''' </summary>
    Public Function 选择路径(ByVal 路径 As String, ByVal 动作 As Action) As List(Of String)
        Dim 列出 As New List(Of String)
        应答(Sub(f)
               If f.GetType().Name <> "DialogForm" Then Return
               列出.AddRange(f.Controls.OfType(Of ListView)().SelectMany(Function(l) l.Items.Cast(Of ListViewItem)()).Select(Function(i) i.Text))
               Dim 文件名 = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
               If 文件名 IsNot Nothing Then 文件名.Text = 路径
               f.Controls.OfType(Of Button)().First(Function(b) {"Save", "Open", "OK"}.Contains(b.Text)).PerformClick()
           End Sub, 动作)
        Return 列出
    End Function

    ''' <summary>Runs the action while every open window is handed to 处理 five times a second.</summary>
    Private Sub 应答(ByVal 处理 As Action(Of Form), ByVal 动作 As Action)
        Dim 计时 As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler 计时.Tick, Sub()
                                For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
                                    处理(f)
                                Next
                            End Sub
        计时.Start()
        Try
            动作()
        Finally
            计时.Stop()
        End Try
    End Sub

    ''' <summary>The colour the screen shows at a point, as the user sees it.</summary>
    Public Function 屏幕色(ByVal 点 As Point) As Color
        Using 屏 As New Bitmap(1, 1)
            Using g = Graphics.FromImage(屏)
                g.CopyFromScreen(点, Point.Empty, 屏.Size)
            End Using
            Return 屏.GetPixel(0, 0)
        End Using
    End Function

    Public Function 新文件夹() As String
        Dim 路径 = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(路径)
        Return 路径
    End Function

    ''' <summary>
    ''' Installs the game as its client leaves it: the registry value names 根/QQGame/, and the game's
    ''' Info.ini beside it names the replay folder 根/复盘. Returns the install folder.
    ''' </summary>
    Public Function 游戏已安装(ByVal 根 As String) As String
        IO.Directory.CreateDirectory(根 & "/QQGAME/junqiRPG")
        IO.Directory.CreateDirectory(根 & "/复盘")
        WriteINI("public", "SavePath", 根 & "/复盘", 根 & "/QQGAME/junqiRPG/Info.ini")
        Using 键 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("software\tencent\qqgame\sys")
            键.SetValue("tempestrootdirectory", 根 & "/QQGame/")
        End Using
        Return 根 & "/QQGame/"
    End Function

    ''' <summary>Opens the game client's stand-in window at (x, y) and waits until it can be found.</summary>
    Public Function 开游戏窗口(ByVal x As Integer, ByVal y As Integer) As Process
        Dim p = Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "game-standin"), x & " " & y)
        等游戏窗口(True)
        Return p
    End Function

    Public Sub 关游戏窗口(ByVal p As Process)
        p.Kill()
        p.WaitForExit()
        等游戏窗口(False)
    End Sub

    Private Sub 等游戏窗口(ByVal 存在 As Boolean)
        等到(Function() (ModMem.FindWindow(Nothing, "四国军棋角色版") <> 0) = 存在)
    End Sub

    ''' <summary>Handles messages until 条件 holds, five seconds at the most.</summary>
    Public Sub 等到(ByVal 条件 As Func(Of Boolean))
        For i = 1 To 100
            If 条件() Then Exit For
            处理消息(50)
        Next
    End Sub

    ''' <summary>Calls a private handler of a form, as its event would.</summary>
    Public Sub 调用(ByVal 对象 As Object, ByVal 名称 As String, ParamArray 参数 As Object())
        对象.GetType().GetMethod(名称, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(对象, 参数)
    End Sub
End Module
