' Stand-in, not part of the product: a motor controller on a serial line, for running and testing
' the setup program and the library where no controller is attached. It answers the protocol in
' ../shared/PROJECT.md for the addresses it is given, one reply line per command, and keeps each
' motor's settings, set points, outputs, inputs, position, velocity and state in memory.
'
' Usage: mono MotorController.exe DEVICE [ADDRESS ...]   (addresses as hex digits 1 to F; none given:
' 1 and A; "none": no motor answers)
Imports System.IO

Module MotorController

    Private ReadOnly Motors As New SortedDictionary(Of Integer, Motor)

    Function Main(args As String()) As Integer
        Dim addresses As IEnumerable(Of String) = If(args.Length > 1, args.Skip(1), {"1", "A"})
        For Each address As String In addresses
            If address <> "none" Then Motors(Convert.ToInt32(address, 16)) = New Motor(Convert.ToInt32(address, 16))
        Next
        ' One stream for each direction: a shared read and write buffer would send read bytes back.
        Using line As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              reply As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim command As New Text.StringBuilder()
            Do
                Dim b As Integer = line.ReadByte()
                If b < 0 Then Return 0
                If b = 13 OrElse b = 10 Then
                    Dim answered As String = Answer(command.ToString())
                    command.Clear()
                    If answered IsNot Nothing Then
                        Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(answered & vbCr)
                        reply.Write(bytes, 0, bytes.Length)
                        reply.Flush()
                    End If
                Else
                    command.Append(ChrW(b))
                End If
            Loop
        End Using
    End Function

    ''' <summary>The reply to one command line, or Nothing where no motor is addressed.</summary>
    Function Answer(frame As String) As String
        If frame.Length < 3 OrElse frame(0) <> ":"c Then Return Nothing
        Dim address As Integer
        If Not Integer.TryParse(frame(1).ToString(), Globalization.NumberStyles.HexNumber, Nothing, address) Then Return Nothing
        Dim body As String = frame.Substring(2)
        If address = 0 Then
            ' Every motor takes it; one reply, from address 0.
            Dim reply As String = Nothing
            For Each motor As Motor In Motors.Values
                reply = motor.Handle(body)
            Next
            Return If(reply Is Nothing, Nothing, ":0" & reply)
        End If
        If Not Motors.ContainsKey(address) Then Return Nothing
        Return ":" & Hex(address) & Motors(address).Handle(body)
    End Function
End Module

''' <summary>One motor: its stored values and a simple model of its motion.</summary>
Public Class Motor
    Private ReadOnly Settings As New Dictionary(Of Char, Integer) From {
        {"R"c, 20}, {"H"c, 5}, {"C"c, 0}, {"E"c, 4000}, {"L"c, 100}, {"I"c, 50}, {"M"c, 16}, {"S"c, 2000},
        {"A"c, 500}, {"O"c, 1}, {"B"c, 1}, {"T"c, 1}, {"U"c, 2}, {"V"c, 0}, {"W"c, 0}, {"X"c, 1}, {"Y"c, 2}, {"Z"c, 0}}
    Private ReadOnly Limits As New Dictionary(Of Char, Integer()) From {
        {"R"c, {0, 31}}, {"H"c, {0, 31}}, {"C"c, {0, 1}}, {"B"c, {1, 5}}, {"O"c, {0, 1}},
        {"T"c, {0, 4}}, {"U"c, {0, 4}}, {"V"c, {0, 4}}, {"W"c, {0, 4}}, {"Z"c, {0, 4}}, {"X"c, {0, 3}}, {"Y"c, {0, 3}}}
    Private ReadOnly SetPoints(9) As String
    Private ReadOnly Version As String
    Private ReadOnly Inputs As String
    Private Output1, Output2, ActiveSetPoint As Integer
    Private State As Integer = 2
    Private Velocity As Integer = 1000, Acceleration As Integer = 500
    Private Position, Target, RunSpeed, HomeOffset As Double
    Private Running As Boolean
    Private Clock As Date = Date.Now

    Public Sub New(address As Integer)
        Version = "2.1." & address
        Inputs = If(address Mod 2 = 1, "10100", "01011")
        For i As Integer = 0 To 9
            SetPoints(i) = (i * 1000) & "," & (500 + i * 100) & "," & (200 + i * 10)
        Next
    End Sub

    ''' <summary>Moves the model on to the present time.</summary>
    Private Sub Advance()
        Dim seconds As Double = (Date.Now - Clock).TotalSeconds
        Clock = Date.Now
        If RunSpeed <> 0 Then
            Position += RunSpeed * seconds
        ElseIf Running Then
            Dim stepSize As Double = Velocity * seconds
            If Math.Abs(Target - Position) <= stepSize Then
                Position = Target
                Running = False
            Else
                Position += Math.Sign(Target - Position) * stepSize
            End If
        End If
    End Sub

    Private ReadOnly Property Moving As Boolean
        Get
            Return Running OrElse RunSpeed <> 0
        End Get
    End Property

    ''' <summary>Tag and data of the reply to one command (the frame without ":" and address).</summary>
    Public Function Handle(body As String) As String
        Advance()
        Dim tag As Char = body(0)
        Dim value As String = body.Substring(1)
        Dim number As Integer
        Dim hasNumber As Boolean = Integer.TryParse(value, number)
        If value <> "" AndAlso Not hasNumber AndAlso Not Char.IsDigit(tag) Then Return tag & "!"

        If Settings.ContainsKey(tag) Then
            If value <> "" Then
                If Limits.ContainsKey(tag) AndAlso (number < Limits(tag)(0) OrElse number > Limits(tag)(1)) Then Return tag & "!"
                If tag = "M"c AndAlso Not {4, 8, 16, 32, 64, 128, 256}.Contains(number) Then Return tag & "!"
                Settings(tag) = number
            End If
            Return tag & Settings(tag)
        End If

        If Char.IsDigit(tag) Then
            If value <> "" Then
                Dim parts As String() = value.Split(","c)
                If parts.Length <> 3 OrElse Not parts.All(Function(p) Integer.TryParse(p, Nothing)) Then Return tag & "!"
                SetPoints(AscW(tag) - 48) = value
            End If
            Return tag & SetPoints(AscW(tag) - 48)
        End If

        Select Case tag
            Case "z"c
                If value <> "" Then Return tag & "!"
                Return tag & Version
            Case "p"c, "x"c
                ' p is the position counted from home, x the absolute position; both move together.
                Dim offset As Double = If(tag = "p"c, HomeOffset, 0)
                If hasNumber Then
                    RunSpeed = 0
                    Target = number + offset
                    Running = Target <> Position
                End If
                Return tag & CLng(Position - offset)
            Case "s"c
                If hasNumber Then
                    Running = False
                    RunSpeed = number
                End If
                Return tag & RunSpeed
            Case "u"c
                Return tag & CLng(RunSpeed * 60 / Settings("E"c))
            Case "v"c
                If hasNumber Then Velocity = number
                Return tag & Velocity
            Case "a"c
                If hasNumber Then Acceleration = number
                Return tag & Acceleration
            Case "y"c
                Return tag & CLng(Position)
            Case "g"c
                Return tag & State & If(Moving, "1", "0")
            Case "f"c
                Return tag & State & ActiveSetPoint
            Case "l"c
                Return tag & Inputs
            Case "e"c
                Return tag & "0"
            Case "i"c
                If number <> 1 Then Return tag & "!"
                State = 0
                Return tag & State
            Case "c"c
                If Not hasNumber OrElse number < 0 OrElse number > 5 Then Return tag & "!"
                Running = False
                RunSpeed = 0
                HomeOffset = Position
                State = 1
                Return tag & number
            Case "h"c
                If number <> 1 AndAlso number <> 2 Then Return tag & "!"
                Running = False
                RunSpeed = 0
                ' A hard stop leaves the motor in error until it is initialised again.
                State = If(number = 1, 3, 0)
                Return tag & number
            Case "d"c
                If Not hasNumber OrElse number < 0 OrElse number > 9 Then Return tag & "!"
                Dim point As String() = SetPoints(number).Split(","c)
                ActiveSetPoint = number
                Velocity = CInt(point(1))
                Acceleration = CInt(point(2))
                RunSpeed = 0
                Target = CInt(point(0)) + HomeOffset
                Running = Target <> Position
                Return tag & number
            Case "o"c, "n"c
                If hasNumber AndAlso (number < 0 OrElse number > 1) Then Return tag & "!"
                If tag = "o"c Then
                    If hasNumber Then Output1 = number
                    Return tag & Output1
                End If
                If hasNumber Then Output2 = number
                Return tag & Output2
        End Select
        Return tag & "!"
    End Function
End Class
