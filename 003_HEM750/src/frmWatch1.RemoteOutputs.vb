' Localizes the captions of the watch form and records remote output requests from its ON/OFF
' buttons. Linguister and SetTip choose between simplified Chinese, traditional Chinese and
' English text from the current language setting, and GetStr does the same for the fixed set of
' names in UseStr. Each ON/OFF button pair writes the same three shared fields: a 1 or 0 flag, a
' pair-specific code in ComCmd.RemoteControl, and WorkNum set to 8. The click handlers only store
' these values and send nothing themselves. RemoteOutput shows or hides a button pair, and
' buttonPackage stacks a caption label and a front picture inside a bottom picture.
Imports NorleNix
Imports NorleNix.Common

Partial Public Class frmWatch1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Members take implicit values from 0 (警告报警) up to 32 (起动继电器输出); for example, 可编程输出口1 is 11.
    ''' GetStr passes these values straight to the per-language lookups, so inserting or reordering
    ''' members shifts every later name unless UseStr_C, UseStr_TW and UseStr_E change in step.
    ''' </summary>
    Private Enum UseStr
        警告报警
        可编程输入口1
        可编程输入口2
        可编程输入口3
        可编程输入口4
        可编程输入口5
        可编程输入口6
        可编程输入口7
        可编程输入口8
        可编程输入口9
        故障报警
        可编程输出口1
        可编程输出口2
        可编程输出口3
        可编程输出口4
        可编程输出口5
        可编程输出口6
        可编程输出口7
        可编程输出口8
        可编程输出口9
        可编程输出口10
        可编程传感器1
        可编程传感器2
        可编程传感器3
        可编程传感器4
        可编程传感器5
        维护计时1
        维护计时2
        维护计时3
        维护计时4
        维护计时5
        燃油继电器输出
        起动继电器输出
    End Enum
    ''' <summary>
    ''' Sets the captions of the group boxes, labels and output buttons for the current language.
    ''' Every branch assigns the same set of controls. A control set in only one branch would keep
    ''' whatever text it already had, which could be another language's caption.
    ''' </summary>
    Private Sub Linguister()

        ' The control numbering does not follow the caption order; for example, Label13 shows
        ' sensor 1 and Label10 shows sensor 2. Match controls by name, not by position in this
        ' list.
        If Language = _Language.简体中文 Then
            GroupBox6.Text = "挡位信息"
            Label142.Text = "1挡累计运行时间"
            Label156.Text = "8挡累计运行时间"
            Label154.Text = "7挡累计运行时间"
            Label152.Text = "6挡累计运行时间"
            Label150.Text = "5挡累计运行时间"
            Label148.Text = "4挡累计运行时间"
            Label144.Text = "2挡累计运行时间"
            Label146.Text = "3挡累计运行时间"
            GroupBox5.Text = "维护信息"
            Label140.Text = "维护计时5"
            Label138.Text = "维护计时4"
            Label136.Text = "维护计时3"
            Label134.Text = "维护计时2"
            Label130.Text = "维护计时1"

            GroupBox1.Text = "传感器"
            Label15.Text = "变速箱油压"
            Label2.Text = "可编程传感器5"
            Label14.Text = "柱塞泵压力"
            Label3.Text = "可编程传感器4"
            Label13.Text = "可编程传感器1 "
            Label4.Text = "柱塞泵出口压力"
            Label10.Text = "可编程传感器2"
            Label5.Text = "可编程传感器3 "
            Label9.Text = "变速箱温度"
            Label6.Text = "柱塞泵温度"
            GroupBox3.Text = "输入口"
            Label29.Text = "可编程输入口5"
            Label65.Text = "可编程输入口1"
            Label28.Text = "可编程输入口8"
            Label62.Text = "可编程输入口4"
            Label27.Text = "可编程输入口7"
            Label30.Text = "可编程输入口9"
            Label24.Text = "可编程输入口6"
            Label63.Text = "可编程输入口3"
            Label64.Text = "可编程输入口2"
            Label163.Text = "急停输入"
            GroupBox7.Text = "输出口"

            ' Odd-numbered buttons get the "output" caption and even-numbered ones the "no output"
            ' caption. This matches the click handlers below, where odd buttons set the flag to 1
            ' and even buttons set it to 0.
            Button18.Text = "不输出"
            Button16.Text = "不输出"
            Button14.Text = "不输出"
            Button12.Text = "不输出"
            Button10.Text = "不输出"
            Button17.Text = "输出"

            Button15.Text = "输出"
            Button13.Text = "输出"
            Button11.Text = "输出"
            Button9.Text = "输出"

            Button8.Text = "不输出"

            Button7.Text = "输出"

            Button6.Text = "不输出"

            Button5.Text = "输出"

            Button4.Text = "不输出"
            Button3.Text = "输出"

            Button2.Text = "不输出"

            Button1.Text = "输出"

            Button20.Text = "不输出"

            Button19.Text = "输出"

            Label23.Text = "可编程输出口10"
            Label22.Text = "可编程输出口9"
            Label19.Text = "可编程输出口8"
            Label18.Text = "可编程输出口7"
            Label69.Text = "可编程输出口6"
            Label70.Text = "可编程输出口5"
            Label71.Text = "可编程输出口4"
            Label72.Text = "可编程输出口3"
            Label73.Text = "可编程输出口2"
            Label74.Text = "可编程输出口1"
            Label1.Text = "燃油继电器输出"
            Label16.Text = "起动继电器输出"
        ElseIf Language = _Language.繁体中文 Then
            GroupBox6.Text = "擋位資訊"
            Label142.Text = "1擋累計運行時間"
            Label156.Text = "8擋累計運行時間"
            Label154.Text = "7擋累計運行時間"
            Label152.Text = "6擋累計運行時間"
            Label150.Text = "5擋累計運行時間"
            Label148.Text = "4擋累計運行時間"
            Label144.Text = "2擋累計運行時間"
            Label146.Text = "3擋累計運行時間"
            GroupBox5.Text = "維護資訊"
            Label140.Text = "維護計時5"
            Label138.Text = "維護計時4"
            Label136.Text = "維護計時3"
            Label134.Text = "維護計時2"
            Label130.Text = "維護計時1"

            GroupBox1.Text = "感測器"
            Label15.Text = "變速箱油壓"
            Label2.Text = "可編程傳感器5"
            Label14.Text = "柱塞泵壓力"
            Label3.Text = "可編程傳感器4"
            Label13.Text = "可編程傳感器1 "
            Label4.Text = "柱塞泵出口壓力"
            Label10.Text = "可編程傳感器2"
            Label5.Text = "可編程傳感器3 "
            Label9.Text = "變速箱溫度"
            Label6.Text = "柱塞泵溫度"
            GroupBox3.Text = "輸入口"
            Label29.Text = "可編程輸入口5"
            Label65.Text = "可編程輸入口1"
            Label28.Text = "可編程輸入口8"
            Label62.Text = "可編程輸入口4"
            Label27.Text = "可編程輸入口7"
            Label30.Text = "可編程輸入口9"
            Label24.Text = "可編程輸入口6"
            Label63.Text = "可編程輸入口3"
            Label64.Text = "可編程輸入口2"
            Label163.Text = "急停輸入"
            GroupBox7.Text = "輸出口"
            Button18.Text = "不輸出"
            Button16.Text = "不輸出"
            Button14.Text = "不輸出"
            Button12.Text = "不輸出"
            Button10.Text = "不輸出"
            Button17.Text = "輸出"

            Button15.Text = "輸出"
            Button13.Text = "輸出"
            Button11.Text = "輸出"
            Button9.Text = "輸出"

            Button8.Text = "不輸出"

            Button7.Text = "輸出"

            Button6.Text = "不輸出"

            Button5.Text = "輸出"

            Button4.Text = "不輸出"
            Button3.Text = "輸出"

            Button2.Text = "不輸出"

            Button1.Text = "輸出"

            Button20.Text = "不輸出"

            Button19.Text = "輸出"

            Label23.Text = "可編程輸出口10"
            Label22.Text = "可編程輸出口9"
            Label19.Text = "可編程輸出口8"
            Label18.Text = "可編程輸出口7"
            Label69.Text = "可編程輸出口6"
            Label70.Text = "可編程輸出口5"
            Label71.Text = "可編程輸出口4"
            Label72.Text = "可編程輸出口3"
            Label73.Text = "可編程輸出口2"
            Label74.Text = "可編程輸出口1"

            Label1.Text = "燃油繼電器輸出"
            Label16.Text = "起動繼電器輸出"
        Else
            GroupBox6.Text = "Gear"
            Label142.Text = "Gear 1 Run Time"
            Label156.Text = "Gear 8 Run Time"
            Label154.Text = "Gear 7 Run Time"
            Label152.Text = "Gear 6 Run Time"
            Label150.Text = "Gear 5 Run Time"
            Label148.Text = "Gear 4 Run Time"
            Label144.Text = "Gear 2 Run Time"
            Label146.Text = "Gear 3 Run Time"
            GroupBox5.Text = "Maintenance"
            Label140.Text = "MaintenanceTime 5"
            Label138.Text = "MaintenanceTime 4"
            Label136.Text = "MaintenanceTime 3"
            Label134.Text = "MaintenanceTime 2"
            Label130.Text = "MaintenanceTime 1"

            GroupBox1.Text = "Aux Sensor"
            Label15.Text = "Gearbox Pres."
            Label2.Text = "Aux Sensor 5"
            Label14.Text = "Pump Oil Pres."
            Label3.Text = "Aux Sensor 4"
            Label13.Text = "Aux Sensor 1 "
            Label4.Text = "Outlet Pres."
            Label10.Text = "Aux Sensor 2"
            Label5.Text = "Aux Sensor 3 "
            Label9.Text = "Gearbox Temp."
            Label6.Text = "Pump Oil Temp."
            GroupBox3.Text = "Input Status"
            Label29.Text = "Input5"
            Label65.Text = "Input1"
            Label28.Text = "Input8"
            Label62.Text = "Input4"
            Label27.Text = "Input7"
            Label30.Text = "Input9"
            Label24.Text = "Input6"
            Label63.Text = "Input3"
            Label64.Text = "Input2"
            Label163.Text = "Emergency Stop"
            GroupBox7.Text = "Output Status"
            Button18.Text = "OFF"
            Button16.Text = "OFF"
            Button14.Text = "OFF"
            Button12.Text = "OFF"
            Button10.Text = "OFF"
            Button17.Text = "ON"

            Button15.Text = "ON"
            Button13.Text = "ON"
            Button11.Text = "ON"
            Button9.Text = "ON"

            Button8.Text = "OFF"

            Button7.Text = "ON"

            Button6.Text = "OFF"

            Button5.Text = "ON"

            Button4.Text = "OFF"
            Button3.Text = "ON"

            Button2.Text = "OFF"

            Button1.Text = "ON"

            Button20.Text = "OFF"

            Button19.Text = "ON"


            Label23.Text = "Output10"
            Label22.Text = "Output9"
            Label19.Text = "Output8"
            Label18.Text = "Output7"
            Label69.Text = "Output6"
            Label70.Text = "Output5"
            Label71.Text = "Output4"
            Label72.Text = "Output3"
            Label73.Text = "Output2"
            Label74.Text = "Output1"

            Label1.Text = "Fuel Relay"
            Label16.Text = "Crank Relay"

        End If


    End Sub
    ''' <summary>
    ''' Returns the display name of a UseStr member in the current language, looked up by the
    ''' member's numeric value; for example, 可编程传感器1 (value 21) reads entry 21 of the chosen table.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr) As String
        If Common.Language = _Language.简体中文 Then
            Return UseStr_C(_UseStr)
        ElseIf Common.Language = _Language.繁体中文 Then
            Return UseStr_TW(_UseStr)
        Else
            Return UseStr_E(_UseStr)
        End If
    End Function
    ''' <summary>
    ''' Buttons 1 to 20 form ten pairs, and both buttons of a pair write the same code: pair 1/2
    ''' writes 21, pair 3/4 writes 22, and so on up to pair 19/20 writing 30. Within a pair, the odd
    ''' button sets the flag to 1 and the even button sets it to 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The flag is written before the code and WorkNum, so by the time WorkNum holds 8 the
        ' on/off value for the chosen code is already in place.
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 21
        ' The same WorkNum value is used for every button. Only RemoteContorlFlag and
        ' ComCmd.RemoteControl tell the requests apart.
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' Same code as Button1; only the flag differs, so one output is switched by this pair.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 21
        WorkNum = 8
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 22
        WorkNum = 8
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 22
        WorkNum = 8
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 23
        WorkNum = 8
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 23
        WorkNum = 8
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 24
        WorkNum = 8
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 24
        WorkNum = 8
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 25
        WorkNum = 8
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 25
        WorkNum = 8
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 26
        WorkNum = 8
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 26
        WorkNum = 8
    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 27
        WorkNum = 8
    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 27
        WorkNum = 8
    End Sub

    Private Sub Button15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 28
        WorkNum = 8
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 28
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Pair 17/18 uses code 29, following the 21 + (pair index − 1) pattern: pair 9 gives 21 + 8 =
    ''' 29.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 29
        WorkNum = 8
    End Sub

    Private Sub Button18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 29
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' Last pair, code 30. Adding another output pair would continue the pattern with code 31 and a
    ''' matching caption branch in Linguister.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 30
        WorkNum = 8
    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 30
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Shows both buttons only when Index equals exactly 26; any other value, including 0, hides
    ''' both. The two buttons are always shown or hidden together, so a pair never appears
    ''' half-visible.
    ''' </summary>
    Private Sub RemoteOutput(ByVal Index As UInt16, ByVal btn1 As Button, ByVal btn2 As Button)
        If Index = 26 Then
            btn1.Visible = True
            btn2.Visible = True
        Else
            btn1.Visible = False
            btn2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Attaches one of three tooltip texts to the picture, using the same language selection as
    ''' Linguister. The ByRef parameter is not reassigned, so the caller's variable is left
    ''' unchanged. Calling it again replaces the earlier tooltip for that picture instead of adding
    ''' a second one.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Language = _Language.简体中文 Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf Language = _Language.繁体中文 Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub
    ''' <summary>
    ''' Nests the label and the front picture inside the bottom picture so they move and hide with
    ''' it. Adding a control to a new Controls collection removes it from its previous parent.
    ''' </summary>
    Private Sub buttonPackage(ByRef bottomButton As Windows.Forms.PictureBox, ByRef frontButton As Windows.Forms.PictureBox, ByRef label As Windows.Forms.Label)

        ' The label is added before the front picture. Controls earlier in a WinForms Controls
        ' collection sit higher in the z-order, so the label is drawn over the front picture.
        bottomButton.Controls.Add(label)
        ' The label is centered against the front picture's size, not the bottom picture's size.
        ' The "/" operator gives a Double that is rounded to even when assigned: a height of 40
        ' with a label height of 13 gives 13.5, which becomes Top = 14. A label taller than the
        ' picture gets a negative offset.
        label.Top = (frontButton.Height - label.Height) / 2
        label.Left = (frontButton.Width - label.Width) / 2
        ' The front picture is placed at the bottom picture's top-left corner. Its Left and Top
        ' are therefore relative to bottomButton from this point on.
        bottomButton.Controls.Add(frontButton)
        frontButton.Left = 0
        frontButton.Top = 0
    End Sub

    ''' <summary>
    ''' These click handlers have empty bodies, so clicking these labels changes no state.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub
End Class
