' Provides the shared communication and display helpers for the 750 screens. ReadWriteData builds
' an 8-byte request frame of address, function code, start, count and CRC. It sends the frame over
' USB HID, the TCP client or the serial port, polls for the reply against the Tmr_Rxd flag, checks
' the CRC and unpacks big-endian words into the shared InData array, splitting long reads into
' chunks. ReadWritePic does the same for picture frames with a 32-bit address, and WritePicture
' drives a fixed sequence of those calls. Both transfer routines hold Com_Hold while busy and set
' ComData_Err from the outcome. The remaining helpers pick strings by Language, format durations,
' test RealTimeByteData bits for picture boxes, and pack text into configuration words as UTF-8.
Imports NorleNix
Imports NorleNix.Common
Imports NorleNix.SharedFun

Module Common_750
    ''' <summary>
    ''' Result of ReadModulePassword: 通讯失败 when the register read fails, 密码正确 when the passwords
    ''' match or the dialog returns OK, 密码错误 otherwise.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败
        密码正确
        密码错误
    End Enum

#Region "共用函数"


    '---------------------------------------------------
    'Description:读写数据返回值
    'Input:Addr    -- 32位寄存器地址
    '     FunNum   --  功能码
    '     StartAddr -- 启始地址
    '     DataLeng -- 数据长度
    '     ByteNum  -- Out-Port读取的字节数
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '---------------------------------------------------
    Public Function ReadWriteData(ByVal Addr As Byte, _
                    ByVal FunNum As Byte, _
                    ByVal StartAddr As UInt16, _
                    ByVal DataLeng As UInt16, _
                    Optional ByVal ByteNum As UInt16 = 0, _
                    Optional ByVal BarValueStart As Integer = -1, _
                    Optional ByVal BarValueEnd As Integer = 100) As Boolean
        ' Starts at 0 and accumulates across chunks when ComCmd.ReadEventLog drives the bar.
        Dim BarVal As Integer
        debugPrint("#############800" & COM.BaudRate, False)
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & " ReadWriteData功能码" & FunNum & _
        "起始地址" & vbTab & StartAddr & "长度" & DataLeng, False)
        Dim pa() As Byte
        Dim Tmp_Num As UInt16
        Dim paNum As Byte
        Dim DataStart As UInt16
        Dim YNt As UInt16
        Dim AA1 As UInt16
        Dim ComMaxByte As UInt16
        Dim AA As Boolean
        Dim i As Int16
        Dim nowtimes As Long
        DataStart = 0
        Tmp_Num = 0
        paNum = 3
        ' DataLeng shrinks as chunks are consumed, so the original length is kept as the
        ' denominator for the progress percentage.
        Dim OrigData As UInt16 = DataLeng '>=每次读取数量时，不能得到起始地址

        ' Any runtime error jumps to the common exit at label 2, which reports failure unless AA
        ' is True at that moment.
        On Error GoTo 2
        ' Com_Hold stays set for the whole exchange and is cleared on each return path (label 4
        ' with no expected reply, and label 2).
        Com_Hold = True

        ' i is the retry budget: 1 attempt with TestConnect, otherwise 3. It is never reset
        ' between chunks, so failures on earlier chunks reduce the attempts left for later ones.
        If TestConnect Then
            i = 1
        Else
            i = 3
        End If

        Do
            ' Over USB the address byte is replaced by the rolling YzCode, which runs 1..255 and
            ' wraps back to 1, and each USB chunk is capped at 90.
            If USB_Com Then
                ComMaxByte = 90
                If YzCode = 255 Then
                    YzCode = 0
                End If
                YzCode = YzCode + 1
                Addr = YzCode
            Else
                If TCP_IP Then
                    ComMaxByte = 100
                Else
                    ComMaxByte = 100
                End If
            End If

            ' Only em3_ReadPara is capped per request. For example, DataLeng 250 over serial (max
            ' 100) is sent as 100, 100 and 50 words at offsets 0, 100 and 200.
            If DataLeng > ComMaxByte And (FunNum = ComCmd.em3_ReadPara) Then
                YNt = ComMaxByte
            Else
                YNt = DataLeng
            End If


            ' In event-log mode the bar moves 7 per chunk until it passes 90 and then sticks at
            ' 96. Otherwise it is interpolated: start 0, end 100, OrigData 250 and DataStart 100
            ' give 40.
            If ComCmd.ReadEventLog Then
                If BarVal < 90 Then
                    BarVal = BarVal + 7
                Else
                    BarVal = 96
                End If
                WorkMain_750.SetProgressBarValue(BarVal)
            ElseIf BarValueStart >= 0 And BarValueEnd <= 100 Then

                BarVal = (BarValueEnd - BarValueStart) * DataStart / OrigData + BarValueStart
                WorkMain_750.SetProgressBarValue(BarVal)
            End If

            Do
1:
                ' Label 1 is the re-entry point for a retry; i below 3 means an attempt has
                ' already been spent (or TestConnect allowed only one).
                If i < 3 Then
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & _
                        "@@@@@@@@@@@@@@@@@@@@@@@@@@@" & _
                        "ReadWriteData的ReTryNum值是" & i, False)
                End If

                AA = False
                ' Abandons the whole call when the port error flag is set or an existing TCP
                ' client has lost its connection.
                If Com_Err Then GoTo 2

                If Not USB_Com And TCP_IP Then
                    If TCPClient IsNot Nothing Then
                        If Not TCPClient.Connected Then GoTo 2
                    End If
                End If

                ' Write replies have a fixed length, so any caller-supplied ByteNum is discarded
                ' and recomputed below.
                If FunNum = ComCmd.em6_WritePara Then ByteNum = 0

                ' ByteNum is the expected reply length, Tmp_Num the payload bytes inside it, and
                ' paNum the payload offset. Bit reads pack 8 bits per byte plus 5 bytes of
                ' framing, so YNt 20 gives 3+5=8. Register reads use 2 bytes per word plus 5, so
                ' YNt 100 gives 205 with 200 payload bytes starting at byte 3.
                If ByteNum = 0 Then
                    If FunNum = ComCmd.em1_ReadState Then
                        If YNt <= 8 Then
                            ByteNum = 6
                        ElseIf YNt > 8 And YNt <= 16 Then
                            ByteNum = 7
                        Else
                            ByteNum = YNt \ 8 + IIf(YNt Mod 8 <> 0, 1, 0) + 5

                        End If
                        Tmp_Num = ByteNum - 5
                        paNum = 3
                    ElseIf FunNum = ComCmd.em3_ReadPara Or FunNum = ComCmd.em4_ReadTestInfo Then
                        ByteNum = YNt * 2 + 5
                        Tmp_Num = ByteNum - 5
                        paNum = 3
                    ElseIf (FunNum = ComCmd.em5_WriteTestInfo) Then
                        ByteNum = 8
                        Tmp_Num = ByteNum - 6
                        paNum = 4
                    ElseIf (FunNum = ComCmd.em6_WritePara) Then
                        ByteNum = 8
                        Tmp_Num = ByteNum - 6
                        paNum = 4
                    End If
                ElseIf (FunNum = 12) Then
                    Tmp_Num = ByteNum - 4
                    paNum = 2
                Else
                    Tmp_Num = ByteNum - 5
                    paNum = 3
                End If

                ' The frame is address, function, start high/low, count high/low, CRC low, CRC
                ' high. The start includes the chunk offset: StartAddr &H1000 plus DataStart 100
                ' gives &H1064, sent as &H10 then &H64.
                ReDim pa(7)


                pa(0) = Addr
                pa(1) = FunNum
                pa(2) = (StartAddr + DataStart) >> 8
                pa(3) = (StartAddr + DataStart) And &HFF
                pa(4) = YNt >> 8
                pa(5) = YNt And &HFF

                ' CRCL/CRCH are module-level accumulators that Calc_CRC updates byte by byte, so
                ' they must be reseeded to &HFF before each frame.
                CRCH = &HFF
                CRCL = &HFF
                Calc_CRC(pa(0))
                Calc_CRC(pa(1))
                Calc_CRC(pa(2))
                Calc_CRC(pa(3))
                Calc_CRC(pa(4))
                Calc_CRC(pa(5))
                pa(6) = CRCL
                pa(7) = CRCH


                If Not TCP_IP Then
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWriteData" & vbTab _
                               & IIf(USB_Com, "USB", "COM") & "发送数据" & vbTab & ByteArray2HexString(pa), False)
                End If

                If USB_Com Then
                    ' A nonzero WriteReport result counts as sent. Zero abandons the call at label
                    ' 2 without using a retry.
                    If USB_HID_750.WriteReport(pa) <> 0 Then
                        GoTo 4
                    Else
                        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWriteDataUSB发送数据失败", False)
                        GoTo 2
                    End If
                ElseIf TCP_IP Then
                    If TCPClient Is Nothing Then GoTo 2
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWriteData" & vbTab & "TCP_IP发送数据" & vbTab & _
                               "起始地址：" & (StartAddr + DataStart) & "功能码：" & FunNum & "数据长度：" & YNt, False)
                    ' The TCP client takes the address, count and function directly rather than
                    ' the frame in pa. The reply is awaited for up to 5000 ms, and pa is then
                    ' replaced by the client's ReadData.
                    TCPClient.WriteAsyncData(StartAddr + DataStart, YNt, FunNum, Nothing)
                    Tmr_Rxd_Flag = False
                    Tmr_Rxd.Interval = 5000
                    Tmr_Rxd.Enabled = True
                    ' Tmr_Rxd_Flag is set from the timer's Elapsed handler. DoEvents keeps the
                    ' window responsive while this loop spins.
                    While Not Tmr_Rxd_Flag
                        If TCPClient IsNot Nothing AndAlso TCPClient.ReadSuccess Then
                            pa = TCPClient.ReadData
                            Exit While
                        End If
                        Application.DoEvents()
                    End While
                    ' A TCP timeout spends one retry and resends from label 1, or ends the call
                    ' when the budget is exhausted.
                    If Tmr_Rxd_Flag Then
                        i = i - 1
                        If i <= 0 Then
                            GoTo 2
                        Else
                            GoTo 1
                        End If
                    End If
                    Tmr_Rxd.Enabled = False
                Else
                    debugPrint("发送波特率" & COM.BaudRate, False)
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    ' Both buffers are emptied before writing so that BytesToRead afterwards
                    ' counts only the reply to this frame.
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()

                    COM.Write(pa, 0, 8)
                End If

4:
                ' ByteNum is still 0 only when the function code matched none of the reply-length
                ' cases; the call returns False without touching ComData_Err.
                If ByteNum = 0 Then
                    Com_Hold = False
                    Return AA
                End If

                If Not TCP_IP Then
                    ' Serial and USB reads need a buffer of exactly the expected reply length; for
                    ' TCP, pa already holds the client's data.
                    ReDim pa(ByteNum - 1)
                End If

                '用定时器判断时间，如果时间到了数据为空的话，重发。
                nowtimes = Now.Ticks
                ' The 2110 ms timer bounds the wait for the reply and is armed before the fixed
                ' pause below, so the pause counts against it.
                Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 2110
                Tmr_Rxd.Enabled = True

                ' Busy-waits 1,100,000 ticks (110 ms at 100 ns per tick) before polling, pumping
                ' messages meanwhile.
                While (Now.Ticks - nowtimes) <= 1100000
                    Application.DoEvents()
                End While

                If USB_Com Then
                    ' Polls ReadReport until it reports data or the timer fires. A stale or empty
                    ' buffer is then caught by the CRC check below.
                    While Not Tmr_Rxd_Flag
                        If USB_HID_750.ReadReport(pa) Then
                            Exit While
                        End If
                        Application.DoEvents()
                    End While
                    Tmr_Rxd.Enabled = False

                ElseIf TCP_IP Then

                Else
                    ' Waits for exactly ByteNum bytes; a shorter or longer reply when the timer
                    ' fires counts as a failed attempt.
                    While Not Tmr_Rxd_Flag
                        If COM.BytesToRead = ByteNum Then
                            Exit While
                        End If
                        Application.DoEvents()
                    End While
                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = ByteNum Then
                        COM.Read(pa, 0, ByteNum)
                    Else
                        i = i - 1

                        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "数据失败Com口没有回数据", False)
                        If i <= 0 Then
                            GoTo 2
                        Else
                            GoTo 1
                        End If
                    End If
                End If


                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWriteData收到数据" & vbTab _
                      & ByteArray2HexString(pa), False)
                If i < 3 Then
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & _
                        "ReadWriteData的ReTryNum值是" & i, False)
                End If

                '校验数据
                If USB_Com Or (Not TCP_IP) Then


                    CRCH = &HFF
                    CRCL = &HFF
                    ' The CRC covers every byte except the last two, which must hold the low then
                    ' high CRC byte.
                    For AA1 = 0 To ByteNum - 3
                        Calc_CRC(pa(AA1))
                    Next

                    If Tmp_Num > 1 Then
                        ' The Preserve resize keeps words from earlier chunks and extends InData
                        ' to cover this chunk. For example, DataStart 100 with 200 payload bytes
                        ' gives an upper bound of 199.
                        ReDim Preserve InData(Tmp_Num / 2 - 1 + DataStart)

                        If pa(ByteNum - 2) = CRCL And pa(ByteNum - 1) = CRCH Then

                            For AA1 = 0 To Tmp_Num - 1 Step 2
                                ' Each word is assembled big-endian: the first byte is shifted
                                ' into the high half and the second is added as the low half.
                                InData(AA1 / 2 + DataStart) = pa(AA1 + paNum)
                                InData(AA1 / 2 + DataStart) = (InData(AA1 / 2 + DataStart) << 8) + pa(AA1 + paNum + 1)
                            Next
                            AA = True
                        End If

                    ElseIf Tmp_Num = 1 Then
                        ' A single payload byte replaces InData with a one-element array holding
                        ' the raw byte.
                        ReDim Preserve InData(0)

                        If pa(ByteNum - 2) = CRCL And pa(ByteNum - 1) = CRCH Then
                            InData(0) = pa(paNum)
                            AA = True
                        End If
                    End If
                ElseIf TCP_IP Then

                    ' TCP data arrives without framing, so words are unpacked from index 0 and no
                    ' CRC is checked here.
                    ReDim Preserve InData(Tmp_Num / 2 - 1 + DataStart)

                    For AA1 = 0 To Tmp_Num - 1 Step 2
                        InData(AA1 \ 2 + DataStart) = pa(AA1)
                        InData(AA1 \ 2 + DataStart) = (InData(AA1 \ 2 + DataStart) << 8) + pa(AA1 + 1)
                    Next


                    AA = True
                End If
                '写异常信息
                If AA Then
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "校验成功", False)
                Else
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "校验失败#######################################################################################################################", False)
                End If

                ' Success leaves the attempt loop; a CRC failure spends one retry from the shared
                ' budget and resends.
                If AA Then
                    Exit Do
                Else
                    i = i - 1
                    If i <= 0 Then
                        GoTo 2
                    Else
                        GoTo 1
                    End If
                End If
            Loop

            ' Advances to the next chunk of a chunked read. ByteNum is cleared so the reply length
            ' is recomputed from the new YNt.
            If DataLeng > ComMaxByte And Not (FunNum = ComCmd.em1_ReadState) And _
            Not (FunNum = ComCmd.em5_WriteTestInfo) And Not (FunNum = ComCmd.em6_WritePara) Then
                DataStart = DataStart + ComMaxByte
                DataLeng = DataLeng - ComMaxByte
                ByteNum = 0
            Else
                Exit Do
            End If
        Loop
2:
        ' Common exit: ComData_Err mirrors the final result and Com_Hold is released.
        If Not AA Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return AA
    End Function


    Public Function GetDisplayStr(ByVal Str_C As String(), _
                                 ByVal Str_TW As String(), _
                                 ByVal Str_E As String(), _
                                 ByVal Index As Integer)
        ' Returns the placeholder "******" when any language table is missing or Index lies past
        ' the end of Str_C.
        If Str_C Is Nothing Or Str_TW Is Nothing Or Str_E Is Nothing Then
            Return "******"
        End If

        If Index > Str_C.Length - 1 Then
            Return "******"
        End If

        ' Chinese and TradChinese pick their own tables; every other Language value falls back to
        ' the English table.
        If Language = _Language.Chinese Then
            Return Str_C(Index)
        ElseIf Language = _Language.TradChinese Then
            Return Str_TW(Index)
        Else
            Return Str_E(Index)
        End If
    End Function


    ''' <summary>
    ''' Sends an em9 command frame or em10 data frames carrying hex text from ByteStr, in chunks of
    ''' 240 bytes (52 over USB). Each reply is read back and, for em9, its CRC is checked.
    ''' </summary>
    Public Function ReadWritePic(ByVal Addr As Byte, _
                    ByVal FunNum As Byte, _
                    ByVal StartAddr As UInt64, _
                    ByVal ByteLen As Integer, _
                    Optional ByVal ByteStr As String = "0", _
                    Optional ByVal BarValueStart As Integer = -1, _
                    Optional ByVal BarValueEnd As Integer = 100) As Boolean
        debugPrint("#######开机界面操作", False)
        Dim BarVal As UInt16
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWritePic功能码" & FunNum & _
        "起始地址" & vbTab & StartAddr & "长度" & ByteLen & "内容" & ByteStr, False)

        Dim MBytes() As Byte
        Dim TotalByte As UInt16
        Dim TryNum As Byte
        Dim paNum As Byte
        Dim DataStart As UInt16
        Dim YNt As UInt16
        Dim j As UInt16
        Dim ComMaxByte As UInt16
        Dim AA As Boolean
        Dim i As UInt16
        Dim TotalDL As Int32
        Dim Percent As Int32
        ReDim MBytes(0)
        TotalByte = 0
        ' TryNum is shared across all chunks, like i in ReadWriteData.
        TryNum = 3
        paNum = 3


        j = 0
        ComMaxByte = 52
        DataStart = 0


        ' TotalDL keeps the original length for the percentage at the data-frame step, since
        ' ByteLen shrinks per chunk.
        TotalDL = ByteLen

        Percent = 0

        Dim OrigData As UInt16 = ByteLen

        Com_Hold = True
        Do
            If ComCmd.WritePicture Then
                ComMaxByte = 240
            Else
                ComMaxByte = 240
            End If
            ' Over USB, chunks shrink to 52 bytes and the address byte and YzCode are forced to 0.
            If USB_Com Then
                ComMaxByte = 52
                Addr = 0
                YzCode = 0
            End If
            If ByteLen > ComMaxByte Then
                YNt = ComMaxByte
            Else
                YNt = ByteLen
            End If

            If BarValueStart >= 0 And BarValueEnd <= 100 Then

                ' Interpolated progress: start 0, end 100, OrigData 480 and DataStart 240 give 50.
                BarVal = (BarValueEnd - BarValueStart) * DataStart / OrigData + BarValueStart
                WorkMain_750.SetProgressBarValue(BarVal)
            End If

            Do
1:
                ComCmd.WritePicture = False
                If Com_Err Then GoTo 2

                ' The em9 frame is 10 bytes: address, function, the 32-bit StartAddr high byte
                ' first, a 16-bit count, then CRC low/high. It uses StartAddr without the chunk
                ' offset.
                If FunNum = ComCmd.em9_WritePic Then
                    ReDim MBytes(9)
                    MBytes(0) = Addr
                    MBytes(1) = FunNum
                    MBytes(2) = (StartAddr >> 24)
                    MBytes(3) = (StartAddr >> 16) And &HFF
                    MBytes(4) = (StartAddr >> 8) And &HFF
                    MBytes(5) = (StartAddr) And &HFF
                    MBytes(6) = YNt >> 8
                    MBytes(7) = YNt And &HFF

                    CRCH = &HFF
                    CRCL = &HFF
                    For i = 0 To 7
                        Calc_CRC(MBytes(i))
                    Next
                    MBytes(8) = CRCL
                    MBytes(9) = CRCH
                ElseIf FunNum = ComCmd.em10_WritePic Then
                    ' The em10 frame has 7 header bytes, YNt data bytes and 2 CRC bytes, so its
                    ' size is 9+YNt. The count is a single byte, which the 240 chunk limit fits.
                    ReDim MBytes(6 + YNt + 1 + 1)
                    MBytes(0) = Addr
                    MBytes(1) = FunNum
                    MBytes(2) = (StartAddr + DataStart) >> 24
                    MBytes(3) = (StartAddr + DataStart) >> 16 And &HFF
                    MBytes(4) = (StartAddr + DataStart) >> 8 And &HFF
                    MBytes(5) = (StartAddr + DataStart) And &HFF
                    MBytes(6) = YNt

                    If YNt = 0 Then
                        MBytes(7) = CByte("&h" & ByteStr.Substring(2 * DataStart, 2))
                    ElseIf YNt >= 1 Then
                        ' ByteStr holds two hex characters per byte, so chunk byte i is read at
                        ' character 2*i+2*DataStart; at DataStart 240 the first pair is at
                        ' character 480.
                        For i = 0 To YNt - 1
                            MBytes(7 + i) = CByte("&h" & ByteStr.Substring(2 * i + DataStart * 2, 2))
                        Next
                    End If

                    CRCH = &HFF
                    CRCL = &HFF
                    For i = 0 To 6 + YNt
                        Calc_CRC(MBytes(i))
                    Next
                    MBytes(7 + YNt) = CRCL
                    MBytes(8 + YNt) = CRCH

                End If

                ' Progress from the bytes remaining, skipped on the first chunk where ByteLen
                ' still equals TotalDL. With TotalDL 2048 and ByteLen 1808 it gives 100-88.28,
                ' which rounds to 12.
                If TotalDL <> 0 And TotalDL <> ByteLen Then
                    Percent = 100 - (ByteLen * 100 / TotalDL)
                    WorkMain_750.SetProgressBarValue(Percent)
                    debugPrint("ByteLen数值" & ByteLen, False)
                    debugPrint("TotalDL数值" & TotalDL, False)
                End If
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWritePic发送数据" & vbTab _
                               & ByteArray2HexString(MBytes), False)
                ' A failed USB write ends the call at label 2 without using a retry.
                If USB_Com Then
                    If USB_HID_750.WriteReport(MBytes) <> 0 Then
                        GoTo 3
                    Else
                        GoTo 2
                    End If
                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(MBytes, 0, MBytes.Length)
                End If
3:

                ' Reply lengths: an em9 exchange expects 10 bytes back, an em10 exchange expects
                ' 9.
                If FunNum = ComCmd.em9_WritePic Then
                    ReDim MBytes(9)
                ElseIf FunNum = ComCmd.em10_WritePic Then
                    ReDim MBytes(8)
                End If


                Dim nowtimes As Long
                nowtimes = Now.Ticks
                If USB_Com Then
                    ' 20,000,000 ticks is 2 s. A report whose bytes 1..6 are all zero is treated
                    ' as not yet ready: the code waits 200 ms and reads once more.
                    While (Now.Ticks - nowtimes) <= 20000000
                        If USB_HID_750.ReadReport(MBytes) Then

                            If MBytes(1) = &H0 And MBytes(2) = &H0 And _
                            MBytes(3) = &H0 And MBytes(4) = &H0 And MBytes(5) = &H0 And _
                            MBytes(6) = &H0 Then

                                Threading.Thread.Sleep(200)
                                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWritePic 收到全0数据, 则等待200ms再接收一次", False)
                                USB_HID_750.ReadReport(MBytes)
                            End If

                            GoTo 4
                        End If
                    End While

                    debugPrint("接收超时", False)
                    TryNum = TryNum - 1
                    If TryNum <= 0 Then
                        GoTo 2
                    Else
                        GoTo 1
                    End If

                Else
                    ' Spins without pumping messages until exactly the expected count is buffered
                    ' or 2 s pass.
                    While COM.BytesToRead <> MBytes.Length
                        If (Now.Ticks - nowtimes) > 20000000 Then
                            debugPrint("接收超时", False)
                            GoTo 5
                        End If

                    End While
5:
                    If COM.BytesToRead = MBytes.Length Then
                        COM.Read(MBytes, 0, MBytes.Length)
                    Else
                        TryNum = TryNum - 1
                        If TryNum <= 0 Then
                            GoTo 2
                        Else
                            GoTo 1
                        End If
                    End If
                End If



                '校验数据
4:
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString() & "ReadWritePic收到数据" & vbTab _
                           & ByteArray2HexString(MBytes), False)

                CRCH = &HFF
                CRCL = &HFF
                For i = 0 To MBytes.Length - 3
                    Calc_CRC(MBytes(i))
                Next

                ' em10 replies are accepted without a CRC match; em9 replies must match. A
                ' mismatch spends one try and rebuilds the frame.
                If FunNum = ComCmd.em10_WritePic Or (MBytes(MBytes.Length - 2) = CRCL And MBytes(MBytes.Length - 1) = CRCH) Then
                    AA = True
                    Exit Do
                Else
                    TryNum = TryNum - 1
                    If TryNum <= 0 Then
                        GoTo 2
                    End If
                End If
            Loop
            ' Moves the hex offset and the remaining length on by one chunk until the final
            ' partial chunk has been sent.
            If ByteLen > ComMaxByte Then
                DataStart = DataStart + ComMaxByte
                ByteLen = ByteLen - ComMaxByte
            Else
                Exit Do
            End If
        Loop
2:
        If Not AA Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return AA


    End Function


    ''' <summary>
    ''' One timer serves both read loops. Its Elapsed handler raises Tmr_Rxd_Flag and disables the
    ''' timer, so each arming fires once.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Timers.Timer
    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up the message text for the current Language; any language other than the two Chinese
    ''' variants uses the English table.
    ''' </summary>
    Function Info(ByVal inftxt As ParaSet_750.info_Text) As String
        If Language = _Language.Chinese Then
            Return ParaSet_750.info_Text_C(inftxt)
        ElseIf Language = _Language.TradChinese Then
            Return ParaSet_750.info_Text_TW(inftxt)
        Else
            Return ParaSet_750.info_Text_E(inftxt)
        End If
    End Function


    '在对话框中针对当前语言添加框选内容
    '参数1：Com对话框名称
    '参数2：中文内容数组
    '参数3：繁体中文内容数组
    '参数4：英文内容数组
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        ' The list is cleared first so repeated calls, such as after a language change, do not
        ' stack entries.
        Combo.Items.Clear()
        If Language = _Language.Chinese Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.TradChinese Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub


    '----------------------------------------------------
    'Description:时间显示
    'Input:
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '----------------------------------------------------
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim mTim As Decimal
        mTim = multiple * Sec

        If mTim < 60 Then
            Return mTim & "s"
        ElseIf mTim >= 60 And mTim < 3600 Then
            If mTim Mod 60 = 0 Then
                Return Convert.ToInt64(Int(mTim)) \ 60 & "min "
            Else
                Return Convert.ToInt64(Int(mTim)) \ 60 & "min " & mTim Mod 60 & "s"
            End If
        ElseIf mTim >= 3600 And mTim < 86400 Then
            If Convert.ToInt64(Int(mTim Mod 3600)) \ 60 = 0 Then
                If (mTim Mod 3600) Mod 60 = 0 Then
                    Return Convert.ToInt64(Int(mTim)) \ 3600 & "h "
                Else
                    Return Convert.ToInt64(Int(mTim)) \ 3600 & "h " & (mTim Mod 3600) Mod 60 & "s"
                End If
            Else
                If (mTim Mod 3600) Mod 60 = 0 Then
                    Return Convert.ToInt64(Int(mTim)) \ 3600 & "h " & _
                           Convert.ToInt64(Int(mTim Mod 3600)) \ 60 & "min "
                Else
                    Return Convert.ToInt64(Int(mTim)) \ 3600 & "h " & _
                           Convert.ToInt64(Int(mTim Mod 3600)) \ 60 & "min " & _
                          (mTim Mod 3600) Mod 60 & "s"
                End If
            End If
        Else
            Return Convert.ToInt64(Int(mTim)) \ 86400 & "d " & _
                   Convert.ToInt64(Int(mTim Mod 86400)) \ 3600 & "h " & _
                   Convert.ToInt64(Int((mTim Mod 86400) Mod 3600)) \ 60 & "min " & _
                   ((mTim Mod 86400) Mod 3600) Mod 60 & "s"
        End If
    End Function


    '---------------------------------------------------
    'Description:串口设置
    'Input:某功能是否选中
    'Output:不选中时的功能以及串口号
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '---------------------------------------------------
    Public Function SetStartValue(ByVal num As UInt16, ByVal selected As Boolean)
        If selected = True Then
            Select Case num
                Case 0  '半自动
                    Return 2
                Case 3  '互投
                    Return 5
                Case 6  '自投发电
                    Return 4
                Case Else
                    Return num
            End Select
        Else
            Select Case num
                Case 1  '手动：手动，正常停机，保护停机（三种状态）都对应停机状态，组网置无效
                    Return 0
                Case 2  '自动：自动，（接到信号）运行 -->> 正常停机，自动，（没有接到信号）运行 -- 正常停机
                    Return 0
                Case 4  '远程停机
                    Return 6
                Case 5  '组网
                    Return 3
                Case Else
                    Return num
            End Select
        End If
    End Function

