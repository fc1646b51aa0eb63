' Holds the state for a monitoring form: five live alarm string lists, each paired with a Temp
' list, and three index-aligned label tables in simplified Chinese, traditional Chinese and
' English. The constructor builds the designer controls first. Dispose releases the components
' container before the base form is torn down.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWatch1
    Inherits System.Windows.Forms.Form

    Dim tmpValue As UInt16

    Public Alarm1List As New List(Of String)         '告警实时报警列表
    Public Alarm2List As New List(Of String)         '告警实时报警列表
    Public Alarm3List As New List(Of String)         '告警实时报警列表
    Public Alarm4List As New List(Of String)         '告警实时报警列表
    Public Alarm5List As New List(Of String)         '告警实时报警列表

    ''' <summary>
    ''' Each Temp list is a separate List instance from its counterpart, so adding to or clearing
    ''' one never changes the other.
    ''' </summary>
    Public Alarm1ListTemp As New List(Of String)         '告警实时报警列表
    Public Alarm2ListTemp As New List(Of String)         '告警实时报警列表
    Public Alarm3ListTemp As New List(Of String)         '告警实时报警列表
    Public Alarm4ListTemp As New List(Of String)         '告警实时报警列表
    Public Alarm5ListTemp As New List(Of String)         '告警实时报警列表

    ''' <summary>
    ''' All three tables hold 33 entries in the same order: index 0 warning alarm, 1-9 inputs, 10
    ''' fault alarm, 11-20 outputs, 21-25 sensors, 26-30 maintenance timers, 31 fuel relay, 32 crank
    ''' relay. Any edit must keep them aligned.
    ''' </summary>
    Dim UseStr_C() As String = {"警告报警", "可编程输入口1", "可编程输入口2", "可编程输入口3", "可编程输入口4", _
    "可编程输入口5", "可编程输入口6", "可编程输入口7", "可编程输入口8", "可编程输入口9", _
    "故障报警", "可编程输出口1", "可编程输出口2", "可编程输出口3", "可编程输出口4", _
    "可编程输出口5", "可编程输出口6", "可编程输出口7", "可编程输出口8", "可编程输出口9", _
    "可编程输出口10", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", _
    "可编程传感器5", "维护计时1", "维护计时2", "维护计时3", "维护计时4", _
    "维护计时5", "燃油继电器输出", _
     "起动继电器输出"}
    Dim UseStr_TW() As String = {"警告報警", "可編程輸入口1", "可編程輸入口2", "可編程輸入口3", "可編程輸入口4", _
    "可編程輸入口5", "可編程輸入口6", "可編程輸入口7", "可編程輸入口8", "可編程輸入口9", _
    "故障報警", "可編程輸出口1", "可編程輸出口2", "可編程輸出口3", "可編程輸出口4", _
    "可編程輸出口5", "可編程輸出口6", "可編程輸出口7", "可編程輸出口8", "可編程輸出口9", _
    "可編程輸出口10", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", _
    "可編程傳感器5", "維護計時1", "維護計時2", "維護計時3", "維護計時4", _
    "維護計時5", "燃油繼電器輸出", _
     "起動繼電器輸出"}
    Dim UseStr_E() As String = {"Warn Alarm", "Digital Input 1", "Digital Input 2", "Digital Input 3", "Digital Input 4", _
    "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8", "Digital Input 9", _
    "Fault Alarm", "Relay Output 1", "Relay Output 2", "Relay Output 3", "Relay Output 4", _
    "Relay Output 5", "Relay Output 6", "Relay Output 7", "Relay Output 8", "Relay Output 9", _
    "Relay Output 10", "Aux Sensor 1", "Aux Sensor 2", "Aux Sensor 3", "Aux Sensor 4", _
    "Aux Sensor 5", "MaintenanceTime 1", "MaintenanceTime 2", "MaintenanceTime 3", "MaintenanceTime 4", _
    "MaintenanceTime 5", "Fuel Relay", _
     "Crank Relay"}

    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Components are released only on explicit disposal, and the check skips the call when
            ' components was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
