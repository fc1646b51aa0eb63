''' <summary>
''' Text tables of the configuration pages and the monitor: the message texts behind
''' Common_750.Info, and the option, alarm, indication, input and output lists. Each table comes
''' in three arrays of the same length and order: _C simplified Chinese, _TW traditional Chinese,
''' _E English. The pages index them with a register value (ComboBox.SelectedIndex or
''' GetDisplayStr), so entry n always stands for register value n.
''' Where the code states no text for a value, the entry is a plain numbered text whose number is
''' the index itself (for example "动作3" for action code 3, "报警37" for alarm slot 37).
''' </summary>
Module ParaSet_750

    ''' <summary>
    ''' Message texts for Common_750.Info. A member's value is its index in info_Text_C/_TW/_E.
    ''' 50 and 55 are fixed by the pages, which also read info_Text_X(50) and info_Text_X(55)
    ''' directly: 50 is the grey prompt of the custom sensor name box (Frm_Sensor_1_5 shows
    ''' Info(输入传感器名称) and recognises the prompt by entry 50, so the two must be the same
    ''' entry), and 55 is the placeholder that Frm_Maintain's name box skips. The other indexes
    ''' are free; unused ones hold "备用n".
    ''' </summary>
    Enum info_Text
        提示 = 0
        写入数据失败 = 1
        密码错误或无权操作 = 2
        模块配置写入完成 = 3
        清除历史记录失败 = 4
        清除历史记录成功 = 5
        缺少字库文件_请与厂家联系 = 6
        误差太大_不能写入 = 7
        读历史记录失败 = 8
        读历史记录成功 = 9
        读取配置完成 = 10
        输入传感器名称 = 50
    End Enum

    ' 56 entries (0 to 55): the highest fixed index is 55 (Frm_Maintain). The texts of 提示 and
    ' 密码错误或无权操作 are the same as the password dialog uses.
    Public info_Text_C() As String = {
        "提示", "写入数据失败", "密码错误或无权操作", "模块配置写入完成", "清除历史记录失败", "清除历史记录成功",
        "缺少字库文件，请与厂家联系", "误差太大，不能写入", "读历史记录失败", "读历史记录成功", "读取配置完成", "备用11",
        "备用12", "备用13", "备用14", "备用15", "备用16", "备用17",
        "备用18", "备用19", "备用20", "备用21", "备用22", "备用23",
        "备用24", "备用25", "备用26", "备用27", "备用28", "备用29",
        "备用30", "备用31", "备用32", "备用33", "备用34", "备用35",
        "备用36", "备用37", "备用38", "备用39", "备用40", "备用41",
        "备用42", "备用43", "备用44", "备用45", "备用46", "备用47",
        "备用48", "备用49", "输入传感器名称", "备用51", "备用52", "备用53",
        "备用54", "输入维护名称"}
    Public info_Text_TW() As String = {
        "提示", "寫入數據失敗", "密碼錯誤或無權操作", "模塊配置寫入完成", "清除歷史記錄失敗", "清除歷史記錄成功",
        "缺少字庫文件，請與廠家聯繫", "誤差太大，不能寫入", "讀歷史記錄失敗", "讀歷史記錄成功", "讀取配置完成", "備用11",
        "備用12", "備用13", "備用14", "備用15", "備用16", "備用17",
        "備用18", "備用19", "備用20", "備用21", "備用22", "備用23",
        "備用24", "備用25", "備用26", "備用27", "備用28", "備用29",
        "備用30", "備用31", "備用32", "備用33", "備用34", "備用35",
        "備用36", "備用37", "備用38", "備用39", "備用40", "備用41",
        "備用42", "備用43", "備用44", "備用45", "備用46", "備用47",
        "備用48", "備用49", "輸入傳感器名稱", "備用51", "備用52", "備用53",
        "備用54", "輸入維護名稱"}
    Public info_Text_E() As String = {
        "Info", "Failed to write data", "The password err or no power to operate!", "Module configuration written", "Failed to clear the event log", "Event log cleared",
        "Font library file missing, please contact the manufacturer", "Error too large, cannot write", "Failed to read the event log", "Event log read", "Configuration read", "Spare 11",
        "Spare 12", "Spare 13", "Spare 14", "Spare 15", "Spare 16", "Spare 17",
        "Spare 18", "Spare 19", "Spare 20", "Spare 21", "Spare 22", "Spare 23",
        "Spare 24", "Spare 25", "Spare 26", "Spare 27", "Spare 28", "Spare 29",
        "Spare 30", "Spare 31", "Spare 32", "Spare 33", "Spare 34", "Spare 35",
        "Spare 36", "Spare 37", "Spare 38", "Spare 39", "Spare 40", "Spare 41",
        "Spare 42", "Spare 43", "Spare 44", "Spare 45", "Spare 46", "Spare 47",
        "Spare 48", "Spare 49", "Enter sensor name", "Spare 51", "Spare 52", "Spare 53",
        "Spare 54", "Enter maintenance name"}

    ' Alarm texts, indexed by alarm slot = 16 * word + bit. 240 entries (0 to 239): frmWatch2 reads
    ' each alarm group as 15 status words x 16 bits (words 1-15, 16-30, 31-45, 46-60), giving slots
    ' 0 to 239; the event log indexes the same table with the item byte (larger items show "******").
    ' Named slots follow Mod_RWWord.SetSelfDefineStr, which writes the custom names over them:
    '   sensor n uses 4n + 20 to 4n + 23 (open, high, low, error). SetSelfDefineStr fixes this for the
    '   programmable sensors 5, 6, 9, 11, 12 (40, 44, 56, 64, 68); the fixed sensors 1-4, 7, 8, 10 fill
    '   the gaps of that same stride. Default names are those of the sensor pages and frmWatch1.
    '   112-120: inputs 1-9; 128-132: maintenance 1-5. The suffixes match SetSelfDefineStr.
    ' Other slots have no name in the code and read "报警n".
    Public AlarmStr_C() As String = {
        "报警0", "报警1", "报警2", "报警3", "报警4", "报警5",
        "报警6", "报警7", "报警8", "报警9", "报警10", "报警11",
        "报警12", "报警13", "报警14", "报警15", "报警16", "报警17",
        "报警18", "报警19", "报警20", "报警21", "报警22", "报警23",
        "发动机温度开路", "发动机温度高", "发动机温度低", "发动机温度错误", "发动机油压开路", "发动机油压高",
        "发动机油压低", "发动机油压错误", "变速箱油压开路", "变速箱油压高", "变速箱油压低", "变速箱油压错误",
        "柱塞泵压力开路", "柱塞泵压力高", "柱塞泵压力低", "柱塞泵压力错误", "可编程传感器1开路", "可编程传感器1高",
        "可编程传感器1低", "可编程传感器1错误", "可编程传感器2开路", "可编程传感器2高", "可编程传感器2低", "可编程传感器2错误",
        "变速箱温度开路", "变速箱温度高", "变速箱温度低", "变速箱温度错误", "柱塞泵温度开路", "柱塞泵温度高",
        "柱塞泵温度低", "柱塞泵温度错误", "可编程传感器3开路", "可编程传感器3高", "可编程传感器3低", "可编程传感器3错误",
        "柱塞泵出口压力开路", "柱塞泵出口压力高", "柱塞泵出口压力低", "柱塞泵出口压力错误", "可编程传感器4开路", "可编程传感器4高",
        "可编程传感器4低", "可编程传感器4错误", "可编程传感器5开路", "可编程传感器5高", "可编程传感器5低", "可编程传感器5错误",
        "报警72", "报警73", "报警74", "报警75", "报警76", "报警77",
        "报警78", "报警79", "报警80", "报警81", "报警82", "报警83",
        "报警84", "报警85", "报警86", "报警87", "报警88", "报警89",
        "报警90", "报警91", "报警92", "报警93", "报警94", "报警95",
        "报警96", "报警97", "报警98", "报警99", "报警100", "报警101",
        "报警102", "报警103", "报警104", "报警105", "报警106", "报警107",
        "报警108", "报警109", "报警110", "报警111", "可编程输入口1报警", "可编程输入口2报警",
        "可编程输入口3报警", "可编程输入口4报警", "可编程输入口5报警", "可编程输入口6报警", "可编程输入口7报警", "可编程输入口8报警",
        "可编程输入口9报警", "报警121", "报警122", "报警123", "报警124", "报警125",
        "报警126", "报警127", "维护计时1", "维护计时2", "维护计时3", "维护计时4",
        "维护计时5", "报警133", "报警134", "报警135", "报警136", "报警137",
        "报警138", "报警139", "报警140", "报警141", "报警142", "报警143",
        "报警144", "报警145", "报警146", "报警147", "报警148", "报警149",
        "报警150", "报警151", "报警152", "报警153", "报警154", "报警155",
        "报警156", "报警157", "报警158", "报警159", "报警160", "报警161",
        "报警162", "报警163", "报警164", "报警165", "报警166", "报警167",
        "报警168", "报警169", "报警170", "报警171", "报警172", "报警173",
        "报警174", "报警175", "报警176", "报警177", "报警178", "报警179",
        "报警180", "报警181", "报警182", "报警183", "报警184", "报警185",
        "报警186", "报警187", "报警188", "报警189", "报警190", "报警191",
        "报警192", "报警193", "报警194", "报警195", "报警196", "报警197",
        "报警198", "报警199", "报警200", "报警201", "报警202", "报警203",
        "报警204", "报警205", "报警206", "报警207", "报警208", "报警209",
        "报警210", "报警211", "报警212", "报警213", "报警214", "报警215",
        "报警216", "报警217", "报警218", "报警219", "报警220", "报警221",
        "报警222", "报警223", "报警224", "报警225", "报警226", "报警227",
        "报警228", "报警229", "报警230", "报警231", "报警232", "报警233",
        "报警234", "报警235", "报警236", "报警237", "报警238", "报警239"}
    Public AlarmStr_TW() As String = {
        "報警0", "報警1", "報警2", "報警3", "報警4", "報警5",
        "報警6", "報警7", "報警8", "報警9", "報警10", "報警11",
        "報警12", "報警13", "報警14", "報警15", "報警16", "報警17",
        "報警18", "報警19", "報警20", "報警21", "報警22", "報警23",
        "發動機溫度開路", "發動機溫度高", "發動機溫度低", "發動機溫度錯誤", "發動機油壓開路", "發動機油壓高",
        "發動機油壓低", "發動機油壓錯誤", "變速箱油壓開路", "變速箱油壓高", "變速箱油壓低", "變速箱油壓錯誤",
        "柱塞泵壓力開路", "柱塞泵壓力高", "柱塞泵壓力低", "柱塞泵壓力錯誤", "可編程傳感器1開路", "可編程傳感器1高",
        "可編程傳感器1低", "可編程傳感器1錯誤", "可編程傳感器2開路", "可編程傳感器2高", "可編程傳感器2低", "可編程傳感器2錯誤",
        "變速箱溫度開路", "變速箱溫度高", "變速箱溫度低", "變速箱溫度錯誤", "柱塞泵溫度開路", "柱塞泵溫度高",
        "柱塞泵溫度低", "柱塞泵溫度錯誤", "可編程傳感器3開路", "可編程傳感器3高", "可編程傳感器3低", "可編程傳感器3錯誤",
        "柱塞泵出口壓力開路", "柱塞泵出口壓力高", "柱塞泵出口壓力低", "柱塞泵出口壓力錯誤", "可編程傳感器4開路", "可編程傳感器4高",
        "可編程傳感器4低", "可編程傳感器4錯誤", "可編程傳感器5開路", "可編程傳感器5高", "可編程傳感器5低", "可編程傳感器5錯誤",
        "報警72", "報警73", "報警74", "報警75", "報警76", "報警77",
        "報警78", "報警79", "報警80", "報警81", "報警82", "報警83",
        "報警84", "報警85", "報警86", "報警87", "報警88", "報警89",
        "報警90", "報警91", "報警92", "報警93", "報警94", "報警95",
        "報警96", "報警97", "報警98", "報警99", "報警100", "報警101",
        "報警102", "報警103", "報警104", "報警105", "報警106", "報警107",
        "報警108", "報警109", "報警110", "報警111", "可編程輸入口1報警", "可編程輸入口2報警",
        "可編程輸入口3報警", "可編程輸入口4報警", "可編程輸入口5報警", "可編程輸入口6報警", "可編程輸入口7報警", "可編程輸入口8報警",
        "可編程輸入口9報警", "報警121", "報警122", "報警123", "報警124", "報警125",
        "報警126", "報警127", "維護計時1", "維護計時2", "維護計時3", "維護計時4",
        "維護計時5", "報警133", "報警134", "報警135", "報警136", "報警137",
        "報警138", "報警139", "報警140", "報警141", "報警142", "報警143",
        "報警144", "報警145", "報警146", "報警147", "報警148", "報警149",
        "報警150", "報警151", "報警152", "報警153", "報警154", "報警155",
        "報警156", "報警157", "報警158", "報警159", "報警160", "報警161",
        "報警162", "報警163", "報警164", "報警165", "報警166", "報警167",
        "報警168", "報警169", "報警170", "報警171", "報警172", "報警173",
        "報警174", "報警175", "報警176", "報警177", "報警178", "報警179",
        "報警180", "報警181", "報警182", "報警183", "報警184", "報警185",
        "報警186", "報警187", "報警188", "報警189", "報警190", "報警191",
        "報警192", "報警193", "報警194", "報警195", "報警196", "報警197",
        "報警198", "報警199", "報警200", "報警201", "報警202", "報警203",
        "報警204", "報警205", "報警206", "報警207", "報警208", "報警209",
        "報警210", "報警211", "報警212", "報警213", "報警214", "報警215",
        "報警216", "報警217", "報警218", "報警219", "報警220", "報警221",
        "報警222", "報警223", "報警224", "報警225", "報警226", "報警227",
        "報警228", "報警229", "報警230", "報警231", "報警232", "報警233",
        "報警234", "報警235", "報警236", "報警237", "報警238", "報警239"}
    Public AlarmStr_E() As String = {
        "Alarm 0", "Alarm 1", "Alarm 2", "Alarm 3", "Alarm 4", "Alarm 5",
        "Alarm 6", "Alarm 7", "Alarm 8", "Alarm 9", "Alarm 10", "Alarm 11",
        "Alarm 12", "Alarm 13", "Alarm 14", "Alarm 15", "Alarm 16", "Alarm 17",
        "Alarm 18", "Alarm 19", "Alarm 20", "Alarm 21", "Alarm 22", "Alarm 23",
        "Engine Temperature Open", "Engine Temperature High", "Engine Temperature Low", "Engine Temperature Err", "Engine Pressure Open", "Engine Pressure High",
        "Engine Pressure Low", "Engine Pressure Err", "Gearbox Pres. Open", "Gearbox Pres. High", "Gearbox Pres. Low", "Gearbox Pres. Err",
        "Pump Oil Pres. Open", "Pump Oil Pres. High", "Pump Oil Pres. Low", "Pump Oil Pres. Err", "Aux Sensor 1 Open", "Aux Sensor 1 High",
        "Aux Sensor 1 Low", "Aux Sensor 1 Err", "Aux Sensor 2 Open", "Aux Sensor 2 High", "Aux Sensor 2 Low", "Aux Sensor 2 Err",
        "Gearbox Temp. Open", "Gearbox Temp. High", "Gearbox Temp. Low", "Gearbox Temp. Err", "Pump Oil Temp. Open", "Pump Oil Temp. High",
        "Pump Oil Temp. Low", "Pump Oil Temp. Err", "Aux Sensor 3 Open", "Aux Sensor 3 High", "Aux Sensor 3 Low", "Aux Sensor 3 Err",
        "Outlet Pres. Open", "Outlet Pres. High", "Outlet Pres. Low", "Outlet Pres. Err", "Aux Sensor 4 Open", "Aux Sensor 4 High",
        "Aux Sensor 4 Low", "Aux Sensor 4 Err", "Aux Sensor 5 Open", "Aux Sensor 5 High", "Aux Sensor 5 Low", "Aux Sensor 5 Err",
        "Alarm 72", "Alarm 73", "Alarm 74", "Alarm 75", "Alarm 76", "Alarm 77",
        "Alarm 78", "Alarm 79", "Alarm 80", "Alarm 81", "Alarm 82", "Alarm 83",
        "Alarm 84", "Alarm 85", "Alarm 86", "Alarm 87", "Alarm 88", "Alarm 89",
        "Alarm 90", "Alarm 91", "Alarm 92", "Alarm 93", "Alarm 94", "Alarm 95",
        "Alarm 96", "Alarm 97", "Alarm 98", "Alarm 99", "Alarm 100", "Alarm 101",
        "Alarm 102", "Alarm 103", "Alarm 104", "Alarm 105", "Alarm 106", "Alarm 107",
        "Alarm 108", "Alarm 109", "Alarm 110", "Alarm 111", "Digital Input 1", "Digital Input 2",
        "Digital Input 3", "Digital Input 4", "Digital Input 5", "Digital Input 6", "Digital Input 7", "Digital Input 8",
        "Digital Input 9", "Alarm 121", "Alarm 122", "Alarm 123", "Alarm 124", "Alarm 125",
        "Alarm 126", "Alarm 127", "Maintenance Time 1", "Maintenance Time 2", "Maintenance Time 3", "Maintenance Time 4",
        "Maintenance Time 5", "Alarm 133", "Alarm 134", "Alarm 135", "Alarm 136", "Alarm 137",
        "Alarm 138", "Alarm 139", "Alarm 140", "Alarm 141", "Alarm 142", "Alarm 143",
        "Alarm 144", "Alarm 145", "Alarm 146", "Alarm 147", "Alarm 148", "Alarm 149",
        "Alarm 150", "Alarm 151", "Alarm 152", "Alarm 153", "Alarm 154", "Alarm 155",
        "Alarm 156", "Alarm 157", "Alarm 158", "Alarm 159", "Alarm 160", "Alarm 161",
        "Alarm 162", "Alarm 163", "Alarm 164", "Alarm 165", "Alarm 166", "Alarm 167",
        "Alarm 168", "Alarm 169", "Alarm 170", "Alarm 171", "Alarm 172", "Alarm 173",
        "Alarm 174", "Alarm 175", "Alarm 176", "Alarm 177", "Alarm 178", "Alarm 179",
        "Alarm 180", "Alarm 181", "Alarm 182", "Alarm 183", "Alarm 184", "Alarm 185",
        "Alarm 186", "Alarm 187", "Alarm 188", "Alarm 189", "Alarm 190", "Alarm 191",
        "Alarm 192", "Alarm 193", "Alarm 194", "Alarm 195", "Alarm 196", "Alarm 197",
        "Alarm 198", "Alarm 199", "Alarm 200", "Alarm 201", "Alarm 202", "Alarm 203",
        "Alarm 204", "Alarm 205", "Alarm 206", "Alarm 207", "Alarm 208", "Alarm 209",
        "Alarm 210", "Alarm 211", "Alarm 212", "Alarm 213", "Alarm 214", "Alarm 215",
        "Alarm 216", "Alarm 217", "Alarm 218", "Alarm 219", "Alarm 220", "Alarm 221",
        "Alarm 222", "Alarm 223", "Alarm 224", "Alarm 225", "Alarm 226", "Alarm 227",
        "Alarm 228", "Alarm 229", "Alarm 230", "Alarm 231", "Alarm 232", "Alarm 233",
        "Alarm 234", "Alarm 235", "Alarm 236", "Alarm 237", "Alarm 238", "Alarm 239"}

    ' Indication texts, slot = 16 * (word - 61) + bit. 64 entries (0 to 63): frmWatch2 reads 4 words
    ' (61 to 64) x 16 bits. Slots 0-15 are the bits of status register 61 (Mod_Enum_750.JianKong61:
    ' inputs 1-9, reserved 9-13, DIN16/DOUT16 communication failure); 48-52 are maintenance 1-5
    ' (SetSelfDefineStr). Other slots read "指示n".
    Public Indicate_C() As String = {
        "开关量输入口1指示", "开关量输入口2指示", "开关量输入口3指示", "开关量输入口4指示", "开关量输入口5指示", "开关量输入口6指示",
        "开关量输入口7指示", "开关量输入口8指示", "开关量输入口9指示", "保留9", "保留10", "保留11",
        "保留12", "保留13", "DIN16通信失败指示", "DOUT16通信失败指示", "指示16", "指示17",
        "指示18", "指示19", "指示20", "指示21", "指示22", "指示23",
        "指示24", "指示25", "指示26", "指示27", "指示28", "指示29",
        "指示30", "指示31", "指示32", "指示33", "指示34", "指示35",
        "指示36", "指示37", "指示38", "指示39", "指示40", "指示41",
        "指示42", "指示43", "指示44", "指示45", "指示46", "指示47",
        "维护计时1", "维护计时2", "维护计时3", "维护计时4", "维护计时5", "指示53",
        "指示54", "指示55", "指示56", "指示57", "指示58", "指示59",
        "指示60", "指示61", "指示62", "指示63"}
    Public Indicate_TW() As String = {
        "開關量輸入口1指示", "開關量輸入口2指示", "開關量輸入口3指示", "開關量輸入口4指示", "開關量輸入口5指示", "開關量輸入口6指示",
        "開關量輸入口7指示", "開關量輸入口8指示", "開關量輸入口9指示", "保留9", "保留10", "保留11",
        "保留12", "保留13", "DIN16通信失敗指示", "DOUT16通信失敗指示", "指示16", "指示17",
        "指示18", "指示19", "指示20", "指示21", "指示22", "指示23",
        "指示24", "指示25", "指示26", "指示27", "指示28", "指示29",
        "指示30", "指示31", "指示32", "指示33", "指示34", "指示35",
        "指示36", "指示37", "指示38", "指示39", "指示40", "指示41",
        "指示42", "指示43", "指示44", "指示45", "指示46", "指示47",
        "維護計時1", "維護計時2", "維護計時3", "維護計時4", "維護計時5", "指示53",
        "指示54", "指示55", "指示56", "指示57", "指示58", "指示59",
        "指示60", "指示61", "指示62", "指示63"}
    Public Indicate_E() As String = {
        "Digital Input 1 Indicate", "Digital Input 2 Indicate", "Digital Input 3 Indicate", "Digital Input 4 Indicate", "Digital Input 5 Indicate", "Digital Input 6 Indicate",
        "Digital Input 7 Indicate", "Digital Input 8 Indicate", "Digital Input 9 Indicate", "Reserved 9", "Reserved 10", "Reserved 11",
        "Reserved 12", "Reserved 13", "DIN16 Comm Fail", "DOUT16 Comm Fail", "Indication 16", "Indication 17",
        "Indication 18", "Indication 19", "Indication 20", "Indication 21", "Indication 22", "Indication 23",
        "Indication 24", "Indication 25", "Indication 26", "Indication 27", "Indication 28", "Indication 29",
        "Indication 30", "Indication 31", "Indication 32", "Indication 33", "Indication 34", "Indication 35",
        "Indication 36", "Indication 37", "Indication 38", "Indication 39", "Indication 40", "Indication 41",
        "Indication 42", "Indication 43", "Indication 44", "Indication 45", "Indication 46", "Indication 47",
        "Maintenance Time 1", "Maintenance Time 2", "Maintenance Time 3", "Maintenance Time 4", "Maintenance Time 5", "Indication 53",
        "Indication 54", "Indication 55", "Indication 56", "Indication 57", "Indication 58", "Indication 59",
        "Indication 60", "Indication 61", "Indication 62", "Indication 63"}

    ' Working copies shown by the monitor and the event log. HEM750.New and
    ' Mod_RWWord.SetSelfDefineStr rebuild them from AlarmStr/Indicate and the custom names; they
    ' start as copies so that they are never Nothing.
    Public AlarmStrMonitor_C() As String = CType(AlarmStr_C.Clone(), String())
    Public AlarmStrMonitor_TW() As String = CType(AlarmStr_TW.Clone(), String())
    Public AlarmStrMonitor_E() As String = CType(AlarmStr_E.Clone(), String())
    Public IndicateMonitor_C() As String = CType(Indicate_C.Clone(), String())
    Public IndicateMonitor_TW() As String = CType(Indicate_TW.Clone(), String())
    Public IndicateMonitor_E() As String = CType(Indicate_E.Clone(), String())

    ' Input functions, the value of 3500 + 15(n-1) 输入口n设置. 28 entries (0 to 27): the defaults are
    ' 8, 26 and 27 (Initvalue_750). 0 is the function that takes the custom input name
    ' (Common_750.getInputName, SetSelfDefineStr). Other functions have no name in the code.
    Public Input_NoSync_C() As String = {
        "用户自定义", "输入功能1", "输入功能2", "输入功能3", "输入功能4", "输入功能5",
        "输入功能6", "输入功能7", "输入功能8", "输入功能9", "输入功能10", "输入功能11",
        "输入功能12", "输入功能13", "输入功能14", "输入功能15", "输入功能16", "输入功能17",
        "输入功能18", "输入功能19", "输入功能20", "输入功能21", "输入功能22", "输入功能23",
        "输入功能24", "输入功能25", "输入功能26", "输入功能27"}
    Public Input_NoSync_TW() As String = {
        "用戶自定義", "輸入功能1", "輸入功能2", "輸入功能3", "輸入功能4", "輸入功能5",
        "輸入功能6", "輸入功能7", "輸入功能8", "輸入功能9", "輸入功能10", "輸入功能11",
        "輸入功能12", "輸入功能13", "輸入功能14", "輸入功能15", "輸入功能16", "輸入功能17",
        "輸入功能18", "輸入功能19", "輸入功能20", "輸入功能21", "輸入功能22", "輸入功能23",
        "輸入功能24", "輸入功能25", "輸入功能26", "輸入功能27"}
    Public Input_NoSync_E() As String = {
        "User Defined", "Input Function 1", "Input Function 2", "Input Function 3", "Input Function 4", "Input Function 5",
        "Input Function 6", "Input Function 7", "Input Function 8", "Input Function 9", "Input Function 10", "Input Function 11",
        "Input Function 12", "Input Function 13", "Input Function 14", "Input Function 15", "Input Function 16", "Input Function 17",
        "Input Function 18", "Input Function 19", "Input Function 20", "Input Function 21", "Input Function 22", "Input Function 23",
        "Input Function 24", "Input Function 25", "Input Function 26", "Input Function 27"}

    ' HEM750.New points Input_C/_TW/_E at the Input_NoSync arrays; until then they are copies.
    Public Input_C() As String = CType(Input_NoSync_C.Clone(), String())
    Public Input_TW() As String = CType(Input_NoSync_TW.Clone(), String())
    Public Input_E() As String = CType(Input_NoSync_E.Clone(), String())

    ' Output functions, the value of 3800 + 2n-1 输出口n设置 and of the 与/或输出内容 registers. 67 entries
    ' (0 to 66): the defaults of outputs 1-10 are 35, 36, 37, 38, 31, 48, 63, 64, 65, 66 (Initvalue_750).
    ' 26 is the remotely switched output: frmWatch1 shows the remote on/off buttons only for 26.
    ' Other functions have no name in the code (32, 47 and 48 are alarm outputs lit inverted by
    ' Common_750.SetLedOutPut, but the code does not tell them apart).
    Public Output_NoSync_C() As String = {
        "输出功能0", "输出功能1", "输出功能2", "输出功能3", "输出功能4", "输出功能5",
        "输出功能6", "输出功能7", "输出功能8", "输出功能9", "输出功能10", "输出功能11",
        "输出功能12", "输出功能13", "输出功能14", "输出功能15", "输出功能16", "输出功能17",
        "输出功能18", "输出功能19", "输出功能20", "输出功能21", "输出功能22", "输出功能23",
        "输出功能24", "输出功能25", "遥控输出", "输出功能27", "输出功能28", "输出功能29",
        "输出功能30", "输出功能31", "输出功能32", "输出功能33", "输出功能34", "输出功能35",
        "输出功能36", "输出功能37", "输出功能38", "输出功能39", "输出功能40", "输出功能41",
        "输出功能42", "输出功能43", "输出功能44", "输出功能45", "输出功能46", "输出功能47",
        "输出功能48", "输出功能49", "输出功能50", "输出功能51", "输出功能52", "输出功能53",
        "输出功能54", "输出功能55", "输出功能56", "输出功能57", "输出功能58", "输出功能59",
        "输出功能60", "输出功能61", "输出功能62", "输出功能63", "输出功能64", "输出功能65",
        "输出功能66"}
    Public Output_NoSync_TW() As String = {
        "輸出功能0", "輸出功能1", "輸出功能2", "輸出功能3", "輸出功能4", "輸出功能5",
        "輸出功能6", "輸出功能7", "輸出功能8", "輸出功能9", "輸出功能10", "輸出功能11",
        "輸出功能12", "輸出功能13", "輸出功能14", "輸出功能15", "輸出功能16", "輸出功能17",
        "輸出功能18", "輸出功能19", "輸出功能20", "輸出功能21", "輸出功能22", "輸出功能23",
        "輸出功能24", "輸出功能25", "遙控輸出", "輸出功能27", "輸出功能28", "輸出功能29",
        "輸出功能30", "輸出功能31", "輸出功能32", "輸出功能33", "輸出功能34", "輸出功能35",
        "輸出功能36", "輸出功能37", "輸出功能38", "輸出功能39", "輸出功能40", "輸出功能41",
        "輸出功能42", "輸出功能43", "輸出功能44", "輸出功能45", "輸出功能46", "輸出功能47",
        "輸出功能48", "輸出功能49", "輸出功能50", "輸出功能51", "輸出功能52", "輸出功能53",
        "輸出功能54", "輸出功能55", "輸出功能56", "輸出功能57", "輸出功能58", "輸出功能59",
        "輸出功能60", "輸出功能61", "輸出功能62", "輸出功能63", "輸出功能64", "輸出功能65",
        "輸出功能66"}
    Public Output_NoSync_E() As String = {
        "Output Function 0", "Output Function 1", "Output Function 2", "Output Function 3", "Output Function 4", "Output Function 5",
        "Output Function 6", "Output Function 7", "Output Function 8", "Output Function 9", "Output Function 10", "Output Function 11",
        "Output Function 12", "Output Function 13", "Output Function 14", "Output Function 15", "Output Function 16", "Output Function 17",
        "Output Function 18", "Output Function 19", "Output Function 20", "Output Function 21", "Output Function 22", "Output Function 23",
        "Output Function 24", "Output Function 25", "Remote Control Output", "Output Function 27", "Output Function 28", "Output Function 29",
        "Output Function 30", "Output Function 31", "Output Function 32", "Output Function 33", "Output Function 34", "Output Function 35",
        "Output Function 36", "Output Function 37", "Output Function 38", "Output Function 39", "Output Function 40", "Output Function 41",
        "Output Function 42", "Output Function 43", "Output Function 44", "Output Function 45", "Output Function 46", "Output Function 47",
        "Output Function 48", "Output Function 49", "Output Function 50", "Output Function 51", "Output Function 52", "Output Function 53",
        "Output Function 54", "Output Function 55", "Output Function 56", "Output Function 57", "Output Function 58", "Output Function 59",
        "Output Function 60", "Output Function 61", "Output Function 62", "Output Function 63", "Output Function 64", "Output Function 65",
        "Output Function 66"}

    ' HEM750.New points Output_C/_TW/_E at the Output_NoSync arrays; until then they are copies.
    Public Output_C() As String = CType(Output_NoSync_C.Clone(), String())
    Public Output_TW() As String = CType(Output_NoSync_TW.Clone(), String())
    Public Output_E() As String = CType(Output_NoSync_E.Clone(), String())

    ' 有效类型 of an output (3800: 输出口n有效类型, 与/或输出有效类型). 2 entries: defaults 0, and
    ' Common_750.SetLedOutPut treats type 1 as inverted. The code names neither.
    Public OutputAndAV_C() As String = {
        "类型0", "类型1"}
    Public OutputAndAV_TW() As String = {
        "類型0", "類型1"}
    Public OutputAndAV_E() As String = {
        "Type 0", "Type 1"}

    ' Alarm action codes (开路动作, 报警动作 of the sensors; same codes as the 动作类型 registers of 2100
    ' and 4100). 5 entries (0 to 4): the defaults use 0, 1 and 4. The code does not name the codes.
    Public SensorAction_C() As String = {
        "动作0", "动作1", "动作2", "动作3", "动作4"}
    Public SensorAction_TW() As String = {
        "動作0", "動作1", "動作2", "動作3", "動作4"}
    Public SensorAction_E() As String = {
        "Action 0", "Action 1", "Action 2", "Action 3", "Action 4"}

    ' Maintenance actions (4500: 维护n时间到动作类型, 预警A/B动作). Defaults are all 0; 5 entries, the
    ' same action codes as SensorAction, since these are 动作类型 registers like the alarm actions.
    Public Action_C() As String = {
        "动作0", "动作1", "动作2", "动作3", "动作4"}
    Public Action_TW() As String = {
        "動作0", "動作1", "動作2", "動作3", "動作4"}
    Public Action_E() As String = {
        "Action 0", "Action 1", "Action 2", "Action 3", "Action 4"}

    ' Licence-term action (9050 授权期限动作), indexed by JZCSData(50). 2 entries: Frm_Calibrate selects
    ' entry 0; the code gives no other value or name, and a choice list needs at least two.
    Public DeadlineAction_C() As String = {
        "动作0", "动作1"}
    Public DeadlineAction_TW() As String = {
        "動作0", "動作1"}
    Public DeadlineAction_E() As String = {
        "Action 0", "Action 1"}

    ' Programmable sensor type (2500 + 50(n-1), 传感器n类型). 6 entries (0 to 5): Frm_Sensor_1_5 names 0-3
    ' (0 不使用, 1 温度, 2 压力, 3 液位) and handles index 5 in ReadValue/WriteValue (unit forced to 0).
    Public SensorType_C() As String = {
        "不使用", "温度", "压力", "液位", "类型4", "类型5"}
    Public SensorType_TW() As String = {
        "不使用", "溫度", "壓力", "液位", "類型4", "類型5"}
    Public SensorType_E() As String = {
        "Not Used", "Temperature", "Pressure", "Level", "Type 4", "Type 5"}

    ' Curve lists of the 曲线类型 register (2500 + 50(n-1) + 1). All curve lists have 10 entries (0 to 9):
    ' the defaults reach 9 (sensors 1, 2, 7, 8), the pages swap between these lists on the same
    ' register value (ComboBox7 handlers keep the index), and Frm_Sensor_1_5 shows the same register
    ' through whichever list the sensor type selects. The code does not name the curves.
    Public TemperatureCureTypeRIU_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public TemperatureCureTypeRIU_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public TemperatureCureTypeRIU_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Temperature curves, resistance input. 10 entries, see TemperatureCureTypeRIU.
    Public TemperatureCureTypeRes_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public TemperatureCureTypeRes_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public TemperatureCureTypeRes_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Pressure curves. 10 entries, see TemperatureCureTypeRIU.
    Public PressureCureTypeRIU_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public PressureCureTypeRIU_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public PressureCureTypeRIU_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Pressure curves, resistance input. 10 entries, see TemperatureCureTypeRIU.
    Public PressureCureTypeRes_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public PressureCureTypeRes_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public PressureCureTypeRes_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Level curves. 10 entries, see TemperatureCureTypeRIU.
    Public LevelCureTypeRIU_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public LevelCureTypeRIU_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public LevelCureTypeRIU_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Level curves, resistance input. 10 entries, see TemperatureCureTypeRIU.
    Public LevelCureTypeRes_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public LevelCureTypeRes_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public LevelCureTypeRes_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Curves for current inputs. 10 entries, see TemperatureCureTypeRIU.
    Public SensorCureTypeI_C() As String = {
        "曲线0", "曲线1", "曲线2", "曲线3", "曲线4", "曲线5",
        "曲线6", "曲线7", "曲线8", "曲线9"}
    Public SensorCureTypeI_TW() As String = {
        "曲線0", "曲線1", "曲線2", "曲線3", "曲線4", "曲線5",
        "曲線6", "曲線7", "曲線8", "曲線9"}
    Public SensorCureTypeI_E() As String = {
        "Curve 0", "Curve 1", "Curve 2", "Curve 3", "Curve 4", "Curve 5",
        "Curve 6", "Curve 7", "Curve 8", "Curve 9"}

    ' Pressure unit (单位设置). 3 entries: the pages handle exactly the texts "MPa", "bar" and "psi"
    ' (Select Case on ComboBox.Text), so the texts are the same in every language; default 0 is MPa,
    ' the unit the editors start in.
    Public PressureUnit_C() As String = {
        "MPa", "bar", "psi"}
    Public PressureUnit_TW() As String = {
        "MPa", "bar", "psi"}
    Public PressureUnit_E() As String = {
        "MPa", "bar", "psi"}

    ' Temperature unit (单位设置). The pages pass TempUnit_C for all three languages. 2 entries: default
    ' 0 is °C, the editors' unit; the editors also show °F.
    Public TempUnit_C() As String = {
        "°C", "°F"}
    Public TempUnit_TW() As String = {
        "°C", "°F"}
    Public TempUnit_E() As String = {
        "°C", "°F"}

    ' Sensor link (2500 block, offsets 612 发动机水温传感器关联 and 613 发动机油压传感器关联).
    ' 5 entries (0 to 4): defaults 1 and 2; the pages choose the curve list by 0-2, 3 and any other
    ' value, so 4 makes the last branch reachable. The code does not name the links.
    Public CorrelateSensorSet_C() As String = {
        "关联0", "关联1", "关联2", "关联3", "关联4"}
    Public CorrelateSensorSet_TW() As String = {
        "關聯0", "關聯1", "關聯2", "關聯3", "關聯4"}
    Public CorrelateSensorSet_E() As String = {
        "Correlate 0", "Correlate 1", "Correlate 2", "Correlate 3", "Correlate 4"}

    ' Gearbox type (4100 变速箱类型). Default 0; the code gives no other value or name. 2 entries, the
    ' least a choice list needs.
    Public 变速箱类型_C() As String = {
        "类型0", "类型1"}
    Public 变速箱类型_TW() As String = {
        "類型0", "類型1"}
    Public 变速箱类型_E() As String = {
        "Type 0", "Type 1"}

    ' Maintenance timing mode (4500 维护n计时方式). Default 0. 2 entries: the page edits both a run
    ' time (维护n时间设置) and a date (维护n年/月/日); the code does not say which code is which.
    Public ClockType_C() As String = {
        "方式0", "方式1"}
    Public ClockType_TW() As String = {
        "方式0", "方式1"}
    Public ClockType_E() As String = {
        "Mode 0", "Mode 1"}

    ' Power-on mode (2300 上电模式). Default 0; the code gives no other value or name. 2 entries.
    Public 上电模式_C() As String = {
        "模式0", "模式1"}
    Public 上电模式_TW() As String = {
        "模式0", "模式1"}
    Public 上电模式_E() As String = {
        "Mode 0", "Mode 1"}

    ' Controller language (2300 语言选择). Default 0; the code names no language code. 2 entries.
    Public 语言选择_C() As String = {
        "语言0", "语言1"}
    Public 语言选择_TW() As String = {
        "語言0", "語言1"}
    Public 语言选择_E() As String = {
        "Language 0", "Language 1"}

    ' RS485 baud rate (2300 RS485_1/2波特率). 5 entries: a comment in Initvalue_750 lists the codes
    ' 0 9600, 1 14400, 2 19200, 3 38400, 4 4800; RS485_1 defaults to 4.
    Public 波特率_C() As String = {
        "9600", "14400", "19200", "38400", "4800"}
    Public 波特率_TW() As String = {
        "9600", "14400", "19200", "38400", "4800"}
    Public 波特率_E() As String = {
        "9600", "14400", "19200", "38400", "4800"}

    ' RS485 parity (2300 RS485_1/2校验位). Default 0; the code names no code. 3 entries.
    Public 校验位_C() As String = {
        "校验0", "校验1", "校验2"}
    Public 校验位_TW() As String = {
        "校驗0", "校驗1", "校驗2"}
    Public 校验位_E() As String = {
        "Parity 0", "Parity 1", "Parity 2"}

    ' RS485 stop bits (2300 RS485_1/2停止位). Default 0; the code names no code. 2 entries.
    Public 停止位_C() As String = {
        "停止位0", "停止位1"}
    Public 停止位_TW() As String = {
        "停止位0", "停止位1"}
    Public 停止位_E() As String = {
        "Stop Bits 0", "Stop Bits 1"}

    ' Active type of an input (3500 输入口n有效类型). Defaults 0; the code names none. 2 entries.
    Public 输入有效类型_C() As String = {
        "类型0", "类型1"}
    Public 输入有效类型_TW() As String = {
        "類型0", "類型1"}
    Public 输入有效类型_E() As String = {
        "Type 0", "Type 1"}

    ' Active range of an input (3500 输入口n有效范围). Defaults 0; the code names none. 4 entries.
    Public 输入有效范围_C() As String = {
        "范围0", "范围1", "范围2", "范围3"}
    Public 输入有效范围_TW() As String = {
        "範圍0", "範圍1", "範圍2", "範圍3"}
    Public 输入有效范围_E() As String = {
        "Range 0", "Range 1", "Range 2", "Range 3"}

    ' Speed-adjust stable object (4000 调速稳定对象). Default 0; the code names none. 2 entries.
    Public 调速稳定对象_C() As String = {
        "对象0", "对象1"}
    Public 调速稳定对象_TW() As String = {
        "對象0", "對象1"}
    Public 调速稳定对象_E() As String = {
        "Object 0", "Object 1"}

    ' Speed-adjust interface (4000 调速接口类型). Default 0; the page has GOV voltage and speed relay
    ' settings, but the code does not say which code is which. 2 entries.
    Public 调速接口类型_C() As String = {
        "类型0", "类型1"}
    Public 调速接口类型_TW() As String = {
        "類型0", "類型1"}
    Public 调速接口类型_E() As String = {
        "Type 0", "Type 1"}

End Module
