' Scans a serial motor bus, lets the user pick one of the motors found, reads that motor's
' settings into MotorGSdata, saves them to a text report, and sends single motor commands from
' buttons, check boxes and text boxes. Every command is framed as ":" plus the motor address in
' hex plus command letters plus a carriage return. The scan writes straight to SerialPort1, while
' the other handlers put their frames in MotorGSdata.TxQueue. Paced loops wait for tmrComDelay to
' turn itself off while Application.DoEvents lets other events run. MotorGSdata is the shared
' state: ConnectionTest silences motor selection during a scan, SelectMotor addresses each queued
' command, and the three mode flags choose the letter sent from the position box.
Option Explicit On
Option Strict On
Imports System.IO.Ports

Namespace RallaLor
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls addresses 1 to 15 in turn and then sets up the selection controls. This method never
    ''' increments MotorsOnLine itself; the count only changes while DoEvents lets other events run
    ''' between polls, and it is read once the loop ends.
    ''' </summary>
    Private Sub btnTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConnection.Click
        Dim i As Integer

        Try

            If lblUserPrompt.Visible = False Then
                lblUserPrompt.Visible = True
            End If
            lblUserPrompt.Text = "Searching for connected motors"
            btnTestConnection.Enabled = False
            ' Set before LoadRadioButtons unchecks the motor buttons, so rbMotor1_CheckedChanged
            ' returns at once instead of selecting a motor and reading its data mid-scan.
            MotorGSdata.ConnectionTest = True
            MotorGSdata.MotorsOnLine = 0 'reset counter before starting test
            MotorGSdata.SelectMotor = 0 'start with no motor selected
            gboxAddress.Enabled = False
            lblMotorSelected.Text = "No Motor Selected"
            lblMotorsConnected.Text = CStr(MotorGSdata.MotorsOnLine)
            ' Rebuilds the Motors array and leaves every motor button unchecked and disabled, so
            ' buttons from an earlier scan cannot stay selectable.
            LoadRadioButtons() 'turn them off and disable
            gboxSelectMotor.Enabled = False

            ' Hex gives one digit per address, so address 10 is sent as ":Az" plus CR and address
            ' 15 as ":Fz" plus CR.
            For i = 1 To 15

                MotorGSdata.TestAddress = i 'set the Test Address to the number selected
                SerialPort1.Write(":" & Hex(i) & "z" & vbCr) 'z0x0D
                lblTx.BackColor = Color.LimeGreen
                ' Each poll waits until tmrComDelay is disabled again. DoEvents keeps the form and
                ' other events running meanwhile, so the next address is not sent before the wait
                ' ends.
                tmrComDelay.Enabled = True

                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next i

            ' When no address answered, one more "z" query goes to address 0 with the same wait,
            ' and the prompt then asks for an address to be set.
            If MotorGSdata.MotorsOnLine = 0 Then

                MotorGSdata.TestAddress = 0
                SerialPort1.Write(":0" & "z" & vbCr) 'z0x0D
                lblTx.BackColor = Color.LimeGreen
                tmrComDelay.Enabled = True

                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

                lblUserPrompt.Text = "Motor address is not set.  Set motor address."

            Else
                lblUserPrompt.Text = "Select a motor"
            End If

            lblMotorsConnected.Text = CStr(MotorGSdata.MotorsOnLine)
            SetRxLED(Color.DarkGreen)
            btnTestConnection.Enabled = True
            ' Cleared only after the selection group is set up, so from here on clicking a motor
            ' button selects it.
            MotorGSdata.ConnectionTest = False
            gboxSelectMotor.Enabled = True

        Catch ex As Exception
            ' On an error only the button and the flag are restored. The address and selection
            ' group boxes keep whatever state they had when the exception was raised.
            MessageBox.Show(ex.Message, "Test Connection")
            btnTestConnection.Enabled = True
            MotorGSdata.ConnectionTest = False
        End Try
    End Sub

    ''' <summary>
    ''' Motors(i) holds rbMotor(i+1), so an array index plus one is the motor address, e.g.
    ''' Motors(11) is rbMotor12 and address 12.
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

        For i = 0 To 14
            Motors(i).Checked = False 'set it to unchecked
            Motors(i).Enabled = False 'disable until motor is actually found
        Next

    End Sub

    ''' <summary>
    ''' One handler for all fifteen motor buttons. The address comes from scanning the array for the
    ''' checked button, not from sender.
    ''' </summary>
    Private Sub rbMotor1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
               rbMotor1.CheckedChanged, rbMotor2.CheckedChanged, rbMotor3.CheckedChanged, rbMotor4.CheckedChanged, rbMotor5.CheckedChanged, _
               rbMotor6.CheckedChanged, rbMotor7.CheckedChanged, rbMotor8.CheckedChanged, rbMotor9.CheckedChanged, rbMotor10.CheckedChanged, _
               rbMotor11.CheckedChanged, rbMotor12.CheckedChanged, rbMotor13.CheckedChanged, rbMotor14.CheckedChanged, rbMotor15.CheckedChanged

        If MotorGSdata.ConnectionTest = True Then Exit Sub 'we're testing all addresses

        lblUserPrompt.Visible = False

        ' frmReadData stays shown while ReadData runs and is closed afterwards, if it is still
        ' visible.
        frmReadData.Show()

        For i = 0 To 14

            ' For example, with rbMotor12 checked, i is 11, so SelectMotor becomes 12 and the
            ' label reads "Motor 12 selected". If no button is checked, SelectMotor keeps its
            ' previous value.
            If Motors(i).Checked = True Then
                MotorGSdata.SelectMotor = i + 1
                lblMotorSelected.Text = "Motor " & i + 1 & " selected"
            End If

        Next

        ' Saving is only enabled once a motor has been selected and read.
        btnSaveConfigToFile.Enabled = True
        ReadData()

        gboxAddress.Enabled = True
        gboxNewBaud.Enabled = True

        If frmReadData.Visible = True Then
            frmReadData.Close()
        End If
    End Sub

    ''' <summary>
    ''' Selects each settings tab before calling its reader, in the order motor settings, I/O, then
    ''' set points, and finishes back on tab 0.
    ''' </summary>
    Private Sub ReadData()

        TabControl.SelectedIndex = 2 'go to motor settings and get data
        GetMotorSettings()
        TabControl.SelectedIndex = 3 'go to the I/O and get data
        GetIOsettings()
        TabControl.SelectedIndex = 4 'go to set point settings and get data
        GetSetPointSettings()
        TabControl.SelectedIndex = 0 'return to home screen

    End Sub

    ''' <summary>
    ''' Writes a tab-separated text report built from the values last read into MotorGSdata. The
    ''' report has a timestamp line, the motor's identity, its parameters, its input and output
    ''' settings and its ten set points, with blank lines between the sections.
    ''' </summary>
    Private Sub btnSaveConfigToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveConfigToFile.Click
        Try
            Dim rtn As DialogResult
            Dim MyFile As IO.StreamWriter

            SaveFileDialog1.Title = "Start a Text Log File"
            SaveFileDialog1.Filter = "Text File|*.txt"
            SaveFileDialog1.FileName = "" 'always start with no name
            SaveFileDialog1.InitialDirectory = My.Settings.LastDirectory
            rtn = SaveFileDialog1.ShowDialog()

            If rtn = DialogResult.OK Then

                ' The StreamWriter constructor creates the chosen file, or overwrites it if it
                ' already exists.
                MyFile = New IO.StreamWriter(SaveFileDialog1.FileName)
                My.Settings.LastDirectory = IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
                MyFile.Write(CStr(Date.Now) & vbCrLf)
                MyFile.Write(vbCrLf)

                With MotorGSdata
                    MyFile.Write("Motor Number: " & .ControllerAddress & vbCrLf)
                    MyFile.Write("Software Version: " & .SwRev & vbCrLf)
                    MyFile.Write(vbCrLf)
                    MyFile.Write("Parameter" & vbTab & "Value" & vbCrLf)
                    MyFile.Write("Run Current:" & vbTab & .Run_I & vbCrLf)
                    MyFile.Write("Hold Current:" & vbTab & .Hold_I & vbCrLf)
                    MyFile.Write("Encoder Counts/Rev:" & vbTab & .ENC_CPR & vbCrLf)
                    MyFile.Write("Load Threshhold:" & vbTab & .Load & vbCrLf)
                    MyFile.Write("Initialization Load Error:" & vbTab & .Init_Error & vbCrLf)
                    MyFile.Write("Global Velocity:" & vbTab & .Speed_NV & vbCrLf)
                    MyFile.Write("Global Acceleration:" & vbTab & .accel_NV & vbCrLf)
                    MyFile.Write("Microsteps/step:" & vbTab & .Microsteps & vbCrLf)
                    MyFile.Write(vbCrLf)
                    ' Input and output codes are written as text through GetInput and GetOutput.
                    ' An unknown code yields an empty string, so the line ends right after the
                    ' label.
                    MyFile.Write("Input 1: " & GetInput(.IN_CFG_1) & vbCrLf)
                    MyFile.Write("Input 2: " & GetInput(.IN_CFG_2) & vbCrLf)
                    MyFile.Write("Input 3: " & GetInput(.IN_CFG_3) & vbCrLf)
                    MyFile.Write("Input 4: " & GetInput(.IN_CFG_4) & vbCrLf)
                    MyFile.Write("Input 5: " & GetInput(.IN_CFG_5) & vbCrLf)
                    MyFile.Write("Input 6: " & GetInput(.IN_CFG_6) & vbCrLf)
                    MyFile.Write("Encoder: " & GetInput(.IN_IDX_CFG) & vbCrLf)
                    MyFile.Write(vbCrLf)
                    MyFile.Write("Output 1: " & GetOutput(.OUT_CFG_1) & vbCrLf)
                    MyFile.Write("Output 2: " & GetOutput(.OUT_CFG_2) & vbCrLf)
                    MyFile.Write(vbCrLf)
                    MyFile.Write("Set Point 0: " & .Sp0 & "  Velocity: " & .VelocitySP0 & "  Acceleration: " & .AccelSP0 & vbCrLf)
                    MyFile.Write("Set Point 1: " & .Sp1 & "  Velocity: " & .VelocitySP1 & "  Acceleration: " & .AccelSP1 & vbCrLf)
                    MyFile.Write("Set Point 2: " & .Sp2 & "  Velocity: " & .VelocitySP2 & "  Acceleration: " & .AccelSP2 & vbCrLf)
                    MyFile.Write("Set Point 3: " & .Sp3 & "  Velocity: " & .VelocitySP3 & "  Acceleration: " & .AccelSP3 & vbCrLf)
                    MyFile.Write("Set Point 4: " & .Sp4 & "  Velocity: " & .VelocitySP4 & "  Acceleration: " & .AccelSP4 & vbCrLf)
                    MyFile.Write("Set Point 5: " & .Sp5 & "  Velocity: " & .VelocitySP5 & "  Acceleration: " & .AccelSP5 & vbCrLf)
                    MyFile.Write("Set Point 6: " & .Sp6 & "  Velocity: " & .VelocitySP6 & "  Acceleration: " & .AccelSP6 & vbCrLf)
                    MyFile.Write("Set Point 7: " & .Sp7 & "  Velocity: " & .VelocitySP7 & "  Acceleration: " & .AccelSP7 & vbCrLf)
                    MyFile.Write("Set Point 8: " & .Sp8 & "  Velocity: " & .VelocitySP8 & "  Acceleration: " & .AccelSP8 & vbCrLf)
                    MyFile.Write("Set Point 9: " & .Sp9 & "  Velocity: " & .VelocitySP9 & "  Acceleration: " & .AccelSP9 & vbCrLf)

                End With

                MyFile.Close()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Configuration Data")
        End Try
    End Sub

    ''' <summary>
    ''' Maps input codes "0" to "4" to their descriptions. Any other value, including Nothing, falls
    ''' to Case Else and returns an empty string. The argument is never modified.
    ''' </summary>
    Private Function GetInput(ByRef setting As String) As String

        Select Case setting

            Case "0"
                Return "Disabled"
            Case "1"
                Return "1 - Rising Edge (motor hard stop)"
            Case "2"
                Return "2 - Rising Edge (motor soft stop)"
            Case "3"
                Return "3 - Falling Edge (motor hard stop)"
            Case "4"
                Return "4 - Falling Edge (motor soft stop)"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Maps output codes "0" to "3" to their descriptions. Any other value returns an empty string.
    ''' </summary>
    Private Function GetOutput(ByRef setting As String) As String

        Select Case setting

            Case "0"
                Return "0 - User Defined"
            Case "1"
                Return "1 - Motor Error"
            Case "2"
                Return "2 - Motor Moving"
            Case "3"
                Return "3 - Motor Stopped"
            Case Else
                Return ""
        End Select
    End Function

    Private Sub btnInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInitialize.Click
        Dim MotorCommand As String = "i1"

        Try

            ' For example, with SelectMotor 3 the frame is ":3i1" plus CR. With SelectMotor still
            ' 0 after a scan, it goes to address 0.
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & MotorCommand & vbCr)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Initialize")

        End Try
    End Sub
    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click

        ' MotorGSdata.Home is set by rbHome0_CheckedChanged. With Home "2" and motor 11, the frame
        ' is ":Bc2" plus CR.
        Dim MotorCommand As String = "c" & MotorGSdata.Home

        Try

            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & MotorCommand & vbCr)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Home")

        End Try

    End Sub

    Private Sub btnHardStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHardStop.Click

        Try

            ' Both stop commands always go to address 0 whatever SelectMotor holds: "h1" for the
            ' hard stop here and "h2" for the soft stop.
            MotorGSdata.TxQueue.Enqueue(":0" & "h" & "1" & vbCr)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Hard Stop")

        End Try
    End Sub

    Private Sub btnSoftStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoftStop.Click

        Try
            MotorGSdata.TxQueue.Enqueue(":0" & "h" & "2" & vbCr)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Soft Stop")

        End Try
    End Sub

    ''' <summary>
    ''' Only enables or dims the four input value labels. Nothing is sent to the motor.
    ''' </summary>
    Private Sub ckboxScanInputs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckboxScanInputs.CheckedChanged

        If ckboxScanInputs.CheckState = CheckState.Checked Then
            lblInputValue1.Enabled = True
            lblInputValue2.Enabled = True
            lblInputValue3.Enabled = True
            lblInputValue4.Enabled = True
        Else
            lblInputValue1.Enabled = False
            lblInputValue2.Enabled = False
            lblInputValue3.Enabled = False
            lblInputValue4.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Sends "o1" when checked and "o0" when unchecked. The initial "0" is always replaced before
    ''' the frame is queued. Output 2 below uses "n" in the same way.
    ''' </summary>
    Private Sub ckboxOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckboxOutput1.CheckedChanged

        Dim commandStr As String = "0"

        If ckboxOutput1.CheckState = CheckState.Checked Then
            commandStr = "o1"
        Else
            commandStr = "o0"

        End If

        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)

    End Sub

    Private Sub ckboxOutput2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckboxOutput2.CheckedChanged

        Dim commandStr As String = "0"

        If ckboxOutput2.CheckState = CheckState.Checked Then
            commandStr = "n1"
        Else
            commandStr = "n0"

        End If

        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)

    End Sub

    ''' <summary>
    ''' Tests all six home buttons and stores the digit of the checked one. If none is checked, Home
    ''' keeps its previous value.
    ''' </summary>
    Private Sub rbHome0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If rbHome0.Checked = True Then MotorGSdata.Home = "0"
        If rbHome1.Checked = True Then MotorGSdata.Home = "1"
        If rbHome2.Checked = True Then MotorGSdata.Home = "2"
        If rbHome3.Checked = True Then MotorGSdata.Home = "3"
        If rbHome4.Checked = True Then MotorGSdata.Home = "4"
        If rbHome5.Checked = True Then MotorGSdata.Home = "5"

    End Sub


    ''' <summary>
    ''' Each branch sets exactly one of the three mode flags, and tboxMotorPosSet_KeyPress reads
    ''' those flags to pick its command letter. Disabling gboxRunSP in velocity or absolute mode
    ''' raises gboxRunSP_EnabledChanged, which clears the set point buttons.
    ''' </summary>
    Private Sub rbPosition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                rbPosition.CheckedChanged, rbVelocity.CheckedChanged

        If rbPosition.Checked = True Then
            MotorGSdata.PositionMode = True
            MotorGSdata.VelocityMode = False
            MotorGSdata.AbsoluteMode = False
            lblMotorPosSet.Text = "Set Motor Position"
            lblAbsolutePosition.Visible = False
            lblMotorPosition.Enabled = True
            lblRPM.Enabled = False
            tboxVelocitySet.Enabled = True
            gboxRunSP.Enabled = True

        End If

        If rbVelocity.Checked = True Then
            MotorGSdata.PositionMode = False
            MotorGSdata.VelocityMode = True
            MotorGSdata.AbsoluteMode = False
            lblMotorPosSet.Text = "Set Motor Velocity"
            lblRPM.Enabled = True
            lblMotorPosition.Enabled = False
            lblAbsolutePosition.Visible = False
            tboxVelocitySet.Enabled = False
            gboxRunSP.Enabled = False

        End If

        If rbAbsolute.Checked = True Then
            MotorGSdata.PositionMode = False
            MotorGSdata.VelocityMode = False
            MotorGSdata.AbsoluteMode = True
            lblMotorPosSet.Text = "Set Absolute Position"
            lblRPM.Enabled = False
            lblMotorPosition.Enabled = False
            lblAbsolutePosition.Visible = True
            tboxVelocitySet.Enabled = True
            gboxRunSP.Enabled = False

        End If

    End Sub

    Private Sub rbSetPoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     rbSP0.CheckedChanged, rbSP1.CheckedChanged, rbSP2.CheckedChanged, rbSP3.CheckedChanged, rbSP4.CheckedChanged, rbSP5.CheckedChanged, _
     rbSP6.CheckedChanged, rbSP7.CheckedChanged, rbSP8.CheckedChanged, rbSP9.CheckedChanged

        Dim cmdstr As String = ""

        'Set Point Commands:

        '******************************************************************
        '** COMMAND dN;  where N = 0-9, tells the selected motor to go to Setpoint N

        If SerialPort1.IsOpen = False Then Exit Sub 'we are not connected, don't do anything here
        ' A switch between set points raises this event twice, once for each button. Only the
        ' newly checked button gets past this line, so one "d" command is queued per switch.
        If Not CType(sender, RadioButton).Checked Then Exit Sub

        ' Each block copies that set point's stored velocity, acceleration and position into the
        ' text boxes for editing. Setting Text sends nothing, because those boxes only send when
        ' Return is pressed.
        If rbSP0.Checked Then
            cmdstr = "d0"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP0
            tboxAccelSet.Text = MotorGSdata.AccelSP0
            tboxMotorPosSet.Text = MotorGSdata.Sp0

        End If

        If rbSP1.Checked Then
            cmdstr = "d1"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP1
            tboxAccelSet.Text = MotorGSdata.AccelSP1
            tboxMotorPosSet.Text = MotorGSdata.Sp1

        End If

        If rbSP2.Checked Then
            cmdstr = "d2"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP2
            tboxAccelSet.Text = MotorGSdata.AccelSP2
            tboxMotorPosSet.Text = MotorGSdata.Sp2

        End If

        If rbSP3.Checked Then
            cmdstr = "d3"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP3
            tboxAccelSet.Text = MotorGSdata.AccelSP3
            tboxMotorPosSet.Text = MotorGSdata.Sp3

        End If

        If rbSP4.Checked Then
            cmdstr = "d4"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP4
            tboxAccelSet.Text = MotorGSdata.AccelSP4
            tboxMotorPosSet.Text = MotorGSdata.Sp4

        End If

        If rbSP5.Checked Then
            cmdstr = "d5"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP5
            tboxAccelSet.Text = MotorGSdata.AccelSP5
            tboxMotorPosSet.Text = MotorGSdata.Sp5

        End If

        If rbSP6.Checked Then
            cmdstr = "d6"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP6
            tboxAccelSet.Text = MotorGSdata.AccelSP6
            tboxMotorPosSet.Text = MotorGSdata.Sp6

        End If
        If rbSP7.Checked Then
            cmdstr = "d7"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP7
            tboxAccelSet.Text = MotorGSdata.AccelSP7
            tboxMotorPosSet.Text = MotorGSdata.Sp7

        End If
        If rbSP8.Checked Then
            cmdstr = "d8"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP8
            tboxAccelSet.Text = MotorGSdata.AccelSP8
            tboxMotorPosSet.Text = MotorGSdata.Sp8

        End If
        If rbSP9.Checked Then
            cmdstr = "d9"

            tboxVelocitySet.Text = MotorGSdata.VelocitySP9
            tboxAccelSet.Text = MotorGSdata.AccelSP9
            tboxMotorPosSet.Text = MotorGSdata.Sp9

        End If

        ' For example, rbSP4 with motor 2 selected queues ":2d4" plus CR.
        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & cmdstr & vbCr)

    End Sub

    Private Sub gboxRunSP_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gboxRunSP.EnabledChanged

        ' Each uncheck raises rbSetPoint_CheckedChanged, which returns at once for a button being
        ' unchecked.
        If gboxRunSP.Enabled = False Then 'if someone just turned off this selection, set the radio buttons to off
            rbSP0.Checked = False
            rbSP1.Checked = False
            rbSP2.Checked = False
            rbSP3.Checked = False
            rbSP4.Checked = False
            rbSP5.Checked = False
            rbSP6.Checked = False
            rbSP7.Checked = False
            rbSP8.Checked = False
            rbSP9.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' On Return, the box text is sent as typed after a letter chosen by the mode: "p" for
    ''' position, "s" for velocity, "x" for absolute. With position mode, text "500" and motor 1,
    ''' the frame is ":1p500" plus CR. If no mode flag is set, the frame has no letter.
    ''' </summary>
    Private Sub tboxMotorPosSet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxMotorPosSet.KeyPress

        Dim commandStr As String = ""

        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            If MotorGSdata.PositionMode = True Then
                commandStr = "p" & tboxMotorPosSet.Text
            End If

            If MotorGSdata.VelocityMode = True Then
                commandStr = "s" & tboxMotorPosSet.Text
            End If

            If MotorGSdata.AbsoluteMode = True Then
                commandStr = "x" & tboxMotorPosSet.Text
            End If
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)
        End If
    End Sub

    ''' <summary>
    ''' On Return, sends "v" plus the box text as typed to the selected motor.
    ''' </summary>
    Private Sub tboxVelocitySet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxVelocitySet.KeyPress

        Dim commandStr As String = ""

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            commandStr = "v" & tboxVelocitySet.Text
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)
        End If

    End Sub

    ''' <summary>
    ''' On Return, sends "a" plus the box text as typed to the selected motor.
    ''' </summary>
    Private Sub tboxAccelSet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxAccelSet.KeyPress

        Dim commandStr As String = ""

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            commandStr = "a" & tboxAccelSet.Text
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)
        End If

    End Sub

    ''' <summary>
    ''' Queues ten one-letter queries to the selected motor in a fixed order (z, R, H, C, E, L, I,
    ''' M, S, A), then calls UpdateSettingsData. Returns at once when the port is closed, so
    ''' UpdateSettingsData is skipped.
    ''' </summary>
    Private Sub GetMotorSettings()

        Try

            If SerialPort1.IsOpen = False Then Exit Sub
            Dim commandStr As String = ""

            For i = 1 To 10

                Select Case i
                    Case 1
                        commandStr = "z"
                    Case 2
                        commandStr = "R"
                    Case 3
                        commandStr = "H"
                    Case 4
                        commandStr = "C"
                    Case 5
                        commandStr = "E"
                    Case 6
                        commandStr = "L"
                    Case 7
                        commandStr = "I"
                    Case 8
                        commandStr = "M"
                    Case 9
                        commandStr = "S"
                    Case 10
                        commandStr = "A"
                End Select

                MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & commandStr & vbCr)
                ' The wait after each query keeps them spaced out. The next letter is only queued
                ' after tmrComDelay has turned itself off.
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled = True
                    Application.DoEvents()
                End While

            Next

            ' Runs only after all ten waits have finished.
            UpdateSettingsData()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Get Motor Settings")
        End Try

    End Sub

End Class
End Namespace
