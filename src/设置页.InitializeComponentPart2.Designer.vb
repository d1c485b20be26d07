Partial Class 设置页
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(设置页))
        Me.B5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B5.Location = New System.Drawing.Point(146, 2)
        Me.B5.Margin = New System.Windows.Forms.Padding(2)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(20, 20)
        Me.B5.TabIndex = 4
        Me.B5.Tag = "17"
        Me.B5.UseVisualStyleBackColor = False
        '
        'B9
        '
        Me.B9.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.B9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B9.FlatAppearance.BorderSize = 0
        Me.B9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B9.Location = New System.Drawing.Point(122, 2)
        Me.B9.Margin = New System.Windows.Forms.Padding(2)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(20, 20)
        Me.B9.TabIndex = 8
        Me.B9.Tag = "21"
        Me.B9.UseVisualStyleBackColor = False
        '
        'B7
        '
        Me.B7.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B7.FlatAppearance.BorderSize = 0
        Me.B7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B7.Location = New System.Drawing.Point(74, 2)
        Me.B7.Margin = New System.Windows.Forms.Padding(2)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(20, 20)
        Me.B7.TabIndex = 6
        Me.B7.Tag = "19"
        Me.B7.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.B6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B6.FlatAppearance.BorderSize = 0
        Me.B6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B6.Location = New System.Drawing.Point(98, 2)
        Me.B6.Margin = New System.Windows.Forms.Padding(2)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(20, 20)
        Me.B6.TabIndex = 5
        Me.B6.Tag = "18"
        Me.B6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(3, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 31)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "面板功能介绍"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(139, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 31)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "首次使用引导"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 12)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "四国军棋辅助交流群"
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(122, 71)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(90, 22)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.B2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B2.FlatAppearance.BorderSize = 0
        Me.B2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B2.Location = New System.Drawing.Point(2, 2)
        Me.B2.Margin = New System.Windows.Forms.Padding(2)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(20, 20)
        Me.B2.TabIndex = 1
        Me.B2.Tag = "14"
        Me.B2.UseVisualStyleBackColor = False
        '
        'PF1
        '
        Me.PF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF1.Location = New System.Drawing.Point(2, 26)
        Me.PF1.Margin = New System.Windows.Forms.Padding(2)
        Me.PF1.Name = "PF1"
        Me.PF1.Size = New System.Drawing.Size(20, 20)
        Me.PF1.TabIndex = 0
        Me.PF1.TabStop = False
        Me.PF1.Tag = "1"
        '
        'PF3
        '
        Me.PF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF3.Location = New System.Drawing.Point(50, 26)
        Me.PF3.Margin = New System.Windows.Forms.Padding(2)
        Me.PF3.Name = "PF3"
        Me.PF3.Size = New System.Drawing.Size(20, 20)
        Me.PF3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF3.TabIndex = 2
        Me.PF3.TabStop = False
        Me.PF3.Tag = "3"
        '
        'PF4
        '
        Me.PF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF4.Location = New System.Drawing.Point(74, 26)
        Me.PF4.Margin = New System.Windows.Forms.Padding(2)
        Me.PF4.Name = "PF4"
        Me.PF4.Size = New System.Drawing.Size(20, 20)
        Me.PF4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF4.TabIndex = 3
        Me.PF4.TabStop = False
        Me.PF4.Tag = "4"
        '
        'PF6
        '
        Me.PF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF6.Location = New System.Drawing.Point(26, 26)
        Me.PF6.Margin = New System.Windows.Forms.Padding(2)
        Me.PF6.Name = "PF6"
        Me.PF6.Size = New System.Drawing.Size(20, 20)
        Me.PF6.TabIndex = 5
        Me.PF6.TabStop = False
        Me.PF6.Tag = "6"
        '
        'PF10
        '
        Me.PF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF10.Location = New System.Drawing.Point(218, 2)
        Me.PF10.Margin = New System.Windows.Forms.Padding(2)
        Me.PF10.Name = "PF10"
        Me.PF10.Size = New System.Drawing.Size(20, 20)
        Me.PF10.TabIndex = 9
        Me.PF10.TabStop = False
        Me.PF10.Tag = "10"
        '
        'PF12
        '
        Me.PF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF12.Location = New System.Drawing.Point(98, 26)
        Me.PF12.Margin = New System.Windows.Forms.Padding(2)
        Me.PF12.Name = "PF12"
        Me.PF12.Size = New System.Drawing.Size(20, 20)
        Me.PF12.TabIndex = 11
        Me.PF12.TabStop = False
        Me.PF12.Tag = "12"
        '
        'B8
        '
        Me.B8.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.B8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B8.FlatAppearance.BorderSize = 0
        Me.B8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B8.Location = New System.Drawing.Point(26, 2)
        Me.B8.Margin = New System.Windows.Forms.Padding(2)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(20, 20)
        Me.B8.TabIndex = 7
        Me.B8.Tag = "20"
        Me.B8.UseVisualStyleBackColor = False
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.B10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B10.FlatAppearance.BorderSize = 0
        Me.B10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B10.Location = New System.Drawing.Point(50, 2)
        Me.B10.Margin = New System.Windows.Forms.Padding(2)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(20, 20)
        Me.B10.TabIndex = 9
        Me.B10.Tag = "22"
        Me.B10.UseVisualStyleBackColor = False
        '
        'PF5
        '
        Me.PF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF5.Location = New System.Drawing.Point(146, 26)
        Me.PF5.Margin = New System.Windows.Forms.Padding(2)
        Me.PF5.Name = "PF5"
        Me.PF5.Size = New System.Drawing.Size(20, 20)
        Me.PF5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF5.TabIndex = 4
        Me.PF5.TabStop = False
        Me.PF5.Tag = "5"
        '
        'PF7
        '
        Me.PF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF7.Location = New System.Drawing.Point(122, 26)
        Me.PF7.Margin = New System.Windows.Forms.Padding(2)
        Me.PF7.Name = "PF7"
        Me.PF7.Size = New System.Drawing.Size(20, 20)
        Me.PF7.TabIndex = 6
        Me.PF7.TabStop = False
        Me.PF7.Tag = "7"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(363, 5)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 29)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 20)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(147, 132)
        Me.WebBrowser1.TabIndex = 11
        Me.WebBrowser1.Visible = False
        '
        'ACT
        '
        Me.ACT.Interval = 500
        Me.ACT.Tag = "JALLELOR"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel4.Location = New System.Drawing.Point(6, 11)
        Me.LinkLabel4.Margin = New System.Windows.Forms.Padding(3, 8, 3, 0)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(288, 17)
        Me.LinkLabel4.TabIndex = 14
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "检查更新"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '选择文件
        '
        Me.选择文件.FileName = "请选择图片文件"
        Me.选择文件.Filter = "图片文件|*.jpg;*.png;*.bmp;*.gif"
        '
        '导航文字模式
        '
        Me.导航文字模式.AutoSize = True
        Me.导航文字模式.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.导航文字模式.ForeColor = System.Drawing.Color.Black
        Me.导航文字模式.Location = New System.Drawing.Point(8, 96)
        Me.导航文字模式.Margin = New System.Windows.Forms.Padding(5, 2, 0, 0)
        Me.导航文字模式.Name = "导航文字模式"
        Me.导航文字模式.Size = New System.Drawing.Size(111, 21)
        Me.导航文字模式.TabIndex = 29
        Me.导航文字模式.Text = "导航栏文字模式"
        Me.ToolTip.SetToolTip(Me.导航文字模式, "开启后，导航区域按钮仅显示文字。")
        Me.导航文字模式.UseVisualStyleBackColor = True
        '
        '游戏未运行时隐藏面板
        '
        Me.游戏未运行时隐藏面板.Enabled = False
        Me.游戏未运行时隐藏面板.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.游戏未运行时隐藏面板.ForeColor = System.Drawing.Color.Black
        Me.游戏未运行时隐藏面板.Location = New System.Drawing.Point(35, 53)
        Me.游戏未运行时隐藏面板.Margin = New System.Windows.Forms.Padding(35, 3, 3, 3)
        Me.游戏未运行时隐藏面板.Name = "游戏未运行时隐藏面板"
        Me.游戏未运行时隐藏面板.Size = New System.Drawing.Size(200, 18)
        Me.游戏未运行时隐藏面板.TabIndex = 29
        Me.游戏未运行时隐藏面板.Text = "游戏未运行时隐藏面板"
        Me.ToolTip.SetToolTip(Me.游戏未运行时隐藏面板, "游戏未运行时隐藏面板")
        Me.游戏未运行时隐藏面板.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox9.Controls.Add(Me.QQ游戏目录)
        Me.GroupBox9.Controls.Add(Me.焦点)
        Me.GroupBox9.Controls.Add(Me.军衔默认值)
        Me.GroupBox9.Controls.Add(Me.首次打开)
        Me.GroupBox9.Controls.Add(Me.WebBrowser1)
        Me.GroupBox9.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(1228, 680)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(247, 276)
        Me.GroupBox9.TabIndex = 15
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'QQ游戏目录
        '
        Me.QQ游戏目录.Location = New System.Drawing.Point(13, 201)
        Me.QQ游戏目录.Name = "QQ游戏目录"
        Me.QQ游戏目录.Size = New System.Drawing.Size(130, 26)
        Me.QQ游戏目录.TabIndex = 27
        '
        '焦点
        '
        Me.焦点.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.焦点.FlatAppearance.BorderSize = 0
        Me.焦点.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.焦点.Location = New System.Drawing.Point(13, 239)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(96, 30)
        Me.焦点.TabIndex = 19
        Me.焦点.Text = "焦点"
        Me.焦点.UseVisualStyleBackColor = False
        '
        '军衔默认值
        '
        Me.军衔默认值.FormattingEnabled = True
        Me.军衔默认值.ItemHeight = 19
        Me.军衔默认值.Items.AddRange(New Object() {"列兵", "上等兵", "下士", "中士", "上士", "少尉", "中尉", "上尉", "少校", "中校", "上校", "大校", "少将", "中将", "上将", "一级上将"})
        Me.军衔默认值.Location = New System.Drawing.Point(168, 15)
        Me.军衔默认值.Name = "军衔默认值"
        Me.军衔默认值.Size = New System.Drawing.Size(62, 194)
        Me.军衔默认值.TabIndex = 31
        '
        '首次打开
        '
        Me.首次打开.AutoSize = True
        Me.首次打开.Checked = True
        Me.首次打开.CheckState = System.Windows.Forms.CheckState.Checked
        Me.首次打开.Location = New System.Drawing.Point(16, 168)
        Me.首次打开.Name = "首次打开"
        Me.首次打开.Size = New System.Drawing.Size(84, 23)
        Me.首次打开.TabIndex = 21
        Me.首次打开.Text = "首次打开"
        Me.首次打开.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel9
        '
        Me.FlowLayoutPanel9.Controls.Add(Me.B2)
        Me.FlowLayoutPanel9.Controls.Add(Me.B8)
        Me.FlowLayoutPanel9.Controls.Add(Me.B10)
        Me.FlowLayoutPanel9.Controls.Add(Me.B7)
        Me.FlowLayoutPanel9.Controls.Add(Me.B6)
        Me.FlowLayoutPanel9.Controls.Add(Me.B9)
        Me.FlowLayoutPanel9.Controls.Add(Me.B5)
        Me.FlowLayoutPanel9.Controls.Add(Me.B4)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF9)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF10)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF1)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF6)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF3)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF4)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF12)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF7)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF5)
        Me.FlowLayoutPanel9.Controls.Add(Me.PF11)
        Me.FlowLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel9.Name = "FlowLayoutPanel9"
        Me.FlowLayoutPanel9.Size = New System.Drawing.Size(252, 62)
        Me.FlowLayoutPanel9.TabIndex = 17
        '
        '选择颜色
        '
        Me.选择颜色.Color = System.Drawing.Color.Coral
        Me.选择颜色.FullOpen = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.LinkLabel4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 496)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(448, 38)
        Me.Panel2.TabIndex = 17
        '
        'Button常规
        '
        Me.Button常规.BackColor = System.Drawing.Color.White
        Me.Button常规.FlatAppearance.BorderSize = 0
        Me.Button常规.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button常规.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button常规.Location = New System.Drawing.Point(0, 0)
        Me.Button常规.Margin = New System.Windows.Forms.Padding(0)
        Me.Button常规.Name = "Button常规"
        Me.Button常规.Size = New System.Drawing.Size(110, 38)
        Me.Button常规.TabIndex = 18
        Me.Button常规.Tag = "0"
        Me.Button常规.Text = "常规设置"
        Me.Button常规.UseVisualStyleBackColor = False
        '
        'FlowPanel0
        '
        Me.FlowPanel0.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FlowPanel0.Controls.Add(Me.Button常规)
        Me.FlowPanel0.Controls.Add(Me.Button会员功能)
        Me.FlowPanel0.Controls.Add(Me.Button个性装扮)
        Me.FlowPanel0.Controls.Add(Me.Button游戏配置)
        Me.FlowPanel0.Controls.Add(Me.Button热键)
        Me.FlowPanel0.Controls.Add(Me.Button关于)
        Me.FlowPanel0.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowPanel0.Location = New System.Drawing.Point(0, 0)
        Me.FlowPanel0.Name = "FlowPanel0"
        Me.FlowPanel0.Size = New System.Drawing.Size(112, 422)
        Me.FlowPanel0.TabIndex = 19
        '
        'Button会员功能
        '
        Me.Button会员功能.FlatAppearance.BorderSize = 0
        Me.Button会员功能.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button会员功能.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button会员功能.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button会员功能.Image = CType(resources.GetObject("Button会员功能.Image"), System.Drawing.Image)
        Me.Button会员功能.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button会员功能.Location = New System.Drawing.Point(0, 38)
        Me.Button会员功能.Margin = New System.Windows.Forms.Padding(0)
        Me.Button会员功能.Name = "Button会员功能"
        Me.Button会员功能.Size = New System.Drawing.Size(110, 38)
        Me.Button会员功能.TabIndex = 19
        Me.Button会员功能.Tag = "1"
        Me.Button会员功能.Text = "会员功能"
        Me.Button会员功能.UseVisualStyleBackColor = True
        '
        'Button个性装扮
        '
        Me.Button个性装扮.FlatAppearance.BorderSize = 0
        Me.Button个性装扮.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button个性装扮.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button个性装扮.Location = New System.Drawing.Point(0, 76)
        Me.Button个性装扮.Margin = New System.Windows.Forms.Padding(0)
        Me.Button个性装扮.Name = "Button个性装扮"
        Me.Button个性装扮.Size = New System.Drawing.Size(110, 38)
        Me.Button个性装扮.TabIndex = 20
        Me.Button个性装扮.Tag = "2"
        Me.Button个性装扮.Text = "个性装扮"
        Me.Button个性装扮.UseVisualStyleBackColor = True
        '
        'Button游戏配置
        '
        Me.Button游戏配置.FlatAppearance.BorderSize = 0
        Me.Button游戏配置.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button游戏配置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button游戏配置.Location = New System.Drawing.Point(0, 114)
        Me.Button游戏配置.Margin = New System.Windows.Forms.Padding(0)
        Me.Button游戏配置.Name = "Button游戏配置"
        Me.Button游戏配置.Size = New System.Drawing.Size(110, 38)
        Me.Button游戏配置.TabIndex = 23
        Me.Button游戏配置.Tag = "5"
        Me.Button游戏配置.Text = "游戏配置"
        Me.Button游戏配置.UseVisualStyleBackColor = True
        Me.Button游戏配置.Visible = False
        '
        'Button热键
        '
        Me.Button热键.FlatAppearance.BorderSize = 0
        Me.Button热键.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button热键.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button热键.Location = New System.Drawing.Point(0, 152)
        Me.Button热键.Margin = New System.Windows.Forms.Padding(0)
        Me.Button热键.Name = "Button热键"
        Me.Button热键.Size = New System.Drawing.Size(110, 38)
        Me.Button热键.TabIndex = 21
        Me.Button热键.Tag = "3"
        Me.Button热键.Text = "热键"
        Me.Button热键.UseVisualStyleBackColor = True
        '
        'Button关于
        '
        Me.Button关于.FlatAppearance.BorderSize = 0
        Me.Button关于.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button关于.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button关于.Location = New System.Drawing.Point(0, 190)
        Me.Button关于.Margin = New System.Windows.Forms.Padding(0)
        Me.Button关于.Name = "Button关于"
        Me.Button关于.Size = New System.Drawing.Size(110, 38)
        Me.Button关于.TabIndex = 22
        Me.Button关于.Tag = "4"
        Me.Button关于.Text = "关于"
        Me.Button关于.UseVisualStyleBackColor = True
        '
        'Button布局复盘
        '
        Me.Button布局复盘.FlatAppearance.BorderSize = 0
        Me.Button布局复盘.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button布局复盘.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button布局复盘.Location = New System.Drawing.Point(0, 0)
        Me.Button布局复盘.Margin = New System.Windows.Forms.Padding(0)
        Me.Button布局复盘.Name = "Button布局复盘"
        Me.Button布局复盘.Size = New System.Drawing.Size(110, 69)
        Me.Button布局复盘.TabIndex = 24
        Me.Button布局复盘.Tag = "6"
        Me.Button布局复盘.Text = "布局编辑器" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "复盘管理器"
        Me.Button布局复盘.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel15
        '
        Me.FlowLayoutPanel15.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel15.Controls.Add(Me.FlowLayoutPanel16)
        Me.FlowLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel15.Name = "FlowLayoutPanel15"
        Me.FlowLayoutPanel15.Size = New System.Drawing.Size(297, 20)
        Me.FlowLayoutPanel15.TabIndex = 28
        Me.FlowLayoutPanel15.WrapContents = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 17)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "功能设置"
        '
        'FlowLayoutPanel16
        '
        Me.FlowLayoutPanel16.Controls.Add(Me.Label39)
        Me.FlowLayoutPanel16.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel16.Name = "FlowLayoutPanel16"
        Me.FlowLayoutPanel16.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel16.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(0, 11)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(271, 1)
        Me.Label39.TabIndex = 24
        '
        'FlowLayoutPanel11
        '
        Me.FlowLayoutPanel11.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel11.Controls.Add(Me.FlowLayoutPanel12)
        Me.FlowLayoutPanel11.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel11.Name = "FlowLayoutPanel11"
        Me.FlowLayoutPanel11.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel11.TabIndex = 27
        Me.FlowLayoutPanel11.WrapContents = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "面板设置"
        '
        'FlowLayoutPanel12
        '
        Me.FlowLayoutPanel12.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel12.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel12.Name = "FlowLayoutPanel12"
        Me.FlowLayoutPanel12.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel12.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(0, 11)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(271, 1)
        Me.Label18.TabIndex = 24
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel1.Controls.Add(Me.FlowLayoutPanel6)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel1.TabIndex = 25
        Me.FlowLayoutPanel1.WrapContents = False
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel6.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(0, 11)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(271, 1)
        Me.Label15.TabIndex = 24
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel8.Controls.Add(Me.FlowLayoutPanel10)
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(3, 2)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(293, 20)
        Me.FlowLayoutPanel8.TabIndex = 26
        Me.FlowLayoutPanel8.WrapContents = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 17)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "背景图案"
        '
        'FlowLayoutPanel10
        '
        Me.FlowLayoutPanel10.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel10.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel10.Name = "FlowLayoutPanel10"
        Me.FlowLayoutPanel10.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel10.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(0, 11)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(271, 1)
        Me.Label23.TabIndex = 24
        '
        'FlowLayoutPanel17
        '
        Me.FlowLayoutPanel17.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel17.Controls.Add(Me.FlowLayoutPanel18)
        Me.FlowLayoutPanel17.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel17.Name = "FlowLayoutPanel17"
        Me.FlowLayoutPanel17.Size = New System.Drawing.Size(299, 20)
        Me.FlowLayoutPanel17.TabIndex = 27
        Me.FlowLayoutPanel17.WrapContents = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "标记功能设置"
        '
        'FlowLayoutPanel18
        '
        Me.FlowLayoutPanel18.Controls.Add(Me.Label42)
        Me.FlowLayoutPanel18.Location = New System.Drawing.Point(82, 0)
        Me.FlowLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel18.Name = "FlowLayoutPanel18"
        Me.FlowLayoutPanel18.Size = New System.Drawing.Size(217, 20)
        Me.FlowLayoutPanel18.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(0, 11)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(271, 1)
        Me.Label42.TabIndex = 24
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.自定义导航栏文字颜色)
        Me.Panel6.Controls.Add(Me.FlowLayoutPanel21)
        Me.Panel6.Controls.Add(Me.工具栏模式)
        Me.Panel6.Controls.Add(Me.默认棋子)
        Me.Panel6.Controls.Add(Me.导航文字模式)
        Me.Panel6.Controls.Add(Me.格子棋子)
        Me.Panel6.Controls.Add(Me.FlowLayoutPanel23)
        Me.Panel6.Controls.Add(Me.波纹棋子)
        Me.Panel6.Controls.Add(Me.菱形棋子)
        Me.Panel6.Location = New System.Drawing.Point(3, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(310, 141)
        Me.Panel6.TabIndex = 32
        '
        '自定义导航栏文字颜色
        '
        Me.自定义导航栏文字颜色.AutoSize = True
        Me.自定义导航栏文字颜色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自定义导航栏文字颜色.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.自定义导航栏文字颜色.LinkColor = System.Drawing.Color.Blue
        Me.自定义导航栏文字颜色.Location = New System.Drawing.Point(174, 97)
        Me.自定义导航栏文字颜色.Margin = New System.Windows.Forms.Padding(20, 1, 1, 1)
        Me.自定义导航栏文字颜色.Name = "自定义导航栏文字颜色"
        Me.自定义导航栏文字颜色.Size = New System.Drawing.Size(92, 17)
        Me.自定义导航栏文字颜色.TabIndex = 30
        Me.自定义导航栏文字颜色.TabStop = True
        Me.自定义导航栏文字颜色.Text = "自定义文字颜色"
        Me.自定义导航栏文字颜色.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlowLayoutPanel21
        '
        Me.FlowLayoutPanel21.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel21.Controls.Add(Me.FlowLayoutPanel22)
        Me.FlowLayoutPanel21.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel21.Name = "FlowLayoutPanel21"
        Me.FlowLayoutPanel21.Size = New System.Drawing.Size(295, 20)
        Me.FlowLayoutPanel21.TabIndex = 28
        Me.FlowLayoutPanel21.WrapContents = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "棋子样式"
        '
        'FlowLayoutPanel22
        '
        Me.FlowLayoutPanel22.Controls.Add(Me.Label36)
        Me.FlowLayoutPanel22.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel22.Name = "FlowLayoutPanel22"
        Me.FlowLayoutPanel22.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel22.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(0, 11)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(271, 1)
        Me.Label36.TabIndex = 24
        '
        'FlowLayoutPanel23
        '
        Me.FlowLayoutPanel23.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel23.Controls.Add(Me.FlowLayoutPanel24)
        Me.FlowLayoutPanel23.Location = New System.Drawing.Point(3, 70)
        Me.FlowLayoutPanel23.Name = "FlowLayoutPanel23"
        Me.FlowLayoutPanel23.Size = New System.Drawing.Size(295, 20)
        Me.FlowLayoutPanel23.TabIndex = 28
        Me.FlowLayoutPanel23.WrapContents = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "导航样式"
        '
        'FlowLayoutPanel24
        '
        Me.FlowLayoutPanel24.Controls.Add(Me.Label24)
        Me.FlowLayoutPanel24.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel24.Name = "FlowLayoutPanel24"
        Me.FlowLayoutPanel24.Size = New System.Drawing.Size(324, 20)
        Me.FlowLayoutPanel24.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(0, 11)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(271, 1)
        Me.Label24.TabIndex = 24
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.FlowLayoutPanel8)
        Me.Panel5.Controls.Add(Me.PF2)
        Me.Panel5.Controls.Add(Me.PF8)
        Me.Panel5.Controls.Add(Me.FlowLayoutPanel19)
        Me.Panel5.Controls.Add(Me.自定义皮肤)
        Me.Panel5.Controls.Add(Me.自定义色调)
        Me.Panel5.Controls.Add(Me.B1)
        Me.Panel5.Controls.Add(Me.B11)
        Me.Panel5.Controls.Add(Me.B3)
        Me.Panel5.Controls.Add(Me.B12)
        Me.Panel5.Location = New System.Drawing.Point(3, 147)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(299, 158)
        Me.Panel5.TabIndex = 32
        '
        'FlowLayoutPanel19
        '
        Me.FlowLayoutPanel19.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel19.Controls.Add(Me.FlowLayoutPanel20)
        Me.FlowLayoutPanel19.Location = New System.Drawing.Point(3, 84)
        Me.FlowLayoutPanel19.Name = "FlowLayoutPanel19"
        Me.FlowLayoutPanel19.Size = New System.Drawing.Size(294, 20)
        Me.FlowLayoutPanel19.TabIndex = 27
        Me.FlowLayoutPanel19.WrapContents = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 17)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "背景颜色"
        '
        'FlowLayoutPanel20
        '
        Me.FlowLayoutPanel20.Controls.Add(Me.Label40)
        Me.FlowLayoutPanel20.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel20.Name = "FlowLayoutPanel20"
        Me.FlowLayoutPanel20.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel20.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(0, 11)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(271, 1)
        Me.Label40.TabIndex = 24
        '
        '自定义色调
        '
        Me.自定义色调.AutoSize = True
        Me.自定义色调.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自定义色调.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.自定义色调.LinkColor = System.Drawing.Color.Blue
        Me.自定义色调.Location = New System.Drawing.Point(175, 134)
        Me.自定义色调.Margin = New System.Windows.Forms.Padding(20, 1, 1, 1)
        Me.自定义色调.Name = "自定义色调"
        Me.自定义色调.Size = New System.Drawing.Size(68, 17)
        Me.自定义色调.TabIndex = 6
        Me.自定义色调.TabStop = True
        Me.自定义色调.Text = "自定义颜色"
        Me.自定义色调.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.B1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B1.FlatAppearance.BorderSize = 0
        Me.B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1.Location = New System.Drawing.Point(8, 112)
        Me.B1.Margin = New System.Windows.Forms.Padding(5, 2, 2, 2)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(39, 39)
        Me.B1.TabIndex = 0
        Me.B1.Tag = "13"
        Me.B1.UseVisualStyleBackColor = False
        '
        'B11
        '
        Me.B11.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.B11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B11.FlatAppearance.BorderSize = 0
        Me.B11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B11.Location = New System.Drawing.Point(50, 112)
        Me.B11.Margin = New System.Windows.Forms.Padding(2)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(39, 39)
        Me.B11.TabIndex = 10
        Me.B11.Tag = "23"
        Me.B11.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.B3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B3.FlatAppearance.BorderSize = 0
        Me.B3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B3.Location = New System.Drawing.Point(92, 112)
        Me.B3.Margin = New System.Windows.Forms.Padding(2)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(39, 39)
        Me.B3.TabIndex = 2
        Me.B3.Tag = "15"
        Me.B3.UseVisualStyleBackColor = False
        '
        'B12
        '
        Me.B12.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.B12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B12.FlatAppearance.BorderSize = 0
        Me.B12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B12.Location = New System.Drawing.Point(134, 112)
        Me.B12.Margin = New System.Windows.Forms.Padding(2)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(39, 39)
        Me.B12.TabIndex = 11
        Me.B12.Tag = "24"
        Me.B12.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel30
        '
        Me.FlowLayoutPanel30.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel30.Controls.Add(Me.FlowLayoutPanel31)
        Me.FlowLayoutPanel30.Location = New System.Drawing.Point(2, 3)
        Me.FlowLayoutPanel30.Name = "FlowLayoutPanel30"
        Me.FlowLayoutPanel30.Size = New System.Drawing.Size(296, 20)
        Me.FlowLayoutPanel30.TabIndex = 30
        Me.FlowLayoutPanel30.WrapContents = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "其他"
        '
        'FlowLayoutPanel31
        '
        Me.FlowLayoutPanel31.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel31.Location = New System.Drawing.Point(34, 0)
        Me.FlowLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel31.Name = "FlowLayoutPanel31"
        Me.FlowLayoutPanel31.Size = New System.Drawing.Size(324, 20)
        Me.FlowLayoutPanel31.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(0, 11)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(271, 1)
        Me.Label9.TabIndex = 24
        '
        'Panel热键
        '
        Me.Panel热键.BackColor = System.Drawing.Color.White
        Me.Panel热键.Controls.Add(Me.FlowLayoutPanel36)
        Me.Panel热键.Controls.Add(Me.Label41)
        Me.Panel热键.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel热键.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel热键.Location = New System.Drawing.Point(1611, 96)
        Me.Panel热键.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Panel热键.Name = "Panel热键"
        Me.Panel热键.Size = New System.Drawing.Size(335, 421)
        Me.Panel热键.TabIndex = 24
        '
        'FlowLayoutPanel36
        '
        Me.FlowLayoutPanel36.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel36.Controls.Add(Me.FlowLayoutPanel37)
        Me.FlowLayoutPanel36.Location = New System.Drawing.Point(8, 8)
        Me.FlowLayoutPanel36.Name = "FlowLayoutPanel36"
        Me.FlowLayoutPanel36.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel36.TabIndex = 39
        Me.FlowLayoutPanel36.WrapContents = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "功能热键"
        '
        'FlowLayoutPanel37
        '
        Me.FlowLayoutPanel37.Controls.Add(Me.Label48)
        Me.FlowLayoutPanel37.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel37.Name = "FlowLayoutPanel37"
        Me.FlowLayoutPanel37.Size = New System.Drawing.Size(263, 20)
        Me.FlowLayoutPanel37.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 11)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(271, 1)
        Me.Label48.TabIndex = 24
        '
        'Panel关于
        '
        Me.Panel关于.BackColor = System.Drawing.Color.White
        Me.Panel关于.Controls.Add(Me.LinkLabel5)
        Me.Panel关于.Controls.Add(Me.FlowLayoutPanel34)
        Me.Panel关于.Controls.Add(Me.Label33)
        Me.Panel关于.Controls.Add(Me.FlowLayoutPanel32)
        Me.Panel关于.Controls.Add(Me.关于版本Label)
        Me.Panel关于.Controls.Add(Me.LinkLabel3)
        Me.Panel关于.Controls.Add(Me.PictureBox2)
        Me.Panel关于.Controls.Add(Me.LinkLabel2)
        Me.Panel关于.Controls.Add(Me.PictureBox3)
        Me.Panel关于.Controls.Add(Me.Label6)
        Me.Panel关于.Controls.Add(Me.PictureBox4)
        Me.Panel关于.Controls.Add(Me.LinkLabel1)
        Me.Panel关于.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel关于.Location = New System.Drawing.Point(737, 549)
        Me.Panel关于.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Panel关于.Name = "Panel关于"
        Me.Panel关于.Size = New System.Drawing.Size(335, 421)
        Me.Panel关于.TabIndex = 24
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(236, 40)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel5.TabIndex = 39
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "官方网站"
        '
        'FlowLayoutPanel34
        '
        Me.FlowLayoutPanel34.Controls.Add(Me.Label34)
        Me.FlowLayoutPanel34.Controls.Add(Me.FlowLayoutPanel35)
        Me.FlowLayoutPanel34.Location = New System.Drawing.Point(8, 8)
        Me.FlowLayoutPanel34.Name = "FlowLayoutPanel34"
        Me.FlowLayoutPanel34.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel34.TabIndex = 38
        Me.FlowLayoutPanel34.WrapContents = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 17)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "关于"
        '
        'FlowLayoutPanel35
        '
        Me.FlowLayoutPanel35.Controls.Add(Me.Label47)
        Me.FlowLayoutPanel35.Location = New System.Drawing.Point(34, 0)
        Me.FlowLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel35.Name = "FlowLayoutPanel35"
        Me.FlowLayoutPanel35.Size = New System.Drawing.Size(263, 20)
        Me.FlowLayoutPanel35.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(0, 11)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(271, 1)
        Me.Label47.TabIndex = 24
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(10, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(223, 17)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Copyright© 2018 telvemex 版权所有."
        '
        'FlowLayoutPanel32
        '
        Me.FlowLayoutPanel32.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel32.Controls.Add(Me.FlowLayoutPanel33)
        Me.FlowLayoutPanel32.Location = New System.Drawing.Point(8, 129)
        Me.FlowLayoutPanel32.Name = "FlowLayoutPanel32"
        Me.FlowLayoutPanel32.Size = New System.Drawing.Size(290, 20)
        Me.FlowLayoutPanel32.TabIndex = 36
        Me.FlowLayoutPanel32.WrapContents = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "联系作者"
        '
        'FlowLayoutPanel33
        '
        Me.FlowLayoutPanel33.Controls.Add(Me.Label46)
        Me.FlowLayoutPanel33.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel33.Name = "FlowLayoutPanel33"
        Me.FlowLayoutPanel33.Size = New System.Drawing.Size(244, 20)
        Me.FlowLayoutPanel33.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(0, 11)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(271, 1)
        Me.Label46.TabIndex = 24
        '
        '关于版本Label
        '
        Me.关于版本Label.AutoSize = True
        Me.关于版本Label.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关于版本Label.ForeColor = System.Drawing.Color.Black
        Me.关于版本Label.Location = New System.Drawing.Point(10, 71)
        Me.关于版本Label.Name = "关于版本Label"
        Me.关于版本Label.Size = New System.Drawing.Size(116, 17)
        Me.关于版本Label.TabIndex = 20
        Me.关于版本Label.Text = "当前版本 20180000"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "四国军棋记棋器"
        '
        'Panel游戏设置
        '
        Me.Panel游戏设置.BackColor = System.Drawing.Color.White
        Me.Panel游戏设置.Controls.Add(Me.FlowLayoutPanel25)
        Me.Panel游戏设置.Controls.Add(Me.FlowLayoutPanel27)
        Me.Panel游戏设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel游戏设置.Location = New System.Drawing.Point(3, 3)
        Me.Panel游戏设置.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel游戏设置.Name = "Panel游戏设置"
        Me.Panel游戏设置.Size = New System.Drawing.Size(309, 301)
        Me.Panel游戏设置.TabIndex = 25
        '
        'FlowLayoutPanel25
        '
        Me.FlowLayoutPanel25.Controls.Add(Me.Label35)
        Me.FlowLayoutPanel25.Controls.Add(Me.FlowLayoutPanel26)
        Me.FlowLayoutPanel25.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel25.Name = "FlowLayoutPanel25"
        Me.FlowLayoutPanel25.Size = New System.Drawing.Size(303, 20)
        Me.FlowLayoutPanel25.TabIndex = 29
        Me.FlowLayoutPanel25.WrapContents = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(2, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 17)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "评测等级名称修改"
        '
        'FlowLayoutPanel26
        '
        Me.FlowLayoutPanel26.Controls.Add(Me.Label43)
        Me.FlowLayoutPanel26.Location = New System.Drawing.Point(106, 0)
        Me.FlowLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel26.Name = "FlowLayoutPanel26"
        Me.FlowLayoutPanel26.Size = New System.Drawing.Size(223, 20)
        Me.FlowLayoutPanel26.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(0, 11)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(271, 1)
        Me.Label43.TabIndex = 24
        '
        'FlowLayoutPanel27
        '
        Me.FlowLayoutPanel27.Controls.Add(Me.Label60)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label61)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔0)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label62)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔8)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label63)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔1)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label64)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔9)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label65)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔2)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label66)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔10)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label67)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔3)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label68)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔11)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label69)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔4)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label70)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔12)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label71)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔5)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label72)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔13)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label73)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔6)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label74)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔14)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label75)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔7)
        Me.FlowLayoutPanel27.Controls.Add(Me.Label76)
        Me.FlowLayoutPanel27.Controls.Add(Me.军衔15)
        Me.FlowLayoutPanel27.Controls.Add(Me.Button军衔恢复)
        Me.FlowLayoutPanel27.Controls.Add(Me.Button军衔保存修改)
        Me.FlowLayoutPanel27.Location = New System.Drawing.Point(6, 27)
        Me.FlowLayoutPanel27.Name = "FlowLayoutPanel27"
        Me.FlowLayoutPanel27.Size = New System.Drawing.Size(294, 268)
        Me.FlowLayoutPanel27.TabIndex = 27
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(2, 1)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 1, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(286, 17)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "当前军衔名称："
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(3, 24)
        Me.Label61.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 17)
        Me.Label61.TabIndex = 31
        Me.Label61.Text = "00"
        '
        '军衔0
        '
        Me.军衔0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.军衔0.Location = New System.Drawing.Point(25, 21)
        Me.军衔0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔0.MaxLength = 8
        Me.军衔0.Name = "军衔0"
        Me.军衔0.Size = New System.Drawing.Size(113, 23)
        Me.军衔0.TabIndex = 0
        Me.军衔0.Tag = "0"
        Me.军衔0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(153, 24)
    End Sub

End Class
