Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        '
        'Label355
        '
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label355.Location = New System.Drawing.Point(537, 23)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(40, 13)
        Me.Label355.TabIndex = 157
        Me.Label355.Text = "Point 9"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label351.Location = New System.Drawing.Point(6, 119)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(72, 13)
        Me.Label351.TabIndex = 154
        Me.Label351.Text = "TPS 67-100%"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label352.Location = New System.Drawing.Point(6, 93)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(66, 13)
        Me.Label352.TabIndex = 153
        Me.Label352.Text = "TPS 34-66%"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label353.Location = New System.Drawing.Point(6, 67)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(60, 13)
        Me.Label353.TabIndex = 152
        Me.Label353.Text = "TPS 0-33%"
        '
        'DutyJet2Group1Tps3Angle8
        '
        Me.DutyJet2Group1Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.DutyJet2Group1Tps3Angle8.Name = "DutyJet2Group1Tps3Angle8"
        Me.DutyJet2Group1Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle8.TabIndex = 151
        Me.DutyJet2Group1Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Tps3Angle7
        '
        Me.DutyJet2Group1Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.DutyJet2Group1Tps3Angle7.Name = "DutyJet2Group1Tps3Angle7"
        Me.DutyJet2Group1Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle7.TabIndex = 150
        Me.DutyJet2Group1Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle6
        '
        Me.DutyJet2Group1Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.DutyJet2Group1Tps3Angle6.Name = "DutyJet2Group1Tps3Angle6"
        Me.DutyJet2Group1Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle6.TabIndex = 149
        Me.DutyJet2Group1Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle5
        '
        Me.DutyJet2Group1Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.DutyJet2Group1Tps3Angle5.Name = "DutyJet2Group1Tps3Angle5"
        Me.DutyJet2Group1Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle5.TabIndex = 148
        Me.DutyJet2Group1Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle4
        '
        Me.DutyJet2Group1Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.DutyJet2Group1Tps3Angle4.Name = "DutyJet2Group1Tps3Angle4"
        Me.DutyJet2Group1Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle4.TabIndex = 147
        Me.DutyJet2Group1Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle3
        '
        Me.DutyJet2Group1Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.DutyJet2Group1Tps3Angle3.Name = "DutyJet2Group1Tps3Angle3"
        Me.DutyJet2Group1Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle3.TabIndex = 146
        Me.DutyJet2Group1Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle2
        '
        Me.DutyJet2Group1Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.DutyJet2Group1Tps3Angle2.Name = "DutyJet2Group1Tps3Angle2"
        Me.DutyJet2Group1Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle2.TabIndex = 145
        Me.DutyJet2Group1Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps3Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Tps3Angle1
        '
        Me.DutyJet2Group1Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.DutyJet2Group1Tps3Angle1.Name = "DutyJet2Group1Tps3Angle1"
        Me.DutyJet2Group1Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps3Angle1.TabIndex = 144
        Me.DutyJet2Group1Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Tps2Angle8
        '
        Me.DutyJet2Group1Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.DutyJet2Group1Tps2Angle8.Name = "DutyJet2Group1Tps2Angle8"
        Me.DutyJet2Group1Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle8.TabIndex = 142
        Me.DutyJet2Group1Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Tps2Angle7
        '
        Me.DutyJet2Group1Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.DutyJet2Group1Tps2Angle7.Name = "DutyJet2Group1Tps2Angle7"
        Me.DutyJet2Group1Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle7.TabIndex = 141
        Me.DutyJet2Group1Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle6
        '
        Me.DutyJet2Group1Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.DutyJet2Group1Tps2Angle6.Name = "DutyJet2Group1Tps2Angle6"
        Me.DutyJet2Group1Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle6.TabIndex = 140
        Me.DutyJet2Group1Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle5
        '
        Me.DutyJet2Group1Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.DutyJet2Group1Tps2Angle5.Name = "DutyJet2Group1Tps2Angle5"
        Me.DutyJet2Group1Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle5.TabIndex = 139
        Me.DutyJet2Group1Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle4
        '
        Me.DutyJet2Group1Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.DutyJet2Group1Tps2Angle4.Name = "DutyJet2Group1Tps2Angle4"
        Me.DutyJet2Group1Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle4.TabIndex = 138
        Me.DutyJet2Group1Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle3
        '
        Me.DutyJet2Group1Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.DutyJet2Group1Tps2Angle3.Name = "DutyJet2Group1Tps2Angle3"
        Me.DutyJet2Group1Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle3.TabIndex = 137
        Me.DutyJet2Group1Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle2
        '
        Me.DutyJet2Group1Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.DutyJet2Group1Tps2Angle2.Name = "DutyJet2Group1Tps2Angle2"
        Me.DutyJet2Group1Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle2.TabIndex = 136
        Me.DutyJet2Group1Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps2Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Tps2Angle1
        '
        Me.DutyJet2Group1Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.DutyJet2Group1Tps2Angle1.Name = "DutyJet2Group1Tps2Angle1"
        Me.DutyJet2Group1Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps2Angle1.TabIndex = 135
        Me.DutyJet2Group1Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Tps1Angle8
        '
        Me.DutyJet2Group1Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.DutyJet2Group1Tps1Angle8.Name = "DutyJet2Group1Tps1Angle8"
        Me.DutyJet2Group1Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle8.TabIndex = 133
        Me.DutyJet2Group1Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Tps1Angle7
        '
        Me.DutyJet2Group1Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.DutyJet2Group1Tps1Angle7.Name = "DutyJet2Group1Tps1Angle7"
        Me.DutyJet2Group1Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle7.TabIndex = 132
        Me.DutyJet2Group1Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle7.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle6
        '
        Me.DutyJet2Group1Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.DutyJet2Group1Tps1Angle6.Name = "DutyJet2Group1Tps1Angle6"
        Me.DutyJet2Group1Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle6.TabIndex = 131
        Me.DutyJet2Group1Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle5
        '
        Me.DutyJet2Group1Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.DutyJet2Group1Tps1Angle5.Name = "DutyJet2Group1Tps1Angle5"
        Me.DutyJet2Group1Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle5.TabIndex = 130
        Me.DutyJet2Group1Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle5.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle4
        '
        Me.DutyJet2Group1Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.DutyJet2Group1Tps1Angle4.Name = "DutyJet2Group1Tps1Angle4"
        Me.DutyJet2Group1Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle4.TabIndex = 129
        Me.DutyJet2Group1Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle4.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle3
        '
        Me.DutyJet2Group1Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.DutyJet2Group1Tps1Angle3.Name = "DutyJet2Group1Tps1Angle3"
        Me.DutyJet2Group1Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle3.TabIndex = 128
        Me.DutyJet2Group1Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle2
        '
        Me.DutyJet2Group1Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.DutyJet2Group1Tps1Angle2.Name = "DutyJet2Group1Tps1Angle2"
        Me.DutyJet2Group1Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle2.TabIndex = 127
        Me.DutyJet2Group1Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Tps1Angle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'DutyJet2Group1Rpm6
        '
        Me.DutyJet2Group1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.DutyJet2Group1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm6.Name = "DutyJet2Group1Rpm6"
        Me.DutyJet2Group1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm6.TabIndex = 111
        Me.DutyJet2Group1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm6.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'DutyJet2Group1Rpm1
        '
        Me.DutyJet2Group1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.DutyJet2Group1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm1.Name = "DutyJet2Group1Rpm1"
        Me.DutyJet2Group1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm1.TabIndex = 106
        Me.DutyJet2Group1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'DutyJet2Group1Rpm2
        '
        Me.DutyJet2Group1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.DutyJet2Group1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm2.Name = "DutyJet2Group1Rpm2"
        Me.DutyJet2Group1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm2.TabIndex = 107
        Me.DutyJet2Group1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm2.Value = New Decimal(New Integer() {8200, 0, 0, 0})
        '
        'DutyJet2Group1Rpm3
        '
        Me.DutyJet2Group1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.DutyJet2Group1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm3.Name = "DutyJet2Group1Rpm3"
        Me.DutyJet2Group1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm3.TabIndex = 108
        Me.DutyJet2Group1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm3.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        '
        'DutyJet2Group1Rpm4
        '
        Me.DutyJet2Group1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.DutyJet2Group1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm4.Name = "DutyJet2Group1Rpm4"
        Me.DutyJet2Group1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm4.TabIndex = 109
        Me.DutyJet2Group1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm4.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'DutyJet2Group1Tps1Angle1
        '
        Me.DutyJet2Group1Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.DutyJet2Group1Tps1Angle1.Name = "DutyJet2Group1Tps1Angle1"
        Me.DutyJet2Group1Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Tps1Angle1.TabIndex = 126
        Me.DutyJet2Group1Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DutyJet2Group1Rpm5
        '
        Me.DutyJet2Group1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.DutyJet2Group1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm5.Name = "DutyJet2Group1Rpm5"
        Me.DutyJet2Group1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm5.TabIndex = 110
        Me.DutyJet2Group1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm5.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'DutyJet2Group1Rpm7
        '
        Me.DutyJet2Group1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.DutyJet2Group1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm7.Name = "DutyJet2Group1Rpm7"
        Me.DutyJet2Group1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm7.TabIndex = 112
        Me.DutyJet2Group1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm7.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'DutyJet2Group1Rpm8
        '
        Me.DutyJet2Group1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DutyJet2Group1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.DutyJet2Group1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.DutyJet2Group1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DutyJet2Group1Rpm8.Name = "DutyJet2Group1Rpm8"
        Me.DutyJet2Group1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.DutyJet2Group1Rpm8.TabIndex = 113
        Me.DutyJet2Group1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DutyJet2Group1Rpm8.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label358.Location = New System.Drawing.Point(480, 23)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(40, 13)
        Me.Label358.TabIndex = 123
        Me.Label358.Text = "Point 8"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label359.Location = New System.Drawing.Point(423, 23)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(40, 13)
        Me.Label359.TabIndex = 122
        Me.Label359.Text = "Point 7"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label360.Location = New System.Drawing.Point(366, 23)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(40, 13)
        Me.Label360.TabIndex = 121
        Me.Label360.Text = "Point 6"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label361.Location = New System.Drawing.Point(81, 23)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(40, 13)
        Me.Label361.TabIndex = 116
        Me.Label361.Text = "Point 1"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label362.Location = New System.Drawing.Point(309, 23)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(40, 13)
        Me.Label362.TabIndex = 120
        Me.Label362.Text = "Point 5"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label363.Location = New System.Drawing.Point(138, 23)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(40, 13)
        Me.Label363.TabIndex = 117
        Me.Label363.Text = "Point 2"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label364.Location = New System.Drawing.Point(252, 23)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(40, 13)
        Me.Label364.TabIndex = 119
        Me.Label364.Text = "Point 4"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label365.Location = New System.Drawing.Point(195, 23)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(40, 13)
        Me.Label365.TabIndex = 118
        Me.Label365.Text = "Point 3"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.MapSwitch)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.ShiftLight)
        Me.TabPage2.Controls.Add(Me.GroupBox30)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox29)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1241, 810)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Misc"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'MapSwitch
        '
        Me.MapSwitch.AutoSize = True
        Me.MapSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MapSwitch.Location = New System.Drawing.Point(508, 69)
        Me.MapSwitch.Name = "MapSwitch"
        Me.MapSwitch.Size = New System.Drawing.Size(163, 17)
        Me.MapSwitch.TabIndex = 225
        Me.MapSwitch.Text = "Ign. and PV Map Switch"
        Me.MapSwitch.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(569, 45)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(97, 13)
        Me.Label87.TabIndex = 224
        Me.Label87.Text = "Shift Light [rpm]"
        '
        'ShiftLight
        '
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(508, 43)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(55, 20)
        Me.ShiftLight.TabIndex = 223
        Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftLight.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox30.Controls.Add(Me.ButtonCalibrateTpsClose)
        Me.GroupBox30.Controls.Add(Me.TpsClose)
        Me.GroupBox30.Controls.Add(Me.Label371)
        Me.GroupBox30.Controls.Add(Me.ButtonCalibrateTpsOpen)
        Me.GroupBox30.Controls.Add(Me.TpsOpen)
        Me.GroupBox30.Controls.Add(Me.Label370)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(10, 14)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(461, 88)
        Me.GroupBox30.TabIndex = 222
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Throttle Position Sensor"
        '
        'ButtonCalibrateTpsClose
        '
        Me.ButtonCalibrateTpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsClose.Location = New System.Drawing.Point(7, 24)
        Me.ButtonCalibrateTpsClose.Name = "ButtonCalibrateTpsClose"
        Me.ButtonCalibrateTpsClose.Size = New System.Drawing.Size(60, 20)
        Me.ButtonCalibrateTpsClose.TabIndex = 198
        Me.ButtonCalibrateTpsClose.Text = "Calibrate"
        Me.ButtonCalibrateTpsClose.UseVisualStyleBackColor = True
        '
        'TpsClose
        '
        Me.TpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsClose.Location = New System.Drawing.Point(73, 24)
        Me.TpsClose.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsClose.Name = "TpsClose"
        Me.TpsClose.Size = New System.Drawing.Size(55, 20)
        Me.TpsClose.TabIndex = 194
        Me.TpsClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsClose.Value = New Decimal(New Integer() {230, 0, 0, 0})
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label371.Location = New System.Drawing.Point(134, 26)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(100, 13)
        Me.Label371.TabIndex = 195
        Me.Label371.Text = "TPS closed (0%)"
        '
        'ButtonCalibrateTpsOpen
        '
        Me.ButtonCalibrateTpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsOpen.Location = New System.Drawing.Point(7, 50)
        Me.ButtonCalibrateTpsOpen.Name = "ButtonCalibrateTpsOpen"
        Me.ButtonCalibrateTpsOpen.Size = New System.Drawing.Size(60, 20)
        Me.ButtonCalibrateTpsOpen.TabIndex = 199
        Me.ButtonCalibrateTpsOpen.Text = "Calibrate"
        Me.ButtonCalibrateTpsOpen.UseVisualStyleBackColor = True
        '
        'TpsOpen
        '
        Me.TpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsOpen.Location = New System.Drawing.Point(73, 50)
        Me.TpsOpen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsOpen.Name = "TpsOpen"
        Me.TpsOpen.Size = New System.Drawing.Size(55, 20)
        Me.TpsOpen.TabIndex = 196
        Me.TpsOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsOpen.Value = New Decimal(New Integer() {950, 0, 0, 0})
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label370.Location = New System.Drawing.Point(134, 52)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(119, 13)
        Me.Label370.TabIndex = 197
        Me.Label370.Text = "TPS opened (100%)"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox17.Controls.Add(Me.SmartShift)
        Me.GroupBox17.Controls.Add(Me.Label237)
        Me.GroupBox17.Controls.Add(Me.Label236)
        Me.GroupBox17.Controls.Add(Me.Label235)
        Me.GroupBox17.Controls.Add(Me.Label234)
        Me.GroupBox17.Controls.Add(Me.Label233)
        Me.GroupBox17.Controls.Add(Me.Label232)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear6)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear5)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear4)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear3)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear2)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTimeGear1)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(10, 108)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(461, 109)
        Me.GroupBox17.TabIndex = 222
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Quick Shift"
        '
        'SmartShift
        '
        Me.SmartShift.AutoSize = True
        Me.SmartShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SmartShift.Location = New System.Drawing.Point(6, 71)
        Me.SmartShift.Name = "SmartShift"
        Me.SmartShift.Size = New System.Drawing.Size(88, 17)
        Me.SmartShift.TabIndex = 189
        Me.SmartShift.Text = "Smart Shift"
        Me.SmartShift.UseVisualStyleBackColor = True
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label237.Location = New System.Drawing.Point(316, 24)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(39, 13)
        Me.Label237.TabIndex = 157
        Me.Label237.Text = "Gear 6"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label236.Location = New System.Drawing.Point(255, 24)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(39, 13)
        Me.Label236.TabIndex = 156
        Me.Label236.Text = "Gear 5"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label235.Location = New System.Drawing.Point(194, 24)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(39, 13)
        Me.Label235.TabIndex = 155
        Me.Label235.Text = "Gear 4"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label234.Location = New System.Drawing.Point(133, 24)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(39, 13)
        Me.Label234.TabIndex = 154
        Me.Label234.Text = "Gear 3"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label233.Location = New System.Drawing.Point(72, 24)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(39, 13)
        Me.Label233.TabIndex = 153
        Me.Label233.Text = "Gear 2"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label232.Location = New System.Drawing.Point(11, 24)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(39, 13)
        Me.Label232.TabIndex = 152
        Me.Label232.Text = "Gear 1"
        '
        'ShiftKillTimeGear6
        '
        Me.ShiftKillTimeGear6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTimeGear6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear6.Location = New System.Drawing.Point(311, 40)
        Me.ShiftKillTimeGear6.Name = "ShiftKillTimeGear6"
        Me.ShiftKillTimeGear6.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear6.TabIndex = 151
        Me.ShiftKillTimeGear6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear6.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'ShiftKillTimeGear5
        '
        Me.ShiftKillTimeGear5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTimeGear5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear5.Location = New System.Drawing.Point(250, 40)
        Me.ShiftKillTimeGear5.Name = "ShiftKillTimeGear5"
        Me.ShiftKillTimeGear5.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear5.TabIndex = 150
        Me.ShiftKillTimeGear5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear5.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'ShiftKillTimeGear4
        '
        Me.ShiftKillTimeGear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTimeGear4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear4.Location = New System.Drawing.Point(189, 40)
        Me.ShiftKillTimeGear4.Name = "ShiftKillTimeGear4"
        Me.ShiftKillTimeGear4.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear4.TabIndex = 149
        Me.ShiftKillTimeGear4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear4.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'ShiftKillTimeGear3
        '
        Me.ShiftKillTimeGear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
