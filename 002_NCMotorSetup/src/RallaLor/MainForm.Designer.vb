Namespace RallaLor
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblComPort = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblRx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblMotorSelected = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblComError = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Connection = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblUserPrompt = New System.Windows.Forms.Label()
        Me.gboxNewBaud = New System.Windows.Forms.GroupBox()
        Me.btnNewBaud = New System.Windows.Forms.Button()
        Me.cboxNewBaud = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnSaveConfigToFile = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.gboxAddress = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAddress = New System.Windows.Forms.Button()
        Me.NumAddress = New System.Windows.Forms.NumericUpDown()
        Me.gboxSelectMotor = New System.Windows.Forms.GroupBox()
        Me.rbMotor15 = New System.Windows.Forms.RadioButton()
        Me.rbMotor14 = New System.Windows.Forms.RadioButton()
        Me.rbMotor13 = New System.Windows.Forms.RadioButton()
        Me.rbMotor12 = New System.Windows.Forms.RadioButton()
        Me.rbMotor11 = New System.Windows.Forms.RadioButton()
        Me.rbMotor10 = New System.Windows.Forms.RadioButton()
        Me.rbMotor9 = New System.Windows.Forms.RadioButton()
        Me.rbMotor8 = New System.Windows.Forms.RadioButton()
        Me.rbMotor7 = New System.Windows.Forms.RadioButton()
        Me.rbMotor6 = New System.Windows.Forms.RadioButton()
        Me.rbMotor5 = New System.Windows.Forms.RadioButton()
        Me.rbMotor4 = New System.Windows.Forms.RadioButton()
        Me.rbMotor3 = New System.Windows.Forms.RadioButton()
        Me.rbMotor2 = New System.Windows.Forms.RadioButton()
        Me.rbMotor1 = New System.Windows.Forms.RadioButton()
        Me.gboxTestConnection = New System.Windows.Forms.GroupBox()
        Me.lblMotorsConnected = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnTestConnection = New System.Windows.Forms.Button()
        Me.gboxSerialPort = New System.Windows.Forms.GroupBox()
        Me.cboxBaud = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboxPorts = New System.Windows.Forms.ComboBox()
        Me.btnComPort = New System.Windows.Forms.Button()
        Me.MotorTest = New System.Windows.Forms.TabPage()
        Me.gboxRunSP = New System.Windows.Forms.GroupBox()
        Me.rbSP9 = New System.Windows.Forms.RadioButton()
        Me.rbSP8 = New System.Windows.Forms.RadioButton()
        Me.rbSP7 = New System.Windows.Forms.RadioButton()
        Me.rbSP6 = New System.Windows.Forms.RadioButton()
        Me.rbSP5 = New System.Windows.Forms.RadioButton()
        Me.rbSP4 = New System.Windows.Forms.RadioButton()
        Me.rbSP3 = New System.Windows.Forms.RadioButton()
        Me.rbSP2 = New System.Windows.Forms.RadioButton()
        Me.rbSP1 = New System.Windows.Forms.RadioButton()
        Me.rbSP0 = New System.Windows.Forms.RadioButton()
        Me.gboxInitHome = New System.Windows.Forms.GroupBox()
        Me.btnHome = New System.Windows.Forms.Button()
        Me.btnInitialize = New System.Windows.Forms.Button()
        Me.gboxStop = New System.Windows.Forms.GroupBox()
        Me.btnHardStop = New System.Windows.Forms.Button()
        Me.btnSoftStop = New System.Windows.Forms.Button()
        Me.gboxMotorStatus = New System.Windows.Forms.GroupBox()
        Me.lblNotInit = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblPosError = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblHomed = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblReady = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblMoving = New System.Windows.Forms.Label()
        Me.panelTest = New System.Windows.Forms.Panel()
        Me.lblAbsolutePosition = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblRPM = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblVelocity = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblMotorPosition = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMotorPosSet = New System.Windows.Forms.Label()
        Me.tboxVelocitySet = New System.Windows.Forms.TextBox()
        Me.tboxAccelSet = New System.Windows.Forms.TextBox()
        Me.tboxMotorPosSet = New System.Windows.Forms.TextBox()
        Me.gboxControlMode = New System.Windows.Forms.GroupBox()
        Me.rbAbsolute = New System.Windows.Forms.RadioButton()
        Me.rbVelocity = New System.Windows.Forms.RadioButton()
        Me.rbPosition = New System.Windows.Forms.RadioButton()
        Me.gboxForceOutputs = New System.Windows.Forms.GroupBox()
        Me.ckboxOutput2 = New System.Windows.Forms.CheckBox()
        Me.ckboxOutput1 = New System.Windows.Forms.CheckBox()
        Me.gboxInputStatus = New System.Windows.Forms.GroupBox()
        Me.ckboxScanInputs = New System.Windows.Forms.CheckBox()
        Me.lblInputValue4 = New System.Windows.Forms.Label()
        Me.lblInputValue3 = New System.Windows.Forms.Label()
        Me.lblInputValue2 = New System.Windows.Forms.Label()
        Me.lblInputValue1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Configure = New System.Windows.Forms.TabPage()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.gboxMsteps = New System.Windows.Forms.GroupBox()
        Me.rbMs256 = New System.Windows.Forms.RadioButton()
        Me.rbMs128 = New System.Windows.Forms.RadioButton()
        Me.rbMs64 = New System.Windows.Forms.RadioButton()
        Me.rbMs32 = New System.Windows.Forms.RadioButton()
        Me.rbMs16 = New System.Windows.Forms.RadioButton()
        Me.rbMs8 = New System.Windows.Forms.RadioButton()
        Me.rbMs4 = New System.Windows.Forms.RadioButton()
        Me.DataTableMotorDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTableMotorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataMotor = New RallaLor.DataMotor()
        Me.gboxDefault = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.btnDefaults = New System.Windows.Forms.Button()
        Me.cboxMotors = New System.Windows.Forms.ComboBox()
        Me.gboxParameters = New System.Windows.Forms.GroupBox()
        Me.numGlobalAcceleration = New System.Windows.Forms.NumericUpDown()
        Me.numGlobalVelocity = New System.Windows.Forms.NumericUpDown()
        Me.numInitLoadError = New System.Windows.Forms.NumericUpDown()
        Me.numLoadThreshold = New System.Windows.Forms.NumericUpDown()
        Me.numEncoderCPR = New System.Windows.Forms.NumericUpDown()
        Me.numHoldCurrent = New System.Windows.Forms.NumericUpDown()
        Me.numRunCurrent = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblGlobalAcceleration = New System.Windows.Forms.Label()
        Me.lblGlobalVelocity = New System.Windows.Forms.Label()
        Me.lblInitLoadError = New System.Windows.Forms.Label()
        Me.lblLoadThreshold = New System.Windows.Forms.Label()
        Me.lblCountsRev = New System.Windows.Forms.Label()
        Me.lblHoldCurrent = New System.Windows.Forms.Label()
        Me.lblRunCurrent = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.gboxDirection = New System.Windows.Forms.GroupBox()
        Me.rbDir1 = New System.Windows.Forms.RadioButton()
        Me.rbDir0 = New System.Windows.Forms.RadioButton()
        Me.btnUpdateSettings = New System.Windows.Forms.Button()
        Me.InOutputs = New System.Windows.Forms.TabPage()
        Me.gboxHomeTo = New System.Windows.Forms.GroupBox()
        Me.rbHome5 = New System.Windows.Forms.RadioButton()
        Me.rbHome4 = New System.Windows.Forms.RadioButton()
        Me.rbHome3 = New System.Windows.Forms.RadioButton()
        Me.rbHome2 = New System.Windows.Forms.RadioButton()
        Me.rbHome1 = New System.Windows.Forms.RadioButton()
        Me.rbHome0 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.gboxIO = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numOutput2 = New System.Windows.Forms.NumericUpDown()
        Me.numOutput1 = New System.Windows.Forms.NumericUpDown()
        Me.numEncoder = New System.Windows.Forms.NumericUpDown()
        Me.numInput4 = New System.Windows.Forms.NumericUpDown()
        Me.numInput3 = New System.Windows.Forms.NumericUpDown()
        Me.numInput2 = New System.Windows.Forms.NumericUpDown()
        Me.numInput1 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblConfigOutput2 = New System.Windows.Forms.Label()
        Me.lblConfigOutput1 = New System.Windows.Forms.Label()
        Me.lblConfigEncoder = New System.Windows.Forms.Label()
        Me.lblConfigInput4 = New System.Windows.Forms.Label()
        Me.lblConfigInput3 = New System.Windows.Forms.Label()
        Me.lblConfigInput2 = New System.Windows.Forms.Label()
        Me.lblConfigInput1 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnIOsend = New System.Windows.Forms.Button()
        Me.SetPoints = New System.Windows.Forms.TabPage()
        Me.btnUpdateSetPoints = New System.Windows.Forms.Button()
        Me.gboxSetPoints = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblAccelSP9 = New System.Windows.Forms.Label()
        Me.lblAccelSP8 = New System.Windows.Forms.Label()
        Me.lblAccelSP7 = New System.Windows.Forms.Label()
        Me.lblAccelSP6 = New System.Windows.Forms.Label()
        Me.lblAccelSP5 = New System.Windows.Forms.Label()
        Me.lblAccelSP4 = New System.Windows.Forms.Label()
        Me.lblAccelSP3 = New System.Windows.Forms.Label()
        Me.lblAccelSP2 = New System.Windows.Forms.Label()
        Me.lblAccelSP1 = New System.Windows.Forms.Label()
        Me.lblAccelSP0 = New System.Windows.Forms.Label()
        Me.numAccelSP9 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP8 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP7 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP6 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP5 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP4 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP3 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP2 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP1 = New System.Windows.Forms.NumericUpDown()
        Me.numAccelSP0 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint9 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint8 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint7 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint6 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint5 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint4 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint3 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint2 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint1 = New System.Windows.Forms.Label()
        Me.lblValueSetPoint0 = New System.Windows.Forms.Label()
        Me.lblVelocitySP9 = New System.Windows.Forms.Label()
        Me.lblVelocitySP8 = New System.Windows.Forms.Label()
        Me.lblVelocitySP7 = New System.Windows.Forms.Label()
        Me.lblVelocitySP6 = New System.Windows.Forms.Label()
        Me.lblVelocitySP5 = New System.Windows.Forms.Label()
        Me.lblVelocitySP4 = New System.Windows.Forms.Label()
        Me.lblVelocitySP3 = New System.Windows.Forms.Label()
        Me.lblVelocitySP2 = New System.Windows.Forms.Label()
        Me.lblVelocitySP1 = New System.Windows.Forms.Label()
        Me.lblVelocitySP0 = New System.Windows.Forms.Label()
        Me.numValueSetPoint9 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint8 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint7 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint6 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint5 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint4 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint3 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint2 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint1 = New System.Windows.Forms.NumericUpDown()
        Me.numValueSetPoint0 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP9 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP8 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP7 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP6 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP5 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP4 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP3 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP2 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP1 = New System.Windows.Forms.NumericUpDown()
        Me.numVelocitySP0 = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrLEDs = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSerialTimeout = New System.Windows.Forms.Timer(Me.components)
        Me.tmrComPoll = New System.Windows.Forms.Timer(Me.components)
        Me.tmrComDelay = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tmrQueue = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmrSerialError = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigureDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.Connection.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gboxNewBaud.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gboxAddress.SuspendLayout()
        CType(Me.NumAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxSelectMotor.SuspendLayout()
        Me.gboxTestConnection.SuspendLayout()
        Me.gboxSerialPort.SuspendLayout()
        Me.MotorTest.SuspendLayout()
        Me.gboxRunSP.SuspendLayout()
        Me.gboxInitHome.SuspendLayout()
        Me.gboxStop.SuspendLayout()
        Me.gboxMotorStatus.SuspendLayout()
        Me.panelTest.SuspendLayout()
        Me.gboxControlMode.SuspendLayout()
        Me.gboxForceOutputs.SuspendLayout()
        Me.gboxInputStatus.SuspendLayout()
        Me.Configure.SuspendLayout()
        Me.gboxMsteps.SuspendLayout()
        CType(Me.DataTableMotorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableMotorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataMotor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxDefault.SuspendLayout()
        Me.gboxParameters.SuspendLayout()
        CType(Me.numGlobalAcceleration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGlobalVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInitLoadError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLoadThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEncoderCPR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHoldCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRunCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxDirection.SuspendLayout()
        Me.InOutputs.SuspendLayout()
        Me.gboxHomeTo.SuspendLayout()
        Me.gboxIO.SuspendLayout()
        CType(Me.numOutput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOutput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEncoder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInput4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInput3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SetPoints.SuspendLayout()
        Me.gboxSetPoints.SuspendLayout()
        CType(Me.numAccelSP9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelSP0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValueSetPoint0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVelocitySP0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigureDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 38400
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblComPort, Me.lblTx, Me.lblRx, Me.lblMotorSelected, Me.lblComError})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 438)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 24)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblComPort
        '
        Me.lblComPort.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblComPort.Margin = New System.Windows.Forms.Padding(0, 3, 5, 2)
        Me.lblComPort.Name = "lblComPort"
        Me.lblComPort.Size = New System.Drawing.Size(101, 19)
        Me.lblComPort.Text = "Com Port Closed"
        '
        'lblTx
        '
        Me.lblTx.BackColor = System.Drawing.Color.ForestGreen
        Me.lblTx.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblTx.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.lblTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 2)
        Me.lblTx.Name = "lblTx"
        Me.lblTx.Size = New System.Drawing.Size(23, 19)
        Me.lblTx.Text = "Tx"
        '
        'lblRx
        '
        Me.lblRx.BackColor = System.Drawing.Color.ForestGreen
        Me.lblRx.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblRx.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.lblRx.Margin = New System.Windows.Forms.Padding(0, 3, 5, 2)
        Me.lblRx.Name = "lblRx"
        Me.lblRx.Size = New System.Drawing.Size(23, 19)
        Me.lblRx.Text = "Rx"
        '
        'lblMotorSelected
        '
        Me.lblMotorSelected.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblMotorSelected.Margin = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.lblMotorSelected.Name = "lblMotorSelected"
        Me.lblMotorSelected.Size = New System.Drawing.Size(110, 19)
        Me.lblMotorSelected.Text = "No Motor Selected"
        '
        'lblComError
        '
        Me.lblComError.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblComError.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.lblComError.Name = "lblComError"
        Me.lblComError.Size = New System.Drawing.Size(89, 19)
        Me.lblComError.Text = "No Com Errors"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.Connection)
        Me.TabControl.Controls.Add(Me.MotorTest)
        Me.TabControl.Controls.Add(Me.Configure)
        Me.TabControl.Controls.Add(Me.InOutputs)
        Me.TabControl.Controls.Add(Me.SetPoints)
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(784, 437)
        Me.TabControl.TabIndex = 1
        '
        'Connection
        '
        Me.Connection.BackColor = System.Drawing.Color.Transparent
        Me.Connection.Controls.Add(Me.Panel2)
        Me.Connection.Controls.Add(Me.gboxNewBaud)
        Me.Connection.Controls.Add(Me.Panel1)
        Me.Connection.Controls.Add(Me.gboxAddress)
        Me.Connection.Controls.Add(Me.gboxSelectMotor)
        Me.Connection.Controls.Add(Me.gboxTestConnection)
        Me.Connection.Controls.Add(Me.gboxSerialPort)
        Me.Connection.Location = New System.Drawing.Point(4, 22)
        Me.Connection.Name = "Connection"
        Me.Connection.Padding = New System.Windows.Forms.Padding(3)
        Me.Connection.Size = New System.Drawing.Size(776, 411)
        Me.Connection.TabIndex = 0
        Me.Connection.Text = "Connection"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblUserPrompt)
        Me.Panel2.Location = New System.Drawing.Point(0, 298)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(780, 39)
        Me.Panel2.TabIndex = 106
        '
        'lblUserPrompt
        '
        Me.lblUserPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserPrompt.ForeColor = System.Drawing.Color.Blue
        Me.lblUserPrompt.Location = New System.Drawing.Point(19, 8)
        Me.lblUserPrompt.Name = "lblUserPrompt"
        Me.lblUserPrompt.Size = New System.Drawing.Size(736, 24)
        Me.lblUserPrompt.TabIndex = 32
        Me.lblUserPrompt.Text = "Select a Serial Port, Baud Rate and press Open Serial Port Button"
        Me.lblUserPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gboxNewBaud
        '
        Me.gboxNewBaud.Controls.Add(Me.btnNewBaud)
        Me.gboxNewBaud.Controls.Add(Me.cboxNewBaud)
        Me.gboxNewBaud.Location = New System.Drawing.Point(42, 228)
        Me.gboxNewBaud.Name = "gboxNewBaud"
        Me.gboxNewBaud.Size = New System.Drawing.Size(319, 64)
        Me.gboxNewBaud.TabIndex = 105
        Me.gboxNewBaud.TabStop = False
        Me.gboxNewBaud.Text = "Change Controller Baud Rate"
        '
        'btnNewBaud
        '
        Me.btnNewBaud.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNewBaud.Location = New System.Drawing.Point(177, 19)
        Me.btnNewBaud.Name = "btnNewBaud"
        Me.btnNewBaud.Size = New System.Drawing.Size(112, 30)
        Me.btnNewBaud.TabIndex = 108
        Me.btnNewBaud.Text = "Change Baud Rate"
        Me.btnNewBaud.UseVisualStyleBackColor = True
        '
        'cboxNewBaud
        '
        Me.cboxNewBaud.FormattingEnabled = True
        Me.cboxNewBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cboxNewBaud.Location = New System.Drawing.Point(23, 19)
        Me.cboxNewBaud.Name = "cboxNewBaud"
        Me.cboxNewBaud.Size = New System.Drawing.Size(100, 21)
        Me.cboxNewBaud.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.cboxNewBaud, "Available Com ports")
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.btnSaveConfigToFile)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Location = New System.Drawing.Point(0, 338)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 73)
        Me.Panel1.TabIndex = 27
        '
        'btnHelp
        '
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Location = New System.Drawing.Point(656, 18)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(100, 40)
        Me.btnHelp.TabIndex = 30
        Me.btnHelp.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.btnHelp, "view help file")
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnSaveConfigToFile
        '
        Me.btnSaveConfigToFile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveConfigToFile.Location = New System.Drawing.Point(494, 18)
        Me.btnSaveConfigToFile.Name = "btnSaveConfigToFile"
        Me.btnSaveConfigToFile.Size = New System.Drawing.Size(100, 40)
        Me.btnSaveConfigToFile.TabIndex = 29
        Me.btnSaveConfigToFile.Text = "Save Settings to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "File"
        Me.ToolTip1.SetToolTip(Me.btnSaveConfigToFile, "Write configuration parameters to text file")
        Me.btnSaveConfigToFile.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExit.Location = New System.Drawing.Point(20, 18)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(100, 40)
        Me.btnExit.TabIndex = 28
        Me.btnExit.Text = "Exit Program"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'gboxAddress
        '
        Me.gboxAddress.Controls.Add(Me.Label1)
        Me.gboxAddress.Controls.Add(Me.btnAddress)
        Me.gboxAddress.Controls.Add(Me.NumAddress)
        Me.gboxAddress.Location = New System.Drawing.Point(394, 44)
        Me.gboxAddress.Name = "gboxAddress"
        Me.gboxAddress.Size = New System.Drawing.Size(147, 131)
        Me.gboxAddress.TabIndex = 25
        Me.gboxAddress.TabStop = False
        Me.gboxAddress.Text = "Set Motor Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "New Address"
        '
        'btnAddress
        '
        Me.btnAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddress.Location = New System.Drawing.Point(23, 86)
        Me.btnAddress.Name = "btnAddress"
        Me.btnAddress.Size = New System.Drawing.Size(100, 30)
        Me.btnAddress.TabIndex = 28
        Me.btnAddress.Text = "Set Address"
        Me.btnAddress.UseVisualStyleBackColor = True
        '
        'NumAddress
        '
        Me.NumAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumAddress.Location = New System.Drawing.Point(85, 36)
        Me.NumAddress.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumAddress.Name = "NumAddress"
        Me.NumAddress.Size = New System.Drawing.Size(50, 22)
        Me.NumAddress.TabIndex = 27
        Me.NumAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gboxSelectMotor
        '
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor15)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor14)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor13)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor12)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor11)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor10)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor9)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor8)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor7)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor6)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor5)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor4)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor3)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor2)
        Me.gboxSelectMotor.Controls.Add(Me.rbMotor1)
        Me.gboxSelectMotor.Location = New System.Drawing.Point(572, 44)
        Me.gboxSelectMotor.Name = "gboxSelectMotor"
        Me.gboxSelectMotor.Size = New System.Drawing.Size(174, 233)
        Me.gboxSelectMotor.TabIndex = 3
        Me.gboxSelectMotor.TabStop = False
        Me.gboxSelectMotor.Text = "Select Motor To Test"
        '
        'rbMotor15
        '
        Me.rbMotor15.AutoSize = True
        Me.rbMotor15.Location = New System.Drawing.Point(98, 184)
        Me.rbMotor15.Name = "rbMotor15"
        Me.rbMotor15.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor15.TabIndex = 19
        Me.rbMotor15.TabStop = True
        Me.rbMotor15.Text = "Motor 15"
        Me.rbMotor15.UseVisualStyleBackColor = True
        '
        'rbMotor14
        '
        Me.rbMotor14.AutoSize = True
        Me.rbMotor14.Location = New System.Drawing.Point(98, 158)
        Me.rbMotor14.Name = "rbMotor14"
        Me.rbMotor14.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor14.TabIndex = 18
        Me.rbMotor14.TabStop = True
        Me.rbMotor14.Text = "Motor 14"
        Me.rbMotor14.UseVisualStyleBackColor = True
        '
        'rbMotor13
        '
        Me.rbMotor13.AutoSize = True
        Me.rbMotor13.Location = New System.Drawing.Point(98, 132)
        Me.rbMotor13.Name = "rbMotor13"
        Me.rbMotor13.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor13.TabIndex = 17
        Me.rbMotor13.TabStop = True
        Me.rbMotor13.Text = "Motor 13"
        Me.rbMotor13.UseVisualStyleBackColor = True
        '
        'rbMotor12
        '
        Me.rbMotor12.AutoSize = True
        Me.rbMotor12.Location = New System.Drawing.Point(98, 106)
        Me.rbMotor12.Name = "rbMotor12"
        Me.rbMotor12.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor12.TabIndex = 16
        Me.rbMotor12.TabStop = True
        Me.rbMotor12.Text = "Motor 12"
        Me.rbMotor12.UseVisualStyleBackColor = True
        '
        'rbMotor11
        '
        Me.rbMotor11.AutoSize = True
        Me.rbMotor11.Location = New System.Drawing.Point(98, 80)
        Me.rbMotor11.Name = "rbMotor11"
        Me.rbMotor11.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor11.TabIndex = 15
        Me.rbMotor11.TabStop = True
        Me.rbMotor11.Text = "Motor 11"
        Me.rbMotor11.UseVisualStyleBackColor = True
        '
        'rbMotor10
        '
        Me.rbMotor10.AutoSize = True
        Me.rbMotor10.Location = New System.Drawing.Point(98, 54)
        Me.rbMotor10.Name = "rbMotor10"
        Me.rbMotor10.Size = New System.Drawing.Size(67, 17)
        Me.rbMotor10.TabIndex = 14
        Me.rbMotor10.TabStop = True
        Me.rbMotor10.Text = "Motor 10"
        Me.rbMotor10.UseVisualStyleBackColor = True
        '
        'rbMotor9
        '
        Me.rbMotor9.AutoSize = True
        Me.rbMotor9.Location = New System.Drawing.Point(98, 28)
        Me.rbMotor9.Name = "rbMotor9"
        Me.rbMotor9.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor9.TabIndex = 13
        Me.rbMotor9.TabStop = True
        Me.rbMotor9.Text = "Motor 9"
        Me.rbMotor9.UseVisualStyleBackColor = True
        '
        'rbMotor8
        '
        Me.rbMotor8.AutoSize = True
        Me.rbMotor8.Location = New System.Drawing.Point(18, 210)
        Me.rbMotor8.Name = "rbMotor8"
        Me.rbMotor8.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor8.TabIndex = 12
        Me.rbMotor8.TabStop = True
        Me.rbMotor8.Text = "Motor 8"
        Me.rbMotor8.UseVisualStyleBackColor = True
        '
        'rbMotor7
        '
        Me.rbMotor7.AutoSize = True
        Me.rbMotor7.Location = New System.Drawing.Point(18, 184)
        Me.rbMotor7.Name = "rbMotor7"
        Me.rbMotor7.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor7.TabIndex = 11
        Me.rbMotor7.TabStop = True
        Me.rbMotor7.Text = "Motor 7"
        Me.rbMotor7.UseVisualStyleBackColor = True
        '
        'rbMotor6
        '
        Me.rbMotor6.AutoSize = True
        Me.rbMotor6.Location = New System.Drawing.Point(18, 158)
        Me.rbMotor6.Name = "rbMotor6"
        Me.rbMotor6.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor6.TabIndex = 10
        Me.rbMotor6.TabStop = True
        Me.rbMotor6.Text = "Motor 6"
        Me.rbMotor6.UseVisualStyleBackColor = True
        '
        'rbMotor5
        '
        Me.rbMotor5.AutoSize = True
        Me.rbMotor5.Location = New System.Drawing.Point(18, 132)
        Me.rbMotor5.Name = "rbMotor5"
        Me.rbMotor5.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor5.TabIndex = 9
        Me.rbMotor5.TabStop = True
        Me.rbMotor5.Text = "Motor 5"
        Me.rbMotor5.UseVisualStyleBackColor = True
        '
        'rbMotor4
        '
        Me.rbMotor4.AutoSize = True
        Me.rbMotor4.Location = New System.Drawing.Point(18, 106)
        Me.rbMotor4.Name = "rbMotor4"
        Me.rbMotor4.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor4.TabIndex = 8
        Me.rbMotor4.TabStop = True
        Me.rbMotor4.Text = "Motor 4"
        Me.rbMotor4.UseVisualStyleBackColor = True
        '
        'rbMotor3
        '
        Me.rbMotor3.AutoSize = True
        Me.rbMotor3.Location = New System.Drawing.Point(18, 80)
        Me.rbMotor3.Name = "rbMotor3"
        Me.rbMotor3.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor3.TabIndex = 7
        Me.rbMotor3.TabStop = True
        Me.rbMotor3.Text = "Motor 3"
        Me.rbMotor3.UseVisualStyleBackColor = True
        '
        'rbMotor2
        '
        Me.rbMotor2.AutoSize = True
        Me.rbMotor2.Location = New System.Drawing.Point(18, 54)
        Me.rbMotor2.Name = "rbMotor2"
        Me.rbMotor2.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor2.TabIndex = 6
        Me.rbMotor2.TabStop = True
        Me.rbMotor2.Text = "Motor 2"
        Me.rbMotor2.UseVisualStyleBackColor = True
        '
        'rbMotor1
        '
        Me.rbMotor1.AutoSize = True
        Me.rbMotor1.Location = New System.Drawing.Point(18, 28)
        Me.rbMotor1.Name = "rbMotor1"
        Me.rbMotor1.Size = New System.Drawing.Size(61, 17)
        Me.rbMotor1.TabIndex = 5
        Me.rbMotor1.TabStop = True
        Me.rbMotor1.Text = "Motor 1"
        Me.rbMotor1.UseVisualStyleBackColor = True
        '
        'gboxTestConnection
        '
        Me.gboxTestConnection.Controls.Add(Me.lblMotorsConnected)
        Me.gboxTestConnection.Controls.Add(Me.Label2)
        Me.gboxTestConnection.Controls.Add(Me.btnTestConnection)
        Me.gboxTestConnection.Location = New System.Drawing.Point(211, 44)
        Me.gboxTestConnection.Name = "gboxTestConnection"
        Me.gboxTestConnection.Size = New System.Drawing.Size(150, 131)
        Me.gboxTestConnection.TabIndex = 1
        Me.gboxTestConnection.TabStop = False
        Me.gboxTestConnection.Text = "Test Connection"
        '
        'lblMotorsConnected
        '
        Me.lblMotorsConnected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMotorsConnected.Location = New System.Drawing.Point(113, 104)
        Me.lblMotorsConnected.Name = "lblMotorsConnected"
        Me.lblMotorsConnected.Size = New System.Drawing.Size(21, 15)
        Me.lblMotorsConnected.TabIndex = 8
        Me.lblMotorsConnected.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblMotorsConnected, "Number of motors found connected during Test Connection search")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Motors Connected"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTestConnection
        '
        Me.btnTestConnection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTestConnection.Location = New System.Drawing.Point(20, 28)
        Me.btnTestConnection.Name = "btnTestConnection"
        Me.btnTestConnection.Size = New System.Drawing.Size(100, 30)
        Me.btnTestConnection.TabIndex = 1
        Me.btnTestConnection.Text = "Test Connection"
        Me.btnTestConnection.UseVisualStyleBackColor = True
        '
        'gboxSerialPort
        '
        Me.gboxSerialPort.Controls.Add(Me.cboxBaud)
        Me.gboxSerialPort.Controls.Add(Me.Label53)
        Me.gboxSerialPort.Controls.Add(Me.Label26)
        Me.gboxSerialPort.Controls.Add(Me.cboxPorts)
        Me.gboxSerialPort.Controls.Add(Me.btnComPort)
        Me.gboxSerialPort.Location = New System.Drawing.Point(42, 44)
        Me.gboxSerialPort.Name = "gboxSerialPort"
        Me.gboxSerialPort.Size = New System.Drawing.Size(140, 175)
        Me.gboxSerialPort.TabIndex = 0
        Me.gboxSerialPort.TabStop = False
        Me.gboxSerialPort.Text = "Serial Port"
        '
        'cboxBaud
        '
        Me.cboxBaud.FormattingEnabled = True
        Me.cboxBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cboxBaud.Location = New System.Drawing.Point(20, 141)
        Me.cboxBaud.Name = "cboxBaud"
        Me.cboxBaud.Size = New System.Drawing.Size(100, 21)
        Me.cboxBaud.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.cboxBaud, "Available Com ports")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(19, 125)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Baud Rate"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(19, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "Serial Ports"
        '
        'cboxPorts
        '
        Me.cboxPorts.FormattingEnabled = True
        Me.cboxPorts.Location = New System.Drawing.Point(20, 89)
        Me.cboxPorts.Name = "cboxPorts"
        Me.cboxPorts.Size = New System.Drawing.Size(100, 21)
        Me.cboxPorts.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboxPorts, "Available Com ports")
        '
        'btnComPort
        '
        Me.btnComPort.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnComPort.Location = New System.Drawing.Point(20, 28)
        Me.btnComPort.Name = "btnComPort"
        Me.btnComPort.Size = New System.Drawing.Size(100, 30)
        Me.btnComPort.TabIndex = 1
        Me.btnComPort.Text = "Open Serial Port"
        Me.btnComPort.UseVisualStyleBackColor = True
        '
        'MotorTest
        '
        Me.MotorTest.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MotorTest.Controls.Add(Me.gboxRunSP)
        Me.MotorTest.Controls.Add(Me.gboxInitHome)
        Me.MotorTest.Controls.Add(Me.gboxStop)
        Me.MotorTest.Controls.Add(Me.gboxMotorStatus)
        Me.MotorTest.Controls.Add(Me.panelTest)
        Me.MotorTest.Controls.Add(Me.gboxControlMode)
        Me.MotorTest.Controls.Add(Me.gboxForceOutputs)
        Me.MotorTest.Controls.Add(Me.gboxInputStatus)
        Me.MotorTest.Location = New System.Drawing.Point(4, 22)
        Me.MotorTest.Name = "MotorTest"
        Me.MotorTest.Padding = New System.Windows.Forms.Padding(3)
        Me.MotorTest.Size = New System.Drawing.Size(776, 411)
        Me.MotorTest.TabIndex = 1
        Me.MotorTest.Text = "Motor Test"
        '
        'gboxRunSP
        '
        Me.gboxRunSP.Controls.Add(Me.rbSP9)
        Me.gboxRunSP.Controls.Add(Me.rbSP8)
        Me.gboxRunSP.Controls.Add(Me.rbSP7)
        Me.gboxRunSP.Controls.Add(Me.rbSP6)
        Me.gboxRunSP.Controls.Add(Me.rbSP5)
        Me.gboxRunSP.Controls.Add(Me.rbSP4)
        Me.gboxRunSP.Controls.Add(Me.rbSP3)
        Me.gboxRunSP.Controls.Add(Me.rbSP2)
        Me.gboxRunSP.Controls.Add(Me.rbSP1)
        Me.gboxRunSP.Controls.Add(Me.rbSP0)
        Me.gboxRunSP.Location = New System.Drawing.Point(172, 234)
        Me.gboxRunSP.Name = "gboxRunSP"
        Me.gboxRunSP.Size = New System.Drawing.Size(126, 152)
        Me.gboxRunSP.TabIndex = 30
        Me.gboxRunSP.TabStop = False
        Me.gboxRunSP.Text = "Run Set Point"
        '
        'rbSP9
        '
        Me.rbSP9.AutoSize = True
        Me.rbSP9.Location = New System.Drawing.Point(70, 129)
        Me.rbSP9.Name = "rbSP9"
        Me.rbSP9.Size = New System.Drawing.Size(45, 17)
        Me.rbSP9.TabIndex = 10
        Me.rbSP9.TabStop = True
        Me.rbSP9.Text = "SP9"
        Me.rbSP9.UseVisualStyleBackColor = True
        '
        'rbSP8
        '
        Me.rbSP8.AutoSize = True
        Me.rbSP8.Location = New System.Drawing.Point(70, 102)
        Me.rbSP8.Name = "rbSP8"
        Me.rbSP8.Size = New System.Drawing.Size(45, 17)
        Me.rbSP8.TabIndex = 9
        Me.rbSP8.TabStop = True
        Me.rbSP8.Text = "SP8"
        Me.rbSP8.UseVisualStyleBackColor = True
        '
        'rbSP7
        '
        Me.rbSP7.AutoSize = True
        Me.rbSP7.Location = New System.Drawing.Point(70, 76)
        Me.rbSP7.Name = "rbSP7"
        Me.rbSP7.Size = New System.Drawing.Size(45, 17)
        Me.rbSP7.TabIndex = 8
        Me.rbSP7.TabStop = True
        Me.rbSP7.Text = "SP7"
        Me.rbSP7.UseVisualStyleBackColor = True
        '
        'rbSP6
        '
        Me.rbSP6.AutoSize = True
        Me.rbSP6.Location = New System.Drawing.Point(70, 50)
        Me.rbSP6.Name = "rbSP6"
        Me.rbSP6.Size = New System.Drawing.Size(45, 17)
        Me.rbSP6.TabIndex = 7
        Me.rbSP6.TabStop = True
        Me.rbSP6.Text = "SP6"
        Me.rbSP6.UseVisualStyleBackColor = True
        '
        'rbSP5
        '
        Me.rbSP5.AutoSize = True
        Me.rbSP5.Location = New System.Drawing.Point(70, 26)
        Me.rbSP5.Name = "rbSP5"
        Me.rbSP5.Size = New System.Drawing.Size(45, 17)
        Me.rbSP5.TabIndex = 6
        Me.rbSP5.TabStop = True
        Me.rbSP5.Text = "SP5"
        Me.rbSP5.UseVisualStyleBackColor = True
        '
        'rbSP4
        '
        Me.rbSP4.AutoSize = True
        Me.rbSP4.Location = New System.Drawing.Point(13, 129)
        Me.rbSP4.Name = "rbSP4"
        Me.rbSP4.Size = New System.Drawing.Size(45, 17)
        Me.rbSP4.TabIndex = 5
        Me.rbSP4.TabStop = True
        Me.rbSP4.Text = "SP4"
        Me.rbSP4.UseVisualStyleBackColor = True
        '
        'rbSP3
        '
        Me.rbSP3.AutoSize = True
        Me.rbSP3.Location = New System.Drawing.Point(13, 102)
        Me.rbSP3.Name = "rbSP3"
        Me.rbSP3.Size = New System.Drawing.Size(45, 17)
        Me.rbSP3.TabIndex = 4
        Me.rbSP3.TabStop = True
        Me.rbSP3.Text = "SP3"
        Me.rbSP3.UseVisualStyleBackColor = True
        '
        'rbSP2
        '
        Me.rbSP2.AutoSize = True
        Me.rbSP2.Location = New System.Drawing.Point(13, 76)
        Me.rbSP2.Name = "rbSP2"
        Me.rbSP2.Size = New System.Drawing.Size(45, 17)
        Me.rbSP2.TabIndex = 3
        Me.rbSP2.TabStop = True
        Me.rbSP2.Text = "SP2"
        Me.rbSP2.UseVisualStyleBackColor = True
        '
        'rbSP1
        '
        Me.rbSP1.AutoSize = True
        Me.rbSP1.Location = New System.Drawing.Point(13, 50)
        Me.rbSP1.Name = "rbSP1"
        Me.rbSP1.Size = New System.Drawing.Size(45, 17)
        Me.rbSP1.TabIndex = 2
        Me.rbSP1.TabStop = True
        Me.rbSP1.Text = "SP1"
        Me.rbSP1.UseVisualStyleBackColor = True
        '
        'rbSP0
        '
        Me.rbSP0.AutoSize = True
        Me.rbSP0.Location = New System.Drawing.Point(13, 25)
        Me.rbSP0.Name = "rbSP0"
        Me.rbSP0.Size = New System.Drawing.Size(45, 17)
        Me.rbSP0.TabIndex = 1
        Me.rbSP0.TabStop = True
        Me.rbSP0.Text = "SP0"
        Me.rbSP0.UseVisualStyleBackColor = True
        '
        'gboxInitHome
        '
        Me.gboxInitHome.Controls.Add(Me.btnHome)
        Me.gboxInitHome.Controls.Add(Me.btnInitialize)
        Me.gboxInitHome.Location = New System.Drawing.Point(605, 234)
        Me.gboxInitHome.Name = "gboxInitHome"
        Me.gboxInitHome.Size = New System.Drawing.Size(128, 140)
        Me.gboxInitHome.TabIndex = 29
        Me.gboxInitHome.TabStop = False
        '
        'btnHome
        '
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHome.Location = New System.Drawing.Point(14, 95)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(100, 30)
        Me.btnHome.TabIndex = 4
        Me.btnHome.Text = "Home"
        Me.btnHome.UseVisualStyleBackColor = True
        '
        'btnInitialize
        '
        Me.btnInitialize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInitialize.Location = New System.Drawing.Point(14, 19)
        Me.btnInitialize.Name = "btnInitialize"
        Me.btnInitialize.Size = New System.Drawing.Size(100, 30)
        Me.btnInitialize.TabIndex = 3
        Me.btnInitialize.Text = "Initialize (J1)"
        Me.btnInitialize.UseVisualStyleBackColor = True
        '
        'gboxStop
        '
        Me.gboxStop.Controls.Add(Me.btnHardStop)
        Me.gboxStop.Controls.Add(Me.btnSoftStop)
        Me.gboxStop.Location = New System.Drawing.Point(457, 234)
        Me.gboxStop.Name = "gboxStop"
        Me.gboxStop.Size = New System.Drawing.Size(128, 140)
        Me.gboxStop.TabIndex = 28
        Me.gboxStop.TabStop = False
        '
        'btnHardStop
        '
        Me.btnHardStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHardStop.Location = New System.Drawing.Point(14, 19)
        Me.btnHardStop.Name = "btnHardStop"
        Me.btnHardStop.Size = New System.Drawing.Size(100, 30)
        Me.btnHardStop.TabIndex = 2
        Me.btnHardStop.Text = "Hard Stop"
        Me.btnHardStop.UseVisualStyleBackColor = True
        '
        'btnSoftStop
        '
        Me.btnSoftStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftStop.Location = New System.Drawing.Point(14, 95)
        Me.btnSoftStop.Name = "btnSoftStop"
        Me.btnSoftStop.Size = New System.Drawing.Size(100, 30)
        Me.btnSoftStop.TabIndex = 1
        Me.btnSoftStop.Text = "Soft Stop"
        Me.btnSoftStop.UseVisualStyleBackColor = True
        '
        'gboxMotorStatus
        '
        Me.gboxMotorStatus.Controls.Add(Me.lblNotInit)
        Me.gboxMotorStatus.Controls.Add(Me.Label5)
        Me.gboxMotorStatus.Controls.Add(Me.Label43)
        Me.gboxMotorStatus.Controls.Add(Me.lblPosError)
        Me.gboxMotorStatus.Controls.Add(Me.Label41)
        Me.gboxMotorStatus.Controls.Add(Me.lblHomed)
        Me.gboxMotorStatus.Controls.Add(Me.Label28)
        Me.gboxMotorStatus.Controls.Add(Me.lblReady)
        Me.gboxMotorStatus.Controls.Add(Me.Label25)
        Me.gboxMotorStatus.Controls.Add(Me.lblMoving)
        Me.gboxMotorStatus.Location = New System.Drawing.Point(169, 20)
        Me.gboxMotorStatus.Name = "gboxMotorStatus"
        Me.gboxMotorStatus.Size = New System.Drawing.Size(106, 157)
        Me.gboxMotorStatus.TabIndex = 27
        Me.gboxMotorStatus.TabStop = False
        Me.gboxMotorStatus.Text = "Motor Status"
        '
        'lblNotInit
        '
        Me.lblNotInit.BackColor = System.Drawing.Color.DarkGreen
        Me.lblNotInit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotInit.Location = New System.Drawing.Point(9, 74)
        Me.lblNotInit.Name = "lblNotInit"
        Me.lblNotInit.Size = New System.Drawing.Size(14, 14)
        Me.lblNotInit.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Not Initialised"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(28, 100)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 13)
        Me.Label43.TabIndex = 32
        Me.Label43.Text = "Pos Error"
        '
        'lblPosError
        '
        Me.lblPosError.BackColor = System.Drawing.Color.Maroon
        Me.lblPosError.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPosError.Location = New System.Drawing.Point(9, 99)
        Me.lblPosError.Name = "lblPosError"
        Me.lblPosError.Size = New System.Drawing.Size(14, 14)
        Me.lblPosError.TabIndex = 31
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(28, 50)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(61, 13)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Not Homed"
        '
        'lblHomed
        '
        Me.lblHomed.BackColor = System.Drawing.Color.DarkGreen
        Me.lblHomed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHomed.Location = New System.Drawing.Point(9, 50)
        Me.lblHomed.Name = "lblHomed"
        Me.lblHomed.Size = New System.Drawing.Size(14, 14)
        Me.lblHomed.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(28, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Ready"
        '
        'lblReady
        '
        Me.lblReady.BackColor = System.Drawing.Color.DarkGreen
        Me.lblReady.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReady.Location = New System.Drawing.Point(9, 26)
        Me.lblReady.Name = "lblReady"
        Me.lblReady.Size = New System.Drawing.Size(14, 14)
        Me.lblReady.TabIndex = 27
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(28, 125)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Moving"
        '
        'lblMoving
        '
        Me.lblMoving.BackColor = System.Drawing.Color.Olive
        Me.lblMoving.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMoving.Location = New System.Drawing.Point(9, 125)
        Me.lblMoving.Name = "lblMoving"
        Me.lblMoving.Size = New System.Drawing.Size(14, 14)
        Me.lblMoving.TabIndex = 25
        '
        'panelTest
        '
        Me.panelTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelTest.Controls.Add(Me.lblAbsolutePosition)
        Me.panelTest.Controls.Add(Me.Label27)
        Me.panelTest.Controls.Add(Me.lblRPM)
        Me.panelTest.Controls.Add(Me.Label9)
        Me.panelTest.Controls.Add(Me.lblVelocity)
        Me.panelTest.Controls.Add(Me.Label10)
        Me.panelTest.Controls.Add(Me.lblMotorPosition)
        Me.panelTest.Controls.Add(Me.Label8)
        Me.panelTest.Controls.Add(Me.Label7)
        Me.panelTest.Controls.Add(Me.Label6)
        Me.panelTest.Controls.Add(Me.lblMotorPosSet)
        Me.panelTest.Controls.Add(Me.tboxVelocitySet)
        Me.panelTest.Controls.Add(Me.tboxAccelSet)
        Me.panelTest.Controls.Add(Me.tboxMotorPosSet)
        Me.panelTest.Location = New System.Drawing.Point(304, 20)
        Me.panelTest.Name = "panelTest"
        Me.panelTest.Size = New System.Drawing.Size(429, 172)
        Me.panelTest.TabIndex = 20
        '
        'lblAbsolutePosition
        '
        Me.lblAbsolutePosition.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblAbsolutePosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAbsolutePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbsolutePosition.ForeColor = System.Drawing.Color.Lime
        Me.lblAbsolutePosition.Location = New System.Drawing.Point(23, 9)
        Me.lblAbsolutePosition.Name = "lblAbsolutePosition"
        Me.lblAbsolutePosition.Size = New System.Drawing.Size(122, 31)
        Me.lblAbsolutePosition.TabIndex = 34
        Me.lblAbsolutePosition.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAbsolutePosition.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(178, 157)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 13)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "Press ENTER to set"
        '
        'lblRPM
        '
        Me.lblRPM.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRPM.ForeColor = System.Drawing.Color.Lime
        Me.lblRPM.Location = New System.Drawing.Point(317, 9)
        Me.lblRPM.Name = "lblRPM"
        Me.lblRPM.Size = New System.Drawing.Size(90, 31)
        Me.lblRPM.TabIndex = 32
        Me.lblRPM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(317, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "RPM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelocity
        '
        Me.lblVelocity.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblVelocity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocity.ForeColor = System.Drawing.Color.Lime
        Me.lblVelocity.Location = New System.Drawing.Point(183, 9)
        Me.lblVelocity.Name = "lblVelocity"
        Me.lblVelocity.Size = New System.Drawing.Size(90, 31)
        Me.lblVelocity.TabIndex = 30
        Me.lblVelocity.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(183, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Velocity"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMotorPosition
        '
        Me.lblMotorPosition.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblMotorPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMotorPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotorPosition.ForeColor = System.Drawing.Color.Lime
        Me.lblMotorPosition.Location = New System.Drawing.Point(23, 9)
        Me.lblMotorPosition.Name = "lblMotorPosition"
        Me.lblMotorPosition.Size = New System.Drawing.Size(122, 31)
        Me.lblMotorPosition.TabIndex = 28
        Me.lblMotorPosition.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(23, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Motor Position"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(183, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Set Velocity"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(317, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Set Acceleration"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMotorPosSet
        '
        Me.lblMotorPosSet.Location = New System.Drawing.Point(23, 130)
        Me.lblMotorPosSet.Name = "lblMotorPosSet"
        Me.lblMotorPosSet.Size = New System.Drawing.Size(119, 13)
        Me.lblMotorPosSet.TabIndex = 21
        Me.lblMotorPosSet.Text = "Set Motor Position"
        Me.lblMotorPosSet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tboxVelocitySet
        '
        Me.tboxVelocitySet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxVelocitySet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxVelocitySet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxVelocitySet.Location = New System.Drawing.Point(183, 92)
        Me.tboxVelocitySet.Name = "tboxVelocitySet"
        Me.tboxVelocitySet.Size = New System.Drawing.Size(90, 35)
        Me.tboxVelocitySet.TabIndex = 20
        Me.tboxVelocitySet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tboxAccelSet
        '
        Me.tboxAccelSet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxAccelSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxAccelSet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxAccelSet.Location = New System.Drawing.Point(317, 93)
        Me.tboxAccelSet.Name = "tboxAccelSet"
        Me.tboxAccelSet.Size = New System.Drawing.Size(90, 35)
        Me.tboxAccelSet.TabIndex = 19
        Me.tboxAccelSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tboxMotorPosSet
        '
        Me.tboxMotorPosSet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxMotorPosSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxMotorPosSet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxMotorPosSet.Location = New System.Drawing.Point(23, 92)
        Me.tboxMotorPosSet.Name = "tboxMotorPosSet"
        Me.tboxMotorPosSet.Size = New System.Drawing.Size(122, 35)
        Me.tboxMotorPosSet.TabIndex = 18
        Me.tboxMotorPosSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxControlMode
        '
        Me.gboxControlMode.Controls.Add(Me.rbAbsolute)
        Me.gboxControlMode.Controls.Add(Me.rbVelocity)
        Me.gboxControlMode.Controls.Add(Me.rbPosition)
        Me.gboxControlMode.Location = New System.Drawing.Point(329, 234)
        Me.gboxControlMode.Name = "gboxControlMode"
        Me.gboxControlMode.Size = New System.Drawing.Size(100, 99)
        Me.gboxControlMode.TabIndex = 14
        Me.gboxControlMode.TabStop = False
        Me.gboxControlMode.Text = "Control Mode"
        '
        'rbAbsolute
        '
        Me.rbAbsolute.AutoSize = True
        Me.rbAbsolute.Location = New System.Drawing.Point(15, 76)
        Me.rbAbsolute.Name = "rbAbsolute"
        Me.rbAbsolute.Size = New System.Drawing.Size(66, 17)
        Me.rbAbsolute.TabIndex = 18
        Me.rbAbsolute.Text = "Absolute"
        Me.rbAbsolute.UseVisualStyleBackColor = True
        '
        'rbVelocity
        '
        Me.rbVelocity.AutoSize = True
        Me.rbVelocity.Location = New System.Drawing.Point(15, 50)
        Me.rbVelocity.Name = "rbVelocity"
        Me.rbVelocity.Size = New System.Drawing.Size(62, 17)
        Me.rbVelocity.TabIndex = 17
        Me.rbVelocity.Text = "Velocity"
        Me.rbVelocity.UseVisualStyleBackColor = True
        '
        'rbPosition
        '
        Me.rbPosition.AutoSize = True
        Me.rbPosition.Checked = True
        Me.rbPosition.Location = New System.Drawing.Point(15, 25)
        Me.rbPosition.Name = "rbPosition"
        Me.rbPosition.Size = New System.Drawing.Size(62, 17)
        Me.rbPosition.TabIndex = 16
        Me.rbPosition.TabStop = True
        Me.rbPosition.Text = "Position"
        Me.rbPosition.UseVisualStyleBackColor = True
        '
        'gboxForceOutputs
        '
        Me.gboxForceOutputs.Controls.Add(Me.ckboxOutput2)
        Me.gboxForceOutputs.Controls.Add(Me.ckboxOutput1)
        Me.gboxForceOutputs.Location = New System.Drawing.Point(26, 234)
        Me.gboxForceOutputs.Name = "gboxForceOutputs"
        Me.gboxForceOutputs.Size = New System.Drawing.Size(106, 80)
        Me.gboxForceOutputs.TabIndex = 12
        Me.gboxForceOutputs.TabStop = False
        Me.gboxForceOutputs.Text = "Force Outputs"
        '
        'ckboxOutput2
        '
        Me.ckboxOutput2.AutoSize = True
        Me.ckboxOutput2.Location = New System.Drawing.Point(16, 57)
        Me.ckboxOutput2.Name = "ckboxOutput2"
        Me.ckboxOutput2.Size = New System.Drawing.Size(67, 17)
        Me.ckboxOutput2.TabIndex = 22
        Me.ckboxOutput2.Text = "Output 2"
        Me.ToolTip1.SetToolTip(Me.ckboxOutput2, "Turn output 2 On")
        Me.ckboxOutput2.UseVisualStyleBackColor = True
        '
        'ckboxOutput1
        '
        Me.ckboxOutput1.AutoSize = True
        Me.ckboxOutput1.Location = New System.Drawing.Point(16, 26)
        Me.ckboxOutput1.Name = "ckboxOutput1"
        Me.ckboxOutput1.Size = New System.Drawing.Size(67, 17)
        Me.ckboxOutput1.TabIndex = 21
        Me.ckboxOutput1.Text = "Output 1"
        Me.ToolTip1.SetToolTip(Me.ckboxOutput1, "turn output 1 On")
        Me.ckboxOutput1.UseVisualStyleBackColor = True
        '
        'gboxInputStatus
        '
        Me.gboxInputStatus.Controls.Add(Me.ckboxScanInputs)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue4)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue3)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue2)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue1)
        Me.gboxInputStatus.Controls.Add(Me.Label4)
        Me.gboxInputStatus.Controls.Add(Me.Label3)
        Me.gboxInputStatus.Location = New System.Drawing.Point(26, 20)
        Me.gboxInputStatus.Name = "gboxInputStatus"
        Me.gboxInputStatus.Size = New System.Drawing.Size(106, 171)
        Me.gboxInputStatus.TabIndex = 11
        Me.gboxInputStatus.TabStop = False
        Me.gboxInputStatus.Text = "Input Status"
        '
        'ckboxScanInputs
        '
        Me.ckboxScanInputs.AutoSize = True
        Me.ckboxScanInputs.Location = New System.Drawing.Point(15, 24)
        Me.ckboxScanInputs.Name = "ckboxScanInputs"
        Me.ckboxScanInputs.Size = New System.Drawing.Size(83, 17)
        Me.ckboxScanInputs.TabIndex = 20
        Me.ckboxScanInputs.Text = "Scan Inputs"
        Me.ToolTip1.SetToolTip(Me.ckboxScanInputs, "Scan inputs status")
        Me.ckboxScanInputs.UseVisualStyleBackColor = True
        '
        'lblInputValue4
        '
        Me.lblInputValue4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue4.Enabled = False
        Me.lblInputValue4.Location = New System.Drawing.Point(28, 145)
        Me.lblInputValue4.Name = "lblInputValue4"
        Me.lblInputValue4.Size = New System.Drawing.Size(15, 15)
        Me.lblInputValue4.TabIndex = 19
        Me.lblInputValue4.Text = " "
        '
        'lblInputValue3
        '
        Me.lblInputValue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue3.Enabled = False
        Me.lblInputValue3.Location = New System.Drawing.Point(28, 120)
        Me.lblInputValue3.Name = "lblInputValue3"
        Me.lblInputValue3.Size = New System.Drawing.Size(15, 15)
        Me.lblInputValue3.TabIndex = 18
        Me.lblInputValue3.Text = " "
        '
        'lblInputValue2
        '
        Me.lblInputValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue2.Enabled = False
        Me.lblInputValue2.Location = New System.Drawing.Point(28, 95)
        Me.lblInputValue2.Name = "lblInputValue2"
        Me.lblInputValue2.Size = New System.Drawing.Size(15, 15)
        Me.lblInputValue2.TabIndex = 17
        Me.lblInputValue2.Text = " "
        '
        'lblInputValue1
        '
        Me.lblInputValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue1.Enabled = False
        Me.lblInputValue1.Location = New System.Drawing.Point(28, 70)
        Me.lblInputValue1.Name = "lblInputValue1"
        Me.lblInputValue1.Size = New System.Drawing.Size(15, 15)
        Me.lblInputValue1.TabIndex = 16
        Me.lblInputValue1.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 91)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Value"
        '
        'Configure
        '
        Me.Configure.AutoScroll = True
        Me.Configure.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Configure.Controls.Add(Me.lblSoftwareVersion)
        Me.Configure.Controls.Add(Me.Label11)
        Me.Configure.Controls.Add(Me.gboxMsteps)
        Me.Configure.Controls.Add(Me.DataTableMotorDataGridView)
        Me.Configure.Controls.Add(Me.gboxDefault)
        Me.Configure.Controls.Add(Me.gboxParameters)
        Me.Configure.Controls.Add(Me.gboxDirection)
        Me.Configure.Controls.Add(Me.btnUpdateSettings)
        Me.Configure.Location = New System.Drawing.Point(4, 22)
        Me.Configure.Name = "Configure"
        Me.Configure.Size = New System.Drawing.Size(776, 411)
        Me.Configure.TabIndex = 2
        Me.Configure.Text = "Configure Parameters"
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.AutoSize = True
        Me.lblSoftwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(426, 30)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(99, 15)
        Me.lblSoftwareVersion.TabIndex = 103
        Me.lblSoftwareVersion.Text = "Software Version"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(335, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Software Version:"
        '
        'gboxMsteps
        '
        Me.gboxMsteps.Controls.Add(Me.rbMs256)
        Me.gboxMsteps.Controls.Add(Me.rbMs128)
        Me.gboxMsteps.Controls.Add(Me.rbMs64)
        Me.gboxMsteps.Controls.Add(Me.rbMs32)
        Me.gboxMsteps.Controls.Add(Me.rbMs16)
        Me.gboxMsteps.Controls.Add(Me.rbMs8)
        Me.gboxMsteps.Controls.Add(Me.rbMs4)
        Me.gboxMsteps.Location = New System.Drawing.Point(336, 68)
        Me.gboxMsteps.Name = "gboxMsteps"
        Me.gboxMsteps.Size = New System.Drawing.Size(211, 100)
        Me.gboxMsteps.TabIndex = 81
        Me.gboxMsteps.TabStop = False
        Me.gboxMsteps.Text = "Micro Steps"
        '
        'rbMs256
        '
        Me.rbMs256.AutoSize = True
        Me.rbMs256.Location = New System.Drawing.Point(15, 25)
        Me.rbMs256.Name = "rbMs256"
        Me.rbMs256.Size = New System.Drawing.Size(43, 17)
        Me.rbMs256.TabIndex = 89
        Me.rbMs256.TabStop = True
        Me.rbMs256.Text = "256"
        Me.rbMs256.UseVisualStyleBackColor = True
        '
        'rbMs128
        '
        Me.rbMs128.AutoSize = True
        Me.rbMs128.Location = New System.Drawing.Point(84, 25)
        Me.rbMs128.Name = "rbMs128"
        Me.rbMs128.Size = New System.Drawing.Size(43, 17)
        Me.rbMs128.TabIndex = 88
        Me.rbMs128.TabStop = True
        Me.rbMs128.Text = "128"
        Me.rbMs128.UseVisualStyleBackColor = True
        '
        'rbMs64
        '
        Me.rbMs64.AutoSize = True
        Me.rbMs64.Location = New System.Drawing.Point(153, 25)
        Me.rbMs64.Name = "rbMs64"
        Me.rbMs64.Size = New System.Drawing.Size(37, 17)
        Me.rbMs64.TabIndex = 87
        Me.rbMs64.TabStop = True
        Me.rbMs64.Text = "64"
        Me.rbMs64.UseVisualStyleBackColor = True
        '
        'rbMs32
        '
        Me.rbMs32.AutoSize = True
        Me.rbMs32.Location = New System.Drawing.Point(15, 48)
        Me.rbMs32.Name = "rbMs32"
        Me.rbMs32.Size = New System.Drawing.Size(37, 17)
        Me.rbMs32.TabIndex = 86
        Me.rbMs32.TabStop = True
        Me.rbMs32.Text = "32"
        Me.rbMs32.UseVisualStyleBackColor = True
        '
        'rbMs16
        '
        Me.rbMs16.AutoSize = True
        Me.rbMs16.Location = New System.Drawing.Point(86, 48)
        Me.rbMs16.Name = "rbMs16"
        Me.rbMs16.Size = New System.Drawing.Size(37, 17)
        Me.rbMs16.TabIndex = 85
        Me.rbMs16.TabStop = True
        Me.rbMs16.Text = "16"
        Me.rbMs16.UseVisualStyleBackColor = True
        '
        'rbMs8
        '
        Me.rbMs8.AutoSize = True
        Me.rbMs8.Location = New System.Drawing.Point(153, 48)
        Me.rbMs8.Name = "rbMs8"
        Me.rbMs8.Size = New System.Drawing.Size(31, 17)
        Me.rbMs8.TabIndex = 84
        Me.rbMs8.TabStop = True
        Me.rbMs8.Text = "8"
        Me.rbMs8.UseVisualStyleBackColor = True
        '
        'rbMs4
        '
        Me.rbMs4.AutoSize = True
        Me.rbMs4.Location = New System.Drawing.Point(15, 71)
        Me.rbMs4.Name = "rbMs4"
        Me.rbMs4.Size = New System.Drawing.Size(31, 17)
        Me.rbMs4.TabIndex = 83
        Me.rbMs4.TabStop = True
        Me.rbMs4.Text = "4"
        Me.rbMs4.UseVisualStyleBackColor = True
        '
        'DataTableMotorDataGridView
        '
        Me.DataTableMotorDataGridView.AutoGenerateColumns = False
        Me.DataTableMotorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTableMotorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DataTableMotorDataGridView.DataSource = Me.DataTableMotorBindingSource
        Me.DataTableMotorDataGridView.Enabled = False
        Me.DataTableMotorDataGridView.Location = New System.Drawing.Point(694, 333)
        Me.DataTableMotorDataGridView.Name = "DataTableMotorDataGridView"
        Me.DataTableMotorDataGridView.Size = New System.Drawing.Size(74, 54)
        Me.DataTableMotorDataGridView.TabIndex = 80
        Me.DataTableMotorDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PartNumber"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PartNumber"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RunCurrent"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RunCurrent"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "HoldCurrent"
        Me.DataGridViewTextBoxColumn13.HeaderText = "HoldCurrent"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CountsRev"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CountsRev"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LoadThreshold"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LoadThreshold"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "InitLoad"
        Me.DataGridViewTextBoxColumn16.HeaderText = "InitLoad"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "GlobalVel"
        Me.DataGridViewTextBoxColumn17.HeaderText = "GlobalVel"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "GlobalAcc"
        Me.DataGridViewTextBoxColumn18.HeaderText = "GlobalAcc"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MicroSteps"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MicroSteps"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Direction"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Direction"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Icurrent"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Icurrent"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataTableMotorBindingSource
        '
        Me.DataTableMotorBindingSource.DataMember = "DataTableMotor"
        Me.DataTableMotorBindingSource.DataSource = Me.DataMotor
        '
        'DataMotor
        '
        Me.DataMotor.DataSetName = "DataMotor"
        Me.DataMotor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gboxDefault
        '
        Me.gboxDefault.Controls.Add(Me.Label45)
        Me.gboxDefault.Controls.Add(Me.btnDefaults)
        Me.gboxDefault.Controls.Add(Me.cboxMotors)
        Me.gboxDefault.Location = New System.Drawing.Point(336, 200)
        Me.gboxDefault.Name = "gboxDefault"
        Me.gboxDefault.Size = New System.Drawing.Size(349, 113)
        Me.gboxDefault.TabIndex = 80
        Me.gboxDefault.TabStop = False
        Me.gboxDefault.Text = "Load Default Values"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(109, 13)
        Me.Label45.TabIndex = 84
        Me.Label45.Text = "Motor Model Number:"
        '
        'btnDefaults
        '
        Me.btnDefaults.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDefaults.Location = New System.Drawing.Point(207, 25)
        Me.btnDefaults.Name = "btnDefaults"
        Me.btnDefaults.Size = New System.Drawing.Size(121, 40)
        Me.btnDefaults.TabIndex = 83
        Me.btnDefaults.Text = "Send Default Values To Controller"
        Me.btnDefaults.UseVisualStyleBackColor = True
        '
        'cboxMotors
        '
        Me.cboxMotors.FormattingEnabled = True
        Me.cboxMotors.Location = New System.Drawing.Point(14, 39)
        Me.cboxMotors.Name = "cboxMotors"
        Me.cboxMotors.Size = New System.Drawing.Size(167, 21)
        Me.cboxMotors.TabIndex = 82
        '
        'gboxParameters
        '
        Me.gboxParameters.BackColor = System.Drawing.Color.Transparent
        Me.gboxParameters.Controls.Add(Me.numGlobalAcceleration)
        Me.gboxParameters.Controls.Add(Me.numGlobalVelocity)
        Me.gboxParameters.Controls.Add(Me.numInitLoadError)
        Me.gboxParameters.Controls.Add(Me.numLoadThreshold)
        Me.gboxParameters.Controls.Add(Me.numEncoderCPR)
        Me.gboxParameters.Controls.Add(Me.numHoldCurrent)
        Me.gboxParameters.Controls.Add(Me.numRunCurrent)
        Me.gboxParameters.Controls.Add(Me.Label44)
        Me.gboxParameters.Controls.Add(Me.lblGlobalAcceleration)
        Me.gboxParameters.Controls.Add(Me.lblGlobalVelocity)
        Me.gboxParameters.Controls.Add(Me.lblInitLoadError)
        Me.gboxParameters.Controls.Add(Me.lblLoadThreshold)
        Me.gboxParameters.Controls.Add(Me.lblCountsRev)
        Me.gboxParameters.Controls.Add(Me.lblHoldCurrent)
        Me.gboxParameters.Controls.Add(Me.lblRunCurrent)
        Me.gboxParameters.Controls.Add(Me.Label20)
        Me.gboxParameters.Controls.Add(Me.Label19)
        Me.gboxParameters.Controls.Add(Me.Label17)
        Me.gboxParameters.Controls.Add(Me.Label16)
        Me.gboxParameters.Controls.Add(Me.Label15)
        Me.gboxParameters.Controls.Add(Me.Label13)
        Me.gboxParameters.Controls.Add(Me.Label12)
        Me.gboxParameters.Location = New System.Drawing.Point(20, 12)
        Me.gboxParameters.Name = "gboxParameters"
        Me.gboxParameters.Size = New System.Drawing.Size(291, 301)
        Me.gboxParameters.TabIndex = 79
        Me.gboxParameters.TabStop = False
        '
        'numGlobalAcceleration
        '
        Me.numGlobalAcceleration.Location = New System.Drawing.Point(209, 268)
        Me.numGlobalAcceleration.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numGlobalAcceleration.Name = "numGlobalAcceleration"
        Me.numGlobalAcceleration.Size = New System.Drawing.Size(57, 20)
        Me.numGlobalAcceleration.TabIndex = 99
        '
        'numGlobalVelocity
        '
        Me.numGlobalVelocity.Location = New System.Drawing.Point(209, 232)
        Me.numGlobalVelocity.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numGlobalVelocity.Name = "numGlobalVelocity"
        Me.numGlobalVelocity.Size = New System.Drawing.Size(57, 20)
        Me.numGlobalVelocity.TabIndex = 98
        '
        'numInitLoadError
        '
        Me.numInitLoadError.Location = New System.Drawing.Point(209, 191)
        Me.numInitLoadError.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numInitLoadError.Name = "numInitLoadError"
        Me.numInitLoadError.Size = New System.Drawing.Size(57, 20)
        Me.numInitLoadError.TabIndex = 97
        Me.numInitLoadError.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'numLoadThreshold
        '
        Me.numLoadThreshold.Location = New System.Drawing.Point(209, 150)
        Me.numLoadThreshold.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numLoadThreshold.Name = "numLoadThreshold"
        Me.numLoadThreshold.Size = New System.Drawing.Size(57, 20)
        Me.numLoadThreshold.TabIndex = 96
        Me.numLoadThreshold.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'numEncoderCPR
        '
        Me.numEncoderCPR.Location = New System.Drawing.Point(209, 115)
        Me.numEncoderCPR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numEncoderCPR.Name = "numEncoderCPR"
        Me.numEncoderCPR.Size = New System.Drawing.Size(57, 20)
        Me.numEncoderCPR.TabIndex = 95
        '
        'numHoldCurrent
        '
        Me.numHoldCurrent.Location = New System.Drawing.Point(209, 75)
        Me.numHoldCurrent.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numHoldCurrent.Name = "numHoldCurrent"
        Me.numHoldCurrent.Size = New System.Drawing.Size(57, 20)
        Me.numHoldCurrent.TabIndex = 94
        '
        'numRunCurrent
        '
        Me.numRunCurrent.Location = New System.Drawing.Point(209, 44)
        Me.numRunCurrent.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numRunCurrent.Name = "numRunCurrent"
        Me.numRunCurrent.Size = New System.Drawing.Size(57, 20)
        Me.numRunCurrent.TabIndex = 93
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(123, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 13)
        Me.Label44.TabIndex = 92
        Me.Label44.Text = "Current Value       New Value"
        '
        'lblGlobalAcceleration
        '
        Me.lblGlobalAcceleration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGlobalAcceleration.Location = New System.Drawing.Point(132, 269)
        Me.lblGlobalAcceleration.Name = "lblGlobalAcceleration"
        Me.lblGlobalAcceleration.Size = New System.Drawing.Size(50, 15)
        Me.lblGlobalAcceleration.TabIndex = 91
        Me.lblGlobalAcceleration.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGlobalVelocity
        '
        Me.lblGlobalVelocity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGlobalVelocity.Location = New System.Drawing.Point(132, 233)
        Me.lblGlobalVelocity.Name = "lblGlobalVelocity"
        Me.lblGlobalVelocity.Size = New System.Drawing.Size(50, 15)
        Me.lblGlobalVelocity.TabIndex = 90
        Me.lblGlobalVelocity.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInitLoadError
        '
        Me.lblInitLoadError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInitLoadError.Location = New System.Drawing.Point(132, 192)
        Me.lblInitLoadError.Name = "lblInitLoadError"
        Me.lblInitLoadError.Size = New System.Drawing.Size(50, 15)
        Me.lblInitLoadError.TabIndex = 89
        Me.lblInitLoadError.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLoadThreshold
        '
        Me.lblLoadThreshold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoadThreshold.Location = New System.Drawing.Point(132, 151)
        Me.lblLoadThreshold.Name = "lblLoadThreshold"
        Me.lblLoadThreshold.Size = New System.Drawing.Size(50, 15)
        Me.lblLoadThreshold.TabIndex = 88
        Me.lblLoadThreshold.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCountsRev
        '
        Me.lblCountsRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountsRev.Location = New System.Drawing.Point(132, 115)
        Me.lblCountsRev.Name = "lblCountsRev"
        Me.lblCountsRev.Size = New System.Drawing.Size(50, 15)
        Me.lblCountsRev.TabIndex = 87
        Me.lblCountsRev.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHoldCurrent
        '
        Me.lblHoldCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHoldCurrent.Location = New System.Drawing.Point(132, 80)
        Me.lblHoldCurrent.Name = "lblHoldCurrent"
        Me.lblHoldCurrent.Size = New System.Drawing.Size(50, 15)
        Me.lblHoldCurrent.TabIndex = 86
        Me.lblHoldCurrent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRunCurrent
        '
        Me.lblRunCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunCurrent.Location = New System.Drawing.Point(132, 45)
        Me.lblRunCurrent.Name = "lblRunCurrent"
        Me.lblRunCurrent.Size = New System.Drawing.Size(50, 15)
        Me.lblRunCurrent.TabIndex = 85
        Me.lblRunCurrent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 270)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 13)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "Global Acceleration"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 83
        Me.Label19.Text = "Global Velocity"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 187)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 26)
        Me.Label17.TabIndex = 82
        Me.Label17.Text = "Initialization Load" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Error"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 152)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "Load Threshold"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 13)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Encoder Counts/Rev"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Hold Current"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Run Current"
        '
        'gboxDirection
        '
        Me.gboxDirection.Controls.Add(Me.rbDir1)
        Me.gboxDirection.Controls.Add(Me.rbDir0)
        Me.gboxDirection.Location = New System.Drawing.Point(20, 328)
        Me.gboxDirection.Name = "gboxDirection"
        Me.gboxDirection.Size = New System.Drawing.Size(291, 59)
        Me.gboxDirection.TabIndex = 78
        Me.gboxDirection.TabStop = False
        Me.gboxDirection.Text = "Motor Direction (reset power if changed)"
        '
        'rbDir1
        '
        Me.rbDir1.AutoSize = True
        Me.rbDir1.Location = New System.Drawing.Point(149, 21)
        Me.rbDir1.Name = "rbDir1"
        Me.rbDir1.Size = New System.Drawing.Size(50, 17)
        Me.rbDir1.TabIndex = 68
        Me.rbDir1.TabStop = True
        Me.rbDir1.Text = "CCW"
        Me.rbDir1.UseVisualStyleBackColor = True
        '
        'rbDir0
        '
        Me.rbDir0.AutoSize = True
        Me.rbDir0.Location = New System.Drawing.Point(15, 21)
        Me.rbDir0.Name = "rbDir0"
        Me.rbDir0.Size = New System.Drawing.Size(84, 17)
        Me.rbDir0.TabIndex = 67
        Me.rbDir0.TabStop = True
        Me.rbDir0.Text = "CW (default)"
        Me.rbDir0.UseVisualStyleBackColor = True
        '
        'btnUpdateSettings
        '
        Me.btnUpdateSettings.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdateSettings.Location = New System.Drawing.Point(622, 45)
        Me.btnUpdateSettings.Name = "btnUpdateSettings"
        Me.btnUpdateSettings.Size = New System.Drawing.Size(100, 40)
        Me.btnUpdateSettings.TabIndex = 20
        Me.btnUpdateSettings.Text = "Send New Values To Controller"
        Me.btnUpdateSettings.UseVisualStyleBackColor = True
        '
        'InOutputs
        '
        Me.InOutputs.BackColor = System.Drawing.Color.Linen
        Me.InOutputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InOutputs.Controls.Add(Me.gboxHomeTo)
        Me.InOutputs.Controls.Add(Me.Label18)
        Me.InOutputs.Controls.Add(Me.gboxIO)
        Me.InOutputs.Controls.Add(Me.GroupBox5)
        Me.InOutputs.Controls.Add(Me.GroupBox4)
        Me.InOutputs.Controls.Add(Me.btnIOsend)
        Me.InOutputs.Location = New System.Drawing.Point(4, 22)
        Me.InOutputs.Name = "InOutputs"
        Me.InOutputs.Size = New System.Drawing.Size(776, 411)
        Me.InOutputs.TabIndex = 4
        Me.InOutputs.Text = "Configure I/O"
        '
        'gboxHomeTo
        '
        Me.gboxHomeTo.Controls.Add(Me.rbHome5)
        Me.gboxHomeTo.Controls.Add(Me.rbHome4)
        Me.gboxHomeTo.Controls.Add(Me.rbHome3)
        Me.gboxHomeTo.Controls.Add(Me.rbHome2)
        Me.gboxHomeTo.Controls.Add(Me.rbHome1)
        Me.gboxHomeTo.Controls.Add(Me.rbHome0)
        Me.gboxHomeTo.Location = New System.Drawing.Point(605, 186)
        Me.gboxHomeTo.Name = "gboxHomeTo"
        Me.gboxHomeTo.Size = New System.Drawing.Size(115, 165)
        Me.gboxHomeTo.TabIndex = 132
        Me.gboxHomeTo.TabStop = False
        Me.gboxHomeTo.Text = "Home To"
        '
        'rbHome5
        '
        Me.rbHome5.AutoSize = True
        Me.rbHome5.Location = New System.Drawing.Point(18, 140)
        Me.rbHome5.Name = "rbHome5"
        Me.rbHome5.Size = New System.Drawing.Size(74, 17)
        Me.rbHome5.TabIndex = 20
        Me.rbHome5.Text = "Load Error"
        Me.rbHome5.UseVisualStyleBackColor = True
        '
        'rbHome4
        '
        Me.rbHome4.AutoSize = True
        Me.rbHome4.Location = New System.Drawing.Point(18, 117)
        Me.rbHome4.Name = "rbHome4"
        Me.rbHome4.Size = New System.Drawing.Size(58, 17)
        Me.rbHome4.TabIndex = 19
        Me.rbHome4.Text = "Input 4"
        Me.rbHome4.UseVisualStyleBackColor = True
        '
        'rbHome3
        '
        Me.rbHome3.AutoSize = True
        Me.rbHome3.Location = New System.Drawing.Point(18, 94)
        Me.rbHome3.Name = "rbHome3"
        Me.rbHome3.Size = New System.Drawing.Size(58, 17)
        Me.rbHome3.TabIndex = 18
        Me.rbHome3.Text = "Input 3"
        Me.rbHome3.UseVisualStyleBackColor = True
        '
        'rbHome2
        '
        Me.rbHome2.AutoSize = True
        Me.rbHome2.Location = New System.Drawing.Point(18, 71)
        Me.rbHome2.Name = "rbHome2"
        Me.rbHome2.Size = New System.Drawing.Size(58, 17)
        Me.rbHome2.TabIndex = 17
        Me.rbHome2.Text = "Input 2"
        Me.rbHome2.UseVisualStyleBackColor = True
        '
        'rbHome1
        '
        Me.rbHome1.AutoSize = True
        Me.rbHome1.Location = New System.Drawing.Point(18, 48)
        Me.rbHome1.Name = "rbHome1"
        Me.rbHome1.Size = New System.Drawing.Size(58, 17)
        Me.rbHome1.TabIndex = 16
        Me.rbHome1.Text = "Input 1"
        Me.rbHome1.UseVisualStyleBackColor = True
        '
        'rbHome0
        '
        Me.rbHome0.AutoSize = True
        Me.rbHome0.Checked = True
        Me.rbHome0.Location = New System.Drawing.Point(18, 25)
        Me.rbHome0.Name = "rbHome0"
        Me.rbHome0.Size = New System.Drawing.Size(94, 17)
        Me.rbHome0.TabIndex = 15
        Me.rbHome0.TabStop = True
        Me.rbHome0.Text = "Encoder Index"
        Me.rbHome0.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(579, 122)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 13)
        Me.Label18.TabIndex = 131
        Me.Label18.Text = "Reset power if values changed"
        '
        'gboxIO
        '
        Me.gboxIO.Controls.Add(Me.Label21)
        Me.gboxIO.Controls.Add(Me.numOutput2)
        Me.gboxIO.Controls.Add(Me.numOutput1)
        Me.gboxIO.Controls.Add(Me.numEncoder)
        Me.gboxIO.Controls.Add(Me.numInput4)
        Me.gboxIO.Controls.Add(Me.numInput3)
        Me.gboxIO.Controls.Add(Me.numInput2)
        Me.gboxIO.Controls.Add(Me.numInput1)
        Me.gboxIO.Controls.Add(Me.Label24)
        Me.gboxIO.Controls.Add(Me.lblConfigOutput2)
        Me.gboxIO.Controls.Add(Me.lblConfigOutput1)
        Me.gboxIO.Controls.Add(Me.lblConfigEncoder)
        Me.gboxIO.Controls.Add(Me.lblConfigInput4)
        Me.gboxIO.Controls.Add(Me.lblConfigInput3)
        Me.gboxIO.Controls.Add(Me.lblConfigInput2)
        Me.gboxIO.Controls.Add(Me.lblConfigInput1)
        Me.gboxIO.Controls.Add(Me.Label46)
        Me.gboxIO.Controls.Add(Me.Label47)
        Me.gboxIO.Controls.Add(Me.Label48)
        Me.gboxIO.Controls.Add(Me.Label49)
        Me.gboxIO.Controls.Add(Me.Label50)
        Me.gboxIO.Controls.Add(Me.Label51)
        Me.gboxIO.Controls.Add(Me.Label52)
        Me.gboxIO.Location = New System.Drawing.Point(61, 37)
        Me.gboxIO.Name = "gboxIO"
        Me.gboxIO.Size = New System.Drawing.Size(153, 271)
        Me.gboxIO.TabIndex = 130
        Me.gboxIO.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(102, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 26)
        Me.Label21.TabIndex = 150
        Me.Label21.Text = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numOutput2
        '
        Me.numOutput2.Location = New System.Drawing.Point(100, 207)
        Me.numOutput2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numOutput2.Name = "numOutput2"
        Me.numOutput2.Size = New System.Drawing.Size(37, 20)
        Me.numOutput2.TabIndex = 149
        '
        'numOutput1
        '
        Me.numOutput1.Location = New System.Drawing.Point(100, 176)
        Me.numOutput1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numOutput1.Name = "numOutput1"
        Me.numOutput1.Size = New System.Drawing.Size(37, 20)
        Me.numOutput1.TabIndex = 148
        '
        'numEncoder
        '
        Me.numEncoder.Location = New System.Drawing.Point(100, 237)
        Me.numEncoder.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numEncoder.Name = "numEncoder"
        Me.numEncoder.Size = New System.Drawing.Size(37, 20)
        Me.numEncoder.TabIndex = 147
        '
        'numInput4
        '
        Me.numInput4.Location = New System.Drawing.Point(100, 147)
        Me.numInput4.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput4.Name = "numInput4"
        Me.numInput4.Size = New System.Drawing.Size(37, 20)
        Me.numInput4.TabIndex = 146
        '
        'numInput3
        '
        Me.numInput3.Location = New System.Drawing.Point(100, 116)
        Me.numInput3.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput3.Name = "numInput3"
        Me.numInput3.Size = New System.Drawing.Size(37, 20)
        Me.numInput3.TabIndex = 145
        '
        'numInput2
        '
        Me.numInput2.Location = New System.Drawing.Point(100, 85)
        Me.numInput2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput2.Name = "numInput2"
        Me.numInput2.Size = New System.Drawing.Size(37, 20)
        Me.numInput2.TabIndex = 144
        Me.numInput2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numInput1
        '
        Me.numInput1.Location = New System.Drawing.Point(100, 54)
        Me.numInput1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput1.Name = "numInput1"
        Me.numInput1.Size = New System.Drawing.Size(37, 20)
        Me.numInput1.TabIndex = 143
        Me.numInput1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(56, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 26)
        Me.Label24.TabIndex = 142
        Me.Label24.Text = "Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigOutput2
        '
        Me.lblConfigOutput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigOutput2.Location = New System.Drawing.Point(64, 209)
        Me.lblConfigOutput2.Name = "lblConfigOutput2"
        Me.lblConfigOutput2.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigOutput2.TabIndex = 141
        Me.lblConfigOutput2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigOutput1
        '
        Me.lblConfigOutput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigOutput1.Location = New System.Drawing.Point(64, 178)
        Me.lblConfigOutput1.Name = "lblConfigOutput1"
        Me.lblConfigOutput1.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigOutput1.TabIndex = 140
        Me.lblConfigOutput1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigEncoder
        '
        Me.lblConfigEncoder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigEncoder.Location = New System.Drawing.Point(64, 239)
        Me.lblConfigEncoder.Name = "lblConfigEncoder"
        Me.lblConfigEncoder.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigEncoder.TabIndex = 139
        Me.lblConfigEncoder.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput4
        '
        Me.lblConfigInput4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput4.Location = New System.Drawing.Point(64, 149)
        Me.lblConfigInput4.Name = "lblConfigInput4"
        Me.lblConfigInput4.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigInput4.TabIndex = 138
        Me.lblConfigInput4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput3
        '
        Me.lblConfigInput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput3.Location = New System.Drawing.Point(64, 118)
        Me.lblConfigInput3.Name = "lblConfigInput3"
        Me.lblConfigInput3.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigInput3.TabIndex = 137
        Me.lblConfigInput3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput2
        '
        Me.lblConfigInput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput2.Location = New System.Drawing.Point(64, 87)
        Me.lblConfigInput2.Name = "lblConfigInput2"
        Me.lblConfigInput2.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigInput2.TabIndex = 136
        Me.lblConfigInput2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput1
        '
        Me.lblConfigInput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput1.Location = New System.Drawing.Point(64, 56)
        Me.lblConfigInput1.Name = "lblConfigInput1"
        Me.lblConfigInput1.Size = New System.Drawing.Size(21, 15)
        Me.lblConfigInput1.TabIndex = 135
        Me.lblConfigInput1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(13, 209)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 13)
        Me.Label46.TabIndex = 134
        Me.Label46.Text = "Output 2"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 178)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 13)
        Me.Label47.TabIndex = 133
        Me.Label47.Text = "Output 1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(13, 239)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 13)
        Me.Label48.TabIndex = 132
        Me.Label48.Text = "Encoder"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(13, 149)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 13)
        Me.Label49.TabIndex = 131
        Me.Label49.Text = "Input 4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(13, 118)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 13)
        Me.Label50.TabIndex = 130
        Me.Label50.Text = "Input 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(13, 87)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 129
        Me.Label51.Text = "Input 2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(13, 56)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Input 1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(259, 189)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(188, 87)
        Me.GroupBox5.TabIndex = 129
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Output Values"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 52)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "0 - User Defined" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 - Motor Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 - Motor Moving" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 - Motor Stopped"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(259, 71)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(188, 100)
        Me.GroupBox4.TabIndex = 128
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input and Encoder Values"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(15, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(162, 65)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "0 - Disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 - Rising Edge (motor hard stop)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 - Rising Edge (motor" &
            " soft stop)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 - Falling Edge (motor hard stop)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 - Falling Edge" &
            " (motor soft stop)"
        '
        'btnIOsend
        '
        Me.btnIOsend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIOsend.Location = New System.Drawing.Point(605, 60)
        Me.btnIOsend.Name = "btnIOsend"
        Me.btnIOsend.Size = New System.Drawing.Size(100, 40)
        Me.btnIOsend.TabIndex = 44
        Me.btnIOsend.Text = "Send New Values To Controller"
        Me.btnIOsend.UseVisualStyleBackColor = True
        '
        'SetPoints
        '
        Me.SetPoints.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SetPoints.Controls.Add(Me.btnUpdateSetPoints)
        Me.SetPoints.Controls.Add(Me.gboxSetPoints)
        Me.SetPoints.Location = New System.Drawing.Point(4, 22)
        Me.SetPoints.Name = "SetPoints"
        Me.SetPoints.Size = New System.Drawing.Size(776, 411)
        Me.SetPoints.TabIndex = 3
        Me.SetPoints.Text = "Set Points"
        '
        'btnUpdateSetPoints
        '
        Me.btnUpdateSetPoints.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdateSetPoints.Location = New System.Drawing.Point(648, 36)
        Me.btnUpdateSetPoints.Name = "btnUpdateSetPoints"
        Me.btnUpdateSetPoints.Size = New System.Drawing.Size(100, 40)
        Me.btnUpdateSetPoints.TabIndex = 21
        Me.btnUpdateSetPoints.Text = "Send New Values To Controller"
        Me.btnUpdateSetPoints.UseVisualStyleBackColor = True
        '
        'gboxSetPoints
        '
        Me.gboxSetPoints.Controls.Add(Me.Label29)
        Me.gboxSetPoints.Controls.Add(Me.Label42)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP9)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP8)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP7)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP6)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP5)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP4)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP3)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP2)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP1)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP0)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP9)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP8)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP7)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP6)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP5)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP4)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP3)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP2)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP1)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP0)
        Me.gboxSetPoints.Controls.Add(Me.Label23)
        Me.gboxSetPoints.Controls.Add(Me.Label62)
        Me.gboxSetPoints.Controls.Add(Me.Label61)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint9)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint8)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint7)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint6)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint5)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint4)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint3)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint2)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint1)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint0)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP9)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP8)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP7)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP6)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP5)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP4)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP3)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP2)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP1)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP0)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint9)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint8)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint7)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint6)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint5)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint4)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint3)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint2)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint1)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint0)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP9)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP8)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP7)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP6)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP5)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP4)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP3)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP2)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP1)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP0)
        Me.gboxSetPoints.Controls.Add(Me.Label40)
        Me.gboxSetPoints.Controls.Add(Me.Label39)
        Me.gboxSetPoints.Controls.Add(Me.Label38)
        Me.gboxSetPoints.Controls.Add(Me.Label37)
        Me.gboxSetPoints.Controls.Add(Me.Label36)
        Me.gboxSetPoints.Controls.Add(Me.Label35)
        Me.gboxSetPoints.Controls.Add(Me.Label34)
        Me.gboxSetPoints.Controls.Add(Me.Label33)
        Me.gboxSetPoints.Controls.Add(Me.Label32)
        Me.gboxSetPoints.Controls.Add(Me.Label31)
        Me.gboxSetPoints.Controls.Add(Me.Label30)
        Me.gboxSetPoints.Location = New System.Drawing.Point(52, 19)
        Me.gboxSetPoints.Name = "gboxSetPoints"
        Me.gboxSetPoints.Size = New System.Drawing.Size(579, 375)
        Me.gboxSetPoints.TabIndex = 0
        Me.gboxSetPoints.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(458, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 13)
        Me.Label29.TabIndex = 89
        Me.Label29.Text = "Acceleration"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(441, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 13)
        Me.Label42.TabIndex = 88
        Me.Label42.Text = "Current           New"
        '
        'lblAccelSP9
        '
        Me.lblAccelSP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP9.Location = New System.Drawing.Point(437, 346)
        Me.lblAccelSP9.Name = "lblAccelSP9"
        Me.lblAccelSP9.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP9.TabIndex = 87
        Me.lblAccelSP9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP8
        '
        Me.lblAccelSP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP8.Location = New System.Drawing.Point(437, 314)
        Me.lblAccelSP8.Name = "lblAccelSP8"
        Me.lblAccelSP8.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP8.TabIndex = 86
        Me.lblAccelSP8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP7
        '
        Me.lblAccelSP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP7.Location = New System.Drawing.Point(437, 280)
        Me.lblAccelSP7.Name = "lblAccelSP7"
        Me.lblAccelSP7.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP7.TabIndex = 85
        Me.lblAccelSP7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP6
        '
        Me.lblAccelSP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP6.Location = New System.Drawing.Point(437, 248)
        Me.lblAccelSP6.Name = "lblAccelSP6"
        Me.lblAccelSP6.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP6.TabIndex = 84
        Me.lblAccelSP6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP5
        '
        Me.lblAccelSP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP5.Location = New System.Drawing.Point(437, 216)
        Me.lblAccelSP5.Name = "lblAccelSP5"
        Me.lblAccelSP5.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP5.TabIndex = 83
        Me.lblAccelSP5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP4
        '
        Me.lblAccelSP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP4.Location = New System.Drawing.Point(437, 184)
        Me.lblAccelSP4.Name = "lblAccelSP4"
        Me.lblAccelSP4.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP4.TabIndex = 82
        Me.lblAccelSP4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP3
        '
        Me.lblAccelSP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP3.Location = New System.Drawing.Point(437, 153)
        Me.lblAccelSP3.Name = "lblAccelSP3"
        Me.lblAccelSP3.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP3.TabIndex = 81
        Me.lblAccelSP3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP2
        '
        Me.lblAccelSP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP2.Location = New System.Drawing.Point(437, 121)
        Me.lblAccelSP2.Name = "lblAccelSP2"
        Me.lblAccelSP2.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP2.TabIndex = 80
        Me.lblAccelSP2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP1
        '
        Me.lblAccelSP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP1.Location = New System.Drawing.Point(437, 90)
        Me.lblAccelSP1.Name = "lblAccelSP1"
        Me.lblAccelSP1.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP1.TabIndex = 79
        Me.lblAccelSP1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP0
        '
        Me.lblAccelSP0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP0.Location = New System.Drawing.Point(437, 57)
        Me.lblAccelSP0.Name = "lblAccelSP0"
        Me.lblAccelSP0.Size = New System.Drawing.Size(50, 15)
        Me.lblAccelSP0.TabIndex = 78
        Me.lblAccelSP0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAccelSP9
        '
        Me.numAccelSP9.Location = New System.Drawing.Point(501, 343)
        Me.numAccelSP9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP9.Name = "numAccelSP9"
        Me.numAccelSP9.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP9.TabIndex = 77
        Me.numAccelSP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP8
        '
        Me.numAccelSP8.Location = New System.Drawing.Point(501, 313)
        Me.numAccelSP8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP8.Name = "numAccelSP8"
        Me.numAccelSP8.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP8.TabIndex = 76
        Me.numAccelSP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP7
        '
        Me.numAccelSP7.Location = New System.Drawing.Point(501, 281)
        Me.numAccelSP7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP7.Name = "numAccelSP7"
        Me.numAccelSP7.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP7.TabIndex = 75
        Me.numAccelSP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP6
        '
        Me.numAccelSP6.Location = New System.Drawing.Point(501, 249)
        Me.numAccelSP6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP6.Name = "numAccelSP6"
        Me.numAccelSP6.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP6.TabIndex = 74
        Me.numAccelSP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP5
        '
        Me.numAccelSP5.Location = New System.Drawing.Point(501, 217)
        Me.numAccelSP5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP5.Name = "numAccelSP5"
        Me.numAccelSP5.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP5.TabIndex = 73
        Me.numAccelSP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP4
        '
        Me.numAccelSP4.Location = New System.Drawing.Point(501, 185)
        Me.numAccelSP4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP4.Name = "numAccelSP4"
        Me.numAccelSP4.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP4.TabIndex = 72
        Me.numAccelSP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP3
        '
        Me.numAccelSP3.Location = New System.Drawing.Point(501, 153)
        Me.numAccelSP3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP3.Name = "numAccelSP3"
        Me.numAccelSP3.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP3.TabIndex = 71
        Me.numAccelSP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP2
        '
        Me.numAccelSP2.Location = New System.Drawing.Point(501, 121)
        Me.numAccelSP2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP2.Name = "numAccelSP2"
        Me.numAccelSP2.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP2.TabIndex = 70
        Me.numAccelSP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP1
        '
        Me.numAccelSP1.Location = New System.Drawing.Point(501, 89)
        Me.numAccelSP1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP1.Name = "numAccelSP1"
        Me.numAccelSP1.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP1.TabIndex = 69
        Me.numAccelSP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP0
        '
        Me.numAccelSP0.Location = New System.Drawing.Point(501, 55)
        Me.numAccelSP0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP0.Name = "numAccelSP0"
        Me.numAccelSP0.Size = New System.Drawing.Size(57, 20)
        Me.numAccelSP0.TabIndex = 68
        Me.numAccelSP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(320, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Velocity"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(100, 40)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(123, 13)
        Me.Label62.TabIndex = 66
        Me.Label62.Text = "Current                    New"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(295, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 13)
        Me.Label61.TabIndex = 65
        Me.Label61.Text = "Current           New"
        '
        'lblValueSetPoint9
        '
        Me.lblValueSetPoint9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint9.Location = New System.Drawing.Point(83, 346)
        Me.lblValueSetPoint9.Name = "lblValueSetPoint9"
        Me.lblValueSetPoint9.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint9.TabIndex = 64
        Me.lblValueSetPoint9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint8
        '
        Me.lblValueSetPoint8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint8.Location = New System.Drawing.Point(83, 314)
        Me.lblValueSetPoint8.Name = "lblValueSetPoint8"
        Me.lblValueSetPoint8.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint8.TabIndex = 63
        Me.lblValueSetPoint8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint7
        '
        Me.lblValueSetPoint7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint7.Location = New System.Drawing.Point(83, 282)
        Me.lblValueSetPoint7.Name = "lblValueSetPoint7"
        Me.lblValueSetPoint7.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint7.TabIndex = 62
        Me.lblValueSetPoint7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint6
        '
        Me.lblValueSetPoint6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint6.Location = New System.Drawing.Point(83, 250)
        Me.lblValueSetPoint6.Name = "lblValueSetPoint6"
        Me.lblValueSetPoint6.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint6.TabIndex = 61
        Me.lblValueSetPoint6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint5
        '
        Me.lblValueSetPoint5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint5.Location = New System.Drawing.Point(83, 218)
        Me.lblValueSetPoint5.Name = "lblValueSetPoint5"
        Me.lblValueSetPoint5.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint5.TabIndex = 60
        Me.lblValueSetPoint5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint4
        '
        Me.lblValueSetPoint4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint4.Location = New System.Drawing.Point(83, 186)
        Me.lblValueSetPoint4.Name = "lblValueSetPoint4"
        Me.lblValueSetPoint4.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint4.TabIndex = 59
        Me.lblValueSetPoint4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint3
        '
        Me.lblValueSetPoint3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint3.Location = New System.Drawing.Point(83, 154)
        Me.lblValueSetPoint3.Name = "lblValueSetPoint3"
        Me.lblValueSetPoint3.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint3.TabIndex = 58
        Me.lblValueSetPoint3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint2
        '
        Me.lblValueSetPoint2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint2.Location = New System.Drawing.Point(83, 122)
        Me.lblValueSetPoint2.Name = "lblValueSetPoint2"
        Me.lblValueSetPoint2.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint2.TabIndex = 57
        Me.lblValueSetPoint2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint1
        '
        Me.lblValueSetPoint1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint1.Location = New System.Drawing.Point(83, 90)
        Me.lblValueSetPoint1.Name = "lblValueSetPoint1"
        Me.lblValueSetPoint1.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint1.TabIndex = 56
        Me.lblValueSetPoint1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint0
        '
        Me.lblValueSetPoint0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint0.Location = New System.Drawing.Point(83, 58)
        Me.lblValueSetPoint0.Name = "lblValueSetPoint0"
        Me.lblValueSetPoint0.Size = New System.Drawing.Size(80, 15)
        Me.lblValueSetPoint0.TabIndex = 55
        Me.lblValueSetPoint0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP9
        '
        Me.lblVelocitySP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP9.Location = New System.Drawing.Point(289, 347)
        Me.lblVelocitySP9.Name = "lblVelocitySP9"
        Me.lblVelocitySP9.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP9.TabIndex = 54
        Me.lblVelocitySP9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP8
        '
        Me.lblVelocitySP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP8.Location = New System.Drawing.Point(289, 315)
        Me.lblVelocitySP8.Name = "lblVelocitySP8"
        Me.lblVelocitySP8.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP8.TabIndex = 53
        Me.lblVelocitySP8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP7
        '
        Me.lblVelocitySP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP7.Location = New System.Drawing.Point(289, 281)
        Me.lblVelocitySP7.Name = "lblVelocitySP7"
        Me.lblVelocitySP7.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP7.TabIndex = 52
        Me.lblVelocitySP7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP6
        '
        Me.lblVelocitySP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP6.Location = New System.Drawing.Point(289, 249)
        Me.lblVelocitySP6.Name = "lblVelocitySP6"
        Me.lblVelocitySP6.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP6.TabIndex = 51
        Me.lblVelocitySP6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP5
        '
        Me.lblVelocitySP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP5.Location = New System.Drawing.Point(289, 217)
        Me.lblVelocitySP5.Name = "lblVelocitySP5"
        Me.lblVelocitySP5.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP5.TabIndex = 50
        Me.lblVelocitySP5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP4
        '
        Me.lblVelocitySP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP4.Location = New System.Drawing.Point(289, 185)
        Me.lblVelocitySP4.Name = "lblVelocitySP4"
        Me.lblVelocitySP4.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP4.TabIndex = 49
        Me.lblVelocitySP4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP3
        '
        Me.lblVelocitySP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP3.Location = New System.Drawing.Point(289, 154)
        Me.lblVelocitySP3.Name = "lblVelocitySP3"
        Me.lblVelocitySP3.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP3.TabIndex = 48
        Me.lblVelocitySP3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP2
        '
        Me.lblVelocitySP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP2.Location = New System.Drawing.Point(289, 122)
        Me.lblVelocitySP2.Name = "lblVelocitySP2"
        Me.lblVelocitySP2.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP2.TabIndex = 47
        Me.lblVelocitySP2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP1
        '
        Me.lblVelocitySP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP1.Location = New System.Drawing.Point(289, 91)
        Me.lblVelocitySP1.Name = "lblVelocitySP1"
        Me.lblVelocitySP1.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP1.TabIndex = 46
        Me.lblVelocitySP1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP0
        '
        Me.lblVelocitySP0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP0.Location = New System.Drawing.Point(289, 58)
        Me.lblVelocitySP0.Name = "lblVelocitySP0"
        Me.lblVelocitySP0.Size = New System.Drawing.Size(50, 15)
        Me.lblVelocitySP0.TabIndex = 45
        Me.lblVelocitySP0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numValueSetPoint9
        '
        Me.numValueSetPoint9.Location = New System.Drawing.Point(178, 344)
        Me.numValueSetPoint9.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint9.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint9.Name = "numValueSetPoint9"
        Me.numValueSetPoint9.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint9.TabIndex = 44
        Me.numValueSetPoint9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint9, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint8
        '
        Me.numValueSetPoint8.Location = New System.Drawing.Point(178, 312)
        Me.numValueSetPoint8.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint8.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint8.Name = "numValueSetPoint8"
        Me.numValueSetPoint8.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint8.TabIndex = 43
        Me.numValueSetPoint8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint8, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint7
        '
        Me.numValueSetPoint7.Location = New System.Drawing.Point(178, 280)
        Me.numValueSetPoint7.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint7.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint7.Name = "numValueSetPoint7"
        Me.numValueSetPoint7.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint7.TabIndex = 42
        Me.numValueSetPoint7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint7, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint6
        '
        Me.numValueSetPoint6.Location = New System.Drawing.Point(178, 248)
        Me.numValueSetPoint6.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint6.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint6.Name = "numValueSetPoint6"
        Me.numValueSetPoint6.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint6.TabIndex = 41
        Me.numValueSetPoint6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint6, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint5
        '
        Me.numValueSetPoint5.Location = New System.Drawing.Point(178, 216)
        Me.numValueSetPoint5.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint5.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint5.Name = "numValueSetPoint5"
        Me.numValueSetPoint5.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint5.TabIndex = 40
        Me.numValueSetPoint5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint5, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint4
        '
        Me.numValueSetPoint4.Location = New System.Drawing.Point(178, 184)
        Me.numValueSetPoint4.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint4.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint4.Name = "numValueSetPoint4"
        Me.numValueSetPoint4.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint4.TabIndex = 39
        Me.numValueSetPoint4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint4, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint3
        '
        Me.numValueSetPoint3.Location = New System.Drawing.Point(178, 152)
        Me.numValueSetPoint3.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint3.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint3.Name = "numValueSetPoint3"
        Me.numValueSetPoint3.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint3.TabIndex = 38
        Me.numValueSetPoint3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint3, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint2
        '
        Me.numValueSetPoint2.Location = New System.Drawing.Point(178, 120)
        Me.numValueSetPoint2.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint2.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint2.Name = "numValueSetPoint2"
        Me.numValueSetPoint2.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint2.TabIndex = 37
        Me.numValueSetPoint2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint2, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint1
        '
        Me.numValueSetPoint1.Location = New System.Drawing.Point(178, 88)
        Me.numValueSetPoint1.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint1.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint1.Name = "numValueSetPoint1"
        Me.numValueSetPoint1.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint1.TabIndex = 36
        Me.numValueSetPoint1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint1, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint0
        '
        Me.numValueSetPoint0.Location = New System.Drawing.Point(178, 56)
        Me.numValueSetPoint0.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint0.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint0.Name = "numValueSetPoint0"
        Me.numValueSetPoint0.Size = New System.Drawing.Size(80, 20)
        Me.numValueSetPoint0.TabIndex = 35
        Me.numValueSetPoint0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint0, "-2,147,000 to 2,147,000")
        '
        'numVelocitySP9
        '
        Me.numVelocitySP9.Location = New System.Drawing.Point(353, 344)
        Me.numVelocitySP9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP9.Name = "numVelocitySP9"
        Me.numVelocitySP9.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP9.TabIndex = 34
        Me.numVelocitySP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP8
        '
        Me.numVelocitySP8.Location = New System.Drawing.Point(353, 314)
        Me.numVelocitySP8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP8.Name = "numVelocitySP8"
        Me.numVelocitySP8.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP8.TabIndex = 33
        Me.numVelocitySP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP7
        '
        Me.numVelocitySP7.Location = New System.Drawing.Point(353, 282)
        Me.numVelocitySP7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP7.Name = "numVelocitySP7"
        Me.numVelocitySP7.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP7.TabIndex = 32
        Me.numVelocitySP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP6
        '
        Me.numVelocitySP6.Location = New System.Drawing.Point(353, 250)
        Me.numVelocitySP6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP6.Name = "numVelocitySP6"
        Me.numVelocitySP6.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP6.TabIndex = 31
        Me.numVelocitySP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP5
        '
        Me.numVelocitySP5.Location = New System.Drawing.Point(353, 218)
        Me.numVelocitySP5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP5.Name = "numVelocitySP5"
        Me.numVelocitySP5.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP5.TabIndex = 30
        Me.numVelocitySP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP4
        '
        Me.numVelocitySP4.Location = New System.Drawing.Point(353, 186)
        Me.numVelocitySP4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP4.Name = "numVelocitySP4"
        Me.numVelocitySP4.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP4.TabIndex = 29
        Me.numVelocitySP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP3
        '
        Me.numVelocitySP3.Location = New System.Drawing.Point(353, 154)
        Me.numVelocitySP3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP3.Name = "numVelocitySP3"
        Me.numVelocitySP3.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP3.TabIndex = 28
        Me.numVelocitySP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP2
        '
        Me.numVelocitySP2.Location = New System.Drawing.Point(353, 122)
        Me.numVelocitySP2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP2.Name = "numVelocitySP2"
        Me.numVelocitySP2.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP2.TabIndex = 27
        Me.numVelocitySP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP1
        '
        Me.numVelocitySP1.Location = New System.Drawing.Point(353, 90)
        Me.numVelocitySP1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP1.Name = "numVelocitySP1"
        Me.numVelocitySP1.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP1.TabIndex = 26
        Me.numVelocitySP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP0
        '
        Me.numVelocitySP0.Location = New System.Drawing.Point(353, 56)
        Me.numVelocitySP0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP0.Name = "numVelocitySP0"
        Me.numVelocitySP0.Size = New System.Drawing.Size(57, 20)
        Me.numVelocitySP0.TabIndex = 25
        Me.numVelocitySP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(140, 17)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 13)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Position"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(20, 346)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(59, 13)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Set Point 9"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(20, 314)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 13)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Set Point 8"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 282)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 13)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "Set Point 7"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(20, 250)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(59, 13)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Set Point 6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(20, 218)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 13)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Set Point 5"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(20, 186)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Set Point 4"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 154)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 13)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Set Point 3"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(20, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Set Point 2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 90)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(59, 13)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Set Point 1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 13)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Set Point 0"
        '
        'tmrLEDs
        '
        Me.tmrLEDs.Interval = 500
        '
        'tmrSerialTimeout
        '
        Me.tmrSerialTimeout.Interval = 200
        '
        'tmrQueue
        '
        Me.tmrQueue.Interval = 200
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'tmrSerialError
        '
        Me.tmrSerialError.Interval = 500
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = Application.StartupPath & "/Motor Setup GS Help.chm"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 462)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contoso Motor Setup   v2.0"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.Connection.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.gboxNewBaud.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gboxAddress.ResumeLayout(False)
        Me.gboxAddress.PerformLayout()
        CType(Me.NumAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxSelectMotor.ResumeLayout(False)
        Me.gboxSelectMotor.PerformLayout()
        Me.gboxTestConnection.ResumeLayout(False)
        Me.gboxTestConnection.PerformLayout()
        Me.gboxSerialPort.ResumeLayout(False)
        Me.gboxSerialPort.PerformLayout()
        Me.MotorTest.ResumeLayout(False)
        Me.gboxRunSP.ResumeLayout(False)
        Me.gboxRunSP.PerformLayout()
        Me.gboxInitHome.ResumeLayout(False)
        Me.gboxStop.ResumeLayout(False)
        Me.gboxMotorStatus.ResumeLayout(False)
        Me.gboxMotorStatus.PerformLayout()
        Me.panelTest.ResumeLayout(False)
        Me.panelTest.PerformLayout()
        Me.gboxControlMode.ResumeLayout(False)
        Me.gboxControlMode.PerformLayout()
        Me.gboxForceOutputs.ResumeLayout(False)
        Me.gboxForceOutputs.PerformLayout()
        Me.gboxInputStatus.ResumeLayout(False)
        Me.gboxInputStatus.PerformLayout()
        Me.Configure.ResumeLayout(False)
        Me.Configure.PerformLayout()
        Me.gboxMsteps.ResumeLayout(False)
        Me.gboxMsteps.PerformLayout()
        CType(Me.DataTableMotorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableMotorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataMotor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxDefault.ResumeLayout(False)
        Me.gboxDefault.PerformLayout()
        Me.gboxParameters.ResumeLayout(False)
        Me.gboxParameters.PerformLayout()
        CType(Me.numGlobalAcceleration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGlobalVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInitLoadError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLoadThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEncoderCPR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHoldCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRunCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxDirection.ResumeLayout(False)
        Me.gboxDirection.PerformLayout()
        Me.InOutputs.ResumeLayout(False)
        Me.InOutputs.PerformLayout()
        Me.gboxHomeTo.ResumeLayout(False)
        Me.gboxHomeTo.PerformLayout()
        Me.gboxIO.ResumeLayout(False)
        Me.gboxIO.PerformLayout()
        CType(Me.numOutput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOutput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEncoder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.SetPoints.ResumeLayout(False)
        Me.gboxSetPoints.ResumeLayout(False)
        Me.gboxSetPoints.PerformLayout()
        CType(Me.numAccelSP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigureDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
