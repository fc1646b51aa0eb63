' Edits one group of settings held in BigConfig_2500.ConfigList. ReadValue copies a fixed set of
' entries into combo boxes, check boxes and EditConfig_ controls, and WriteValue copies the same
' entries back. Load fills the lists, applies Linguister's captions and reads once. After that,
' enabling, showing or closing the form triggers a read or a write depending on the shared
' ReadValueFlag. The 关联选项 field, taken from entry 612 or from ComboBox7, decides which curve-type
' list ComboBox1 offers, and each check box enables the panel holding its own editors.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Public Class Frm_Sensor_1ECUEngineTemp
    ''' <summary>
    ''' Current selection that picks ComboBox1's curve list: 0, 1 or 2 select the RIU list, 3
    ''' selects the Res list, and any other value selects the SensorCureTypeI list. Load sets it
    ''' from entry 612 and ComboBox7 updates it when its selection changes.
    ''' </summary>
    Private 关联选项 As UInt16

    ''' <summary>
    ''' Fires on both enabling and disabling, so each state change either reloads the controls from
    ''' ConfigList or pushes them into it, depending on ReadValueFlag at that moment.
    ''' </summary>
    Private Sub Frm_Sensor_1ECUTemp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Writes unconditionally on close, so edits reach ConfigList even if no later enable or
    ''' visibility change occurs.
    ''' </summary>
    Private Sub Frm_StartStop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' Only the transition to visible acts; hiding the form neither reads nor writes.
    ''' </summary>
    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists must be filled before ReadValue runs, because setting SelectedIndex on an empty
    ''' ComboBox fails for any index other than -1.
    ''' </summary>
    Private Sub Frm_Sensor_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        关联选项 = BigConfig_2500.ConfigList(612).IndataValue

        ' Example: if entry 612 holds 3, ComboBox1 gets the Res list; if it holds 5, ComboBox1
        ' gets the SensorCureTypeI list. The same three-way choice is repeated in
        ' ComboBox7_SelectedIndexChanged, so the two must be kept in step.
        If (关联选项 = 0) Or (关联选项 = 1) Or (关联选项 = 2) Then
            AddComboItem(ComboBox1, TemperatureCureTypeRIU_C, TemperatureCureTypeRIU_TW, TemperatureCureTypeRIU_E)
        ElseIf 关联选项 = 3 Then
            AddComboItem(ComboBox1, TemperatureCureTypeRes_C, TemperatureCureTypeRes_TW, TemperatureCureTypeRes_E)
        Else
            AddComboItem(ComboBox1, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
        End If

        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        ' The same TempUnit_C list is passed for all three languages, so this box shows identical
        ' items whatever Language is.
        AddComboItem(ComboBox3, TempUnit_C, TempUnit_C, TempUnit_C)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox6, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox7, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)
        ' Captions are set before values are read, so ComboBox1_SelectedIndexChanged and the
        ' CValueChange handler run against the final control texts.
        Call Linguister()
        ReadValue()
    End Sub
    ''' <summary>
    ''' Loads every control from its ConfigList entry. Any exception, such as a stored index outside
    ''' a combo box's item range, is caught once for the whole block, so every assignment after the
    ''' failing one is skipped.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' ComboBox7 goes first: if its index changes, ComboBox7_SelectedIndexChanged supplies
            ' ComboBox1 with the list matching that selection before ComboBox1's stored index is
            ' applied on the next line.
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(612).IndataValue
            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(1).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(2).IndataValue
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(3).IndataValue
            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(5).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(15).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(20).IndataValue

            ' Only a stored value of exactly 1 checks the box; any other value leaves it
            ' unchecked, and WriteValue will later store it back as 0. Setting Checked also runs
            ' the handler that enables the matching panel.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(4).IndataValue = 1, True, False)
            ' Set and return values pass through Cint16 on the way in and Cuint16 on the way out
            ' in WriteValue, while the delay and time entries (8, 18, 23, 603, 607) are copied
            ' without conversion.
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(6).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(7).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(8).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(14).IndataValue = 1, True, False)

            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(16).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(17).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(18).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(19).IndataValue = 1, True, False)
            EditConfig_8.CValue = Cint16(BigConfig_2500.ConfigList(21).IndataValue)
            EditConfig_15.CValue = Cint16(BigConfig_2500.ConfigList(22).IndataValue)
            EditConfig_7.CValue = BigConfig_2500.ConfigList(23).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(600).IndataValue = 1, True, False)
            EditConfig_9.CValue = Cint16(BigConfig_2500.ConfigList(601).IndataValue)
            EditConfig_10.CValue = Cint16(BigConfig_2500.ConfigList(602).IndataValue)
            EditConfig_11.CValue = BigConfig_2500.ConfigList(603).IndataValue

            CheckBox5.Checked = IIf(BigConfig_2500.ConfigList(604).IndataValue = 1, True, False)
            EditConfig_12.CValue = Cint16(BigConfig_2500.ConfigList(605).IndataValue)
            EditConfig_13.CValue = Cint16(BigConfig_2500.ConfigList(606).IndataValue)
            EditConfig_14.CValue = BigConfig_2500.ConfigList(607).IndataValue
        Catch ex As Exception
            ' The message names the form and the method, so a failure can be traced to this read.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ReadValue, entry for entry. A combo box with nothing selected contributes its
    ''' SelectedIndex of -1 here.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2500.ConfigList(612).IndataValue = ComboBox7.SelectedIndex
            BigConfig_2500.ConfigList(1).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(2).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(3).IndataValue = ComboBox3.SelectedIndex
            BigConfig_2500.ConfigList(5).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2500.ConfigList(15).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2500.ConfigList(20).IndataValue = ComboBox6.SelectedIndex

            ' A check box is stored as 1 or 0, matching the test ReadValue applies.
            BigConfig_2500.ConfigList(4).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(6).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2500.ConfigList(7).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2500.ConfigList(8).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(14).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(16).IndataValue = Cuint16(EditConfig_4.CValue)
            BigConfig_2500.ConfigList(17).IndataValue = Cuint16(EditConfig_5.CValue)
            BigConfig_2500.ConfigList(18).IndataValue = EditConfig_6.CValue

            BigConfig_2500.ConfigList(19).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(21).IndataValue = Cuint16(EditConfig_8.CValue)
            BigConfig_2500.ConfigList(22).IndataValue = Cuint16(EditConfig_15.CValue)
            BigConfig_2500.ConfigList(23).IndataValue = EditConfig_7.CValue

            BigConfig_2500.ConfigList(600).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(601).IndataValue = Cuint16(EditConfig_9.CValue)
            BigConfig_2500.ConfigList(602).IndataValue = Cuint16(EditConfig_10.CValue)
            BigConfig_2500.ConfigList(603).IndataValue = EditConfig_11.CValue

            BigConfig_2500.ConfigList(604).IndataValue = IIf(CheckBox5.Checked, 1, 0)
            BigConfig_2500.ConfigList(605).IndataValue = Cuint16(EditConfig_12.CValue)
            BigConfig_2500.ConfigList(606).IndataValue = Cuint16(EditConfig_13.CValue)
            BigConfig_2500.ConfigList(607).IndataValue = EditConfig_14.CValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Also wired to CheckBox0, yet it always copies CheckBox1's state, so toggling CheckBox0 just
    ''' re-applies CheckBox1's state to Panel2. Disabling a panel disables every control inside it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox0.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel5.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel6.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel8.Enabled = CheckBox5.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Curve_Caption, Curve_Type and Curve_CommBox are shared values assigned before
        ' ShowDialog, so they are in place while the dialog runs; ComboBox1 is passed as the combo
        ' box.
        Dim Tempcurve As New Frm_curve
        Curve_Caption = Me.Text
        Curve_Type = 0
        Curve_CommBox = ComboBox1
        Tempcurve.Tag = 0
        Tempcurve.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released
        ' explicitly once the modal call returns.
        Tempcurve.Close()
        Tempcurve.Dispose()

    End Sub
    ''' <summary>
    ''' Shared by the ten set, return, on and off editors. Delay and maximum-time editors are not
    ''' wired here and keep their own display.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_2.CValueChange, EditConfig_4.CValueChange, EditConfig_5.CValueChange, EditConfig_8.CValueChange, EditConfig_9.CValueChange, EditConfig_10.CValueChange, EditConfig_12.CValueChange, EditConfig_13.CValueChange, EditConfig_15.CValueChange
        Dim Econfig As UserControl.EditConfig_ = CType(sender, UserControl.EditConfig_)
        ' Shows Celsius with the Fahrenheit equivalent rounded to a whole number. Example: a
        ' CValue of 100 gives 32 + 180 = 212, shown as "100°C(212°F)"; -40 gives "-40°C(-40°F)".
        Econfig.CView = Econfig.CValue & "°C(" & Format(32 + Econfig.CValue * 1.8, "0") & "°F)"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Button1 is disabled when the selected text contains any of the four markers, Chinese or
        ' English. String.Contains matches case-sensitively, so the English markers must keep this
        ' exact casing.
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Linguister()
        ' Chinese and Taiwanese get their own captions; any other Language value falls through to
        ' English.
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机温度"
            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"
            Label4.Text = "报警动作"
            Label5.Text = "报警动作"
            Label6.Text = "报警动作"
            Label7.Text = "传感器关联"
            CheckBox1.Text = "过高报警1"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"
            CheckBox2.Text = "过高报警2"
            EditConfig_4.CName = "设置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"
            CheckBox3.Text = "过低报警1"
            EditConfig_8.CName = "设置值"
            EditConfig_15.CName = "返回值"
            EditConfig_7.CName = "延时值"
            CheckBox4.Text = "加热器控制设置"
            EditConfig_9.CName = "打开"
            EditConfig_10.CName = "关闭"
            EditConfig_11.CName = "最长加热时间"
            CheckBox5.Text = "冷却器控制设置"
            EditConfig_12.CName = "打开"
            EditConfig_13.CName = "关闭"
            EditConfig_14.CName = "最长冷却时间"
        ElseIf Language = _Language.Taiwanese Then
            GroupBox1.Text = "發動機溫度"
            Label1.Text = "曲線類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"
            Label4.Text = "報警動作"
            Label5.Text = "報警動作"
            Label6.Text = "報警動作"
            Label7.Text = "感測器關聯"
            CheckBox1.Text = "過高報警1"
            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"
            CheckBox2.Text = "過高報警2"
            EditConfig_4.CName = "設置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延時值"
            CheckBox3.Text = "過低報警1"
            EditConfig_8.CName = "設置值"
            EditConfig_15.CName = "返回值"
            EditConfig_7.CName = "延時值"
            CheckBox4.Text = "加熱器控制設置"
            EditConfig_9.CName = "打開"
            EditConfig_10.CName = "關閉"
            EditConfig_11.CName = "最長加熱時間"
            CheckBox5.Text = "冷卻器控制設置"
            EditConfig_12.CName = "打開"
            EditConfig_13.CName = "關閉"
            EditConfig_14.CName = "最長冷卻時間"
        Else
            GroupBox1.Text = "Engine Temperature"
            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"
            Label4.Text = "Action"
            Label5.Text = "Action"
            Label6.Text = "Action"
            ' The line feed splits this caption over two lines.
            Label7.Text = "Sensor" & vbLf & "Correlate"
            CheckBox1.Text = "Over Alarm 1"
            EditConfig_1.CName = "SetValue"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"
            CheckBox2.Text = "Over Alarm 2"
            EditConfig_4.CName = "SetValue"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"
            CheckBox3.Text = "Under Alarm 1"
            EditConfig_8.CName = "SetValue"
            EditConfig_15.CName = "Return"
            EditConfig_7.CName = "Delay"
            CheckBox4.Text = "Heater Control"
            EditConfig_9.CName = "On"
            EditConfig_10.CName = "Off"
            EditConfig_11.CName = "Max On Time"
            CheckBox5.Text = "Cooler Control"
            EditConfig_12.CName = "On"
            EditConfig_13.CName = "Off"
            EditConfig_14.CName = "Max On Time"
        End If
    End Sub

    ''' <summary>
    ''' Changing the sensor correlation swaps the curve list offered in ComboBox1.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Dim thisCombo As ComboBox = CType(sender, ComboBox)
        ' ComboBox1's index is saved before its list is swapped and restored afterwards, so the
        ' same position stays selected under the new list.
        Dim intIndex As Integer = ComboBox1.SelectedIndex

        关联选项 = thisCombo.SelectedIndex
        If (关联选项 = 0) Or (关联选项 = 1) Or (关联选项 = 2) Then
            AddComboItem(ComboBox1, TemperatureCureTypeRIU_C, TemperatureCureTypeRIU_TW, TemperatureCureTypeRIU_E)
        ElseIf 关联选项 = 3 Then
            AddComboItem(ComboBox1, TemperatureCureTypeRes_C, TemperatureCureTypeRes_TW, TemperatureCureTypeRes_E)
        Else
            AddComboItem(ComboBox1, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
        End If
        ComboBox1.SelectedIndex = intIndex

    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.MouseLeave, ComboBox1.MouseLeave, ComboBox3.MouseLeave, ComboBox2.MouseLeave, ComboBox5.MouseLeave, ComboBox6.MouseLeave, ComboBox7.MouseLeave
        ' Moves focus off the combo box the pointer just left, so keyboard or wheel input no
        ' longer reaches that list.
        CheckBox0.Focus()
    End Sub
End Class
