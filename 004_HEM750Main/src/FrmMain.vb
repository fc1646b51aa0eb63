Imports System.IO

''' <summary>
''' The main window: the page tree beside the open page, the menu jobs, and the timer that runs
''' the controller's work loop. The settings (the InitStr keys) live in one key=value file beside
''' the program.
''' </summary>
Public Class FrmMain

    ''' <summary>A cycle of the work loop runs (Timer1_Tick).</summary>
    Private InCycle As Boolean
    ''' <summary>Set once the window starts closing: no cycle starts after that.</summary>
    Private ClosingStarted As Boolean

    ''' <summary>
    ''' The main window's resources for NorleNix.Common.Language: any value but the two Chinese
    ''' ones is English, as on the pages.
    ''' </summary>
    Private Function Culture() As String
        Select Case NorleNix.Common.Language
            Case NorleNix.Common._Language.Chinese : Return "zh-CN"
            Case NorleNix.Common._Language.TradChinese : Return "zh-TW"
            Case Else : Return "en"
        End Select
    End Function

    Public Shared Function SettingsFile() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HEM750Main.ini")
    End Function

    Private Sub LoadSettings()
        InitValue = New String() {"HEM750", CInt(NorleNix.Common._Language.Chinese), NorleNix.Common.COM.PortName, "", "", "", ""}
        If File.Exists(SettingsFile) Then
            For Each line As String In File.ReadAllLines(SettingsFile)
                Dim k As Integer = Array.IndexOf(InitStr, line.Split("="c)(0))
                If k >= 0 Then InitValue(k) = line.Substring(line.IndexOf("="c) + 1)
            Next
        Else
            SaveSettings()
        End If
        NorleNix.Common.Language = Val(InitValue(1))
        NorleNix.Common.COM.PortName = InitValue(2)
        ' The password cells InPW reads, as stored.
        NorleNix.Common.OperatePW(0, 0) = InitValue(3)
        NorleNix.Common.OperatePW(0, 1) = InitValue(4)
        NorleNix.Common.OperatePW(1, 0) = InitValue(5)
    End Sub

    Private Sub SaveSettings()
        File.WriteAllLines(SettingsFile, InitStr.Select(Function(k, i) k & "=" & InitValue(i)))
    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
        NorleNix.Common.Frm_MDI = Me
        NorleNix.Common.TopLable = TopLable
        NorleNix.Common.LableModeName = LableModeName
        NorleNix.Common.ProgressBar = ProgressBar1
        AddHandler NorleNix.Common.Ev_MsgboxShow, AddressOf ShowMessage
        LanguageHelper.SetLanguage(Culture(), Me)
        ' Only one controller: HEM750.New loads the defaults.
        CurrentContr = New HEM750.HEM750(InitValue(0))
        CurrentContr.LoadTree(TreeView1)
    End Sub

    Private Sub FrmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer1.Start()
    End Sub

    Friend Sub ShowMessage(ByVal msg As String)
        MsgBox(msg, MsgBoxStyle.Information)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer rests while a cycle runs: its transfers pump events, so a tick could start a
        ' second cycle inside the first.
        Timer1.Stop()
        InCycle = True
        Try
            CurrentContr.Main_Cycle()
            ' A Read raises ReadValueFlag just before it refreshes the open page; after that nothing
            ' needs it. Mono's dialogs (ShowDialog, MsgBox) disable and re-enable every open form,
            ' and a page's EnabledChanged reloads its editors from the tables while the flag is up,
            ' so a dialog would throw the page's edits away. The same holds after an Open.
            NorleNix.Common.ReadValueFlag = False
        Finally
            InCycle = False
            ' A close asked for during the cycle is done now (see FrmMain_FormClosing).
            If ClosingStarted Then Close() Else Timer1.Start()
        End Try
    End Sub

    Private Sub FrmMain_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        ' A maximized page fills the window; sizing it to its content as well keeps Mono laying it
        ' out again and again, and then nothing paints and the transfers' DoEvents never return.
        If ActiveMdiChild IsNot Nothing Then ActiveMdiChild.AutoSize = False
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        CurrentContr.TreeViewEvents(e)
    End Sub

    Private Sub MenuRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuRead.Click
        NorleNix.Common.ComCmd.RConfig = True
    End Sub

    Private Sub MenuWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuWrite.Click
        ' The open page stores its edits first, as SaveFile has it do.
        NorleNix.Common.ReadValueFlag = False
        If NorleNix.Common.fr IsNot Nothing Then
            NorleNix.Common.fr.Visible = False
            NorleNix.Common.fr.Visible = True
        End If
        NorleNix.Common.ComCmd.WConfig = True
    End Sub

    Private Sub MenuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuOpen.Click
        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Return
        Dim loaded As Boolean = CurrentContr.LoadFile(OpenFileDialog1.FileName)
        NorleNix.Common.ReadValueFlag = False   ' the page is refreshed (see Timer1_Tick)
        If Not loaded Then MsgBox(OpenFileDialog1.FileName, MsgBoxStyle.Exclamation, MenuOpen.Text)
    End Sub

    Private Sub MenuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuSave.Click
        If SaveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Return
        If Not CurrentContr.SaveFile(SaveFileDialog1.FileName) Then MsgBox(SaveFileDialog1.FileName, MsgBoxStyle.Exclamation, MenuSave.Text)
    End Sub

    Private Sub MenuLang_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLangC.Click, MenuLangTW.Click, MenuLangE.Click
        NorleNix.Common.Language = CType(sender, ToolStripItem).Tag
        InitValue(1) = CInt(NorleNix.Common.Language)
        SaveSettings()
        LanguageHelper.SetLanguage(Culture(), Me)
        ' Pages take their texts on Load, so the tree is rebuilt and its first page reopened.
        CurrentContr.LoadTree(TreeView1)
    End Sub

    Private Sub MenuPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPort.Click
        Dim name As String = InputBox(MenuPort.Text, MenuPort.Text, NorleNix.Common.COM.PortName)
        If name = "" Then Return
        NorleNix.Common.COM.Close()
        NorleNix.Common.COM.PortName = name
        InitValue(2) = name
        SaveSettings()
        ' The base cycle reopens the link; the work loop starts again from its reset step.
        NorleNix.Common.WorkNum = 0
    End Sub

    Private Sub MenuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        Close()
    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' No exit while a configuration write runs.
        If NorleNix.Common.ExitLocked Then
            e.Cancel = True
            Return
        End If
        ClosingStarted = True
        Timer1.Stop()
        If NorleNix.Common.fr IsNot Nothing Then NorleNix.Common.fr.Close()
        NorleNix.Common.fr = Nothing
        NorleNix.Common.COM.Close()
        ' Inside a cycle (its transfers pump events) the window stays until the cycle, its port now
        ' closed, is done: under Mono a main window closed in that inner event loop loses the
        ' program's exit, and the process runs on without a window.
        If InCycle Then e.Cancel = True
    End Sub

End Class
