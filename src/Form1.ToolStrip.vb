' Runs the form's toolbar and several helper events: a password prompt that unlocks or toggles
' groups of controls, saving and loading a six-field settings line in TAS.CFG, language switching,
' and chart and grid upkeep. The shared Boolean G_Hide records whether the engineering controls
' are shown, and each entry of the engineering password flips it and those controls together.
' Several timers act as one-shot delays: they do their work and then set Enabled to False.
' Timer_Min, Timer_Max and Timer_Mult instead keep running, and on every tick Show_HexDec repaints
' HexDecForm's labels from ReceivedDataMin, ReceivedDataMax and ReceivedDataMultiple.
Option Explicit On
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Runtime.ConstrainedExecution
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Checks the typed text against four passwords in separate If blocks, so each block is tested
    ''' on its own. An entry that matches none of them does nothing and shows no message. Cancelling
    ''' the InputBox returns an empty string, which matches none.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Dim Pass_Word As String
        Pass_Word = InputBox("Please type Password")
        If Pass_Word = "<ENGINEER_PASSWORD>" Then
            ' G_Hide says which way the toggle goes. When it is False, the engineering controls
            ' are shown and G_Hide becomes True. The next correct entry takes the other branch and
            ' hides the same controls again, so the two lists must stay in step.
            If G_Hide = False Then
                ExpandablePanel3.Visible = True
                G_Hide = True
                FullScale.Visible = True
                TextBox2.Visible = True
                TextBox3.Visible = True
                TextBox4.Visible = True
                TextBox5.Visible = True
                StepItem3.Visible = True
                Tab_Multiple.Visible = True
                ButtonX5.Enabled = True
                Label41.Visible = True
                TotalCounts_NumericUpDown.Visible = True
                Label48.Visible = True
                MaintCounts_NumericUpDown.Visible = True
            ElseIf G_Hide = True Then
                ExpandablePanel3.Visible = False
                G_Hide = False
                FullScale.Visible = False
                TextBox2.Visible = False
                TextBox3.Visible = False
                TextBox4.Visible = False
                TextBox5.Visible = False
                StepItem3.Visible = False
                Tab_Multiple.Visible = False
                ButtonX5.Enabled = False
                Label41.Visible = False
                TotalCounts_NumericUpDown.Visible = False
                Label48.Visible = False
                MaintCounts_NumericUpDown.Visible = False
            Else
                MsgBox("Password Error!")
            End If

        End If

        ' This grant and the two below only show or enable controls. Nothing in this handler hides
        ' or disables them again.
        If Pass_Word = "<SERVICE_PASSWORD>" Then
            ID_G.Enabled = True
            Button4.Visible = True

        End If

        If Pass_Word = "<ADMIN_PASSWORD>" Then
            ' Show opens COM without blocking, so this handler returns at once.
            COM.Show()

        End If

        ' Shows both counter-reset buttons. Their captions are set by the language handler whether
        ' or not they are visible.
        If Pass_Word = "<COUNTER_PASSWORD>" Then
            ButtonX14.Visible = True
            Button_P_RESET.Visible = True
        End If
    End Sub

    Private Sub Clear_Button_Click(sender As Object, e As EventArgs) Handles Clear_Button.Click
        ' Empties both plotted series. chartRE refills them from the grid when called.
        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()

    End Sub


    ''' <summary>
    ''' Undoes one meter reading by scanning pairs from 10 down to 1 and clearing the first
    ''' TMStorque whose matching CTDStorque is still empty. For example, if TMStorque1 to 3 hold
    ''' values and CTDStorque3 is empty, pairs 10 to 4 fail because their TMStorque is empty, and
    ''' TMStorque3 is cleared. Only one entry is cleared per click.
    ''' </summary>
    Private Sub Backspace_Click(sender As Object, e As EventArgs) Handles Backspace.Click
        If CTDStorque10.Text = "" And Not TMStorque10.Text = "" Then
            TMStorque10.Text = ""

        ElseIf CTDStorque9.Text = "" And Not TMStorque9.Text = "" Then
            TMStorque9.Text = ""

        ElseIf CTDStorque8.Text = "" And Not TMStorque8.Text = "" Then
            TMStorque8.Text = ""

        ElseIf CTDStorque7.Text = "" And Not TMStorque7.Text = "" Then
            TMStorque7.Text = ""

        ElseIf CTDStorque6.Text = "" And Not TMStorque6.Text = "" Then
            TMStorque6.Text = ""

        ElseIf CTDStorque5.Text = "" And Not TMStorque5.Text = "" Then
            TMStorque5.Text = ""

        ElseIf CTDStorque4.Text = "" And Not TMStorque4.Text = "" Then
            TMStorque4.Text = ""

        ElseIf CTDStorque3.Text = "" And Not TMStorque3.Text = "" Then
            TMStorque3.Text = ""

        ElseIf CTDStorque2.Text = "" And Not TMStorque2.Text = "" Then
            TMStorque2.Text = ""
        ElseIf CTDStorque1.Text = "" And Not TMStorque1.Text = "" Then
            TMStorque1.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds both chart series from DataGridView_ReceivedData. Series 0 comes from Column2 and
    ''' series 1 from Column3, over the same rows.
    ''' </summary>
    Public Sub chartRE()
        Me.Chart1.Series(0).Points.Clear()
        Me.Chart1.Series(1).Points.Clear()
        Dim i As Integer
        Dim xx As String
        ' Rows 0 to 7 are skipped, and X is the row index plus one, so row 8 plots at X = 9. With
        ' eight rows or fewer the loop does not run and the series stay empty.
        For i = 8 To DataGridView_ReceivedData.RowCount - 1
            xx = DataGridView_ReceivedData.Rows(i).Cells("Column2").Value
            Me.Chart1.Series(0).Points.AddXY(i + 1, xx)
        Next
        Dim j As Integer
        Dim yy As String
        ' Same row range and X values as the first loop, so the two series line up point for
        ' point.
        For j = 8 To DataGridView_ReceivedData.RowCount - 1
            yy = DataGridView_ReceivedData.Rows(j).Cells("Column3").Value
            Me.Chart1.Series(1).Points.AddXY(j + 1, yy)
        Next j

    End Sub

    ''' <summary>
    ''' Sets serial defaults and hints for the chosen meter model by selecting list indices. Which
    ''' rate an index means depends on the items in ComboBox_Baudrate2.
    ''' </summary>
    Private Sub MeterType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MeterType.SelectedIndexChanged
        ' The virtual-meter controls are hidden first, so they stay visible only while "Virtual
        ' Meter" is the selection.
        NumericUpDown5.Visible = False
        Button9.Visible = False
        Select Case MeterType.Text
            Case "KTM-1000"
                ' For this model only the stop-bits index is set. The baud-rate choice is left as
                ' it was.
                ComboBox_CommPortStopBits2.SelectedIndex = 1
            Case "KTM-10", "KTM-15"
                ComboBox_Baudrate2.SelectedIndex = 3
            Case "KTM-100", "KTM-150"
                ComboBox_Baudrate2.SelectedIndex = 3
                ErrorTxt.ForeColor = Color.Green
                ' The hint follows the language index. With an index other than 0, 1 or 2,
                ' ErrorTxt keeps its old text but still turns green.
                Select Case ComboBox_Language.SelectedIndex
                    Case 0
                        ErrorTxt.Text = "Please note that the transmission interval is 0.5s"
                    Case 1
                        ErrorTxt.Text = "傳輸間隔請修正為0.5/0.1s"
                    Case 2
                        ErrorTxt.Text = "传输间隔请修正为0.5/0.1秒"
                End Select

            Case "FUTEK-IHH500"
                ComboBox_Baudrate2.SelectedIndex = 4
            Case "Virtual Meter"
                NumericUpDown5.Visible = True
                Button9.Visible = True
        End Select
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Tool.Show()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        EDIT.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The virtual meter's reading enters as a meter line would: the line in strIncoming2 and
        ' ListBox2, the value in serialPort2txt.
        strIncoming2 = "Virtual " & Format(NumericUpDown5.Value, "000.00") & " kgf.cm"
        ListBox2.Items.Add(strIncoming2)
        ' Format pads to three integer digits and two decimals, so 5.5 becomes "005.50" and the
        ' line reads "Virtual 005.50 kgf.cm".
        serialPort2txt.Text = Format(NumericUpDown5.Value, "000.00")
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' The hidden engineering view of the Min, Max and Multiple values, one label a scale.
        HexDecForm.Show()
    End Sub

    ''' <summary>
    ''' Shows one value a scale in HexDecForm's labels Prefix1 to Prefix17 (MinH, MaxH, Mult).
    ''' </summary>
    Sub Show_HexDec(ByVal Prefix As String, ByVal Values() As String)
        ' A Nothing array leaves every label as it is.
        If Values Is Nothing Then Exit Sub
        ' Shows at most seventeen values. A shorter array fills only the first labels: UBound 4
        ' writes Prefix1 to Prefix5 and leaves the rest unchanged. An empty array (UBound -1)
        ' writes none.
        For i = 0 To Math.Min(16, UBound(Values))
            ' Controls.Find searches nested containers too, and (0) takes the first match.
            ' HexDecForm therefore needs a control named Prefix plus the number for each value
            ' shown.
            HexDecForm.Controls.Find(Prefix & (i + 1), True)(0).Text = Values(i)
        Next
    End Sub

    ''' <summary>
    ''' Unlike the one-shot timers, this timer and the two below never disable themselves, so the
    ''' labels keep following the array while the timer runs.
    ''' </summary>
    Private Sub Timer_Min_Tick(sender As Object, e As EventArgs) Handles Timer_Min.Tick
        Show_HexDec("MinH", ReceivedDataMin)
    End Sub

    Private Sub Timer_Max_Tick(sender As Object, e As EventArgs) Handles Timer_Max.Tick
        Show_HexDec("MaxH", ReceivedDataMax)
    End Sub

    Private Sub Timer_Mult_Tick(sender As Object, e As EventArgs) Handles Timer_Mult.Tick
        Show_HexDec("Mult", ReceivedDataMultiple)
    End Sub

    Private Sub Timer_SIO_Tick(sender As Object, e As EventArgs) Handles Timer_SIO.Tick
        ' HexDecForm has no labels for SIO, so there is nothing to show.
        Timer_SIO.Enabled = False
    End Sub

    Private Sub Me_close_Tick(sender As Object, e As EventArgs) Handles Me_close.Tick
        ' The timer is disabled before Close, so the tick cannot fire again while the form is
        ' closing.
        Me_close.Enabled = False
        Me.Close()
    End Sub

    Private Sub ToolStripProgressBar1_Click(sender As Object, e As EventArgs) Handles ToolStripProgressBar1.Click
        ' Clicking the progress bar empties it.
        ToolStripProgressBar1.Value = 0
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Builds one record of six "|"-separated fields in the order the loader reads them. For
        ' example, with TextBox1 "OP1", indices 0, 2 and 3, and BNK IDs "A" and "B", the record is
        ' "OP1|0|2|3|A|B". A list with nothing selected is saved as -1.
        Dim StrData As String = TextBox1.Text & "|" & ComboBox1.SelectedIndex & "|" & ComboBox2.SelectedIndex & "|" & MeterType.SelectedIndex & "|" & BNKID1.Text & "|" & BNKID2.Text '要寫入的內容
        ' WriteAllText below appends, so an existing file is deleted and recreated empty first.
        ' Without this step each save would add to the old text on the same line.
        If System.IO.File.Exists(".\TAS.CFG") Then
            Dim fi As New IO.FileInfo(".\TAS.CFG")
            fi.Delete()
            Dim sw As New IO.StreamWriter(".\TAS.CFG", True)
            sw.Close()
        End If
        Try
            ' The file lies in the current directory, where the loader reads it.
            My.Computer.FileSystem.WriteAllText(".\TAS.CFG", StrData, True, System.Text.Encoding.Default)
            MsgBox("Save OK!!")
        Catch ex As Exception
            MessageBox.Show("Error occured while writing to TAS program config file.")

        End Try


    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Try
            Dim FILE_NAME As String = ".\TAS.CFG"
            ' The saver writes the file in the ANSI code page (Encoding.Default), so it is read in it.
            Dim objReader As New IO.StreamReader(FILE_NAME, System.Text.Encoding.Default)

            Dim Line As String
            ' Only the first line is read, which matches the single record the saver writes.
            Line = objReader.ReadLine()
            objReader.Close()
            objReader.Dispose()
            ' Fields are used by position, so the order must match the saver. A record with fewer
            ' than six fields throws at the first missing index, and ErrorTxt shows the message.
            ' Any fields assigned before that point keep their new values.
            Dim Fields = Split(Line, "|")
            TextBox1.Text = Fields(0)
            ' The text field is converted to an Integer index. A saved -1 restores "no selection",
            ' and non-numeric text throws into the Catch.
            ComboBox1.SelectedIndex = Fields(1)
            ComboBox2.SelectedIndex = Fields(2)
            MeterType.SelectedIndex = Fields(3)
            BNKID1.Text = Fields(4)
            BNKID2.Text = Fields(5)
        Catch ex As Exception
            ErrorTxt.Text = ex.Message
        End Try

    End Sub

    Private Sub ComboBox_Language_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Language.SelectedIndexChanged

        ' Status and message labels are emptied, so no text in the old language stays on screen.
        Label11.Text = ""
        ErrorTxt.Text = ""
        Label12.Text = ""
        Label39.Text = ""
        Label40.Text = ""

        ' The fasten status on Tool is retranslated only when it already shows text. CheckBox7
        ' chooses between the "clearing" wording and the "reset done" wording.
        If Tool.FastenStatus_Label.Text = "" Then
        Else
            If CheckBox7.Checked = False Then
                Select Case ComboBox_Language.SelectedIndex
                    Case 0
                        Tool.FastenStatus_Label.Text = "Fasten Times Clearing.."
                    Case 1
                        Tool.FastenStatus_Label.Text = "清除打擊次數中.."
                    Case 2
                        Tool.FastenStatus_Label.Text = "清除打击次数中.."
                End Select
            ElseIf CheckBox7.Checked = True Then
                Select Case ComboBox_Language.SelectedIndex
                    Case 0
                        Tool.FastenStatus_Label.Text = "Rest completion!"
                    Case 1
                        Tool.FastenStatus_Label.Text = "清除完成!"
                    Case 2
                        Tool.FastenStatus_Label.Text = "清除完成!"
                End Select
            End If
        End If
        ' Index 0 is English, 1 is Traditional Chinese and 2 is Simplified Chinese. Each branch
        ' sets captions on this form and on Tool, and stores message texts in form fields such as
        ' Nullstr and PSSM. Any other index leaves everything except the cleared labels unchanged.
        Select Case ComboBox_Language.SelectedIndex
            Case 0
                StatusLabel1.Text = "Operator"
                StatusLabel2.Text = "Screwdriver" + vbCrLf + "Model"
                StatusLabel3.Text = "RPM(L/H):"
                lab4.Text = "Screw Joint"
                lab5.Text = "Meter Model"
                StatusLabel6.Text = "Sample size"
                StatusLabel7.Text = "Calibration Torque"
                StatusLabel8.Text = "Torque"
                lab9.Text = "Count:"
                StatusLabel10.Text = "Sample1"
                StatusLabel11.Text = "Sample2"
                StatusLabel12.Text = "Sample3"
                StatusLabel13.Text = "Sample4"
                StatusLabel14.Text = "Sample5"
                StatusLabel15.Text = "Sample6"
                StatusLabel16.Text = "Sample7"
                StatusLabel17.Text = "Sample8"
                StatusLabel18.Text = "Sample9"
                StatusLabel19.Text = "Sample10"
                Label4.Text = "Pole:"
                Label3.Text = "Torque(L/H):"
                Label34.Text = "GearRatio:"

                CheckBox1.Text = "Auto"
                Button3.Text = "Manual"
                Clean.Text = "Clear All"
                Repeat.Text = "Undo"
                Backspace.Text = "Backspace"
                Label_Language.Text = "Language"
                FullScale.Text = "FullScale"
                Clear_Button.Text = "Clear"
                ' From here on, the branch stores message strings in fields instead of displaying
                ' them.
                Nullstr = "ID Can't be Null"
                CheckBox3.Text = "AutoReConnect"
                PSSM = "Please select Screwdriver Model"
                PSCC = "Please select CTDS ComPort"
                CSE = "CheckSum Error!!Please check the screwdriver communication"
                OCE = "Open COMport Error !!"
                KVNF = "KTM Value no Find!Please check that the KTM communication is normal."
                PSMT = "Please select MeterType"
                CST = "Receive calibration start signal!!Please start Shutoff"
                PSKC = "Please select KTM ComPort"
                DNR = "The calibration start signal timed out, please check the screwdriver communication."
                KCC = "KTM ComPort is closed, Please check KTM communication again"
                SLO = "ＦＭＣ　Save failed!! "
                CALEND = "End of calibration process,Parameter saved"
                ButtonX13.Text = "Leave Cal"
                ButtonX4.Text = "Read"
                ButtonX5.Text = "Write"
                ButtonX11.Text = "Maint Counts Reset"
                ButtonX14.Text = "Total Counts Reset"
                Button_P_RESET.Text = "Counter Pointer Reset"
                CheckBoxX5.Text = "Process  Calibration"
                CheckBoxX4.Text = "Single Calibration"
                ButtonX12.Text = "Start"
                Button5.Text = "Start"
                Button6.Text = "Start"
                ButtonX8.Text = "Start"
                ButtonX10.Text = "Start"
                Button7.Text = "Cal Save"
                Button8.Text = "Cal Save"
                ButtonX7.Text = "Cal Save"
                ButtonX9.Text = "Cal Save"
                Label33.Text = "Reference Cal."
                Label8.Text = "Calibration Torque"
                ButtonX6.Text = "Reset"
                CheckBoxX1.Text = "One Point"
                CheckBoxX2.Text = "Two Point"
                Label6.Text = "Sample 1"
                Label36.Text = "Sample 2"
                ButtonX1.Text = "Send"
                ButtonX3.Text = "Send"
                Unit_Label.Text = "Unit :"
                imec = "Intercept mode enabled,calibration Tool Start"
                SF = "Save Finished"
                LCNS = "Leave Cal..Not Save"

                imet = "Intercept mode enabled,Tool calibration...."
                srtc = "System ready to calibration Save"
                dmec = "Dynamic mode enabled,calibration Tool Start"
                dmet = "Dynamic mode enabled,Tool calibration...."
                smec = "Static mode enabled,calibration Tool Start"
                smet = "Static mode enabled,Tool calibration...."
                wtts = "Waiting Tool to shout off....."
                wtms = "Waiting Torque Meter Send......"
                tcsi = "Tool calibration Save,Intercept Mode Finlish."
                tcsd = "Tool calibration Save,Dynamic Mode Finlish."
                tcss = "Tool calibration Save,Slope Mode Finlish."
                yfsa = "You Finlish single Alignment!"
                yffa = "You Finlish Full Alignment!"
                miss = "Missing data!"
                RSTF = "Rest completion!"
                Label44.Text = "Slope:"
                Label45.Text = "Intercept :"
                Label42.Text = "Cal.Value:"
                Label43.Text = "Intercept :"
                CheckBoxX3.Text = "Read"
                CheckBoxX6.Text = "Write"
                TIF = "Tool-information"
                FTC = "Maint Counts Clearing.."
                TCC = "Total Counts Clearing.."

                ' Tool.Text is read from TIF, so TIF must be assigned earlier in the same branch,
                ' as it is in all three branches.
                Tool.Text = TIF
                Tool.Label4.Text = "Pole:"
                Tool.Label3.Text = "Torque(L/H):"
                Tool.Label34.Text = "GearRatio:"
                Tool.lab3.Text = "RPM(L/H):"
                Tool.Label44.Text = "Slope:"
                Tool.Label45.Text = "Intercept :"
                Tool.Label41.Text = "Maint Counts:"
                Tool.Label1.Text = "Total Counts:"
                Label41.Text = "Total Counts:"
                Label48.Text = "Maint Counts:"
                Tool.Label2.Text = "FastenStatus:"

            Case 1
                StatusLabel1.Text = "操作員"
                StatusLabel2.Text = "電動起"
                StatusLabel3.Text = "轉速（L/H）："
                lab4.Text = "彈簧測試座"
                lab5.Text = "儀表型號"
                StatusLabel6.Text = "樣本數"
                StatusLabel7.Text = "刻度"
                StatusLabel8.Text = "刻度"
                lab9.Text = "樣本："
                StatusLabel10.Text = "樣本-1"
                StatusLabel11.Text = "樣本-2"
                StatusLabel12.Text = "樣本-3"
                StatusLabel13.Text = "樣本-4"
                StatusLabel14.Text = "樣本-5"
                StatusLabel15.Text = "樣本-6"
                StatusLabel16.Text = "樣本-7"
                StatusLabel17.Text = "樣本-8"
                StatusLabel18.Text = "樣本-9"
                StatusLabel19.Text = "樣本-10"
                Label4.Text = "極數:"
                Label3.Text = "扭力（L/H）："
                Label34.Text = "齒比："
                CheckBox1.Text = "自動"
                Button3.Text = "手動"
                Clean.Text = "全部清除"
                Repeat.Text = "單筆清除"
                Backspace.Text = "回車"
                Label_Language.Text = "語言"
                FullScale.Text = "全幅"
                Clear_Button.Text = "清除"
                Nullstr = "ID 不能為空"
                CheckBox3.Text = "斷線重連"
                PSSM = "請選擇測試座型號"
                PSCC = "請選擇設備通訊阜"
                CSE = "檢查碼錯誤!!請檢查起子通訊或未進入校準模式"
                OCE = "串口開啟錯誤 !!"
                KVNF = "KTM值沒有找到！請檢查KTM通訊"
                PSMT = "請選擇儀表類型"
                CST = "接收到校準開始訊號!!請開始鎖付樣本"
                PSKC = "請選擇KTM通訊阜"
                DNR = "未在規定時間內收到校準啟動信號，請檢查螺絲刀通訊。"
                KCC = "KTM串口被關閉,請檢查KTM通訊"
                SLO = "校準ＦＭＣ儲存失敗!! "
                CALEND = "校準流程結束,收到已儲存參數"
                Unit_Label.Text = "單位 :"
                ButtonX13.Text = "離開校準"
                ButtonX4.Text = "讀取"
                ButtonX5.Text = "寫入"
                CheckBoxX5.Text = "步驟校準"
                CheckBoxX4.Text = "單次校準"
                ButtonX12.Text = "開始"
                Button5.Text = "開始"
                Button6.Text = "開始"
                ButtonX8.Text = "開始"
                ButtonX10.Text = "開始"
                Button7.Text = "校準儲存"
                Button8.Text = "校準儲存"
                ButtonX7.Text = "校準儲存"
                ButtonX9.Text = "校準儲存"
                Label33.Text = "參考斜率"
                Label8.Text = "校準扭矩"
                ButtonX6.Text = "重置"
                CheckBoxX1.Text = "一點"
                CheckBoxX2.Text = "兩點"
                Label6.Text = "樣本 1"
                Label36.Text = "樣本2"
                ButtonX1.Text = "發送"
                ButtonX3.Text = "發送"
                ButtonX11.Text = "維護顆數重置"
                ButtonX14.Text = "總顆數重置"
                Button_P_RESET.Text = "顆數位置重新設定"
                imec = "啟用Intercept模式，校準工具開始"
                SF = "保存完畢"
                LCNS = "離開校準......不保存"

                imet = "啟用Intercept模式，工具校準......"
                srtc = "系統準備校準保存"
                dmec = "啟用Dynamic模式，校準工具開始"
                dmet = "啟用Dynamic模式，工具校準......"
                smec = "啟用Static模式，校準工具開始"
                smet = "啟用Static模式，工具校準......"
                wtts = "等待工具鎖付....."
                wtms = "等待扭力計發送......"
                tcsi = "工具校准保存，Intercept模式結束。"
                tcsd = "工具校准保存，Dynamic模式結束。"
                tcss = "工具校准保存，Slope模式結束。"
                yfsa = "已完成單點校正！"
                yffa = "已完成全幅校正"
                miss = "缺少數據！"
                RSTF = "清除完成!"
                Label44.Text = "斜率："
                Label45.Text = "截距："
                Label42.Text = "斜率："
                Label43.Text = "截距："
                CheckBoxX3.Text = "讀取"
                CheckBoxX6.Text = "寫入"
                FTC = "清除維護次數中.."
                TCC = "清除總次數中.."
                TIF = "起子資訊"

                ' TIF is assigned just above, so Tool takes the Traditional Chinese title.
                Tool.Text = TIF
                Tool.Label4.Text = "極數:"
                Tool.Label3.Text = "扭力（L/H）："
                Tool.Label34.Text = "齒比："
                Tool.lab3.Text = "轉速（L/H）："
                Tool.Label44.Text = "斜率："
                Tool.Label45.Text = "截距："
                Tool.Label41.Text = "維護顆數:"
                Tool.Label1.Text = "總鎖付顆數:"
                Label41.Text = "總鎖付顆數:"
                Label48.Text = "維護顆數:"
                Tool.Label2.Text = "清除狀態:"
            Case 2
                StatusLabel1.Text = "操作员"
                StatusLabel2.Text = "电动起"
                StatusLabel3.Text = "转速（L/H）："
                lab4.Text = "弹簧测试座"
                lab5.Text = "仪表型号"
                StatusLabel6.Text = "样本数"
                StatusLabel7.Text = "刻度"
                StatusLabel8.Text = "刻度"
                lab9.Text = "样本："
                StatusLabel10.Text = "样本-1"
                StatusLabel11.Text = "样本-2"
                StatusLabel12.Text = "样本-3"
                StatusLabel13.Text = "样本-4"
                StatusLabel14.Text = "样本-5"
                StatusLabel15.Text = "样本-6"
                StatusLabel16.Text = "样本-7"
                StatusLabel17.Text = "样本-8"
                StatusLabel18.Text = "样本-9"
                StatusLabel19.Text = "样本-10"
                Label4.Text = "极数："
                Label3.Text = "扭力（L / H）："
                Label34.Text = "齿比："
                CheckBox1.Text = "自动"
                Button3.Text = "手动"
                Clean.Text = "全部清除"
                Repeat.Text = "单笔清除"
                Backspace.Text = "回车"
                Label_Language.Text = "语言"
                FullScale.Text = "全幅"
                Clear_Button.Text = "清除"
                Nullstr = "ID不能为空"
                CheckBox3.Text = "断线重连"
                PSSM = "请选择测试座型号"
                PSCC = "请选择设备串口"
                CSE = "检查码错误!!请检查起子通讯或未进入校准模式"
                OCE = "串口开启错误!!"
                KVNF = "KTM值没有找到！请检查KTM通讯"

                PSMT = "请选择仪表类型"
                CST = "接收到校准开始讯号!!请开始锁付样本"
                PSKC = "请选择KTM通讯埠"
                DNR = "未来规定时间内收到校准启动信号，请检查螺丝刀通讯。"
                KCC = "KTM串口被关闭,请检查KTM通讯"
                SLO = "校准ＦＭＣ储存失败!! "
                CALEND = "校准流程结束,收到已储存参数"
                Unit_Label.Text = "单位 :"
                '隱藏的工具列'
                ButtonX13.Text = "离开校准"
                ButtonX4.Text = "读取"
                ButtonX5.Text = "写入"
                CheckBoxX5.Text = "步骤校准"
                CheckBoxX4.Text = "单次校准"
                ButtonX12.Text = "开始"
                Button5.Text = "开始"
                Button6.Text = "开始"
                ButtonX8.Text = "开始"
                ButtonX10.Text = "开始"
                Button7.Text = "校准储存"
                Button8.Text = "校准储存"
                ButtonX7.Text = "校准储存"
                ButtonX9.Text = "校准储存"
                Label33.Text = "参考斜率"
                Label8.Text = "校准扭矩"
                ButtonX6.Text = "重置"
                CheckBoxX1.Text = "一点"
                CheckBoxX2.Text = "两点"
                Label6.Text = "样本 1"
                Label36.Text = "样本2"
                ButtonX1.Text = "发送"
                ButtonX3.Text = "发送"
                ButtonX11.Text = "维护颗数重置"
                ButtonX14.Text = "总颗数重置"
                Button_P_RESET.Text = "計数指標重置"
                imec = "启用Intercept模式，校准工具开始"
                SF = "保存完毕"
                LCNS = "离开校准......不保存"

                imet = "启用Intercept模式，工具校准......"

                srtc = "系统准备校准保存"
                dmec = "启用Dynamic模式，校准工具开始"
                dmet = "启用Dynamic模式，工具校准......"
                smec = "启用Static模式，校准工具开始"
                smet = "启用Static模式，工具校准......"
                wtts = "等待工具锁付....."
                wtms = "等待扭力计发送......"
                tcsi = "工具校准保存，Intercept模式结束。"
                tcsd = "工具校准保存，Dynamic模式结束。"
                tcss = "工具校准保存，Slope模式结束。"
                yfsa = "已完成单点校正！"
                yffa = "已完成全幅校正"
                miss = "缺少数据！"
                RSTF = "清除完成!"
                Label44.Text = "斜率："
                Label45.Text = "截距："
                Label42.Text = "斜率："
                Label43.Text = "截距："
                CheckBoxX3.Text = "读取"
                CheckBoxX6.Text = "写入"
                FTC = "清除维护次数中.."
                TCC = "清除总次数中.."
                TIF = "起子资讯"
                ' TIF is assigned on the line above, so Tool takes the Simplified Chinese title.
                Tool.Text = TIF
                Tool.Label4.Text = "极数:"
                Tool.Label3.Text = "扭力（L/H）："
                Tool.Label34.Text = "齿比："
                Tool.lab3.Text = "转速（L/H）："
                Tool.Label44.Text = "斜率："
                Tool.Label45.Text = "截距："
                Tool.Label41.Text = "维护颗数:"
                Tool.Label1.Text = "总锁付颗数:"
                Label41.Text = "总锁付颗数:"
                Label48.Text = "维护颗数:"
                Tool.Label2.Text = "清除状态:"
        End Select

    End Sub

    Private Sub FullScale_CheckedChanged(sender As Object, e As EventArgs) Handles FullScale.CheckedChanged


    End Sub

    Private Sub Keep1000_Tick(sender As Object, e As EventArgs) Handles Keep1000.Tick
        ' A one-shot delayed send: the frame goes out once, then the timer turns itself off.
        SendMode83Frame()
        Keep1000.Enabled = False
    End Sub
    Private Sub DataGridView_ReceivedData_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView_ReceivedData.RowsAdded
        ' Scrolls the grid so the newest row stays in view after each addition.
        DataGridView_ReceivedData.FirstDisplayedScrollingRowIndex = DataGridView_ReceivedData.RowCount - 1

    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs)
        Dim i As Integer
        ' Resets the grid to nine blank rows, indices 0 to 8, before DataFill runs.
        Me.DataGridView_ReceivedData.Rows.Clear()
        For i = 0 To 8
            DataGridView_ReceivedData.Rows.Add()
        Next i

        DataFill()

    End Sub
    Private Sub DelayAllclean_Tick(sender As Object, e As EventArgs) Handles DelayAllclean.Tick
        ' A one-shot step after a delay: it clears everything and, in full-scale mode, sets
        ' Count_Begin_Real to 1 and arms STARTbuttonClick so that the next run starts by itself.
        allclean()
        If FullScale.Checked = True And ComScale.SelectedIndex <> ComScale.Items.Count Then
            STARTbuttonClick.Enabled = True
            Count_Begin_Real = 1
        End If
        ' The scale text and Start_Flag are reset whether or not full-scale mode is on.
        scalebox.Text = ""
        Start_Flag = False
        DelayAllclean.Enabled = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sends the same frame as Keep1000, but at once instead of after the timer delay.
        SendMode83Frame()
    End Sub

    Private Sub STARTbuttonClick_Tick(sender As Object, e As EventArgs) Handles STARTbuttonClick.Tick
        ' PerformClick runs STARTbutton's Click handler before the timer is disabled. The timer is
        ' then turned off, so it presses the button only once.
        STARTbutton.PerformClick()
        STARTbuttonClick.Enabled = False
    End Sub
End Class
