''' <summary>The event-log and date/time pages through the work loop and the stand-in device.</summary>
<Collection("device")>
Public Class EventDateTimeTests
    Implements IDisposable

    Public Sub New()
        ' Three start/stop records, oldest first, on 2024-01-01, -02 and -03 at 10:00:00.
        Dim log As New List(Of String) From {"2303=0", "10000=3", "10001=0"}
        ' Each record is four registers from 10002 + 4k. For k = 1: 10006 = 1, 10007 = 24*256+1
        ' (year 24, month 1), 10008 = 2*256+10 (day 2, hour 10), 10009 = 0 (minute and second).
        For k As Integer = 0 To 2
            log.AddRange({(10002 + 4 * k) & "=" & k, (10003 + 4 * k) & "=" & (24 * 256 + 1), _
                          (10004 + 4 * k) & "=" & ((k + 1) * 256 + 10), (10005 + 4 * k) & "=0"})
        Next
        ' The seed also includes 2303=0, which leaves the device without a password.
        StartDevice(log.ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ClosePage()
        StopDevice()
    End Sub

    <Fact>
    Public Sub EventLogIsReadIntoTheGridAndCleared()
        Dim page As Form = OpenPage("历史记录")
        Dim grid As DataGridView = Find(Of DataGridView)(page, "DataGridView1")
        Find(Of Button)(page, "Button1").PerformClick()
        Assert.True(RunUntil(Function() grid.Rows.Count = 3))
        ' The grid lists the newest record first, the reverse of the device's order; column 3
        ' holds the formatted time.
        Assert.Equal({"2024-01-03 10:00:00", "2024-01-02 10:00:00", "2024-01-01 10:00:00"}, _
                     grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)).ToArray())

        Find(Of Button)(page, "Button2").PerformClick()
        ' The clear is finished once the work loop drops ClrEventLog.
        Assert.True(RunUntil(Function() Not Common.ComCmd.ClrEventLog))
        Assert.Equal(0, grid.Rows.Count)
        ' A second read finds the device's log empty.
        Find(Of Button)(page, "Button1").PerformClick()
        ' The wait is on ReadEventLog rather than the row count, because a count of 0 is already
        ' true before this read runs.
        Assert.True(RunUntil(Function() Not Common.ComCmd.ReadEventLog))
        Assert.Equal(0, grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub SettingTheClockWritesTheDeviceClockAndShowsIt()
        Dim page As Form = OpenPage("日期/时间及累计数据")
        Find(Of DateTimePicker)(page, "DateTimePicker1").Value = New Date(2031, 5, 17, 8, 9, 10)
        Find(Of Button)(page, "Button1").PerformClick()
        Dim shown As Label = Find(Of Label)(page, "Label2")
        Assert.True(RunUntil(Function() shown.Text = "2031-05-17 08:09:10"))
        ' Registers 233 to 239 take the two-digit year, month, day, 6, hour, minute and second.
        ' The 6 matches 17 May 2031 being a Saturday in .NET's DayOfWeek numbering.
        Assert.Equal({31, 5, 17, 6, 8, 9, 10}, Enumerable.Range(233, 7).Select(Function(a) DeviceValue(a.ToString)).ToArray())
    End Sub

End Class
