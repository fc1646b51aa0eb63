Imports NorleNix.SharedFun
Imports NorleNix.Common

Public Class Frm_DateTime

    Private Sub Frm_DateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The monitor block (120..349) holds the clock and the accumulated data; the work loop
        ' reads it every cycle while RTimeByteData is set.
        Timer1.Enabled = True
        ComCmd.RTimeByteData = True
        DateTimePicker1.Value = Now
        Linguister()
    End Sub

    Private Sub Frm_DateTime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.RTimeByteData = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Set again on every tick, as frmWatch1 does, since a failed cycle clears it.
        ComCmd.RTimeByteData = True
        If ComData_Err = True Or Com_Err = True Then
            Label2.Text = "- - -"
            Label4.Text = "- - -"
            Label6.Text = "- - -"
            Label8.Text = "- - -"
            Exit Sub
        End If
        ' The year is two digits, shown with "20" in front as the event log does.
        Label2.Text = "20" & Format(Define_750.RealTimeData(Monitor.控制器时间年_233), "00") & "-" & _
            Format(Define_750.RealTimeData(Monitor.控制器时间月_234), "00") & "-" & _
            Format(Define_750.RealTimeData(Monitor.控制器时间日_235), "00") & " " & _
            Format(Define_750.RealTimeData(Monitor.控制器时间时_237), "00") & ":" & _
            Format(Define_750.RealTimeData(Monitor.控制器时间分_238), "00") & ":" & _
            Format(Define_750.RealTimeData(Monitor.控制器时间秒_239), "00")
        Label4.Text = Define_750.RealTimeData(Monitor.累计运行小时_208) & ":" & _
            Format(Define_750.RealTimeData(Monitor.累计运行分钟_209), "00") & ":" & _
            Format(Define_750.RealTimeData(Monitor.累计运行秒钟_210), "00")
        Label6.Text = Define_750.RealTimeData(Monitor.累计开机次数_211).ToString
        Label8.Text = CU16toU32(Define_750.RealTimeData(Monitor.累计流量_高位_219), Define_750.RealTimeData(Monitor.累计流量_低位_218)).ToString
    End Sub

    ''' <summary>
    ''' Queues a write of the clock registers 233..239 (year, month, day, weekday, hour, minute,
    ''' second) through the work loop's WriteJZData request, which checks the password first. The
    ''' weekday is sent as .NET numbers it, 0 for Sunday.
    ''' </summary>
    Private Sub SetClock(ByVal t As Date)
        ' A write still pending keeps its buffer.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim Define_750.JZDataBuf(6)
        Define_750.JZDataBuf(0) = t.Year Mod 100
        Define_750.JZDataBuf(1) = t.Month
        Define_750.JZDataBuf(2) = t.Day
        Define_750.JZDataBuf(3) = t.DayOfWeek
        Define_750.JZDataBuf(4) = t.Hour
        Define_750.JZDataBuf(5) = t.Minute
        Define_750.JZDataBuf(6) = t.Second
        Define_750.JZFFFFEnable = False
        ComCmd.WriteJZData = Addr_Monitor + Monitor.控制器时间年_233
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SetClock(DateTimePicker1.Value)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DateTimePicker1.Value = Now
        SetClock(DateTimePicker1.Value)
    End Sub

    ''' <summary>
    ''' The reset coils of Fun_05, sent by the work loop (Case 9) after the password check. The
    ''' request number is the coil plus one.
    ''' </summary>
    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click, Button6.Click
        Dim coil As Integer
        If sender Is Button3 Then
            coil = Fun_05.清除运行时间_39
        ElseIf sender Is Button4 Then
            coil = Fun_05.清除运行次数_40
        ElseIf sender Is Button5 Then
            coil = Fun_05.复位累计流量_37
        Else
            coil = Fun_05.复位挡位时间_36
        End If
        RemoteContorlFlag = -2
        ComCmd.RemoteControl = coil + 1
        WorkNum = 8
    End Sub

    Private Sub Linguister()
        If Language = _Language.SimpChinese Then
            GroupBox1.Text = "控制器时间"
            GroupBox2.Text = "累计数据"
            Label1.Text = "当前时间"
            Label3.Text = "累计运行时间"
            Label5.Text = "累计开机次数"
            Label7.Text = "累计流量"
            Button1.Text = "设置时间"
            Button2.Text = "同步电脑时间"
            Button3.Text = "清除运行时间"
            Button4.Text = "清除开机次数"
            Button5.Text = "复位累计流量"
            Button6.Text = "复位挡位时间"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "控制器時間"
            GroupBox2.Text = "累計數據"
            Label1.Text = "當前時間"
            Label3.Text = "累計運行時間"
            Label5.Text = "累計開機次數"
            Label7.Text = "累計流量"
            Button1.Text = "設置時間"
            Button2.Text = "同步電腦時間"
            Button3.Text = "清除運行時間"
            Button4.Text = "清除開機次數"
            Button5.Text = "複位累計流量"
            Button6.Text = "複位擋位時間"
        Else
            GroupBox1.Text = "Controller Time"
            GroupBox2.Text = "Accumulation"
            Label1.Text = "Current Time"
            Label3.Text = "Total Run Time"
            Label5.Text = "Total Starts"
            Label7.Text = "Total Flow"
            Button1.Text = "Set Time"
            Button2.Text = "Use PC Time"
            Button3.Text = "Clear Run Time"
            Button4.Text = "Clear Starts"
            Button5.Text = "Reset Flow"
            Button6.Text = "Reset Gear Time"
        End If
    End Sub

End Class
