''' <summary>
''' 玩家信息：列出其他三家的帐号（未知的为“未知”），游戏窗口在前台时显示在其旁边。
''' </summary>
Public Class 游戏信息页
    Private Declare Function GetWindowRect Lib "user32" (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer
    Private Structure RECT
        Dim Left, Top, Right, Bottom As Integer
    End Structure

    ''' <summary>
    ''' On each tick the page is shown only while the game window exists and is in the foreground.
    ''' It sits at the window's right edge, aligned with its top.
    ''' </summary>
    Private Sub 查找窗口_Tick(sender As Object, e As EventArgs) Handles 查找窗口.Tick
        Dim sRect As RECT
        Dim 游戏窗口 As Integer = ModMem.FindWindow(Nothing, "四国军棋角色版")
        If 游戏窗口 <> 0 AndAlso 游戏窗口 = GetForegroundWindow() Then
            GetWindowRect(游戏窗口, sRect)
            Me.Visible = True
            Me.Top = sRect.Top
            Me.Left = sRect.Right
        Else
            Me.Visible = False
        End If
    End Sub
End Class
