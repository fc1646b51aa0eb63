Imports UserControl

Public Class SharedTests

    <Fact>
    Public Sub CrcOfAReadRequestIsTheModbusOne()
        ' The CRC starts at FFFF, and Calc_CRC folds one byte at a time into CRCH and CRCL.
        Common.CRCH = &HFF : Common.CRCL = &HFF
        For Each b As Byte In New Byte() {1, 3, 0, 0, 0, 10}
            Common.Calc_CRC(b)
        Next
        ' The request 01 03 00 00 00 0A carries the CRC bytes C5 then CD, low byte first.
        Assert.Equal(&HC5, CInt(Common.CRCL))
        Assert.Equal(&HCD, CInt(Common.CRCH))
    End Sub

    <Fact>
    Public Sub MonitorValuesShowSentinelsDecimalsAndSigns()
        ' 32767 and 32766 are sentinels shown as marks rather than numbers.
        Assert.Equal("++++", SharedFun.GetMonitorValue(32767, 1))
        Assert.Equal("####", SharedFun.GetMonitorValue(32766, 1))
        Assert.Equal("24.5V", SharedFun.GetMonitorValue(245, 1, "V"))
        Assert.Equal("1.25", SharedFun.GetMonitorValue(125, 2))
        ' 65531 is taken as signed 16-bit: 65531 − 65536 = −5, shown with one decimal as −0.5.
        Assert.Equal("-0.5", SharedFun.GetMonitorValue(65531, 1))
    End Sub

    <Fact>
    Public Sub EditorScalesBetweenTrackAndShownValue()
        Dim ed As New EditConfig_
        ed.CNTScale = 10
        ed.CNumPoint = 1
        ed.CTrackMax = 1000
        ' With CNTScale 10 and CNumPoint 1, the raw 255 shows as 25.5, and typing 12.3 gives back
        ' 123.
        ed.CValue = 255
        Assert.Equal(25.5D, Find(Of NumericUpDown)(ed, "NumericUpDown1").Value)
        Find(Of NumericUpDown)(ed, "NumericUpDown1").Value = 12.3D
        Assert.Equal(123L, ed.CValue)
    End Sub

End Class
