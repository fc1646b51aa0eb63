''' <summary>
''' Runs a polled conversation with one controller module, one step per call of Main_BigCycle, using
''' the shared WorkNum counter as a state machine. Each call increments WorkNum and runs the
''' matching case. Case 2 polls live data and alarm bits, then picks the next case from the ComCmd
''' request flags; cases 3 to 9 each carry out one request, guarded by its flag. ReadModConfig,
''' ReadMonitorConfig and WriteConfig walk the BigConfig register blocks in a fixed order and stop
''' at the first failure. A failure sets WorkNum to 0, so the next call lands in case 1, which
''' clears request flags before polling resumes.
''' </summary>
Module WorkMain_750
    ''' <summary>
    ''' Threshold for the shared times counter in case 2. With 20, the periodic reads come 21 case-2
    ''' passes apart (see the trace at the RMonitorConfig block).
    ''' </summary>
    Public interval As UInt16 = 20

    Public Event ReadMoreOverEvent_Small()

    Public Sub Main_BigCycle()
        '首先检测与用户的操作的冲突
        ' 当需要写数据时，不读其他数据
        ' 当用户需要读取数据时，在正在得到读取的数据后，不再读其他信息
        NorleNix.Common.debugPrint(Format(Now(), "yyyy-MM-dd HH:mm:ss.fff").ToString() + "Main_BigCycle", False)
        Try
            ' WorkNum is incremented before the Select, so a step that wants case N next stores
            ' N-1. Storing 0 makes the next call run case 1.
            NorleNix.Common.WorkNum += 1

            '如果要写配置，则不读取任何东西
            If Not NorleNix.Common.ComCmd.WriteJZData = 0 Then
                NorleNix.Common.WorkNum = 6   '跳过正常读操作
            End If

            ' Port settings are compared on every call, so a change to _BaudRate or _Parity is
            ' applied before this call sends anything. Nothing changes when they already match.
            If NorleNix.Common.COM.BaudRate <> NorleNix.Common._BaudRate Then
                NorleNix.Common.COM.BaudRate = NorleNix.Common._BaudRate
                NorleNix.Common.debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)

            End If
            If NorleNix.Common.COM.Parity <> NorleNix.Common._Parity Then
                NorleNix.Common.COM.Parity = NorleNix.Common._Parity
                NorleNix.Common.debugPrint("切换了_Parity @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
            End If
            Select Case NorleNix.Common.WorkNum
                ' Reset step, reached after any failure (WorkNum 0) and at start-up. It clears the
                ' listed request flags and sets ReadUcode. ReadJZData, ReadEventLog and
                ' ClrEventLog are not among the cleared flags. The next call always runs case 2.
                Case 1
                    NorleNix.Common.ComCmd.RConfig = False
                    NorleNix.Common.ComCmd.WConfig = False
                    NorleNix.Common.ComCmd.WriteClearFlash = False
                    NorleNix.Common.ComCmd.WriteChars = False
                    NorleNix.Common.ComCmd.RTimeByteData = False
                    NorleNix.Common.ComCmd.ReadUcode = True
                    NorleNix.Common.ComCmd.WriteJZData = 0
                    NorleNix.Common.ComCmd.RemoteControl = 0
                    NorleNix.Common.ComCmd.RData = 0
                    NorleNix.Common.ProgressBarShow(-1)   '隐藏

                    NorleNix.Common.ExitButtonShow(False)
                    ' Com_Refresh is raised only when no communication error is flagged. The
                    ' Return and the fall-through both end the call.
                    If Not NorleNix.Common.Com_Err Then NorleNix.Common.Com_Refresh = True : Return   '自动模式下刷新
                Case 2
                    ' 开始读 一字节数据
                    If Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_JianKong, 80, 0, -1, 100) = False Then
                        NorleNix.Common.WorkNum = 0
                        Return
                    End If
                    '赋值
                    Define_750.InData.CopyTo(Define_750.RealTimeByteData, 0)

                    '读实时数据监视信号
                    If NorleNix.Common.ComCmd.RTimeByteData = True Then
                        ' The 230-register monitor block is read only while RTimeByteData is set.
                        ' Otherwise RealTimeData keeps its previous contents.
                        If Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Monitor, 230, 0, -1, 100) = False Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        End If
                        Define_750.InData.CopyTo(Define_750.RealTimeData, 0)   '赋值
                    End If

                    ' The four alarm flags come from BitByteN on the first word of the 80-register
                    ' block, with N = 1, 3, 4 and 2. Each flag is written on both branches, so it
                    ' drops back to False as soon as its bit clears.
                    Dim OutDataTemp7 As UInt16 = Define_750.RealTimeByteData(0)
                    Dim NBitN7 As UInt16 = 1

                    If NorleNix.SharedFun.BitByteN(OutDataTemp7, NBitN7) Then
                        NorleNix.Common.公共停机报警 = True
                    Else
                        NorleNix.Common.公共停机报警 = False
                    End If

                    NBitN7 = 3
                    If NorleNix.SharedFun.BitByteN(OutDataTemp7, NBitN7) Then
                        NorleNix.Common.公共散热停机报警 = True
                    Else
                        NorleNix.Common.公共散热停机报警 = False
                    End If

                    NBitN7 = 4
                    If NorleNix.SharedFun.BitByteN(OutDataTemp7, NBitN7) Then
                        NorleNix.Common.公共故障怠速报警 = True
                    Else
                        NorleNix.Common.公共故障怠速报警 = False
                    End If

                    NBitN7 = 2
                    If NorleNix.SharedFun.BitByteN(OutDataTemp7, NBitN7) Then
                        NorleNix.Common.公共警告报警 = True
                    Else
                        NorleNix.Common.公共警告报警 = False
                    End If


                    ' While ReadGOVModconfig is set, the 4000 block's ReadModValue runs on every
                    ' poll pass, and its result is not checked.
                    If Define_750.ReadGOVModconfig = True Then
                        Define_750.BigConfig_4000.ReadModValue()
                    End If

                    ' Trace with interval 20 and times at 0: this pass reads and stores 0, then
                    ' the increment makes it 1. The next 20 passes raise times to 21 without
                    ' reading, and the pass that sees 21 reads again. ReadMonitorConfig's result
                    ' is ignored.
                    If NorleNix.Common.ComCmd.RMonitorConfig Then
                        '20个周期读一次
                        If NorleNix.Common.ComCmd.times <= 0 Or NorleNix.Common.ComCmd.times > interval Then
                            ReadMonitorConfig()
                            NorleNix.Common.ComCmd.times = 0
                        End If
                        NorleNix.Common.ComCmd.times = IIf(NorleNix.Common.ComCmd.times > interval, 0, NorleNix.Common.ComCmd.times + 1)      '计数一次
                    End If


                    ' Uses the same times counter as the block above. With both flags set, the
                    ' counter is stepped twice per pass. A read in the first block leaves times at
                    ' 1, so the two reads never fire on the same pass.
                    If NorleNix.Common.ComCmd.RMonitorConfigEngineType Then
                        '20个周期读一次
                        If NorleNix.Common.ComCmd.times <= 0 Or NorleNix.Common.ComCmd.times > interval Then
                            ReadMonitorConfigEngineType()  '从监视中读取
                            NorleNix.Common.ComCmd.times = 0
                        End If
                        NorleNix.Common.ComCmd.times = IIf(NorleNix.Common.ComCmd.times > interval, 0, NorleNix.Common.ComCmd.times + 1)      '计数一次
                    End If

                    ' Each stored value is one less than the case it selects. RConfig stores 2 for
                    ' case 3, WriteJZData stores 5 for case 6, RemoteControl stores 8 for case 9,
                    ' and no request stores 1, so case 2 polls again. Only the first true flag
                    ' wins; the rest wait for a later pass.
                    If NorleNix.Common.ComCmd.RConfig = True Then
                        NorleNix.Common.WorkNum = 2   '不读常规数据
                    ElseIf NorleNix.Common.ComCmd.WConfig = True Then
                        NorleNix.Common.WorkNum = 3   '不读常规数据
                    ElseIf NorleNix.Common.ComCmd.ReadJZData = True Then
                        NorleNix.Common.WorkNum = 4
                    ElseIf Not NorleNix.Common.ComCmd.WriteJZData = 0 Then
                        NorleNix.Common.WorkNum = 5   '不读常规数据
                    ElseIf NorleNix.Common.ComCmd.ReadEventLog = True Then
                        NorleNix.Common.WorkNum = 6 '不读常规数据
                    ElseIf NorleNix.Common.ComCmd.ClrEventLog = True Then
                        NorleNix.Common.WorkNum = 7  '不读常规数据
                    ElseIf Not NorleNix.Common.ComCmd.RemoteControl = 0 Then
                        NorleNix.Common.WorkNum = 8
                    Else
                        NorleNix.Common.WorkNum = 1
                    End If

                ' Cases 3 to 9 do not reset WorkNum on success. After one finishes, later calls
                ' step through the following cases, each doing nothing while its flag is clear,
                ' until Case Else stores 1.
                Case 3  '读模块配置
                    If NorleNix.Common.ComCmd.RConfig = False Then Return
                    ' The flag is cleared before reading, so a failed read is not retried on its
                    ' own; the request must be set again.
                    NorleNix.Common.ComCmd.RConfig = False
                    '读模块配置
                    Dim nName As Boolean = False
                    If ReadModConfig() = True Then

                        ' Compares the configuration name just read with the monitor name. A
                        ' difference raises Ev_ChangeTreeview after the refresh below.
                        If Not NorleNix.Common.ContrConfigName = NorleNix.Common.ContrMonitorName Then
                            nName = True '名字有变化
                        End If

                        NorleNix.Common.SetLabelText(NorleNix.Common.LableModeName, NorleNix.Common.ContrConfigName)

                        NorleNix.Common.ProgressBarShow(100)
                        ' Sleep blocks the thread running this cycle, so no polling happens during
                        ' these 450 ms.
                        Threading.Thread.Sleep(450)    ' 延时
                        NorleNix.Common.ReadValueFlag = True
                        NorleNix.Common.FromRefresh()
                        NorleNix.Common.ProgressBarShow(-1)   '隐藏
                        If nName Then RaiseEvent Ev_ChangeTreeview()
                        NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.读取配置完成))
                    Else
                        ' RConfig is already False here, and WorkNum 0 routes the next call
                        ' through case 1.
                        NorleNix.Common.WorkNum = 0
                    End If
                Case 4  '写配置
                    If NorleNix.Common.ComCmd.WConfig Then
                        ' ReadModulePassword is treated as three outcomes: communication failure,
                        ' wrong password, or any other result, which is taken as permission to
                        ' write.
                        Dim PWResult As Common_750.ReadPWResult = Common_750.ReadModulePassword()
                        Select Case PWResult
                            Case Common_750.ReadPWResult.通讯失败
                                '退出密码状态
                                NorleNix.Common.ComCmd.WConfig = False
                                MsgBox(Common_750.Info(ParaSet_750.info_Text.写入数据失败), MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Common_750.Info(ParaSet_750.info_Text.提示))
                                NorleNix.Common.debugPrint(Format(Now(), "yyyy-MM-dd HH:mm:ss.fff").ToString() + "写配置失败", False)
                            Case Common_750.ReadPWResult.密码错误
                                NorleNix.Common.ComCmd.WConfig = False
                                '输入密码错误，退出实时状态密码
                                NorleNix.Common.ProgressBar.Visible = False
                            Case Else
                                If WriteConfig() Then
                                    NorleNix.Common.ProgressBarShow(-1)   '隐藏
                                    NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.模块配置写入完成))
                                    NorleNix.Common.ComCmd.WConfig = False
                                Else
                                    NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.写入数据失败))
                                    ' WConfig stays set on this path, but WorkNum 0 sends the next
                                    ' call to case 1, which clears it.
                                    NorleNix.Common.WorkNum = 0
                                End If
                        End Select
                    End If
                Case 5   '读校准值
                    ' Neither this case nor case 1 clears ReadJZData. While it stays set, each
                    ' dispatch in case 2 comes back here.
                    If NorleNix.Common.ComCmd.ReadJZData Then   '开始 读校准值
                        '读取9000---9054
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Adjust_9000, 55, 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        Else
                            ' Copies indexes 0 to 54 of the 55-register reply out of InData before
                            ' the single-register reads below overwrite InData(0).
                            For i_temp As Integer = 0 To 54 Step 1
                                Define_750.JZCSData(i_temp) = Define_750.InData(i_temp)
                            Next i_temp
                        End If
                        '读取2101        导速器型号
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Config_2500 + 101, 1, 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        Else
                            ' Each single-register reply is stored under the same ConfigList index
                            ' as its offset from Addr_Config_2500 (101, 151, 201, 251). This keeps
                            ' the list index equal to the register offset.
                            Define_750.BigConfig_2500.ConfigList(101).ModValue = Define_750.InData(0)
                        End If
                        '读取2151        供电类型
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Config_2500 + 151, 1, 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        Else
                            Define_750.BigConfig_2500.ConfigList(151).ModValue = Define_750.InData(0)
                        End If
                        '读取2201        小数点位数
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Config_2500 + 201, 1, 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        Else
                            Define_750.BigConfig_2500.ConfigList(201).ModValue = Define_750.InData(0)
                        End If
                        '读取2251        过速1速率门限
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Mod_Enum_750.Addr_Config_2500 + 251, 1, 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0
                            Return
                        Else
                            Define_750.BigConfig_2500.ConfigList(251).ModValue = Define_750.InData(0)
                        End If

                        ' JZCSFlag is set only after all five reads succeed. An earlier failure
                        ' returns with some ConfigList values already updated.
                        NorleNix.Common.JZCSFlag = True
                    End If
                Case 6   '控制数据写寄存器

                    ' Reached when the top of the cycle forces WorkNum to 6, or by dispatch from
                    ' case 2. It returns at once if no write is pending.
                    If NorleNix.Common.ComCmd.WriteJZData = 0 Then Return

                    ' Both failure outcomes clear WriteJZData and JZFFFFEnable and set WorkNum to
                    ' 0, so the buffer is dropped rather than retried.
                    Select Case Common_750.ReadModulePassword()
                        Case Common_750.ReadPWResult.通讯失败   '说明不在密码状态
                            NorleNix.Common.WorkNum = 0
                            NorleNix.Common.ComCmd.WriteJZData = 0
                            MsgBox(Common_750.Info(ParaSet_750.info_Text.写入数据失败), MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Common_750.Info(ParaSet_750.info_Text.提示))
                            NorleNix.Common.debugPrint(Format(Now(), "yyyy-MM-dd HH:mm:ss.fff").ToString() + "写配置失败", False)
                            Define_750.JZFFFFEnable = False

                        Case Common_750.ReadPWResult.密码错误     '不能写控制数据
                            NorleNix.Common.WorkNum = 0
                            NorleNix.Common.ComCmd.WriteJZData = 0
                            NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.密码错误或无权操作))
                            Define_750.JZFFFFEnable = False

                        Case Else
                            ' Writes each buffer entry with function 6 to the low 16 bits of
                            ' WriteJZData plus the entry's index. For example, a base of 100 and
                            ' index 2 give register 102.
                            For i_temp As Integer = 0 To UBound(Define_750.JZDataBuf)
                                ' Entries equal to &HFFFF are skipped unless JZFFFFEnable is set,
                                ' so by default those registers are not written at all.
                                If Define_750.JZDataBuf(i_temp) = &HFFFF And Not Define_750.JZFFFFEnable Then Continue For

                                If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 6, CType(NorleNix.Common.ComCmd.WriteJZData And &HFFFF, UInt16) + i_temp, Define_750.JZDataBuf(i_temp), 0, -1, 100) Then
                                    NorleNix.Common.WorkNum = 0
                                    NorleNix.Common.ComCmd.WriteJZData = 0
                                    Define_750.JZFFFFEnable = False
                                    Return    '有一个 没写成功就 停止写入
                                End If
                            Next
                            ' JZFFFFEnable is reset on every path after the password check, so
                            ' permission to write &HFFFF lasts for one write request only.
                            Define_750.JZFFFFEnable = False  '通过全局变量, 来解决写0xFFFF状态
                            ' WorkNum stays 6 on success, so the next call moves on to case 7.
                            NorleNix.Common.ComCmd.WriteJZData = 0
                    End Select

                Case 7  '读历史记录数据

                    If Not NorleNix.Common.ComCmd.ReadEventLog Then Return
                    ' ReadEventLog is cleared on both outcomes, so a failed read is not retried.
                    ' Only a success refreshes the event form.
                    If Mod_Event.ReadEventlogF Then  '通讯成功
                        NorleNix.Common.ComCmd.ReadEventLog = False
                        NorleNix.Common.ProgressBarShow(-1)   '隐藏
                        NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.读历史记录成功))
                        '更新显示内容
                        If TypeOf NorleNix.Common.fr Is Frm_Event Then
                            Dim form As Frm_Event = CType(NorleNix.Common.fr, Frm_Event)
                            form.UI_ReadLog()
                        End If
                    Else  '通讯失败
                        NorleNix.Common.ComCmd.ReadEventLog = False
                        NorleNix.Common.ProgressBarShow(-1)   '隐藏
                        NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.读历史记录失败))
                    End If

                Case 8  '清除历史记录数据

                    If Not NorleNix.Common.ComCmd.ClrEventLog Then Return
                    ' Clearing the log requires the password check. ClrEventLog is cleared on
                    ' every outcome below.
                    Select Case Common_750.ReadModulePassword()
                        Case Common_750.ReadPWResult.通讯失败
                            NorleNix.Common.ComCmd.ClrEventLog = False
                            NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.清除历史记录失败))
                            NorleNix.Common.debugPrint(Format(Now(), "yyyy-MM-dd HH:mm:ss.fff").ToString() + "写配置失败", False)
                        Case Common_750.ReadPWResult.密码错误
                            NorleNix.Common.ComCmd.ClrEventLog = False
                            NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.密码错误或无权操作))
                        Case Else
                            If Mod_Event.ClearEvent Then
                                NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.清除历史记录成功))
                                '删除历史数据
                                If TypeOf NorleNix.Common.fr Is Frm_Event Then
                                    Dim form As Frm_Event = CType(NorleNix.Common.fr, Frm_Event)
                                    form.ClearDatagridView()
                                End If
                            Else
                                NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.清除历史记录失败))
                            End If
                            NorleNix.Common.ComCmd.ClrEventLog = False
                    End Select

                Case 9 '远程遥控
                    If NorleNix.Common.ComCmd.RemoteControl = 0 Then
                        Return
                    End If
                    ' RemoteContorlFlag picks how the command is sent. 0 writes the coil at
                    ' Addr_Fun_05 + RemoteControl - 1 with value 0; -1 writes a register; -2 and
                    ' -3 check the password first; any other value writes &HFF00. Under Modbus
                    ' function 5, &HFF00 switches a coil on and 0 switches it off. RemoteControl
                    ' is 1-based, so 3 addresses Addr_Fun_05 + 2.
                    If NorleNix.Common.RemoteContorlFlag = 0 Then '从监视界面进入，密码不用输入
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 5, CType(Mod_Enum_750.Addr_Fun_05 + NorleNix.Common.ComCmd.RemoteControl - 1, UInt16), 0, 0, -1, 100) Then
                            '启动遥控
                            NorleNix.Common.WorkNum = 0 ' 出错后，退回空闲状态
                            Return
                        End If
                    ElseIf NorleNix.Common.RemoteContorlFlag = -1 Then '从设置参数界面进入，密码已经另外处理
                        ' With flag -1, function 6 uses RemoteControl - 1 as an absolute register
                        ' address, not an offset from Addr_Fun_05, and RemoteContorlValue as the
                        ' data.
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 6, CType(NorleNix.Common.ComCmd.RemoteControl - 1, UInt16), CType(NorleNix.Common.RemoteContorlValue, UInt16), 0, -1, 100) Then
                            NorleNix.Common.WorkNum = 0 ' 出错后，退回空闲状态
                            Return
                        End If
                    ElseIf (NorleNix.Common.RemoteContorlFlag = -2 Or NorleNix.Common.RemoteContorlFlag = -3) Then '需先进行密码验证
                        Select Case Common_750.ReadModulePassword()
                            Case Common_750.ReadPWResult.通讯失败
                                ' Password failures clear both RemoteControl and RemoteContorlFlag
                                ' and return before the flag would be set to 1.
                                NorleNix.Common.ComCmd.RemoteControl = 0
                                NorleNix.Common.RemoteContorlFlag = 0
                                NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.写入数据失败))
                                Return
                            Case Common_750.ReadPWResult.密码错误
                                NorleNix.Common.ComCmd.RemoteControl = 0
                                NorleNix.Common.RemoteContorlFlag = 0
                                NorleNix.Common.MsgboxShow(Common_750.Info(ParaSet_750.info_Text.密码错误或无权操作))
                                Return
                            Case Else
                                ' Flag -3 sends 43690 and flag -2 sends &HFF00, both to the same
                                ' coil address.
                                If NorleNix.Common.RemoteContorlFlag = -3 Then
                                    If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 5, CType(Mod_Enum_750.Addr_Fun_05 + NorleNix.Common.ComCmd.RemoteControl - 1, UInt16), 43690, 0, -1, 100) Then
                                        '启动遥控
                                        NorleNix.Common.WorkNum = 0 ' 出错后，退回空闲状态
                                        Return
                                    End If
                                Else
                                    If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 5, CType(Mod_Enum_750.Addr_Fun_05 + NorleNix.Common.ComCmd.RemoteControl - 1, UInt16), &HFF00, 0, -1, 100) Then
                                        '启动遥控
                                        NorleNix.Common.WorkNum = 0 ' 出错后，退回空闲状态
                                        Return
                                    End If
                                End If
                        End Select
                    Else ' 进入远程状态后，遥控按键动作
                        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, 5, CType(Mod_Enum_750.Addr_Fun_05 + NorleNix.Common.ComCmd.RemoteControl - 1, UInt16), &HFF00, 0, -1, 100) Then
                            '启动遥控
                            NorleNix.Common.WorkNum = 0 ' 出错后，退回空闲状态
                            Return
                        End If
                    End If
                    ' Any successful send leaves RemoteContorlFlag at 1, so later commands take
                    ' the last Else branch and write &HFF00 without a password check. On a failed
                    ' write, RemoteControl stays set, but WorkNum 0 sends the next call to case 1,
                    ' which clears it.
                    NorleNix.Common.RemoteContorlFlag = 1
                    NorleNix.Common.ComCmd.RemoteControl = 0

                Case Else
                    ' Catches 10, reached after case 9, and any other unmatched value. Storing 1
                    ' makes the next call poll in case 2.
                    NorleNix.Common.WorkNum = 1

            End Select
        Catch ex As Exception
            ' The exception is only logged. WorkNum keeps whatever value it had, so the next call
            ' advances to the following case instead of retrying.
            NorleNix.Common.debugPrint(ex.ToString(), False)
        End Try

    End Sub

    ''' <summary>
    ''' Passes the value to the shared progress bar. In this module, -1 is used to hide it.
    ''' </summary>
    Public Sub SetProgressBarValue(value As Integer)
        NorleNix.Common.ProgressBarShow(value)
    End Sub


