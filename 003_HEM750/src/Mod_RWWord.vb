' Keeps a device's custom character table and menu strings in its flash in step with text entered
' on the PC. WriteZiKu and string_Conversion_A encode text: characters below a code threshold stay
' single bytes, while others are appended once to ZK.StrWord and replaced by a two-byte token of
' 64000 plus their index, which string_Conversion_B decodes. WriteUcode, WriteFlashZK and
' WriteFlashString store StrWord's code units, their glyphs from GetZiku, and ZK.MenuString, each
' in its own flash region and in StrWord order. Every flash access goes through ReadWriteZiKu, and
' when it fails the caller sets Common.WorkNum to 0 and stops. SetSelfDefineStr builds alarm texts
' from configured names.
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports NorleNix

Module Mod_RWWord

    ''' <summary>
    ''' The members used in this module are all Shared, so every method here reads and writes one
    ''' common copy of this state.
    ''' </summary>
    Public Structure ZK

        ''' <summary>
        ''' Hex text of the menu entries, built by WriteZiKu 40 digits (20 bytes) per entry and sent
        ''' whole by WriteFlashString.
        ''' </summary>
        Shared MenuString As String
        ''' <summary>
        ''' Ordered set of characters that need downloaded glyphs. A character's 1-based position k
        ''' is the index in its token, the k-th code unit written by WriteUcode and the k-th glyph
        ''' written by WriteFlashZK, so reordering or removing entries would change what existing
        ''' tokens decode to.
        ''' </summary>
        Shared StrWord As String
        ''' <summary>
        ''' Built by WriteUcode from StrWord: four hex digits per code unit, low byte first.
        ''' </summary>
        Shared StrWordUcode As String
        ''' <summary>
        ''' When 256 or more, ClrFlashZK and WriteFlashZK leave the first 256 characters' glyphs
        ''' (6144 bytes, three pages) in place.
        ''' </summary>
        Shared StrDefaultNum As UInt16

        Shared ZK_Num_FixedHZ As Integer
        Shared ZK_Num_CountHZ As Integer


        ''' <summary>
        ''' The methods below spell these addresses as literals, so editing a constant alone moves
        ''' nothing. &amp;H803C000 to &amp;H803C800 is one 2048-byte page of code units, and
        ''' &amp;H803C800 to &amp;H803E800 is four pages of glyphs.
        ''' </summary>
        Public Const ChineseUcodeRead_Addr As UInt64 = &H4E20
        Public Const StringPosition_Addr As UInt64 = &H8038000
        Public Const ChineseUcodeWrite_Addr As UInt64 = &H803C000
        Public Const ChinesePoint_Addr As UInt64 = &H803C800
        Public Const OtherChar_Addr As UInt64 = &H803E800

        Shared WriteZiKuFlag As Boolean = True
        ''' <summary>
        ''' Together with WriteNewChinese, selects the region ClrFlashZK and WriteFlashZK touch;
        ''' WriteNewChinese is tested first, so when both are True only the glyph area is handled.
        ''' </summary>
        Shared WriteOther As Boolean = False
        Shared WStrWordUcodeFlag As Boolean
        ''' <summary>
        ''' Set True by WriteZiKu and string_Conversion_A whenever they append a character to
        ''' StrWord.
        ''' </summary>
        Shared WriteNewChinese As Boolean
        Shared WritingLang As Boolean
        Shared WritingZK As Boolean
        ''' <summary>
        ''' Hex glyph bytes waiting to be written, 48 digits per character from GetZiku.
        ''' WriteFlashZK rebuilds it in the glyph branch but sends it unchanged in the WriteOther
        ''' branch.
        ''' </summary>
        Shared ByteNum As String = ""
        Shared LanguagePath As String
        Shared LanguageNameStr As String

        ''' <summary>
        ''' True while WriteFlashZK runs; the early exits after a failed transfer return without
        ''' resetting it.
        ''' </summary>
        Shared NowWriteZK As Boolean
        Dim Reserve As Integer

    End Structure


    '擦除
    Sub ClrFlashZK()
        ' Erases the same pages that WriteFlashZK then fills, so both must see the same
        ' StrDefaultNum and flags.
        If ZK.WriteNewChinese Then
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK解锁")
            ' Function 9 with value 0 at the region start, which the debug text calls unlock.
            ' After every ReadWriteZiKu call in this module, a False result sets WorkNum to 0 and
            ' stops, leaving later pages untouched.
            If ReadWriteZiKu(0, 9, &H803C800, 0, "0") = False Then Common.WorkNum = 0 : Exit Sub

            Dim i As Integer
            For i = 0 To 3
                ' With 256 or more default characters, the first three pages (6 KB, 256 glyphs)
                ' are kept, and only &H803E000 is erased. Otherwise all four glyph pages are
                ' erased.
                If ((ZK.StrDefaultNum >= 256) And (i < 3)) Then

                Else
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK擦除")
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK擦除" & "&H803C800 + " & i & " 后2k ")
                    ' Page i starts at &H803C800 + 2048·i. The page at &H803E800, OtherChar_Addr,
                    ' is not erased here.
                    If ReadWriteZiKu(0, 9, &H803C800 + (2048 * i), 1, "0") = False Then Common.WorkNum = 0 : Exit Sub
                End If

            Next
        ElseIf ZK.WriteOther Then
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK解锁")
            ' The WriteOther region is the single 2048-byte page at &H803E800: value 0, then value
            ' 1 to erase it.
            If ReadWriteZiKu(0, 9, &H803E800, 0, "0") = False Then Common.WorkNum = 0 : Exit Sub
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK擦除")
            If ReadWriteZiKu(0, 9, &H803E800, 1, "0") = False Then Common.WorkNum = 0 : Exit Sub

        End If

    End Sub

    '写数据
    Sub WriteFlashZK()
        ZK.NowWriteZK = True
        If ZK.WriteNewChinese Then

            ' Rebuilt from scratch so it holds glyphs only for the characters written in this
            ' pass.
            ZK.ByteNum = ""
            Dim i As UInt16
            ' Characters are taken in StrWord order. When StrDefaultNum is 256 or more the first
            ' 256 are skipped, so character 257 is sent first and lands at &H803E000 = &H803C800 +
            ' 256·24. Either way glyph k sits at &H803C800 + 24·(k−1).
            For i = 1 To Len(ZK.StrWord)
                If ((ZK.StrDefaultNum >= 256) And (i <= 256)) Then
                Else
                    ZK.ByteNum = ZK.ByteNum + GetZiku(AscW(Mid(ZK.StrWord, i, 1)))
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff ").ToString + "发现新字 " & Mid(ZK.StrWord, i, 1))
                End If
            Next
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteFlashZK写汉字")
            If ZK.StrDefaultNum >= 256 Then
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK写入起始&H803C800 + 6k ")
            Else
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK写入起始&H803C800 ")
            End If

            ' Byte count is half the hex length, 24 per character, and ReadWriteZiKu splits it
            ' into chunks. Example: 300 characters with StrDefaultNum 256 give 44 glyphs, 1056
            ' bytes, written from &H803E000.
            If ReadWriteZiKu(0, 10, IIf(ZK.StrDefaultNum >= 256, &H803E000, &H803C800), Len(ZK.ByteNum) / 2, ZK.ByteNum) = False Then Common.WorkNum = 0 : Exit Sub

            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteFlashZK写汉字加锁")
            ' Locks &H803E000 and &H803E800, and with at most 256 default characters the first
            ' three pages as well.
            For i = 0 To 4
                If ((ZK.StrDefaultNum > 256) And (i < 3)) Then
                Else
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ClrFlashZK擦除")
                    If ReadWriteZiKu(0, 9, &H803C800 + (2048 * i), 2, "0") = False Then Common.WorkNum = 0 : Exit Sub
                End If
            Next
        ElseIf ZK.WriteOther Then
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteFlashZK写字符")
            ' Sends ByteNum as it stands; this branch does not build it, so ByteNum must already
            ' hold the hex data for &H803E800.
            If ReadWriteZiKu(0, 10, &H803E800, Len(ZK.ByteNum) / 2, ZK.ByteNum) = False Then Common.WorkNum = 0 : Exit Sub
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteFlashZK写字符加锁")
            If ReadWriteZiKu(0, 9, &H803E800, 2, "0") = False Then Common.WorkNum = 0 : Exit Sub

        End If
        ' Reached only when every transfer succeeded; on failure ByteNum and NowWriteZK keep their
        ' values.
        ZK.ByteNum = ""
        ZK.NowWriteZK = False
    End Sub

    ''' <summary>
    ''' Returns the 24-byte glyph for one UTF-16 code unit as 48 uppercase hex digits. Every failure
    ''' path returns 48 zeros, so callers always get a fixed-length result.
    ''' </summary>
    Function GetZiku(StrUcode As UInt16) As String

        Dim sBuilder As New System.Text.StringBuilder
        Dim NewAddr As UInt32
        Dim ByteArray(0 To 23) As Byte
        Dim N As Integer = 0
        Dim SrcFile() As String = New String(0 To 47) {}
        Dim DestFile() As String = New String(0 To 47) {}
        Dim fileLen As Int64
        Dim bs() As Byte

        Try

            ' These two code units lie below &H3000, so they are answered from fixed patterns
            ' before the range test would blank them.
            If StrUcode = &H2103 Then
                Return "020502F804020202040E8000000000000102020202010000"
            End If

            If StrUcode = &H2109 Then
                Return "0609090601FF212173070000000000000407040000000000"
            End If

            '高位
            Dim MSB As Byte = ((StrUcode And &HFF00&) / 256) And &HFF&
            '低位
            Dim LSB As Byte = ((StrUcode And &HFF&) / &H1&) And &HFF&

            ' The font file is indexed from code &H3000; lower code units, other than the two
            ' above, get a blank glyph.
            If StrUcode < &H3000 Then
                Return "000000000000000000000000000000000000000000000000"
            End If

            ' Glyphs are 24 bytes each: code &H4E00 maps to (&H4E00 − &H3000)·24 = 7680·24 =
            ' 184320.
            NewAddr = (StrUcode - &H3000) * 24

            Dim filename As String = Application.StartupPath & "\hzk12f.dat"


            If System.IO.File.Exists(filename) Then

                ' The whole file is read on every call, and WriteFlashZK calls this once per
                ' character.
                Dim fs As New FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
                fileLen = fs.Length
                ReDim bs(fileLen - 1)
                fs.Read(bs, 0, bs.Length)
                fs.Close()
                ' Only the start offset is checked; a glyph running past the end throws in the
                ' copy loop and the Catch returns zeros.
                If NewAddr >= bs.Length Then
                    Return "000000000000000000000000000000000000000000000000"
                End If

            Else
                ' The message is shown on every call, so a string of new characters shows it once
                ' per character.
                MsgBox(Common_750.Info(info_Text.缺少字库文件_请与厂家联系))
                Return "000000000000000000000000000000000000000000000000"

            End If


            Dim bs2(24 - 1) As Byte
            N = 0

            Do Until (N > 23)

                ByteArray(N) = bs(NewAddr + N)
                bs2(N) = bs(NewAddr + N)

                N += 1
            Loop

            Dim i As Byte

            For i = 0 To 23
                ' Pads single-digit Hex output with a leading zero so each byte yields exactly two
                ' digits.
                If (Len(Hex(bs2(i))) = 1) Then
                    sBuilder.Append("0" + Hex(bs2(i)))
                ElseIf (Len(Hex(bs2(i))) = 2) Then
                    sBuilder.Append(Hex(bs2(i)))
                End If
            Next i
            Return sBuilder.ToString


        Catch ex As Exception
            Return "000000000000000000000000000000000000000000000000"
        End Try

    End Function

    '中文Ucode码写入函数
    Sub WriteUcode()


        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode写入汉字的个数")
        ' The character count goes first, through Common_750.ReadWriteData with 20001, even when
        ' StrWord is empty.
        Common_750.ReadWriteData(0, 6, 20001, Len(ZK.StrWord), 0, -1, 100)

        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode写Ucode码")
        Dim x As Integer

        Dim Dest As String = ""
        Dim IntStart As Integer
        Dim IntCount As Integer
        Dim StrTemp1 As String
        ZK.StrWordUcode = ""
        For IntStart = 1 To Len(ZK.StrWord)
            ' Each code unit becomes four hex digits with its bytes swapped: &H4E2D gives "4E2D",
            ' then "2D4E", so flash holds it low byte first.
            StrTemp1 = Right("0000" & Hex(AscW(Mid(ZK.StrWord, IntStart, 1))), 4)
            StrTemp1 = Right(StrTemp1, 2) + Left(StrTemp1, 2)
            ZK.StrWordUcode = ZK.StrWordUcode + StrTemp1
        Next

        If Len(ZK.StrWordUcode) > 0 Then


            ' Pages to erase is the byte count rounded up to 2048: 1500 characters are 3000 bytes,
            ' 3000 \ 2048 = 1 with a remainder, so 2 pages. One page holds 1024 characters; beyond
            ' that the erase continues at &H803C800, where the glyphs begin.
            x = (Len(ZK.StrWordUcode) / 2) \ 2048
            If (((Len(ZK.StrWordUcode) / 2) Mod 2048 <> 0)) Then x = x + 1
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode解锁")
            If ReadWriteZiKu(0, 9, &H803C000, 0, "0") = False Then Common.WorkNum = 0 : Exit Sub
            For i = 0 To x - 1
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode擦除")
                If ReadWriteZiKu(0, 9, &H803C000 + (i * 2048), 1, "0") = False Then Common.WorkNum = 0 : Exit Sub
            Next
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode写数据")
            ' Written only after the erase loop finished; this failure also shows a message,
            ' unlike the erase and lock failures.
            If ReadWriteZiKu(0, 10, &H803C000, Len(ZK.StrWordUcode) / 2, ZK.StrWordUcode) = False Then
                MsgBox(Common_750.Info(info_Text.写入数据失败))
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff@@@@@@@@@@@@@@@@@@@@@@@@").ToString & "WriteUcode写入数据失败")
                Common.WorkNum = 0
                Exit Sub
            End If

            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "WriteUcode加锁")
            If ReadWriteZiKu(0, 9, &H803C000, 2, "0") = False Then Common.WorkNum = 0 : Exit Sub

        End If

        ' Reached on success or when StrWord is empty; failure paths exit above without clearing
        ' the flag or raising ReadUcode.
        ZK.WStrWordUcodeFlag = False
        Common.ComCmd.ReadUcode = True
    End Sub

    Sub WriteFlashString()

        Dim x As Integer
        ' \ keeps only whole pages: 3000 bytes gives 1.46, so 1; 3500 bytes gives 1.71, also 1.
        ' When there is a partial page the Else branch erases pages 0 to x, so both erase two
        ' pages.
        x = (Len(ZK.MenuString) / 2) \ 2048
        If (((Len(ZK.MenuString) / 2) Mod 2048 = 0)) Then
            ' Value 0 at the region start before any erase, as in the other regions.
            If ReadWriteZiKu(0, 9, &H8038000, 0, "0") = False Then Common.WorkNum = 0 : Exit Sub
            For i = 0 To x - 1
                If ReadWriteZiKu(0, 9, &H8038000 + (i * 2048), 1, "0") = False Then Common.WorkNum = 0 : Exit Sub
            Next
        Else

            If ReadWriteZiKu(0, 9, &H8038000, 0, "0") = False Then Common.WorkNum = 0 : Exit Sub
            For i = 0 To x - 1
                If ReadWriteZiKu(0, 9, &H8038000 + (i * 2048), 1, "0") = False Then Common.WorkNum = 0 : Exit Sub
            Next
            ' Erases the partial last page x: for 1000 bytes x is 0, so only page 0 at &H8038000
            ' is erased.
            If ReadWriteZiKu(0, 9, &H8038000 + ((x - 0) * 2048), 1, "0") = False Then Common.WorkNum = 0 : Exit Sub

        End If
        ' The whole MenuString goes in one call, which ReadWriteZiKu chunks.
        If ReadWriteZiKu(0, 10, &H8038000, Len(ZK.MenuString) / 2, ZK.MenuString) = False Then
            MsgBox(Common_750.Info(info_Text.写入数据失败))
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff@@@@@@@@@@@@@@@@@@@@@@@@").ToString & "WriteFlashString写入数据失败")
            Common.WorkNum = 0
            Exit Sub
        End If

        ' Progress -1 and the completion message follow only a successful write; MenuString is
        ' left as it is and only ByteNum is cleared.
        WorkMain_750.SetProgressBarValue(-1)
        MsgBox(Common_750.Info(info_Text.模块配置写入完成))
        ZK.ByteNum = ""

    End Sub

    Sub GetMod_string()


        ' Each name spans 10 configuration entries, the 20 bytes string_Conversion_A packs. Input
        ' names are 15 entries apart from offset 5, maintenance names 23 apart from offset 13, and
        ' sensor offsets are irregular.
        Config_string.输入口1自定义名称 = Common_750.Config2Str(BigConfig_3500, 5, 10, True).Trim
        Config_string.输入口2自定义名称 = Common_750.Config2Str(BigConfig_3500, 20, 10, True).Trim
        Config_string.输入口3自定义名称 = Common_750.Config2Str(BigConfig_3500, 35, 10, True).Trim
        Config_string.输入口4自定义名称 = Common_750.Config2Str(BigConfig_3500, 50, 10, True).Trim
        Config_string.输入口5自定义名称 = Common_750.Config2Str(BigConfig_3500, 65, 10, True).Trim
        Config_string.输入口6自定义名称 = Common_750.Config2Str(BigConfig_3500, 80, 10, True).Trim
        Config_string.输入口7自定义名称 = Common_750.Config2Str(BigConfig_3500, 95, 10, True).Trim
        Config_string.输入口8自定义名称 = Common_750.Config2Str(BigConfig_3500, 110, 10, True).Trim
        Config_string.输入口9自定义名称 = Common_750.Config2Str(BigConfig_3500, 125, 10, True).Trim

        Config_string.维护设置1自定义名称 = Common_750.Config2Str(BigConfig_4500, 13, 10, True).Trim
        Config_string.维护设置2自定义名称 = Common_750.Config2Str(BigConfig_4500, 36, 10, True).Trim
        Config_string.维护设置3自定义名称 = Common_750.Config2Str(BigConfig_4500, 59, 10, True).Trim
        Config_string.维护设置4自定义名称 = Common_750.Config2Str(BigConfig_4500, 82, 10, True).Trim
        Config_string.维护设置5自定义名称 = Common_750.Config2Str(BigConfig_4500, 105, 10, True).Trim

        Config_string.可编程传感器1自定义名称 = Common_750.Config2Str(BigConfig_2500, 240, 10, True).Trim
        Config_string.可编程传感器2自定义名称 = Common_750.Config2Str(BigConfig_2500, 290, 10, True).Trim
        Config_string.可编程传感器3自定义名称 = Common_750.Config2Str(BigConfig_2500, 440, 10, True).Trim
        Config_string.可编程传感器4自定义名称 = Common_750.Config2Str(BigConfig_2500, 540, 10, True).Trim
        Config_string.可编程传感器5自定义名称 = Common_750.Config2Str(BigConfig_2500, 590, 10, True).Trim

        '模板变更，可传感器默认字符串都是空
        SetSelfDefineStr()

    End Sub

    Sub SetSelfDefineStr()

        ' Starts from fresh copies of the default tables on every call, so a name that has become
        ' empty falls back to the default text and the default arrays are not written.
        AlarmStrMonitor_C = CType(AlarmStr_C.Clone, String())
        AlarmStrMonitor_TW = CType(AlarmStr_TW.Clone, String())
        AlarmStrMonitor_E = CType(AlarmStr_E.Clone, String())

        IndicateMonitor_C = CType(Indicate_C.Clone, String())
        IndicateMonitor_TW = CType(Indicate_TW.Clone, String())
        IndicateMonitor_E = CType(Indicate_E.Clone, String())


        ' Each programmable sensor owns four consecutive alarm slots in the order open, high, low,
        ' error: sensor 1 uses 40–43, 2 uses 44–47, 3 uses 56–59, 4 uses 64–67 and 5 uses 68–71.
        If Config_string.可编程传感器1自定义名称 <> "" Then
            AlarmStrMonitor_C(40) = Config_string.可编程传感器1自定义名称 + "开路"
            AlarmStrMonitor_TW(40) = Config_string.可编程传感器1自定义名称 + "開路"
            AlarmStrMonitor_E(40) = Config_string.可编程传感器1自定义名称 + " Open"
            AlarmStrMonitor_C(41) = Config_string.可编程传感器1自定义名称 + "高"
            AlarmStrMonitor_TW(41) = Config_string.可编程传感器1自定义名称 + "高"
            AlarmStrMonitor_E(41) = Config_string.可编程传感器1自定义名称 + " High"
            AlarmStrMonitor_C(42) = Config_string.可编程传感器1自定义名称 + "低"
            AlarmStrMonitor_TW(42) = Config_string.可编程传感器1自定义名称 + "低"
            AlarmStrMonitor_E(42) = Config_string.可编程传感器1自定义名称 + " Low"
            AlarmStrMonitor_C(43) = Config_string.可编程传感器1自定义名称 + "错误"
            AlarmStrMonitor_TW(43) = Config_string.可编程传感器1自定义名称 + "錯誤"
            AlarmStrMonitor_E(43) = Config_string.可编程传感器1自定义名称 + " Err"

        End If

        If Config_string.可编程传感器2自定义名称 <> "" Then
            AlarmStrMonitor_C(44) = Config_string.可编程传感器2自定义名称 + "开路"
            AlarmStrMonitor_TW(44) = Config_string.可编程传感器2自定义名称 + "開路"
            AlarmStrMonitor_E(44) = Config_string.可编程传感器2自定义名称 + " Open"
            AlarmStrMonitor_C(45) = Config_string.可编程传感器2自定义名称 + "高"
            AlarmStrMonitor_TW(45) = Config_string.可编程传感器2自定义名称 + "高"
            AlarmStrMonitor_E(45) = Config_string.可编程传感器2自定义名称 + " High"
            AlarmStrMonitor_C(46) = Config_string.可编程传感器2自定义名称 + "低"
            AlarmStrMonitor_TW(46) = Config_string.可编程传感器2自定义名称 + "低"
            AlarmStrMonitor_E(46) = Config_string.可编程传感器2自定义名称 + " Low"
            AlarmStrMonitor_C(47) = Config_string.可编程传感器2自定义名称 + "错误"
            AlarmStrMonitor_TW(47) = Config_string.可编程传感器2自定义名称 + "錯誤"
            AlarmStrMonitor_E(47) = Config_string.可编程传感器2自定义名称 + " Err"
        End If

        If Config_string.可编程传感器3自定义名称 <> "" Then

            AlarmStrMonitor_C(56) = Config_string.可编程传感器3自定义名称 + "开路"
            AlarmStrMonitor_TW(56) = Config_string.可编程传感器3自定义名称 + "開路"
            AlarmStrMonitor_E(56) = Config_string.可编程传感器3自定义名称 + " Open"
            AlarmStrMonitor_C(57) = Config_string.可编程传感器3自定义名称 + "高"
            AlarmStrMonitor_TW(57) = Config_string.可编程传感器3自定义名称 + "高"
            AlarmStrMonitor_E(57) = Config_string.可编程传感器3自定义名称 + " High"
            AlarmStrMonitor_C(58) = Config_string.可编程传感器3自定义名称 + "低"
            AlarmStrMonitor_TW(58) = Config_string.可编程传感器3自定义名称 + "低"
            AlarmStrMonitor_E(58) = Config_string.可编程传感器3自定义名称 + " Low"
            AlarmStrMonitor_C(59) = Config_string.可编程传感器3自定义名称 + "错误"
            AlarmStrMonitor_TW(59) = Config_string.可编程传感器3自定义名称 + "錯誤"
            AlarmStrMonitor_E(59) = Config_string.可编程传感器3自定义名称 + " Err"


        End If

        If Config_string.可编程传感器4自定义名称 <> "" Then
            AlarmStrMonitor_C(64) = Config_string.可编程传感器4自定义名称 + "开路"
            AlarmStrMonitor_TW(64) = Config_string.可编程传感器4自定义名称 + "開路"
            AlarmStrMonitor_E(64) = Config_string.可编程传感器4自定义名称 + " Open"
            AlarmStrMonitor_C(65) = Config_string.可编程传感器4自定义名称 + "高"
            AlarmStrMonitor_TW(65) = Config_string.可编程传感器4自定义名称 + "高"
            AlarmStrMonitor_E(65) = Config_string.可编程传感器4自定义名称 + " High"
            AlarmStrMonitor_C(66) = Config_string.可编程传感器4自定义名称 + "低"
            AlarmStrMonitor_TW(66) = Config_string.可编程传感器4自定义名称 + "低"
            AlarmStrMonitor_E(66) = Config_string.可编程传感器4自定义名称 + " Low"
            AlarmStrMonitor_C(67) = Config_string.可编程传感器4自定义名称 + "错误"
            AlarmStrMonitor_TW(67) = Config_string.可编程传感器4自定义名称 + "錯誤"
            AlarmStrMonitor_E(67) = Config_string.可编程传感器4自定义名称 + " Err"

        End If

        If Config_string.可编程传感器5自定义名称 <> "" Then
            AlarmStrMonitor_C(68) = Config_string.可编程传感器5自定义名称 + "开路"
            AlarmStrMonitor_TW(68) = Config_string.可编程传感器5自定义名称 + "開路"
            AlarmStrMonitor_E(68) = Config_string.可编程传感器5自定义名称 + " Open"
            AlarmStrMonitor_C(69) = Config_string.可编程传感器5自定义名称 + "高"
            AlarmStrMonitor_TW(69) = Config_string.可编程传感器5自定义名称 + "高"
            AlarmStrMonitor_E(69) = Config_string.可编程传感器5自定义名称 + " High"
            AlarmStrMonitor_C(70) = Config_string.可编程传感器5自定义名称 + "低"
            AlarmStrMonitor_TW(70) = Config_string.可编程传感器5自定义名称 + "低"
            AlarmStrMonitor_E(70) = Config_string.可编程传感器5自定义名称 + " Low"
            AlarmStrMonitor_C(71) = Config_string.可编程传感器5自定义名称 + "错误"
            AlarmStrMonitor_TW(71) = Config_string.可编程传感器5自定义名称 + "錯誤"
            AlarmStrMonitor_E(71) = Config_string.可编程传感器5自定义名称 + " Err"

        End If

        '输入口
        If Config_string.输入口1自定义名称 <> "" Then
            ' Input k (1–9) sets alarm slot 111 + k and indicator slot k − 1; the English alarm
            ' text is the bare name, the others get a suffix.
            AlarmStrMonitor_C(112) = Config_string.输入口1自定义名称 + "报警"
            AlarmStrMonitor_TW(112) = Config_string.输入口1自定义名称 + "報警"
            AlarmStrMonitor_E(112) = Config_string.输入口1自定义名称

            IndicateMonitor_C(0) = Config_string.输入口1自定义名称 + "指示"
            IndicateMonitor_TW(0) = Config_string.输入口1自定义名称 + "指示"
            IndicateMonitor_E(0) = Config_string.输入口1自定义名称 + " Indicate"

        End If

        If Config_string.输入口2自定义名称 <> "" Then
            AlarmStrMonitor_C(113) = Config_string.输入口2自定义名称 + "报警"
            AlarmStrMonitor_TW(113) = Config_string.输入口2自定义名称 + "報警"
            AlarmStrMonitor_E(113) = Config_string.输入口2自定义名称

            IndicateMonitor_C(1) = Config_string.输入口2自定义名称 + "指示"
            IndicateMonitor_TW(1) = Config_string.输入口2自定义名称 + "指示"
            IndicateMonitor_E(1) = Config_string.输入口2自定义名称 + " Indicate"
        End If

        If Config_string.输入口3自定义名称 <> "" Then
            AlarmStrMonitor_C(114) = Config_string.输入口3自定义名称 + "报警"
            AlarmStrMonitor_TW(114) = Config_string.输入口3自定义名称 + "報警"
            AlarmStrMonitor_E(114) = Config_string.输入口3自定义名称
            IndicateMonitor_C(2) = Config_string.输入口3自定义名称 + "指示"
            IndicateMonitor_TW(2) = Config_string.输入口3自定义名称 + "指示"
            IndicateMonitor_E(2) = Config_string.输入口3自定义名称 + " Indicate"

        End If

        If Config_string.输入口4自定义名称 <> "" Then
            AlarmStrMonitor_C(115) = Config_string.输入口4自定义名称 + "报警"
            AlarmStrMonitor_TW(115) = Config_string.输入口4自定义名称 + "報警"
            AlarmStrMonitor_E(115) = Config_string.输入口4自定义名称
            IndicateMonitor_C(3) = Config_string.输入口4自定义名称 + "指示"
            IndicateMonitor_TW(3) = Config_string.输入口4自定义名称 + "指示"
            IndicateMonitor_E(3) = Config_string.输入口4自定义名称 + " Indicate"

        End If

        If Config_string.输入口5自定义名称 <> "" Then
            AlarmStrMonitor_C(116) = Config_string.输入口5自定义名称 + "报警"
            AlarmStrMonitor_TW(116) = Config_string.输入口5自定义名称 + "報警"
            AlarmStrMonitor_E(116) = Config_string.输入口5自定义名称
            IndicateMonitor_C(4) = Config_string.输入口5自定义名称 + "指示"
            IndicateMonitor_TW(4) = Config_string.输入口5自定义名称 + "指示"
            IndicateMonitor_E(4) = Config_string.输入口5自定义名称 + " Indicate"

        End If

        If Config_string.输入口6自定义名称 <> "" Then
            AlarmStrMonitor_C(117) = Config_string.输入口6自定义名称 + "报警"
            AlarmStrMonitor_TW(117) = Config_string.输入口6自定义名称 + "報警"
            AlarmStrMonitor_E(117) = Config_string.输入口6自定义名称

            IndicateMonitor_C(5) = Config_string.输入口6自定义名称 + "指示"
            IndicateMonitor_TW(5) = Config_string.输入口6自定义名称 + "指示"
            IndicateMonitor_E(5) = Config_string.输入口6自定义名称 + " Indicate"

        End If

        If Config_string.输入口7自定义名称 <> "" Then
            AlarmStrMonitor_C(118) = Config_string.输入口7自定义名称 + "报警"
            AlarmStrMonitor_TW(118) = Config_string.输入口7自定义名称 + "報警"
            AlarmStrMonitor_E(118) = Config_string.输入口7自定义名称
            IndicateMonitor_C(6) = Config_string.输入口7自定义名称 + "指示"
            IndicateMonitor_TW(6) = Config_string.输入口7自定义名称 + "指示"
            IndicateMonitor_E(6) = Config_string.输入口7自定义名称 + " Indicate"

        End If

        If Config_string.输入口8自定义名称 <> "" Then
            AlarmStrMonitor_C(119) = Config_string.输入口8自定义名称 + "报警"
            AlarmStrMonitor_TW(119) = Config_string.输入口8自定义名称 + "報警"
            AlarmStrMonitor_E(119) = Config_string.输入口8自定义名称
            IndicateMonitor_C(7) = Config_string.输入口8自定义名称 + "指示"
            IndicateMonitor_TW(7) = Config_string.输入口8自定义名称 + "指示"
            IndicateMonitor_E(7) = Config_string.输入口8自定义名称 + " Indicate"

        End If

        If Config_string.输入口9自定义名称 <> "" Then
            AlarmStrMonitor_C(120) = Config_string.输入口9自定义名称 + "报警"
            AlarmStrMonitor_TW(120) = Config_string.输入口9自定义名称 + "報警"
            AlarmStrMonitor_E(120) = Config_string.输入口9自定义名称
            IndicateMonitor_C(8) = Config_string.输入口9自定义名称 + "指示"
            IndicateMonitor_TW(8) = Config_string.输入口9自定义名称 + "指示"
            IndicateMonitor_E(8) = Config_string.输入口9自定义名称 + " Indicate"

        End If


        '维护设置
        If Config_string.维护设置1自定义名称 <> "" Then

            ' Maintenance item k sets alarm slot 127 + k and indicator slot 47 + k to the bare
            ' name in all three languages.
            AlarmStrMonitor_C(128) = Config_string.维护设置1自定义名称
            AlarmStrMonitor_TW(128) = Config_string.维护设置1自定义名称
            AlarmStrMonitor_E(128) = Config_string.维护设置1自定义名称

            IndicateMonitor_C(48) = Config_string.维护设置1自定义名称
            IndicateMonitor_TW(48) = Config_string.维护设置1自定义名称
            IndicateMonitor_E(48) = Config_string.维护设置1自定义名称
        End If

        If Config_string.维护设置2自定义名称 <> "" Then
            AlarmStrMonitor_C(129) = Config_string.维护设置2自定义名称
            AlarmStrMonitor_TW(129) = Config_string.维护设置2自定义名称
            AlarmStrMonitor_E(129) = Config_string.维护设置2自定义名称

            IndicateMonitor_C(49) = Config_string.维护设置2自定义名称
            IndicateMonitor_TW(49) = Config_string.维护设置2自定义名称
            IndicateMonitor_E(49) = Config_string.维护设置2自定义名称

        End If

        If Config_string.维护设置3自定义名称 <> "" Then
            AlarmStrMonitor_C(130) = Config_string.维护设置3自定义名称
            AlarmStrMonitor_TW(130) = Config_string.维护设置3自定义名称
            AlarmStrMonitor_E(130) = Config_string.维护设置3自定义名称

            IndicateMonitor_C(50) = Config_string.维护设置3自定义名称
            IndicateMonitor_TW(50) = Config_string.维护设置3自定义名称
            IndicateMonitor_E(50) = Config_string.维护设置3自定义名称

        End If

        If Config_string.维护设置4自定义名称 <> "" Then
            AlarmStrMonitor_C(131) = Config_string.维护设置4自定义名称
            AlarmStrMonitor_TW(131) = Config_string.维护设置4自定义名称
            AlarmStrMonitor_E(131) = Config_string.维护设置4自定义名称

            IndicateMonitor_C(51) = Config_string.维护设置4自定义名称
            IndicateMonitor_TW(51) = Config_string.维护设置4自定义名称
            IndicateMonitor_E(51) = Config_string.维护设置4自定义名称
        End If

        If Config_string.维护设置5自定义名称 <> "" Then
            AlarmStrMonitor_C(132) = Config_string.维护设置5自定义名称
            AlarmStrMonitor_TW(132) = Config_string.维护设置5自定义名称
            AlarmStrMonitor_E(132) = Config_string.维护设置5自定义名称

            IndicateMonitor_C(52) = Config_string.维护设置5自定义名称
            IndicateMonitor_TW(52) = Config_string.维护设置5自定义名称
            IndicateMonitor_E(52) = Config_string.维护设置5自定义名称

        End If


    End Sub

    ''' <summary>
    ''' Encodes one entry as 20 bytes of hex appended to MenuString; with LabelStr True it only
    ''' registers new characters in StrWord and emits nothing.
    ''' </summary>
    Sub WriteZiKu(DataGridstr As String, Optional LabelStr As Boolean = False)
        Dim i As Integer
        Dim strRowStr As String
        Dim a As Integer
        Dim strTemp As String = ""

        If Len(DataGridstr) > 0 Then
            ' Length is measured in Encoding.Default bytes, not in characters.
            a = System.Text.Encoding.Default.GetBytes(DataGridstr).Length
            Common.debugPrint("字符长度是" & a)
            If (a > 20) Then


                ' Keeps the longest prefix of at most 20 bytes, trying 10 characters upward. With
                ' two-byte characters, "A" plus twelve is 25 bytes; 11 characters give 21 bytes,
                ' so 10 characters (19 bytes) are kept and no padding is added.
                For i = 10 To 20
                    a = System.Text.Encoding.Default.GetBytes(Left(DataGridstr, i)).Length
                    If (a = 20) Then
                        DataGridstr = Left(DataGridstr, i)
                        Exit For
                    ElseIf (a > 20) Then
                        DataGridstr = Left(DataGridstr, i - 1)
                        Exit For
                    End If
                Next
            Else
                If (LabelStr = False) Then
                    ' Pads with spaces to 20 bytes: a 14-byte entry gets 6 spaces.
                    For i = a To 19
                        DataGridstr = DataGridstr & " "
                    Next
                End If
            End If
            For i = 1 To Len(DataGridstr)
                strRowStr = Mid(DataGridstr, i, 1)
                ' A character joins StrWord only when its code unit is 247 or more and Asc is not
                ' 128, and only once, so earlier indexes stay stable.
                If ((Asc(strRowStr) < 0) Or (AscW(strRowStr) >= 128)) Then
                    If ((Asc(strRowStr) = 128) Or (AscW(strRowStr) < 247)) Then

                    Else
                        ' InStr returns 0 when the character is absent, and 0 compares equal to
                        ' False. CompareMethod.Binary matches the exact character.
                        If InStr(ZK.StrWord, strRowStr, CompareMethod.Binary) = False Then
                            ZK.StrWord = ZK.StrWord & strRowStr
                            ZK.WriteNewChinese = True
                        End If
                    End If
                End If
                If (LabelStr = False) Then
                    If (InStr(ZK.StrWord, strRowStr, CompareMethod.Binary) > 0) Then
                        ' A character at StrWord position k becomes the four digits of 64000 + k −
                        ' 1, so k = 300 gives FB2B; all other characters become the low two hex
                        ' digits of Asc.
                        strTemp = strTemp & Hex(InStr(ZK.StrWord, strRowStr, CompareMethod.Binary) + 64000 - 1)
                    Else
                        strTemp = strTemp & Right("0" & Hex(Asc(strRowStr)), 2)
                    End If
                End If
            Next
        Else
            ' An empty entry becomes 20 spaces, 40 hex digits.
            If (LabelStr = False) Then
                For i = 1 To 20
                    strTemp = strTemp & "20"
                Next
            End If
        End If
        If (LabelStr = False) Then
            ' Caps the output at 20 bytes, since four-digit tokens need not match the byte count
            ' measured above.
            If (strTemp.Length() > 40) Then
                strTemp = Left(strTemp, 40)
            End If
            Common.debugPrint(strTemp)
            ZK.MenuString = ZK.MenuString & strTemp

        End If

    End Sub

    '读取字串
    Sub string_Conversion_A(inString As String, ByRef config As BigConfig, N As UInt16)
        Dim strTmep As String = ""
        Dim i As Int16
        Dim a As Integer
        Dim strtmep1 As String
        If Len(inString) > 0 Then
            For i = 1 To Len(inString)
                strtmep1 = Mid(inString, i, 1)
                ' Code units of 250 or more, or a negative Asc, become index tokens and are added
                ' to StrWord on first sight; the threshold differs from WriteZiKu's 247.
                If AscW(strtmep1) >= 250 Or Asc(strtmep1) < 0 Then
                    a = InStr(ZK.StrWord, strtmep1, CompareMethod.Binary)
                    If a > 0 Then
                        ' Index k gives Hex(64000 + k − 1); positions 1 to 1536 fit the four
                        ' digits FA00–FFFF that string_Conversion_B decodes.
                        strTmep = strTmep + Hex(64000 + a - 1)
                    Else
                        ZK.StrWord = ZK.StrWord + strtmep1
                        a = InStr(ZK.StrWord, strtmep1, CompareMethod.Binary)
                        strTmep = strTmep & Hex(64000 + a - 1)

                        ZK.WriteNewChinese = True
                    End If
                Else
                    strTmep = strTmep & Right("0" & Hex(Asc(strtmep1)), 2)
                End If
            Next

            ' Pads with hex 20 (space) to 20 bytes; longer text is cut by the loop below, which
            ' reads only the first 40 digits.
            If Len(strTmep) / 2 < 20 Then
                For i = Len(strTmep) / 2 + 1 To 20
                    strTmep = strTmep + "20"
                Next
            End If

            For i = 0 To 9
                ' Entry i takes bytes 2i and 2i+1 with the second as high byte: "AB" gives 41 42,
                ' stored as &H4241.
                config.ConfigList(N + i).IndataValue = Val("&H" & Mid(strTmep, i * 4 + 1 + 2, 2)) * 256 + Val("&H" & Mid(strTmep, i * 4 + 1, 2))
            Next
        Else
            ' An empty string fills all ten entries with two spaces each.
            For i = 0 To 9
                config.ConfigList(N + i).IndataValue = &H2020
            Next
        End If

    End Sub
    Sub Config_string_Conversion_B()

    End Sub
    '设置字串
    Public Function string_Conversion_B(ByRef config As BigConfig, N As Int16) As String
        ' Tokens cannot be resolved without StrWord, so "***" is returned without reading the
        ' configuration.
        If ZK.StrWord = "" Then
            string_Conversion_B = "***"
        Else
            Dim i As Integer

            Dim x(0 To 19) As Byte
            Dim a As Integer
            For i = 0 To 9 Step 1
                ' Unpacks low byte then high byte, the reverse of string_Conversion_A.
                x(i * 2) = config.ConfigList(N + i).IndataValue And &HFF
                x(i * 2 + 1) = config.ConfigList(N + i).IndataValue >> 8
            Next
            Dim strtmep As String = ""
            For i = 0 To 19
                ' The last byte cannot start a token, so a lead byte at position 19 is taken as a
                ' plain character.
                If x(i) >= 250 And i < 19 Then
                    ' A lead byte of 250 or more starts a two-byte token: FB 2B gives (251 −
                    ' 250)·256 + 43 + 1 = 300, the 300th character of StrWord; an index past its
                    ' end yields a space.
                    a = (x(i) - 250) * 256 + x(i + 1) + 1
                    If a <= Len(ZK.StrWord) Then
                        strtmep = strtmep + Mid(ZK.StrWord, a, 1)
                    Else
                        strtmep = strtmep + " "
                    End If
                    ' Skips the token's second byte; VB allows changing the For variable inside
                    ' the loop.
                    i = i + 1
                Else
                    strtmep = strtmep & Chr(x(i))
                End If

            Next

            ' Trim drops the space padding that string_Conversion_A writes.
            string_Conversion_B = Trim(strtmep)
        End If


    End Function
    '//************************************数据及字符操作***************************************************//
    Function ReadWriteZiKu(Addr As Byte, FunNum As Byte, StartAddr As UInt64, ByteLen As Integer, Optional ByteStr As String = "0") As Boolean
        Common.debugPrint("#######字库操作")
        Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteZiKu" & "功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & ByteLen & "内容" & ByteStr)

        Dim vData(0) As Byte
        Dim i As UInt16
        Dim m As UInt16
        Dim StartAddr_Last As UInt16
        Dim BigLen As UInt16
        Dim vConfig As Boolean
        Dim ReSendNum As Byte
        Dim ReSendNum_comd As Byte
        Dim TimeCount As Long
        Dim TimeCount_Com As Long
        Dim DataLenth As Integer

        ' One retry budget for the whole call: three failed attempts in total, timeouts or bad
        ' CRCs across all chunks, end the transfer.
        ReSendNum = 3
        ReSendNum_comd = 3
        BigLen = 0
        StartAddr_Last = 0
        DataLenth = ByteLen
        Common.Com_Hold = True
UpData:
        ' Each new chunk, retries excluded, advances the progress bar by 3 for language writes or
        ' 5 otherwise while it is below 95.
        If Common.ProBarCurrentValue < 95 Then
            If Common.ComCmd.WriteLangString Then
                WorkMain_750.SetProgressBarValue(Common.ProBarCurrentValue + 3)
            Else
                WorkMain_750.SetProgressBarValue(Common.ProBarCurrentValue + 5)
            End If

        End If

        ' Chunk size is 240 bytes on serial and 52 on USB, where the device address and
        ' Common.YzCode are forced to 0.
        BigLen = 240
        If Common.USB_Com = True Then
            BigLen = 52
            Addr = 0
            Common.YzCode = 0
        End If
        ' m is this chunk's size. Example, 600 bytes on serial: chunks of 240, 240 and 120 at
        ' offsets 0, 240 and 480.
        If ByteLen > BigLen Then
            m = BigLen
        Else
            m = ByteLen
        End If
RxPack90:

        vConfig = False
        ' Checked before every send, retries included.
        If Common.Com_Err = True Then GoTo ExitZiKu
        ' Function 9 frame, 10 bytes: address, function, 32-bit start address high byte first,
        ' 16-bit value m high byte first, then CRC low byte and high byte. Its address does not
        ' add StartAddr_Last.
        If FunNum = 9 Then
            ReDim vData(0 To 9)
            vData(0) = Addr
            vData(1) = FunNum
            vData(2) = StartAddr >> 24
            vData(3) = (StartAddr >> 16) And &HFF
            vData(4) = (StartAddr >> 8) And &HFF
            vData(5) = (StartAddr >> 0) And &HFF
            vData(6) = m >> 8
            vData(7) = m And &HFF
            ' Calc_CRC accumulates into the shared CRCH and CRCL, so both are reseeded to &HFF
            ' before each frame.
            CRCH = &HFF
            CRCL = &HFF
            For i = 0 To 7
                Calc_CRC(vData(i))
            Next i
            vData(8) = CRCL
            vData(9) = CRCH
        ElseIf FunNum = 10 Then
            ' Function 10 frame, 9 + m bytes: address, function, chunk address StartAddr +
            ' StartAddr_Last, a one-byte length (m is at most 240), m data bytes, then CRC low and
            ' high.
            ReDim vData(0 To 6 + m + 1 + 1)
            vData(0) = Addr
            vData(1) = FunNum
            vData(2) = (StartAddr + StartAddr_Last) >> 24
            vData(3) = ((StartAddr + StartAddr_Last) >> 16) And &HFF
            vData(4) = ((StartAddr + StartAddr_Last) >> 8) And &HFF
            vData(5) = ((StartAddr + StartAddr_Last) >> 0) And &HFF
            vData(6) = m
            For i = 0 To m - 1
                ' Data byte i of the chunk is hex pair StartAddr_Last + i of ByteStr, so ByteStr
                ' must hold at least 2·ByteLen hex digits.
                vData(7 + i) = "&h" + ByteStr.Substring(2 * i + StartAddr_Last * 2, 2)
            Next
            CRCH = &HFF
            CRCL = &HFF
            For i = 0 To 6 + m
                Calc_CRC(vData(i))
            Next i
            vData(7 + m) = CRCL
            vData(8 + m) = CRCH
        End If
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString + "ReadWriteZiKu" & IIf(Common.USB_Com = True, "USB", "COM") & "发送数据" + vbTab + SharedFun.ByteArray2HexString(vData))

        If (Common.USB_Com = True) Then
            If USB_HID_750.WriteReport(vData) = 0 Then
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString + "ReadWriteZiKuUSB发送数据失败")
                GoTo ExitZiKu
            End If

        Else
            COM.WriteTimeout = 1000
            COM.ReadTimeout = 2000
            ' Stale bytes are discarded so the length test below sees only this reply.
            COM.DiscardOutBuffer()
            COM.DiscardInBuffer()
            COM.Write(vData, 0, vData.Length)

        End If
        ' Expected reply length: 10 bytes for function 9, 9 for function 10.
        If FunNum = 9 Then
            ReDim vData(0 To 9)
        ElseIf FunNum = 10 Then
            ReDim vData(0 To 8)
        End If

        TimeCount = Now.Ticks
        If (Common.USB_Com = True) Then

            Do
                If USB_HID_750.ReadReport(vData) = True Then
                    GoTo RxPack93
                End If
                ' 20,000,000 ticks of 100 ns is a 2 s timeout. On USB a timeout counts against
                ' ReSendNum and the frame is sent again, as on serial.
                If ((Now.Ticks - TimeCount) > 20000000) Then
                    debugPrint("接收超时")
                    ReSendNum = ReSendNum - 1
                    If ReSendNum > 0 Then
                        GoTo RxPack90
                    End If
                    GoTo ExitZiKu
                End If
            Loop

        Else
            ' Waits for exactly the expected byte count; fewer or more bytes after 2 s count as a
            ' failed attempt.
            Do Until COM.BytesToRead = vData.Length
                If (((Now.Ticks - TimeCount) > 20000000)) Then
                    debugPrint("接收超时")
                    GoTo RxPack92
                End If
            Loop
RxPack92:
            If COM.BytesToRead = vData.Length Then
                COM.Read(vData, 0, vData.Length)
            Else
                ReSendNum = ReSendNum - 1
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString + "数据失败Com口没有回数据")
                If ReSendNum > 0 Then
                    GoTo RxPack90
                End If
                GoTo ExitZiKu
            End If
        End If

RxPack93:

        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString + "ReadWriteZiKu收到数据" + vbTab + SharedFun.ByteArray2HexString(vData))
        CRCH = &HFF
        CRCL = &HFF
        ' The CRC covers all but the last two bytes of the reply.
        For i = 0 To vData.Length - 3
            Calc_CRC(vData(i))
        Next i

        ' For function 10 the reply CRC is computed but not compared. Any reply that reaches
        ' RxPack93 counts as success.
        If FunNum = 10 Then
            vConfig = True
            GoTo encd
        End If

        ' Function 9 replies must carry a matching CRC, low byte then high; a mismatch uses up a
        ' retry and resends the same frame.
        If (vData(vData.Length - 2)) = CRCL And (vData(vData.Length - 1)) = CRCH Then
            vConfig = True
            GoTo encd
        Else
            ReSendNum = ReSendNum - 1
            If ReSendNum <= 0 Then

                GoTo ExitZiKu
            End If
            GoTo RxPack90
        End If
encd:
        ' Moves on to the next chunk; the test is on the remaining length, so the final chunk ends
        ' here with vConfig True.
        If ByteLen > BigLen Then
            StartAddr_Last = StartAddr_Last + BigLen
            ByteLen = ByteLen - BigLen
            GoTo UpData
        End If

ExitZiKu:
        ' vConfig is reset to False before every send, so any exit after a failed attempt returns
        ' False.
        If vConfig = False Then
            Common.ComData_Err = True
        Else
            Common.ComData_Err = False
        End If

        Common.Com_Hold = False
        Return vConfig

    End Function

End Module
