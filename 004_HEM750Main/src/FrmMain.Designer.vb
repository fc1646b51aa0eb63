<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLangC = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLangTW = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLangE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPort = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TopLable = New System.Windows.Forms.Label()
        Me.LableModeName = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRead, Me.MenuWrite, Me.MenuOpen, Me.MenuSave, Me.MenuLanguage, Me.MenuPort, Me.MenuExit})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'MenuRead
        '
        Me.MenuRead.Name = "MenuRead"
        resources.ApplyResources(Me.MenuRead, "MenuRead")
        '
        'MenuWrite
        '
        Me.MenuWrite.Name = "MenuWrite"
        resources.ApplyResources(Me.MenuWrite, "MenuWrite")
        '
        'MenuOpen
        '
        Me.MenuOpen.Name = "MenuOpen"
        resources.ApplyResources(Me.MenuOpen, "MenuOpen")
        '
        'MenuSave
        '
        Me.MenuSave.Name = "MenuSave"
        resources.ApplyResources(Me.MenuSave, "MenuSave")
        '
        'MenuLanguage
        '
        Me.MenuLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuLangC, Me.MenuLangTW, Me.MenuLangE})
        Me.MenuLanguage.Name = "MenuLanguage"
        resources.ApplyResources(Me.MenuLanguage, "MenuLanguage")
        '
        'MenuLangC
        '
        Me.MenuLangC.Name = "MenuLangC"
        Me.MenuLangC.Tag = 0
        Me.MenuLangC.Text = "简体中文"
        '
        'MenuLangTW
        '
        Me.MenuLangTW.Name = "MenuLangTW"
        Me.MenuLangTW.Tag = 1
        Me.MenuLangTW.Text = "繁體中文"
        '
        'MenuLangE
        '
        Me.MenuLangE.Name = "MenuLangE"
        Me.MenuLangE.Tag = 2
        Me.MenuLangE.Text = "English"
        '
        'MenuPort
        '
        Me.MenuPort.Name = "MenuPort"
        resources.ApplyResources(Me.MenuPort, "MenuPort")
        '
        'MenuExit
        '
        Me.MenuExit.Name = "MenuExit"
        resources.ApplyResources(Me.MenuExit, "MenuExit")
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Width = 220
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TopLable)
        Me.Panel1.Controls.Add(Me.LableModeName)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Height = 26
        Me.Panel1.Name = "Panel1"
        '
        'TopLable
        '
        Me.TopLable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TopLable.Name = "TopLable"
        Me.TopLable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LableModeName
        '
        Me.LableModeName.Dock = System.Windows.Forms.DockStyle.Right
        Me.LableModeName.Name = "LableModeName"
        Me.LableModeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LableModeName.Width = 160
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Width = 200
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "*.hgm|*.hgm"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "*.hgm|*.hgm"
        '
        'FrmMain
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        resources.ApplyResources(Me, "$this")
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuRead As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLangC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLangTW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLangE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TopLable As System.Windows.Forms.Label
    Friend WithEvents LableModeName As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
