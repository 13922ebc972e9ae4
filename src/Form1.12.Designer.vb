Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label24)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label20)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label23)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label21)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label22)
        Me.GroupBox_IgnMap1.Location = New System.Drawing.Point(6, 46)
        Me.GroupBox_IgnMap1.Name = "GroupBox_IgnMap1"
        Me.GroupBox_IgnMap1.Size = New System.Drawing.Size(1203, 83)
        Me.GroupBox_IgnMap1.TabIndex = 182
        Me.GroupBox_IgnMap1.TabStop = False
        Me.GroupBox_IgnMap1.Text = "Gear Group 1"
        '
        'Ign1Group1Angle25
        '
        Me.Ign1Group1Angle25.DecimalPlaces = 1
        Me.Ign1Group1Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle25.Location = New System.Drawing.Point(1110, 57)
        Me.Ign1Group1Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle25.Name = "Ign1Group1Angle25"
        Me.Ign1Group1Angle25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle25.TabIndex = 180
        Me.Ign1Group1Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle24
        '
        Me.Ign1Group1Angle24.DecimalPlaces = 1
        Me.Ign1Group1Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle24.Location = New System.Drawing.Point(1064, 57)
        Me.Ign1Group1Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle24.Name = "Ign1Group1Angle24"
        Me.Ign1Group1Angle24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle24.TabIndex = 179
        Me.Ign1Group1Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle23
        '
        Me.Ign1Group1Angle23.DecimalPlaces = 1
        Me.Ign1Group1Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle23.Location = New System.Drawing.Point(1018, 57)
        Me.Ign1Group1Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle23.Name = "Ign1Group1Angle23"
        Me.Ign1Group1Angle23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle23.TabIndex = 178
        Me.Ign1Group1Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle22
        '
        Me.Ign1Group1Angle22.DecimalPlaces = 1
        Me.Ign1Group1Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle22.Location = New System.Drawing.Point(972, 57)
        Me.Ign1Group1Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle22.Name = "Ign1Group1Angle22"
        Me.Ign1Group1Angle22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle22.TabIndex = 177
        Me.Ign1Group1Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle21
        '
        Me.Ign1Group1Angle21.DecimalPlaces = 1
        Me.Ign1Group1Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle21.Location = New System.Drawing.Point(926, 57)
        Me.Ign1Group1Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle21.Name = "Ign1Group1Angle21"
        Me.Ign1Group1Angle21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle21.TabIndex = 176
        Me.Ign1Group1Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle20
        '
        Me.Ign1Group1Angle20.DecimalPlaces = 1
        Me.Ign1Group1Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle20.Location = New System.Drawing.Point(880, 57)
        Me.Ign1Group1Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle20.Name = "Ign1Group1Angle20"
        Me.Ign1Group1Angle20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle20.TabIndex = 175
        Me.Ign1Group1Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle19
        '
        Me.Ign1Group1Angle19.DecimalPlaces = 1
        Me.Ign1Group1Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle19.Location = New System.Drawing.Point(834, 57)
        Me.Ign1Group1Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle19.Name = "Ign1Group1Angle19"
        Me.Ign1Group1Angle19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle19.TabIndex = 174
        Me.Ign1Group1Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(1160, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "deg"
        '
        'Ign1Group1Angle18
        '
        Me.Ign1Group1Angle18.DecimalPlaces = 1
        Me.Ign1Group1Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle18.Location = New System.Drawing.Point(788, 57)
        Me.Ign1Group1Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle18.Name = "Ign1Group1Angle18"
        Me.Ign1Group1Angle18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle18.TabIndex = 173
        Me.Ign1Group1Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle17
        '
        Me.Ign1Group1Angle17.DecimalPlaces = 1
        Me.Ign1Group1Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle17.Location = New System.Drawing.Point(742, 57)
        Me.Ign1Group1Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle17.Name = "Ign1Group1Angle17"
        Me.Ign1Group1Angle17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle17.TabIndex = 172
        Me.Ign1Group1Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle16
        '
        Me.Ign1Group1Angle16.DecimalPlaces = 1
        Me.Ign1Group1Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle16.Location = New System.Drawing.Point(696, 57)
        Me.Ign1Group1Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle16.Name = "Ign1Group1Angle16"
        Me.Ign1Group1Angle16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle16.TabIndex = 171
        Me.Ign1Group1Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle15
        '
        Me.Ign1Group1Angle15.DecimalPlaces = 1
        Me.Ign1Group1Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle15.Location = New System.Drawing.Point(650, 57)
        Me.Ign1Group1Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle15.Name = "Ign1Group1Angle15"
        Me.Ign1Group1Angle15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle15.TabIndex = 170
        Me.Ign1Group1Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle14
        '
        Me.Ign1Group1Angle14.DecimalPlaces = 1
        Me.Ign1Group1Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle14.Location = New System.Drawing.Point(604, 57)
        Me.Ign1Group1Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle14.Name = "Ign1Group1Angle14"
        Me.Ign1Group1Angle14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle14.TabIndex = 169
        Me.Ign1Group1Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle13
        '
        Me.Ign1Group1Angle13.DecimalPlaces = 1
        Me.Ign1Group1Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle13.Location = New System.Drawing.Point(558, 57)
        Me.Ign1Group1Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle13.Name = "Ign1Group1Angle13"
        Me.Ign1Group1Angle13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle13.TabIndex = 168
        Me.Ign1Group1Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle12
        '
        Me.Ign1Group1Angle12.DecimalPlaces = 1
        Me.Ign1Group1Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle12.Location = New System.Drawing.Point(512, 57)
        Me.Ign1Group1Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle12.Name = "Ign1Group1Angle12"
        Me.Ign1Group1Angle12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle12.TabIndex = 167
        Me.Ign1Group1Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle11
        '
        Me.Ign1Group1Angle11.DecimalPlaces = 1
        Me.Ign1Group1Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle11.Location = New System.Drawing.Point(466, 57)
        Me.Ign1Group1Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle11.Name = "Ign1Group1Angle11"
        Me.Ign1Group1Angle11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle11.TabIndex = 166
        Me.Ign1Group1Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.Location = New System.Drawing.Point(923, 17)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(38, 12)
        Me.Label104.TabIndex = 161
        Me.Label104.Text = "Point 21"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label105.Location = New System.Drawing.Point(1107, 17)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(38, 12)
        Me.Label105.TabIndex = 165
        Me.Label105.Text = "Point 25"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label106.Location = New System.Drawing.Point(969, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 12)
        Me.Label106.TabIndex = 162
        Me.Label106.Text = "Point 22"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label107.Location = New System.Drawing.Point(1061, 17)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(38, 12)
        Me.Label107.TabIndex = 164
        Me.Label107.Text = "Point 24"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label108.Location = New System.Drawing.Point(1015, 17)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(38, 12)
        Me.Label108.TabIndex = 163
        Me.Label108.Text = "Point 23"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(877, 17)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(38, 12)
        Me.Label94.TabIndex = 160
        Me.Label94.Text = "Point 20"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(831, 17)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(38, 12)
        Me.Label95.TabIndex = 159
        Me.Label95.Text = "Point 19"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(1160, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "RPM"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(785, 17)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 12)
        Me.Label96.TabIndex = 158
        Me.Label96.Text = "Point 18"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(739, 17)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(38, 12)
        Me.Label97.TabIndex = 157
        Me.Label97.Text = "Point 17"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(693, 17)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 12)
        Me.Label98.TabIndex = 156
        Me.Label98.Text = "Point 16"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.Location = New System.Drawing.Point(463, 17)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 12)
        Me.Label99.TabIndex = 151
        Me.Label99.Text = "Point 11"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label100.Location = New System.Drawing.Point(647, 17)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 12)
        Me.Label100.TabIndex = 155
        Me.Label100.Text = "Point 15"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.Location = New System.Drawing.Point(509, 17)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(38, 12)
        Me.Label101.TabIndex = 152
        Me.Label101.Text = "Point 12"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(601, 17)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 12)
        Me.Label102.TabIndex = 154
        Me.Label102.Text = "Point 14"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.Location = New System.Drawing.Point(555, 17)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 12)
        Me.Label103.TabIndex = 153
        Me.Label103.Text = "Point 13"
        '
        'Ign1Group1Rpm21
        '
        Me.Ign1Group1Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm21.Location = New System.Drawing.Point(926, 33)
        Me.Ign1Group1Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm21.Name = "Ign1Group1Rpm21"
        Me.Ign1Group1Rpm21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm21.TabIndex = 146
        Me.Ign1Group1Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm21.Value = New Decimal(New Integer() {16000, 0, 0, 0})
        '
        'Ign1Group1Rpm22
        '
        Me.Ign1Group1Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm22.Location = New System.Drawing.Point(972, 33)
        Me.Ign1Group1Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm22.Name = "Ign1Group1Rpm22"
        Me.Ign1Group1Rpm22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm22.TabIndex = 147
        Me.Ign1Group1Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign1Group1Rpm23
        '
        Me.Ign1Group1Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm23.Location = New System.Drawing.Point(1018, 33)
        Me.Ign1Group1Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm23.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm23.Name = "Ign1Group1Rpm23"
        Me.Ign1Group1Rpm23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm23.TabIndex = 148
        Me.Ign1Group1Rpm23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm23.Value = New Decimal(New Integer() {16200, 0, 0, 0})
        '
        'Ign1Group1Rpm24
        '
        Me.Ign1Group1Rpm24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm24.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm24.Location = New System.Drawing.Point(1064, 33)
        Me.Ign1Group1Rpm24.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm24.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm24.Name = "Ign1Group1Rpm24"
        Me.Ign1Group1Rpm24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm24.TabIndex = 149
        Me.Ign1Group1Rpm24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm24.Value = New Decimal(New Integer() {16300, 0, 0, 0})
        '
        'Ign1Group1Rpm25
        '
        Me.Ign1Group1Rpm25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm25.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm25.Location = New System.Drawing.Point(1110, 33)
        Me.Ign1Group1Rpm25.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm25.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm25.Name = "Ign1Group1Rpm25"
        Me.Ign1Group1Rpm25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm25.TabIndex = 150
        Me.Ign1Group1Rpm25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm25.Value = New Decimal(New Integer() {16400, 0, 0, 0})
        '
        'Ign1Group1Rpm16
        '
        Me.Ign1Group1Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm16.Location = New System.Drawing.Point(696, 33)
        Me.Ign1Group1Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm16.Name = "Ign1Group1Rpm16"
        Me.Ign1Group1Rpm16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm16.TabIndex = 141
        Me.Ign1Group1Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm16.Value = New Decimal(New Integer() {15500, 0, 0, 0})
        '
        'Ign1Group1Rpm11
        '
        Me.Ign1Group1Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm11.Location = New System.Drawing.Point(466, 33)
        Me.Ign1Group1Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm11.Name = "Ign1Group1Rpm11"
        Me.Ign1Group1Rpm11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm11.TabIndex = 136
        Me.Ign1Group1Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm11.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign1Group1Rpm12
        '
        Me.Ign1Group1Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm12.Location = New System.Drawing.Point(512, 33)
        Me.Ign1Group1Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm12.Name = "Ign1Group1Rpm12"
        Me.Ign1Group1Rpm12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm12.TabIndex = 137
        Me.Ign1Group1Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm12.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'Ign1Group1Rpm13
        '
        Me.Ign1Group1Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm13.Location = New System.Drawing.Point(558, 33)
        Me.Ign1Group1Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm13.Name = "Ign1Group1Rpm13"
        Me.Ign1Group1Rpm13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm13.TabIndex = 138
        Me.Ign1Group1Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm13.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Ign1Group1Rpm14
        '
        Me.Ign1Group1Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm14.Location = New System.Drawing.Point(604, 33)
        Me.Ign1Group1Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm14.Name = "Ign1Group1Rpm14"
        Me.Ign1Group1Rpm14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm14.TabIndex = 139
        Me.Ign1Group1Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm14.Value = New Decimal(New Integer() {15200, 0, 0, 0})
        '
        'Ign1Group1Rpm15
        '
        Me.Ign1Group1Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm15.Location = New System.Drawing.Point(650, 33)
        Me.Ign1Group1Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm15.Name = "Ign1Group1Rpm15"
        Me.Ign1Group1Rpm15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm15.TabIndex = 140
        Me.Ign1Group1Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm15.Value = New Decimal(New Integer() {15300, 0, 0, 0})
        '
        'Ign1Group1Rpm17
        '
        Me.Ign1Group1Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm17.Location = New System.Drawing.Point(742, 33)
        Me.Ign1Group1Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm17.Name = "Ign1Group1Rpm17"
        Me.Ign1Group1Rpm17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm17.TabIndex = 142
        Me.Ign1Group1Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm17.Value = New Decimal(New Integer() {15600, 0, 0, 0})
        '
        'Ign1Group1Rpm18
        '
        Me.Ign1Group1Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm18.Location = New System.Drawing.Point(788, 33)
        Me.Ign1Group1Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm18.Name = "Ign1Group1Rpm18"
        Me.Ign1Group1Rpm18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm18.TabIndex = 143
        Me.Ign1Group1Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm18.Value = New Decimal(New Integer() {15700, 0, 0, 0})
        '
        'Ign1Group1Rpm19
        '
        Me.Ign1Group1Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm19.Location = New System.Drawing.Point(834, 33)
        Me.Ign1Group1Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm19.Name = "Ign1Group1Rpm19"
        Me.Ign1Group1Rpm19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm19.TabIndex = 144
        Me.Ign1Group1Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm19.Value = New Decimal(New Integer() {15800, 0, 0, 0})
        '
        'Ign1Group1Rpm20
        '
        Me.Ign1Group1Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm20.Location = New System.Drawing.Point(880, 33)
        Me.Ign1Group1Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm20.Name = "Ign1Group1Rpm20"
        Me.Ign1Group1Rpm20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm20.TabIndex = 145
        Me.Ign1Group1Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm20.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign1Group1Angle10
        '
        Me.Ign1Group1Angle10.DecimalPlaces = 1
        Me.Ign1Group1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle10.Location = New System.Drawing.Point(420, 57)
        Me.Ign1Group1Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle10.Name = "Ign1Group1Angle10"
        Me.Ign1Group1Angle10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle10.TabIndex = 135
        Me.Ign1Group1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle10.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle9
        '
        Me.Ign1Group1Angle9.DecimalPlaces = 1
        Me.Ign1Group1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle9.Location = New System.Drawing.Point(374, 57)
        Me.Ign1Group1Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle9.Name = "Ign1Group1Angle9"
        Me.Ign1Group1Angle9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle9.TabIndex = 134
        Me.Ign1Group1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle9.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group1Angle8
        '
        Me.Ign1Group1Angle8.DecimalPlaces = 1
        Me.Ign1Group1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle8.Location = New System.Drawing.Point(328, 57)
        Me.Ign1Group1Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle8.Name = "Ign1Group1Angle8"
        Me.Ign1Group1Angle8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle8.TabIndex = 133
        Me.Ign1Group1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub
End Class
