Imports System.Diagnostics
Imports System.IO

''' <summary>Starts the stand-in motor controller (stubs/start-standin.sh) on a serial line for one test.</summary>
Public Class StandIn
    Implements IDisposable

    Public Shared ReadOnly Script As String = Path.GetFullPath(Path.Combine(RunningProgram.Folder, "../../../../stubs/start-standin.sh"))
    Public Shared ReadOnly Shim As String = Path.GetFullPath(Path.Combine(RunningProgram.Folder, "../../../../stubs/bin/ptyshim.so"))
    Public Const Port As String = "/dev/ttyUSB40"
    Public Const Device As String = "/tmp/ncmotor-ttyUSB40"

    ''' <summary>Motor addresses as hex digits ("none": the line is there, nothing answers).</summary>
    Public Sub New(Optional addresses As String = "1 A")
        Run(Port & " " & addresses)
    End Sub

    Public Shared Sub Run(arguments As String)
        Using run As Process = Process.Start(New ProcessStartInfo("bash", Script & " " & arguments) With {.UseShellExecute = False})
            run.WaitForExit()
            Assert.Equal(0, run.ExitCode)
        End Using
    End Sub

    ''' <summary>Writes a line to the program as if the controller had sent it.</summary>
    Public Sub Send(line As String)
        Using device As New FileStream(StandIn.Device, FileMode.Open, FileAccess.Write)
            Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(line & vbCr)
            device.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>Ends the stand-in and leaves the line: the controller stops answering.</summary>
    Public Sub Unplug()
        Process.GetProcessById(CInt(File.ReadAllLines(Device & ".pids").Last())).Kill()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run("--stop " & Port)
    End Sub
End Class
