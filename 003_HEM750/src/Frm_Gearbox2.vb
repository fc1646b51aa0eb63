Imports NorleNix.Common

''' <summary>
''' Binds slots 4 to 25 of BigConfig_4100.ConfigList to the gearbox speed page: a speed-loss delay
''' and action, then four speed alarms of five slots each. ReadValue turns stored numbers into
''' control state, with 1 meaning a ticked box and other numbers used as combo indices, and
''' WriteValue turns the controls back into those numbers. Load must fill the five combo boxes, set
''' the captions and then read, in that order. After loading, Enabled and Visible changes sync in
''' the direction ReadValueFlag gives, closing writes, and each checkbox switches its alarm's panel
''' on or off.
''' </summary>
Public Class Frm_Gearbox2
    ''' <summary>
    ''' ReadValueFlag decides the direction of the sync: load the controls from the table, or store
    ''' the controls into it.
    ''' </summary>
    Private Sub Frm_Gearbox2_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Runs on both enabling and disabling, unlike the Visible handler, which acts only when
        ' the form is shown.
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Syncing happens only when the form becomes visible; hiding it does nothing here.
    ''' </summary>
    Private Sub Frm_Gearbox2_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the current control values, whatever ReadValueFlag holds.
    ''' </summary>
    Private Sub Frm_Gearbox2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This write ignores ReadValueFlag, so anything the user changed since the last read
        ' reaches slots 4 to 25 when the page closes, even if the form was last hidden with the
        ' flag set.
        WriteValue()
    End Sub

    ''' <summary>
    ''' Items must be added before ReadValue, or the stored indices have no items to select and the
    ''' assignments throw.
    ''' </summary>
    Private Sub Frm_Gearbox2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every combo is filled by AddComboItem with the same three arguments; the indices they
        ' select are stored in slots 5, 7, 12, 17 and 22.
        AddComboItem(ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)

        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Table slots: 4 速度信号丢失延时 and 5 速度信号丢失动作. Each alarm uses five slots in the order
    ''' enable, action, set, return, delay: 6 to 10 超速报警1, 11 to 15 欠速报警1, 16 to 20
    ''' 超速报警2, 21 to 25 欠速报警2. ReadValue and WriteValue must keep the same mapping.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_1.CValue = BigConfig_4100.ConfigList(4).IndataValue
            ' SelectedIndex must lie between -1 and the item count minus 1. A stored number
            ' outside that range throws, and the catch then skips every control after this one,
            ' slots 6 to 25 included.
            ComboBox1.SelectedIndex = BigConfig_4100.ConfigList(5).IndataValue

            ' Only a stored 1 ticks the box; 0, 2 or any other number leaves it clear. When the
            ' state changes, setting Checked raises CheckedChanged, which sets Panel2.Enabled to
            ' match.
            CheckBox1.Checked = IIf(BigConfig_4100.ConfigList(6).IndataValue = 1, True, False)
            ComboBox2.SelectedIndex = BigConfig_4100.ConfigList(7).IndataValue
            EditConfig_2.CValue = BigConfig_4100.ConfigList(8).IndataValue
            EditConfig_3.CValue = BigConfig_4100.ConfigList(9).IndataValue
            EditConfig_4.CValue = BigConfig_4100.ConfigList(10).IndataValue

            ' Alarm block n starts at slot 6 + 5(n - 1), so block 2 starts at 11, its action index
            ' is slot 12 and its delay is slot 15.
            CheckBox2.Checked = IIf(BigConfig_4100.ConfigList(11).IndataValue = 1, True, False)
            ComboBox3.SelectedIndex = BigConfig_4100.ConfigList(12).IndataValue
            EditConfig_5.CValue = BigConfig_4100.ConfigList(13).IndataValue
            EditConfig_6.CValue = BigConfig_4100.ConfigList(14).IndataValue
            EditConfig_7.CValue = BigConfig_4100.ConfigList(15).IndataValue

            ' Block 3 starts at 6 + 10 = 16, and its set value, slot 18, is shown in EditConfig_8.
            CheckBox3.Checked = IIf(BigConfig_4100.ConfigList(16).IndataValue = 1, True, False)
            ComboBox4.SelectedIndex = BigConfig_4100.ConfigList(17).IndataValue
            EditConfig_8.CValue = BigConfig_4100.ConfigList(18).IndataValue
            EditConfig_9.CValue = BigConfig_4100.ConfigList(19).IndataValue
            EditConfig_10.CValue = BigConfig_4100.ConfigList(20).IndataValue

            ' Block 4 ends at slot 25, the last slot this page reads or writes.
            CheckBox4.Checked = IIf(BigConfig_4100.ConfigList(21).IndataValue = 1, True, False)
            ComboBox5.SelectedIndex = BigConfig_4100.ConfigList(22).IndataValue
            EditConfig_11.CValue = BigConfig_4100.ConfigList(23).IndataValue
            EditConfig_12.CValue = BigConfig_4100.ConfigList(24).IndataValue
            EditConfig_13.CValue = BigConfig_4100.ConfigList(25).IndataValue
        Catch err As Exception
            ' After a failure the controls already loaded keep their new values and the rest keep
            ' what they showed before, so the page can show a mix of table values and old values.
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            BigConfig_4100.ConfigList(4).IndataValue = EditConfig_1.CValue
            ' With no item selected SelectedIndex is -1, and that -1 is stored as the action;
            ' ReadValue can later set it again, which gives no selection.
            BigConfig_4100.ConfigList(5).IndataValue = ComboBox1.SelectedIndex

            ' A ticked box stores 1 and a clear one stores 0, so a stored 2, which reads as
            ' unticked, comes back as 0 after a write.
            BigConfig_4100.ConfigList(6).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_4100.ConfigList(7).IndataValue = ComboBox2.SelectedIndex
            BigConfig_4100.ConfigList(8).IndataValue = EditConfig_2.CValue
            BigConfig_4100.ConfigList(9).IndataValue = EditConfig_3.CValue
            BigConfig_4100.ConfigList(10).IndataValue = EditConfig_4.CValue

            BigConfig_4100.ConfigList(11).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_4100.ConfigList(12).IndataValue = ComboBox3.SelectedIndex
            BigConfig_4100.ConfigList(13).IndataValue = EditConfig_5.CValue
            BigConfig_4100.ConfigList(14).IndataValue = EditConfig_6.CValue
            BigConfig_4100.ConfigList(15).IndataValue = EditConfig_7.CValue

            BigConfig_4100.ConfigList(16).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_4100.ConfigList(17).IndataValue = ComboBox4.SelectedIndex
            BigConfig_4100.ConfigList(18).IndataValue = EditConfig_8.CValue
            BigConfig_4100.ConfigList(19).IndataValue = EditConfig_9.CValue
            BigConfig_4100.ConfigList(20).IndataValue = EditConfig_10.CValue

            BigConfig_4100.ConfigList(21).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_4100.ConfigList(22).IndataValue = ComboBox5.SelectedIndex
            BigConfig_4100.ConfigList(23).IndataValue = EditConfig_11.CValue
            BigConfig_4100.ConfigList(24).IndataValue = EditConfig_12.CValue
            BigConfig_4100.ConfigList(25).IndataValue = EditConfig_13.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Labels follow NorleNix.Common.Language: Chinese and TradChinese get their own text, and any
    ''' other value gets English.
    ''' </summary>
    Private Sub Linguister()
        ' All three branches give the four alarm blocks the same three captions (set, return and
        ' delay) and tell the blocks apart only by the checkbox text.
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = "变速箱转速"
            EditConfig_1.CName = "速度信号丢失延时"
            Label1.Text = "速度信号丢失动作"

            CheckBox1.Text = "超速报警1"
            Label2.Text = "报警动作"
            EditConfig_2.CName = "设置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延时值"

            CheckBox2.Text = "欠速报警1"
            Label3.Text = "报警动作"
            EditConfig_5.CName = "设置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"

            CheckBox3.Text = "超速报警2"
            Label4.Text = "报警动作"
            EditConfig_8.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"

            CheckBox4.Text = "欠速报警2"
            Label5.Text = "报警动作"
            EditConfig_11.CName = "设置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延时值"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            GroupBox1.Text = "變速箱轉速"
            EditConfig_1.CName = "速度信號丟失延時"
            Label1.Text = "速度信號丟失動作"

            CheckBox1.Text = "超速報警1"
            Label2.Text = "報警動作"
            EditConfig_2.CName = "設置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延時值"

            CheckBox2.Text = "欠速報警1"
            Label3.Text = "報警動作"
            EditConfig_5.CName = "設置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延時值"

            CheckBox3.Text = "超速報警2"
            Label4.Text = "報警動作"
            EditConfig_8.CName = "設置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延時值"

            CheckBox4.Text = "欠速報警2"
            Label5.Text = "報警動作"
            EditConfig_11.CName = "設置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延時值"
        Else
            GroupBox1.Text = "Gearbox Speed"
            EditConfig_1.CName = "Speed Loss Delay"
            Label1.Text = "Speed Loss Action"

            CheckBox1.Text = "Over Speed 1"
            Label2.Text = "Action"
            EditConfig_2.CName = "SetValue"
            EditConfig_3.CName = "Return"
            EditConfig_4.CName = "Delay"

            CheckBox2.Text = "Under Speed 1"
            Label3.Text = "Action"
            EditConfig_5.CName = "SetValue"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"

            CheckBox3.Text = "Over Speed 2"
            Label4.Text = "Action"
            EditConfig_8.CName = "SetValue"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"

            CheckBox4.Text = "Under Speed 2"
            Label5.Text = "Action"
            EditConfig_11.CName = "SetValue"
            EditConfig_12.CName = "Return"
            EditConfig_13.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Each alarm's panel is enabled only while its checkbox is ticked; the stored values are kept
    ''' either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Runs on every change of CheckBox1, whether the change comes from a click or from
        ' ReadValue setting Checked.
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
    ''' Moving focus off the combo boxes means a mouse-wheel turn after the pointer leaves cannot
    ''' change their selection.
    ''' </summary>
    Private Sub ComboBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, ComboBox3.MouseLeave, ComboBox4.MouseLeave, ComboBox5.MouseLeave
        ' One handler serves all five combo boxes, and it sends focus to CheckBox1 whichever combo
        ' the pointer left.
        Me.CheckBox1.Focus()
    End Sub
End Class
