Imports 四国军棋记棋器_2018_.My

Public Class 启动Tests
    <Fact>
    Public Sub 第一次启动建立配置并显示面板()
        ' A first start, in a home with no settings folder yet, shows the guide.
        Assert.True(单独启动后出现窗口("", "欢迎使用四国军棋记棋器", 新文件夹()))
        运行(Sub()
               Assert.True(MyProject.Forms.主页.Visible)
               Assert.True(IO.File.Exists(配置文件))
               Assert.True(IO.File.Exists(IO.Path.Combine(INI文件夹路径, "CustomBJ.ini")))
               Assert.NotEqual("", GetINI("个性装扮", "皮肤ID", "", 配置文件))
               Assert.True(MyProject.Forms.菜单页.Created)
               Assert.True(MyProject.Forms.进程监控页.Created)
               Assert.True(MyProject.Forms.主页.托盘.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub 布局编辑器参数单独打开编辑器()
        Assert.True(单独启动后出现窗口("布局编辑器", "四国军棋布局管理器"))
    End Sub

    <Fact>
    Public Sub 复盘管理器参数单独打开复盘管理()
        游戏已安装(新文件夹())
        Assert.True(单独启动后出现窗口("复盘管理器", "四国军棋复盘管理器"))
    End Sub

    ''' <summary>
    ''' Starts the program as its shortcuts do, with one argument (in the home folder 家 if one is
    ''' given), and waits for a new shown window titled 标题.
    ''' </summary>
    Private Shared Function 单独启动后出现窗口(ByVal 参数 As String, ByVal 标题 As String, Optional ByVal 家 As String = Nothing) As Boolean
        Dim 原有 = ModMem.FindWindow(Nothing, 标题)
        Dim 启动 As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "四国军棋记棋器.exe") & """ " & 参数) With {.UseShellExecute = False}
        If 家 IsNot Nothing Then 启动.EnvironmentVariables("HOME") = 家
        Dim 程序 = Process.Start(启动)
        Try
            For i = 1 To 300
                Dim 窗口 = ModMem.FindWindow(Nothing, 标题)
                If 窗口 <> 0 AndAlso 窗口 <> 原有 AndAlso IsWindowVisible(窗口) Then Return True
                Threading.Thread.Sleep(100)
            Next
            Return False
        Finally
            程序.Kill()
            程序.WaitForExit()
        End Try
    End Function
End Class
