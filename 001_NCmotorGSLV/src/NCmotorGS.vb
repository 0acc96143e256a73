' Drives up to three serially addressed motor controllers through a text command protocol and
' keeps their last reported state in public module fields. The caller polls GetTx for each string
' to write and hands every received line to RxParse, which decodes it by address and command
' letter into positions, velocities, status flags and set points. Commands from the public move,
' stop, home and set point methods wait in TxQueue and are sent before background position and
' status polling resumes. Addresses must be set with AddressM1 to AddressM3 and the enabled flags
' chosen before polling starts, since every command and reply match uses them.
Imports System.Reflection

Public Module NCmotorGS

    ''' <summary>
    ''' Holds pending command strings, each already ended with a carriage return; GetTx drains it
    ''' before any polling query, so whatever the public command methods enqueue goes out ahead of
    ''' the regular position and status cycle.
    ''' </summary>
    Private Property TxQueue As New Queue
    Public Property RxData As String
    ''' <summary>
    ''' Receives the whole reply line, carriage return removed, when RxParse sees an "e" command
    ''' character; nothing here clears it, so it keeps the last such reply.
    ''' </summary>
    Public Property SerialError As String
    ''' <summary>
    ''' Slot of the polling cycle in GetTx; it is 0 only until the first call, then runs 1 to 6 and
    ''' wraps back to 1.
    ''' </summary>
    Private Property TxCounter As Integer
    ''' <summary>
    ''' Set True by GetTx the first time the cycle reaches slot 6, when set point queries are
    ''' queued; setting it False from outside makes the next pass through slot 6 queue them again.
    ''' </summary>
    Public Property FirstScan As Boolean
    ''' <summary>
    ''' Holds the data part of the last "z" reply parsed, whichever motor sent it.
    ''' </summary>
    Public SoftVer As String
    'Setpoint Arrays
    Public M1Array() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    Public M2Array() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    Public M3Array() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}

    'Motor active flags.
    Public Property Motor1Enabled As Boolean
    Public Property Motor2Enabled As Boolean
    Public Property Motor3Enabled As Boolean

    'Motor address definition.
    Private Property Address1 As String
    Private Property Address2 As String
    Private Property Address3 As String

    'Actual positions.
    Public Property PositionM1 As String
    Public Property PositionM2 As String
    Public Property PositionM3 As String

    'Velocity variables.
    Public Property VelocityM1 As String
    Public Property VelocityM2 As String
    Public Property VelocityM3 As String
    ''' <summary>
    ''' Velocity and acceleration hold the raw reply text after the command character, refreshed by
    ''' the "v" and "a" queries from GetTx slot 0 and from each NewPosMx call.
    ''' </summary>
    Public Property AccelerationM1 As String
    Public Property AccelerationM2 As String
    Public Property AccelerationM3 As String

    'State variables
    Public Property ReadyM1 As Boolean
    ''' <summary>
    ''' These flags are written only by "g" replies in RxParse; a status code of 0 to 3 sets exactly
    ''' one of Ready, Homed, Initialised and Error for that motor and clears the other three, while
    ''' Moving is set separately.
    ''' </summary>
    Public Property HomedM1 As Boolean
    Public Property InitialisedM1 As Boolean
    Public Property ErrorM1 As Boolean
    Public Property MovingM1 As Boolean
    Public Property ReadyM2 As Boolean
    Public Property HomedM2 As Boolean
    Public Property InitialisedM2 As Boolean
    Public Property ErrorM2 As Boolean
    Public Property MovingM2 As Boolean
    Public Property ReadyM3 As Boolean
    Public Property HomedM3 As Boolean
    Public Property InitialisedM3 As Boolean
    Public Property ErrorM3 As Boolean
    Public Property MovingM3 As Boolean

    ''' <summary>
    ''' Returns the version of the assembly containing this module as dotted text from
    ''' AssemblyName.Version, separate from the device software version kept in SoftVer.
    ''' </summary>
    Public Function Version() As String
        Dim VersionNumber As String = ""
        VersionNumber = Assembly.GetExecutingAssembly.GetName.Version.ToString
        Return VersionNumber
    End Function

    ''' <summary>
    ''' Returns the next string to write to the port, one per call; queued commands win, otherwise
    ''' the counter picks the next polling query, and a slot for a disabled motor returns an empty
    ''' string rather than moving on. With motors 1 and 2 enabled at ":1" and ":2", call 1 queues
    ''' four velocity and acceleration queries and returns empty, calls 2 to 5 send them, then come
    ''' ":1p", ":2p", empty, ":1g", ":2g", and the slot 6 call returns empty while queuing 22 set
    ''' point queries.
    ''' </summary>
    Public Function GetTx() As String
        Dim TxData As String = ""

        If TxQueue.Count <> 0 Then
            'Data in queue.
            TxData = TxQueue.Dequeue
        Else
            ' Slot 0 is reached only on the first call, since no later case sets the counter back
            ' to 0; it returns an empty string because it only fills the queue.
            Select Case TxCounter
                Case 0
                    'RS232 Query Velocity AND Acceleration
                    If Motor1Enabled = True Then
                        TxQueue.Enqueue(Address1 & "v" & Chr(13))
                        TxQueue.Enqueue(Address1 & "a" & Chr(13))
                    End If
                    If Motor2Enabled = True Then
                        TxQueue.Enqueue(Address2 & "v" & Chr(13))
                        TxQueue.Enqueue(Address2 & "a" & Chr(13))
                    End If
                    If Motor3Enabled = True Then
                        TxQueue.Enqueue(Address3 & "v" & Chr(13))
                        TxQueue.Enqueue(Address3 & "a" & Chr(13))
                    End If
                    TxCounter = 1
                ' Slots 1 to 6 poll position and then status, one motor per call, so a full cycle
                ' takes six calls while the queue stays empty.
                Case 1
                    'Query Positions
                    If Motor1Enabled = True Then
                        TxData = Address1 & "p" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    TxCounter = 2
                Case 2
                    If Motor2Enabled = True Then
                        TxData = Address2 & "p" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    TxCounter = 3
                Case 3
                    If Motor3Enabled = True Then
                        TxData = Address3 & "p" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    TxCounter = 4
                Case 4
                    'Query Status Info
                    If Motor1Enabled = True Then
                        TxData = Address1 & "g" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    TxCounter = 5
                Case 5
                    If Motor2Enabled = True Then
                        TxData = Address2 & "g" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    TxCounter = 6
                Case 6
                    If Motor3Enabled = True Then
                        TxData = Address3 & "g" & Chr(13)
                    Else
                        TxData = ""
                    End If
                    ' Set point queries are queued only after the first full position and status
                    ' pass, and are then sent on the following calls ahead of slot 1.
                    If FirstScan = False Then
                        'Get the set points on the first scan
                        FirstScan = True
                        Call GetSetPoints()
                    End If
                    ' Wrapping to 1 rather than 0 means the slot 0 velocity and acceleration
                    ' queries are not repeated; later reads of those come only from NewPosMx.
                    TxCounter = 1
            End Select
        End If
        Return TxData
    End Function

    ''' <summary>
    ''' For each enabled motor, queues a "z" query followed by queries "0" to "9", eleven strings
    ''' per motor in that order; RxParse stores the "z" reply in SoftVer and each numbered reply at
    ''' the matching index of that motor's set point array.
    ''' </summary>
    Private Sub GetSetPoints()
        'Transmit data to device to get the setpoints. Has to be on the first scan,
        'due to timeouts if it is scanned at a slower rate.
        If Motor1Enabled = True Then
            TxQueue.Enqueue(Address1 & "z" & Chr(13))
            TxQueue.Enqueue(Address1 & "0" & Chr(13))
            TxQueue.Enqueue(Address1 & "1" & Chr(13))
            TxQueue.Enqueue(Address1 & "2" & Chr(13))
            TxQueue.Enqueue(Address1 & "3" & Chr(13))
            TxQueue.Enqueue(Address1 & "4" & Chr(13))
            TxQueue.Enqueue(Address1 & "5" & Chr(13))
            TxQueue.Enqueue(Address1 & "6" & Chr(13))
            TxQueue.Enqueue(Address1 & "7" & Chr(13))
            TxQueue.Enqueue(Address1 & "8" & Chr(13))
            TxQueue.Enqueue(Address1 & "9" & Chr(13))
        End If
        If Motor2Enabled = True Then
            TxQueue.Enqueue(Address2 & "z" & Chr(13))
            TxQueue.Enqueue(Address2 & "0" & Chr(13))
            TxQueue.Enqueue(Address2 & "1" & Chr(13))
            TxQueue.Enqueue(Address2 & "2" & Chr(13))
            TxQueue.Enqueue(Address2 & "3" & Chr(13))
            TxQueue.Enqueue(Address2 & "4" & Chr(13))
            TxQueue.Enqueue(Address2 & "5" & Chr(13))
            TxQueue.Enqueue(Address2 & "6" & Chr(13))
            TxQueue.Enqueue(Address2 & "7" & Chr(13))
            TxQueue.Enqueue(Address2 & "8" & Chr(13))
            TxQueue.Enqueue(Address2 & "9" & Chr(13))
        End If
        If Motor3Enabled = True Then
            TxQueue.Enqueue(Address3 & "z" & Chr(13))
            TxQueue.Enqueue(Address3 & "0" & Chr(13))
            TxQueue.Enqueue(Address3 & "1" & Chr(13))
            TxQueue.Enqueue(Address3 & "2" & Chr(13))
            TxQueue.Enqueue(Address3 & "3" & Chr(13))
            TxQueue.Enqueue(Address3 & "4" & Chr(13))
            TxQueue.Enqueue(Address3 & "5" & Chr(13))
            TxQueue.Enqueue(Address3 & "6" & Chr(13))
            TxQueue.Enqueue(Address3 & "7" & Chr(13))
            TxQueue.Enqueue(Address3 & "8" & Chr(13))
            TxQueue.Enqueue(Address3 & "9" & Chr(13))
        End If
    End Sub

    ''' <summary>
    ''' Parses one reply line into module state for the motor whose address starts it: text from the
    ''' first carriage return on is dropped, characters 1 and 2 are the address, character 3 the
    ''' command letter and the rest the data. For ":1p1234" plus a carriage return, the address is
    ''' ":1", the command "p" and the data "1234", so PositionM1 becomes "1234". A line whose
    ''' address matches no motor changes nothing.
    ''' </summary>
    Public Function RxParse(ByVal InData As String) As Integer
        Dim CR As String = Chr(13)
        Dim MotorAddress As String
        Dim CmdType As String
        Dim ReturnData As String
        Dim start As Integer
        start = InStr(InData, CR)
        If start <> 0 Then
            InData = Microsoft.VisualBasic.Left(InData, start - 1)
        End If
        ' Only two characters are compared with the stored addresses, so an address built from a
        ' value of 16 or more, which has two hex digits, never matches a reply.
        MotorAddress = Microsoft.VisualBasic.Left(InData, 2)
        CmdType = Microsoft.VisualBasic.Mid(InData, 3, 1)

        'Return only the data.
        ReturnData = Microsoft.VisualBasic.Mid(InData, 4)

        ' Many listed letters have empty cases, so those replies are accepted and dropped exactly
        ' like letters that are not listed.
        Select Case CmdType
            Case "a"
                'Acceleration Settings
                Select Case MotorAddress
                    ' Select Case takes the first matching address, so if two motors share an
                    ' address only the lower-numbered one is updated; the same holds in every
                    ' address match below.
                    Case Address1
                        AccelerationM1 = ReturnData
                    Case Address2
                        AccelerationM2 = ReturnData
                    Case Address3
                        AccelerationM3 = ReturnData
                End Select
            Case "e"
                'Error reply.
                SerialError = InData
            Case "f"
                'Type F reply should be ignored
            Case "g"
                ' For ":2g01", character 4 is "0" and character 5 is "1", so MovingM2 becomes
                ' True, ReadyM2 becomes True and HomedM2, InitialisedM2 and ErrorM2 become False.
                Dim BusyCharacter As String = Microsoft.VisualBasic.Mid(InData, 4, 1) 'First Character (0=Ready, 1=Homing, 2=Moving, 3=Error)
                Dim LimitSwitches As String = Microsoft.VisualBasic.Mid(InData, 5, 1) 'Second character

                'Moving updated first to ensure 'ready' process isn't locked out by delays.
                If LimitSwitches = "1" Then
                    ' Only "1" in character 5 sets Moving; any other character, or a line too
                    ' short to have one, since Mid then returns an empty string, clears it.
                    Select Case MotorAddress
                        Case Address1
                            MovingM1 = True
                        Case Address2
                            MovingM2 = True
                        Case Address3
                            MovingM3 = True
                    End Select
                Else
                    Select Case MotorAddress
                        Case Address1
                            MovingM1 = False
                        Case Address2
                            MovingM2 = False
                        Case Address3
                            MovingM3 = False
                    End Select
                End If

                ' A busy code outside 0 to 3, or a missing one, leaves the four state flags as
                ' they were.
                Select Case BusyCharacter
                    Case "0"
                        Select Case MotorAddress
                            Case Address1
                                ReadyM1 = True
                                HomedM1 = False
                                InitialisedM1 = False
                                ErrorM1 = False
                            Case Address2
                                ReadyM2 = True
                                HomedM2 = False
                                InitialisedM2 = False
                                ErrorM2 = False
                            Case Address3
                                ReadyM3 = True
                                HomedM3 = False
                                InitialisedM3 = False
                                ErrorM3 = False
                        End Select
                    Case "1"
                        Select Case MotorAddress
                            Case Address1
                                HomedM1 = True
                                ReadyM1 = False
                                InitialisedM1 = False
                                ErrorM1 = False
                            Case Address2
                                HomedM2 = True
                                ReadyM2 = False
                                InitialisedM2 = False
                                ErrorM2 = False
                            Case Address3
                                HomedM3 = True
                                ReadyM3 = False
                                InitialisedM3 = False
                                ErrorM3 = False
                        End Select
                    Case "2"
                        Select Case MotorAddress
                            Case Address1
                                InitialisedM1 = True
                                ReadyM1 = False
                                HomedM1 = False
                                ErrorM1 = False
                            Case Address2
                                InitialisedM2 = True
                                ReadyM2 = False
                                HomedM2 = False
                                ErrorM2 = False
                            Case Address3
                                InitialisedM3 = True
                                ReadyM3 = False
                                HomedM3 = False
                                ErrorM3 = False
                        End Select
                    Case "3"
                        Select Case MotorAddress
                            Case Address1
                                ErrorM1 = True
                                ReadyM1 = False
                                HomedM1 = False
                                InitialisedM1 = False
                            Case Address2
                                ErrorM2 = True
                                ReadyM2 = False
                                HomedM2 = False
                                InitialisedM2 = False
                            Case Address3
                                ErrorM3 = True
                                ReadyM3 = False
                                HomedM3 = False
                                InitialisedM3 = False
                        End Select
                End Select

            Case "l"
                'Continuously get lower limit.
            Case "n"
                'Continuously get upper limit.
            Case "o"
                'Get HPQL setting.
            Case "p"
                'Get current position.
                Select Case MotorAddress
                    ' The position is kept as text without numeric parsing, so signs or padding
                    ' from the device stay as sent.
                    Case Address1
                        PositionM1 = ReturnData
                    Case Address2
                        PositionM2 = ReturnData
                    Case Address3
                        PositionM3 = ReturnData
                End Select
            Case "s"
            Case "u"
                'Get decel setting (used when limit is passed)
            Case "v"
                'Get velocity.
                Select Case MotorAddress
                    Case Address1
                        VelocityM1 = ReturnData
                    Case Address2
                        VelocityM2 = ReturnData
                    Case Address3
                        VelocityM3 = ReturnData
                End Select
            Case "x"
            Case "y"
            Case "z"
                'Get software version.
                SoftVer = ReturnData
            ' Command characters 0 to 9 give the set point index, and only the data before the
            ' first comma is kept, so the data must contain a comma. For ":13250,40" the address
            ' is ":1", the index 3 and the data "250,40", so M1Array(3) becomes "250". Until a
            ' reply arrives each array element holds its own index as text.
            Case "0"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(0) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(0) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(0) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "1"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(1) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(1) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(1) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "2"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(2) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(2) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(2) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "3"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(3) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(3) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(3) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "4"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(4) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(4) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(4) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "5"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(5) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(5) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(5) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "6"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(6) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(6) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(6) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "7"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(7) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(7) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(7) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "8"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(8) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(8) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(8) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            Case "9"
                Dim Pos As Integer
                Pos = ReturnData.IndexOf(",")
                Select Case MotorAddress
                    Case Address1
                        M1Array(9) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address2
                        M2Array(9) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                    Case Address3
                        M3Array(9) = Microsoft.VisualBasic.Left(ReturnData, Pos)
                End Select
            ' Upper-case command letters are matched and ignored, reaching the common return
            ' without storing anything.
            Case "A"
            Case "B"
            Case "C"
            Case "D"
            Case "E"
            Case "H"
            Case "I"
            Case "J"
            Case "K"
            Case "L"
            Case "M"
            Case "O"
            Case "R"
            Case "S"
            Case "T"
            Case "U"
            Case "V"
            Case "W"
            Case "X"
            Case "Y"
            Case "Z"
        End Select
        ' The result is 1 on every path and carries no parse status; callers learn the outcome
        ' only from the updated fields.
        Return 1
    End Function

    ''' <summary>
    ''' Clearing first makes the halt the next string GetTx returns, and every move or set point
    ''' query still waiting is discarded. The literal ":0" address is sent instead of any configured
    ''' motor address.
    ''' </summary>
    Public Sub StopAllMotors()
        'Stop all motors.
        TxQueue.Clear()
        TxQueue.Enqueue(":0" & "h1" & Chr(13)) 'Halt and hold
    End Sub
    ''' <summary>
    ''' Clears pending commands for all motors, not just M1, before queuing the halt, so set point
    ''' queries still waiting are lost and, with FirstScan already True, are not queued again.
    ''' </summary>
    Public Sub StopM1()
        'Stop M1 motor.
        TxQueue.Clear()
        TxQueue.Enqueue(Address1 & "h1" & Chr(13))    'Halt and hold
    End Sub
    ''' <summary>
    ''' Like StopM1 but addressed with Address2; pending commands for every motor are discarded as
    ''' well.
    ''' </summary>
    Public Sub StopM2()
        'Stop M2 motor.
        TxQueue.Clear()
        TxQueue.Enqueue(Address2 & "h1" & Chr(13))    'Halt and hold
    End Sub
    ''' <summary>
    ''' Like StopM1 but addressed with Address3; pending commands for every motor are discarded as
    ''' well.
    ''' </summary>
    Public Sub StopM3()
        'Stop M3 motor.
        TxQueue.Clear()
        TxQueue.Enqueue(Address3 & "h1" & Chr(13))    'Halt and hold
    End Sub

    ''' <summary>
    ''' Builds the prefix as a colon and the upper-case hex digits of the number, so 1 gives ":1"
    ''' and 10 gives ":A"; every command for this motor and every reply match uses it.
    ''' </summary>
    Public Sub AddressM1(ByVal NewAddress As Integer)
        'Set the motor address.
        Address1 = ":" & Hex(NewAddress)
    End Sub 'Set device address
    Public Sub AddressM2(ByVal NewAddress As Integer)
        'Set the motor address.
        Address2 = ":" & Hex(NewAddress)
    End Sub 'Set device address
    Public Sub AddressM3(ByVal NewAddress As Integer)
        'Set the motor address.
        Address3 = ":" & Hex(NewAddress)
    End Sub 'Set device address

    ''' <summary>
    ''' Queues an "i1" command for motor 1, 2 or 3, and other numbers queue nothing; unlike
    ''' NewPosMx, the motor's enabled flag is not checked.
    ''' </summary>
    Public Sub InitMotors(ByVal MotorNum As Integer)
        Select Case MotorNum
            Case 1
                'Initialise M1 motor
                TxQueue.Enqueue(Address1 & "i1" & Chr(13))
            Case 2
                'Initialise M2 motor
                TxQueue.Enqueue(Address2 & "i1" & Chr(13))
            Case 3
                'Initialise M3 motor
                TxQueue.Enqueue(Address3 & "i1" & Chr(13))
        End Select
    End Sub

    ''' <summary>
    ''' Sends "c" followed by HomeValue in decimal, so HomeMotors(2, 1) queues Address2 &amp; "c1"
    ''' and a carriage return. Motor numbers outside 1 to 3 are ignored, and no enabled check is
    ''' made.
    ''' </summary>
    Public Sub HomeMotors(ByVal MotorNum As Integer, ByVal HomeValue As Integer)
        Dim CommandString As String = "c" & HomeValue
        Select Case MotorNum
            Case 1
                'Home M1 Motor
                TxQueue.Enqueue(Address1 & CommandString & Chr(13))
            Case 2
                'Home M2 Motor
                TxQueue.Enqueue(Address2 & CommandString & Chr(13))
            Case 3
                'Home M3 Motor
                TxQueue.Enqueue(Address3 & CommandString & Chr(13))
        End Select
    End Sub

    ''' <summary>
    ''' Queues five strings for M1 in order: set velocity, set acceleration, move to position, then
    ''' read velocity and acceleration back so RxParse refreshes VelocityM1 and AccelerationM1.
    ''' NewPosM1(500, 20, 5) queues "v20", "a5", "p500", "v" and "a" after the address, each with a
    ''' carriage return; values are decimal text and may be negative.
    ''' </summary>
    Public Sub NewPosM1(ByVal MovePos As Integer, ByVal MoveVel As Integer, ByVal MoveAccel As Integer)
        'Move to the specified Position. Setting the velocity and acceleration
        'to the specified parameters first.
        Dim PositionString As String = CStr(MovePos)
        Dim VelocityString As String = CStr(MoveVel)
        Dim AccelString As String = CStr(MoveAccel)

        If Motor1Enabled = False Then
            'Do nothing if axis is disabled.
            Exit Sub
        End If
        ' Velocity and acceleration are queued before the position command, so they reach the
        ' device before the move is requested.
        TxQueue.Enqueue(Address1 & "v" & VelocityString & Chr(13))
        TxQueue.Enqueue(Address1 & "a" & AccelString & Chr(13))
        TxQueue.Enqueue(Address1 & "p" & PositionString & Chr(13))
        'Retrieve values to get current velocity and acceleration values.
        TxQueue.Enqueue(Address1 & "v" & Chr(13))
        TxQueue.Enqueue(Address1 & "a" & Chr(13))
    End Sub

    ''' <summary>
    ''' Same five-command sequence as NewPosM1, using Address2 and Motor2Enabled and refreshing
    ''' VelocityM2 and AccelerationM2.
    ''' </summary>
    Public Sub NewPosM2(ByVal MovePos As Integer, ByVal MoveVel As Integer, ByVal MoveAccel As Integer)
        'Move to the specified Position. Setting the velocity and acceleration
        'to the specified parameters first.
        Dim PositionString As String = CStr(MovePos)
        Dim VelocityString As String = CStr(MoveVel)
        Dim AccelString As String = CStr(MoveAccel)

        If Motor2Enabled = False Then
            'Do nothing if axis is disabled.
            Exit Sub
        End If
        TxQueue.Enqueue(Address2 & "v" & VelocityString & Chr(13))
        TxQueue.Enqueue(Address2 & "a" & AccelString & Chr(13))
        TxQueue.Enqueue(Address2 & "p" & PositionString & Chr(13))
        'Retrieve values to get current velocity and acceleration values.
        TxQueue.Enqueue(Address2 & "v" & Chr(13))
        TxQueue.Enqueue(Address2 & "a" & Chr(13))
    End Sub

    ''' <summary>
    ''' Same five-command sequence as NewPosM1, using Address3 and Motor3Enabled and refreshing
    ''' VelocityM3 and AccelerationM3.
    ''' </summary>
    Public Sub NewPosM3(ByVal MovePos As Integer, ByVal MoveVel As Integer, ByVal MoveAccel As Integer)
        'Move to the specified Position. Setting the velocity and acceleration
        'to the specified parameters first.
        Dim PositionString As String = CStr(MovePos)
        Dim VelocityString As String = CStr(MoveVel)
        Dim AccelString As String = CStr(MoveAccel)

        If Motor3Enabled = False Then
            'Do nothing if axis is disabled.
            Exit Sub
        End If
        TxQueue.Enqueue(Address3 & "v" & VelocityString & Chr(13))
        TxQueue.Enqueue(Address3 & "a" & AccelString & Chr(13))
        TxQueue.Enqueue(Address3 & "p" & PositionString & Chr(13))
        'Retrieve values to get current velocity and acceleration values.
        TxQueue.Enqueue(Address3 & "v" & Chr(13))
        TxQueue.Enqueue(Address3 & "a" & Chr(13))
    End Sub

    ''' <summary>
    ''' Queues "d" and the set point number for the chosen motor, so GoToSetPoint(3, 7) queues
    ''' Address3 &amp; "d7" with a carriage return and 12 would give "d12". The motor number is
    ''' matched as text, so only 1, 2 and 3 queue anything, and the enabled flags are not checked.
    ''' </summary>
    Public Sub GoToSetPoint(ByVal MotorNumber As Integer, ByVal SPnumber As Integer)
        Dim MotorNumberString As String = CStr(MotorNumber)
        Dim NumberString As String = CStr(SPnumber)

        Select Case MotorNumberString
            Case "1"
                TxQueue.Enqueue(Address1 & "d" & NumberString & Chr(13))
            Case "2"
                TxQueue.Enqueue(Address2 & "d" & NumberString & Chr(13))
            Case "3"
                TxQueue.Enqueue(Address3 & "d" & NumberString & Chr(13))
        End Select
    End Sub

End Module
