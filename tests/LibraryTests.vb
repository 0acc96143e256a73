Imports NCmotorGSLV

''' <summary>The library's jobs through the module NCmotorGS; its state is shared, so each test starts it afresh.</summary>
Public Class LibraryTests

    Public Sub New()
        ' An empty queue and the poll at its first step, with motors 1 and 10 enabled and 3 not.
        NCmotorGS.StopAllMotors()
        NCmotorGS.GetTx()
        ' TxCounter is not public, so reflection sets it to 0 to make each test begin at the first
        ' step of the poll.
        GetType(NCmotorGS).GetProperty("TxCounter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, 0)
        NCmotorGS.AddressM1(1)
        NCmotorGS.AddressM2(10)
        NCmotorGS.AddressM3(3)
        NCmotorGS.Motor1Enabled = True
        NCmotorGS.Motor2Enabled = True
        NCmotorGS.Motor3Enabled = False
        NCmotorGS.FirstScan = True
    End Sub

    Private Shared Function Sent(calls As Integer) As String()
        ' Each GetTx call gives the next frame. The carriage return is removed so the expected
        ' strings can leave it out, and "" marks a step that sends nothing.
        Return Enumerable.Range(1, calls).Select(Function(i) NCmotorGS.GetTx().Replace(vbCr, "")).ToArray()
    End Function

    <Fact>
    Public Sub PollReadsVelocityAndAccelerationFirstThenPositionAndStatusOfEachEnabledMotor()
        ' Motor 2 is written as address A, and disabled motor 3 never appears.
        Assert.Equal({"", ":1v", ":1a", ":Av", ":Aa", ":1p", ":Ap", "", ":1g", ":Ag", "", ":1p"}, Sent(12))
    End Sub

    <Fact>
    Public Sub FirstScanQueuesVersionAndSetPointReadsBeforePollingGoesOn()
        NCmotorGS.FirstScan = False
        Dim commands As String() = Sent(34)
        ' After eleven poll steps, motor 1's version and set points 0 to 9 are read, then motor
        ' A's. Normal polling resumes with ":1p", and FirstScan is true again.
        Assert.Equal({":1z", ":10", ":11"}, commands.Skip(11).Take(3))
        Assert.Equal({":A8", ":A9", ":1p"}, commands.Skip(31))
        Assert.True(NCmotorGS.FirstScan)
    End Sub

    <Fact>
    Public Sub QueuedCommandsGoOutBeforeThePoll()
        ' Six steps bring the poll up to its empty step.
        Sent(6)
        NCmotorGS.InitMotors(1)
        NCmotorGS.HomeMotors(2, 3)
        NCmotorGS.NewPosM1(2000, 1500, 400)
        NCmotorGS.NewPosM3(50, 1, 1)
        NCmotorGS.GoToSetPoint(2, 12)
        NCmotorGS.GoToSetPoint(4, 1)
        ' HomeMotors(2, 3) becomes ":Ac3", and NewPosM1 sends velocity, then acceleration, then
        ' position. The list has no frame for disabled motor 3 or for GoToSetPoint(4, 1).
        Assert.Equal({":1i1", ":Ac3", ":1v1500", ":1a400", ":1p2000", ":1v", ":1a", ":Ad12", ":Ap"}, Sent(9))
    End Sub

    <Fact>
    Public Sub StopsClearTheQueueAndStopAllGoesToAddressZero()
        NCmotorGS.NewPosM2(100, 10, 10)
        NCmotorGS.StopM2()
        ' The position frames queued by NewPosM2 are gone, so only the stop goes out.
        Assert.Equal({":Ah1", ""}, Sent(2))
        NCmotorGS.NewPosM1(100, 10, 10)
        NCmotorGS.StopAllMotors()
        NCmotorGS.StopM1()
        ' StopM1 clears the queue again, dropping the stop-all frame queued just before it.
        Assert.Equal({":1h1", ":1p"}, Sent(2))
        NCmotorGS.StopAllMotors()
        Assert.Equal({":0h1"}, Sent(1))
    End Sub

    <Fact>
    Public Sub RepliesAreStoredForTheMotorThatSentThem()
        ' ":Ag31" is state 3 with moving 1, and ":1eE7" is expected to be kept whole as
        ' SerialError.
        For Each reply As String In {":1p1500", ":Av800", ":1a300", ":Ag31", ":1z2.1.1", ":131000,200,50", ":A9900,10,5", ":1eE7"}
            NCmotorGS.RxParse(reply)
        Next
        Assert.Equal({"1500", "800", "300", "2.1.1", "1000", "900", ":1eE7"}, {NCmotorGS.PositionM1, NCmotorGS.VelocityM2, NCmotorGS.AccelerationM1, NCmotorGS.SoftVer, NCmotorGS.M1Array(3), NCmotorGS.M2Array(9), NCmotorGS.SerialError})
        Assert.Equal({True, True, False}, {NCmotorGS.ErrorM2, NCmotorGS.MovingM2, NCmotorGS.ReadyM2})
        NCmotorGS.RxParse(":Ag10")
        Assert.Equal({False, True, False}, {NCmotorGS.ErrorM2, NCmotorGS.HomedM2, NCmotorGS.MovingM2})
        ' Address 5 belongs to no configured motor, so motor 1's stored position must stay
        ' unchanged.
        NCmotorGS.RxParse(":5p77")
        Assert.Equal("1500", NCmotorGS.PositionM1)
    End Sub

    <Fact>
    Public Sub VersionIsTheLibrarysAssemblyVersion()
        Assert.Equal(GetType(NCmotorGS).Assembly.GetName().Version.ToString(), NCmotorGS.Version())
    End Sub
End Class
