' Bench: stands in for the two devices on the calibration bench, the electric screwdriver's
' controller (serial port 1, binary frames that start 5D 4E) and the torque meter (serial port 2,
' text lines), so the program can run without them, on socat pseudo-terminals:
'
'   socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/tas-bench-ctl &
'   socat pty,raw,echo=0,link=/dev/ttyUSB1 pty,raw,echo=0,link=/tmp/tas-bench-meter &
'   LD_PRELOAD=/work/main/stubs/shim/modemshim.so mono Bench.exe /tmp/tas-bench-ctl /tmp/tas-bench-meter [meterModel]
'
' It answers the frames the program sends as Sp_Receiving expects them (Device.vb) and prints
' every frame received and sent as hex, one line each. Commands on standard input, one a line:
'   fasten <torque>     a fastening of <torque> kgf.cm: the controller frame for the current
'                       mode and the meter's line for that torque (meter first in slope mode)
'   meter <model>       KTM-1000, FUTEK-IHH500 or another meter (KTM-6 ... KTM-250)
'   silent on|off       the controller stops/resumes answering (shows the program's timeouts)
'   raw <hex bytes>     writes those bytes to the controller port as one frame
'   meterline <text>    writes <text> and CR LF to the meter port
'   status              prints the controller's state
'   quit                exits
' At the end of standard input it keeps serving until it is killed.
Option Strict On

Imports System.Globalization
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Threading

