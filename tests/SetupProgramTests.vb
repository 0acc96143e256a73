Public Class SetupProgramTests

    <Fact>
    Public Sub StartListsPortsAndDefaultMotors()
        RunningProgram.Check(Me, Sub(program)
                                     program.Ui(Sub()
                                                    Assert.Equal("Motor Setup   v2.2", program.Form.Text)
                                                    Assert.True(program.Form.cboxPorts.Items.Count > 0)
                                                    Assert.Equal({"17-1010", "23-2020"}, program.Form.cboxMotors.Items.Cast(Of String))
                                                    Assert.Equal(0, program.Form.TabControl.SelectedIndex)
                                                End Sub)
                                 End Sub)
    End Sub
End Class
