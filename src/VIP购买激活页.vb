''' <summary>
''' Shows the upgrade window at the size of its bordered panel and swaps the payment QR image as
''' the mouse passes over the two icons. The window has no border, so it is dragged by its panel
''' or title. Activation checks only that the code is eight characters long. It then tags the
''' settings window's browser with "JH", navigates it and enables that window's ACT timer, which
''' carries the rest of the check. Closing hides this window and shows the settings window
''' again.
''' </summary>
Public Class VIP购买激活页
    ' 窗体移动像素
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Boolean
    Public Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Boolean
    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_MOVE As Long = &HF010&
    Const HTCAPTION As Integer = &H2
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Hide()
        设置页.Show()
    End Sub
    Private Sub VIP购买激活页_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Top = -Me.Height
        Me.Left = -Me.Width
        ' Shrinking to BGM's 368x202 leaves the QR source images (x 460 and 595) and the link
        ' outside the visible area.
        Me.Width = BGM.Width
        Me.Height = BGM.Height
        二维码.Image = 微信二维码.Image
        ' SEBAR is a 33x30 marker behind the chosen icon, starting on 微信 to match the image
        ' above.
        SEBAR.Height = 30
        SEBAR.Width = 33
        SEBAR.Left = 微信.Left
        SEBAR.Top = 微信.Top
    End Sub
    Private Sub 激活_Click(sender As Object, e As EventArgs) Handles 激活.Click
        设置页.WebBrowser1.ScriptErrorsSuppressed = True
        ' With RACT stopped, a Tick that calls PerformClick runs the check once and does not
        ' repeat it.
        RACT.Enabled = False
        '开始激活
        If Len(激活码.Text) <> 8 Then
            激活.Text = "激活码错误,再试一次！-00"
        Else
            设置页.WebBrowser1.Tag = "JH"
            设置页.WebBrowser1.Navigate("http://blog.example/s/activation.html")
            激活.Text = "请稍后！"
            设置页.ACT.Enabled = True
        End If
    End Sub

    Private Sub RACT_Tick(sender As Object, e As EventArgs) Handles RACT.Tick
        激活.PerformClick()
        Me.Hide()
        设置页.Hide()
    End Sub
    Private Sub BGM_MouseDown(sender As Object, e As MouseEventArgs) Handles BGM.MouseDown, Label22.MouseDown
        '因为移动时对象仍然在焦点下，需要将其失效  
        ReleaseCapture()
        ' SC_MOVE plus HTCAPTION starts a system move as though the caption were dragged.
        SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
    End Sub

    Private Sub 微信_MouseMove(sender As Object, e As MouseEventArgs) Handles QQ.MouseMove, 微信.MouseMove
        ' sender is an Object, so Name is resolved late-bound.
        If sender.Name = "微信" Then
            二维码.Image = 微信二维码.Image
            SEBAR.Top = 微信.Top
        ElseIf sender.Name = "QQ" Then
            二维码.Image = QQ二维码.Image
            SEBAR.Top = QQ.Top
        End If
    End Sub
    Private Sub 微信_MouseLeave(sender As Object, e As EventArgs) Handles QQ.MouseLeave, 微信.MouseLeave
    End Sub

    Private Sub 微信_Click(sender As Object, e As EventArgs) Handles 微信.Click
    End Sub
End Class
