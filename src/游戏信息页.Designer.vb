<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 游戏信息页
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"下家", "未知"})
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"对家", "未知"})
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"上家", "未知"})
        Me.信息列表View = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.查找窗口 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        '信息列表View
        '
        Me.信息列表View.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.信息列表View.Dock = System.Windows.Forms.DockStyle.Fill
        Me.信息列表View.FullRowSelect = True
        Me.信息列表View.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3})
        Me.信息列表View.Location = New System.Drawing.Point(0, 0)
        Me.信息列表View.Name = "信息列表View"
        Me.信息列表View.Size = New System.Drawing.Size(180, 90)
        Me.信息列表View.TabIndex = 0
        Me.信息列表View.UseCompatibleStateImageBehavior = False
        Me.信息列表View.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "玩家"
        Me.ColumnHeader1.Width = 60
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "帐号"
        Me.ColumnHeader2.Width = 110
        '
        '查找窗口
        '
        Me.查找窗口.Interval = 1000
        '
        '游戏信息页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(180, 90)
        Me.Controls.Add(Me.信息列表View)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "游戏信息页"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "玩家信息"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 信息列表View As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 查找窗口 As System.Windows.Forms.Timer
End Class
