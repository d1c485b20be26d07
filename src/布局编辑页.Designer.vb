<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 布局编辑页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(布局编辑页))
        Me.布局BGM = New System.Windows.Forms.Panel()
        Me.棋49 = New System.Windows.Forms.PictureBox()
        Me.棋20 = New System.Windows.Forms.PictureBox()
        Me.棋22 = New System.Windows.Forms.PictureBox()
        Me.棋35 = New System.Windows.Forms.PictureBox()
        Me.棋37 = New System.Windows.Forms.PictureBox()
        Me.棋34 = New System.Windows.Forms.PictureBox()
        Me.棋26 = New System.Windows.Forms.PictureBox()
        Me.棋24 = New System.Windows.Forms.PictureBox()
        Me.棋48 = New System.Windows.Forms.PictureBox()
        Me.棋44 = New System.Windows.Forms.PictureBox()
        Me.棋41 = New System.Windows.Forms.PictureBox()
        Me.棋43 = New System.Windows.Forms.PictureBox()
        Me.棋38 = New System.Windows.Forms.PictureBox()
        Me.棋46 = New System.Windows.Forms.PictureBox()
        Me.棋42 = New System.Windows.Forms.PictureBox()
        Me.棋33 = New System.Windows.Forms.PictureBox()
        Me.棋29 = New System.Windows.Forms.PictureBox()
        Me.棋36 = New System.Windows.Forms.PictureBox()
        Me.棋31 = New System.Windows.Forms.PictureBox()
        Me.棋25 = New System.Windows.Forms.PictureBox()
        Me.棋28 = New System.Windows.Forms.PictureBox()
        Me.棋32 = New System.Windows.Forms.PictureBox()
        Me.棋21 = New System.Windows.Forms.PictureBox()
        Me.棋45 = New System.Windows.Forms.PictureBox()
        Me.棋23 = New System.Windows.Forms.PictureBox()
        Me.棋27 = New System.Windows.Forms.PictureBox()
        Me.棋39 = New System.Windows.Forms.PictureBox()
        Me.棋47 = New System.Windows.Forms.PictureBox()
        Me.棋40 = New System.Windows.Forms.PictureBox()
        Me.棋30 = New System.Windows.Forms.PictureBox()
        Me.棋边框 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.打开配置 = New System.Windows.Forms.Button()
        Me.随机布局 = New System.Windows.Forms.Button()
        Me.调入布局 = New System.Windows.Forms.Button()
        Me.保存 = New System.Windows.Forms.Button()
        Me.最小化 = New System.Windows.Forms.Button()
        Me.设置 = New System.Windows.Forms.Button()
        Me.设置BGM = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.播放声音开关 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.关联文件 = New System.Windows.Forms.Button()
        Me.焦点 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.打开对话框 = New System.Windows.Forms.OpenFileDialog()
        Me.保存对话框 = New System.Windows.Forms.SaveFileDialog()
        Me.选中闪烁 = New System.Windows.Forms.Timer(Me.components)
        Me.功能菜单 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.随机布局ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.第一列与第五列互换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第二列与第四列互换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.List20字节参数 = New System.Windows.Forms.ListBox()
        Me.获取声音及配置 = New System.Windows.Forms.Button()
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel标题 = New System.Windows.Forms.Panel()
        Me.BGM关闭 = New System.Windows.Forms.Button()
        Me.BGM标题 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox文件路径 = New System.Windows.Forms.TextBox()
        Me.TreeView目录 = New System.Windows.Forms.TreeView()
        Me.图片列表 = New System.Windows.Forms.ImageList(Me.components)
        Me.刷新列表 = New System.Windows.Forms.Button()
        Me.Label布局名称 = New System.Windows.Forms.Label()
        Me.Label布局总数 = New System.Windows.Forms.Label()
        Me.一五互换 = New System.Windows.Forms.Button()
        Me.二四互换 = New System.Windows.Forms.Button()
        Me.ListBox布局目录 = New System.Windows.Forms.ListBox()
        Me.快速浏览 = New System.Windows.Forms.Button()
        Me.选择文件夹 = New System.Windows.Forms.FolderBrowserDialog()
        Me.加载布局文件 = New System.Windows.Forms.Button()
        Me.加载布局数组 = New System.Windows.Forms.Button()
        Me.管理目录 = New System.Windows.Forms.Button()
        Me.加载TreeView = New System.Windows.Forms.Button()
        Me.Panel配置 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.删除目录 = New System.Windows.Forms.Button()
        Me.添加目录 = New System.Windows.Forms.Button()
        Me.布局BGM.SuspendLayout()
        CType(Me.棋49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.棋30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.棋边框.SuspendLayout()
        Me.设置BGM.SuspendLayout()
        Me.功能菜单.SuspendLayout()
        Me.BGM.SuspendLayout()
        Me.Panel标题.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel配置.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        '布局BGM
        '
        Me.布局BGM.AllowDrop = True
        Me.布局BGM.BackColor = System.Drawing.Color.Transparent
        Me.布局BGM.BackgroundImage = CType(resources.GetObject("布局BGM.BackgroundImage"), System.Drawing.Image)
        Me.布局BGM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.布局BGM.Controls.Add(Me.棋49)
        Me.布局BGM.Controls.Add(Me.棋20)
        Me.布局BGM.Controls.Add(Me.棋22)
        Me.布局BGM.Controls.Add(Me.棋35)
        Me.布局BGM.Controls.Add(Me.棋37)
        Me.布局BGM.Controls.Add(Me.棋34)
        Me.布局BGM.Controls.Add(Me.棋26)
        Me.布局BGM.Controls.Add(Me.棋24)
        Me.布局BGM.Controls.Add(Me.棋48)
        Me.布局BGM.Controls.Add(Me.棋44)
        Me.布局BGM.Controls.Add(Me.棋41)
        Me.布局BGM.Controls.Add(Me.棋43)
        Me.布局BGM.Controls.Add(Me.棋38)
        Me.布局BGM.Controls.Add(Me.棋46)
        Me.布局BGM.Controls.Add(Me.棋42)
        Me.布局BGM.Controls.Add(Me.棋33)
        Me.布局BGM.Controls.Add(Me.棋29)
        Me.布局BGM.Controls.Add(Me.棋36)
        Me.布局BGM.Controls.Add(Me.棋31)
        Me.布局BGM.Controls.Add(Me.棋25)
        Me.布局BGM.Controls.Add(Me.棋28)
        Me.布局BGM.Controls.Add(Me.棋32)
        Me.布局BGM.Controls.Add(Me.棋21)
        Me.布局BGM.Controls.Add(Me.棋45)
        Me.布局BGM.Controls.Add(Me.棋23)
        Me.布局BGM.Controls.Add(Me.棋27)
        Me.布局BGM.Controls.Add(Me.棋39)
        Me.布局BGM.Controls.Add(Me.棋47)
        Me.布局BGM.Controls.Add(Me.棋40)
        Me.布局BGM.Controls.Add(Me.棋30)
        Me.布局BGM.Controls.Add(Me.棋边框)
        Me.布局BGM.Location = New System.Drawing.Point(1, 36)
        Me.布局BGM.Margin = New System.Windows.Forms.Padding(0)
        Me.布局BGM.Name = "布局BGM"
        Me.布局BGM.Size = New System.Drawing.Size(210, 235)
        Me.布局BGM.TabIndex = 0
        '
        '棋49
        '
        Me.棋49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋49.Location = New System.Drawing.Point(167, 201)
        Me.棋49.Name = "棋49"
        Me.棋49.Size = New System.Drawing.Size(36, 27)
        Me.棋49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋49.TabIndex = 45
        Me.棋49.TabStop = False
        Me.棋49.Tag = "49"
        '
        '棋20
        '
        Me.棋20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋20.ImageLocation = ""
        Me.棋20.Location = New System.Drawing.Point(8, 5)
        Me.棋20.Name = "棋20"
        Me.棋20.Size = New System.Drawing.Size(36, 27)
        Me.棋20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋20.TabIndex = 45
        Me.棋20.TabStop = False
        Me.棋20.Tag = "20"
        '
        '棋22
        '
        Me.棋22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋22.Location = New System.Drawing.Point(88, 5)
        Me.棋22.Name = "棋22"
        Me.棋22.Size = New System.Drawing.Size(36, 27)
        Me.棋22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋22.TabIndex = 45
        Me.棋22.TabStop = False
        Me.棋22.Tag = "22"
        '
        '棋35
        '
        Me.棋35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋35.Location = New System.Drawing.Point(8, 123)
        Me.棋35.Name = "棋35"
        Me.棋35.Size = New System.Drawing.Size(36, 27)
        Me.棋35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋35.TabIndex = 45
        Me.棋35.TabStop = False
        Me.棋35.Tag = "35"
        '
        '棋37
        '
        Me.棋37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋37.Location = New System.Drawing.Point(88, 123)
        Me.棋37.Name = "棋37"
        Me.棋37.Size = New System.Drawing.Size(36, 27)
        Me.棋37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋37.TabIndex = 45
        Me.棋37.TabStop = False
        Me.棋37.Tag = "37"
        '
        '棋34
        '
        Me.棋34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋34.Location = New System.Drawing.Point(167, 84)
        Me.棋34.Name = "棋34"
        Me.棋34.Size = New System.Drawing.Size(36, 27)
        Me.棋34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋34.TabIndex = 45
        Me.棋34.TabStop = False
        Me.棋34.Tag = "34"
        '
        '棋26
        '
        Me.棋26.BackColor = System.Drawing.Color.Gray
        Me.棋26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋26.Location = New System.Drawing.Point(48, 45)
        Me.棋26.Name = "棋26"
        Me.棋26.Size = New System.Drawing.Size(36, 27)
        Me.棋26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋26.TabIndex = 45
        Me.棋26.TabStop = False
        Me.棋26.Tag = "26"
        Me.棋26.Visible = False
        '
        '棋24
        '
        Me.棋24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋24.Location = New System.Drawing.Point(167, 5)
        Me.棋24.Name = "棋24"
        Me.棋24.Size = New System.Drawing.Size(36, 27)
        Me.棋24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋24.TabIndex = 45
        Me.棋24.TabStop = False
        Me.棋24.Tag = "24"
        '
        '棋48
        '
        Me.棋48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.棋48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋48.Location = New System.Drawing.Point(128, 201)
        Me.棋48.Name = "棋48"
        Me.棋48.Size = New System.Drawing.Size(36, 27)
        Me.棋48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋48.TabIndex = 45
        Me.棋48.TabStop = False
        Me.棋48.Tag = "48"
        '
        '棋44
        '
        Me.棋44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋44.Location = New System.Drawing.Point(167, 162)
        Me.棋44.Name = "棋44"
        Me.棋44.Size = New System.Drawing.Size(36, 27)
        Me.棋44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋44.TabIndex = 45
        Me.棋44.TabStop = False
        Me.棋44.Tag = "44"
        '
        '棋41
        '
        Me.棋41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋41.Location = New System.Drawing.Point(48, 162)
        Me.棋41.Name = "棋41"
        Me.棋41.Size = New System.Drawing.Size(36, 27)
        Me.棋41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋41.TabIndex = 45
        Me.棋41.TabStop = False
        Me.棋41.Tag = "41"
        '
        '棋43
        '
        Me.棋43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋43.Location = New System.Drawing.Point(128, 162)
        Me.棋43.Name = "棋43"
        Me.棋43.Size = New System.Drawing.Size(36, 27)
        Me.棋43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋43.TabIndex = 45
        Me.棋43.TabStop = False
        Me.棋43.Tag = "43"
        '
        '棋38
        '
        Me.棋38.BackColor = System.Drawing.Color.Gray
        Me.棋38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋38.Location = New System.Drawing.Point(128, 123)
        Me.棋38.Name = "棋38"
        Me.棋38.Size = New System.Drawing.Size(36, 27)
        Me.棋38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋38.TabIndex = 45
        Me.棋38.TabStop = False
        Me.棋38.Tag = "38"
        Me.棋38.Visible = False
        '
        '棋46
        '
        Me.棋46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.棋46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋46.Location = New System.Drawing.Point(48, 201)
        Me.棋46.Name = "棋46"
        Me.棋46.Size = New System.Drawing.Size(36, 27)
        Me.棋46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋46.TabIndex = 45
        Me.棋46.TabStop = False
        Me.棋46.Tag = "46"
        '
        '棋42
        '
        Me.棋42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋42.Location = New System.Drawing.Point(88, 162)
        Me.棋42.Name = "棋42"
        Me.棋42.Size = New System.Drawing.Size(36, 27)
        Me.棋42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋42.TabIndex = 45
        Me.棋42.TabStop = False
        Me.棋42.Tag = "42"
        '
        '棋33
        '
        Me.棋33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋33.Location = New System.Drawing.Point(128, 84)
        Me.棋33.Name = "棋33"
        Me.棋33.Size = New System.Drawing.Size(36, 27)
        Me.棋33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋33.TabIndex = 45
        Me.棋33.TabStop = False
        Me.棋33.Tag = "33"
        '
        '棋29
        '
        Me.棋29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋29.Location = New System.Drawing.Point(167, 45)
        Me.棋29.Name = "棋29"
        Me.棋29.Size = New System.Drawing.Size(36, 27)
        Me.棋29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋29.TabIndex = 45
        Me.棋29.TabStop = False
        Me.棋29.Tag = "29"
        '
        '棋36
        '
        Me.棋36.BackColor = System.Drawing.Color.Gray
        Me.棋36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋36.Location = New System.Drawing.Point(48, 123)
        Me.棋36.Name = "棋36"
        Me.棋36.Size = New System.Drawing.Size(36, 27)
        Me.棋36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋36.TabIndex = 45
        Me.棋36.TabStop = False
        Me.棋36.Tag = "36"
        Me.棋36.Visible = False
        '
        '棋31
        '
        Me.棋31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋31.Location = New System.Drawing.Point(48, 84)
        Me.棋31.Name = "棋31"
        Me.棋31.Size = New System.Drawing.Size(36, 27)
        Me.棋31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋31.TabIndex = 45
        Me.棋31.TabStop = False
        Me.棋31.Tag = "31"
        '
        '棋25
        '
        Me.棋25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋25.Location = New System.Drawing.Point(8, 45)
        Me.棋25.Name = "棋25"
        Me.棋25.Size = New System.Drawing.Size(36, 27)
        Me.棋25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋25.TabIndex = 45
        Me.棋25.TabStop = False
        Me.棋25.Tag = "25"
        '
        '棋28
        '
        Me.棋28.BackColor = System.Drawing.Color.Gray
        Me.棋28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋28.Location = New System.Drawing.Point(128, 45)
        Me.棋28.Name = "棋28"
        Me.棋28.Size = New System.Drawing.Size(36, 27)
        Me.棋28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋28.TabIndex = 45
        Me.棋28.TabStop = False
        Me.棋28.Tag = "28"
        Me.棋28.Visible = False
        '
        '棋32
        '
        Me.棋32.BackColor = System.Drawing.Color.Gray
        Me.棋32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋32.Location = New System.Drawing.Point(88, 84)
        Me.棋32.Name = "棋32"
        Me.棋32.Size = New System.Drawing.Size(36, 27)
        Me.棋32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋32.TabIndex = 45
        Me.棋32.TabStop = False
        Me.棋32.Tag = "32"
        Me.棋32.Visible = False
        '
        '棋21
        '
        Me.棋21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋21.Location = New System.Drawing.Point(48, 5)
        Me.棋21.Name = "棋21"
        Me.棋21.Size = New System.Drawing.Size(36, 27)
        Me.棋21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋21.TabIndex = 45
        Me.棋21.TabStop = False
        Me.棋21.Tag = "21"
        '
        '棋45
        '
        Me.棋45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋45.Location = New System.Drawing.Point(8, 201)
        Me.棋45.Name = "棋45"
        Me.棋45.Size = New System.Drawing.Size(36, 27)
        Me.棋45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋45.TabIndex = 45
        Me.棋45.TabStop = False
        Me.棋45.Tag = "45"
        '
        '棋23
        '
        Me.棋23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋23.Location = New System.Drawing.Point(128, 5)
        Me.棋23.Name = "棋23"
        Me.棋23.Size = New System.Drawing.Size(36, 27)
        Me.棋23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋23.TabIndex = 45
        Me.棋23.TabStop = False
        Me.棋23.Tag = "23"
        '
        '棋27
        '
        Me.棋27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋27.Location = New System.Drawing.Point(88, 45)
        Me.棋27.Name = "棋27"
        Me.棋27.Size = New System.Drawing.Size(36, 27)
        Me.棋27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋27.TabIndex = 45
        Me.棋27.TabStop = False
        Me.棋27.Tag = "27"
        '
        '棋39
        '
        Me.棋39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋39.Location = New System.Drawing.Point(167, 123)
        Me.棋39.Name = "棋39"
        Me.棋39.Size = New System.Drawing.Size(36, 27)
        Me.棋39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋39.TabIndex = 45
        Me.棋39.TabStop = False
        Me.棋39.Tag = "39"
        '
        '棋47
        '
        Me.棋47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋47.Location = New System.Drawing.Point(88, 201)
        Me.棋47.Name = "棋47"
        Me.棋47.Size = New System.Drawing.Size(36, 27)
        Me.棋47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋47.TabIndex = 45
        Me.棋47.TabStop = False
        Me.棋47.Tag = "47"
        '
        '棋40
        '
        Me.棋40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋40.Location = New System.Drawing.Point(8, 162)
        Me.棋40.Name = "棋40"
        Me.棋40.Size = New System.Drawing.Size(36, 27)
        Me.棋40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋40.TabIndex = 45
        Me.棋40.TabStop = False
        Me.棋40.Tag = "40"
        '
        '棋30
        '
        Me.棋30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.棋30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.棋30.Location = New System.Drawing.Point(8, 84)
        Me.棋30.Name = "棋30"
        Me.棋30.Size = New System.Drawing.Size(36, 27)
        Me.棋30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.棋30.TabIndex = 45
        Me.棋30.TabStop = False
        Me.棋30.Tag = "30"
        '
        '棋边框
        '
        Me.棋边框.BackColor = System.Drawing.Color.Transparent
        Me.棋边框.Controls.Add(Me.Label6)
        Me.棋边框.Controls.Add(Me.Label2)
        Me.棋边框.Controls.Add(Me.Label5)
        Me.棋边框.Controls.Add(Me.Label3)
        Me.棋边框.Location = New System.Drawing.Point(215, 86)
        Me.棋边框.Name = "棋边框"
        Me.棋边框.Size = New System.Drawing.Size(42, 33)
        Me.棋边框.TabIndex = 110
        Me.棋边框.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, -1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(3, 33)
        Me.Label6.TabIndex = 113
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(39, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(3, 30)
        Me.Label2.TabIndex = 111
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 3)
        Me.Label5.TabIndex = 113
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 3)
        Me.Label3.TabIndex = 112
        '
        '打开配置
        '
        Me.打开配置.BackColor = System.Drawing.Color.OliveDrab
        Me.打开配置.FlatAppearance.BorderSize = 0
        Me.打开配置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.打开配置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打开配置.ForeColor = System.Drawing.Color.White
        Me.打开配置.Location = New System.Drawing.Point(143, 7)
        Me.打开配置.Margin = New System.Windows.Forms.Padding(2)
        Me.打开配置.Name = "打开配置"
        Me.打开配置.Size = New System.Drawing.Size(66, 26)
        Me.打开配置.TabIndex = 107
        Me.打开配置.TabStop = False
        Me.打开配置.Text = "设置"
        Me.打开配置.UseVisualStyleBackColor = False
        '
        '随机布局
        '
        Me.随机布局.BackColor = System.Drawing.Color.DodgerBlue
        Me.随机布局.FlatAppearance.BorderSize = 0
        Me.随机布局.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.随机布局.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.随机布局.ForeColor = System.Drawing.Color.White
        Me.随机布局.Location = New System.Drawing.Point(2, 273)
        Me.随机布局.Margin = New System.Windows.Forms.Padding(2)
        Me.随机布局.Name = "随机布局"
        Me.随机布局.Size = New System.Drawing.Size(66, 30)
        Me.随机布局.TabIndex = 105
        Me.随机布局.TabStop = False
        Me.随机布局.Text = "随机布局"
        Me.随机布局.UseVisualStyleBackColor = False
        '
        '调入布局
        '
        Me.调入布局.BackColor = System.Drawing.Color.OliveDrab
        Me.调入布局.FlatAppearance.BorderSize = 0
        Me.调入布局.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.调入布局.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.调入布局.ForeColor = System.Drawing.Color.White
        Me.调入布局.Location = New System.Drawing.Point(3, 7)
        Me.调入布局.Margin = New System.Windows.Forms.Padding(6, 2, 2, 2)
        Me.调入布局.Name = "调入布局"
        Me.调入布局.Size = New System.Drawing.Size(66, 26)
        Me.调入布局.TabIndex = 99
        Me.调入布局.TabStop = False
        Me.调入布局.Text = "调入布局"
        Me.调入布局.UseVisualStyleBackColor = False
        '
        '保存
        '
        Me.保存.BackColor = System.Drawing.Color.OliveDrab
        Me.保存.Enabled = False
        Me.保存.FlatAppearance.BorderSize = 0
        Me.保存.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.保存.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.保存.ForeColor = System.Drawing.Color.White
        Me.保存.Location = New System.Drawing.Point(73, 7)
        Me.保存.Margin = New System.Windows.Forms.Padding(2)
        Me.保存.Name = "保存"
        Me.保存.Size = New System.Drawing.Size(66, 26)
        Me.保存.TabIndex = 99
        Me.保存.TabStop = False
        Me.保存.Text = "保存"
        Me.保存.UseVisualStyleBackColor = False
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
        Me.最小化.Location = New System.Drawing.Point(474, 0)
        Me.最小化.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.最小化.Name = "最小化"
        Me.最小化.Size = New System.Drawing.Size(25, 30)
        Me.最小化.TabIndex = 20
        Me.最小化.TabStop = False
        Me.最小化.Text = "_"
        Me.最小化.UseVisualStyleBackColor = False
        '
        '设置
        '
        Me.设置.BackColor = System.Drawing.Color.OliveDrab
        Me.设置.FlatAppearance.BorderSize = 0
        Me.设置.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.设置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.设置.ForeColor = System.Drawing.Color.White
        Me.设置.Location = New System.Drawing.Point(258, 787)
        Me.设置.Margin = New System.Windows.Forms.Padding(2)
        Me.设置.Name = "设置"
        Me.设置.Size = New System.Drawing.Size(66, 30)
        Me.设置.TabIndex = 99
        Me.设置.TabStop = False
        Me.设置.Text = "功能"
        Me.设置.UseVisualStyleBackColor = False
        '
        '设置BGM
        '
        Me.设置BGM.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.设置BGM.Controls.Add(Me.Label1)
        Me.设置BGM.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.设置BGM.Location = New System.Drawing.Point(19, 826)
        Me.设置BGM.Name = "设置BGM"
        Me.设置BGM.Size = New System.Drawing.Size(200, 98)
        Me.设置BGM.TabIndex = 50
        Me.设置BGM.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 75)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "如无法正常关联，请使用管理员权限打开软件进行关联，然后右击布局.jql文件，打开方式选择默认程序即可。"
        '
        '播放声音开关
        '
        Me.播放声音开关.AutoSize = True
        Me.播放声音开关.Checked = True
        Me.播放声音开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.播放声音开关.Location = New System.Drawing.Point(175, 282)
        Me.播放声音开关.Name = "播放声音开关"
        Me.播放声音开关.Size = New System.Drawing.Size(75, 21)
        Me.播放声音开关.TabIndex = 103
        Me.播放声音开关.Text = "播放声音"
        Me.播放声音开关.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.OliveDrab
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(438, 272)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 101
        Me.Button1.TabStop = False
        Me.Button1.Text = "退出配置"
        Me.Button1.UseVisualStyleBackColor = False
        '
        '关联文件
        '
        Me.关联文件.BackColor = System.Drawing.Color.OliveDrab
        Me.关联文件.FlatAppearance.BorderSize = 0
        Me.关联文件.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.关联文件.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.关联文件.ForeColor = System.Drawing.Color.White
        Me.关联文件.Location = New System.Drawing.Point(251, 272)
        Me.关联文件.Margin = New System.Windows.Forms.Padding(2)
        Me.关联文件.Name = "关联文件"
        Me.关联文件.Size = New System.Drawing.Size(183, 30)
        Me.关联文件.TabIndex = 100
        Me.关联文件.TabStop = False
        Me.关联文件.Text = "关联布局文件"
        Me.关联文件.UseVisualStyleBackColor = False
        '
        '焦点
        '
        Me.焦点.Location = New System.Drawing.Point(595, 879)
        Me.焦点.Name = "焦点"
        Me.焦点.Size = New System.Drawing.Size(136, 45)
        Me.焦点.TabIndex = 49
        Me.焦点.Text = "焦点"
        Me.焦点.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(999, 787)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(366, 137)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "无无00 反面01 军棋02 地雷03 炸弹04 司令05 军长06 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "师长07 旅长" & _
            "08 团长09 营长10 连长11 排长12 工兵13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "布局范围20~49" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "26 2" & _
            "8 32 36 38为空"
        '
        '打开对话框
        '
        Me.打开对话框.FileName = "请选择文件"
        Me.打开对话框.Filter = "布局文件(JQL)|*.jql"
        '
        '保存对话框
        '
        Me.保存对话框.FileName = "QQ四国军棋布局"
        Me.保存对话框.Filter = "布局文件(JQL)|*.jql"
        '
        '选中闪烁
        '
        Me.选中闪烁.Interval = 333
        '
        '功能菜单
        '
        Me.功能菜单.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.功能菜单.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.随机布局ToolStripMenuItem, Me.ToolStripSeparator2, Me.第一列与第五列互换ToolStripMenuItem, Me.第二列与第四列互换ToolStripMenuItem, Me.ToolStripSeparator1, Me.设置ToolStripMenuItem})
        Me.功能菜单.Name = "功能菜单"
        Me.功能菜单.Size = New System.Drawing.Size(205, 112)
        '
        '随机布局ToolStripMenuItem
        '
        Me.随机布局ToolStripMenuItem.Name = "随机布局ToolStripMenuItem"
        Me.随机布局ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.随机布局ToolStripMenuItem.Text = "随机布局"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(201, 6)
        '
        '第一列与第五列互换ToolStripMenuItem
        '
        Me.第一列与第五列互换ToolStripMenuItem.Name = "第一列与第五列互换ToolStripMenuItem"
        Me.第一列与第五列互换ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.第一列与第五列互换ToolStripMenuItem.Text = "第一列与第五列互换"
        '
        '第二列与第四列互换ToolStripMenuItem
        '
        Me.第二列与第四列互换ToolStripMenuItem.Name = "第二列与第四列互换ToolStripMenuItem"
        Me.第二列与第四列互换ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.第二列与第四列互换ToolStripMenuItem.Text = "第二列与第四列互换"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(201, 6)
        '
        '设置ToolStripMenuItem
        '
        Me.设置ToolStripMenuItem.Name = "设置ToolStripMenuItem"
        Me.设置ToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.设置ToolStripMenuItem.Text = "设置"
        '
        'List1
        '
        Me.List1.FormattingEnabled = True
        Me.List1.ItemHeight = 12
        Me.List1.Items.AddRange(New Object() {"5", "6", "7", "7", "8", "8", "9", "9", "10", "10", "11", "11", "11", "12", "12", "12", "13", "13", "13"})
        Me.List1.Location = New System.Drawing.Point(956, 668)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(37, 256)
        Me.List1.TabIndex = 104
        '
        'List20字节参数
        '
        Me.List20字节参数.FormattingEnabled = True
        Me.List20字节参数.ItemHeight = 12
        Me.List20字节参数.Items.AddRange(New Object() {"81", "81", "71", "97", "109", "101", "32", "74", "81", "76", "32", "70", "105", "108", "101", "0", "87", "4", "0", "0"})
        Me.List20字节参数.Location = New System.Drawing.Point(919, 668)
        Me.List20字节参数.Name = "List20字节参数"
        Me.List20字节参数.Size = New System.Drawing.Size(31, 256)
        Me.List20字节参数.TabIndex = 106
        Me.List20字节参数.Tag = "JQL开头默认字节参数"
        '
        '获取声音及配置
        '
        Me.获取声音及配置.Location = New System.Drawing.Point(459, 868)
        Me.获取声音及配置.Name = "获取声音及配置"
        Me.获取声音及配置.Size = New System.Drawing.Size(130, 56)
        Me.获取声音及配置.TabIndex = 107
        Me.获取声音及配置.Text = "获取声音及配置"
        Me.获取声音及配置.UseVisualStyleBackColor = True
        '
        'BGM
        '
        Me.BGM.AllowDrop = True
        Me.BGM.BackColor = System.Drawing.Color.Black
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
        Me.BGM.Size = New System.Drawing.Size(536, 372)
        Me.BGM.TabIndex = 109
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
        Me.Panel标题.Size = New System.Drawing.Size(534, 30)
        Me.Panel标题.TabIndex = 0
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
        Me.BGM关闭.Location = New System.Drawing.Point(499, 0)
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
        Me.BGM标题.Size = New System.Drawing.Size(534, 30)
        Me.BGM标题.TabIndex = 0
        Me.BGM标题.Text = "四国军棋布局管理器"
        Me.BGM标题.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.布局BGM)
        Me.Panel3.Controls.Add(Me.TreeView目录)
        Me.Panel3.Controls.Add(Me.随机布局)
        Me.Panel3.Controls.Add(Me.刷新列表)
        Me.Panel3.Controls.Add(Me.Label布局名称)
        Me.Panel3.Controls.Add(Me.Label布局总数)
        Me.Panel3.Controls.Add(Me.打开配置)
        Me.Panel3.Controls.Add(Me.调入布局)
        Me.Panel3.Controls.Add(Me.一五互换)
        Me.Panel3.Controls.Add(Me.二四互换)
        Me.Panel3.Controls.Add(Me.保存)
        Me.Panel3.Controls.Add(Me.TextBox文件路径)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 31)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(534, 340)
        Me.Panel3.TabIndex = 1
        '
        'TextBox文件路径
        '
        Me.TextBox文件路径.BackColor = System.Drawing.Color.White
        Me.TextBox文件路径.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox文件路径.Location = New System.Drawing.Point(211, 7)
        Me.TextBox文件路径.Name = "TextBox文件路径"
        Me.TextBox文件路径.ReadOnly = True
        Me.TextBox文件路径.Size = New System.Drawing.Size(266, 26)
        Me.TextBox文件路径.TabIndex = 117
        '
        'TreeView目录
        '
        Me.TreeView目录.BackColor = System.Drawing.Color.White
        Me.TreeView目录.ImageIndex = 0
        Me.TreeView目录.ImageList = Me.图片列表
        Me.TreeView目录.Location = New System.Drawing.Point(211, 39)
        Me.TreeView目录.Name = "TreeView目录"
        Me.TreeView目录.SelectedImageIndex = 0
        Me.TreeView目录.Size = New System.Drawing.Size(317, 264)
        Me.TreeView目录.TabIndex = 113
        '
        '图片列表
        '
        Me.图片列表.ImageStream = CType(resources.GetObject("图片列表.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.图片列表.TransparentColor = System.Drawing.Color.Transparent
        Me.图片列表.Images.SetKeyName(0, "JQL0.png")
        Me.图片列表.Images.SetKeyName(1, "JQL1.png")
        Me.图片列表.Images.SetKeyName(2, "WJJ0.png")
        Me.图片列表.Images.SetKeyName(3, "WJJ3.png")
        '
        '刷新列表
        '
        Me.刷新列表.BackColor = System.Drawing.Color.OliveDrab
        Me.刷新列表.FlatAppearance.BorderSize = 0
        Me.刷新列表.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.刷新列表.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.刷新列表.ForeColor = System.Drawing.Color.White
        Me.刷新列表.Location = New System.Drawing.Point(478, 6)
        Me.刷新列表.Margin = New System.Windows.Forms.Padding(2)
        Me.刷新列表.Name = "刷新列表"
        Me.刷新列表.Size = New System.Drawing.Size(50, 28)
        Me.刷新列表.TabIndex = 114
        Me.刷新列表.TabStop = False
        Me.刷新列表.Text = "刷新"
        Me.刷新列表.UseVisualStyleBackColor = False
        '
        'Label布局名称
        '
        Me.Label布局名称.AllowDrop = True
        Me.Label布局名称.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label布局名称.ForeColor = System.Drawing.Color.White
        Me.Label布局名称.Location = New System.Drawing.Point(2, 313)
        Me.Label布局名称.Name = "Label布局名称"
        Me.Label布局名称.Size = New System.Drawing.Size(388, 18)
        Me.Label布局名称.TabIndex = 115
        Me.Label布局名称.Text = "当前布局：无"
        '
        'Label布局总数
        '
        Me.Label布局总数.AllowDrop = True
        Me.Label布局总数.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label布局总数.ForeColor = System.Drawing.Color.White
        Me.Label布局总数.Location = New System.Drawing.Point(346, 314)
        Me.Label布局总数.Name = "Label布局总数"
        Me.Label布局总数.Size = New System.Drawing.Size(182, 17)
        Me.Label布局总数.TabIndex = 116
        Me.Label布局总数.Text = "布局总数：无"
        Me.Label布局总数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '一五互换
        '
        Me.一五互换.BackColor = System.Drawing.Color.DodgerBlue
        Me.一五互换.FlatAppearance.BorderSize = 0
        Me.一五互换.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.一五互换.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.一五互换.ForeColor = System.Drawing.Color.White
        Me.一五互换.Location = New System.Drawing.Point(72, 273)
        Me.一五互换.Margin = New System.Windows.Forms.Padding(2)
        Me.一五互换.Name = "一五互换"
        Me.一五互换.Size = New System.Drawing.Size(66, 30)
        Me.一五互换.TabIndex = 101
        Me.一五互换.TabStop = False
        Me.一五互换.Text = "一五互换"
        Me.一五互换.UseVisualStyleBackColor = False
        '
        '二四互换
        '
        Me.二四互换.BackColor = System.Drawing.Color.DodgerBlue
        Me.二四互换.FlatAppearance.BorderSize = 0
        Me.二四互换.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.二四互换.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.二四互换.ForeColor = System.Drawing.Color.White
        Me.二四互换.Location = New System.Drawing.Point(142, 273)
        Me.二四互换.Margin = New System.Windows.Forms.Padding(2)
        Me.二四互换.Name = "二四互换"
        Me.二四互换.Size = New System.Drawing.Size(66, 30)
        Me.二四互换.TabIndex = 102
        Me.二四互换.TabStop = False
        Me.二四互换.Text = "二四互换"
        Me.二四互换.UseVisualStyleBackColor = False
        '
        'ListBox布局目录
        '
        Me.ListBox布局目录.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox布局目录.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox布局目录.FormattingEnabled = True
        Me.ListBox布局目录.ItemHeight = 17
        Me.ListBox布局目录.Location = New System.Drawing.Point(7, 20)
        Me.ListBox布局目录.Name = "ListBox布局目录"
        Me.ListBox布局目录.ScrollAlwaysVisible = True
        Me.ListBox布局目录.Size = New System.Drawing.Size(413, 155)
        Me.ListBox布局目录.TabIndex = 108
        Me.ListBox布局目录.Tag = "1"
        '
        '快速浏览
        '
        Me.快速浏览.BackColor = System.Drawing.Color.OliveDrab
        Me.快速浏览.FlatAppearance.BorderSize = 0
        Me.快速浏览.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.快速浏览.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.快速浏览.ForeColor = System.Drawing.Color.White
        Me.快速浏览.Location = New System.Drawing.Point(1066, 416)
        Me.快速浏览.Margin = New System.Windows.Forms.Padding(2)
        Me.快速浏览.Name = "快速浏览"
        Me.快速浏览.Size = New System.Drawing.Size(66, 30)
        Me.快速浏览.TabIndex = 109
        Me.快速浏览.TabStop = False
        Me.快速浏览.Text = "快速浏览"
        Me.快速浏览.UseVisualStyleBackColor = False
        '
        '选择文件夹
        '
        Me.选择文件夹.Description = "请选择需要快速浏览的布局文件夹"
        '
        '加载布局文件
        '
        Me.加载布局文件.Location = New System.Drawing.Point(493, 751)
        Me.加载布局文件.Name = "加载布局文件"
        Me.加载布局文件.Size = New System.Drawing.Size(151, 56)
        Me.加载布局文件.TabIndex = 111
        Me.加载布局文件.Text = "加载布局文件"
        Me.加载布局文件.UseVisualStyleBackColor = True
        '
        '加载布局数组
        '
        Me.加载布局数组.Location = New System.Drawing.Point(650, 751)
        Me.加载布局数组.Name = "加载布局数组"
        Me.加载布局数组.Size = New System.Drawing.Size(151, 56)
        Me.加载布局数组.TabIndex = 112
        Me.加载布局数组.Text = "加载布局数组"
        Me.加载布局数组.UseVisualStyleBackColor = True
        '
        '管理目录
        '
        Me.管理目录.BackColor = System.Drawing.Color.OliveDrab
        Me.管理目录.FlatAppearance.BorderSize = 0
        Me.管理目录.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.管理目录.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.管理目录.ForeColor = System.Drawing.Color.White
        Me.管理目录.Location = New System.Drawing.Point(776, 544)
        Me.管理目录.Margin = New System.Windows.Forms.Padding(2)
        Me.管理目录.Name = "管理目录"
        Me.管理目录.Size = New System.Drawing.Size(64, 30)
        Me.管理目录.TabIndex = 113
        Me.管理目录.TabStop = False
        Me.管理目录.Text = "管理目录"
        Me.管理目录.UseVisualStyleBackColor = False
        '
        '加载TreeView
        '
        Me.加载TreeView.Location = New System.Drawing.Point(345, 751)
        Me.加载TreeView.Name = "加载TreeView"
        Me.加载TreeView.Size = New System.Drawing.Size(146, 56)
        Me.加载TreeView.TabIndex = 115
        Me.加载TreeView.Text = "加载TreeView"
        Me.加载TreeView.UseVisualStyleBackColor = True
        '
        'Panel配置
        '
        Me.Panel配置.BackColor = System.Drawing.Color.White
        Me.Panel配置.Controls.Add(Me.GroupBox1)
        Me.Panel配置.Controls.Add(Me.播放声音开关)
        Me.Panel配置.Controls.Add(Me.Button1)
        Me.Panel配置.Controls.Add(Me.关联文件)
        Me.Panel配置.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel配置.Location = New System.Drawing.Point(1, 385)
        Me.Panel配置.Name = "Panel配置"
        Me.Panel配置.Size = New System.Drawing.Size(526, 304)
        Me.Panel配置.TabIndex = 116
        Me.Panel配置.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.删除目录)
        Me.GroupBox1.Controls.Add(Me.添加目录)
        Me.GroupBox1.Controls.Add(Me.ListBox布局目录)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 186)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "布局目录"
        '
        '删除目录
        '
        Me.删除目录.BackColor = System.Drawing.Color.OliveDrab
        Me.删除目录.Enabled = False
        Me.删除目录.FlatAppearance.BorderSize = 0
        Me.删除目录.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.删除目录.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.删除目录.ForeColor = System.Drawing.Color.White
        Me.删除目录.Location = New System.Drawing.Point(425, 54)
        Me.删除目录.Margin = New System.Windows.Forms.Padding(2)
        Me.删除目录.Name = "删除目录"
        Me.删除目录.Size = New System.Drawing.Size(80, 30)
        Me.删除目录.TabIndex = 115
        Me.删除目录.TabStop = False
        Me.删除目录.Text = "删除目录"
        Me.删除目录.UseVisualStyleBackColor = False
        '
        '添加目录
        '
        Me.添加目录.BackColor = System.Drawing.Color.OliveDrab
        Me.添加目录.FlatAppearance.BorderSize = 0
        Me.添加目录.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.添加目录.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.添加目录.ForeColor = System.Drawing.Color.White
        Me.添加目录.Location = New System.Drawing.Point(425, 20)
        Me.添加目录.Margin = New System.Windows.Forms.Padding(2)
        Me.添加目录.Name = "添加目录"
        Me.添加目录.Size = New System.Drawing.Size(80, 30)
        Me.添加目录.TabIndex = 114
        Me.添加目录.TabStop = False
        Me.添加目录.Text = "添加目录"
        Me.添加目录.UseVisualStyleBackColor = False
        '
        '布局编辑页
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1377, 936)
        Me.Controls.Add(Me.Panel配置)
        Me.Controls.Add(Me.加载TreeView)
        Me.Controls.Add(Me.快速浏览)
        Me.Controls.Add(Me.管理目录)
        Me.Controls.Add(Me.加载布局数组)
        Me.Controls.Add(Me.加载布局文件)
        Me.Controls.Add(Me.设置BGM)
        Me.Controls.Add(Me.BGM)
        Me.Controls.Add(Me.获取声音及配置)
        Me.Controls.Add(Me.List20字节参数)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.设置)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.焦点)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "布局编辑页"
        Me.Text = "四国军棋布局管理器"
        Me.TopMost = True
        Me.布局BGM.ResumeLayout(False)
        CType(Me.棋49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.棋30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.棋边框.ResumeLayout(False)
        Me.设置BGM.ResumeLayout(False)
        Me.功能菜单.ResumeLayout(False)
        Me.BGM.ResumeLayout(False)
        Me.Panel标题.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel配置.ResumeLayout(False)
        Me.Panel配置.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 最小化 As System.Windows.Forms.Button
    Friend WithEvents 布局BGM As System.Windows.Forms.Panel
    Friend WithEvents 棋49 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋20 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋22 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋35 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋37 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋34 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋26 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋24 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋44 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋41 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋43 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋38 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋46 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋42 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋33 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋29 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋36 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋31 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋25 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋28 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋32 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋21 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋45 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋23 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋27 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋39 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋48 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋47 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋40 As System.Windows.Forms.PictureBox
    Friend WithEvents 棋30 As System.Windows.Forms.PictureBox
    Friend WithEvents 调入布局 As System.Windows.Forms.Button
    Friend WithEvents 保存 As System.Windows.Forms.Button
    Friend WithEvents 设置 As System.Windows.Forms.Button
    Friend WithEvents 设置BGM As System.Windows.Forms.Panel
    Friend WithEvents 关联文件 As System.Windows.Forms.Button
    Friend WithEvents 焦点 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 打开对话框 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 保存对话框 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 选中闪烁 As System.Windows.Forms.Timer
    Friend WithEvents 功能菜单 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 第一列与第五列互换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第二列与第四列互换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 随机布局ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents 随机布局 As System.Windows.Forms.Button
    Friend WithEvents List20字节参数 As System.Windows.Forms.ListBox
    Friend WithEvents 打开配置 As System.Windows.Forms.Button
    Friend WithEvents 获取声音及配置 As System.Windows.Forms.Button
    Friend WithEvents 播放声音开关 As System.Windows.Forms.CheckBox
    Friend WithEvents BGM As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel标题 As System.Windows.Forms.Panel
    Friend WithEvents BGM关闭 As System.Windows.Forms.Button
    Friend WithEvents BGM标题 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents 棋边框 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 快速浏览 As System.Windows.Forms.Button
    Friend WithEvents ListBox布局目录 As System.Windows.Forms.ListBox
    Friend WithEvents 选择文件夹 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents 刷新列表 As System.Windows.Forms.Button
    Friend WithEvents Label布局名称 As System.Windows.Forms.Label
    Friend WithEvents 二四互换 As System.Windows.Forms.Button
    Friend WithEvents 一五互换 As System.Windows.Forms.Button
    Friend WithEvents 加载布局文件 As System.Windows.Forms.Button
    Friend WithEvents 加载布局数组 As System.Windows.Forms.Button
    Friend WithEvents Label布局总数 As System.Windows.Forms.Label
    Friend WithEvents TreeView目录 As System.Windows.Forms.TreeView
    Friend WithEvents 管理目录 As System.Windows.Forms.Button
    Friend WithEvents 加载TreeView As System.Windows.Forms.Button
    Friend WithEvents 图片列表 As System.Windows.Forms.ImageList
    Friend WithEvents TextBox文件路径 As System.Windows.Forms.TextBox
    Friend WithEvents Panel配置 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 删除目录 As System.Windows.Forms.Button
    Friend WithEvents 添加目录 As System.Windows.Forms.Button
End Class
