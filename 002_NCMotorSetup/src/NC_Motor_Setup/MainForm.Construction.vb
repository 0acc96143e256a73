' Holds the form's shared state (fifteen radio-button slots, an XML data path, an event-raising
' data object), builds the designer controls and releases them on disposal.
Imports System.Xml
Imports System.Xml.Serialization

Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound 14 gives fifteen slots, indexed 0 to 14, each starting as Nothing.
    ''' </summary>
    Private Motors(14) As RadioButton
    Private DataPath As String = Application.StartupPath + "/motors.xml"
    Public WithEvents MotorGSdata As New Configure_Data()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
End Namespace
