Imports NorleNix.Common

''' <summary>
''' Battery 1 in Define_750.BigConfig_2100: rated voltage (26), the over and under alarms 1 and 2
''' (27 to 46) and the charge-fail warning (47 to 51). Opened by the EngineBatteryVoltage node.
''' The code states no units. Voltages are shown in 0.1 V, as the calibration page shows the
''' battery; alarm set and return values as 0.1 % of the rated voltage, which fits their defaults
''' (1200 and 850 against 240). Frm_Engine_Volt1 shows battery 2 through this page.
''' </summary>
Public Class Frm_Engine_Volt

    ''' <summary>Slot of the battery's rated voltage in BigConfig_2100; its alarms follow.</summary>
    Protected Overridable ReadOnly Property First() As Integer
        Get
            ' A derived page overrides this to reuse every mapping below on another block. All
            ' slot indices in ReadValue and WriteValue are offsets from this value.
            Return 26
        End Get
    End Property

    ''' <summary>The battery's number in the captions. Only battery 1 has the charge-fail warning.</summary>
    Protected Overridable ReadOnly Property Battery() As Integer
        Get
            ' Any value other than 1 makes ReadValue and WriteValue stop after the fourth alarm.
            ' CheckBox5, ComboBox5 and EditConfig_14 to 16 are then neither read nor stored. The
            ' number is also appended to the group caption.
            Return 1
        End Get
    End Property

    ''' <summary>
    ''' ReadValueFlag is held outside this class and decides whether an Enabled change reloads the
    ''' controls (True) or stores them into BigConfig_2100 (False).
    ''' </summary>
    Private Sub Frm_Engine_Volt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Acts only on becoming visible, with the same flag choosing the direction.
    ''' </summary>
    Private Sub Frm_Engine_Volt_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always writes, so the block starting at First is committed even when the flag would
    ''' reload.
    ''' </summary>
    Private Sub Frm_Engine_Volt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The action lists are filled before ReadValue, which selects their stored indices.
    ''' </summary>
    Private Sub Frm_Engine_Volt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All five combo boxes are filled from the same three SensorAction lists by AddComboItem.
        ' This includes ComboBox5, which a page with Battery other than 1 never reads or writes.
        AddComboItem(ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)

        ' Captions go on first; Linguister reads Battery for the group title.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Alarm k (CheckBox k, ComboBox k) uses five slots from its base: enable, action, set, return,
    ''' delay. ReadValue and WriteValue keep the same mapping.
    ''' </summary>
    Private Sub ReadValue()
        ' Alarm k's base is First + 1 + 5 × (k − 1). With First = 26 the charge-fail warning (k =
        ' 5) starts at 26 + 21 = 47. An exception stops the copy at the failing slot and names
        ' this method in a critical message box, and controls after that slot keep their earlier
        ' contents.
        Try
            ' EditConfig_1 is the only control not tied to an alarm; it holds the slot at First
            ' itself.
            EditConfig_1.CValue = BigConfig_2100.ConfigList(First).IndataValue

            CheckBox1.Checked = IIf(BigConfig_2100.ConfigList(First + 1).IndataValue = 1, True, False)
            ComboBox1.SelectedIndex = BigConfig_2100.ConfigList(First + 2).IndataValue
            ' Alarm k's set, return and delay go to EditConfig_(3k − 1) to EditConfig_(3k + 1).
            ' For example, the charge-fail warning (k = 5) uses EditConfig_14 to 16.
            EditConfig_2.CValue = BigConfig_2100.ConfigList(First + 3).IndataValue
            EditConfig_3.CValue = BigConfig_2100.ConfigList(First + 4).IndataValue
            EditConfig_4.CValue = BigConfig_2100.ConfigList(First + 5).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2100.ConfigList(First + 6).IndataValue = 1, True, False)
            ComboBox2.SelectedIndex = BigConfig_2100.ConfigList(First + 7).IndataValue
            EditConfig_5.CValue = BigConfig_2100.ConfigList(First + 8).IndataValue
            EditConfig_6.CValue = BigConfig_2100.ConfigList(First + 9).IndataValue
            EditConfig_7.CValue = BigConfig_2100.ConfigList(First + 10).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2100.ConfigList(First + 11).IndataValue = 1, True, False)
            ComboBox3.SelectedIndex = BigConfig_2100.ConfigList(First + 12).IndataValue
            EditConfig_8.CValue = BigConfig_2100.ConfigList(First + 13).IndataValue
            EditConfig_9.CValue = BigConfig_2100.ConfigList(First + 14).IndataValue
            EditConfig_10.CValue = BigConfig_2100.ConfigList(First + 15).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2100.ConfigList(First + 16).IndataValue = 1, True, False)
            ComboBox4.SelectedIndex = BigConfig_2100.ConfigList(First + 17).IndataValue
            EditConfig_11.CValue = BigConfig_2100.ConfigList(First + 18).IndataValue
            EditConfig_12.CValue = BigConfig_2100.ConfigList(First + 19).IndataValue
            EditConfig_13.CValue = BigConfig_2100.ConfigList(First + 20).IndataValue

            ' This Return sits inside the Try, so leaving early shows no message. For any Battery
            ' other than 1, the charge-fail controls keep whatever they held before this call.
            If Battery <> 1 Then Return
            ' The charge-fail block uses the same five-slot layout as the alarms, starting at
            ' First + 21.
            CheckBox5.Checked = IIf(BigConfig_2100.ConfigList(First + 21).IndataValue = 1, True, False)
            ComboBox5.SelectedIndex = BigConfig_2100.ConfigList(First + 22).IndataValue
            EditConfig_14.CValue = BigConfig_2100.ConfigList(First + 23).IndataValue
            EditConfig_15.CValue = BigConfig_2100.ConfigList(First + 24).IndataValue
            EditConfig_16.CValue = BigConfig_2100.ConfigList(First + 25).IndataValue
        Catch err As Exception
            ' For a form whose Name is Frm_Engine_Volt, the second line of the message reads
            ' Error:Frm_Engine_Volt.ReadValue.
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ReadValue with the same offsets. Check boxes store 1 or 0, and combo boxes store
    ''' their SelectedIndex, which is -1 when nothing is selected. Any stored value other than 1
    ''' shows as unchecked and is written back as 0.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2100.ConfigList(First).IndataValue = EditConfig_1.CValue

            BigConfig_2100.ConfigList(First + 1).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            ' Stored action codes are the combo positions, so reordering the SensorAction lists
            ' would change what every stored code means.
            BigConfig_2100.ConfigList(First + 2).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2100.ConfigList(First + 3).IndataValue = EditConfig_2.CValue
            BigConfig_2100.ConfigList(First + 4).IndataValue = EditConfig_3.CValue
            BigConfig_2100.ConfigList(First + 5).IndataValue = EditConfig_4.CValue

            BigConfig_2100.ConfigList(First + 6).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2100.ConfigList(First + 7).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2100.ConfigList(First + 8).IndataValue = EditConfig_5.CValue
            BigConfig_2100.ConfigList(First + 9).IndataValue = EditConfig_6.CValue
            BigConfig_2100.ConfigList(First + 10).IndataValue = EditConfig_7.CValue

            BigConfig_2100.ConfigList(First + 11).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2100.ConfigList(First + 12).IndataValue = ComboBox3.SelectedIndex
            BigConfig_2100.ConfigList(First + 13).IndataValue = EditConfig_8.CValue
            BigConfig_2100.ConfigList(First + 14).IndataValue = EditConfig_9.CValue
            BigConfig_2100.ConfigList(First + 15).IndataValue = EditConfig_10.CValue

            BigConfig_2100.ConfigList(First + 16).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2100.ConfigList(First + 17).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2100.ConfigList(First + 18).IndataValue = EditConfig_11.CValue
            BigConfig_2100.ConfigList(First + 19).IndataValue = EditConfig_12.CValue
            BigConfig_2100.ConfigList(First + 20).IndataValue = EditConfig_13.CValue

            ' Pages with Battery other than 1 stop here, so slots First + 21 to First + 25 of
            ' their block are never written by this page.
            If Battery <> 1 Then Return
            BigConfig_2100.ConfigList(First + 21).IndataValue = IIf(CheckBox5.Checked, 1, 0)
            BigConfig_2100.ConfigList(First + 22).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2100.ConfigList(First + 23).IndataValue = EditConfig_14.CValue
            BigConfig_2100.ConfigList(First + 24).IndataValue = EditConfig_15.CValue
            BigConfig_2100.ConfigList(First + 25).IndataValue = EditConfig_16.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each alarm's panel is enabled only while its box is ticked; its values are kept either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' When ReadValue sets Checked, this event is raised only if the state changes. Panel k + 1
        ' follows alarm k, and Panel6 follows the charge-fail box.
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

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ' CheckBox5 and Panel6 still respond on pages with Battery other than 1, though their
        ' values are neither read nor stored there.
        Panel6.Enabled = CheckBox5.Checked
    End Sub

    ''' <summary>
    ''' Captions only. The group title is the localized word plus Battery, so Battery = 1 in English
    ''' gives "Battery Voltage 1". Languages other than Chinese and TradChinese get English, and the
    ''' charge-fail captions are set for every battery.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机电池" & Battery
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

            CheckBox5.Text = "充电失败警告"
            Label5.Text = "报警动作"
            EditConfig_14.CName = "设置值"
            EditConfig_15.CName = "返回值"
            EditConfig_16.CName = "延时值"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "發動機電池" & Battery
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

            CheckBox5.Text = "充電失敗警告"
            Label5.Text = "報警動作"
            EditConfig_14.CName = "設置值"
            EditConfig_15.CName = "返回值"
            EditConfig_16.CName = "延時值"
        Else
            GroupBox1.Text = "Battery Voltage " & Battery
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

            CheckBox5.Text = "Charge Fail Warning"
            Label5.Text = "Action"
            EditConfig_14.CName = "SetValue"
            EditConfig_15.CName = "Return"
            EditConfig_16.CName = "Delay"
        End If
    End Sub
End Class
