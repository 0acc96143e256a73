Imports System.IO.Ports

Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' Mono never raises SerialPort.DataReceived, and its Binding ignores INotifyPropertyChanged.
    ' Under Mono only, tmrMonoReceive hands each waiting reply line to SerialPort1_DataReceived on
    ' the form's thread, and each PropertyChanged of MotorGSdata reads the value into its bindings.
    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private WithEvents tmrMonoReceive As New System.Windows.Forms.Timer With {.Interval = 10}

    Private Sub StartMonoReceive(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tmrMonoReceive.Enabled = OnMono
        If OnMono Then lblSoftwareVersion.UseCompatibleTextRendering = True
    End Sub

    Private Sub tmrMonoReceive_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrMonoReceive.Tick
        Do While SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0
            SerialPort1_DataReceived(SerialPort1, Nothing)
        Loop
    End Sub

    Private Sub MotorGSdata_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles MotorGSdata.PropertyChanged
        If Not OnMono Then Exit Sub
        For Each b As Binding In {bAbsolutePos, bPosition, bVelocity, bRPM, bInput1, bInput2, bInput3, bInput4, blblMoving, bReady, bHomed, bPosError, bNotInit}
            If b IsNot Nothing AndAlso b.BindingMemberInfo.BindingField = e.PropertyName Then b.ReadValue()
        Next
    End Sub

End Class
End Namespace
