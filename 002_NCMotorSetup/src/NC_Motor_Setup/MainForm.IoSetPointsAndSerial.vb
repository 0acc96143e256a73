' Configures a motor controller over a serial link using text commands, each framed as ":"
' followed by the motor address in hex, the command letters and a carriage return. The button
' handlers write parameter, I/O and set-point commands straight to the port, pausing on
' tmrComDelay after each one. They then call a read-back routine that queues bare query letters on
' MotorGSdata.TxQueue and copies the MotorGSdata fields into labels and numeric controls.
' Meanwhile tmrQueue keeps queuing status polls, and tmrComPoll sends one queued frame only once
' TxOK shows the previous reply has arrived. SerialPort1_DataReceived sets TxOK, checks the
' reply's framing and address, and stores the payload in RxData with StartParse set. Every pause
' loop pumps messages with Application.DoEvents, so timer ticks and received data are handled
' while a button handler is still running.
Imports System
Imports System.Threading
Imports System.IO.Ports
Imports System.Windows.Forms
Imports System.Drawing


Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Sends the selected motor's default parameters from the selected row of the table, one
    ''' command per column, then reads the settings back. If nothing is selected in cboxMotors, the
    ''' index is -1 and the row lookup throws; the Catch reports it and enables both buttons again.
    ''' </summary>
    Private Sub btnDefaults_Click(sender As Object, e As EventArgs) Handles btnDefaults.Click

        Dim motorSelected As Integer = cboxMotors.SelectedIndex
        Dim CheckString As String
        Dim Param As String = ""

        Try
            If Not SerialPort1.IsOpen Then Exit Sub

            btnDefaults.Enabled = False
            btnUpdateSettings.Enabled = False

            ' The combo box index is used directly as the row index, so the combo items must be in
            ' the same order as the rows of table 0.
            CheckString = DataMotor.Tables(0).Rows(motorSelected).Item(0).ToString()
            ' Takes the first two characters of column 0 and converts them implicitly to Integer;
            ' for example, "85..." gives 85. A non-numeric prefix throws, and the Catch below
            ' reports it.
            Dim subtype As Integer = Microsoft.VisualBasic.Left(CheckString, 2)

            ' Each pass sends column i with a fixed letter prefix, so columns 1 to 12 go out as R,
            ' H, E, L, I, S, A, M, C, O, T and U in that order; for example, a column 1 value of
            ' 200 gives "R200".
            For i As Integer = 1 To 12
                Select Case i
                    Case 1
                        Param = "R" & DataMotor.Tables(0).Rows(motorSelected).Item(1).ToString()
                    Case 2
                        Param = "H" & DataMotor.Tables(0).Rows(motorSelected).Item(2).ToString()
                    Case 3
                        Param = "E" & DataMotor.Tables(0).Rows(motorSelected).Item(3).ToString()
                    Case 4
                        Param = "L" & DataMotor.Tables(0).Rows(motorSelected).Item(4).ToString()
                    Case 5
                        Param = "I" & DataMotor.Tables(0).Rows(motorSelected).Item(5).ToString()
                    Case 6
                        Param = "S" & DataMotor.Tables(0).Rows(motorSelected).Item(6).ToString()
                    Case 7
                        Param = "A" & DataMotor.Tables(0).Rows(motorSelected).Item(7).ToString()
                    Case 8
                        Param = "M" & DataMotor.Tables(0).Rows(motorSelected).Item(8).ToString()
                    Case 9
                        Param = "C" & DataMotor.Tables(0).Rows(motorSelected).Item(9).ToString()
                    Case 10
                        Param = "O" & DataMotor.Tables(0).Rows(motorSelected).Item(10).ToString()
                    Case 11
                        ' When subtype equals 85, cases 11 and 12 send nothing.
                        If subtype <> 85 Then
                            Param = "T" & DataMotor.Tables(0).Rows(motorSelected).Item(11).ToString()
                        Else
                            ' Continue For also skips the write and the delay below, so a subtype
                            ' 85 motor gets only ten commands.
                            Continue For
                        End If
                    Case 12
                        If subtype <> 85 Then
                            Param = "U" & DataMotor.Tables(0).Rows(motorSelected).Item(12).ToString()
                        Else
                            Continue For
                        End If
                End Select
                ' For SelectMotor 10, Hex gives "A" and the line sent is ":AR200" plus CR. The
                ' write goes straight to the port, so it neither passes through TxQueue nor waits
                ' for TxOK.
                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & Param & vbCr)
                ' tmrComDelay_Tick turns the timer off on its first tick, so this loop waits one
                ' timer interval. DoEvents keeps the other timers and the DataReceived handler
                ' running during the wait.
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled
                    Application.DoEvents()
                End While
            Next
            GetMotorSettings()
            btnUpdateSettings.Enabled = True
            btnDefaults.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Download Default Settings")
            btnUpdateSettings.Enabled = True
            btnDefaults.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Reads the seven I/O settings back by queuing the bare letters T to Z for tmrComPoll to send,
    ''' waiting one tmrComDelay interval after each. UpdateIO then reads MotorGSdata as it stands
    ''' after the last wait; nothing here checks that every reply has been parsed by then.
    ''' </summary>
    Private Sub GetIOsettings()

        Dim cmd As String = ""
        Try
            If Not SerialPort1.IsOpen Then Exit Sub

            For i As Integer = 1 To 7
                Select Case i
                    Case 1
                        cmd = "T"
                    Case 2
                        cmd = "U"
                    Case 3
                        cmd = "V"
                    Case 4
                        cmd = "W"
                    Case 5
                        cmd = "X"
                    Case 6
                        cmd = "Y"
                    Case 7
                        cmd = "Z"
                End Select
                ' Uses the same frame as a write but carries no value; for motor 10 it gives ":AT"
                ' plus CR. Going through the queue means the frame is sent only after the previous
                ' reply has set TxOK.
                MotorGSdata.TxQueue.Enqueue(":" + Hex(MotorGSdata.SelectMotor) + cmd + vbCr)
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled
                    Application.DoEvents()
                End While
            Next
            UpdateIO()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Config I/O Tab")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the seven numeric-control values with the letters T to Z, so numInput1 = 3 gives
    ''' "T3". It then calls GetIOsettings, so the labels show what the controller reports
    ''' afterwards.
    ''' </summary>
    Private Sub btnIOsend_Click(sender As Object, e As EventArgs) Handles btnIOsend.Click

        Dim cmd As String = ""

        Try
            If Not SerialPort1.IsOpen Then Exit Sub

            btnUpdateSettings.Enabled = False
            For i As Integer = 1 To 7
                Select Case i
                    Case 1
                        cmd = "T" & numInput1.Value
                    Case 2
                        cmd = "U" & numInput2.Value
                    Case 3
                        cmd = "V" & numInput3.Value
                    Case 4
                        cmd = "W" & numInput4.Value
                    Case 5
                        cmd = "X" & numOutput1.Value
                    Case 6
                        cmd = "Y" & numOutput2.Value
                    Case 7
                        cmd = "Z" & numEncoder.Value
                End Select
                ' A direct write, like those in btnDefaults_Click, so these commands are paced
                ' only by the delay timer and not by TxOK.
                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmd & vbCr)
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled
                    Application.DoEvents()
                End While
            Next
            GetIOsettings()
            btnUpdateSettings.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "I/O Send")
            btnUpdateSettings.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Labels receive the values as text. Assigning a value outside a NumericUpDown's Minimum to
    ''' Maximum range throws ArgumentOutOfRangeException. There is no Catch here, so the exception
    ''' reaches GetIOsettings' Catch after all seven labels have already been updated.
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

    ''' <summary>
    ''' Queues the digits 0 to 9 as queries, one per set point, with loop index i mapping to digit i
    ''' - 1. Each query is followed by a tmrComDelay wait, and UpdateSetPoints runs after the last
    ''' one.
    ''' </summary>
    Private Sub GetSetPointSettings()
        Dim cmd As String = ""

        Try
            If Not SerialPort1.IsOpen Then Exit Sub

            For i As Integer = 1 To 10
                Select Case i
                    Case 1
                        cmd = "0"
                    Case 2
                        cmd = "1"
                    Case 3
                        cmd = "2"
                    Case 4
                        cmd = "3"
                    Case 5
                        cmd = "4"
                    Case 6
                        cmd = "5"
                    Case 7
                        cmd = "6"
                    Case 8
                        cmd = "7"
                    Case 9
                        cmd = "8"
                    Case 10
                        cmd = "9"
                End Select
                MotorGSdata.TxQueue.Enqueue(":" + Hex(MotorGSdata.SelectMotor) + cmd + vbCr)
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled
                    Application.DoEvents()
                End While
            Next
            UpdateSetPoints()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Set Point Settings")
        End Try
    End Sub
    ''' <summary>
    ''' Sends all ten set points, each as its index digit followed by the value, velocity and
    ''' acceleration, then reads them back through GetSetPointSettings.
    ''' </summary>
    Private Sub btnUpdateSetPoints_Click(sender As Object, e As EventArgs) Handles btnUpdateSetPoints.Click

        Dim cmd As String = ""

        Try
            If Not SerialPort1.IsOpen Then Exit Sub

            btnUpdateSettings.Enabled = False
            For i As Integer = 1 To 10
                Select Case i
                    Case 1
                        ' The index digit is joined directly to the value with no separator, and
                        ' commas separate the three numbers. Set point 2 with value 1000, velocity
                        ' 50 and acceleration 10 gives "21000,50,10", sent as ":A21000,50,10" plus
                        ' CR for motor 10.
                        cmd = "0" + CStr(numValueSetPoint0.Value) _
                        + "," + CStr(numVelocitySP0.Value) _
                        + "," + CStr(numAccelSP0.Value)
                    Case 2
                        cmd = "1" + CStr(numValueSetPoint1.Value) _
                        + "," + CStr(numVelocitySP1.Value) _
                        + "," + CStr(numAccelSP1.Value)
                    Case 3
                        cmd = "2" + CStr(numValueSetPoint2.Value) _
                        + "," + CStr(numVelocitySP2.Value) _
                        + "," + CStr(numAccelSP2.Value)
                    Case 4
                        cmd = "3" + CStr(numValueSetPoint3.Value) _
                        + "," + CStr(numVelocitySP3.Value) _
                        + "," + CStr(numAccelSP3.Value)
                    Case 5
                        cmd = "4" + CStr(numValueSetPoint4.Value) _
                        + "," + CStr(numVelocitySP4.Value) _
                        + "," + CStr(numAccelSP4.Value)
                    Case 6
                        cmd = "5" + CStr(numValueSetPoint5.Value) _
                        + "," + CStr(numVelocitySP5.Value) _
                        + "," + CStr(numAccelSP5.Value)
                    Case 7
                        cmd = "6" + CStr(numValueSetPoint6.Value) _
                        + "," + CStr(numVelocitySP6.Value) _
                        + "," + CStr(numAccelSP6.Value)
                    Case 8
                        cmd = "7" + CStr(numValueSetPoint7.Value) _
                        + "," + CStr(numVelocitySP7.Value) _
                        + "," + CStr(numAccelSP7.Value)
                    Case 9
                        cmd = "8" + CStr(numValueSetPoint8.Value) _
                        + "," + CStr(numVelocitySP8.Value) _
                        + "," + CStr(numAccelSP8.Value)
                    Case 10
                        cmd = "9" + CStr(numValueSetPoint9.Value) _
                        + "," + CStr(numVelocitySP9.Value) _
                        + "," + CStr(numAccelSP9.Value)
                End Select
                SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & cmd & vbCr)
                tmrComDelay.Enabled = True
                While tmrComDelay.Enabled
                    Application.DoEvents()
                End While
            Next
            GetSetPointSettings()
            btnUpdateSettings.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Set Points")
            btnUpdateSettings.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Sets all thirty labels before any numeric control. If an out-of-range value throws, every
    ''' label is current but only the controls assigned before it have been updated; the exception
    ''' is caught in GetSetPointSettings.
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

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        Dim input As String
        Dim DeviceAddress As String
        ' SerialPort raises this event on a worker thread. The reply is handled on the form's
        ' thread, which owns the labels, motor buttons and timers; a later event for the same
        ' line finds it already read.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e)
            Exit Sub
        End If
        Try
            ' Returns at once when an earlier call has already consumed the buffered data.
            If SerialPort1.BytesToRead = 0 Then Exit Sub

            ' ReadLine returns the text up to the port's NewLine, without the NewLine itself.
            input = SerialPort1.ReadLine
            ' Any line read counts as the reply, including short or rejected ones. TxOK lets
            ' tmrComPoll send the next queued frame, and the timeout and error timers are stopped.
            MotorGSdata.TxOK = True
            tmrSerialTimeout.Enabled = False
            tmrSerialError.Enabled = False
            SetRxLED(Color.LimeGreen)

            ' Lines of fewer than four characters are dropped after they have been acknowledged.
            If Len(input) < 4 Then Exit Sub


            ' A "!" anywhere in the line marks an error reply, and that check runs before the
            ' framing check.
            If InStr(input, "!") <> 0 Then
                lblComError.Text = "Bad command received."
                MotorGSdata.NotifyPropertyChanged("ComError")
                Exit Sub
            End If
            If Strings.Left(input, 1) <> ":" Then
                lblComError.Text = "Message framing error."
                MotorGSdata.NotifyPropertyChanged("ComError")
                Exit Sub
            End If

            lblComError.Text = "No Comm Errors"

            ' The second character is the replying address as a hex digit, the same digit
            ' Hex(SelectMotor) puts in outgoing frames. A to F become the decimal strings "10" to
            ' "15" and other characters pass through unchanged, so ":C..." gives "12". Outside a
            ' connection test, a non-numeric character makes the CInt below throw, and the Catch
            ' reports it.
            DeviceAddress = Mid(input, 2, 1)
            Select Case DeviceAddress
                Case "A"
                    MotorGSdata.ControllerAddress = "10"
                Case "B"
                    MotorGSdata.ControllerAddress = "11"
                Case "C"
                    MotorGSdata.ControllerAddress = "12"
                Case "D"
                    MotorGSdata.ControllerAddress = "13"
                Case "E"
                    MotorGSdata.ControllerAddress = "14"
                Case "F"
                    MotorGSdata.ControllerAddress = "15"
                Case Else
                    MotorGSdata.ControllerAddress = DeviceAddress
            End Select

            ' During a connection test, a reply from TestAddress enables button Motors(TestAddress
            ' - 1) and adds one to MotorsOnLine; a reply from any other address disables that
            ' button. A test address of 0 does neither. For example, TestAddress 3 answered by
            ' ":3..." enables Motors(2). Test replies are never passed on for parsing.
            If MotorGSdata.ConnectionTest Then
                If MotorGSdata.ControllerAddress = CStr(MotorGSdata.TestAddress) Then
                    If MotorGSdata.ControllerAddress = "0" Then
                        'Do nothing
                    Else
                        Motors(MotorGSdata.TestAddress - 1).Enabled = True
                        MotorGSdata.MotorsOnLine = MotorGSdata.MotorsOnLine + 1
                    End If
                ElseIf MotorGSdata.TestAddress <> 0 Then
                    Motors(MotorGSdata.TestAddress - 1).Enabled = False
                End If
                Exit Sub
            End If

            ' CInt turns the string back into a number, so "12" matches SelectMotor 12.
            If CInt(MotorGSdata.ControllerAddress) <> MotorGSdata.SelectMotor Then
                ' Message not addressed to this controller
                Exit Sub
            End If
            ' Parse the incoming message
            MotorGSdata.RxData = Mid(input, 3)
            ' RxData drops the ":" and the address character, so ":A123" leaves "123".
            MotorGSdata.StartParse = True

            SetRxLED(Color.LimeGreen)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Data Receive")
        End Try

    End Sub

    ''' <summary>
    ''' Sequence is Static, so it survives between ticks and cycles 0, 1, 2, 3, 0. Each tick queues
    ''' one poll: a mode query, then "v", then "g", then "f" or "l". Frames are queued whether or
    ''' not replies arrive.
    ''' </summary>
    Private Sub tmrQueue_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrQueue.Tick
        Dim cmd As String = ""

        Static Sequence As Byte

        If (SerialPort1.IsOpen = False) Then Exit Sub

        Select Case Sequence
            Case 0
                ' Later checks win, so AbsoluteMode's "x" overrides VelocityMode's "u", which
                ' overrides PositionMode's "p". If no mode flag is set, cmd stays "" and the frame
                ' carries only the address, as ":A" plus CR.
                If MotorGSdata.PositionMode Then cmd = "p"
                If MotorGSdata.VelocityMode Then cmd = "u"
                If MotorGSdata.AbsoluteMode Then cmd = "x"
                Sequence = 1
            Case 1
                cmd = "v"
                Sequence = 2
            Case 2
                cmd = "g"
                Sequence = 3
            Case 3
                cmd = "f"
                If ckboxScanInputs.CheckState = CheckState.Checked Then cmd = "l"
                Sequence = 0
        End Select

        MotorGSdata.TxQueue.Enqueue(":" + Hex$(MotorGSdata.SelectMotor) + cmd + vbCr)

    End Sub
    ''' <summary>
    ''' Sends at most one queued frame per tick, and only when TxOK shows the last reply has
    ''' arrived.
    ''' </summary>
    Private Sub tmrComPoll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrComPoll.Tick
        Try

            If MotorGSdata.TxOK = False Then Exit Sub

            ' The TxOK check comes first, so the queue is cleared on a closed port only when no
            ' reply is outstanding.
            If SerialPort1.IsOpen = False Then
                MotorGSdata.TxQueue.Clear()
                Exit Sub
            End If

            If MotorGSdata.TxQueue.Count <> 0 Then
                SerialPort1.Write(MotorGSdata.TxQueue.Dequeue)
                ' Clearing TxOK holds back the next send until DataReceived sees a reply.
                ' tmrSerialTimeout starts here, and DataReceived stops it.
                MotorGSdata.TxOK = False
                tmrSerialTimeout.Enabled = True
                MotorGSdata.StartParse = True
                lblTx.BackColor = Color.LimeGreen
                tmrComDelay.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Poll Timer")
        End Try
    End Sub
    ''' <summary>
    ''' Shows the SerialError name, such as Frame or RXOver, from within the handler itself.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived

        MessageBox.Show(e.EventType.ToString, "Serial Port Error", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: it turns itself off on its first tick, ending whichever wait loop
    ''' is polling it. The wait therefore lasts one Interval.
    ''' </summary>
    Private Sub tmrComDelay_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrComDelay.Tick
        tmrComDelay.Enabled = False
    End Sub

End Class
End Namespace
