' Handles the two serial links of the form. Sp_Receiving reads binary frames from the tool
' controller on SerialPort1. It routes each frame by the shared Mode and Cal_Status strings,
' disables the matching CYC_ timers and Cal_Msg_Err_Timer, and moves progress bars, buttons and
' value fields on. Sp_Receiving2 reads text lines from the torque meter on serialPort2 into the
' shared strIncoming2 field and extracts the reading by MeterType and the sign radio buttons, with
' KTM1000_D_Timer_Tick finishing the positive KTM-1000 case later. R_Mode_84 decodes the tool
' record for several modes, and adddata appends one row comparing a tool reading with a meter
' reading.
Imports TAS_NE.Common_Function
Imports System.IO.Ports
Imports System.Threading
Imports DevComponents.DotNetBar
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Parses a reply from the tool controller. Every frame starts with 5D 4E, and byte 2 selects
    ''' the message type. Which types are handled depends on Mode, and the calibration modes also
    ''' require Cal_Status = "Start".
    ''' </summary>
    Private Sub Sp_Receiving(sender As Object, e As EventArgs)

        ' TAS 的 Serialport

        SerialPort1.ReadTimeout = 2000


        Dim all As String = ""
        Dim R_Len As Integer = 0
        ' The buffer is sized from the byte count seen on entry. Bytes that arrive during the 20
        ' ms pause below are not read into it and stay in the port's input buffer.
        R_Len = SerialPort1.BytesToRead
        ' New Byte(R_Len - 1) gives an empty array when R_Len is 0.
        Dim data() As Byte = New Byte(R_Len - 1) {}


        ' The meter port is checked on every controller frame, so a closed meter port turns
        ' Button1 red in any mode. Only Multiple mode with CheckBox3 ticked also starts
        ' Auto_re_Timer and shows KCC.
        If serialPort2.IsOpen = False Then
            Me.Button1.BackColor = Color.Red
            Me.Button1.Text = "OPEN"
            Me.ErrorTxt.ForeColor = Color.Red


            If CheckBox3.Checked = True And Mode = "Multiple" Then

                Auto_re_Timer.Enabled = True
                ErrorTxt.Text = KCC


            End If

        End If



        ' The pause lets more of the frame arrive, but the Read below still asks for only R_Len
        ' bytes, the count taken before the pause.
        Thread.Sleep(20)


        If SerialPort1.BytesToRead > 0 Then

            ' When R_Len was 0 this reads nothing and data stays empty, so every length test below
            ' fails and no branch acts on the frame.
            SerialPort1.Read(data, 0, R_Len)





            ' Mode picks which replies are looked at; a frame whose type does not fit the current
            ' mode falls through and is only echoed to the COM window. The values 132, 128 and 133
            ' in the tests are the types &H84, &H80 and &H85 written in decimal.
            If Mode = "ID" Then

                '開始要讀ID 6號給指令

                If data.Length > 41 And data.Length = 48 Then

                    ' Only a frame of exactly 48 bytes reaches Check_Sum_Cal, and the record is
                    ' accepted below only when that check returns True.
                    Dim Cal_check_sum As Boolean = Check_Sum_Cal(data)

                    If data(0) = &H5D And data(1) = &H4E And data(2) = 132 And data(4) = 0 And Cal_check_sum = True Then

                        ' A good record stops the ID poll, shows the record through R_Mode_84 and
                        ' enables ButtonX5. Then, with 100 ms pauses, SendSlopeValue(0) and
                        ' Cal_Leave(255) are called in that order.
                        CYC_ID_Timer.Enabled = False
                        R_Mode_84(data)
                        ButtonX5.Enabled = True
                        Cal_Msg_Err_Timer.Enabled = False

                        Threading.Thread.Sleep(100)
                        SendSlopeValue(0)
                        Threading.Thread.Sleep(100)
                        Cal_Leave(255)

                    End If

                End If


                ' The three tests in this branch are separate Ifs, not ElseIf, so one frame is
                ' checked against all of them; their type bytes differ, so at most one acts.
                If data.Length > 12 Then

                    ' An 80 reply with FC in byte 4 switches from Cal_Start_Timer to CYC_ID_Timer
                    ' and stops the error timer.
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC Then

                        Cal_Start_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False
                        CYC_ID_Timer.Enabled = True


                    End If

                End If

                If data.Length > 8 Then

                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H86 Then

                        Cal_Msg_Err_Timer.Enabled = False


                        ' Slope and intercept arrive high byte first and are joined as HI * 256 +
                        ' LO; for example bytes 01 2C give 300 and 00 64 give 100.
                        Slope_HI = data(5)
                        Slope_LO = data(6)
                        Intercept_HI = data(7)
                        Intercept_LO = data(8)

                        NumericUpDown4.Value = (CDbl(Slope_HI) * 256 + CDbl(Slope_LO))
                        Tool.Label46.Text = (CDbl(Slope_HI) * 256 + CDbl(Slope_LO))
                        TextBox11.Text = (CDbl(Intercept_HI) * 256 + CDbl(Intercept_LO))
                        Tool.Label47.Text = (CDbl(Intercept_HI) * 256 + CDbl(Intercept_LO))

                        ' The 86 reply stops Mode86_Timer, then Cal_End(6) is called.
                        Mode86_Timer.Enabled = False
                        Cal_End(6)

                    End If

                End If

            ElseIf Mode = "REST" Then

                ' An 80 reply with 5 in byte 6 stops only CYC_ResetMaintCount_Timer and the error
                ' timer.
                If data.Length > 9 Then
                    If data(0) = &H5D And data(1) = &H4E And data(2) = 128 And data(6) = 5 Then

                        CYC_ResetMaintCount_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False

                    End If
                End If

                ' Six bytes are enough because the 85 reply is read no further than byte 5. That
                ' byte picks the outcome: 0 calls Cal_End(5), shows RSTF and clicks ButtonX4; 1
                ' ticks CheckBox7; any other value only stops the timers and re-enables ButtonX11
                ' and ButtonX14.
                If data.Length > 5 Then
                    If data(0) = &H5D And data(1) = &H4E And data(2) = 133 Then

                        CYC_ResetMaintCount_Timer.Enabled = False
                        CYC_ResetTotalCount_Timer.Enabled = False

                        If data(5) = 0 Then
                            Cal_End(5)
                            Tool.FastenStatus_Label.Text = RSTF
                            ButtonX4.PerformClick()
                        ElseIf (data(5) = 1) Then
                            CheckBox7.Checked = True
                        End If
                        ButtonX11.Enabled = True
                        ButtonX14.Enabled = True
                        Cal_Msg_Err_Timer.Enabled = False

                    End If

                End If

            ElseIf Mode = "WriteSlope" Then

                ''SN 6 迴圈2 七圈後斜率一 截距 為了類比
                If data.Length > 12 Then

                    ' An 80 reply with 6 in byte 6 hands over from CYC_WriteSlope_Timer to
                    ' Mode86_Timer, and the 86 reply handled below stops Mode86_Timer again.
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(6) = &H6 Then

                        CYC_WriteSlope_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False
                        Mode86_Timer.Enabled = True
                        ButtonX12.Enabled = True

                    End If

                End If

                If data.Length > 8 Then


                    ' Decoded exactly as the 86 reply in ID mode, into the same fields and
                    ' controls.
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H86 Then

                        Cal_Msg_Err_Timer.Enabled = False

                        Slope_HI = data(5)
                        Slope_LO = data(6)
                        Intercept_HI = data(7)
                        Intercept_LO = data(8)

                        NumericUpDown4.Value = (CDbl(Slope_HI) * 256 + CDbl(Slope_LO))
                        Tool.Label46.Text = (CDbl(Slope_HI) * 256 + CDbl(Slope_LO))
                        TextBox11.Text = (CDbl(Intercept_HI) * 256 + CDbl(Intercept_LO))
                        Tool.Label47.Text = (CDbl(Intercept_HI) * 256 + CDbl(Intercept_LO))

                        Mode86_Timer.Enabled = False
                        Cal_End(6)

                    End If

                End If

            ElseIf Mode = "Intercept" And Cal_Status = "Start" Then

                ' R_Len equals data.Length here, and the guard proves only that bytes 0 to 6
                ' exist.
                If R_Len > 6 Then

                    ' The 80 reply with FC in byte 4 and 0 in byte 6 moves progress to 50, and the
                    ' 81 replies move it to 65 or 85. The 80 replies with FB in byte 4 set
                    ' Cal_Status to End: FA in byte 5 stops CYC_SAVE_Timer, and 0 stops
                    ' CYC_Leave_Timer and re-enables Button5.
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC And data(6) = &H0 Then

                        CYC_Intercept_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False

                        StepItem1.Value = 50
                        ProgressBarX1.Value = 50
                        Label11.Text = imec
                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = &HFA Then
                        CYC_SAVE_Timer.Enabled = False
                        ' Setting Cal_Status to "End" closes this mode. The branch only runs while
                        ' it is "Start", so later frames are ignored until it is set back.
                        Cal_Status = "End"
                        Label11.Text = SF

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = 0 Then

                        CYC_Leave_Timer.Enabled = False

                        Button5.Enabled = True
                        Cal_Status = "End"
                        Label11.Text = LCNS

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H81 Then
                        CYC_Intercept_Timer.Enabled = False

                        ' Byte 5 of the 81 reply chooses the step. With 1, and the bar under 100,
                        ' it answers SendMode81Response(1) and shows 65. With 0 it answers
                        ' SendMode81Response(0), shows 85 and moves the enabled button from
                        ' Button5 to Button7. Other values only stop the timer.
                        If data(5) = 1 And ProgressBarX1.Value < 100 Then
                            StepItem1.Value = 65
                            ProgressBarX1.Value = 65

                            SendMode81Response(1)

                            Label11.Text = imet

                        ElseIf data(5) = 0 Then

                            StepItem1.Value = 85
                            ProgressBarX1.Value = 85

                            Label11.Text = srtc

                            Button5.BackColor = Color.Silver
                            Button7.BackColor = Color.Green

                            SendMode81Response(0)
                            Button7.Enabled = True
                            Button5.Enabled = False

                        End If

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H84 Then
                        R_Mode_84(data)

                    End If

                End If

            ElseIf Mode = "Dynamic" And Cal_Status = "Start" Then

                ' Dynamic follows the Intercept pattern with 3 in byte 6 of the start reply and 85
                ' as the step reply, driving ProgressBarX3, Label39 and ButtonX7/ButtonX8.
                If R_Len > 6 Then
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC And data(6) = 3 Then


                        CYC_Dynamic_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False

                        ProgressBarX3.Value = 50
                        Label39.Text = dmec
                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = &HFA Then
                        CYC_SAVE_Timer.Enabled = False
                        Cal_Status = "End"
                        Label39.Text = SF

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = 0 Then

                        CYC_Leave_Timer.Enabled = False

                        ButtonX8.Enabled = True
                        Cal_Status = "End"
                        Label39.Text = LCNS

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H85 Then
                        CYC_Dynamic_Timer.Enabled = False

                        ' The status is byte 6 of the 85 reply, while Static mode reads byte 5 of
                        ' the same type; the < 100 test reads ProgressBarX1.
                        If data(6) = 1 And ProgressBarX1.Value < 100 Then
                            ProgressBarX3.Value = 65

                            SendCalibrationStatus(1)

                            Label39.Text = dmet

                        ElseIf data(6) = 0 Then

                            ProgressBarX3.Value = 85

                            Label39.Text = srtc

                            ButtonX8.BackColor = Color.Silver
                            ButtonX7.BackColor = Color.Green


                            SendCalibrationStatus(0)
                            ButtonX7.Enabled = True
                            ButtonX8.Enabled = False

                            Me.Button5.ColorTable = CType(3, eButtonColor)

                        End If

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H84 Then
                        R_Mode_84(data)

                    End If

                End If

            ElseIf Mode = "Static" And Cal_Status = "Start" Then


                If R_Len > 6 Then
                    ' Static mirrors Dynamic with 4 in byte 6 of the start reply, reads the 85
                    ' status from byte 5, and drives ProgressBarX4, Label40 and
                    ' ButtonX9/ButtonX10.
                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC And data(6) = 4 Then


                        CYC_Static_Timer.Enabled = False
                        Cal_Msg_Err_Timer.Enabled = False

                        ProgressBarX4.Value = 50
                        Label40.Text = smec
                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = &HFA Then
                        CYC_SAVE_Timer.Enabled = False
                        Cal_Status = "End"
                        Label40.Text = SF

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = 0 Then

                        CYC_Leave_Timer.Enabled = False

                        ButtonX10.Enabled = True
                        Cal_Status = "End"
                        Label40.Text = LCNS

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H85 Then

                        CYC_Static_Timer.Enabled = False

                        If data(5) = 1 And ProgressBarX1.Value < 100 Then
                            ProgressBarX4.Value = 65
                            SendCalibrationStatus(1)

                            Label40.Text = smet

                        ElseIf data(5) = 0 Then

                            ProgressBarX4.Value = 85

                            Label40.Text = srtc
                            ButtonX10.BackColor = Color.Silver
                            ButtonX9.BackColor = Color.Green

                            SendCalibrationStatus(0)
                            ButtonX9.Enabled = True
                            ButtonX10.Enabled = False

                        End If

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H84 Then
                        R_Mode_84(data)

                    End If
                End If

            ElseIf Mode = "Slope" And Cal_Status = "Start" Then

                If R_Len > 6 Then
                    '開始接收斜率

                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC And data(6) = 1 And data.Length > 9 Then

                        ' Besides R_Len > 6, each Slope branch demands more than 9 bytes, and the
                        ' 82 branch more than 13 because it reads up to byte 13.
                        CYC_Slope_Timer.Enabled = False

                        Cal_Msg_Err_Timer.Enabled = False
                        Label12.Text = wtts
                        StepItem2.Value = 40
                        ProgressBarX2.Value = 40
                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = &HFA And data.Length > 9 Then
                        ' Unlike the other modes, the save and leave replies here leave Cal_Status
                        ' at "Start".
                        CYC_SAVE_Timer.Enabled = False
                        Label12.Text = SF

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = 0 And data.Length > 9 Then

                        CYC_Leave_Timer.Enabled = False
                        Button6.Enabled = True

                        Label12.Text = LCNS

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H82 And data.Length > 13 Then


                        ' The 82 frame carries its own checksum: the sum of bytes 5 to 12 modulo
                        ' 256 must equal byte 13, so bytes summing to 300 need 44 in byte 13. CDec
                        ' on the first byte makes the whole sum Decimal, so adding eight bytes
                        ' cannot overflow Byte arithmetic.
                        Dim check_sum As Double = (CDec(data(5)) + data(6) + data(7) + data(8) + data(9) + data(10) + data(11) + data(12)) Mod 256


                        If check_sum <> data(13) Then

                            Label12.ForeColor = Drawing.Color.Red
                            Label12.Text = "check error!!"
                            ' Leaving here also skips the hex echo to the COM window at the end,
                            ' so a frame with a bad checksum is not logged there.
                            Exit Sub
                        End If

                        Label12.ForeColor = Color.SeaGreen


                        Cal_Msg_Err_Timer.Enabled = False

                        ' NumericUpDown2 takes byte 5 only from the first good 82 frame while
                        ' Slope_Sim is False; nothing in this method sets it back.
                        If Slope_Sim = False Then

                            NumericUpDown2.Value = data(5)
                            Slope_Sim = True

                        End If

                        ' Bytes 6 to 10 are five ASCII characters of the torque reading. They are
                        ' decoded below and a dot is inserted after the third character, so
                        ' "01250" becomes "012.50".
                        Torque(0) = data(6)
                        Torque(1) = data(7)
                        Torque(2) = data(8)
                        Torque(3) = data(9)
                        Torque(4) = data(10)

                        Slope_HI = data(11)
                        Slope_LO = data(12)

                        NumericUpDown3.Value = (CDbl(Slope_HI) * 256 + CDbl(Slope_LO))

                        Dim Torque_Final = System.Text.Encoding.ASCII.GetString(Torque)

                        Torque_Final = Torque_Final.Insert(3, ".")


                        If Slope_Calibration_Step = 1 And Me.Button6.ColorTable = CType(7, eButtonColor) Then

                            ' Null characters are removed before display. Steps 1 and 2 both write
                            ' TextBox7 and step 3 writes TextBox8, and only while Button6 has
                            ' colour table 7.
                            TextBox7.Text = Torque_Final.Replace(vbNullChar, "")

                        ElseIf Slope_Calibration_Step = 2 And Me.Button6.ColorTable = CType(7, eButtonColor) Then

                            TextBox7.Text = Torque_Final.Replace(vbNullChar, "")

                        ElseIf Slope_Calibration_Step = 3 And Me.Button6.ColorTable = CType(7, eButtonColor) Then

                            TextBox8.Text = Torque_Final.Replace(vbNullChar, "")

                        End If


                        ' Get_Slope latches on the first frame that finds the target box filled:
                        ' TextBox6 for steps 1 and 2, TextBox9 for step 3. That frame enables
                        ' NumericUpDown1 and ButtonX1 or ButtonX3 and shows 75. Until then each
                        ' frame shows 65 and wtms and refreshes NumericUpDown2 from byte 5. Once
                        ' Get_Slope is True none of the four branches run, so later frames update
                        ' only the torque text and NumericUpDown3.
                        If TextBox6.Text <> "" And Get_Slope = False And (Slope_Calibration_Step = 1 Or Slope_Calibration_Step = 2) Then

                            Get_Slope = True

                            Label12.Text = srtc
                            NumericUpDown1.Enabled = True
                            ButtonX1.Enabled = True
                            StepItem2.Value = 75
                            ProgressBarX2.Value = 75

                        ElseIf TextBox6.Text = "" And Get_Slope = False And (Slope_Calibration_Step = 1 Or Slope_Calibration_Step = 2) Then

                            StepItem2.Value = 65
                            ProgressBarX2.Value = 65
                            Label12.Text = wtms
                            NumericUpDown2.Value = data(5)


                        ElseIf TextBox9.Text <> "" And Get_Slope = False And Slope_Calibration_Step = 3 Then

                            Get_Slope = True

                            Label12.Text = srtc
                            NumericUpDown1.Enabled = True
                            ButtonX3.Enabled = True
                            StepItem2.Value = 75
                            ProgressBarX2.Value = 75

                        ElseIf TextBox9.Text = "" And Get_Slope = False And Slope_Calibration_Step = 3 Then

                            StepItem2.Value = 65
                            ProgressBarX2.Value = 65
                            Label12.Text = wtms
                            NumericUpDown2.Value = data(5)

                        End If

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H84 And data(4) = 0 And data.Length > 40 Then
                        ' Here the 84 record also needs 0 in byte 4 and more than 40 bytes before
                        ' R_Mode_84 decodes it.
                        R_Mode_84(data)

                    End If
                End If
            ElseIf Mode = "Multiple" Then

                ' Multiple mode is not gated on Cal_Status, so its replies are handled whatever
                ' Cal_Status holds.
                If R_Len > 10 Then

                    If data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFC And data(6) = 2 Then

                        Cal_Msg_Err_Timer.Enabled = False
                        ShortR.Enabled = True
                        ' ReadExisting returns whatever followed the R_Len bytes already read, as
                        ' text, so serialPort1txt shows only that remainder.
                        serialPort1txt.Text = SerialPort1.ReadExisting
                        CheckBox4.Checked = True
                        ' scalebox keeps the ComScale value current when the start reply arrived,
                        ' and adddata writes that value into each row.
                        scalebox.Text = ComScale.Text
                        CYC_Multiple_Timer.Enabled = False

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H83 And data.Length > 12 Then

                        ' Byte 11 of an 83 frame is taken as the starting count once per start:
                        ' only while both Start_Flag and Count_Flag are True. Count_Flag is then
                        ' cleared, so later frames leave Label2 and Count_Begin_Real alone.
                        If Start_Flag = True Then

                            If Count_Flag = True Then

                                Label2.Text = data(11)
                                Count_Begin_Real = data(11)

                                Count_Flag = False

                            End If

                        End If

                        ShortR.Enabled = True

                        ' The torque characters are only stored in Torque here; this branch does
                        ' not convert or display them.
                        Torque(0) = data(6)
                        Torque(1) = data(7)
                        Torque(2) = data(8)
                        Torque(3) = data(9)
                        Torque(4) = data(10)

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = &HFA Then
                        CYC_SAVE_Timer.Enabled = False
                        Cal_Status = "End"

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H80 And data(4) = &HFB And data(5) = 0 Then

                        CYC_Leave_Timer.Enabled = False

                        STARTbutton.Enabled = True
                        Cal_Status = "End"

                    ElseIf data(0) = &H5D And data(1) = &H4E And data(2) = &H84 And data(4) = 0 And data.Length > 24 Then

                        ' The 20 ID bytes are frame bytes 5 to 24.
                        Dim data_storage(19) As Byte
                        data_storage(0) = data(5)
                        data_storage(1) = data(6)
                        data_storage(2) = data(7)
                        data_storage(3) = data(8)
                        data_storage(4) = data(9)
                        data_storage(5) = data(10)
                        data_storage(6) = data(11)
                        data_storage(7) = data(12)
                        data_storage(8) = data(13)
                        data_storage(9) = data(14)
                        data_storage(10) = data(15)
                        data_storage(11) = data(16)
                        data_storage(12) = data(17)
                        data_storage(13) = data(18)
                        data_storage(14) = data(19)
                        data_storage(15) = data(20)
                        data_storage(16) = data(21)
                        data_storage(17) = data(22)
                        data_storage(18) = data(23)
                        data_storage(19) = data(24)

                        ' Unlike R_Mode_84, which uses ASCII, this decodes the same 20 bytes with
                        ' Encoding.Default, so bytes above 127 may display differently.
                        BNKID1.Text = System.Text.Encoding.Default.GetString(data_storage)

                    End If

                End If
            End If

        End If


        ' Every frame that gets this far, recognised or not, is echoed as space-separated hex:
        ' bytes 5D 4E 80 become "5D 4E 80 " plus a newline, and an empty read gives only the
        ' newline. Invoke runs ReceiveRefresh on the thread that owns RichTextBox1.
        If COM.Created Then

            For Each c In data
                all = all + String.Format("{0:X2} ", c)

            Next
            all &= vbNewLine

            COM.RichTextBox1.Invoke(ReceiveRefresh, all)

        End If


    End Sub

    Private Sub Sp_Receiving2(sender As Object, e As EventArgs)
        '這是KTM1000的 serialport


        Dim trimAry() As Char = {"+"c, " "c, "'"c}
        Try

            ' The 100 ms pause lets the rest of a meter line arrive before ReadExisting takes
            ' everything buffered as one string into the shared strIncoming2 field.
            If serialPort2.BytesToRead > 0 Then

                System.Threading.Thread.Sleep(100)

                strIncoming2 = serialPort2.ReadExisting
                ' Lines without "cm" or "Cm" count as the wrong unit. The warning follows
                ' ComboBox_Language, and any index other than 0 to 2 leaves ErrorTxt as it was.
                If strIncoming2.Contains("cm") Or strIncoming2.Contains("Cm") Then

                    If MeterType.Text = "KTM-1000" Then

                        ' For KTM-1000 the sign of the line must match the selected direction; a
                        ' line with the other sign is ignored, and the buffer is not discarded.
                        If RadioButton1.Checked = True Then 'True 為輸入
                            '選扭力為正
                            If strIncoming2.Contains("-") Then

                            Else

                                serialPort2.DiscardInBuffer()  '清除緩衝區資料

                                ListBox2.Items.Add(strIncoming2)

                                ' The positive value is not parsed here; KTM1000_D_Timer extracts
                                ' it from strIncoming2 when it ticks.
                                KTM1000_D_Timer.Enabled = True

                            End If

                        ElseIf RadioButton2.Checked = True Then
                            ''選扭力為負


                            If strIncoming2.Contains("-") Then
                                serialPort2.DiscardInBuffer()  '清除緩衝區資料

                                ListBox2.Items.Add(strIncoming2)


                                strIncoming2 = Replace(strIncoming2, "-", "")
                                ' Mid is 1-based, so this takes characters 9 to 15 of the line
                                ' once the minus sign is removed.
                                serialPort2txt.Text = Microsoft.VisualBasic.Mid(strIncoming2, 9, 7)

                            End If

                        End If

                    ElseIf MeterType.Text = "FUTEK-IHH500" Then

                        ' The FUTEK path neither logs to ListBox2 nor discards the buffer, and it
                        ' ignores lines without a plus sign.
                        If strIncoming2.Contains("+") Then
                            strIncoming2 = Replace(strIncoming2, "+", "")
                            ' Val keeps the leading number of the first ten characters and gives 0
                            ' when there is none.
                            serialPort2txt.Text = Val(Microsoft.VisualBasic.Mid(strIncoming2, 1, 10))
                            ' This gives three integer digits and two decimals, so 12.5 becomes
                            ' "012.50"; Val stops at the unit text.
                            strIncoming2 = Format(Val(strIncoming2.Replace(" ", "")), "000.00")

                        End If


                    Else

                        ' Other meters log every line first. The value is characters 7 to 11 once
                        ' the sign is removed, and it is taken only when the line carries the sign
                        ' of the chosen direction.
                        If RadioButton1.Checked = True Then 'True 為輸入
                            '選扭力為正
                            serialPort2.DiscardInBuffer()  '清除緩衝區資料
                            ListBox2.Items.Add(strIncoming2)
                            If strIncoming2.Contains("+") Then
                                strIncoming2 = Replace(strIncoming2, "+", "")
                                serialPort2txt.Text = Microsoft.VisualBasic.Mid(strIncoming2, 7, 5)
                            End If

                        ElseIf RadioButton2.Checked = True Then
                            ''選扭力為負

                            serialPort2.DiscardInBuffer()  '清除緩衝區資料
                            ListBox2.Items.Add(strIncoming2)


                            If strIncoming2.Contains("-") Then
                                strIncoming2 = Replace(strIncoming2, "-", "")
                                serialPort2txt.Text = Microsoft.VisualBasic.Mid(strIncoming2, 7, 5)
                            End If

                        End If

                    End If


                Else

                    Select Case ComboBox_Language.SelectedIndex

                        Case 0
                            ErrorTxt.Text = "Please select Kgf.cm as KTM measurement unit!"
                        Case 1

                            ErrorTxt.Text = "請選擇Kgf.cm為KTM量測單位!"

                        Case 2
                            ErrorTxt.Text = "请选择Kgf.cm为KTM量测单位!"
                    End Select
                End If

            End If
        Catch ex As Exception
            ' Any exception while reading or parsing is logged to ListBox2 instead of being
            ' raised.
            ListBox2.Items.Add(ex.Message)
        End Try


    End Sub

    Private Sub KTM1000_D_Timer_Tick(sender As Object, e As EventArgs) Handles KTM1000_D_Timer.Tick
        ' One-shot: the positive KTM-1000 line that Sp_Receiving2 kept in strIncoming2 gives its
        ' value as the negative path does, seven characters from position 9.
        KTM1000_D_Timer.Enabled = False
        ' strIncoming2 is read at tick time, so if another line has replaced it in the meantime,
        ' that newer line is used.
        serialPort2txt.Text = Microsoft.VisualBasic.Mid(strIncoming2, 9, 7)
    End Sub

    ''' <summary>
    ''' Decodes the controller's 48-byte 84 reply, laid out as SendRecordPacket builds the 84 frame
    ''' without its RW byte: ID 5-24, date 25-28, pole 29, max and min RPM 30-33, ratio 34-35, max
    ''' and min torque 36-39, maintenance count 40-42 and total count 43-45, high byte first.
    ''' </summary>
    Public Sub R_Mode_84(ByVal data() As Byte)
        Try
            ' The ID is the 20 bytes from index 5, decoded as ASCII and shown in both BNKID1 and
            ' Tool_ID_Text.
            Dim ID As String = System.Text.Encoding.ASCII.GetString(data, 5, 20)
            BNKID1.Text = ID
            Tool_ID_Text.Text = ID
            ' Two-byte values are high byte first, so 0B B8 gives 3000 RPM; the counts use three
            ' bytes, so 01 00 02 gives 65538.
            Dim MaxRPM As Integer = data(30) * 256 + data(31)
            Dim MinRPM As Integer = data(32) * 256 + data(33)
            Dim GearRatio As Integer = data(34) * 256 + data(35)
            Dim MaxT As Integer = data(36) * 256 + data(37)
            Dim MinT As Integer = data(38) * 256 + data(39)
            Dim MaintCounts As Integer = data(40) * 65536 + data(41) * 256 + data(42)
            Dim TotalCounts As Integer = data(43) * 65536 + data(44) * 256 + data(45)
            Tool.Label_Q.Text = Torque_Unit(MinT) & "/" & Torque_Unit(MaxT) & " " & Unit_ComboBox.Text
            ' Format pads to four digits, so 800 shows as "0800". The ratio arrives multiplied by
            ' 100, so 1250 shows as "12.50".
            Tool.Label_RPM.Text = Format(MinRPM, "0000") & "/" & Format(MaxRPM, "0000")
            Tool.Label_Pole.Text = data(29)
            Tool.Label_Ratio.Text = Format(GearRatio / 100, "00.00")
            Tool.TotalCount_TextBox.Text = TotalCounts
            Tool.MaintCounts_TextBox.Text = MaintCounts
            ' Setting a NumericUpDown outside its Minimum and Maximum throws. The Catch then shows
            ' the message in ErrorTxt, after the labels above have already been updated.
            TotalCounts_NumericUpDown.Value = TotalCounts
            MaintCounts_NumericUpDown.Value = MaintCounts
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    Public Sub adddata(ByVal Xx, ByVal Yy)
        Try
            Dim values(4) As String

            ' Mid drops the first character of the tool text and keeps the next seven, and Val
            ' reads the leading number, so "+012.50" gives 12.5.
            Xx = Mid(Xx, 2, 7) ' TAS
            ' Spaces are removed from the meter text before Val reads its leading number.
            Yy = Yy.Replace(" ", "") ' KTM

            XxValue = Val(Xx)
            YyValue = Val(Yy)

            ' Count_Begin goes into the first column as read; this method does not change it.
            values(0) = Count_Begin
            values(1) = XxValue

            values(2) = YyValue

            ' The scale of the running set: ComScale has already moved on after its last sample.
            values(3) = scalebox.Text

            ' The last column is the tool's error against the meter in percent. For example, 12.5
            ' and 12 give "4.17%", and 10 and 12 give "-16.67%".
            values(4) = Format((XxValue - YyValue) / YyValue * 100, "0.00") & "%"

            DataGridView_ReceivedData.Rows.Add(values)

            ' L_count counts the rows this method added; an exception before the Add skips the
            ' increment.
            L_count = L_count + 1

        Catch ex As Exception

            ErrorTxt.Text = ex.Message

        End Try

    End Sub

End Class
