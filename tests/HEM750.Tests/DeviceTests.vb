''' <summary>The configuration blocks against the stand-in device.</summary>
<Collection("device")>
Public Class DeviceTests
    Implements IDisposable

    Public Sub New()
        StartDevice("3650=1234", "4305=7")
        RunUntil(Function() Not Common.Com_Err, 1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopDevice()
    End Sub

    <Fact>
    Public Sub ReadConfigLandsALongBlockInBothValues()
        Assert.True(Define_750.BigConfig_3500.ReadConfig())
        Assert.Equal(1234, CInt(Define_750.BigConfig_3500.ConfigList(150).ModValue))
        Assert.Equal(1234, CInt(Define_750.BigConfig_3500.ConfigList(150).IndataValue))
    End Sub

    <Fact>
    Public Sub WriteConfigWritesOnlyChangedRegisters()
        Dim blk As BigConfig = Define_750.BigConfig_4300
        Assert.True(blk.ReadConfig())
        Poke("4302=77")
        blk.ConfigList(5).IndataValue = 99
        Assert.True(blk.WriteConfig(0, 100))
        Assert.Equal(99, DeviceValue("4305"))
        Assert.Equal(77, DeviceValue("4302"))
    End Sub

    <Fact>
    Public Sub ReadWithNoDeviceAnsweringFails()
        SilenceDevice()
        Assert.False(Define_750.BigConfig_4300.ReadModValue())
        Assert.True(Common.ComData_Err)
    End Sub

End Class
