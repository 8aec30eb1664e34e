<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HexDecForm
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HexDecForm))
        Me.Mult12 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MaxH12 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Mult17 = New System.Windows.Forms.Label()
        Me.MaxH17 = New System.Windows.Forms.Label()
        Me.MinH17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MinH12 = New System.Windows.Forms.Label()
        Me.Mult10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MaxH10 = New System.Windows.Forms.Label()
        Me.Mult13 = New System.Windows.Forms.Label()
        Me.MinH10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Mult14 = New System.Windows.Forms.Label()
        Me.MinH14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Mult16 = New System.Windows.Forms.Label()
        Me.MaxH16 = New System.Windows.Forms.Label()
        Me.MinH16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MaxH14 = New System.Windows.Forms.Label()
        Me.Mult15 = New System.Windows.Forms.Label()
        Me.MaxH15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MaxH13 = New System.Windows.Forms.Label()
        Me.MinH13 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label_Time = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label_Thread = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_Ratio = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_ID = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MinH15 = New System.Windows.Forms.Label()
        Me.Mult11 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Mult8 = New System.Windows.Forms.Label()
        Me.MaxH8 = New System.Windows.Forms.Label()
        Me.MinH8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MaxH11 = New System.Windows.Forms.Label()
        Me.MinH11 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Mult9 = New System.Windows.Forms.Label()
        Me.MaxH9 = New System.Windows.Forms.Label()
        Me.MinH9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.MinH4 = New System.Windows.Forms.Label()
        Me.Mult2 = New System.Windows.Forms.Label()
        Me.MaxH2 = New System.Windows.Forms.Label()
        Me.MinH2 = New System.Windows.Forms.Label()
        Me.MaxH4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Mult3 = New System.Windows.Forms.Label()
        Me.MaxH3 = New System.Windows.Forms.Label()
        Me.MinH3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Mult4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Mult1 = New System.Windows.Forms.Label()
        Me.MaxH1 = New System.Windows.Forms.Label()
        Me.MinH1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Mult5 = New System.Windows.Forms.Label()
        Me.MaxH7 = New System.Windows.Forms.Label()
        Me.MaxH5 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.MinH5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Mult7 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.MinH7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Mult6 = New System.Windows.Forms.Label()
        Me.MaxH6 = New System.Windows.Forms.Label()
        Me.MinH6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.MinHeaderLabel = New System.Windows.Forms.Label()
        Me.Panel17.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'Mult12
        '
        Me.Mult12.AutoSize = True
        Me.Mult12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult12.Location = New System.Drawing.Point(661, 6)
        Me.Mult12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult12.Name = "Mult12"
        Me.Mult12.Size = New System.Drawing.Size(24, 25)
        Me.Mult12.TabIndex = 91
        Me.Mult12.Text = "0"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Plum
        Me.Button1.Font = New System.Drawing.Font("微軟正黑體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(8, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 34)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "Dec/Hex"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MaxH12
        '
        Me.MaxH12.AutoSize = True
        Me.MaxH12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH12.Location = New System.Drawing.Point(427, 6)
        Me.MaxH12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH12.Name = "MaxH12"
        Me.MaxH12.Size = New System.Drawing.Size(24, 25)
        Me.MaxH12.TabIndex = 90
        Me.MaxH12.Text = "0"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel17.Controls.Add(Me.Mult17)
        Me.Panel17.Controls.Add(Me.MaxH17)
        Me.Panel17.Controls.Add(Me.MinH17)
        Me.Panel17.Controls.Add(Me.Label19)
        Me.Panel17.Location = New System.Drawing.Point(-1, 635)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1054, 36)
        Me.Panel17.TabIndex = 115
        '
        'Mult17
        '
        Me.Mult17.AutoSize = True
        Me.Mult17.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult17.Location = New System.Drawing.Point(661, 3)
        Me.Mult17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult17.Name = "Mult17"
        Me.Mult17.Size = New System.Drawing.Size(24, 25)
        Me.Mult17.TabIndex = 96
        Me.Mult17.Text = "0"
        '
        'MaxH17
        '
        Me.MaxH17.AutoSize = True
        Me.MaxH17.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH17.Location = New System.Drawing.Point(427, 3)
        Me.MaxH17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH17.Name = "MaxH17"
        Me.MaxH17.Size = New System.Drawing.Size(24, 25)
        Me.MaxH17.TabIndex = 95
        Me.MaxH17.Text = "0"
        '
        'MinH17
        '
        Me.MinH17.AutoSize = True
        Me.MinH17.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH17.Location = New System.Drawing.Point(171, 3)
        Me.MinH17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH17.Name = "MinH17"
        Me.MinH17.Size = New System.Drawing.Size(24, 25)
        Me.MinH17.TabIndex = 94
        Me.MinH17.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 25)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Scale: 8.0"
        '
        'MinH12
        '
        Me.MinH12.AutoSize = True
        Me.MinH12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH12.Location = New System.Drawing.Point(171, 6)
        Me.MinH12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH12.Name = "MinH12"
        Me.MinH12.Size = New System.Drawing.Size(24, 25)
        Me.MinH12.TabIndex = 89
        Me.MinH12.Text = "0"
        '
        'Mult10
        '
        Me.Mult10.AutoSize = True
        Me.Mult10.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult10.Location = New System.Drawing.Point(661, 5)
        Me.Mult10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult10.Name = "Mult10"
        Me.Mult10.Size = New System.Drawing.Size(24, 25)
        Me.Mult10.TabIndex = 89
        Me.Mult10.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 6)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 25)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Scale: 5.5"
        '
        'MaxH10
        '
        Me.MaxH10.AutoSize = True
        Me.MaxH10.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH10.Location = New System.Drawing.Point(427, 6)
        Me.MaxH10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH10.Name = "MaxH10"
        Me.MaxH10.Size = New System.Drawing.Size(24, 25)
        Me.MaxH10.TabIndex = 88
        Me.MaxH10.Text = "0"
        '
        'Mult13
        '
        Me.Mult13.AutoSize = True
        Me.Mult13.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult13.Location = New System.Drawing.Point(661, 6)
        Me.Mult13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult13.Name = "Mult13"
        Me.Mult13.Size = New System.Drawing.Size(24, 25)
        Me.Mult13.TabIndex = 92
        Me.Mult13.Text = "0"
        '
        'MinH10
        '
        Me.MinH10.AutoSize = True
        Me.MinH10.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH10.Location = New System.Drawing.Point(171, 6)
        Me.MinH10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH10.Name = "MinH10"
        Me.MinH10.Size = New System.Drawing.Size(24, 25)
        Me.MinH10.TabIndex = 87
        Me.MinH10.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 6)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 25)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "Scale: 7.0"
        '
        'Mult14
        '
        Me.Mult14.AutoSize = True
        Me.Mult14.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult14.Location = New System.Drawing.Point(661, 6)
        Me.Mult14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult14.Name = "Mult14"
        Me.Mult14.Size = New System.Drawing.Size(24, 25)
        Me.Mult14.TabIndex = 93
        Me.Mult14.Text = "0"
        '
        'MinH14
        '
        Me.MinH14.AutoSize = True
        Me.MinH14.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH14.Location = New System.Drawing.Point(171, 6)
        Me.MinH14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH14.Name = "MinH14"
        Me.MinH14.Size = New System.Drawing.Size(24, 25)
        Me.MinH14.TabIndex = 91
        Me.MinH14.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 6)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 25)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Scale: 6.5"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.Mult16)
        Me.Panel9.Controls.Add(Me.MaxH16)
        Me.Panel9.Controls.Add(Me.MinH16)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Location = New System.Drawing.Point(-1, 598)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1054, 36)
        Me.Panel9.TabIndex = 114
        '
        'Mult16
        '
        Me.Mult16.AutoSize = True
        Me.Mult16.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult16.Location = New System.Drawing.Point(661, 6)
        Me.Mult16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult16.Name = "Mult16"
        Me.Mult16.Size = New System.Drawing.Size(24, 25)
        Me.Mult16.TabIndex = 95
        Me.Mult16.Text = "0"
        '
        'MaxH16
        '
        Me.MaxH16.AutoSize = True
        Me.MaxH16.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH16.Location = New System.Drawing.Point(427, 6)
        Me.MaxH16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH16.Name = "MaxH16"
        Me.MaxH16.Size = New System.Drawing.Size(24, 25)
        Me.MaxH16.TabIndex = 94
        Me.MaxH16.Text = "0"
        '
        'MinH16
        '
        Me.MinH16.AutoSize = True
        Me.MinH16.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH16.Location = New System.Drawing.Point(171, 6)
        Me.MinH16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH16.Name = "MinH16"
        Me.MinH16.Size = New System.Drawing.Size(24, 25)
        Me.MinH16.TabIndex = 93
        Me.MinH16.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 6)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 25)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Scale: 7.5"
        '
        'MaxH14
        '
        Me.MaxH14.AutoSize = True
        Me.MaxH14.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH14.Location = New System.Drawing.Point(427, 6)
        Me.MaxH14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH14.Name = "MaxH14"
        Me.MaxH14.Size = New System.Drawing.Size(24, 25)
        Me.MaxH14.TabIndex = 92
        Me.MaxH14.Text = "0"
        '
        'Mult15
        '
        Me.Mult15.AutoSize = True
        Me.Mult15.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult15.Location = New System.Drawing.Point(661, 6)
        Me.Mult15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult15.Name = "Mult15"
        Me.Mult15.Size = New System.Drawing.Size(24, 25)
        Me.Mult15.TabIndex = 94
        Me.Mult15.Text = "0"
        '
        'MaxH15
        '
        Me.MaxH15.AutoSize = True
        Me.MaxH15.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH15.Location = New System.Drawing.Point(427, 6)
        Me.MaxH15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH15.Name = "MaxH15"
        Me.MaxH15.Size = New System.Drawing.Size(24, 25)
        Me.MaxH15.TabIndex = 93
        Me.MaxH15.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 6)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 25)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Scale: 4.5"
        '
        'MaxH13
        '
        Me.MaxH13.AutoSize = True
        Me.MaxH13.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH13.Location = New System.Drawing.Point(427, 6)
        Me.MaxH13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH13.Name = "MaxH13"
        Me.MaxH13.Size = New System.Drawing.Size(24, 25)
        Me.MaxH13.TabIndex = 91
        Me.MaxH13.Text = "0"
        '
        'MinH13
        '
        Me.MinH13.AutoSize = True
        Me.MinH13.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH13.Location = New System.Drawing.Point(171, 6)
        Me.MinH13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH13.Name = "MinH13"
        Me.MinH13.Size = New System.Drawing.Size(24, 25)
        Me.MinH13.TabIndex = 90
        Me.MinH13.Text = "0"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel18.Controls.Add(Me.Label_Time)
        Me.Panel18.Controls.Add(Me.Label26)
        Me.Panel18.Controls.Add(Me.Label_Thread)
        Me.Panel18.Controls.Add(Me.Label24)
        Me.Panel18.Controls.Add(Me.Label_Ratio)
        Me.Panel18.Controls.Add(Me.Label22)
        Me.Panel18.Controls.Add(Me.Label_ID)
        Me.Panel18.Controls.Add(Me.Label20)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1053, 36)
        Me.Panel18.TabIndex = 116
        '
        'Label_Time
        '
        Me.Label_Time.AutoSize = True
        Me.Label_Time.Font = New System.Drawing.Font("微軟正黑體", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Time.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Time.Location = New System.Drawing.Point(846, 9)
        Me.Label_Time.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(25, 24)
        Me.Label_Time.TabIndex = 85
        Me.Label_Time.Text = "..."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label26.Location = New System.Drawing.Point(785, 8)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 25)
        Me.Label26.TabIndex = 84
        Me.Label26.Text = "Time:"
        '
        'Label_Thread
        '
        Me.Label_Thread.AutoSize = True
        Me.Label_Thread.Font = New System.Drawing.Font("微軟正黑體", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Thread.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Thread.Location = New System.Drawing.Point(725, 9)
        Me.Label_Thread.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Thread.Name = "Label_Thread"
        Me.Label_Thread.Size = New System.Drawing.Size(25, 24)
        Me.Label_Thread.TabIndex = 83
        Me.Label_Thread.Text = "..."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label24.Location = New System.Drawing.Point(567, 8)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 25)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Count Thread:"
        '
        'Label_Ratio
        '
        Me.Label_Ratio.AutoSize = True
        Me.Label_Ratio.Font = New System.Drawing.Font("微軟正黑體", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Ratio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Ratio.Location = New System.Drawing.Point(534, 9)
        Me.Label_Ratio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Ratio.Name = "Label_Ratio"
        Me.Label_Ratio.Size = New System.Drawing.Size(25, 24)
        Me.Label_Ratio.TabIndex = 81
        Me.Label_Ratio.Text = "..."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(408, 8)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 25)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "Gear Ratio:"
        '
        'Label_ID
        '
        Me.Label_ID.AutoSize = True
        Me.Label_ID.Font = New System.Drawing.Font("微軟正黑體", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_ID.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_ID.Location = New System.Drawing.Point(50, 10)
        Me.Label_ID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_ID.Name = "Label_ID"
        Me.Label_ID.Size = New System.Drawing.Size(70, 24)
        Me.Label_ID.TabIndex = 79
        Me.Label_ID.Text = "............"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 8)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 25)
        Me.Label20.TabIndex = 78
        Me.Label20.Text = "ID:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 25)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "Scale: 6.0"
        '
        'MinH15
        '
        Me.MinH15.AutoSize = True
        Me.MinH15.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH15.Location = New System.Drawing.Point(171, 6)
        Me.MinH15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH15.Name = "MinH15"
        Me.MinH15.Size = New System.Drawing.Size(24, 25)
        Me.MinH15.TabIndex = 92
        Me.MinH15.Text = "0"
        '
        'Mult11
        '
        Me.Mult11.AutoSize = True
        Me.Mult11.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult11.Location = New System.Drawing.Point(661, 6)
        Me.Mult11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult11.Name = "Mult11"
        Me.Mult11.Size = New System.Drawing.Size(24, 25)
        Me.Mult11.TabIndex = 90
        Me.Mult11.Text = "0"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.Mult8)
        Me.Panel5.Controls.Add(Me.MaxH8)
        Me.Panel5.Controls.Add(Me.MinH8)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Location = New System.Drawing.Point(-1, 334)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1054, 36)
        Me.Panel5.TabIndex = 106
        '
        'Mult8
        '
        Me.Mult8.AutoSize = True
        Me.Mult8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult8.Location = New System.Drawing.Point(661, 5)
        Me.Mult8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult8.Name = "Mult8"
        Me.Mult8.Size = New System.Drawing.Size(24, 25)
        Me.Mult8.TabIndex = 87
        Me.Mult8.Text = "0"
        '
        'MaxH8
        '
        Me.MaxH8.AutoSize = True
        Me.MaxH8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH8.Location = New System.Drawing.Point(427, 5)
        Me.MaxH8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH8.Name = "MaxH8"
        Me.MaxH8.Size = New System.Drawing.Size(24, 25)
        Me.MaxH8.TabIndex = 86
        Me.MaxH8.Text = "0"
        '
        'MinH8
        '
        Me.MinH8.AutoSize = True
        Me.MinH8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH8.Location = New System.Drawing.Point(171, 5)
        Me.MinH8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH8.Name = "MinH8"
        Me.MinH8.Size = New System.Drawing.Size(24, 25)
        Me.MinH8.TabIndex = 85
        Me.MinH8.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 25)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "Scale: 3.5"
        '
        'MaxH11
        '
        Me.MaxH11.AutoSize = True
        Me.MaxH11.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH11.Location = New System.Drawing.Point(427, 5)
        Me.MaxH11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH11.Name = "MaxH11"
        Me.MaxH11.Size = New System.Drawing.Size(24, 25)
        Me.MaxH11.TabIndex = 89
        Me.MaxH11.Text = "0"
        '
        'MinH11
        '
        Me.MinH11.AutoSize = True
        Me.MinH11.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH11.Location = New System.Drawing.Point(171, 5)
        Me.MinH11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH11.Name = "MinH11"
        Me.MinH11.Size = New System.Drawing.Size(24, 25)
        Me.MinH11.TabIndex = 88
        Me.MinH11.Text = "0"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel16.Controls.Add(Me.Mult9)
        Me.Panel16.Controls.Add(Me.MaxH9)
        Me.Panel16.Controls.Add(Me.MinH9)
        Me.Panel16.Controls.Add(Me.Label11)
        Me.Panel16.Location = New System.Drawing.Point(-1, 367)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1054, 36)
        Me.Panel16.TabIndex = 107
        '
        'Mult9
        '
        Me.Mult9.AutoSize = True
        Me.Mult9.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult9.Location = New System.Drawing.Point(661, 5)
        Me.Mult9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult9.Name = "Mult9"
        Me.Mult9.Size = New System.Drawing.Size(24, 25)
        Me.Mult9.TabIndex = 88
        Me.Mult9.Text = "0"
        '
        'MaxH9
        '
        Me.MaxH9.AutoSize = True
        Me.MaxH9.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH9.Location = New System.Drawing.Point(427, 6)
        Me.MaxH9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH9.Name = "MaxH9"
        Me.MaxH9.Size = New System.Drawing.Size(24, 25)
        Me.MaxH9.TabIndex = 87
        Me.MaxH9.Text = "0"
        '
        'MinH9
        '
        Me.MinH9.AutoSize = True
        Me.MinH9.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH9.Location = New System.Drawing.Point(171, 6)
        Me.MinH9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH9.Name = "MinH9"
        Me.MinH9.Size = New System.Drawing.Size(24, 25)
        Me.MinH9.TabIndex = 86
        Me.MinH9.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 6)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 25)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "Scale: 4.0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 25)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "Scale: 5.0"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.Mult14)
        Me.Panel10.Controls.Add(Me.MaxH14)
        Me.Panel10.Controls.Add(Me.MinH14)
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Location = New System.Drawing.Point(-1, 532)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1054, 36)
        Me.Panel10.TabIndex = 112
        '
        'MinH4
        '
        Me.MinH4.AutoSize = True
        Me.MinH4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH4.Location = New System.Drawing.Point(171, 6)
        Me.MinH4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH4.Name = "MinH4"
        Me.MinH4.Size = New System.Drawing.Size(24, 25)
        Me.MinH4.TabIndex = 81
        Me.MinH4.Text = "0"
        '
        'Mult2
        '
        Me.Mult2.AutoSize = True
        Me.Mult2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult2.Location = New System.Drawing.Point(661, 6)
        Me.Mult2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult2.Name = "Mult2"
        Me.Mult2.Size = New System.Drawing.Size(24, 25)
        Me.Mult2.TabIndex = 81
        Me.Mult2.Text = "0"
        '
        'MaxH2
        '
        Me.MaxH2.AutoSize = True
        Me.MaxH2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH2.Location = New System.Drawing.Point(427, 6)
        Me.MaxH2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH2.Name = "MaxH2"
        Me.MaxH2.Size = New System.Drawing.Size(24, 25)
        Me.MaxH2.TabIndex = 80
        Me.MaxH2.Text = "0"
        '
        'MinH2
        '
        Me.MinH2.AutoSize = True
        Me.MinH2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH2.Location = New System.Drawing.Point(171, 6)
        Me.MinH2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH2.Name = "MinH2"
        Me.MinH2.Size = New System.Drawing.Size(24, 25)
        Me.MinH2.TabIndex = 79
        Me.MinH2.Text = "0"
        '
        'MaxH4
        '
        Me.MaxH4.AutoSize = True
        Me.MaxH4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH4.Location = New System.Drawing.Point(427, 5)
        Me.MaxH4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH4.Name = "MaxH4"
        Me.MaxH4.Size = New System.Drawing.Size(24, 25)
        Me.MaxH4.TabIndex = 82
        Me.MaxH4.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 25)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Scale: 1.5"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel4.Controls.Add(Me.Mult3)
        Me.Panel4.Controls.Add(Me.MaxH3)
        Me.Panel4.Controls.Add(Me.MinH3)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(-1, 169)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1054, 36)
        Me.Panel4.TabIndex = 101
        '
        'Mult3
        '
        Me.Mult3.AutoSize = True
        Me.Mult3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult3.Location = New System.Drawing.Point(661, 6)
        Me.Mult3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult3.Name = "Mult3"
        Me.Mult3.Size = New System.Drawing.Size(24, 25)
        Me.Mult3.TabIndex = 82
        Me.Mult3.Text = "0"
        '
        'MaxH3
        '
        Me.MaxH3.AutoSize = True
        Me.MaxH3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH3.Location = New System.Drawing.Point(427, 6)
        Me.MaxH3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH3.Name = "MaxH3"
        Me.MaxH3.Size = New System.Drawing.Size(24, 25)
        Me.MaxH3.TabIndex = 81
        Me.MaxH3.Text = "0"
        '
        'MinH3
        '
        Me.MinH3.AutoSize = True
        Me.MinH3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH3.Location = New System.Drawing.Point(171, 6)
        Me.MinH3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH3.Name = "MinH3"
        Me.MinH3.Size = New System.Drawing.Size(24, 25)
        Me.MinH3.TabIndex = 80
        Me.MinH3.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 25)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Scale: 1.0"
        '
        'Mult4
        '
        Me.Mult4.AutoSize = True
        Me.Mult4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult4.Location = New System.Drawing.Point(661, 5)
        Me.Mult4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult4.Name = "Mult4"
        Me.Mult4.Size = New System.Drawing.Size(24, 25)
        Me.Mult4.TabIndex = 83
        Me.Mult4.Text = "0"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Mult4)
        Me.Panel3.Controls.Add(Me.MaxH4)
        Me.Panel3.Controls.Add(Me.MinH4)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(-1, 202)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1054, 36)
        Me.Panel3.TabIndex = 102
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Mult1)
        Me.Panel1.Controls.Add(Me.MaxH1)
        Me.Panel1.Controls.Add(Me.MinH1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(-1, 103)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1054, 36)
        Me.Panel1.TabIndex = 99
        '
        'Mult1
        '
        Me.Mult1.AutoSize = True
        Me.Mult1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult1.Location = New System.Drawing.Point(661, 5)
        Me.Mult1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult1.Name = "Mult1"
        Me.Mult1.Size = New System.Drawing.Size(24, 25)
        Me.Mult1.TabIndex = 80
        Me.Mult1.Text = "0"
        '
        'MaxH1
        '
        Me.MaxH1.AutoSize = True
        Me.MaxH1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH1.Location = New System.Drawing.Point(427, 5)
        Me.MaxH1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH1.Name = "MaxH1"
        Me.MaxH1.Size = New System.Drawing.Size(24, 25)
        Me.MaxH1.TabIndex = 79
        Me.MaxH1.Text = "0"
        '
        'MinH1
        '
        Me.MinH1.AutoSize = True
        Me.MinH1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH1.Location = New System.Drawing.Point(171, 5)
        Me.MinH1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH1.Name = "MinH1"
        Me.MinH1.Size = New System.Drawing.Size(24, 25)
        Me.MinH1.TabIndex = 78
        Me.MinH1.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 25)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Scale: 0.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(425, 69)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 31)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Max"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(659, 69)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 31)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Multpile"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel15.Controls.Add(Me.Mult11)
        Me.Panel15.Controls.Add(Me.MaxH11)
        Me.Panel15.Controls.Add(Me.MinH11)
        Me.Panel15.Controls.Add(Me.Label13)
        Me.Panel15.Location = New System.Drawing.Point(-1, 433)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1054, 36)
        Me.Panel15.TabIndex = 109
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 5)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 25)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "Scale: 0.5"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Mult2)
        Me.Panel2.Controls.Add(Me.MaxH2)
        Me.Panel2.Controls.Add(Me.MinH2)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(-1, 136)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1054, 36)
        Me.Panel2.TabIndex = 100
        '
        'Mult5
        '
        Me.Mult5.AutoSize = True
        Me.Mult5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult5.Location = New System.Drawing.Point(661, 5)
        Me.Mult5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult5.Name = "Mult5"
        Me.Mult5.Size = New System.Drawing.Size(24, 25)
        Me.Mult5.TabIndex = 84
        Me.Mult5.Text = "0"
        '
        'MaxH7
        '
        Me.MaxH7.AutoSize = True
        Me.MaxH7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH7.Location = New System.Drawing.Point(427, 6)
        Me.MaxH7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH7.Name = "MaxH7"
        Me.MaxH7.Size = New System.Drawing.Size(24, 25)
        Me.MaxH7.TabIndex = 85
        Me.MaxH7.Text = "0"
        '
        'MaxH5
        '
        Me.MaxH5.AutoSize = True
        Me.MaxH5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH5.Location = New System.Drawing.Point(427, 6)
        Me.MaxH5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH5.Name = "MaxH5"
        Me.MaxH5.Size = New System.Drawing.Size(24, 25)
        Me.MaxH5.TabIndex = 83
        Me.MaxH5.Text = "0"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel11.Controls.Add(Me.Mult15)
        Me.Panel11.Controls.Add(Me.MaxH15)
        Me.Panel11.Controls.Add(Me.MinH15)
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Location = New System.Drawing.Point(-1, 565)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1054, 36)
        Me.Panel11.TabIndex = 113
        '
        'MinH5
        '
        Me.MinH5.AutoSize = True
        Me.MinH5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH5.Location = New System.Drawing.Point(171, 5)
        Me.MinH5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH5.Name = "MinH5"
        Me.MinH5.Size = New System.Drawing.Size(24, 25)
        Me.MinH5.TabIndex = 82
        Me.MinH5.Text = "0"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel8.Controls.Add(Me.Mult5)
        Me.Panel8.Controls.Add(Me.MaxH5)
        Me.Panel8.Controls.Add(Me.MinH5)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Location = New System.Drawing.Point(-1, 235)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1054, 36)
        Me.Panel8.TabIndex = 103
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 5)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 25)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Scale: 2.0"
        '
        'Mult7
        '
        Me.Mult7.AutoSize = True
        Me.Mult7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult7.Location = New System.Drawing.Point(661, 6)
        Me.Mult7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult7.Name = "Mult7"
        Me.Mult7.Size = New System.Drawing.Size(24, 25)
        Me.Mult7.TabIndex = 86
        Me.Mult7.Text = "0"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel12.Controls.Add(Me.Mult13)
        Me.Panel12.Controls.Add(Me.MaxH13)
        Me.Panel12.Controls.Add(Me.MinH13)
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Location = New System.Drawing.Point(-1, 499)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1054, 36)
        Me.Panel12.TabIndex = 111
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel7.Controls.Add(Me.Mult7)
        Me.Panel7.Controls.Add(Me.MaxH7)
        Me.Panel7.Controls.Add(Me.MinH7)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Location = New System.Drawing.Point(-1, 301)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1054, 36)
        Me.Panel7.TabIndex = 105
        '
        'MinH7
        '
        Me.MinH7.AutoSize = True
        Me.MinH7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH7.Location = New System.Drawing.Point(171, 6)
        Me.MinH7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH7.Name = "MinH7"
        Me.MinH7.Size = New System.Drawing.Size(24, 25)
        Me.MinH7.TabIndex = 84
        Me.MinH7.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 6)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 25)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Scale: 3.0"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Mult10)
        Me.Panel14.Controls.Add(Me.MaxH10)
        Me.Panel14.Controls.Add(Me.MinH10)
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Location = New System.Drawing.Point(-1, 400)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1054, 36)
        Me.Panel14.TabIndex = 108
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Mult6)
        Me.Panel6.Controls.Add(Me.MaxH6)
        Me.Panel6.Controls.Add(Me.MinH6)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Location = New System.Drawing.Point(-1, 268)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1054, 36)
        Me.Panel6.TabIndex = 104
        '
        'Mult6
        '
        Me.Mult6.AutoSize = True
        Me.Mult6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mult6.Location = New System.Drawing.Point(661, 6)
        Me.Mult6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Mult6.Name = "Mult6"
        Me.Mult6.Size = New System.Drawing.Size(24, 25)
        Me.Mult6.TabIndex = 85
        Me.Mult6.Text = "0"
        '
        'MaxH6
        '
        Me.MaxH6.AutoSize = True
        Me.MaxH6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaxH6.Location = New System.Drawing.Point(427, 5)
        Me.MaxH6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaxH6.Name = "MaxH6"
        Me.MaxH6.Size = New System.Drawing.Size(24, 25)
        Me.MaxH6.TabIndex = 84
        Me.MaxH6.Text = "0"
        '
        'MinH6
        '
        Me.MinH6.AutoSize = True
        Me.MinH6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinH6.Location = New System.Drawing.Point(171, 6)
        Me.MinH6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinH6.Name = "MinH6"
        Me.MinH6.Size = New System.Drawing.Size(24, 25)
        Me.MinH6.TabIndex = 83
        Me.MinH6.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 5)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 25)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Scale: 2.5"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.Mult12)
        Me.Panel13.Controls.Add(Me.MaxH12)
        Me.Panel13.Controls.Add(Me.MinH12)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Location = New System.Drawing.Point(-1, 466)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1054, 36)
        Me.Panel13.TabIndex = 110
        '
        'MinHeaderLabel
        '
        Me.MinHeaderLabel.AutoSize = True
        Me.MinHeaderLabel.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MinHeaderLabel.Location = New System.Drawing.Point(169, 69)
        Me.MinHeaderLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinHeaderLabel.Name = "MinHeaderLabel"
        Me.MinHeaderLabel.Size = New System.Drawing.Size(60, 31)
        Me.MinHeaderLabel.TabIndex = 96
        Me.MinHeaderLabel.Text = "Min"
        '
        'HexDecForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1053, 692)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.MinHeaderLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HexDecForm"
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Mult12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MaxH12 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Mult17 As System.Windows.Forms.Label
    Friend WithEvents MaxH17 As System.Windows.Forms.Label
    Friend WithEvents MinH17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MinH12 As System.Windows.Forms.Label
    Friend WithEvents Mult10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MaxH10 As System.Windows.Forms.Label
    Friend WithEvents Mult13 As System.Windows.Forms.Label
    Friend WithEvents MinH10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Mult14 As System.Windows.Forms.Label
    Friend WithEvents MinH14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Mult16 As System.Windows.Forms.Label
    Friend WithEvents MaxH16 As System.Windows.Forms.Label
    Friend WithEvents MinH16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MaxH14 As System.Windows.Forms.Label
    Friend WithEvents Mult15 As System.Windows.Forms.Label
    Friend WithEvents MaxH15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MaxH13 As System.Windows.Forms.Label
    Friend WithEvents MinH13 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label_Time As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label_Thread As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_Ratio As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label_ID As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MinH15 As System.Windows.Forms.Label
    Friend WithEvents Mult11 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Mult8 As System.Windows.Forms.Label
    Friend WithEvents MaxH8 As System.Windows.Forms.Label
    Friend WithEvents MinH8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MaxH11 As System.Windows.Forms.Label
    Friend WithEvents MinH11 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Mult9 As System.Windows.Forms.Label
    Friend WithEvents MaxH9 As System.Windows.Forms.Label
    Friend WithEvents MinH9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents MinH4 As System.Windows.Forms.Label
    Friend WithEvents Mult2 As System.Windows.Forms.Label
    Friend WithEvents MaxH2 As System.Windows.Forms.Label
    Friend WithEvents MinH2 As System.Windows.Forms.Label
    Friend WithEvents MaxH4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Mult3 As System.Windows.Forms.Label
    Friend WithEvents MaxH3 As System.Windows.Forms.Label
    Friend WithEvents MinH3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Mult4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Mult1 As System.Windows.Forms.Label
    Friend WithEvents MaxH1 As System.Windows.Forms.Label
    Friend WithEvents MinH1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Mult5 As System.Windows.Forms.Label
    Friend WithEvents MaxH7 As System.Windows.Forms.Label
    Friend WithEvents MaxH5 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents MinH5 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Mult7 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents MinH7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Mult6 As System.Windows.Forms.Label
    Friend WithEvents MaxH6 As System.Windows.Forms.Label
    Friend WithEvents MinH6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents MinHeaderLabel As System.Windows.Forms.Label
End Class
