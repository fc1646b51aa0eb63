Imports NorleNix.Common

Public Class Frm_Event

    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' Shows the log last read, if any, so reopening the page keeps it.
        UI_ReadLog()
    End Sub

    ''' <summary>
    ''' Called by the work loop (Case 7) after Mod_Event.ReadEventlogF. The records are already in
    ''' display order; blank records (an empty log gives one) are skipped.
    ''' </summary>
    Public Sub UI_ReadLog()
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf UI_ReadLog))
            Return
        End If
        DataGridView1.Rows.Clear()
        If Mod_Event.EventRecord Is Nothing Then Return
        For i As Integer = 0 To Mod_Event.EventRecord.Length - 1
            If Mod_Event.EventRecord(i).EventType Is Nothing Then Continue For
            DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, Mod_Event.EventRecord(i).EventType, _
                                   Mod_Event.EventRecord(i).EventItem, Mod_Event.EventRecord(i).EventTime)
        Next
    End Sub

    ''' <summary>
    ''' Called by the work loop (Case 8) after Mod_Event.ClearEvent. The records are dropped too, so
    ''' they do not come back when the page is reopened.
    ''' </summary>
    Public Sub ClearDatagridView()
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf ClearDatagridView))
            Return
        End If
        Mod_Event.EventRecord = Nothing
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The work loop reads the log (Case 7) and then calls UI_ReadLog.
        ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The work loop checks the password, clears the log (Case 8) and then calls ClearDatagridView.
        ComCmd.ClrEventLog = True
    End Sub

    Private Sub Linguister()
        If Language = _Language.SimpChinese Then
            Column1.HeaderText = "序号"
            Column2.HeaderText = "事件类型"
            Column3.HeaderText = "事件内容"
            Column4.HeaderText = "时间"
            Button1.Text = "读取记录"
            Button2.Text = "清除记录"
        ElseIf Language = _Language.TradChinese Then
            Column1.HeaderText = "序號"
            Column2.HeaderText = "事件類型"
            Column3.HeaderText = "事件內容"
            Column4.HeaderText = "時間"
            Button1.Text = "讀取記錄"
            Button2.Text = "清除記錄"
        Else
            Column1.HeaderText = "No."
            Column2.HeaderText = "Event Type"
            Column3.HeaderText = "Event"
            Column4.HeaderText = "Time"
            Button1.Text = "Read Log"
            Button2.Text = "Clear Log"
        End If
    End Sub

End Class
