Namespace RallaLor
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblMotorPosition As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InOutputs As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents gboxIO As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numOutput2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numOutput1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEncoder As System.Windows.Forms.NumericUpDown
    Friend WithEvents numInput4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numInput3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numInput2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numInput1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblConfigOutput2 As System.Windows.Forms.Label
    Friend WithEvents lblConfigOutput1 As System.Windows.Forms.Label
    Friend WithEvents lblConfigEncoder As System.Windows.Forms.Label
    Friend WithEvents lblConfigInput4 As System.Windows.Forms.Label
    Friend WithEvents lblConfigInput3 As System.Windows.Forms.Label
    Friend WithEvents lblConfigInput2 As System.Windows.Forms.Label
    Friend WithEvents lblConfigInput1 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnIOsend As System.Windows.Forms.Button
    Friend WithEvents tmrLEDs As System.Windows.Forms.Timer
    Friend WithEvents tmrSerialTimeout As System.Windows.Forms.Timer
    Friend WithEvents tmrComPoll As System.Windows.Forms.Timer
    Friend WithEvents tmrComDelay As System.Windows.Forms.Timer
    Friend WithEvents ConfigureDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents gboxMotorStatus As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblPosError As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblHomed As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblReady As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblMoving As System.Windows.Forms.Label
    Friend WithEvents lblNotInit As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents gboxInitHome As System.Windows.Forms.GroupBox
    Friend WithEvents gboxStop As System.Windows.Forms.GroupBox
    Friend WithEvents lblComError As System.Windows.Forms.ToolStripStatusLabel

    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label

    Friend WithEvents lblAccelSP9 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP8 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP7 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP6 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP5 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP4 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP3 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP2 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP1 As System.Windows.Forms.Label
    Friend WithEvents lblAccelSP0 As System.Windows.Forms.Label
    Friend WithEvents numAccelSP9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAccelSP0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label

End Class
End Namespace
