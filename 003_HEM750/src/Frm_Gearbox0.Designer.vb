<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gearbox0
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.EditConfig_16a = New UserControl.EditConfig_
        Me.EditConfig_15a = New UserControl.EditConfig_
        Me.EditConfig_17a = New UserControl.EditConfig_
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox1a = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label1a = New System.Windows.Forms.Label
        Me.EditConfig_5a = New UserControl.EditConfig_
        Me.EditConfig_4a = New UserControl.EditConfig_
        Me.EditConfig_2a = New UserControl.EditConfig_
        Me.EditConfig_13a = New UserControl.EditConfig_
        Me.EditConfig_12a = New UserControl.EditConfig_
        Me.EditConfig_11a = New UserControl.EditConfig_
        Me.EditConfig_10a = New UserControl.EditConfig_
        Me.EditConfig_9a = New UserControl.EditConfig_
        Me.EditConfig_8a = New UserControl.EditConfig_
        Me.EditConfig_7a = New UserControl.EditConfig_
        Me.EditConfig_6a = New UserControl.EditConfig_
        Me.EditConfig_1a = New UserControl.EditConfig_
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(7, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(757, 634)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 507)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(689, 124)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(139, 20)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "变速箱冷却控制"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.EditConfig_16a)
        Me.Panel4.Controls.Add(Me.EditConfig_15a)
        Me.Panel4.Controls.Add(Me.EditConfig_17a)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 17)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(683, 104)
        Me.Panel4.TabIndex = 26
        '
        'EditConfig_16a
        '
        Me.EditConfig_16a.CName = "返回值"
        Me.EditConfig_16a.CNTScale = CType(1, Long)
        Me.EditConfig_16a.CNumIncrement = 1
        Me.EditConfig_16a.CNumMax = 200
        Me.EditConfig_16a.CNumMin = 0
        Me.EditConfig_16a.CNumPoint = 0
        Me.EditConfig_16a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_16a.CRange = "(0-200)℃"
        Me.EditConfig_16a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_16a.CTrackMax = 200
        Me.EditConfig_16a.CTrackMin = 0
        Me.EditConfig_16a.CUnit = "℃"
        Me.EditConfig_16a.CValue = CType(200, Long)
        Me.EditConfig_16a.CView = "CView"
        Me.EditConfig_16a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_16a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_16a.Location = New System.Drawing.Point(3, 39)
        Me.EditConfig_16a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_16a.Name = "EditConfig_16a"
        Me.EditConfig_16a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_16a.TabIndex = 27
        '
        'EditConfig_15a
        '
        Me.EditConfig_15a.CName = "设置值"
        Me.EditConfig_15a.CNTScale = CType(1, Long)
        Me.EditConfig_15a.CNumIncrement = 1
        Me.EditConfig_15a.CNumMax = 200
        Me.EditConfig_15a.CNumMin = 0
        Me.EditConfig_15a.CNumPoint = 0
        Me.EditConfig_15a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_15a.CRange = "(0-200)℃"
        Me.EditConfig_15a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_15a.CTrackMax = 200
        Me.EditConfig_15a.CTrackMin = 0
        Me.EditConfig_15a.CUnit = "℃"
        Me.EditConfig_15a.CValue = CType(120, Long)
        Me.EditConfig_15a.CView = "CView"
        Me.EditConfig_15a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_15a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_15a.Location = New System.Drawing.Point(3, 10)
        Me.EditConfig_15a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_15a.Name = "EditConfig_15a"
        Me.EditConfig_15a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_15a.TabIndex = 26
        '
        'EditConfig_17a
        '
        Me.EditConfig_17a.CName = "延时值"
        Me.EditConfig_17a.CNTScale = CType(1, Long)
        Me.EditConfig_17a.CNumIncrement = 1
        Me.EditConfig_17a.CNumMax = 3600
        Me.EditConfig_17a.CNumMin = 0
        Me.EditConfig_17a.CNumPoint = 0
        Me.EditConfig_17a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_17a.CRange = "(0-3600)s"
        Me.EditConfig_17a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_17a.CTrackMax = 3600
        Me.EditConfig_17a.CTrackMin = 0
        Me.EditConfig_17a.CUnit = "s"
        Me.EditConfig_17a.CValue = CType(60, Long)
        Me.EditConfig_17a.CView = "CView"
        Me.EditConfig_17a.CViewStyle = UserControl.EditConfig_.CVType.ITime2
        Me.EditConfig_17a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_17a.Location = New System.Drawing.Point(3, 67)
        Me.EditConfig_17a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_17a.Name = "EditConfig_17a"
        Me.EditConfig_17a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_17a.TabIndex = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(18, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(718, 430)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "变速箱设置"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.ComboBox1a)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label1a)
        Me.Panel2.Controls.Add(Me.EditConfig_5a)
        Me.Panel2.Controls.Add(Me.EditConfig_4a)
        Me.Panel2.Controls.Add(Me.EditConfig_2a)
        Me.Panel2.Controls.Add(Me.EditConfig_13a)
        Me.Panel2.Controls.Add(Me.EditConfig_12a)
        Me.Panel2.Controls.Add(Me.EditConfig_11a)
        Me.Panel2.Controls.Add(Me.EditConfig_10a)
        Me.Panel2.Controls.Add(Me.EditConfig_9a)
        Me.Panel2.Controls.Add(Me.EditConfig_8a)
        Me.Panel2.Controls.Add(Me.EditConfig_7a)
        Me.Panel2.Controls.Add(Me.EditConfig_6a)
        Me.Panel2.Controls.Add(Me.EditConfig_1a)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(712, 405)
        Me.Panel2.TabIndex = 0
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(526, 16)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox3.TabIndex = 27
        Me.CheckBox3.Text = "一键怠速报警使能"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(359, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "变速箱转速使能"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox1.Location = New System.Drawing.Point(133, 333)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1.TabIndex = 26
        '
        'ComboBox1a
        '
        Me.ComboBox1a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1a.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1a.FormattingEnabled = True
        Me.ComboBox1a.Location = New System.Drawing.Point(133, 13)
        Me.ComboBox1a.Name = "ComboBox1a"
        Me.ComboBox1a.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1a.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(16, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 14)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "允许最高挡位"
        '
        'Label1a
        '
        Me.Label1a.AutoSize = True
        Me.Label1a.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1a.ForeColor = System.Drawing.Color.Black
        Me.Label1a.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1a.Location = New System.Drawing.Point(16, 16)
        Me.Label1a.Name = "Label1a"
        Me.Label1a.Size = New System.Drawing.Size(77, 14)
        Me.Label1a.TabIndex = 25
        Me.Label1a.Text = "变速箱类型"
        '
        'EditConfig_5a
        '
        Me.EditConfig_5a.CName = ""
        Me.EditConfig_5a.CNTScale = CType(1, Long)
        Me.EditConfig_5a.CNumIncrement = 1
        Me.EditConfig_5a.CNumMax = 3600
        Me.EditConfig_5a.CNumMin = 0
        Me.EditConfig_5a.CNumPoint = 0
        Me.EditConfig_5a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_5a.CRange = "(0-3600)s"
        Me.EditConfig_5a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_5a.CTrackMax = 3600
        Me.EditConfig_5a.CTrackMin = 0
        Me.EditConfig_5a.CUnit = "s"
        Me.EditConfig_5a.CValue = CType(30, Long)
        Me.EditConfig_5a.CView = "CView"
        Me.EditConfig_5a.CViewStyle = UserControl.EditConfig_.CVType.ITime2
        Me.EditConfig_5a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5a.Location = New System.Drawing.Point(16, 358)
        Me.EditConfig_5a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5a.Name = "EditConfig_5a"
        Me.EditConfig_5a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_5a.TabIndex = 4
        '
        'EditConfig_4a
        '
        Me.EditConfig_4a.CName = "切换输出时间"
        Me.EditConfig_4a.CNTScale = CType(1, Long)
        Me.EditConfig_4a.CNumIncrement = 1
        Me.EditConfig_4a.CNumMax = 3600
        Me.EditConfig_4a.CNumMin = 0
        Me.EditConfig_4a.CNumPoint = 0
        Me.EditConfig_4a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_4a.CRange = "(0-3600)s"
        Me.EditConfig_4a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_4a.CTrackMax = 3600
        Me.EditConfig_4a.CTrackMin = 0
        Me.EditConfig_4a.CUnit = "s"
        Me.EditConfig_4a.CValue = CType(30, Long)
        Me.EditConfig_4a.CView = "CView"
        Me.EditConfig_4a.CViewStyle = UserControl.EditConfig_.CVType.ITime2
        Me.EditConfig_4a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4a.Location = New System.Drawing.Point(16, 387)
        Me.EditConfig_4a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4a.Name = "EditConfig_4a"
        Me.EditConfig_4a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_4a.TabIndex = 4
        Me.EditConfig_4a.Visible = False
        '
        'EditConfig_2a
        '
        Me.EditConfig_2a.CName = "变速箱标定转速"
        Me.EditConfig_2a.CNTScale = CType(1, Long)
        Me.EditConfig_2a.CNumIncrement = 1
        Me.EditConfig_2a.CNumMax = 6000
        Me.EditConfig_2a.CNumMin = 0
        Me.EditConfig_2a.CNumPoint = 0
        Me.EditConfig_2a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_2a.CRange = "(0-6000)r/min"
        Me.EditConfig_2a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_2a.CTrackMax = 6000
        Me.EditConfig_2a.CTrackMin = 0
        Me.EditConfig_2a.CUnit = "r/min"
        Me.EditConfig_2a.CValue = CType(30, Long)
        Me.EditConfig_2a.CView = "CView"
        Me.EditConfig_2a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2a.Location = New System.Drawing.Point(16, 69)
        Me.EditConfig_2a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2a.Name = "EditConfig_2a"
        Me.EditConfig_2a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_2a.TabIndex = 4
        '
        'EditConfig_13a
        '
        Me.EditConfig_13a.CName = "8挡速比"
        Me.EditConfig_13a.CNTScale = CType(100, Long)
        Me.EditConfig_13a.CNumIncrement = 0.01
        Me.EditConfig_13a.CNumMax = 90
        Me.EditConfig_13a.CNumMin = 0
        Me.EditConfig_13a.CNumPoint = 2
        Me.EditConfig_13a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_13a.CRange = "(0-90.00)"
        Me.EditConfig_13a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_13a.CTrackMax = 9000
        Me.EditConfig_13a.CTrackMin = 0
        Me.EditConfig_13a.CUnit = ""
        Me.EditConfig_13a.CValue = CType(30, Long)
        Me.EditConfig_13a.CView = "CView"
        Me.EditConfig_13a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_13a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_13a.Location = New System.Drawing.Point(16, 301)
        Me.EditConfig_13a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_13a.Name = "EditConfig_13a"
        Me.EditConfig_13a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_13a.TabIndex = 4
        '
        'EditConfig_12a
        '
        Me.EditConfig_12a.CName = "7挡速比"
        Me.EditConfig_12a.CNTScale = CType(100, Long)
        Me.EditConfig_12a.CNumIncrement = 0.01
        Me.EditConfig_12a.CNumMax = 90
        Me.EditConfig_12a.CNumMin = 0
        Me.EditConfig_12a.CNumPoint = 2
        Me.EditConfig_12a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_12a.CRange = "(0-90.00)"
        Me.EditConfig_12a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_12a.CTrackMax = 9000
        Me.EditConfig_12a.CTrackMin = 0
        Me.EditConfig_12a.CUnit = ""
        Me.EditConfig_12a.CValue = CType(30, Long)
        Me.EditConfig_12a.CView = "CView"
        Me.EditConfig_12a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_12a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12a.Location = New System.Drawing.Point(16, 272)
        Me.EditConfig_12a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12a.Name = "EditConfig_12a"
        Me.EditConfig_12a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_12a.TabIndex = 4
        '
        'EditConfig_11a
        '
        Me.EditConfig_11a.CName = "6挡速比"
        Me.EditConfig_11a.CNTScale = CType(100, Long)
        Me.EditConfig_11a.CNumIncrement = 0.01
        Me.EditConfig_11a.CNumMax = 90
        Me.EditConfig_11a.CNumMin = 0
        Me.EditConfig_11a.CNumPoint = 2
        Me.EditConfig_11a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_11a.CRange = "(0-90.00)"
        Me.EditConfig_11a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_11a.CTrackMax = 9000
        Me.EditConfig_11a.CTrackMin = 0
        Me.EditConfig_11a.CUnit = ""
        Me.EditConfig_11a.CValue = CType(30, Long)
        Me.EditConfig_11a.CView = "CView"
        Me.EditConfig_11a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_11a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11a.Location = New System.Drawing.Point(16, 243)
        Me.EditConfig_11a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11a.Name = "EditConfig_11a"
        Me.EditConfig_11a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_11a.TabIndex = 4
        '
        'EditConfig_10a
        '
        Me.EditConfig_10a.CName = "5挡速比"
        Me.EditConfig_10a.CNTScale = CType(100, Long)
        Me.EditConfig_10a.CNumIncrement = 0.01
        Me.EditConfig_10a.CNumMax = 90
        Me.EditConfig_10a.CNumMin = 0
        Me.EditConfig_10a.CNumPoint = 2
        Me.EditConfig_10a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_10a.CRange = "(0-90.00)"
        Me.EditConfig_10a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_10a.CTrackMax = 9000
        Me.EditConfig_10a.CTrackMin = 0
        Me.EditConfig_10a.CUnit = ""
        Me.EditConfig_10a.CValue = CType(30, Long)
        Me.EditConfig_10a.CView = "CView"
        Me.EditConfig_10a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_10a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10a.Location = New System.Drawing.Point(16, 214)
        Me.EditConfig_10a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10a.Name = "EditConfig_10a"
        Me.EditConfig_10a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_10a.TabIndex = 4
        '
        'EditConfig_9a
        '
        Me.EditConfig_9a.CName = "4挡速比"
        Me.EditConfig_9a.CNTScale = CType(100, Long)
        Me.EditConfig_9a.CNumIncrement = 0.01
        Me.EditConfig_9a.CNumMax = 90
        Me.EditConfig_9a.CNumMin = 0
        Me.EditConfig_9a.CNumPoint = 2
        Me.EditConfig_9a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_9a.CRange = "(0-90.00)"
        Me.EditConfig_9a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_9a.CTrackMax = 9000
        Me.EditConfig_9a.CTrackMin = 0
        Me.EditConfig_9a.CUnit = ""
        Me.EditConfig_9a.CValue = CType(30, Long)
        Me.EditConfig_9a.CView = "CView"
        Me.EditConfig_9a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9a.Location = New System.Drawing.Point(16, 185)
        Me.EditConfig_9a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9a.Name = "EditConfig_9a"
        Me.EditConfig_9a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_9a.TabIndex = 4
        '
        'EditConfig_8a
        '
        Me.EditConfig_8a.CName = "3挡速比"
        Me.EditConfig_8a.CNTScale = CType(100, Long)
        Me.EditConfig_8a.CNumIncrement = 0.01
        Me.EditConfig_8a.CNumMax = 90
        Me.EditConfig_8a.CNumMin = 0
        Me.EditConfig_8a.CNumPoint = 2
        Me.EditConfig_8a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_8a.CRange = "(0-90.00)"
        Me.EditConfig_8a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_8a.CTrackMax = 9000
        Me.EditConfig_8a.CTrackMin = 0
        Me.EditConfig_8a.CUnit = ""
        Me.EditConfig_8a.CValue = CType(30, Long)
        Me.EditConfig_8a.CView = "CView"
        Me.EditConfig_8a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8a.Location = New System.Drawing.Point(16, 156)
        Me.EditConfig_8a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8a.Name = "EditConfig_8a"
        Me.EditConfig_8a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_8a.TabIndex = 4
        '
        'EditConfig_7a
        '
        Me.EditConfig_7a.CName = "2挡速比"
        Me.EditConfig_7a.CNTScale = CType(100, Long)
        Me.EditConfig_7a.CNumIncrement = 0.01
        Me.EditConfig_7a.CNumMax = 90
        Me.EditConfig_7a.CNumMin = 0
        Me.EditConfig_7a.CNumPoint = 2
        Me.EditConfig_7a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_7a.CRange = "(0-90.00)"
        Me.EditConfig_7a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_7a.CTrackMax = 9000
        Me.EditConfig_7a.CTrackMin = 0
        Me.EditConfig_7a.CUnit = ""
        Me.EditConfig_7a.CValue = CType(30, Long)
        Me.EditConfig_7a.CView = "CView"
        Me.EditConfig_7a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7a.Location = New System.Drawing.Point(16, 127)
        Me.EditConfig_7a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7a.Name = "EditConfig_7a"
        Me.EditConfig_7a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_7a.TabIndex = 4
        '
        'EditConfig_6a
        '
        Me.EditConfig_6a.CName = "1挡速比"
        Me.EditConfig_6a.CNTScale = CType(100, Long)
        Me.EditConfig_6a.CNumIncrement = 0.01
        Me.EditConfig_6a.CNumMax = 90
        Me.EditConfig_6a.CNumMin = 0
        Me.EditConfig_6a.CNumPoint = 2
        Me.EditConfig_6a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_6a.CRange = "(0-90.00)"
        Me.EditConfig_6a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_6a.CTrackMax = 9000
        Me.EditConfig_6a.CTrackMin = 0
        Me.EditConfig_6a.CUnit = ""
        Me.EditConfig_6a.CValue = CType(30, Long)
        Me.EditConfig_6a.CView = "CView"
        Me.EditConfig_6a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6a.Location = New System.Drawing.Point(16, 98)
        Me.EditConfig_6a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6a.Name = "EditConfig_6a"
        Me.EditConfig_6a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_6a.TabIndex = 4
        '
        'EditConfig_1a
        '
        Me.EditConfig_1a.CName = "变速箱转速齿数"
        Me.EditConfig_1a.CNTScale = CType(1, Long)
        Me.EditConfig_1a.CNumIncrement = 1
        Me.EditConfig_1a.CNumMax = 300
        Me.EditConfig_1a.CNumMin = 1
        Me.EditConfig_1a.CNumPoint = 0
        Me.EditConfig_1a.CNumRightMove = CType(-10, Long)
        Me.EditConfig_1a.CRange = "(1-300)"
        Me.EditConfig_1a.CRangeRightMove = CType(10, Long)
        Me.EditConfig_1a.CTrackMax = 300
        Me.EditConfig_1a.CTrackMin = 1
        Me.EditConfig_1a.CUnit = ""
        Me.EditConfig_1a.CValue = CType(30, Long)
        Me.EditConfig_1a.CView = "CView"
        Me.EditConfig_1a.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1a.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1a.Location = New System.Drawing.Point(16, 40)
        Me.EditConfig_1a.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1a.Name = "EditConfig_1a"
        Me.EditConfig_1a.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_1a.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(16, 354)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 36)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "檔位切換最小間隔"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_Gearbox0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 676)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Gearbox0"
        Me.Text = "Frm_Gearbox1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

	End Sub
