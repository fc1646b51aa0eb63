' Stand-in for the controller, which can't be had here.
' It plays the Modbus RTU slave on the far end of a pseudo-terminal (see device.sh).
'
' Usage: mono Device.exe <pty> <seed file> [<state file>]
'   seed file:  address=value lines (decimal); blank lines and lines starting with # are ignored.
'   state file: rewritten after every fn 6 / fn 5 write, before the reply is sent, with
'               address=value for each register that is not 0 and coil<N>=value for each coil
'               written.
'   poke file:  <state file>.poke; if present before a reply, its address=value lines are
'               applied to the registers and the file is deleted. Write it elsewhere and rename
'               it into place, so that it is never read half-written.
'
' Functions: 3 read registers, 6 write register, 5 write coil (0, FF00, AAAA), 9 flash
' unlock/erase/lock (echo), 10 flash data (first 7 bytes + CRC). Every address byte is answered,
' 0 included. A bad CRC or an unknown function gets no reply and the buffered bytes are dropped.

Imports System.IO

Module Program

    Dim Regs(65535) As UInt16
    Dim Coils As New SortedDictionary(Of Integer, Integer)
    Dim Flash As New Dictionary(Of Long, Byte)
    Dim StatePath As String = ""

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Device.exe <pty> <seed file> [<state file>]")
            Return 2
        End If
        ApplyPairs(args(1))
        If args.Length > 2 Then StatePath = args(2)

        Dim port As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Console.WriteLine("ready " & args(0))

        Dim buf As New List(Of Byte)
        Dim chunk(511) As Byte
        Dim lastByte As DateTime = DateTime.Now
        Do
            Dim n As Integer = port.Read(chunk, 0, chunk.Length)
            If n <= 0 Then
                If Not File.Exists(args(0)) Then Return 0
                Threading.Thread.Sleep(50)
                Continue Do
            End If
            ' Bytes left over from a frame that stopped half-way more than 0.5 s ago are dropped.
            If (DateTime.Now - lastByte).TotalMilliseconds > 500 Then buf.Clear()
            lastByte = DateTime.Now
            For i = 0 To n - 1
                buf.Add(chunk(i))
            Next

            Do While buf.Count >= 2
                Dim need As Integer = FrameLength(buf)
                If need = 0 Then buf.Clear() : Exit Do
                If buf.Count < need Then Exit Do
                Dim frame As Byte() = buf.GetRange(0, need).ToArray()
                buf.RemoveRange(0, need)
                Dim reply As Byte() = Nothing
                If CrcOk(frame) Then
                    ApplyPoke()
                    reply = Answer(frame)
                End If
                If reply Is Nothing Then
                    buf.Clear()
                    Exit Do
                End If
                port.Write(reply, 0, reply.Length)
                port.Flush()
            Loop
        Loop
    End Function

    ' Length of the whole request from its function code, or 0 for an unknown function.
    Function FrameLength(b As List(Of Byte)) As Integer
        Select Case b(1)
            Case 1 To 6 : Return 8
            Case 9 : Return 10
            Case 10
                If b.Count < 7 Then Return 7
                Return 9 + b(6)
        End Select
        Return 0
    End Function

    ' The reply to a frame with a good CRC, or Nothing to stay silent.
    Function Answer(f As Byte()) As Byte()
        Dim a As Integer = f(2) * 256 + f(3)
        Dim v As Integer = f(4) * 256 + f(5)
        Select Case f(1)
            Case 3
                If v < 1 Or v > 125 Or a + v > 65536 Then Return Nothing
                Dim r(2 * v + 4) As Byte
                r(0) = f(0) : r(1) = 3 : r(2) = CByte(2 * v)
                For k = 0 To v - 1
                    r(3 + 2 * k) = CByte(Regs(a + k) >> 8)
                    r(4 + 2 * k) = CByte(Regs(a + k) And &HFF)
                Next
                Return WithCrc(r)
            Case 6
                Regs(a) = CUShort(v)
                WriteState()
                Return f
            Case 5
                If v <> 0 And v <> &HFF00 And v <> &HAAAA Then Return Nothing
                Coils(a) = v
                WriteState()
                Return f
            Case 9
                Dim fa As Long = FlashAddr(f)
                If v = 1 Then
                    For k = 0 To 2047
                        Flash.Remove(fa + k)
                    Next
                End If
                Return f
            Case 10
                Dim fa As Long = FlashAddr(f)
                For k = 0 To f(6) - 1
                    Flash(fa + k) = f(7 + k)
                Next
                Dim r(8) As Byte
                Array.Copy(f, r, 7)
                Return WithCrc(r)
        End Select
        Return Nothing
    End Function

    Function FlashAddr(f As Byte()) As Long
        Return (CLng(f(2)) << 24) Or (CLng(f(3)) << 16) Or (CLng(f(4)) << 8) Or f(5)
    End Function

    ' Standard Modbus CRC-16: init FFFF, polynomial A001 (reflected), no final XOR.
    Function Crc16(b As Byte(), count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i = 0 To count - 1
            crc = crc Xor b(i)
            For j = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        Return crc
    End Function

    ' The CRC goes in the last two bytes, low byte first.
    Function WithCrc(r As Byte()) As Byte()
        Dim crc As Integer = Crc16(r, r.Length - 2)
        r(r.Length - 2) = CByte(crc And &HFF)
        r(r.Length - 1) = CByte(crc >> 8)
        Return r
    End Function

    Function CrcOk(f As Byte()) As Boolean
        Dim crc As Integer = Crc16(f, f.Length - 2)
        Return f(f.Length - 2) = (crc And &HFF) And f(f.Length - 1) = (crc >> 8)
    End Function

    ' Applies address=value lines to the registers. Negative values are stored as 16-bit two's
    ' complement.
    Sub ApplyPairs(path As String)
        For Each raw In File.ReadAllLines(path)
            Dim line As String = raw.Trim()
            If line = "" Or line.StartsWith("#") Then Continue For
            Dim p As String() = line.Split("="c)
            Regs(CInt(p(0).Trim())) = CUShort(CInt(p(1).Trim()) And &HFFFF)
        Next
    End Sub

    Sub ApplyPoke()
        If StatePath = "" Then Exit Sub
        Dim poke As String = StatePath & ".poke"
        If Not File.Exists(poke) Then Exit Sub
        Try
            ApplyPairs(poke)
            File.Delete(poke)
        Catch ex As Exception
            Console.Error.WriteLine("poke file: " & ex.Message)
        End Try
    End Sub

    Sub WriteState()
        If StatePath = "" Then Exit Sub
        Dim sb As New Text.StringBuilder
        For i = 0 To 65535
            If Regs(i) <> 0 Then sb.Append(i & "=" & Regs(i) & vbLf)
        Next
        For Each c In Coils
            sb.Append("coil" & c.Key & "=" & c.Value & vbLf)
        Next
        File.WriteAllText(StatePath, sb.ToString())
    End Sub

End Module
