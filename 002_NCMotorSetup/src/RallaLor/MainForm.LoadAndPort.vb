' Startup and serial-port handling for the motor setup form. On load it turns off the cross-thread
' check, finds serial ports, binds status labels to the shared MotorGSdata object, loads the motor
' list from Motors.xml and restores the saved port and baud. The open/close button switches the
' port and the polling and LED timers and enables or disables the control groups to match.
' Changing tabs starts or stops the queue timer and fetches that page's settings from the motor.
' Timer ticks and the Invoke-based helpers repaint the Tx/Rx LEDs and show serial errors.
Option Strict On
Option Explicit On

Imports System
Imports System.Drawing
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Namespace RallaLor
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared state for the form: the bindings read from it, and this file sets SelectMotor,
    ''' MotorsOnLine, CurrentPage and TxOK, clears TxQueue and reads SerialError. It must already
    ''' hold an object when SetBindings runs, or the bindings fail.
    ''' </summary>
    Public WithEvents MotorGSdata As Configure_Data

    ''' <summary>
    ''' Bindings are kept in fields so each label's link to a MotorGSdata property stays reachable
    ''' after SetBindings.
    ''' </summary>
    Private WithEvents bPosition As Binding
    Private WithEvents bVelocity As Binding
    Private WithEvents bRPM As Binding
    Private WithEvents bInput1 As Binding
    Private WithEvents bInput2 As Binding
    Private WithEvents bInput3 As Binding
    Private WithEvents bInput4 As Binding
    Private WithEvents blblMoving As Binding
    Private WithEvents bReady As Binding
    Private WithEvents bHomed As Binding
    Private WithEvents bPosError As Binding
    Private WithEvents bNotInit As Binding
    Private WithEvents blblMotorStatus As Binding
    Private WithEvents bAbsolutePos As Binding

    Private Sub MainForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread access check, so other threads can set control properties
        ' directly without raising an exception.
        Form.CheckForIllegalCrossThreadCalls = False

        ' Starts with only port and baud selection usable, because no port is open yet.
        DisablePort()

        ' ReadLine and WriteLine on the port use a carriage return as the line terminator.
        SerialPort1.NewLine = vbCr          'Set New Line character
        GetComPorts()                       'Get com ports

        SetBindings()
        LoadRadioButtons()

        'Init position number to -1 for the initial position param for querying a motor that isn't communicating
        MotorGSdata.SelectMotor = -1
        ' No motor is selected yet and none is counted as online until a connection test runs.
        MotorGSdata.MotorsOnLine = 0

        FindSettings()

        ' Selecting the saved baud raises cboxBaud_SelectedIndexChanged, which sets
        ' SerialPort1.BaudRate. It matches only if the list holds an item equal to the stored
        ' string, such as "19200" saved by btnComPort_Click.
        If cboxBaud.Items.Contains(My.Settings.Baud) Then
            cboxBaud.SelectedItem = My.Settings.Baud
        End If
    End Sub

    ''' <summary>
    ''' Loads Motors.xml from DataPath into DataMotor and lists the first column of each row of the
    ''' first table in cboxMotors.
    ''' </summary>
    Private Sub FindSettings()
        If IO.File.Exists(DataPath) = False Then
            MsgBox("Cannot find Motors.xml", MsgBoxStyle.Critical, "File Not Found")
            ' Application.Exit does not stop the running method, so Exit Sub is needed to skip
            ' ReadXml on a missing file.
            Application.Exit()
            Exit Sub
        End If

        Me.DataMotor.ReadXml(DataPath)

        For i = 0 To Me.DataMotor.Tables(0).Rows.Count - 1
            cboxMotors.Items.Add(Me.DataMotor.Tables(0).Rows(i).Item(0).ToString)
        Next
        ' If the first table has no rows, setting index 0 throws and the rest of MainForm_Load
        ' does not run.
        cboxMotors.SelectedIndex = 0
    End Sub

    Private Sub btnExit_Click(sender As Object, e As System.EventArgs) Handles btnExit.Click
        'Quits the program
        Application.Exit()
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As System.EventArgs) Handles btnHelp.Click
        'shows the help files
        Help.ShowHelp(Me, Application.StartupPath & "/Motor Setup GS Help.chm")
    End Sub

    ''' <summary>
    ''' CurrentPage is recorded even while the port is closed. Timers and motor queries change only
    ''' when the port is open.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            MotorGSdata.CurrentPage = TabControl.SelectedIndex

            If SerialPort1.IsOpen Then

                Select Case TabControl.SelectedIndex
                    Case 0
                        tmrQueue.Enabled = False
                    Case 1
                        ' Only page 1 polls through tmrQueue. Pages 2 to 4 stop it and read their
                        ' settings from the motor once, when the page is shown.
                        tmrQueue.Enabled = True
                    Case 2
                        tmrQueue.Enabled = False
                        GetMotorSettings()
                    Case 3
                        tmrQueue.Enabled = False
                        GetIOsettings()
                    Case 4
                        tmrQueue.Enabled = False
                        GetSetPointSettings()
                End Select

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Page Change")
        End Try
    End Sub

    ''' <summary>
    ''' When called from another thread, the method calls itself again on the UI thread through
    ''' Invoke and waits for it to finish.
    ''' </summary>
    Private Sub SetMotorCount(ByVal text As String)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.lblMotorsConnected.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetMotorCount)
            Me.Invoke(d, New Object() {text})
        Else
            lblMotorsConnected.Text = text
        End If
    End Sub

    ''' <summary>
    ''' Marshals through StatusStrip1, the strip that holds lblTx, when called off the UI thread.
    ''' </summary>
    Private Sub SetTXLed(ByVal LEDcolor As Color)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.StatusStrip1.InvokeRequired Then
            Dim d As New SetLed(AddressOf SetTXLed)
            StatusStrip1.Invoke(d, New Object() {LEDcolor})
        Else
            lblTx.BackColor = LEDcolor
        End If
    End Sub

    ''' <summary>
    ''' Each property name must exist on Configure_Data. The first missing name throws, and the Try
    ''' skips every binding after it. Text bindings show the value as a string; BackColor bindings
    ''' need Color values.
    ''' </summary>
    Private Sub SetBindings()
        'controls that will show update via data binding
        Try

            'Motor GUI Screen screen
            bAbsolutePos = New Binding("Text", MotorGSdata, "ABS_POS")
            lblAbsolutePosition.DataBindings.Add(bAbsolutePos)

            bPosition = New Binding("Text", MotorGSdata, "Position")
            lblMotorPosition.DataBindings.Add(bPosition)

            bVelocity = New Binding("Text", MotorGSdata, "Velocity")
            lblVelocity.DataBindings.Add(bVelocity)

            bRPM = New Binding("Text", MotorGSdata, "RPM")
            lblRPM.DataBindings.Add(bRPM)

            bInput1 = New Binding("Text", MotorGSdata, "Input1")
            lblInputValue1.DataBindings.Add(bInput1)

            bInput2 = New Binding("Text", MotorGSdata, "Input2")
            lblInputValue2.DataBindings.Add(bInput2)

            bInput3 = New Binding("Text", MotorGSdata, "Input3")
            lblInputValue3.DataBindings.Add(bInput3)

            bInput4 = New Binding("Text", MotorGSdata, "Input4")
            lblInputValue4.DataBindings.Add(bInput4)

            blblMoving = New Binding("BackColor", MotorGSdata, "MotorActivity")
            lblMoving.DataBindings.Add(blblMoving)

            bReady = New Binding("BackColor", MotorGSdata, "Ready")
            lblReady.DataBindings.Add(bReady)

            bHomed = New Binding("BackColor", MotorGSdata, "Homed")
            lblHomed.DataBindings.Add(bHomed)

            bPosError = New Binding("BackColor", MotorGSdata, "PosError")
            lblPosError.DataBindings.Add(bPosError)

            bNotInit = New Binding("BackColor", MotorGSdata, "NotInitialised")
            lblNotInit.DataBindings.Add(bNotInit)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Bindings")
        End Try
    End Sub

    Private Sub btnComPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComPort.Click
        'opens serial port

        Try
            If SerialPort1.IsOpen() Then
                ' When closing, the pending queue is cleared and polling is stopped before Close,
                ' so no queued command goes to a closed port.
                MotorGSdata.TxQueue.Clear()
                tmrComPoll.Enabled = False
                SerialPort1.Close()
                tmrLEDs.Enabled = False
                btnComPort.Text = "Open Serial Port"
                DisablePort()
                lblComPort.Text = "Serial Port Closed"
                lblMotorSelected.Text = "No Motor Selected"
                lblUserPrompt.Text = "Select a Serial Port and press Open Serial Port Button"
                lblUserPrompt.Visible = True
            Else
                ' If Open fails, execution jumps to Catch before EnablePort and the settings save,
                ' so the controls stay disabled and the stored port is unchanged.
                SerialPort1.Open()
                btnComPort.Text = "Close Serial Port"
                tmrLEDs.Enabled = True
                lblComPort.Text = SerialPort1.PortName & " Open"
                EnablePort()
                ' The port and baud are saved only after a successful open, so only a working
                ' combination is restored next time.
                My.Settings.Port1 = SerialPort1.PortName
                My.Settings.Baud = CStr(SerialPort1.BaudRate)
                tmrComPoll.Enabled = True
                lblUserPrompt.Text = "Press Test Connection button"
            End If
            ' Both branches reset the LEDs to dark green.
            lblRx.BackColor = Color.DarkGreen
            lblTx.BackColor = Color.DarkGreen

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Serial Port Open/Close")
        End Try
    End Sub

    Private Sub cboxPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPorts.SelectedIndexChanged
        'select serial port
        Try
            Dim portname As String = CStr(cboxPorts.SelectedItem)
            ' This can't happen on an open port because EnablePort disables cboxPorts.
            SerialPort1.PortName = portname
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Select Com Port")
        End Try
    End Sub

    Private Sub cboxBaud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBaud.SelectedIndexChanged
        ' The list index maps to a rate; for example, index 2 sets 38400. Any other index leaves
        ' BaudRate unchanged.
        Select Case cboxBaud.SelectedIndex
            Case 0      '9600
                SerialPort1.BaudRate = 9600
            Case 1      '19200
                SerialPort1.BaudRate = 19200
            Case 2      '38400
                SerialPort1.BaudRate = 38400
            Case 3      '57600
                SerialPort1.BaudRate = 57600
            Case 4      '115200
                SerialPort1.BaudRate = 115200
        End Select
    End Sub

    ''' <summary>
    ''' gboxSelectMotor, gboxNewBaud and btnSaveConfigToFile are not enabled here, so they stay
    ''' disabled after the port opens.
    ''' </summary>
    Private Sub EnablePort()
        'enables correct controls

        gboxTestConnection.Enabled = True
        cboxPorts.Enabled = False
        cboxBaud.Enabled = False
        gboxInputStatus.Enabled = True
        gboxForceOutputs.Enabled = True
        gboxHomeTo.Enabled = True
        gboxControlMode.Enabled = True
        gboxStop.Enabled = True
        gboxInitHome.Enabled = True
        panelTest.Enabled = True
        gboxRunSP.Enabled = True

        gboxParameters.Enabled = True
        gboxDirection.Enabled = True
        btnUpdateSettings.Enabled = True
        gboxAddress.Enabled = True
        gboxDefault.Enabled = True

        gboxIO.Enabled = True
        btnIOsend.Enabled = True

        gboxSetPoints.Enabled = True
        btnUpdateSetPoints.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears every group that sends to the motor and re-enables port and baud choice, so settings
    ''' can change only while the port is closed.
    ''' </summary>
    Private Sub DisablePort()
        'disables controls
        gboxTestConnection.Enabled = False
        gboxSelectMotor.Enabled = False
        gboxAddress.Enabled = False
        btnSaveConfigToFile.Enabled = False
        cboxBaud.Enabled = True
        cboxPorts.Enabled = True
        gboxNewBaud.Enabled = False
        gboxInputStatus.Enabled = False
        gboxForceOutputs.Enabled = False
        gboxHomeTo.Enabled = False
        gboxControlMode.Enabled = False
        gboxStop.Enabled = False
        gboxInitHome.Enabled = False
        panelTest.Enabled = False
        gboxRunSP.Enabled = False

        gboxParameters.Enabled = False
        gboxDirection.Enabled = False
        btnUpdateSettings.Enabled = False
        gboxDefault.Enabled = False

        gboxIO.Enabled = False
        btnIOsend.Enabled = False

        gboxSetPoints.Enabled = False
        btnUpdateSetPoints.Enabled = False
    End Sub

    Private Sub GetComPorts()
        'get serial com ports

        Try
            Dim myport As String
            Dim counter As Integer
            ' Starting at -1 means counter ends at -1 when no port names are found. For example,
            ' two ports leave it at 1.
            counter = -1
            cboxPorts.Items.Clear()
            For Each myport In My.Computer.Ports.SerialPortNames
                cboxPorts.Items.Add(myport)
                counter = counter + 1
            Next
            If cboxPorts.Items.Contains(My.Settings.Port1) Then
                ' Selecting the saved port raises cboxPorts_SelectedIndexChanged, which sets
                ' SerialPort1.PortName.
                cboxPorts.SelectedItem = My.Settings.Port1
            End If

            If counter = -1 Then
                MsgBox("No Serial Port Found", MsgBoxStyle.Critical, "Pressure Control")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Com Ports")
        End Try
    End Sub

    Private Sub tmrLEDs_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLEDs.Tick
        'toggles tx led
        lblTx.BackColor = Color.ForestGreen
        If lblRx.BackColor <> Color.Red Then
            lblRx.BackColor = Color.ForestGreen
        End If
    End Sub

    Private Sub tmrSerialTimeout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSerialTimeout.Tick
        'serial timeout, set serial errror to true
        tmrSerialError.Enabled = True
        MotorGSdata.TxOK = True
    End Sub

    Private Sub tmrSerialError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSerialError.Tick
        'set rx led to red, show serial error

        lblRx.BackColor = Color.Red
        ' Repaints the Rx LED red on every tick while the timer runs, overriding tmrLEDs, and
        ' shows the current SerialError text.
        lblComError.Text = MotorGSdata.SerialError
    End Sub

    ''' <summary>
    ''' Works the same way as SetTXLed, but for the Rx LED.
    ''' </summary>
    Private Sub SetRxLED(ByVal LEDcolor As Color)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.StatusStrip1.InvokeRequired Then
            Dim d As New SetLed(AddressOf SetRxLED)
            StatusStrip1.Invoke(d, New Object() {LEDcolor})
        Else
            lblRx.BackColor = LEDcolor
        End If
    End Sub

End Class
End Namespace
