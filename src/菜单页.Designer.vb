<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 菜单页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(菜单页))
        Me.BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.标题 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LOGO = New System.Windows.Forms.PictureBox()
        Me.会员BGM = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.用户级别图标 = New System.Windows.Forms.PictureBox()
        Me.用户级别 = New System.Windows.Forms.Label()
        Me.打开设置 = New System.Windows.Forms.Button()
        Me.个性装扮 = New System.Windows.Forms.Button()
        Me.布局编辑 = New System.Windows.Forms.Button()
        Me.复盘管理 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.升级 = New System.Windows.Forms.Button()
        Me.反馈 = New System.Windows.Forms.Button()
        Me.退出 = New System.Windows.Forms.Button()
        Me.BUTTON = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.BGM.SuspendLayout()
        Me.标题.SuspendLayout()
        CType(Me.LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.会员BGM.SuspendLayout()
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGM.Controls.Add(Me.标题)
        Me.BGM.Controls.Add(Me.会员BGM)
        Me.BGM.Controls.Add(Me.打开设置)
        Me.BGM.Controls.Add(Me.个性装扮)
        Me.BGM.Controls.Add(Me.布局编辑)
        Me.BGM.Controls.Add(Me.复盘管理)
        Me.BGM.Controls.Add(Me.反馈)
        Me.BGM.Controls.Add(Me.退出)
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Margin = New System.Windows.Forms.Padding(0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(166, 739)
        Me.BGM.TabIndex = 0
        '
        '标题
        '
        Me.标题.BackColor = System.Drawing.Color.DodgerBlue
        Me.标题.Controls.Add(Me.Label1)
        Me.标题.Controls.Add(Me.LOGO)
        Me.标题.Location = New System.Drawing.Point(0, 0)
        Me.标题.Margin = New System.Windows.Forms.Padding(0)
        Me.标题.Name = "标题"
        Me.标题.Size = New System.Drawing.Size(150, 36)
        Me.标题.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(42, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "四国军棋记棋器"
        '
        'LOGO
        '
        Me.LOGO.BackColor = System.Drawing.Color.Transparent
        Me.LOGO.Location = New System.Drawing.Point(6, 3)
        Me.LOGO.Name = "LOGO"
        Me.LOGO.Size = New System.Drawing.Size(30, 30)
        Me.LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LOGO.TabIndex = 12
        Me.LOGO.TabStop = False
        '
        '会员BGM
        '
        Me.会员BGM.BackColor = System.Drawing.Color.White
        Me.会员BGM.Controls.Add(Me.Label2)
        Me.会员BGM.Controls.Add(Me.用户级别图标)
        Me.会员BGM.Controls.Add(Me.用户级别)
        Me.会员BGM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.会员BGM.Location = New System.Drawing.Point(0, 36)
        Me.会员BGM.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.会员BGM.Name = "会员BGM"
        Me.会员BGM.Size = New System.Drawing.Size(150, 34)
        Me.会员BGM.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Location = New System.Drawing.Point(122, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 12)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = ">"
        '
        '用户级别图标
        '
        Me.用户级别图标.Location = New System.Drawing.Point(7, 5)
        Me.用户级别图标.Name = "用户级别图标"
        Me.用户级别图标.Size = New System.Drawing.Size(25, 25)
        Me.用户级别图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.用户级别图标.TabIndex = 130
        Me.用户级别图标.TabStop = False
        '
        '用户级别
        '
        Me.用户级别.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.用户级别.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.用户级别.Location = New System.Drawing.Point(43, 9)
        Me.用户级别.Margin = New System.Windows.Forms.Padding(0, 11, 3, 0)
        Me.用户级别.Name = "用户级别"
        Me.用户级别.Size = New System.Drawing.Size(57, 17)
        Me.用户级别.TabIndex = 129
        Me.用户级别.Text = "普通用户"
        Me.用户级别.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '打开设置
        '
        Me.打开设置.BackColor = System.Drawing.Color.White
        Me.打开设置.FlatAppearance.BorderSize = 0
        Me.打开设置.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.打开设置.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.打开设置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.打开设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打开设置.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.打开设置.Image = CType(resources.GetObject("打开设置.Image"), System.Drawing.Image)
        Me.打开设置.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.打开设置.Location = New System.Drawing.Point(0, 71)
        Me.打开设置.Margin = New System.Windows.Forms.Padding(0)
        Me.打开设置.Name = "打开设置"
        Me.打开设置.Size = New System.Drawing.Size(75, 65)
        Me.打开设置.TabIndex = 8
        Me.打开设置.Text = "系统设置"
        Me.打开设置.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.打开设置.UseVisualStyleBackColor = False
        '
        '个性装扮
        '
        Me.个性装扮.BackColor = System.Drawing.Color.White
        Me.个性装扮.FlatAppearance.BorderSize = 0
        Me.个性装扮.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.个性装扮.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.个性装扮.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.个性装扮.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.个性装扮.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.个性装扮.Image = CType(resources.GetObject("个性装扮.Image"), System.Drawing.Image)
        Me.个性装扮.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.个性装扮.Location = New System.Drawing.Point(75, 71)
        Me.个性装扮.Margin = New System.Windows.Forms.Padding(0)
        Me.个性装扮.Name = "个性装扮"
        Me.个性装扮.Size = New System.Drawing.Size(75, 65)
        Me.个性装扮.TabIndex = 12
        Me.个性装扮.Text = "个性装扮"
        Me.个性装扮.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.个性装扮.UseVisualStyleBackColor = False
        '
        '布局编辑
        '
        Me.布局编辑.BackColor = System.Drawing.Color.White
        Me.布局编辑.FlatAppearance.BorderSize = 0
        Me.布局编辑.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.布局编辑.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.布局编辑.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.布局编辑.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.布局编辑.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.布局编辑.Image = CType(resources.GetObject("布局编辑.Image"), System.Drawing.Image)
        Me.布局编辑.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.布局编辑.Location = New System.Drawing.Point(0, 136)
        Me.布局编辑.Margin = New System.Windows.Forms.Padding(0)
        Me.布局编辑.Name = "布局编辑"
        Me.布局编辑.Size = New System.Drawing.Size(75, 65)
        Me.布局编辑.TabIndex = 9
        Me.布局编辑.Text = "布局编辑"
        Me.布局编辑.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.布局编辑.UseVisualStyleBackColor = False
        '
        '复盘管理
        '
        Me.复盘管理.BackColor = System.Drawing.Color.White
        Me.复盘管理.FlatAppearance.BorderSize = 0
        Me.复盘管理.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.复盘管理.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.复盘管理.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.复盘管理.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.复盘管理.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.复盘管理.Image = CType(resources.GetObject("复盘管理.Image"), System.Drawing.Image)
        Me.复盘管理.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.复盘管理.Location = New System.Drawing.Point(75, 136)
        Me.复盘管理.Margin = New System.Windows.Forms.Padding(0)
        Me.复盘管理.Name = "复盘管理"
        Me.复盘管理.Size = New System.Drawing.Size(75, 65)
        Me.复盘管理.TabIndex = 14
        Me.复盘管理.Text = "复盘管理"
        Me.复盘管理.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.复盘管理.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(618, 236)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 65)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "-"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        '升级
        '
        Me.升级.BackColor = System.Drawing.Color.White
        Me.升级.FlatAppearance.BorderSize = 0
        Me.升级.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.升级.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.升级.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.升级.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.升级.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.升级.Image = CType(resources.GetObject("升级.Image"), System.Drawing.Image)
        Me.升级.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.升级.Location = New System.Drawing.Point(668, 344)
        Me.升级.Margin = New System.Windows.Forms.Padding(0)
        Me.升级.Name = "升级"
        Me.升级.Size = New System.Drawing.Size(150, 65)
        Me.升级.TabIndex = 10
        Me.升级.Text = "升级"
        Me.升级.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.升级.UseVisualStyleBackColor = False
        '
        '反馈
        '
        Me.反馈.BackColor = System.Drawing.Color.White
        Me.反馈.FlatAppearance.BorderSize = 0
        Me.反馈.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.反馈.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.反馈.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.反馈.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.反馈.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.反馈.Image = CType(resources.GetObject("反馈.Image"), System.Drawing.Image)
        Me.反馈.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.反馈.Location = New System.Drawing.Point(0, 202)
        Me.反馈.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.反馈.Name = "反馈"
        Me.反馈.Size = New System.Drawing.Size(75, 35)
        Me.反馈.TabIndex = 11
        Me.反馈.Text = "反馈"
        Me.反馈.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.反馈.UseVisualStyleBackColor = False
        '
        '退出
        '
        Me.退出.BackColor = System.Drawing.Color.White
        Me.退出.FlatAppearance.BorderSize = 0
        Me.退出.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.退出.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.退出.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.退出.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.退出.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.退出.Image = CType(resources.GetObject("退出.Image"), System.Drawing.Image)
        Me.退出.Location = New System.Drawing.Point(75, 202)
        Me.退出.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.退出.Name = "退出"
        Me.退出.Size = New System.Drawing.Size(75, 35)
        Me.退出.TabIndex = 12
        Me.退出.Text = "退出"
        Me.退出.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.退出.UseVisualStyleBackColor = False
        '
        'BUTTON
        '
        Me.BUTTON.BackColor = System.Drawing.Color.White
        Me.BUTTON.FlatAppearance.BorderSize = 0
        Me.BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BUTTON.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BUTTON.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BUTTON.Location = New System.Drawing.Point(322, 139)
        Me.BUTTON.Margin = New System.Windows.Forms.Padding(0)
        Me.BUTTON.Name = "BUTTON"
        Me.BUTTON.Size = New System.Drawing.Size(150, 65)
        Me.BUTTON.TabIndex = 13
        Me.BUTTON.Text = "Button2"
        Me.BUTTON.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BUTTON.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(718, 659)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 35)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "11111"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(322, 288)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 65)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Button2"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(322, 223)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 65)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "Button2"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(322, 548)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 65)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Button2"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(322, 483)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 65)
        Me.Button6.TabIndex = 17
        Me.Button6.Text = "Button2"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(322, 418)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 65)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Button2"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.Location = New System.Drawing.Point(322, 353)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 65)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "Button2"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        '菜单页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ClientSize = New System.Drawing.Size(963, 840)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.升级)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.BUTTON)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "菜单页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "托盘菜单页"
        Me.TopMost = True
        Me.BGM.ResumeLayout(False)
        Me.标题.ResumeLayout(False)
        Me.标题.PerformLayout()
        CType(Me.LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.会员BGM.ResumeLayout(False)
        Me.会员BGM.PerformLayout()
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BGM As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents 打开设置 As System.Windows.Forms.Button
    Friend WithEvents 布局编辑 As System.Windows.Forms.Button
    Friend WithEvents 升级 As System.Windows.Forms.Button
    Friend WithEvents 反馈 As System.Windows.Forms.Button
    Friend WithEvents 退出 As System.Windows.Forms.Button
    Friend WithEvents 标题 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LOGO As System.Windows.Forms.PictureBox
    Friend WithEvents 个性装扮 As System.Windows.Forms.Button
    Friend WithEvents BUTTON As System.Windows.Forms.Button
    Friend WithEvents 会员BGM As System.Windows.Forms.Panel
    Friend WithEvents 复盘管理 As System.Windows.Forms.Button
    Friend WithEvents 用户级别图标 As System.Windows.Forms.PictureBox
    Friend WithEvents 用户级别 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
