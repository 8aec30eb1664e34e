' Builds, sends and logs the calibration frames that go to the screwdriver controller on
' SerialPort1, and drives the intercept, slope, multiple, dynamic, static and write-slope steps
' from form buttons and timers. Every frame has the same layout: header 5D 4E, a function code (80
' to 83), a length counting the payload bytes from byte 5 on, and a last byte holding the payload
' sum modulo 256. Each button sets the shared Mode text and starts a resending timer. That timer's
' tick goes through Cal_Start_Cyc into Cal_Start with a numeric mode code, and Cal_Start arms
' Cal_Msg_Err_Timer, which stops all those timers if it ever ticks. Each sent frame is echoed as
' hex into the COM window through TxTCom. Shared fields such as Direction, Slope_Calibration_Step,
' Torque, Count_Begin and Count_Finish flow straight into frame bytes.
Option Strict Off
Imports System
Imports System.IO.Ports
Imports System.Text
Imports System.Timers
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shape of the UI-thread callbacks: TxTCom hands ReceiveRefresh2 to Control.Invoke so text
    ''' from any thread is appended on the window's own thread.
    ''' </summary>
    Delegate Sub ReceiveRefreshMethodDelegate(ByVal str As String)
    ''' <summary>
    ''' ReceiveRefresh appends to the COM window's RichTextBox1 and ReceiveRefresh2 to its
    ''' RichTextBox2; both delegate objects are made once, with the form.
    ''' </summary>
    Public ReceiveRefresh As ReceiveRefreshMethodDelegate = AddressOf ReceiveRefreshMethod
    Public ReceiveRefresh2 As ReceiveRefreshMethodDelegate = AddressOf ReceiveRefreshMethod2
    Public Sub ReceiveRefreshMethod(ByVal str As String)
        ShowReceiveData(str)
    End Sub
    Public Sub ReceiveRefreshMethod2(ByVal str As String)
        ShowReceiveData2(str)
    End Sub
    ''' <summary>
    ''' Appending through Text rewrites the whole box on each call; any error is shown in a message
    ''' box instead of reaching the Invoke caller.
    ''' </summary>
    Private Sub ShowReceiveData(ByVal str As String)
        On Error GoTo errorHandler     '設置錯誤跳出
        COM.RichTextBox1.Text &= str
        Exit Sub
errorHandler:
        MsgBox("錯誤顯示！" & vbNewLine & ErrorToString())
    End Sub
    Private Sub ShowReceiveData2(ByVal str As String)
        On Error GoTo errorHandler     '設置錯誤跳出
        COM.RichTextBox2.Text &= str
        Exit Sub
