''' <summary>
''' Maps the controller's register space to named offsets. Each Addr_ field holds the first register
''' of a block, and the enum with the same suffix numbers the registers inside that block, so an
''' absolute register is the base plus the member value. Blocks and enums pair by name, such as
''' Addr_Config_2500 with Config_2500 and Addr_Monitor with Monitor. Most block enums end in a 总数
''' member whose value is the block length. The enums named JianKong0, JianKong61 and JianKong65 to
''' JianKong79 instead number sixteen positions inside one word of the JianKong block. The module
''' holds only declarations and performs no reads or writes itself.
''' </summary>
Module Mod_Enum_750
    ''' <summary>
    ''' Base of the JianKong block. Because it is zero, the absolute register equals the JianKong
    ''' member value, so JianKong.JianKong61 is register 61. The 80 members (总数 = 80) end at 79,
    ''' below Addr_Monitor at 120. All Addr_ fields are Public mutable UInt16 fields rather than
    ''' constants, so an assignment anywhere shifts every address computed from them afterwards.
    ''' </summary>
    Public Addr_JianKong As UInt16 = &H0
    ''' <summary>
    ''' &amp;H78 is 120 decimal. Monitor members 0 to 229 carry a suffix equal to 120 plus their
    ''' value: 发动机转速_123 = 3 gives 120 + 3 = 123, so the suffix is the absolute register. Members
    ''' after 总数 have no suffix. UAB1 = 231 is register 351, and the last member, value 367, is
    ''' register 487.
    ''' </summary>
    Public Addr_Monitor As UInt16 = &H78

    ''' <summary>
    ''' Each Config base is written in hex, but its name carries the decimal value: &amp;H7D0 is
    ''' 2000, &amp;H834 is 2100, &amp;H8FC is 2300, &amp;H9C4 is 2500, &amp;HDAC is 3500, &amp;HED8
    ''' is 3800, &amp;HFA0 is 4000, &amp;H1004 is 4100, &amp;H10CC is 4300 and &amp;H1194 is 4500.
    ''' Config_2000 has 总数 = 20, so it covers 2000 to 2019 and ends well before 2100.
    ''' </summary>
    Public Addr_Config_2000 As UInt16 = &H7D0
    ''' <summary>
    ''' Config_2100 has 总数 = 90, so it spans 2100 to 2189 and stops before 2300, the next base.
    ''' </summary>
    Public Addr_Config_2100 As UInt16 = &H834
    ''' <summary>
    ''' Config_2300 spans 2300 to 2369 (总数 = 70). Addr_Config_Communication_2304 falls inside this
    ''' range, so some registers here carry names in two enums.
    ''' </summary>
    Public Addr_Config_2300 As UInt16 = &H8FC
    ''' <summary>
    ''' Config_2500 is the largest block: 700 values from 2500 to 3199, leaving a gap up to the 3500
    ''' base of Config_3500.
    ''' </summary>
    Public Addr_Config_2500 As UInt16 = &H9C4
    ''' <summary>
    ''' 3500 plus 180 values reaches 3679, below the 3800 base that follows.
    ''' </summary>
    Public Addr_Config_3500 As UInt16 = &HDAC
    ''' <summary>
    ''' 3800 plus 86 values reaches 3885, below 4000.
    ''' </summary>
    Public Addr_Config_3800 As UInt16 = &HED8
    ''' <summary>
    ''' 4000 plus 25 values reaches 4024, below 4100.
    ''' </summary>
    Public Addr_Config_4000 As UInt16 = &HFA0
    ''' <summary>
    ''' 4100 plus 120 values reaches 4219, below 4300.
    ''' </summary>
    Public Addr_Config_4100 As UInt16 = &H1004
    ''' <summary>
    ''' 4300 plus 20 values reaches 4319, below 4500.
    ''' </summary>
    Public Addr_Config_4300 As UInt16 = &H10CC
    ''' <summary>
    ''' 4500 plus 130 values reaches 4629.
    ''' </summary>
    Public Addr_Config_4500 As UInt16 = &H1194
    ''' <summary>
    ''' &amp;H900 is 2304, which is Addr_Config_2300 plus Config_2300.RS485_1波特率 (2300 + 4). The six
    ''' Config_Communication_2304 members therefore address 2304 to 2309. These are the same
    ''' registers as Config_2300 members 4 to 9, so writing through either enum reaches the same
    ''' register.
    ''' </summary>
    Public Addr_Config_Communication_2304 As UInt16 = &H900

    ''' <summary>
    ''' &amp;H2328 is 9000. Adjust has 总数 = 55, so the block ends at 9054.
    ''' </summary>
    Public Addr_Adjust_9000 As UInt16 = &H2328

    ''' <summary>
    ''' &amp;H26AC is 9900. ModuleInfo covers 9900 to 9922. That is the highest register any base
    ''' reaches with its enum's members here, well inside the UInt16 limit of 65535.
    ''' </summary>
    Public Addr_ModuleInfo As UInt16 = &H26AC

    ''' <summary>
    ''' Zero, like Addr_JianKong, so a Fun_05 register equals the member value and matches the
    ''' four-digit suffix: 遥控停机按键_0001 is 1. Because both bases are 0, the same numbers occur in
    ''' JianKong and Fun_05, and the enums alone do not say which block a number belongs to.
    ''' </summary>
    Public Addr_Fun_05 As UInt16 = &H0

    ''' <summary>
    ''' Numbers the 80 words of the JianKong block. 总数 has no initializer, so it is one past
    ''' JianKong79, which is 80. Each member's name repeats its value. For 17 of them (0, 61 and 65
    ''' to 79) a separate module-level enum of the same name lists the sixteen positions inside that
    ''' word. VB keeps the member JianKong.JianKong0 and the type JianKong0 apart by qualification.
    ''' </summary>
    Enum JianKong
        ''' <summary>
        ''' Register = Addr_JianKong + value, which is the value itself because the base is 0;
        ''' JianKong45 is register 45.
        ''' </summary>
        JianKong0 = 0
        JianKong1 = 1
        JianKong2 = 2
        JianKong3 = 3
        JianKong4 = 4
        JianKong5 = 5
        JianKong6 = 6
        JianKong7 = 7
        JianKong8 = 8
        JianKong9 = 9
        JianKong10 = 10
        JianKong11 = 11
        JianKong12 = 12
        JianKong13 = 13
        JianKong14 = 14
        JianKong15 = 15
        JianKong16 = 16
        JianKong17 = 17
        JianKong18 = 18
        JianKong19 = 19
        JianKong20 = 20
        JianKong21 = 21
        JianKong22 = 22
        JianKong23 = 23
        JianKong24 = 24
        JianKong25 = 25
        JianKong26 = 26
        JianKong27 = 27
        JianKong28 = 28
        JianKong29 = 29
        JianKong30 = 30
        JianKong31 = 31
        JianKong32 = 32
        JianKong33 = 33
        JianKong34 = 34
        JianKong35 = 35
        JianKong36 = 36
        JianKong37 = 37
        JianKong38 = 38
        JianKong39 = 39
        JianKong40 = 40
        JianKong41 = 41
        JianKong42 = 42
        JianKong43 = 43
        JianKong44 = 44
        JianKong45 = 45
        JianKong46 = 46
        JianKong47 = 47
        JianKong48 = 48
        JianKong49 = 49
        JianKong50 = 50
        JianKong51 = 51
        JianKong52 = 52
        JianKong53 = 53
        JianKong54 = 54
        JianKong55 = 55
        JianKong56 = 56
        JianKong57 = 57
        JianKong58 = 58
        JianKong59 = 59
        JianKong60 = 60
        ''' <summary>
        ''' Word 61 is broken down by the JianKong61 enum. Positions 0 to 8 are the nine input
        ''' indications and 14 to 15 the two communication-failure flags.
        ''' </summary>
        JianKong61 = 61
        JianKong62 = 62
        JianKong63 = 63
        JianKong64 = 64
        ''' <summary>
        ''' Words 65 through 79 each have a position enum in this module. Of these, only JianKong65,
        ''' JianKong69 and JianKong77 name specific positions; the rest list reserved ones.
        ''' </summary>
        JianKong65 = 65
        JianKong66 = 66
        JianKong67 = 67
        JianKong68 = 68
        JianKong69 = 69
        JianKong70 = 70
        JianKong71 = 71
        JianKong72 = 72
        JianKong73 = 73
        JianKong74 = 74
        JianKong75 = 75
        JianKong76 = 76
        JianKong77 = 77
        JianKong78 = 78
        JianKong79 = 79
        总数
    End Enum

    ''' <summary>
    ''' Sixteen positions, 0 to 15, inside JianKong word 0, which is the bit count of a 16-bit word.
    ''' 总数 follows 15 with no initializer and so equals 16. Positions 0 to 6 and 8 to 11 are named,
    ''' while 7 and 12 to 15 are reserved. Read as a bit index, 系统在自动模式 = 9 corresponds to mask 2^9
    ''' = 512.
    ''' </summary>
    Enum JianKong0
        公共报警 = 0
        公共停机报警 = 1
        公共警告报警 = 2
        公共散热停机报警 = 3
        公共故障怠速报警 = 4
        公共散热停机报警和公共停机报警 = 5
        公共指示 = 6
        保留7 = 7
        系统在测试模式 = 8
        系统在自动模式 = 9
        系统在手动模式 = 10
        系统在停机模式 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    ''' <summary>
    ''' Positions in JianKong word 61. Each member's trailing number repeats its value (开关量输入口1指示_0
    ''' = 0), which keeps the one-based input number in the name apart from the zero-based position.
    ''' Positions 9 to 13 are reserved, and 总数 = 16.
    ''' </summary>
    Enum JianKong61
        开关量输入口1指示_0 = 0
        开关量输入口2指示_1 = 1
        开关量输入口3指示_2 = 2
        开关量输入口4指示_3 = 3
        开关量输入口5指示_4 = 4
        开关量输入口6指示_5 = 5
        开关量输入口7指示_6 = 6
        开关量输入口8指示_7 = 7
        开关量输入口9指示_8 = 8
        保留_9 = 9
        保留_10 = 10
        保留_11 = 11
        保留_12 = 12
        保留_13 = 13
        ''' <summary>
        ''' Positions 14 and 15 are the top two of the word; as bit masks they are 16384 and 32768.
        ''' </summary>
        DIN16通信失败指示_14 = 14
        DOUT16通信失败指示_15 = 15
        总数
    End Enum

    ''' <summary>
    ''' Position 0 is 紧急输入口状态, so input n sits at position n here, not at n − 1 as in JianKong61:
    ''' 输入口9状态 = 9 versus 开关量输入口9指示_8 = 8. Code that maps an input number across the two words has
    ''' to allow for this one-place shift.
    ''' </summary>
    Enum JianKong65
        紧急输入口状态 = 0
        输入口1状态 = 1
        输入口2状态 = 2
        输入口3状态 = 3
        输入口4状态 = 4
        输入口5状态 = 5
        输入口6状态 = 6
        输入口7状态 = 7
        输入口8状态 = 8
        输入口9状态 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    ''' <summary>
    ''' JianKong66, JianKong67 and JianKong68 name only reserved positions 0 to 15, each with 总数 =
    ''' 16, so the words they describe have no named position in this module.
    ''' </summary>
    Enum JianKong66
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong67
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong68
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    ''' <summary>
    ''' Positions 0 and 1 are the fuel and start relays. Programmable output n sits at position n +
    ''' 1, so output 10 is at 11, and 12 to 15 are reserved. Each suffix repeats the value.
    ''' </summary>
    Enum JianKong69
        燃油继电器输出状态_0 = 0
        起动继电器输出状态_1 = 1
        可编程输出口1状态_2 = 2
        可编程输出口2状态_3 = 3
        可编程输出口3状态_4 = 4
        可编程输出口4状态_5 = 5
        可编程输出口5状态_6 = 6
        可编程输出口6状态_7 = 7
        可编程输出口7状态_8 = 8
        可编程输出口8状态_9 = 9
        可编程输出口9状态_10 = 10
        可编程输出口10状态_11 = 11
        保留_12 = 12
        保留_13 = 13
        保留_14 = 14
        保留_15 = 15
        总数
    End Enum

    ''' <summary>
    ''' JianKong70 through JianKong76 list only reserved positions, each running 0 to 15 with 总数 =
    ''' 16.
    ''' </summary>
    Enum JianKong70
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong71
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong72
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong73
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong74
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong75
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong76
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    ''' <summary>
    ''' Only positions 1, 3 and 15 are named in word 77. 怠速运行标志 = 15 is the top position, mask 32768
    ''' when read as a bit.
    ''' </summary>
    Enum JianKong77
        保留0 = 0
        变速箱闭锁状态 = 1
        保留2 = 2
        本地_远程控制 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        怠速运行标志 = 15
        总数
    End Enum

    ''' <summary>
    ''' JianKong78 and JianKong79 list only reserved positions, again 0 to 15 with 总数 = 16.
    ''' </summary>
    Enum JianKong78
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    Enum JianKong79
        保留0 = 0
        保留1 = 1
        保留2 = 2
        保留3 = 3
        保留4 = 4
        保留5 = 5
        保留6 = 6
        保留7 = 7
        保留8 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        总数
    End Enum

    ''' <summary>
    ''' Offsets inside the Monitor block, which starts at 120. 总数 = 230 is not the last member:
    ''' values 231 to 367 follow it. Any loop or buffer sized by 总数 therefore covers only 0 to 229
    ''' (registers 120 to 349) and leaves out the electrical and transfer values after it. Spanning
    ''' every member from 0 to 367 takes 368 values.
    ''' </summary>
    Enum Monitor
        电池电压1_120 = 0
        电池电压2_121 = 1
        充电机电压_122 = 2
        发动机转速_123 = 3
        请求发动机转速_124 = 4
        变速箱转速_125 = 5
        保留_126 = 6
        变速箱挡位_127 = 7
        请求变速箱挡位_128 = 8
        保留_129 = 9
        保留_130 = 10
        ''' <summary>
        ''' Suffix 131 is 120 + 11. Sensors 3 to 12 each take a pair, current value then reading, at
        ''' 21 + 2(n − 3), so sensor 8 gets 31 and 32 (registers 151 and 152). Maintenance
        ''' countdowns take three values per item from 120, with item n at 120 + 3(n − 1), so 维护4
        ''' hours is 129. Gear run times also use threes from 150, so gear 5 starts at 162, register
        ''' 282. 扭矩百分比 = 58 and 发动机负载率 = 59 have no suffix, but by the same rule they are registers
        ''' 178 and 179.
        ''' </summary>
        GOV输出百分比_131 = 11
        保留_132 = 12
        保留_133 = 13
        保留_134 = 14
        保留_135 = 15
        保留_136 = 16
        发动机温度传感器电阻电流值_137 = 17
        发动机温度传感器数值ECU_138 = 18
        发动机油压传感器电阻电流值_139 = 19
        发动机油压传感器数值ECU_140 = 20
        传感器3电阻电流值_141 = 21
        传感器3数值_142 = 22
        传感器4电阻电流值_143 = 23
        传感器4数值_144 = 24
        传感器5电阻电流值_145 = 25
        传感器5数值_146 = 26
        传感器6电阻电流值_147 = 27
        传感器6数值_148 = 28
        传感器7电阻电流值_149 = 29
        传感器7数值_150 = 30
        传感器8电阻电流值_151 = 31
        传感器8数值_152 = 32
        传感器9电阻电流值_153 = 33
        传感器9数值_154 = 34
        传感器10电阻电流值_155 = 35
        传感器10数值_156 = 36
        传感器11电阻电流值_157 = 37
        传感器11数值_158 = 38
        传感器12电阻电流值_159 = 39
        传感器12数值_160 = 40
        保留_161 = 41
        保留_162 = 42
        保留_163 = 43
        保留_164 = 44
        保留_165 = 45
        保留_166 = 46
        冷却液位_167 = 47
        机油温度_168 = 48
        冷却液压力_169 = 49
        燃油压力_170 = 50
        燃油温度_171 = 51
        进气口温度_172 = 52
        排气口温度_173 = 53
        涡轮压力_174 = 54
        燃油消耗_175 = 55
        累计燃油消耗低位_176 = 56
        累计燃油消耗高位_177 = 57
        扭矩百分比 = 58
        发动机负载率 = 59
        保留_180 = 60
        保留_181 = 61
        保留_182 = 62
        保留_183 = 63
        保留_184 = 64
        保留_185 = 65
        保留_186 = 66
        保留_187 = 67
        保留_188 = 68
        保留_189 = 69
        保留_190 = 70
        保留_191 = 71
        保留_192 = 72
        保留_193 = 73
        保留_194 = 74
        保留_195 = 75
        保留_196 = 76
        保留_197 = 77
        发动机状态_198 = 78
        发动机延时值_199 = 79
        保留_200 = 80
        保留_201 = 81
        保留_202 = 82
        保留_203 = 83
        保留_204 = 84
        本次开机运行小时_205 = 85
        本次开机运行分钟_206 = 86
        本次开机运行秒种_207 = 87
        累计运行小时_208 = 88
        累计运行分钟_209 = 89
        累计运行秒钟_210 = 90
        累计开机次数_211 = 91
        保留_212 = 92
        保留_213 = 93
        保留_214 = 94
        出口流量_215 = 95
        本次开机流量_低位_216 = 96
        本次开机流量_高位_217 = 97
        累计流量_低位_218 = 98
        累计流量_高位_219 = 99
        保留_220 = 100
        保留_221 = 101
        保留_222 = 102
        保留_223 = 103
        保留_224 = 104
        控制器型号_225 = 105
        控制器软件版本_226 = 106
        控制器硬件版本_227 = 107
        控制器发布年_228 = 108
        控制器发布月_229 = 109
        控制器发布日_230 = 110
        保留_231 = 111
        保留_232 = 112
        控制器时间年_233 = 113
        控制器时间月_234 = 114
        控制器时间日_235 = 115
        控制器时间星期_236 = 116
        控制器时间时_237 = 117
        控制器时间分_238 = 118
        控制器时间秒_239 = 119
        维护1剩余时间小时_240 = 120
        维护1剩余时间分钟_241 = 121
        维护1剩余时间秒钟_242 = 122
        维护2剩余时间小时_243 = 123
        维护2剩余时间分钟_244 = 124
        维护2剩余时间秒钟_245 = 125
        维护3剩余时间小时_246 = 126
        维护3剩余时间分钟_247 = 127
        维护3剩余时间秒钟_248 = 128
        维护4剩余时间小时_249 = 129
        维护4剩余时间分钟_250 = 130
        维护4剩余时间秒钟_251 = 131
        维护5剩余时间小时_252 = 132
        维护5剩余时间分钟_253 = 133
        维护5剩余时间秒钟_254 = 134
        保留_255 = 135
        保留_256 = 136
        保留_257 = 137
        保留_258 = 138
        保留_259 = 139
        保留_260 = 140
        保留_261 = 141
        保留_262 = 142
        保留_263 = 143
        保留_264 = 144
        保留_265 = 145
        保留_266 = 146
        保留_267 = 147
        保留_268 = 148
        保留_269 = 149
        挡1累计运行小时_270 = 150
        挡1累计运行分钟_271 = 151
        挡1累计运行秒_272 = 152
        挡2累计运行小时_273 = 153
        挡2累计运行分钟_274 = 154
        挡2累计运行秒_275 = 155
        挡3累计运行小时_276 = 156
        挡3累计运行分钟_277 = 157
        挡3累计运行秒_278 = 158
        挡4累计运行小时_279 = 159
        挡4累计运行分钟_280 = 160
        挡4累计运行秒_281 = 161
        挡5累计运行小时_282 = 162
        挡5累计运行分钟_283 = 163
        挡5累计运行秒_284 = 164
        挡6累计运行小时_285 = 165
        挡6累计运行分钟_286 = 166
        挡6累计运行秒_287 = 167
        挡7累计运行小时_288 = 168
        挡7累计运行分钟_289 = 169
        挡7累计运行秒_290 = 170
        挡8累计运行小时_291 = 171
        挡8累计运行分钟_292 = 172
        挡8累计运行秒_293 = 173
        保留_294 = 174
        保留_295 = 175
        保留_296 = 176
        保留_297 = 177
        保留_298 = 178
        保留_299 = 179
        报警1SPN值低_300 = 180
        警1SPN值高_301 = 181
        报警1FMI_302 = 182
        报警1报警类型_303 = 183
        报警2SPN值低_304 = 184
        报警2SPN值高_305 = 185
        报警2FMI_306 = 186
        报警2报警类型_307 = 187
        报警3SPN值低_308 = 188
        报警3SPN值高_309 = 189
        报警3FMI_310 = 190
        报警3报警类型_311 = 191
        报警4SPN值低_312 = 192
        报警4SPN值高_313 = 193
        报警4FMI_314 = 194
        报警4报警类型_315 = 195
        报警5SPN值低_316 = 196
        报警5SPN值高_317 = 197
        报警5FMI_318 = 198
        报警5报警类型_319 = 199
        报警6SPN值低_320 = 200
        报警6SPN值高_321 = 201
        报警6FMI_322 = 202
        报警6报警类型_323 = 203
        报警7SPN值低_324 = 204
        报警7SPN值高_325 = 205
        报警7FMI_326 = 206
        报警7报警类型_327 = 207
        报警8SPN值低_328 = 208
        报警8SPN值高_329 = 209
        报警8FMI_330 = 210
        报警8报警类型_331 = 211
        报警9SPN值低_332 = 212
        报警9SPN值高_333 = 213
        报警9FMI_334 = 214
        报警9报警类型_335 = 215
        报警10SPN值低_336 = 216
        报警10SPN值高_337 = 217
        报警10FMI_338 = 218
        报警10报警类型_339 = 219
        ''' <summary>
        ''' The two SPN counters follow the ten alarm slots. Those slots take four values each from
        ''' 180: slot n starts at 180 + 4(n − 1), so 报警3SPN值低_308 is 188, register 120 + 188 = 308.
        ''' Slot 10 ends at 219, just before these counters at 220 and 221.
        ''' </summary>
        SPN停机个数_340 = 220
        SPN警告个数_341 = 221
        保留_342 = 222
        保留_343 = 223
        保留_344 = 224
        保留_345 = 225
        保留_346 = 226
        保留_347 = 227
        保留_348 = 228
        保留_349 = 229
        总数 = 230
        ''' <summary>
        ''' The first voltage set runs 231 to 240. The second, in the same field order, runs 251 to
        ''' 260, exactly 20 higher, so UA2 = UA1 + 20 (234 → 254). Absolute registers are 120
        ''' higher: UAB1 is register 351.
        ''' </summary>
        UAB1 = 231
        UBC1 = 232
        UCA1 = 233
        UA1 = 234
        UB1 = 235
        UC1 = 236
        UA1相位 = 237
        UB1相位 = 238
        UC1相位 = 239
        频率1 = 240
        保留10 = 241
        保留11 = 242
        保留12 = 243
        保留13 = 244
        保留14 = 245
        保留15 = 246
        保留16 = 247
        保留17 = 248
        保留18 = 249
        保留19 = 250
        UAB2 = 251
        UBC2 = 252
        UCA2 = 253
        UA2 = 254
        UB2 = 255
        UC2 = 256
        UA2相位 = 257
        UB2相位 = 258
        UC2相位 = 259
        频率2 = 260
        ''' <summary>
        ''' The three S1/S2 difference values take 261 to 263, right after 频率2 = 260, inside the
        ''' 20-value stride that holds set 2 (251 to 270).
        ''' </summary>
        S1S2电压差 = 261
        S1S2频率差 = 262
        S1S2相位差 = 263
        保留33 = 264
        保留34 = 265
        保留35 = 266
        保留36 = 267
        保留37 = 268
        保留38 = 269
        保留39 = 270
        ''' <summary>
        ''' Currents and their phases come in A, B, C, N order: currents at 271 to 274 and phases at
        ''' 275 to 278. Each line's phase is its current plus 4 (A: 271 → 275).
        ''' </summary>
        A相电流 = 271
        B相电流 = 272
        C相电流 = 273
        ''' <summary>
        ''' Unlike the suffixes below 总数, the number in this name is not 120 plus the value. Through
        ''' Addr_Monitor this member is register 394.
        ''' </summary>
        N线电流_820保留项 = 274
        A相电流相位 = 275
        B相电流相位 = 276
        C相电流相位 = 277
        N线电流相位 = 278
        ''' <summary>
        ''' Each power value is split into two words, low first. Phases A, B and C plus the total
        ''' each take a low/high pair, so a group of eight covers one kind of power. Active power
        ''' takes 279 to 286, reactive 287 to 294 and apparent 295 to 302.
        ''' </summary>
        A相有功功率低位 = 279
        A相有功功率高位 = 280
        B相有功功率低位 = 281
        B相有功功率高位 = 282
        C相有功功率低位 = 283
        C相有功功率高位 = 284
        总有功功率低位 = 285
        总有功功率高位 = 286
        ''' <summary>
        ''' The reactive group mirrors the active group at +8: A reactive low is 279 + 8 = 287, and
        ''' total reactive low is 285 + 8 = 293.
        ''' </summary>
        A相无功功率低位 = 287
        A相无功功率高位 = 288
        B相无功功率低位 = 289
        B相无功功率高位 = 290
        C相无功功率低位 = 291
        C相无功功率高位 = 292
        总无功功率低位 = 293
        总无功功率高位 = 294
        ''' <summary>
        ''' The apparent group is the active group at +16: A apparent low is 279 + 16 = 295, and
        ''' total apparent low is 301.
        ''' </summary>
        A相视在功率低位 = 295
        A相视在功率高位 = 296
        B相视在功率低位 = 297
        B相视在功率高位 = 298
        C相视在功率低位 = 299
        C相视在功率高位 = 300
        总视在功率低位 = 301
        总视在功率高位 = 302
        ''' <summary>
        ''' Power factors at 303 to 306 are single words, one per phase plus the average, with no
        ''' low/high split.
        ''' </summary>
        A相功率因数 = 303
        B相功率因数 = 304
        C相功率因数 = 305
        平均功率因数 = 306
        保留76 = 307
        保留77 = 308
        温度电阻值 = 309
        温度 = 310
        保留81 = 311
        保留82 = 312
        同步失败延时 = 313
        开关切换预警延时 = 314
        保留85 = 315
        保留86 = 316
        保留87 = 317
        ''' <summary>
        ''' Each status word is followed by its delay word: S1 at 318/319, S2 at 320/321, genset at
        ''' 322/323 and ATS at 324/325. In all four pairs the delay sits one value after its status.
        ''' </summary>
        S1电压状态 = 318
        S1电压状态延时 = 319
        S2电压状态 = 320
        S2电压状态延时 = 321
        发电机组状态 = 322
        发电机组状态延时 = 323
        ATS状态 = 324
        ATS状态延时 = 325
        保留96 = 326
        保留97 = 327
        保留98 = 328
        保留99 = 329
        保留107 = 330
        保留108 = 331
        保留109 = 332
        保留110 = 333
        已连续供电时间小时 = 334
        已连续供电时间分钟 = 335
        已连续供电时间秒钟 = 336
        上次连续供电时间小时 = 337
        上次连续供电时间分钟 = 338
        上次连续供电时间秒钟 = 339
        ''' <summary>
        ''' S1 supply time uses four values, 340 to 343, with the hours split low then high. S2
        ''' repeats the layout at +4 (344 to 347). Through Addr_Monitor these are registers 460 to
        ''' 463 and 464 to 467.
        ''' </summary>
        S1累计供电时间小时低位 = 340
        S1累计供电时间小时高位 = 341
        S1累计供电时间分钟 = 342
        S1累计供电时间秒钟 = 343
        S2累计供电时间小时低位 = 344
        S2累计供电时间小时高位 = 345
        S2累计供电时间分钟 = 346
        S2累计供电时间秒钟 = 347
        ''' <summary>
        ''' S1 takes 348 to 353 as three low/high pairs: active kWh, reactive kVarh and close count.
        ''' S2 repeats the same three pairs at +6 (354 to 359). The automatic-transfer counters and
        ''' run time at 360 to 367 close the enum.
        ''' </summary>
        S1累计有功功率kwh低位 = 348
        S1累计有功功率kwh高位 = 349
        S1累计无功功率kVarh低位 = 350
        S1累计无功功率kVarh高位 = 351
        S1累计合闸次数低位 = 352
        S1累计合闸次数高位 = 353
        S2累计有功功率kwh低位 = 354
        S2累计有功功率kwh高位 = 355
        S2累计无功功率kVarh低位 = 356
        S2累计无功功率kVarh高位 = 357
        S2累计合闸次数低位 = 358
        S2累计合闸次数高位 = 359
        累计自动转换次数低位 = 360
        累计自动转换次数高位 = 361
        市电无转换次数低位 = 362
        市电无转换次数高位 = 363
        累计自动转换运行时间小时低位 = 364
        累计自动转换运行时间小时高位 = 365
        累计自动转换运行时间分钟 = 366
        累计自动转换运行时间秒钟 = 367
    End Enum

    ''' <summary>
    ''' Offsets in the block at 9000. Sensors 3 to 12 get three factor groups of ten values: 出厂系数 at
    ''' 4 to 13, 电流 at 16 to 25 and 电压 at 28 to 37, each followed by two reserved values. Sensor n
    ''' sits at its group's start + (n − 3), so 传感器7出厂系数电流 is 16 + 4 = 20, register 9020. The 授权期限
    ''' fields take 50 to 53, and 总数 = 55 counts 0 to 54.
    ''' </summary>
    Enum Adjust
        模块类型 = 0
        电池电压系数 = 1
        电池电压2系数 = 2
        ''' <summary>
        ''' D电压系数 sits with the two battery factors at 1 to 3, ahead of the per-sensor groups that
        ''' start at 4.
        ''' </summary>
        D电压系数 = 3
        传感器3出厂系数 = 4
        传感器4出厂系数 = 5
        传感器5出厂系数 = 6
        传感器6出厂系数 = 7
        传感器7出厂系数 = 8
        传感器8出厂系数 = 9
        传感器9出厂系数 = 10
        传感器10出厂系数 = 11
        传感器11出厂系数 = 12
        传感器12出厂系数 = 13
        保留14 = 14
        保留15 = 15
        传感器3出厂系数电流 = 16
        传感器4出厂系数电流 = 17
        传感器5出厂系数电流 = 18
        传感器6出厂系数电流 = 19
        传感器7出厂系数电流 = 20
        传感器8出厂系数电流 = 21
        传感器9出厂系数电流 = 22
        传感器10出厂系数电流 = 23
        传感器11出厂系数电流 = 24
        传感器12出厂系数电流 = 25
        保留26 = 26
        保留27 = 27
        传感器3出厂系数电压 = 28
        传感器4出厂系数电压 = 29
        传感器5出厂系数电压 = 30
        传感器6出厂系数电压 = 31
        传感器7出厂系数电压 = 32
        传感器8出厂系数电压 = 33
        传感器9出厂系数电压 = 34
        传感器10出厂系数电压 = 35
        传感器11出厂系数电压 = 36
        传感器12出厂系数电压 = 37
        保留38 = 38
        保留39 = 39
        保留40 = 40
        保留41 = 41
        保留42 = 42
        保留43 = 43
        保留44 = 44
        保留45 = 45
        保留46 = 46
        保留47 = 47
        保留48 = 48
        保留49 = 49
        授权期限动作 = 50
        授权期限年 = 51
        授权期限月 = 52
        授权期限日 = 53
        保留54 = 54
        总数 = 55
    End Enum

    ''' <summary>
    ''' Command offsets at Addr_Fun_05 = 0. Suffixes repeat the value, zero-padded to four digits up
    ''' to 0029 and unpadded from 保留_30 on. Remote output n is at 19 + n, so output 10 is 29. Unlike
    ''' the other block enums this one has no 总数 member; its values run 0 to 49.
    ''' </summary>
    Enum Fun_05
        遥控开机按键_0000 = 0
        遥控停机按键_0001 = 1
        遥控油门增_0002 = 2
        遥控油门减_0003 = 3
        遥控油门微增_0004 = 4
        遥控油门微减_0005 = 5
        保留_0006 = 6
        保留_0007 = 7
        保留_0008 = 8
        保留_0009 = 9
        遥控升挡按键_0010 = 10
        遥控降挡按键_0011 = 11
        遥控刹车按键_0012 = 12
        遥控报警消音_0013 = 13
        遥控报警复位按钮_0014 = 14
        遥控一键怠速按键_0015 = 15
        遥控紧急停机按钮_0016 = 16
        遥控试灯_0017 = 17
        保留_0018 = 18
        保留_0019 = 19
        遥控输出口1输出_0020 = 20
        遥控输出口2输出_0021 = 21
        遥控输出口3输出_0022 = 22
        遥控输出口4输出_0023 = 23
        遥控输出口5输出_0024 = 24
        遥控输出口6输出_0025 = 25
        遥控输出口7输出_0026 = 26
        遥控输出口8输出_0027 = 27
        遥控输出口9输出_0028 = 28
        遥控输出口10输出_0029 = 29
        保留_30 = 30
        保留_31 = 31
        保留_32 = 32
        保留_33 = 33
        保留_34 = 34
        保留_35 = 35
        复位挡位时间_36 = 36
        复位累计流量_37 = 37
        清除历史记录_38 = 38
        清除运行时间_39 = 39
        清除运行次数_40 = 40
        清除维护设置_41 = 41
        保留_42 = 42
        保留_43 = 43
        保留_44 = 44
        保留_45 = 45
        保留_46 = 46
        保留_47 = 47
        恢复出厂值_48 = 48
        恢复标准值_49 = 49
    End Enum

    ''' <summary>
    ''' Three identical five-value groups of version, revision, year, month and day: bootloader at 0
    ''' to 4, software at 5 to 9 and hardware at 10 to 14. The same field in the next group is 5
    ''' higher (BootLoader发布年 2 → 软件发布年 7 → 硬件发布年 12). The module ID is split low (17) then high
    ''' (18). With Addr_ModuleInfo = 9900, 软件版本 is register 9905.
    ''' </summary>
    Enum ModuleInfo
        BootLoader版本 = 0
        BootLoader修订版本 = 1
        BootLoader发布年 = 2
        BootLoader发布月 = 3
        BootLoader发布日 = 4
        软件版本 = 5
        软件修订版本 = 6
        软件发布年 = 7
        软件发布月 = 8
        软件发布日 = 9
        硬件版本 = 10
        硬件修订版本 = 11
        硬件发布年 = 12
        硬件发布月 = 13
        硬件发布日 = 14
        产品名称 = 15
        产品型号 = 16
        模块ID低 = 17
        模块ID高 = 18
        保留0 = 19
        保留1 = 20
        保留2 = 21
        保留3 = 22
        总数 = 23
    End Enum

    ''' <summary>
    ''' Twenty timing values, 13 named (0 to 12) and seven reserved (13 to 19). 开机延时 is register
    ''' 2000 and 机组过停稳时间 is 2012.
    ''' </summary>
    Enum Config_2000
        开机延时 = 0
        停机延时 = 1
        预热时间 = 2
        起动时间 = 3
        起动间隔时间 = 4
        安全运行时间 = 5
        开机怠速时间 = 6
        高速暖机时间 = 7
        高速散热时间 = 8
        停机怠速时间 = 9
        得电停机时间 = 10
        机组停稳时间 = 11
        机组过停稳时间 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        保留16 = 16
        保留17 = 17
        保留18 = 18
        保留19 = 19
        总数 = 20
    End Enum

    ''' <summary>
    ''' Alarm settings come in groups of five: enable, action type, set value, return value, delay.
    ''' Four speed alarms take 6 to 25. Battery 1 follows with its rated voltage at 26 and four
    ''' alarms at 27 to 46, then charging failure at 47 to 51. Battery 2 repeats battery 1 exactly
    ''' 38 values later, so 电池1电压过低报警2延时值 at 46 maps to 电池2电压过低报警2延时值 at 84. 发动机怠速 at 85 is register
    ''' 2185.
    ''' </summary>
    Enum Config_2100
        发动机类型 = 0
        发动机齿数 = 1
        发动机标定转速 = 2
        进入正常运行时转速 = 3
        速度信号丢失延时 = 4
        速度信号丢失动作 = 5
        超速报警1使能 = 6
        超速报警1动作类型 = 7
        超速报警1设置值 = 8
        超速报警1返回值 = 9
        超速报警1延时值 = 10
        欠速报警1使能 = 11
        欠速报警1动作类型 = 12
        欠速报警1设置值 = 13
        欠速报警1返回值 = 14
        欠速报警1延时值 = 15
        超速报警2使能 = 16
        超速报警2动作类型 = 17
        超速报警2设置值 = 18
        超速报警2返回值 = 19
        超速报警2延时值 = 20
        欠速报警2使能 = 21
        欠速报警2动作类型 = 22
        欠速报警2设置值 = 23
        欠速报警2返回值 = 24
        欠速报警2延时值 = 25
        电池1额定电压 = 26
        电池1电压过高报警1使能 = 27
        电池1电压过高报警1动作类型 = 28
        电池1电压过高报警1设置值 = 29
        电池1电压过高报警1返回值 = 30
        电池1电压过高报警1延时值 = 31
        电池1电压过低报警1使能 = 32
        电池1电压过低报警1动作类型 = 33
        电池1电压过低报警1设置值 = 34
        电池1电压过低报警1返回值 = 35
        电池1电压过低报警1延时值 = 36
        电池1电压过高报警2使能 = 37
        电池1电压过高报警2动作类型 = 38
        电池1电压过高报警2设置值 = 39
        电池1电压过高报警2返回值 = 40
        电池1电压过高报警2延时值 = 41
        电池1电压过低报警2使能 = 42
        电池1电压过低报警2动作类型 = 43
        电池1电压过低报警2设置值 = 44
        电池1电压过低报警2返回值 = 45
        电池1电压过低报警2延时值 = 46
        充电失败警告使能 = 47
        充电失败警告动作类型 = 48
        充电失败警告设置值 = 49
        充电失败警告返回值 = 50
        充电失败警告延时值 = 51
        起动次数 = 52
        起动成功条件内容 = 53
        起动成功频率_保留 = 54
        起动成功转速 = 55
        起动成功油压 = 56
        保留_57 = 57
        保留_58 = 58
        保留_59 = 59
        保留_60 = 60
        舱门控制使能 = 61
        舱门状态检测使能 = 62
        舱门检测延时 = 63
        电池2额定电压 = 64
        电池2电压过高报警1使能 = 65
        电池2电压过高报警1动作类型 = 66
        电池2电压过高报警1设置值 = 67
        电池2电压过高报警1返回值 = 68
        电池2电压过高报警1延时值 = 69
        电池2电压过低报警1使能 = 70
        电池2电压过低报警1动作类型 = 71
        电池2电压过低报警1设置值 = 72
        电池2电压过低报警1返回值 = 73
        电池2电压过低报警1延时值 = 74
        电池2电压过高报警2使能 = 75
        电池2电压过高报警2动作类型 = 76
        电池2电压过高报警2设置值 = 77
        电池2电压过高报警2返回值 = 78
        电池2电压过高报警2延时值 = 79
        电池2电压过低报警2使能 = 80
        电池2电压过低报警2动作类型 = 81
        电池2电压过低报警2设置值 = 82
        电池2电压过低报警2返回值 = 83
        电池2电压过低报警2延时值 = 84
        发动机怠速 = 85
        起动运行到额速使能设置 = 86
        保留_87 = 87
        保留_88 = 88
        保留_89 = 89
        总数 = 90
    End Enum

    ''' <summary>
    ''' General, port and network settings of the 2300 block, with 总数 = 70 covering 0 to 69.
    ''' </summary>
    Enum Config_2300
        上电模式 = 0
        模块地址 = 1
        语言选择 = 2
        口令设置 = 3
        ''' <summary>
        ''' RS485 settings for both ports take 4 to 9, three per port in the order baud rate,
        ''' parity, stop bits. Port 2's field is port 1's plus 3. Registers 2304 to 2309 are the
        ''' ones Config_Communication_2304 names as 0 to 5.
        ''' </summary>
        RS485_1波特率 = 4
        RS485_1校验位 = 5
        RS485_1停止位 = 6
        RS485_2波特率 = 7
        RS485_2校验位 = 8
        RS485_2停止位 = 9
        保留_10 = 10
        网络使能 = 11
        ''' <summary>
        ''' Network addresses store one value per byte. The MAC takes six values, 13 to 18. IPv4
        ''' address, subnet mask, gateway and DNS take four values each, starting at 19, 23, 27 and
        ''' 31, so group k starts at 19 + 4k. The gateway (k = 2) starts at 27, register 2327.
        ''' </summary>
        DHCP使能 = 12
        模块MAC地址1 = 13
        模块MAC地址2 = 14
        模块MAC地址3 = 15
        模块MAC地址4 = 16
        模块MAC地址5 = 17
        模块MAC地址6 = 18
        模块ip地址1 = 19
        模块ip地址2 = 20
        模块ip地址3 = 21
        模块ip地址4 = 22
        子网掩码1 = 23
        子网掩码2 = 24
        子网掩码3 = 25
        子网掩码4 = 26
        网关地址1 = 27
        网关地址2 = 28
        网关地址3 = 29
        网关地址4 = 30
        ''' <summary>
        ''' DNS is the last address group, 31 to 34. Values 35 to 39 are reserved, ahead of the two
        ''' fifteen-value description fields at 40 to 54 and 55 to 69.
        ''' </summary>
        DNS地址1 = 31
        DNS地址2 = 32
        DNS地址3 = 33
        DNS地址4 = 34
        保留_35 = 35
        保留_36 = 36
        保留_37 = 37
        保留_38 = 38
        保留_39 = 39
        自定义描述内容1_1 = 40
        自定义描述内容1_2 = 41
        自定义描述内容1_3 = 42
        自定义描述内容1_4 = 43
        自定义描述内容1_5 = 44
        自定义描述内容1_6 = 45
        自定义描述内容1_7 = 46
        自定义描述内容1_8 = 47
        自定义描述内容1_9 = 48
        自定义描述内容1_10 = 49
        自定义描述内容1_11 = 50
        自定义描述内容1_12 = 51
        自定义描述内容1_13 = 52
        自定义描述内容1_14 = 53
        自定义描述内容1_15 = 54
        自定义描述内容2_1 = 55
        自定义描述内容2_2 = 56
        自定义描述内容2_3 = 57
        自定义描述内容2_4 = 58
        自定义描述内容2_5 = 59
        自定义描述内容2_6 = 60
        自定义描述内容2_7 = 61
        自定义描述内容2_8 = 62
        自定义描述内容2_9 = 63
        自定义描述内容2_10 = 64
        自定义描述内容2_11 = 65
        自定义描述内容2_12 = 66
        自定义描述内容2_13 = 67
        自定义描述内容2_14 = 68
        自定义描述内容2_15 = 69
        总数 = 70
    End Enum

    ''' <summary>
    ''' Twelve sensors of fifty values each, laid out identically, with sensor n starting at 50(n −
    ''' 1). Within a block, 0 to 3 are type, curve, open-circuit action and unit. Values 4 to 23 are
    ''' four five-value alarms: upper 1, lower 1, upper 2, lower 2. Curve X points take 24 to 31, Y
    ''' points 32 to 39 (Y = X + 8), and descriptions 40 to 49. Sensor 7 upper alarm 1 set value is
    ''' 300 + 6 = 306, register 2806. Shared controls take 600 to 613.
    ''' </summary>
    Enum Config_2500
        传感器1类型 = 0
        传感器1曲线类型 = 1
        传感器1开路动作 = 2
        传感器1单位设置 = 3
        传感器1上限报警1使能设置 = 4
        传感器1上限报警1动作 = 5
        传感器1上限报警1设置值 = 6
        传感器1上限报警1返回值 = 7
        传感器1上限报警1延时值 = 8
        传感器1下限报警1使能设置 = 9
        传感器1下限报警1动作 = 10
        传感器1下限报警1设置值 = 11
        传感器1下限报警1返回值 = 12
        传感器1下限报警1延时值 = 13
        传感器1上限报警2使能设置 = 14
        传感器1上限报警2动作 = 15
        传感器1上限报警2设置值 = 16
        传感器1上限报警2返回值 = 17
        传感器1上限报警2延时值 = 18
        传感器1下限报警2使能设置 = 19
        传感器1下限报警2动作 = 20
        传感器1下限报警2设置值 = 21
        传感器1下限报警2返回值 = 22
        传感器1下限报警2延时值 = 23
        传感器1第1个点X电阻 = 24
        传感器1第2个点X电阻 = 25
        传感器1第3个点X电阻 = 26
        传感器1第4个点X电阻 = 27
        传感器1第5个点X电阻 = 28
        传感器1第6个点X电阻 = 29
        传感器1第7个点X电阻 = 30
        传感器1第8个点X电阻 = 31
        传感器1第1个点Y值 = 32
        传感器1第2个点Y值 = 33
        传感器1第3个点Y值 = 34
        传感器1第4个点Y值 = 35
        传感器1第5个点Y值 = 36
        传感器1第6个点Y值 = 37
        传感器1第7个点Y值 = 38
        传感器1第8个点Y值 = 39
        传感器1描述1 = 40
        传感器1描述2 = 41
        传感器1描述3 = 42
        传感器1描述4 = 43
        传感器1描述5 = 44
        传感器1描述6 = 45
        传感器1描述7 = 46
        传感器1描述8 = 47
        传感器1描述9 = 48
        传感器1描述10 = 49
        传感器2类型 = 50
        传感器2曲线类型 = 51
        传感器2开路动作 = 52
        传感器2单位设置 = 53
        传感器2上限报警1使能设置 = 54
        传感器2上限报警1动作 = 55
        传感器2上限报警1设置值 = 56
        传感器2上限报警1返回值 = 57
        传感器2上限报警1延时值 = 58
        传感器2下限报警1使能设置 = 59
        传感器2下限报警1动作 = 60
        传感器2下限报警1设置值 = 61
        传感器2下限报警1返回值 = 62
        传感器2下限报警1延时值 = 63
        传感器2上限报警2使能设置 = 64
        传感器2上限报警2动作 = 65
        传感器2上限报警2设置值 = 66
        传感器2上限报警2返回值 = 67
        传感器2上限报警2延时值 = 68
        传感器2下限报警2使能设置 = 69
        传感器2下限报警2动作 = 70
        传感器2下限报警2设置值 = 71
        传感器2下限报警2返回值 = 72
        传感器2下限报警2延时值 = 73
        传感器2第1个点X电阻 = 74
        传感器2第2个点X电阻 = 75
        传感器2第3个点X电阻 = 76
        传感器2第4个点X电阻 = 77
        传感器2第5个点X电阻 = 78
        传感器2第6个点X电阻 = 79
        传感器2第7个点X电阻 = 80
        传感器2第8个点X电阻 = 81
        传感器2第1个点Y值 = 82
        传感器2第2个点Y值 = 83
        传感器2第3个点Y值 = 84
        传感器2第4个点Y值 = 85
        传感器2第5个点Y值 = 86
        传感器2第6个点Y值 = 87
        传感器2第7个点Y值 = 88
        传感器2第8个点Y值 = 89
        传感器2描述1 = 90
        传感器2描述2 = 91
        传感器2描述3 = 92
        传感器2描述4 = 93
        传感器2描述5 = 94
        传感器2描述6 = 95
        传感器2描述7 = 96
        传感器2描述8 = 97
        传感器2描述9 = 98
        传感器2描述10 = 99
        传感器3类型 = 100
        传感器3曲线类型 = 101
        传感器3开路动作 = 102
        传感器3单位设置 = 103
        传感器3上限报警1使能设置 = 104
        传感器3上限报警1动作 = 105
        传感器3上限报警1设置值 = 106
        传感器3上限报警1返回值 = 107
        传感器3上限报警1延时值 = 108
        传感器3下限报警1使能设置 = 109
        传感器3下限报警1动作 = 110
        传感器3下限报警1设置值 = 111
        传感器3下限报警1返回值 = 112
        传感器3下限报警1延时值 = 113
        传感器3上限报警2使能设置 = 114
        传感器3上限报警2动作 = 115
        传感器3上限报警2设置值 = 116
        传感器3上限报警2返回值 = 117
        传感器3上限报警2延时值 = 118
        传感器3下限报警2使能设置 = 119
        传感器3下限报警2动作 = 120
        传感器3下限报警2设置值 = 121
        传感器3下限报警2返回值 = 122
        传感器3下限报警2延时值 = 123
        传感器3第1个点X电阻 = 124
        传感器3第2个点X电阻 = 125
        传感器3第3个点X电阻 = 126
        传感器3第4个点X电阻 = 127
        传感器3第5个点X电阻 = 128
        传感器3第6个点X电阻 = 129
        传感器3第7个点X电阻 = 130
        传感器3第8个点X电阻 = 131
        传感器3第1个点Y值 = 132
        传感器3第2个点Y值 = 133
        传感器3第3个点Y值 = 134
        传感器3第4个点Y值 = 135
        传感器3第5个点Y值 = 136
        传感器3第6个点Y值 = 137
        传感器3第7个点Y值 = 138
        传感器3第8个点Y值 = 139
        传感器3描述1 = 140
        传感器3描述2 = 141
        传感器3描述3 = 142
        传感器3描述4 = 143
        传感器3描述5 = 144
        传感器3描述6 = 145
        传感器3描述7 = 146
        传感器3描述8 = 147
        传感器3描述9 = 148
        传感器3描述10 = 149
        传感器4类型 = 150
        传感器4曲线类型 = 151
        传感器4开路动作 = 152
        传感器4单位设置 = 153
        传感器4上限报警1使能设置 = 154
        传感器4上限报警1动作 = 155
        传感器4上限报警1设置值 = 156
        传感器4上限报警1返回值 = 157
        传感器4上限报警1延时值 = 158
        传感器4下限报警1使能设置 = 159
        传感器4下限报警1动作 = 160
        传感器4下限报警1设置值 = 161
        传感器4下限报警1返回值 = 162
        传感器4下限报警1延时值 = 163
        传感器4上限报警2使能设置 = 164
        传感器4上限报警2动作 = 165
        传感器4上限报警2设置值 = 166
        传感器4上限报警2返回值 = 167
        传感器4上限报警2延时值 = 168
        传感器4下限报警2使能设置 = 169
        传感器4下限报警2动作 = 170
        传感器4下限报警2设置值 = 171
        传感器4下限报警2返回值 = 172
        传感器4下限报警2延时值 = 173
        传感器4第1个点X电阻 = 174
        传感器4第2个点X电阻 = 175
        传感器4第3个点X电阻 = 176
        传感器4第4个点X电阻 = 177
        传感器4第5个点X电阻 = 178
        传感器4第6个点X电阻 = 179
        传感器4第7个点X电阻 = 180
        传感器4第8个点X电阻 = 181
        传感器4第1个点Y值 = 182
        传感器4第2个点Y值 = 183
        传感器4第3个点Y值 = 184
        传感器4第4个点Y值 = 185
        传感器4第5个点Y值 = 186
        传感器4第6个点Y值 = 187
        传感器4第7个点Y值 = 188
        传感器4第8个点Y值 = 189
        传感器4描述1 = 190
        传感器4描述2 = 191
        传感器4描述3 = 192
        传感器4描述4 = 193
        传感器4描述5 = 194
        传感器4描述6 = 195
        传感器4描述7 = 196
        传感器4描述8 = 197
        传感器4描述9 = 198
        传感器4描述10 = 199
        传感器5类型 = 200
        传感器5曲线类型 = 201
        传感器5开路动作 = 202
        传感器5单位设置 = 203
        传感器5上限报警1使能设置 = 204
        传感器5上限报警1动作 = 205
        传感器5上限报警1设置值 = 206
        传感器5上限报警1返回值 = 207
        传感器5上限报警1延时值 = 208
        传感器5下限报警1使能设置 = 209
        传感器5下限报警1动作 = 210
        传感器5下限报警1设置值 = 211
        传感器5下限报警1返回值 = 212
        传感器5下限报警1延时值 = 213
        传感器5上限报警2使能设置 = 214
        传感器5上限报警2动作 = 215
        传感器5上限报警2设置值 = 216
        传感器5上限报警2返回值 = 217
        传感器5上限报警2延时值 = 218
        传感器5下限报警2使能设置 = 219
        传感器5下限报警2动作 = 220
        传感器5下限报警2设置值 = 221
        传感器5下限报警2返回值 = 222
        传感器5下限报警2延时值 = 223
        传感器5第1个点X电阻 = 224
        传感器5第2个点X电阻 = 225
        传感器5第3个点X电阻 = 226
        传感器5第4个点X电阻 = 227
        传感器5第5个点X电阻 = 228
        传感器5第6个点X电阻 = 229
        传感器5第7个点X电阻 = 230
        传感器5第8个点X电阻 = 231
        传感器5第1个点Y值 = 232
        传感器5第2个点Y值 = 233
        传感器5第3个点Y值 = 234
        传感器5第4个点Y值 = 235
        传感器5第5个点Y值 = 236
        传感器5第6个点Y值 = 237
        传感器5第7个点Y值 = 238
        传感器5第8个点Y值 = 239
        传感器5描述1 = 240
        传感器5描述2 = 241
        传感器5描述3 = 242
        传感器5描述4 = 243
        传感器5描述5 = 244
        传感器5描述6 = 245
        传感器5描述7 = 246
        传感器5描述8 = 247
        传感器5描述9 = 248
        传感器5描述10 = 249
        传感器6类型 = 250
        传感器6曲线类型 = 251
        传感器6开路动作 = 252
        传感器6单位设置 = 253
        传感器6上限报警1使能设置 = 254
        传感器6上限报警1动作 = 255
        传感器6上限报警1设置值 = 256
        传感器6上限报警1返回值 = 257
        传感器6上限报警1延时值 = 258
        传感器6下限报警1使能设置 = 259
        传感器6下限报警1动作 = 260
        传感器6下限报警1设置值 = 261
        传感器6下限报警1返回值 = 262
        传感器6下限报警1延时值 = 263
        传感器6上限报警2使能设置 = 264
        传感器6上限报警2动作 = 265
        传感器6上限报警2设置值 = 266
        传感器6上限报警2返回值 = 267
        传感器6上限报警2延时值 = 268
        传感器6下限报警2使能设置 = 269
        传感器6下限报警2动作 = 270
        传感器6下限报警2设置值 = 271
        传感器6下限报警2返回值 = 272
        传感器6下限报警2延时值 = 273
        传感器6第1个点X电阻 = 274
        传感器6第2个点X电阻 = 275
        传感器6第3个点X电阻 = 276
        传感器6第4个点X电阻 = 277
        传感器6第5个点X电阻 = 278
        传感器6第6个点X电阻 = 279
        传感器6第7个点X电阻 = 280
        传感器6第8个点X电阻 = 281
        传感器6第1个点Y值 = 282
        传感器6第2个点Y值 = 283
        传感器6第3个点Y值 = 284
        传感器6第4个点Y值 = 285
        传感器6第5个点Y值 = 286
        传感器6第6个点Y值 = 287
        传感器6第7个点Y值 = 288
        传感器6第8个点Y值 = 289
        传感器6描述1 = 290
        传感器6描述2 = 291
        传感器6描述3 = 292
        传感器6描述4 = 293
        传感器6描述5 = 294
        传感器6描述6 = 295
        传感器6描述7 = 296
        传感器6描述8 = 297
        传感器6描述9 = 298
        传感器6描述10 = 299
        传感器7类型 = 300
        传感器7曲线类型 = 301
        传感器7开路动作 = 302
        传感器7单位设置 = 303
        传感器7上限报警1使能设置 = 304
        传感器7上限报警1动作 = 305
        传感器7上限报警1设置值 = 306
        传感器7上限报警1返回值 = 307
        传感器7上限报警1延时值 = 308
        传感器7下限报警1使能设置 = 309
        传感器7下限报警1动作 = 310
        传感器7下限报警1设置值 = 311
        传感器7下限报警1返回值 = 312
        传感器7下限报警1延时值 = 313
        传感器7上限报警2使能设置 = 314
        传感器7上限报警2动作 = 315
        传感器7上限报警2设置值 = 316
        传感器7上限报警2返回值 = 317
        传感器7上限报警2延时值 = 318
        传感器7下限报警2使能设置 = 319
        传感器7下限报警2动作 = 320
        传感器7下限报警2设置值 = 321
        传感器7下限报警2返回值 = 322
        传感器7下限报警2延时值 = 323
        传感器7第1个点X电阻 = 324
        传感器7第2个点X电阻 = 325
        传感器7第3个点X电阻 = 326
        传感器7第4个点X电阻 = 327
        传感器7第5个点X电阻 = 328
        传感器7第6个点X电阻 = 329
        传感器7第7个点X电阻 = 330
        传感器7第8个点X电阻 = 331
        传感器7第1个点Y值 = 332
        传感器7第2个点Y值 = 333
        传感器7第3个点Y值 = 334
        传感器7第4个点Y值 = 335
        传感器7第5个点Y值 = 336
        传感器7第6个点Y值 = 337
        传感器7第7个点Y值 = 338
        传感器7第8个点Y值 = 339
        传感器7描述1 = 340
        传感器7描述2 = 341
        传感器7描述3 = 342
        传感器7描述4 = 343
        传感器7描述5 = 344
        传感器7描述6 = 345
        传感器7描述7 = 346
        传感器7描述8 = 347
        传感器7描述9 = 348
        传感器7描述10 = 349
        传感器8类型 = 350
        传感器8曲线类型 = 351
        传感器8开路动作 = 352
        传感器8单位设置 = 353
        传感器8上限报警1使能设置 = 354
        传感器8上限报警1动作 = 355
        传感器8上限报警1设置值 = 356
        传感器8上限报警1返回值 = 357
        传感器8上限报警1延时值 = 358
        传感器8下限报警1使能设置 = 359
        传感器8下限报警1动作 = 360
        传感器8下限报警1设置值 = 361
        传感器8下限报警1返回值 = 362
        传感器8下限报警1延时值 = 363
        传感器8上限报警2使能设置 = 364
        传感器8上限报警2动作 = 365
        传感器8上限报警2设置值 = 366
        传感器8上限报警2返回值 = 367
        传感器8上限报警2延时值 = 368
        传感器8下限报警2使能设置 = 369
        传感器8下限报警2动作 = 370
        传感器8下限报警2设置值 = 371
        传感器8下限报警2返回值 = 372
        传感器8下限报警2延时值 = 373
        传感器8第1个点X电阻 = 374
        传感器8第2个点X电阻 = 375
        传感器8第3个点X电阻 = 376
        传感器8第4个点X电阻 = 377
        传感器8第5个点X电阻 = 378
        传感器8第6个点X电阻 = 379
        传感器8第7个点X电阻 = 380
        传感器8第8个点X电阻 = 381
        传感器8第1个点Y值 = 382
        传感器8第2个点Y值 = 383
        传感器8第3个点Y值 = 384
        传感器8第4个点Y值 = 385
        传感器8第5个点Y值 = 386
        传感器8第6个点Y值 = 387
        传感器8第7个点Y值 = 388
        传感器8第8个点Y值 = 389
        传感器8描述1 = 390
        传感器8描述2 = 391
        传感器8描述3 = 392
        传感器8描述4 = 393
        传感器8描述5 = 394
        传感器8描述6 = 395
        传感器8描述7 = 396
        传感器8描述8 = 397
        传感器8描述9 = 398
        传感器8描述10 = 399
        传感器9类型 = 400
        传感器9曲线类型 = 401
        传感器9开路动作 = 402
        传感器9单位设置 = 403
        传感器9上限报警1使能设置 = 404
        传感器9上限报警1动作 = 405
        传感器9上限报警1设置值 = 406
        传感器9上限报警1返回值 = 407
        传感器9上限报警1延时值 = 408
        传感器9下限报警1使能设置 = 409
        传感器9下限报警1动作 = 410
        传感器9下限报警1设置值 = 411
        传感器9下限报警1返回值 = 412
        传感器9下限报警1延时值 = 413
        传感器9上限报警2使能设置 = 414
        传感器9上限报警2动作 = 415
        传感器9上限报警2设置值 = 416
        传感器9上限报警2返回值 = 417
        传感器9上限报警2延时值 = 418
        传感器9下限报警2使能设置 = 419
        传感器9下限报警2动作 = 420
        传感器9下限报警2设置值 = 421
        传感器9下限报警2返回值 = 422
        传感器9下限报警2延时值 = 423
        传感器9第1个点X电阻 = 424
        传感器9第2个点X电阻 = 425
        传感器9第3个点X电阻 = 426
        传感器9第4个点X电阻 = 427
        传感器9第5个点X电阻 = 428
        传感器9第6个点X电阻 = 429
        传感器9第7个点X电阻 = 430
        传感器9第8个点X电阻 = 431
        传感器9第1个点Y值 = 432
        传感器9第2个点Y值 = 433
        传感器9第3个点Y值 = 434
        传感器9第4个点Y值 = 435
        传感器9第5个点Y值 = 436
        传感器9第6个点Y值 = 437
        传感器9第7个点Y值 = 438
        传感器9第8个点Y值 = 439
        传感器9描述1 = 440
        传感器9描述2 = 441
        传感器9描述3 = 442
        传感器9描述4 = 443
        传感器9描述5 = 444
        传感器9描述6 = 445
        传感器9描述7 = 446
        传感器9描述8 = 447
        传感器9描述9 = 448
        传感器9描述10 = 449
        传感器10类型 = 450
        传感器10曲线类型 = 451
        传感器10开路动作 = 452
        传感器10单位设置 = 453
        传感器10上限报警1使能设置 = 454
        传感器10上限报警1动作 = 455
        传感器10上限报警1设置值 = 456
        传感器10上限报警1返回值 = 457
        传感器10上限报警1延时值 = 458
        传感器10下限报警1使能设置 = 459
        传感器10下限报警1动作 = 460
        传感器10下限报警1设置值 = 461
        传感器10下限报警1返回值 = 462
        传感器10下限报警1延时值 = 463
        传感器10上限报警2使能设置 = 464
        传感器10上限报警2动作 = 465
        传感器10上限报警2设置值 = 466
        传感器10上限报警2返回值 = 467
        传感器10上限报警2延时值 = 468
        传感器10下限报警2使能设置 = 469
        传感器10下限报警2动作 = 470
        传感器10下限报警2设置值 = 471
        传感器10下限报警2返回值 = 472
        传感器10下限报警2延时值 = 473
        传感器10第1个点X电阻 = 474
        传感器10第2个点X电阻 = 475
        传感器10第3个点X电阻 = 476
        传感器10第4个点X电阻 = 477
        传感器10第5个点X电阻 = 478
        传感器10第6个点X电阻 = 479
        传感器10第7个点X电阻 = 480
        传感器10第8个点X电阻 = 481
        传感器10第1个点Y值 = 482
        传感器10第2个点Y值 = 483
        传感器10第3个点Y值 = 484
        传感器10第4个点Y值 = 485
        传感器10第5个点Y值 = 486
        传感器10第6个点Y值 = 487
        传感器10第7个点Y值 = 488
        传感器10第8个点Y值 = 489
        传感器10描述1 = 490
        传感器10描述2 = 491
        传感器10描述3 = 492
        传感器10描述4 = 493
        传感器10描述5 = 494
        传感器10描述6 = 495
        传感器10描述7 = 496
        传感器10描述8 = 497
        传感器10描述9 = 498
        传感器10描述10 = 499
        传感器11类型 = 500
        传感器11曲线类型 = 501
        传感器11开路动作 = 502
        传感器11单位设置 = 503
        传感器11上限报警1使能设置 = 504
        传感器11上限报警1动作 = 505
        传感器11上限报警1设置值 = 506
        传感器11上限报警1返回值 = 507
        传感器11上限报警1延时值 = 508
        传感器11下限报警1使能设置 = 509
        传感器11下限报警1动作 = 510
        传感器11下限报警1设置值 = 511
        传感器11下限报警1返回值 = 512
        传感器11下限报警1延时值 = 513
        传感器11上限报警2使能设置 = 514
        传感器11上限报警2动作 = 515
        传感器11上限报警2设置值 = 516
        传感器11上限报警2返回值 = 517
        传感器11上限报警2延时值 = 518
        传感器11下限报警2使能设置 = 519
        传感器11下限报警2动作 = 520
        传感器11下限报警2设置值 = 521
        传感器11下限报警2返回值 = 522
        传感器11下限报警2延时值 = 523
        传感器11第1个点X电阻 = 524
        传感器11第2个点X电阻 = 525
        传感器11第3个点X电阻 = 526
        传感器11第4个点X电阻 = 527
        传感器11第5个点X电阻 = 528
        传感器11第6个点X电阻 = 529
        传感器11第7个点X电阻 = 530
        传感器11第8个点X电阻 = 531
        传感器11第1个点Y值 = 532
        传感器11第2个点Y值 = 533
        传感器11第3个点Y值 = 534
        传感器11第4个点Y值 = 535
        传感器11第5个点Y值 = 536
        传感器11第6个点Y值 = 537
        传感器11第7个点Y值 = 538
        传感器11第8个点Y值 = 539
        传感器11描述1 = 540
        传感器11描述2 = 541
        传感器11描述3 = 542
        传感器11描述4 = 543
        传感器11描述5 = 544
        传感器11描述6 = 545
        传感器11描述7 = 546
        传感器11描述8 = 547
        传感器11描述9 = 548
        传感器11描述10 = 549
        传感器12类型 = 550
        传感器12曲线类型 = 551
        传感器12开路动作 = 552
        传感器12单位设置 = 553
        传感器12上限报警1使能设置 = 554
        传感器12上限报警1动作 = 555
        传感器12上限报警1设置值 = 556
        传感器12上限报警1返回值 = 557
        传感器12上限报警1延时值 = 558
        传感器12下限报警1使能设置 = 559
        传感器12下限报警1动作 = 560
        传感器12下限报警1设置值 = 561
        传感器12下限报警1返回值 = 562
        传感器12下限报警1延时值 = 563
        传感器12上限报警2使能设置 = 564
        传感器12上限报警2动作 = 565
        传感器12上限报警2设置值 = 566
        传感器12上限报警2返回值 = 567
        传感器12上限报警2延时值 = 568
        传感器12下限报警2使能设置 = 569
        传感器12下限报警2动作 = 570
        传感器12下限报警2设置值 = 571
        传感器12下限报警2返回值 = 572
        传感器12下限报警2延时值 = 573
        传感器12第1个点X电阻 = 574
        传感器12第2个点X电阻 = 575
        传感器12第3个点X电阻 = 576
        传感器12第4个点X电阻 = 577
        传感器12第5个点X电阻 = 578
        传感器12第6个点X电阻 = 579
        传感器12第7个点X电阻 = 580
        传感器12第8个点X电阻 = 581
        传感器12第1个点Y值 = 582
        传感器12第2个点Y值 = 583
        传感器12第3个点Y值 = 584
        传感器12第4个点Y值 = 585
        传感器12第5个点Y值 = 586
        传感器12第6个点Y值 = 587
        传感器12第7个点Y值 = 588
        传感器12第8个点Y值 = 589
        传感器12描述1 = 590
        传感器12描述2 = 591
        传感器12描述3 = 592
        传感器12描述4 = 593
        传感器12描述5 = 594
        传感器12描述6 = 595
        传感器12描述7 = 596
        传感器12描述8 = 597
        传感器12描述9 = 598
        传感器12描述10 = 599
        加热控制使能 = 600
        加热控制设置值 = 601
        加热控制返回值 = 602
        加热控制延时值 = 603
        冷却控制使能 = 604
        冷却控制设置值 = 605
        冷却控制返回值 = 606
        冷却控制延时值 = 607
        燃油泵控制使能 = 608
        燃油泵控制设置值 = 609
        燃油泵控制返回值 = 610
        燃油泵控制延时值 = 611
        发动机水温传感器关联 = 612
        发动机油压传感器关联 = 613
        保留614 = 614
        保留615 = 615
        保留616 = 616
        保留617 = 617
        保留618 = 618
        保留619 = 619
        保留620 = 620
        保留621 = 621
        保留622 = 622
        保留623 = 623
        保留624 = 624
        保留625 = 625
        保留626 = 626
        保留627 = 627
        保留628 = 628
        保留629 = 629
        保留630 = 630
        保留631 = 631
        保留632 = 632
        保留633 = 633
        保留634 = 634
        保留635 = 635
        保留636 = 636
        保留637 = 637
        保留638 = 638
        保留639 = 639
        保留640 = 640
        保留641 = 641
        保留642 = 642
        保留643 = 643
        保留644 = 644
        保留645 = 645
        保留646 = 646
        保留647 = 647
        保留648 = 648
        保留649 = 649
        保留650 = 650
        保留651 = 651
        保留652 = 652
        保留653 = 653
        保留654 = 654
        保留655 = 655
        保留656 = 656
        保留657 = 657
        保留658 = 658
        保留659 = 659
        保留660 = 660
        保留661 = 661
        保留662 = 662
        保留663 = 663
        保留664 = 664
        保留665 = 665
        保留666 = 666
        保留667 = 667
        保留668 = 668
        保留669 = 669
        保留670 = 670
        保留671 = 671
        保留672 = 672
        保留673 = 673
        保留674 = 674
        保留675 = 675
        保留676 = 676
        保留677 = 677
        保留678 = 678
        保留679 = 679
        保留680 = 680
        保留681 = 681
        保留682 = 682
        保留683 = 683
        保留684 = 684
        保留685 = 685
        保留686 = 686
        保留687 = 687
        保留688 = 688
        保留689 = 689
        保留690 = 690
        保留691 = 691
        保留692 = 692
        保留693 = 693
        保留694 = 694
        保留695 = 695
        保留696 = 696
        保留697 = 697
        保留698 = 698
        保留699 = 699
        总数 = 700
    End Enum

    ''' <summary>
    ''' Twelve input blocks of fifteen values, with input n starting at 15(n − 1). Each block has
    ''' five settings (设置, 有效类型, 有效范围, 有效动作, 输入延时) followed by ten display-string values. Input 9
    ''' starts at 120, register 3620, and its last string value is 134. 总数 = 180 = 12 × 15.
    ''' </summary>
    Enum Config_3500
        输入口1设置 = 0
        输入口1有效类型 = 1
        输入口1有效范围 = 2
        输入口1有效动作 = 3
        输入口1输入延时 = 4
        输入口1显示字符串1 = 5
        输入口1显示字符串2 = 6
        输入口1显示字符串3 = 7
        输入口1显示字符串4 = 8
        输入口1显示字符串5 = 9
        输入口1显示字符串6 = 10
        输入口1显示字符串7 = 11
        输入口1显示字符串8 = 12
        输入口1显示字符串9 = 13
        输入口1显示字符串10 = 14
        输入口2设置 = 15
        输入口2有效类型 = 16
        输入口2有效范围 = 17
        输入口2有效动作 = 18
        输入口2输入延时 = 19
        输入口2显示字符串1 = 20
        输入口2显示字符串2 = 21
        输入口2显示字符串3 = 22
        输入口2显示字符串4 = 23
        输入口2显示字符串5 = 24
        输入口2显示字符串6 = 25
        输入口2显示字符串7 = 26
        输入口2显示字符串8 = 27
        输入口2显示字符串9 = 28
        输入口2显示字符串10 = 29
        输入口3设置 = 30
        输入口3有效类型 = 31
        输入口3有效范围 = 32
        输入口3有效动作 = 33
        输入口3输入延时 = 34
        输入口3显示字符串1 = 35
        输入口3显示字符串2 = 36
        输入口3显示字符串3 = 37
        输入口3显示字符串4 = 38
        输入口3显示字符串5 = 39
        输入口3显示字符串6 = 40
        输入口3显示字符串7 = 41
        输入口3显示字符串8 = 42
        输入口3显示字符串9 = 43
        输入口3显示字符串10 = 44
        输入口4设置 = 45
        输入口4有效类型 = 46
        输入口4有效范围 = 47
        输入口4有效动作 = 48
        输入口4输入延时 = 49
        输入口4显示字符串1 = 50
        输入口4显示字符串2 = 51
        输入口4显示字符串3 = 52
        输入口4显示字符串4 = 53
        输入口4显示字符串5 = 54
        输入口4显示字符串6 = 55
        输入口4显示字符串7 = 56
        输入口4显示字符串8 = 57
        输入口4显示字符串9 = 58
        输入口4显示字符串10 = 59
        输入口5设置 = 60
        输入口5有效类型 = 61
        输入口5有效范围 = 62
        输入口5有效动作 = 63
        输入口5输入延时 = 64
        输入口5显示字符串1 = 65
        输入口5显示字符串2 = 66
        输入口5显示字符串3 = 67
        输入口5显示字符串4 = 68
        输入口5显示字符串5 = 69
        输入口5显示字符串6 = 70
        输入口5显示字符串7 = 71
        输入口5显示字符串8 = 72
        输入口5显示字符串9 = 73
        输入口5显示字符串10 = 74
        输入口6设置 = 75
        输入口6有效类型 = 76
        输入口6有效范围 = 77
        输入口6有效动作 = 78
        输入口6输入延时 = 79
        输入口6显示字符串1 = 80
        输入口6显示字符串2 = 81
        输入口6显示字符串3 = 82
        输入口6显示字符串4 = 83
        输入口6显示字符串5 = 84
        输入口6显示字符串6 = 85
        输入口6显示字符串7 = 86
        输入口6显示字符串8 = 87
        输入口6显示字符串9 = 88
        输入口6显示字符串10 = 89
        输入口7设置 = 90
        输入口7有效类型 = 91
        输入口7有效范围 = 92
        输入口7有效动作 = 93
        输入口7输入延时 = 94
        输入口7显示字符串1 = 95
        输入口7显示字符串2 = 96
        输入口7显示字符串3 = 97
        输入口7显示字符串4 = 98
        输入口7显示字符串5 = 99
        输入口7显示字符串6 = 100
        输入口7显示字符串7 = 101
        输入口7显示字符串8 = 102
        输入口7显示字符串9 = 103
        输入口7显示字符串10 = 104
        输入口8设置 = 105
        输入口8有效类型 = 106
        输入口8有效范围 = 107
        输入口8有效动作 = 108
        输入口8输入延时 = 109
        输入口8显示字符串1 = 110
        输入口8显示字符串2 = 111
        输入口8显示字符串3 = 112
        输入口8显示字符串4 = 113
        输入口8显示字符串5 = 114
        输入口8显示字符串6 = 115
        输入口8显示字符串7 = 116
        输入口8显示字符串8 = 117
        输入口8显示字符串9 = 118
        输入口8显示字符串10 = 119
        输入口9设置 = 120
        输入口9有效类型 = 121
        输入口9有效范围 = 122
        输入口9有效动作 = 123
        输入口9输入延时 = 124
        输入口9显示字符串1 = 125
        输入口9显示字符串2 = 126
        输入口9显示字符串3 = 127
        输入口9显示字符串4 = 128
        输入口9显示字符串5 = 129
        输入口9显示字符串6 = 130
        输入口9显示字符串7 = 131
        输入口9显示字符串8 = 132
        输入口9显示字符串9 = 133
        输入口9显示字符串10 = 134
        输入口10设置 = 135
        输入口10有效类型 = 136
        输入口10有效范围 = 137
        输入口10有效动作 = 138
        输入口10输入延时 = 139
        输入口10显示字符串1 = 140
        输入口10显示字符串2 = 141
        输入口10显示字符串3 = 142
        输入口10显示字符串4 = 143
        输入口10显示字符串5 = 144
        输入口10显示字符串6 = 145
        输入口10显示字符串7 = 146
        输入口10显示字符串8 = 147
        输入口10显示字符串9 = 148
        输入口10显示字符串10 = 149
        输入口11设置 = 150
        输入口11有效类型 = 151
        输入口11有效范围 = 152
        输入口11有效动作 = 153
        输入口11输入延时 = 154
        输入口11显示字符串1 = 155
        输入口11显示字符串2 = 156
        输入口11显示字符串3 = 157
        输入口11显示字符串4 = 158
        输入口11显示字符串5 = 159
        输入口11显示字符串6 = 160
        输入口11显示字符串7 = 161
        输入口11显示字符串8 = 162
        输入口11显示字符串9 = 163
        输入口11显示字符串10 = 164
        输入口12设置 = 165
        输入口12有效类型 = 166
        输入口12有效范围 = 167
        输入口12有效动作 = 168
        输入口12输入延时 = 169
        输入口12显示字符串1 = 170
        输入口12显示字符串2 = 171
        输入口12显示字符串3 = 172
        输入口12显示字符串4 = 173
        输入口12显示字符串5 = 174
        输入口12显示字符串6 = 175
        输入口12显示字符串7 = 176
        输入口12显示字符串8 = 177
        输入口12显示字符串9 = 178
        输入口12显示字符串10 = 179
        总数 = 180
    End Enum

    ''' <summary>
    ''' Three regions of different sizes. Ten outputs take two values each at 0 to 19, with output n
    ''' at 2(n − 1), type first. Six time slots take five each at 20 to 49, with slot n at 20 + 5(n
    ''' − 1). Six combinations take six each at 50 to 85, with combination n at 50 + 6(n − 1).
    ''' Output 10's 设置 is 19, time slot 4 starts at 35 and combination 3 at 62. 总数 = 86, with no
    ''' reserved tail.
    ''' </summary>
    Enum Config_3800
        输出口1有效类型 = 0
        输出口1设置 = 1
        输出口2有效类型 = 2
        输出口2设置 = 3
        输出口3有效类型 = 4
        输出口3设置 = 5
        输出口4有效类型 = 6
        输出口4设置 = 7
        输出口5有效类型 = 8
        输出口5设置 = 9
        输出口6有效类型 = 10
        输出口6设置 = 11
        输出口7有效类型 = 12
        输出口7设置 = 13
        输出口8有效类型 = 14
        输出口8设置 = 15
        输出口9有效类型 = 16
        输出口9设置 = 17
        输出口10有效类型 = 18
        输出口10设置 = 19
        自定义时间段1有效时间段 = 20
        自定义时间段1延时输出时间 = 21
        自定义时间段1输出时间 = 22
        自定义时间段1与输出有效类型 = 23
        自定义时间段1与输出内容 = 24
        自定义时间段2有效时间段 = 25
        自定义时间段2延时输出时间 = 26
        自定义时间段2输出时间 = 27
        自定义时间段2与输出有效类型 = 28
        自定义时间段2与输出内容 = 29
        自定义时间段3有效时间段 = 30
        自定义时间段3延时输出时间 = 31
        自定义时间段3输出时间 = 32
        自定义时间段3与输出有效类型 = 33
        自定义时间段3与输出内容 = 34
        自定义时间段4有效时间段 = 35
        自定义时间段4延时输出时间 = 36
        自定义时间段4输出时间 = 37
        自定义时间段4与输出有效类型 = 38
        自定义时间段4与输出内容 = 39
        自定义时间段5有效时间段 = 40
        自定义时间段5延时输出时间 = 41
        自定义时间段5输出时间 = 42
        自定义时间段5与输出有效类型 = 43
        自定义时间段5与输出内容 = 44
        自定义时间段6有效时间段 = 45
        自定义时间段6延时输出时间 = 46
        自定义时间段6输出时间 = 47
        自定义时间段6与输出有效类型 = 48
        自定义时间段6与输出内容 = 49
        自定义组合1或输出1有效类型 = 50
        自定义组合1或输出1内容 = 51
        自定义组合1或输出2有效类型 = 52
        自定义组合1或输出2内容 = 53
        自定义组合1与输出有效类型 = 54
        自定义组合1与输出内容 = 55
        自定义组合2或输出1有效类型 = 56
        自定义组合2或输出1内容 = 57
        自定义组合2或输出2有效类型 = 58
        自定义组合2或输出2内容 = 59
        自定义组合2与输出有效类型 = 60
        自定义组合2与输出内容 = 61
        自定义组合3或输出1有效类型 = 62
        自定义组合3或输出1内容 = 63
        自定义组合3或输出2有效类型 = 64
        自定义组合3或输出2内容 = 65
        自定义组合3与输出有效类型 = 66
        自定义组合3与输出内容 = 67
        自定义组合4或输出1有效类型 = 68
        自定义组合4或输出1内容 = 69
        自定义组合4或输出2有效类型 = 70
        自定义组合4或输出2内容 = 71
        自定义组合4与输出有效类型 = 72
        自定义组合4与输出内容 = 73
        自定义组合5或输出1有效类型 = 74
        自定义组合5或输出1内容 = 75
        自定义组合5或输出2有效类型 = 76
        自定义组合5或输出2内容 = 77
        自定义组合5与输出有效类型 = 78
        自定义组合5与输出内容 = 79
        自定义组合6或输出1有效类型 = 80
        自定义组合6或输出1内容 = 81
        自定义组合6或输出2有效类型 = 82
        自定义组合6或输出2内容 = 83
        自定义组合6与输出有效类型 = 84
        自定义组合6与输出内容 = 85
        总数 = 86
    End Enum

    ''' <summary>
    ''' Governor settings, 25 values at 4000 to 4024. Named entries stop at 16, and 17 to 24 are
    ''' reserved.
    ''' </summary>
    Enum Config_4000
        调速稳定对象 = 0
        调速接口类型 = 1
        ''' <summary>
        ''' GOV output centre and range are 2 and 3, registers 4002 and 4003. Gain and stability
        ''' follow at 5 and 6, after the inversion setting at 4.
        ''' </summary>
        GOV电压输出中心 = 2
        GOV电压输出范围 = 3
        调速输出反选择 = 4
        GOV增益 = 5
        GOV稳定度 = 6
        保留7 = 7
        油门大步进 = 8
        油门小步进 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        调速继电器不工作区 = 13
        调速继电器增益 = 14
        调速继电器稳定度 = 15
        调速继电器响应 = 16
        保留17 = 17
        保留18 = 18
        保留19 = 19
        保留20 = 20
        保留21 = 21
        保留22 = 22
        保留23 = 23
        保留24 = 24
        总数 = 25
    End Enum

    ''' <summary>
    ''' Values 6 to 25 repeat Config_2100's speed-alarm layout at the same offsets; 超速报警1使能 is 6 in
    ''' both. An offset from one enum therefore selects the matching field in the other once the
    ''' base changes from 2100 to 4100. Cooling and heating controls take four values each, at 26 to
    ''' 29 and 30 to 33.
    ''' </summary>
    Enum Config_4100
        变速箱类型 = 0
        变速箱转速使能 = 1
        变速箱转速齿数 = 2
        变速箱标定转速 = 3
        速度信号丢失延时 = 4
        速度信号丢失动作 = 5
        超速报警1使能 = 6
        超速报警1动作 = 7
        超速报警1设置值 = 8
        超速报警1返回值 = 9
        超速报警1延时值 = 10
        欠速报警1使能 = 11
        欠速报警1动作 = 12
        欠速报警1设置值 = 13
        欠速报警1返回值 = 14
        欠速报警1延时值 = 15
        超速报警2使能 = 16
        超速报警2动作 = 17
        超速报警2设置值 = 18
        超速报警2返回值 = 19
        超速报警2延时值 = 20
        欠速报警2使能 = 21
        欠速报警2动作 = 22
        欠速报警2设置值 = 23
        欠速报警2返回值 = 24
        欠速报警2延时值 = 25
        变速箱冷却控制使能 = 26
        变速箱冷却控制设置值 = 27
        变速箱冷却控制返回值 = 28
        变速箱冷却控制延时值 = 29
        变速箱加热控制使能 = 30
        变速箱加热控制设置值 = 31
        变速箱加热控制返回值 = 32
        变速箱加热控制延时值 = 33
        ''' <summary>
        ''' VB identifiers cannot begin with a digit, hence the leading underscore. Speed ratios for
        ''' gears 1 to 8 sit at 33 + n, so _5挡速比 is 38, register 4138.
        ''' </summary>
        _1挡速比 = 34
        _2挡速比 = 35
        _3挡速比 = 36
        _4挡速比 = 37
        _5挡速比 = 38
        _6挡速比 = 39
        _7挡速比 = 40
        _8挡速比 = 41
        保留43 = 42
        保留44 = 43
        挡位换算误差 = 44
        ''' <summary>
        ''' Output settings start with N at 45, then gear n at 45 + n, so _8挡输出设置 is 53.
        ''' </summary>
        N挡输出设置 = 45
        _1挡输出设置 = 46
        _2挡输出设置 = 47
        _3挡输出设置 = 48
        _4挡输出设置 = 49
        _5挡输出设置 = 50
        _6挡输出设置 = 51
        _7挡输出设置 = 52
        _8挡输出设置 = 53
        保留54 = 54
        保留55 = 55
        ''' <summary>
        ''' Gear protection uses five values per gear for gears 1 to 10, two more gears than the
        ''' speed ratios cover. Gear n starts at 56 + 5(n − 1), in the order enable, action,
        ''' pressure, return, delay. Gear 7 starts at 86, and gear 10's delay ends at 105.
        ''' </summary>
        _1挡保护使能 = 56
        _1挡保护动作 = 57
        _1挡保护压力值 = 58
        _1挡保护返回值 = 59
        _1挡保护延时值 = 60
        _2挡保护使能 = 61
        _2挡保护动作 = 62
        _2挡保护压力值 = 63
        _2挡保护返回值 = 64
        _2挡保护延时值 = 65
        _3挡保护使能 = 66
        _3挡保护动作 = 67
        _3挡保护压力值 = 68
        _3挡保护返回值 = 69
        _3挡保护延时值 = 70
        _4挡保护使能 = 71
        _4挡保护动作 = 72
        _4挡保护压力值 = 73
        _4挡保护返回值 = 74
        _4挡保护延时值 = 75
        _5挡保护使能 = 76
        _5挡保护动作 = 77
        _5挡保护压力值 = 78
        _5挡保护返回值 = 79
        _5挡保护延时值 = 80
        _6挡保护使能 = 81
        _6挡保护动作 = 82
        _6挡保护压力值 = 83
        _6挡保护返回值 = 84
        _6挡保护延时值 = 85
        _7挡保护使能 = 86
        _7挡保护动作 = 87
        _7挡保护压力值 = 88
        _7挡保护返回值 = 89
        _7挡保护延时值 = 90
        _8挡保护使能 = 91
        _8挡保护动作 = 92
        _8挡保护压力值 = 93
        _8挡保护返回值 = 94
        _8挡保护延时值 = 95
        _9挡保护使能 = 96
        _9挡保护动作 = 97
        _9挡保护压力值 = 98
        _9挡保护返回值 = 99
        _9挡保护延时值 = 100
        _10挡保护使能 = 101
        _10挡保护动作 = 102
        _10挡保护压力值 = 103
        _10挡保护返回值 = 104
        _10挡保护延时值 = 105
        挡位切换输出时间 = 106
        挡位切换最小间隔时间 = 107
        允许最高挡位 = 108
        一键怠速报警使能 = 109
        保留110 = 110
        保留111 = 111
        保留112 = 112
        保留113 = 113
        保留114 = 114
        保留115 = 115
        保留116 = 116
        保留117 = 117
        保留118 = 118
        保留119 = 119
        总数 = 120
    End Enum

    ''' <summary>
    ''' Pump settings at 4300 to 4319: nine named values, 0 to 8, then eleven reserved.
    ''' </summary>
    Enum Config_4300
        泵水功率系数 = 0
        当前泵出口压力 = 1
        泵出口压力小区间 = 2
        泵出口压力大区间 = 3
        当前泵出口排量 = 4
        柱塞泵缸数 = 5
        柱塞泵直径 = 6
        冲程长度 = 7
        柱塞泵齿轮传动比 = 8
        保留9 = 9
        保留10 = 10
        保留11 = 11
        保留12 = 12
        保留13 = 13
        保留14 = 14
        保留15 = 15
        保留16 = 16
        保留17 = 17
        保留18 = 18
        保留19 = 19
        总数 = 20
    End Enum

    ''' <summary>
    ''' Five maintenance items of 23 values each, with item n starting at 23(n − 1). Each item has
    ''' 13 settings, from enable through 保留1, then ten label values. Item 3 begins at 46 (register
    ''' 4546) and its labels at 46 + 13 = 59. Values 115 to 129 are reserved, giving 总数 = 130.
    ''' </summary>
    Enum Config_4500
        维护1使能设置 = 0
        维护1时间设置 = 1
        维护1时间到动作类型 = 2
        维护1预警A时间 = 3
        维护1预警A动作 = 4
        维护1预警B时间 = 5
        维护1预警B动作 = 6
        维护1计时方式 = 7
        维护1复位 = 8
        维护1年 = 9
        维护1月 = 10
        维护1日 = 11
        维护1保留1 = 12
        维护1标签1 = 13
        维护1标签2 = 14
        维护1标签3 = 15
        维护1标签4 = 16
        维护1标签5 = 17
        维护1标签6 = 18
        维护1标签7 = 19
        维护1标签8 = 20
        维护1标签9 = 21
        维护1标签10 = 22
        维护2使能设置 = 23
        维护2时间设置 = 24
        维护2时间到动作类型 = 25
        维护2预警A时间 = 26
        维护2预警A动作 = 27
        维护2预警B时间 = 28
        维护2预警B动作 = 29
        维护2计时方式 = 30
        维护2复位 = 31
        维护2年 = 32
        维护2月 = 33
        维护2日 = 34
        维护2保留1 = 35
        维护2标签1 = 36
        维护2标签2 = 37
        维护2标签3 = 38
        维护2标签4 = 39
        维护2标签5 = 40
        维护2标签6 = 41
        维护2标签7 = 42
        维护2标签8 = 43
        维护2标签9 = 44
        维护2标签10 = 45
        维护3使能设置 = 46
        维护3时间设置 = 47
        维护3时间到动作类型 = 48
        维护3预警A时间 = 49
        维护3预警A动作 = 50
        维护3预警B时间 = 51
        维护3预警B动作 = 52
        维护3计时方式 = 53
        维护3复位 = 54
        维护3年 = 55
        维护3月 = 56
        维护3日 = 57
        维护3保留1 = 58
        维护3标签1 = 59
        维护3标签2 = 60
        维护3标签3 = 61
        维护3标签4 = 62
        维护3标签5 = 63
        维护3标签6 = 64
        维护3标签7 = 65
        维护3标签8 = 66
        维护3标签9 = 67
        维护3标签10 = 68
        维护4使能设置 = 69
        维护4时间设置 = 70
        维护4时间到动作类型 = 71
        维护4预警A时间 = 72
        维护4预警A动作 = 73
        维护4预警B时间 = 74
        维护4预警B动作 = 75
        维护4计时方式 = 76
        维护4复位 = 77
        维护4年 = 78
        维护4月 = 79
        维护4日 = 80
        维护4保留1 = 81
        维护4标签1 = 82
        维护4标签2 = 83
        维护4标签3 = 84
        维护4标签4 = 85
        维护4标签5 = 86
        维护4标签6 = 87
        维护4标签7 = 88
        维护4标签8 = 89
        维护4标签9 = 90
        维护4标签10 = 91
        维护5使能设置 = 92
        维护5时间设置 = 93
        维护5时间到动作类型 = 94
        维护5预警A时间 = 95
        维护5预警A动作 = 96
        维护5预警B时间 = 97
        维护5预警B动作 = 98
        维护5计时方式 = 99
        维护5复位 = 100
        维护5年 = 101
        维护5月 = 102
        维护5日 = 103
        维护5保留1 = 104
        维护5标签1 = 105
        维护5标签2 = 106
        维护5标签3 = 107
        维护5标签4 = 108
        维护5标签5 = 109
        维护5标签6 = 110
        维护5标签7 = 111
        维护5标签8 = 112
        维护5标签9 = 113
        维护5标签10 = 114
        保留_115 = 115
        保留_116 = 116
        保留_117 = 117
        保留_118 = 118
        保留_119 = 119
        保留_120 = 120
        保留_121 = 121
        保留_122 = 122
        保留_123 = 123
        保留_124 = 124
        保留_125 = 125
        保留_126 = 126
        保留_127 = 127
        保留_128 = 128
        保留_129 = 129
        总数 = 130
    End Enum

    ''' <summary>
    ''' A second set of names for registers 2304 to 2309, which Config_2300 also names at 4 to 9.
    ''' Member k here is Config_2300 member k + 4. 总数 = 6 gives the length of that range starting at
    ''' Addr_Config_Communication_2304.
    ''' </summary>
    Enum Config_Communication_2304
        RS485_1波特率 = 0
        RS485_1校验位 = 1
        RS485_1停止位 = 2
        ''' <summary>
        ''' Port 2 repeats port 1's order at +3. This matches Config_2300, where RS485_2波特率 = 7 = 4
        ''' + 3.
        ''' </summary>
        RS485_2波特率 = 3
        RS485_2校验位 = 4
        RS485_2停止位 = 5
        总数 = 6
    End Enum

End Module
