Namespace NC_Motor_Setup
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblComPort = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTx = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblRx = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblMotorSelected = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblComError = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.Connection = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblUserPrompt = New System.Windows.Forms.Label
        Me.gboxNewBaud = New System.Windows.Forms.GroupBox
        Me.btnNewBaud = New System.Windows.Forms.Button
        Me.cboxNewBaud = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnSaveConfigToFile = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.gboxSelectMotor = New System.Windows.Forms.GroupBox
        Me.rbMotor15 = New System.Windows.Forms.RadioButton
        Me.rbMotor14 = New System.Windows.Forms.RadioButton
        Me.rbMotor13 = New System.Windows.Forms.RadioButton
        Me.rbMotor12 = New System.Windows.Forms.RadioButton
        Me.rbMotor11 = New System.Windows.Forms.RadioButton
        Me.rbMotor10 = New System.Windows.Forms.RadioButton
        Me.rbMotor9 = New System.Windows.Forms.RadioButton
        Me.rbMotor8 = New System.Windows.Forms.RadioButton
        Me.rbMotor7 = New System.Windows.Forms.RadioButton
        Me.rbMotor6 = New System.Windows.Forms.RadioButton
        Me.rbMotor5 = New System.Windows.Forms.RadioButton
        Me.rbMotor4 = New System.Windows.Forms.RadioButton
        Me.rbMotor3 = New System.Windows.Forms.RadioButton
        Me.rbMotor2 = New System.Windows.Forms.RadioButton
        Me.rbMotor1 = New System.Windows.Forms.RadioButton
        Me.gboxTestConnection = New System.Windows.Forms.GroupBox
        Me.lblMotorsConnected = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnTestConnection = New System.Windows.Forms.Button
        Me.gboxSerialPort = New System.Windows.Forms.GroupBox
        Me.cboxBaud = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cboxPorts = New System.Windows.Forms.ComboBox
        Me.btnComPort = New System.Windows.Forms.Button
        Me.MotorTest = New System.Windows.Forms.TabPage
        Me.gboxRunSP = New System.Windows.Forms.GroupBox
        Me.rbSP9 = New System.Windows.Forms.RadioButton
        Me.rbSP8 = New System.Windows.Forms.RadioButton
        Me.rbSP7 = New System.Windows.Forms.RadioButton
        Me.rbSP6 = New System.Windows.Forms.RadioButton
        Me.rbSP5 = New System.Windows.Forms.RadioButton
        Me.rbSP4 = New System.Windows.Forms.RadioButton
        Me.rbSP3 = New System.Windows.Forms.RadioButton
        Me.rbSP2 = New System.Windows.Forms.RadioButton
        Me.rbSP1 = New System.Windows.Forms.RadioButton
        Me.rbSP0 = New System.Windows.Forms.RadioButton
        Me.gboxInitHome = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.cBoxHome = New System.Windows.Forms.ComboBox
        Me.btnHome = New System.Windows.Forms.Button
        Me.btnInitialize = New System.Windows.Forms.Button
        Me.gboxStop = New System.Windows.Forms.GroupBox
        Me.btnHardStop = New System.Windows.Forms.Button
        Me.btnSoftStop = New System.Windows.Forms.Button
        Me.gboxMotorStatus = New System.Windows.Forms.GroupBox
        Me.lblNotInit = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblPosError = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblHomed = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblReady = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblMoving = New System.Windows.Forms.Label
        Me.panelTest = New System.Windows.Forms.Panel
        Me.lblAbsolutePosition = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblRPM = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblVelocity = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblMotorPosition = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblMotorPosSet = New System.Windows.Forms.Label
        Me.tboxVelocitySet = New System.Windows.Forms.TextBox
        Me.tboxAccelSet = New System.Windows.Forms.TextBox
        Me.tboxMotorPosSet = New System.Windows.Forms.TextBox
        Me.gboxControlMode = New System.Windows.Forms.GroupBox
        Me.rbAbsolute = New System.Windows.Forms.RadioButton
        Me.rbVelocity = New System.Windows.Forms.RadioButton
        Me.rbPosition = New System.Windows.Forms.RadioButton
        Me.gboxForceOutputs = New System.Windows.Forms.GroupBox
        Me.ckboxOutput2 = New System.Windows.Forms.CheckBox
        Me.ckboxOutput1 = New System.Windows.Forms.CheckBox
        Me.gboxInputStatus = New System.Windows.Forms.GroupBox
        Me.ckboxScanInputs = New System.Windows.Forms.CheckBox
        Me.lblInputValue4 = New System.Windows.Forms.Label
        Me.lblInputValue3 = New System.Windows.Forms.Label
        Me.lblInputValue2 = New System.Windows.Forms.Label
        Me.lblInputValue1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Configure = New System.Windows.Forms.TabPage
        Me.lblSoftwareVersion = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.gboxMsteps = New System.Windows.Forms.GroupBox
        Me.rbMs256 = New System.Windows.Forms.RadioButton
        Me.rbMs128 = New System.Windows.Forms.RadioButton
        Me.rbMs64 = New System.Windows.Forms.RadioButton
        Me.rbMs32 = New System.Windows.Forms.RadioButton
        Me.rbMs16 = New System.Windows.Forms.RadioButton
        Me.rbMs8 = New System.Windows.Forms.RadioButton
        Me.rbMs4 = New System.Windows.Forms.RadioButton
        Me.DataTableMotorDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataTableMotorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataMotor = New RallaLor.DataMotor
        Me.gboxDefault = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.btnDefaults = New System.Windows.Forms.Button
        Me.cboxMotors = New System.Windows.Forms.ComboBox
        Me.gboxParameters = New System.Windows.Forms.GroupBox
        Me.numGlobalAcceleration = New System.Windows.Forms.NumericUpDown
        Me.numGlobalVelocity = New System.Windows.Forms.NumericUpDown
        Me.numInitLoadError = New System.Windows.Forms.NumericUpDown
        Me.numLoadThreshold = New System.Windows.Forms.NumericUpDown
        Me.numEncoderCPR = New System.Windows.Forms.NumericUpDown
        Me.numHoldCurrent = New System.Windows.Forms.NumericUpDown
        Me.numRunCurrent = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.lblGlobalAcceleration = New System.Windows.Forms.Label
        Me.lblGlobalVelocity = New System.Windows.Forms.Label
        Me.lblInitLoadError = New System.Windows.Forms.Label
        Me.lblLoadThreshold = New System.Windows.Forms.Label
        Me.lblCountsRev = New System.Windows.Forms.Label
        Me.lblHoldCurrent = New System.Windows.Forms.Label
        Me.lblRunCurrent = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.gboxDirection = New System.Windows.Forms.GroupBox
        Me.rbDir1 = New System.Windows.Forms.RadioButton
        Me.rbDir0 = New System.Windows.Forms.RadioButton
        Me.btnUpdateSettings = New System.Windows.Forms.Button
        Me.InOutputs = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.gboxIO = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.numOutput2 = New System.Windows.Forms.NumericUpDown
        Me.numOutput1 = New System.Windows.Forms.NumericUpDown
        Me.numEncoder = New System.Windows.Forms.NumericUpDown
        Me.numInput4 = New System.Windows.Forms.NumericUpDown
        Me.numInput3 = New System.Windows.Forms.NumericUpDown
        Me.numInput2 = New System.Windows.Forms.NumericUpDown
        Me.numInput1 = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblConfigOutput2 = New System.Windows.Forms.Label
        Me.lblConfigOutput1 = New System.Windows.Forms.Label
        Me.lblConfigEncoder = New System.Windows.Forms.Label
        Me.lblConfigInput4 = New System.Windows.Forms.Label
        Me.lblConfigInput3 = New System.Windows.Forms.Label
        Me.lblConfigInput2 = New System.Windows.Forms.Label
        Me.lblConfigInput1 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnIOsend = New System.Windows.Forms.Button
        Me.SetPoints = New System.Windows.Forms.TabPage
        Me.btnUpdateSetPoints = New System.Windows.Forms.Button
        Me.gboxSetPoints = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblAccelSP9 = New System.Windows.Forms.Label
        Me.lblAccelSP8 = New System.Windows.Forms.Label
        Me.lblAccelSP7 = New System.Windows.Forms.Label
        Me.lblAccelSP6 = New System.Windows.Forms.Label
        Me.lblAccelSP5 = New System.Windows.Forms.Label
        Me.lblAccelSP4 = New System.Windows.Forms.Label
        Me.lblAccelSP3 = New System.Windows.Forms.Label
        Me.lblAccelSP2 = New System.Windows.Forms.Label
        Me.lblAccelSP1 = New System.Windows.Forms.Label
        Me.lblAccelSP0 = New System.Windows.Forms.Label
        Me.numAccelSP9 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP8 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP7 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP6 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP5 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP4 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP3 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP2 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP1 = New System.Windows.Forms.NumericUpDown
        Me.numAccelSP0 = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblValueSetPoint9 = New System.Windows.Forms.Label
        Me.lblValueSetPoint8 = New System.Windows.Forms.Label
        Me.lblValueSetPoint7 = New System.Windows.Forms.Label
        Me.lblValueSetPoint6 = New System.Windows.Forms.Label
        Me.lblValueSetPoint5 = New System.Windows.Forms.Label
        Me.lblValueSetPoint4 = New System.Windows.Forms.Label
        Me.lblValueSetPoint3 = New System.Windows.Forms.Label
        Me.lblValueSetPoint2 = New System.Windows.Forms.Label
        Me.lblValueSetPoint1 = New System.Windows.Forms.Label
        Me.lblValueSetPoint0 = New System.Windows.Forms.Label
        Me.lblVelocitySP9 = New System.Windows.Forms.Label
        Me.lblVelocitySP8 = New System.Windows.Forms.Label
        Me.lblVelocitySP7 = New System.Windows.Forms.Label
        Me.lblVelocitySP6 = New System.Windows.Forms.Label
        Me.lblVelocitySP5 = New System.Windows.Forms.Label
        Me.lblVelocitySP4 = New System.Windows.Forms.Label
        Me.lblVelocitySP3 = New System.Windows.Forms.Label
        Me.lblVelocitySP2 = New System.Windows.Forms.Label
        Me.lblVelocitySP1 = New System.Windows.Forms.Label
        Me.lblVelocitySP0 = New System.Windows.Forms.Label
        Me.numValueSetPoint9 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint8 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint7 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint6 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint5 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint4 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint3 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint2 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint1 = New System.Windows.Forms.NumericUpDown
        Me.numValueSetPoint0 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP9 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP8 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP7 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP6 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP5 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP4 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP3 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP2 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP1 = New System.Windows.Forms.NumericUpDown
        Me.numVelocitySP0 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrLEDs = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSerialTimeout = New System.Windows.Forms.Timer(Me.components)
        Me.tmrComPoll = New System.Windows.Forms.Timer(Me.components)
        Me.tmrComDelay = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.tmrQueue = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tmrSerialError = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigureDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.Connection.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gboxNewBaud.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1045, 29)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblComPort
        '
        Me.lblComPort.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblComPort.Margin = New System.Windows.Forms.Padding(0, 3, 5, 2)
        Me.lblComPort.Name = "lblComPort"
        Me.lblComPort.Size = New System.Drawing.Size(123, 24)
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
        Me.lblTx.Size = New System.Drawing.Size(27, 24)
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
        Me.lblRx.Size = New System.Drawing.Size(29, 24)
        Me.lblRx.Text = "Rx"
        '
        'lblMotorSelected
        '
        Me.lblMotorSelected.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblMotorSelected.Margin = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.lblMotorSelected.Name = "lblMotorSelected"
        Me.lblMotorSelected.Size = New System.Drawing.Size(139, 24)
        Me.lblMotorSelected.Text = "No Motor Selected"
        '
        'lblComError
        '
        Me.lblComError.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblComError.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.lblComError.Name = "lblComError"
        Me.lblComError.Size = New System.Drawing.Size(110, 24)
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
        Me.TabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1045, 538)
        Me.TabControl.TabIndex = 1
        '
        'Connection
        '
        Me.Connection.BackColor = System.Drawing.Color.Transparent
        Me.Connection.Controls.Add(Me.Panel2)
        Me.Connection.Controls.Add(Me.gboxNewBaud)
        Me.Connection.Controls.Add(Me.Panel1)
        Me.Connection.Controls.Add(Me.gboxSelectMotor)
        Me.Connection.Controls.Add(Me.gboxTestConnection)
        Me.Connection.Controls.Add(Me.gboxSerialPort)
        Me.Connection.Location = New System.Drawing.Point(4, 25)
        Me.Connection.Margin = New System.Windows.Forms.Padding(4)
        Me.Connection.Name = "Connection"
        Me.Connection.Padding = New System.Windows.Forms.Padding(4)
        Me.Connection.Size = New System.Drawing.Size(1037, 509)
        Me.Connection.TabIndex = 0
        Me.Connection.Text = "Connection"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblUserPrompt)
        Me.Panel2.Location = New System.Drawing.Point(0, 367)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1039, 47)
        Me.Panel2.TabIndex = 106
        '
        'lblUserPrompt
        '
        Me.lblUserPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserPrompt.ForeColor = System.Drawing.Color.Blue
        Me.lblUserPrompt.Location = New System.Drawing.Point(25, 10)
        Me.lblUserPrompt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUserPrompt.Name = "lblUserPrompt"
        Me.lblUserPrompt.Size = New System.Drawing.Size(981, 30)
        Me.lblUserPrompt.TabIndex = 32
        Me.lblUserPrompt.Text = "Select a Serial Port, Baud Rate and press Open Serial Port Button"
        Me.lblUserPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gboxNewBaud
        '
        Me.gboxNewBaud.Controls.Add(Me.btnNewBaud)
        Me.gboxNewBaud.Controls.Add(Me.cboxNewBaud)
        Me.gboxNewBaud.Location = New System.Drawing.Point(56, 286)
        Me.gboxNewBaud.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxNewBaud.Name = "gboxNewBaud"
        Me.gboxNewBaud.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxNewBaud.Size = New System.Drawing.Size(414, 73)
        Me.gboxNewBaud.TabIndex = 105
        Me.gboxNewBaud.TabStop = False
        Me.gboxNewBaud.Text = "Change Controller Baud Rate"
        '
        'btnNewBaud
        '
        Me.btnNewBaud.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNewBaud.Location = New System.Drawing.Point(236, 23)
        Me.btnNewBaud.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNewBaud.Name = "btnNewBaud"
        Me.btnNewBaud.Size = New System.Drawing.Size(149, 37)
        Me.btnNewBaud.TabIndex = 108
        Me.btnNewBaud.Text = "Change Baud Rate"
        Me.btnNewBaud.UseVisualStyleBackColor = True
        '
        'cboxNewBaud
        '
        Me.cboxNewBaud.FormattingEnabled = True
        Me.cboxNewBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cboxNewBaud.Location = New System.Drawing.Point(31, 23)
        Me.cboxNewBaud.Margin = New System.Windows.Forms.Padding(4)
        Me.cboxNewBaud.Name = "cboxNewBaud"
        Me.cboxNewBaud.Size = New System.Drawing.Size(132, 24)
        Me.cboxNewBaud.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.cboxNewBaud, "Available Com ports")
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.btnSaveConfigToFile)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Location = New System.Drawing.Point(0, 416)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1039, 89)
        Me.Panel1.TabIndex = 27
        '
        'btnHelp
        '
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Location = New System.Drawing.Point(875, 22)
        Me.btnHelp.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(133, 49)
        Me.btnHelp.TabIndex = 30
        Me.btnHelp.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.btnHelp, "view help file")
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnSaveConfigToFile
        '
        Me.btnSaveConfigToFile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveConfigToFile.Location = New System.Drawing.Point(659, 22)
        Me.btnSaveConfigToFile.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveConfigToFile.Name = "btnSaveConfigToFile"
        Me.btnSaveConfigToFile.Size = New System.Drawing.Size(133, 49)
        Me.btnSaveConfigToFile.TabIndex = 29
        Me.btnSaveConfigToFile.Text = "Save Settings to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "File"
        Me.ToolTip1.SetToolTip(Me.btnSaveConfigToFile, "Write configuration parameters to text file")
        Me.btnSaveConfigToFile.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExit.Location = New System.Drawing.Point(27, 22)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(133, 49)
        Me.btnExit.TabIndex = 28
        Me.btnExit.Text = "Exit Program"
        Me.btnExit.UseVisualStyleBackColor = True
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
        Me.gboxSelectMotor.Location = New System.Drawing.Point(761, 54)
        Me.gboxSelectMotor.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxSelectMotor.Name = "gboxSelectMotor"
        Me.gboxSelectMotor.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxSelectMotor.Size = New System.Drawing.Size(232, 287)
        Me.gboxSelectMotor.TabIndex = 3
        Me.gboxSelectMotor.TabStop = False
        Me.gboxSelectMotor.Text = "Select Motor To Test"
        '
        'rbMotor15
        '
        Me.rbMotor15.AutoSize = True
        Me.rbMotor15.Location = New System.Drawing.Point(131, 226)
        Me.rbMotor15.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor15.Name = "rbMotor15"
        Me.rbMotor15.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor15.TabIndex = 19
        Me.rbMotor15.TabStop = True
        Me.rbMotor15.Text = "Motor 15"
        Me.rbMotor15.UseVisualStyleBackColor = True
        '
        'rbMotor14
        '
        Me.rbMotor14.AutoSize = True
        Me.rbMotor14.Location = New System.Drawing.Point(131, 194)
        Me.rbMotor14.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor14.Name = "rbMotor14"
        Me.rbMotor14.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor14.TabIndex = 18
        Me.rbMotor14.TabStop = True
        Me.rbMotor14.Text = "Motor 14"
        Me.rbMotor14.UseVisualStyleBackColor = True
        '
        'rbMotor13
        '
        Me.rbMotor13.AutoSize = True
        Me.rbMotor13.Location = New System.Drawing.Point(131, 162)
        Me.rbMotor13.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor13.Name = "rbMotor13"
        Me.rbMotor13.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor13.TabIndex = 17
        Me.rbMotor13.TabStop = True
        Me.rbMotor13.Text = "Motor 13"
        Me.rbMotor13.UseVisualStyleBackColor = True
        '
        'rbMotor12
        '
        Me.rbMotor12.AutoSize = True
        Me.rbMotor12.Location = New System.Drawing.Point(131, 130)
        Me.rbMotor12.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor12.Name = "rbMotor12"
        Me.rbMotor12.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor12.TabIndex = 16
        Me.rbMotor12.TabStop = True
        Me.rbMotor12.Text = "Motor 12"
        Me.rbMotor12.UseVisualStyleBackColor = True
        '
        'rbMotor11
        '
        Me.rbMotor11.AutoSize = True
        Me.rbMotor11.Location = New System.Drawing.Point(131, 98)
        Me.rbMotor11.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor11.Name = "rbMotor11"
        Me.rbMotor11.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor11.TabIndex = 15
        Me.rbMotor11.TabStop = True
        Me.rbMotor11.Text = "Motor 11"
        Me.rbMotor11.UseVisualStyleBackColor = True
        '
        'rbMotor10
        '
        Me.rbMotor10.AutoSize = True
        Me.rbMotor10.Location = New System.Drawing.Point(131, 66)
        Me.rbMotor10.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor10.Name = "rbMotor10"
        Me.rbMotor10.Size = New System.Drawing.Size(85, 21)
        Me.rbMotor10.TabIndex = 14
        Me.rbMotor10.TabStop = True
        Me.rbMotor10.Text = "Motor 10"
        Me.rbMotor10.UseVisualStyleBackColor = True
        '
        'rbMotor9
        '
        Me.rbMotor9.AutoSize = True
        Me.rbMotor9.Location = New System.Drawing.Point(131, 34)
        Me.rbMotor9.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor9.Name = "rbMotor9"
        Me.rbMotor9.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor9.TabIndex = 13
        Me.rbMotor9.TabStop = True
        Me.rbMotor9.Text = "Motor 9"
        Me.rbMotor9.UseVisualStyleBackColor = True
        '
        'rbMotor8
        '
        Me.rbMotor8.AutoSize = True
        Me.rbMotor8.Location = New System.Drawing.Point(24, 258)
        Me.rbMotor8.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor8.Name = "rbMotor8"
        Me.rbMotor8.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor8.TabIndex = 12
        Me.rbMotor8.TabStop = True
        Me.rbMotor8.Text = "Motor 8"
        Me.rbMotor8.UseVisualStyleBackColor = True
        '
        'rbMotor7
        '
        Me.rbMotor7.AutoSize = True
        Me.rbMotor7.Location = New System.Drawing.Point(24, 226)
        Me.rbMotor7.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor7.Name = "rbMotor7"
        Me.rbMotor7.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor7.TabIndex = 11
        Me.rbMotor7.TabStop = True
        Me.rbMotor7.Text = "Motor 7"
        Me.rbMotor7.UseVisualStyleBackColor = True
        '
        'rbMotor6
        '
        Me.rbMotor6.AutoSize = True
        Me.rbMotor6.Location = New System.Drawing.Point(24, 194)
        Me.rbMotor6.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor6.Name = "rbMotor6"
        Me.rbMotor6.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor6.TabIndex = 10
        Me.rbMotor6.TabStop = True
        Me.rbMotor6.Text = "Motor 6"
        Me.rbMotor6.UseVisualStyleBackColor = True
        '
        'rbMotor5
        '
        Me.rbMotor5.AutoSize = True
        Me.rbMotor5.Location = New System.Drawing.Point(24, 162)
        Me.rbMotor5.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor5.Name = "rbMotor5"
        Me.rbMotor5.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor5.TabIndex = 9
        Me.rbMotor5.TabStop = True
        Me.rbMotor5.Text = "Motor 5"
        Me.rbMotor5.UseVisualStyleBackColor = True
        '
        'rbMotor4
        '
        Me.rbMotor4.AutoSize = True
        Me.rbMotor4.Location = New System.Drawing.Point(24, 130)
        Me.rbMotor4.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor4.Name = "rbMotor4"
        Me.rbMotor4.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor4.TabIndex = 8
        Me.rbMotor4.TabStop = True
        Me.rbMotor4.Text = "Motor 4"
        Me.rbMotor4.UseVisualStyleBackColor = True
        '
        'rbMotor3
        '
        Me.rbMotor3.AutoSize = True
        Me.rbMotor3.Location = New System.Drawing.Point(24, 98)
        Me.rbMotor3.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor3.Name = "rbMotor3"
        Me.rbMotor3.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor3.TabIndex = 7
        Me.rbMotor3.TabStop = True
        Me.rbMotor3.Text = "Motor 3"
        Me.rbMotor3.UseVisualStyleBackColor = True
        '
        'rbMotor2
        '
        Me.rbMotor2.AutoSize = True
        Me.rbMotor2.Location = New System.Drawing.Point(24, 66)
        Me.rbMotor2.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor2.Name = "rbMotor2"
        Me.rbMotor2.Size = New System.Drawing.Size(77, 21)
        Me.rbMotor2.TabIndex = 6
        Me.rbMotor2.TabStop = True
        Me.rbMotor2.Text = "Motor 2"
        Me.rbMotor2.UseVisualStyleBackColor = True
        '
        'rbMotor1
        '
        Me.rbMotor1.AutoSize = True
        Me.rbMotor1.Location = New System.Drawing.Point(24, 34)
        Me.rbMotor1.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMotor1.Name = "rbMotor1"
        Me.rbMotor1.Size = New System.Drawing.Size(77, 21)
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
        Me.gboxTestConnection.Location = New System.Drawing.Point(402, 54)
        Me.gboxTestConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxTestConnection.Name = "gboxTestConnection"
        Me.gboxTestConnection.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxTestConnection.Size = New System.Drawing.Size(200, 150)
        Me.gboxTestConnection.TabIndex = 1
        Me.gboxTestConnection.TabStop = False
        Me.gboxTestConnection.Text = "Test Connection"
        '
        'lblMotorsConnected
        '
        Me.lblMotorsConnected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMotorsConnected.Location = New System.Drawing.Point(155, 110)
        Me.lblMotorsConnected.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMotorsConnected.Name = "lblMotorsConnected"
        Me.lblMotorsConnected.Size = New System.Drawing.Size(27, 18)
        Me.lblMotorsConnected.TabIndex = 8
        Me.lblMotorsConnected.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblMotorsConnected, "Number of motors found connected during Test Connection search")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 110)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Motors Connected"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTestConnection
        '
        Me.btnTestConnection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTestConnection.Location = New System.Drawing.Point(27, 34)
        Me.btnTestConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestConnection.Name = "btnTestConnection"
        Me.btnTestConnection.Size = New System.Drawing.Size(133, 37)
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
        Me.gboxSerialPort.Location = New System.Drawing.Point(56, 54)
        Me.gboxSerialPort.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxSerialPort.Name = "gboxSerialPort"
        Me.gboxSerialPort.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxSerialPort.Size = New System.Drawing.Size(187, 215)
        Me.gboxSerialPort.TabIndex = 0
        Me.gboxSerialPort.TabStop = False
        Me.gboxSerialPort.Text = "Serial Port"
        '
        'cboxBaud
        '
        Me.cboxBaud.FormattingEnabled = True
        Me.cboxBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cboxBaud.Location = New System.Drawing.Point(27, 174)
        Me.cboxBaud.Margin = New System.Windows.Forms.Padding(4)
        Me.cboxBaud.Name = "cboxBaud"
        Me.cboxBaud.Size = New System.Drawing.Size(132, 24)
        Me.cboxBaud.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.cboxBaud, "Available Com ports")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(25, 154)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 17)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Baud Rate"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 90)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 17)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "Serial Ports"
        '
        'cboxPorts
        '
        Me.cboxPorts.FormattingEnabled = True
        Me.cboxPorts.Location = New System.Drawing.Point(27, 110)
        Me.cboxPorts.Margin = New System.Windows.Forms.Padding(4)
        Me.cboxPorts.Name = "cboxPorts"
        Me.cboxPorts.Size = New System.Drawing.Size(132, 24)
        Me.cboxPorts.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboxPorts, "Available Com ports")
        '
        'btnComPort
        '
        Me.btnComPort.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnComPort.Location = New System.Drawing.Point(27, 34)
        Me.btnComPort.Margin = New System.Windows.Forms.Padding(4)
        Me.btnComPort.Name = "btnComPort"
        Me.btnComPort.Size = New System.Drawing.Size(133, 37)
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
        Me.MotorTest.Location = New System.Drawing.Point(4, 25)
        Me.MotorTest.Margin = New System.Windows.Forms.Padding(4)
        Me.MotorTest.Name = "MotorTest"
        Me.MotorTest.Padding = New System.Windows.Forms.Padding(4)
        Me.MotorTest.Size = New System.Drawing.Size(1037, 509)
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
        Me.gboxRunSP.Location = New System.Drawing.Point(215, 280)
        Me.gboxRunSP.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxRunSP.Name = "gboxRunSP"
        Me.gboxRunSP.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxRunSP.Size = New System.Drawing.Size(168, 187)
        Me.gboxRunSP.TabIndex = 30
        Me.gboxRunSP.TabStop = False
        Me.gboxRunSP.Text = "Run Set Point"
        '
        'rbSP9
        '
        Me.rbSP9.AutoSize = True
        Me.rbSP9.Location = New System.Drawing.Point(93, 159)
        Me.rbSP9.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP9.Name = "rbSP9"
        Me.rbSP9.Size = New System.Drawing.Size(55, 21)
        Me.rbSP9.TabIndex = 10
        Me.rbSP9.TabStop = True
        Me.rbSP9.Text = "SP9"
        Me.rbSP9.UseVisualStyleBackColor = True
        '
        'rbSP8
        '
        Me.rbSP8.AutoSize = True
        Me.rbSP8.Location = New System.Drawing.Point(93, 126)
        Me.rbSP8.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP8.Name = "rbSP8"
        Me.rbSP8.Size = New System.Drawing.Size(55, 21)
        Me.rbSP8.TabIndex = 9
        Me.rbSP8.TabStop = True
        Me.rbSP8.Text = "SP8"
        Me.rbSP8.UseVisualStyleBackColor = True
        '
        'rbSP7
        '
        Me.rbSP7.AutoSize = True
        Me.rbSP7.Location = New System.Drawing.Point(93, 94)
        Me.rbSP7.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP7.Name = "rbSP7"
        Me.rbSP7.Size = New System.Drawing.Size(55, 21)
        Me.rbSP7.TabIndex = 8
        Me.rbSP7.TabStop = True
        Me.rbSP7.Text = "SP7"
        Me.rbSP7.UseVisualStyleBackColor = True
        '
        'rbSP6
        '
        Me.rbSP6.AutoSize = True
        Me.rbSP6.Location = New System.Drawing.Point(93, 62)
        Me.rbSP6.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP6.Name = "rbSP6"
        Me.rbSP6.Size = New System.Drawing.Size(55, 21)
        Me.rbSP6.TabIndex = 7
        Me.rbSP6.TabStop = True
        Me.rbSP6.Text = "SP6"
        Me.rbSP6.UseVisualStyleBackColor = True
        '
        'rbSP5
        '
        Me.rbSP5.AutoSize = True
        Me.rbSP5.Location = New System.Drawing.Point(93, 32)
        Me.rbSP5.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP5.Name = "rbSP5"
        Me.rbSP5.Size = New System.Drawing.Size(55, 21)
        Me.rbSP5.TabIndex = 6
        Me.rbSP5.TabStop = True
        Me.rbSP5.Text = "SP5"
        Me.rbSP5.UseVisualStyleBackColor = True
        '
        'rbSP4
        '
        Me.rbSP4.AutoSize = True
        Me.rbSP4.Location = New System.Drawing.Point(17, 159)
        Me.rbSP4.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP4.Name = "rbSP4"
        Me.rbSP4.Size = New System.Drawing.Size(55, 21)
        Me.rbSP4.TabIndex = 5
        Me.rbSP4.TabStop = True
        Me.rbSP4.Text = "SP4"
        Me.rbSP4.UseVisualStyleBackColor = True
        '
        'rbSP3
        '
        Me.rbSP3.AutoSize = True
        Me.rbSP3.Location = New System.Drawing.Point(17, 126)
        Me.rbSP3.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP3.Name = "rbSP3"
        Me.rbSP3.Size = New System.Drawing.Size(55, 21)
        Me.rbSP3.TabIndex = 4
        Me.rbSP3.TabStop = True
        Me.rbSP3.Text = "SP3"
        Me.rbSP3.UseVisualStyleBackColor = True
        '
        'rbSP2
        '
        Me.rbSP2.AutoSize = True
        Me.rbSP2.Location = New System.Drawing.Point(17, 94)
        Me.rbSP2.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP2.Name = "rbSP2"
        Me.rbSP2.Size = New System.Drawing.Size(55, 21)
        Me.rbSP2.TabIndex = 3
        Me.rbSP2.TabStop = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
End Namespace