#End Region
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents EditConfig_1a As UserControl.EditConfig_
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1a As System.Windows.Forms.ComboBox
    Friend WithEvents Label1a As System.Windows.Forms.Label
	Friend WithEvents EditConfig_2a As UserControl.EditConfig_
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents Panel4 As System.Windows.Forms.Panel
	Friend WithEvents EditConfig_16a As UserControl.EditConfig_
	Friend WithEvents EditConfig_15a As UserControl.EditConfig_
	Friend WithEvents EditConfig_17a As UserControl.EditConfig_
	Friend WithEvents EditConfig_5a As UserControl.EditConfig_
	Friend WithEvents EditConfig_4a As UserControl.EditConfig_
	Friend WithEvents EditConfig_6a As UserControl.EditConfig_
	Friend WithEvents EditConfig_13a As UserControl.EditConfig_
    Friend WithEvents EditConfig_12a As UserControl.EditConfig_
    Friend WithEvents EditConfig_11a As UserControl.EditConfig_
    Friend WithEvents EditConfig_10a As UserControl.EditConfig_
    Friend WithEvents EditConfig_9a As UserControl.EditConfig_
    Friend WithEvents EditConfig_8a As UserControl.EditConfig_
    Friend WithEvents EditConfig_7a As UserControl.EditConfig_
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
