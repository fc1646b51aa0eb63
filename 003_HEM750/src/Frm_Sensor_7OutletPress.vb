Imports NorleNix.Common
Imports NorleNix.SharedFun

''' <summary>
''' Sensor 10 (pump outlet pressure), 2500 slots 451 to 473, laid out like Frm_Sensor_4PumpOilPress.
''' </summary>
Public Class Frm_Sensor_7OutletPress
    Private Sub Frm_Sensor_7Outlet_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Sensor_7Outlet_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_7Outlet_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_7Outlet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox1, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox6, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox7, SensorAction_C, SensorAction_TW, SensorAction_E)

        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' 451 curve type, 452 open-circuit action, 453 unit; alarms of five slots (enable, action,
    ''' set, return, delay): 454 over 1, 459 under 1, 464 over 2, 469 under 2.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(451).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(452).IndataValue
            ' The unit goes first, so its rescaling is done before the values are loaded.
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(453).IndataValue

            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(460).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(470).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(455).IndataValue
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(465).IndataValue

            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(459).IndataValue = 1, True, False)
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(461).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(462).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(463).IndataValue

            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(469).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(471).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(472).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(473).IndataValue

            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(454).IndataValue = 1, True, False)
            EditConfig_7.CValue = Cint16(BigConfig_2500.ConfigList(456).IndataValue)
            EditConfig_8.CValue = Cint16(BigConfig_2500.ConfigList(457).IndataValue)
            EditConfig_9.CValue = BigConfig_2500.ConfigList(458).IndataValue

            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(464).IndataValue = 1, True, False)
            EditConfig_10.CValue = Cint16(BigConfig_2500.ConfigList(466).IndataValue)
            EditConfig_11.CValue = Cint16(BigConfig_2500.ConfigList(467).IndataValue)
            EditConfig_12.CValue = BigConfig_2500.ConfigList(468).IndataValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub WriteValue()
        Try
            BigConfig_2500.ConfigList(451).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(452).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(453).IndataValue = ComboBox3.SelectedIndex

            BigConfig_2500.ConfigList(460).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2500.ConfigList(470).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2500.ConfigList(455).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2500.ConfigList(465).IndataValue = ComboBox7.SelectedIndex

            BigConfig_2500.ConfigList(459).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(461).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2500.ConfigList(462).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2500.ConfigList(463).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(469).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(471).IndataValue = Cuint16(EditConfig_4.CValue)
            BigConfig_2500.ConfigList(472).IndataValue = Cuint16(EditConfig_5.CValue)
            BigConfig_2500.ConfigList(473).IndataValue = EditConfig_6.CValue

            BigConfig_2500.ConfigList(454).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(456).IndataValue = Cuint16(EditConfig_7.CValue)
            BigConfig_2500.ConfigList(457).IndataValue = Cuint16(EditConfig_8.CValue)
            BigConfig_2500.ConfigList(458).IndataValue = EditConfig_9.CValue

            BigConfig_2500.ConfigList(464).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(466).IndataValue = Cuint16(EditConfig_10.CValue)
            BigConfig_2500.ConfigList(467).IndataValue = Cuint16(EditConfig_11.CValue)
            BigConfig_2500.ConfigList(468).IndataValue = EditConfig_12.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox0.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Opens the curve of sensor 10 (Tag 9) in the unit shown on the page.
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
        Curve_Caption = Me.Text
        Curve_CommBox = ComboBox1
        Frm_Uincurve.Tag = 9
        Frm_Uincurve.ShowDialog()
        Frm_Uincurve.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Linguister()
        Dim SetName As String, RetName As String, DelayName As String
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = "柱塞泵出口压力"
            Label1.Text = "曲线类型"
            Label2.Text = "开路动作"
            Label3.Text = "显示单位"
            Label4.Text = "报警动作"
            CheckBox1.Text = "过低报警1"
            CheckBox2.Text = "过低报警2"
            CheckBox3.Text = "过高报警1"
            CheckBox4.Text = "过高报警2"
            SetName = "设置值" : RetName = "返回值" : DelayName = "延时值"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            GroupBox1.Text = "柱塞泵出口壓力"
            Label1.Text = "曲綫類型"
            Label2.Text = "開路動作"
            Label3.Text = "顯示單位"
            Label4.Text = "報警動作"
            CheckBox1.Text = "過低報警1"
            CheckBox2.Text = "過低報警2"
            CheckBox3.Text = "過高報警1"
            CheckBox4.Text = "過高報警2"
            SetName = "設置值" : RetName = "返回值" : DelayName = "延時值"
        Else
            GroupBox1.Text = "Outlet Pressure"
            Label1.Text = "Curve Type"
            Label2.Text = "Open Action"
            Label3.Text = "Display Unit"
            Label4.Text = "Action"
            CheckBox1.Text = "Under Alarm 1"
            CheckBox2.Text = "Under Alarm 2"
            CheckBox3.Text = "Over Alarm 1"
            CheckBox4.Text = "Over Alarm 2"
            SetName = "SetValue" : RetName = "Return" : DelayName = "Delay"
        End If
        Label5.Text = Label4.Text
        Label6.Text = Label4.Text
        Label7.Text = Label4.Text
        For Each ec As UserControl.EditConfig_ In {EditConfig_1, EditConfig_4, EditConfig_7, EditConfig_10}
            ec.CName = SetName
        Next
        For Each ec As UserControl.EditConfig_ In {EditConfig_2, EditConfig_5, EditConfig_8, EditConfig_11}
            ec.CName = RetName
        Next
        For Each ec As UserControl.EditConfig_ In {EditConfig_3, EditConfig_6, EditConfig_9, EditConfig_12}
            ec.CName = DelayName
        Next
    End Sub

    ''' <summary>
    ''' Shows the same raw counts in the chosen unit (MPa count/100, bar count/10, psi count/1): each
    ''' raw value is parked in the editor's Tag while the format changes, then put back.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim Points As Integer, Scale As Long, Range As String
        Select Case ComboBox3.Text
            Case "MPa"
                Points = 2 : Scale = 100 : Range = "(0-300.00)MPa"
            Case "bar"
                Points = 1 : Scale = 10 : Range = "(0-3000.0)bar"
            Case "psi"
                Points = 0 : Scale = 1 : Range = "(0-30000)psi"
            Case Else
                Exit Sub
        End Select
        For Each ec As UserControl.EditConfig_ In {EditConfig_1, EditConfig_2, EditConfig_4, EditConfig_5, EditConfig_7, EditConfig_8, EditConfig_10, EditConfig_11}
            ec.Tag = ec.CValue
            ec.CNumPoint = Points
            ec.CNumIncrement = 1 / Scale
            ec.CNTScale = Scale
            ec.CUnit = ComboBox3.Text
            ec.CRange = Range
            ec.CValue = ec.Tag
        Next
    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, _
                                                       ComboBox3.MouseLeave, ComboBox4.MouseLeave, _
                                                        ComboBox5.MouseLeave, ComboBox6.MouseLeave, _
                                                         ComboBox7.MouseLeave
        Me.CheckBox0.Focus()
    End Sub
End Class
