Imports 四国军棋记棋器_2018_.My

Public Class 启动Tests
    <Fact>
    Public Sub 第一次启动建立配置并显示面板()
        运行(Sub()
               Assert.True(MyProject.Forms.主页.Visible)
               Assert.True(IO.File.Exists(配置文件))
               Assert.True(IO.File.Exists(IO.Path.Combine(INI文件夹路径, "CustomBJ.ini")))
               Assert.Equal("2", GetINI("个性装扮", "皮肤ID", "", 配置文件))
               Assert.True(MyProject.Forms.引导页.Visible)
               Assert.True(MyProject.Forms.菜单页.Created)
               Assert.True(MyProject.Forms.进程监控页.Created)
               Assert.True(MyProject.Forms.主页.托盘.Visible)
           End Sub)
    End Sub
End Class
