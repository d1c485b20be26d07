Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Win32

Partial Public Class 设置页
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 生成一个复盘管理器的快捷方式。
    ''' </summary>
    Private Sub 复盘管理器快捷方式_Click(sender As Object, e As EventArgs) Handles 复盘管理器快捷方式.Click
        Try
            ' The shell object is created late-bound, so its members such as SpecialFolders and
            ' CreateShortcut are resolved only at run time. A failure at any step, including the
            ' final save, is caught and its message is shown.
            Dim objShell As Object = CreateObject("WScript.Shell")
            Dim path As String = objShell.SpecialFolders("Desktop")
            ' CreateShortcut opens the file if it already exists, so clicking again overwrites the
            ' same desktop shortcut instead of adding a second one.
            Dim objShortCut As Object = objShell.CreateShortcut(path + "\复盘管理器.lnk")
            With objShortCut
                ' The shortcut starts this same executable and passes 复盘管理器 as its command-line
                ' argument.
                .Arguments = "复盘管理器"
                .Description = "复盘管理器"
                .TargetPath = Application.ExecutablePath
                .WindowStyle = 5
                .WorkingDirectory = Application.StartupPath
                .Save()
            End With
            MsgBox("创建成功！", vbInformation)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' 关联布局文件
    ''' </summary>
    Private Sub 关联布局文件_Click(sender As Object, e As EventArgs) Handles 关联布局文件.Click

        ' Writing under HKEY_CLASSES_ROOT normally needs administrator rights, so without them
        ' CreateSubKey throws and the catch block runs.
        Dim regM As RegistryKey = Registry.ClassesRoot '注册
        Dim regS As RegistryKey
        Try
            '注册.jql后缀的文件
            regS = regM.CreateSubKey(".jql")
            regS.SetValue("", "jqlfile")
            regS.Close()
            '写入注册表表
            regS = regM.CreateSubKey("jqlfile")
            regS.SetValue("DefaultIcon", "")
            regS.Close()
            '写入注册表表
            regS = regM.CreateSubKey("jqlfile\shell\open\command")
            ' Quoting both parts keeps paths with spaces intact. For example, opening D:\my
            ' games\a.jql runs "C:\Tools\app.exe" "D:\my games\a.jql", because the shell replaces
            ' %1 with the file's path.
            regS.SetValue("", """" & Application.ExecutablePath & """ ""%1""")
            regS.Close()

            MsgBox("已关联布局文件.JQL！", vbInformation, "已关联！")
        Catch ex As Exception
            ' The raw error text is shown first, and then a second box asks the user to reopen the
            ' tool as administrator.
            MsgBox(ex.Message, vbInformation)
            MsgBox("无法关联，请使用管理员权限打开后关联！", vbInformation, "无法关联！")
        End Try
    End Sub
    ''' <summary>
    ''' 生成或删除桌面上的快捷方式
    ''' </summary>
    Private Sub 快捷方式_CheckedChanged(sender As Object, e As EventArgs) Handles 快捷方式.CheckedChanged

    End Sub
    ''' <summary>
    ''' 如果游戏关闭，自动重新记录棋盘
    ''' </summary>
    Private Sub 关闭游戏后自动重记_Click(sender As Object, e As EventArgs) Handles 关闭游戏后自动重记.Click
        ' The sender is late-bound, so CHECKED is resolved at run time. The setting is stored as
        ' "1" or "0" under the VIP section, and the matching control on the main page is switched
        ' on or off.
        If sender.CHECKED = True Then
            WriteINI("VIP", "自动重记", "1", INI文件路径)
            主页.关闭游戏重记.Enabled = True
        Else
            WriteINI("VIP", "自动重记", "0", INI文件路径)
            主页.关闭游戏重记.Enabled = False
        End If
    End Sub
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("http://chess-recorder.example/")
    End Sub

    Private Sub 快捷方式1_CheckedChanged(sender As Object, e As EventArgs) Handles 快捷方式1.CheckedChanged

    End Sub

    Private Sub 显示玩家信息_CheckedChanged(sender As Object, e As EventArgs) Handles 显示玩家信息.CheckedChanged

    End Sub

    Private Sub 记录对战QQ_CheckedChanged(sender As Object, e As EventArgs) Handles 记录对战QQ.CheckedChanged

    End Sub
    ''' <summary>
    ''' 如果设置为自动换色时重记，那么每次游戏内选择阵营后都会重记棋盘，该功能仅适用于单窗口玩家，多窗口玩家不建议使用该功能
    ''' </summary>
    Private Sub 自动换色时重记面板_Click(sender As Object, e As EventArgs) Handles 自动换色时重记面板.Click
        ' Unchecking always saves "0" without asking. Checking asks for confirmation first.
        If sender.CHECKED = False Then
            WriteINI("VIP", "换色重记", "0", INI文件路径)
        Else
            If MsgBox("该模式仅适合单窗口游戏的玩家。" & vbNewLine & vbNewLine & "是否继续？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "提示") = vbNo Then
                ' Setting Checked from code does not raise Click, so this handler does not run
                ' again. Nothing is written, and the INI keeps its earlier value.
                sender.CHECKED = False
            Else
                WriteINI("VIP", "换色重记", "1", INI文件路径)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Whenever any of the listed buttons receives focus, focus moves straight to the 焦点 button.
    ''' </summary>
    Private Sub 开通会员_GotFocus(sender As Object, e As EventArgs) Handles 开通会员.GotFocus, Button热键.GotFocus, Button关于.GotFocus, Button游戏配置.GotFocus, Button常规.GotFocus, Button布局复盘.GotFocus, Button会员功能.GotFocus, Button个性装扮.GotFocus, Button1.GotFocus, 关闭.GotFocus
        焦点.Focus()
    End Sub
    ''' <summary>
    ''' 设置为在游戏结束后，自动打开复盘
    ''' </summary>
    Private Sub 游戏结束后自动打开复盘_Click(sender As Object, e As EventArgs) Handles 游戏结束后自动打开复盘.Click
        If sender.CHECKED = True Then
            WriteINI("VIP", "复盘监控", "1", INI文件路径)
        Else
            WriteINI("VIP", "复盘监控", "0", INI文件路径)
        End If
    End Sub
    Private Sub 显示玩家信息_Click(sender As Object, e As EventArgs) Handles 显示玩家信息.Click
        ' This switch also controls whether 记录对战QQ can be used. Turning it off disables that box
        ' but leaves the saved 记录QQ value unchanged.
        If sender.CHECKED = True Then
            WriteINI("VIP", "玩家信息", "1", INI文件路径)
            游戏信息页.Show()
            游戏信息页.查找窗口.Enabled = True
            Me.记录对战QQ.Enabled = True
        Else
            WriteINI("VIP", "玩家信息", "0", INI文件路径)
            游戏信息页.Hide()
            游戏信息页.查找窗口.Enabled = False
            Me.记录对战QQ.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Four checkboxes share this handler, and each control's name is used as its INI key under 常规,
    ''' so renaming a control changes the key it saves to.
    ''' </summary>
    Private Sub 快捷方式1_Click(sender As Object, e As EventArgs) Handles 快捷方式1.Click, 快捷方式3.Click, 快捷方式2.Click, 快捷方式.Click
        If sender.CHECKED = True Then
            WriteINI("常规", sender.NAME, "1", INI文件路径)
        Else
            WriteINI("常规", sender.NAME, "0", INI文件路径)
        End If
        ' This runs after any of the four boxes is clicked, so changing 快捷方式2 also triggers the
        ' main page's shortcut creation whenever 快捷方式 is checked.
        If Me.快捷方式.Checked = True Then
            主页.创建快捷方式.PerformClick()
        End If
    End Sub

    Private Sub 记录对战QQ_Click(sender As Object, e As EventArgs) Handles 记录对战QQ.Click
        If sender.CHECKED = True Then
            WriteINI("VIP", "记录QQ", "1", INI文件路径)
        Else
            WriteINI("VIP", "记录QQ", "0", INI文件路径)
        End If
    End Sub
End Class