#End Region

    '----------------------------------------------------
    'Description:写图片
    'Input:
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '----------------------------------------------------
    Public Function WritePicture() As Boolean
        Dim i, k As Integer
        WorkMain_750.SetProgressBarValue(0)
        Dim FlashData As String = ""
        For i = 0 To PicDefine.PicData.GetLength(0) - 1

            For k = 0 To PicDefine.PicData.GetLength(1) - 1
                FlashData = FlashData & Right("0" & Hex(PicDefine.PicData(i, k)), 2)
            Next
        Next
        Dim ba As String
        If Not ReadWritePic(0, ComCmd.em9_WritePic, &H803F000, 0, "0", -1, 100) Then Return False
        Threading.Thread.Sleep(100)

        If Not ReadWritePic(0, ComCmd.em9_WritePic, &H803F000, 1, "0", -1, 100) Then Return False
        Threading.Thread.Sleep(100)

        ' 1024*2*2 characters is 2048 bytes of hex text, matching the gap between the two
        ' addresses.
        ba = Left(FlashData, 1024 * 2 * 2)
        If Not ReadWritePic(0, ComCmd.em10_WritePic, &H803F000, Len(ba) / 2, ba, -1, 100) Then Return False

        Threading.Thread.Sleep(100)

        If Not ReadWritePic(0, ComCmd.em9_WritePic, &H803F800, 1, "0", -1, 100) Then Return False

        Threading.Thread.Sleep(100)

        ba = Right(FlashData, Len(FlashData) - 1024 * 2 * 2)
        If Not ReadWritePic(0, ComCmd.em10_WritePic, &H803F800, Len(ba) / 2, ba, -1, 100) Then Return False

        Threading.Thread.Sleep(100)

        If Not ReadWritePic(0, ComCmd.em9_WritePic, &H803F800, 2, "0", -1, 100) Then Return False

        ' -1 is passed to the progress bar once the sequence succeeds.
        WorkMain_750.SetProgressBarValue(-1)
        Return True
    End Function


    '----------------------------------------------------
    'Description:设置LED
    'Input:N：寄存器的N号  N1：位 Pic：要显示的图片  IsShow: 不显示时是否显示不显示图片
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '----------------------------------------------------
    Public Sub SetLed(ByVal N As UInt16, _
                       ByVal N1 As UInt16, _
                       ByRef Pic As PictureBox, _
                       Optional ByVal IsShow As Boolean = False)
        ' A set bit shows the lit image. A clear bit shows the gray image when IsShow is True
        ' (leaving Visible as it was), or otherwise hides the box.
        If BitState(RealTimeByteData(N), N1) Then
            Pic.Visible = True
            Pic.Image = My.Resources.LED亮
        Else
            If IsShow Then
                Pic.Image = My.Resources.LED_Gray
            Else
                Pic.Visible = False
            End If
        End If
    End Sub

    '----------------------------------------------------
    'Description:开关输入点亮
    'Input:
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '----------------------------------------------------
    Public Sub SetInput(ByVal N As UInt16, ByVal N1 As UInt16, ByRef Pic As PictureBox)
        ' Shows the closed-switch image when the bit is set and the open-switch image otherwise.
        If BitState(RealTimeByteData(N), N1) Then
            Pic.Image = My.Resources.开关_合
        Else
            Pic.Image = My.Resources.开关_断
        End If
    End Sub

    '----------------------------------------------------
    'Description:开关量LED
    'Input:
    'Output:
    'Others:
    'Revision History:
    'Date        By     Version    Change Description
    '----------------------------------------------------
    Public Function BitState(ByVal Data As UInt16, ByVal D As UInt16) As Boolean
        ' Only the low 4 bits of D are used. For example, Data &H24 with D 5 shifts to 1 and
        ' returns True, and D 18 tests bit 2 of &H24, which is also set.
        Return IIf(((Data >> (D Mod 16) And &HFF) And 1) = 1, True, False)
    End Function

    Public Sub SetLedOutPut(ByVal OptionValue As UInt16, ByVal OutPutType As UInt16, _
                           ByVal N As UInt16, _
                           ByVal N1 As UInt16, _
                           ByRef Pic As PictureBox, _
                           Optional ByVal IsShow As Boolean = False)
        ' For OutPutType 1 with option 32, 47 or 48 the lamp logic is inverted: the LED lights
        ' when the bit is clear.
        If OutPutType = 1 And (OptionValue = 32 Or OptionValue = 47 Or OptionValue = 48) Then   '系统停机报警输出
            If Not BitState(RealTimeByteData(N), N1) Then
                Pic.Visible = True
                Pic.Image = My.Resources.LED亮
            Else
                If IsShow Then
                    Pic.Image = My.Resources.LED_Gray
                Else
                    Pic.Visible = False
                End If
            End If
        Else
            If BitState(RealTimeByteData(N), N1) Then
                Pic.Visible = True
                Pic.Image = My.Resources.LED亮
            Else
                If IsShow Then
                    Pic.Image = My.Resources.LED_Gray
                Else
                    Pic.Visible = False
                End If
            End If
        End If

    End Sub


    '平常的写法：Textbox的maxlength=20即是20字节，但现在需要utf-8超过20字节就不能输入改到能输入16个英文字符
    '此函数字节计算文本框最多输入的字节MaxByte
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim i As Integer
        Dim bb As Integer
        If System.Text.Encoding.Default.GetBytes(sender.Text).Length > MaxByte Then
            MsgBox("输入的字符串字节数大于最大值:" & MaxByte)
            For i = Int(MaxByte / 2) To MaxByte
                bb = System.Text.Encoding.Default.GetBytes(Left(sender.Text, i)).Length
                If bb = MaxByte - 1 Then
                    sender.Text = Left(sender.Text, i)
                    Exit Sub
                ElseIf bb > MaxByte - 1 Then '基本不会多于一个字节
                    sender.Text = Left(sender.Text, i - 1)
                    Exit Sub
                End If
            Next
        End If
        ' Moves the caret to the end after any truncation.
        sender.SelectionStart = sender.Text.Length
    End Sub

    ''' <summary>
    ''' length counts 16-bit registers, so it is doubled to bytes. The result is the UTF-8 text, a 0
    ''' terminator and a run of spaces, cut or zero-padded to that size. For example, "AB" with
    ''' length 3 gives 41 42 00 20 20 20. With the default -1 nothing is cut or padded.
    ''' </summary>
    Public Function Str2UTF8(ByVal Str As String, Optional ByVal length As Short = -1) As Byte()
        Dim ba() As Byte
        length = length * 2     '一个写入寄存器一个字
        Dim tmplist As New List(Of Byte)
        Dim btmp1() As Byte = System.Text.Encoding.UTF8.GetBytes(Str)
        tmplist.AddRange(btmp1)
        tmplist.Add(0)

        btmp1 = System.Text.Encoding.UTF8.GetBytes("                                                                 ")
        tmplist.AddRange(btmp1)
        If length >= 0 Then
            If tmplist.Count > length Then
                tmplist.RemoveRange(length, tmplist.Count - length)
            ElseIf tmplist.Count < length Then
                tmplist.AddRange(New Byte(length - tmplist.Count - 1) {})
            End If
        End If
        ba = tmplist.ToArray
        Return ba
    End Function

    ''' <summary>
    ''' Each word contributes its low byte then its high byte, and the bytes are decoded as UTF-8 up
    ''' to the first NUL. A word of &amp;H4241 yields "AB". modValue selects ModValue instead of
    ''' IndataValue.
    ''' </summary>
    Public Function Config2Str(ByRef cfg As BigConfig, ByVal start As UInt16, ByVal length As UInt16, Optional ByVal modValue As Boolean = False) As String
        Dim str As String = ""
        Dim tmplist As New List(Of Byte)
        For i As UInt16 = 0 To length - 1
            If modValue Then
                tmplist.Add(cfg.ConfigList(start + i).ModValue And &HFF)
                tmplist.Add(cfg.ConfigList(start + i).ModValue >> 8)
            Else
                tmplist.Add(cfg.ConfigList(start + i).IndataValue And &HFF)
                tmplist.Add(cfg.ConfigList(start + i).IndataValue >> 8)
            End If
        Next
        str = System.Text.Encoding.UTF8.GetString(tmplist.ToArray)
        str = str.Split(ChrW(0))(0)
        Return str
    End Function
    ''' <summary>
    ''' Inverse of Config2Str: the trimmed text, its terminator and the space padding are packed
    ''' little-endian into IndataValue, so "AB" becomes &amp;H42*256+&amp;H41 in the first word.
    ''' </summary>
    Public Sub Str2Config(ByVal str As String, ByRef cfg As BigConfig, ByVal start As UInt16, ByVal length As UInt16)
        str = str.Trim
        Dim tmplist As New List(Of Byte)
        tmplist.AddRange(Str2UTF8(str, -1))

        tmplist.Add(0)
        For i As UInt16 = 0 To length - 1
            If i >= tmplist.Count Then Exit For
            cfg.ConfigList(start + i).IndataValue = tmplist(i * 2 + 1) * 256 + tmplist(i * 2)
        Next
    End Sub

    '使用utf8编码，直接10英文字符并且结尾再带\0，但可以显示中文
    Public Sub ChkTxtMaxByteUTF8(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim tmpStr As String = sender.Text
        Dim cnt As Integer
        Do
            If tmpStr.Length < 1 Then Exit Do

            cnt = System.Text.Encoding.UTF8.GetBytes(tmpStr).Length
            If cnt <= MaxByte - 1 Then Exit Do
            tmpStr = tmpStr.Remove(tmpStr.Length - 1)

        Loop


        sender.Text = tmpStr
        sender.SelectionStart = sender.Text.Length
    End Sub
    ''' <summary>
    ''' Widens the drop-down to the widest trimmed item plus the scrollbar width (added only when
    ''' items exceed MaxDropDownItems); it never narrows. If an item cannot be cast to String, the
    ''' catch applies the width measured so far. The Graphics object is disposed afterwards.
    ''' </summary>
    Public Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim maxwidth As Int16 = Com.DropDownWidth
        Dim tmpwidth As Int16 = 0
        Dim CBFont As Font = Com.Font

        Dim objGraphic As Graphics = Com.CreateGraphics()
        Dim ScrollBarWidth As Int32 = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)  '滚动条的宽度

        Try
            For Each child As String In Com.Items
                If child IsNot Nothing Then
                    tmpwidth = objGraphic.MeasureString(child.ToString().Trim(), CBFont).Width + ScrollBarWidth
                    If maxwidth < tmpwidth Then maxwidth = tmpwidth
                End If
            Next
            Com.DropDownWidth = maxwidth
        Catch ex As Exception
            Com.DropDownWidth = maxwidth
        End Try
        objGraphic.Dispose()
    End Sub

    ''' <summary>
    ''' Reads one register at Addr_Config_2300+3 into ContrPassword. When it differs from
    ''' SoftPassword, the InPW dialog decides the result: OK gives 密码正确, anything else 密码错误.
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If ReadWriteData(ModAddr, ComCmd.em3_ReadPara, Mod_Enum_750.Addr_Config_2300 + 3, 1, 0, -1, 100) = False Then
            Return ReadPWResult.通讯失败
        Else
            ContrPassword = InData(0)
            If ContrPassword <> SoftPassword Then
                Dim pw As New InPW
                If pw.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Return ReadPWResult.密码正确
                Else
                    Return ReadPWResult.密码错误
                End If
            Else
                Return ReadPWResult.密码正确
            End If
        End If

    End Function

    '优先采用定制的名称，否则使用默认的名称
    Public Function getInputName(ByRef StringC() As String, ByRef StringTW() As String, ByRef StringE() As String, ByVal Index As UInt16, ByRef StringDef As String)
        ' A non-empty StringDef overrides the name only for Index 0; every other case looks up the
        ' ParaSet_750 Input tables through GetDisplayStr.
        If Index = 0 And StringDef <> "" Then
            Return StringDef
        Else
            Return GetDisplayStr(ParaSet_750.Input_C, ParaSet_750.Input_TW, ParaSet_750.Input_E, Index)
        End If
    End Function
End Module
