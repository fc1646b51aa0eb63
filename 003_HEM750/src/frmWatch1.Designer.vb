Partial Class frmWatch1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox79 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox78 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox77 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.PictureBox76 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.PictureBox75 = New System.Windows.Forms.PictureBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.PictureBox74 = New System.Windows.Forms.PictureBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.PictureBox73 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.PictureBox72 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.PictureBox71 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.PictureBox70 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 310)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "传感器"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "变速箱油压"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(165, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(225, 20)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "- - -"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 20)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "柱塞泵压力"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(165, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(225, 20)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "- - -"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 20)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "可编程传感器1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(165, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(225, 20)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "- - -"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 20)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "可编程传感器2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(165, 108)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(225, 20)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "- - -"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "变速箱温度"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(165, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(225, 20)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "- - -"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "柱塞泵温度"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(165, 164)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(225, 20)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "- - -"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "可编程传感器3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(165, 192)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(225, 20)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "- - -"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "柱塞泵出口压力"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(165, 220)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(225, 20)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "- - -"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "可编程传感器4"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(165, 248)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(225, 20)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "- - -"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 276)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "可编程传感器5"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(165, 276)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(225, 20)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "- - -"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.Label163)
        Me.GroupBox3.Location = New System.Drawing.Point(430, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 310)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "输入口"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PictureBox37)
        Me.Panel5.Controls.Add(Me.PictureBox36)
        Me.Panel5.Controls.Add(Me.PictureBox35)
        Me.Panel5.Controls.Add(Me.PictureBox34)
        Me.Panel5.Controls.Add(Me.PictureBox33)
        Me.Panel5.Controls.Add(Me.PictureBox32)
        Me.Panel5.Controls.Add(Me.PictureBox31)
        Me.Panel5.Controls.Add(Me.PictureBox30)
        Me.Panel5.Controls.Add(Me.PictureBox29)
        Me.Panel5.Location = New System.Drawing.Point(12, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 252)
        Me.Panel5.TabIndex = 0
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox37.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox37.TabIndex = 0
        Me.PictureBox37.TabStop = False
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(50, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(200, 20)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "可编程输入口1"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox36.Location = New System.Drawing.Point(3, 30)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox36.TabIndex = 1
        Me.PictureBox36.TabStop = False
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(50, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(200, 20)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "可编程输入口2"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox35.Location = New System.Drawing.Point(3, 58)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox35.TabIndex = 2
        Me.PictureBox35.TabStop = False
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(50, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(200, 20)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "可编程输入口3"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox34.Location = New System.Drawing.Point(3, 86)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox34.TabIndex = 3
        Me.PictureBox34.TabStop = False
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(50, 108)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(200, 20)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "可编程输入口4"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox33.Location = New System.Drawing.Point(3, 114)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox33.TabIndex = 4
        Me.PictureBox33.TabStop = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(50, 136)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 20)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "可编程输入口5"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox32.Location = New System.Drawing.Point(3, 142)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox32.TabIndex = 5
        Me.PictureBox32.TabStop = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(50, 164)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 20)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "可编程输入口6"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox31.Location = New System.Drawing.Point(3, 170)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox31.TabIndex = 6
        Me.PictureBox31.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(50, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 20)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "可编程输入口7"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox30.Location = New System.Drawing.Point(3, 198)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 7
        Me.PictureBox30.TabStop = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(50, 220)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(200, 20)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "可编程输入口8"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.HEM750.My.Resources.Resources.开关_断
        Me.PictureBox29.Location = New System.Drawing.Point(3, 226)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 8
        Me.PictureBox29.TabStop = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(50, 248)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(200, 20)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "可编程输入口9"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.HEM750.My.Resources.Resources.急停_合
        Me.PictureBox4.Location = New System.Drawing.Point(15, 274)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(50, 276)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(200, 20)
        Me.Label163.TabIndex = 11
        Me.Label163.Text = "急停输入"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label130)
        Me.GroupBox5.Controls.Add(Me.Label131)
        Me.GroupBox5.Controls.Add(Me.Label134)
        Me.GroupBox5.Controls.Add(Me.Label133)
        Me.GroupBox5.Controls.Add(Me.Label136)
        Me.GroupBox5.Controls.Add(Me.Label135)
        Me.GroupBox5.Controls.Add(Me.Label138)
        Me.GroupBox5.Controls.Add(Me.Label137)
        Me.GroupBox5.Controls.Add(Me.Label140)
        Me.GroupBox5.Controls.Add(Me.Label139)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 330)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(400, 170)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "维护信息"
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(12, 24)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(170, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "维护计时1"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(190, 24)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(200, 20)
        Me.Label131.TabIndex = 1
        Me.Label131.Text = "- - -"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(12, 52)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(170, 20)
        Me.Label134.TabIndex = 2
        Me.Label134.Text = "维护计时2"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(190, 52)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(200, 20)
        Me.Label133.TabIndex = 3
        Me.Label133.Text = "- - -"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(12, 80)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(170, 20)
        Me.Label136.TabIndex = 4
        Me.Label136.Text = "维护计时3"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(190, 80)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(200, 20)
        Me.Label135.TabIndex = 5
        Me.Label135.Text = "- - -"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(12, 108)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(170, 20)
        Me.Label138.TabIndex = 6
        Me.Label138.Text = "维护计时4"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(190, 108)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(200, 20)
        Me.Label137.TabIndex = 7
        Me.Label137.Text = "- - -"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(12, 136)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(170, 20)
        Me.Label140.TabIndex = 8
        Me.Label140.Text = "维护计时5"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(190, 136)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(200, 20)
        Me.Label139.TabIndex = 9
        Me.Label139.Text = "- - -"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label142)
        Me.GroupBox6.Controls.Add(Me.Label141)
        Me.GroupBox6.Controls.Add(Me.Label144)
        Me.GroupBox6.Controls.Add(Me.Label143)
        Me.GroupBox6.Controls.Add(Me.Label146)
        Me.GroupBox6.Controls.Add(Me.Label145)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.Label150)
        Me.GroupBox6.Controls.Add(Me.Label149)
        Me.GroupBox6.Controls.Add(Me.Label152)
        Me.GroupBox6.Controls.Add(Me.Label151)
        Me.GroupBox6.Controls.Add(Me.Label154)
        Me.GroupBox6.Controls.Add(Me.Label153)
        Me.GroupBox6.Controls.Add(Me.Label156)
        Me.GroupBox6.Controls.Add(Me.Label155)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 510)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(400, 254)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "挡位信息"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(12, 24)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(170, 20)
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "1挡累计运行时间"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(190, 24)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(200, 20)
        Me.Label141.TabIndex = 1
        Me.Label141.Text = "- - -"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(12, 52)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(170, 20)
        Me.Label144.TabIndex = 2
        Me.Label144.Text = "2挡累计运行时间"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(190, 52)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(200, 20)
        Me.Label143.TabIndex = 3
        Me.Label143.Text = "- - -"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(12, 80)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(170, 20)
        Me.Label146.TabIndex = 4
        Me.Label146.Text = "3挡累计运行时间"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(190, 80)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(200, 20)
        Me.Label145.TabIndex = 5
        Me.Label145.Text = "- - -"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(12, 108)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(170, 20)
        Me.Label148.TabIndex = 6
        Me.Label148.Text = "4挡累计运行时间"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(190, 108)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(200, 20)
        Me.Label147.TabIndex = 7
        Me.Label147.Text = "- - -"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(12, 136)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(170, 20)
        Me.Label150.TabIndex = 8
        Me.Label150.Text = "5挡累计运行时间"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(190, 136)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(200, 20)
        Me.Label149.TabIndex = 9
        Me.Label149.Text = "- - -"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(12, 164)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(170, 20)
        Me.Label152.TabIndex = 10
        Me.Label152.Text = "6挡累计运行时间"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(190, 164)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(200, 20)
        Me.Label151.TabIndex = 11
        Me.Label151.Text = "- - -"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(12, 192)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(170, 20)
        Me.Label154.TabIndex = 12
        Me.Label154.Text = "7挡累计运行时间"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(190, 192)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(200, 20)
        Me.Label153.TabIndex = 13
        Me.Label153.Text = "- - -"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(12, 220)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(170, 20)
        Me.Label156.TabIndex = 14
        Me.Label156.Text = "8挡累计运行时间"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(190, 220)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(200, 20)
        Me.Label155.TabIndex = 15
        Me.Label155.Text = "- - -"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel2)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Button7)
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Button9)
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Button11)
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Button13)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Button15)
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Button17)
        Me.GroupBox7.Controls.Add(Me.Button18)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Button19)
        Me.GroupBox7.Controls.Add(Me.Button20)
        Me.GroupBox7.Location = New System.Drawing.Point(430, 330)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(420, 366)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "输出口"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox79)
        Me.Panel2.Controls.Add(Me.PictureBox78)
        Me.Panel2.Controls.Add(Me.PictureBox77)
        Me.Panel2.Controls.Add(Me.PictureBox76)
        Me.Panel2.Controls.Add(Me.PictureBox75)
        Me.Panel2.Controls.Add(Me.PictureBox74)
        Me.Panel2.Controls.Add(Me.PictureBox73)
        Me.Panel2.Controls.Add(Me.PictureBox72)
        Me.Panel2.Controls.Add(Me.PictureBox71)
        Me.Panel2.Controls.Add(Me.PictureBox70)
        Me.Panel2.Location = New System.Drawing.Point(12, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(26, 336)
        Me.Panel2.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(46, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "燃油继电器输出"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox2.Location = New System.Drawing.Point(3, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(46, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 20)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "起动继电器输出"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox79
        '
        Me.PictureBox79.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox79.Location = New System.Drawing.Point(3, 60)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox79.TabIndex = 2
        Me.PictureBox79.TabStop = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(46, 80)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(170, 20)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "可编程输出口1"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(222, 76)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "输出"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(312, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "不输出"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox78
        '
        Me.PictureBox78.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox78.Location = New System.Drawing.Point(3, 88)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox78.TabIndex = 3
        Me.PictureBox78.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(46, 108)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(170, 20)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "可编程输出口2"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(222, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 25)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "输出"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(312, 104)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 25)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "不输出"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox77
        '
        Me.PictureBox77.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox77.Location = New System.Drawing.Point(3, 116)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox77.TabIndex = 4
        Me.PictureBox77.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(46, 136)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(170, 20)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "可编程输出口3"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(222, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 25)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "输出"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(312, 132)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(85, 25)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "不输出"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox76
        '
        Me.PictureBox76.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox76.Location = New System.Drawing.Point(3, 144)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox76.TabIndex = 5
        Me.PictureBox76.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(46, 164)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(170, 20)
        Me.Label71.TabIndex = 12
        Me.Label71.Text = "可编程输出口4"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(222, 160)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(85, 25)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "输出"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(312, 160)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(85, 25)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "不输出"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox75
        '
        Me.PictureBox75.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox75.Location = New System.Drawing.Point(3, 172)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox75.TabIndex = 6
        Me.PictureBox75.TabStop = False
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(46, 192)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(170, 20)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "可编程输出口5"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(222, 188)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(85, 25)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "输出"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(312, 188)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(85, 25)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "不输出"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox74
        '
        Me.PictureBox74.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox74.Location = New System.Drawing.Point(3, 200)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox74.TabIndex = 7
        Me.PictureBox74.TabStop = False
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(46, 220)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(170, 20)
        Me.Label69.TabIndex = 18
        Me.Label69.Text = "可编程输出口6"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(222, 216)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(85, 25)
        Me.Button11.TabIndex = 19
        Me.Button11.Text = "输出"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(312, 216)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(85, 25)
        Me.Button12.TabIndex = 20
        Me.Button12.Text = "不输出"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'PictureBox73
        '
        Me.PictureBox73.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox73.Location = New System.Drawing.Point(3, 228)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox73.TabIndex = 8
        Me.PictureBox73.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(46, 248)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(170, 20)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "可编程输出口7"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(222, 244)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(85, 25)
        Me.Button13.TabIndex = 22
        Me.Button13.Text = "输出"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(312, 244)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(85, 25)
        Me.Button14.TabIndex = 23
        Me.Button14.Text = "不输出"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'PictureBox72
        '
        Me.PictureBox72.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox72.Location = New System.Drawing.Point(3, 256)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox72.TabIndex = 9
        Me.PictureBox72.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(46, 276)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 20)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "可编程输出口8"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(222, 272)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(85, 25)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "输出"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(312, 272)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(85, 25)
        Me.Button16.TabIndex = 26
        Me.Button16.Text = "不输出"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox71
        '
        Me.PictureBox71.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox71.Location = New System.Drawing.Point(3, 284)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox71.TabIndex = 10
        Me.PictureBox71.TabStop = False
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(46, 304)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(170, 20)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "可编程输出口9"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(222, 300)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(85, 25)
        Me.Button17.TabIndex = 28
        Me.Button17.Text = "输出"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(312, 300)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(85, 25)
        Me.Button18.TabIndex = 29
        Me.Button18.Text = "不输出"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = Global.HEM750.My.Resources.Resources.LED_Gray
        Me.PictureBox70.Location = New System.Drawing.Point(3, 312)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox70.TabIndex = 11
        Me.PictureBox70.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(46, 332)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 20)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "可编程输出口10"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(222, 328)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(85, 25)
        Me.Button19.TabIndex = 31
        Me.Button19.Text = "输出"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(312, 328)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(85, 25)
        Me.Button20.TabIndex = 32
        Me.Button20.Text = "不输出"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 770)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 20)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "- - -"
        Me.Label17.Visible = False
        '
        'frmWatch1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(870, 790)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label17)
        Me.Name = "frmWatch1"
        Me.Text = "frmWatch1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class
