' Runs serial communication with a module as a polled state machine. Each call to Main_Cycle moves
' WorkNum on by one step, and most steps act only when a matching ComCmd flag has been set,
' clearing that flag when done. Any failed transfer sets WorkNum to 0, so the next call lands on
' step 1 and reopens the port; after step 15 the counter returns to 2 without reopening. Works
' must run first to size the configuration arrays and seed them from InitConfig. IndataConfig
' holds the values to write and ModConfig holds what the device reports, and WriteConfig sends
' only the indices where the two differ.
Imports NorleNix

Module Main_Work

    ''' <summary>
    ''' Step 14 raises this only after ReadMoreEventlog_Small succeeds, so a handler can rely on the
    ''' small event records being fully read.
    ''' </summary>
    Public Delegate Sub ReadMoreOverEvent_SmallEventHandler()
    Public Event ReadMoreOverEvent_Small As ReadMoreOverEvent_SmallEventHandler

    Sub Main_Cycle()
        ' Static, so it keeps its count across calls and starts at 0. Step 2 decrements it and
        ' reloads the measurement configuration when it goes below zero. Trace: 0 becomes -1, the
        ' next pass reloads and sets 15, then 16 passes count down to -1 again. After the first
        ' reload, this gives one reload every 17th pass through step 2.
        Static Com_readtime As Int16
        Dim ifDebugRead As Boolean = False
        Dim ReadCongfigCount As UShort = 230
        Dim ReadBitCount As UShort = 80

        Try

            WorkNum += 1 '循环编号用完归1

            ' While a monitor-value write is pending, every step after 1 jumps straight to step 6.
            ' A write is therefore serviced on the very next call and is not held up behind the
            ' other steps.
            If ComCmd.WriteJZData > 0 And WorkNum > 1 Then
                WorkNum = 6
            End If

            ' Port settings are compared on every call, so a changed _BaudRate or _Parity takes
            ' effect on the next cycle without a separate reopen step.
            If NorleNix.Common.COM.BaudRate <> _BaudRate Then
                NorleNix.Common.COM.BaudRate = _BaudRate
                debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
            End If

            If NorleNix.Common.COM.Parity <> _Parity Then
                NorleNix.Common.COM.Parity = _Parity
                debugPrint("切换了_Parity @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
            End If

            Select Case WorkNum

                Case 1
                    '1、此时程序刚启动，连接串口
                    ComCmd.RConfig = False
                    ComCmd.WConfig = False
                    ComCmd.WriteClearFlash = False
                    ComCmd.WriteChars = False
                    ComCmd.ReadUcode = True
                    ComCmd.WriteJZData = 0
                    ComCmd.RemoteControl = 0
                    ComCmd.RData = 0

                    RaiseEvent Ev_ProgressBarShow(-1)
                    ExitButtonShow(False)

                    If Not Com_Err Then
                        ' On success WorkNum stays 1, so the next call moves on to step 2. On
                        ' failure it becomes 0, so the next call tries to connect again.
                        If OpenCom() = False Then WorkNum = 0 : Exit Sub
                    Else
                        WorkNum = 0
                    End If
                    Exit Sub

                Case 2
                    '2、实时读报警
                    If ReadWriteData(ModAddr, 3, 0, ReadBitCount, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    InData.CopyTo(BitData, 0)

                    If ComCmd.RMonitorConfig Then
                        '3-1、 监控参数
                        If ReadWriteData(ModAddr, 3, 120, ReadCongfigCount, 0, -1, 100) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        InData.CopyTo(RealTimeData, 0)
                        ' Measurement configuration is reloaded only every 17th pass (see
                        ' Com_readtime), which keeps most monitor cycles to the two register
                        ' reads.
                        If Com_readtime < 0 Then
                            '读1次配置轮询
                            Com_readtime = 15
                            ReadMonitorConfig(ModConfig)
                        Else
                            Com_readtime -= 1S
                        End If
                    End If

                Case 3
                    '3、读取配置
                    If Not ComCmd.RConfig Then Exit Sub
                    ' The flag is cleared before the read, so a failed read is not retried
                    ' automatically. Instead the failure drops the link through WorkNum = 0.
                    ComCmd.RConfig = False

                    If ReadModConfig(IndataConfig) Then
                        ' After a successful read, both arrays hold the device values. A later
                        ' WriteConfig therefore sends only the entries the user has changed since.
                        IndataConfig.CopyTo(ModConfig, 0)
                        SetLabelText(LableModeName, ContrConfigName)
                        '读取配置完成
                        RaiseEvent Ev_ProgressBarShow(100)
                        ReadValueFlag = True
                        RaiseEvent Ev_Set_fr_From()
                        RaiseEvent Ev_ProgressBarShow(-1)
                        If ifDebugRead = True Then
                            RaiseEvent Ev_ChangeTreeview()
                        End If
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读取配置完成))
                    Else
                        RestoreInitPassword()
                        WorkNum = 0
                    End If
                    Exit Sub

                Case 4
                    '4、写整体配置
                    If Not ComCmd.WConfig Then Exit Sub

                    ' WriteConfig keeps retrying only while CancelFlag is 1. Anything that sets it
                    ' to 0 stops the remaining register writes.
                    CancelFlag = 1

                    ' ModConfig is refreshed from the device before writing, so the compare in
                    ' WriteConfig is made against current device values. Progress runs 5, 30, 35
                    ' here, and WriteConfig continues from 40.
                    If ReadModConfig(ModConfig, True) = False Then
                        WorkNum = 0
                        RestoreInitPassword()
                        Exit Sub
                    End If

                    If WriteConfig() = False Then
                        WorkNum = 0
                        RestoreInitPassword()
                        Exit Sub
                    End If
                    '写图片信息
                    If ComCmd.WritePicture Then
                        ComCmd.WritePicture = False
                        If WritePicture() = False Then
                            WorkNum = 0
                            RestoreInitPassword()
                            Exit Sub
                        End If
                    End If

                    RaiseEvent Ev_MsgboxShow(Info(info_Text.模块配置写入完成))
                    ' WConfig is cleared only on this success path. The failure paths above leave
                    ' it as it was.
                    ComCmd.WConfig = False

                Case 5
                    '5、读监测值
                    If Not ComCmd.ReadJZData Then Exit Sub

                    ' 38 registers from 9000 fill JZCSData(0) to JZCSData(37), which matches the
                    ' size set in Works.
                    If ReadWriteData(ModAddr, 3, 9000, 38, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If

                    Dim n As Integer
                    For n = 0 To 37
                        JZCSData(n) = InData(n)
                    Next

                    ' Four single registers, 50 apart (2601, 2651, 2701, 2751), land in
                    ' ModConfig(110) to ModConfig(113). Each one is copied straight after its own
                    ' read because the next read overwrites InData.
                    If ReadWriteData(ModAddr, 3, 2601, 1, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ModConfig(110) = InData(0)

                    If ReadWriteData(ModAddr, 3, 2651, 1, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ModConfig(111) = InData(0)

                    If ReadWriteData(ModAddr, 3, 2701, 1, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ModConfig(112) = InData(0)

                    If ReadWriteData(ModAddr, 3, 2751, 1, 0, -1, 100) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ModConfig(113) = InData(0)

                    ' Set only when all five reads succeed.
                    JZCSFlag = True

                Case 6
                    '6、写监视值
                    If ComCmd.WriteJZData = 0 Then Exit Sub

                    If ComCmd.WriteJZData = 0 Then Exit Sub
                    ' 65535 marks an entry to skip; every other entry is written as a single
                    ' register at the base address plus its index. Example: WriteJZData = 9000 and
                    ' JZDataBuf(2) = 5 writes 5 to register 9002. The mask keeps only the low 16
                    ' bits of the base.
                    For m As Integer = 0 To UBound(JZDataBuf)
                        If JZDataBuf(m) <> 65535 Then
                            If ReadWriteData(ModAddr, 6, (ComCmd.WriteJZData And &HFFFF) + m, JZDataBuf(m), 0, -1, 100) = False Then
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                Exit Sub
                            End If
                        End If
                    Next
                    ' Clearing the value ends the jump to step 6 at the top of Main_Cycle.
                    ComCmd.WriteJZData = 0

                Case 7
                    '7、读历史记录
                    If ComCmd.ReadEventLog = False Then Exit Sub

                    ' The flag is cleared whatever the result. A failed log read shows a message
                    ' but does not reset the link.
                    If ReadEventlogF() = True Then
                        ComCmd.ReadEventLog = False
                        RaiseEvent Ev_ProgressBarShow(-1)
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录成功))
                    Else
                        ComCmd.ReadEventLog = False
                        RaiseEvent Ev_ProgressBarShow(-1)
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录失败))
                    End If

                Case 8
                    '8、清历史记录
                    If ComCmd.ClrEventLog = False Then Exit Sub

                    ' Remote-adjust permission is checked first. A communication failure or a
                    ' refusal clears the flag, and the check just after the Select then stops the
                    ' step; any other result goes on to the password check.
                    Select Case ReadModuleRCC()
                        Case ReadRCCResult.通讯失败
                            ComCmd.ClrEventLog = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "写配置失败", False)
                        Case ReadRCCResult.遥调不使能, ReadRCCResult.遥调遥控不使能
                            ComCmd.ClrEventLog = False
                            MsgBox(Info(info_Text.写入失败下位机不允许远程配置), MsgBoxStyle.Information, Info(info_Text.提示))
                    End Select
                    If ComCmd.ClrEventLog = False Then Exit Sub

                    ' A communication failure or a wrong password clears the flag without clearing
                    ' the log. Only a correct password reaches ClearEvent.
                    Select Case ReadModulePassword()
                        Case ReadPWResult.通讯失败
                            ComCmd.ClrEventLog = False
                            MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        Case ReadPWResult.密码错误
                            ComCmd.ClrEventLog = False
                            ProgressBar.Visible = False
                            MsgBox(Info(info_Text.密码错误), MsgBoxStyle.Information, Info(info_Text.提示))
                        Case Else
                            If ClearEvent() = False Then
                                RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录失败))
                            Else
                                RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录成功))
                            End If
                            ComCmd.ClrEventLog = False
                            Exit Sub
                    End Select

                Case 9
                    '9、遥控
                    If ComCmd.RemoteControl = 0 Then Exit Sub

                    ' Remote-control permission is checked the same way. A failure or a refusal
                    ' sets RemoteControl to 0, so the check after this Select ends the step.
                    Select Case ReadModuleRCC()
                        Case ReadRCCResult.通讯失败
                            RemoteContorlFlag = 1
                            ComCmd.RemoteControl = 0
                            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "写配置失败", False)
                        Case ReadRCCResult.遥控不使能, ReadRCCResult.遥调遥控不使能
                            RemoteContorlFlag = 1 : ComCmd.RemoteControl = 0
                            MsgBox(Info(info_Text.操作失败下位机不允许远程控制), MsgBoxStyle.Information, Info(info_Text.提示))
                    End Select


                    If ComCmd.RemoteControl = 0 Then Exit Sub

                    ' RemoteControl is a 1-based point number. Flag 0 writes coil 15000+n-1 off
                    ' (function 5, value 0). Flag -1 writes RemoteContorlValue to register n-1
                    ' (function 6). Any other flag writes the coil on (&HFF00). Example: n = 3
                    ' with flag 1 writes &HFF00 to coil 15002.
                    If RemoteContorlFlag = 0 Then
                        If ReadWriteData(ModAddr, 5, 15000 + ComCmd.RemoteControl - 1, 0, 0, -1, 100) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    ElseIf RemoteContorlFlag = -1 Then
                        If ReadWriteData(ModAddr, 6, ComCmd.RemoteControl - 1, RemoteContorlValue, 0, -1, 100) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    Else
                        If ReadWriteData(ModAddr, 5, 15000 + ComCmd.RemoteControl - 1, &HFF00, 0, -1, 100) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If
                    ' Resetting both values makes each remote command a one-shot that runs once.
                    RemoteContorlFlag = 1
                    ComCmd.RemoteControl = 0

                Case 10
                    '10、 如果写字库则清空字库，只擦除字库需要写入的扇区
                    If ComCmd.WriteClearFlash = False Then Exit Sub
                    ' Setting WriteChars after the erase hands the job to step 11 on the next
                    ' call, so the write never starts before the erase is done.
                    ClrFlashZK()
                    ComCmd.WriteClearFlash = False
                    ComCmd.WriteChars = True

                Case 11
                    '11、擦写字符
                    If ComCmd.WriteChars = False Then Exit Sub

                    ' More than 341 characters (512 - 171) only triggers a warning; the write
                    ' below still runs.
                    If Len(ZK.StrWord) > (512 - 171) Then
                        MsgBox(Info(info_Text.字库超限部分字符未写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    End If
                    WriteFlashZK()   '写字库到Flash中

                    WriteUcode()         '写入用户编码
                    ComCmd.WriteChars = False
                    ZK.WriteZiKuFlag = False

                Case 12
                    ' Language strings wait until any font erase or write from steps 10 and 11 has
                    ' finished, so the two never overlap within one cycle.
                    If ComCmd.WriteClearFlash = True Then Exit Sub
                    If ComCmd.WriteChars = True Then Exit Sub
                    If ComCmd.WriteLangString = False Then Exit Sub

                    Select Case ReadModuleRCC()
                        Case ReadRCCResult.通讯失败
                            ComCmd.WriteLangString = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "写配置失败", False)
                            SetProgressBarValue(-1)
                            Exit Sub
                        Case ReadRCCResult.遥调不使能, ReadRCCResult.遥调遥控不使能
                            ComCmd.WriteLangString = False
                            MsgBox(Info(info_Text.写入失败下位机不允许远程配置), MsgBoxStyle.Information, Info(info_Text.提示))
                            SetProgressBarValue(-1)
                            Exit Sub
                    End Select

                    Call WriteFlashString() ' 写字符串到Flash
                    ComCmd.WriteLangString = False
                    SetProgressBarValue(-1)

                Case 13
                    '13读flash编码
                    If ComCmd.ReadUcode = False Then Exit Sub
                    ' Step 13 only clears the request, which step 1 sets on every connect.
                    ComCmd.ReadUcode = False
                    ComCmd.ReadUcode = False

                Case 14
                    '14、读历史记录
                    If ComCmd.ReadMoreEventLog_Big = False And ComCmd.ReadMoreEventLog_Small = False Then Exit Sub

                    ' The large log is read before the small one. A failure in the large read
                    ' resets the link and exits, so the small read is skipped on that cycle.
                    If ComCmd.ReadMoreEventLog_Big = True Then
                        If ReadMoreEventlog_Big() = True Then
                            SetProgressBarValue(-1)
                            ComCmd.ReadMoreEventLog_Big = False
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录成功))
                        Else
                            WorkNum = 0
                            SetProgressBarValue(-1)
                            ComCmd.ReadMoreEventLog_Big = False
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录失败))
                            Exit Sub
                        End If
                    End If

                    If ComCmd.ReadMoreEventLog_Small = True Then
                        ' Register 2008 is copied into ModConfig(8) before the small records are
                        ' read.
                        If ReadWriteData(ModAddr, 3, 2008, 1, 0, -1, 100) = False Then
                            WorkNum = 0
                            SetProgressBarValue(-1)
                            ComCmd.ReadMoreEventLog_Small = False
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录失败))
                            Exit Sub
                        End If
                        ModConfig(8) = InData(0)

                        If ReadMoreEventlog_Small(MoreEventRecord_SmallAddr) = True Then
                            SetProgressBarValue(-1)
                            ComCmd.ReadMoreEventLog_Small = False
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录成功))
                            RaiseEvent ReadMoreOverEvent_Small()
                        Else
                            WorkNum = 0
                            SetProgressBarValue(-1)
                            ComCmd.ReadMoreEventLog_Small = False
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录失败))
                            Exit Sub
                        End If
                    End If

                Case 15
                    '15、清历史记录
                    If ComCmd.ClrMoreEventLog = False Then Exit Sub

                    ' Same permission and password sequence as step 8, but ClearMoreEvent clears
                    ' the larger event store.
                    Select Case ReadModuleRCC()
                        Case ReadRCCResult.通讯失败
                            ComCmd.ClrMoreEventLog = False
                            MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "写配置失败", False)
                        Case ReadRCCResult.遥调不使能, ReadRCCResult.遥调遥控不使能
                            ComCmd.ClrMoreEventLog = False
                            MsgBox(Info(info_Text.写入失败下位机不允许远程配置), MsgBoxStyle.Information, Info(info_Text.提示))
                    End Select
                    If ComCmd.ClrMoreEventLog = False Then Exit Sub

                    Select Case ReadModulePassword()
                        Case ReadPWResult.通讯失败
                            ComCmd.ClrMoreEventLog = False
                            MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        Case ReadPWResult.密码错误
                            ComCmd.ClrMoreEventLog = False
                            ProgressBar.Visible = False
                            MsgBox(Info(info_Text.密码错误), MsgBoxStyle.Information, Info(info_Text.提示))
                        Case Else
                            If ClearMoreEvent() = False Then
                                RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录失败))
                            Else
                                RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录成功))
                            End If
                            ComCmd.ClrMoreEventLog = False
                            Exit Sub
                    End Select

                Case Else
                    ' Values past 15 (and negative ones) become 1, and the next call's increment
                    ' makes that 2. So this path never reopens the port; only a failure's WorkNum
                    ' = 0 does.
                    WorkNum = 1
            End Select
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Must run before Main_Cycle. ReDim takes the upper bound, so IndataConfig and ModConfig get
    ''' 441 entries (0 to 440), BitData 81, RealTimeData 230 and JZCSData 38. Both configuration
    ''' arrays start as copies of InitConfig.
    ''' </summary>
    Sub Works()
        ReDim IndataConfig(440)
        ReDim ModConfig(440)
        ReDim BitData(80)
        ReDim RealTimeData(229)
        ReDim JZCSData(37)

        Call InitConfgValue.IndataConfig_Init() '3个配置数组初始化

        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)

        ' A _BaudRate not found in the BaudRate list falls back to 9600. Data bits are fixed at 8
        ' and stop bits at one.
        If Array.IndexOf(BaudRate, _BaudRate) = -1 Then
            Define.COM.BaudRate = 9600
            debugPrint("####初始化波特率9600", False)
        Else
            Define.COM.BaudRate = _BaudRate
            debugPrint("####初始化波特率" & _BaudRate, False)
        End If

        Define.COM.DataBits = 8
        Define.COM.StopBits = IO.Ports.StopBits.One
    End Sub

    Event Ev_MsgboxShow As De_MsgboxShow
    Event Ev_ProgressBarShow As De_ProgressBarShow

    ''' <summary>
    ''' Sends the value through the same event the state machine raises directly. The callers in
    ''' this module pass -1 when an operation ends.
    ''' </summary>
    Sub SetProgressBarValue(ByVal value As Integer)
        RaiseEvent Ev_ProgressBarShow(value)
    End Sub

    Event Ev_Set_fr_From As De_Set_fr_From
    Event Ev_ChangeTreeview As De_ChangeTreeview

    ''' <summary>
    ''' Reads 35 registers from 3400 into ModConfig(340) to ModConfig(374). Each value is logged
    ''' with its address and the InitConfig default for the same index.
    ''' </summary>
    Function ReadMod通讯() As Boolean

        Dim a As UShort
        If ReadWriteData(ModAddr, 3, 3400, 35, 0, -1, 100) = True Then
            InData.CopyTo(ModConfig, 340)
            Dim n As UShort = 0
            For Each a In InData
                debugPrint(3400 + n & vbTab & a & vbTab & InitConfig(340 + n), False)
                n += 1US
            Next
            Return True
        Else
            ExitButtonShow(False)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Reads the two measurement blocks into Data1: 165 registers from 3500 go to indices 151 to
    ''' 315, and 24 from 3800 go to 316 to 339. When WriteConfigNow is set, progress stops at 35 for
    ''' WriteConfig to continue; otherwise it reaches 95 and step 3 shows 100.
    ''' </summary>
    Function ReadModConfig(ByRef Data1() As UShort, _
                Optional ByVal WriteConfigNow As Boolean = False) As Boolean

        Dim M As Integer
        Dim if0200 As Boolean = False

        RaiseEvent Ev_ProgressBarShow(5)
        If WriteConfigNow Then
            ExitButtonShow(True)
        End If

        ' If either read fails, the progress bar is hidden and the function returns False straight
        ' away. Data1 may then hold the first block but not the second.
        If ReadWriteData(ModAddr, 3, 3500, 165, 0, -1, 100) = True Then
            If WriteConfigNow Then
                RaiseEvent Ev_ProgressBarShow(30)
            Else
                RaiseEvent Ev_ProgressBarShow(90)
            End If
            InData.CopyTo(Data1, 151)
            M = 0
            For Each a As UShort In InData
                debugPrint(3500 + M & vbTab & a & vbTab & InitConfig(151 + M), False)
                M += 1
            Next
        Else
            RaiseEvent Ev_ProgressBarShow(-1)
            ExitButtonShow(False)
            Return False
        End If

        If ReadWriteData(ModAddr, 3, 3800, 24, 0, -1, 100) = True Then
            If WriteConfigNow Then
                RaiseEvent Ev_ProgressBarShow(35)
            Else
                RaiseEvent Ev_ProgressBarShow(95)
            End If
            InData.CopyTo(Data1, 316)
            M = 0
            For Each a As UShort In InData
                debugPrint(3800 + M & vbTab & a & vbTab & InitConfig(316 + M), False)
                M += 1
            Next
        Else
            RaiseEvent Ev_ProgressBarShow(-1)
            ExitButtonShow(False)
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Reads the same two blocks into the same index ranges as ReadModConfig, with no progress or
    ''' logging, so it can run quietly during monitoring in step 2.
    ''' </summary>
    Function ReadMonitorConfig(ByRef Data1() As UShort) As Boolean

        '读取测量配置
        Dim A1 As Boolean = False

        If ReadWriteData(ModAddr, 3, 3500, 165, 0, -1, 100) = True Then
            InData.CopyTo(Data1, 151)
        Else
            Return False
        End If

        If ReadWriteData(ModAddr, 3, 3800, 24, 0, -1, 100) = True Then
            InData.CopyTo(Data1, 316)
        Else
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Writes only entries where IndataConfig differs from ModConfig, which keeps EEPROM writes to
    ''' a minimum. Returns False if Com_Hold is set, if the user declines a rewrite, or if a write
    ''' fails; otherwise returns True.
    ''' </summary>
    Function WriteConfig() As Boolean

        '只写变化过的参数，相同的参数不写，以使EEPROM的写次数最少

        Dim I As UShort, J As UShort, AddrR2 As UInt16
        Dim Flag1 As Boolean = False

        If Com_Hold = True Then
            Return Flag1
        End If

Storeread:
        ' GetLongLength(0) - 1 is 440 for the 441-entry arrays set up in Works.
        For I = 0 To CUShort(IndataConfig.GetLongLength(0) - 1)

            ' Only indices 151 to 339 are processed. 151 to 315 map to 3500 + I - 151 and 316 to
            ' 339 map to 3800 + I - 316, for example I = 200 goes to 3549 and I = 320 to 3804.
            If I >= 151 And I < 340 Then

                If I < 35 Then
                    AddrR2 = 2000 + I
                ElseIf I < 66 Then
                    AddrR2 = 2200 + I - 35
                ElseIf I < 87 Then
                    AddrR2 = 2400 + I - 66
                ElseIf I < 110 Then
                    AddrR2 = 2600 + I - 87
                ElseIf I < 151 Then
                    AddrR2 = 2600 + I - 110
                ElseIf I < 316 Then
                    AddrR2 = 3500 + I - 151
                ElseIf I < 340 Then
                    AddrR2 = 3800 + I - 316
                ElseIf I < 375 Then
                    AddrR2 = 3400 + I - 340
                ElseIf I < 441 Then
                    AddrR2 = 3600 + I - 375
                End If

                If AddrR2 = 3403 And IFWriteContrPassword = False Then
                    Continue For
                End If

                ' Each entry gets up to three silent write attempts. When CancelFlag is 0 the loop
                ' body never runs, so the remaining entries are skipped and the function still
                ' returns True.
                J = 3
                Do While ModConfig(I) <> IndataConfig(I) And CancelFlag = 1
                    J -= 1US
                    ' ModConfig(I) is not updated after a write, so Exit Do is the only way out
                    ' after success. Without it the loop would keep rewriting the same register.
                    If ReadWriteData(ModAddr, 6, AddrR2, IndataConfig(I), 0, -1, 100) = True Then
                        If CancelFlag = 0 Then
                            RaiseEvent Ev_ProgressBarShow(-1)
                            ExitButtonShow(False)
                            FrmMain.BtnCancel.Visible = False
                        End If
                        Exit Do
                    End If
                    ' After three failed attempts, frm_Rewrite asks the user. OK retries the
                    ' entry; any other answer hides progress and returns False.
                    If J <= 0 Then
                        debugPrint( _
            Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & _
            "WriteConfig写数据失败。", False)
                        frm_Rewrite.TopMost = True

                        frm_Rewrite.ShowDialog()

                        If frm_Rewrite.DialogResult = DialogResult.OK Then
                            If I > 0 Then
                                I -= 1US
                                Exit Do
                            End If
                            GoTo Storeread
                        End If
                        RaiseEvent Ev_ProgressBarShow(-1)
                        ExitButtonShow(False)
                        Return False
                    End If
                    debugPrint( _
            Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & _
            "WriteConfig写数据失败,进行silentRetry。", False)
                Loop

                ' Progress runs from 40 to 100 across the whole array. Inside the written range it
                ' goes from about 61 (I = 151: 40 + 151*60/440) to about 86 (I = 339), and then
                ' drops to -1 when the loop ends.
                RaiseEvent Ev_ProgressBarShow(CInt(40 + I * 60 / (IndataConfig.GetLongLength(0) - 1)))

            End If
        Next I
        RaiseEvent Ev_ProgressBarShow(-1)
        ExitButtonShow(False)
        Return True
    End Function

End Module
