' Shows the active alarms of a monitored controller in five list boxes, one per alarm group, and
' offers Alarm Mute and Alarm Reset buttons. On load the form sets the ComCmd flags that request
' monitor configuration and real-time data, then starts Timer1. Each tick either clears
' everything, when communication fails or the monitored and configured names differ, or runs
' getAlarm1 to getAlarm5. Each of those reads its block of words from the shared RealTimeByteData,
' turns set bits into text and rebuilds its list box only when that text changed. Closing the form
' clears the request flags again.
Imports NorleNix.Common

Public Class frmWatch2
    Dim tmpValue As UShort
    ''' <summary>
    ''' Ordinal keys into UseStr_C, UseStr_TW and UseStr_E. GetStr indexes those arrays by the enum
    ''' value, so a member added here needs a string at the same position in all three arrays. Today
    ''' there are 31 members and 31 strings in each array.
    ''' </summary>
    Private Enum UseStr
        警告报警
        可编程输入口1
        可编程输入口2
        可编程输入口3
        可编程输入口4
        可编程输入口5
        可编程输入口6
        可编程输入口7
        可编程输入口8
        可编程输入口9
        故障报警
        可编程输出口1
        可编程输出口2
        可编程输出口3
        可编程输出口4
        可编程输出口5
        可编程输出口6
        可编程输出口7
        可编程输出口8
        可编程输出口9
        可编程输出口10
        可编程传感器1
        可编程传感器2
        可编程传感器3
        可编程传感器4
        可编程传感器5
        维护1剩余时间
        维护2剩余时间
        维护3剩余时间
        维护4剩余时间
        维护5剩余时间
    End Enum
    ''' <summary>
    ''' Alarm1List to Alarm5List hold the text currently shown in ListBox1 to ListBox5. The getAlarm
    ''' methods compare a fresh scan against them to decide whether a list box must be rebuilt.
    ''' </summary>
    Public Alarm1List As New List(Of String)
    Public Alarm2List As New List(Of String)
    Public Alarm3List As New List(Of String)
    Public Alarm4List As New List(Of String)
    Public Alarm5List As New List(Of String)

    ''' <summary>
    ''' Scratch lists. Each getAlarm method clears its own list and refills it on every tick before
    ''' comparing it with the matching AlarmNList.
    ''' </summary>
    Public Alarm1ListTemp As New List(Of String)
    Public Alarm2ListTemp As New List(Of String)
    Public Alarm3ListTemp As New List(Of String)
    Public Alarm4ListTemp As New List(Of String)
    Public Alarm5ListTemp As New List(Of String)

    Private UseStr_C() As String = New String() {"警告报警", "可编程输入口1", "可编程输入口2", "可编程输入口3", _
                                                "可编程输入口4", "可编程输入口5", "可编程输入口6", "可编程输入口7", _
                                                "可编程输入口8", "可编程输入口9", "故障报警", "可编程输出口1", _
                                                "可编程输出口2", "可编程输出口3", "可编程输出口4", "可编程输出口5", _
                                                "可编程输出口6", "可编程输出口7", "可编程输出口8", "可编程输出口9", _
                                                "可编程输出口10", "可编程传感器1", "可编程传感器2", "可编程传感器3", _
                                                "可编程传感器4", "可编程传感器5", "维护1剩余时间", "维护2剩余时间", _
                                                "维护3剩余时间", "维护4剩余时间", "维护5剩余时间"}
    Private UseStr_TW() As String = New String() {"警告報警", "可編程輸入口1", "可編程輸入口2", "可編程輸入口3", _
                                            "可編程輸入口4", "可編程輸入口5", "可編程輸入口6", "可編程輸入口7", _
                                            "可編程輸入口8", "可編程輸入口9", "故障報警", "可編程輸出口1", _
                                            "可編程輸出口2", "可編程輸出口3", "可編程輸出口4", "可編程輸出口5", _
                                            "可編程輸出口6", "可編程輸出口7", "可編程輸出口8", "可編程輸出口9", _
                                            "可編程輸出口10", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", _
                                            "可編程傳感器4", "可編程傳感器5", "維護1剩餘時間", "維護2剩餘時間", _
                                            "維護3剩餘時間", "維護4剩餘時間", "維護5剩餘時間"}
    Private UseStr_E() As String = New String() {"Warn Alarm", "Digital Input 1", "Digital Input 2", "Digital Input 3", _
                   "Digital Input 4", "Digital Input 5", "Digital Input 6", _
                   "Digital Input 7", "Digital Input 8", "Digital Input 9", "Fault Alarm", _
                   "Relay Output 1", "Relay Output 2", "Relay Output 3", _
                   "Relay Output 4", "Relay Output 5", "Relay Output 6", _
                   "Relay Output 7", "Relay Output 8", "Relay Output 9", _
                   "Relay Output 10", "Aux Sensor 1", "Aux Sensor 2", _
                   "Aux Sensor 3", "Aux Sensor 4", "Aux Sensor 5", _
                   "Maintenance Time 1", "Maintenance Time 2", _
                   "Maintenance Time 3", "Maintenance Time 4", _
                   "Maintenance Time 5"}

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' On a data error, a communication error, or a monitored name that differs from the
        ' configured one, the form shows no alarms at all rather than stale ones. The displayed
        ' lists are emptied as well, so the next good scan always counts as different and refills
        ' the boxes.
        If ComData_Err Or Com_Err Or ContrMonitorName <> ContrConfigName Then
            Me.ListBox1.Items.Clear()
            Me.ListBox2.Items.Clear()
            Me.ListBox3.Items.Clear()
            Me.ListBox4.Items.Clear()
            Me.ListBox5.Items.Clear()

            Alarm1List.Clear()
            Alarm2List.Clear()
            Alarm3List.Clear()
            Alarm4List.Clear()
            Alarm5List.Clear()

            Exit Sub
        End If

        ' The five groups are scanned in order over consecutive word ranges of RealTimeByteData:
        ' 1–15, 16–30, 31–45, 46–60 and 61–64.
        getAlarm1()
        getAlarm2()
        getAlarm3()
        getAlarm4()
        getAlarm5()
    End Sub
    Private Sub PicLed4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hides any tooltip currently shown for the control that raised the event.
        ToolTip1.Hide(sender)
    End Sub

    Private Sub frmWatch2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns off the two requests that frmWatch2_Load switched on, so they stay set only while
        ' this form is open.
        ComCmd.RMonitorConfig = False
        ComCmd.RTimeByteData = False
    End Sub
    Private Sub frmWatch2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The timer is enabled before the request flags are set, but no tick can run until Load
        ' returns, because ticks are delivered on the same UI thread.
        Timer1.Enabled = True
        ComCmd.RMonitorConfig = True
        ComCmd.RTimeByteData = True
        ComCmd.times = -1
        Linguister()
        ' Hosts each button label inside its picture box. The label mouse handlers below cast
        ' label.Parent to PictureBox, so they depend on these two calls.
        Me.buttonPackage2(Me.PictureBox19, Me.Label127)
        Me.buttonPackage2(Me.PictureBox2, Me.Label160)

    End Sub

    Private Sub Linguister()
        ' Only cn and tw get Chinese captions. Every other language value falls through to
        ' English.
        If Language = _Language.cn Then
            Me.GroupBox15.Text = "报警"
            Me.Label160.Text = "报警静音"
            Me.Label127.Text = "报警复位"
            Me.Lbl_Alarm5.Text = "指  示"
            Me.Label129.Text = "警告报警"
            Me.Lbl_Alarm4.Text = "故障怠速报警"
            Me.Label128.Text = "散热停机报警"
            Me.Lbl_Alarm1.Text = "停机报警"
        ElseIf Language = _Language.tw Then
            Me.GroupBox15.Text = "報警"
            Me.Label160.Text = "報警靜音"
            Me.Label127.Text = "報警複位"
            Me.Lbl_Alarm5.Text = "指  示"
            Me.Label129.Text = "警告報警"
            Me.Lbl_Alarm4.Text = "故障怠速報警"
            Me.Label128.Text = "散熱停機報警"
            Me.Lbl_Alarm1.Text = "停機報警"
        Else
            Me.GroupBox15.Text = "Alarm"
            Me.Label160.Text = "Alarm Mute"
            Me.Label127.Text = "Alarm Reset"
            Me.Lbl_Alarm5.Text = "Indicate"
            Me.Label129.Text = "Warn"
            Me.Lbl_Alarm4.Text = "Fault Idle"
            Me.Label128.Text = "Cool and Stop"
            Me.Lbl_Alarm1.Text = "Shutdown"
        End If
    End Sub

    ''' <summary>
    ''' Picks the entry at the enum's ordinal from the array for the current language. For example,
    ''' UseStr.故障报警 has ordinal 10, so English yields "Fault Alarm". Any language other than cn or
    ''' tw uses the English array.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr) As String
        If Language = _Language.cn Then
            Return UseStr_C(_UseStr)
        ElseIf Language = _Language.tw Then
            Return UseStr_TW(_UseStr)
        Else
            Return UseStr_E(_UseStr)
        End If
    End Function


#Region "monitor"

    ''' <summary>
    ''' The label covers its picture box, so the label receives the mouse events. This handler
    ''' restores the label's normal look and forwards the event to the parent picture box's handler,
    ''' which swaps the button image back.
    ''' </summary>
    Private Sub Label127_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label127.MouseUp
        Dim label As Label = sender
        label.ForeColor = Color.FromArgb(255, 255, 255, 255)
        label.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Dim pic As PictureBox = label.Parent

        Select Case pic.Name
            Case PictureBox2.Name
                PictureBox2_MouseUp(pic, e)
            Case PictureBox19.Name
                PictureBox19_MouseUp(pic, e)
        End Select
    End Sub

    Private Sub Label160_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label160.MouseUp
        Dim label As Label = sender
        label.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        ' Converting a Tag of Nothing to Boolean gives False, so the label reads as off before its
        ' first click. In Windows Forms, Click is raised before MouseUp, so this already sees the
        ' state that Label160_Click just toggled. Red means mute is on.
        Dim tag As Boolean = label.Tag
        If tag = True Then
            label.ForeColor = Color.FromArgb(255, 243, 12, 3)
        Else
            label.ForeColor = Color.White
        End If

        Dim pic As PictureBox = label.Parent

        Select Case pic.Name
            Case PictureBox2.Name
                PictureBox2_MouseUp(pic, e)
            Case PictureBox19.Name
                PictureBox19_MouseUp(pic, e)
        End Select
    End Sub

    ''' <summary>
    ''' Shared pressed-state handler for both button labels. It greys the text and pads it down by 2
    ''' pixels to look pushed in, then forwards the event so the parent picture box shows the down
    ''' image. The MouseUp handlers undo the padding.
    ''' </summary>
    Private Sub PictureBox10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label127.MouseDown, Label160.MouseDown
        Dim label As Label = sender
        label.ForeColor = Color.FromArgb(255, 182, 182, 182)
        label.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Dim pic As PictureBox = label.Parent

        Select Case pic.Name
            Case PictureBox2.Name
                PictureBox2_MouseDown(pic, e)
            Case PictureBox19.Name
                PictureBox19_MouseDown(pic, e)
        End Select
    End Sub

#End Region
    ''' <summary>
    ''' Sets the tooltip of pic to one of the three given strings, chosen by the current language.
    ''' Any language other than cn or tw gets str_E.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Language = _Language.cn Then
            Me.ToolTip1.SetToolTip(pic, str_C)
        ElseIf Language = _Language.tw Then
            Me.ToolTip1.SetToolTip(pic, str_TW)
        Else
            Me.ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub

    ''' <summary>
    ''' 将按钮，图片，文本做成一个按钮
    ''' </summary>
    ''' <param name="bottomButton">底层控件Button</param>
    ''' <param name="frontButton">浮上图片，能嵌在button上面</param>
    ''' <param name="label">浮上文本，能嵌在button上面</param>
    ''' <remarks></remarks>
    Private Sub buttonPackage(ByRef bottomButton As PictureBox, ByRef frontButton As PictureBox, ByRef label As Label)
        '将文本加入图片控件
        bottomButton.Controls.Add(label)
        '调整文本位置
        label.Top = ((frontButton.Height - label.Height) / 2)
        label.Left = ((frontButton.Width - label.Width) / 2)

        '将图片加入图片控件
        bottomButton.Controls.Add(frontButton)
        '调整图片位置
        frontButton.Left = 0
        frontButton.Top = 0
    End Sub
    Private Sub buttonPackage2(ByRef bottomButton As PictureBox, ByRef label As Label)
        ' A fully transparent BackColor lets the parent picture box's image show around the text.
        ' The label is placed at the parent's top-left corner, in the parent's coordinates.
        label.BackColor = Color.FromArgb(0, 0, 0, 0)
        bottomButton.Controls.Add(label)
        label.Left = 0
        label.Top = 0
    End Sub

#Region "Alarm"
    ''' <summary>
    ''' Scans words 1 to 15 of RealTimeByteData, 16 bits each. A set bit at row r, bit i selects
    ''' entry r*16+i (0 to 239) through GetDisplayStr. For example, word 3 (row 2), bit 5 selects
    ''' entry 37. Entries that are blank after trimming are skipped, so bits with no text never
    ''' appear.
    ''' </summary>
    Private Sub getAlarm1()
        Dim alarm1TempValue As UShort = 1
        ' IsChangeed starts True and is set False whenever the list box must be rebuilt.
        Dim tmpinfo As UShort = 0
        Dim temp As String = ""
        Dim IsChangeed As Boolean = True

        Alarm1ListTemp.Clear()
        For row As UShort = 0 To 14
            For index As UShort = 0 To 15
                If BitState(RealTimeByteData(alarm1TempValue + row), index) Then
                    temp = GetDisplayStr(AlarmStrMonitor_C, AlarmStrMonitor_TW, AlarmStrMonitor_E, row * 16 + index)
                    temp = temp.Trim
                    If temp <> "" Then
                        Alarm1ListTemp.Add(temp)
                    End If

                End If
            Next index
        Next row

        ' The box is rebuilt when the counts differ, and also on every tick when both lists are
        ' empty. When the lists are equal in count, the items are compared in order. If nothing
        ' differs, the list box is left alone, which keeps the user's selection and scroll
        ' position.
        If (Alarm1List.Count <> Alarm1ListTemp.Count) Or (Alarm1ListTemp.Count = 0 And Alarm1List.Count = 0) Then
            IsChangeed = False
        Else
            ' This branch is reached only with at least one item. Count - 1 therefore never
            ' becomes negative for the UShort loop variable.
            For i As UShort = 0 To Alarm1List.Count - 1
                If Alarm1List(i) <> Alarm1ListTemp(i) Then
                    IsChangeed = False
                    Exit For
                End If
            Next i
        End If

        If Not IsChangeed Then
            Alarm1List.Clear()
            Alarm1List.AddRange(Alarm1ListTemp)
            Me.ListBox1.Items.Clear()
            Me.ListBox1.Items.AddRange(Alarm1List.ToArray)
        End If
    End Sub
    ''' <summary>
    ''' Same scan and refresh as getAlarm1 over words 16 to 30, shown in ListBox2. It uses the same
    ''' AlarmStrMonitor tables, so the same bit position gives the same text as in group 1.
    ''' </summary>
    Private Sub getAlarm2()
        Dim alarm2TempValue As UShort = 16
        Dim tmpinfo As UShort = 0
        Dim temp As String = ""
        Dim IsChangeed As Boolean = True

        Alarm2ListTemp.Clear()
        For row As UShort = 0 To 14
            For index As UShort = 0 To 15
                If BitState(RealTimeByteData(alarm2TempValue + row), index) Then
                    temp = GetDisplayStr(AlarmStrMonitor_C, AlarmStrMonitor_TW, AlarmStrMonitor_E, row * 16 + index)
                    temp = temp.Trim
                    If temp <> "" Then
                        Alarm2ListTemp.Add(temp)
                    End If

                End If
            Next index
        Next row
        If (Alarm2List.Count <> Alarm2ListTemp.Count) Or (Alarm2ListTemp.Count = 0 And Alarm2List.Count = 0) Then
            IsChangeed = False
        Else
            For i As UShort = 0 To Alarm2List.Count - 1
                If Alarm2List(i) <> Alarm2ListTemp(i) Then
                    IsChangeed = False
                    Exit For
                End If
            Next i
        End If
        If Not IsChangeed Then
            Alarm2List.Clear()
            Alarm2List.AddRange(Alarm2ListTemp)
            Me.ListBox2.Items.Clear()
            Me.ListBox2.Items.AddRange(Alarm2List.ToArray)
        End If
    End Sub
    Private Sub getAlarm3()
        ' 31 is the first word after group 2's range of 16 to 30.
        Dim alarm3TempValue As UShort = 31
        Dim tmpinfo As UShort = 0
        Dim temp As String = ""
        Dim IsChangeed As Boolean = True

        Alarm3ListTemp.Clear()
        For row As UShort = 0 To 14
            For index As UShort = 0 To 15
                If BitState(RealTimeByteData(alarm3TempValue + row), index) Then
                    temp = GetDisplayStr(AlarmStrMonitor_C, AlarmStrMonitor_TW, AlarmStrMonitor_E, row * 16 + index)
                    temp = temp.Trim
                    If temp <> "" Then
                        Alarm3ListTemp.Add(temp)
                    End If

                End If
            Next index
        Next row
        ' Rebuild rule as in getAlarm1: rebuild on a count difference, when both lists are empty,
        ' or on the first item that differs.
        If (Alarm3List.Count <> Alarm3ListTemp.Count) Or (Alarm3ListTemp.Count = 0 And Alarm3List.Count = 0) Then
            IsChangeed = False
        Else
            For i As UShort = 0 To Alarm3List.Count - 1
                If Alarm3List(i) <> Alarm3ListTemp(i) Then
                    IsChangeed = False
                    Exit For
                End If
            Next i
        End If
        If Not IsChangeed Then
            Alarm3List.Clear()
            Alarm3List.AddRange(Alarm3ListTemp)
            Me.ListBox3.Items.Clear()
            Me.ListBox3.Items.AddRange(Alarm3List.ToArray)
        End If
    End Sub
    Private Sub getAlarm4()
        ' 46 is the first word after group 3's range of 31 to 45.
        Dim alarm4TempValue As UShort = 46
        Dim tmpinfo As UShort = 0
        Dim temp As String = ""
        Dim IsChangeed As Boolean = True

        Alarm4ListTemp.Clear()
        For row As UShort = 0 To 14
            For index As UShort = 0 To 15
                If BitState(RealTimeByteData(alarm4TempValue + row), index) Then
                    temp = GetDisplayStr(AlarmStrMonitor_C, AlarmStrMonitor_TW, AlarmStrMonitor_E, row * 16 + index)
                    temp = temp.Trim
                    If temp <> "" Then
                        Alarm4ListTemp.Add(temp)
                    End If

                End If
            Next index
        Next row

        ' Rebuild rule as in getAlarm1. ListBox4 is replaced only when the scan differs from
        ' Alarm4List.
        If (Alarm4List.Count <> Alarm4ListTemp.Count) Or (Alarm4ListTemp.Count = 0 And Alarm4List.Count = 0) Then
            IsChangeed = False
        Else
            For i As UShort = 0 To Alarm4List.Count - 1
                If Alarm4List(i) <> Alarm4ListTemp(i) Then
                    IsChangeed = False
                    Exit For
                End If
            Next i
        End If
        If Not IsChangeed Then
            Alarm4List.Clear()
            Alarm4List.AddRange(Alarm4ListTemp)
            Me.ListBox4.Items.Clear()
            Me.ListBox4.Items.AddRange(Alarm4List.ToArray)
        End If
    End Sub
    ''' <summary>
    ''' Scans only 4 words, 61 to 64, and looks up text in the IndicateMonitor tables instead of
    ''' AlarmStrMonitor. Entry positions therefore run from 0 to 63. For example, word 62 (row 1),
    ''' bit 3 selects entry 19.
    ''' </summary>
    Private Sub getAlarm5()
        Dim alarm5TempValue As UShort = 61
        Dim tmpinfo As UShort = 0
        Dim temp As String = ""
        Dim IsChangeed As Boolean = True

        Alarm5ListTemp.Clear()
        For row As UShort = 0 To 3
            For index As UShort = 0 To 15
                If BitState(RealTimeByteData(alarm5TempValue + row), index) Then
                    temp = GetDisplayStr(IndicateMonitor_C, IndicateMonitor_TW, IndicateMonitor_E, row * 16 + index)
                    temp = temp.Trim
                    If temp <> "" Then
                        Alarm5ListTemp.Add(temp)
                    End If

                End If
            Next index
        Next row

        ' Rebuild rule as in getAlarm1, applied to ListBox5.
        If (Alarm5List.Count <> Alarm5ListTemp.Count) Or (Alarm5ListTemp.Count = 0 And Alarm5List.Count = 0) Then
            IsChangeed = False
        Else
            For i As UShort = 0 To Alarm5List.Count - 1
                If Alarm5List(i) <> Alarm5ListTemp(i) Then
                    IsChangeed = False
                    Exit For
                End If
            Next i
        End If
        If Not IsChangeed Then
            Alarm5List.Clear()
            Alarm5List.AddRange(Alarm5ListTemp)
            Me.ListBox5.Items.Clear()
            Me.ListBox5.Items.AddRange(Alarm5List.ToArray)
        End If
    End Sub
