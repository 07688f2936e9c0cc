' ModbusSensor: a stand-in for an RS485 Modbus RTU sensor, for tests and tries of rs485.
' It is not a rebuilt device: it answers Modbus RTU requests on the far end of a socat pty pair
' (the near end, e.g. /dev/ttyUSB9, is what rs485 opens) from registers kept in a text file.
'
' Usage: mono ModbusSensor.exe <far-end device> <register file> [reply delay ms]
'
' Register file, one register a line, '#' starts a comment:
'     <address> input <register> <value>
'     <address> holding <register> <value>
' A slave address is held when it has at least one line; its unlisted registers read 0.
' Values are 16-bit: -32768..65535, decimal or 0x hex; negatives are kept as two's complement.
' The file is reloaded when its modification time or size changes, checked before each request;
' a reload drops what functions 6 and 16 wrote (writes live in memory only).
'
' Functions: 3 read holding, 4 read input, 6 write single holding (reply echoes the request),
' 16 write multiple holding (reply address, 16, start, count, CRC). An unknown function code in
' a frame with a good CRC gets exception 1, a bad count exception 3. No reply to a bad CRC or to
' an address not held. Framing is by length per function; on a bad CRC with more than a frame
' buffered one byte is dropped to resynchronise, and a gap of more than 50 ms drops a partial frame.
Option Strict On
Option Infer On

Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Threading

