' Connects the form to motors over a serial port and keeps the screen in step with the shared
' MotorGSdata object. At load it disables port-dependent controls, lists the ports and restores
' the saved port and baud, binds status labels to MotorGSdata properties, and fills the motor list
' from an XML file. Opening the port enables controls and starts timers. The connection test then
' probes addresses 1 to 15 and reads the count in MotorGSdata.MotorsOnLine. Picking a motor radio
' button records its number and reads its settings by stepping through tabs 2, 3 and 4 and back to
' 0. MotorGSdata.ConnectionTest stops the radio handlers from reading while the probe runs.
Imports System.IO
Imports System.IO.Ports

Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each binding ties a label's Text or BackColor to a named MotorGSdata property, so labels
    ''' refresh from that object rather than being set directly; all are created in SetBindings.
    ''' </summary>
    Private WithEvents bPosition As System.Windows.Forms.Binding
    Private WithEvents bVelocity As System.Windows.Forms.Binding
    Private WithEvents bRPM As System.Windows.Forms.Binding
    Private WithEvents bInput1 As System.Windows.Forms.Binding
    Private WithEvents bInput2 As System.Windows.Forms.Binding
    Private WithEvents bInput3 As System.Windows.Forms.Binding
    Private WithEvents bInput4 As System.Windows.Forms.Binding
    Private WithEvents blblMoving As System.Windows.Forms.Binding
    Private WithEvents bReady As System.Windows.Forms.Binding
    Private WithEvents bHomed As System.Windows.Forms.Binding
    Private WithEvents bPosError As System.Windows.Forms.Binding
    Private WithEvents bNotInit As System.Windows.Forms.Binding
    Private WithEvents blblMotorStatus As System.Windows.Forms.Binding
    Private WithEvents bAbsolutePos As System.Windows.Forms.Binding

    'Cross Thread calls
    Delegate Sub SetTextCallback(ByVal [text] As String)
    ''' <summary>
    ''' Matches the one-Color signature of SetTXLed and SetRxLED so each can wrap itself and
    ''' re-enter on the UI thread.
    ''' </summary>
    Delegate Sub SetLed(ByVal color As System.Drawing.Color)

    ''' <summary>
    ''' Order matters here: controls are disabled before any port exists, and ports are listed
    ''' before the saved choice is restored. Bindings and the radio-button array are set up before
    ''' anything reads or updates them.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Control.CheckForIllegalCrossThreadCalls = False
        Call DisablePort()
        ' Carriage return matches the vbCr that ends every command written in
        ' btnTestConnection_Click.
        SerialPort1.NewLine = Chr(13) 'CR 
        Call GetComPorts()
        Call SetBindings()
        Call LoadRadioButtons()
        ' -1 marks that no motor has been chosen; the connection test later resets it to 0 and a
        ' radio button sets it to 1..15.
        MotorGSdata.SelectMotor = -1
        MotorGSdata.MotorsOnLine = 0

        'Load Motors datatable
        Call FindSettings()

        ' The saved baud is selected only when it equals an existing list entry; selecting it
        ' raises cboxBaud_SelectedIndexChanged, which turns the index into SerialPort1.BaudRate.
        If cboxBaud.Items.Contains(My.Settings.Baud) Then
            cboxBaud.SelectedItem = My.Settings.Baud
        End If

    End Sub

    ''' <summary>
    ''' Reads the XML into DataMotor and adds the first column of every row of the first table to
    ''' cboxMotors. Exit Sub is needed after Application.Exit because that call returns, and the
    ''' read below would otherwise run against a missing file.
    ''' </summary>
    Private Sub FindSettings()
        'Check if Motors.xml file exists
        If Not File.Exists(DataPath) Then
            MsgBox("Cannot find Motors.xml", MsgBoxStyle.Critical, "File Not Found")
            Application.Exit()
            Exit Sub
        End If
        'Load motor names to combo box
        DataMotor.ReadXml(DataPath)

        'Loop through data rows for motor names
        For idx As Integer = 0 To DataMotor.Tables(0).Rows.Count - 1
            'extract Motor name
            cboxMotors.Items.Add(DataMotor.Tables(0).Rows(idx)(0).ToString)
        Next
        ' With zero rows, setting index 0 throws ArgumentOutOfRangeException, and neither this
        ' method nor MainForm_Load catches it.
        cboxMotors.SelectedIndex = 0
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Help.ShowHelp(Me, Application.StartupPath & "/TALNOVIO Motor Setup.chm")
    End Sub

    ''' <summary>
    ''' The page number is always stored in MotorGSdata.CurrentPage. Only while the port is open
    ''' does tmrQueue run, and then only on tab 1; tabs 2, 3 and 4 also refresh their settings from
    ''' the motor on entry.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            MotorGSdata.CurrentPage = TabControl.SelectedIndex

            If SerialPort1.IsOpen Then
                Select Case TabControl.SelectedIndex
                    Case Is = 0
                        'Motor Set Up - readpaddle position
                        tmrQueue.Enabled = False
                    Case Is = 1
                        'Motor Control
                        tmrQueue.Enabled = True
                    Case Is = 2
                        'Motor Set Up
                        'update settings
                        tmrQueue.Enabled = False
                        GetMotorSettings()
                    Case Is = 3
                        'Inputs Outputs Outputs
                        'update settings
                        tmrQueue.Enabled = False
                        GetIOsettings()
                    Case Is = 4
                        'Set Points
                        'update settings
                        tmrQueue.Enabled = False
                        GetSetPointSettings()
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Page Change")
        End Try
    End Sub

    ''' <summary>
    ''' Called from another thread, it wraps itself in SetTextCallback and Invoke runs it again on
    ''' the UI thread, where the else branch sets the label.
    ''' </summary>
    Private Sub SetMotorCount(ByVal [text] As String)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.lblMotorsConnected.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetMotorCount)
            Me.Invoke(d, New Object() {[text]})
        Else
            Me.lblMotorsConnected.Text = [text]
        End If

    End Sub

    ''' <summary>
    ''' StatusStrip1 is used as the thread check and Invoke target before lblTx is changed, in the
    ''' same pattern as SetMotorCount.
    ''' </summary>
    Private Sub SetTXLed(ByVal LEDcolor As Color)

        If Me.StatusStrip1.InvokeRequired Then
            Dim d As New SetLed(AddressOf SetTXLed)
            Me.StatusStrip1.Invoke(d, New Object() {LEDcolor})
        Else
            Me.lblTx.BackColor = LEDcolor
        End If
    End Sub

    ''' <summary>
    ''' Each Binding names a property of MotorGSdata. If adding one throws, the catch shows the
    ''' message and every binding after the failing one is left unadded.
    ''' </summary>
    Private Sub SetBindings()
        Try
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

            ' The flag bindings below set BackColor, so the MotorGSdata properties behind them
            ' must supply values convertible to Color.
            blblMoving = New Binding("BackColor", MotorGSdata, "MotorActivity")
            lblMoving.DataBindings.Add(blblMoving)

            'Load Status flags
            '---------------------------------------------------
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

    ''' <summary>
    ''' Works as a toggle on IsOpen. Before closing it clears pending queued commands and stops
    ''' polling, so nothing queued survives into the next session. If Open throws, for example on a
    ''' busy port, the catch reports it and the controls stay disabled.
    ''' </summary>
    Private Sub btnComPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComPort.Click
        Try

            If SerialPort1.IsOpen Then
                MotorGSdata.TxQueue.Clear()
                tmrComPoll.Enabled = False
                SerialPort1.Close()
                tmrLEDs.Enabled = False
                btnComPort.Text = "Open Serial Port"
                Call DisablePort()
                lblComPort.Text = "Serial Port Closed"
                lblMotorSelected.Text = "No Motor Selected"
                lblUserPrompt.Text = "Select a Serial Port and press Open Serial Port Button"
                lblUserPrompt.Visible = True

            Else
                SerialPort1.Open()
                btnComPort.Text = "Close Serial Port"
                tmrLEDs.Enabled = True
                lblComPort.Text = SerialPort1.PortName & " Open"
                Call EnablePort()

                ' Saved only after Open succeeds; GetComPorts and MainForm_Load restore these
                ' values at the next start.
                My.Settings.Port1 = SerialPort1.PortName
                My.Settings.Baud = SerialPort1.BaudRate

                tmrComPoll.Enabled = True
                lblUserPrompt.Text = "Press Test Connection button"
            End If
            lblRx.BackColor = Drawing.Color.DarkGreen
            lblTx.BackColor = Drawing.Color.DarkGreen

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Serial Port Open/Close")
        End Try
    End Sub

    Private Sub cboxPorts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxPorts.SelectedIndexChanged
        Try
            Dim portname As String
            ' SelectedItem is an Object assigned to a String. The list cannot change while the
            ' port is open because EnablePort disables it, so PortName is only set on a closed
            ' port.
            portname = cboxPorts.SelectedItem

            SerialPort1.PortName = portname

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Select Com Port")
        End Try
    End Sub

    ''' <summary>
    ''' List order must match these cases: index 3, for example, gives 57600. Any other index,
    ''' including -1 when nothing is selected, leaves BaudRate unchanged.
    ''' </summary>
    Private Sub cboxBaud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBaud.SelectedIndexChanged
        Select Case cboxBaud.SelectedIndex
            Case 0
                SerialPort1.BaudRate = 9600
            Case 1
                SerialPort1.BaudRate = 19200
            Case 2
                SerialPort1.BaudRate = 38400
            Case 3
                SerialPort1.BaudRate = 57600
            Case 4
                SerialPort1.BaudRate = 115200
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors DisablePort except for gboxSelectMotor and btnSaveConfigToFile. Those stay off until
    ''' a connection test finishes and a motor is chosen.
    ''' </summary>
    Private Sub EnablePort()
        gboxTestConnection.Enabled = True
        cboxPorts.Enabled = False
        cboxBaud.Enabled = False
        gboxNewBaud.Enabled = True
        gboxInputStatus.Enabled = True
        gboxForceOutputs.Enabled = True
        gboxControlMode.Enabled = True
        gboxStop.Enabled = True
        gboxInitHome.Enabled = True
        panelTest.Enabled = True
        gboxRunSP.Enabled = True

        gboxParameters.Enabled = True
        gboxDirection.Enabled = True
        btnUpdateSettings.Enabled = True
        gboxDefault.Enabled = True

        gboxIO.Enabled = True
        btnIOsend.Enabled = True
        gboxSetPoints.Enabled = True
        btnUpdateSetPoints.Enabled = True
    End Sub

    Private Sub DisablePort()
        gboxTestConnection.Enabled = False
        gboxSelectMotor.Enabled = False
        btnSaveConfigToFile.Enabled = False
        cboxBaud.Enabled = True
        cboxPorts.Enabled = True
        gboxNewBaud.Enabled = False
        gboxInputStatus.Enabled = False
        gboxForceOutputs.Enabled = False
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

    ''' <summary>
    ''' comports starts at -1 and rises once per port, so -1 after the loop means none were found.
    ''' With COM1 and COM3 present it ends at 1.
    ''' </summary>
    Private Sub GetComPorts()

        Dim comports As Integer = -1
        'clear ports combobox

        Try

            cboxPorts.Items.Clear()
            For Each portnumbers As String In My.Computer.Ports.SerialPortNames
                cboxPorts.Items.Add(portnumbers)
                comports += 1
            Next
            ' Selecting the saved port raises cboxPorts_SelectedIndexChanged, which copies it into
            ' SerialPort1.PortName.
            If cboxPorts.Items.Contains(My.Settings.Port1) Then
                cboxPorts.SelectedItem = My.Settings.Port1
            End If
            If comports = -1 Then
                MsgBox("No Serial Port Found", MsgBoxStyle.Critical, "Pressure Control")
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Com Ports")
        End Try

    End Sub

    ''' <summary>
    ''' Each tick resets the Tx LED and the Rx LED to ForestGreen, which ends any LimeGreen send
    ''' flash. A red Rx LED set by tmrSerialError is left red.
    ''' </summary>
    Private Sub tmrLEDs_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLEDs.Tick

        lblTx.BackColor = Drawing.Color.ForestGreen       'toggle Tx LED ON
        If lblRx.BackColor <> Drawing.Color.Red Then
            lblRx.BackColor = Drawing.Color.ForestGreen     'toggle Rx LED ON
        End If

    End Sub

    ''' <summary>
    ''' Turns on tmrSerialError, whose ticks then paint the Rx LED red and show
    ''' MotorGSdata.SerialError.
    ''' </summary>
    Private Sub tmrSerialTimeout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSerialTimeout.Tick

        'Timeout, kicks in after specified time
        tmrSerialError.Enabled = True
        MotorGSdata.TxOK = True     'Resend last command
    End Sub

    ''' <summary>
    ''' This red is the colour tmrLEDs_Tick leaves alone, so the error stays visible.
    ''' </summary>
    Private Sub tmrSerialError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSerialError.Tick
        lblRx.BackColor = Drawing.Color.Red
        lblComError.Text = MotorGSdata.SerialError
    End Sub

    Private Sub SetRxLED(ByVal LEDcolor As Color)

        If Me.StatusStrip1.InvokeRequired Then
            Dim d As New SetLed(AddressOf SetRxLED)
            Me.StatusStrip1.Invoke(d, New Object() {LEDcolor})
        Else
            Me.lblRx.BackColor = LEDcolor
        End If
    End Sub

    ''' <summary>
    ''' Probes each address in turn. ConnectionTest is set first so that the radio-button changes
    ''' during the probe return early instead of starting a settings read.
    ''' </summary>
    Private Sub btnTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConnection.Click
        Try

            If lblUserPrompt.Visible = False Then
                lblUserPrompt.Visible = True
            End If
            lblUserPrompt.Text = "Searching for connected motors"
            btnTestConnection.Enabled = False
            MotorGSdata.ConnectionTest = True
            MotorGSdata.MotorsOnLine = 0
            MotorGSdata.SelectMotor = 0
            lblMotorSelected.Text = "No Motor Selected"
            lblMotorsConnected.Text = MotorGSdata.MotorsOnLine
            Call LoadRadioButtons()
            gboxSelectMotor.Enabled = False
            'Get Motor addresses
            For MotorX As Integer = 1 To 15
                ' The address under test is stored before the write. The command is ":" plus the
                ' hex address plus "z" plus CR; address 10, for example, sends ":Az" followed by
                ' CR.
                MotorGSdata.TestAddress = MotorX
                SerialPort1.Write(":" & Hex(MotorX) & "z" & vbCr)

                'Poll serial port for connected motors

                lblTx.BackColor = Drawing.Color.LimeGreen
                ' Waits by spinning until tmrComDelay.Enabled turns False; DoEvents keeps messages
                ' and timer ticks flowing, so the UI stays live during each wait.
                tmrComDelay.Enabled = True
                Do While tmrComDelay.Enabled = True
                    Application.DoEvents()
                Loop
            Next

            ' Address 0 is probed only when none of 1..15 answered.
            If MotorGSdata.MotorsOnLine = 0 Then


                'Last Call check Address zero (zero is an illegal address)
                MotorGSdata.TestAddress = 0
                SerialPort1.Write(":0z" & vbCr)
                lblTx.BackColor = Drawing.Color.LimeGreen
                tmrComDelay.Enabled = True
                Do While tmrComDelay.Enabled = True
                    Application.DoEvents()
                Loop
                lblUserPrompt.Text = "No Motors Detected"
            Else
                lblUserPrompt.Text = "Select a motor"


            End If
            ' Shows the count read from MotorsOnLine after all probes have finished.
            lblMotorsConnected.Text = MotorGSdata.MotorsOnLine
            Call SetRxLED(Drawing.Color.DarkGreen)

            btnTestConnection.Enabled = True
            MotorGSdata.ConnectionTest = False
            gboxSelectMotor.Enabled = True

        Catch ex As Exception
            ' On failure the button and flag are restored, but gboxSelectMotor stays disabled as
            ' set before the loop.
            MessageBox.Show(ex.Message, "Test Connection")
            btnTestConnection.Enabled = True
            MotorGSdata.ConnectionTest = False
        End Try
    End Sub

    ''' <summary>
    ''' Motors(i) holds the button for motor i+1. Every button is unchecked and disabled here, so a
    ''' fresh test starts with nothing selectable.
    ''' </summary>
    Private Sub LoadRadioButtons()
        Motors(0) = rbMotor1
        Motors(1) = rbMotor2
        Motors(2) = rbMotor3
        Motors(3) = rbMotor4
        Motors(4) = rbMotor5
        Motors(5) = rbMotor6
        Motors(6) = rbMotor7
        Motors(7) = rbMotor8
        Motors(8) = rbMotor9
        Motors(9) = rbMotor10
        Motors(10) = rbMotor11
        Motors(11) = rbMotor12
        Motors(12) = rbMotor13
        Motors(13) = rbMotor14
        Motors(14) = rbMotor15
        'Disable and uncheck all radio buttons
        For idx As Integer = 0 To 14
            Motors(idx).Checked = False
            Motors(idx).Enabled = False
        Next idx
    End Sub

    ''' <summary>
    ''' The loop takes the motor number from whichever button is checked: rbMotor4 sits at
    ''' Motors(3), so SelectMotor becomes 4. CheckedChanged also fires for the button being cleared,
    ''' and each run reads data for the button checked at that moment.
    ''' </summary>
    Private Sub rbMotor1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMotor1.CheckedChanged, rbMotor2.CheckedChanged, rbMotor3.CheckedChanged, rbMotor4.CheckedChanged, rbMotor5.CheckedChanged, rbMotor6.CheckedChanged, rbMotor7.CheckedChanged, rbMotor8.CheckedChanged, rbMotor9.CheckedChanged, rbMotor10.CheckedChanged, rbMotor11.CheckedChanged, rbMotor12.CheckedChanged, rbMotor13.CheckedChanged, rbMotor14.CheckedChanged, rbMotor15.CheckedChanged
        If MotorGSdata.ConnectionTest = True Then Exit Sub

        lblUserPrompt.Visible = False

        ' The form is shown while the settings are read and closed afterwards if still visible.
        frmReadData.Show()  'This is a shared instance of the form (Singleon)
        For idx As Integer = 0 To 14
            If Motors(idx).Checked = True Then
                MotorGSdata.SelectMotor = idx + 1
                lblMotorSelected.Text = "Motor " & idx + 1 & " selected"
            End If
        Next idx

        'Enable Save config button
        btnSaveConfigToFile.Enabled = True

        'The center of the program 

        ReadData()

        gboxNewBaud.Enabled = True

        If frmReadData.Visible = True Then
            frmReadData.Close()
        End If


    End Sub

    ''' <summary>
    ''' Each SelectedIndex change raises TabControl_SelectedIndexChanged, which with the port open
    ''' already calls that tab's Get routine. The explicit call after it then runs it again; a tab
    ''' that was already selected raises no event.
    ''' </summary>
    Private Sub ReadData()

        TabControl.SelectedIndex = 2
        'Load Motor 
        '----------------------------------------------
        GetMotorSettings()
        '-----------------------------------------------

        'Read Inputs Outputs and buttons 
        TabControl.SelectedIndex = 3
        '-----------------------------------------------
        GetIOsettings()
        '-----------------------------------------------

        'Read Set Points
        TabControl.SelectedIndex = 4
        ' Returning to tab 0 afterwards makes the page-change handler stop tmrQueue when the port
        ' is open.
        GetSetPointSettings()
        '------------------------------------------------
        TabControl.SelectedIndex = 0

    End Sub

End Class
End Namespace
