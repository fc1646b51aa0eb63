' Declares one part of a designer-generated Windows Forms class: a constructor that builds the
' controls through InitializeComponent, a Dispose override that releases the components container,
' and the Friend control fields the form holds. The WithEvents keyword on each control lets
' methods of this class handle that control's events with Handles clauses. Four Private fields
' hold further state for the class.
Imports System.Runtime.InteropServices.Marshal
Imports NorleNix.Edrive.Modbus
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor, and InitializeComponent
    ''' must run before any control field is used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure base Form disposal still runs if disposing the container
        ' throws.
        Try
            ' Only an explicit Dispose call (disposing True) releases the container, and the
            ' Nothing check covers a form that never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents Button_spqyl As System.Windows.Forms.Button
    Friend WithEvents RadioButton01 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton03 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton02 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_sryw As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_s3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_20 As System.Windows.Forms.Label
    Friend WithEvents LblC_19 As System.Windows.Forms.Label
    Friend WithEvents LblV_20 As System.Windows.Forms.Label
    Friend WithEvents LblV_19 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_19 As System.Windows.Forms.Button
    Friend WithEvents Btn_20 As System.Windows.Forms.Button
    Friend WithEvents HF1 As System.Windows.Forms.Button
    Friend WithEvents HF4 As System.Windows.Forms.Button
    Friend WithEvents HF3 As System.Windows.Forms.Button
    Friend WithEvents HF2 As System.Windows.Forms.Button
    Friend WithEvents HF8 As System.Windows.Forms.Button
    Friend WithEvents HF7 As System.Windows.Forms.Button
    Friend WithEvents HF6 As System.Windows.Forms.Button
    Friend WithEvents HF5 As System.Windows.Forms.Button

    ''' <summary>
    ''' These Private fields are visible only inside this class.
    ''' </summary>
    Private RValue As ReadValue
    Private RXishu As ReadXishu
    Private RSensorType As ReadSensorType
    Private RCurrentSensorType As ReadCurrentSensorType
End Class
