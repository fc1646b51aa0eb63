Imports System.IO
Imports System.Reflection

''' <summary>
''' Test plumbing: one controller and an MDI window as the program has them, pages opened as the
''' tree opens them, and the stand-in device (stubs/device.sh) on a pty for the work loop.
''' </summary>
Public Module Harness

    Private devDir As String
    Private main As HEM750Main.FrmMain

    ''' <summary>The work loop's messages, as the main window would show them.</summary>
    Public Messages As New List(Of String)

    Public Function RepoRoot() As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(d.FullName, "stubs", "device.sh"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    ''' <summary>
    ''' The main window as the program starts it (default settings), with its timer stopped so
    ''' that RunUntil runs the cycles, and its messages recorded instead of shown.
    ''' </summary>
    Public Function MainWindow() As HEM750Main.FrmMain
        If main Is Nothing Then
            File.Delete(HEM750Main.FrmMain.SettingsFile)
            main = New HEM750Main.FrmMain
            main.Show()
            Do Until main.Timer1.Enabled
                Application.DoEvents()
            Loop
            main.Timer1.Stop()
            RemoveHandler Common.Ev_MsgboxShow, AddressOf main.ShowMessage
            AddHandler Common.Ev_MsgboxShow, AddressOf Messages.Add
        End If
        Return main
    End Function

    ''' <summary>The one controller the main window created.</summary>
    Public Function Controller() As Global.HEM750.HEM750
        MainWindow()
        Return CType(HEM750Main.CurrentContr, Global.HEM750.HEM750)
    End Function

    ''' <summary>Opens the page of a tree key through TreeViewEvents and returns it.</summary>
    Public Function OpenPage(ByVal key As String, Optional ByVal text As String = "") As Form
        Dim node As New TreeNode(If(text = "", key, text)) With {.Name = key}
        Controller().TreeViewEvents(New TreeViewEventArgs(node))
        Application.DoEvents()
        Return Common.fr
    End Function

    ''' <summary>Closes the open page (its FormClosed stores its edits).</summary>
    Public Sub ClosePage()
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
    End Sub

    ''' <summary>Clicks a button that opens a modal dialog, and acts on the dialog once it shows.</summary>
    Public Sub OnDialog(Of T As Form)(ByVal button As Button, ByVal act As Action(Of T))
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim d As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                If d Is Nothing Then Return
                                tm.Stop()
                                act(d)
                            End Sub
        tm.Start()
        button.PerformClick()
        tm.Dispose()
    End Sub

    Public Function Find(Of T As Control)(ByVal frm As Control, ByVal name As String) As T
        Return CType(frm.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Starts the stand-in device seeded from stubs/device-seed.txt plus the given
    ''' address=value lines, and points the program's port at it.
    ''' </summary>
    Public Sub StartDevice(ParamArray ByVal extra() As String)
        StopDevice()
        devDir = Path.Combine(Path.GetTempPath(), "hemdev-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(devDir)
        Dim seed As String = Path.Combine(devDir, "seed.txt")
        File.WriteAllLines(seed, File.ReadAllLines(Path.Combine(RepoRoot, "stubs", "device-seed.txt")).Concat(extra))
        Dim psi As New ProcessStartInfo("bash", """" & Path.Combine(RepoRoot, "stubs", "device.sh") & """ """ & devDir & """ """ & seed & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Dim p As Process = Process.Start(psi)
        Dim port As String = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        If port = "" Then Throw New Exception("the stand-in device did not start")
        If Common.COM.IsOpen Then Common.COM.Close()
        Common.COM.PortName = port
        Common.WorkNum = 0
        ' The loop's reset step, then one poll: the link is up and nothing is pending.
        RunUntil(Function() False, 2)
    End Sub

    Public Sub StopDevice()
        If Common.COM.IsOpen Then Common.COM.Close()
        If devDir Is Nothing Then Return
        For Each pid As String In File.ReadAllLines(Path.Combine(devDir, "hem.pids"))
            Try
                Process.GetProcessById(CInt(pid)).Kill()
            Catch ex As Exception
            End Try
        Next
        devDir = Nothing
    End Sub

    ''' <summary>Stops the device but keeps the link, so requests go unanswered.</summary>
    Public Sub SilenceDevice()
        Process.GetProcessById(CInt(File.ReadAllLines(Path.Combine(devDir, "hem.pids"))(0))).Kill()
    End Sub

    ''' <summary>What the device holds: a register ("2303") or a coil ("coil13"); 0 when unset.</summary>
    Public Function DeviceValue(ByVal key As String) As Integer
        Dim f As String = Path.Combine(devDir, "hem-state.txt")
        If File.Exists(f) Then
            For Each l As String In File.ReadAllLines(f)
                If l.StartsWith(key & "=") Then Return CInt(l.Substring(key.Length + 1))
            Next
        End If
        Return 0
    End Function

    ''' <summary>Changes device registers while the program runs (address=value lines).</summary>
    Public Sub Poke(ParamArray ByVal lines() As String)
        File.WriteAllLines(Path.Combine(devDir, "hem-state.txt.poke"), lines)
    End Sub

    ''' <summary>
    ''' Runs the program's work loop, one tick of the main window's timer a cycle (the timer stays
    ''' stopped between them), until done() or the limit.
    ''' </summary>
    Public Function RunUntil(ByVal done As Func(Of Boolean), Optional ByVal maxCycles As Integer = 60) As Boolean
        Dim tick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i As Integer = 1 To maxCycles
            tick.Invoke(MainWindow().Timer1, New Object() {EventArgs.Empty})
            MainWindow().Timer1.Stop()
            Application.DoEvents()
            If done() Then Return True
        Next
        Return False
    End Function

End Module
