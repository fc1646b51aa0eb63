Imports NorleNix
''' <summary>
''' The twelve digital inputs, block 3500. Input n (from 1) owns 15 registers from 15(n - 1):
''' setting (an index into the Input list), active type, range, action, delay, then a 10-register
''' name that is used when the setting is 0. ComboBox1 picks the input the other controls show.
''' </summary>
Public Class Frm_Input
    ''' <summary>
    ''' Zero-based number of the input on show; ReadValue and WriteValue turn it into the register
    ''' base index * 15, so input 3 (index 2) uses registers 30 to 44.
    ''' </summary>
    Dim index As Integer = 0
    ''' <summary>
    ''' Stays False through Load, so the SelectedIndexChanged raised when Load sets ComboBox1 to 0
    ''' returns before WriteValue can store empty controls over input 1.
    ''' </summary>
    Dim frmLoad As Boolean = False
    ''' <summary>
    ''' When Common.ReadValueFlag is set the controls reload from the table, otherwise the table
    ''' takes the controls; an Enabled change either way runs one of the two.
    ''' </summary>
    Private Sub Frm_Input_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    ''' <summary>
    ''' Only the page becoming visible syncs; hiding it does nothing.
    ''' </summary>
    Private Sub Frm_Input_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the input on show, whatever Common.ReadValueFlag says.
    ''' </summary>
    Private Sub Frm_Input_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Items 1 to 12 make SelectedIndex equal to the zero-based index used for the register
        ' base.
        For i As Integer = 1 To 12
            ComboBox1.Items.Add(i)
        Next
        ComboBox1.SelectedIndex = 0
        ' The lists are filled before ReadValue, since setting SelectedIndex on an empty ComboBox
        ' throws.
        AddComboItem(ComboBox2, Input_C, Input_TW, Input_E)
        SetCombobox_DroplistWidth(ComboBox2)
        AddComboItem(ComboBox3, 输入有效类型_C, 输入有效类型_TW, 输入有效类型_E)
        AddComboItem(ComboBox4, 输入有效范围_C, 输入有效范围_TW, 输入有效范围_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)
        Linguister()
        ReadValue()
        frmLoad = True
    End Sub

    ''' <summary>Stores the input on show, then shows the newly picked one.</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Not frmLoad Then Exit Sub
        ' Storing before index changes sends the edits to the input that was shown; swapping these
        ' two steps would write them onto the newly picked input.
        WriteValue()
        index = ComboBox1.SelectedIndex
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Dim b As Integer = index * 15
        Try
            ' Each stored value is used directly as a list position; one outside its list throws,
            ' the Catch reports it, and the controls after it keep their old contents.
            ComboBox2.SelectedIndex = BigConfig_3500.ConfigList(b + Config_3500.输入口1设置).IndataValue
            ComboBox3.SelectedIndex = BigConfig_3500.ConfigList(b + Config_3500.输入口1有效类型).IndataValue
            ComboBox4.SelectedIndex = BigConfig_3500.ConfigList(b + Config_3500.输入口1有效范围).IndataValue
            ComboBox5.SelectedIndex = BigConfig_3500.ConfigList(b + Config_3500.输入口1有效动作).IndataValue
            EditConfig_1.CValue = BigConfig_3500.ConfigList(b + Config_3500.输入口1输入延时).IndataValue
            ' Builds the name from the 10 registers at this input's base, then trims surrounding
            ' spaces.
            TextBox1.Text = Config2Str(BigConfig_3500, b + Config_3500.输入口1显示字符串1, 10).Trim
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Dim b As Integer = index * 15
        Try
            BigConfig_3500.ConfigList(b + Config_3500.输入口1设置).IndataValue = ComboBox2.SelectedIndex
            BigConfig_3500.ConfigList(b + Config_3500.输入口1有效类型).IndataValue = ComboBox3.SelectedIndex
            BigConfig_3500.ConfigList(b + Config_3500.输入口1有效范围).IndataValue = ComboBox4.SelectedIndex
            BigConfig_3500.ConfigList(b + Config_3500.输入口1有效动作).IndataValue = ComboBox5.SelectedIndex
            BigConfig_3500.ConfigList(b + Config_3500.输入口1输入延时).IndataValue = EditConfig_1.CValue
            ' Puts the name back into the same 10 registers that ReadValue reads.
            Str2Config(TextBox1.Text, BigConfig_3500, b + Config_3500.输入口1显示字符串1, 10)
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Caps the name at its 10 registers (20 UTF-8 bytes).
        ChkTxtMaxByteUTF8(TextBox1, 20)
    End Sub

    ''' <summary>
    ''' Chinese and traditional Chinese get their own captions; any other language falls to English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "开关量输入口设置"
            Label1.Text = "输入口"
            Label2.Text = "功能设置"
            Label3.Text = "有效类型"
            Label4.Text = "有效范围"
            Label5.Text = "有效动作"
            EditConfig_1.CName = "输入延时"
            Label6.Text = "自定义名称"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "開關量輸入口設置"
            Label1.Text = "輸入口"
            Label2.Text = "功能設置"
            Label3.Text = "有效類型"
            Label4.Text = "有效範圍"
            Label5.Text = "有效動作"
            EditConfig_1.CName = "輸入延時"
            Label6.Text = "自定義名稱"
        Else
            GroupBox1.Text = "Digital Inputs"
            Label1.Text = "Input"
            Label2.Text = "Function"
            Label3.Text = "Active Type"
            Label4.Text = "Active Range"
            Label5.Text = "Action"
            EditConfig_1.CName = "Delay"
            Label6.Text = "Custom Name"
        End If
    End Sub
End Class
