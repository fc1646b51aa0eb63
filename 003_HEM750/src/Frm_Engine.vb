Imports NorleNix.Common

''' <summary>
''' Engine options in Define_750.BigConfig_2100: type, teeth and speeds (0 to 3, 85), the start
''' settings (52, 53, 55, 56; 54 is reserved and left alone), the hatch settings (61 to 63) and
''' run-to-rated-speed (86). Opened by the Engine and EngineOptions nodes. The code names no list
''' for the engine type or the start-success condition, so both are plain numbers; the start oil
''' pressure is in 0.01 MPa as on the pressure sensor pages.
''' </summary>
Public Class Frm_Engine
    ''' <summary>
    ''' Raised whenever the form's Enabled property flips. ReadValueFlag is held outside this class
    ''' and picks the direction. True reloads every control from BigConfig_2100. False copies the
    ''' controls back into it, so the same event either refreshes or commits the page.
    ''' </summary>
    Private Sub Frm_Engine_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the page becomes visible. Hiding it does nothing here, so edits stay in the
    ''' controls until WriteValue runs on a later enable, show or close event.
    ''' </summary>
    Private Sub Frm_Engine_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always commits, whatever ReadValueFlag holds, so the last edits are copied into
    ''' BigConfig_2100 even when the flag would otherwise call for a reload.
    ''' </summary>
    Private Sub Frm_Engine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' Captions are set first, then the controls are filled from the shared table, so the page
    ''' opens showing the stored values.
    ''' </summary>
    Private Sub Frm_Engine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Slots are copied into controls one by one. If a slot access or a control setter throws, the
    ''' copy stops there. Controls after that point keep their earlier contents, and a critical
    ''' message box names this method.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_1.CValue = BigConfig_2100.ConfigList(0).IndataValue
            EditConfig_2.CValue = BigConfig_2100.ConfigList(1).IndataValue
            EditConfig_3.CValue = BigConfig_2100.ConfigList(2).IndataValue
            EditConfig_4.CValue = BigConfig_2100.ConfigList(3).IndataValue
            EditConfig_5.CValue = BigConfig_2100.ConfigList(85).IndataValue
            EditConfig_6.CValue = BigConfig_2100.ConfigList(52).IndataValue
            EditConfig_7.CValue = BigConfig_2100.ConfigList(53).IndataValue
            EditConfig_8.CValue = BigConfig_2100.ConfigList(55).IndataValue
            EditConfig_9.CValue = BigConfig_2100.ConfigList(56).IndataValue
            ' Only a stored 1 ticks a box; the default 65535 leaves the hatch settings off.
            CheckBox1.Checked = IIf(BigConfig_2100.ConfigList(61).IndataValue = 1, True, False)
            CheckBox2.Checked = IIf(BigConfig_2100.ConfigList(62).IndataValue = 1, True, False)
            EditConfig_10.CValue = BigConfig_2100.ConfigList(63).IndataValue
            CheckBox3.Checked = IIf(BigConfig_2100.ConfigList(86).IndataValue = 1, True, False)
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ReadValue, with the same slot for each control in the same order. No range check
    ''' is made here; values go in as the controls hold them. A failure part-way leaves earlier
    ''' slots already updated and later ones unchanged.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2100.ConfigList(0).IndataValue = EditConfig_1.CValue
            BigConfig_2100.ConfigList(1).IndataValue = EditConfig_2.CValue
            BigConfig_2100.ConfigList(2).IndataValue = EditConfig_3.CValue
            BigConfig_2100.ConfigList(3).IndataValue = EditConfig_4.CValue
            BigConfig_2100.ConfigList(85).IndataValue = EditConfig_5.CValue
            BigConfig_2100.ConfigList(52).IndataValue = EditConfig_6.CValue
            BigConfig_2100.ConfigList(53).IndataValue = EditConfig_7.CValue
            BigConfig_2100.ConfigList(55).IndataValue = EditConfig_8.CValue
            BigConfig_2100.ConfigList(56).IndataValue = EditConfig_9.CValue
            ' Check boxes are stored as 1 or 0. A slot that held 65535 reads as unchecked and
            ' becomes 0 after the next write, and any other value except 1 is replaced the same
            ' way.
            BigConfig_2100.ConfigList(61).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2100.ConfigList(62).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2100.ConfigList(63).IndataValue = EditConfig_10.CValue
            BigConfig_2100.ConfigList(86).IndataValue = IIf(CheckBox3.Checked, 1, 0)
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the group caption, each EditConfig's CName and each check box's Text for the current
    ''' Language. Chinese and TradChinese get their own strings, and every other value falls to the
    ''' English branch. Only captions change, never values.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机选项"
            EditConfig_1.CName = "发动机类型"
            EditConfig_2.CName = "发动机齿数"
            EditConfig_3.CName = "发动机标定转速"
            EditConfig_4.CName = "进入正常运行时转速"
            EditConfig_5.CName = "发动机怠速"
            EditConfig_6.CName = "起动次数"
            EditConfig_7.CName = "起动成功条件内容"
            EditConfig_8.CName = "起动成功转速"
            EditConfig_9.CName = "起动成功油压"
            CheckBox1.Text = "舱门控制使能"
            CheckBox2.Text = "舱门状态检测使能"
            EditConfig_10.CName = "舱门检测延时"
            CheckBox3.Text = "起动运行到额速使能"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "發動機選項"
            EditConfig_1.CName = "發動機類型"
            EditConfig_2.CName = "發動機齒數"
            EditConfig_3.CName = "發動機標定轉速"
            EditConfig_4.CName = "進入正常運行時轉速"
            EditConfig_5.CName = "發動機怠速"
            EditConfig_6.CName = "起動次數"
            EditConfig_7.CName = "起動成功條件內容"
            EditConfig_8.CName = "起動成功轉速"
            EditConfig_9.CName = "起動成功油壓"
            CheckBox1.Text = "艙門控制使能"
            CheckBox2.Text = "艙門狀態檢測使能"
            EditConfig_10.CName = "艙門檢測延時"
            CheckBox3.Text = "起動運行到額速使能"
        Else
            GroupBox1.Text = "Engine Options"
            EditConfig_1.CName = "Engine Type"
            EditConfig_2.CName = "Flywheel Teeth"
            EditConfig_3.CName = "Rated Speed"
            EditConfig_4.CName = "Running Speed"
            EditConfig_5.CName = "Idle Speed"
            EditConfig_6.CName = "Start Attempts"
            EditConfig_7.CName = "Start Success Condition"
            EditConfig_8.CName = "Start Success Speed"
            EditConfig_9.CName = "Start Success Press"
            CheckBox1.Text = "Enable Hatch Control"
            CheckBox2.Text = "Enable Hatch State Check"
            EditConfig_10.CName = "Hatch Check Delay"
            CheckBox3.Text = "Run To Rated Speed After Start"
        End If
    End Sub
End Class
