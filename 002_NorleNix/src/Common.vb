Imports System.IO.Ports

''' <summary>
''' What every controller part shares: the serial link, the job flags of the work loop, the
''' language, the main window's controls and the helpers the loop reports through. A controller
''' (such as HEM750) inherits it and overrides the six Overridable members.
''' </summary>
Public Class Common

    Public Delegate Sub De_MsgboxShow(ByVal msg As String)
    Public Delegate Sub De_ProgressBarShow(ByVal value As Integer)
    Public Delegate Sub De_Set_fr_From()
    Public Delegate Sub De_ChangeTreeview()

    ''' <summary>
    ''' One value per language; the files spell each one in several ways, so every spelling is a
    ''' member with its language's value.
    ''' </summary>
    Public Enum _Language
        简体中文 = 0
        _简体中文 = 0
        Chinese = 0
        C = 0
        SimpChinese = 0
        cn = 0
        繁体中文 = 1
        _繁体中文 = 1
        TW = 1
        TAIWAN = 1
        Taiwanese = 1
        TradChinese = 1
        TradionalChinese = 1
        ChineseT = 1
        English = 2
    End Enum

    ''' <summary>
    ''' The work loop's requests (set by the pages and the main window, served by Main_Cycle) and
    ''' the Modbus function codes.
    ''' </summary>
    Public Class ComCmd
        Public Const em1_ReadState As Byte = 1
        Public Const em3_ReadPara As Byte = 3
        Public Const em4_ReadTestInfo As Byte = 4
        Public Const em5_WriteTestInfo As Byte = 5
        Public Const em6_WritePara As Byte = 6
        Public Const em9_WritePic As Byte = 9
        Public Const em10_WritePic As Byte = 10

        Public Shared RConfig As Boolean
        Public Shared WConfig As Boolean
        Public Shared RMonitorConfig As Boolean
        Public Shared RMonitorConfigEngineType As Boolean
        Public Shared RTimeByteData As Boolean
        Public Shared ReadEventLog As Boolean
        Public Shared ClrEventLog As Boolean
        Public Shared ReadMoreEventLog_Big As Boolean
        Public Shared ReadMoreEventLog_Small As Boolean
        Public Shared ClrMoreEventLog As Boolean
        Public Shared ReadJZData As Boolean
        Public Shared ReadUcode As Boolean
        Public Shared WriteChars As Boolean
        Public Shared WriteClearFlash As Boolean
        Public Shared WriteLangString As Boolean
        Public Shared WritePicture As Boolean
        ''' <summary>First register of a pending calibration write; 0 means nothing pending.</summary>
        Public Shared WriteJZData As Integer
        ''' <summary>1-based remote command number; 0 means nothing pending.</summary>
        Public Shared RemoteControl As Integer
        Public Shared RData As Integer
        Public Shared times As Integer
    End Class

    Public Shared Language As _Language = _Language.简体中文
    Public Shared fr As Form
    Public Shared Frm_MDI As Form
    Public Shared TopLable As Label
    Public Shared LableModeName As Label
    Public Shared ProgressBar As ProgressBar
    Public Shared ProBarCurrentValue As Integer
    Public Shared ReadValueFlag As Boolean
    Public Shared WorkNum As Integer
    Public Shared ModAddr As Byte = 1
    Public Shared COM As New SerialPort
    Public Shared _BaudRate As Integer = 9600
    Public Shared _Parity As Parity = Parity.None
    Public Shared USB_Com As Boolean
    Public Shared TCP_IP As Boolean
    Public Shared TestConnect As Boolean
    ''' <summary>The TCP link's client; nothing selects TCP, so it stays Nothing.</summary>
    Public Shared TCPClient As ModbusTcpClient
    Public Shared YzCode As Byte
    Public Shared Com_Err As Boolean = True
    Public Shared Com_Hold As Boolean
    Public Shared ComData_Err As Boolean
    Public Shared Com_Refresh As Boolean
    Public Shared ContrConfigName As String = ""
    Public Shared ContrMonitorName As String = ""
    Public Shared RemoteContorlFlag As Integer
    Public Shared RemoteContorlValue As Integer
    Public Shared JZCSFlag As Boolean
    Public Shared 公共停机报警 As Boolean
    Public Shared 公共散热停机报警 As Boolean
    Public Shared 公共故障怠速报警 As Boolean
    Public Shared 公共警告报警 As Boolean
    ''' <summary>(0,0) user password, (0,1) its level, (1,0) engineer password; as stored.</summary>
    Public Shared OperatePW(1, 1) As String
    Public Shared OperatePower As Integer
    ''' <summary>While True the main window must not close (a configuration write runs).</summary>
    Public Shared ExitLocked As Boolean

    Public Shared CRCH As Byte = &HFF
    Public Shared CRCL As Byte = &HFF

    ''' <summary>
    ''' Adds one byte to the Modbus CRC-16 held in CRCH/CRCL (both start at &amp;HFF; the
    ''' reflected polynomial &amp;HA001; CRCL goes on the wire first).
    ''' </summary>
    Public Shared Sub Calc_CRC(ByVal b As Byte)
        Dim crc As Integer = (CInt(CRCH) << 8) Or CRCL
        crc = crc Xor b
        For i As Integer = 1 To 8
            If (crc And 1) <> 0 Then
                crc = (crc >> 1) Xor &HA001
            Else
                crc = crc >> 1
            End If
        Next
        CRCH = CByte(crc >> 8)
        CRCL = CByte(crc And &HFF)
    End Sub

    ''' <summary>-1 hides the progress bar; 0 to 100 shows that value.</summary>
    Public Shared Sub ProgressBarShow(ByVal value As Integer)
        If value >= 0 Then ProBarCurrentValue = Math.Min(value, 100)
        If ProgressBar Is Nothing Then Return
        If value < 0 Then
            ProgressBar.Visible = False
        Else
            ProgressBar.Value = ProBarCurrentValue
            ProgressBar.Visible = True
        End If
    End Sub

    ''' <summary>The work loop's result messages; the main window shows them.</summary>
    Public Shared Event Ev_MsgboxShow As De_MsgboxShow

    Public Shared Sub MsgboxShow(ByVal msg As String)
        debugPrint(msg)
        RaiseEvent Ev_MsgboxShow(msg)
    End Sub

    Public Shared Sub ExitButtonShow(ByVal flag As Boolean)
        ExitLocked = flag
    End Sub

    Public Shared Sub SetLabelText(ByVal lbl As Label, ByVal text As String)
        If lbl IsNot Nothing Then lbl.Text = text
    End Sub

    ''' <summary>Makes the open page reload from the tables, as LoadFile does.</summary>
    Public Shared Sub FromRefresh()
        If fr Is Nothing Then Return
        fr.Visible = False
        fr.Visible = True
    End Sub

    Public Shared Sub debugPrint(ByVal msg As String, Optional ByVal flag As Boolean = False)
        Trace.WriteLine(msg)
    End Sub

    Public Overridable Sub LoadTree(ByRef TV As TreeView)
    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As TreeViewEventArgs)
    End Sub

    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    ''' <summary>Keeps the serial link open; a controller's cycle calls this first.</summary>
    Public Overridable Sub Main_Cycle()
        If USB_Com Or TCP_IP Then Return
        If Not COM.IsOpen Then
            Try
                COM.Open()
            Catch ex As Exception
                debugPrint("Open " & COM.PortName & ": " & ex.Message)
            End Try
        End If
        Com_Err = Not COM.IsOpen
    End Sub

    Public Overridable Function ConvertConfigFile(ByVal Filename As String, ByVal tempStr As String) As Boolean
        Return False
    End Function

End Class
