Public Class 小贴士页
    Private Declare Function GetForegroundWindow Lib "user32" () As Integer
    Private Declare Auto Function FindWindow Lib "user32" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function GetWindowRect Lib "user32" (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer
    ''' <summary>
    ''' This is a countdown in timer ticks. With the timer's 1000 ms interval, the first tip change
    ''' comes after 31 ticks (30 down to -1) and each later one after 26 ticks (reset to 25).
    ''' </summary>
    Dim DJS As Integer = 30
    Private Structure RECT
        Dim Left, Top, Right, Bottom As Integer
    End Structure

    Private Sub 小贴士页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes the size of the auto-sized banner image and is parked off-screen at
        ' negative coordinates until the timer places it.
        Me.Width = Me.BGM.Width
        Me.Height = Me.BGM.Height
        Me.Top = 0 - Me.Height
        Me.Left = 0 - Me.Width
        Dim rad As New Random
        ' Random.Next excludes its upper bound, so any index in the tip list can be chosen.
        Dim num As Integer = rad.Next(0, 贴士本.Items.Count)
        Label1.Text = 贴士本.Items(num)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim sRect As RECT
        ' A null class name makes FindWindow match on the window title alone.
        Dim 游戏窗口 As Integer = ModMem.FindWindow(Nothing, "四国军棋角色版")
        If 游戏窗口 <> 0 Then
            ' The bar is shown only while the game window is in front. Its top edge is placed at
            ' the game window's bottom, aligned with its left edge.
            If 游戏窗口 = GetForegroundWindow() Then
                GetWindowRect(游戏窗口, sRect)
                If Me.Visible = False Then
                    Me.Visible = True
                End If
                Me.Top = sRect.Bottom
                Me.Left = sRect.Left
            Else
                Me.Visible = False
            End If
        Else
            Me.Visible = False
        End If
        DJS -= 1
        If DJS < 0 Then
            Dim rad As New Random
            Dim num As Integer = rad.Next(0, 贴士本.Items.Count)
            Label1.Text = 贴士本.Items(num)
            DJS = 25
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Stopping the timer, writing 小贴士=0 to the INI file and unchecking the settings box
        ' together keep the tips turned off.
        Timer1.Enabled = False
        WriteINI("常规", "小贴士", "0", INI文件路径)
        设置页.打开小贴士.Checked = False
        Me.Hide()
    End Sub
End Class
