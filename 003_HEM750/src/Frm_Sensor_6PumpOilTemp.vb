' Backs a settings form for one temperature input with four alarm blocks, copying values between
' its controls and the shared BigConfig_2500.ConfigList slots 351 to 373. Load fills the combo
' boxes, applies the display language, then calls ReadValue. After that, every change of Visible
' (to shown) or Enabled checks Common.ReadValueFlag to decide the direction: ReadValue pulls from
' the list into the controls, and WriteValue pushes the controls back. Closing the form always
' writes back. The checkbox handlers keep each alarm panel usable only while its alarm is enabled.
Imports NorleNix
Public Class Frm_Sensor_6PumpOilTemp
    ''' <summary>
    ''' Runs on every Enabled change, in either direction, so disabling the form also triggers a
    ''' read or write.
    ''' </summary>
    Private Sub Frm_Sensor_6PlungerPumpTemp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    Private Sub Frm_StartStop_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()

    End Sub
    ''' <summary>
    ''' Acts only when the form becomes visible; hiding it does nothing here.
    ''' </summary>
    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If Common.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combo boxes must be filled before ReadValue, because setting SelectedIndex past the item
    ''' count throws.
    ''' </summary>
    Private Sub Frm_Sensor_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    ''' Each alarm block uses five consecutive slots in the order enable, action, set, return,
    ''' delay; for example 354, 355, 356, 357 and 358 feed CheckBox1, ComboBox4, EditConfig_1,
    ''' EditConfig_2 and EditConfig_3. The fourth block uses 369 to 373.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' A stored index outside the combo's item range raises an exception. The Catch below
            ' then reports it, and every later assignment in this method is skipped.
            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(351).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(352).IndataValue
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(353).IndataValue
            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(355).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(365).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(360).IndataValue
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(370).IndataValue

            ' Only the value 1 checks the box; any other stored value unchecks it. Setting Checked
            ' raises the matching CheckedChanged handler when the value changes, which enables or
            ' disables the alarm's panel.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(354).IndataValue = 1, True, False)
            ' Set and return values go through Cint16 here and through CShort then Cuint16 in
            ' WriteValue. Delay values are copied without conversion. If the slot format changes,
            ' update both methods together.
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(356).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(357).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(358).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(364).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(366).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(367).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(368).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(359).IndataValue = 1, True, False)
            EditConfig_7.CValue = Cint16(BigConfig_2500.ConfigList(361).IndataValue)
            EditConfig_8.CValue = Cint16(BigConfig_2500.ConfigList(362).IndataValue)
            EditConfig_9.CValue = BigConfig_2500.ConfigList(363).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(369).IndataValue = 1, True, False)
            EditConfig_10.CValue = Cint16(BigConfig_2500.ConfigList(371).IndataValue)
            EditConfig_11.CValue = Cint16(BigConfig_2500.ConfigList(372).IndataValue)
            EditConfig_12.CValue = BigConfig_2500.ConfigList(373).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Slot indices here must match ReadValue exactly, or a value read from one slot would be
    ''' written back into another.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' With no selection, SelectedIndex is -1, and CUShort(-1) throws an OverflowException.
            ' The message box then appears, and none of the remaining slots are written.
            BigConfig_2500.ConfigList(351).IndataValue = CUShort(ComboBox1.SelectedIndex)
            BigConfig_2500.ConfigList(352).IndataValue = CUShort(ComboBox2.SelectedIndex)
            BigConfig_2500.ConfigList(353).IndataValue = CUShort(ComboBox3.SelectedIndex)
            BigConfig_2500.ConfigList(355).IndataValue = CUShort(ComboBox4.SelectedIndex)
            BigConfig_2500.ConfigList(365).IndataValue = CUShort(ComboBox5.SelectedIndex)
            BigConfig_2500.ConfigList(360).IndataValue = CUShort(ComboBox6.SelectedIndex)
            BigConfig_2500.ConfigList(370).IndataValue = CUShort(ComboBox7.SelectedIndex)

            ' Stores 1 or 0, which is the only pair ReadValue tells apart.
            BigConfig_2500.ConfigList(354).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(356).IndataValue = Cuint16(CShort(EditConfig_1.CValue))
            BigConfig_2500.ConfigList(357).IndataValue = Cuint16(CShort(EditConfig_2.CValue))
            BigConfig_2500.ConfigList(358).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(364).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(366).IndataValue = Cuint16(CShort(EditConfig_4.CValue))
            BigConfig_2500.ConfigList(367).IndataValue = Cuint16(CShort(EditConfig_5.CValue))
            BigConfig_2500.ConfigList(368).IndataValue = EditConfig_6.CValue

            BigConfig_2500.ConfigList(359).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(361).IndataValue = Cuint16(CShort(EditConfig_7.CValue))
            BigConfig_2500.ConfigList(362).IndataValue = Cuint16(CShort(EditConfig_8.CValue))
            BigConfig_2500.ConfigList(363).IndataValue = EditConfig_9.CValue

            BigConfig_2500.ConfigList(369).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(371).IndataValue = Cuint16(CShort(EditConfig_10.CValue))
            BigConfig_2500.ConfigList(372).IndataValue = Cuint16(CShort(EditConfig_11.CValue))
            BigConfig_2500.ConfigList(373).IndataValue = EditConfig_12.CValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Also handles CheckBox0, but it always reads CheckBox1, so Panel2 follows CheckBox1 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox0.CheckedChanged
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

    ''' <summary>
    ''' Frm_curve receives its inputs through the shared Curve_Caption, Curve_Type and
    ''' Curve_CommBox, so these must be set before ShowDialog. Passing ComboBox1 itself gives the
    ''' dialog the live curve-type control.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Frm As New Frm_curve
        Curve_Caption = Me.Text
        Curve_Type = 0
        Curve_CommBox = ComboBox1
        Frm.Tag = 7
        ' ShowDialog blocks until the dialog is dismissed. Close and Dispose then release it,
        ' because a form shown modally is not disposed when it closes.
        Frm.ShowDialog()
        Frm.Close()
        Frm.Dispose()
    End Sub


    ''' <summary>
    ''' Only the set and return editors are wired here. The delay editors (3, 6, 9, 12) keep their
    ''' plain display.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_2.CValueChange, EditConfig_4.CValueChange, EditConfig_8.CValueChange, EditConfig_10.CValueChange, EditConfig_11.CValueChange, EditConfig_7.CValueChange, EditConfig_5.CValueChange
        Dim Temp As UserControl.EditConfig_ = sender
        ' Shows Celsius with a rounded Fahrenheit value. For example, CValue 25 gives 32 + 25 ×
        ' 1.8 = 77, so the editor shows "25°C(77°F)". A value of -40 gives "-40°C(-40°F)".
        Temp.CView = CStr(Temp.CValue) + "°C(" + Format(32 + Temp.CValue * 1.8, "0") + "°F)"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Matches on the displayed text rather than the index, so it covers the Chinese and
        ' English labels for unused or reserved curve types. Any other choice enables the curve
        ' button.
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Falls back to English for any language other than the two Chinese settings. A new label
    ''' needs an entry in all three branches, or it keeps its designer text in that language.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            Me.GroupBox1.Text = "柱塞泵油温"
            Me.Label1.Text = "曲线类型"
            Me.Label2.Text = "开路动作"
            Me.Label3.Text = "显示单位"
            Me.Label4.Text = "报警动作"
            Me.Label5.Text = "报警动作"
            Me.Label6.Text = "报警动作"
            Me.Label7.Text = "报警动作"
            Me.CheckBox1.Text = "过高报警1"
            Me.EditConfig_1.CName = "设置值"
            Me.EditConfig_2.CName = "返回值"
            Me.EditConfig_3.CName = "延时值"
            Me.CheckBox2.Text = "过高报警2"
            Me.EditConfig_4.CName = "设置值"
            Me.EditConfig_5.CName = "返回值"
            Me.EditConfig_6.CName = "延时值"
            Me.CheckBox3.Text = "过低报警1"
            Me.EditConfig_7.CName = "设置值"
            Me.EditConfig_8.CName = "返回值"
            Me.EditConfig_9.CName = "延时值"
            Me.CheckBox4.Text = "过低报警2"
            Me.EditConfig_10.CName = "设置值"
            Me.EditConfig_11.CName = "返回值"
            Me.EditConfig_12.CName = "延时值"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.GroupBox1.Text = "柱塞泵油溫"
            Me.Label1.Text = "曲綫類型"
            Me.Label2.Text = "開路動作"
            Me.Label3.Text = "顯示單位"
            Me.Label4.Text = "报警动作"
            Me.Label5.Text = "报警动作"
            Me.Label6.Text = "报警动作"
            Me.Label7.Text = "报警动作"
            Me.CheckBox1.Text = "过高報警1"
            Me.EditConfig_1.CName = "設置值"
            Me.EditConfig_2.CName = "返回值"
            Me.EditConfig_3.CName = "延時值"
            Me.CheckBox2.Text = "过高報警2"
            Me.EditConfig_4.CName = "設置值"
            Me.EditConfig_5.CName = "返回值"
            Me.EditConfig_6.CName = "延時值"
            Me.CheckBox3.Text = "过低報警1"
            Me.EditConfig_7.CName = "設置值"
            Me.EditConfig_8.CName = "返回值"
            Me.EditConfig_9.CName = "延時值"
            Me.CheckBox4.Text = "过低報警2"
            Me.EditConfig_10.CName = "設置值"
            Me.EditConfig_11.CName = "返回值"
            Me.EditConfig_12.CName = "延時值"
        Else
            Me.GroupBox1.Text = "Pump Temperature"
            Me.Label1.Text = "Curve Type"
            Me.Label2.Text = "Open Action"
            Me.Label3.Text = "Display Unit"
            Me.Label4.Text = "Action"
            Me.Label5.Text = "Action"
            Me.Label6.Text = "Action"
            Me.Label7.Text = "Action"
            Me.CheckBox1.Text = "Over Alarm 1"
            Me.EditConfig_1.CName = "SetValue"
            Me.EditConfig_2.CName = "Return"
            Me.EditConfig_3.CName = "Delay"
            Me.CheckBox2.Text = "Over Alarm 2"
            Me.EditConfig_4.CName = "SetValue"
            Me.EditConfig_5.CName = "Return"
            Me.EditConfig_6.CName = "Delay"
            Me.CheckBox3.Text = "Under Alarm 1"
            Me.EditConfig_7.CName = "SetValue"
            Me.EditConfig_8.CName = "Return"
            Me.EditConfig_9.CName = "Delay"
            Me.CheckBox4.Text = "Under Alarm 2"
            Me.EditConfig_10.CName = "SetValue"
            Me.EditConfig_11.CName = "Return"
            Me.EditConfig_12.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Takes focus off whichever combo box the pointer has just left, so further keyboard input
    ''' stops going to that list.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, ComboBox3.MouseLeave, ComboBox4.MouseLeave, ComboBox5.MouseLeave, ComboBox6.MouseLeave, ComboBox7.MouseLeave
        CheckBox0.Focus()
    End Sub
End Class
