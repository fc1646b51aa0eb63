' Edits the pump oil pressure sensor settings held in BigConfig_2500.ConfigList entries 151 to
' 173, using combo boxes, check boxes and EditConfig fields. Load fills the combo lists, sets the
' labels for the current language, and then copies the stored entries into the controls with
' ReadValue; WriteValue copies the controls back into the same entries. Whenever the form is
' enabled or disabled, or becomes visible, ReadValueFlag picks which of the two runs, and closing
' always writes. The unit combo sets the decimal places, step, scale, unit and range text of the
' set and return fields, and the curve button opens Frm_curve with a curve type chosen from that
' unit.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Public Class Frm_Sensor_4PumpOilPress
    Private 关联选项 As UShort
    ''' <summary>
    ''' Runs on every change of Enabled, in both directions. ReadValueFlag decides whether the
    ''' controls are refreshed from the config list or the config list is updated from the controls.
    ''' </summary>
    Private Sub Frm_Sensor_4Pump_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    ''' <summary>
    ''' Writes without checking ReadValueFlag, so whatever the controls show at close goes into the
    ''' config list.
    ''' </summary>
    Private Sub Frm_StartStop_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only becoming visible does anything; hiding the form neither reads nor writes.
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo items are added before ReadValue so the stored indexes have entries to select.
        ' The unit combo's item texts must equal "MPa", "bar" or "psi" for the Select Case blocks
        ' in this form to match.
        AddComboItem(ComboBox1, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox6, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox7, SensorAction_C, SensorAction_TW, SensorAction_E)

        ' Labels are set first and ReadValue runs last, so its assignments fire the change
        ' handlers that enable the alarm panels and format the pressure fields.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Copies each config entry into its control. Combo entries hold a zero-based SelectedIndex, so
    ''' a stored value outside a combo's list makes the ComboBox throw. The catch shows the error
    ''' with the method name, and any assignments made before the failure stay in place.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(151).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(152).IndataValue
            ' When this changes the index, ComboBox3_SelectedIndexChanged sets the scale and
            ' decimal places of the set and return fields. Because that happens before those
            ' fields are loaded below, their values arrive under the stored unit.
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(153).IndataValue

            ' Each alarm's action combo uses its own entry: 160 for under alarm 1, 170 for under
            ' alarm 2, 155 for over alarm 1 and 165 for over alarm 2.
            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(160).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(170).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(155).IndataValue
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(165).IndataValue

            ' Only a stored 1 counts as enabled; 0 or any other value clears the box. When Checked
            ' changes, its handler enables or disables Panel2 to match.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(159).IndataValue = 1, True, False)
            ' Set and return values go through Cint16 here and Cuint16 in WriteValue, while the
            ' delay value in the third field is copied as stored.
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(161).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(162).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(163).IndataValue

            ' Under alarm 2 block: enable is entry 169, set 171, return 172 and delay 173.
            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(169).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(171).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(172).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(173).IndataValue

            ' Over alarm 1 block: enable is entry 154, set 156, return 157 and delay 158, with its
            ' action at 155 between them.
            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(154).IndataValue = 1, True, False)
            EditConfig_7.CValue = Cint16(BigConfig_2500.ConfigList(156).IndataValue)
            EditConfig_8.CValue = Cint16(BigConfig_2500.ConfigList(157).IndataValue)
            EditConfig_9.CValue = BigConfig_2500.ConfigList(158).IndataValue

            ' Over alarm 2 block: enable is entry 164, set 166, return 167 and delay 168.
            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(164).IndataValue = 1, True, False)
            EditConfig_10.CValue = Cint16(BigConfig_2500.ConfigList(166).IndataValue)
            EditConfig_11.CValue = Cint16(BigConfig_2500.ConfigList(167).IndataValue)
            EditConfig_12.CValue = BigConfig_2500.ConfigList(168).IndataValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors ReadValue entry for entry, so any change to the entry-to-control mapping has to be
    ''' made in both methods. On an exception, the entries already written keep their new values.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2500.ConfigList(151).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(152).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(153).IndataValue = ComboBox3.SelectedIndex

            BigConfig_2500.ConfigList(160).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2500.ConfigList(170).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2500.ConfigList(155).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2500.ConfigList(165).IndataValue = ComboBox7.SelectedIndex

            ' Stores 1 when checked and 0 otherwise, so a later ReadValue restores the same state.
            BigConfig_2500.ConfigList(159).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            ' Cuint16 is the counterpart of the Cint16 that ReadValue applies to these two fields.
            BigConfig_2500.ConfigList(161).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2500.ConfigList(162).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2500.ConfigList(163).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(169).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(171).IndataValue = Cuint16(EditConfig_4.CValue)
            BigConfig_2500.ConfigList(172).IndataValue = Cuint16(EditConfig_5.CValue)
            BigConfig_2500.ConfigList(173).IndataValue = EditConfig_6.CValue

            BigConfig_2500.ConfigList(154).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(156).IndataValue = Cuint16(EditConfig_7.CValue)
            BigConfig_2500.ConfigList(157).IndataValue = Cuint16(EditConfig_8.CValue)
            BigConfig_2500.ConfigList(158).IndataValue = EditConfig_9.CValue

            BigConfig_2500.ConfigList(164).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(166).IndataValue = Cuint16(EditConfig_10.CValue)
            BigConfig_2500.ConfigList(167).IndataValue = Cuint16(EditConfig_11.CValue)
            BigConfig_2500.ConfigList(168).IndataValue = EditConfig_12.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Panel2 follows the check box, so the fields of a disabled alarm cannot be edited. WriteValue
    ''' still writes their values.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Also handles CheckBox0, but only CheckBox3 is read, so a CheckBox0 change just reapplies
    ''' Panel4's current state.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox0.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Curve_Type follows the unit text: 7 for bar, 8 for psi, and 4 for MPa or any other text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select Case ComboBox3.Text
            Case "bar"
                Curve_Type = 7
            Case "psi"
                Curve_Type = 8
            Case Else
                Curve_Type = 4
        End Select
        Dim Frm_Uincurve As New Frm_curve
        ' Curve_Caption and Curve_CommBox are assigned before ShowDialog. Curve_CommBox receives
        ' the curve type combo itself, since a ComboBox is a reference type.
        Curve_Caption = Me.Text
        Curve_CommBox = ComboBox1
        Frm_Uincurve.Tag = 3
        ' ShowDialog blocks until the dialog is dismissed; Dispose then releases it.
        Frm_Uincurve.ShowDialog()
        Frm_Uincurve.Close()
        Frm_Uincurve.Dispose()
    End Sub
    ''' <summary>
    ''' The curve button is turned off when the selected curve type's text contains a reserved or
    ''' not-used marker in Chinese or English. It is on for any other text, including an empty one.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Labels follow NorleNix.Common.Language: C and TW get Chinese text, and any other value gets
    ''' English.
    ''' </summary>
    Private Sub Linguister()
        ' All three branches set the same controls, so a caption added to the form needs an entry
        ' in every branch.
        If NorleNix.Common.Language = NorleNix.Common._Language.C Then
            GroupBox1.Text = "柱塞泵油压"
            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"
            Label4.Text = "报警动作"
            Label5.Text = "报警动作"
            Label6.Text = "报警动作"
            Label7.Text = "报警动作"


            ' Each alarm group is titled by its check box, and its three fields get set, return
            ' and delay captions through CName.
            CheckBox1.Text = "过低报警1"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"

            CheckBox2.Text = "过低报警2"
            EditConfig_4.CName = "设置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"

            CheckBox3.Text = "过高报警1"
            EditConfig_7.CName = "设置值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延时值"

            CheckBox4.Text = "过高报警2"
            EditConfig_10.CName = "设置值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TW Then
            GroupBox1.Text = "柱塞泵油壓"
            Label1.Text = "曲綫類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"
            Label4.Text = "报警动作"
            Label5.Text = "报警动作"
            Label6.Text = "报警动作"
            Label7.Text = "报警动作"


            CheckBox1.Text = "过低报警1"

            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"

            CheckBox2.Text = "下限2"
            EditConfig_4.CName = "設置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延時值"

            CheckBox3.Text = "过高報警1"
            EditConfig_7.CName = "設置值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延時值"

            CheckBox4.Text = "过高報警2"
            EditConfig_10.CName = "設置值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延時值"

        Else
            GroupBox1.Text = "Pump Pressure"
            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"
            Label4.Text = "Action"
            Label5.Text = "Action"
            Label6.Text = "Action"
            Label7.Text = "Action"


            CheckBox1.Text = "Under Alarm 1"
            EditConfig_1.CName = "SetValue"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"

            CheckBox2.Text = "Under Alarm 2"
            EditConfig_4.CName = "SetValue"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"

            CheckBox3.Text = "Over Alarm 1"
            EditConfig_7.CName = "SetValue"
            EditConfig_8.CName = "Return"
            EditConfig_9.CName = "Delay"

            CheckBox4.Text = "Over Alarm 2"
            EditConfig_10.CName = "SetValue"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Delay"

        End If
    End Sub
    ''' <summary>
    ''' Changing the unit reformats the set and return fields of all four alarms. Delay fields 3, 6,
    ''' 9 and 12 are not touched.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Each CValue is saved in its control's Tag before the format properties change and
        ' assigned back at the end. This way each field gets its previous value again under the
        ' new point count, step, scale and unit.
        EditConfig_1.Tag = EditConfig_1.CValue
        EditConfig_2.Tag = EditConfig_2.CValue
        EditConfig_4.Tag = EditConfig_4.CValue
        EditConfig_5.Tag = EditConfig_5.CValue
        EditConfig_7.Tag = EditConfig_7.CValue
        EditConfig_8.Tag = EditConfig_8.CValue
        EditConfig_10.Tag = EditConfig_10.CValue
        EditConfig_11.Tag = EditConfig_11.CValue

        ' Text that matches none of the three cases leaves the previous format in place, and the
        ' saved values are still reassigned below.
        Select Case ComboBox3.Text
            ' In every case the scale is 10 raised to the number of decimals, and the step is its
            ' reciprocal. MPa gives CNumPoint 2, CNumIncrement 0.01 and CNTScale 100; bar gives 1,
            ' 0.1 and 10; psi gives 0, 1 and 1.
            Case "MPa"
                EditConfig_1.CNumPoint = 2
                EditConfig_2.CNumPoint = 2
                EditConfig_4.CNumPoint = 2
                EditConfig_5.CNumPoint = 2
                EditConfig_7.CNumPoint = 2
                EditConfig_8.CNumPoint = 2
                EditConfig_10.CNumPoint = 2
                EditConfig_11.CNumPoint = 2

                EditConfig_1.CNumIncrement = 0.01
                EditConfig_2.CNumIncrement = 0.01
                EditConfig_4.CNumIncrement = 0.01
                EditConfig_5.CNumIncrement = 0.01
                EditConfig_7.CNumIncrement = 0.01
                EditConfig_8.CNumIncrement = 0.01
                EditConfig_10.CNumIncrement = 0.01
                EditConfig_11.CNumIncrement = 0.01

                EditConfig_1.CNTScale = 100
                EditConfig_2.CNTScale = 100
                EditConfig_4.CNTScale = 100
                EditConfig_5.CNTScale = 100
                EditConfig_7.CNTScale = 100
                EditConfig_8.CNTScale = 100
                EditConfig_10.CNTScale = 100
                EditConfig_11.CNTScale = 100


                EditConfig_1.CUnit = "MPa"
                EditConfig_2.CUnit = "MPa"
                EditConfig_4.CUnit = "MPa"
                EditConfig_5.CUnit = "MPa"
                EditConfig_7.CUnit = "MPa"
                EditConfig_8.CUnit = "MPa"
                EditConfig_10.CUnit = "MPa"
                EditConfig_11.CUnit = "MPa"

                ' Each range string is written with the same number of decimals as that unit's
                ' CNumPoint: 5.00 for MPa, 50.0 for bar and 500 for psi.
                EditConfig_1.CRange = "(0-5.00)MPa"
                EditConfig_2.CRange = "(0-5.00)MPa"
                EditConfig_4.CRange = "(0-5.00)MPa"
                EditConfig_5.CRange = "(0-5.00)MPa"
                EditConfig_7.CRange = "(0-5.00)MPa"
                EditConfig_8.CRange = "(0-5.00)MPa"
                EditConfig_10.CRange = "(0-5.00)MPa"
                EditConfig_11.CRange = "(0-5.00)MPa"
            Case "bar"
                EditConfig_1.CNumPoint = 1
                EditConfig_2.CNumPoint = 1
                EditConfig_4.CNumPoint = 1
                EditConfig_5.CNumPoint = 1
                EditConfig_7.CNumPoint = 1
                EditConfig_8.CNumPoint = 1
                EditConfig_10.CNumPoint = 1
                EditConfig_11.CNumPoint = 1

                EditConfig_1.CNumIncrement = 0.1
                EditConfig_2.CNumIncrement = 0.1
                EditConfig_4.CNumIncrement = 0.1
                EditConfig_5.CNumIncrement = 0.1
                EditConfig_7.CNumIncrement = 0.1
                EditConfig_8.CNumIncrement = 0.1
                EditConfig_10.CNumIncrement = 0.1
                EditConfig_11.CNumIncrement = 0.1


                EditConfig_1.CNTScale = 10
                EditConfig_2.CNTScale = 10
                EditConfig_4.CNTScale = 10
                EditConfig_5.CNTScale = 10
                EditConfig_7.CNTScale = 10
                EditConfig_8.CNTScale = 10
                EditConfig_10.CNTScale = 10
                EditConfig_11.CNTScale = 10

                EditConfig_1.CUnit = "bar"
                EditConfig_2.CUnit = "bar"
                EditConfig_4.CUnit = "bar"
                EditConfig_5.CUnit = "bar"
                EditConfig_7.CUnit = "bar"
                EditConfig_8.CUnit = "bar"
                EditConfig_10.CUnit = "bar"
                EditConfig_11.CUnit = "bar"

                EditConfig_1.CRange = "(0-50.0)bar"
                EditConfig_2.CRange = "(0-50.0)bar"
                EditConfig_4.CRange = "(0-50.0)bar"
                EditConfig_5.CRange = "(0-50.0)bar"
                EditConfig_7.CRange = "(0-50.0)bar"
                EditConfig_8.CRange = "(0-50.0)bar"
                EditConfig_10.CRange = "(0-50.0)bar"
                EditConfig_11.CRange = "(0-50.0)bar"
            Case "psi"
                EditConfig_1.CNumPoint = 0
                EditConfig_2.CNumPoint = 0
                EditConfig_4.CNumPoint = 0
                EditConfig_5.CNumPoint = 0
                EditConfig_7.CNumPoint = 0
                EditConfig_8.CNumPoint = 0
                EditConfig_10.CNumPoint = 0
                EditConfig_11.CNumPoint = 0

                EditConfig_1.CNumIncrement = 1
                EditConfig_2.CNumIncrement = 1
                EditConfig_4.CNumIncrement = 1
                EditConfig_5.CNumIncrement = 1
                EditConfig_7.CNumIncrement = 1
                EditConfig_8.CNumIncrement = 1
                EditConfig_10.CNumIncrement = 1
                EditConfig_11.CNumIncrement = 1


                EditConfig_1.CNTScale = 1
                EditConfig_2.CNTScale = 1
                EditConfig_4.CNTScale = 1
                EditConfig_5.CNTScale = 1
                EditConfig_7.CNTScale = 1
                EditConfig_8.CNTScale = 1
                EditConfig_10.CNTScale = 1
                EditConfig_11.CNTScale = 1

                EditConfig_1.CUnit = "psi"
                EditConfig_2.CUnit = "psi"
                EditConfig_4.CUnit = "psi"
                EditConfig_5.CUnit = "psi"
                EditConfig_7.CUnit = "psi"
                EditConfig_8.CUnit = "psi"
                EditConfig_10.CUnit = "psi"
                EditConfig_11.CUnit = "psi"

                EditConfig_1.CRange = "(0-500)psi"
                EditConfig_2.CRange = "(0-500)psi"
                EditConfig_4.CRange = "(0-500)psi"
                EditConfig_5.CRange = "(0-500)psi"
                EditConfig_7.CRange = "(0-500)psi"
                EditConfig_8.CRange = "(0-500)psi"
                EditConfig_10.CRange = "(0-500)psi"
                EditConfig_11.CRange = "(0-500)psi"
        End Select
        ' These reassignments run for every unit text, matched or not, restoring the values saved
        ' at the top of this handler.
        EditConfig_1.CValue = EditConfig_1.Tag
        EditConfig_2.CValue = EditConfig_2.Tag
        EditConfig_4.CValue = EditConfig_4.Tag
        EditConfig_5.CValue = EditConfig_5.Tag
        EditConfig_7.CValue = EditConfig_7.Tag
        EditConfig_8.CValue = EditConfig_8.Tag
        EditConfig_10.CValue = EditConfig_10.Tag
        EditConfig_11.CValue = EditConfig_11.Tag
    End Sub

    ''' <summary>
    ''' Shared by all seven combo boxes. When the pointer leaves any of them, keyboard focus moves
    ''' to CheckBox0, so the combo left behind no longer holds focus.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, _
                                                       ComboBox3.MouseLeave, ComboBox4.MouseLeave, _
                                                        ComboBox5.MouseLeave, ComboBox6.MouseLeave, _
                                                         ComboBox7.MouseLeave
        Me.CheckBox0.Focus()
    End Sub


End Class
