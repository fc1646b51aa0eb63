' Holds the program's shared global state: a read buffer, polling flags, configuration structures
' for several register blocks, fixed-size real-time and calibration buffers, curve settings, unit
' selections, and event and display-text records, along with the enums and structures they use.
' Every member is Public inside a Module, so any code in the project can read or change it without
' qualifying the name. Nothing here enforces an initialisation order or guards concurrent access.
Imports NorleNix
Imports System


Module Define_750
    '设置全局变量
    Public InData() As UInt16                                       '全局读取数组
    Public Tmr_Rxd_Flag As Boolean                                  '定时为 10秒调用1次
    Public ReadModdataCount As Integer
    '定义配置变量
    Public BigConfig_2000 As BigConfig                      '设置结构体
    Public BigConfig_2100 As BigConfig                      '设置结构体
    Public BigConfig_2300 As BigConfig                      '设置结构体
    Public BigConfig_2500 As BigConfig                      '设置结构体
    Public BigConfig_3500 As BigConfig                      '设置结构体
    Public BigConfig_3800 As BigConfig                      '设置结构体
    Public BigConfig_4000 As BigConfig                      '设置结构体
    Public BigConfig_4100 As BigConfig                      '设置结构体
    Public BigConfig_4300 As BigConfig                      '设置结构体
    Public BigConfig_4500 As BigConfig                      '设置结构体
    Public BigConfig_Communication_2304 As BigConfig        '设置结构体
    Public SoftPassword As UInt16 = 0                                         '软件密码
    '实时曲线
    Public RealTimeByteData(79) As UInt16                                    ' 实时数据定长80采集
    Public RealTimeData(229) As UInt16                                     '定长230
    '校准专用
    Public JZDataBuf(54) As Long                                    '长度55
    Public JZCSData(54) As UInt16                                   '长度55
    Public JZFFFFEnable As Boolean = False
    '模拟量曲线
    Public DisCurve As Curve                                        ' 模拟量曲线
    Public Curve_Type As Byte                                       '水温02  油压01       液位03
    Public Curve_Caption As String                                  ' 标题
    Public Curve_CommBox As ComboBox                                'comboBox
    '设置压力单位
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa '0-3  默认为Kpa
    Public ReadGOVModconfig As Boolean = False
    '设置流量单位
    Public FlowUnit As Integer
    Public ConfigFlowUnit As Integer
    Public IFWriteContrPassword As Boolean
    Public ContrPassword As UInt16
    '控制器事件
    Public Const EventAddr As UInt32 = 10000
    Public Const EventCount As UInt16 = 398
    '负责记录不同模块的记录
    Public EventRecord() As _EventRecord
    '用于记录文本显示
    Public Config_string As _Config_string
#Region "定义 "
    ''' <summary>
    ''' The values are not contiguous: 3, 5 and 6 have no name, so casting those integers gives an
    ''' unnamed value rather than an error.
    ''' </summary>
    Public Enum CurveType As Integer                                   ' 2.1曲线中工程量定义
        温度曲线 = 0                                       '温度曲线0 油压曲线1  液位曲线2
        油压曲线 = 1                                         'MPa4 bar7 psi8
        液位曲线 = 2
        MPa曲线 = 4
        bar曲线 = 7
        psi曲线 = 8
    End Enum
    Public Enum Pressure_Unit As Byte       '压力单位
        kPa = 0
        bar = 1
        psi = 2
        MPa = 3
    End Enum
    ''' <summary>
    ''' A new Curve has Points as Nothing until an array is assigned.
    ''' </summary>
    Public Structure Curve                                     ' CURVE曲线参数设置
        Dim Points() As Point '描点数组                    ' (时间为X, 水温0压1液位2为Y)
    End Structure
    '操作记录
    Public Structure _EventRecord
        Dim EventType As String
        Dim EventItem As String
        Dim EventDate As String
        Dim EventTime As String
        Dim 市电UAB As String
        Dim 市电UBC As String
        Dim 市电UCA As String
        Dim 市电频率 As String
        Dim 发电UAB As String
        Dim 发电UBC As String
        Dim 发电UCA As String
        Dim 发电频率 As String
        Dim A相电流 As String
        Dim B相电流 As String
        Dim C相电流 As String
        Dim 水温温度值 As String
        Dim 油压值 As String
        Dim 液位值 As String
        Dim 转速 As String
        Dim 电池电压 As String
        Dim 有功功率 As String
    End Structure

#End Region
    ''' <summary>
    ''' In a new instance, every String field starts as Nothing rather than an empty string.
    ''' </summary>
    Public Structure _Config_string
        Dim 控制器描述1 As String
        Dim 控制器描述2 As String
        Dim 输入口1自定义名称 As String
        Dim 输入口2自定义名称 As String
        Dim 输入口3自定义名称 As String
        Dim 输入口4自定义名称 As String
        Dim 输入口5自定义名称 As String
        Dim 输入口6自定义名称 As String
        Dim 输入口7自定义名称 As String
        Dim 输入口8自定义名称 As String
        Dim 输入口9自定义名称 As String
        Dim 维护设置1自定义名称 As String
        Dim 维护设置2自定义名称 As String
        Dim 维护设置3自定义名称 As String
        Dim 维护设置4自定义名称 As String
        Dim 维护设置5自定义名称 As String
        Dim 可编程传感器1自定义名称 As String
        Dim 可编程传感器2自定义名称 As String
        Dim 可编程传感器3自定义名称 As String
        Dim 可编程传感器4自定义名称 As String
        Dim 可编程传感器5自定义名称 As String
    End Structure
End Module