Module ModbusSensor
    Private Const GapMs As Double = 50
    Private ReadOnly Inputs As New Dictionary(Of Integer, UShort)   ' key: address * 65536 + register
    Private ReadOnly Holdings As New Dictionary(Of Integer, UShort)
    Private ReadOnly Slaves As New HashSet(Of Integer)
    Private RegFile As String = ""
    Private LoadedStamp As String = ""
    Private ReplyDelay As Integer

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: ModbusSensor <far-end device> <register file> [reply delay ms]")
            Return 2
        End If
        RegFile = args(1)
        If args.Length > 2 Then ReplyDelay = Integer.Parse(args(2), CultureInfo.InvariantCulture)
        ReloadIfChanged()
        Dim lastError = ""
        Do  ' reopen when the pty goes away, e.g. socat was restarted
            Try
                Serve(args(0))
                lastError = ""
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                If ex.Message <> lastError Then Console.WriteLine("port " & args(0) & ": " & ex.Message)
                lastError = ex.Message
            End Try
            Thread.Sleep(500)
        Loop
    End Function

    Private Sub Serve(device As String)
        Using port As New FileStream(device, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Console.WriteLine("listening on " & device)
            Dim buf As New List(Of Byte)
            Dim chunk(511) As Byte
            Dim last = DateTime.UtcNow
            Do
                Dim n = port.Read(chunk, 0, chunk.Length)
                If n <= 0 Then Return
                Dim now = DateTime.UtcNow
                If buf.Count > 0 AndAlso (now - last).TotalMilliseconds > GapMs Then
                    Console.WriteLine("gap, dropped " & HexOf(buf))
                    buf.Clear()
                End If
                last = now
                buf.AddRange(chunk.Take(n))
                Do
                    Dim need = FrameLength(buf)
                    If need = 0 OrElse (need < 0 AndAlso buf.Count < 4) Then Exit Do
                    If need < 0 AndAlso CrcOk(buf, buf.Count) Then need = buf.Count  ' unknown function
                    If need > 0 AndAlso buf.Count < need Then Exit Do      ' wait for the rest
                    If need > 0 AndAlso CrcOk(buf, need) Then
                        Dim frame = buf.GetRange(0, need).ToArray()
                        buf.RemoveRange(0, need)
                        Dim reply = HandleFrame(frame)
                        Console.WriteLine("rx " & HexOf(frame) & If(reply Is Nothing, "  (no reply)", "  tx " & HexOf(reply)))
                        If reply IsNot Nothing Then
                            If ReplyDelay > 0 Then Thread.Sleep(ReplyDelay)
                            port.Write(reply, 0, reply.Length)
                            port.Flush()
                        End If
                    ElseIf need < 0 OrElse buf.Count > need Then
                        Console.WriteLine("resync, dropped " & buf(0).ToString("X2"))
                        buf.RemoveAt(0)
                    Else
                        Exit Do     ' one frame with a bad CRC: the next gap drops it
                    End If
                Loop
            Loop
        End Using
    End Sub

    ' Length of the request starting the buffer, 0 when not yet known, -1 for an unknown function.
    Private Function FrameLength(buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return 0
        Select Case buf(1)
            Case 3, 4, 6 : Return 8
            Case 16 : Return If(buf.Count < 7, 0, 9 + buf(6))
            Case Else : Return -1
        End Select
    End Function

    Private Function HandleFrame(f As Byte()) As Byte()
        ReloadIfChanged()
        Dim addr As Integer = f(0), fn As Integer = f(1)
        If Not Slaves.Contains(addr) Then Return Nothing
        If fn <> 3 AndAlso fn <> 4 AndAlso fn <> 6 AndAlso fn <> 16 Then Return ErrorReply(addr, fn, 1)
        Dim start = f(2) * 256 + f(3), count = f(4) * 256 + f(5)
        Select Case fn
            Case 3, 4
                If count < 1 OrElse count > 125 Then Return ErrorReply(addr, fn, 3)
                Dim regs = If(fn = 3, Holdings, Inputs)
                Dim r As New List(Of Byte) From {CByte(addr), CByte(fn), CByte(count * 2)}
                For i = 0 To count - 1
                    Dim v As UShort = 0
                    regs.TryGetValue(addr * 65536 + ((start + i) And &HFFFF), v)
                    r.Add(CByte(v >> 8)) : r.Add(CByte(v And &HFF))
                Next
                Return WithCrc(r)
            Case 6
                Holdings(addr * 65536 + start) = CUShort(count)     ' bytes 4..5 hold the value here
                Return f
            Case 16
                If count < 1 OrElse count > 123 OrElse f(6) <> count * 2 Then Return ErrorReply(addr, fn, 3)
                For i = 0 To count - 1
                    Holdings(addr * 65536 + ((start + i) And &HFFFF)) = CUShort(f(7 + 2 * i) * 256 + f(8 + 2 * i))
                Next
                Return WithCrc(f.Take(6).ToList())
        End Select
        Return Nothing
    End Function

    Private Function ErrorReply(addr As Integer, fn As Integer, code As Byte) As Byte()
        Return WithCrc(New List(Of Byte) From {CByte(addr), CByte((fn Or &H80) And &HFF), code})
    End Function

    Private Sub ReloadIfChanged()
        Dim info As New FileInfo(RegFile)
        If Not info.Exists Then
            If LoadedStamp <> "missing" Then Console.WriteLine("register file missing: " & RegFile)
            LoadedStamp = "missing"
            Return
        End If
        Dim stamp = info.LastWriteTimeUtc.Ticks.ToString() & "/" & info.Length.ToString()
        If stamp = LoadedStamp Then Return
        LoadedStamp = stamp
        Inputs.Clear() : Holdings.Clear() : Slaves.Clear()
        Dim lineNo = 0
        For Each raw In File.ReadAllLines(RegFile)
            lineNo += 1
            Dim text = raw
            If text.Contains("#") Then text = text.Substring(0, text.IndexOf("#"c))
            Dim p = text.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If p.Length = 0 Then Continue For
            Dim addr, reg, value As Integer
            Dim kind = If(p.Length = 4, p(1).ToLowerInvariant(), "")
            If (kind <> "input" AndAlso kind <> "holding") OrElse Not Integer.TryParse(p(0), addr) OrElse
               Not Integer.TryParse(p(2), reg) OrElse Not ParseValue(p(3), value) OrElse
               addr < 0 OrElse addr > 255 OrElse reg < 0 OrElse reg > 65535 OrElse value < -32768 OrElse value > 65535 Then
                Console.WriteLine("register file line " & lineNo & " skipped: " & raw)
                Continue For
            End If
            Slaves.Add(addr)
            Dim regs = If(kind = "input", Inputs, Holdings)
            regs(addr * 65536 + reg) = CUShort(value And &HFFFF)
        Next
        Console.WriteLine("loaded " & RegFile & ": " & Inputs.Count & " input, " & Holdings.Count &
                          " holding registers, addresses " & String.Join(",", Slaves.OrderBy(Function(a) a)))
    End Sub

    Private Function ParseValue(s As String, ByRef value As Integer) As Boolean
        If s.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
            Return Integer.TryParse(s.Substring(2), NumberStyles.HexNumber, CultureInfo.InvariantCulture, value)
        End If
        Return Integer.TryParse(s, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, value)
    End Function

    ' Modbus CRC-16: polynomial 0xA001 (reflected 0x8005), initial 0xFFFF, sent low byte first.
    Public Function Crc16(data As IList(Of Byte), length As Integer) As Integer
        Dim crc = &HFFFF
        For i = 0 To length - 1
            crc = crc Xor data(i)
            For b = 1 To 8
                crc = If((crc And 1) <> 0, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return crc
    End Function

    Private Function CrcOk(buf As IList(Of Byte), length As Integer) As Boolean
        Dim crc = Crc16(buf, length - 2)
        Return buf(length - 2) = (crc And &HFF) AndAlso buf(length - 1) = (crc >> 8)
    End Function

    Private Function WithCrc(r As List(Of Byte)) As Byte()
        Dim crc = Crc16(r, r.Count)
        r.Add(CByte(crc And &HFF)) : r.Add(CByte(crc >> 8))
        Return r.ToArray()
    End Function

    Private Function HexOf(b As IEnumerable(Of Byte)) As String
        Return String.Join(" ", b.Select(Function(x) x.ToString("X2")))
    End Function
End Module
