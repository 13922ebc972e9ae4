Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        GroupBox16.Controls.Add(Me.Ign2Group1Angle4)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm2)
        GroupBox16.Controls.Add(Me.Ign2Group1Angle3)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm3)
        GroupBox16.Controls.Add(Me.Ign2Group1Angle2)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm4)
        GroupBox16.Controls.Add(Me.Ign2Group1Angle1)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm5)
        GroupBox16.Controls.Add(Me.Label221)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm7)
        GroupBox16.Controls.Add(Me.Label222)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm8)
        GroupBox16.Controls.Add(Me.Label223)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm9)
        GroupBox16.Controls.Add(Me.Label224)
        GroupBox16.Controls.Add(Me.Ign2Group1Rpm10)
        GroupBox16.Controls.Add(Me.Label225)
        GroupBox16.Controls.Add(Me.Label226)
        GroupBox16.Controls.Add(Me.Label227)
        GroupBox16.Controls.Add(Me.Label228)
        GroupBox16.Controls.Add(Me.Label229)
        GroupBox16.Controls.Add(Me.Label230)
        GroupBox16.Location = New System.Drawing.Point(6, 46)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(1203, 83)
        GroupBox16.TabIndex = 182
        GroupBox16.TabStop = False
        GroupBox16.Text = "Gear Group 1"
        '
        'Ign2Group1Angle25
        '
        Ign2Group1Angle25.DecimalPlaces = 1
        Ign2Group1Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle25.Location = New System.Drawing.Point(1110, 57)
        Ign2Group1Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle25.Name = "Ign2Group1Angle25"
        Ign2Group1Angle25.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle25.TabIndex = 180
        Ign2Group1Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle24
        '
        Ign2Group1Angle24.DecimalPlaces = 1
        Ign2Group1Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle24.Location = New System.Drawing.Point(1064, 57)
        Ign2Group1Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle24.Name = "Ign2Group1Angle24"
        Ign2Group1Angle24.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle24.TabIndex = 179
        Ign2Group1Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle23
        '
        Ign2Group1Angle23.DecimalPlaces = 1
        Ign2Group1Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle23.Location = New System.Drawing.Point(1018, 57)
        Ign2Group1Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle23.Name = "Ign2Group1Angle23"
        Ign2Group1Angle23.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle23.TabIndex = 178
        Ign2Group1Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle22
        '
        Ign2Group1Angle22.DecimalPlaces = 1
        Ign2Group1Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle22.Location = New System.Drawing.Point(972, 57)
        Ign2Group1Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle22.Name = "Ign2Group1Angle22"
        Ign2Group1Angle22.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle22.TabIndex = 177
        Ign2Group1Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle21
        '
        Ign2Group1Angle21.DecimalPlaces = 1
        Ign2Group1Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle21.Location = New System.Drawing.Point(926, 57)
        Ign2Group1Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle21.Name = "Ign2Group1Angle21"
        Ign2Group1Angle21.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle21.TabIndex = 176
        Ign2Group1Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle20
        '
        Ign2Group1Angle20.DecimalPlaces = 1
        Ign2Group1Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle20.Location = New System.Drawing.Point(880, 57)
        Ign2Group1Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle20.Name = "Ign2Group1Angle20"
        Ign2Group1Angle20.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle20.TabIndex = 175
        Ign2Group1Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle19
        '
        Ign2Group1Angle19.DecimalPlaces = 1
        Ign2Group1Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle19.Location = New System.Drawing.Point(834, 57)
        Ign2Group1Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle19.Name = "Ign2Group1Angle19"
        Ign2Group1Angle19.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle19.TabIndex = 174
        Ign2Group1Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label204
        '
        Label204.AutoSize = True
        Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label204.Location = New System.Drawing.Point(1160, 58)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(28, 13)
        Label204.TabIndex = 105
        Label204.Text = "deg"
        '
        'Ign2Group1Angle18
        '
        Ign2Group1Angle18.DecimalPlaces = 1
        Ign2Group1Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle18.Location = New System.Drawing.Point(788, 57)
        Ign2Group1Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle18.Name = "Ign2Group1Angle18"
        Ign2Group1Angle18.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle18.TabIndex = 173
        Ign2Group1Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle17
        '
        Ign2Group1Angle17.DecimalPlaces = 1
        Ign2Group1Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle17.Location = New System.Drawing.Point(742, 57)
        Ign2Group1Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle17.Name = "Ign2Group1Angle17"
        Ign2Group1Angle17.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle17.TabIndex = 172
        Ign2Group1Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle16
        '
        Ign2Group1Angle16.DecimalPlaces = 1
        Ign2Group1Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle16.Location = New System.Drawing.Point(696, 57)
        Ign2Group1Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle16.Name = "Ign2Group1Angle16"
        Ign2Group1Angle16.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle16.TabIndex = 171
        Ign2Group1Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle15
        '
        Ign2Group1Angle15.DecimalPlaces = 1
        Ign2Group1Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle15.Location = New System.Drawing.Point(650, 57)
        Ign2Group1Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle15.Name = "Ign2Group1Angle15"
        Ign2Group1Angle15.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle15.TabIndex = 170
        Ign2Group1Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle14
        '
        Ign2Group1Angle14.DecimalPlaces = 1
        Ign2Group1Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle14.Location = New System.Drawing.Point(604, 57)
        Ign2Group1Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle14.Name = "Ign2Group1Angle14"
        Ign2Group1Angle14.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle14.TabIndex = 169
        Ign2Group1Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle13
        '
        Ign2Group1Angle13.DecimalPlaces = 1
        Ign2Group1Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle13.Location = New System.Drawing.Point(558, 57)
        Ign2Group1Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle13.Name = "Ign2Group1Angle13"
        Ign2Group1Angle13.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle13.TabIndex = 168
        Ign2Group1Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle12
        '
        Ign2Group1Angle12.DecimalPlaces = 1
        Ign2Group1Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle12.Location = New System.Drawing.Point(512, 57)
        Ign2Group1Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle12.Name = "Ign2Group1Angle12"
        Ign2Group1Angle12.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle12.TabIndex = 167
        Ign2Group1Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle11
        '
        Ign2Group1Angle11.DecimalPlaces = 1
        Ign2Group1Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle11.Location = New System.Drawing.Point(466, 57)
        Ign2Group1Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle11.Name = "Ign2Group1Angle11"
        Ign2Group1Angle11.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle11.TabIndex = 166
        Ign2Group1Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label205
        '
        Label205.AutoSize = True
        Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label205.Location = New System.Drawing.Point(923, 17)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(38, 12)
        Label205.TabIndex = 161
        Label205.Text = "Point 21"
        '
        'Label206
        '
        Label206.AutoSize = True
        Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label206.Location = New System.Drawing.Point(1107, 17)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(38, 12)
        Label206.TabIndex = 165
        Label206.Text = "Point 25"
        '
        'Label207
        '
        Label207.AutoSize = True
        Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label207.Location = New System.Drawing.Point(969, 17)
        Label207.Name = "Label207"
        Label207.Size = New System.Drawing.Size(38, 12)
        Label207.TabIndex = 162
        Label207.Text = "Point 22"
        '
        'Label208
        '
        Label208.AutoSize = True
        Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label208.Location = New System.Drawing.Point(1061, 17)
        Label208.Name = "Label208"
        Label208.Size = New System.Drawing.Size(38, 12)
        Label208.TabIndex = 164
        Label208.Text = "Point 24"
        '
        'Label209
        '
        Label209.AutoSize = True
        Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label209.Location = New System.Drawing.Point(1015, 17)
        Label209.Name = "Label209"
        Label209.Size = New System.Drawing.Size(38, 12)
        Label209.TabIndex = 163
        Label209.Text = "Point 23"
        '
        'Label210
        '
        Label210.AutoSize = True
        Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label210.Location = New System.Drawing.Point(877, 17)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(38, 12)
        Label210.TabIndex = 160
        Label210.Text = "Point 20"
        '
        'Label211
        '
        Label211.AutoSize = True
        Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label211.Location = New System.Drawing.Point(831, 17)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(38, 12)
        Label211.TabIndex = 159
        Label211.Text = "Point 19"
        '
        'Label212
        '
        Label212.AutoSize = True
        Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label212.Location = New System.Drawing.Point(1160, 34)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(34, 13)
        Label212.TabIndex = 104
        Label212.Text = "RPM"
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label213.Location = New System.Drawing.Point(785, 17)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(38, 12)
        Label213.TabIndex = 158
        Label213.Text = "Point 18"
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label214.Location = New System.Drawing.Point(739, 17)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(38, 12)
        Label214.TabIndex = 157
        Label214.Text = "Point 17"
        '
        'Label215
        '
        Label215.AutoSize = True
        Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label215.Location = New System.Drawing.Point(693, 17)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(38, 12)
        Label215.TabIndex = 156
        Label215.Text = "Point 16"
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label216.Location = New System.Drawing.Point(463, 17)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(38, 12)
        Label216.TabIndex = 151
        Label216.Text = "Point 11"
        '
        'Label217
        '
        Label217.AutoSize = True
        Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label217.Location = New System.Drawing.Point(647, 17)
        Label217.Name = "Label217"
        Label217.Size = New System.Drawing.Size(38, 12)
        Label217.TabIndex = 155
        Label217.Text = "Point 15"
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label218.Location = New System.Drawing.Point(509, 17)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(38, 12)
        Label218.TabIndex = 152
        Label218.Text = "Point 12"
        '
        'Label219
        '
        Label219.AutoSize = True
        Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label219.Location = New System.Drawing.Point(601, 17)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(38, 12)
        Label219.TabIndex = 154
        Label219.Text = "Point 14"
        '
        'Label220
        '
        Label220.AutoSize = True
        Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label220.Location = New System.Drawing.Point(555, 17)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(38, 12)
        Label220.TabIndex = 153
        Label220.Text = "Point 13"
        '
        'Ign2Group1Rpm21
        '
        Ign2Group1Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm21.Location = New System.Drawing.Point(926, 33)
        Ign2Group1Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm21.Name = "Ign2Group1Rpm21"
        Ign2Group1Rpm21.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm21.TabIndex = 146
        Ign2Group1Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm21.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign2Group1Rpm22
        '
        Ign2Group1Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm22.Location = New System.Drawing.Point(972, 33)
        Ign2Group1Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm22.Name = "Ign2Group1Rpm22"
        Ign2Group1Rpm22.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm22.TabIndex = 147
        Ign2Group1Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign2Group1Rpm23
        '
        Ign2Group1Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm23.Location = New System.Drawing.Point(1018, 33)
        Ign2Group1Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm23.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm23.Name = "Ign2Group1Rpm23"
        Ign2Group1Rpm23.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm23.TabIndex = 148
        Ign2Group1Rpm23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm23.Value = New Decimal(New Integer() {16200, 0, 0, 0})
        '
        'Ign2Group1Rpm24
        '
        Ign2Group1Rpm24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm24.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm24.Location = New System.Drawing.Point(1064, 33)
        Ign2Group1Rpm24.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm24.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm24.Name = "Ign2Group1Rpm24"
        Ign2Group1Rpm24.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm24.TabIndex = 149
        Ign2Group1Rpm24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm24.Value = New Decimal(New Integer() {16300, 0, 0, 0})
        '
        'Ign2Group1Rpm25
        '
        Ign2Group1Rpm25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm25.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm25.Location = New System.Drawing.Point(1110, 33)
        Ign2Group1Rpm25.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm25.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm25.Name = "Ign2Group1Rpm25"
        Ign2Group1Rpm25.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm25.TabIndex = 150
        Ign2Group1Rpm25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm25.Value = New Decimal(New Integer() {16400, 0, 0, 0})
        '
        'Ign2Group1Rpm16
        '
        Ign2Group1Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm16.Location = New System.Drawing.Point(696, 33)
        Ign2Group1Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm16.Name = "Ign2Group1Rpm16"
        Ign2Group1Rpm16.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm16.TabIndex = 141
        Ign2Group1Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm16.Value = New Decimal(New Integer() {15400, 0, 0, 0})
        '
        'Ign2Group1Rpm11
        '
        Ign2Group1Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm11.Location = New System.Drawing.Point(466, 33)
        Ign2Group1Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm11.Name = "Ign2Group1Rpm11"
        Ign2Group1Rpm11.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm11.TabIndex = 136
        Ign2Group1Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm11.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign2Group1Rpm12
        '
        Ign2Group1Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm12.Location = New System.Drawing.Point(512, 33)
        Ign2Group1Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm12.Name = "Ign2Group1Rpm12"
        Ign2Group1Rpm12.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm12.TabIndex = 137
        Ign2Group1Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm12.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'Ign2Group1Rpm13
        '
        Ign2Group1Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm13.Location = New System.Drawing.Point(558, 33)
        Ign2Group1Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm13.Name = "Ign2Group1Rpm13"
        Ign2Group1Rpm13.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm13.TabIndex = 138
        Ign2Group1Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm13.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Ign2Group1Rpm14
        '
        Ign2Group1Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm14.Location = New System.Drawing.Point(604, 33)
        Ign2Group1Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm14.Name = "Ign2Group1Rpm14"
        Ign2Group1Rpm14.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm14.TabIndex = 139
        Ign2Group1Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm14.Value = New Decimal(New Integer() {15200, 0, 0, 0})
        '
        'Ign2Group1Rpm15
        '
        Ign2Group1Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm15.Location = New System.Drawing.Point(650, 33)
        Ign2Group1Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm15.Name = "Ign2Group1Rpm15"
        Ign2Group1Rpm15.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm15.TabIndex = 140
        Ign2Group1Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm15.Value = New Decimal(New Integer() {15300, 0, 0, 0})
        '
        'Ign2Group1Rpm17
        '
        Ign2Group1Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm17.Location = New System.Drawing.Point(742, 33)
        Ign2Group1Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm17.Name = "Ign2Group1Rpm17"
        Ign2Group1Rpm17.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm17.TabIndex = 142
        Ign2Group1Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm17.Value = New Decimal(New Integer() {15500, 0, 0, 0})
        '
        'Ign2Group1Rpm18
        '
        Ign2Group1Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm18.Location = New System.Drawing.Point(788, 33)
        Ign2Group1Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm18.Name = "Ign2Group1Rpm18"
        Ign2Group1Rpm18.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm18.TabIndex = 143
        Ign2Group1Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm18.Value = New Decimal(New Integer() {15600, 0, 0, 0})
        '
        'Ign2Group1Rpm19
        '
        Ign2Group1Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm19.Location = New System.Drawing.Point(834, 33)
        Ign2Group1Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm19.Name = "Ign2Group1Rpm19"
        Ign2Group1Rpm19.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm19.TabIndex = 144
        Ign2Group1Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm19.Value = New Decimal(New Integer() {15700, 0, 0, 0})
        '
        'Ign2Group1Rpm20
        '
        Ign2Group1Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm20.Location = New System.Drawing.Point(880, 33)
        Ign2Group1Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign2Group1Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign2Group1Rpm20.Name = "Ign2Group1Rpm20"
        Ign2Group1Rpm20.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Rpm20.TabIndex = 145
        Ign2Group1Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Rpm20.Value = New Decimal(New Integer() {15800, 0, 0, 0})
        '
        'Ign2Group1Angle10
        '
        Ign2Group1Angle10.DecimalPlaces = 1
        Ign2Group1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle10.Location = New System.Drawing.Point(420, 57)
        Ign2Group1Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle10.Name = "Ign2Group1Angle10"
        Ign2Group1Angle10.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle10.TabIndex = 135
        Ign2Group1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign2Group1Angle10.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle9
        '
        Ign2Group1Angle9.DecimalPlaces = 1
        Ign2Group1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign2Group1Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign2Group1Angle9.Location = New System.Drawing.Point(374, 57)
        Ign2Group1Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign2Group1Angle9.Name = "Ign2Group1Angle9"
        Ign2Group1Angle9.Size = New System.Drawing.Size(44, 18)
        Ign2Group1Angle9.TabIndex = 134
        Ign2Group1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
