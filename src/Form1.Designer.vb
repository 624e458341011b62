Partial Class Form1
    Inherits System.Windows.Forms.Form

    'ATTENZIONE: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata  in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.COMPortSelect = New System.Windows.Forms.ComboBox()
        Me.ButtonOpenCOM = New System.Windows.Forms.Button()
        Me.TextBoxOUT = New System.Windows.Forms.TextBox()
        Me.ButtonCloseCOM = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TotPingErrorsText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.COMGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BaudRateSelect = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonClearTestMode = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TotPingsText = New System.Windows.Forms.TextBox()
        Me.PercentErrorsText = New System.Windows.Forms.TextBox()
        Me.CheckBoxTest = New System.Windows.Forms.CheckBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ButtonClearMonitor = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RButtonBW2 = New System.Windows.Forms.RadioButton()
        Me.RButtonBW0 = New System.Windows.Forms.RadioButton()
        Me.RButtonBW1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.buttonPot5dBm = New System.Windows.Forms.RadioButton()
        Me.buttonPot10dBm = New System.Windows.Forms.RadioButton()
        Me.buttonPot20dBm = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RButtonSF6 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF12 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF7 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF11 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF8 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF10 = New System.Windows.Forms.RadioButton()
        Me.RButtonSF9 = New System.Windows.Forms.RadioButton()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxMinRSSI = New System.Windows.Forms.TextBox()
        Me.TextBoxMaxRSSI = New System.Windows.Forms.TextBox()
        Me.errTxAdcPercentTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.controlTimerTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.errAdcPacketTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonClearAdcCiclico = New System.Windows.Forms.Button()
        Me.RSSITextBox = New System.Windows.Forms.TextBox()
        Me.AdcPacketTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxRxNormal = New System.Windows.Forms.CheckBox()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonSendCommand = New System.Windows.Forms.Button()
        Me.ButtonSendStringCmd = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LabelNet = New System.Windows.Forms.Label()
        Me.NetNoRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextString = New System.Windows.Forms.TextBox()
        Me.NetYesRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.RSSIEnButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NetNoRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.NetYesRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CommandModebtn = New System.Windows.Forms.Button()
        Me.CommandSection = New System.Windows.Forms.GroupBox()
        Me.CommandsGroupBox = New System.Windows.Forms.GroupBox()
        Me.PPNonebtn = New System.Windows.Forms.Button()
        Me.PPSlavebtn = New System.Windows.Forms.Button()
        Me.PPMasterbtn = New System.Windows.Forms.Button()
        Me.NetOFFbtn = New System.Windows.Forms.Button()
        Me.NetONbtn = New System.Windows.Forms.Button()
        Me.RSSIOffbtn = New System.Windows.Forms.Button()
        Me.RegisterListButton = New System.Windows.Forms.Button()
        Me.DefaultButton = New System.Windows.Forms.Button()
        Me.RSSIOnbtn = New System.Windows.Forms.Button()
        Me.CommandBox = New System.Windows.Forms.ComboBox()
        Me.LocalStatusBox = New System.Windows.Forms.GroupBox()
        Me.RSSILabel = New System.Windows.Forms.Label()
        Me.TXTimeLabel = New System.Windows.Forms.Label()
        Me.MasterSlaveLabel = New System.Windows.Forms.Label()
        Me.SFLabel = New System.Windows.Forms.Label()
        Me.RFPowerLabel = New System.Windows.Forms.Label()
        Me.BandwidthLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.NetworkLabel = New System.Windows.Forms.Label()
        Me.NetENLabel = New System.Windows.Forms.Label()
        Me.SendingStringModeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RadioTestModeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RXNormalTXADCModeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ConfigurationModeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.DebugLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.COMGroupBox.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.CommandSection.SuspendLayout()
        Me.CommandsGroupBox.SuspendLayout()
        Me.LocalStatusBox.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 115200
        Me.SerialPort1.PortName = "COM4"
        '
        'COMPortSelect
        '
        Me.COMPortSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMPortSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMPortSelect.FormattingEnabled = True
        Me.COMPortSelect.Location = New System.Drawing.Point(53, 14)
        Me.COMPortSelect.Name = "COMPortSelect"
        Me.COMPortSelect.Size = New System.Drawing.Size(95, 23)
        Me.COMPortSelect.TabIndex = 2
        '
        'ButtonOpenCOM
        '
        Me.ButtonOpenCOM.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenCOM.Location = New System.Drawing.Point(163, 14)
        Me.ButtonOpenCOM.Name = "ButtonOpenCOM"
        Me.ButtonOpenCOM.Size = New System.Drawing.Size(47, 40)
        Me.ButtonOpenCOM.TabIndex = 44
        Me.ButtonOpenCOM.Text = "Open COM"
        Me.ButtonOpenCOM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonOpenCOM.UseVisualStyleBackColor = True
        '
        'TextBoxOUT
        '
        Me.TextBoxOUT.AcceptsReturn = True
        Me.TextBoxOUT.AcceptsTab = True
        Me.TextBoxOUT.AllowDrop = True
        Me.TextBoxOUT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBoxOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOUT.ForeColor = System.Drawing.Color.Gray
        Me.TextBoxOUT.Location = New System.Drawing.Point(6, 19)
        Me.TextBoxOUT.Multiline = True
        Me.TextBoxOUT.Name = "TextBoxOUT"
        Me.TextBoxOUT.ReadOnly = True
        Me.TextBoxOUT.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxOUT.Size = New System.Drawing.Size(663, 470)
        Me.TextBoxOUT.TabIndex = 45
        '
        'ButtonCloseCOM
        '
        Me.ButtonCloseCOM.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!)
        Me.ButtonCloseCOM.Location = New System.Drawing.Point(216, 14)
        Me.ButtonCloseCOM.Name = "ButtonCloseCOM"
        Me.ButtonCloseCOM.Size = New System.Drawing.Size(45, 41)
        Me.ButtonCloseCOM.TabIndex = 49
        Me.ButtonCloseCOM.Text = "Close COM"
        Me.ButtonCloseCOM.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1190, 22)
        Me.StatusStrip1.TabIndex = 51
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(0, 3, 30, 2)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel1.Text = "Port: "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Margin = New System.Windows.Forms.Padding(0, 3, 30, 2)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(63, 17)
        Me.ToolStripStatusLabel2.Text = "BaudRate: "
        Me.ToolStripStatusLabel2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Margin = New System.Windows.Forms.Padding(0, 3, 30, 2)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel3.Text = "DataBits: "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Margin = New System.Windows.Forms.Padding(0, 3, 30, 2)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel4.Text = "Parity: "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Margin = New System.Windows.Forms.Padding(0, 3, 30, 2)
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel5.Text = "StopBits: "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Margin = New System.Windows.Forms.Padding(300, 3, 0, 2)
        Me.ToolStripStatusLabel6.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(0, 17)
        '
        'TotPingErrorsText
        '
        Me.TotPingErrorsText.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotPingErrorsText.Location = New System.Drawing.Point(381, 22)
        Me.TotPingErrorsText.Name = "TotPingErrorsText"
        Me.TotPingErrorsText.ReadOnly = True
        Me.TotPingErrorsText.Size = New System.Drawing.Size(49, 21)
        Me.TotPingErrorsText.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(334, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Errors:"
        '
        'COMGroupBox
        '
        Me.COMGroupBox.Controls.Add(Me.Label15)
        Me.COMGroupBox.Controls.Add(Me.Label16)
        Me.COMGroupBox.Controls.Add(Me.BaudRateSelect)
        Me.COMGroupBox.Controls.Add(Me.COMPortSelect)
        Me.COMGroupBox.Controls.Add(Me.ButtonOpenCOM)
        Me.COMGroupBox.Controls.Add(Me.ButtonCloseCOM)
        Me.COMGroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMGroupBox.Location = New System.Drawing.Point(12, 29)
        Me.COMGroupBox.Name = "COMGroupBox"
        Me.COMGroupBox.Size = New System.Drawing.Size(268, 76)
        Me.COMGroupBox.TabIndex = 59
        Me.COMGroupBox.TabStop = False
        Me.COMGroupBox.Text = "COM PORT"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(13, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 14)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Baud"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(13, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 14)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Port"
        '
        'BaudRateSelect
        '
        Me.BaudRateSelect.BackColor = System.Drawing.SystemColors.Menu
        Me.BaudRateSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BaudRateSelect.FormattingEnabled = True
        Me.BaudRateSelect.Items.AddRange(New Object() {"9600", "115200"})
        Me.BaudRateSelect.Location = New System.Drawing.Point(53, 43)
        Me.BaudRateSelect.Name = "BaudRateSelect"
        Me.BaudRateSelect.Size = New System.Drawing.Size(95, 24)
        Me.BaudRateSelect.TabIndex = 50
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ButtonClearTestMode)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.TotPingsText)
        Me.GroupBox4.Controls.Add(Me.PercentErrorsText)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.TotPingErrorsText)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 37)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(462, 103)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        '
        'ButtonClearTestMode
        '
        Me.ButtonClearTestMode.Location = New System.Drawing.Point(355, 63)
        Me.ButtonClearTestMode.Name = "ButtonClearTestMode"
        Me.ButtonClearTestMode.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClearTestMode.TabIndex = 69
        Me.ButtonClearTestMode.Text = "Reset Valori"
        Me.ButtonClearTestMode.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(75, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 15)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "Percentage Errors:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 15)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Total trasmitted pings:"
        '
        'TotPingsText
        '
        Me.TotPingsText.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TotPingsText.Location = New System.Drawing.Point(192, 19)
        Me.TotPingsText.Name = "TotPingsText"
        Me.TotPingsText.ReadOnly = True
        Me.TotPingsText.Size = New System.Drawing.Size(100, 21)
        Me.TotPingsText.TabIndex = 66
        '
        'PercentErrorsText
        '
        Me.PercentErrorsText.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PercentErrorsText.Location = New System.Drawing.Point(192, 60)
        Me.PercentErrorsText.MaxLength = 3
        Me.PercentErrorsText.Name = "PercentErrorsText"
        Me.PercentErrorsText.ReadOnly = True
        Me.PercentErrorsText.Size = New System.Drawing.Size(49, 21)
        Me.PercentErrorsText.TabIndex = 65
        '
        'CheckBoxTest
        '
        Me.CheckBoxTest.AutoSize = True
        Me.CheckBoxTest.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBoxTest.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxTest.Location = New System.Drawing.Point(6, 11)
        Me.CheckBoxTest.Name = "CheckBoxTest"
        Me.CheckBoxTest.Size = New System.Drawing.Size(146, 20)
        Me.CheckBoxTest.TabIndex = 71
        Me.CheckBoxTest.Text = "RADIO TEST-MODE"
        Me.CheckBoxTest.UseVisualStyleBackColor = True
        '
        'ButtonClearMonitor
        '
        Me.ButtonClearMonitor.Location = New System.Drawing.Point(6, 495)
        Me.ButtonClearMonitor.Name = "ButtonClearMonitor"
        Me.ButtonClearMonitor.Size = New System.Drawing.Size(103, 22)
        Me.ButtonClearMonitor.TabIndex = 63
        Me.ButtonClearMonitor.Text = "Clear Monitor"
        Me.ButtonClearMonitor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonClearMonitor.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBoxOUT)
        Me.GroupBox5.Controls.Add(Me.ButtonClearMonitor)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 108)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(675, 523)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(342, 118)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PARAMETERS"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RButtonBW2)
        Me.GroupBox9.Controls.Add(Me.RButtonBW0)
        Me.GroupBox9.Controls.Add(Me.RButtonBW1)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(244, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(81, 94)
        Me.GroupBox9.TabIndex = 64
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "BandWidth"
        '
        'RButtonBW2
        '
        Me.RButtonBW2.AutoSize = True
        Me.RButtonBW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonBW2.Location = New System.Drawing.Point(6, 61)
        Me.RButtonBW2.Name = "RButtonBW2"
        Me.RButtonBW2.Size = New System.Drawing.Size(64, 17)
        Me.RButtonBW2.TabIndex = 67
        Me.RButtonBW2.TabStop = True
        Me.RButtonBW2.Text = "125 Khz"
        Me.RButtonBW2.UseVisualStyleBackColor = True
        '
        'RButtonBW0
        '
        Me.RButtonBW0.AutoSize = True
        Me.RButtonBW0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonBW0.Location = New System.Drawing.Point(6, 23)
        Me.RButtonBW0.Name = "RButtonBW0"
        Me.RButtonBW0.Size = New System.Drawing.Size(67, 17)
        Me.RButtonBW0.TabIndex = 65
        Me.RButtonBW0.TabStop = True
        Me.RButtonBW0.Text = "20,8 Khz"
        Me.RButtonBW0.UseVisualStyleBackColor = True
        '
        'RButtonBW1
        '
        Me.RButtonBW1.AutoSize = True
        Me.RButtonBW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonBW1.Location = New System.Drawing.Point(6, 41)
        Me.RButtonBW1.Name = "RButtonBW1"
        Me.RButtonBW1.Size = New System.Drawing.Size(67, 17)
        Me.RButtonBW1.TabIndex = 66
        Me.RButtonBW1.TabStop = True
        Me.RButtonBW1.Text = "62,5 Khz"
        Me.RButtonBW1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.buttonPot5dBm)
        Me.GroupBox7.Controls.Add(Me.buttonPot10dBm)
        Me.GroupBox7.Controls.Add(Me.buttonPot20dBm)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(22, 17)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(88, 92)
        Me.GroupBox7.TabIndex = 64
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "RF Power"
        '
        'buttonPot5dBm
        '
        Me.buttonPot5dBm.AutoSize = True
        Me.buttonPot5dBm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPot5dBm.Location = New System.Drawing.Point(6, 23)
        Me.buttonPot5dBm.Name = "buttonPot5dBm"
        Me.buttonPot5dBm.Size = New System.Drawing.Size(58, 17)
        Me.buttonPot5dBm.TabIndex = 58
        Me.buttonPot5dBm.TabStop = True
        Me.buttonPot5dBm.Text = "+5dBm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.buttonPot5dBm.UseVisualStyleBackColor = True
        '
        'buttonPot10dBm
        '
        Me.buttonPot10dBm.AutoSize = True
        Me.buttonPot10dBm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPot10dBm.Location = New System.Drawing.Point(6, 45)
        Me.buttonPot10dBm.Name = "buttonPot10dBm"
        Me.buttonPot10dBm.Size = New System.Drawing.Size(64, 17)
        Me.buttonPot10dBm.TabIndex = 59
        Me.buttonPot10dBm.TabStop = True
        Me.buttonPot10dBm.Text = "+10dBm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.buttonPot10dBm.UseVisualStyleBackColor = True
        '
        'buttonPot20dBm
        '
        Me.buttonPot20dBm.AutoSize = True
        Me.buttonPot20dBm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPot20dBm.Location = New System.Drawing.Point(6, 68)
        Me.buttonPot20dBm.Name = "buttonPot20dBm"
        Me.buttonPot20dBm.Size = New System.Drawing.Size(64, 17)
        Me.buttonPot20dBm.TabIndex = 60
        Me.buttonPot20dBm.TabStop = True
        Me.buttonPot20dBm.Text = "+20dBm"
        Me.buttonPot20dBm.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RButtonSF6)
        Me.GroupBox8.Controls.Add(Me.RButtonSF12)
        Me.GroupBox8.Controls.Add(Me.RButtonSF7)
        Me.GroupBox8.Controls.Add(Me.RButtonSF11)
        Me.GroupBox8.Controls.Add(Me.RButtonSF8)
        Me.GroupBox8.Controls.Add(Me.RButtonSF10)
        Me.GroupBox8.Controls.Add(Me.RButtonSF9)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(116, 17)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(122, 92)
        Me.GroupBox8.TabIndex = 64
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Spreading Factor"
        '
        'RButtonSF6
        '
        Me.RButtonSF6.AutoSize = True
        Me.RButtonSF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF6.Location = New System.Drawing.Point(6, 25)
        Me.RButtonSF6.Name = "RButtonSF6"
        Me.RButtonSF6.Size = New System.Drawing.Size(31, 17)
        Me.RButtonSF6.TabIndex = 62
        Me.RButtonSF6.TabStop = True
        Me.RButtonSF6.Text = "6"
        Me.ToolTip1.SetToolTip(Me.RButtonSF6, "SF = 64 chip/symbol")
        Me.RButtonSF6.UseVisualStyleBackColor = True
        '
        'RButtonSF12
        '
        Me.RButtonSF12.AutoSize = True
        Me.RButtonSF12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF12.Location = New System.Drawing.Point(80, 25)
        Me.RButtonSF12.Name = "RButtonSF12"
        Me.RButtonSF12.Size = New System.Drawing.Size(37, 17)
        Me.RButtonSF12.TabIndex = 68
        Me.RButtonSF12.TabStop = True
        Me.RButtonSF12.Text = "12"
        Me.ToolTip1.SetToolTip(Me.RButtonSF12, "SF = 4096 chip/symbol")
        Me.RButtonSF12.UseVisualStyleBackColor = True
        '
        'RButtonSF7
        '
        Me.RButtonSF7.AutoSize = True
        Me.RButtonSF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF7.Location = New System.Drawing.Point(6, 42)
        Me.RButtonSF7.Name = "RButtonSF7"
        Me.RButtonSF7.Size = New System.Drawing.Size(31, 17)
        Me.RButtonSF7.TabIndex = 63
        Me.RButtonSF7.TabStop = True
        Me.RButtonSF7.Text = "7"
        Me.ToolTip1.SetToolTip(Me.RButtonSF7, "SF = 128 chip/symbol")
        Me.RButtonSF7.UseVisualStyleBackColor = True
        '
        'RButtonSF11
        '
        Me.RButtonSF11.AutoSize = True
        Me.RButtonSF11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF11.Location = New System.Drawing.Point(43, 59)
        Me.RButtonSF11.Name = "RButtonSF11"
        Me.RButtonSF11.Size = New System.Drawing.Size(37, 17)
        Me.RButtonSF11.TabIndex = 67
        Me.RButtonSF11.TabStop = True
        Me.RButtonSF11.Text = "11"
        Me.ToolTip1.SetToolTip(Me.RButtonSF11, "SF = 2048 chip/symbol")
        Me.RButtonSF11.UseVisualStyleBackColor = True
        '
        'RButtonSF8
        '
        Me.RButtonSF8.AutoSize = True
        Me.RButtonSF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF8.Location = New System.Drawing.Point(6, 59)
        Me.RButtonSF8.Name = "RButtonSF8"
        Me.RButtonSF8.Size = New System.Drawing.Size(31, 17)
        Me.RButtonSF8.TabIndex = 64
        Me.RButtonSF8.TabStop = True
        Me.RButtonSF8.Text = "8"
        Me.ToolTip1.SetToolTip(Me.RButtonSF8, "SF = 256 chip/symbol")
        Me.RButtonSF8.UseVisualStyleBackColor = True
        '
        'RButtonSF10
        '
        Me.RButtonSF10.AutoSize = True
        Me.RButtonSF10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF10.Location = New System.Drawing.Point(43, 42)
        Me.RButtonSF10.Name = "RButtonSF10"
        Me.RButtonSF10.Size = New System.Drawing.Size(37, 17)
        Me.RButtonSF10.TabIndex = 66
        Me.RButtonSF10.TabStop = True
        Me.RButtonSF10.Text = "10"
        Me.ToolTip1.SetToolTip(Me.RButtonSF10, "SF = 1024 chip/symbol")
        Me.RButtonSF10.UseVisualStyleBackColor = True
        '
        'RButtonSF9
        '
        Me.RButtonSF9.AutoSize = True
        Me.RButtonSF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RButtonSF9.Location = New System.Drawing.Point(43, 25)
        Me.RButtonSF9.Name = "RButtonSF9"
        Me.RButtonSF9.Size = New System.Drawing.Size(31, 17)
        Me.RButtonSF9.TabIndex = 65
        Me.RButtonSF9.TabStop = True
        Me.RButtonSF9.Text = "9"
        Me.ToolTip1.SetToolTip(Me.RButtonSF9, "SF = 512 chip/symbol")
        Me.RButtonSF9.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.TextBoxMinRSSI)
        Me.GroupBox6.Controls.Add(Me.TextBoxMaxRSSI)
        Me.GroupBox6.Controls.Add(Me.errTxAdcPercentTextBox)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.controlTimerTextBox)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.errAdcPacketTextBox)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.ButtonClearAdcCiclico)
        Me.GroupBox6.Controls.Add(Me.RSSITextBox)
        Me.GroupBox6.Controls.Add(Me.AdcPacketTextBox)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(9, 76)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(462, 193)
        Me.GroupBox6.TabIndex = 66
        Me.GroupBox6.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 119)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 15)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Percent. not received:"
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(389, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 15)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "dBm"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(389, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "dBm"
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(226, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 15)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "RSSI min value:"
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(226, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 15)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "RSSI max value:"
        Me.Label9.Visible = False
        '
        'TextBoxMinRSSI
        '
        Me.TextBoxMinRSSI.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxMinRSSI.ForeColor = System.Drawing.Color.Transparent
        Me.TextBoxMinRSSI.Location = New System.Drawing.Point(337, 116)
        Me.TextBoxMinRSSI.Name = "TextBoxMinRSSI"
        Me.TextBoxMinRSSI.ReadOnly = True
        Me.TextBoxMinRSSI.Size = New System.Drawing.Size(47, 21)
        Me.TextBoxMinRSSI.TabIndex = 21
        Me.TextBoxMinRSSI.Text = "1"
        Me.TextBoxMinRSSI.Visible = False
        '
        'TextBoxMaxRSSI
        '
        Me.TextBoxMaxRSSI.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxMaxRSSI.ForeColor = System.Drawing.Color.Transparent
        Me.TextBoxMaxRSSI.Location = New System.Drawing.Point(337, 86)
        Me.TextBoxMaxRSSI.Name = "TextBoxMaxRSSI"
        Me.TextBoxMaxRSSI.ReadOnly = True
        Me.TextBoxMaxRSSI.Size = New System.Drawing.Size(45, 21)
        Me.TextBoxMaxRSSI.TabIndex = 20
        Me.TextBoxMaxRSSI.Text = "-200"
        Me.TextBoxMaxRSSI.Visible = False
        '
        'errTxAdcPercentTextBox
        '
        Me.errTxAdcPercentTextBox.Location = New System.Drawing.Point(146, 115)
        Me.errTxAdcPercentTextBox.Name = "errTxAdcPercentTextBox"
        Me.errTxAdcPercentTextBox.Size = New System.Drawing.Size(49, 21)
        Me.errTxAdcPercentTextBox.TabIndex = 15
        Me.errTxAdcPercentTextBox.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(245, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Control Timer (sec) ="
        Me.Label8.Visible = False
        '
        'controlTimerTextBox
        '
        Me.controlTimerTextBox.Location = New System.Drawing.Point(372, 18)
        Me.controlTimerTextBox.Name = "controlTimerTextBox"
        Me.controlTimerTextBox.Size = New System.Drawing.Size(49, 21)
        Me.controlTimerTextBox.TabIndex = 12
        Me.controlTimerTextBox.Text = "10"
        Me.ToolTip1.SetToolTip(Me.controlTimerTextBox, "NOTA: tale timer deve essere uguale allintervallo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " di invio pacchetti del Trasmettitore AdcCiclico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "(ADC TX TIME, Comando: ATS30) ")
        Me.controlTimerTextBox.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Not received packets:"
        Me.Label7.Visible = False
        '
        'errAdcPacketTextBox
        '
        Me.errAdcPacketTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.errAdcPacketTextBox.Location = New System.Drawing.Point(146, 85)
        Me.errAdcPacketTextBox.Name = "errAdcPacketTextBox"
        Me.errAdcPacketTextBox.ReadOnly = True
        Me.errAdcPacketTextBox.Size = New System.Drawing.Size(49, 21)
        Me.errAdcPacketTextBox.TabIndex = 9
        Me.errAdcPacketTextBox.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(226, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "RSSI current value:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Received packets:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ButtonClearAdcCiclico
        '
        Me.ButtonClearAdcCiclico.Location = New System.Drawing.Point(355, 164)
        Me.ButtonClearAdcCiclico.Name = "ButtonClearAdcCiclico"
        Me.ButtonClearAdcCiclico.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClearAdcCiclico.TabIndex = 4
        Me.ButtonClearAdcCiclico.Text = "Reset Valori"
        Me.ButtonClearAdcCiclico.UseVisualStyleBackColor = True
        Me.ButtonClearAdcCiclico.Visible = False
        '
        'RSSITextBox
        '
        Me.RSSITextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.RSSITextBox.Location = New System.Drawing.Point(337, 52)
        Me.RSSITextBox.Name = "RSSITextBox"
        Me.RSSITextBox.ReadOnly = True
        Me.RSSITextBox.Size = New System.Drawing.Size(84, 21)
        Me.RSSITextBox.TabIndex = 2
        '
        'AdcPacketTextBox
        '
        Me.AdcPacketTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AdcPacketTextBox.Location = New System.Drawing.Point(146, 52)
        Me.AdcPacketTextBox.Name = "AdcPacketTextBox"
        Me.AdcPacketTextBox.ReadOnly = True
        Me.AdcPacketTextBox.Size = New System.Drawing.Size(49, 21)
        Me.AdcPacketTextBox.TabIndex = 1
        '
        'CheckBoxRxNormal
        '
        Me.CheckBoxRxNormal.AutoSize = True
        Me.CheckBoxRxNormal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBoxRxNormal.FlatAppearance.BorderSize = 2
        Me.CheckBoxRxNormal.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxRxNormal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRxNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxRxNormal.Location = New System.Drawing.Point(9, 17)
        Me.CheckBoxRxNormal.Name = "CheckBoxRxNormal"
        Me.CheckBoxRxNormal.Size = New System.Drawing.Size(165, 20)
        Me.CheckBoxRxNormal.TabIndex = 8
        Me.CheckBoxRxNormal.Text = "RX NORMAL - TX ADC"
        Me.ToolTip1.SetToolTip(Me.CheckBoxRxNormal, "NOTA: attiva RSSI Enable (comandoATS7=1) e seleziona il funzionamento" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di rete" &
        " e il timer di controllo prima di attivare la modalità Tx adc ciclico")
        Me.CheckBoxRxNormal.UseVisualStyleBackColor = True
        '
        'ButtonSendCommand
        '
        Me.ButtonSendCommand.AccessibleDescription = ""
        Me.ButtonSendCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSendCommand.Location = New System.Drawing.Point(232, 13)
        Me.ButtonSendCommand.Name = "ButtonSendCommand"
        Me.ButtonSendCommand.Size = New System.Drawing.Size(86, 23)
        Me.ButtonSendCommand.TabIndex = 1
        Me.ButtonSendCommand.Text = "Send"
        Me.ToolTip1.SetToolTip(Me.ButtonSendCommand, "Assicurarsi di aver aperto i cavalieri prima di inviare un comando")
        Me.ButtonSendCommand.UseVisualStyleBackColor = True
        '
        'ButtonSendStringCmd
        '
        Me.ButtonSendStringCmd.AccessibleDescription = ""
        Me.ButtonSendStringCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSendStringCmd.Location = New System.Drawing.Point(6, 158)
        Me.ButtonSendStringCmd.Name = "ButtonSendStringCmd"
        Me.ButtonSendStringCmd.Size = New System.Drawing.Size(86, 23)
        Me.ButtonSendStringCmd.TabIndex = 69
        Me.ButtonSendStringCmd.Text = "Send"
        Me.ToolTip1.SetToolTip(Me.ButtonSendStringCmd, "Assicurarsi di aver aperto i cavalieri prima di inviare un comando")
        Me.ButtonSendStringCmd.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Controls.Add(Me.TabPage3)
        Me.TabControl.Controls.Add(Me.TabPage4)
        Me.TabControl.Location = New System.Drawing.Point(698, 29)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(488, 602)
        Me.TabControl.TabIndex = 72
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.LabelNet)
        Me.TabPage1.Controls.Add(Me.ButtonSendStringCmd)
        Me.TabPage1.Controls.Add(Me.NetNoRadioButton1)
        Me.TabPage1.Controls.Add(Me.TextString)
        Me.TabPage1.Controls.Add(Me.NetYesRadioButton1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(480, 576)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Sending String Mode"
        '
        'LabelNet
        '
        Me.LabelNet.AutoSize = True
        Me.LabelNet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelNet.Location = New System.Drawing.Point(3, 6)
        Me.LabelNet.Name = "LabelNet"
        Me.LabelNet.Size = New System.Drawing.Size(104, 14)
        Me.LabelNet.TabIndex = 73
        Me.LabelNet.Text = "Network enabled:"
        '
        'NetNoRadioButton1
        '
        Me.NetNoRadioButton1.AutoSize = True
        Me.NetNoRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetNoRadioButton1.Location = New System.Drawing.Point(187, 5)
        Me.NetNoRadioButton1.Name = "NetNoRadioButton1"
        Me.NetNoRadioButton1.Size = New System.Drawing.Size(39, 17)
        Me.NetNoRadioButton1.TabIndex = 74
        Me.NetNoRadioButton1.TabStop = True
        Me.NetNoRadioButton1.Text = "No"
        Me.NetNoRadioButton1.UseVisualStyleBackColor = True
        '
        'TextString
        '
        Me.TextString.Location = New System.Drawing.Point(6, 28)
        Me.TextString.Multiline = True
        Me.TextString.Name = "TextString"
        Me.TextString.Size = New System.Drawing.Size(439, 124)
        Me.TextString.TabIndex = 68
        '
        'NetYesRadioButton1
        '
        Me.NetYesRadioButton1.AutoSize = True
        Me.NetYesRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetYesRadioButton1.Location = New System.Drawing.Point(138, 5)
        Me.NetYesRadioButton1.Name = "NetYesRadioButton1"
        Me.NetYesRadioButton1.Size = New System.Drawing.Size(43, 17)
        Me.NetYesRadioButton1.TabIndex = 75
        Me.NetYesRadioButton1.TabStop = True
        Me.NetYesRadioButton1.Text = "Yes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NetYesRadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.CheckBoxTest)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(480, 576)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Radio Test Mode"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.ClearButton)
        Me.TabPage3.Controls.Add(Me.RSSIEnButton)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.NetNoRadioButton2)
        Me.TabPage3.Controls.Add(Me.NetYesRadioButton2)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.CheckBoxRxNormal)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(480, 576)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "RX Normal - TX ADC Mode"
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(76, 43)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton.TabIndex = 80
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'RSSIEnButton
        '
        Me.RSSIEnButton.Location = New System.Drawing.Point(6, 43)
        Me.RSSIEnButton.Name = "RSSIEnButton"
        Me.RSSIEnButton.Size = New System.Drawing.Size(64, 23)
        Me.RSSIEnButton.TabIndex = 79
        Me.RSSIEnButton.Text = "RSSI"
        Me.RSSIEnButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(180, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 14)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Network enabled:"
        '
        'NetNoRadioButton2
        '
        Me.NetNoRadioButton2.AutoSize = True
        Me.NetNoRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetNoRadioButton2.Location = New System.Drawing.Point(333, 17)
        Me.NetNoRadioButton2.Name = "NetNoRadioButton2"
        Me.NetNoRadioButton2.Size = New System.Drawing.Size(39, 17)
        Me.NetNoRadioButton2.TabIndex = 77
        Me.NetNoRadioButton2.TabStop = True
        Me.NetNoRadioButton2.Text = "No"
        Me.NetNoRadioButton2.UseVisualStyleBackColor = True
        '
        'NetYesRadioButton2
        '
        Me.NetYesRadioButton2.AutoSize = True
        Me.NetYesRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetYesRadioButton2.Location = New System.Drawing.Point(290, 17)
        Me.NetYesRadioButton2.Name = "NetYesRadioButton2"
        Me.NetYesRadioButton2.Size = New System.Drawing.Size(43, 17)
        Me.NetYesRadioButton2.TabIndex = 78
        Me.NetYesRadioButton2.TabStop = True
        Me.NetYesRadioButton2.Text = "Yes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NetYesRadioButton2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.CommandModebtn)
        Me.TabPage4.Controls.Add(Me.CommandSection)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(480, 576)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Configuration Mode"
        '
        'CommandModebtn
        '
        Me.CommandModebtn.Location = New System.Drawing.Point(3, 3)
        Me.CommandModebtn.Name = "CommandModebtn"
        Me.CommandModebtn.Size = New System.Drawing.Size(134, 23)
        Me.CommandModebtn.TabIndex = 68
        Me.CommandModebtn.Text = "Enter Command Mode"
        Me.CommandModebtn.UseVisualStyleBackColor = True
        '
        'CommandSection
        '
        Me.CommandSection.Controls.Add(Me.CommandsGroupBox)
        Me.CommandSection.Controls.Add(Me.GroupBox2)
        Me.CommandSection.Controls.Add(Me.CommandBox)
        Me.CommandSection.Controls.Add(Me.ButtonSendCommand)
        Me.CommandSection.Enabled = False
        Me.CommandSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.CommandSection.Location = New System.Drawing.Point(3, 29)
        Me.CommandSection.Name = "CommandSection"
        Me.CommandSection.Size = New System.Drawing.Size(473, 365)
        Me.CommandSection.TabIndex = 67
        Me.CommandSection.TabStop = False
        '
        'CommandsGroupBox
        '
        Me.CommandsGroupBox.Controls.Add(Me.PPNonebtn)
        Me.CommandsGroupBox.Controls.Add(Me.PPSlavebtn)
        Me.CommandsGroupBox.Controls.Add(Me.PPMasterbtn)
        Me.CommandsGroupBox.Controls.Add(Me.NetOFFbtn)
        Me.CommandsGroupBox.Controls.Add(Me.NetONbtn)
        Me.CommandsGroupBox.Controls.Add(Me.RSSIOffbtn)
        Me.CommandsGroupBox.Controls.Add(Me.RegisterListButton)
        Me.CommandsGroupBox.Controls.Add(Me.DefaultButton)
        Me.CommandsGroupBox.Controls.Add(Me.RSSIOnbtn)
        Me.CommandsGroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CommandsGroupBox.Location = New System.Drawing.Point(9, 47)
        Me.CommandsGroupBox.Name = "CommandsGroupBox"
        Me.CommandsGroupBox.Size = New System.Drawing.Size(438, 147)
        Me.CommandsGroupBox.TabIndex = 69
        Me.CommandsGroupBox.TabStop = False
        Me.CommandsGroupBox.Text = "COMMANDS"
        '
        'PPNonebtn
        '
        Me.PPNonebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PPNonebtn.Location = New System.Drawing.Point(6, 116)
        Me.PPNonebtn.Name = "PPNonebtn"
        Me.PPNonebtn.Size = New System.Drawing.Size(138, 23)
        Me.PPNonebtn.TabIndex = 75
        Me.PPNonebtn.Text = "PingPong: None"
        Me.PPNonebtn.UseVisualStyleBackColor = True
        '
        'PPSlavebtn
        '
        Me.PPSlavebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PPSlavebtn.Location = New System.Drawing.Point(6, 92)
        Me.PPSlavebtn.Name = "PPSlavebtn"
        Me.PPSlavebtn.Size = New System.Drawing.Size(138, 23)
        Me.PPSlavebtn.TabIndex = 74
        Me.PPSlavebtn.Text = "PingPong: Slave"
        Me.PPSlavebtn.UseVisualStyleBackColor = True
        '
        'PPMasterbtn
        '
        Me.PPMasterbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PPMasterbtn.Location = New System.Drawing.Point(6, 69)
        Me.PPMasterbtn.Name = "PPMasterbtn"
        Me.PPMasterbtn.Size = New System.Drawing.Size(138, 23)
        Me.PPMasterbtn.TabIndex = 73
        Me.PPMasterbtn.Text = "PingPong: Master"
        Me.PPMasterbtn.UseVisualStyleBackColor = True
        '
        'NetOFFbtn
        '
        Me.NetOFFbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NetOFFbtn.Location = New System.Drawing.Point(291, 92)
        Me.NetOFFbtn.Name = "NetOFFbtn"
        Me.NetOFFbtn.Size = New System.Drawing.Size(138, 23)
        Me.NetOFFbtn.TabIndex = 72
        Me.NetOFFbtn.Text = "Network Enable OFF"
        Me.NetOFFbtn.UseVisualStyleBackColor = True
        '
        'NetONbtn
        '
        Me.NetONbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NetONbtn.Location = New System.Drawing.Point(291, 69)
        Me.NetONbtn.Name = "NetONbtn"
        Me.NetONbtn.Size = New System.Drawing.Size(138, 23)
        Me.NetONbtn.TabIndex = 71
        Me.NetONbtn.Text = "Network Enable ON"
        Me.NetONbtn.UseVisualStyleBackColor = True
        '
        'RSSIOffbtn
        '
        Me.RSSIOffbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RSSIOffbtn.Location = New System.Drawing.Point(147, 92)
        Me.RSSIOffbtn.Name = "RSSIOffbtn"
        Me.RSSIOffbtn.Size = New System.Drawing.Size(138, 23)
        Me.RSSIOffbtn.TabIndex = 70
        Me.RSSIOffbtn.Text = "RSSI OFF"
        Me.RSSIOffbtn.UseVisualStyleBackColor = True
        '
        'RegisterListButton
        '
        Me.RegisterListButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RegisterListButton.Location = New System.Drawing.Point(6, 20)
        Me.RegisterListButton.Name = "RegisterListButton"
        Me.RegisterListButton.Size = New System.Drawing.Size(138, 23)
        Me.RegisterListButton.TabIndex = 67
        Me.RegisterListButton.Text = "Register List"
        Me.RegisterListButton.UseVisualStyleBackColor = True
        '
        'DefaultButton
        '
        Me.DefaultButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DefaultButton.Location = New System.Drawing.Point(6, 43)
        Me.DefaultButton.Name = "DefaultButton"
        Me.DefaultButton.Size = New System.Drawing.Size(138, 23)
        Me.DefaultButton.TabIndex = 66
        Me.DefaultButton.Text = "Default Values"
        Me.DefaultButton.UseVisualStyleBackColor = True
        '
        'RSSIOnbtn
        '
        Me.RSSIOnbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RSSIOnbtn.Location = New System.Drawing.Point(147, 69)
        Me.RSSIOnbtn.Name = "RSSIOnbtn"
        Me.RSSIOnbtn.Size = New System.Drawing.Size(138, 23)
        Me.RSSIOnbtn.TabIndex = 68
        Me.RSSIOnbtn.Text = "RSSI ON"
        Me.RSSIOnbtn.UseVisualStyleBackColor = True
        '
        'CommandBox
        '
        Me.CommandBox.FormattingEnabled = True
        Me.CommandBox.Items.AddRange(New Object() {"++++", "ATCC", "ATWR", "ATS1=0", "ATS1=1", "ATS2=0", "ATS2=1", "ATS2=2", "ATS3=", "ATS4=0", "ATS4=1", "ATS4=2", "ATS5=", "ATS6=", "ATS7=0", "ATS7=1", "ATS8=", "ATS10=0", "ATS10=1", "ATS11=0000000A", "ATS12=0001", "ATS12=0002", "ATS20=", "ATS30=", "ATS90", "ATS91=", "ATS92=0", "ATS92=1", "ATS92=2"})
        Me.CommandBox.Location = New System.Drawing.Point(9, 13)
        Me.CommandBox.Name = "CommandBox"
        Me.CommandBox.Size = New System.Drawing.Size(217, 23)
        Me.CommandBox.TabIndex = 52
        '
        'LocalStatusBox
        '
        Me.LocalStatusBox.Controls.Add(Me.RSSILabel)
        Me.LocalStatusBox.Controls.Add(Me.TXTimeLabel)
        Me.LocalStatusBox.Controls.Add(Me.MasterSlaveLabel)
        Me.LocalStatusBox.Controls.Add(Me.SFLabel)
        Me.LocalStatusBox.Controls.Add(Me.RFPowerLabel)
        Me.LocalStatusBox.Controls.Add(Me.BandwidthLabel)
        Me.LocalStatusBox.Controls.Add(Me.AddressLabel)
        Me.LocalStatusBox.Controls.Add(Me.NetworkLabel)
        Me.LocalStatusBox.Controls.Add(Me.NetENLabel)
        Me.LocalStatusBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LocalStatusBox.Location = New System.Drawing.Point(286, 29)
        Me.LocalStatusBox.Name = "LocalStatusBox"
        Me.LocalStatusBox.Size = New System.Drawing.Size(401, 73)
        Me.LocalStatusBox.TabIndex = 74
        Me.LocalStatusBox.TabStop = False
        Me.LocalStatusBox.Text = "LOCAL STATUS"
        '
        'RSSILabel
        '
        Me.RSSILabel.AutoSize = True
        Me.RSSILabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSSILabel.Location = New System.Drawing.Point(283, 49)
        Me.RSSILabel.Name = "RSSILabel"
        Me.RSSILabel.Size = New System.Drawing.Size(22, 14)
        Me.RSSILabel.TabIndex = 8
        Me.RSSILabel.Text = "NA"
        '
        'TXTimeLabel
        '
        Me.TXTimeLabel.AutoSize = True
        Me.TXTimeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTimeLabel.Location = New System.Drawing.Point(283, 34)
        Me.TXTimeLabel.Name = "TXTimeLabel"
        Me.TXTimeLabel.Size = New System.Drawing.Size(22, 14)
        Me.TXTimeLabel.TabIndex = 7
        Me.TXTimeLabel.Text = "NA"
        '
        'MasterSlaveLabel
        '
        Me.MasterSlaveLabel.AutoSize = True
        Me.MasterSlaveLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterSlaveLabel.Location = New System.Drawing.Point(283, 19)
        Me.MasterSlaveLabel.Name = "MasterSlaveLabel"
        Me.MasterSlaveLabel.Size = New System.Drawing.Size(22, 14)
        Me.MasterSlaveLabel.TabIndex = 6
        Me.MasterSlaveLabel.Text = "NA"
        '
        'SFLabel
        '
        Me.SFLabel.AutoSize = True
        Me.SFLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SFLabel.Location = New System.Drawing.Point(141, 50)
        Me.SFLabel.Name = "SFLabel"
        Me.SFLabel.Size = New System.Drawing.Size(22, 14)
        Me.SFLabel.TabIndex = 5
        Me.SFLabel.Text = "NA"
        '
        'RFPowerLabel
        '
        Me.RFPowerLabel.AutoSize = True
        Me.RFPowerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RFPowerLabel.Location = New System.Drawing.Point(141, 35)
        Me.RFPowerLabel.Name = "RFPowerLabel"
        Me.RFPowerLabel.Size = New System.Drawing.Size(22, 14)
        Me.RFPowerLabel.TabIndex = 4
        Me.RFPowerLabel.Text = "NA"
        '
        'BandwidthLabel
        '
        Me.BandwidthLabel.AutoSize = True
        Me.BandwidthLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandwidthLabel.Location = New System.Drawing.Point(141, 19)
        Me.BandwidthLabel.Name = "BandwidthLabel"
        Me.BandwidthLabel.Size = New System.Drawing.Size(22, 14)
        Me.BandwidthLabel.TabIndex = 3
        Me.BandwidthLabel.Text = "NA"
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(6, 49)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(22, 14)
        Me.AddressLabel.TabIndex = 2
        Me.AddressLabel.Text = "NA"
        '
        'NetworkLabel
        '
        Me.NetworkLabel.AutoSize = True
        Me.NetworkLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetworkLabel.Location = New System.Drawing.Point(6, 34)
        Me.NetworkLabel.Name = "NetworkLabel"
        Me.NetworkLabel.Size = New System.Drawing.Size(22, 14)
        Me.NetworkLabel.TabIndex = 1
        Me.NetworkLabel.Text = "NA"
        '
        'NetENLabel
        '
        Me.NetENLabel.AutoSize = True
        Me.NetENLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetENLabel.Location = New System.Drawing.Point(6, 18)
        Me.NetENLabel.Name = "NetENLabel"
        Me.NetENLabel.Size = New System.Drawing.Size(22, 14)
        Me.NetENLabel.TabIndex = 0
        Me.NetENLabel.Text = "NA"
        '
        'SendingStringModeLabel
        '
        Me.SendingStringModeLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SendingStringModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendingStringModeLabel.Name = "SendingStringModeLabel"
        Me.SendingStringModeLabel.Size = New System.Drawing.Size(156, 19)
        Me.SendingStringModeLabel.Text = "Sending String Mode: OFF"
        '
        'RadioTestModeLabel
        '
        Me.RadioTestModeLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.RadioTestModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!)
        Me.RadioTestModeLabel.Name = "RadioTestModeLabel"
        Me.RadioTestModeLabel.Size = New System.Drawing.Size(134, 19)
        Me.RadioTestModeLabel.Text = "Radio Test Mode: OFF"
        '
        'RXNormalTXADCModeLabel
        '
        Me.RXNormalTXADCModeLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.RXNormalTXADCModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!)
        Me.RXNormalTXADCModeLabel.Name = "RXNormalTXADCModeLabel"
        Me.RXNormalTXADCModeLabel.Size = New System.Drawing.Size(188, 19)
        Me.RXNormalTXADCModeLabel.Text = "RX Normal - TX ADC Mode: OFF"
        '
        'ConfigurationModeLabel
        '
        Me.ConfigurationModeLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ConfigurationModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!)
        Me.ConfigurationModeLabel.Name = "ConfigurationModeLabel"
        Me.ConfigurationModeLabel.Size = New System.Drawing.Size(148, 19)
        Me.ConfigurationModeLabel.Text = "Configuration Mode: OFF"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendingStringModeLabel, Me.RadioTestModeLabel, Me.RXNormalTXADCModeLabel, Me.ConfigurationModeLabel})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 644)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1190, 24)
        Me.StatusStrip2.TabIndex = 73
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'DebugLabel
        '
        Me.DebugLabel.AllowDrop = True
        Me.DebugLabel.AutoSize = True
        Me.DebugLabel.Location = New System.Drawing.Point(1192, 29)
        Me.DebugLabel.Name = "DebugLabel"
        Me.DebugLabel.Size = New System.Drawing.Size(42, 13)
        Me.DebugLabel.TabIndex = 75
        Me.DebugLabel.Text = "Debug:"
        Me.DebugLabel.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(414, 104)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 169)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(451, 91)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "INSTRUCTIONS:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET_A OPEN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET_B OPEN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET_C CLOSED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In o" &
            "rder to transmit/receive the PING/PONG correctly both devices must have the same radio " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "characteristics (BW,SF and RF Power). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 288)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(433, 104)
        Me.Label18.TabIndex = 81
        Me.Label18.Text = resources.GetString("Label18.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1190, 668)
        Me.Controls.Add(Me.DebugLabel)
        Me.Controls.Add(Me.LocalStatusBox)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.COMGroupBox)
        Me.MinimumSize = New System.Drawing.Size(20, 39)
        Me.Name = "Form1"
        Me.Text = "LoRa_SW v1.0"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.COMGroupBox.ResumeLayout(False)
        Me.COMGroupBox.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.CommandSection.ResumeLayout(False)
        Me.CommandsGroupBox.ResumeLayout(False)
        Me.LocalStatusBox.ResumeLayout(False)
        Me.LocalStatusBox.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
