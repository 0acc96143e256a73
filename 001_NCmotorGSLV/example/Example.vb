' Example host: does the part of the program that loads NCmotorGSLV and owns the serial line.
' It writes what GetTx returns, reads one reply line and hands it to RxParse, calls each public
' job once and prints what the library parsed.
' Usage: mono Example.exe [PORT]   (default /dev/ttyUSB40; motors at addresses 1 and A)
Module Example

    Private Port As SerialPort

    ''' <summary>Runs the poll loop for the given number of GetTx calls, one every 50 ms.</summary>
    Private Sub Poll(calls As Integer)
        For i As Integer = 1 To calls
            Dim command As String = GetTx()
            If command <> "" Then
                Port.Write(command)
                RxParse(Port.ReadLine())
            End If
            Threading.Thread.Sleep(50)
        Next
    End Sub

    Private Sub Show(title As String)
        Console.WriteLine(title)
        Console.WriteLine("  M1: position " & PositionM1 & ", velocity " & VelocityM1 & ", acceleration " & AccelerationM1 &
                          ", ready " & ReadyM1 & ", homed " & HomedM1 & ", initialised " & InitialisedM1 & ", error " & ErrorM1 & ", moving " & MovingM1)
        Console.WriteLine("  M2: position " & PositionM2 & ", velocity " & VelocityM2 & ", acceleration " & AccelerationM2 &
                          ", ready " & ReadyM2 & ", homed " & HomedM2 & ", initialised " & InitialisedM2 & ", error " & ErrorM2 & ", moving " & MovingM2)
    End Sub

    Sub Main(args As String())
        AddressM1(1)
        AddressM2(10)
        Motor1Enabled = True
        Motor2Enabled = True
        Port = New SerialPort(If(args.Length > 0, args(0), "/dev/ttyUSB40"), 9600) With {.NewLine = vbCr, .ReadTimeout = 2000}
        Port.Open()

        ' The first scan reads velocity, acceleration, position, status, version and set points.
        Poll(40)
        Console.WriteLine("Library version " & NCmotorGS.Version() & ", motor software " & SoftVer)
        Console.WriteLine("M1 set points: " & String.Join(" ", M1Array))
        Console.WriteLine("M2 set points: " & String.Join(" ", M2Array))
        Show("After the first scan:")

        InitMotors(1)
        InitMotors(2)
        Poll(8)
        Show("After InitMotors:")

        HomeMotors(1, 2)
        Poll(8)
        Show("After HomeMotors(1, 2):")

        NewPosM1(2000, 1500, 400)
        NewPosM2(1000, 800, 300)
        Poll(12)
        Show("Moving after NewPosM1(2000, 1500, 400) and NewPosM2(1000, 800, 300):")

        GoToSetPoint(1, 3)
        Poll(8)
        Show("After GoToSetPoint(1, 3):")

        StopM1()
        Poll(8)
        Show("After StopM1:")

        StopAllMotors()
        Poll(8)
        Show("After StopAllMotors:")
        Port.Close()
    End Sub
End Module
