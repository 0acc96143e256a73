Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the setup program as its entry point starts it (the application framework on a thread
''' of its own) and lets a test act on its window from outside. Mono takes the program's folder
''' (Application.StartupPath) from the process's first argument, so a test that needs the program
''' runs itself again in a child process started from the program's folder (this Tests.exe).
''' </summary>
Public Class RunningProgram
    Implements IDisposable

    Public ReadOnly Form As MainForm
    Public Line As StandIn
    Private ReadOnly UiThread As Thread

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Runs body against the started program; in the test host it runs the calling test in a child.</summary>
    ''' <param name="motors">Where given, a stand-in with these motor addresses is put on the line before the program starts.</param>
    Public Shared Sub Check(test As Object, body As Action(Of RunningProgram), Optional motors As String = Nothing, <Runtime.CompilerServices.CallerMemberName> Optional name As String = "", Optional env As Dictionary(Of String, String) = Nothing)
        InProgramFolder(test, Sub()
                                  Using line As StandIn = If(motors Is Nothing, Nothing, New StandIn(motors)), program As New RunningProgram()
                                      program.Line = line
                                      body(program)
                                  End Using
                              End Sub, name, env)
    End Sub

    ''' <summary>Runs body where Application.StartupPath is the program's folder; in the test host it runs the calling test in a child.</summary>
    Public Shared Sub InProgramFolder(test As Object, body As Action, <Runtime.CompilerServices.CallerMemberName> Optional name As String = "", Optional env As Dictionary(Of String, String) = Nothing)
        If Path.GetFullPath(Application.StartupPath).TrimEnd("/"c) = Path.GetFullPath(Folder).TrimEnd("/"c) Then
            body()
            Return
        End If
        StandIn.Run("--build")
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, "Tests.exe") & """ " & test.GetType().FullName & " " & name) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .WorkingDirectory = Folder}
        info.EnvironmentVariables("LD_PRELOAD") = StandIn.Shim
        If env IsNot Nothing Then
            For Each pair In env
                info.EnvironmentVariables(pair.Key) = pair.Value
            Next
        End If
        Using child As Process = Process.Start(info)
            Dim errors = child.StandardError.ReadToEndAsync()
            Dim output As String = child.StandardOutput.ReadToEnd()
            If Not child.WaitForExit(240000) Then child.Kill()
            Assert.True(child.ExitCode = 0, output & errors.Result)
        End Using
    End Sub

    ''' <summary>The child's entry: runs one test method by name and exits non-zero on failure.</summary>
    Public Shared Function Main(args As String()) As Integer
        Try
            Dim type As Type = GetType(RunningProgram).Assembly.GetType(args(0))
            type.GetMethod(args(1)).Invoke(Activator.CreateInstance(type), Nothing)
            Return 0
        Catch ex As Exception
            Console.WriteLine(If(ex.InnerException, ex).ToString())
            Return 1
        End Try
    End Function

    Public Sub New()
        Dim started As New ManualResetEventSlim()
        UiThread = New Thread(Sub()
                                  ' Idle comes once the queued messages, the window's Load among them, are handled.
                                  AddHandler Application.Idle, Sub() If Application.OpenForms.OfType(Of MainForm).Any(Function(f) f.Visible) Then started.Set()
                                  GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                              End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        Assert.True(started.Wait(30000), "the window did not open")
        Form = Application.OpenForms.OfType(Of MainForm).First()
    End Sub

    ''' <summary>Runs the action on the window's thread and waits for it.</summary>
    Public Sub Ui(action As Action)
        Form.Invoke(action)
    End Sub

    ''' <summary>Starts the action on the window's thread without waiting (it may open a dialog).</summary>
    Public Sub Post(action As Action)
        Form.BeginInvoke(action)
    End Sub

    ''' <summary>
    ''' Answers the next window with the given title from a timer on the window's thread (timers
    ''' tick in a modal dialog's loop; an Invoke waits until the dialog has closed).
    ''' </summary>
    Public Sub AnswerDialog(title As String, answer As Action(Of Form))
        Ui(Sub()
               Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
               AddHandler timer.Tick, Sub()
                                          Dim dialog As Form = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Text = title AndAlso f.Visible)
                                          If dialog Is Nothing Then Return
                                          timer.Dispose()
                                          answer(dialog)
                                      End Sub
               timer.Start()
           End Sub)
    End Sub

    Public Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Shared Function WaitFor(Of T)(probe As Func(Of T), Optional seconds As Integer = 20) As T
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            Dim value As T = Nothing
            Try
                value = probe()
            Catch ex As InvalidOperationException
            End Try
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Date.Now > until Then Throw New TimeoutException("Timed out waiting")
            Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>Opens the stand-in's port as a user does: picks it in the list and presses Open Serial Port.</summary>
    Public Sub OpenPort()
        Ui(Sub()
               Form.cboxPorts.SelectedItem = StandIn.Port
               Form.btnComPort.PerformClick()
           End Sub)
    End Sub

    ''' <summary>Opens the port, runs Test Connection and selects the motor at the given address.</summary>
    Public Sub SelectMotor(address As Integer)
        OpenPort()
        Ui(Sub() Form.btnTestConnection.PerformClick())
        Ui(Sub() CType(Form.Controls.Find("rbMotor" & address, True)(0), RadioButton).Checked = True)
    End Sub

    ''' <summary>Shows a tab as a click on it does.</summary>
    Public Sub ShowTab(index As Integer)
        Ui(Sub() Form.TabControl.SelectedIndex = index)
    End Sub

    ''' <summary>Types text into a box and presses Enter.</summary>
    Public Sub Type(box As TextBox, text As String)
        Ui(Sub()
               box.Text = text
               GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
           End Sub)
    End Sub

    ''' <summary>Waits until the probe, run on the window's thread, holds.</summary>
    Public Sub WaitUntil(probe As Func(Of Boolean), Optional seconds As Integer = 20)
        WaitFor(Function()
                    Dim result As Boolean
                    Ui(Sub() result = probe())
                    Return result
                End Function, seconds)
    End Sub

    ''' <summary>Answers the next save dialog with the file name, or cancels it (Nothing).</summary>
    Public Sub AnswerSaveDialog(fileName As String)
        AnswerDialog("Start a Text Log File", Sub(dialog)
                                                     If fileName Is Nothing Then
                                                         dialog.DialogResult = DialogResult.Cancel
                                                         Return
                                                     End If
                                                     Dim controls = AllControls(dialog).ToList()
                                                     controls.OfType(Of ComboBox).First(Function(c) c.Visible AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                                     controls.OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "&Save").PerformClick()
                                                 End Sub)
    End Sub

    ''' <summary>Reads the saved user settings again, as the next start of the program does.</summary>
    Public Shared Sub ReloadSettings()
        Dim settings = GetType(MainForm).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
        CType(settings, Configuration.ApplicationSettingsBase).Reload()
    End Sub

    ''' <summary>Ends the program as Exit does and waits for the application framework to return.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If UiThread.IsAlive Then
            ShowTab(0)
            Post(Sub() Form.btnExit.PerformClick())
        End If
        Assert.True(UiThread.Join(20000), "the program did not end")
    End Sub
End Class
