Namespace NC_Motor_Setup
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents tmrQueue As System.Windows.Forms.Timer
    Friend WithEvents rbAbsolute As System.Windows.Forms.RadioButton
    Friend WithEvents lblAbsolutePosition As System.Windows.Forms.Label
    Friend WithEvents gboxDefault As System.Windows.Forms.GroupBox
    Friend WithEvents btnDefaults As System.Windows.Forms.Button
    Friend WithEvents cboxMotors As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataTableMotorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataMotor As RallaLor.DataMotor
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents gboxRunSP As System.Windows.Forms.GroupBox
    Friend WithEvents rbSP9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSP0 As System.Windows.Forms.RadioButton
    Friend WithEvents tmrSerialError As System.Windows.Forms.Timer
    Friend WithEvents DataTableMotorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gboxMsteps As System.Windows.Forms.GroupBox
    Friend WithEvents rbMs256 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs128 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs64 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs32 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs16 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMs4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblSoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnSaveConfigToFile As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents rbMotor15 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbMotor13 As System.Windows.Forms.RadioButton
End Class
End Namespace
