Public Class 引导页

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        面板功能介绍页.Show()
    End Sub

    ''' <summary>
    ''' Both this button and the title bar's X only hide the form, so the same instance can be shown
    ''' again later.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, 关闭.Click
        Me.Hide()
    End Sub

    Private Sub 引导页_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Toolbar icons are taken from the image controls on 图片资源页, so these buttons match the
        ' real toolbar.
        G重记.Image = 图片资源页.重记图标.Image
        G颜色.Image = 图片资源页.换色图标.Image
        G标记.Image = 图片资源页.标记图标.Image
        G开关.Image = 图片资源页.展开状态图标.Image
        G更多.Image = 图片资源页.更多图标.Image

        Me.Icon = 主页.Icon

        ' Shrinks the form to BGM's 285×287 size, so the much larger designer client area never
        ' shows.
        Me.Size = Me.BGM.Size
        Me.Left = 主页.Left + 10
        Me.Top = 主页.Top
    End Sub

    Private Sub BGM_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BGM.MouseDown, 标题Tile.MouseDown
        ' Releasing the mouse and sending this system message lets Windows drag the borderless
        ' form from its title or background.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112, &HF012, 0)
    End Sub

End Class
