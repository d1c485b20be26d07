<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 进程监控页
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.测试 = New System.Windows.Forms.Button()
        Me.自动换色 = New System.Windows.Forms.Timer(Me.components)
        Me.自动标记窗口查找分类 = New System.Windows.Forms.Timer(Me.components)
        Me.HwndList = New System.Windows.Forms.ListBox()
        Me.复盘窗口 = New System.Windows.Forms.Timer(Me.components)
        Me.游戏窗口 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.复盘监控 = New System.IO.FileSystemWatcher()
        CType(Me.复盘监控, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '测试
        '
        Me.测试.Location = New System.Drawing.Point(81, 480)
        Me.测试.Name = "测试"
        Me.测试.Size = New System.Drawing.Size(160, 69)
        Me.测试.TabIndex = 0
        Me.测试.Text = "测试"
        Me.测试.UseVisualStyleBackColor = True
        '
        '自动换色
        '
        Me.自动换色.Interval = 3000
        '
        '自动标记窗口查找分类
        '
        Me.自动标记窗口查找分类.Interval = 5000
        '
        'HwndList
        '
        Me.HwndList.FormattingEnabled = True
        Me.HwndList.ItemHeight = 12
        Me.HwndList.Location = New System.Drawing.Point(12, 12)
        Me.HwndList.Name = "HwndList"
        Me.HwndList.Size = New System.Drawing.Size(180, 412)
        Me.HwndList.TabIndex = 1
        '
        '复盘窗口
        '
        Me.复盘窗口.Interval = 8888
        '
        '游戏窗口
        '
        Me.游戏窗口.Interval = 5000
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(233, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(442, 412)
        Me.ListBox1.TabIndex = 2
        '
        '复盘监控
        '
        Me.复盘监控.EnableRaisingEvents = True
        Me.复盘监控.Filter = "*.jgs*"
        Me.复盘监控.IncludeSubdirectories = True
        Me.复盘监控.SynchronizingObject = Me
        '
        '进程监控页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 592)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.HwndList)
        Me.Controls.Add(Me.测试)
        Me.Name = "进程监控页"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "四国军棋记棋器服务组件"
        Me.TopMost = True
        CType(Me.复盘监控, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 测试 As System.Windows.Forms.Button
    Friend WithEvents 自动换色 As System.Windows.Forms.Timer
    Friend WithEvents 自动标记窗口查找分类 As System.Windows.Forms.Timer
    Friend WithEvents HwndList As System.Windows.Forms.ListBox
    Friend WithEvents 复盘窗口 As System.Windows.Forms.Timer
    Friend WithEvents 游戏窗口 As System.Windows.Forms.Timer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents 复盘监控 As System.IO.FileSystemWatcher
End Class
