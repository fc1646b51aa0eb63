' Sets up and tears down a sensor calibration form. Load sets the ComCmd.ReadJZData flag, resets
' the shared sensor-name arrays, fills the deadline combo, zeroes the readings and disables the
' calibration buttons before Timer1 starts, then runs each sensor's initial-value routine. Closing
' clears the ComCmd read flags.
Imports System.Threading
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Color
Imports NorleNix.Common
Imports System.IO.File
Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region

    Private Sub Frm_Calibrate_VoltCurrent_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' These flags are cleared together so that no read requested by this form stays active
        ' after it closes.
        ComCmd.ReadJZData = False
        ComCmd.RMonitorConfig = False
        ComCmd.RTimeByteData = False


    End Sub

    Private Sub Frm_Calibrate_VoltCurrent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ComCmd.ReadJZData = True
        ComCmd.RMonitorConfig = False
        ReadModdataCount = -1 '读取前100主控数据

        ' ReDim without Preserve discards any earlier entries and leaves ten empty slots, indices
        ' 0 to 9.
        ReDim RSensorType.Sensor(0 To 9)    'HEM5560电阻量重命名
        ReDim RCurrentSensorType.Sensor(0 To 9)    'HEM5560电压电流量重命名

        AddComboItem(Cbo_31, DeadlineAction_C, DeadlineAction_TW, DeadlineAction_E)

        ' Selecting index 0 needs at least one item in the list, so AddComboItem must run first.
        Cbo_31.SelectedIndex = 0

        Linguister()
        InitValue()

        ' The timer starts only after InitValue, so it begins with zeroed labels and disabled
        ' buttons.
        Timer1.Enabled = True


        '传感器初始值
        变速箱油压SensorInitValue()
        柱塞泵压力SensorInitValue()
        可编程1SensorInitValue()
        可编程2SensorInitValue()
        变速箱温度SensorInitValue()
        柱塞泵温度SensorInitValue()
        可编程3SensorInitValue()
        柱塞泵出口压力SensorInitValue()
        可编程4SensorInitValue()
        可编程5SensorInitValue()


    End Sub

    Private Sub InitValue()
        Dim VLabel As Label
        ' Every control in Panel2 must be a Label, because any other control type fails the cast
        ' in this loop. The integer 0 is converted to the text "0".
        For Each VLabel In Panel2.Controls
            VLabel.Text = 0
        Next
        LblV_21.Text = 0
        LblV_22.Text = 0
        LblV_23.Text = 0

        Btn_11.Enabled = False
        Btn_12.Enabled = False
        Btn_13.Enabled = False
        Btn_14.Enabled = False
        Btn_15.Enabled = False
        Btn_16.Enabled = False
        Btn_17.Enabled = False
        Btn_18.Enabled = False
        Btn_19.Enabled = False
        Btn_20.Enabled = False
        Btn_Init_1.Enabled = False
        Btn_All_1.Enabled = False

        Btn_21.Enabled = False
        Btn_23.Enabled = False
        Btn_Init_2.Enabled = False
        Btn_All_2.Enabled = False

        Btn_31.Enabled = False
        Btn_32.Enabled = False

        Button_sryw.Enabled = False
        Button_spqyl.Enabled = False
        Button_s3.Enabled = False
        Button_s4.Enabled = False

        HF1.Enabled = False
        HF2.Enabled = False
        HF3.Enabled = False
        HF4.Enabled = False
        HF5.Enabled = False
        HF6.Enabled = False
        HF7.Enabled = False
        HF8.Enabled = False

    End Sub

End Class
