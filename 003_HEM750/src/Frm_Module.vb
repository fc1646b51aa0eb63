Imports NorleNix
''' <summary>
''' Module settings, block 2300: power-on mode, address, language, password, the two RS485 ports,
''' the network (MAC, IP, mask, gateway, DNS, one register per part) and the two 15-register
''' descriptions. The check box for Define_750.IFWriteContrPassword lives here too; the .hgm file
''' carries that flag, and it decides whether the password register is written to the device.
''' </summary>
Public Class Frm_Module
    ''' <summary>
    ''' Filled in Load; position i is register Config_2300.模块MAC地址1 + i in both ReadValue and
    ''' WriteValue.
    ''' </summary>
    Dim nums() As NumericUpDown
    ''' <summary>
    ''' Common.ReadValueFlag picks the direction: set reloads the page from block 2300, clear stores
    ''' the page into it.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    ''' <summary>
    ''' Only becoming visible syncs; hiding does not.
    ''' </summary>
    Private Sub Frm_Module_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the page so edits are kept in the table.
    ''' </summary>
    Private Sub Frm_Module_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' nums must be built before the ReadValue at the end of Load, since ReadValue indexes it.
    ''' </summary>
    Private Sub Frm_Module_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' In register order: MAC 1-6 (13-18), IP 1-4, mask 1-4, gateway 1-4, DNS 1-4 (to 34).
        nums = New NumericUpDown() {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, _
                                    NumericUpDown7, NumericUpDown8, NumericUpDown9, NumericUpDown10, _
                                    NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, _
                                    NumericUpDown15, NumericUpDown16, NumericUpDown17, NumericUpDown18, _
                                    NumericUpDown19, NumericUpDown20, NumericUpDown21, NumericUpDown22}
        ' Ports 1 and 2 share the same baud, parity and stop lists, so ComboBox3 to 5 and
        ' ComboBox6 to 8 hold matching positions.
        AddComboItem(ComboBox1, 上电模式_C, 上电模式_TW, 上电模式_E)
        AddComboItem(ComboBox2, 语言选择_C, 语言选择_TW, 语言选择_E)
        AddComboItem(ComboBox3, 波特率_C, 波特率_TW, 波特率_E)
        AddComboItem(ComboBox4, 校验位_C, 校验位_TW, 校验位_E)
        AddComboItem(ComboBox5, 停止位_C, 停止位_TW, 停止位_E)
        AddComboItem(ComboBox6, 波特率_C, 波特率_TW, 波特率_E)
        AddComboItem(ComboBox7, 校验位_C, 校验位_TW, 校验位_E)
        AddComboItem(ComboBox8, 停止位_C, 停止位_TW, 停止位_E)
        ' Captions and lists are in place before ReadValue sets selections from them.
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Stored values are list positions; a value past the end of its list throws, and the
            ' Catch reports it and skips every control after it.
            ComboBox1.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.上电模式).IndataValue
            EditConfig_1.CValue = BigConfig_2300.ConfigList(Config_2300.模块地址).IndataValue
            ' This is the device's language register, separate from Common.Language, which picks
            ' the page's own captions.
            ComboBox2.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.语言选择).IndataValue
            EditConfig_2.CValue = BigConfig_2300.ConfigList(Config_2300.口令设置).IndataValue
            ' Not a register: the check box mirrors the shared Define_750 flag, and WriteValue
            ' copies it back.
            CheckBox1.Checked = Define_750.IFWriteContrPassword
            ComboBox3.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_1波特率).IndataValue
            ComboBox4.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_1校验位).IndataValue
            ComboBox5.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_1停止位).IndataValue
            ComboBox6.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_2波特率).IndataValue
            ComboBox7.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_2校验位).IndataValue
            ComboBox8.SelectedIndex = BigConfig_2300.ConfigList(Config_2300.RS485_2停止位).IndataValue
            ' Only a stored 1 checks the box; WriteValue turns it back into exactly 1 or 0.
            CheckBox2.Checked = (BigConfig_2300.ConfigList(Config_2300.网络使能).IndataValue = 1)
            CheckBox3.Checked = (BigConfig_2300.ConfigList(Config_2300.DHCP使能).IndataValue = 1)
            ' Twenty-two registers in a row; for instance i = 6 is the first IP part, register 19.
            For i As Integer = 0 To 21
                ' NumericUpDown.Value throws when the stored number is outside the control's
                ' Minimum to Maximum, which ends the read before the descriptions.
                nums(i).Value = BigConfig_2300.ConfigList(Config_2300.模块MAC地址1 + i).IndataValue
            Next
            ' Each description is 15 registers, 30 UTF-8 bytes.
            TextBox1.Text = Config2Str(BigConfig_2300, Config_2300.自定义描述内容1_1, 15).Trim
            TextBox2.Text = Config2Str(BigConfig_2300, Config_2300.自定义描述内容2_1, 15).Trim
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors ReadValue register for register, so a field added to one needs the same slot in the
    ''' other.
    ''' </summary>
    Private Sub WriteValue()
        Try
            BigConfig_2300.ConfigList(Config_2300.上电模式).IndataValue = ComboBox1.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.模块地址).IndataValue = EditConfig_1.CValue
            BigConfig_2300.ConfigList(Config_2300.语言选择).IndataValue = ComboBox2.SelectedIndex
            ' The password goes into the table every time; CheckBox1 only sets the separate flag
            ' on the next line.
            BigConfig_2300.ConfigList(Config_2300.口令设置).IndataValue = EditConfig_2.CValue
            Define_750.IFWriteContrPassword = CheckBox1.Checked
            BigConfig_2300.ConfigList(Config_2300.RS485_1波特率).IndataValue = ComboBox3.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.RS485_1校验位).IndataValue = ComboBox4.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.RS485_1停止位).IndataValue = ComboBox5.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.RS485_2波特率).IndataValue = ComboBox6.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.RS485_2校验位).IndataValue = ComboBox7.SelectedIndex
            BigConfig_2300.ConfigList(Config_2300.RS485_2停止位).IndataValue = ComboBox8.SelectedIndex
            ' IIf gives an Object holding 1 or 0 that is converted to the register value on
            ' assignment.
            BigConfig_2300.ConfigList(Config_2300.网络使能).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_2300.ConfigList(Config_2300.DHCP使能).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            For i As Integer = 0 To 21
                ' Value is a Decimal, converted on assignment to the register's value type, in the
                ' same order ReadValue used.
                BigConfig_2300.ConfigList(Config_2300.模块MAC地址1 + i).IndataValue = nums(i).Value
            Next
            ' Writes each description back to the same 15 registers ReadValue took it from.
            Str2Config(TextBox1.Text, BigConfig_2300, Config_2300.自定义描述内容1_1, 15)
            Str2Config(TextBox2.Text, BigConfig_2300, Config_2300.自定义描述内容2_1, 15)
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Both description boxes share this handler; sender is whichever box changed, so each is
    ''' capped on its own.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged
        ' Caps a description at its 15 registers (30 UTF-8 bytes, one kept for the ending 0).
        ChkTxtMaxByteUTF8(sender, 30)
    End Sub

    ''' <summary>
    ''' Ports 1 and 2 get the same captions through paired statements, Label3 to 5 for port 1 and
    ''' Label6 to 8 for port 2; anything but the two Chinese settings gets English.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "模块设置"
            Label1.Text = "上电模式"
            Label2.Text = "语言选择"
            EditConfig_1.CName = "模块地址"
            EditConfig_2.CName = "口令设置"
            CheckBox1.Text = "写配置时写入口令"
            Label3.Text = "波特率" : Label6.Text = "波特率"
            Label4.Text = "校验位" : Label7.Text = "校验位"
            Label5.Text = "停止位" : Label8.Text = "停止位"
            GroupBox4.Text = "网络设置"
            CheckBox2.Text = "网络使能"
            CheckBox3.Text = "DHCP使能"
            Label9.Text = "MAC地址"
            Label10.Text = "IP地址"
            Label11.Text = "子网掩码"
            Label12.Text = "网关地址"
            Label13.Text = "DNS地址"
            GroupBox5.Text = "自定义描述"
            Label14.Text = "描述1"
            Label15.Text = "描述2"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "模塊設置"
            Label1.Text = "上電模式"
            Label2.Text = "語言選擇"
            EditConfig_1.CName = "模塊地址"
            EditConfig_2.CName = "口令設置"
            CheckBox1.Text = "寫配置時寫入口令"
            Label3.Text = "波特率" : Label6.Text = "波特率"
            Label4.Text = "校驗位" : Label7.Text = "校驗位"
            Label5.Text = "停止位" : Label8.Text = "停止位"
            GroupBox4.Text = "網絡設置"
            CheckBox2.Text = "網絡使能"
            CheckBox3.Text = "DHCP使能"
            Label9.Text = "MAC地址"
            Label10.Text = "IP地址"
            Label11.Text = "子網掩碼"
            Label12.Text = "網關地址"
            Label13.Text = "DNS地址"
            GroupBox5.Text = "自定義描述"
            Label14.Text = "描述1"
            Label15.Text = "描述2"
        Else
            GroupBox1.Text = "Module Set"
            Label1.Text = "Power On Mode"
            Label2.Text = "Language"
            EditConfig_1.CName = "Module Address"
            EditConfig_2.CName = "Password"
            CheckBox1.Text = "Write Password With Config"
            Label3.Text = "Baud Rate" : Label6.Text = "Baud Rate"
            Label4.Text = "Parity" : Label7.Text = "Parity"
            Label5.Text = "Stop Bits" : Label8.Text = "Stop Bits"
            GroupBox4.Text = "Network"
            CheckBox2.Text = "Network Enable"
            CheckBox3.Text = "DHCP Enable"
            Label9.Text = "MAC Address"
            Label10.Text = "IP Address"
            Label11.Text = "Subnet Mask"
            Label12.Text = "Gateway"
            Label13.Text = "DNS"
            GroupBox5.Text = "Description"
            Label14.Text = "Description 1"
            Label15.Text = "Description 2"
        End If
    End Sub
End Class
