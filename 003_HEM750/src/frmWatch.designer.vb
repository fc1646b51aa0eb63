Partial Class frmWatch
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblV_53 = New System.Windows.Forms.Label
        Me.LblC_53 = New System.Windows.Forms.Label
        Me.LblC_52 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.LblC_51 = New System.Windows.Forms.Label
        Me.Label_130 = New System.Windows.Forms.Label
        Me.LblV_52 = New System.Windows.Forms.Label
        Me.LblV_51 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Label158)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label157)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.PictureBox17)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.PictureBox21)
        Me.Panel1.Controls.Add(Me.PictureBox23)
        Me.Panel1.Location = New System.Drawing.Point(10, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(851, 681)
        Me.Panel1.TabIndex = 100
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(182, 412)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(100, 50)
        Me.Label121.TabIndex = 130
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(48, 412)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(100, 50)
        Me.Label118.TabIndex = 130
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(16, 330)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(264, 64)
        Me.GroupBox4.TabIndex = 128
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "控制器时间"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Sienna
        Me.Label21.Location = New System.Drawing.Point(37, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(171, 19)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "XX-XX-XX  XX:XX:XX"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblV_53)
        Me.GroupBox2.Controls.Add(Me.LblC_53)
        Me.GroupBox2.Controls.Add(Me.LblC_52)
        Me.GroupBox2.Controls.Add(Me.Label132)
        Me.GroupBox2.Controls.Add(Me.LblC_51)
        Me.GroupBox2.Controls.Add(Me.Label_130)
        Me.GroupBox2.Controls.Add(Me.LblV_52)
        Me.GroupBox2.Controls.Add(Me.LblV_51)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(570, 453)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 145)
        Me.GroupBox2.TabIndex = 131
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "控制器信息"
        '
        'LblV_53
        '
        Me.LblV_53.AutoSize = True
        Me.LblV_53.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblV_53.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_53.Location = New System.Drawing.Point(149, 85)
        Me.LblV_53.Name = "LblV_53"
        Me.LblV_53.Size = New System.Drawing.Size(31, 16)
        Me.LblV_53.TabIndex = 18
        Me.LblV_53.Text = "- - -"
        Me.LblV_53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_53
        '
        Me.LblC_53.AutoSize = True
        Me.LblC_53.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_53.ForeColor = System.Drawing.Color.Black
        Me.LblC_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_53.Location = New System.Drawing.Point(14, 90)
        Me.LblC_53.Name = "LblC_53"
        Me.LblC_53.Size = New System.Drawing.Size(105, 14)
        Me.LblC_53.TabIndex = 17
        Me.LblC_53.Text = "控制器硬件版本"
        '
        'LblC_52
        '
        Me.LblC_52.AutoSize = True
        Me.LblC_52.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_52.Location = New System.Drawing.Point(14, 61)
        Me.LblC_52.Name = "LblC_52"
        Me.LblC_52.Size = New System.Drawing.Size(105, 14)
        Me.LblC_52.TabIndex = 16
        Me.LblC_52.Text = "控制器软件版本"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(14, 118)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(105, 14)
        Me.Label132.TabIndex = 15
        Me.Label132.Text = "控制器发布时间"
        '
        'LblC_51
        '
        Me.LblC_51.AutoSize = True
        Me.LblC_51.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_51.Location = New System.Drawing.Point(14, 33)
        Me.LblC_51.Name = "LblC_51"
        Me.LblC_51.Size = New System.Drawing.Size(77, 14)
        Me.LblC_51.TabIndex = 15
        Me.LblC_51.Text = "控制器型号"
        '
        'Label_130
        '
        Me.Label_130.AutoSize = True
        Me.Label_130.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label_130.ForeColor = System.Drawing.Color.Sienna
        Me.Label_130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_130.Location = New System.Drawing.Point(149, 115)
        Me.Label_130.Name = "Label_130"
        Me.Label_130.Size = New System.Drawing.Size(31, 16)
        Me.Label_130.TabIndex = 13
        Me.Label_130.Text = "- - -"
        Me.Label_130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_52
        '
        Me.LblV_52.AutoSize = True
        Me.LblV_52.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_52.Location = New System.Drawing.Point(149, 57)
        Me.LblV_52.Name = "LblV_52"
        Me.LblV_52.Size = New System.Drawing.Size(31, 16)
        Me.LblV_52.TabIndex = 14
        Me.LblV_52.Text = "- - -"
        Me.LblV_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_51
        '
        Me.LblV_51.AutoSize = True
        Me.LblV_51.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_51.Location = New System.Drawing.Point(149, 30)
        Me.LblV_51.Name = "LblV_51"
        Me.LblV_51.Size = New System.Drawing.Size(31, 16)
        Me.LblV_51.TabIndex = 13
        Me.LblV_51.Text = "- - -"
        Me.LblV_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.Label79)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(293, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(264, 386)
        Me.GroupBox9.TabIndex = 124
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ECU增强信息"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 24)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "负载率"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(12, 298)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(98, 24)
        Me.Label88.TabIndex = 107
        Me.Label88.Text = "累计燃油消耗"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Sienna
        Me.Label4.Location = New System.Drawing.Point(114, 354)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 16)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "- - -"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label87.ForeColor = System.Drawing.Color.Sienna
        Me.Label87.Location = New System.Drawing.Point(114, 300)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(31, 16)
        Me.Label87.TabIndex = 100
        Me.Label87.Text = "- - -"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 325)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 24)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "扭矩百分比"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Sienna
        Me.Label2.Location = New System.Drawing.Point(114, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 16)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "- - -"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(12, 271)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(98, 24)
        Me.Label45.TabIndex = 107
        Me.Label45.Text = "燃油消耗"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label52.ForeColor = System.Drawing.Color.Sienna
        Me.Label52.Location = New System.Drawing.Point(114, 273)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 16)
        Me.Label52.TabIndex = 100
        Me.Label52.Text = "- - -"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 244)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 24)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "冷却液位"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Sienna
        Me.Label6.Location = New System.Drawing.Point(114, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 16)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "- - -"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(12, 206)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(98, 24)
        Me.Label53.TabIndex = 107
        Me.Label53.Text = "冷却液压力"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label54.ForeColor = System.Drawing.Color.Sienna
        Me.Label54.Location = New System.Drawing.Point(114, 200)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(144, 37)
        Me.Label54.TabIndex = 100
        Me.Label54.Text = "- - -"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(12, 167)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(98, 24)
        Me.Label55.TabIndex = 107
        Me.Label55.Text = "涡轮压力"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label56.ForeColor = System.Drawing.Color.Sienna
        Me.Label56.Location = New System.Drawing.Point(114, 161)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(144, 37)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "- - -"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(12, 132)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(98, 24)
        Me.Label77.TabIndex = 107
        Me.Label77.Text = "排气口温度"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label78.ForeColor = System.Drawing.Color.Sienna
        Me.Label78.Location = New System.Drawing.Point(114, 134)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(31, 16)
        Me.Label78.TabIndex = 100
        Me.Label78.Text = "- - -"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(12, 108)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(98, 24)
        Me.Label79.TabIndex = 107
        Me.Label79.Text = "进气口温度"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label80.ForeColor = System.Drawing.Color.Sienna
        Me.Label80.Location = New System.Drawing.Point(114, 110)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(31, 16)
        Me.Label80.TabIndex = 100
        Me.Label80.Text = "- - -"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(12, 77)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(98, 24)
        Me.Label81.TabIndex = 107
        Me.Label81.Text = "燃油压力"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label82.ForeColor = System.Drawing.Color.Sienna
        Me.Label82.Location = New System.Drawing.Point(114, 70)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 37)
        Me.Label82.TabIndex = 100
        Me.Label82.Text = "- - -"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(12, 45)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(98, 24)
        Me.Label83.TabIndex = 107
        Me.Label83.Text = "燃油温度"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label84.ForeColor = System.Drawing.Color.Sienna
        Me.Label84.Location = New System.Drawing.Point(114, 47)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(31, 16)
        Me.Label84.TabIndex = 100
        Me.Label84.Text = "- - -"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(12, 21)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(98, 24)
        Me.Label85.TabIndex = 107
        Me.Label85.Text = "机油温度"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label86.ForeColor = System.Drawing.Color.Sienna
        Me.Label86.Location = New System.Drawing.Point(114, 23)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(31, 16)
        Me.Label86.TabIndex = 100
        Me.Label86.Text = "- - -"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label91)
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.Label105)
        Me.GroupBox11.Controls.Add(Me.Label106)
        Me.GroupBox11.Controls.Add(Me.Label107)
        Me.GroupBox11.Controls.Add(Me.Label108)
        Me.GroupBox11.Controls.Add(Me.Label109)
        Me.GroupBox11.Controls.Add(Me.Label110)
        Me.GroupBox11.Controls.Add(Me.Label111)
        Me.GroupBox11.Controls.Add(Me.Label112)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(570, 11)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(264, 191)
        Me.GroupBox11.TabIndex = 124
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "柱塞泵"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(13, 148)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(98, 24)
        Me.Label91.TabIndex = 107
        Me.Label91.Text = "油压"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label92.ForeColor = System.Drawing.Color.Sienna
        Me.Label92.Location = New System.Drawing.Point(115, 142)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(144, 37)
        Me.Label92.TabIndex = 100
        Me.Label92.Text = "- - -"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(13, 114)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(98, 24)
        Me.Label105.TabIndex = 107
        Me.Label105.Text = "油温"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label106.ForeColor = System.Drawing.Color.Sienna
        Me.Label106.Location = New System.Drawing.Point(115, 116)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(31, 16)
        Me.Label106.TabIndex = 100
        Me.Label106.Text = "- - -"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(13, 86)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(98, 24)
        Me.Label107.TabIndex = 107
        Me.Label107.Text = "本次开机流量"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label108.ForeColor = System.Drawing.Color.Sienna
        Me.Label108.Location = New System.Drawing.Point(115, 88)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(31, 16)
        Me.Label108.TabIndex = 100
        Me.Label108.Text = "- - -"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(13, 59)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(98, 24)
        Me.Label109.TabIndex = 107
        Me.Label109.Text = "柱塞泵流量"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label110.ForeColor = System.Drawing.Color.Sienna
        Me.Label110.Location = New System.Drawing.Point(115, 61)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(31, 16)
        Me.Label110.TabIndex = 100
        Me.Label110.Text = "- - -"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(13, 25)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(98, 24)
        Me.Label111.TabIndex = 107
        Me.Label111.Text = "出口压力"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label112.ForeColor = System.Drawing.Color.Sienna
        Me.Label112.Location = New System.Drawing.Point(115, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(144, 37)
        Me.Label112.TabIndex = 100
        Me.Label112.Text = "- - -"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label122)
        Me.GroupBox12.Controls.Add(Me.Label123)
        Me.GroupBox12.Controls.Add(Me.Label120)
        Me.GroupBox12.Controls.Add(Me.Label119)
        Me.GroupBox12.Controls.Add(Me.PictureBox3)
        Me.GroupBox12.Controls.Add(Me.PictureBox9)
        Me.GroupBox12.Controls.Add(Me.PictureBox11)
        Me.GroupBox12.Controls.Add(Me.PictureBox5)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(20, 461)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(261, 145)
        Me.GroupBox12.TabIndex = 123
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "油门"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(162, 37)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(100, 50)
        Me.Label122.TabIndex = 130
        Me.Label122.Text = "油门减"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(162, 91)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 50)
        Me.Label123.TabIndex = 130
        Me.Label123.Text = "油门微减"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(28, 91)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(100, 50)
        Me.Label120.TabIndex = 130
        Me.Label120.Text = "油门微加"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(28, 32)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(100, 50)
        Me.Label119.TabIndex = 130
        Me.Label119.Text = "油门加"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.HEM750.My.Resources.Resources.ThroUU
        Me.PictureBox3.Location = New System.Drawing.Point(13, 23)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 129
        Me.PictureBox3.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.HEM750.My.Resources.Resources.ThroU
        Me.PictureBox9.Location = New System.Drawing.Point(145, 23)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 129
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.HEM750.My.Resources.Resources.ThroD
        Me.PictureBox11.Location = New System.Drawing.Point(145, 81)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 129
        Me.PictureBox11.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.HEM750.My.Resources.Resources.ThroDD
        Me.PictureBox5.Location = New System.Drawing.Point(13, 81)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 129
        Me.PictureBox5.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PictureBox2)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(570, 218)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(264, 218)
        Me.GroupBox10.TabIndex = 124
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "变速箱"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.HEM750.My.Resources.Resources.闭锁
        Me.PictureBox2.Location = New System.Drawing.Point(119, 86)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 109
        Me.PictureBox2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label16.ForeColor = System.Drawing.Color.Sienna
        Me.Label16.Location = New System.Drawing.Point(115, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 16)
        Me.Label16.TabIndex = 108
        Me.Label16.Text = "- - -"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(13, 173)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(98, 24)
        Me.Label93.TabIndex = 107
        Me.Label93.Text = "油压"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label94.ForeColor = System.Drawing.Color.Sienna
        Me.Label94.Location = New System.Drawing.Point(115, 166)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(144, 37)
        Me.Label94.TabIndex = 100
        Me.Label94.Text = "- - -"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(13, 143)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(98, 24)
        Me.Label95.TabIndex = 107
        Me.Label95.Text = "油温"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label96.ForeColor = System.Drawing.Color.Sienna
        Me.Label96.Location = New System.Drawing.Point(115, 145)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(31, 16)
        Me.Label96.TabIndex = 100
        Me.Label96.Text = "- - -"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(13, 116)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(98, 24)
        Me.Label97.TabIndex = 107
        Me.Label97.Text = "转速"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(13, 88)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(98, 24)
        Me.Label99.TabIndex = 107
        Me.Label99.Text = "闭锁状态"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(13, 61)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(98, 24)
        Me.Label101.TabIndex = 107
        Me.Label101.Text = "请求挡位"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label102.ForeColor = System.Drawing.Color.Sienna
        Me.Label102.Location = New System.Drawing.Point(115, 63)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(31, 16)
        Me.Label102.TabIndex = 100
        Me.Label102.Text = "- - -"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(13, 32)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(98, 24)
        Me.Label103.TabIndex = 107
        Me.Label103.Text = "当前挡位"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label104.ForeColor = System.Drawing.Color.Sienna
        Me.Label104.Location = New System.Drawing.Point(115, 34)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(31, 16)
        Me.Label104.TabIndex = 100
        Me.Label104.Text = "- - -"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(314, 556)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(100, 50)
        Me.Label125.TabIndex = 130
        Me.Label125.Text = "减挡"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.Label159)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(16, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 314)
        Me.GroupBox8.TabIndex = 124
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "发动机"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Sienna
        Me.Label9.Location = New System.Drawing.Point(114, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 23)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "- - -"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label20.ForeColor = System.Drawing.Color.Sienna
        Me.Label20.Location = New System.Drawing.Point(114, 151)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(143, 23)
        Me.Label20.TabIndex = 130
        Me.Label20.Text = "- - -"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Sienna
        Me.Label1.Location = New System.Drawing.Point(114, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 23)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "- - -"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label17.ForeColor = System.Drawing.Color.Sienna
        Me.Label17.Location = New System.Drawing.Point(114, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(143, 23)
        Me.Label17.TabIndex = 129
        Me.Label17.Text = "- - -"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(12, 258)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(98, 24)
        Me.Label76.TabIndex = 107
        Me.Label76.Text = "累计开机次数"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label159.ForeColor = System.Drawing.Color.Sienna
        Me.Label159.Location = New System.Drawing.Point(15, 287)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(32, 19)
        Me.Label159.TabIndex = 100
        Me.Label159.Text = "- - -"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label75.ForeColor = System.Drawing.Color.Sienna
        Me.Label75.Location = New System.Drawing.Point(114, 258)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(143, 23)
        Me.Label75.TabIndex = 100
        Me.Label75.Text = "- - -"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(12, 231)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(98, 24)
        Me.Label68.TabIndex = 107
        Me.Label68.Text = "累计开机时间"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label67.ForeColor = System.Drawing.Color.Sienna
        Me.Label67.Location = New System.Drawing.Point(114, 230)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(143, 23)
        Me.Label67.TabIndex = 100
        Me.Label67.Text = "- - -"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(12, 204)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(98, 24)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "本次开机时间"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label61.ForeColor = System.Drawing.Color.Sienna
        Me.Label61.Location = New System.Drawing.Point(114, 205)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(143, 23)
        Me.Label61.TabIndex = 100
        Me.Label61.Text = "- - -"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 24)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "充电机电压"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(12, 150)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(98, 24)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "电池2电压"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(12, 123)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(98, 24)
        Me.Label58.TabIndex = 107
        Me.Label58.Text = "电池1电压"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(12, 77)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(91, 46)
        Me.Label44.TabIndex = 107
        Me.Label44.Text = "发动机油压"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label43.ForeColor = System.Drawing.Color.Sienna
        Me.Label43.Location = New System.Drawing.Point(115, 81)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(144, 37)
        Me.Label43.TabIndex = 100
        Me.Label43.Text = "- - -"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(12, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(98, 24)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "水温"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label41.ForeColor = System.Drawing.Color.Sienna
        Me.Label41.Location = New System.Drawing.Point(114, 53)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(143, 23)
        Me.Label41.TabIndex = 100
        Me.Label41.Text = "- - -"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 24)
        Me.Label26.TabIndex = 107
        Me.Label26.Text = "转速"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(393, -39)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox2.TabIndex = 101
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(445, 484)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(100, 50)
        Me.Label158.TabIndex = 130
        Me.Label158.Text = "刹车"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label89.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Green
        Me.Label89.Location = New System.Drawing.Point(299, 476)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(49, 46)
        Me.Label89.TabIndex = 126
        Me.Label89.Text = "-"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(445, 412)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(100, 50)
        Me.Label157.TabIndex = 130
        Me.Label157.Text = "急停"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label90.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(348, 476)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(49, 46)
        Me.Label90.TabIndex = 127
        Me.Label90.Text = "-"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(445, 556)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(100, 50)
        Me.Label126.TabIndex = 130
        Me.Label126.Text = "一键怠速"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.HEM750.My.Resources.Resources.open
        Me.PictureBox1.Location = New System.Drawing.Point(34, 402)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(320, 412)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(100, 50)
        Me.Label124.TabIndex = 130
        Me.Label124.Text = "加挡"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.HEM750.My.Resources.Resources._stop
        Me.PictureBox7.Location = New System.Drawing.Point(165, 402)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 129
        Me.PictureBox7.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = Global.HEM750.My.Resources.Resources.blue
        Me.PictureBox13.Location = New System.Drawing.Point(299, 402)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 129
        Me.PictureBox13.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.HEM750.My.Resources.Resources.blue
        Me.PictureBox17.Location = New System.Drawing.Point(429, 544)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 129
        Me.PictureBox17.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.HEM750.My.Resources.Resources.blue
        Me.PictureBox15.Location = New System.Drawing.Point(299, 546)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 129
        Me.PictureBox15.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.HEM750.My.Resources.Resources.RedBtn
        Me.PictureBox21.Location = New System.Drawing.Point(429, 400)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 129
        Me.PictureBox21.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = Global.HEM750.My.Resources.Resources.blue
        Me.PictureBox23.Location = New System.Drawing.Point(429, 472)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 129
        Me.PictureBox23.TabStop = False
        '
        'frmWatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(870, 715)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmWatch"
        Me.Text = "frmWatch"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
