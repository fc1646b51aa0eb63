Imports HEM750.Define_750
Imports HEM750.Common_750
Imports HEM750.Mod_Enum_750
Imports HEM750.ParaSet_750
Imports NorleNix.Common
Imports NorleNix.Common.ComCmd
Imports NorleNix.SharedFun

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Readings of the ten sensor channels (RealTimeData 21, 23 … 39) and the three supplies
    ''' (RealTimeData 0 to 2), as Timer1_Tick fills them.
    ''' </summary>
    Private Structure ReadValue
        Dim Sensor() As UInt16
        Dim Battery() As UInt16
    End Structure

    ''' <summary>
    ''' Factors (or offsets) now in the controller: JZCSData(4/16/28 + channel) and JZCSData(1 to 3).
    ''' </summary>
    Private Structure ReadXishu
        Dim Sensor() As UInt16
        Dim Battery() As UInt16
    End Structure

    ''' <summary>
    ''' Electrical type of each channel the page last set its reference for: 0 (or any value but
    ''' 1 and 2) resistance, 1 4-20mA, 2 0-5V.
    ''' </summary>
    Private Structure ReadSensorType
        Dim Sensor() As UInt16
    End Structure

    ''' <summary>
    ''' Electrical type of each channel as the controller now has it, same codes as ReadSensorType.
    ''' </summary>
    Private Structure ReadCurrentSensorType
        Dim Sensor() As UInt16
    End Structure

    ' The type codes: the selector groups list resistance, 4-20mA and 0-5V in that order, the
    ' curve lists of these sensors are named R-I-U in that order, and Mod_Enum_750.Adjust names
    ' the block that type 1 uses (9016+) "电流" (current) and that of type 2 (9028+) "电压"
    ' (voltage). Type 1's reading is shown in 1/100 with 12 as default reference (12.00 mA, the
    ' middle of 4-20mA) and type 2's in 1/1000 with 5 (5.000 V, the top of 0-5V). So the code is
    ' the position in the group: 0 resistance, 1 4-20mA, 2 0-5V; and the curve-type register of
    ' sensors 3 to 6 (2601, 2651, 2701, 2751), which step 5 reads for this page, is taken as
    ' holding that code (inferred: the curve lists are not in the code).

#Region "传感器初始值"
    ' The type each channel's reference box is set up for in the designer: 300 (resistance) for
    ' the first seven channels, 12 (type 1) for the last three. Timer1_Tick puts a new default
    ' reference only when the controller's type differs from this.
    Private Sub 变速箱油压SensorInitValue()
        RSensorType.Sensor(0) = 0
    End Sub
    Private Sub 柱塞泵压力SensorInitValue()
        RSensorType.Sensor(1) = 0
    End Sub
    Private Sub 可编程1SensorInitValue()
        RSensorType.Sensor(2) = 0
    End Sub
    Private Sub 可编程2SensorInitValue()
        RSensorType.Sensor(3) = 0
    End Sub
    Private Sub 变速箱温度SensorInitValue()
        RSensorType.Sensor(4) = 0
    End Sub
    Private Sub 柱塞泵温度SensorInitValue()
        RSensorType.Sensor(5) = 0
    End Sub
    Private Sub 可编程3SensorInitValue()
        RSensorType.Sensor(6) = 0
    End Sub
    Private Sub 柱塞泵出口压力SensorInitValue()
        RSensorType.Sensor(7) = 1
    End Sub
    Private Sub 可编程4SensorInitValue()
        RSensorType.Sensor(8) = 1
    End Sub
    Private Sub 可编程5SensorInitValue()
        RSensorType.Sensor(9) = 1
    End Sub
#End Region

#Region "传感器当前类型"
    ' Sensors 3 to 6 take their type from the curve-type register read by step 5. The others have
    ' no type selector here and step 5 reads no type for them: sensors 7 to 9 use resistance-only
    ' curve lists (…CureTypeRes), and sensors 10 to 12 keep the type their reference box is set up
    ' for in the designer (12, type 1; sensors 11 and 12 use the SensorCureTypeI list).
    Private Sub 变速箱油压SensorCurrentValue()
        SensorCurrentValue(0, RadioButton1, RadioButton2, RadioButton3)
    End Sub
    Private Sub 柱塞泵压力SensorCurrentValue()
        SensorCurrentValue(1, RadioButton01, RadioButton02, RadioButton03)
    End Sub
    Private Sub 可编程1SensorCurrentValue()
        SensorCurrentValue(2, RadioButton11, RadioButton12, RadioButton13)
    End Sub
    Private Sub 可编程2SensorCurrentValue()
        SensorCurrentValue(3, RadioButton21, RadioButton22, RadioButton23)
    End Sub
    Private Sub 变速箱温度SensorCurrentValue()
        RCurrentSensorType.Sensor(4) = 0
    End Sub
    Private Sub 柱塞泵温度SensorCurrentValue()
        RCurrentSensorType.Sensor(5) = 0
    End Sub
    Private Sub 可编程3SensorCurrentValue()
        RCurrentSensorType.Sensor(6) = 0
    End Sub
    Private Sub 柱塞泵出口压力SensorCurrentValue()
        RCurrentSensorType.Sensor(7) = 1
    End Sub
    Private Sub 可编程4SensorCurrentValue()
        RCurrentSensorType.Sensor(8) = 1
    End Sub
    Private Sub 可编程5SensorCurrentValue()
        RCurrentSensorType.Sensor(9) = 1
    End Sub

    ''' <summary>
    ''' Channel num (sensor num + 3) gets the type in its curve-type register 2601 + 50·num. The
    ''' group's radio buttons follow only when that type changes, so a choice not yet sent stays.
    ''' </summary>
    Private Sub SensorCurrentValue(ByVal num As Byte, ByVal RdoRes As RadioButton, ByVal RdoI As RadioButton, ByVal RdoU As RadioButton)
        Dim SType As UInt16 = BigConfig_2500.ConfigList(101 + 50 * num).ModValue
        If SType <> RCurrentSensorType.Sensor(num) Then
            If SType = 1 Then
                RdoI.Checked = True
            ElseIf SType = 2 Then
                RdoU.Checked = True
            Else
                RdoRes.Checked = True
            End If
        End If
        RCurrentSensorType.Sensor(num) = SType
    End Sub
#End Region

    ''' <summary>
    ''' Puts the new factor of supply num (0 battery 1, 1 battery 2, 2 charger) into
    ''' JZDataBuf(JZDataBufnum) and returns False, after the message, when it is refused.
    ''' </summary>
    Private Function BatteryNum_adjust(ByVal NumericUpDownValue As Double, ByVal num As Byte, ByVal JZDataBufnum As Byte) As Boolean
        ' The reading is in 1/10 V (LblV_2x shows it / 10), hence the 10. Example: reference 24.5,
        ' reading 250, factor 1000 gives 24.5 * 10 * 1000 / 250 = 980.
        JZDataBuf(JZDataBufnum) = NumericUpDownValue * 10 * RXishu.Battery(num) / RValue.Battery(num)
        ' The code gives no range for the supply factors; they are factors like the sensors'
        ' (1000 = 1), so the sensors' accepted range 700..1300 is used.
        If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Return False
        End If
        Return True
    End Function

    Private Sub ButtonBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click, Btn_22.Click, Btn_23.Click
        If WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Dim Btn As Button = CType(sender, System.Windows.Forms.Button)
        Try
            Select Case Btn.Name
                Case "Btn_21"
                    If BatteryNum_adjust(NumericUpDown21.Value, 0, 0) Then WriteJZData = Addr_Adjust_9000 + Adjust.电池电压系数
                Case "Btn_22"
                    If BatteryNum_adjust(NumericUpDown22.Value, 1, 0) Then WriteJZData = Addr_Adjust_9000 + Adjust.电池电压2系数
                Case "Btn_23"
                    If BatteryNum_adjust(NumericUpDown23.Value, 2, 0) Then WriteJZData = Addr_Adjust_9000 + Adjust.D电压系数
            End Select
        Catch ex As Exception
            WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Sets all ten channels in one write over 9004..9037 (JZDataBuf(0) is 9004). Each channel is
    ''' worked out and checked as its own button does; a refused channel stays &amp;HFFFF, which
    ''' step 6 skips, as do the reserved registers and the two blocks of the other types.
    ''' </summary>
    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click
        If WriteJZData > 0 Then Exit Sub
        Dim Values() As Decimal = {NumericUpDown11.Value, NumericUpDown12.Value, NumericUpDown13.Value, NumericUpDown14.Value, NumericUpDown15.Value, _
                                   NumericUpDown16.Value, NumericUpDown17.Value, NumericUpDown18.Value, NumericUpDown19.Value, NumericUpDown20.Value}
        Dim i As Integer
        Dim BufNum As Byte
        Dim Queued As Boolean = False
        ReDim JZDataBuf(Adjust.传感器12出厂系数电压 - Adjust.传感器3出厂系数)
        For i = 0 To UBound(JZDataBuf)
            JZDataBuf(i) = &HFFFF
        Next
        For i = 0 To 9
            ' The same offsets (&H10, &H1C, &H4) as ButtonNum_adjust, less the 4 of JZDataBuf(0).
            If RSensorType.Sensor(i) = 1 Then
                BufNum = &H10 + i - 4
            ElseIf RSensorType.Sensor(i) = 2 Then
                BufNum = &H1C + i - 4
            Else
                BufNum = &H4 + i - 4
            End If
            ' ButtonNum_adjust sets WriteJZData only when the value passes; it is cleared at once,
            ' before anything can let the work loop run, and the whole block is queued at the end.
            WriteJZData = 0
            Try
                ButtonNum_adjust(Values(i), i, BufNum)
            Catch ex As Exception
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            End Try
            If WriteJZData = 0 Then
                JZDataBuf(BufNum) = &HFFFF
            Else
                Queued = True
            End If
            WriteJZData = 0
        Next
        If Queued Then WriteJZData = Addr_Adjust_9000 + Adjust.传感器3出厂系数
    End Sub

    ''' <summary>The three supplies in one write over 9001..9003, like Btn_All_1.</summary>
    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click
        If WriteJZData > 0 Then Exit Sub
        Dim Values() As Decimal = {NumericUpDown21.Value, NumericUpDown22.Value, NumericUpDown23.Value}
        Dim i As Integer
        Dim Queued As Boolean = False
        ReDim JZDataBuf(2)
        For i = 0 To 2
            Try
                If BatteryNum_adjust(Values(i), i, i) Then
                    Queued = True
                Else
                    JZDataBuf(i) = &HFFFF
                End If
            Catch ex As Exception
                JZDataBuf(i) = &HFFFF
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            End Try
        Next
        If Queued Then WriteJZData = Addr_Adjust_9000 + Adjust.电池电压系数
    End Sub

    ''' <summary>
    ''' Puts every sensor channel back to 1000 for the factors (9016..9025, 9028..9037) and 0 for
    ''' the resistance offsets (9004..9013). The code holds no default values: 1000 and 0 are the
    ''' middles of the accepted ranges 700..1300 and ±200 (1000 means a factor of 1).
    ''' </summary>
    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        If WriteJZData > 0 Then Exit Sub
        Dim i As Integer
        ReDim JZDataBuf(Adjust.传感器12出厂系数电压 - Adjust.传感器3出厂系数)
        For i = 0 To UBound(JZDataBuf)
            JZDataBuf(i) = &HFFFF
        Next
        For i = 0 To 9
            JZDataBuf(&H4 + i - 4) = 0
            JZDataBuf(&H10 + i - 4) = 1000
            JZDataBuf(&H1C + i - 4) = 1000
        Next
        WriteJZData = Addr_Adjust_9000 + Adjust.传感器3出厂系数
    End Sub

    ''' <summary>Puts the three supply factors (9001..9003) back to 1000, as Btn_Init_1.</summary>
    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click
        If WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000
        WriteJZData = Addr_Adjust_9000 + Adjust.电池电压系数
    End Sub

    ''' <summary>Expiry action: the index in DeadlineAction_* to 9050.</summary>
    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        If WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = Cbo_31.SelectedIndex
        WriteJZData = Addr_Adjust_9000 + Adjust.授权期限动作
    End Sub

    ''' <summary>
    ''' Expiry date to 9051..9053: year in two digits (LblV_32 prefixes "20", and Dtp_31 allows
    ''' 2000 to 2099 only), month, day.
    ''' </summary>
    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        If WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(2)
        JZDataBuf(0) = Dtp_31.Value.Year - 2000
        JZDataBuf(1) = Dtp_31.Value.Month
        JZDataBuf(2) = Dtp_31.Value.Day
        WriteJZData = Addr_Adjust_9000 + Adjust.授权期限年
    End Sub

    ''' <summary>
    ''' Writes the checked type (0 resistance, 1 4-20mA, 2 0-5V) to the curve-type register of
    ''' sensor 3, 4, 5 or 6 (2601, 2651, 2701, 2751), through the calibration write and its
    ''' password check. The configuration table gets the same value, so a later configuration
    ''' write does not put the old one back.
    ''' </summary>
    Private Sub ButtonSensorType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sryw.Click, Button_spqyl.Click, Button_s3.Click, Button_s4.Click
        If WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Dim Btn As Button = CType(sender, System.Windows.Forms.Button)
        Dim num As Byte
        Select Case Btn.Name
            Case "Button_sryw"
                num = 0
                JZDataBuf(0) = IIf(RadioButton2.Checked, 1, IIf(RadioButton3.Checked, 2, 0))
            Case "Button_spqyl"
                num = 1
                JZDataBuf(0) = IIf(RadioButton02.Checked, 1, IIf(RadioButton03.Checked, 2, 0))
            Case "Button_s3"
                num = 2
                JZDataBuf(0) = IIf(RadioButton12.Checked, 1, IIf(RadioButton13.Checked, 2, 0))
            Case "Button_s4"
                num = 3
                JZDataBuf(0) = IIf(RadioButton22.Checked, 1, IIf(RadioButton23.Checked, 2, 0))
        End Select
        BigConfig_2500.ConfigList(101 + 50 * num).IndataValue = JZDataBuf(0)
        WriteJZData = Addr_Config_2500 + 101 + 50 * num
    End Sub

    ''' <summary>
    ''' Reset and clear commands: the Fun_05 coil, switched on (&amp;HFF00) by step 9 after the
    ''' password check (RemoteContorlFlag -2). RemoteControl is 1-based.
    ''' </summary>
    Private Sub HF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HF1.Click, HF2.Click, HF3.Click, HF4.Click, HF5.Click, HF6.Click, HF7.Click, HF8.Click
        Dim Btn As Button = CType(sender, System.Windows.Forms.Button)
        Dim Coil As Fun_05
        Select Case Btn.Name
            Case "HF1"
                Coil = Fun_05.复位挡位时间_36
            Case "HF2"
                Coil = Fun_05.复位累计流量_37
            Case "HF3"
                Coil = Fun_05.清除运行时间_39
            Case "HF4"
                Coil = Fun_05.清除运行次数_40
            Case "HF5"
                Coil = Fun_05.清除历史记录_38
            Case "HF6"
                Coil = Fun_05.清除维护设置_41
            Case "HF7"
                Coil = Fun_05.恢复出厂值_48
            Case "HF8"
                Coil = Fun_05.恢复标准值_49
        End Select
        RemoteContorlFlag = -2
        ComCmd.RemoteControl = Coil + 1
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' Labels follow NorleNix.Common.Language: Chinese, TW, and English for any other value.
    ''' </summary>
    Private Sub Linguister()
        Dim SetBtn() As Button = {Btn_11, Btn_12, Btn_13, Btn_14, Btn_15, Btn_16, Btn_17, Btn_18, Btn_19, Btn_20, _
                                  Btn_21, Btn_22, Btn_23, Btn_31, Btn_32, Button_sryw, Button_spqyl, Button_s3, Button_s4}
        Dim ResRdo() As RadioButton = {RadioButton1, RadioButton01, RadioButton11, RadioButton21}
        Dim Btn As Button
        Dim Rdo As RadioButton
        If Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = "传感器值系数"
            GroupBox2.Text = "电池电压系数"
            GroupBox3.Text = "授权期限设置"
            GroupBox11.Text = "变速箱油压传感器类型"
            GroupBox12.Text = "柱塞泵压力传感器类型"
            GroupBox13.Text = "设置传感器1类型"
            GroupBox14.Text = "设置传感器2类型"
            LblC_11.Text = "变速箱油压"
            LblC_12.Text = "柱塞泵压力"
            LblC_13.Text = "可编程1"
            LblC_14.Text = "可编程2"
            LblC_15.Text = "变速箱温度"
            LblC_16.Text = "柱塞泵温度"
            LblC_17.Text = "可编程3"
            LblC_18.Text = "柱塞泵出口压力"
            LblC_19.Text = "可编程4"
            LblC_20.Text = "可编程5"
            LblC_21.Text = "电池电压1"
            LblC_22.Text = "电池电压2"
            LblC_23.Text = "充电机电压"
            LblC_31.Text = "授权到期动作"
            LblC_32.Text = "授权期限"
            For Each Btn In SetBtn
                Btn.Text = "设置"
            Next
            For Each Rdo In ResRdo
                Rdo.Text = "电阻型"
            Next
            Btn_Init_1.Text = "默认值"
            Btn_Init_2.Text = "默认值"
            Btn_All_1.Text = "设置全部"
            Btn_All_2.Text = "设置全部"
            HF1.Text = "复位挡位时间"
            HF2.Text = "复位累计流量"
            HF3.Text = "清除运行时间"
            HF4.Text = "清除开机次数"
            HF5.Text = "清除历史记录"
            HF6.Text = "清除维护设置"
            HF7.Text = "恢复出厂值"
            HF8.Text = "恢复标准值"
        ElseIf Language = NorleNix.Common._Language.TW Then
            GroupBox1.Text = "傳感器值係數"
            GroupBox2.Text = "電池電壓係數"
            GroupBox3.Text = "授權期限設置"
            GroupBox11.Text = "變速箱油壓傳感器類型"
            GroupBox12.Text = "柱塞泵壓力傳感器類型"
            GroupBox13.Text = "設置傳感器1類型"
            GroupBox14.Text = "設置傳感器2類型"
            LblC_11.Text = "變速箱油壓"
            LblC_12.Text = "柱塞泵壓力"
            LblC_13.Text = "可編程1"
            LblC_14.Text = "可編程2"
            LblC_15.Text = "變速箱溫度"
            LblC_16.Text = "柱塞泵溫度"
            LblC_17.Text = "可編程3"
            LblC_18.Text = "柱塞泵出口壓力"
            LblC_19.Text = "可編程4"
            LblC_20.Text = "可編程5"
            LblC_21.Text = "電池電壓1"
            LblC_22.Text = "電池電壓2"
            LblC_23.Text = "充電機電壓"
            LblC_31.Text = "授權到期動作"
            LblC_32.Text = "授權期限"
            For Each Btn In SetBtn
                Btn.Text = "設置"
            Next
            For Each Rdo In ResRdo
                Rdo.Text = "電阻型"
            Next
            Btn_Init_1.Text = "默認值"
            Btn_Init_2.Text = "默認值"
            Btn_All_1.Text = "設置全部"
            Btn_All_2.Text = "設置全部"
            HF1.Text = "復位擋位時間"
            HF2.Text = "復位累計流量"
            HF3.Text = "清除運行時間"
            HF4.Text = "清除開機次數"
            HF5.Text = "清除歷史記錄"
            HF6.Text = "清除維護設置"
            HF7.Text = "恢復出廠值"
            HF8.Text = "恢復標準值"
        Else
            GroupBox1.Text = "Sensor Factors"
            GroupBox2.Text = "Battery Voltage Factors"
            GroupBox3.Text = "Licence Term"
            GroupBox11.Text = "GearBox Press Sensor Type"
            GroupBox12.Text = "PlungerPump Press Sensor Type"
            GroupBox13.Text = "Aux Sensor 1 Type"
            GroupBox14.Text = "Aux Sensor 2 Type"
            LblC_11.Text = "GearBox Press"
            LblC_12.Text = "PlungerPump Press"
            LblC_13.Text = "Aux Sensor 1"
            LblC_14.Text = "Aux Sensor 2"
            LblC_15.Text = "GearBox Temp"
            LblC_16.Text = "PlungerPump Temp"
            LblC_17.Text = "Aux Sensor 3"
            LblC_18.Text = "Outlet Press"
            LblC_19.Text = "Aux Sensor 4"
            LblC_20.Text = "Aux Sensor 5"
            LblC_21.Text = "Battery Voltage 1"
            LblC_22.Text = "Battery Voltage 2"
            LblC_23.Text = "Charger Voltage"
            LblC_31.Text = "Expiry Action"
            LblC_32.Text = "Expiry Date"
            For Each Btn In SetBtn
                Btn.Text = "Set"
            Next
            For Each Rdo In ResRdo
                Rdo.Text = "Resistance"
            Next
            Btn_Init_1.Text = "Default"
            Btn_Init_2.Text = "Default"
            Btn_All_1.Text = "Set All"
            Btn_All_2.Text = "Set All"
            HF1.Text = "Reset Gear Time"
            HF2.Text = "Reset Total Flow"
            HF3.Text = "Clear Run Time"
            HF4.Text = "Clear Start Count"
            HF5.Text = "Clear Event Log"
            HF6.Text = "Clear Maintenance"
            HF7.Text = "Restore Factory Values"
            HF8.Text = "Restore Standard Values"
        End If
    End Sub

End Class
