Imports System.Diagnostics
Imports System.Drawing
Imports System.IO

''' <summary>The setup program's jobs against the stand-in controller (motors 1 and A).</summary>
Public Class SetupJobTests

    ''' <summary>Selects motor 1 and shows the Motor Test tab in Position mode.</summary>
    Private Shared Sub OnMotorTest(program As RunningProgram)
        program.SelectMotor(1)
        program.ShowTab(1)
        program.Ui(Sub() program.Form.rbPosition.Checked = True)
    End Sub

    ''' <summary>
    ''' The test walks the status indicators through one cycle. Not Init is lit at the start.
    ''' Initialize lights Ready and dims Not Init. Home with the third choice lights Homed and dims
    ''' Ready. Hard Stop turns the position-error label red. Soft Stop brings Ready back and turns
    ''' the error label Maroon.
    ''' </summary>
    <Fact>
    Public Sub InitializeHomeAndStopsChangeTheMotorState()
        RunningProgram.Check(Me, Sub(program)
                                     OnMotorTest(program)
                                     Dim form As MainForm = program.Form
                                     program.WaitUntil(Function() form.lblNotInit.BackColor = Color.Lime)
                                     program.Ui(Sub() form.btnInitialize.PerformClick())
                                     program.WaitUntil(Function() form.lblReady.BackColor = Color.Lime AndAlso form.lblNotInit.BackColor = Color.DarkGreen)
                                     program.Ui(Sub()
                                                    ' The home choice is set in the same Invoke as the
                                                    ' click, so nothing on the window's thread runs
                                                    ' between the two.
                                                    form.cBoxHome.SelectedIndex = 2
                                                    form.btnHome.PerformClick()
                                                End Sub)
                                     program.WaitUntil(Function() form.lblHomed.BackColor = Color.Lime AndAlso form.lblReady.BackColor = Color.DarkGreen)
                                     program.Ui(Sub() form.btnHardStop.PerformClick())
                                     ' Hard Stop's result is waited for before Soft Stop is
                                     ' pressed, so the last wait sees Soft Stop's effect and not a
                                     ' leftover state.
                                     program.WaitUntil(Function() form.lblPosError.BackColor = Color.Red)
                                     program.Ui(Sub() form.btnSoftStop.PerformClick())
                                     program.WaitUntil(Function() form.lblReady.BackColor = Color.Lime AndAlso form.lblPosError.BackColor = Color.Maroon)
                                 End Sub, "1 A")
    End Sub

    ''' <summary>
    ''' Values are typed as a user types them (text, then Enter through OnKeyPress), and the labels
    ''' are checked against what comes back.
    ''' </summary>
    <Fact>
    Public Sub VelocityAndAbsoluteModesSendTypedValuesAndShowTheirReadings()
        RunningProgram.Check(Me, Sub(program)
                                     OnMotorTest(program)
                                     Dim form As MainForm = program.Form
                                     program.Type(form.tboxVelocitySet, "1500")
                                     program.Type(form.tboxAccelSet, "300")
                                     ' Acceleration is read from the form's MotorGSdata instead of
                                     ' a label.
                                     program.WaitUntil(Function() form.lblVelocity.Text = "1500" AndAlso form.MotorGSdata.Accel = "300")
                                     program.Ui(Sub() form.rbVelocity.Checked = True)
                                     ' In Velocity mode the value still goes into tboxMotorPosSet;
                                     ' typing 2000 there is expected to show 30 on the RPM label,
                                     ' not the typed number.
                                     program.Type(form.tboxMotorPosSet, "2000")
                                     program.WaitUntil(Function() form.lblRPM.Text = "30")
                                     program.Ui(Sub() form.rbAbsolute.Checked = True)
                                     ' The absolute-position label is checked visible before its
                                     ' text is waited on.
                                     program.Ui(Sub() Assert.True(form.lblAbsolutePosition.Visible))
                                     program.Type(form.tboxMotorPosSet, "2500")
                                     program.WaitUntil(Function() form.lblAbsolutePosition.Text = "2500")
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub RunningASetPointLoadsItsValuesAndMovesThere()
        RunningProgram.Check(Me, Sub(program)
                                     OnMotorTest(program)
                                     Dim form As MainForm = program.Form
                                     ' Checking set point 3 is the only action. The boxes are
                                     ' asserted without a wait, so they must be filled by the time
                                     ' the check has been handled. 3000, 800 and 230 are the same
                                     ' numbers SelectingAMotorReadsItsSettingsIntoTheTabs reads
                                     ' for motor 10's set point 3.
                                     program.Ui(Sub() form.rbSP3.Checked = True)
                                     program.Ui(Sub() Assert.Equal({"3000", "800", "230"}, {form.tboxMotorPosSet.Text, form.tboxVelocitySet.Text, form.tboxAccelSet.Text}))
                                     ' Only the position label waits, because it follows the
                                     ' motor's reported position.
                                     program.WaitUntil(Function() form.lblMotorPosition.Text = "3000")
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub OutputsAreForcedAndInputsScanned()
        RunningProgram.Check(Me, Sub(program)
                                     OnMotorTest(program)
                                     Dim form As MainForm = program.Form
                                     program.Ui(Sub()
                                                    ' Both outputs are forced in one Invoke. The wait
                                                    ' reads the "1"/"0" strings in MotorGSdata, so the
                                                    ' reported output state decides when it passes, not
                                                    ' the check boxes.
                                                    form.ckboxOutput1.Checked = True
                                                    form.ckboxOutput2.Checked = True
                                                End Sub)
                                     program.WaitUntil(Function() form.MotorGSdata.OutStatus1 = "1" AndAlso form.MotorGSdata.OutStatus2 = "1")
                                     program.Ui(Sub() form.ckboxOutput1.Checked = False)
                                     program.WaitUntil(Function() form.MotorGSdata.OutStatus1 = "0")
                                     ' The four input labels are joined in order 1 to 4. "1010"
                                     ' therefore means inputs 1 and 3 read 1, and inputs 2 and 4
                                     ' read 0.
                                     program.Ui(Sub() form.ckboxScanInputs.Checked = True)
                                     program.WaitUntil(Function() String.Concat(form.lblInputValue1.Text, form.lblInputValue2.Text, form.lblInputValue3.Text, form.lblInputValue4.Text) = "1010")
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub UpdateSettingsWritesAndReadsBack()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(1)
                                     program.ShowTab(2)
                                     Dim form As MainForm = program.Form
                                     program.Ui(Sub()
                                                    ' All four settings and the Update click share one
                                                    ' Invoke. The asserts run in the next Invoke with no
                                                    ' wait, so the write and the read-back must be done
                                                    ' when the click returns.
                                                    form.numRunCurrent.Value = 25
                                                    form.numGlobalVelocity.Value = 2500
                                                    form.rbMs32.Checked = True
                                                    form.rbDir1.Checked = True
                                                    form.btnUpdateSettings.PerformClick()
                                                End Sub)
                                     program.Ui(Sub()
                                                    Assert.Equal({"25", "2500"}, {form.lblRunCurrent.Text, form.lblGlobalVelocity.Text})
                                                    ' Microsteps and direction have no labels; the
                                                    ' rbMs32 and rbDir1 choices come back as "32" and
                                                    ' "1" in MotorGSdata.
                                                    Assert.Equal({"32", "1"}, {form.MotorGSdata.Microsteps, form.MotorGSdata.CW_CCW})
                                                End Sub)
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub DownloadDefaultsSendsTheRowAndInputsOnlyWhereThePartIsNot85()
        RunningProgram.Check(Me, Sub(program)
                                     Dim form As MainForm = program.Form
                                     program.SelectMotor(1)
                                     ' Each row names the motor button, the cboxMotors index and
                                     ' the expected run current and input pair. Index 1 is
                                     ' "23-2020", whose row gives inputs 3 and 4 ("34"). Index 2
                                     ' is "85-3030", so motor 10 keeps its own inputs 1 and 2
                                     ' ("12", as read at selection).
                                     For Each download In {New With {.Motor = 1, .Part = 1, .Run = "25", .Inputs = "34"}, New With {.Motor = 10, .Part = 2, .Run = "12", .Inputs = "12"}}
                                         program.ShowTab(0)
                                         ' The motor is switched from tab 0; Find searches the
                                         ' nested controls by name.
                                         program.Ui(Sub() CType(form.Controls.Find("rbMotor" & download.Motor, True)(0), RadioButton).Checked = True)
                                         program.ShowTab(2)
                                         program.Ui(Sub()
                                                        form.cboxMotors.SelectedIndex = download.Part
                                                        form.btnDefaults.PerformClick()
                                                    End Sub)
                                         program.Ui(Sub()
                                                        Assert.Equal(download.Run, form.lblRunCurrent.Text)
                                                        ' Both buttons are expected enabled again once the
                                                        ' click has returned.
                                                        Assert.True(form.btnDefaults.Enabled AndAlso form.btnUpdateSettings.Enabled)
                                                    End Sub)
                                         program.ShowTab(3)
                                         ' The two input labels on tab 3 are joined, so "34" means
                                         ' input 1 is 3 and input 2 is 4.
                                         program.Ui(Sub() Assert.Equal(download.Inputs, form.lblConfigInput1.Text & form.lblConfigInput2.Text))
                                     Next
                                     ' With no part chosen the download fails and both buttons still work.
                                     program.ShowTab(2)
                                     ' The answer is armed before the click. The failed download
                                     ' shows a modal box, and the Invoke around the click does not
                                     ' return until the timer that AnswerDialog starts closes it.
                                     program.AnswerDialog("Download Default Settings", Sub(box) box.Close())
                                     program.Ui(Sub()
                                                    form.cboxMotors.SelectedIndex = -1
                                                    form.btnDefaults.PerformClick()
                                                End Sub)
                                     program.Ui(Sub() Assert.True(form.btnDefaults.Enabled AndAlso form.btnUpdateSettings.Enabled))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub ChangeBaudRateSendsItAndAsksForAPowerCycle()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(1)
                                     Dim form As MainForm = program.Form
                                     program.Ui(Sub()
                                                    ' The prompt is asserted in the same Invoke as the
                                                    ' click, so it must be set during the click itself.
                                                    form.cboxNewBaud.SelectedIndex = 2
                                                    form.btnNewBaud.PerformClick()
                                                    Assert.Equal("Cycle power on controller after Baud rate change", form.lblUserPrompt.Text)
                                                End Sub)
                                     ' TxOK turning true is waited for, and only then is the error
                                     ' label read.
                                     program.WaitUntil(Function() form.MotorGSdata.TxOK)
                                     program.Ui(Sub() Assert.Equal("No Comm Errors", form.lblComError.Text))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub ConfigureIoSendWritesAndReadsBack()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(10)
                                     program.ShowTab(3)
                                     Dim form As MainForm = program.Form
                                     program.Ui(Sub()
                                                    form.numInput3.Value = 4
                                                    form.numOutput2.Value = 3
                                                    form.numEncoder.Value = 2
                                                    form.btnIOsend.PerformClick()
                                                End Sub)
                                     ' The labels must hold the sent values 4, 3 and 2 as soon as
                                     ' the click returns.
                                     program.Ui(Sub() Assert.Equal({"4", "3", "2"}, {form.lblConfigInput3.Text, form.lblConfigOutput2.Text, form.lblConfigEncoder.Text}))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub UpdateSetPointsWritesAllTenAndReadsBack()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(1)
                                     program.ShowTab(4)
                                     Dim form As MainForm = program.Form
                                     program.Ui(Sub()
                                                    ' Only three of the thirty fields change. Set point
                                                    ' 9, untouched here, is expected back as 9000, the
                                                    ' value also seen at selection.
                                                    form.numValueSetPoint0.Value = 1234
                                                    form.numVelocitySP5.Value = 777
                                                    form.numAccelSP9.Value = 99
                                                    form.btnUpdateSetPoints.PerformClick()
                                                End Sub)
                                     program.Ui(Sub() Assert.Equal({"1234", "777", "99", "9000"}, {form.lblValueSetPoint0.Text, form.lblVelocitySP5.Text, form.lblAccelSP9.Text, form.lblValueSetPoint9.Text}))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub SaveSettingsWritesTheReportAndRemembersTheFolder()
        RunningProgram.Check(Me, Sub(program)
                                     ' A fixed folder under the temp path is used. The report is
                                     ' deleted first, so the text read later can only come from
                                     ' this save.
                                     Dim folder As String = Path.Combine(Path.GetTempPath(), "ncmotor-report")
                                     Directory.CreateDirectory(folder)
                                     Dim report As String = Path.Combine(folder, "motor10.txt")
                                     File.Delete(report)
                                     program.SelectMotor(10)
                                     program.ShowTab(0)
                                     ' The answer is armed before the click because the save
                                     ' dialog is modal. The Invoke holding the click returns only
                                     ' after the dialog closes, and the report is read right after
                                     ' that.
                                     program.AnswerSaveDialog(report)
                                     program.Ui(Sub() program.Form.btnSaveConfigToFile.PerformClick())
                                     Dim text As String = File.ReadAllText(report)
                                     Assert.Contains("Motor Number: 10", text)
                                     Assert.Contains("Software Version: 2.1.10", text)
                                     ' Motor 10's readings as selection shows them (run current
                                     ' 20, velocity 2000, acceleration 500) are expected with a
                                     ' tab after each label.
                                     Assert.Contains("Run Current:" & vbTab & "20", text)
                                     Assert.Contains("Global Velocity:" & vbTab & "2000", text)
                                     Assert.Contains("Global Acceleration:" & vbTab & "500", text)
                                     Assert.Contains("Input 2: 2 - Rising Edge (motor soft stop)", text)
                                     Assert.Contains("Output 2: 2 - Motor Moving", text)
                                     Assert.Contains("Set Point 4: 4000  Velocity: 900  Acceleration: 240", text)
                                     ' A cancelled second save must still leave InitialDirectory
                                     ' at the first save's folder.
                                     program.AnswerSaveDialog(Nothing)
                                     program.Ui(Sub() program.Form.btnSaveConfigToFile.PerformClick())
                                     program.Ui(Sub() Assert.Equal(folder, program.Form.SaveFileDialog1.InitialDirectory))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub PortBaudAndHomeInputAreThereAtTheNextStart()
        RunningProgram.Check(Me, Sub(program)
                                     ' The baud is chosen before the port opens and the home input
                                     ' after the motor is selected, so each is a user change that
                                     ' has to be kept.
                                     program.Ui(Sub() program.Form.cboxBaud.SelectedItem = "19200")
                                     program.SelectMotor(1)
                                     program.ShowTab(1)
                                     program.Ui(Sub() program.Form.cBoxHome.SelectedIndex = 3)
                                     ' This ends the first program. Check's Using disposes it
                                     ' again, which then only joins the thread, since UiThread is
                                     ' no longer alive.
                                     program.Dispose()
                                     ' The settings are reread from disk because the restarted
                                     ' program runs in the same process and would otherwise see
                                     ' the values still in memory.
                                     RunningProgram.ReloadSettings()
                                     Using restarted As New RunningProgram()
                                         restarted.Ui(Sub()
                                                          Assert.Equal(StandIn.Port, restarted.Form.cboxPorts.SelectedItem)
                                                          Assert.Equal("19200", restarted.Form.cboxBaud.SelectedItem)
                                                          Assert.Equal(19200, restarted.Form.SerialPort1.BaudRate)
                                                      End Sub)
                                         restarted.SelectMotor(1)
                                         restarted.Ui(Sub() Assert.Equal(3, restarted.Form.cBoxHome.SelectedIndex))
                                     End Using
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub NoReplyTurnsTheRxLedRedAndShowsTheError()
        RunningProgram.Check(Me, Sub(program)
                                     OnMotorTest(program)
                                     program.Line.Unplug()
                                     program.WaitUntil(Function() program.Form.lblRx.BackColor = Color.Red AndAlso program.Form.lblComError.Text.StartsWith("Communication Error."))
                                 End Sub, "1 A")
    End Sub
    <Fact>
    Public Sub HelpOpensTheProgramsHelpFileInTheViewer()
        RunningProgram.Check(Me, Sub(program)
                                     ' The help file is read as ASCII bytes and must start with
                                     ' the ITSF signature of a compiled help file and name
                                     ' /index.html.
                                     Dim helpFile As String = Path.Combine(RunningProgram.Folder, "TALNOVIO Motor Setup.chm")
                                     Dim content As String = System.Text.Encoding.ASCII.GetString(File.ReadAllBytes(helpFile))
                                     Assert.StartsWith("ITSF", content)
                                     Assert.Contains("/index.html", content)
                                     program.Ui(Sub() program.Form.btnHelp.PerformClick())
                                     ' MONO_HELP_VIEWER, passed to the child through env, names
                                     ' the viewer; WaitFor polls the process list until a process
                                     ' with that name runs.
                                     Dim viewer As Process = RunningProgram.WaitFor(Function() Process.GetProcessesByName("xchm").FirstOrDefault())
                                     ' /proc/<id>/cmdline holds the viewer's arguments, so the
                                     ' help file's full path must be among them; the viewer is
                                     ' then killed.
                                     Assert.Contains(helpFile, File.ReadAllText("/proc/" & viewer.Id & "/cmdline"))
                                     viewer.Kill()
                                 End Sub, env:=New Dictionary(Of String, String) From {{"MONO_HELP_VIEWER", "xchm"}})
    End Sub
End Class
