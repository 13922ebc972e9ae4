Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Ign1Group3Angle15.DecimalPlaces = 1
        Me.Ign1Group3Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle15.Location = New System.Drawing.Point(650, 57)
        Me.Ign1Group3Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle15.Name = "Ign1Group3Angle15"
        Me.Ign1Group3Angle15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle15.TabIndex = 170
        Me.Ign1Group3Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle14
        '
        Me.Ign1Group3Angle14.DecimalPlaces = 1
        Me.Ign1Group3Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle14.Location = New System.Drawing.Point(604, 57)
        Me.Ign1Group3Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle14.Name = "Ign1Group3Angle14"
        Me.Ign1Group3Angle14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle14.TabIndex = 169
        Me.Ign1Group3Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle13
        '
        Me.Ign1Group3Angle13.DecimalPlaces = 1
        Me.Ign1Group3Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle13.Location = New System.Drawing.Point(558, 57)
        Me.Ign1Group3Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle13.Name = "Ign1Group3Angle13"
        Me.Ign1Group3Angle13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle13.TabIndex = 168
        Me.Ign1Group3Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle12
        '
        Me.Ign1Group3Angle12.DecimalPlaces = 1
        Me.Ign1Group3Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle12.Location = New System.Drawing.Point(512, 57)
        Me.Ign1Group3Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle12.Name = "Ign1Group3Angle12"
        Me.Ign1Group3Angle12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle12.TabIndex = 167
        Me.Ign1Group3Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle11
        '
        Me.Ign1Group3Angle11.DecimalPlaces = 1
        Me.Ign1Group3Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle11.Location = New System.Drawing.Point(466, 57)
        Me.Ign1Group3Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle11.Name = "Ign1Group3Angle11"
        Me.Ign1Group3Angle11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle11.TabIndex = 166
        Me.Ign1Group3Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label124.Location = New System.Drawing.Point(923, 17)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(38, 12)
        Me.Label124.TabIndex = 161
        Me.Label124.Text = "Point 21"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label125.Location = New System.Drawing.Point(1107, 17)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(38, 12)
        Me.Label125.TabIndex = 165
        Me.Label125.Text = "Point 25"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label126.Location = New System.Drawing.Point(969, 17)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(38, 12)
        Me.Label126.TabIndex = 162
        Me.Label126.Text = "Point 22"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label127.Location = New System.Drawing.Point(1061, 17)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(38, 12)
        Me.Label127.TabIndex = 164
        Me.Label127.Text = "Point 24"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label128.Location = New System.Drawing.Point(1015, 17)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(38, 12)
        Me.Label128.TabIndex = 163
        Me.Label128.Text = "Point 23"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label129.Location = New System.Drawing.Point(877, 17)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(38, 12)
        Me.Label129.TabIndex = 160
        Me.Label129.Text = "Point 20"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label130.Location = New System.Drawing.Point(831, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(38, 12)
        Me.Label130.TabIndex = 159
        Me.Label130.Text = "Point 19"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label131.Location = New System.Drawing.Point(1160, 34)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(34, 13)
        Me.Label131.TabIndex = 104
        Me.Label131.Text = "RPM"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label132.Location = New System.Drawing.Point(785, 17)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(38, 12)
        Me.Label132.TabIndex = 158
        Me.Label132.Text = "Point 18"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label133.Location = New System.Drawing.Point(739, 17)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(38, 12)
        Me.Label133.TabIndex = 157
        Me.Label133.Text = "Point 17"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label134.Location = New System.Drawing.Point(693, 17)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(38, 12)
        Me.Label134.TabIndex = 156
        Me.Label134.Text = "Point 16"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label135.Location = New System.Drawing.Point(463, 17)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(38, 12)
        Me.Label135.TabIndex = 151
        Me.Label135.Text = "Point 11"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label136.Location = New System.Drawing.Point(647, 17)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(38, 12)
        Me.Label136.TabIndex = 155
        Me.Label136.Text = "Point 15"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label137.Location = New System.Drawing.Point(509, 17)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(38, 12)
        Me.Label137.TabIndex = 152
        Me.Label137.Text = "Point 12"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label138.Location = New System.Drawing.Point(601, 17)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(38, 12)
        Me.Label138.TabIndex = 154
        Me.Label138.Text = "Point 14"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label139.Location = New System.Drawing.Point(555, 17)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(38, 12)
        Me.Label139.TabIndex = 153
        Me.Label139.Text = "Point 13"
        '
        'Ign1Group3Rpm21
        '
        Me.Ign1Group3Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm21.Location = New System.Drawing.Point(926, 33)
        Me.Ign1Group3Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm21.Name = "Ign1Group3Rpm21"
        Me.Ign1Group3Rpm21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm21.TabIndex = 146
        Me.Ign1Group3Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm21.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign1Group3Rpm22
        '
        Me.Ign1Group3Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm22.Location = New System.Drawing.Point(972, 33)
        Me.Ign1Group3Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm22.Name = "Ign1Group3Rpm22"
        Me.Ign1Group3Rpm22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm22.TabIndex = 147
        Me.Ign1Group3Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign1Group3Rpm23
        '
        Me.Ign1Group3Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm23.Location = New System.Drawing.Point(1018, 33)
        Me.Ign1Group3Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm23.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm23.Name = "Ign1Group3Rpm23"
        Me.Ign1Group3Rpm23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm23.TabIndex = 148
        Me.Ign1Group3Rpm23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm23.Value = New Decimal(New Integer() {16200, 0, 0, 0})
        '
        'Ign1Group3Rpm24
        '
        Me.Ign1Group3Rpm24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm24.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm24.Location = New System.Drawing.Point(1064, 33)
        Me.Ign1Group3Rpm24.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm24.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm24.Name = "Ign1Group3Rpm24"
        Me.Ign1Group3Rpm24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm24.TabIndex = 149
        Me.Ign1Group3Rpm24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm24.Value = New Decimal(New Integer() {16300, 0, 0, 0})
        '
        'Ign1Group3Rpm25
        '
        Me.Ign1Group3Rpm25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm25.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm25.Location = New System.Drawing.Point(1110, 33)
        Me.Ign1Group3Rpm25.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm25.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm25.Name = "Ign1Group3Rpm25"
        Me.Ign1Group3Rpm25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm25.TabIndex = 150
        Me.Ign1Group3Rpm25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm25.Value = New Decimal(New Integer() {16400, 0, 0, 0})
        '
        'Ign1Group3Rpm16
        '
        Me.Ign1Group3Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm16.Location = New System.Drawing.Point(696, 33)
        Me.Ign1Group3Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm16.Name = "Ign1Group3Rpm16"
        Me.Ign1Group3Rpm16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm16.TabIndex = 141
        Me.Ign1Group3Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm16.Value = New Decimal(New Integer() {15400, 0, 0, 0})
        '
        'Ign1Group3Rpm11
        '
        Me.Ign1Group3Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm11.Location = New System.Drawing.Point(466, 33)
        Me.Ign1Group3Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm11.Name = "Ign1Group3Rpm11"
        Me.Ign1Group3Rpm11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm11.TabIndex = 136
        Me.Ign1Group3Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm11.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign1Group3Rpm12
        '
        Me.Ign1Group3Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm12.Location = New System.Drawing.Point(512, 33)
        Me.Ign1Group3Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm12.Name = "Ign1Group3Rpm12"
        Me.Ign1Group3Rpm12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm12.TabIndex = 137
        Me.Ign1Group3Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm12.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'Ign1Group3Rpm13
        '
        Me.Ign1Group3Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm13.Location = New System.Drawing.Point(558, 33)
        Me.Ign1Group3Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm13.Name = "Ign1Group3Rpm13"
        Me.Ign1Group3Rpm13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm13.TabIndex = 138
        Me.Ign1Group3Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm13.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Ign1Group3Rpm14
        '
        Me.Ign1Group3Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm14.Location = New System.Drawing.Point(604, 33)
        Me.Ign1Group3Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm14.Name = "Ign1Group3Rpm14"
        Me.Ign1Group3Rpm14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm14.TabIndex = 139
        Me.Ign1Group3Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm14.Value = New Decimal(New Integer() {15200, 0, 0, 0})
        '
        'Ign1Group3Rpm15
        '
        Me.Ign1Group3Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm15.Location = New System.Drawing.Point(650, 33)
        Me.Ign1Group3Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm15.Name = "Ign1Group3Rpm15"
        Me.Ign1Group3Rpm15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm15.TabIndex = 140
        Me.Ign1Group3Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm15.Value = New Decimal(New Integer() {15300, 0, 0, 0})
        '
        'Ign1Group3Rpm17
        '
        Me.Ign1Group3Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm17.Location = New System.Drawing.Point(742, 33)
        Me.Ign1Group3Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm17.Name = "Ign1Group3Rpm17"
        Me.Ign1Group3Rpm17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm17.TabIndex = 142
        Me.Ign1Group3Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm17.Value = New Decimal(New Integer() {15500, 0, 0, 0})
        '
        'Ign1Group3Rpm18
        '
        Me.Ign1Group3Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm18.Location = New System.Drawing.Point(788, 33)
        Me.Ign1Group3Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm18.Name = "Ign1Group3Rpm18"
        Me.Ign1Group3Rpm18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm18.TabIndex = 143
        Me.Ign1Group3Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm18.Value = New Decimal(New Integer() {15600, 0, 0, 0})
        '
        'Ign1Group3Rpm19
        '
        Me.Ign1Group3Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm19.Location = New System.Drawing.Point(834, 33)
        Me.Ign1Group3Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm19.Name = "Ign1Group3Rpm19"
        Me.Ign1Group3Rpm19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm19.TabIndex = 144
        Me.Ign1Group3Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm19.Value = New Decimal(New Integer() {15700, 0, 0, 0})
        '
        'Ign1Group3Rpm20
        '
        Me.Ign1Group3Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm20.Location = New System.Drawing.Point(880, 33)
        Me.Ign1Group3Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm20.Name = "Ign1Group3Rpm20"
        Me.Ign1Group3Rpm20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm20.TabIndex = 145
        Me.Ign1Group3Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm20.Value = New Decimal(New Integer() {15800, 0, 0, 0})
        '
        'Ign1Group3Angle10
        '
        Me.Ign1Group3Angle10.DecimalPlaces = 1
        Me.Ign1Group3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle10.Location = New System.Drawing.Point(420, 57)
        Me.Ign1Group3Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle10.Name = "Ign1Group3Angle10"
        Me.Ign1Group3Angle10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle10.TabIndex = 135
        Me.Ign1Group3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle10.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle9
        '
        Me.Ign1Group3Angle9.DecimalPlaces = 1
        Me.Ign1Group3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle9.Location = New System.Drawing.Point(374, 57)
        Me.Ign1Group3Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle9.Name = "Ign1Group3Angle9"
        Me.Ign1Group3Angle9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle9.TabIndex = 134
        Me.Ign1Group3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle9.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle8
        '
        Me.Ign1Group3Angle8.DecimalPlaces = 1
        Me.Ign1Group3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle8.Location = New System.Drawing.Point(328, 57)
        Me.Ign1Group3Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle8.Name = "Ign1Group3Angle8"
        Me.Ign1Group3Angle8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle8.TabIndex = 133
        Me.Ign1Group3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle8.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm6
        '
        Me.Ign1Group3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm6.Location = New System.Drawing.Point(236, 33)
        Me.Ign1Group3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm6.Name = "Ign1Group3Rpm6"
        Me.Ign1Group3Rpm6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm6.TabIndex = 111
        Me.Ign1Group3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign1Group3Angle7
        '
        Me.Ign1Group3Angle7.DecimalPlaces = 1
        Me.Ign1Group3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle7.Location = New System.Drawing.Point(282, 57)
        Me.Ign1Group3Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle7.Name = "Ign1Group3Angle7"
        Me.Ign1Group3Angle7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle7.TabIndex = 132
        Me.Ign1Group3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle7.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle6
        '
        Me.Ign1Group3Angle6.DecimalPlaces = 1
        Me.Ign1Group3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle6.Location = New System.Drawing.Point(236, 57)
        Me.Ign1Group3Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle6.Name = "Ign1Group3Angle6"
        Me.Ign1Group3Angle6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle6.TabIndex = 131
        Me.Ign1Group3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle6.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle5
        '
        Me.Ign1Group3Angle5.DecimalPlaces = 1
        Me.Ign1Group3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle5.Location = New System.Drawing.Point(190, 57)
        Me.Ign1Group3Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle5.Name = "Ign1Group3Angle5"
        Me.Ign1Group3Angle5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle5.TabIndex = 130
        Me.Ign1Group3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle5.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm1
        '
        Me.Ign1Group3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm1.Location = New System.Drawing.Point(6, 33)
        Me.Ign1Group3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm1.Name = "Ign1Group3Rpm1"
        Me.Ign1Group3Rpm1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm1.TabIndex = 106
        Me.Ign1Group3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Ign1Group3Angle4
        '
        Me.Ign1Group3Angle4.DecimalPlaces = 1
        Me.Ign1Group3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle4.Location = New System.Drawing.Point(144, 57)
        Me.Ign1Group3Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle4.Name = "Ign1Group3Angle4"
        Me.Ign1Group3Angle4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle4.TabIndex = 129
        Me.Ign1Group3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle4.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm2
        '
        Me.Ign1Group3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm2.Location = New System.Drawing.Point(52, 33)
        Me.Ign1Group3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm2.Name = "Ign1Group3Rpm2"
        Me.Ign1Group3Rpm2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm2.TabIndex = 107
        Me.Ign1Group3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign1Group3Angle3
        '
        Me.Ign1Group3Angle3.DecimalPlaces = 1
        Me.Ign1Group3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle3.Location = New System.Drawing.Point(98, 57)
        Me.Ign1Group3Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle3.Name = "Ign1Group3Angle3"
        Me.Ign1Group3Angle3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle3.TabIndex = 128
        Me.Ign1Group3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm3
        '
        Me.Ign1Group3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm3.Location = New System.Drawing.Point(98, 33)
        Me.Ign1Group3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm3.Name = "Ign1Group3Rpm3"
        Me.Ign1Group3Rpm3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm3.TabIndex = 108
        Me.Ign1Group3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Ign1Group3Angle2
        '
        Me.Ign1Group3Angle2.DecimalPlaces = 1
        Me.Ign1Group3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle2.Location = New System.Drawing.Point(52, 57)
        Me.Ign1Group3Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle2.Name = "Ign1Group3Angle2"
        Me.Ign1Group3Angle2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle2.TabIndex = 127
        Me.Ign1Group3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm4
        '
        Me.Ign1Group3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm4.Location = New System.Drawing.Point(144, 33)

    End Sub

End Class