#End Region

#Region "Button"
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        Dim pic As PictureBox = sender
        ' Pressed image. The MouseUp handler restores the normal image. These handlers also run
        ' when forwarded from the label on top.
        pic.Image = My.Resources.blue_down
    End Sub

    ''' <summary>
    ''' Restores the unpressed image.
    ''' </summary>
    Private Sub PictureBox2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        Dim pic As PictureBox = sender
        pic.Image = My.Resources.blue
    End Sub

    ''' <summary>
    ''' Same press effect for the Alarm Reset button's picture box.
    ''' </summary>
    Private Sub PictureBox19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseDown
        Dim pic As PictureBox = sender
        pic.Image = My.Resources.blue_down
    End Sub

    ''' <summary>
    ''' Restores the unpressed image for the Alarm Reset button.
    ''' </summary>
    Private Sub PictureBox19_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseUp
        Dim pic As PictureBox = sender
        pic.Image = My.Resources.blue
    End Sub
#End Region


    ''' <summary>
    ''' The mute button toggles. Its Tag holds the on/off state, and RemoteContorlFlag carries 1 for
    ''' on and 0 for off. Both states send command 14 with WorkNum 8, so only the flag tells the two
    ''' apart.
    ''' </summary>
    Private Sub Label160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label160.Click
        Dim tag As Boolean = Label160.Tag
        If tag = True Then
            Label160.Tag = False
            RemoteContorlFlag = 0
            Label160.ForeColor = Color.White
        Else
            Label160.Tag = True
            RemoteContorlFlag = 1
            Label160.ForeColor = Color.FromArgb(255, 243, 12, 3)
        End If
        ComCmd.RemoteControl = 14
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' The reset button does not toggle. It always sets the flag to 1 and sends command 15 with the
    ''' same WorkNum 8 that the mute button uses.
    ''' </summary>
    Private Sub Label127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label127.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 15
        WorkNum = 8
    End Sub
End Class
