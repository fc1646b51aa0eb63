<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Pump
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.EditConfig_2 = New UserControl.EditConfig_
        Me.EditConfig_9 = New UserControl.EditConfig_
        Me.EditConfig_8 = New UserControl.EditConfig_
        Me.EditConfig_7 = New UserControl.EditConfig_
        Me.EditConfig_1 = New UserControl.EditConfig_
        Me.EditConfig_6 = New UserControl.EditConfig_
        Me.EditConfig_5 = New UserControl.EditConfig_
        Me.EditConfig_4 = New UserControl.EditConfig_
        Me.EditConfig_3 = New UserControl.EditConfig_
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(757, 217)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 187)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "柱塞泵设置"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EditConfig_2)
        Me.Panel2.Controls.Add(Me.EditConfig_9)
        Me.Panel2.Controls.Add(Me.EditConfig_8)
        Me.Panel2.Controls.Add(Me.EditConfig_7)
        Me.Panel2.Controls.Add(Me.EditConfig_1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(732, 162)
        Me.Panel2.TabIndex = 0
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "功率系数"
        Me.EditConfig_2.CNTScale = CType(10, Long)
        Me.EditConfig_2.CNumIncrement = 0.1
        Me.EditConfig_2.CNumMax = 100
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 1.0!
        Me.EditConfig_2.CNumRightMove = CType(10, Long)
        Me.EditConfig_2.CRange = "(0-100.0)%"
        Me.EditConfig_2.CRangeRightMove = CType(20, Long)
        Me.EditConfig_2.CTrackMax = 1000
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = "%"
        Me.EditConfig_2.CValue = CType(5, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(16, 40)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_2.TabIndex = 4
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "柱塞泵齿轮传动比"
        Me.EditConfig_9.CNTScale = CType(1000, Long)
        Me.EditConfig_9.CNumIncrement = 0.001
        Me.EditConfig_9.CNumMax = 10
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 3.0!
        Me.EditConfig_9.CNumRightMove = CType(10, Long)
        Me.EditConfig_9.CRange = "(0-10.000)"
        Me.EditConfig_9.CRangeRightMove = CType(20, Long)
        Me.EditConfig_9.CTrackMax = 10000
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = ""
        Me.EditConfig_9.CValue = CType(5, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(16, 127)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_9.TabIndex = 4
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "冲程长度"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 5000
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = CType(10, Long)
        Me.EditConfig_8.CRange = "(0-5000)mm"
        Me.EditConfig_8.CRangeRightMove = CType(20, Long)
        Me.EditConfig_8.CTrackMax = 5000
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = "mm"
        Me.EditConfig_8.CValue = CType(5, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(16, 98)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_8.TabIndex = 4
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "柱塞泵直径"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 5000
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = CType(10, Long)
        Me.EditConfig_7.CRange = "(0-5000)mm"
        Me.EditConfig_7.CRangeRightMove = CType(20, Long)
        Me.EditConfig_7.CTrackMax = 5000
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = "mm"
        Me.EditConfig_7.CValue = CType(5, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(16, 69)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_7.TabIndex = 4
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "缸数"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1
        Me.EditConfig_1.CNumMax = 5
        Me.EditConfig_1.CNumMin = 3
        Me.EditConfig_1.CNumPoint = 0
        Me.EditConfig_1.CNumRightMove = CType(10, Long)
        Me.EditConfig_1.CRange = "(3-5)"
        Me.EditConfig_1.CRangeRightMove = CType(20, Long)
        Me.EditConfig_1.CTrackMax = 5
        Me.EditConfig_1.CTrackMin = 3
        Me.EditConfig_1.CUnit = ""
        Me.EditConfig_1.CValue = CType(5, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(16, 11)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_1.TabIndex = 4
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "当前泵出口排量"
        Me.EditConfig_6.CNTScale = CType(100, Long)
        Me.EditConfig_6.CNumIncrement = 0.01
        Me.EditConfig_6.CNumMax = 300
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 2.0!
        Me.EditConfig_6.CNumRightMove = CType(10, Long)
        Me.EditConfig_6.CRange = "(0-300.00)L/min"
        Me.EditConfig_6.CRangeRightMove = CType(20, Long)
        Me.EditConfig_6.CTrackMax = 30000
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = "L/min"
        Me.EditConfig_6.CValue = CType(120, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(34, 297)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(712, 29)
        Me.EditConfig_6.TabIndex = 27
        Me.EditConfig_6.Visible = False
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "泵出口压力大区间"
        Me.EditConfig_5.CNTScale = CType(100, Long)
        Me.EditConfig_5.CNumIncrement = 0.01
        Me.EditConfig_5.CNumMax = 300
        Me.EditConfig_5.CNumMin = 0
        Me.EditConfig_5.CNumPoint = 2.0!
        Me.EditConfig_5.CNumRightMove = CType(10, Long)
        Me.EditConfig_5.CRange = "(0-300.00)MPa"
        Me.EditConfig_5.CRangeRightMove = CType(20, Long)
        Me.EditConfig_5.CTrackMax = 30000
        Me.EditConfig_5.CTrackMin = 0
        Me.EditConfig_5.CUnit = "MPa"
        Me.EditConfig_5.CValue = CType(120, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(34, 268)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_5.TabIndex = 27
        Me.EditConfig_5.Visible = False
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "泵出口压力小区间"
        Me.EditConfig_4.CNTScale = CType(100, Long)
        Me.EditConfig_4.CNumIncrement = 0.01
        Me.EditConfig_4.CNumMax = 300
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 2.0!
        Me.EditConfig_4.CNumRightMove = CType(10, Long)
        Me.EditConfig_4.CRange = "(0-300.00)MPa"
        Me.EditConfig_4.CRangeRightMove = CType(20, Long)
        Me.EditConfig_4.CTrackMax = 30000
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = "MPa"
        Me.EditConfig_4.CValue = CType(120, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(34, 239)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_4.TabIndex = 27
        Me.EditConfig_4.Visible = False
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "当前泵出口压力"
        Me.EditConfig_3.CNTScale = CType(100, Long)
        Me.EditConfig_3.CNumIncrement = 0.01
        Me.EditConfig_3.CNumMax = 300
        Me.EditConfig_3.CNumMin = 0
        Me.EditConfig_3.CNumPoint = 2.0!
        Me.EditConfig_3.CNumRightMove = CType(10, Long)
        Me.EditConfig_3.CRange = "(0-300.00)MPa"
        Me.EditConfig_3.CRangeRightMove = CType(20, Long)
        Me.EditConfig_3.CTrackMax = 30000
        Me.EditConfig_3.CTrackMin = 0
        Me.EditConfig_3.CUnit = "MPa"
        Me.EditConfig_3.CValue = CType(120, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(34, 210)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(708, 29)
        Me.EditConfig_3.TabIndex = 27
        Me.EditConfig_3.Visible = False
        '
        'Frm_Pump
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 306)
        Me.Controls.Add(Me.EditConfig_6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EditConfig_5)
        Me.Controls.Add(Me.EditConfig_3)
        Me.Controls.Add(Me.EditConfig_4)
        Me.Name = "Frm_Pump"
        Me.Text = "Frm_Gearbox1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
End Class
