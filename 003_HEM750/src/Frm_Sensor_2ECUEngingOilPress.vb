' Edits the engine oil pressure sensor settings stored in BigConfig_2500.ConfigList entries 613,
' 51–53, 59–63 and 69–73. Load fills the drop-down lists, sets captions for the current language,
' then calls ReadValue to copy entry values into the controls. WriteValue copies the controls back
' into the same entries. It runs when the form closes, and also when the form is enabled or shown
' while ReadValueFlag is False; while that flag is True, those events reload the controls instead.
' Changing the correlation option rebuilds the curve list, and changing the unit reformats the
' four threshold editors without losing their values.
Imports System.Windows.Forms
Imports NorleNix.Common
Imports NorleNix.SharedFun
Public Class Frm_Sensor_2ECUEngingOilPress
    ''' <summary>
    ''' Current sensor correlation option, taken from entry 613 on load and from ComboBox7
    ''' afterwards: 0, 1 or 2 selects the RIU pressure curve list, 3 selects the Res list, and any
    ''' other value selects the SensorCureTypeI list.
    ''' </summary>
    Dim 关联选项 As UShort
    ''' <summary>
    ''' ReadValueFlag is shared state from outside this class; it decides whether enabling the form
    ''' pulls values from ConfigList or pushes the control values into it.
    ''' </summary>
    Private Sub Frm_Sensor_2ECUOilPress_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Saves on close, so edits reach ConfigList even if the form is never disabled or re-shown.
    ''' </summary>
    Private Sub Frm_StartStop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
    Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_StartStop_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.VisibleChanged
        ' Only becoming visible triggers a read or write; hiding the form does neither.
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_Sensor_Temp_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        '关联传感器控件
        关联选项 = BigConfig_2500.ConfigList(613).IndataValue
        ' The curve list must be filled before ReadValue runs, because assigning a SelectedIndex
        ' past the item count throws and aborts the rest of ReadValue.
        If 关联选项 = 0 Or 关联选项 = 1 Or 关联选项 = 2 Then
            AddComboItem(ComboBox1, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
        ElseIf 关联选项 = 3 Then
            AddComboItem(ComboBox1, PressureCureTypeRes_C, PressureCureTypeRes_TW, PressureCureTypeRes_E)
        Else
            AddComboItem(ComboBox1, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
        End If
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, PressureUnit_C, PressureUnit_TW, PressureUnit_E)

        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox7, CorrelateSensorSet_C, CorrelateSensorSet_TW, CorrelateSensorSet_E)

        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' ComboBox7 is set first because its SelectedIndexChanged handler refills ComboBox1;
            ' setting ComboBox1 afterwards keeps the stored curve index from being applied to the
            ' wrong list.
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(613).IndataValue '传感器关联

            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(51).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(52).IndataValue
            ' Setting the unit here fires ComboBox3_SelectedIndexChanged, which reformats the
            ' threshold editors before their values are loaded below.
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(53).IndataValue

            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(60).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(70).IndataValue

            ' Entries 59 and 69 act as 0/1 flags; any value other than 1 reads as unchecked. The
            ' check boxes' handlers then enable or disable their panels.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(59).IndataValue = 1, True, False)
            ' The threshold entries 61, 62, 71 and 72 pass through Cint16 here and Cuint16 in
            ' WriteValue, while the delay entries 63 and 73 are copied unchanged. Keep these pairs
            ' matched when adding entries.
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(61).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(62).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(63).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(69).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(71).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(72).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(73).IndataValue

        Catch ex As Exception
            ' On the first failure the remaining assignments are skipped, so later controls keep
            ' whatever they showed before.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' A combo box with nothing selected has a SelectedIndex of -1, and that value is
            ' written as is.
            BigConfig_2500.ConfigList(613).IndataValue = ComboBox7.SelectedIndex '关联传感器 
            BigConfig_2500.ConfigList(51).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(52).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(53).IndataValue = ComboBox3.SelectedIndex

            BigConfig_2500.ConfigList(60).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2500.ConfigList(70).IndataValue = ComboBox5.SelectedIndex

            BigConfig_2500.ConfigList(59).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(61).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2500.ConfigList(62).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2500.ConfigList(63).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(69).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(71).IndataValue = Cuint16(EditConfig_4.CValue)
            BigConfig_2500.ConfigList(72).IndataValue = Cuint16(EditConfig_5.CValue)
            BigConfig_2500.ConfigList(73).IndataValue = EditConfig_6.CValue

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' CheckBox0 also raises this handler, but only CheckBox1's state drives Panel2.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CheckBox1.CheckedChanged, CheckBox0.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '显示曲线
        Dim fm As Frm_curve
        ' The curve type follows the unit text: "bar" gives 7, "psi" gives 8, and anything else,
        ' including "MPa", gives 4.
        Select Case (ComboBox3.Text)
            Case "bar"
                Curve_Type = 7
            Case "psi"
                Curve_Type = 8
            Case Else
                Curve_Type = 4
        End Select
        ' Curve_Type, Curve_Caption and Curve_CommBox are shared values, all assigned before the
        ' dialog opens; Curve_CommBox passes the curve combo box itself, not its index.
        fm = New Frm_curve
        Curve_Caption = Me.Text
        Curve_CommBox = ComboBox1
        fm.Tag = 1
        fm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called
        ' explicitly.
        fm.Close()
        fm.Dispose()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ComboBox1.SelectedIndexChanged
        ' The curve button is disabled when the selected curve text contains the "reserved" or
        ' "not used" wording in any of the supported languages.
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or _
        ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Sets captions for simplified Chinese or traditional Chinese; any other Language value falls
    ''' through to English.
    ''' </summary>
    Private Sub Linguister()
        If Language = [_Language].Chinese Then '简体中文
            GroupBox1.Text = "发动机油压"
            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"
            Label4.Text = "报警动作"
            Label5.Text = "报警动作"

            Label7.Text = "传感器关联"
            CheckBox1.Text = "过低报警1"
            EditConfig_1.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"

            CheckBox2.Text = "过低报警2"
            EditConfig_4.CName = "设置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"
        ElseIf Language = [_Language].ChineseT Then '繁体中文
            GroupBox1.Text = "發動機油壓"
            Label1.Text = "曲線類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"
            Label4.Text = "報警動作"
            Label5.Text = "報警動作"


            Label7.Text = "感測器關聯"
            CheckBox1.Text = "過低報警1"
            EditConfig_1.CName = "設置值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"

            CheckBox2.Text = "過低報警2"
            EditConfig_4.CName = "設置值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延時值"
        Else                               '英语
            GroupBox1.Text = "Engine Pressure"
            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"
            Label4.Text = "Action"
            Label5.Text = "Action"

            ' vbLf splits the English caption over two lines.
            Label7.Text = "Sensor" & vbLf & "Correlate"
            CheckBox1.Text = "Under Alarm 1"
            EditConfig_1.CName = "SetValue"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"

            CheckBox2.Text = "Under Alarm 2"
            EditConfig_4.CName = "SetValue"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"
        End If
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles ComboBox7.SelectedIndexChanged
        ' The sender is always ComboBox7, because this handler is wired only to that control.
        Dim CommBox As ComboBox
        CommBox = DirectCast(sender, ComboBox)
        '保存曲线类型
        Dim Index As Integer
        ' The curve position is saved before the list is refilled and restored afterwards, so the
        ' choice is kept by position: for example, index 2 in the RIU list becomes index 2 in the
        ' Res list when the option changes from 0 to 3.
        Index = ComboBox1.SelectedIndex '保存曲线选择
        '关联选择
        关联选项 = CommBox.SelectedIndex
        If 关联选项 = 0 Or 关联选项 = 1 Or 关联选项 = 2 Then
            AddComboItem(ComboBox1, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
        ElseIf 关联选项 = 3 Then
            AddComboItem(ComboBox1, PressureCureTypeRes_C, PressureCureTypeRes_TW, PressureCureTypeRes_E)
        Else
            AddComboItem(ComboBox1, SensorCureTypeI_C, SensorCureTypeI_TW, SensorCureTypeI_E)
        End If
        ComboBox1.SelectedIndex = Index
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ComboBox3.SelectedIndexChanged
        ' Each threshold value is parked in Tag before the format properties change, then assigned
        ' back at the end so it is shown under the new format. The delay editors 3 and 6 are left
        ' alone.
        EditConfig_1.Tag = EditConfig_1.CValue
        EditConfig_2.Tag = EditConfig_2.CValue
        EditConfig_4.Tag = EditConfig_4.CValue
        EditConfig_5.Tag = EditConfig_5.CValue

        Select Case (ComboBox3.Text)
            ' Switching from MPa to bar changes the threshold editors as follows: decimal places
            ' go from 2 to 1, the step from 0.01 to 0.1, CNTScale from 100 to 10, and the range
            ' text becomes "(0-20.0)bar". Unit text that matches none of these cases leaves the
            ' format unchanged but still restores the values.
            Case "MPa"
                EditConfig_1.CNumPoint = 2 '精度
                EditConfig_2.CNumPoint = 2 '精度
                EditConfig_4.CNumPoint = 2 '精度
                EditConfig_5.CNumPoint = 2 '精度

                EditConfig_1.CNumIncrement = 0.01 '步进
                EditConfig_2.CNumIncrement = 0.01 '步进
                EditConfig_4.CNumIncrement = 0.01 '步进
                EditConfig_5.CNumIncrement = 0.01 '步进

                EditConfig_1.CNTScale = 100
                EditConfig_2.CNTScale = 100
                EditConfig_4.CNTScale = 100
                EditConfig_5.CNTScale = 100

                EditConfig_1.CUnit = "MPa"
                EditConfig_2.CUnit = "MPa"
                EditConfig_4.CUnit = "MPa"
                EditConfig_5.CUnit = "MPa"

                EditConfig_1.CRange = "(0-2.00)MPa"
                EditConfig_2.CRange = "(0-2.00)MPa"
                EditConfig_4.CRange = "(0-2.00)MPa"
                EditConfig_5.CRange = "(0-2.00)MPa"
            Case "bar"
                EditConfig_1.CNumPoint = 1 '精度
                EditConfig_2.CNumPoint = 1 '精度
                EditConfig_4.CNumPoint = 1 '精度
                EditConfig_5.CNumPoint = 1 '精度

                EditConfig_1.CNumIncrement = 0.1 '步进
                EditConfig_2.CNumIncrement = 0.1 '步进
                EditConfig_4.CNumIncrement = 0.1 '步进
                EditConfig_5.CNumIncrement = 0.1 '步进
                EditConfig_1.CNTScale = 10
                EditConfig_2.CNTScale = 10
                EditConfig_4.CNTScale = 10
                EditConfig_5.CNTScale = 10
                EditConfig_1.CUnit = "bar"
                EditConfig_2.CUnit = "bar"
                EditConfig_4.CUnit = "bar"
                EditConfig_5.CUnit = "bar"
                EditConfig_1.CRange = "(0-20.0)bar"
                EditConfig_2.CRange = "(0-20.0)bar"
                EditConfig_4.CRange = "(0-20.0)bar"
                EditConfig_5.CRange = "(0-20.0)bar"
            Case "psi"
                EditConfig_1.CNumPoint = 0 '精度
                EditConfig_2.CNumPoint = 0 '精度
                EditConfig_4.CNumPoint = 0 '精度
                EditConfig_5.CNumPoint = 0 '精度
                EditConfig_1.CNumIncrement = 1 '步进
                EditConfig_2.CNumIncrement = 1 '步进
                EditConfig_4.CNumIncrement = 1 '步进
                EditConfig_5.CNumIncrement = 1 '步进
                EditConfig_1.CNTScale = 1
                EditConfig_2.CNTScale = 1
                EditConfig_4.CNTScale = 1
                EditConfig_5.CNTScale = 1
                EditConfig_1.CUnit = "psi"
                EditConfig_2.CUnit = "psi"
                EditConfig_4.CUnit = "psi"
                EditConfig_5.CUnit = "psi"
                EditConfig_1.CRange = "(0-200)psi"
                EditConfig_2.CRange = "(0-200)psi"
                EditConfig_4.CRange = "(0-200)psi"
                EditConfig_5.CRange = "(0-200)psi"
        End Select
        EditConfig_1.CValue = EditConfig_1.Tag
        EditConfig_2.CValue = EditConfig_2.Tag
        EditConfig_4.CValue = EditConfig_4.Tag
        EditConfig_5.CValue = EditConfig_5.Tag
    End Sub

    ''' <summary>
    ''' As soon as the pointer leaves any of the listed combo boxes, focus moves to CheckBox0.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, _
         ComboBox3.MouseLeave, ComboBox4.MouseLeave, ComboBox5.MouseLeave, ComboBox7.MouseLeave
        CheckBox0.Focus()
    End Sub
End Class
