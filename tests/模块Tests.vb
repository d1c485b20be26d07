Imports System.Linq
''' <summary>The INI rules that every saved option rests on, and the replay list's order.</summary>
Public Class 模块Tests
    <Fact>
    Public Sub INI读写按私有配置文件规则()
        ' A new temp file, so the first read falls back to the default.
        Dim 文件 = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")
        Assert.Equal("默认", GetINI("常规", "工具栏模式", "默认", 文件))
        WriteINI("常规", "工具栏模式", "1", 文件)
        ' Numbers passed as the key and the value come back as the text 6.
        WriteINI("", 6, 6, 文件)
        WriteINI("个性装扮", "皮肤ID", "2", 文件)
        WriteINI("常规", "扩展面板", "0", 文件)
        WriteINI("常规", "工具栏模式", "0", 文件)
        ' The later write replaces 1 with 0 in place.
        Assert.Equal("0", GetINI("常规", "工具栏模式", "", 文件))
        Assert.Equal("0", GetINI("常规", "扩展面板", "", 文件))
        Assert.Equal("6", GetINI("", "6", "", 文件))
        Assert.Equal("2", GetINI("个性装扮", "皮肤ID", "", 文件))
        ' An absent key in an existing section gives the default.
        Assert.Equal("", GetINI("个性装扮", "透明度", "", 文件))
        ' Separate writes to [常规] still leave only one [常规] header.
        Assert.Equal(1, IO.File.ReadAllLines(文件).Count(Function(l) l = "[常规]"))
        ' A path under a missing folder must not throw.
        WriteINI("常规", "x", "1", IO.Path.Combine(文件, "不存在", "a.ini"))
        IO.File.Delete(文件)
    End Sub

    <Fact>
    Public Sub 复盘列表按日期新的在前()
        Dim 列表 As New ListView()
        列表.Columns.Add("文件名") : 列表.Columns.Add("日期")
        For Each 日期 In {"2018-03-01", "2018-05-20", "2017-12-31"}
            列表.Items.Add(日期 & ".jgs").SubItems.Add(日期)
        Next
        Dim 项 = 列表.Items.Cast(Of ListViewItem).ToArray()
        ' Compares the yyyy-MM-dd dates in column 1, newest first.
        Array.Sort(项, New ListView排序时间类型倒序(1))
        Assert.Equal({"2018-05-20", "2018-03-01", "2017-12-31"}, 项.Select(Function(i) i.SubItems(1).Text).ToArray())
    End Sub
End Class
