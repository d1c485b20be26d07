Public Class 菜单页

    ''' <summary>
    ''' Sizes the panel to two buttons' width plus 2 and to the height of the title, membership row,
    ''' two button rows and exit row plus 2, so 36+34+65*2+35+2 gives 237 by 152. The form's client
    ''' area takes that size, which leaves the extra buttons placed further right outside it, then
    ''' sits just above and left of the screen origin.
    ''' </summary>
    Private Sub 菜单页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BGM.Width = 打开设置.Width * 2 + 2
        BGM.Height = 标题.Height + 会员BGM.Height + 布局编辑.Height * 2 + 退出.Height + 2
        Me.ClientSize = BGM.Size
        Me.Top = 0 - Me.Height
        Me.Left = 0 - Me.Width
    End Sub

    ''' <summary>
    ''' Hiding instead of closing keeps this instance alive, so the menu disappears whenever focus
    ''' moves elsewhere.
    ''' </summary>
    Private Sub 菜单页_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Me.Hide()
    End Sub


    Private Sub 升级_Click(sender As Object, e As EventArgs) Handles 升级.Click
        检查更新页.Show()
        检查更新页.Top = 主页.Top
        检查更新页.Left = 主页.Right + 10
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both tags are set before Application.Exit, so they are already in place when the exit closes
    ''' those pages.
    ''' </summary>
    Private Sub 退出_Click(sender As Object, e As EventArgs) Handles 退出.Click
        设置页.Tag = "EXIT"
        检查更新页.Tag = "EXIT"
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Pressing the tab button in code makes the settings page open on its general section; the two
    ''' handlers below pick other sections.
    ''' </summary>
    Private Sub 打开设置_Click(sender As Object, e As EventArgs) Handles 打开设置.Click
        设置页.Visible = True
        设置页.Top = 主页.Top
        设置页.Left = 主页.Right + 10
        设置页.Button常规.PerformClick()
        Me.Hide()
    End Sub

    Private Sub 反馈_Click(sender As Object, e As EventArgs) Handles 反馈.Click
        Process.Start("http://feedback.example/?id=2")
        Me.Hide()
    End Sub

    Private Sub 布局编辑_Click(sender As Object, e As EventArgs) Handles 布局编辑.Click
        布局编辑页.Show()
        ShowWindow(布局编辑页.Handle, 9)
        Me.Hide()
    End Sub

    Private Sub 会员BGM_MouseDown(sender As Object, e As MouseEventArgs) Handles 会员BGM.MouseDown, 用户级别图标.MouseDown, Label2.MouseDown, 用户级别.MouseDown
        设置页.Show()
        设置页.Top = 主页.Top
        设置页.Left = 主页.Right + 10
        设置页.Button会员功能.PerformClick()
        Me.Hide()
    End Sub

    Private Sub 个性装扮_Click(sender As Object, e As EventArgs) Handles 个性装扮.Click
        设置页.Show()
        设置页.Top = 主页.Top
        设置页.Left = 主页.Right + 10
        设置页.Button个性装扮.PerformClick()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Undoes maximizing so the menu keeps its computed size.
    ''' </summary>
    Private Sub 菜单页_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub 复盘管理_Click(sender As Object, e As EventArgs) Handles 复盘管理.Click
        复盘管理页.Show()
        ShowWindow(复盘管理页.Handle, 9)
        复盘管理页.Top = (My.Computer.Screen.Bounds.Height - 复盘管理页.Height) / 2
        复盘管理页.Left = (My.Computer.Screen.Bounds.Width - 复盘管理页.Width) / 2

        Me.Hide()
    End Sub
End Class
