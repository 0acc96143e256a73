' Shows a motor controller's general settings, I/O configuration and ten set points, and sends the
' user's edits back over SerialPort1. Values flow from MotorGSdata into labels, which show the
' current reading, and into numeric and radio controls, which the user edits. Each write builds a
' frame of ":", the motor address in hex, a command letter or digit, the value and a carriage
' return. The frames go out one at a time, paced by the tmrComDelay wait loop. After writing, each
' handler re-reads the matching group through GetMotorSettings, GetIOsettings or
' GetSetPointSettings so that the tab shows what MotorGSdata holds afterwards.
Imports System.IO.Ports
Namespace RallaLor
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies MotorGSdata into the settings tab. Labels are filled before the numeric controls, so
    ''' if setting a NumericUpDown.Value fails (a value outside its Minimum to Maximum range throws)
    ''' the labels are already current, but the remaining controls and radio buttons keep their old
    ''' state and a message box reports the error.
    ''' </summary>
    Private Sub UpdateSettingsData()
        Try

            lblRunCurrent.Text = MotorGSdata.Run_I
            lblHoldCurrent.Text = MotorGSdata.Hold_I
            lblCountsRev.Text = MotorGSdata.ENC_CPR
            lblLoadThreshold.Text = MotorGSdata.Load
            lblInitLoadError.Text = MotorGSdata.Init_Error

            lblGlobalVelocity.Text = MotorGSdata.Speed_NV
            lblGlobalAcceleration.Text = MotorGSdata.accel_NV
            lblSoftwareVersion.Text = MotorGSdata.SwRev


            numRunCurrent.Value = MotorGSdata.Run_I
            numHoldCurrent.Value = MotorGSdata.Hold_I
            numEncoderCPR.Value = MotorGSdata.ENC_CPR
            numLoadThreshold.Value = MotorGSdata.Load
            numInitLoadError.Value = MotorGSdata.Init_Error
            numGlobalVelocity.Value = MotorGSdata.Speed_NV
            numGlobalAcceleration.Value = MotorGSdata.accel_NV

            ' The microstep value is matched as text. A value outside 4 to 256 (for example "2")
            ' matches no case, so the previously checked radio button stays checked and would be
            ' sent back unchanged by btnUpdateSettings_Click.
            Select Case MotorGSdata.Microsteps
                Case "4" : rbMs4.Checked = True
                Case "8" : rbMs8.Checked = True
                Case "16" : rbMs16.Checked = True
                Case "32" : rbMs32.Checked = True
                Case "64" : rbMs64.Checked = True
                Case "128" : rbMs128.Checked = True
                Case "256" : rbMs256.Checked = True
            End Select

            ' Direction is only "0" or "1"; any other value leaves both radio buttons as they
            ' were.
            Select Case MotorGSdata.CW_CCW
                Case "0" : rbDir0.Checked = True
                Case "1" : rbDir1.Checked = True
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Settings Data")
        End Try
    End Sub

    ''' <summary>
    ''' Writes nine settings in a fixed order: R, H, C, E, L, I, M, A, S. For motor 10 with a run
    ''' current of 800, step 1 sends ":AR800" followed by CR, because Hex(10) is "A".
    ''' </summary>
    Private Sub btnUpdateSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSettings.Click
        Dim cmdStr As String = ""
        Try

            ' Exit Sub leaves before the button is disabled, so nothing needs restoring and no
            ' re-read happens when the port is closed.
            If Not SerialPort1.IsOpen Then Exit Sub

            ' Application.DoEvents in the wait loop still processes clicks, so disabling the
            ' button stops a second click from starting a nested send loop.
            btnUpdateSettings.Enabled = False

            For i As Integer = 1 To 9

                Select Case i
                    Case 1
                        cmdStr = "R" & numRunCurrent.Value
                    Case 2
                        cmdStr = "H" & numHoldCurrent.Value
                    Case 3
                        ' If neither direction button is checked, cmdStr still holds the "H"
                        ' command from step 2, and that command is sent a second time.
                        If rbDir0.Checked = True Then cmdStr = "C0"
                        If rbDir1.Checked = True Then cmdStr = "C1"
                    Case 4
                        cmdStr = "E" & numEncoderCPR.Value
                    Case 5
                        cmdStr = "L" & numLoadThreshold.Value
                    Case 6
                        cmdStr = "I" & numInitLoadError.Value
                    Case 7
                        ' Separate Ifs rather than ElseIf; within one radio group at most one is
                        ' checked. If none is, cmdStr keeps the "I" command from step 6.
                        If rbMs4.Checked = True Then cmdStr = "M4"
                        If rbMs8.Checked = True Then cmdStr = "M8"
                        If rbMs16.Checked = True Then cmdStr = "M16"
                        If rbMs32.Checked = True Then cmdStr = "M32"
                        If rbMs64.Checked = True Then cmdStr = "M64"
                        If rbMs128.Checked = True Then cmdStr = "M128"
                        If rbMs256.Checked = True Then cmdStr = "M256"
                    Case 8
                        cmdStr = "A" & numGlobalAcceleration.Value
                    Case 9
                        cmdStr = "S" & numGlobalVelocity.Value
                End Select

                ' Every command goes to the single motor address in MotorGSdata.SelectMotor,
                ' written directly to the port rather than through TxQueue.
                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                ' Pacing: the timer is switched on and the UI thread keeps pumping messages until
                ' tmrComDelay.Enabled becomes False, so at most one command is written per timer
                ' period.
                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Settings")
        End Try
        ' Placed after the Try, so the settings are re-read and the button is re-enabled whether
        ' the loop finished or threw.
        GetMotorSettings()
        btnUpdateSettings.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends one baud-rate command with no pacing and no re-read. The code is the combo box index
    ''' plus one: the first entry gives "B1". With nothing selected the index is -1, giving "B0".
    ''' </summary>
    Private Sub btnNewBaud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBaud.Click
        Try
            If Not SerialPort1.IsOpen Then Exit Sub
            Dim cmdStr As String = "B" & cboxNewBaud.SelectedIndex + 1
            SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)
            ' The prompt stays visible; nothing in this file hides it again.
            lblUserPrompt.Text = "Cycle power on controller after Baud rate change"
            lblUserPrompt.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Download new Baud rate")
        End Try
    End Sub

    Private Sub btnDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaults.Click
        Dim cmdStr As String = ""
        ' This picks the row of DataMotor.Tables(0) whose values are sent. Columns 1 to 10 become
        ' R, H, E, L, I, S, A, M, C and O, and column 0 is never sent. If nothing is selected
        ' (index -1), Rows(-1) throws inside the Try, the message box shows and both buttons come
        ' back.
        Dim motorSelected As Integer = cboxMotors.SelectedIndex
        ' Both update buttons are disabled because each runs its own DoEvents send loop on the
        ' same port.
        Try

            If Not SerialPort1.IsOpen Then Exit Sub

            btnDefaults.Enabled = False
            btnUpdateSettings.Enabled = False

            ' Ten commands, in a different order from btnUpdateSettings_Click: S comes before A,
            ' and an extra "O" command from column 10 is sent last.
            For i As Integer = 1 To 10

                Select Case i
                    Case 1
                        cmdStr = "R" & DataMotor.Tables(0).Rows(motorSelected).Item(1).ToString
                    Case 2
                        cmdStr = "H" & DataMotor.Tables(0).Rows(motorSelected).Item(2).ToString
                    Case 3
                        cmdStr = "E" & DataMotor.Tables(0).Rows(motorSelected).Item(3).ToString
                    Case 4
                        cmdStr = "L" & DataMotor.Tables(0).Rows(motorSelected).Item(4).ToString
                    Case 5
                        cmdStr = "I" & DataMotor.Tables(0).Rows(motorSelected).Item(5).ToString
                    Case 6
                        cmdStr = "S" & DataMotor.Tables(0).Rows(motorSelected).Item(6).ToString
                    Case 7
                        cmdStr = "A" & DataMotor.Tables(0).Rows(motorSelected).Item(7).ToString
                    Case 8
                        ' Cell values are sent as their ToString text, so the table must hold
                        ' exactly what the controller expects, for example "16" for the M command.
                        cmdStr = "M" & DataMotor.Tables(0).Rows(motorSelected).Item(8).ToString
                    Case 9
                        cmdStr = "C" & DataMotor.Tables(0).Rows(motorSelected).Item(9).ToString
                    Case 10
                        cmdStr = "O" & DataMotor.Tables(0).Rows(motorSelected).Item(10).ToString
                End Select

                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next
            ' Inside the Try, so on error the re-read is skipped and only the buttons are restored
            ' in the Catch.
            GetMotorSettings()
            btnUpdateSettings.Enabled = True
            btnDefaults.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Download Default Settings")
            btnUpdateSettings.Enabled = True
            btnDefaults.Enabled = True
        End Try
    End Sub


