Imports NorleNix.Common

''' <summary>
''' Battery 2 in Define_750.BigConfig_2100: rated voltage (64) and the over and under alarms 1 and
''' 2 (65 to 84), shown as on Frm_Engine_Volt. Opened by the EngineBatteryVoltage1 node.
''' </summary>
Public Class Frm_Engine_Volt1
    Private Sub Frm_Engine_Volt1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Engine_Volt1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Engine_Volt1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The action lists are filled before ReadValue, which selects their stored indices.
    ''' </summary>
    Private Sub Frm_Engine_Volt1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)

        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Alarm k (CheckBox k, ComboBox k) uses five slots from its base: enable, action, set, return,
    ''' delay. ReadValue and WriteValue keep the same mapping.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_1.CValue = BigConfig_2100.ConfigList(64).IndataValue

            CheckBox1.Checked = IIf(BigConfig_2100.ConfigList(65).IndataValue = 1, True, False)
            ComboBox1.SelectedIndex = BigConfig_2100.ConfigList(66).IndataValue
            EditConfig_2.CValue = BigConfig_2100.ConfigList(67).IndataValue
            EditConfig_3.CValue = BigConfig_2100.ConfigList(68).IndataValue
            EditConfig_4.CValue = BigConfig_2100.ConfigList(69).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2100.ConfigList(70).IndataValue = 1, True, False)
            ComboBox2.SelectedIndex = BigConfig_2100.ConfigList(71).IndataValue
            EditConfig_5.CValue = BigConfig_2100.ConfigList(72).IndataValue
            EditConfig_6.CValue = BigConfig_2100.ConfigList(73).IndataValue
            EditConfig_7.CValue = BigConfig_2100.ConfigList(74).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2100.ConfigList(75).IndataValue = 1, True, False)
            ComboBox3.SelectedIndex = BigConfig_2100.ConfigList(76).IndataValue
            EditConfig_8.CValue = BigConfig_2100.ConfigList(77).IndataValue
            EditConfig_9.CValue = BigConfig_2100.ConfigList(78).IndataValue
            EditConfig_10.CValue = BigConfig_2100.ConfigList(79).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2100.ConfigList(80).IndataValue = 1, True, False)
            ComboBox4.SelectedIndex = BigConfig_2100.ConfigList(81).IndataValue
            EditConfig_11.CValue = BigConfig_2100.ConfigList(82).IndataValue
            EditConfig_12.CValue = BigConfig_2100.ConfigList(83).IndataValue
            EditConfig_13.CValue = BigConfig_2100.ConfigList(84).IndataValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            BigConfig_2100.ConfigList(64).IndataValue = EditConfig_1.CValue

            BigConfig_2100.ConfigList(65).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2100.ConfigList(66).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2100.ConfigList(67).IndataValue = EditConfig_2.CValue
            BigConfig_2100.ConfigList(68).IndataValue = EditConfig_3.CValue
            BigConfig_2100.ConfigList(69).IndataValue = EditConfig_4.CValue

            BigConfig_2100.ConfigList(70).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2100.ConfigList(71).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2100.ConfigList(72).IndataValue = EditConfig_5.CValue
            BigConfig_2100.ConfigList(73).IndataValue = EditConfig_6.CValue
            BigConfig_2100.ConfigList(74).IndataValue = EditConfig_7.CValue

            BigConfig_2100.ConfigList(75).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2100.ConfigList(76).IndataValue = ComboBox3.SelectedIndex
            BigConfig_2100.ConfigList(77).IndataValue = EditConfig_8.CValue
            BigConfig_2100.ConfigList(78).IndataValue = EditConfig_9.CValue
            BigConfig_2100.ConfigList(79).IndataValue = EditConfig_10.CValue

            BigConfig_2100.ConfigList(80).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2100.ConfigList(81).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2100.ConfigList(82).IndataValue = EditConfig_11.CValue
            BigConfig_2100.ConfigList(83).IndataValue = EditConfig_12.CValue
            BigConfig_2100.ConfigList(84).IndataValue = EditConfig_13.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each alarm's panel is enabled only while its box is ticked; its values are kept either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机电池2"
            EditConfig_1.CName = "额定电压"

            CheckBox1.Text = "过高报警1"
            Label1.Text = "报警动作"
            EditConfig_2.CName = "设置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延时值"

            CheckBox2.Text = "过低报警1"
            Label2.Text = "报警动作"
            EditConfig_5.CName = "设置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"

            CheckBox3.Text = "过高报警2"
            Label3.Text = "报警动作"
            EditConfig_8.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"

            CheckBox4.Text = "过低报警2"
            Label4.Text = "报警动作"
            EditConfig_11.CName = "设置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延时值"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "發動機電池2"
            EditConfig_1.CName = "額定電壓"

            CheckBox1.Text = "過高報警1"
            Label1.Text = "報警動作"
            EditConfig_2.CName = "設置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延時值"

            CheckBox2.Text = "過低報警1"
            Label2.Text = "報警動作"
            EditConfig_5.CName = "設置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延時值"

            CheckBox3.Text = "過高報警2"
            Label3.Text = "報警動作"
            EditConfig_8.CName = "設置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延時值"

            CheckBox4.Text = "過低報警2"
            Label4.Text = "報警動作"
            EditConfig_11.CName = "設置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延時值"
        Else
            GroupBox1.Text = "Battery Voltage 2"
            EditConfig_1.CName = "Rated Voltage"

            CheckBox1.Text = "Over Alarm 1"
            Label1.Text = "Action"
            EditConfig_2.CName = "SetValue"
            EditConfig_3.CName = "Return"
            EditConfig_4.CName = "Delay"

            CheckBox2.Text = "Under Alarm 1"
            Label2.Text = "Action"
            EditConfig_5.CName = "SetValue"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"

            CheckBox3.Text = "Over Alarm 2"
            Label3.Text = "Action"
            EditConfig_8.CName = "SetValue"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"

            CheckBox4.Text = "Under Alarm 2"
            Label4.Text = "Action"
            EditConfig_11.CName = "SetValue"
            EditConfig_12.CName = "Return"
            EditConfig_13.CName = "Delay"
        End If
    End Sub
End Class
