<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 引导页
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.标题栏 = New System.Windows.Forms.Panel()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.导航BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.G更多 = New System.Windows.Forms.Button()
        Me.G开关 = New System.Windows.Forms.Button()
        Me.G标记 = New System.Windows.Forms.Button()
        Me.G颜色 = New System.Windows.Forms.Button()
        Me.G重记 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.BGM.SuspendLayout()
        Me.标题栏.SuspendLayout()
        Me.导航BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.Black
        Me.BGM.ColumnCount = 1
        Me.BGM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.BGM.Controls.Add(Me.PBGM, 0, 1)
        Me.BGM.Controls.Add(Me.标题栏, 0, 0)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.RowCount = 2
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.BGM.Size = New System.Drawing.Size(285, 287)
        Me.BGM.TabIndex = 19
        '
        '标题栏
        '
        Me.标题栏.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.标题栏.Controls.Add(Me.标题Tile)
        Me.标题栏.Controls.Add(Me.关闭)
        Me.标题栏.Dock = System.Windows.Forms.DockStyle.Fill
        Me.标题栏.Location = New System.Drawing.Point(1, 1)
        Me.标题栏.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.标题栏.Name = "标题栏"
        Me.标题栏.Size = New System.Drawing.Size(283, 35)
        Me.标题栏.TabIndex = 1
        '
        '标题Tile
        '
        Me.标题Tile.BackColor = System.Drawing.Color.Transparent
        Me.标题Tile.Dock = System.Windows.Forms.DockStyle.Left
        Me.标题Tile.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题Tile.ForeColor = System.Drawing.Color.White
        Me.标题Tile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.标题Tile.Location = New System.Drawing.Point(0, 0)
        Me.标题Tile.Name = "标题Tile"
        Me.标题Tile.Size = New System.Drawing.Size(209, 35)
        Me.标题Tile.TabIndex = 2
        Me.标题Tile.Text = "首次使用四国军棋记棋器"
        Me.标题Tile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '关闭
        '
        Me.关闭.BackColor = System.Drawing.Color.Transparent
        Me.关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.关闭.FlatAppearance.BorderSize = 0
        Me.关闭.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.关闭.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭.ForeColor = System.Drawing.Color.White
        Me.关闭.Location = New System.Drawing.Point(251, 0)
        Me.关闭.Margin = New System.Windows.Forms.Padding(0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(11, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(267, 131)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "1、以上为工具栏各功能介绍。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2、右击以上区域可以弹出菜单。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3、按住以上区域" & _
    "可移动面板位置。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4、更多里面还有很多功能，赶快去探索吧！"
        '
        '导航BGM
        '
        Me.导航BGM.BackColor = System.Drawing.SystemColors.Highlight
        Me.导航BGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.导航BGM.Controls.Add(Me.G重记)
        Me.导航BGM.Controls.Add(Me.G颜色)
        Me.导航BGM.Controls.Add(Me.G标记)
        Me.导航BGM.Controls.Add(Me.G开关)
        Me.导航BGM.Controls.Add(Me.G更多)
        Me.导航BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.导航BGM.Location = New System.Drawing.Point(24, 11)
        Me.导航BGM.Name = "导航BGM"
        Me.导航BGM.Size = New System.Drawing.Size(235, 66)
        Me.导航BGM.TabIndex = 14
        '
        'G更多
        '
        Me.G更多.BackColor = System.Drawing.Color.Transparent
        Me.G更多.FlatAppearance.BorderSize = 0
        Me.G更多.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G更多.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G更多.ForeColor = System.Drawing.Color.White
        Me.G更多.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.G更多.Location = New System.Drawing.Point(185, 0)
        Me.G更多.Margin = New System.Windows.Forms.Padding(0)
        Me.G更多.Name = "G更多"
        Me.G更多.Size = New System.Drawing.Size(45, 62)
        Me.G更多.TabIndex = 99
        Me.G更多.TabStop = False
        Me.G更多.Text = "更多"
        Me.G更多.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G更多.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.G更多, "查看设置和其他功能")
        Me.G更多.UseVisualStyleBackColor = False
        '
        'G开关
        '
        Me.G开关.BackColor = System.Drawing.Color.Transparent
        Me.G开关.FlatAppearance.BorderSize = 0
        Me.G开关.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G开关.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G开关.ForeColor = System.Drawing.Color.White
        Me.G开关.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.G开关.Location = New System.Drawing.Point(140, 0)
        Me.G开关.Margin = New System.Windows.Forms.Padding(0)
        Me.G开关.Name = "G开关"
        Me.G开关.Size = New System.Drawing.Size(45, 62)
        Me.G开关.TabIndex = 99
        Me.G开关.TabStop = False
        Me.G开关.Tag = "1"
        Me.G开关.Text = "展开"
        Me.G开关.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G开关.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.G开关, "展开收起面板")
        Me.G开关.UseVisualStyleBackColor = False
        '
        'G标记
        '
        Me.G标记.BackColor = System.Drawing.Color.Transparent
        Me.G标记.FlatAppearance.BorderSize = 0
        Me.G标记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G标记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G标记.ForeColor = System.Drawing.Color.White
        Me.G标记.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.G标记.Location = New System.Drawing.Point(95, 0)
        Me.G标记.Margin = New System.Windows.Forms.Padding(0)
        Me.G标记.Name = "G标记"
        Me.G标记.Size = New System.Drawing.Size(45, 62)
        Me.G标记.TabIndex = 99
        Me.G标记.TabStop = False
        Me.G标记.Text = "标记"
        Me.G标记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G标记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.G标记, "选择需要标记的功能")
        Me.G标记.UseVisualStyleBackColor = False
        '
        'G颜色
        '
        Me.G颜色.BackColor = System.Drawing.Color.Transparent
        Me.G颜色.FlatAppearance.BorderSize = 0
        Me.G颜色.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G颜色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G颜色.ForeColor = System.Drawing.Color.White
        Me.G颜色.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.G颜色.Location = New System.Drawing.Point(50, 0)
        Me.G颜色.Margin = New System.Windows.Forms.Padding(0)
        Me.G颜色.Name = "G颜色"
        Me.G颜色.Size = New System.Drawing.Size(45, 62)
        Me.G颜色.TabIndex = 99
        Me.G颜色.TabStop = False
        Me.G颜色.Text = "换色"
        Me.G颜色.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G颜色.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.G颜色, "选择面板的颜色")
        Me.G颜色.UseVisualStyleBackColor = False
        '
        'G重记
        '
        Me.G重记.BackColor = System.Drawing.Color.Transparent
        Me.G重记.FlatAppearance.BorderSize = 0
        Me.G重记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G重记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G重记.ForeColor = System.Drawing.Color.White
        Me.G重记.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.G重记.Location = New System.Drawing.Point(5, 0)
        Me.G重记.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.G重记.Name = "G重记"
        Me.G重记.Size = New System.Drawing.Size(45, 62)
        Me.G重记.TabIndex = 99
        Me.G重记.TabStop = False
        Me.G重记.Text = "重记"
        Me.G重记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G重记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.G重记, "重记 快捷键 Ctrl + R")
        Me.G重记.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(84, 214)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 32)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "面板功能介绍"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(189, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "知道了！"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PBGM
        '
        Me.PBGM.BackColor = System.Drawing.Color.White
        Me.PBGM.Controls.Add(Me.Button1)
        Me.PBGM.Controls.Add(Me.Button3)
        Me.PBGM.Controls.Add(Me.导航BGM)
        Me.PBGM.Controls.Add(Me.Label7)
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 36)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 20)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(283, 250)
        Me.PBGM.TabIndex = 0
        '
        '引导页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1023, 856)
        Me.Controls.Add(Me.BGM)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "引导页"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "欢迎使用四国军棋记棋器"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.标题栏.ResumeLayout(False)
        Me.导航BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BGM As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents 标题栏 As System.Windows.Forms.Panel
    Friend WithEvents 标题Tile As System.Windows.Forms.Label
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents PBGM As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents 导航BGM As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents G重记 As System.Windows.Forms.Button
    Friend WithEvents G颜色 As System.Windows.Forms.Button
    Friend WithEvents G标记 As System.Windows.Forms.Button
    Friend WithEvents G开关 As System.Windows.Forms.Button
    Friend WithEvents G更多 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
