Imports System.IO
Imports HEM750
Imports UserControl

''' <summary>The main window's jobs, as a person starts them from the menu.</summary>
<Collection("device")>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own device. 2613 starts at 4 so that a read can be told apart from a page
    ''' default.
    ''' </summary>
    Public Sub New()
        StartDevice("2303=0", "2613=4")   ' no password; gearbox pressure under-alarm 1 delay 4 s
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopDevice()
    End Sub

    Private Function PumpCylinders() As EditConfig_
        ' This opens the pump page through the tree on each call and returns its EditConfig_1.
        Return Find(Of EditConfig_)(OpenPage("柱塞泵设置"), "EditConfig_1")
    End Function

    ''' <summary>Write configuration from the menu, until the work loop has served it.</summary>
    Private Sub WriteConfiguration()
        ' The menu item only queues the write. RunUntil runs the work-loop cycles that carry it
        ' out, and WConfig turns False once it is served.
        MainWindow().MenuWrite.PerformClick()
        Assert.True(RunUntil(Function() Not Common.ComCmd.WConfig))
    End Sub

    <Fact>
    Public Sub WindowOpensWithTheTreeAndTheFirstPage()
        Dim main = MainWindow()
        ' LoadTree fills the tree and opens the first node's page, whose title goes into TopLable.
        Controller().LoadTree(main.TreeView1)
        Assert.Equal("Frm_Module", Common.fr.GetType().Name)
        Assert.Equal(main.TreeView1.Nodes(0).Text, Common.TopLable.Text)
    End Sub

    <Fact>
    Public Sub ReadThenWriteConfigurationKeepsAnEditThroughADialog()
        ' The page is opened before the read, so the editor must pick up the read value (2613 = 4)
        ' while it is showing.
        Dim page As Form = OpenPage("变速箱油压")
        Dim delay As EditConfig_ = Find(Of EditConfig_)(page, "EditConfig_3")
        MainWindow().MenuRead.PerformClick()
        Assert.True(RunUntil(Function() Not Common.ComCmd.RConfig))
        Assert.Equal(4L, delay.CValue)

        ' Under Mono the curve dialog disables and re-enables the page.
        delay.CValue = 9
        ' The dialog is cancelled with Button2. The write below checks that the 9 typed earlier
        ' still reaches 2613.
        OnDialog(Of Frm_curve)(Find(Of Button)(page, "Button1"), Sub(d) d.Button2.PerformClick())
        WriteConfiguration()
        Assert.Equal(9, DeviceValue("2613"))
    End Sub

    <Fact>
    Public Sub FuelPumpNodeOpensItsPageAndItsSetValueIsWritten()
        Dim tree As TreeView = MainWindow().TreeView1
        ' Selecting the node goes through the tree's own selection path rather than OpenPage, and
        ' DoEvents lets the page open before Common.fr is used.
        tree.SelectedNode = tree.Nodes.Find("燃油泵", True)(0)
        Application.DoEvents()
        Find(Of EditConfig_)(Common.fr, "EditConfig_1").CValue = 55
        WriteConfiguration()
        ' The edited 55 lands in register 3109.
        Assert.Equal(55, DeviceValue("3109"))
    End Sub

    <Fact>
    Public Sub SavedFileRestoresAnEditedValue()
        ' A unique temporary .hgm file keeps runs from sharing a file.
        Dim f As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".hgm")
        PumpCylinders().CValue = 5
        Assert.True(Controller().SaveFile(f))
        PumpCylinders().CValue = 3
        ' Closing the page stores 3, so the block holds a different value from the saved 5.
        ClosePage()
        PumpCylinders()
        Assert.True(Controller().LoadFile(f))
        ' After LoadFile, a newly opened page shows the file's 5 rather than the 3 stored on
        ' close.
        Assert.Equal(5L, PumpCylinders().CValue)
    End Sub

    <Fact>
    Public Sub LanguageSwitchRenamesTheTree()
        Dim main = MainWindow()
        Dim chinese As String = main.TreeView1.Nodes(0).Text
        main.MenuLangE.PerformClick()
        Dim english As String = main.TreeView1.Nodes(0).Text
        ' The test switches back to Chinese so later tests see the language they expect.
        main.MenuLangC.PerformClick()
        Assert.NotEqual(chinese, english)
        Assert.Equal(Common._Language.Chinese, Common.Language)
    End Sub

    <Fact>
    Public Sub WrongPasswordStopsAWrite()
        ' A nonzero 2303 gives the device a password, so the write must first pass the password
        ' dialog.
        Poke("2303=5")
        ' The software password 318 (the factory one) is checked like any other.
        Define_750.SoftPassword = 318
        PumpCylinders().CValue = 5
        ' Answers the password dialog with a wrong password, and closes the message it brings
        ' (the click runs outside the tick, so the tick can close that message).
        Dim answered As Boolean
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    ' The forms are copied to a list because closing one changes
                                    ' Application.OpenForms during the loop.
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        ' The answered flag makes the timer type the wrong
                                        ' password only once.
                                        If TypeOf f Is NorleNix.InPW AndAlso Not answered Then
                                            answered = True
                                            Find(Of TextBox)(f, "PasswordTextBox").Text = "wrong"
                                            ' BeginInvoke runs the OK click after this tick
                                            ' returns, so later ticks can close the message box it
                                            ' brings up.
                                            f.BeginInvoke(New Action(AddressOf Find(Of Button)(f, "OK").PerformClick))
                                        ElseIf f.Modal AndAlso Not TypeOf f Is NorleNix.InPW Then
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        Try
            WriteConfiguration()
        Finally
            answer.Stop()
            ' Finally puts the software password back to 0 even if the write fails, so the other
            ' tests are unaffected.
            Define_750.SoftPassword = 0
        End Try
        ' The edited 5 never reached 4305.
        Assert.NotEqual(5, DeviceValue("4305"))
    End Sub

End Class
