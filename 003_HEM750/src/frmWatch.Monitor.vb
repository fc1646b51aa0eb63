Imports NorleNix.SharedFun
Imports NorleNix.Common

Partial Public Class frmWatch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the refresh timer, raises the two ComCmd request flags, sets ComCmd.times to -1 and
    ''' applies the captions for the current language. A Windows Forms timer ticks on the UI thread,
    ''' so no tick can run before this handler returns, even though Timer1 is enabled before the
    ''' flags are set.
    ''' </summary>
    Private Sub frmWatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        ComCmd.RMonitorConfig = True
        ComCmd.RTimeByteData = True
        ComCmd.times = -1
        Linguister()
    End Sub

    ''' <summary>
    ''' Clears the same two flags that Load and every tick set to True, so they are not left raised
    ''' once the window has been closed.
    ''' </summary>
    Private Sub frmWatch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.RMonitorConfig = False
        ComCmd.RTimeByteData = False
    End Sub

    ''' <summary>
    ''' Runs on each Timer1 tick. It reads the shared RealTimeData and RealTimeByteData arrays and
    ''' writes the formatted values into the value labels, whose captions were set once by
    ''' Linguister. If the data cannot be trusted, it fills the labels with placeholders and returns
    ''' instead.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Set again on every tick: the loop's reset (Case 1) clears RTimeByteData after a comms error.
        ComCmd.RTimeByteData = True
        ComCmd.RMonitorConfig = True
        ' The readings are skipped if either error flag is set or if ContrMonitorName differs from
        ' ContrConfigName, so values from a different controller configuration are never shown. Or
        ' evaluates all three tests and needs any one of them to be true.
        If ComData_Err = True Or Com_Err = True Or ContrMonitorName <> ContrConfigName Then
            Label1.Text = "- - -"
            Label41.Text = "- - -"
            Label43.Text = "- - -"
            Label17.Text = "- - -"
            Label20.Text = "- - -"
            Label9.Text = "- - -"
            Label61.Text = "- - -"
            Label67.Text = "- - -"
            Label75.Text = "- - -"
            Label159.Text = "- - -"
            Label86.Text = "- - -"
            Label84.Text = "- - -"
            Label82.Text = "- - -"
            Label80.Text = "- - -"
            Label78.Text = "- - -"
            Label56.Text = "- - -"
            Label54.Text = "- - -"
            Label6.Text = "- - -"
            Label52.Text = "- - -"
            Label87.Text = "- - -"
            Label2.Text = "- - -"
            Label4.Text = "- - -"
            Label112.Text = "- - -"
            Label110.Text = "- - -"
            Label108.Text = "- - -"
            Label106.Text = "- - -"
            Label92.Text = "- - -"
            Label104.Text = "- - -"
            Label102.Text = "- - -"
            Label16.Text = "- - -"
            Label96.Text = "- - -"
            Label94.Text = "- - -"
            ' The two gear mirrors get a single dash rather than "- - -", while Label104 and
            ' Label102 get the longer placeholder in this branch. PictureBox2 is not touched here,
            ' so it keeps whatever visibility the last good tick gave it.
            Label89.Text = "-"
            Label90.Text = "-"
            LblV_51.Text = "- - -"
            LblV_52.Text = "- - -"
            LblV_53.Text = "- - -"
            Label_130.Text = "- - -"
            ' This placeholder has the same shape as the normal clock text built at the end of the
            ' method, including the two spaces between date and time.
            Label21.Text = "XX-XX-XX  XX:XX:XX"
            ' Returning here leaves every value label below in its placeholder state until a tick
            ' passes the check.
            Exit Sub
        End If

        '------------------发动机------------------------
        Label1.Text = GetMonitorValue(RealTimeData(Monitor.发动机转速_123), 0, " rpm")
        Label41.Text = GetTempValue(RealTimeData(Monitor.发动机温度传感器数值ECU_138), 0)
        Label43.Text = GetPressMPaValue(RealTimeData(Monitor.发动机油压传感器数值ECU_140), 0, False)
        Label17.Text = GetMonitorValue(RealTimeData(Monitor.电池电压1_120), 1, " V")
        Label20.Text = GetMonitorValue(RealTimeData(Monitor.电池电压2_121), 1, " V")
        Label9.Text = GetMonitorValue(RealTimeData(Monitor.充电机电压_122), 1, " V")
        ' Hours use "######0:", so they are at least one digit with no padding. Minutes and
        ' seconds are padded to two digits. For example, 5 h, 7 min and 3 s gives "5:07:03", and
        ' 1234 h gives "1234:07:03".
        Label61.Text = Format(RealTimeData(Monitor.本次开机运行小时_205), "######0:") & Format(RealTimeData(Monitor.本次开机运行分钟_206), "00:") & Format(RealTimeData(Monitor.本次开机运行秒种_207), "00")
        Label67.Text = Format(RealTimeData(Monitor.累计运行小时_208), "######0:") & Format(RealTimeData(Monitor.累计运行分钟_209), "00:") & Format(RealTimeData(Monitor.累计运行秒钟_210), "00")
        ' The start count is assigned as a bare number, with no unit and no helper formatting.
        Label75.Text = RealTimeData(Monitor.累计开机次数_211)
        ' Label159 has no caption: it shows the mode bits of status word 0.
        If BitState(RealTimeByteData(JianKong.JianKong0), JianKong0.系统在测试模式) Then
            ' Any language other than Chinese or Traditional Chinese falls through to the English
            ' text, the same fallback that Linguister uses.
            Label159.Text = IIf(Language = _Language.Chinese, "测试模式", IIf(Language = _Language.TradChinese, "測試模式", "Test Mode"))
        ElseIf BitState(RealTimeByteData(JianKong.JianKong0), JianKong0.系统在自动模式) Then
            Label159.Text = IIf(Language = _Language.Chinese, "自动模式", IIf(Language = _Language.TradChinese, "自動模式", "Auto Mode"))
        ElseIf BitState(RealTimeByteData(JianKong.JianKong0), JianKong0.系统在手动模式) Then
            Label159.Text = IIf(Language = _Language.Chinese, "手动模式", IIf(Language = _Language.TradChinese, "手動模式", "Manual Mode"))
        ElseIf BitState(RealTimeByteData(JianKong.JianKong0), JianKong0.系统在停机模式) Then
            Label159.Text = IIf(Language = _Language.Chinese, "停机模式", IIf(Language = _Language.TradChinese, "停機模式", "Stop Mode"))
        Else
            Label159.Text = "- - -"
        End If

        '------------------ECU增强信息------------------------
        Label86.Text = GetTempValue(RealTimeData(Monitor.机油温度_168), 0)
        Label84.Text = GetTempValue(RealTimeData(Monitor.燃油温度_171), 0)
        ' The ECU pressures on this block go through GetPressValue, while engine oil pressure and
        ' the pump and gearbox pressures use GetPressMPaValue.
        Label82.Text = GetPressValue(RealTimeData(Monitor.燃油压力_170), 0, False)
        Label80.Text = GetTempValue(RealTimeData(Monitor.进气口温度_172), 0)
        Label78.Text = GetTempValue(RealTimeData(Monitor.排气口温度_173), 0)
        Label56.Text = GetPressValue(RealTimeData(Monitor.涡轮压力_174), 0, False)
        Label54.Text = GetPressValue(RealTimeData(Monitor.冷却液压力_169), 0, False)
        Label6.Text = GetLevelValue(RealTimeData(Monitor.冷却液位_167))
        Label52.Text = GetMonitorValue(RealTimeData(Monitor.燃油消耗_175), 0, " L/h")
        ' The total fuel used comes from two RealTimeData entries. The one named as the high part
        ' is passed first and the one named as the low part second, and " L" is appended to the
        ' result.
        Label87.Text = CU16toInt32(RealTimeData(Monitor.累计燃油消耗高位_177), RealTimeData(Monitor.累计燃油消耗低位_176)) & " L"
        Label2.Text = GetMonitorValue(RealTimeData(Monitor.扭矩百分比), 0, " %")
        Label4.Text = GetMonitorValue(RealTimeData(Monitor.发动机负载率), 0, " %")

        '------------------柱塞泵------------------------
        Label112.Text = GetPressMPaValue(RealTimeData(Monitor.传感器10数值_156), 0, False)
        Label110.Text = GetMonitorValue(RealTimeData(Monitor.出口流量_215), 0, " L/min")
        ' The run flow is built the same way as the fuel total, with the high entry first and the
        ' low entry second.
        Label108.Text = CU16toInt32(RealTimeData(Monitor.本次开机流量_高位_217), RealTimeData(Monitor.本次开机流量_低位_216)) & " L"
        Label106.Text = GetTempValue(RealTimeData(Monitor.传感器8数值_152), 0)
        Label92.Text = GetPressMPaValue(RealTimeData(Monitor.传感器4数值_144), 0, False)

        '------------------变速箱------------------------
        Label104.Text = GetMonitorValue(RealTimeData(Monitor.变速箱挡位_127), 0)
        Label102.Text = GetMonitorValue(RealTimeData(Monitor.请求变速箱挡位_128), 0)
        ' Label89 and Label90 copy the already formatted gear text, so they always show the same
        ' value as Label104 and Label102 for this tick.
        Label89.Text = Label104.Text
        Label90.Text = Label102.Text
        ' The lock-up picture is visible only while the lock-up bit of status word 77 is set.
        PictureBox2.Visible = BitState(RealTimeByteData(JianKong.JianKong77), JianKong77.变速箱闭锁状态)
        Label16.Text = GetMonitorValue(RealTimeData(Monitor.变速箱转速_125), 0, " rpm")
        ' Gearbox oil temperature and oil pressure come from sensors 7 and 3.
        Label96.Text = GetTempValue(RealTimeData(Monitor.传感器7数值_150), 0)
        Label94.Text = GetPressMPaValue(RealTimeData(Monitor.传感器3数值_142), 0, False)

        '------------------控制器信息及时间------------------------
        LblV_51.Text = RealTimeData(Monitor.控制器型号_225)
        LblV_52.Text = RealTimeData(Monitor.控制器软件版本_226)
        LblV_53.Text = RealTimeData(Monitor.控制器硬件版本_227)
        ' Each part of the date is padded to two digits and joined with dashes. For example, year
        ' 23, month 4 and day 9 gives "23-04-09".
        Label_130.Text = Format(RealTimeData(Monitor.控制器发布年_228), "00-") & Format(RealTimeData(Monitor.控制器发布月_229), "00-") & Format(RealTimeData(Monitor.控制器发布日_230), "00")
        ' The date and time are joined by two spaces, matching the "XX-XX-XX  XX:XX:XX"
        ' placeholder used when the data is rejected.
        Label21.Text = Format(RealTimeData(Monitor.控制器时间年_233), "00-") & Format(RealTimeData(Monitor.控制器时间月_234), "00-") & Format(RealTimeData(Monitor.控制器时间日_235), "00  ") & _
                       Format(RealTimeData(Monitor.控制器时间时_237), "00:") & Format(RealTimeData(Monitor.控制器时间分_238), "00:") & Format(RealTimeData(Monitor.控制器时间秒_239), "00")
    End Sub

    ''' <summary>
    ''' Sets the captions of the group boxes and the static labels in one of three languages. It
    ''' changes no value labels, which the timer fills. Load is the only caller here, so the
    ''' captions follow the language in effect when the form opened, while the mode text in the tick
    ''' re-checks Language on every tick.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox8.Text = "发动机"
            Label26.Text = "转速"
            Label42.Text = "水温"
            Label44.Text = "发动机油压"
            Label58.Text = "电池1电压"
            Label60.Text = "电池2电压"
            Label8.Text = "充电机电压"
            Label66.Text = "本次开机时间"
            Label68.Text = "累计开机时间"
            Label76.Text = "累计开机次数"
            GroupBox9.Text = "ECU增强信息"
            Label85.Text = "机油温度"
            Label83.Text = "燃油温度"
            Label81.Text = "燃油压力"
            Label79.Text = "进气口温度"
            Label77.Text = "排气口温度"
            Label55.Text = "涡轮压力"
            Label53.Text = "冷却液压力"
            Label7.Text = "冷却液位"
            Label45.Text = "燃油消耗"
            Label88.Text = "累计燃油消耗"
            Label3.Text = "扭矩百分比"
            Label5.Text = "负载率"
            GroupBox11.Text = "柱塞泵"
            Label111.Text = "出口压力"
            Label109.Text = "柱塞泵流量"
            Label107.Text = "本次开机流量"
            Label105.Text = "油温"
            Label91.Text = "油压"
            GroupBox10.Text = "变速箱"
            Label103.Text = "当前挡位"
            Label101.Text = "请求挡位"
            Label99.Text = "闭锁状态"
            Label97.Text = "转速"
            Label95.Text = "油温"
            Label93.Text = "油压"
            GroupBox12.Text = "油门"
            Label119.Text = "油门加"
            Label120.Text = "油门微加"
            Label122.Text = "油门减"
            Label123.Text = "油门微减"
            Label124.Text = "加挡"
            Label125.Text = "减挡"
            Label157.Text = "急停"
            Label158.Text = "刹车"
            Label126.Text = "一键怠速"
            GroupBox2.Text = "控制器信息"
            LblC_51.Text = "控制器型号"
            LblC_52.Text = "控制器软件版本"
            LblC_53.Text = "控制器硬件版本"
            Label132.Text = "控制器发布时间"
            GroupBox4.Text = "控制器时间"
        ElseIf Language = _Language.TradChinese Then
            GroupBox8.Text = "發動機"
            Label26.Text = "轉速"
            Label42.Text = "水溫"
            Label44.Text = "發動機油壓"
            Label58.Text = "電池1電壓"
            Label60.Text = "電池2電壓"
            Label8.Text = "充電機電壓"
            Label66.Text = "本次開機時間"
            Label68.Text = "累計開機時間"
            Label76.Text = "累計開機次數"
            GroupBox9.Text = "ECU增強資訊"
            Label85.Text = "機油溫度"
            Label83.Text = "燃油溫度"
            Label81.Text = "燃油壓力"
            Label79.Text = "進氣口溫度"
            Label77.Text = "排氣口溫度"
            Label55.Text = "渦輪壓力"
            Label53.Text = "冷卻液壓力"
            Label7.Text = "冷卻液位"
            Label45.Text = "燃油消耗"
            Label88.Text = "累計燃油消耗"
            Label3.Text = "扭矩百分比"
            Label5.Text = "負載率"
            GroupBox11.Text = "柱塞泵"
            Label111.Text = "出口壓力"
            Label109.Text = "柱塞泵流量"
            Label107.Text = "本次開機流量"
            Label105.Text = "油溫"
            Label91.Text = "油壓"
            GroupBox10.Text = "變速箱"
            Label103.Text = "當前擋位"
            Label101.Text = "請求擋位"
            Label99.Text = "閉鎖狀態"
            Label97.Text = "轉速"
            Label95.Text = "油溫"
            Label93.Text = "油壓"
            GroupBox12.Text = "油門"
            Label119.Text = "油門加"
            Label120.Text = "油門微加"
            Label122.Text = "油門減"
            Label123.Text = "油門微減"
            Label124.Text = "加擋"
            Label125.Text = "減擋"
            Label157.Text = "急停"
            Label158.Text = "剎車"
            Label126.Text = "一鍵怠速"
            GroupBox2.Text = "控制器資訊"
            LblC_51.Text = "控制器型號"
            LblC_52.Text = "控制器軟體版本"
            LblC_53.Text = "控制器硬體版本"
            Label132.Text = "控制器發佈時間"
            GroupBox4.Text = "控制器時間"
        Else
            GroupBox8.Text = "Engine"
            Label26.Text = "Speed"
            Label42.Text = "Coolant Temp."
            Label44.Text = "Oil Pres."
            Label58.Text = "Battery 1"
            Label60.Text = "Battery 2"
            Label8.Text = "Charger"
            Label66.Text = "Run Time"
            Label68.Text = "Total Run Time"
            Label76.Text = "Start Count"
            GroupBox9.Text = "ECU Information"
            Label85.Text = "Oil Temp."
            Label83.Text = "Fuel Temp."
            Label81.Text = "Fuel Pres."
            Label79.Text = "Intake Temp."
            Label77.Text = "Exhaust Temp."
            Label55.Text = "Turbo Pres."
            Label53.Text = "Coolant Pres."
            Label7.Text = "Coolant Level"
            Label45.Text = "Fuel Rate"
            Label88.Text = "Total Fuel Used"
            Label3.Text = "Torque"
            Label5.Text = "Load"
            GroupBox11.Text = "Pump"
            Label111.Text = "Outlet Pres."
            Label109.Text = "Pump Flow"
            Label107.Text = "Run Flow"
            Label105.Text = "Oil Temp."
            Label91.Text = "Oil Pres."
            GroupBox10.Text = "Gearbox"
            Label103.Text = "Current Gear"
            Label101.Text = "Requested Gear"
            Label99.Text = "Lock-up"
            Label97.Text = "Speed"
            Label95.Text = "Oil Temp."
            Label93.Text = "Oil Pres."
            GroupBox12.Text = "Throttle"
            Label119.Text = "Throttle +"
            Label120.Text = "Fine +"
            Label122.Text = "Throttle -"
            Label123.Text = "Fine -"
            Label124.Text = "Gear Up"
            Label125.Text = "Gear Down"
            Label157.Text = "E-Stop"
            Label158.Text = "Brake"
            Label126.Text = "Idle"
            GroupBox2.Text = "Controller"
            LblC_51.Text = "Model"
            LblC_52.Text = "Software Ver."
            LblC_53.Text = "Hardware Ver."
            Label132.Text = "Release Date"
            GroupBox4.Text = "Controller Time"
        End If
    End Sub

End Class
