' Edits one maintenance slot of the shared BigConfig_4500 list, selected by the form's Tag, by
' mapping its controls onto a block of 23 consecutive entries. Load fills the combo boxes, applies
' the language texts and reads the block into the controls. Later, becoming visible or changing
' Enabled either reloads or saves, depending on Common.ReadValueFlag. Closing always saves.
Imports HEM750.Define_750
Imports HEM750.Common_750
Imports HEM750.ParaSet_750
Imports NorleNix
Public Class Frm_Maintain
    ''' <summary>
    ''' One-based slot number. The block starts at (index - 1) * 23, so index 2 covers entries 23 to
    ''' 45.
    ''' </summary>
    Dim index As UShort = 0
    ''' <summary>
    ''' This fires when the form is disabled as well as when it is enabled, so every toggle performs
    ''' a read or a write.
    ''' </summary>
    Private Sub Frm_Alt_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub
    Private Sub Frm_Alt_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub
    Private Sub Frm_Alt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    Dim frmLoad As Boolean = False
    Private Sub Frm_Alt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Tag must convert to UShort. It has to be set before Load, because every offset below
        ' depends on it.
        index = Me.Tag

        AddComboItem(ComboBox1, Action_C, Action_TW, Action_E)
        AddComboItem(ComboBox2, Action_C, Action_TW, Action_E)
        AddComboItem(ComboBox3, ClockType_C, ClockType_TW, ClockType_E)
        Linguister()
        ReadValue()
        frmLoad = True
    End Sub
    Private Sub ReadValue()
        Try

            ' The year is stored as an offset from 2000, and WriteValue subtracts 2000 to match.
            ' Stored values 25, 6, 15 give 2025-06-15. An impossible date throws here, before any
            ' control is set.
            Dim dt As New DateTime(&H7D0 + BigConfig_4500.ConfigList(9 + (index - 1) * 23).IndataValue, _
                                                  BigConfig_4500.ConfigList(10 + (index - 1) * 23).IndataValue, _
                                                BigConfig_4500.ConfigList(11 + (index - 1) * 23).IndataValue)
            ' Entry 0 is the slot's enable flag. Only the value 1 counts as on, and the panel
            ' mirrors it just as CheckBox1_CheckedChanged does.
            Panel2.Enabled = IIf(BigConfig_4500.ConfigList(0 + (index - 1) * 23).IndataValue = 1, True, False)
            CheckBox1.Checked = IIf(BigConfig_4500.ConfigList(0 + (index - 1) * 23).IndataValue = 1, True, False)
            CheckBox2.Checked = IIf(BigConfig_4500.ConfigList(8 + (index - 1) * 23).IndataValue = 1, True, False)
            ' A stored value outside the item range throws, so the controls after this one keep
            ' their old values.
            ComboBox1.SelectedIndex = CInt(BigConfig_4500.ConfigList(2 + (index - 1) * 23).IndataValue)
            EditConfig_1.CValue = CLng(BigConfig_4500.ConfigList(1 + (index - 1) * 23).IndataValue)
            ComboBox2.SelectedIndex = CInt(BigConfig_4500.ConfigList(4 + (index - 1) * 23).IndataValue)
            EditConfig_2.CValue = CLng(BigConfig_4500.ConfigList(3 + (index - 1) * 23).IndataValue)
            ComboBox3.SelectedIndex = CInt(BigConfig_4500.ConfigList(7 + (index - 1) * 23).IndataValue)
            DateTimePicker1.Value = dt
            ' The custom name occupies 10 entries starting at block offset 13.
            TextBox1.Text = Config2Str(BigConfig_4500, 13 + (index - 1) * 23, 10, False).Trim
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    Private Sub WriteValue()
        Try

            ' The date fields are written first. A year before 2000 makes CUShort overflow, which
            ' sends control to the Catch before anything is stored.
            Dim dt As DateTime = Me.DateTimePicker1.Value

            BigConfig_4500.ConfigList(9 + (index - 1) * 23).IndataValue = CUShort(dt.Year - 2000)
            BigConfig_4500.ConfigList(10 + (index - 1) * 23).IndataValue = CUShort(dt.Month)
            BigConfig_4500.ConfigList(11 + (index - 1) * 23).IndataValue = CUShort(dt.Day)
            BigConfig_4500.ConfigList(0 + (index - 1) * 23).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            BigConfig_4500.ConfigList(8 + (index - 1) * 23).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            ' With no selection, SelectedIndex is -1 and CUShort fails. The entries written above
            ' stay updated while the rest keep their old values.
            BigConfig_4500.ConfigList(2 + (index - 1) * 23).IndataValue = CUShort(ComboBox1.SelectedIndex)
            BigConfig_4500.ConfigList(7 + (index - 1) * 23).IndataValue = CUShort(Me.ComboBox3.SelectedIndex)
            BigConfig_4500.ConfigList(1 + (index - 1) * 23).IndataValue = CUShort(EditConfig_1.CValue)
            BigConfig_4500.ConfigList(4 + (index - 1) * 23).IndataValue = CUShort(ComboBox2.SelectedIndex)
            BigConfig_4500.ConfigList(3 + (index - 1) * 23).IndataValue = CUShort(EditConfig_2.CValue)
            ' This uses the same 10-entry region that Config2Str reads in ReadValue.
            Str2Config(TextBox1.Text, BigConfig_4500, 13 + (index - 1) * 23, 10)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    Private Sub selectCheck()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' A blank box or the placeholder text in any of the three languages skips the colour
        ' change and the length check.
        If Trim(TextBox1.Text) = "" Or _
            Trim(TextBox1.Text) = info_Text_C(55) Or _
            Trim(TextBox1.Text) = info_Text_E(55) Or _
            Trim(TextBox1.Text) = info_Text_TW(55) Then Exit Sub
        TextBox1.ForeColor = Color.Black
        ' The box text is checked against a limit of 20 UTF-8 bytes.
        ChkTxtMaxByteUTF8(TextBox1, 20)
    End Sub

    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            Label4.Text = "自定义字串"
            Label1.Text = "维护时间到动作"
            Label3.Text = "维护计时方式"
            EditConfig_1.CName = "维护倒计时"
            Label5.Text = "维护日期"
            Label2.Text = "维护预警动作"
            EditConfig_2.CName = "维护预警时间"
            CheckBox2.Text = "重置维护时间"
        ElseIf Common.Language = Common._Language.TradionalChinese Then
            Label4.Text = "自定義字串"
            Label1.Text = "維護時間到動作"
            Label3.Text = "維護計時方式"
            EditConfig_1.CName = "維護倒計時"
            Label5.Text = "維護日期"
            Label2.Text = "維護預警動作"
            EditConfig_2.CName = "維護預警時間"
            CheckBox2.Text = "重置維護時間"
        Else
            Label4.Text = "Custom Name"
            Label1.Text = "Maintenance Act"
            Label3.Text = "Timer Mode"
            EditConfig_1.CName = "Maintenance Time"
            Label5.Text = "Maintenance Date"
            Label2.Text = "Prealarm Act"
            EditConfig_2.CName = "Prealarm Time"
            CheckBox2.Text = "Reset Maintenance"
        End If
        ' CheckBox1 shows the form caption instead of a translated label.
        Me.CheckBox1.Text = Me.Text
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The panel follows the box as the user clicks, before the value is written back to entry
        ' 0.
        Panel2.Enabled = CheckBox1.Checked
    End Sub
End Class
