' Implements the HEM750 controller page on top of Common. The constructor sets the shared
' configuration and monitor names and prepares the alarm, indicator and I/O members. LoadTree
' fills a TreeView with a localized menu, and TreeViewEvents turns the selected node into one
' maximized MDI child form, which it assigns to fr. SaveFile and LoadFile move the ten BigConfig
' blocks to and from an indented XML file: each item's IndataValue is written as a numbered
' element and read back by position. Both file methods hide and re-show fr around their work, so
' fr must already hold a form when either is called.
Imports NorleNix

Public Class HEM750
    Inherits Common

    ''' <summary>
    ''' _Name always becomes the shared monitor name. It becomes the shared configuration file name
    ''' only when ifSetContrName is True (the default), so a caller passing False keeps whatever
    ''' configuration name Common already holds.
    ''' </summary>
    Public Sub New(ByVal _Name As String, Optional ByVal ifSetContrName As Boolean = True)
        If ifSetContrName = True Then
            Common.ContrConfigName = _Name  '控制器手动设置参数的配置文件名
        End If
        Common.ContrMonitorName = _Name

        ' Initial values are applied before every other step in the constructor; keep any new
        ' setup after this call so it starts from the values it sets.
        Initvalue_750.SetInitvalue()

        '曲线采样
        Call Initial_CurvePoint()

        Call GetMod_string()

        ' The monitor copies of the alarm strings and indicators for the C, TW and E groups are
        ' taken only after the setup calls above, so moving these lines earlier would capture the
        ' values from before that setup.
        AlarmStrMonitor_C = AlarmStr_C.Clone
        AlarmStrMonitor_TW = AlarmStr_TW.Clone
        AlarmStrMonitor_E = AlarmStr_E.Clone
        IndicateMonitor_C = Indicate_C.Clone
        IndicateMonitor_TW = Indicate_TW.Clone
        IndicateMonitor_E = Indicate_E.Clone

        ' Each Input_ and Output_ member of the C, TW and E groups is set to its NoSync
        ' counterpart; these six assignments come last and do not depend on each other.
        Input_C = Input_NoSync_C
        Input_TW = Input_NoSync_TW
        Input_E = Input_NoSync_E
        Output_C = Output_NoSync_C
        Output_TW = Output_NoSync_TW
        Output_E = Output_NoSync_E
    End Sub

    ''' <summary>
    ''' Rebuilds the menu tree from empty on every call. Each node is added with a key (first
    ''' argument) and display text (second). The keys are the same Chinese strings in all three
    ''' language branches and only the text changes, so TreeViewEvents, which switches on
    ''' e.Node.Name, works whatever Language is. Children are reached by looking parents up by key,
    ''' so a key must be added before any Nodes(key) lookup on it.
    ''' </summary>
    Public Overrides Sub LoadTree(ByRef TV As TreeView)
        TV.Nodes.Clear()
        ' CHINESE and TAIWANESE get simplified and traditional text; any other Language value
        ' falls into the English branch.
        Select Case Language
            Case _Language.CHINESE
                TV.Nodes.Add("模块配置", "主控模块")
                With TV.Nodes("模块配置").Nodes
                    .Add("模块设置", "模块设置")
                    .Add("Timer", "定时器设置")
                    .Add("Engine", "发动机设置")
                    ' The inner With looks the Engine node up by key right after the outer
                    ' collection adds it; the sensor, gearbox and maintenance groups follow the
                    ' same pattern.
                    With TV.Nodes("模块配置").Nodes("Engine").Nodes
                        .Add("EngineOptions", "发动机选项")
                        .Add("EngineBatteryVoltage", "发动机电池1")
                        .Add("EngineBatteryVoltage1", "发动机电池2")
                        .Add("EngineRevolvingSpeed", "发动机转速")
                    End With

                    .Add("传感器设置", "模拟传感器设置")
                    With TV.Nodes("模块配置").Nodes("传感器设置").Nodes
                        .Add("发动机温度", "发动机温度")
                        .Add("发动机油压", "发动机油压")
                        .Add("变速箱油温", "变速箱油温")
                        .Add("变速箱油压", "变速箱油压")
                        .Add("柱塞泵油温", "柱塞泵油温")
                        .Add("柱塞泵油压", "柱塞泵油压")
                        .Add("柱塞泵出口压力", "出口压力")
                        .Add("可编程传感器1", "可编程传感器1")
                        .Add("可编程传感器2", "可编程传感器2")
                        .Add("可编程传感器3", "可编程传感器3")
                        .Add("可编程传感器4", "可编程传感器4")
                        .Add("可编程传感器5", "可编程传感器5")
                    End With

                    .Add("变速箱设置", "变速箱设置")
                    With TV.Nodes("模块配置").Nodes("变速箱设置").Nodes
                        .Add("变速箱设置1", "变速箱选项")
                        .Add("变速箱设置3", "变速箱转速")
                        .Add("变速箱设置4", "挡位保护1")
                        .Add("变速箱设置5", "挡位保护2")
                        ' The gearbox keys are listed out of numeric order, with 变速箱设置2 shown
                        ' last. TreeViewEvents maps each key, not its position, to a form, so
                        ' reordering these lines only changes the display order.
                        .Add("变速箱设置2", "挡位控制输出")
                    End With


                    .Add("柱塞泵设置", "柱塞泵设置")
                    .Add("燃油泵", "燃油泵")
                    .Add("输入口", "开关量输入口设置")
                    .Add("输出口", "开关量输出口设置")
                    .Add("调速设置", "调速设置")
                    .Add("维护设置", "维护设置")
                    With TV.Nodes("模块配置").Nodes("维护设置").Nodes
                        .Add("维护设置1", "维护设置1")
                        .Add("维护设置2", "维护设置2")
                        .Add("维护设置3", "维护设置3")
                        .Add("维护设置4", "维护设置4")
                        .Add("维护设置5", "维护设置5")
                    End With
                End With

                ' The output-port children are added after the outer With has closed, by looking
                ' the 输出口 node up again; it must already exist from the .Add above.
                With TV.Nodes("模块配置").Nodes("输出口").Nodes
                    .Add("输出口设置", "输出口设置")
                    .Add("自定义时间段输出1", "自定义时间段输出1")
                    .Add("自定义时间段输出2", "自定义时间段输出2")
                    .Add("自定义时间段输出3", "自定义时间段输出3")
                    .Add("自定义时间段输出4", "自定义时间段输出4")
                    .Add("自定义时间段输出5", "自定义时间段输出5")
                    .Add("自定义时间段输出6", "自定义时间段输出6")

                    .Add("自定义组合输出1-2", "自定义组合输出1-2")
                    .Add("自定义组合输出3-4", "自定义组合输出3-4")
                    .Add("自定义组合输出5-6", "自定义组合输出5-6")
                End With

                ' The tree ends up with three roots: configuration, monitoring and calibration,
                ' holding four and two children for the last two.
                TV.Nodes.Add("模块监控", "模块监控")
                With TV.Nodes("模块监控").Nodes
                    .Add("实时监控", "实时监控")
                    .Add("详细信息", "详细信息")
                    .Add("报警", "报警")
                    .Add("历史记录", "历史记录")
                End With

                TV.Nodes.Add("模块校准", "模块校准")
                With TV.Nodes("模块校准").Nodes
                    .Add("日期/时间及累计数据", "日期/时间及累计数据")
                    .Add("数据校准", "数据校准")
                End With

            Case _Language.TAIWANESE
                TV.Nodes.Add("模块配置", "主控模块")
                With TV.Nodes("模块配置").Nodes
                    .Add("模块设置", "模塊設置")
                    .Add("Timer", "定時器設置")
                    .Add("Engine", "發動機設置")
                    With TV.Nodes("模块配置").Nodes("Engine").Nodes
                        .Add("EngineOptions", "發動機選項")
                        .Add("EngineBatteryVoltage", "發動機電池1")
                        .Add("EngineBatteryVoltage1", "發動機電池2")
                        .Add("EngineRevolvingSpeed", "發動機轉速")
                    End With

                    .Add("传感器设置", "模擬感測器設置")
                    With TV.Nodes("模块配置").Nodes("传感器设置").Nodes
                        .Add("发动机温度", "發動機溫度")
                        .Add("发动机油压", "發動機油壓")
                        .Add("变速箱油温", "變速箱油溫")
                        .Add("变速箱油压", "變速箱油壓")
                        .Add("柱塞泵油温", "柱塞泵油溫")
                        .Add("柱塞泵油压", "柱塞泵油壓")
                        .Add("柱塞泵出口压力", "出口壓力")
                        .Add("可编程传感器1", "可編程傳感器1")
                        .Add("可编程传感器2", "可編程傳感器2")
                        .Add("可编程传感器3", "可編程傳感器3")
                        .Add("可编程传感器4", "可編程傳感器4")
                        .Add("可编程传感器5", "可編程傳感器5")
                    End With

                    .Add("变速箱设置", "變速箱設置")
                    With TV.Nodes("模块配置").Nodes("变速箱设置").Nodes
                        .Add("变速箱设置1", "變速箱選項")
                        .Add("变速箱设置3", "變速箱轉速")
                        .Add("变速箱设置4", "擋位保護1")
                        .Add("变速箱设置5", "擋位保護2")
                        .Add("变速箱设置2", "擋位控制輸出")
                    End With


                    .Add("柱塞泵设置", "柱塞泵設置")
                    .Add("燃油泵", "燃油泵")
                    .Add("输入口", "開關量輸入口設置")
                    .Add("输出口", "開關量輸出口設置")
                    .Add("调速设置", "調速設置")
                    .Add("维护设置", "維護設置")
                    With TV.Nodes("模块配置").Nodes("维护设置").Nodes
                        .Add("维护设置1", "維護設置1")
                        .Add("维护设置2", "維護設置2")
                        .Add("维护设置3", "維護設置3")
                        .Add("维护设置4", "維護設置4")
                        .Add("维护设置5", "維護設置5")
                    End With
                End With

                With TV.Nodes("模块配置").Nodes("输出口").Nodes
                    .Add("输出口设置", "輸出口設置")
                    .Add("自定义时间段输出1", "自定義時間段輸出1")
                    .Add("自定义时间段输出2", "自定義時間段輸出2")
                    .Add("自定义时间段输出3", "自定義時間段輸出3")
                    .Add("自定义时间段输出4", "自定義時間段輸出4")
                    .Add("自定义时间段输出5", "自定義時間段輸出5")
                    .Add("自定义时间段输出6", "自定義時間段輸出6")

                    .Add("自定义组合输出1-2", "自定義組合輸出1-2")
                    .Add("自定义组合输出3-4", "自定義組合輸出3-4")
                    .Add("自定义组合输出5-6", "自定義組合輸出5-6")
                End With


                TV.Nodes.Add("模块监控", "模塊監控")
                With TV.Nodes("模块监控").Nodes
                    .Add("实时监控", "實時監控")
                    .Add("详细信息", "詳細信息")
                    .Add("报警", "報警")
                    .Add("历史记录", "歷史記錄")
                End With

                TV.Nodes.Add("模块校准", "模塊校準")
                With TV.Nodes("模块校准").Nodes
                    .Add("日期/时间及累计数据", "日期/時間及累計數據")
                    .Add("数据校准", "數據校準")
                End With
            Case Else
                TV.Nodes.Add("模块配置", "Module Set")
                With TV.Nodes("模块配置").Nodes
                    .Add("模块设置", "Module Set")
                    .Add("Timer", "Timer Set")
                    .Add("Engine", "Engine Set")
                    With TV.Nodes("模块配置").Nodes("Engine").Nodes
                        ' Only the English branch adds a Timer child under Engine. Its key matches
                        ' the top-level Timer entry, so selecting it opens the same Frm_Delay
                        ' form.
                        .Add("Timer", "Timer Options")
                        .Add("EngineOptions", "Engine Options")
                        .Add("EngineBatteryVoltage", "Battery Voltage 1")
                        .Add("EngineBatteryVoltage1", "Battery Voltage 2")
                        .Add("EngineRevolvingSpeed", "Speed Setting")
                    End With

                    .Add("传感器设置", "Sensor Set")
                    With TV.Nodes("模块配置").Nodes("传感器设置").Nodes
                        .Add("发动机温度", "Engine Temp")
                        .Add("发动机油压", "Engine Press")
                        .Add("变速箱油温", "GearBox Temp")
                        .Add("变速箱油压", "GearBox Press ")
                        .Add("柱塞泵油温", "PlungerPump Temp")
                        .Add("柱塞泵油压", "PlungerPump Press")
                        .Add("柱塞泵出口压力", "Outlet Press")
                        .Add("可编程传感器1", "Aux Sensor 1")
                        .Add("可编程传感器2", "Aux Sensor 2")
                        .Add("可编程传感器3", "Aux Sensor 3")
                        .Add("可编程传感器4", "Aux Sensor 4")
                        .Add("可编程传感器5", "Aux Sensor 5")
                    End With

                    .Add("变速箱设置", "GearBox Set")
                    With TV.Nodes("模块配置").Nodes("变速箱设置").Nodes
                        .Add("变速箱设置1", "Gearbox Option")
                        .Add("变速箱设置3", "Gearbox Speed")
                        .Add("变速箱设置4", "Gear Protect 1")
                        .Add("变速箱设置5", "Gear Protect 2")
                        .Add("变速箱设置2", "Gear Control  Output")
                    End With

                    .Add("柱塞泵设置", "Pump Set")
                    .Add("燃油泵", "Fuel Pump")
                    .Add("输入口", "Digital Inputs Set")
                    .Add("输出口", "Relay Outputs Set")
                    .Add("调速设置", "Adjust Speed Set")
                    .Add("维护设置", "Maintenance Set ")
                    With TV.Nodes("模块配置").Nodes("维护设置").Nodes
                        .Add("维护设置1", "Maintenance 1")
                        .Add("维护设置2", "Maintenance 2")
                        .Add("维护设置3", "Maintenance 3")
                        .Add("维护设置4", "Maintenance 4")
                        .Add("维护设置5", "Maintenance 5")
                    End With
                End With

                With TV.Nodes("模块配置").Nodes("输出口").Nodes
                    .Add("输出口设置", "Relay Outputs")
                    .Add("自定义时间段输出1", "User Defined Period 1")
                    .Add("自定义时间段输出2", "User Defined Period 2")
                    .Add("自定义时间段输出3", "User Defined Period 3")
                    .Add("自定义时间段输出4", "User Defined Period 4")
                    .Add("自定义时间段输出5", "User Defined Period 5")
                    .Add("自定义时间段输出6", "User Defined Period 6")

                    .Add("自定义组合输出1-2", "Combined Output 1-2")
                    .Add("自定义组合输出3-4", "Combined Output 3-4")
                    .Add("自定义组合输出5-6", "Combined Output 5-6")
                End With

                TV.Nodes.Add("模块监控", "Module Monitoring")
                With TV.Nodes("模块监控").Nodes
                    .Add("实时监控", "Monitoring")
                    .Add("详细信息", "Detail")
                    .Add("报警", "Alarm")
                    .Add("历史记录", "Event Log")
                End With

                TV.Nodes.Add("模块校准", "Module Calibrate")
                With TV.Nodes("模块校准").Nodes
                    .Add("日期/时间及累计数据", "Data/Time and Accumulation")
                    .Add("数据校准", "Data Calibrate")
                End With

        End Select
        ' After every level is expanded, the first root node is selected so the tree does not
        ' start with nothing selected.
        TV.ExpandAll()
        TV.SelectedNode = TV.Nodes(0)
    End Sub

    ''' <summary>
    ''' Whatever fr holds is closed and set to Nothing before a new form is built, so only one of
    ''' these forms is open at a time. A key with no Case below leaves fr as Nothing, and the method
    ''' exits without showing anything.
    ''' </summary>
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If fr IsNot Nothing Then   '关闭上一个窗口
            fr.Close()
            fr = Nothing
        End If
        TopLable.Text = e.Node.Text
        Select Case e.Node.Name
            ' A group node and its first child share a Case, so clicking a parent opens the same
            ' form as its first entry; for example, 模块配置 and 模块设置 both give Frm_Module.
            Case "模块配置", "模块设置"
                fr = New Frm_Module()
            Case "输入口"
                fr = New Frm_Input
            Case "Timer"
                fr = New Frm_Delay
            Case "Engine", "EngineOptions"
                fr = New Frm_Engine
            Case "EngineBatteryVoltage"
                fr = New Frm_Engine_Volt
            Case "EngineBatteryVoltage1"
                fr = New Frm_Engine_Volt1
            Case "EngineRevolvingSpeed"
                fr = New Frm_Engine_Speed
            Case "变速箱设置", "变速箱设置1"
                fr = New Frm_Gearbox0
            Case "变速箱设置2"
                fr = New Frm_Gearbox1
            Case "变速箱设置3"
                fr = New Frm_Gearbox2
            Case "变速箱设置4"
                fr = New Frm_Gearbox3
            Case "变速箱设置5"
                fr = New Frm_Gearbox4
            Case "柱塞泵设置"
                fr = New Frm_Pump
            Case "调速设置"
                fr = New Frm_SpeedAdjust
            Case "输出口", "输出口设置"
                fr = New Frm_Output
            Case "自定义时间段输出1"
                ' The six period outputs share Frm_Out_Delay_User, and Tag carries the period
                ' number 1 to 6 as an Integer. The combined outputs below pass a String such as
                ' "1-2" instead, so code reading Tag has to expect the type each form is given.
                fr = New Frm_Out_Delay_User
                fr.Tag = 1
            Case "自定义时间段输出2"
                fr = New Frm_Out_Delay_User
                fr.Tag = 2
            Case "自定义时间段输出3"
                fr = New Frm_Out_Delay_User
                fr.Tag = 3
            Case "自定义时间段输出4"
                fr = New Frm_Out_Delay_User
                fr.Tag = 4
            Case "自定义时间段输出5"
                fr = New Frm_Out_Delay_User
                fr.Tag = 5
            Case "自定义时间段输出6"
                fr = New Frm_Out_Delay_User
                fr.Tag = 6
            Case "自定义组合输出1-2"
                fr = New Frm_Out_Relay_Com
                fr.Tag = "1-2"
            Case "自定义组合输出3-4"
                fr = New Frm_Out_Relay_Com
                fr.Tag = "3-4"
            Case "自定义组合输出5-6"
                fr = New Frm_Out_Relay_Com
                fr.Tag = "5-6"
            ' The maintenance parent node opens the same form with Tag 1 as its first child;
            ' entries 2 to 5 pass their own number.
            Case "维护设置", "维护设置1"
                fr = New Frm_Maintain
                fr.Tag = 1
            Case "维护设置2"
                fr = New Frm_Maintain
                fr.Tag = 2
            Case "维护设置3"
                fr = New Frm_Maintain
                fr.Tag = 3
            Case "维护设置4"
                fr = New Frm_Maintain
                fr.Tag = 4
            Case "维护设置5"
                fr = New Frm_Maintain
                fr.Tag = 5
            Case "传感器设置", "发动机温度"
                fr = New Frm_Sensor_1ECUEngineTemp
            Case "发动机油压"
                fr = New Frm_Sensor_2ECUEngingOilPress
            Case "变速箱油压"
                fr = New Frm_Sensor_3GearboxOilPress
            Case "柱塞泵油压"
                fr = New Frm_Sensor_4PumpOilPress
            Case "变速箱油温"
                fr = New Frm_Sensor_5GearBoxOilTemp
            Case "柱塞泵油温"
                fr = New Frm_Sensor_6PumpOilTemp
            Case "柱塞泵出口压力"
                fr = New Frm_Sensor_7OutletPress
            Case "可编程传感器1"
                ' The five programmable sensors share Frm_Sensor_1_5 and are told apart only by
                ' Tag. Its values 0, 1, 4, 6 and 7 are not consecutive and must stay matched to
                ' what that form expects for each sensor.
                fr = New Frm_Sensor_1_5
                fr.Tag = 0
            Case "可编程传感器2"
                fr = New Frm_Sensor_1_5
                fr.Tag = 1
            Case "可编程传感器3"
                fr = New Frm_Sensor_1_5
                fr.Tag = 4
            Case "可编程传感器4"
                fr = New Frm_Sensor_1_5
                fr.Tag = 6
            Case "可编程传感器5"
                fr = New Frm_Sensor_1_5
                fr.Tag = 7
            Case "燃油泵"
                fr = New frm_FuelPump
            Case "模块监控", "实时监控"
                fr = New frmWatch
            Case "详细信息"
                fr = New frmWatch1
            Case "报警"
                fr = New frmWatch2
            Case "历史记录"
                fr = New Frm_Event
            Case "模块校准", "日期/时间及累计数据"
                fr = New Frm_DateTime
            Case "数据校准"
                fr = New Frm_Calibrate_VoltCurrent
        End Select
        If fr Is Nothing Then Exit Sub

        ' The new form takes the node text as its caption. It is shown as a maximized MDI child of
        ' Frm_MDI without a control box, sizing itself to its content and scrolling when that
        ' content is larger.
        fr.Text = e.Node.Text
        fr.AutoScroll = True
        fr.AutoSize = True
        fr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>
    ''' Returns True only after the whole XML document has been written and flushed. A name that
    ''' does not end in .hgm (in any letter case) returns False without touching the disk. An
    ''' exception from the writer is not caught here and reaches the caller.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Dim ConfigN As Integer = 0
        SaveFile = False

        ' Mid is 1-based, so Mid(FileName, Len - 3, 4) gives the last four characters. For
        ' "a.hgm", Len is 5 and Mid starts at position 2, giving ".hgm"; the Len >= 5 test
        ' requires at least one character before the extension.
        If (Len(FileName) >= 5 AndAlso LCase(Mid(FileName, Len(FileName) - 3, 4)) = ".hgm") Then  '.HGM

            '先停止所有 LoadConfig, 以免干扰
            ReadValueFlag = False

            fr.Visible = False
            fr.Visible = True   '保存前，先将所有控件的值写到参数设置值里

            ' XmlWriter.Create replaces an existing file of that name. Indent only adds line
            ' breaks and spacing, which XmlDocument.Load in LoadFile drops by default, so it does
            ' not change what is read back.
            Dim settings As New System.Xml.XmlWriterSettings
            settings.Indent = True
            Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(FileName, settings)
                'Begin Write XML
                writer.WriteStartElement("Controller")

                writer.WriteStartElement("Info")   '----------------- "Info" -----------------
                writer.WriteElementString("Version", Application.ProductVersion)
                writer.WriteElementString("ConName", ContrConfigName)     '控制器配置参数名 
                ' IIf returns Object, so the flag is written as the text 1 or 0; LoadFile treats
                ' only a value of 1 as True.
                writer.WriteElementString("IFWriteContrPassword", IIf(IFWriteContrPassword, 1, 0)) '是否写控制器密码

                writer.WriteEndElement()  ' "Info" 

                writer.WriteStartElement("Config")   '----------------- "Config" -----------------

                ' Each of the ten blocks becomes an element named after BigConfig.Name, with one
                ' child per ConfigList item holding IndataValue in a Value attribute. Each child
                ' is named N plus its 1-based position padded to four digits, so the 12th item is
                ' N0012. LoadBigConfig reads children by position, so it is the order of
                ' ConfigList, not these names, that must match between save and load.
                writer.WriteStartElement(BigConfig_2000.Name)
                ' ConfigN is reset before every block so numbering restarts at N0001 in each.
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_2000.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_2000.Name 

                writer.WriteStartElement(BigConfig_2100.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_2100.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_2100.Name 

                writer.WriteStartElement(BigConfig_2300.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_2300.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_2300.Name 

                writer.WriteStartElement(BigConfig_2500.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_2500.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_2500.Name 

                writer.WriteStartElement(BigConfig_3500.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_3500.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_3500.Name 

                writer.WriteStartElement(BigConfig_3800.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_3800.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_3800.Name 

                writer.WriteStartElement(BigConfig_4000.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_4000.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_4000.Name 

                writer.WriteStartElement(BigConfig_4100.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_4100.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_4100.Name 

                writer.WriteStartElement(BigConfig_4300.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_4300.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_4300.Name 

                writer.WriteStartElement(BigConfig_4500.Name)
                ConfigN = 0
                For Each tmpItem As Config In BigConfig_4500.ConfigList
                    ConfigN += 1
                    writer.WriteStartElement("N" & Format(ConfigN, "0000"))
                    writer.WriteAttributeString("Value", tmpItem.IndataValue)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()  ' BigConfig_4500.Name 

                writer.WriteEndElement()   '"Config" 

                writer.WriteEndElement()   '"Controller" 
                'End Write XML
                writer.Flush()
                ' Flush runs before the result is set, so True is returned only after buffered
                ' output has been handed to the file. The Using block then disposes the writer.
                SaveFile = True
            End Using

        End If
    End Function

    ''' <summary>
    ''' Reads the XML file back into the password flag and the ten BigConfig blocks and returns
    ''' True. Any exception is caught and returns False, for example a missing file, malformed XML,
    ''' or a missing IFWriteContrPassword element (tmpNode is Nothing and InnerText throws). Blocks
    ''' loaded before an exception keep their new values, so a False result can leave the
    ''' configuration partly updated.
    ''' </summary>
    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim xmlDoc As New System.Xml.XmlDocument()
        Try
            ' With XmlResolver set to Nothing, Load does not fetch external resources such as DTDs
            ' or external entities named in the file.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(FileName)

            ' The // path matches the first element of that name anywhere in the document, not
            ' only one under Info.
            Dim tmpNode As System.Xml.XmlNode = xmlDoc.SelectSingleNode("//IFWriteContrPassword")
            ' Val returns 0 for text that is not a number, so anything other than a value of 1
            ' clears the flag.
            IFWriteContrPassword = IIf(Val(tmpNode.InnerText) = 1, True, False)

            ' Blocks are loaded in the same order SaveFile writes them, and each is looked up by
            ' name on its own. A file without a given block leaves that block's current values in
            ' place.
            LoadBigConfig(BigConfig_2000, xmlDoc)
            LoadBigConfig(BigConfig_2100, xmlDoc)
            LoadBigConfig(BigConfig_2300, xmlDoc)
            LoadBigConfig(BigConfig_2500, xmlDoc)
            LoadBigConfig(BigConfig_3500, xmlDoc)
            LoadBigConfig(BigConfig_3800, xmlDoc)
            LoadBigConfig(BigConfig_4000, xmlDoc)
            LoadBigConfig(BigConfig_4100, xmlDoc)
            LoadBigConfig(BigConfig_4300, xmlDoc)
            LoadBigConfig(BigConfig_4500, xmlDoc)

            Try
            Catch ex As Exception
            End Try

            ' ReadValueFlag is turned back on only on the success path. fr is then hidden and
            ' shown again, the same toggle SaveFile uses.
            ReadValueFlag = True
            fr.Visible = False
            fr.Visible = True
            Return True
        Catch ex As Exception
            Return False
        Finally
            ' The Finally clause runs on both the True and the False path.
            xmlDoc = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Copies values from the first XML element named BigCon.Name into BigCon.ConfigList by
    ''' position: the first child goes to item 0, the second to item 1, and so on, whatever the
    ''' children are named. If no such element exists, the block is left unchanged. The list is not
    ''' resized, so the file's children must line up with the existing items.
    ''' </summary>
    Private Sub LoadBigConfig(ByRef BigCon As BigConfig, ByVal xmlDoc As System.Xml.XmlDocument)
        Dim ConfigN As Integer = 0
        Dim tmpNode As System.Xml.XmlNode = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If tmpNode Is Nothing Then Exit Sub

        Dim tr As System.Xml.XmlNode
        For Each tr In tmpNode.ChildNodes
            ' Val gives 0 for a non-numeric Value. A child without a Value attribute makes
            ' Attributes("Value") Nothing and throws, and LoadFile's Catch turns that into False.
            BigCon.ConfigList.Item(ConfigN).IndataValue = Val(tr.Attributes("Value").Value)
            ConfigN += 1
        Next

    End Sub

    ''' <summary>
    ''' Each call runs the base class cycle first and then Main_BigCycle, once each.
    ''' </summary>
    Public Overrides Sub Main_Cycle()
        MyBase.Main_Cycle()
        Call Main_BigCycle()
    End Sub

    Public Overrides Function ConvertConfigFile(ByVal Filename As String, ByVal tempStr As String) As Boolean

    End Function
End Class
