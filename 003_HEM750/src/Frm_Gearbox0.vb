' Mirrors a fixed set of entries in BigConfig_4100.ConfigList onto this form's check boxes, combo
' boxes and EditConfig controls, and copies them back. On load, captions and combo items are set
' up before the values are read in. Enabling, disabling or showing the form either refreshes the
' controls or saves them, depending on ReadValueFlag. Closing always saves. Panel4 is enabled only
' while entry 26 or CheckBox2 is on.
Imports NorleNix.Common

Public Class Frm_Gearbox0
    ''' <summary>
    ''' Runs on both enabling and disabling. When ReadValueFlag is False, whatever the controls hold
    ''' overwrites the matching ConfigList entries.
    ''' </summary>
    Private Sub Frm_Gen2_Volt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If ReadValueFlag Then
            Call ReadValue()
        Else
            Call WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the form becomes visible; hiding it neither reads nor writes.
    ''' </summary>
    Private Sub Frm_Gearbox1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves regardless of ReadValueFlag, so edits made on the form reach ConfigList when it
    ''' closes.
    ''' </summary>
    Private Sub Frm_Gen2_Volt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Call Me.WriteValue()
    End Sub

    Private Sub Frm_Gen2_Volt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before ReadValue, because it fills ComboBox1a's items. Setting SelectedIndex on
        ' an empty combo throws, which would abort the whole read.
        Call Linguister()
        Call ReadValue()
    End Sub
    ''' <summary>
    ''' 读取界面
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReadValue()
        Try
            ' Panel4 is set directly rather than left to CheckBox2_CheckedChanged. Assigning
            ' Checked raises that event only when the value actually changes, so the panel could
            ' otherwise stay out of step. Only a stored 1 counts as on; a stored 2, for example,
            ' shows as off.
            Panel4.Enabled = IIf(BigConfig_4100.ConfigList(26).IndataValue = 1, True, False)
            CheckBox1.Checked = IIf(BigConfig_4100.ConfigList(1).IndataValue = 1, True, False)
            CheckBox2.Checked = IIf(BigConfig_4100.ConfigList(26).IndataValue = 1, True, False)
            CheckBox3.Checked = IIf(BigConfig_4100.ConfigList(109).IndataValue = 1, True, False)
            ' The stored number is used as the item index: 0 selects the first item and -1 clears
            ' the selection. A value past the last item throws, so every control below keeps its
            ' old value.
            ComboBox1a.SelectedIndex = BigConfig_4100.ConfigList(0).IndataValue
            ComboBox1.SelectedIndex = BigConfig_4100.ConfigList(108).IndataValue
            ' Each EditConfig control is paired with one fixed ConfigList index. WriteValue must
            ' use the same pairs, or values would move between entries on a round trip.
            EditConfig_1a.CValue = BigConfig_4100.ConfigList(2).IndataValue
            EditConfig_2a.CValue = BigConfig_4100.ConfigList(3).IndataValue
            EditConfig_4a.CValue = BigConfig_4100.ConfigList(106).IndataValue
            EditConfig_5a.CValue = BigConfig_4100.ConfigList(107).IndataValue
            EditConfig_6a.CValue = BigConfig_4100.ConfigList(34).IndataValue
            EditConfig_7a.CValue = BigConfig_4100.ConfigList(35).IndataValue
            EditConfig_8a.CValue = BigConfig_4100.ConfigList(36).IndataValue
            EditConfig_9a.CValue = BigConfig_4100.ConfigList(37).IndataValue
            EditConfig_10a.CValue = BigConfig_4100.ConfigList(38).IndataValue
            EditConfig_11a.CValue = BigConfig_4100.ConfigList(39).IndataValue
            EditConfig_12a.CValue = BigConfig_4100.ConfigList(40).IndataValue
            EditConfig_13a.CValue = BigConfig_4100.ConfigList(41).IndataValue
            EditConfig_15a.CValue = BigConfig_4100.ConfigList(27).IndataValue
            EditConfig_16a.CValue = BigConfig_4100.ConfigList(28).IndataValue
            EditConfig_17a.CValue = BigConfig_4100.ConfigList(29).IndataValue
        Catch ex As Exception
            ' The catch does not undo anything: controls assigned before the failing line keep
            ' their new values.
            MsgBox(Me.Text + " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    ''' <summary>
    ''' 写入界面
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteValue()
        Try
            ' Check boxes are stored as 1 or 0. A stored 2 is read as unchecked, so the next write
            ' turns it into 0.
            BigConfig_4100.ConfigList(1).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_4100.ConfigList(26).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_4100.ConfigList(109).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            ' A combo with nothing selected has SelectedIndex -1, and that -1 is stored as is.
            BigConfig_4100.ConfigList(0).IndataValue = ComboBox1a.SelectedIndex
            BigConfig_4100.ConfigList(108).IndataValue = ComboBox1.SelectedIndex
            BigConfig_4100.ConfigList(2).IndataValue = EditConfig_1a.CValue
            BigConfig_4100.ConfigList(3).IndataValue = EditConfig_2a.CValue
            BigConfig_4100.ConfigList(106).IndataValue = EditConfig_4a.CValue
            BigConfig_4100.ConfigList(107).IndataValue = EditConfig_5a.CValue
            BigConfig_4100.ConfigList(34).IndataValue = EditConfig_6a.CValue
            BigConfig_4100.ConfigList(35).IndataValue = EditConfig_7a.CValue
            BigConfig_4100.ConfigList(36).IndataValue = EditConfig_8a.CValue
            BigConfig_4100.ConfigList(37).IndataValue = EditConfig_9a.CValue
            BigConfig_4100.ConfigList(38).IndataValue = EditConfig_10a.CValue
            BigConfig_4100.ConfigList(39).IndataValue = EditConfig_11a.CValue
            BigConfig_4100.ConfigList(40).IndataValue = EditConfig_12a.CValue
            BigConfig_4100.ConfigList(41).IndataValue = EditConfig_13a.CValue
            BigConfig_4100.ConfigList(27).IndataValue = EditConfig_15a.CValue
            BigConfig_4100.ConfigList(28).IndataValue = EditConfig_16a.CValue
            BigConfig_4100.ConfigList(29).IndataValue = EditConfig_17a.CValue
        Catch ex As Exception
            ' As in ReadValue, entries written before the failure stay changed while later ones
            ' keep their previous values.
            MsgBox(Me.Text + " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' 语言切换
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Linguister()
        ' ComboBox1a's items come from the three language variants passed here. ComboBox1 gets no
        ' items in this method.
        AddComboItem(ComboBox1a, 变速箱类型_C, 变速箱类型_TW, 变速箱类型_E)
        ' Any Language value other than CHINESE or TAIWAN falls through to the English captions.
        If Language = _Language.CHINESE Then
            GroupBox1.Text = "变速箱选项"
            Label1.Text = "最高挡位"
            Label1a.Text = "变速箱类型"
            CheckBox1.Text = "变速箱转速使能"
            CheckBox2.Text = "冷却控制"
            CheckBox3.Text = "一键怠速报警使能"
            EditConfig_1a.CName = "变速箱齿数"
            EditConfig_2a.CName = "标定转速"
            ' EditConfig_5a receives no CName in any of the three branches.
            EditConfig_4a.CName = "挡位输出时间"
            Label2.Text = "挡位切换最小间隔"
            EditConfig_6a.CName = "1挡速比"
            EditConfig_7a.CName = "2挡速比"
            EditConfig_8a.CName = "3挡速比"
            EditConfig_9a.CName = "4挡速比"
            EditConfig_10a.CName = "5挡速比"
            EditConfig_11a.CName = "6挡速比"
            EditConfig_12a.CName = "7挡速比"
            EditConfig_13a.CName = "8挡速比"
            EditConfig_15a.CName = "设置值"
            EditConfig_16a.CName = "返回值"
            EditConfig_17a.CName = "延时值"
        ElseIf Language = _Language.TAIWAN Then
            GroupBox1.Text = "變速箱選項"
            Label1.Text = "最高擋位"
            Label1a.Text = "變速箱類型"
            CheckBox1.Text = "變速箱轉速使能"
            CheckBox2.Text = "冷卻控制"
            CheckBox3.Text = "一鍵怠速報警使能"
            EditConfig_1a.CName = "變速箱齒數"
            EditConfig_2a.CName = "標定轉速"
            EditConfig_4a.CName = "擋位輸出時間"
            Label2.Text = "擋位切換最小間隔"
            EditConfig_6a.CName = "1擋速比"
            EditConfig_7a.CName = "2擋速比"
            EditConfig_8a.CName = "3擋速比"
            EditConfig_9a.CName = "4擋速比"
            EditConfig_10a.CName = "5擋速比"
            EditConfig_11a.CName = "6擋速比"
            EditConfig_12a.CName = "7擋速比"
            EditConfig_13a.CName = "8擋速比"
            EditConfig_15a.CName = "設置值"
            EditConfig_16a.CName = "返回值"
            EditConfig_17a.CName = "延時值"
        Else                        '英文
            GroupBox1.Text = "GearBox Option"
            Label1.Text = "Maximum Gear"
            Label1a.Text = "GearBox Type"
            CheckBox1.Text = "Enable Gearbox Speed"
            CheckBox2.Text = "Cooler Control"
            CheckBox3.Text = "One Key Idle Alarm"
            EditConfig_1a.CName = "Flywheel Teeth"
            EditConfig_2a.CName = "Target Speed"
            EditConfig_4a.CName = "GearOutputTime"
            Label2.Text = "Gear Shift Time"
            EditConfig_6a.CName = "Gear 1 Ratio"
            EditConfig_7a.CName = "Gear 2 Ratio"
            EditConfig_8a.CName = "Gear 3 Ratio"
            EditConfig_9a.CName = "Gear 4 Ratio"
            EditConfig_10a.CName = "Gear 5 Ratio"
            EditConfig_11a.CName = "Gear 6 Ratio"
            EditConfig_12a.CName = "Gear 7 Ratio"
            EditConfig_13a.CName = "Gear 8 Ratio"
            EditConfig_15a.CName = "SetValue"
            EditConfig_16a.CName = "Return"
            EditConfig_17a.CName = "Delay"
        End If
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Keeps Panel4 in step with the check box while the user edits. Entry 26 changes only when
        ' WriteValue runs.
        Panel4.Enabled = CheckBox2.Checked
    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox1a.MouseLeave
        ' Moves focus off the combo box the mouse just left, so that turning the mouse wheel
        ' elsewhere no longer changes that combo's selection and, through it, the stored index.
        CheckBox1.Focus()
    End Sub
End Class
