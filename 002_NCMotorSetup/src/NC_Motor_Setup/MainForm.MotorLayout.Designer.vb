Namespace NC_Motor_Setup
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'rbSP2
        '
        Me.rbSP2.Text = "SP2"
        Me.rbSP2.UseVisualStyleBackColor = True
        '
        'rbSP1
        '
        Me.rbSP1.AutoSize = True
        Me.rbSP1.Location = New System.Drawing.Point(17, 62)
        Me.rbSP1.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP1.Name = "rbSP1"
        Me.rbSP1.Size = New System.Drawing.Size(55, 21)
        Me.rbSP1.TabIndex = 2
        Me.rbSP1.TabStop = True
        Me.rbSP1.Text = "SP1"
        Me.rbSP1.UseVisualStyleBackColor = True
        '
        'rbSP0
        '
        Me.rbSP0.AutoSize = True
        Me.rbSP0.Location = New System.Drawing.Point(17, 31)
        Me.rbSP0.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSP0.Name = "rbSP0"
        Me.rbSP0.Size = New System.Drawing.Size(55, 21)
        Me.rbSP0.TabIndex = 1
        Me.rbSP0.TabStop = True
        Me.rbSP0.Text = "SP0"
        Me.rbSP0.UseVisualStyleBackColor = True
        '
        'gboxInitHome
        '
        Me.gboxInitHome.Controls.Add(Me.Label54)
        Me.gboxInitHome.Controls.Add(Me.cBoxHome)
        Me.gboxInitHome.Controls.Add(Me.btnHome)
        Me.gboxInitHome.Controls.Add(Me.btnInitialize)
        Me.gboxInitHome.Location = New System.Drawing.Point(804, 280)
        Me.gboxInitHome.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxInitHome.Name = "gboxInitHome"
        Me.gboxInitHome.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxInitHome.Size = New System.Drawing.Size(171, 221)
        Me.gboxInitHome.TabIndex = 29
        Me.gboxInitHome.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(22, 151)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(70, 17)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Home To:"
        '
        'cBoxHome
        '
        Me.cBoxHome.FormattingEnabled = True
        Me.cBoxHome.Items.AddRange(New Object() {"Encoder Index", "Input 1", "Input 2", "Input 3", "Input 4", "Load Error"})
        Me.cBoxHome.Location = New System.Drawing.Point(19, 170)
        Me.cBoxHome.Name = "cBoxHome"
        Me.cBoxHome.Size = New System.Drawing.Size(133, 24)
        Me.cBoxHome.TabIndex = 32
        '
        'btnHome
        '
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHome.Location = New System.Drawing.Point(19, 100)
        Me.btnHome.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(133, 37)
        Me.btnHome.TabIndex = 4
        Me.btnHome.Text = "Home"
        Me.btnHome.UseVisualStyleBackColor = True
        '
        'btnInitialize
        '
        Me.btnInitialize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInitialize.Location = New System.Drawing.Point(19, 23)
        Me.btnInitialize.Margin = New System.Windows.Forms.Padding(4)
        Me.btnInitialize.Name = "btnInitialize"
        Me.btnInitialize.Size = New System.Drawing.Size(133, 37)
        Me.btnInitialize.TabIndex = 3
        Me.btnInitialize.Text = "Initialize (J1)"
        Me.btnInitialize.UseVisualStyleBackColor = True
        '
        'gboxStop
        '
        Me.gboxStop.Controls.Add(Me.btnHardStop)
        Me.gboxStop.Controls.Add(Me.btnSoftStop)
        Me.gboxStop.Location = New System.Drawing.Point(594, 280)
        Me.gboxStop.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxStop.Name = "gboxStop"
        Me.gboxStop.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxStop.Size = New System.Drawing.Size(171, 150)
        Me.gboxStop.TabIndex = 28
        Me.gboxStop.TabStop = False
        '
        'btnHardStop
        '
        Me.btnHardStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHardStop.Location = New System.Drawing.Point(19, 23)
        Me.btnHardStop.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHardStop.Name = "btnHardStop"
        Me.btnHardStop.Size = New System.Drawing.Size(133, 37)
        Me.btnHardStop.TabIndex = 2
        Me.btnHardStop.Text = "Hard Stop"
        Me.btnHardStop.UseVisualStyleBackColor = True
        '
        'btnSoftStop
        '
        Me.btnSoftStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftStop.Location = New System.Drawing.Point(19, 100)
        Me.btnSoftStop.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSoftStop.Name = "btnSoftStop"
        Me.btnSoftStop.Size = New System.Drawing.Size(133, 37)
        Me.btnSoftStop.TabIndex = 1
        Me.btnSoftStop.Text = "Soft Stop"
        Me.btnSoftStop.UseVisualStyleBackColor = True
        '
        'gboxMotorStatus
        '
        Me.gboxMotorStatus.Controls.Add(Me.lblNotInit)
        Me.gboxMotorStatus.Controls.Add(Me.Label5)
        Me.gboxMotorStatus.Controls.Add(Me.Label43)
        Me.gboxMotorStatus.Controls.Add(Me.lblPosError)
        Me.gboxMotorStatus.Controls.Add(Me.Label41)
        Me.gboxMotorStatus.Controls.Add(Me.lblHomed)
        Me.gboxMotorStatus.Controls.Add(Me.Label28)
        Me.gboxMotorStatus.Controls.Add(Me.lblReady)
        Me.gboxMotorStatus.Controls.Add(Me.Label25)
        Me.gboxMotorStatus.Controls.Add(Me.lblMoving)
        Me.gboxMotorStatus.Location = New System.Drawing.Point(220, 25)
        Me.gboxMotorStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxMotorStatus.Name = "gboxMotorStatus"
        Me.gboxMotorStatus.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxMotorStatus.Size = New System.Drawing.Size(141, 193)
        Me.gboxMotorStatus.TabIndex = 27
        Me.gboxMotorStatus.TabStop = False
        Me.gboxMotorStatus.Text = "Motor Status"
        '
        'lblNotInit
        '
        Me.lblNotInit.BackColor = System.Drawing.Color.DarkGreen
        Me.lblNotInit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotInit.Location = New System.Drawing.Point(12, 91)
        Me.lblNotInit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNotInit.Name = "lblNotInit"
        Me.lblNotInit.Size = New System.Drawing.Size(19, 17)
        Me.lblNotInit.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 92)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 17)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Not Initialised"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(37, 123)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(68, 17)
        Me.Label43.TabIndex = 32
        Me.Label43.Text = "Pos Error"
        '
        'lblPosError
        '
        Me.lblPosError.BackColor = System.Drawing.Color.Maroon
        Me.lblPosError.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPosError.Location = New System.Drawing.Point(12, 122)
        Me.lblPosError.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPosError.Name = "lblPosError"
        Me.lblPosError.Size = New System.Drawing.Size(19, 17)
        Me.lblPosError.TabIndex = 31
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(37, 62)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 17)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Not Homed"
        '
        'lblHomed
        '
        Me.lblHomed.BackColor = System.Drawing.Color.DarkGreen
        Me.lblHomed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHomed.Location = New System.Drawing.Point(12, 62)
        Me.lblHomed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHomed.Name = "lblHomed"
        Me.lblHomed.Size = New System.Drawing.Size(19, 17)
        Me.lblHomed.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(37, 31)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 17)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Ready"
        '
        'lblReady
        '
        Me.lblReady.BackColor = System.Drawing.Color.DarkGreen
        Me.lblReady.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReady.Location = New System.Drawing.Point(12, 32)
        Me.lblReady.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReady.Name = "lblReady"
        Me.lblReady.Size = New System.Drawing.Size(19, 17)
        Me.lblReady.TabIndex = 27
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(37, 154)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 17)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Moving"
        '
        'lblMoving
        '
        Me.lblMoving.BackColor = System.Drawing.Color.Olive
        Me.lblMoving.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMoving.Location = New System.Drawing.Point(12, 154)
        Me.lblMoving.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMoving.Name = "lblMoving"
        Me.lblMoving.Size = New System.Drawing.Size(19, 17)
        Me.lblMoving.TabIndex = 25
        '
        'panelTest
        '
        Me.panelTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelTest.Controls.Add(Me.lblAbsolutePosition)
        Me.panelTest.Controls.Add(Me.Label27)
        Me.panelTest.Controls.Add(Me.lblRPM)
        Me.panelTest.Controls.Add(Me.Label9)
        Me.panelTest.Controls.Add(Me.lblVelocity)
        Me.panelTest.Controls.Add(Me.Label10)
        Me.panelTest.Controls.Add(Me.lblMotorPosition)
        Me.panelTest.Controls.Add(Me.Label8)
        Me.panelTest.Controls.Add(Me.Label7)
        Me.panelTest.Controls.Add(Me.Label6)
        Me.panelTest.Controls.Add(Me.lblMotorPosSet)
        Me.panelTest.Controls.Add(Me.tboxVelocitySet)
        Me.panelTest.Controls.Add(Me.tboxAccelSet)
        Me.panelTest.Controls.Add(Me.tboxMotorPosSet)
        Me.panelTest.Location = New System.Drawing.Point(405, 25)
        Me.panelTest.Margin = New System.Windows.Forms.Padding(4)
        Me.panelTest.Name = "panelTest"
        Me.panelTest.Size = New System.Drawing.Size(571, 211)
        Me.panelTest.TabIndex = 20
        '
        'lblAbsolutePosition
        '
        Me.lblAbsolutePosition.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblAbsolutePosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAbsolutePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbsolutePosition.ForeColor = System.Drawing.Color.Lime
        Me.lblAbsolutePosition.Location = New System.Drawing.Point(31, 11)
        Me.lblAbsolutePosition.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAbsolutePosition.Name = "lblAbsolutePosition"
        Me.lblAbsolutePosition.Size = New System.Drawing.Size(163, 38)
        Me.lblAbsolutePosition.TabIndex = 34
        Me.lblAbsolutePosition.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblAbsolutePosition.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(237, 193)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(134, 17)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "Press ENTER to set"
        '
        'lblRPM
        '
        Me.lblRPM.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRPM.ForeColor = System.Drawing.Color.Lime
        Me.lblRPM.Location = New System.Drawing.Point(423, 11)
        Me.lblRPM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRPM.Name = "lblRPM"
        Me.lblRPM.Size = New System.Drawing.Size(120, 38)
        Me.lblRPM.TabIndex = 32
        Me.lblRPM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(423, 49)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 16)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "RPM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelocity
        '
        Me.lblVelocity.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblVelocity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocity.ForeColor = System.Drawing.Color.Lime
        Me.lblVelocity.Location = New System.Drawing.Point(244, 11)
        Me.lblVelocity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocity.Name = "lblVelocity"
        Me.lblVelocity.Size = New System.Drawing.Size(120, 38)
        Me.lblVelocity.TabIndex = 30
        Me.lblVelocity.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(244, 49)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Velocity"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMotorPosition
        '
        Me.lblMotorPosition.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblMotorPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMotorPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotorPosition.ForeColor = System.Drawing.Color.Lime
        Me.lblMotorPosition.Location = New System.Drawing.Point(31, 11)
        Me.lblMotorPosition.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMotorPosition.Name = "lblMotorPosition"
        Me.lblMotorPosition.Size = New System.Drawing.Size(163, 38)
        Me.lblMotorPosition.TabIndex = 28
        Me.lblMotorPosition.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(31, 54)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 16)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Motor Position"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(244, 160)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 16)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Set Velocity"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(423, 161)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 16)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Set Acceleration"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMotorPosSet
        '
        Me.lblMotorPosSet.Location = New System.Drawing.Point(31, 160)
        Me.lblMotorPosSet.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMotorPosSet.Name = "lblMotorPosSet"
        Me.lblMotorPosSet.Size = New System.Drawing.Size(159, 16)
        Me.lblMotorPosSet.TabIndex = 21
        Me.lblMotorPosSet.Text = "Set Motor Position"
        Me.lblMotorPosSet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tboxVelocitySet
        '
        Me.tboxVelocitySet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxVelocitySet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxVelocitySet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxVelocitySet.Location = New System.Drawing.Point(244, 113)
        Me.tboxVelocitySet.Margin = New System.Windows.Forms.Padding(4)
        Me.tboxVelocitySet.Name = "tboxVelocitySet"
        Me.tboxVelocitySet.Size = New System.Drawing.Size(119, 41)
        Me.tboxVelocitySet.TabIndex = 20
        Me.tboxVelocitySet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tboxAccelSet
        '
        Me.tboxAccelSet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxAccelSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxAccelSet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxAccelSet.Location = New System.Drawing.Point(423, 114)
        Me.tboxAccelSet.Margin = New System.Windows.Forms.Padding(4)
        Me.tboxAccelSet.Name = "tboxAccelSet"
        Me.tboxAccelSet.Size = New System.Drawing.Size(119, 41)
        Me.tboxAccelSet.TabIndex = 19
        Me.tboxAccelSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tboxMotorPosSet
        '
        Me.tboxMotorPosSet.BackColor = System.Drawing.Color.DarkBlue
        Me.tboxMotorPosSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tboxMotorPosSet.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.tboxMotorPosSet.Location = New System.Drawing.Point(31, 113)
        Me.tboxMotorPosSet.Margin = New System.Windows.Forms.Padding(4)
        Me.tboxMotorPosSet.Name = "tboxMotorPosSet"
        Me.tboxMotorPosSet.Size = New System.Drawing.Size(161, 41)
        Me.tboxMotorPosSet.TabIndex = 18
        Me.tboxMotorPosSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gboxControlMode
        '
        Me.gboxControlMode.Controls.Add(Me.rbAbsolute)
        Me.gboxControlMode.Controls.Add(Me.rbVelocity)
        Me.gboxControlMode.Controls.Add(Me.rbPosition)
        Me.gboxControlMode.Location = New System.Drawing.Point(422, 280)
        Me.gboxControlMode.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxControlMode.Name = "gboxControlMode"
        Me.gboxControlMode.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxControlMode.Size = New System.Drawing.Size(133, 122)
        Me.gboxControlMode.TabIndex = 14
        Me.gboxControlMode.TabStop = False
        Me.gboxControlMode.Text = "Control Mode"
        '
        'rbAbsolute
        '
        Me.rbAbsolute.AutoSize = True
        Me.rbAbsolute.Location = New System.Drawing.Point(20, 94)
        Me.rbAbsolute.Margin = New System.Windows.Forms.Padding(4)
        Me.rbAbsolute.Name = "rbAbsolute"
        Me.rbAbsolute.Size = New System.Drawing.Size(84, 21)
        Me.rbAbsolute.TabIndex = 18
        Me.rbAbsolute.Text = "Absolute"
        Me.rbAbsolute.UseVisualStyleBackColor = True
        '
        'rbVelocity
        '
        Me.rbVelocity.AutoSize = True
        Me.rbVelocity.Location = New System.Drawing.Point(20, 62)
        Me.rbVelocity.Margin = New System.Windows.Forms.Padding(4)
        Me.rbVelocity.Name = "rbVelocity"
        Me.rbVelocity.Size = New System.Drawing.Size(78, 21)
        Me.rbVelocity.TabIndex = 17
        Me.rbVelocity.Text = "Velocity"
        Me.rbVelocity.UseVisualStyleBackColor = True
        '
        'rbPosition
        '
        Me.rbPosition.AutoSize = True
        Me.rbPosition.Checked = True
        Me.rbPosition.Location = New System.Drawing.Point(20, 31)
        Me.rbPosition.Margin = New System.Windows.Forms.Padding(4)
        Me.rbPosition.Name = "rbPosition"
        Me.rbPosition.Size = New System.Drawing.Size(79, 21)
        Me.rbPosition.TabIndex = 16
        Me.rbPosition.TabStop = True
        Me.rbPosition.Text = "Position"
        Me.rbPosition.UseVisualStyleBackColor = True
        '
        'gboxForceOutputs
        '
        Me.gboxForceOutputs.Controls.Add(Me.ckboxOutput2)
        Me.gboxForceOutputs.Controls.Add(Me.ckboxOutput1)
        Me.gboxForceOutputs.Location = New System.Drawing.Point(35, 280)
        Me.gboxForceOutputs.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxForceOutputs.Name = "gboxForceOutputs"
        Me.gboxForceOutputs.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxForceOutputs.Size = New System.Drawing.Size(141, 98)
        Me.gboxForceOutputs.TabIndex = 12
        Me.gboxForceOutputs.TabStop = False
        Me.gboxForceOutputs.Text = "Force Outputs"
        '
        'ckboxOutput2
        '
        Me.ckboxOutput2.AutoSize = True
        Me.ckboxOutput2.Location = New System.Drawing.Point(21, 70)
        Me.ckboxOutput2.Margin = New System.Windows.Forms.Padding(4)
        Me.ckboxOutput2.Name = "ckboxOutput2"
        Me.ckboxOutput2.Size = New System.Drawing.Size(85, 21)
        Me.ckboxOutput2.TabIndex = 22
        Me.ckboxOutput2.Text = "Output 2"
        Me.ToolTip1.SetToolTip(Me.ckboxOutput2, "Turn output 2 On")
        Me.ckboxOutput2.UseVisualStyleBackColor = True
        '
        'ckboxOutput1
        '
        Me.ckboxOutput1.AutoSize = True
        Me.ckboxOutput1.Location = New System.Drawing.Point(21, 32)
        Me.ckboxOutput1.Margin = New System.Windows.Forms.Padding(4)
        Me.ckboxOutput1.Name = "ckboxOutput1"
        Me.ckboxOutput1.Size = New System.Drawing.Size(85, 21)
        Me.ckboxOutput1.TabIndex = 21
        Me.ckboxOutput1.Text = "Output 1"
        Me.ToolTip1.SetToolTip(Me.ckboxOutput1, "turn output 1 On")
        Me.ckboxOutput1.UseVisualStyleBackColor = True
        '
        'gboxInputStatus
        '
        Me.gboxInputStatus.Controls.Add(Me.ckboxScanInputs)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue4)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue3)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue2)
        Me.gboxInputStatus.Controls.Add(Me.lblInputValue1)
        Me.gboxInputStatus.Controls.Add(Me.Label4)
        Me.gboxInputStatus.Controls.Add(Me.Label3)
        Me.gboxInputStatus.Location = New System.Drawing.Point(35, 25)
        Me.gboxInputStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxInputStatus.Name = "gboxInputStatus"
        Me.gboxInputStatus.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxInputStatus.Size = New System.Drawing.Size(141, 210)
        Me.gboxInputStatus.TabIndex = 11
        Me.gboxInputStatus.TabStop = False
        Me.gboxInputStatus.Text = "Input Status"
        '
        'ckboxScanInputs
        '
        Me.ckboxScanInputs.AutoSize = True
        Me.ckboxScanInputs.Location = New System.Drawing.Point(20, 30)
        Me.ckboxScanInputs.Margin = New System.Windows.Forms.Padding(4)
        Me.ckboxScanInputs.Name = "ckboxScanInputs"
        Me.ckboxScanInputs.Size = New System.Drawing.Size(104, 21)
        Me.ckboxScanInputs.TabIndex = 20
        Me.ckboxScanInputs.Text = "Scan Inputs"
        Me.ToolTip1.SetToolTip(Me.ckboxScanInputs, "Scan inputs status")
        Me.ckboxScanInputs.UseVisualStyleBackColor = True
        '
        'lblInputValue4
        '
        Me.lblInputValue4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue4.Enabled = False
        Me.lblInputValue4.Location = New System.Drawing.Point(37, 178)
        Me.lblInputValue4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputValue4.Name = "lblInputValue4"
        Me.lblInputValue4.Size = New System.Drawing.Size(19, 18)
        Me.lblInputValue4.TabIndex = 19
        Me.lblInputValue4.Text = " "
        '
        'lblInputValue3
        '
        Me.lblInputValue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue3.Enabled = False
        Me.lblInputValue3.Location = New System.Drawing.Point(37, 148)
        Me.lblInputValue3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputValue3.Name = "lblInputValue3"
        Me.lblInputValue3.Size = New System.Drawing.Size(19, 18)
        Me.lblInputValue3.TabIndex = 18
        Me.lblInputValue3.Text = " "
        '
        'lblInputValue2
        '
        Me.lblInputValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue2.Enabled = False
        Me.lblInputValue2.Location = New System.Drawing.Point(37, 117)
        Me.lblInputValue2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputValue2.Name = "lblInputValue2"
        Me.lblInputValue2.Size = New System.Drawing.Size(19, 18)
        Me.lblInputValue2.TabIndex = 17
        Me.lblInputValue2.Text = " "
        '
        'lblInputValue1
        '
        Me.lblInputValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputValue1.Enabled = False
        Me.lblInputValue1.Location = New System.Drawing.Point(37, 86)
        Me.lblInputValue1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInputValue1.Name = "lblInputValue1"
        Me.lblInputValue1.Size = New System.Drawing.Size(19, 18)
        Me.lblInputValue1.TabIndex = 16
        Me.lblInputValue1.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 86)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 119)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 63)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 17)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Value"
        '
        'Configure
        '
        Me.Configure.AutoScroll = True
        Me.Configure.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Configure.Controls.Add(Me.lblSoftwareVersion)
        Me.Configure.Controls.Add(Me.Label11)
        Me.Configure.Controls.Add(Me.gboxMsteps)
        Me.Configure.Controls.Add(Me.DataTableMotorDataGridView)
        Me.Configure.Controls.Add(Me.gboxDefault)
        Me.Configure.Controls.Add(Me.gboxParameters)
        Me.Configure.Controls.Add(Me.gboxDirection)
        Me.Configure.Controls.Add(Me.btnUpdateSettings)
        Me.Configure.Location = New System.Drawing.Point(4, 25)
        Me.Configure.Margin = New System.Windows.Forms.Padding(4)
        Me.Configure.Name = "Configure"
        Me.Configure.Size = New System.Drawing.Size(1037, 509)
        Me.Configure.TabIndex = 2
        Me.Configure.Text = "Configure Parameters"
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.AutoSize = True
        Me.lblSoftwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(568, 37)
        Me.lblSoftwareVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Padding = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(131, 19)
        Me.lblSoftwareVersion.TabIndex = 103
        Me.lblSoftwareVersion.Text = "Software Version"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(447, 39)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 17)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Software Version:"
        '
        'gboxMsteps
        '
        Me.gboxMsteps.Controls.Add(Me.rbMs256)
        Me.gboxMsteps.Controls.Add(Me.rbMs128)
        Me.gboxMsteps.Controls.Add(Me.rbMs64)
        Me.gboxMsteps.Controls.Add(Me.rbMs32)
        Me.gboxMsteps.Controls.Add(Me.rbMs16)
        Me.gboxMsteps.Controls.Add(Me.rbMs8)
        Me.gboxMsteps.Controls.Add(Me.rbMs4)
        Me.gboxMsteps.Location = New System.Drawing.Point(448, 84)
        Me.gboxMsteps.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxMsteps.Name = "gboxMsteps"
        Me.gboxMsteps.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxMsteps.Size = New System.Drawing.Size(281, 123)
        Me.gboxMsteps.TabIndex = 81
        Me.gboxMsteps.TabStop = False
        Me.gboxMsteps.Text = "Micro Steps"
        '
        'rbMs256
        '
        Me.rbMs256.AutoSize = True
        Me.rbMs256.Location = New System.Drawing.Point(20, 31)
        Me.rbMs256.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs256.Name = "rbMs256"
        Me.rbMs256.Size = New System.Drawing.Size(53, 21)
        Me.rbMs256.TabIndex = 89
        Me.rbMs256.TabStop = True
        Me.rbMs256.Text = "256"
        Me.rbMs256.UseVisualStyleBackColor = True
        '
        'rbMs128
        '
        Me.rbMs128.AutoSize = True
        Me.rbMs128.Location = New System.Drawing.Point(112, 31)
        Me.rbMs128.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs128.Name = "rbMs128"
        Me.rbMs128.Size = New System.Drawing.Size(53, 21)
        Me.rbMs128.TabIndex = 88
        Me.rbMs128.TabStop = True
        Me.rbMs128.Text = "128"
        Me.rbMs128.UseVisualStyleBackColor = True
        '
        'rbMs64
        '
        Me.rbMs64.AutoSize = True
        Me.rbMs64.Location = New System.Drawing.Point(204, 31)
        Me.rbMs64.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs64.Name = "rbMs64"
        Me.rbMs64.Size = New System.Drawing.Size(45, 21)
        Me.rbMs64.TabIndex = 87
        Me.rbMs64.TabStop = True
        Me.rbMs64.Text = "64"
        Me.rbMs64.UseVisualStyleBackColor = True
        '
        'rbMs32
        '
        Me.rbMs32.AutoSize = True
        Me.rbMs32.Location = New System.Drawing.Point(20, 59)
        Me.rbMs32.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs32.Name = "rbMs32"
        Me.rbMs32.Size = New System.Drawing.Size(45, 21)
        Me.rbMs32.TabIndex = 86
        Me.rbMs32.TabStop = True
        Me.rbMs32.Text = "32"
        Me.rbMs32.UseVisualStyleBackColor = True
        '
        'rbMs16
        '
        Me.rbMs16.AutoSize = True
        Me.rbMs16.Location = New System.Drawing.Point(115, 59)
        Me.rbMs16.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs16.Name = "rbMs16"
        Me.rbMs16.Size = New System.Drawing.Size(45, 21)
        Me.rbMs16.TabIndex = 85
        Me.rbMs16.TabStop = True
        Me.rbMs16.Text = "16"
        Me.rbMs16.UseVisualStyleBackColor = True
        '
        'rbMs8
        '
        Me.rbMs8.AutoSize = True
        Me.rbMs8.Location = New System.Drawing.Point(204, 59)
        Me.rbMs8.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs8.Name = "rbMs8"
        Me.rbMs8.Size = New System.Drawing.Size(37, 21)
        Me.rbMs8.TabIndex = 84
        Me.rbMs8.TabStop = True
        Me.rbMs8.Text = "8"
        Me.rbMs8.UseVisualStyleBackColor = True
        '
        'rbMs4
        '
        Me.rbMs4.AutoSize = True
        Me.rbMs4.Location = New System.Drawing.Point(20, 87)
        Me.rbMs4.Margin = New System.Windows.Forms.Padding(4)
        Me.rbMs4.Name = "rbMs4"
        Me.rbMs4.Size = New System.Drawing.Size(37, 21)
        Me.rbMs4.TabIndex = 83
        Me.rbMs4.TabStop = True
        Me.rbMs4.Text = "4"
        Me.rbMs4.UseVisualStyleBackColor = True
        '
        'DataTableMotorDataGridView
        '
        Me.DataTableMotorDataGridView.AutoGenerateColumns = False
        Me.DataTableMotorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTableMotorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DataTableMotorDataGridView.DataSource = Me.DataTableMotorBindingSource
        Me.DataTableMotorDataGridView.Enabled = False
        Me.DataTableMotorDataGridView.Location = New System.Drawing.Point(925, 410)
        Me.DataTableMotorDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.DataTableMotorDataGridView.Name = "DataTableMotorDataGridView"
        Me.DataTableMotorDataGridView.Size = New System.Drawing.Size(99, 66)
        Me.DataTableMotorDataGridView.TabIndex = 80
        Me.DataTableMotorDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PartNumber"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PartNumber"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RunCurrent"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RunCurrent"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "HoldCurrent"
        Me.DataGridViewTextBoxColumn13.HeaderText = "HoldCurrent"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CountsRev"
        Me.DataGridViewTextBoxColumn14.HeaderText = "CountsRev"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LoadThreshold"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LoadThreshold"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "InitLoad"
        Me.DataGridViewTextBoxColumn16.HeaderText = "InitLoad"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "GlobalVel"
        Me.DataGridViewTextBoxColumn17.HeaderText = "GlobalVel"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "GlobalAcc"
        Me.DataGridViewTextBoxColumn18.HeaderText = "GlobalAcc"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MicroSteps"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MicroSteps"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Direction"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Direction"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Icurrent"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Icurrent"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataTableMotorBindingSource
        '
        Me.DataTableMotorBindingSource.DataMember = "DataTableMotor"
        Me.DataTableMotorBindingSource.DataSource = Me.DataMotor
        '
        'DataMotor
        '
        Me.DataMotor.DataSetName = "DataMotor"
        Me.DataMotor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gboxDefault
        '
        Me.gboxDefault.Controls.Add(Me.Label45)
        Me.gboxDefault.Controls.Add(Me.btnDefaults)
        Me.gboxDefault.Controls.Add(Me.cboxMotors)
        Me.gboxDefault.Location = New System.Drawing.Point(448, 246)
        Me.gboxDefault.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxDefault.Name = "gboxDefault"
        Me.gboxDefault.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxDefault.Size = New System.Drawing.Size(465, 139)
        Me.gboxDefault.TabIndex = 80
        Me.gboxDefault.TabStop = False
        Me.gboxDefault.Text = "Load Default Values"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 28)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(144, 17)
        Me.Label45.TabIndex = 84
        Me.Label45.Text = "Motor Model Number:"
        '
        'btnDefaults
        '
        Me.btnDefaults.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDefaults.Location = New System.Drawing.Point(276, 31)
        Me.btnDefaults.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDefaults.Name = "btnDefaults"
        Me.btnDefaults.Size = New System.Drawing.Size(161, 49)
        Me.btnDefaults.TabIndex = 83
        Me.btnDefaults.Text = "Send Default Values To Controller"
        Me.btnDefaults.UseVisualStyleBackColor = True
        '
        'cboxMotors
        '
        Me.cboxMotors.FormattingEnabled = True
        Me.cboxMotors.Location = New System.Drawing.Point(19, 48)
        Me.cboxMotors.Margin = New System.Windows.Forms.Padding(4)
        Me.cboxMotors.Name = "cboxMotors"
        Me.cboxMotors.Size = New System.Drawing.Size(221, 24)
        Me.cboxMotors.TabIndex = 82
        '
        'gboxParameters
        '
        Me.gboxParameters.BackColor = System.Drawing.Color.Transparent
        Me.gboxParameters.Controls.Add(Me.numGlobalAcceleration)
        Me.gboxParameters.Controls.Add(Me.numGlobalVelocity)
        Me.gboxParameters.Controls.Add(Me.numInitLoadError)
        Me.gboxParameters.Controls.Add(Me.numLoadThreshold)
        Me.gboxParameters.Controls.Add(Me.numEncoderCPR)
        Me.gboxParameters.Controls.Add(Me.numHoldCurrent)
        Me.gboxParameters.Controls.Add(Me.numRunCurrent)
        Me.gboxParameters.Controls.Add(Me.Label44)
        Me.gboxParameters.Controls.Add(Me.lblGlobalAcceleration)
        Me.gboxParameters.Controls.Add(Me.lblGlobalVelocity)
        Me.gboxParameters.Controls.Add(Me.lblInitLoadError)
        Me.gboxParameters.Controls.Add(Me.lblLoadThreshold)
        Me.gboxParameters.Controls.Add(Me.lblCountsRev)
        Me.gboxParameters.Controls.Add(Me.lblHoldCurrent)
        Me.gboxParameters.Controls.Add(Me.lblRunCurrent)
        Me.gboxParameters.Controls.Add(Me.Label20)
        Me.gboxParameters.Controls.Add(Me.Label19)
        Me.gboxParameters.Controls.Add(Me.Label17)
        Me.gboxParameters.Controls.Add(Me.Label16)
        Me.gboxParameters.Controls.Add(Me.Label15)
        Me.gboxParameters.Controls.Add(Me.Label13)
        Me.gboxParameters.Controls.Add(Me.Label12)
        Me.gboxParameters.Location = New System.Drawing.Point(27, 15)
        Me.gboxParameters.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxParameters.Name = "gboxParameters"
        Me.gboxParameters.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxParameters.Size = New System.Drawing.Size(388, 370)
        Me.gboxParameters.TabIndex = 79
        Me.gboxParameters.TabStop = False
        '
        'numGlobalAcceleration
        '
        Me.numGlobalAcceleration.Location = New System.Drawing.Point(279, 330)
        Me.numGlobalAcceleration.Margin = New System.Windows.Forms.Padding(4)
        Me.numGlobalAcceleration.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numGlobalAcceleration.Name = "numGlobalAcceleration"
        Me.numGlobalAcceleration.Size = New System.Drawing.Size(76, 22)
        Me.numGlobalAcceleration.TabIndex = 99
        '
        'numGlobalVelocity
        '
        Me.numGlobalVelocity.Location = New System.Drawing.Point(279, 286)
        Me.numGlobalVelocity.Margin = New System.Windows.Forms.Padding(4)
        Me.numGlobalVelocity.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numGlobalVelocity.Name = "numGlobalVelocity"
        Me.numGlobalVelocity.Size = New System.Drawing.Size(76, 22)
        Me.numGlobalVelocity.TabIndex = 98
        '
        'numInitLoadError
        '
        Me.numInitLoadError.Location = New System.Drawing.Point(279, 235)
        Me.numInitLoadError.Margin = New System.Windows.Forms.Padding(4)
        Me.numInitLoadError.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numInitLoadError.Name = "numInitLoadError"
        Me.numInitLoadError.Size = New System.Drawing.Size(76, 22)
        Me.numInitLoadError.TabIndex = 97
        Me.numInitLoadError.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'numLoadThreshold
        '
        Me.numLoadThreshold.Location = New System.Drawing.Point(279, 185)
        Me.numLoadThreshold.Margin = New System.Windows.Forms.Padding(4)
        Me.numLoadThreshold.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numLoadThreshold.Name = "numLoadThreshold"
        Me.numLoadThreshold.Size = New System.Drawing.Size(76, 22)
        Me.numLoadThreshold.TabIndex = 96
        Me.numLoadThreshold.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'numEncoderCPR
        '
        Me.numEncoderCPR.Location = New System.Drawing.Point(279, 142)
        Me.numEncoderCPR.Margin = New System.Windows.Forms.Padding(4)
        Me.numEncoderCPR.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numEncoderCPR.Name = "numEncoderCPR"
        Me.numEncoderCPR.Size = New System.Drawing.Size(76, 22)
        Me.numEncoderCPR.TabIndex = 95
        '
        'numHoldCurrent
        '
        Me.numHoldCurrent.Location = New System.Drawing.Point(279, 92)
        Me.numHoldCurrent.Margin = New System.Windows.Forms.Padding(4)
        Me.numHoldCurrent.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numHoldCurrent.Name = "numHoldCurrent"
        Me.numHoldCurrent.Size = New System.Drawing.Size(76, 22)
        Me.numHoldCurrent.TabIndex = 94
        '
        'numRunCurrent
        '
        Me.numRunCurrent.Location = New System.Drawing.Point(279, 54)
        Me.numRunCurrent.Margin = New System.Windows.Forms.Padding(4)
        Me.numRunCurrent.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numRunCurrent.Name = "numRunCurrent"
        Me.numRunCurrent.Size = New System.Drawing.Size(76, 22)
        Me.numRunCurrent.TabIndex = 93
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(164, 25)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(190, 17)
        Me.Label44.TabIndex = 92
        Me.Label44.Text = "Current Value       New Value"
        '
        'lblGlobalAcceleration
        '
        Me.lblGlobalAcceleration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGlobalAcceleration.Location = New System.Drawing.Point(176, 331)
        Me.lblGlobalAcceleration.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGlobalAcceleration.Name = "lblGlobalAcceleration"
        Me.lblGlobalAcceleration.Size = New System.Drawing.Size(66, 18)
        Me.lblGlobalAcceleration.TabIndex = 91
        Me.lblGlobalAcceleration.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGlobalVelocity
        '
        Me.lblGlobalVelocity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGlobalVelocity.Location = New System.Drawing.Point(176, 287)
        Me.lblGlobalVelocity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGlobalVelocity.Name = "lblGlobalVelocity"
        Me.lblGlobalVelocity.Size = New System.Drawing.Size(66, 18)
        Me.lblGlobalVelocity.TabIndex = 90
        Me.lblGlobalVelocity.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInitLoadError
        '
        Me.lblInitLoadError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInitLoadError.Location = New System.Drawing.Point(176, 236)
    End Sub

End Class
End Namespace
