Namespace RallaLor
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public Delegate Sub SetLed(ByVal LEDcolor As Color)
    Public Delegate Sub SetTextCallback(ByVal [text] As String)

    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        'This event is fired when serial data has been received.
        'Data must be read off of the port before this event is
        'fired again to ensure that all the data gets read.
        'i.e. don't leave anything on the stream and go away!
        'If you have a large amount of data that you know should
        'arrive, buffer it enough with do loops using the BytesToRead
        'command to ensure the entire message before processing data.
        'If data is analyzed one byte at a time, a small sleep loop 
        'should occur to give other receipt bytes time to enter the buffer.

        Dim Address As String
        Dim indata As String

        ' The reply is handled on the form's thread, which owns the labels, motor buttons and
        ' timers; a later event for the same line finds it already read.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New System.IO.Ports.SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e)
            Exit Sub
        End If
        Try
            If SerialPort1.BytesToRead = 0 Then Exit Sub

            indata = SerialPort1.ReadLine
            ' Any complete line counts as the reply, even a short or rejected one, so this frees
            ' the poll timer to send the next queued command.
            MotorGSdata.TxOK = True              'good data at this point. ready for another command
            ' The reply arrived, so stop the timeout started when the command was written.
            tmrSerialTimeout.Enabled = False
            tmrSerialError.Enabled = False

            SetRxLED(Color.LimeGreen)    'turn on receive light

            ' Lines under 4 characters are dropped only after the handshake and timers above are
            ' cleared, so they still release the next command.
            If Len(indata) < 4 Then Exit Sub
            ' A "!" anywhere in the line marks a command the controller rejected.
            If InStr(indata, "!") <> 0 Then
                lblComError.Text = "Bad command received."
                MotorGSdata.NotifyPropertyChanged("ComError")
                Exit Sub
            End If
            If Microsoft.VisualBasic.Left(indata, 1) <> ":" Then
                lblComError.Text = "Message framing error."
                MotorGSdata.NotifyPropertyChanged("ComError")
                Exit Sub
            End If

            lblComError.Text = "No Comm Errors"

            ' The address is the single character after ":", so only 0-9 and A-F fit. For ":Cv100"
            ' the address is "C".
            Address = Mid(indata, 2, 1)

            'harmonize the controller address and the commands sent, hex A-F becomes 10-15
            Select Case Address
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
                    MotorGSdata.ControllerAddress = Address
            End Select

            ' During a connection test a reply only enables controls and is never passed on for
            ' parsing.
            If MotorGSdata.ConnectionTest Then
                'Is there a match with the desired address and the address Rx?
                If MotorGSdata.ControllerAddress = CStr(MotorGSdata.TestAddress) Then
                    If MotorGSdata.ControllerAddress = "0" Then
                        'Address 0 only allowed if all other connected motors are at address 0.
                        'Enable the Address using 0 for exactly this reason.
                        'We do not know where the motor is set on a board
                        'and we cannot enable this separately from the other motors.
                        gboxAddress.Enabled = True
                    Else

                        'doesn't matter if we hit 0 or any other address
                        'as 0 only activates when all other addresses are 0, it can be taken 
                        'off line in the comPoll timer tick as well along with the other motors.
                        'Really the 0 turns on ALL of the motors at that point because all are at addess 0.

                        Motors(MotorGSdata.TestAddress - 1).Enabled = True
                        MotorGSdata.MotorsOnLine += 1
                        gboxAddress.Enabled = True
                    End If
                ElseIf MotorGSdata.TestAddress <> 0 Then  'no match of address and response
                    Motors(MotorGSdata.TestAddress - 1).Enabled = False
                End If
                Exit Sub
            End If

            If CInt(MotorGSdata.ControllerAddress) <> MotorGSdata.SelectMotor Then
                Exit Sub
            End If
            ' Drops the ":" and the address character, so ":3v100" leaves "v100".
            MotorGSdata.RxData = Mid(indata, 3)
            MotorGSdata.StartParse = True

            SetRxLED(Color.LimeGreen)    'turn on receive light

        Catch exc As Exception
            MessageBox.Show(exc.Message, "Data Receive")
        End Try
    End Sub
    ''' <summary>
    ''' Each tick queues one of four requests in turn, so a full status cycle takes four ticks. The
    ''' Static i keeps the step between ticks and starts at 0.
    ''' </summary>
    Private Sub tmrQueue_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrQueue.Tick
        'this timer creates a status queue to parse for display and control conditions
        'the set command is used to pull the desired status type and send it out. 
        'each time this timer ticks, a new type of status is queued up.
        'the command formula is :<address><command><CR>

        Static i As Byte
        Dim HexAddress As String
        Dim sendstring As String = ""

        If SerialPort1.IsOpen Then
            Select Case i
                Case 0      ' active section send command
                    ' If several mode flags are set, the last test wins: absolute over velocity
                    ' over position. With none set, only the address and CR are queued.
                    If MotorGSdata.PositionMode Then sendstring = "p"
                    If MotorGSdata.VelocityMode Then sendstring = "u"
                    If MotorGSdata.AbsoluteMode Then sendstring = "x"
                    i = 1
                Case 1      'status message
                    sendstring = "v"
                    i = 2
                Case 2      'go to location/velocity
                    sendstring = "g"
                    i = 3
                Case 3
                    sendstring = "f"
                    If ckboxScanInputs.CheckState = CheckState.Checked Then sendstring = "l"
                    i = 0
            End Select

            ' Hex gives uppercase digits, the same form the controller echoes back. For example,
            ' 12 becomes "C".
            HexAddress = Hex(MotorGSdata.SelectMotor)
            MotorGSdata.TxQueue.Enqueue(":" & HexAddress & sendstring & Chr(13))

        End If
    End Sub
    ''' <summary>
    ''' Only one command is in flight at a time. Nothing is sent until a reply or the timeout sets
    ''' TxOK again.
    ''' </summary>
    Private Sub tmrComPoll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrComPoll.Tick
        'this timer ticks reg. to check for data in the queue ready to send to the serial port.
        Try
            If MotorGSdata.TxOK = False Then Exit Sub   'serial port isn't ready for data, wait til next tick
            If SerialPort1.IsOpen = False Then
                ' Clearing the queue keeps stale commands from going out when the port reopens.
                MotorGSdata.TxQueue.Clear()
                Exit Sub
            End If
            If MotorGSdata.TxQueue.Count <> 0 Then
                SerialPort1.Write(CStr(MotorGSdata.TxQueue.Dequeue()))        'send data from the outbound queue
                MotorGSdata.TxOK = False
                tmrSerialTimeout.Enabled = True
                MotorGSdata.StartParse = True

                lblTx.BackColor = Color.LimeGreen    'turn on transmit light
                tmrComDelay.Enabled = True
            End If

        Catch exc As Exception
            MessageBox.Show(exc.Message, "Poll Timer")
        End Try
    End Sub
    Private Sub SerialPort1_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        MessageBox.Show(e.EventType.ToString, "Serial Port Error", MessageBoxButtons.OK)
    End Sub
    Private Sub tmrComDelay_Tick(sender As Object, e As System.EventArgs) Handles tmrComDelay.Tick
        tmrComDelay.Enabled = False
    End Sub
    Private Sub btnAddress_Click(sender As Object, e As System.EventArgs) Handles btnAddress.Click

        Dim newaddress As String
        ' Addresses 10-15 go out as a hex letter, so 12 sends "DC" and 5 sends "D5".
        Select Case NumAddress.Value
            Case 10
                newaddress = "DA"
            Case 11
                newaddress = "DB"
            Case 12
                newaddress = "DC"
            Case 13
                newaddress = "DD"
            Case 14
                newaddress = "DE"
            Case 15
                newaddress = "DF"
            Case Else
                newaddress = "D" & NumAddress.Value
        End Select
        If SerialPort1.IsOpen = False Then
            MotorGSdata.TxQueue.Clear()
            Exit Sub
        Else
            ' This write skips the queue and the TxOK handshake. It is sent to the current
            ' address, so it must come before SelectMotor is changed to the new one.
            SerialPort1.Write(":" & Hex(MotorGSdata.SelectMotor) & newaddress & Chr(13))
            ' Later polls from the queue timer go to the new address.
            MotorGSdata.SelectMotor = NumAddress.Value
            MsgBox("Press Test Connection to Verify Address Change", MsgBoxStyle.Information, "Set Motor Address")
        End If

    End Sub

End Class
End Namespace
