<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 主页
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
        Me.BGM = New System.Windows.Forms.Panel()
        Me.扩展面板 = New System.Windows.Forms.Panel()
        Me.导航BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.T导航BGM = New System.Windows.Forms.FlowLayoutPanel()
        Me.暗记面板 = New System.Windows.Forms.FlowLayoutPanel()
        Me.明记面板 = New System.Windows.Forms.FlowLayoutPanel()
        Me.提示框 = New System.Windows.Forms.FlowLayoutPanel()
        Me.重记 = New System.Windows.Forms.Button()
        Me.颜色 = New System.Windows.Forms.Button()
        Me.标记 = New System.Windows.Forms.Button()
        Me.开关 = New System.Windows.Forms.Button()
        Me.更多 = New System.Windows.Forms.Button()
        Me.T重记 = New System.Windows.Forms.Button()
        Me.T颜色 = New System.Windows.Forms.Button()
        Me.T标记 = New System.Windows.Forms.Button()
        Me.T开关 = New System.Windows.Forms.Button()
        Me.T更多 = New System.Windows.Forms.Button()
        Me.设置M = New System.Windows.Forms.Button()
        Me.焦点 = New System.Windows.Forms.Button()
        Me.定义数组 = New System.Windows.Forms.Button()
        Me.加载配置 = New System.Windows.Forms.Button()
        Me.注册热键 = New System.Windows.Forms.Button()
        Me.加载图片 = New System.Windows.Forms.Button()
        Me.面板形状调整BUTUON = New System.Windows.Forms.Button()
        Me.创建快捷方式 = New System.Windows.Forms.Button()
        Me.获取QQ游戏目录 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子1 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子2 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子3 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子4 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子5 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子6 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子7 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子8 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子9 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子10 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子11 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子12 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子13 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子14 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子15 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子16 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子17 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子18 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子19 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子20 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子21 = New System.Windows.Forms.PictureBox()
        Me.扩展棋子22 = New System.Windows.Forms.PictureBox()
        Me.自动换色截图 = New System.Windows.Forms.PictureBox()
        Me.提示内容 = New System.Windows.Forms.Label()
        Me.版本日期 = New System.Windows.Forms.Label()
        Me.首次运行 = New System.Windows.Forms.CheckBox()
        Me.调试模式 = New System.Windows.Forms.CheckBox()
        Me.红色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.绿色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.蓝色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.紫色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示隐藏ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.颜色选择 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.托盘菜单 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.托盘 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.自动跟踪 = New System.Windows.Forms.Timer(Me.components)
        Me.自动换色免费 = New System.Windows.Forms.Timer(Me.components)
        Me.提示倒计时 = New System.Windows.Forms.Timer(Me.components)
        Me.关闭游戏重记 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer启动参数 = New System.Windows.Forms.Timer(Me.components)
        Me.释放内存 = New System.Windows.Forms.Timer(Me.components)
        Me.导航BGM.SuspendLayout()
        Me.T导航BGM.SuspendLayout()
        Me.暗记面板.SuspendLayout()
        Me.明记面板.SuspendLayout()
        Me.扩展面板.SuspendLayout()
        Me.提示框.SuspendLayout()
        Me.颜色选择.SuspendLayout()
        Me.托盘菜单.SuspendLayout()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.Color.Transparent
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(388, 47)
        Me.BGM.TabIndex = 0
        '
        '导航BGM
        '
        Me.导航BGM.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.导航BGM.Controls.Add(Me.重记)
        Me.导航BGM.Controls.Add(Me.颜色)
        Me.导航BGM.Controls.Add(Me.标记)
        Me.导航BGM.Controls.Add(Me.开关)
        Me.导航BGM.Controls.Add(Me.更多)
        Me.导航BGM.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.导航BGM.Location = New System.Drawing.Point(0, 2)
        Me.导航BGM.Name = "导航BGM"
        Me.导航BGM.Size = New System.Drawing.Size(235, 45)
        Me.导航BGM.TabIndex = 2
        '
        '重记
        '
        Me.重记.BackColor = System.Drawing.Color.Transparent
        Me.重记.Cursor = System.Windows.Forms.Cursors.Default
        Me.重记.FlatAppearance.BorderSize = 0
        Me.重记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.重记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.重记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.重记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.重记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.重记.ForeColor = System.Drawing.Color.White
        Me.重记.Location = New System.Drawing.Point(5, 0)
        Me.重记.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.重记.Name = "重记"
        Me.重记.Size = New System.Drawing.Size(45, 45)
        Me.重记.TabIndex = 99
        Me.重记.TabStop = False
        Me.重记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.重记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.重记.UseVisualStyleBackColor = False
        '
        '颜色
        '
        Me.颜色.BackColor = System.Drawing.Color.Transparent
        Me.颜色.Cursor = System.Windows.Forms.Cursors.Default
        Me.颜色.FlatAppearance.BorderSize = 0
        Me.颜色.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.颜色.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.颜色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.颜色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.颜色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.颜色.ForeColor = System.Drawing.Color.White
        Me.颜色.Location = New System.Drawing.Point(50, 0)
        Me.颜色.Margin = New System.Windows.Forms.Padding(0)
        Me.颜色.Name = "颜色"
        Me.颜色.Size = New System.Drawing.Size(45, 45)
        Me.颜色.TabIndex = 99
        Me.颜色.TabStop = False
        Me.颜色.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.颜色.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.颜色.UseVisualStyleBackColor = False
        '
        '标记
        '
        Me.标记.BackColor = System.Drawing.Color.Transparent
        Me.标记.Cursor = System.Windows.Forms.Cursors.Default
        Me.标记.FlatAppearance.BorderSize = 0
        Me.标记.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.标记.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.标记.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.标记.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.标记.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标记.ForeColor = System.Drawing.Color.White
        Me.标记.Location = New System.Drawing.Point(95, 0)
        Me.标记.Margin = New System.Windows.Forms.Padding(0)
        Me.标记.Name = "标记"
        Me.标记.Size = New System.Drawing.Size(45, 45)
        Me.标记.TabIndex = 99
        Me.标记.TabStop = False
        Me.标记.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.标记.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.标记.UseVisualStyleBackColor = False
        '
        '开关
        '
        Me.开关.BackColor = System.Drawing.Color.Transparent
        Me.开关.Cursor = System.Windows.Forms.Cursors.Default
        Me.开关.FlatAppearance.BorderSize = 0
        Me.开关.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.开关.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.开关.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.开关.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.开关.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.开关.ForeColor = System.Drawing.Color.White
        Me.开关.Location = New System.Drawing.Point(140, 0)
        Me.开关.Margin = New System.Windows.Forms.Padding(0)
        Me.开关.Name = "开关"
        Me.开关.Size = New System.Drawing.Size(45, 45)
        Me.开关.TabIndex = 99
        Me.开关.TabStop = False
        Me.开关.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.开关.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.开关.UseVisualStyleBackColor = False
        '
        '更多
        '
        Me.更多.BackColor = System.Drawing.Color.Transparent
        Me.更多.Cursor = System.Windows.Forms.Cursors.Default
        Me.更多.FlatAppearance.BorderSize = 0
        Me.更多.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.更多.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.更多.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.更多.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.更多.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.更多.ForeColor = System.Drawing.Color.White
        Me.更多.Location = New System.Drawing.Point(185, 0)
        Me.更多.Margin = New System.Windows.Forms.Padding(0)
        Me.更多.Name = "更多"
        Me.更多.Size = New System.Drawing.Size(45, 45)
        Me.更多.TabIndex = 99
        Me.更多.TabStop = False
        Me.更多.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.更多.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.更多.UseVisualStyleBackColor = False
        '
        'T导航BGM
        '
        Me.T导航BGM.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.T导航BGM.Controls.Add(Me.T重记)
        Me.T导航BGM.Controls.Add(Me.T颜色)
        Me.T导航BGM.Controls.Add(Me.T标记)
        Me.T导航BGM.Controls.Add(Me.T开关)
        Me.T导航BGM.Controls.Add(Me.T更多)
        Me.T导航BGM.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.T导航BGM.Location = New System.Drawing.Point(0, 2)
        Me.T导航BGM.Name = "T导航BGM"
        Me.T导航BGM.Size = New System.Drawing.Size(235, 45)
        Me.T导航BGM.TabIndex = 2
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
        Me.T开关.Text = "收起"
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
        Me.T更多.UseVisualStyleBackColor = False
        '
        '暗记面板
        '
        Me.暗记面板.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.暗记面板.Controls.Add(Me.PictureBox1)
        Me.暗记面板.Controls.Add(Me.PictureBox2)
        Me.暗记面板.Controls.Add(Me.PictureBox3)
        Me.暗记面板.Controls.Add(Me.PictureBox4)
        Me.暗记面板.Controls.Add(Me.PictureBox5)
        Me.暗记面板.Controls.Add(Me.PictureBox6)
        Me.暗记面板.Controls.Add(Me.PictureBox7)
        Me.暗记面板.Controls.Add(Me.PictureBox8)
        Me.暗记面板.Controls.Add(Me.PictureBox25)
        Me.暗记面板.Controls.Add(Me.PictureBox26)
        Me.暗记面板.Controls.Add(Me.PictureBox27)
        Me.暗记面板.Controls.Add(Me.PictureBox28)
        Me.暗记面板.Controls.Add(Me.PictureBox29)
        Me.暗记面板.Controls.Add(Me.PictureBox30)
        Me.暗记面板.Controls.Add(Me.PictureBox31)
        Me.暗记面板.Controls.Add(Me.PictureBox32)
        Me.暗记面板.Controls.Add(Me.PictureBox9)
        Me.暗记面板.Controls.Add(Me.PictureBox10)
        Me.暗记面板.Controls.Add(Me.PictureBox11)
        Me.暗记面板.Controls.Add(Me.PictureBox12)
        Me.暗记面板.Controls.Add(Me.PictureBox13)
        Me.暗记面板.Controls.Add(Me.PictureBox14)
        Me.暗记面板.Controls.Add(Me.PictureBox15)
        Me.暗记面板.Controls.Add(Me.PictureBox16)
        Me.暗记面板.Controls.Add(Me.PictureBox17)
        Me.暗记面板.Controls.Add(Me.PictureBox18)
        Me.暗记面板.Controls.Add(Me.PictureBox19)
        Me.暗记面板.Controls.Add(Me.PictureBox20)
        Me.暗记面板.Controls.Add(Me.PictureBox21)
        Me.暗记面板.Controls.Add(Me.PictureBox22)
        Me.暗记面板.Controls.Add(Me.PictureBox23)
        Me.暗记面板.Controls.Add(Me.PictureBox24)
        Me.暗记面板.Controls.Add(Me.PictureBox33)
        Me.暗记面板.Controls.Add(Me.PictureBox34)
        Me.暗记面板.Controls.Add(Me.PictureBox35)
        Me.暗记面板.Controls.Add(Me.PictureBox36)
        Me.暗记面板.Controls.Add(Me.PictureBox37)
        Me.暗记面板.Controls.Add(Me.PictureBox38)
        Me.暗记面板.Controls.Add(Me.PictureBox39)
        Me.暗记面板.Controls.Add(Me.PictureBox40)
        Me.暗记面板.Controls.Add(Me.PictureBox41)
        Me.暗记面板.Controls.Add(Me.PictureBox42)
        Me.暗记面板.Controls.Add(Me.PictureBox43)
        Me.暗记面板.Controls.Add(Me.PictureBox44)
        Me.暗记面板.Controls.Add(Me.PictureBox45)
        Me.暗记面板.Controls.Add(Me.PictureBox46)
        Me.暗记面板.Controls.Add(Me.PictureBox47)
        Me.暗记面板.Controls.Add(Me.PictureBox48)
        Me.暗记面板.Location = New System.Drawing.Point(5, 47)
        Me.暗记面板.Margin = New System.Windows.Forms.Padding(0)
        Me.暗记面板.Name = "暗记面板"
        Me.暗记面板.Size = New System.Drawing.Size(256, 192)
        Me.暗记面板.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 0
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox27.TabIndex = 0
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox28.TabIndex = 0
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 0
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 0
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox31.TabIndex = 0
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox32.TabIndex = 0
        Me.PictureBox32.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 0
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 0
        Me.PictureBox24.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox33.TabIndex = 0
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox34.TabIndex = 0
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox35.TabIndex = 0
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox36.TabIndex = 0
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox37.TabIndex = 0
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox38.TabIndex = 0
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox39.TabIndex = 0
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox40.TabIndex = 0
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox41.TabIndex = 0
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox42.TabIndex = 0
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox43.TabIndex = 0
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox44.TabIndex = 0
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox45.TabIndex = 0
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox46.TabIndex = 0
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox47.TabIndex = 0
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox48.TabIndex = 0
        Me.PictureBox48.TabStop = False
        '
        '明记面板
        '
        Me.明记面板.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.明记面板.Controls.Add(Me.PictureBox55)
        Me.明记面板.Controls.Add(Me.PictureBox56)
        Me.明记面板.Controls.Add(Me.PictureBox57)
        Me.明记面板.Controls.Add(Me.PictureBox58)
        Me.明记面板.Controls.Add(Me.PictureBox59)
        Me.明记面板.Controls.Add(Me.PictureBox60)
        Me.明记面板.Controls.Add(Me.PictureBox61)
        Me.明记面板.Controls.Add(Me.PictureBox62)
        Me.明记面板.Controls.Add(Me.PictureBox79)
        Me.明记面板.Controls.Add(Me.PictureBox80)
        Me.明记面板.Controls.Add(Me.PictureBox81)
        Me.明记面板.Controls.Add(Me.PictureBox82)
        Me.明记面板.Controls.Add(Me.PictureBox83)
        Me.明记面板.Controls.Add(Me.PictureBox84)
        Me.明记面板.Controls.Add(Me.PictureBox85)
        Me.明记面板.Controls.Add(Me.PictureBox86)
        Me.明记面板.Controls.Add(Me.PictureBox63)
        Me.明记面板.Controls.Add(Me.PictureBox64)
        Me.明记面板.Controls.Add(Me.PictureBox65)
        Me.明记面板.Controls.Add(Me.PictureBox66)
        Me.明记面板.Controls.Add(Me.PictureBox67)
        Me.明记面板.Controls.Add(Me.PictureBox68)
        Me.明记面板.Controls.Add(Me.PictureBox69)
        Me.明记面板.Controls.Add(Me.PictureBox70)
        Me.明记面板.Controls.Add(Me.PictureBox71)
        Me.明记面板.Controls.Add(Me.PictureBox72)
        Me.明记面板.Controls.Add(Me.PictureBox73)
        Me.明记面板.Controls.Add(Me.PictureBox74)
        Me.明记面板.Controls.Add(Me.PictureBox75)
        Me.明记面板.Controls.Add(Me.PictureBox76)
        Me.明记面板.Controls.Add(Me.PictureBox77)
        Me.明记面板.Controls.Add(Me.PictureBox78)
        Me.明记面板.Controls.Add(Me.PictureBox87)
        Me.明记面板.Controls.Add(Me.PictureBox88)
        Me.明记面板.Controls.Add(Me.PictureBox89)
        Me.明记面板.Controls.Add(Me.PictureBox90)
        Me.明记面板.Controls.Add(Me.PictureBox91)
        Me.明记面板.Controls.Add(Me.PictureBox92)
        Me.明记面板.Controls.Add(Me.PictureBox93)
        Me.明记面板.Controls.Add(Me.PictureBox94)
        Me.明记面板.Controls.Add(Me.PictureBox95)
        Me.明记面板.Controls.Add(Me.PictureBox96)
        Me.明记面板.Controls.Add(Me.PictureBox97)
        Me.明记面板.Controls.Add(Me.PictureBox98)
        Me.明记面板.Controls.Add(Me.PictureBox99)
        Me.明记面板.Controls.Add(Me.PictureBox100)
        Me.明记面板.Controls.Add(Me.PictureBox101)
        Me.明记面板.Controls.Add(Me.PictureBox102)
        Me.明记面板.Location = New System.Drawing.Point(5, 47)
        Me.明记面板.Margin = New System.Windows.Forms.Padding(0)
        Me.明记面板.Name = "明记面板"
        Me.明记面板.Size = New System.Drawing.Size(256, 192)
        Me.明记面板.TabIndex = 3
        Me.明记面板.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox55.TabIndex = 0
        Me.PictureBox55.TabStop = False
        Me.PictureBox55.Tag = "4000"
        '
        'PictureBox56
        '
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox56.TabIndex = 0
        Me.PictureBox56.TabStop = False
        Me.PictureBox56.Tag = "3901"
        '
        'PictureBox57
        '
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox57.TabIndex = 0
        Me.PictureBox57.TabStop = False
        Me.PictureBox57.Tag = "3832"
        '
        'PictureBox58
        '
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox58.TabIndex = 0
        Me.PictureBox58.TabStop = False
        Me.PictureBox58.Tag = "3733"
        '
        'PictureBox59
        '
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox59.TabIndex = 0
        Me.PictureBox59.TabStop = False
        Me.PictureBox59.Tag = "3634"
        '
        'PictureBox60
        '
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox60.TabIndex = 0
        Me.PictureBox60.TabStop = False
        Me.PictureBox60.Tag = "3535"
        '
        'PictureBox61
        '
        Me.PictureBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox61.TabIndex = 0
        Me.PictureBox61.TabStop = False
        Me.PictureBox61.Tag = "3436"
        '
        'PictureBox62
        '
        Me.PictureBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox62.TabIndex = 0
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Tag = "3337"
        '
        'PictureBox79
        '
        Me.PictureBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox79.TabIndex = 0
        Me.PictureBox79.TabStop = False
        Me.PictureBox79.Tag = "4000"
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox80.TabIndex = 0
        Me.PictureBox80.TabStop = False
        Me.PictureBox80.Tag = "3901"
        '
        'PictureBox81
        '
        Me.PictureBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox81.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox81.TabIndex = 0
        Me.PictureBox81.TabStop = False
        Me.PictureBox81.Tag = "3832"
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox82.TabIndex = 0
        Me.PictureBox82.TabStop = False
        Me.PictureBox82.Tag = "3733"
        '
        'PictureBox83
        '
        Me.PictureBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox83.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox83.TabIndex = 0
        Me.PictureBox83.TabStop = False
        Me.PictureBox83.Tag = "3634"
        '
        'PictureBox84
        '
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox84.TabIndex = 0
        Me.PictureBox84.TabStop = False
        Me.PictureBox84.Tag = "3535"
        '
        'PictureBox85
        '
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox85.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox85.TabIndex = 0
        Me.PictureBox85.TabStop = False
        Me.PictureBox85.Tag = "3436"
        '
        'PictureBox86
        '
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox86.TabIndex = 0
        Me.PictureBox86.TabStop = False
        Me.PictureBox86.Tag = "3337"
        '
        'PictureBox63
        '
        Me.PictureBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox63.TabIndex = 0
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Tag = "4000"
        '
        'PictureBox64
        '
        Me.PictureBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox64.TabIndex = 0
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Tag = "3901"
        '
        'PictureBox65
        '
        Me.PictureBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox65.TabIndex = 0
        Me.PictureBox65.TabStop = False
        Me.PictureBox65.Tag = "3832"
        '
        'PictureBox66
        '
        Me.PictureBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox66.TabIndex = 0
        Me.PictureBox66.TabStop = False
        Me.PictureBox66.Tag = "3733"
        '
        'PictureBox67
        '
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox67.TabIndex = 0
        Me.PictureBox67.TabStop = False
        Me.PictureBox67.Tag = "3634"
        '
        'PictureBox68
        '
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox68.TabIndex = 0
        Me.PictureBox68.TabStop = False
        Me.PictureBox68.Tag = "3535"
        '
        'PictureBox69
        '
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox69.TabIndex = 0
        Me.PictureBox69.TabStop = False
        Me.PictureBox69.Tag = "3436"
        '
        'PictureBox70
        '
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox70.TabIndex = 0
        Me.PictureBox70.TabStop = False
        Me.PictureBox70.Tag = "3337"
        '
        'PictureBox71
        '
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox71.TabIndex = 0
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Tag = "3238"
        '
        'PictureBox72
        '
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox72.TabIndex = 0
        Me.PictureBox72.TabStop = False
        Me.PictureBox72.Tag = "0139"
        '
        'PictureBox73
        '
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox73.TabIndex = 0
        Me.PictureBox73.TabStop = False
        Me.PictureBox73.Tag = "0040"
        '
        'PictureBox74
        '
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox74.TabIndex = 0
        Me.PictureBox74.TabStop = False
        Me.PictureBox74.Tag = "4000"
        '
        'PictureBox75
        '
        Me.PictureBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox75.TabIndex = 0
        Me.PictureBox75.TabStop = False
        Me.PictureBox75.Tag = "3901"
        '
        'PictureBox76
        '
        Me.PictureBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox76.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox76.TabIndex = 0
        Me.PictureBox76.TabStop = False
        Me.PictureBox76.Tag = "3832"
        '
        'PictureBox77
        '
        Me.PictureBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox77.TabIndex = 0
        Me.PictureBox77.TabStop = False
        Me.PictureBox77.Tag = "3733"
        '
        'PictureBox78
        '
        Me.PictureBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox78.TabIndex = 0
        Me.PictureBox78.TabStop = False
        Me.PictureBox78.Tag = "3634"
        '
        'PictureBox87
        '
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox87.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox87.TabIndex = 0
        Me.PictureBox87.TabStop = False
        Me.PictureBox87.Tag = "4000"
        '
        'PictureBox88
        '
        Me.PictureBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox88.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox88.TabIndex = 0
        Me.PictureBox88.TabStop = False
        Me.PictureBox88.Tag = "3901"
        '
        'PictureBox89
        '
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox89.TabIndex = 0
        Me.PictureBox89.TabStop = False
        Me.PictureBox89.Tag = "3832"
        '
        'PictureBox90
        '
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox90.TabIndex = 0
        Me.PictureBox90.TabStop = False
        Me.PictureBox90.Tag = "3733"
        '
        'PictureBox91
        '
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox91.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox91.TabIndex = 0
        Me.PictureBox91.TabStop = False
        Me.PictureBox91.Tag = "3634"
        '
        'PictureBox92
        '
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox92.TabIndex = 0
        Me.PictureBox92.TabStop = False
        Me.PictureBox92.Tag = "3535"
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox93.TabIndex = 0
        Me.PictureBox93.TabStop = False
        Me.PictureBox93.Tag = "3436"
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox94.TabIndex = 0
        Me.PictureBox94.TabStop = False
        Me.PictureBox94.Tag = "3337"
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox95.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox95.TabIndex = 0
        Me.PictureBox95.TabStop = False
        Me.PictureBox95.Tag = "3238"
        '
        'PictureBox96
        '
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox96.TabIndex = 0
        Me.PictureBox96.TabStop = False
        Me.PictureBox96.Tag = "0139"
        '
        'PictureBox97
        '
        Me.PictureBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox97.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox97.TabIndex = 0
        Me.PictureBox97.TabStop = False
        Me.PictureBox97.Tag = "0040"
        '
        'PictureBox98
        '
        Me.PictureBox98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox98.TabIndex = 0
        Me.PictureBox98.TabStop = False
        Me.PictureBox98.Tag = "4000"
        '
        'PictureBox99
        '
        Me.PictureBox99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox99.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox99.TabIndex = 0
        Me.PictureBox99.TabStop = False
        Me.PictureBox99.Tag = "3901"
        '
        'PictureBox100
        '
        Me.PictureBox100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox100.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox100.TabIndex = 0
        Me.PictureBox100.TabStop = False
        Me.PictureBox100.Tag = "3832"
        '
        'PictureBox101
        '
        Me.PictureBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox101.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox101.TabIndex = 0
        Me.PictureBox101.TabStop = False
        Me.PictureBox101.Tag = "3733"
        '
        'PictureBox102
        '
        Me.PictureBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox102.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox102.TabIndex = 0
        Me.PictureBox102.TabStop = False
        Me.PictureBox102.Tag = "3634"
        '
        '扩展面板
        '
        Me.扩展面板.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.扩展面板.Controls.Add(Me.扩展棋子1)
        Me.扩展面板.Controls.Add(Me.扩展棋子2)
        Me.扩展面板.Controls.Add(Me.扩展棋子3)
        Me.扩展面板.Controls.Add(Me.扩展棋子4)
        Me.扩展面板.Controls.Add(Me.扩展棋子5)
        Me.扩展面板.Controls.Add(Me.扩展棋子6)
        Me.扩展面板.Controls.Add(Me.扩展棋子7)
        Me.扩展面板.Controls.Add(Me.扩展棋子8)
        Me.扩展面板.Controls.Add(Me.扩展棋子9)
        Me.扩展面板.Controls.Add(Me.扩展棋子10)
        Me.扩展面板.Controls.Add(Me.扩展棋子11)
        Me.扩展面板.Controls.Add(Me.扩展棋子12)
        Me.扩展面板.Controls.Add(Me.扩展棋子13)
        Me.扩展面板.Controls.Add(Me.扩展棋子14)
        Me.扩展面板.Controls.Add(Me.扩展棋子15)
        Me.扩展面板.Controls.Add(Me.扩展棋子16)
        Me.扩展面板.Controls.Add(Me.扩展棋子17)
        Me.扩展面板.Controls.Add(Me.扩展棋子18)
        Me.扩展面板.Controls.Add(Me.扩展棋子19)
        Me.扩展面板.Controls.Add(Me.扩展棋子20)
        Me.扩展面板.Controls.Add(Me.扩展棋子21)
        Me.扩展面板.Controls.Add(Me.扩展棋子22)
        Me.扩展面板.Location = New System.Drawing.Point(0, 47)
        Me.扩展面板.Name = "扩展面板"
        Me.扩展面板.Size = New System.Drawing.Size(316, 224)
        Me.扩展面板.TabIndex = 4
        Me.扩展面板.Visible = False
        '
        '扩展棋子1
        '
        Me.扩展棋子1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子1.Location = New System.Drawing.Point(1, 1)
        Me.扩展棋子1.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子1.Name = "扩展棋子1"
        Me.扩展棋子1.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子1.TabIndex = 0
        Me.扩展棋子1.TabStop = False
        '
        '扩展棋子2
        '
        Me.扩展棋子2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子2.Location = New System.Drawing.Point(287, 1)
        Me.扩展棋子2.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子2.Name = "扩展棋子2"
        Me.扩展棋子2.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子2.TabIndex = 0
        Me.扩展棋子2.TabStop = False
        '
        '扩展棋子3
        '
        Me.扩展棋子3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子3.Location = New System.Drawing.Point(1, 65)
        Me.扩展棋子3.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子3.Name = "扩展棋子3"
        Me.扩展棋子3.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子3.TabIndex = 0
        Me.扩展棋子3.TabStop = False
        '
        '扩展棋子4
        '
        Me.扩展棋子4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子4.Location = New System.Drawing.Point(287, 65)
        Me.扩展棋子4.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子4.Name = "扩展棋子4"
        Me.扩展棋子4.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子4.TabIndex = 0
        Me.扩展棋子4.TabStop = False
        '
        '扩展棋子5
        '
        Me.扩展棋子5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子5.Location = New System.Drawing.Point(1, 97)
        Me.扩展棋子5.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子5.Name = "扩展棋子5"
        Me.扩展棋子5.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子5.TabIndex = 0
        Me.扩展棋子5.TabStop = False
        '
        '扩展棋子6
        '
        Me.扩展棋子6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子6.Location = New System.Drawing.Point(287, 97)
        Me.扩展棋子6.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子6.Name = "扩展棋子6"
        Me.扩展棋子6.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子6.TabIndex = 0
        Me.扩展棋子6.TabStop = False
        '
        '扩展棋子7
        '
        Me.扩展棋子7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子7.Location = New System.Drawing.Point(1, 193)
        Me.扩展棋子7.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子7.Name = "扩展棋子7"
        Me.扩展棋子7.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子7.TabIndex = 0
        Me.扩展棋子7.TabStop = False
        '
        '扩展棋子8
        '
        Me.扩展棋子8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子8.Location = New System.Drawing.Point(32, 193)
        Me.扩展棋子8.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子8.Name = "扩展棋子8"
        Me.扩展棋子8.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子8.TabIndex = 0
        Me.扩展棋子8.TabStop = False
        '
        '扩展棋子9
        '
        Me.扩展棋子9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子9.Location = New System.Drawing.Point(63, 193)
        Me.扩展棋子9.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子9.Name = "扩展棋子9"
        Me.扩展棋子9.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子9.TabIndex = 0
        Me.扩展棋子9.TabStop = False
        '
        '扩展棋子10
        '
        Me.扩展棋子10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子10.Location = New System.Drawing.Point(94, 193)
        Me.扩展棋子10.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子10.Name = "扩展棋子10"
        Me.扩展棋子10.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子10.TabIndex = 0
        Me.扩展棋子10.TabStop = False
        '
        '扩展棋子11
        '
        Me.扩展棋子11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子11.Location = New System.Drawing.Point(125, 193)
        Me.扩展棋子11.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子11.Name = "扩展棋子11"
        Me.扩展棋子11.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子11.TabIndex = 0
        Me.扩展棋子11.TabStop = False
        '
        '扩展棋子12
        '
        Me.扩展棋子12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子12.Location = New System.Drawing.Point(1, 129)
        Me.扩展棋子12.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子12.Name = "扩展棋子12"
        Me.扩展棋子12.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子12.TabIndex = 0
        Me.扩展棋子12.TabStop = False
        '
        '扩展棋子13
        '
        Me.扩展棋子13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子13.Location = New System.Drawing.Point(287, 129)
        Me.扩展棋子13.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子13.Name = "扩展棋子13"
        Me.扩展棋子13.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子13.TabIndex = 0
        Me.扩展棋子13.TabStop = False
        '
        '扩展棋子14
        '
        Me.扩展棋子14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子14.Location = New System.Drawing.Point(1, 161)
        Me.扩展棋子14.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子14.Name = "扩展棋子14"
        Me.扩展棋子14.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子14.TabIndex = 0
        Me.扩展棋子14.TabStop = False
        '
        '扩展棋子15
        '
        Me.扩展棋子15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子15.Location = New System.Drawing.Point(287, 161)
        Me.扩展棋子15.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子15.Name = "扩展棋子15"
        Me.扩展棋子15.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子15.TabIndex = 0
        Me.扩展棋子15.TabStop = False
        '
        '扩展棋子16
        '
        Me.扩展棋子16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子16.Location = New System.Drawing.Point(156, 193)
        Me.扩展棋子16.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子16.Name = "扩展棋子16"
        Me.扩展棋子16.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子16.TabIndex = 0
        Me.扩展棋子16.TabStop = False
        '
        '扩展棋子17
        '
        Me.扩展棋子17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子17.Location = New System.Drawing.Point(187, 193)
        Me.扩展棋子17.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子17.Name = "扩展棋子17"
        Me.扩展棋子17.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子17.TabIndex = 0
        Me.扩展棋子17.TabStop = False
        '
        '扩展棋子18
        '
        Me.扩展棋子18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子18.Location = New System.Drawing.Point(218, 193)
        Me.扩展棋子18.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子18.Name = "扩展棋子18"
        Me.扩展棋子18.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子18.TabIndex = 0
        Me.扩展棋子18.TabStop = False
        '
        '扩展棋子19
        '
        Me.扩展棋子19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子19.Location = New System.Drawing.Point(249, 193)
        Me.扩展棋子19.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子19.Name = "扩展棋子19"
        Me.扩展棋子19.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子19.TabIndex = 0
        Me.扩展棋子19.TabStop = False
        '
        '扩展棋子20
        '
        Me.扩展棋子20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子20.Location = New System.Drawing.Point(280, 193)
        Me.扩展棋子20.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子20.Name = "扩展棋子20"
        Me.扩展棋子20.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子20.TabIndex = 0
        Me.扩展棋子20.TabStop = False
        '
        '扩展棋子21
        '
        Me.扩展棋子21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子21.Location = New System.Drawing.Point(287, 33)
        Me.扩展棋子21.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子21.Name = "扩展棋子21"
        Me.扩展棋子21.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子21.TabIndex = 0
        Me.扩展棋子21.TabStop = False
        '
        '扩展棋子22
        '
        Me.扩展棋子22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.扩展棋子22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.扩展棋子22.Location = New System.Drawing.Point(1, 33)
        Me.扩展棋子22.Margin = New System.Windows.Forms.Padding(1)
        Me.扩展棋子22.Name = "扩展棋子22"
        Me.扩展棋子22.Size = New System.Drawing.Size(30, 30)
        Me.扩展棋子22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.扩展棋子22.TabIndex = 0
        Me.扩展棋子22.TabStop = False
        '
        '提示框
        '
        Me.提示框.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.提示框.Controls.Add(Me.提示内容)
        Me.提示框.Location = New System.Drawing.Point(-264, 241)
        Me.提示框.Name = "提示框"
        Me.提示框.Size = New System.Drawing.Size(264, 30)
        Me.提示框.TabIndex = 5
        '
        '提示内容
        '
        Me.提示内容.ForeColor = System.Drawing.Color.White
        Me.提示内容.Location = New System.Drawing.Point(3, 0)
        Me.提示内容.Name = "提示内容"
        Me.提示内容.Size = New System.Drawing.Size(258, 30)
        Me.提示内容.TabIndex = 0
        Me.提示内容.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '设置M
        '
        Me.设置M.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.设置M.BackColor = System.Drawing.Color.Transparent
        Me.设置M.FlatAppearance.BorderSize = 0
        Me.设置M.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.设置M.ForeColor = System.Drawing.Color.White
        Me.设置M.Location = New System.Drawing.Point(240, 14)
        Me.设置M.Name = "设置M"
        Me.设置M.Size = New System.Drawing.Size(22, 22)
        Me.设置M.TabIndex = 6
        Me.设置M.TabStop = False
        Me.设置M.Text = "设"
        Me.设置M.UseVisualStyleBackColor = False
        '
        '焦点
        '
        Me.焦点.Location = New System.Drawing.Point(-100, -100)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(1, 1)
        Me.焦点.TabIndex = 1
        Me.焦点.UseVisualStyleBackColor = True
        '
        '定义数组
        '
        Me.定义数组.Location = New System.Drawing.Point(-200, -200)
        Me.定义数组.Name = "定义数组"
        Me.定义数组.Size = New System.Drawing.Size(1, 1)
        Me.定义数组.TabIndex = 10
        Me.定义数组.TabStop = False
        Me.定义数组.Text = "定义数组"
        Me.定义数组.UseVisualStyleBackColor = True
        '
        '加载配置
        '
        Me.加载配置.Location = New System.Drawing.Point(-200, -198)
        Me.加载配置.Name = "加载配置"
        Me.加载配置.Size = New System.Drawing.Size(1, 1)
        Me.加载配置.TabIndex = 11
        Me.加载配置.TabStop = False
        Me.加载配置.Text = "加载配置"
        Me.加载配置.UseVisualStyleBackColor = True
        '
        '注册热键
        '
        Me.注册热键.Location = New System.Drawing.Point(-200, -196)
        Me.注册热键.Name = "注册热键"
        Me.注册热键.Size = New System.Drawing.Size(1, 1)
        Me.注册热键.TabIndex = 12
        Me.注册热键.TabStop = False
        Me.注册热键.Text = "注册热键"
        Me.注册热键.UseVisualStyleBackColor = True
        '
        '加载图片
        '
        Me.加载图片.Location = New System.Drawing.Point(-200, -194)
        Me.加载图片.Name = "加载图片"
        Me.加载图片.Size = New System.Drawing.Size(1, 1)
        Me.加载图片.TabIndex = 13
        Me.加载图片.TabStop = False
        Me.加载图片.Text = "加载图片"
        Me.加载图片.UseVisualStyleBackColor = True
        '
        '面板形状调整BUTUON
        '
        Me.面板形状调整BUTUON.Location = New System.Drawing.Point(-200, -192)
        Me.面板形状调整BUTUON.Name = "面板形状调整BUTUON"
        Me.面板形状调整BUTUON.Size = New System.Drawing.Size(1, 1)
        Me.面板形状调整BUTUON.TabIndex = 14
        Me.面板形状调整BUTUON.TabStop = False
        Me.面板形状调整BUTUON.Text = "面板形状调整BUTUON"
        Me.面板形状调整BUTUON.UseVisualStyleBackColor = True
        '
        '创建快捷方式
        '
        Me.创建快捷方式.Location = New System.Drawing.Point(-200, -190)
        Me.创建快捷方式.Name = "创建快捷方式"
        Me.创建快捷方式.Size = New System.Drawing.Size(1, 1)
        Me.创建快捷方式.TabIndex = 15
        Me.创建快捷方式.TabStop = False
        Me.创建快捷方式.Text = "创建快捷方式"
        Me.创建快捷方式.UseVisualStyleBackColor = True
        '
        '获取QQ游戏目录
        '
        Me.获取QQ游戏目录.Location = New System.Drawing.Point(-200, -188)
        Me.获取QQ游戏目录.Name = "获取QQ游戏目录"
        Me.获取QQ游戏目录.Size = New System.Drawing.Size(1, 1)
        Me.获取QQ游戏目录.TabIndex = 16
        Me.获取QQ游戏目录.TabStop = False
        Me.获取QQ游戏目录.Text = "获取QQ游戏目录"
        Me.获取QQ游戏目录.UseVisualStyleBackColor = True
        '
        '自动换色截图
        '
        Me.自动换色截图.Location = New System.Drawing.Point(-200, -150)
        Me.自动换色截图.Name = "自动换色截图"
        Me.自动换色截图.Size = New System.Drawing.Size(1, 1)
        Me.自动换色截图.TabIndex = 20
        Me.自动换色截图.TabStop = False
        '
        '版本日期
        '
        Me.版本日期.Location = New System.Drawing.Point(-200, -140)
        Me.版本日期.Name = "版本日期"
        Me.版本日期.Size = New System.Drawing.Size(1, 1)
        Me.版本日期.TabIndex = 21
        Me.版本日期.Text = "2018.1.0"
        '
        '首次运行
        '
        Me.首次运行.Location = New System.Drawing.Point(-200, -130)
        Me.首次运行.Name = "首次运行"
        Me.首次运行.Size = New System.Drawing.Size(1, 1)
        Me.首次运行.TabIndex = 22
        Me.首次运行.Text = "首次运行"
        Me.首次运行.UseVisualStyleBackColor = True
        '
        '调试模式
        '
        Me.调试模式.Location = New System.Drawing.Point(-200, -128)
        Me.调试模式.Name = "调试模式"
        Me.调试模式.Size = New System.Drawing.Size(1, 1)
        Me.调试模式.TabIndex = 23
        Me.调试模式.Text = "调试模式"
        Me.调试模式.UseVisualStyleBackColor = True
        '
        '颜色选择
        '
        Me.颜色选择.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.红色ToolStripMenuItem, Me.绿色ToolStripMenuItem, Me.蓝色ToolStripMenuItem, Me.紫色ToolStripMenuItem})
        Me.颜色选择.Name = "颜色选择"
        Me.颜色选择.Size = New System.Drawing.Size(101, 92)
        '
        '红色ToolStripMenuItem
        '
        Me.红色ToolStripMenuItem.Name = "红色ToolStripMenuItem"
        Me.红色ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.红色ToolStripMenuItem.Tag = "1"
        Me.红色ToolStripMenuItem.Text = "红色"
        '
        '绿色ToolStripMenuItem
        '
        Me.绿色ToolStripMenuItem.Name = "绿色ToolStripMenuItem"
        Me.绿色ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.绿色ToolStripMenuItem.Tag = "2"
        Me.绿色ToolStripMenuItem.Text = "绿色"
        '
        '蓝色ToolStripMenuItem
        '
        Me.蓝色ToolStripMenuItem.Name = "蓝色ToolStripMenuItem"
        Me.蓝色ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.蓝色ToolStripMenuItem.Tag = "3"
        Me.蓝色ToolStripMenuItem.Text = "蓝色"
        '
        '紫色ToolStripMenuItem
        '
        Me.紫色ToolStripMenuItem.Name = "紫色ToolStripMenuItem"
        Me.紫色ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.紫色ToolStripMenuItem.Tag = "4"
        Me.紫色ToolStripMenuItem.Text = "紫色"
        '
        '托盘菜单
        '
        Me.托盘菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示隐藏ToolStripMenuItem, Me.VIPToolStripMenuItem, Me.设置ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.托盘菜单.Name = "托盘菜单"
        Me.托盘菜单.Size = New System.Drawing.Size(101, 92)
        '
        '显示隐藏ToolStripMenuItem
        '
        Me.显示隐藏ToolStripMenuItem.Name = "显示隐藏ToolStripMenuItem"
        Me.显示隐藏ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.显示隐藏ToolStripMenuItem.Text = "隐藏"
        '
        'VIPToolStripMenuItem
        '
        Me.VIPToolStripMenuItem.Name = "VIPToolStripMenuItem"
        Me.VIPToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.VIPToolStripMenuItem.Text = "会员"
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '托盘
        '
        Me.托盘.ContextMenuStrip = Me.托盘菜单
        Me.托盘.Icon = System.Drawing.SystemIcons.Application
        Me.托盘.Text = "四国军棋记棋器"
        '
        '自动跟踪
        '
        Me.自动跟踪.Interval = 100
        '
        '自动换色免费
        '
        Me.自动换色免费.Interval = 1000
        '
        '提示倒计时
        '
        Me.提示倒计时.Interval = 3000
        '
        '关闭游戏重记
        '
        Me.关闭游戏重记.Interval = 1000
        '
        'Timer启动参数
        '
        Me.Timer启动参数.Interval = 100
        '
        '释放内存
        '
        Me.释放内存.Interval = 60000
        ' Only Windows can limit a working set; under Mono the setter throws and would end the program.
        Me.释放内存.Enabled = Environment.OSVersion.Platform = PlatformID.Win32NT
        '
        '主页
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(264, 241)
        Me.Controls.Add(Me.焦点)
        Me.Controls.Add(Me.定义数组)
        Me.Controls.Add(Me.加载配置)
        Me.Controls.Add(Me.注册热键)
        Me.Controls.Add(Me.加载图片)
        Me.Controls.Add(Me.面板形状调整BUTUON)
        Me.Controls.Add(Me.创建快捷方式)
        Me.Controls.Add(Me.获取QQ游戏目录)
        Me.Controls.Add(Me.自动换色截图)
        Me.Controls.Add(Me.版本日期)
        Me.Controls.Add(Me.首次运行)
        Me.Controls.Add(Me.调试模式)
        Me.Controls.Add(Me.设置M)
        Me.Controls.Add(Me.提示框)
        Me.Controls.Add(Me.T导航BGM)
        Me.Controls.Add(Me.导航BGM)
        Me.Controls.Add(Me.暗记面板)
        Me.Controls.Add(Me.明记面板)
        Me.Controls.Add(Me.扩展面板)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "主页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "四国军棋记棋器"
        Me.TopMost = True
        Me.导航BGM.ResumeLayout(False)
        Me.T导航BGM.ResumeLayout(False)
        Me.暗记面板.ResumeLayout(False)
        Me.明记面板.ResumeLayout(False)
        Me.扩展面板.ResumeLayout(False)
        Me.提示框.ResumeLayout(False)
        Me.颜色选择.ResumeLayout(False)
        Me.托盘菜单.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 设置M As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox98 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox100 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents 提示内容 As System.Windows.Forms.Label
    Friend WithEvents 显示隐藏ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VIPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 托盘菜单 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 释放内存 As System.Windows.Forms.Timer
End Class
