Imports System.Reflection

''' <summary>The monitoring pages (模块监控) and the work loop against the stand-in device.</summary>
<Collection("device")>
Public Class WatchTests
    Implements IDisposable

    ''' <summary>
    ''' There is no constructor: each test starts the device with its own seed, and this closes both
    ''' the page and the device.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ClosePage()
        StopDevice()
    End Sub

    ''' <summary>A label has no PerformClick; this raises its Click as a mouse click does.</summary>
    Private Shared Sub ClickLabel(ByVal lbl As Label)
        ' Control.OnClick is protected, so reflection calls it to raise the label's Click
        ' handlers.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lbl, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub LiveMonitorShowsTheDevicesEngineSpeed()
        StartDevice("123=1500")
        Dim pg As Form = OpenPage("实时监控")
        ' Register 123 = 1500 has to show with its unit as "1500 rpm".
        Assert.True(RunUntil(Function() Find(Of Label)(pg, "Label1").Text = "1500 rpm"))
    End Sub

    <Fact>
    Public Sub AlarmPageListsAnAlarmBitTheDeviceHolds()
        StartDevice("1=1")   ' shutdown alarm word 1, bit 0: the first alarm text
        Dim pg As Form = OpenPage("报警")
        ' The expected text is built with GetDisplayStr from the three alarm text tables at index
        ' 0, the same as the page, so it follows the current language.
        Dim text As String = GetDisplayStr(AlarmStrMonitor_C, AlarmStrMonitor_TW, AlarmStrMonitor_E, 0).Trim()
        Assert.True(RunUntil(Function() Find(Of ListBox)(pg, "ListBox1").Items.Contains(text)))
    End Sub

    <Fact>
    Public Sub LiveMonitorGearUpAndThrottleUpButtonsSetTheDevicesCoils()
        StartDevice()
        Dim pg As Form = OpenPage("实时监控")
        ClickLabel(Find(Of Label)(pg, "Label124"))
        ' The device keeps coils as "coilN". &HFF00 is the Modbus value for switching a single
        ' coil on.
        Assert.True(RunUntil(Function() DeviceValue("coil10") = &HFF00))
        ClickLabel(Find(Of Label)(pg, "Label119"))   ' 油门加
        ' The second label sets a different coil, coil 2, through the same path.
        Assert.True(RunUntil(Function() DeviceValue("coil2") = &HFF00))
    End Sub

    <Fact>
    Public Sub DetailOutputButtonSwitchesTheDevicesOutputCoil()
        ' With 3801 seeded to 26, the page's Button1 switches coil 20.
        StartDevice("3801=26")
        Dim pg As Form = OpenPage("详细信息")
        Find(Of Button)(pg, "Button1").PerformClick()
        Assert.True(RunUntil(Function() DeviceValue("coil20") = &HFF00))
    End Sub

End Class
