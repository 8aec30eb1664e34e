Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[0]")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[1]")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[2]")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[3]")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[4]")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[5]")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[6]")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[7]")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[8]")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tool", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[0]")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[1]")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[2]")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[3]")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[4]")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[5]")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[6]")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[7]")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[8]")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[9]")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[10]")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[11]")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[12]")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[13]")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[14]")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[15]")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[16]")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[17]")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Byte[18]")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("TAS", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29})
        Me.Clean = New System.Windows.Forms.Button()
        Me.label24 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.label27 = New System.Windows.Forms.Label()
        Me.label28 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.label29 = New System.Windows.Forms.Label()
        Me.STARTbutton = New System.Windows.Forms.Button()
        Me.StatusLabel7 = New System.Windows.Forms.Label()
        Me.label30 = New System.Windows.Forms.Label()
        Me.StatusLabel6 = New System.Windows.Forms.Label()
        Me.Sample_G = New System.Windows.Forms.GroupBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Backspace = New System.Windows.Forms.Button()
        Me.Repeat = New System.Windows.Forms.Button()
        Me.CountTxt = New System.Windows.Forms.Label()
        Me.lab9 = New System.Windows.Forms.Label()
        Me.label31 = New System.Windows.Forms.Label()
        Me.StatusLabel19 = New System.Windows.Forms.Label()
        Me.StatusLabel18 = New System.Windows.Forms.Label()
        Me.StatusLabel17 = New System.Windows.Forms.Label()
        Me.StatusLabel16 = New System.Windows.Forms.Label()
        Me.StatusLabel15 = New System.Windows.Forms.Label()
        Me.label37 = New System.Windows.Forms.Label()
        Me.label38 = New System.Windows.Forms.Label()
        Me.TMStorque10 = New System.Windows.Forms.TextBox()
        Me.TMStorque9 = New System.Windows.Forms.TextBox()
        Me.TMStorque8 = New System.Windows.Forms.TextBox()
        Me.TMStorque7 = New System.Windows.Forms.TextBox()
        Me.TMStorque6 = New System.Windows.Forms.TextBox()
        Me.CTDStorque10 = New System.Windows.Forms.TextBox()
        Me.CTDStorque9 = New System.Windows.Forms.TextBox()
        Me.CTDStorque8 = New System.Windows.Forms.TextBox()
        Me.CTDStorque7 = New System.Windows.Forms.TextBox()
        Me.CTDStorque6 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.StatusLabel14 = New System.Windows.Forms.Label()
        Me.StatusLabel13 = New System.Windows.Forms.Label()
        Me.StatusLabel12 = New System.Windows.Forms.Label()
        Me.StatusLabel11 = New System.Windows.Forms.Label()
        Me.StatusLabel10 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.TMStorque5 = New System.Windows.Forms.TextBox()
        Me.TMStorque4 = New System.Windows.Forms.TextBox()
        Me.TMStorque3 = New System.Windows.Forms.TextBox()
        Me.TMStorque2 = New System.Windows.Forms.TextBox()
        Me.TMStorque1 = New System.Windows.Forms.TextBox()
        Me.CTDStorque5 = New System.Windows.Forms.TextBox()
        Me.CTDStorque4 = New System.Windows.Forms.TextBox()
        Me.CTDStorque3 = New System.Windows.Forms.TextBox()
        Me.CTDStorque2 = New System.Windows.Forms.TextBox()
        Me.CTDStorque1 = New System.Windows.Forms.TextBox()
        Me.scalebox = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.StatusLabel8 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.serialPort2txt = New System.Windows.Forms.TextBox()
        Me.serialPort1txt = New System.Windows.Forms.TextBox()
        Me.serialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.FullScale = New System.Windows.Forms.CheckBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.BNKID2 = New System.Windows.Forms.TextBox()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Baudrate = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox_CommPort1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_CommPortStopBits = New System.Windows.Forms.ComboBox()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.ComboBox_CommPortDataBits = New System.Windows.Forms.ComboBox()
        Me.label21 = New System.Windows.Forms.Label()
        Me.ID_G = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.ComScale = New System.Windows.Forms.ComboBox()
        Me.SampleSize = New System.Windows.Forms.ComboBox()
        Me.BNKID1 = New System.Windows.Forms.TextBox()
        Me.ComboBox_CommPortStopBits2 = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.Excel_Button = New System.Windows.Forms.ToolStripButton()
        Me.Label_Language = New System.Windows.Forms.ToolStripLabel()
        Me.ComboBox_Language = New System.Windows.Forms.ToolStripComboBox()
        Me.ErrorTxt = New System.Windows.Forms.ToolStripLabel()
        Me.CMS_G = New System.Windows.Forms.GroupBox()
        Me.Unit_Label = New System.Windows.Forms.Label()
        Me.Unit_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.HideGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label_Ratio = New System.Windows.Forms.Label()
        Me.Label_Pole = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RadioButton1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ProgressSteps1 = New DevComponents.DotNetBar.ProgressSteps()
        Me.StepItem1 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem2 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem3 = New DevComponents.DotNetBar.StepItem()
        Me.Label_Q = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_RPM = New System.Windows.Forms.Label()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.KTM_G = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ComboBox_CommPort2 = New System.Windows.Forms.ComboBox()
        Me.MeterType = New System.Windows.Forms.ComboBox()
        Me.lab5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox_CommPortParity2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Baudrate2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_CommPortDataBits2 = New System.Windows.Forms.ComboBox()
        Me.CTDS_G = New System.Windows.Forms.GroupBox()
        Me.lab4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.buttonStart = New System.Windows.Forms.Button()
        Me.ComboBox_CommPortParity = New System.Windows.Forms.ComboBox()
        Me.ShortR = New System.Windows.Forms.Timer(Me.components)
        Me.one_sec = New System.Windows.Forms.Timer(Me.components)
        Me.STARTbuttonClick = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridView_ReceivedData = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Keep1000 = New System.Windows.Forms.Timer(Me.components)
        Me.DelayAllclean = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Timer_Min = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Me_close = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Label_Byte0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Byte8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.CMS_Byte0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte13 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte14 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte15 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte16 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte17 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CMS_Byte18 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer_Mult = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_SIO = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Max = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.KTM1000_D_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.add_data_KTM1000_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Auto_re_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Clear_Button = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Cal_Msg_Err_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Sam_Msg_Err_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ProgressBarX3 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Tab_Dynamic = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel10 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.Tab_WriteSlope = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button8 = New DevComponents.DotNetBar.ButtonX()
        Me.Button6 = New DevComponents.DotNetBar.ButtonX()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProgressBarX2 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.Tab_Slope = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Tab_Multiple = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Button5 = New DevComponents.DotNetBar.ButtonX()
        Me.Button7 = New DevComponents.DotNetBar.ButtonX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.Tab_Intercept = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ProgressBarX4 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Tab_Static = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.CYC_Intercept_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CYC_Slope_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CYC_Multiple_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CYC_SAVE_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CYC_Leave_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Tool_ID_Text = New System.Windows.Forms.TextBox()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.CYC_Dynamic_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CYC_Static_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.CYC_ID_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Wait_4s_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CYC_ResetMaintCount_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CYC_WriteSlope_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Mode86_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.FM_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.Cal_Start_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.MaintCounts_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TotalCounts_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.CYC_ResetTotalCount_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Button_P_RESET = New System.Windows.Forms.Button()
        Me.Sample_G.SuspendLayout()
        Me.ID_G.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.CMS_G.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        Me.HideGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KTM_G.SuspendLayout()
        Me.CTDS_G.SuspendLayout()
        CType(Me.DataGridView_ReceivedData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.SuperTabControlPanel10.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaintCounts_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalCounts_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Clean
        '
        Me.Clean.BackColor = System.Drawing.Color.Silver
        Me.Clean.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Clean.Location = New System.Drawing.Point(373, 10)
        Me.Clean.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Clean.Name = "Clean"
        Me.Clean.Size = New System.Drawing.Size(83, 27)
        Me.Clean.TabIndex = 17
        Me.Clean.Text = "Clear All"
        Me.Clean.UseVisualStyleBackColor = False
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label24.Location = New System.Drawing.Point(391, 434)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(41, 24)
        Me.label24.TabIndex = 102
        Me.label24.Text = "Kgf"
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label25.Location = New System.Drawing.Point(219, 326)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(41, 24)
        Me.label25.TabIndex = 101
        Me.label25.Text = "Kgf"
        Me.label25.Visible = False
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label26.Location = New System.Drawing.Point(219, 362)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(41, 24)
        Me.label26.TabIndex = 100
        Me.label26.Text = "Kgf"
        Me.label26.Visible = False
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label27.Location = New System.Drawing.Point(219, 398)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(41, 24)
        Me.label27.TabIndex = 99
        Me.label27.Text = "Kgf"
        Me.label27.Visible = False
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label28.Location = New System.Drawing.Point(219, 434)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(41, 24)
        Me.label28.TabIndex = 98
        Me.label28.Text = "Kgf"
        Me.label28.Visible = False
        '
        'StatusLabel1
        '
        Me.StatusLabel1.AutoSize = True
        Me.StatusLabel1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(-2, 11)
        Me.StatusLabel1.Name = "lab1"
        Me.StatusLabel1.Size = New System.Drawing.Size(79, 21)
        Me.StatusLabel1.TabIndex = 112
        Me.StatusLabel1.Text = "Operator"
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label29.Location = New System.Drawing.Point(391, 326)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(41, 24)
        Me.label29.TabIndex = 97
        Me.label29.Text = "Kgf"
        '
        'STARTbutton
        '
        Me.STARTbutton.BackColor = System.Drawing.Color.Silver
        Me.STARTbutton.Font = New System.Drawing.Font("微軟正黑體", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.STARTbutton.Location = New System.Drawing.Point(338, 15)
        Me.STARTbutton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.STARTbutton.Name = "STARTbutton"
        Me.STARTbutton.Size = New System.Drawing.Size(85, 51)
        Me.STARTbutton.TabIndex = 135
        Me.STARTbutton.Text = "START"
        Me.STARTbutton.UseVisualStyleBackColor = False
        '
        'StatusLabel7
        '
        Me.StatusLabel7.AutoSize = True
        Me.StatusLabel7.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel7.Location = New System.Drawing.Point(138, 37)
        Me.StatusLabel7.Name = "lab7"
        Me.StatusLabel7.Size = New System.Drawing.Size(124, 17)
        Me.StatusLabel7.TabIndex = 135
        Me.StatusLabel7.Text = "Calibration Torque"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label30.Location = New System.Drawing.Point(391, 362)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(41, 24)
        Me.label30.TabIndex = 96
        Me.label30.Text = "Kgf"
        '
        'StatusLabel6
        '
        Me.StatusLabel6.AutoSize = True
        Me.StatusLabel6.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel6.Location = New System.Drawing.Point(8, 34)
        Me.StatusLabel6.Name = "lab6"
        Me.StatusLabel6.Size = New System.Drawing.Size(80, 17)
        Me.StatusLabel6.TabIndex = 135
        Me.StatusLabel6.Text = "Sample size"
        '
        'Sample_G
        '
        Me.Sample_G.BackColor = System.Drawing.Color.White
        Me.Sample_G.Controls.Add(Me.Button_Save)
        Me.Sample_G.Controls.Add(Me.CheckBox2)
        Me.Sample_G.Controls.Add(Me.Button3)
        Me.Sample_G.Controls.Add(Me.Label2)
        Me.Sample_G.Controls.Add(Me.Backspace)
        Me.Sample_G.Controls.Add(Me.Repeat)
        Me.Sample_G.Controls.Add(Me.CountTxt)
        Me.Sample_G.Controls.Add(Me.lab9)
        Me.Sample_G.Controls.Add(Me.Clean)
        Me.Sample_G.Controls.Add(Me.label24)
        Me.Sample_G.Controls.Add(Me.label25)
        Me.Sample_G.Controls.Add(Me.label26)
        Me.Sample_G.Controls.Add(Me.label27)
        Me.Sample_G.Controls.Add(Me.label28)
        Me.Sample_G.Controls.Add(Me.label29)
        Me.Sample_G.Controls.Add(Me.label30)
        Me.Sample_G.Controls.Add(Me.label31)
        Me.Sample_G.Controls.Add(Me.StatusLabel19)
        Me.Sample_G.Controls.Add(Me.StatusLabel18)
        Me.Sample_G.Controls.Add(Me.StatusLabel17)
        Me.Sample_G.Controls.Add(Me.StatusLabel16)
        Me.Sample_G.Controls.Add(Me.StatusLabel15)
        Me.Sample_G.Controls.Add(Me.label37)
        Me.Sample_G.Controls.Add(Me.label38)
        Me.Sample_G.Controls.Add(Me.TMStorque10)
        Me.Sample_G.Controls.Add(Me.TMStorque9)
        Me.Sample_G.Controls.Add(Me.TMStorque8)
        Me.Sample_G.Controls.Add(Me.TMStorque7)
        Me.Sample_G.Controls.Add(Me.TMStorque6)
        Me.Sample_G.Controls.Add(Me.CTDStorque10)
        Me.Sample_G.Controls.Add(Me.CTDStorque9)
        Me.Sample_G.Controls.Add(Me.CTDStorque8)
        Me.Sample_G.Controls.Add(Me.CTDStorque7)
        Me.Sample_G.Controls.Add(Me.CTDStorque6)
        Me.Sample_G.Controls.Add(Me.CheckBox1)
        Me.Sample_G.Controls.Add(Me.label20)
        Me.Sample_G.Controls.Add(Me.label19)
        Me.Sample_G.Controls.Add(Me.label18)
        Me.Sample_G.Controls.Add(Me.label17)
        Me.Sample_G.Controls.Add(Me.label16)
        Me.Sample_G.Controls.Add(Me.label15)
        Me.Sample_G.Controls.Add(Me.label14)
        Me.Sample_G.Controls.Add(Me.label13)
        Me.Sample_G.Controls.Add(Me.StatusLabel14)
        Me.Sample_G.Controls.Add(Me.StatusLabel13)
        Me.Sample_G.Controls.Add(Me.StatusLabel12)
        Me.Sample_G.Controls.Add(Me.StatusLabel11)
        Me.Sample_G.Controls.Add(Me.StatusLabel10)
        Me.Sample_G.Controls.Add(Me.label1)
        Me.Sample_G.Controls.Add(Me.label5)
        Me.Sample_G.Controls.Add(Me.TMStorque5)
        Me.Sample_G.Controls.Add(Me.TMStorque4)
        Me.Sample_G.Controls.Add(Me.TMStorque3)
        Me.Sample_G.Controls.Add(Me.TMStorque2)
        Me.Sample_G.Controls.Add(Me.TMStorque1)
        Me.Sample_G.Controls.Add(Me.CTDStorque5)
        Me.Sample_G.Controls.Add(Me.CTDStorque4)
        Me.Sample_G.Controls.Add(Me.CTDStorque3)
        Me.Sample_G.Controls.Add(Me.CTDStorque2)
        Me.Sample_G.Controls.Add(Me.CTDStorque1)
        Me.Sample_G.Controls.Add(Me.scalebox)
        Me.Sample_G.Controls.Add(Me.label10)
        Me.Sample_G.Controls.Add(Me.label9)
        Me.Sample_G.Controls.Add(Me.StatusLabel8)
        Me.Sample_G.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sample_G.Enabled = False
        Me.Sample_G.Location = New System.Drawing.Point(0, 77)
        Me.Sample_G.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sample_G.Name = "Sample_G"
        Me.Sample_G.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sample_G.Size = New System.Drawing.Size(557, 494)
        Me.Sample_G.TabIndex = 148
        Me.Sample_G.TabStop = False
        Me.Sample_G.Text = "Sample"
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.Silver
        Me.Button_Save.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Save.Location = New System.Drawing.Point(286, 40)
        Me.Button_Save.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(84, 26)
        Me.Button_Save.TabIndex = 110
        Me.Button_Save.Text = "Save"
        Me.Button_Save.UseVisualStyleBackColor = False
        Me.Button_Save.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(210, 49)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 20)
        Me.CheckBox2.TabIndex = 109
        Me.CheckBox2.Text = "WaitSave"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Font = New System.Drawing.Font("微軟正黑體", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button3.Location = New System.Drawing.Point(286, 10)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 27)
        Me.Button3.TabIndex = 108
        Me.Button3.Text = "Manual"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(185, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 24)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "0"
        '
        'Backspace
        '
        Me.Backspace.BackColor = System.Drawing.Color.Silver
        Me.Backspace.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Backspace.Location = New System.Drawing.Point(286, 40)
        Me.Backspace.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Backspace.Name = "Backspace"
        Me.Backspace.Size = New System.Drawing.Size(83, 27)
        Me.Backspace.TabIndex = 106
        Me.Backspace.Text = "Backspace"
        Me.Backspace.UseVisualStyleBackColor = False
        Me.Backspace.Visible = False
        '
        'Repeat
        '
        Me.Repeat.BackColor = System.Drawing.Color.Silver
        Me.Repeat.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Repeat.Location = New System.Drawing.Point(374, 40)
        Me.Repeat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Repeat.Name = "Repeat"
        Me.Repeat.Size = New System.Drawing.Size(82, 26)
        Me.Repeat.TabIndex = 105
        Me.Repeat.Text = "Undo"
        Me.Repeat.UseVisualStyleBackColor = False
        '
        'CountTxt
        '
        Me.CountTxt.AutoSize = True
        Me.CountTxt.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CountTxt.Location = New System.Drawing.Point(72, 71)
        Me.CountTxt.Name = "CountTxt"
        Me.CountTxt.Size = New System.Drawing.Size(21, 24)
        Me.CountTxt.TabIndex = 104
        Me.CountTxt.Text = "0"
        '
        'lab9
        '
        Me.lab9.AutoSize = True
        Me.lab9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lab9.Location = New System.Drawing.Point(6, 71)
        Me.lab9.Name = "lab9"
        Me.lab9.Size = New System.Drawing.Size(71, 24)
        Me.lab9.TabIndex = 103
        Me.lab9.Text = "Count:"
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label31.Location = New System.Drawing.Point(391, 398)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(41, 24)
        Me.label31.TabIndex = 95
        Me.label31.Text = "Kgf"
        '
        'StatusLabel19
        '
        Me.StatusLabel19.AutoSize = True
        Me.StatusLabel19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel19.Location = New System.Drawing.Point(7, 434)
        Me.StatusLabel19.Name = "lab19"
        Me.StatusLabel19.Size = New System.Drawing.Size(100, 24)
        Me.StatusLabel19.TabIndex = 94
        Me.StatusLabel19.Text = "Sample10"
        '
        'StatusLabel18
        '
        Me.StatusLabel18.AutoSize = True
        Me.StatusLabel18.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel18.Location = New System.Drawing.Point(7, 398)
        Me.StatusLabel18.Name = "lab18"
        Me.StatusLabel18.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel18.TabIndex = 93
        Me.StatusLabel18.Text = "Sample9"
        '
        'StatusLabel17
        '
        Me.StatusLabel17.AutoSize = True
        Me.StatusLabel17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel17.Location = New System.Drawing.Point(7, 362)
        Me.StatusLabel17.Name = "lab17"
        Me.StatusLabel17.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel17.TabIndex = 92
        Me.StatusLabel17.Text = "Sample8"
        '
        'StatusLabel16
        '
        Me.StatusLabel16.AutoSize = True
        Me.StatusLabel16.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel16.Location = New System.Drawing.Point(7, 326)
        Me.StatusLabel16.Name = "lab16"
        Me.StatusLabel16.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel16.TabIndex = 91
        Me.StatusLabel16.Text = "Sample7"
        '
        'StatusLabel15
        '
        Me.StatusLabel15.AutoSize = True
        Me.StatusLabel15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel15.Location = New System.Drawing.Point(7, 287)
        Me.StatusLabel15.Name = "lab15"
        Me.StatusLabel15.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel15.TabIndex = 90
        Me.StatusLabel15.Text = "Sample6"
        '
        'label37
        '
        Me.label37.AutoSize = True
        Me.label37.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label37.Location = New System.Drawing.Point(391, 287)
        Me.label37.Name = "label37"
        Me.label37.Size = New System.Drawing.Size(41, 24)
        Me.label37.TabIndex = 89
        Me.label37.Text = "Kgf"
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label38.Location = New System.Drawing.Point(219, 287)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(41, 24)
        Me.label38.TabIndex = 88
        Me.label38.Text = "Kgf"
        Me.label38.Visible = False
        '
        'TMStorque10
        '
        Me.TMStorque10.BackColor = System.Drawing.Color.Black
        Me.TMStorque10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque10.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque10.Location = New System.Drawing.Point(273, 430)
        Me.TMStorque10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque10.Multiline = True
        Me.TMStorque10.Name = "TMStorque10"
        Me.TMStorque10.ReadOnly = True
        Me.TMStorque10.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque10.TabIndex = 87
        Me.TMStorque10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque9
        '
        Me.TMStorque9.BackColor = System.Drawing.Color.Black
        Me.TMStorque9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque9.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque9.Location = New System.Drawing.Point(273, 393)
        Me.TMStorque9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque9.Multiline = True
        Me.TMStorque9.Name = "TMStorque9"
        Me.TMStorque9.ReadOnly = True
        Me.TMStorque9.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque9.TabIndex = 86
        Me.TMStorque9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque8
        '
        Me.TMStorque8.BackColor = System.Drawing.Color.Black
        Me.TMStorque8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque8.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque8.Location = New System.Drawing.Point(273, 357)
        Me.TMStorque8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque8.Multiline = True
        Me.TMStorque8.Name = "TMStorque8"
        Me.TMStorque8.ReadOnly = True
        Me.TMStorque8.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque8.TabIndex = 85
        Me.TMStorque8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque7
        '
        Me.TMStorque7.BackColor = System.Drawing.Color.Black
        Me.TMStorque7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque7.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque7.Location = New System.Drawing.Point(273, 321)
        Me.TMStorque7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque7.Multiline = True
        Me.TMStorque7.Name = "TMStorque7"
        Me.TMStorque7.ReadOnly = True
        Me.TMStorque7.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque7.TabIndex = 84
        Me.TMStorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque6
        '
        Me.TMStorque6.BackColor = System.Drawing.Color.Black
        Me.TMStorque6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque6.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque6.Location = New System.Drawing.Point(273, 282)
        Me.TMStorque6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque6.Multiline = True
        Me.TMStorque6.Name = "TMStorque6"
        Me.TMStorque6.ReadOnly = True
        Me.TMStorque6.Size = New System.Drawing.Size(98, 32)
        Me.TMStorque6.TabIndex = 83
        Me.TMStorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque10
        '
        Me.CTDStorque10.BackColor = System.Drawing.Color.Black
        Me.CTDStorque10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque10.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque10.Location = New System.Drawing.Point(108, 430)
        Me.CTDStorque10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque10.Multiline = True
        Me.CTDStorque10.Name = "CTDStorque10"
        Me.CTDStorque10.ReadOnly = True
        Me.CTDStorque10.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque10.TabIndex = 82
        Me.CTDStorque10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque9
        '
        Me.CTDStorque9.BackColor = System.Drawing.Color.Black
        Me.CTDStorque9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque9.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque9.Location = New System.Drawing.Point(108, 393)
        Me.CTDStorque9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque9.Multiline = True
        Me.CTDStorque9.Name = "CTDStorque9"
        Me.CTDStorque9.ReadOnly = True
        Me.CTDStorque9.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque9.TabIndex = 81
        Me.CTDStorque9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque8
        '
        Me.CTDStorque8.BackColor = System.Drawing.Color.Black
        Me.CTDStorque8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque8.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque8.Location = New System.Drawing.Point(108, 357)
        Me.CTDStorque8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque8.Multiline = True
        Me.CTDStorque8.Name = "CTDStorque8"
        Me.CTDStorque8.ReadOnly = True
        Me.CTDStorque8.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque8.TabIndex = 80
        Me.CTDStorque8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque7
        '
        Me.CTDStorque7.BackColor = System.Drawing.Color.Black
        Me.CTDStorque7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque7.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque7.Location = New System.Drawing.Point(108, 321)
        Me.CTDStorque7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque7.Multiline = True
        Me.CTDStorque7.Name = "CTDStorque7"
        Me.CTDStorque7.ReadOnly = True
        Me.CTDStorque7.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque7.TabIndex = 79
        Me.CTDStorque7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque6
        '
        Me.CTDStorque6.BackColor = System.Drawing.Color.Black
        Me.CTDStorque6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque6.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque6.Location = New System.Drawing.Point(108, 282)
        Me.CTDStorque6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque6.Multiline = True
        Me.CTDStorque6.Name = "CTDStorque6"
        Me.CTDStorque6.ReadOnly = True
        Me.CTDStorque6.Size = New System.Drawing.Size(98, 32)
        Me.CTDStorque6.TabIndex = 78
        Me.CTDStorque6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(211, 19)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(56, 20)
        Me.CheckBox1.TabIndex = 76
        Me.CheckBox1.Text = "Auto"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label20.Location = New System.Drawing.Point(391, 250)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(41, 24)
        Me.label20.TabIndex = 68
        Me.label20.Text = "Kgf"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label19.Location = New System.Drawing.Point(219, 142)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(41, 24)
        Me.label19.TabIndex = 67
        Me.label19.Text = "Kgf"
        Me.label19.Visible = False
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label18.Location = New System.Drawing.Point(219, 178)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(41, 24)
        Me.label18.TabIndex = 66
        Me.label18.Text = "Kgf"
        Me.label18.Visible = False
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label17.Location = New System.Drawing.Point(219, 214)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(41, 24)
        Me.label17.TabIndex = 65
        Me.label17.Text = "Kgf"
        Me.label17.Visible = False
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label16.Location = New System.Drawing.Point(219, 250)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(41, 24)
        Me.label16.TabIndex = 64
        Me.label16.Text = "Kgf"
        Me.label16.Visible = False
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label15.Location = New System.Drawing.Point(391, 142)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(41, 24)
        Me.label15.TabIndex = 63
        Me.label15.Text = "Kgf"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label14.Location = New System.Drawing.Point(391, 182)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(41, 24)
        Me.label14.TabIndex = 62
        Me.label14.Text = "Kgf"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label13.Location = New System.Drawing.Point(391, 214)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(41, 24)
        Me.label13.TabIndex = 61
        Me.label13.Text = "Kgf"
        '
        'StatusLabel14
        '
        Me.StatusLabel14.AutoSize = True
        Me.StatusLabel14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel14.Location = New System.Drawing.Point(7, 250)
        Me.StatusLabel14.Name = "lab14"
        Me.StatusLabel14.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel14.TabIndex = 60
        Me.StatusLabel14.Text = "Sample5"
        '
        'StatusLabel13
        '
        Me.StatusLabel13.AutoSize = True
        Me.StatusLabel13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel13.Location = New System.Drawing.Point(7, 214)
        Me.StatusLabel13.Name = "lab13"
        Me.StatusLabel13.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel13.TabIndex = 59
        Me.StatusLabel13.Text = "Sample4"
        '
        'StatusLabel12
        '
        Me.StatusLabel12.AutoSize = True
        Me.StatusLabel12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel12.Location = New System.Drawing.Point(7, 178)
        Me.StatusLabel12.Name = "lab12"
        Me.StatusLabel12.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel12.TabIndex = 58
        Me.StatusLabel12.Text = "Sample3"
        '
        'StatusLabel11
        '
        Me.StatusLabel11.AutoSize = True
        Me.StatusLabel11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel11.Location = New System.Drawing.Point(7, 142)
        Me.StatusLabel11.Name = "lab11"
        Me.StatusLabel11.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel11.TabIndex = 57
        Me.StatusLabel11.Text = "Sample2"
        '
        'StatusLabel10
        '
        Me.StatusLabel10.AutoSize = True
        Me.StatusLabel10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel10.Location = New System.Drawing.Point(7, 106)
        Me.StatusLabel10.Name = "lab10"
        Me.StatusLabel10.Size = New System.Drawing.Size(89, 24)
        Me.StatusLabel10.TabIndex = 56
        Me.StatusLabel10.Text = "Sample1"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label1.Location = New System.Drawing.Point(391, 103)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(41, 24)
        Me.label1.TabIndex = 55
        Me.label1.Text = "Kgf"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label5.Location = New System.Drawing.Point(219, 103)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(41, 24)
        Me.label5.TabIndex = 54
        Me.label5.Text = "Kgf"
        Me.label5.Visible = False
        '
        'TMStorque5
        '
        Me.TMStorque5.BackColor = System.Drawing.Color.Black
        Me.TMStorque5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque5.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque5.Location = New System.Drawing.Point(273, 246)
        Me.TMStorque5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque5.Multiline = True
        Me.TMStorque5.Name = "TMStorque5"
        Me.TMStorque5.ReadOnly = True
        Me.TMStorque5.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque5.TabIndex = 52
        Me.TMStorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque4
        '
        Me.TMStorque4.BackColor = System.Drawing.Color.Black
        Me.TMStorque4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque4.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque4.Location = New System.Drawing.Point(273, 209)
        Me.TMStorque4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque4.Multiline = True
        Me.TMStorque4.Name = "TMStorque4"
        Me.TMStorque4.ReadOnly = True
        Me.TMStorque4.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque4.TabIndex = 51
        Me.TMStorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque3
        '
        Me.TMStorque3.BackColor = System.Drawing.Color.Black
        Me.TMStorque3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque3.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque3.Location = New System.Drawing.Point(273, 173)
        Me.TMStorque3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque3.Multiline = True
        Me.TMStorque3.Name = "TMStorque3"
        Me.TMStorque3.ReadOnly = True
        Me.TMStorque3.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque3.TabIndex = 50
        Me.TMStorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque2
        '
        Me.TMStorque2.BackColor = System.Drawing.Color.Black
        Me.TMStorque2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque2.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque2.Location = New System.Drawing.Point(273, 137)
        Me.TMStorque2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque2.Multiline = True
        Me.TMStorque2.Name = "TMStorque2"
        Me.TMStorque2.ReadOnly = True
        Me.TMStorque2.Size = New System.Drawing.Size(98, 30)
        Me.TMStorque2.TabIndex = 49
        Me.TMStorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMStorque1
        '
        Me.TMStorque1.BackColor = System.Drawing.Color.Black
        Me.TMStorque1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TMStorque1.ForeColor = System.Drawing.Color.Yellow
        Me.TMStorque1.Location = New System.Drawing.Point(273, 98)
        Me.TMStorque1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TMStorque1.Multiline = True
        Me.TMStorque1.Name = "TMStorque1"
        Me.TMStorque1.ReadOnly = True
        Me.TMStorque1.Size = New System.Drawing.Size(98, 32)
        Me.TMStorque1.TabIndex = 48
        Me.TMStorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque5
        '
        Me.CTDStorque5.BackColor = System.Drawing.Color.Black
        Me.CTDStorque5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque5.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque5.Location = New System.Drawing.Point(108, 246)
        Me.CTDStorque5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque5.Multiline = True
        Me.CTDStorque5.Name = "CTDStorque5"
        Me.CTDStorque5.ReadOnly = True
        Me.CTDStorque5.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque5.TabIndex = 47
        Me.CTDStorque5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque4
        '
        Me.CTDStorque4.BackColor = System.Drawing.Color.Black
        Me.CTDStorque4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque4.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque4.Location = New System.Drawing.Point(108, 209)
        Me.CTDStorque4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque4.Multiline = True
        Me.CTDStorque4.Name = "CTDStorque4"
        Me.CTDStorque4.ReadOnly = True
        Me.CTDStorque4.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque4.TabIndex = 46
        Me.CTDStorque4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque3
        '
        Me.CTDStorque3.BackColor = System.Drawing.Color.Black
        Me.CTDStorque3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque3.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque3.Location = New System.Drawing.Point(108, 173)
        Me.CTDStorque3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque3.Multiline = True
        Me.CTDStorque3.Name = "CTDStorque3"
        Me.CTDStorque3.ReadOnly = True
        Me.CTDStorque3.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque3.TabIndex = 45
        Me.CTDStorque3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque2
        '
        Me.CTDStorque2.BackColor = System.Drawing.Color.Black
        Me.CTDStorque2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque2.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque2.Location = New System.Drawing.Point(108, 137)
        Me.CTDStorque2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque2.Multiline = True
        Me.CTDStorque2.Name = "CTDStorque2"
        Me.CTDStorque2.ReadOnly = True
        Me.CTDStorque2.Size = New System.Drawing.Size(98, 30)
        Me.CTDStorque2.TabIndex = 44
        Me.CTDStorque2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CTDStorque1
        '
        Me.CTDStorque1.BackColor = System.Drawing.Color.Black
        Me.CTDStorque1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CTDStorque1.ForeColor = System.Drawing.Color.Yellow
        Me.CTDStorque1.Location = New System.Drawing.Point(108, 98)
        Me.CTDStorque1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CTDStorque1.Multiline = True
        Me.CTDStorque1.Name = "CTDStorque1"
        Me.CTDStorque1.ReadOnly = True
        Me.CTDStorque1.Size = New System.Drawing.Size(98, 32)
        Me.CTDStorque1.TabIndex = 43
        Me.CTDStorque1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'scalebox
        '
        Me.scalebox.BackColor = System.Drawing.Color.Black
        Me.scalebox.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.scalebox.ForeColor = System.Drawing.Color.Yellow
        Me.scalebox.Location = New System.Drawing.Point(108, 18)
        Me.scalebox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.scalebox.Multiline = True
        Me.scalebox.Name = "scalebox"
        Me.scalebox.ReadOnly = True
        Me.scalebox.Size = New System.Drawing.Size(98, 38)
        Me.scalebox.TabIndex = 42
        Me.scalebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label10.Location = New System.Drawing.Point(130, 71)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(48, 24)
        Me.label10.TabIndex = 40
        Me.label10.Text = "TCG"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label9.Location = New System.Drawing.Point(254, 71)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(136, 24)
        Me.label9.TabIndex = 39
        Me.label9.Text = "Torque meter"
        '
        'StatusLabel8
        '
        Me.StatusLabel8.AutoSize = True
        Me.StatusLabel8.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel8.Location = New System.Drawing.Point(7, 22)
        Me.StatusLabel8.Name = "lab8"
        Me.StatusLabel8.Size = New System.Drawing.Size(108, 35)
        Me.StatusLabel8.TabIndex = 11
        Me.StatusLabel8.Text = "Torque"
        '
        'ListBox2
        '
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Location = New System.Drawing.Point(2, 106)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(293, 64)
        Me.ListBox2.TabIndex = 150
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(2, 17)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(293, 64)
        Me.ListBox1.TabIndex = 149
        '
        'serialPort2txt
        '
        Me.serialPort2txt.Dock = System.Windows.Forms.DockStyle.Top
        Me.serialPort2txt.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.serialPort2txt.Location = New System.Drawing.Point(2, 170)
        Me.serialPort2txt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.serialPort2txt.MaxLength = 10
        Me.serialPort2txt.Name = "serialPort2txt"
        Me.serialPort2txt.Size = New System.Drawing.Size(293, 25)
        Me.serialPort2txt.TabIndex = 152
        Me.serialPort2txt.Text = "00000"
        '
        'serialPort1txt
        '
        Me.serialPort1txt.Dock = System.Windows.Forms.DockStyle.Top
        Me.serialPort1txt.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.serialPort1txt.Location = New System.Drawing.Point(2, 81)
        Me.serialPort1txt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.serialPort1txt.MaxLength = 10
        Me.serialPort1txt.Name = "serialPort1txt"
        Me.serialPort1txt.Size = New System.Drawing.Size(293, 25)
        Me.serialPort1txt.TabIndex = 151
        '
        'serialPort2
        '
        Me.serialPort2.BaudRate = 19200
        Me.serialPort2.DtrEnable = True
        Me.serialPort2.Handshake = System.IO.Ports.Handshake.RequestToSendXOnXOff
        Me.serialPort2.RtsEnable = True
        Me.serialPort2.WriteTimeout = 20000
        '
        'FullScale
        '
        Me.FullScale.AutoSize = True
        Me.FullScale.Checked = True
        Me.FullScale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FullScale.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FullScale.Location = New System.Drawing.Point(435, 18)
        Me.FullScale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FullScale.Name = "FullScale"
        Me.FullScale.Size = New System.Drawing.Size(78, 20)
        Me.FullScale.TabIndex = 136
        Me.FullScale.Text = "Full scale"
        Me.FullScale.UseVisualStyleBackColor = True
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label22.Location = New System.Drawing.Point(386, 38)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(16, 19)
        Me.label22.TabIndex = 140
        Me.label22.Text = "-"
        '
        'BNKID2
        '
        Me.BNKID2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BNKID2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BNKID2.Location = New System.Drawing.Point(622, 35)
        Me.BNKID2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BNKID2.MaxLength = 10
        Me.BNKID2.Name = "BNKID2"
        Me.BNKID2.Size = New System.Drawing.Size(19, 25)
        Me.BNKID2.TabIndex = 132
        Me.BNKID2.Visible = False
        '
        'StatusLabel3
        '
        Me.StatusLabel3.AutoSize = True
        Me.StatusLabel3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel3.Location = New System.Drawing.Point(-2, 110)
        Me.StatusLabel3.Name = "lab3"
        Me.StatusLabel3.Size = New System.Drawing.Size(91, 21)
        Me.StatusLabel3.TabIndex = 116
        Me.StatusLabel3.Text = "RPM(L/H):"
        '
        'button2
        '
        Me.button2.BackColor = System.Drawing.Color.Red
        Me.button2.Font = New System.Drawing.Font("微軟正黑體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.button2.Location = New System.Drawing.Point(231, 394)
        Me.button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(62, 23)
        Me.button2.TabIndex = 118
        Me.button2.Text = "SET"
        Me.button2.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"BNK203:0.2-3.5(kgf.cm)", "BNK203LS5:0.2-3.5(kgf.cm)", "BNK203LS6:0.2-3.5(kgf.cm)", "BNK203LS7:0.2-3.5(kgf.cm)", "BNK207:0.5-7(kgf.cm)", "BNK210:1-10(kgf.cm)", "BNK212:2-12(kgf.cm)", "BNK512:1.5-12(kgf.cm)", "BNK512F:1.5-12(kgf.cm)", "BNK517F:3-17(kgf.cm)", "BNK519:3-19(kgf.cm)", "BNK519LS5:3-19(kgf.cm)", "BNK730:10-30(kgf.cm)", "BNK722F:5-22(kgf.cm)", "BNK830:10-30(kgf.cm)", "BNK830F:10-30(kgf.cm)", "BNK830LS2:10-30(kgf.cm)", "BNK850:20-50(kgf.cm)", "BNK850LMB:20-50(kgf.cm)", "BNK960:20-60(kgf.cm)", "BNK960F:20-60(kgf.cm)", "BNK990:30-90(kgf.cm)", "BNK9120:60-120(kgf.cm)", "RBNK60:20-60(kgf.cm)", "RBNK90:30-90(kgf.cm)", "RBNK120:40-120(kgf.cm)", "RBNK120F:40-120(kgf.cm)", "RBNK180:60-180(kgf.cm)", "RBNK180F:60-180(kgf.cm)", "RBNK250:80-250(kgf.cm)", "RBNK350:120-350(kgf.cm)", "RBNK500:200-500(kgf.cm)", "TBNK20:3-20(kgf.cm)", "TBNK30:8-30(kgf.cm)", "TBNK50:20-50(kgf.cm)", "TBNK60:20-60(kgf.cm)", "TBNK90:30-90(kgf.cm)", "TBNK120:40-120(kgf.cm)", "TBNK180:60-180(kgf.cm)", "TBNK25LF:8-25(kgf.cm)", "SKD-BNK203LS19(kgf.cm)", "SKD-BNK207LS5(kgf.cm)", "SKD-BNK850LS2(kgf.cm)"})
        Me.ComboBox1.Location = New System.Drawing.Point(112, 39)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(163, 20)
        Me.ComboBox1.TabIndex = 114
        '
        'ComboBox_Baudrate
        '
        Me.ComboBox_Baudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Baudrate.FormattingEnabled = True
        Me.ComboBox_Baudrate.Items.AddRange(New Object() {"115200", "57600", "38400", "19200", "9600", "4800", "2400", "1200"})
        Me.ComboBox_Baudrate.Location = New System.Drawing.Point(79, 15)
        Me.ComboBox_Baudrate.Name = "ComboBox_Baudrate"
        Me.ComboBox_Baudrate.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_Baudrate.TabIndex = 120
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(112, 11)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(163, 22)
        Me.TextBox1.TabIndex = 115
        '
        'ComboBox_CommPort1
        '
        Me.ComboBox_CommPort1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPort1.FormattingEnabled = True
        Me.ComboBox_CommPort1.Location = New System.Drawing.Point(7, 15)
        Me.ComboBox_CommPort1.Name = "ComboBox_CommPort1"
        Me.ComboBox_CommPort1.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_CommPort1.TabIndex = 119
        '
        'ComboBox_CommPortStopBits
        '
        Me.ComboBox_CommPortStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortStopBits.FormattingEnabled = True
        Me.ComboBox_CommPortStopBits.Items.AddRange(New Object() {"0", "1", "2"})
        Me.ComboBox_CommPortStopBits.Location = New System.Drawing.Point(245, 15)
        Me.ComboBox_CommPortStopBits.Name = "ComboBox_CommPortStopBits"
        Me.ComboBox_CommPortStopBits.Size = New System.Drawing.Size(32, 20)
        Me.ComboBox_CommPortStopBits.TabIndex = 123
        '
        'StatusLabel2
        '
        Me.StatusLabel2.AutoSize = True
        Me.StatusLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(-2, 34)
        Me.StatusLabel2.Name = "lab2"
        Me.StatusLabel2.Size = New System.Drawing.Size(82, 34)
        Me.StatusLabel2.TabIndex = 113
        Me.StatusLabel2.Text = "Screwdriver" & vbCrLf & "Model"
        '
        'ComboBox_CommPortDataBits
        '
        Me.ComboBox_CommPortDataBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortDataBits.FormattingEnabled = True
        Me.ComboBox_CommPortDataBits.Items.AddRange(New Object() {"8", "7", "6", "5", "4"})
        Me.ComboBox_CommPortDataBits.Location = New System.Drawing.Point(203, 15)
        Me.ComboBox_CommPortDataBits.Name = "ComboBox_CommPortDataBits"
        Me.ComboBox_CommPortDataBits.Size = New System.Drawing.Size(37, 20)
        Me.ComboBox_CommPortDataBits.TabIndex = 122
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.label21.Location = New System.Drawing.Point(308, 35)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(74, 24)
        Me.label21.TabIndex = 130
        Me.label21.Text = "SKD ID"
        '
        'ID_G
        '
        Me.ID_G.BackColor = System.Drawing.Color.White
        Me.ID_G.Controls.Add(Me.CheckBox4)
        Me.ID_G.Controls.Add(Me.ComScale)
        Me.ID_G.Controls.Add(Me.STARTbutton)
        Me.ID_G.Controls.Add(Me.FullScale)
        Me.ID_G.Controls.Add(Me.StatusLabel7)
        Me.ID_G.Controls.Add(Me.SampleSize)
        Me.ID_G.Controls.Add(Me.StatusLabel6)
        Me.ID_G.Dock = System.Windows.Forms.DockStyle.Top
        Me.ID_G.Enabled = False
        Me.ID_G.Location = New System.Drawing.Point(0, 0)
        Me.ID_G.Margin = New System.Windows.Forms.Padding(2)
        Me.ID_G.Name = "ID_G"
        Me.ID_G.Padding = New System.Windows.Forms.Padding(2)
        Me.ID_G.Size = New System.Drawing.Size(557, 77)
        Me.ID_G.TabIndex = 147
        Me.ID_G.TabStop = False
        Me.ID_G.Text = "ID"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(435, 49)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(82, 16)
        Me.CheckBox4.TabIndex = 111
        Me.CheckBox4.Text = "Get Mode80"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'ComScale
        '
        Me.ComScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComScale.FormattingEnabled = True
        Me.ComScale.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComScale.Location = New System.Drawing.Point(269, 34)
        Me.ComScale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComScale.MaxDropDownItems = 12
        Me.ComScale.Name = "ComScale"
        Me.ComScale.Size = New System.Drawing.Size(63, 20)
        Me.ComScale.TabIndex = 137
        Me.ComScale.TabStop = False
        '
        'SampleSize
        '
        Me.SampleSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SampleSize.FormattingEnabled = True
        Me.SampleSize.Items.AddRange(New Object() {"5", "10"})
        Me.SampleSize.Location = New System.Drawing.Point(96, 36)
        Me.SampleSize.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SampleSize.MaxDropDownItems = 12
        Me.SampleSize.Name = "SampleSize"
        Me.SampleSize.Size = New System.Drawing.Size(37, 20)
        Me.SampleSize.TabIndex = 135
        Me.SampleSize.TabStop = False
        '
        'BNKID1
        '
        Me.BNKID1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BNKID1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.BNKID1.Location = New System.Drawing.Point(415, 35)
        Me.BNKID1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BNKID1.MaxLength = 20
        Me.BNKID1.Name = "BNKID1"
        Me.BNKID1.Size = New System.Drawing.Size(179, 25)
        Me.BNKID1.TabIndex = 131
        Me.BNKID1.Text = "                                                                                                                               "
        Me.BNKID1.Visible = False
        '
        'ComboBox_CommPortStopBits2
        '
        Me.ComboBox_CommPortStopBits2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortStopBits2.FormattingEnabled = True
        Me.ComboBox_CommPortStopBits2.Items.AddRange(New Object() {"0", "1", "2"})
        Me.ComboBox_CommPortStopBits2.Location = New System.Drawing.Point(245, 15)
        Me.ComboBox_CommPortStopBits2.Name = "ComboBox_CommPortStopBits2"
        Me.ComboBox_CommPortStopBits2.Size = New System.Drawing.Size(32, 20)
        Me.ComboBox_CommPortStopBits2.TabIndex = 123
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.Excel_Button, Me.Label_Language, Me.ComboBox_Language, Me.ErrorTxt})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1284, 27)
        Me.ToolStrip1.TabIndex = 146
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton1.Text = "Save"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2.Text = "Load"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3.Text = "Key"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton4.Text = "screwdriver"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton5.Text = "Pen"
        Me.ToolStripButton5.Visible = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton6.Text = "Upgrade"
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton7.Text = "Tool Manager"
        '
        'Excel_Button
        '
        Me.Excel_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Excel_Button.Image = My.Resources.Microsoft_Excel_32px
        Me.Excel_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Excel_Button.Name = "Excel_Button"
        Me.Excel_Button.Size = New System.Drawing.Size(24, 24)
        Me.Excel_Button.Text = "Excel"
        '
        'Label_Language
        '
        Me.Label_Language.Name = "Label_Language"
        Me.Label_Language.Size = New System.Drawing.Size(67, 24)
        Me.Label_Language.Text = "Language:"
        '
        'ComboBox_Language
        '
        Me.ComboBox_Language.Items.AddRange(New Object() {"English", "繁體中文", "简体中文"})
        Me.ComboBox_Language.Name = "ComboBox_Language"
        Me.ComboBox_Language.Size = New System.Drawing.Size(92, 27)
        '
        'ErrorTxt
        '
        Me.ErrorTxt.ForeColor = System.Drawing.Color.Red
        Me.ErrorTxt.Name = "ErrorTxt"
        Me.ErrorTxt.Size = New System.Drawing.Size(17, 24)
        Me.ErrorTxt.Text = "--"
        '
        'CMS_G
        '
        Me.CMS_G.BackColor = System.Drawing.Color.White
        Me.CMS_G.Controls.Add(Me.Unit_Label)
        Me.CMS_G.Controls.Add(Me.Unit_ComboBox)
        Me.CMS_G.Controls.Add(Me.Label47)
        Me.CMS_G.Controls.Add(Me.Label46)
        Me.CMS_G.Controls.Add(Me.Label45)
        Me.CMS_G.Controls.Add(Me.Label44)
        Me.CMS_G.Controls.Add(Me.ExpandablePanel3)
        Me.CMS_G.Controls.Add(Me.Label_Ratio)
        Me.CMS_G.Controls.Add(Me.Label_Pole)
        Me.CMS_G.Controls.Add(Me.Label34)
        Me.CMS_G.Controls.Add(Me.Label4)
        Me.CMS_G.Controls.Add(Me.Panel1)
        Me.CMS_G.Controls.Add(Me.CheckBoxX5)
        Me.CMS_G.Controls.Add(Me.CheckBoxX4)
        Me.CMS_G.Controls.Add(Me.ProgressSteps1)
        Me.CMS_G.Controls.Add(Me.Label_Q)
        Me.CMS_G.Controls.Add(Me.Label3)
        Me.CMS_G.Controls.Add(Me.Label_RPM)
        Me.CMS_G.Controls.Add(Me.StatusLabel1)
        Me.CMS_G.Controls.Add(Me.StatusLabel2)
        Me.CMS_G.Controls.Add(Me.button2)
        Me.CMS_G.Controls.Add(Me.ComboBox1)
        Me.CMS_G.Controls.Add(Me.TextBox1)
        Me.CMS_G.Controls.Add(Me.StatusLabel3)
        Me.CMS_G.Location = New System.Drawing.Point(3, 26)
        Me.CMS_G.Margin = New System.Windows.Forms.Padding(2)
        Me.CMS_G.Name = "CMS_G"
        Me.CMS_G.Padding = New System.Windows.Forms.Padding(2)
        Me.CMS_G.Size = New System.Drawing.Size(301, 450)
        Me.CMS_G.TabIndex = 145
        Me.CMS_G.TabStop = False
        Me.CMS_G.Text = "GMS"
        '
        'Unit_Label
        '
        Me.Unit_Label.AutoSize = True
        Me.Unit_Label.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Unit_Label.Location = New System.Drawing.Point(9, 396)
        Me.Unit_Label.Name = "Unit_Label"
        Me.Unit_Label.Size = New System.Drawing.Size(50, 21)
        Me.Unit_Label.TabIndex = 1105
        Me.Unit_Label.Text = "Unit :"
        '
        'Unit_ComboBox
        '
        Me.Unit_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Unit_ComboBox.FormattingEnabled = True
        Me.Unit_ComboBox.Items.AddRange(New Object() {"N-m", "Kgf-cm", "Lb-in", "Kgf-m"})
        Me.Unit_ComboBox.Location = New System.Drawing.Point(65, 396)
        Me.Unit_ComboBox.Name = "Unit_ComboBox"
        Me.Unit_ComboBox.Size = New System.Drawing.Size(90, 20)
        Me.Unit_ComboBox.TabIndex = 177
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(217, 209)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 21)
        Me.Label47.TabIndex = 1101
        Me.Label47.Text = "_"
        Me.Label47.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(217, 142)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 21)
        Me.Label46.TabIndex = 1100
        Me.Label46.Text = "_"
        Me.Label46.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label45.Location = New System.Drawing.Point(199, 188)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(87, 21)
        Me.Label45.TabIndex = 1099
        Me.Label45.Text = "Intercept :"
        Me.Label45.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label44.Location = New System.Drawing.Point(199, 110)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(56, 21)
        Me.Label44.TabIndex = 1098
        Me.Label44.Text = "Slope:"
        Me.Label44.Visible = False
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.TopToBottom
        Me.ExpandablePanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel3.Controls.Add(Me.HideGroupBox)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ExpandablePanel3.Expanded = False
        Me.ExpandablePanel3.ExpandedBounds = New System.Drawing.Rectangle(2, 187, 297, 261)
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(2, 427)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(297, 21)
        Me.ExpandablePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel3.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel3.Style.GradientAngle = 90
        Me.ExpandablePanel3.TabIndex = 172
        Me.ExpandablePanel3.TitleHeight = 21
        Me.ExpandablePanel3.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel3.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Hide Bar"
        Me.ExpandablePanel3.Visible = False
        '
        'HideGroupBox
        '
        Me.HideGroupBox.Controls.Add(Me.serialPort2txt)
        Me.HideGroupBox.Controls.Add(Me.ListBox2)
        Me.HideGroupBox.Controls.Add(Me.serialPort1txt)
        Me.HideGroupBox.Controls.Add(Me.ListBox1)
        Me.HideGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HideGroupBox.Location = New System.Drawing.Point(0, 21)
        Me.HideGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.HideGroupBox.Name = "HideGroupBox"
        Me.HideGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.HideGroupBox.Size = New System.Drawing.Size(297, 0)
        Me.HideGroupBox.TabIndex = 160
        Me.HideGroupBox.TabStop = False
        Me.HideGroupBox.Text = "Hide"
        '
        'Label_Ratio
        '
        Me.Label_Ratio.AutoSize = True
        Me.Label_Ratio.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Ratio.ForeColor = System.Drawing.Color.Red
        Me.Label_Ratio.Location = New System.Drawing.Point(108, 172)
        Me.Label_Ratio.Name = "Label_Ratio"
        Me.Label_Ratio.Size = New System.Drawing.Size(17, 21)
        Me.Label_Ratio.TabIndex = 1069
        Me.Label_Ratio.Text = "_"
        '
        'Label_Pole
        '
        Me.Label_Pole.AutoSize = True
        Me.Label_Pole.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Pole.ForeColor = System.Drawing.Color.Red
        Me.Label_Pole.Location = New System.Drawing.Point(108, 142)
        Me.Label_Pole.Name = "Label_Pole"
        Me.Label_Pole.Size = New System.Drawing.Size(17, 21)
        Me.Label_Pole.TabIndex = 1068
        Me.Label_Pole.Text = "_"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label34.Location = New System.Drawing.Point(-2, 174)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 21)
        Me.Label34.TabIndex = 1067
        Me.Label34.Text = "GearRatio:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(-2, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 21)
        Me.Label4.TabIndex = 1066
        Me.Label4.Text = "Pole:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Location = New System.Drawing.Point(4, 250)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(289, 45)
        Me.Panel1.TabIndex = 0
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RadioButton2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RadioButton2.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.RadioButton2.FocusCuesEnabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(160, 3)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(80, 33)
        Me.RadioButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RadioButton2.TabIndex = 1060
        Me.RadioButton2.Text = "CCW"
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RadioButton1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RadioButton1.Checked = True
        Me.RadioButton1.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.RadioButton1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RadioButton1.CheckValue = "Y"
        Me.RadioButton1.FocusCuesEnabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(6, 4)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(80, 33)
        Me.RadioButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RadioButton1.TabIndex = 1059
        Me.RadioButton1.Text = "CW"
        '
        'CheckBoxX5
        '
        Me.CheckBoxX5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX5.Checked = True
        Me.CheckBoxX5.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX5.CheckValue = "Y"
        Me.CheckBoxX5.FocusCuesEnabled = False
        Me.CheckBoxX5.Location = New System.Drawing.Point(10, 302)
        Me.CheckBoxX5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(142, 36)
        Me.CheckBoxX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX5.TabIndex = 1062
        Me.CheckBoxX5.Text = "Process  Calibration"
        '
        'CheckBoxX4
        '
        Me.CheckBoxX4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX4.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX4.FocusCuesEnabled = False
        Me.CheckBoxX4.Location = New System.Drawing.Point(164, 302)
        Me.CheckBoxX4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(130, 40)
        Me.CheckBoxX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX4.TabIndex = 1061
        Me.CheckBoxX4.Text = "Single Calibration"
        '
        'ProgressSteps1
        '
        Me.ProgressSteps1.BackColor = System.Drawing.Color.Transparent
        Me.ProgressSteps1.BackgroundStyle.Class = "ProgressSteps"
        Me.ProgressSteps1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressSteps1.ContainerControlProcessDialogKey = True
        Me.ProgressSteps1.Enabled = False
        Me.ProgressSteps1.Font = New System.Drawing.Font("新細明體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ProgressSteps1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StepItem1, Me.StepItem2, Me.StepItem3})
        Me.ProgressSteps1.Location = New System.Drawing.Point(7, 355)
        Me.ProgressSteps1.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressSteps1.Name = "ProgressSteps1"
        Me.ProgressSteps1.Size = New System.Drawing.Size(289, 27)
        Me.ProgressSteps1.TabIndex = 1063
        Me.ProgressSteps1.Visible = False
        '
        'StepItem1
        '
        Me.StepItem1.Name = "StepItem1"
        Me.StepItem1.SymbolSize = 13.0!
        Me.StepItem1.Text = "Intercept Mode"
        '
        'StepItem2
        '
        Me.StepItem2.Name = "StepItem2"
        Me.StepItem2.SymbolSize = 13.0!
        Me.StepItem2.Text = "Slope Mode"
        '
        'StepItem3
        '
        Me.StepItem3.Name = "StepItem3"
        Me.StepItem3.SymbolSize = 13.0!
        Me.StepItem3.Text = "Multiple Mode"
        '
        'Label_Q
        '
        Me.Label_Q.AutoSize = True
        Me.Label_Q.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Q.ForeColor = System.Drawing.Color.Red
        Me.Label_Q.Location = New System.Drawing.Point(108, 72)
        Me.Label_Q.Name = "Label_Q"
        Me.Label_Q.Size = New System.Drawing.Size(17, 21)
        Me.Label_Q.TabIndex = 121
        Me.Label_Q.Text = "_"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(-4, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 21)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Torque(L/H):"
        '
        'Label_RPM
        '
        Me.Label_RPM.AutoSize = True
        Me.Label_RPM.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_RPM.ForeColor = System.Drawing.Color.Red
        Me.Label_RPM.Location = New System.Drawing.Point(108, 110)
        Me.Label_RPM.Name = "Label_RPM"
        Me.Label_RPM.Size = New System.Drawing.Size(17, 21)
        Me.Label_RPM.TabIndex = 119
        Me.Label_RPM.Text = "_"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(376, 2)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(136, 22)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 1065
        Me.ButtonX2.Text = "Leave calibration"
        Me.ButtonX2.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(235, 71)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(61, 23)
        Me.Button9.TabIndex = 176
        Me.Button9.Text = "Send"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Location = New System.Drawing.Point(112, 72)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDown5.TabIndex = 176
        Me.NumericUpDown5.Visible = False
        '
        'KTM_G
        '
        Me.KTM_G.BackColor = System.Drawing.Color.White
        Me.KTM_G.Controls.Add(Me.Button9)
        Me.KTM_G.Controls.Add(Me.CheckBox3)
        Me.KTM_G.Controls.Add(Me.NumericUpDown5)
        Me.KTM_G.Controls.Add(Me.ComboBox_CommPort2)
        Me.KTM_G.Controls.Add(Me.MeterType)
        Me.KTM_G.Controls.Add(Me.lab5)
        Me.KTM_G.Controls.Add(Me.Button1)
        Me.KTM_G.Controls.Add(Me.ComboBox_CommPortParity2)
        Me.KTM_G.Controls.Add(Me.ComboBox_Baudrate2)
        Me.KTM_G.Controls.Add(Me.ComboBox_CommPortDataBits2)
        Me.KTM_G.Controls.Add(Me.ComboBox_CommPortStopBits2)
        Me.KTM_G.Enabled = False
        Me.KTM_G.Location = New System.Drawing.Point(3, 564)
        Me.KTM_G.Margin = New System.Windows.Forms.Padding(2)
        Me.KTM_G.Name = "KTM_G"
        Me.KTM_G.Padding = New System.Windows.Forms.Padding(2)
        Me.KTM_G.Size = New System.Drawing.Size(301, 106)
        Me.KTM_G.TabIndex = 144
        Me.KTM_G.TabStop = False
        Me.KTM_G.Text = "Torque Meter"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(10, 73)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox3.TabIndex = 154
        Me.CheckBox3.Text = "AutoReConnect"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ComboBox_CommPort2
        '
        Me.ComboBox_CommPort2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPort2.FormattingEnabled = True
        Me.ComboBox_CommPort2.Location = New System.Drawing.Point(7, 15)
        Me.ComboBox_CommPort2.Name = "ComboBox_CommPort2"
        Me.ComboBox_CommPort2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox_CommPort2.TabIndex = 153
        '
        'MeterType
        '
        Me.MeterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeterType.FormattingEnabled = True
        Me.MeterType.Items.AddRange(New Object() {"Virtual Meter", "KTM-6", "KTM-8", "KTM-10", "KTM-100", "KTM-15", "KTM-150", "KTM-250", "KTM-1000", "FUTEK-IHH500"})
        Me.MeterType.Location = New System.Drawing.Point(100, 42)
        Me.MeterType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MeterType.MaxDropDownItems = 12
        Me.MeterType.Name = "MeterType"
        Me.MeterType.Size = New System.Drawing.Size(107, 20)
        Me.MeterType.TabIndex = 130
        Me.MeterType.TabStop = False
        '
        'lab5
        '
        Me.lab5.AutoSize = True
        Me.lab5.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lab5.Location = New System.Drawing.Point(5, 42)
        Me.lab5.Name = "lab5"
        Me.lab5.Size = New System.Drawing.Size(76, 17)
        Me.lab5.TabIndex = 131
        Me.lab5.Text = "Model No. "
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(231, 38)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 24)
        Me.Button1.TabIndex = 124
        Me.Button1.Text = "OPEN"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox_CommPortParity2
        '
        Me.ComboBox_CommPortParity2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortParity2.FormattingEnabled = True
        Me.ComboBox_CommPortParity2.Items.AddRange(New Object() {"None", "Odd", "Even", "Mark", "Space"})
        Me.ComboBox_CommPortParity2.Location = New System.Drawing.Point(147, 15)
        Me.ComboBox_CommPortParity2.Name = "ComboBox_CommPortParity2"
        Me.ComboBox_CommPortParity2.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_CommPortParity2.TabIndex = 121
        '
        'ComboBox_Baudrate2
        '
        Me.ComboBox_Baudrate2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Baudrate2.FormattingEnabled = True
        Me.ComboBox_Baudrate2.Items.AddRange(New Object() {"115200", "57600", "38400", "19200", "9600", "4800", "2400", "1200"})
        Me.ComboBox_Baudrate2.Location = New System.Drawing.Point(79, 15)
        Me.ComboBox_Baudrate2.Name = "ComboBox_Baudrate2"
        Me.ComboBox_Baudrate2.Size = New System.Drawing.Size(63, 20)
        Me.ComboBox_Baudrate2.TabIndex = 120
        '
        'ComboBox_CommPortDataBits2
        '
        Me.ComboBox_CommPortDataBits2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortDataBits2.FormattingEnabled = True
        Me.ComboBox_CommPortDataBits2.Items.AddRange(New Object() {"8", "7", "6", "5", "4"})
        Me.ComboBox_CommPortDataBits2.Location = New System.Drawing.Point(203, 15)
        Me.ComboBox_CommPortDataBits2.Name = "ComboBox_CommPortDataBits2"
        Me.ComboBox_CommPortDataBits2.Size = New System.Drawing.Size(37, 20)
        Me.ComboBox_CommPortDataBits2.TabIndex = 122
        '
        'CTDS_G
        '
        Me.CTDS_G.BackColor = System.Drawing.Color.White
        Me.CTDS_G.Controls.Add(Me.lab4)
        Me.CTDS_G.Controls.Add(Me.ComboBox2)
        Me.CTDS_G.Controls.Add(Me.buttonStart)
        Me.CTDS_G.Controls.Add(Me.ComboBox_CommPortParity)
        Me.CTDS_G.Controls.Add(Me.ComboBox_Baudrate)
        Me.CTDS_G.Controls.Add(Me.ComboBox_CommPortDataBits)
        Me.CTDS_G.Controls.Add(Me.ComboBox_CommPort1)
        Me.CTDS_G.Controls.Add(Me.ComboBox_CommPortStopBits)
        Me.CTDS_G.Enabled = False
        Me.CTDS_G.Location = New System.Drawing.Point(3, 478)
        Me.CTDS_G.Margin = New System.Windows.Forms.Padding(2)
        Me.CTDS_G.Name = "CTDS_G"
        Me.CTDS_G.Padding = New System.Windows.Forms.Padding(2)
        Me.CTDS_G.Size = New System.Drawing.Size(301, 74)
        Me.CTDS_G.TabIndex = 143
        Me.CTDS_G.TabStop = False
        Me.CTDS_G.Text = "TCG"
        '
        'lab4
        '
        Me.lab4.AutoSize = True
        Me.lab4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lab4.Location = New System.Drawing.Point(5, 46)
        Me.lab4.Name = "lab4"
        Me.lab4.Size = New System.Drawing.Size(79, 17)
        Me.lab4.TabIndex = 154
        Me.lab4.Text = "Screw Joint"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"SJ-3(Max 3.0kgf.cm)", "SJ-10N(3.0-10.0kgf.cm)", "SJ-10(3.0-10.0kgf.cm)", "SJ-50(10-50kgf.cm)", "AJ-3(0.15-3.0kgf.cm)", "AJ-15(3.0-15.0kgf.cm)", "AJ-15K(3.0-15.0kgf.cm)", "AJ-50(15.0-50.0kgf.cm)", "AJ-150(50.0-150.0kgf.cm)", "AJ-250(50.0-250.0kgf.cm)", "KTM-1000(50-1000.0kgf.cm)"})
        Me.ComboBox2.Location = New System.Drawing.Point(100, 42)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox2.MaxDropDownItems = 12
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(107, 20)
        Me.ComboBox2.TabIndex = 154
        Me.ComboBox2.TabStop = False
        '
        'buttonStart
        '
        Me.buttonStart.BackColor = System.Drawing.Color.Red
        Me.buttonStart.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.buttonStart.Location = New System.Drawing.Point(231, 40)
        Me.buttonStart.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.buttonStart.Name = "buttonStart"
        Me.buttonStart.Size = New System.Drawing.Size(62, 24)
        Me.buttonStart.TabIndex = 124
        Me.buttonStart.Text = "OPEN"
        Me.buttonStart.UseVisualStyleBackColor = False
        '
        'ComboBox_CommPortParity
        '
        Me.ComboBox_CommPortParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CommPortParity.FormattingEnabled = True
        Me.ComboBox_CommPortParity.Items.AddRange(New Object() {"None", "Odd", "Even", "Mark", "Space"})
        Me.ComboBox_CommPortParity.Location = New System.Drawing.Point(147, 15)
        Me.ComboBox_CommPortParity.Name = "ComboBox_CommPortParity"
        Me.ComboBox_CommPortParity.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_CommPortParity.TabIndex = 121
        '
        'ShortR
        '
        Me.ShortR.Interval = 500
        '
        'one_sec
        '
        Me.one_sec.Interval = 250
        '
        'STARTbuttonClick
        '
        Me.STARTbuttonClick.Interval = 2100
        '
        'DataGridView_ReceivedData
        '
        Me.DataGridView_ReceivedData.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView_ReceivedData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_ReceivedData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column5, Me.Column4})
        Me.DataGridView_ReceivedData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_ReceivedData.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView_ReceivedData.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView_ReceivedData.Name = "DataGridView_ReceivedData"
        Me.DataGridView_ReceivedData.RowHeadersWidth = 51
        Me.DataGridView_ReceivedData.RowTemplate.Height = 27
        Me.DataGridView_ReceivedData.Size = New System.Drawing.Size(291, 774)
        Me.DataGridView_ReceivedData.TabIndex = 159
        '
        'Column1
        '
        Me.Column1.HeaderText = "Run"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Report_torque"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Measured_torque"
        Me.Column3.MinimumWidth = 6
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 125
        '
        'Column5
        '
        Me.Column5.HeaderText = "Scale"
        Me.Column5.MinimumWidth = 6
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "Error"
        Me.Column4.MinimumWidth = 6
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = False
        Me.Column4.Width = 50
        '
        'Chart1
        '
        Me.Chart1.BorderSkin.BackColor = System.Drawing.Color.White
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        ChartArea1.BackImageTransparentColor = System.Drawing.Color.White
        ChartArea1.BackSecondaryColor = System.Drawing.SystemColors.Menu
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowColor = System.Drawing.Color.White
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Name = "Legend1"
        Legend1.ShadowColor = System.Drawing.Color.White
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(2, 2)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(2)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Blue
        Series1.Legend = "Legend1"
        Series1.Name = "Report_torque"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Red
        Series2.Legend = "Legend1"
        Series2.Name = "Measured_torque"
        Series2.YValuesPerPoint = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(969, 133)
        Me.Chart1.TabIndex = 1012
        Me.Chart1.Text = "Chart1"
        '
        'Keep1000
        '
        Me.Keep1000.Interval = 200
        '
        'DelayAllclean
        '
        Me.DelayAllclean.Interval = 2000
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(556, 2)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(76, 22)
        Me.TextBox2.TabIndex = 1024
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(632, 2)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(76, 22)
        Me.TextBox3.TabIndex = 1025
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(706, 2)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(76, 22)
        Me.TextBox4.TabIndex = 1026
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(782, 2)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(76, 22)
        Me.TextBox5.TabIndex = 1027
        Me.TextBox5.Text = ChrW(&HE018) & "   " & ChrW(&HE00E) & "   0.0 " & ChrW(&HE00F) & "kgf*cm"
        Me.TextBox5.Visible = False
        '
        'Timer_Min
        '
        Me.Timer_Min.Interval = 500
        '
        'Button4
        '
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Enabled = False
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(805, 63)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 20)
        Me.Button4.TabIndex = 1029
        Me.Button4.Text = "ModeSave"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Me_close
        '
        Me.Me_close.Interval = 1250
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Label_Byte0, Me.Label_Byte1, Me.Label_Byte2, Me.Label_Byte3, Me.Label_Byte4, Me.Label_Byte5, Me.Label_Byte6, Me.Label_Byte7, Me.Label_Byte8, Me.ToolStripProgressBar1, Me.CMS_Byte0, Me.CMS_Byte1, Me.CMS_Byte2, Me.CMS_Byte3, Me.CMS_Byte4, Me.CMS_Byte5, Me.CMS_Byte6, Me.CMS_Byte7, Me.CMS_Byte8, Me.CMS_Byte9, Me.CMS_Byte10, Me.CMS_Byte11, Me.CMS_Byte12, Me.CMS_Byte13, Me.CMS_Byte14, Me.CMS_Byte15, Me.CMS_Byte16, Me.CMS_Byte17, Me.CMS_Byte18})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 854)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1284, 22)
        Me.StatusStrip1.TabIndex = 1036
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Label_Byte0
        '
        Me.Label_Byte0.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte0.Name = "Label_Byte0"
        Me.Label_Byte0.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte0.Text = "--"
        '
        'Label_Byte1
        '
        Me.Label_Byte1.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte1.Name = "Label_Byte1"
        Me.Label_Byte1.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte1.Text = "--"
        '
        'Label_Byte2
        '
        Me.Label_Byte2.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte2.Name = "Label_Byte2"
        Me.Label_Byte2.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte2.Text = "--"
        '
        'Label_Byte3
        '
        Me.Label_Byte3.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte3.Name = "Label_Byte3"
        Me.Label_Byte3.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte3.Text = "--"
        '
        'Label_Byte4
        '
        Me.Label_Byte4.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte4.Name = "Label_Byte4"
        Me.Label_Byte4.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte4.Text = "--"
        '
        'Label_Byte5
        '
        Me.Label_Byte5.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte5.Name = "Label_Byte5"
        Me.Label_Byte5.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte5.Text = "--"
        '
        'Label_Byte6
        '
        Me.Label_Byte6.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte6.Name = "Label_Byte6"
        Me.Label_Byte6.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte6.Text = "--"
        '
        'Label_Byte7
        '
        Me.Label_Byte7.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte7.Name = "Label_Byte7"
        Me.Label_Byte7.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte7.Text = "--"
        '
        'Label_Byte8
        '
        Me.Label_Byte8.ForeColor = System.Drawing.Color.Red
        Me.Label_Byte8.Name = "Label_Byte8"
        Me.Label_Byte8.Size = New System.Drawing.Size(17, 17)
        Me.Label_Byte8.Text = "--"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Maximum = 80
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(75, 16)
        '
        'CMS_Byte0
        '
        Me.CMS_Byte0.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte0.Name = "CMS_Byte0"
        Me.CMS_Byte0.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte0.Text = "--"
        Me.CMS_Byte0.Visible = False
        '
        'CMS_Byte1
        '
        Me.CMS_Byte1.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte1.Name = "CMS_Byte1"
        Me.CMS_Byte1.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte1.Text = "--"
        Me.CMS_Byte1.Visible = False
        '
        'CMS_Byte2
        '
        Me.CMS_Byte2.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte2.Name = "CMS_Byte2"
        Me.CMS_Byte2.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte2.Text = "--"
        Me.CMS_Byte2.Visible = False
        '
        'CMS_Byte3
        '
        Me.CMS_Byte3.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte3.Name = "CMS_Byte3"
        Me.CMS_Byte3.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte3.Text = "--"
        Me.CMS_Byte3.Visible = False
        '
        'CMS_Byte4
        '
        Me.CMS_Byte4.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte4.Name = "CMS_Byte4"
        Me.CMS_Byte4.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte4.Text = "--"
        Me.CMS_Byte4.Visible = False
        '
        'CMS_Byte5
        '
        Me.CMS_Byte5.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte5.Name = "CMS_Byte5"
        Me.CMS_Byte5.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte5.Text = "--"
        Me.CMS_Byte5.Visible = False
        '
        'CMS_Byte6
        '
        Me.CMS_Byte6.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte6.Name = "CMS_Byte6"
        Me.CMS_Byte6.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte6.Text = "--"
        Me.CMS_Byte6.Visible = False
        '
        'CMS_Byte7
        '
        Me.CMS_Byte7.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte7.Name = "CMS_Byte7"
        Me.CMS_Byte7.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte7.Text = "--"
        Me.CMS_Byte7.Visible = False
        '
        'CMS_Byte8
        '
        Me.CMS_Byte8.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte8.Name = "CMS_Byte8"
        Me.CMS_Byte8.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte8.Text = "--"
        Me.CMS_Byte8.Visible = False
        '
        'CMS_Byte9
        '
        Me.CMS_Byte9.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte9.Name = "CMS_Byte9"
        Me.CMS_Byte9.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte9.Text = "--"
        Me.CMS_Byte9.Visible = False
        '
        'CMS_Byte10
        '
        Me.CMS_Byte10.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte10.Name = "CMS_Byte10"
        Me.CMS_Byte10.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte10.Text = "--"
        Me.CMS_Byte10.Visible = False
        '
        'CMS_Byte11
        '
        Me.CMS_Byte11.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte11.Name = "CMS_Byte11"
        Me.CMS_Byte11.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte11.Text = "--"
        Me.CMS_Byte11.Visible = False
        '
        'CMS_Byte12
        '
        Me.CMS_Byte12.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte12.Name = "CMS_Byte12"
        Me.CMS_Byte12.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte12.Text = "--"
        Me.CMS_Byte12.Visible = False
        '
        'CMS_Byte13
        '
        Me.CMS_Byte13.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte13.Name = "CMS_Byte13"
        Me.CMS_Byte13.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte13.Text = "--"
        Me.CMS_Byte13.Visible = False
        '
        'CMS_Byte14
        '
        Me.CMS_Byte14.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte14.Name = "CMS_Byte14"
        Me.CMS_Byte14.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte14.Text = "--"
        Me.CMS_Byte14.Visible = False
        '
        'CMS_Byte15
        '
        Me.CMS_Byte15.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte15.Name = "CMS_Byte15"
        Me.CMS_Byte15.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte15.Text = "--"
        Me.CMS_Byte15.Visible = False
        '
        'CMS_Byte16
        '
        Me.CMS_Byte16.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte16.Name = "CMS_Byte16"
        Me.CMS_Byte16.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte16.Text = "--"
        Me.CMS_Byte16.Visible = False
        '
        'CMS_Byte17
        '
        Me.CMS_Byte17.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte17.Name = "CMS_Byte17"
        Me.CMS_Byte17.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte17.Text = "--"
        Me.CMS_Byte17.Visible = False
        '
        'CMS_Byte18
        '
        Me.CMS_Byte18.ForeColor = System.Drawing.Color.Red
        Me.CMS_Byte18.Name = "CMS_Byte18"
        Me.CMS_Byte18.Size = New System.Drawing.Size(17, 17)
        Me.CMS_Byte18.Text = "--"
        Me.CMS_Byte18.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 21)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(303, 806)
        Me.TabControl1.TabIndex = 1037
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView_ReceivedData)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(295, 778)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "DGV"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TreeView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(295, 778)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Polling"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("新細明體", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(2, 2)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(2)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Byte0"
        TreeNode1.StateImageIndex = 0
        TreeNode1.Text = "Byte[0]"
        TreeNode2.Name = "Byte1"
        TreeNode2.StateImageIndex = 0
        TreeNode2.Text = "Byte[1]"
        TreeNode3.Name = "Byte2"
        TreeNode3.StateImageIndex = 0
        TreeNode3.Text = "Byte[2]"
        TreeNode4.Name = "Byte3"
        TreeNode4.StateImageIndex = 0
        TreeNode4.Text = "Byte[3]"
        TreeNode5.Name = "Byte4"
        TreeNode5.StateImageIndex = 0
        TreeNode5.Text = "Byte[4]"
        TreeNode6.Name = "Byte5"
        TreeNode6.StateImageIndex = 0
        TreeNode6.Text = "Byte[5]"
        TreeNode7.Name = "Byte6"
        TreeNode7.StateImageIndex = 0
        TreeNode7.Text = "Byte[6]"
        TreeNode8.Name = "Byte7"
        TreeNode8.StateImageIndex = 0
        TreeNode8.Text = "Byte[7]"
        TreeNode9.Name = "Byte8"
        TreeNode9.StateImageIndex = 0
        TreeNode9.Text = "Byte[8]"
        TreeNode10.Name = "Node0"
        TreeNode10.StateImageKey = "AA.jpg"
        TreeNode10.Text = "Tool"
        TreeNode11.Name = "TAS_Send0"
        TreeNode11.StateImageIndex = 0
        TreeNode11.Text = "Byte[0]"
        TreeNode12.Name = "TAS_Send1"
        TreeNode12.StateImageIndex = 0
        TreeNode12.Text = "Byte[1]"
        TreeNode13.Name = "TAS_Send2"
        TreeNode13.StateImageIndex = 0
        TreeNode13.Text = "Byte[2]"
        TreeNode14.Name = "TAS_Send3"
        TreeNode14.StateImageIndex = 0
        TreeNode14.Text = "Byte[3]"
        TreeNode15.Name = "TAS_Send4"
        TreeNode15.StateImageIndex = 0
        TreeNode15.Text = "Byte[4]"
        TreeNode16.Name = "TAS_Send5"
        TreeNode16.StateImageIndex = 0
        TreeNode16.Text = "Byte[5]"
        TreeNode17.Name = "TAS_Send6"
        TreeNode17.StateImageIndex = 0
        TreeNode17.Text = "Byte[6]"
        TreeNode18.Name = "TAS_Send7"
        TreeNode18.StateImageIndex = 0
        TreeNode18.Text = "Byte[7]"
        TreeNode19.Name = "TAS_Send8"
        TreeNode19.StateImageIndex = 0
        TreeNode19.Text = "Byte[8]"
        TreeNode20.Name = "TAS_Send9"
        TreeNode20.StateImageIndex = 0
        TreeNode20.Text = "Byte[9]"
        TreeNode21.Name = "TAS_Send10"
        TreeNode21.StateImageIndex = 0
        TreeNode21.Text = "Byte[10]"
        TreeNode22.Name = "TAS_Send11"
        TreeNode22.StateImageIndex = 0
        TreeNode22.Text = "Byte[11]"
        TreeNode23.Name = "TAS_Send12"
        TreeNode23.StateImageIndex = 0
        TreeNode23.Text = "Byte[12]"
        TreeNode24.Name = "TAS_Send13"
        TreeNode24.StateImageIndex = 0
        TreeNode24.Text = "Byte[13]"
        TreeNode25.Name = "TAS_Send14"
        TreeNode25.StateImageIndex = 0
        TreeNode25.Text = "Byte[14]"
        TreeNode26.Name = "TAS_Send15"
        TreeNode26.StateImageIndex = 0
        TreeNode26.Text = "Byte[15]"
        TreeNode27.Name = "TAS_Send16"
        TreeNode27.StateImageIndex = 0
        TreeNode27.Text = "Byte[16]"
        TreeNode28.Name = "TAS_Send17"
        TreeNode28.StateImageIndex = 0
        TreeNode28.Text = "Byte[17]"
        TreeNode29.Name = "TAS_Send18"
        TreeNode29.StateImageIndex = 0
        TreeNode29.Text = "Byte[18]"
        TreeNode30.Name = "Node10"
        TreeNode30.StateImageKey = "AA.jpg"
        TreeNode30.Text = "TAS"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode30})
        Me.TreeView1.Size = New System.Drawing.Size(291, 774)
        Me.TreeView1.StateImageList = Me.ImageList1
        Me.TreeView1.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "FF.jpg")
        Me.ImageList1.Images.SetKeyName(1, "AA.jpg")
        '
        'KTM1000_D_Timer
        '
        Me.KTM1000_D_Timer.Interval = 250
        '
        'add_data_KTM1000_Timer
        '
        Me.add_data_KTM1000_Timer.Interval = 400
        '
        'Auto_re_Timer
        '
        Me.Auto_re_Timer.Interval = 2000
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 21)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(981, 163)
        Me.TabControl2.TabIndex = 1038
        Me.TabControl2.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Clear_Button)
        Me.TabPage3.Controls.Add(Me.Chart1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(973, 137)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Chart"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Clear_Button
        '
        Me.Clear_Button.Image = My.Resources.arrow_undo
        Me.Clear_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Clear_Button.Location = New System.Drawing.Point(4, 129)
        Me.Clear_Button.Margin = New System.Windows.Forms.Padding(2)
        Me.Clear_Button.Name = "Clear_Button"
        Me.Clear_Button.Size = New System.Drawing.Size(74, 27)
        Me.Clear_Button.TabIndex = 1013
        Me.Clear_Button.Text = "Clear"
        Me.Clear_Button.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(973, 137)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Cal.Message"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Cal_Msg_Err_Timer
        '
        Me.Cal_Msg_Err_Timer.Interval = 4500
        '
        'Sam_Msg_Err_Timer
        '
        Me.Sam_Msg_Err_Timer.Interval = 3000
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.CollapseDirection = DevComponents.DotNetBar.eCollapseDirection.LeftToRight
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel1.Controls.Add(Me.TabControl1)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ExpandablePanel1.ExpandOnTitleClick = True
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(981, 27)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(303, 827)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 1047
        Me.ExpandablePanel1.TitleHeight = 21
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "DGV"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007VistaGlass
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(43, 87, 154))
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel2.Controls.Add(Me.TabControl2)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ExpandablePanel2.ExpandOnTitleClick = True
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(0, 670)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(981, 184)
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.TabIndex = 1051
        Me.ExpandablePanel2.TitleHeight = 21
        Me.ExpandablePanel2.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel2.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Ex Bar"
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.BackColor = System.Drawing.Color.White
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.Location = New System.Drawing.Point(308, 67)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(557, 602)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.SuperTabControl1.TabIndex = 1058
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Tab_Dynamic, Me.Tab_Static, Me.Tab_Intercept, Me.Tab_Slope, Me.Tab_WriteSlope, Me.Tab_Multiple})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.VisualStudio2008Document
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel8
        '
        Me.SuperTabControlPanel8.Controls.Add(Me.ProgressBarX3)
        Me.SuperTabControlPanel8.Controls.Add(Me.ButtonX7)
        Me.SuperTabControlPanel8.Controls.Add(Me.ButtonX8)
        Me.SuperTabControlPanel8.Controls.Add(Me.Label39)
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel8.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel8.TabIndex = 0
        Me.SuperTabControlPanel8.TabItem = Me.Tab_Dynamic
        '
        'ProgressBarX3
        '
        Me.ProgressBarX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBarX3.Location = New System.Drawing.Point(0, 540)
        Me.ProgressBarX3.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBarX3.Name = "ProgressBarX3"
        Me.ProgressBarX3.Size = New System.Drawing.Size(557, 31)
        Me.ProgressBarX3.TabIndex = 175
        Me.ProgressBarX3.Text = "ProgressBarX3"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Enabled = False
        Me.ButtonX7.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX7.Location = New System.Drawing.Point(256, 137)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(104, 51)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 174
        Me.ButtonX7.Text = "Cal Save"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Enabled = False
        Me.ButtonX8.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX8.Location = New System.Drawing.Point(140, 137)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(104, 51)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.TabIndex = 173
        Me.ButtonX8.Text = "Start"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label39.Font = New System.Drawing.Font("Microsoft JhengHei UI", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label39.Location = New System.Drawing.Point(122, 210)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 24)
        Me.Label39.TabIndex = 172
        Me.Label39.Text = "..."
        '
        'Tab_Dynamic
        '
        Me.Tab_Dynamic.AttachedControl = Me.SuperTabControlPanel8
        Me.Tab_Dynamic.GlobalItem = False
        Me.Tab_Dynamic.Name = "Tab_Dynamic"
        Me.Tab_Dynamic.Text = "Dynamic"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.NumericUpDown4)
        Me.SuperTabControlPanel10.Controls.Add(Me.TextBox11)
        Me.SuperTabControlPanel10.Controls.Add(Me.Label43)
        Me.SuperTabControlPanel10.Controls.Add(Me.Label42)
        Me.SuperTabControlPanel10.Controls.Add(Me.CheckBoxX3)
        Me.SuperTabControlPanel10.Controls.Add(Me.CheckBoxX6)
        Me.SuperTabControlPanel10.Controls.Add(Me.ButtonX12)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel10.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.Tab_WriteSlope
        Me.SuperTabControlPanel10.Visible = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown4.Location = New System.Drawing.Point(298, 241)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(91, 35)
        Me.NumericUpDown4.TabIndex = 1071
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(298, 278)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(92, 34)
        Me.TextBox11.TabIndex = 1070
        Me.TextBox11.Text = "0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label43.Location = New System.Drawing.Point(168, 283)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(99, 24)
        Me.Label43.TabIndex = 1069
        Me.Label43.Text = "Intercept "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label42.Location = New System.Drawing.Point(168, 242)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 24)
        Me.Label42.TabIndex = 1067
        Me.Label42.Text = "Cal.Value"
        '
        'CheckBoxX3
        '
        Me.CheckBoxX3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX3.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX3.FocusCuesEnabled = False
        Me.CheckBoxX3.Location = New System.Drawing.Point(181, 183)
        Me.CheckBoxX3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(142, 36)
        Me.CheckBoxX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX3.TabIndex = 1066
        Me.CheckBoxX3.Text = "Read"
        '
        'CheckBoxX6
        '
        Me.CheckBoxX6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX6.Checked = True
        Me.CheckBoxX6.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX6.CheckValue = "Y"
        Me.CheckBoxX6.FocusCuesEnabled = False
        Me.CheckBoxX6.Location = New System.Drawing.Point(334, 183)
        Me.CheckBoxX6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(130, 36)
        Me.CheckBoxX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX6.TabIndex = 1065
        Me.CheckBoxX6.Text = "Write"
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Enabled = False
        Me.ButtonX12.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX12.Location = New System.Drawing.Point(219, 106)
        Me.ButtonX12.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(104, 51)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.TabIndex = 174
        Me.ButtonX12.Text = "Start"
        '
        'Tab_WriteSlope
        '
        Me.Tab_WriteSlope.AttachedControl = Me.SuperTabControlPanel10
        Me.Tab_WriteSlope.GlobalItem = False
        Me.Tab_WriteSlope.Name = "Tab_WriteSlope"
        Me.Tab_WriteSlope.Text = "Write Cal."
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX6)
        Me.SuperTabControlPanel2.Controls.Add(Me.CheckBox6)
        Me.SuperTabControlPanel2.Controls.Add(Me.NumericUpDown3)
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel2)
        Me.SuperTabControlPanel2.Controls.Add(Me.CheckBoxX1)
        Me.SuperTabControlPanel2.Controls.Add(Me.CheckBoxX2)
        Me.SuperTabControlPanel2.Controls.Add(Me.TextBox7)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label7)
        Me.SuperTabControlPanel2.Controls.Add(Me.TextBox6)
        Me.SuperTabControlPanel2.Controls.Add(Me.Button8)
        Me.SuperTabControlPanel2.Controls.Add(Me.Button6)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label33)
        Me.SuperTabControlPanel2.Controls.Add(Me.NumericUpDown1)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX1)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label32)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label23)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label12)
        Me.SuperTabControlPanel2.Controls.Add(Me.NumericUpDown2)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label8)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label6)
        Me.SuperTabControlPanel2.Controls.Add(Me.ProgressBarX2)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.Tab_Slope
        Me.SuperTabControlPanel2.Visible = False
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Location = New System.Drawing.Point(469, 189)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(83, 29)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 1070
        Me.ButtonX6.Text = "Reset"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(499, 10)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox6.TabIndex = 1069
        Me.CheckBox6.Text = "sam3"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(339, 158)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(90, 28)
        Me.NumericUpDown3.TabIndex = 1068
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.ButtonX3)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Location = New System.Drawing.Point(2, 290)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(553, 43)
        Me.Panel2.TabIndex = 1067
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label36.Location = New System.Drawing.Point(55, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(94, 24)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "Sample 2"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX3.Enabled = False
        Me.ButtonX3.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(466, 2)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(84, 32)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 180
        Me.ButtonX3.Text = "Send "
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Black
        Me.TextBox9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox9.Location = New System.Drawing.Point(241, 4)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(148, 34)
        Me.TextBox9.TabIndex = 181
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label35.Location = New System.Drawing.Point(392, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 24)
        Me.Label35.TabIndex = 182
        Me.Label35.Text = "Kgf.cm"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox8.Location = New System.Drawing.Point(151, 4)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(92, 34)
        Me.TextBox8.TabIndex = 183
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1.CheckValue = "Y"
        Me.CheckBoxX1.FocusCuesEnabled = False
        Me.CheckBoxX1.Location = New System.Drawing.Point(153, 183)
        Me.CheckBoxX1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(142, 36)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 1064
        Me.CheckBoxX1.Text = "One Point"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.CheckSignSize = New System.Drawing.Size(32, 32)
        Me.CheckBoxX2.FocusCuesEnabled = False
        Me.CheckBoxX2.Location = New System.Drawing.Point(314, 187)
        Me.CheckBoxX2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(130, 36)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 1063
        Me.CheckBoxX2.Text = "Two Point"
        Me.CheckBoxX2.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Black
        Me.TextBox7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox7.Location = New System.Drawing.Point(152, 255)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(92, 34)
        Me.TextBox7.TabIndex = 178
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(394, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 24)
        Me.Label7.TabIndex = 176
        Me.Label7.Text = "Kgf.cm"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Black
        Me.TextBox6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox6.Location = New System.Drawing.Point(242, 255)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(148, 34)
        Me.TextBox6.TabIndex = 175
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button8
        '
        Me.Button8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button8.Enabled = False
        Me.Button8.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button8.Location = New System.Drawing.Point(139, 378)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 51)
        Me.Button8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button8.TabIndex = 170
        Me.Button8.Text = "Cal Save"
        '
        'Button6
        '
        Me.Button6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button6.Location = New System.Drawing.Point(139, 102)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 51)
        Me.Button6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button6.TabIndex = 169
        Me.Button6.Text = "Start"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label33.Location = New System.Drawing.Point(223, 162)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 17)
        Me.Label33.TabIndex = 168
        Me.Label33.Text = "Reference Cal."
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(434, 158)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(90, 28)
        Me.NumericUpDown1.TabIndex = 167
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.ButtonX1.Enabled = False
        Me.ButtonX1.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(468, 253)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(84, 32)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 166
        Me.ButtonX1.Text = "Send "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label32.Location = New System.Drawing.Point(253, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(137, 24)
        Me.Label32.TabIndex = 164
        Me.Label32.Text = "Torque Meter"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(171, 219)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 24)
        Me.Label23.TabIndex = 163
        Me.Label23.Text = "TCG"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Microsoft JhengHei UI", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label12.Location = New System.Drawing.Point(124, 39)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 24)
        Me.Label12.TabIndex = 162
        Me.Label12.Text = "..."
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(434, 128)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(90, 28)
        Me.NumericUpDown2.TabIndex = 161
        Me.NumericUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(400, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 17)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "Calibration Torque"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 24)
        Me.Label6.TabIndex = 157
        Me.Label6.Text = "Sample 1"
        '
        'ProgressBarX2
        '
        Me.ProgressBarX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBarX2.Location = New System.Drawing.Point(0, 540)
        Me.ProgressBarX2.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBarX2.Name = "ProgressBarX2"
        Me.ProgressBarX2.Size = New System.Drawing.Size(557, 31)
        Me.ProgressBarX2.TabIndex = 153
        Me.ProgressBarX2.Text = "ProgressBarX2"
        '
        'Tab_Slope
        '
        Me.Tab_Slope.AttachedControl = Me.SuperTabControlPanel2
        Me.Tab_Slope.GlobalItem = False
        Me.Tab_Slope.Name = "Tab_Slope"
        Me.Tab_Slope.Text = "Cal.Value"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.Sample_G)
        Me.SuperTabControlPanel3.Controls.Add(Me.ID_G)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.Tab_Multiple
        Me.SuperTabControlPanel3.Visible = False
        '
        'Tab_Multiple
        '
        Me.Tab_Multiple.AttachedControl = Me.SuperTabControlPanel3
        Me.Tab_Multiple.GlobalItem = False
        Me.Tab_Multiple.Name = "Tab_Multiple"
        Me.Tab_Multiple.Text = "Multiple"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Button5)
        Me.SuperTabControlPanel1.Controls.Add(Me.Button7)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label11)
        Me.SuperTabControlPanel1.Controls.Add(Me.ProgressBarX1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.Tab_Intercept
        Me.SuperTabControlPanel1.Visible = False
        '
        'Button5
        '
        Me.Button5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button5.Location = New System.Drawing.Point(140, 137)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 51)
        Me.Button5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button5.TabIndex = 170
        Me.Button5.Text = "Start"
        '
        'Button7
        '
        Me.Button7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button7.Location = New System.Drawing.Point(255, 137)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 51)
        Me.Button7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button7.TabIndex = 171
        Me.Button7.Text = "Cal Save"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Microsoft JhengHei UI", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label11.Location = New System.Drawing.Point(122, 210)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 24)
        Me.Label11.TabIndex = 159
        Me.Label11.Text = "..."
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBarX1.Location = New System.Drawing.Point(0, 540)
        Me.ProgressBarX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(557, 31)
        Me.ProgressBarX1.TabIndex = 154
        Me.ProgressBarX1.Text = "ProgressBarX1"
        '
        'Tab_Intercept
        '
        Me.Tab_Intercept.AttachedControl = Me.SuperTabControlPanel1
        Me.Tab_Intercept.GlobalItem = False
        Me.Tab_Intercept.Name = "Tab_Intercept"
        Me.Tab_Intercept.Text = "Intercept"
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Controls.Add(Me.ProgressBarX4)
        Me.SuperTabControlPanel9.Controls.Add(Me.ButtonX10)
        Me.SuperTabControlPanel9.Controls.Add(Me.ButtonX9)
        Me.SuperTabControlPanel9.Controls.Add(Me.Label40)
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 31)
        Me.SuperTabControlPanel9.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(557, 571)
        Me.SuperTabControlPanel9.TabIndex = 0
        Me.SuperTabControlPanel9.TabItem = Me.Tab_Static
        Me.SuperTabControlPanel9.Visible = False
        '
        'ProgressBarX4
        '
        Me.ProgressBarX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBarX4.Location = New System.Drawing.Point(0, 540)
        Me.ProgressBarX4.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBarX4.Name = "ProgressBarX4"
        Me.ProgressBarX4.Size = New System.Drawing.Size(557, 31)
        Me.ProgressBarX4.TabIndex = 176
        Me.ProgressBarX4.Text = "ProgressBarX4"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX10.Enabled = False
        Me.ButtonX10.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX10.Location = New System.Drawing.Point(141, 137)
        Me.ButtonX10.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(104, 51)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.TabIndex = 173
        Me.ButtonX10.Text = "Start"
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Enabled = False
        Me.ButtonX9.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ButtonX9.Location = New System.Drawing.Point(256, 137)
        Me.ButtonX9.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(104, 51)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 174
        Me.ButtonX9.Text = "Cal Save"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label40.Font = New System.Drawing.Font("Microsoft JhengHei UI", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label40.Location = New System.Drawing.Point(123, 210)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 24)
        Me.Label40.TabIndex = 172
        Me.Label40.Text = "..."
        '
        'Tab_Static
        '
        Me.Tab_Static.AttachedControl = Me.SuperTabControlPanel9
        Me.Tab_Static.GlobalItem = False
        Me.Tab_Static.Name = "Tab_Static"
        Me.Tab_Static.Text = "Static"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(557, 602)
        Me.SuperTabControlPanel4.TabIndex = 0
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(557, 602)
        Me.SuperTabControlPanel7.TabIndex = 1
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(557, 602)
        Me.SuperTabControlPanel5.TabIndex = 0
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(743, 36)
        Me.SuperTabControlPanel6.TabIndex = 0
        '
        'CYC_Intercept_Timer
        '
        Me.CYC_Intercept_Timer.Interval = 20
        '
        'CYC_Slope_Timer
        '
        Me.CYC_Slope_Timer.Interval = 20
        '
        'CYC_Multiple_Timer
        '
        Me.CYC_Multiple_Timer.Interval = 20
        '
        'CYC_SAVE_Timer
        '
        Me.CYC_SAVE_Timer.Interval = 20
        '
        'CYC_Leave_Timer
        '
        Me.CYC_Leave_Timer.Interval = 20
        '
        'Tool_ID_Text
        '
        Me.Tool_ID_Text.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tool_ID_Text.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Tool_ID_Text.Location = New System.Drawing.Point(415, 35)
        Me.Tool_ID_Text.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tool_ID_Text.MaxLength = 20
        Me.Tool_ID_Text.Name = "Tool_ID_Text"
        Me.Tool_ID_Text.Size = New System.Drawing.Size(179, 25)
        Me.Tool_ID_Text.TabIndex = 1073
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Enabled = False
        Me.ButtonX4.Location = New System.Drawing.Point(598, 34)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(63, 24)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 1080
        Me.ButtonX4.Text = "Read"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Enabled = False
        Me.ButtonX5.Location = New System.Drawing.Point(661, 34)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(63, 24)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 1081
        Me.ButtonX5.Text = "Write"
        '
        'CYC_Dynamic_Timer
        '
        Me.CYC_Dynamic_Timer.Interval = 20
        '
        'CYC_Static_Timer
        '
        Me.CYC_Static_Timer.Interval = 20
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.DOT_64px
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(770, 56)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(31, 27)
        Me.PictureBox6.TabIndex = 1030
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'CYC_ID_Timer
        '
        Me.CYC_ID_Timer.Interval = 30
        '
        'Wait_4s_Timer
        '
        Me.Wait_4s_Timer.Interval = 4000
        '
        'CYC_ResetMaintCount_Timer
        '
        Me.CYC_ResetMaintCount_Timer.Interval = 20
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(879, 257)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(69, 16)
        Me.CheckBox5.TabIndex = 1095
        Me.CheckBox5.Text = "Mode_85"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'CYC_WriteSlope_Timer
        '
        Me.CYC_WriteSlope_Timer.Interval = 20
        '
        'FM_Timer
        '
        Me.FM_Timer.Enabled = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(871, 3)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(47, 16)
        Me.CheckBox7.TabIndex = 1102
        Me.CheckBox7.Text = "Clok"
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Visible = False
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX13.Enabled = False
        Me.ButtonX13.Location = New System.Drawing.Point(876, 275)
        Me.ButtonX13.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(63, 24)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 1109
        Me.ButtonX13.Text = "Leave Cal"
        Me.ButtonX13.Visible = False
        '
        'Cal_Start_Timer
        '
        Me.Cal_Start_Timer.Interval = 20
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(958, 169)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 12)
        Me.Label50.TabIndex = 1149
        Me.Label50.Text = "*10"
        Me.Label50.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(958, 133)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 12)
        Me.Label49.TabIndex = 1148
        Me.Label49.Text = "*10"
        Me.Label49.Visible = False
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX14.Enabled = False
        Me.ButtonX14.Location = New System.Drawing.Point(866, 66)
        Me.ButtonX14.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(112, 38)
        Me.ButtonX14.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX14.TabIndex = 1147
        Me.ButtonX14.Text = "Total Counts Reset"
        Me.ButtonX14.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(874, 115)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(68, 12)
        Me.Label48.TabIndex = 1146
        Me.Label48.Text = "Maint Counts"
        Me.Label48.Visible = False
        '
        'MaintCounts_NumericUpDown
        '
        Me.MaintCounts_NumericUpDown.Location = New System.Drawing.Point(868, 131)
        Me.MaintCounts_NumericUpDown.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.MaintCounts_NumericUpDown.Name = "MaintCounts_NumericUpDown"
        Me.MaintCounts_NumericUpDown.Size = New System.Drawing.Size(84, 22)
        Me.MaintCounts_NumericUpDown.TabIndex = 1145
        Me.MaintCounts_NumericUpDown.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(874, 155)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 12)
        Me.Label41.TabIndex = 1144
        Me.Label41.Text = "Total Counts"
        Me.Label41.Visible = False
        '
        'TotalCounts_NumericUpDown
        '
        Me.TotalCounts_NumericUpDown.Location = New System.Drawing.Point(868, 167)
        Me.TotalCounts_NumericUpDown.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.TotalCounts_NumericUpDown.Name = "TotalCounts_NumericUpDown"
        Me.TotalCounts_NumericUpDown.Size = New System.Drawing.Size(84, 22)
        Me.TotalCounts_NumericUpDown.TabIndex = 1143
        Me.TotalCounts_NumericUpDown.Visible = False
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Enabled = False
        Me.ButtonX11.Location = New System.Drawing.Point(866, 28)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(112, 36)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 1142
        Me.ButtonX11.Text = "Maint Counts Reset"
        '
        'CYC_ResetTotalCount_Timer
        '
        Me.CYC_ResetTotalCount_Timer.Interval = 20
        '
        'Button_P_RESET
        '
        Me.Button_P_RESET.Location = New System.Drawing.Point(866, 205)
        Me.Button_P_RESET.Name = "Button_P_RESET"
        Me.Button_P_RESET.Size = New System.Drawing.Size(112, 36)
        Me.Button_P_RESET.TabIndex = 1156
        Me.Button_P_RESET.Text = "COUNTER POINTER RESET"
        Me.Button_P_RESET.UseVisualStyleBackColor = True
        Me.Button_P_RESET.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1078, 651)
        Me.Controls.Add(Me.Button_P_RESET)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.ButtonX14)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.MaintCounts_NumericUpDown)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TotalCounts_NumericUpDown)
        Me.Controls.Add(Me.ButtonX11)
        Me.Controls.Add(Me.ButtonX13)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ButtonX4)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.Tool_ID_Text)
        Me.Controls.Add(Me.BNKID2)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.label22)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me.BNKID1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CMS_G)
        Me.Controls.Add(Me.KTM_G)
        Me.Controls.Add(Me.CTDS_G)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "VELLAVAN-CG-TAS Alignment System  NE ver-"
        Me.Sample_G.ResumeLayout(False)
        Me.Sample_G.PerformLayout()
        Me.ID_G.ResumeLayout(False)
        Me.ID_G.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.CMS_G.ResumeLayout(False)
        Me.CMS_G.PerformLayout()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.HideGroupBox.ResumeLayout(False)
        Me.HideGroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KTM_G.ResumeLayout(False)
        Me.KTM_G.PerformLayout()
        Me.CTDS_G.ResumeLayout(False)
        Me.CTDS_G.PerformLayout()
        CType(Me.DataGridView_ReceivedData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel2.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel8.ResumeLayout(False)
        Me.SuperTabControlPanel8.PerformLayout()
        Me.SuperTabControlPanel10.ResumeLayout(False)
        Me.SuperTabControlPanel10.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel2.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel1.PerformLayout()
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.SuperTabControlPanel9.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaintCounts_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalCounts_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents Clean As System.Windows.Forms.Button
    Public WithEvents label24 As System.Windows.Forms.Label
    Public WithEvents label25 As System.Windows.Forms.Label
    Public WithEvents label26 As System.Windows.Forms.Label
    Public WithEvents label27 As System.Windows.Forms.Label
    Public WithEvents label28 As System.Windows.Forms.Label
    Public WithEvents StatusLabel1 As System.Windows.Forms.Label
    Public WithEvents label29 As System.Windows.Forms.Label
    Public WithEvents STARTbutton As System.Windows.Forms.Button
    Public WithEvents StatusLabel7 As System.Windows.Forms.Label
    Public WithEvents label30 As System.Windows.Forms.Label
    Public WithEvents StatusLabel6 As System.Windows.Forms.Label
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Repeat As System.Windows.Forms.Button
    Public WithEvents CountTxt As System.Windows.Forms.Label
    Public WithEvents lab9 As System.Windows.Forms.Label
    Public WithEvents label31 As System.Windows.Forms.Label
    Public WithEvents StatusLabel19 As System.Windows.Forms.Label
    Public WithEvents StatusLabel18 As System.Windows.Forms.Label
    Public WithEvents StatusLabel17 As System.Windows.Forms.Label
    Public WithEvents StatusLabel16 As System.Windows.Forms.Label
    Public WithEvents StatusLabel15 As System.Windows.Forms.Label
    Public WithEvents label37 As System.Windows.Forms.Label
    Public WithEvents label38 As System.Windows.Forms.Label
    Public WithEvents TMStorque10 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque9 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque8 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque7 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque6 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque10 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque9 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque8 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque7 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque6 As System.Windows.Forms.TextBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents label20 As System.Windows.Forms.Label
    Public WithEvents label19 As System.Windows.Forms.Label
    Public WithEvents label18 As System.Windows.Forms.Label
    Public WithEvents label17 As System.Windows.Forms.Label
    Public WithEvents label16 As System.Windows.Forms.Label
    Public WithEvents label15 As System.Windows.Forms.Label
    Public WithEvents label14 As System.Windows.Forms.Label
    Public WithEvents label13 As System.Windows.Forms.Label
    Public WithEvents StatusLabel14 As System.Windows.Forms.Label
    Public WithEvents StatusLabel13 As System.Windows.Forms.Label
    Public WithEvents StatusLabel12 As System.Windows.Forms.Label
    Public WithEvents StatusLabel11 As System.Windows.Forms.Label
    Public WithEvents StatusLabel10 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents label5 As System.Windows.Forms.Label
    Public WithEvents TMStorque5 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque4 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque3 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque2 As System.Windows.Forms.TextBox
    Public WithEvents TMStorque1 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque5 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque4 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque3 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque2 As System.Windows.Forms.TextBox
    Public WithEvents CTDStorque1 As System.Windows.Forms.TextBox
    Public WithEvents scalebox As System.Windows.Forms.TextBox
    Public WithEvents label10 As System.Windows.Forms.Label
    Public WithEvents label9 As System.Windows.Forms.Label
    Public WithEvents StatusLabel8 As System.Windows.Forms.Label
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents button2 As System.Windows.Forms.Button
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_CommPort1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_CommPortStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_CommPortDataBits As System.Windows.Forms.ComboBox
    Public WithEvents label21 As System.Windows.Forms.Label
    Friend WithEvents ID_G As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents ComScale As System.Windows.Forms.ComboBox
    Public WithEvents SampleSize As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_CommPortStopBits2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Excel_Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Language As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ComboBox_Language As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ErrorTxt As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CMS_G As System.Windows.Forms.GroupBox
    Friend WithEvents Unit_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents HideGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RadioButton1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ProgressSteps1 As DevComponents.DotNetBar.ProgressSteps
    Friend WithEvents StepItem1 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem2 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem3 As DevComponents.DotNetBar.StepItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents KTM_G As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_CommPort2 As System.Windows.Forms.ComboBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox_CommPortParity2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Baudrate2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_CommPortDataBits2 As System.Windows.Forms.ComboBox
    Friend WithEvents CTDS_G As System.Windows.Forms.GroupBox
    Public WithEvents lab4 As System.Windows.Forms.Label
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents buttonStart As System.Windows.Forms.Button
    Friend WithEvents ComboBox_CommPortParity As System.Windows.Forms.ComboBox
    Friend WithEvents ShortR As System.Windows.Forms.Timer
    Friend WithEvents one_sec As System.Windows.Forms.Timer
    Friend WithEvents STARTbuttonClick As System.Windows.Forms.Timer
    Friend WithEvents DataGridView_ReceivedData As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Keep1000 As System.Windows.Forms.Timer
    Friend WithEvents DelayAllclean As System.Windows.Forms.Timer
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Timer_Min As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Me_close As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label_Byte0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Byte8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CMS_Byte0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte11 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte12 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte13 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte14 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte15 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte16 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte17 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CMS_Byte18 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer_Mult As System.Windows.Forms.Timer
    Friend WithEvents Timer_SIO As System.Windows.Forms.Timer
    Friend WithEvents Timer_Max As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents KTM1000_D_Timer As System.Windows.Forms.Timer
    Friend WithEvents add_data_KTM1000_Timer As System.Windows.Forms.Timer
    Friend WithEvents Auto_re_Timer As System.Windows.Forms.Timer
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Clear_Button As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Cal_Msg_Err_Timer As System.Windows.Forms.Timer
    Friend WithEvents Sam_Msg_Err_Timer As System.Windows.Forms.Timer
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel8 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents ProgressBarX3 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Tab_Dynamic As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel10 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Tab_WriteSlope As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Button8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProgressBarX2 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents Tab_Slope As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Tab_Multiple As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Button5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents Tab_Intercept As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel9 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents ProgressBarX4 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Tab_Static As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControlPanel7 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControlPanel5 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabControlPanel6 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents CYC_Intercept_Timer As System.Windows.Forms.Timer
    Friend WithEvents CYC_Slope_Timer As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents CYC_Multiple_Timer As System.Windows.Forms.Timer
    Friend WithEvents CYC_SAVE_Timer As System.Windows.Forms.Timer
    Friend WithEvents CYC_Leave_Timer As System.Windows.Forms.Timer
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CYC_Dynamic_Timer As System.Windows.Forms.Timer
    Friend WithEvents CYC_Static_Timer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents CYC_ID_Timer As System.Windows.Forms.Timer
    Friend WithEvents Wait_4s_Timer As System.Windows.Forms.Timer
    Friend WithEvents CYC_ResetMaintCount_Timer As System.Windows.Forms.Timer
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CYC_WriteSlope_Timer As System.Windows.Forms.Timer
    Friend WithEvents Mode86_Timer As System.Windows.Forms.Timer
    Friend WithEvents FM_Timer As System.Windows.Forms.Timer
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Cal_Start_Timer As System.Windows.Forms.Timer
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents MaintCounts_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TotalCounts_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CYC_ResetTotalCount_Timer As System.Windows.Forms.Timer
    Friend WithEvents Button_P_RESET As System.Windows.Forms.Button
End Class
