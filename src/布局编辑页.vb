Imports System.IO
Imports Microsoft.Win32
Imports System.ComponentModel

''' <summary>
''' Edits a 30-square piece layout held in the shared byte array 棋子布局数组 (squares 20 to 49, five per
''' row, six rows) and mirrors each square in the 布局棋子 picture boxes. Layouts are loaded from or
''' saved to .jql files, and the configured folders of such files are browsed in a tree. Several
''' hidden buttons act as callable routines that take their Tag as the argument: 加载布局文件 loads the
''' path in its Tag, 获取声音及配置 reads settings and keeps the sound path in its Tag, and 加载TreeView
''' rebuilds the tree. Loading, random generation and column swaps all write the array first. They
''' then redraw each square by finding the image in 棋颜色 whose Tag equals that square's byte. Two
''' clicks swap two pieces, and the 选中闪烁 timer blinks the first selection until the second click.
''' </summary>
Public Class 布局编辑页
    ''' <summary>
    ''' Holds only the folder list (sections 布局管理 and 目录); the sound settings go to INI文件路径 instead.
    ''' </summary>
    Dim 布局编辑ini文件路径 As String = API常规模块.INI文件夹路径 & "jqledit.ini"
    ''' <summary>
    ''' Current image set for drawing pieces; each entry's Tag is the piece code it draws. It starts
    ''' as the red set and is replaced by 加载布局数组.
    ''' </summary>
    Dim 棋颜色() As PictureBox = A数组变量模块.红色图
    Private Sub 布局编辑页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Creates the shared arrays once; the flag is checked so they are not rebuilt if another
        ' page already did it.
        If A数组变量模块.布局复盘是否定义 = 0 Then A数组变量模块.布局与复盘页定义数组()

        获取声音及配置.PerformClick()
        ' The form is borderless, so sizing it to the BGM panel leaves only that panel on screen.
        ' The helper buttons, lists and text box placed further right and below stay outside the
        ' visible area.
        Me.Size = BGM.Size

        ' Places the settings panel over the board area, just under the 31-pixel title row.
        Panel配置.Top = 31
        Panel配置.Left = 3
        CenterToScreen()
        Me.Icon = 主页.Icon
        ' Every square starts hidden with a fully transparent background, so the designer colours
        ' never show. Squares become visible only when a layout is loaded, generated or redrawn
        ' from the array.
        For C = 20 To 49
            A数组变量模块.布局棋子(C).Visible = False '空棋子不可见
            A数组变量模块.布局棋子(C).BackColor = Color.FromArgb(0, 255, 255, 255) '背景色透明
        Next

    End Sub
    Private Sub BGM标题_MouseDown(sender As Object, e As MouseEventArgs) Handles BGM标题.MouseDown
        ReleaseCapture() '释放鼠标捕获
        ' WM_SYSCOMMAND with the move-by-caption code hands the drag to Windows, so the borderless
        ' window can be dragged by its title label. Releasing the mouse capture first lets the
        ' system take over the drag.
        SendMessage(Handle, &H112, &HF012, 0)
    End Sub
    ''' <summary>
    ''' Passes the chosen path through 加载布局文件.Tag and reuses that button's handler, the same route a
    ''' tree selection takes.
    ''' </summary>
    Private Sub 打开_Click(sender As Object, e As EventArgs) Handles 调入布局.Click
        If 打开对话框.ShowDialog = DialogResult.OK Then
            加载布局文件.Tag = 打开对话框.FileName
            加载布局文件.PerformClick()
        End If
    End Sub
    Private Sub 保存_Click(sender As Object, e As EventArgs) Handles 保存.Click
        If 保存对话框.ShowDialog = DialogResult.OK Then
            ' Appends the extension when the name contains no ".jql", so the file matches the
            ' tree's *.jql filter.
            If InStr(保存对话框.FileName, ".jql") = 0 Then 保存对话框.FileName = 保存对话框.FileName & ".jql"
            ' Writes the whole shared array as it is. The loader accepts only files whose last
            ' index is 49, that is 50 bytes, and reads squares 20–49 from them.
            File.WriteAllBytes(保存对话框.FileName, A数组变量模块.棋子布局数组)
            Dim 当前布局名称 As New FileInfo(保存对话框.FileName)
            ' Shows the saved name, then rebuilds the tree so the new file appears in it.
            Label布局名称.Text = "当前布局：" & 当前布局名称.Name
            刷新列表.PerformClick()
        End If
    End Sub
    Private Sub 棋20_MouseLeave(sender As Object, e As EventArgs) Handles 棋20.MouseLeave, 棋21.MouseLeave, 棋22.MouseLeave, 棋23.MouseLeave, 棋24.MouseLeave, 棋25.MouseLeave, 棋26.MouseLeave, 棋27.MouseLeave, 棋28.MouseLeave, 棋29.MouseLeave, 棋30.MouseLeave, 棋31.MouseLeave, 棋32.MouseLeave, 棋33.MouseLeave, 棋34.MouseLeave, 棋35.MouseLeave, 棋36.MouseLeave, 棋37.MouseLeave, 棋38.MouseLeave, 棋39.MouseLeave, 棋40.MouseLeave, 棋41.MouseLeave, 棋42.MouseLeave, 棋43.MouseLeave, 棋44.MouseLeave, 棋45.MouseLeave, 棋46.MouseLeave, 棋47.MouseLeave, 棋48.MouseLeave, 棋49.MouseLeave
        棋边框.Visible = False
    End Sub
    ''' <summary>
    ''' The frame panel is 42×33 and a square is 36×27, so shifting it 3 pixels up and left draws a
    ''' 3-pixel border on every side.
    ''' </summary>
    Private Sub 棋20_MouseHover(sender As Object, e As EventArgs) Handles 棋20.MouseHover, 棋21.MouseHover, 棋22.MouseHover, 棋23.MouseHover, 棋24.MouseHover, 棋25.MouseHover, 棋26.MouseHover, 棋27.MouseHover, 棋28.MouseHover, 棋29.MouseHover, 棋30.MouseHover, 棋31.MouseHover, 棋32.MouseHover, 棋33.MouseHover, 棋34.MouseHover, 棋35.MouseHover, 棋36.MouseHover, 棋37.MouseHover, 棋38.MouseHover, 棋39.MouseHover, 棋40.MouseHover, 棋41.MouseHover, 棋42.MouseHover, 棋43.MouseHover, 棋44.MouseHover, 棋45.MouseHover, 棋46.MouseHover, 棋47.MouseHover, 棋48.MouseHover, 棋49.MouseHover
        棋边框.Top = sender.TOP - 3
        棋边框.Left = sender.LEFT - 3
        棋边框.Visible = True
    End Sub
    ''' <summary>
    ''' The first click stores the square's Tag in the timer and starts it blinking. A second click
    ''' on the same square restores its image and cancels the selection. A click on another square
    ''' swaps the two codes if the placement rules allow it.
    ''' </summary>
    Private Sub 棋20_Click(sender As Object, e As EventArgs) Handles 棋20.Click, 棋21.Click, 棋22.Click, 棋23.Click, 棋24.Click, 棋25.Click, 棋26.Click, 棋27.Click, 棋28.Click, 棋29.Click, 棋30.Click, 棋31.Click, 棋32.Click, 棋33.Click, 棋34.Click, 棋35.Click, 棋36.Click, 棋37.Click, 棋38.Click, 棋39.Click, 棋40.Click, 棋41.Click, 棋42.Click, 棋43.Click, 棋44.Click, 棋45.Click, 棋46.Click, 棋47.Click, 棋48.Click, 棋49.Click
        If 播放声音开关.Checked = True Then
            ' The sound path lives in 获取声音及配置.Tag, which that button's handler fills. An empty Tag
            ' or a missing file plays nothing.
            If 获取声音及配置.Tag <> "" Then
                If File.Exists(获取声音及配置.Tag) Then My.Computer.Audio.Play(获取声音及配置.Tag)
            End If
        End If
        If 选中闪烁.Enabled = False Then
            选中闪烁.Tag = sender.TAG
            选中闪烁.Enabled = True
        Else
            If 选中闪烁.Tag <> sender.TAG Then
                ' Both codes are read as strings, so they are compared below with "2", "3" and
                ' "4".
                Dim A棋子 As String = 棋子布局数组(选中闪烁.Tag)
                Dim B棋子 As String = 棋子布局数组(sender.TAG)
                ' Rules are checked for both pieces, using the code table in TextBox1. 军棋 (2) may
                ' stand only on 46 or 48, 地雷 (3) only above 39, which is the last two rows, and 炸弹
                ' (4) only above 24, which means not in the first row. A failing rule returns
                ' while the timer still runs, so the first selection keeps blinking and another
                ' target can be tried.
                If A棋子 = "2" Then
                    If sender.TAG = "46" OrElse sender.TAG = "48" Then
                    Else
                        Exit Sub
                    End If
                End If
                If B棋子 = "2" Then
                    If 选中闪烁.Tag = "46" OrElse 选中闪烁.Tag = "48" Then
                    Else
                        Exit Sub
                    End If
                End If
                If A棋子 = "3" Then
                    ' Tags are strings, but against an Integer they are compared as numbers; for
                    ' example, "45" > 39 is true.
                    If sender.TAG > 39 Then
                    Else
                        Exit Sub
                    End If
                End If
                If B棋子 = "3" Then
                    If 选中闪烁.Tag > 39 Then
                    Else
                        Exit Sub
                    End If
                End If
                If A棋子 = "4" Then
                    If sender.TAG > 24 Then
                    Else
                        Exit Sub
                    End If
                End If
                If B棋子 = "4" Then
                    If 选中闪烁.Tag > 24 Then
                    Else
                        Exit Sub
                    End If
                End If
                A数组变量模块.棋子布局数组(sender.TAG) = A棋子
                A数组变量模块.棋子布局数组(选中闪烁.Tag) = B棋子
                ' Redraws both squares. InitialImage keeps a copy of the new image so the blink
                ' timer and a deselection can restore it.
                For C = 1 To 12
                    If 棋子布局数组(sender.TAG) = 棋颜色(C).Tag Then 布局棋子(sender.TAG).Image = 棋颜色(C).Image : 布局棋子(sender.TAG).InitialImage = 布局棋子(sender.TAG).Image : Exit For
                Next
                For C = 1 To 12
                    If 棋子布局数组(选中闪烁.Tag) = 棋颜色(C).Tag Then 布局棋子(选中闪烁.Tag).Image = 棋颜色(C).Image : 布局棋子(选中闪烁.Tag).InitialImage = 布局棋子(选中闪烁.Tag).Image : Exit For
                Next
            Else
                布局棋子(选中闪烁.Tag).Image = 布局棋子(选中闪烁.Tag).InitialImage
            End If
            选中闪烁.Enabled = False
        End If
    End Sub
    Private Sub 选中闪烁_Tick(sender As Object, e As EventArgs) Handles 选中闪烁.Tick
        ' The timer is the sender here, and its Tag is the selected square. Every 333 ms the image
        ' toggles between Nothing and the copy in InitialImage.
        If 布局棋子(sender.tag).Image Is Nothing Then '有图片为空  无图片有边框
            布局棋子(sender.tag).Image = 布局棋子(sender.tag).InitialImage
        Else
            布局棋子(sender.tag).Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Visible buttons pass focus straight to the off-screen 焦点 button, so they never keep it.
    ''' </summary>
    Private Sub 打开_GotFocus(sender As Object, e As EventArgs) Handles 调入布局.GotFocus, 保存.GotFocus, 设置.GotFocus
        焦点.Focus()
    End Sub
    Private Sub 最小化_Click(sender As Object, e As EventArgs) Handles 最小化.Click
        WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Show() opens the menu first; it is then moved to the mouse pointer.
    ''' </summary>
    Private Sub 设置_Click(sender As Object, e As EventArgs) Handles 设置.Click
        功能菜单.Show()
        功能菜单.Left = MousePosition.X
        功能菜单.Top = MousePosition.Y
    End Sub
    ''' <summary>
    ''' Writes three HKEY_CLASSES_ROOT entries: ".jql" with the default value "jqlfile", the jqlfile
    ''' key, and jqlfile\shell\open\command. The command runs this executable with the opened file
    ''' as a quoted "%1" argument. Writing there usually needs elevated rights; any failure reaches
    ''' the Catch, which shows the error and the administrator hint.
    ''' </summary>
    Private Sub 关联文件_Click(sender As Object, e As EventArgs) Handles 关联文件.Click
        Dim 注册表 = Registry.ClassesRoot
        Try

            Dim 注册表储存空间 = 注册表.CreateSubKey(".jql") '扩展名注册表位置
            注册表储存空间.SetValue("", "jqlfile") '写入注册文件类型的扩展名，，创建一个文件类型标识符为jqlfile的键
            注册表储存空间.Close()
            注册表储存空间 = 注册表.CreateSubKey("jqlfile") '创建一个记录文件类型图标位置的一个子关键字defaulticon
            注册表储存空间.SetValue("DefaultIcon", "") '记录文件图标位置。
            注册表储存空间.Close()
            注册表储存空间 = 注册表.CreateSubKey("jqlfile\shell\open\command")
            注册表储存空间.SetValue("", """" + Application.ExecutablePath + """ ""%1""")
            注册表储存空间.Close()
            MsgBox("已关联布局文件.JQL！", MsgBoxStyle.Information, "已关联！")
            设置BGM.Visible = Not 设置BGM.Visible
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("无法关联，请使用管理员权限打开后关联！", MsgBoxStyle.Information, "无法关联！")
        End Try
    End Sub
    ''' <summary>
    ''' Column k holds squares 20+k, 25+k … 45+k, so this swaps 20↔24, 25↔29 … 45↔49. Both columns
    ''' are copied to the temporary arrays first, so neither side overwrites values before they are
    ''' read.
    ''' </summary>
    Private Sub 一五互换_Click(sender As Object, e As EventArgs) Handles 一五互换.Click
        '记录互换位置
        第一列棋子布局(0) = 棋子布局数组(20)
        第一列棋子布局(1) = 棋子布局数组(25)
        第一列棋子布局(2) = 棋子布局数组(30)
        第一列棋子布局(3) = 棋子布局数组(35)
        第一列棋子布局(4) = 棋子布局数组(40)
        第一列棋子布局(5) = 棋子布局数组(45)
        第五列棋子布局(0) = 棋子布局数组(24)
        第五列棋子布局(1) = 棋子布局数组(29)
        第五列棋子布局(2) = 棋子布局数组(34)
        第五列棋子布局(3) = 棋子布局数组(39)
        第五列棋子布局(4) = 棋子布局数组(44)
        第五列棋子布局(5) = 棋子布局数组(49)

        '交换一五位置
        棋子布局数组(20) = 第五列棋子布局(0)
        棋子布局数组(25) = 第五列棋子布局(1)
        棋子布局数组(30) = 第五列棋子布局(2)
        棋子布局数组(35) = 第五列棋子布局(3)
        棋子布局数组(40) = 第五列棋子布局(4)
        棋子布局数组(45) = 第五列棋子布局(5)
        棋子布局数组(24) = 第一列棋子布局(0)
        棋子布局数组(29) = 第一列棋子布局(1)
        棋子布局数组(34) = 第一列棋子布局(2)
        棋子布局数组(39) = 第一列棋子布局(3)
        棋子布局数组(44) = 第一列棋子布局(4)
        棋子布局数组(49) = 第一列棋子布局(5)

        '改变图片
        For C = 20 To 49
            ' Redraws all 30 squares from the array; writing the matched Tag back leaves the byte
            ' unchanged.
            For A = 0 To 12
                If 棋子布局数组(C) = 棋颜色(A).Tag Then 布局棋子(C).Image = 棋颜色(A).Image : 布局棋子(C).InitialImage = 布局棋子(C).Image : 棋子布局数组(C) = 棋颜色(A).Tag : Exit For
            Next
        Next

        设置BGM.Visible = False
    End Sub
    ''' <summary>
    ''' Swaps 21+5r with 23+5r and leaves the middle column 22…47 in place. The empty squares 26↔28
    ''' and 36↔38 swap with each other, so the empties stay where they were, and 46↔48 keeps the 军棋
    ''' on an allowed square.
    ''' </summary>
    Private Sub 二四互换_Click(sender As Object, e As EventArgs) Handles 二四互换.Click
        '记录互换位置
        第二列棋子布局(0) = 棋子布局数组(21)
        第二列棋子布局(1) = 棋子布局数组(26)
        第二列棋子布局(2) = 棋子布局数组(31)
        第二列棋子布局(3) = 棋子布局数组(36)
        第二列棋子布局(4) = 棋子布局数组(41)
        第二列棋子布局(5) = 棋子布局数组(46)
        第四列棋子布局(0) = 棋子布局数组(23)
        第四列棋子布局(1) = 棋子布局数组(28)
        第四列棋子布局(2) = 棋子布局数组(33)
        第四列棋子布局(3) = 棋子布局数组(38)
        第四列棋子布局(4) = 棋子布局数组(43)
        第四列棋子布局(5) = 棋子布局数组(48)

        '交换二四位置
        棋子布局数组(21) = 第四列棋子布局(0)
        棋子布局数组(26) = 第四列棋子布局(1)
        棋子布局数组(31) = 第四列棋子布局(2)
        棋子布局数组(36) = 第四列棋子布局(3)
        棋子布局数组(41) = 第四列棋子布局(4)
        棋子布局数组(46) = 第四列棋子布局(5)
        棋子布局数组(23) = 第二列棋子布局(0)
        棋子布局数组(28) = 第二列棋子布局(1)
        棋子布局数组(33) = 第二列棋子布局(2)
        棋子布局数组(38) = 第二列棋子布局(3)
        棋子布局数组(43) = 第二列棋子布局(4)
        棋子布局数组(48) = 第二列棋子布局(5)
        '改变图片
        For C = 20 To 49
            For A = 0 To 12
                If 棋子布局数组(C) = 棋颜色(A).Tag Then 布局棋子(C).Image = 棋颜色(A).Image : 布局棋子(C).InitialImage = 布局棋子(C).Image : 棋子布局数组(C) = 棋颜色(A).Tag : Exit For
            Next
        Next

        设置BGM.Visible = False
    End Sub
    Private Sub 第一列与第五列互换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第一列与第五列互换ToolStripMenuItem.Click
        一五互换.PerformClick()
    End Sub
    Private Sub 第二列与第四列互换ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第二列与第四列互换ToolStripMenuItem.Click
        二四互换.PerformClick()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Panel配置.Visible = False
    End Sub
    Private Sub 保存对话框_FileOk(sender As Object, e As CancelEventArgs) Handles 保存对话框.FileOk

    End Sub
    Private Sub 随机布局ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 随机布局ToolStripMenuItem.Click
        随机布局.PerformClick()
    End Sub
    ''' <summary>
    ''' Fills a 50-entry scratch array, placing the most restricted pieces first, then copies
    ''' squares 20–49 into the shared array.
    ''' </summary>
    Private Sub 随机布局_Click(sender As Object, e As EventArgs) Handles 随机布局.Click
        Dim 随机棋盘(0 To 49) As Byte
        Dim 随机数 As New Random()

        ' A nonzero mark on the five empty squares keeps every random draw off them; they are set
        ' back to 0 before the copy.
        随机棋盘(26) = 20
        随机棋盘(28) = 20
        随机棋盘(32) = 20
        随机棋盘(36) = 20
        随机棋盘(38) = 20

        ' Next(1, 3) returns 1 or 2, so the 军棋 goes to 46 or 48 with equal odds.
        Dim 位置 As Integer = 随机数.Next(1, 3)
        If 位置 = 1 Then 随机棋盘(46) = 2 Else 随机棋盘(48) = 2

        ' Places three 地雷 in 40–49, since Next's upper bound is exclusive. Decrementing C when a
        ' square is taken repeats that iteration, so the loop ends only after three free squares
        ' are filled.
        For C = 0 To 2
            位置 = 随机数.Next(40, 50)
            If 随机棋盘(位置) = 0 Then 随机棋盘(位置) = 3 Else C = C - 1 '后排
        Next
        ' Places two 炸弹 anywhere in 25–49, using the same retry.
        For C = 0 To 1
            位置 = 随机数.Next(25, 50)
            If 随机棋盘(位置) = 0 Then 随机棋盘(位置) = 4 Else C = C - 1
        Next

        ' The other 19 codes come from List1. In total, 1+3+2+19 = 25 pieces, which equals 30
        ' squares minus 5 empty ones, so every retry loop ends and every non-empty square gets
        ' filled.
        Dim 其余棋子(0 To 18) As Byte
        For C = 0 To 18
            其余棋子(C) = List1.Items(C)
        Next
        ' These pieces may land anywhere in 20–49, the first row included.
        For C = 0 To 18
            位置 = 随机数.Next(20, 50)
            If 随机棋盘(位置) = 0 Then 随机棋盘(位置) = 其余棋子(C) Else C = C - 1
        Next
        随机棋盘(26) = 0
        随机棋盘(28) = 0
        随机棋盘(32) = 0
        随机棋盘(36) = 0
        随机棋盘(38) = 0

        For C = 20 To 49
            A数组变量模块.棋子布局数组(C) = 随机棋盘(C)
        Next
        For C = 20 To 49
            For a = 0 To 12
                ' Redraws each square.
                If 棋子布局数组(C) = 棋颜色(a).Tag Then 布局棋子(C).Image = 棋颜色(a).Image : 布局棋子(C).InitialImage = 布局棋子(C).Image : Exit For
            Next
        Next

        ' Only the five empty squares stay hidden.
        For C = 20 To 49
            Select Case True
                Case C = 26 OrElse C = 28 OrElse C = 32 OrElse C = 36 OrElse C = 38
                    布局棋子(C).Visible = False
                Case Else
                    布局棋子(C).Visible = True
            End Select
        Next

        ' H, m and s are unpadded, so 14:03:07 gives a suffix ending in "1437". The same stamp
        ' names both the default save file and the label.
        Dim 保存时间 = Format(Now, "MM_dd_Hms")
        保存对话框.FileName = "随机布局" & 保存时间
        Label布局名称.Text = "当前布局：随机布局" & 保存时间
        保存.Enabled = True

    End Sub
    Private Sub 打开配置_Click(sender As Object, e As EventArgs) Handles 打开配置.Click
        Panel配置.Visible = True
    End Sub
    Private Sub 获取声音文件路径_Click(sender As Object, e As EventArgs) Handles 获取声音及配置.Click
        Dim SL As String
        ' A stored "0" unchecks the box. Any other value, including a missing one, keeps the
        ' designer's checked default.
        SL = GetINI("布局编辑", "播放声音", "", INI文件路径)
        If SL = "0" Then 播放声音开关.Checked = False
        SL = GetINI("布局编辑", "SelectWAV", "", INI文件路径)
        ' A stored path is used only if its file still exists. An empty value instead reads the
        ' game folder from a current-user registry key, builds the sound path from it and stores
        ' that path whether or not the file exists. Registry errors are ignored, and the click
        ' handler checks existence again before playing.
        If SL <> "" Then
            If File.Exists(SL) Then 获取声音及配置.Tag = SL
        Else
            Try
                Dim 当前用户 = Registry.CurrentUser
                Dim 游戏注册表项 = 当前用户.OpenSubKey("Software\Tencent\QQGame\SYS", True)
                If 游戏注册表项 IsNot Nothing Then
                    Dim 游戏目录 = 游戏注册表项.GetValue("tempestrootdirectory")
                    SL = 游戏目录 & "\MiniGames\junqiRPG\res\Select.wav"
                    WriteINI("布局编辑", "SelectWAV", SL, INI文件路径)
                    获取声音及配置.Tag = SL
                End If
            Catch

            End Try
        End If
        '布局目录处理
        Dim 目录总数 As String = GetINI("布局管理", "目录总数", "", 布局编辑ini文件路径)
        ' Val turns a missing count into 0, so the path box shows the prompt and no tree is built.
        ' Entries are read from keys 1 up to the count.
        If Val(目录总数) > 0 Then
            For c As Integer = 1 To 目录总数
                ListBox布局目录.Items.Add(GetINI("目录", c, "", 布局编辑ini文件路径))
            Next
            加载TreeView.PerformClick()
        Else
            TextBox文件路径.Text = "未发现目录，请打开配置进行添加！"
        End If
    End Sub
    Private Sub 播放声音开关_Click(sender As Object, e As EventArgs) Handles 播放声音开关.Click
        ' Saves "0" or "1"; only "0" is read back as off.
        If sender.CHECKED = False Then
            WriteINI("布局编辑", "播放声音", "0", INI文件路径)
        Else
            WriteINI("布局编辑", "播放声音", "1", INI文件路径)
        End If
    End Sub
    Private Sub 打开对话框_FileOk(sender As Object, e As CancelEventArgs) Handles 打开对话框.FileOk

    End Sub
    ''' <summary>
    ''' Focus goes to the off-screen button whenever the form loses activation.
    ''' </summary>
    Private Sub 布局编辑页_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        焦点.Focus()
    End Sub
    Private Sub FlowLayoutPanel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub
    ''' <summary>
    ''' With the settings panel open, the close button only closes the panel. Otherwise, when 主页.Tag
    ''' is "JQL" and 复盘管理页 is not visible, the whole program exits through 主页's exit item; in every
    ''' other case the form just hides.
    ''' </summary>
    Private Sub BGM关闭_Click(sender As Object, e As EventArgs) Handles BGM关闭.Click
        If Panel配置.Visible = True Then
            Panel配置.Visible = False
        Else
            If 主页.Tag = "JQL" Then
                If 复盘管理页.Visible = True Then
                    Me.Hide()
                Else
                    主页.退出ToolStripMenuItem.PerformClick()
                    Exit Sub
                End If
            Else
                Me.Hide()
            End If
        End If
    End Sub
    Private Sub 布局编辑页_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' The borderless window never stays maximized; a maximize snaps back to normal.
        If Me.WindowState = FormWindowState.Maximized Then Me.WindowState = FormWindowState.Normal '窗口不允许最大化
    End Sub
    ''' <summary>
    ''' sender.TAG is the file path; any read error, such as a missing file, is shown in a message
    ''' box.
    ''' </summary>
    Private Sub 加载布局_Click(sender As Object, e As EventArgs) Handles 加载布局文件.Click
        Try
            Dim 布局 As Byte() = File.ReadAllBytes(sender.TAG)
            ' Requires exactly 50 bytes (last index 49); a 49-byte file, for example, is rejected
            ' before anything changes.
            If UBound(布局) = 49 Then Else MsgBox("请选择正确的文件！", vbInformation, "错误！") : Exit Sub

            For C = 20 To 49
                For a = 0 To 12
                    ' Only bytes that match one of the 13 image tags are copied. A byte that
                    ' matches none leaves that square's earlier byte and image as they were.
                    If 布局(C) = 棋颜色(a).Tag Then 布局棋子(C).InitialImage = 棋颜色(a).Image : 布局棋子(C).Image = 棋颜色(a).Image : 棋子布局数组(C) = 布局(C) : Exit For
                Next
            Next

            For C = 20 To 49
                Select Case True
                    Case C = 26 OrElse C = 28 OrElse C = 32 OrElse C = 36 OrElse C = 38
                        布局棋子(C).Visible = False
                    Case Else
                        布局棋子(C).Visible = True
                End Select
            Next
            Dim 布局名字 As New FileInfo(sender.TAG)

            ' Presets the save dialog to the loaded path, so a save offers to overwrite the same
            ' file.
            Label布局名称.Text = "当前布局：" & 布局名字.Name
            保存对话框.FileName = sender.TAG

            保存.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A drop only displays the last dropped path; nothing is loaded.
    ''' </summary>
    Private Sub BGM_DragDrop(sender As Object, e As DragEventArgs) Handles BGM.DragDrop, 布局BGM.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim strList() As String
            Try
                strList = CType(e.Data.GetData(DataFormats.FileDrop), String())
                MsgBox(strList(strList.Length - 1))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Tags 0–3 choose the colour set, and any other value keeps the current one. The board is
    ''' redrawn from the shared array without reading a file.
    ''' </summary>
    Private Sub 加载布局数组_Click(sender As Object, e As EventArgs) Handles 加载布局数组.Click
        Select Case sender.tag
            Case 0
                棋颜色 = 红色图
            Case 1
                棋颜色 = 蓝色图
            Case 2
                棋颜色 = 绿色图
            Case 3
                棋颜色 = 紫色图
        End Select

        Try
            For C = 20 To 49
                For a = 0 To 12
                    If 棋子布局数组(C) = 棋颜色(a).Tag Then 布局棋子(C).InitialImage = 棋颜色(a).Image : 布局棋子(C).Image = 棋颜色(a).Image : Exit For
                Next
                Select Case True
                    Case C = 26 OrElse C = 28 OrElse C = 32 OrElse C = 36 OrElse C = 38
                        布局棋子(C).Visible = False
                    Case Else
                        布局棋子(C).Visible = True
                End Select
            Next
            Label布局名称.Text = "当前布局：复盘布局"
            保存.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one folder node with its .jql files under 上级节点, then recurses into each subfolder. The
    ''' file count is accumulated in Label布局总数.Tag.
    ''' </summary>
    Sub AddDirectory(ByVal 上级目录 As String, ByVal 当前目录 As String, ByVal 上级节点 As TreeNode)
        Dim i As Integer
        Dim ExpandNode As New TreeNode
        With ExpandNode
            ' Replace with count 1 removes only the first occurrence of the parent path plus
            ' backslash; for example, parent "root" and current "root\sub" give "sub".
            .Text = Replace(当前目录, 上级目录 & "\", "", 1, 1)
            .Tag = 当前目录
            .ImageIndex = 2
            .SelectedImageIndex = 3
        End With

        Try
            Dim File() As String = Directory.GetFiles(当前目录, "*.jql")
            ' GetUpperBound(0)+1 is the file count: 3 files give 2+1, and an empty folder gives
            ' -1+1, which adds nothing.
            Label布局总数.Tag = (Label布局总数.Tag + File.GetUpperBound(0)) + 1
            For i = 0 To File.GetUpperBound(0)
                Dim expandFile As New TreeNode
                With expandFile
                    .Text = Replace(File(i), 当前目录 & "\", "", 1, 1)
                    .Tag = File(i)
                    .ImageIndex = 0
                    .SelectedImageIndex = 1
                End With
                ExpandNode.Nodes.Add(expandFile)
            Next
        Catch ee As Exception
        End Try

        上级节点.Nodes.Add(ExpandNode)
        ' Lets the window repaint between folders during a long scan.
        Application.DoEvents()
        Dim Directorys() As String
        Try
            Directorys = Directory.GetDirectories(当前目录)
            For i = 0 To Directorys.GetUpperBound(0)
                ' A subfolder whose path contains "$" or "System" is skipped; its later siblings are
                ' still added.
                If InStr(Directorys(i), "$") <> 0 Or InStr(Directorys(i), "System") <> 0 Then
                    Continue For
                End If
                AddDirectory(当前目录, Directorys(i), ExpandNode)
            Next
        Catch ee As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the whole tree from the folder list; roots that no longer exist are skipped without
    ''' a message.
    ''' </summary>
    Private Sub 加载TreeView_Click(sender As Object, e As EventArgs) Handles 加载TreeView.Click
        Dim rootDir As String
        Dim i As Integer
        Label布局总数.Tag = 0
        TreeView目录.Nodes.Clear()
        TextBox文件路径.Text = ""
        For i = 0 To ListBox布局目录.Items.Count - 1
            rootDir = ListBox布局目录.Items(i)
            If Directory.Exists(rootDir) Then
                Dim ExpandNode As New TreeNode
                Dim dirinfo As New DirectoryInfo(rootDir)
                With ExpandNode
                    .Text = dirinfo.Name
                    .Tag = rootDir
                    .ImageIndex = 2
                    .SelectedImageIndex = 3
                End With

                Try
                    Dim File() As String = Directory.GetFiles(rootDir, "*.jql")
                    Label布局总数.Tag = (Label布局总数.Tag + File.GetUpperBound(0)) + 1
                    For j = 0 To File.GetUpperBound(0)
                        Dim expandFile As New TreeNode
                        With expandFile
                            .Text = Replace(File(j), rootDir & "\", "", 1, 1)
                            .Tag = File(j)
                            .ImageIndex = 0
                            .SelectedImageIndex = 1
                        End With
                        ExpandNode.Nodes.Add(expandFile)
                    Next
                Catch ee As Exception
                End Try

                TreeView目录.Nodes.Add(ExpandNode)

                Dim Directorys() As String = Directory.GetDirectories(rootDir)
                For j = 0 To Directorys.GetUpperBound(0)
                    AddDirectory(rootDir, Directorys(j), ExpandNode)
                Next
            End If
        Next
        ' Shows the total that AddDirectory and the root loop accumulated in the Tag.
        Label布局总数.Text = "布局总数：" & Label布局总数.Tag
    End Sub

    ''' <summary>
    ''' Selecting a file node loads that layout; folder nodes only show their path.
    ''' </summary>
    Private Sub TreeView目录_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView目录.AfterSelect
        Dim 选中路径 As String = TreeView目录.SelectedNode.Tag
        TextBox文件路径.Text = 选中路径
        If InStr(选中路径, ".jql") <> 0 Then
            If File.Exists(选中路径) Then
                加载布局文件.Tag = TreeView目录.SelectedNode.Tag
                加载布局文件.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete stays enabled only while a folder is selected.
    ''' </summary>
    Private Sub ListBox布局目录_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox布局目录.SelectedIndexChanged
        If ListBox布局目录.SelectedIndex >= 0 Then
            删除目录.Enabled = True
        Else
            删除目录.Enabled = False
        End If
    End Sub
    Private Sub 刷新列表_Click(sender As Object, e As EventArgs) Handles 刷新列表.Click
        加载TreeView.PerformClick()
    End Sub

    ''' <summary>
    ''' Rewrites the count and every entry from 1 to n, so the keys stay contiguous. Higher keys
    ''' left over from a removal are ignored, because reading stops at the count.
    ''' </summary>
    Private Sub 添加目录_Click(sender As Object, e As EventArgs) Handles 添加目录.Click
        Dim i As Integer
        If 选择文件夹.ShowDialog = DialogResult.OK Then
            ListBox布局目录.Items.Add(选择文件夹.SelectedPath)
            WriteINI("布局管理", "目录总数", ListBox布局目录.Items.Count, 布局编辑ini文件路径)
            For i = 0 To ListBox布局目录.Items.Count - 1
                WriteINI("目录", i + 1, ListBox布局目录.Items(i), 布局编辑ini文件路径)
            Next
            加载TreeView.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the INI in step with the list, just as adding does, then rebuilds the tree.
    ''' </summary>
    Private Sub 删除目录_Click(sender As Object, e As EventArgs) Handles 删除目录.Click
        Dim i As Integer
        ListBox布局目录.Items.Remove(ListBox布局目录.SelectedItem)
        WriteINI("布局管理", "目录总数", ListBox布局目录.Items.Count, 布局编辑ini文件路径)
        For i = 0 To ListBox布局目录.Items.Count - 1
            WriteINI("目录", i + 1, ListBox布局目录.Items(i), 布局编辑ini文件路径)
        Next
        加载TreeView.PerformClick()
    End Sub

End Class
