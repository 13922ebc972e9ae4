Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'Pv2Group3Rpm6
        '
        Me.Pv2Group3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv2Group3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm6.Name = "Pv2Group3Rpm6"
        Me.Pv2Group3Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm6.TabIndex = 111
        Me.Pv2Group3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label249.Location = New System.Drawing.Point(544, 41)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(34, 13)
        Me.Label249.TabIndex = 104
        Me.Label249.Text = "RPM"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label250.Location = New System.Drawing.Point(544, 67)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(16, 13)
        Me.Label250.TabIndex = 105
        Me.Label250.Text = "%"
        '
        'Pv2Group3Rpm1
        '
        Me.Pv2Group3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv2Group3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm1.Name = "Pv2Group3Rpm1"
        Me.Pv2Group3Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm1.TabIndex = 106
        Me.Pv2Group3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        '
        'Pv2Group3Rpm2
        '
        Me.Pv2Group3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv2Group3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm2.Name = "Pv2Group3Rpm2"
        Me.Pv2Group3Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm2.TabIndex = 107
        Me.Pv2Group3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        '
        'Pv2Group3Rpm3
        '
        Me.Pv2Group3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv2Group3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm3.Name = "Pv2Group3Rpm3"
        Me.Pv2Group3Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm3.TabIndex = 108
        Me.Pv2Group3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'Pv2Group3Rpm4
        '
        Me.Pv2Group3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv2Group3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm4.Name = "Pv2Group3Rpm4"
        Me.Pv2Group3Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm4.TabIndex = 109
        Me.Pv2Group3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle1
        '
        Me.Pv2Group3Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv2Group3Tps1Angle1.Name = "Pv2Group3Tps1Angle1"
        Me.Pv2Group3Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle1.TabIndex = 126
        Me.Pv2Group3Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group3Rpm5
        '
        Me.Pv2Group3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv2Group3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm5.Name = "Pv2Group3Rpm5"
        Me.Pv2Group3Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm5.TabIndex = 110
        Me.Pv2Group3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv2Group3Rpm7
        '
        Me.Pv2Group3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv2Group3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm7.Name = "Pv2Group3Rpm7"
        Me.Pv2Group3Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm7.TabIndex = 112
        Me.Pv2Group3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv2Group3Rpm8
        '
        Me.Pv2Group3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.Pv2Group3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group3Rpm8.Name = "Pv2Group3Rpm8"
        Me.Pv2Group3Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Rpm8.TabIndex = 113
        Me.Pv2Group3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label251.Location = New System.Drawing.Point(480, 23)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(40, 13)
        Me.Label251.TabIndex = 123
        Me.Label251.Text = "Point 8"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label252.Location = New System.Drawing.Point(423, 23)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(40, 13)
        Me.Label252.TabIndex = 122
        Me.Label252.Text = "Point 7"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label253.Location = New System.Drawing.Point(366, 23)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(40, 13)
        Me.Label253.TabIndex = 121
        Me.Label253.Text = "Point 6"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label254.Location = New System.Drawing.Point(81, 23)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(40, 13)
        Me.Label254.TabIndex = 116
        Me.Label254.Text = "Point 1"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label255.Location = New System.Drawing.Point(309, 23)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(40, 13)
        Me.Label255.TabIndex = 120
        Me.Label255.Text = "Point 5"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label256.Location = New System.Drawing.Point(138, 23)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(40, 13)
        Me.Label256.TabIndex = 117
        Me.Label256.Text = "Point 2"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label257.Location = New System.Drawing.Point(252, 23)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(40, 13)
        Me.Label257.TabIndex = 119
        Me.Label257.Text = "Point 4"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label258.Location = New System.Drawing.Point(195, 23)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(40, 13)
        Me.Label258.TabIndex = 118
        Me.Label258.Text = "Point 3"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox20.Controls.Add(Me.Label259)
        Me.GroupBox20.Controls.Add(Me.Label260)
        Me.GroupBox20.Controls.Add(Me.Label261)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle8)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle7)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle6)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle5)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle4)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle3)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle2)
        Me.GroupBox20.Controls.Add(Me.Label262)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps3Angle1)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle8)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle7)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle6)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle5)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle4)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle3)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle2)
        Me.GroupBox20.Controls.Add(Me.Label263)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps2Angle1)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle8)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle7)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle6)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle5)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle4)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle3)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle2)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm6)
        Me.GroupBox20.Controls.Add(Me.Label264)
        Me.GroupBox20.Controls.Add(Me.Label265)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm1)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm2)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm3)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm4)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Tps1Angle1)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm5)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm7)
        Me.GroupBox20.Controls.Add(Me.Pv2Group1Rpm8)
        Me.GroupBox20.Controls.Add(Me.Label266)
        Me.GroupBox20.Controls.Add(Me.Label267)
        Me.GroupBox20.Controls.Add(Me.Label268)
        Me.GroupBox20.Controls.Add(Me.Label269)
        Me.GroupBox20.Controls.Add(Me.Label270)
        Me.GroupBox20.Controls.Add(Me.Label271)
        Me.GroupBox20.Controls.Add(Me.Label272)
        Me.GroupBox20.Controls.Add(Me.Label273)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox20.TabIndex = 50
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Gear Group 1"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label259.Location = New System.Drawing.Point(6, 119)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(72, 13)
        Me.Label259.TabIndex = 154
        Me.Label259.Text = "TPS 67-100%"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label260.Location = New System.Drawing.Point(6, 93)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(66, 13)
        Me.Label260.TabIndex = 153
        Me.Label260.Text = "TPS 34-66%"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label261.Location = New System.Drawing.Point(6, 67)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(60, 13)
        Me.Label261.TabIndex = 152
        Me.Label261.Text = "TPS 0-33%"
        '
        'Pv2Group1Tps3Angle8
        '
        Me.Pv2Group1Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv2Group1Tps3Angle8.Name = "Pv2Group1Tps3Angle8"
        Me.Pv2Group1Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle8.TabIndex = 151
        Me.Pv2Group1Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle7
        '
        Me.Pv2Group1Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv2Group1Tps3Angle7.Name = "Pv2Group1Tps3Angle7"
        Me.Pv2Group1Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle7.TabIndex = 150
        Me.Pv2Group1Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle6
        '
        Me.Pv2Group1Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv2Group1Tps3Angle6.Name = "Pv2Group1Tps3Angle6"
        Me.Pv2Group1Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle6.TabIndex = 149
        Me.Pv2Group1Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle5
        '
        Me.Pv2Group1Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv2Group1Tps3Angle5.Name = "Pv2Group1Tps3Angle5"
        Me.Pv2Group1Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle5.TabIndex = 148
        Me.Pv2Group1Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle4
        '
        Me.Pv2Group1Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv2Group1Tps3Angle4.Name = "Pv2Group1Tps3Angle4"
        Me.Pv2Group1Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle4.TabIndex = 147
        Me.Pv2Group1Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle3
        '
        Me.Pv2Group1Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv2Group1Tps3Angle3.Name = "Pv2Group1Tps3Angle3"
        Me.Pv2Group1Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle3.TabIndex = 146
        Me.Pv2Group1Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group1Tps3Angle2
        '
        Me.Pv2Group1Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv2Group1Tps3Angle2.Name = "Pv2Group1Tps3Angle2"
        Me.Pv2Group1Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle2.TabIndex = 145
        Me.Pv2Group1Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label262.Location = New System.Drawing.Point(544, 119)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(16, 13)
        Me.Label262.TabIndex = 143
        Me.Label262.Text = "%"
        '
        'Pv2Group1Tps3Angle1
        '
        Me.Pv2Group1Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv2Group1Tps3Angle1.Name = "Pv2Group1Tps3Angle1"
        Me.Pv2Group1Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps3Angle1.TabIndex = 144
        Me.Pv2Group1Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group1Tps2Angle8
        '
        Me.Pv2Group1Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv2Group1Tps2Angle8.Name = "Pv2Group1Tps2Angle8"
        Me.Pv2Group1Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle8.TabIndex = 142
        Me.Pv2Group1Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle7
        '
        Me.Pv2Group1Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv2Group1Tps2Angle7.Name = "Pv2Group1Tps2Angle7"
        Me.Pv2Group1Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle7.TabIndex = 141
        Me.Pv2Group1Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle6
        '
        Me.Pv2Group1Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv2Group1Tps2Angle6.Name = "Pv2Group1Tps2Angle6"
        Me.Pv2Group1Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle6.TabIndex = 140
        Me.Pv2Group1Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle5
        '
        Me.Pv2Group1Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv2Group1Tps2Angle5.Name = "Pv2Group1Tps2Angle5"
        Me.Pv2Group1Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle5.TabIndex = 139
        Me.Pv2Group1Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle4
        '
        Me.Pv2Group1Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv2Group1Tps2Angle4.Name = "Pv2Group1Tps2Angle4"
        Me.Pv2Group1Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle4.TabIndex = 138
        Me.Pv2Group1Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle3
        '
        Me.Pv2Group1Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv2Group1Tps2Angle3.Name = "Pv2Group1Tps2Angle3"
        Me.Pv2Group1Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle3.TabIndex = 137
        Me.Pv2Group1Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group1Tps2Angle2
        '
        Me.Pv2Group1Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv2Group1Tps2Angle2.Name = "Pv2Group1Tps2Angle2"
        Me.Pv2Group1Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle2.TabIndex = 136
        Me.Pv2Group1Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label263.Location = New System.Drawing.Point(544, 93)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(16, 13)
        Me.Label263.TabIndex = 134
        Me.Label263.Text = "%"
        '
        'Pv2Group1Tps2Angle1
        '
        Me.Pv2Group1Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv2Group1Tps2Angle1.Name = "Pv2Group1Tps2Angle1"
        Me.Pv2Group1Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps2Angle1.TabIndex = 135
        Me.Pv2Group1Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group1Tps1Angle8
        '
        Me.Pv2Group1Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv2Group1Tps1Angle8.Name = "Pv2Group1Tps1Angle8"
        Me.Pv2Group1Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle8.TabIndex = 133
        Me.Pv2Group1Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle7
        '
        Me.Pv2Group1Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv2Group1Tps1Angle7.Name = "Pv2Group1Tps1Angle7"
        Me.Pv2Group1Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle7.TabIndex = 132
        Me.Pv2Group1Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle6
        '
        Me.Pv2Group1Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv2Group1Tps1Angle6.Name = "Pv2Group1Tps1Angle6"
        Me.Pv2Group1Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle6.TabIndex = 131
        Me.Pv2Group1Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle5
        '
        Me.Pv2Group1Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv2Group1Tps1Angle5.Name = "Pv2Group1Tps1Angle5"
        Me.Pv2Group1Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle5.TabIndex = 130
        Me.Pv2Group1Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle4
        '
        Me.Pv2Group1Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv2Group1Tps1Angle4.Name = "Pv2Group1Tps1Angle4"
        Me.Pv2Group1Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle4.TabIndex = 129
        Me.Pv2Group1Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle3
        '
        Me.Pv2Group1Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv2Group1Tps1Angle3.Name = "Pv2Group1Tps1Angle3"
        Me.Pv2Group1Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle3.TabIndex = 128
        Me.Pv2Group1Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle2
        '
        Me.Pv2Group1Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv2Group1Tps1Angle2.Name = "Pv2Group1Tps1Angle2"
        Me.Pv2Group1Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle2.TabIndex = 127
        Me.Pv2Group1Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Pv2Group1Rpm6
        '
        Me.Pv2Group1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv2Group1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm6.Name = "Pv2Group1Rpm6"
        Me.Pv2Group1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm6.TabIndex = 111
        Me.Pv2Group1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label264.Location = New System.Drawing.Point(544, 41)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(34, 13)
        Me.Label264.TabIndex = 104
        Me.Label264.Text = "RPM"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label265.Location = New System.Drawing.Point(544, 67)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(16, 13)
        Me.Label265.TabIndex = 105
        Me.Label265.Text = "%"
        '
        'Pv2Group1Rpm1
        '
        Me.Pv2Group1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv2Group1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm1.Name = "Pv2Group1Rpm1"
        Me.Pv2Group1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm1.TabIndex = 106
        Me.Pv2Group1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        '
        'Pv2Group1Rpm2
        '
        Me.Pv2Group1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv2Group1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm2.Name = "Pv2Group1Rpm2"
        Me.Pv2Group1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm2.TabIndex = 107
        Me.Pv2Group1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        '
        'Pv2Group1Rpm3
        '
        Me.Pv2Group1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv2Group1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm3.Name = "Pv2Group1Rpm3"
        Me.Pv2Group1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm3.TabIndex = 108
        Me.Pv2Group1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'Pv2Group1Rpm4
        '
        Me.Pv2Group1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv2Group1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm4.Name = "Pv2Group1Rpm4"
        Me.Pv2Group1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm4.TabIndex = 109
        Me.Pv2Group1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        '
        'Pv2Group1Tps1Angle1
        '
        Me.Pv2Group1Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv2Group1Tps1Angle1.Name = "Pv2Group1Tps1Angle1"
        Me.Pv2Group1Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Tps1Angle1.TabIndex = 126
        Me.Pv2Group1Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group1Rpm5
        '
        Me.Pv2Group1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv2Group1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm5.Name = "Pv2Group1Rpm5"
        Me.Pv2Group1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm5.TabIndex = 110
        Me.Pv2Group1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv2Group1Rpm7
        '
        Me.Pv2Group1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv2Group1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm7.Name = "Pv2Group1Rpm7"
        Me.Pv2Group1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm7.TabIndex = 112
        Me.Pv2Group1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv2Group1Rpm8
        '
        Me.Pv2Group1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm8.Location = New System.Drawing.Point(483, 39)
    End Sub

End Class
