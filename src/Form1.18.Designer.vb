Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.Pv1Group1Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group1Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv1Group1Tps2Angle2.Name = "Pv1Group1Tps2Angle2"
        Me.Pv1Group1Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle2.TabIndex = 136
        Me.Pv1Group1Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(544, 93)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 13)
        Me.Label79.TabIndex = 134
        Me.Label79.Text = "%"
        Me.Pv1Group1Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv1Group1Tps2Angle1.Name = "Pv1Group1Tps2Angle1"
        Me.Pv1Group1Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle1.TabIndex = 135
        Me.Pv1Group1Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv1Group1Tps1Angle8.Name = "Pv1Group1Tps1Angle8"
        Me.Pv1Group1Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle8.TabIndex = 133
        Me.Pv1Group1Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv1Group1Tps1Angle7.Name = "Pv1Group1Tps1Angle7"
        Me.Pv1Group1Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle7.TabIndex = 132
        Me.Pv1Group1Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv1Group1Tps1Angle6.Name = "Pv1Group1Tps1Angle6"
        Me.Pv1Group1Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle6.TabIndex = 131
        Me.Pv1Group1Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv1Group1Tps1Angle5.Name = "Pv1Group1Tps1Angle5"
        Me.Pv1Group1Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle5.TabIndex = 130
        Me.Pv1Group1Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv1Group1Tps1Angle4.Name = "Pv1Group1Tps1Angle4"
        Me.Pv1Group1Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle4.TabIndex = 129
        Me.Pv1Group1Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv1Group1Tps1Angle3.Name = "Pv1Group1Tps1Angle3"
        Me.Pv1Group1Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle3.TabIndex = 128
        Me.Pv1Group1Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group1Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv1Group1Tps1Angle2.Name = "Pv1Group1Tps1Angle2"
        Me.Pv1Group1Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle2.TabIndex = 127
        Me.Pv1Group1Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Pv1Group1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv1Group1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm6.Name = "Pv1Group1Rpm6"
        Me.Pv1Group1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm6.TabIndex = 111
        Me.Pv1Group1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(544, 41)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 104
        Me.Label81.Text = "RPM"
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label238.Location = New System.Drawing.Point(544, 67)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(16, 13)
        Me.Label238.TabIndex = 105
        Me.Label238.Text = "%"
        Me.Pv1Group1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv1Group1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm1.Name = "Pv1Group1Rpm1"
        Me.Pv1Group1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm1.TabIndex = 106
        Me.Pv1Group1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        Me.Pv1Group1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv1Group1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm2.Name = "Pv1Group1Rpm2"
        Me.Pv1Group1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm2.TabIndex = 107
        Me.Pv1Group1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        Me.Pv1Group1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv1Group1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm3.Name = "Pv1Group1Rpm3"
        Me.Pv1Group1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm3.TabIndex = 108
        Me.Pv1Group1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.Pv1Group1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv1Group1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm4.Name = "Pv1Group1Rpm4"
        Me.Pv1Group1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm4.TabIndex = 109
        Me.Pv1Group1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        Me.Pv1Group1Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv1Group1Tps1Angle1.Name = "Pv1Group1Tps1Angle1"
        Me.Pv1Group1Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps1Angle1.TabIndex = 126
        Me.Pv1Group1Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv1Group1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm5.Name = "Pv1Group1Rpm5"
        Me.Pv1Group1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm5.TabIndex = 110
        Me.Pv1Group1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.Pv1Group1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv1Group1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm7.Name = "Pv1Group1Rpm7"
        Me.Pv1Group1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm7.TabIndex = 112
        Me.Pv1Group1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        Me.Pv1Group1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.Pv1Group1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Rpm8.Name = "Pv1Group1Rpm8"
        Me.Pv1Group1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Rpm8.TabIndex = 113
        Me.Pv1Group1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label239.Location = New System.Drawing.Point(480, 23)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(40, 13)
        Me.Label239.TabIndex = 123
        Me.Label239.Text = "Point 8"
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label240.Location = New System.Drawing.Point(423, 23)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(40, 13)
        Me.Label240.TabIndex = 122
        Me.Label240.Text = "Point 7"
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label241.Location = New System.Drawing.Point(366, 23)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(40, 13)
        Me.Label241.TabIndex = 121
        Me.Label241.Text = "Point 6"
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label242.Location = New System.Drawing.Point(81, 23)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(40, 13)
        Me.Label242.TabIndex = 116
        Me.Label242.Text = "Point 1"
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label243.Location = New System.Drawing.Point(309, 23)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 13)
        Me.Label243.TabIndex = 120
        Me.Label243.Text = "Point 5"
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label244.Location = New System.Drawing.Point(138, 23)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(40, 13)
        Me.Label244.TabIndex = 117
        Me.Label244.Text = "Point 2"
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label245.Location = New System.Drawing.Point(252, 23)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(40, 13)
        Me.Label245.TabIndex = 119
        Me.Label245.Text = "Point 4"
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label246.Location = New System.Drawing.Point(195, 23)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(40, 13)
        Me.Label246.TabIndex = 118
        Me.Label246.Text = "Point 3"
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(76, 30)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(78, 13)
        Me.Label80.TabIndex = 73
        Me.Label80.Text = "Nr. of Points"
        Me.Pv1NrPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1NrPoints.Location = New System.Drawing.Point(15, 28)
        Me.Pv1NrPoints.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Pv1NrPoints.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Pv1NrPoints.Name = "Pv1NrPoints"
        Me.Pv1NrPoints.Size = New System.Drawing.Size(55, 20)
        Me.Pv1NrPoints.TabIndex = 72
        Me.Pv1NrPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1NrPoints.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.PowerUpTest.AutoSize = True
        Me.PowerUpTest.Checked = True
        Me.PowerUpTest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PowerUpTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerUpTest.Location = New System.Drawing.Point(565, 612)
        Me.PowerUpTest.Name = "PowerUpTest"
        Me.PowerUpTest.Size = New System.Drawing.Size(108, 17)
        Me.PowerUpTest.TabIndex = 152
        Me.PowerUpTest.Text = "Power-up Test"
        Me.PowerUpTest.UseVisualStyleBackColor = True
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(391, 639)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 13)
        Me.Label93.TabIndex = 151
        Me.Label93.Text = "Deviation +-"
        Me.Deviation.Location = New System.Drawing.Point(330, 637)
        Me.Deviation.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Deviation.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Deviation.Name = "Deviation"
        Me.Deviation.Size = New System.Drawing.Size(55, 20)
        Me.Deviation.TabIndex = 150
        Me.Deviation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Deviation.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(163, 639)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 13)
        Me.Label92.TabIndex = 149
        Me.Label92.Text = "Open Position"
        Me.OpenPosition.Location = New System.Drawing.Point(102, 637)
        Me.OpenPosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.OpenPosition.Name = "OpenPosition"
        Me.OpenPosition.Size = New System.Drawing.Size(55, 20)
        Me.OpenPosition.TabIndex = 148
        Me.OpenPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpenPosition.Value = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(163, 613)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(87, 13)
        Me.Label91.TabIndex = 147
        Me.Label91.Text = "Close Position"
        Me.ClosePosition.Location = New System.Drawing.Point(102, 611)
        Me.ClosePosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ClosePosition.Name = "ClosePosition"
        Me.ClosePosition.Size = New System.Drawing.Size(55, 20)
        Me.ClosePosition.TabIndex = 146
        Me.ClosePosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ClosePosition.Value = New Decimal(New Integer() {240, 0, 0, 0})
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(391, 613)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(91, 13)
        Me.Label90.TabIndex = 145
        Me.Label90.Text = "Select PV Map"
        Me.PvMap.Location = New System.Drawing.Point(330, 611)
        Me.PvMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PvMap.Name = "PvMap"
        Me.PvMap.Size = New System.Drawing.Size(55, 20)
        Me.PvMap.TabIndex = 144
        Me.PvMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TabPage1.Controls.Add(Me.GroupBox28)
        Me.TabPage1.Controls.Add(Me.GroupBox21)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1241, 810)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Power Jet Parameters"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.GroupBox28.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox28.Controls.Add(Me.Pj1InvertPolarity)
        Me.GroupBox28.Controls.Add(Me.Label368)
        Me.GroupBox28.Controls.Add(Me.PowerJet1OffTps)
        Me.GroupBox28.Controls.Add(Me.Label369)
        Me.GroupBox28.Controls.Add(Me.PowerJet1OnTps)
        Me.GroupBox28.Controls.Add(Me.Label367)
        Me.GroupBox28.Controls.Add(Me.PowerJet1OffRpm)
        Me.GroupBox28.Controls.Add(Me.Label412)
        Me.GroupBox28.Controls.Add(Me.PowerJet1OnRpm)
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(10, 13)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(479, 551)
        Me.GroupBox28.TabIndex = 157
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Power Jet 1"
        Me.Pj1InvertPolarity.AutoSize = True
        Me.Pj1InvertPolarity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pj1InvertPolarity.Location = New System.Drawing.Point(13, 139)
        Me.Pj1InvertPolarity.Name = "Pj1InvertPolarity"
        Me.Pj1InvertPolarity.Size = New System.Drawing.Size(105, 17)
        Me.Pj1InvertPolarity.TabIndex = 153
        Me.Pj1InvertPolarity.Text = "Invert Polarity"
        Me.Pj1InvertPolarity.UseVisualStyleBackColor = True
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label368.Location = New System.Drawing.Point(74, 108)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(77, 13)
        Me.Label368.TabIndex = 79
        Me.Label368.Text = "'off' TPS [%]"
        Me.PowerJet1OffTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJet1OffTps.Location = New System.Drawing.Point(13, 106)
        Me.PowerJet1OffTps.Name = "PowerJet1OffTps"
        Me.PowerJet1OffTps.Size = New System.Drawing.Size(55, 20)
        Me.PowerJet1OffTps.TabIndex = 78
        Me.PowerJet1OffTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJet1OffTps.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label369.Location = New System.Drawing.Point(74, 82)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(76, 13)
        Me.Label369.TabIndex = 77
        Me.Label369.Text = "'on' TPS [%]"
        Me.PowerJet1OnTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJet1OnTps.Location = New System.Drawing.Point(13, 80)
        Me.PowerJet1OnTps.Name = "PowerJet1OnTps"
        Me.PowerJet1OnTps.Size = New System.Drawing.Size(55, 20)
        Me.PowerJet1OnTps.TabIndex = 76
        Me.PowerJet1OnTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label367.Location = New System.Drawing.Point(74, 56)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(91, 13)
        Me.Label367.TabIndex = 75
        Me.Label367.Text = "'off' RPM [rpm]"
        Me.PowerJet1OffRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJet1OffRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OffRpm.Location = New System.Drawing.Point(13, 54)
        Me.PowerJet1OffRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJet1OffRpm.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OffRpm.Name = "PowerJet1OffRpm"
        Me.PowerJet1OffRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJet1OffRpm.TabIndex = 74
        Me.PowerJet1OffRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJet1OffRpm.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label412.Location = New System.Drawing.Point(74, 30)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(90, 13)
        Me.Label412.TabIndex = 73
        Me.Label412.Text = "'on' RPM [rpm]"
        Me.PowerJet1OnRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJet1OnRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OnRpm.Location = New System.Drawing.Point(13, 28)
        Me.PowerJet1OnRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJet1OnRpm.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJet1OnRpm.Name = "PowerJet1OnRpm"
        Me.PowerJet1OnRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJet1OnRpm.TabIndex = 72
        Me.PowerJet1OnRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJet1OnRpm.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GroupBox21.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox21.Controls.Add(Me.Pj2InvertPolarity)
        Me.GroupBox21.Controls.Add(Me.GroupBox26)
        Me.GroupBox21.Controls.Add(Me.GroupBox25)
        Me.GroupBox21.Controls.Add(Me.GroupBox27)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(513, 13)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(713, 551)
        Me.GroupBox21.TabIndex = 154
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Duty Power Jet 2"
        Me.Pj2InvertPolarity.AutoSize = True
        Me.Pj2InvertPolarity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pj2InvertPolarity.Location = New System.Drawing.Point(7, 29)
        Me.Pj2InvertPolarity.Name = "Pj2InvertPolarity"
        Me.Pj2InvertPolarity.Size = New System.Drawing.Size(105, 17)
        Me.Pj2InvertPolarity.TabIndex = 154
        Me.Pj2InvertPolarity.Text = "Invert Polarity"
        Me.Pj2InvertPolarity.UseVisualStyleBackColor = True
        Me.GroupBox26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox26.Controls.Add(Me.Label342)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle10)
        Me.GroupBox26.Controls.Add(Me.Label343)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle9)
        Me.GroupBox26.Controls.Add(Me.Label344)
        Me.GroupBox26.Controls.Add(Me.Label345)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle10)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle9)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle10)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle9)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm9)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm10)
        Me.GroupBox26.Controls.Add(Me.Label346)
        Me.GroupBox26.Controls.Add(Me.Label347)
        Me.GroupBox26.Controls.Add(Me.Label348)
        Me.GroupBox26.Controls.Add(Me.Label349)
        Me.GroupBox26.Controls.Add(Me.Label350)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle8)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle7)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle6)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle5)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle4)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle3)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle2)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps3Angle1)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle8)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle7)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle6)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle5)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle4)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle3)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle2)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps2Angle1)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle8)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle7)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle6)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle5)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle4)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle3)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle2)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm6)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm1)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm2)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm3)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm4)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Tps1Angle1)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm5)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm7)
        Me.GroupBox26.Controls.Add(Me.DutyJet2Group3Rpm8)
        Me.GroupBox26.Controls.Add(Me.Label356)
        Me.GroupBox26.Controls.Add(Me.Label357)
        Me.GroupBox26.Controls.Add(Me.Label366)
        Me.GroupBox26.Controls.Add(Me.Label379)
        Me.GroupBox26.Controls.Add(Me.Label380)
        Me.GroupBox26.Controls.Add(Me.Label381)
        Me.GroupBox26.Controls.Add(Me.Label382)
        Me.GroupBox26.Controls.Add(Me.Label383)
        Me.GroupBox26.Location = New System.Drawing.Point(7, 386)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(700, 156)
        Me.GroupBox26.TabIndex = 165
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Gear Group 3"
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label342.Location = New System.Drawing.Point(658, 119)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(16, 13)
        Me.Label342.TabIndex = 158
        Me.Label342.Text = "%"
        Me.DutyJet2Group3Tps3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle10.Location = New System.Drawing.Point(597, 117)
        Me.DutyJet2Group3Tps3Angle10.Name = "DutyJet2Group3Tps3Angle10"
        Me.DutyJet2Group3Tps3Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle10.TabIndex = 164
        Me.DutyJet2Group3Tps3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label343.Location = New System.Drawing.Point(658, 93)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(16, 13)
        Me.Label343.TabIndex = 157
        Me.Label343.Text = "%"
        Me.DutyJet2Group3Tps3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle9.Location = New System.Drawing.Point(540, 117)
        Me.DutyJet2Group3Tps3Angle9.Name = "DutyJet2Group3Tps3Angle9"
        Me.DutyJet2Group3Tps3Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle9.TabIndex = 163
        Me.DutyJet2Group3Tps3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle9.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label344.Location = New System.Drawing.Point(658, 41)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(34, 13)
        Me.Label344.TabIndex = 155
        Me.Label344.Text = "RPM"
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label345.Location = New System.Drawing.Point(658, 67)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(16, 13)
        Me.Label345.TabIndex = 156
        Me.Label345.Text = "%"
        Me.DutyJet2Group3Tps2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle10.Location = New System.Drawing.Point(597, 91)
        Me.DutyJet2Group3Tps2Angle10.Name = "DutyJet2Group3Tps2Angle10"
        Me.DutyJet2Group3Tps2Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle10.TabIndex = 162
        Me.DutyJet2Group3Tps2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle9.Location = New System.Drawing.Point(540, 91)
        Me.DutyJet2Group3Tps2Angle9.Name = "DutyJet2Group3Tps2Angle9"
        Me.DutyJet2Group3Tps2Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle9.TabIndex = 161
        Me.DutyJet2Group3Tps2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle9.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle10.Location = New System.Drawing.Point(597, 65)
        Me.DutyJet2Group3Tps1Angle10.Name = "DutyJet2Group3Tps1Angle10"
        Me.DutyJet2Group3Tps1Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle10.TabIndex = 160
        Me.DutyJet2Group3Tps1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle9.Location = New System.Drawing.Point(540, 65)
        Me.DutyJet2Group3Tps1Angle9.Name = "DutyJet2Group3Tps1Angle9"
        Me.DutyJet2Group3Tps1Angle9.Size = New System.Drawing.Size(55, 20)
    End Sub

End Class
