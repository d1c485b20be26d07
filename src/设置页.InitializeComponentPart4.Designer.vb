Partial Class 设置页
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.选择复盘保存路径.Margin = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.选择复盘保存路径.Name = "选择复盘保存路径"
        Me.选择复盘保存路径.Size = New System.Drawing.Size(160, 28)
        Me.选择复盘保存路径.TabIndex = 2
        Me.选择复盘保存路径.Text = "选择复盘保存路径"
        Me.选择复盘保存路径.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel常规
        '
        Me.FlowLayoutPanel常规.Controls.Add(Me.Panel8)
        Me.FlowLayoutPanel常规.Controls.Add(Me.Panel9)
        Me.FlowLayoutPanel常规.Controls.Add(Me.Panel10)
        Me.FlowLayoutPanel常规.Controls.Add(Me.Panel14)
        Me.FlowLayoutPanel常规.AutoScroll = True
        Me.FlowLayoutPanel常规.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel常规.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FlowLayoutPanel常规.Location = New System.Drawing.Point(111, 75)
        Me.FlowLayoutPanel常规.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel常规.Name = "FlowLayoutPanel常规"
        Me.FlowLayoutPanel常规.Size = New System.Drawing.Size(335, 421)
        Me.FlowLayoutPanel常规.TabIndex = 40
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.FlowLayoutPanel11)
        Me.Panel8.Controls.Add(Me.FlowLayoutPanel46)
        Me.Panel8.Controls.Add(Me.开启扩展面板)
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(302, 92)
        Me.Panel8.TabIndex = 0
        '
        'FlowLayoutPanel46
        '
        Me.FlowLayoutPanel46.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel46.Controls.Add(Me.标记M)
        Me.FlowLayoutPanel46.Controls.Add(Me.消耗M)
        Me.FlowLayoutPanel46.Controls.Add(Me.Button4)
        Me.FlowLayoutPanel46.Location = New System.Drawing.Point(8, 27)
        Me.FlowLayoutPanel46.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel46.Name = "FlowLayoutPanel46"
        Me.FlowLayoutPanel46.Size = New System.Drawing.Size(290, 34)
        Me.FlowLayoutPanel46.TabIndex = 1
        Me.FlowLayoutPanel46.WrapContents = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel9.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel9.Controls.Add(Me.FlowLayoutPanel4)
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Location = New System.Drawing.Point(3, 98)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(302, 90)
        Me.Panel9.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.FlowLayoutPanel15)
        Me.Panel10.Controls.Add(Me.自动跟踪游戏窗口)
        Me.Panel10.Controls.Add(Me.游戏未运行时隐藏面板)
        Me.Panel10.Controls.Add(Me.自动更换面板颜色免费)
        Me.Panel10.Controls.Add(Me.打开小贴士)
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Location = New System.Drawing.Point(3, 191)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(302, 125)
        Me.Panel10.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.FlowLayoutPanel40)
        Me.Panel14.Controls.Add(Me.快捷方式)
        Me.Panel14.Controls.Add(Me.快捷方式1)
        Me.Panel14.Controls.Add(Me.快捷方式2)
        Me.Panel14.Controls.Add(Me.快捷方式3)
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Location = New System.Drawing.Point(3, 319)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(302, 125)
        Me.Panel14.TabIndex = 3
        '
        'FlowLayoutPanel40
        '
        Me.FlowLayoutPanel40.Controls.Add(Me.Label55)
        Me.FlowLayoutPanel40.Controls.Add(Me.FlowLayoutPanel41)
        Me.FlowLayoutPanel40.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel40.Name = "FlowLayoutPanel40"
        Me.FlowLayoutPanel40.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel40.TabIndex = 0
        Me.FlowLayoutPanel40.WrapContents = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 17)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "快捷方式"
        '
        'FlowLayoutPanel41
        '
        Me.FlowLayoutPanel41.Controls.Add(Me.Label56)
        Me.FlowLayoutPanel41.Location = New System.Drawing.Point(82, 0)
        Me.FlowLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel41.Name = "FlowLayoutPanel41"
        Me.FlowLayoutPanel41.Size = New System.Drawing.Size(216, 20)
        Me.FlowLayoutPanel41.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(0, 11)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(271, 1)
        Me.Label56.TabIndex = 24
        '
        '快捷方式
        '
        Me.快捷方式.Checked = True
        Me.快捷方式.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷方式.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快捷方式.ForeColor = System.Drawing.Color.Black
        Me.快捷方式.Location = New System.Drawing.Point(15, 29)
        Me.快捷方式.Name = "快捷方式"
        Me.快捷方式.Size = New System.Drawing.Size(200, 18)
        Me.快捷方式.TabIndex = 1
        Me.快捷方式.Text = "启动时创建桌面快捷方式"
        Me.快捷方式.UseVisualStyleBackColor = True
        '
        '快捷方式1
        '
        Me.快捷方式1.Checked = True
        Me.快捷方式1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷方式1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快捷方式1.ForeColor = System.Drawing.Color.Black
        Me.快捷方式1.Location = New System.Drawing.Point(35, 53)
        Me.快捷方式1.Name = "快捷方式1"
        Me.快捷方式1.Size = New System.Drawing.Size(200, 18)
        Me.快捷方式1.TabIndex = 2
        Me.快捷方式1.Text = "四国军棋记棋器"
        Me.快捷方式1.UseVisualStyleBackColor = True
        '
        '快捷方式2
        '
        Me.快捷方式2.Checked = True
        Me.快捷方式2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷方式2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快捷方式2.ForeColor = System.Drawing.Color.Black
        Me.快捷方式2.Location = New System.Drawing.Point(35, 77)
        Me.快捷方式2.Name = "快捷方式2"
        Me.快捷方式2.Size = New System.Drawing.Size(200, 18)
        Me.快捷方式2.TabIndex = 3
        Me.快捷方式2.Text = "布局编辑器"
        Me.快捷方式2.UseVisualStyleBackColor = True
        '
        '快捷方式3
        '
        Me.快捷方式3.Checked = True
        Me.快捷方式3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.快捷方式3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快捷方式3.ForeColor = System.Drawing.Color.Black
        Me.快捷方式3.Location = New System.Drawing.Point(35, 101)
        Me.快捷方式3.Name = "快捷方式3"
        Me.快捷方式3.Size = New System.Drawing.Size(200, 18)
        Me.快捷方式3.TabIndex = 4
        Me.快捷方式3.Text = "复盘管理器"
        Me.快捷方式3.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel布局复盘
        '
        Me.FlowLayoutPanel布局复盘.Controls.Add(Me.Panel17)
        Me.FlowLayoutPanel布局复盘.Controls.Add(Me.Panel18)
        Me.FlowLayoutPanel布局复盘.AutoScroll = True
        Me.FlowLayoutPanel布局复盘.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel布局复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FlowLayoutPanel布局复盘.Location = New System.Drawing.Point(111, 75)
        Me.FlowLayoutPanel布局复盘.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel布局复盘.Name = "FlowLayoutPanel布局复盘"
        Me.FlowLayoutPanel布局复盘.Size = New System.Drawing.Size(335, 421)
        Me.FlowLayoutPanel布局复盘.TabIndex = 46
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.FlowLayoutPanel48)
        Me.Panel17.Controls.Add(Me.布局编辑器快捷方式)
        Me.Panel17.Controls.Add(Me.关联布局文件)
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Location = New System.Drawing.Point(3, 3)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(302, 100)
        Me.Panel17.TabIndex = 0
        '
        'FlowLayoutPanel48
        '
        Me.FlowLayoutPanel48.Controls.Add(Me.Label32)
        Me.FlowLayoutPanel48.Controls.Add(Me.FlowLayoutPanel49)
        Me.FlowLayoutPanel48.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel48.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel48.Name = "FlowLayoutPanel48"
        Me.FlowLayoutPanel48.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel48.TabIndex = 0
        Me.FlowLayoutPanel48.WrapContents = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 17)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "布局编辑器"
        '
        'FlowLayoutPanel49
        '
        Me.FlowLayoutPanel49.Controls.Add(Me.Label37)
        Me.FlowLayoutPanel49.Location = New System.Drawing.Point(82, 0)
        Me.FlowLayoutPanel49.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel49.Name = "FlowLayoutPanel49"
        Me.FlowLayoutPanel49.Size = New System.Drawing.Size(216, 20)
        Me.FlowLayoutPanel49.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(0, 11)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(271, 1)
        Me.Label37.TabIndex = 24
        '
        '布局编辑器快捷方式
        '
        Me.布局编辑器快捷方式.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.布局编辑器快捷方式.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.布局编辑器快捷方式.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.布局编辑器快捷方式.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.布局编辑器快捷方式.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.布局编辑器快捷方式.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.布局编辑器快捷方式.Location = New System.Drawing.Point(15, 29)
        Me.布局编辑器快捷方式.Name = "布局编辑器快捷方式"
        Me.布局编辑器快捷方式.Size = New System.Drawing.Size(180, 28)
        Me.布局编辑器快捷方式.TabIndex = 1
        Me.布局编辑器快捷方式.Text = "创建布局编辑器桌面快捷方式"
        Me.布局编辑器快捷方式.UseVisualStyleBackColor = False
        '
        '关联布局文件
        '
        Me.关联布局文件.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.关联布局文件.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.关联布局文件.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.关联布局文件.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.关联布局文件.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关联布局文件.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关联布局文件.Location = New System.Drawing.Point(15, 63)
        Me.关联布局文件.Name = "关联布局文件"
        Me.关联布局文件.Size = New System.Drawing.Size(180, 28)
        Me.关联布局文件.TabIndex = 2
        Me.关联布局文件.Text = "关联布局文件（.jql）"
        Me.关联布局文件.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.FlowLayoutPanel50)
        Me.Panel18.Controls.Add(Me.复盘管理器快捷方式)
        Me.Panel18.Controls.Add(Me.FlowLayoutPanel44)
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Location = New System.Drawing.Point(3, 106)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(302, 100)
        Me.Panel18.TabIndex = 1
        '
        'FlowLayoutPanel50
        '
        Me.FlowLayoutPanel50.Controls.Add(Me.Label77)
        Me.FlowLayoutPanel50.Controls.Add(Me.FlowLayoutPanel51)
        Me.FlowLayoutPanel50.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel50.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel50.Name = "FlowLayoutPanel50"
        Me.FlowLayoutPanel50.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel50.TabIndex = 0
        Me.FlowLayoutPanel50.WrapContents = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(2, 2)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 17)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "复盘管理器"
        '
        'FlowLayoutPanel51
        '
        Me.FlowLayoutPanel51.Controls.Add(Me.Label78)
        Me.FlowLayoutPanel51.Location = New System.Drawing.Point(82, 0)
        Me.FlowLayoutPanel51.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel51.Name = "FlowLayoutPanel51"
        Me.FlowLayoutPanel51.Size = New System.Drawing.Size(216, 20)
        Me.FlowLayoutPanel51.TabIndex = 1
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(0, 11)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(271, 1)
        Me.Label78.TabIndex = 24
        '
        '复盘管理器快捷方式
        '
        Me.复盘管理器快捷方式.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.复盘管理器快捷方式.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.复盘管理器快捷方式.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.复盘管理器快捷方式.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.复盘管理器快捷方式.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.复盘管理器快捷方式.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.复盘管理器快捷方式.Location = New System.Drawing.Point(15, 29)
        Me.复盘管理器快捷方式.Name = "复盘管理器快捷方式"
        Me.复盘管理器快捷方式.Size = New System.Drawing.Size(180, 28)
        Me.复盘管理器快捷方式.TabIndex = 1
        Me.复盘管理器快捷方式.Text = "创建复盘管理器桌面快捷方式"
        Me.复盘管理器快捷方式.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel44
        '
        Me.FlowLayoutPanel44.Controls.Add(Me.选择复盘保存路径)
        Me.FlowLayoutPanel44.Location = New System.Drawing.Point(7, 60)
        Me.FlowLayoutPanel44.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel44.Name = "FlowLayoutPanel44"
        Me.FlowLayoutPanel44.Size = New System.Drawing.Size(290, 34)
        Me.FlowLayoutPanel44.TabIndex = 2
        Me.FlowLayoutPanel游戏设置.Controls.Add(Me.Panel12)
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.FlowLayoutPanel17)
        Me.Panel12.Controls.Add(Me.RadioButton1)
        Me.Panel12.Controls.Add(Me.RadioButton2)
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Location = New System.Drawing.Point(3, 307)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(302, 55)
        Me.Panel12.TabIndex = 1
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(15, 29)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "快速标记"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(130, 29)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "稳定标记"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.Panel关于.Controls.Add(Me.Panel3)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.FlowLayoutPanel28)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(8, 258)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(290, 135)
        Me.Panel3.TabIndex = 30
        '
        'FlowLayoutPanel28
        '
        Me.FlowLayoutPanel28.Controls.Add(Me.Label44)
        Me.FlowLayoutPanel28.Controls.Add(Me.FlowLayoutPanel29)
        Me.FlowLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel28.Name = "FlowLayoutPanel28"
        Me.FlowLayoutPanel28.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel28.TabIndex = 0
        Me.FlowLayoutPanel28.WrapContents = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 17)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "使用帮助"
        '
        'FlowLayoutPanel29
        '
        Me.FlowLayoutPanel29.Controls.Add(Me.Label45)
        Me.FlowLayoutPanel29.Location = New System.Drawing.Point(82, 0)
        Me.FlowLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel29.Name = "FlowLayoutPanel29"
        Me.FlowLayoutPanel29.Size = New System.Drawing.Size(216, 20)
        Me.FlowLayoutPanel29.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(0, 11)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(271, 1)
        Me.Label45.TabIndex = 24
        Me.GroupBox9.Controls.Add(Me.FlowLayoutPanel9)
        Me.GroupBox9.Visible = False
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.BGM.ColumnCount = 1
        Me.BGM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.BGM.Controls.Add(Me.标题栏, 0, 0)
        Me.BGM.Controls.Add(Me.会员信息Panel, 0, 1)
        Me.BGM.Controls.Add(Me.PBGM, 0, 2)
        Me.BGM.Controls.Add(Me.Panel2, 0, 3)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Margin = New System.Windows.Forms.Padding(0)
        Me.BGM.Name = "BGM"
        Me.BGM.RowCount = 4
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 422.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.BGM.Size = New System.Drawing.Size(450, 535)
        Me.BGM.TabIndex = 0
        '
        '标题栏
        '
        Me.标题栏.Controls.Add(Me.标题Tile)
        Me.标题栏.Controls.Add(Me.标题最小化)
        Me.标题栏.Controls.Add(Me.关闭)
        Me.标题栏.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.标题栏.Dock = System.Windows.Forms.DockStyle.Fill
        Me.标题栏.Location = New System.Drawing.Point(1, 1)
        Me.标题栏.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.标题栏.Name = "标题栏"
        Me.标题栏.Size = New System.Drawing.Size(448, 35)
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
        Me.标题Tile.Text = "      四国军棋记棋器设置"
        Me.标题Tile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '标题最小化
        '
        Me.标题最小化.BackColor = System.Drawing.Color.Transparent
        Me.标题最小化.Dock = System.Windows.Forms.DockStyle.Right
        Me.标题最小化.FlatAppearance.BorderSize = 0
        Me.标题最小化.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.标题最小化.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标题最小化.ForeColor = System.Drawing.Color.White
        Me.标题最小化.Location = New System.Drawing.Point(384, 0)
        Me.标题最小化.Margin = New System.Windows.Forms.Padding(0)
        Me.标题最小化.Name = "标题最小化"
        Me.标题最小化.Size = New System.Drawing.Size(32, 35)
        Me.标题最小化.TabIndex = 0
        Me.标题最小化.TabStop = False
        Me.标题最小化.Text = "—"
        Me.标题最小化.UseVisualStyleBackColor = False
        '
        '关闭
        '
        Me.关闭.BackColor = System.Drawing.Color.Transparent
        Me.关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.关闭.FlatAppearance.BorderSize = 0
        Me.关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭.ForeColor = System.Drawing.Color.White
        Me.关闭.Location = New System.Drawing.Point(416, 0)
        Me.关闭.Margin = New System.Windows.Forms.Padding(0)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(32, 35)
        Me.关闭.TabIndex = 0
        Me.关闭.TabStop = False
        Me.关闭.Text = "X"
        Me.关闭.UseVisualStyleBackColor = False
        '
        'PBGM
        '
        Me.PBGM.Controls.Add(Me.FlowPanel0)
        Me.PBGM.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PBGM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBGM.Location = New System.Drawing.Point(1, 74)
        Me.PBGM.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PBGM.Name = "PBGM"
        Me.PBGM.Size = New System.Drawing.Size(448, 422)
        Me.PBGM.TabIndex = 2
        Me.FlowPanel0.Controls.Add(Me.Button布局复盘)
        '
        '设置页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 535)
        Me.Controls.Add(Me.FlowLayoutPanel常规)
        Me.Controls.Add(Me.FlowLayoutPanel会员)
        Me.Controls.Add(Me.FlowLayoutPanel个性装扮)
        Me.Controls.Add(Me.Panel热键)
        Me.Controls.Add(Me.Panel关于)
        Me.Controls.Add(Me.FlowLayoutPanel游戏设置)
        Me.Controls.Add(Me.FlowLayoutPanel布局复盘)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.GroupBox9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "设置页"
        Me.ShowInTaskbar = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "设置"
        Me.TopMost = True
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.会员信息Panel.ResumeLayout(False)
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PF7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.FlowLayoutPanel9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.FlowPanel0.ResumeLayout(False)
        Me.FlowLayoutPanel15.ResumeLayout(False)
        Me.FlowLayoutPanel16.ResumeLayout(False)
        Me.FlowLayoutPanel11.ResumeLayout(False)
        Me.FlowLayoutPanel12.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel8.ResumeLayout(False)
        Me.FlowLayoutPanel10.ResumeLayout(False)
        Me.FlowLayoutPanel17.ResumeLayout(False)
        Me.FlowLayoutPanel18.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.FlowLayoutPanel21.ResumeLayout(False)
        Me.FlowLayoutPanel22.ResumeLayout(False)
        Me.FlowLayoutPanel23.ResumeLayout(False)
        Me.FlowLayoutPanel24.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.FlowLayoutPanel19.ResumeLayout(False)
        Me.FlowLayoutPanel20.ResumeLayout(False)
        Me.FlowLayoutPanel30.ResumeLayout(False)
        Me.FlowLayoutPanel31.ResumeLayout(False)
        Me.Panel热键.ResumeLayout(False)
        Me.FlowLayoutPanel36.ResumeLayout(False)
        Me.FlowLayoutPanel37.ResumeLayout(False)
        Me.Panel关于.ResumeLayout(False)
        Me.FlowLayoutPanel34.ResumeLayout(False)
        Me.FlowLayoutPanel35.ResumeLayout(False)
        Me.FlowLayoutPanel32.ResumeLayout(False)
        Me.FlowLayoutPanel33.ResumeLayout(False)
        Me.Panel游戏设置.ResumeLayout(False)
        Me.FlowLayoutPanel25.ResumeLayout(False)
        Me.FlowLayoutPanel26.ResumeLayout(False)
        Me.FlowLayoutPanel27.ResumeLayout(False)
        Me.FlowLayoutPanel游戏设置.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.FlowLayoutPanel个性装扮.ResumeLayout(False)
        Me.FlowLayoutPanel会员.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel38.ResumeLayout(False)
        Me.FlowLayoutPanel39.ResumeLayout(False)
        Me.会员增强功能Panel.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.会员玩家信息Panel.ResumeLayout(False)
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.FlowLayoutPanel14.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ZDYBJ.ResumeLayout(False)
        CType(Me.CustomBJ01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBJ30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel42.ResumeLayout(False)
        Me.FlowLayoutPanel43.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel45.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.FlowLayoutPanel40.ResumeLayout(False)
        Me.FlowLayoutPanel41.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.FlowLayoutPanel常规.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.FlowLayoutPanel46.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.FlowLayoutPanel48.ResumeLayout(False)
        Me.FlowLayoutPanel49.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.FlowLayoutPanel50.ResumeLayout(False)
        Me.FlowLayoutPanel51.ResumeLayout(False)
        Me.BGM.ResumeLayout(False)
        Me.PBGM.ResumeLayout(False)
        Me.标题栏.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FlowLayoutPanel28.ResumeLayout(False)
        Me.FlowLayoutPanel29.ResumeLayout(False)
        Me.FlowLayoutPanel44.ResumeLayout(False)
        Me.FlowLayoutPanel布局复盘.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
