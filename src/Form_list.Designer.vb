<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_list))
        Me.portaseriale = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer_tout_seriale = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DeviceGrid = New System.Windows.Forms.DataGridView()
        Me.btnNetworkPopulate = New System.Windows.Forms.Button()
        Me.NetworkBox = New System.Windows.Forms.GroupBox()
        Me.ProgrGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbProfilePROGR = New System.Windows.Forms.ComboBox()
        Me.chkRepeater = New System.Windows.Forms.CheckBox()
        Me.txtPROGRAddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnPROGR = New System.Windows.Forms.Button()
        Me.PingGorupBox = New System.Windows.Forms.GroupBox()
        Me.lplPing = New System.Windows.Forms.Label()
        Me.DirectPingButton = New System.Windows.Forms.Button()
        Me.txtPingAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnPing = New System.Windows.Forms.Button()
        Me.btnSensorPROG = New System.Windows.Forms.Button()
        Me.MotorGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblLS = New System.Windows.Forms.Label()
        Me.lblMotor = New System.Windows.Forms.Label()
        Me.btnMOTOR_READ = New System.Windows.Forms.Button()
        Me.btnMOTOR_DOWN = New System.Windows.Forms.Button()
        Me.btnMOTOR_STOP = New System.Windows.Forms.Button()
        Me.btnMOTOR_UP = New System.Windows.Forms.Button()
        Me.PWMGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnPWMSET = New System.Windows.Forms.Button()
        Me.btnPWMREAD = New System.Windows.Forms.Button()
        Me.FinePWMGroupBox = New System.Windows.Forms.GroupBox()
        Me.btnReadFinePWM = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnSetFinePWM = New System.Windows.Forms.Button()
        Me.lblFinePWM = New System.Windows.Forms.Label()
        Me.txtFINEPWM = New System.Windows.Forms.TextBox()
        Me.lblPWM = New System.Windows.Forms.Label()
        Me.btnPWMTOGGLE = New System.Windows.Forms.Button()
        Me.TbarSETPWM = New System.Windows.Forms.TrackBar()
        Me.btnPWMOFF = New System.Windows.Forms.Button()
        Me.btnPWMON = New System.Windows.Forms.Button()
        Me.btnPWMDOWN = New System.Windows.Forms.Button()
        Me.btnPWMUP = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MeteringGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMeteringPeriod = New System.Windows.Forms.TextBox()
        Me.btnMeteringConfig = New System.Windows.Forms.Button()
        Me.chkPeriodicalMetering = New System.Windows.Forms.CheckBox()
        Me.chkMeteringSendGPIN0 = New System.Windows.Forms.CheckBox()
        Me.IOGroupBox = New System.Windows.Forms.GroupBox()
        Me.CheckLocalIO = New System.Windows.Forms.CheckBox()
        Me.lblIO_Read = New System.Windows.Forms.Label()
        Me.btnIOREAD = New System.Windows.Forms.Button()
        Me.btnVCCREAD = New System.Windows.Forms.Button()
        Me.btnIOSET1 = New System.Windows.Forms.Button()
        Me.btnIORESET0 = New System.Windows.Forms.Button()
        Me.btnIORESET1 = New System.Windows.Forms.Button()
        Me.btnIOSET0 = New System.Windows.Forms.Button()
        Me.LocalConfigurationBox = New System.Windows.Forms.GroupBox()
        Me.LocalAddressBox = New System.Windows.Forms.TextBox()
        Me.LocalAdd_label = New System.Windows.Forms.Label()
        Me.lblLocalStatus = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnLearn = New System.Windows.Forms.Button()
        Me.btnLocalStatus = New System.Windows.Forms.Button()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.btnEmpyLog = New System.Windows.Forms.Button()
        Me.CommandsBox = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SendPacketCommand = New System.Windows.Forms.ComboBox()
        Me.RFOutputGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnSetOutputPower = New System.Windows.Forms.Button()
        Me.chkOutputPowerLocal = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbarOutputPower = New System.Windows.Forms.TrackBar()
        Me.btnReadOutputPower = New System.Windows.Forms.Button()
        Me.SendGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChkUnidirectional = New System.Windows.Forms.CheckBox()
        Me.btnSendPacket = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblSnd1 = New System.Windows.Forms.Label()
        Me.txtSend1 = New System.Windows.Forms.TextBox()
        Me.lblSnd0 = New System.Windows.Forms.Label()
        Me.txtSend0 = New System.Windows.Forms.TextBox()
        Me.lblSnd3 = New System.Windows.Forms.Label()
        Me.txtSend3 = New System.Windows.Forms.TextBox()
        Me.lblSnd2 = New System.Windows.Forms.Label()
        Me.txtSend2 = New System.Windows.Forms.TextBox()
        Me.lblSnd5 = New System.Windows.Forms.Label()
        Me.txtSend5 = New System.Windows.Forms.TextBox()
        Me.lblSnd4 = New System.Windows.Forms.Label()
        Me.txtSend4 = New System.Windows.Forms.TextBox()
        Me.lblSnd7 = New System.Windows.Forms.Label()
        Me.txtSend7 = New System.Windows.Forms.TextBox()
        Me.lblSnd6 = New System.Windows.Forms.Label()
        Me.txtSend6 = New System.Windows.Forms.TextBox()
        Me.txtCommandAddress = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.Label()
        Me.ChkBroadcast = New System.Windows.Forms.CheckBox()
        Me.TimerPopulate = New System.Windows.Forms.Timer(Me.components)
        Me.btnTestNetwork = New System.Windows.Forms.Button()
        Me.TimerTestNetwork = New System.Windows.Forms.Timer(Me.components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.cbbSerialPort = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NetworkStatusBox = New System.Windows.Forms.GroupBox()
        Me.TimeOutLabel = New System.Windows.Forms.Label()
        Me.TimeoutBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MaxAttempts = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TestAttemptsTextBox = New System.Windows.Forms.TextBox()
        Me.LogBox = New System.Windows.Forms.GroupBox()
        Me.NetBusyStop = New System.Windows.Forms.CheckBox()
        Me.btnEmptyNetStatus = New System.Windows.Forms.Button()
        Me.btnAutoClick = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAutoclickPeriod = New System.Windows.Forms.TextBox()
        Me.chkLogFileDelete = New System.Windows.Forms.CheckBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.COMBox = New System.Windows.Forms.GroupBox()
        Me.tmrTCP_InData = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAutoclick = New System.Windows.Forms.Timer(Me.components)
        Me.TcpBox = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnSetTCP = New System.Windows.Forms.Button()
        Me.txtTCPPort = New System.Windows.Forms.TextBox()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.btnStatusReq_Relay = New System.Windows.Forms.Button()
        Me.btnOnRelay = New System.Windows.Forms.Button()
        Me.btnOffRelay = New System.Windows.Forms.Button()
        Me.RelayBox = New System.Windows.Forms.GroupBox()
        Me.DimmerBox = New System.Windows.Forms.GroupBox()
        Me.btnSet_Dimmer = New System.Windows.Forms.Button()
        Me.txtDimminglvl = New System.Windows.Forms.TextBox()
        Me.btnStatusReq_Dimmer = New System.Windows.Forms.Button()
        Me.btnOffDimmer = New System.Windows.Forms.Button()
        Me.btnOnDimmer = New System.Windows.Forms.Button()
        Me.MagBox = New System.Windows.Forms.GroupBox()
        Me.AuxinBox = New System.Windows.Forms.CheckBox()
        Me.SupervisionBox = New System.Windows.Forms.CheckBox()
        Me.AlarmLedBox = New System.Windows.Forms.CheckBox()
        Me.BuzzerBox = New System.Windows.Forms.CheckBox()
        Me.btnConfReq_Mag = New System.Windows.Forms.Button()
        Me.btnConfCom_Mag = New System.Windows.Forms.Button()
        Me.PirBox = New System.Windows.Forms.GroupBox()
        Me.btnConfReq_Pir = New System.Windows.Forms.Button()
        Me.btnConfCom_Pir = New System.Windows.Forms.Button()
        Me.RemoteBox = New System.Windows.Forms.GroupBox()
        Me.btnRemoteBtn4 = New System.Windows.Forms.Button()
        Me.btnRemoteBtn3 = New System.Windows.Forms.Button()
        Me.btnRemoteBtn2 = New System.Windows.Forms.Button()
        Me.btnRemoteBtn1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtRemoteAddress = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DeviceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NetworkBox.SuspendLayout()
        Me.ProgrGroupBox.SuspendLayout()
        Me.PingGorupBox.SuspendLayout()
        Me.MotorGroupBox.SuspendLayout()
        Me.PWMGroupBox.SuspendLayout()
        Me.FinePWMGroupBox.SuspendLayout()
        CType(Me.TbarSETPWM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MeteringGroupBox.SuspendLayout()
        Me.IOGroupBox.SuspendLayout()
        Me.LocalConfigurationBox.SuspendLayout()
        Me.CommandsBox.SuspendLayout()
        Me.RFOutputGroupBox.SuspendLayout()
        CType(Me.tbarOutputPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SendGroupBox.SuspendLayout()
        Me.NetworkStatusBox.SuspendLayout()
        Me.LogBox.SuspendLayout()
        Me.COMBox.SuspendLayout()
        Me.TcpBox.SuspendLayout()
        Me.RelayBox.SuspendLayout()
        Me.DimmerBox.SuspendLayout()
        Me.MagBox.SuspendLayout()
        Me.PirBox.SuspendLayout()
        Me.RemoteBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'portaseriale
        '
        Me.portaseriale.BaudRate = 19200
        '
        'Timer_tout_seriale
        '
        Me.Timer_tout_seriale.Enabled = True
        Me.Timer_tout_seriale.Interval = 200
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel1.Text = "Status"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 719)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1382, 22)
        Me.StatusStrip1.TabIndex = 22
        Me.StatusStrip1.Text = "hfkjhfhgfjhgfjg"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(158, 403)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(158, 432)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 26
        '
        'DeviceGrid
        '
        Me.DeviceGrid.AllowUserToAddRows = False
        Me.DeviceGrid.AllowUserToDeleteRows = False
        Me.DeviceGrid.AllowUserToResizeColumns = False
        Me.DeviceGrid.AllowUserToResizeRows = False
        Me.DeviceGrid.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DeviceGrid.CausesValidation = False
        Me.DeviceGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DeviceGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.DeviceGrid.Location = New System.Drawing.Point(5, 15)
        Me.DeviceGrid.Name = "DeviceGrid"
        Me.DeviceGrid.ReadOnly = True
        Me.DeviceGrid.RowHeadersVisible = False
        Me.DeviceGrid.Size = New System.Drawing.Size(441, 245)
        Me.DeviceGrid.TabIndex = 27
        '
        'btnNetworkPopulate
        '
        Me.btnNetworkPopulate.Location = New System.Drawing.Point(5, 263)
        Me.btnNetworkPopulate.Name = "btnNetworkPopulate"
        Me.btnNetworkPopulate.Size = New System.Drawing.Size(221, 24)
        Me.btnNetworkPopulate.TabIndex = 28
        Me.btnNetworkPopulate.Text = "Network Populate"
        Me.btnNetworkPopulate.UseVisualStyleBackColor = True
        '
        'NetworkBox
        '
        Me.NetworkBox.Controls.Add(Me.ProgrGroupBox)
        Me.NetworkBox.Controls.Add(Me.PingGorupBox)
        Me.NetworkBox.Controls.Add(Me.btnSensorPROG)
        Me.NetworkBox.Location = New System.Drawing.Point(482, 84)
        Me.NetworkBox.Name = "NetworkBox"
        Me.NetworkBox.Size = New System.Drawing.Size(455, 129)
        Me.NetworkBox.TabIndex = 29
        Me.NetworkBox.TabStop = False
        Me.NetworkBox.Text = "Network Install"
        '
        'ProgrGroupBox
        '
        Me.ProgrGroupBox.Controls.Add(Me.Label6)
        Me.ProgrGroupBox.Controls.Add(Me.cmbProfilePROGR)
        Me.ProgrGroupBox.Controls.Add(Me.chkRepeater)
        Me.ProgrGroupBox.Controls.Add(Me.txtPROGRAddress)
        Me.ProgrGroupBox.Controls.Add(Me.Label5)
        Me.ProgrGroupBox.Controls.Add(Me.btnPROGR)
        Me.ProgrGroupBox.Location = New System.Drawing.Point(183, 13)
        Me.ProgrGroupBox.Name = "ProgrGroupBox"
        Me.ProgrGroupBox.Size = New System.Drawing.Size(171, 110)
        Me.ProgrGroupBox.TabIndex = 39
        Me.ProgrGroupBox.TabStop = False
        Me.ProgrGroupBox.Text = "Progr"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(124, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Profile"
        '
        'cmbProfilePROGR
        '
        Me.cmbProfilePROGR.FormattingEnabled = True
        Me.cmbProfilePROGR.Items.AddRange(New Object() {"No Profile", "Metering Profile"})
        Me.cmbProfilePROGR.Location = New System.Drawing.Point(18, 76)
        Me.cmbProfilePROGR.Name = "cmbProfilePROGR"
        Me.cmbProfilePROGR.Size = New System.Drawing.Size(100, 21)
        Me.cmbProfilePROGR.TabIndex = 39
        '
        'chkRepeater
        '
        Me.chkRepeater.AutoSize = True
        Me.chkRepeater.Location = New System.Drawing.Point(87, 12)
        Me.chkRepeater.Name = "chkRepeater"
        Me.chkRepeater.Size = New System.Drawing.Size(70, 17)
        Me.chkRepeater.TabIndex = 39
        Me.chkRepeater.Text = "Repeater"
        Me.chkRepeater.UseVisualStyleBackColor = True
        '
        'txtPROGRAddress
        '
        Me.txtPROGRAddress.Location = New System.Drawing.Point(19, 47)
        Me.txtPROGRAddress.Name = "txtPROGRAddress"
        Me.txtPROGRAddress.Size = New System.Drawing.Size(54, 20)
        Me.txtPROGRAddress.TabIndex = 38
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Progr Address"
        '
        'btnPROGR
        '
        Me.btnPROGR.Location = New System.Drawing.Point(79, 45)
        Me.btnPROGR.Name = "btnPROGR"
        Me.btnPROGR.Size = New System.Drawing.Size(85, 25)
        Me.btnPROGR.TabIndex = 2
        Me.btnPROGR.Text = "Prog"
        Me.btnPROGR.UseVisualStyleBackColor = True
        '
        'PingGorupBox
        '
        Me.PingGorupBox.Controls.Add(Me.lplPing)
        Me.PingGorupBox.Controls.Add(Me.DirectPingButton)
        Me.PingGorupBox.Controls.Add(Me.txtPingAddress)
        Me.PingGorupBox.Controls.Add(Me.Label4)
        Me.PingGorupBox.Controls.Add(Me.btnPing)
        Me.PingGorupBox.Location = New System.Drawing.Point(6, 13)
        Me.PingGorupBox.Name = "PingGorupBox"
        Me.PingGorupBox.Size = New System.Drawing.Size(171, 110)
        Me.PingGorupBox.TabIndex = 31
        Me.PingGorupBox.TabStop = False
        Me.PingGorupBox.Text = "Ping"
        '
        'lplPing
        '
        Me.lplPing.AutoSize = True
        Me.lplPing.Location = New System.Drawing.Point(6, 78)
        Me.lplPing.Name = "lplPing"
        Me.lplPing.Size = New System.Drawing.Size(106, 13)
        Me.lplPing.TabIndex = 39
        Me.lplPing.Text = "...???????????????"
        '
        'DirectPingButton
        '
        Me.DirectPingButton.Location = New System.Drawing.Point(85, 18)
        Me.DirectPingButton.Name = "DirectPingButton"
        Me.DirectPingButton.Size = New System.Drawing.Size(76, 25)
        Me.DirectPingButton.TabIndex = 40
        Me.DirectPingButton.Text = "DirectPing"
        Me.DirectPingButton.UseVisualStyleBackColor = True
        '
        'txtPingAddress
        '
        Me.txtPingAddress.Location = New System.Drawing.Point(7, 47)
        Me.txtPingAddress.Name = "txtPingAddress"
        Me.txtPingAddress.Size = New System.Drawing.Size(77, 20)
        Me.txtPingAddress.TabIndex = 38
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Ping Address"
        '
        'btnPing
        '
        Me.btnPing.Location = New System.Drawing.Point(86, 45)
        Me.btnPing.Name = "btnPing"
        Me.btnPing.Size = New System.Drawing.Size(75, 25)
        Me.btnPing.TabIndex = 39
        Me.btnPing.Text = "Ping"
        Me.btnPing.UseVisualStyleBackColor = True
        '
        'btnSensorPROG
        '
        Me.btnSensorPROG.Location = New System.Drawing.Point(388, 22)
        Me.btnSensorPROG.Name = "btnSensorPROG"
        Me.btnSensorPROG.Size = New System.Drawing.Size(61, 47)
        Me.btnSensorPROG.TabIndex = 3
        Me.btnSensorPROG.Text = "Prog Sensor"
        Me.btnSensorPROG.UseVisualStyleBackColor = True
        '
        'MotorGroupBox
        '
        Me.MotorGroupBox.Controls.Add(Me.lblLS)
        Me.MotorGroupBox.Controls.Add(Me.lblMotor)
        Me.MotorGroupBox.Controls.Add(Me.btnMOTOR_READ)
        Me.MotorGroupBox.Controls.Add(Me.btnMOTOR_DOWN)
        Me.MotorGroupBox.Controls.Add(Me.btnMOTOR_STOP)
        Me.MotorGroupBox.Controls.Add(Me.btnMOTOR_UP)
        Me.MotorGroupBox.Location = New System.Drawing.Point(6, 332)
        Me.MotorGroupBox.Name = "MotorGroupBox"
        Me.MotorGroupBox.Size = New System.Drawing.Size(228, 104)
        Me.MotorGroupBox.TabIndex = 30
        Me.MotorGroupBox.TabStop = False
        Me.MotorGroupBox.Text = "Motor"
        '
        'lblLS
        '
        Me.lblLS.AutoSize = True
        Me.lblLS.Location = New System.Drawing.Point(101, 74)
        Me.lblLS.Name = "lblLS"
        Me.lblLS.Size = New System.Drawing.Size(106, 13)
        Me.lblLS.TabIndex = 41
        Me.lblLS.Text = "...???????????????"
        '
        'lblMotor
        '
        Me.lblMotor.AutoSize = True
        Me.lblMotor.Location = New System.Drawing.Point(101, 46)
        Me.lblMotor.Name = "lblMotor"
        Me.lblMotor.Size = New System.Drawing.Size(106, 13)
        Me.lblMotor.TabIndex = 40
        Me.lblMotor.Text = "...???????????????"
        '
        'btnMOTOR_READ
        '
        Me.btnMOTOR_READ.Location = New System.Drawing.Point(103, 19)
        Me.btnMOTOR_READ.Name = "btnMOTOR_READ"
        Me.btnMOTOR_READ.Size = New System.Drawing.Size(89, 24)
        Me.btnMOTOR_READ.TabIndex = 7
        Me.btnMOTOR_READ.Text = "READ"
        Me.btnMOTOR_READ.UseVisualStyleBackColor = True
        '
        'btnMOTOR_DOWN
        '
        Me.btnMOTOR_DOWN.Location = New System.Drawing.Point(6, 68)
        Me.btnMOTOR_DOWN.Name = "btnMOTOR_DOWN"
        Me.btnMOTOR_DOWN.Size = New System.Drawing.Size(89, 24)
        Me.btnMOTOR_DOWN.TabIndex = 6
        Me.btnMOTOR_DOWN.Text = "DOWN"
        Me.btnMOTOR_DOWN.UseVisualStyleBackColor = True
        '
        'btnMOTOR_STOP
        '
        Me.btnMOTOR_STOP.Location = New System.Drawing.Point(6, 43)
        Me.btnMOTOR_STOP.Name = "btnMOTOR_STOP"
        Me.btnMOTOR_STOP.Size = New System.Drawing.Size(89, 24)
        Me.btnMOTOR_STOP.TabIndex = 5
        Me.btnMOTOR_STOP.Text = "STOP"
        Me.btnMOTOR_STOP.UseVisualStyleBackColor = True
        '
        'btnMOTOR_UP
        '
        Me.btnMOTOR_UP.Location = New System.Drawing.Point(6, 19)
        Me.btnMOTOR_UP.Name = "btnMOTOR_UP"
        Me.btnMOTOR_UP.Size = New System.Drawing.Size(89, 24)
        Me.btnMOTOR_UP.TabIndex = 4
        Me.btnMOTOR_UP.Text = "UP"
        Me.btnMOTOR_UP.UseVisualStyleBackColor = True
        '
        'PWMGroupBox
        '
        Me.PWMGroupBox.Controls.Add(Me.Label13)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMSET)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMREAD)
        Me.PWMGroupBox.Controls.Add(Me.FinePWMGroupBox)
        Me.PWMGroupBox.Controls.Add(Me.lblPWM)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMTOGGLE)
        Me.PWMGroupBox.Controls.Add(Me.TbarSETPWM)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMOFF)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMON)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMDOWN)
        Me.PWMGroupBox.Controls.Add(Me.btnPWMUP)
        Me.PWMGroupBox.Controls.Add(Me.Label10)
        Me.PWMGroupBox.Location = New System.Drawing.Point(238, 211)
        Me.PWMGroupBox.Name = "PWMGroupBox"
        Me.PWMGroupBox.Size = New System.Drawing.Size(191, 225)
        Me.PWMGroupBox.TabIndex = 31
        Me.PWMGroupBox.TabStop = False
        Me.PWMGroupBox.Text = "PWM"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(100, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Min"
        '
        'btnPWMSET
        '
        Me.btnPWMSET.Location = New System.Drawing.Point(95, 58)
        Me.btnPWMSET.Name = "btnPWMSET"
        Me.btnPWMSET.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMSET.TabIndex = 48
        Me.btnPWMSET.Text = "PWM SET"
        Me.btnPWMSET.UseVisualStyleBackColor = True
        '
        'btnPWMREAD
        '
        Me.btnPWMREAD.Location = New System.Drawing.Point(95, 105)
        Me.btnPWMREAD.Name = "btnPWMREAD"
        Me.btnPWMREAD.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMREAD.TabIndex = 47
        Me.btnPWMREAD.Text = "PWM READ"
        Me.btnPWMREAD.UseVisualStyleBackColor = True
        '
        'FinePWMGroupBox
        '
        Me.FinePWMGroupBox.Controls.Add(Me.btnReadFinePWM)
        Me.FinePWMGroupBox.Controls.Add(Me.Label7)
        Me.FinePWMGroupBox.Controls.Add(Me.btnSetFinePWM)
        Me.FinePWMGroupBox.Controls.Add(Me.lblFinePWM)
        Me.FinePWMGroupBox.Controls.Add(Me.txtFINEPWM)
        Me.FinePWMGroupBox.Location = New System.Drawing.Point(5, 149)
        Me.FinePWMGroupBox.Name = "FinePWMGroupBox"
        Me.FinePWMGroupBox.Size = New System.Drawing.Size(185, 73)
        Me.FinePWMGroupBox.TabIndex = 45
        Me.FinePWMGroupBox.TabStop = False
        Me.FinePWMGroupBox.Text = "Fine PWM"
        '
        'btnReadFinePWM
        '
        Me.btnReadFinePWM.Location = New System.Drawing.Point(129, 23)
        Me.btnReadFinePWM.Name = "btnReadFinePWM"
        Me.btnReadFinePWM.Size = New System.Drawing.Size(50, 24)
        Me.btnReadFinePWM.TabIndex = 50
        Me.btnReadFinePWM.Text = "READ"
        Me.btnReadFinePWM.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(59, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "%"
        '
        'btnSetFinePWM
        '
        Me.btnSetFinePWM.Location = New System.Drawing.Point(77, 23)
        Me.btnSetFinePWM.Name = "btnSetFinePWM"
        Me.btnSetFinePWM.Size = New System.Drawing.Size(50, 24)
        Me.btnSetFinePWM.TabIndex = 45
        Me.btnSetFinePWM.Text = "SET"
        Me.btnSetFinePWM.UseVisualStyleBackColor = True
        '
        'lblFinePWM
        '
        Me.lblFinePWM.AutoSize = True
        Me.lblFinePWM.Location = New System.Drawing.Point(10, 50)
        Me.lblFinePWM.Name = "lblFinePWM"
        Me.lblFinePWM.Size = New System.Drawing.Size(106, 13)
        Me.lblFinePWM.TabIndex = 44
        Me.lblFinePWM.Text = "...???????????????"
        '
        'txtFINEPWM
        '
        Me.txtFINEPWM.Location = New System.Drawing.Point(15, 26)
        Me.txtFINEPWM.Name = "txtFINEPWM"
        Me.txtFINEPWM.Size = New System.Drawing.Size(43, 20)
        Me.txtFINEPWM.TabIndex = 43
        '
        'lblPWM
        '
        Me.lblPWM.AutoSize = True
        Me.lblPWM.Location = New System.Drawing.Point(10, 133)
        Me.lblPWM.Name = "lblPWM"
        Me.lblPWM.Size = New System.Drawing.Size(106, 13)
        Me.lblPWM.TabIndex = 42
        Me.lblPWM.Text = "...???????????????"
        '
        'btnPWMTOGGLE
        '
        Me.btnPWMTOGGLE.Location = New System.Drawing.Point(95, 81)
        Me.btnPWMTOGGLE.Name = "btnPWMTOGGLE"
        Me.btnPWMTOGGLE.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMTOGGLE.TabIndex = 11
        Me.btnPWMTOGGLE.Text = "PWM TOGGLE"
        Me.btnPWMTOGGLE.UseVisualStyleBackColor = True
        '
        'TbarSETPWM
        '
        Me.TbarSETPWM.Location = New System.Drawing.Point(95, 26)
        Me.TbarSETPWM.Maximum = 5
        Me.TbarSETPWM.Name = "TbarSETPWM"
        Me.TbarSETPWM.Size = New System.Drawing.Size(83, 45)
        Me.TbarSETPWM.TabIndex = 10
        '
        'btnPWMOFF
        '
        Me.btnPWMOFF.Location = New System.Drawing.Point(7, 105)
        Me.btnPWMOFF.Name = "btnPWMOFF"
        Me.btnPWMOFF.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMOFF.TabIndex = 9
        Me.btnPWMOFF.Text = "PWM_OFF"
        Me.btnPWMOFF.UseVisualStyleBackColor = True
        '
        'btnPWMON
        '
        Me.btnPWMON.Location = New System.Drawing.Point(7, 81)
        Me.btnPWMON.Name = "btnPWMON"
        Me.btnPWMON.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMON.TabIndex = 8
        Me.btnPWMON.Text = "PWM_ON"
        Me.btnPWMON.UseVisualStyleBackColor = True
        '
        'btnPWMDOWN
        '
        Me.btnPWMDOWN.Location = New System.Drawing.Point(7, 58)
        Me.btnPWMDOWN.Name = "btnPWMDOWN"
        Me.btnPWMDOWN.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMDOWN.TabIndex = 7
        Me.btnPWMDOWN.Text = "PWM_DOWN"
        Me.btnPWMDOWN.UseVisualStyleBackColor = True
        '
        'btnPWMUP
        '
        Me.btnPWMUP.Location = New System.Drawing.Point(7, 35)
        Me.btnPWMUP.Name = "btnPWMUP"
        Me.btnPWMUP.Size = New System.Drawing.Size(89, 24)
        Me.btnPWMUP.TabIndex = 6
        Me.btnPWMUP.Text = "PWM_UP"
        Me.btnPWMUP.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(153, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Max"
        '
        'MeteringGroupBox
        '
        Me.MeteringGroupBox.Controls.Add(Me.Label12)
        Me.MeteringGroupBox.Controls.Add(Me.txtMeteringPeriod)
        Me.MeteringGroupBox.Controls.Add(Me.btnMeteringConfig)
        Me.MeteringGroupBox.Controls.Add(Me.chkPeriodicalMetering)
        Me.MeteringGroupBox.Controls.Add(Me.chkMeteringSendGPIN0)
        Me.MeteringGroupBox.Location = New System.Drawing.Point(5, 211)
        Me.MeteringGroupBox.Name = "MeteringGroupBox"
        Me.MeteringGroupBox.Size = New System.Drawing.Size(229, 121)
        Me.MeteringGroupBox.TabIndex = 32
        Me.MeteringGroupBox.TabStop = False
        Me.MeteringGroupBox.Text = "Metering Config"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(210, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "s"
        '
        'txtMeteringPeriod
        '
        Me.txtMeteringPeriod.Location = New System.Drawing.Point(152, 43)
        Me.txtMeteringPeriod.Name = "txtMeteringPeriod"
        Me.txtMeteringPeriod.Size = New System.Drawing.Size(59, 20)
        Me.txtMeteringPeriod.TabIndex = 47
        '
        'btnMeteringConfig
        '
        Me.btnMeteringConfig.Location = New System.Drawing.Point(10, 82)
        Me.btnMeteringConfig.Name = "btnMeteringConfig"
        Me.btnMeteringConfig.Size = New System.Drawing.Size(207, 24)
        Me.btnMeteringConfig.TabIndex = 46
        Me.btnMeteringConfig.Text = "Metering Config"
        Me.btnMeteringConfig.UseVisualStyleBackColor = True
        '
        'chkPeriodicalMetering
        '
        Me.chkPeriodicalMetering.AutoSize = True
        Me.chkPeriodicalMetering.Location = New System.Drawing.Point(10, 46)
        Me.chkPeriodicalMetering.Name = "chkPeriodicalMetering"
        Me.chkPeriodicalMetering.Size = New System.Drawing.Size(141, 17)
        Me.chkPeriodicalMetering.TabIndex = 42
        Me.chkPeriodicalMetering.Text = "Periodical sending every"
        Me.chkPeriodicalMetering.UseVisualStyleBackColor = True
        '
        'chkMeteringSendGPIN0
        '
        Me.chkMeteringSendGPIN0.AutoSize = True
        Me.chkMeteringSendGPIN0.Location = New System.Drawing.Point(10, 20)
        Me.chkMeteringSendGPIN0.Name = "chkMeteringSendGPIN0"
        Me.chkMeteringSendGPIN0.Size = New System.Drawing.Size(198, 17)
        Me.chkMeteringSendGPIN0.TabIndex = 41
        Me.chkMeteringSendGPIN0.Text = "Send Data on GPIN0 negative edge"
        Me.chkMeteringSendGPIN0.UseVisualStyleBackColor = True
        '
        'IOGroupBox
        '
        Me.IOGroupBox.Controls.Add(Me.CheckLocalIO)
        Me.IOGroupBox.Controls.Add(Me.lblIO_Read)
        Me.IOGroupBox.Controls.Add(Me.btnIOREAD)
        Me.IOGroupBox.Controls.Add(Me.btnVCCREAD)
        Me.IOGroupBox.Controls.Add(Me.btnIOSET1)
        Me.IOGroupBox.Controls.Add(Me.btnIORESET0)
        Me.IOGroupBox.Controls.Add(Me.btnIORESET1)
        Me.IOGroupBox.Controls.Add(Me.btnIOSET0)
        Me.IOGroupBox.Location = New System.Drawing.Point(5, 97)
        Me.IOGroupBox.Name = "IOGroupBox"
        Me.IOGroupBox.Size = New System.Drawing.Size(229, 115)
        Me.IOGroupBox.TabIndex = 33
        Me.IOGroupBox.TabStop = False
        Me.IOGroupBox.Text = "I/O"
        '
        'CheckLocalIO
        '
        Me.CheckLocalIO.AutoSize = True
        Me.CheckLocalIO.Location = New System.Drawing.Point(8, 74)
        Me.CheckLocalIO.Name = "CheckLocalIO"
        Me.CheckLocalIO.Size = New System.Drawing.Size(71, 17)
        Me.CheckLocalIO.TabIndex = 43
        Me.CheckLocalIO.Text = "Local I/O"
        Me.CheckLocalIO.UseVisualStyleBackColor = True
        '
        'lblIO_Read
        '
        Me.lblIO_Read.AutoSize = True
        Me.lblIO_Read.Location = New System.Drawing.Point(6, 94)
        Me.lblIO_Read.Name = "lblIO_Read"
        Me.lblIO_Read.Size = New System.Drawing.Size(106, 13)
        Me.lblIO_Read.TabIndex = 42
        Me.lblIO_Read.Text = "...???????????????"
        '
        'btnIOREAD
        '
        Me.btnIOREAD.Location = New System.Drawing.Point(151, 20)
        Me.btnIOREAD.Name = "btnIOREAD"
        Me.btnIOREAD.Size = New System.Drawing.Size(72, 24)
        Me.btnIOREAD.TabIndex = 10
        Me.btnIOREAD.Text = "IO_READ"
        Me.btnIOREAD.UseVisualStyleBackColor = True
        '
        'btnVCCREAD
        '
        Me.btnVCCREAD.Location = New System.Drawing.Point(151, 47)
        Me.btnVCCREAD.Name = "btnVCCREAD"
        Me.btnVCCREAD.Size = New System.Drawing.Size(72, 24)
        Me.btnVCCREAD.TabIndex = 9
        Me.btnVCCREAD.Text = "VCC_READ"
        Me.btnVCCREAD.UseVisualStyleBackColor = True
        '
        'btnIOSET1
        '
        Me.btnIOSET1.Location = New System.Drawing.Point(78, 20)
        Me.btnIOSET1.Name = "btnIOSET1"
        Me.btnIOSET1.Size = New System.Drawing.Size(72, 24)
        Me.btnIOSET1.TabIndex = 8
        Me.btnIOSET1.Text = "SET 1"
        Me.btnIOSET1.UseVisualStyleBackColor = True
        '
        'btnIORESET0
        '
        Me.btnIORESET0.Location = New System.Drawing.Point(6, 47)
        Me.btnIORESET0.Name = "btnIORESET0"
        Me.btnIORESET0.Size = New System.Drawing.Size(72, 24)
        Me.btnIORESET0.TabIndex = 7
        Me.btnIORESET0.Text = "RESET 0"
        Me.btnIORESET0.UseVisualStyleBackColor = True
        '
        'btnIORESET1
        '
        Me.btnIORESET1.Location = New System.Drawing.Point(78, 47)
        Me.btnIORESET1.Name = "btnIORESET1"
        Me.btnIORESET1.Size = New System.Drawing.Size(72, 24)
        Me.btnIORESET1.TabIndex = 6
        Me.btnIORESET1.Text = "RESET 1"
        Me.btnIORESET1.UseVisualStyleBackColor = True
        '
        'btnIOSET0
        '
        Me.btnIOSET0.Location = New System.Drawing.Point(6, 20)
        Me.btnIOSET0.Name = "btnIOSET0"
        Me.btnIOSET0.Size = New System.Drawing.Size(72, 24)
        Me.btnIOSET0.TabIndex = 5
        Me.btnIOSET0.Text = "SET 0"
        Me.btnIOSET0.UseVisualStyleBackColor = True
        '
        'LocalConfigurationBox
        '
        Me.LocalConfigurationBox.Controls.Add(Me.LocalAddressBox)
        Me.LocalConfigurationBox.Controls.Add(Me.LocalAdd_label)
        Me.LocalConfigurationBox.Controls.Add(Me.lblLocalStatus)
        Me.LocalConfigurationBox.Controls.Add(Me.btnReset)
        Me.LocalConfigurationBox.Controls.Add(Me.btnLearn)
        Me.LocalConfigurationBox.Controls.Add(Me.btnLocalStatus)
        Me.LocalConfigurationBox.Location = New System.Drawing.Point(482, 2)
        Me.LocalConfigurationBox.Name = "LocalConfigurationBox"
        Me.LocalConfigurationBox.Size = New System.Drawing.Size(317, 76)
        Me.LocalConfigurationBox.TabIndex = 34
        Me.LocalConfigurationBox.TabStop = False
        Me.LocalConfigurationBox.Text = "Local Configuration"
        '
        'LocalAddressBox
        '
        Me.LocalAddressBox.Location = New System.Drawing.Point(252, 26)
        Me.LocalAddressBox.Name = "LocalAddressBox"
        Me.LocalAddressBox.ReadOnly = True
        Me.LocalAddressBox.Size = New System.Drawing.Size(30, 20)
        Me.LocalAddressBox.TabIndex = 42
        '
        'LocalAdd_label
        '
        Me.LocalAdd_label.AutoSize = True
        Me.LocalAdd_label.Location = New System.Drawing.Point(208, 27)
        Me.LocalAdd_label.Name = "LocalAdd_label"
        Me.LocalAdd_label.Size = New System.Drawing.Size(36, 13)
        Me.LocalAdd_label.TabIndex = 4
        Me.LocalAdd_label.Text = "Local:"
        '
        'lblLocalStatus
        '
        Me.lblLocalStatus.AutoSize = True
        Me.lblLocalStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalStatus.Location = New System.Drawing.Point(11, 52)
        Me.lblLocalStatus.Name = "lblLocalStatus"
        Me.lblLocalStatus.Size = New System.Drawing.Size(106, 13)
        Me.lblLocalStatus.TabIndex = 3
        Me.lblLocalStatus.Text = "...???????????????"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(62, 21)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(50, 27)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnLearn
        '
        Me.btnLearn.Location = New System.Drawing.Point(6, 21)
        Me.btnLearn.Name = "btnLearn"
        Me.btnLearn.Size = New System.Drawing.Size(50, 27)
        Me.btnLearn.TabIndex = 1
        Me.btnLearn.Text = "Learn"
        Me.btnLearn.UseVisualStyleBackColor = True
        '
        'btnLocalStatus
        '
        Me.btnLocalStatus.Location = New System.Drawing.Point(118, 21)
        Me.btnLocalStatus.Name = "btnLocalStatus"
        Me.btnLocalStatus.Size = New System.Drawing.Size(83, 27)
        Me.btnLocalStatus.TabIndex = 0
        Me.btnLocalStatus.Text = "Local Status"
        Me.btnLocalStatus.UseVisualStyleBackColor = True
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(6, 18)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(441, 265)
        Me.txtLog.TabIndex = 35
        '
        'btnEmpyLog
        '
        Me.btnEmpyLog.Location = New System.Drawing.Point(10, 284)
        Me.btnEmpyLog.Name = "btnEmpyLog"
        Me.btnEmpyLog.Size = New System.Drawing.Size(118, 24)
        Me.btnEmpyLog.TabIndex = 37
        Me.btnEmpyLog.Text = "Empty Log"
        Me.btnEmpyLog.UseVisualStyleBackColor = True
        '
        'CommandsBox
        '
        Me.CommandsBox.Controls.Add(Me.Label18)
        Me.CommandsBox.Controls.Add(Me.SendPacketCommand)
        Me.CommandsBox.Controls.Add(Me.RFOutputGroupBox)
        Me.CommandsBox.Controls.Add(Me.SendGroupBox)
        Me.CommandsBox.Controls.Add(Me.txtCommandAddress)
        Me.CommandsBox.Controls.Add(Me.Address)
        Me.CommandsBox.Controls.Add(Me.PWMGroupBox)
        Me.CommandsBox.Controls.Add(Me.ChkBroadcast)
        Me.CommandsBox.Controls.Add(Me.MeteringGroupBox)
        Me.CommandsBox.Controls.Add(Me.IOGroupBox)
        Me.CommandsBox.Controls.Add(Me.MotorGroupBox)
        Me.CommandsBox.Location = New System.Drawing.Point(482, 213)
        Me.CommandsBox.Name = "CommandsBox"
        Me.CommandsBox.Size = New System.Drawing.Size(432, 442)
        Me.CommandsBox.TabIndex = 38
        Me.CommandsBox.TabStop = False
        Me.CommandsBox.Text = "Commands"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(266, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 13)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Type of Command:"
        '
        'SendPacketCommand
        '
        Me.SendPacketCommand.FormattingEnabled = True
        Me.SendPacketCommand.Items.AddRange(New Object() {"PIR Conf Request", "MAG Conf Request", "MAG Conf Command", "RELAY-S Status Req", "RELAY-S ON Command", "RELAY-S OFF Command", "DIMMER Status Req", "DIMMER ON Command", "DIMMER OFF Command", "DIMMER Inc/Dec", "DIMMER Set Dimming"})
        Me.SendPacketCommand.Location = New System.Drawing.Point(269, 26)
        Me.SendPacketCommand.Name = "SendPacketCommand"
        Me.SendPacketCommand.Size = New System.Drawing.Size(144, 21)
        Me.SendPacketCommand.TabIndex = 45
        '
        'RFOutputGroupBox
        '
        Me.RFOutputGroupBox.Controls.Add(Me.Label11)
        Me.RFOutputGroupBox.Controls.Add(Me.btnSetOutputPower)
        Me.RFOutputGroupBox.Controls.Add(Me.chkOutputPowerLocal)
        Me.RFOutputGroupBox.Controls.Add(Me.Label3)
        Me.RFOutputGroupBox.Controls.Add(Me.tbarOutputPower)
        Me.RFOutputGroupBox.Controls.Add(Me.btnReadOutputPower)
        Me.RFOutputGroupBox.Location = New System.Drawing.Point(237, 99)
        Me.RFOutputGroupBox.Name = "RFOutputGroupBox"
        Me.RFOutputGroupBox.Size = New System.Drawing.Size(178, 113)
        Me.RFOutputGroupBox.TabIndex = 44
        Me.RFOutputGroupBox.TabStop = False
        Me.RFOutputGroupBox.Text = "RF Output Power"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(67, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Min"
        '
        'btnSetOutputPower
        '
        Me.btnSetOutputPower.Location = New System.Drawing.Point(110, 16)
        Me.btnSetOutputPower.Name = "btnSetOutputPower"
        Me.btnSetOutputPower.Size = New System.Drawing.Size(54, 24)
        Me.btnSetOutputPower.TabIndex = 60
        Me.btnSetOutputPower.Text = "SET"
        Me.btnSetOutputPower.UseVisualStyleBackColor = True
        '
        'chkOutputPowerLocal
        '
        Me.chkOutputPowerLocal.AutoSize = True
        Me.chkOutputPowerLocal.Checked = True
        Me.chkOutputPowerLocal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOutputPowerLocal.Location = New System.Drawing.Point(14, 61)
        Me.chkOutputPowerLocal.Name = "chkOutputPowerLocal"
        Me.chkOutputPowerLocal.Size = New System.Drawing.Size(52, 17)
        Me.chkOutputPowerLocal.TabIndex = 56
        Me.chkOutputPowerLocal.Text = "Local"
        Me.chkOutputPowerLocal.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Max"
        '
        'tbarOutputPower
        '
        Me.tbarOutputPower.Location = New System.Drawing.Point(5, 32)
        Me.tbarOutputPower.Maximum = 7
        Me.tbarOutputPower.Name = "tbarOutputPower"
        Me.tbarOutputPower.Size = New System.Drawing.Size(98, 45)
        Me.tbarOutputPower.TabIndex = 58
        '
        'btnReadOutputPower
        '
        Me.btnReadOutputPower.Location = New System.Drawing.Point(110, 42)
        Me.btnReadOutputPower.Name = "btnReadOutputPower"
        Me.btnReadOutputPower.Size = New System.Drawing.Size(54, 24)
        Me.btnReadOutputPower.TabIndex = 54
        Me.btnReadOutputPower.Text = "READ"
        Me.btnReadOutputPower.UseVisualStyleBackColor = True
        '
        'SendGroupBox
        '
        Me.SendGroupBox.Controls.Add(Me.ChkUnidirectional)
        Me.SendGroupBox.Controls.Add(Me.btnSendPacket)
        Me.SendGroupBox.Controls.Add(Me.Label8)
        Me.SendGroupBox.Controls.Add(Me.lblSnd1)
        Me.SendGroupBox.Controls.Add(Me.txtSend1)
        Me.SendGroupBox.Controls.Add(Me.lblSnd0)
        Me.SendGroupBox.Controls.Add(Me.txtSend0)
        Me.SendGroupBox.Controls.Add(Me.lblSnd3)
        Me.SendGroupBox.Controls.Add(Me.txtSend3)
        Me.SendGroupBox.Controls.Add(Me.lblSnd2)
        Me.SendGroupBox.Controls.Add(Me.txtSend2)
        Me.SendGroupBox.Controls.Add(Me.lblSnd5)
        Me.SendGroupBox.Controls.Add(Me.txtSend5)
        Me.SendGroupBox.Controls.Add(Me.lblSnd4)
        Me.SendGroupBox.Controls.Add(Me.txtSend4)
        Me.SendGroupBox.Controls.Add(Me.lblSnd7)
        Me.SendGroupBox.Controls.Add(Me.txtSend7)
        Me.SendGroupBox.Controls.Add(Me.lblSnd6)
        Me.SendGroupBox.Controls.Add(Me.txtSend6)
        Me.SendGroupBox.Location = New System.Drawing.Point(6, 47)
        Me.SendGroupBox.Name = "SendGroupBox"
        Me.SendGroupBox.Size = New System.Drawing.Size(409, 47)
        Me.SendGroupBox.TabIndex = 43
        Me.SendGroupBox.TabStop = False
        Me.SendGroupBox.Text = "Payload Send Packet"
        '
        'ChkUnidirectional
        '
        Me.ChkUnidirectional.AutoSize = True
        Me.ChkUnidirectional.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.ChkUnidirectional.Location = New System.Drawing.Point(337, 31)
        Me.ChkUnidirectional.Name = "ChkUnidirectional"
        Me.ChkUnidirectional.Size = New System.Drawing.Size(66, 17)
        Me.ChkUnidirectional.TabIndex = 57
        Me.ChkUnidirectional.Text = "Unidirect"
        Me.ChkUnidirectional.UseVisualStyleBackColor = True
        '
        'btnSendPacket
        '
        Me.btnSendPacket.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendPacket.Location = New System.Drawing.Point(337, 10)
        Me.btnSendPacket.Name = "btnSendPacket"
        Me.btnSendPacket.Size = New System.Drawing.Size(66, 19)
        Me.btnSendPacket.TabIndex = 56
        Me.btnSendPacket.Text = "SEND"
        Me.btnSendPacket.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "LSB:"
        '
        'lblSnd1
        '
        Me.lblSnd1.AutoSize = True
        Me.lblSnd1.Location = New System.Drawing.Point(75, 24)
        Me.lblSnd1.Name = "lblSnd1"
        Me.lblSnd1.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd1.TabIndex = 51
        Me.lblSnd1.Text = "0x"
        '
        'txtSend1
        '
        Me.txtSend1.Location = New System.Drawing.Point(90, 21)
        Me.txtSend1.MaxLength = 2
        Me.txtSend1.Name = "txtSend1"
        Me.txtSend1.Size = New System.Drawing.Size(22, 20)
        Me.txtSend1.TabIndex = 49
        '
        'lblSnd0
        '
        Me.lblSnd0.AutoSize = True
        Me.lblSnd0.Location = New System.Drawing.Point(38, 24)
        Me.lblSnd0.Name = "lblSnd0"
        Me.lblSnd0.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd0.TabIndex = 49
        Me.lblSnd0.Text = "0x"
        '
        'txtSend0
        '
        Me.txtSend0.Location = New System.Drawing.Point(53, 21)
        Me.txtSend0.MaxLength = 2
        Me.txtSend0.Name = "txtSend0"
        Me.txtSend0.Size = New System.Drawing.Size(22, 20)
        Me.txtSend0.TabIndex = 48
        '
        'lblSnd3
        '
        Me.lblSnd3.AutoSize = True
        Me.lblSnd3.Location = New System.Drawing.Point(147, 24)
        Me.lblSnd3.Name = "lblSnd3"
        Me.lblSnd3.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd3.TabIndex = 51
        Me.lblSnd3.Text = "0x"
        '
        'txtSend3
        '
        Me.txtSend3.Location = New System.Drawing.Point(163, 21)
        Me.txtSend3.MaxLength = 2
        Me.txtSend3.Name = "txtSend3"
        Me.txtSend3.Size = New System.Drawing.Size(22, 20)
        Me.txtSend3.TabIndex = 51
        '
        'lblSnd2
        '
        Me.lblSnd2.AutoSize = True
        Me.lblSnd2.Location = New System.Drawing.Point(110, 24)
        Me.lblSnd2.Name = "lblSnd2"
        Me.lblSnd2.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd2.TabIndex = 49
        Me.lblSnd2.Text = "0x"
        '
        'txtSend2
        '
        Me.txtSend2.Location = New System.Drawing.Point(127, 21)
        Me.txtSend2.MaxLength = 2
        Me.txtSend2.Name = "txtSend2"
        Me.txtSend2.Size = New System.Drawing.Size(22, 20)
        Me.txtSend2.TabIndex = 50
        '
        'lblSnd5
        '
        Me.lblSnd5.AutoSize = True
        Me.lblSnd5.Location = New System.Drawing.Point(219, 24)
        Me.lblSnd5.Name = "lblSnd5"
        Me.lblSnd5.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd5.TabIndex = 51
        Me.lblSnd5.Text = "0x"
        '
        'txtSend5
        '
        Me.txtSend5.Location = New System.Drawing.Point(236, 21)
        Me.txtSend5.MaxLength = 2
        Me.txtSend5.Name = "txtSend5"
        Me.txtSend5.Size = New System.Drawing.Size(22, 20)
        Me.txtSend5.TabIndex = 53
        '
        'lblSnd4
        '
        Me.lblSnd4.AutoSize = True
        Me.lblSnd4.Location = New System.Drawing.Point(183, 24)
        Me.lblSnd4.Name = "lblSnd4"
        Me.lblSnd4.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd4.TabIndex = 49
        Me.lblSnd4.Text = "0x"
        '
        'txtSend4
        '
        Me.txtSend4.Location = New System.Drawing.Point(200, 21)
        Me.txtSend4.MaxLength = 2
        Me.txtSend4.Name = "txtSend4"
        Me.txtSend4.Size = New System.Drawing.Size(22, 20)
        Me.txtSend4.TabIndex = 52
        '
        'lblSnd7
        '
        Me.lblSnd7.AutoSize = True
        Me.lblSnd7.Location = New System.Drawing.Point(293, 24)
        Me.lblSnd7.Name = "lblSnd7"
        Me.lblSnd7.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd7.TabIndex = 51
        Me.lblSnd7.Text = "0x"
        '
        'txtSend7
        '
        Me.txtSend7.Location = New System.Drawing.Point(309, 21)
        Me.txtSend7.MaxLength = 2
        Me.txtSend7.Name = "txtSend7"
        Me.txtSend7.Size = New System.Drawing.Size(22, 20)
        Me.txtSend7.TabIndex = 55
        '
        'lblSnd6
        '
        Me.lblSnd6.AutoSize = True
        Me.lblSnd6.Location = New System.Drawing.Point(256, 24)
        Me.lblSnd6.Name = "lblSnd6"
        Me.lblSnd6.Size = New System.Drawing.Size(18, 13)
        Me.lblSnd6.TabIndex = 49
        Me.lblSnd6.Text = "0x"
        '
        'txtSend6
        '
        Me.txtSend6.Location = New System.Drawing.Point(272, 21)
        Me.txtSend6.MaxLength = 2
        Me.txtSend6.Name = "txtSend6"
        Me.txtSend6.Size = New System.Drawing.Size(22, 20)
        Me.txtSend6.TabIndex = 54
        '
        'txtCommandAddress
        '
        Me.txtCommandAddress.Location = New System.Drawing.Point(120, 21)
        Me.txtCommandAddress.Name = "txtCommandAddress"
        Me.txtCommandAddress.Size = New System.Drawing.Size(65, 20)
        Me.txtCommandAddress.TabIndex = 42
        '
        'Address
        '
        Me.Address.AutoSize = True
        Me.Address.Location = New System.Drawing.Point(22, 24)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(95, 13)
        Me.Address.TabIndex = 41
        Me.Address.Text = "Command Address"
        '
        'ChkBroadcast
        '
        Me.ChkBroadcast.AutoSize = True
        Me.ChkBroadcast.Location = New System.Drawing.Point(188, 21)
        Me.ChkBroadcast.Name = "ChkBroadcast"
        Me.ChkBroadcast.Size = New System.Drawing.Size(74, 17)
        Me.ChkBroadcast.TabIndex = 40
        Me.ChkBroadcast.Text = "Broadcast"
        Me.ChkBroadcast.UseVisualStyleBackColor = True
        '
        'TimerPopulate
        '
        Me.TimerPopulate.Interval = 200
        '
        'btnTestNetwork
        '
        Me.btnTestNetwork.Location = New System.Drawing.Point(232, 263)
        Me.btnTestNetwork.Name = "btnTestNetwork"
        Me.btnTestNetwork.Size = New System.Drawing.Size(215, 24)
        Me.btnTestNetwork.TabIndex = 39
        Me.btnTestNetwork.Text = "Test Network"
        Me.btnTestNetwork.UseVisualStyleBackColor = True
        '
        'TimerTestNetwork
        '
        Me.TimerTestNetwork.Interval = 200
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(134, 15)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(71, 21)
        Me.btnSave.TabIndex = 43
        Me.btnSave.Text = "Set COM"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'cbbSerialPort
        '
        Me.cbbSerialPort.FormattingEnabled = True
        Me.cbbSerialPort.Location = New System.Drawing.Point(50, 16)
        Me.cbbSerialPort.Name = "cbbSerialPort"
        Me.cbbSerialPort.Size = New System.Drawing.Size(78, 21)
        Me.cbbSerialPort.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "COM"
        '
        'NetworkStatusBox
        '
        Me.NetworkStatusBox.Controls.Add(Me.TimeOutLabel)
        Me.NetworkStatusBox.Controls.Add(Me.TimeoutBox)
        Me.NetworkStatusBox.Controls.Add(Me.Label19)
        Me.NetworkStatusBox.Controls.Add(Me.MaxAttempts)
        Me.NetworkStatusBox.Controls.Add(Me.Label17)
        Me.NetworkStatusBox.Controls.Add(Me.TestAttemptsTextBox)
        Me.NetworkStatusBox.Controls.Add(Me.DeviceGrid)
        Me.NetworkStatusBox.Controls.Add(Me.btnNetworkPopulate)
        Me.NetworkStatusBox.Controls.Add(Me.btnTestNetwork)
        Me.NetworkStatusBox.Location = New System.Drawing.Point(12, 54)
        Me.NetworkStatusBox.Name = "NetworkStatusBox"
        Me.NetworkStatusBox.Size = New System.Drawing.Size(464, 311)
        Me.NetworkStatusBox.TabIndex = 45
        Me.NetworkStatusBox.TabStop = False
        Me.NetworkStatusBox.Text = "Network Status"
        '
        'TimeOutLabel
        '
        Me.TimeOutLabel.AutoSize = True
        Me.TimeOutLabel.Location = New System.Drawing.Point(7, 289)
        Me.TimeOutLabel.Name = "TimeOutLabel"
        Me.TimeOutLabel.Size = New System.Drawing.Size(67, 13)
        Me.TimeOutLabel.TabIndex = 48
        Me.TimeOutLabel.Text = "Timeout (ms)"
        '
        'TimeoutBox
        '
        Me.TimeoutBox.Location = New System.Drawing.Point(80, 287)
        Me.TimeoutBox.Name = "TimeoutBox"
        Me.TimeoutBox.Size = New System.Drawing.Size(83, 20)
        Me.TimeoutBox.TabIndex = 47
        Me.TimeoutBox.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(322, 289)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 13)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Max Attempts"
        '
        'MaxAttempts
        '
        Me.MaxAttempts.Location = New System.Drawing.Point(400, 287)
        Me.MaxAttempts.Name = "MaxAttempts"
        Me.MaxAttempts.Size = New System.Drawing.Size(47, 20)
        Me.MaxAttempts.TabIndex = 45
        Me.MaxAttempts.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(179, 289)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "Test Attempts"
        '
        'TestAttemptsTextBox
        '
        Me.TestAttemptsTextBox.Location = New System.Drawing.Point(257, 287)
        Me.TestAttemptsTextBox.Name = "TestAttemptsTextBox"
        Me.TestAttemptsTextBox.ReadOnly = True
        Me.TestAttemptsTextBox.Size = New System.Drawing.Size(59, 20)
        Me.TestAttemptsTextBox.TabIndex = 43
        Me.TestAttemptsTextBox.Text = "0"
        '
        'LogBox
        '
        Me.LogBox.Controls.Add(Me.NetBusyStop)
        Me.LogBox.Controls.Add(Me.btnEmptyNetStatus)
        Me.LogBox.Controls.Add(Me.btnAutoClick)
        Me.LogBox.Controls.Add(Me.Label16)
        Me.LogBox.Controls.Add(Me.txtAutoclickPeriod)
        Me.LogBox.Controls.Add(Me.btnEmpyLog)
        Me.LogBox.Controls.Add(Me.txtLog)
        Me.LogBox.Controls.Add(Me.chkLogFileDelete)
        Me.LogBox.Location = New System.Drawing.Point(12, 364)
        Me.LogBox.Name = "LogBox"
        Me.LogBox.Size = New System.Drawing.Size(464, 342)
        Me.LogBox.TabIndex = 46
        Me.LogBox.TabStop = False
        Me.LogBox.Text = "Log"
        '
        'NetBusyStop
        '
        Me.NetBusyStop.AutoSize = True
        Me.NetBusyStop.Location = New System.Drawing.Point(261, 315)
        Me.NetBusyStop.Name = "NetBusyStop"
        Me.NetBusyStop.Size = New System.Drawing.Size(88, 17)
        Me.NetBusyStop.TabIndex = 43
        Me.NetBusyStop.Text = "NetBusyStop"
        Me.NetBusyStop.UseVisualStyleBackColor = True
        '
        'btnEmptyNetStatus
        '
        Me.btnEmptyNetStatus.Location = New System.Drawing.Point(134, 284)
        Me.btnEmptyNetStatus.Name = "btnEmptyNetStatus"
        Me.btnEmptyNetStatus.Size = New System.Drawing.Size(118, 24)
        Me.btnEmptyNetStatus.TabIndex = 42
        Me.btnEmptyNetStatus.Text = "Empty Network Table"
        Me.btnEmptyNetStatus.UseVisualStyleBackColor = True
        '
        'btnAutoClick
        '
        Me.btnAutoClick.Location = New System.Drawing.Point(258, 284)
        Me.btnAutoClick.Name = "btnAutoClick"
        Me.btnAutoClick.Size = New System.Drawing.Size(118, 24)
        Me.btnAutoClick.TabIndex = 40
        Me.btnAutoClick.Text = "Auto"
        Me.btnAutoClick.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(438, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "ms"
        '
        'txtAutoclickPeriod
        '
        Me.txtAutoclickPeriod.Location = New System.Drawing.Point(382, 285)
        Me.txtAutoclickPeriod.Name = "txtAutoclickPeriod"
        Me.txtAutoclickPeriod.Size = New System.Drawing.Size(56, 20)
        Me.txtAutoclickPeriod.TabIndex = 38
        '
        'chkLogFileDelete
        '
        Me.chkLogFileDelete.AutoSize = True
        Me.chkLogFileDelete.Location = New System.Drawing.Point(12, 315)
        Me.chkLogFileDelete.Name = "chkLogFileDelete"
        Me.chkLogFileDelete.Size = New System.Drawing.Size(78, 17)
        Me.chkLogFileDelete.TabIndex = 41
        Me.chkLogFileDelete.Text = "Delete Log"
        Me.chkLogFileDelete.UseVisualStyleBackColor = True
        '
        'COMBox
        '
        Me.COMBox.Controls.Add(Me.btnSave)
        Me.COMBox.Controls.Add(Me.Label9)
        Me.COMBox.Controls.Add(Me.cbbSerialPort)
        Me.COMBox.Location = New System.Drawing.Point(12, 2)
        Me.COMBox.Name = "COMBox"
        Me.COMBox.Size = New System.Drawing.Size(220, 46)
        Me.COMBox.TabIndex = 47
        Me.COMBox.TabStop = False
        Me.COMBox.Text = "COM"
        '
        'TcpBox
        '
        Me.TcpBox.Controls.Add(Me.Label15)
        Me.TcpBox.Controls.Add(Me.Label14)
        Me.TcpBox.Controls.Add(Me.btnSetTCP)
        Me.TcpBox.Controls.Add(Me.txtTCPPort)
        Me.TcpBox.Controls.Add(Me.txtIPAddress)
        Me.TcpBox.Location = New System.Drawing.Point(238, 2)
        Me.TcpBox.Name = "TcpBox"
        Me.TcpBox.Size = New System.Drawing.Size(238, 46)
        Me.TcpBox.TabIndex = 48
        Me.TcpBox.TabStop = False
        Me.TcpBox.Text = "TCP"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(87, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Port"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(-46, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "IP"
        '
        'btnSetTCP
        '
        Me.btnSetTCP.Location = New System.Drawing.Point(165, 17)
        Me.btnSetTCP.Name = "btnSetTCP"
        Me.btnSetTCP.Size = New System.Drawing.Size(67, 21)
        Me.btnSetTCP.TabIndex = 52
        Me.btnSetTCP.Text = "Set TCP"
        Me.btnSetTCP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSetTCP.UseVisualStyleBackColor = True
        '
        'txtTCPPort
        '
        Me.txtTCPPort.Location = New System.Drawing.Point(119, 17)
        Me.txtTCPPort.Name = "txtTCPPort"
        Me.txtTCPPort.Size = New System.Drawing.Size(40, 20)
        Me.txtTCPPort.TabIndex = 51
        Me.txtTCPPort.Text = "4444"
        '
        'txtIPAddress
        '
        Me.txtIPAddress.Location = New System.Drawing.Point(6, 17)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(79, 20)
        Me.txtIPAddress.TabIndex = 50
        Me.txtIPAddress.Text = "192.168.0.101"
        '
        'btnStatusReq_Relay
        '
        Me.btnStatusReq_Relay.Location = New System.Drawing.Point(7, 18)
        Me.btnStatusReq_Relay.Name = "btnStatusReq_Relay"
        Me.btnStatusReq_Relay.Size = New System.Drawing.Size(89, 23)
        Me.btnStatusReq_Relay.TabIndex = 49
        Me.btnStatusReq_Relay.Text = "Status Request "
        Me.btnStatusReq_Relay.UseVisualStyleBackColor = True
        '
        'btnOnRelay
        '
        Me.btnOnRelay.Location = New System.Drawing.Point(7, 42)
        Me.btnOnRelay.Name = "btnOnRelay"
        Me.btnOnRelay.Size = New System.Drawing.Size(42, 23)
        Me.btnOnRelay.TabIndex = 50
        Me.btnOnRelay.Text = "ON"
        Me.btnOnRelay.UseVisualStyleBackColor = True
        '
        'btnOffRelay
        '
        Me.btnOffRelay.Location = New System.Drawing.Point(54, 42)
        Me.btnOffRelay.Name = "btnOffRelay"
        Me.btnOffRelay.Size = New System.Drawing.Size(42, 23)
        Me.btnOffRelay.TabIndex = 51
        Me.btnOffRelay.Text = "OFF"
        Me.btnOffRelay.UseVisualStyleBackColor = True
        '
        'RelayBox
        '
        Me.RelayBox.Controls.Add(Me.btnStatusReq_Relay)
        Me.RelayBox.Controls.Add(Me.btnOffRelay)
        Me.RelayBox.Controls.Add(Me.btnOnRelay)
        Me.RelayBox.Location = New System.Drawing.Point(1022, 440)
        Me.RelayBox.Name = "RelayBox"
        Me.RelayBox.Size = New System.Drawing.Size(100, 131)
        Me.RelayBox.TabIndex = 52
        Me.RelayBox.TabStop = False
        Me.RelayBox.Text = "Relay Cmds"
        Me.RelayBox.Visible = False
        '
        'DimmerBox
        '
        Me.DimmerBox.Controls.Add(Me.btnSet_Dimmer)
        Me.DimmerBox.Controls.Add(Me.txtDimminglvl)
        Me.DimmerBox.Controls.Add(Me.btnStatusReq_Dimmer)
        Me.DimmerBox.Controls.Add(Me.btnOffDimmer)
        Me.DimmerBox.Controls.Add(Me.btnOnDimmer)
        Me.DimmerBox.Location = New System.Drawing.Point(1134, 439)
        Me.DimmerBox.Name = "DimmerBox"
        Me.DimmerBox.Size = New System.Drawing.Size(100, 131)
        Me.DimmerBox.TabIndex = 53
        Me.DimmerBox.TabStop = False
        Me.DimmerBox.Text = "Dimmer Cmds"
        Me.DimmerBox.Visible = False
        '
        'btnSet_Dimmer
        '
        Me.btnSet_Dimmer.Location = New System.Drawing.Point(54, 72)
        Me.btnSet_Dimmer.Name = "btnSet_Dimmer"
        Me.btnSet_Dimmer.Size = New System.Drawing.Size(42, 23)
        Me.btnSet_Dimmer.TabIndex = 53
        Me.btnSet_Dimmer.Text = "SET"
        Me.btnSet_Dimmer.UseVisualStyleBackColor = True
        '
        'txtDimminglvl
        '
        Me.txtDimminglvl.Location = New System.Drawing.Point(7, 72)
        Me.txtDimminglvl.Name = "txtDimminglvl"
        Me.txtDimminglvl.Size = New System.Drawing.Size(42, 20)
        Me.txtDimminglvl.TabIndex = 52
        '
        'btnStatusReq_Dimmer
        '
        Me.btnStatusReq_Dimmer.Location = New System.Drawing.Point(7, 18)
        Me.btnStatusReq_Dimmer.Name = "btnStatusReq_Dimmer"
        Me.btnStatusReq_Dimmer.Size = New System.Drawing.Size(89, 23)
        Me.btnStatusReq_Dimmer.TabIndex = 49
        Me.btnStatusReq_Dimmer.Text = "Status Request "
        Me.btnStatusReq_Dimmer.UseVisualStyleBackColor = True
        '
        'btnOffDimmer
        '
        Me.btnOffDimmer.Location = New System.Drawing.Point(54, 42)
        Me.btnOffDimmer.Name = "btnOffDimmer"
        Me.btnOffDimmer.Size = New System.Drawing.Size(42, 23)
        Me.btnOffDimmer.TabIndex = 51
        Me.btnOffDimmer.Text = "OFF"
        Me.btnOffDimmer.UseVisualStyleBackColor = True
        '
        'btnOnDimmer
        '
        Me.btnOnDimmer.Location = New System.Drawing.Point(7, 42)
        Me.btnOnDimmer.Name = "btnOnDimmer"
        Me.btnOnDimmer.Size = New System.Drawing.Size(42, 23)
        Me.btnOnDimmer.TabIndex = 50
        Me.btnOnDimmer.Text = "ON"
        Me.btnOnDimmer.UseVisualStyleBackColor = True
        '
        'MagBox
        '
        Me.MagBox.Controls.Add(Me.AuxinBox)
        Me.MagBox.Controls.Add(Me.SupervisionBox)
        Me.MagBox.Controls.Add(Me.AlarmLedBox)
        Me.MagBox.Controls.Add(Me.BuzzerBox)
        Me.MagBox.Controls.Add(Me.btnConfReq_Mag)
        Me.MagBox.Controls.Add(Me.btnConfCom_Mag)
        Me.MagBox.Location = New System.Drawing.Point(1022, 572)
        Me.MagBox.Name = "MagBox"
        Me.MagBox.Size = New System.Drawing.Size(100, 131)
        Me.MagBox.TabIndex = 55
        Me.MagBox.TabStop = False
        Me.MagBox.Text = "MAG Cmds"
        Me.MagBox.Visible = False
        '
        'AuxinBox
        '
        Me.AuxinBox.AutoSize = True
        Me.AuxinBox.Font = New System.Drawing.Font("Microsoft PhagsPa", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxinBox.Location = New System.Drawing.Point(3, 112)
        Me.AuxinBox.Name = "AuxinBox"
        Me.AuxinBox.Size = New System.Drawing.Size(56, 16)
        Me.AuxinBox.TabIndex = 58
        Me.AuxinBox.Text = "AUX IN"
        Me.AuxinBox.UseVisualStyleBackColor = True
        '
        'SupervisionBox
        '
        Me.SupervisionBox.AutoSize = True
        Me.SupervisionBox.Font = New System.Drawing.Font("Microsoft PhagsPa", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupervisionBox.Location = New System.Drawing.Point(3, 98)
        Me.SupervisionBox.Name = "SupervisionBox"
        Me.SupervisionBox.Size = New System.Drawing.Size(93, 16)
        Me.SupervisionBox.TabIndex = 57
        Me.SupervisionBox.Text = "Supervision Led"
        Me.SupervisionBox.UseVisualStyleBackColor = True
        '
        'AlarmLedBox
        '
        Me.AlarmLedBox.AutoSize = True
        Me.AlarmLedBox.Font = New System.Drawing.Font("Microsoft PhagsPa", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmLedBox.Location = New System.Drawing.Point(3, 84)
        Me.AlarmLedBox.Name = "AlarmLedBox"
        Me.AlarmLedBox.Size = New System.Drawing.Size(68, 16)
        Me.AlarmLedBox.TabIndex = 56
        Me.AlarmLedBox.Text = "Alarm Led"
        Me.AlarmLedBox.UseVisualStyleBackColor = True
        '
        'BuzzerBox
        '
        Me.BuzzerBox.AutoSize = True
        Me.BuzzerBox.Font = New System.Drawing.Font("Microsoft PhagsPa", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuzzerBox.Location = New System.Drawing.Point(3, 70)
        Me.BuzzerBox.Name = "BuzzerBox"
        Me.BuzzerBox.Size = New System.Drawing.Size(54, 16)
        Me.BuzzerBox.TabIndex = 55
        Me.BuzzerBox.Text = "Buzzer"
        Me.BuzzerBox.UseVisualStyleBackColor = True
        '
        'btnConfReq_Mag
        '
        Me.btnConfReq_Mag.Location = New System.Drawing.Point(7, 18)
        Me.btnConfReq_Mag.Name = "btnConfReq_Mag"
        Me.btnConfReq_Mag.Size = New System.Drawing.Size(89, 23)
        Me.btnConfReq_Mag.TabIndex = 49
        Me.btnConfReq_Mag.Text = "Config Request"
        Me.btnConfReq_Mag.UseVisualStyleBackColor = True
        '
        'btnConfCom_Mag
        '
        Me.btnConfCom_Mag.Location = New System.Drawing.Point(7, 42)
        Me.btnConfCom_Mag.Name = "btnConfCom_Mag"
        Me.btnConfCom_Mag.Size = New System.Drawing.Size(89, 23)
        Me.btnConfCom_Mag.TabIndex = 50
        Me.btnConfCom_Mag.Text = "Conf Command"
        Me.btnConfCom_Mag.UseVisualStyleBackColor = True
        '
        'PirBox
        '
        Me.PirBox.Controls.Add(Me.btnConfReq_Pir)
        Me.PirBox.Controls.Add(Me.btnConfCom_Pir)
        Me.PirBox.Location = New System.Drawing.Point(1134, 573)
        Me.PirBox.Name = "PirBox"
        Me.PirBox.Size = New System.Drawing.Size(100, 131)
        Me.PirBox.TabIndex = 56
        Me.PirBox.TabStop = False
        Me.PirBox.Text = "PIR Cmds"
        Me.PirBox.Visible = False
        '
        'btnConfReq_Pir
        '
        Me.btnConfReq_Pir.Location = New System.Drawing.Point(7, 18)
        Me.btnConfReq_Pir.Name = "btnConfReq_Pir"
        Me.btnConfReq_Pir.Size = New System.Drawing.Size(89, 23)
        Me.btnConfReq_Pir.TabIndex = 49
        Me.btnConfReq_Pir.Text = "Config Request"
        Me.btnConfReq_Pir.UseVisualStyleBackColor = True
        '
        'btnConfCom_Pir
        '
        Me.btnConfCom_Pir.Location = New System.Drawing.Point(7, 42)
        Me.btnConfCom_Pir.Name = "btnConfCom_Pir"
        Me.btnConfCom_Pir.Size = New System.Drawing.Size(89, 23)
        Me.btnConfCom_Pir.TabIndex = 50
        Me.btnConfCom_Pir.Text = "Conf Command"
        Me.btnConfCom_Pir.UseVisualStyleBackColor = True
        '
        'RemoteBox
        '
        Me.RemoteBox.Controls.Add(Me.btnRemoteBtn4)
        Me.RemoteBox.Controls.Add(Me.btnRemoteBtn3)
        Me.RemoteBox.Controls.Add(Me.btnRemoteBtn2)
        Me.RemoteBox.Controls.Add(Me.btnRemoteBtn1)
        Me.RemoteBox.Controls.Add(Me.Label22)
        Me.RemoteBox.Controls.Add(Me.txtRemoteAddress)
        Me.RemoteBox.Location = New System.Drawing.Point(1022, 293)
        Me.RemoteBox.Name = "RemoteBox"
        Me.RemoteBox.Size = New System.Drawing.Size(154, 110)
        Me.RemoteBox.TabIndex = 57
        Me.RemoteBox.TabStop = False
        Me.RemoteBox.Text = "Remote Contoller Status"
        Me.RemoteBox.Visible = False
        '
        'btnRemoteBtn4
        '
        Me.btnRemoteBtn4.Enabled = False
        Me.btnRemoteBtn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteBtn4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnRemoteBtn4.Location = New System.Drawing.Point(9, 85)
        Me.btnRemoteBtn4.Name = "btnRemoteBtn4"
        Me.btnRemoteBtn4.Size = New System.Drawing.Size(27, 23)
        Me.btnRemoteBtn4.TabIndex = 62
        Me.btnRemoteBtn4.Text = "4"
        Me.btnRemoteBtn4.UseVisualStyleBackColor = True
        '
        'btnRemoteBtn3
        '
        Me.btnRemoteBtn3.Enabled = False
        Me.btnRemoteBtn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteBtn3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnRemoteBtn3.Location = New System.Drawing.Point(9, 63)
        Me.btnRemoteBtn3.Name = "btnRemoteBtn3"
        Me.btnRemoteBtn3.Size = New System.Drawing.Size(27, 23)
        Me.btnRemoteBtn3.TabIndex = 61
        Me.btnRemoteBtn3.Text = "3"
        Me.btnRemoteBtn3.UseVisualStyleBackColor = True
        '
        'btnRemoteBtn2
        '
        Me.btnRemoteBtn2.Enabled = False
        Me.btnRemoteBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteBtn2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnRemoteBtn2.Location = New System.Drawing.Point(9, 41)
        Me.btnRemoteBtn2.Name = "btnRemoteBtn2"
        Me.btnRemoteBtn2.Size = New System.Drawing.Size(27, 23)
        Me.btnRemoteBtn2.TabIndex = 60
        Me.btnRemoteBtn2.Text = "2"
        Me.btnRemoteBtn2.UseVisualStyleBackColor = True
        '
        'btnRemoteBtn1
        '
        Me.btnRemoteBtn1.Enabled = False
        Me.btnRemoteBtn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteBtn1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnRemoteBtn1.Location = New System.Drawing.Point(9, 19)
        Me.btnRemoteBtn1.Name = "btnRemoteBtn1"
        Me.btnRemoteBtn1.Size = New System.Drawing.Size(27, 23)
        Me.btnRemoteBtn1.TabIndex = 59
        Me.btnRemoteBtn1.Text = "1"
        Me.btnRemoteBtn1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(44, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "Address:"
        '
        'txtRemoteAddress
        '
        Me.txtRemoteAddress.Location = New System.Drawing.Point(92, 16)
        Me.txtRemoteAddress.Name = "txtRemoteAddress"
        Me.txtRemoteAddress.ReadOnly = True
        Me.txtRemoteAddress.Size = New System.Drawing.Size(42, 20)
        Me.txtRemoteAddress.TabIndex = 58
        '
        'Form_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1382, 741)
        Me.Controls.Add(Me.RemoteBox)
        Me.Controls.Add(Me.PirBox)
        Me.Controls.Add(Me.MagBox)
        Me.Controls.Add(Me.DimmerBox)
        Me.Controls.Add(Me.RelayBox)
        Me.Controls.Add(Me.TcpBox)
        Me.Controls.Add(Me.COMBox)
        Me.Controls.Add(Me.NetworkStatusBox)
        Me.Controls.Add(Me.CommandsBox)
        Me.Controls.Add(Me.LocalConfigurationBox)
        Me.Controls.Add(Me.NetworkBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.LogBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_list"
        Me.Text = "TelvoVel"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DeviceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NetworkBox.ResumeLayout(False)
        Me.ProgrGroupBox.ResumeLayout(False)
        Me.ProgrGroupBox.PerformLayout()
        Me.PingGorupBox.ResumeLayout(False)
        Me.PingGorupBox.PerformLayout()
        Me.MotorGroupBox.ResumeLayout(False)
        Me.MotorGroupBox.PerformLayout()
        Me.PWMGroupBox.ResumeLayout(False)
        Me.PWMGroupBox.PerformLayout()
        Me.FinePWMGroupBox.ResumeLayout(False)
        Me.FinePWMGroupBox.PerformLayout()
        CType(Me.TbarSETPWM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MeteringGroupBox.ResumeLayout(False)
        Me.MeteringGroupBox.PerformLayout()
        Me.IOGroupBox.ResumeLayout(False)
        Me.IOGroupBox.PerformLayout()
        Me.LocalConfigurationBox.ResumeLayout(False)
        Me.LocalConfigurationBox.PerformLayout()
        Me.CommandsBox.ResumeLayout(False)
        Me.CommandsBox.PerformLayout()
        Me.RFOutputGroupBox.ResumeLayout(False)
        Me.RFOutputGroupBox.PerformLayout()
        CType(Me.tbarOutputPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SendGroupBox.ResumeLayout(False)
        Me.SendGroupBox.PerformLayout()
        Me.NetworkStatusBox.ResumeLayout(False)
        Me.NetworkStatusBox.PerformLayout()
        Me.LogBox.ResumeLayout(False)
        Me.LogBox.PerformLayout()
        Me.COMBox.ResumeLayout(False)
        Me.COMBox.PerformLayout()
        Me.TcpBox.ResumeLayout(False)
        Me.TcpBox.PerformLayout()
        Me.RelayBox.ResumeLayout(False)
        Me.DimmerBox.ResumeLayout(False)
        Me.DimmerBox.PerformLayout()
        Me.MagBox.ResumeLayout(False)
        Me.MagBox.PerformLayout()
        Me.PirBox.ResumeLayout(False)
        Me.RemoteBox.ResumeLayout(False)
        Me.RemoteBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents portaseriale As System.IO.Ports.SerialPort
    Friend WithEvents Timer_tout_seriale As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DeviceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents btnNetworkPopulate As System.Windows.Forms.Button
    Friend WithEvents NetworkBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnPROGR As System.Windows.Forms.Button
    Friend WithEvents btnPing As System.Windows.Forms.Button
    Friend WithEvents MotorGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PWMGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MeteringGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IOGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LocalConfigurationBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnLocalStatus As System.Windows.Forms.Button
    Friend WithEvents PingGorupBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnSensorPROG As System.Windows.Forms.Button
    Friend WithEvents lblLocalStatus As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnLearn As System.Windows.Forms.Button
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents btnEmpyLog As System.Windows.Forms.Button
    Friend WithEvents ProgrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents txtPROGRAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPingAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CommandsBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbProfilePROGR As System.Windows.Forms.ComboBox
    Friend WithEvents chkRepeater As System.Windows.Forms.CheckBox
    Friend WithEvents lplPing As System.Windows.Forms.Label
    Friend WithEvents TimerPopulate As System.Windows.Forms.Timer
    Friend WithEvents txtCommandAddress As System.Windows.Forms.TextBox
    Friend WithEvents Address As System.Windows.Forms.Label
    Friend WithEvents ChkBroadcast As System.Windows.Forms.CheckBox
    Friend WithEvents btnMOTOR_DOWN As System.Windows.Forms.Button
    Friend WithEvents btnMOTOR_STOP As System.Windows.Forms.Button
    Friend WithEvents btnMOTOR_UP As System.Windows.Forms.Button
    Friend WithEvents btnMOTOR_READ As System.Windows.Forms.Button
    Friend WithEvents lblLS As System.Windows.Forms.Label
    Friend WithEvents lblMotor As System.Windows.Forms.Label
    Friend WithEvents CheckLocalIO As System.Windows.Forms.CheckBox
    Friend WithEvents lblIO_Read As System.Windows.Forms.Label
    Friend WithEvents btnIOREAD As System.Windows.Forms.Button
    Friend WithEvents btnVCCREAD As System.Windows.Forms.Button
    Friend WithEvents btnIOSET1 As System.Windows.Forms.Button
    Friend WithEvents btnIORESET0 As System.Windows.Forms.Button
    Friend WithEvents btnIORESET1 As System.Windows.Forms.Button
    Friend WithEvents btnIOSET0 As System.Windows.Forms.Button
    Friend WithEvents TbarSETPWM As System.Windows.Forms.TrackBar
    Friend WithEvents btnPWMOFF As System.Windows.Forms.Button
    Friend WithEvents btnPWMON As System.Windows.Forms.Button
    Friend WithEvents btnPWMDOWN As System.Windows.Forms.Button
    Friend WithEvents btnPWMUP As System.Windows.Forms.Button
    Friend WithEvents btnPWMTOGGLE As System.Windows.Forms.Button
    Friend WithEvents chkMeteringSendGPIN0 As System.Windows.Forms.CheckBox
    Friend WithEvents lblPWM As System.Windows.Forms.Label
    Friend WithEvents chkPeriodicalMetering As System.Windows.Forms.CheckBox
    Friend WithEvents txtFINEPWM As System.Windows.Forms.TextBox
    Friend WithEvents FinePWMGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblFinePWM As System.Windows.Forms.Label
    Friend WithEvents btnSetFinePWM As System.Windows.Forms.Button
    Friend WithEvents btnMeteringConfig As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMeteringPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnTestNetwork As System.Windows.Forms.Button
    Friend WithEvents TimerTestNetwork As System.Windows.Forms.Timer
    Friend WithEvents btnReadFinePWM As System.Windows.Forms.Button
    Friend WithEvents SendGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents txtSend0 As System.Windows.Forms.TextBox
    Friend WithEvents lblSnd0 As System.Windows.Forms.Label
    Friend WithEvents lblSnd1 As System.Windows.Forms.Label
    Friend WithEvents txtSend1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSend2 As System.Windows.Forms.TextBox
    Friend WithEvents lblSnd2 As System.Windows.Forms.Label
    Friend WithEvents lblSnd3 As System.Windows.Forms.Label
    Friend WithEvents txtSend3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSend4 As System.Windows.Forms.TextBox
    Friend WithEvents lblSnd4 As System.Windows.Forms.Label
    Friend WithEvents lblSnd5 As System.Windows.Forms.Label
    Friend WithEvents txtSend5 As System.Windows.Forms.TextBox
    Friend WithEvents txtSend6 As System.Windows.Forms.TextBox
    Friend WithEvents lblSnd6 As System.Windows.Forms.Label
    Friend WithEvents lblSnd7 As System.Windows.Forms.Label
    Friend WithEvents txtSend7 As System.Windows.Forms.TextBox
    Friend WithEvents btnSendPacket As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents cbbSerialPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NetworkStatusBox As System.Windows.Forms.GroupBox
    Friend WithEvents LogBox As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RFOutputGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents chkOutputPowerLocal As System.Windows.Forms.CheckBox
    Friend WithEvents btnReadOutputPower As System.Windows.Forms.Button
    Friend WithEvents tbarOutputPower As System.Windows.Forms.TrackBar
    Friend WithEvents btnPWMREAD As System.Windows.Forms.Button
    Friend WithEvents btnSetOutputPower As System.Windows.Forms.Button
    Friend WithEvents btnPWMSET As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ChkUnidirectional As System.Windows.Forms.CheckBox
    Friend WithEvents COMBox As System.Windows.Forms.GroupBox
    Friend WithEvents tmrTCP_InData As System.Windows.Forms.Timer
    Friend WithEvents btnAutoClick As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAutoclickPeriod As System.Windows.Forms.TextBox
    Friend WithEvents tmrAutoclick As System.Windows.Forms.Timer
    Friend WithEvents chkLogFileDelete As System.Windows.Forms.CheckBox
    Friend WithEvents TcpBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnSetTCP As System.Windows.Forms.Button
    Friend WithEvents txtTCPPort As System.Windows.Forms.TextBox
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TestAttemptsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalAdd_label As System.Windows.Forms.Label
    Friend WithEvents LocalAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents MaxAttempts As System.Windows.Forms.TextBox
    Friend WithEvents TimeOutLabel As System.Windows.Forms.Label
    Friend WithEvents TimeoutBox As System.Windows.Forms.TextBox
    Friend WithEvents btnEmptyNetStatus As System.Windows.Forms.Button
    Friend WithEvents NetBusyStop As System.Windows.Forms.CheckBox
    Friend WithEvents DirectPingButton As System.Windows.Forms.Button
    Friend WithEvents SendPacketCommand As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnStatusReq_Relay As System.Windows.Forms.Button
    Friend WithEvents btnOnRelay As System.Windows.Forms.Button
    Friend WithEvents btnOffRelay As System.Windows.Forms.Button
    Friend WithEvents RelayBox As System.Windows.Forms.GroupBox
    Friend WithEvents DimmerBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnStatusReq_Dimmer As System.Windows.Forms.Button
    Friend WithEvents btnOffDimmer As System.Windows.Forms.Button
    Friend WithEvents btnOnDimmer As System.Windows.Forms.Button
    Friend WithEvents btnSet_Dimmer As System.Windows.Forms.Button
    Friend WithEvents txtDimminglvl As System.Windows.Forms.TextBox
    Friend WithEvents MagBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnConfReq_Mag As System.Windows.Forms.Button
    Friend WithEvents btnConfCom_Mag As System.Windows.Forms.Button
    Friend WithEvents PirBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnConfReq_Pir As System.Windows.Forms.Button
    Friend WithEvents btnConfCom_Pir As System.Windows.Forms.Button
    Friend WithEvents RemoteBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteBtn4 As System.Windows.Forms.Button
    Friend WithEvents btnRemoteBtn3 As System.Windows.Forms.Button
    Friend WithEvents btnRemoteBtn2 As System.Windows.Forms.Button
    Friend WithEvents btnRemoteBtn1 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtRemoteAddress As System.Windows.Forms.TextBox
    Friend WithEvents AuxinBox As System.Windows.Forms.CheckBox
    Friend WithEvents SupervisionBox As System.Windows.Forms.CheckBox
    Friend WithEvents AlarmLedBox As System.Windows.Forms.CheckBox
    Friend WithEvents BuzzerBox As System.Windows.Forms.CheckBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
