Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.DutyJet2Group2Rpm9.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        Me.DutyJet2Group2Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm10.Location = New System.Drawing.Point(597, 39)
        Me.DutyJet2Group2Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm10.Name = "DutyJet2Group2Rpm10"
        Me.DutyJet2Group2Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm10.TabIndex = 156
        Me.DutyJet2Group2Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm10.Value = New Decimal(New Integer() {14200, 0, 0, 0})
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label329.Location = New System.Drawing.Point(594, 23)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(46, 13)
        Me.Label329.TabIndex = 158
        Me.Label329.Text = "Point 10"
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label330.Location = New System.Drawing.Point(537, 23)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(40, 13)
        Me.Label330.TabIndex = 157
        Me.Label330.Text = "Point 9"
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label331.Location = New System.Drawing.Point(6, 119)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(72, 13)
        Me.Label331.TabIndex = 154
        Me.Label331.Text = "TPS 67-100%"
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label332.Location = New System.Drawing.Point(6, 93)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(66, 13)
        Me.Label332.TabIndex = 153
        Me.Label332.Text = "TPS 34-66%"
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label333.Location = New System.Drawing.Point(6, 67)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(60, 13)
        Me.Label333.TabIndex = 152
        Me.Label333.Text = "TPS 0-33%"
        Me.DutyJet2Group2Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.DutyJet2Group2Tps3Angle8.Name = "DutyJet2Group2Tps3Angle8"
        Me.DutyJet2Group2Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle8.TabIndex = 151
        Me.DutyJet2Group2Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.DutyJet2Group2Tps3Angle7.Name = "DutyJet2Group2Tps3Angle7"
        Me.DutyJet2Group2Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle7.TabIndex = 150
        Me.DutyJet2Group2Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.DutyJet2Group2Tps3Angle6.Name = "DutyJet2Group2Tps3Angle6"
        Me.DutyJet2Group2Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle6.TabIndex = 149
        Me.DutyJet2Group2Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.DutyJet2Group2Tps3Angle5.Name = "DutyJet2Group2Tps3Angle5"
        Me.DutyJet2Group2Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle5.TabIndex = 148
        Me.DutyJet2Group2Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.DutyJet2Group2Tps3Angle4.Name = "DutyJet2Group2Tps3Angle4"
        Me.DutyJet2Group2Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle4.TabIndex = 147
        Me.DutyJet2Group2Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.DutyJet2Group2Tps3Angle3.Name = "DutyJet2Group2Tps3Angle3"
        Me.DutyJet2Group2Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle3.TabIndex = 146
        Me.DutyJet2Group2Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.DutyJet2Group2Tps3Angle2.Name = "DutyJet2Group2Tps3Angle2"
        Me.DutyJet2Group2Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle2.TabIndex = 145
        Me.DutyJet2Group2Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.DutyJet2Group2Tps3Angle1.Name = "DutyJet2Group2Tps3Angle1"
        Me.DutyJet2Group2Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle1.TabIndex = 144
        Me.DutyJet2Group2Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.DutyJet2Group2Tps2Angle8.Name = "DutyJet2Group2Tps2Angle8"
        Me.DutyJet2Group2Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle8.TabIndex = 142
        Me.DutyJet2Group2Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.DutyJet2Group2Tps2Angle7.Name = "DutyJet2Group2Tps2Angle7"
        Me.DutyJet2Group2Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle7.TabIndex = 141
        Me.DutyJet2Group2Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.DutyJet2Group2Tps2Angle6.Name = "DutyJet2Group2Tps2Angle6"
        Me.DutyJet2Group2Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle6.TabIndex = 140
        Me.DutyJet2Group2Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.DutyJet2Group2Tps2Angle5.Name = "DutyJet2Group2Tps2Angle5"
        Me.DutyJet2Group2Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle5.TabIndex = 139
        Me.DutyJet2Group2Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.DutyJet2Group2Tps2Angle4.Name = "DutyJet2Group2Tps2Angle4"
        Me.DutyJet2Group2Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle4.TabIndex = 138
        Me.DutyJet2Group2Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.DutyJet2Group2Tps2Angle3.Name = "DutyJet2Group2Tps2Angle3"
        Me.DutyJet2Group2Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle3.TabIndex = 137
        Me.DutyJet2Group2Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.DutyJet2Group2Tps2Angle2.Name = "DutyJet2Group2Tps2Angle2"
        Me.DutyJet2Group2Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle2.TabIndex = 136
        Me.DutyJet2Group2Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.DutyJet2Group2Tps2Angle1.Name = "DutyJet2Group2Tps2Angle1"
        Me.DutyJet2Group2Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle1.TabIndex = 135
        Me.DutyJet2Group2Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.DutyJet2Group2Tps1Angle8.Name = "DutyJet2Group2Tps1Angle8"
        Me.DutyJet2Group2Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle8.TabIndex = 133
        Me.DutyJet2Group2Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.DutyJet2Group2Tps1Angle7.Name = "DutyJet2Group2Tps1Angle7"
        Me.DutyJet2Group2Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle7.TabIndex = 132
        Me.DutyJet2Group2Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.DutyJet2Group2Tps1Angle6.Name = "DutyJet2Group2Tps1Angle6"
        Me.DutyJet2Group2Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle6.TabIndex = 131
        Me.DutyJet2Group2Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.DutyJet2Group2Tps1Angle5.Name = "DutyJet2Group2Tps1Angle5"
        Me.DutyJet2Group2Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle5.TabIndex = 130
        Me.DutyJet2Group2Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.DutyJet2Group2Tps1Angle4.Name = "DutyJet2Group2Tps1Angle4"
        Me.DutyJet2Group2Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle4.TabIndex = 129
        Me.DutyJet2Group2Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.DutyJet2Group2Tps1Angle3.Name = "DutyJet2Group2Tps1Angle3"
        Me.DutyJet2Group2Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle3.TabIndex = 128
        Me.DutyJet2Group2Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.DutyJet2Group2Tps1Angle2.Name = "DutyJet2Group2Tps1Angle2"
        Me.DutyJet2Group2Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle2.TabIndex = 127
        Me.DutyJet2Group2Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.DutyJet2Group2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm6.Name = "DutyJet2Group2Rpm6"
        Me.DutyJet2Group2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm6.TabIndex = 111
        Me.DutyJet2Group2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm6.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        Me.DutyJet2Group2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.DutyJet2Group2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm1.Name = "DutyJet2Group2Rpm1"
        Me.DutyJet2Group2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm1.TabIndex = 106
        Me.DutyJet2Group2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.DutyJet2Group2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.DutyJet2Group2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm2.Name = "DutyJet2Group2Rpm2"
        Me.DutyJet2Group2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm2.TabIndex = 107
        Me.DutyJet2Group2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm2.Value = New Decimal(New Integer() {8200, 0, 0, 0})
        Me.DutyJet2Group2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.DutyJet2Group2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm3.Name = "DutyJet2Group2Rpm3"
        Me.DutyJet2Group2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm3.TabIndex = 108
        Me.DutyJet2Group2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm3.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        Me.DutyJet2Group2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.DutyJet2Group2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm4.Name = "DutyJet2Group2Rpm4"
        Me.DutyJet2Group2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm4.TabIndex = 109
        Me.DutyJet2Group2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm4.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.DutyJet2Group2Tps1Angle1.Name = "DutyJet2Group2Tps1Angle1"
        Me.DutyJet2Group2Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle1.TabIndex = 126
        Me.DutyJet2Group2Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.DutyJet2Group2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm5.Name = "DutyJet2Group2Rpm5"
        Me.DutyJet2Group2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm5.TabIndex = 110
        Me.DutyJet2Group2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm5.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        Me.DutyJet2Group2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.DutyJet2Group2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm7.Name = "DutyJet2Group2Rpm7"
        Me.DutyJet2Group2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm7.TabIndex = 112
        Me.DutyJet2Group2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm7.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        Me.DutyJet2Group2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.DutyJet2Group2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm8.Name = "DutyJet2Group2Rpm8"
        Me.DutyJet2Group2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm8.TabIndex = 113
        Me.DutyJet2Group2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Rpm8.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label334.Location = New System.Drawing.Point(480, 23)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(40, 13)
        Me.Label334.TabIndex = 123
        Me.Label334.Text = "Point 8"
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label335.Location = New System.Drawing.Point(423, 23)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(40, 13)
        Me.Label335.TabIndex = 122
        Me.Label335.Text = "Point 7"
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label336.Location = New System.Drawing.Point(366, 23)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(40, 13)
        Me.Label336.TabIndex = 121
        Me.Label336.Text = "Point 6"
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label337.Location = New System.Drawing.Point(81, 23)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(40, 13)
        Me.Label337.TabIndex = 116
        Me.Label337.Text = "Point 1"
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label338.Location = New System.Drawing.Point(309, 23)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(40, 13)
        Me.Label338.TabIndex = 120
        Me.Label338.Text = "Point 5"
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label339.Location = New System.Drawing.Point(138, 23)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(40, 13)
        Me.Label339.TabIndex = 117
        Me.Label339.Text = "Point 2"
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label340.Location = New System.Drawing.Point(252, 23)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(40, 13)
        Me.Label340.TabIndex = 119
        Me.Label340.Text = "Point 4"
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label341.Location = New System.Drawing.Point(195, 23)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(40, 13)
        Me.Label341.TabIndex = 118
        Me.Label341.Text = "Point 3"
        Me.GroupBox27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox27.Controls.Add(Me.Label321)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle10)
        Me.GroupBox27.Controls.Add(Me.Label322)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle9)
        Me.GroupBox27.Controls.Add(Me.Label323)
        Me.GroupBox27.Controls.Add(Me.Label324)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle10)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle9)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle10)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle9)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm9)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm10)
        Me.GroupBox27.Controls.Add(Me.Label354)
        Me.GroupBox27.Controls.Add(Me.Label355)
        Me.GroupBox27.Controls.Add(Me.Label351)
        Me.GroupBox27.Controls.Add(Me.Label352)
        Me.GroupBox27.Controls.Add(Me.Label353)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle8)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle7)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle6)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle5)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle4)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle3)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle2)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps3Angle1)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle8)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle7)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle6)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle5)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle4)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle3)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle2)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps2Angle1)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle8)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle7)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle6)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle5)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle4)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle3)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle2)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm6)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm1)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm2)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm3)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm4)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Tps1Angle1)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm5)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm7)
        Me.GroupBox27.Controls.Add(Me.DutyJet2Group1Rpm8)
        Me.GroupBox27.Controls.Add(Me.Label358)
        Me.GroupBox27.Controls.Add(Me.Label359)
        Me.GroupBox27.Controls.Add(Me.Label360)
        Me.GroupBox27.Controls.Add(Me.Label361)
        Me.GroupBox27.Controls.Add(Me.Label362)
        Me.GroupBox27.Controls.Add(Me.Label363)
        Me.GroupBox27.Controls.Add(Me.Label364)
        Me.GroupBox27.Controls.Add(Me.Label365)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 62)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(700, 156)
        Me.GroupBox27.TabIndex = 50
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Gear Group 1"
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label321.Location = New System.Drawing.Point(658, 119)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(16, 13)
        Me.Label321.TabIndex = 158
        Me.Label321.Text = "%"
        Me.DutyJet2Group1Tps3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle10.Location = New System.Drawing.Point(597, 117)
        Me.DutyJet2Group1Tps3Angle10.Name = "DutyJet2Group1Tps3Angle10"
        Me.DutyJet2Group1Tps3Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle10.TabIndex = 164
        Me.DutyJet2Group1Tps3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label322.Location = New System.Drawing.Point(658, 93)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(16, 13)
        Me.Label322.TabIndex = 157
        Me.Label322.Text = "%"
        Me.DutyJet2Group1Tps3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle9.Location = New System.Drawing.Point(540, 117)
        Me.DutyJet2Group1Tps3Angle9.Name = "DutyJet2Group1Tps3Angle9"
        Me.DutyJet2Group1Tps3Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle9.TabIndex = 163
        Me.DutyJet2Group1Tps3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label323.Location = New System.Drawing.Point(658, 41)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(34, 13)
        Me.Label323.TabIndex = 155
        Me.Label323.Text = "RPM"
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label324.Location = New System.Drawing.Point(658, 67)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(16, 13)
        Me.Label324.TabIndex = 156
        Me.Label324.Text = "%"
        Me.DutyJet2Group1Tps2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle10.Location = New System.Drawing.Point(597, 91)
        Me.DutyJet2Group1Tps2Angle10.Name = "DutyJet2Group1Tps2Angle10"
        Me.DutyJet2Group1Tps2Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle10.TabIndex = 162
        Me.DutyJet2Group1Tps2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle9.Location = New System.Drawing.Point(540, 91)
        Me.DutyJet2Group1Tps2Angle9.Name = "DutyJet2Group1Tps2Angle9"
        Me.DutyJet2Group1Tps2Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle9.TabIndex = 161
        Me.DutyJet2Group1Tps2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle10.Location = New System.Drawing.Point(597, 65)
        Me.DutyJet2Group1Tps1Angle10.Name = "DutyJet2Group1Tps1Angle10"
        Me.DutyJet2Group1Tps1Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle10.TabIndex = 160
        Me.DutyJet2Group1Tps1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle9.Location = New System.Drawing.Point(540, 65)
        Me.DutyJet2Group1Tps1Angle9.Name = "DutyJet2Group1Tps1Angle9"
        Me.DutyJet2Group1Tps1Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle9.TabIndex = 159
        Me.DutyJet2Group1Tps1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm9.Location = New System.Drawing.Point(540, 39)
        Me.DutyJet2Group1Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm9.Name = "DutyJet2Group1Rpm9"
        Me.DutyJet2Group1Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm9.TabIndex = 155
        Me.DutyJet2Group1Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm9.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        Me.DutyJet2Group1Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm10.Location = New System.Drawing.Point(597, 39)
        Me.DutyJet2Group1Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm10.Name = "DutyJet2Group1Rpm10"
        Me.DutyJet2Group1Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm10.TabIndex = 156
        Me.DutyJet2Group1Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm10.Value = New Decimal(New Integer() {14200, 0, 0, 0})
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label354.Location = New System.Drawing.Point(594, 23)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(46, 13)
        Me.Label354.TabIndex = 158
        Me.Label354.Text = "Point 10"
        Me.Label355.AutoSize = True
    End Sub


End Class
