Imports System.BitConverter

Public Class SharedFun

    ''' <summary>
    ''' 调整下拉列表项的宽度
    ''' </summary>
    ''' <param name="Com"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        '设置下拉列表宽度
        Dim tempWidth As Int16
        Dim maxWidth As Int16
        Dim temgraphics As Graphics
        Dim tempfont As Font
        Dim grWidth As Int32


        ' Starts from the current width, so the drop-down list can widen but never shrink.
        maxWidth = Com.DropDownWidth
        tempWidth = 0

        tempfont = Com.Font
        temgraphics = Com.CreateGraphics()
        '下拉菜单有滚动条
        grWidth = IIf(Com.Items.Count > Com.MaxDropDownItems, System.Windows.Forms.SystemInformation.VerticalScrollBarWidth, 0)
        Try
            ' A non-string item throws a cast error. The Catch still applies the widest width
            ' found so far, and Finally always disposes the Graphics.
            For Each tempstr As String In Com.Items
                If Not tempstr Is Nothing Then
                    tempWidth = temgraphics.MeasureString(tempstr.ToString().Trim(), tempfont).Width + grWidth
                    If maxWidth < tempWidth Then
                        maxWidth = tempWidth
                    End If
                End If
            Next
            Com.DropDownWidth = maxWidth
        Catch ex As Exception
            Com.DropDownWidth = maxWidth
        Finally
            temgraphics.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Clears the list before adding the array for the current language. The arrays need not have
    ''' equal lengths.
    ''' </summary>
    Public Shared Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        Combo.Items.Clear()
        If Language = _Language.简体中文 Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.繁体中文 Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

    ''' <summary>
    ''' Sentinels are checked on the raw value before sign reinterpretation. Point 1 to 3 divides by
    ''' 10, 100 or 1000, and any other Point gives a plain integer. For example, 65436 becomes -100,
    ''' which with Point 1 gives "-10.0".
    ''' </summary>
    Public Shared Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal Unit As String = "") As String

        If monitorValue = 32767 Then
            Return "++++"
        End If

        If monitorValue = 32766 Then
            Return "####"
        End If

        If Point = 1 Then
            Return Format(Cint16(monitorValue) / 10, "0.0") + Unit
        ElseIf Point = 2 Then
            Return Format(Cint16(monitorValue) / 100, "0.00") + Unit
        ElseIf Point = 3 Then
            Return Format(Cint16(monitorValue) / 1000, "0.000") + Unit
        Else
            Return Cint16(monitorValue) & Unit
        End If

    End Function

    ''' <summary>
    ''' Flag 1 returns Celsius only. Otherwise Fahrenheit is computed from the unscaled signed
    ''' value, so 25 gives "25°C , 77°F". A sentinel value is repeated in both parts.
    ''' </summary>
    Public Shared Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return GetMonitorValue(TempValue) + " " + ChrW(176) + "C"
        End If

        If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Then
            Return GetMonitorValue(TempValue) + ChrW(176) + "C , " + GetMonitorValue(TempValue) + ChrW(176) + "F"
        Else
            Return GetMonitorValue(TempValue) + ChrW(176) + "C , " + Format(32 + Cint16(TempValue) * 1.8, "0") + ChrW(176) + "F"
        End If
    End Function

    ''' <summary>
    ''' kPa is shown as an integer. Bar is the raw value divided by 100 and psi is the raw value
    ''' times 0.145, both using the unsigned value. For example, 250 gives "250kPa , 2.50 bar ,
    ''' 36.25 psi". ShortFlag keeps one decimal instead of two.
    ''' </summary>
    Public Shared Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        If Flag = 1 Then
            Return GetMonitorValue(PressValue) + " kPa"
        End If

        If GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Then
            Return GetMonitorValue(PressValue) + "kPa" + " , " + GetMonitorValue(PressValue) + " bar , " + GetMonitorValue(PressValue) + " psi"
        Else

            If ShortFlag Then
                Return GetMonitorValue(PressValue) + "kPa" + " , " + Format(PressValue / 100, "0.0") + " bar , " + Format(PressValue * 0.145, "0.0") + " psi"
            Else
                Return GetMonitorValue(PressValue) + "kPa" + " , " + Format(PressValue / 100, "0.00") + " bar , " + Format(PressValue * 0.145, "0.00") + " psi"
            End If

        End If
    End Function
    ''' <summary>
    ''' The raw value carries two implied decimals of MPa. For example, 150 gives "1.50MPa , 15.00
    ''' bar , 217.50 psi".
    ''' </summary>
    Public Shared Function GetPressMPaValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        If Flag = 1 Then
            Return GetMonitorValue(PressValue, 2) + " MPa"
        End If

        If GetMonitorValue(PressValue, 2) = "++++" Or GetMonitorValue(PressValue, 2) = "####" Then
            Return GetMonitorValue(PressValue, 2) + "MPa" + " , " + GetMonitorValue(PressValue, 2) + " bar , " + GetMonitorValue(PressValue, 2) + " psi"
        Else

            If ShortFlag Then
                Return GetMonitorValue(PressValue, 2) + "MPa" + " , " + Format(PressValue / 10, "0.0") + " bar , " + Format(PressValue * 1.45, "0.0") + " psi"
            Else
                Return GetMonitorValue(PressValue, 2) + "MPa" + " , " + Format(PressValue / 10, "0.00") + " bar , " + Format(PressValue * 1.45, "0.00") + " psi"
            End If

        End If
    End Function
    Public Shared Function GetLevelValue(ByVal LevelValue As UInt16) As String
        Return GetMonitorValue(LevelValue) + " %"
    End Function

    ''' <summary>
    ''' Two's-complement reinterpretation: 65535 gives -1 and 32768 gives -32768. Cuint16 is the
    ''' inverse.
    ''' </summary>
    Public Shared Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= 32768 Then
            Return Data - 65536
        Else
            Return Data
        End If
    End Function

    Public Shared Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then
            Return 65536 + Data
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Same reinterpretation at 32 bits: 4294967295 gives -1. CUint32 is the inverse.
    ''' </summary>
    Public Shared Function Cint32(ByVal Data As UInt32) As Int32
        If Data >= 2147483648 Then
            Return Data - 4294967296
        Else
            Return Data
        End If
    End Function
    Public Shared Function CUint32(ByVal Data As Int32) As UInt32
        If Data < 0 Then
            Return (4294967296 + Data)
        Else
            Return Data
        End If
    End Function

    ''' <summary>
    ''' Joins high and low halves into a signed 32-bit value as text, so H16=1, L16=2 gives "65538".
    ''' Unless OnlyValue is set, H16=&amp;H7FFF with L16=&amp;HFFFF returns "++++" and a low half of
    ''' &amp;HFFFE returns "####".
    ''' </summary>
    Public Shared Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional OnlyValue As Boolean = False) As String
        If (CInt(H16) << 16) + L16 = Int32.MaxValue And OnlyValue = False Then
            Return "++++"
        ElseIf (CInt(H16) << 16) + L16 = Int32.MaxValue - 1 And OnlyValue = False Then
            Return "####"
        Else
            Return (CInt(H16) << 16) + L16
        End If
    End Function

    ''' <summary>
    ''' Unsigned join: H16=1, L16=0 gives 65536.
    ''' </summary>
    Public Shared Function CU16toU32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        Return (CUInt(H16) << 16) + L16
    End Function

    ''' <summary>
    ''' An index outside the selected array is caught and returns "******" instead of throwing.
    ''' </summary>
    Public Shared Function GetLanString(ByVal Index As UInt16, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String) As String
        Try
            If Language = _Language.简体中文 Then
                Return Str_C(Index)
            ElseIf Language = _Language.繁体中文 Then
                Return Str_TW(Index)
            Else
                Return Str_E(Index)
            End If
        Catch ex As Exception
            Return "******"
        End Try
    End Function


    ''' <summary>
    ''' The bit number is masked to 0 to 15, so d1=17 tests bit 1. D=5, d1=2 gives True. BitUshortN
    ''' below behaves the same.
    ''' </summary>
    Public Shared Function BitByteN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        If CType(CType(D, UInt16) >> (d1 And &HF), UInt16) And 1 Then
            Return True
        Else
            Return False
        End If
    End Function


    Public Shared Function BitUshortN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        If CType(CType(D, UInt16) >> (d1 And 15), UInt16) And 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits preceded by a space, so {10, 255} gives " 0A FF"
    ''' with a leading space. Null or empty input gives "".
    ''' </summary>
    Public Shared Function ByteArray2HexString(ByVal data As Byte()) As String
        Dim strResult As String = ""
        Dim strHex As String = ""
        If Not data Is Nothing AndAlso data.Length > 0 Then
            For Each item As Byte In data
                strHex = Hex(item)
                If strHex.Length = 1 Then
                    strHex = "0" & strHex
                End If
                strResult = strResult & " " & strHex
            Next
        End If
        Return strResult
    End Function

    Public Enum Add_Cut
        进位
        截取
    End Enum

    ''' <summary>
    ''' Keeps 0, 1 or 2 decimals, either rounding up any remainder (进位) or truncating (截取). Any
    ''' other point returns SourceNum unchanged as text.
    ''' </summary>
    Public Shared Function GetDoubleNum(ByVal SourceNum As Double, Optional ByVal point As Byte = 1, Optional ByVal Flag As Add_Cut = Add_Cut.进位) As String
        Dim temp As Double
        If point = 0 Then       '保留0位小数
            ' Fix moves toward zero, so a negative value is never rounded up: -2.5 gives -2 under
            ' 进位.
            temp = Fix(SourceNum)
            If Flag = Add_Cut.进位 Then


                If SourceNum - temp > 0 Then
                    Return temp + 1
                Else
                    Return temp
                End If
            Else
                Return Format(temp, "0")
            End If

        ElseIf point = 1 Then   '保留1位小数
            ' CLng first rounds the value scaled by 100, then integer division drops one digit.
            ' For 2.34 this gives 2.3, which becomes "2.4" under 进位 and "2.3" under 截取.
            temp = (CLng(SourceNum * 100) \ 10) / 10
            If Flag = Add_Cut.进位 Then

                If SourceNum - temp > 0 Then
                    Return Format(temp + 0.1, "0.0")
                Else
                    Return Format(temp, "0.0")
                End If

            Else
                Return Format(temp, "0.0")
            End If

        ElseIf point = 2 Then   '保留2位小数
            ' Same scheme one digit further: 1.234 gives 1.23, which becomes "1.24" under 进位.
            temp = (CLng(SourceNum * 1000) \ 10) / 100
            If Flag = Add_Cut.进位 Then

                If SourceNum - temp > 0 Then
                    Return Format(temp + 0.01, "0.00")
                Else
                    Return Format(temp, "0.00")
                End If
            Else
                Return Format(temp, "0.00")
            End If
        Else
            Return SourceNum
        End If
    End Function

    ''' <summary>
    ''' Zero parts are omitted and the text keeps a trailing space: 1505 gives "1d 1h 5min ".
    ''' Negative input makes every part negative, so the result is "".
    ''' </summary>
    Public Shared Function DisplayTime_min(ByVal mins As Int32) As String
        If mins = 0 Then Return "0min"

        Dim day As Integer, hour As Integer, min As Integer

        min = mins Mod 60
        hour = (mins \ 60) Mod 24
        day = mins \ 1440

        Dim tempStr As String = ""

        If day > 0 Then
            tempStr = day & "d "
        End If
        If hour > 0 Then
            tempStr = tempStr & hour & "h "
        End If
        If min > 0 Then
            tempStr = tempStr & min & "min "
        End If

        Return tempStr
    End Function

    ''' <summary>
    ''' Same scheme in seconds: 3661 gives "1h 1min 1s ".
    ''' </summary>
    Public Shared Function DisplayTime_sec(ByVal secs As Int32) As String
        If secs = 0 Then Return "0s"

        Dim day As Integer, Hour As Integer, min As Integer, sec As Integer

        sec = secs Mod 60
        min = (secs \ 60) Mod 60
        Hour = (secs \ 3600) Mod 24
        day = secs \ 86400

        Dim tempStr As String = ""

        If day > 0 Then
            tempStr = day & "d "
        End If
        If Hour > 0 Then
            tempStr = tempStr & Hour & "h "
        End If
        If min > 0 Then
            tempStr = tempStr & min & "min "
        End If
        If sec > 0 Then
            tempStr = tempStr & sec & "s "
        End If
        Return tempStr
    End Function

End Class
