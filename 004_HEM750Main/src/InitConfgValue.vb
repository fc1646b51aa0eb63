' Loads a fixed table of default settings into the shared array Define.InitConfig, which lives
' outside this module. IndataConfig_Init resizes the array, which discards its old contents, and
' then calls IndataConfig_Init_600 to write literal values slot by slot. Each assignment names its
' own index, so a slot's position in the array is the only thing that ties it to its meaning.
' Several index ranges are never written, so after a full init they hold whatever default the
' resize gave them. Calling IndataConfig_Init_600 alone overwrites only the indices it lists and
' leaves every other slot as it was.
Imports HEM750

Module InitConfgValue
    ''' <summary>
    ''' Entry point for a full reset: it creates a fresh, correctly sized array first and then fills
    ''' it. This way no value from an earlier run can survive in a slot the table skips.
    ''' </summary>
    Public Sub IndataConfig_Init()
        ' ReDim without Preserve creates a new array with upper bound 440, that is 441 elements
        ' numbered 0 to 440. Every element starts at its type's default value and all previous
        ' contents are dropped.
        ReDim Define.InitConfig(440)
        ' Must come after the ReDim, because the called routine never sizes the array itself. It
        ' writes indices up to 439, so the array's upper bound must be at least 439.
        IndataConfig_Init_600()
    End Sub
    ''' <summary>
    ''' Writes literal values into the listed indices only. It needs Define.InitConfig to exist
    ''' already with an upper bound of at least 439. On an array that is Nothing it raises
    ''' NullReferenceException, and on a shorter array it raises IndexOutOfRangeException at the
    ''' first index past the end.
    ''' </summary>
    Public Sub IndataConfig_Init_600()

        ' Each line sets exactly one slot, so changing a value affects only that index. Adding a
        ' line for a new index does not shift any other entry.
        Define.InitConfig(0) = 10
        Define.InitConfig(1) = 5
        Define.InitConfig(2) = 10
        Define.InitConfig(3) = 5
        Define.InitConfig(4) = 65535
        Define.InitConfig(5) = 65535
        Define.InitConfig(6) = 0
        Define.InitConfig(7) = 0
        Define.InitConfig(8) = 0
        Define.InitConfig(9) = 0
        Define.InitConfig(10) = 100
        Define.InitConfig(11) = 100
        Define.InitConfig(12) = 220
        Define.InitConfig(13) = 1
        Define.InitConfig(14) = 120
        Define.InitConfig(15) = 115
        Define.InitConfig(16) = 0
        Define.InitConfig(17) = 1
        Define.InitConfig(18) = 80
        Define.InitConfig(19) = 85
        Define.InitConfig(20) = 0
        Define.InitConfig(21) = 500
        Define.InitConfig(22) = 1
        Define.InitConfig(23) = 110
        Define.InitConfig(24) = 104
        Define.InitConfig(25) = 0
        Define.InitConfig(26) = 1
        Define.InitConfig(27) = 90
        Define.InitConfig(28) = 96
        Define.InitConfig(29) = 0
        Define.InitConfig(30) = 0
        Define.InitConfig(31) = 1
        Define.InitConfig(32) = 0
        Define.InitConfig(33) = 0
        Define.InitConfig(34) = 0
        Define.InitConfig(35) = 0
        Define.InitConfig(36) = 50
        Define.InitConfig(37) = 50
        Define.InitConfig(38) = 1
        Define.InitConfig(39) = 1
        Define.InitConfig(40) = 10
        Define.InitConfig(41) = 10
        Define.InitConfig(42) = 0
        Define.InitConfig(43) = 0
        Define.InitConfig(44) = 0
        Define.InitConfig(45) = 1
        Define.InitConfig(46) = 0
        Define.InitConfig(47) = 0
        Define.InitConfig(48) = 5
        Define.InitConfig(49) = 20
        Define.InitConfig(50) = 5
        Define.InitConfig(51) = 0
        Define.InitConfig(52) = 0
        Define.InitConfig(53) = 120
        Define.InitConfig(54) = 6
        Define.InitConfig(55) = 65535
        Define.InitConfig(56) = 65535
        Define.InitConfig(57) = 1
        Define.InitConfig(58) = 50
        Define.InitConfig(59) = 1
        Define.InitConfig(60) = 70
        Define.InitConfig(61) = 130
        Define.InitConfig(62) = 0
        Define.InitConfig(63) = 0
        Define.InitConfig(64) = 0
        Define.InitConfig(65) = 0
        Define.InitConfig(66) = 1
        Define.InitConfig(67) = 5
        Define.InitConfig(68) = 0
        Define.InitConfig(69) = 720
        Define.InitConfig(70) = 720
        Define.InitConfig(71) = 120
        Define.InitConfig(72) = 65535
        Define.InitConfig(73) = 65535
        Define.InitConfig(74) = 0
        Define.InitConfig(75) = 0
        Define.InitConfig(76) = 100
        Define.InitConfig(77) = 105
        Define.InitConfig(78) = 60
        Define.InitConfig(79) = 0
        Define.InitConfig(80) = 300
        Define.InitConfig(81) = 295
        Define.InitConfig(82) = 60
        Define.InitConfig(83) = 65535
        Define.InitConfig(84) = 65535
        Define.InitConfig(85) = 65535
        Define.InitConfig(86) = 65535
        Define.InitConfig(87) = 0
        Define.InitConfig(88) = 0
        Define.InitConfig(89) = 0
        Define.InitConfig(90) = 1
        Define.InitConfig(91) = 1
        Define.InitConfig(92) = 0
        Define.InitConfig(93) = 0
        Define.InitConfig(94) = 30
        Define.InitConfig(95) = 4095
        Define.InitConfig(96) = 65535
        Define.InitConfig(97) = 65535
        Define.InitConfig(98) = 65535
        Define.InitConfig(99) = 65535
        Define.InitConfig(100) = 65535
        Define.InitConfig(101) = 65535
        Define.InitConfig(102) = 4095
        Define.InitConfig(103) = 0
        Define.InitConfig(104) = 0
        Define.InitConfig(105) = 1
        Define.InitConfig(106) = 1
        Define.InitConfig(107) = 0
        Define.InitConfig(108) = 0
        Define.InitConfig(109) = 30
        ' Indices 110 to 119 are skipped. After IndataConfig_Init they keep the resize default;
        ' when this routine runs alone they keep their earlier values.
        Define.InitConfig(120) = 1
        Define.InitConfig(121) = 500
        Define.InitConfig(122) = 500
        Define.InitConfig(123) = 500
        Define.InitConfig(124) = 200
        Define.InitConfig(125) = 200
        Define.InitConfig(126) = 1
        Define.InitConfig(127) = 120
        Define.InitConfig(128) = 0
        Define.InitConfig(129) = 0
        Define.InitConfig(130) = 10
        Define.InitConfig(131) = 36
        Define.InitConfig(132) = 0
        Define.InitConfig(133) = 300
        Define.InitConfig(134) = 65535
        Define.InitConfig(135) = 65535
        Define.InitConfig(136) = 65535
        Define.InitConfig(137) = 0
        Define.InitConfig(138) = 90
        Define.InitConfig(139) = 5
        Define.InitConfig(140) = 100
        Define.InitConfig(141) = 1
        Define.InitConfig(142) = 0
        Define.InitConfig(143) = 50
        Define.InitConfig(144) = 5
        Define.InitConfig(145) = 3
        Define.InitConfig(146) = 0
        Define.InitConfig(147) = 65535
        Define.InitConfig(148) = 65535
        Define.InitConfig(149) = 65535
        Define.InitConfig(150) = 65535
        ' The largest gap: indices 151 to 315, 165 slots, are never written here and keep whatever
        ' value they already had.
        Define.InitConfig(316) = 0
        Define.InitConfig(317) = 49
        Define.InitConfig(318) = 0
        Define.InitConfig(319) = 52
        Define.InitConfig(320) = 0
        Define.InitConfig(321) = 35
        Define.InitConfig(322) = 0
        Define.InitConfig(323) = 37
        Define.InitConfig(324) = 0
        Define.InitConfig(325) = 1
        Define.InitConfig(326) = 0
        Define.InitConfig(327) = 32
        ' Indices 328 to 335, eight slots, are skipped in the same way.
        Define.InitConfig(336) = 0
        Define.InitConfig(337) = 0
        Define.InitConfig(338) = 0
        Define.InitConfig(339) = 0
        Define.InitConfig(340) = 0
        Define.InitConfig(341) = 1
        Define.InitConfig(342) = 0
        Define.InitConfig(343) = 1234
        Define.InitConfig(344) = 65535
        Define.InitConfig(345) = 2
        Define.InitConfig(346) = 2
        Define.InitConfig(347) = 0
        Define.InitConfig(348) = 0
        Define.InitConfig(349) = 5
        ' Indices 350 to 354 are skipped. Then indices 355 to 374, twenty consecutive slots, all
        ' receive the same value.
        Define.InitConfig(355) = 8224
        Define.InitConfig(356) = 8224
        Define.InitConfig(357) = 8224
        Define.InitConfig(358) = 8224
        Define.InitConfig(359) = 8224
        Define.InitConfig(360) = 8224
        Define.InitConfig(361) = 8224
        Define.InitConfig(362) = 8224
        Define.InitConfig(363) = 8224
        Define.InitConfig(364) = 8224
        Define.InitConfig(365) = 8224
        Define.InitConfig(366) = 8224
        Define.InitConfig(367) = 8224
        Define.InitConfig(368) = 8224
        Define.InitConfig(369) = 8224
        Define.InitConfig(370) = 8224
        Define.InitConfig(371) = 8224
        Define.InitConfig(372) = 8224
        Define.InitConfig(373) = 8224
        Define.InitConfig(374) = 8224
        Define.InitConfig(375) = 1
        Define.InitConfig(376) = 0
        Define.InitConfig(377) = 192
        Define.InitConfig(378) = 168
        Define.InitConfig(379) = 0
        Define.InitConfig(380) = 100
        Define.InitConfig(381) = 0
        Define.InitConfig(382) = 8
        Define.InitConfig(383) = 220
        Define.InitConfig(384) = 1
        Define.InitConfig(385) = 2
        Define.InitConfig(386) = 3
        Define.InitConfig(387) = 255
        Define.InitConfig(388) = 255
        Define.InitConfig(389) = 255
        Define.InitConfig(390) = 0
        Define.InitConfig(391) = 192
        Define.InitConfig(392) = 168
        Define.InitConfig(393) = 0
        Define.InitConfig(394) = 2
        Define.InitConfig(395) = 211
        Define.InitConfig(396) = 138
        Define.InitConfig(397) = 24
        Define.InitConfig(398) = 66
        Define.InitConfig(399) = 0
        ' From index 399 through 439, all 41 slots are set to 0 explicitly. After a fresh ReDim of
        ' a numeric array this matches the default. When the routine is called on its own, it
        ' clears whatever was left in those slots.
        Define.InitConfig(400) = 0
        Define.InitConfig(401) = 0
        Define.InitConfig(402) = 0
        Define.InitConfig(403) = 0
        Define.InitConfig(404) = 0
        Define.InitConfig(405) = 0
        Define.InitConfig(406) = 0
        Define.InitConfig(407) = 0
        Define.InitConfig(408) = 0
        Define.InitConfig(409) = 0
        Define.InitConfig(410) = 0
        Define.InitConfig(411) = 0
        Define.InitConfig(412) = 0
        Define.InitConfig(413) = 0
        Define.InitConfig(414) = 0
        Define.InitConfig(415) = 0
        Define.InitConfig(416) = 0
        Define.InitConfig(417) = 0
        Define.InitConfig(418) = 0
        Define.InitConfig(419) = 0
        Define.InitConfig(420) = 0
        Define.InitConfig(421) = 0
        Define.InitConfig(422) = 0
        Define.InitConfig(423) = 0
        Define.InitConfig(424) = 0
        Define.InitConfig(425) = 0
        Define.InitConfig(426) = 0
        Define.InitConfig(427) = 0
        Define.InitConfig(428) = 0
        Define.InitConfig(429) = 0
        Define.InitConfig(430) = 0
        Define.InitConfig(431) = 0
        Define.InitConfig(432) = 0
        Define.InitConfig(433) = 0
        Define.InitConfig(434) = 0
        Define.InitConfig(435) = 0
        Define.InitConfig(436) = 0
        Define.InitConfig(437) = 0
        Define.InitConfig(438) = 0
        ' Last write. Index 440, the final element created by the ReDim, is never assigned here
        ' and keeps its default.
        Define.InitConfig(439) = 0

    End Sub
    Public Sub GetPrintName()

    End Sub



End Module
