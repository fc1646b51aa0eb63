Imports NorleNix.Common

''' <summary>
''' Engine speed alarms in Define_750.BigConfig_2100: speed-signal loss delay and action (4, 5) and
''' the over and under speed alarms 1 and 2 (6 to 25). Opened by the EngineRevolvingSpeed node.
''' The code states no unit; set and return values are shown as 0.1 % of the rated speed, which
''' fits their defaults (1140 over, 100 under against 1500 r/min).
''' </summary>
Public Class Frm_Engine_Speed
    ''' <summary>
    ''' ReadValueFlag is held outside this class and decides the direction of an Enabled change.
    ''' True reloads the controls from BigConfig_2100; False stores them back.
    ''' </summary>
    Private Sub Frm_Engine_Speed_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the page is shown, not when it is hidden; the direction again follows
    ''' ReadValueFlag.
    ''' </summary>
    Private Sub Frm_Engine_Speed_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing commits unconditionally, so combo selections and alarm values are stored even when
    ''' the flag would otherwise reload.
    ''' </summary>
    Private Sub Frm_Engine_Speed_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The action lists are filled before ReadValue, which selects their stored indices.
    ''' </summary>
    Private Sub Frm_Engine_Speed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every combo box is filled by AddComboItem from the same SensorAction_C, SensorAction_TW
        ' and SensorAction_E lists. This way a stored action index points at the same entry for
        ' every alarm and for the speed-loss action.
        AddComboItem(ComboBox0, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)

        ' Setting SelectedIndex to a value that is not -1 and not below the item count throws
        ' ArgumentOutOfRangeException, so ReadValue has to follow the five fills.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Alarm k (CheckBox k, ComboBox k) uses five slots from its base: enable, action, set, return,
    ''' delay. ReadValue and WriteValue keep the same mapping.
    ''' </summary>
    Private Sub ReadValue()
        ' Any exception stops the copy at the failing slot, and a critical message box names this
        ' method. Controls after that slot keep their earlier contents. A stored action index
        ' outside the filled list is one way to get there, since the SelectedIndex setter throws
        ' on it.
        Try
            EditConfig_1.CValue = BigConfig_2100.ConfigList(4).IndataValue
            ' The speed-loss action uses the same action list as the four alarms but has no enable
            ' box of its own.
            ComboBox0.SelectedIndex = BigConfig_2100.ConfigList(5).IndataValue

            ' Alarm k's base is 6 + 5 × (k − 1). For example, k = 3 (over speed 2) gives 16, so
            ' its enable, action, set, return and delay sit in slots 16 to 20.
            CheckBox1.Checked = IIf(BigConfig_2100.ConfigList(6).IndataValue = 1, True, False)
            ComboBox1.SelectedIndex = BigConfig_2100.ConfigList(7).IndataValue
            ' EditConfig_1 is the speed-loss delay, so alarm k's set, return and delay use
            ' EditConfig_(3k − 1) to EditConfig_(3k + 1). For example, over speed 2 (k = 3) uses
            ' EditConfig_8 to 10, and under speed 2 (k = 4) uses 11 to 13.
            EditConfig_2.CValue = BigConfig_2100.ConfigList(8).IndataValue
            EditConfig_3.CValue = BigConfig_2100.ConfigList(9).IndataValue
            EditConfig_4.CValue = BigConfig_2100.ConfigList(10).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2100.ConfigList(11).IndataValue = 1, True, False)
            ComboBox2.SelectedIndex = BigConfig_2100.ConfigList(12).IndataValue
            EditConfig_5.CValue = BigConfig_2100.ConfigList(13).IndataValue
            EditConfig_6.CValue = BigConfig_2100.ConfigList(14).IndataValue
            EditConfig_7.CValue = BigConfig_2100.ConfigList(15).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2100.ConfigList(16).IndataValue = 1, True, False)
            ComboBox3.SelectedIndex = BigConfig_2100.ConfigList(17).IndataValue
            EditConfig_8.CValue = BigConfig_2100.ConfigList(18).IndataValue
            EditConfig_9.CValue = BigConfig_2100.ConfigList(19).IndataValue
            EditConfig_10.CValue = BigConfig_2100.ConfigList(20).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2100.ConfigList(21).IndataValue = 1, True, False)
            ComboBox4.SelectedIndex = BigConfig_2100.ConfigList(22).IndataValue
            EditConfig_11.CValue = BigConfig_2100.ConfigList(23).IndataValue
            EditConfig_12.CValue = BigConfig_2100.ConfigList(24).IndataValue
            EditConfig_13.CValue = BigConfig_2100.ConfigList(25).IndataValue
        Catch err As Exception
            ' The text is the exception message, a carriage return, then "Error:" with the form's
            ' Name and the method. For a form named Frm_Engine_Speed the second line reads
            ' Error:Frm_Engine_Speed.ReadValue.
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Writes back with the same mapping. SelectedIndex is stored as is, so a combo with nothing
    ''' selected writes -1. Check boxes write 1 or 0, so a stored value other than 1 that read as
    ''' unchecked comes back as 0.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2100.ConfigList(4).IndataValue = EditConfig_1.CValue
            ' The combo's zero-based position is the stored action code, so reordering the list
            ' entries would change the meaning of every stored action.
            BigConfig_2100.ConfigList(5).IndataValue = ComboBox0.SelectedIndex

            BigConfig_2100.ConfigList(6).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2100.ConfigList(7).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2100.ConfigList(8).IndataValue = EditConfig_2.CValue
            BigConfig_2100.ConfigList(9).IndataValue = EditConfig_3.CValue
            BigConfig_2100.ConfigList(10).IndataValue = EditConfig_4.CValue

            BigConfig_2100.ConfigList(11).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2100.ConfigList(12).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2100.ConfigList(13).IndataValue = EditConfig_5.CValue
            BigConfig_2100.ConfigList(14).IndataValue = EditConfig_6.CValue
            BigConfig_2100.ConfigList(15).IndataValue = EditConfig_7.CValue

            BigConfig_2100.ConfigList(16).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2100.ConfigList(17).IndataValue = ComboBox3.SelectedIndex
            BigConfig_2100.ConfigList(18).IndataValue = EditConfig_8.CValue
            BigConfig_2100.ConfigList(19).IndataValue = EditConfig_9.CValue
            BigConfig_2100.ConfigList(20).IndataValue = EditConfig_10.CValue

            BigConfig_2100.ConfigList(21).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2100.ConfigList(22).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2100.ConfigList(23).IndataValue = EditConfig_11.CValue
            BigConfig_2100.ConfigList(24).IndataValue = EditConfig_12.CValue
            BigConfig_2100.ConfigList(25).IndataValue = EditConfig_13.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each alarm's panel is enabled only while its box is ticked; its values are kept either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Panel k + 1 belongs to alarm k. When ReadValue assigns Checked, this event is raised
        ' only if the value actually changes. Loading a stored 1 into an unchecked box therefore
        ' enables the panel too, while an unchanged state leaves the panel as it was.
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
    ''' Captions only. The same four strings (action, set, return, delay) repeat for each alarm, and
    ''' any language other than Chinese or TradChinese gets English.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            GroupBox1.Text = "发动机转速"
            EditConfig_1.CName = "速度信号丢失延时"
            Label0.Text = "速度信号丢失动作"

            CheckBox1.Text = "超速报警1"
            Label1.Text = "报警动作"
            EditConfig_2.CName = "设置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延时值"

            CheckBox2.Text = "欠速报警1"
            Label2.Text = "报警动作"
            EditConfig_5.CName = "设置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"

            CheckBox3.Text = "超速报警2"
            Label3.Text = "报警动作"
            EditConfig_8.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"

            CheckBox4.Text = "欠速报警2"
            Label4.Text = "报警动作"
            EditConfig_11.CName = "设置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延时值"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "發動機轉速"
            EditConfig_1.CName = "速度信號丟失延時"
            Label0.Text = "速度信號丟失動作"

            CheckBox1.Text = "超速報警1"
            Label1.Text = "報警動作"
            EditConfig_2.CName = "設置值"
            EditConfig_3.CName = "返回值"
            EditConfig_4.CName = "延時值"

            CheckBox2.Text = "欠速報警1"
            Label2.Text = "報警動作"
            EditConfig_5.CName = "設置值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延時值"

            CheckBox3.Text = "超速報警2"
            Label3.Text = "報警動作"
            EditConfig_8.CName = "設置值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延時值"

            CheckBox4.Text = "欠速報警2"
            Label4.Text = "報警動作"
            EditConfig_11.CName = "設置值"
            EditConfig_12.CName = "返回值"
            EditConfig_13.CName = "延時值"
        Else
            GroupBox1.Text = "Speed Setting"
            EditConfig_1.CName = "Speed Loss Delay"
            Label0.Text = "Speed Loss Action"

            CheckBox1.Text = "Over Speed 1"
            Label1.Text = "Action"
            EditConfig_2.CName = "SetValue"
            EditConfig_3.CName = "Return"
            EditConfig_4.CName = "Delay"

            CheckBox2.Text = "Under Speed 1"
            Label2.Text = "Action"
            EditConfig_5.CName = "SetValue"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"

            CheckBox3.Text = "Over Speed 2"
            Label3.Text = "Action"
            EditConfig_8.CName = "SetValue"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"

            CheckBox4.Text = "Under Speed 2"
            Label4.Text = "Action"
            EditConfig_11.CName = "SetValue"
            EditConfig_12.CName = "Return"
            EditConfig_13.CName = "Delay"
        End If
    End Sub
End Class
