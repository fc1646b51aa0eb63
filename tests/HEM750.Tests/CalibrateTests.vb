''' <summary>The calibration page (数据校准) and the work loop's steps 5 and 6 against the stand-in.</summary>
<Collection("device")>
Public Class CalibrateTests
    Implements IDisposable

    Private page As Form

    ''' <summary>
    ''' Sensor 4 (柱塞泵压力, channel 1) set to 0-5V (curve type 2651 = 2) reading 5.100 V; its
    ''' 0-5V factor 9029 is 1000. The page is open once it shows that reading.
    ''' </summary>
    Public Sub New()
        StartDevice("2303=0", "2651=2", "143=5100", "9029=1000")
        RunUntil(Function() Not Common.Com_Err, 1)
        page = OpenPage("数据校准")
        Assert.True(RunUntil(Function() Find(Of Label)(page, "LblV_12").Text = "5.100" AndAlso Common.JZCSFlag, 200))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ClosePage()
        StopDevice()
    End Sub

    ''' <summary>Clicks a button of the page, answering any message box it shows; returns its text.</summary>
    Private Function Click(ByVal name As String) As String
        Dim shown As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f IsNot page AndAlso f.Modal Then
                                       shown = f.Text
                                       f.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Find(Of Button)(page, name).PerformClick()
        t.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub SensorButtonWritesTheFactorFromReadingAndReference()
        ' The type change to 0-5V put the 0-5V default reference 5 in the box.
        Assert.Equal(5D, Find(Of NumericUpDown)(page, "NumericUpDown12").Value)
        Click("Btn_12")
        Assert.True(RunUntil(Function() Common.ComCmd.WriteJZData = 0))
        ' 5 V * 1000 * 1000 / 5100 = 980.4
        Assert.Equal(980, DeviceValue("9029"))
    End Sub

    <Fact>
    Public Sub FactorOutsideTheAcceptedRangeIsRefused()
        Find(Of NumericUpDown)(page, "NumericUpDown12").Value = 9   ' 9 * 1000 * 1000 / 5100 = 1765
        Assert.NotNull(Click("Btn_12"))
        Assert.Equal(0, Common.ComCmd.WriteJZData)
        RunUntil(Function() False, 10)
        ' The device records its registers only after a write: none came.
        Assert.Equal(0, DeviceValue("9029"))
    End Sub

    <Fact>
    Public Sub ExpiryDateReachesItsRegisters()
        Find(Of DateTimePicker)(page, "Dtp_31").Value = New Date(2031, 7, 15)
        Click("Btn_32")
        Assert.True(RunUntil(Function() Common.ComCmd.WriteJZData = 0))
        Assert.Equal(31, DeviceValue("9051"))
        Assert.Equal(7, DeviceValue("9052"))
        Assert.Equal(15, DeviceValue("9053"))
    End Sub

End Class
