''' <summary>
''' Runs a borderless, always-on-top strip of buttons that forward clicks to 主页 or pop up 菜单页 and
''' 颜色选择 at the cursor. Load restores the position saved by FormClosing under 启动坐标 and shrinks the
''' form to one 45-px button row. The click, double-click-size drag test and right-click menu are
''' shared by both button sets, G and T. MouseDown records MouseDownPos, which MouseMove later
''' compares against. Dragging the panel or a button moves the form through the WM_SYSCOMMAND
''' message.
''' </summary>
Public Class 工具栏页
    ''' <summary>
    ''' Point of the last button press, in that button's coordinates; MouseMove measures drag
    ''' distance from it.
    ''' </summary>
    Dim MouseDownPos As Point
    Private Sub 工具栏页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim GLEFT = GetINI("启动坐标", "GLEFT", "", INI文件路径)
        If GLEFT <> "" Then
            ' Both keys must hold integers, as FormClosing writes them, or CInt throws.
            Dim GTOP = CInt(GetINI("启动坐标", "GTOP", "", INI文件路径))
            Me.Left = CInt(GLEFT)
            Me.Top = GTOP
            ' FormClosing saves negatives as 0, so a negative value here comes only from editing
            ' the INI by hand.
            If Me.Left < 0 OrElse
                Me.Top < 0 Then
                Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
                Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
            End If
        Else
            Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
            Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2
        End If
        ' 235+4 by 45+4 gives 239×49, a 2-px margin around the panel at (2,2). This hides 焦点 at
        ' (168,245).
        Me.Width = 导航BGM.Width + 4
        Me.Height = 导航BGM.Height + 4
        ' T导航BGM was added to the form's controls first, so it lies over 导航BGM once both share one
        ' location.
        T导航BGM.Location = 导航BGM.Location
    End Sub

    ''' <summary>
    ''' Focus is handed to the hidden 焦点 button, so no toolbar button keeps focus.
    ''' </summary>
    Private Sub G重记_GotFocus(sender As Object, e As EventArgs) Handles G重记.GotFocus, G颜色.GotFocus, G标记.GotFocus, G开关.GotFocus, G更多.GotFocus, T重记.GotFocus, T颜色.GotFocus, T标记.GotFocus, T开关.GotFocus, T更多.GotFocus
        焦点.Focus()
    End Sub

    Private Sub G标记_click(sender As Object, e As EventArgs) Handles G标记.Click, T标记.Click
        My.Forms.主页.标记.PerformClick()
    End Sub

    Private Sub G重记_click(sender As Object, e As EventArgs) Handles G重记.Click, T重记.Click
        My.Forms.主页.重记.PerformClick()
    End Sub
    Private Sub G更多_Click(sender As Object, e As EventArgs) Handles G更多.Click, T更多.Click
        My.Forms.菜单页.Show()
        My.Forms.菜单页.BringToFront()
        My.Forms.菜单页.Left = MousePosition.X
        My.Forms.菜单页.Top = MousePosition.Y
    End Sub

    Private Sub 工具栏页_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, 导航BGM.MouseDown
        '使用鼠标在窗体上移动窗体，相当于用户用鼠标拖动标题栏
        ReleaseCapture()
        Const WM_SYSCOMMAND As Integer = &H112
        ' &HF012 is SC_MOVE plus HTCAPTION, so Windows runs its own caption-drag loop on this
        ' borderless form.
        Const SC_MOVE_HTCAPTION As Integer = &HF012
        SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE_HTCAPTION, 0)
    End Sub

    Private Sub G重记_MouseMove(sender As Object, e As MouseEventArgs) Handles G重记.MouseMove, G颜色.MouseMove, G标记.MouseMove, G开关.MouseMove, G更多.MouseMove, T更多.MouseMove, T开关.MouseMove, T标记.MouseMove, T颜色.MouseMove, T重记.MouseMove
        '按下按键时移动
        If e.Button <> Windows.Forms.MouseButtons.None Then
            ' Example: with a 4×4 DoubleClickSize, moving 3 px is still a click, while moving 4 px
            ' starts a window drag.
            Dim offsetX As Integer = e.X - MouseDownPos.X
            Dim offsetY As Integer = e.Y - MouseDownPos.Y
            '防止在按下按键时，有轻微的移动操作
            If Math.Abs(offsetX) >= SystemInformation.DoubleClickSize.Width OrElse
        Math.Abs(offsetY) >= SystemInformation.DoubleClickSize.Height Then
                '移动窗体到新位置.
                '以下代码与鼠标在Form中单击拖动标题栏移动窗口的效果是一样的。
                ReleaseCapture()
                Const WM_SYSCOMMAND As Integer = &H112
                Const SC_MOVE_HTCAPTION As Integer = &HF012
                SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE_HTCAPTION, 0)
            End If
        End If
    End Sub

    Private Sub G重记_MouseDown(sender As Object, e As MouseEventArgs) Handles G重记.MouseDown, G颜色.MouseDown, G标记.MouseDown, G开关.MouseDown, G更多.MouseDown, T更多.MouseDown, T开关.MouseDown, T标记.MouseDown, T颜色.MouseDown, T重记.MouseDown
        MouseDownPos = e.Location
        ' A right click opens the same menu as 更多, at the cursor.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            My.Forms.菜单页.Show()
            My.Forms.菜单页.BringToFront()
            My.Forms.菜单页.Left = MousePosition.X
            My.Forms.菜单页.Top = MousePosition.Y
        End If
    End Sub

    Private Sub G开关_Click(sender As Object, e As EventArgs) Handles G开关.Click, T开关.Click
        ' Only G开关.Tag holds the shown/hidden state, even when T开关 is clicked: "1" means 主页 is
        ' shown. T开关 only mirrors it in its text.
        If G开关.Tag = "1" Then
            G开关.Image = My.Forms.图片资源页.收起状态图标.Image
            T开关.Text = "展开"
            G开关.Tag = "0"
            My.Forms.主页.Hide()
        Else
            G开关.Image = My.Forms.图片资源页.展开状态图标.Image
            T开关.Text = "收起"
            G开关.Tag = "1"
            My.Forms.主页.Show()
        End If
    End Sub

    Private Sub G颜色_Click(sender As Object, e As EventArgs) Handles G颜色.Click, T颜色.Click
        My.Forms.主页.颜色选择.Show()
        My.Forms.主页.颜色选择.Left = MousePosition.X
        My.Forms.主页.颜色选择.Top = MousePosition.Y
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        My.Forms.检查更新页.Tag = "EXIT"
        My.Forms.设置页.Tag = "EXIT"
        Application.Exit()
    End Sub

    Private Sub 工具栏页_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When 主页 is tagged "JQL", nothing is saved.
        If Application.OpenForms("主页")?.Tag = "JQL" Then Exit Sub
        If Me.Left > 0 Then
            WriteINI("启动坐标", "GLEFT", Me.Left, INI文件路径)
        Else
            WriteINI("启动坐标", "GLEFT", 0, INI文件路径)
        End If
        If Me.Top > 0 Then
            WriteINI("启动坐标", "GTOP", Me.Top, INI文件路径)
        Else
            WriteINI("启动坐标", "GTOP", 0, INI文件路径)
        End If
        ' Load does not read this value back.
        WriteINI("启动", "G展开收起", G开关.Tag, INI文件路径)
    End Sub

    Private Sub 工具栏页_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Minimising or maximising is undone at once, so the toolbar keeps its size.
        Me.WindowState = FormWindowState.Normal '改变窗体大小时，仍然保持原来大小
    End Sub


End Class
