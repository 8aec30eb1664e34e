' Builds the command frames this form sends to the tool controller on SerialPort1, and opens both
' serial ports from the settings chosen on the form. Every frame starts with 5D 4E and a command
' byte and ends with a checksum, which is the low byte of the sum of the bytes from index 5 on.
' Buttons set the shared Mode string and enable timers, and each tick resends a frame until the
' handling in Sp_Receiving stops that timer. Data that arrives on either port is passed to the UI
' thread with BeginInvoke before it is read. Loading the form fills the model list from Model.CFG
' and lays out the report grid.
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.IO
Imports System.IO.StringReader
Imports System.IO.Ports
Imports DevComponents.DotNetBar


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SendRecordPacket converts these late-bound; Ratio must hold a string because Replace is
    ''' called on it, Max_RPM and Min_RPM must fit UInt16, and Motor_Pole must fit one byte.
    ''' </summary>
    Public Motor_Pole, Min_RPM, Max_RPM, Ratio As Object

    ''' <summary>
    ''' Sends the 49-byte 84 record frame; RW 0 asks for the record and 1 writes it, and reset is
    ''' copied into byte 47. Any conversion that fails throws to the caller, which is why every
    ''' caller wraps it in Try.
    ''' </summary>
    Sub SendRecordPacket(ByVal RW, Optional ByVal reset = 0)
        Dim ID As Byte() = System.Text.Encoding.ASCII.GetBytes(BNKID1.Text.PadRight(20))
        ' On a little-endian machine index 0 is the low byte. The year is sent high byte first,
        ' while month and day send only their low byte.
        Dim now_year As Byte() = BitConverter.GetBytes(CType(Now.Year, UInt16))
        Dim now_month As Byte() = BitConverter.GetBytes(CType(Now.Month, UInt16))
        Dim now_day As Byte() = BitConverter.GetBytes(CType(Date.Today.Day, UInt16))  '維護日
        ' New Byte(48) has 49 elements, indexes 0 to 48, which matches the 49 bytes written.
        Dim datas As Byte() = New Byte(48) {}
        Dim send_sum As Double

        Dim send_Max_RPM_Bytes As Byte() = BitConverter.GetBytes(CType(Max_RPM, UInt16))
        Dim send_Min_RPM_Bytes As Byte() = BitConverter.GetBytes(CType(Min_RPM, UInt16))
        ' Dropping the dot turns "1.5" into 15. A ratio typed as "15" also sends 15, so the dot
        ' position is not carried.
        Dim send_Ratio_Bytes As Byte() = BitConverter.GetBytes(CType(Ratio.Replace(".", ""), UInt16))
        Dim send_Max_torque_Bytes As Byte() = BitConverter.GetBytes(CUShort(MaxTorque))
        Dim send_Min_torque_Bytes As Byte() = BitConverter.GetBytes(CUShort(MinTorque))
        ' The counts are Int32, but only their three low bytes go into the frame, so values above
        ' 16,777,215 lose their top byte.
        Dim Totalcounts_bytes = BitConverter.GetBytes(Convert.ToInt32(TotalCounts_NumericUpDown.Value))
        Dim Maintcounts_bytes = BitConverter.GetBytes(Convert.ToInt32(MaintCounts_NumericUpDown.Value))

        ' Bytes 0 to 4 are fixed. The checksum below does not include them.
        datas(0) = &H5D
        datas(1) = &H4E
        datas(2) = &H84
        datas(3) = &H2B
        datas(4) = &H2B
        datas(5) = RW
        ' A shorter BNKID1.Text is padded with spaces to 20 characters; characters past the
        ' twentieth are not sent.
        datas(6) = ID(0)
        datas(7) = ID(1)
        datas(8) = ID(2)
        datas(9) = ID(3)
        datas(10) = ID(4)
        datas(11) = ID(5)
        datas(12) = ID(6)
        datas(13) = ID(7)
        datas(14) = ID(8)
        datas(15) = ID(9)
        datas(16) = ID(10)
        datas(17) = ID(11)
        datas(18) = ID(12)
        datas(19) = ID(13)
        datas(20) = ID(14)
        datas(21) = ID(15)
        datas(22) = ID(16)
        datas(23) = ID(17)
        datas(24) = ID(18)
        datas(25) = ID(19)
        datas(26) = now_year(1)
        datas(27) = now_year(0)
        datas(28) = now_month(0)
        datas(29) = now_day(0)
        ' Motor_Pole is an Object converted late-bound to one byte; values outside 0 to 255 throw.
        datas(30) = Motor_Pole
        datas(31) = send_Max_RPM_Bytes(1)
        datas(32) = send_Max_RPM_Bytes(0)
        datas(33) = send_Min_RPM_Bytes(1)
        datas(34) = send_Min_RPM_Bytes(0)
        datas(35) = send_Ratio_Bytes(1)
        datas(36) = send_Ratio_Bytes(0)
        datas(37) = send_Max_torque_Bytes(1)
        datas(38) = send_Max_torque_Bytes(0)
        datas(39) = send_Min_torque_Bytes(1)
        datas(40) = send_Min_torque_Bytes(0)

        ' A read request carries zero counts, so the counts only travel when writing.
        If RW = 0 Then
            datas(41) = 0
            datas(42) = 0
            datas(43) = 0
            datas(44) = 0
            datas(45) = 0
            datas(46) = 0
        Else
            ' Written high byte first. For example, 70000 is 0x011170, which is sent as 01 11 70.
            datas(41) = Maintcounts_bytes(2)
            datas(42) = Maintcounts_bytes(1)
            datas(43) = Maintcounts_bytes(0)
            datas(44) = Totalcounts_bytes(2)
            datas(45) = Totalcounts_bytes(1)
            datas(46) = Totalcounts_bytes(0)
        End If
        datas(47) = reset
        ' Starting the chain with CDec makes the whole sum Decimal, so the running total can pass
        ' 255 without overflowing a Byte. The sum covers bytes 5 to 47.
        send_sum = CDec(datas(5)) + datas(6) + datas(7) + datas(8) + datas(9) + datas(10) + datas(11) + datas(12) + datas(13) + datas(14) + datas(15) + datas(16) + datas(17) + datas(18) + datas(19) + datas(20) + datas(21) + datas(22) + datas(23) + datas(24) + datas(25) + datas(26) + datas(27) + datas(28) + datas(29) + datas(30) + datas(31) + datas(32) + datas(33) + datas(34) + datas(35) + datas(36) + datas(37) + datas(38) + datas(39) + datas(40) + datas(41) + datas(42) + datas(43) + datas(44) + datas(45) + datas(46) + datas(47)
        ' Only the low byte is kept. A sum of 1000 gives 1000 Mod 256 = 232 (0xE8).
        datas(48) = (send_sum Mod 256)


        SerialPort1.Write(datas, 0, 49)
        ' This blocks the calling UI thread for 50 ms after each write, including every
        ' CYC_ID_Timer tick.
        Thread.Sleep(50)
        TxTCom(datas)
        ListBox1.Items.Add("Mode-84")
    End Sub

    ''' <summary>
    ''' Sends the 7-byte 85 frame. The checksum covers only byte 5, so it equals the status. Values
    ''' outside 0 to 255 fail the byte conversion and are shown in ErrorTxt.
    ''' </summary>
    Sub SendCalibrationStatus(ByVal CalibrateStatus As Integer)
        Try
            Dim datas As Byte() = New Byte(6) {}

            datas(0) = &H5D
            datas(1) = &H4E
            datas(2) = &H85
            datas(3) = &H1
            datas(4) = &H0
            datas(5) = CalibrateStatus
            datas(6) = CalibrateStatus
            SerialPort1.Write(datas, 0, 7)
            TxTCom(datas)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message

        End Try


    End Sub

    ''' <summary>
    ''' Sends the 11-byte 86 frame with RW, the slope from NumericUpDown4 and the minimum from
    ''' TextBox11, each as a big-endian UInt16.
    ''' </summary>
    Sub SendSlopeValue(ByVal RW)
        Try
            ' Formatting with "0000" rounds a fractional value to a whole number before the UInt16
            ' conversion. For example, 12 becomes "0012" and is sent as 00 0C.
            FM_Slope = Format(NumericUpDown4.Value, "0000")
            Dim FM_Slope_byte As Byte() = BitConverter.GetBytes(CType(FM_Slope, UInt16))
            Dim text1 As String = TextBox11.Text

            ' An empty box is sent as 0. Non-numeric text throws in Convert.ToInt32 and goes to
            ' the Catch.
            If text1 = "" Then text1 = "0"
            Dim S_min As String = Format(Convert.ToInt32(text1), "0000")
            Dim S_min_byte As Byte() = BitConverter.GetBytes(CType(S_min, UInt16))
            Dim datas As Byte() = New Byte(10) {}
            datas(0) = &H5D
            datas(1) = &H4E
            datas(2) = &H86
            datas(3) = &H5
            datas(4) = &H5
            datas(5) = RW
            datas(6) = FM_Slope_byte(1)
            datas(7) = FM_Slope_byte(0)
            datas(8) = S_min_byte(1)
            datas(9) = S_min_byte(0)
            ' For example, with RW 1, slope 300 (01 2C) and minimum 0, the sum is 1+1+44 = 46.
            Dim send_sum As Double = CDec(datas(5)) + datas(6) + datas(7) + datas(8) + datas(9)
            datas(10) = send_sum Mod 256
            SerialPort1.Write(datas, 0, 11)
            TxTCom(datas)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sends the 12-byte 80 save frame for the Mode_Number value. CYC_SAVE_Timer calls it on every
    ''' tick, so scalebox is cleared and a log line is added each time.
    ''' </summary>
    Sub Cal_End(ByVal Mode As Integer)
        Try
            Dim datas As Byte() = New Byte(11) {}
            datas(0) = &H5D
            datas(1) = &H4E
            datas(2) = &H80
            datas(3) = &H6
            datas(4) = &HA
            datas(5) = &HFB
            datas(6) = &HFA
            datas(7) = Mode
            datas(8) = &H0
            ' Direction and Slope_Calibration_Step must each fit one byte or the conversion throws
            ' into the Catch.
            datas(9) = Direction
            datas(10) = Slope_Calibration_Step
            ' Sum of bytes 5 to 10 with the low byte kept; with Mode 1, Direction 0 and step 0 this
            ' is 251+250+1 = 502, sent as 246 (0xF6).
            Dim send_sum As Double = CDec(datas(5)) + datas(6) + datas(7) + datas(8) + datas(9) + datas(10)
            datas(11) = send_sum Mod 256

            SerialPort1.Write(datas, 0, 12)
            TxTCom(datas)
            scalebox.Text = ""
            ListBox1.Items.Add("Mode-80 Save")
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sends the 80 leave frame; CYC_LEAVE_Timer repeats it each tick until acknowledged.
    ''' </summary>
    Sub Cal_Leave(ByVal Mode As Integer)
        Try
            Dim datas As Byte() = New Byte(11) {}

            datas(0) = &H5D
            datas(1) = &H4E
            datas(2) = &H80
            datas(3) = &H6
            datas(4) = &HA
            datas(5) = &HFB
            datas(6) = &H0
            datas(7) = Mode
            datas(8) = &H0
            datas(9) = Direction
            datas(10) = 0
            ' Same frame as Cal_End except bytes 6 and 10 are zero; with Mode 1 and Direction 0 the
            ' checksum is 251+1 = 252 (0xFC).
            Dim send_sum As Double = CDec(datas(5)) + datas(6) + datas(7) + datas(8) + datas(9) + datas(10)
            datas(11) = send_sum Mod 256
            SerialPort1.Write(datas, 0, 12)
            TxTCom(datas)
            scalebox.Text = ""
            ListBox1.Items.Add("Mode-80 Leave")
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' The mode number the controller carries in byte 7 of the 80 frames and echoes in byte 6, as
    ''' Sp_Receiving expects it for each Mode: Intercept 0, Slope 1, Multiple 2, Dynamic 3, Static 4,
    ''' reset 5, the record and slope read/write 6.
    ''' </summary>
    Function Mode_Number() As Integer
        ' Mode is compared as a string. Any value not listed, including "ID" set by ButtonX4,
        ' falls to 6.
        Select Case Mode
            Case "Intercept" : Return 0
            Case "Slope" : Return 1
            Case "Multiple" : Return 2
            Case "Dynamic" : Return 3
            Case "Static" : Return 4
            Case "REST" : Return 5
            Case Else : Return 6
        End Select
    End Function

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ' Read: the start frame goes out until the FC ack, then CYC_ID_Timer asks for the record.
        Mode = "ID"
        Cal_Start_Timer.Enabled = True
    End Sub

    Private Sub Cal_Start_Timer_Tick(sender As Object, e As EventArgs) Handles Cal_Start_Timer.Tick
        ' Mode 6 is the value Mode_Number gives for "ID", and the scale byte is 0.
        Cal_Start_Cyc(Cal_Start_Timer, 6, 0)
    End Sub

    Private Sub CYC_ID_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_ID_Timer.Tick
        Try
            ' Each tick sends a record read request with RW 0.
            SendRecordPacket(0)
        Catch ex As Exception
            ' A failed build stops the timer, so the same error is not raised again on every tick.
            CYC_ID_Timer.Enabled = False
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        ' Write: the ID goes out as the 20 characters of BNKID1; an empty one is not sent.
        If BNKID1.Text.Trim = "" Then
            ErrorTxt.ForeColor = Color.Red
            MsgBox(Nullstr)
            Exit Sub
        End If
        Try
            SendRecordPacket(1)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    Private Sub Tool_ID_Text_TextChanged(sender As Object, e As EventArgs) Handles Tool_ID_Text.TextChanged
        ' Tool_ID_Text lies over the hidden BNKID1; the frame needs all 20 characters.
        BNKID1.Text = Tool_ID_Text.Text.PadRight(20)
    End Sub

    ''' <summary>
    ''' Starts a count reset: the timer resends its request until Sp_Receiving's "REST" branch stops it.
    ''' </summary>
    Sub Start_Count_Reset(ByVal Status As String, ByVal Timer As System.Windows.Forms.Timer)
        Mode = "REST"
        ' Both reset buttons are disabled, so a second reset cannot be started while this request
        ' repeats.
        CheckBox7.Checked = False
        Tool.FastenStatus_Label.Text = Status
        ButtonX11.Enabled = False
        ButtonX14.Enabled = False
        Timer.Enabled = True
    End Sub

    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        ' The status text shown depends on which count is being reset.
        Start_Count_Reset(FTC, CYC_ResetMaintCount_Timer)
    End Sub

    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        Start_Count_Reset(TCC, CYC_ResetTotalCount_Timer)
    End Sub

    Private Sub CYC_ResetMaintCount_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_ResetMaintCount_Timer.Tick
        ' Reset mode 5; the scale byte names the count: 0 maintenance, 1 total.
        Cal_Start_Cyc(CYC_ResetMaintCount_Timer, 5, 0)
    End Sub

    Private Sub CYC_ResetTotalCount_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_ResetTotalCount_Timer.Tick
        Cal_Start_Cyc(CYC_ResetTotalCount_Timer, 5, 1)
    End Sub

    Private Sub Button_P_RESET_Click(sender As Object, e As EventArgs) Handles Button_P_RESET.Click
        ' The record is written with its reset byte set.
        Try
            SendRecordPacket(1, 1)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click, ButtonX13.Click
        ' Either button starts the leave timer, which sends Cal_Leave for the current Mode until
        ' acknowledged.
        CYC_Leave_Timer.Enabled = True
    End Sub

    Private Sub CYC_Leave_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Leave_Timer.Tick
        ' Resent until the mode's branch in Sp_Receiving sees the FB 00 ack.
        Cal_Leave(Mode_Number())
    End Sub

    Private Sub CYC_SAVE_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_SAVE_Timer.Tick
        ' Resent until the mode's branch in Sp_Receiving sees the FB FA ack.
        Cal_End(Mode_Number())
    End Sub

    Private Sub Auto_re_Timer_Tick(sender As Object, e As EventArgs) Handles Auto_re_Timer.Tick
        ' Sp_Receiving enables it while the meter port is closed and CheckBox3 is ticked.
        If Not serialPort2.IsOpen Then SerialPortOpen2()
        ' The timer also stops when opening fails, because SerialPortOpen2's Catch disables it.
        If serialPort2.IsOpen Then Auto_re_Timer.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets the default UI selections, loads the model names and builds the nine report rows that
    ''' DataFill writes into.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExpandablePanel1.Expanded = False
        ExpandablePanel2.Expanded = False
        ComboBox_Language.SelectedIndex = 0
        Unit_ComboBox.SelectedIndex = 0
        StepItem3.Visible = False
        Tab_Multiple.Visible = False
        COM.Show()

        'Data read 
        Dim tmpLineData As String
        Dim filepath As String
        ' The relative path is resolved against the current working directory, not the program
        ' folder.
        filepath = ".\Model.CFG"  '目前工作目錄下的 Model.cfg

        ComboBox1.Items.Clear() '清除ComboBox1.Items內容
        If File.Exists(filepath) Then
            Dim sr As New StreamReader(filepath) ' 如果有檔案才讀出
            Do While sr.Peek <> -1
                tmpLineData = sr.ReadLine()
                ' Lines of one character or fewer are skipped, as is any line containing a slash.
                ' Every other line becomes a model entry.
                If tmpLineData.Length > 1 Then
                    If tmpLineData.Contains("/") Then
                    Else
                        ComboBox1.Items.Add(tmpLineData)
                    End If
                End If
            Loop
            sr.Close()
            sr.Dispose()
        End If
        Me.Text = "VELLAVAN-SYSALIN-TAS Alignment System ver-" + Application.ProductVersion
        ComboBox_Baudrate.SelectedIndex = 0
        ComboBox_CommPortParity.SelectedIndex = 0
        ComboBox_CommPortDataBits.SelectedIndex = 0
        ' The two ports start from different stop-bit list entries, so their defaults differ.
        ComboBox_CommPortStopBits.SelectedIndex = 2
        ComboBox_Baudrate2.SelectedIndex = 3
        ComboBox_CommPortParity2.SelectedIndex = 0
        ComboBox_CommPortDataBits2.SelectedIndex = 0
        ComboBox_CommPortStopBits2.SelectedIndex = 1
        ComScale.SelectedIndex = 0
        SampleSize.SelectedIndex = 0
        ' Nine rows are added because DataFill writes row indexes 0 to 7.
        For i = 0 To 8
            DataGridView_ReceivedData.Rows.Add()
        Next i
        DataFill()
        Tool.FastenStatus_Label.Text = ""
    End Sub
    ''' <summary>
    ''' Fills the report header. Any error, such as missing rows, is shown in ErrorTxt instead of
    ''' thrown.
    ''' </summary>
    Sub DataFill()
        Try
            DataGridView_ReceivedData.Rows(0).Cells(1).Value = "Sample Expanded Cailbration Report"
            DataGridView_ReceivedData.Rows(1).Cells(1).Value = "Calibration on :" : DataGridView_ReceivedData.Rows(1).Cells(2).Value = Format(Now, "yyyy/MM/dd-HH:mm:ss")
            ' BNKID1 is padded to 20 characters, so the serial number includes those trailing
            ' spaces before BNKID2.
            DataGridView_ReceivedData.Rows(2).Cells(1).Value = "S/N:" : DataGridView_ReceivedData.Rows(2).Cells(2).Value = BNKID1.Text + BNKID2.Text
            DataGridView_ReceivedData.Rows(3).Cells(1).Value = "Screwdriver(Model):" : DataGridView_ReceivedData.Rows(3).Cells(2).Value = ComboBox1.Text
            DataGridView_ReceivedData.Rows(4).Cells(1).Value = "Torque Meter Model:" : DataGridView_ReceivedData.Rows(4).Cells(2).Value = MeterType.Text
            DataGridView_ReceivedData.Rows(5).Cells(1).Value = "Screw Joint:" : DataGridView_ReceivedData.Rows(5).Cells(2).Value = ComboBox2.Text
            DataGridView_ReceivedData.Rows(6).Cells(1).Value = "Operator:" : DataGridView_ReceivedData.Rows(6).Cells(2).Value = TextBox1.Text
            DataGridView_ReceivedData.Rows(7).Cells(0).Value = "Run"
            DataGridView_ReceivedData.Rows(7).Cells(1).Value = "Report_torque"
            DataGridView_ReceivedData.Rows(7).Cells(2).Value = "Mrasured torque"
            DataGridView_ReceivedData.Rows(7).Cells(3).Value = "Scale"
            DataGridView_ReceivedData.Rows(7).Cells(4).Value = "Error"
        Catch ex As Exception

            ErrorTxt.Text = ex.Message

        End Try
    End Sub

    ''' <summary>
    ''' Applies the COM settings to SerialPort1 and opens it. Only a first successful open turns the
    ''' button green and enables the related controls.
    ''' </summary>
    Sub SerialPortOpen1()
        SerialPort1.PortName = ComboBox_CommPort1.Text
        SerialPort1.BaudRate = ComboBox_Baudrate.Text
        ' Each index sets one parity. An index above 4 leaves the previous parity in place.
        If ComboBox_CommPortParity.SelectedIndex = 0 Then SerialPort1.Parity = System.IO.Ports.Parity.None
        If ComboBox_CommPortParity.SelectedIndex = 1 Then SerialPort1.Parity = System.IO.Ports.Parity.Odd
        If ComboBox_CommPortParity.SelectedIndex = 2 Then SerialPort1.Parity = System.IO.Ports.Parity.Even
        If ComboBox_CommPortParity.SelectedIndex = 3 Then SerialPort1.Parity = System.IO.Ports.Parity.Mark
        If ComboBox_CommPortParity.SelectedIndex = 4 Then SerialPort1.Parity = System.IO.Ports.Parity.Space
        SerialPort1.DataBits = ComboBox_CommPortDataBits.Text
        ' The list text is converted to a number and used as the StopBits value.
        SerialPort1.StopBits = CInt(ComboBox_CommPortStopBits.Text)

        ' The already-open path closes and reopens the port outside the Try and leaves the button
        ' state unchanged.
        If SerialPort1.IsOpen = True Then  '如果SerialPort1已開啟
            SerialPort1.Close()  '關閉SerialPort1
            SerialPort1.Open()  '開啟SerialPort1
        Else
            Try        '開啟SerialPort1
                SerialPort1.Open()
                buttonStart.BackColor = Color.Green  '背景色
                KTM_G.Enabled = True
                buttonStart.Text = "Close"
                Button5.Enabled = True
            Catch ex As Exception '端口打開失敗: (1) 端口被占用 (2) 無此端口 (3) 端口被禁用
                MsgBox(OCE)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as SerialPortOpen1 for serialPort2, with the second set of combo boxes.
    ''' </summary>
    Sub SerialPortOpen2()
        serialPort2.PortName = ComboBox_CommPort2.Text
        serialPort2.BaudRate = ComboBox_Baudrate2.Text
        If ComboBox_CommPortParity2.SelectedIndex = 0 Then serialPort2.Parity = System.IO.Ports.Parity.None
        If ComboBox_CommPortParity2.SelectedIndex = 1 Then serialPort2.Parity = System.IO.Ports.Parity.Odd
        If ComboBox_CommPortParity2.SelectedIndex = 2 Then serialPort2.Parity = System.IO.Ports.Parity.Even
        If ComboBox_CommPortParity2.SelectedIndex = 3 Then serialPort2.Parity = System.IO.Ports.Parity.Mark
        If ComboBox_CommPortParity2.SelectedIndex = 4 Then serialPort2.Parity = System.IO.Ports.Parity.Space
        serialPort2.DataBits = ComboBox_CommPortDataBits2.Text
        serialPort2.StopBits = CInt(ComboBox_CommPortStopBits2.Text)
        If serialPort2.IsOpen = True Then  '如果serialPort2已開啟
            serialPort2.Close()  '關閉serialPort2
            serialPort2.Open()  '開啟serialPort2
        Else
            Try        '開啟serialPort2
                serialPort2.Open()
                Button1.BackColor = Color.Green  '背景色
                ID_G.Enabled = True
                Button1.Text = "Close"
            Catch ex As Exception '端口打開失敗: (1) 端口被占用 (2) 無此端口 (3) 端口被禁用
                ' Stopping Auto_re_Timer on failure means an automatic retry shows the message
                ' once instead of on every tick.
                Auto_re_Timer.Enabled = False
                MsgBox(OCE)
            End Try
        End If
    End Sub
    Public Sub Sp_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' DataReceived is raised on a worker thread. BeginInvoke queues Sp_Receiving on the UI
        ' thread without waiting, so the handler can safely touch form controls.
        Me.BeginInvoke(New System.EventHandler(AddressOf Sp_Receiving))
    End Sub
    Public Sub Sp_DataReceived2(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles serialPort2.DataReceived
        ' Same marshalling for the second port, which goes to Sp_Receiving2.
        Me.BeginInvoke(New System.EventHandler(AddressOf Sp_Receiving2))
    End Sub
End Class
