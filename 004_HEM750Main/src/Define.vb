''' <summary>
''' Holds program-wide shared state: passwords, initialization keys and values, the controller
''' objects, the serial port, data buffers, and offsets into a configuration block.
''' </summary>
Module Define
    Public IFWriteContrPassword As Boolean

    Public SoftPassword As UInt16 = 318                       ' 软件密码
    Public ContrPassword As UInt16                            ' 开关机密码

    Public InitStr() As String = {"模块", "语言", "端口", "技术员1", "技术员2", "工程师", "Update"}
    ''' <summary>
    ''' Upper bound 6 gives seven slots, one per InitStr key in the same order.
    ''' </summary>
    Public InitValue(6) As String '初始化变量

    Public WithEvents CurrentContr As NorleNix.Common
    Public WithEvents CurrentMonitorContr As New NorleNix.Common
    Public RunTimeH, RunTimeM As UInt16
    Public ComTimerLastTime As DateTime
    Public InitConfig(), IndataConfig(), ModConfig() As UInt16
    ''' <summary>
    ''' Bounds are upper indices, so these hold 231 and 80 values.
    ''' </summary>
    Public RealTimeData(230), BitData(79) As UInt16
    Public GetName() As String

    Public COM As New IO.Ports.SerialPort
    Public InData() As UInt16
    Public CancelFlag As Byte = 1 '1表示可以读取，0表示正在写
    Public JZCSData() As UInt16  '定值参数
    Public JZSJData() As UInt16  '原数据
    Public JZDataBuf() As UInt16 '数据缓存
    Public ModuleData(18) As UInt16
    Public WriteModaddr As Byte = 0   '0表示不读模块

    Structure _Config_string '配置信息
        Public 控制器描述1 As String
        Public 控制器描述2 As String
    End Structure
    Public Config_string As _Config_string

    Public Const PY_ACVolt As Int32 = 0
    ''' <summary>
    ''' Each offset is the previous one plus that section's length, so PY_ATS starts after 35 AC
    ''' voltage entries; resizing a section shifts every later offset.
    ''' </summary>
    Public Const PY_ATS As Int32 = PY_ACVolt + 35 '35
    Public Const PY_Gens As Int32 = PY_ATS + 31 '31 66
    Public Const PY_Timer As Int32 = PY_Gens + 21 '87
    Public Const PY_Sensor As Int32 = PY_Timer + 23 '110
    Public Const PY_Input As Int32 = PY_Sensor + 41 '151
    Public Const PY_Output As Int32 = PY_Input + 165 '316
    Public Const PY_Module As Int32 = PY_Output + 24 '340
    Public Const PY_Net As Int32 = PY_Module + 35 '375
    ''' <summary>
    ''' PY_Total, 441, is the end of the Net section and so the full block length.
    ''' </summary>
    Public Const PY_Total As Int32 = PY_Net + 66 '441
End Module
