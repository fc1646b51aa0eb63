Imports NorleNix
''' <summary>
''' Two combined outputs, block 3800 from 50. The string Tag ("1-2", "3-4" or "5-6") names the
''' pair. Combined output k has six registers from 50 + 6(k - 1): OR output 1 type and content,
''' OR output 2 type and content, AND output type and content. GroupBox1 shows the first of the
''' pair and GroupBox2 the second; in each, ComboBox rows 1-3 are the types and 4-6 the contents.
''' </summary>
Public Class Frm_Out_Relay_Com
    ''' <summary>
    ''' Six rows in the order GroupBox1 OR 1, OR 2, AND, then the same for GroupBox2, so position g
    ''' * 3 + r lines up with type_Index and content_Index.
    ''' </summary>
    Dim types() As ComboBox
    Dim contents() As ComboBox
    ''' <summary>
    ''' Filled in Load by enum name rather than by arithmetic; ReadValue and WriteValue index the
    ''' block with these members.
    ''' </summary>
    Dim type_Index(5) As Config_3800
    Dim content_Index(5) As Config_3800
    ''' <summary>
    ''' Common.ReadValueFlag set reloads the rows from block 3800, clear stores them; becoming
    ''' visible does the same.
    ''' </summary>
    Private Sub Frm_Out_Relay_Com_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Common.ReadValueFlag Then ReadValue() Else WriteValue()
    End Sub

    Private Sub Frm_Out_Relay_Com_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            If Common.ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Closing always stores the six rows.
    ''' </summary>
    Private Sub Frm_Out_Relay_Com_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Out_Relay_Com_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        types = New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox7, ComboBox8, ComboBox9}
        contents = New ComboBox() {ComboBox4, ComboBox5, ComboBox6, ComboBox10, ComboBox11, ComboBox12}
        ' "3-4" gives the combined outputs 3 and 4.
        Dim pair() As String = CStr(Tag).Split("-"c)
        Dim rows() As String = {"或输出1", "或输出2", "与输出"}
        For g As Integer = 0 To 1
            For r As Integer = 0 To 2
                ' For Tag "3-4", g = 1 and r = 2 build "自定义组合4与输出有效类型"; Enum.Parse throws
                ' ArgumentException when no Config_3800 member has the built name.
                type_Index(g * 3 + r) = [Enum].Parse(GetType(Config_3800), "自定义组合" & pair(g) & rows(r) & "有效类型")
                content_Index(g * 3 + r) = [Enum].Parse(GetType(Config_3800), "自定义组合" & pair(g) & rows(r) & "内容")
            Next
        Next
        ' Every row gets the active-type list and the Output list; only the content lists are
        ' widened.
        For i As Integer = 0 To 5
            AddComboItem(types(i), OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)
            AddComboItem(contents(i), Output_C, Output_TW, Output_E)
            SetCombobox_DroplistWidth(contents(i))
        Next
        ' Linguister takes pair so the group titles carry the combined output numbers.
        Linguister(pair)
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To 5
                ' A stored value outside its list throws; the Catch reports it and later rows keep
                ' their old selection.
                types(i).SelectedIndex = BigConfig_3800.ConfigList(type_Index(i)).IndataValue
                contents(i).SelectedIndex = BigConfig_3800.ConfigList(content_Index(i)).IndataValue
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To 5
                ' Writes the six pairs back through the same enum members ReadValue used.
                BigConfig_3800.ConfigList(type_Index(i)).IndataValue = types(i).SelectedIndex
                BigConfig_3800.ConfigList(content_Index(i)).IndataValue = contents(i).SelectedIndex
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Both groups get identical row captions; only their titles differ by pair number.
    ''' </summary>
    Private Sub Linguister(ByVal pair() As String)
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "自定义组合输出" & pair(0)
            GroupBox2.Text = "自定义组合输出" & pair(1)
            Label1.Text = "有效类型" : Label6.Text = "有效类型"
            Label2.Text = "输出内容" : Label7.Text = "输出内容"
            Label3.Text = "或输出1" : Label8.Text = "或输出1"
            Label4.Text = "或输出2" : Label9.Text = "或输出2"
            Label5.Text = "与输出" : Label10.Text = "与输出"
        ElseIf Common.Language = Common._Language.TradChinese Then
            GroupBox1.Text = "自定義組合輸出" & pair(0)
            GroupBox2.Text = "自定義組合輸出" & pair(1)
            Label1.Text = "有效類型" : Label6.Text = "有效類型"
            Label2.Text = "輸出內容" : Label7.Text = "輸出內容"
            Label3.Text = "或輸出1" : Label8.Text = "或輸出1"
            Label4.Text = "或輸出2" : Label9.Text = "或輸出2"
            Label5.Text = "與輸出" : Label10.Text = "與輸出"
        Else
            GroupBox1.Text = "Combined Output " & pair(0)
            GroupBox2.Text = "Combined Output " & pair(1)
            Label1.Text = "Active Type" : Label6.Text = "Active Type"
            Label2.Text = "Content" : Label7.Text = "Content"
            Label3.Text = "OR Output 1" : Label8.Text = "OR Output 1"
            Label4.Text = "OR Output 2" : Label9.Text = "OR Output 2"
            Label5.Text = "AND Output" : Label10.Text = "AND Output"
        End If
    End Sub
End Class
