Imports NorleNix
''' <summary>
''' The ten relay outputs, block 3800: output n (from 1) has its active type at 2(n - 1) and its
''' function, an index into the Output list, at 2n - 1. Row n is ComboBox n (type) and
''' ComboBox n + 10 (function).
''' </summary>
Public Class Frm_Output
    ''' <summary>
    ''' Position i is output i + 1 in both arrays.
    ''' </summary>
    Dim types() As ComboBox
    Dim funcs() As ComboBox
    ''' <summary>
    ''' Common.ReadValueFlag set reloads the rows from block 3800, clear stores them; becoming
    ''' visible does the same.
    ''' </summary>
    Private Sub Frm_Output_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_Output_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores all ten rows.
    ''' </summary>
    Private Sub Frm_Output_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The arrays are built before ReadValue, which indexes them.
    ''' </summary>
    Private Sub Frm_Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        types = New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10}
        funcs = New ComboBox() {ComboBox11, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox19, ComboBox20}
        ' All ten rows take the same two lists; only the function lists are widened.
        For i As Integer = 0 To 9
            AddComboItem(types(i), OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
            AddComboItem(funcs(i), Output_C, Output_TW, Output_E)
            SetCombobox_DroplistWidth(funcs(i))
        Next
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To 9
                ' Output n sits 2 * (n - 1) past output 1, so output 4 (i = 3) reads its type and
                ' function 6 registers past 输出口1有效类型 and 输出口1设置.
                types(i).SelectedIndex = BigConfig_3800.ConfigList(Config_3800.输出口1有效类型 + 2 * i).IndataValue
                funcs(i).SelectedIndex = BigConfig_3800.ConfigList(Config_3800.输出口1设置 + 2 * i).IndataValue
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To 9
                ' Same stride as ReadValue, so each row writes back to the registers it was read
                ' from.
                BigConfig_3800.ConfigList(Config_3800.输出口1有效类型 + 2 * i).IndataValue = types(i).SelectedIndex
                BigConfig_3800.ConfigList(Config_3800.输出口1设置 + 2 * i).IndataValue = funcs(i).SelectedIndex
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Any language other than the two Chinese settings falls to English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "输出口设置"
            Label1.Text = "输出口"
            Label2.Text = "有效类型"
            Label3.Text = "功能设置"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "輸出口設置"
            Label1.Text = "輸出口"
            Label2.Text = "有效類型"
            Label3.Text = "功能設置"
        Else
            GroupBox1.Text = "Relay Outputs"
            Label1.Text = "Output"
            Label2.Text = "Active Type"
            Label3.Text = "Function"
        End If
    End Sub
End Class
