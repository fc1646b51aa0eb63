' Declares the controls of a Windows Forms window (a timer, a panel, a tooltip, a checkbox, group
' boxes, labels and picture boxes), plus three parallel tables of item names in simplified
' Chinese, traditional Chinese and English. The constructor runs InitializeComponent so that the
' control fields are filled in before any other code uses them. Dispose releases the component
' container before handing off to the base form. The class is partial, so its other declarations
' merge with these into one form type.
Imports NorleNix.Commonlib
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWatch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so a method in the class can attach to Tick with a Handles clause;
    ''' assigning a new timer to the field detaches those handlers from the old one and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_53 As System.Windows.Forms.Label
    Friend WithEvents LblC_53 As System.Windows.Forms.Label
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents Label_130 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label

    ''' <summary>
    ''' Scratch fields of three widths: unsigned 16-bit, unsigned 32-bit and signed 32-bit. As class
    ''' fields they keep their values between calls, so a value left here is still present the next
    ''' time it is read.
    ''' </summary>
    Private tmpValue As UInt16
    Private tmpU32 As UInt32
    Private tmp32 As Int32
    ''' <summary>
    ''' Thirty-one names in a fixed order: index 0 is the warning alarm, 1 to 9 are the inputs, 10
    ''' is the fault alarm, 11 to 20 are the outputs, 21 to 25 are the sensors and 26 to 30 are the
    ''' maintenance times. For example, index 11 gives output 1 and index 26 gives maintenance time
    ''' 1.
    ''' </summary>
    Private UseStr_C() As String = New String() {"警告报警", "可编程输入口1", "可编程输入口2", "可编程输入口3", "可编程输入口4", "可编程输入口5", _
                                                 "可编程输入口6", "可编程输入口7", "可编程输入口8", "可编程输入口9", "故障报警", _
                                                 "可编程输出口1", "可编程输出口2", "可编程输出口3", "可编程输出口4", "可编程输出口5", _
                                                 "可编程输出口6", "可编程输出口7", "可编程输出口8", "可编程输出口9", "可编程输出口10", _
                                                 "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", _
                                                 "维护1剩余时间", "维护2剩余时间", "维护3剩余时间", "维护4剩余时间", "维护5剩余时间"}
    ''' <summary>
    ''' Has the same order and length as the simplified table, so one index picks the same item in
    ''' either script; adding an entry to one table but not the others breaks that alignment.
    ''' </summary>
    Private UseStr_TW() As String = New String() {"警告報警", "可編程輸入口1", "可編程輸入口2", "可編程輸入口3", "可編程輸入口4", "可編程輸入口5", _
                                                 "可編程輸入口6", "可編程輸入口7", "可編程輸入口8", "可編程輸入口9", "故障報警", _
                                                 "可編程輸出口1", "可編程輸出口2", "可編程輸出口3", "可編程輸出口4", "可編程輸出口5", _
                                                 "可編程輸出口6", "可編程輸出口7", "可編程輸出口8", "可編程輸出口9", "可編程輸出口10", _
                                                 "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", _
                                                 "維護1剩餘時間", "維護2剩餘時間", "維護3剩餘時間", "維護4剩餘時間", "維護5剩餘時間"}
    ''' <summary>
    ''' English counterpart with identical indexing; index 10 is Fault Alarm here, just as it is the
    ''' fault alarm in both Chinese tables.
    ''' </summary>
    Private UseStr_E() As String = New String() {"Warn Alarm", "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4", "Digital Input 5", _
                                                "Digital Input 6", "Digital Input 7", "Digital Input 8", "Digital Input 9", "Fault Alarm", _
                                                "Relay Output 1", "Relay Output 2", "Relay Output 3", "Relay Output 4", "Relay Output 5", _
                                                "Relay Output 6", "Relay Output 7", "Relay Output 8", "Relay Output 9", "Relay Output 10", _
                                                "Aux Sensor 1", "Aux Sensor 2", "Aux Sensor 3", "Aux Sensor 4", "Aux Sensor 5", _
                                                "Maintenance Time 1", "Maintenance Time 2", "Maintenance Time 3", "Maintenance Time 4", "Maintenance Time 5"}

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every control field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' The components are released only on an explicit Dispose call. When disposing is
            ' False, the call comes from finalization, where other managed objects must not be
            ' touched. The container is also Nothing if it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
