Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents TextBox11 As System.Windows.Forms.TextBox
    Private WithEvents Label43 As System.Windows.Forms.Label
    Private WithEvents Label42 As System.Windows.Forms.Label
    Private WithEvents Label47 As System.Windows.Forms.Label
    Private WithEvents Label46 As System.Windows.Forms.Label
    Private WithEvents Label45 As System.Windows.Forms.Label
    Private WithEvents Label44 As System.Windows.Forms.Label
    Private WithEvents Unit_Label As System.Windows.Forms.Label
End Class
