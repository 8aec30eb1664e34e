<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EDIT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EDIT))
        Me.DataGridView_ReceivedData = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Load = New System.Windows.Forms.Button()
        CType(Me.DataGridView_ReceivedData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView_ReceivedData
        '
        Me.DataGridView_ReceivedData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_ReceivedData.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView_ReceivedData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_ReceivedData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView_ReceivedData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_ReceivedData.Location = New System.Drawing.Point(0, 56)
        Me.DataGridView_ReceivedData.Name = "DataGridView_ReceivedData"
        Me.DataGridView_ReceivedData.RowTemplate.Height = 27
        Me.DataGridView_ReceivedData.Size = New System.Drawing.Size(768, 457)
        Me.DataGridView_ReceivedData.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Screwdriver  Model"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Pole"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "RPM_Max"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "RPM_Min"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ratio"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Torque_Max(N.m)"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Torque_Min(N.m)"
        Me.Column7.Name = "Column7"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel18.Controls.Add(Me.Button_Save)
        Me.Panel18.Controls.Add(Me.Button_Load)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(768, 56)
        Me.Panel18.TabIndex = 117
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button_Save.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Save.Location = New System.Drawing.Point(106, 10)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(87, 43)
        Me.Button_Save.TabIndex = 87
        Me.Button_Save.Text = "SAVE"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Load
        '
        Me.Button_Load.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button_Load.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Load.Location = New System.Drawing.Point(12, 10)
        Me.Button_Load.Name = "Button_Load"
        Me.Button_Load.Size = New System.Drawing.Size(88, 43)
        Me.Button_Load.TabIndex = 86
        Me.Button_Load.Text = "Load"
        Me.Button_Load.UseVisualStyleBackColor = False
        '
        'EDIT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(768, 513)
        Me.Controls.Add(Me.DataGridView_ReceivedData)
        Me.Controls.Add(Me.Panel18)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EDIT"
        Me.Text = "Tool Manager"
        CType(Me.DataGridView_ReceivedData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView_ReceivedData As DataGridView
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Load As System.Windows.Forms.Button
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
End Class
