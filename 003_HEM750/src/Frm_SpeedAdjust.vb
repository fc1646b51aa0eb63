Imports NorleNix
''' <summary>
''' Speed adjustment, block 4000: stable object, interface type, output reversal, the GOV voltage
''' output (centre, range, gain, stability), the throttle steps and the speed relay (dead band,
''' gain, stability, response). 7, 10-12 and 17-24 are reserved and left alone.
''' </summary>
Public Class Frm_SpeedAdjust
    ''' <summary>
    ''' The flag is shared program-wide, so both enabling and disabling either reload every control
    ''' from BigConfig_4000 or store every control into it, depending on whether the rest of the
    ''' program is reading or writing at that moment.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_SpeedAdjust_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only the change to visible acts; hiding the page neither reads nor stores.
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    Private Sub Frm_SpeedAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing always stores, whatever Common.ReadValueFlag says, so values edited on the page
        ' reach BigConfig_4000 before the controls are gone.
        WriteValue()
    End Sub

    Private Sub Frm_SpeedAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The combo lists must be filled before ReadValue sets SelectedIndex, or index 0 or 1
        ' would be out of range on an empty list. Register value n selects entry n of the option
        ' tables.
        AddComboItem(ComboBox1, 调速稳定对象_C, 调速稳定对象_TW, 调速稳定对象_E)
        AddComboItem(ComboBox2, 调速接口类型_C, 调速接口类型_TW, 调速接口类型_E)
        Linguister()
        ' Load reads unconditionally, so the first display shows the stored block whatever the
        ' flag is.
        ReadValue()
    End Sub

    Private Sub ReadValue()
        ' One Try covers all thirteen assignments, so the first failure skips every control after
        ' it; a ComboBox1 failure leaves all ten editors showing their old values.
        Try
            ' A register value at or beyond the item count (2 or more here) makes the
            ' SelectedIndex setter throw, which ends the whole read.
            ComboBox1.SelectedIndex = BigConfig_4000.ConfigList(Config_4000.调速稳定对象).IndataValue
            ComboBox2.SelectedIndex = BigConfig_4000.ConfigList(Config_4000.调速接口类型).IndataValue
            EditConfig_1.CValue = BigConfig_4000.ConfigList(Config_4000.GOV电压输出中心).IndataValue
            EditConfig_2.CValue = BigConfig_4000.ConfigList(Config_4000.GOV电压输出范围).IndataValue
            ' Only the value 1 checks the box. Any other value, for example 2, shows unchecked,
            ' and the next WriteValue stores it back as 0.
            CheckBox1.Checked = (BigConfig_4000.ConfigList(Config_4000.调速输出反选择).IndataValue = 1)
            EditConfig_3.CValue = BigConfig_4000.ConfigList(Config_4000.GOV增益).IndataValue
            EditConfig_4.CValue = BigConfig_4000.ConfigList(Config_4000.GOV稳定度).IndataValue
            EditConfig_5.CValue = BigConfig_4000.ConfigList(Config_4000.油门大步进).IndataValue
            EditConfig_6.CValue = BigConfig_4000.ConfigList(Config_4000.油门小步进).IndataValue
            EditConfig_7.CValue = BigConfig_4000.ConfigList(Config_4000.调速继电器不工作区).IndataValue
            EditConfig_8.CValue = BigConfig_4000.ConfigList(Config_4000.调速继电器增益).IndataValue
            EditConfig_9.CValue = BigConfig_4000.ConfigList(Config_4000.调速继电器稳定度).IndataValue
            EditConfig_10.CValue = BigConfig_4000.ConfigList(Config_4000.调速继电器响应).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        ' The slots and controls pair up exactly as in ReadValue, so a control added to one list
        ' needs the same slot in the other.
        Try
            ' With no item selected, SelectedIndex is -1 and that value is stored as it is.
            BigConfig_4000.ConfigList(Config_4000.调速稳定对象).IndataValue = ComboBox1.SelectedIndex
            BigConfig_4000.ConfigList(Config_4000.调速接口类型).IndataValue = ComboBox2.SelectedIndex
            BigConfig_4000.ConfigList(Config_4000.GOV电压输出中心).IndataValue = EditConfig_1.CValue
            BigConfig_4000.ConfigList(Config_4000.GOV电压输出范围).IndataValue = EditConfig_2.CValue
            ' IIf evaluates both branches and returns an Object; the slot receives 1 or 0.
            BigConfig_4000.ConfigList(Config_4000.调速输出反选择).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_4000.ConfigList(Config_4000.GOV增益).IndataValue = EditConfig_3.CValue
            BigConfig_4000.ConfigList(Config_4000.GOV稳定度).IndataValue = EditConfig_4.CValue
            BigConfig_4000.ConfigList(Config_4000.油门大步进).IndataValue = EditConfig_5.CValue
            BigConfig_4000.ConfigList(Config_4000.油门小步进).IndataValue = EditConfig_6.CValue
            BigConfig_4000.ConfigList(Config_4000.调速继电器不工作区).IndataValue = EditConfig_7.CValue
            BigConfig_4000.ConfigList(Config_4000.调速继电器增益).IndataValue = EditConfig_8.CValue
            BigConfig_4000.ConfigList(Config_4000.调速继电器稳定度).IndataValue = EditConfig_9.CValue
            BigConfig_4000.ConfigList(Config_4000.调速继电器响应).IndataValue = EditConfig_10.CValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        ' Any language setting other than the two Chinese ones falls through to the English texts.
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "调速设置"
            Label1.Text = "调速稳定对象"
            Label2.Text = "调速接口类型"
            CheckBox1.Text = "调速输出反选择"
            GroupBox2.Text = "GOV输出"
            EditConfig_1.CName = "GOV电压输出中心"
            EditConfig_2.CName = "GOV电压输出范围"
            EditConfig_3.CName = "GOV增益"
            EditConfig_4.CName = "GOV稳定度"
            GroupBox3.Text = "油门"
            EditConfig_5.CName = "油门大步进"
            EditConfig_6.CName = "油门小步进"
            GroupBox4.Text = "调速继电器"
            ' Inside GroupBox4, which already names the speed relay, the editors carry short
            ' names.
            EditConfig_7.CName = "不工作区"
            EditConfig_8.CName = "增益"
            EditConfig_9.CName = "稳定度"
            EditConfig_10.CName = "响应"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "調速設置"
            Label1.Text = "調速穩定對象"
            Label2.Text = "調速接口類型"
            CheckBox1.Text = "調速輸出反選擇"
            GroupBox2.Text = "GOV輸出"
            EditConfig_1.CName = "GOV電壓輸出中心"
            EditConfig_2.CName = "GOV電壓輸出範圍"
            EditConfig_3.CName = "GOV增益"
            EditConfig_4.CName = "GOV穩定度"
            GroupBox3.Text = "油門"
            EditConfig_5.CName = "油門大步進"
            EditConfig_6.CName = "油門小步進"
            GroupBox4.Text = "調速繼電器"
            EditConfig_7.CName = "不工作區"
            EditConfig_8.CName = "增益"
            EditConfig_9.CName = "穩定度"
            EditConfig_10.CName = "響應"
        Else
            GroupBox1.Text = "Adjust Speed Set"
            Label1.Text = "Stable Object"
            Label2.Text = "Interface Type"
            CheckBox1.Text = "Reverse Output"
            GroupBox2.Text = "GOV Output"
            EditConfig_1.CName = "GOV Centre"
            EditConfig_2.CName = "GOV Range"
            EditConfig_3.CName = "GOV Gain"
            EditConfig_4.CName = "GOV Stability"
            GroupBox3.Text = "Throttle"
            EditConfig_5.CName = "Large Step"
            EditConfig_6.CName = "Small Step"
            GroupBox4.Text = "Speed Relay"
            EditConfig_7.CName = "Dead Band"
            EditConfig_8.CName = "Gain"
            EditConfig_9.CName = "Stability"
            EditConfig_10.CName = "Response"
        End If
    End Sub
End Class
