' The screwdriver controller's state and its side of the protocol, as the program defines it:
' the frames come from Cal_Start, Cal_End, Cal_Leave, SendMode81Response, SendMode82Response,
' SendMode83Frame (Form1.Calibration.vb), SendRecordPacket, SendCalibrationStatus, SendSlopeValue
' (Form1.ToolRecord.vb); the answers are shaped as Sp_Receiving reads them, and the meter lines as
' Sp_Receiving2 cuts them per meter model (Form1.Receiving.vb). Every frame, both ways, ends with the
' sum of the bytes from index 5 up to the last, mod 256.
Option Strict On

Imports System.Globalization
Imports System.Linq
Imports System.Text

Module Device
    Public Const NoMode As Integer = -1
    ' Bytes 7 (mode), 8 (scale) and 9 (direction: 0 positive, 1 negative) of the last 80 start.
    Public Mode As Integer = NoMode
    Public Scale As Byte
    Public Direction As Byte
    Public MultiCount As Integer
    Public Slope As Integer = 1000
    Public Intercept As Integer = 0
    Public MeterModel As String = "KTM-1000"
    Public Silent As Boolean

    ' The tool record as the 84 frames carry it from the ID on (numbers high byte first):
    ' ID 0-19, date 20-23 (year, month, day), pole 24, max RPM 25-26, min RPM 27-28, ratio 29-30,
    ' max torque 31-32, min torque 33-34, maintenance count 35-37, total count 38-40, reset 41.
    Public ReadOnly Record As Byte() = NewRecord()

    Private Function NewRecord() As Byte()
        Dim r(41) As Byte
        Encoding.ASCII.GetBytes("BENCH-TOOL-000000001").CopyTo(r, 0)
        PutNumber(r, 20, 2, Date.Today.Year)
        r(22) = CByte(Date.Today.Month)
        r(23) = CByte(Date.Today.Day)
        r(24) = 4                      ' pole
        PutNumber(r, 25, 2, 1000)      ' max RPM
        PutNumber(r, 27, 2, 100)       ' min RPM
        PutNumber(r, 29, 2, 1600)      ' ratio 16.00, sent without its point
        PutNumber(r, 31, 2, 2040)      ' max torque, hundredths of kgf.cm (2 N.m)
        PutNumber(r, 33, 2, 510)       ' min torque (0.5 N.m)
        Return r
    End Function

    Private Sub PutNumber(buffer As Byte(), index As Integer, size As Integer, value As Integer)
        For i = size - 1 To 0 Step -1
            buffer(index + i) = CByte(value And &HFF)
            value >>= 8
        Next
    End Sub

    Private Function GetNumber(buffer As Byte(), index As Integer, size As Integer) As Integer
        Dim value = 0
        For i = 0 To size - 1
            value = value * 256 + buffer(index + i)
        Next
        Return value
    End Function

    ' Full length of each frame the PC sends, by function code; 0 for an unknown code.
    Public Function FrameLength(func As Byte) As Integer
        Select Case func
            Case &H80 : Return 12
            Case &H81, &H85 : Return 7
            Case &H82, &H83 : Return 19
            Case &H84 : Return 49
            Case &H86 : Return 11
            Case Else : Return 0
        End Select
    End Function

    Public Function Checksum(frame As Byte()) As Byte
        Dim sum = 0
        For i = 5 To frame.Length - 2
            sum += frame(i)
        Next
        Return CByte(sum Mod 256)
    End Function

    Private Function Seal(frame As Byte()) As Byte()
        frame(frame.Length - 1) = Checksum(frame)
        Return frame
    End Function

    Public Function ModeName(value As Integer) As String
        Select Case value
            Case NoMode : Return "none"
            Case 0 : Return "intercept"
            Case 1 : Return "slope"
            Case 2 : Return "multi-point"
            Case 3 : Return "dynamic"
            Case 4 : Return "static"
            Case 5 : Return "count reset"
            Case 6 : Return "slope read/write"
            Case Else : Return "mode " & value
        End Select
    End Function

    Public Function Describe(f As Byte()) As String
        Select Case f(2)
            Case &H80
                Dim kind = If(f(5) = &HFC, "start", If(f(5) = &HFB AndAlso f(6) = &HFA, "save",
                           If(f(5) = &HFB AndAlso f(6) = 0, "leave", "unknown")))
                Return $"80 {kind}: mode {f(7)} ({ModeName(f(7))}), scale {f(8)}, direction {f(9)}, step {f(10)}"
            Case &H81 : Return $"81 intercept status {f(5)}"
            Case &H82 : Return $"82 slope sample: scale {f(5)}, slope {GetNumber(f, 16, 2)}"
            Case &H83
                Return $"83 multi-point: scale {f(5)}, meter {Encoding.ASCII.GetString(f, 11, 3)}." &
                       $"{Encoding.ASCII.GetString(f, 14, 2)}, count {f(16)}, finish {f(17)}"
            Case &H84
                Return $"84 record {If(f(5) = 1, "write", "read")}: ID ""{Encoding.ASCII.GetString(f, 6, 20)}"", reset {f(47)}"
            Case &H85 : Return $"85 status {f(5)}"
            Case &H86
                Return $"86 slope/intercept {If(f(5) = 1, "write", "read")}: slope {GetNumber(f, 6, 2)}, intercept {GetNumber(f, 8, 2)}"
            Case Else : Return "unknown"
        End Select
    End Function

    Private lastFrame As Byte() = {}
    Private lastFrameAt As DateTime

    ' Answers one whole frame from the PC (its checksum already checked). The program resends a
    ' request every 20-30 ms until its answer arrives; a copy of the previous frame that comes
    ' within 300 ms of it is such a resend and is answered once only.
    Public Sub Handle(f As Byte())
        Dim resend = f.SequenceEqual(lastFrame) AndAlso (DateTime.UtcNow - lastFrameAt).TotalMilliseconds < 300
        lastFrame = f
        lastFrameAt = DateTime.UtcNow
        If resend Then
            Log("  resend, already answered")
            Return
        End If
        Select Case f(2)
            Case &H80
                ' Bytes 4-5 of the ack repeat bytes 5-6 of the command (FC 00 start, FB FA save,
                ' FB 00 leave). Only a start ack carries bytes 6-9, its mode, scale, direction and
                ' step: the program reads the mode from start acks alone.
                Dim ack = NewFrame(&H80, 8, 13)
                Array.Copy(f, 5, ack, 4, If(f(5) = &HFC, 6, 2))
                Seal(ack)
                If f(5) = &HFC Then
                    Mode = f(7)
                    Scale = f(8)
                    Direction = f(9)
                    SendController(ack, 0, "start ack")
                    If Mode = 2 Then MultiCount = 0
                    If Mode = 5 Then ResetCount(Scale)
                ElseIf f(5) = &HFB AndAlso (f(6) = &HFA OrElse f(6) = 0) Then
                    SendController(ack, 0, If(f(6) = &HFA, "save ack", "leave ack"))
                    If f(6) = 0 Then Mode = NoMode
                Else
                    Log("  unknown 80 command, not answered")
                End If
            Case &H81
                If f(5) = 1 Then SendController(StatusFrame(&H81, 0), 200, "intercept ready to save")
            Case &H85
                If f(5) = 1 Then SendController(StatusFrame(&H85, 0), 200, "calibration done")
            Case &H83
                MultiCount = f(16)
                Scale = f(5)
            Case &H84
                If f(5) = 1 Then
                    Array.Copy(f, 6, Record, 0, Record.Length)
                    If Record(41) = 1 Then Log("  counter pointer reset")
                End If
                Dim reply = NewFrame(&H84, &H2B, 48)
                Record.CopyTo(reply, 5)
                SendController(Seal(reply), 0, "record")
            Case &H86
                If f(5) = 1 Then
                    Slope = GetNumber(f, 6, 2)
                    Intercept = GetNumber(f, 8, 2)
                End If
                Dim reply = NewFrame(&H86, 4, 10)
                PutNumber(reply, 5, 2, Slope)
                PutNumber(reply, 7, 2, Intercept)
                SendController(Seal(reply), 0, "slope/intercept")
        End Select
    End Sub

    ' Mode 5: scale 0 resets the maintenance count, 1 the total count; the 85 status 0 follows.
    Private Sub ResetCount(which As Byte)
        If which > 1 Then
            Log($"  count reset: scale {which} names no count, nothing reset")
        Else
            PutNumber(Record, If(which = 0, 35, 38), 3, 0)
            Log("  " & If(which = 0, "maintenance", "total") & " count reset to 0")
        End If
        SendController(StatusFrame(&H85, 0), 200, "count reset done")
    End Sub

    ' A frame to the PC: 5D 4E, function, length byte, 00, zeros up to the checksum.
    Private Function NewFrame(func As Byte, lengthByte As Byte, size As Integer) As Byte()
        Dim frame(size - 1) As Byte
        frame(0) = &H5D
        frame(1) = &H4E
        frame(2) = func
        frame(3) = lengthByte
        Return frame
    End Function

    ' 81 or 85 with a status: 5D 4E 8x 01 00 status status.
    Private Function StatusFrame(func As Byte, status As Byte) As Byte()
        Dim frame = NewFrame(func, 1, 7)
        frame(5) = status
        Return Seal(frame)
    End Function

    ' One fastening: the controller's frame for its mode and the meter's line for the same torque.
    Public Sub Fasten(torque As Double)
        Dim text = torque.ToString("000.00", CultureInfo.InvariantCulture)
        If torque < 0 OrElse text.Length <> 6 Then
            Log("fasten: the torque must be 0 to 999.99 kgf.cm")
            Return
        End If
        Dim digits = Encoding.ASCII.GetBytes(text.Replace(".", ""))
        Dim frame As Byte() = Nothing
        Dim what = ""
        Select Case Mode
            Case 0
                frame = StatusFrame(&H81, 1)
                what = "intercept torque"
            Case 3, 4
                frame = StatusFrame(&H85, 1)
                what = ModeName(Mode) & " torque"
            Case 1
                frame = NewFrame(&H82, &HD, 14)
                frame(5) = Scale
                digits.CopyTo(frame, 6)
                PutNumber(frame, 11, 2, Slope)
                what = "slope torque " & text
            Case 2
                MultiCount = Math.Min(MultiCount + 1, 255)
                frame = NewFrame(&H83, 8, 13)
                frame(5) = Scale
                digits.CopyTo(frame, 6)
                frame(11) = CByte(MultiCount)
                what = $"multi-point torque {text}, count {MultiCount}"
        End Select
        If frame Is Nothing Then
            Log($"  no controller frame in mode {ModeName(Mode)}")
            SendMeter(MeterLine(torque), DateTime.UtcNow)
        ElseIf Mode = 2 Then
            ' Multi-point: the 83 frame names the sample (its count), so it goes first; the meter's
            ' line follows at once, to be in its slot before ShortR looks 500 ms after the frame.
            SendMeter(MeterLine(torque), SendController(Seal(frame), 0, what).AddMilliseconds(100))
        Else
            ' The slope step counts as ready only when the meter's reading is in before the 82 frame.
            SendMeter(MeterLine(torque), DateTime.UtcNow)
            SendController(Seal(frame), 600, what)
        End If
    End Sub

    ' The line each meter model sends, cut by Sp_Receiving2: KTM-1000 Mid(9, 7) once "-" is
    ' removed; FUTEK-IHH500 the number after the "+"; others Mid(7, 5) once the sign is removed.
    Public Function MeterLine(torque As Double) As String
        Dim negative = (Direction = 1)
        Dim inv = CultureInfo.InvariantCulture
        Select Case MeterModel.ToUpperInvariant()
            Case "KTM-1000"
                Return "KTM1000 " & If(negative, "-", "") & torque.ToString("000.00", inv) & " kgf.cm"
            Case "FUTEK-IHH500"
                Return If(negative, "- ", "+ ") & torque.ToString("000.00", inv) & " kgf.cm"
            Case Else
                Return "TQ    " & If(negative, "-", "+") & torque.ToString("00.00", inv) & " kgf.cm"
        End Select
    End Function

    Public Function StatusText() As String
        Dim r = Record
        Return $"mode {ModeName(Mode)}, scale {Scale}, direction {If(Direction = 1, "negative", "positive")}, " &
               $"multi-point count {MultiCount}, slope {Slope}, intercept {Intercept}, meter {MeterModel}, " &
               $"{If(Silent, "silent", "answering")}" & vbLf &
               $"  record: ID ""{Encoding.ASCII.GetString(r, 0, 20)}"", date {GetNumber(r, 20, 2)}-{r(22)}-{r(23)}, " &
               $"pole {r(24)}, RPM {GetNumber(r, 27, 2)}..{GetNumber(r, 25, 2)}, ratio {GetNumber(r, 29, 2)}, " &
               $"torque {GetNumber(r, 33, 2)}..{GetNumber(r, 31, 2)}, maintenance count {GetNumber(r, 35, 3)}, " &
               $"total count {GetNumber(r, 38, 3)}, reset flag {r(41)}"
    End Function
End Module
