Imports System.Linq
Imports 四国军棋记棋器_2018_.My

''' <summary>The replay manager (复盘管理页): its list, its loading of the four sides, export and deletion.</summary>
Public Class 复盘Tests
    Private Shared ReadOnly Property 复 As 复盘管理页
        Get
            Return MyProject.Forms.复盘管理页
        End Get
    End Property

    ''' <summary>
    ''' A replay as the game writes it: red's block at 32 (name at 40, layout at 60) and blue's at 120
    ''' (name at 128, layout at 148). Blue's layout has its 军棋 on 48 instead of 46.
    ''' </summary>
    Friend Shared Function 复盘文件(ByVal 文件夹 As String, ByVal 名称 As String, ByVal 时间 As Date) As String
        ' Starts as 400 zero bytes; whatever is not written stays 0, and the green side then shows
        ' as 无.
        Dim 字节(399) As Byte
        Dim 红 = 布局Tests.规则布局()
        Dim 蓝 = 布局Tests.规则布局()
        蓝(46) = 红(48) : 蓝(48) = 2
        Text.Encoding.Default.GetBytes("Red").CopyTo(字节, 40)
        ' Only layout bytes 20..49 are copied, so cell C lands at 40 + C for red (cell 46 at byte
        ' 86) and at 128 + C for blue.
        Array.Copy(红, 20, 字节, 60, 30)
        字节(120) = 1
        Text.Encoding.Default.GetBytes("Blue").CopyTo(字节, 128)
        Array.Copy(蓝, 20, 字节, 148, 30)
        Dim 路径 = IO.Path.Combine(文件夹, 名称)
        IO.File.WriteAllBytes(路径, 字节)
        ' The list's newest-first order and the auto-delete age both go by this write time.
        IO.File.SetLastWriteTime(路径, 时间)
        Return 路径
    End Function

    ''' <summary>
    ''' Fills the quick folder box, shows the manager and refreshes its list from that folder.
    ''' </summary>
    Private Shared Sub 打开(ByVal 文件夹 As String)
        复.TextBox快速浏览目录.Text = 文件夹
        复.Show()
        复.刷新列表.PerformClick()
    End Sub

    <Fact>
    Public Sub 列出复盘新的在前并可自动删除旧的()
        运行(Sub()
               Dim 文件夹 = 新文件夹()
               复盘文件(文件夹, "旧.jgs", Now.AddDays(-3))
               复盘文件(文件夹, "新.jgs", Now.AddDays(-1))
               Dim 过期 = 复盘文件(文件夹, "过期.jgs", Now.AddDays(-40))
               打开(文件夹)
               ' Newest first by write time: 1, 3 and 40 days old.
               Assert.Equal({"新.jgs", "旧.jgs", "过期.jgs"}, 复.目录ListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
               复.自动删除复盘.Checked = True
               调用(复, "自动删除复盘_Click", 复.自动删除复盘, EventArgs.Empty)
               Assert.Equal("1", GetINI("复盘管理", "自动删除", "", 配置文件))
               ' Turning auto-delete on deletes the 40-day-old file at once, while the two newer
               ' files stay.
               Assert.False(IO.File.Exists(过期))
               Assert.Equal("复盘总数：2", 复.Label复盘总数.Text)
               复.自动删除复盘.Checked = False
               调用(复, "自动删除复盘_Click", 复.自动删除复盘, EventArgs.Empty)
           End Sub)
    End Sub

    <Fact>
    Public Sub 选中复盘显示各方布局并可存为布局或送编辑器()
        运行(Sub()
               Dim 文件夹 = 新文件夹()
               复盘文件(文件夹, "一局.jgs", Now)
               打开(文件夹)
               复.目录ListView.Items(0).Selected = True
               Assert.StartsWith("Red", 复.Label红姓名.Text)
               Assert.StartsWith("Blue", 复.Label蓝姓名.Text)
               Assert.Equal("无", 复.Label绿姓名.Text)
               ' Image 12 of each colour marks the flag: red's is at 46, and blue's has moved to
               ' 48.
               Assert.Same(红色图(12).Image, 复盘红布局棋子(46).Image)
               Assert.Same(蓝色图(12).Image, 复盘蓝布局棋子(48).Image)
               ' A non-layout file sits beside an existing layout, to see which of them the save
               ' dialog lists.
               IO.File.WriteAllText(IO.Path.Combine(文件夹, "说明.txt"), "")
               IO.File.WriteAllBytes(IO.Path.Combine(文件夹, "旧.jql"), 布局Tests.规则布局())
               Dim 红方 = IO.Path.Combine(文件夹, "红方.jql")
               复.保存对话框.InitialDirectory = 文件夹
               Assert.Contains("旧.jql", 选择路径(红方, Sub() 调用(复, "保存红方ToolStripMenuItem_Click", 复.保存红方ToolStripMenuItem, EventArgs.Empty)))
               ' The saved red layout keeps its flag (2) on 46.
               Assert.Equal(2, IO.File.ReadAllBytes(红方)(46))
               Dim 二局 = 复盘文件(文件夹, "二局.jgs", Now)
               复.打开对话框.InitialDirectory = 文件夹
               ' Loading 二局 through the dialog lists both replays; they are sorted ordinally
               ' because the dialog's own order is not what is checked.
               Assert.Equal({"一局.jgs", "二局.jgs"}, 选择路径(二局, Sub() 调用(复, "调入复盘_Click", 复.调入复盘, EventArgs.Empty)).OrderBy(Function(f) f, StringComparer.Ordinal).ToArray())
               Assert.Equal("当前复盘：二局.jgs", 复.Label当前复盘.Text)
               Assert.Same(蓝色图(12).Image, 复盘蓝布局棋子(48).Image)
               调用(复, "编辑红ToolStripMenuItem_Click", 复.编辑蓝ToolStripMenuItem, EventArgs.Empty)
               ' The red handler was called with the blue item as sender, and the editor now holds
               ' blue's layout with the flag on 48, so the side follows the sender.
               Assert.True(MyProject.Forms.布局编辑页.Visible)
               Assert.Equal(2, 棋子布局数组(48))
               Assert.Same(蓝色图(12).Image, 布局棋子(48).Image)
           End Sub)
    End Sub

    <Fact>
    Public Sub 批量导出选目录与删除复盘()
        运行(Sub()
               Dim 文件夹 = 新文件夹()
               复盘文件(文件夹, "甲局.jgs", Now.AddHours(-1))
               复盘文件(文件夹, "乙局.jgs", Now)
               复.选择文件夹.SelectedPath = 文件夹
               选择路径("", Sub() 调用(复, "设置目录_Click", 复.设置目录, EventArgs.Empty))
               ' The chosen folder is stored as 快速目录, and its two replays are listed.
               Assert.Equal(文件夹, GetINI("复盘管理", "快速目录", "", 配置文件))
               Assert.Equal(2, 复.目录ListView.Items.Count)
               For Each 项 As ListViewItem In 复.目录ListView.Items
                   项.Selected = True
               Next
               Dim 导出 = 新文件夹()
               复.选择文件夹.SelectedPath = 导出
               ' Called with a Nothing sender; the completion box is answered and its text
               ' collected.
               Dim 文字 = 关闭对话框(Sub() 选择路径("", Sub() 调用(复, "批量导出选中的复盘布局ToolStripMenuItem_Click", Nothing, EventArgs.Empty)))
               Assert.Contains("导出完成！", String.Join("", 文字))
               ' Each selected replay gives name_红.jql and name_蓝.jql.
               Assert.Equal({"乙局_红.jql", "乙局_蓝.jql", "甲局_红.jql", "甲局_蓝.jql"}, IO.Directory.GetFiles(导出).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
               Assert.Equal(2, IO.File.ReadAllBytes(IO.Path.Combine(导出, "甲局_蓝.jql"))(48))
               复.目录ListView.SelectedItems.Clear()
               复.目录ListView.Items(0).Selected = True
               调用(复, "删除当前复盘_Click", 复.删除当前复盘, EventArgs.Empty)
               Assert.Equal("复盘总数：1", 复.Label复盘总数.Text)
               ' Deleting the selected row also removes its file, leaving one.
               Assert.Single(IO.Directory.GetFiles(文件夹))
           End Sub)
    End Sub
End Class
