' Declares the fields of a Windows Forms window built around a serial port. It holds tab pages,
' status strip labels, port and baud selectors, fifteen motor radio buttons, input indicator
' labels, output check boxes and set-point labels. Every control is declared WithEvents, so
' handlers with Handles clauses in any part of this partial class can bind to it, and the
' DesignerGenerated attribute marks the class for the Windows Forms designer. The Motors array
' collects the fifteen motor buttons so code can reach them by index rather than by name. Because
' VB declares an array by its upper bound, Motors(14) gives fifteen slots, indices 0 to 14, and
' each slot is Nothing until it is filled.
Namespace RallaLor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so its events can be handled in this class; the port must be opened
    ''' before anything can be written to or read from it.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Connection As System.Windows.Forms.TabPage
    Friend WithEvents MotorTest As System.Windows.Forms.TabPage
    Friend WithEvents Configure As System.Windows.Forms.TabPage
    Friend WithEvents SetPoints As System.Windows.Forms.TabPage
    ''' <summary>
    ''' ToolStripStatusLabel items appear only after they are added to a StatusStrip's Items
    ''' collection.
    ''' </summary>
    Friend WithEvents lblComPort As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblRx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblMotorSelected As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents gboxSerialPort As System.Windows.Forms.GroupBox
    Friend WithEvents btnComPort As System.Windows.Forms.Button
    Friend WithEvents cboxPorts As System.Windows.Forms.ComboBox
    Friend WithEvents gboxSelectMotor As System.Windows.Forms.GroupBox
    Friend WithEvents gboxTestConnection As System.Windows.Forms.GroupBox
    Friend WithEvents btnTestConnection As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMotorsConnected As System.Windows.Forms.Label
    ''' <summary>
    ''' Motor buttons numbered 1 to 9 are declared here and 10 to 15 further down, which matches the
    ''' fifteen slots of Motors. Radio buttons that share one container allow only one to be checked
    ''' at a time with AutoCheck on, so checking a new motor unchecks the previous one.
    ''' </summary>
    Friend WithEvents rbMotor9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents btnInitialize As System.Windows.Forms.Button
    Friend WithEvents btnHardStop As System.Windows.Forms.Button
    Friend WithEvents btnSoftStop As System.Windows.Forms.Button
    Friend WithEvents gboxInputStatus As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four input value labels, numbered 1 to 4.
    ''' </summary>
    Friend WithEvents lblInputValue4 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue3 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue2 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue1 As System.Windows.Forms.Label
    Friend WithEvents ckboxScanInputs As System.Windows.Forms.CheckBox
    Friend WithEvents gboxForceOutputs As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Two output check boxes, numbered 1 and 2.
    ''' </summary>
    Friend WithEvents ckboxOutput2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckboxOutput1 As System.Windows.Forms.CheckBox
    Friend WithEvents gboxControlMode As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Position and velocity are radio buttons, so in a shared container only one mode can be
    ''' checked at a time.
    ''' </summary>
    Friend WithEvents rbVelocity As System.Windows.Forms.RadioButton
    Friend WithEvents rbPosition As System.Windows.Forms.RadioButton
    Friend WithEvents btnUpdateSettings As System.Windows.Forms.Button
    Friend WithEvents btnUpdateSetPoints As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gboxSetPoints As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The ten set-point labels are numbered 0 to 9, unlike the motor buttons, which start at 1.
    ''' </summary>
    Friend WithEvents lblValueSetPoint9 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint8 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint7 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint6 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint5 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint4 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint3 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint2 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint1 As System.Windows.Forms.Label
    Friend WithEvents lblValueSetPoint0 As System.Windows.Forms.Label
    Friend WithEvents lblVelocitySP9 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnSaveConfigToFile As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' These six buttons complete the fifteen motor addresses; with rbMotor1 to rbMotor9 above, the
    ''' highest address is 15, which Motors(14) holds.
    ''' </summary>
    Friend WithEvents rbMotor15 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor10 As System.Windows.Forms.RadioButton
    Friend WithEvents cboxBaud As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents gboxNewBaud As System.Windows.Forms.GroupBox
    Friend WithEvents cboxNewBaud As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblUserPrompt As System.Windows.Forms.Label
    Friend WithEvents btnNewBaud As System.Windows.Forms.Button

#Region " Global Module Variables "

    ''' <summary>
    ''' One button for each address from 1 to 15: Motors(i) holds address i + 1.
    ''' </summary>
    Dim Motors(14) As RadioButton		'Array of pointers to motor radio buttons.

    ''' <summary>
    ''' Dim at class level makes this field Private to the form, and it holds Nothing until
    ''' something assigns it.
    ''' </summary>
    Dim DataPath As String		'String for storing file path.

#End Region

End Class
End Namespace
