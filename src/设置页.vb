Partial Public Class 设置页
    Inherits System.Windows.Forms.Form

    Private Sub 设置_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form fully off-screen, above and to the left of the origin.
        Me.Top = -Me.Height : Me.Left = -Me.Width
        Me.Icon = 主页.Icon : Me.Size = BGM.Size
        关于版本Label.Text = "当前版本 " & 主页.版本日期.Text
        WebBrowser1.ScriptErrorsSuppressed = True
        ' Each loop keeps the last instance it visits: the last processor's ProcessorId and the
        ' last disk's signature.
        Dim CUP As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim CRS As String = ""
        For Each S As System.Management.ManagementObject In CUP.Get()
            CRS = S.Item("ProcessorId")
        Next
        Dim HDS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
        Dim HD As UInteger
        For Each H As System.Management.ManagementObject In HDS.Get()
            HD = H.Item("signature")
        Next
        ' Takes characters 8 to 15 of the processor ID, so that ID must be at least 16 characters
        ' long or Substring throws.
        VC = CRS.Substring(8, 8)
        VC2 = HD.ToString
        Dim RND1 As New Random
        ' Random.Next excludes its upper bound, so this is an 8-digit number from 10000001 to
        ' 88888887.
        RNDC = RND1.Next(10000001, 88888888).ToString
        ' Interleaves one character at a time: VC "ABCDEFGH" with RNDC "12345678" gives
        ' "A1B2C3D4E5F6G7H8".
        For i = 0 To 7
            YM(0) = YM(0) & VC.Substring(i, 1) & RNDC.Substring(i, 1)
        Next
        ' Interleaves in pairs instead. The same inputs give "AB12CD34EF56GH78".
        For i = 0 To 7 Step 2
            YM(1) = YM(1) & VC.Substring(i, 2) & RNDC.Substring(i, 2)
        Next
        YM(2) = StrReverse(YM(0)) : YM(3) = StrReverse(YM(1))
        ' Forces VC2 to exactly 8 characters. Longer values are cut. Shorter ones get the
        ' 7-character padding appended and are then cut, and any length from 1 to 7 plus 7 reaches
        ' at least 8.
        If VC2.Length > 7 Then
            VC2 = VC2.Substring(0, 8)
        Else
            VC2 = VC2 & "LNDTSYM"
            VC2 = VC2.Substring(0, 8)
        End If
        ' Same single-character interleave, now with the disk value, giving 16 characters.
        For i = 0 To 7
            YM(4) = YM(4) & VC.Substring(i, 1) & VC2.Substring(i, 1)
        Next
        ' Replaces the first 4 of the 16 characters with a fixed prefix, so the length stays 16.
        YM(4) = "MEJQ" & YM(4).Substring(4)
        For i = 0 To 7 Step 2
            YM(5) = YM(5) & VC.Substring(i, 2) & VC2.Substring(i, 2)
        Next
        YM(5) = "MESG" & YM(5).Substring(4)
        ' YM(4) to YM(7) are the four strings that an activation response is compared against in
        ' ACT_Tick.
        YM(6) = StrReverse(YM(4)) : YM(7) = StrReverse(YM(5))
        会员购买激活页.机器码.Text = YM(RND1.Next(4, 8))
        ' Every content panel gets the same location, right of the button column and below the
        ' title bar and member panel. Only one is then visible at a time.
        FlowLayoutPanel常规.Left = FlowPanel0.Right - 1 : FlowLayoutPanel常规.Top = 标题栏.Height + 会员信息Panel.Height + 2
        FlowLayoutPanel会员.Location = FlowLayoutPanel常规.Location : FlowLayoutPanel个性装扮.Location = FlowLayoutPanel常规.Location : Panel热键.Location = FlowLayoutPanel常规.Location : Panel关于.Location = FlowLayoutPanel常规.Location : FlowLayoutPanel游戏设置.Location = FlowLayoutPanel常规.Location : FlowLayoutPanel布局复盘.Location = FlowLayoutPanel常规.Location
        ' Opens the general panel first.
        Button常规.PerformClick()
        ' The install directory is joined without a separator, so it must end in a backslash for
        ' the path to resolve.
        Dim 安装目录 As String = GetINI("QQ游戏", "安装目录", "", INI文件路径)
        If IO.Directory.Exists(安装目录) Then
            Dim IF1 As String = 安装目录 & "MiniGames\junqiRPG\DanRank.ini"
            ' Loads 16 rank names, keys "0" to "15", into the rank labels.
            For i = 0 To 15
                军衔等级文本(i).Text = GetINI("DanRank", i.ToString, "", IF1)
            Next
        End If
        Dim IFcustom = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\四国军棋记棋器\CustomBJ.ini"
        If IO.File.Exists(IFcustom) Then
            ' Custom slots 1 to 30 are read from an unnamed section. A missing or non-numeric
            ' value gives Val = 0, which leaves the slot empty with Tag 0; any other value picks
            ' that icon from 标记页图标.
            For i = 1 To 30
                Dim x As Integer = Val(GetINI("", i.ToString, "", IFcustom))
                If x = 0 Then
                    自定义标记图标(i).Image = Nothing : 自定义标记图标(i).Tag = 0
                Else
                    自定义标记图标(i).Image = 标记页图标(x).Image : 自定义标记图标(i).Tag = x
                End If
            Next
        Else
            ' If the file is missing, an empty one is created and then filled by the
            ' restore-defaults button.
            Dim objWriter As New IO.FileStream(IFcustom, IO.FileMode.Create)
            objWriter.Close()
            Custom恢复默认.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Applies the clicked preset image to all four backgrounds. The sender's Tag is saved as the
    ''' skin ID, and 自定义类型 "0" marks a preset rather than a custom file.
    ''' </summary>
    Private Sub PF1_Click(sender As Object, e As EventArgs) Handles PF1.Click, PF2.Click, PF3.Click, PF4.Click, PF5.Click, PF6.Click, PF7.Click, PF8.Click, PF9.Click, PF10.Click, PF11.Click, PF12.Click
        主页.BackgroundImage = sender.BackgroundImage : 工具栏页.BackgroundImage = sender.BackgroundImage : 布局编辑页.BGM.BackgroundImage = sender.BackgroundImage : 复盘管理页.BGM.BackgroundImage = sender.BackgroundImage
        WriteINI("个性装扮", "皮肤ID", sender.TAG, INI文件路径)
        WriteINI("个性装扮", "自定义类型", "0", INI文件路径)
    End Sub

    ''' <summary>
    ''' Colour presets clear each background image so the BackColor shows through. They use the same
    ''' skin ID key as the image presets.
    ''' </summary>
    Private Sub B1_Click(sender As Object, e As EventArgs) Handles B1.Click, B2.Click, B3.Click, B4.Click, B5.Click, B6.Click, B7.Click, B8.Click, B9.Click, B10.Click, B11.Click, B12.Click
        主页.BackgroundImage = Nothing : 主页.BackColor = sender.BACKCOLOR
        工具栏页.BackgroundImage = Nothing : 工具栏页.BackColor = sender.BACKCOLOR
        布局编辑页.BGM.BackgroundImage = Nothing : 布局编辑页.BGM.BackColor = sender.BACKCOLOR
        复盘管理页.BGM.BackgroundImage = Nothing : 复盘管理页.BGM.BackColor = sender.BACKCOLOR
        WriteINI("个性装扮", "皮肤ID", sender.TAG, INI文件路径)
        WriteINI("个性装扮", "自定义类型", "0", INI文件路径)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Diagnostics.Process.Start("https://social.example/author")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Diagnostics.Process.Start("http://chat.example/msgrd?v=3&uin=10000&site=qq&menu=yes")
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Diagnostics.Process.Start("http://group.example/wpa/qunwpa?idkey=GROUP_KEY_PLACEHOLDER")
    End Sub

    ''' <summary>
    ''' WebBrowser1.Tag acts as a small state machine: "JH" means a response is awaited. Once
    ''' loaded, the body text is captured and the Tag becomes "JHT", which ACT_Tick waits for.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If WebBrowser1.Tag = "JH" Then
            WC = ""
            WC = WebBrowser1.Document.Body.InnerText
            WebBrowser1.Tag = "JHT"
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until the response text has been captured.
    ''' </summary>
    Private Sub ACT_Tick(sender As Object, e As EventArgs) Handles ACT.Tick
        If WebBrowser1.Tag = "JHT" Then
            AC = 会员购买激活页.激活码.Text
            ' InStr is 1-based. A match at position aa begins at 0-based index aa - 1, so
            ' Substring(aa + 7, 16) takes 16 characters starting 8 characters after the start of
            ' the match.
            Dim aa = InStr(WC, AC)
            If aa > 0 Then
                DC = WC.Substring(aa + 7, 16)
                ' Only the hardware-based strings YM(4) to YM(7) count as a match.
                For i = 4 To 7
                    If DC = YM(i) Then
                        JM(10) = "T"
                        Exit For
                    End If
                Next
                If JM(10) = "T" Then
                    会员购买激活页.激活.Text = "恭喜您，激活成功！"
                    会员购买激活页.激活.BackColor = Color.FromArgb(60, 179, 113)
                    会员购买激活页.激活.Enabled = False
                    会员购买激活页.激活码.ReadOnly = True
                    会员购买激活页.激活码.BackColor = 会员购买激活页.机器码.BackColor
                    用户级别.Text = "会员用户"
                    用户级别.ForeColor = Color.FromArgb(0, 102, 204)
                    用户级别图标.Image = 图片资源页.会员用户图标.Image
                    开通会员.Text = "查看详情"

                    菜单页.用户级别.Text = "会员用户"
                    菜单页.用户级别.ForeColor = Color.FromArgb(0, 102, 204)
                    菜单页.用户级别图标.Image = 图片资源页.会员用户图标.Image

                    Label未开通提示.Visible = False
                    Button游戏配置.Visible = True
                    ' Moves the button to index 4, the fifth position in the flow panel.
                    FlowPanel0.Controls.SetChildIndex(Button游戏配置, 4)
                    会员增强功能Panel.Enabled = True
                    游戏开始时自动标记.Enabled = True
                    会员玩家信息Panel.Enabled = True
                    会员购买激活页.机器码.Text = StrReverse(DC)
                    ' Saves the code and keeps a reversed copy in ACT.Tag.
                    WriteINI("VIP", "激活码", 会员购买激活页.激活码.Text, INI文件路径)
                    ACT.Tag = StrReverse(会员购买激活页.激活码.Text)
                    WebBrowser1.Dispose()
                    ' Caps the process working set at 20971520 bytes, which is 20 × 1024 × 1024,
                    ' or 20 MiB.
                    Process.GetCurrentProcess().MaxWorkingSet = New IntPtr(20971520)
                Else
                    会员购买激活页.激活.Text = "激活码错误,再试一次！-01"
                    会员购买激活页.激活.Enabled = True
                End If
            Else
                会员购买激活页.激活.Text = "激活码错误,再试一次！-02"
                会员购买激活页.激活.Enabled = True
            End If
            ' After a response has been handled, successful or not, the timer stops.
            ACT.Enabled = False
        End If
        ' The countdown runs on every tick, whether or not a response has arrived. Below zero it
        ' resets to 20 and shows the timeout text.
        DJS = DJS - 1
        If DJS < 0 Then
            DJS = 20 : 会员购买激活页.激活.Text = "请求超时，再试一次！-03"
        End If
    End Sub

    Private Sub 四暗_CheckedChanged(sender As Object, e As EventArgs) Handles 四暗.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opens the update page beside the main page, top-aligned and 10 pixels to its right.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        检查更新页.Show() : 检查更新页.Top = 主页.Top : 检查更新页.Left = 主页.Right + 10
    End Sub

    ''' <summary>
    ''' Saves direction "0", then re-clicks the colour item for the current colour (1 to 4) so the
    ''' main page redraws with the new setting. Any other value redraws nothing.
    ''' </summary>
    Private Sub 逆时针_Click(sender As Object, e As EventArgs) Handles 逆时针.Click
        WriteINI("常规", "视觉设置", "0", INI文件路径)
        Select Case 当前换色颜色
            Case 1 : 主页.红色ToolStripMenuItem.PerformClick()
            Case 2 : 主页.绿色ToolStripMenuItem.PerformClick()
            Case 3 : 主页.蓝色ToolStripMenuItem.PerformClick()
            Case 4 : 主页.紫色ToolStripMenuItem.PerformClick()
        End Select
    End Sub

    Private Sub 顺时针_Click(sender As Object, e As EventArgs) Handles 顺时针.Click
        WriteINI("常规", "视觉设置", "1", INI文件路径)
        Select Case 当前换色颜色
            Case 1 : 主页.红色ToolStripMenuItem.PerformClick()
            Case 2 : 主页.绿色ToolStripMenuItem.PerformClick()
            Case 3 : 主页.蓝色ToolStripMenuItem.PerformClick()
            Case 4 : 主页.紫色ToolStripMenuItem.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Besides redrawing, switching the game mode restarts recording through 重记.
    ''' </summary>
    Private Sub 双明_Click(sender As Object, e As EventArgs) Handles 双明.Click
        WriteINI("常规", "游戏模式", "0", INI文件路径)
        Select Case 当前换色颜色
            Case 1 : 主页.红色ToolStripMenuItem.PerformClick()
            Case 2 : 主页.绿色ToolStripMenuItem.PerformClick()
            Case 3 : 主页.蓝色ToolStripMenuItem.PerformClick()
            Case 4 : 主页.紫色ToolStripMenuItem.PerformClick()
        End Select
        主页.重记.PerformClick()
    End Sub

    Private Sub 四暗_Click(sender As Object, e As EventArgs) Handles 四暗.Click
        WriteINI("常规", "游戏模式", "1", INI文件路径)
        Select Case 当前换色颜色
            Case 1 : 主页.红色ToolStripMenuItem.PerformClick()
            Case 2 : 主页.绿色ToolStripMenuItem.PerformClick()
            Case 3 : 主页.蓝色ToolStripMenuItem.PerformClick()
            Case 4 : 主页.紫色ToolStripMenuItem.PerformClick()
        End Select
        主页.重记.PerformClick()
    End Sub

    ''' <summary>
    ''' Panel setting "0" shows the 暗记 panel and "1" shows the 明记 panel.
    ''' </summary>
    Private Sub 标记M_Click(sender As Object, e As EventArgs) Handles 标记M.Click
        WriteINI("常规", "面板设置", "0", INI文件路径)
        主页.暗记面板.Visible = True : 主页.明记面板.Visible = False
    End Sub

    Private Sub 消耗M_Click(sender As Object, e As EventArgs) Handles 消耗M.Click
        WriteINI("常规", "面板设置", "1", INI文件路径)
        主页.暗记面板.Visible = False : 主页.明记面板.Visible = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        引导页.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        面板功能介绍页.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        面板功能介绍页.Show()
    End Sub

    Private Sub 自定义皮肤_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 自定义皮肤.LinkClicked
        ' Each target gets its own Image loaded from the file. 自定义类型 "1" marks the saved path as a
        ' custom skin.
        If 选择文件.ShowDialog = Windows.Forms.DialogResult.OK Then
            主页.BackgroundImage = System.Drawing.Image.FromFile(选择文件.FileName) : 工具栏页.BackgroundImage = System.Drawing.Image.FromFile(选择文件.FileName) : 布局编辑页.BGM.BackgroundImage = System.Drawing.Image.FromFile(选择文件.FileName) : 复盘管理页.BGM.BackgroundImage = System.Drawing.Image.FromFile(选择文件.FileName)
            WriteINI("个性装扮", "自定义皮肤", 选择文件.FileName, INI文件路径)
            WriteINI("个性装扮", "自定义类型", "1", INI文件路径)
        End If
    End Sub

    Private Sub 自动跟踪游戏窗口_Click(sender As Object, e As EventArgs) Handles 自动跟踪游戏窗口.Click
        ' Turning tracking off stops the main page's tracking timer and makes the page visible
        ' again.
        If sender.CHECKED = False Then
            WriteINI("常规", "自动跟踪", "0", INI文件路径)
            主页.自动跟踪.Enabled = False : 主页.Visible = True
            游戏未运行时隐藏面板.Enabled = False
        Else
            WriteINI("常规", "自动跟踪", "1", INI文件路径)
            主页.自动跟踪.Enabled = True
            游戏未运行时隐藏面板.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The slider value becomes the alpha of a white background on all four surfaces, and the same
    ''' value is saved.
    ''' </summary>
    Private Sub 透明度_Scroll(sender As Object, e As ScrollEventArgs) Handles 透明度.Scroll
        工具栏页.导航BGM.BackColor = Color.FromArgb(透明度.Value, 255, 255, 255)
        主页.暗记面板.BackColor = Color.FromArgb(透明度.Value, 255, 255, 255)
        主页.明记面板.BackColor = Color.FromArgb(透明度.Value, 255, 255, 255)
        主页.BGM.BackColor = Color.FromArgb(透明度.Value, 255, 255, 255)
        WriteINI("个性装扮", "透明度", 透明度.Value, INI文件路径)
    End Sub

End Class
