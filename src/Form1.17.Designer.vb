Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "TPS 34-66%"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "TPS 0-33%"
        Me.Pv1Group3Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv1Group3Tps3Angle8.Name = "Pv1Group3Tps3Angle8"
        Me.Pv1Group3Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle8.TabIndex = 151
        Me.Pv1Group3Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv1Group3Tps3Angle7.Name = "Pv1Group3Tps3Angle7"
        Me.Pv1Group3Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle7.TabIndex = 150
        Me.Pv1Group3Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv1Group3Tps3Angle6.Name = "Pv1Group3Tps3Angle6"
        Me.Pv1Group3Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle6.TabIndex = 149
        Me.Pv1Group3Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv1Group3Tps3Angle5.Name = "Pv1Group3Tps3Angle5"
        Me.Pv1Group3Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle5.TabIndex = 148
        Me.Pv1Group3Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv1Group3Tps3Angle4.Name = "Pv1Group3Tps3Angle4"
        Me.Pv1Group3Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle4.TabIndex = 147
        Me.Pv1Group3Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        Me.Pv1Group3Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv1Group3Tps3Angle3.Name = "Pv1Group3Tps3Angle3"
        Me.Pv1Group3Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle3.TabIndex = 146
        Me.Pv1Group3Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group3Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv1Group3Tps3Angle2.Name = "Pv1Group3Tps3Angle2"
        Me.Pv1Group3Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle2.TabIndex = 145
        Me.Pv1Group3Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(544, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "%"
        Me.Pv1Group3Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv1Group3Tps3Angle1.Name = "Pv1Group3Tps3Angle1"
        Me.Pv1Group3Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps3Angle1.TabIndex = 144
        Me.Pv1Group3Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv1Group3Tps2Angle8.Name = "Pv1Group3Tps2Angle8"
        Me.Pv1Group3Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle8.TabIndex = 142
        Me.Pv1Group3Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv1Group3Tps2Angle7.Name = "Pv1Group3Tps2Angle7"
        Me.Pv1Group3Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle7.TabIndex = 141
        Me.Pv1Group3Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv1Group3Tps2Angle6.Name = "Pv1Group3Tps2Angle6"
        Me.Pv1Group3Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle6.TabIndex = 140
        Me.Pv1Group3Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv1Group3Tps2Angle5.Name = "Pv1Group3Tps2Angle5"
        Me.Pv1Group3Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle5.TabIndex = 139
        Me.Pv1Group3Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv1Group3Tps2Angle4.Name = "Pv1Group3Tps2Angle4"
        Me.Pv1Group3Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle4.TabIndex = 138
        Me.Pv1Group3Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        Me.Pv1Group3Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv1Group3Tps2Angle3.Name = "Pv1Group3Tps2Angle3"
        Me.Pv1Group3Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle3.TabIndex = 137
        Me.Pv1Group3Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group3Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv1Group3Tps2Angle2.Name = "Pv1Group3Tps2Angle2"
        Me.Pv1Group3Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle2.TabIndex = 136
        Me.Pv1Group3Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(544, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 134
        Me.Label5.Text = "%"
        Me.Pv1Group3Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv1Group3Tps2Angle1.Name = "Pv1Group3Tps2Angle1"
        Me.Pv1Group3Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps2Angle1.TabIndex = 135
        Me.Pv1Group3Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv1Group3Tps1Angle8.Name = "Pv1Group3Tps1Angle8"
        Me.Pv1Group3Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle8.TabIndex = 133
        Me.Pv1Group3Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv1Group3Tps1Angle7.Name = "Pv1Group3Tps1Angle7"
        Me.Pv1Group3Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle7.TabIndex = 132
        Me.Pv1Group3Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv1Group3Tps1Angle6.Name = "Pv1Group3Tps1Angle6"
        Me.Pv1Group3Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle6.TabIndex = 131
        Me.Pv1Group3Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv1Group3Tps1Angle5.Name = "Pv1Group3Tps1Angle5"
        Me.Pv1Group3Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle5.TabIndex = 130
        Me.Pv1Group3Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv1Group3Tps1Angle4.Name = "Pv1Group3Tps1Angle4"
        Me.Pv1Group3Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle4.TabIndex = 129
        Me.Pv1Group3Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        Me.Pv1Group3Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv1Group3Tps1Angle3.Name = "Pv1Group3Tps1Angle3"
        Me.Pv1Group3Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle3.TabIndex = 128
        Me.Pv1Group3Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group3Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv1Group3Tps1Angle2.Name = "Pv1Group3Tps1Angle2"
        Me.Pv1Group3Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle2.TabIndex = 127
        Me.Pv1Group3Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Pv1Group3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv1Group3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm6.Name = "Pv1Group3Rpm6"
        Me.Pv1Group3Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm6.TabIndex = 111
        Me.Pv1Group3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(544, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "RPM"
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(544, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "%"
        Me.Pv1Group3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv1Group3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm1.Name = "Pv1Group3Rpm1"
        Me.Pv1Group3Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm1.TabIndex = 106
        Me.Pv1Group3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        Me.Pv1Group3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv1Group3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm2.Name = "Pv1Group3Rpm2"
        Me.Pv1Group3Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm2.TabIndex = 107
        Me.Pv1Group3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        Me.Pv1Group3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv1Group3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm3.Name = "Pv1Group3Rpm3"
        Me.Pv1Group3Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm3.TabIndex = 108
        Me.Pv1Group3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        Me.Pv1Group3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv1Group3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm4.Name = "Pv1Group3Rpm4"
        Me.Pv1Group3Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm4.TabIndex = 109
        Me.Pv1Group3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        Me.Pv1Group3Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv1Group3Tps1Angle1.Name = "Pv1Group3Tps1Angle1"
        Me.Pv1Group3Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Tps1Angle1.TabIndex = 126
        Me.Pv1Group3Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv1Group3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm5.Name = "Pv1Group3Rpm5"
        Me.Pv1Group3Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm5.TabIndex = 110
        Me.Pv1Group3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.Pv1Group3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv1Group3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm7.Name = "Pv1Group3Rpm7"
        Me.Pv1Group3Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm7.TabIndex = 112
        Me.Pv1Group3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        Me.Pv1Group3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.Pv1Group3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group3Rpm8.Name = "Pv1Group3Rpm8"
        Me.Pv1Group3Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group3Rpm8.TabIndex = 113
        Me.Pv1Group3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group3Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(480, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Point 8"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(423, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Point 7"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(366, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 121
        Me.Label10.Text = "Point 6"
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(81, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 116
        Me.Label11.Text = "Point 1"
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(309, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "Point 5"
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(138, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 117
        Me.Label14.Text = "Point 2"
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(252, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 13)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Point 4"
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(195, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 13)
        Me.Label41.TabIndex = 118
        Me.Label41.Text = "Point 3"
        Me.GroupBox18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox18.Controls.Add(Me.Label75)
        Me.GroupBox18.Controls.Add(Me.Label76)
        Me.GroupBox18.Controls.Add(Me.Label77)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle8)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle7)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle6)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle5)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle4)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle3)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle2)
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps3Angle1)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle8)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle7)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle6)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle5)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle4)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle3)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle2)
        Me.GroupBox18.Controls.Add(Me.Label79)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps2Angle1)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle8)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle7)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle6)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle5)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle4)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle3)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle2)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm6)
        Me.GroupBox18.Controls.Add(Me.Label81)
        Me.GroupBox18.Controls.Add(Me.Label238)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm1)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm2)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm3)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm4)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Tps1Angle1)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm5)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm7)
        Me.GroupBox18.Controls.Add(Me.Pv1Group1Rpm8)
        Me.GroupBox18.Controls.Add(Me.Label239)
        Me.GroupBox18.Controls.Add(Me.Label240)
        Me.GroupBox18.Controls.Add(Me.Label241)
        Me.GroupBox18.Controls.Add(Me.Label242)
        Me.GroupBox18.Controls.Add(Me.Label243)
        Me.GroupBox18.Controls.Add(Me.Label244)
        Me.GroupBox18.Controls.Add(Me.Label245)
        Me.GroupBox18.Controls.Add(Me.Label246)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox18.TabIndex = 50
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Gear Group 1"
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 119)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 13)
        Me.Label75.TabIndex = 154
        Me.Label75.Text = "TPS 67-100%"
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.Location = New System.Drawing.Point(6, 93)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(66, 13)
        Me.Label76.TabIndex = 153
        Me.Label76.Text = "TPS 34-66%"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(60, 13)
        Me.Label77.TabIndex = 152
        Me.Label77.Text = "TPS 0-33%"
        Me.Pv1Group1Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv1Group1Tps3Angle8.Name = "Pv1Group1Tps3Angle8"
        Me.Pv1Group1Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle8.TabIndex = 151
        Me.Pv1Group1Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv1Group1Tps3Angle7.Name = "Pv1Group1Tps3Angle7"
        Me.Pv1Group1Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle7.TabIndex = 150
        Me.Pv1Group1Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv1Group1Tps3Angle6.Name = "Pv1Group1Tps3Angle6"
        Me.Pv1Group1Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle6.TabIndex = 149
        Me.Pv1Group1Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv1Group1Tps3Angle5.Name = "Pv1Group1Tps3Angle5"
        Me.Pv1Group1Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle5.TabIndex = 148
        Me.Pv1Group1Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv1Group1Tps3Angle4.Name = "Pv1Group1Tps3Angle4"
        Me.Pv1Group1Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle4.TabIndex = 147
        Me.Pv1Group1Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv1Group1Tps3Angle3.Name = "Pv1Group1Tps3Angle3"
        Me.Pv1Group1Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle3.TabIndex = 146
        Me.Pv1Group1Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv1Group1Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv1Group1Tps3Angle2.Name = "Pv1Group1Tps3Angle2"
        Me.Pv1Group1Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle2.TabIndex = 145
        Me.Pv1Group1Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(544, 119)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 13)
        Me.Label78.TabIndex = 143
        Me.Label78.Text = "%"
        Me.Pv1Group1Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv1Group1Tps3Angle1.Name = "Pv1Group1Tps3Angle1"
        Me.Pv1Group1Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps3Angle1.TabIndex = 144
        Me.Pv1Group1Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv1Group1Tps2Angle8.Name = "Pv1Group1Tps2Angle8"
        Me.Pv1Group1Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle8.TabIndex = 142
        Me.Pv1Group1Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv1Group1Tps2Angle7.Name = "Pv1Group1Tps2Angle7"
        Me.Pv1Group1Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle7.TabIndex = 141
        Me.Pv1Group1Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv1Group1Tps2Angle6.Name = "Pv1Group1Tps2Angle6"
        Me.Pv1Group1Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle6.TabIndex = 140
        Me.Pv1Group1Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv1Group1Tps2Angle5.Name = "Pv1Group1Tps2Angle5"
        Me.Pv1Group1Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle5.TabIndex = 139
        Me.Pv1Group1Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv1Group1Tps2Angle4.Name = "Pv1Group1Tps2Angle4"
        Me.Pv1Group1Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle4.TabIndex = 138
        Me.Pv1Group1Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group1Tps2Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group1Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group1Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv1Group1Tps2Angle3.Name = "Pv1Group1Tps2Angle3"
        Me.Pv1Group1Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group1Tps2Angle3.TabIndex = 137
        Me.Pv1Group1Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

    End Sub

End Class
