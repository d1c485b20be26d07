Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    Friend WithEvents 导航BGM As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 重记 As System.Windows.Forms.Button
    Friend WithEvents 明记面板 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 焦点 As System.Windows.Forms.Button
    Friend WithEvents 托盘 As System.Windows.Forms.NotifyIcon
    Friend WithEvents 自动跟踪 As System.Windows.Forms.Timer
    Friend WithEvents 首次运行 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' VIP(0) holds the activation code read from the INI. 主页_Load checks its length.
    ''' </summary>
    Dim VIP(0) As String

    ''' <summary>
    ''' Creates the settings folder when it is missing. If the INI file exists, its values are
    ''' applied to the settings form and panels. Otherwise an empty file is created and defaults are
    ''' written. A missing key reads as "", which leaves the control's designer default.
    ''' </summary>
    Private Sub 加载配置_Click(sender As Object, e As EventArgs) Handles 加载配置.Click
        If IO.Directory.Exists(INI文件夹路径) = False Then
            Try
                ' A freshly created folder marks this as a first run. A failure only shows a
                ' message, and loading continues.
                IO.Directory.CreateDirectory(INI文件夹路径)
                首次运行.Checked = True
            Catch
                MsgBox("无法创建配置目录，请使用管理员权限打开程序！", vbInformation, "提示！")
            End Try
        End If
        If IO.File.Exists(INI文件路径) Then
            ' These 常规 flags turn an option on only when the value is exactly "1".
            Dim v As String = GetINI("常规", "工具栏模式", "", INI文件路径)
            If v = "1" Then
                设置页.工具栏模式.Checked = True
            End If
            v = GetINI("常规", "扩展面板", "", INI文件路径)
            If v = "1" Then
                设置页.开启扩展面板.Checked = True
            End If
            v = GetINI("常规", "视觉设置", "", INI文件路径)
            If v = "1" Then
                设置页.顺时针.Checked = True
            End If
            v = GetINI("常规", "游戏模式", "", INI文件路径)
            If v = "1" Then
                设置页.四暗.Checked = True
            End If
            v = GetINI("常规", "面板设置", "", INI文件路径)
            If v = "1" Then
                设置页.消耗M.Checked = True
                暗记面板.Visible = False
                明记面板.Visible = True
            End If

            v = GetINI("常规", "自动跟踪", "", INI文件路径)
            If v = "1" Then
                设置页.自动跟踪游戏窗口.Checked = True
                设置页.游戏未运行时隐藏面板.Enabled = True
            End If
            v = GetINI("常规", "自动跟踪隐藏", "", INI文件路径)
            If v = "1" Then
                设置页.游戏未运行时隐藏面板.Checked = True
            End If

            v = GetINI("常规", "自动换色", "", INI文件路径)
            If v = "1" Then
                设置页.自动更换面板颜色免费.Checked = True
            End If
            v = GetINI("常规", "小贴士", "", INI文件路径)
            If v = "1" Then
                设置页.打开小贴士.Checked = True
            End If
            v = GetINI("常规", "快捷方式", "", INI文件路径)
            ' The shortcut options are on by default, so only an explicit "0" turns them off.
            If v = "0" Then
                设置页.快捷方式.Checked = False
            End If
            v = GetINI("常规", "快捷方式1", "", INI文件路径)
            If v = "0" Then
                设置页.快捷方式1.Checked = False
            End If
            v = GetINI("常规", "快捷方式2", "", INI文件路径)
            If v = "0" Then
                设置页.快捷方式2.Checked = False
            End If
            v = GetINI("常规", "快捷方式3", "", INI文件路径)
            If v = "0" Then
                设置页.快捷方式3.Checked = False
            End If

            ' The four shared color PictureBoxes receive the chosen icon set. The color menu
            ' handler later copies them onto every piece. Any value other than 1–3 selects the
            ' default set.
            v = GetINI("个性装扮", "棋子类型", "", INI文件路径)
            If v = "1" Then
                图片资源页.红色棋子.Image = 图片资源页.红色棋子波浪图标.Image
                图片资源页.绿色棋子.Image = 图片资源页.绿色棋子波浪图标.Image
                图片资源页.蓝色棋子.Image = 图片资源页.蓝色棋子波浪图标.Image
                图片资源页.紫色棋子.Image = 图片资源页.紫色棋子波浪图标.Image
                设置页.波纹棋子.Checked = True
            ElseIf v = "2" Then
                图片资源页.红色棋子.Image = 图片资源页.红色棋子菱形图标.Image
                图片资源页.绿色棋子.Image = 图片资源页.绿色棋子菱形图标.Image
                图片资源页.蓝色棋子.Image = 图片资源页.蓝色棋子菱形图标.Image
                图片资源页.紫色棋子.Image = 图片资源页.紫色棋子菱形图标.Image
                设置页.菱形棋子.Checked = True
            ElseIf v = "3" Then
                图片资源页.红色棋子.Image = 图片资源页.红色棋子格子图标.Image
                图片资源页.绿色棋子.Image = 图片资源页.绿色棋子格子图标.Image
                图片资源页.蓝色棋子.Image = 图片资源页.蓝色棋子格子图标.Image
                图片资源页.紫色棋子.Image = 图片资源页.紫色棋子格子图标.Image
                设置页.格子棋子.Checked = True
            Else
                图片资源页.红色棋子.Image = 图片资源页.红色棋子默认图标.Image
                图片资源页.绿色棋子.Image = 图片资源页.绿色棋子默认图标.Image
                图片资源页.蓝色棋子.Image = 图片资源页.蓝色棋子默认图标.Image
                图片资源页.紫色棋子.Image = 图片资源页.紫色棋子默认图标.Image
            End If

            v = GetINI("个性装扮", "自定义类型", "", INI文件路径)
            ' 自定义类型 1 loads an image file, 2 applies a stored color, and anything else selects a
            ' built-in skin by ID.
            If v = "1" Then
                v = GetINI("个性装扮", "自定义皮肤", "", INI文件路径)
                If IO.File.Exists(v) Then
                    Me.BackgroundImage = Image.FromFile(v)
                Else
                    ' A missing custom file replaces the stored path with "0" and names the
                    ' missing path in a tray balloon.
                    WriteINI("个性装扮", "自定义皮肤", "0", INI文件路径)
                    托盘.BalloonTipText = "自定义皮肤" & v & "不存在!"
                    托盘.ShowBalloonTip(500)
                End If
            ElseIf v = "2" Then
                v = GetINI("个性装扮", "自定义色调", "", INI文件路径)
                ' The stored value is one packed ARGB integer, converted implicitly. Example:
                ' -16777216 is 0xFF000000, opaque black.
                Me.BackColor = Color.FromArgb(v)
                工具栏页.BackColor = Color.FromArgb(v)

            Else
                v = GetINI("个性装扮", "皮肤ID", "", INI文件路径)
                ' Val then CStr normalises the text: "08" becomes "8", and "" becomes "0", which
                ' matches no case and keeps the current background.
                v = CStr(Val(v))
                Select Case v
                    Case 2
                        Me.BackgroundImage = 设置页.PF2.BackgroundImage
                    Case 8
                        Me.BackgroundImage = 设置页.PF8.BackgroundImage

                    Case 13
                        Me.BackgroundImage = Nothing
                        Me.BackColor = 设置页.B1.BackColor
                    Case 15
                        Me.BackgroundImage = Nothing
                        Me.BackColor = 设置页.B3.BackColor
                    Case 23
                        Me.BackgroundImage = Nothing
                        Me.BackColor = 设置页.B11.BackColor
                    Case 24
                        Me.BackgroundImage = Nothing
                        Me.BackColor = 设置页.B12.BackColor
                End Select
            End If
            ' The chosen background is copied to the toolbar and the two other editors. A cleared
            ' image falls back to copying BackColor instead.
            If Me.BackgroundImage IsNot Nothing Then
                工具栏页.BackgroundImage = Me.BackgroundImage
                布局编辑页.BGM.BackgroundImage = Me.BackgroundImage
                复盘管理页.BGM.BackgroundImage = Me.BackgroundImage
            Else
                工具栏页.BackColor = Me.BackColor
                复盘管理页.BGM.BackColor = Me.BackColor
                布局编辑页.BGM.BackColor = Me.BackColor
            End If

            v = GetINI("个性装扮", "透明度", "", INI文件路径)
            ' The value becomes the alpha (0–255) of a white background on the navigation and
            ' piece panels. Example: "1", the first-run default, gives an almost fully transparent
            ' white.
            If v <> "" Then
                设置页.透明度.Value = CInt(v)
                工具栏页.导航BGM.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)
                工具栏页.T导航BGM.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)
                暗记面板.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)
                明记面板.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)
                扩展面板.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)
                BGM.BackColor = Color.FromArgb(设置页.透明度.Value, 255, 255, 255)

            End If
            v = GetINI("个性装扮", "导航样式", "", INI文件路径)
            If v = "1" Then
                设置页.导航文字模式.Checked = True

            End If
            v = GetINI("个性装扮", "导航字体颜色", "", INI文件路径)
            ' The navigation text color is stored as one packed ARGB integer and applied to the
            ' five text buttons on this form and on 工具栏页.
            If v <> "" Then
                T重记.ForeColor = Color.FromArgb(CInt(v))
                T颜色.ForeColor = Color.FromArgb(CInt(v))
                T标记.ForeColor = Color.FromArgb(CInt(v))
                T开关.ForeColor = Color.FromArgb(CInt(v))
                T更多.ForeColor = Color.FromArgb(CInt(v))
                工具栏页.T重记.ForeColor = Color.FromArgb(CInt(v))
                工具栏页.T颜色.ForeColor = Color.FromArgb(CInt(v))
                工具栏页.T标记.ForeColor = Color.FromArgb(CInt(v))
                工具栏页.T开关.ForeColor = Color.FromArgb(CInt(v))
                工具栏页.T更多.ForeColor = Color.FromArgb(CInt(v))
            End If

            v = GetINI("VIP", "激活码", "", INI文件路径)
            会员购买激活页.激活码.Text = v
            VIP(0) = v
            v = GetINI("VIP", "自动换色", "", INI文件路径)
            ' Turning on the VIP auto color unchecks the free variant and stores 常规/自动换色 = 0. The
            ' free option is therefore not re-checked on the next start.
            If v = "1" Then
                设置页.自动更换面板颜色.Checked = True
                设置页.自动更换面板颜色免费.Checked = False
                设置页.自动换色时重记面板.Enabled = True
                WriteINI("常规", "自动换色", "0", INI文件路径)
            End If
            v = GetINI("VIP", "换色重记", "", INI文件路径)
            If v = "1" Then
                设置页.自动换色时重记面板.Checked = True
            End If

            v = GetINI("VIP", "自动标记", "", INI文件路径)
            If v = "1" Then
                设置页.游戏开始时自动标记.Checked = True
            End If

            v = GetINI("VIP", "自动重记", "", INI文件路径)
            If v = "1" Then
                设置页.关闭游戏后自动重记.Checked = True
            End If

            v = GetINI("VIP", "复盘监控", "", INI文件路径)
            If v = "1" Then
                设置页.游戏结束后自动打开复盘.Checked = True
            End If

            v = GetINI("VIP", "玩家信息", "", INI文件路径)
            If v = "1" Then
                设置页.显示玩家信息.Checked = True
                设置页.记录对战QQ.Enabled = True
            End If
            v = GetINI("VIP", "记录QQ", "", INI文件路径)
            If v = "1" Then
                设置页.记录对战QQ.Checked = True
            End If

            v = GetINI("检查更新", "自动检查", "", INI文件路径)
            ' Automatic update checks are on by default, so only "0" disables them.
            If v = "0" Then
                检查更新页.CheckBox1.Checked = False
            End If

            v = GetINI("热键", "重记", "", INI文件路径)
            If v = "1" Then
                设置页.热键重记.Checked = True
            End If
            v = GetINI("热键", "换色", "", INI文件路径)
            If v = "1" Then
                设置页.热键换色.Checked = True
            End If
            v = GetINI("热键", "标记全部", "", INI文件路径)
            If v = "1" Then
                设置页.热键标记全部.Checked = True
            End If
            v = GetINI("热键", "标记上下家", "", INI文件路径)
            If v = "1" Then
                设置页.热键标记上下家.Checked = True
            End If
            v = GetINI("热键", "标记对家", "", INI文件路径)
            If v = "1" Then
                设置页.热键标记对家.Checked = True
            End If


        Else
            首次运行.Checked = True
            Try
                ' Opening with FileMode.Create and closing at once leaves an empty file. The
                ' WriteINI calls below then fill it in.
                Dim objWriter As New IO.FileStream(INI文件路径, IO.FileMode.Create)
                objWriter.Close()
            Catch Ex As Exception
                MsgBox(Ex.Message, vbInformation)
                MsgBox("无法创建配置文件，请使用管理员权限打开程序！", vbInformation, "提示！")
            End Try


            暗记面板.Visible = True
            明记面板.Visible = False
            ' These defaults match the in-memory state set just below: skin 2, alpha 1 and
            ' automatic update checks on.
            WriteINI("个性装扮", "皮肤ID", "2", INI文件路径)
            WriteINI("个性装扮", "透明度", "1", INI文件路径)
            WriteINI("检查更新", "自动检查", "1", INI文件路径)

            Me.BackgroundImage = 设置页.PF2.BackgroundImage
            工具栏页.BackgroundImage = 设置页.PF2.BackgroundImage
            布局编辑页.BGM.BackgroundImage = 设置页.PF2.BackgroundImage
            复盘管理页.BGM.BackgroundImage = 设置页.PF2.BackgroundImage

            图片资源页.红色棋子.Image = 图片资源页.红色棋子默认图标.Image
            图片资源页.绿色棋子.Image = 图片资源页.绿色棋子默认图标.Image
            图片资源页.蓝色棋子.Image = 图片资源页.蓝色棋子默认图标.Image
            图片资源页.紫色棋子.Image = 图片资源页.紫色棋子默认图标.Image


            导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
            扩展面板.BackColor = Color.FromArgb(1, 255, 255, 255)
            T导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
            工具栏页.导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
            工具栏页.T导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
            暗记面板.BackColor = Color.FromArgb(1, 255, 255, 255)
            明记面板.BackColor = Color.FromArgb(1, 255, 255, 255)

        End If

        导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
        T导航BGM.BackColor = Color.FromArgb(1, 255, 255, 255)
    End Sub

    Private Sub 标记_Click(sender As Object, e As EventArgs) Handles 标记.Click, T标记.Click
        焦点.Focus()
        ' The activation code is read from the activation page's text box, not from VIP(0).
        Dim v, s As String, 游戏窗口, 清除按钮, 鼠标位置, 对话框, 当前对话框 As Integer
        v = 会员购买激活页.激活码.Text
        s = 设置页.ACT.Tag
        ' Marking runs only when the activation code reversed equals 设置页.ACT.Tag. Otherwise the
        ' settings page opens beside the panel on its member section.
        If StrReverse(v) = s Then
            游戏窗口 = FindWindow(Nothing, "四国军棋角色版")
            If 游戏窗口 = 0 Then
                弹出提示("", 3000)
            Else
                For i = 1 To 30
                    ' Each of the 30 custom mark slots with a non-zero Tag is applied to the
                    ' matching piece position of the left, opposite and right players, in that
                    ' order.
                    If 自定义标记图标(i).Tag <> 0 Then
                        For q = 1 To 3
                            Select Case q
                                Case 1
                                    鼠标位置 = 左家标记鼠标(i).Y * 65536 + 左家标记鼠标(i).X
                                Case 2
                                    鼠标位置 = 对家标记鼠标(i).Y * 65536 + 对家标记鼠标(i).X
                                Case 3
                                    鼠标位置 = 右家标记鼠标(i).Y * 65536 + 右家标记鼠标(i).X
                            End Select
                            ' &H204 and &H205 are the right-button down and up messages.
                            ' PostMessage only queues them, and the dialog search follows after
                            ' Delay(15).
                            PostMessage(游戏窗口, &H204, 0&, 鼠标位置)
                            PostMessage(游戏窗口, &H205, 0&, 鼠标位置)
                            Delay(15)
                            对话框 = FindWindowEx(0, 0, "#32770", "")
                            If 对话框 <> 0 Then
                                当前对话框 = 对话框
                                ' FindWindowEx with the previous dialog as hwndChildAfter walks
                                ' every top-level window of class #32770. It stops at the first
                                ' one whose 清除标记 button is visible.
                                Do Until 当前对话框 = 0
                                    清除按钮 = FindWindowEx(当前对话框, 0, "Button", "清除标记")
                                    If 清除按钮 Then
                                        If IsWindowVisible(清除按钮) > 0 Then
                                            Dim 标记 As Integer = 自定义标记图标(i).Tag
                                            Dim 标记按钮 As Integer = GetDlgItem(当前对话框, 标记面板ID(标记))
                                            ' 131074 = 2 × 65536 + 2, the point (2, 2) in the same
                                            ' Y-high, X-low packing.
                                            Dim 坐标 As Integer = 131074
                                            ' &H201 and &H202 are the left-button down and up
                                            ' messages, sent to the dialog control whose ID 标记面板ID
                                            ' gives for this mark.
                                            PostMessage(标记按钮, &H201, 0&, 坐标)
                                            PostMessage(标记按钮, &H202, 0&, 坐标)
                                            Exit Do
                                        End If
                                    End If
                                    当前对话框 = FindWindowEx(0, 当前对话框, "#32770", "")
                                Loop
                            End If

                        Next
                    End If
                Next

            End If
        Else
            弹出提示("", 3000)
            设置页.Show()
            设置页.Top = Me.Top
            设置页.Left = Me.Right + 10
            设置页.Button会员功能.PerformClick()
        End If


    End Sub

End Class