errorHandler:
        MsgBox("錯誤顯示！" & vbNewLine & ErrorToString())
    End Sub
    ''' <summary>
    ''' The sent side of the COM window: one hex line per frame written to SerialPort1, as the end of
    ''' Sp_Receiving shows each received frame.
    ''' </summary>
    Public Sub TxTCom(ByVal data() As Byte)
        ' Invoke needs the COM window's handle, so while that window is not created the frame is
        ' simply not echoed.
        If COM.Created Then
            Dim all As String = ""
            ' Each byte becomes two upper-case hex digits and a space, e.g. {&H5D, &H4E} gives "5D
            ' 4E ", and the line then ends with a newline.
            For Each c In data
                all = all + String.Format("{0:X2} ", c)
            Next
            all &= vbNewLine
            ' Invoke blocks until the text is appended, so frames sent from timers or serial
            ' events appear in send order.
            COM.RichTextBox2.Invoke(ReceiveRefresh2, all)
        End If
    End Sub
    ''' <summary>
    ''' Shows a torque given in hundredths of kgf.cm in the unit chosen in Unit_ComboBox, with the
    ''' factors button2_Click uses.
    ''' </summary>
    Public Function Torque_Unit(ByVal Torque As Integer) As Double
        ' Format rounds to two places and returns text, which Option Strict Off turns back into a
        ' Double: 1500 at index 0 is 15 kgf.cm × 0.0980392156 = 1.4705… → "1.47" → 1.47. Index 1,
        ' and -1 when nothing is selected, fall into Case Else and stay in kgf.cm.
        Select Case Unit_ComboBox.SelectedIndex
            Case 0
                Return Format(Torque * (0.0980392156) / 100, "0.00")
            Case 2
                Return Format(Torque * (0.86805) / 100, "0.00")
            Case 3
                Return Format(Torque * (0.01) / 100, "0.00")
            Case Else
                Return Format(Torque / 100, "0.00")
        End Select
    End Function


    Dim Nullstr As String = "ID Can't be Null"
    ''' <summary>
    ''' Count_Begin goes out as byte 16 of every Mode-83 frame, and SendMode83Frame compares it with
    ''' SampleSize to know when to move to the next scale.
    ''' </summary>
    Dim Count_Begin As Integer = 0
    ''' <summary>
    ''' Count_Begin_Real picks which CTDStorque/TMStorque row SendMode83Frame charts, and at 5 or 10
    ''' it sends the next scale up.
    ''' </summary>
    Dim Count_Begin_Real As Integer = 0
    ''' <summary>
    ''' Sent as byte 17 of every Mode-83 frame.
    ''' </summary>
    Dim Count_Finish As Integer = 5
    Dim SCALEA As Integer = 0
    Dim G_Hide As Boolean = False
    Dim L_count As Integer = 0
    Dim FullScale_Flag As Boolean = False
    Dim KTM_Flag As Boolean = False
    Dim CTDS_Flag As Boolean = False
    '' Variables
    Dim XxValue As Double = 0
    Dim YyValue As Double = 0
    Dim Count_Flag As Boolean = True
    Dim Button_Save_Flag As Boolean = False
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' User Validation 
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Dim ListBox1_old As System.ComponentModel.IBindingList
    Dim iempty As Integer
    ''' <summary>
    ''' Declared with upper bound 257, so it holds 258 bytes.
    ''' </summary>
    Public RecByteArray(257) As Byte
    Dim TAS_Step As Integer = 0

    ''' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Warnning Message
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Dim PSSM As String = "Please select Screwdriver Model"
    Dim PSCC As String = "Please select CTDS ComPort"
    Dim CSE As String = "CheckSum Error!!Please check the screwdriver communication"
    Dim OCE As String = "Open COMport Error !!"
    Dim KVNF As String = "KTM Value no Find!"
    Dim PSMT As String = "Please select MeterType"
    Dim CST As String = "Cal start!!"
    Dim PSKC As String = "Please select KTM ComPort"
    Dim DNR As String = "The calibration start signal timed out, please check the screwdriver communication."
    Dim KCC As String = "KTM ComPort is closed, Please check KTM communication again"
    Dim SLO As String = "Save failed!! "
    Dim CALEND As String = "End of calibration process"
    Dim imec As String = "Intercept mode enabled,calibration Tool Start"
    Dim SF As String = "Save Finished"
    Dim LCNS As String = "Leave Cal..Not Save"
    Dim imet As String = "Intercept mode enabled,Tool calibration...."
    Dim srtc As String = "System ready to calibration Save"
    Dim dmec As String = "Dynamic mode enabled,calibration Tool Start"
    Dim dmet As String = "Dynamic mode enabled,Tool calibration...."
    Dim smec As String = "Static mode enabled,calibration Tool Start"
    Dim smet As String = "Static mode enabled,Tool calibration...."
    Dim wtts As String = "Waiting Tool to shout off....."
    Dim wtms As String = "Waiting Torque Meter Send......"
    Dim tcsi As String = "Tool calibration Save,Intercept Mode Finlish."
    Dim tcsd As String = "Tool calibration Save,Dynamic Mode Finlish."
    Dim tcss As String = "Tool calibration Save,Slope Mode Finlish."
    Dim yfsa As String = "You Finlish single Alignment!"
    Dim yffa As String = "You Finlish Full Alignment!"
    Dim miss As String = "Missing data!"
    Dim RSTF As String = "Rest completion!"
    Dim TIF As String = "Tool-information"
    Dim FTC As String = "Fasten Times Clearing"
    Dim TCC As String = "Total Counts Clearing"


    Dim Direction As Integer = 0 'Positive = 0; Negative = 1
    ''' <summary>
    ''' The text mode only records what is running; the code sent in byte 7 of the start frame is
    ''' passed separately: Intercept 0, Slope 1, Dynamic 3, Static 4, WriteSlope 6.
    ''' </summary>
    Dim Mode As String = "Intercept"
    Dim Mode_82_System(5) As Byte
    Dim FM_Slope As String = "0000"
    Dim Get_Slope As Boolean = False
    ''' <summary>
    ''' Only Torque(0) to Torque(4) are copied into bytes 6 to 10 of the Mode-82 and Mode-83 frames.
    ''' </summary>
    Dim Torque(5) As Byte
    Dim Save_Mode As Integer = 0 'Single = 0; Slope = 1; Intercept = 2 Dynamic Shutdown Torque = 3
    Dim Slope_Sim As Boolean = False
    ''' <summary>
    ''' Goes out unchanged as byte 10 of every start frame, whatever the mode.
    ''' </summary>
    Dim Slope_Calibration_Step As Integer = 0 'Step 1/Step 2/Step 3/Step 4/Step 5 Cal completion
    Dim Form_Enable As Boolean = True 'Disable / Enable Form use 
    ''' <summary>
    ''' Read by Mode86_Timer on each tick and passed to SendSlopeValue.
    ''' </summary>
    Dim Mode_86_RW As Integer = 1
    Dim M86 As Integer = 0
    Dim BtnX5_Click As Boolean = False

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click

        ' A model entry containing "--" is taken as not a real model and does nothing.
        If ComboBox1.Text.Contains("--") Then
            Exit Sub
        End If
        ' The scale list is rebuilt from the model's MaxTorque in steps of 10.
        ComScale.Items.Clear()   ' Clear old data then add new
        ' MaxTorque 4500 gives 45, so the list is 10, 20, 30, 40; Convert.ToInt32 rounds halves to
        ' even, so 4550 gives 46, and a count under 10 leaves the list empty.
        Dim count As Integer = Convert.ToInt32(MaxTorque / 100)
        For j = 10 To count Step 10    '  10 Step 
            ComScale.Items.Add(j)
        Next

        ''''' Change Max Torque Value to Unit
        ''''' Unit 0=N-m 1=Kgf-cm 2=Lb-in 3=Kgf-m, as Unit_ComboBox lists them

        If Unit_ComboBox.SelectedIndex = 0 Then   ' 0 =N-m 
            ' Same factors as Torque_Unit; with no unit selected (index -1) neither branch runs
            ' and the previous MaxTorque_Unit text is kept.
            MaxTorque_Unit = Format(MaxTorque * (0.0980392156) / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 1 Then   ' 1=kgf.cm 
            MaxTorque_Unit = Format(MaxTorque / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 2 Then  '  2 =lbf-in 
            MaxTorque_Unit = Format(MaxTorque * (0.86805) / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 3 Then   ' 3=Kgf-m
            MaxTorque_Unit = Format(MaxTorque * (0.01) / 100, "0.00")
        End If

        If Unit_ComboBox.SelectedIndex = 0 Then   ' 0 =N-m 
            MinTorque_Unit = Format(MinTorque * (0.0980392156) / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 1 Then   ' 1=kgf.cm 
            MinTorque_Unit = Format(MinTorque / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 2 Then  '  2 =lbf-in 
            MinTorque_Unit = Format(MinTorque * (0.86805) / 100, "0.00")
        ElseIf Unit_ComboBox.SelectedIndex = 3 Then   ' 3=Kgf-m
            MinTorque_Unit = Format(MinTorque * (0.01) / 100, "0.00")
        End If
        ' The range label and scale list are refreshed before the empty-model check, so they
        ' change even when the click is then refused.
        Label_Q.Text = MinTorque_Unit & "/" & MaxTorque_Unit & " " & Unit_ComboBox.Text
        If ComboBox1.Text = "" Then
            ErrorTxt.ForeColor = Color.Red
            MsgBox(PSSM)
            Exit Sub
        End If
        ' Red means not yet confirmed: the click confirms the model, unlocks CTDS_G and shows its
        ' range, speed, pole and ratio. Green undoes this and clears the calibration progress
        ' shown.
        If button2.BackColor = Color.Red Then
            button2.BackColor = Color.Green
            CTDS_G.Enabled = True
            Label_Q.Text = MinTorque_Unit & "/" & MaxTorque_Unit & " " & Unit_ComboBox.Text
            Label_RPM.Text = Min_RPM & "/" & Max_RPM
            Label_Pole.Text = Motor_Pole
            Label_Ratio.Text = Ratio
        ElseIf button2.BackColor = Color.Green Then
            button2.BackColor = Color.Red
            Label_RPM.Text = "_"
            StepItem1.Value = 0
            StepItem2.Value = 0
            StepItem3.Value = 0
            ProgressBarX1.Value = 0
            ProgressBarX2.Value = 0
            Label11.Text = "..."
            Label12.Text = "..."
        End If
    End Sub
    Private Sub Unit_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Unit_ComboBox.SelectedIndexChanged
        ' Once a model is confirmed, its torque range shows in the new unit, as button2_Click shows it.
        If button2.BackColor = Color.Green Then
            MinTorque_Unit = Torque_Unit(MinTorque)
            MaxTorque_Unit = Torque_Unit(MaxTorque)
            Label_Q.Text = MinTorque_Unit & "/" & MaxTorque_Unit & " " & Unit_ComboBox.Text
        End If
    End Sub
    Private Sub buttonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStart.Click
        ' The controller port must be chosen before the port can be opened or closed.
        If ComboBox_CommPort1.Text = "" Then
            ErrorTxt.ForeColor = Color.Red
            MsgBox(PSCC)
            Exit Sub
        End If
        ' Opening unlocks the calibration buttons; this branch itself leaves the button color
        ' unchanged.
        If buttonStart.BackColor = Color.Red Then
            SerialPortOpen1()
            ButtonX2.Enabled = True
            Button6.Enabled = True
            ButtonX4.Enabled = True
            ButtonX12.Enabled = True
            ButtonX8.Enabled = True
            ButtonX10.Enabled = True
            ButtonX11.Enabled = True
            ButtonX14.Enabled = True
        ElseIf buttonStart.BackColor = Color.Green Then
            ' Closing also disposes SerialPort1, so the next open goes through SerialPortOpen1
            ' again.
            buttonStart.BackColor = Color.Red
            buttonStart.Text = "OPEN"
            SerialPort1.Close()
            SerialPort1.Dispose()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The meter type and the meter's port on serialPort2 must both be chosen, in that order of
        ' checks.
        If MeterType.Text = "" Then
            ErrorTxt.ForeColor = Color.Red
            MsgBox(PSMT)
            Exit Sub
        End If
        If ComboBox_CommPort2.Text = "" Then
            MsgBox(PSKC)
            Exit Sub
        End If
        ' Same red/green toggle as buttonStart_Click, but for the torque meter's port.
        If Button1.BackColor = Color.Red Then
            SerialPortOpen2()
        ElseIf Button1.BackColor = Color.Green Then
            Button1.BackColor = Color.Red
            Button1.Text = "OPEN"
            serialPort2.Close()
            serialPort2.Dispose()
        End If

    End Sub

    Private Sub STARTbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STARTbutton.Click
        Try
            ' one_sec and DataFill run on every click, the stopping click included.
            one_sec.Enabled = True
            DataFill()
            serialPort1txt.Text = ""
            'Multiple mode
            If STARTbutton.BackColor = Color.Silver Then
                Mode = "Multiple"
                STARTbutton.BackColor = Color.Green
                Sample_G.Enabled = True
                STARTbutton.Text = "STOP"
                Start_Flag = True
                Cal_Status = "Start"
                one_sec.Enabled = True
                ' CYC_Multiple_Timer starts either way; FullScale only decides between clearing
                ' CheckBox4 and copying the chosen scale into scalebox.
                If FullScale.Checked = True Then
                    CheckBox4.Checked = False
                    CYC_Multiple_Timer.Enabled = True
                Else
                    scalebox.Text = ComScale.Text
                End If
                If FullScale.Checked = False Then
                    CYC_Multiple_Timer.Enabled = True
                End If
                ' With no scale chosen the run starts at the first entry, e.g. 10.
                If ComScale.Text = "" Then
                    ComScale.SelectedIndex = 0
                End If
                ' Scale and sample size stay locked until the run is stopped.
                ComScale.Enabled = False
                SampleSize.Enabled = False
            ElseIf STARTbutton.BackColor = Color.Green Then
                ' Stopping clears the data, restarts the count at zero and starts CYC_Leave_Timer;
                ' STARTbutton stays disabled after this click.
                allclean()
                STARTbutton.BackColor = Color.Silver
                STARTbutton.Text = "START"
                ID_G.Enabled = True
                scalebox.Text = ""
                Count_Begin = 0
                CYC_Leave_Timer.Enabled = True
                STARTbutton.Enabled = False
                Start_Flag = False
                ErrorTxt.Text = ""
                ComScale.Enabled = True
                SampleSize.Enabled = True
            End If
            Button4.Enabled = True
        Catch ex As Exception
            ' Any failure in either branch only shows its message in the status line.
            ErrorTxt.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' One tick of a resending timer: the start frame for a mode. Cal_Start has no Try, so a
    ''' closed port stops that timer here and shows why.
    ''' </summary>
    Sub Cal_Start_Cyc(ByVal Timer As System.Windows.Forms.Timer, ByVal Mode As Integer, ByVal ComScale As Integer)
        Try
            Cal_Start(Mode, ComScale, 0)
        Catch ex As Exception
            Timer.Enabled = False
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    Private Sub Cal_Msg_Err_Timer_Tick(sender As Object, e As EventArgs) Handles Cal_Msg_Err_Timer.Tick
        ' No answer to a start frame within 4.5 s: stop resending and say so.
        Cal_Msg_Err_Timer.Enabled = False
        ' Every resending timer is stopped, the Mode-86 and count-reset ones included, so no frame
        ' keeps going out after a timeout.
        Cal_Start_Timer.Enabled = False
        CYC_ID_Timer.Enabled = False
        CYC_Intercept_Timer.Enabled = False
        CYC_Slope_Timer.Enabled = False
        CYC_Multiple_Timer.Enabled = False
        CYC_Dynamic_Timer.Enabled = False
        CYC_Static_Timer.Enabled = False
        CYC_ResetMaintCount_Timer.Enabled = False
        CYC_ResetTotalCount_Timer.Enabled = False
        CYC_WriteSlope_Timer.Enabled = False
        Mode86_Timer.Enabled = False
        ErrorTxt.ForeColor = Color.Red
        ErrorTxt.Text = DNR
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Intercept is sent as mode code 0 with scale 0.
        Mode = "Intercept"
        Cal_Status = "Start"
        CYC_Intercept_Timer.Enabled = True
    End Sub

    Private Sub CYC_Intercept_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Intercept_Timer.Tick
        Cal_Start_Cyc(CYC_Intercept_Timer, 0, 0)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Saving re-enables Button5 so another intercept run can follow; the save itself runs from
        ' CYC_SAVE_Timer.
        Button7.Enabled = False
        Button5.Enabled = True
        ErrorTxt.Text = tcsi
        CYC_SAVE_Timer.Enabled = True
    End Sub

    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        ' Dynamic is sent as mode code 3 with scale 0.
        Mode = "Dynamic"
        Cal_Status = "Start"
        CYC_Dynamic_Timer.Enabled = True
    End Sub

    Private Sub CYC_Dynamic_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Dynamic_Timer.Tick
        Cal_Start_Cyc(CYC_Dynamic_Timer, 3, 0)
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ' Same save path as Button7, for the dynamic run.
        ButtonX7.Enabled = False
        ButtonX8.Enabled = True
        ErrorTxt.Text = tcsd
        CYC_SAVE_Timer.Enabled = True
    End Sub

    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        ' Static is sent as mode code 4 with scale 0.
        Mode = "Static"
        Cal_Status = "Start"
        CYC_Static_Timer.Enabled = True
    End Sub

    Private Sub CYC_Static_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Static_Timer.Tick
        Cal_Start_Cyc(CYC_Static_Timer, 4, 0)
    End Sub

    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        ' Same save path, but the status line shows the end-of-calibration text.
        ButtonX9.Enabled = False
        ButtonX10.Enabled = True
        ErrorTxt.Text = CALEND
        CYC_SAVE_Timer.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Direction is written into byte 9 of each start frame; it changes only on the checked
        ' side, so the other button's uncheck event leaves it alone.
        If RadioButton1.Checked Then Direction = 0
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then Direction = 1
    End Sub

    Private Sub StepItem1_Click(sender As Object, e As EventArgs) Handles StepItem1.Click
        ' Each step indicator also moves to its tab.
        SuperTabControl1.SelectedTab = Tab_Intercept
    End Sub

    Private Sub StepItem2_Click(sender As Object, e As EventArgs) Handles StepItem2.Click
        SuperTabControl1.SelectedTab = Tab_Slope
    End Sub

    Private Sub StepItem3_Click(sender As Object, e As EventArgs) Handles StepItem3.Click
        SuperTabControl1.SelectedTab = Tab_Multiple
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Sp_Receiving takes the 82 readings into TextBox7/TextBox8 while Button6 has color table 7.
        Mode = "Slope"
        Cal_Status = "Start"
        ' A new slope run always restarts at step 1 with both sample flags cleared.
        Slope_Calibration_Step = 1
        Get_Slope = False
        Slope_Sim = False
        Button6.ColorTable = CType(7, DevComponents.DotNetBar.eButtonColor)
        CYC_Slope_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' NumericUpDown2's Decimal is rounded to Integer here; a value above 255 makes Cal_Start throw
    ''' on the byte assignment, and Cal_Start_Cyc then stops this timer.
    ''' </summary>
    Private Sub CYC_Slope_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_Slope_Timer.Tick
        ' The calibration torque goes out as the scale; the controller's 82 frames carry it in byte 5.
        Cal_Start_Cyc(CYC_Slope_Timer, 1, NumericUpDown2.Value)
    End Sub

    ''' <summary>
    ''' Sends one slope sample: the calibration torque, the tool's five torque digits as received,
    ''' the meter's reading as the digit places of 000.00 and the reference slope.
    ''' </summary>
    Sub Send_Slope_Sample(ByVal Reading As String)
        ' Val gives 0 for text that is not numeric; "12.3" becomes "012.30".
        Reading = Format(Val(Reading), "000.00")
        ' Places 1, 2, 3, 5 and 6 skip the point at place 4, so "012.30" gives 0, 1, 2, 3, 0. The
        ' places only line up for readings from 0 to 999.99: 1234 gives "1234.00", and place 5 is
        ' then the point.
        Mode_82_100 = Mid(Reading, 1, 1)
        Mode_82_10 = Mid(Reading, 2, 1)
        Mode_82_1 = Mid(Reading, 3, 1)
        Mode_82_01 = Mid(Reading, 5, 1)
        Mode_82_001 = Mid(Reading, 6, 1)
        ' Asc turns each digit into its character code, so "012.30" goes out as 48, 49, 50, 51,
        ' 48; NumericUpDown1 supplies the reference slope.
        SendMode82Response(NumericUpDown2.Value, Torque(0), Torque(1), Torque(2), Torque(3), Torque(4), Asc(Mode_82_100), Asc(Mode_82_10), Asc(Mode_82_1), Asc(Mode_82_01), Asc(Mode_82_001), NumericUpDown1.Value)
        Get_Slope = False
        Slope_Sim = False
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Sample 1 is the meter reading typed in TextBox6.
        Send_Slope_Sample(TextBox6.Text)
        ButtonX1.Enabled = False
        ' With two points the second sample is read at step 3 (TextBox8, TextBox9).
        Slope_Calibration_Step = If(CheckBoxX2.Checked, 3, 2)
        ' Save unlocks after one sample in single-point mode; in two-point mode it waits for
        ' ButtonX3.
        Button8.Enabled = Not CheckBoxX2.Checked
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Sample 2 comes from TextBox9; step 4 marks both samples sent, and save is then allowed.
        Send_Slope_Sample(TextBox9.Text)
        ButtonX3.Enabled = False
        Slope_Calibration_Step = 4
        Button8.Enabled = True
    End Sub

    ''' <summary>
    ''' Both check boxes fire this handler, but only CheckBoxX2 decides what shows.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX1.CheckedChanged, CheckBoxX2.CheckedChanged
        ' Panel2 holds sample 2, used by the two-point calibration only.
        Panel2.Visible = CheckBoxX2.Checked
    End Sub

    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        ' Restarts the slope steps from sample 1 and empties all four reading boxes;
        ' NumericUpDown1 is locked again.
        Slope_Calibration_Step = 1
        Get_Slope = False
        Slope_Sim = False
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        NumericUpDown1.Enabled = False
        StepItem2.Value = 0
        ProgressBarX2.Value = 0
        Label12.Text = "..."
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Starts the same save timer as the other modes, with the slope message.
        ErrorTxt.Text = tcss
        CYC_SAVE_Timer.Enabled = True
    End Sub

    Private Sub Tab_Slope_Click(sender As Object, e As EventArgs) Handles Tab_Slope.Click
        ' The slope tab opens on the first step, so a meter reading lands in sample 1.
        If Slope_Calibration_Step = 0 Then Slope_Calibration_Step = 1
    End Sub

    Private Sub CheckBoxX3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX3.CheckedChanged
        ' The value changes only on the checked side, so unchecking keeps the last choice;
        ' CheckBoxX6 below sets the other value.
        If CheckBoxX3.Checked Then Mode_86_RW = 0
    End Sub

    Private Sub CheckBoxX6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX6.CheckedChanged
        If CheckBoxX6.Checked Then Mode_86_RW = 1
    End Sub

    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        Mode = "WriteSlope"
        ' The button locks itself so only one write-slope timer runs; mode code 6 goes out on each
        ' tick.
        ButtonX12.Enabled = False
        CYC_WriteSlope_Timer.Enabled = True
    End Sub

    Private Sub CYC_WriteSlope_Timer_Tick(sender As Object, e As EventArgs) Handles CYC_WriteSlope_Timer.Tick
        Cal_Start_Cyc(CYC_WriteSlope_Timer, 6, 0)
    End Sub

    Private Sub Mode86_Timer_Tick(sender As Object, e As EventArgs) Handles Mode86_Timer.Tick
        ' Resends on every tick until the timer is stopped, for example by the start-frame
        ' timeout.
        SendSlopeValue(Mode_86_RW)
    End Sub

    Private Sub FM_Timer_Tick(sender As Object, e As EventArgs) Handles FM_Timer.Tick
        ' Refreshes the two labels from FM_Slope and TextBox11 on every tick, whatever changed
        ' them.
        Label46.Text = FM_Slope
        Label47.Text = TextBox11.Text
    End Sub

    ''' <summary>
    ''' Start frame (function 80): 12 bytes, with mode code, scale, direction and step in bytes 7 to
    ''' 10. There is no Try, so an unopened port or a value over 255 throws to the caller, which is
    ''' why the timers call it through Cal_Start_Cyc.
    ''' </summary>
    Public Sub Cal_Start(ByVal Mode As Integer, ByVal ComScale As Integer, ByVal SCS As Integer)
        Dim byteBuffer As Byte()
        Dim value As Double

        ' New Byte(11) makes indices 0 to 11, i.e. 12 bytes.
        byteBuffer = New Byte(11) {}  'Create the packet
        byteBuffer(0) = &H5D          'Header
        byteBuffer(1) = &H4E          'PC -> Slave
        byteBuffer(2) = &H80          'Function code
        ' Length 6 counts the payload bytes 5 to 10, the same bytes the checksum adds.
        byteBuffer(3) = &H6           'Length
        byteBuffer(4) = &HA
        byteBuffer(5) = &HFC
        byteBuffer(6) = 0
        ' An Integer above 255 or below 0 throws OverflowException when it is stored in the byte.
        byteBuffer(7) = Mode                 'CTDS Mode signal
        byteBuffer(8) = ComScale                        'Scale
        byteBuffer(9) = Direction       'Direction  'Positive --> Forward, Negative --> Reverse
        byteBuffer(10) = Slope_Calibration_Step       'step
        ' CDec makes the whole sum Decimal, since adding Bytes alone would overflow past 255. E.g.
        ' mode 1, scale 30, direction 0, step 1: 252 + 0 + 1 + 30 + 0 + 1 = 284.
        value = CDec(byteBuffer(5)) + byteBuffer(6) + byteBuffer(7) + byteBuffer(8) + byteBuffer(9) + byteBuffer(10)
        ' 284 Mod 256 = 28, sent as &H1C.
        byteBuffer(11) = value Mod 256
        SerialPort1.Write(byteBuffer, 0, 12)
        TxTCom(byteBuffer)
        ListBox1.Items.Add("Mode80 IN")
        ' The timeout is armed only after a successful write, and again on every resend.
        Cal_Msg_Err_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Function 81 carries one payload byte, so its checksum is the status itself; a status outside
    ''' 0 to 255 throws and only shows in ErrorTxt.
    ''' </summary>
    Public Sub SendMode81Response(ByVal CalibrateStatus As Integer)
        Try
            Dim byteBuffer As Byte() = New Byte(6) {}  'Create the packet
            byteBuffer(0) = &H5D          'Header
            byteBuffer(1) = &H4E          'PC -> Slave
            byteBuffer(2) = &H81          'Function code
            byteBuffer(3) = &H1         'Length
            byteBuffer(4) = &H0
            byteBuffer(5) = CalibrateStatus
            byteBuffer(6) = CalibrateStatus
            SerialPort1.Write(byteBuffer, 0, 7)
            ListBox1.Items.Add("Mode-81 Rsp")
            TxTCom(byteBuffer)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Function 82: 19 bytes with length 13 for payload bytes 5 to 17. They hold the calibration
    ''' torque, five tool torque bytes, five meter digit codes and the slope, high byte first.
    ''' </summary>
    Public Sub SendMode82Response(ByVal Calibration_Torque As Integer, ByVal Data_2 As Integer, ByVal Data_3 As Integer, ByVal Data_4 As Integer, ByVal Data_5 As Integer, ByVal Data_6 As Integer, ByVal Data_7 As Integer, ByVal Data_8 As Integer, ByVal Data_9 As Integer, ByVal Data_10 As Integer, ByVal Data_11 As Integer, ByVal FM_Slope As Integer)
        Try
            Dim ByteBuffer(19) As Byte
            Dim value As Double
            ' CUShort takes 0 to 65535 and throws on anything else; that failure lands in the
            ' Catch and nothing is sent.
            Dim SlopeByte() As Byte = System.BitConverter.GetBytes(CUShort(FM_Slope))
            ByteBuffer(0) = &H5D          'Header
            ByteBuffer(1) = &H4E          'PC -> Slave
            ByteBuffer(2) = &H82          'Function code
            ByteBuffer(3) = &HD           'Length
            ByteBuffer(4) = &H0
            ByteBuffer(5) = Calibration_Torque
            ByteBuffer(6) = Data_2
            ByteBuffer(7) = Data_3
            ByteBuffer(8) = Data_4
            ByteBuffer(9) = Data_5
            ByteBuffer(10) = Data_6
            ByteBuffer(11) = Data_7
            ByteBuffer(12) = Data_8
            ByteBuffer(13) = Data_9
            ByteBuffer(14) = Data_10
            ByteBuffer(15) = Data_11
            ' GetBytes puts the low byte first on little-endian machines, so index 1 is the high
            ' byte: 1000 = &H03E8 gives byte 16 = &H03 and byte 17 = &HE8.
            ByteBuffer(16) = SlopeByte(1)
            ByteBuffer(17) = SlopeByte(0)
            ' The sum of the 13 payload bytes modulo 256, made Decimal by CDec as in Cal_Start.
            value = CDec(ByteBuffer(5)) + ByteBuffer(6) + ByteBuffer(7) + ByteBuffer(8) + ByteBuffer(9) + ByteBuffer(10) + ByteBuffer(11) + ByteBuffer(12) + ByteBuffer(13) + ByteBuffer(14) + ByteBuffer(15) + ByteBuffer(16) + ByteBuffer(17)
            ByteBuffer(18) = (value Mod 256)
            SerialPort1.Write(ByteBuffer, 0, 19)
            ListBox1.Items.Add("Mode-82 Rsp")
            TxTCom(ByteBuffer)
            ' The slope step is marked complete as soon as the frame is written, without waiting
            ' for a reply.
            ProgressBarX2.Value = 100
            StepItem2.Value = 100
            Button6.BackColor = Color.Silver
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Function 83: sends one multiple-point sample made of the scale, the tool's torque bytes, the
    ''' meter reading's digits and the sample counts. It then shows the frame, resets the per-sample
    ''' flags and charts the sample.
    ''' </summary>
    Public Sub SendMode83Frame()
        Try
            Dim ByteBuffer(18) As Byte
            Dim value As Double
            ' TextBox5 holds the meter's text line, converted with the system's default code page.
            Dim Text_Byte As Byte() = System.Text.Encoding.Default.GetBytes(TextBox5.Text)
            Dim Index As Integer
            Dim Point_Byte As Byte() = System.Text.Encoding.Default.GetBytes(".")
            Dim A As Integer
            ' Spaces in bytes 5 to 12 become '0' so padded digits still send as digits; a line
            ' under 13 bytes throws here and ends in the KVNF message.
            For A = 5 To 12
                If Text_Byte(A) = 32 Then
                    Text_Byte(A) = 48
                End If
            Next
            Dim CTDSTorque As String = ComScale.Text
            ' Option Strict Off compares SampleSize's text with Count_Begin as numbers. Once the
            ' count reaches the sample size and a higher scale exists, the list moves on and that
            ' scale is sent. CTDSTorque later becomes byte 5, so text over 255 or not numeric
            ' throws.
            If SampleSize.Text = Count_Begin And ComScale.SelectedIndex < ComScale.Items.Count - 1 Then
                ComScale.SelectedIndex += 1
                CTDSTorque = ComScale.Text
            ElseIf SampleSize.SelectedIndex = 0 And Count_Begin_Real = 5 Or SampleSize.SelectedIndex = 1 And Count_Begin_Real = 10 Then
                CTDSTorque = (Val(ComScale.Text) + 10).ToString
            End If
            ' First point in the line; with no point IndexOf gives -1, the reads below go out of
            ' range, and the Catch shows KVNF.
            Index = Array.IndexOf(Text_Byte, Point_Byte(0))
            ByteBuffer(0) = &H5D          'Header
            ByteBuffer(1) = &H4E          'PC -> Slave
            ByteBuffer(2) = &H83          'Function code
            ByteBuffer(3) = &HD           'Length
            ByteBuffer(4) = &H0
            ' If neither branch changed CTDSTorque, the frame carries the current scale.
            ByteBuffer(5) = CTDSTorque
            ByteBuffer(6) = Torque(0)
            ByteBuffer(7) = Torque(1)
            ByteBuffer(8) = Torque(2)
            ByteBuffer(9) = Torque(3)
            ByteBuffer(10) = Torque(4)
            ' Three digits before the point and two after: for "012.34" the codes of 0, 1, 2, 3
            ' and 4 go into bytes 11 to 15.
            ByteBuffer(11) = Text_Byte(Index - 3)
            ByteBuffer(12) = Text_Byte(Index - 2)
            ByteBuffer(13) = Text_Byte(Index - 1)
            ByteBuffer(14) = Text_Byte(Index + 1)
            ByteBuffer(15) = Text_Byte(Index + 2)
            ' Current and final sample counts go in bytes 16 and 17.
            ByteBuffer(16) = Count_Begin
            ByteBuffer(17) = Count_Finish
            ' The sum of the 13 payload bytes modulo 256, as in SendMode82Response.
            value = CDec(ByteBuffer(5)) + ByteBuffer(6) + ByteBuffer(7) + ByteBuffer(8) + ByteBuffer(9) + ByteBuffer(10) + ByteBuffer(11) + ByteBuffer(12) + ByteBuffer(13) + ByteBuffer(14) + ByteBuffer(15) + ByteBuffer(16) + ByteBuffer(17)
            ByteBuffer(18) = (value Mod 256)
            SerialPort1.Write(ByteBuffer, 0, 19)
            TxTCom(ByteBuffer)

            ' The received-byte labels are cleared and each sent byte is shown in decimal;
            ' CMS_Byte_Click can toggle them to hex.
            Label_Byte0.Text = ""
            Label_Byte1.Text = ""
            Label_Byte2.Text = ""
            Label_Byte3.Text = ""
            Label_Byte4.Text = ""
            Label_Byte5.Text = ""
            Label_Byte6.Text = ""
            Label_Byte7.Text = ""
            Label_Byte8.Text = ""
            CMS_Byte0.Text = ByteBuffer(0).ToString
            CMS_Byte1.Text = ByteBuffer(1).ToString
            CMS_Byte2.Text = ByteBuffer(2).ToString
            CMS_Byte3.Text = ByteBuffer(3).ToString
            CMS_Byte4.Text = ByteBuffer(4).ToString
            CMS_Byte5.Text = ByteBuffer(5).ToString
            CMS_Byte6.Text = ByteBuffer(6).ToString
            CMS_Byte7.Text = ByteBuffer(7).ToString
            CMS_Byte8.Text = ByteBuffer(8).ToString
            CMS_Byte9.Text = ByteBuffer(9).ToString
            CMS_Byte10.Text = ByteBuffer(10).ToString
            CMS_Byte11.Text = ByteBuffer(11).ToString
            CMS_Byte12.Text = ByteBuffer(12).ToString
            CMS_Byte13.Text = ByteBuffer(13).ToString
            CMS_Byte14.Text = ByteBuffer(14).ToString
            CMS_Byte15.Text = ByteBuffer(15).ToString
            CMS_Byte16.Text = ByteBuffer(16).ToString
            CMS_Byte17.Text = ByteBuffer(17).ToString
            CMS_Byte18.Text = ByteBuffer(18).ToString

            ' TreeView1's second root node must already hold 19 children, or this throws and the
            ' frame, though sent, is reported as KVNF.
            TreeView1.Nodes.Item(1).Nodes(0).Text = "Byte[0]  " + ByteBuffer(0).ToString
            TreeView1.Nodes.Item(1).Nodes(1).Text = "Byte[1]  " + ByteBuffer(1).ToString
            TreeView1.Nodes.Item(1).Nodes(2).Text = "Byte[2]  " + ByteBuffer(2).ToString
            TreeView1.Nodes.Item(1).Nodes(3).Text = "Byte[3]  " + ByteBuffer(3).ToString
            TreeView1.Nodes.Item(1).Nodes(4).Text = "Byte[4]  " + ByteBuffer(4).ToString
            TreeView1.Nodes.Item(1).Nodes(5).Text = "Byte[5]  " + ByteBuffer(5).ToString
            TreeView1.Nodes.Item(1).Nodes(6).Text = "Byte[6]  " + ByteBuffer(6).ToString
            TreeView1.Nodes.Item(1).Nodes(7).Text = "Byte[7]  " + ByteBuffer(7).ToString
            TreeView1.Nodes.Item(1).Nodes(8).Text = "Byte[8]  " + ByteBuffer(8).ToString
            TreeView1.Nodes.Item(1).Nodes(9).Text = "Byte[9]  " + ByteBuffer(9).ToString
            TreeView1.Nodes.Item(1).Nodes(10).Text = "Byte[10] " + ByteBuffer(10).ToString
            TreeView1.Nodes.Item(1).Nodes(11).Text = "Byte[11] " + ByteBuffer(11).ToString
            TreeView1.Nodes.Item(1).Nodes(12).Text = "Byte[12] " + ByteBuffer(12).ToString
            TreeView1.Nodes.Item(1).Nodes(13).Text = "Byte[13] " + ByteBuffer(13).ToString
            TreeView1.Nodes.Item(1).Nodes(14).Text = "Byte[14] " + ByteBuffer(14).ToString
            TreeView1.Nodes.Item(1).Nodes(15).Text = "Byte[15] " + ByteBuffer(15).ToString
            TreeView1.Nodes.Item(1).Nodes(16).Text = "Byte[16] " + ByteBuffer(16).ToString
            TreeView1.Nodes.Item(1).Nodes(17).Text = "Byte[17] " + ByteBuffer(17).ToString
            TreeView1.Nodes.Item(1).Nodes(18).Text = "Byte[18] " + ByteBuffer(18).ToString

            ErrorTxt.Text = "..."
            ListBox1.Items.Add("Mode-83")
            ' These flags are reset after every sample sent.
            Count_Flag = True
            TextBox4.Text = TextBox5.Text
            KTM_Flag = False
            CTDS_Flag = False
            ' For meters other than KTM-1000 the row named by Count_Begin_Real is charted at once,
            ' and a count outside 1 to 10 adds nothing. For KTM-1000, charting is left to
            ' add_data_KTM1000_Timer.
            If MeterType.Text <> "KTM-1000" Then
                If Count_Begin_Real = 1 Then
                    adddata(CTDStorque1.Text, TMStorque1.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 2 Then
                    adddata(CTDStorque2.Text, TMStorque2.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 3 Then
                    adddata(CTDStorque3.Text, TMStorque3.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 4 Then
                    adddata(CTDStorque4.Text, TMStorque4.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 5 Then
                    adddata(CTDStorque5.Text, TMStorque5.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 6 Then
                    adddata(CTDStorque6.Text, TMStorque6.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 7 Then
                    adddata(CTDStorque7.Text, TMStorque7.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 8 Then
                    adddata(CTDStorque8.Text, TMStorque8.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 9 Then
                    adddata(CTDStorque9.Text, TMStorque9.Text)
                    chartRE()
                ElseIf Count_Begin_Real = 10 Then
                    adddata(CTDStorque10.Text, TMStorque10.Text)
                    chartRE()
                End If
            Else
                add_data_KTM1000_Timer.Enabled = True
            End If

        Catch ex As Exception
            ' Any failure, including a serial write failure, shows the same KVNF text.
            ErrorTxt.ForeColor = Color.Red
            ErrorTxt.Text = KVNF
        End Try
    End Sub
    Private Sub CMS_Byte_Click(sender As Object, e As EventArgs) Handles CMS_Byte0.Click, CMS_Byte1.Click, CMS_Byte2.Click, CMS_Byte3.Click, CMS_Byte4.Click, CMS_Byte5.Click, CMS_Byte6.Click, CMS_Byte7.Click, CMS_Byte8.Click, CMS_Byte9.Click, CMS_Byte10.Click, CMS_Byte11.Click, CMS_Byte12.Click, CMS_Byte13.Click, CMS_Byte14.Click, CMS_Byte15.Click, CMS_Byte16.Click, CMS_Byte17.Click, CMS_Byte18.Click
        ' SendMode83Frame shows each sent byte in decimal; a click turns it to hexadecimal and the
        ' next click back, as HexDecForm does. Tag keeps the hexadecimal text this click showed.
        Dim Label As ToolStripStatusLabel = sender
        ' Tag tells hex from decimal, since hex such as "10" also passes IsNumeric. Byte 16 shows
        ' "16", a click shows "10" and stores it in Tag, and the next click sees Text = Tag and
        ' converts back to 16.
        If Label.Tag IsNot Nothing AndAlso Label.Text = Label.Tag Then
            Label.Text = Convert.ToInt32(Label.Text, 16)
            Label.Tag = Nothing
        ElseIf IsNumeric(Label.Text) Then
            ' Hex accepts the numeric text through Option Strict Off and gives upper-case digits,
            ' e.g. 93 → "5D".
            Label.Text = Hex(Label.Text)
            Label.Tag = Label.Text
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' ListBox1 logs each frame sent; the chosen entry shows in the status line.
        ErrorTxt.Text = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Sends the same Mode-83 frame as SendMode83Frame, but always with the current scale from
    ''' ComScale. It does not move the scale, fill the byte displays, reset the flags or chart the
    ''' sample.
    ''' </summary>
    Public Sub Mode_83_DB()
        Try
            Dim ByteBuffer(18) As Byte
            Dim value As Double
            Dim Text_Byte As Byte() = System.Text.Encoding.Default.GetBytes(TextBox5.Text)
            Dim Index As Integer
            Dim Point_Byte As Byte() = System.Text.Encoding.Default.GetBytes(".")
            Dim A As Integer
            ' Same space-to-'0' rule as SendMode83Frame; a line under 13 bytes or without a point
            ' ends in KVNF.
            For A = 5 To 12
                If Text_Byte(A) = 32 Then
                    Text_Byte(A) = 48
                End If
            Next
            Index = Array.IndexOf(Text_Byte, Point_Byte(0))
            ByteBuffer(0) = &H5D          'Header
            ByteBuffer(1) = &H4E          'PC -> Slave
            ByteBuffer(2) = &H83          'Function code
            ByteBuffer(3) = &HD           'Length
            ByteBuffer(4) = &H0
            ' ComScale's text becomes the byte; an empty or non-numeric scale throws and lands in
            ' the Catch.
            ByteBuffer(5) = ComScale.Text
            ByteBuffer(6) = Torque(0)
            ByteBuffer(7) = Torque(1)
            ByteBuffer(8) = Torque(2)
            ByteBuffer(9) = Torque(3)
            ByteBuffer(10) = Torque(4)
            ByteBuffer(11) = Text_Byte(Index - 3)
            ByteBuffer(12) = Text_Byte(Index - 2)
            ByteBuffer(13) = Text_Byte(Index - 1)
            ByteBuffer(14) = Text_Byte(Index + 1)
            ByteBuffer(15) = Text_Byte(Index + 2)
            ByteBuffer(16) = Count_Begin
            ByteBuffer(17) = Count_Finish
            ' The payload sum modulo 256, as in the other frames.
            value = CDec(ByteBuffer(5)) + ByteBuffer(6) + ByteBuffer(7) + ByteBuffer(8) + ByteBuffer(9) + ByteBuffer(10) + ByteBuffer(11) + ByteBuffer(12) + ByteBuffer(13) + ByteBuffer(14) + ByteBuffer(15) + ByteBuffer(16) + ByteBuffer(17)
            ByteBuffer(18) = (value Mod 256)
            SerialPort1.Write(ByteBuffer, 0, 19)
            TxTCom(ByteBuffer)
            ErrorTxt.Text = "..."
            ListBox1.Items.Add("Mode-83")
            TextBox4.Text = TextBox5.Text

        Catch ex As Exception
            ErrorTxt.ForeColor = Color.Red
            ErrorTxt.Text = KVNF
        End Try
    End Sub

End Class
