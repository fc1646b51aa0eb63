' Edits the output settings of one user-defined time period, whose number comes from the form's
' Tag. On load it builds the names of five Config_3800 enum members from that number and uses
' their values as offsets into BigConfig_3800.ConfigList. ReadValue copies the stored values into
' two combo boxes, two edit controls and sixteen check boxes, and WriteValue copies them back.
' Which of the two runs when the form is shown or its Enabled state changes depends on the shared
' Common.ReadValueFlag. The sixteen check boxes map to the bits of a single 16-bit value.
Imports NorleNix

Public Class Frm_Out_Delay_User
    ''' <summary>
    ''' Period number taken from Tag and used to build the enum member names.
    ''' </summary>
    Dim Index As Byte
    Dim ValidTime_Index As Config_3800
    Dim DelayTime_Index As Config_3800
    Dim OutputTime_index As Config_3800
    Dim OutputType_index As Config_3800
    Dim OutputContent_index As Config_3800
    ''' <summary>
    ''' Check boxes in bit order: chks(0) is bit 0 of the period mask and chks(15) is bit 15.
    ''' </summary>
    Dim chks() As CheckBox
    Dim AUX_Number As String
    ''' <summary>
    ''' Runs on both enabling and disabling, and the direction of the copy comes from
    ''' Common.ReadValueFlag.
    ''' </summary>
    Private Sub Frm_Out_Delay_User_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag = True Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_Out_Delay_User_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If Common.ReadValueFlag = True Then ReadValue() Else WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always writes back, even when the flag would select reading.
    ''' </summary>
    Private Sub Frm_Out_Delay_User_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Out_Delay_User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CByte throws if Tag is not a number from 0 to 255.
        Label1.Text = CByte(Tag)
        AddComboItem(ComboBox2, OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
        AddComboItem(ComboBox1, Output_C, Output_TW, Output_E)
        SetCombobox_DroplistWidth(ComboBox1)
        chks = New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, _
                              CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16}
        Index = CByte(Tag)
        ' With Tag 3, the name becomes "自定义时间段3有效时间段". Enum.Parse throws if no such member exists,
        ' and these lines are outside any Try.
        ValidTime_Index = [Enum].Parse(GetType(Config_3800), "自定义时间段" & Index & "有效时间段")
        DelayTime_Index = [Enum].Parse(GetType(Config_3800), "自定义时间段" & Index & "延时输出时间")
        OutputTime_index = [Enum].Parse(GetType(Config_3800), "自定义时间段" & Index & "输出时间")
        OutputType_index = [Enum].Parse(GetType(Config_3800), "自定义时间段" & Index & "与输出有效类型")
        OutputContent_index = [Enum].Parse(GetType(Config_3800), "自定义时间段" & Index & "与输出内容")
        Linguister()
        ' Needs chks and the five offsets, which are set above.
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Dim TmpShort As UInt16
        Dim i As Byte
        Try
            ' "0 +" turns the enum value into an integer index. A stored value outside the item
            ' range throws, the Catch below reports it, and the controls after the failing line
            ' keep their old values.
            ComboBox1.SelectedIndex = BigConfig_3800.ConfigList(0 + OutputContent_index).IndataValue
            ComboBox2.SelectedIndex = BigConfig_3800.ConfigList(0 + OutputType_index).IndataValue
            EditConfig_1.CValue = BigConfig_3800.ConfigList(0 + DelayTime_Index).IndataValue
            EditConfig_2.CValue = BigConfig_3800.ConfigList(0 + OutputTime_index).IndataValue
            TmpShort = BigConfig_3800.ConfigList(0 + ValidTime_Index).IndataValue

            For i = 0 To 15
                ' Bit i sets chks(i). A stored value of 5 (binary 101) checks CheckBox1 and
                ' CheckBox3, and any nonzero result becomes True.
                chks(i).Checked = (TmpShort >> (i And 15)) And 1
            Next i
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        ' SByte instead of Byte because the downward loop steps the counter past 0 to -1 to
        ' finish, which would overflow a Byte.
        Dim i As SByte
        Dim TmpShort As UInt16
        Try
            BigConfig_3800.ConfigList(0 + OutputContent_index).IndataValue = ComboBox1.SelectedIndex
            BigConfig_3800.ConfigList(0 + OutputType_index).IndataValue = ComboBox2.SelectedIndex
            BigConfig_3800.ConfigList(0 + DelayTime_Index).IndataValue = EditConfig_1.CValue
            BigConfig_3800.ConfigList(0 + OutputTime_index).IndataValue = EditConfig_2.CValue
            ' Builds the mask from the top bit down, doubling each step. With only CheckBox1 and
            ' CheckBox3 checked, the result is 5, the same value ReadValue decodes. TmpShort is a
            ' local, so it starts at 0 on every call.
            For i = 15 To 0 Step -1
                TmpShort = TmpShort * 2 + IIf(chks(i).Checked, 1, 0)
            Next i
            BigConfig_3800.ConfigList(0 + ValidTime_Index).IndataValue = TmpShort

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()

        ' Disabled in every language. Its bit is still read and written back, so a stored 1 in bit
        ' 8 is kept.
        CheckBox9.Enabled = False
        ' Any language other than the two Chinese options falls through to the English captions.
        If Language = _Language._简体中文 Then
            GroupBox2.Text = "自定义时间段"
            GroupBox4.Text = "有效时间段"
            EditConfig_1.CName = "延时输出时间"
            EditConfig_2.CName = "输出时间"

            CheckBox1.Text = "1 待机"
            CheckBox2.Text = "2 预热"
            CheckBox3.Text = "3 燃油输出"
            CheckBox4.Text = "4 起动"
            CheckBox5.Text = "5 起动间隔"
            CheckBox6.Text = "6 安全延时"
            CheckBox7.Text = "7 开机怠速"
            CheckBox8.Text = "8 高速暖机"
            CheckBox9.Text = "09 准备带载(保留)"
            CheckBox10.Text = "10 正常运行"
            CheckBox11.Text = "11 高速散热"
            CheckBox12.Text = "12 停机怠速"
            CheckBox13.Text = "13 得电停机"
            CheckBox14.Text = "14 等待停稳"
            CheckBox15.Text = "15 停机失败"
            CheckBox16.Text = "16 停稳后"
        ElseIf Language = _Language._繁体中文 Then

            GroupBox2.Text = "自定義時間段配置內容"
            GroupBox4.Text = "有效時間段"
            EditConfig_1.CName = "延時輸出時間"
            EditConfig_2.CName = "輸出時間"

            CheckBox1.Text = "1 待機"
            CheckBox2.Text = "2 預熱"
            CheckBox3.Text = "3 燃油輸出"
            CheckBox4.Text = "4 起動"
            CheckBox5.Text = "5 起動間隔"
            CheckBox6.Text = "6 安全延時"
            CheckBox7.Text = "7 開機怠速"
            CheckBox8.Text = "8 高速暖機"
            CheckBox9.Text = "09 準備帶載(保留)"
            CheckBox10.Text = "10 正常運行"
            CheckBox11.Text = "11 高速散熱"
            CheckBox12.Text = "12 停機怠速"
            CheckBox13.Text = "13 得電停機"
            CheckBox14.Text = "14 等待停穩"
            CheckBox15.Text = "15 停機失敗"
            CheckBox16.Text = "16 停穩後"
        Else
            GroupBox2.Text = "Custom Period"
            GroupBox4.Text = "Active Period"
            EditConfig_1.CName = "Delay"
            EditConfig_2.CName = "Duration"

            CheckBox1.Text = "1 At Rest"
            CheckBox2.Text = "2 Pre-heating"
            CheckBox3.Text = "3 Fuel On"
            CheckBox4.Text = "4 Cranking"
            CheckBox5.Text = "5 Crank Rest"
            CheckBox6.Text = "6 Safety On"
            CheckBox7.Text = "7 Start Idle"
            CheckBox8.Text = "8 Warming Up"
            CheckBox9.Text = "09 Waiting For Load(Reserve)"
            CheckBox10.Text = "10 Normal Runing"
            CheckBox11.Text = "11 Cooling Time"
            CheckBox12.Text = "12 Stop Idle"
            CheckBox13.Text = "13 Energise to Stop"
            CheckBox14.Text = "14 Wait Stop Time"
            CheckBox15.Text = "15 Failed to Stop"
            CheckBox16.Text = "16 After Stop"
        End If
    End Sub

End Class
