<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 面板功能介绍页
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
        Me.BGM = New System.Windows.Forms.Panel()
        Me.标题 = New System.Windows.Forms.Panel()
        Me.LOGO = New System.Windows.Forms.PictureBox()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.介绍 = New System.Windows.Forms.Label()
        Me.BGM.SuspendLayout()
        Me.标题.SuspendLayout()
        CType(Me.LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.SteelBlue
        Me.BGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGM.Controls.Add(Me.介绍)
        Me.BGM.Controls.Add(Me.标题)
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(285, 287)
        Me.BGM.TabIndex = 0
        '
        '标题
        '
        Me.标题.BackColor = System.Drawing.Color.Transparent
        Me.标题.Controls.Add(Me.标题Tile)
        Me.标题.Controls.Add(Me.LOGO)
        Me.标题.Controls.Add(Me.关闭)
        Me.标题.Dock = System.Windows.Forms.DockStyle.Top
        Me.标题.Location = New System.Drawing.Point(0, 0)
        Me.标题.Name = "标题"
        Me.标题.Size = New System.Drawing.Size(283, 35)
        Me.标题.TabIndex = 1
        '
        'LOGO
        '
        Me.LOGO.BackColor = System.Drawing.Color.Transparent
        Me.LOGO.Dock = System.Windows.Forms.DockStyle.Left
        Me.LOGO.Location = New System.Drawing.Point(0, 0)
        Me.LOGO.Name = "LOGO"
        Me.LOGO.Size = New System.Drawing.Size(35, 35)
        Me.LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LOGO.TabIndex = 3
        Me.LOGO.TabStop = False
        '
        '标题Tile
        '
        Me.标题Tile.BackColor = System.Drawing.Color.Transparent
        Me.标题Tile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.标题Tile.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题Tile.ForeColor = System.Drawing.Color.White
        Me.标题Tile.Location = New System.Drawing.Point(35, 0)
        Me.标题Tile.Name = "标题Tile"
        Me.标题Tile.Size = New System.Drawing.Size(216, 35)
        Me.标题Tile.TabIndex = 2
        Me.标题Tile.Text = "面板功能介绍"
        Me.标题Tile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '关闭
        '
        Me.关闭.BackColor = System.Drawing.Color.Transparent
        Me.关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.关闭.FlatAppearance.BorderSize = 0
        Me.关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭.ForeColor = System.Drawing.Color.White
        Me.关闭.Location = New System.Drawing.Point(251, 0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        '介绍
        '
        Me.介绍.BackColor = System.Drawing.Color.Transparent
        Me.介绍.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.介绍.ForeColor = System.Drawing.Color.White
        Me.介绍.Location = New System.Drawing.Point(10, 42)
        Me.介绍.Name = "介绍"
        Me.介绍.Size = New System.Drawing.Size(265, 238)
        Me.介绍.TabIndex = 4
        Me.介绍.Text = "导航按钮：" & vbCrLf & "重记：清空面板上的标记，重新记棋" & vbCrLf & "换色：按本方颜色为各家棋子换色" & vbCrLf & "标记：在游戏中标记棋子" & vbCrLf & "收起/展开：收起或展开记棋面板" & vbCrLf & "更多：打开菜单" & vbCrLf & vbCrLf & "暗记面板：左键点击棋子，选择一个标记" & vbCrLf & "消耗面板：左键显示或清除棋子，右键切换第二个标记" & vbCrLf & vbCrLf & "按住导航按钮或面板空白处拖动可移动面板"
        '
        '面板功能介绍页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 287)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "面板功能介绍页"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "面板功能介绍"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.标题.ResumeLayout(False)
        CType(Me.LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BGM As System.Windows.Forms.Panel
    Friend WithEvents 标题 As System.Windows.Forms.Panel
    Friend WithEvents LOGO As System.Windows.Forms.PictureBox
    Friend WithEvents 标题Tile As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents 介绍 As System.Windows.Forms.Label
End Class
