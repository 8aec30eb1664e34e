Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test drives a shared form through the Bench fixture, with every control access wrapped in
''' b.Ui and assertions made on the text it reads back. The tests cover three behaviours: converting
''' a torque range label between units, toggling a sent byte between decimal and hex, and converting
''' a hex/decimal view's labels both ways.
''' </summary>
<Collection("Bench")>
Public Class ViewTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        ' Each test gets a fresh form, so selections made by one test do not carry into the next.
        b.NewForm()
    End Sub

    <Fact>
    Public Sub UnitChange_AfterConfirm_ShowsRangeInNewUnit()
        b.Ui(Sub()
                 b.Form.ComboBox1.SelectedIndex = 1
                 b.Form.button2.PerformClick()
                 b.Form.Unit_ComboBox.SelectedIndex = 1
             End Sub)
        ' SD-050: 0.5 to 5 N-m, 510 and 5100 hundredths of kgf.cm.
        Assert.Equal("5.1/51 Kgf-cm", b.Ui(Function() CType(b.Member("Label_Q"), Label).Text))
        b.Ui(Sub() b.Form.Unit_ComboBox.SelectedIndex = 2)
        Assert.Equal("4.43/44.27 Lb-in", b.Ui(Function() CType(b.Member("Label_Q"), Label).Text))
    End Sub

    <Fact>
    Public Sub SentByte_ClickShowsItInHexAndBack()
        b.OpenPorts()
        b.Ui(Sub()
                 b.Form.ComScale.SelectedIndex = 0
                 b.Form.TextBox5.Text = "KTM1000 012.34 kgf.cm"
                 b.Form.SendMode83Frame()
             End Sub)
        Assert.Equal("131", b.Ui(Function() b.Form.CMS_Byte2.Text))
        b.Ui(Sub() b.Form.CMS_Byte2.PerformClick())
        ' 131 in decimal is 0x83, so one click shows the same byte in hex, and a second click
        ' restores the decimal form.
        Assert.Equal("83", b.Ui(Function() b.Form.CMS_Byte2.Text))
        b.Ui(Sub() b.Form.CMS_Byte2.PerformClick())
        Assert.Equal("131", b.Ui(Function() b.Form.CMS_Byte2.Text))
    End Sub

    <Fact>
    Public Sub HexDecView_TurnsHexLabelsToDecimalAndBack()
        b.Ui(Sub()
                 ' Clearing the default instance makes the toolbar click open a new HexDecForm
                 ' rather than reuse an old one.
                 Global.TAS_NE.My.MyProject.Forms.HexDecForm = Nothing
                 b.Form.ToolStripButton5.PerformClick()
             End Sub)
        Dim view = b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.HexDecForm)
        b.Ui(Sub()
                 view.MinH1.Text = "80000000"
                 view.MinH2.Text = "..."
                 view.Mult17.Text = "1F"
                 view.Button1.PerformClick()
             End Sub)
        ' 0x80000000 is 2147483648 and 0x1F is 31, while the non-hex "..." is left as it was.
        Assert.Equal({"2147483648", "...", "31"}, b.Ui(Function() {view.MinH1.Text, view.MinH2.Text, view.Mult17.Text}))
        b.Ui(Sub() view.Button1.PerformClick())
        Assert.Equal({"80000000", "...", "1F"}, b.Ui(Function() {view.MinH1.Text, view.MinH2.Text, view.Mult17.Text}))
    End Sub
End Class
