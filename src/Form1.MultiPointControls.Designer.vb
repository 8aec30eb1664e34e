Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents Sample_G As GroupBox
    Private WithEvents serialPort2txt As TextBox
    Private WithEvents serialPort1txt As TextBox
    Private WithEvents serialPort2 As IO.Ports.SerialPort
    Private WithEvents FullScale As CheckBox
    Private WithEvents label22 As Label
    Private WithEvents BNKID2 As TextBox
    Private WithEvents StatusLabel3 As Label
    Private WithEvents StatusLabel2 As Label
End Class
