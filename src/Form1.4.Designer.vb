Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'Ign2Group3Angle17
        '
        Me.Ign2Group3Angle17.Location = New System.Drawing.Point(742, 57)
        Me.Ign2Group3Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle17.Name = "Ign2Group3Angle17"
        Me.Ign2Group3Angle17.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle17.TabIndex = 172
        Me.Ign2Group3Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle16
        '
        Me.Ign2Group3Angle16.DecimalPlaces = 1
        Me.Ign2Group3Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle16.Location = New System.Drawing.Point(696, 57)
        Me.Ign2Group3Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle16.Name = "Ign2Group3Angle16"
        Me.Ign2Group3Angle16.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle16.TabIndex = 171
        Me.Ign2Group3Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle15
        '
        Me.Ign2Group3Angle15.DecimalPlaces = 1
        Me.Ign2Group3Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle15.Location = New System.Drawing.Point(650, 57)
        Me.Ign2Group3Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle15.Name = "Ign2Group3Angle15"
        Me.Ign2Group3Angle15.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle15.TabIndex = 170
        Me.Ign2Group3Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle14
        '
        Me.Ign2Group3Angle14.DecimalPlaces = 1
        Me.Ign2Group3Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle14.Location = New System.Drawing.Point(604, 57)
        Me.Ign2Group3Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle14.Name = "Ign2Group3Angle14"
        Me.Ign2Group3Angle14.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle14.TabIndex = 169
        Me.Ign2Group3Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle13
        '
        Me.Ign2Group3Angle13.DecimalPlaces = 1
        Me.Ign2Group3Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle13.Location = New System.Drawing.Point(558, 57)
        Me.Ign2Group3Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle13.Name = "Ign2Group3Angle13"
        Me.Ign2Group3Angle13.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle13.TabIndex = 168
        Me.Ign2Group3Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle12
        '
        Me.Ign2Group3Angle12.DecimalPlaces = 1
        Me.Ign2Group3Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle12.Location = New System.Drawing.Point(512, 57)
        Me.Ign2Group3Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle12.Name = "Ign2Group3Angle12"
        Me.Ign2Group3Angle12.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle12.TabIndex = 167
        Me.Ign2Group3Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle11
        '
        Me.Ign2Group3Angle11.DecimalPlaces = 1
        Me.Ign2Group3Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle11.Location = New System.Drawing.Point(466, 57)
        Me.Ign2Group3Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle11.Name = "Ign2Group3Angle11"
        Me.Ign2Group3Angle11.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle11.TabIndex = 166
        Me.Ign2Group3Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label151.Location = New System.Drawing.Point(923, 17)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(38, 12)
        Me.Label151.TabIndex = 161
        Me.Label151.Text = "Point 21"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label152.Location = New System.Drawing.Point(1107, 17)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(38, 12)
        Me.Label152.TabIndex = 165
        Me.Label152.Text = "Point 25"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label153.Location = New System.Drawing.Point(969, 17)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(38, 12)
        Me.Label153.TabIndex = 162
        Me.Label153.Text = "Point 22"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label154.Location = New System.Drawing.Point(1061, 17)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(38, 12)
        Me.Label154.TabIndex = 164
        Me.Label154.Text = "Point 24"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label155.Location = New System.Drawing.Point(1015, 17)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(38, 12)
        Me.Label155.TabIndex = 163
        Me.Label155.Text = "Point 23"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label156.Location = New System.Drawing.Point(877, 17)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(38, 12)
        Me.Label156.TabIndex = 160
        Me.Label156.Text = "Point 20"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label157.Location = New System.Drawing.Point(831, 17)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(38, 12)
        Me.Label157.TabIndex = 159
        Me.Label157.Text = "Point 19"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label158.Location = New System.Drawing.Point(1160, 34)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(34, 13)
        Me.Label158.TabIndex = 104
        Me.Label158.Text = "RPM"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label159.Location = New System.Drawing.Point(785, 17)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(38, 12)
        Me.Label159.TabIndex = 158
        Me.Label159.Text = "Point 18"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label160.Location = New System.Drawing.Point(739, 17)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(38, 12)
        Me.Label160.TabIndex = 157
        Me.Label160.Text = "Point 17"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label161.Location = New System.Drawing.Point(693, 17)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(38, 12)
        Me.Label161.TabIndex = 156
        Me.Label161.Text = "Point 16"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label162.Location = New System.Drawing.Point(463, 17)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(38, 12)
        Me.Label162.TabIndex = 151
        Me.Label162.Text = "Point 11"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label163.Location = New System.Drawing.Point(647, 17)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(38, 12)
        Me.Label163.TabIndex = 155
        Me.Label163.Text = "Point 15"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label164.Location = New System.Drawing.Point(509, 17)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(38, 12)
        Me.Label164.TabIndex = 152
        Me.Label164.Text = "Point 12"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label165.Location = New System.Drawing.Point(601, 17)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(38, 12)
        Me.Label165.TabIndex = 154
        Me.Label165.Text = "Point 14"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label166.Location = New System.Drawing.Point(555, 17)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(38, 12)
        Me.Label166.TabIndex = 153
        Me.Label166.Text = "Point 13"
        '
        'Ign2Group3Rpm21
        '
        Me.Ign2Group3Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm21.Location = New System.Drawing.Point(926, 33)
        Me.Ign2Group3Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm21.Name = "Ign2Group3Rpm21"
        Me.Ign2Group3Rpm21.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm21.TabIndex = 146
        Me.Ign2Group3Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm21.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign2Group3Rpm22
        '
        Me.Ign2Group3Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm22.Location = New System.Drawing.Point(972, 33)
        Me.Ign2Group3Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm22.Name = "Ign2Group3Rpm22"
        Me.Ign2Group3Rpm22.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm22.TabIndex = 147
        Me.Ign2Group3Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign2Group3Rpm23
        '
        Me.Ign2Group3Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm23.Location = New System.Drawing.Point(1018, 33)
        Me.Ign2Group3Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm23.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm23.Name = "Ign2Group3Rpm23"
        Me.Ign2Group3Rpm23.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm23.TabIndex = 148
        Me.Ign2Group3Rpm23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm23.Value = New Decimal(New Integer() {16200, 0, 0, 0})
        '
        'Ign2Group3Rpm24
        '
        Me.Ign2Group3Rpm24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm24.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm24.Location = New System.Drawing.Point(1064, 33)
        Me.Ign2Group3Rpm24.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm24.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm24.Name = "Ign2Group3Rpm24"
        Me.Ign2Group3Rpm24.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm24.TabIndex = 149
        Me.Ign2Group3Rpm24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm24.Value = New Decimal(New Integer() {16300, 0, 0, 0})
        '
        'Ign2Group3Rpm25
        '
        Me.Ign2Group3Rpm25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm25.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm25.Location = New System.Drawing.Point(1110, 33)
        Me.Ign2Group3Rpm25.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm25.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm25.Name = "Ign2Group3Rpm25"
        Me.Ign2Group3Rpm25.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm25.TabIndex = 150
        Me.Ign2Group3Rpm25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm25.Value = New Decimal(New Integer() {16400, 0, 0, 0})
        '
        'Ign2Group3Rpm16
        '
        Me.Ign2Group3Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm16.Location = New System.Drawing.Point(696, 33)
        Me.Ign2Group3Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm16.Name = "Ign2Group3Rpm16"
        Me.Ign2Group3Rpm16.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm16.TabIndex = 141
        Me.Ign2Group3Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm16.Value = New Decimal(New Integer() {15400, 0, 0, 0})
        '
        'Ign2Group3Rpm11
        '
        Me.Ign2Group3Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm11.Location = New System.Drawing.Point(466, 33)
        Me.Ign2Group3Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm11.Name = "Ign2Group3Rpm11"
        Me.Ign2Group3Rpm11.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm11.TabIndex = 136
        Me.Ign2Group3Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm11.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign2Group3Rpm12
        '
        Me.Ign2Group3Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm12.Location = New System.Drawing.Point(512, 33)
        Me.Ign2Group3Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm12.Name = "Ign2Group3Rpm12"
        Me.Ign2Group3Rpm12.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm12.TabIndex = 137
        Me.Ign2Group3Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm12.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'Ign2Group3Rpm13
        '
        Me.Ign2Group3Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm13.Location = New System.Drawing.Point(558, 33)
        Me.Ign2Group3Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm13.Name = "Ign2Group3Rpm13"
        Me.Ign2Group3Rpm13.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm13.TabIndex = 138
        Me.Ign2Group3Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm13.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Ign2Group3Rpm14
        '
        Me.Ign2Group3Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm14.Location = New System.Drawing.Point(604, 33)
        Me.Ign2Group3Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm14.Name = "Ign2Group3Rpm14"
        Me.Ign2Group3Rpm14.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm14.TabIndex = 139
        Me.Ign2Group3Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm14.Value = New Decimal(New Integer() {15200, 0, 0, 0})
        '
        'Ign2Group3Rpm15
        '
        Me.Ign2Group3Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm15.Location = New System.Drawing.Point(650, 33)
        Me.Ign2Group3Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm15.Name = "Ign2Group3Rpm15"
        Me.Ign2Group3Rpm15.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm15.TabIndex = 140
        Me.Ign2Group3Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm15.Value = New Decimal(New Integer() {15300, 0, 0, 0})
        '
        'Ign2Group3Rpm17
        '
        Me.Ign2Group3Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm17.Location = New System.Drawing.Point(742, 33)
        Me.Ign2Group3Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm17.Name = "Ign2Group3Rpm17"
        Me.Ign2Group3Rpm17.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm17.TabIndex = 142
        Me.Ign2Group3Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm17.Value = New Decimal(New Integer() {15500, 0, 0, 0})
        '
        'Ign2Group3Rpm18
        '
        Me.Ign2Group3Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm18.Location = New System.Drawing.Point(788, 33)
        Me.Ign2Group3Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm18.Name = "Ign2Group3Rpm18"
        Me.Ign2Group3Rpm18.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm18.TabIndex = 143
        Me.Ign2Group3Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm18.Value = New Decimal(New Integer() {15600, 0, 0, 0})
        '
        'Ign2Group3Rpm19
        '
        Me.Ign2Group3Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm19.Location = New System.Drawing.Point(834, 33)
        Me.Ign2Group3Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm19.Name = "Ign2Group3Rpm19"
        Me.Ign2Group3Rpm19.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm19.TabIndex = 144
        Me.Ign2Group3Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm19.Value = New Decimal(New Integer() {15700, 0, 0, 0})
        '
        'Ign2Group3Rpm20
        '
        Me.Ign2Group3Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm20.Location = New System.Drawing.Point(880, 33)
        Me.Ign2Group3Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm20.Name = "Ign2Group3Rpm20"
        Me.Ign2Group3Rpm20.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm20.TabIndex = 145
        Me.Ign2Group3Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm20.Value = New Decimal(New Integer() {15800, 0, 0, 0})
        '
        'Ign2Group3Angle10
        '
        Me.Ign2Group3Angle10.DecimalPlaces = 1
        Me.Ign2Group3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle10.Location = New System.Drawing.Point(420, 57)
        Me.Ign2Group3Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle10.Name = "Ign2Group3Angle10"
        Me.Ign2Group3Angle10.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle10.TabIndex = 135
        Me.Ign2Group3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle10.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle9
        '
        Me.Ign2Group3Angle9.DecimalPlaces = 1
        Me.Ign2Group3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle9.Location = New System.Drawing.Point(374, 57)
        Me.Ign2Group3Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle9.Name = "Ign2Group3Angle9"
        Me.Ign2Group3Angle9.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle9.TabIndex = 134
        Me.Ign2Group3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle9.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle8
        '
        Me.Ign2Group3Angle8.DecimalPlaces = 1
        Me.Ign2Group3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle8.Location = New System.Drawing.Point(328, 57)
        Me.Ign2Group3Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle8.Name = "Ign2Group3Angle8"
        Me.Ign2Group3Angle8.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle8.TabIndex = 133
        Me.Ign2Group3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle8.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm6
        '
        Me.Ign2Group3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm6.Location = New System.Drawing.Point(236, 33)
        Me.Ign2Group3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm6.Name = "Ign2Group3Rpm6"
        Me.Ign2Group3Rpm6.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm6.TabIndex = 111
        Me.Ign2Group3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign2Group3Angle7
        '
        Me.Ign2Group3Angle7.DecimalPlaces = 1
        Me.Ign2Group3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle7.Location = New System.Drawing.Point(282, 57)
        Me.Ign2Group3Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle7.Name = "Ign2Group3Angle7"
        Me.Ign2Group3Angle7.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle7.TabIndex = 132
        Me.Ign2Group3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle7.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle6
        '
        Me.Ign2Group3Angle6.DecimalPlaces = 1
        Me.Ign2Group3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle6.Location = New System.Drawing.Point(236, 57)
        Me.Ign2Group3Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle6.Name = "Ign2Group3Angle6"
        Me.Ign2Group3Angle6.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle6.TabIndex = 131
        Me.Ign2Group3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle6.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle5
        '
        Me.Ign2Group3Angle5.DecimalPlaces = 1
        Me.Ign2Group3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle5.Location = New System.Drawing.Point(190, 57)
        Me.Ign2Group3Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle5.Name = "Ign2Group3Angle5"
        Me.Ign2Group3Angle5.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle5.TabIndex = 130
        Me.Ign2Group3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle5.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm1
        '
        Me.Ign2Group3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm1.Location = New System.Drawing.Point(6, 33)
        Me.Ign2Group3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm1.Name = "Ign2Group3Rpm1"
        Me.Ign2Group3Rpm1.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm1.TabIndex = 106
        Me.Ign2Group3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Ign2Group3Angle4
        '
        Me.Ign2Group3Angle4.DecimalPlaces = 1
        Me.Ign2Group3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle4.Location = New System.Drawing.Point(144, 57)
        Me.Ign2Group3Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle4.Name = "Ign2Group3Angle4"
        Me.Ign2Group3Angle4.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle4.TabIndex = 129
        Me.Ign2Group3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle4.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm2
        '
        Me.Ign2Group3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm2.Location = New System.Drawing.Point(52, 33)
        Me.Ign2Group3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm2.Name = "Ign2Group3Rpm2"
        Me.Ign2Group3Rpm2.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm2.TabIndex = 107
        Me.Ign2Group3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign2Group3Angle3
        '
        Me.Ign2Group3Angle3.DecimalPlaces = 1
        Me.Ign2Group3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle3.Location = New System.Drawing.Point(98, 57)
        Me.Ign2Group3Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle3.Name = "Ign2Group3Angle3"
        Me.Ign2Group3Angle3.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle3.TabIndex = 128
        Me.Ign2Group3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm3
        '
        Me.Ign2Group3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm3.Location = New System.Drawing.Point(98, 33)
        Me.Ign2Group3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm3.Name = "Ign2Group3Rpm3"
        Me.Ign2Group3Rpm3.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm3.TabIndex = 108
        Me.Ign2Group3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
    End Sub

End Class
