Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Covers the slope screen with a KTM-1000 meter: a one-point slope run from start to save, a
''' checksum error in an 82 frame, and writing slope and intercept and reading them back. The
''' constructor opens both ports and sets the bench's meter before each test. StartSlope waits for
''' Label12's waiting text as the acknowledgement. NoMore86FramesWithinTwoSeconds counts the 86
''' lines in the COM window's outgoing box to show that an exchange has ended.
''' </summary>
<Collection("Bench")>
Public Class SlopeTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
        b.OpenPorts("KTM-1000")
        b.Send("meter KTM-1000")
    End Sub

    Private Sub StartSlope()
        b.Ui(Sub()
                 b.Form.SuperTabControl1.SelectedTab = b.Form.Tab_Slope
                 CType(b.Form.Button6, Button).PerformClick()
             End Sub)
        b.Until(Function() b.Form.Label12.Text = "Waiting Tool to shout off.....", "the slope start ack")
    End Sub

    <Fact>
    Public Sub OnePointSlope_RunsFromStartToSavedCalibration()
        StartSlope()
        b.Send("fasten 12.34")
        ' ButtonX1 becomes enabled only once both readings are in: the tool's in TextBox7 and the
        ' meter's in TextBox6. The meter text is trimmed because it may carry trailing spaces.
        b.Until(Function() b.Form.ButtonX1.Enabled, "both readings")
        Assert.Equal("012.34", b.Ui(Function() CType(b.Member("TextBox7"), TextBox).Text))
        Assert.Equal("012.34", b.Ui(Function() CType(b.Member("TextBox6"), TextBox).Text.Trim()))
        Assert.Equal(10D, b.Ui(Function() b.Form.NumericUpDown2.Value))
        Assert.True(b.Ui(Function() b.Form.NumericUpDown1.Enabled))
        b.Ui(Sub() CType(b.Form.ButtonX1, Button).PerformClick())
        ' Pressing ButtonX1 sends the sample. The bar reaching 100 with Button8 enabled marks the
        ' point where the save can follow.
        b.Until(Function() b.Form.Button8.Enabled AndAlso b.Form.ProgressBarX2.Value = 100, "the sample sent")
        ' The tool fastens again: its reading is offered once; once it is taken, later readings change nothing.
        b.Send("fasten 12.40")
        b.Until(Function() b.Form.ButtonX1.Enabled, "the next reading")
        b.Ui(Sub() CType(b.Form.Button8, Button).PerformClick())
        b.Until(Function() b.Form.Label12.Text = "Save Finished", "the save ack")
        b.Send("fasten 12.50")
        ' After the save, a new fastening still updates TextBox7, but Label12 must stay at Save
        ' Finished.
        b.Until(Function() CType(b.Member("TextBox7"), TextBox).Text = "012.50", "a reading after the save")
        Assert.Equal("Save Finished", b.Ui(Function() b.Form.Label12.Text))
    End Sub

    <Fact>
    Public Sub BadChecksumIn82_ShowsCheckErrorAndTakesNoValue()
        StartSlope()
        ' The checksum in this frame is wrong, so Label12 must report the error and TextBox7 must
        ' stay empty.
        b.Send("raw 5D 4E 82 0D 00 0A 30 31 32 33 34 03 E8 00")
        b.Until(Function() b.Form.Label12.Text = "check error!!", "the checksum error")
        Assert.Equal("", b.Ui(Function() CType(b.Member("TextBox7"), TextBox).Text))
    End Sub

    <Fact>
    Public Sub SlopeAndIntercept_WrittenThenRead_ComeBack()
        Dim tool = b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.Tool)
        b.Ui(Sub()
                 b.Form.SuperTabControl1.SelectedTab = b.Form.Tab_WriteSlope
                 b.Form.CheckBoxX6.Checked = True
                 b.Form.NumericUpDown4.Value = 1234
                 CType(b.Member("TextBox11"), TextBox).Text = "56"
                 CType(b.Form.ButtonX12, Button).PerformClick()
             End Sub)
        ' The write is done when the Tool window shows 1234 and 56 and ButtonX12 is enabled again.
        b.Until(Function() tool.Label46.Text = "1234" AndAlso tool.Label47.Text = "56" AndAlso b.Form.ButtonX12.Enabled, "the write")
        NoMore86FramesWithinTwoSeconds()
        b.Ui(Sub()
                 b.Form.CheckBoxX3.Checked = True
                 b.Form.NumericUpDown4.Value = 0
                 CType(b.Member("TextBox11"), TextBox).Text = "0"
                 ' Label46 and the form's fields are reset before the read, so the wait below can
                 ' only pass on values that the read itself brings back.
                 tool.Label46.Text = "_"
                 CType(b.Form.ButtonX12, Button).PerformClick()
             End Sub)
        b.Until(Function() tool.Label46.Text = "1234", "the read")
        Assert.Equal(1234D, b.Ui(Function() b.Form.NumericUpDown4.Value))
        Assert.Equal("56", b.Ui(Function() CType(b.Member("TextBox11"), TextBox).Text))
        ' The read must also clear CheckBoxX6, which was checked for the write.
        Assert.False(b.Ui(Function() b.Form.CheckBoxX6.Checked))
        NoMore86FramesWithinTwoSeconds()
    End Sub

    ''' <summary>One exchange: once the 86 reply and the save are in, no further 86 frame goes out.</summary>
    Private Sub NoMore86FramesWithinTwoSeconds()
        Dim sent86 = Function() b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox2.Lines.Count(Function(l) l.StartsWith("5D 4E 86 ")))
        ' The first pause lets frames already on their way reach the box before counting. During
        ' the next two seconds, no new 86 line may appear.
        Threading.Thread.Sleep(300)
        Dim before = sent86()
        Threading.Thread.Sleep(2000)
        Assert.Equal(before, sent86())
    End Sub
End Class
