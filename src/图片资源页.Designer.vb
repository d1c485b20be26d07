<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 图片资源页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(图片资源页))
        Me.会员用户图标 = New System.Windows.Forms.PictureBox()
        Me.普通用户图标 = New System.Windows.Forms.PictureBox()
        Me.收起状态图标 = New System.Windows.Forms.PictureBox()
        Me.展开状态图标 = New System.Windows.Forms.PictureBox()
        Me.重记图标 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图1 = New System.Windows.Forms.PictureBox()
        Me.明记图标39 = New System.Windows.Forms.PictureBox()
        Me.更多图标 = New System.Windows.Forms.PictureBox()
        Me.标记图标 = New System.Windows.Forms.PictureBox()
        Me.换色图标 = New System.Windows.Forms.PictureBox()
        Me.明记图标38 = New System.Windows.Forms.PictureBox()
        Me.明记图标37 = New System.Windows.Forms.PictureBox()
        Me.明记图标40 = New System.Windows.Forms.PictureBox()
        Me.明记图标 = New System.Windows.Forms.FlowLayoutPanel()
        Me.明记图标36 = New System.Windows.Forms.PictureBox()
        Me.明记图标35 = New System.Windows.Forms.PictureBox()
        Me.明记图标34 = New System.Windows.Forms.PictureBox()
        Me.明记图标33 = New System.Windows.Forms.PictureBox()
        Me.明记图标32 = New System.Windows.Forms.PictureBox()
        Me.明记图标01 = New System.Windows.Forms.PictureBox()
        Me.明记图标00 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.紫色棋子格子图标 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋子格子图标 = New System.Windows.Forms.PictureBox()
        Me.绿色棋子格子图标 = New System.Windows.Forms.PictureBox()
        Me.红色棋子格子图标 = New System.Windows.Forms.PictureBox()
        Me.紫色棋子菱形图标 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋子菱形图标 = New System.Windows.Forms.PictureBox()
        Me.绿色棋子菱形图标 = New System.Windows.Forms.PictureBox()
        Me.红色棋子菱形图标 = New System.Windows.Forms.PictureBox()
        Me.紫色棋子 = New System.Windows.Forms.PictureBox()
        Me.紫色棋子波浪图标 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋子波浪图标 = New System.Windows.Forms.PictureBox()
        Me.紫色棋子默认图标 = New System.Windows.Forms.PictureBox()
        Me.绿色棋子波浪图标 = New System.Windows.Forms.PictureBox()
        Me.红色棋子 = New System.Windows.Forms.PictureBox()
        Me.红色棋子波浪图标 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋子默认图标 = New System.Windows.Forms.PictureBox()
        Me.绿色棋子 = New System.Windows.Forms.PictureBox()
        Me.绿色棋子默认图标 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋子 = New System.Windows.Forms.PictureBox()
        Me.红色棋子默认图标 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.红色棋图1 = New System.Windows.Forms.PictureBox()
        Me.红色棋图2 = New System.Windows.Forms.PictureBox()
        Me.红色棋图3 = New System.Windows.Forms.PictureBox()
        Me.红色棋图4 = New System.Windows.Forms.PictureBox()
        Me.红色棋图5 = New System.Windows.Forms.PictureBox()
        Me.红色棋图6 = New System.Windows.Forms.PictureBox()
        Me.红色棋图7 = New System.Windows.Forms.PictureBox()
        Me.红色棋图8 = New System.Windows.Forms.PictureBox()
        Me.红色棋图9 = New System.Windows.Forms.PictureBox()
        Me.红色棋图10 = New System.Windows.Forms.PictureBox()
        Me.红色棋图11 = New System.Windows.Forms.PictureBox()
        Me.红色棋图12 = New System.Windows.Forms.PictureBox()
        Me.空白棋图 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图12 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图11 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图10 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图9 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图8 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图7 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图6 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图5 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图4 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图3 = New System.Windows.Forms.PictureBox()
        Me.绿色棋图2 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图1 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图2 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图3 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图4 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图5 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图6 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图7 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图8 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图9 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图10 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图11 = New System.Windows.Forms.PictureBox()
        Me.蓝色棋图12 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图1 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图2 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图3 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图4 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图5 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图6 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图7 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图8 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图9 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图10 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图11 = New System.Windows.Forms.PictureBox()
        Me.紫色棋图12 = New System.Windows.Forms.PictureBox()
        CType(Me.会员用户图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.普通用户图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.收起状态图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展开状态图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.重记图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.更多图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.标记图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.换色图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.明记图标.SuspendLayout()
        CType(Me.明记图标36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明记图标00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.紫色棋子格子图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋子格子图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋子格子图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋子格子图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋子菱形图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋子菱形图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋子菱形图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋子菱形图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋子, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋子波浪图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋子波浪图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋子默认图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋子波浪图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋子, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋子波浪图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋子默认图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋子, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋子默认图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋子, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋子默认图标, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.红色棋图1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.红色棋图12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.空白棋图, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.绿色棋图2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝色棋图12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.紫色棋图12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '会员用户图标
        '
        Me.会员用户图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.会员用户图标.Image = CType(resources.GetObject("会员用户图标.Image"), System.Drawing.Image)
        Me.会员用户图标.Location = New System.Drawing.Point(68, 196)
        Me.会员用户图标.Name = "会员用户图标"
        Me.会员用户图标.Size = New System.Drawing.Size(50, 50)
        Me.会员用户图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.会员用户图标.TabIndex = 130
        Me.会员用户图标.TabStop = False
        '
        '普通用户图标
        '
        Me.普通用户图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.普通用户图标.Image = CType(resources.GetObject("普通用户图标.Image"), System.Drawing.Image)
        Me.普通用户图标.Location = New System.Drawing.Point(12, 196)
        Me.普通用户图标.Name = "普通用户图标"
        Me.普通用户图标.Size = New System.Drawing.Size(50, 50)
        Me.普通用户图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.普通用户图标.TabIndex = 131
        Me.普通用户图标.TabStop = False
        '
        '收起状态图标
        '
        Me.收起状态图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.收起状态图标.Image = CType(resources.GetObject("收起状态图标.Image"), System.Drawing.Image)
        Me.收起状态图标.Location = New System.Drawing.Point(236, 12)
        Me.收起状态图标.Name = "收起状态图标"
        Me.收起状态图标.Size = New System.Drawing.Size(50, 50)
        Me.收起状态图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.收起状态图标.TabIndex = 129
        Me.收起状态图标.TabStop = False
        '
        '展开状态图标
        '
        Me.展开状态图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.展开状态图标.Image = CType(resources.GetObject("展开状态图标.Image"), System.Drawing.Image)
        Me.展开状态图标.Location = New System.Drawing.Point(180, 12)
        Me.展开状态图标.Name = "展开状态图标"
        Me.展开状态图标.Size = New System.Drawing.Size(50, 50)
        Me.展开状态图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.展开状态图标.TabIndex = 128
        Me.展开状态图标.TabStop = False
        '
        '重记图标
        '
        Me.重记图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.重记图标.Image = CType(resources.GetObject("重记图标.Image"), System.Drawing.Image)
        Me.重记图标.Location = New System.Drawing.Point(12, 12)
        Me.重记图标.Name = "重记图标"
        Me.重记图标.Size = New System.Drawing.Size(50, 50)
        Me.重记图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.重记图标.TabIndex = 132
        Me.重记图标.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(10, 697)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 133
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(18, 705)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 134
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(26, 713)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 135
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(34, 721)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 136
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(42, 729)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 137
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(50, 737)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 138
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(58, 745)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 139
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(66, 753)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 140
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(74, 761)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 141
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(82, 769)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 142
        Me.PictureBox10.TabStop = False
        '
        '绿色棋图1
        '
        Me.绿色棋图1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图1.Image = CType(resources.GetObject("绿色棋图1.Image"), System.Drawing.Image)
        Me.绿色棋图1.Location = New System.Drawing.Point(3, 69)
        Me.绿色棋图1.Name = "绿色棋图1"
        Me.绿色棋图1.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图1.TabIndex = 143
        Me.绿色棋图1.TabStop = False
        Me.绿色棋图1.Tag = "5"
        '
        '明记图标39
        '
        Me.明记图标39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标39.Image = CType(resources.GetObject("明记图标39.Image"), System.Drawing.Image)
        Me.明记图标39.InitialImage = CType(resources.GetObject("明记图标39.InitialImage"), System.Drawing.Image)
        Me.明记图标39.Location = New System.Drawing.Point(36, 2)
        Me.明记图标39.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标39.Name = "明记图标39"
        Me.明记图标39.Size = New System.Drawing.Size(30, 30)
        Me.明记图标39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标39.TabIndex = 144
        Me.明记图标39.TabStop = False
        '
        '更多图标
        '
        Me.更多图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.更多图标.Image = CType(resources.GetObject("更多图标.Image"), System.Drawing.Image)
        Me.更多图标.Location = New System.Drawing.Point(292, 12)
        Me.更多图标.Name = "更多图标"
        Me.更多图标.Size = New System.Drawing.Size(50, 50)
        Me.更多图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.更多图标.TabIndex = 145
        Me.更多图标.TabStop = False
        '
        '标记图标
        '
        Me.标记图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.标记图标.Image = CType(resources.GetObject("标记图标.Image"), System.Drawing.Image)
        Me.标记图标.Location = New System.Drawing.Point(124, 12)
        Me.标记图标.Name = "标记图标"
        Me.标记图标.Size = New System.Drawing.Size(50, 50)
        Me.标记图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.标记图标.TabIndex = 146
        Me.标记图标.TabStop = False
        '
        '换色图标
        '
        Me.换色图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.换色图标.Image = CType(resources.GetObject("换色图标.Image"), System.Drawing.Image)
        Me.换色图标.Location = New System.Drawing.Point(68, 12)
        Me.换色图标.Name = "换色图标"
        Me.换色图标.Size = New System.Drawing.Size(50, 50)
        Me.换色图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.换色图标.TabIndex = 147
        Me.换色图标.TabStop = False
        '
        '明记图标38
        '
        Me.明记图标38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标38.Image = CType(resources.GetObject("明记图标38.Image"), System.Drawing.Image)
        Me.明记图标38.InitialImage = CType(resources.GetObject("明记图标38.InitialImage"), System.Drawing.Image)
        Me.明记图标38.Location = New System.Drawing.Point(70, 2)
        Me.明记图标38.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标38.Name = "明记图标38"
        Me.明记图标38.Size = New System.Drawing.Size(30, 30)
        Me.明记图标38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标38.TabIndex = 144
        Me.明记图标38.TabStop = False
        '
        '明记图标37
        '
        Me.明记图标37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标37.Image = CType(resources.GetObject("明记图标37.Image"), System.Drawing.Image)
        Me.明记图标37.InitialImage = CType(resources.GetObject("明记图标37.InitialImage"), System.Drawing.Image)
        Me.明记图标37.Location = New System.Drawing.Point(104, 2)
        Me.明记图标37.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标37.Name = "明记图标37"
        Me.明记图标37.Size = New System.Drawing.Size(30, 30)
        Me.明记图标37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标37.TabIndex = 144
        Me.明记图标37.TabStop = False
        '
        '明记图标40
        '
        Me.明记图标40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标40.Image = CType(resources.GetObject("明记图标40.Image"), System.Drawing.Image)
        Me.明记图标40.InitialImage = CType(resources.GetObject("明记图标40.InitialImage"), System.Drawing.Image)
        Me.明记图标40.Location = New System.Drawing.Point(2, 2)
        Me.明记图标40.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标40.Name = "明记图标40"
        Me.明记图标40.Size = New System.Drawing.Size(30, 30)
        Me.明记图标40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标40.TabIndex = 144
        Me.明记图标40.TabStop = False
        '
        '明记图标
        '
        Me.明记图标.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标.Controls.Add(Me.明记图标40)
        Me.明记图标.Controls.Add(Me.明记图标39)
        Me.明记图标.Controls.Add(Me.明记图标38)
        Me.明记图标.Controls.Add(Me.明记图标37)
        Me.明记图标.Controls.Add(Me.明记图标36)
        Me.明记图标.Controls.Add(Me.明记图标35)
        Me.明记图标.Controls.Add(Me.明记图标34)
        Me.明记图标.Controls.Add(Me.明记图标33)
        Me.明记图标.Controls.Add(Me.明记图标32)
        Me.明记图标.Controls.Add(Me.明记图标01)
        Me.明记图标.Controls.Add(Me.明记图标00)
        Me.明记图标.Location = New System.Drawing.Point(448, 308)
        Me.明记图标.Name = "明记图标"
        Me.明记图标.Size = New System.Drawing.Size(206, 75)
        Me.明记图标.TabIndex = 148
        '
        '明记图标36
        '
        Me.明记图标36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标36.Image = CType(resources.GetObject("明记图标36.Image"), System.Drawing.Image)
        Me.明记图标36.InitialImage = CType(resources.GetObject("明记图标36.InitialImage"), System.Drawing.Image)
        Me.明记图标36.Location = New System.Drawing.Point(138, 2)
        Me.明记图标36.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标36.Name = "明记图标36"
        Me.明记图标36.Size = New System.Drawing.Size(30, 30)
        Me.明记图标36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标36.TabIndex = 145
        Me.明记图标36.TabStop = False
        '
        '明记图标35
        '
        Me.明记图标35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标35.Image = CType(resources.GetObject("明记图标35.Image"), System.Drawing.Image)
        Me.明记图标35.InitialImage = CType(resources.GetObject("明记图标35.InitialImage"), System.Drawing.Image)
        Me.明记图标35.Location = New System.Drawing.Point(172, 2)
        Me.明记图标35.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标35.Name = "明记图标35"
        Me.明记图标35.Size = New System.Drawing.Size(30, 30)
        Me.明记图标35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标35.TabIndex = 146
        Me.明记图标35.TabStop = False
        '
        '明记图标34
        '
        Me.明记图标34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标34.Image = CType(resources.GetObject("明记图标34.Image"), System.Drawing.Image)
        Me.明记图标34.InitialImage = CType(resources.GetObject("明记图标34.InitialImage"), System.Drawing.Image)
        Me.明记图标34.Location = New System.Drawing.Point(2, 36)
        Me.明记图标34.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标34.Name = "明记图标34"
        Me.明记图标34.Size = New System.Drawing.Size(30, 30)
        Me.明记图标34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标34.TabIndex = 147
        Me.明记图标34.TabStop = False
        '
        '明记图标33
        '
        Me.明记图标33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标33.Image = CType(resources.GetObject("明记图标33.Image"), System.Drawing.Image)
        Me.明记图标33.InitialImage = CType(resources.GetObject("明记图标33.InitialImage"), System.Drawing.Image)
        Me.明记图标33.Location = New System.Drawing.Point(36, 36)
        Me.明记图标33.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标33.Name = "明记图标33"
        Me.明记图标33.Size = New System.Drawing.Size(30, 30)
        Me.明记图标33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标33.TabIndex = 148
        Me.明记图标33.TabStop = False
        '
        '明记图标32
        '
        Me.明记图标32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标32.Image = CType(resources.GetObject("明记图标32.Image"), System.Drawing.Image)
        Me.明记图标32.InitialImage = CType(resources.GetObject("明记图标32.InitialImage"), System.Drawing.Image)
        Me.明记图标32.Location = New System.Drawing.Point(70, 36)
        Me.明记图标32.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标32.Name = "明记图标32"
        Me.明记图标32.Size = New System.Drawing.Size(30, 30)
        Me.明记图标32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标32.TabIndex = 149
        Me.明记图标32.TabStop = False
        '
        '明记图标01
        '
        Me.明记图标01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标01.Image = CType(resources.GetObject("明记图标01.Image"), System.Drawing.Image)
        Me.明记图标01.InitialImage = CType(resources.GetObject("明记图标01.InitialImage"), System.Drawing.Image)
        Me.明记图标01.Location = New System.Drawing.Point(104, 36)
        Me.明记图标01.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标01.Name = "明记图标01"
        Me.明记图标01.Size = New System.Drawing.Size(30, 30)
        Me.明记图标01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标01.TabIndex = 150
        Me.明记图标01.TabStop = False
        '
        '明记图标00
        '
        Me.明记图标00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明记图标00.Image = CType(resources.GetObject("明记图标00.Image"), System.Drawing.Image)
        Me.明记图标00.InitialImage = CType(resources.GetObject("明记图标00.InitialImage"), System.Drawing.Image)
        Me.明记图标00.Location = New System.Drawing.Point(138, 36)
        Me.明记图标00.Margin = New System.Windows.Forms.Padding(2)
        Me.明记图标00.Name = "明记图标00"
        Me.明记图标00.Size = New System.Drawing.Size(30, 30)
        Me.明记图标00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.明记图标00.TabIndex = 151
        Me.明记图标00.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.紫色棋子格子图标)
        Me.GroupBox5.Controls.Add(Me.蓝色棋子格子图标)
        Me.GroupBox5.Controls.Add(Me.绿色棋子格子图标)
        Me.GroupBox5.Controls.Add(Me.红色棋子格子图标)
        Me.GroupBox5.Controls.Add(Me.紫色棋子菱形图标)
        Me.GroupBox5.Controls.Add(Me.蓝色棋子菱形图标)
        Me.GroupBox5.Controls.Add(Me.绿色棋子菱形图标)
        Me.GroupBox5.Controls.Add(Me.红色棋子菱形图标)
        Me.GroupBox5.Controls.Add(Me.紫色棋子)
        Me.GroupBox5.Controls.Add(Me.紫色棋子波浪图标)
        Me.GroupBox5.Controls.Add(Me.蓝色棋子波浪图标)
        Me.GroupBox5.Controls.Add(Me.紫色棋子默认图标)
        Me.GroupBox5.Controls.Add(Me.绿色棋子波浪图标)
        Me.GroupBox5.Controls.Add(Me.红色棋子)
        Me.GroupBox5.Controls.Add(Me.红色棋子波浪图标)
        Me.GroupBox5.Controls.Add(Me.蓝色棋子默认图标)
        Me.GroupBox5.Controls.Add(Me.绿色棋子)
        Me.GroupBox5.Controls.Add(Me.绿色棋子默认图标)
        Me.GroupBox5.Controls.Add(Me.蓝色棋子)
        Me.GroupBox5.Controls.Add(Me.红色棋子默认图标)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(448, 35)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(166, 211)
        Me.GroupBox5.TabIndex = 149
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "棋子样式"
        '
        '紫色棋子格子图标
        '
        Me.紫色棋子格子图标.Image = CType(resources.GetObject("紫色棋子格子图标.Image"), System.Drawing.Image)
        Me.紫色棋子格子图标.Location = New System.Drawing.Point(120, 166)
        Me.紫色棋子格子图标.Name = "紫色棋子格子图标"
        Me.紫色棋子格子图标.Size = New System.Drawing.Size(28, 28)
        Me.紫色棋子格子图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.紫色棋子格子图标.TabIndex = 24
        Me.紫色棋子格子图标.TabStop = False
        '
        '蓝色棋子格子图标
        '
        Me.蓝色棋子格子图标.Image = CType(resources.GetObject("蓝色棋子格子图标.Image"), System.Drawing.Image)
        Me.蓝色棋子格子图标.Location = New System.Drawing.Point(84, 166)
        Me.蓝色棋子格子图标.Name = "蓝色棋子格子图标"
        Me.蓝色棋子格子图标.Size = New System.Drawing.Size(28, 28)
        Me.蓝色棋子格子图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.蓝色棋子格子图标.TabIndex = 23
        Me.蓝色棋子格子图标.TabStop = False
        '
        '绿色棋子格子图标
        '
        Me.绿色棋子格子图标.Image = CType(resources.GetObject("绿色棋子格子图标.Image"), System.Drawing.Image)
        Me.绿色棋子格子图标.Location = New System.Drawing.Point(48, 166)
        Me.绿色棋子格子图标.Name = "绿色棋子格子图标"
        Me.绿色棋子格子图标.Size = New System.Drawing.Size(28, 28)
        Me.绿色棋子格子图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.绿色棋子格子图标.TabIndex = 22
        Me.绿色棋子格子图标.TabStop = False
        '
        '红色棋子格子图标
        '
        Me.红色棋子格子图标.Image = CType(resources.GetObject("红色棋子格子图标.Image"), System.Drawing.Image)
        Me.红色棋子格子图标.Location = New System.Drawing.Point(12, 166)
        Me.红色棋子格子图标.Name = "红色棋子格子图标"
        Me.红色棋子格子图标.Size = New System.Drawing.Size(28, 28)
        Me.红色棋子格子图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋子格子图标.TabIndex = 21
        Me.红色棋子格子图标.TabStop = False
        '
        '紫色棋子菱形图标
        '
        Me.紫色棋子菱形图标.Image = CType(resources.GetObject("紫色棋子菱形图标.Image"), System.Drawing.Image)
        Me.紫色棋子菱形图标.Location = New System.Drawing.Point(120, 132)
        Me.紫色棋子菱形图标.Name = "紫色棋子菱形图标"
        Me.紫色棋子菱形图标.Size = New System.Drawing.Size(28, 28)
        Me.紫色棋子菱形图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.紫色棋子菱形图标.TabIndex = 20
        Me.紫色棋子菱形图标.TabStop = False
        '
        '蓝色棋子菱形图标
        '
        Me.蓝色棋子菱形图标.Image = CType(resources.GetObject("蓝色棋子菱形图标.Image"), System.Drawing.Image)
        Me.蓝色棋子菱形图标.Location = New System.Drawing.Point(84, 132)
        Me.蓝色棋子菱形图标.Name = "蓝色棋子菱形图标"
        Me.蓝色棋子菱形图标.Size = New System.Drawing.Size(28, 28)
        Me.蓝色棋子菱形图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.蓝色棋子菱形图标.TabIndex = 19
        Me.蓝色棋子菱形图标.TabStop = False
        '
        '绿色棋子菱形图标
        '
        Me.绿色棋子菱形图标.Image = CType(resources.GetObject("绿色棋子菱形图标.Image"), System.Drawing.Image)
        Me.绿色棋子菱形图标.Location = New System.Drawing.Point(48, 132)
        Me.绿色棋子菱形图标.Name = "绿色棋子菱形图标"
        Me.绿色棋子菱形图标.Size = New System.Drawing.Size(28, 28)
        Me.绿色棋子菱形图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.绿色棋子菱形图标.TabIndex = 18
        Me.绿色棋子菱形图标.TabStop = False
        '
        '红色棋子菱形图标
        '
        Me.红色棋子菱形图标.Image = CType(resources.GetObject("红色棋子菱形图标.Image"), System.Drawing.Image)
        Me.红色棋子菱形图标.Location = New System.Drawing.Point(12, 132)
        Me.红色棋子菱形图标.Name = "红色棋子菱形图标"
        Me.红色棋子菱形图标.Size = New System.Drawing.Size(28, 28)
        Me.红色棋子菱形图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋子菱形图标.TabIndex = 17
        Me.红色棋子菱形图标.TabStop = False
        '
        '紫色棋子
        '
        Me.紫色棋子.Location = New System.Drawing.Point(120, 26)
        Me.紫色棋子.Name = "紫色棋子"
        Me.紫色棋子.Size = New System.Drawing.Size(28, 28)
        Me.紫色棋子.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.紫色棋子.TabIndex = 3
        Me.紫色棋子.TabStop = False
        '
        '紫色棋子波浪图标
        '
        Me.紫色棋子波浪图标.Image = CType(resources.GetObject("紫色棋子波浪图标.Image"), System.Drawing.Image)
        Me.紫色棋子波浪图标.Location = New System.Drawing.Point(120, 96)
        Me.紫色棋子波浪图标.Name = "紫色棋子波浪图标"
        Me.紫色棋子波浪图标.Size = New System.Drawing.Size(28, 28)
        Me.紫色棋子波浪图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.紫色棋子波浪图标.TabIndex = 12
        Me.紫色棋子波浪图标.TabStop = False
        '
        '蓝色棋子波浪图标
        '
        Me.蓝色棋子波浪图标.Image = CType(resources.GetObject("蓝色棋子波浪图标.Image"), System.Drawing.Image)
        Me.蓝色棋子波浪图标.Location = New System.Drawing.Point(84, 96)
        Me.蓝色棋子波浪图标.Name = "蓝色棋子波浪图标"
        Me.蓝色棋子波浪图标.Size = New System.Drawing.Size(28, 28)
        Me.蓝色棋子波浪图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.蓝色棋子波浪图标.TabIndex = 11
        Me.蓝色棋子波浪图标.TabStop = False
        '
        '紫色棋子默认图标
        '
        Me.紫色棋子默认图标.Image = CType(resources.GetObject("紫色棋子默认图标.Image"), System.Drawing.Image)
        Me.紫色棋子默认图标.Location = New System.Drawing.Point(120, 62)
        Me.紫色棋子默认图标.Name = "紫色棋子默认图标"
        Me.紫色棋子默认图标.Size = New System.Drawing.Size(28, 28)
        Me.紫色棋子默认图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.紫色棋子默认图标.TabIndex = 16
        Me.紫色棋子默认图标.TabStop = False
        '
        '绿色棋子波浪图标
        '
        Me.绿色棋子波浪图标.Image = CType(resources.GetObject("绿色棋子波浪图标.Image"), System.Drawing.Image)
        Me.绿色棋子波浪图标.Location = New System.Drawing.Point(48, 96)
        Me.绿色棋子波浪图标.Name = "绿色棋子波浪图标"
        Me.绿色棋子波浪图标.Size = New System.Drawing.Size(28, 28)
        Me.绿色棋子波浪图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.绿色棋子波浪图标.TabIndex = 10
        Me.绿色棋子波浪图标.TabStop = False
        '
        '红色棋子
        '
        Me.红色棋子.Location = New System.Drawing.Point(12, 26)
        Me.红色棋子.Name = "红色棋子"
        Me.红色棋子.Size = New System.Drawing.Size(28, 28)
        Me.红色棋子.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋子.TabIndex = 0
        Me.红色棋子.TabStop = False
        '
        '红色棋子波浪图标
        '
        Me.红色棋子波浪图标.Image = CType(resources.GetObject("红色棋子波浪图标.Image"), System.Drawing.Image)
        Me.红色棋子波浪图标.Location = New System.Drawing.Point(12, 96)
        Me.红色棋子波浪图标.Name = "红色棋子波浪图标"
        Me.红色棋子波浪图标.Size = New System.Drawing.Size(28, 28)
        Me.红色棋子波浪图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋子波浪图标.TabIndex = 9
        Me.红色棋子波浪图标.TabStop = False
        '
        '蓝色棋子默认图标
        '
        Me.蓝色棋子默认图标.Image = CType(resources.GetObject("蓝色棋子默认图标.Image"), System.Drawing.Image)
        Me.蓝色棋子默认图标.Location = New System.Drawing.Point(84, 62)
        Me.蓝色棋子默认图标.Name = "蓝色棋子默认图标"
        Me.蓝色棋子默认图标.Size = New System.Drawing.Size(28, 28)
        Me.蓝色棋子默认图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.蓝色棋子默认图标.TabIndex = 15
        Me.蓝色棋子默认图标.TabStop = False
        '
        '绿色棋子
        '
        Me.绿色棋子.Location = New System.Drawing.Point(48, 26)
        Me.绿色棋子.Name = "绿色棋子"
        Me.绿色棋子.Size = New System.Drawing.Size(28, 28)
        Me.绿色棋子.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.绿色棋子.TabIndex = 1
        Me.绿色棋子.TabStop = False
        '
        '绿色棋子默认图标
        '
        Me.绿色棋子默认图标.Image = CType(resources.GetObject("绿色棋子默认图标.Image"), System.Drawing.Image)
        Me.绿色棋子默认图标.Location = New System.Drawing.Point(48, 62)
        Me.绿色棋子默认图标.Name = "绿色棋子默认图标"
        Me.绿色棋子默认图标.Size = New System.Drawing.Size(28, 28)
        Me.绿色棋子默认图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.绿色棋子默认图标.TabIndex = 14
        Me.绿色棋子默认图标.TabStop = False
        '
        '蓝色棋子
        '
        Me.蓝色棋子.Location = New System.Drawing.Point(84, 26)
        Me.蓝色棋子.Name = "蓝色棋子"
        Me.蓝色棋子.Size = New System.Drawing.Size(28, 28)
        Me.蓝色棋子.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.蓝色棋子.TabIndex = 2
        Me.蓝色棋子.TabStop = False
        '
        '红色棋子默认图标
        '
        Me.红色棋子默认图标.Image = CType(resources.GetObject("红色棋子默认图标.Image"), System.Drawing.Image)
        Me.红色棋子默认图标.Location = New System.Drawing.Point(12, 62)
        Me.红色棋子默认图标.Name = "红色棋子默认图标"
        Me.红色棋子默认图标.Size = New System.Drawing.Size(28, 28)
        Me.红色棋子默认图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋子默认图标.TabIndex = 13
        Me.红色棋子默认图标.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图1)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图2)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图3)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图4)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图5)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图6)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图7)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图8)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图9)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图10)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图11)
        Me.FlowLayoutPanel1.Controls.Add(Me.红色棋图12)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图1)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图2)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图3)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图4)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图5)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图6)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图7)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图8)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图9)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图10)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图11)
        Me.FlowLayoutPanel1.Controls.Add(Me.绿色棋图12)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图1)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图2)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图3)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图4)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图5)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图6)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图7)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图8)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图9)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图10)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图11)
        Me.FlowLayoutPanel1.Controls.Add(Me.蓝色棋图12)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图1)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图2)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图3)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图4)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图5)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图6)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图7)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图8)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图9)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图10)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图11)
        Me.FlowLayoutPanel1.Controls.Add(Me.紫色棋图12)
        Me.FlowLayoutPanel1.Controls.Add(Me.空白棋图)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(28, 301)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(258, 316)
        Me.FlowLayoutPanel1.TabIndex = 43
        '
        '红色棋图1
        '
        Me.红色棋图1.Image = CType(resources.GetObject("红色棋图1.Image"), System.Drawing.Image)
        Me.红色棋图1.Location = New System.Drawing.Point(3, 3)
        Me.红色棋图1.Name = "红色棋图1"
        Me.红色棋图1.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图1.TabIndex = 26
        Me.红色棋图1.TabStop = False
        Me.红色棋图1.Tag = "5"
        '
        '红色棋图2
        '
        Me.红色棋图2.Image = CType(resources.GetObject("红色棋图2.Image"), System.Drawing.Image)
        Me.红色棋图2.Location = New System.Drawing.Point(45, 3)
        Me.红色棋图2.Name = "红色棋图2"
        Me.红色棋图2.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图2.TabIndex = 42
        Me.红色棋图2.TabStop = False
        Me.红色棋图2.Tag = "6"
        '
        '红色棋图3
        '
        Me.红色棋图3.Image = CType(resources.GetObject("红色棋图3.Image"), System.Drawing.Image)
        Me.红色棋图3.Location = New System.Drawing.Point(87, 3)
        Me.红色棋图3.Name = "红色棋图3"
        Me.红色棋图3.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图3.TabIndex = 41
        Me.红色棋图3.TabStop = False
        Me.红色棋图3.Tag = "7"
        '
        '红色棋图4
        '
        Me.红色棋图4.Image = CType(resources.GetObject("红色棋图4.Image"), System.Drawing.Image)
        Me.红色棋图4.Location = New System.Drawing.Point(129, 3)
        Me.红色棋图4.Name = "红色棋图4"
        Me.红色棋图4.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图4.TabIndex = 40
        Me.红色棋图4.TabStop = False
        Me.红色棋图4.Tag = "8"
        '
        '红色棋图5
        '
        Me.红色棋图5.Image = CType(resources.GetObject("红色棋图5.Image"), System.Drawing.Image)
        Me.红色棋图5.Location = New System.Drawing.Point(171, 3)
        Me.红色棋图5.Name = "红色棋图5"
        Me.红色棋图5.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图5.TabIndex = 39
        Me.红色棋图5.TabStop = False
        Me.红色棋图5.Tag = "9"
        '
        '红色棋图6
        '
        Me.红色棋图6.Image = CType(resources.GetObject("红色棋图6.Image"), System.Drawing.Image)
        Me.红色棋图6.Location = New System.Drawing.Point(213, 3)
        Me.红色棋图6.Name = "红色棋图6"
        Me.红色棋图6.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图6.TabIndex = 38
        Me.红色棋图6.TabStop = False
        Me.红色棋图6.Tag = "10"
        '
        '红色棋图7
        '
        Me.红色棋图7.Image = CType(resources.GetObject("红色棋图7.Image"), System.Drawing.Image)
        Me.红色棋图7.Location = New System.Drawing.Point(3, 36)
        Me.红色棋图7.Name = "红色棋图7"
        Me.红色棋图7.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图7.TabIndex = 37
        Me.红色棋图7.TabStop = False
        Me.红色棋图7.Tag = "11"
        '
        '红色棋图8
        '
        Me.红色棋图8.Image = CType(resources.GetObject("红色棋图8.Image"), System.Drawing.Image)
        Me.红色棋图8.Location = New System.Drawing.Point(45, 36)
        Me.红色棋图8.Name = "红色棋图8"
        Me.红色棋图8.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图8.TabIndex = 36
        Me.红色棋图8.TabStop = False
        Me.红色棋图8.Tag = "12"
        '
        '红色棋图9
        '
        Me.红色棋图9.Image = CType(resources.GetObject("红色棋图9.Image"), System.Drawing.Image)
        Me.红色棋图9.Location = New System.Drawing.Point(87, 36)
        Me.红色棋图9.Name = "红色棋图9"
        Me.红色棋图9.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图9.TabIndex = 35
        Me.红色棋图9.TabStop = False
        Me.红色棋图9.Tag = "13"
        '
        '红色棋图10
        '
        Me.红色棋图10.Image = CType(resources.GetObject("红色棋图10.Image"), System.Drawing.Image)
        Me.红色棋图10.Location = New System.Drawing.Point(129, 36)
        Me.红色棋图10.Name = "红色棋图10"
        Me.红色棋图10.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图10.TabIndex = 28
        Me.红色棋图10.TabStop = False
        Me.红色棋图10.Tag = "4"
        '
        '红色棋图11
        '
        Me.红色棋图11.Image = CType(resources.GetObject("红色棋图11.Image"), System.Drawing.Image)
        Me.红色棋图11.Location = New System.Drawing.Point(171, 36)
        Me.红色棋图11.Name = "红色棋图11"
        Me.红色棋图11.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图11.TabIndex = 27
        Me.红色棋图11.TabStop = False
        Me.红色棋图11.Tag = "3"
        '
        '红色棋图12
        '
        Me.红色棋图12.Image = CType(resources.GetObject("红色棋图12.Image"), System.Drawing.Image)
        Me.红色棋图12.Location = New System.Drawing.Point(213, 36)
        Me.红色棋图12.Name = "红色棋图12"
        Me.红色棋图12.Size = New System.Drawing.Size(36, 27)
        Me.红色棋图12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.红色棋图12.TabIndex = 25
        Me.红色棋图12.TabStop = False
        Me.红色棋图12.Tag = "2"
        '
        '空白棋图
        '
        Me.空白棋图.BackColor = System.Drawing.Color.Gray
        Me.空白棋图.Location = New System.Drawing.Point(3, 267)
        Me.空白棋图.Name = "空白棋图"
        Me.空白棋图.Size = New System.Drawing.Size(36, 27)
        Me.空白棋图.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.空白棋图.TabIndex = 46
        Me.空白棋图.TabStop = False
        Me.空白棋图.Tag = "0"
        Me.空白棋图.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(532, 437)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 150
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(540, 445)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 151
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(548, 453)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 152
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(556, 461)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox15.TabIndex = 153
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(564, 469)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox16.TabIndex = 154
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(740, 469)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox17.TabIndex = 155
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(698, 469)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox18.TabIndex = 156
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(656, 469)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox19.TabIndex = 157
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(614, 471)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox20.TabIndex = 158
        Me.PictureBox20.TabStop = False
        '
        '绿色棋图12
        '
        Me.绿色棋图12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图12.Image = CType(resources.GetObject("绿色棋图12.Image"), System.Drawing.Image)
        Me.绿色棋图12.Location = New System.Drawing.Point(213, 102)
        Me.绿色棋图12.Name = "绿色棋图12"
        Me.绿色棋图12.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图12.TabIndex = 159
        Me.绿色棋图12.TabStop = False
        Me.绿色棋图12.Tag = "2"
        '
        '绿色棋图11
        '
        Me.绿色棋图11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图11.Image = CType(resources.GetObject("绿色棋图11.Image"), System.Drawing.Image)
        Me.绿色棋图11.Location = New System.Drawing.Point(171, 102)
        Me.绿色棋图11.Name = "绿色棋图11"
        Me.绿色棋图11.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图11.TabIndex = 160
        Me.绿色棋图11.TabStop = False
        Me.绿色棋图11.Tag = "3"
        '
        '绿色棋图10
        '
        Me.绿色棋图10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图10.Image = CType(resources.GetObject("绿色棋图10.Image"), System.Drawing.Image)
        Me.绿色棋图10.Location = New System.Drawing.Point(129, 102)
        Me.绿色棋图10.Name = "绿色棋图10"
        Me.绿色棋图10.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图10.TabIndex = 161
        Me.绿色棋图10.TabStop = False
        Me.绿色棋图10.Tag = "4"
        '
        '绿色棋图9
        '
        Me.绿色棋图9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图9.Image = CType(resources.GetObject("绿色棋图9.Image"), System.Drawing.Image)
        Me.绿色棋图9.Location = New System.Drawing.Point(87, 102)
        Me.绿色棋图9.Name = "绿色棋图9"
        Me.绿色棋图9.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图9.TabIndex = 162
        Me.绿色棋图9.TabStop = False
        Me.绿色棋图9.Tag = "13"
        '
        '绿色棋图8
        '
        Me.绿色棋图8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图8.Image = CType(resources.GetObject("绿色棋图8.Image"), System.Drawing.Image)
        Me.绿色棋图8.Location = New System.Drawing.Point(45, 102)
        Me.绿色棋图8.Name = "绿色棋图8"
        Me.绿色棋图8.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图8.TabIndex = 163
        Me.绿色棋图8.TabStop = False
        Me.绿色棋图8.Tag = "12"
        '
        '绿色棋图7
        '
        Me.绿色棋图7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图7.Image = CType(resources.GetObject("绿色棋图7.Image"), System.Drawing.Image)
        Me.绿色棋图7.Location = New System.Drawing.Point(3, 102)
        Me.绿色棋图7.Name = "绿色棋图7"
        Me.绿色棋图7.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图7.TabIndex = 164
        Me.绿色棋图7.TabStop = False
        Me.绿色棋图7.Tag = "11"
        '
        '绿色棋图6
        '
        Me.绿色棋图6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图6.Image = CType(resources.GetObject("绿色棋图6.Image"), System.Drawing.Image)
        Me.绿色棋图6.Location = New System.Drawing.Point(213, 69)
        Me.绿色棋图6.Name = "绿色棋图6"
        Me.绿色棋图6.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图6.TabIndex = 165
        Me.绿色棋图6.TabStop = False
        Me.绿色棋图6.Tag = "10"
        '
        '绿色棋图5
        '
        Me.绿色棋图5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图5.Image = CType(resources.GetObject("绿色棋图5.Image"), System.Drawing.Image)
        Me.绿色棋图5.Location = New System.Drawing.Point(171, 69)
        Me.绿色棋图5.Name = "绿色棋图5"
        Me.绿色棋图5.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图5.TabIndex = 166
        Me.绿色棋图5.TabStop = False
        Me.绿色棋图5.Tag = "9"
        '
        '绿色棋图4
        '
        Me.绿色棋图4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图4.Image = CType(resources.GetObject("绿色棋图4.Image"), System.Drawing.Image)
        Me.绿色棋图4.Location = New System.Drawing.Point(129, 69)
        Me.绿色棋图4.Name = "绿色棋图4"
        Me.绿色棋图4.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图4.TabIndex = 167
        Me.绿色棋图4.TabStop = False
        Me.绿色棋图4.Tag = "8"
        '
        '绿色棋图3
        '
        Me.绿色棋图3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图3.Image = CType(resources.GetObject("绿色棋图3.Image"), System.Drawing.Image)
        Me.绿色棋图3.Location = New System.Drawing.Point(87, 69)
        Me.绿色棋图3.Name = "绿色棋图3"
        Me.绿色棋图3.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图3.TabIndex = 168
        Me.绿色棋图3.TabStop = False
        Me.绿色棋图3.Tag = "7"
        '
        '绿色棋图2
        '
        Me.绿色棋图2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.绿色棋图2.Image = CType(resources.GetObject("绿色棋图2.Image"), System.Drawing.Image)
        Me.绿色棋图2.Location = New System.Drawing.Point(45, 69)
        Me.绿色棋图2.Name = "绿色棋图2"
        Me.绿色棋图2.Size = New System.Drawing.Size(36, 27)
        Me.绿色棋图2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.绿色棋图2.TabIndex = 169
        Me.绿色棋图2.TabStop = False
        Me.绿色棋图2.Tag = "6"
        '
        '蓝色棋图1
        '
        Me.蓝色棋图1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图1.Image = CType(resources.GetObject("蓝色棋图1.Image"), System.Drawing.Image)
        Me.蓝色棋图1.Location = New System.Drawing.Point(3, 135)
        Me.蓝色棋图1.Name = "蓝色棋图1"
        Me.蓝色棋图1.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图1.TabIndex = 170
        Me.蓝色棋图1.TabStop = False
        Me.蓝色棋图1.Tag = "5"
        '
        '蓝色棋图2
        '
        Me.蓝色棋图2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图2.Image = CType(resources.GetObject("蓝色棋图2.Image"), System.Drawing.Image)
        Me.蓝色棋图2.Location = New System.Drawing.Point(45, 135)
        Me.蓝色棋图2.Name = "蓝色棋图2"
        Me.蓝色棋图2.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图2.TabIndex = 181
        Me.蓝色棋图2.TabStop = False
        Me.蓝色棋图2.Tag = "6"
        '
        '蓝色棋图3
        '
        Me.蓝色棋图3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图3.Image = CType(resources.GetObject("蓝色棋图3.Image"), System.Drawing.Image)
        Me.蓝色棋图3.Location = New System.Drawing.Point(87, 135)
        Me.蓝色棋图3.Name = "蓝色棋图3"
        Me.蓝色棋图3.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图3.TabIndex = 180
        Me.蓝色棋图3.TabStop = False
        Me.蓝色棋图3.Tag = "7"
        '
        '蓝色棋图4
        '
        Me.蓝色棋图4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图4.Image = CType(resources.GetObject("蓝色棋图4.Image"), System.Drawing.Image)
        Me.蓝色棋图4.Location = New System.Drawing.Point(129, 135)
        Me.蓝色棋图4.Name = "蓝色棋图4"
        Me.蓝色棋图4.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图4.TabIndex = 179
        Me.蓝色棋图4.TabStop = False
        Me.蓝色棋图4.Tag = "8"
        '
        '蓝色棋图5
        '
        Me.蓝色棋图5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图5.Image = CType(resources.GetObject("蓝色棋图5.Image"), System.Drawing.Image)
        Me.蓝色棋图5.Location = New System.Drawing.Point(171, 135)
        Me.蓝色棋图5.Name = "蓝色棋图5"
        Me.蓝色棋图5.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图5.TabIndex = 178
        Me.蓝色棋图5.TabStop = False
        Me.蓝色棋图5.Tag = "9"
        '
        '蓝色棋图6
        '
        Me.蓝色棋图6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图6.Image = CType(resources.GetObject("蓝色棋图6.Image"), System.Drawing.Image)
        Me.蓝色棋图6.Location = New System.Drawing.Point(213, 135)
        Me.蓝色棋图6.Name = "蓝色棋图6"
        Me.蓝色棋图6.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图6.TabIndex = 177
        Me.蓝色棋图6.TabStop = False
        Me.蓝色棋图6.Tag = "10"
        '
        '蓝色棋图7
        '
        Me.蓝色棋图7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图7.Image = CType(resources.GetObject("蓝色棋图7.Image"), System.Drawing.Image)
        Me.蓝色棋图7.Location = New System.Drawing.Point(3, 168)
        Me.蓝色棋图7.Name = "蓝色棋图7"
        Me.蓝色棋图7.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图7.TabIndex = 176
        Me.蓝色棋图7.TabStop = False
        Me.蓝色棋图7.Tag = "11"
        '
        '蓝色棋图8
        '
        Me.蓝色棋图8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图8.Image = CType(resources.GetObject("蓝色棋图8.Image"), System.Drawing.Image)
        Me.蓝色棋图8.Location = New System.Drawing.Point(45, 168)
        Me.蓝色棋图8.Name = "蓝色棋图8"
        Me.蓝色棋图8.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图8.TabIndex = 175
        Me.蓝色棋图8.TabStop = False
        Me.蓝色棋图8.Tag = "12"
        '
        '蓝色棋图9
        '
        Me.蓝色棋图9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图9.Image = CType(resources.GetObject("蓝色棋图9.Image"), System.Drawing.Image)
        Me.蓝色棋图9.Location = New System.Drawing.Point(87, 168)
        Me.蓝色棋图9.Name = "蓝色棋图9"
        Me.蓝色棋图9.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图9.TabIndex = 174
        Me.蓝色棋图9.TabStop = False
        Me.蓝色棋图9.Tag = "13"
        '
        '蓝色棋图10
        '
        Me.蓝色棋图10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图10.Image = CType(resources.GetObject("蓝色棋图10.Image"), System.Drawing.Image)
        Me.蓝色棋图10.Location = New System.Drawing.Point(129, 168)
        Me.蓝色棋图10.Name = "蓝色棋图10"
        Me.蓝色棋图10.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图10.TabIndex = 173
        Me.蓝色棋图10.TabStop = False
        Me.蓝色棋图10.Tag = "4"
        '
        '蓝色棋图11
        '
        Me.蓝色棋图11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图11.Image = CType(resources.GetObject("蓝色棋图11.Image"), System.Drawing.Image)
        Me.蓝色棋图11.Location = New System.Drawing.Point(171, 168)
        Me.蓝色棋图11.Name = "蓝色棋图11"
        Me.蓝色棋图11.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图11.TabIndex = 172
        Me.蓝色棋图11.TabStop = False
        Me.蓝色棋图11.Tag = "3"
        '
        '蓝色棋图12
        '
        Me.蓝色棋图12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.蓝色棋图12.Image = CType(resources.GetObject("蓝色棋图12.Image"), System.Drawing.Image)
        Me.蓝色棋图12.Location = New System.Drawing.Point(213, 168)
        Me.蓝色棋图12.Name = "蓝色棋图12"
        Me.蓝色棋图12.Size = New System.Drawing.Size(36, 27)
        Me.蓝色棋图12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.蓝色棋图12.TabIndex = 171
        Me.蓝色棋图12.TabStop = False
        Me.蓝色棋图12.Tag = "2"
        '
        '紫色棋图1
        '
        Me.紫色棋图1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图1.Image = CType(resources.GetObject("紫色棋图1.Image"), System.Drawing.Image)
        Me.紫色棋图1.Location = New System.Drawing.Point(3, 201)
        Me.紫色棋图1.Name = "紫色棋图1"
        Me.紫色棋图1.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图1.TabIndex = 182
        Me.紫色棋图1.TabStop = False
        Me.紫色棋图1.Tag = "5"
        '
        '紫色棋图2
        '
        Me.紫色棋图2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图2.Image = CType(resources.GetObject("紫色棋图2.Image"), System.Drawing.Image)
        Me.紫色棋图2.Location = New System.Drawing.Point(45, 201)
        Me.紫色棋图2.Name = "紫色棋图2"
        Me.紫色棋图2.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图2.TabIndex = 193
        Me.紫色棋图2.TabStop = False
        Me.紫色棋图2.Tag = "6"
        '
        '紫色棋图3
        '
        Me.紫色棋图3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图3.Image = CType(resources.GetObject("紫色棋图3.Image"), System.Drawing.Image)
        Me.紫色棋图3.Location = New System.Drawing.Point(87, 201)
        Me.紫色棋图3.Name = "紫色棋图3"
        Me.紫色棋图3.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图3.TabIndex = 192
        Me.紫色棋图3.TabStop = False
        Me.紫色棋图3.Tag = "7"
        '
        '紫色棋图4
        '
        Me.紫色棋图4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图4.Image = CType(resources.GetObject("紫色棋图4.Image"), System.Drawing.Image)
        Me.紫色棋图4.Location = New System.Drawing.Point(129, 201)
        Me.紫色棋图4.Name = "紫色棋图4"
        Me.紫色棋图4.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图4.TabIndex = 191
        Me.紫色棋图4.TabStop = False
        Me.紫色棋图4.Tag = "8"
        '
        '紫色棋图5
        '
        Me.紫色棋图5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图5.Image = CType(resources.GetObject("紫色棋图5.Image"), System.Drawing.Image)
        Me.紫色棋图5.Location = New System.Drawing.Point(171, 201)
        Me.紫色棋图5.Name = "紫色棋图5"
        Me.紫色棋图5.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图5.TabIndex = 190
        Me.紫色棋图5.TabStop = False
        Me.紫色棋图5.Tag = "9"
        '
        '紫色棋图6
        '
        Me.紫色棋图6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图6.Image = CType(resources.GetObject("紫色棋图6.Image"), System.Drawing.Image)
        Me.紫色棋图6.Location = New System.Drawing.Point(213, 201)
        Me.紫色棋图6.Name = "紫色棋图6"
        Me.紫色棋图6.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图6.TabIndex = 189
        Me.紫色棋图6.TabStop = False
        Me.紫色棋图6.Tag = "10"
        '
        '紫色棋图7
        '
        Me.紫色棋图7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图7.Image = CType(resources.GetObject("紫色棋图7.Image"), System.Drawing.Image)
        Me.紫色棋图7.Location = New System.Drawing.Point(3, 234)
        Me.紫色棋图7.Name = "紫色棋图7"
        Me.紫色棋图7.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图7.TabIndex = 188
        Me.紫色棋图7.TabStop = False
        Me.紫色棋图7.Tag = "11"
        '
        '紫色棋图8
        '
        Me.紫色棋图8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图8.Image = CType(resources.GetObject("紫色棋图8.Image"), System.Drawing.Image)
        Me.紫色棋图8.Location = New System.Drawing.Point(45, 234)
        Me.紫色棋图8.Name = "紫色棋图8"
        Me.紫色棋图8.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图8.TabIndex = 187
        Me.紫色棋图8.TabStop = False
        Me.紫色棋图8.Tag = "12"
        '
        '紫色棋图9
        '
        Me.紫色棋图9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图9.Image = CType(resources.GetObject("紫色棋图9.Image"), System.Drawing.Image)
        Me.紫色棋图9.Location = New System.Drawing.Point(87, 234)
        Me.紫色棋图9.Name = "紫色棋图9"
        Me.紫色棋图9.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图9.TabIndex = 186
        Me.紫色棋图9.TabStop = False
        Me.紫色棋图9.Tag = "13"
        '
        '紫色棋图10
        '
        Me.紫色棋图10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图10.Image = CType(resources.GetObject("紫色棋图10.Image"), System.Drawing.Image)
        Me.紫色棋图10.Location = New System.Drawing.Point(129, 234)
        Me.紫色棋图10.Name = "紫色棋图10"
        Me.紫色棋图10.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图10.TabIndex = 185
        Me.紫色棋图10.TabStop = False
        Me.紫色棋图10.Tag = "4"
        '
        '紫色棋图11
        '
        Me.紫色棋图11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图11.Image = CType(resources.GetObject("紫色棋图11.Image"), System.Drawing.Image)
        Me.紫色棋图11.Location = New System.Drawing.Point(171, 234)
        Me.紫色棋图11.Name = "紫色棋图11"
        Me.紫色棋图11.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图11.TabIndex = 184
        Me.紫色棋图11.TabStop = False
        Me.紫色棋图11.Tag = "3"
        '
        '紫色棋图12
        '
        Me.紫色棋图12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紫色棋图12.Image = CType(resources.GetObject("紫色棋图12.Image"), System.Drawing.Image)
        Me.紫色棋图12.Location = New System.Drawing.Point(213, 234)
        Me.紫色棋图12.Name = "紫色棋图12"
        Me.紫色棋图12.Size = New System.Drawing.Size(36, 27)
        Me.紫色棋图12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.紫色棋图12.TabIndex = 183
        Me.紫色棋图12.TabStop = False
        Me.紫色棋图12.Tag = "2"
        '
        '图片资源页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(842, 854)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.明记图标)
        Me.Controls.Add(Me.换色图标)
        Me.Controls.Add(Me.标记图标)
        Me.Controls.Add(Me.更多图标)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.重记图标)
        Me.Controls.Add(Me.会员用户图标)
        Me.Controls.Add(Me.普通用户图标)
        Me.Controls.Add(Me.收起状态图标)
        Me.Controls.Add(Me.展开状态图标)
        Me.Name = "图片资源页"
        Me.Text = "图片资源页"
        CType(Me.会员用户图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.普通用户图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.收起状态图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展开状态图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.重记图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.更多图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.标记图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.换色图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.明记图标.ResumeLayout(False)
        CType(Me.明记图标36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明记图标00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.紫色棋子格子图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋子格子图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋子格子图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋子格子图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋子菱形图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋子菱形图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋子菱形图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋子菱形图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋子, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋子波浪图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋子波浪图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋子默认图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋子波浪图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋子, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋子波浪图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋子默认图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋子, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋子默认图标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋子, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋子默认图标, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.红色棋图1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.红色棋图12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.空白棋图, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.绿色棋图2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝色棋图12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.紫色棋图12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents 会员用户图标 As PictureBox
    Friend WithEvents 普通用户图标 As PictureBox
    Friend WithEvents 收起状态图标 As PictureBox
    Friend WithEvents 展开状态图标 As PictureBox
    Friend WithEvents 重记图标 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents 绿色棋图1 As PictureBox
    Friend WithEvents 明记图标39 As PictureBox
    Friend WithEvents 更多图标 As PictureBox
    Friend WithEvents 标记图标 As PictureBox
    Friend WithEvents 换色图标 As PictureBox
    Friend WithEvents 明记图标38 As PictureBox
    Friend WithEvents 明记图标37 As PictureBox
    Friend WithEvents 明记图标40 As PictureBox
    Friend WithEvents 明记图标 As FlowLayoutPanel
    Friend WithEvents 明记图标36 As PictureBox
    Friend WithEvents 明记图标35 As PictureBox
    Friend WithEvents 明记图标34 As PictureBox
    Friend WithEvents 明记图标33 As PictureBox
    Friend WithEvents 明记图标32 As PictureBox
    Friend WithEvents 明记图标01 As PictureBox
    Friend WithEvents 明记图标00 As PictureBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents 紫色棋子格子图标 As PictureBox
    Friend WithEvents 蓝色棋子格子图标 As PictureBox
    Friend WithEvents 绿色棋子格子图标 As PictureBox
    Friend WithEvents 红色棋子格子图标 As PictureBox
    Friend WithEvents 紫色棋子菱形图标 As PictureBox
    Friend WithEvents 蓝色棋子菱形图标 As PictureBox
    Friend WithEvents 绿色棋子菱形图标 As PictureBox
    Friend WithEvents 红色棋子菱形图标 As PictureBox
    Friend WithEvents 紫色棋子 As PictureBox
    Friend WithEvents 紫色棋子波浪图标 As PictureBox
    Friend WithEvents 蓝色棋子波浪图标 As PictureBox
    Friend WithEvents 紫色棋子默认图标 As PictureBox
    Friend WithEvents 绿色棋子波浪图标 As PictureBox
    Friend WithEvents 红色棋子 As PictureBox
    Friend WithEvents 红色棋子波浪图标 As PictureBox
    Friend WithEvents 蓝色棋子默认图标 As PictureBox
    Friend WithEvents 绿色棋子 As PictureBox
    Friend WithEvents 绿色棋子默认图标 As PictureBox
    Friend WithEvents 蓝色棋子 As PictureBox
    Friend WithEvents 红色棋子默认图标 As PictureBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents 红色棋图1 As PictureBox
    Friend WithEvents 红色棋图2 As PictureBox
    Friend WithEvents 红色棋图3 As PictureBox
    Friend WithEvents 红色棋图4 As PictureBox
    Friend WithEvents 红色棋图5 As PictureBox
    Friend WithEvents 红色棋图6 As PictureBox
    Friend WithEvents 红色棋图7 As PictureBox
    Friend WithEvents 红色棋图8 As PictureBox
    Friend WithEvents 红色棋图9 As PictureBox
    Friend WithEvents 红色棋图10 As PictureBox
    Friend WithEvents 红色棋图11 As PictureBox
    Friend WithEvents 红色棋图12 As PictureBox
    Friend WithEvents 空白棋图 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents 绿色棋图12 As PictureBox
    Friend WithEvents 绿色棋图11 As PictureBox
    Friend WithEvents 绿色棋图10 As PictureBox
    Friend WithEvents 绿色棋图9 As PictureBox
    Friend WithEvents 绿色棋图8 As PictureBox
    Friend WithEvents 绿色棋图7 As PictureBox
    Friend WithEvents 绿色棋图6 As PictureBox
    Friend WithEvents 绿色棋图5 As PictureBox
    Friend WithEvents 绿色棋图4 As PictureBox
    Friend WithEvents 绿色棋图3 As PictureBox
    Friend WithEvents 绿色棋图2 As PictureBox
    Friend WithEvents 蓝色棋图1 As PictureBox
    Friend WithEvents 蓝色棋图2 As PictureBox
    Friend WithEvents 蓝色棋图3 As PictureBox
    Friend WithEvents 蓝色棋图4 As PictureBox
    Friend WithEvents 蓝色棋图5 As PictureBox
    Friend WithEvents 蓝色棋图6 As PictureBox
    Friend WithEvents 蓝色棋图7 As PictureBox
    Friend WithEvents 蓝色棋图8 As PictureBox
    Friend WithEvents 蓝色棋图9 As PictureBox
    Friend WithEvents 蓝色棋图10 As PictureBox
    Friend WithEvents 蓝色棋图11 As PictureBox
    Friend WithEvents 蓝色棋图12 As PictureBox
    Friend WithEvents 紫色棋图1 As PictureBox
    Friend WithEvents 紫色棋图2 As PictureBox
    Friend WithEvents 紫色棋图3 As PictureBox
    Friend WithEvents 紫色棋图4 As PictureBox
    Friend WithEvents 紫色棋图5 As PictureBox
    Friend WithEvents 紫色棋图6 As PictureBox
    Friend WithEvents 紫色棋图7 As PictureBox
    Friend WithEvents 紫色棋图8 As PictureBox
    Friend WithEvents 紫色棋图9 As PictureBox
    Friend WithEvents 紫色棋图10 As PictureBox
    Friend WithEvents 紫色棋图11 As PictureBox
    Friend WithEvents 紫色棋图12 As PictureBox
End Class