Module Program
    ' The program reads whatever bytes are waiting as one frame, so writes on one port are kept
    ' at least this far apart.
    Private Const GapMs As Integer = 200
    ' After this long without a byte, a short frame is dropped.
    Private Const IdleMs As Integer = 100

    Private ControllerPort As SerialPort
    Private MeterPort As SerialPort
    Private ReadOnly SlotLock As New Object
    Private ReadOnly LogLock As New Object
    Private ReadOnly NextSlot As New Dictionary(Of SerialPort, DateTime)

    Sub Main(args As String())
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono Bench.exe <controllerPty> <meterPty> [meterModel]")
            Environment.Exit(2)
        End If
        If args.Length > 2 Then Device.MeterModel = args(2)
        Try
            ControllerPort = OpenPort(args(0))
            MeterPort = OpenPort(args(1))
        Catch ex As Exception
            Console.Error.WriteLine("cannot open the ports: " & ex.Message)
            Environment.Exit(1)
        End Try
        StartThread(AddressOf ReadController)
        StartThread(AddressOf ReadMeter)
        Log($"bench ready: controller {args(0)}, meter {args(1)} ({Device.MeterModel})")
        Do
            Dim line = Console.ReadLine()
            If line Is Nothing Then Thread.Sleep(Timeout.Infinite)
            Try
                Execute(line.Trim())
            Catch ex As Exception
                Log("error: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Execute(line As String)
        If line = "" Then Return
        Dim space = line.IndexOf(" "c)
        Dim command = If(space < 0, line, line.Substring(0, space)).ToLowerInvariant()
        Dim rest = If(space < 0, "", line.Substring(space + 1).Trim())
        Select Case command
            Case "fasten"
                Dim torque As Double
                If Double.TryParse(rest, NumberStyles.Float, CultureInfo.InvariantCulture, torque) Then
                    Device.Fasten(torque)
                Else
                    Log("fasten needs a torque in kgf.cm, e.g. fasten 12.34")
                End If
            Case "meter"
                If rest <> "" Then Device.MeterModel = rest
                Log("meter model: " & Device.MeterModel)
            Case "silent"
                Device.Silent = (rest.ToLowerInvariant() = "on")
                Log("controller " & If(Device.Silent, "silent", "answering"))
            Case "raw"
                SendController(ParseHex(rest), 0, "raw")
            Case "meterline"
                SendMeter(rest, DateTime.UtcNow)
            Case "status"
                Log(Device.StatusText())
            Case "quit"
                ' Mono's Environment.Exit never returns while the port threads poll; end outright.
                Diagnostics.Process.GetCurrentProcess().Kill()
            Case Else
                Log("commands: fasten <torque>, meter <model>, silent on|off, raw <hex bytes>, " &
                    "meterline <text>, status, quit")
        End Select
    End Sub

    Private Function OpenPort(path As String) As SerialPort
        Dim port As New SerialPort(path, 9600, Parity.None, 8, StopBits.One) With {
            .ReadTimeout = 50, .WriteTimeout = 2000}
        port.Open()
        Return port
    End Function

    Private Sub StartThread(body As ThreadStart)
        Dim t As New Thread(body) With {.IsBackground = True}
        t.Start()
    End Sub

    ' Mono never raises DataReceived, so both ports are polled. Whole frames are taken off the
    ' front of the buffer as they complete.
    Private Sub ReadController()
        Dim buffer As New List(Of Byte)
        Dim lastByte = DateTime.UtcNow
        Do
            Dim chunk = ReadSome(ControllerPort)
            If chunk.Length > 0 Then
                buffer.AddRange(chunk)
                lastByte = DateTime.UtcNow
            End If
            TakeFrames(buffer, (DateTime.UtcNow - lastByte).TotalMilliseconds >= IdleMs)
        Loop
    End Sub

    Private Sub ReadMeter()
        Do
            Dim chunk = ReadSome(MeterPort)
            If chunk.Length > 0 Then Log("PC>METER " & ToHex(chunk))
        Loop
    End Sub

    Private Function ReadSome(port As SerialPort) As Byte()
        Dim chunk(511) As Byte
        Dim count = 0
        Try
            count = port.Read(chunk, 0, chunk.Length)
        Catch ex As TimeoutException
        Catch ex As IOException
            Log("read error on " & port.PortName & ": " & ex.Message)
            Thread.Sleep(1000)
        End Try
        If count = 0 Then Thread.Sleep(10)
        Array.Resize(chunk, count)
        Return chunk
    End Function

    ' Frame layout: 5D 4E, function in byte 2, a length fixed by the function, and the checksum
    ' last. Bytes before a header are junk and dropped.
    Private Sub TakeFrames(buffer As List(Of Byte), idle As Boolean)
        Do
            Dim start = 0
            While start < buffer.Count AndAlso Not (buffer(start) = &H5D AndAlso
                    (start + 1 = buffer.Count OrElse buffer(start + 1) = &H4E))
                start += 1
            End While
            If start > 0 Then
                Log("PC>CTL  " & ToHex(buffer.GetRange(0, start)) & "  junk, dropped")
                buffer.RemoveRange(0, start)
            End If
            If buffer.Count < 3 Then
                If idle AndAlso buffer.Count > 0 Then Drop(buffer, buffer.Count, "incomplete")
                Return
            End If
            Dim size = Device.FrameLength(buffer(2))
            If size = 0 Then
                Drop(buffer, 2, "unknown function")
                Continue Do
            End If
            If buffer.Count < size Then
                If idle Then Drop(buffer, buffer.Count, "incomplete")
                Return
            End If
            Dim frame = buffer.GetRange(0, size).ToArray()
            buffer.RemoveRange(0, size)
            Dim expected = Device.Checksum(frame)
            If frame(size - 1) <> expected Then
                Log($"PC>CTL  {ToHex(frame)}  bad checksum (expected {expected:X2}), ignored")
                Continue Do
            Else
                Log("PC>CTL  " & ToHex(frame) & "  " & Device.Describe(frame))
            End If
            If Device.Silent Then
                Log("  (silent: not answered)")
            Else
                Device.Handle(frame)
            End If
        Loop
    End Sub

    Private Sub Drop(buffer As List(Of Byte), count As Integer, why As String)
        Log("PC>CTL  " & ToHex(buffer.GetRange(0, count)) & "  " & why & ", dropped")
        buffer.RemoveRange(0, count)
    End Sub

    ' Writes a frame to the PC at least delayMs from now, in the port's next free slot, and
    ' returns the time of that slot.
    Public Function SendController(frame As Byte(), delayMs As Integer, what As String) As DateTime
        Return Schedule(ControllerPort, frame, DateTime.UtcNow.AddMilliseconds(delayMs),
                        "CTL>PC  " & ToHex(frame) & "  " & what)
    End Function

    ' Writes one meter line (CR LF added) no earlier than notBefore.
    Public Sub SendMeter(text As String, notBefore As DateTime)
        Dim bytes = Encoding.ASCII.GetBytes(text & vbCrLf)
        Schedule(MeterPort, bytes, notBefore, "METER>PC """ & text & """")
    End Sub

    Private Function Schedule(port As SerialPort, data As Byte(), notBefore As DateTime, logLine As String) As DateTime
        Dim slot As DateTime
        SyncLock SlotLock
            Dim free As DateTime = Nothing
            NextSlot.TryGetValue(port, free)
            slot = If(notBefore > free, notBefore, free)
            NextSlot(port) = slot.AddMilliseconds(GapMs)
        End SyncLock
        StartThread(
            Sub()
                Dim wait = (slot - DateTime.UtcNow).TotalMilliseconds
                If wait > 0 Then Thread.Sleep(CInt(wait))
                Try
                    port.Write(data, 0, data.Length)
                    Log(logLine)
                Catch ex As Exception
                    Log("write error on " & port.PortName & ": " & ex.Message)
                End Try
            End Sub)
        Return slot
    End Function

    Public Sub Log(text As String)
        SyncLock LogLock
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
        End SyncLock
    End Sub

    Public Function ToHex(bytes As IEnumerable(Of Byte)) As String
        Return String.Join(" ", bytes.Select(Function(b) b.ToString("X2")))
    End Function

    Private Function ParseHex(text As String) As Byte()
        Dim digits = text.Replace(" ", "").Replace(",", "")
        If digits.Length = 0 OrElse digits.Length Mod 2 <> 0 Then Throw New FormatException("raw needs whole hex bytes")
        Return Enumerable.Range(0, digits.Length \ 2).
            Select(Function(i) Byte.Parse(digits.Substring(2 * i, 2), NumberStyles.HexNumber)).ToArray()
    End Function
End Module
