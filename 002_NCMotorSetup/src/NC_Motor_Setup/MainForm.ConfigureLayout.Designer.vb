Namespace NC_Motor_Setup
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblInitLoadError
        '
        Me.lblInitLoadError.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInitLoadError.Name = "lblInitLoadError"
        Me.lblInitLoadError.Size = New System.Drawing.Size(66, 18)
        Me.lblInitLoadError.TabIndex = 89
        Me.lblInitLoadError.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLoadThreshold
        '
        Me.lblLoadThreshold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoadThreshold.Location = New System.Drawing.Point(176, 186)
        Me.lblLoadThreshold.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLoadThreshold.Name = "lblLoadThreshold"
        Me.lblLoadThreshold.Size = New System.Drawing.Size(66, 18)
        Me.lblLoadThreshold.TabIndex = 88
        Me.lblLoadThreshold.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCountsRev
        '
        Me.lblCountsRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountsRev.Location = New System.Drawing.Point(176, 142)
        Me.lblCountsRev.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCountsRev.Name = "lblCountsRev"
        Me.lblCountsRev.Size = New System.Drawing.Size(66, 18)
        Me.lblCountsRev.TabIndex = 87
        Me.lblCountsRev.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHoldCurrent
        '
        Me.lblHoldCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHoldCurrent.Location = New System.Drawing.Point(176, 98)
        Me.lblHoldCurrent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHoldCurrent.Name = "lblHoldCurrent"
        Me.lblHoldCurrent.Size = New System.Drawing.Size(66, 18)
        Me.lblHoldCurrent.TabIndex = 86
        Me.lblHoldCurrent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRunCurrent
        '
        Me.lblRunCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunCurrent.Location = New System.Drawing.Point(176, 55)
        Me.lblRunCurrent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRunCurrent.Name = "lblRunCurrent"
        Me.lblRunCurrent.Size = New System.Drawing.Size(66, 18)
        Me.lblRunCurrent.TabIndex = 85
        Me.lblRunCurrent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(24, 332)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 17)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "Global Acceleration"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(24, 289)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 17)
        Me.Label19.TabIndex = 83
        Me.Label19.Text = "Global Velocity"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 230)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 34)
        Me.Label17.TabIndex = 82
        Me.Label17.Text = "Initialization Load" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Error"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(24, 187)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 17)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "Load Threshold"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(24, 144)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 17)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Encoder Counts/Rev"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 101)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 17)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Hold Current"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 58)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 17)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Run Current"
        '
        'gboxDirection
        '
        Me.gboxDirection.Controls.Add(Me.rbDir1)
        Me.gboxDirection.Controls.Add(Me.rbDir0)
        Me.gboxDirection.Location = New System.Drawing.Point(27, 404)
        Me.gboxDirection.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxDirection.Name = "gboxDirection"
        Me.gboxDirection.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxDirection.Size = New System.Drawing.Size(388, 73)
        Me.gboxDirection.TabIndex = 78
        Me.gboxDirection.TabStop = False
        Me.gboxDirection.Text = "Motor Direction (reset power if changed)"
        '
        'rbDir1
        '
        Me.rbDir1.AutoSize = True
        Me.rbDir1.Location = New System.Drawing.Point(199, 26)
        Me.rbDir1.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDir1.Name = "rbDir1"
        Me.rbDir1.Size = New System.Drawing.Size(60, 21)
        Me.rbDir1.TabIndex = 68
        Me.rbDir1.TabStop = True
        Me.rbDir1.Text = "CCW"
        Me.rbDir1.UseVisualStyleBackColor = True
        '
        'rbDir0
        '
        Me.rbDir0.AutoSize = True
        Me.rbDir0.Location = New System.Drawing.Point(20, 26)
        Me.rbDir0.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDir0.Name = "rbDir0"
        Me.rbDir0.Size = New System.Drawing.Size(108, 21)
        Me.rbDir0.TabIndex = 67
        Me.rbDir0.TabStop = True
        Me.rbDir0.Text = "CW (default)"
        Me.rbDir0.UseVisualStyleBackColor = True
        '
        'btnUpdateSettings
        '
        Me.btnUpdateSettings.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdateSettings.Location = New System.Drawing.Point(829, 55)
        Me.btnUpdateSettings.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateSettings.Name = "btnUpdateSettings"
        Me.btnUpdateSettings.Size = New System.Drawing.Size(133, 49)
        Me.btnUpdateSettings.TabIndex = 20
        Me.btnUpdateSettings.Text = "Send New Values To Controller"
        Me.btnUpdateSettings.UseVisualStyleBackColor = True
        '
        'InOutputs
        '
        Me.InOutputs.BackColor = System.Drawing.Color.Linen
        Me.InOutputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InOutputs.Controls.Add(Me.Label18)
        Me.InOutputs.Controls.Add(Me.gboxIO)
        Me.InOutputs.Controls.Add(Me.GroupBox5)
        Me.InOutputs.Controls.Add(Me.GroupBox4)
        Me.InOutputs.Controls.Add(Me.btnIOsend)
        Me.InOutputs.Location = New System.Drawing.Point(4, 25)
        Me.InOutputs.Margin = New System.Windows.Forms.Padding(4)
        Me.InOutputs.Name = "InOutputs"
        Me.InOutputs.Size = New System.Drawing.Size(1037, 509)
        Me.InOutputs.TabIndex = 4
        Me.InOutputs.Text = "Configure I/O"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(772, 150)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(202, 17)
        Me.Label18.TabIndex = 131
        Me.Label18.Text = "Reset power if values changed"
        '
        'gboxIO
        '
        Me.gboxIO.Controls.Add(Me.Label21)
        Me.gboxIO.Controls.Add(Me.numOutput2)
        Me.gboxIO.Controls.Add(Me.numOutput1)
        Me.gboxIO.Controls.Add(Me.numEncoder)
        Me.gboxIO.Controls.Add(Me.numInput4)
        Me.gboxIO.Controls.Add(Me.numInput3)
        Me.gboxIO.Controls.Add(Me.numInput2)
        Me.gboxIO.Controls.Add(Me.numInput1)
        Me.gboxIO.Controls.Add(Me.Label24)
        Me.gboxIO.Controls.Add(Me.lblConfigOutput2)
        Me.gboxIO.Controls.Add(Me.lblConfigOutput1)
        Me.gboxIO.Controls.Add(Me.lblConfigEncoder)
        Me.gboxIO.Controls.Add(Me.lblConfigInput4)
        Me.gboxIO.Controls.Add(Me.lblConfigInput3)
        Me.gboxIO.Controls.Add(Me.lblConfigInput2)
        Me.gboxIO.Controls.Add(Me.lblConfigInput1)
        Me.gboxIO.Controls.Add(Me.Label46)
        Me.gboxIO.Controls.Add(Me.Label47)
        Me.gboxIO.Controls.Add(Me.Label48)
        Me.gboxIO.Controls.Add(Me.Label49)
        Me.gboxIO.Controls.Add(Me.Label50)
        Me.gboxIO.Controls.Add(Me.Label51)
        Me.gboxIO.Controls.Add(Me.Label52)
        Me.gboxIO.Location = New System.Drawing.Point(81, 46)
        Me.gboxIO.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxIO.Name = "gboxIO"
        Me.gboxIO.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxIO.Size = New System.Drawing.Size(204, 334)
        Me.gboxIO.TabIndex = 130
        Me.gboxIO.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(136, 23)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 34)
        Me.Label21.TabIndex = 150
        Me.Label21.Text = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numOutput2
        '
        Me.numOutput2.Location = New System.Drawing.Point(133, 255)
        Me.numOutput2.Margin = New System.Windows.Forms.Padding(4)
        Me.numOutput2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numOutput2.Name = "numOutput2"
        Me.numOutput2.Size = New System.Drawing.Size(49, 22)
        Me.numOutput2.TabIndex = 149
        '
        'numOutput1
        '
        Me.numOutput1.Location = New System.Drawing.Point(133, 217)
        Me.numOutput1.Margin = New System.Windows.Forms.Padding(4)
        Me.numOutput1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numOutput1.Name = "numOutput1"
        Me.numOutput1.Size = New System.Drawing.Size(49, 22)
        Me.numOutput1.TabIndex = 148
        '
        'numEncoder
        '
        Me.numEncoder.Location = New System.Drawing.Point(133, 292)
        Me.numEncoder.Margin = New System.Windows.Forms.Padding(4)
        Me.numEncoder.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numEncoder.Name = "numEncoder"
        Me.numEncoder.Size = New System.Drawing.Size(49, 22)
        Me.numEncoder.TabIndex = 147
        '
        'numInput4
        '
        Me.numInput4.Location = New System.Drawing.Point(133, 181)
        Me.numInput4.Margin = New System.Windows.Forms.Padding(4)
        Me.numInput4.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput4.Name = "numInput4"
        Me.numInput4.Size = New System.Drawing.Size(49, 22)
        Me.numInput4.TabIndex = 146
        '
        'numInput3
        '
        Me.numInput3.Location = New System.Drawing.Point(133, 143)
        Me.numInput3.Margin = New System.Windows.Forms.Padding(4)
        Me.numInput3.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput3.Name = "numInput3"
        Me.numInput3.Size = New System.Drawing.Size(49, 22)
        Me.numInput3.TabIndex = 145
        '
        'numInput2
        '
        Me.numInput2.Location = New System.Drawing.Point(133, 105)
        Me.numInput2.Margin = New System.Windows.Forms.Padding(4)
        Me.numInput2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput2.Name = "numInput2"
        Me.numInput2.Size = New System.Drawing.Size(49, 22)
        Me.numInput2.TabIndex = 144
        Me.numInput2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numInput1
        '
        Me.numInput1.Location = New System.Drawing.Point(133, 66)
        Me.numInput1.Margin = New System.Windows.Forms.Padding(4)
        Me.numInput1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numInput1.Name = "numInput1"
        Me.numInput1.Size = New System.Drawing.Size(49, 22)
        Me.numInput1.TabIndex = 143
        Me.numInput1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(75, 23)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 34)
        Me.Label24.TabIndex = 142
        Me.Label24.Text = "Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigOutput2
        '
        Me.lblConfigOutput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigOutput2.Location = New System.Drawing.Point(85, 257)
        Me.lblConfigOutput2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigOutput2.Name = "lblConfigOutput2"
        Me.lblConfigOutput2.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigOutput2.TabIndex = 141
        Me.lblConfigOutput2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigOutput1
        '
        Me.lblConfigOutput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigOutput1.Location = New System.Drawing.Point(85, 219)
        Me.lblConfigOutput1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigOutput1.Name = "lblConfigOutput1"
        Me.lblConfigOutput1.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigOutput1.TabIndex = 140
        Me.lblConfigOutput1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigEncoder
        '
        Me.lblConfigEncoder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigEncoder.Location = New System.Drawing.Point(85, 294)
        Me.lblConfigEncoder.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigEncoder.Name = "lblConfigEncoder"
        Me.lblConfigEncoder.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigEncoder.TabIndex = 139
        Me.lblConfigEncoder.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput4
        '
        Me.lblConfigInput4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput4.Location = New System.Drawing.Point(85, 183)
        Me.lblConfigInput4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigInput4.Name = "lblConfigInput4"
        Me.lblConfigInput4.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigInput4.TabIndex = 138
        Me.lblConfigInput4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput3
        '
        Me.lblConfigInput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput3.Location = New System.Drawing.Point(85, 145)
        Me.lblConfigInput3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigInput3.Name = "lblConfigInput3"
        Me.lblConfigInput3.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigInput3.TabIndex = 137
        Me.lblConfigInput3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput2
        '
        Me.lblConfigInput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput2.Location = New System.Drawing.Point(85, 107)
        Me.lblConfigInput2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigInput2.Name = "lblConfigInput2"
        Me.lblConfigInput2.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigInput2.TabIndex = 136
        Me.lblConfigInput2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConfigInput1
        '
        Me.lblConfigInput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConfigInput1.Location = New System.Drawing.Point(85, 69)
        Me.lblConfigInput1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConfigInput1.Name = "lblConfigInput1"
        Me.lblConfigInput1.Size = New System.Drawing.Size(27, 18)
        Me.lblConfigInput1.TabIndex = 135
        Me.lblConfigInput1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(17, 257)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 17)
        Me.Label46.TabIndex = 134
        Me.Label46.Text = "Output 2"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(17, 219)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 17)
        Me.Label47.TabIndex = 133
        Me.Label47.Text = "Output 1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(17, 294)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(61, 17)
        Me.Label48.TabIndex = 132
        Me.Label48.Text = "Encoder"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(17, 183)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(51, 17)
        Me.Label49.TabIndex = 131
        Me.Label49.Text = "Input 4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(17, 145)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 17)
        Me.Label50.TabIndex = 130
        Me.Label50.Text = "Input 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(17, 107)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 17)
        Me.Label51.TabIndex = 129
        Me.Label51.Text = "Input 2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(17, 69)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(51, 17)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Input 1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(345, 233)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(251, 107)
        Me.GroupBox5.TabIndex = 129
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Output Values"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(21, 31)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 68)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "0 - User Defined" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 - Motor Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 - Motor Moving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 - Motor Stopped"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(345, 87)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(251, 123)
        Me.GroupBox4.TabIndex = 128
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Input and Encoder Values"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 27)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(221, 85)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "0 - Disabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 - Rising " & _
    "Edge (motor hard stop)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 - Rising Edge (motor soft stop)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 - Falling Edge (motor hard sto" & _
    "p)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 - Falling Edge (motor soft stop)"
        '
        'btnIOsend
        '
        Me.btnIOsend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIOsend.Location = New System.Drawing.Point(807, 74)
        Me.btnIOsend.Margin = New System.Windows.Forms.Padding(4)
        Me.btnIOsend.Name = "btnIOsend"
        Me.btnIOsend.Size = New System.Drawing.Size(133, 49)
        Me.btnIOsend.TabIndex = 44
        Me.btnIOsend.Text = "Send New Values To Controller"
        Me.btnIOsend.UseVisualStyleBackColor = True
        '
        'SetPoints
        '
        Me.SetPoints.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SetPoints.Controls.Add(Me.btnUpdateSetPoints)
        Me.SetPoints.Controls.Add(Me.gboxSetPoints)
        Me.SetPoints.Location = New System.Drawing.Point(4, 25)
        Me.SetPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.SetPoints.Name = "SetPoints"
        Me.SetPoints.Size = New System.Drawing.Size(1037, 509)
        Me.SetPoints.TabIndex = 3
        Me.SetPoints.Text = "Set Points"
        '
        'btnUpdateSetPoints
        '
        Me.btnUpdateSetPoints.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdateSetPoints.Location = New System.Drawing.Point(864, 44)
        Me.btnUpdateSetPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateSetPoints.Name = "btnUpdateSetPoints"
        Me.btnUpdateSetPoints.Size = New System.Drawing.Size(133, 49)
        Me.btnUpdateSetPoints.TabIndex = 21
        Me.btnUpdateSetPoints.Text = "Send New Values To Controller"
        Me.btnUpdateSetPoints.UseVisualStyleBackColor = True
        '
        'gboxSetPoints
        '
        Me.gboxSetPoints.Controls.Add(Me.Label29)
        Me.gboxSetPoints.Controls.Add(Me.Label42)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP9)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP8)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP7)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP6)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP5)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP4)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP3)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP2)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP1)
        Me.gboxSetPoints.Controls.Add(Me.lblAccelSP0)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP9)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP8)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP7)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP6)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP5)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP4)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP3)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP2)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP1)
        Me.gboxSetPoints.Controls.Add(Me.numAccelSP0)
        Me.gboxSetPoints.Controls.Add(Me.Label23)
        Me.gboxSetPoints.Controls.Add(Me.Label62)
        Me.gboxSetPoints.Controls.Add(Me.Label61)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint9)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint8)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint7)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint6)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint5)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint4)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint3)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint2)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint1)
        Me.gboxSetPoints.Controls.Add(Me.lblValueSetPoint0)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP9)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP8)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP7)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP6)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP5)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP4)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP3)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP2)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP1)
        Me.gboxSetPoints.Controls.Add(Me.lblVelocitySP0)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint9)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint8)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint7)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint6)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint5)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint4)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint3)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint2)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint1)
        Me.gboxSetPoints.Controls.Add(Me.numValueSetPoint0)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP9)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP8)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP7)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP6)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP5)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP4)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP3)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP2)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP1)
        Me.gboxSetPoints.Controls.Add(Me.numVelocitySP0)
        Me.gboxSetPoints.Controls.Add(Me.Label40)
        Me.gboxSetPoints.Controls.Add(Me.Label39)
        Me.gboxSetPoints.Controls.Add(Me.Label38)
        Me.gboxSetPoints.Controls.Add(Me.Label37)
        Me.gboxSetPoints.Controls.Add(Me.Label36)
        Me.gboxSetPoints.Controls.Add(Me.Label35)
        Me.gboxSetPoints.Controls.Add(Me.Label34)
        Me.gboxSetPoints.Controls.Add(Me.Label33)
        Me.gboxSetPoints.Controls.Add(Me.Label32)
        Me.gboxSetPoints.Controls.Add(Me.Label31)
        Me.gboxSetPoints.Controls.Add(Me.Label30)
        Me.gboxSetPoints.Location = New System.Drawing.Point(69, 23)
        Me.gboxSetPoints.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxSetPoints.Name = "gboxSetPoints"
        Me.gboxSetPoints.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxSetPoints.Size = New System.Drawing.Size(772, 462)
        Me.gboxSetPoints.TabIndex = 0
        Me.gboxSetPoints.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(611, 20)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 17)
        Me.Label29.TabIndex = 89
        Me.Label29.Text = "Acceleration"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(588, 49)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(126, 17)
        Me.Label42.TabIndex = 88
        Me.Label42.Text = "Current           New"
        '
        'lblAccelSP9
        '
        Me.lblAccelSP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP9.Location = New System.Drawing.Point(583, 426)
        Me.lblAccelSP9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP9.Name = "lblAccelSP9"
        Me.lblAccelSP9.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP9.TabIndex = 87
        Me.lblAccelSP9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP8
        '
        Me.lblAccelSP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP8.Location = New System.Drawing.Point(583, 386)
        Me.lblAccelSP8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP8.Name = "lblAccelSP8"
        Me.lblAccelSP8.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP8.TabIndex = 86
        Me.lblAccelSP8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP7
        '
        Me.lblAccelSP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP7.Location = New System.Drawing.Point(583, 345)
        Me.lblAccelSP7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP7.Name = "lblAccelSP7"
        Me.lblAccelSP7.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP7.TabIndex = 85
        Me.lblAccelSP7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP6
        '
        Me.lblAccelSP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP6.Location = New System.Drawing.Point(583, 305)
        Me.lblAccelSP6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP6.Name = "lblAccelSP6"
        Me.lblAccelSP6.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP6.TabIndex = 84
        Me.lblAccelSP6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP5
        '
        Me.lblAccelSP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP5.Location = New System.Drawing.Point(583, 266)
        Me.lblAccelSP5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP5.Name = "lblAccelSP5"
        Me.lblAccelSP5.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP5.TabIndex = 83
        Me.lblAccelSP5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP4
        '
        Me.lblAccelSP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP4.Location = New System.Drawing.Point(583, 226)
        Me.lblAccelSP4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP4.Name = "lblAccelSP4"
        Me.lblAccelSP4.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP4.TabIndex = 82
        Me.lblAccelSP4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP3
        '
        Me.lblAccelSP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP3.Location = New System.Drawing.Point(583, 188)
        Me.lblAccelSP3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP3.Name = "lblAccelSP3"
        Me.lblAccelSP3.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP3.TabIndex = 81
        Me.lblAccelSP3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP2
        '
        Me.lblAccelSP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP2.Location = New System.Drawing.Point(583, 149)
        Me.lblAccelSP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP2.Name = "lblAccelSP2"
        Me.lblAccelSP2.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP2.TabIndex = 80
        Me.lblAccelSP2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP1
        '
        Me.lblAccelSP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP1.Location = New System.Drawing.Point(583, 111)
        Me.lblAccelSP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP1.Name = "lblAccelSP1"
        Me.lblAccelSP1.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP1.TabIndex = 79
        Me.lblAccelSP1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAccelSP0
        '
        Me.lblAccelSP0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccelSP0.Location = New System.Drawing.Point(583, 70)
        Me.lblAccelSP0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccelSP0.Name = "lblAccelSP0"
        Me.lblAccelSP0.Size = New System.Drawing.Size(66, 18)
        Me.lblAccelSP0.TabIndex = 78
        Me.lblAccelSP0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAccelSP9
        '
        Me.numAccelSP9.Location = New System.Drawing.Point(668, 422)
        Me.numAccelSP9.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP9.Name = "numAccelSP9"
        Me.numAccelSP9.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP9.TabIndex = 77
        Me.numAccelSP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP8
        '
        Me.numAccelSP8.Location = New System.Drawing.Point(668, 385)
        Me.numAccelSP8.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP8.Name = "numAccelSP8"
        Me.numAccelSP8.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP8.TabIndex = 76
        Me.numAccelSP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP7
        '
        Me.numAccelSP7.Location = New System.Drawing.Point(668, 346)
        Me.numAccelSP7.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP7.Name = "numAccelSP7"
        Me.numAccelSP7.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP7.TabIndex = 75
        Me.numAccelSP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP6
        '
        Me.numAccelSP6.Location = New System.Drawing.Point(668, 306)
        Me.numAccelSP6.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP6.Name = "numAccelSP6"
        Me.numAccelSP6.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP6.TabIndex = 74
        Me.numAccelSP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP5
        '
        Me.numAccelSP5.Location = New System.Drawing.Point(668, 267)
        Me.numAccelSP5.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP5.Name = "numAccelSP5"
        Me.numAccelSP5.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP5.TabIndex = 73
        Me.numAccelSP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP4
        '
        Me.numAccelSP4.Location = New System.Drawing.Point(668, 228)
        Me.numAccelSP4.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP4.Name = "numAccelSP4"
        Me.numAccelSP4.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP4.TabIndex = 72
        Me.numAccelSP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP3
        '
        Me.numAccelSP3.Location = New System.Drawing.Point(668, 188)
        Me.numAccelSP3.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP3.Name = "numAccelSP3"
        Me.numAccelSP3.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP3.TabIndex = 71
        Me.numAccelSP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP2
        '
        Me.numAccelSP2.Location = New System.Drawing.Point(668, 149)
        Me.numAccelSP2.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP2.Name = "numAccelSP2"
        Me.numAccelSP2.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP2.TabIndex = 70
        Me.numAccelSP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP1
        '
        Me.numAccelSP1.Location = New System.Drawing.Point(668, 110)
        Me.numAccelSP1.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP1.Name = "numAccelSP1"
        Me.numAccelSP1.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP1.TabIndex = 69
        Me.numAccelSP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAccelSP0
        '
        Me.numAccelSP0.Location = New System.Drawing.Point(668, 68)
        Me.numAccelSP0.Margin = New System.Windows.Forms.Padding(4)
        Me.numAccelSP0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAccelSP0.Name = "numAccelSP0"
        Me.numAccelSP0.Size = New System.Drawing.Size(76, 22)
        Me.numAccelSP0.TabIndex = 68
        Me.numAccelSP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(427, 21)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 17)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Velocity"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(133, 49)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(162, 17)
        Me.Label62.TabIndex = 66
        Me.Label62.Text = "Current                    New"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(393, 50)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(126, 17)
        Me.Label61.TabIndex = 65
        Me.Label61.Text = "Current           New"
        '
        'lblValueSetPoint9
        '
        Me.lblValueSetPoint9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint9.Location = New System.Drawing.Point(111, 426)
        Me.lblValueSetPoint9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint9.Name = "lblValueSetPoint9"
        Me.lblValueSetPoint9.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint9.TabIndex = 64
        Me.lblValueSetPoint9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint8
        '
        Me.lblValueSetPoint8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint8.Location = New System.Drawing.Point(111, 386)
        Me.lblValueSetPoint8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint8.Name = "lblValueSetPoint8"
        Me.lblValueSetPoint8.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint8.TabIndex = 63
        Me.lblValueSetPoint8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint7
        '
        Me.lblValueSetPoint7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint7.Location = New System.Drawing.Point(111, 347)
        Me.lblValueSetPoint7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint7.Name = "lblValueSetPoint7"
        Me.lblValueSetPoint7.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint7.TabIndex = 62
        Me.lblValueSetPoint7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint6
        '
        Me.lblValueSetPoint6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint6.Location = New System.Drawing.Point(111, 308)
        Me.lblValueSetPoint6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint6.Name = "lblValueSetPoint6"
        Me.lblValueSetPoint6.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint6.TabIndex = 61
        Me.lblValueSetPoint6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint5
        '
        Me.lblValueSetPoint5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint5.Location = New System.Drawing.Point(111, 268)
        Me.lblValueSetPoint5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint5.Name = "lblValueSetPoint5"
        Me.lblValueSetPoint5.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint5.TabIndex = 60
        Me.lblValueSetPoint5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint4
        '
        Me.lblValueSetPoint4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint4.Location = New System.Drawing.Point(111, 229)
        Me.lblValueSetPoint4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint4.Name = "lblValueSetPoint4"
    End Sub

End Class
End Namespace
