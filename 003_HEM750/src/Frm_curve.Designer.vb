<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_curve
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelP1 = New System.Windows.Forms.Label()
        Me.LabelP2 = New System.Windows.Forms.Label()
        Me.LabelP3 = New System.Windows.Forms.Label()
        Me.LabelP4 = New System.Windows.Forms.Label()
        Me.LabelP5 = New System.Windows.Forms.Label()
        Me.LabelP6 = New System.Windows.Forms.Label()
        Me.LabelP7 = New System.Windows.Forms.Label()
        Me.LabelP8 = New System.Windows.Forms.Label()
        Me.NumX1 = New System.Windows.Forms.NumericUpDown()
        Me.NumX2 = New System.Windows.Forms.NumericUpDown()
        Me.NumX3 = New System.Windows.Forms.NumericUpDown()
        Me.NumX4 = New System.Windows.Forms.NumericUpDown()
        Me.NumX5 = New System.Windows.Forms.NumericUpDown()
        Me.NumX6 = New System.Windows.Forms.NumericUpDown()
        Me.NumX7 = New System.Windows.Forms.NumericUpDown()
        Me.NumX8 = New System.Windows.Forms.NumericUpDown()
        Me.NumY1 = New System.Windows.Forms.NumericUpDown()
        Me.NumY2 = New System.Windows.Forms.NumericUpDown()
        Me.NumY3 = New System.Windows.Forms.NumericUpDown()
        Me.NumY4 = New System.Windows.Forms.NumericUpDown()
        Me.NumY5 = New System.Windows.Forms.NumericUpDown()
        Me.NumY6 = New System.Windows.Forms.NumericUpDown()
        Me.NumY7 = New System.Windows.Forms.NumericUpDown()
        Me.NumY8 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.NumX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumX8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "曲线"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "点"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label3.Location = New System.Drawing.Point(78, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "X"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label4.Location = New System.Drawing.Point(194, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 22)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Y"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP1
        '
        Me.LabelP1.AutoSize = False
        Me.LabelP1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP1.Location = New System.Drawing.Point(12, 66)
        Me.LabelP1.Name = "LabelP1"
        Me.LabelP1.Size = New System.Drawing.Size(60, 22)
        Me.LabelP1.TabIndex = 4
        Me.LabelP1.Text = "1"
        Me.LabelP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP2
        '
        Me.LabelP2.AutoSize = False
        Me.LabelP2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP2.Location = New System.Drawing.Point(12, 94)
        Me.LabelP2.Name = "LabelP2"
        Me.LabelP2.Size = New System.Drawing.Size(60, 22)
        Me.LabelP2.TabIndex = 5
        Me.LabelP2.Text = "2"
        Me.LabelP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP3
        '
        Me.LabelP3.AutoSize = False
        Me.LabelP3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP3.Location = New System.Drawing.Point(12, 122)
        Me.LabelP3.Name = "LabelP3"
        Me.LabelP3.Size = New System.Drawing.Size(60, 22)
        Me.LabelP3.TabIndex = 6
        Me.LabelP3.Text = "3"
        Me.LabelP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP4
        '
        Me.LabelP4.AutoSize = False
        Me.LabelP4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP4.Location = New System.Drawing.Point(12, 150)
        Me.LabelP4.Name = "LabelP4"
        Me.LabelP4.Size = New System.Drawing.Size(60, 22)
        Me.LabelP4.TabIndex = 7
        Me.LabelP4.Text = "4"
        Me.LabelP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP5
        '
        Me.LabelP5.AutoSize = False
        Me.LabelP5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP5.Location = New System.Drawing.Point(12, 178)
        Me.LabelP5.Name = "LabelP5"
        Me.LabelP5.Size = New System.Drawing.Size(60, 22)
        Me.LabelP5.TabIndex = 8
        Me.LabelP5.Text = "5"
        Me.LabelP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP6
        '
        Me.LabelP6.AutoSize = False
        Me.LabelP6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP6.Location = New System.Drawing.Point(12, 206)
        Me.LabelP6.Name = "LabelP6"
        Me.LabelP6.Size = New System.Drawing.Size(60, 22)
        Me.LabelP6.TabIndex = 9
        Me.LabelP6.Text = "6"
        Me.LabelP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP7
        '
        Me.LabelP7.AutoSize = False
        Me.LabelP7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP7.Location = New System.Drawing.Point(12, 234)
        Me.LabelP7.Name = "LabelP7"
        Me.LabelP7.Size = New System.Drawing.Size(60, 22)
        Me.LabelP7.TabIndex = 10
        Me.LabelP7.Text = "7"
        Me.LabelP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelP8
        '
        Me.LabelP8.AutoSize = False
        Me.LabelP8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LabelP8.Location = New System.Drawing.Point(12, 262)
        Me.LabelP8.Name = "LabelP8"
        Me.LabelP8.Size = New System.Drawing.Size(60, 22)
        Me.LabelP8.TabIndex = 11
        Me.LabelP8.Text = "8"
        Me.LabelP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumX1
        '
        Me.NumX1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX1.Location = New System.Drawing.Point(78, 66)
        Me.NumX1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX1.Name = "NumX1"
        Me.NumX1.Size = New System.Drawing.Size(110, 23)
        Me.NumX1.TabIndex = 12
        '
        'NumY1
        '
        Me.NumY1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY1.Location = New System.Drawing.Point(194, 66)
        Me.NumY1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY1.Name = "NumY1"
        Me.NumY1.Size = New System.Drawing.Size(110, 23)
        Me.NumY1.TabIndex = 13
        '
        'NumX2
        '
        Me.NumX2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX2.Location = New System.Drawing.Point(78, 94)
        Me.NumX2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX2.Name = "NumX2"
        Me.NumX2.Size = New System.Drawing.Size(110, 23)
        Me.NumX2.TabIndex = 14
        '
        'NumY2
        '
        Me.NumY2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY2.Location = New System.Drawing.Point(194, 94)
        Me.NumY2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY2.Name = "NumY2"
        Me.NumY2.Size = New System.Drawing.Size(110, 23)
        Me.NumY2.TabIndex = 15
        '
        'NumX3
        '
        Me.NumX3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX3.Location = New System.Drawing.Point(78, 122)
        Me.NumX3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX3.Name = "NumX3"
        Me.NumX3.Size = New System.Drawing.Size(110, 23)
        Me.NumX3.TabIndex = 16
        '
        'NumY3
        '
        Me.NumY3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY3.Location = New System.Drawing.Point(194, 122)
        Me.NumY3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY3.Name = "NumY3"
        Me.NumY3.Size = New System.Drawing.Size(110, 23)
        Me.NumY3.TabIndex = 17
        '
        'NumX4
        '
        Me.NumX4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX4.Location = New System.Drawing.Point(78, 150)
        Me.NumX4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX4.Name = "NumX4"
        Me.NumX4.Size = New System.Drawing.Size(110, 23)
        Me.NumX4.TabIndex = 18
        '
        'NumY4
        '
        Me.NumY4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY4.Location = New System.Drawing.Point(194, 150)
        Me.NumY4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY4.Name = "NumY4"
        Me.NumY4.Size = New System.Drawing.Size(110, 23)
        Me.NumY4.TabIndex = 19
        '
        'NumX5
        '
        Me.NumX5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX5.Location = New System.Drawing.Point(78, 178)
        Me.NumX5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX5.Name = "NumX5"
        Me.NumX5.Size = New System.Drawing.Size(110, 23)
        Me.NumX5.TabIndex = 20
        '
        'NumY5
        '
        Me.NumY5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY5.Location = New System.Drawing.Point(194, 178)
        Me.NumY5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY5.Name = "NumY5"
        Me.NumY5.Size = New System.Drawing.Size(110, 23)
        Me.NumY5.TabIndex = 21
        '
        'NumX6
        '
        Me.NumX6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX6.Location = New System.Drawing.Point(78, 206)
        Me.NumX6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX6.Name = "NumX6"
        Me.NumX6.Size = New System.Drawing.Size(110, 23)
        Me.NumX6.TabIndex = 22
        '
        'NumY6
        '
        Me.NumY6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY6.Location = New System.Drawing.Point(194, 206)
        Me.NumY6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY6.Name = "NumY6"
        Me.NumY6.Size = New System.Drawing.Size(110, 23)
        Me.NumY6.TabIndex = 23
        '
        'NumX7
        '
        Me.NumX7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX7.Location = New System.Drawing.Point(78, 234)
        Me.NumX7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX7.Name = "NumX7"
        Me.NumX7.Size = New System.Drawing.Size(110, 23)
        Me.NumX7.TabIndex = 24
        '
        'NumY7
        '
        Me.NumY7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY7.Location = New System.Drawing.Point(194, 234)
        Me.NumY7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY7.Name = "NumY7"
        Me.NumY7.Size = New System.Drawing.Size(110, 23)
        Me.NumY7.TabIndex = 25
        '
        'NumX8
        '
        Me.NumX8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumX8.Location = New System.Drawing.Point(78, 262)
        Me.NumX8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumX8.Name = "NumX8"
        Me.NumX8.Size = New System.Drawing.Size(110, 23)
        Me.NumX8.TabIndex = 26
        '
        'NumY8
        '
        Me.NumY8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.NumY8.Location = New System.Drawing.Point(194, 262)
        Me.NumY8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumY8.Name = "NumY8"
        Me.NumY8.Size = New System.Drawing.Size(110, 23)
        Me.NumY8.TabIndex = 27
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(320, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 250)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Button1.Location = New System.Drawing.Point(490, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Button2.Location = New System.Drawing.Point(590, 300)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "取消"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Frm_curve
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(694, 340)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.NumY8)
        Me.Controls.Add(Me.NumY7)
        Me.Controls.Add(Me.NumY6)
        Me.Controls.Add(Me.NumY5)
        Me.Controls.Add(Me.NumY4)
        Me.Controls.Add(Me.NumY3)
        Me.Controls.Add(Me.NumY2)
        Me.Controls.Add(Me.NumY1)
        Me.Controls.Add(Me.NumX8)
        Me.Controls.Add(Me.NumX7)
        Me.Controls.Add(Me.NumX6)
        Me.Controls.Add(Me.NumX5)
        Me.Controls.Add(Me.NumX4)
        Me.Controls.Add(Me.NumX3)
        Me.Controls.Add(Me.NumX2)
        Me.Controls.Add(Me.NumX1)
        Me.Controls.Add(Me.LabelP8)
        Me.Controls.Add(Me.LabelP7)
        Me.Controls.Add(Me.LabelP6)
        Me.Controls.Add(Me.LabelP5)
        Me.Controls.Add(Me.LabelP4)
        Me.Controls.Add(Me.LabelP3)
        Me.Controls.Add(Me.LabelP2)
        Me.Controls.Add(Me.LabelP1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_curve"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Frm_curve"
        CType(Me.NumX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumX8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumY8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelP1 As System.Windows.Forms.Label
    Friend WithEvents LabelP2 As System.Windows.Forms.Label
    Friend WithEvents LabelP3 As System.Windows.Forms.Label
    Friend WithEvents LabelP4 As System.Windows.Forms.Label
    Friend WithEvents LabelP5 As System.Windows.Forms.Label
    Friend WithEvents LabelP6 As System.Windows.Forms.Label
    Friend WithEvents LabelP7 As System.Windows.Forms.Label
    Friend WithEvents LabelP8 As System.Windows.Forms.Label
    Friend WithEvents NumX1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumX8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumY8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
