Imports UserControl

''' <summary>The engine and gearbox pages, opened as the tree opens them.</summary>
Public Class EngineGearboxTests

    <Fact>
    Public Sub EnginePageShowsTheBlockAndStoresAnEditOnClose()
        ' This touches only the in-memory configuration and the page, so no device is started.
        Controller()
        ' Index 85 of the 2100 block feeds the page's EditConfig_5, so 750 must show there when
        ' the page opens.
        Define_750.BigConfig_2100.ConfigList(85).IndataValue = 750
        Dim page As Form = OpenPage("EngineOptions")
        Dim idle As EditConfig_ = Find(Of EditConfig_)(page, "EditConfig_5")
        Assert.Equal(750L, idle.CValue)
        idle.CValue = 820
        ' Closing the page is what copies the editor's 820 back into the block.
        ClosePage()
        Assert.Equal(820, CInt(Define_750.BigConfig_2100.ConfigList(85).IndataValue))
    End Sub

    <Fact>
    Public Sub AnAlarmsEnableBoxEnablesItsPanel()
        Controller()
        ' A 0 here starts the enable box unchecked.
        Define_750.BigConfig_2100.ConfigList(47).IndataValue = 0
        Dim page As Form = OpenPage("EngineBatteryVoltage")
        Dim panel As Panel = Find(Of Panel)(page, "Panel6")
        Assert.False(panel.Enabled)
        Find(Of CheckBox)(page, "CheckBox5").Checked = True
        ' The panel follows the box at once, with no close or work-loop cycle needed.
        Assert.True(panel.Enabled)
        ClosePage()
    End Sub

End Class
