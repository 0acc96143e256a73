Imports System.Drawing
Imports System.IO
Imports System.Threading

''' <summary>
''' The main window is tested on its own: start-up lists, the connection scan and its edge cases,
''' reading a motor's settings, and handling of replies from the line.
''' </summary>
Public Class SetupProgramTests

    <Fact>
    Public Sub StartListsPortsAndDefaultMotors()
        RunningProgram.Check(Me, Sub(program)
                                     program.Ui(Sub()
                                                    Assert.Equal("Motor Setup   v2.2", program.Form.Text)
                                                    Assert.Contains(StandIn.Port, program.Form.cboxPorts.Items.Cast(Of String))
                                                    Assert.Equal({"17-1010", "23-2020", "85-3030"}, program.Form.cboxMotors.Items.Cast(Of String))
                                                    Assert.Equal(0, program.Form.TabControl.SelectedIndex)
                                                End Sub)
                                 End Sub, "none")
    End Sub

    <Fact>
    Public Sub TestConnectionFindsTheMotorsThatAnswer()
        RunningProgram.Check(Me, Sub(program)
                                     program.OpenPort()
                                     program.Ui(Sub() Assert.Equal(StandIn.Port & " Open", program.Form.lblComPort.Text))
                                     program.Ui(Sub() program.Form.btnTestConnection.PerformClick())
                                     program.Ui(Sub()
                                                    Assert.Equal("2", program.Form.lblMotorsConnected.Text)
                                                    Assert.Equal("Select a motor", program.Form.lblUserPrompt.Text)
                                                    Assert.True(program.Form.rbMotor1.Enabled)
                                                    Assert.True(program.Form.rbMotor10.Enabled)
                                                    Assert.False(program.Form.rbMotor2.Enabled)
                                                End Sub)
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub TestConnectionSurvivesALateReplyAndThePortClosedDuringTheScan()
        RunningProgram.Check(Me, Sub(program)
                                     Dim form As MainForm = program.Form
                                     program.OpenPort()
                                     ' A late reply from motor 1 while address 15 is probed.
                                     program.Post(Sub() form.btnTestConnection.PerformClick())
                                     ' Post starts the scan without waiting so the test can act
                                     ' during it. The reply from motor 1 is sent only once
                                     ' TestAddress, the address being probed, reaches 15.
                                     program.WaitUntil(Function() form.MotorGSdata.TestAddress = 15)
                                     program.Line.Send(":1z2.1.1")
                                     ' The scan is over when its button is enabled again. The
                                     ' count stays 2, so the late reply adds no motor.
                                     program.WaitUntil(Function() form.btnTestConnection.Enabled)
                                     program.Ui(Sub() Assert.Equal("2", form.lblMotorsConnected.Text))
                                     ' The port closed while the scan waits: the scan reports it and runs again once the port is open.
                                     program.AnswerDialog("Test Connection", Sub(box) box.Close())
                                     ' Post is used again because this scan ends in a modal box,
                                     ' which the AnswerDialog armed just before closes.
                                     program.Post(Sub() form.btnTestConnection.PerformClick())
                                     program.WaitUntil(Function() form.MotorGSdata.TestAddress = 3)
                                     ' A second click on btnComPort closes the port while address
                                     ' 3 is probed; ConnectionTest turning false shows the scan
                                     ' stopped.
                                     program.Ui(Sub() form.btnComPort.PerformClick())
                                     program.WaitUntil(Function() Not form.MotorGSdata.ConnectionTest)
                                     program.OpenPort()
                                     program.Ui(Sub() Assert.True(form.btnTestConnection.Enabled))
                                     ' Invoke waits for the whole scan, so the count read next is
                                     ' final.
                                     program.Ui(Sub() form.btnTestConnection.PerformClick())
                                     program.Ui(Sub() Assert.Equal("2", form.lblMotorsConnected.Text))
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub TestConnectionWithNoMotorsSaysSo()
        RunningProgram.Check(Me, Sub(program)
                                     program.OpenPort()
                                     ' With no motor answering, the count must be "0" with its
                                     ' prompt.
                                     program.Ui(Sub() program.Form.btnTestConnection.PerformClick())
                                     program.Ui(Sub()
                                                    Assert.Equal("0", program.Form.lblMotorsConnected.Text)
                                                    Assert.Equal("No Motors Detected", program.Form.lblUserPrompt.Text)
                                                End Sub)
                                 End Sub, "none")
    End Sub

    <Fact>
    Public Sub SelectingAMotorReadsItsSettingsIntoTheTabs()
        RunningProgram.Check(Me, Sub(program)
                                     program.OpenPort()
                                     program.Ui(Sub() program.Form.btnTestConnection.PerformClick())
                                     ' Post is used because selecting a motor shows frmReadData
                                     ' and Invoke would wait. The first wait, on the test thread,
                                     ' sees that form appear. WaitFor swallows
                                     ' InvalidOperationException from reading OpenForms while the
                                     ' window's thread changes it.
                                     program.Post(Sub() program.Form.rbMotor10.Checked = True)
                                     RunningProgram.WaitFor(Function() Application.OpenForms.OfType(Of frmReadData).Any(Function(f) f.Visible))
                                     program.WaitUntil(Function() Not Application.OpenForms.OfType(Of frmReadData).Any(Function(f) f.Visible))
                                     program.Ui(Sub()
                                                    Dim form As MainForm = program.Form
                                                    Assert.Equal("Motor 10 selected", form.lblMotorSelected.Text)
                                                    Assert.Equal("2.1.10", form.lblSoftwareVersion.Text)
                                                    ' The expected order is run current, hold current,
                                                    ' counts per revolution, load threshold, initial
                                                    ' load error, global velocity and global
                                                    ' acceleration.
                                                    Assert.Equal({"20", "5", "4000", "100", "50", "2000", "500"}, {form.lblRunCurrent.Text, form.lblHoldCurrent.Text, form.lblCountsRev.Text, form.lblLoadThreshold.Text, form.lblInitLoadError.Text, form.lblGlobalVelocity.Text, form.lblGlobalAcceleration.Text})
                                                    Assert.True(form.rbMs16.Checked)
                                                    ' The order is inputs 1 to 4, outputs 1 and 2, then
                                                    ' the encoder.
                                                    Assert.Equal({"1", "2", "0", "0", "1", "2", "0"}, {form.lblConfigInput1.Text, form.lblConfigInput2.Text, form.lblConfigInput3.Text, form.lblConfigInput4.Text, form.lblConfigOutput1.Text, form.lblConfigOutput2.Text, form.lblConfigEncoder.Text})
                                                    Assert.Equal({"3000", "800", "230"}, {form.lblValueSetPoint3.Text, form.lblVelocitySP3.Text, form.lblAccelSP3.Text})
                                                    ' Set point 9 is also copied into its editable box,
                                                    ' read as the Decimal 9000.
                                                    Assert.Equal(9000D, form.numValueSetPoint9.Value)
                                                End Sub)
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub MotorTestShowsTheMotorMovingToATypedPosition()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(1)
                                     program.ShowTab(1)
                                     program.Ui(Sub() program.Form.rbPosition.Checked = True)
                                     program.Type(program.Form.tboxMotorPosSet, "3000")
                                     ' The test waits for the Yellow moving state first, then for
                                     ' position 3000 with the label Olive, so the move must be
                                     ' shown and then ended.
                                     program.WaitUntil(Function() program.Form.lblMoving.BackColor = Color.Yellow)
                                     program.WaitUntil(Function() program.Form.lblMotorPosition.Text = "3000" AndAlso program.Form.lblMoving.BackColor = Color.Olive)
                                     program.Ui(Sub()
                                                    ' Velocity reads 1000 though none was typed, and the
                                                    ' motor was never initialized, so Ready stays
                                                    ' DarkGreen and Not Init Lime.
                                                    Assert.Equal("1000", program.Form.lblVelocity.Text)
                                                    Assert.Equal(Color.DarkGreen, program.Form.lblReady.BackColor)
                                                    Assert.Equal(Color.Lime, program.Form.lblNotInit.BackColor)
                                                End Sub)
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub ReplyWithExclamationMarkIsABadCommand()
        RunningProgram.Check(Me, Sub(program)
                                     program.SelectMotor(1)
                                     program.ShowTab(1)
                                     program.Ui(Sub() program.Form.rbPosition.Checked = True)
                                     ' "far" is not a number, and the reply to it, with an
                                     ' exclamation mark, must be shown as a bad command.
                                     program.Type(program.Form.tboxMotorPosSet, "far")
                                     program.WaitUntil(Function() program.Form.lblComError.Text = "Bad command received.")
                                 End Sub, "1 A")
    End Sub

    <Fact>
    Public Sub ReplyRaisedOnAWorkerThreadIsHandledOnTheWindowsThread()
        RunningProgram.Check(Me, Sub(program)
                                     Dim form As MainForm = program.Form
                                     Dim windowThread, replyThread As Integer
                                     program.OpenPort()
                                     ' As on .NET: no receive timer, and DataReceived comes on a worker thread.
                                     program.Ui(Sub()
                                                    ' The id is taken inside Invoke, so it is the thread
                                                    ' the window runs on.
                                                    windowThread = Thread.CurrentThread.ManagedThreadId
                                                    ' The private receive timer is disabled by
                                                    ' reflection, so only the DataReceived handler
                                                    ' called below can pick up the reply.
                                                    CType(GetType(MainForm).GetField("_tmrMonoReceive", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), System.Windows.Forms.Timer).Enabled = False
                                                End Sub)
                                     ' This handler records the thread of each PropertyChanged
                                     ' raise; the last one is the one compared.
                                     AddHandler form.MotorGSdata.PropertyChanged, Sub() replyThread = Thread.CurrentThread.ManagedThreadId
                                     ' The reply is put on the line with no request sent.
                                     program.Line.Send(":1p!")
                                     ' Waiting for buffered bytes makes sure the handler has data
                                     ' to read when it runs.
                                     RunningProgram.WaitFor(Function() form.SerialPort1.BytesToRead > 0)
                                     Dim received As Reflection.MethodInfo = GetType(MainForm).GetMethod("SerialPort1_DataReceived", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                     ' The handler is called on a new thread with null event args,
                                     ' standing for the serial port's worker; Join returns when
                                     ' the handler returns.
                                     Dim worker As New Thread(Sub() received.Invoke(form, {form.SerialPort1, Nothing}))
                                     worker.Start()
                                     worker.Join()
                                     program.WaitUntil(Function() form.lblComError.Text = "Bad command received.")
                                     ' Equal ids mean the reply's property changes were raised on
                                     ' the window's thread and not on the worker.
                                     Assert.Equal(windowThread, replyThread)
                                 End Sub, "none")
    End Sub

    <Fact>
    Public Sub ReplyNotStartingWithColonIsAFramingError()
        RunningProgram.Check(Me, Sub(program)
                                     program.OpenPort()
                                     ' This reply lacks the leading colon that the other replies
                                     ' carry.
                                     program.Line.Send("1p500")
                                     program.WaitUntil(Function() program.Form.lblComError.Text = "Message framing error.")
                                 End Sub, "none")
    End Sub
    <Fact>
    Public Sub WithoutMotorsXmlTheProgramSaysSoAndEnds()
        ' InProgramFolder is used instead of Check because RunningProgram waits for a visible
        ' MainForm, which this run never shows.
        RunningProgram.InProgramFolder(Me, Sub()
                                               Dim xml As String = Path.Combine(RunningProgram.Folder, "motors.xml")
                                               ' The file is moved aside and put back in Finally,
                                               ' so a failed assert still restores it for the next
                                               ' tests, which run one at a time.
                                               File.Move(xml, xml & ".away")
                                               Try
                                                   Dim told As Boolean
                                                   Dim ui As New Thread(Sub()
                                                                            ' The timer is created on the new thread before the
                                                                            ' entry point runs, so it ticks in that thread's
                                                                            ' message loops, including the modal File Not Found
                                                                            ' box's loop, and closes the box.
                                                                            Dim timer As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                                                            AddHandler timer.Tick, Sub()
                                                                                                       Dim box As Form = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Text = "File Not Found")
                                                                                                       If box Is Nothing Then Return
                                                                                                       told = True
                                                                                                       box.Close()
                                                                                                   End Sub
                                                                            GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                                                                        End Sub)
                                                   ui.SetApartmentState(ApartmentState.STA)
                                                   ui.Start()
                                                   ' Join returning within 30 s shows the program ended
                                                   ' by itself after the box; told, set on that thread,
                                                   ' is read only after Join.
                                                   Assert.True(ui.Join(30000), "the program did not end")
                                                   Assert.True(told)
                                               Finally
                                                   File.Move(xml & ".away", xml)
                                               End Try
                                           End Sub)
    End Sub
End Class
