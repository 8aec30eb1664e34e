Imports Xunit

<Collection("Bench")>
Public Class CalibrationTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
        b.OpenPorts()
    End Sub

    ''' <summary>Start, a fastening on the bench, ready to save at 85 %, then Cal Save.</summary>
    Private Sub Run(ByVal tab As DevComponents.DotNetBar.SuperTabItem, ByVal start As Windows.Forms.Control, ByVal save As Windows.Forms.Control, ByVal bar As Windows.Forms.ProgressBar, ByVal status As Windows.Forms.Label, ByVal started As String)
        b.Ui(Sub() b.Form.SuperTabControl1.SelectedTab = tab)
        ' Enabled is checked before the click because PerformClick on a disabled button does
        ' nothing, and the test would otherwise fail later as a missing acknowledgement.
        Assert.True(b.Ui(Function() start.Enabled))
        b.Ui(Sub() CType(start, Windows.Forms.Button).PerformClick())
        b.Until(Function() status.Text = started, "the start ack")
        ' The bar stands at 50 once the start is acknowledged, and reaches 85 only after the
        ' fastening's reading has made the save possible.
        Assert.Equal(50, b.Ui(Function() bar.Value))
        b.Send("fasten 12.34")
        b.Until(Function() bar.Value = 85 AndAlso save.Enabled, "ready to save")
        Assert.Equal("System ready to calibration Save", b.Ui(Function() status.Text))
        b.Ui(Sub() CType(save, Windows.Forms.Button).PerformClick())
        b.Until(Function() status.Text = "Save Finished", "the save ack")
    End Sub

    <Fact>
    Public Sub Intercept_StartFastenSave()
        Run(b.Form.Tab_Intercept, b.Form.Button5, b.Form.Button7, b.Form.ProgressBarX1, b.Form.Label11, "Intercept mode enabled,calibration Tool Start")
    End Sub

    <Fact>
    Public Sub Dynamic_StartFastenSave()
        Run(b.Form.Tab_Dynamic, b.Form.ButtonX8, b.Form.ButtonX7, b.Form.ProgressBarX3, b.Form.Label39, "Dynamic mode enabled,calibration Tool Start")
    End Sub

    <Fact>
    Public Sub Static_StartFastenSave()
        Run(b.Form.Tab_Static, b.Form.ButtonX10, b.Form.ButtonX9, b.Form.ProgressBarX4, b.Form.Label40, "Static mode enabled,calibration Tool Start")
    End Sub

    <Fact>
    Public Sub NegativeDirection_GoesOutInByte9OfTheStartFrame()
        b.Ui(Sub() b.Form.RadioButton2.Checked = True)
        Assert.False(b.Ui(Function() b.Form.RadioButton1.Checked))
        b.Ui(Sub() b.Form.Button5.PerformClick())
        ' With RadioButton2 checked, the outgoing box of the COM window must hold this start
        ' frame, ending in 01. The trailing space makes 01 match only as a complete byte followed
        ' by more text.
        b.Until(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox2.Text.Contains("5D 4E 80 06 0A FC 00 00 00 01 "), "the start frame")
    End Sub
End Class
