Imports System.Drawing

Public Class ConfigureDataTests

    ''' <summary>Parses one reply (without ":" and address) as a page other than Connection does.</summary>
    Private Shared Function Parse(data As Configure_Data, ParamArray replies As String()) As List(Of String)
        Dim notified As New List(Of String)
        ' The handler stays attached for the life of data, so a list returned by an earlier call
        ' keeps growing on later calls. The tests therefore compare order only on a fresh object's
        ' first call.
        AddHandler data.PropertyChanged, Sub(sender, e) notified.Add(e.PropertyName)
        ' Any page number other than 0 counts as a page other than Connection, and the test for
        ' page 0 below expects no parsing there.
        data.CurrentPage = 1
        For Each reply As String In replies
            data.RxData = reply
            ' RxData is set first because raising StartParse is what makes the object parse the
            ' reply already held there.
            data.StartParse = True
        Next
        Return notified
    End Function

    <Fact>
    Public Sub LiveReadingsAreStoredAndNotifiedByPropertyName()
        Dim data As New Configure_Data()
        ' "f21" is read as status 2 followed by active set point 1, and the five characters of
        ' "l10110" go in order to Input1 to Input4 and then InputEnc.
        Dim notified = Parse(data, "p-1500", "v800", "a300", "f21", "u30", "x2500", "l10110")
        Assert.Equal({"-1500", "800", "300", "2", "1", "30", "2500"}, {data.Position, data.Velocity, data.Accel, data.Status, data.ActiveSetPoint, data.RPM, data.ABS_POS})
        Assert.Equal({"1", "0", "1", "1", "0"}, {data.Input1, data.Input2, data.Input3, data.Input4, data.InputEnc})
        Assert.Equal({"Position", "Velocity", "Accel", "Status", "ActiveSetPoint", "RPM", "ABS_POS", "Input1", "Input2", "Input3", "Input4", "InputEnc"}, notified)
    End Sub

    <Fact>
    Public Sub StatusLightsOneLedAndRefreshesAllOfThem()
        Dim data As New Configure_Data()
        ' Only the last status counts: "g10" is state 1, which lights Homed alone, and moving 0
        ' gives Olive. Later, "g31" is state 3, which lights PosError Red, and moving 1 gives
        ' Yellow.
        Dim notified = Parse(data, "g21", "g10")
        Assert.Equal({Color.DarkGreen, Color.Lime, Color.DarkGreen, Color.Maroon}, {data.Ready, data.Homed, data.NotInitialised, data.PosError})
        Assert.Equal(Color.Olive, data.MotorActivity)
        Assert.Contains("Ready", notified)
        Assert.Contains("MotorActivity", notified)
        Parse(data, "g31")
        Assert.Equal({Color.DarkGreen, Color.DarkGreen, Color.Red, Color.Yellow}, {data.Homed, data.NotInitialised, data.PosError, data.MotorActivity})
    End Sub

    <Fact>
    Public Sub SettingsAndIoConfigurationGoToTheirProperties()
        Dim data As New Configure_Data()
        ' Each upper-case tag lands in its own setting property, and "z" gives the software
        ' version SwRev, listed in the order the replies came.
        Dim notified = Parse(data, "R20", "H5", "C1", "E4000", "L100", "I50", "M16", "S2000", "A500", "z2.1", "T1", "U2", "V3", "W4", "X1", "Y2", "Z0")
        Assert.Equal({"20", "5", "1", "4000", "100", "50", "16", "2000", "500", "2.1"}, {data.Run_I, data.Hold_I, data.CW_CCW, data.ENC_CPR, data.Load, data.Init_Error, data.Microsteps, data.Speed_NV, data.accel_NV, data.SwRev})
        Assert.Equal({"1", "2", "3", "4", "1", "2", "0"}, {data.IN_CFG_1, data.IN_CFG_2, data.IN_CFG_3, data.IN_CFG_4, data.OUT_CFG_1, data.OUT_CFG_2, data.IN_IDX_CFG})
        Assert.Equal({"Run_I", "Hold_I", "CW_CCW", "ENC_CPR", "Load", "Init_Error", "Microsteps", "Speed_NV", "accel_NV", "SwRev", "IN_CFG_1", "IN_CFG_2", "IN_CFG_3", "IN_CFG_4", "OUT_CFG_1", "OUT_CFG_2", "IN_IDX_CFG"}, notified)
    End Sub

    <Fact>
    Public Sub SetPointSplitsIntoPositionVelocityAndAcceleration()
        Dim data As New Configure_Data()
        ' Tag "0" is set point 0, and its three comma-separated parts become position, velocity
        ' and acceleration in that order.
        Assert.Equal({"Sp0", "VelocitySP0", "AccelSP0"}, Parse(data, "0100,200,300"))
        Assert.Equal({"100", "200", "300"}, {data.Sp0, data.VelocitySP0, data.AccelSP0})
        ' Without a comma nothing of the set point changes.
        Parse(data, "0555")
        Assert.Equal("100", data.Sp0)
    End Sub

    <Fact>
    Public Sub OnTheConnectionPageRepliesAreNotParsed()
        Dim data As New Configure_Data()
        data.CurrentPage = 0
        data.RxData = "p500"
        data.StartParse = True
        ' Position is never set, so it keeps its initial Nothing.
        Assert.Null(data.Position)
    End Sub
End Class
