Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Exercises the engineer's multi-point run. StartRun opens both ports, answers the password input
''' box, selects the multiple tab, and waits until CheckBox4 is checked and CYC_Multiple_Timer has
''' stopped, which the tests take as the start acknowledgement. Then the bench fastens or sends raw
''' frames. The tests read the per-sample slot text boxes by control name, the received-data grid,
''' the chart and the COM window. The Excel test uses no ports and works only on a row added to the
''' grid.
''' </summary>
<Collection("Bench")>
Public Class MultiPointTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
    End Sub

    Private Function Slot(ByVal name As String) As String
        ' Controls.Find also searches nested containers and the first match is used. An unknown
        ' name gives an empty array, and indexing it throws.
        Return b.Ui(Function() b.Form.Controls.Find(name, True)(0).Text)
    End Function

    ''' <summary>Opens the ports, types the engineer password and starts the multi-point run.</summary>
    Private Sub StartRun(ByVal meter As String, Optional ByVal fullScale As Boolean = False)
        b.OpenPorts(meter)
        ' The bench is told which meter to imitate so that its meter lines match the model chosen
        ' in the form.
        b.Send("meter " & meter)
        b.AnswerInputBox(Sub() b.Form.ToolStripButton3.PerformClick(), "<ENGINEER_PASSWORD>")
        b.Until(Function() b.Form.Tab_Multiple.Visible, "the engineer's tab")
        b.Ui(Sub()
                 b.Form.SuperTabControl1.SelectedTab = b.Form.Tab_Multiple
                 ' FullScale is a private control, so it is reached through Member and set before
                 ' STARTbutton is pressed.
                 CType(b.Member("FullScale"), CheckBox).Checked = fullScale
                 b.Form.STARTbutton.PerformClick()
             End Sub)
        b.Until(Function() b.Form.CheckBox4.Checked AndAlso Not b.Form.CYC_Multiple_Timer.Enabled, "the multi-point start ack")
    End Sub

    <Fact>
    Public Sub FiveSampleRun_FillsSlotsRowsAndChartAndEnds()
        b.Ui(Sub() CType(b.Member("Tool_ID_Text"), TextBox).Text = "ABCDEFGHIJKLMNOPQRST")
        StartRun("KTM-10")
        Dim rows = b.Ui(Function() b.Form.DataGridView_ReceivedData.Rows.Count)
        For n = 1 To 4
            ' For n = 2 this sends fasten 12.22. The tool slot CTDStorque2 then shows it
            ' zero-padded as 012.22, and the meter slot TMStorque2 shows 12.22.
            b.Send("fasten " & (10 + n) & "." & n & n)
            b.Until(Function() b.Form.DataGridView_ReceivedData.Rows.Count = rows + n, "sample " & n)
            Assert.Equal("0" & (10 + n) & "." & n & n, Slot("CTDStorque" & n))
            Assert.Equal((10 + n) & "." & n & n, Slot("TMStorque" & n))
        Next
        ' The fifth fastening ends the run and opens a message box. It is sent through
        ' AnswerMessageBox with a 20-second limit instead of the usual 10.
        Assert.Equal("You Finlish single Alignment!", b.AnswerMessageBox(Sub() b.Send("fasten 15.55"), 20))
        ' The record written at the end comes back in the 84 reply with the whole ID.
        b.Until(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox1.Text.Contains("5D 4E 84 2B 00 41 42 43"), "the record's reply")
        Assert.Equal("ABCDEFGHIJKLMNOPQRST", b.Ui(Function() CType(b.Member("BNKID1"), TextBox).Text))
        Dim grid = b.Form.DataGridView_ReceivedData
        For n = 1 To 5
            ' Sample 1 lands at index rows - 1, one below the count taken before sampling, and
            ' sample 5 lands at rows + 3. For n = 3 both value columns must hold 10 + 3 + 0.33 =
            ' 13.33.
            Dim row = rows - 2 + n
            Assert.Equal(10 + n + n * 0.11, b.Ui(Function() CDbl(grid.Rows(row).Cells(2).Value)), 6)
            Assert.Equal(10 + n + n * 0.11, b.Ui(Function() CDbl(grid.Rows(row).Cells(1).Value)), 6)
            Assert.Equal("10", b.Ui(Function() grid.Rows(row).Cells(3).Value))
        Next
        ' Series 0 holds eight points fewer than the grid has rows. Series 1 at index rows + 3 - 8
        ' is the fifth sample, 15.55.
        Assert.Equal(b.Ui(Function() grid.RowCount - 8), b.Ui(Function() b.Form.Chart1.Series(0).Points.Count))
        Assert.Equal(15.55, b.Ui(Function() b.Form.Chart1.Series(1).Points(rows + 3 - 8).YValues(0)), 6)
    End Sub

    <Fact>
    Public Sub Ktm1000Sample_AddsItsRowThroughTheTimers()
        StartRun("KTM-1000")
        Dim rows = b.Ui(Function() b.Form.DataGridView_ReceivedData.Rows.Count)
        b.Send("fasten 12.34")
        b.Until(Function() b.Form.DataGridView_ReceivedData.Rows.Count = rows + 1, "the KTM-1000 sample's row")
        ' In the KTM-1000 path the meter slot keeps a trailing space after the value.
        Assert.Equal("012.34 ", Slot("TMStorque1"))
        Assert.Equal(12.34, b.Ui(Function() CDbl(b.Form.DataGridView_ReceivedData.Rows(rows - 1).Cells(2).Value)), 6)
    End Sub

    <Fact>
    Public Sub MissingMeterReading_ShowsMissingData()
        StartRun("KTM-10")
        ' A tool reading is sent as a hand-made frame with no meter line after it. The tool slot
        ' fills, but the meter value never arrives.
        b.Send("raw 5D 4E 83 08 00 0A 30 31 32 33 34 01 05")
        b.Until(Function() Slot("CTDStorque1") = "012.34", "the tool's reading")
        b.Until(Function() b.Form.ErrorTxt.Text = "Missing data!", "the missing-data message")
    End Sub

    <Fact>
    Public Sub Ktm1000PositiveLine_LandsInSerialPort2txt()
        b.OpenPorts("KTM-1000")
        b.Send("meterline KTM1000 012.34 kgf.cm")
        b.Until(Function() CType(b.Member("serialPort2txt"), TextBox).Text = "012.34 ", "the KTM-1000 value")
    End Sub

    <Fact>
    Public Sub ShortRecordReply_IsShownInTheComWindow()
        StartRun("KTM-10")
        ' This record reply is cut short after ten ID bytes. The test only requires that the line
        ' appears in the COM window's incoming box.
        b.Send("raw 5D 4E 84 2B 00 41 42 43 44 45 46 47 48 49 4A")
        b.Until(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox1.Text.Contains("5D 4E 84 2B 00 41 42 43 44 45 46 47 48 49 4A"), "the short reply's line")
    End Sub

    <Fact>
    Public Sub VirtualMeterSend_FillsCurrentSlot()
        StartRun("Virtual Meter")
        b.Send("raw 5D 4E 83 08 00 0A 30 31 32 33 34 01 05")
        b.Until(Function() Slot("CTDStorque1") = "012.34", "the tool's reading")
        Assert.Equal("", Slot("TMStorque1"))
        b.Ui(Sub()
                 ' With the virtual meter, the meter value comes from NumericUpDown5. Button9
                 ' writes 12.3 into the current slot as 012.30, and Ui runs the click
                 ' synchronously, so the assert needs no wait.
                 b.Form.NumericUpDown5.Value = 12.3D
                 b.Form.Button9.PerformClick()
             End Sub)
        Assert.Equal("012.30", Slot("TMStorque1"))
    End Sub

    <Fact>
    Public Sub Excel_WritesTabSeparatedReportMatchingGrid()
        b.Ui(Sub() b.Form.DataGridView_ReceivedData.Rows.Add({"1", "12.5", "12", "10", "0.5%"}))
        Dim message = b.AnswerMessageBox(Sub() b.Form.Excel_Button.PerformClick())
        ' The box's text is "File to" followed by the path. Backslashes are turned into slashes so
        ' that File can open the path on this host.
        Dim file = message.Substring("File to".Length).Replace("\", "/")
        Dim lines = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.EndsWith(".xls", file)
        ' A header line, then one line a grid row, its visible cells joined by tabs.
        Dim expected = b.Ui(Function()
                                Dim grid = b.Form.DataGridView_ReceivedData
                                Dim visible = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).ToArray()
                                Dim result As New List(Of String) From {String.Join(vbTab, visible.Select(Function(c) c.HeaderText))}
                                For Each row As DataGridViewRow In grid.Rows
                                    result.Add(String.Join(vbTab, visible.Select(Function(c) If(row.Cells(c.Index).Value, "").ToString())))
                                Next
                                Return result.ToArray()
                            End Function)
        Assert.Equal(expected, lines)
        Assert.Contains("1" & vbTab & "12.5" & vbTab & "12", lines(lines.Length - 2))
    End Sub

    <Fact>
    Public Sub Undo_ClearsTheLastSlot()
        StartRun("KTM-10")
        Dim rows = b.Ui(Function() b.Form.DataGridView_ReceivedData.Rows.Count)
        b.Send("fasten 12.34")
        ' Waiting for CountTxt to reach 1 makes sure the sample has been counted, not only added
        ' as a row, before Repeat undoes it.
        b.Until(Function() b.Form.DataGridView_ReceivedData.Rows.Count = rows + 1 AndAlso b.Form.CountTxt.Text = "1", "sample 1")
        b.Ui(Sub() b.Form.Repeat.PerformClick())
        Assert.Equal("", Slot("CTDStorque1"))
        Assert.Equal("", Slot("TMStorque1"))
    End Sub
End Class
