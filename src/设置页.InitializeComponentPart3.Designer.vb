Partial Class 设置页
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(设置页))
        Me.Label62.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(22, 17)
        Me.Label62.TabIndex = 32
        Me.Label62.Text = "08"
        '
        '军衔8
        '
        Me.军衔8.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔8.Location = New System.Drawing.Point(175, 21)
        Me.军衔8.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔8.MaxLength = 8
        Me.军衔8.Name = "军衔8"
        Me.军衔8.Size = New System.Drawing.Size(113, 23)
        Me.军衔8.TabIndex = 1
        Me.军衔8.Tag = "8"
        Me.军衔8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(3, 50)
        Me.Label63.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 17)
        Me.Label63.TabIndex = 32
        Me.Label63.Text = "01"
        '
        '军衔1
        '
        Me.军衔1.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔1.Location = New System.Drawing.Point(25, 47)
        Me.军衔1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔1.MaxLength = 8
        Me.军衔1.Name = "军衔1"
        Me.军衔1.Size = New System.Drawing.Size(113, 23)
        Me.军衔1.TabIndex = 2
        Me.军衔1.Tag = "1"
        Me.军衔1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(153, 50)
        Me.Label64.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 17)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "09"
        '
        '军衔9
        '
        Me.军衔9.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔9.Location = New System.Drawing.Point(175, 47)
        Me.军衔9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔9.MaxLength = 8
        Me.军衔9.Name = "军衔9"
        Me.军衔9.Size = New System.Drawing.Size(113, 23)
        Me.军衔9.TabIndex = 3
        Me.军衔9.Tag = "9"
        Me.军衔9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(3, 76)
        Me.Label65.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 17)
        Me.Label65.TabIndex = 34
        Me.Label65.Text = "02"
        '
        '军衔2
        '
        Me.军衔2.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔2.Location = New System.Drawing.Point(25, 73)
        Me.军衔2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔2.MaxLength = 8
        Me.军衔2.Name = "军衔2"
        Me.军衔2.Size = New System.Drawing.Size(113, 23)
        Me.军衔2.TabIndex = 4
        Me.军衔2.Tag = "2"
        Me.军衔2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(153, 76)
        Me.Label66.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 17)
        Me.Label66.TabIndex = 35
        Me.Label66.Text = "10"
        '
        '军衔10
        '
        Me.军衔10.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔10.Location = New System.Drawing.Point(175, 73)
        Me.军衔10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔10.MaxLength = 8
        Me.军衔10.Name = "军衔10"
        Me.军衔10.Size = New System.Drawing.Size(113, 23)
        Me.军衔10.TabIndex = 5
        Me.军衔10.Tag = "10"
        Me.军衔10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(3, 102)
        Me.Label67.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 17)
        Me.Label67.TabIndex = 36
        Me.Label67.Text = "03"
        '
        '军衔3
        '
        Me.军衔3.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔3.Location = New System.Drawing.Point(25, 99)
        Me.军衔3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔3.MaxLength = 8
        Me.军衔3.Name = "军衔3"
        Me.军衔3.Size = New System.Drawing.Size(113, 23)
        Me.军衔3.TabIndex = 6
        Me.军衔3.Tag = "3"
        Me.军衔3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(153, 102)
        Me.Label68.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 17)
        Me.Label68.TabIndex = 37
        Me.Label68.Text = "11"
        '
        '军衔11
        '
        Me.军衔11.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔11.Location = New System.Drawing.Point(175, 99)
        Me.军衔11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔11.MaxLength = 8
        Me.军衔11.Name = "军衔11"
        Me.军衔11.Size = New System.Drawing.Size(113, 23)
        Me.军衔11.TabIndex = 7
        Me.军衔11.Tag = "11"
        Me.军衔11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(3, 128)
        Me.Label69.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 17)
        Me.Label69.TabIndex = 38
        Me.Label69.Text = "04"
        '
        '军衔4
        '
        Me.军衔4.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔4.Location = New System.Drawing.Point(25, 125)
        Me.军衔4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔4.MaxLength = 8
        Me.军衔4.Name = "军衔4"
        Me.军衔4.Size = New System.Drawing.Size(113, 23)
        Me.军衔4.TabIndex = 8
        Me.军衔4.Tag = "4"
        Me.军衔4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(153, 128)
        Me.Label70.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 17)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "12"
        '
        '军衔12
        '
        Me.军衔12.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔12.Location = New System.Drawing.Point(175, 125)
        Me.军衔12.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔12.MaxLength = 8
        Me.军衔12.Name = "军衔12"
        Me.军衔12.Size = New System.Drawing.Size(113, 23)
        Me.军衔12.TabIndex = 9
        Me.军衔12.Tag = "12"
        Me.军衔12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(3, 154)
        Me.Label71.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 17)
        Me.Label71.TabIndex = 40
        Me.Label71.Text = "05"
        '
        '军衔5
        '
        Me.军衔5.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔5.Location = New System.Drawing.Point(25, 151)
        Me.军衔5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔5.MaxLength = 8
        Me.军衔5.Name = "军衔5"
        Me.军衔5.Size = New System.Drawing.Size(113, 23)
        Me.军衔5.TabIndex = 10
        Me.军衔5.Tag = "5"
        Me.军衔5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(153, 154)
        Me.Label72.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 17)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "13"
        '
        '军衔13
        '
        Me.军衔13.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔13.Location = New System.Drawing.Point(175, 151)
        Me.军衔13.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔13.MaxLength = 8
        Me.军衔13.Name = "军衔13"
        Me.军衔13.Size = New System.Drawing.Size(113, 23)
        Me.军衔13.TabIndex = 11
        Me.军衔13.Tag = "13"
        Me.军衔13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(3, 180)
        Me.Label73.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 17)
        Me.Label73.TabIndex = 42
        Me.Label73.Text = "06"
        '
        '军衔6
        '
        Me.军衔6.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔6.Location = New System.Drawing.Point(25, 177)
        Me.军衔6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔6.MaxLength = 8
        Me.军衔6.Name = "军衔6"
        Me.军衔6.Size = New System.Drawing.Size(113, 23)
        Me.军衔6.TabIndex = 12
        Me.军衔6.Tag = "6"
        Me.军衔6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(153, 180)
        Me.Label74.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 17)
        Me.Label74.TabIndex = 43
        Me.Label74.Text = "14"
        '
        '军衔14
        '
        Me.军衔14.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔14.Location = New System.Drawing.Point(175, 177)
        Me.军衔14.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔14.MaxLength = 8
        Me.军衔14.Name = "军衔14"
        Me.军衔14.Size = New System.Drawing.Size(113, 23)
        Me.军衔14.TabIndex = 13
        Me.军衔14.Tag = "14"
        Me.军衔14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(3, 206)
        Me.Label75.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(22, 17)
        Me.Label75.TabIndex = 44
        Me.Label75.Text = "07"
        '
        '军衔7
        '
        Me.军衔7.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔7.Location = New System.Drawing.Point(25, 203)
        Me.军衔7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔7.MaxLength = 8
        Me.军衔7.Name = "军衔7"
        Me.军衔7.Size = New System.Drawing.Size(113, 23)
        Me.军衔7.TabIndex = 14
        Me.军衔7.Tag = "7"
        Me.军衔7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(153, 206)
        Me.Label76.Margin = New System.Windows.Forms.Padding(15, 6, 0, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 17)
        Me.Label76.TabIndex = 45
        Me.Label76.Text = "15"
        '
        '军衔15
        '
        Me.军衔15.BorderStyle = System.Windows.Forms.BorderStyle.[FixedSingle]
        Me.军衔15.Location = New System.Drawing.Point(175, 203)
        Me.军衔15.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.军衔15.MaxLength = 8
        Me.军衔15.Name = "军衔15"
        Me.军衔15.Size = New System.Drawing.Size(113, 23)
        Me.军衔15.TabIndex = 15
        Me.军衔15.Tag = "15"
        Me.军衔15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button军衔恢复
        '
        Me.Button军衔恢复.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button军衔恢复.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button军衔恢复.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button军衔恢复.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button军衔恢复.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button军衔恢复.Location = New System.Drawing.Point(25, 231)
        Me.Button军衔恢复.Margin = New System.Windows.Forms.Padding(25, 5, 3, 3)
        Me.Button军衔恢复.Name = "Button军衔恢复"
        Me.Button军衔恢复.Size = New System.Drawing.Size(71, 31)
        Me.Button军衔恢复.TabIndex = 32
        Me.Button军衔恢复.Text = "恢复默认"
        Me.Button军衔恢复.UseVisualStyleBackColor = False
        '
        'Button军衔保存修改
        '
        Me.Button军衔保存修改.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button军衔保存修改.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button军衔保存修改.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button军衔保存修改.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button军衔保存修改.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button军衔保存修改.Location = New System.Drawing.Point(99, 231)
        Me.Button军衔保存修改.Margin = New System.Windows.Forms.Padding(0, 5, 3, 3)
        Me.Button军衔保存修改.Name = "Button军衔保存修改"
        Me.Button军衔保存修改.Size = New System.Drawing.Size(68, 31)
        Me.Button军衔保存修改.TabIndex = 32
        Me.Button军衔保存修改.Text = "保存修改"
        Me.Button军衔保存修改.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel游戏设置
        '
        Me.FlowLayoutPanel游戏设置.AutoScroll = True
        Me.FlowLayoutPanel游戏设置.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel游戏设置.Controls.Add(Me.Panel游戏设置)
        Me.FlowLayoutPanel游戏设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FlowLayoutPanel游戏设置.Location = New System.Drawing.Point(1649, 48)
        Me.FlowLayoutPanel游戏设置.Name = "FlowLayoutPanel游戏设置"
        Me.FlowLayoutPanel游戏设置.Size = New System.Drawing.Size(335, 421)
        Me.FlowLayoutPanel游戏设置.TabIndex = 26
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.FlowLayoutPanel30)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.透明度)
        Me.Panel7.Location = New System.Drawing.Point(3, 308)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(299, 64)
        Me.Panel7.TabIndex = 32
        '
        'FlowLayoutPanel个性装扮
        '
        Me.FlowLayoutPanel个性装扮.AutoScroll = True
        Me.FlowLayoutPanel个性装扮.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel个性装扮.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel个性装扮.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel个性装扮.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel个性装扮.Location = New System.Drawing.Point(23, 616)
        Me.FlowLayoutPanel个性装扮.Name = "FlowLayoutPanel个性装扮"
        Me.FlowLayoutPanel个性装扮.Size = New System.Drawing.Size(335, 421)
        Me.FlowLayoutPanel个性装扮.TabIndex = 33
        '
        'FlowLayoutPanel会员
        '
        Me.FlowLayoutPanel会员.AutoScroll = True
        Me.FlowLayoutPanel会员.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel会员.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel会员.Controls.Add(Me.会员增强功能Panel)
        Me.FlowLayoutPanel会员.Controls.Add(Me.Panel16)
        Me.FlowLayoutPanel会员.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel会员.Controls.Add(Me.Panel15)
        Me.FlowLayoutPanel会员.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FlowLayoutPanel会员.Location = New System.Drawing.Point(386, 551)
        Me.FlowLayoutPanel会员.Name = "FlowLayoutPanel会员"
        Me.FlowLayoutPanel会员.Size = New System.Drawing.Size(335, 421)
        Me.FlowLayoutPanel会员.TabIndex = 34
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel38)
        Me.Panel1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(302, 27)
        Me.Panel1.TabIndex = 33
        '
        'FlowLayoutPanel38
        '
        Me.FlowLayoutPanel38.Controls.Add(Me.Label53)
        Me.FlowLayoutPanel38.Controls.Add(Me.FlowLayoutPanel39)
        Me.FlowLayoutPanel38.Location = New System.Drawing.Point(3, 4)
        Me.FlowLayoutPanel38.Name = "FlowLayoutPanel38"
        Me.FlowLayoutPanel38.Size = New System.Drawing.Size(298, 20)
        Me.FlowLayoutPanel38.TabIndex = 39
        Me.FlowLayoutPanel38.WrapContents = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(2, 2)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(56, 17)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "增强功能"
        '
        'FlowLayoutPanel39
        '
        Me.FlowLayoutPanel39.Controls.Add(Me.Label54)
        Me.FlowLayoutPanel39.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel39.Name = "FlowLayoutPanel39"
        Me.FlowLayoutPanel39.Size = New System.Drawing.Size(242, 20)
        Me.FlowLayoutPanel39.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(0, 11)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(271, 1)
        Me.Label54.TabIndex = 24
        '
        '会员增强功能Panel
        '
        Me.会员增强功能Panel.Controls.Add(Me.自动更换面板颜色)
        Me.会员增强功能Panel.Controls.Add(Me.自动换色时重记面板)
        Me.会员增强功能Panel.Controls.Add(Me.关闭游戏后自动重记)
        Me.会员增强功能Panel.Controls.Add(Me.游戏结束后自动打开复盘)
        Me.会员增强功能Panel.Controls.Add(Me.复盘路径TextBox)
        Me.会员增强功能Panel.Enabled = False
        Me.会员增强功能Panel.Location = New System.Drawing.Point(3, 30)
        Me.会员增强功能Panel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.会员增强功能Panel.Name = "会员增强功能Panel"
        Me.会员增强功能Panel.Size = New System.Drawing.Size(302, 125)
        Me.会员增强功能Panel.TabIndex = 31
        '
        '自动更换面板颜色
        '
        Me.自动更换面板颜色.Location = New System.Drawing.Point(15, 3)
        Me.自动更换面板颜色.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.自动更换面板颜色.Name = "自动更换面板颜色"
        Me.自动更换面板颜色.Size = New System.Drawing.Size(200, 21)
        Me.自动更换面板颜色.TabIndex = 31
        Me.自动更换面板颜色.Text = "游戏开始时自动更换面板颜色"
        Me.自动更换面板颜色.UseVisualStyleBackColor = True
        '
        '自动换色时重记面板
        '
        Me.自动换色时重记面板.Enabled = False
        Me.自动换色时重记面板.Location = New System.Drawing.Point(35, 30)
        Me.自动换色时重记面板.Margin = New System.Windows.Forms.Padding(35, 3, 3, 3)
        Me.自动换色时重记面板.Name = "自动换色时重记面板"
        Me.自动换色时重记面板.Size = New System.Drawing.Size(200, 21)
        Me.自动换色时重记面板.TabIndex = 40
        Me.自动换色时重记面板.Text = "自动换色时重记面板"
        Me.自动换色时重记面板.UseVisualStyleBackColor = True
        '
        '关闭游戏后自动重记
        '
        Me.关闭游戏后自动重记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关闭游戏后自动重记.ForeColor = System.Drawing.Color.Black
        Me.关闭游戏后自动重记.Location = New System.Drawing.Point(15, 57)
        Me.关闭游戏后自动重记.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.关闭游戏后自动重记.Name = "关闭游戏后自动重记"
        Me.关闭游戏后自动重记.Size = New System.Drawing.Size(200, 18)
        Me.关闭游戏后自动重记.TabIndex = 39
        Me.关闭游戏后自动重记.Text = "关闭游戏后自动重记面板"
        Me.关闭游戏后自动重记.UseVisualStyleBackColor = True
        '
        '游戏结束后自动打开复盘
        '
        Me.游戏结束后自动打开复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.游戏结束后自动打开复盘.ForeColor = System.Drawing.Color.Black
        Me.游戏结束后自动打开复盘.Location = New System.Drawing.Point(15, 81)
        Me.游戏结束后自动打开复盘.Margin = New System.Windows.Forms.Padding(15, 3, 0, 3)
        Me.游戏结束后自动打开复盘.Name = "游戏结束后自动打开复盘"
        Me.游戏结束后自动打开复盘.Size = New System.Drawing.Size(163, 18)
        Me.游戏结束后自动打开复盘.TabIndex = 41
        Me.游戏结束后自动打开复盘.Text = "游戏结束后自动打开复盘"
        Me.游戏结束后自动打开复盘.UseVisualStyleBackColor = True
        '
        '复盘路径TextBox
        '
        Me.复盘路径TextBox.BackColor = System.Drawing.Color.White
        Me.复盘路径TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.复盘路径TextBox.ForeColor = System.Drawing.Color.Black
        Me.复盘路径TextBox.Location = New System.Drawing.Point(35, 102)
        Me.复盘路径TextBox.Margin = New System.Windows.Forms.Padding(35, 0, 0, 3)
        Me.复盘路径TextBox.Name = "复盘路径TextBox"
        Me.复盘路径TextBox.ReadOnly = True
        Me.复盘路径TextBox.Size = New System.Drawing.Size(262, 16)
        Me.复盘路径TextBox.TabIndex = 42
        Me.复盘路径TextBox.Text = "C:\"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.会员玩家信息Panel)
        Me.Panel16.Controls.Add(Me.FlowLayoutPanel7)
        Me.Panel16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel16.Location = New System.Drawing.Point(3, 161)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(302, 78)
        Me.Panel16.TabIndex = 39
        '
        '会员玩家信息Panel
        '
        Me.会员玩家信息Panel.Controls.Add(Me.显示玩家信息)
        Me.会员玩家信息Panel.Controls.Add(Me.记录对战QQ)
        Me.会员玩家信息Panel.Enabled = False
        Me.会员玩家信息Panel.Location = New System.Drawing.Point(0, 26)
        Me.会员玩家信息Panel.Name = "会员玩家信息Panel"
        Me.会员玩家信息Panel.Size = New System.Drawing.Size(302, 53)
        Me.会员玩家信息Panel.TabIndex = 31
        '
        '显示玩家信息
        '
        Me.显示玩家信息.Location = New System.Drawing.Point(15, 3)
        Me.显示玩家信息.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.显示玩家信息.Name = "显示玩家信息"
        Me.显示玩家信息.Size = New System.Drawing.Size(253, 21)
        Me.显示玩家信息.TabIndex = 32
        Me.显示玩家信息.Text = "显示玩家QQ信息窗口"
        Me.显示玩家信息.UseVisualStyleBackColor = True
        '
        '记录对战QQ
        '
        Me.记录对战QQ.Enabled = False
        Me.记录对战QQ.Location = New System.Drawing.Point(35, 30)
        Me.记录对战QQ.Margin = New System.Windows.Forms.Padding(35, 3, 3, 3)
        Me.记录对战QQ.Name = "记录对战QQ"
        Me.记录对战QQ.Size = New System.Drawing.Size(262, 21)
        Me.记录对战QQ.TabIndex = 33
        Me.记录对战QQ.Text = "游戏结束后保存玩家信息及布局"
        Me.记录对战QQ.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel7.Controls.Add(Me.FlowLayoutPanel14)
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(329, 20)
        Me.FlowLayoutPanel7.TabIndex = 30
        Me.FlowLayoutPanel7.WrapContents = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 17)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "游戏信息"
        '
        'FlowLayoutPanel14
        '
        Me.FlowLayoutPanel14.Controls.Add(Me.Label31)
        Me.FlowLayoutPanel14.Location = New System.Drawing.Point(58, 0)
        Me.FlowLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel14.Name = "FlowLayoutPanel14"
        Me.FlowLayoutPanel14.Size = New System.Drawing.Size(241, 20)
        Me.FlowLayoutPanel14.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(0, 11)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(271, 1)
        Me.Label31.TabIndex = 24
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Controls.Add(Me.Custom恢复默认)
        Me.Panel4.Controls.Add(Me.游戏开始时自动标记)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.ZDYBJ)
        Me.Panel4.Controls.Add(Me.FlowLayoutPanel42)
        Me.Panel4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel4.Location = New System.Drawing.Point(3, 242)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(302, 334)
        Me.Panel4.TabIndex = 38
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(227, 120)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 155)
        Me.Button5.TabIndex = 41
        Me.Button5.Tag = "0"
        Me.Button5.Text = "展开编辑框"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Custom恢复默认
        '
        Me.Custom恢复默认.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Custom恢复默认.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Custom恢复默认.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Custom恢复默认.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Custom恢复默认.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom恢复默认.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Custom恢复默认.Location = New System.Drawing.Point(227, 89)
        Me.Custom恢复默认.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Custom恢复默认.Name = "Custom恢复默认"
        Me.Custom恢复默认.Size = New System.Drawing.Size(70, 29)
        Me.Custom恢复默认.TabIndex = 40
        Me.Custom恢复默认.Text = "恢复默认"
        Me.Custom恢复默认.UseVisualStyleBackColor = False
        '
        '游戏开始时自动标记
        '
        Me.游戏开始时自动标记.Enabled = False
        Me.游戏开始时自动标记.Location = New System.Drawing.Point(15, 30)
        Me.游戏开始时自动标记.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.游戏开始时自动标记.Name = "游戏开始时自动标记"
        Me.游戏开始时自动标记.Size = New System.Drawing.Size(200, 21)
        Me.游戏开始时自动标记.TabIndex = 32
        Me.游戏开始时自动标记.Text = "游戏开始时自动标记自定义图标"
        Me.游戏开始时自动标记.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(11, 60)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(224, 17)
        Me.Label59.TabIndex = 39
        Me.Label59.Text = "编辑以下区域可自定义标记的图标及范围"
        '
        'ZDYBJ
        '
        Me.ZDYBJ.BackgroundImage = CType(resources.GetObject("ZDYBJ.BackgroundImage"), System.Drawing.Image)
        Me.ZDYBJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ZDYBJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZDYBJ.Controls.Add(Me.CustomBJ01)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ02)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ03)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ04)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ05)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ06)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ07)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ08)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ09)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ10)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ11)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ12)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ13)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ14)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ15)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ16)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ17)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ18)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ19)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ20)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ21)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ22)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ23)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ24)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ25)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ26)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ27)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ28)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ29)
        Me.ZDYBJ.Controls.Add(Me.CustomBJ30)
        Me.ZDYBJ.Location = New System.Drawing.Point(12, 88)
        Me.ZDYBJ.Name = "ZDYBJ"
        Me.ZDYBJ.Size = New System.Drawing.Size(207, 238)
        Me.ZDYBJ.TabIndex = 38
        '
        'CustomBJ01
        '
        Me.CustomBJ01.AccessibleDescription = "1"
        Me.CustomBJ01.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ01.ImageLocation = ""
        Me.CustomBJ01.Location = New System.Drawing.Point(6, 10)
        Me.CustomBJ01.Margin = New System.Windows.Forms.Padding(6, 10, 0, 3)
        Me.CustomBJ01.Name = "CustomBJ01"
        Me.CustomBJ01.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ01.TabIndex = 0
        Me.CustomBJ01.TabStop = False
        Me.CustomBJ01.Tag = "0"
        '
        'CustomBJ02
        '
        Me.CustomBJ02.AccessibleDescription = "2"
        Me.CustomBJ02.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ02.Location = New System.Drawing.Point(45, 10)
        Me.CustomBJ02.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ02.Name = "CustomBJ02"
        Me.CustomBJ02.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ02.TabIndex = 1
        Me.CustomBJ02.TabStop = False
        Me.CustomBJ02.Tag = "0"
        '
        'CustomBJ03
        '
        Me.CustomBJ03.AccessibleDescription = "3"
        Me.CustomBJ03.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ03.Location = New System.Drawing.Point(84, 10)
        Me.CustomBJ03.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ03.Name = "CustomBJ03"
        Me.CustomBJ03.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ03.TabIndex = 2
        Me.CustomBJ03.TabStop = False
        Me.CustomBJ03.Tag = "0"
        '
        'CustomBJ04
        '
        Me.CustomBJ04.AccessibleDescription = "4"
        Me.CustomBJ04.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ04.Location = New System.Drawing.Point(123, 10)
        Me.CustomBJ04.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ04.Name = "CustomBJ04"
        Me.CustomBJ04.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ04.TabIndex = 3
        Me.CustomBJ04.TabStop = False
        Me.CustomBJ04.Tag = "0"
        '
        'CustomBJ05
        '
        Me.CustomBJ05.AccessibleDescription = "5"
        Me.CustomBJ05.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ05.Location = New System.Drawing.Point(162, 10)
        Me.CustomBJ05.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ05.Name = "CustomBJ05"
        Me.CustomBJ05.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ05.TabIndex = 4
        Me.CustomBJ05.TabStop = False
        Me.CustomBJ05.Tag = "0"
        '
        'CustomBJ06
        '
        Me.CustomBJ06.AccessibleDescription = "6"
        Me.CustomBJ06.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ06.Location = New System.Drawing.Point(6, 50)
        Me.CustomBJ06.Margin = New System.Windows.Forms.Padding(6, 10, 0, 3)
        Me.CustomBJ06.Name = "CustomBJ06"
        Me.CustomBJ06.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ06.TabIndex = 5
        Me.CustomBJ06.TabStop = False
        Me.CustomBJ06.Tag = "0"
        '
        'CustomBJ07
        '
        Me.CustomBJ07.AccessibleDescription = "7"
        Me.CustomBJ07.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ07.Enabled = False
        Me.CustomBJ07.Location = New System.Drawing.Point(45, 50)
        Me.CustomBJ07.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ07.Name = "CustomBJ07"
        Me.CustomBJ07.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ07.TabIndex = 6
        Me.CustomBJ07.TabStop = False
        Me.CustomBJ07.Tag = "0"
        '
        'CustomBJ08
        '
        Me.CustomBJ08.AccessibleDescription = "8"
        Me.CustomBJ08.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ08.Location = New System.Drawing.Point(84, 50)
        Me.CustomBJ08.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ08.Name = "CustomBJ08"
        Me.CustomBJ08.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ08.TabIndex = 7
        Me.CustomBJ08.TabStop = False
        Me.CustomBJ08.Tag = "0"
        '
        'CustomBJ09
        '
        Me.CustomBJ09.AccessibleDescription = "9"
        Me.CustomBJ09.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ09.Enabled = False
        Me.CustomBJ09.Location = New System.Drawing.Point(123, 50)
        Me.CustomBJ09.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ09.Name = "CustomBJ09"
        Me.CustomBJ09.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ09.TabIndex = 8
        Me.CustomBJ09.TabStop = False
        Me.CustomBJ09.Tag = "0"
        '
        'CustomBJ10
        '
        Me.CustomBJ10.AccessibleDescription = "10"
        Me.CustomBJ10.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ10.Location = New System.Drawing.Point(162, 50)
        Me.CustomBJ10.Margin = New System.Windows.Forms.Padding(3, 10, 0, 3)
        Me.CustomBJ10.Name = "CustomBJ10"
        Me.CustomBJ10.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ10.TabIndex = 9
        Me.CustomBJ10.TabStop = False
        Me.CustomBJ10.Tag = "0"
        '
        'CustomBJ11
        '
        Me.CustomBJ11.AccessibleDescription = "11"
        Me.CustomBJ11.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ11.Location = New System.Drawing.Point(6, 89)
        Me.CustomBJ11.Margin = New System.Windows.Forms.Padding(6, 9, 0, 3)
        Me.CustomBJ11.Name = "CustomBJ11"
        Me.CustomBJ11.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ11.TabIndex = 10
        Me.CustomBJ11.TabStop = False
        Me.CustomBJ11.Tag = "0"
        '
        'CustomBJ12
        '
        Me.CustomBJ12.AccessibleDescription = "12"
        Me.CustomBJ12.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ12.Location = New System.Drawing.Point(45, 89)
        Me.CustomBJ12.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ12.Name = "CustomBJ12"
        Me.CustomBJ12.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ12.TabIndex = 11
        Me.CustomBJ12.TabStop = False
        Me.CustomBJ12.Tag = "0"
        '
        'CustomBJ13
        '
        Me.CustomBJ13.AccessibleDescription = "13"
        Me.CustomBJ13.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ13.Enabled = False
        Me.CustomBJ13.Location = New System.Drawing.Point(84, 89)
        Me.CustomBJ13.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ13.Name = "CustomBJ13"
        Me.CustomBJ13.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ13.TabIndex = 12
        Me.CustomBJ13.TabStop = False
        Me.CustomBJ13.Tag = "0"
        '
        'CustomBJ14
        '
        Me.CustomBJ14.AccessibleDescription = "14"
        Me.CustomBJ14.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ14.Location = New System.Drawing.Point(123, 89)
        Me.CustomBJ14.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ14.Name = "CustomBJ14"
        Me.CustomBJ14.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ14.TabIndex = 13
        Me.CustomBJ14.TabStop = False
        Me.CustomBJ14.Tag = "0"
        '
        'CustomBJ15
        '
        Me.CustomBJ15.AccessibleDescription = "15"
        Me.CustomBJ15.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ15.Location = New System.Drawing.Point(162, 89)
        Me.CustomBJ15.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ15.Name = "CustomBJ15"
        Me.CustomBJ15.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ15.TabIndex = 14
        Me.CustomBJ15.TabStop = False
        Me.CustomBJ15.Tag = "0"
        '
        'CustomBJ16
        '
        Me.CustomBJ16.AccessibleDescription = "16"
        Me.CustomBJ16.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ16.Location = New System.Drawing.Point(6, 128)
        Me.CustomBJ16.Margin = New System.Windows.Forms.Padding(6, 9, 0, 3)
        Me.CustomBJ16.Name = "CustomBJ16"
        Me.CustomBJ16.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ16.TabIndex = 15
        Me.CustomBJ16.TabStop = False
        Me.CustomBJ16.Tag = "0"
        '
        'CustomBJ17
        '
        Me.CustomBJ17.AccessibleDescription = "17"
        Me.CustomBJ17.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ17.Enabled = False
        Me.CustomBJ17.Location = New System.Drawing.Point(45, 128)
        Me.CustomBJ17.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ17.Name = "CustomBJ17"
        Me.CustomBJ17.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ17.TabIndex = 16
        Me.CustomBJ17.TabStop = False
        Me.CustomBJ17.Tag = "0"
        '
        'CustomBJ18
        '
        Me.CustomBJ18.AccessibleDescription = "18"
        Me.CustomBJ18.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ18.Location = New System.Drawing.Point(84, 128)
        Me.CustomBJ18.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ18.Name = "CustomBJ18"
        Me.CustomBJ18.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ18.TabIndex = 17
        Me.CustomBJ18.TabStop = False
        Me.CustomBJ18.Tag = "0"
        '
        'CustomBJ19
        '
        Me.CustomBJ19.AccessibleDescription = "19"
        Me.CustomBJ19.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ19.Enabled = False
        Me.CustomBJ19.Location = New System.Drawing.Point(123, 128)
        Me.CustomBJ19.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ19.Name = "CustomBJ19"
        Me.CustomBJ19.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ19.TabIndex = 18
        Me.CustomBJ19.TabStop = False
        Me.CustomBJ19.Tag = "0"
        '
        'CustomBJ20
        '
        Me.CustomBJ20.AccessibleDescription = "20"
        Me.CustomBJ20.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ20.Location = New System.Drawing.Point(162, 128)
        Me.CustomBJ20.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ20.Name = "CustomBJ20"
        Me.CustomBJ20.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ20.TabIndex = 19
        Me.CustomBJ20.TabStop = False
        Me.CustomBJ20.Tag = "0"
        '
        'CustomBJ21
        '
        Me.CustomBJ21.AccessibleDescription = "21"
        Me.CustomBJ21.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ21.Location = New System.Drawing.Point(6, 167)
        Me.CustomBJ21.Margin = New System.Windows.Forms.Padding(6, 9, 0, 3)
        Me.CustomBJ21.Name = "CustomBJ21"
        Me.CustomBJ21.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ21.TabIndex = 20
        Me.CustomBJ21.TabStop = False
        Me.CustomBJ21.Tag = "0"
        '
        'CustomBJ22
        '
        Me.CustomBJ22.AccessibleDescription = "22"
        Me.CustomBJ22.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ22.Location = New System.Drawing.Point(45, 167)
        Me.CustomBJ22.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ22.Name = "CustomBJ22"
        Me.CustomBJ22.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ22.TabIndex = 21
        Me.CustomBJ22.TabStop = False
        Me.CustomBJ22.Tag = "0"
        '
        'CustomBJ23
        '
        Me.CustomBJ23.AccessibleDescription = "23"
        Me.CustomBJ23.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ23.Location = New System.Drawing.Point(84, 167)
        Me.CustomBJ23.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ23.Name = "CustomBJ23"
        Me.CustomBJ23.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ23.TabIndex = 22
        Me.CustomBJ23.TabStop = False
        Me.CustomBJ23.Tag = "0"
        '
        'CustomBJ24
        '
        Me.CustomBJ24.AccessibleDescription = "24"
        Me.CustomBJ24.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ24.Location = New System.Drawing.Point(123, 167)
        Me.CustomBJ24.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ24.Name = "CustomBJ24"
        Me.CustomBJ24.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ24.TabIndex = 23
        Me.CustomBJ24.TabStop = False
        Me.CustomBJ24.Tag = "0"
        '
        'CustomBJ25
        '
        Me.CustomBJ25.AccessibleDescription = "25"
        Me.CustomBJ25.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ25.Location = New System.Drawing.Point(162, 167)
        Me.CustomBJ25.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ25.Name = "CustomBJ25"
        Me.CustomBJ25.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ25.TabIndex = 24
        Me.CustomBJ25.TabStop = False
        Me.CustomBJ25.Tag = "0"
        '
        'CustomBJ26
        '
        Me.CustomBJ26.AccessibleDescription = "26"
        Me.CustomBJ26.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ26.Location = New System.Drawing.Point(6, 206)
        Me.CustomBJ26.Margin = New System.Windows.Forms.Padding(6, 9, 0, 3)
        Me.CustomBJ26.Name = "CustomBJ26"
        Me.CustomBJ26.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ26.TabIndex = 25
        Me.CustomBJ26.TabStop = False
        Me.CustomBJ26.Tag = "0"
        '
        'CustomBJ27
        '
        Me.CustomBJ27.AccessibleDescription = "27"
        Me.CustomBJ27.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ27.Location = New System.Drawing.Point(45, 206)
        Me.CustomBJ27.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ27.Name = "CustomBJ27"
        Me.CustomBJ27.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ27.TabIndex = 26
        Me.CustomBJ27.TabStop = False
        Me.CustomBJ27.Tag = "0"
        '
        'CustomBJ28
        '
        Me.CustomBJ28.AccessibleDescription = "28"
        Me.CustomBJ28.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ28.Location = New System.Drawing.Point(84, 206)
        Me.CustomBJ28.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ28.Name = "CustomBJ28"
        Me.CustomBJ28.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ28.TabIndex = 27
        Me.CustomBJ28.TabStop = False
        Me.CustomBJ28.Tag = "0"
        '
        'CustomBJ29
        '
        Me.CustomBJ29.AccessibleDescription = "29"
        Me.CustomBJ29.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ29.Location = New System.Drawing.Point(123, 206)
        Me.CustomBJ29.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ29.Name = "CustomBJ29"
        Me.CustomBJ29.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ29.TabIndex = 28
        Me.CustomBJ29.TabStop = False
        Me.CustomBJ29.Tag = "0"
        '
        'CustomBJ30
        '
        Me.CustomBJ30.AccessibleDescription = "30"
        Me.CustomBJ30.BackColor = System.Drawing.Color.Transparent
        Me.CustomBJ30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CustomBJ30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomBJ30.Location = New System.Drawing.Point(162, 206)
        Me.CustomBJ30.Margin = New System.Windows.Forms.Padding(3, 9, 0, 3)
        Me.CustomBJ30.Name = "CustomBJ30"
        Me.CustomBJ30.Size = New System.Drawing.Size(36, 27)
        Me.CustomBJ30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CustomBJ30.TabIndex = 29
        Me.CustomBJ30.TabStop = False
        Me.CustomBJ30.Tag = "0"
        '
        'FlowLayoutPanel42
        '
        Me.FlowLayoutPanel42.Controls.Add(Me.Label57)
        Me.FlowLayoutPanel42.Controls.Add(Me.FlowLayoutPanel43)
        Me.FlowLayoutPanel42.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel42.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel42.Name = "FlowLayoutPanel42"
        Me.FlowLayoutPanel42.Size = New System.Drawing.Size(303, 20)
        Me.FlowLayoutPanel42.TabIndex = 30
        Me.FlowLayoutPanel42.WrapContents = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(2, 2)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 17)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "开局标记棋子功能设置"
        '
        'FlowLayoutPanel43
        '
        Me.FlowLayoutPanel43.Controls.Add(Me.Label58)
        Me.FlowLayoutPanel43.Location = New System.Drawing.Point(130, 0)
        Me.FlowLayoutPanel43.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel43.Name = "FlowLayoutPanel43"
        Me.FlowLayoutPanel43.Size = New System.Drawing.Size(223, 20)
        Me.FlowLayoutPanel43.TabIndex = 1
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(0, 11)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(271, 1)
        Me.Label58.TabIndex = 24
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.Label30)
        Me.Panel15.Controls.Add(Me.FlowLayoutPanel5)
        Me.Panel15.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel15.Location = New System.Drawing.Point(3, 579)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(302, 59)
        Me.Panel15.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(11, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 17)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Ver 2.1.108.34"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.Label28)
        Me.FlowLayoutPanel5.Controls.Add(Me.FlowLayoutPanel45)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(303, 20)
        Me.FlowLayoutPanel5.TabIndex = 30
        Me.FlowLayoutPanel5.WrapContents = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(92, 17)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "支持的游戏版本"
        '
        'FlowLayoutPanel45
        '
        Me.FlowLayoutPanel45.Controls.Add(Me.Label29)
        Me.FlowLayoutPanel45.Location = New System.Drawing.Point(94, 0)
        Me.FlowLayoutPanel45.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel45.Name = "FlowLayoutPanel45"
        Me.FlowLayoutPanel45.Size = New System.Drawing.Size(223, 20)
        Me.FlowLayoutPanel45.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(0, 11)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0, 11, 0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(271, 1)
        Me.Label29.TabIndex = 24
        '
        '选择复盘保存路径
        '
        Me.选择复盘保存路径.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.选择复盘保存路径.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.选择复盘保存路径.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.选择复盘保存路径.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.选择复盘保存路径.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.选择复盘保存路径.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.选择复盘保存路径.Location = New System.Drawing.Point(0, 133)
    End Sub

End Class
