<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gearbox1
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Location = New System.Drawing.Point(15, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(734, 350)
        Me.Panel1.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EditConfig_1)
        Me.GroupBox1.Controls.Add(Me.EditConfig_2)
        Me.GroupBox1.Controls.Add(Me.EditConfig_3)
        Me.GroupBox1.Controls.Add(Me.EditConfig_4)
        Me.GroupBox1.Controls.Add(Me.EditConfig_5)
        Me.GroupBox1.Controls.Add(Me.EditConfig_6)
        Me.GroupBox1.Controls.Add(Me.EditConfig_7)
        Me.GroupBox1.Controls.Add(Me.EditConfig_8)
        Me.GroupBox1.Controls.Add(Me.EditConfig_9)
        Me.GroupBox1.Controls.Add(Me.EditConfig_10)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(710, 330)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "挡位控制输出"
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "挡位换算误差"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1
        Me.EditConfig_1.CNumMax = 100
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = CType(0, Double)
        Me.EditConfig_1.CNumRightMove = CType(0, Long)
        Me.EditConfig_1.CRange = "(0-100)"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 100
        Me.EditConfig_1.CTrackMin = 0
        Me.EditConfig_1.CUnit = ""
        Me.EditConfig_1.CValue = CType(0, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(15, 25)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_1.TabIndex = 0
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "N挡输出设置"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1
        Me.EditConfig_2.CNumMax = 15
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = CType(0, Double)
        Me.EditConfig_2.CNumRightMove = CType(0, Long)
        Me.EditConfig_2.CRange = "(0-15)"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 15
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = ""
        Me.EditConfig_2.CValue = CType(0, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(15, 54)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_2.TabIndex = 1
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "1挡输出设置"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 15
        Me.EditConfig_3.CNumMin = 0
        Me.EditConfig_3.CNumPoint = CType(0, Double)
        Me.EditConfig_3.CNumRightMove = CType(0, Long)
        Me.EditConfig_3.CRange = "(0-15)"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 15
        Me.EditConfig_3.CTrackMin = 0
        Me.EditConfig_3.CUnit = ""
        Me.EditConfig_3.CValue = CType(0, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(15, 83)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_3.TabIndex = 2
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "2挡输出设置"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 15
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = CType(0, Double)
        Me.EditConfig_4.CNumRightMove = CType(0, Long)
        Me.EditConfig_4.CRange = "(0-15)"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 15
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = ""
        Me.EditConfig_4.CValue = CType(0, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(15, 112)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_4.TabIndex = 3
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "3挡输出设置"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 15
        Me.EditConfig_5.CNumMin = 0
        Me.EditConfig_5.CNumPoint = CType(0, Double)
        Me.EditConfig_5.CNumRightMove = CType(0, Long)
        Me.EditConfig_5.CRange = "(0-15)"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 15
        Me.EditConfig_5.CTrackMin = 0
        Me.EditConfig_5.CUnit = ""
        Me.EditConfig_5.CValue = CType(0, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(15, 141)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_5.TabIndex = 4
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "4挡输出设置"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 15
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = CType(0, Double)
        Me.EditConfig_6.CNumRightMove = CType(0, Long)
        Me.EditConfig_6.CRange = "(0-15)"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 15
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = ""
        Me.EditConfig_6.CValue = CType(0, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(15, 170)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_6.TabIndex = 5
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "5挡输出设置"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 15
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = CType(0, Double)
        Me.EditConfig_7.CNumRightMove = CType(0, Long)
        Me.EditConfig_7.CRange = "(0-15)"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 15
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = ""
        Me.EditConfig_7.CValue = CType(0, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(15, 199)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_7.TabIndex = 6
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "6挡输出设置"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 15
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = CType(0, Double)
        Me.EditConfig_8.CNumRightMove = CType(0, Long)
        Me.EditConfig_8.CRange = "(0-15)"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 15
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = ""
        Me.EditConfig_8.CValue = CType(0, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(15, 228)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_8.TabIndex = 7
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "7挡输出设置"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1
        Me.EditConfig_9.CNumMax = 15
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = CType(0, Double)
        Me.EditConfig_9.CNumRightMove = CType(0, Long)
        Me.EditConfig_9.CRange = "(0-15)"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 15
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = ""
        Me.EditConfig_9.CValue = CType(0, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(15, 257)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_9.TabIndex = 8
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "8挡输出设置"
        Me.EditConfig_10.CNTScale = CType(1, Long)
        Me.EditConfig_10.CNumIncrement = 1
        Me.EditConfig_10.CNumMax = 15
        Me.EditConfig_10.CNumMin = 0
        Me.EditConfig_10.CNumPoint = CType(0, Double)
        Me.EditConfig_10.CNumRightMove = CType(0, Long)
        Me.EditConfig_10.CRange = "(0-15)"
        Me.EditConfig_10.CRangeRightMove = CType(0, Long)
        Me.EditConfig_10.CTrackMax = 15
        Me.EditConfig_10.CTrackMin = 0
        Me.EditConfig_10.CUnit = ""
        Me.EditConfig_10.CValue = CType(0, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(15, 286)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Name = "EditConfig_10"
        Me.EditConfig_10.Size = New System.Drawing.Size(672, 29)
        Me.EditConfig_10.TabIndex = 9
        '
        'Frm_Gearbox1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(769, 360)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Gearbox1"
        Me.Text = "Frm_Gearbox1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
End Class
