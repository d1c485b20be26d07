<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 工具栏页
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
        Me.导航BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.G重记 = New System.Windows.Forms.Button()
        Me.G颜色 = New System.Windows.Forms.Button()
        Me.G标记 = New System.Windows.Forms.Button()
        Me.G开关 = New System.Windows.Forms.Button()
        Me.G更多 = New System.Windows.Forms.Button()
        Me.右击菜单 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.提示信息 = New System.Windows.Forms.ToolTip(Me.components)
        Me.T重记 = New System.Windows.Forms.Button()
        Me.T颜色 = New System.Windows.Forms.Button()
        Me.T标记 = New System.Windows.Forms.Button()
        Me.T开关 = New System.Windows.Forms.Button()
        Me.T更多 = New System.Windows.Forms.Button()
        Me.焦点 = New System.Windows.Forms.Button()
        Me.T导航BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.导航BGM.SuspendLayout()
        Me.右击菜单.SuspendLayout()
        Me.T导航BGM.SuspendLayout()
        Me.SuspendLayout()
        '
        '导航BGM
        '
        Me.导航BGM.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.导航BGM.Controls.Add(Me.G重记)
        Me.导航BGM.Controls.Add(Me.G颜色)
        Me.导航BGM.Controls.Add(Me.G标记)
        Me.导航BGM.Controls.Add(Me.G开关)
        Me.导航BGM.Controls.Add(Me.G更多)
        Me.导航BGM.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.导航BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.导航BGM.Location = New System.Drawing.Point(2, 2)
        Me.导航BGM.Name = "导航BGM"
        Me.导航BGM.Size = New System.Drawing.Size(235, 45)
        Me.导航BGM.TabIndex = 2
        '
        'G重记
        '
        Me.G重记.BackColor = System.Drawing.Color.Transparent
        Me.G重记.Cursor = System.Windows.Forms.Cursors.Default
        Me.G重记.FlatAppearance.BorderSize = 0
        Me.G重记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G重记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G重记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G重记.ForeColor = System.Drawing.Color.White
        Me.G重记.Location = New System.Drawing.Point(5, 0)
        Me.G重记.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.G重记.Name = "G重记"
        Me.G重记.Size = New System.Drawing.Size(45, 45)
        Me.G重记.TabIndex = 99
        Me.G重记.TabStop = False
        Me.G重记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G重记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.提示信息.SetToolTip(Me.G重记, "重记 Ctrl+R")
        Me.G重记.UseVisualStyleBackColor = False
        '
        'G颜色
        '
        Me.G颜色.BackColor = System.Drawing.Color.Transparent
        Me.G颜色.Cursor = System.Windows.Forms.Cursors.Default
        Me.G颜色.FlatAppearance.BorderSize = 0
        Me.G颜色.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G颜色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G颜色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G颜色.ForeColor = System.Drawing.Color.White
        Me.G颜色.Location = New System.Drawing.Point(50, 0)
        Me.G颜色.Margin = New System.Windows.Forms.Padding(0)
        Me.G颜色.Name = "G颜色"
        Me.G颜色.Size = New System.Drawing.Size(45, 45)
        Me.G颜色.TabIndex = 99
        Me.G颜色.TabStop = False
        Me.G颜色.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G颜色.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.提示信息.SetToolTip(Me.G颜色, "选择颜色")
        Me.G颜色.UseVisualStyleBackColor = False
        '
        'G标记
        '
        Me.G标记.BackColor = System.Drawing.Color.Transparent
        Me.G标记.Cursor = System.Windows.Forms.Cursors.Default
        Me.G标记.FlatAppearance.BorderSize = 0
        Me.G标记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G标记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G标记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G标记.ForeColor = System.Drawing.Color.White
        Me.G标记.Location = New System.Drawing.Point(95, 0)
        Me.G标记.Margin = New System.Windows.Forms.Padding(0)
        Me.G标记.Name = "G标记"
        Me.G标记.Size = New System.Drawing.Size(45, 45)
        Me.G标记.TabIndex = 99
        Me.G标记.TabStop = False
        Me.G标记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G标记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.提示信息.SetToolTip(Me.G标记, "标记棋子图标")
        Me.G标记.UseVisualStyleBackColor = False
        '
        'G开关
        '
        Me.G开关.BackColor = System.Drawing.Color.Transparent
        Me.G开关.Cursor = System.Windows.Forms.Cursors.Default
        Me.G开关.FlatAppearance.BorderSize = 0
        Me.G开关.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G开关.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G开关.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G开关.ForeColor = System.Drawing.Color.White
        Me.G开关.Location = New System.Drawing.Point(140, 0)
        Me.G开关.Margin = New System.Windows.Forms.Padding(0)
        Me.G开关.Name = "G开关"
        Me.G开关.Size = New System.Drawing.Size(45, 45)
        Me.G开关.TabIndex = 99
        Me.G开关.TabStop = False
        Me.G开关.Tag = "1"
        Me.G开关.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G开关.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.提示信息.SetToolTip(Me.G开关, "显示隐藏面板")
        Me.G开关.UseVisualStyleBackColor = False
        '
        'G更多
        '
        Me.G更多.BackColor = System.Drawing.Color.Transparent
        Me.G更多.Cursor = System.Windows.Forms.Cursors.Default
        Me.G更多.FlatAppearance.BorderSize = 0
        Me.G更多.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G更多.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.G更多.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.G更多.ForeColor = System.Drawing.Color.White
        Me.G更多.Location = New System.Drawing.Point(185, 0)
        Me.G更多.Margin = New System.Windows.Forms.Padding(0)
        Me.G更多.Name = "G更多"
        Me.G更多.Size = New System.Drawing.Size(45, 45)
        Me.G更多.TabIndex = 99
        Me.G更多.TabStop = False
        Me.G更多.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.G更多.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.提示信息.SetToolTip(Me.G更多, "更多")
        Me.G更多.UseVisualStyleBackColor = False
        '
        '右击菜单
        '
        Me.右击菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.退出ToolStripMenuItem})
        Me.右击菜单.Name = "右击菜单"
        Me.右击菜单.Size = New System.Drawing.Size(101, 26)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '提示信息
        '
        Me.提示信息.BackColor = System.Drawing.Color.White
        Me.提示信息.ShowAlways = True
        '
        'T重记
        '
        Me.T重记.BackColor = System.Drawing.Color.Transparent
        Me.T重记.Cursor = System.Windows.Forms.Cursors.Default
        Me.T重记.FlatAppearance.BorderSize = 0
        Me.T重记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T重记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T重记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T重记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T重记.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T重记.ForeColor = System.Drawing.Color.White
        Me.T重记.Location = New System.Drawing.Point(5, 0)
        Me.T重记.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.T重记.Name = "T重记"
        Me.T重记.Size = New System.Drawing.Size(45, 45)
        Me.T重记.TabIndex = 99
        Me.T重记.TabStop = False
        Me.T重记.Text = "重记"
        Me.提示信息.SetToolTip(Me.T重记, "重记 Ctrl+R")
        Me.T重记.UseVisualStyleBackColor = False
        '
        'T颜色
        '
        Me.T颜色.BackColor = System.Drawing.Color.Transparent
        Me.T颜色.Cursor = System.Windows.Forms.Cursors.Default
        Me.T颜色.FlatAppearance.BorderSize = 0
        Me.T颜色.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T颜色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T颜色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T颜色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T颜色.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T颜色.ForeColor = System.Drawing.Color.White
        Me.T颜色.Location = New System.Drawing.Point(50, 0)
        Me.T颜色.Margin = New System.Windows.Forms.Padding(0)
        Me.T颜色.Name = "T颜色"
        Me.T颜色.Size = New System.Drawing.Size(45, 45)
        Me.T颜色.TabIndex = 99
        Me.T颜色.TabStop = False
        Me.T颜色.Text = "换色"
        Me.提示信息.SetToolTip(Me.T颜色, "选择颜色")
        Me.T颜色.UseVisualStyleBackColor = False
        '
        'T标记
        '
        Me.T标记.BackColor = System.Drawing.Color.Transparent
        Me.T标记.Cursor = System.Windows.Forms.Cursors.Default
        Me.T标记.FlatAppearance.BorderSize = 0
        Me.T标记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T标记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T标记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T标记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T标记.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T标记.ForeColor = System.Drawing.Color.White
        Me.T标记.Location = New System.Drawing.Point(95, 0)
        Me.T标记.Margin = New System.Windows.Forms.Padding(0)
        Me.T标记.Name = "T标记"
        Me.T标记.Size = New System.Drawing.Size(45, 45)
        Me.T标记.TabIndex = 99
        Me.T标记.TabStop = False
        Me.T标记.Text = "标记"
        Me.提示信息.SetToolTip(Me.T标记, "标记棋子图标")
        Me.T标记.UseVisualStyleBackColor = False
        '
        'T开关
        '
        Me.T开关.BackColor = System.Drawing.Color.Transparent
        Me.T开关.Cursor = System.Windows.Forms.Cursors.Default
        Me.T开关.FlatAppearance.BorderSize = 0
        Me.T开关.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T开关.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T开关.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T开关.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T开关.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T开关.ForeColor = System.Drawing.Color.White
        Me.T开关.Location = New System.Drawing.Point(140, 0)
        Me.T开关.Margin = New System.Windows.Forms.Padding(0)
        Me.T开关.Name = "T开关"
        Me.T开关.Size = New System.Drawing.Size(45, 45)
        Me.T开关.TabIndex = 99
        Me.T开关.TabStop = False
        Me.T开关.Tag = "1"
        Me.T开关.Text = "展开"
        Me.提示信息.SetToolTip(Me.T开关, "显示隐藏面板")
        Me.T开关.UseVisualStyleBackColor = False
        '
        'T更多
        '
        Me.T更多.BackColor = System.Drawing.Color.Transparent
        Me.T更多.Cursor = System.Windows.Forms.Cursors.Default
        Me.T更多.FlatAppearance.BorderSize = 0
        Me.T更多.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T更多.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T更多.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T更多.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T更多.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T更多.ForeColor = System.Drawing.Color.White
        Me.T更多.Location = New System.Drawing.Point(185, 0)
        Me.T更多.Margin = New System.Windows.Forms.Padding(0)
        Me.T更多.Name = "T更多"
        Me.T更多.Size = New System.Drawing.Size(45, 45)
        Me.T更多.TabIndex = 99
        Me.T更多.TabStop = False
        Me.T更多.Text = "更多"
        Me.提示信息.SetToolTip(Me.T更多, "更多")
        Me.T更多.UseVisualStyleBackColor = False
        '
        '焦点
        '
        Me.焦点.Location = New System.Drawing.Point(168, 245)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(125, 51)
        Me.焦点.TabIndex = 0
        Me.焦点.Text = "焦点转移"
        Me.焦点.UseVisualStyleBackColor = True
        '
        'T导航BGM
        '
        Me.T导航BGM.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.T导航BGM.Controls.Add(Me.T重记)
        Me.T导航BGM.Controls.Add(Me.T颜色)
        Me.T导航BGM.Controls.Add(Me.T标记)
        Me.T导航BGM.Controls.Add(Me.T开关)
        Me.T导航BGM.Controls.Add(Me.T更多)
        Me.T导航BGM.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.T导航BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T导航BGM.Location = New System.Drawing.Point(243, 2)
        Me.T导航BGM.Name = "T导航BGM"
        Me.T导航BGM.Size = New System.Drawing.Size(235, 45)
        Me.T导航BGM.TabIndex = 3
        '
        '工具栏页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 430)
        Me.Controls.Add(Me.T导航BGM)
        Me.Controls.Add(Me.焦点)
        Me.Controls.Add(Me.导航BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "工具栏页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "工具栏页"
        Me.TopMost = True
        Me.导航BGM.ResumeLayout(False)
        Me.右击菜单.ResumeLayout(False)
        Me.T导航BGM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 导航BGM As FlowLayoutPanel
    Friend WithEvents G重记 As Button
    Friend WithEvents G颜色 As Button
    Friend WithEvents G标记 As Button
    Friend WithEvents G开关 As Button
    Friend WithEvents G更多 As Button
    Friend WithEvents 提示信息 As ToolTip
    Friend WithEvents 焦点 As Button
    Friend WithEvents 右击菜单 As ContextMenuStrip
    Friend WithEvents 退出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents T导航BGM As FlowLayoutPanel
    Friend WithEvents T重记 As Button
    Friend WithEvents T颜色 As Button
    Friend WithEvents T标记 As Button
    Friend WithEvents T开关 As Button
    Friend WithEvents T更多 As Button
End Class
