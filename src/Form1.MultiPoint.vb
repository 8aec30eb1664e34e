' Runs a multi-point comparison between two serial channels, storing up to ten pairs of readings
' in the numbered CTDStorque and TMStorque boxes. Count_Begin_Real chooses the slot being filled.
' ShortR_Tick decodes the Torque byte buffer into the CTDStorque box for that slot, and
' serialPort2txt_TextChanged copies the second channel's text into the matching TMStorque box. An
' empty box means its reading has not arrived, and that rule drives the missing-reading timer, the
' completion check and the undo. one_sec_Tick polls for the last slot of a 5- or 10-sample set,
' ends the set, sends a record packet and steps ComScale on, exporting the grid after the last
' scale in full-scale mode. The other handlers list ports, parse the selected model line, undo the
' last sample and write the grid as tab-separated text.
Imports System.Net.Sockets
Imports System.Text
Imports System.IO
Imports DevComponents.DotNetBar
Imports System.Data.OleDb
Imports System.Drawing.Font
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Windows
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Threading.CancellationTokenSource
Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Meant as a one-shot per reading: it fills the CTDStorque box for the current slot, flags
    ''' that reading with CTDS_Flag, arms or disarms the missing-reading timer, and in the auto run
    ''' may send the next frame before it disables itself.
    ''' </summary>
    Private Sub ShortR_Tick(sender As Object, e As EventArgs) Handles ShortR.Tick
        Try


            ' While serialPort1txt contains "OK", nothing happens and the timer stays enabled, so
            ' the check repeats on every tick.
            If serialPort1txt.Text.Contains("OK") Then

            Else

                ' Acts only while the run is active (button green) and the scale the device
                ' reports in scalebox equals the one chosen in ComScale.
                If Me.STARTbutton.BackColor = Color.Green And scalebox.Text = ComScale.Text Then
                    If Count_Begin_Real = 1 Then
                        ' The raw bytes are decoded with the system ANSI code page and then get a
                        ' decimal point after the third character, so "01234" becomes "012.34".
                        ' Text shorter than three characters makes Insert throw, and the empty
                        ' Catch then skips ShortR.Enabled = False, so the timer retries on the
                        ' next tick.
                        Me.CTDStorque1.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque1.Text = Me.CTDStorque1.Text.Insert(3, ".")
                        Count_Begin = 1
                        CTDS_Flag = True


                        ' If the second channel has no reading yet for this slot, the one-shot
                        ' error timer is armed so the missing-reading message appears after one
                        ' interval. If the reading is already there, the timer is disarmed.
                        If TMStorque1.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 2 Then
                        Me.CTDStorque2.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque2.Text = Me.CTDStorque2.Text.Insert(3, ".")
                        Count_Begin = 2

                        CTDS_Flag = True

                        If TMStorque2.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 3 Then
                        Me.CTDStorque3.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque3.Text = Me.CTDStorque3.Text.Insert(3, ".")
                        Count_Begin = 3
                        CTDS_Flag = True

                        If TMStorque3.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 4 Then
                        Me.CTDStorque4.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque4.Text = Me.CTDStorque4.Text.Insert(3, ".")
                        Count_Begin = 4
                        CTDS_Flag = True

                        If TMStorque4.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 5 Then
                        Me.CTDStorque5.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque5.Text = Me.CTDStorque5.Text.Insert(3, ".")
                        Count_Begin = 5
                        CTDS_Flag = True

                        If TMStorque5.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 6 Then
                        Me.CTDStorque6.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque6.Text = Me.CTDStorque6.Text.Insert(3, ".")
                        Count_Begin = 6
                        CTDS_Flag = True

                        If TMStorque6.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 7 Then
                        Me.CTDStorque7.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque7.Text = Me.CTDStorque7.Text.Insert(3, ".")
                        Count_Begin = 7
                        CTDS_Flag = True
                        If TMStorque7.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If


                    ElseIf Count_Begin_Real = 8 Then
                        Me.CTDStorque8.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque8.Text = Me.CTDStorque8.Text.Insert(3, ".")
                        Count_Begin = 8
                        CTDS_Flag = True

                        ' Only slots 8 and 10 copy the second channel's reading into TextBox5, and
                        ' only while PictureBox6 is visible.
                        If PictureBox6.Visible = True Then
                            TextBox5.Text = TMStorque8.Text

                        End If

                        If TMStorque8.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If


                    ElseIf Count_Begin_Real = 9 Then
                        Me.CTDStorque9.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque9.Text = Me.CTDStorque9.Text.Insert(3, ".")
                        Count_Begin = 9
                        CTDS_Flag = True

                        If TMStorque9.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If

                    ElseIf Count_Begin_Real = 10 Then
                        Me.CTDStorque10.Text = System.Text.Encoding.Default.GetString(Torque)
                        Me.CTDStorque10.Text = Me.CTDStorque10.Text.Insert(3, ".")
                        Count_Begin = 10
                        CTDS_Flag = True

                        If PictureBox6.Visible = True Then
                            TextBox5.Text = TMStorque10.Text

                        End If

                        If TMStorque10.Text = "" Then
                            Sam_Msg_Err_Timer.Enabled = True
                        Else
                            Sam_Msg_Err_Timer.Enabled = False

                        End If
                    End If
                    ' Runs for any Count_Begin_Real. A value outside 1 to 10 changes no slot but
                    ' still clears the input and continues with the auto-run steps.
                    serialPort1txt.Text = ""

                        If CheckBox1.Checked = True Then
                            If MeterType.Text = "KTM-1000" Then
                                Keep1000.Enabled = True
                            Else
                                ' KTM_Flag is set when serialPort2txt_TextChanged stores the
                                ' second reading. In that case the next frame is sent at once,
                                ' which ties the pace of the run to both readings being present.
                                If KTM_Flag = True Then
                                    SendMode83Frame()
                                    ' Marks the last sample of a set. For example, SampleSize
                                    ' index 0 with Count_Begin_Real 5, or index 1 with 10, ticks
                                    ' WaitSave and starts the 4-second save timer.
                                    If (SampleSize.SelectedIndex = 0 And Count_Begin_Real = 5) Or (SampleSize.SelectedIndex = 1 And Count_Begin_Real = 10) Then
                                        CheckBox2.Checked = True
                                        Wait_4s_Timer.Enabled = True
                                    End If

                                Else
                                    If PictureBox6.Visible = True Then
                                        SendMode83Frame()
                                    End If
                                End If
                            End If
                        End If
                    ' Reached only if nothing above threw. It stops the timer until another part
                    ' of the form enables it for the next reading.
                    ShortR.Enabled = False

                End If
            End If

        Catch ex As Exception

        End Try


    End Sub



    Private Sub CYC_Multiple_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Multiple_Timer.Tick
        ' Resent until the "Multiple" branch of Sp_Receiving sees the ack with 2 in byte 6.
        Cal_Start_Cyc(CYC_Multiple_Timer, 2, Val(ComScale.Text))
    End Sub

    Private Sub add_data_KTM1000_Timer_Tick(sender As Object, e As EventArgs) Handles add_data_KTM1000_Timer.Tick
        ' One-shot: SendMode83Frame arms it for KTM-1000 instead of adding the row at once.
        add_data_KTM1000_Timer.Enabled = False
        ' The range check keeps the name lookup valid. Slot 3, for example, builds "CTDStorque3"
        ' and "TMStorque3". Find searches nested containers, and (0) takes the first match.
        If Count_Begin_Real >= 1 And Count_Begin_Real <= 10 Then
            adddata(Controls.Find("CTDStorque" & Count_Begin_Real, True)(0).Text, Controls.Find("TMStorque" & Count_Begin_Real, True)(0).Text)
            chartRE()
        End If
    End Sub

    Private Sub Sam_Msg_Err_Timer_Tick(sender As Object, e As EventArgs) Handles Sam_Msg_Err_Timer.Tick
        ' One-shot: the meter's reading for the current sample is still missing.
        Sam_Msg_Err_Timer.Enabled = False
        ErrorTxt.ForeColor = Color.Red
        ErrorTxt.Text = miss
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' WaitSave: one_sec_Tick ends a set only after Save is pressed.
        Button_Save.Visible = CheckBox2.Checked
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        ' one_sec_Tick reads this flag as permission to end a set with WaitSave ticked, then
        ' clears it after its completion block runs.
        Button_Save_Flag = True
    End Sub

    Private Sub Wait_4s_Timer_Tick(sender As Object, e As EventArgs) Handles Wait_4s_Timer.Tick
        ' One-shot: in the auto run the last sample of a set is saved 4 s after it came.
        Wait_4s_Timer.Enabled = False
        Button_Save_Flag = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ModeSave: saves the multi-point mode.
        Mode = "Multiple"
        CYC_SAVE_Timer.Enabled = True
    End Sub

    Private Sub Excel_Button_Click(sender As Object, e As EventArgs) Handles Excel_Button.Click
        ' True exports only the visible columns, into a file whose name starts with "Report_".
        DataGridViewExportToExcel(DataGridView_ReceivedData, "Report_", True)
    End Sub

    Public Sub GetSerialPortNames1()

        ' Get a list of serial port names.
        Try
            ' On an error the exception is shown, and any names already added stay in the list.
            For Each sp As String In My.Computer.Ports.SerialPortNames
                ComboBox_CommPort1.Items.Add(sp)
            Next sp
        Catch ex As Exception
            MsgBox(ex)
        End Try

        ' Selects the first port so a port is chosen whenever at least one exists.
        If ComboBox_CommPort1.Items.Count > 0 Then
            ComboBox_CommPort1.SelectedIndex = 0
        End If
    End Sub


    Public Sub GetSerialPortNames2()

        ' Get a list of serial port names.
        Try
            For Each sp As String In My.Computer.Ports.SerialPortNames
                ComboBox_CommPort2.Items.Add(sp)
            Next sp
        Catch ex As Exception
            MsgBox(ex)
        End Try

        If ComboBox_CommPort2.Items.Count > 0 Then
            ComboBox_CommPort2.SelectedIndex = 0
        End If
    End Sub
    Private Sub ComboBox_CommPort1_DropDown(sender As Object, e As EventArgs) Handles ComboBox_CommPort1.DropDown
        ' The list is cleared first because GetSerialPortNames1 only appends. Without the clear,
        ' every opening of the drop-down would add duplicate names.
        ComboBox_CommPort1.Items.Clear()
        Call GetSerialPortNames1()
    End Sub
    Private Sub ComboBox_CommPort2_DropDown(sender As Object, e As EventArgs) Handles ComboBox_CommPort2.DropDown
        ComboBox_CommPort2.Items.Clear()
        Call GetSerialPortNames2()
    End Sub

    Private Sub serialPort2txt_TextChanged(sender As Object, e As EventArgs) Handles serialPort2txt.TextChanged
        ' The comparison is exact, trailing space included. A matching Mode stores nothing and
        ' only reaches the ListBox2 scroll at the end.
        If Mode = "Intercept " Then

        ElseIf Mode = "Slope" Then
            ' Calibration steps 1 and 2 both write TextBox6, and step 3 writes TextBox9. Any other
            ' step value stores nothing.
            If Slope_Calibration_Step = 1 Then
                TextBox6.Text = serialPort2txt.Text
            ElseIf Slope_Calibration_Step = 2 Then
                TextBox6.Text = serialPort2txt.Text
            ElseIf Slope_Calibration_Step = 3 Then
                TextBox9.Text = serialPort2txt.Text
            End If
        Else

            ' Readings are stored only during a started multi-point run whose device scale matches
            ' the chosen scale.
            If Start_Flag = True And Mode = "Multiple" Then
                If scalebox.Text = ComScale.Text Then

                    ' A slot takes the first reading that arrives while it is empty. Later text
                    ' for the same slot is ignored until the slot is cleared by allclean or
                    ' Repeat.
                    If TMStorque1.Text = "" And Count_Begin_Real = 1 Then
                        TMStorque1.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque2.Text = "" And Count_Begin_Real = 2 Then
                        TMStorque2.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque3.Text = "" And Count_Begin_Real = 3 Then
                        TMStorque3.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque4.Text = "" And Count_Begin_Real = 4 Then
                        TMStorque4.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque5.Text = "" And Count_Begin_Real = 5 Then
                        TMStorque5.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque6.Text = "" And Count_Begin_Real = 6 Then
                        TMStorque6.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque7.Text = "" And Count_Begin_Real = 7 Then
                        TMStorque7.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque8.Text = "" And Count_Begin_Real = 8 Then
                        TMStorque8.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque9.Text = "" And Count_Begin_Real = 9 Then
                        TMStorque9.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    ElseIf TMStorque10.Text = "" And Count_Begin_Real = 10 Then
                        TMStorque10.Text = serialPort2txt.Text
                        TextBox5.Text = strIncoming2
                        KTM_Flag = True
                    End If

                    ' Clearing the text raises this handler again with empty text. The slot is
                    ' already filled by then, so no branch matches, and setting "" a second time
                    ' raises no further event.
                    serialPort2txt.Text = ""
                End If
            End If

        End If


        ' Scroll listBox to last line automatically
        ListBox2.TopIndex = ListBox2.Items.Count - 1

    End Sub

    ''' <summary>
    ''' Resets the form for a new set: both columns are emptied, both counters return to zero, a
    ''' frame is sent, and the byte labels in the tree go back to blank values.
    ''' </summary>
    Private Sub Clean_Click(sender As Object, e As EventArgs) Handles Clean.Click
        Call allclean()
        Count_Begin_Real = 0
        Count_Begin = 0
        Call SendMode83Frame()


        ' The first root node must have nine children and the second nineteen, or the indexing
        ' throws. Single-digit labels carry two trailing spaces and two-digit labels one, so the
        ' labels stay the same width.
        TreeView1.Nodes(0).Nodes(0).Text = "Byte[0]  "
        TreeView1.Nodes(0).Nodes(1).Text = "Byte[1]  "
        TreeView1.Nodes(0).Nodes(2).Text = "Byte[2]  "
        TreeView1.Nodes(0).Nodes(3).Text = "Byte[3]  "
        TreeView1.Nodes(0).Nodes(4).Text = "Byte[4]  "
        TreeView1.Nodes(0).Nodes(5).Text = "Byte[5]  "
        TreeView1.Nodes(0).Nodes(6).Text = "Byte[6]  "
        TreeView1.Nodes(0).Nodes(7).Text = "Byte[7]  "
        TreeView1.Nodes(0).Nodes(8).Text = "Byte[8]  "


        TreeView1.Nodes(1).Nodes(0).Text = "Byte[0]  "
        TreeView1.Nodes(1).Nodes(1).Text = "Byte[1]  "
        TreeView1.Nodes(1).Nodes(2).Text = "Byte[2]  "
        TreeView1.Nodes(1).Nodes(3).Text = "Byte[3]  "
        TreeView1.Nodes(1).Nodes(4).Text = "Byte[4]  "
        TreeView1.Nodes(1).Nodes(5).Text = "Byte[5]  "
        TreeView1.Nodes(1).Nodes(6).Text = "Byte[6]  "
        TreeView1.Nodes(1).Nodes(7).Text = "Byte[7]  "
        TreeView1.Nodes(1).Nodes(8).Text = "Byte[8]  "
        TreeView1.Nodes(1).Nodes(9).Text = "Byte[9]  "
        TreeView1.Nodes(1).Nodes(10).Text = "Byte[10] "
        TreeView1.Nodes(1).Nodes(11).Text = "Byte[11] "
        TreeView1.Nodes(1).Nodes(12).Text = "Byte[12] "
        TreeView1.Nodes(1).Nodes(13).Text = "Byte[13] "
        TreeView1.Nodes(1).Nodes(14).Text = "Byte[14] "
        TreeView1.Nodes(1).Nodes(15).Text = "Byte[15] "
        TreeView1.Nodes(1).Nodes(16).Text = "Byte[16] "
        TreeView1.Nodes(1).Nodes(17).Text = "Byte[17] "
        TreeView1.Nodes(1).Nodes(18).Text = "Byte[18] "
    End Sub
    ''' <summary>
    ''' Polls once per tick for a finished set. Count_Finish chooses which of the two mirrored
    ''' blocks can match, so only one of them applies to a given sample size.
    ''' </summary>
    Private Sub one_sec_Tick(sender As Object, e As EventArgs) Handles one_sec.Tick
        ' A set is complete when the last slot (5 here) holds both readings.
        If CTDStorque5.Text <> "" And TMStorque5.Text <> "" And Count_Finish = 5 Then


            ' Both per-reading flags must be false before the set can end, so neither reading is
            ' still being handled.
            If KTM_Flag = False And CTDS_Flag = False Then
                ' With WaitSave ticked, the set ends only after Save is pressed or the 4-second
                ' timer sets Button_Save_Flag.
                If CheckBox2.Checked = False Or Button_Save_Flag = True Then
                    Count_Finish = 5
                    STARTbutton.BackColor = Color.Silver
                    Sample_G.Enabled = False

                    STARTbutton.Text = "START"

                    ID_G.Enabled = True

                    If FullScale.Checked = False Then

                        ' The timer is stopped before the modal message box so that ticks raised
                        ' while the dialog is open cannot run this block a second time.
                        one_sec.Stop()
                        Cal_Status = "End"
                        StepItem3.Value = 100

                        MsgBox(yfsa)

                        ' Emptying the slots also makes the completion test above false on the
                        ' next tick, so the same set is not ended twice.
                        Call allclean()

                        Call SendRecordPacket(1, 0)
                        CYC_SAVE_Timer.Enabled = True
                        one_sec.Start()
                        Count_Begin_Real = 0


                        ' Moves on to the next scale in the list. At the last entry the selection
                        ' stays where it is.
                        If ComScale.SelectedIndex < ComScale.Items.Count - 1 Then
                            ComScale.SelectedIndex = ComScale.SelectedIndex + 1
                        End If
                    End If

                    ' Full-scale mode ends the whole run only once the last scale item is selected
                    ' and the device reports that scale. On earlier scales both inner blocks are
                    ' skipped and only DelayAllclean is armed.
                    If FullScale.Checked = True And ComScale.SelectedIndex = ComScale.Items.Count - 1 And scalebox.Text = ComScale.Text Then

                        one_sec.Stop()
                        Cal_Status = "End"
                        StepItem3.Value = 100
                        MsgBox(yffa)
                        StepItem1.Value = 0
                        StepItem2.Value = 0
                        StepItem3.Value = 0
                        ' Exports the grid through the button's click handler, so the file is
                        ' written the same way as a manual export.
                        Excel_Button.PerformClick()


                        Call SendRecordPacket(1, 0)
                        CYC_SAVE_Timer.Enabled = True
                        one_sec.Start()

                        Call allclean()

                        one_sec.Enabled = False
                        FullScale_Flag = False
                        ' Returns early so DelayAllclean is not armed and Button_Save_Flag is not
                        ' cleared after the final export.
                        Return
                    End If
                    DelayAllclean.Enabled = True
                    Button_Save_Flag = False
                End If
            End If
        End If

        ' Mirrors the block above for 10-sample sets. Only the slot checked and the Count_Finish
        ' value differ.
        If CTDStorque10.Text <> "" And TMStorque10.Text <> "" And Count_Finish = 10 Then


            If KTM_Flag = False And CTDS_Flag = False Then
                If CheckBox2.Checked = False Or Button_Save_Flag = True Then

                    Count_Finish = 10
                    STARTbutton.BackColor = Color.Silver
                    Sample_G.Enabled = False

                    STARTbutton.Text = "START"

                    ID_G.Enabled = True

                    If FullScale.Checked = False Then

                        one_sec.Stop()
                        Cal_Status = "End"
                        StepItem3.Value = 100

                        MsgBox(yfsa)

                        Call allclean()

                        Call SendRecordPacket(1, 0)
                        CYC_SAVE_Timer.Enabled = True
                        one_sec.Start()
                        Count_Begin_Real = 0


                        If ComScale.SelectedIndex < ComScale.Items.Count - 1 Then
                            ComScale.SelectedIndex = ComScale.SelectedIndex + 1
                        End If
                    End If

                    If FullScale.Checked = True And ComScale.SelectedIndex = ComScale.Items.Count - 1 And scalebox.Text = ComScale.Text Then

                        one_sec.Stop()
                        Cal_Status = "End"
                        StepItem3.Value = 100
                        MsgBox(yffa)
                        StepItem1.Value = 0
                        StepItem2.Value = 0
                        StepItem3.Value = 0
                        Excel_Button.PerformClick()


                        Call SendRecordPacket(1, 0)
                        CYC_SAVE_Timer.Enabled = True
                        one_sec.Start()

                        Call allclean()

                        one_sec.Enabled = False
                        FullScale_Flag = False
                        Return
                    End If
                    DelayAllclean.Enabled = True
                    Button_Save_Flag = False
                End If
            End If
        End If
        ' Shows Count_Begin every tick. Repeat_Click reads this text back to decide which slot to
        ' undo.
        CountTxt.Text = Count_Begin

    End Sub
    ''' <summary>
    ''' Empties all twenty reading boxes. The other handlers treat an empty box as a reading not yet
    ''' received. Background colours are left as they are.
    ''' </summary>
    Public Sub allclean()
        CTDStorque1.Text = ""
        CTDStorque2.Text = ""
        CTDStorque3.Text = ""
        CTDStorque4.Text = ""
        CTDStorque5.Text = ""
        CTDStorque6.Text = ""
        CTDStorque7.Text = ""
        CTDStorque8.Text = ""
        CTDStorque9.Text = ""
        CTDStorque10.Text = ""


        TMStorque1.Text = ""
        TMStorque2.Text = ""
        TMStorque3.Text = ""
        TMStorque4.Text = ""
        TMStorque5.Text = ""
        TMStorque6.Text = ""
        TMStorque7.Text = ""
        TMStorque8.Text = ""
        TMStorque9.Text = ""
        TMStorque10.Text = ""

    End Sub
    Private Sub SampleSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SampleSize.SelectedIndexChanged
        ' With 5 samples, slots 6-10 are coloured red to show they are not used. Count_Finish
        ' selects which completion block in one_sec_Tick applies.
        If SampleSize.SelectedIndex = 0 Then
            ' Any other index, such as -1 when nothing is selected, leaves Count_Finish and the
            ' colours unchanged.
            Count_Finish = 5

            CTDStorque6.BackColor = Color.Red
            CTDStorque7.BackColor = Color.Red
            CTDStorque8.BackColor = Color.Red
            CTDStorque9.BackColor = Color.Red
            CTDStorque10.BackColor = Color.Red

            TMStorque6.BackColor = Color.Red
            TMStorque7.BackColor = Color.Red
            TMStorque8.BackColor = Color.Red
            TMStorque9.BackColor = Color.Red
            TMStorque10.BackColor = Color.Red


        ElseIf SampleSize.SelectedIndex = 1 Then
            Count_Finish = 10

            CTDStorque6.BackColor = Color.Black
            CTDStorque7.BackColor = Color.Black
            CTDStorque8.BackColor = Color.Black
            CTDStorque9.BackColor = Color.Black
            CTDStorque10.BackColor = Color.Black

            TMStorque6.BackColor = Color.Black
            TMStorque7.BackColor = Color.Black
            TMStorque8.BackColor = Color.Black
            TMStorque9.BackColor = Color.Black
            TMStorque10.BackColor = Color.Black
        End If

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Entries containing "--" are ignored, so the model fields keep their previous values.
        If ComboBox1.Text.Contains("--") Then
            Exit Sub
        End If

        ' Expects at least seven "|" fields: model, Motor_Pole, max RPM, min RPM, ratio, max
        ' torque, min torque. Fewer fields, or a non-numeric value, throws here uncaught.
        Dim Information() As String = Split(ComboBox1.Text, "|")
        Model = Information(0)
        Motor_Pole = Information(1)
        ' The numbers are stored as fixed-width text, with rounding. For example, 60 becomes
        ' "0060" and a ratio of 5 becomes "05.00".
        Max_RPM = Format(CDbl(Information(2)), "0000")
        Min_RPM = Format(CDbl(Information(3)), "0000")
        Ratio = Format(CDbl(Information(4)), "00.00")
        ' Each torque value is multiplied by 10.2 and by 100 before formatting. For example, 1.5
        ' gives 1530, stored as "1530".
        MaxTorque = Format(CDbl(Information(5)) * 10.2 * 100, "0000")
        MinTorque = Format(CDbl(Information(6)) * 10.2 * 100, "0000")
    End Sub
    Private Sub ComScale_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub Repeat_Click(sender As Object, e As EventArgs) Handles Repeat.Click

        ' Nothing happens unless the grid has more than eight rows.
        If DataGridView_ReceivedData.Rows.Count > 8 Then
            Try
                ' Turning off the new-row placeholder makes sure the last row removed below is a
                ' data row.
                DataGridView_ReceivedData.AllowUserToAddRows = False
                ' The text is compared with numbers, so VB converts it. Non-numeric text throws,
                ' and the Catch shows that message in ErrorTxt. The value can lag Count_Begin by
                ' up to one one_sec tick.
                If CountTxt.Text = 10 Then
                    CTDStorque10.Text = ""
                    TMStorque10.Text = ""
                ElseIf CountTxt.Text = 9 Then
                    CTDStorque9.Text = ""
                    TMStorque9.Text = ""
                ElseIf CountTxt.Text = 8 Then
                    CTDStorque8.Text = ""
                    TMStorque8.Text = ""
                ElseIf CountTxt.Text = 7 Then
                    CTDStorque7.Text = ""
                    TMStorque7.Text = ""
                ElseIf CountTxt.Text = 6 Then
                    CTDStorque6.Text = ""
                    TMStorque6.Text = ""
                ElseIf CountTxt.Text = 5 Then
                    CTDStorque5.Text = ""
                    TMStorque5.Text = ""
                ElseIf CountTxt.Text = 4 Then
                    CTDStorque4.Text = ""
                    TMStorque4.Text = ""
                ElseIf CountTxt.Text = 3 Then
                    CTDStorque3.Text = ""
                    TMStorque3.Text = ""
                ElseIf CountTxt.Text = 2 Then
                    CTDStorque2.Text = ""
                    TMStorque2.Text = ""
                ElseIf CountTxt.Text = 1 Then
                    CTDStorque1.Text = ""
                    TMStorque1.Text = ""
                Else : End If
                ' Only Count_Begin is decremented. Count_Begin_Real is left as it is.
                Count_Begin = Count_Begin - 1
                SendMode83Frame()

                ' Removes the grid row for the undone sample.
                DataGridView_ReceivedData.Rows.RemoveAt(DataGridView_ReceivedData.Rows.Count - 1)

            Catch ex As Exception
                ErrorTxt.ForeColor = Color.Red
                ErrorTxt.Text = ex.Message
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Writes the grid as tab-separated text with an .xls extension into the application folder.
    ''' The file name uses the pattern ExportName plus yyyy_MM_dd_HH_mm_ss, so two exports in the
    ''' same second overwrite each other.
    ''' </summary>
    Public Sub DataGridViewExportToExcel(ByVal DGV As DataGridView, ByVal ExportName As String, ByVal Hide As Boolean)
        Dim TmpExcelFileName As String

        TmpExcelFileName = ExportName & Format(Now, "yyyy_MM_dd_HH_mm_ss")
        TmpExcelFileName = TmpExcelFileName + ".xls"

        Dim FileName As String = Application.StartupPath & "\" & TmpExcelFileName
        ' The file is written in the system ANSI code page, and an existing file with the same
        ' name is replaced.
        Dim SW As IO.StreamWriter = New IO.StreamWriter(FileName, False, System.Text.Encoding.Default)

        Dim I As Integer
        Dim J As Integer
        Dim IntColumn As Integer
        Dim TempValue As String
        ' When Hide is True, hidden columns are skipped. IntColumn counts the columns already
        ' written, so only the first written column has no leading tab, even when column 0 is
        ' hidden.
        If Hide = True Then
            IntColumn = 0
            With DGV
                For J = 0 To .Columns.Count - 1
                    If .Columns(J).Visible = True Then
                        SW.Write(IIf(IntColumn = 0, "", vbTab) & .Columns(J).HeaderText)
                        IntColumn = IntColumn + 1
                    End If
                Next J
            End With
            SW.WriteLine()

            With DGV
                For I = 0 To .Rows.Count - 1
                    IntColumn = 0
                    For J = 0 To .Columns.Count - 1
                        If .Columns(J).Visible = True Then
                            ' DBNull becomes an empty string. Line feeds become spaces so each
                            ' grid row stays on one line of the file, but carriage returns are
                            ' left as they are.
                            TempValue = IIf(IsDBNull(.Rows(I).Cells(J).Value) = True, "", DGV.Rows(I).Cells(J).Value)
                            TempValue = Replace(TempValue, Chr(10), " ")
                            SW.Write(IIf(IntColumn = 0, "", vbTab) & TempValue)
                            IntColumn = IntColumn + 1
                        End If
                    Next J
                    SW.WriteLine()
                Next I
            End With
        Else
            IntColumn = 0
            With DGV
                For J = 0 To .Columns.Count - 1
                    SW.Write(IIf(IntColumn = 0, "", vbTab) & .Columns(J).HeaderText)
                    IntColumn = IntColumn + 1
                Next J
            End With
            SW.WriteLine()

            With DGV
                For I = 0 To .Rows.Count - 1
                    IntColumn = 0
                    For J = 0 To .Columns.Count - 1
                        TempValue = IIf(IsDBNull(DGV.Rows(I).Cells(J).Value) = True, "", DGV.Rows(I).Cells(J).Value)
                        TempValue = Replace(TempValue, Chr(10), " ")
                        SW.Write(IIf(IntColumn = 0, "", vbTab) & TempValue)
                        IntColumn = IntColumn + 1
                    Next J
                    SW.WriteLine()
                Next I
            End With

        End If


        ' Closing the writer flushes the buffered text to disk before the message reports the
        ' path.
        SW.Close()

        MsgBox("File to" & FileName, , "File Export!")
    End Sub
End Class
