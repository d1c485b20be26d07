''' <summary>
''' 检查更新：从 install.ini 中 检查更新/更新地址 读取最新版本号，与当前版本比较。不下载任何文件。
''' </summary>
Public Class 检查更新页

    Private Sub 检查更新页_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = Me.BGM.Size
    End Sub

    ''' <summary>Each time the page is shown it asks the update address again.</summary>
    Private Sub 检查更新页_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Re-enabling the timer runs the check once more.
        If Me.Visible Then 自动更新.Enabled = True
    End Sub

    ''' <summary>
    ''' The timer is switched off first, so each showing performs exactly one check.
    ''' </summary>
    Private Sub 自动更新_Tick(sender As Object, e As EventArgs) Handles 自动更新.Tick
        自动更新.Enabled = False
        ' The value after the key names is the fallback, used when the INI has no address.
        Dim 更新地址 As String = GetINI("检查更新", "更新地址", "http://chess-recorder.example/", INI文件路径)
        Try
            Dim 客户端 As New Net.WebClient
            Dim 最新版本 As String = 客户端.DownloadString(更新地址).Trim()
            ' Both strings must parse as versions such as "1.2.3". A malformed string, like a
            ' failed download, throws and ends in "无法检查更新".
            If New Version(最新版本) > New Version(主页.版本日期.Text) Then
                Label2.Text = "发现新版本：" & 最新版本
            Else
                Label2.Text = "当前已是最新版本"
            End If
        Catch ex As Exception
            Label2.Text = "无法检查更新"
        End Try
    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        ' Stores the checkbox state as "1" or "0".
        WriteINI("检查更新", "自动检查", IIf(CheckBox1.Checked, "1", "0"), INI文件路径)
    End Sub

    Private Sub 关闭_Click(sender As Object, e As EventArgs) Handles 关闭.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing only hides the form unless its Tag is "EXIT". The same instance is then shown again
    ''' next time.
    ''' </summary>
    Private Sub 检查更新页_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Me.Tag <> "EXIT" Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
