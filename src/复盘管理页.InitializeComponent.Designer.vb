Partial Class 复盘管理页
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(复盘管理页))
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel标题 = New System.Windows.Forms.Panel()
        Me.最小化 = New System.Windows.Forms.Button()
        Me.BGM关闭 = New System.Windows.Forms.Button()
        Me.BGM标题 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.自动删除复盘 = New System.Windows.Forms.CheckBox()
        Me.删除当前复盘 = New System.Windows.Forms.Button()
        Me.Label复盘总数 = New System.Windows.Forms.Label()
        Me.目录ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.目录菜单 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.打开选中的文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除选中的文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.批量导出选中的复盘布局ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label当前复盘 = New System.Windows.Forms.Label()
        Me.紫布局BGM = New System.Windows.Forms.Panel()
        Me.紫棋49 = New System.Windows.Forms.PictureBox()
        Me.Label紫姓名 = New System.Windows.Forms.Label()
        Me.紫棋20 = New System.Windows.Forms.PictureBox()
        Me.紫棋30 = New System.Windows.Forms.PictureBox()
        Me.紫棋40 = New System.Windows.Forms.PictureBox()
        Me.紫棋47 = New System.Windows.Forms.PictureBox()
        Me.紫棋22 = New System.Windows.Forms.PictureBox()
        Me.紫棋39 = New System.Windows.Forms.PictureBox()
        Me.紫棋27 = New System.Windows.Forms.PictureBox()
        Me.紫棋23 = New System.Windows.Forms.PictureBox()
        Me.紫棋35 = New System.Windows.Forms.PictureBox()
        Me.紫棋45 = New System.Windows.Forms.PictureBox()
        Me.紫棋21 = New System.Windows.Forms.PictureBox()
        Me.紫棋37 = New System.Windows.Forms.PictureBox()
        Me.紫棋32 = New System.Windows.Forms.PictureBox()
        Me.紫棋28 = New System.Windows.Forms.PictureBox()
        Me.紫棋34 = New System.Windows.Forms.PictureBox()
        Me.紫棋25 = New System.Windows.Forms.PictureBox()
        Me.紫棋26 = New System.Windows.Forms.PictureBox()
        Me.紫棋31 = New System.Windows.Forms.PictureBox()
        Me.紫棋24 = New System.Windows.Forms.PictureBox()
        Me.紫棋36 = New System.Windows.Forms.PictureBox()
        Me.紫棋48 = New System.Windows.Forms.PictureBox()
        Me.紫棋29 = New System.Windows.Forms.PictureBox()
        Me.紫棋44 = New System.Windows.Forms.PictureBox()
        Me.紫棋33 = New System.Windows.Forms.PictureBox()
        Me.紫棋41 = New System.Windows.Forms.PictureBox()
        Me.紫棋42 = New System.Windows.Forms.PictureBox()
        Me.紫棋43 = New System.Windows.Forms.PictureBox()
        Me.紫棋46 = New System.Windows.Forms.PictureBox()
        Me.紫棋38 = New System.Windows.Forms.PictureBox()
        Me.编辑布局 = New System.Windows.Forms.Button()
        Me.打开复盘 = New System.Windows.Forms.Button()
        Me.蓝布局BGM = New System.Windows.Forms.Panel()
        Me.Label蓝姓名 = New System.Windows.Forms.Label()
        Me.蓝棋20 = New System.Windows.Forms.PictureBox()
        Me.蓝棋31 = New System.Windows.Forms.PictureBox()
        Me.蓝棋36 = New System.Windows.Forms.PictureBox()
        Me.蓝棋25 = New System.Windows.Forms.PictureBox()
        Me.蓝棋29 = New System.Windows.Forms.PictureBox()
        Me.蓝棋28 = New System.Windows.Forms.PictureBox()
        Me.蓝棋33 = New System.Windows.Forms.PictureBox()
        Me.蓝棋32 = New System.Windows.Forms.PictureBox()
        Me.蓝棋42 = New System.Windows.Forms.PictureBox()
        Me.蓝棋21 = New System.Windows.Forms.PictureBox()
        Me.蓝棋46 = New System.Windows.Forms.PictureBox()
        Me.蓝棋45 = New System.Windows.Forms.PictureBox()
        Me.蓝棋22 = New System.Windows.Forms.PictureBox()
        Me.蓝棋38 = New System.Windows.Forms.PictureBox()
        Me.蓝棋23 = New System.Windows.Forms.PictureBox()
        Me.蓝棋43 = New System.Windows.Forms.PictureBox()
        Me.蓝棋27 = New System.Windows.Forms.PictureBox()
        Me.蓝棋41 = New System.Windows.Forms.PictureBox()
        Me.蓝棋39 = New System.Windows.Forms.PictureBox()
        Me.蓝棋44 = New System.Windows.Forms.PictureBox()
        Me.蓝棋47 = New System.Windows.Forms.PictureBox()
        Me.蓝棋48 = New System.Windows.Forms.PictureBox()
        Me.蓝棋40 = New System.Windows.Forms.PictureBox()
        Me.蓝棋24 = New System.Windows.Forms.PictureBox()
        Me.蓝棋30 = New System.Windows.Forms.PictureBox()
        Me.蓝棋26 = New System.Windows.Forms.PictureBox()
        Me.蓝棋34 = New System.Windows.Forms.PictureBox()
        Me.蓝棋37 = New System.Windows.Forms.PictureBox()
        Me.蓝棋35 = New System.Windows.Forms.PictureBox()
        Me.蓝棋49 = New System.Windows.Forms.PictureBox()
        Me.刷新列表 = New System.Windows.Forms.Button()
        Me.绿布局BGM = New System.Windows.Forms.Panel()
        Me.Label绿姓名 = New System.Windows.Forms.Label()
        Me.绿棋20 = New System.Windows.Forms.PictureBox()
        Me.绿棋49 = New System.Windows.Forms.PictureBox()
        Me.绿棋22 = New System.Windows.Forms.PictureBox()
        Me.绿棋35 = New System.Windows.Forms.PictureBox()
        Me.绿棋37 = New System.Windows.Forms.PictureBox()
        Me.绿棋34 = New System.Windows.Forms.PictureBox()
        Me.绿棋26 = New System.Windows.Forms.PictureBox()
        Me.绿棋24 = New System.Windows.Forms.PictureBox()
        Me.绿棋48 = New System.Windows.Forms.PictureBox()
        Me.绿棋44 = New System.Windows.Forms.PictureBox()
        Me.绿棋41 = New System.Windows.Forms.PictureBox()
        Me.绿棋43 = New System.Windows.Forms.PictureBox()
        Me.绿棋38 = New System.Windows.Forms.PictureBox()
        Me.绿棋46 = New System.Windows.Forms.PictureBox()
        Me.绿棋30 = New System.Windows.Forms.PictureBox()
        Me.绿棋42 = New System.Windows.Forms.PictureBox()
        Me.绿棋33 = New System.Windows.Forms.PictureBox()
        Me.绿棋40 = New System.Windows.Forms.PictureBox()
        Me.绿棋29 = New System.Windows.Forms.PictureBox()
        Me.绿棋36 = New System.Windows.Forms.PictureBox()
        Me.绿棋47 = New System.Windows.Forms.PictureBox()
        Me.绿棋31 = New System.Windows.Forms.PictureBox()
        Me.绿棋25 = New System.Windows.Forms.PictureBox()
        Me.绿棋39 = New System.Windows.Forms.PictureBox()
        Me.绿棋28 = New System.Windows.Forms.PictureBox()
        Me.绿棋32 = New System.Windows.Forms.PictureBox()
        Me.绿棋27 = New System.Windows.Forms.PictureBox()
        Me.绿棋21 = New System.Windows.Forms.PictureBox()
        Me.绿棋45 = New System.Windows.Forms.PictureBox()
        Me.绿棋23 = New System.Windows.Forms.PictureBox()
        Me.导出布局 = New System.Windows.Forms.Button()
        Me.红布局BGM = New System.Windows.Forms.Panel()
        Me.Label红姓名 = New System.Windows.Forms.Label()
        Me.红棋49 = New System.Windows.Forms.PictureBox()
        Me.红棋20 = New System.Windows.Forms.PictureBox()
        Me.红棋22 = New System.Windows.Forms.PictureBox()
        Me.红棋35 = New System.Windows.Forms.PictureBox()
        Me.红棋37 = New System.Windows.Forms.PictureBox()
        Me.红棋34 = New System.Windows.Forms.PictureBox()
        Me.红棋26 = New System.Windows.Forms.PictureBox()
        Me.红棋24 = New System.Windows.Forms.PictureBox()
        Me.红棋48 = New System.Windows.Forms.PictureBox()
        Me.红棋44 = New System.Windows.Forms.PictureBox()
        Me.红棋41 = New System.Windows.Forms.PictureBox()
        Me.红棋43 = New System.Windows.Forms.PictureBox()
        Me.红棋38 = New System.Windows.Forms.PictureBox()
        Me.红棋46 = New System.Windows.Forms.PictureBox()
        Me.红棋42 = New System.Windows.Forms.PictureBox()
        Me.红棋33 = New System.Windows.Forms.PictureBox()
        Me.红棋29 = New System.Windows.Forms.PictureBox()
        Me.红棋36 = New System.Windows.Forms.PictureBox()
        Me.红棋31 = New System.Windows.Forms.PictureBox()
        Me.红棋25 = New System.Windows.Forms.PictureBox()
        Me.红棋28 = New System.Windows.Forms.PictureBox()
        Me.红棋32 = New System.Windows.Forms.PictureBox()
        Me.红棋21 = New System.Windows.Forms.PictureBox()
        Me.红棋45 = New System.Windows.Forms.PictureBox()
        Me.红棋23 = New System.Windows.Forms.PictureBox()
        Me.红棋27 = New System.Windows.Forms.PictureBox()
        Me.红棋39 = New System.Windows.Forms.PictureBox()
        Me.红棋47 = New System.Windows.Forms.PictureBox()
        Me.红棋40 = New System.Windows.Forms.PictureBox()
        Me.红棋30 = New System.Windows.Forms.PictureBox()
        Me.TextBox快速浏览目录 = New System.Windows.Forms.TextBox()
        Me.调入复盘 = New System.Windows.Forms.Button()
        Me.设置目录 = New System.Windows.Forms.Button()
        Me.快速浏览 = New System.Windows.Forms.Button()
        Me.保存紫色 = New System.Windows.Forms.Button()
        Me.保存蓝色 = New System.Windows.Forms.Button()
        Me.初始化棋子 = New System.Windows.Forms.Button()
        Me.加载复盘 = New System.Windows.Forms.Button()
        Me.打开对话框 = New System.Windows.Forms.OpenFileDialog()
        Me.选择文件夹 = New System.Windows.Forms.FolderBrowserDialog()
        Me.保存复盘选择 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.保存红方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存绿方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存蓝方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存紫方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存对话框 = New System.Windows.Forms.SaveFileDialog()
        Me.焦点 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.编辑布局选择 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.编辑红ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑绿ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑蓝ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑紫ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BGM.SuspendLayout()
        Me.Panel标题.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.目录菜单.SuspendLayout()
        Me.紫布局BGM.SuspendLayout()
        CType(Me.紫棋49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫棋38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.蓝布局BGM.SuspendLayout()
        CType(Me.蓝棋20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝棋49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.绿布局BGM.SuspendLayout()
        CType(Me.绿棋20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿棋23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.红布局BGM.SuspendLayout()
        CType(Me.红棋49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红棋30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.保存复盘选择.SuspendLayout()
        Me.编辑布局选择.SuspendLayout()
        Me.SuspendLayout()
        '
        'BGM
        '
        Me.BGM.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BGM.ColumnCount = 1
        Me.BGM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BGM.Controls.Add(Me.Panel标题, 0, 0)
        Me.BGM.Controls.Add(Me.Panel3, 0, 1)
        Me.BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Margin = New System.Windows.Forms.Padding(0)
        Me.BGM.Name = "BGM"
        Me.BGM.RowCount = 2
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.BGM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BGM.Size = New System.Drawing.Size(773, 630)
        Me.BGM.TabIndex = 110
        '
        'Panel标题
        '
        Me.Panel标题.BackColor = System.Drawing.Color.Transparent
        Me.Panel标题.Controls.Add(Me.最小化)
        Me.Panel标题.Controls.Add(Me.BGM关闭)
        Me.Panel标题.Controls.Add(Me.BGM标题)
        Me.Panel标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel标题.ForeColor = System.Drawing.Color.White
        Me.Panel标题.Location = New System.Drawing.Point(1, 1)
        Me.Panel标题.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Panel标题.Name = "Panel标题"
        Me.Panel标题.Size = New System.Drawing.Size(771, 30)
        Me.Panel标题.TabIndex = 0
        '
        '最小化
        '
        Me.最小化.BackColor = System.Drawing.Color.Transparent
        Me.最小化.Dock = System.Windows.Forms.DockStyle.Right
        Me.最小化.FlatAppearance.BorderSize = 0
        Me.最小化.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumAquamarine
        Me.最小化.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSeaGreen
        Me.最小化.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.最小化.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.最小化.ForeColor = System.Drawing.Color.White
        Me.最小化.Location = New System.Drawing.Point(711, 0)
        Me.最小化.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.最小化.Name = "最小化"
        Me.最小化.Size = New System.Drawing.Size(25, 30)
        Me.最小化.TabIndex = 20
        Me.最小化.TabStop = False
        Me.最小化.Text = "_"
        Me.最小化.UseVisualStyleBackColor = False
        '
        'BGM关闭
        '
        Me.BGM关闭.BackColor = System.Drawing.Color.Transparent
        Me.BGM关闭.Dock = System.Windows.Forms.DockStyle.Right
        Me.BGM关闭.FlatAppearance.BorderSize = 0
        Me.BGM关闭.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BGM关闭.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BGM关闭.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BGM关闭.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM关闭.ForeColor = System.Drawing.Color.White
        Me.BGM关闭.Location = New System.Drawing.Point(736, 0)
        Me.BGM关闭.Name = "BGM关闭"
        Me.BGM关闭.Size = New System.Drawing.Size(35, 30)
        Me.BGM关闭.TabIndex = 6
        Me.BGM关闭.Text = "X"
        Me.BGM关闭.UseVisualStyleBackColor = False
        '
        'BGM标题
        '
        Me.BGM标题.BackColor = System.Drawing.Color.Transparent
        Me.BGM标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BGM标题.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BGM标题.ForeColor = System.Drawing.Color.White
        Me.BGM标题.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BGM标题.Location = New System.Drawing.Point(0, 0)
        Me.BGM标题.Margin = New System.Windows.Forms.Padding(1)
        Me.BGM标题.Name = "BGM标题"
        Me.BGM标题.Size = New System.Drawing.Size(771, 30)
        Me.BGM标题.TabIndex = 0
        Me.BGM标题.Text = "四国军棋复盘管理器"
        Me.BGM标题.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.自动删除复盘)
        Me.Panel3.Controls.Add(Me.删除当前复盘)
        Me.Panel3.Controls.Add(Me.Label复盘总数)
        Me.Panel3.Controls.Add(Me.目录ListView)
        Me.Panel3.Controls.Add(Me.Label当前复盘)
        Me.Panel3.Controls.Add(Me.紫布局BGM)
        Me.Panel3.Controls.Add(Me.编辑布局)
        Me.Panel3.Controls.Add(Me.打开复盘)
        Me.Panel3.Controls.Add(Me.蓝布局BGM)
        Me.Panel3.Controls.Add(Me.刷新列表)
        Me.Panel3.Controls.Add(Me.绿布局BGM)
        Me.Panel3.Controls.Add(Me.导出布局)
        Me.Panel3.Controls.Add(Me.红布局BGM)
        Me.Panel3.Controls.Add(Me.TextBox快速浏览目录)
        Me.Panel3.Controls.Add(Me.调入复盘)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 31)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(771, 598)
        Me.Panel3.TabIndex = 1
        '
        '自动删除复盘
        '
        Me.自动删除复盘.AutoSize = True
        Me.自动删除复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自动删除复盘.ForeColor = System.Drawing.Color.White
        Me.自动删除复盘.Location = New System.Drawing.Point(603, 566)
        Me.自动删除复盘.Name = "自动删除复盘"
        Me.自动删除复盘.Size = New System.Drawing.Size(159, 21)
        Me.自动删除复盘.TabIndex = 122
        Me.自动删除复盘.Text = "自动删除一个月前的复盘"
        Me.自动删除复盘.UseVisualStyleBackColor = True
        '
        '删除当前复盘
        '
        Me.删除当前复盘.BackColor = System.Drawing.Color.OliveDrab
        Me.删除当前复盘.Enabled = False
        Me.删除当前复盘.FlatAppearance.BorderSize = 0
        Me.删除当前复盘.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.删除当前复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.删除当前复盘.ForeColor = System.Drawing.Color.White
        Me.删除当前复盘.Location = New System.Drawing.Point(321, 559)
        Me.删除当前复盘.Margin = New System.Windows.Forms.Padding(2)
        Me.删除当前复盘.Name = "删除当前复盘"
        Me.删除当前复盘.Size = New System.Drawing.Size(101, 33)
        Me.删除当前复盘.TabIndex = 119
        Me.删除当前复盘.TabStop = False
        Me.删除当前复盘.Text = "删除当前复盘"
        Me.删除当前复盘.UseVisualStyleBackColor = False
        '
        'Label复盘总数
        '
        Me.Label复盘总数.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label复盘总数.ForeColor = System.Drawing.Color.White
        Me.Label复盘总数.Location = New System.Drawing.Point(423, 5)
        Me.Label复盘总数.Name = "Label复盘总数"
        Me.Label复盘总数.Size = New System.Drawing.Size(261, 25)
        Me.Label复盘总数.TabIndex = 121
        Me.Label复盘总数.Text = "复盘总数："
        Me.Label复盘总数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '目录ListView
        '
        Me.目录ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.目录ListView.ContextMenuStrip = Me.目录菜单
        Me.目录ListView.FullRowSelect = True
        Me.目录ListView.LargeImageList = Me.ImageList1
        Me.目录ListView.Location = New System.Drawing.Point(426, 33)
        Me.目录ListView.Name = "目录ListView"
        Me.目录ListView.Size = New System.Drawing.Size(336, 499)
        Me.目录ListView.SmallImageList = Me.ImageList1
        Me.目录ListView.TabIndex = 120
        Me.目录ListView.UseCompatibleStateImageBehavior = False
        Me.目录ListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "文件名"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "日期"
        Me.ColumnHeader2.Width = 88
        '
        '目录菜单
        '
        Me.目录菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开选中的文件ToolStripMenuItem, Me.删除选中的文件ToolStripMenuItem, Me.ToolStripSeparator1, Me.批量导出选中的复盘布局ToolStripMenuItem})
        Me.目录菜单.Name = "ContextMenuStrip1"
        Me.目录菜单.Size = New System.Drawing.Size(209, 76)
        '
        '打开选中的文件ToolStripMenuItem
        '
        Me.打开选中的文件ToolStripMenuItem.Name = "打开选中的文件ToolStripMenuItem"
        Me.打开选中的文件ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.打开选中的文件ToolStripMenuItem.Text = "打开选中的复盘文件"
        '
        '删除选中的文件ToolStripMenuItem
        '
        Me.删除选中的文件ToolStripMenuItem.Name = "删除选中的文件ToolStripMenuItem"
        Me.删除选中的文件ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.删除选中的文件ToolStripMenuItem.Text = "删除选中的复盘文件"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(205, 6)
        '
        '批量导出选中的复盘布局ToolStripMenuItem
        '
        Me.批量导出选中的复盘布局ToolStripMenuItem.Name = "批量导出选中的复盘布局ToolStripMenuItem"
        Me.批量导出选中的复盘布局ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.批量导出选中的复盘布局ToolStripMenuItem.Text = "批量导出选中的复盘布局"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "未命名-1.fw.png")
        '
        'Label当前复盘
        '
        Me.Label当前复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label当前复盘.ForeColor = System.Drawing.Color.White
        Me.Label当前复盘.Location = New System.Drawing.Point(3, 5)
        Me.Label当前复盘.Name = "Label当前复盘"
        Me.Label当前复盘.Size = New System.Drawing.Size(261, 25)
        Me.Label当前复盘.TabIndex = 118
        Me.Label当前复盘.Text = "当前复盘："
        Me.Label当前复盘.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '紫布局BGM
        '
        Me.紫布局BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.紫布局BGM.Controls.Add(Me.紫棋49)
        Me.紫布局BGM.Controls.Add(Me.Label紫姓名)
        Me.紫布局BGM.Controls.Add(Me.紫棋20)
        Me.紫布局BGM.Controls.Add(Me.紫棋30)
        Me.紫布局BGM.Controls.Add(Me.紫棋40)
        Me.紫布局BGM.Controls.Add(Me.紫棋47)
        Me.紫布局BGM.Controls.Add(Me.紫棋22)
        Me.紫布局BGM.Controls.Add(Me.紫棋39)
        Me.紫布局BGM.Controls.Add(Me.紫棋27)
        Me.紫布局BGM.Controls.Add(Me.紫棋23)
        Me.紫布局BGM.Controls.Add(Me.紫棋35)
        Me.紫布局BGM.Controls.Add(Me.紫棋45)
        Me.紫布局BGM.Controls.Add(Me.紫棋21)
        Me.紫布局BGM.Controls.Add(Me.紫棋37)
        Me.紫布局BGM.Controls.Add(Me.紫棋32)
        Me.紫布局BGM.Controls.Add(Me.紫棋28)
        Me.紫布局BGM.Controls.Add(Me.紫棋34)
        Me.紫布局BGM.Controls.Add(Me.紫棋25)
        Me.紫布局BGM.Controls.Add(Me.紫棋26)
        Me.紫布局BGM.Controls.Add(Me.紫棋31)
        Me.紫布局BGM.Controls.Add(Me.紫棋24)
        Me.紫布局BGM.Controls.Add(Me.紫棋36)
        Me.紫布局BGM.Controls.Add(Me.紫棋48)
        Me.紫布局BGM.Controls.Add(Me.紫棋29)
        Me.紫布局BGM.Controls.Add(Me.紫棋44)
        Me.紫布局BGM.Controls.Add(Me.紫棋33)
        Me.紫布局BGM.Controls.Add(Me.紫棋41)
        Me.紫布局BGM.Controls.Add(Me.紫棋42)
        Me.紫布局BGM.Controls.Add(Me.紫棋43)
        Me.紫布局BGM.Controls.Add(Me.紫棋46)
        Me.紫布局BGM.Controls.Add(Me.紫棋38)
        Me.紫布局BGM.Location = New System.Drawing.Point(212, 293)
        Me.紫布局BGM.Name = "紫布局BGM"
        Me.紫布局BGM.Size = New System.Drawing.Size(213, 261)
        Me.紫布局BGM.TabIndex = 117
        '
        '紫棋49
        '
        Me.紫棋49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋49.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋49.Location = New System.Drawing.Point(167, 201)
        Me.紫棋49.Name = "紫棋49"
        Me.紫棋49.Size = New System.Drawing.Size(36, 27)
        Me.紫棋49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋49.TabIndex = 106
        Me.紫棋49.TabStop = False
        Me.紫棋49.Tag = "49"
        '
        'Label紫姓名
        '
        Me.Label紫姓名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label紫姓名.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label紫姓名.ForeColor = System.Drawing.Color.White
        Me.Label紫姓名.Location = New System.Drawing.Point(8, 231)
        Me.Label紫姓名.Name = "Label紫姓名"
        Me.Label紫姓名.Size = New System.Drawing.Size(195, 25)
        Me.Label紫姓名.TabIndex = 47
        Me.Label紫姓名.Text = "无"
        Me.Label紫姓名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label紫姓名, "复制到剪贴板")
        '
        '紫棋20
        '
        Me.紫棋20.BackColor = System.Drawing.Color.Violet
        Me.紫棋20.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋20.ImageLocation = ""
        Me.紫棋20.Location = New System.Drawing.Point(8, 5)
        Me.紫棋20.Name = "紫棋20"
        Me.紫棋20.Size = New System.Drawing.Size(36, 27)
        Me.紫棋20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋20.TabIndex = 133
        Me.紫棋20.TabStop = False
        Me.紫棋20.Tag = "20"
        '
        '紫棋30
        '
        Me.紫棋30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋30.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋30.Location = New System.Drawing.Point(8, 84)
        Me.紫棋30.Name = "紫棋30"
        Me.紫棋30.Size = New System.Drawing.Size(36, 27)
        Me.紫棋30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋30.TabIndex = 135
        Me.紫棋30.TabStop = False
        Me.紫棋30.Tag = "30"
        '
        '紫棋40
        '
        Me.紫棋40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋40.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋40.Location = New System.Drawing.Point(8, 162)
        Me.紫棋40.Name = "紫棋40"
        Me.紫棋40.Size = New System.Drawing.Size(36, 27)
        Me.紫棋40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋40.TabIndex = 134
        Me.紫棋40.TabStop = False
        Me.紫棋40.Tag = "40"
        '
        '紫棋47
        '
        Me.紫棋47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋47.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋47.Location = New System.Drawing.Point(88, 201)
        Me.紫棋47.Name = "紫棋47"
        Me.紫棋47.Size = New System.Drawing.Size(36, 27)
        Me.紫棋47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋47.TabIndex = 107
        Me.紫棋47.TabStop = False
        Me.紫棋47.Tag = "47"
        '
        '紫棋22
        '
        Me.紫棋22.BackColor = System.Drawing.Color.Violet
        Me.紫棋22.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋22.Location = New System.Drawing.Point(88, 5)
        Me.紫棋22.Name = "紫棋22"
        Me.紫棋22.Size = New System.Drawing.Size(36, 27)
        Me.紫棋22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋22.TabIndex = 132
        Me.紫棋22.TabStop = False
        Me.紫棋22.Tag = "22"
        '
        '紫棋39
        '
        Me.紫棋39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋39.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋39.Location = New System.Drawing.Point(167, 123)
        Me.紫棋39.Name = "紫棋39"
        Me.紫棋39.Size = New System.Drawing.Size(36, 27)
        Me.紫棋39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋39.TabIndex = 108
        Me.紫棋39.TabStop = False
        Me.紫棋39.Tag = "39"
        '
        '紫棋27
        '
        Me.紫棋27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋27.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋27.Location = New System.Drawing.Point(88, 45)
        Me.紫棋27.Name = "紫棋27"
        Me.紫棋27.Size = New System.Drawing.Size(36, 27)
        Me.紫棋27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋27.TabIndex = 109
        Me.紫棋27.TabStop = False
        Me.紫棋27.Tag = "27"
        '
        '紫棋23
        '
        Me.紫棋23.BackColor = System.Drawing.Color.Violet
        Me.紫棋23.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋23.Location = New System.Drawing.Point(128, 5)
        Me.紫棋23.Name = "紫棋23"
        Me.紫棋23.Size = New System.Drawing.Size(36, 27)
        Me.紫棋23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋23.TabIndex = 110
        Me.紫棋23.TabStop = False
        Me.紫棋23.Tag = "23"
        '
        '紫棋35
        '
        Me.紫棋35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋35.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋35.Location = New System.Drawing.Point(8, 123)
        Me.紫棋35.Name = "紫棋35"
        Me.紫棋35.Size = New System.Drawing.Size(36, 27)
        Me.紫棋35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋35.TabIndex = 131
        Me.紫棋35.TabStop = False
        Me.紫棋35.Tag = "35"
        '
        '紫棋45
        '
        Me.紫棋45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋45.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋45.Location = New System.Drawing.Point(8, 201)
        Me.紫棋45.Name = "紫棋45"
        Me.紫棋45.Size = New System.Drawing.Size(36, 27)
        Me.紫棋45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋45.TabIndex = 111
        Me.紫棋45.TabStop = False
        Me.紫棋45.Tag = "45"
        '
        '紫棋21
        '
        Me.紫棋21.BackColor = System.Drawing.Color.Violet
        Me.紫棋21.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋21.Location = New System.Drawing.Point(48, 5)
        Me.紫棋21.Name = "紫棋21"
        Me.紫棋21.Size = New System.Drawing.Size(36, 27)
        Me.紫棋21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋21.TabIndex = 112
        Me.紫棋21.TabStop = False
        Me.紫棋21.Tag = "21"
        '
        '紫棋37
        '
        Me.紫棋37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋37.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋37.Location = New System.Drawing.Point(88, 123)
        Me.紫棋37.Name = "紫棋37"
        Me.紫棋37.Size = New System.Drawing.Size(36, 27)
        Me.紫棋37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋37.TabIndex = 130
        Me.紫棋37.TabStop = False
        Me.紫棋37.Tag = "37"
        '
        '紫棋32
        '
        Me.紫棋32.BackColor = System.Drawing.Color.Gray
        Me.紫棋32.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋32.Location = New System.Drawing.Point(88, 84)
        Me.紫棋32.Name = "紫棋32"
        Me.紫棋32.Size = New System.Drawing.Size(36, 27)
        Me.紫棋32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋32.TabIndex = 113
        Me.紫棋32.TabStop = False
        Me.紫棋32.Tag = "32"
        Me.紫棋32.Visible = False
        '
        '紫棋28
        '
        Me.紫棋28.BackColor = System.Drawing.Color.Gray
        Me.紫棋28.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋28.Location = New System.Drawing.Point(128, 45)
        Me.紫棋28.Name = "紫棋28"
        Me.紫棋28.Size = New System.Drawing.Size(36, 27)
        Me.紫棋28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋28.TabIndex = 114
        Me.紫棋28.TabStop = False
        Me.紫棋28.Tag = "28"
        Me.紫棋28.Visible = False
        '
        '紫棋34
        '
        Me.紫棋34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋34.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋34.Location = New System.Drawing.Point(167, 84)
        Me.紫棋34.Name = "紫棋34"
        Me.紫棋34.Size = New System.Drawing.Size(36, 27)
        Me.紫棋34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋34.TabIndex = 129
        Me.紫棋34.TabStop = False
        Me.紫棋34.Tag = "34"
        '
        '紫棋25
        '
        Me.紫棋25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋25.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋25.Location = New System.Drawing.Point(8, 45)
        Me.紫棋25.Name = "紫棋25"
        Me.紫棋25.Size = New System.Drawing.Size(36, 27)
        Me.紫棋25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋25.TabIndex = 115
        Me.紫棋25.TabStop = False
        Me.紫棋25.Tag = "25"
        '
        '紫棋26
        '
        Me.紫棋26.BackColor = System.Drawing.Color.Gray
        Me.紫棋26.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋26.Location = New System.Drawing.Point(48, 45)
        Me.紫棋26.Name = "紫棋26"
        Me.紫棋26.Size = New System.Drawing.Size(36, 27)
        Me.紫棋26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋26.TabIndex = 128
        Me.紫棋26.TabStop = False
        Me.紫棋26.Tag = "26"
        Me.紫棋26.Visible = False
        '
        '紫棋31
        '
        Me.紫棋31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋31.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋31.Location = New System.Drawing.Point(48, 84)
        Me.紫棋31.Name = "紫棋31"
        Me.紫棋31.Size = New System.Drawing.Size(36, 27)
        Me.紫棋31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋31.TabIndex = 116
        Me.紫棋31.TabStop = False
        Me.紫棋31.Tag = "31"
        '
        '紫棋24
        '
        Me.紫棋24.BackColor = System.Drawing.Color.Violet
        Me.紫棋24.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋24.Location = New System.Drawing.Point(167, 5)
        Me.紫棋24.Name = "紫棋24"
        Me.紫棋24.Size = New System.Drawing.Size(36, 27)
        Me.紫棋24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋24.TabIndex = 127
        Me.紫棋24.TabStop = False
        Me.紫棋24.Tag = "24"
        '
        '紫棋36
        '
        Me.紫棋36.BackColor = System.Drawing.Color.Gray
        Me.紫棋36.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋36.Location = New System.Drawing.Point(48, 123)
        Me.紫棋36.Name = "紫棋36"
        Me.紫棋36.Size = New System.Drawing.Size(36, 27)
        Me.紫棋36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋36.TabIndex = 117
        Me.紫棋36.TabStop = False
        Me.紫棋36.Tag = "36"
        Me.紫棋36.Visible = False
        '
        '紫棋48
        '
        Me.紫棋48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.紫棋48.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋48.Location = New System.Drawing.Point(128, 201)
        Me.紫棋48.Name = "紫棋48"
        Me.紫棋48.Size = New System.Drawing.Size(36, 27)
        Me.紫棋48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋48.TabIndex = 126
        Me.紫棋48.TabStop = False
        Me.紫棋48.Tag = "48"
        '
        '紫棋29
        '
        Me.紫棋29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋29.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋29.Location = New System.Drawing.Point(167, 45)
        Me.紫棋29.Name = "紫棋29"
        Me.紫棋29.Size = New System.Drawing.Size(36, 27)
        Me.紫棋29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋29.TabIndex = 118
        Me.紫棋29.TabStop = False
        Me.紫棋29.Tag = "29"
        '
        '紫棋44
        '
        Me.紫棋44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋44.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋44.Location = New System.Drawing.Point(167, 162)
        Me.紫棋44.Name = "紫棋44"
        Me.紫棋44.Size = New System.Drawing.Size(36, 27)
        Me.紫棋44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋44.TabIndex = 125
        Me.紫棋44.TabStop = False
        Me.紫棋44.Tag = "44"
        '
        '紫棋33
        '
        Me.紫棋33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋33.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋33.Location = New System.Drawing.Point(128, 84)
        Me.紫棋33.Name = "紫棋33"
        Me.紫棋33.Size = New System.Drawing.Size(36, 27)
        Me.紫棋33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋33.TabIndex = 119
        Me.紫棋33.TabStop = False
        Me.紫棋33.Tag = "33"
        '
        '紫棋41
        '
        Me.紫棋41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋41.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋41.Location = New System.Drawing.Point(48, 162)
        Me.紫棋41.Name = "紫棋41"
        Me.紫棋41.Size = New System.Drawing.Size(36, 27)
        Me.紫棋41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋41.TabIndex = 124
        Me.紫棋41.TabStop = False
        Me.紫棋41.Tag = "41"
        '
        '紫棋42
        '
        Me.紫棋42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋42.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋42.Location = New System.Drawing.Point(88, 162)
        Me.紫棋42.Name = "紫棋42"
        Me.紫棋42.Size = New System.Drawing.Size(36, 27)
        Me.紫棋42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋42.TabIndex = 120
        Me.紫棋42.TabStop = False
        Me.紫棋42.Tag = "42"
        '
        '紫棋43
        '
        Me.紫棋43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.紫棋43.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋43.Location = New System.Drawing.Point(128, 162)
        Me.紫棋43.Name = "紫棋43"
        Me.紫棋43.Size = New System.Drawing.Size(36, 27)
        Me.紫棋43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋43.TabIndex = 123
        Me.紫棋43.TabStop = False
        Me.紫棋43.Tag = "43"
        '
        '紫棋46
        '
        Me.紫棋46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.紫棋46.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋46.Location = New System.Drawing.Point(48, 201)
        Me.紫棋46.Name = "紫棋46"
        Me.紫棋46.Size = New System.Drawing.Size(36, 27)
        Me.紫棋46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋46.TabIndex = 121
        Me.紫棋46.TabStop = False
        Me.紫棋46.Tag = "46"
        '
        '紫棋38
        '
        Me.紫棋38.BackColor = System.Drawing.Color.Gray
        Me.紫棋38.Cursor = System.Windows.Forms.Cursors.Default
        Me.紫棋38.Location = New System.Drawing.Point(128, 123)
        Me.紫棋38.Name = "紫棋38"
        Me.紫棋38.Size = New System.Drawing.Size(36, 27)
        Me.紫棋38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.紫棋38.TabIndex = 122
        Me.紫棋38.TabStop = False
        Me.紫棋38.Tag = "38"
        Me.紫棋38.Visible = False
        '
        '编辑布局
        '
        Me.编辑布局.BackColor = System.Drawing.Color.OliveDrab
        Me.编辑布局.FlatAppearance.BorderSize = 0
        Me.编辑布局.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.编辑布局.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.编辑布局.ForeColor = System.Drawing.Color.White
        Me.编辑布局.Location = New System.Drawing.Point(146, 559)
        Me.编辑布局.Margin = New System.Windows.Forms.Padding(2)
        Me.编辑布局.Name = "编辑布局"
        Me.编辑布局.Size = New System.Drawing.Size(66, 33)
        Me.编辑布局.TabIndex = 119
        Me.编辑布局.TabStop = False
        Me.编辑布局.Text = "编辑布局"
        Me.编辑布局.UseVisualStyleBackColor = False
        '
        '打开复盘
        '
        Me.打开复盘.BackColor = System.Drawing.Color.OliveDrab
        Me.打开复盘.Enabled = False
        Me.打开复盘.FlatAppearance.BorderSize = 0
        Me.打开复盘.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.打开复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打开复盘.ForeColor = System.Drawing.Color.White
        Me.打开复盘.Location = New System.Drawing.Point(216, 559)
        Me.打开复盘.Margin = New System.Windows.Forms.Padding(2)
        Me.打开复盘.Name = "打开复盘"
        Me.打开复盘.Size = New System.Drawing.Size(101, 33)
        Me.打开复盘.TabIndex = 100
        Me.打开复盘.TabStop = False
        Me.打开复盘.Text = "打开当前复盘"
        Me.打开复盘.UseVisualStyleBackColor = False
        '
        '蓝布局BGM
        '
        Me.蓝布局BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.蓝布局BGM.Controls.Add(Me.Label蓝姓名)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋20)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋31)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋36)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋25)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋29)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋28)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋33)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋32)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋42)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋21)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋46)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋45)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋22)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋38)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋23)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋43)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋27)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋41)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋39)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋44)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋47)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋48)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋40)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋24)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋30)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋26)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋34)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋37)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋35)
        Me.蓝布局BGM.Controls.Add(Me.蓝棋49)
        Me.蓝布局BGM.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝布局BGM.Location = New System.Drawing.Point(0, 293)
        Me.蓝布局BGM.Name = "蓝布局BGM"
        Me.蓝布局BGM.Size = New System.Drawing.Size(213, 261)
        Me.蓝布局BGM.TabIndex = 116
        '
        'Label蓝姓名
        '
        Me.Label蓝姓名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label蓝姓名.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label蓝姓名.ForeColor = System.Drawing.Color.White
        Me.Label蓝姓名.Location = New System.Drawing.Point(8, 231)
        Me.Label蓝姓名.Name = "Label蓝姓名"
        Me.Label蓝姓名.Size = New System.Drawing.Size(195, 25)
        Me.Label蓝姓名.TabIndex = 47
        Me.Label蓝姓名.Text = "无"
        Me.Label蓝姓名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label蓝姓名, "复制到剪贴板")
        '
        '蓝棋20
        '
        Me.蓝棋20.BackColor = System.Drawing.Color.DodgerBlue
        Me.蓝棋20.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋20.ImageLocation = ""
        Me.蓝棋20.Location = New System.Drawing.Point(8, 5)
        Me.蓝棋20.Name = "蓝棋20"
        Me.蓝棋20.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋20.TabIndex = 103
        Me.蓝棋20.TabStop = False
        Me.蓝棋20.Tag = "20"
        '
        '蓝棋31
        '
        Me.蓝棋31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋31.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋31.Location = New System.Drawing.Point(48, 84)
        Me.蓝棋31.Name = "蓝棋31"
        Me.蓝棋31.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋31.TabIndex = 86
        Me.蓝棋31.TabStop = False
        Me.蓝棋31.Tag = "31"
        '
        '蓝棋36
        '
        Me.蓝棋36.BackColor = System.Drawing.Color.Gray
        Me.蓝棋36.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋36.Location = New System.Drawing.Point(48, 123)
        Me.蓝棋36.Name = "蓝棋36"
        Me.蓝棋36.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋36.TabIndex = 87
        Me.蓝棋36.TabStop = False
        Me.蓝棋36.Tag = "36"
        Me.蓝棋36.Visible = False
        '
        '蓝棋25
        '
        Me.蓝棋25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋25.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋25.Location = New System.Drawing.Point(8, 45)
        Me.蓝棋25.Name = "蓝棋25"
        Me.蓝棋25.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋25.TabIndex = 85
        Me.蓝棋25.TabStop = False
        Me.蓝棋25.Tag = "25"
        '
        '蓝棋29
        '
        Me.蓝棋29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋29.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋29.Location = New System.Drawing.Point(167, 45)
        Me.蓝棋29.Name = "蓝棋29"
        Me.蓝棋29.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋29.TabIndex = 88
        Me.蓝棋29.TabStop = False
        Me.蓝棋29.Tag = "29"
        '
        '蓝棋28
        '
        Me.蓝棋28.BackColor = System.Drawing.Color.Gray
        Me.蓝棋28.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋28.Location = New System.Drawing.Point(128, 45)
        Me.蓝棋28.Name = "蓝棋28"
        Me.蓝棋28.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋28.TabIndex = 84
        Me.蓝棋28.TabStop = False
        Me.蓝棋28.Tag = "28"
        Me.蓝棋28.Visible = False
        '
        '蓝棋33
        '
        Me.蓝棋33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋33.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋33.Location = New System.Drawing.Point(128, 84)
        Me.蓝棋33.Name = "蓝棋33"
        Me.蓝棋33.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋33.TabIndex = 89
        Me.蓝棋33.TabStop = False
        Me.蓝棋33.Tag = "33"
        '
        '蓝棋32
        '
        Me.蓝棋32.BackColor = System.Drawing.Color.Gray
        Me.蓝棋32.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋32.Location = New System.Drawing.Point(88, 84)
        Me.蓝棋32.Name = "蓝棋32"
        Me.蓝棋32.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋32.TabIndex = 83
        Me.蓝棋32.TabStop = False
        Me.蓝棋32.Tag = "32"
        Me.蓝棋32.Visible = False
        '
        '蓝棋42
        '
        Me.蓝棋42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋42.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋42.Location = New System.Drawing.Point(88, 162)
        Me.蓝棋42.Name = "蓝棋42"
        Me.蓝棋42.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋42.TabIndex = 90
        Me.蓝棋42.TabStop = False
        Me.蓝棋42.Tag = "42"
        '
        '蓝棋21
        '
        Me.蓝棋21.BackColor = System.Drawing.Color.DodgerBlue
        Me.蓝棋21.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋21.Location = New System.Drawing.Point(48, 5)
        Me.蓝棋21.Name = "蓝棋21"
        Me.蓝棋21.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋21.TabIndex = 82
        Me.蓝棋21.TabStop = False
        Me.蓝棋21.Tag = "21"
        '
        '蓝棋46
        '
        Me.蓝棋46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.蓝棋46.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋46.Location = New System.Drawing.Point(48, 201)
        Me.蓝棋46.Name = "蓝棋46"
        Me.蓝棋46.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋46.TabIndex = 91
        Me.蓝棋46.TabStop = False
        Me.蓝棋46.Tag = "46"
        '
        '蓝棋45
        '
        Me.蓝棋45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋45.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋45.Location = New System.Drawing.Point(8, 201)
        Me.蓝棋45.Name = "蓝棋45"
        Me.蓝棋45.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋45.TabIndex = 81
        Me.蓝棋45.TabStop = False
        Me.蓝棋45.Tag = "45"
        '
        '蓝棋22
        '
        Me.蓝棋22.BackColor = System.Drawing.Color.DodgerBlue
        Me.蓝棋22.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋22.Location = New System.Drawing.Point(88, 5)
        Me.蓝棋22.Name = "蓝棋22"
        Me.蓝棋22.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋22.TabIndex = 102
        Me.蓝棋22.TabStop = False
        Me.蓝棋22.Tag = "22"
        '
        '蓝棋38
        '
        Me.蓝棋38.BackColor = System.Drawing.Color.Gray
        Me.蓝棋38.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋38.Location = New System.Drawing.Point(128, 123)
        Me.蓝棋38.Name = "蓝棋38"
        Me.蓝棋38.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋38.TabIndex = 92
        Me.蓝棋38.TabStop = False
        Me.蓝棋38.Tag = "38"
        Me.蓝棋38.Visible = False
        '
        '蓝棋23
        '
        Me.蓝棋23.BackColor = System.Drawing.Color.DodgerBlue
        Me.蓝棋23.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋23.Location = New System.Drawing.Point(128, 5)
        Me.蓝棋23.Name = "蓝棋23"
        Me.蓝棋23.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋23.TabIndex = 80
        Me.蓝棋23.TabStop = False
        Me.蓝棋23.Tag = "23"
        '
        '蓝棋43
        '
        Me.蓝棋43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋43.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋43.Location = New System.Drawing.Point(128, 162)
        Me.蓝棋43.Name = "蓝棋43"
        Me.蓝棋43.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋43.TabIndex = 93
        Me.蓝棋43.TabStop = False
        Me.蓝棋43.Tag = "43"
        '
        '蓝棋27
        '
        Me.蓝棋27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋27.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋27.Location = New System.Drawing.Point(88, 45)
        Me.蓝棋27.Name = "蓝棋27"
        Me.蓝棋27.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋27.TabIndex = 79
        Me.蓝棋27.TabStop = False
        Me.蓝棋27.Tag = "27"
        '
        '蓝棋41
        '
        Me.蓝棋41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋41.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋41.Location = New System.Drawing.Point(48, 162)
        Me.蓝棋41.Name = "蓝棋41"
        Me.蓝棋41.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋41.TabIndex = 94
        Me.蓝棋41.TabStop = False
        Me.蓝棋41.Tag = "41"
        '
        '蓝棋39
        '
        Me.蓝棋39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋39.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋39.Location = New System.Drawing.Point(167, 123)
        Me.蓝棋39.Name = "蓝棋39"
        Me.蓝棋39.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋39.TabIndex = 78
        Me.蓝棋39.TabStop = False
        Me.蓝棋39.Tag = "39"
        '
        '蓝棋44
        '
        Me.蓝棋44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋44.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋44.Location = New System.Drawing.Point(167, 162)
        Me.蓝棋44.Name = "蓝棋44"
        Me.蓝棋44.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋44.TabIndex = 95
        Me.蓝棋44.TabStop = False
        Me.蓝棋44.Tag = "44"
        '
        '蓝棋47
        '
        Me.蓝棋47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋47.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋47.Location = New System.Drawing.Point(88, 201)
        Me.蓝棋47.Name = "蓝棋47"
        Me.蓝棋47.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋47.TabIndex = 77
        Me.蓝棋47.TabStop = False
        Me.蓝棋47.Tag = "47"
        '
        '蓝棋48
        '
        Me.蓝棋48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.蓝棋48.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋48.Location = New System.Drawing.Point(128, 201)
        Me.蓝棋48.Name = "蓝棋48"
        Me.蓝棋48.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋48.TabIndex = 96
        Me.蓝棋48.TabStop = False
        Me.蓝棋48.Tag = "48"
        '
        '蓝棋40
        '
        Me.蓝棋40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋40.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋40.Location = New System.Drawing.Point(8, 162)
        Me.蓝棋40.Name = "蓝棋40"
        Me.蓝棋40.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋40.TabIndex = 104
        Me.蓝棋40.TabStop = False
        Me.蓝棋40.Tag = "40"
        '
        '蓝棋24
        '
        Me.蓝棋24.BackColor = System.Drawing.Color.DodgerBlue
        Me.蓝棋24.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋24.Location = New System.Drawing.Point(167, 5)
        Me.蓝棋24.Name = "蓝棋24"
        Me.蓝棋24.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋24.TabIndex = 97
        Me.蓝棋24.TabStop = False
        Me.蓝棋24.Tag = "24"
        '
        '蓝棋30
        '
        Me.蓝棋30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋30.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋30.Location = New System.Drawing.Point(8, 84)
        Me.蓝棋30.Name = "蓝棋30"
        Me.蓝棋30.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋30.TabIndex = 105
        Me.蓝棋30.TabStop = False
        Me.蓝棋30.Tag = "30"
        '
        '蓝棋26
        '
        Me.蓝棋26.BackColor = System.Drawing.Color.Gray
        Me.蓝棋26.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋26.Location = New System.Drawing.Point(48, 45)
        Me.蓝棋26.Name = "蓝棋26"
        Me.蓝棋26.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋26.TabIndex = 98
        Me.蓝棋26.TabStop = False
        Me.蓝棋26.Tag = "26"
        Me.蓝棋26.Visible = False
        '
        '蓝棋34
        '
        Me.蓝棋34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋34.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋34.Location = New System.Drawing.Point(167, 84)
        Me.蓝棋34.Name = "蓝棋34"
        Me.蓝棋34.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋34.TabIndex = 99
        Me.蓝棋34.TabStop = False
        Me.蓝棋34.Tag = "34"
        '
        '蓝棋37
        '
        Me.蓝棋37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋37.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋37.Location = New System.Drawing.Point(88, 123)
        Me.蓝棋37.Name = "蓝棋37"
        Me.蓝棋37.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋37.TabIndex = 100
        Me.蓝棋37.TabStop = False
        Me.蓝棋37.Tag = "37"
        '
        '蓝棋35
        '
        Me.蓝棋35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋35.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋35.Location = New System.Drawing.Point(8, 123)
        Me.蓝棋35.Name = "蓝棋35"
        Me.蓝棋35.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋35.TabIndex = 101
        Me.蓝棋35.TabStop = False
        Me.蓝棋35.Tag = "35"
        '
        '蓝棋49
        '
        Me.蓝棋49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.蓝棋49.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝棋49.Location = New System.Drawing.Point(167, 201)
        Me.蓝棋49.Name = "蓝棋49"
        Me.蓝棋49.Size = New System.Drawing.Size(36, 27)
        Me.蓝棋49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.蓝棋49.TabIndex = 76
        Me.蓝棋49.TabStop = False
        Me.蓝棋49.Tag = "49"
        '
        '刷新列表
        '
        Me.刷新列表.BackColor = System.Drawing.Color.OliveDrab
        Me.刷新列表.FlatAppearance.BorderSize = 0
        Me.刷新列表.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.刷新列表.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.刷新列表.ForeColor = System.Drawing.Color.White
        Me.刷新列表.Location = New System.Drawing.Point(426, 559)
        Me.刷新列表.Margin = New System.Windows.Forms.Padding(2)
        Me.刷新列表.Name = "刷新列表"
        Me.刷新列表.Size = New System.Drawing.Size(68, 33)
        Me.刷新列表.TabIndex = 114
        Me.刷新列表.TabStop = False
        Me.刷新列表.Text = "刷新"
        Me.刷新列表.UseVisualStyleBackColor = False
        '
        '绿布局BGM
        '
        Me.绿布局BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.绿布局BGM.Controls.Add(Me.Label绿姓名)
        Me.绿布局BGM.Controls.Add(Me.绿棋20)
        Me.绿布局BGM.Controls.Add(Me.绿棋49)
        Me.绿布局BGM.Controls.Add(Me.绿棋22)
        Me.绿布局BGM.Controls.Add(Me.绿棋35)
        Me.绿布局BGM.Controls.Add(Me.绿棋37)
        Me.绿布局BGM.Controls.Add(Me.绿棋34)
        Me.绿布局BGM.Controls.Add(Me.绿棋26)
        Me.绿布局BGM.Controls.Add(Me.绿棋24)
        Me.绿布局BGM.Controls.Add(Me.绿棋48)
        Me.绿布局BGM.Controls.Add(Me.绿棋44)
        Me.绿布局BGM.Controls.Add(Me.绿棋41)
        Me.绿布局BGM.Controls.Add(Me.绿棋43)
        Me.绿布局BGM.Controls.Add(Me.绿棋38)
        Me.绿布局BGM.Controls.Add(Me.绿棋46)
        Me.绿布局BGM.Controls.Add(Me.绿棋30)
        Me.绿布局BGM.Controls.Add(Me.绿棋42)
        Me.绿布局BGM.Controls.Add(Me.绿棋33)
        Me.绿布局BGM.Controls.Add(Me.绿棋40)
        Me.绿布局BGM.Controls.Add(Me.绿棋29)
        Me.绿布局BGM.Controls.Add(Me.绿棋36)
        Me.绿布局BGM.Controls.Add(Me.绿棋47)
        Me.绿布局BGM.Controls.Add(Me.绿棋31)
        Me.绿布局BGM.Controls.Add(Me.绿棋25)
        Me.绿布局BGM.Controls.Add(Me.绿棋39)
        Me.绿布局BGM.Controls.Add(Me.绿棋28)
        Me.绿布局BGM.Controls.Add(Me.绿棋32)
        Me.绿布局BGM.Controls.Add(Me.绿棋27)
        Me.绿布局BGM.Controls.Add(Me.绿棋21)
        Me.绿布局BGM.Controls.Add(Me.绿棋45)
        Me.绿布局BGM.Controls.Add(Me.绿棋23)
        Me.绿布局BGM.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿布局BGM.Location = New System.Drawing.Point(212, 33)
        Me.绿布局BGM.Name = "绿布局BGM"
        Me.绿布局BGM.Size = New System.Drawing.Size(213, 261)
        Me.绿布局BGM.TabIndex = 115
        '
        'Label绿姓名
        '
        Me.Label绿姓名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label绿姓名.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label绿姓名.ForeColor = System.Drawing.Color.White
        Me.Label绿姓名.Location = New System.Drawing.Point(8, 231)
        Me.Label绿姓名.Name = "Label绿姓名"
        Me.Label绿姓名.Size = New System.Drawing.Size(195, 25)
        Me.Label绿姓名.TabIndex = 47
        Me.Label绿姓名.Text = "无"
        Me.Label绿姓名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label绿姓名, "复制到剪贴板")
        '
        '绿棋20
        '
        Me.绿棋20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋20.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋20.ImageLocation = ""
        Me.绿棋20.Location = New System.Drawing.Point(8, 5)
        Me.绿棋20.Name = "绿棋20"
        Me.绿棋20.Size = New System.Drawing.Size(36, 27)
        Me.绿棋20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋20.TabIndex = 73
        Me.绿棋20.TabStop = False
        Me.绿棋20.Tag = "20"
        '
        '绿棋49
        '
        Me.绿棋49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋49.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋49.Location = New System.Drawing.Point(167, 201)
        Me.绿棋49.Name = "绿棋49"
        Me.绿棋49.Size = New System.Drawing.Size(36, 27)
        Me.绿棋49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋49.TabIndex = 46
        Me.绿棋49.TabStop = False
        Me.绿棋49.Tag = "49"
        '
        '绿棋22
        '
        Me.绿棋22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋22.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋22.Location = New System.Drawing.Point(88, 5)
        Me.绿棋22.Name = "绿棋22"
        Me.绿棋22.Size = New System.Drawing.Size(36, 27)
        Me.绿棋22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋22.TabIndex = 72
        Me.绿棋22.TabStop = False
        Me.绿棋22.Tag = "22"
        '
        '绿棋35
        '
        Me.绿棋35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋35.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋35.Location = New System.Drawing.Point(8, 123)
        Me.绿棋35.Name = "绿棋35"
        Me.绿棋35.Size = New System.Drawing.Size(36, 27)
        Me.绿棋35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋35.TabIndex = 71
        Me.绿棋35.TabStop = False
        Me.绿棋35.Tag = "35"
        '
        '绿棋37
        '
        Me.绿棋37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋37.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋37.Location = New System.Drawing.Point(88, 123)
        Me.绿棋37.Name = "绿棋37"
        Me.绿棋37.Size = New System.Drawing.Size(36, 27)
        Me.绿棋37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋37.TabIndex = 70
        Me.绿棋37.TabStop = False
        Me.绿棋37.Tag = "37"
        '
        '绿棋34
        '
        Me.绿棋34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋34.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋34.Location = New System.Drawing.Point(167, 84)
        Me.绿棋34.Name = "绿棋34"
        Me.绿棋34.Size = New System.Drawing.Size(36, 27)
        Me.绿棋34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋34.TabIndex = 69
        Me.绿棋34.TabStop = False
        Me.绿棋34.Tag = "34"
        '
        '绿棋26
        '
        Me.绿棋26.BackColor = System.Drawing.Color.Gray
        Me.绿棋26.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋26.Location = New System.Drawing.Point(48, 45)
        Me.绿棋26.Name = "绿棋26"
        Me.绿棋26.Size = New System.Drawing.Size(36, 27)
        Me.绿棋26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋26.TabIndex = 68
        Me.绿棋26.TabStop = False
        Me.绿棋26.Tag = "26"
        Me.绿棋26.Visible = False
        '
        '绿棋24
        '
        Me.绿棋24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋24.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋24.Location = New System.Drawing.Point(167, 5)
        Me.绿棋24.Name = "绿棋24"
        Me.绿棋24.Size = New System.Drawing.Size(36, 27)
        Me.绿棋24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋24.TabIndex = 67
        Me.绿棋24.TabStop = False
        Me.绿棋24.Tag = "24"
        '
        '绿棋48
        '
        Me.绿棋48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋48.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋48.Location = New System.Drawing.Point(128, 201)
        Me.绿棋48.Name = "绿棋48"
        Me.绿棋48.Size = New System.Drawing.Size(36, 27)
        Me.绿棋48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋48.TabIndex = 66
        Me.绿棋48.TabStop = False
        Me.绿棋48.Tag = "48"
        '
        '绿棋44
        '
        Me.绿棋44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋44.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋44.Location = New System.Drawing.Point(167, 162)
        Me.绿棋44.Name = "绿棋44"
        Me.绿棋44.Size = New System.Drawing.Size(36, 27)
        Me.绿棋44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋44.TabIndex = 65
        Me.绿棋44.TabStop = False
        Me.绿棋44.Tag = "44"
        '
        '绿棋41
        '
        Me.绿棋41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋41.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋41.Location = New System.Drawing.Point(48, 162)
        Me.绿棋41.Name = "绿棋41"
        Me.绿棋41.Size = New System.Drawing.Size(36, 27)
        Me.绿棋41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋41.TabIndex = 64
        Me.绿棋41.TabStop = False
        Me.绿棋41.Tag = "41"
        '
        '绿棋43
        '
        Me.绿棋43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋43.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋43.Location = New System.Drawing.Point(128, 162)
        Me.绿棋43.Name = "绿棋43"
        Me.绿棋43.Size = New System.Drawing.Size(36, 27)
        Me.绿棋43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋43.TabIndex = 63
        Me.绿棋43.TabStop = False
        Me.绿棋43.Tag = "43"
        '
        '绿棋38
        '
        Me.绿棋38.BackColor = System.Drawing.Color.Gray
        Me.绿棋38.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋38.Location = New System.Drawing.Point(128, 123)
        Me.绿棋38.Name = "绿棋38"
        Me.绿棋38.Size = New System.Drawing.Size(36, 27)
        Me.绿棋38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋38.TabIndex = 62
        Me.绿棋38.TabStop = False
        Me.绿棋38.Tag = "38"
        Me.绿棋38.Visible = False
        '
        '绿棋46
        '
        Me.绿棋46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋46.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋46.Location = New System.Drawing.Point(48, 201)
        Me.绿棋46.Name = "绿棋46"
        Me.绿棋46.Size = New System.Drawing.Size(36, 27)
        Me.绿棋46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋46.TabIndex = 61
        Me.绿棋46.TabStop = False
        Me.绿棋46.Tag = "46"
        '
        '绿棋30
        '
        Me.绿棋30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋30.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋30.Location = New System.Drawing.Point(8, 84)
        Me.绿棋30.Name = "绿棋30"
        Me.绿棋30.Size = New System.Drawing.Size(36, 27)
        Me.绿棋30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋30.TabIndex = 75
        Me.绿棋30.TabStop = False
        Me.绿棋30.Tag = "30"
        '
        '绿棋42
        '
        Me.绿棋42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋42.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋42.Location = New System.Drawing.Point(88, 162)
        Me.绿棋42.Name = "绿棋42"
        Me.绿棋42.Size = New System.Drawing.Size(36, 27)
        Me.绿棋42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋42.TabIndex = 60
        Me.绿棋42.TabStop = False
        Me.绿棋42.Tag = "42"
        '
        '绿棋33
        '
        Me.绿棋33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋33.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋33.Location = New System.Drawing.Point(128, 84)
        Me.绿棋33.Name = "绿棋33"
        Me.绿棋33.Size = New System.Drawing.Size(36, 27)
        Me.绿棋33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋33.TabIndex = 59
        Me.绿棋33.TabStop = False
        Me.绿棋33.Tag = "33"
        '
        '绿棋40
        '
        Me.绿棋40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋40.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋40.Location = New System.Drawing.Point(8, 162)
        Me.绿棋40.Name = "绿棋40"
        Me.绿棋40.Size = New System.Drawing.Size(36, 27)
        Me.绿棋40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋40.TabIndex = 74
        Me.绿棋40.TabStop = False
        Me.绿棋40.Tag = "40"
        '
        '绿棋29
        '
        Me.绿棋29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋29.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋29.Location = New System.Drawing.Point(167, 45)
        Me.绿棋29.Name = "绿棋29"
        Me.绿棋29.Size = New System.Drawing.Size(36, 27)
        Me.绿棋29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋29.TabIndex = 58
        Me.绿棋29.TabStop = False
        Me.绿棋29.Tag = "29"
        '
        '绿棋36
        '
        Me.绿棋36.BackColor = System.Drawing.Color.Gray
        Me.绿棋36.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋36.Location = New System.Drawing.Point(48, 123)
        Me.绿棋36.Name = "绿棋36"
        Me.绿棋36.Size = New System.Drawing.Size(36, 27)
        Me.绿棋36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋36.TabIndex = 57
        Me.绿棋36.TabStop = False
        Me.绿棋36.Tag = "36"
        Me.绿棋36.Visible = False
        '
        '绿棋47
        '
        Me.绿棋47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋47.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋47.Location = New System.Drawing.Point(88, 201)
        Me.绿棋47.Name = "绿棋47"
        Me.绿棋47.Size = New System.Drawing.Size(36, 27)
        Me.绿棋47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋47.TabIndex = 47
        Me.绿棋47.TabStop = False
        Me.绿棋47.Tag = "47"
        '
        '绿棋31
        '
        Me.绿棋31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋31.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋31.Location = New System.Drawing.Point(48, 84)
        Me.绿棋31.Name = "绿棋31"
        Me.绿棋31.Size = New System.Drawing.Size(36, 27)
        Me.绿棋31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋31.TabIndex = 56
        Me.绿棋31.TabStop = False
        Me.绿棋31.Tag = "31"
        '
        '绿棋25
        '
        Me.绿棋25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋25.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋25.Location = New System.Drawing.Point(8, 45)
        Me.绿棋25.Name = "绿棋25"
        Me.绿棋25.Size = New System.Drawing.Size(36, 27)
        Me.绿棋25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋25.TabIndex = 55
        Me.绿棋25.TabStop = False
        Me.绿棋25.Tag = "25"
        '
        '绿棋39
        '
        Me.绿棋39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋39.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋39.Location = New System.Drawing.Point(167, 123)
        Me.绿棋39.Name = "绿棋39"
        Me.绿棋39.Size = New System.Drawing.Size(36, 27)
        Me.绿棋39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋39.TabIndex = 48
        Me.绿棋39.TabStop = False
        Me.绿棋39.Tag = "39"
        '
        '绿棋28
        '
        Me.绿棋28.BackColor = System.Drawing.Color.Gray
        Me.绿棋28.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋28.Location = New System.Drawing.Point(128, 45)
        Me.绿棋28.Name = "绿棋28"
        Me.绿棋28.Size = New System.Drawing.Size(36, 27)
        Me.绿棋28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋28.TabIndex = 54
        Me.绿棋28.TabStop = False
        Me.绿棋28.Tag = "28"
        Me.绿棋28.Visible = False
        '
        '绿棋32
        '
        Me.绿棋32.BackColor = System.Drawing.Color.Gray
        Me.绿棋32.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋32.Location = New System.Drawing.Point(88, 84)
        Me.绿棋32.Name = "绿棋32"
        Me.绿棋32.Size = New System.Drawing.Size(36, 27)
        Me.绿棋32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋32.TabIndex = 53
        Me.绿棋32.TabStop = False
        Me.绿棋32.Tag = "32"
        Me.绿棋32.Visible = False
        '
        '绿棋27
        '
        Me.绿棋27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋27.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋27.Location = New System.Drawing.Point(88, 45)
        Me.绿棋27.Name = "绿棋27"
        Me.绿棋27.Size = New System.Drawing.Size(36, 27)
        Me.绿棋27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋27.TabIndex = 49
        Me.绿棋27.TabStop = False
        Me.绿棋27.Tag = "27"
        '
        '绿棋21
        '
        Me.绿棋21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋21.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋21.Location = New System.Drawing.Point(48, 5)
        Me.绿棋21.Name = "绿棋21"
        Me.绿棋21.Size = New System.Drawing.Size(36, 27)
        Me.绿棋21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋21.TabIndex = 52
        Me.绿棋21.TabStop = False
        Me.绿棋21.Tag = "21"
        '
        '绿棋45
        '
        Me.绿棋45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.绿棋45.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋45.Location = New System.Drawing.Point(8, 201)
        Me.绿棋45.Name = "绿棋45"
        Me.绿棋45.Size = New System.Drawing.Size(36, 27)
        Me.绿棋45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋45.TabIndex = 51
        Me.绿棋45.TabStop = False
        Me.绿棋45.Tag = "45"
        '
        '绿棋23
        '
        Me.绿棋23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.绿棋23.Cursor = System.Windows.Forms.Cursors.Default
        Me.绿棋23.Location = New System.Drawing.Point(128, 5)
        Me.绿棋23.Name = "绿棋23"
        Me.绿棋23.Size = New System.Drawing.Size(36, 27)
        Me.绿棋23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.绿棋23.TabIndex = 50
        Me.绿棋23.TabStop = False
        Me.绿棋23.Tag = "23"
        '
        '导出布局
        '
        Me.导出布局.BackColor = System.Drawing.Color.OliveDrab
        Me.导出布局.FlatAppearance.BorderSize = 0
        Me.导出布局.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.导出布局.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.导出布局.ForeColor = System.Drawing.Color.White
        Me.导出布局.Location = New System.Drawing.Point(76, 559)
        Me.导出布局.Margin = New System.Windows.Forms.Padding(2)
        Me.导出布局.Name = "导出布局"
        Me.导出布局.Size = New System.Drawing.Size(66, 33)
        Me.导出布局.TabIndex = 99
        Me.导出布局.TabStop = False
        Me.导出布局.Text = "导出布局"
        Me.导出布局.UseVisualStyleBackColor = False
        '
        '红布局BGM
        '
        Me.红布局BGM.BackColor = System.Drawing.Color.Transparent
        Me.红布局BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.红布局BGM.Controls.Add(Me.Label红姓名)
        Me.红布局BGM.Controls.Add(Me.红棋49)
        Me.红布局BGM.Controls.Add(Me.红棋20)
        Me.红布局BGM.Controls.Add(Me.红棋22)
        Me.红布局BGM.Controls.Add(Me.红棋35)
        Me.红布局BGM.Controls.Add(Me.红棋37)
        Me.红布局BGM.Controls.Add(Me.红棋34)
        Me.红布局BGM.Controls.Add(Me.红棋26)
        Me.红布局BGM.Controls.Add(Me.红棋24)
        Me.红布局BGM.Controls.Add(Me.红棋48)
        Me.红布局BGM.Controls.Add(Me.红棋44)
        Me.红布局BGM.Controls.Add(Me.红棋41)
        Me.红布局BGM.Controls.Add(Me.红棋43)
        Me.红布局BGM.Controls.Add(Me.红棋38)
        Me.红布局BGM.Controls.Add(Me.红棋46)
        Me.红布局BGM.Controls.Add(Me.红棋42)
        Me.红布局BGM.Controls.Add(Me.红棋33)
        Me.红布局BGM.Controls.Add(Me.红棋29)
        Me.红布局BGM.Controls.Add(Me.红棋36)
        Me.红布局BGM.Controls.Add(Me.红棋31)
        Me.红布局BGM.Controls.Add(Me.红棋25)
        Me.红布局BGM.Controls.Add(Me.红棋28)
        Me.红布局BGM.Controls.Add(Me.红棋32)
        Me.红布局BGM.Controls.Add(Me.红棋21)
        Me.红布局BGM.Controls.Add(Me.红棋45)
        Me.红布局BGM.Controls.Add(Me.红棋23)
        Me.红布局BGM.Controls.Add(Me.红棋27)
        Me.红布局BGM.Controls.Add(Me.红棋39)
        Me.红布局BGM.Controls.Add(Me.红棋47)
        Me.红布局BGM.Controls.Add(Me.红棋40)
        Me.红布局BGM.Controls.Add(Me.红棋30)
        Me.红布局BGM.Cursor = System.Windows.Forms.Cursors.Default
        Me.红布局BGM.Location = New System.Drawing.Point(0, 33)
        Me.红布局BGM.Margin = New System.Windows.Forms.Padding(0)
        Me.红布局BGM.Name = "红布局BGM"
        Me.红布局BGM.Size = New System.Drawing.Size(213, 261)
        Me.红布局BGM.TabIndex = 0
        '
        'Label红姓名
        '
        Me.Label红姓名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label红姓名.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label红姓名.ForeColor = System.Drawing.Color.White
        Me.Label红姓名.Location = New System.Drawing.Point(8, 231)
        Me.Label红姓名.Name = "Label红姓名"
        Me.Label红姓名.Size = New System.Drawing.Size(195, 25)
        Me.Label红姓名.TabIndex = 46
        Me.Label红姓名.Text = "无"
        Me.Label红姓名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label红姓名, "复制到剪贴板")
        '
        '红棋49
        '
        Me.红棋49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋49.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋49.Location = New System.Drawing.Point(167, 201)
        Me.红棋49.Name = "红棋49"
        Me.红棋49.Size = New System.Drawing.Size(36, 27)
        Me.红棋49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋49.TabIndex = 45
        Me.红棋49.TabStop = False
        Me.红棋49.Tag = "49"
        '
        '红棋20
        '
        Me.红棋20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋20.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋20.ImageLocation = ""
        Me.红棋20.Location = New System.Drawing.Point(8, 5)
        Me.红棋20.Name = "红棋20"
        Me.红棋20.Size = New System.Drawing.Size(36, 27)
        Me.红棋20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋20.TabIndex = 45
        Me.红棋20.TabStop = False
        Me.红棋20.Tag = "20"
        '
        '红棋22
        '
        Me.红棋22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋22.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋22.Location = New System.Drawing.Point(88, 5)
        Me.红棋22.Name = "红棋22"
        Me.红棋22.Size = New System.Drawing.Size(36, 27)
        Me.红棋22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋22.TabIndex = 45
        Me.红棋22.TabStop = False
        Me.红棋22.Tag = "22"
        '
        '红棋35
        '
        Me.红棋35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋35.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋35.Location = New System.Drawing.Point(8, 123)
        Me.红棋35.Name = "红棋35"
        Me.红棋35.Size = New System.Drawing.Size(36, 27)
        Me.红棋35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋35.TabIndex = 45
        Me.红棋35.TabStop = False
        Me.红棋35.Tag = "35"
        '
        '红棋37
        '
        Me.红棋37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋37.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋37.Location = New System.Drawing.Point(88, 123)
        Me.红棋37.Name = "红棋37"
        Me.红棋37.Size = New System.Drawing.Size(36, 27)
        Me.红棋37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋37.TabIndex = 45
        Me.红棋37.TabStop = False
        Me.红棋37.Tag = "37"
        '
        '红棋34
        '
        Me.红棋34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋34.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋34.Location = New System.Drawing.Point(167, 84)
        Me.红棋34.Name = "红棋34"
        Me.红棋34.Size = New System.Drawing.Size(36, 27)
        Me.红棋34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋34.TabIndex = 45
        Me.红棋34.TabStop = False
        Me.红棋34.Tag = "34"
        '
        '红棋26
        '
        Me.红棋26.BackColor = System.Drawing.Color.Gray
        Me.红棋26.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋26.Location = New System.Drawing.Point(48, 45)
        Me.红棋26.Name = "红棋26"
        Me.红棋26.Size = New System.Drawing.Size(36, 27)
        Me.红棋26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋26.TabIndex = 45
        Me.红棋26.TabStop = False
        Me.红棋26.Tag = "26"
        Me.红棋26.Visible = False
        '
        '红棋24
        '
        Me.红棋24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋24.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋24.Location = New System.Drawing.Point(167, 5)
        Me.红棋24.Name = "红棋24"
        Me.红棋24.Size = New System.Drawing.Size(36, 27)
        Me.红棋24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋24.TabIndex = 45
        Me.红棋24.TabStop = False
        Me.红棋24.Tag = "24"
        '
        '红棋48
        '
        Me.红棋48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋48.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋48.Location = New System.Drawing.Point(128, 201)
        Me.红棋48.Name = "红棋48"
        Me.红棋48.Size = New System.Drawing.Size(36, 27)
        Me.红棋48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋48.TabIndex = 45
        Me.红棋48.TabStop = False
        Me.红棋48.Tag = "48"
        '
        '红棋44
        '
        Me.红棋44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋44.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋44.Location = New System.Drawing.Point(167, 162)
        Me.红棋44.Name = "红棋44"
        Me.红棋44.Size = New System.Drawing.Size(36, 27)
        Me.红棋44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋44.TabIndex = 45
        Me.红棋44.TabStop = False
        Me.红棋44.Tag = "44"
        '
        '红棋41
        '
        Me.红棋41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋41.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋41.Location = New System.Drawing.Point(48, 162)
        Me.红棋41.Name = "红棋41"
        Me.红棋41.Size = New System.Drawing.Size(36, 27)
        Me.红棋41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋41.TabIndex = 45
        Me.红棋41.TabStop = False
        Me.红棋41.Tag = "41"
        '
        '红棋43
        '
        Me.红棋43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋43.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋43.Location = New System.Drawing.Point(128, 162)
        Me.红棋43.Name = "红棋43"
        Me.红棋43.Size = New System.Drawing.Size(36, 27)
        Me.红棋43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋43.TabIndex = 45
        Me.红棋43.TabStop = False
        Me.红棋43.Tag = "43"
        '
        '红棋38
        '
        Me.红棋38.BackColor = System.Drawing.Color.Gray
        Me.红棋38.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋38.Location = New System.Drawing.Point(128, 123)
        Me.红棋38.Name = "红棋38"
        Me.红棋38.Size = New System.Drawing.Size(36, 27)
        Me.红棋38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋38.TabIndex = 45
        Me.红棋38.TabStop = False
        Me.红棋38.Tag = "38"
        Me.红棋38.Visible = False
        '
        '红棋46
        '
        Me.红棋46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋46.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋46.Location = New System.Drawing.Point(48, 201)
        Me.红棋46.Name = "红棋46"
        Me.红棋46.Size = New System.Drawing.Size(36, 27)
        Me.红棋46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋46.TabIndex = 45
        Me.红棋46.TabStop = False
        Me.红棋46.Tag = "46"
        '
        '红棋42
        '
        Me.红棋42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋42.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋42.Location = New System.Drawing.Point(88, 162)
        Me.红棋42.Name = "红棋42"
        Me.红棋42.Size = New System.Drawing.Size(36, 27)
        Me.红棋42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋42.TabIndex = 45
        Me.红棋42.TabStop = False
        Me.红棋42.Tag = "42"
        '
        '红棋33
        '
        Me.红棋33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋33.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋33.Location = New System.Drawing.Point(128, 84)
        Me.红棋33.Name = "红棋33"
        Me.红棋33.Size = New System.Drawing.Size(36, 27)
        Me.红棋33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋33.TabIndex = 45
        Me.红棋33.TabStop = False
        Me.红棋33.Tag = "33"
        '
        '红棋29
        '
        Me.红棋29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋29.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋29.Location = New System.Drawing.Point(167, 45)
        Me.红棋29.Name = "红棋29"
        Me.红棋29.Size = New System.Drawing.Size(36, 27)
        Me.红棋29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋29.TabIndex = 45
        Me.红棋29.TabStop = False
        Me.红棋29.Tag = "29"
        '
        '红棋36
        '
        Me.红棋36.BackColor = System.Drawing.Color.Gray
        Me.红棋36.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋36.Location = New System.Drawing.Point(48, 123)
        Me.红棋36.Name = "红棋36"
        Me.红棋36.Size = New System.Drawing.Size(36, 27)
        Me.红棋36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋36.TabIndex = 45
        Me.红棋36.TabStop = False
        Me.红棋36.Tag = "36"
        Me.红棋36.Visible = False
        '
        '红棋31
        '
        Me.红棋31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋31.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋31.Location = New System.Drawing.Point(48, 84)
        Me.红棋31.Name = "红棋31"
        Me.红棋31.Size = New System.Drawing.Size(36, 27)
        Me.红棋31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋31.TabIndex = 45
        Me.红棋31.TabStop = False
        Me.红棋31.Tag = "31"
        '
        '红棋25
        '
        Me.红棋25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋25.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋25.Location = New System.Drawing.Point(8, 45)
        Me.红棋25.Name = "红棋25"
        Me.红棋25.Size = New System.Drawing.Size(36, 27)
        Me.红棋25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋25.TabIndex = 45
        Me.红棋25.TabStop = False
        Me.红棋25.Tag = "25"
        '
        '红棋28
        '
        Me.红棋28.BackColor = System.Drawing.Color.Gray
        Me.红棋28.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋28.Location = New System.Drawing.Point(128, 45)
        Me.红棋28.Name = "红棋28"
        Me.红棋28.Size = New System.Drawing.Size(36, 27)
        Me.红棋28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋28.TabIndex = 45
        Me.红棋28.TabStop = False
        Me.红棋28.Tag = "28"
        Me.红棋28.Visible = False
        '
        '红棋32
        '
        Me.红棋32.BackColor = System.Drawing.Color.Gray
        Me.红棋32.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋32.Location = New System.Drawing.Point(88, 84)
        Me.红棋32.Name = "红棋32"
        Me.红棋32.Size = New System.Drawing.Size(36, 27)
        Me.红棋32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋32.TabIndex = 45
        Me.红棋32.TabStop = False
        Me.红棋32.Tag = "32"
        Me.红棋32.Visible = False
        '
        '红棋21
        '
        Me.红棋21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋21.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋21.Location = New System.Drawing.Point(48, 5)
        Me.红棋21.Name = "红棋21"
        Me.红棋21.Size = New System.Drawing.Size(36, 27)
        Me.红棋21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋21.TabIndex = 45
        Me.红棋21.TabStop = False
        Me.红棋21.Tag = "21"
        '
        '红棋45
        '
        Me.红棋45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋45.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋45.Location = New System.Drawing.Point(8, 201)
        Me.红棋45.Name = "红棋45"
        Me.红棋45.Size = New System.Drawing.Size(36, 27)
        Me.红棋45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋45.TabIndex = 45
        Me.红棋45.TabStop = False
        Me.红棋45.Tag = "45"
        '
        '红棋23
        '
        Me.红棋23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.红棋23.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋23.Location = New System.Drawing.Point(128, 5)
        Me.红棋23.Name = "红棋23"
        Me.红棋23.Size = New System.Drawing.Size(36, 27)
        Me.红棋23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋23.TabIndex = 45
        Me.红棋23.TabStop = False
        Me.红棋23.Tag = "23"
        '
        '红棋27
        '
        Me.红棋27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋27.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋27.Location = New System.Drawing.Point(88, 45)
        Me.红棋27.Name = "红棋27"
        Me.红棋27.Size = New System.Drawing.Size(36, 27)
        Me.红棋27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋27.TabIndex = 45
        Me.红棋27.TabStop = False
        Me.红棋27.Tag = "27"
        '
        '红棋39
        '
        Me.红棋39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋39.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋39.Location = New System.Drawing.Point(167, 123)
        Me.红棋39.Name = "红棋39"
        Me.红棋39.Size = New System.Drawing.Size(36, 27)
        Me.红棋39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋39.TabIndex = 45
        Me.红棋39.TabStop = False
        Me.红棋39.Tag = "39"
        '
        '红棋47
        '
        Me.红棋47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋47.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋47.Location = New System.Drawing.Point(88, 201)
        Me.红棋47.Name = "红棋47"
        Me.红棋47.Size = New System.Drawing.Size(36, 27)
        Me.红棋47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋47.TabIndex = 45
        Me.红棋47.TabStop = False
        Me.红棋47.Tag = "47"
        '
        '红棋40
        '
        Me.红棋40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋40.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋40.Location = New System.Drawing.Point(8, 162)
        Me.红棋40.Name = "红棋40"
        Me.红棋40.Size = New System.Drawing.Size(36, 27)
        Me.红棋40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋40.TabIndex = 45
        Me.红棋40.TabStop = False
        Me.红棋40.Tag = "40"
        '
        '红棋30
        '
        Me.红棋30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.红棋30.Cursor = System.Windows.Forms.Cursors.Default
        Me.红棋30.Location = New System.Drawing.Point(8, 84)
        Me.红棋30.Name = "红棋30"
        Me.红棋30.Size = New System.Drawing.Size(36, 27)
        Me.红棋30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.红棋30.TabIndex = 45
        Me.红棋30.TabStop = False
        Me.红棋30.Tag = "30"
        '
        'TextBox快速浏览目录
        '
        Me.TextBox快速浏览目录.BackColor = System.Drawing.Color.White
        Me.TextBox快速浏览目录.Location = New System.Drawing.Point(426, 531)
        Me.TextBox快速浏览目录.Name = "TextBox快速浏览目录"
        Me.TextBox快速浏览目录.ReadOnly = True
        Me.TextBox快速浏览目录.Size = New System.Drawing.Size(336, 23)
        Me.TextBox快速浏览目录.TabIndex = 114
        Me.TextBox快速浏览目录.Text = "C:\"
        '
        '调入复盘
        '
        Me.调入复盘.BackColor = System.Drawing.Color.DodgerBlue
        Me.调入复盘.FlatAppearance.BorderSize = 0
        Me.调入复盘.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.调入复盘.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.调入复盘.ForeColor = System.Drawing.Color.White
        Me.调入复盘.Location = New System.Drawing.Point(6, 559)
        Me.调入复盘.Margin = New System.Windows.Forms.Padding(2)
        Me.调入复盘.Name = "调入复盘"
        Me.调入复盘.Size = New System.Drawing.Size(66, 33)
        Me.调入复盘.TabIndex = 103
        Me.调入复盘.TabStop = False
        Me.调入复盘.Text = "调入复盘"
        Me.调入复盘.UseVisualStyleBackColor = False
        '
        '设置目录
        '
        Me.设置目录.BackColor = System.Drawing.Color.OliveDrab
        Me.设置目录.FlatAppearance.BorderSize = 0
        Me.设置目录.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.设置目录.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.设置目录.ForeColor = System.Drawing.Color.White
        Me.设置目录.Location = New System.Drawing.Point(233, 759)
        Me.设置目录.Margin = New System.Windows.Forms.Padding(2)
        Me.设置目录.Name = "设置目录"
        Me.设置目录.Size = New System.Drawing.Size(64, 33)
        Me.设置目录.TabIndex = 113
        Me.设置目录.TabStop = False
        Me.设置目录.Text = "设置目录"
        Me.设置目录.UseVisualStyleBackColor = False
        '
        '快速浏览
        '
        Me.快速浏览.BackColor = System.Drawing.Color.DodgerBlue
        Me.快速浏览.FlatAppearance.BorderSize = 0
        Me.快速浏览.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.快速浏览.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快速浏览.ForeColor = System.Drawing.Color.White
        Me.快速浏览.Location = New System.Drawing.Point(370, 852)
        Me.快速浏览.Margin = New System.Windows.Forms.Padding(2)
        Me.快速浏览.Name = "快速浏览"
        Me.快速浏览.Size = New System.Drawing.Size(66, 33)
        Me.快速浏览.TabIndex = 104
        Me.快速浏览.TabStop = False
        Me.快速浏览.Tag = "0"
        Me.快速浏览.Text = "快速浏览"
        Me.快速浏览.UseVisualStyleBackColor = False
        '
        '保存紫色
        '
        Me.保存紫色.BackColor = System.Drawing.Color.OliveDrab
        Me.保存紫色.Enabled = False
        Me.保存紫色.FlatAppearance.BorderSize = 0
        Me.保存紫色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.保存紫色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存紫色.ForeColor = System.Drawing.Color.White
        Me.保存紫色.Location = New System.Drawing.Point(300, 852)
        Me.保存紫色.Margin = New System.Windows.Forms.Padding(2)
        Me.保存紫色.Name = "保存紫色"
        Me.保存紫色.Size = New System.Drawing.Size(66, 33)
        Me.保存紫色.TabIndex = 102
        Me.保存紫色.TabStop = False
        Me.保存紫色.Text = "保存紫方"
        Me.保存紫色.UseVisualStyleBackColor = False
        '
        '保存蓝色
        '
        Me.保存蓝色.BackColor = System.Drawing.Color.OliveDrab
        Me.保存蓝色.Enabled = False
        Me.保存蓝色.FlatAppearance.BorderSize = 0
        Me.保存蓝色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.保存蓝色.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存蓝色.ForeColor = System.Drawing.Color.White
        Me.保存蓝色.Location = New System.Drawing.Point(230, 852)
        Me.保存蓝色.Margin = New System.Windows.Forms.Padding(2)
        Me.保存蓝色.Name = "保存蓝色"
        Me.保存蓝色.Size = New System.Drawing.Size(66, 33)
        Me.保存蓝色.TabIndex = 101
        Me.保存蓝色.TabStop = False
        Me.保存蓝色.Text = "保存蓝方"
        Me.保存蓝色.UseVisualStyleBackColor = False
        '
        '初始化棋子
        '
        Me.初始化棋子.Location = New System.Drawing.Point(13, 775)
        Me.初始化棋子.Name = "初始化棋子"
        Me.初始化棋子.Size = New System.Drawing.Size(127, 35)
        Me.初始化棋子.TabIndex = 111
        Me.初始化棋子.Text = "初始化棋子"
        Me.初始化棋子.UseVisualStyleBackColor = True
        '
        '加载复盘
        '
        Me.加载复盘.Location = New System.Drawing.Point(13, 816)
        Me.加载复盘.Name = "加载复盘"
        Me.加载复盘.Size = New System.Drawing.Size(127, 35)
        Me.加载复盘.TabIndex = 112
        Me.加载复盘.Text = "加载复盘"
        Me.加载复盘.UseVisualStyleBackColor = True
        '
        '打开对话框
        '
        Me.打开对话框.FileName = "请选择文件"
        Me.打开对话框.Filter = "布局文件(JGS)|*.jgs"
        '
        '保存复盘选择
        '
        Me.保存复盘选择.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存复盘选择.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.保存复盘选择.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.保存红方ToolStripMenuItem, Me.保存绿方ToolStripMenuItem, Me.保存蓝方ToolStripMenuItem, Me.保存紫方ToolStripMenuItem})
        Me.保存复盘选择.Name = "保存复盘选择"
        Me.保存复盘选择.Size = New System.Drawing.Size(149, 92)
        '
        '保存红方ToolStripMenuItem
        '
        Me.保存红方ToolStripMenuItem.Name = "保存红方ToolStripMenuItem"
        Me.保存红方ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.保存红方ToolStripMenuItem.Tag = "0"
        Me.保存红方ToolStripMenuItem.Text = "保存【红方】"
        '
        '保存绿方ToolStripMenuItem
        '
        Me.保存绿方ToolStripMenuItem.Name = "保存绿方ToolStripMenuItem"
        Me.保存绿方ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.保存绿方ToolStripMenuItem.Tag = "2"
        Me.保存绿方ToolStripMenuItem.Text = "保存【绿方】"
        '
        '保存蓝方ToolStripMenuItem
        '
        Me.保存蓝方ToolStripMenuItem.Name = "保存蓝方ToolStripMenuItem"
        Me.保存蓝方ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.保存蓝方ToolStripMenuItem.Tag = "1"
        Me.保存蓝方ToolStripMenuItem.Text = "保存【蓝方】"
        '
        '保存紫方ToolStripMenuItem
        '
        Me.保存紫方ToolStripMenuItem.Name = "保存紫方ToolStripMenuItem"
        Me.保存紫方ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.保存紫方ToolStripMenuItem.Tag = "3"
        Me.保存紫方ToolStripMenuItem.Text = "保存【紫方】"
        '
        '保存对话框
        '
        Me.保存对话框.FileName = "QQ四国军棋布局"
        Me.保存对话框.Filter = "布局文件(JQL)|*.jql"
        '
        '焦点
        '
        Me.焦点.Location = New System.Drawing.Point(441, 784)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(109, 35)
        Me.焦点.TabIndex = 120
        Me.焦点.Text = "焦点"
        Me.焦点.UseVisualStyleBackColor = True
        '
        '编辑布局选择
        '
        Me.编辑布局选择.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.编辑布局选择.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.编辑布局选择.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.编辑红ToolStripMenuItem, Me.编辑绿ToolStripMenuItem, Me.编辑蓝ToolStripMenuItem, Me.编辑紫ToolStripMenuItem})
        Me.编辑布局选择.Name = "保存复盘选择"
        Me.编辑布局选择.Size = New System.Drawing.Size(149, 92)
        '
        '编辑红ToolStripMenuItem
        '
        Me.编辑红ToolStripMenuItem.Name = "编辑红ToolStripMenuItem"
        Me.编辑红ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.编辑红ToolStripMenuItem.Tag = "0"
        Me.编辑红ToolStripMenuItem.Text = "编辑【红方】"
        '
        '编辑绿ToolStripMenuItem
        '
        Me.编辑绿ToolStripMenuItem.Name = "编辑绿ToolStripMenuItem"
        Me.编辑绿ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.编辑绿ToolStripMenuItem.Tag = "2"
        Me.编辑绿ToolStripMenuItem.Text = "编辑【绿方】"
        '
        '编辑蓝ToolStripMenuItem
        '
        Me.编辑蓝ToolStripMenuItem.Name = "编辑蓝ToolStripMenuItem"
        Me.编辑蓝ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.编辑蓝ToolStripMenuItem.Tag = "1"
        Me.编辑蓝ToolStripMenuItem.Text = "编辑【蓝方】"
        '
        '编辑紫ToolStripMenuItem
        '
        Me.编辑紫ToolStripMenuItem.Name = "编辑紫ToolStripMenuItem"
        Me.编辑紫ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.编辑紫ToolStripMenuItem.Tag = "3"
        Me.编辑紫ToolStripMenuItem.Text = "编辑【紫方】"
        '
        '复盘管理页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1495, 1016)
        Me.Controls.Add(Me.焦点)
        Me.Controls.Add(Me.加载复盘)
        Me.Controls.Add(Me.初始化棋子)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.保存蓝色)
        Me.Controls.Add(Me.保存紫色)
        Me.Controls.Add(Me.设置目录)
        Me.Controls.Add(Me.快速浏览)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "复盘管理页"
        Me.Text = "四国军棋复盘管理器"
        Me.ToolTip1.SetToolTip(Me, " ")
        Me.BGM.ResumeLayout(False)
        Me.Panel标题.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.目录菜单.ResumeLayout(False)
        Me.紫布局BGM.ResumeLayout(False)
        CType(Me.紫棋49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫棋38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.蓝布局BGM.ResumeLayout(False)
        CType(Me.蓝棋20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝棋49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.绿布局BGM.ResumeLayout(False)
        CType(Me.绿棋20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿棋23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.红布局BGM.ResumeLayout(False)
        CType(Me.红棋49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红棋30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.保存复盘选择.ResumeLayout(False)
        Me.编辑布局选择.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
