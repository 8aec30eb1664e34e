Imports System.Windows.Forms
Imports Xunit

<Collection("Bench")>
Public Class ToolRecordTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
        b.OpenPorts()
    End Sub

    Private ReadOnly Property ToolWindow As Global.TAS_NE.Tool
        Get
            Return Global.TAS_NE.My.MyProject.Forms.Tool
        End Get
    End Property

    Private Sub Read()
        ' Emptying the ID first keeps the wait from passing on an ID left over from an earlier
        ' read.
        b.Ui(Sub() CType(b.Member("Tool_ID_Text"), TextBox).Text = "")
        b.Ui(Sub() b.Form.ButtonX4.PerformClick())
        b.Until(Function() CType(b.Member("Tool_ID_Text"), TextBox).Text <> "" AndAlso ToolWindow.Label46.Text <> "_", "the record and the slope")
    End Sub

    <Fact>
    Public Sub Read_FillsIdToolWindowAndCountersFromBenchRecord()
        b.Send("status")
        b.Until(Function() b.BenchSaid("record: ID"), "the bench's status")
        ' record: ID "...", date ..., pole 4, RPM 100..1000, ratio 1600, torque ..., maintenance count 0, total count 0, ...
        Dim m = Text.RegularExpressions.Regex.Match(b.BenchLine("record: ID"), "ID ""(.{20})"".*pole (\d+), RPM (\d+)\.\.(\d+), ratio (\d+),.*maintenance count (\d+), total count (\d+)")
        Read()
        Assert.Equal(m.Groups(1).Value, b.Ui(Function() CType(b.Member("BNKID1"), TextBox).Text))
        Assert.Equal(m.Groups(1).Value, b.Ui(Function() CType(b.Member("Tool_ID_Text"), TextBox).Text))
        Assert.Equal(m.Groups(2).Value, b.Ui(Function() ToolWindow.Label_Pole.Text))
        ' For RPM 100..1000 the label must read 0100/1000. For ratio 1600 the next line expects
        ' 1600 / 100 formatted as 16.00.
        Assert.Equal(CInt(m.Groups(3).Value).ToString("0000") & "/" & CInt(m.Groups(4).Value).ToString("0000"), b.Ui(Function() ToolWindow.Label_RPM.Text))
        Assert.Equal((CInt(m.Groups(5).Value) / 100).ToString("00.00"), b.Ui(Function() ToolWindow.Label_Ratio.Text))
        Assert.Equal(m.Groups(6).Value, b.Ui(Function() ToolWindow.MaintCounts_TextBox.Text))
        Assert.Equal(m.Groups(7).Value, b.Ui(Function() b.Form.TotalCounts_NumericUpDown.Value.ToString()))
        Assert.True(b.Ui(Function() b.Form.ButtonX5.Enabled))
    End Sub

    <Fact>
    Public Sub Write_ThenRead_GivesBackWhatWasWritten()
        Read()
        b.Ui(Sub()
                 CType(b.Member("Tool_ID_Text"), TextBox).Text = "WRITTEN-ID"
                 b.Form.TotalCounts_NumericUpDown.Value = 1234
                 b.Form.MaintCounts_NumericUpDown.Value = 56
                 b.Form.ButtonX5.PerformClick()
             End Sub)
        ' BenchSaid searches all bench output since NewForm cleared it, and a line containing 84
        ' is taken as the write having arrived.
        b.Until(Function() b.BenchSaid("84"), "the write")
        Read()
        ' The ID is trimmed because it comes back padded to the record's 20 characters.
        Assert.Equal("WRITTEN-ID", b.Ui(Function() CType(b.Member("Tool_ID_Text"), TextBox).Text.Trim()))
        Assert.Equal("1234", b.Ui(Function() ToolWindow.TotalCount_TextBox.Text))
        Assert.Equal("56", b.Ui(Function() ToolWindow.MaintCounts_TextBox.Text))
    End Sub

    <Fact>
    Public Sub Write_AfterLoadingSessionWithShortId_SendsTheIdPadded()
        Read()
        ' ToolStripButton1's own example line: its ID field "A1" is shorter than the frame's 20.
        IO.File.WriteAllText("TAS.CFG", "OP1|1|0|3|A1|B2")
        ' ToolStripButton2 loads the short ID from TAS.CFG into the form before ButtonX5 writes
        ' the record.
        b.Ui(Sub() b.Form.ToolStripButton2.PerformClick())
        b.Ui(Sub() b.Form.ButtonX5.PerformClick())
        ' A1 must arrive followed by 18 spaces, which fills the 20-character field.
        b.Until(Function() b.BenchSaid("84 record write: ID ""A1                  """), "the write")
    End Sub

    <Fact>
    Public Sub Resets_ClearTheirCount()
        Read()
        b.Ui(Sub()
                 b.Form.TotalCounts_NumericUpDown.Value = 70
                 b.Form.MaintCounts_NumericUpDown.Value = 9
                 b.Form.ButtonX5.PerformClick()
             End Sub)
        ' A fixed pause gives the write time to reach the bench before ButtonX11 resets the
        ' maintenance count.
        Threading.Thread.Sleep(500)
        b.Ui(Sub() b.Form.ButtonX11.PerformClick())
        b.Until(Function() ToolWindow.MaintCounts_TextBox.Text = "0" AndAlso ToolWindow.FastenStatus_Label.Text = "Rest completion!", "the maintenance reset")
        ' The maintenance reset must leave the total count at the written 70.
        Assert.Equal("70", b.Ui(Function() ToolWindow.TotalCount_TextBox.Text))
        b.Ui(Sub() b.Form.ButtonX14.PerformClick())
        b.Until(Function() ToolWindow.TotalCount_TextBox.Text = "0", "the total reset")
    End Sub

    <Fact>
    Public Sub Leave_IsAcknowledged()
        b.Ui(Sub() b.Form.Button5.PerformClick())
        b.Until(Function() b.Form.Label11.Text = "Intercept mode enabled,calibration Tool Start", "the intercept start")
        b.Ui(Sub() b.Form.ButtonX2.PerformClick())
        b.Until(Function() b.Form.Label11.Text = "Leave Cal..Not Save", "the leave ack")
        ' After the acknowledgement, the leave timer must have stopped.
        Assert.False(b.Ui(Function() b.Form.CYC_Leave_Timer.Enabled))
    End Sub

    <Fact>
    Public Sub SilentController_ShowsDnr()
        ' Silent off is sent in Finally, so the bench answers again for later tests even when this
        ' one fails.
        b.Send("silent on")
        Try
            b.Ui(Sub() b.Form.ButtonX4.PerformClick())
            b.Until(Function() b.Form.ErrorTxt.Text.StartsWith("The calibration start signal timed out"), "the time-out")
            ' After the time-out, Cal_Start_Timer must be stopped.
            Assert.False(b.Ui(Function() b.Form.Cal_Start_Timer.Enabled))
        Finally
            b.Send("silent off")
        End Try
    End Sub

    <Fact>
    Public Sub Write_WithEmptyId_ShowsNullstrAndSendsNothing()
        b.Ui(Sub() CType(b.Member("Tool_ID_Text"), TextBox).Text = "")
        Assert.Equal("ID Can't be Null", b.AnswerMessageBox(Sub() b.Form.ButtonX5.PerformClick()))
        ' No 84 frame appears in the outgoing box, which shows that nothing was sent for the empty
        ' ID.
        Assert.DoesNotContain("5D 4E 84", b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox2.Text))
    End Sub
End Class

''' <summary>
''' Opens the Tool and EDIT windows from the toolbar and checks that the EDIT grid shows the models
''' from Model.CFG.
''' </summary>
<Collection("Bench")>
Public Class ToolWindowTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
    End Sub

    <Fact>
    Public Sub ToolStripButtons_ShowToolWindowAndToolManagerWithModels()
        b.Ui(Sub() b.Form.ToolStripButton4.PerformClick())
        Assert.True(b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.Tool.Visible))
        b.Ui(Sub() b.Form.ToolStripButton7.PerformClick())
        Dim models = IO.File.ReadAllLines("Model.CFG")
        ' The first cell must be the first field of Model.CFG's first line, and the grid must have
        ' one row more than the file has lines.
        Assert.Equal(models(0).Split("|"c)(0), b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.EDIT.DataGridView_ReceivedData.Rows(0).Cells(0).Value.ToString()))
        Assert.Equal(models.Length + 1, b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.EDIT.DataGridView_ReceivedData.Rows.Count))
    End Sub
End Class
