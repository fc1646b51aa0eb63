''' <summary>
''' Shows a password dialog and turns the typed password into an operating level stored in the
''' shared OperatePower. Each character is encoded as hex text. The result is compared in turn with
''' a fixed debug value and then with rows 1 and 0 of the shared OperatePW table. On load,
''' Linguister sets the captions for the current Language. Info picks the error message text by
''' language, and OK or Cancel becomes the DialogResult for the caller.
''' </summary>
Public Class InPW

    ''' <summary>
    ''' Indexed by info_Text values: index 0 is the title and index 1 is the message. All three
    ''' arrays must keep the enum's order.
    ''' </summary>
    Public info_Text_C() As String = New String() {"提示", "密码错误或无权操作"}
    Public info_Text_TW() As String = New String() {"提示", "密碼錯誤或無權操作"}
    Public info_Text_E() As String = New String() {"Info", "The password err or no power to operate!"}


    Enum info_Text
        提示
        密码错误或无权操作
    End Enum


    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim j As Byte
        Dim PW As String = ""
        Dim PW2 As String = ""
        ' Expected encoded form of the built-in debug password. It must use the same
        ' concatenated-hex encoding as PW for the string comparison to match.
        PW2 = Hex(96) & Hex(96) & Hex(77) & Hex(75) & Hex(84) '调试密码
        If PasswordTextBox.Text.Length > 0 Then
            For j = 1 To PasswordTextBox.Text.Length
                ' Adds 6 to each character code and appends its hex digits without separators, so
                ' "A" (65) becomes 71, which is "47". The counter j is a Byte, so input longer
                ' than 255 characters overflows the loop.
                PW += Hex(Asc(Mid(PasswordTextBox.Text, j, 1)) + 6)
            Next
        End If

        ' An empty extra-level cell is set to 0, so Val below yields 0 and a row-0 match gives
        ' level 1.
        If OperatePW(0, 1) = "" Then
            OperatePW(0, 1) = 0
        End If

        ' The order of checks sets the level: debug 5, row 1 gives 4, and row 0 gives 1 plus its
        ' stored offset. For example, OperatePW(0,1) = "2" gives 3.
        If PW = PW2 Then
            OperatePower = 5
        ElseIf OperatePW(1, 0) = PW Then
            OperatePower = 4
        ElseIf OperatePW(0, 0) = PW Then
            OperatePower = 1 + Val(OperatePW(0, 1))
        Else
            OperatePower = 0
            MsgBox(Info(NorleNix.InPW.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(NorleNix.InPW.info_Text.提示))
        End If
        ' A wrong password answers Cancel, so no caller takes it as correct.
        Me.DialogResult = IIf(OperatePower > 0, System.Windows.Forms.DialogResult.OK, System.Windows.Forms.DialogResult.Cancel)
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        PasswordTextBox.Text = ""
    End Sub

    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            PasswordLabel.Text = "输入密码"
            OK.Text = "确定(&O)"
            Cancel.Text = "取消(&C)"
            Me.Text = "输入密码"

        ElseIf Language = _Language.繁体中文 Then
            PasswordLabel.Text = "輸入密碼"
            OK.Text = "確定(&O)"
            Cancel.Text = "取消(&C)"
            Me.Text = "輸入密碼"
        Else

            PasswordLabel.Text = "Input password"
            OK.Text = "OK(&O)"
            Cancel.Text = "Cancel(&C)"
            Me.Text = "Input password"
        End If
    End Sub

    ''' <summary>
    ''' Uses the enum value as the array index. Any language other than the two Chinese ones falls
    ''' back to English.
    ''' </summary>
    Function Info(ByVal inftxt As info_Text) As String
        If Language = _Language.简体中文 Then
            Return info_Text_C(inftxt)
        ElseIf Language = _Language.繁体中文 Then
            Return info_Text_TW(inftxt)
        Else
            Return info_Text_E(inftxt)
        End If
    End Function


End Class
