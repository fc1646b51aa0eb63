' Keeps a pump settings form in step with entries of the shared
' Define_750.BigConfig_4300.ConfigList. On load it sets the captions for the current language and
' copies stored values into five editors. On close it copies them back. When the form is
' re-enabled or shown again, NorleNix.Common.ReadValueFlag picks the direction: if set, the store
' is reloaded into the editors, and if clear, the editors are written to the store. ReadValue and
' WriteValue share one fixed editor-to-index mapping, so the two must change together.
Option Strict Off
Option Explicit On

Public Class Frm_Pump

    ''' <summary>
    ''' Runs on both enabling and disabling, so every toggle of Enabled triggers a full read or
    ''' write.
    ''' </summary>
    Private Sub Frm_Gen2_Volt_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' 是否有控制命令
        If NorleNix.Common.ReadValueFlag Then
            ' 读取当前设置
            ReadValue()
        Else
            ' 改写当前设置
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Only the change to visible acts. Hiding the form leaves both the editors and the store
    ''' untouched.
    ''' </summary>
    Private Sub Frm_Gearbox1_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ' 是否有控制命令
            If NorleNix.Common.ReadValueFlag Then
                ' 读取当前设置
                ReadValue()
            Else
                ' 改写当前设置
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves on close even when ReadValueFlag is set, so the last edits reach the store.
    ''' </summary>
    Private Sub Frm_Gen2_Volt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' 关闭时，改写当前设置
        WriteValue()
    End Sub

    Private Sub Frm_Gen2_Volt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

 
    ''' <summary>
    ''' The mapping is not in editor order: EditConfig_1 takes index 5, EditConfig_2 takes index 0,
    ''' and EditConfig_7 to 9 take indices 6 to 8. Editors 3 to 6 only get captions. An exception,
    ''' such as a list shorter than nine entries, stops at the failing line, so earlier editors keep
    ''' their new values and only a message box reports it.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_1.CValue = Define_750.BigConfig_4300.ConfigList(5).IndataValue
            EditConfig_2.CValue = Define_750.BigConfig_4300.ConfigList(0).IndataValue
            EditConfig_7.CValue = Define_750.BigConfig_4300.ConfigList(6).IndataValue
            EditConfig_8.CValue = Define_750.BigConfig_4300.ConfigList(7).IndataValue
            EditConfig_9.CValue = Define_750.BigConfig_4300.ConfigList(8).IndataValue
        Catch ex As Exception
            MsgBox(Text + " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try


    End Sub

    ''' <summary>
    ''' Mirrors ReadValue with the same indices. A failure partway leaves the earlier entries
    ''' already overwritten in the store.
    ''' </summary>
    Private Sub WriteValue()
        Try
            Define_750.BigConfig_4300.ConfigList(5).IndataValue = EditConfig_1.CValue
            Define_750.BigConfig_4300.ConfigList(0).IndataValue = EditConfig_2.CValue
            Define_750.BigConfig_4300.ConfigList(6).IndataValue = EditConfig_7.CValue
            Define_750.BigConfig_4300.ConfigList(7).IndataValue = EditConfig_8.CValue
            Define_750.BigConfig_4300.ConfigList(8).IndataValue = EditConfig_9.CValue

        Catch ex As Exception
            MsgBox(Text + " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Any language other than Chinese or TradChinese falls through to the last branch.
    ''' </summary>
    Private Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            GroupBox1.Text = "柱塞泵设置"
            EditConfig_1.CName = "缸数"

            EditConfig_2.CName = "水功率系数"
            EditConfig_3.CName = "当前泵出口压力"
            EditConfig_4.CName = "泵出口压力小区间"
            EditConfig_5.CName = "泵出口压力大区间"
            EditConfig_6.CName = "当前泵出口排量"
            EditConfig_7.CName = "柱塞泵直径"
            EditConfig_8.CName = "冲程长度"
            EditConfig_9.CName = "齿轮传动比"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            GroupBox1.Text = "柱塞泵設置"
            EditConfig_1.CName = "缸數"
            EditConfig_2.CName = "功率係數"
            EditConfig_3.CName = "當前泵出口壓力"
            EditConfig_4.CName = "泵出口壓力社區間"
            EditConfig_5.CName = "泵出口壓力大區間"
            EditConfig_6.CName = "當前泵出口排量"
            EditConfig_7.CName = "柱塞泵直徑"
            EditConfig_8.CName = "衝程長度"
            EditConfig_9.CName = "齒輪傳動比"
        Else
            GroupBox1.Text = "Pump Set"
            EditConfig_1.CName = "Cylinder Number"
            EditConfig_2.CName = "WaterPower Factor"
            EditConfig_3.CName = "当前泵出口压力"
            EditConfig_4.CName = "泵出口压力小区间"
            EditConfig_5.CName = "泵出口压力大区间"
            EditConfig_6.CName = "当前泵出口排量"

            EditConfig_7.CName = "Diameter"         '柱塞泵直径       
            EditConfig_8.CName = "Stroke Length"    ' 冲程长度
            EditConfig_9.CName = "Pump Gear Ratio" '齿轮传动比
        End If
    End Sub
End Class
