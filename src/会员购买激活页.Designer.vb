<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 会员购买激活页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(会员购买激活页))
        Me.BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.激活码 = New System.Windows.Forms.TextBox()
        Me.二维码 = New System.Windows.Forms.PictureBox()
        Me.微信 = New System.Windows.Forms.PictureBox()
        Me.激活 = New System.Windows.Forms.Button()
        Me.QQ = New System.Windows.Forms.PictureBox()
        Me.SEBAR = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.机器码 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RACT = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.微信二维码 = New System.Windows.Forms.PictureBox()
        Me.QQ二维码 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelVer = New System.Windows.Forms.Label()
        Me.BGM.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.二维码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.微信, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.微信二维码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QQ二维码, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.White
        Me.BGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGM.Controls.Add(Me.Label22)
        Me.BGM.Controls.Add(Me.Button5)
        Me.BGM.Controls.Add(Me.Panel2)
        Me.BGM.Controls.Add(Me.Panel1)
        Me.BGM.Controls.Add(Me.Label10)
        Me.BGM.Controls.Add(Me.Label9)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(385, 297)
        Me.BGM.TabIndex = 17
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(3, 5)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(347, 24)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "开通会员"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Firebrick
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Tomato
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(356, 5)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 5, 0, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 24)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "×"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 52)
        Me.Panel2.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(115, 29)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "激活后永久使用！(包含更新版本)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(332, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "扫描下方二维码添加好友，将机器码提供给客服获取激活码。"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "限时优惠:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(66, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 19)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "¥10元"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelVer)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel1.Controls.Add(Me.二维码)
        Me.Panel1.Controls.Add(Me.微信)
        Me.Panel1.Controls.Add(Me.激活)
        Me.Panel1.Controls.Add(Me.QQ)
        Me.Panel1.Controls.Add(Me.SEBAR)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(3, 90)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 164)
        Me.Panel1.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Location = New System.Drawing.Point(138, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 157)
        Me.Label6.TabIndex = 32
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel2.Controls.Add(Me.激活码)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(160, 70)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(199, 30)
        Me.FlowLayoutPanel2.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 5)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "激活码："
        '
        '激活码
        '
        Me.激活码.BackColor = System.Drawing.Color.White
        Me.激活码.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.激活码.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.激活码.Location = New System.Drawing.Point(56, 5)
        Me.激活码.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.激活码.Name = "激活码"
        Me.激活码.Size = New System.Drawing.Size(137, 16)
        Me.激活码.TabIndex = 19
        Me.激活码.Text = "Null"
        '
        '二维码
        '
        Me.二维码.Location = New System.Drawing.Point(6, 5)
        Me.二维码.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
        Me.二维码.Name = "二维码"
        Me.二维码.Size = New System.Drawing.Size(120, 120)
        Me.二维码.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.二维码.TabIndex = 24
        Me.二维码.TabStop = False
        '
        '微信
        '
        Me.微信.BackColor = System.Drawing.Color.Transparent
        Me.微信.Cursor = System.Windows.Forms.Cursors.Hand
        Me.微信.Image = CType(resources.GetObject("微信.Image"), System.Drawing.Image)
        Me.微信.Location = New System.Drawing.Point(26, 126)
        Me.微信.Name = "微信"
        Me.微信.Size = New System.Drawing.Size(30, 30)
        Me.微信.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.微信.TabIndex = 25
        Me.微信.TabStop = False
        '
        '激活
        '
        Me.激活.BackColor = System.Drawing.Color.DodgerBlue
        Me.激活.FlatAppearance.BorderSize = 0
        Me.激活.FlatAppearance.MouseDownBackColor = System.Drawing.Color.PaleTurquoise
        Me.激活.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
        Me.激活.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.激活.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.激活.ForeColor = System.Drawing.Color.White
        Me.激活.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.激活.ImageIndex = 0
        Me.激活.Location = New System.Drawing.Point(160, 124)
        Me.激活.Name = "激活"
        Me.激活.Size = New System.Drawing.Size(199, 35)
        Me.激活.TabIndex = 22
        Me.激活.TabStop = False
        Me.激活.Tag = "SAMPLETAG"
        Me.激活.Text = "激活"
        Me.激活.UseVisualStyleBackColor = False
        '
        'QQ
        '
        Me.QQ.BackColor = System.Drawing.Color.Transparent
        Me.QQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QQ.Image = CType(resources.GetObject("QQ.Image"), System.Drawing.Image)
        Me.QQ.Location = New System.Drawing.Point(74, 126)
        Me.QQ.Name = "QQ"
        Me.QQ.Size = New System.Drawing.Size(30, 30)
        Me.QQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.QQ.TabIndex = 19
        Me.QQ.TabStop = False
        '
        'SEBAR
        '
        Me.SEBAR.BackColor = System.Drawing.Color.ForestGreen
        Me.SEBAR.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SEBAR.ForeColor = System.Drawing.Color.Maroon
        Me.SEBAR.Location = New System.Drawing.Point(9, 157)
        Me.SEBAR.Margin = New System.Windows.Forms.Padding(0)
        Me.SEBAR.Name = "SEBAR"
        Me.SEBAR.Size = New System.Drawing.Size(44, 6)
        Me.SEBAR.TabIndex = 29
        Me.SEBAR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel1.Controls.Add(Me.机器码)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(160, 33)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(199, 30)
        Me.FlowLayoutPanel1.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 17)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "机器码："
        '
        '机器码
        '
        Me.机器码.BackColor = System.Drawing.Color.White
        Me.机器码.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.机器码.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.机器码.Location = New System.Drawing.Point(56, 5)
        Me.机器码.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.机器码.Name = "机器码"
        Me.机器码.ReadOnly = True
        Me.机器码.Size = New System.Drawing.Size(137, 16)
        Me.机器码.TabIndex = 18
        Me.机器码.Text = "Nullstring"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(3, 257)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(376, 2)
        Me.Label10.TabIndex = 34
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 259)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(284, 34)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "如无法正常激活，请下载使用最新版本或联系客服。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本程序不修改，不注入官方程序，请放心使用。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(477, 235)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 17)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "原价:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(495, 313)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 19)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "¥20元"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(726, 282)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(71, 17)
        Me.LinkLabel2.TabIndex = 18
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "100200300"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(685, 264)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        '
        '微信二维码
        '
        Me.微信二维码.Image = CType(resources.GetObject("微信二维码.Image"), System.Drawing.Image)
        Me.微信二维码.Location = New System.Drawing.Point(632, 83)
        Me.微信二维码.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
        Me.微信二维码.Name = "微信二维码"
        Me.微信二维码.Size = New System.Drawing.Size(120, 120)
        Me.微信二维码.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.微信二维码.TabIndex = 27
        Me.微信二维码.TabStop = False
        '
        'QQ二维码
        '
        Me.QQ二维码.Image = CType(resources.GetObject("QQ二维码.Image"), System.Drawing.Image)
        Me.QQ二维码.Location = New System.Drawing.Point(767, 83)
        Me.QQ二维码.Margin = New System.Windows.Forms.Padding(12, 3, 3, 3)
        Me.QQ二维码.Name = "QQ二维码"
        Me.QQ二维码.Size = New System.Drawing.Size(120, 120)
        Me.QQ二维码.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.QQ二维码.TabIndex = 28
        Me.QQ二维码.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(684, 302)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "联系方式："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelVer
        '
        Me.LabelVer.AutoSize = True
        Me.LabelVer.Location = New System.Drawing.Point(160, 10)
        Me.LabelVer.Name = "LabelVer"
        Me.LabelVer.Size = New System.Drawing.Size(56, 17)
        Me.LabelVer.TabIndex = 33
        Me.LabelVer.Text = "版本号："
        '
        '会员购买激活页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 922)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.QQ二维码)
        Me.Controls.Add(Me.微信二维码)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "会员购买激活页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "开通会员"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.BGM.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.二维码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.微信, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.微信二维码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QQ二维码, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BGM As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents 激活码 As System.Windows.Forms.TextBox
    Friend WithEvents 机器码 As System.Windows.Forms.TextBox
    Friend WithEvents 激活 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 二维码 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RACT As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents QQ As System.Windows.Forms.PictureBox
    Friend WithEvents SEBAR As System.Windows.Forms.Label
    Friend WithEvents 微信 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents 微信二维码 As System.Windows.Forms.PictureBox
    Friend WithEvents QQ二维码 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As Label
    Friend WithEvents LabelVer As Label
End Class
