Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'lblValueSetPoint4
        '
        Me.lblValueSetPoint4.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint4.TabIndex = 59
        Me.lblValueSetPoint4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint3
        '
        Me.lblValueSetPoint3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint3.Location = New System.Drawing.Point(111, 190)
        Me.lblValueSetPoint3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint3.Name = "lblValueSetPoint3"
        Me.lblValueSetPoint3.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint3.TabIndex = 58
        Me.lblValueSetPoint3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint2
        '
        Me.lblValueSetPoint2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint2.Location = New System.Drawing.Point(111, 150)
        Me.lblValueSetPoint2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint2.Name = "lblValueSetPoint2"
        Me.lblValueSetPoint2.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint2.TabIndex = 57
        Me.lblValueSetPoint2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint1
        '
        Me.lblValueSetPoint1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint1.Location = New System.Drawing.Point(111, 111)
        Me.lblValueSetPoint1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint1.Name = "lblValueSetPoint1"
        Me.lblValueSetPoint1.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint1.TabIndex = 56
        Me.lblValueSetPoint1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValueSetPoint0
        '
        Me.lblValueSetPoint0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValueSetPoint0.Location = New System.Drawing.Point(111, 71)
        Me.lblValueSetPoint0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValueSetPoint0.Name = "lblValueSetPoint0"
        Me.lblValueSetPoint0.Size = New System.Drawing.Size(106, 18)
        Me.lblValueSetPoint0.TabIndex = 55
        Me.lblValueSetPoint0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP9
        '
        Me.lblVelocitySP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP9.Location = New System.Drawing.Point(385, 427)
        Me.lblVelocitySP9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP9.Name = "lblVelocitySP9"
        Me.lblVelocitySP9.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP9.TabIndex = 54
        Me.lblVelocitySP9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP8
        '
        Me.lblVelocitySP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP8.Location = New System.Drawing.Point(385, 388)
        Me.lblVelocitySP8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP8.Name = "lblVelocitySP8"
        Me.lblVelocitySP8.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP8.TabIndex = 53
        Me.lblVelocitySP8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP7
        '
        Me.lblVelocitySP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP7.Location = New System.Drawing.Point(385, 346)
        Me.lblVelocitySP7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP7.Name = "lblVelocitySP7"
        Me.lblVelocitySP7.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP7.TabIndex = 52
        Me.lblVelocitySP7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP6
        '
        Me.lblVelocitySP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP6.Location = New System.Drawing.Point(385, 306)
        Me.lblVelocitySP6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP6.Name = "lblVelocitySP6"
        Me.lblVelocitySP6.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP6.TabIndex = 51
        Me.lblVelocitySP6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP5
        '
        Me.lblVelocitySP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP5.Location = New System.Drawing.Point(385, 267)
        Me.lblVelocitySP5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP5.Name = "lblVelocitySP5"
        Me.lblVelocitySP5.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP5.TabIndex = 50
        Me.lblVelocitySP5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP4
        '
        Me.lblVelocitySP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP4.Location = New System.Drawing.Point(385, 228)
        Me.lblVelocitySP4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP4.Name = "lblVelocitySP4"
        Me.lblVelocitySP4.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP4.TabIndex = 49
        Me.lblVelocitySP4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP3
        '
        Me.lblVelocitySP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP3.Location = New System.Drawing.Point(385, 190)
        Me.lblVelocitySP3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP3.Name = "lblVelocitySP3"
        Me.lblVelocitySP3.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP3.TabIndex = 48
        Me.lblVelocitySP3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP2
        '
        Me.lblVelocitySP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP2.Location = New System.Drawing.Point(385, 150)
        Me.lblVelocitySP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP2.Name = "lblVelocitySP2"
        Me.lblVelocitySP2.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP2.TabIndex = 47
        Me.lblVelocitySP2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP1
        '
        Me.lblVelocitySP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP1.Location = New System.Drawing.Point(385, 112)
        Me.lblVelocitySP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP1.Name = "lblVelocitySP1"
        Me.lblVelocitySP1.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP1.TabIndex = 46
        Me.lblVelocitySP1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocitySP0
        '
        Me.lblVelocitySP0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVelocitySP0.Location = New System.Drawing.Point(385, 71)
        Me.lblVelocitySP0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVelocitySP0.Name = "lblVelocitySP0"
        Me.lblVelocitySP0.Size = New System.Drawing.Size(66, 18)
        Me.lblVelocitySP0.TabIndex = 45
        Me.lblVelocitySP0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numValueSetPoint9
        '
        Me.numValueSetPoint9.Location = New System.Drawing.Point(237, 423)
        Me.numValueSetPoint9.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint9.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint9.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint9.Name = "numValueSetPoint9"
        Me.numValueSetPoint9.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint9.TabIndex = 44
        Me.numValueSetPoint9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint9, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint8
        '
        Me.numValueSetPoint8.Location = New System.Drawing.Point(237, 384)
        Me.numValueSetPoint8.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint8.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint8.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint8.Name = "numValueSetPoint8"
        Me.numValueSetPoint8.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint8.TabIndex = 43
        Me.numValueSetPoint8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint8, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint7
        '
        Me.numValueSetPoint7.Location = New System.Drawing.Point(237, 345)
        Me.numValueSetPoint7.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint7.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint7.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint7.Name = "numValueSetPoint7"
        Me.numValueSetPoint7.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint7.TabIndex = 42
        Me.numValueSetPoint7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint7, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint6
        '
        Me.numValueSetPoint6.Location = New System.Drawing.Point(237, 305)
        Me.numValueSetPoint6.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint6.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint6.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint6.Name = "numValueSetPoint6"
        Me.numValueSetPoint6.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint6.TabIndex = 41
        Me.numValueSetPoint6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint6, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint5
        '
        Me.numValueSetPoint5.Location = New System.Drawing.Point(237, 266)
        Me.numValueSetPoint5.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint5.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint5.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint5.Name = "numValueSetPoint5"
        Me.numValueSetPoint5.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint5.TabIndex = 40
        Me.numValueSetPoint5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint5, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint4
        '
        Me.numValueSetPoint4.Location = New System.Drawing.Point(237, 226)
        Me.numValueSetPoint4.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint4.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint4.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint4.Name = "numValueSetPoint4"
        Me.numValueSetPoint4.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint4.TabIndex = 39
        Me.numValueSetPoint4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint4, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint3
        '
        Me.numValueSetPoint3.Location = New System.Drawing.Point(237, 187)
        Me.numValueSetPoint3.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint3.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint3.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint3.Name = "numValueSetPoint3"
        Me.numValueSetPoint3.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint3.TabIndex = 38
        Me.numValueSetPoint3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint3, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint2
        '
        Me.numValueSetPoint2.Location = New System.Drawing.Point(237, 148)
        Me.numValueSetPoint2.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint2.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint2.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint2.Name = "numValueSetPoint2"
        Me.numValueSetPoint2.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint2.TabIndex = 37
        Me.numValueSetPoint2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint2, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint1
        '
        Me.numValueSetPoint1.Location = New System.Drawing.Point(237, 108)
        Me.numValueSetPoint1.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint1.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint1.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint1.Name = "numValueSetPoint1"
        Me.numValueSetPoint1.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint1.TabIndex = 36
        Me.numValueSetPoint1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint1, "-2,147,000 to 2,147,000")
        '
        'numValueSetPoint0
        '
        Me.numValueSetPoint0.Location = New System.Drawing.Point(237, 69)
        Me.numValueSetPoint0.Margin = New System.Windows.Forms.Padding(4)
        Me.numValueSetPoint0.Maximum = New Decimal(New Integer() {2147000, 0, 0, 0})
        Me.numValueSetPoint0.Minimum = New Decimal(New Integer() {2147000, 0, 0, -2147483648})
        Me.numValueSetPoint0.Name = "numValueSetPoint0"
        Me.numValueSetPoint0.Size = New System.Drawing.Size(107, 22)
        Me.numValueSetPoint0.TabIndex = 35
        Me.numValueSetPoint0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.numValueSetPoint0, "-2,147,000 to 2,147,000")
        '
        'numVelocitySP9
        '
        Me.numVelocitySP9.Location = New System.Drawing.Point(471, 423)
        Me.numVelocitySP9.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP9.Name = "numVelocitySP9"
        Me.numVelocitySP9.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP9.TabIndex = 34
        Me.numVelocitySP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP8
        '
        Me.numVelocitySP8.Location = New System.Drawing.Point(471, 386)
        Me.numVelocitySP8.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP8.Name = "numVelocitySP8"
        Me.numVelocitySP8.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP8.TabIndex = 33
        Me.numVelocitySP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP7
        '
        Me.numVelocitySP7.Location = New System.Drawing.Point(471, 347)
        Me.numVelocitySP7.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP7.Name = "numVelocitySP7"
        Me.numVelocitySP7.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP7.TabIndex = 32
        Me.numVelocitySP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP6
        '
        Me.numVelocitySP6.Location = New System.Drawing.Point(471, 308)
        Me.numVelocitySP6.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP6.Name = "numVelocitySP6"
        Me.numVelocitySP6.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP6.TabIndex = 31
        Me.numVelocitySP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP5
        '
        Me.numVelocitySP5.Location = New System.Drawing.Point(471, 268)
        Me.numVelocitySP5.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP5.Name = "numVelocitySP5"
        Me.numVelocitySP5.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP5.TabIndex = 30
        Me.numVelocitySP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP4
        '
        Me.numVelocitySP4.Location = New System.Drawing.Point(471, 229)
        Me.numVelocitySP4.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP4.Name = "numVelocitySP4"
        Me.numVelocitySP4.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP4.TabIndex = 29
        Me.numVelocitySP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP3
        '
        Me.numVelocitySP3.Location = New System.Drawing.Point(471, 190)
        Me.numVelocitySP3.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP3.Name = "numVelocitySP3"
        Me.numVelocitySP3.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP3.TabIndex = 28
        Me.numVelocitySP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP2
        '
        Me.numVelocitySP2.Location = New System.Drawing.Point(471, 150)
        Me.numVelocitySP2.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP2.Name = "numVelocitySP2"
        Me.numVelocitySP2.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP2.TabIndex = 27
        Me.numVelocitySP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP1
        '
        Me.numVelocitySP1.Location = New System.Drawing.Point(471, 111)
        Me.numVelocitySP1.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP1.Name = "numVelocitySP1"
        Me.numVelocitySP1.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP1.TabIndex = 26
        Me.numVelocitySP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numVelocitySP0
        '
        Me.numVelocitySP0.Location = New System.Drawing.Point(471, 69)
        Me.numVelocitySP0.Margin = New System.Windows.Forms.Padding(4)
        Me.numVelocitySP0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numVelocitySP0.Name = "numVelocitySP0"
        Me.numVelocitySP0.Size = New System.Drawing.Size(76, 22)
        Me.numVelocitySP0.TabIndex = 25
        Me.numVelocitySP0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(187, 21)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 17)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Position"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(27, 426)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 17)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Set Point 9"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(27, 386)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 17)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Set Point 8"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(27, 347)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 17)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "Set Point 7"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(27, 308)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 17)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Set Point 6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(27, 268)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 17)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Set Point 5"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(27, 229)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 17)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Set Point 4"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(27, 190)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 17)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Set Point 3"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(27, 150)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 17)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Set Point 2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(27, 111)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 17)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Set Point 1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(27, 71)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 17)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Set Point 0"
        '
        'tmrLEDs
        '
        Me.tmrLEDs.Interval = 500
        '
        'tmrSerialTimeout
        '
        Me.tmrSerialTimeout.Interval = 200
        '
        'tmrQueue
        '
        Me.tmrQueue.Interval = 200
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'tmrSerialError
        '
        Me.tmrSerialError.Interval = 500
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = Application.StartupPath & "/TALNOVIO Motor Setup.chm"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1045, 569)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motor Setup   v2.2"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.Connection.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.gboxNewBaud.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gboxSelectMotor.ResumeLayout(False)
        Me.gboxSelectMotor.PerformLayout()
        Me.gboxTestConnection.ResumeLayout(False)
        Me.gboxTestConnection.PerformLayout()
        Me.gboxSerialPort.ResumeLayout(False)
        Me.gboxSerialPort.PerformLayout()
        Me.MotorTest.ResumeLayout(False)
        Me.gboxRunSP.ResumeLayout(False)
        Me.gboxRunSP.PerformLayout()
        Me.gboxInitHome.ResumeLayout(False)
        Me.gboxInitHome.PerformLayout()
        Me.gboxStop.ResumeLayout(False)
        Me.gboxMotorStatus.ResumeLayout(False)
        Me.gboxMotorStatus.PerformLayout()
        Me.panelTest.ResumeLayout(False)
        Me.panelTest.PerformLayout()
        Me.gboxControlMode.ResumeLayout(False)
        Me.gboxControlMode.PerformLayout()
        Me.gboxForceOutputs.ResumeLayout(False)
        Me.gboxForceOutputs.PerformLayout()
        Me.gboxInputStatus.ResumeLayout(False)
        Me.gboxInputStatus.PerformLayout()
        Me.Configure.ResumeLayout(False)
        Me.Configure.PerformLayout()
        Me.gboxMsteps.ResumeLayout(False)
        Me.gboxMsteps.PerformLayout()
        CType(Me.DataTableMotorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableMotorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataMotor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxDefault.ResumeLayout(False)
        Me.gboxDefault.PerformLayout()
        Me.gboxParameters.ResumeLayout(False)
        Me.gboxParameters.PerformLayout()
        CType(Me.numGlobalAcceleration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGlobalVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInitLoadError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLoadThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEncoderCPR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHoldCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRunCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxDirection.ResumeLayout(False)
        Me.gboxDirection.PerformLayout()
        Me.InOutputs.ResumeLayout(False)
        Me.InOutputs.PerformLayout()
        Me.gboxIO.ResumeLayout(False)
        Me.gboxIO.PerformLayout()
        CType(Me.numOutput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOutput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEncoder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.SetPoints.ResumeLayout(False)
        Me.gboxSetPoints.ResumeLayout(False)
        Me.gboxSetPoints.PerformLayout()
        CType(Me.numAccelSP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelSP0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValueSetPoint0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVelocitySP0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigureDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
