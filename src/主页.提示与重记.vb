Imports Microsoft.Win32
Imports System.Management
Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    Friend WithEvents 更多 As System.Windows.Forms.Button
    Friend WithEvents 扩展棋子1 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子2 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子3 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子4 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子5 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子6 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子7 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子8 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子9 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子10 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子11 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子12 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子13 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子14 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子15 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子16 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子22 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子21 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子20 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子19 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子18 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展棋子17 As System.Windows.Forms.PictureBox
    Friend WithEvents 扩展面板 As System.Windows.Forms.Panel
    Friend WithEvents 暗记面板 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BGM As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Tag of this button is read by 弹出提示 as the base form height, to which the hint box height
    ''' is added.
    ''' </summary>
    Friend WithEvents 面板形状调整BUTUON As System.Windows.Forms.Button
    Friend WithEvents 加载图片 As System.Windows.Forms.Button
    Friend WithEvents T导航BGM As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents T重记 As System.Windows.Forms.Button
    Friend WithEvents T颜色 As System.Windows.Forms.Button
    Friend WithEvents T标记 As System.Windows.Forms.Button
    Friend WithEvents T开关 As System.Windows.Forms.Button
    Friend WithEvents T更多 As System.Windows.Forms.Button
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents 关闭游戏重记 As System.Windows.Forms.Timer
    Friend WithEvents Timer启动参数 As System.Windows.Forms.Timer
    Friend WithEvents 创建快捷方式 As System.Windows.Forms.Button
    Friend WithEvents 获取QQ游戏目录 As System.Windows.Forms.Button

'=================辅助功能====================


    ''' <summary>
    ''' 停顿时间,单位ms
    ''' </summary>
    Public Shared Sub Delay(ByVal Interval As Integer)
        ' Busy-waits instead of sleeping: the loop keeps pumping messages with DoEvents, so the
        ' form stays responsive and other event handlers can run before Delay returns.
        Dim currentT As DateTime = DateTime.Now
        ' A tick is 100 ns, so Interval * 10000 ticks equals Interval milliseconds; Delay(500)
        ' loops until 5,000,000 ticks have passed.
        Do While DateTime.Now.Ticks - currentT.Ticks < Interval * 10000
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Shows T内容 in the hint box under the panels for T时间 milliseconds, growing the form to fit it.
    ''' Calling it while a hint is still showing restarts the countdown, because the timer is
    ''' disabled and then re-enabled.
    ''' </summary>
    Public Sub 弹出提示(ByVal T内容 As String, ByVal T时间 As Integer)
        ' A "0" Tag on either on/off toggle, the main one or the toolbar's, suppresses every hint.
        If 开关.Tag = "0" Or 工具栏页.G开关.Tag = "0" Then
            Exit Sub
        End If
        ' Debug mode also suppresses hints.
        If 调试模式.Checked Then
            Exit Sub
        End If
        提示框.Left = 0
        ' The hint box sits directly under the extension panel when that panel is enabled,
        ' otherwise 2 pixels below the notes panel.
        If 设置页.开启扩展面板.Checked Then
            提示框.Top = 扩展面板.Bottom
        Else
            提示框.Top = 暗记面板.Bottom + 2
        End If
        提示框.Width = Me.Width
        ' Adding the hint box height to the base height makes room so the box is visible below the
        ' panels.
        Me.Height = Me.面板形状调整BUTUON.Tag + 提示框.Height
        提示内容.Text = T内容
        提示倒计时.Interval = T时间
        提示倒计时.Enabled = False
        提示倒计时.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the board for a new game: clears all 70 hidden markers, then restores each of the 48
    ''' open markers to its starting icon.
    ''' </summary>
    Private Sub 重记_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重记.Click, T重记.Click
        For i As Integer = 1 To 70
            暗记棋子(i).Image = Nothing
        Next
        Dim temp As Integer
        Dim tagText As String
        ' Each open marker's Tag holds two two-digit icon indexes, the first pair for the 双明
        ' layout and the second otherwise. A Tag of "0312" picks icon 3 with 双明 checked and icon
        ' 12 without.
        If 设置页.双明.Checked Then
            For i As Integer = 1 To 48
                tagText = CStr(明记棋子(i).Tag)
                temp = CInt(tagText.Substring(0, 2))
                明记棋子(i).Image = 明记棋子图标(temp).Image
            Next
        Else
            For i As Integer = 1 To 48
                tagText = CStr(明记棋子(i).Tag)
                temp = CInt(tagText.Substring(2, 2))
                明记棋子(i).Image = 明记棋子图标(temp).Image
            Next
        End If
        ' Centres each restored icon in its box.
        For i As Integer = 1 To 48
            明记棋子(i).SizeMode = PictureBoxSizeMode.CenterImage
            明记棋子(i).WaitOnLoad = False
        Next
        自动换色免费.Tag = "0"
    End Sub

End Class
