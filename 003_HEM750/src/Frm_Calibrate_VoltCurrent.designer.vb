Partial Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button_s4 = New System.Windows.Forms.Button()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.HF8 = New System.Windows.Forms.Button()
        Me.HF4 = New System.Windows.Forms.Button()
        Me.HF7 = New System.Windows.Forms.Button()
        Me.HF3 = New System.Windows.Forms.Button()
        Me.HF6 = New System.Windows.Forms.Button()
        Me.HF2 = New System.Windows.Forms.Button()
        Me.HF5 = New System.Windows.Forms.Button()
        Me.HF1 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button_spqyl = New System.Windows.Forms.Button()
        Me.RadioButton01 = New System.Windows.Forms.RadioButton()
        Me.RadioButton03 = New System.Windows.Forms.RadioButton()
        Me.RadioButton02 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button_sryw = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button_s3 = New System.Windows.Forms.Button()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Dtp_31 = New System.Windows.Forms.DateTimePicker()
        Me.Cbo_31 = New System.Windows.Forms.ComboBox()
        Me.Btn_32 = New System.Windows.Forms.Button()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.LblV_32 = New System.Windows.Forms.Label()
        Me.Btn_31 = New System.Windows.Forms.Button()
        Me.LblC_32 = New System.Windows.Forms.Label()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblV_20 = New System.Windows.Forms.Label()
        Me.LblV_19 = New System.Windows.Forms.Label()
        Me.LblV_18 = New System.Windows.Forms.Label()
        Me.LblV_17 = New System.Windows.Forms.Label()
        Me.LblV_16 = New System.Windows.Forms.Label()
        Me.LblV_15 = New System.Windows.Forms.Label()
        Me.LblV_14 = New System.Windows.Forms.Label()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.Btn_Init_1 = New System.Windows.Forms.Button()
        Me.Btn_All_1 = New System.Windows.Forms.Button()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_20 = New System.Windows.Forms.Button()
        Me.Btn_19 = New System.Windows.Forms.Button()
        Me.Btn_18 = New System.Windows.Forms.Button()
        Me.Btn_17 = New System.Windows.Forms.Button()
        Me.Btn_16 = New System.Windows.Forms.Button()
        Me.Btn_15 = New System.Windows.Forms.Button()
        Me.Btn_14 = New System.Windows.Forms.Button()
        Me.Btn_13 = New System.Windows.Forms.Button()
        Me.LblC_20 = New System.Windows.Forms.Label()
        Me.LblC_19 = New System.Windows.Forms.Label()
        Me.LblC_18 = New System.Windows.Forms.Label()
        Me.LblC_17 = New System.Windows.Forms.Label()
        Me.LblC_16 = New System.Windows.Forms.Label()
        Me.LblC_15 = New System.Windows.Forms.Label()
        Me.LblC_14 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_12 = New System.Windows.Forms.Button()
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_11 = New System.Windows.Forms.Button()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Btn_Init_2 = New System.Windows.Forms.Button()
        Me.Btn_All_2 = New System.Windows.Forms.Button()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_23 = New System.Windows.Forms.Button()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_22 = New System.Windows.Forms.Button()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.HF8)
        Me.Panel1.Controls.Add(Me.HF4)
        Me.Panel1.Controls.Add(Me.HF7)
        Me.Panel1.Controls.Add(Me.HF3)
        Me.Panel1.Controls.Add(Me.HF6)
        Me.Panel1.Controls.Add(Me.HF2)
        Me.Panel1.Controls.Add(Me.HF5)
        Me.Panel1.Controls.Add(Me.HF1)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(8, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(826, 754)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button_s4)
        Me.GroupBox14.Controls.Add(Me.RadioButton21)
        Me.GroupBox14.Controls.Add(Me.RadioButton23)
        Me.GroupBox14.Controls.Add(Me.RadioButton22)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Location = New System.Drawing.Point(442, 683)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(375, 62)
        Me.GroupBox14.TabIndex = 37
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "设置传感器2类型"
        '
        'Button_s4
        '
        Me.Button_s4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_s4.ForeColor = System.Drawing.Color.Black
        Me.Button_s4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_s4.Location = New System.Drawing.Point(280, 24)
        Me.Button_s4.Name = "Button_s4"
        Me.Button_s4.Size = New System.Drawing.Size(84, 26)
        Me.Button_s4.TabIndex = 34
        Me.Button_s4.Text = "设置"
        Me.Button_s4.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton21.ForeColor = System.Drawing.Color.Black
        Me.RadioButton21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton21.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(68, 20)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "电阻型"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton23.ForeColor = System.Drawing.Color.Black
        Me.RadioButton23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton23.Location = New System.Drawing.Point(207, 26)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(56, 20)
        Me.RadioButton23.TabIndex = 0
        Me.RadioButton23.Text = "0-5V"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton22.ForeColor = System.Drawing.Color.Black
        Me.RadioButton22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton22.Location = New System.Drawing.Point(118, 26)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.Text = "4-20mA"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'HF8
        '
        Me.HF8.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF8.ForeColor = System.Drawing.Color.Black
        Me.HF8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF8.Location = New System.Drawing.Point(224, 696)
        Me.HF8.Name = "HF8"
        Me.HF8.Size = New System.Drawing.Size(189, 40)
        Me.HF8.TabIndex = 34
        Me.HF8.Text = "恢复标准值"
        Me.HF8.UseVisualStyleBackColor = True
        '
        'HF4
        '
        Me.HF4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF4.ForeColor = System.Drawing.Color.Black
        Me.HF4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF4.Location = New System.Drawing.Point(11, 696)
        Me.HF4.Name = "HF4"
        Me.HF4.Size = New System.Drawing.Size(189, 40)
        Me.HF4.TabIndex = 34
        Me.HF4.Text = "清除开机次数"
        Me.HF4.UseVisualStyleBackColor = True
        '
        'HF7
        '
        Me.HF7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF7.ForeColor = System.Drawing.Color.Black
        Me.HF7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF7.Location = New System.Drawing.Point(224, 653)
        Me.HF7.Name = "HF7"
        Me.HF7.Size = New System.Drawing.Size(189, 40)
        Me.HF7.TabIndex = 34
        Me.HF7.Text = "恢复出厂值"
        Me.HF7.UseVisualStyleBackColor = True
        '
        'HF3
        '
        Me.HF3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF3.ForeColor = System.Drawing.Color.Black
        Me.HF3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF3.Location = New System.Drawing.Point(11, 653)
        Me.HF3.Name = "HF3"
        Me.HF3.Size = New System.Drawing.Size(189, 40)
        Me.HF3.TabIndex = 34
        Me.HF3.Text = "清除运行时间"
        Me.HF3.UseVisualStyleBackColor = True
        '
        'HF6
        '
        Me.HF6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF6.ForeColor = System.Drawing.Color.Black
        Me.HF6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF6.Location = New System.Drawing.Point(224, 608)
        Me.HF6.Name = "HF6"
        Me.HF6.Size = New System.Drawing.Size(189, 40)
        Me.HF6.TabIndex = 34
        Me.HF6.Text = "清除维护设置"
        Me.HF6.UseVisualStyleBackColor = True
        '
        'HF2
        '
        Me.HF2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF2.ForeColor = System.Drawing.Color.Black
        Me.HF2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF2.Location = New System.Drawing.Point(11, 608)
        Me.HF2.Name = "HF2"
        Me.HF2.Size = New System.Drawing.Size(189, 40)
        Me.HF2.TabIndex = 34
        Me.HF2.Text = "复位累计流量"
        Me.HF2.UseVisualStyleBackColor = True
        '
        'HF5
        '
        Me.HF5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF5.ForeColor = System.Drawing.Color.Black
        Me.HF5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF5.Location = New System.Drawing.Point(224, 565)
        Me.HF5.Name = "HF5"
        Me.HF5.Size = New System.Drawing.Size(189, 40)
        Me.HF5.TabIndex = 34
        Me.HF5.Text = "清除历史记录"
        Me.HF5.UseVisualStyleBackColor = True
        '
        'HF1
        '
        Me.HF1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HF1.ForeColor = System.Drawing.Color.Black
        Me.HF1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HF1.Location = New System.Drawing.Point(11, 565)
        Me.HF1.Name = "HF1"
        Me.HF1.Size = New System.Drawing.Size(189, 40)
        Me.HF1.TabIndex = 34
        Me.HF1.Text = "复位挡位时间"
        Me.HF1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button_spqyl)
        Me.GroupBox12.Controls.Add(Me.RadioButton01)
        Me.GroupBox12.Controls.Add(Me.RadioButton03)
        Me.GroupBox12.Controls.Add(Me.RadioButton02)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(442, 518)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(375, 62)
        Me.GroupBox12.TabIndex = 36
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "柱塞泵压力传感器类型"
        '
        'Button_spqyl
        '
        Me.Button_spqyl.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_spqyl.ForeColor = System.Drawing.Color.Black
        Me.Button_spqyl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_spqyl.Location = New System.Drawing.Point(280, 24)
        Me.Button_spqyl.Name = "Button_spqyl"
        Me.Button_spqyl.Size = New System.Drawing.Size(84, 26)
        Me.Button_spqyl.TabIndex = 34
        Me.Button_spqyl.Text = "设置"
        Me.Button_spqyl.UseVisualStyleBackColor = True
        '
        'RadioButton01
        '
        Me.RadioButton01.AutoSize = True
        Me.RadioButton01.Checked = True
        Me.RadioButton01.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton01.ForeColor = System.Drawing.Color.Black
        Me.RadioButton01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton01.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton01.Name = "RadioButton01"
        Me.RadioButton01.Size = New System.Drawing.Size(68, 20)
        Me.RadioButton01.TabIndex = 1
        Me.RadioButton01.TabStop = True
        Me.RadioButton01.Text = "电阻型"
        Me.RadioButton01.UseVisualStyleBackColor = True
        '
        'RadioButton03
        '
        Me.RadioButton03.AutoSize = True
        Me.RadioButton03.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton03.ForeColor = System.Drawing.Color.Black
        Me.RadioButton03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton03.Location = New System.Drawing.Point(207, 26)
        Me.RadioButton03.Name = "RadioButton03"
        Me.RadioButton03.Size = New System.Drawing.Size(56, 20)
        Me.RadioButton03.TabIndex = 0
        Me.RadioButton03.Text = "0-5V"
        Me.RadioButton03.UseVisualStyleBackColor = True
        '
        'RadioButton02
        '
        Me.RadioButton02.AutoSize = True
        Me.RadioButton02.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton02.ForeColor = System.Drawing.Color.Black
        Me.RadioButton02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton02.Location = New System.Drawing.Point(118, 26)
        Me.RadioButton02.Name = "RadioButton02"
        Me.RadioButton02.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton02.TabIndex = 0
        Me.RadioButton02.Text = "4-20mA"
        Me.RadioButton02.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button_sryw)
        Me.GroupBox11.Controls.Add(Me.RadioButton1)
        Me.GroupBox11.Controls.Add(Me.RadioButton3)
        Me.GroupBox11.Controls.Add(Me.RadioButton2)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(442, 438)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(375, 62)
        Me.GroupBox11.TabIndex = 36
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "变速箱油压感器类型"
        '
        'Button_sryw
        '
        Me.Button_sryw.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_sryw.ForeColor = System.Drawing.Color.Black
        Me.Button_sryw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_sryw.Location = New System.Drawing.Point(280, 24)
        Me.Button_sryw.Name = "Button_sryw"
        Me.Button_sryw.Size = New System.Drawing.Size(84, 26)
        Me.Button_sryw.TabIndex = 34
        Me.Button_sryw.Text = "设置"
        Me.Button_sryw.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Resistance"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(207, 26)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(56, 20)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "0-5V"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(118, 26)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "4-20mA"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button_s3)
        Me.GroupBox13.Controls.Add(Me.RadioButton11)
        Me.GroupBox13.Controls.Add(Me.RadioButton13)
        Me.GroupBox13.Controls.Add(Me.RadioButton12)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(442, 600)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(375, 62)
        Me.GroupBox13.TabIndex = 36
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "设置传感器1类型"
        '
        'Button_s3
        '
        Me.Button_s3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_s3.ForeColor = System.Drawing.Color.Black
        Me.Button_s3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_s3.Location = New System.Drawing.Point(280, 24)
        Me.Button_s3.Name = "Button_s3"
        Me.Button_s3.Size = New System.Drawing.Size(84, 26)
        Me.Button_s3.TabIndex = 34
        Me.Button_s3.Text = "设置"
        Me.Button_s3.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton11.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(68, 20)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "电阻型"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton13.ForeColor = System.Drawing.Color.Black
        Me.RadioButton13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton13.Location = New System.Drawing.Point(207, 26)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(56, 20)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.Text = "0-5V"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RadioButton12.ForeColor = System.Drawing.Color.Black
        Me.RadioButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton12.Location = New System.Drawing.Point(118, 26)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(75, 20)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.Text = "4-20mA"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Dtp_31)
        Me.GroupBox3.Controls.Add(Me.Cbo_31)
        Me.GroupBox3.Controls.Add(Me.Btn_32)
        Me.GroupBox3.Controls.Add(Me.LblV_31)
        Me.GroupBox3.Controls.Add(Me.LblV_32)
        Me.GroupBox3.Controls.Add(Me.Btn_31)
        Me.GroupBox3.Controls.Add(Me.LblC_32)
        Me.GroupBox3.Controls.Add(Me.LblC_31)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(442, 253)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(375, 159)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "授权期限设置"
        '
        'Dtp_31
        '
        Me.Dtp_31.CustomFormat = "yyyy-MM-dd"
        Me.Dtp_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_31.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_31.Location = New System.Drawing.Point(140, 99)
        Me.Dtp_31.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.Dtp_31.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.Dtp_31.Name = "Dtp_31"
        Me.Dtp_31.Size = New System.Drawing.Size(120, 24)
        Me.Dtp_31.TabIndex = 30
        Me.Dtp_31.Value = New Date(2099, 1, 1, 0, 0, 0, 0)
        '
        'Cbo_31
        '
        Me.Cbo_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbo_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbo_31.FormattingEnabled = True
        Me.Cbo_31.Location = New System.Drawing.Point(140, 29)
        Me.Cbo_31.Name = "Cbo_31"
        Me.Cbo_31.Size = New System.Drawing.Size(120, 24)
        Me.Cbo_31.TabIndex = 100
        '
        'Btn_32
        '
        Me.Btn_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_32.ForeColor = System.Drawing.Color.Black
        Me.Btn_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_32.Location = New System.Drawing.Point(279, 98)
        Me.Btn_32.Name = "Btn_32"
        Me.Btn_32.Size = New System.Drawing.Size(84, 26)
        Me.Btn_32.TabIndex = 1
        Me.Btn_32.Text = "设置"
        Me.Btn_32.UseVisualStyleBackColor = True
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_31.ForeColor = System.Drawing.Color.Purple
        Me.LblV_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_31.Location = New System.Drawing.Point(143, 63)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Size = New System.Drawing.Size(17, 16)
        Me.LblV_31.TabIndex = 22
        Me.LblV_31.Text = "0"
        Me.LblV_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_32
        '
        Me.LblV_32.AutoSize = True
        Me.LblV_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_32.ForeColor = System.Drawing.Color.Purple
        Me.LblV_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_32.Location = New System.Drawing.Point(143, 133)
        Me.LblV_32.Name = "LblV_32"
        Me.LblV_32.Size = New System.Drawing.Size(17, 16)
        Me.LblV_32.TabIndex = 22
        Me.LblV_32.Text = "0"
        Me.LblV_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_31
        '
        Me.Btn_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_31.ForeColor = System.Drawing.Color.Black
        Me.Btn_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_31.Location = New System.Drawing.Point(279, 28)
        Me.Btn_31.Name = "Btn_31"
        Me.Btn_31.Size = New System.Drawing.Size(84, 26)
        Me.Btn_31.TabIndex = 10
        Me.Btn_31.Text = "设置"
        Me.Btn_31.UseVisualStyleBackColor = True
        '
        'LblC_32
        '
        Me.LblC_32.AutoSize = True
        Me.LblC_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_32.Location = New System.Drawing.Point(14, 103)
        Me.LblC_32.Name = "LblC_32"
        Me.LblC_32.Size = New System.Drawing.Size(76, 16)
        Me.LblC_32.TabIndex = 21
        Me.LblC_32.Text = "授权期限"
        Me.LblC_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_31.Location = New System.Drawing.Point(14, 33)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Size = New System.Drawing.Size(110, 16)
        Me.LblC_31.TabIndex = 21
        Me.LblC_31.Text = "授权到期动作"
        Me.LblC_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Btn_Init_1)
        Me.GroupBox1.Controls.Add(Me.Btn_All_1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox1.Controls.Add(Me.Btn_20)
        Me.GroupBox1.Controls.Add(Me.Btn_19)
        Me.GroupBox1.Controls.Add(Me.Btn_18)
        Me.GroupBox1.Controls.Add(Me.Btn_17)
        Me.GroupBox1.Controls.Add(Me.Btn_16)
        Me.GroupBox1.Controls.Add(Me.Btn_15)
        Me.GroupBox1.Controls.Add(Me.Btn_14)
        Me.GroupBox1.Controls.Add(Me.Btn_13)
        Me.GroupBox1.Controls.Add(Me.LblC_20)
        Me.GroupBox1.Controls.Add(Me.LblC_19)
        Me.GroupBox1.Controls.Add(Me.LblC_18)
        Me.GroupBox1.Controls.Add(Me.LblC_17)
        Me.GroupBox1.Controls.Add(Me.LblC_16)
        Me.GroupBox1.Controls.Add(Me.LblC_15)
        Me.GroupBox1.Controls.Add(Me.LblC_14)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox1.Controls.Add(Me.Btn_12)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox1.Controls.Add(Me.Btn_11)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(11, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 534)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "传感器值系数"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblV_20)
        Me.Panel2.Controls.Add(Me.LblV_19)
        Me.Panel2.Controls.Add(Me.LblV_18)
        Me.Panel2.Controls.Add(Me.LblV_17)
        Me.Panel2.Controls.Add(Me.LblV_16)
        Me.Panel2.Controls.Add(Me.LblV_15)
        Me.Panel2.Controls.Add(Me.LblV_14)
        Me.Panel2.Controls.Add(Me.LblV_13)
        Me.Panel2.Controls.Add(Me.LblV_12)
        Me.Panel2.Controls.Add(Me.LblV_11)
        Me.Panel2.Location = New System.Drawing.Point(160, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(72, 435)
        Me.Panel2.TabIndex = 35
        '
        'LblV_20
        '
        Me.LblV_20.AutoSize = True
        Me.LblV_20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_20.ForeColor = System.Drawing.Color.Purple
        Me.LblV_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_20.Location = New System.Drawing.Point(3, 411)
        Me.LblV_20.Name = "LblV_20"
        Me.LblV_20.Size = New System.Drawing.Size(17, 16)
        Me.LblV_20.TabIndex = 30
        Me.LblV_20.Text = "0"
        Me.LblV_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_19
        '
        Me.LblV_19.AutoSize = True
        Me.LblV_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_19.ForeColor = System.Drawing.Color.Purple
        Me.LblV_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_19.Location = New System.Drawing.Point(3, 369)
        Me.LblV_19.Name = "LblV_19"
        Me.LblV_19.Size = New System.Drawing.Size(17, 16)
        Me.LblV_19.TabIndex = 30
        Me.LblV_19.Text = "0"
        Me.LblV_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_18
        '
        Me.LblV_18.AutoSize = True
        Me.LblV_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_18.ForeColor = System.Drawing.Color.Purple
        Me.LblV_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_18.Location = New System.Drawing.Point(3, 325)
        Me.LblV_18.Name = "LblV_18"
        Me.LblV_18.Size = New System.Drawing.Size(17, 16)
        Me.LblV_18.TabIndex = 30
        Me.LblV_18.Text = "0"
        Me.LblV_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_17
        '
        Me.LblV_17.AutoSize = True
        Me.LblV_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_17.ForeColor = System.Drawing.Color.Purple
        Me.LblV_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_17.Location = New System.Drawing.Point(3, 279)
        Me.LblV_17.Name = "LblV_17"
        Me.LblV_17.Size = New System.Drawing.Size(17, 16)
        Me.LblV_17.TabIndex = 30
        Me.LblV_17.Text = "0"
        Me.LblV_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_16
        '
        Me.LblV_16.AutoSize = True
        Me.LblV_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_16.ForeColor = System.Drawing.Color.Purple
        Me.LblV_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_16.Location = New System.Drawing.Point(3, 237)
        Me.LblV_16.Name = "LblV_16"
        Me.LblV_16.Size = New System.Drawing.Size(17, 16)
        Me.LblV_16.TabIndex = 30
        Me.LblV_16.Text = "0"
        Me.LblV_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_15
        '
        Me.LblV_15.AutoSize = True
        Me.LblV_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_15.ForeColor = System.Drawing.Color.Purple
        Me.LblV_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_15.Location = New System.Drawing.Point(4, 192)
        Me.LblV_15.Name = "LblV_15"
        Me.LblV_15.Size = New System.Drawing.Size(17, 16)
        Me.LblV_15.TabIndex = 30
        Me.LblV_15.Text = "0"
        Me.LblV_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_14
        '
        Me.LblV_14.AutoSize = True
        Me.LblV_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_14.ForeColor = System.Drawing.Color.Purple
        Me.LblV_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_14.Location = New System.Drawing.Point(4, 147)
        Me.LblV_14.Name = "LblV_14"
        Me.LblV_14.Size = New System.Drawing.Size(17, 16)
        Me.LblV_14.TabIndex = 30
        Me.LblV_14.Text = "0"
        Me.LblV_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_13.ForeColor = System.Drawing.Color.Purple
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(4, 102)
        Me.LblV_13.Name = "LblV_13"
        Me.LblV_13.Size = New System.Drawing.Size(17, 16)
        Me.LblV_13.TabIndex = 30
        Me.LblV_13.Text = "0"
        Me.LblV_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_12
        '
        Me.LblV_12.AutoSize = True
        Me.LblV_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_12.ForeColor = System.Drawing.Color.Purple
        Me.LblV_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_12.Location = New System.Drawing.Point(4, 57)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Size = New System.Drawing.Size(17, 16)
        Me.LblV_12.TabIndex = 26
        Me.LblV_12.Text = "0"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_11.ForeColor = System.Drawing.Color.Purple
        Me.LblV_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_11.Location = New System.Drawing.Point(4, 12)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Size = New System.Drawing.Size(17, 16)
        Me.LblV_11.TabIndex = 22
        Me.LblV_11.Text = "0"
        Me.LblV_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Init_1
        '
        Me.Btn_Init_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_1.Location = New System.Drawing.Point(171, 490)
        Me.Btn_Init_1.Name = "Btn_Init_1"
        Me.Btn_Init_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_1.TabIndex = 34
        Me.Btn_Init_1.Text = "默认值"
        Me.Btn_Init_1.UseVisualStyleBackColor = True
        '
        'Btn_All_1
        '
        Me.Btn_All_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_1.Location = New System.Drawing.Point(292, 490)
        Me.Btn_All_1.Name = "Btn_All_1"
        Me.Btn_All_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_1.TabIndex = 33
        Me.Btn_All_1.Text = "设置全部"
        Me.Btn_All_1.UseVisualStyleBackColor = True
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(235, 442)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown20.TabIndex = 32
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown20.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(235, 400)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown19.TabIndex = 32
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown19.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(235, 358)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown18.TabIndex = 32
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown18.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(235, 312)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown17.TabIndex = 32
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown16, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(235, 267)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown16.TabIndex = 32
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown16.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown15, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(235, 222)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown15.TabIndex = 32
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(235, 177)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown14.TabIndex = 32
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(235, 132)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown13.TabIndex = 32
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_20
        '
        Me.Btn_20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_20.ForeColor = System.Drawing.Color.Black
        Me.Btn_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_20.Location = New System.Drawing.Point(316, 442)
        Me.Btn_20.Name = "Btn_20"
        Me.Btn_20.Size = New System.Drawing.Size(84, 26)
        Me.Btn_20.TabIndex = 31
        Me.Btn_20.Text = "设置"
        Me.Btn_20.UseVisualStyleBackColor = True
        '
        'Btn_19
        '
        Me.Btn_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_19.ForeColor = System.Drawing.Color.Black
        Me.Btn_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_19.Location = New System.Drawing.Point(316, 401)
        Me.Btn_19.Name = "Btn_19"
        Me.Btn_19.Size = New System.Drawing.Size(84, 26)
        Me.Btn_19.TabIndex = 31
        Me.Btn_19.Text = "设置"
        Me.Btn_19.UseVisualStyleBackColor = True
        '
        'Btn_18
        '
        Me.Btn_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_18.ForeColor = System.Drawing.Color.Black
        Me.Btn_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_18.Location = New System.Drawing.Point(316, 359)
        Me.Btn_18.Name = "Btn_18"
        Me.Btn_18.Size = New System.Drawing.Size(84, 26)
        Me.Btn_18.TabIndex = 31
        Me.Btn_18.Text = "设置"
        Me.Btn_18.UseVisualStyleBackColor = True
        '
        'Btn_17
        '
        Me.Btn_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_17.ForeColor = System.Drawing.Color.Black
        Me.Btn_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_17.Location = New System.Drawing.Point(317, 314)
        Me.Btn_17.Name = "Btn_17"
        Me.Btn_17.Size = New System.Drawing.Size(84, 26)
        Me.Btn_17.TabIndex = 31
        Me.Btn_17.Text = "设置"
        Me.Btn_17.UseVisualStyleBackColor = True
        '
        'Btn_16
        '
        Me.Btn_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_16.ForeColor = System.Drawing.Color.Black
        Me.Btn_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_16.Location = New System.Drawing.Point(316, 267)
        Me.Btn_16.Name = "Btn_16"
        Me.Btn_16.Size = New System.Drawing.Size(84, 26)
        Me.Btn_16.TabIndex = 31
        Me.Btn_16.Text = "设置"
        Me.Btn_16.UseVisualStyleBackColor = True
        '
        'Btn_15
        '
        Me.Btn_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_15.ForeColor = System.Drawing.Color.Black
        Me.Btn_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_15.Location = New System.Drawing.Point(316, 222)
        Me.Btn_15.Name = "Btn_15"
        Me.Btn_15.Size = New System.Drawing.Size(84, 26)
        Me.Btn_15.TabIndex = 31
        Me.Btn_15.Text = "设置"
        Me.Btn_15.UseVisualStyleBackColor = True
        '
        'Btn_14
        '
        Me.Btn_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_14.ForeColor = System.Drawing.Color.Black
        Me.Btn_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_14.Location = New System.Drawing.Point(316, 177)
        Me.Btn_14.Name = "Btn_14"
        Me.Btn_14.Size = New System.Drawing.Size(84, 26)
        Me.Btn_14.TabIndex = 31
        Me.Btn_14.Text = "设置"
        Me.Btn_14.UseVisualStyleBackColor = True
        '
        'Btn_13
        '
        Me.Btn_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_13.ForeColor = System.Drawing.Color.Black
        Me.Btn_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_13.Location = New System.Drawing.Point(316, 132)
        Me.Btn_13.Name = "Btn_13"
        Me.Btn_13.Size = New System.Drawing.Size(84, 26)
        Me.Btn_13.TabIndex = 31
        Me.Btn_13.Text = "设置"
        Me.Btn_13.UseVisualStyleBackColor = True
        '
        'LblC_20
        '
        Me.LblC_20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_20.Location = New System.Drawing.Point(5, 434)
        Me.LblC_20.Name = "LblC_20"
        Me.LblC_20.Size = New System.Drawing.Size(152, 44)
        Me.LblC_20.TabIndex = 29
        Me.LblC_20.Text = "可编程5"
        Me.LblC_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_19
        '
        Me.LblC_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_19.Location = New System.Drawing.Point(6, 392)
        Me.LblC_19.Name = "LblC_19"
        Me.LblC_19.Size = New System.Drawing.Size(152, 44)
        Me.LblC_19.TabIndex = 29
        Me.LblC_19.Text = "可编程4"
        Me.LblC_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_18
        '
        Me.LblC_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_18.Location = New System.Drawing.Point(6, 346)
        Me.LblC_18.Name = "LblC_18"
        Me.LblC_18.Size = New System.Drawing.Size(152, 44)
        Me.LblC_18.TabIndex = 29
        Me.LblC_18.Text = "柱塞泵出口压力"
        Me.LblC_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_17
        '
        Me.LblC_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_17.Location = New System.Drawing.Point(5, 302)
        Me.LblC_17.Name = "LblC_17"
        Me.LblC_17.Size = New System.Drawing.Size(152, 44)
        Me.LblC_17.TabIndex = 29
        Me.LblC_17.Text = "可编程3"
        Me.LblC_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_16
        '
        Me.LblC_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_16.Location = New System.Drawing.Point(5, 258)
        Me.LblC_16.Name = "LblC_16"
        Me.LblC_16.Size = New System.Drawing.Size(152, 44)
        Me.LblC_16.TabIndex = 29
        Me.LblC_16.Text = "柱塞泵温度"
        Me.LblC_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_15
        '
        Me.LblC_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_15.Location = New System.Drawing.Point(5, 211)
        Me.LblC_15.Name = "LblC_15"
        Me.LblC_15.Size = New System.Drawing.Size(152, 44)
        Me.LblC_15.TabIndex = 29
        Me.LblC_15.Text = "变速箱温度"
        Me.LblC_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_14
        '
        Me.LblC_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(5, 166)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.Size = New System.Drawing.Size(152, 44)
        Me.LblC_14.TabIndex = 29
        Me.LblC_14.Text = "可编程2"
        Me.LblC_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_13
        '
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(5, 121)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(152, 44)
        Me.LblC_13.TabIndex = 29
        Me.LblC_13.Text = "可编程1"
        Me.LblC_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown12, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown12.Location = New System.Drawing.Point(235, 87)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown12.TabIndex = 28
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_12
        '
        Me.Btn_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_12.ForeColor = System.Drawing.Color.Black
        Me.Btn_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_12.Location = New System.Drawing.Point(317, 87)
        Me.Btn_12.Name = "Btn_12"
        Me.Btn_12.Size = New System.Drawing.Size(84, 26)
        Me.Btn_12.TabIndex = 27
        Me.Btn_12.Text = "设置"
        Me.Btn_12.UseVisualStyleBackColor = True
        '
        'LblC_12
        '
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_12.Location = New System.Drawing.Point(5, 76)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Size = New System.Drawing.Size(152, 44)
        Me.LblC_12.TabIndex = 25
        Me.LblC_12.Text = "柱塞泵压力"
        Me.LblC_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown11, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown11.Location = New System.Drawing.Point(238, 42)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown11.TabIndex = 24
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_11
        '
        Me.Btn_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_11.ForeColor = System.Drawing.Color.Black
        Me.Btn_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_11.Location = New System.Drawing.Point(316, 42)
        Me.Btn_11.Name = "Btn_11"
        Me.Btn_11.Size = New System.Drawing.Size(84, 26)
        Me.Btn_11.TabIndex = 23
        Me.Btn_11.Text = "设置"
        Me.Btn_11.UseVisualStyleBackColor = True
        '
        'LblC_11
        '
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(5, 31)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Size = New System.Drawing.Size(152, 44)
        Me.LblC_11.TabIndex = 21
        Me.LblC_11.Text = "变速箱油压"
        Me.LblC_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btn_Init_2)
        Me.GroupBox2.Controls.Add(Me.Btn_All_2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox2.Controls.Add(Me.Btn_23)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox2.Controls.Add(Me.Btn_22)
        Me.GroupBox2.Controls.Add(Me.Btn_21)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(442, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 205)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "电池电压系数"
        '
        'Btn_Init_2
        '
        Me.Btn_Init_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_2.Location = New System.Drawing.Point(136, 157)
        Me.Btn_Init_2.Name = "Btn_Init_2"
        Me.Btn_Init_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_2.TabIndex = 30
        Me.Btn_Init_2.Text = "默认值"
        Me.Btn_Init_2.UseVisualStyleBackColor = True
        '
        'Btn_All_2
        '
        Me.Btn_All_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_2.Location = New System.Drawing.Point(257, 157)
        Me.Btn_All_2.Name = "Btn_All_2"
        Me.Btn_All_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_2.TabIndex = 29
        Me.Btn_All_2.Text = "设置全部"
        Me.Btn_All_2.UseVisualStyleBackColor = True
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(192, 112)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown23.TabIndex = 28
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown23.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'Btn_23
        '
        Me.Btn_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_23.ForeColor = System.Drawing.Color.Black
        Me.Btn_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_23.Location = New System.Drawing.Point(279, 112)
        Me.Btn_23.Name = "Btn_23"
        Me.Btn_23.Size = New System.Drawing.Size(84, 26)
        Me.Btn_23.TabIndex = 27
        Me.Btn_23.Text = "设置"
        Me.Btn_23.UseVisualStyleBackColor = True
        '
        'LblV_23
        '
        Me.LblV_23.AutoSize = True
        Me.LblV_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_23.ForeColor = System.Drawing.Color.Purple
        Me.LblV_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_23.Location = New System.Drawing.Point(124, 114)
        Me.LblV_23.Name = "LblV_23"
        Me.LblV_23.Size = New System.Drawing.Size(17, 16)
        Me.LblV_23.TabIndex = 26
        Me.LblV_23.Text = "0"
        Me.LblV_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_23.Location = New System.Drawing.Point(14, 114)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Size = New System.Drawing.Size(93, 16)
        Me.LblC_23.TabIndex = 25
        Me.LblC_23.Text = "充电机电压"
        Me.LblC_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(192, 71)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown22.TabIndex = 24
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(192, 29)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown21.TabIndex = 24
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown21.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'Btn_22
        '
        Me.Btn_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_22.ForeColor = System.Drawing.Color.Black
        Me.Btn_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_22.Location = New System.Drawing.Point(279, 71)
        Me.Btn_22.Name = "Btn_22"
        Me.Btn_22.Size = New System.Drawing.Size(84, 26)
        Me.Btn_22.TabIndex = 23
        Me.Btn_22.Text = "设置"
        Me.Btn_22.UseVisualStyleBackColor = True
        '
        'Btn_21
        '
        Me.Btn_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_21.ForeColor = System.Drawing.Color.Black
        Me.Btn_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_21.Location = New System.Drawing.Point(279, 29)
        Me.Btn_21.Name = "Btn_21"
        Me.Btn_21.Size = New System.Drawing.Size(84, 26)
        Me.Btn_21.TabIndex = 23
        Me.Btn_21.Text = "设置"
        Me.Btn_21.UseVisualStyleBackColor = True
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_22.ForeColor = System.Drawing.Color.Purple
        Me.LblV_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_22.Location = New System.Drawing.Point(124, 73)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Size = New System.Drawing.Size(17, 16)
        Me.LblV_22.TabIndex = 22
        Me.LblV_22.Text = "0"
        Me.LblV_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_21.ForeColor = System.Drawing.Color.Purple
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(124, 31)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(17, 16)
        Me.LblV_21.TabIndex = 22
        Me.LblV_21.Text = "0"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(14, 73)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(76, 16)
        Me.LblC_22.TabIndex = 21
        Me.LblC_22.Text = "电池电压"
        Me.LblC_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(14, 31)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(76, 16)
        Me.LblC_21.TabIndex = 21
        Me.LblC_21.Text = "电池电压"
        Me.LblC_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Frm_Calibrate_VoltCurrent
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(846, 767)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_VoltCurrent"
        Me.Text = "Frm_Calibrate_4100"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
