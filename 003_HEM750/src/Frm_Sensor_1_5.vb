' Edits the configuration of one sensor channel, held as a block of 50 entries in
' BigConfig_2500.ConfigList that starts at 200 + indexTag * 50, where indexTag comes from the
' form's Tag. Load fills the combo boxes, arms the sensor-type handler and then reads the block
' into the controls. WriteValue copies the controls back when the form closes, and on becoming
' enabled or visible when the shared ReadValueFlag is false. Choosing a sensor type in ComboBox1
' rebuilds the curve and unit lists and reconfigures the eight threshold editors. ComboBox4 then
' sets their precision for the chosen unit while keeping their values. A grey localized prompt in
' TextBox1 stands for an empty sensor name.
Imports NorleNix.Common
Imports HEM750.ParaSet_750
Imports HEM750.Define_750

Public Class Frm_Sensor_1_5
    ''' <summary>
    ''' Stays False until InitForm has filled the lists, so ComboBox1_SelectedIndexChanged does
    ''' nothing during setup; once True, ReadValue's assignment to ComboBox1 triggers the full
    ''' rebuild of the dependent lists and editors.
    ''' </summary>
    Dim ComboBoxLoad As Boolean = False

    ''' <summary>
    ''' The shared ReadValueFlag picks the direction: True reloads the controls from the config
    ''' list, False saves the controls into it.
    ''' </summary>
    Private Sub Frm_Sensor_4Pump_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadValueFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always saves, so edits reach the config list even if the flag-driven handlers never
    ''' ran WriteValue.
    ''' </summary>
    Private Sub Frm_StartStop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' Acts only when the form becomes visible; hiding it neither reads nor saves.
    ''' </summary>
    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Channel number taken from the form's Tag; every config offset is base + indexTag * 50, so
    ''' indexTag 2 uses entries 300 to 349, with the name starting at 340.
    ''' </summary>
    Private indexTag As UShort
    Private Sub Frm_Sensor_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The Tag must be set before the form loads, because InitForm's list choice and every
        ' ReadValue/WriteValue offset depend on it.
        indexTag = Me.Tag
        InitForm()
        ' Set between InitForm and ReadValue so the initial lists are built without the handler,
        ' but the stored sensor type then drives the handler and the unit and precision setup.
        ComboBoxLoad = True
        ReadValue()
        Linguister()
    End Sub

    ''' <summary>
    ''' Builds the title and the initial item lists; ComboBox2's list depends on the channel: 0 or
    ''' 1, 4, or any other.
    ''' </summary>
    Private Sub InitForm()
        ' Chinese and Traditional Chinese add a "settings" suffix to the form text; every other
        ' language uses the form text alone.
        If Language = _Language.C Then
            Me.GroupBox1.Text = Me.Text & "设置"
        ElseIf Language = _Language.TW Then
            Me.GroupBox1.Text = Me.Text & "設置"
        Else
            Me.GroupBox1.Text = Me.Text
        End If

        AddComboItem(Me.ComboBox1, SensorType_C, SensorType_TW, SensorType_E)

        If indexTag = 0 Or indexTag = 1 Then
            AddComboItem(Me.ComboBox2, TemperatureCureTypeRIU_C, TemperatureCureTypeRIU_TW, TemperatureCureTypeRIU_E)
        ElseIf indexTag = 4 Then       '外围级连：独立继电器与电阻输入共用左屏
            AddComboItem(Me.ComboBox2, TemperatureCureTypeRes_C, TemperatureCureTypeRes_TW, TemperatureCureTypeRes_E)
        Else
            AddComboItem(Me.ComboBox2, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
        End If

        AddComboItem(Me.ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)

        ' The same TempUnit_C list is passed for all three languages, so the unit names do not
        ' change with the language.
        AddComboItem(Me.ComboBox4, TempUnit_C, TempUnit_C, TempUnit_C)

        ' The four alarm action boxes (5 to 8) share one action list with the open-action box
        ' ComboBox3.
        AddComboItem(Me.ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox6, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox7, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(Me.ComboBox8, SensorAction_C, SensorAction_TW, SensorAction_E)

    End Sub

    ''' <summary>
    ''' Block layout by offset: 0 sensor type, 1 curve, 2 open action, 3 display unit, then four
    ''' alarms of five entries each (enable, action, set, return, delay) at 4, 9, 14 and 19, and the
    ''' name in 10 entries from 40. Any exception, such as a stored index outside a list's range,
    ''' shows a message box and skips the remaining assignments.
    ''' </summary>
    Private Sub ReadValue()
        Dim sVal As String = ""

        Try
            Dim ui16v As UInt16

            ' ComboBox1 must come first: its change handler clears and refills ComboBox2 and
            ' ComboBox4, resets ComboBox2, 3 and 4 to 0 and sets the editors' scaling. The lines
            ' below then overwrite those defaults with the stored values.
            ui16v = BigConfig_2500.ConfigList(200 + indexTag * 50).IndataValue
            ComboBox1.SelectedIndex = ui16v
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(201 + indexTag * 50).IndataValue
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(202 + indexTag * 50).IndataValue

            ' Only a stored 1 checks the box; any other value leaves it unchecked. Setting Checked
            ' runs the CheckedChanged handler, which enables or disables that alarm's panel.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(204 + indexTag * 50).IndataValue = 1, True, False)
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(205 + indexTag * 50).IndataValue
            ' For the first alarm, EditConfig_1 holds the set value, EditConfig_11 the return
            ' value and EditConfig_2 the delay. The other alarms follow the same pattern.
            EditConfig_1.CValue = BigConfig_2500.ConfigList(206 + indexTag * 50).IndataValue
            EditConfig_11.CValue = BigConfig_2500.ConfigList(207 + indexTag * 50).IndataValue
            EditConfig_2.CValue = BigConfig_2500.ConfigList(208 + indexTag * 50).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(209 + indexTag * 50).IndataValue = 1, True, False)
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(210 + indexTag * 50).IndataValue
            EditConfig_3.CValue = BigConfig_2500.ConfigList(211 + indexTag * 50).IndataValue
            EditConfig_12.CValue = BigConfig_2500.ConfigList(212 + indexTag * 50).IndataValue
            EditConfig_4.CValue = BigConfig_2500.ConfigList(213 + indexTag * 50).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(214 + indexTag * 50).IndataValue = 1, True, False)
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(215 + indexTag * 50).IndataValue
            EditConfig_5.CValue = BigConfig_2500.ConfigList(216 + indexTag * 50).IndataValue
            EditConfig_6.CValue = BigConfig_2500.ConfigList(217 + indexTag * 50).IndataValue
            EditConfig_7.CValue = BigConfig_2500.ConfigList(218 + indexTag * 50).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(219 + indexTag * 50).IndataValue = 1, True, False)
            ComboBox8.SelectedIndex = BigConfig_2500.ConfigList(220 + indexTag * 50).IndataValue
            EditConfig_8.CValue = BigConfig_2500.ConfigList(221 + indexTag * 50).IndataValue
            EditConfig_9.CValue = BigConfig_2500.ConfigList(222 + indexTag * 50).IndataValue
            EditConfig_10.CValue = BigConfig_2500.ConfigList(223 + indexTag * 50).IndataValue

            ' Sensor type 5 forces unit index 0 whatever is stored, matching WriteValue, which
            ' stores 0 for that type. This step runs after ComboBox1 because the type handler
            ' resets ComboBox4.
            If ComboBox1.SelectedIndex = 5 Then
                ComboBox4.SelectedIndex = 0
            Else
                ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(203 + indexTag * 50).IndataValue
            End If

            ' The name is read from 10 config entries starting at offset 40, and surrounding
            ' spaces are trimmed.
            TextBox1.Text = Config2Str(BigConfig_2500, 240 + indexTag * 50, 10, False).Trim
            debugPrint("设置传感器字串并改色", False)

            ' An empty name is replaced by the localized prompt in grey (124,124,124). WriteValue
            ' recognises that prompt and saves it as an empty name.
            If Len(Trim(TextBox1.Text)) = 0 Then
                TextBox1.Text = Common_750.Info(info_Text.输入传感器名称)
                TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
                debugPrint("设置传感器字串并改灰", False)
            Else
                TextBox1.ForeColor = Color.Black
                debugPrint("设置传感器字串并改黑", False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue offset for offset, so both methods must change together. Check boxes are
    ''' stored as 1 or 0. Errors are reported by message box and stop the remaining writes.
    ''' </summary>
    Private Sub WriteValue()
        Dim sVal As String = ""
        Try
            BigConfig_2500.ConfigList(200 + indexTag * 50).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(201 + indexTag * 50).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(202 + indexTag * 50).IndataValue = ComboBox3.SelectedIndex

            BigConfig_2500.ConfigList(204 + indexTag * 50).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(205 + indexTag * 50).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2500.ConfigList(206 + indexTag * 50).IndataValue = EditConfig_1.CValue
            BigConfig_2500.ConfigList(207 + indexTag * 50).IndataValue = EditConfig_11.CValue
            BigConfig_2500.ConfigList(208 + indexTag * 50).IndataValue = EditConfig_2.CValue

            BigConfig_2500.ConfigList(209 + indexTag * 50).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(210 + indexTag * 50).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2500.ConfigList(211 + indexTag * 50).IndataValue = EditConfig_3.CValue
            BigConfig_2500.ConfigList(212 + indexTag * 50).IndataValue = EditConfig_12.CValue
            BigConfig_2500.ConfigList(213 + indexTag * 50).IndataValue = EditConfig_4.CValue

            BigConfig_2500.ConfigList(214 + indexTag * 50).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(215 + indexTag * 50).IndataValue = ComboBox7.SelectedIndex
            BigConfig_2500.ConfigList(216 + indexTag * 50).IndataValue = EditConfig_5.CValue
            BigConfig_2500.ConfigList(217 + indexTag * 50).IndataValue = EditConfig_6.CValue
            BigConfig_2500.ConfigList(218 + indexTag * 50).IndataValue = EditConfig_7.CValue

            BigConfig_2500.ConfigList(219 + indexTag * 50).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(220 + indexTag * 50).IndataValue = ComboBox8.SelectedIndex
            BigConfig_2500.ConfigList(221 + indexTag * 50).IndataValue = EditConfig_8.CValue
            BigConfig_2500.ConfigList(222 + indexTag * 50).IndataValue = EditConfig_9.CValue
            BigConfig_2500.ConfigList(223 + indexTag * 50).IndataValue = EditConfig_10.CValue

            ' Same rule as in ReadValue: sensor type 5 always stores unit 0, ignoring ComboBox4.
            If ComboBox1.SelectedIndex = 5 Then
                BigConfig_2500.ConfigList(203 + indexTag * 50).IndataValue = 0
            Else
                BigConfig_2500.ConfigList(203 + indexTag * 50).IndataValue = ComboBox4.SelectedIndex
            End If

            ' Entry 50 of each language's info_Text table is the prompt. If the box shows the
            ' prompt in any language, an empty string is stored instead, so the prompt never
            ' becomes a sensor name.
            If (TextBox1.Text.Trim <> info_Text_C(50)) And (TextBox1.Text.Trim <> info_Text_TW(50).Trim) And (TextBox1.Text <> info_Text_E(50).Trim) Then
                ' Only leading spaces are removed, and that is the value stored. For example, "
                ' Oil" stores "Oil".
                sVal = LTrim(TextBox1.Text)
                ' The box itself is re-displayed padded with spaces and cut to 20 characters; for
                ' "Oil" that is "Oil" followed by 17 spaces. This fires TextChanged again.
                TextBox1.Text = Mid(sVal & "                       ", 1, 20)
            Else
                sVal = ""
            End If
            ' The name goes back into the same 10 entries from offset 40 that ReadValue reads.
            Str2Config(sVal, BigConfig_2500, 240 + indexTag * 50, 10)

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each alarm check box enables the panel holding its action and values. Disabling a panel
    ''' keeps the values, and WriteValue still saves them. CheckBox0 is wired here too, but the
    ''' panel always follows CheckBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox0.CheckedChanged
        Panel5.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel2.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel4.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Runs when the user or ReadValue changes the sensor type. It rebuilds ComboBox2 and ComboBox4
    ''' for that type, sets the units, ranges and precision of the eight set/return editors, and
    ''' resets the curve, open-action and unit choices to their first items.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        debugPrint("ComboBox1_SelectedIndexChanged", False)
        If ComboBoxLoad = False Then
            Exit Sub
        End If

        ' Type 0 turns off Panel6 and Panel9; every other type turns them on.
        If ComboBox1.SelectedIndex = 0 Then     '不使用
            Panel6.Enabled = False
            Panel9.Enabled = False
        Else
            Panel6.Enabled = True
            Panel9.Enabled = True
        End If
        ' Emptied before the per-type lists are added, so items never pile up across changes. Both
        ' lists have no selection until an index is set below.
        ComboBox2.Items.Clear()
        ComboBox4.Items.Clear()

        ' Type 2 gets two decimals, step 0.01 and scale 100, the same triple ComboBox4 applies for
        ' MPa. Every other type gets whole numbers with step 1 and scale 1.
        If ComboBox1.SelectedIndex = 2 Then
            EditConfig_1.CNumPoint = 2
            EditConfig_3.CNumPoint = 2
            EditConfig_5.CNumPoint = 2
            EditConfig_6.CNumPoint = 2
            EditConfig_8.CNumPoint = 2
            EditConfig_9.CNumPoint = 2
            EditConfig_11.CNumPoint = 2
            EditConfig_12.CNumPoint = 2
            EditConfig_1.CNumIncrement = 0.01
            EditConfig_3.CNumIncrement = 0.01
            EditConfig_5.CNumIncrement = 0.01
            EditConfig_6.CNumIncrement = 0.01
            EditConfig_8.CNumIncrement = 0.01
            EditConfig_9.CNumIncrement = 0.01
            EditConfig_11.CNumIncrement = 0.01
            EditConfig_12.CNumIncrement = 0.01
            EditConfig_1.CNTScale = 100
            EditConfig_3.CNTScale = 100
            EditConfig_5.CNTScale = 100
            EditConfig_6.CNTScale = 100
            EditConfig_8.CNTScale = 100
            EditConfig_9.CNTScale = 100
            EditConfig_11.CNTScale = 100
            EditConfig_12.CNTScale = 100
        Else
            EditConfig_1.CNumPoint = 0
            EditConfig_3.CNumPoint = 0
            EditConfig_5.CNumPoint = 0
            EditConfig_6.CNumPoint = 0
            EditConfig_8.CNumPoint = 0
            EditConfig_9.CNumPoint = 0
            EditConfig_11.CNumPoint = 0
            EditConfig_12.CNumPoint = 0
            EditConfig_1.CNumIncrement = 1
            EditConfig_3.CNumIncrement = 1
            EditConfig_5.CNumIncrement = 1
            EditConfig_6.CNumIncrement = 1
            EditConfig_8.CNumIncrement = 1
            EditConfig_9.CNumIncrement = 1
            EditConfig_11.CNumIncrement = 1
            EditConfig_12.CNumIncrement = 1
            EditConfig_1.CNTScale = 1
            EditConfig_3.CNTScale = 1
            EditConfig_5.CNTScale = 1
            EditConfig_6.CNTScale = 1
            EditConfig_8.CNTScale = 1
            EditConfig_9.CNTScale = 1
            EditConfig_11.CNTScale = 1
            EditConfig_12.CNTScale = 1

        End If

        ' Types 0, 1 and every index above 3, including 5, share the temperature setup. Only 2 and
        ' 3 have their own lists and units.
        Select Case ComboBox1.SelectedIndex
            Case 0, 1, Is > 3      '0：不使用，1：数字一级温度；2：模拟1级压力量程；3：模拟1级液位量程
                If indexTag = 0 Or indexTag = 1 Then       '外围级连：电阻与独立继电器输入共用左屏
                    AddComboItem(Me.ComboBox2, TemperatureCureTypeRIU_C, TemperatureCureTypeRIU_TW, TemperatureCureTypeRIU_E)
                ElseIf indexTag = 4 Then       '外围级连：独立继电器与电阻输入共用左屏
                    AddComboItem(Me.ComboBox2, TemperatureCureTypeRes_C, TemperatureCureTypeRes_TW, TemperatureCureTypeRes_E)
                Else
                    AddComboItem(Me.ComboBox2, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
                End If
                AddComboItem(Me.ComboBox4, TempUnit_C, TempUnit_C, TempUnit_C)
                ComboBox4.SelectedIndex = 0

                EditConfig_1.CUnit = "°C"
                EditConfig_3.CUnit = "°C"
                EditConfig_5.CUnit = "°C"
                EditConfig_6.CUnit = "°C"
                EditConfig_8.CUnit = "°C"
                EditConfig_9.CUnit = "°C"
                EditConfig_11.CUnit = "°C"
                EditConfig_12.CUnit = "°C"
                EditConfig_1.CRange = "(0-30000)°C"
                EditConfig_3.CRange = "(0-30000)°C"
                EditConfig_5.CRange = "(0-30000)°C"
                EditConfig_6.CRange = "(0-30000)°C"
                EditConfig_8.CRange = "(0-30000)°C"
                EditConfig_9.CRange = "(0-30000)°C"
                EditConfig_11.CRange = "(0-30000)°C"
                EditConfig_12.CRange = "(0-30000)°C"
                ' The display adds Fahrenheit as 32 + C * 1.8, rounded by "0". For example, 100
                ' shows "100°C(212°F)" and 37 shows "37°C(99°F)".
                EditConfig_1.CView = EditConfig_1.CValue & "°C(" & Format(32 + EditConfig_1.CValue * 1.8, "0") & "°F)"
                EditConfig_3.CView = EditConfig_3.CValue & "°C(" & Format(32 + EditConfig_3.CValue * 1.8, "0") & "°F)"
                EditConfig_5.CView = EditConfig_5.CValue & "°C(" & Format(32 + EditConfig_5.CValue * 1.8, "0") & "°F)"
                EditConfig_6.CView = EditConfig_6.CValue & "°C(" & Format(32 + EditConfig_6.CValue * 1.8, "0") & "°F)"
                EditConfig_8.CView = EditConfig_8.CValue & "°C(" & Format(32 + EditConfig_8.CValue * 1.8, "0") & "°F)"
                EditConfig_9.CView = EditConfig_9.CValue & "°C(" & Format(32 + EditConfig_9.CValue * 1.8, "0") & "°F)"
                EditConfig_11.CView = EditConfig_11.CValue & "°C(" & Format(32 + EditConfig_11.CValue * 1.8, "0") & "°F)"
                EditConfig_12.CView = EditConfig_12.CValue & "°C(" & Format(32 + EditConfig_12.CValue * 1.8, "0") & "°F)"
                Linguister()

            Case 2  '模拟1级压力
                If indexTag = 0 Or indexTag = 1 Then       '外围级连：电阻与独立继电器输入共用左屏
                    AddComboItem(Me.ComboBox2, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
                ElseIf indexTag = 4 Then       '外围级连：独立继电器与电阻输入共用左屏
                    AddComboItem(Me.ComboBox2, PressureCureTypeRes_C, PressureCureTypeRes_TW, PressureCureTypeRes_E)
                Else
                    AddComboItem(Me.ComboBox2, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
                End If

                ' The pressure unit list is loaded here, and selecting index 0 runs the ComboBox4
                ' handler for that unit's text.
                AddComboItem(Me.ComboBox4, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
                ComboBox4.SelectedIndex = 0
                EditConfig_1.CUnit = "MPa"
                EditConfig_3.CUnit = "MPa"
                EditConfig_5.CUnit = "MPa"
                EditConfig_6.CUnit = "MPa"
                EditConfig_8.CUnit = "MPa"
                EditConfig_9.CUnit = "MPa"
                EditConfig_11.CUnit = "MPa"
                EditConfig_12.CUnit = "MPa"
                EditConfig_1.CRange = "(0-300.00)MPa"
                EditConfig_3.CRange = "(0-300.00)MPa"
                EditConfig_5.CRange = "(0-300.00)MPa"
                EditConfig_6.CRange = "(0-300.00)MPa"
                EditConfig_8.CRange = "(0-300.00)MPa"
                EditConfig_9.CRange = "(0-300.00)MPa"
                EditConfig_11.CRange = "(0-300.00)MPa"
                EditConfig_12.CRange = "(0-300.00)MPa"

                Linguister()
            Case 3     '模拟1级液位：百分比
                If indexTag = 0 Or indexTag = 1 Then       '外围级连：电阻与独立继电器输入共用左屏
                    AddComboItem(Me.ComboBox2, LevelCureTypeRIU_C, LevelCureTypeRIU_TW, LevelCureTypeRIU_E)
                ElseIf indexTag = 4 Then       '外围级连：独立继电器与电阻输入共用左屏
                    AddComboItem(Me.ComboBox2, LevelCureTypeRes_C, LevelCureTypeRes_TW, LevelCureTypeRes_E)
                Else
                    AddComboItem(Me.ComboBox2, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
                End If

                ' Level has "%" as its only unit. The ComboBox4 handler has no case for it, so the
                ' editors keep the whole-number settings from above.
                ComboBox4.Items.Add("%")
                ComboBox4.SelectedIndex = 0
                EditConfig_1.CUnit = "%"
                EditConfig_3.CUnit = "%"
                EditConfig_5.CUnit = "%"
                EditConfig_6.CUnit = "%"
                EditConfig_8.CUnit = "%"
                EditConfig_9.CUnit = "%"
                EditConfig_11.CUnit = "%"
                EditConfig_12.CUnit = "%"
                EditConfig_1.CRange = "(0-30000)%"
                EditConfig_3.CRange = "(0-30000)%"
                EditConfig_5.CRange = "(0-30000)%"
                EditConfig_6.CRange = "(0-30000)%"
                EditConfig_8.CRange = "(0-30000)%"
                EditConfig_9.CRange = "(0-30000)%"
                EditConfig_11.CRange = "(0-30000)%"
                EditConfig_12.CRange = "(0-30000)%"
                EditConfig_1.CView = EditConfig_1.CValue & "%"
                EditConfig_3.CView = EditConfig_3.CValue & "%"
                EditConfig_5.CView = EditConfig_5.CValue & "%"
                EditConfig_6.CView = EditConfig_6.CValue & "%"
                EditConfig_8.CView = EditConfig_8.CValue & "%"
                EditConfig_9.CView = EditConfig_9.CValue & "%"
                EditConfig_11.CView = EditConfig_11.CValue & "%"
                EditConfig_12.CView = EditConfig_12.CValue & "%"
                Linguister()
        End Select

        ' A type change always discards the curve and open-action choices. When ReadValue is the
        ' caller, it restores the stored values right afterwards.
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0


        ComboBox4.SelectedIndex = 0
        ' Called directly because setting index 0 again raises no event when the index is already
        ' 0. This makes the unit-driven precision the last settings applied.
        ComboBox4_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Saves each set/return editor's CValue in its Tag, applies the settings for the unit text,
    ''' then assigns the values back, so a unit change keeps the numbers entered. The delay editors
    ''' 2, 4, 7 and 10 are not touched. For any text other than MPa, bar or psi, only the save and
    ''' restore happen.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        EditConfig_1.Tag = EditConfig_1.CValue
        EditConfig_3.Tag = EditConfig_3.CValue
        EditConfig_5.Tag = EditConfig_5.CValue
        EditConfig_6.Tag = EditConfig_6.CValue
        EditConfig_8.Tag = EditConfig_8.CValue
        EditConfig_9.Tag = EditConfig_9.CValue
        EditConfig_11.Tag = EditConfig_11.CValue
        EditConfig_12.Tag = EditConfig_12.CValue
        Select Case ComboBox4.Text
            ' The three unit cases all cap at 30000 raw counts divided by the scale: MPa 30000 /
            ' 100 = 300.00, bar 30000 / 10 = 3000.0, psi 30000 / 1 = 30000.
            Case "MPa"
                EditConfig_1.CNumPoint = 2
                EditConfig_3.CNumPoint = 2
                EditConfig_5.CNumPoint = 2
                EditConfig_6.CNumPoint = 2
                EditConfig_8.CNumPoint = 2
                EditConfig_9.CNumPoint = 2
                EditConfig_11.CNumPoint = 2
                EditConfig_12.CNumPoint = 2
                EditConfig_1.CNumIncrement = 0.01
                EditConfig_3.CNumIncrement = 0.01
                EditConfig_5.CNumIncrement = 0.01
                EditConfig_6.CNumIncrement = 0.01
                EditConfig_8.CNumIncrement = 0.01
                EditConfig_9.CNumIncrement = 0.01
                EditConfig_11.CNumIncrement = 0.01
                EditConfig_12.CNumIncrement = 0.01
                EditConfig_1.CNTScale = 100
                EditConfig_3.CNTScale = 100
                EditConfig_5.CNTScale = 100
                EditConfig_6.CNTScale = 100
                EditConfig_8.CNTScale = 100
                EditConfig_9.CNTScale = 100
                EditConfig_11.CNTScale = 100
                EditConfig_12.CNTScale = 100
                EditConfig_1.CUnit = "MPa"
                EditConfig_3.CUnit = "MPa"
                EditConfig_5.CUnit = "MPa"
                EditConfig_6.CUnit = "MPa"
                EditConfig_8.CUnit = "MPa"
                EditConfig_9.CUnit = "MPa"
                EditConfig_11.CUnit = "MPa"
                EditConfig_12.CUnit = "MPa"
                EditConfig_1.CRange = "(0-300.00)MPa"
                EditConfig_3.CRange = "(0-300.00)MPa"
                EditConfig_5.CRange = "(0-300.00)MPa"
                EditConfig_6.CRange = "(0-300.00)MPa"
                EditConfig_8.CRange = "(0-300.00)MPa"
                EditConfig_9.CRange = "(0-300.00)MPa"
                EditConfig_11.CRange = "(0-300.00)MPa"
                EditConfig_12.CRange = "(0-300.00)MPa"
            Case "bar"
                EditConfig_1.CNumPoint = 1
                EditConfig_3.CNumPoint = 1
                EditConfig_5.CNumPoint = 1
                EditConfig_6.CNumPoint = 1
                EditConfig_8.CNumPoint = 1
                EditConfig_9.CNumPoint = 1
                EditConfig_11.CNumPoint = 1
                EditConfig_12.CNumPoint = 1
                EditConfig_1.CNumIncrement = 0.1
                EditConfig_3.CNumIncrement = 0.1
                EditConfig_5.CNumIncrement = 0.1
                EditConfig_6.CNumIncrement = 0.1
                EditConfig_8.CNumIncrement = 0.1
                EditConfig_9.CNumIncrement = 0.1
                EditConfig_11.CNumIncrement = 0.1
                EditConfig_12.CNumIncrement = 0.1
                EditConfig_1.CNTScale = 10
                EditConfig_3.CNTScale = 10
                EditConfig_5.CNTScale = 10
                EditConfig_6.CNTScale = 10
                EditConfig_8.CNTScale = 10
                EditConfig_9.CNTScale = 10
                EditConfig_11.CNTScale = 10
                EditConfig_12.CNTScale = 10
                EditConfig_1.CUnit = "bar"
                EditConfig_3.CUnit = "bar"
                EditConfig_5.CUnit = "bar"
                EditConfig_6.CUnit = "bar"
                EditConfig_8.CUnit = "bar"
                EditConfig_9.CUnit = "bar"
                EditConfig_11.CUnit = "bar"
                EditConfig_12.CUnit = "bar"
                EditConfig_1.CRange = "(0-3000.0)bar"
                EditConfig_3.CRange = "(0-3000.0)bar"
                EditConfig_5.CRange = "(0-3000.0)bar"
                EditConfig_6.CRange = "(0-3000.0)bar"
                EditConfig_8.CRange = "(0-3000.0)bar"
                EditConfig_9.CRange = "(0-3000.0)bar"
                EditConfig_11.CRange = "(0-3000.0)bar"
                EditConfig_12.CRange = "(0-3000.0)bar"
            Case "psi"
                EditConfig_1.CNumPoint = 0
                EditConfig_3.CNumPoint = 0
                EditConfig_5.CNumPoint = 0
                EditConfig_6.CNumPoint = 0
                EditConfig_8.CNumPoint = 0
                EditConfig_9.CNumPoint = 0
                EditConfig_11.CNumPoint = 0
                EditConfig_12.CNumPoint = 0
                EditConfig_1.CNumIncrement = 1
                EditConfig_3.CNumIncrement = 1
                EditConfig_5.CNumIncrement = 1
                EditConfig_6.CNumIncrement = 1
                EditConfig_8.CNumIncrement = 1
                EditConfig_9.CNumIncrement = 1
                EditConfig_11.CNumIncrement = 1
                EditConfig_12.CNumIncrement = 1
                EditConfig_1.CNTScale = 1
                EditConfig_3.CNTScale = 1
                EditConfig_5.CNTScale = 1
                EditConfig_6.CNTScale = 1
                EditConfig_8.CNTScale = 1
                EditConfig_9.CNTScale = 1
                EditConfig_11.CNTScale = 1
                EditConfig_12.CNTScale = 1
                EditConfig_1.CUnit = "psi"
                EditConfig_3.CUnit = "psi"
                EditConfig_5.CUnit = "psi"
                EditConfig_6.CUnit = "psi"
                EditConfig_8.CUnit = "psi"
                EditConfig_9.CUnit = "psi"
                EditConfig_11.CUnit = "psi"
                EditConfig_12.CUnit = "psi"
                EditConfig_1.CRange = "(0-30000)psi"
                EditConfig_3.CRange = "(0-30000)psi"
                EditConfig_5.CRange = "(0-30000)psi"
                EditConfig_6.CRange = "(0-30000)psi"
                EditConfig_8.CRange = "(0-30000)psi"
                EditConfig_9.CRange = "(0-30000)psi"
                EditConfig_11.CRange = "(0-30000)psi"
                EditConfig_12.CRange = "(0-30000)psi"

        End Select
        EditConfig_1.CValue = EditConfig_1.Tag
        EditConfig_3.CValue = EditConfig_3.Tag
        EditConfig_5.CValue = EditConfig_5.Tag
        EditConfig_6.CValue = EditConfig_6.Tag
        EditConfig_8.CValue = EditConfig_8.Tag
        EditConfig_9.CValue = EditConfig_9.Tag
        EditConfig_11.CValue = EditConfig_11.Tag
        EditConfig_12.CValue = EditConfig_12.Tag
    End Sub

    ''' <summary>
    ''' Refreshes the display text of whichever of the eight set/return editors changed. Level shows
    ''' a percentage, pressure leaves CView as it is, and every other type shows Celsius with
    ''' Fahrenheit; for example, 0 shows "0°C(32°F)".
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_8.CValueChange, EditConfig_6.CValueChange, EditConfig_9.CValueChange, EditConfig_12.CValueChange, EditConfig_5.CValueChange, EditConfig_11.CValueChange, EditConfig_1.CValueChange, EditConfig_3.CValueChange
        ' Only EditConfig_ controls are wired to this handler, so the cast of sender holds.
        Dim c As UserControl.EditConfig_ = sender
        Select Case ComboBox1.SelectedIndex
            Case 2  '压力

            Case 3     '液位：百分比
                c.CView = c.CValue & "%"
            Case Else
                c.CView = c.CValue & "°C(" & Format(32 + c.CValue * 1.8, "0") & "°F)"
        End Select
    End Sub

    ''' <summary>
    ''' When focus leaves, an empty box or one showing any language's prompt is reset to the current
    ''' language's prompt in grey; real text turns black.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        debugPrint("TextBox1.LostFocus", False)
        If (Len(Trim(TextBox1.Text)) = 0) Or (TextBox1.Text = info_Text_C(50)) Or (TextBox1.Text = info_Text_TW(50)) Or (TextBox1.Text = info_Text_E(50)) Then
            TextBox1.Text = Common_750.Info(info_Text.输入传感器名称)
            TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        debugPrint(" TextBox1.MouseClick", False)
        ' Clicking clears an empty box, the current prompt, or any language's info_Text entry 50
        ' prompt.
        If ((Trim(TextBox1.Text)) = "") Or (TextBox1.Text = Common_750.Info(info_Text.输入传感器名称)) Or (TextBox1.Text = info_Text_C(50)) Or (TextBox1.Text = info_Text_TW(50)) Or (TextBox1.Text = info_Text_E(50)) Then
            ' The box is emptied and set to black so the user types over it instead of after the
            ' prompt.
            TextBox1.Text = ""
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Also runs when the box's Enabled state changes. Empty or prompt text turns grey; real text
    ''' turns black and goes to ChkTxtMaxByteUTF8 with a limit of 18. The prompt is never passed to
    ''' that check.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox1.EnabledChanged
        debugPrint(" TextBox1.TextChanged", False)
        If (Trim(TextBox1.Text) = "") Or (Trim(TextBox1.Text) = info_Text_C(50)) Or (Trim(TextBox1.Text) = info_Text_E(50)) Or (Trim(TextBox1.Text) = info_Text_TW(50)) Then
            debugPrint(" TextBox1.TextChanged 灰色", False)
            TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            debugPrint(" TextBox1.TextChanged 黑色 ", False)
            TextBox1.ForeColor = Color.Black
            ChkTxtMaxByteUTF8(TextBox1, 18)
        End If
    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The curve editor button is disabled when the selected curve text contains the Chinese or
        ' English word for reserved or not used.
        If ComboBox2.Text.Contains("保留") Or ComboBox2.Text.Contains("不使用") Or ComboBox2.Text.Contains("Not Used") Or ComboBox2.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Passes its data through shared variables that must be set before ShowDialog: Curve_Type, the
    ''' caption, and ComboBox2 itself rather than its index. The curve form's Tag is this form's Tag
    ''' plus 4, so Tag 1 gives 5. The curve form is disposed after it closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frmcurve As New Frm_curve2
        ' Type 1 gives 0, and type 3 gives 2. For type 2 the unit text decides: bar gives 7, psi
        ' 8, anything else 4. For types 0 and 4 or higher, Curve_Type keeps its earlier value.
        Select Case ComboBox1.SelectedIndex
            Case 1  '数字一级温度: 温度
                Curve_Type = 0
            Case 2  '模拟一级压力 : 压力
                Select Case ComboBox4.Text
                    Case "bar"
                        Curve_Type = 7
                    Case "psi"
                        Curve_Type = 8
                    Case Else
                        Curve_Type = 4
                End Select
            Case 3    '模拟一级液位:油位
                Curve_Type = 2
        End Select
        Curve_Caption = Me.Text & "--" & ComboBox1.Text
        Curve_CommBox = ComboBox2
        frmcurve.Tag = Me.Tag + 4
        frmcurve.ShowDialog()
        frmcurve.Dispose()
    End Sub

    ''' <summary>
    ''' Applies captions in the current language. EditConfig_1, 3, 5 and 8 are set values, 6, 9, 11
    ''' and 12 are return values, and 2, 4, 7 and 10 are delays. Both Load and every sensor type
    ''' change call it again.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.C Then      '中文
            Label1.Text = "传感器选择"
            Label2.Text = "自定义传感器名称"
            Label3.Text = "曲线类型"
            Label4.Text = "开路动作"
            Label5.Text = "显示单位"
            Label6.Text = "报警动作"
            Label7.Text = "报警动作"
            Label8.Text = "报警动作"
            Label9.Text = "报警动作"
            CheckBox1.Text = "过高报警1"
            CheckBox2.Text = "过低报警1"
            CheckBox3.Text = "过高报警2"
            CheckBox4.Text = "过低报警2"

            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "延时值"
            EditConfig_3.CName = "设置值"
            EditConfig_4.CName = "延时值"
            EditConfig_5.CName = "设置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"
            EditConfig_8.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "返回值"
        ElseIf Language = _Language.TW Then
            Label1.Text = "傳感器選擇"
            Label2.Text = "自定義傳感器名稱"
            Label3.Text = "曲綫類型"
            Label4.Text = "開路動作"
            Label5.Text = "顯示單位"
            Label6.Text = "報警動作"
            Label7.Text = "報警動作"
            Label8.Text = "報警動作"
            Label9.Text = "報警動作"
            CheckBox1.Text = "過高報警1"
            CheckBox2.Text = "過低報警1"
            CheckBox3.Text = "過高報警2"
            CheckBox4.Text = "過低報警2"

            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "延時值"
            EditConfig_3.CName = "設置值"
            EditConfig_4.CName = "延時值"
            EditConfig_5.CName = "設置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延時值"
            EditConfig_8.CName = "設置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延時值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "返回值"
        Else        '英语
            Label1.Text = "Sensor Type"
            Label2.Text = "Custom Name"
            Label3.Text = "Curve Type"
            Label4.Text = "Open Action"
            Label5.Text = "Display Unit"
            Label6.Text = "Action"
            Label7.Text = "Action"
            Label8.Text = "Action"
            Label9.Text = "Action"
            CheckBox1.Text = "Over Alarm 1"
            CheckBox2.Text = "Under Alarm 1"
            CheckBox3.Text = "Over Alarm 2"
            CheckBox4.Text = "Under Alarm 2"

            EditConfig_1.CName = "SetValue"
            EditConfig_2.CName = "Delay"
            EditConfig_3.CName = "SetValue"
            EditConfig_4.CName = "Delay"
            EditConfig_5.CName = "SetValue"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"
            EditConfig_8.CName = "SetValue"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Return"
        End If

    End Sub

    ''' <summary>
    ''' When the mouse leaves any of the eight combo boxes, focus moves to CheckBox0, so no combo
    ''' box keeps focus.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox3.MouseLeave, ComboBox4.MouseLeave, ComboBox5.MouseLeave, ComboBox6.MouseLeave, ComboBox7.MouseLeave, ComboBox8.MouseLeave, ComboBox2.MouseLeave
        '把焦点移动到Grid panel的
        CheckBox0.Focus()
    End Sub

End Class
