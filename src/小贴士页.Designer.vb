<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 小贴士页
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(小贴士页))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BGM = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.贴士本 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.BGM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'BGM
        '
        Me.BGM.Image = CType(resources.GetObject("BGM.Image"), System.Drawing.Image)
        Me.BGM.Location = New System.Drawing.Point(0, 0)
        Me.BGM.Name = "BGM"
        Me.BGM.Size = New System.Drawing.Size(1024, 35)
        Me.BGM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BGM.TabIndex = 1
        Me.BGM.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        '贴士本
        '
        Me.贴士本.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.贴士本.FormattingEnabled = True
        Me.贴士本.ItemHeight = 19
        Me.贴士本.Items.AddRange(New Object() {"开启自动跟踪游戏窗口，记棋器会跟随游戏窗口显示与隐藏。", "开启自动换色功能时，未关闭游戏窗口继续游戏时需要点击重记进行自动换色。", "如果决心挖旗时，一定要用大子。", "下棋的时候，一定要养成顺手标记的习惯，并且保存复盘。", "想要沉稳，先熟悉几套自己的阵型。", "需要的时候工兵随时在线。", "出子占位很重要，不怕敌方来吃，就怕对方拿先手。", "莫要贪胜失守。", "小子当大子用，大子当小子用。", "胜势消耗对手，劣势努力求和，败势孤注一掷。", "保持良好的心态，胜不骄，败不馁，娱乐至上。", "在判断过程中，你必须牢记这句公式：""棋出必有因""。", "在你每次下棋的时候，你告诉自己""我一定要坚守这座城池直到最后一口气""！", "拥有好的大局观，就能把握下棋的方向。", "进攻应以敌方军旗目标为核心，结合准确判断能力，再加上良好的大局观，主动掌握场上控制权，紧密配合接应对家。", "每走一步棋之前，你都假设一下自己在下会怎么走，然后根据复盘的走法进行分析，区别在哪，到底哪种走法好。", "一定要知道关键子力数量，例如下到残局的时候，其他三家的军长，师长，炸弹，工兵，都还在吗？", "学习主视角的判断，可以自己先有一个判断，然后在复盘中验证这个猜想。", "官大一级压死人，下棋的思路其实就是在权衡和谁换棋的过程。也就是所谓的大局观。", "下棋要分清紧急轻重，必须处理的棋一定要先处理而不是选择走一步废棋（比如，抓兵，策应对家，扛旗，10字抓，抢营等等）", "地雷是用来防守的但是大部分时间其实是阻碍防守的。", "工兵是四国最小的子，却是四国最深奥的子。", "下棋要考虑到对手对家后几步棋，这样避免走废棋。", "当你的判断和棋力不如你的对家的时候，建议你不要乌龟，相反的要学会果断的亏棋。把局势打明，把判断和天下交给你对家。", "残局中要学会示弱，你觉得你和对手的实力相当或者你不了解对手实力的时候。", "在没有控盘的情况下，大子切忌轻出否则有去无回。", "和高手下棋，他们是很爱护兵的，除了传统兵位他们的兵一定是占行营的，要善于利用这一点。", "使用记棋器记棋时，左键为默认记棋，右键为模糊判断打对/被炸标记。", "自动跟踪游戏窗口模式下，是无法显示记棋器面板的。", "按住导航功能按钮，可拖动记棋面板。", "多标记，多记棋，实时判断分析对手剩余子力。", "对家被进攻时，需要判断对家的子力是否能化解，切不可好心帮倒忙。", "对家无法挽救的时候，应该马上为自己的防守开始做布局。", "运气和技术的比例无法估计，如果想下好军棋，就要把运气因素减到最小，毕竟运气无法把握。", "提高对棋的判断力，就是一种科学的提高胜率的关键。一般走五部就要对敌方的布局有个大致的了解。", "判断是一个不断猜想和证实的过程，可以将敌暗我暗转化为敌明我暗，又能够和队友良好的配合，增强游戏的趣味性。", "下军棋情商也很重要，用心感受对方走的每一步棋的心理和情绪，就知道他大概是什么了。", "如果你无法准确判断消耗的子力，建议你使用标记模式面板。"})
        Me.贴士本.Location = New System.Drawing.Point(0, 41)
        Me.贴士本.Name = "贴士本"
        Me.贴士本.Size = New System.Drawing.Size(1024, 631)
        Me.贴士本.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(994, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        '小贴士页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 693)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.贴士本)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BGM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "小贴士页"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "小贴士页"
        Me.TopMost = True
        CType(Me.BGM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BGM As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 贴士本 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
