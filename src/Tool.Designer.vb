<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tool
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

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tool))
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label_Ratio = New System.Windows.Forms.Label()
        Me.Label_Pole = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label_Q = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_RPM = New System.Windows.Forms.Label()
        Me.lab3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TotalCount_TextBox = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FastenStatus_Label = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.MaintCounts_TextBox = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(343, 169)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(21, 25)
        Me.Label47.TabIndex = 1114
        Me.Label47.Text = "_"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(343, 86)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 25)
        Me.Label46.TabIndex = 1113
        Me.Label46.Text = "_"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label45.Location = New System.Drawing.Point(313, 126)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 25)
        Me.Label45.TabIndex = 1112
        Me.Label45.Text = "Intercept :"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label44.Location = New System.Drawing.Point(313, 49)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 25)
        Me.Label44.TabIndex = 1111
        Me.Label44.Text = "Slope:"
        '
        'Label_Ratio
        '
        Me.Label_Ratio.AutoSize = True
        Me.Label_Ratio.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Ratio.ForeColor = System.Drawing.Color.Red
        Me.Label_Ratio.Location = New System.Drawing.Point(172, 126)
        Me.Label_Ratio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Ratio.Name = "Label_Ratio"
        Me.Label_Ratio.Size = New System.Drawing.Size(21, 25)
        Me.Label_Ratio.TabIndex = 1108
        Me.Label_Ratio.Text = "_"
        '
        'Label_Pole
        '
        Me.Label_Pole.AutoSize = True
        Me.Label_Pole.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Pole.ForeColor = System.Drawing.Color.Red
        Me.Label_Pole.Location = New System.Drawing.Point(172, 89)
        Me.Label_Pole.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Pole.Name = "Label_Pole"
        Me.Label_Pole.Size = New System.Drawing.Size(21, 25)
        Me.Label_Pole.TabIndex = 1107
        Me.Label_Pole.Text = "_"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 129)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(113, 25)
        Me.Label34.TabIndex = 1106
        Me.Label34.Text = "GearRatio:"
        '
        'Label_Q
        '
        Me.Label_Q.AutoSize = True
        Me.Label_Q.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Q.ForeColor = System.Drawing.Color.Red
        Me.Label_Q.Location = New System.Drawing.Point(172, 11)
        Me.Label_Q.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Q.Name = "Label_Q"
        Me.Label_Q.Size = New System.Drawing.Size(21, 25)
        Me.Label_Q.TabIndex = 1105
        Me.Label_Q.Text = "_"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 25)
        Me.Label3.TabIndex = 1104
        Me.Label3.Text = "Torque(L/H):"
        '
        'Label_RPM
        '
        Me.Label_RPM.AutoSize = True
        Me.Label_RPM.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_RPM.ForeColor = System.Drawing.Color.Red
        Me.Label_RPM.Location = New System.Drawing.Point(172, 49)
        Me.Label_RPM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_RPM.Name = "Label_RPM"
        Me.Label_RPM.Size = New System.Drawing.Size(21, 25)
        Me.Label_RPM.TabIndex = 1103
        Me.Label_RPM.Text = "_"
        '
        'lab3
        '
        Me.lab3.AutoSize = True
        Me.lab3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lab3.Location = New System.Drawing.Point(16, 49)
        Me.lab3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(112, 25)
        Me.lab3.TabIndex = 1102
        Me.lab3.Text = "RPM(L/H):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 89)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 25)
        Me.Label4.TabIndex = 1115
        Me.Label4.Text = "Pole:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 207)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 25)
        Me.Label1.TabIndex = 1125
        Me.Label1.Text = "Total Counts:"
        '
        'TotalCount_TextBox
        '
        Me.TotalCount_TextBox.AutoSize = True
        Me.TotalCount_TextBox.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TotalCount_TextBox.ForeColor = System.Drawing.Color.Red
        Me.TotalCount_TextBox.Location = New System.Drawing.Point(172, 207)
        Me.TotalCount_TextBox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TotalCount_TextBox.Name = "TotalCount_TextBox"
        Me.TotalCount_TextBox.Size = New System.Drawing.Size(21, 25)
        Me.TotalCount_TextBox.TabIndex = 1124
        Me.TotalCount_TextBox.Text = "_"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 239)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 25)
        Me.Label2.TabIndex = 1123
        Me.Label2.Text = "FastenStatus:"
        '
        'FastenStatus_Label
        '
        Me.FastenStatus_Label.AutoSize = True
        Me.FastenStatus_Label.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FastenStatus_Label.ForeColor = System.Drawing.Color.Green
        Me.FastenStatus_Label.Location = New System.Drawing.Point(172, 239)
        Me.FastenStatus_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FastenStatus_Label.Name = "FastenStatus_Label"
        Me.FastenStatus_Label.Size = New System.Drawing.Size(21, 25)
        Me.FastenStatus_Label.TabIndex = 1122
        Me.FastenStatus_Label.Text = "_"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label41.Location = New System.Drawing.Point(16, 169)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(149, 25)
        Me.Label41.TabIndex = 1121
        Me.Label41.Text = "Maint Counts:"
        '
        'MaintCounts_TextBox
        '
        Me.MaintCounts_TextBox.AutoSize = True
        Me.MaintCounts_TextBox.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.MaintCounts_TextBox.ForeColor = System.Drawing.Color.Red
        Me.MaintCounts_TextBox.Location = New System.Drawing.Point(172, 169)
        Me.MaintCounts_TextBox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MaintCounts_TextBox.Name = "MaintCounts_TextBox"
        Me.MaintCounts_TextBox.Size = New System.Drawing.Size(21, 25)
        Me.MaintCounts_TextBox.TabIndex = 1120
        Me.MaintCounts_TextBox.Text = "_"
        '
        'Tool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 304)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TotalCount_TextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FastenStatus_Label)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.MaintCounts_TextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label_Ratio)
        Me.Controls.Add(Me.Label_Pole)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label_Q)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_RPM)
        Me.Controls.Add(Me.lab3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Tool"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tool-information"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label_Ratio As Label
    Friend WithEvents Label_Pole As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label_Q As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label_RPM As Label
    Friend WithEvents lab3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TotalCount_TextBox As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents FastenStatus_Label As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents MaintCounts_TextBox As Label
End Class
