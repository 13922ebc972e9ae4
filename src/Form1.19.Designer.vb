Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.DutyJet2Group3Tps1Angle9.TabIndex = 159
        Me.DutyJet2Group3Tps1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle9.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group3Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm9.Location = New System.Drawing.Point(540, 39)
        Me.DutyJet2Group3Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm9.Name = "DutyJet2Group3Rpm9"
        Me.DutyJet2Group3Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm9.TabIndex = 155
        Me.DutyJet2Group3Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm9.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        Me.DutyJet2Group3Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm10.Location = New System.Drawing.Point(597, 39)
        Me.DutyJet2Group3Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm10.Name = "DutyJet2Group3Rpm10"
        Me.DutyJet2Group3Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm10.TabIndex = 156
        Me.DutyJet2Group3Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm10.Value = New Decimal(New Integer() {14200, 0, 0, 0})
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label346.Location = New System.Drawing.Point(594, 23)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(46, 13)
        Me.Label346.TabIndex = 158
        Me.Label346.Text = "Point 10"
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label347.Location = New System.Drawing.Point(537, 23)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(40, 13)
        Me.Label347.TabIndex = 157
        Me.Label347.Text = "Point 9"
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label348.Location = New System.Drawing.Point(6, 119)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(72, 13)
        Me.Label348.TabIndex = 154
        Me.Label348.Text = "TPS 67-100%"
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label349.Location = New System.Drawing.Point(6, 93)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(66, 13)
        Me.Label349.TabIndex = 153
        Me.Label349.Text = "TPS 34-66%"
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label350.Location = New System.Drawing.Point(6, 67)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(60, 13)
        Me.Label350.TabIndex = 152
        Me.Label350.Text = "TPS 0-33%"
        Me.DutyJet2Group3Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.DutyJet2Group3Tps3Angle8.Name = "DutyJet2Group3Tps3Angle8"
        Me.DutyJet2Group3Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle8.TabIndex = 151
        Me.DutyJet2Group3Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.DutyJet2Group3Tps3Angle7.Name = "DutyJet2Group3Tps3Angle7"
        Me.DutyJet2Group3Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle7.TabIndex = 150
        Me.DutyJet2Group3Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.DutyJet2Group3Tps3Angle6.Name = "DutyJet2Group3Tps3Angle6"
        Me.DutyJet2Group3Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle6.TabIndex = 149
        Me.DutyJet2Group3Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.DutyJet2Group3Tps3Angle5.Name = "DutyJet2Group3Tps3Angle5"
        Me.DutyJet2Group3Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle5.TabIndex = 148
        Me.DutyJet2Group3Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.DutyJet2Group3Tps3Angle4.Name = "DutyJet2Group3Tps3Angle4"
        Me.DutyJet2Group3Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle4.TabIndex = 147
        Me.DutyJet2Group3Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.DutyJet2Group3Tps3Angle3.Name = "DutyJet2Group3Tps3Angle3"
        Me.DutyJet2Group3Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle3.TabIndex = 146
        Me.DutyJet2Group3Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.DutyJet2Group3Tps3Angle2.Name = "DutyJet2Group3Tps3Angle2"
        Me.DutyJet2Group3Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle2.TabIndex = 145
        Me.DutyJet2Group3Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps3Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.DutyJet2Group3Tps3Angle1.Name = "DutyJet2Group3Tps3Angle1"
        Me.DutyJet2Group3Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps3Angle1.TabIndex = 144
        Me.DutyJet2Group3Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.DutyJet2Group3Tps2Angle8.Name = "DutyJet2Group3Tps2Angle8"
        Me.DutyJet2Group3Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle8.TabIndex = 142
        Me.DutyJet2Group3Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.DutyJet2Group3Tps2Angle7.Name = "DutyJet2Group3Tps2Angle7"
        Me.DutyJet2Group3Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle7.TabIndex = 141
        Me.DutyJet2Group3Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.DutyJet2Group3Tps2Angle6.Name = "DutyJet2Group3Tps2Angle6"
        Me.DutyJet2Group3Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle6.TabIndex = 140
        Me.DutyJet2Group3Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.DutyJet2Group3Tps2Angle5.Name = "DutyJet2Group3Tps2Angle5"
        Me.DutyJet2Group3Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle5.TabIndex = 139
        Me.DutyJet2Group3Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.DutyJet2Group3Tps2Angle4.Name = "DutyJet2Group3Tps2Angle4"
        Me.DutyJet2Group3Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle4.TabIndex = 138
        Me.DutyJet2Group3Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.DutyJet2Group3Tps2Angle3.Name = "DutyJet2Group3Tps2Angle3"
        Me.DutyJet2Group3Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle3.TabIndex = 137
        Me.DutyJet2Group3Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.DutyJet2Group3Tps2Angle2.Name = "DutyJet2Group3Tps2Angle2"
        Me.DutyJet2Group3Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle2.TabIndex = 136
        Me.DutyJet2Group3Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps2Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.DutyJet2Group3Tps2Angle1.Name = "DutyJet2Group3Tps2Angle1"
        Me.DutyJet2Group3Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps2Angle1.TabIndex = 135
        Me.DutyJet2Group3Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.DutyJet2Group3Tps1Angle8.Name = "DutyJet2Group3Tps1Angle8"
        Me.DutyJet2Group3Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle8.TabIndex = 133
        Me.DutyJet2Group3Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle8.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.DutyJet2Group3Tps1Angle7.Name = "DutyJet2Group3Tps1Angle7"
        Me.DutyJet2Group3Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle7.TabIndex = 132
        Me.DutyJet2Group3Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.DutyJet2Group3Tps1Angle6.Name = "DutyJet2Group3Tps1Angle6"
        Me.DutyJet2Group3Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle6.TabIndex = 131
        Me.DutyJet2Group3Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.DutyJet2Group3Tps1Angle5.Name = "DutyJet2Group3Tps1Angle5"
        Me.DutyJet2Group3Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle5.TabIndex = 130
        Me.DutyJet2Group3Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.DutyJet2Group3Tps1Angle4.Name = "DutyJet2Group3Tps1Angle4"
        Me.DutyJet2Group3Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle4.TabIndex = 129
        Me.DutyJet2Group3Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.DutyJet2Group3Tps1Angle3.Name = "DutyJet2Group3Tps1Angle3"
        Me.DutyJet2Group3Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle3.TabIndex = 128
        Me.DutyJet2Group3Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.DutyJet2Group3Tps1Angle2.Name = "DutyJet2Group3Tps1Angle2"
        Me.DutyJet2Group3Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle2.TabIndex = 127
        Me.DutyJet2Group3Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Tps1Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.DutyJet2Group3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm6.Name = "DutyJet2Group3Rpm6"
        Me.DutyJet2Group3Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm6.TabIndex = 111
        Me.DutyJet2Group3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm6.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        Me.DutyJet2Group3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.DutyJet2Group3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm1.Name = "DutyJet2Group3Rpm1"
        Me.DutyJet2Group3Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm1.TabIndex = 106
        Me.DutyJet2Group3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.DutyJet2Group3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.DutyJet2Group3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm2.Name = "DutyJet2Group3Rpm2"
        Me.DutyJet2Group3Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm2.TabIndex = 107
        Me.DutyJet2Group3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm2.Value = New Decimal(New Integer() {8200, 0, 0, 0})
        Me.DutyJet2Group3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.DutyJet2Group3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm3.Name = "DutyJet2Group3Rpm3"
        Me.DutyJet2Group3Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm3.TabIndex = 108
        Me.DutyJet2Group3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm3.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        Me.DutyJet2Group3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.DutyJet2Group3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm4.Name = "DutyJet2Group3Rpm4"
        Me.DutyJet2Group3Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm4.TabIndex = 109
        Me.DutyJet2Group3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm4.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.DutyJet2Group3Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.DutyJet2Group3Tps1Angle1.Name = "DutyJet2Group3Tps1Angle1"
        Me.DutyJet2Group3Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Tps1Angle1.TabIndex = 126
        Me.DutyJet2Group3Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.DutyJet2Group3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm5.Name = "DutyJet2Group3Rpm5"
        Me.DutyJet2Group3Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm5.TabIndex = 110
        Me.DutyJet2Group3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm5.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        Me.DutyJet2Group3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.DutyJet2Group3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm7.Name = "DutyJet2Group3Rpm7"
        Me.DutyJet2Group3Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm7.TabIndex = 112
        Me.DutyJet2Group3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm7.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        Me.DutyJet2Group3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.DutyJet2Group3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group3Rpm8.Name = "DutyJet2Group3Rpm8"
        Me.DutyJet2Group3Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group3Rpm8.TabIndex = 113
        Me.DutyJet2Group3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group3Rpm8.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label356.Location = New System.Drawing.Point(480, 23)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(40, 13)
        Me.Label356.TabIndex = 123
        Me.Label356.Text = "Point 8"
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label357.Location = New System.Drawing.Point(423, 23)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(40, 13)
        Me.Label357.TabIndex = 122
        Me.Label357.Text = "Point 7"
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label366.Location = New System.Drawing.Point(366, 23)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(40, 13)
        Me.Label366.TabIndex = 121
        Me.Label366.Text = "Point 6"
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label379.Location = New System.Drawing.Point(81, 23)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(40, 13)
        Me.Label379.TabIndex = 116
        Me.Label379.Text = "Point 1"
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label380.Location = New System.Drawing.Point(309, 23)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(40, 13)
        Me.Label380.TabIndex = 120
        Me.Label380.Text = "Point 5"
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label381.Location = New System.Drawing.Point(138, 23)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(40, 13)
        Me.Label381.TabIndex = 117
        Me.Label381.Text = "Point 2"
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label382.Location = New System.Drawing.Point(252, 23)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(40, 13)
        Me.Label382.TabIndex = 119
        Me.Label382.Text = "Point 4"
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label383.Location = New System.Drawing.Point(195, 23)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(40, 13)
        Me.Label383.TabIndex = 118
        Me.Label383.Text = "Point 3"
        Me.GroupBox25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox25.Controls.Add(Me.Label325)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle10)
        Me.GroupBox25.Controls.Add(Me.Label326)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle9)
        Me.GroupBox25.Controls.Add(Me.Label327)
        Me.GroupBox25.Controls.Add(Me.Label328)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle10)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle9)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle10)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle9)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm9)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm10)
        Me.GroupBox25.Controls.Add(Me.Label329)
        Me.GroupBox25.Controls.Add(Me.Label330)
        Me.GroupBox25.Controls.Add(Me.Label331)
        Me.GroupBox25.Controls.Add(Me.Label332)
        Me.GroupBox25.Controls.Add(Me.Label333)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle8)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle7)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle6)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle5)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle4)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle3)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle2)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps3Angle1)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle8)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle7)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle6)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle5)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle4)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle3)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle2)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps2Angle1)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle8)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle7)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle6)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle5)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle4)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle3)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle2)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm6)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm1)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm2)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm3)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm4)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Tps1Angle1)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm5)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm7)
        Me.GroupBox25.Controls.Add(Me.DutyJet2Group2Rpm8)
        Me.GroupBox25.Controls.Add(Me.Label334)
        Me.GroupBox25.Controls.Add(Me.Label335)
        Me.GroupBox25.Controls.Add(Me.Label336)
        Me.GroupBox25.Controls.Add(Me.Label337)
        Me.GroupBox25.Controls.Add(Me.Label338)
        Me.GroupBox25.Controls.Add(Me.Label339)
        Me.GroupBox25.Controls.Add(Me.Label340)
        Me.GroupBox25.Controls.Add(Me.Label341)
        Me.GroupBox25.Location = New System.Drawing.Point(7, 224)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(700, 156)
        Me.GroupBox25.TabIndex = 165
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Gear Group 2"
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label325.Location = New System.Drawing.Point(658, 119)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(16, 13)
        Me.Label325.TabIndex = 158
        Me.Label325.Text = "%"
        Me.DutyJet2Group2Tps3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle10.Location = New System.Drawing.Point(597, 117)
        Me.DutyJet2Group2Tps3Angle10.Name = "DutyJet2Group2Tps3Angle10"
        Me.DutyJet2Group2Tps3Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle10.TabIndex = 164
        Me.DutyJet2Group2Tps3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label326.Location = New System.Drawing.Point(658, 93)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(16, 13)
        Me.Label326.TabIndex = 157
        Me.Label326.Text = "%"
        Me.DutyJet2Group2Tps3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps3Angle9.Location = New System.Drawing.Point(540, 117)
        Me.DutyJet2Group2Tps3Angle9.Name = "DutyJet2Group2Tps3Angle9"
        Me.DutyJet2Group2Tps3Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps3Angle9.TabIndex = 163
        Me.DutyJet2Group2Tps3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps3Angle9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label327.Location = New System.Drawing.Point(658, 41)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(34, 13)
        Me.Label327.TabIndex = 155
        Me.Label327.Text = "RPM"
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label328.Location = New System.Drawing.Point(658, 67)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(16, 13)
        Me.Label328.TabIndex = 156
        Me.Label328.Text = "%"
        Me.DutyJet2Group2Tps2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle10.Location = New System.Drawing.Point(597, 91)
        Me.DutyJet2Group2Tps2Angle10.Name = "DutyJet2Group2Tps2Angle10"
        Me.DutyJet2Group2Tps2Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle10.TabIndex = 162
        Me.DutyJet2Group2Tps2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps2Angle9.Location = New System.Drawing.Point(540, 91)
        Me.DutyJet2Group2Tps2Angle9.Name = "DutyJet2Group2Tps2Angle9"
        Me.DutyJet2Group2Tps2Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps2Angle9.TabIndex = 161
        Me.DutyJet2Group2Tps2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps2Angle9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.DutyJet2Group2Tps1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle10.Location = New System.Drawing.Point(597, 65)
        Me.DutyJet2Group2Tps1Angle10.Name = "DutyJet2Group2Tps1Angle10"
        Me.DutyJet2Group2Tps1Angle10.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle10.TabIndex = 160
        Me.DutyJet2Group2Tps1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Tps1Angle9.Location = New System.Drawing.Point(540, 65)
        Me.DutyJet2Group2Tps1Angle9.Name = "DutyJet2Group2Tps1Angle9"
        Me.DutyJet2Group2Tps1Angle9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Tps1Angle9.TabIndex = 159
        Me.DutyJet2Group2Tps1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group2Tps1Angle9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.DutyJet2Group2Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group2Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm9.Location = New System.Drawing.Point(540, 39)
        Me.DutyJet2Group2Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group2Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group2Rpm9.Name = "DutyJet2Group2Rpm9"
        Me.DutyJet2Group2Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group2Rpm9.TabIndex = 155
        Me.DutyJet2Group2Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
