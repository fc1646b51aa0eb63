Imports HEM750

Public Class SensorTests

    <Fact>
    Public Sub CurveDialogEditsItsSensorOnlyOnOk()
        ' Only the in-memory block and the pages are used, so no device is needed.
        Controller()
        Dim cfg As BigConfig = Define_750.BigConfig_2500
        cfg.ConfigList(134).IndataValue = 123               ' sensor 3, point 3 Y
        ' This value belongs to another sensor and is checked at the end to show the dialog left
        ' it alone.
        cfg.ConfigList(84).IndataValue = 20                 ' sensor 2, point 3 Y
        ' This page's curve dialog edits sensor 3, the entries around index 134.
        Dim page As Form = OpenPage("变速箱油压")
        Dim shown As Decimal = -1

        ' OnDialog is used because the button shows the dialog modally, so PerformClick does not
        ' return until the dialog closes; the harness's timer acts from inside that wait.
        OnDialog(Of Frm_curve)(Find(Of Button)(page, "Button1"),
            Sub(d)
                shown = d.NumY3.Value
                d.NumY3.Value = 2.5D
                d.Button2.PerformClick()
            End Sub)
        ' The raw 123 is shown with two decimals as 1.23.
        Assert.Equal(1.23D, shown)
        ' Button2 closes the dialog without storing, so the 2.5 typed in is dropped.
        Assert.Equal(123, CInt(cfg.ConfigList(134).IndataValue))

        OnDialog(Of Frm_curve)(Find(Of Button)(page, "Button1"),
            Sub(d)
                d.NumY3.Value = 2.5D
                d.NumX8.Value = 210
                ' Button1 stores the dialog's values: 2.5 becomes raw 250 at index 134, and X8 is
                ' 210 at index 131.
                d.Button1.PerformClick()
            End Sub)
        ClosePage()
        Assert.Equal(250, CInt(cfg.ConfigList(134).IndataValue))
        Assert.Equal(210, CInt(cfg.ConfigList(131).IndataValue))
        Assert.Equal(20, CInt(cfg.ConfigList(84).IndataValue))
    End Sub

    <Fact>
    Public Sub UnitChangeKeepsTheRawValues()
        Controller()
        Dim cfg As BigConfig = Define_750.BigConfig_2500
        ' 9000 is the raw value, which the test expects to survive any unit change.
        cfg.ConfigList(466).IndataValue = 9000              ' sensor 10, over alarm 2 set
        Dim unit As ComboBox = Find(Of ComboBox)(OpenPage("柱塞泵出口压力"), "ComboBox3")
        unit.SelectedIndex = unit.FindStringExact("psi")    ' stored in psi: shows 9000
        ClosePage()
        unit = Find(Of ComboBox)(OpenPage("柱塞泵出口压力"), "ComboBox3")
        ' At this point the raw 9000 shows in MPa.
        unit.SelectedIndex = unit.FindStringExact("MPa")    ' 90.00 MPa, past the psi figure's range
        ClosePage()
        ' Neither unit change rescaled nor clamped the stored number.
        Assert.Equal(9000, CInt(cfg.ConfigList(466).IndataValue))
        ' Index 453 stores the unit as the selected combo index.
        Assert.Equal(unit.FindStringExact("MPa"), CInt(cfg.ConfigList(453).IndataValue))
    End Sub

    <Fact>
    Public Sub ProgrammableSensorTakesTypeFive()
        Controller()
        Dim page As Form = OpenPage("可编程传感器1")
        Find(Of ComboBox)(page, "ComboBox1").SelectedIndex = 5
        ' After type 5 is chosen, the second box shows its first entry.
        Assert.Equal(0, Find(Of ComboBox)(page, "ComboBox2").SelectedIndex)
        ClosePage()
        ' Index 200 of the 2500 block holds the programmable sensor's type.
        Assert.Equal(5, CInt(Define_750.BigConfig_2500.ConfigList(200).IndataValue))
    End Sub

End Class
