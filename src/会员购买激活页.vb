''' <summary>
''' Shrinks to its visible panel on load, hiding the QR source images laid out outside it, and swaps
''' the shown code when a contact icon is clicked. Activation accepts only eight-character codes and
''' hands verification to the settings form's browser; RACT retries it once, then hides both forms.
''' </summary>
Public Class 会员购买激活页

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Hide()
        设置页.Show()
    End Sub

    Private Sub 会员购买激活页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Parked off-screen before shrinking, so the full designer-size form is never seen; the
        ' window is then cut to BGM's 385×297.
        Me.Top = -Me.Height
        Me.Left = -Me.Width
        Me.Width = BGM.Width
        Me.Height = BGM.Height
        二维码.Image = 微信二维码.Image
        SEBAR.Height = 5
        SEBAR.Width = 30
        SEBAR.Left = 微信.Left
        SEBAR.Top = 微信.Top + 30
        Me.Icon = 主页.Icon
        LabelVer.Text = "当前版本：" & 主页.版本日期.Text
    End Sub

    Private Sub 激活_Click(sender As Object, e As EventArgs) Handles 激活.Click
        设置页.WebBrowser1.ScriptErrorsSuppressed = True
        ' Turned off first so a timer-driven retry fires only once.
        RACT.Enabled = False
        If Len(激活码.Text) <> 8 Then
            激活.Text = "激活码错误,再试一次！-00"
            Exit Sub
        End If
        设置页.WebBrowser1.Tag = ("JH")
        设置页.WebBrowser1.Navigate("http://activation-host.example/?id=5")
        激活.Text = "请稍后！"
        设置页.ACT.Enabled = True
    End Sub

    Private Sub RACT_Tick(sender As Object, e As EventArgs) Handles RACT.Tick
        激活.PerformClick()
        Me.Hide()
        设置页.Hide()
    End Sub

    Private Sub BGM_MouseDown(sender As Object, e As MouseEventArgs) Handles BGM.MouseDown, Label22.MouseDown
        ReleaseCapture()
        ' Lets the borderless form be dragged by its header.
        SendMessage(Me.Handle, &H112, &HF012, 0)
    End Sub

    Private Sub 微信_Click(sender As Object, e As EventArgs) Handles 微信.Click, QQ.Click
        If sender.Name = "微信" Then
            二维码.Image = 微信二维码.Image
            SEBAR.Left = 微信.Left
        ElseIf sender.Name = "QQ" Then
            二维码.Image = QQ二维码.Image
            SEBAR.Left = QQ.Left
        End If
    End Sub

    Private Sub 会员购买激活页_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
