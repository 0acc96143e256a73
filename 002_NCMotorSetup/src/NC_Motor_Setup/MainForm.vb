' Declares the controls and components of a motor setup window: a serial port component, a status
' strip of labels, and a tab control with four pages holding group boxes, buttons, radio buttons,
' check boxes, combo boxes and labels. Every control field is Friend WithEvents, so any Handles
' clause that names one binds to whichever instance is currently assigned to that field. The class
' carries the DesignerGenerated attribute and holds no behaviour of its own here.
Option Explicit On
Option Infer Off

Imports System.IO.Ports
Imports System.Threading
Imports System.Math
Imports System.Type
Imports System.ComponentModel

Namespace NC_Motor_Setup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-visual components, if any are registered, so they can be disposed
    ''' together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' If a handler is attached to this port's DataReceived event, the event is raised on a
    ''' secondary thread, so any update to these controls from it must be marshalled back to the UI
    ''' thread.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' This field has the same name as its type, so inside the class a bare TabControl refers to
    ''' the field, and the type has to be written fully qualified, as it is here.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Connection As System.Windows.Forms.TabPage
    Friend WithEvents MotorTest As System.Windows.Forms.TabPage
    Friend WithEvents Configure As System.Windows.Forms.TabPage
    Friend WithEvents SetPoints As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These four labels are items of StatusStrip1, not members of the form's Controls collection,
    ''' so a search of Controls will not find them.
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
    ''' Radio buttons that share one parent container are mutually exclusive, so picking one motor
    ''' clears the others only while all twelve buttons, including rbMotor10 to rbMotor12 below, sit
    ''' in the same container.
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
    Friend WithEvents lblInputValue4 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue3 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue2 As System.Windows.Forms.Label
    Friend WithEvents lblInputValue1 As System.Windows.Forms.Label
    Friend WithEvents ckboxScanInputs As System.Windows.Forms.CheckBox
    Friend WithEvents gboxForceOutputs As System.Windows.Forms.GroupBox
    Friend WithEvents ckboxOutput2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckboxOutput1 As System.Windows.Forms.CheckBox
    Friend WithEvents gboxControlMode As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The same exclusivity rule holds for this pair: they toggle each other only if they share a
    ''' parent.
    ''' </summary>
    Friend WithEvents rbVelocity As System.Windows.Forms.RadioButton
    Friend WithEvents rbPosition As System.Windows.Forms.RadioButton
    Friend WithEvents btnUpdateSettings As System.Windows.Forms.Button
    Friend WithEvents btnUpdateSetPoints As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gboxSetPoints As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These set point labels are numbered from 0 to 9, while the motor buttons are numbered from 1
    ''' to 12.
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
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so adding any member named cboxHome would clash
    ''' with this field.
    ''' </summary>
    Friend WithEvents cBoxHome As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label

#Region " Variables, Classes, and other global stuff "

    'Class instances

#End Region
End Class
End Namespace
