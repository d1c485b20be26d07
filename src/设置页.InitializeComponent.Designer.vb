Partial Public Class 设置页
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(设置页))
        Me.自动跟踪游戏窗口 = New System.Windows.Forms.CheckBox()
        Me.自动更换面板颜色免费 = New System.Windows.Forms.CheckBox()
        Me.打开小贴士 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.标记M = New System.Windows.Forms.RadioButton()
        Me.消耗M = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.工具栏模式 = New System.Windows.Forms.CheckBox()
        Me.开启扩展面板 = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.双明 = New System.Windows.Forms.RadioButton()
        Me.四暗 = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.逆时针 = New System.Windows.Forms.RadioButton()
        Me.顺时针 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.会员信息Panel = New System.Windows.Forms.Panel()
        Me.Label未开通提示 = New System.Windows.Forms.Label()
        Me.开通会员 = New System.Windows.Forms.Button()
        Me.用户级别图标 = New System.Windows.Forms.PictureBox()
        Me.用户级别 = New System.Windows.Forms.Label()
        Me.自定义皮肤 = New System.Windows.Forms.LinkLabel()
        Me.默认棋子 = New System.Windows.Forms.RadioButton()
        Me.格子棋子 = New System.Windows.Forms.RadioButton()
        Me.波纹棋子 = New System.Windows.Forms.RadioButton()
        Me.菱形棋子 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.透明度 = New System.Windows.Forms.HScrollBar()
        Me.PF2 = New System.Windows.Forms.PictureBox()
        Me.PF8 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.热键重记 = New System.Windows.Forms.CheckBox()
        Me.热键重记T = New System.Windows.Forms.TextBox()
        Me.热键换色 = New System.Windows.Forms.CheckBox()
        Me.热键换色T = New System.Windows.Forms.TextBox()
        Me.热键标记全部 = New System.Windows.Forms.CheckBox()
        Me.热键标记全部T = New System.Windows.Forms.TextBox()
        Me.热键标记上下家 = New System.Windows.Forms.CheckBox()
        Me.热键标记上下家T = New System.Windows.Forms.TextBox()
        Me.热键标记对家 = New System.Windows.Forms.CheckBox()
        Me.热键标记对家T = New System.Windows.Forms.TextBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.B4 = New System.Windows.Forms.Button()
        Me.PF9 = New System.Windows.Forms.PictureBox()
        Me.PF11 = New System.Windows.Forms.PictureBox()
        Me.B5 = New System.Windows.Forms.Button()
        Me.B9 = New System.Windows.Forms.Button()
        Me.B7 = New System.Windows.Forms.Button()
        Me.B6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.B2 = New System.Windows.Forms.Button()
        Me.PF1 = New System.Windows.Forms.PictureBox()
        Me.PF3 = New System.Windows.Forms.PictureBox()
        Me.PF4 = New System.Windows.Forms.PictureBox()
        Me.PF6 = New System.Windows.Forms.PictureBox()
        Me.PF10 = New System.Windows.Forms.PictureBox()
        Me.PF12 = New System.Windows.Forms.PictureBox()
        Me.B8 = New System.Windows.Forms.Button()
        Me.B10 = New System.Windows.Forms.Button()
        Me.PF5 = New System.Windows.Forms.PictureBox()
        Me.PF7 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ACT = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.选择文件 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.导航文字模式 = New System.Windows.Forms.CheckBox()
        Me.游戏未运行时隐藏面板 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.QQ游戏目录 = New System.Windows.Forms.TextBox()
        Me.焦点 = New System.Windows.Forms.Button()
        Me.军衔默认值 = New System.Windows.Forms.ListBox()
        Me.首次打开 = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel9 = New System.Windows.Forms.FlowLayoutPanel()
        Me.选择颜色 = New System.Windows.Forms.ColorDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button常规 = New System.Windows.Forms.Button()
        Me.FlowPanel0 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button会员功能 = New System.Windows.Forms.Button()
        Me.Button个性装扮 = New System.Windows.Forms.Button()
        Me.Button游戏配置 = New System.Windows.Forms.Button()
        Me.Button热键 = New System.Windows.Forms.Button()
        Me.Button关于 = New System.Windows.Forms.Button()
        Me.Button布局复盘 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel15 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel16 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel11 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel12 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel8 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel10 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel17 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel18 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.自定义导航栏文字颜色 = New System.Windows.Forms.LinkLabel()
        Me.FlowLayoutPanel21 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel22 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel23 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel24 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel19 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel20 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.自定义色调 = New System.Windows.Forms.LinkLabel()
        Me.B1 = New System.Windows.Forms.Button()
        Me.B11 = New System.Windows.Forms.Button()
        Me.B3 = New System.Windows.Forms.Button()
        Me.B12 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel30 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel31 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel热键 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel36 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel37 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel关于 = New System.Windows.Forms.Panel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.FlowLayoutPanel34 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel35 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel32 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel33 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.关于版本Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel游戏设置 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel25 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel26 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel27 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.军衔0 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.军衔8 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.军衔1 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.军衔9 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.军衔2 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.军衔10 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.军衔3 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.军衔11 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.军衔4 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.军衔12 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.军衔5 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.军衔13 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.军衔6 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.军衔14 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.军衔7 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.军衔15 = New System.Windows.Forms.TextBox()
        Me.Button军衔恢复 = New System.Windows.Forms.Button()
        Me.Button军衔保存修改 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel游戏设置 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel个性装扮 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel会员 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel38 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel39 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.会员增强功能Panel = New System.Windows.Forms.FlowLayoutPanel()
        Me.自动更换面板颜色 = New System.Windows.Forms.CheckBox()
        Me.自动换色时重记面板 = New System.Windows.Forms.CheckBox()
        Me.关闭游戏后自动重记 = New System.Windows.Forms.CheckBox()
        Me.游戏结束后自动打开复盘 = New System.Windows.Forms.CheckBox()
        Me.复盘路径TextBox = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.会员玩家信息Panel = New System.Windows.Forms.FlowLayoutPanel()
        Me.显示玩家信息 = New System.Windows.Forms.CheckBox()
        Me.记录对战QQ = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel14 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Custom恢复默认 = New System.Windows.Forms.Button()
        Me.游戏开始时自动标记 = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ZDYBJ = New System.Windows.Forms.FlowLayoutPanel()
        Me.CustomBJ01 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ02 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ03 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ04 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ05 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ06 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ07 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ08 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ09 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ10 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ11 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ12 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ13 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ14 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ15 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ16 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ17 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ18 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ19 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ20 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ21 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ22 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ23 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ24 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ25 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ26 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ27 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ28 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ29 = New System.Windows.Forms.PictureBox()
        Me.CustomBJ30 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel42 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel43 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel45 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.选择复盘保存路径 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel40 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel41 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel常规 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel46 = New System.Windows.Forms.FlowLayoutPanel()
        Me.快捷方式 = New System.Windows.Forms.CheckBox()
        Me.快捷方式1 = New System.Windows.Forms.CheckBox()
        Me.快捷方式2 = New System.Windows.Forms.CheckBox()
        Me.快捷方式3 = New System.Windows.Forms.CheckBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.关联布局文件 = New System.Windows.Forms.Button()
        Me.布局编辑器快捷方式 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel48 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel49 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.复盘管理器快捷方式 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel50 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel51 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.BGM = New System.Windows.Forms.TableLayoutPanel()
        Me.PBGM = New System.Windows.Forms.Panel()
        Me.标题栏 = New System.Windows.Forms.Panel()
        Me.标题最小化 = New System.Windows.Forms.Button()
        Me.标题Tile = New System.Windows.Forms.Label()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel28 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel29 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel44 = New System.Windows.Forms.FlowLayoutPanel()
        Me.选择文件夹 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FlowLayoutPanel布局复盘 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.会员信息Panel.SuspendLayout()
        CType(Me.用户级别图标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PF7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.FlowLayoutPanel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowPanel0.SuspendLayout()
        Me.FlowLayoutPanel15.SuspendLayout()
        Me.FlowLayoutPanel16.SuspendLayout()
        Me.FlowLayoutPanel11.SuspendLayout()
        Me.FlowLayoutPanel12.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        Me.FlowLayoutPanel10.SuspendLayout()
        Me.FlowLayoutPanel17.SuspendLayout()
        Me.FlowLayoutPanel18.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.FlowLayoutPanel21.SuspendLayout()
        Me.FlowLayoutPanel22.SuspendLayout()
        Me.FlowLayoutPanel23.SuspendLayout()
        Me.FlowLayoutPanel24.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.FlowLayoutPanel19.SuspendLayout()
        Me.FlowLayoutPanel20.SuspendLayout()
        Me.FlowLayoutPanel30.SuspendLayout()
        Me.FlowLayoutPanel31.SuspendLayout()
        Me.Panel热键.SuspendLayout()
        Me.FlowLayoutPanel36.SuspendLayout()
        Me.FlowLayoutPanel37.SuspendLayout()
        Me.Panel关于.SuspendLayout()
        Me.FlowLayoutPanel34.SuspendLayout()
        Me.FlowLayoutPanel35.SuspendLayout()
        Me.FlowLayoutPanel32.SuspendLayout()
        Me.FlowLayoutPanel33.SuspendLayout()
        Me.Panel游戏设置.SuspendLayout()
        Me.FlowLayoutPanel25.SuspendLayout()
        Me.FlowLayoutPanel26.SuspendLayout()
        Me.FlowLayoutPanel27.SuspendLayout()
        Me.FlowLayoutPanel游戏设置.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.FlowLayoutPanel个性装扮.SuspendLayout()
        Me.FlowLayoutPanel会员.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel38.SuspendLayout()
        Me.FlowLayoutPanel39.SuspendLayout()
        Me.会员增强功能Panel.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.会员玩家信息Panel.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.FlowLayoutPanel14.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ZDYBJ.SuspendLayout()
        CType(Me.CustomBJ01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBJ30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel42.SuspendLayout()
        Me.FlowLayoutPanel43.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.FlowLayoutPanel45.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.FlowLayoutPanel40.SuspendLayout()
        Me.FlowLayoutPanel41.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.FlowLayoutPanel常规.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.FlowLayoutPanel46.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.FlowLayoutPanel48.SuspendLayout()
        Me.FlowLayoutPanel49.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.FlowLayoutPanel50.SuspendLayout()
        Me.FlowLayoutPanel51.SuspendLayout()
        Me.BGM.SuspendLayout()
        Me.PBGM.SuspendLayout()
        Me.标题栏.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel28.SuspendLayout()
        Me.FlowLayoutPanel29.SuspendLayout()
        Me.FlowLayoutPanel44.SuspendLayout()
        Me.FlowLayoutPanel布局复盘.SuspendLayout()
        Me.SuspendLayout()
        '
        '自动跟踪游戏窗口
        '
        Me.自动跟踪游戏窗口.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自动跟踪游戏窗口.ForeColor = System.Drawing.Color.Black
        Me.自动跟踪游戏窗口.Location = New System.Drawing.Point(15, 29)
        Me.自动跟踪游戏窗口.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.自动跟踪游戏窗口.Name = "自动跟踪游戏窗口"
        Me.自动跟踪游戏窗口.Size = New System.Drawing.Size(200, 18)
        Me.自动跟踪游戏窗口.TabIndex = 2
        Me.自动跟踪游戏窗口.Text = "自动跟踪游戏窗口"
        Me.ToolTip.SetToolTip(Me.自动跟踪游戏窗口, "开启后会跟随窗口移动及显示隐藏。")
        Me.自动跟踪游戏窗口.UseVisualStyleBackColor = True
        '
        '自动更换面板颜色免费
        '
        Me.自动更换面板颜色免费.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自动更换面板颜色免费.ForeColor = System.Drawing.Color.Black
        Me.自动更换面板颜色免费.Location = New System.Drawing.Point(15, 77)
        Me.自动更换面板颜色免费.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.自动更换面板颜色免费.Name = "自动更换面板颜色免费"
        Me.自动更换面板颜色免费.Size = New System.Drawing.Size(200, 18)
        Me.自动更换面板颜色免费.TabIndex = 3
        Me.自动更换面板颜色免费.Text = "重记时自动更换面板颜色"
        Me.自动更换面板颜色免费.UseVisualStyleBackColor = True
        '
        '打开小贴士
        '
        Me.打开小贴士.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.打开小贴士.ForeColor = System.Drawing.Color.Black
        Me.打开小贴士.Location = New System.Drawing.Point(15, 101)
        Me.打开小贴士.Margin = New System.Windows.Forms.Padding(15, 3, 3, 3)
        Me.打开小贴士.Name = "打开小贴士"
        Me.打开小贴士.Size = New System.Drawing.Size(200, 18)
        Me.打开小贴士.TabIndex = 5
        Me.打开小贴士.Text = "开启小贴士（各种小技巧提示）"
        Me.打开小贴士.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1, 8)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 17)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "类型："
        '
        '标记M
        '
        Me.标记M.Checked = True
        Me.标记M.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.标记M.ForeColor = System.Drawing.Color.Black
        Me.标记M.Location = New System.Drawing.Point(47, 8)
        Me.标记M.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.标记M.Name = "标记M"
        Me.标记M.Size = New System.Drawing.Size(100, 20)
        Me.标记M.TabIndex = 0
        Me.标记M.TabStop = True
        Me.标记M.Tag = "标记"
        Me.标记M.Text = "标记面板"
        Me.标记M.UseVisualStyleBackColor = True
        '
        '消耗M
        '
        Me.消耗M.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.消耗M.ForeColor = System.Drawing.Color.Black
        Me.消耗M.Location = New System.Drawing.Point(132, 8)
        Me.消耗M.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.消耗M.Name = "消耗M"
        Me.消耗M.Size = New System.Drawing.Size(75, 20)
        Me.消耗M.TabIndex = 1
        Me.消耗M.Tag = "消耗"
        Me.消耗M.Text = "消耗面板"
        Me.消耗M.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(207, 5)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 28)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "面板介绍"
        Me.Button4.UseVisualStyleBackColor = False
        '
        '工具栏模式
        '
        Me.工具栏模式.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.工具栏模式.ForeColor = System.Drawing.Color.Black
        Me.工具栏模式.Location = New System.Drawing.Point(8, 121)
        Me.工具栏模式.Name = "工具栏模式"
        Me.工具栏模式.Size = New System.Drawing.Size(169, 18)
        Me.工具栏模式.TabIndex = 6
        Me.工具栏模式.Text = "导航栏与面板分开显示"
        Me.工具栏模式.UseVisualStyleBackColor = True
        '
        '开启扩展面板
        '
        Me.开启扩展面板.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.开启扩展面板.ForeColor = System.Drawing.Color.Black
        Me.开启扩展面板.Location = New System.Drawing.Point(16, 65)
        Me.开启扩展面板.Name = "开启扩展面板"
        Me.开启扩展面板.Size = New System.Drawing.Size(200, 18)
        Me.开启扩展面板.TabIndex = 18
        Me.开启扩展面板.Text = "开启标记扩展面板"
        Me.开启扩展面板.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FlowLayoutPanel4.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel4.Controls.Add(Me.双明)
        Me.FlowLayoutPanel4.Controls.Add(Me.四暗)
        Me.FlowLayoutPanel4.ForeColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(8, 60)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(283, 25)
        Me.FlowLayoutPanel4.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 17)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "模式："
        '
        '双明
        '
        Me.双明.Checked = True
        Me.双明.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.双明.ForeColor = System.Drawing.Color.Black
        Me.双明.Location = New System.Drawing.Point(48, 1)
        Me.双明.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.双明.Name = "双明"
        Me.双明.Size = New System.Drawing.Size(100, 20)
        Me.双明.TabIndex = 0
        Me.双明.TabStop = True
        Me.双明.Tag = "双明"
        Me.双明.Text = "双明(记二家)"
        Me.双明.UseVisualStyleBackColor = True
        '
        '四暗
        '
        Me.四暗.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.四暗.ForeColor = System.Drawing.Color.Black
        Me.四暗.Location = New System.Drawing.Point(148, 1)
        Me.四暗.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.四暗.Name = "四暗"
        Me.四暗.Size = New System.Drawing.Size(100, 20)
        Me.四暗.TabIndex = 1
        Me.四暗.Tag = "四暗"
        Me.四暗.Text = "四暗(记三家)"
        Me.四暗.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FlowLayoutPanel2.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel2.Controls.Add(Me.逆时针)
        Me.FlowLayoutPanel2.Controls.Add(Me.顺时针)
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(8, 29)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(283, 25)
        Me.FlowLayoutPanel2.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "视觉："
        '
        '逆时针
        '
        Me.逆时针.Checked = True
        Me.逆时针.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.逆时针.ForeColor = System.Drawing.Color.Black
        Me.逆时针.Location = New System.Drawing.Point(48, 1)
        Me.逆时针.Margin = New System.Windows.Forms.Padding(2, 1, 0, 0)
        Me.逆时针.Name = "逆时针"
        Me.逆时针.Size = New System.Drawing.Size(100, 20)
        Me.逆时针.TabIndex = 0
        Me.逆时针.TabStop = True
        Me.逆时针.Tag = "逆时针"
        Me.逆时针.Text = "逆时针"
        Me.逆时针.UseVisualStyleBackColor = True
        '
        '顺时针
        '
        Me.顺时针.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.顺时针.ForeColor = System.Drawing.Color.Black
        Me.顺时针.Location = New System.Drawing.Point(148, 1)
        Me.顺时针.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.顺时针.Name = "顺时针"
        Me.顺时针.Size = New System.Drawing.Size(100, 20)
        Me.顺时针.TabIndex = 1
        Me.顺时针.Tag = "顺时针"
        Me.顺时针.Text = "顺时针"
        Me.顺时针.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "游戏设置"
        '
        '会员信息Panel
        '
        Me.会员信息Panel.BackColor = System.Drawing.Color.White
        Me.会员信息Panel.Controls.Add(Me.Label未开通提示)
        Me.会员信息Panel.Controls.Add(Me.开通会员)
        Me.会员信息Panel.Controls.Add(Me.用户级别图标)
        Me.会员信息Panel.Controls.Add(Me.用户级别)
        Me.会员信息Panel.Location = New System.Drawing.Point(1, 36)
        Me.会员信息Panel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.会员信息Panel.Name = "会员信息Panel"
        Me.会员信息Panel.Size = New System.Drawing.Size(448, 37)
        Me.会员信息Panel.TabIndex = 19
        '
        'Label未开通提示
        '
        Me.Label未开通提示.AutoSize = True
        Me.Label未开通提示.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label未开通提示.ForeColor = System.Drawing.Color.Maroon
        Me.Label未开通提示.Location = New System.Drawing.Point(135, 11)
        Me.Label未开通提示.Name = "Label未开通提示"
        Me.Label未开通提示.Size = New System.Drawing.Size(236, 17)
        Me.Label未开通提示.TabIndex = 28
        Me.Label未开通提示.Text = "您还未开通会员，暂时无法使用会员功能！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        '开通会员
        '
        Me.开通会员.BackColor = System.Drawing.Color.OliveDrab
        Me.开通会员.FlatAppearance.BorderSize = 0
        Me.开通会员.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.开通会员.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.开通会员.ForeColor = System.Drawing.Color.White
        Me.开通会员.Location = New System.Drawing.Point(373, 6)
        Me.开通会员.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.开通会员.Name = "开通会员"
        Me.开通会员.Size = New System.Drawing.Size(70, 26)
        Me.开通会员.TabIndex = 19
        Me.开通会员.Text = "开通会员"
        Me.开通会员.UseVisualStyleBackColor = False
        '
        '用户级别图标
        '
        Me.用户级别图标.Location = New System.Drawing.Point(6, 6)
        Me.用户级别图标.Name = "用户级别图标"
        Me.用户级别图标.Size = New System.Drawing.Size(26, 26)
        Me.用户级别图标.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.用户级别图标.TabIndex = 128
        Me.用户级别图标.TabStop = False
        '
        '用户级别
        '
        Me.用户级别.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.用户级别.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.用户级别.Location = New System.Drawing.Point(36, 11)
        Me.用户级别.Margin = New System.Windows.Forms.Padding(0, 11, 3, 0)
        Me.用户级别.Name = "用户级别"
        Me.用户级别.Size = New System.Drawing.Size(57, 17)
        Me.用户级别.TabIndex = 19
        Me.用户级别.Text = "普通用户"
        Me.用户级别.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '自定义皮肤
        '
        Me.自定义皮肤.AutoSize = True
        Me.自定义皮肤.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.自定义皮肤.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.自定义皮肤.LinkColor = System.Drawing.Color.Blue
        Me.自定义皮肤.Location = New System.Drawing.Point(175, 61)
        Me.自定义皮肤.Margin = New System.Windows.Forms.Padding(1)
        Me.自定义皮肤.Name = "自定义皮肤"
        Me.自定义皮肤.Size = New System.Drawing.Size(68, 17)
        Me.自定义皮肤.TabIndex = 3
        Me.自定义皮肤.TabStop = True
        Me.自定义皮肤.Text = "自定义背景"
        Me.自定义皮肤.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.自定义皮肤, "建议使用300x300尺寸的图片，达到最佳的显示效果！")
        '
        '默认棋子
        '
        Me.默认棋子.Checked = True
        Me.默认棋子.Cursor = System.Windows.Forms.Cursors.Hand
        Me.默认棋子.FlatAppearance.BorderSize = 0
        Me.默认棋子.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.默认棋子.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.默认棋子.Image = CType(resources.GetObject("默认棋子.Image"), System.Drawing.Image)
        Me.默认棋子.Location = New System.Drawing.Point(8, 27)
        Me.默认棋子.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.默认棋子.Name = "默认棋子"
        Me.默认棋子.Size = New System.Drawing.Size(50, 36)
        Me.默认棋子.TabIndex = 6
        Me.默认棋子.TabStop = True
        Me.默认棋子.UseVisualStyleBackColor = True
        '
        '格子棋子
        '
        Me.格子棋子.Cursor = System.Windows.Forms.Cursors.Hand
        Me.格子棋子.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.格子棋子.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.格子棋子.Image = CType(resources.GetObject("格子棋子.Image"), System.Drawing.Image)
        Me.格子棋子.Location = New System.Drawing.Point(62, 27)
        Me.格子棋子.Margin = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.格子棋子.Name = "格子棋子"
        Me.格子棋子.Size = New System.Drawing.Size(50, 36)
        Me.格子棋子.TabIndex = 19
        Me.格子棋子.UseVisualStyleBackColor = True
        '
        '波纹棋子
        '
        Me.波纹棋子.Cursor = System.Windows.Forms.Cursors.Hand
        Me.波纹棋子.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.波纹棋子.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.波纹棋子.Image = CType(resources.GetObject("波纹棋子.Image"), System.Drawing.Image)
        Me.波纹棋子.Location = New System.Drawing.Point(116, 27)
        Me.波纹棋子.Margin = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.波纹棋子.Name = "波纹棋子"
        Me.波纹棋子.Size = New System.Drawing.Size(50, 36)
        Me.波纹棋子.TabIndex = 7
        Me.波纹棋子.UseVisualStyleBackColor = True
        '
        '菱形棋子
        '
        Me.菱形棋子.Cursor = System.Windows.Forms.Cursors.Hand
        Me.菱形棋子.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.菱形棋子.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.菱形棋子.Image = CType(resources.GetObject("菱形棋子.Image"), System.Drawing.Image)
        Me.菱形棋子.Location = New System.Drawing.Point(168, 27)
        Me.菱形棋子.Margin = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.菱形棋子.Name = "菱形棋子"
        Me.菱形棋子.Size = New System.Drawing.Size(50, 36)
        Me.菱形棋子.TabIndex = 18
        Me.菱形棋子.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 33)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 6, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "透明度："
        '
        '透明度
        '
        Me.透明度.LargeChange = 1
        Me.透明度.Location = New System.Drawing.Point(69, 33)
        Me.透明度.Margin = New System.Windows.Forms.Padding(2, 3, 0, 0)
        Me.透明度.Minimum = 1
        Me.透明度.Name = "透明度"
        Me.透明度.Size = New System.Drawing.Size(106, 19)
        Me.透明度.TabIndex = 4
        Me.透明度.Value = 1
        '
        'PF2
        '
        Me.PF2.BackgroundImage = CType(resources.GetObject("PF2.BackgroundImage"), System.Drawing.Image)
        Me.PF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF2.Location = New System.Drawing.Point(8, 28)
        Me.PF2.Margin = New System.Windows.Forms.Padding(3, 2, 2, 2)
        Me.PF2.Name = "PF2"
        Me.PF2.Size = New System.Drawing.Size(80, 50)
        Me.PF2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF2.TabIndex = 1
        Me.PF2.TabStop = False
        Me.PF2.Tag = "2"
        '
        'PF8
        '
        Me.PF8.BackgroundImage = CType(resources.GetObject("PF8.BackgroundImage"), System.Drawing.Image)
        Me.PF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF8.Location = New System.Drawing.Point(92, 28)
        Me.PF8.Margin = New System.Windows.Forms.Padding(2)
        Me.PF8.Name = "PF8"
        Me.PF8.Size = New System.Drawing.Size(80, 50)
        Me.PF8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PF8.TabIndex = 7
        Me.PF8.TabStop = False
        Me.PF8.Tag = "8"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(15, 178)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(260, 17)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "如热键无效，请检查是否被其他程序注册占用。"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel3.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label26)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label27)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键重记)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键重记T)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键换色)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键换色T)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记全部)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记全部T)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记上下家)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记上下家T)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记对家)
        Me.FlowLayoutPanel3.Controls.Add(Me.热键标记对家T)
        Me.FlowLayoutPanel3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(13, 34)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(285, 141)
        Me.FlowLayoutPanel3.TabIndex = 17
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(1, 1)
        Me.Label21.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 23)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "启用"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(34, 1)
        Me.Label26.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 23)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "功能说明"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(107, 1)
        Me.Label27.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(175, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "热键"
        '
        '热键重记
        '
        Me.热键重记.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键重记.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.热键重记.Location = New System.Drawing.Point(9, 24)
        Me.热键重记.Margin = New System.Windows.Forms.Padding(9, 0, 3, 0)
        Me.热键重记.Name = "热键重记"
        Me.热键重记.Size = New System.Drawing.Size(97, 23)
        Me.热键重记.TabIndex = 44
        Me.热键重记.Tag = "重记"
        Me.热键重记.Text = "  重记"
        Me.热键重记.UseVisualStyleBackColor = True
        '
        '热键重记T
        '
        Me.热键重记T.BackColor = System.Drawing.Color.White
        Me.热键重记T.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.热键重记T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键重记T.Location = New System.Drawing.Point(109, 26)
        Me.热键重记T.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.热键重记T.Multiline = True
        Me.热键重记T.Name = "热键重记T"
        Me.热键重记T.ReadOnly = True
        Me.热键重记T.Size = New System.Drawing.Size(143, 18)
        Me.热键重记T.TabIndex = 3
        Me.热键重记T.Text = "Ctrl + R"
        '
        '热键换色
        '
        Me.热键换色.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键换色.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.热键换色.Location = New System.Drawing.Point(9, 47)
        Me.热键换色.Margin = New System.Windows.Forms.Padding(9, 0, 3, 0)
        Me.热键换色.Name = "热键换色"
        Me.热键换色.Size = New System.Drawing.Size(97, 23)
        Me.热键换色.TabIndex = 45
        Me.热键换色.Tag = "换色"
        Me.热键换色.Text = "  换色"
        Me.热键换色.UseVisualStyleBackColor = True
        '
        '热键换色T
        '
        Me.热键换色T.BackColor = System.Drawing.Color.White
        Me.热键换色T.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.热键换色T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键换色T.Location = New System.Drawing.Point(109, 49)
        Me.热键换色T.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.热键换色T.Multiline = True
        Me.热键换色T.Name = "热键换色T"
        Me.热键换色T.ReadOnly = True
        Me.热键换色T.Size = New System.Drawing.Size(143, 18)
        Me.热键换色T.TabIndex = 5
        Me.热键换色T.Text = "Ctrl + 1 2 3 4 (红绿蓝紫)"
        '
        '热键标记全部
        '
        Me.热键标记全部.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记全部.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.热键标记全部.Location = New System.Drawing.Point(9, 70)
        Me.热键标记全部.Margin = New System.Windows.Forms.Padding(9, 0, 3, 0)
        Me.热键标记全部.Name = "热键标记全部"
        Me.热键标记全部.Size = New System.Drawing.Size(97, 23)
        Me.热键标记全部.TabIndex = 46
        Me.热键标记全部.Tag = "标记全部"
        Me.热键标记全部.Text = "  标记棋子"
        Me.热键标记全部.UseVisualStyleBackColor = True
        '
        '热键标记全部T
        '
        Me.热键标记全部T.BackColor = System.Drawing.Color.White
        Me.热键标记全部T.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.热键标记全部T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记全部T.Location = New System.Drawing.Point(110, 72)
        Me.热键标记全部T.Margin = New System.Windows.Forms.Padding(1, 2, 0, 0)
        Me.热键标记全部T.Multiline = True
        Me.热键标记全部T.Name = "热键标记全部T"
        Me.热键标记全部T.ReadOnly = True
        Me.热键标记全部T.Size = New System.Drawing.Size(143, 18)
        Me.热键标记全部T.TabIndex = 7
        Me.热键标记全部T.Text = "F1"
        '
        '热键标记上下家
        '
        Me.热键标记上下家.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记上下家.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.热键标记上下家.Location = New System.Drawing.Point(9, 93)
        Me.热键标记上下家.Margin = New System.Windows.Forms.Padding(9, 0, 3, 0)
        Me.热键标记上下家.Name = "热键标记上下家"
        Me.热键标记上下家.Size = New System.Drawing.Size(97, 23)
        Me.热键标记上下家.TabIndex = 47
        Me.热键标记上下家.Tag = "标记上下家"
        Me.热键标记上下家.Text = "  XXXX"
        Me.热键标记上下家.UseVisualStyleBackColor = True
        Me.热键标记上下家.Visible = False
        '
        '热键标记上下家T
        '
        Me.热键标记上下家T.BackColor = System.Drawing.Color.White
        Me.热键标记上下家T.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.热键标记上下家T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记上下家T.Location = New System.Drawing.Point(110, 95)
        Me.热键标记上下家T.Margin = New System.Windows.Forms.Padding(1, 2, 0, 0)
        Me.热键标记上下家T.Multiline = True
        Me.热键标记上下家T.Name = "热键标记上下家T"
        Me.热键标记上下家T.ReadOnly = True
        Me.热键标记上下家T.Size = New System.Drawing.Size(143, 18)
        Me.热键标记上下家T.TabIndex = 9
        Me.热键标记上下家T.Text = "F2"
        Me.热键标记上下家T.Visible = False
        '
        '热键标记对家
        '
        Me.热键标记对家.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记对家.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.热键标记对家.Location = New System.Drawing.Point(9, 116)
        Me.热键标记对家.Margin = New System.Windows.Forms.Padding(9, 0, 3, 0)
        Me.热键标记对家.Name = "热键标记对家"
        Me.热键标记对家.Size = New System.Drawing.Size(97, 23)
        Me.热键标记对家.TabIndex = 45
        Me.热键标记对家.Tag = "标记对家"
        Me.热键标记对家.Text = "  XXXX"
        Me.热键标记对家.UseVisualStyleBackColor = True
        Me.热键标记对家.Visible = False
        '
        '热键标记对家T
        '
        Me.热键标记对家T.BackColor = System.Drawing.Color.White
        Me.热键标记对家T.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.热键标记对家T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.热键标记对家T.Location = New System.Drawing.Point(110, 118)
        Me.热键标记对家T.Margin = New System.Windows.Forms.Padding(1, 2, 0, 0)
        Me.热键标记对家T.Multiline = True
        Me.热键标记对家T.Name = "热键标记对家T"
        Me.热键标记对家T.ReadOnly = True
        Me.热键标记对家T.Size = New System.Drawing.Size(143, 18)
        Me.热键标记对家T.TabIndex = 11
        Me.热键标记对家T.Text = "F3"
        Me.热键标记对家T.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(43, 198)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(127, 17)
        Me.LinkLabel3.TabIndex = 8
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "contact@mail.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(43, 162)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(71, 17)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "100000001"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(43, 234)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 17)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "_Sample_Team_"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(13, 229)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(13, 193)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(13, 157)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.B4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B4.FlatAppearance.BorderSize = 0
        Me.B4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B4.Location = New System.Drawing.Point(170, 2)
        Me.B4.Margin = New System.Windows.Forms.Padding(2)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(20, 20)
        Me.B4.TabIndex = 3
        Me.B4.Tag = "16"
        Me.B4.UseVisualStyleBackColor = False
        '
        'PF9
        '
        Me.PF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF9.Location = New System.Drawing.Point(194, 2)
        Me.PF9.Margin = New System.Windows.Forms.Padding(2)
        Me.PF9.Name = "PF9"
        Me.PF9.Size = New System.Drawing.Size(20, 20)
        Me.PF9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF9.TabIndex = 8
        Me.PF9.TabStop = False
        Me.PF9.Tag = "9"
        '
        'PF11
        '
        Me.PF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PF11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PF11.Location = New System.Drawing.Point(170, 26)
        Me.PF11.Margin = New System.Windows.Forms.Padding(2)
        Me.PF11.Name = "PF11"
        Me.PF11.Size = New System.Drawing.Size(20, 20)
        Me.PF11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PF11.TabIndex = 10
        Me.PF11.TabStop = False
        Me.PF11.Tag = "11"
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.B5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B5.FlatAppearance.BorderSize = 0
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
