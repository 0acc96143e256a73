' Holds the state of a motor controller session as string and color properties that a user
' interface can bind to, and decodes single-letter-tagged replies from the controller into those
' properties. Code that receives a reply stores it in RxData and then assigns StartParse. The
' setter routes the reply by CurrentPage. For pages other than 0, IncomingData reads the first
' character as a tag, slices the rest into the matching properties and raises PropertyChanged for
' each one it writes. Lowercase letters carry live status, digits carry the ten set points and
' uppercase letters carry stored settings.
Imports System.ComponentModel
Namespace NC_Motor_Setup
''' <summary>
''' Implements INotifyPropertyChanged so bound controls refresh when IncomingData names a property.
''' The auto-properties raise nothing themselves, so a property set elsewhere appears on screen only
''' if that code also calls NotifyPropertyChanged.
''' </summary>
Public Class Configure_Data
    Implements INotifyPropertyChanged

    Public Property TxQueue As Queue = New Queue()
    ''' <summary>
    ''' ComPortClosed and SerialError are fixed message texts kept as properties so other code can
    ''' display them.
    ''' </summary>
    Public Property ComPortClosed As String = "Serial Port is Closed"
    Public Property SerialError As String = "Communication Error. Unable to Communicate with Controller. Check Serial Port and Cable"
    ''' <summary>
    ''' RxData holds the one reply being decoded and must be assigned before StartParse, because the
    ''' setter reads it at once. Its first character selects the fields and the rest is the payload.
    ''' </summary>
    Public Property RxData As String
    Public Property TxOK As Boolean
    Public Property ConnectionTest As Boolean
    Property TestAddress As Integer
    Property ControllerAddress As String
    Property SelectMotor As Integer
    Property MotorsOnLine As Integer
    ''' <summary>
    ''' CurrentPage selects the decoder in the StartParse setter: 0 routes to ParseConnection and
    ''' any other value routes to IncomingData.
    ''' </summary>
    Public Property CurrentPage As Integer
    ' Save Dialog box file name
    Public Property SaveFileName As String
    'Motor Mode
    Public Property PositionMode As Boolean
    Public Property VelocityMode As Boolean
    Public Property AbsoluteMode As Boolean
    'Inputs
    Property Input1 As String
    Property Input2 As String
    Property Input3 As String
    Property Input4 As String
    Property InputEnc As String
    'Status Colors
    Property Ready As Drawing.Color
    Property Homed As Drawing.Color
    Property PosError As Drawing.Color
    Property MotorActivity As Drawing.Color
    Property NotInitialised As Drawing.Color

    Public Property Home As String
    Public Property Accel As String
    Public Property FollowingError As String
    ''' <summary>
    ''' Status and ActiveSetPoint come from characters 2 and 3 of an "f" reply.
    ''' </summary>
    Public Property Status As String
    Public Property ActiveSetPoint As String
    Public Property M_Status As String
    Public Property MotorMoving As String
    Public Property InputStatus As String
    Public Property OutStatus2 As String
    Public Property OutStatus1 As String
    Public Property Position As String
    Public Property CurrentSpeed As String
    Public Property RPM As String
    Public Property Velocity As String
    Public Property ABS_POS As String
    Public Property EncPos As String
    Public Property SwRev As String
    ''' <summary>
    ''' Sp0 to Sp9 hold the first comma-separated field of each set point reply, and VelocitySPn and
    ''' AccelSPn below hold the second and third fields; the digit tag n selects which trio is
    ''' written.
    ''' </summary>
    Public Property Sp0 As String
    Public Property Sp1 As String
    Public Property Sp2 As String
    Public Property Sp3 As String
    Public Property Sp4 As String
    Public Property Sp5 As String
    Public Property Sp6 As String
    Public Property Sp7 As String
    Public Property Sp8 As String
    Public Property Sp9 As String
    ''' <summary>
    ''' The properties from here to IN_IDX_CFG are filled from uppercase-tagged replies, mostly with
    ''' everything after the tag.
    ''' </summary>
    Public Property accel_NV As String
    Public Property baud As String
    Public Property CW_CCW As String
    Public Property Address As String
    Public Property ENC_CPR As String
    Public Property Hold_I As String
    Public Property Init_Error As String
    Public Property OUT_CFG_1 As String
    Public Property OUT_CFG_2 As String
    Public Property Load As String
    Public Property Microsteps As String
    Public Property I_Range As String
    Public Property Run_I As String
    Public Property Speed_NV As String
    Public Property IN_CFG_1 As String
    Public Property IN_CFG_2 As String
    Public Property IN_CFG_3 As String
    Public Property IN_CFG_4 As String
    Public Property IN_CFG_5 As String
    Public Property IN_CFG_6 As String
    Public Property IN_IDX_CFG As String
    Public Property VelocitySP0 As String
    Public Property VelocitySP1 As String
    Public Property VelocitySP2 As String
    Public Property VelocitySP3 As String
    Public Property VelocitySP4 As String
    Public Property VelocitySP5 As String
    Public Property VelocitySP6 As String
    Public Property VelocitySP7 As String
    Public Property VelocitySP8 As String
    Public Property VelocitySP9 As String
    Public Property AccelSP0 As String
    Public Property AccelSP1 As String
    Public Property AccelSP2 As String
    Public Property AccelSP3 As String
    Public Property AccelSP4 As String
    Public Property AccelSP5 As String
    Public Property AccelSP6 As String
    Public Property AccelSP7 As String
    Public Property AccelSP8 As String
    Public Property AccelSP9 As String

    ''' <summary>
    ''' Backing field for StartParse; the setter clears it, so it never stays True.
    ''' </summary>
    Private _StartParse As Boolean

    ''' <summary>
    ''' Groups the three comma-separated fields of a set point string, as returned by ParseSetPoint.
    ''' </summary>
    Public Structure SetPoints
        Public Pos As String
        Public Vel As String
        Public Acc As String
    End Structure

    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Raises PropertyChanged synchronously, so an exception thrown by any handler surfaces here
    ''' and is shown in a message box instead of reaching the decoder. The info string must match
    ''' the property name exactly for a binding to refresh.
    ''' </summary>
    Public Sub NotifyPropertyChanged(ByVal info As String)
        Try
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Class Notify Prop Change")
        End Try
    End Sub

    ''' <summary>
    ''' Acts as a trigger rather than a flag: assigning any value decodes RxData, and the stored
    ''' value is forced back to False. Reading it afterwards therefore returns False, and assigning
    ''' True again re-runs the decode on whatever RxData holds.
    ''' </summary>
    Public Property StartParse() As Boolean
        Get
            Return _StartParse
        End Get
        Set(ByVal value As Boolean)
            _StartParse = value
            If _StartParse Then
                _StartParse = False
            End If
            ' Routing uses CurrentPage at the moment of assignment, so the page must already be
            ' set when a reply is handed over.
            If CurrentPage = 0 Then
                ParseConnection()
            Else
                IncomingData()
            End If

        End Set
    End Property

    Private Sub ParseConnection()
    End Sub

    ''' <summary>
    ''' Decodes RxData by its first character. Payloads are cut with 1-based Mid, where position 2
    ''' is the first character after the tag. Mid(RxData, 2) takes all of the rest and Mid(RxData,
    ''' n, 1) takes a single character. A tag-only reply such as "p" leaves an empty string in its
    ''' property.
    ''' </summary>
    Private Sub IncomingData()

        ' Any exception raised while slicing a malformed reply is caught and dropped at the end of
        ' this method, with no message to the user.
        Try
            ' An empty RxData gives an empty id, which matches no case.
            Dim id As String = Left(RxData, 1)

            ' Lowercase and uppercase letters select different fields, for example "a" sets Accel
            ' and "A" sets accel_NV, so this relies on a case-sensitive string comparison.
            Select Case id
                Case "a"
                    Accel = Mid(RxData, 2)
                    NotifyPropertyChanged("Accel")
                ' Tags with empty cases, and any tag that reaches Case Else, are accepted and
                ' ignored without changing any property.
                Case "b"
                Case "c"
                Case "d"
                Case "e"
                Case "f"
                    ' Example: "f12" sets Status to "1" and ActiveSetPoint to "2".
                    Status = Mid(RxData, 2, 1)
                    ActiveSetPoint = Mid(RxData, 3, 1)
                    NotifyPropertyChanged("Status")
                    NotifyPropertyChanged("ActiveSetPoint")
                Case "g"
                    M_Status = Mid(RxData, 2, 1)
                    MotorMoving = Mid(RxData, 3, 1)
                    NotifyPropertyChanged("M_Status")
                    NotifyPropertyChanged("MotorMoving")
                    ' Set Colors to LEDs
                    Select Case M_Status
                        Case "0"
                            Ready = Drawing.Color.Lime
                            Homed = Drawing.Color.DarkGreen
                            NotInitialised = Drawing.Color.DarkGreen
                            PosError = Drawing.Color.Maroon
                        Case "1"
                            Ready = Drawing.Color.DarkGreen
                            Homed = Drawing.Color.Lime
                            NotInitialised = Drawing.Color.DarkGreen
                            PosError = Drawing.Color.Maroon
                        Case "2"
                            Ready = Drawing.Color.DarkGreen
                            Homed = Drawing.Color.DarkGreen
                            NotInitialised = Drawing.Color.Lime
                            PosError = Drawing.Color.Maroon
                        Case "3"
                            Ready = Drawing.Color.DarkGreen
                            Homed = Drawing.Color.DarkGreen
                            NotInitialised = Drawing.Color.DarkGreen
                            PosError = Drawing.Color.Red
                    End Select
                    ' Each case changes all four LEDs, so all four bound labels are refreshed.
                    For Each led As String In {"Ready", "Homed", "NotInitialised", "PosError"}
                        NotifyPropertyChanged(led)
                    Next
                    ' Any MotorMoving value other than "1" shows Olive, including the empty string
                    ' produced by a two-character reply.
                    If MotorMoving = "1" Then
                        MotorActivity = Drawing.Color.Yellow
                    Else
                        MotorActivity = Drawing.Color.Olive
                    End If
                    NotifyPropertyChanged("MotorActivity")

                Case "h"
                Case "i"
                Case "j"
                Case "k"
                Case "l"
                    ' Example: "l10101" sets Input1 "1", Input2 "0", Input3 "1", Input4 "0" and
                    ' InputEnc "1". A shorter reply leaves the missing inputs as empty strings,
                    ' because Mid past the end returns "".
                    Input1 = Mid(RxData, 2, 1)
                    Input2 = Mid(RxData, 3, 1)
                    Input3 = Mid(RxData, 4, 1)
                    Input4 = Mid(RxData, 5, 1)
                    InputEnc = Mid(RxData, 6, 1)
                    NotifyPropertyChanged("Input1")
                    NotifyPropertyChanged("Input2")
                    NotifyPropertyChanged("Input3")
                    NotifyPropertyChanged("Input4")
                    NotifyPropertyChanged("InputEnc")
                Case "m"
                Case "n"
                    OutStatus2 = Mid(RxData, 2, 1)
                    NotifyPropertyChanged("OutStatus2")
                Case "o"
                    OutStatus1 = Mid(RxData, 2, 1)
                    NotifyPropertyChanged("OutStatus1")
                Case "p"
                    Position = Mid(RxData, 2)
                    NotifyPropertyChanged("Position")
                Case "q"
                Case "r"
                Case "s"
                    CurrentSpeed = Mid(RxData, 2)
                    NotifyPropertyChanged("CurrentSpeed")
                Case "t"
                Case "u"
                    RPM = Mid(RxData, 2)
                    NotifyPropertyChanged("RPM")
                Case "v"
                    Velocity = Mid(RxData, 2)
                    NotifyPropertyChanged("Velocity")
                Case "w"
                Case "x"
                    ' An "x" reply that contains "!" anywhere is skipped entirely, so ABS_POS
                    ' keeps its previous value.
                    If InStr(RxData, "!") = 0 Then
                        ABS_POS = Mid(RxData, 2)
                        NotifyPropertyChanged("ABS_POS")
                    End If
                Case "y"
                    EncPos = Mid(RxData, 2)
                    NotifyPropertyChanged("EncPos")
                Case "z"
                    SwRev = Mid(RxData, 2)
                    NotifyPropertyChanged("SwRev")
                Case "0"
                    ' Set point replies carry three fields separated by commas. IndexOf is 0-based
                    ' while Left and Mid are 1-based, so the 0-based index of a comma equals the
                    ' length of the text before it, and adding 2 gives the 1-based position just
                    ' after it. Example: "0100,200,300" gives sp0Data "100,200,300" with commas at
                    ' 3 and 7. Sp0 = Left(…, 3) = "100", VelocitySP0 = Mid(…, 5, 3) = "200" and
                    ' AccelSP0 = Mid(…, 9) = "300".
                    Dim sp0Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp0Data.IndexOf(",")
                    ' The middle field is whatever lies between the first and the last comma. With
                    ' more than two commas, the extra text therefore goes into the velocity field.
                    Dim iSecondComma As Integer = sp0Data.LastIndexOf(",")

                    ' With no comma in the payload, iFirstComma is -1 and Left throws on the
                    ' negative length. The catch at the end of the method absorbs this, so none of
                    ' the three properties changes.
                    Sp0 = Left(sp0Data, iFirstComma)
                    VelocitySP0 = Mid(sp0Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP0 = Mid(sp0Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp0")
                    NotifyPropertyChanged("VelocitySP0")
                    NotifyPropertyChanged("AccelSP0")
                Case "1"
                    ' Cases "1" to "9" repeat the "0" parse, writing to the properties numbered by
                    ' the tag digit.
                    Dim sp1Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp1Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp1Data.LastIndexOf(",")

                    Sp1 = Left(sp1Data, iFirstComma)
                    VelocitySP1 = Mid(sp1Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP1 = Mid(sp1Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp1")
                    NotifyPropertyChanged("VelocitySP1")
                    NotifyPropertyChanged("AccelSP1")
                Case "2"
                    Dim sp2Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp2Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp2Data.LastIndexOf(",")

                    Sp2 = Left(sp2Data, iFirstComma)
                    VelocitySP2 = Mid(sp2Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP2 = Mid(sp2Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp2")
                    NotifyPropertyChanged("VelocitySP2")
                    NotifyPropertyChanged("AccelSP2")
                Case "3"
                    Dim sp3Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp3Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp3Data.LastIndexOf(",")

                    Sp3 = Left(sp3Data, iFirstComma)
                    VelocitySP3 = Mid(sp3Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP3 = Mid(sp3Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp3")
                    NotifyPropertyChanged("VelocitySP3")
                    NotifyPropertyChanged("AccelSP3")
                Case "4"
                    Dim sp4Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp4Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp4Data.LastIndexOf(",")

                    Sp4 = Left(sp4Data, iFirstComma)
                    VelocitySP4 = Mid(sp4Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP4 = Mid(sp4Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp4")
                    NotifyPropertyChanged("VelocitySP4")
                    NotifyPropertyChanged("AccelSP4")
                Case "5"
                    Dim sp5Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp5Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp5Data.LastIndexOf(",")

                    Sp5 = Left(sp5Data, iFirstComma)
                    VelocitySP5 = Mid(sp5Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP5 = Mid(sp5Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp5")
                    NotifyPropertyChanged("VelocitySP5")
                    NotifyPropertyChanged("AccelSP5")
                Case "6"
                    Dim sp6Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp6Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp6Data.LastIndexOf(",")

                    Sp6 = Left(sp6Data, iFirstComma)
                    VelocitySP6 = Mid(sp6Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP6 = Mid(sp6Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp6")
                    NotifyPropertyChanged("VelocitySP6")
                    NotifyPropertyChanged("AccelSP6")
                Case "7"
                    Dim sp7Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp7Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp7Data.LastIndexOf(",")

                    Sp7 = Left(sp7Data, iFirstComma)
                    VelocitySP7 = Mid(sp7Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP7 = Mid(sp7Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp7")
                    NotifyPropertyChanged("VelocitySP7")
                    NotifyPropertyChanged("AccelSP7")
                Case "8"
                    Dim sp8Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp8Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp8Data.LastIndexOf(",")

                    Sp8 = Left(sp8Data, iFirstComma)
                    VelocitySP8 = Mid(sp8Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP8 = Mid(sp8Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp8")
                    NotifyPropertyChanged("VelocitySP8")
                    NotifyPropertyChanged("AccelSP8")
                Case "9"
                    Dim sp9Data As String = Mid(RxData, 2)
                    Dim iFirstComma As Integer = sp9Data.IndexOf(",")
                    Dim iSecondComma As Integer = sp9Data.LastIndexOf(",")

                    Sp9 = Left(sp9Data, iFirstComma)
                    VelocitySP9 = Mid(sp9Data, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
                    AccelSP9 = Mid(sp9Data, iSecondComma + 2)
                    NotifyPropertyChanged("Sp9")
                    NotifyPropertyChanged("VelocitySP9")
                    NotifyPropertyChanged("AccelSP9")

                    '*********************** Settings ******************************
                Case "A"
                    ' Each settings case stores everything after the tag letter as text, with no
                    ' conversion or range check.
                    accel_NV = Mid(RxData, 2)
                    NotifyPropertyChanged("accel_NV")
                Case "B"
                    baud = Mid(RxData, 2)
                    NotifyPropertyChanged("baud")
                Case "C"
                    ' CW_CCW keeps only the single character after the tag, unlike the
                    ' neighbouring settings, which keep the whole rest.
                    CW_CCW = Mid(RxData, 2, 1)
                    NotifyPropertyChanged("CW_CCW")
                Case "D"
                Case "E"
                    ENC_CPR = Mid(RxData, 2)
                    NotifyPropertyChanged("ENC_CPR")
                Case "F"

                Case "G"

                Case "H"
                    Hold_I = Mid(RxData, 2)
                    NotifyPropertyChanged("Hold_I")
                Case "I"
                    Init_Error = Mid(RxData, 2)
                    NotifyPropertyChanged("Init_Error")
                Case "J"
                    ' Both "J" and "X" write OUT_CFG_1, and both "K" and "Y" write OUT_CFG_2, so
                    ' whichever of each pair arrives last decides the shown value.
                    OUT_CFG_1 = Mid(RxData, 2)
                    NotifyPropertyChanged("OUT_CFG_1")
                Case "K"
                    OUT_CFG_2 = Mid(RxData, 2)
                    NotifyPropertyChanged("OUT_CFG_2")
                Case "L"
                    Load = Mid(RxData, 2)
                    NotifyPropertyChanged("Load")
                Case "M"
                    Microsteps = Mid(RxData, 2)
                    NotifyPropertyChanged("Microsteps")
                Case "N"
                Case "O"
                    I_Range = Mid(RxData, 2)
                    NotifyPropertyChanged("I_Range")
                Case "P"
                Case "Q"
                Case "R"
                    Run_I = Mid(RxData, 2)
                    NotifyPropertyChanged("Run_I")
                Case "S"
                    Speed_NV = Mid(RxData, 2)
                    NotifyPropertyChanged("Speed_NV")
                Case "T"
                    IN_CFG_1 = Mid(RxData, 2)
                    NotifyPropertyChanged("IN_CFG_1")
                Case "U"
                    IN_CFG_2 = Mid(RxData, 2)
                    NotifyPropertyChanged("IN_CFG_2")
                Case "V"
                    IN_CFG_3 = Mid(RxData, 2)
                    NotifyPropertyChanged("IN_CFG_3")
                Case "W"
                    IN_CFG_4 = Mid(RxData, 2)
                    NotifyPropertyChanged("IN_CFG_4")
                Case "X"
                    OUT_CFG_1 = Mid(RxData, 2)
                    NotifyPropertyChanged("OUT_CFG_1")
                Case "Y"
                    OUT_CFG_2 = Mid(RxData, 2)
                    NotifyPropertyChanged("OUT_CFG_2")
                Case "Z"
                    IN_IDX_CFG = Mid(RxData, 2)
                    NotifyPropertyChanged("IN_IDX_CFG")
                Case Else
                    Exit Select
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Splits a set point string in the same way as the digit cases in IncomingData, but returns
    ''' the fields as a SetPoints value instead of writing properties. Example: "10,20,30" gives Pos
    ''' "10", Vel "20" and Acc "30".
    ''' </summary>
    Private Function ParseSetPoint(ByRef NewSP As String) As SetPoints

        ' SPValues is a structure whose fields start as Nothing; both branches below assign all
        ' three fields before it is returned.
        Dim SPValues As SetPoints
        Dim SearchChar As String = ","


        Dim iFirstComma As Integer = NewSP.IndexOf(SearchChar)
        Dim iSecondComma As Integer = NewSP.LastIndexOf(SearchChar)
        ' The bitwise Or of two indices is -1 whenever either index is -1. IndexOf and LastIndexOf
        ' both return -1 exactly when the string has no comma, so this branch covers that case and
        ' returns "0" for all three fields.
        If (iFirstComma Or iSecondComma) = -1 Then
            SPValues.Pos = "0"
            SPValues.Acc = "0"
            SPValues.Vel = "0"
        Else
            SPValues.Pos = Left(NewSP, iFirstComma)
            SPValues.Vel = Mid(NewSP, iFirstComma + 2, iSecondComma - (iFirstComma + 1))
            SPValues.Acc = Mid(NewSP, iSecondComma + 2)
        End If


        Return SPValues

    End Function

End Class
End Namespace
