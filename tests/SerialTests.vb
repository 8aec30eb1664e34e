Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests the two serial ports on their own: opening the controller port from its list, the message
''' shown when no port is chosen, a meter line reaching ListBox2, and a raw controller frame
''' appearing in the COM window. Each test starts with a fresh form whose ports are closed.
''' </summary>
<Collection("Bench")>
Public Class SerialTests
    Private ReadOnly b As Bench

    Public Sub New(ByVal bench As Bench)
        b = bench
        b.NewForm()
    End Sub

    <Fact>
    Public Sub ControllerPort_OpensFromPortList()
        b.Ui(Sub()
                 ' Model index 1 is confirmed with button2 first. GetSerialPortNames1 then refills
                 ' the port list so that /dev/ttyUSB0, the program's end of the controller pty,
                 ' can be selected before buttonStart opens it.
                 b.Form.ComboBox1.SelectedIndex = 1
                 b.Form.button2.PerformClick()
                 b.Form.GetSerialPortNames1()
                 b.Form.ComboBox_CommPort1.SelectedItem = "/dev/ttyUSB0"
                 b.Form.buttonStart.PerformClick()
             End Sub)
        Assert.Equal("Close", b.Ui(Function() b.Form.buttonStart.Text))
        Assert.Equal(Drawing.Color.Green, b.Ui(Function() b.Form.buttonStart.BackColor))
        Assert.True(b.Ui(Function() b.Form.SerialPort1.IsOpen))
    End Sub

    <Fact>
    Public Sub ControllerPort_WithoutPortAsksForOne()
        b.Ui(Sub()
                 b.Form.ComboBox1.SelectedIndex = 1
                 b.Form.button2.PerformClick()
             End Sub)
        ' No port has been selected here, so buttonStart must show this message box instead of
        ' opening a port.
        Assert.Equal("Please select CTDS ComPort", b.AnswerMessageBox(Sub() b.Form.buttonStart.PerformClick()))
    End Sub

    <Fact>
    Public Sub MeterPort_OpensAndItsLineReachesListBox2()
        b.OpenPorts("KTM-10")
        Assert.Equal("Close", b.Ui(Function() b.Form.Button1.Text))
        b.Send("meter KTM-10")
        b.Send("meterline TQ    +12.34 kgf.cm")
        ' The meter line arrives asynchronously through PortPump, so the test polls until ListBox2
        ' has an item before reading it.
        b.Until(Function() b.Form.ListBox2.Items.Count > 0, "the meter line")
        Assert.Contains("+12.34 kgf.cm", b.Ui(Function() b.Form.ListBox2.Items(0).ToString()))
    End Sub

    <Fact>
    Public Sub ControllerFrame_ReachesSpReceivingAndComWindow()
        b.OpenPorts()
        b.Send("raw 5D 4E 86 04 00 03 E8 00 0A F5")
        b.Until(Function() Global.TAS_NE.My.MyProject.Forms.COM.RichTextBox1.Text.Contains("5D 4E 86 04 00 03 E8 00 0A F5"), "the hex line")
    End Sub
End Class
