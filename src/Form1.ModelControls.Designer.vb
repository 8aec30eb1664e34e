Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents BNKID1 As System.Windows.Forms.TextBox
    Private WithEvents MeterType As System.Windows.Forms.ComboBox
    Private WithEvents lab5 As System.Windows.Forms.Label
    Private WithEvents Label_RPM As System.Windows.Forms.Label
    Private WithEvents Backspace As System.Windows.Forms.Button
    Private WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Label_Q As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
End Class
