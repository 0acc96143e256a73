' Handles the motor-settings side of the main form. Button clicks, check boxes, radio buttons and
' Enter key presses become ASCII commands: a colon, the selected motor address in hex, a command
' letter with an optional value, and a carriage return. The form also copies values held in
' MotorGSdata into its controls and into a text report. Most commands are queued on
' MotorGSdata.TxQueue, while btnUpdateSettings and btnNewBaud write straight to SerialPort1.
' Reading settings takes two steps: GetMotorSettings sends ten query letters and waits after each
' until tmrComDelay is disabled again, then UpdateSettingsData fills the labels, numeric boxes and
' radio buttons from MotorGSdata.
Imports System.IO.Ports
Imports System.IO
Imports System.Text


Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes a plain text report of whatever MotorGSdata holds when the button is clicked; nothing
    ''' is queried from the motor here. Any failure, such as a path that cannot be written, is shown
    ''' in a message box titled Save Configuration Data.
    ''' </summary>
    Private Sub btnSaveConfigToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveConfigToFile.Click
        Try
            Dim sw As StreamWriter
            Dim Result As DialogResult
            SaveFileDialog1.Title = "Start a Text Log File"
            SaveFileDialog1.Filter = "Text File|*.txt"
            SaveFileDialog1.FileName = ""
            ' Opens the dialog in the folder stored in My.Settings.LastDirectory by the previous
            ' successful save.
            SaveFileDialog1.InitialDirectory = My.Settings.LastDirectory
            Result = SaveFileDialog1.ShowDialog()
            ' Cancel or closing the dialog writes nothing and leaves LastDirectory unchanged.
            If Result = DialogResult.OK Then
                ' The writer is created before LastDirectory is updated, so a path that cannot be
                ' opened throws into the Catch and the remembered folder stays as it was.
                sw = New StreamWriter(SaveFileDialog1.FileName)
                My.Settings.LastDirectory = Path.GetDirectoryName(SaveFileDialog1.FileName)

                ' The report starts with the current date and time in the culture's default
                ' format, followed by a blank line.
                sw.Write(DateTime.Now & ControlChars.NewLine)
                sw.Write(ControlChars.NewLine)
                With MotorGSdata

                    sw.Write("Motor Number: " & .ControllerAddress & ControlChars.NewLine)
                    sw.Write("Software Version: " & .SwRev & ControlChars.NewLine)
                    sw.Write(ControlChars.NewLine)

                    ' Each parameter line is split by a tab into a name column and a value column.
                    sw.Write("Parameter" & ControlChars.Tab & "Value" & ControlChars.NewLine)
                    sw.Write("Run Current:" & ControlChars.Tab & .Run_I & ControlChars.NewLine)
                    sw.Write("Hold Current:" & ControlChars.Tab & .Hold_I & ControlChars.NewLine)
                    sw.Write("Encoder Counts/Rev:" & ControlChars.Tab & .ENC_CPR & ControlChars.NewLine)
                    sw.Write("Load Threshhold:" & ControlChars.Tab & .Load & ControlChars.NewLine)
                    sw.Write("Initialization Load Error:" & ControlChars.Tab & .Init_Error & ControlChars.NewLine)
                    sw.Write("Global Velocity:" & ControlChars.Tab & .Speed_NV & ControlChars.NewLine)
                    sw.Write("Global Acceleration:" & ControlChars.Tab & .accel_NV & ControlChars.NewLine)
                    sw.Write("Microsteps/step:" & ControlChars.Tab & .Microsteps & ControlChars.NewLine)
                    sw.Write(ControlChars.NewLine)

                    ' Input and output codes are turned into text by GetInput and GetOutput; a
                    ' code outside the known set gives an empty description, leaving just the
                    ' label on that line.
                    sw.Write("Input 1: " & GetInput(.IN_CFG_1) & ControlChars.NewLine)
                    sw.Write("Input 2: " & GetInput(.IN_CFG_2) & ControlChars.NewLine)
                    sw.Write("Input 3: " & GetInput(.IN_CFG_3) & ControlChars.NewLine)
                    sw.Write("Input 4: " & GetInput(.IN_CFG_4) & ControlChars.NewLine)
                    sw.Write("Input 5: " & GetInput(.IN_CFG_5) & ControlChars.NewLine)
                    sw.Write("Input 6: " & GetInput(.IN_CFG_6) & ControlChars.NewLine)
                    sw.Write("Encoder: " & GetInput(.IN_IDX_CFG) & ControlChars.NewLine)

                    sw.Write(ControlChars.NewLine)
                    sw.Write("Output 1: " & GetOutput(.OUT_CFG_1) & ControlChars.NewLine)
                    sw.Write("Output 2: " & GetOutput(.OUT_CFG_2) & ControlChars.NewLine)

                    sw.Write(ControlChars.NewLine)
                    ' Each of the ten set points gets one line with position, velocity and
                    ' acceleration, e.g. "Set Point 0: 1000  Velocity: 50  Acceleration: 20" for
                    ' those stored values.
                    sw.Write("Set Point 0: " & .Sp0 & "  Velocity: " & .VelocitySP0 & "  Acceleration: " & .AccelSP0 & ControlChars.NewLine)
                    sw.Write("Set Point 1: " & .Sp1 & "  Velocity: " & .VelocitySP1 & "  Acceleration: " & .AccelSP1 & ControlChars.NewLine)
                    sw.Write("Set Point 2: " & .Sp2 & "  Velocity: " & .VelocitySP2 & "  Acceleration: " & .AccelSP2 & ControlChars.NewLine)
                    sw.Write("Set Point 3: " & .Sp3 & "  Velocity: " & .VelocitySP3 & "  Acceleration: " & .AccelSP3 & ControlChars.NewLine)
                    sw.Write("Set Point 4: " & .Sp4 & "  Velocity: " & .VelocitySP4 & "  Acceleration: " & .AccelSP4 & ControlChars.NewLine)
                    sw.Write("Set Point 5: " & .Sp5 & "  Velocity: " & .VelocitySP5 & "  Acceleration: " & .AccelSP5 & ControlChars.NewLine)
                    sw.Write("Set Point 6: " & .Sp6 & "  Velocity: " & .VelocitySP6 & "  Acceleration: " & .AccelSP6 & ControlChars.NewLine)
                    sw.Write("Set Point 7: " & .Sp7 & "  Velocity: " & .VelocitySP7 & "  Acceleration: " & .AccelSP7 & ControlChars.NewLine)
                    sw.Write("Set Point 8: " & .Sp8 & "  Velocity: " & .VelocitySP8 & "  Acceleration: " & .AccelSP8 & ControlChars.NewLine)
                    sw.Write("Set Point 9: " & .Sp9 & "  Velocity: " & .VelocitySP9 & "  Acceleration: " & .AccelSP9 & ControlChars.NewLine)
                End With
                sw.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Configuration Data")
        End Try
    End Sub
    ''' <summary>
    ''' Maps an input configuration code held as a string to report text; only "0" to "4" are
    ''' recognised, and any other value, including Nothing, gives an empty string.
    ''' </summary>
    Private Function GetInput(ByRef setting As String) As String
        Select Case setting
            Case "0" : Return "Disabled"
            Case "1" : Return "1 - Rising Edge (motor hard stop)"
            Case "2" : Return "2 - Rising Edge (motor soft stop)"
            Case "3" : Return "3 - Falling Edge (motor hard stop)"
            Case "4" : Return "4 - Falling Edge (motor soft stop)"
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Same mapping for output codes, recognising "0" to "3"; other values give an empty string.
    ''' </summary>
    Private Function GetOutput(ByRef setting As String) As String
        Select Case setting
            Case "0" : Return "0 - User Defined"
            Case "1" : Return "1 - Motor Error"
            Case "2" : Return "2 - Motor Moving"
            Case "3" : Return "3 - Motor Stopped"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Queues the initialize command for the selected motor; Hex writes the address in uppercase
    ''' hex, so for SelectMotor 10 the string is :Ai1 followed by a carriage return.
    ''' </summary>
    Private Sub btnInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInitialize.Click
        Dim Cmd As String
        Cmd = "i1"
        Try
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Initialize")
        End Try
    End Sub

    ''' <summary>
    ''' Home holds the index picked in cBoxHome, so with motor 1 and index 2 the queued command is
    ''' :1c2 plus a carriage return.
    ''' </summary>
    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
        Dim Cmd As String
        Try
            Cmd = "c" & MotorGSdata.Home
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Home")
        End Try
    End Sub

    Private Sub btnHardStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHardStop.Click
        ' motor hard stop
        Try
            ' This command uses the fixed address 0 instead of Hex(SelectMotor), so the selected
            ' motor does not change what is sent.
            MotorGSdata.TxQueue.Enqueue(":0h1" & vbCr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Hard Stop")
        End Try
    End Sub

    Private Sub btnSoftStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoftStop.Click
        'motor soft stop
        Try
            ' Uses the same fixed address 0, with h2 in place of h1.
            MotorGSdata.TxQueue.Enqueue(":0h2" & vbCr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Soft Stop")
        End Try
    End Sub

    ''' <summary>
    ''' Only enables or greys out the four input value labels; no command is sent here.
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
    ''' Checking the box queues o1 and clearing it queues o0 for the selected motor; the initial "0"
    ''' is always overwritten before use.
    ''' </summary>
    Private Sub ckboxOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckboxOutput1.CheckedChanged
        Dim Cmd As String
        Cmd = "0"
        If ckboxOutput1.CheckState = CheckState.Checked Then
            Cmd = "o1"
        Else
            Cmd = "o0"
        End If
        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
    End Sub

    ''' <summary>
    ''' Same pattern as output 1, using the letter n.
    ''' </summary>
    Private Sub ckboxOutput2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckboxOutput2.CheckedChanged
        Dim Cmd As String
        Cmd = "0"
        If ckboxOutput2.CheckState = CheckState.Checked Then
            Cmd = "n1"
        Else
            Cmd = "n0"
        End If
        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)

    End Sub

    ''' <summary>
    ''' Wired to rbPosition and rbVelocity but not rbAbsolute, so the absolute branch runs when one
    ''' of those two raises CheckedChanged, for example on being unchecked, while rbAbsolute is
    ''' checked. Each branch leaves exactly one MotorGSdata mode flag True, and
    ''' tboxMotorPosSet_KeyPress uses that flag to choose its command letter.
    ''' </summary>
    Private Sub rbPosition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVelocity.CheckedChanged, rbPosition.CheckedChanged
        If rbPosition.Checked Then
            MotorGSdata.PositionMode = True
            MotorGSdata.VelocityMode = False
            MotorGSdata.AbsoluteMode = False
            lblMotorPosSet.Text = "Set Motor Position"
            lblAbsolutePosition.Visible = False
            lblMotorPosition.Enabled = True
            lblRPM.Enabled = False
            tboxVelocitySet.Enabled = True
            ' Changing gboxRunSP.Enabled raises gboxRunSP_EnabledChanged, which clears every set
            ' point button whenever the group becomes disabled.
            gboxRunSP.Enabled = True
        End If
        If rbVelocity.Checked Then
            MotorGSdata.PositionMode = False
            MotorGSdata.VelocityMode = True
            MotorGSdata.AbsoluteMode = False
            lblMotorPosSet.Text = "Set Motor Velocity"
            lblRPM.Enabled = True
            lblMotorPosition.Enabled = False
            lblAbsolutePosition.Visible = False
            ' In velocity mode, Enter in tboxMotorPosSet sends the s command, and the separate
            ' velocity box is disabled.
            tboxVelocitySet.Enabled = False
            gboxRunSP.Enabled = False
        End If
        If rbAbsolute.Checked Then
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

    ''' <summary>
    ''' Shared by all ten set-point buttons. It fires for the button being unchecked as well as for
    ''' the one being checked, and acts only for the one being checked.
    ''' </summary>
    Private Sub rbSetPoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSP9.CheckedChanged, rbSP8.CheckedChanged, rbSP7.CheckedChanged, rbSP6.CheckedChanged, rbSP5.CheckedChanged, rbSP4.CheckedChanged, rbSP3.CheckedChanged, rbSP2.CheckedChanged, rbSP1.CheckedChanged, rbSP0.CheckedChanged
        Dim Cmd As String
        Cmd = ""

        ' While the port is closed, picking a set point neither refills the edit boxes nor queues
        ' a command.
        If Not SerialPort1.IsOpen Then
            Exit Sub
        End If
        ' This check is what makes the ten clears done by gboxRunSP_EnabledChanged send nothing.
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        ' Picking a set point loads its stored velocity, acceleration and position into the three
        ' edit boxes and selects its d command; for rbSP3 on motor 1 the queued string is :1d3
        ' plus a carriage return.
        If rbSP0.Checked Then
            Cmd = "d0"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP0
            tboxAccelSet.Text = MotorGSdata.AccelSP0
            tboxMotorPosSet.Text = MotorGSdata.Sp0
        End If

        If rbSP1.Checked Then
            Cmd = "d1"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP1
            tboxAccelSet.Text = MotorGSdata.AccelSP1
            tboxMotorPosSet.Text = MotorGSdata.Sp1
        End If

        If rbSP2.Checked Then
            Cmd = "d2"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP2
            tboxAccelSet.Text = MotorGSdata.AccelSP2
            tboxMotorPosSet.Text = MotorGSdata.Sp2
        End If

        If rbSP3.Checked Then
            Cmd = "d3"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP3
            tboxAccelSet.Text = MotorGSdata.AccelSP3
            tboxMotorPosSet.Text = MotorGSdata.Sp3
        End If

        If rbSP4.Checked Then
            Cmd = "d4"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP4
            tboxAccelSet.Text = MotorGSdata.AccelSP4
            tboxMotorPosSet.Text = MotorGSdata.Sp4
        End If

        If rbSP5.Checked Then
            Cmd = "d5"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP5
            tboxAccelSet.Text = MotorGSdata.AccelSP5
            tboxMotorPosSet.Text = MotorGSdata.Sp5
        End If

        If rbSP6.Checked Then
            Cmd = "d6"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP6
            tboxAccelSet.Text = MotorGSdata.AccelSP6
            tboxMotorPosSet.Text = MotorGSdata.Sp6
        End If

        If rbSP7.Checked Then
            Cmd = "d7"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP7
            tboxAccelSet.Text = MotorGSdata.AccelSP7
            tboxMotorPosSet.Text = MotorGSdata.Sp7
        End If

        If rbSP8.Checked Then
            Cmd = "d8"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP8
            tboxAccelSet.Text = MotorGSdata.AccelSP8
            tboxMotorPosSet.Text = MotorGSdata.Sp8
        End If

        If rbSP9.Checked Then
            Cmd = "d9"
            tboxVelocitySet.Text = MotorGSdata.VelocitySP9
            tboxAccelSet.Text = MotorGSdata.AccelSP9
            tboxMotorPosSet.Text = MotorGSdata.Sp9
        End If

        ' Each matching If above overwrites Cmd, so the command queued is the one for the last
        ' checked button in the list.
        MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)

    End Sub



    ''' <summary>
    ''' Runs when velocity or absolute mode disables the set point group. It leaves no set point
    ''' selected, so choosing one again later raises CheckedChanged with Checked True.
    ''' </summary>
    Private Sub gboxRunSP_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gboxRunSP.EnabledChanged
        If Not gboxRunSP.Enabled Then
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
    ''' Acts only on Enter, whose KeyChar is the carriage return that matches Keys.Return, and sends
    ''' the text as typed. The command letter comes from the mode flags: p for position, s for
    ''' velocity, x for absolute. With position mode, motor 1 and text 2000, the queued string is
    ''' :1p2000 plus a carriage return. If no flag is set, Cmd stays empty and only the address and
    ''' carriage return are queued.
    ''' </summary>
    Private Sub tboxMotorPosSet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxMotorPosSet.KeyPress
        Dim Cmd As String
        Cmd = ""
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If MotorGSdata.PositionMode Then
                Cmd = "p" & tboxMotorPosSet.Text
            End If
            If MotorGSdata.VelocityMode Then
                Cmd = "s" & tboxMotorPosSet.Text
            End If
            If MotorGSdata.AbsoluteMode Then
                Cmd = "x" & tboxMotorPosSet.Text
            End If
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
        End If

    End Sub

    ''' <summary>
    ''' On Enter, queues v followed by the text as typed, e.g. :1v500 for 500 on motor 1; other keys
    ''' reach the box unchanged.
    ''' </summary>
    Private Sub tboxVelocitySet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxVelocitySet.KeyPress
        Dim Cmd As String
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Cmd = "v" & tboxVelocitySet.Text
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
        End If

    End Sub

    ''' <summary>
    ''' Same as the velocity box, using the letter a.
    ''' </summary>
    Private Sub tboxAccelSet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tboxAccelSet.KeyPress
        Dim Cmd As String
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Cmd = "a" & tboxAccelSet.Text
            MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen homing index both in MotorGSdata.Home, which btnHome_Click reads, and in
    ''' My.Settings.HomeIdx, which UpdateSettingsData puts back into the combo box.
    ''' </summary>
    Private Sub cBoxHome_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cBoxHome.SelectedIndexChanged
        MotorGSdata.Home = cBoxHome.SelectedIndex
        My.Settings.HomeIdx = cBoxHome.SelectedIndex
    End Sub

    ''' <summary>
    ''' Queries ten values one at a time in the fixed order z, R, H, C, E, L, I, M, S, A. It does
    ''' nothing when the port is closed, and an exception skips UpdateSettingsData.
    ''' </summary>
    Private Sub GetMotorSettings()
        Try
            Dim i As Integer
            Dim CmdResponse As String

            If Not SerialPort1.IsOpen Then
                Exit Sub
            End If

            CmdResponse = ""

            For i = 1 To 10
                Select Case i
                    Case 1
                        CmdResponse = "z"
                    Case 2
                        CmdResponse = "R"
                    Case 3
                        CmdResponse = "H"
                    Case 4
                        CmdResponse = "C"
                    Case 5
                        CmdResponse = "E"
                    Case 6
                        CmdResponse = "L"
                    Case 7
                        CmdResponse = "I"
                    Case 8
                        CmdResponse = "M"
                    Case 9
                        CmdResponse = "S"
                    Case 10
                        CmdResponse = "A"
                End Select
                MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & CmdResponse & vbCr)
                ' Enabling tmrComDelay starts the pause. The loop keeps the form responsive
                ' through DoEvents and goes on only once the timer is disabled again, so the next
                ' query is not queued before then. Other UI events, including button clicks, can
                ' run inside this loop.
                tmrComDelay.Enabled = True
                Do Until (Not tmrComDelay.Enabled)
                    Application.DoEvents()
                Loop
            Next

            'copy motor data to controls
            UpdateSettingsData()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Motor Settings")
        End Try

    End Sub

    ''' <summary>
    ''' Copies MotorGSdata into the display labels and the editable numeric boxes. CDec throws on a
    ''' value that is not numeric, and a NumericUpDown throws when the value is outside its Minimum
    ''' to Maximum range. Either way the message box appears and the controls after that point keep
    ''' their old values.
    ''' </summary>
    Private Sub UpdateSettingsData()
        Try
            Dim Setting As String
            lblRunCurrent.Text = MotorGSdata.Run_I
            lblHoldCurrent.Text = MotorGSdata.Hold_I
            lblCountsRev.Text = MotorGSdata.ENC_CPR
            lblLoadThreshold.Text = MotorGSdata.Load
            lblInitLoadError.Text = MotorGSdata.Init_Error
            lblGlobalVelocity.Text = MotorGSdata.Speed_NV
            lblGlobalAcceleration.Text = MotorGSdata.accel_NV
            lblSoftwareVersion.Text = MotorGSdata.SwRev

            numRunCurrent.Value = CDec(MotorGSdata.Run_I)
            numHoldCurrent.Value = CDec(MotorGSdata.Hold_I)
            numEncoderCPR.Value = CDec(MotorGSdata.ENC_CPR)
            numLoadThreshold.Value = CDec(MotorGSdata.Load)
            numInitLoadError.Value = CDec(MotorGSdata.Init_Error)
            numGlobalVelocity.Value = CDec(MotorGSdata.Speed_NV)
            numGlobalAcceleration.Value = CDec(MotorGSdata.accel_NV)

            ' A microstep value other than the seven listed leaves the current radio button
            ' selection as it is; the same holds for direction values other than "0" and "1".
            Setting = MotorGSdata.Microsteps
            If Setting = "4" Then
                rbMs4.Checked = True
            ElseIf Setting = "8" Then
                rbMs8.Checked = True
            ElseIf Setting = "16" Then
                rbMs16.Checked = True
            ElseIf Setting = "32" Then
                rbMs32.Checked = True
            ElseIf Setting = "64" Then
                rbMs64.Checked = True
            ElseIf Setting = "128" Then
                rbMs128.Checked = True
            ElseIf Setting = "256" Then
                rbMs256.Checked = True
            End If

            Setting = MotorGSdata.CW_CCW

            If Setting = "0" Then
                rbDir0.Checked = True
            ElseIf Setting = "1" Then
                rbDir1.Checked = True
            End If

            ' Setting SelectedIndex raises cBoxHome_SelectedIndexChanged when the index actually
            ' changes, and that handler copies the saved index into MotorGSdata.Home.
            Me.cBoxHome.SelectedIndex = My.Settings.HomeIdx

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Settings Data")
        End Try
    End Sub

    ''' <summary>
    ''' Sends nine setting commands built from the edit controls straight to SerialPort1 rather than
    ''' through TxQueue. It then reads everything back with GetMotorSettings so the form shows the
    ''' values the motor reports.
    ''' </summary>
    Private Sub btnUpdateSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSettings.Click
        Dim Cmd As String
        Dim i As Integer

        Try
            If Not SerialPort1.IsOpen Then
                Exit Sub
            End If

            Cmd = ""
            ' The button stays disabled while the loop pumps messages with DoEvents, so a second
            ' click cannot start another pass partway through.
            btnUpdateSettings.Enabled = False

            For i = 1 To 9
                Select Case i
                    ' Numeric values are appended as text, e.g. a run current of 50 on motor 1
                    ' becomes :1R50. The write order here is R, H, C, E, L, I, M, A, S, which
                    ' differs from the read order in GetMotorSettings.
                    Case 1 : Cmd = "R" & numRunCurrent.Value
                    Case 2 : Cmd = "H" & numHoldCurrent.Value
                    Case 3
                        If rbDir0.Checked Then Cmd = "C0"
                        If rbDir1.Checked Then Cmd = "C1"
                    Case 4 : Cmd = "E" & numEncoderCPR.Value
                    Case 5 : Cmd = "L" & numLoadThreshold.Value
                    Case 6 : Cmd = "I" & numInitLoadError.Value
                    Case 7
                        If rbMs4.Checked Then Cmd = "M4"
                        If rbMs8.Checked Then Cmd = "M8"
                        If rbMs16.Checked Then Cmd = "M16"
                        If rbMs32.Checked Then Cmd = "M32"
                        If rbMs64.Checked Then Cmd = "M64"
                        If rbMs128.Checked Then Cmd = "M128"
                        If rbMs256.Checked Then Cmd = "M256"
                    Case 8 : Cmd = "A" & numGlobalAcceleration.Value
                    Case 9 : Cmd = "S" & numGlobalVelocity.Value
                End Select
                ' Each write waits for tmrComDelay to be disabled again, the same way
                ' GetMotorSettings does, before the next command is built.
                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
                tmrComDelay.Enabled = True
                Do Until (Not tmrComDelay.Enabled)
                    Application.DoEvents()
                Loop
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Settings")
        End Try

        ' Runs after success and after a caught exception alike. GetMotorSettings handles its own
        ' errors, so the line below always re-enables the button.
        GetMotorSettings()

        btnUpdateSettings.Enabled = True

    End Sub

    ''' <summary>
    ''' Builds B from the combo index plus one; + binds tighter than &amp;, so index 0 sends B1 and
    ''' index 2 sends B3, while no selection (index -1) sends B0. The command is written straight to
    ''' SerialPort1 for the selected motor.
    ''' </summary>
    Private Sub btnNewBaud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBaud.Click
        Dim Cmd As String

        Try
            If Not SerialPort1.IsOpen Then
                Exit Sub
            End If

            'send new baud rate command
            Cmd = "B" & cboxNewBaud.SelectedIndex + 1
            SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & Cmd & vbCr)
            ' The prompt stays visible, and nothing here changes SerialPort1's own baud rate.
            lblUserPrompt.Text = "Cycle power on controller after Baud rate change"
            lblUserPrompt.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Download new Baud rate")
        End Try
    End Sub

End Class
End Namespace
