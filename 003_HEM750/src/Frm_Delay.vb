' Shows and edits a block of delay settings held in the shared BigConfig_2000.ConfigList. Load
' sets the labels through Linguister and then fills the controls through ReadValue. Later enable
' changes, and each time the form is shown, either refresh the controls or write them back,
' depending on ReadValueFlag. Closing always writes back. EditConfig_1 and EditConfig_2 get labels
' but no values here.
Imports UserControl
Imports UserControl.EditConfig_
Imports NorleNix.Common

Public Class Frm_Delay

    ''' <summary>
    ''' This handler fires on both enabling and disabling. ReadValueFlag, which is not set in this
    ''' class, picks the direction: true reloads the controls from the list, and false commits the
    ''' edits to it.
    ''' </summary>
    Private Sub Frm_Delay_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    Private Sub Frm_Delay_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only becoming visible triggers a copy. Hiding the form moves no values, so edits stay in
        ' the controls until the next event.
        If Me.Visible = True Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If

    End Sub
    Private Sub Frm_Delay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' ReadValueFlag is ignored here, so the values in the controls at close always end up in
        ' the list.
        WriteValue()
    End Sub

    Private Sub Frm_Delay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Each control EditConfig_n maps to ConfigList(n - 1), so EditConfig_3 pairs with index 2 and
    ''' EditConfig_13 with index 12. WriteValue uses the same pairing in the same order.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_3.CValue = BigConfig_2000.ConfigList(2).IndataValue
            EditConfig_4.CValue = BigConfig_2000.ConfigList(3).IndataValue
            EditConfig_5.CValue = BigConfig_2000.ConfigList(4).IndataValue
            EditConfig_6.CValue = BigConfig_2000.ConfigList(5).IndataValue
            EditConfig_7.CValue = BigConfig_2000.ConfigList(6).IndataValue
            EditConfig_8.CValue = BigConfig_2000.ConfigList(7).IndataValue
            EditConfig_9.CValue = BigConfig_2000.ConfigList(8).IndataValue
            EditConfig_10.CValue = BigConfig_2000.ConfigList(9).IndataValue
            EditConfig_11.CValue = BigConfig_2000.ConfigList(10).IndataValue
            EditConfig_12.CValue = BigConfig_2000.ConfigList(11).IndataValue
            EditConfig_13.CValue = BigConfig_2000.ConfigList(12).IndataValue

        Catch ex As Exception
            ' Any exception, such as a list with fewer than 13 entries, skips the remaining
            ' assignments. Controls filled before the failure keep their new values.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    Private Sub WriteValue()
        Try
            ' CUShort rounds halves to even (2.5 becomes 2). It throws on values outside 0 to
            ' 65535 or on text that is not numeric. That jumps to the Catch, so indices already
            ' written stay changed and later ones stay old. For example, 70000 in EditConfig_7
            ' updates indices 2 to 5, while indices 6 to 12 keep their previous values.
            BigConfig_2000.ConfigList(2).IndataValue = CUShort(EditConfig_3.CValue)
            BigConfig_2000.ConfigList(3).IndataValue = CUShort(EditConfig_4.CValue)
            BigConfig_2000.ConfigList(4).IndataValue = CUShort(EditConfig_5.CValue)
            BigConfig_2000.ConfigList(5).IndataValue = CUShort(EditConfig_6.CValue)
            BigConfig_2000.ConfigList(6).IndataValue = CUShort(EditConfig_7.CValue)
            BigConfig_2000.ConfigList(7).IndataValue = CUShort(EditConfig_8.CValue)
            BigConfig_2000.ConfigList(8).IndataValue = CUShort(EditConfig_9.CValue)
            BigConfig_2000.ConfigList(9).IndataValue = CUShort(EditConfig_10.CValue)
            BigConfig_2000.ConfigList(10).IndataValue = CUShort(EditConfig_11.CValue)
            BigConfig_2000.ConfigList(11).IndataValue = CUShort(EditConfig_12.CValue)
            BigConfig_2000.ConfigList(12).IndataValue = CUShort(EditConfig_13.CValue)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    Private Sub Linguister()
        ' Language is read from outside this class. Any value other than the two Chinese variants
        ' falls through to the English labels.
        If Language = _Language.SimpChinese Then
            GroupBox1.Text = "延时设置"
            EditConfig_1.CName = "开机延时"
            EditConfig_2.CName = "停机延时"
            EditConfig_3.CName = "预热时间"
            EditConfig_4.CName = "起动时间"
            EditConfig_5.CName = "起动间隔时间"
            EditConfig_6.CName = "安全运行时间"
            EditConfig_7.CName = "开机怠速时间"
            EditConfig_8.CName = "高速暖机时间"
            EditConfig_9.CName = "高速散热时间"
            EditConfig_10.CName = "停机怠速时间"
            EditConfig_11.CName = "得电停机时间"
            EditConfig_12.CName = "等待停稳时间"
            EditConfig_13.CName = "停稳后时间"
        ElseIf Language = _Language.TradChinese Then
            GroupBox1.Text = "延時設置"
            EditConfig_1.CName = "開機延時"
            EditConfig_2.CName = "停機延時"
            EditConfig_3.CName = "預熱時間"
            EditConfig_4.CName = "起動時間"
            EditConfig_5.CName = "起動間隔時間"
            EditConfig_6.CName = "安全運行時間"
            EditConfig_7.CName = "開機怠速時間"
            EditConfig_8.CName = "高速暖機時間"
            EditConfig_9.CName = "高速散熱時間"
            EditConfig_10.CName = "停機怠速時間"
            EditConfig_11.CName = "得電停機時間"
            EditConfig_12.CName = "等待停穩時間"
            EditConfig_13.CName = "停穩後時間"
        Else
            GroupBox1.Text = "Delay Set"
            EditConfig_1.CName = "Start Delay"
            EditConfig_2.CName = "Stop Delay"
            EditConfig_3.CName = "Preheat Delay"
            EditConfig_4.CName = "Cranking Time"
            EditConfig_5.CName = "Crank Rest Time"
            EditConfig_6.CName = "Safety On Delay"
            EditConfig_7.CName = "Start Idle Time"
            EditConfig_8.CName = "Warming Up Time"
            EditConfig_9.CName = "Cooling Time"
            EditConfig_10.CName = "Stop Idle Time"
            EditConfig_11.CName = "ETS Hold Time"
            EditConfig_12.CName = "Wait Stop Time"
            EditConfig_13.CName = "After Stop Time"
        End If
    End Sub
End Class
