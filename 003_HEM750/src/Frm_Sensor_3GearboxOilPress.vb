Imports NorleNix.Common
Imports NorleNix.SharedFun

''' <summary>
''' Sensor 3 (gearbox oil pressure), 2500 slots 101 to 123, laid out like Frm_Sensor_4PumpOilPress.
''' Frm_Sensor_7OutletPress inherits it and overrides the members below for sensor 10.
''' </summary>
Public Class Frm_Sensor_3GearboxOilPress
    ''' <summary>The sensor's first 2500 slot (curve type); the others follow at fixed offsets.</summary>
    Protected Overridable ReadOnly Property FirstSlot() As Integer
        Get
            Return 101
        End Get
    End Property

    ''' <summary>The Tag the curve dialog gets for this sensor.</summary>
    Protected Overridable ReadOnly Property CurveTag() As Integer
        Get
            Return 2
        End Get
    End Property

    ''' <summary>The group title in Chinese, traditional Chinese and English.</summary>
    Protected Overridable ReadOnly Property Titles() As String()
        Get
            ' Ordered Chinese, traditional Chinese, English to match Linguister's three branches.
            Return New String() {"变速箱油压", "變速箱油壓", "Gearbox Pressure"}
        End Get
    End Property

    ''' <summary>The set and return editors' top in raw counts, and their range text in MPa, bar and psi.</summary>
    Protected Overridable ReadOnly Property TrackMax() As Integer
        Get
            ' 500 counts is 5.00 MPa at scale 100, 50.0 bar at 10 and 500 psi at 1, matching the
            ' three Ranges texts.
            Return 500
        End Get
    End Property
    ''' <summary>
    ''' Ordered MPa, bar, psi: Load uses entry 0, and ComboBox3_SelectedIndexChanged picks by unit
    ''' text.
    ''' </summary>
    Protected Overridable ReadOnly Property Ranges() As String()
        Get
            Return New String() {"(0-5.00)MPa", "(0-50.0)bar", "(0-500)psi"}
        End Get
    End Property

    ''' <summary>
    ''' Common.ReadValueFlag set reloads the page from block 2500, clear stores it; becoming visible
    ''' does the same and closing always stores.
    ''' </summary>
    Private Sub Frm_Sensor_3Gearbox_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Sensor_3Gearbox_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_3Gearbox_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_3Gearbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ComboBox2 and ComboBox4 to 7 share the sensor action list.
        AddComboItem(ComboBox1, PressureCureTypeRIU_C, PressureCureTypeRIU_TW, PressureCureTypeRIU_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, PressureUnit_C, PressureUnit_TW, PressureUnit_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox6, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox7, SensorAction_C, SensorAction_TW, SensorAction_E)
        ' Only the set and return editors of the four alarms get the count limit and range text;
        ' the four delay editors are not touched.
        For Each ec As UserControl.EditConfig_ In {EditConfig_1, EditConfig_2, EditConfig_4, EditConfig_5, EditConfig_7, EditConfig_8, EditConfig_10, EditConfig_11}
            ec.CTrackMax = TrackMax
            ' MPa text to start with; selecting a unit in ComboBox3 replaces it.
            ec.CRange = Ranges(0)
        Next

        Linguister()
        ' Linguister runs first because it names the editors; ReadValue then sets their values.
        ReadValue()
    End Sub

    ''' <summary>
    ''' FirstSlot curve type, +1 open-circuit action, +2 unit; alarms of five slots (enable, action,
    ''' set, return, delay): +3 over 1, +8 under 1, +13 over 2, +18 under 2.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Setting the curve type also raises ComboBox1_SelectedIndexChanged, which enables or
            ' disables Button1.
            ComboBox1.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot).IndataValue
            ComboBox2.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 1).IndataValue
            ' The unit goes first, so its rescaling is done before the values are loaded.
            ComboBox3.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 2).IndataValue

            ' Action boxes follow page order, under 1 (+9), under 2 (+19), over 1 (+4), over 2
            ' (+14), while the slots run over 1, under 1, over 2, under 2; each action is its
            ' alarm's start plus 1.
            ComboBox4.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 9).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 19).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 4).IndataValue
            ComboBox7.SelectedIndex = BigConfig_2500.ConfigList(FirstSlot + 14).IndataValue

            ' Only a stored 1 checks the box, and the check raises CheckedChanged, which enables
            ' Panel2.
            CheckBox1.Checked = IIf(BigConfig_2500.ConfigList(FirstSlot + 8).IndataValue = 1, True, False)
            ' Set and return go through Cint16 here and Cuint16 in WriteValue; delays are copied
            ' as they are.
            EditConfig_1.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 10).IndataValue)
            EditConfig_2.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 11).IndataValue)
            EditConfig_3.CValue = BigConfig_2500.ConfigList(FirstSlot + 12).IndataValue

            ' Under alarm 2 starts at +18: enable +18, set +20, return +21, delay +22, the
            ' sensor's last slot (123 for FirstSlot 101).
            CheckBox2.Checked = IIf(BigConfig_2500.ConfigList(FirstSlot + 18).IndataValue = 1, True, False)
            EditConfig_4.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 20).IndataValue)
            EditConfig_5.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 21).IndataValue)
            EditConfig_6.CValue = BigConfig_2500.ConfigList(FirstSlot + 22).IndataValue

            ' Over alarm 1 is the first alarm in the slots, at +3 to +7.
            CheckBox3.Checked = IIf(BigConfig_2500.ConfigList(FirstSlot + 3).IndataValue = 1, True, False)
            EditConfig_7.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 5).IndataValue)
            EditConfig_8.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 6).IndataValue)
            EditConfig_9.CValue = BigConfig_2500.ConfigList(FirstSlot + 7).IndataValue

            ' Over alarm 2 takes +13 to +17.
            CheckBox4.Checked = IIf(BigConfig_2500.ConfigList(FirstSlot + 13).IndataValue = 1, True, False)
            EditConfig_10.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 15).IndataValue)
            EditConfig_11.CValue = Cint16(BigConfig_2500.ConfigList(FirstSlot + 16).IndataValue)
            EditConfig_12.CValue = BigConfig_2500.ConfigList(FirstSlot + 17).IndataValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors ReadValue slot for slot, so a slot moved in one must move in the other.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' Curve type, open action and unit take FirstSlot to +2 as list positions.
            BigConfig_2500.ConfigList(FirstSlot).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2500.ConfigList(FirstSlot + 1).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2500.ConfigList(FirstSlot + 2).IndataValue = ComboBox3.SelectedIndex

            BigConfig_2500.ConfigList(FirstSlot + 9).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2500.ConfigList(FirstSlot + 19).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2500.ConfigList(FirstSlot + 4).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2500.ConfigList(FirstSlot + 14).IndataValue = ComboBox7.SelectedIndex

            ' IIf yields 1 or 0 as an Object, converted on assignment.
            BigConfig_2500.ConfigList(FirstSlot + 8).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_2500.ConfigList(FirstSlot + 10).IndataValue = Cuint16(EditConfig_1.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 11).IndataValue = Cuint16(EditConfig_2.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 12).IndataValue = EditConfig_3.CValue

            BigConfig_2500.ConfigList(FirstSlot + 18).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2500.ConfigList(FirstSlot + 20).IndataValue = Cuint16(EditConfig_4.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 21).IndataValue = Cuint16(EditConfig_5.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 22).IndataValue = EditConfig_6.CValue

            BigConfig_2500.ConfigList(FirstSlot + 3).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2500.ConfigList(FirstSlot + 5).IndataValue = Cuint16(EditConfig_7.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 6).IndataValue = Cuint16(EditConfig_8.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 7).IndataValue = EditConfig_9.CValue

            BigConfig_2500.ConfigList(FirstSlot + 13).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_2500.ConfigList(FirstSlot + 15).IndataValue = Cuint16(EditConfig_10.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 16).IndataValue = Cuint16(EditConfig_11.CValue)
            BigConfig_2500.ConfigList(FirstSlot + 17).IndataValue = EditConfig_12.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each alarm's check box enables its own panel; an unchecked alarm's settings stay in the
    ''' table and WriteValue still writes them.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Also bound to CheckBox0, but it always reads CheckBox3, so a CheckBox0 change just reapplies
    ''' CheckBox3's state to Panel4.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox0.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Opens the curve of this sensor (CurveTag) in the unit shown on the page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The unit text picks Curve_Type: bar gives 7, psi 8, and MPa or an empty unit 4.
        Select Case ComboBox3.Text
            Case "bar"
                Curve_Type = 7
            Case "psi"
                Curve_Type = 8
            Case Else
                Curve_Type = 4
        End Select
        Dim Frm_Uincurve As New Frm_curve
        ' Curve_Caption and Curve_CommBox are shared values set before the dialog opens;
        ' ShowDialog blocks until it closes, then the form is closed and disposed.
        Curve_Caption = Me.Text
        Curve_CommBox = ComboBox1
        Frm_Uincurve.Tag = CurveTag
        Frm_Uincurve.ShowDialog()
        Frm_Uincurve.Close()
        Frm_Uincurve.Dispose()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Any curve text containing the Chinese or English words for reserved or not used disables
        ' the curve button.
        If ComboBox1.Text.Contains("保留") Or ComboBox1.Text.Contains("不使用") Or ComboBox1.Text.Contains("Not Used") Or ComboBox1.Text.Contains("Reserved") Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Linguister()
        ' Filled in each branch, then applied to all four alarms' editors after it.
        Dim SetName As String, RetName As String, DelayName As String
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = Titles(0)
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
            GroupBox1.Text = Titles(1)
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
            GroupBox1.Text = Titles(2)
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
        ' The four action labels share one caption.
        Label5.Text = Label4.Text
        Label6.Text = Label4.Text
        Label7.Text = Label4.Text
        ' Editor triples 1-3, 4-6, 7-9 and 10-12 are the set, return and delay of one alarm each.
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
        ' Points is the decimal places shown and Scale the raw counts per shown unit.
        Dim Points As Integer, Scale As Long, Range As String
        Select Case ComboBox3.Text
            Case "MPa"
                Points = 2 : Scale = 100 : Range = Ranges(0)
            Case "bar"
                Points = 1 : Scale = 10 : Range = Ranges(1)
            Case "psi"
                Points = 0 : Scale = 1 : Range = Ranges(2)
            ' Any other text, such as the empty text before a unit is picked, leaves the editors
            ' as they are.
            Case Else
                Exit Sub
        End Select
        For Each ec As UserControl.EditConfig_ In {EditConfig_1, EditConfig_2, EditConfig_4, EditConfig_5, EditConfig_7, EditConfig_8, EditConfig_10, EditConfig_11}
            ' For a raw 350, MPa shows 3.50, bar 35.0 and psi 350; Tag holds the number while
            ' CNumPoint, CNTScale and the rest change, and assigning it back redisplays it in the
            ' new format.
            ec.Tag = ec.CValue
            ec.CNumPoint = Points
            ' The step is one shown digit: 0.01 MPa, 0.1 bar or 1 psi.
            ec.CNumIncrement = 1 / Scale
            ec.CNTScale = Scale
            ec.CUnit = ComboBox3.Text
            ec.CRange = Range
            ec.CValue = ec.Tag
        Next
    End Sub

    ''' <summary>
    ''' Whenever the pointer leaves any of the seven lists, focus moves to CheckBox0.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, _
                                                       ComboBox3.MouseLeave, ComboBox4.MouseLeave, _
                                                        ComboBox5.MouseLeave, ComboBox6.MouseLeave, _
                                                         ComboBox7.MouseLeave
        Me.CheckBox0.Focus()
    End Sub
End Class
