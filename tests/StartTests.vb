Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks the form as it starts and is set up: the model list loaded from Model.CFG, the COM window
''' shown, the operator label in English and then Chinese, and the torque range shown after a model
''' is confirmed. SessionTests saves and loads a session through TAS.CFG. Every test begins from a
''' fresh Form1 with no ports opened.
''' </summary>
<Collection("Bench")>
Public Class StartTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
    End Sub

    <Fact>
    Public Sub Start_FillsModelsFromModelCfgShowsComWindowAndEnglishTexts()
        ' Lines of one character or fewer and lines containing a slash are skipped. The remaining
        ' lines must equal the combo's items, in order.
        Dim models = File.ReadAllLines("Model.CFG").Where(Function(l) l.Length > 1 AndAlso Not l.Contains("/")).ToArray()
        Assert.Equal(models, b.Ui(Function() b.Form.ComboBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()))
        Assert.True(b.Ui(Function() Global.TAS_NE.My.MyProject.Forms.COM.Visible))
        Assert.Equal("Operator", b.Ui(Function() b.Form.StatusLabel1.Text))
    End Sub

    <Fact>
    Public Sub ConfirmModel_ShowsTorqueRangeInChosenUnit()
        b.Ui(Sub()
                 b.Form.ComboBox1.SelectedIndex = 1
                 b.Form.button2.PerformClick()
             End Sub)
        ' SD-050: 0.5 to 5 N-m, stored as 510 and 5100 hundredths of kgf.cm.
        Assert.Equal("0.5/5 N-m", b.Ui(Function() CType(b.Member("Label_Q"), Label).Text))
        Assert.True(b.Ui(Function() b.Form.CTDS_G.Enabled))
    End Sub

    <Fact>
    Public Sub LanguageSwitch_SetsChineseTexts()
        ' Language index 1 and index 2 each give their own form of the operator label.
        b.Ui(Sub() b.Form.ComboBox_Language.SelectedIndex = 1)
        Assert.Equal("操作員", b.Ui(Function() b.Form.StatusLabel1.Text))
        b.Ui(Sub() b.Form.ComboBox_Language.SelectedIndex = 2)
        Assert.Equal("操作员", b.Ui(Function() b.Form.StatusLabel1.Text))
    End Sub
End Class

''' <summary>
''' SessionTests uses the shared Bench, so it runs one test at a time alongside the other classes
''' and shares TAS.CFG in the working directory.
''' </summary>
<Collection("Bench")>
Public Class SessionTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
    End Sub

    <Fact>
    Public Sub SessionSavedThenLoaded_RestoresOperatorModelAndMeter()
        ' Deleting TAS.CFG first means the test starts with no saved session.
        If IO.File.Exists("TAS.CFG") Then IO.File.Delete("TAS.CFG")
        ' An earlier save is replaced by the next one.
        b.Ui(Sub() b.Form.TextBox1.Text = "OP6")
        Assert.Equal("Save OK!!", b.AnswerMessageBox(Sub() b.Form.ToolStripButton1.PerformClick()))
        b.Ui(Sub()
                 b.Form.TextBox1.Text = "OP7"
                 b.Form.ComboBox1.SelectedIndex = 2
                 CType(b.Member("MeterType"), ComboBox).SelectedIndex = 3
             End Sub)
        Assert.Equal("Save OK!!", b.AnswerMessageBox(Sub() b.Form.ToolStripButton1.PerformClick()))
        ' A fresh form shows that the restored values come from the file and not from the form
        ' that saved them.
        b.NewForm()
        b.Ui(Sub() b.Form.ToolStripButton2.PerformClick())
        Assert.Equal("OP7", b.Ui(Function() b.Form.TextBox1.Text))
        Assert.Equal(2, b.Ui(Function() b.Form.ComboBox1.SelectedIndex))
        ' MeterType index 3 is the KTM-10 entry, and it must come back as that text.
        Assert.Equal("KTM-10", b.Ui(Function() CType(b.Member("MeterType"), ComboBox).Text))
    End Sub
End Class
