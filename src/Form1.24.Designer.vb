Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Me.NumericUpDown537.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown537.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Name = "NumericUpDown537"
        Me.NumericUpDown537.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown537.TabIndex = 106
        Me.NumericUpDown537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown537.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown538.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown538.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown538.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Name = "NumericUpDown538"
        Me.NumericUpDown538.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown538.TabIndex = 107
        Me.NumericUpDown538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown538.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.NumericUpDown539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown539.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown539.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown539.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Name = "NumericUpDown539"
        Me.NumericUpDown539.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown539.TabIndex = 108
        Me.NumericUpDown539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown539.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown540.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown540.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown540.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Name = "NumericUpDown540"
        Me.NumericUpDown540.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown540.TabIndex = 109
        Me.NumericUpDown540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown540.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown541.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown541.Name = "NumericUpDown541"
        Me.NumericUpDown541.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown541.TabIndex = 126
        Me.NumericUpDown541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown542.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown542.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown542.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Name = "NumericUpDown542"
        Me.NumericUpDown542.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown542.TabIndex = 110
        Me.NumericUpDown542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown542.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown543.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown543.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown543.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Name = "NumericUpDown543"
        Me.NumericUpDown543.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown543.TabIndex = 112
        Me.NumericUpDown543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown543.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumericUpDown544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown544.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown544.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown544.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Name = "NumericUpDown544"
        Me.NumericUpDown544.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown544.TabIndex = 113
        Me.NumericUpDown544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown544.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label297.Location = New System.Drawing.Point(508, 23)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(40, 13)
        Me.Label297.TabIndex = 123
        Me.Label297.Text = "Point 8"
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label298.Location = New System.Drawing.Point(447, 23)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 13)
        Me.Label298.TabIndex = 122
        Me.Label298.Text = "Point 7"
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label299.Location = New System.Drawing.Point(386, 23)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 13)
        Me.Label299.TabIndex = 121
        Me.Label299.Text = "Point 6"
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label300.Location = New System.Drawing.Point(81, 23)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 13)
        Me.Label300.TabIndex = 116
        Me.Label300.Text = "Point 1"
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label301.Location = New System.Drawing.Point(325, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(40, 13)
        Me.Label301.TabIndex = 120
        Me.Label301.Text = "Point 5"
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label302.Location = New System.Drawing.Point(142, 23)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(40, 13)
        Me.Label302.TabIndex = 117
        Me.Label302.Text = "Point 2"
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label303.Location = New System.Drawing.Point(264, 23)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(40, 13)
        Me.Label303.TabIndex = 119
        Me.Label303.Text = "Point 4"
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label304.Location = New System.Drawing.Point(203, 23)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 13)
        Me.Label304.TabIndex = 118
        Me.Label304.Text = "Point 3"
        Me.GroupBox24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox24.Controls.Add(Me.Label305)
        Me.GroupBox24.Controls.Add(Me.Label306)
        Me.GroupBox24.Controls.Add(Me.Label307)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown545)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown546)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown547)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown548)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown549)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown550)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown551)
        Me.GroupBox24.Controls.Add(Me.Label308)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown552)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown553)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown554)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown555)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown556)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown557)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown558)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown559)
        Me.GroupBox24.Controls.Add(Me.Label309)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown560)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown561)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown562)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown563)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown564)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown565)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown566)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown567)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown568)
        Me.GroupBox24.Controls.Add(Me.Label310)
        Me.GroupBox24.Controls.Add(Me.Label311)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown569)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown570)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown571)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown572)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown573)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown574)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown575)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown576)
        Me.GroupBox24.Controls.Add(Me.Label312)
        Me.GroupBox24.Controls.Add(Me.Label313)
        Me.GroupBox24.Controls.Add(Me.Label314)
        Me.GroupBox24.Controls.Add(Me.Label315)
        Me.GroupBox24.Controls.Add(Me.Label316)
        Me.GroupBox24.Controls.Add(Me.Label317)
        Me.GroupBox24.Controls.Add(Me.Label318)
        Me.GroupBox24.Controls.Add(Me.Label319)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox24.TabIndex = 50
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Gear Group 1"
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label305.Location = New System.Drawing.Point(6, 119)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(72, 13)
        Me.Label305.TabIndex = 154
        Me.Label305.Text = "TPS 67-100%"
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label306.Location = New System.Drawing.Point(6, 93)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(66, 13)
        Me.Label306.TabIndex = 153
        Me.Label306.Text = "TPS 34-66%"
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label307.Location = New System.Drawing.Point(6, 67)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(60, 13)
        Me.Label307.TabIndex = 152
        Me.Label307.Text = "TPS 0-33%"
        Me.NumericUpDown545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown545.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown545.Name = "NumericUpDown545"
        Me.NumericUpDown545.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown545.TabIndex = 151
        Me.NumericUpDown545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown545.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown546.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown546.Name = "NumericUpDown546"
        Me.NumericUpDown546.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown546.TabIndex = 150
        Me.NumericUpDown546.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown546.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown547.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown547.Name = "NumericUpDown547"
        Me.NumericUpDown547.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown547.TabIndex = 149
        Me.NumericUpDown547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown547.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown548.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown548.Name = "NumericUpDown548"
        Me.NumericUpDown548.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown548.TabIndex = 148
        Me.NumericUpDown548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown549.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown549.Name = "NumericUpDown549"
        Me.NumericUpDown549.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown549.TabIndex = 147
        Me.NumericUpDown549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown550.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown550.Name = "NumericUpDown550"
        Me.NumericUpDown550.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown550.TabIndex = 146
        Me.NumericUpDown550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown551.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown551.Name = "NumericUpDown551"
        Me.NumericUpDown551.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown551.TabIndex = 145
        Me.NumericUpDown551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label308.Location = New System.Drawing.Point(544, 119)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(16, 13)
        Me.Label308.TabIndex = 143
        Me.Label308.Text = "%"
        Me.NumericUpDown552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown552.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown552.Name = "NumericUpDown552"
        Me.NumericUpDown552.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown552.TabIndex = 144
        Me.NumericUpDown552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown553.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown553.Name = "NumericUpDown553"
        Me.NumericUpDown553.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown553.TabIndex = 142
        Me.NumericUpDown553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown553.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown554.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown554.Name = "NumericUpDown554"
        Me.NumericUpDown554.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown554.TabIndex = 141
        Me.NumericUpDown554.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown554.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown555.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown555.Name = "NumericUpDown555"
        Me.NumericUpDown555.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown555.TabIndex = 140
        Me.NumericUpDown555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown555.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown556.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown556.Name = "NumericUpDown556"
        Me.NumericUpDown556.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown556.TabIndex = 139
        Me.NumericUpDown556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown557.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown557.Name = "NumericUpDown557"
        Me.NumericUpDown557.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown557.TabIndex = 138
        Me.NumericUpDown557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown558.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown558.Name = "NumericUpDown558"
        Me.NumericUpDown558.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown558.TabIndex = 137
        Me.NumericUpDown558.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown559.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown559.Name = "NumericUpDown559"
        Me.NumericUpDown559.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown559.TabIndex = 136
        Me.NumericUpDown559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label309.Location = New System.Drawing.Point(544, 93)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(16, 13)
        Me.Label309.TabIndex = 134
        Me.Label309.Text = "%"
        Me.NumericUpDown560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown560.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown560.Name = "NumericUpDown560"
        Me.NumericUpDown560.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown560.TabIndex = 135
        Me.NumericUpDown560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown561.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown561.Name = "NumericUpDown561"
        Me.NumericUpDown561.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown561.TabIndex = 133
        Me.NumericUpDown561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown561.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown562.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown562.Name = "NumericUpDown562"
        Me.NumericUpDown562.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown562.TabIndex = 132
        Me.NumericUpDown562.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown562.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown563.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown563.Name = "NumericUpDown563"
        Me.NumericUpDown563.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown563.TabIndex = 131
        Me.NumericUpDown563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown563.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown564.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown564.Name = "NumericUpDown564"
        Me.NumericUpDown564.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown564.TabIndex = 130
        Me.NumericUpDown564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown565.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown565.Name = "NumericUpDown565"
        Me.NumericUpDown565.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown565.TabIndex = 129
        Me.NumericUpDown565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown566.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown566.Name = "NumericUpDown566"
        Me.NumericUpDown566.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown566.TabIndex = 128
        Me.NumericUpDown566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown567.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown567.Name = "NumericUpDown567"
        Me.NumericUpDown567.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown567.TabIndex = 127
        Me.NumericUpDown567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown568.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown568.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown568.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Name = "NumericUpDown568"
        Me.NumericUpDown568.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown568.TabIndex = 111
        Me.NumericUpDown568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown568.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label310.Location = New System.Drawing.Point(544, 41)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(34, 13)
        Me.Label310.TabIndex = 104
        Me.Label310.Text = "RPM"
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label311.Location = New System.Drawing.Point(544, 67)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(16, 13)
        Me.Label311.TabIndex = 105
        Me.Label311.Text = "%"
        Me.NumericUpDown569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown569.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown569.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown569.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Name = "NumericUpDown569"
        Me.NumericUpDown569.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown569.TabIndex = 106
        Me.NumericUpDown569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown569.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown570.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown570.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown570.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Name = "NumericUpDown570"
        Me.NumericUpDown570.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown570.TabIndex = 107
        Me.NumericUpDown570.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown570.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.NumericUpDown571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown571.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown571.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown571.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Name = "NumericUpDown571"
        Me.NumericUpDown571.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown571.TabIndex = 108
        Me.NumericUpDown571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown571.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown572.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown572.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown572.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Name = "NumericUpDown572"
        Me.NumericUpDown572.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown572.TabIndex = 109
        Me.NumericUpDown572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown572.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown573.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown573.Name = "NumericUpDown573"
        Me.NumericUpDown573.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown573.TabIndex = 126
        Me.NumericUpDown573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown574.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown574.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown574.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Name = "NumericUpDown574"
        Me.NumericUpDown574.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown574.TabIndex = 110
        Me.NumericUpDown574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown575.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown575.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown575.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Name = "NumericUpDown575"
        Me.NumericUpDown575.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown575.TabIndex = 112
        Me.NumericUpDown575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown575.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.NumericUpDown576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown576.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown576.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown576.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Name = "NumericUpDown576"
        Me.NumericUpDown576.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown576.TabIndex = 113
        Me.NumericUpDown576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown576.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(508, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 13)
        Me.Label312.TabIndex = 123
        Me.Label312.Text = "Point 8"
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(447, 23)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 122
        Me.Label313.Text = "Point 7"
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label314.Location = New System.Drawing.Point(386, 23)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 13)
        Me.Label314.TabIndex = 121
        Me.Label314.Text = "Point 6"
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label315.Location = New System.Drawing.Point(81, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 116
        Me.Label315.Text = "Point 1"
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(325, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 13)
        Me.Label316.TabIndex = 120
        Me.Label316.Text = "Point 5"
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(142, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 117
        Me.Label317.Text = "Point 2"
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(264, 23)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 13)
        Me.Label318.TabIndex = 119
        Me.Label318.Text = "Point 4"
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label319.Location = New System.Drawing.Point(203, 23)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 13)
        Me.Label319.TabIndex = 118
        Me.Label319.Text = "Point 3"
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(76, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(78, 13)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Nr. of Points"
        Me.NumericUpDown577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
