''' <summary>The module and combined-output pages, opened as the tree opens them.</summary>
Public Class ModulePagesTests

    <Fact>
    Public Sub CombinedOutputPageTaggedThreeFourKeepsToOutputsThreeAndFour()
        Controller()
        ' The page is closed before the registers are set, so the store it makes on closing cannot
        ' overwrite the zeroes below.
        ClosePage()   ' the page the main window opened keeps its own values
        Dim cfg As List(Of Config) = Define_750.BigConfig_3800.ConfigList
        ' Indexes 50 to 85 are cleared so that any nonzero value after the close can only come
        ' from this page.
        For i As Integer = 50 To 85 : cfg(i).IndataValue = 0 : Next
        cfg(63).IndataValue = 5   ' 自定义组合3或输出1内容
        cfg(73).IndataValue = 7   ' 自定义组合4与输出内容
        ' The combo boxes show the register value as their index: 5 goes to ComboBox4 and 7 goes
        ' to ComboBox12.
        Dim pg As Form = OpenPage("自定义组合输出3-4")
        Assert.Equal(5, Find(Of ComboBox)(pg, "ComboBox4").SelectedIndex)
        Assert.Equal(7, Find(Of ComboBox)(pg, "ComboBox12").SelectedIndex)
        Find(Of ComboBox)(pg, "ComboBox1").SelectedIndex = 1
        Find(Of ComboBox)(pg, "ComboBox9").SelectedIndex = 1
        ClosePage()
        Assert.Equal(1, CInt(cfg(62).IndataValue))   ' 自定义组合3或输出1有效类型
        Assert.Equal(1, CInt(cfg(72).IndataValue))   ' 自定义组合4与输出有效类型
        ' Indexes 50 to 61, for outputs 1 and 2, stay 0, so this page wrote only its own outputs.
        Assert.True(cfg.GetRange(50, 12).All(Function(c) c.IndataValue = 0))
    End Sub

    <Fact>
    Public Sub ModuleDescriptionLandsInItsRegistersAsUtf8AndReadsBack()
        Dim pg As Form = OpenPage("模块设置")
        Find(Of TextBox)(pg, "TextBox1").Text = "泵站A-1"
        ClosePage()
        ' "泵站A-1" is 3+3+1+1+1 = 9 UTF-8 bytes. With the trailing 0 that makes 10 bytes, filling
        ' registers 40 to 44.
        Dim want() As Byte = System.Text.Encoding.UTF8.GetBytes("泵站A-1" & ChrW(0))
        Dim regs As List(Of Config) = Define_750.BigConfig_2300.ConfigList
        For k As Integer = 0 To want.Length - 1
            ' Byte k goes to register 40 + k\2: even k in the low byte, odd k in the high byte.
            ' For example, k = 3 is bits 8 to 15 of register 41.
            Assert.Equal(want(k), CByte((regs(40 + k \ 2).IndataValue >> (8 * (k Mod 2))) And &HFF))
        Next
        ' Reopening the page decodes those registers back into the same text.
        pg = OpenPage("模块设置")
        Assert.Equal("泵站A-1", Find(Of TextBox)(pg, "TextBox1").Text)
        ClosePage()
    End Sub

End Class
