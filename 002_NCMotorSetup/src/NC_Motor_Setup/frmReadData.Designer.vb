Namespace NC_Motor_Setup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReadData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblReading = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblReading
        '
        Me.lblReading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblReading.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReading.Name = "lblReading"
        Me.lblReading.Text = "Reading motor data, please wait..."
        Me.lblReading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmReadData
        '
        Me.ClientSize = New System.Drawing.Size(360, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblReading)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmReadData"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Read Data"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReading As System.Windows.Forms.Label
End Class
End Namespace
