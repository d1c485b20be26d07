''' <summary>
''' Hides instead of closing on a user close, so the one instance can be shown again; it loads at
''' its BGM control's size, 10 pixels right of 主页's top-left corner.
''' </summary>
Public Class 面板功能介绍页

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        Me.Hide()
    End Sub

    Private Sub 面板功能介绍页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = Me.BGM.Size
        Me.Left = 主页.Left + 10
        Me.Top = 主页.Top
    End Sub

    Private Sub 面板功能介绍页_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub 标题Tile_MouseDown(sender As Object, e As MouseEventArgs) Handles 标题Tile.MouseDown, 标题.MouseDown
        ReleaseCapture()
        ' &H112 is WM_SYSCOMMAND, and &HF012 starts a move as if the caption were dragged.
        SendMessage(Me.Handle, &H112, &HF012, 0)
    End Sub
End Class
