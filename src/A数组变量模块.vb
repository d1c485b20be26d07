''' <summary>
''' Holds the program's shared tables as Public module fields, so every form reads and writes the
''' same arrays without qualifying them, and the values last for the whole run. Three methods fill
''' them. 主页定义数组 wires the main-screen, icon, rank and mark-panel controls. 标记功能数组定义 loads the
''' per-side integer tables, the screen points, the panel IDs and the custom icons. 布局与复盘页定义数组 wires
''' the layout and replay controls and copies the layout bytes. Each table reads as Nothing or 0
''' until its method has run. A declared bound is the upper bound, so (30) gives 31 slots, 0 to 30.
''' </summary>
Module A数组变量模块
    ''' <summary>
    ''' 主页定义数组 fills indices 0, 1 and 32 to 40 from 图片资源页. The other slots stay Nothing, so callers
    ''' indexing into 2 to 31 get no control.
    ''' </summary>
    Public 明记棋子图标(40) As PictureBox
    ''' <summary>
    ''' 主页定义数组 fills 1 to 70 with references to controls on the default 主页 instance, and index 0
    ''' stays Nothing. Some slots point at 扩展棋子 controls and others at numbered PictureBoxes, so a
    ''' slot number cannot be read off the control name.
    ''' </summary>
    Public 暗记棋子(70) As PictureBox
    ''' <summary>
    ''' Filled 1 to 48 by 主页定义数组, with index 0 left Nothing. The control numbers run 55–62, then
    ''' 79–86, then 63–78, then 87–102, so array order and control-name order differ.
    ''' </summary>
    Public 明记棋子(48) As PictureBox
    ''' <summary>
    ''' Filled 1 to 19 from 标记面板页, with index 0 left Nothing. The controls run PictureBox1–4, then
    ''' 17–19, then 5–16. The index range matches 标记面板ID, which also uses 1 to 19.
    ''' </summary>
    Public 标记页图标(19) As PictureBox
    ''' <summary>
    ''' Filled 0 to 15 from 设置页's 军衔0 to 军衔15 text boxes. Slot 16 is declared but never assigned, so
    ''' a loop that runs to the upper bound reaches Nothing.
    ''' </summary>
    Public 军衔等级文本(16) As TextBox
    ''' <summary>
    ''' 标记功能数组定义 sets slots 1 to 30 to fixed constants, and slot 0 stays 0. The green, blue and
    ''' purple tables below follow the same 1-to-30 layout.
    ''' </summary>
    Public 红方标记内存(30) As Integer
    Public 绿方标记内存(30) As Integer
    Public 蓝方标记内存(30) As Integer
    Public 紫方标记内存(30) As Integer
    ''' <summary>
    ''' Screen points for the left side's 30 mark positions, filled by 标记功能数组定义. Slot n takes its X
    ''' from group (n-1)\5, which runs 393, 355, 317, 280, 240, 200, and its Y from (n-1) Mod 5,
    ''' which runs 303, 343, 383, 425, 460. For example, slot 7 gives group 1 and position 1, so the
    ''' point is (355, 343).
    ''' </summary>
    Public 左家标记鼠标(30) As Point
    ''' <summary>
    ''' The right side's 30 points. The groups run X 628, 666, 706, 745, 785, 822, and within each
    ''' group Y falls from 465 to 303. For example, slot 12 is (706, 425).
    ''' </summary>
    Public 右家标记鼠标(30) As Point
    ''' <summary>
    ''' The opposite side's 30 points. Here the group sets Y, running 270, 230, 190, 150, 113, 73,
    ''' and the position sets X, running 590, 550, 511, 473, 433. For example, slot 12 is (550,
    ''' 190).
    ''' </summary>
    Public 对家标记鼠标(30) As Point
    ''' <summary>
    ''' No method in this module writes these points, so each one stays at (0, 0) until some other
    ''' code sets it.
    ''' </summary>
    Public 标记面板鼠标(19) As Point
    ''' <summary>
    ''' Slot n holds 2040 + n for n from 1 to 19, set by 标记功能数组定义. For example, 标记面板ID(5) is 2045.
    ''' Slot 0 stays 0.
    ''' </summary>
    Public 标记面板ID(19) As Integer
    ''' <summary>
    ''' Not assigned in this module, so it starts at 0.
    ''' </summary>
    Public 当前换色颜色 As Integer
    ''' <summary>
    ''' Filled 1 to 30 from 设置页's CustomBJ01 to CustomBJ30. This happens in 标记功能数组定义, not in 主页定义数组,
    ''' so it stays Nothing until that method runs.
    ''' </summary>
    Public 自定义标记图标(30) As PictureBox
    ''' <summary>
    ''' Only slots 20 to 49 are set, to 布局编辑页.棋20 through 棋49, by 布局与复盘页定义数组. Slots 0 to 19 stay
    ''' Nothing, so loops over this array must start at 20.
    ''' </summary>
    Public 布局棋子(49) As PictureBox
    ''' <summary>
    ''' Slots 20 to 49 point at 复盘管理页's 红棋20 to 红棋49, and slots 0 to 19 are Nothing. The green, blue
    ''' and purple arrays below use the same 20-to-49 range on their own controls.
    ''' </summary>
    Public 复盘红布局棋子(49) As PictureBox
    Public 复盘绿布局棋子(49) As PictureBox
    Public 复盘蓝布局棋子(49) As PictureBox
    Public 复盘紫布局棋子(49) As PictureBox

    ''' <summary>
    ''' 布局与复盘页定义数组 writes only slots 0 to 19, with the same bytes as 棋子布局数组. Slots 20 to 49 are
    ''' never written by this module and stay 0. Byte is a value type, so each of the four replay
    ''' arrays holds its own copy and can change without touching the others.
    ''' </summary>
    Public 复盘红棋子布局数组(49) As Byte
    Public 复盘绿棋子布局数组(49) As Byte
    Public 复盘蓝棋子布局数组(49) As Byte
    Public 复盘紫棋子布局数组(49) As Byte


    ''' <summary>
    ''' Not assigned in this module, so it starts at 0.
    ''' </summary>
    Public 调用标记面板页的类型 As Integer
    ''' <summary>
    ''' Holds a single control reference, which is Nothing until some code assigns it.
    ''' </summary>
    Public 标记选中的棋子 As PictureBox
    ''' <summary>
    ''' Slot 0 is 图片资源页.空白棋图 and slots 1 to 12 are the red piece images, so a stored value from 0 to
    ''' 12 picks an image directly. All four colour arrays share the same blank control at slot 0.
    ''' </summary>
    Public 红色图(12) As PictureBox
    Public 绿色图(12) As PictureBox
    Public 蓝色图(12) As PictureBox
    Public 紫色图(12) As PictureBox
    ''' <summary>
    ''' An Integer that is not set here, so it reads 0 until assigned.
    ''' </summary>
    Public 复盘己方颜色 As Integer


    '以下为 布局棋子 专属参数（主要用于自动布局）
    Public 棋子布局数组(49) As Byte
    ''' <summary>
    ''' Four column tables of six bytes each, slots 0 to 5. Nothing in this module writes them, so
    ''' they are all zero until written.
    ''' </summary>
    Public 第一列棋子布局(5) As Byte
    Public 第二列棋子布局(5) As Byte
    Public 第四列棋子布局(5) As Byte
    Public 第五列棋子布局(5) As Byte

    ''' <summary>
    ''' Stays 0 until 布局与复盘页定义数组 runs, and that method only ever sets it to 1. Nothing in this
    ''' module sets it back to 0, so once set it stays 1 for the rest of the run.
    ''' </summary>
    Public 布局复盘是否定义 As Integer = 0
    '由于从20号出推算落空时，屏蔽掉了所有布局的停止数组，所以没有使用停止数组作为布局是否加载完毕的标记，要确定布局已加载必须手动定义布局复盘是否定义此变量


    Public Sub 主页定义数组()
        暗记棋子(1) = 主页.扩展棋子1
        暗记棋子(2) = 主页.PictureBox1
        暗记棋子(3) = 主页.PictureBox2
        暗记棋子(4) = 主页.PictureBox3
        暗记棋子(5) = 主页.PictureBox4

        暗记棋子(6) = 主页.扩展棋子2
        暗记棋子(7) = 主页.PictureBox5
        暗记棋子(8) = 主页.PictureBox6
        暗记棋子(9) = 主页.PictureBox7
        暗记棋子(10) = 主页.PictureBox8

        暗记棋子(11) = 主页.扩展棋子2
        暗记棋子(11) = 主页.PictureBox25
        暗记棋子(12) = 主页.PictureBox26
        暗记棋子(13) = 主页.PictureBox27
        暗记棋子(14) = 主页.PictureBox28

        暗记棋子(15) = 主页.扩展棋子22
        暗记棋子(16) = 主页.PictureBox29
        暗记棋子(17) = 主页.PictureBox30
        暗记棋子(18) = 主页.PictureBox31
        暗记棋子(19) = 主页.PictureBox32

        暗记棋子(20) = 主页.扩展棋子21
        暗记棋子(21) = 主页.扩展棋子3
        暗记棋子(22) = 主页.扩展棋子4
        暗记棋子(23) = 主页.扩展棋子5
        暗记棋子(24) = 主页.扩展棋子6
        暗记棋子(25) = 主页.扩展棋子7
        暗记棋子(26) = 主页.扩展棋子8
        暗记棋子(27) = 主页.扩展棋子9
        暗记棋子(28) = 主页.扩展棋子10
        暗记棋子(29) = 主页.扩展棋子11
        '--------------------------------------------------------------
        暗记棋子(30) = 主页.PictureBox9
        暗记棋子(31) = 主页.PictureBox10
        暗记棋子(32) = 主页.PictureBox11
        暗记棋子(33) = 主页.PictureBox12
        暗记棋子(34) = 主页.PictureBox13

        暗记棋子(35) = 主页.PictureBox14
        暗记棋子(36) = 主页.PictureBox15
        暗记棋子(37) = 主页.PictureBox16
        暗记棋子(38) = 主页.PictureBox17
        暗记棋子(39) = 主页.PictureBox18

        暗记棋子(40) = 主页.PictureBox19
        暗记棋子(41) = 主页.PictureBox20
        暗记棋子(42) = 主页.PictureBox21
        暗记棋子(43) = 主页.PictureBox22
        暗记棋子(44) = 主页.PictureBox23

        暗记棋子(45) = 主页.PictureBox24
        暗记棋子(46) = 主页.扩展棋子12
        暗记棋子(47) = 主页.扩展棋子13
        暗记棋子(48) = 主页.扩展棋子14
        暗记棋子(49) = 主页.扩展棋子15

        暗记棋子(50) = 主页.扩展棋子16
        暗记棋子(51) = 主页.扩展棋子17
        暗记棋子(52) = 主页.扩展棋子18
        暗记棋子(53) = 主页.扩展棋子19
        暗记棋子(54) = 主页.扩展棋子20


        '以 棋 为参照物 !四国军棋记棋器使用的是从右向左定义的棋子数组，特此说明避免混淆
        暗记棋子(55) = 主页.PictureBox33
        暗记棋子(56) = 主页.PictureBox34
        暗记棋子(57) = 主页.PictureBox35
        暗记棋子(58) = 主页.PictureBox36
        暗记棋子(59) = 主页.PictureBox37

        暗记棋子(60) = 主页.PictureBox38
        暗记棋子(61) = 主页.PictureBox39
        暗记棋子(62) = 主页.PictureBox40
        暗记棋子(63) = 主页.PictureBox41
        暗记棋子(64) = 主页.PictureBox42

        暗记棋子(65) = 主页.PictureBox43
        暗记棋子(66) = 主页.PictureBox44
        暗记棋子(67) = 主页.PictureBox45
        暗记棋子(68) = 主页.PictureBox46
        暗记棋子(69) = 主页.PictureBox47

        暗记棋子(70) = 主页.PictureBox48
        '分割明记与暗记棋子数组!
        明记棋子(1) = 主页.PictureBox55
        明记棋子(2) = 主页.PictureBox56
        明记棋子(3) = 主页.PictureBox57
        明记棋子(4) = 主页.PictureBox58
        明记棋子(5) = 主页.PictureBox59

        明记棋子(6) = 主页.PictureBox60
        明记棋子(7) = 主页.PictureBox61
        明记棋子(8) = 主页.PictureBox62
        明记棋子(9) = 主页.PictureBox79
        明记棋子(10) = 主页.PictureBox80

        明记棋子(11) = 主页.PictureBox81
        明记棋子(12) = 主页.PictureBox82
        明记棋子(13) = 主页.PictureBox83
        明记棋子(14) = 主页.PictureBox84
        明记棋子(15) = 主页.PictureBox85

        明记棋子(16) = 主页.PictureBox86
        明记棋子(17) = 主页.PictureBox63
        明记棋子(18) = 主页.PictureBox64
        明记棋子(19) = 主页.PictureBox65
        明记棋子(20) = 主页.PictureBox66

        明记棋子(21) = 主页.PictureBox67
        明记棋子(22) = 主页.PictureBox68
        明记棋子(23) = 主页.PictureBox69
        明记棋子(24) = 主页.PictureBox70
        明记棋子(25) = 主页.PictureBox71

        明记棋子(26) = 主页.PictureBox72
        明记棋子(27) = 主页.PictureBox73
        明记棋子(28) = 主页.PictureBox74
        明记棋子(29) = 主页.PictureBox75
        明记棋子(30) = 主页.PictureBox76

        明记棋子(31) = 主页.PictureBox77
        明记棋子(32) = 主页.PictureBox78
        明记棋子(33) = 主页.PictureBox87
        明记棋子(34) = 主页.PictureBox88
        明记棋子(35) = 主页.PictureBox89

        明记棋子(36) = 主页.PictureBox90
        明记棋子(37) = 主页.PictureBox91
        明记棋子(38) = 主页.PictureBox92
        明记棋子(39) = 主页.PictureBox93
        明记棋子(40) = 主页.PictureBox94

        明记棋子(41) = 主页.PictureBox95
        明记棋子(42) = 主页.PictureBox96
        明记棋子(43) = 主页.PictureBox97
        明记棋子(44) = 主页.PictureBox98
        明记棋子(45) = 主页.PictureBox99

        明记棋子(46) = 主页.PictureBox100
        明记棋子(47) = 主页.PictureBox101
        明记棋子(48) = 主页.PictureBox102

        '定义明记图标数组!
        明记棋子图标(0) = 图片资源页.明记图标00
        明记棋子图标(1) = 图片资源页.明记图标01

        明记棋子图标(32) = 图片资源页.明记图标32
        明记棋子图标(33) = 图片资源页.明记图标33
        明记棋子图标(34) = 图片资源页.明记图标34
        明记棋子图标(35) = 图片资源页.明记图标35
        明记棋子图标(36) = 图片资源页.明记图标36
        明记棋子图标(37) = 图片资源页.明记图标37
        明记棋子图标(38) = 图片资源页.明记图标38

        明记棋子图标(39) = 图片资源页.明记图标39
        明记棋子图标(40) = 图片资源页.明记图标40

        军衔等级文本(0) = 设置页.军衔0
        军衔等级文本(1) = 设置页.军衔1
        军衔等级文本(2) = 设置页.军衔2
        军衔等级文本(3) = 设置页.军衔3
        军衔等级文本(4) = 设置页.军衔4
        军衔等级文本(5) = 设置页.军衔5
        军衔等级文本(6) = 设置页.军衔6

        军衔等级文本(7) = 设置页.军衔7
        军衔等级文本(8) = 设置页.军衔8
        军衔等级文本(9) = 设置页.军衔9
        军衔等级文本(10) = 设置页.军衔10
        军衔等级文本(11) = 设置页.军衔11
        军衔等级文本(12) = 设置页.军衔12

        军衔等级文本(13) = 设置页.军衔13
        军衔等级文本(14) = 设置页.军衔14
        军衔等级文本(15) = 设置页.军衔15

        标记页图标(1) = 标记面板页.PictureBox1
        标记页图标(2) = 标记面板页.PictureBox2
        标记页图标(3) = 标记面板页.PictureBox3
        标记页图标(4) = 标记面板页.PictureBox4
        标记页图标(5) = 标记面板页.PictureBox17

        标记页图标(6) = 标记面板页.PictureBox18
        标记页图标(7) = 标记面板页.PictureBox19
        标记页图标(8) = 标记面板页.PictureBox5
        标记页图标(9) = 标记面板页.PictureBox6
        标记页图标(10) = 标记面板页.PictureBox7
        标记页图标(11) = 标记面板页.PictureBox8
        标记页图标(12) = 标记面板页.PictureBox9

        标记页图标(13) = 标记面板页.PictureBox10
        标记页图标(14) = 标记面板页.PictureBox11
        标记页图标(15) = 标记面板页.PictureBox12
        标记页图标(16) = 标记面板页.PictureBox13
        标记页图标(17) = 标记面板页.PictureBox14
        标记页图标(18) = 标记面板页.PictureBox15
        标记页图标(19) = 标记面板页.PictureBox16

    End Sub

    ''' <summary>
    ''' Fills the four per-side integer tables, the three sets of side points, the panel IDs and the
    ''' custom icons, always for slots 1 to 30 or 1 to 19. The points are built by calling Offset on
    ''' array elements that start at (0, 0). Offset changes the stored Point in place, so after one
    ''' call each point equals the literal pair. A second call adds the same amounts again, so
    ''' 左家标记鼠标(1) would become (786, 606). The method must therefore run once per session.
    ''' </summary>
    Public Sub 标记功能数组定义()

        '定义颜色数组
        红方标记内存(1) = 4848404
        红方标记内存(2) = 4848132
        红方标记内存(3) = 4847860
        红方标记内存(4) = 4847588
        红方标记内存(5) = 4847316
        红方标记内存(6) = 4848420
        红方标记内存(7) = 4848148
        红方标记内存(8) = 4847876
        红方标记内存(9) = 4847604
        红方标记内存(10) = 4847332
        红方标记内存(11) = 4848436
        红方标记内存(12) = 4848164
        红方标记内存(13) = 4847892
        红方标记内存(14) = 4847620
        红方标记内存(15) = 4847348
        红方标记内存(16) = 4848452
        红方标记内存(17) = 4848180
        红方标记内存(18) = 4847908
        红方标记内存(19) = 4847636
        红方标记内存(20) = 4847364
        红方标记内存(21) = 4848468
        红方标记内存(22) = 4848196
        红方标记内存(23) = 4847924
        红方标记内存(24) = 4847652
        红方标记内存(25) = 4847380
        红方标记内存(26) = 4848484
        红方标记内存(27) = 4848212
        红方标记内存(28) = 4847940
        红方标记内存(29) = 4847668
        红方标记内存(30) = 4847396

        绿方标记内存(1) = 4847220
        绿方标记内存(2) = 4847492
        绿方标记内存(3) = 4847764
        绿方标记内存(4) = 4848036
        绿方标记内存(5) = 4848308
        绿方标记内存(6) = 4847204
        绿方标记内存(7) = 4847476
        绿方标记内存(8) = 4847748
        绿方标记内存(9) = 4848020
        绿方标记内存(10) = 4848292
        绿方标记内存(11) = 4847188
        绿方标记内存(12) = 4847460
        绿方标记内存(13) = 4847732
        绿方标记内存(14) = 4848004
        绿方标记内存(15) = 4848276
        绿方标记内存(16) = 4847172
        绿方标记内存(17) = 4847444
        绿方标记内存(18) = 4847716
        绿方标记内存(19) = 4847988
        绿方标记内存(20) = 4848260
        绿方标记内存(21) = 4847156
        绿方标记内存(22) = 4847428
        绿方标记内存(23) = 4847700
        绿方标记内存(24) = 4847972
        绿方标记内存(25) = 4848244
        绿方标记内存(26) = 4847140
        绿方标记内存(27) = 4847412
        绿方标记内存(28) = 4847684
        绿方标记内存(29) = 4847956
        绿方标记内存(30) = 4848228

        蓝方标记内存(1) = 4848596
        蓝方标记内存(2) = 4848612
        蓝方标记内存(3) = 4848628
        蓝方标记内存(4) = 4848644
        蓝方标记内存(5) = 4848660
        蓝方标记内存(6) = 4848868
        蓝方标记内存(7) = 4848884
        蓝方标记内存(8) = 4848900
        蓝方标记内存(9) = 4848916
        蓝方标记内存(10) = 4848932
        蓝方标记内存(11) = 4849140
        蓝方标记内存(12) = 4849156
        蓝方标记内存(13) = 4849172
        蓝方标记内存(14) = 4849188
        蓝方标记内存(15) = 4849204
        蓝方标记内存(16) = 4849412
        蓝方标记内存(17) = 4849428
        蓝方标记内存(18) = 4849444
        蓝方标记内存(19) = 4849460
        蓝方标记内存(20) = 4849476
        蓝方标记内存(21) = 4849684
        蓝方标记内存(22) = 4849700
        蓝方标记内存(23) = 4849716
        蓝方标记内存(24) = 4849732
        蓝方标记内存(25) = 4849748
        蓝方标记内存(26) = 4849956
        蓝方标记内存(27) = 4849972
        蓝方标记内存(28) = 4849988
        蓝方标记内存(29) = 4850004
        蓝方标记内存(30) = 4850020

        紫方标记内存(1) = 4847028
        紫方标记内存(2) = 4847012
        紫方标记内存(3) = 4846996
        紫方标记内存(4) = 4846980
        紫方标记内存(5) = 4846964
        紫方标记内存(6) = 4846756
        紫方标记内存(7) = 4846740
        紫方标记内存(8) = 4846724
        紫方标记内存(9) = 4846708
        紫方标记内存(10) = 4846692
        紫方标记内存(11) = 4846484
        紫方标记内存(12) = 4846468
        紫方标记内存(13) = 4846452
        紫方标记内存(14) = 4846436
        紫方标记内存(15) = 4846420
        紫方标记内存(16) = 4846212
        紫方标记内存(17) = 4846196
        紫方标记内存(18) = 4846180
        紫方标记内存(19) = 4846164
        紫方标记内存(20) = 4846148
        紫方标记内存(21) = 4845940
        紫方标记内存(22) = 4845924
        紫方标记内存(23) = 4845908
        紫方标记内存(24) = 4845892
        紫方标记内存(25) = 4845876
        紫方标记内存(26) = 4845668
        紫方标记内存(27) = 4845652
        紫方标记内存(28) = 4845636
        紫方标记内存(29) = 4845620
        紫方标记内存(30) = 4845604

        '定义 各方标记基点 以便后续实现偏移计算
        '偏移量请使用绝对坐标，因为偏移内存后会将地址更改后再赋值
        左家标记鼠标(1).Offset(393, 303)
        左家标记鼠标(2).Offset(393, 343)
        左家标记鼠标(3).Offset(393, 383)
        左家标记鼠标(4).Offset(393, 425)
        左家标记鼠标(5).Offset(393, 460)


        左家标记鼠标(6).Offset(355, 303)
        左家标记鼠标(7).Offset(355, 343)
        左家标记鼠标(8).Offset(355, 383)
        左家标记鼠标(9).Offset(355, 425)
        左家标记鼠标(10).Offset(355, 460)


        左家标记鼠标(11).Offset(317, 303)
        左家标记鼠标(12).Offset(317, 343)
        左家标记鼠标(13).Offset(317, 383)
        左家标记鼠标(14).Offset(317, 425)
        左家标记鼠标(15).Offset(317, 460)


        左家标记鼠标(16).Offset(280, 303)
        左家标记鼠标(17).Offset(280, 343)
        左家标记鼠标(18).Offset(280, 383)
        左家标记鼠标(19).Offset(280, 425)
        左家标记鼠标(20).Offset(280, 460)


        左家标记鼠标(21).Offset(240, 303)
        左家标记鼠标(22).Offset(240, 343)
        左家标记鼠标(23).Offset(240, 383)
        左家标记鼠标(24).Offset(240, 425)
        左家标记鼠标(25).Offset(240, 460)


        左家标记鼠标(26).Offset(200, 303)
        左家标记鼠标(27).Offset(200, 343)
        左家标记鼠标(28).Offset(200, 383)
        左家标记鼠标(29).Offset(200, 425)
        左家标记鼠标(30).Offset(200, 460)


        右家标记鼠标(1).Offset(628, 465)
        右家标记鼠标(2).Offset(628, 425)
        右家标记鼠标(3).Offset(628, 383)
        右家标记鼠标(4).Offset(628, 343)
        右家标记鼠标(5).Offset(628, 303)


        右家标记鼠标(6).Offset(666, 465)
        右家标记鼠标(7).Offset(666, 425)
        右家标记鼠标(8).Offset(666, 383)
        右家标记鼠标(9).Offset(666, 343)
        右家标记鼠标(10).Offset(666, 303)


        右家标记鼠标(11).Offset(706, 465)
        右家标记鼠标(12).Offset(706, 425)
        右家标记鼠标(13).Offset(706, 383)
        右家标记鼠标(14).Offset(706, 343)
        右家标记鼠标(15).Offset(706, 303)


        右家标记鼠标(16).Offset(745, 465)
        右家标记鼠标(17).Offset(745, 425)
        右家标记鼠标(18).Offset(745, 383)
        右家标记鼠标(19).Offset(745, 343)
        右家标记鼠标(20).Offset(745, 303)


        右家标记鼠标(21).Offset(785, 465)
        右家标记鼠标(22).Offset(785, 425)
        右家标记鼠标(23).Offset(785, 383)
        右家标记鼠标(24).Offset(785, 343)
        右家标记鼠标(25).Offset(785, 303)


        右家标记鼠标(26).Offset(822, 465)
        右家标记鼠标(27).Offset(822, 425)
        右家标记鼠标(28).Offset(822, 383)
        右家标记鼠标(29).Offset(822, 343)
        右家标记鼠标(30).Offset(822, 303)


        对家标记鼠标(1).Offset(590 + 0, 270)
        对家标记鼠标(2).Offset(550 + 0, 270)
        对家标记鼠标(3).Offset(511 + 0, 270)
        对家标记鼠标(4).Offset(473 + 0, 270)
        对家标记鼠标(5).Offset(433 + 0, 270)

        对家标记鼠标(6).Offset(590 + 0, 230)
        对家标记鼠标(7).Offset(550 + 0, 230)
        对家标记鼠标(8).Offset(511 + 0, 230)
        对家标记鼠标(9).Offset(473 + 0, 230)
        对家标记鼠标(10).Offset(433 + 0, 230)

        对家标记鼠标(11).Offset(590 + 0, 190)
        对家标记鼠标(12).Offset(550 + 0, 190)
        对家标记鼠标(13).Offset(511 + 0, 190)
        对家标记鼠标(14).Offset(473 + 0, 190)
        对家标记鼠标(15).Offset(433 + 0, 190)

        对家标记鼠标(16).Offset(590 + 0, 150)
        对家标记鼠标(17).Offset(550 + 0, 150)
        对家标记鼠标(18).Offset(511 + 0, 150)
        对家标记鼠标(19).Offset(473 + 0, 150)
        对家标记鼠标(20).Offset(433 + 0, 150)

        对家标记鼠标(21).Offset(590 + 0, 113)
        对家标记鼠标(22).Offset(550 + 0, 113)
        对家标记鼠标(23).Offset(511 + 0, 113)
        对家标记鼠标(24).Offset(473 + 0, 113)
        对家标记鼠标(25).Offset(433 + 0, 113)

        对家标记鼠标(26).Offset(590 + 0, 73)
        对家标记鼠标(27).Offset(550 + 0, 73)
        对家标记鼠标(28).Offset(511 + 0, 73)
        对家标记鼠标(29).Offset(473 + 0, 73)
        对家标记鼠标(30).Offset(433 + 0, 73)


        '以下为定义标记面板数组，通过其特征值辨别棋子
        标记面板ID(1) = 2041
        标记面板ID(2) = 2042
        标记面板ID(3) = 2043
        标记面板ID(4) = 2044
        标记面板ID(5) = 2045

        标记面板ID(6) = 2046
        标记面板ID(7) = 2047
        标记面板ID(8) = 2048
        标记面板ID(9) = 2049
        标记面板ID(10) = 2050

        标记面板ID(11) = 2051
        标记面板ID(12) = 2052
        标记面板ID(13) = 2053
        标记面板ID(14) = 2054
        标记面板ID(15) = 2055

        标记面板ID(16) = 2056
        标记面板ID(17) = 2057
        标记面板ID(18) = 2058
        标记面板ID(19) = 2059


        自定义标记图标(1) = 设置页.CustomBJ01
        自定义标记图标(2) = 设置页.CustomBJ02
        自定义标记图标(3) = 设置页.CustomBJ03
        自定义标记图标(4) = 设置页.CustomBJ04
        自定义标记图标(5) = 设置页.CustomBJ05

        自定义标记图标(6) = 设置页.CustomBJ06
        自定义标记图标(7) = 设置页.CustomBJ07
        自定义标记图标(8) = 设置页.CustomBJ08
        自定义标记图标(9) = 设置页.CustomBJ09
        自定义标记图标(10) = 设置页.CustomBJ10

        自定义标记图标(11) = 设置页.CustomBJ11
        自定义标记图标(12) = 设置页.CustomBJ12
        自定义标记图标(13) = 设置页.CustomBJ13
        自定义标记图标(14) = 设置页.CustomBJ14
        自定义标记图标(15) = 设置页.CustomBJ15

        自定义标记图标(16) = 设置页.CustomBJ16
        自定义标记图标(17) = 设置页.CustomBJ17
        自定义标记图标(18) = 设置页.CustomBJ18
        自定义标记图标(19) = 设置页.CustomBJ19
        自定义标记图标(20) = 设置页.CustomBJ20

        自定义标记图标(21) = 设置页.CustomBJ21
        自定义标记图标(22) = 设置页.CustomBJ22
        自定义标记图标(23) = 设置页.CustomBJ23
        自定义标记图标(24) = 设置页.CustomBJ24
        自定义标记图标(25) = 设置页.CustomBJ25

        自定义标记图标(26) = 设置页.CustomBJ26
        自定义标记图标(27) = 设置页.CustomBJ27
        自定义标记图标(28) = 设置页.CustomBJ28
        自定义标记图标(29) = 设置页.CustomBJ29
        自定义标记图标(30) = 设置页.CustomBJ30
    End Sub

    ''' <summary>
    ''' Sets the loaded flag, copies the first 20 layout bytes from 布局编辑页's list into the editing
    ''' array and all four replay arrays, then wires slots 20 to 49 of the layout and replay control
    ''' arrays and the four colour image tables. The list must hold at least 20 items, or Items(i)
    ''' throws before the controls are wired. Each item is converted to Byte implicitly. For
    ''' example, an item of 7 or "7" stores 7, while a value above 255 or a non-numeric text throws.
    ''' </summary>
    Public Sub 布局与复盘页定义数组()
        布局复盘是否定义 = 1

        ' The loop runs i from 0 to 19 and reads the same list item five times per pass. All five
        ' arrays therefore end with identical bytes at each slot. For example, if item 3 is 12,
        ' then 棋子布局数组(3) and every replay array's slot 3 hold 12.
        Dim i As Integer
        '最后一个一般为停止棋，不作为布局指代

        '在定义数组之前，将布局编辑区的字节数组转移到复盘页
        For i = 0 To 19
            棋子布局数组(i) = 布局编辑页.List20字节参数.Items(i)
            复盘红棋子布局数组(i) = 布局编辑页.List20字节参数.Items(i)
            复盘绿棋子布局数组(i) = 布局编辑页.List20字节参数.Items(i)
            复盘蓝棋子布局数组(i) = 布局编辑页.List20字节参数.Items(i)
            复盘紫棋子布局数组(i) = 布局编辑页.List20字节参数.Items(i)
        Next i

        布局棋子(20) = 布局编辑页.棋20
        布局棋子(21) = 布局编辑页.棋21
        布局棋子(22) = 布局编辑页.棋22
        布局棋子(23) = 布局编辑页.棋23
        布局棋子(24) = 布局编辑页.棋24

        布局棋子(25) = 布局编辑页.棋25
        布局棋子(26) = 布局编辑页.棋26
        布局棋子(27) = 布局编辑页.棋27
        布局棋子(28) = 布局编辑页.棋28
        布局棋子(29) = 布局编辑页.棋29

        布局棋子(30) = 布局编辑页.棋30
        布局棋子(31) = 布局编辑页.棋31
        布局棋子(32) = 布局编辑页.棋32
        布局棋子(33) = 布局编辑页.棋33
        布局棋子(34) = 布局编辑页.棋34

        布局棋子(35) = 布局编辑页.棋35
        布局棋子(36) = 布局编辑页.棋36
        布局棋子(37) = 布局编辑页.棋37
        布局棋子(38) = 布局编辑页.棋38
        布局棋子(39) = 布局编辑页.棋39

        布局棋子(40) = 布局编辑页.棋40
        布局棋子(41) = 布局编辑页.棋41
        布局棋子(42) = 布局编辑页.棋42
        布局棋子(43) = 布局编辑页.棋43
        布局棋子(44) = 布局编辑页.棋44

        布局棋子(45) = 布局编辑页.棋45
        布局棋子(46) = 布局编辑页.棋46
        布局棋子(47) = 布局编辑页.棋47
        布局棋子(48) = 布局编辑页.棋48
        布局棋子(49) = 布局编辑页.棋49


        复盘红布局棋子(20) = 复盘管理页.红棋20
        复盘红布局棋子(21) = 复盘管理页.红棋21
        复盘红布局棋子(22) = 复盘管理页.红棋22
        复盘红布局棋子(23) = 复盘管理页.红棋23
        复盘红布局棋子(24) = 复盘管理页.红棋24

        复盘红布局棋子(25) = 复盘管理页.红棋25
        复盘红布局棋子(26) = 复盘管理页.红棋26
        复盘红布局棋子(27) = 复盘管理页.红棋27
        复盘红布局棋子(28) = 复盘管理页.红棋28
        复盘红布局棋子(29) = 复盘管理页.红棋29

        复盘红布局棋子(30) = 复盘管理页.红棋30
        复盘红布局棋子(31) = 复盘管理页.红棋31
        复盘红布局棋子(32) = 复盘管理页.红棋32
        复盘红布局棋子(33) = 复盘管理页.红棋33
        复盘红布局棋子(34) = 复盘管理页.红棋34

        复盘红布局棋子(35) = 复盘管理页.红棋35
        复盘红布局棋子(36) = 复盘管理页.红棋36
        复盘红布局棋子(37) = 复盘管理页.红棋37
        复盘红布局棋子(38) = 复盘管理页.红棋38
        复盘红布局棋子(39) = 复盘管理页.红棋39

        复盘红布局棋子(40) = 复盘管理页.红棋40
        复盘红布局棋子(41) = 复盘管理页.红棋41
        复盘红布局棋子(42) = 复盘管理页.红棋42
        复盘红布局棋子(43) = 复盘管理页.红棋43
        复盘红布局棋子(44) = 复盘管理页.红棋44

        复盘红布局棋子(45) = 复盘管理页.红棋45
        复盘红布局棋子(46) = 复盘管理页.红棋46
        复盘红布局棋子(47) = 复盘管理页.红棋47
        复盘红布局棋子(48) = 复盘管理页.红棋48
        复盘红布局棋子(49) = 复盘管理页.红棋49

        复盘绿布局棋子(20) = 复盘管理页.绿棋20
        复盘绿布局棋子(21) = 复盘管理页.绿棋21
        复盘绿布局棋子(22) = 复盘管理页.绿棋22
        复盘绿布局棋子(23) = 复盘管理页.绿棋23
        复盘绿布局棋子(24) = 复盘管理页.绿棋24

        复盘绿布局棋子(25) = 复盘管理页.绿棋25
        复盘绿布局棋子(26) = 复盘管理页.绿棋26
        复盘绿布局棋子(27) = 复盘管理页.绿棋27
        复盘绿布局棋子(28) = 复盘管理页.绿棋28
        复盘绿布局棋子(29) = 复盘管理页.绿棋29

        复盘绿布局棋子(30) = 复盘管理页.绿棋30
        复盘绿布局棋子(31) = 复盘管理页.绿棋31
        复盘绿布局棋子(32) = 复盘管理页.绿棋32
        复盘绿布局棋子(33) = 复盘管理页.绿棋33
        复盘绿布局棋子(34) = 复盘管理页.绿棋34

        复盘绿布局棋子(35) = 复盘管理页.绿棋35
        复盘绿布局棋子(36) = 复盘管理页.绿棋36
        复盘绿布局棋子(37) = 复盘管理页.绿棋37
        复盘绿布局棋子(38) = 复盘管理页.绿棋38
        复盘绿布局棋子(39) = 复盘管理页.绿棋39

        复盘绿布局棋子(40) = 复盘管理页.绿棋40
        复盘绿布局棋子(41) = 复盘管理页.绿棋41
        复盘绿布局棋子(42) = 复盘管理页.绿棋42
        复盘绿布局棋子(43) = 复盘管理页.绿棋43
        复盘绿布局棋子(44) = 复盘管理页.绿棋44

        复盘绿布局棋子(45) = 复盘管理页.绿棋45
        复盘绿布局棋子(46) = 复盘管理页.绿棋46
        复盘绿布局棋子(47) = 复盘管理页.绿棋47
        复盘绿布局棋子(48) = 复盘管理页.绿棋48
        复盘绿布局棋子(49) = 复盘管理页.绿棋49

        复盘蓝布局棋子(20) = 复盘管理页.蓝棋20
        复盘蓝布局棋子(21) = 复盘管理页.蓝棋21
        复盘蓝布局棋子(22) = 复盘管理页.蓝棋22
        复盘蓝布局棋子(23) = 复盘管理页.蓝棋23
        复盘蓝布局棋子(24) = 复盘管理页.蓝棋24

        复盘蓝布局棋子(25) = 复盘管理页.蓝棋25
        复盘蓝布局棋子(26) = 复盘管理页.蓝棋26
        复盘蓝布局棋子(27) = 复盘管理页.蓝棋27
        复盘蓝布局棋子(28) = 复盘管理页.蓝棋28
        复盘蓝布局棋子(29) = 复盘管理页.蓝棋29

        复盘蓝布局棋子(30) = 复盘管理页.蓝棋30
        复盘蓝布局棋子(31) = 复盘管理页.蓝棋31
        复盘蓝布局棋子(32) = 复盘管理页.蓝棋32
        复盘蓝布局棋子(33) = 复盘管理页.蓝棋33
        复盘蓝布局棋子(34) = 复盘管理页.蓝棋34

        复盘蓝布局棋子(35) = 复盘管理页.蓝棋35
        复盘蓝布局棋子(36) = 复盘管理页.蓝棋36
        复盘蓝布局棋子(37) = 复盘管理页.蓝棋37
        复盘蓝布局棋子(38) = 复盘管理页.蓝棋38
        复盘蓝布局棋子(39) = 复盘管理页.蓝棋39

        复盘蓝布局棋子(40) = 复盘管理页.蓝棋40
        复盘蓝布局棋子(41) = 复盘管理页.蓝棋41
        复盘蓝布局棋子(42) = 复盘管理页.蓝棋42
        复盘蓝布局棋子(43) = 复盘管理页.蓝棋43
        复盘蓝布局棋子(44) = 复盘管理页.蓝棋44

        复盘蓝布局棋子(45) = 复盘管理页.蓝棋45
        复盘蓝布局棋子(46) = 复盘管理页.蓝棋46
        复盘蓝布局棋子(47) = 复盘管理页.蓝棋47
        复盘蓝布局棋子(48) = 复盘管理页.蓝棋48
        复盘蓝布局棋子(49) = 复盘管理页.蓝棋49

        复盘紫布局棋子(20) = 复盘管理页.紫棋20
        复盘紫布局棋子(21) = 复盘管理页.紫棋21
        复盘紫布局棋子(22) = 复盘管理页.紫棋22
        复盘紫布局棋子(23) = 复盘管理页.紫棋23
        复盘紫布局棋子(24) = 复盘管理页.紫棋24

        复盘紫布局棋子(25) = 复盘管理页.紫棋25
        复盘紫布局棋子(26) = 复盘管理页.紫棋26
        复盘紫布局棋子(27) = 复盘管理页.紫棋27
        复盘紫布局棋子(28) = 复盘管理页.紫棋28
        复盘紫布局棋子(29) = 复盘管理页.紫棋29

        复盘紫布局棋子(30) = 复盘管理页.紫棋30
        复盘紫布局棋子(31) = 复盘管理页.紫棋31
        复盘紫布局棋子(32) = 复盘管理页.紫棋32
        复盘紫布局棋子(33) = 复盘管理页.紫棋33
        复盘紫布局棋子(34) = 复盘管理页.紫棋34

        复盘紫布局棋子(35) = 复盘管理页.紫棋35
        复盘紫布局棋子(36) = 复盘管理页.紫棋36
        复盘紫布局棋子(37) = 复盘管理页.紫棋37
        复盘紫布局棋子(38) = 复盘管理页.紫棋38
        复盘紫布局棋子(39) = 复盘管理页.紫棋39

        复盘紫布局棋子(40) = 复盘管理页.紫棋40
        复盘紫布局棋子(41) = 复盘管理页.紫棋41
        复盘紫布局棋子(42) = 复盘管理页.紫棋42
        复盘紫布局棋子(43) = 复盘管理页.紫棋43
        复盘紫布局棋子(44) = 复盘管理页.紫棋44

        复盘紫布局棋子(45) = 复盘管理页.紫棋45
        复盘紫布局棋子(46) = 复盘管理页.紫棋46
        复盘紫布局棋子(47) = 复盘管理页.紫棋47
        复盘紫布局棋子(48) = 复盘管理页.紫棋48
        复盘紫布局棋子(49) = 复盘管理页.紫棋49


        '以下为复盘棋子颜色图片数组定义
        '红色
        红色图(0) = 图片资源页.空白棋图
        红色图(1) = 图片资源页.红色棋图1
        红色图(2) = 图片资源页.红色棋图2
        红色图(3) = 图片资源页.红色棋图3
        红色图(4) = 图片资源页.红色棋图4
        红色图(5) = 图片资源页.红色棋图5
        红色图(6) = 图片资源页.红色棋图6
        红色图(7) = 图片资源页.红色棋图7
        红色图(8) = 图片资源页.红色棋图8
        红色图(9) = 图片资源页.红色棋图9
        红色图(10) = 图片资源页.红色棋图10
        红色图(11) = 图片资源页.红色棋图11
        红色图(12) = 图片资源页.红色棋图12

        '绿色
        绿色图(0) = 图片资源页.空白棋图
        绿色图(1) = 图片资源页.绿色棋图1
        绿色图(2) = 图片资源页.绿色棋图2
        绿色图(3) = 图片资源页.绿色棋图3
        绿色图(4) = 图片资源页.绿色棋图4
        绿色图(5) = 图片资源页.绿色棋图5
        绿色图(6) = 图片资源页.绿色棋图6
        绿色图(7) = 图片资源页.绿色棋图7
        绿色图(8) = 图片资源页.绿色棋图8
        绿色图(9) = 图片资源页.绿色棋图9
        绿色图(10) = 图片资源页.绿色棋图10
        绿色图(11) = 图片资源页.绿色棋图11
        绿色图(12) = 图片资源页.绿色棋图12

        '蓝色
        蓝色图(0) = 图片资源页.空白棋图
        蓝色图(1) = 图片资源页.蓝色棋图1
        蓝色图(2) = 图片资源页.蓝色棋图2
        蓝色图(3) = 图片资源页.蓝色棋图3
        蓝色图(4) = 图片资源页.蓝色棋图4
        蓝色图(5) = 图片资源页.蓝色棋图5
        蓝色图(6) = 图片资源页.蓝色棋图6
        蓝色图(7) = 图片资源页.蓝色棋图7
        蓝色图(8) = 图片资源页.蓝色棋图8
        蓝色图(9) = 图片资源页.蓝色棋图9
        蓝色图(10) = 图片资源页.蓝色棋图10
        蓝色图(11) = 图片资源页.蓝色棋图11
        蓝色图(12) = 图片资源页.蓝色棋图12


        '紫色
        紫色图(0) = 图片资源页.空白棋图
        紫色图(1) = 图片资源页.紫色棋图1
        紫色图(2) = 图片资源页.紫色棋图2
        紫色图(3) = 图片资源页.紫色棋图3
        紫色图(4) = 图片资源页.紫色棋图4
        紫色图(5) = 图片资源页.紫色棋图5
        紫色图(6) = 图片资源页.紫色棋图6
        紫色图(7) = 图片资源页.紫色棋图7
        紫色图(8) = 图片资源页.紫色棋图8
        紫色图(9) = 图片资源页.紫色棋图9
        紫色图(10) = 图片资源页.紫色棋图10
        紫色图(11) = 图片资源页.紫色棋图11
        紫色图(12) = 图片资源页.紫色棋图12

    End Sub
End Module
