' Refreshes a monitoring form from shared real-time data and configuration lists on every tick of
' Timer1. Each tick sets the ComCmd request flags, then either fills every reading with a
' placeholder or formats the current values, I/O states and names. Load starts the timer and sets
' the same flags; FormClosed clears them, so the requests last only while the form is open. Labels
' and picture boxes are filled only from module-level arrays (RealTimeData, RealTimeByteData, the
' BigConfig lists and Config_string), which this form reads but does not write.
Imports NorleNix.SharedFun
Imports NorleNix.Common
Imports HEM750.Define_750

Partial Public Class frmWatch1
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Label17 is refreshed before the error check, so it updates even on ticks that end early
        ' with placeholders.
        Label17.Text = GetTempValue(&HFFEE, 0)

        ' The two requests are set on every tick, not only in Load, so they are raised again each
        ' period until FormClosed clears them.
        ComCmd.RTimeByteData = True
        ComCmd.RMonitorConfig = True
        ' On either error flag, or when the monitor name differs from the configured name, every
        ' reading shows "- - -", names revert to the built-in defaults and indicators go to their
        ' off images, and the sub exits before any live data is read.
        If ComData_Err = True Or Com_Err = True Or ContrMonitorName <> ContrConfigName Then
            Label31.Text = "- - -"
            Label32.Text = "- - -"
            Label33.Text = "- - -"
            Label34.Text = "- - -"
            Label35.Text = "- - -"
            Label36.Text = "- - -"
            Label37.Text = "- - -"
            Label38.Text = "- - -"
            Label39.Text = "- - -"
            Label40.Text = "- - -"
            PictureBox4.Image = My.Resources.急停_合
            Label131.Text = "- - -"
            Label133.Text = "- - -"
            Label135.Text = "- - -"
            Label137.Text = "- - -"
            Label139.Text = "- - -"
            Label141.Text = "- - -"
            Label143.Text = "- - -"
            Label145.Text = "- - -"
            Label147.Text = "- - -"
            Label149.Text = "- - -"
            Label151.Text = "- - -"
            Label153.Text = "- - -"
            Label155.Text = "- - -"

            Label65.Text = GetStr(UseStr.可编程输入口1)
            Label64.Text = GetStr(UseStr.可编程输入口2)
            Label63.Text = GetStr(UseStr.可编程输入口3)
            Label62.Text = GetStr(UseStr.可编程输入口4)
            Label29.Text = GetStr(UseStr.可编程输入口5)
            Label24.Text = GetStr(UseStr.可编程输入口6)
            Label27.Text = GetStr(UseStr.可编程输入口7)
            Label28.Text = GetStr(UseStr.可编程输入口8)
            Label30.Text = GetStr(UseStr.可编程输入口9)

            Dim picSwitch As PictureBox
            ' Panel5 must hold only PictureBox controls, because the loop variable is typed
            ' PictureBox and each child is cast to it.
            For Each picSwitch In Panel5.Controls
                picSwitch.Image = My.Resources.开关_断
            Next

            Label74.Text = GetStr(UseStr.可编程输出口1)
            Label73.Text = GetStr(UseStr.可编程输出口2)
            Label72.Text = GetStr(UseStr.可编程输出口3)
            Label71.Text = GetStr(UseStr.可编程输出口4)
            Label70.Text = GetStr(UseStr.可编程输出口5)
            Label69.Text = GetStr(UseStr.可编程输出口6)
            Label18.Text = GetStr(UseStr.可编程输出口7)
            Label19.Text = GetStr(UseStr.可编程输出口8)
            Label22.Text = GetStr(UseStr.可编程输出口9)
            Label23.Text = GetStr(UseStr.可编程输出口10)
            Label1.Text = GetStr(UseStr.燃油继电器输出)
            Label16.Text = GetStr(UseStr.起动继电器输出)

            Dim picLed As PictureBox
            ' Same rule as Panel5: every child of Panel2 must be a PictureBox.
            For Each picLed In Panel2.Controls
                picLed.Image = My.Resources.Gray_ULight
            Next

            Label13.Text = GetStr(UseStr.可编程传感器1)
            Label10.Text = GetStr(UseStr.可编程传感器2)
            Label5.Text = GetStr(UseStr.可编程传感器3)
            Label3.Text = GetStr(UseStr.可编程传感器4)
            Label2.Text = GetStr(UseStr.可编程传感器5)

            Label130.Text = GetStr(UseStr.维护计时1)
            Label134.Text = GetStr(UseStr.维护计时2)
            Label136.Text = GetStr(UseStr.维护计时3)
            Label138.Text = GetStr(UseStr.维护计时4)
            Label140.Text = GetStr(UseStr.维护计时5)
            Exit Sub
        End If

        ' Three consecutive RealTimeData entries make one colon-separated value: the first takes
        ' as many digits as it needs, the other two are padded to two digits. For example 125, 7
        ' and 3 become "125:07:03". The five labels here use entries 120 to 134 in steps of three.
        Label131.Text = Format(RealTimeData(120), "######0:") & Format(RealTimeData(121), "00:") & Format(RealTimeData(122), "00")
        Label133.Text = Format(RealTimeData(123), "######0:") & Format(RealTimeData(124), "00:") & Format(RealTimeData(125), "00")
        Label135.Text = Format(RealTimeData(126), "######0:") & Format(RealTimeData(127), "00:") & Format(RealTimeData(128), "00")
        Label137.Text = Format(RealTimeData(129), "######0:") & Format(RealTimeData(130), "00:") & Format(RealTimeData(131), "00")
        Label139.Text = Format(RealTimeData(132), "######0:") & Format(RealTimeData(133), "00:") & Format(RealTimeData(134), "00")

        ' The next eight labels follow the same three-entry pattern from entry 150 up to entry
        ' 173.
        Label141.Text = Format(RealTimeData(150), "######0:") & Format(RealTimeData(151), "00:") & Format(RealTimeData(152), "00")
        Label143.Text = Format(RealTimeData(153), "######0:") & Format(RealTimeData(154), "00:") & Format(RealTimeData(155), "00")
        Label145.Text = Format(RealTimeData(156), "######0:") & Format(RealTimeData(157), "00:") & Format(RealTimeData(158), "00")
        Label147.Text = Format(RealTimeData(159), "######0:") & Format(RealTimeData(160), "00:") & Format(RealTimeData(161), "00")
        Label149.Text = Format(RealTimeData(162), "######0:") & Format(RealTimeData(163), "00:") & Format(RealTimeData(164), "00")
        Label151.Text = Format(RealTimeData(165), "######0:") & Format(RealTimeData(166), "00:") & Format(RealTimeData(167), "00")
        Label153.Text = Format(RealTimeData(168), "######0:") & Format(RealTimeData(169), "00:") & Format(RealTimeData(170), "00")
        Label155.Text = Format(RealTimeData(171), "######0:") & Format(RealTimeData(172), "00:") & Format(RealTimeData(173), "00")

        ' Readings come from even RealTimeData entries 22 to 40, one per label from Label31 to
        ' Label40.
        Label31.Text = GetPressMPaValue(RealTimeData(22), 0, False)
        Label32.Text = GetPressMPaValue(RealTimeData(24), 0, False)
        ' ConfigList(200) picks the unit for the reading in entry 26: mode 3 shows a level, mode 2
        ' a pressure, and any other mode, zero included, a temperature. Entries 28, 34, 38 and 40
        ' use the same rule with config entries 250, 400, 500 and 550.
        If BigConfig_2500.ConfigList(200).ModValue = 3 Then
            Label33.Text = GetLevelValue(RealTimeData(26))
        ElseIf BigConfig_2500.ConfigList(200).ModValue = 2 Then
            Label33.Text = GetPressMPaValue(RealTimeData(26), 0, False)
        Else
            Label33.Text = GetTempValue(RealTimeData(26), 0)
        End If

        If BigConfig_2500.ConfigList(250).ModValue = 3 Then
            Label34.Text = GetLevelValue(RealTimeData(28))
        ElseIf BigConfig_2500.ConfigList(250).ModValue = 2 Then
            Label34.Text = GetPressMPaValue(RealTimeData(28), 0, False)
        Else
            Label34.Text = GetTempValue(RealTimeData(28), 0)
        End If

        Label35.Text = GetTempValue(RealTimeData(30), 0)
        Label36.Text = GetTempValue(RealTimeData(32), 0)
        If BigConfig_2500.ConfigList(400).ModValue = 3 Then
            Label37.Text = GetLevelValue(RealTimeData(34))
        ElseIf BigConfig_2500.ConfigList(400).ModValue = 2 Then
            Label37.Text = GetPressMPaValue(RealTimeData(34), 0, False)
        Else
            Label37.Text = GetTempValue(RealTimeData(34), 0)
        End If


        Label38.Text = GetPressMPaValue(RealTimeData(36), 0, False)
        If BigConfig_2500.ConfigList(500).ModValue = 3 Then
            Label39.Text = GetLevelValue(RealTimeData(38))
        ElseIf BigConfig_2500.ConfigList(500).ModValue = 2 Then
            Label39.Text = GetPressMPaValue(RealTimeData(38), 0, False)
        Else
            Label39.Text = GetTempValue(RealTimeData(38), 0)
        End If

        If BigConfig_2500.ConfigList(550).ModValue = 3 Then
            Label40.Text = GetLevelValue(RealTimeData(40))
        ElseIf BigConfig_2500.ConfigList(550).ModValue = 2 Then
            Label40.Text = GetPressMPaValue(RealTimeData(40), 0, False)
        Else
            Label40.Text = GetTempValue(RealTimeData(40), 0)
        End If

        ' A non-empty custom sensor name replaces the built-in name. IIf evaluates both branches,
        ' so GetStr is called even when the custom name wins.
        Label13.Text = IIf(Config_string.可编程传感器1自定义名称.Equals("") = False, Config_string.可编程传感器1自定义名称, GetStr(UseStr.可编程传感器1))
        Label10.Text = IIf(Config_string.可编程传感器2自定义名称.Equals("") = False, Config_string.可编程传感器2自定义名称, GetStr(UseStr.可编程传感器2))
        Label5.Text = IIf(Config_string.可编程传感器3自定义名称.Equals("") = False, Config_string.可编程传感器3自定义名称, GetStr(UseStr.可编程传感器3))
        Label3.Text = IIf(Config_string.可编程传感器4自定义名称.Equals("") = False, Config_string.可编程传感器4自定义名称, GetStr(UseStr.可编程传感器4))
        Label2.Text = IIf(Config_string.可编程传感器5自定义名称.Equals("") = False, Config_string.可编程传感器5自定义名称, GetStr(UseStr.可编程传感器5))

        ' Input indices 1 to 9 map to PictureBox37 down to PictureBox29, in reverse order of the
        ' box numbers.
        SetInput(&H41, 1, PictureBox37)
        SetInput(&H41, 2, PictureBox36)
        SetInput(&H41, 3, PictureBox35)
        SetInput(&H41, 4, PictureBox34)
        SetInput(&H41, 5, PictureBox33)
        SetInput(&H41, 6, PictureBox32)
        SetInput(&H41, 7, PictureBox31)
        SetInput(&H41, 8, PictureBox30)
        SetInput(&H41, 9, PictureBox29)

        ' Subtracting the base address &H41 turns an input's address into a ConfigList index.
        ' Inputs are &HF apart, so input 1 is index 0 and input 3 is &H5F - &H41 = 30.
        Label65.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H41 - &H41).ModValue, Config_string.输入口1自定义名称) ' 可编程输入口1
        Label64.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H50 - &H41).ModValue, Config_string.输入口2自定义名称) '可编程输入口2
        Label63.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H5F - &H41).ModValue, Config_string.输入口3自定义名称) ' 可编程输入口3
        Label62.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H6E - &H41).ModValue, Config_string.输入口4自定义名称) ' 可编程输入口4
        Label29.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H7D - &H41).ModValue, Config_string.输入口5自定义名称) ' 可编程输入口5
        Label24.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H8C - &H41).ModValue, Config_string.输入口6自定义名称) ' 可编程输入口6
        Label27.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H9B - &H41).ModValue, Config_string.输入口7自定义名称) ' 可编程输入口7
        Label28.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&HAA - &H41).ModValue, Config_string.输入口8自定义名称) ' 可编程输入口8
        Label30.Text = getInputName(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&HB9 - &H41).ModValue, Config_string.输入口9自定义名称) ' 可编程输入口9


        Dim ModValue As UInt16
        Dim Temp As String

        ModValue = BigConfig_3500.ConfigList(&H41 - &H41).ModValue
        ' For input 1, the custom name replaces the configured function text only when its
        ' function code is 0 and the name is non-empty.
        If (ModValue = 0) And (Config_string.输入口1自定义名称 <> "") Then
            Temp = Config_string.输入口1自定义名称
        Else
            Temp = GetDisplayStr(Input_C, Input_TW, Input_E, BigConfig_3500.ConfigList(&H41 - &H41).ModValue)
        End If

        ' Bit 0 of RealTimeByteData(65) selects the image. The error path shows the same image as
        ' a set bit.
        If BitState(RealTimeByteData(65), 0) = True Then
            PictureBox4.Image = My.Resources.急停_合
        Else
            PictureBox4.Image = My.Resources.急停_断
        End If

        ' Outputs sit two addresses apart from base &H6A, so output 1 is index 1 and output 10 is
        ' &H7D - &H6A = 19.
        Label74.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H6B - &H6A).ModValue) ' 可编程输出口1
        Label73.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H6D - &H6A).ModValue) '可编程输出口2
        Label72.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H6F - &H6A).ModValue) ' 可编程输出口3
        Label71.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H71 - &H6A).ModValue) ' 可编程输出口4
        Label70.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H73 - &H6A).ModValue) ' 可编程输出口5
        Label69.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H75 - &H6A).ModValue) ' 可编程输出口6
        Label18.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H77 - &H6A).ModValue) ' 可编程输出口7
        Label19.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H79 - &H6A).ModValue) ' 可编程输出口8
        Label22.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H7B - &H6A).ModValue) ' 可编程输出口9
        Label23.Text = GetDisplayStr(Output_C, Output_TW, Output_E, BigConfig_3800.ConfigList(&H7D - &H6A).ModValue) ' 可编程输出口10

        ' LED indices 2 to 11 map to PictureBox79 down to PictureBox70, matching outputs 1 to 10
        ' in the label order above.
        SetLed(&H45, 2, PictureBox79, True)
        SetLed(&H45, 3, PictureBox78, True)
        SetLed(&H45, 4, PictureBox77, True)
        SetLed(&H45, 5, PictureBox76, True)
        SetLed(&H45, 6, PictureBox75, True)
        SetLed(&H45, 7, PictureBox74, True)
        SetLed(&H45, 8, PictureBox73, True)
        SetLed(&H45, 9, PictureBox72, True)
        SetLed(&H45, 10, PictureBox71, True)
        SetLed(&H45, 11, PictureBox70, True)

        ' Indices 0 and 1 drive PictureBox1 and PictureBox2, next to Label1 and Label16, which the
        ' error path sets to the fuel and start relay names.
        SetLed(&H45, 0, PictureBox1, True)
        SetLed(&H45, 1, PictureBox2, True)

        ' Each button pair is driven by the function code of the same BigConfig_3800 entry used
        ' for the matching output label, so a label and its buttons always reflect the same
        ' configuration.
        RemoteOutput(BigConfig_3800.ConfigList(&H6B - &H6A).ModValue, Button1, Button2) '燃油输出
        RemoteOutput(BigConfig_3800.ConfigList(&H6D - &H6A).ModValue, Button3, Button4) '启动输出
        RemoteOutput(BigConfig_3800.ConfigList(&H6F - &H6A).ModValue, Button5, Button6) '  可编程继电器输出3
        RemoteOutput(BigConfig_3800.ConfigList(&H71 - &H6A).ModValue, Button7, Button8) '  可编程继电器输出4
        RemoteOutput(BigConfig_3800.ConfigList(&H73 - &H6A).ModValue, Button9, Button10)  '  可编程继电器输出5
        RemoteOutput(BigConfig_3800.ConfigList(&H75 - &H6A).ModValue, Button11, Button12) '  可编程继电器输出6
        RemoteOutput(BigConfig_3800.ConfigList(&H77 - &H6A).ModValue, Button13, Button14) '  可编程继电器输出7
        RemoteOutput(BigConfig_3800.ConfigList(&H79 - &H6A).ModValue, Button15, Button16) '  可编程继电器输出8
        RemoteOutput(BigConfig_3800.ConfigList(&H7B - &H6A).ModValue, Button17, Button18) '  可编程继电器输出9
        RemoteOutput(BigConfig_3800.ConfigList(&H7D - &H6A).ModValue, Button19, Button20) ' 可编程继电器输出10

        '------------------维护计时------------------------
        Label130.Text = IIf(Config_string.维护设置1自定义名称 <> "", Config_string.维护设置1自定义名称, GetStr(UseStr.维护计时1))
        ' As with the first maintenance entry, a non-empty custom name takes precedence over the
        ' built-in text.
        Label134.Text = IIf(Config_string.维护设置2自定义名称 <> "", Config_string.维护设置2自定义名称, GetStr(UseStr.维护计时2))
        Label136.Text = IIf(Config_string.维护设置3自定义名称 <> "", Config_string.维护设置3自定义名称, GetStr(UseStr.维护计时3))
        Label138.Text = IIf(Config_string.维护设置4自定义名称 <> "", Config_string.维护设置4自定义名称, GetStr(UseStr.维护计时4))
        Label140.Text = IIf(Config_string.维护设置5自定义名称 <> "", Config_string.维护设置5自定义名称, GetStr(UseStr.维护计时5))
    End Sub

    Private Sub PicLed4_MouseLeave(sender As Object, e As EventArgs)
        ' The tooltip is hidden for whichever control raised the event, so one handler can serve
        ' several controls.
        ToolTip1.Hide(sender)
    End Sub

    Private Sub frmWatch1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing both flags on close ends the requests that Load and each timer tick keep
        ' setting.
        ComCmd.RMonitorConfig = False
        ComCmd.RTimeByteData = False
    End Sub
    Private Sub frmWatch1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer is enabled before the flags are set, but the first tick sets both flags again,
        ' so the order of these lines does not change what the first refresh requests.
        Timer1.Enabled = True
        ComCmd.RMonitorConfig = True
        ComCmd.RTimeByteData = True
        ComCmd.times = -1
        Linguister()
    End Sub

End Class
