' Reads the controller's event log, decodes each four-word record into type, item and time
' strings, and stores them in the shared EventRecord array. ReadEventlogF reads a two-word header
' (record count and last-record index), then the record block. It then reorders the array and
' raises ReadOverEvent. ClearEvent writes zero to the same two header words and raises
' Clear_Event. Display text comes from parallel simplified, traditional and English tables, passed
' together with the decoded index to Common_750.GetDisplayStr.
Imports NorleNix.Common

Module Mod_Event
    Public Const EventAddr As UInt32 = 10000    '事件地址
    ''' <summary>
    ''' Rebuilt on every successful read. When the controller reports zero events it holds one empty
    ''' record, not none.
    ''' </summary>
    Public EventRecord() As _EventRecord
    '记录
    Public Structure _EventRecord
        Public EventType As String              '事件类型
        Public EventItem As String              '项
        Public EventTime As String              '事件发生时间
    End Structure
    ''' <summary>
    ''' Raised only after a non-empty read succeeds. An empty log returns True without raising it.
    ''' </summary>
    Public Event ReadOverEvent()                       '读完事件事件
    Public Event Clear_Event()                       '清空事件事件
    '事件索引
    Public Enum Event_Index
        事件 = 0
        年月 = 1
        日时 = 2
        分秒 = 3
    End Enum

    '  读取事件记录
    Public Function ReadEventlogF() As Boolean
        Dim byData As Short
        Dim i As Short
        Dim EvendCount As Short
        Dim EvenEndIndex As Short
        Dim EachRecdLen As Short
        EachRecdLen = 4     '每条记录的长度
        '读控制器
        If Not Common_750.ReadWriteData(ModAddr, 3, 10000, 2, 0, -1, 100) Then
            Return False
        End If
        EvendCount = InData(0)      '事件记录的总数
        EvenEndIndex = InData(1)    '最后一条记录的索引
        If EvendCount = 0 Then          ' 控制器的记录
            ReDim EventRecord(0)
            Return True
        End If
        ReDim EventRecord(EvendCount - 1)
        ' Records follow the header at four words each, so 50 events read 200 words from 10002.
        If Not Common_750.ReadWriteData(ModAddr, 3, 10002, EachRecdLen * EvendCount, 0, 10, 90) Then
            Return False
        End If
        byData = 0              '数字记录数组的索引
        For i = 0 To EvendCount * EachRecdLen - 1 Step EachRecdLen
            ' The high byte of the first word is the type, 0 to 3. The low byte is the item within
            ' that type.
            EventRecord(byData).EventType = Common_750.GetDisplayStr(Event_Type_C, Event_Type_TW, Event_Type_E, (InData(i + Event_Index.事件) >> 8))
            ' Types 1 to 3 share the alarm text table. Any other type leaves EventItem unset.
            Select Case InData(i + Event_Index.事件) >> 8
                Case 0             '开停机
                    EventRecord(byData).EventItem = Common_750.GetDisplayStr(开停机_Info_C, 开停机_Info_TW, 开停机_Info_E, InData(i + Event_Index.事件) And &HFF)
                Case 1             '停机报警
                    EventRecord(byData).EventItem = Common_750.GetDisplayStr(ParaSet_750.AlarmStrMonitor_C, ParaSet_750.AlarmStrMonitor_TW, ParaSet_750.AlarmStrMonitor_E, InData(i + Event_Index.事件) And &HFF)
                Case 2              '散热停机
                    EventRecord(byData).EventItem = Common_750.GetDisplayStr(ParaSet_750.AlarmStrMonitor_C, ParaSet_750.AlarmStrMonitor_TW, ParaSet_750.AlarmStrMonitor_E, InData(i + Event_Index.事件) And &HFF)
                Case 3              '故障怠速
                    EventRecord(byData).EventItem = Common_750.GetDisplayStr(ParaSet_750.AlarmStrMonitor_C, ParaSet_750.AlarmStrMonitor_TW, ParaSet_750.AlarmStrMonitor_E, InData(i + Event_Index.事件) And &HFF)
            End Select
            ' Each word packs two fields, high byte first. For example, &H1803, &H0F09 and &H1E05
            ' give "2024-03-15 09:30:05". Right keeps only the last two digits of values above 99.
            EventRecord(byData).EventTime = "20" & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.年月) >> 8, "00"), 2) & "-" & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.年月) And &HFF, "00"), 2) & "-" & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.日时) >> 8, "00"), 2) & " " & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.日时) And &HFF, "00"), 2) & ":" & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.分秒) >> 8, "00"), 2) & ":" & Microsoft.VisualBasic.Right(Format(InData(i + Event_Index.分秒) And &HFF, "00"), 2)
            byData = byData + 1
        Next
        ' With fewer than 199 records, or an end index of 0, the whole array is reversed.
        ' Otherwise each part is reversed in place without swapping the parts. For example, 200
        ' records with end index 50 reverse records 0–49 and 50–199 separately.
        If EvendCount < 199 Then
            System.Array.Reverse(EventRecord)
        ElseIf EvenEndIndex = 0 Then
            System.Array.Reverse(EventRecord)
        Else
            System.Array.Reverse(EventRecord, 0, EvenEndIndex)
            System.Array.Reverse(EventRecord, EvenEndIndex, EvendCount - EvenEndIndex)
        End If
        RaiseEvent ReadOverEvent()
        Return True
    End Function

    ' 清空事件记录
    Public Function ClearEvent() As Boolean

        ' Function 6 writes zero to &H2710 (10000, the count) and then &H2711 (the end index),
        ' both sent to address 0 rather than ModAddr. If the second write fails, only the count
        ' has been cleared.
        If Not Common_750.ReadWriteData(0, 6, &H2710S, 0, 0, -1, 100) Then
            Return False
        End If
        If Not Common_750.ReadWriteData(0, 6, &H2711S, 0, 0, -1, 100) Then
            Return False
        End If
        RaiseEvent Clear_Event()
        Return True
    End Function
    ''' <summary>
    ''' Indexed by the type byte, so the order must match the Select Case values in ReadEventlogF.
    ''' </summary>
    Public Event_Type_C() As String = {"开停机", "停机报警", "散热停机", "故障怠速"}
    Public Event_Type_TW() As String = {"開停機", "報警停機", "散熱停機", "故障怠速"}
    Public Event_Type_E() As String = {"Start or Stop", "Shutdown", "Cooling Shutdown", "Fault Idle"}

    '开停机信息 
    Public 开停机_Info_C() As String = {"手动开机", "手动停机", "自动停机", "远程不带载开机", "远程带载开机", _
     "保留", "保留", "调度不带载开机", "调度带载开机", "保留", "保留", "管网压力低开机", "保留"}

    ''' <summary>
    ''' The three start/stop tables are parallel, with 13 entries indexed by the item byte, and must
    ''' keep the same order.
    ''' </summary>
    Public 开停机_Info_TW() As String = {"手動開機", "手動停機", "自動停機", "遠程不帶載開機", "遠程帶載開機", _
    "保留", "保留", "調度不帶載開機", "調度帶載開機", "保留", "保留", "管網壓力低開機", "保留"}
    Public 开停机_Info_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start OffLoad", "Remote Start OnLoad", _
        "Reserved", "Reserved", "ScheduledRun OffLoad", "ScheduledRun OnLoad", "Reserved", _
        "Reserved", "Pipe Pressure Low", "Reserved"}
End Module
