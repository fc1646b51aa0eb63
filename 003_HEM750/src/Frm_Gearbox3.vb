Imports NorleNix.Common

''' <summary>
''' Binds five gear-protection blocks of BigConfig_4100.ConfigList to one page; each block has a
''' tick box, an action combo and three values. Every slot index is First plus an offset and every
''' caption number comes from FirstGear, so a subclass that overrides those two properties gets the
''' same page for other gears with no other change. Load fills the combos, sets the captions and
''' then reads; after that Enabled and Visible changes sync in the direction ReadValueFlag gives,
''' and closing writes. Each tick box switches its block's panel on or off.
''' </summary>
Public Class Frm_Gearbox3
    ''' <summary>
    ''' ReadValueFlag decides the direction of the sync: load the controls from the table, or store
    ''' the controls into it.
    ''' </summary>
    Private Sub Frm_Gearbox3_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' EnabledChanged runs on both enabling and disabling, so with ReadValueFlag clear even
        ' disabling the page stores the controls.
        If ReadValueFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Syncing happens only when the form becomes visible; hiding it does nothing here.
    ''' </summary>
    Private Sub Frm_Gearbox3_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Visible is tested after it has changed, so hiding the page neither reads nor writes.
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
    Private Sub Frm_Gearbox3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This write ignores ReadValueFlag, so the close stores the user's last entries into all
        ' 25 slots from First to First + 24.
        WriteValue()
    End Sub

    ''' <summary>
    ''' Items must be added before ReadValue, or the stored indices have no items to select and the
    ''' assignments throw.
    ''' </summary>
    Private Sub Frm_Gearbox3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ComboBox1 to ComboBox5 get the same three arguments; their selected indices are stored
        ' at First + 1, + 6, + 11, + 16 and + 21.
        AddComboItem(ComboBox1, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox2, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox3, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox4, SensorAction_C, SensorAction_TW, SensorAction_E)
        AddComboItem(ComboBox5, SensorAction_C, SensorAction_TW, SensorAction_E)

        ' Linguister and ReadValue both go through the overridable First and FirstGear, so a
        ' subclass's values already apply here at Load.
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' The page's first table slot and first gear; Frm_Gearbox4 overrides them for gears 6 to 10.
    ''' </summary>
    Protected Overridable ReadOnly Property First As Integer
        Get
            ' Slot 56 is block 1's enable flag. With five blocks of five slots the page ends at 56
            ' + 24 = 80, and the next five gears would begin at 81.
            Return 56
        End Get
    End Property

    Protected Overridable ReadOnly Property FirstGear As Integer
        Get
            ' Only the captions use FirstGear and the slot indices come from First alone, so the
            ' two must be overridden together to stay matched.
            Return 1
        End Get
    End Property

    ''' <summary>
    ''' Gear k uses table slots 56 + 5(k - 1) to 60 + 5(k - 1) in the order enable, action,
    ''' pressure, return, delay; this page holds gears 1 to 5, slots 56 to 80.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Block b on this page starts at offset 5(b - 1): block 1 at First, block 2 at First +
            ' 5, and block 5 at First + 20 (slot 76 for First 56).
            CheckBox1.Checked = IIf(BigConfig_4100.ConfigList(First).IndataValue = 1, True, False)
            ' The stored action must be -1 or a valid index into ComboBox1's items. Otherwise the
            ' assignment throws, and the catch skips the rest of block 1 and all of blocks 2 to 5,
            ' leaving those controls as they were.
            ComboBox1.SelectedIndex = BigConfig_4100.ConfigList(First + 1).IndataValue
            EditConfig_1.CValue = BigConfig_4100.ConfigList(First + 2).IndataValue
            EditConfig_2.CValue = BigConfig_4100.ConfigList(First + 3).IndataValue
            EditConfig_3.CValue = BigConfig_4100.ConfigList(First + 4).IndataValue

            ' Block 2 covers gear FirstGear + 1 and slots 61 to 65 with First 56; its pressure is
            ' shown in EditConfig_4.
            CheckBox2.Checked = IIf(BigConfig_4100.ConfigList(First + 5).IndataValue = 1, True, False)
            ComboBox2.SelectedIndex = BigConfig_4100.ConfigList(First + 6).IndataValue
            EditConfig_4.CValue = BigConfig_4100.ConfigList(First + 7).IndataValue
            EditConfig_5.CValue = BigConfig_4100.ConfigList(First + 8).IndataValue
            EditConfig_6.CValue = BigConfig_4100.ConfigList(First + 9).IndataValue

            ' Block 3 reads First + 10 to First + 14, which are slots 66 to 70 with First 56.
            CheckBox3.Checked = IIf(BigConfig_4100.ConfigList(First + 10).IndataValue = 1, True, False)
            ComboBox3.SelectedIndex = BigConfig_4100.ConfigList(First + 11).IndataValue
            EditConfig_7.CValue = BigConfig_4100.ConfigList(First + 12).IndataValue
            EditConfig_8.CValue = BigConfig_4100.ConfigList(First + 13).IndataValue
            EditConfig_9.CValue = BigConfig_4100.ConfigList(First + 14).IndataValue

            CheckBox4.Checked = IIf(BigConfig_4100.ConfigList(First + 15).IndataValue = 1, True, False)
            ComboBox4.SelectedIndex = BigConfig_4100.ConfigList(First + 16).IndataValue
            EditConfig_10.CValue = BigConfig_4100.ConfigList(First + 17).IndataValue
            EditConfig_11.CValue = BigConfig_4100.ConfigList(First + 18).IndataValue
            EditConfig_12.CValue = BigConfig_4100.ConfigList(First + 19).IndataValue

            ' Block 5 closes the range at First + 24, slot 80 with First 56, the last slot this
            ' page touches.
            CheckBox5.Checked = IIf(BigConfig_4100.ConfigList(First + 20).IndataValue = 1, True, False)
            ComboBox5.SelectedIndex = BigConfig_4100.ConfigList(First + 21).IndataValue
            EditConfig_13.CValue = BigConfig_4100.ConfigList(First + 22).IndataValue
            EditConfig_14.CValue = BigConfig_4100.ConfigList(First + 23).IndataValue
            EditConfig_15.CValue = BigConfig_4100.ConfigList(First + 24).IndataValue
        Catch err As Exception
            ' The message carries whatever Name the form instance has, so a page built on a
            ' subclass reports under that instance's name.
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' Writes 1 for a ticked box and 0 otherwise. ReadValue ticks only on 1, so a stored 3
            ' reads as clear and is written back as 0.
            BigConfig_4100.ConfigList(First).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            ' An empty selection stores -1, which ReadValue accepts again as no selection.
            BigConfig_4100.ConfigList(First + 1).IndataValue = ComboBox1.SelectedIndex
            BigConfig_4100.ConfigList(First + 2).IndataValue = EditConfig_1.CValue
            BigConfig_4100.ConfigList(First + 3).IndataValue = EditConfig_2.CValue
            BigConfig_4100.ConfigList(First + 4).IndataValue = EditConfig_3.CValue

            BigConfig_4100.ConfigList(First + 5).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            BigConfig_4100.ConfigList(First + 6).IndataValue = ComboBox2.SelectedIndex
            BigConfig_4100.ConfigList(First + 7).IndataValue = EditConfig_4.CValue
            BigConfig_4100.ConfigList(First + 8).IndataValue = EditConfig_5.CValue
            BigConfig_4100.ConfigList(First + 9).IndataValue = EditConfig_6.CValue

            BigConfig_4100.ConfigList(First + 10).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_4100.ConfigList(First + 11).IndataValue = ComboBox3.SelectedIndex
            BigConfig_4100.ConfigList(First + 12).IndataValue = EditConfig_7.CValue
            BigConfig_4100.ConfigList(First + 13).IndataValue = EditConfig_8.CValue
            BigConfig_4100.ConfigList(First + 14).IndataValue = EditConfig_9.CValue

            BigConfig_4100.ConfigList(First + 15).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            BigConfig_4100.ConfigList(First + 16).IndataValue = ComboBox4.SelectedIndex
            BigConfig_4100.ConfigList(First + 17).IndataValue = EditConfig_10.CValue
            BigConfig_4100.ConfigList(First + 18).IndataValue = EditConfig_11.CValue
            BigConfig_4100.ConfigList(First + 19).IndataValue = EditConfig_12.CValue

            ' Writes run in the same slot order as reads, so an exception part-way leaves the
            ' slots before it updated and the slots after it unchanged.
            BigConfig_4100.ConfigList(First + 20).IndataValue = IIf(CheckBox5.Checked, 1, 0)
            BigConfig_4100.ConfigList(First + 21).IndataValue = ComboBox5.SelectedIndex
            BigConfig_4100.ConfigList(First + 22).IndataValue = EditConfig_13.CValue
            BigConfig_4100.ConfigList(First + 23).IndataValue = EditConfig_14.CValue
            BigConfig_4100.ConfigList(First + 24).IndataValue = EditConfig_15.CValue
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Labels follow NorleNix.Common.Language: Chinese and TradChinese get their own text, and any
    ''' other value gets English.
    ''' </summary>
    Private Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            ' Integer division gives the group number: (1 + 4) \ 5 = 1 for FirstGear 1, and (6 +
            ' 4) \ 5 = 2 for FirstGear 6.
            GroupBox1.Text = "挡位保护" & (FirstGear + 4) \ 5
            ' Caption numbers run from FirstGear to FirstGear + 4, matching blocks 1 to 5 and
            ' their slots from First on.
            CheckBox1.Text = FirstGear & "挡保护"
            Label1.Text = "报警动作"
            EditConfig_1.CName = "压力值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"

            CheckBox2.Text = (FirstGear + 1) & "挡保护"
            Label2.Text = "报警动作"
            EditConfig_4.CName = "压力值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"

            CheckBox3.Text = (FirstGear + 2) & "挡保护"
            Label3.Text = "报警动作"
            EditConfig_7.CName = "压力值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延时值"

            CheckBox4.Text = (FirstGear + 3) & "挡保护"
            Label4.Text = "报警动作"
            EditConfig_10.CName = "压力值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"

            CheckBox5.Text = (FirstGear + 4) & "挡保护"
            Label5.Text = "报警动作"
            EditConfig_13.CName = "压力值"
            EditConfig_14.CName = "返回值"
            EditConfig_15.CName = "延时值"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            GroupBox1.Text = "擋位保護" & (FirstGear + 4) \ 5
            CheckBox1.Text = FirstGear & "擋保護"
            Label1.Text = "報警動作"
            EditConfig_1.CName = "壓力值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延時值"

            CheckBox2.Text = (FirstGear + 1) & "擋保護"
            Label2.Text = "報警動作"
            EditConfig_4.CName = "壓力值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延時值"

            CheckBox3.Text = (FirstGear + 2) & "擋保護"
            Label3.Text = "報警動作"
            EditConfig_7.CName = "壓力值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延時值"

            CheckBox4.Text = (FirstGear + 3) & "擋保護"
            Label4.Text = "報警動作"
            EditConfig_10.CName = "壓力值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延時值"

            CheckBox5.Text = (FirstGear + 4) & "擋保護"
            Label5.Text = "報警動作"
            EditConfig_13.CName = "壓力值"
            EditConfig_14.CName = "返回值"
            EditConfig_15.CName = "延時值"
        Else
            ' Each language branch uses the same group number and gear numbers; only the words
            ' differ.
            GroupBox1.Text = "Gear Protect " & (FirstGear + 4) \ 5
            CheckBox1.Text = "Gear " & FirstGear & " Protect"
            Label1.Text = "Action"
            EditConfig_1.CName = "Pressure"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"

            CheckBox2.Text = "Gear " & (FirstGear + 1) & " Protect"
            Label2.Text = "Action"
            EditConfig_4.CName = "Pressure"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"

            CheckBox3.Text = "Gear " & (FirstGear + 2) & " Protect"
            Label3.Text = "Action"
            EditConfig_7.CName = "Pressure"
            EditConfig_8.CName = "Return"
            EditConfig_9.CName = "Delay"

            CheckBox4.Text = "Gear " & (FirstGear + 3) & " Protect"
            Label4.Text = "Action"
            EditConfig_10.CName = "Pressure"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Delay"

            CheckBox5.Text = "Gear " & (FirstGear + 4) & " Protect"
            Label5.Text = "Action"
            EditConfig_13.CName = "Pressure"
            EditConfig_14.CName = "Return"
            EditConfig_15.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Each alarm's panel is enabled only while its checkbox is ticked; the stored values are kept
    ''' either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckedChanged is raised only when Checked changes, including when ReadValue sets it.
        ' The panel therefore follows the loaded enable flag whenever that flag differs from the
        ' box's previous state.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel6.Enabled = CheckBox5.Checked
    End Sub

    ''' <summary>
    ''' Moving focus off the combo boxes means a mouse-wheel turn after the pointer leaves cannot
    ''' change their selection.
    ''' </summary>
    Private Sub ComboBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave, ComboBox2.MouseLeave, ComboBox3.MouseLeave, ComboBox4.MouseLeave, ComboBox5.MouseLeave
        ' Whichever of the five combos the pointer leaves, focus moves to CheckBox1, the first
        ' block's tick box.
        Me.CheckBox1.Focus()
    End Sub
End Class
