' Keeps one form's controls in step with entries 301 to 323 of
' Define_750.BigConfig_2500.ConfigList. These are seven combo-box choices and four alarm groups,
' each group made of an on/off flag, two temperature values and a delay. Load first fills the
' combo lists and labels and then calls ReadValue to pull the stored values into the controls.
' EnabledChanged and becoming visible either reload from the list or push the controls back, as
' Common.ReadValueFlag decides. Closing always pushes back through WriteValue. Each alarm check
' box enables its own panel, and Button1 hands ComboBox1 and the form caption to a curve dialog
' through shared Define_750 fields.
Imports NorleNix.SharedFun
Imports NorleNix.Language
Imports NorleNix.FileOpration
Imports NorleNix
Public Class Frm_Sensor_5GearBoxOilTemp
    ''' <summary>
    ''' Runs whenever Enabled flips in either direction, since Enabled itself is never tested. The
    ''' shared flag picks the direction: when it is set, the controls are refreshed from the list
    ''' and nothing is written back.
    ''' </summary>
    Private Sub Frm_Sensor_5GearBoxTemp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If (Common.ReadValueFlag) Then ReadValue() : Exit Sub


        WriteValue()


    End Sub
    ''' <summary>
    ''' Closing writes the current control state into the list, so edits are kept even when the form
    ''' is never disabled or hidden.
    ''' </summary>
    Private Sub Frm_StartStop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' Hiding the form does nothing. Only showing it reads or writes, with the same flag rule as
    ''' EnabledChanged.
    ''' </summary>
    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If (Me.Visible) = False Then Exit Sub

        If (Common.ReadValueFlag) Then ReadValue() : Exit Sub
        WriteValue()
    End Sub

    ''' <summary>
    ''' The item lists are filled before ReadValue, because setting SelectedIndex on an empty combo
    ''' box throws. Linguister also runs first, so the captions are set before values arrive.
    ''' </summary>
    Private Sub Frm_Sensor_Temp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Common_750.AddComboItem(ComboBox1, ParaSet_750.TemperatureCureTypeRes_C, ParaSet_750.TemperatureCureTypeRes_TW, ParaSet_750.TemperatureCureTypeRes_E)

        Common_750.AddComboItem(ComboBox2, ParaSet_750.SensorAction_C, ParaSet_750.SensorAction_TW, ParaSet_750.SensorAction_E)
        Common_750.AddComboItem(ComboBox3, ParaSet_750.TempUnit_C, ParaSet_750.TempUnit_C, ParaSet_750.TempUnit_C)

        Common_750.AddComboItem(ComboBox4, ParaSet_750.SensorAction_C, ParaSet_750.SensorAction_TW, ParaSet_750.SensorAction_E)
        Common_750.AddComboItem(ComboBox5, ParaSet_750.SensorAction_C, ParaSet_750.SensorAction_TW, ParaSet_750.SensorAction_E)
        Common_750.AddComboItem(ComboBox6, ParaSet_750.SensorAction_C, ParaSet_750.SensorAction_TW, ParaSet_750.SensorAction_E)
        Common_750.AddComboItem(ComboBox7, ParaSet_750.SensorAction_C, ParaSet_750.SensorAction_TW, ParaSet_750.SensorAction_E)
        Linguister()
        ReadValue()

    End Sub


    ''' <summary>
    ''' Assigning Checked raises the CheckedChanged handlers below, so the alarm panels end up
    ''' enabled to match the stored flags. Assigning ComboBox1.SelectedIndex likewise updates
    ''' Button1.
    ''' </summary>
    Private Sub ReadValue()

        ' One Try covers every assignment. A stored index outside a combo's item range throws at
        ' that line, shows the message box and leaves all later controls unchanged.
        Try

            ' The combo-to-entry mapping is not in sequence (301, 302, 303, 305, 315, 310, 320).
            ' WriteValue must use the same pairs or values will move between fields.
            ComboBox1.SelectedIndex = Define_750.BigConfig_2500.ConfigList(301).IndataValue


            ComboBox2.SelectedIndex = Define_750.BigConfig_2500.ConfigList(302).IndataValue

            ComboBox3.SelectedIndex = Define_750.BigConfig_2500.ConfigList(303).IndataValue

            ComboBox4.SelectedIndex = Define_750.BigConfig_2500.ConfigList(305).IndataValue

            ComboBox5.SelectedIndex = Define_750.BigConfig_2500.ConfigList(315).IndataValue

            ComboBox6.SelectedIndex = Define_750.BigConfig_2500.ConfigList(310).IndataValue


            ComboBox7.SelectedIndex = Define_750.BigConfig_2500.ConfigList(320).IndataValue



            ' Only a stored value of exactly 1 checks the box. Any other value, such as 2,
            ' unchecks it, and the next WriteValue stores 0.
            CheckBox1.Checked = IIf(Define_750.BigConfig_2500.ConfigList(304).IndataValue = 1, True, False)
            ' Each alarm group uses a flag entry followed by set value, return value and delay
            ' entries. CheckBox1 uses 304 and 306-308, CheckBox2 uses 314 and 316-318, CheckBox3
            ' uses 309 and 311-313, and CheckBox4 uses 319 and 321-323. The two temperature values
            ' go through Cint16 here and Cuint16 in WriteValue, while the delay is copied
            ' unconverted both ways.
            EditConfig_1.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(306).IndataValue)

            EditConfig_2.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(307).IndataValue)
            EditConfig_3.CValue = Define_750.BigConfig_2500.ConfigList(308).IndataValue

            CheckBox2.Checked = IIf(Define_750.BigConfig_2500.ConfigList(314).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(316).IndataValue)

            EditConfig_5.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(317).IndataValue)
            EditConfig_6.CValue = Define_750.BigConfig_2500.ConfigList(318).IndataValue

            CheckBox3.Checked = IIf(Define_750.BigConfig_2500.ConfigList(309).IndataValue = 1, True, False)
            EditConfig_7.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(311).IndataValue)

            EditConfig_8.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(312).IndataValue)
            EditConfig_9.CValue = Define_750.BigConfig_2500.ConfigList(313).IndataValue

            CheckBox4.Checked = IIf(Define_750.BigConfig_2500.ConfigList(319).IndataValue = 1, True, False)
            EditConfig_10.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(321).IndataValue)

            EditConfig_11.CValue = Cint16(Define_750.BigConfig_2500.ConfigList(322).IndataValue)
            EditConfig_12.CValue = Define_750.BigConfig_2500.ConfigList(323).IndataValue


        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors ReadValue entry for entry. An exception stops the remaining writes, so entries after
    ''' the failing line keep their old values.
    ''' </summary>
    Private Sub WriteValue()
        Try

            ' A combo box with no selection has SelectedIndex -1, and that -1 is stored as is.
            Define_750.BigConfig_2500.ConfigList(301).IndataValue = ComboBox1.SelectedIndex


            Define_750.BigConfig_2500.ConfigList(302).IndataValue = ComboBox2.SelectedIndex

            Define_750.BigConfig_2500.ConfigList(303).IndataValue = ComboBox3.SelectedIndex

            Define_750.BigConfig_2500.ConfigList(305).IndataValue = ComboBox4.SelectedIndex

            Define_750.BigConfig_2500.ConfigList(315).IndataValue = ComboBox5.SelectedIndex

            Define_750.BigConfig_2500.ConfigList(310).IndataValue = ComboBox6.SelectedIndex


            Define_750.BigConfig_2500.ConfigList(320).IndataValue = ComboBox7.SelectedIndex

            ' Stores 1 for checked and 0 for unchecked, which ReadValue turns back into the same
            ' state.
            Define_750.BigConfig_2500.ConfigList(304).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            Define_750.BigConfig_2500.ConfigList(306).IndataValue = Cuint16(EditConfig_1.CValue)

            Define_750.BigConfig_2500.ConfigList(307).IndataValue = Cuint16(EditConfig_2.CValue)
            Define_750.BigConfig_2500.ConfigList(308).IndataValue = EditConfig_3.CValue

            Define_750.BigConfig_2500.ConfigList(314).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            Define_750.BigConfig_2500.ConfigList(316).IndataValue = Cuint16(EditConfig_4.CValue)

            Define_750.BigConfig_2500.ConfigList(317).IndataValue = Cuint16(EditConfig_5.CValue)
            Define_750.BigConfig_2500.ConfigList(318).IndataValue = EditConfig_6.CValue

            Define_750.BigConfig_2500.ConfigList(309).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            Define_750.BigConfig_2500.ConfigList(311).IndataValue = Cuint16(EditConfig_7.CValue)

            Define_750.BigConfig_2500.ConfigList(312).IndataValue = Cuint16(EditConfig_8.CValue)
            Define_750.BigConfig_2500.ConfigList(313).IndataValue = EditConfig_9.CValue

            Define_750.BigConfig_2500.ConfigList(319).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            Define_750.BigConfig_2500.ConfigList(321).IndataValue = Cuint16(EditConfig_10.CValue)

            Define_750.BigConfig_2500.ConfigList(322).IndataValue = Cuint16(EditConfig_11.CValue)
            Define_750.BigConfig_2500.ConfigList(323).IndataValue = EditConfig_12.CValue


        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' A disabled panel greys out its alarm fields. Their values are still written by WriteValue.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' CheckBox0 is also wired here, but the panel always follows CheckBox3 whichever box raised
    ''' the event.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox0.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' The caption, curve type and ComboBox1 are put in shared Define_750 fields before the dialog
    ''' opens, because Frm_curve receives them only that way plus its Tag of 6.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Frm_curve As New Frm_curve
        Define_750.Curve_Caption = Me.Text
        Define_750.Curve_Type = 0

        Define_750.Curve_CommBox = Me.ComboBox1

        Frm_curve.Tag = 6

        ' ShowDialog blocks until the curve dialog closes. The form is then closed and disposed
        ' explicitly, since a form shown modally is not disposed when it closes.
        Frm_curve.ShowDialog()
        Frm_curve.Close()
        Frm_curve.Dispose()
    End Sub

    ''' <summary>
    ''' Wired only to the eight set-value and return-value editors. The delay editors 3, 6, 9 and 12
    ''' keep whatever view text they have.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_4.CValueChange, EditConfig_5.CValueChange, EditConfig_2.CValueChange, EditConfig_10.CValueChange, EditConfig_11.CValueChange, EditConfig_7.CValueChange, EditConfig_8.CValueChange
        With CType(sender, UserControl.EditConfig_)
            ' Converts the shown Celsius value to Fahrenheit as 32 + C × 1.8, rounded by the "0"
            ' format. For example, 100 gives 212°F and 37 gives 98.6, shown as 99°F.
            .CView = .CValue & "°C(" & Format(32 + .CValue * 1.8, "0") & "°F)"
        End With
    End Sub

    ''' <summary>
    ''' Button1 is disabled when the chosen curve text contains any of four marker words, two
    ''' Chinese and two English. Any other choice enables it. Or evaluates all four tests, which has
    ''' no effect on the result here.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks Simplified Chinese, Traditional Chinese or English captions. Any language value other
    ''' than C or TW falls through to English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.C Then

            GroupBox1.Text = "变速箱油温"
            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"
            Label4.Text = "报警动作"
            Label5.Text = "报警动作"
            Label6.Text = "报警动作"
            Label7.Text = "报警动作"
            CheckBox1.Text = "过高报警1"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"
            CheckBox2.Text = "过高报警2"
            EditConfig_4.CName = "设置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"
            CheckBox3.Text = "过低报警1"
            EditConfig_7.CName = "设置值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延时值"
            CheckBox4.Text = "过低报警2"
            EditConfig_10.CName = "设置值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"
        ElseIf Common.Language = Common._Language.TW Then

            GroupBox1.Text = "變速箱油溫"
            Label1.Text = "曲綫類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"
            Label4.Text = "報警動作"
            Label5.Text = "報警動作"
            Label6.Text = "報警動作"
            Label7.Text = "報警動作"
            CheckBox1.Text = "过高報警1"
            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"
            CheckBox2.Text = "过高報警2"
            EditConfig_4.CName = "設置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延時值"
            CheckBox3.Text = "过低報警1"
            EditConfig_7.CName = "設置值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延時值"
            CheckBox4.Text = "过低報警2"
            EditConfig_10.CName = "設置值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延時值"
        Else

            GroupBox1.Text = "Gearbox Temperature"
            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"
            Label4.Text = "Action"
            Label5.Text = "Action"
            Label6.Text = "Action"
            Label7.Text = "Action"
            CheckBox1.Text = "Over Alarm 1"
            EditConfig_1.CName = "SetValue"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"
            CheckBox2.Text = "Over Alarm 2"
            EditConfig_4.CName = "SetValue"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"
            CheckBox3.Text = "Under Alarm 1"
            EditConfig_7.CName = "SetValue"
            EditConfig_8.CName = "Return"
            EditConfig_9.CName = "Delay"
            CheckBox4.Text = "Under Alarm 2"
            EditConfig_10.CName = "SetValue"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Delay"

        End If


    End Sub

    ''' <summary>
    ''' Moving focus to CheckBox0 as the pointer leaves any of the seven combo boxes takes focus
    ''' away from the combo box. Keyboard input then no longer reaches it.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, ComboBox3.MouseLeave, ComboBox4.MouseLeave, _
     ComboBox5.MouseLeave, ComboBox6.MouseLeave, ComboBox7.MouseLeave
        CheckBox0.Focus()
    End Sub
End Class