#Region "IO_Tab"


    ''' <summary>
    ''' Asks for the seven I/O configuration values by queueing the bare letters T through Z on
    ''' MotorGSdata.TxQueue, with the same pacing loop between entries.
    ''' </summary>
    Private Sub GetIOsettings()
        Dim cmdStr As String = ""
        Try

            If Not SerialPort1.IsOpen Then Exit Sub


            For i As Integer = 1 To 7

                Select Case i
                    Case 1
                        cmdStr = "T"
                    Case 2
                        cmdStr = "U"
                    Case 3
                        cmdStr = "V"
                    Case 4
                        cmdStr = "W"
                    Case 5
                        cmdStr = "X"
                    Case 6
                        cmdStr = "Y"
                    Case 7
                        cmdStr = "Z"
                End Select

                ' Queued rather than written, unlike the write handlers, which call
                ' SerialPort1.Write directly.
                MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next
            ' UpdateIO runs after the last pacing wait and shows whatever MotorGSdata holds at
            ' that moment.
            UpdateIO()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Config I/O Tab")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the seven I/O values: T, U, V and W for inputs 1 to 4, X and Y for outputs 1 and 2,
    ''' and Z for the encoder. For example, input 2 set to 3 on motor 1 sends ":1U3" followed by CR.
    ''' </summary>
    Private Sub btnIOsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIOsend.Click
        Dim cmdStr As String = ""
        Try

            If Not SerialPort1.IsOpen Then Exit Sub

            ' btnUpdateSettings is disabled for the duration of the loop and restored both on
            ' success and in the Catch.
            btnUpdateSettings.Enabled = False

            For i As Integer = 1 To 7

                Select Case i
                    Case 1
                        cmdStr = "T" & numInput1.Value
                    Case 2
                        cmdStr = "U" & numInput2.Value
                    Case 3
                        cmdStr = "V" & numInput3.Value
                    Case 4
                        cmdStr = "W" & numInput4.Value
                    Case 5
                        cmdStr = "X" & numOutput1.Value
                    Case 6
                        cmdStr = "Y" & numOutput2.Value
                    Case 7
                        cmdStr = "Z" & numEncoder.Value
                End Select

                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next

            ' Re-reads the I/O group so the labels reflect the values after the write.
            GetIOsettings()

            btnUpdateSettings.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "I/O Send")
            btnUpdateSettings.Enabled = True
        End Try
    End Sub


    ''' <summary>
    ''' Has no Try of its own. A value outside a NumericUpDown's range throws up to GetIOsettings,
    ''' whose Catch shows "Config I/O Tab". The labels are set first, so they are already updated
    ''' when that happens.
    ''' </summary>
    Private Sub UpdateIO()
        lblConfigInput1.Text = MotorGSdata.IN_CFG_1
        lblConfigInput2.Text = MotorGSdata.IN_CFG_2
        lblConfigInput3.Text = MotorGSdata.IN_CFG_3
        lblConfigInput4.Text = MotorGSdata.IN_CFG_4
        lblConfigOutput1.Text = MotorGSdata.OUT_CFG_1
        lblConfigOutput2.Text = MotorGSdata.OUT_CFG_2
        lblConfigEncoder.Text = MotorGSdata.IN_IDX_CFG

        numInput1.Value = MotorGSdata.IN_CFG_1
        numInput2.Value = MotorGSdata.IN_CFG_2
        numInput3.Value = MotorGSdata.IN_CFG_3
        numInput4.Value = MotorGSdata.IN_CFG_4
        numOutput1.Value = MotorGSdata.OUT_CFG_1
        numOutput2.Value = MotorGSdata.OUT_CFG_2
        numEncoder.Value = MotorGSdata.IN_IDX_CFG
    End Sub
#End Region

#Region "SetPoint_Tab"

    ''' <summary>
    ''' Requests set points 0 to 9 by queueing the bare digit for each index, with the pacing loop
    ''' between entries, then refreshes the tab from MotorGSdata.
    ''' </summary>
    Private Sub GetSetPointSettings()
        Dim cmdStr As String = ""
        Try

            If Not SerialPort1.IsOpen Then Exit Sub


            For i As Integer = 1 To 10

                Select Case i
                    Case 1
                        cmdStr = "0"
                    Case 2
                        cmdStr = "1"
                    Case 3
                        cmdStr = "2"
                    Case 4
                        cmdStr = "3"
                    Case 5
                        cmdStr = "4"
                    Case 6
                        cmdStr = "5"
                    Case 7
                        cmdStr = "6"
                    Case 8
                        cmdStr = "7"
                    Case 9
                        cmdStr = "8"
                    Case 10
                        cmdStr = "9"
                End Select

                ' The digit follows the hex address directly, so for motor 1 set point 3 the
                ' queued frame is ":13" followed by CR.
                MotorGSdata.TxQueue.Enqueue(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next
            UpdateSetPoints()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Set Point Settings")
        End Try
    End Sub

    ''' <summary>
    ''' Writes ten set points, each as the index digit followed by value, velocity and acceleration
    ''' separated by commas.
    ''' </summary>
    Private Sub btnUpdateSetPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSetPoints.Click
        Dim cmdStr As String = ""
        Try

            If Not SerialPort1.IsOpen Then Exit Sub

            btnUpdateSettings.Enabled = False

            For i As Integer = 1 To 10

                Select Case i
                    Case 1
                        ' Worked example: set point 0 with value 1500, velocity 200 and
                        ' acceleration 50 gives "01500,200,50". On motor 1 the frame is
                        ' ":101500,200,50" followed by CR, so the index digit sits directly before
                        ' the value.
                        cmdStr = "0" & numValueSetPoint0.Value & "," & numVelocitySP0.Value & "," & numAccelSP0.Value
                    Case 2
                        cmdStr = "1" & numValueSetPoint1.Value & "," & numVelocitySP1.Value & "," & numAccelSP1.Value
                    Case 3
                        cmdStr = "2" & numValueSetPoint2.Value & "," & numVelocitySP2.Value & "," & numAccelSP2.Value
                    Case 4
                        cmdStr = "3" & numValueSetPoint3.Value & "," & numVelocitySP3.Value & "," & numAccelSP3.Value
                    Case 5
                        cmdStr = "4" & numValueSetPoint4.Value & "," & numVelocitySP4.Value & "," & numAccelSP4.Value
                    Case 6
                        cmdStr = "5" & numValueSetPoint5.Value & "," & numVelocitySP5.Value & "," & numAccelSP5.Value
                    Case 7
                        cmdStr = "6" & numValueSetPoint6.Value & "," & numVelocitySP6.Value & "," & numAccelSP6.Value
                    Case 8
                        cmdStr = "7" & numValueSetPoint7.Value & "," & numVelocitySP7.Value & "," & numAccelSP7.Value
                    Case 9
                        cmdStr = "8" & numValueSetPoint8.Value & "," & numVelocitySP8.Value & "," & numAccelSP8.Value
                    Case 10
                        cmdStr = "9" & numValueSetPoint9.Value & "," & numVelocitySP9.Value & "," & numAccelSP9.Value
                End Select

                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmdStr & vbCr)

                tmrComDelay.Enabled = True
                While (tmrComDelay.Enabled = True)
                    Application.DoEvents()
                End While

            Next
            ' Inside the Try: on error the set points are not re-read, and only btnUpdateSettings
            ' is restored.
            GetSetPointSettings()
            btnUpdateSettings.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Set Points")
            btnUpdateSettings.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Fills all thirty labels before any numeric control. An out-of-range value then throws from
    ''' the numeric part into GetSetPointSettings' Catch, and the labels already show the new
    ''' values.
    ''' </summary>
    Private Sub UpdateSetPoints()
        With MotorGSdata
            lblValueSetPoint0.Text = .Sp0
            lblValueSetPoint1.Text = .Sp1
            lblValueSetPoint2.Text = .Sp2
            lblValueSetPoint3.Text = .Sp3
            lblValueSetPoint4.Text = .Sp4
            lblValueSetPoint5.Text = .Sp5
            lblValueSetPoint6.Text = .Sp6
            lblValueSetPoint7.Text = .Sp7
            lblValueSetPoint8.Text = .Sp8
            lblValueSetPoint9.Text = .Sp9
            lblVelocitySP0.Text = .VelocitySP0
            lblVelocitySP1.Text = .VelocitySP1
            lblVelocitySP2.Text = .VelocitySP2
            lblVelocitySP3.Text = .VelocitySP3
            lblVelocitySP4.Text = .VelocitySP4
            lblVelocitySP5.Text = .VelocitySP5
            lblVelocitySP6.Text = .VelocitySP6
            lblVelocitySP7.Text = .VelocitySP7
            lblVelocitySP8.Text = .VelocitySP8
            lblVelocitySP9.Text = .VelocitySP9

            lblAccelSP0.Text = .AccelSP0
            lblAccelSP1.Text = .AccelSP1
            lblAccelSP2.Text = .AccelSP2
            lblAccelSP3.Text = .AccelSP3
            lblAccelSP4.Text = .AccelSP4
            lblAccelSP5.Text = .AccelSP5
            lblAccelSP6.Text = .AccelSP6
            lblAccelSP7.Text = .AccelSP7
            lblAccelSP8.Text = .AccelSP8
            lblAccelSP9.Text = .AccelSP9

            ' Setting each NumericUpDown.Value must stay within that control's Minimum and
            ' Maximum; the first failure stops the rest of the numeric updates.
            numValueSetPoint0.Value = .Sp0
            numValueSetPoint1.Value = .Sp1
            numValueSetPoint2.Value = .Sp2
            numValueSetPoint3.Value = .Sp3
            numValueSetPoint4.Value = .Sp4
            numValueSetPoint5.Value = .Sp5
            numValueSetPoint6.Value = .Sp6
            numValueSetPoint7.Value = .Sp7
            numValueSetPoint8.Value = .Sp8
            numValueSetPoint9.Value = .Sp9
            numVelocitySP0.Value = .VelocitySP0
            numVelocitySP1.Value = .VelocitySP1
            numVelocitySP2.Value = .VelocitySP2
            numVelocitySP3.Value = .VelocitySP3
            numVelocitySP4.Value = .VelocitySP4
            numVelocitySP5.Value = .VelocitySP5
            numVelocitySP6.Value = .VelocitySP6
            numVelocitySP7.Value = .VelocitySP7
            numVelocitySP8.Value = .VelocitySP8
            numVelocitySP9.Value = .VelocitySP9
            numAccelSP0.Value = .AccelSP0
            numAccelSP1.Value = .AccelSP1
            numAccelSP2.Value = .AccelSP2
            numAccelSP3.Value = .AccelSP3
            numAccelSP4.Value = .AccelSP4
            numAccelSP5.Value = .AccelSP5
            numAccelSP6.Value = .AccelSP6
            numAccelSP7.Value = .AccelSP7
            numAccelSP8.Value = .AccelSP8
            numAccelSP9.Value = .AccelSP9
        End With
    End Sub

#End Region

End Class
End Namespace
