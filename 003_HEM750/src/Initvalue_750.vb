''' <summary>
''' Holds the factory default register tables of the 750 device as module-level Public arrays, so
''' they last for the whole run and any code in the program can read or overwrite them. Nothing is
''' filled until SetInitvalue runs; before that every element is 0, the default for UInt16.
''' </summary>
Module Initvalue_750

    ''' <summary>
    ''' VB declares arrays by upper bound, so (19) gives 20 elements, indices 0 to 19, and
    ''' SetInitvalue registers this table with a count of 20. If the array is resized, that count
    ''' has to change with it or the two disagree. Indices 13 to 19 sit under the reserved label and
    ''' hold 65535, the largest UInt16 value.
    ''' </summary>
    Public InitValue_Config_2000(19) As System.UInt16
    ''' <summary>
    ''' 90 elements, indices 0 to 89, registered with a count of 90. Index 3 is labelled in 10 ms
    ''' units, so its default of 900 works out to 9 s. Indices 64 to 85 nearly repeat 26 to 47, but
    ''' not exactly: 75 is 0 where 37 is 1, 80 is 0 where 42 is 1, and 85 is 600 where 47 is 1.
    ''' Copying one run over the other would lose those differences. Indices 57 to 63 and 87 to 89
    ''' are reserved and hold 65535.
    ''' </summary>
    Public InitValue_Config_2100(89) As System.UInt16
    ''' <summary>
    ''' 70 elements, indices 0 to 69, registered with a count of 70. The network addresses in this
    ''' table take one element per octet, in dotted order. Each of those elements must stay within 0
    ''' to 255, even though the element type allows up to 65535.
    ''' </summary>
    Public InitValue_Config_2300(69) As System.UInt16
    ''' <summary>
    ''' 700 elements, registered with a count of 700. Indices 0 to 599 form twelve blocks of 50, one
    ''' per soft strap, each starting at a multiple of 50, so offset k of the strap starting at 300
    ''' is index 300 + k. The blocks starting at 300 and 350 carry the same values as the block at
    ''' 0. The blocks at 200, 250, 400, 500 and 550 share one set of values. These are all separate
    ''' elements, so an edit to one block is not carried to the others. Indices 600 to 613 carry
    ''' settings, and 614 to 699 (86 elements) hold 65535.
    ''' </summary>
    Public InitValue_Config_2500(699) As System.UInt16
    ''' <summary>
    ''' 180 elements, registered with a count of 180. They form twelve groups of 15, with group n
    ''' (from 0) starting at 15 * n, so the third group spans 30 to 44. Offset 0 of each group is
    ''' the input count: 8, 26 and 27 for the first three groups and 0 for the other nine. Offset 4
    ''' is 20 in every group.
    ''' </summary>
    Public InitValue_Config_3500(179) As System.UInt16
    ''' <summary>
    ''' 86 elements, registered with a count of 86. They form 43 pairs, and field n (from 1) uses
    ''' indices 2 * (n - 1) and 2 * (n - 1) + 1; field 5, for example, is 8 and 9. Only the first
    ''' ten pairs get a non-zero second element.
    ''' </summary>
    Public InitValue_Config_3800(85) As System.UInt16
    ''' <summary>
    ''' 25 elements, registered with a count of 25. Indices 17 to 24 are reserved with 65535.
    ''' Indices 5 and 6 are also labelled reserved but hold 20.
    ''' </summary>
    Public InitValue_Config_4000(24) As System.UInt16
    ''' <summary>
    ''' 120 elements, registered with a count of 120. Indices 6 to 25 hold the same defaults as
    ''' InitValue_Config_2100 at the same indices. The arrays are separate, so changing one leaves
    ''' the other as it was. Indices 56 to 105 repeat the five values 0, 0, 10000, 8000, 5 ten times
    ''' (5 * 10 = 50 elements), and index 106 starts the next run of settings.
    ''' </summary>
    Public InitValue_Config_4100(119) As System.UInt16
    ''' <summary>
    ''' 20 elements, registered with a count of 20. Indices 0 to 8 carry battery settings and 9 to
    ''' 19 hold 65535.
    ''' </summary>
    Public InitValue_Config_4300(19) As System.UInt16
    ''' <summary>
    ''' 130 elements, registered with a count of 130. There are five blocks of 23, starting at 0,
    ''' 23, 46, 69 and 92, which accounts for 5 * 23 = 115 elements. They are followed by 15
    ''' elements, 115 to 129, all set to 65535.
    ''' </summary>
    Public InitValue_Config_4500(129) As System.UInt16


    ''' <summary>
    ''' Writes every element of every table above. It then builds one BigConfig per table from its
    ''' array, its address constant in Mod_Enum_750, its element count and its name, and stores each
    ''' in Define_750. Those Define_750 members are not set here until this runs, so it must be
    ''' called before anything reads them. All arrays are filled before the first BigConfig is
    ''' built, so each one starts from the final values whether it keeps the array or a copy. Every
    ''' index of every table is assigned, including the plain zeros. Running it again therefore
    ''' restores all defaults, undoes edits made to these Public arrays since the last call, and
    ''' replaces each Define_750 object. Every literal must fit UInt16: a constant above 65535 or
    ''' below 0 is rejected at compile time. The last registration passes Nothing as its data with a
    ''' count of 6, so it has no default array in this module.
    ''' </summary>
    Public Sub SetInitvalue()
        '固定值
        InitValue_Config_2000(0) = 1
        ' Indices 0 and 1 both sit under the fixed-value label and are both 1. They are not tuning
        ' defaults like the settings that follow.
        InitValue_Config_2000(1) = 1
        '开出功能设置
        InitValue_Config_2000(2) = 0
        '告警允许禁止设置
        InitValue_Config_2000(3) = 8
        '保护参数与定值
        InitValue_Config_2000(4) = 10
        ' Indices 4, 5 and 6 share one label and the value 10, but nothing here links them. If
        ' they are meant to stay equal, each one has to be edited.
        InitValue_Config_2000(5) = 10
        InitValue_Config_2000(6) = 10
        '保护控制字
        InitValue_Config_2000(7) = 0
        ' Index 8 shares the control-word label with index 7, and both default to 0. Indices 10,
        ' 11 and 12 below carry the same label but are set one by one, with 10 at 20.
        InitValue_Config_2000(8) = 0
        '段定义，用于区分不同段数的定值 2009h
        InitValue_Config_2000(9) = 10
        '保护控制字
        InitValue_Config_2000(10) = 20
        '保护控制字
        InitValue_Config_2000(11) = 0
        '保护控制字
        InitValue_Config_2000(12) = 0
        '预留
        InitValue_Config_2000(13) = 65535
        '预留
        InitValue_Config_2000(14) = 65535
        '预留
        InitValue_Config_2000(15) = 65535
        '预留
        InitValue_Config_2000(16) = 65535
        '预留
        InitValue_Config_2000(17) = 65535
        '预留
        InitValue_Config_2000(18) = 65535
        '预留
        InitValue_Config_2000(19) = 65535


        'Config_2100
        '2100 电机测量参数设置
        '星三角启动时间
        InitValue_Config_2100(0) = 0
        '继电保护装置编号
        InitValue_Config_2100(1) = 118
        '保护定值 - 跳闸电流
        InitValue_Config_2100(2) = 1500
        '保护定值 - 跳闸时间(单位:10ms) 
        InitValue_Config_2100(3) = 900
        '保护定值 - 同时过流 CT变化量
        InitValue_Config_2100(4) = 5
        '保护控制字 - 差动CT是否自动补偿 
        InitValue_Config_2100(5) = 1
        '保护控制字 - 过流1段告警 
        InitValue_Config_2100(6) = 1
        '保护控制字 - 过流1段动作
        InitValue_Config_2100(7) = 4
        '保护定值 - 延时
        InitValue_Config_2100(8) = 1140
        '保护定值 - 延时
        InitValue_Config_2100(9) = 1100
        '保护控制字 - 延时
        InitValue_Config_2100(10) = 2
        '保护控制字 - 延时
        InitValue_Config_2100(11) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(12) = 4
        '保护定值 - 延时
        InitValue_Config_2100(13) = 100
        '保护定值 - 延时
        InitValue_Config_2100(14) = 150
        '保护控制字 - 延时
        InitValue_Config_2100(15) = 2
        '保护控制字 - 延时
        InitValue_Config_2100(16) = 1
        '保护控制字 - 延时
        InitValue_Config_2100(17) = 1
        '保护定值 - 延时
        InitValue_Config_2100(18) = 1100
        '保护定值 - 延时
        InitValue_Config_2100(19) = 1080
        '保护控制字 - 延时
        InitValue_Config_2100(20) = 5
        '保护控制字 - 延时
        InitValue_Config_2100(21) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(22) = 1
        '保护定值 - 延时
        InitValue_Config_2100(23) = 160
        '保护定值 - 延时
        InitValue_Config_2100(24) = 200
        '保护控制字 - 延时
        InitValue_Config_2100(25) = 5
        '保护定值 - 延时
        InitValue_Config_2100(26) = 240
        '保护定值 - 延时
        InitValue_Config_2100(27) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(28) = 4
        '保护定值 - 延时
        InitValue_Config_2100(29) = 1200
        '保护定值 - 延时
        InitValue_Config_2100(30) = 1150
        '保护控制字 - 延时
        InitValue_Config_2100(31) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(32) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(33) = 4
        '保护定值 - 延时
        InitValue_Config_2100(34) = 850
        '保护定值 - 延时
        InitValue_Config_2100(35) = 900
        '保护控制字 - 延时
        InitValue_Config_2100(36) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(37) = 1
        '保护控制字 - 延时
        InitValue_Config_2100(38) = 1
        '保护定值 - 延时
        InitValue_Config_2100(39) = 1100
        '保护定值 - 延时
        InitValue_Config_2100(40) = 1050
        '保护控制字 - 延时
        InitValue_Config_2100(41) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(42) = 1
        '保护控制字 - 延时
        InitValue_Config_2100(43) = 1
        '保护定值 - 延时
        InitValue_Config_2100(44) = 900
        '保护定值 - 延时
        InitValue_Config_2100(45) = 950
        '保护控制字 - 延时
        InitValue_Config_2100(46) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(47) = 1
        '保护控制字 - 延时
        InitValue_Config_2100(48) = 1
        '保护定值 - 延时
        InitValue_Config_2100(49) = 80
        '保护定值 - 延时
        InitValue_Config_2100(50) = 100
        '保护控制字 - 延时
        InitValue_Config_2100(51) = 10
        '保护控制字 - 延时
        InitValue_Config_2100(52) = 1
        '保护控制字 - 延时
        InitValue_Config_2100(53) = 2
        '电压故障抑制定值
        InitValue_Config_2100(54) = 65535
        '启动严重过载定值
        InitValue_Config_2100(55) = 240
        '测量保护延时恢复时间
        InitValue_Config_2100(56) = 20
        '预留
        InitValue_Config_2100(57) = 65535
        '预留
        InitValue_Config_2100(58) = 65535
        '预留
        InitValue_Config_2100(59) = 65535
        '预留
        InitValue_Config_2100(60) = 65535
        '预留
        InitValue_Config_2100(61) = 65535
        '预留
        InitValue_Config_2100(62) = 65535
        '预留
        InitValue_Config_2100(63) = 65535
        '保护定值 - 延时
        InitValue_Config_2100(64) = 240
        '保护定值 - 延时
        InitValue_Config_2100(65) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(66) = 4
        '保护定值 - 延时
        InitValue_Config_2100(67) = 1200
        '保护定值 - 延时
        InitValue_Config_2100(68) = 1150
        '保护控制字 - 延时
        InitValue_Config_2100(69) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(70) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(71) = 4
        '保护定值 - 延时
        InitValue_Config_2100(72) = 850
        '保护定值 - 延时
        InitValue_Config_2100(73) = 900
        '保护控制字 - 延时
        InitValue_Config_2100(74) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(75) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(76) = 1
        '保护定值 - 延时
        InitValue_Config_2100(77) = 1100
        '保护定值 - 延时
        InitValue_Config_2100(78) = 1050
        '保护控制字 - 延时
        InitValue_Config_2100(79) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(80) = 0
        '保护控制字 - 延时
        InitValue_Config_2100(81) = 1
        '保护定值 - 延时
        InitValue_Config_2100(82) = 900
        '保护定值 - 延时
        InitValue_Config_2100(83) = 950
        '保护控制字 - 延时
        InitValue_Config_2100(84) = 60
        '保护控制字 - 延时
        InitValue_Config_2100(85) = 600
        '瞬停复位时间
        InitValue_Config_2100(86) = 0
        '预留
        InitValue_Config_2100(87) = 65535
        '预留
        InitValue_Config_2100(88) = 65535
        '预留
        InitValue_Config_2100(89) = 65535


        'Config_2300
        '2300 通讯设置
        'Config_ComPort_Setting 通讯设置标识=1 9600，N，1，默认标识，当本标识起1则执行初始化操作，设置为0
        InitValue_Config_2300(0) = 0
        '波特率0...9600,1...14400,2...19200,3...38400,4...4800
        InitValue_Config_2300(1) = 1
        'Config_Slave_Address 通讯设置则置0
        InitValue_Config_2300(2) = 0
        'Config_Slave_Address 从站地址 默认
        InitValue_Config_2300(3) = 318
        '故障等级 0 默认 跳本线路 1-跳变线路
        InitValue_Config_2300(4) = 4
        '0-关闭 1-启用 默认关闭
        InitValue_Config_2300(5) = 0
        '2305 0-默认 DHCP 1-客户静态指定
        InitValue_Config_2300(6) = 0
        ' Indices 7 to 12 have no label of their own. Each is written as 0 explicitly so a repeat
        ' call resets it even after other code has changed it.
        InitValue_Config_2300(7) = 0
        InitValue_Config_2300(8) = 0
        InitValue_Config_2300(9) = 0
        InitValue_Config_2300(10) = 0
        InitValue_Config_2300(11) = 0
        InitValue_Config_2300(12) = 0
        '本地MAC地址
        InitValue_Config_2300(13) = 0
        'IP地址
        InitValue_Config_2300(14) = 8
        InitValue_Config_2300(15) = 220
        InitValue_Config_2300(16) = 1
        InitValue_Config_2300(17) = 2
        InitValue_Config_2300(18) = 3
        ' Indices 19 to 22 hold the octets 192, 168, 0 and 100 in dotted order, one per element.
        InitValue_Config_2300(19) = 192
        InitValue_Config_2300(20) = 168
        InitValue_Config_2300(21) = 0
        InitValue_Config_2300(22) = 100
        'IP掩码
        InitValue_Config_2300(23) = 255
        InitValue_Config_2300(24) = 255
        InitValue_Config_2300(25) = 255
        InitValue_Config_2300(26) = 0
        'IP网关
        InitValue_Config_2300(27) = 192
        InitValue_Config_2300(28) = 168
        InitValue_Config_2300(29) = 0
        InitValue_Config_2300(30) = 2
        '后台IP地址
        InitValue_Config_2300(31) = 211
        ' The background address spans 31 to 34, four octets in dotted order, each within 0 to
        ' 255.
        InitValue_Config_2300(32) = 138
        InitValue_Config_2300(33) = 24
        InitValue_Config_2300(34) = 66
        '编号
        InitValue_Config_2300(35) = 65535
        '预留
        InitValue_Config_2300(36) = 65535
        '预留
        InitValue_Config_2300(37) = 65535
        '预留
        InitValue_Config_2300(38) = 65535
        '预留
        InitValue_Config_2300(39) = 65535
        '2315
        InitValue_Config_2300(40) = 0
        ' Indices 41 to 69 continue the run opened at 40 and are all 0. Together with 40 that is
        ' 30 elements, ending at the array's upper bound of 69. They are written out so a repeat
        ' call resets them.
        InitValue_Config_2300(41) = 0
        InitValue_Config_2300(42) = 0
        InitValue_Config_2300(43) = 0
        InitValue_Config_2300(44) = 0
        InitValue_Config_2300(45) = 0
        InitValue_Config_2300(46) = 0
        InitValue_Config_2300(47) = 0
        InitValue_Config_2300(48) = 0
        InitValue_Config_2300(49) = 0
        InitValue_Config_2300(50) = 0
        InitValue_Config_2300(51) = 0
        InitValue_Config_2300(52) = 0
        InitValue_Config_2300(53) = 0
        InitValue_Config_2300(54) = 0
        InitValue_Config_2300(55) = 0
        InitValue_Config_2300(56) = 0
        InitValue_Config_2300(57) = 0
        InitValue_Config_2300(58) = 0
        InitValue_Config_2300(59) = 0
        InitValue_Config_2300(60) = 0
        InitValue_Config_2300(61) = 0
        InitValue_Config_2300(62) = 0
        InitValue_Config_2300(63) = 0
        InitValue_Config_2300(64) = 0
        InitValue_Config_2300(65) = 0
        InitValue_Config_2300(66) = 0
        InitValue_Config_2300(67) = 0
        InitValue_Config_2300(68) = 0
        InitValue_Config_2300(69) = 0


        '2500 软压板
        '主保护投入软压板
        '电流速断保护软压板
        InitValue_Config_2500(0) = 1
        '保护定值 - 电流
        InitValue_Config_2500(1) = 9
        '保护定值 - 时间
        InitValue_Config_2500(2) = 1
        '保护定值 - 时间
        InitValue_Config_2500(3) = 0
        '保护限制字-低电压闭锁(只保护会闭锁)
        InitValue_Config_2500(4) = 1
        '启动时间
        InitValue_Config_2500(5) = 4
        '保护定值 - 时间
        InitValue_Config_2500(6) = 98
        '保护定值 - 时间
        InitValue_Config_2500(7) = 95
        '保护定值 - 时间
        InitValue_Config_2500(8) = 3
        '保护定值 - 时间
        InitValue_Config_2500(9) = 0
        '保护定值 - 时间
        InitValue_Config_2500(10) = 4
        '保护定值 - 时间
        InitValue_Config_2500(11) = 5
        '保护定值 - 时间
        InitValue_Config_2500(12) = 10
        '保护定值 - 时间
        InitValue_Config_2500(13) = 3
        '保护定值 - 时间
        InitValue_Config_2500(14) = 1
        '保护定值 - 时间
        InitValue_Config_2500(15) = 1
        '保护定值 - 时间
        InitValue_Config_2500(16) = 95
        '保护定值 - 时间
        InitValue_Config_2500(17) = 93
        '保护定值 - 时间
        InitValue_Config_2500(18) = 5
        '保护限制字-低电压闭锁(只保护会闭锁)
        InitValue_Config_2500(19) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(20) = 1
        '保护定值 - 延时
        InitValue_Config_2500(21) = 20
        '保护定值 - 延时
        InitValue_Config_2500(22) = 30
        '保护控制字 - 延时
        InitValue_Config_2500(23) = 5
        '保护定值 - 延时
        InitValue_Config_2500(24) = 0
        '保护控制字 - 延时
        InitValue_Config_2500(25) = 21
        '保护定值 - 延时
        InitValue_Config_2500(26) = 28
        '保护定值 - 延时
        InitValue_Config_2500(27) = 39
        '保护定值 - 延时
        InitValue_Config_2500(28) = 56
        '保护定值 - 延时
        InitValue_Config_2500(29) = 116
        '保护定值 - 延时
        InitValue_Config_2500(30) = 258
        '保护定值 - 延时
        InitValue_Config_2500(31) = 300
        '保护定值 - 延时
        InitValue_Config_2500(32) = 140
        '保护定值 - 延时
        InitValue_Config_2500(33) = 110
        '保护定值 - 延时
        InitValue_Config_2500(34) = 100
        '保护定值 - 延时
        InitValue_Config_2500(35) = 90
        '保护定值 - 延时
        InitValue_Config_2500(36) = 80
        '保护定值 - 延时
        InitValue_Config_2500(37) = 60
        '保护定值 - 延时
        InitValue_Config_2500(38) = 40
        '保护定值 - 延时
        InitValue_Config_2500(39) = 20
        '保护定值 - 延时
        InitValue_Config_2500(40) = 0
        '保护定值 - 延时
        InitValue_Config_2500(41) = 0
        '保护定值 - 延时
        InitValue_Config_2500(42) = 0
        '保护定值 - 延时
        InitValue_Config_2500(43) = 0
        '保护定值 - 延时
        InitValue_Config_2500(44) = 0
        '保护定值 - 延时
        InitValue_Config_2500(45) = 0
        '保护定值 - 延时
        InitValue_Config_2500(46) = 0
        '保护定值 - 延时
        InitValue_Config_2500(47) = 0
        '保护定值 - 延时
        InitValue_Config_2500(48) = 0
        '保护定值 - 延时
        InitValue_Config_2500(49) = 0
        '接地快速保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(50) = 2
        '保护定值 - 时间
        InitValue_Config_2500(51) = 9
        '保护定值 - 时间
        InitValue_Config_2500(52) = 1
        '保护定值 - 时间
        InitValue_Config_2500(53) = 0
        '保护限制字-高压闭锁
        InitValue_Config_2500(54) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(55) = 4
        '保护定值 - 延时
        InitValue_Config_2500(56) = 120
        '保护定值 - 延时
        InitValue_Config_2500(57) = 110
        '保护定值 - 延时
        InitValue_Config_2500(58) = 3
        '保护定值 - 延时
        InitValue_Config_2500(59) = 1
        '保护定值 - 延时
        InitValue_Config_2500(60) = 4
        '保护定值 - 延时
        InitValue_Config_2500(61) = 12
        '保护定值 - 延时
        InitValue_Config_2500(62) = 13
        '保护定值 - 延时
        InitValue_Config_2500(63) = 3
        '保护定值 - 延时
        InitValue_Config_2500(64) = 0
        '保护定值 - 延时
        InitValue_Config_2500(65) = 1
        '保护定值 - 延时
        InitValue_Config_2500(66) = 150
        '保护定值 - 延时
        InitValue_Config_2500(67) = 140
        '保护定值 - 延时
        InitValue_Config_2500(68) = 5
        '拒动备份
        InitValue_Config_2500(69) = 1
        '保护定值 - 延时
        InitValue_Config_2500(70) = 1
        '保护定值 - 延时
        InitValue_Config_2500(71) = 13
        '保护定值 - 延时
        InitValue_Config_2500(72) = 14
        '保护定值 - 延时
        InitValue_Config_2500(73) = 5
        '保护定值 - 延时
        InitValue_Config_2500(74) = 15
        '保护定值 - 延时
        InitValue_Config_2500(75) = 30
        '保护定值 - 延时
        InitValue_Config_2500(76) = 50
        '保护定值 - 延时
        InitValue_Config_2500(77) = 86
        '保护定值 - 延时
        InitValue_Config_2500(78) = 100
        '保护定值 - 延时
        InitValue_Config_2500(79) = 132
        '保护定值 - 延时
        InitValue_Config_2500(80) = 168
        '保护定值 - 延时
        InitValue_Config_2500(81) = 200
        '保护定值 - 延时
        InitValue_Config_2500(82) = 0
        '保护定值 - 延时
        InitValue_Config_2500(83) = 10
        '保护定值 - 延时
        InitValue_Config_2500(84) = 20
        '保护定值 - 延时
        InitValue_Config_2500(85) = 40
        '保护定值 - 延时
        InitValue_Config_2500(86) = 50
        '保护定值 - 延时
        InitValue_Config_2500(87) = 70
        '保护定值 - 延时
        InitValue_Config_2500(88) = 100
        '保护定值 - 延时
        InitValue_Config_2500(89) = 100
        '保护定值 - 延时
        InitValue_Config_2500(90) = 0
        '保护定值 - 延时
        InitValue_Config_2500(91) = 0
        '保护定值 - 延时
        InitValue_Config_2500(92) = 0
        '保护定值 - 延时
        InitValue_Config_2500(93) = 0
        '保护定值 - 延时
        InitValue_Config_2500(94) = 0
        '保护定值 - 延时
        InitValue_Config_2500(95) = 0
        '保护定值 - 延时
        InitValue_Config_2500(96) = 0
        '保护定值 - 延时
        InitValue_Config_2500(97) = 0
        '保护定值 - 延时
        InitValue_Config_2500(98) = 0
        '保护定值 - 延时
        InitValue_Config_2500(99) = 0
        '启动排序过电流保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(100) = 2
        '保护定值 - 时间
        InitValue_Config_2500(101) = 2
        '保护定值 - 时间
        InitValue_Config_2500(102) = 1
        '保护定值 - 时间
        InitValue_Config_2500(103) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(104) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(105) = 4
        '保护定值 - 延时
        InitValue_Config_2500(106) = 360
        '保护定值 - 延时
        InitValue_Config_2500(107) = 350
        '保护定值 - 延时
        InitValue_Config_2500(108) = 3
        '保护定值 - 延时
        InitValue_Config_2500(109) = 1
        '保护定值 - 延时
        InitValue_Config_2500(110) = 4
        '保护定值 - 延时
        InitValue_Config_2500(111) = 50
        '保护定值 - 延时
        InitValue_Config_2500(112) = 70
        '保护定值 - 延时
        InitValue_Config_2500(113) = 3
        '保护定值 - 延时
        InitValue_Config_2500(114) = 0
        '保护定值 - 延时
        InitValue_Config_2500(115) = 1
        '保护定值 - 延时
        InitValue_Config_2500(116) = 360
        '保护定值 - 延时
        InitValue_Config_2500(117) = 350
        '保护定值 - 延时
        InitValue_Config_2500(118) = 5
        '阻塞
        InitValue_Config_2500(119) = 1
        '保护定值 - 延时
        InitValue_Config_2500(120) = 1
        '保护定值 - 延时
        InitValue_Config_2500(121) = 50
        '保护定值 - 延时
        InitValue_Config_2500(122) = 70
        '保护定值 - 延时
        InitValue_Config_2500(123) = 5
        '保护定值 - 延时
        InitValue_Config_2500(124) = 15
        '保护定值 - 延时
        InitValue_Config_2500(125) = 30
        '保护定值 - 延时
        InitValue_Config_2500(126) = 50
        '保护定值 - 延时
        InitValue_Config_2500(127) = 86
        '保护定值 - 延时
        InitValue_Config_2500(128) = 100
        '保护定值 - 延时
        InitValue_Config_2500(129) = 132
        '保护定值 - 延时
        InitValue_Config_2500(130) = 168
        '保护定值 - 延时
        InitValue_Config_2500(131) = 200
        '保护定值 - 延时
        InitValue_Config_2500(132) = 0
        '保护定值 - 延时
        InitValue_Config_2500(133) = 10
        '保护定值 - 延时
        InitValue_Config_2500(134) = 20
        '保护定值 - 延时
        InitValue_Config_2500(135) = 40
        '保护定值 - 延时
        InitValue_Config_2500(136) = 50
        '保护定值 - 延时
        InitValue_Config_2500(137) = 70
        '保护定值 - 延时
        InitValue_Config_2500(138) = 100
        '保护定值 - 延时
        InitValue_Config_2500(139) = 100
        '保护定值 - 延时
        InitValue_Config_2500(140) = 0
        '保护定值 - 延时
        InitValue_Config_2500(141) = 0
        '保护定值 - 延时
        InitValue_Config_2500(142) = 0
        '保护定值 - 延时
        InitValue_Config_2500(143) = 0
        '保护定值 - 延时
        InitValue_Config_2500(144) = 0
        '保护定值 - 延时
        InitValue_Config_2500(145) = 0
        '保护定值 - 延时
        InitValue_Config_2500(146) = 0
        '保护定值 - 延时
        InitValue_Config_2500(147) = 0
        '保护定值 - 延时
        InitValue_Config_2500(148) = 0
        '保护定值 - 延时
        InitValue_Config_2500(149) = 0
        '启动排序负序过电流保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(150) = 2
        '保护定值 - 时间
        InitValue_Config_2500(151) = 2
        '保护定值 - 时间
        InitValue_Config_2500(152) = 1
        '保护定值 - 时间
        InitValue_Config_2500(153) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(154) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(155) = 4
        '保护定值 - 延时
        InitValue_Config_2500(156) = 260
        '保护定值 - 延时
        InitValue_Config_2500(157) = 250
        '保护定值 - 延时
        InitValue_Config_2500(158) = 3
        '保护定值 - 延时
        InitValue_Config_2500(159) = 0
        '保护定值 - 延时
        InitValue_Config_2500(160) = 4
        '保护定值 - 延时
        InitValue_Config_2500(161) = 50
        '保护定值 - 延时
        InitValue_Config_2500(162) = 60
        '保护定值 - 延时
        InitValue_Config_2500(163) = 3
        '保护定值 - 延时
        InitValue_Config_2500(164) = 1
        '保护定值 - 延时
        InitValue_Config_2500(165) = 1
        '保护定值 - 延时
        InitValue_Config_2500(166) = 260
        '保护定值 - 延时
        InitValue_Config_2500(167) = 250
        '保护定值 - 延时
        InitValue_Config_2500(168) = 5
        '阻塞
        InitValue_Config_2500(169) = 1
        '保护定值 - 延时
        InitValue_Config_2500(170) = 1
        '保护定值 - 延时
        InitValue_Config_2500(171) = 40
        '保护定值 - 延时
        InitValue_Config_2500(172) = 50
        '保护定值 - 延时
        InitValue_Config_2500(173) = 5
        '保护定值 - 延时
        InitValue_Config_2500(174) = 15
        '保护定值 - 延时
        InitValue_Config_2500(175) = 30
        '保护定值 - 延时
        InitValue_Config_2500(176) = 50
        '保护定值 - 延时
        InitValue_Config_2500(177) = 86
        '保护定值 - 延时
        InitValue_Config_2500(178) = 100
        '保护定值 - 延时
        InitValue_Config_2500(179) = 132
        '保护定值 - 延时
        InitValue_Config_2500(180) = 168
        '保护定值 - 延时
        InitValue_Config_2500(181) = 200
        '保护定值 - 延时
        InitValue_Config_2500(182) = 0
        '保护定值 - 延时
        InitValue_Config_2500(183) = 100
        '保护定值 - 延时
        InitValue_Config_2500(184) = 200
        '保护定值 - 延时
        InitValue_Config_2500(185) = 400
        '保护定值 - 延时
        InitValue_Config_2500(186) = 500
        '保护定值 - 延时
        InitValue_Config_2500(187) = 700
        '保护定值 - 延时
        InitValue_Config_2500(188) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(189) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(190) = 0
        '保护定值 - 延时
        InitValue_Config_2500(191) = 0
        '保护定值 - 延时
        InitValue_Config_2500(192) = 0
        '保护定值 - 延时
        InitValue_Config_2500(193) = 0
        '保护定值 - 延时
        InitValue_Config_2500(194) = 0
        '保护定值 - 延时
        InitValue_Config_2500(195) = 0
        '保护定值 - 延时
        InitValue_Config_2500(196) = 0
        '保护定值 - 延时
        InitValue_Config_2500(197) = 0
        '保护定值 - 延时
        InitValue_Config_2500(198) = 0
        '保护定值 - 延时
        InitValue_Config_2500(199) = 0
        '功率保护软压板
        '804允许接入允许-高功率
        InitValue_Config_2500(200) = 0
        '保护定值 - 延时
        InitValue_Config_2500(201) = 0
        '保护定值 - 延时
        InitValue_Config_2500(202) = 0
        '保护定值 - 延时
        InitValue_Config_2500(203) = 0
        '保护定值 - 延时
        InitValue_Config_2500(204) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(205) = 4
        '保护定值 - 延时
        InitValue_Config_2500(206) = 100
        '保护定值 - 延时
        InitValue_Config_2500(207) = 80
        '保护定值 - 延时
        InitValue_Config_2500(208) = 3
        '保护定值 - 延时
        InitValue_Config_2500(209) = 0
        '保护定值 - 延时
        InitValue_Config_2500(210) = 4
        '保护定值 - 延时
        InitValue_Config_2500(211) = 10
        '保护定值 - 延时
        InitValue_Config_2500(212) = 20
        '保护定值 - 延时
        InitValue_Config_2500(213) = 3
        '保护定值 - 延时
        InitValue_Config_2500(214) = 0
        '保护定值 - 延时
        InitValue_Config_2500(215) = 1
        '保护定值 - 延时
        InitValue_Config_2500(216) = 90
        '保护定值 - 延时
        InitValue_Config_2500(217) = 70
        '保护定值 - 延时
        InitValue_Config_2500(218) = 5
        '保护定值 - 延时
        InitValue_Config_2500(219) = 0
        '保护定值 - 延时
        InitValue_Config_2500(220) = 1
        '保护定值 - 延时
        InitValue_Config_2500(221) = 20
        '保护定值 - 延时
        InitValue_Config_2500(222) = 30
        '保护定值 - 延时
        InitValue_Config_2500(223) = 5
        '保护定值 - 延时
        InitValue_Config_2500(224) = 0
        '保护定值 - 延时
        InitValue_Config_2500(225) = 21
        '保护定值 - 延时
        InitValue_Config_2500(226) = 28
        '保护定值 - 延时
        InitValue_Config_2500(227) = 39
        '保护定值 - 延时
        InitValue_Config_2500(228) = 56
        '保护定值 - 延时
        InitValue_Config_2500(229) = 116
        '保护定值 - 延时
        InitValue_Config_2500(230) = 258
        '保护定值 - 延时
        InitValue_Config_2500(231) = 300
        '保护定值 - 延时
        InitValue_Config_2500(232) = 140
        '保护定值 - 延时
        InitValue_Config_2500(233) = 110
        '保护定值 - 延时
        InitValue_Config_2500(234) = 100
        '保护定值 - 延时
        InitValue_Config_2500(235) = 90
        '保护定值 - 延时
        InitValue_Config_2500(236) = 80
        '保护定值 - 延时
        InitValue_Config_2500(237) = 60
        '保护定值 - 延时
        InitValue_Config_2500(238) = 40
        '保护定值 - 延时
        InitValue_Config_2500(239) = 20
        '保护定值 - 延时
        InitValue_Config_2500(240) = 0
        '保护定值 - 延时
        InitValue_Config_2500(241) = 0
        '保护定值 - 延时
        InitValue_Config_2500(242) = 0
        '保护定值 - 延时
        InitValue_Config_2500(243) = 0
        '保护定值 - 延时
        InitValue_Config_2500(244) = 0
        '保护定值 - 延时
        InitValue_Config_2500(245) = 0
        '保护定值 - 延时
        InitValue_Config_2500(246) = 0
        '保护定值 - 延时
        InitValue_Config_2500(247) = 0
        '保护定值 - 延时
        InitValue_Config_2500(248) = 0
        '保护定值 - 延时
        InitValue_Config_2500(249) = 0
        '805允许接入允许-低功率
        InitValue_Config_2500(250) = 0
        '保护定值 - 延时
        InitValue_Config_2500(251) = 0
        '保护定值 - 延时
        InitValue_Config_2500(252) = 0
        '保护定值 - 延时
        InitValue_Config_2500(253) = 0
        '保护定值 - 延时
        InitValue_Config_2500(254) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(255) = 4
        '保护定值 - 延时
        InitValue_Config_2500(256) = 100
        '保护定值 - 延时
        InitValue_Config_2500(257) = 80
        '保护定值 - 延时
        InitValue_Config_2500(258) = 3
        '保护定值 - 延时
        InitValue_Config_2500(259) = 0
        '保护定值 - 延时
        InitValue_Config_2500(260) = 4
        '保护定值 - 延时
        InitValue_Config_2500(261) = 10
        '保护定值 - 延时
        InitValue_Config_2500(262) = 20
        '保护定值 - 延时
        InitValue_Config_2500(263) = 3
        '保护定值 - 延时
        InitValue_Config_2500(264) = 0
        '保护定值 - 延时
        InitValue_Config_2500(265) = 1
        '保护定值 - 延时
        InitValue_Config_2500(266) = 90
        '保护定值 - 延时
        InitValue_Config_2500(267) = 70
        '保护定值 - 延时
        InitValue_Config_2500(268) = 5
        '保护定值 - 延时
        InitValue_Config_2500(269) = 0
        '保护定值 - 延时
        InitValue_Config_2500(270) = 1
        '保护定值 - 延时
        InitValue_Config_2500(271) = 20
        '保护定值 - 延时
        InitValue_Config_2500(272) = 30
        '保护定值 - 延时
        InitValue_Config_2500(273) = 5
        '保护定值 - 延时
        InitValue_Config_2500(274) = 0
        '保护定值 - 延时
        InitValue_Config_2500(275) = 21
        '保护定值 - 延时
        InitValue_Config_2500(276) = 28
        '保护定值 - 延时
        InitValue_Config_2500(277) = 39
        '保护定值 - 延时
        InitValue_Config_2500(278) = 56
        '保护定值 - 延时
        InitValue_Config_2500(279) = 116
        '保护定值 - 延时
        InitValue_Config_2500(280) = 258
        '保护定值 - 延时
        InitValue_Config_2500(281) = 300
        '保护定值 - 延时
        InitValue_Config_2500(282) = 140
        '保护定值 - 延时
        InitValue_Config_2500(283) = 110
        '保护定值 - 延时
        InitValue_Config_2500(284) = 100
        '保护定值 - 延时
        InitValue_Config_2500(285) = 90
        '保护定值 - 延时
        InitValue_Config_2500(286) = 80
        '保护定值 - 延时
        InitValue_Config_2500(287) = 60
        '保护定值 - 延时
        InitValue_Config_2500(288) = 40
        '保护定值 - 延时
        InitValue_Config_2500(289) = 20
        '保护定值 - 延时
        InitValue_Config_2500(290) = 0
        '保护定值 - 延时
        InitValue_Config_2500(291) = 0
        '保护定值 - 延时
        InitValue_Config_2500(292) = 0
        '保护定值 - 延时
        InitValue_Config_2500(293) = 0
        '保护定值 - 延时
        InitValue_Config_2500(294) = 0
        '保护定值 - 延时
        InitValue_Config_2500(295) = 0
        '保护定值 - 延时
        InitValue_Config_2500(296) = 0
        '保护定值 - 延时
        InitValue_Config_2500(297) = 0
        '保护定值 - 延时
        InitValue_Config_2500(298) = 0
        '保护定值 - 延时
        InitValue_Config_2500(299) = 0
        '跳脚慢速过流保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(300) = 1
        '保护定值 - 时间
        InitValue_Config_2500(301) = 9
        '保护定值 - 时间
        InitValue_Config_2500(302) = 1
        '保护定值 - 时间
        InitValue_Config_2500(303) = 0
        '保护限制字-高压闭锁
        InitValue_Config_2500(304) = 1
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(305) = 4
        '保护定值 - 延时
        InitValue_Config_2500(306) = 98
        '保护定值 - 延时
        InitValue_Config_2500(307) = 95
        '保护定值 - 延时
        InitValue_Config_2500(308) = 3
        '保护定值 - 延时
        InitValue_Config_2500(309) = 0
        '保护定值 - 延时
        InitValue_Config_2500(310) = 4
        '保护定值 - 延时
        InitValue_Config_2500(311) = 5
        '保护定值 - 延时
        InitValue_Config_2500(312) = 10
        '保护定值 - 延时
        InitValue_Config_2500(313) = 3
        '保护定值 - 延时
        InitValue_Config_2500(314) = 1
        '保护定值 - 延时
        InitValue_Config_2500(315) = 1
        '保护定值 - 延时
        InitValue_Config_2500(316) = 95
        '保护定值 - 延时
        InitValue_Config_2500(317) = 93
        '保护定值 - 延时
        InitValue_Config_2500(318) = 5
        '保护限制字-高压闭锁
        InitValue_Config_2500(319) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(320) = 1
        '保护定值 - 延时
        InitValue_Config_2500(321) = 20
        '保护定值 - 延时
        InitValue_Config_2500(322) = 30
        '保护定值 - 延时
        InitValue_Config_2500(323) = 5
        '保护定值 - 延时
        InitValue_Config_2500(324) = 0
        '保护定值 - 延时
        InitValue_Config_2500(325) = 21
        '保护定值 - 延时
        InitValue_Config_2500(326) = 28
        '保护定值 - 延时
        InitValue_Config_2500(327) = 39
        '保护定值 - 延时
        InitValue_Config_2500(328) = 56
        '保护定值 - 延时
        InitValue_Config_2500(329) = 116
        '保护定值 - 延时
        InitValue_Config_2500(330) = 258
        '保护定值 - 延时
        InitValue_Config_2500(331) = 300
        '保护定值 - 延时
        InitValue_Config_2500(332) = 140
        '保护定值 - 延时
        InitValue_Config_2500(333) = 110
        '保护定值 - 延时
        InitValue_Config_2500(334) = 100
        '保护定值 - 延时
        InitValue_Config_2500(335) = 90
        '保护定值 - 延时
        InitValue_Config_2500(336) = 80
        '保护定值 - 延时
        InitValue_Config_2500(337) = 60
        '保护定值 - 延时
        InitValue_Config_2500(338) = 40
        '保护定值 - 延时
        InitValue_Config_2500(339) = 20
        '保护定值 - 延时
        InitValue_Config_2500(340) = 0
        '保护定值 - 延时
        InitValue_Config_2500(341) = 0
        '保护定值 - 延时
        InitValue_Config_2500(342) = 0
        '保护定值 - 延时
        InitValue_Config_2500(343) = 0
        '保护定值 - 延时
        InitValue_Config_2500(344) = 0
        '保护定值 - 延时
        InitValue_Config_2500(345) = 0
        '保护定值 - 延时
        InitValue_Config_2500(346) = 0
        '保护定值 - 延时
        InitValue_Config_2500(347) = 0
        '保护定值 - 延时
        InitValue_Config_2500(348) = 0
        '保护定值 - 延时
        InitValue_Config_2500(349) = 0
        '跳脚快速过流保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(350) = 1
        '保护定值 - 时间
        InitValue_Config_2500(351) = 9
        '保护定值 - 时间
        InitValue_Config_2500(352) = 1
        '保护定值 - 时间
        InitValue_Config_2500(353) = 0
        '保护限制字-高压闭锁
        InitValue_Config_2500(354) = 1
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(355) = 4
        '保护定值 - 延时
        InitValue_Config_2500(356) = 98
        '保护定值 - 延时
        InitValue_Config_2500(357) = 95
        '保护定值 - 延时
        InitValue_Config_2500(358) = 3
        '保护定值 - 延时
        InitValue_Config_2500(359) = 0
        '保护定值 - 延时
        InitValue_Config_2500(360) = 4
        '保护定值 - 延时
        InitValue_Config_2500(361) = 5
        '保护定值 - 延时
        InitValue_Config_2500(362) = 10
        '保护定值 - 延时
        InitValue_Config_2500(363) = 3
        '保护定值 - 延时
        InitValue_Config_2500(364) = 1
        '保护定值 - 延时
        InitValue_Config_2500(365) = 1
        '保护定值 - 延时
        InitValue_Config_2500(366) = 95
        '保护定值 - 延时
        InitValue_Config_2500(367) = 93
        '保护定值 - 延时
        InitValue_Config_2500(368) = 5
        '保护限制字-高压闭锁
        InitValue_Config_2500(369) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(370) = 1
        '保护定值 - 延时
        InitValue_Config_2500(371) = 20
        '保护定值 - 延时
        InitValue_Config_2500(372) = 30
        '保护定值 - 延时
        InitValue_Config_2500(373) = 5
        '保护定值 - 延时
        InitValue_Config_2500(374) = 0
        '保护定值 - 延时
        InitValue_Config_2500(375) = 21
        '保护定值 - 延时
        InitValue_Config_2500(376) = 28
        '保护定值 - 延时
        InitValue_Config_2500(377) = 39
        '保护定值 - 延时
        InitValue_Config_2500(378) = 56
        '保护定值 - 延时
        InitValue_Config_2500(379) = 116
        '保护定值 - 延时
        InitValue_Config_2500(380) = 258
        '保护定值 - 延时
        InitValue_Config_2500(381) = 300
        '保护定值 - 延时
        InitValue_Config_2500(382) = 140
        '保护定值 - 延时
        InitValue_Config_2500(383) = 110
        '保护定值 - 延时
        InitValue_Config_2500(384) = 100
        '保护定值 - 延时
        InitValue_Config_2500(385) = 90
        '保护定值 - 延时
        InitValue_Config_2500(386) = 80
        '保护定值 - 延时
        InitValue_Config_2500(387) = 60
        '保护定值 - 延时
        InitValue_Config_2500(388) = 40
        '保护定值 - 延时
        InitValue_Config_2500(389) = 20
        '保护定值 - 延时
        InitValue_Config_2500(390) = 0
        '保护定值 - 延时
        InitValue_Config_2500(391) = 0
        '保护定值 - 延时
        InitValue_Config_2500(392) = 0
        '保护定值 - 延时
        InitValue_Config_2500(393) = 0
        '保护定值 - 延时
        InitValue_Config_2500(394) = 0
        '保护定值 - 延时
        InitValue_Config_2500(395) = 0
        '保护定值 - 延时
        InitValue_Config_2500(396) = 0
        '保护定值 - 延时
        InitValue_Config_2500(397) = 0
        '保护定值 - 延时
        InitValue_Config_2500(398) = 0
        '保护定值 - 延时
        InitValue_Config_2500(399) = 0
        '高压速断保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(400) = 0
        '保护定值 - 时间
        InitValue_Config_2500(401) = 0
        '保护定值 - 时间
        InitValue_Config_2500(402) = 0
        '保护定值 - 时间
        InitValue_Config_2500(403) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(404) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(405) = 4
        '保护定值 - 延时
        InitValue_Config_2500(406) = 100
        '保护定值 - 延时
        InitValue_Config_2500(407) = 80
        '保护定值 - 延时
        InitValue_Config_2500(408) = 3
        '保护定值 - 延时
        InitValue_Config_2500(409) = 0
        '保护定值 - 延时
        InitValue_Config_2500(410) = 4
        '保护定值 - 延时
        InitValue_Config_2500(411) = 10
        '保护定值 - 延时
        InitValue_Config_2500(412) = 20
        '保护定值 - 延时
        InitValue_Config_2500(413) = 3
        '保护定值 - 延时
        InitValue_Config_2500(414) = 0
        '保护定值 - 延时
        InitValue_Config_2500(415) = 1
        '保护定值 - 延时
        InitValue_Config_2500(416) = 90
        '保护定值 - 延时
        InitValue_Config_2500(417) = 70
        '保护定值 - 延时
        InitValue_Config_2500(418) = 5
        '阻塞
        InitValue_Config_2500(419) = 0
        '保护定值 - 延时
        InitValue_Config_2500(420) = 1
        '保护定值 - 延时
        InitValue_Config_2500(421) = 20
        '保护定值 - 延时
        InitValue_Config_2500(422) = 30
        '保护定值 - 延时
        InitValue_Config_2500(423) = 5
        '保护定值 - 延时
        InitValue_Config_2500(424) = 0
        '保护定值 - 延时
        InitValue_Config_2500(425) = 21
        '保护定值 - 延时
        InitValue_Config_2500(426) = 28
        '保护定值 - 延时
        InitValue_Config_2500(427) = 39
        '保护定值 - 延时
        InitValue_Config_2500(428) = 56
        '保护定值 - 延时
        InitValue_Config_2500(429) = 116
        '保护定值 - 延时
        InitValue_Config_2500(430) = 258
        '保护定值 - 延时
        InitValue_Config_2500(431) = 300
        '保护定值 - 延时
        InitValue_Config_2500(432) = 140
        '保护定值 - 延时
        InitValue_Config_2500(433) = 110
        '保护定值 - 延时
        InitValue_Config_2500(434) = 100
        '保护定值 - 延时
        InitValue_Config_2500(435) = 90
        '保护定值 - 延时
        InitValue_Config_2500(436) = 80
        '保护定值 - 延时
        InitValue_Config_2500(437) = 60
        '保护定值 - 延时
        InitValue_Config_2500(438) = 40
        '保护定值 - 延时
        InitValue_Config_2500(439) = 20
        '保护定值 - 延时
        InitValue_Config_2500(440) = 0
        '保护定值 - 延时
        InitValue_Config_2500(441) = 0
        '保护定值 - 延时
        InitValue_Config_2500(442) = 0
        '保护定值 - 延时
        InitValue_Config_2500(443) = 0
        '保护定值 - 延时
        InitValue_Config_2500(444) = 0
        '保护定值 - 延时
        InitValue_Config_2500(445) = 0
        '保护定值 - 延时
        InitValue_Config_2500(446) = 0
        '保护定值 - 延时
        InitValue_Config_2500(447) = 0
        '保护定值 - 延时
        InitValue_Config_2500(448) = 0
        '保护定值 - 延时
        InitValue_Config_2500(449) = 0
        '跳脚慢速速断保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(450) = 2
        '保护定值 - 时间
        InitValue_Config_2500(451) = 2
        '保护定值 - 时间
        InitValue_Config_2500(452) = 1
        '保护定值 - 时间
        InitValue_Config_2500(453) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(454) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(455) = 4
        '保护定值 - 延时
        InitValue_Config_2500(456) = 10000
        '保护定值 - 延时
        InitValue_Config_2500(457) = 8000
        '保护定值 - 延时
        InitValue_Config_2500(458) = 3
        '保护定值 - 延时
        InitValue_Config_2500(459) = 0
        '保护定值 - 延时
        InitValue_Config_2500(460) = 4
        '保护定值 - 延时
        InitValue_Config_2500(461) = 500
        '保护定值 - 延时
        InitValue_Config_2500(462) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(463) = 3
        '保护定值 - 延时
        InitValue_Config_2500(464) = 1
        '保护定值 - 延时
        InitValue_Config_2500(465) = 1
        '保护定值 - 延时
        InitValue_Config_2500(466) = 9000
        '保护定值 - 延时
        InitValue_Config_2500(467) = 7000
        '保护定值 - 延时
        InitValue_Config_2500(468) = 5
        '阻塞
        InitValue_Config_2500(469) = 1
        '保护定值 - 延时
        InitValue_Config_2500(470) = 1
        '保护定值 - 延时
        InitValue_Config_2500(471) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(472) = 1500
        '保护定值 - 延时
        InitValue_Config_2500(473) = 5
        '保护定值 - 延时
        InitValue_Config_2500(474) = 15
        '保护定值 - 延时
        InitValue_Config_2500(475) = 30
        '保护定值 - 延时
        InitValue_Config_2500(476) = 50
        '保护定值 - 延时
        InitValue_Config_2500(477) = 86
        '保护定值 - 延时
        InitValue_Config_2500(478) = 100
        '保护定值 - 延时
        InitValue_Config_2500(479) = 132
        '保护定值 - 延时
        InitValue_Config_2500(480) = 168
        '保护定值 - 延时
        InitValue_Config_2500(481) = 200
        '保护定值 - 延时
        InitValue_Config_2500(482) = 0
        '保护定值 - 延时
        InitValue_Config_2500(483) = 100
        '保护定值 - 延时
        InitValue_Config_2500(484) = 200
        '保护定值 - 延时
        InitValue_Config_2500(485) = 400
        '保护定值 - 延时
        InitValue_Config_2500(486) = 500
        '保护定值 - 延时
        InitValue_Config_2500(487) = 700
        '保护定值 - 延时
        InitValue_Config_2500(488) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(489) = 1000
        '保护定值 - 延时
        InitValue_Config_2500(490) = 0
        '保护定值 - 延时
        InitValue_Config_2500(491) = 0
        '保护定值 - 延时
        InitValue_Config_2500(492) = 0
        '保护定值 - 延时
        InitValue_Config_2500(493) = 0
        '保护定值 - 延时
        InitValue_Config_2500(494) = 0
        '保护定值 - 延时
        InitValue_Config_2500(495) = 0
        '保护定值 - 延时
        InitValue_Config_2500(496) = 0
        '保护定值 - 延时
        InitValue_Config_2500(497) = 0
        '保护定值 - 延时
        InitValue_Config_2500(498) = 0
        '保护定值 - 延时
        InitValue_Config_2500(499) = 0
        '跳脚快速速断保护软压板
        '保护定值 - 电流
        InitValue_Config_2500(500) = 0
        '保护定值 - 时间
        InitValue_Config_2500(501) = 0
        '保护定值 - 时间
        InitValue_Config_2500(502) = 0
        '保护定值 - 时间
        InitValue_Config_2500(503) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(504) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(505) = 4
        '保护定值 - 延时
        InitValue_Config_2500(506) = 100
        '保护定值 - 延时
        InitValue_Config_2500(507) = 80
        '保护定值 - 延时
        InitValue_Config_2500(508) = 3
        '保护定值 - 延时
        InitValue_Config_2500(509) = 0
        '保护定值 - 延时
        InitValue_Config_2500(510) = 4
        '保护定值 - 延时
        InitValue_Config_2500(511) = 10
        '保护定值 - 延时
        InitValue_Config_2500(512) = 20
        '保护定值 - 延时
        InitValue_Config_2500(513) = 3
        '保护定值 - 延时
        InitValue_Config_2500(514) = 0
        '保护定值 - 延时
        InitValue_Config_2500(515) = 1
        '保护定值 - 延时
        InitValue_Config_2500(516) = 90
        '保护定值 - 延时
        InitValue_Config_2500(517) = 70
        '保护定值 - 延时
        InitValue_Config_2500(518) = 5
        '保护定值 - 延时
        InitValue_Config_2500(519) = 0
        '保护定值 - 延时
        InitValue_Config_2500(520) = 1
        '保护定值 - 延时
        InitValue_Config_2500(521) = 20
        '保护定值 - 延时
        InitValue_Config_2500(522) = 30
        '保护定值 - 延时
        InitValue_Config_2500(523) = 5
        '保护定值 - 延时
        InitValue_Config_2500(524) = 0
        '保护定值 - 延时
        InitValue_Config_2500(525) = 21
        '保护定值 - 延时
        InitValue_Config_2500(526) = 28
        '保护定值 - 延时
        InitValue_Config_2500(527) = 39
        '保护定值 - 延时
        InitValue_Config_2500(528) = 56
        '保护定值 - 延时
        InitValue_Config_2500(529) = 116
        '保护定值 - 延时
        InitValue_Config_2500(530) = 258
        '保护定值 - 延时
        InitValue_Config_2500(531) = 300
        '保护定值 - 延时
        InitValue_Config_2500(532) = 140
        '保护定值 - 延时
        InitValue_Config_2500(533) = 110
        '保护定值 - 延时
        InitValue_Config_2500(534) = 100
        '保护定值 - 延时
        InitValue_Config_2500(535) = 90
        '保护定值 - 延时
        InitValue_Config_2500(536) = 80
        '保护定值 - 延时
        InitValue_Config_2500(537) = 60
        '保护定值 - 延时
        InitValue_Config_2500(538) = 40
        '保护定值 - 延时
        InitValue_Config_2500(539) = 20
        '保护定值 - 延时
        InitValue_Config_2500(540) = 0
        '保护定值 - 延时
        InitValue_Config_2500(541) = 0
        '保护定值 - 延时
        InitValue_Config_2500(542) = 0
        '保护定值 - 延时
        InitValue_Config_2500(543) = 0
        '保护定值 - 延时
        InitValue_Config_2500(544) = 0
        '保护定值 - 延时
        InitValue_Config_2500(545) = 0
        '保护定值 - 延时
        InitValue_Config_2500(546) = 0
        '保护定值 - 延时
        InitValue_Config_2500(547) = 0
        '保护定值 - 延时
        InitValue_Config_2500(548) = 0
        '保护定值 - 延时
        InitValue_Config_2500(549) = 0
        '跳脚电流速断保护软压板(已经不用)
        '保护定值 - 电流
        InitValue_Config_2500(550) = 0
        '保护定值 - 时间
        InitValue_Config_2500(551) = 0
        '保护定值 - 时间
        InitValue_Config_2500(552) = 0
        '保护定值 - 时间
        InitValue_Config_2500(553) = 0
        '保护限制字-启动时间
        InitValue_Config_2500(554) = 0
        '保护控制字 - 过流1段告警
        InitValue_Config_2500(555) = 4
        '保护定值 - 延时
        InitValue_Config_2500(556) = 100
        '保护定值 - 延时
        InitValue_Config_2500(557) = 80
        '保护定值 - 延时
        InitValue_Config_2500(558) = 3
        '保护定值 - 延时
        InitValue_Config_2500(559) = 0
        '保护定值 - 延时
        InitValue_Config_2500(560) = 4
        '保护定值 - 延时
        InitValue_Config_2500(561) = 10
        '保护定值 - 延时
        InitValue_Config_2500(562) = 20
        '保护定值 - 延时
        InitValue_Config_2500(563) = 3
        '保护定值 - 延时
        InitValue_Config_2500(564) = 0
        '保护定值 - 延时
        InitValue_Config_2500(565) = 1
        '保护定值 - 延时
        InitValue_Config_2500(566) = 90
        '保护定值 - 延时
        InitValue_Config_2500(567) = 70
        '保护定值 - 延时
        InitValue_Config_2500(568) = 5
        '保护定值 - 延时
        InitValue_Config_2500(569) = 0
        '保护定值 - 延时
        InitValue_Config_2500(570) = 1
        '保护定值 - 延时
        InitValue_Config_2500(571) = 20
        '保护定值 - 延时
        InitValue_Config_2500(572) = 30
        '保护定值 - 延时
        InitValue_Config_2500(573) = 5
        '保护定值 - 延时
        InitValue_Config_2500(574) = 0
        '保护定值 - 延时
        InitValue_Config_2500(575) = 21
        '保护定值 - 延时
        InitValue_Config_2500(576) = 28
        '保护定值 - 延时
        InitValue_Config_2500(577) = 39
        '保护定值 - 延时
        InitValue_Config_2500(578) = 56
        '保护定值 - 延时
        InitValue_Config_2500(579) = 116
        '保护定值 - 延时
        InitValue_Config_2500(580) = 258
        '保护定值 - 延时
        InitValue_Config_2500(581) = 300
        '保护定值 - 延时
        InitValue_Config_2500(582) = 140
        '保护定值 - 延时
        InitValue_Config_2500(583) = 110
        '保护定值 - 延时
        InitValue_Config_2500(584) = 100
        '保护定值 - 延时
        InitValue_Config_2500(585) = 90
        '保护定值 - 延时
        InitValue_Config_2500(586) = 80
        '保护定值 - 延时
        InitValue_Config_2500(587) = 60
        '保护定值 - 延时
        InitValue_Config_2500(588) = 40
        '保护定值 - 延时
        InitValue_Config_2500(589) = 20
        '保护定值 - 延时
        InitValue_Config_2500(590) = 0
        '保护定值 - 延时
        InitValue_Config_2500(591) = 0
        '保护定值 - 延时
        InitValue_Config_2500(592) = 0
        '保护定值 - 延时
        InitValue_Config_2500(593) = 0
        '保护定值 - 延时
        InitValue_Config_2500(594) = 0
        '保护定值 - 延时
        InitValue_Config_2500(595) = 0
        '保护定值 - 延时
        InitValue_Config_2500(596) = 0
        '保护定值 - 延时
        InitValue_Config_2500(597) = 0
        '保护定值 - 延时
        InitValue_Config_2500(598) = 0
        '保护定值 - 延时
        InitValue_Config_2500(599) = 0
        '复用
        '保护定值 - 延时
        InitValue_Config_2500(600) = 0
        '保护定值 - 延时
        InitValue_Config_2500(601) = 50
        '保护定值 - 延时
        InitValue_Config_2500(602) = 55
        '保护定值 - 延时
        InitValue_Config_2500(603) = 60
        '保护定值 - 延时
        InitValue_Config_2500(604) = 0
        '保护定值 - 延时
        InitValue_Config_2500(605) = 80
        '保护定值 - 延时
        InitValue_Config_2500(606) = 75
        '保护定值 - 延时
        InitValue_Config_2500(607) = 60
        '保护定值 - 延时
        InitValue_Config_2500(608) = 0
        '保护定值 - 延时
        InitValue_Config_2500(609) = 10
        '保护定值 - 延时
        InitValue_Config_2500(610) = 80
        '保护定值 - 延时
        InitValue_Config_2500(611) = 60
        '保护定值 - 延时
        InitValue_Config_2500(612) = 1
        '保护定值 - 延时
        InitValue_Config_2500(613) = 2
        '保护定值 - 时间
        InitValue_Config_2500(614) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(615) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(616) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(617) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(618) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(619) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(620) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(621) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(622) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(623) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(624) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(625) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(626) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(627) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(628) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(629) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(630) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(631) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(632) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(633) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(634) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(635) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(636) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(637) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(638) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(639) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(640) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(641) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(642) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(643) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(644) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(645) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(646) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(647) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(648) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(649) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(650) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(651) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(652) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(653) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(654) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(655) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(656) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(657) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(658) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(659) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(660) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(661) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(662) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(663) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(664) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(665) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(666) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(667) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(668) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(669) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(670) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(671) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(672) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(673) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(674) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(675) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(676) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(677) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(678) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(679) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(680) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(681) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(682) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(683) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(684) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(685) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(686) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(687) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(688) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(689) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(690) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(691) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(692) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(693) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(694) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(695) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(696) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(697) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(698) = 65535
        '保护定值 - 时间
        InitValue_Config_2500(699) = 65535


        'Config_3500
        '3500 软遥信名称及状态（不含保护告警、保护动作报文,只配置状态）
        '下面是内部遥信名称及状态
        '遥信状态 - 输入数量
        InitValue_Config_3500(0) = 8
        '遥信状态 - 输入状态
        InitValue_Config_3500(1) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(2) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(3) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(4) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(5) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(6) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(7) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(8) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(9) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(10) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(11) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(12) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(13) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(14) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(15) = 26
        '遥信状态 - 输入状态
        InitValue_Config_3500(16) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(17) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(18) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(19) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(20) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(21) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(22) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(23) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(24) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(25) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(26) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(27) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(28) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(29) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(30) = 27
        '遥信状态 - 输入状态
        InitValue_Config_3500(31) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(32) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(33) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(34) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(35) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(36) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(37) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(38) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(39) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(40) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(41) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(42) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(43) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(44) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(45) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(46) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(47) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(48) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(49) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(50) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(51) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(52) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(53) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(54) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(55) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(56) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(57) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(58) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(59) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(60) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(61) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(62) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(63) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(64) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(65) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(66) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(67) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(68) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(69) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(70) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(71) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(72) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(73) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(74) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(75) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(76) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(77) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(78) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(79) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(80) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(81) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(82) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(83) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(84) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(85) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(86) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(87) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(88) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(89) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(90) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(91) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(92) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(93) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(94) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(95) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(96) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(97) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(98) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(99) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(100) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(101) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(102) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(103) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(104) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(105) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(106) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(107) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(108) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(109) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(110) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(111) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(112) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(113) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(114) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(115) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(116) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(117) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(118) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(119) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(120) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(121) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(122) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(123) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(124) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(125) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(126) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(127) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(128) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(129) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(130) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(131) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(132) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(133) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(134) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(135) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(136) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(137) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(138) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(139) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(140) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(141) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(142) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(143) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(144) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(145) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(146) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(147) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(148) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(149) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(150) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(151) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(152) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(153) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(154) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(155) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(156) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(157) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(158) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(159) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(160) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(161) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(162) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(163) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(164) = 0
        '遥信状态 - 输入数量
        InitValue_Config_3500(165) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(166) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(167) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(168) = 0
        '遥信状态 - 输入状态
        InitValue_Config_3500(169) = 20
        '遥信状态 - 单独使用必选状态
        InitValue_Config_3500(170) = 0
        '遥信状态 - 单独使用缺省状态
        InitValue_Config_3500(171) = 0
        '遥信状态 - 误报时间
        InitValue_Config_3500(172) = 0
        '遥信状态 - 动合/动断
        InitValue_Config_3500(173) = 0
        '遥信状态 - 是否开入量函数
        InitValue_Config_3500(174) = 0
        '遥信状态 - 关联总告警
        InitValue_Config_3500(175) = 0
        '遥信状态 - 相序一致性
        InitValue_Config_3500(176) = 0
        '遥信状态 - 名称字数
        InitValue_Config_3500(177) = 0
        '遥信状态 - 状态转化
        InitValue_Config_3500(178) = 0
        '遥信状态 - 继电器保持状态
        InitValue_Config_3500(179) = 0

        'Config_3800
        '3800 主界面7字段描述7字段1描述
        InitValue_Config_3800(0) = 0
        '主界面7字段描述7字段1描述
        InitValue_Config_3800(1) = 35
        '主界面7字段描述7字段2描述
        InitValue_Config_3800(2) = 0
        '主界面7字段描述7字段2描述
        InitValue_Config_3800(3) = 36
        '主界面7字段描述7字段3描述
        InitValue_Config_3800(4) = 0
        '主界面7字段描述7字段3描述
        InitValue_Config_3800(5) = 37
        '主界面7字段描述7字段4描述
        InitValue_Config_3800(6) = 0
        '主界面7字段描述7字段4描述
        InitValue_Config_3800(7) = 38
        '主界面7字段描述7字段5描述
        InitValue_Config_3800(8) = 0
        '主界面7字段描述7字段5描述
        InitValue_Config_3800(9) = 31
        '主界面7字段描述7字段6描述
        InitValue_Config_3800(10) = 0
        '主界面7字段描述7字段6描述
        InitValue_Config_3800(11) = 48
        '主界面7字段描述7字段7描述
        InitValue_Config_3800(12) = 0
        '主界面7字段描述7字段7描述
        InitValue_Config_3800(13) = 63
        '主界面7字段描述7字段8描述
        InitValue_Config_3800(14) = 0
        '主界面7字段描述7字段8描述
        InitValue_Config_3800(15) = 64
        '主界面7字段描述7字段9描述
        InitValue_Config_3800(16) = 0
        '主界面7字段描述7字段9描述
        InitValue_Config_3800(17) = 65
        '主界面7字段描述7字段10描述
        InitValue_Config_3800(18) = 0
        '主界面7字段描述7字段10描述
        InitValue_Config_3800(19) = 66
        '主界面7字段描述7字段11描述
        InitValue_Config_3800(20) = 0
        ' This table stores fields as pairs: an even index holding 0, then the next odd index
        ' holding a code. Fields 1 to 10 use the codes 35, 36, 37, 38, 31, 48, 63, 64, 65 and 66.
        ' Field 11 starts at 20, so this element is its second half and is 0, like every pair from
        ' here on.
        InitValue_Config_3800(21) = 0
        InitValue_Config_3800(22) = 0
        InitValue_Config_3800(23) = 0
        InitValue_Config_3800(24) = 0
        InitValue_Config_3800(25) = 0
        InitValue_Config_3800(26) = 0
        InitValue_Config_3800(27) = 0
        InitValue_Config_3800(28) = 0
        InitValue_Config_3800(29) = 0
        InitValue_Config_3800(30) = 0
        InitValue_Config_3800(31) = 0
        InitValue_Config_3800(32) = 0
        InitValue_Config_3800(33) = 0
        InitValue_Config_3800(34) = 0
        InitValue_Config_3800(35) = 0
        InitValue_Config_3800(36) = 0
        InitValue_Config_3800(37) = 0
        InitValue_Config_3800(38) = 0
        InitValue_Config_3800(39) = 0
        InitValue_Config_3800(40) = 0
        InitValue_Config_3800(41) = 0
        InitValue_Config_3800(42) = 0
        InitValue_Config_3800(43) = 0
        InitValue_Config_3800(44) = 0
        InitValue_Config_3800(45) = 0
        InitValue_Config_3800(46) = 0
        InitValue_Config_3800(47) = 0
        InitValue_Config_3800(48) = 0
        InitValue_Config_3800(49) = 0
        InitValue_Config_3800(50) = 0
        InitValue_Config_3800(51) = 0
        InitValue_Config_3800(52) = 0
        InitValue_Config_3800(53) = 0
        InitValue_Config_3800(54) = 0
        InitValue_Config_3800(55) = 0
        InitValue_Config_3800(56) = 0
        InitValue_Config_3800(57) = 0
        InitValue_Config_3800(58) = 0
        InitValue_Config_3800(59) = 0
        InitValue_Config_3800(60) = 0
        InitValue_Config_3800(61) = 0
        InitValue_Config_3800(62) = 0
        InitValue_Config_3800(63) = 0
        InitValue_Config_3800(64) = 0
        InitValue_Config_3800(65) = 0
        InitValue_Config_3800(66) = 0
        InitValue_Config_3800(67) = 0
        InitValue_Config_3800(68) = 0
        InitValue_Config_3800(69) = 0
        InitValue_Config_3800(70) = 0
        InitValue_Config_3800(71) = 0
        InitValue_Config_3800(72) = 0
        InitValue_Config_3800(73) = 0
        InitValue_Config_3800(74) = 0
        InitValue_Config_3800(75) = 0
        InitValue_Config_3800(76) = 0
        InitValue_Config_3800(77) = 0
        InitValue_Config_3800(78) = 0
        InitValue_Config_3800(79) = 0
        InitValue_Config_3800(80) = 0
        InitValue_Config_3800(81) = 0
        InitValue_Config_3800(82) = 0
        InitValue_Config_3800(83) = 0
        InitValue_Config_3800(84) = 0
        ' Index 85 is the upper bound and the second half of field 43, the last pair. The 86
        ' elements match the count of 86 used when this table is registered.
        InitValue_Config_3800(85) = 0


        'Config_4000
        '4000 总告警信息关联配置
        InitValue_Config_4000(0) = 0
        ' Indices 1 and 2 follow index 0 under the table heading and have no label of their own;
        ' all three are 0.
        InitValue_Config_4000(1) = 0
        InitValue_Config_4000(2) = 0
        '总告警评率
        InitValue_Config_4000(3) = 20
        '告警间隔
        InitValue_Config_4000(4) = 0
        '预留
        InitValue_Config_4000(5) = 20
        ' Index 5 and this one sit under the reserved label yet hold 20, not the 65535 used for
        ' the reserved slots at 17 to 24 and across the other tables. Setting every reserved slot
        ' to 65535 in one sweep would change them.
        InitValue_Config_4000(6) = 20
        '保护总告警信息 2个字节分4段,开入翻转是否告警,调用闭锁是否告警,告警有效值
        InitValue_Config_4000(7) = 65535
        '开入翻转
        InitValue_Config_4000(8) = 10
        '运行指示
        InitValue_Config_4000(9) = 1
        '自定义软压板(跳脚慢速过流保护软压板)
        InitValue_Config_4000(10) = 65535
        '自定义软压板(跳脚速断保护软压板)
        InitValue_Config_4000(11) = 65535
        '自定义软压板(低功率保护软压板)
        InitValue_Config_4000(12) = 65535
        '热过负荷
        InitValue_Config_4000(13) = 10
        '重启动告警
        InitValue_Config_4000(14) = 10
        '距上次启动时间
        InitValue_Config_4000(15) = 10
        '启动相电流
        InitValue_Config_4000(16) = 50
        '预留
        InitValue_Config_4000(17) = 65535
        '预留
        InitValue_Config_4000(18) = 65535
        '预留
        InitValue_Config_4000(19) = 65535
        '预留
        InitValue_Config_4000(20) = 65535
        '预留
        InitValue_Config_4000(21) = 65535
        '预留
        InitValue_Config_4000(22) = 65535
        '预留
        InitValue_Config_4000(23) = 65535
        '预留
        InitValue_Config_4000(24) = 65535


        'Config_4100
        '4100 装置模拟量1次值二次值启动时间默认500单位毫秒
        InitValue_Config_4100(0) = 0
        '装置模拟量1次值二次值继电保护序号
        InitValue_Config_4100(1) = 1
        '装置模拟量1次值二次值继电保护编号
        InitValue_Config_4100(2) = 118
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(3) = 500
        '装置模拟量1次值二次值启动延迟
        InitValue_Config_4100(4) = 5
        '启动告警
        InitValue_Config_4100(5) = 0
        '跳闸告警
        InitValue_Config_4100(6) = 1
        '跳闸动作
        InitValue_Config_4100(7) = 4
        '开关动作一次值二次值启动时间默认
        InitValue_Config_4100(8) = 1140
        '开关动作一次值二次值启动时间默认
        InitValue_Config_4100(9) = 1100
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(10) = 2
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(11) = 0
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(12) = 4
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(13) = 100
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(14) = 150
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(15) = 2
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(16) = 1
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(17) = 1
        '开关动作一次值二次值启动时间默认
        InitValue_Config_4100(18) = 1100
        '开关动作一次值二次值启动时间默认
        InitValue_Config_4100(19) = 1080
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(20) = 5
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(21) = 0
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(22) = 1
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(23) = 160
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(24) = 200
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(25) = 5
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(26) = 0
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(27) = 90
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(28) = 85
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(29) = 60
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(30) = 0
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(31) = 50
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(32) = 55
        '开关动作延时一次值二次值启动时间默认
        InitValue_Config_4100(33) = 60
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(34) = 375
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(35) = 269
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(36) = 220
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(37) = 177
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(38) = 158
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(39) = 127
        '热过负荷一次值二次值启动时间默认
        InitValue_Config_4100(40) = 100
        '热过负荷告警一次值二次值启动时间默认
        InitValue_Config_4100(41) = 100
        '预留
        InitValue_Config_4100(42) = 65535
        '预留
        InitValue_Config_4100(43) = 65535
        '跳脚告警
        InitValue_Config_4100(44) = 10
        '跳脚动作
        InitValue_Config_4100(45) = 8
        '跳脚动作延时
        InitValue_Config_4100(46) = 9
        '中值跳脚反时限过流保护软压板
        InitValue_Config_4100(47) = 1
        '中值跳脚反时限过流保护告警延时(放大100倍)(实用于跳脚恒流跳脚慢速过流零序保护软压板 )
        InitValue_Config_4100(48) = 10
        '中值跳脚反时限过动作延时(放大100倍)
        InitValue_Config_4100(49) = 12
        '中值跳脚反时限过流动作延时(放大100倍)
        InitValue_Config_4100(50) = 2
        '中值跳脚反时限过流保护--最大保护系数
        InitValue_Config_4100(51) = 4
        '中值跳脚反时限过流保护--处理过载时间
        InitValue_Config_4100(52) = 8
        '中值跳脚反时限过流保护--最大合闸过载倍数
        InitValue_Config_4100(53) = 8
        '预留
        InitValue_Config_4100(54) = 65535
        '预留
        InitValue_Config_4100(55) = 65535
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(56) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(57) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(58) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(59) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(60) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(61) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(62) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(63) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(64) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(65) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(66) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(67) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(68) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(69) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(70) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(71) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(72) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(73) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(74) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(75) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(76) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(77) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(78) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(79) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(80) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(81) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(82) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(83) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(84) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(85) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(86) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(87) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(88) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(89) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(90) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(91) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(92) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(93) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(94) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(95) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(96) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(97) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(98) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(99) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(100) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(101) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(102) = 0
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(103) = 10000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(104) = 8000
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(105) = 5
        '装置模拟量1次值二次值启动时间默认
        InitValue_Config_4100(106) = 0
        '开关模拟量整定值二次值
        InitValue_Config_4100(107) = 2
        '开关模拟量整定值二次值
        InitValue_Config_4100(108) = 6
        '开关模拟量整定值二次值
        InitValue_Config_4100(109) = 0
        '预留
        InitValue_Config_4100(110) = 65535
        '预留
        InitValue_Config_4100(111) = 65535
        '预留
        InitValue_Config_4100(112) = 65535
        '预留
        InitValue_Config_4100(113) = 65535
        '预留
        InitValue_Config_4100(114) = 65535
        '预留
        InitValue_Config_4100(115) = 65535
        '预留
        InitValue_Config_4100(116) = 65535
        '预留
        InitValue_Config_4100(117) = 65535
        '预留
        InitValue_Config_4100(118) = 65535
        '预留
        InitValue_Config_4100(119) = 65535


        'Config_4300
        '4300 电瓶功能参数
        '欠压告警
        InitValue_Config_4300(0) = 950
        '报警 - 过压告警
        InitValue_Config_4300(1) = 10000
        '合闸 - 欠压
        InitValue_Config_4300(2) = 12000
        '充电 - 过压
        InitValue_Config_4300(3) = 8000
        '满电
        InitValue_Config_4300(4) = 5000
        '充电周期
        InitValue_Config_4300(5) = 3
        '电机状态 - 预估
        InitValue_Config_4300(6) = 127
        '重合闸时
        InitValue_Config_4300(7) = 203
        '电流报警基值
        InitValue_Config_4300(8) = 6353
        '预留
        InitValue_Config_4300(9) = 65535
        '预留
        InitValue_Config_4300(10) = 65535
        '预留
        InitValue_Config_4300(11) = 65535
        '预留
        InitValue_Config_4300(12) = 65535
        '预留
        InitValue_Config_4300(13) = 65535
        '预留
        InitValue_Config_4300(14) = 65535
        '预留
        InitValue_Config_4300(15) = 65535
        '预留
        InitValue_Config_4300(16) = 65535
        '预留
        InitValue_Config_4300(17) = 65535
        '预留
        InitValue_Config_4300(18) = 65535
        '预留
        InitValue_Config_4300(19) = 65535


        'Config_4500
        '4500 左右录波整定配置
        '左录波电流启动1上限
        InitValue_Config_4500(0) = 0
        '左录波电流启动1下限
        InitValue_Config_4500(1) = 500
        '左录波电流启动2上限
        InitValue_Config_4500(2) = 0
        '左录波电流启动2下限
        InitValue_Config_4500(3) = 450
        '左录波电压启动上限
        InitValue_Config_4500(4) = 0
        '左录波电压启动下限
        InitValue_Config_4500(5) = 2
        '左录波开入启动
        InitValue_Config_4500(6) = 0
        '左录波TWJ启动
        InitValue_Config_4500(7) = 0
        '左遥控启动
        InitValue_Config_4500(8) = 0
        '左录波前录波时间
        InitValue_Config_4500(9) = 20
        '备用
        InitValue_Config_4500(10) = 1
        '备用
        InitValue_Config_4500(11) = 1
        ' Indices 12 to 22 close the first 23-element block, the left recording settings, and are
        ' 0. The right block starts at 23 with the same layout, so offset k of the left block is
        ' index 23 + k. For example, 24 = 500 matches 1 = 500, and 32 = 20 matches 9 = 20.
        InitValue_Config_4500(12) = 0
        InitValue_Config_4500(13) = 0
        InitValue_Config_4500(14) = 0
        InitValue_Config_4500(15) = 0
        InitValue_Config_4500(16) = 0
        InitValue_Config_4500(17) = 0
        InitValue_Config_4500(18) = 0
        InitValue_Config_4500(19) = 0
        InitValue_Config_4500(20) = 0
        InitValue_Config_4500(21) = 0
        InitValue_Config_4500(22) = 0
        '右录波启动电流1上限
        InitValue_Config_4500(23) = 0
        '右录波启动电流1下限
        InitValue_Config_4500(24) = 500
        '右录波启动电流2上限
        InitValue_Config_4500(25) = 0
        '右录波启动电流2下限
        InitValue_Config_4500(26) = 450
        '右录波电压启动上限
        InitValue_Config_4500(27) = 0
        '右录波电压启动下限
        InitValue_Config_4500(28) = 2
        '右录波开入启动
        InitValue_Config_4500(29) = 0
        '右录波TWJ启动
        InitValue_Config_4500(30) = 0
        '右遥控启动
        InitValue_Config_4500(31) = 0
        '右录波前录波时间
        InitValue_Config_4500(32) = 20
        '备用
        InitValue_Config_4500(33) = 1
        '备用
        InitValue_Config_4500(34) = 1
        ' Indices 35 to 45 close the second block, 23 to 45. The third block starts at 46 = 2 *
        ' 23, and its offset 1 (index 47) again holds 500.
        InitValue_Config_4500(35) = 0
        InitValue_Config_4500(36) = 0
        InitValue_Config_4500(37) = 0
        InitValue_Config_4500(38) = 0
        InitValue_Config_4500(39) = 0
        InitValue_Config_4500(40) = 0
        InitValue_Config_4500(41) = 0
        InitValue_Config_4500(42) = 0
        InitValue_Config_4500(43) = 0
        InitValue_Config_4500(44) = 0
        InitValue_Config_4500(45) = 0
        '左全压1上限
        InitValue_Config_4500(46) = 0
        '左全压1下限
        InitValue_Config_4500(47) = 500
        '左全压2上限
        InitValue_Config_4500(48) = 0
        '左全压2下限
        InitValue_Config_4500(49) = 450
        '左全压电压上限
        InitValue_Config_4500(50) = 0
        '左全压电压下限
        InitValue_Config_4500(51) = 2
        '左全压开入启动
        InitValue_Config_4500(52) = 0
        '左全压TWJ启动
        InitValue_Config_4500(53) = 0
        '左全压遥控启动
        InitValue_Config_4500(54) = 0
        '左全压前录波时间
        InitValue_Config_4500(55) = 20
        '备用
        InitValue_Config_4500(56) = 1
        '备用
        InitValue_Config_4500(57) = 1
        ' Indices 58 to 68 close the third block, 46 to 68. The fourth block starts at 69 = 3 *
        ' 23.
        InitValue_Config_4500(58) = 0
        InitValue_Config_4500(59) = 0
        InitValue_Config_4500(60) = 0
        InitValue_Config_4500(61) = 0
        InitValue_Config_4500(62) = 0
        InitValue_Config_4500(63) = 0
        InitValue_Config_4500(64) = 0
        InitValue_Config_4500(65) = 0
        InitValue_Config_4500(66) = 0
        InitValue_Config_4500(67) = 0
        InitValue_Config_4500(68) = 0
        '右全压启动电流1上限
        InitValue_Config_4500(69) = 0
        '右全压启动电流1下限
        InitValue_Config_4500(70) = 500
        '右全压启动电流2上限
        InitValue_Config_4500(71) = 0
        '右全压启动电流2下限
        InitValue_Config_4500(72) = 450
        '右全压电压启动上限
        InitValue_Config_4500(73) = 0
        '右全压电压启动下限
        InitValue_Config_4500(74) = 2
        '右全压开入启动
        InitValue_Config_4500(75) = 0
        '右全压TWJ启动
        InitValue_Config_4500(76) = 0
        '右全压遥控启动
        InitValue_Config_4500(77) = 0
        '右全压前录波时间
        InitValue_Config_4500(78) = 20
        '备用
        InitValue_Config_4500(79) = 1
        '备用
        InitValue_Config_4500(80) = 1
        ' Indices 81 to 91 close the fourth block, 69 to 91. The fifth block starts at 92 = 4 *
        ' 23.
        InitValue_Config_4500(81) = 0
        InitValue_Config_4500(82) = 0
        InitValue_Config_4500(83) = 0
        InitValue_Config_4500(84) = 0
        InitValue_Config_4500(85) = 0
        InitValue_Config_4500(86) = 0
        InitValue_Config_4500(87) = 0
        InitValue_Config_4500(88) = 0
        InitValue_Config_4500(89) = 0
        InitValue_Config_4500(90) = 0
        InitValue_Config_4500(91) = 0
        '正遥控启动电流1上限
        InitValue_Config_4500(92) = 0
        '正遥控启动电流1下限
        InitValue_Config_4500(93) = 500
        '正遥控启动电流2上限
        InitValue_Config_4500(94) = 0
        '正遥控启动电流2下限
        InitValue_Config_4500(95) = 450
        '正遥控电压启动上限
        InitValue_Config_4500(96) = 0
        '正遥控电压启动下限
        InitValue_Config_4500(97) = 2
        '正遥控开入启动
        InitValue_Config_4500(98) = 0
        '正遥控TWJ启动
        InitValue_Config_4500(99) = 0
        '正遥控遥控启动
        InitValue_Config_4500(100) = 0
        '正遥控前录波时间
        InitValue_Config_4500(101) = 20
        '备用
        InitValue_Config_4500(102) = 1
        '备用
        InitValue_Config_4500(103) = 1
        ' Indices 104 to 114 close the fifth block, 92 to 114. The 4900 label that follows does
        ' not start a new array. Indices 115 to 129 still belong to InitValue_Config_4500 and are
        ' registered with it under the count of 130.
        InitValue_Config_4500(104) = 0
        InitValue_Config_4500(105) = 0
        InitValue_Config_4500(106) = 0
        InitValue_Config_4500(107) = 0
        InitValue_Config_4500(108) = 0
        InitValue_Config_4500(109) = 0
        InitValue_Config_4500(110) = 0
        InitValue_Config_4500(111) = 0
        InitValue_Config_4500(112) = 0
        InitValue_Config_4500(113) = 0
        ' Index 114 is the last element of the five blocks (5 * 23 - 1). A sixth block would
        ' overlap the 65535 tail at 115 to 129 unless both the array bound and the registered
        ' count of 130 grow.
        InitValue_Config_4500(114) = 0

        'Config_4900
        '4900 SOE接口卡，备用，全部FFF
        '硬件配置
        InitValue_Config_4500(115) = 65535
        '硬件配置
        InitValue_Config_4500(116) = 65535
        '硬件配置
        InitValue_Config_4500(117) = 65535
        '硬件配置
        InitValue_Config_4500(118) = 65535
        '硬件配置
        InitValue_Config_4500(119) = 65535
        '硬件配置
        InitValue_Config_4500(120) = 65535
        '硬件配置
        InitValue_Config_4500(121) = 65535
        '硬件配置
        InitValue_Config_4500(122) = 65535
        '硬件配置
        InitValue_Config_4500(123) = 65535
        '硬件配置
        InitValue_Config_4500(124) = 65535
        '硬件配置
        InitValue_Config_4500(125) = 65535
        '硬件配置
        InitValue_Config_4500(126) = 65535
        '硬件配置
        InitValue_Config_4500(127) = 65535
        '硬件配置
        InitValue_Config_4500(128) = 65535
        '硬件配置
        InitValue_Config_4500(129) = 65535

        '设置各个定值的地址
        '2000 65网IO状态
        Define_750.BigConfig_2000 = New BigConfig(InitValue_Config_2000, Mod_Enum_750.Addr_Config_2000, 20, "Config_2000")
        '2100 电机测量参数设置
        Define_750.BigConfig_2100 = New BigConfig(InitValue_Config_2100, Mod_Enum_750.Addr_Config_2100, 90, "Config_2100")
        '2300 通讯设置,默认不设，出厂时设置
        Define_750.BigConfig_2300 = New BigConfig(InitValue_Config_2300, Mod_Enum_750.Addr_Config_2300, 70, "Config_2300")
        '2500 软压板
        Define_750.BigConfig_2500 = New BigConfig(InitValue_Config_2500, Mod_Enum_750.Addr_Config_2500, 700, "Config_2500")
        '3500 软遥信名称及状态（不含保护告警、保护动作报文,只配置状态）
        Define_750.BigConfig_3500 = New BigConfig(InitValue_Config_3500, Mod_Enum_750.Addr_Config_3500, 180, "Config_3500")
        '3800 主界面7字段描述
        Define_750.BigConfig_3800 = New BigConfig(InitValue_Config_3800, Mod_Enum_750.Addr_Config_3800, 86, "Config_3800")
        '4000 总告警信息关联配置
        Define_750.BigConfig_4000 = New BigConfig(InitValue_Config_4000, Mod_Enum_750.Addr_Config_4000, 25, "Config_4000")
        '4100 装置模拟量1次值二次值
        Define_750.BigConfig_4100 = New BigConfig(InitValue_Config_4100, Mod_Enum_750.Addr_Config_4100, 120, "Config_4100")
        '4300 电瓶功能参数
        Define_750.BigConfig_4300 = New BigConfig(InitValue_Config_4300, Mod_Enum_750.Addr_Config_4300, 20, "Config_4300")
        '4500 左右录波整定配置
        Define_750.BigConfig_4500 = New BigConfig(InitValue_Config_4500, Mod_Enum_750.Addr_Config_4500, 130, "Config_4500")
        '2304 通讯设置
        Define_750.BigConfig_Communication_2304 = New BigConfig(Nothing, Mod_Enum_750.Addr_Config_Communication_2304, 6, "Config_Communication_2304")
    End Sub
End Module
