' Polls the controller's latest readings on a timer, shows them on a calibration form, and turns a
' target value the user types into a new calibration value for one of ten analog channels. Each
' tick copies sensor types into RSensorType, coefficients from JZCSData into RXishu and raw
' readings from RealTimeData into RValue, and the click path reads those arrays. A channel button
' calls ButtonNum_adjust, which computes the new value into JZDataBuf and sets WriteJZData to the
' target address. While WriteJZData is nonzero, further clicks are ignored. Clicks therefore
' depend on a tick having filled RXishu and RValue first.
Imports HEM750.Define_750
Imports HEM750.Common_750
Imports HEM750.Mod_Enum_750
Imports HEM750.ParaSet_750
Imports NorleNix.Common
Imports NorleNix.Common.ComCmd
Imports NorleNix.SharedFun

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ' The timer is stopped while the tick runs and restarted in Finally, so a slow tick cannot
        ' overlap the next one. Finally also runs after the early Exit Sub below.
        Timer1.Enabled = False
        ' While WConfig is set, both read flags are cleared so monitor-config and realtime reads
        ' pause during a config write; otherwise both are requested.
        If WConfig Then
            RMonitorConfig = False
            RTimeByteData = False
        Else
            RMonitorConfig = True
            RTimeByteData = True
        End If
        Try
            ' On a communication error the form is reset through InitValue and nothing below runs
            ' for this tick, so the buttons are only enabled once a tick gets past this check.
            If ComData_Err Or Com_Err Then
                InitValue()
                Exit Sub
            End If

            Btn_11.Enabled = True
            Btn_12.Enabled = True
            Btn_13.Enabled = True
            Btn_14.Enabled = True
            Btn_15.Enabled = True
            Btn_16.Enabled = True
            Btn_17.Enabled = True
            Btn_18.Enabled = True
            Btn_19.Enabled = True
            Btn_20.Enabled = True
            Btn_Init_1.Enabled = True
            Btn_All_1.Enabled = True
            Btn_21.Enabled = True
            Btn_23.Enabled = True
            Btn_Init_2.Enabled = True
            Btn_All_2.Enabled = True
            Btn_31.Enabled = True
            Btn_32.Enabled = True
            Button_sryw.Enabled = True
            Button_spqyl.Enabled = True
            Button_s3.Enabled = True
            Button_s4.Enabled = True

            HF1.Enabled = True
            HF2.Enabled = True
            HF3.Enabled = True
            HF4.Enabled = True
            HF5.Enabled = True
            HF6.Enabled = True
            HF7.Enabled = True
            HF8.Enabled = True

            ' ReDim n gives n+1 elements: ten sensor channels (0 to 9) and three battery entries,
            ' reallocated on every tick.
            ReDim RValue.Sensor(9)
            ReDim RValue.Battery(2)
            ReDim RXishu.Sensor(9)
            ReDim RXishu.Battery(2)
            变速箱油压SensorCurrentValue()
            柱塞泵压力SensorCurrentValue()
            可编程1SensorCurrentValue()
            可编程2SensorCurrentValue()
            变速箱温度SensorCurrentValue()
            柱塞泵温度SensorCurrentValue()
            可编程3SensorCurrentValue()
            柱塞泵出口压力SensorCurrentValue()
            可编程4SensorCurrentValue()
            可编程5SensorCurrentValue()

            '模拟量设为RCurrentSensorType.Sensor(i)
            For i = 0 To 9
                ' The spinner is only preset when a channel's type changes, so a target the user
                ' has typed survives later ticks unless the type changes.
                If RSensorType.Sensor(i) <> RCurrentSensorType.Sensor(i) Then
                    RSensorType.Sensor(i) = RCurrentSensorType.Sensor(i)
                    ' Type 1 presets 12, type 2 presets 5, and any other type presets 300 into
                    ' that channel's NumericUpDown11 to 20.
                    If RSensorType.Sensor(i) = 1 Then
                        ' 电压型
                        Select Case i
                            Case 0
                                NumericUpDown11.Value = 12
                            Case 1
                                NumericUpDown12.Value = 12
                            Case 2
                                NumericUpDown13.Value = 12
                            Case 3
                                NumericUpDown14.Value = 12
                            Case 4
                                NumericUpDown15.Value = 12
                            Case 5
                                NumericUpDown16.Value = 12
                            Case 6
                                NumericUpDown17.Value = 12
                            Case 7
                                NumericUpDown18.Value = 12
                            Case 8
                                NumericUpDown19.Value = 12
                            Case 9
                                NumericUpDown20.Value = 12
                        End Select
                    ElseIf RSensorType.Sensor(i) = 2 Then
                        ' 电流型
                        Select Case i
                            Case 0
                                NumericUpDown11.Value = 5
                            Case 1
                                NumericUpDown12.Value = 5
                            Case 2
                                NumericUpDown13.Value = 5
                            Case 3
                                NumericUpDown14.Value = 5
                            Case 4
                                NumericUpDown15.Value = 5
                            Case 5
                                NumericUpDown16.Value = 5
                            Case 6
                                NumericUpDown17.Value = 5
                            Case 7
                                NumericUpDown18.Value = 5
                            Case 8
                                NumericUpDown19.Value = 5
                            Case 9
                                NumericUpDown20.Value = 5
                        End Select
                    Else
                        ' 电阻型
                        Select Case i
                            Case 0
                                NumericUpDown11.Value = 300
                            Case 1
                                NumericUpDown12.Value = 300
                            Case 2
                                NumericUpDown13.Value = 300
                            Case 3
                                NumericUpDown14.Value = 300
                            Case 4
                                NumericUpDown15.Value = 300
                            Case 5
                                NumericUpDown16.Value = 300
                            Case 6
                                NumericUpDown17.Value = 300
                            Case 7
                                NumericUpDown18.Value = 300
                            Case 8
                                NumericUpDown19.Value = 300
                            Case 9
                                NumericUpDown20.Value = 300
                        End Select
                    End If

                End If
            Next

            '校准系数获取
            For i = 0 To 9
                ' Coefficients sit in three blocks of JZCSData chosen by type: type 1 at 16 to 25,
                ' type 2 at 28 to 37, and others at 4 to 13. For example, channel 3 of type 2
                ' reads JZCSData(31). These offsets equal the &H10, &H1C and &H4 write offsets
                ' used in ButtonNum_adjust.
                If RSensorType.Sensor(i) = 1 Then
                    RXishu.Sensor(i) = JZCSData((0 + i) + 16)
                ElseIf RSensorType.Sensor(i) = 2 Then
                    RXishu.Sensor(i) = JZCSData((0 + i) + 28)
                Else
                    RXishu.Sensor(i) = JZCSData((0 + i) + 4)
                End If
            Next
            ' Battery coefficients come from JZCSData(1) to JZCSData(3), which sit before the
            ' sensor blocks.
            RXishu.Battery(0) = JZCSData(1)
            RXishu.Battery(1) = JZCSData(2)
            RXishu.Battery(2) = JZCSData(3)

            '校准值获取
            RValue.Sensor(0) = RealTimeData(21)
            ' Channel i reads RealTimeData(21 + 2*i), so channel 1 uses slot 23 and channel 9 uses
            ' slot 39; the even slots in between are not read here.
            RValue.Sensor(1) = RealTimeData(23)
            RValue.Sensor(2) = RealTimeData(25)
            RValue.Sensor(3) = RealTimeData(27)
            RValue.Sensor(4) = RealTimeData(29)
            RValue.Sensor(5) = RealTimeData(31)
            RValue.Sensor(6) = RealTimeData(33)
            RValue.Sensor(7) = RealTimeData(35)
            RValue.Sensor(8) = RealTimeData(37)
            RValue.Sensor(9) = RealTimeData(39)

            RValue.Battery(0) = RealTimeData(0)
            RValue.Battery(1) = RealTimeData(1)
            RValue.Battery(2) = RealTimeData(2)

            ' Each label is formatted using its channel's current type, which selects the decimal
            ' scaling.
            ReadSensorValue(RValue.Sensor(0), LblV_11, RSensorType.Sensor(0))
            ReadSensorValue(RValue.Sensor(1), LblV_12, RSensorType.Sensor(1))
            ReadSensorValue(RValue.Sensor(2), LblV_13, RSensorType.Sensor(2))
            ReadSensorValue(RValue.Sensor(3), LblV_14, RSensorType.Sensor(3))
            ReadSensorValue(RValue.Sensor(4), LblV_15, RSensorType.Sensor(4))
            ReadSensorValue(RValue.Sensor(5), LblV_16, RSensorType.Sensor(5))
            ReadSensorValue(RValue.Sensor(6), LblV_17, RSensorType.Sensor(6))
            ReadSensorValue(RValue.Sensor(7), LblV_18, RSensorType.Sensor(7))
            ReadSensorValue(RValue.Sensor(8), LblV_19, RSensorType.Sensor(8))
            ReadSensorValue(RValue.Sensor(9), LblV_20, RSensorType.Sensor(9))

            ' Battery values are in tenths, so a raw 123 shows as 12.3.
            LblV_21.Text = RValue.Battery(0) / 10
            LblV_22.Text = RValue.Battery(1) / 10
            ' The third battery entry uses 32767 and 32766 as markers, unlike the sensor channels,
            ' whose second marker is 65535.
            If RValue.Battery(2) = 32767 Then
                LblV_23.Text = "+ + +"
            ElseIf RValue.Battery(2) = 32766 Then
                LblV_23.Text = "x x x"
            Else
                LblV_23.Text = RValue.Battery(2) / 10
            End If

            ' The deadline text is looked up by JZCSData(50) in the current language's table. With
            ' any other language the label keeps its previous text.
            If Language = NorleNix.Common._Language.Chinese Then
                LblV_31.Text = DeadlineAction_C(JZCSData(50))
            ElseIf Language = NorleNix.Common._Language.TW Then
                LblV_31.Text = DeadlineAction_TW(JZCSData(50))
            ElseIf Language = NorleNix.Common._Language.English Then
                LblV_31.Text = DeadlineAction_E(JZCSData(50))
            End If
            ' The date is "20" followed by three zero-padded two-digit fields from JZCSData(51) to
            ' JZCSData(53), so a field of 7 becomes "07".
            LblV_32.Text = "20" & Format(JZCSData(51), "00") & "-" & Format(JZCSData(52), "00") & "-" & Format(JZCSData(53), "00")

        Catch ex As Exception

        Finally
            ' Restarting here keeps polling alive after the communication-error exit and after any
            ' exception, which the empty Catch discards.
            Timer1.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Shows a raw channel reading. 32767 and 65535 are markers; otherwise the type picks the
    ''' scale. For example, a reading of 1234 shows as 123.4 for type 0, 12.34 for type 1 and 1.234
    ''' for other types.
    ''' </summary>
    Private Sub ReadSensorValue(ByVal SValue As UInt16, ByVal Lbl As Label, ByVal SType As UInt16)
        If SValue = 32767 Then
            Lbl.Text = "+ + +"
        ElseIf SValue = 65535 Then
            Lbl.Text = "x x x"
        Else
            If SType = 0 Then
                Lbl.Text = Format(SValue / 10, "#0.0")
            ElseIf SType = 1 Then
                Lbl.Text = Format(SValue / 100, "#0.00")
            Else
                Lbl.Text = Format(SValue / 1000, "#0.000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Computes a new calibration value for channel num into JZDataBuf(JZDataBufnum). WriteJZData
    ''' is set to the register address only if the value passes its range check; on rejection it
    ''' stays unchanged and a message is shown. Uses RXishu and RValue as last filled by
    ''' Timer1_Tick.
    ''' </summary>
    Private Sub ButtonNum_adjust(ByVal NumericUpDownValue As Double, ByVal num As Byte, Optional ByVal JZDataBufnum As Byte = 0)

        If RSensorType.Sensor(num) = 1 Then ' 电压型
            ' Scales the current coefficient by target over reading, with the target in hundredths
            ' to match the reading. Example: target 12, coefficient 1000 and reading 1250 give
            ' 12*100*1000/1250 = 960, which is accepted.
            JZDataBuf(JZDataBufnum) = NumericUpDownValue * 100 * RXishu.Sensor(num) / RValue.Sensor(num)
            ' A result outside 700 to 1300 is rejected before any address is set.
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If

            WriteJZData = &H10 + Addr_Adjust_9000 + num

        ElseIf RSensorType.Sensor(num) = 2 Then '电流型
            ' Same ratio, but with the target in thousandths: target 5, coefficient 1000 and
            ' reading 4800 give about 1041.7.
            JZDataBuf(JZDataBufnum) = NumericUpDownValue * 1000 * RXishu.Sensor(num) / RValue.Sensor(num)
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If

            WriteJZData = &H1C + Addr_Adjust_9000 + num
        Else
            ' For other types the value is an offset: the target in tenths, minus the reading,
            ' plus the old offset, all in signed 16-bit. Example: target 300, reading 2950 and old
            ' offset 10 give 3000 - 2950 + 10 = 60.
            JZDataBuf(JZDataBufnum) = Cuint16(Cint16(CUShort(NumericUpDownValue * 10)) - Cint16(RValue.Sensor(num)) + Cint16(RXishu.Sensor(num)))
            ' The stored value is read back as signed, so the ±200 limit also applies to negative
            ' offsets.
            If Cint16(CUShort(JZDataBuf(JZDataBufnum))) > 200 Or Cint16(CUShort(JZDataBuf(JZDataBufnum))) < -200 Then
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            WriteJZData = &H4 + Addr_Adjust_9000 + num
        End If

    End Sub
    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_15.Click, Btn_14.Click, Btn_13.Click, Btn_12.Click, Btn_11.Click, Btn_16.Click, Btn_18.Click, Btn_17.Click, Btn_19.Click, Btn_20.Click
        ' A nonzero WriteJZData means a request is still pending, so new clicks are ignored until
        ' it returns to 0.
        If WriteJZData > 0 Then Exit Sub
        ' One buffer slot is enough because each click handles a single channel at index 0.
        ReDim JZDataBuf(0)
        Dim Btn As Button = CType(sender, System.Windows.Forms.Button)
        Dim num As Byte
        Try
            ' The button name selects the channel: Btn_11 to Btn_20 map to channels 0 to 9, using
            ' the NumericUpDown11 to NumericUpDown20 targets.
            Select Case Btn.Name
                Case "Btn_11"
                    ButtonNum_adjust(NumericUpDown11.Value, 0, 0)
                    num = 0
                Case "Btn_12"
                    ButtonNum_adjust(NumericUpDown12.Value, 1, 0)
                    num = 1
                Case "Btn_13"
                    ButtonNum_adjust(NumericUpDown13.Value, 2, 0)
                    num = 2
                Case "Btn_14"
                    ButtonNum_adjust(NumericUpDown14.Value, 3, 0)
                    num = 3
                Case "Btn_15"
                    ButtonNum_adjust(NumericUpDown15.Value, 4, 0)
                    num = 4
                Case "Btn_16"
                    ButtonNum_adjust(NumericUpDown16.Value, 5, 0)
                    num = 5
                Case "Btn_17"
                    ButtonNum_adjust(NumericUpDown17.Value, 6, 0)
                    num = 6
                Case "Btn_18"
                    ButtonNum_adjust(NumericUpDown18.Value, 7, 0)
                    num = 7
                Case "Btn_19"
                    ButtonNum_adjust(NumericUpDown19.Value, 8, 0)
                    num = 8
                Case "Btn_20"
                    ButtonNum_adjust(NumericUpDown20.Value, 9, 0)
                    num = 9
            End Select
            ' Runs even when ButtonNum_adjust rejected the value, because a rejection returns
            ' normally rather than throwing.
            ErrorProvider1.Clear()
        Catch ex As Exception
            ' Any exception from the calculation clears the pending address and shows the same
            ' message as a rejected value.
            WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub

End Class
