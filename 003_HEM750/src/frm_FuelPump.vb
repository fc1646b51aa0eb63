Imports NorleNix
''' <summary>
''' Fuel pump control, block 2500 registers 608-611: enable, set value, return value and delay.
''' The tree's 燃油泵 node opens it.
''' </summary>
Public Class frm_FuelPump
    ''' <summary>
    ''' Both this and the VisibleChanged handler depend on ReadValueFlag: while it is up they reload
    ''' the editors from the table, and otherwise they store the edits into it. Any disable and
    ''' re-enable of the page with the flag down therefore saves the current edits.
    ''' </summary>
    Private Sub frm_FuelPump_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    Private Sub frm_FuelPump_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only becoming visible counts. Setting Visible to False and then True with the flag
        ' cleared makes the page store its edits before a configuration write.
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    Private Sub frm_FuelPump_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing always stores the edits, whatever the flag holds.
        WriteValue()
    End Sub

    Private Sub frm_FuelPump_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The texts are set before the values are loaded.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' The enable register counts as on only when it equals 1, so a stored 2 leaves the box
    ''' unchecked and the panel disabled. If an assignment throws, the earlier ones stay in place
    ''' and the later ones are skipped.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Set explicitly because CheckedChanged does not fire when the value is unchanged.
            Panel2.Enabled = (BigConfig_2500.ConfigList(Config_2500.燃油泵控制使能).IndataValue = 1)
            CheckBox1.Checked = (BigConfig_2500.ConfigList(Config_2500.燃油泵控制使能).IndataValue = 1)
            EditConfig_1.CValue = BigConfig_2500.ConfigList(Config_2500.燃油泵控制设置值).IndataValue
            EditConfig_2.CValue = BigConfig_2500.ConfigList(Config_2500.燃油泵控制返回值).IndataValue
            EditConfig_3.CValue = BigConfig_2500.ConfigList(Config_2500.燃油泵控制延时值).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' Only 1 or 0 is written back, so any other stored enable value is replaced on a
            ' write.
            BigConfig_2500.ConfigList(Config_2500.燃油泵控制使能).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(Config_2500.燃油泵控制设置值).IndataValue = EditConfig_1.CValue
            BigConfig_2500.ConfigList(Config_2500.燃油泵控制返回值).IndataValue = EditConfig_2.CValue
            BigConfig_2500.ConfigList(Config_2500.燃油泵控制延时值).IndataValue = EditConfig_3.CValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Any language other than the two Chinese ones gets English. The two Chinese branches differ
    ''' only in the editor names.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "燃油泵控制"
            CheckBox1.Text = "燃油泵控制使能"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "燃油泵控制"
            CheckBox1.Text = "燃油泵控制使能"
            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"
        Else
            GroupBox1.Text = "Fuel Pump Control"
            CheckBox1.Text = "Fuel Pump Control Enable"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Return Value"
            EditConfig_3.CName = "Delay"
        End If
    End Sub
End Class