#Region "函数 读取LoopDataModeV12"
    Public Event Ev_Set_fr_From As NorleNix.Common.De_Set_fr_From            '单向事件

    ''' <summary>
    ''' Raised by case 3 of Main_BigCycle when the configuration name read from the module differs
    ''' from ContrMonitorName.
    ''' </summary>
    Public Event Ev_ChangeTreeview As NorleNix.Common.De_ChangeTreeview


    ''' <summary>
    ''' Reads the ten configuration blocks in a fixed order, 2000 through 4500. On the first failure
    ''' it hides the progress bar and exit button and returns False. WriteConfigNow shows the exit
    ''' button and switches the progress values to 5–40 instead of 20–98. Main_BigCycle calls this
    ''' without the argument.
    ''' </summary>
    Public Function ReadModConfig(Optional ByVal WriteConfigNow As Boolean = False) As Boolean
        Dim LContrGeneralIsChange As Boolean = False
        '读模块配置
        NorleNix.Common.ProgressBarShow(5)
        If WriteConfigNow Then NorleNix.Common.ExitButtonShow(True)    '在写配置时，不能退出
        If Define_750.BigConfig_2000.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(5)
            Else
                NorleNix.Common.ProgressBarShow(20)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If

        If Define_750.BigConfig_2100.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(10)
            Else
                NorleNix.Common.ProgressBarShow(30)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If


        If Define_750.BigConfig_2300.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(13)
            Else
                NorleNix.Common.ProgressBarShow(40)
            End If
            ' After the 2300 block reads, entries 4 to 9 get their ModValue copied into
            ' IndataValue. Other entries and other blocks are left as ReadConfig set them.
            Define_750.BigConfig_2300.ConfigList(4).IndataValue = Define_750.BigConfig_2300.ConfigList(4).ModValue
            Define_750.BigConfig_2300.ConfigList(5).IndataValue = Define_750.BigConfig_2300.ConfigList(5).ModValue
            Define_750.BigConfig_2300.ConfigList(6).IndataValue = Define_750.BigConfig_2300.ConfigList(6).ModValue
            Define_750.BigConfig_2300.ConfigList(7).IndataValue = Define_750.BigConfig_2300.ConfigList(7).ModValue
            Define_750.BigConfig_2300.ConfigList(8).IndataValue = Define_750.BigConfig_2300.ConfigList(8).ModValue
            Define_750.BigConfig_2300.ConfigList(9).IndataValue = Define_750.BigConfig_2300.ConfigList(9).ModValue
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If


        If Define_750.BigConfig_2500.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(15)

            Else
                NorleNix.Common.ProgressBarShow(50)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If

        If Define_750.BigConfig_3500.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(20)
            Else
                NorleNix.Common.ProgressBarShow(60)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If
        If Define_750.BigConfig_3800.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(25)
            Else
                NorleNix.Common.ProgressBarShow(70)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If

        ' The 4000 block reports the same progress values as the 3800 block (25 or 70), so the bar
        ' does not move at this step.
        If Define_750.BigConfig_4000.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(25)
            Else
                NorleNix.Common.ProgressBarShow(70)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If
        If Define_750.BigConfig_4100.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(30)

            Else
                NorleNix.Common.ProgressBarShow(90)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If
        If Define_750.BigConfig_4300.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(35)

            Else
                NorleNix.Common.ProgressBarShow(95)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If
        If Define_750.BigConfig_4500.ReadConfig Then
            If WriteConfigNow Then
                NorleNix.Common.ProgressBarShow(40)

            Else
                NorleNix.Common.ProgressBarShow(98)
            End If
        Else
            NorleNix.Common.ProgressBarShow(-1)   '隐藏
            NorleNix.Common.ExitButtonShow(False)
            Return False
        End If
        ' Every block failure returns before this point, so GetMod_string is reached only after
        ' all ten blocks have been read.
        Mod_RWWord.GetMod_string()  '只有 所有 字符串 读完 才能 读 组态画面上字符串
        Return True
    End Function

    ''' <summary>
    ''' Reads the single register at the address of the first 2100 entry and stores it in that
    ''' entry's ModValue. Case 2 calls this on the times schedule and ignores the result.
    ''' </summary>
    Public Function ReadMonitorConfigEngineType() As Boolean

        If Common_750.ReadWriteData(NorleNix.Common.ModAddr, 3, Define_750.BigConfig_2100.ConfigList(0).Address, 1, 0, -1, 100) Then
            Define_750.BigConfig_2100.ConfigList(0).ModValue = Define_750.InData(0) '保存
            Return True
        End If
        Return False

    End Function


    ''' <summary>
    ''' Refreshes, through ReadModValue, only the blocks used while polling (2100, 2500, 3500, 3800,
    ''' 4500), stopping at the first failure. Blocks 2000, 2300, 4000, 4100 and 4300 are not
    ''' touched.
    ''' </summary>
    Public Function ReadMonitorConfig() As Boolean

        If Not Define_750.BigConfig_2100.ReadModValue Then Return False

        If Not Define_750.BigConfig_2500.ReadModValue Then Return False

        If Not Define_750.BigConfig_3500.ReadModValue Then Return False

        If Not Define_750.BigConfig_3800.ReadModValue Then Return False

        If Not Define_750.BigConfig_4500.ReadModValue Then Return False
        Mod_RWWord.GetMod_string()  '只有 所有 字符串 读完 才能 读 组态画面上字符串
        Return True

    End Function

    ''' <summary>
    ''' Runs in two phases: ReadModValue on all ten blocks, then WriteConfig on each in the same
    ''' order. A read-phase failure returns before anything is written. A write-phase failure stops
    ''' at that block, with earlier blocks already written. The bar stays visible on failure until
    ''' case 1 hides it.
    ''' </summary>
    Public Function WriteConfig() As Boolean

        '读模块配置
        If Define_750.BigConfig_2000.ReadModValue Then
            NorleNix.Common.ProgressBarShow(5)
        Else
            Return False
        End If
        If Define_750.BigConfig_2100.ReadModValue Then
            NorleNix.Common.ProgressBarShow(10)
        Else
            Return False
        End If
        If Define_750.BigConfig_2300.ReadModValue Then
            NorleNix.Common.ProgressBarShow(15)
        Else
            Return False
        End If
        If Define_750.BigConfig_2500.ReadModValue Then
            NorleNix.Common.ProgressBarShow(20)
        Else
            Return False
        End If

        If Define_750.BigConfig_3500.ReadModValue Then
            NorleNix.Common.ProgressBarShow(30)
        Else
            Return False
        End If
        If Define_750.BigConfig_3800.ReadModValue Then
            NorleNix.Common.ProgressBarShow(35)
        Else
            Return False
        End If

        If Define_750.BigConfig_4000.ReadModValue Then
            NorleNix.Common.ProgressBarShow(50)
        Else
            Return False
        End If
        If Define_750.BigConfig_4100.ReadModValue Then
            NorleNix.Common.ProgressBarShow(50)
        Else
            Return False
        End If
        If Define_750.BigConfig_4300.ReadModValue Then
            NorleNix.Common.ProgressBarShow(50)
        Else
            Return False
        End If
        If Define_750.BigConfig_4500.ReadModValue Then
            NorleNix.Common.ProgressBarShow(50)
        Else
            Return False
        End If


        '写入
        If Not Define_750.BigConfig_2000.WriteConfig(50, 5) Then Return False

        ' The first argument continues from the 50 where the read phase stopped: 2100 and 2300
        ' share 55, and the last three blocks share 85.
        If Not Define_750.BigConfig_2100.WriteConfig(55, 5) Then Return False

        If Not Define_750.BigConfig_2300.WriteConfig(55, 5) Then Return False

        If Not Define_750.BigConfig_2500.WriteConfig(65, 5) Then Return False
        If Not Define_750.BigConfig_3500.WriteConfig(70, 5) Then Return False
        If Not Define_750.BigConfig_3800.WriteConfig(75, 5) Then Return False
        If Not Define_750.BigConfig_4000.WriteConfig(80, 5) Then Return False
        If Not Define_750.BigConfig_4100.WriteConfig(85, 5) Then Return False
        If Not Define_750.BigConfig_4300.WriteConfig(85, 5) Then Return False
        If Not Define_750.BigConfig_4500.WriteConfig(85, 5) Then Return False

        ' True only when all ten blocks were read and then written without a failure.
        Return True

    End Function

#End Region

End Module
