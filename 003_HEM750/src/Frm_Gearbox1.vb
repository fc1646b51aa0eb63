Imports NorleNix.Common

''' <summary>
''' Keeps slots 44 to 53 of BigConfig_4100.ConfigList in step with ten EditConfig controls on one
''' page. ReadValue copies each slot's IndataValue into a control's CValue, and WriteValue copies
''' the same pairs back, so a change to one mapping must be mirrored in the other. Load sets the
''' captions and then reads; after that the Enabled and Visible handlers take their direction from
''' ReadValueFlag, and closing writes. Each copy runs inside one Try, so the first exception stops
''' it and shows a message, and the pairs after the failing one stay as they were.
''' </summary>
Public Class Frm_Gearbox1
    ''' <summary>
    ''' ReadValueFlag decides the direction of the sync: load the controls from the table, or store
    ''' the controls into it.
    ''' </summary>
    Private Sub Frm_Gearbox1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' EnabledChanged fires both when the form is enabled and when it is disabled, so either
        ' change syncs in the direction ReadValueFlag gives.
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Syncing happens only when the form becomes visible; hiding it does nothing here.
    ''' </summary>
    Private Sub Frm_Gearbox1_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the current control values, whatever ReadValueFlag holds.
    ''' </summary>
    Private Sub Frm_Gearbox1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Gearbox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' Reading at Load gives the controls the table's values before the page is first shown.
        ' Without it they would show their designer values until a Visible or Enabled change came
        ' with ReadValueFlag set.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Table slots: 44 挡位换算误差 in EditConfig_1; 45 N挡输出设置 and 46 to 53, the output
    ''' settings of gears 1 to 8, in EditConfig_2 to EditConfig_10.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Control and slot numbers differ by 43: EditConfig_1 takes slot 44, EditConfig_2 (the
            ' N gear) takes 45, and EditConfig_10 (gear 8) takes 53.
            EditConfig_1.CValue = BigConfig_4100.ConfigList(44).IndataValue
            EditConfig_2.CValue = BigConfig_4100.ConfigList(45).IndataValue
            EditConfig_3.CValue = BigConfig_4100.ConfigList(46).IndataValue
            EditConfig_4.CValue = BigConfig_4100.ConfigList(47).IndataValue
            EditConfig_5.CValue = BigConfig_4100.ConfigList(48).IndataValue
            EditConfig_6.CValue = BigConfig_4100.ConfigList(49).IndataValue
            EditConfig_7.CValue = BigConfig_4100.ConfigList(50).IndataValue
            EditConfig_8.CValue = BigConfig_4100.ConfigList(51).IndataValue
            EditConfig_9.CValue = BigConfig_4100.ConfigList(52).IndataValue
            EditConfig_10.CValue = BigConfig_4100.ConfigList(53).IndataValue
        Catch err As Exception
            ' The message adds the form's Name and the method, so a read failure and a write
            ' failure on this page can be told apart.
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' Uses the same pairing as ReadValue in the other direction; a slot written before an
            ' exception keeps its new value.
            BigConfig_4100.ConfigList(44).IndataValue = EditConfig_1.CValue
            BigConfig_4100.ConfigList(45).IndataValue = EditConfig_2.CValue
            BigConfig_4100.ConfigList(46).IndataValue = EditConfig_3.CValue
            BigConfig_4100.ConfigList(47).IndataValue = EditConfig_4.CValue
            BigConfig_4100.ConfigList(48).IndataValue = EditConfig_5.CValue
            BigConfig_4100.ConfigList(49).IndataValue = EditConfig_6.CValue
            BigConfig_4100.ConfigList(50).IndataValue = EditConfig_7.CValue
            BigConfig_4100.ConfigList(51).IndataValue = EditConfig_8.CValue
            BigConfig_4100.ConfigList(52).IndataValue = EditConfig_9.CValue
            BigConfig_4100.ConfigList(53).IndataValue = EditConfig_10.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Labels follow NorleNix.Common.Language: Chinese and TradChinese get their own text, and any
    ''' other value gets English.
    ''' </summary>
    Private Sub Linguister()
        ' Within this form Linguister runs only from Load, so a language change shows here the
        ' next time the form is loaded.
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = "挡位控制输出"
            EditConfig_1.CName = "挡位换算误差"
            EditConfig_2.CName = "N挡输出设置"
            EditConfig_3.CName = "1挡输出设置"
            EditConfig_4.CName = "2挡输出设置"
            EditConfig_5.CName = "3挡输出设置"
            EditConfig_6.CName = "4挡输出设置"
            EditConfig_7.CName = "5挡输出设置"
            EditConfig_8.CName = "6挡输出设置"
            EditConfig_9.CName = "7挡输出设置"
            EditConfig_10.CName = "8挡输出设置"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            GroupBox1.Text = "擋位控制輸出"
            EditConfig_1.CName = "擋位換算誤差"
            EditConfig_2.CName = "N擋輸出設置"
            EditConfig_3.CName = "1擋輸出設置"
            EditConfig_4.CName = "2擋輸出設置"
            EditConfig_5.CName = "3擋輸出設置"
            EditConfig_6.CName = "4擋輸出設置"
            EditConfig_7.CName = "5擋輸出設置"
            EditConfig_8.CName = "6擋輸出設置"
            EditConfig_9.CName = "7擋輸出設置"
            EditConfig_10.CName = "8擋輸出設置"
        Else
            GroupBox1.Text = "Gear Control Output"
            EditConfig_1.CName = "Gear Calc Error"
            EditConfig_2.CName = "Gear N Output"
            EditConfig_3.CName = "Gear 1 Output"
            EditConfig_4.CName = "Gear 2 Output"
            EditConfig_5.CName = "Gear 3 Output"
            EditConfig_6.CName = "Gear 4 Output"
            EditConfig_7.CName = "Gear 5 Output"
            EditConfig_8.CName = "Gear 6 Output"
            EditConfig_9.CName = "Gear 7 Output"
            EditConfig_10.CName = "Gear 8 Output"
        End If
    End Sub
End Class
