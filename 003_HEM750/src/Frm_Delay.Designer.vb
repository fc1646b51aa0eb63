<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Delay
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.EditConfig_1 = New UserControl.EditConfig_()
        Me.EditConfig_2 = New UserControl.EditConfig_()
        Me.EditConfig_3 = New UserControl.EditConfig_()
        Me.EditConfig_4 = New UserControl.EditConfig_()
        Me.EditConfig_5 = New UserControl.EditConfig_()
        Me.EditConfig_6 = New UserControl.EditConfig_()
        Me.EditConfig_7 = New UserControl.EditConfig_()
        Me.EditConfig_8 = New UserControl.EditConfig_()
        Me.EditConfig_9 = New UserControl.EditConfig_()
        Me.EditConfig_10 = New UserControl.EditConfig_()
        Me.EditConfig_11 = New UserControl.EditConfig_()
        Me.EditConfig_12 = New UserControl.EditConfig_()
        Me.EditConfig_13 = New UserControl.EditConfig_()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(5, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 477)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "交流电延时"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_1)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_2)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_3)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_4)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_5)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_6)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_7)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_8)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_9)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_10)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_11)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_12)
        Me.FlowLayoutPanel1.Controls.Add(Me.EditConfig_13)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 32)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(685, 420)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "开机延时"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1
        Me.EditConfig_1.CNumMax = 3600
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = 0
        Me.EditConfig_1.CNumRightMove = CType(20, Long)
        Me.EditConfig_1.CRange = "(0-3600)s"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 3600
        Me.EditConfig_1.CTrackMin = 0
        Me.EditConfig_1.CUnit = "s"
        Me.EditConfig_1.CValue = CType(100, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(5, 0)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_1.TabIndex = 6
        Me.EditConfig_1.Visible = False
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "停机延时"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1
        Me.EditConfig_2.CNumMax = 3600
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 0
        Me.EditConfig_2.CNumRightMove = CType(20, Long)
        Me.EditConfig_2.CRange = "(0-3600)s"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 3600
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = "s"
        Me.EditConfig_2.CValue = CType(30, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(5, 29)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_2.TabIndex = 5
        Me.EditConfig_2.Visible = False
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "预热时间"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 3600
        Me.EditConfig_3.CNumMin = 0
        Me.EditConfig_3.CNumPoint = 0
        Me.EditConfig_3.CNumRightMove = CType(20, Long)
        Me.EditConfig_3.CRange = "(0-3600)s"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 3600
        Me.EditConfig_3.CTrackMin = 0
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(30, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(5, 58)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_3.TabIndex = 4
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "起动时间"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 60
        Me.EditConfig_4.CNumMin = 3
        Me.EditConfig_4.CNumPoint = 0
        Me.EditConfig_4.CNumRightMove = CType(20, Long)
        Me.EditConfig_4.CRange = "(3-60)s"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 60
        Me.EditConfig_4.CTrackMin = 3
        Me.EditConfig_4.CUnit = "s"
        Me.EditConfig_4.CValue = CType(30, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(5, 87)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_4.TabIndex = 4
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "起动间隔时间"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 60
        Me.EditConfig_5.CNumMin = 3
        Me.EditConfig_5.CNumPoint = 0
        Me.EditConfig_5.CNumRightMove = CType(20, Long)
        Me.EditConfig_5.CRange = "(3-60)s"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 60
        Me.EditConfig_5.CTrackMin = 3
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(30, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(5, 116)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_5.TabIndex = 4
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "安全运行时间"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 3600
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 0
        Me.EditConfig_6.CNumRightMove = CType(20, Long)
        Me.EditConfig_6.CRange = "(0-3600)s"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 3600
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = "s"
        Me.EditConfig_6.CValue = CType(30, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(5, 145)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_6.TabIndex = 4
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "开机怠速时间"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 3600
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(20, Long)
        Me.EditConfig_7.CRange = "(0-3600)s"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 3600
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = "s"
        Me.EditConfig_7.CValue = CType(30, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(5, 174)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_7.TabIndex = 4
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "高速暖机时间"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 3600
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(20, Long)
        Me.EditConfig_8.CRange = "(0-3600)s"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 3600
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = "s"
        Me.EditConfig_8.CValue = CType(30, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(5, 203)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_8.TabIndex = 4
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "高速散热时间"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1
        Me.EditConfig_9.CNumMax = 3600
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 0
        Me.EditConfig_9.CNumRightMove = CType(20, Long)
        Me.EditConfig_9.CRange = "(0-3600)s"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 3600
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = "s"
        Me.EditConfig_9.CValue = CType(30, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(5, 232)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_9.TabIndex = 4
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "停机怠速时间"
        Me.EditConfig_10.CNTScale = CType(1, Long)
        Me.EditConfig_10.CNumIncrement = 1
        Me.EditConfig_10.CNumMax = 3600
        Me.EditConfig_10.CNumMin = 0
        Me.EditConfig_10.CNumPoint = 0
        Me.EditConfig_10.CNumRightMove = CType(20, Long)
        Me.EditConfig_10.CRange = "(0-3600)s"
        Me.EditConfig_10.CRangeRightMove = CType(0, Long)
        Me.EditConfig_10.CTrackMax = 3600
        Me.EditConfig_10.CTrackMin = 0
        Me.EditConfig_10.CUnit = "s"
        Me.EditConfig_10.CValue = CType(30, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(5, 261)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Name = "EditConfig_10"
        Me.EditConfig_10.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_10.TabIndex = 4
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "得电停机时间"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1
        Me.EditConfig_11.CNumMax = 3600
        Me.EditConfig_11.CNumMin = 0
        Me.EditConfig_11.CNumPoint = 0
        Me.EditConfig_11.CNumRightMove = CType(20, Long)
        Me.EditConfig_11.CRange = "(0-3600)s"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 3600
        Me.EditConfig_11.CTrackMin = 0
        Me.EditConfig_11.CUnit = "s"
        Me.EditConfig_11.CValue = CType(30, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(5, 290)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_11.TabIndex = 4
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "机组停稳时间"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1
        Me.EditConfig_12.CNumMax = 3600
        Me.EditConfig_12.CNumMin = 0
        Me.EditConfig_12.CNumPoint = 0
        Me.EditConfig_12.CNumRightMove = CType(20, Long)
        Me.EditConfig_12.CRange = "(0-3600)s"
        Me.EditConfig_12.CRangeRightMove = CType(0, Long)
        Me.EditConfig_12.CTrackMax = 3600
        Me.EditConfig_12.CTrackMin = 0
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(30, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(5, 319)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Name = "EditConfig_12"
        Me.EditConfig_12.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_12.TabIndex = 4
        '
        'EditConfig_13
        '
        Me.EditConfig_13.CName = "机组过停稳时间"
        Me.EditConfig_13.CNTScale = CType(1, Long)
        Me.EditConfig_13.CNumIncrement = 1
        Me.EditConfig_13.CNumMax = 3600
        Me.EditConfig_13.CNumMin = 0
        Me.EditConfig_13.CNumPoint = 0
        Me.EditConfig_13.CNumRightMove = CType(20, Long)
        Me.EditConfig_13.CRange = "(0-3600)s"
        Me.EditConfig_13.CRangeRightMove = CType(0, Long)
        Me.EditConfig_13.CTrackMax = 3600
        Me.EditConfig_13.CTrackMin = 0
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(30, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = UserControl.EditConfig_.CVType.NumTrack
        Me.EditConfig_13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_13.Location = New System.Drawing.Point(5, 348)
        Me.EditConfig_13.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_13.Name = "EditConfig_13"
        Me.EditConfig_13.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_13.TabIndex = 4
        '
        'Frm_Delay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 482)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Frm_Delay"
        Me.Text = "Frm_Delay"
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
End Class
