Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Ign2Group1Angle9
        '
        Me.Ign2Group1Angle9.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle8
        '
        Me.Ign2Group1Angle8.DecimalPlaces = 1
        Me.Ign2Group1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle8.Location = New System.Drawing.Point(328, 57)
        Me.Ign2Group1Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle8.Name = "Ign2Group1Angle8"
        Me.Ign2Group1Angle8.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle8.TabIndex = 133
        Me.Ign2Group1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle8.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm6
        '
        Me.Ign2Group1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm6.Location = New System.Drawing.Point(236, 33)
        Me.Ign2Group1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm6.Name = "Ign2Group1Rpm6"
        Me.Ign2Group1Rpm6.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm6.TabIndex = 111
        Me.Ign2Group1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign2Group1Angle7
        '
        Me.Ign2Group1Angle7.DecimalPlaces = 1
        Me.Ign2Group1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle7.Location = New System.Drawing.Point(282, 57)
        Me.Ign2Group1Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle7.Name = "Ign2Group1Angle7"
        Me.Ign2Group1Angle7.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle7.TabIndex = 132
        Me.Ign2Group1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle7.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle6
        '
        Me.Ign2Group1Angle6.DecimalPlaces = 1
        Me.Ign2Group1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle6.Location = New System.Drawing.Point(236, 57)
        Me.Ign2Group1Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle6.Name = "Ign2Group1Angle6"
        Me.Ign2Group1Angle6.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle6.TabIndex = 131
        Me.Ign2Group1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle6.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Angle5
        '
        Me.Ign2Group1Angle5.DecimalPlaces = 1
        Me.Ign2Group1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle5.Location = New System.Drawing.Point(190, 57)
        Me.Ign2Group1Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle5.Name = "Ign2Group1Angle5"
        Me.Ign2Group1Angle5.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle5.TabIndex = 130
        Me.Ign2Group1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle5.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm1
        '
        Me.Ign2Group1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm1.Location = New System.Drawing.Point(6, 33)
        Me.Ign2Group1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm1.Name = "Ign2Group1Rpm1"
        Me.Ign2Group1Rpm1.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm1.TabIndex = 106
        Me.Ign2Group1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Ign2Group1Angle4
        '
        Me.Ign2Group1Angle4.DecimalPlaces = 1
        Me.Ign2Group1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle4.Location = New System.Drawing.Point(144, 57)
        Me.Ign2Group1Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle4.Name = "Ign2Group1Angle4"
        Me.Ign2Group1Angle4.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle4.TabIndex = 129
        Me.Ign2Group1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle4.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm2
        '
        Me.Ign2Group1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm2.Location = New System.Drawing.Point(52, 33)
        Me.Ign2Group1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm2.Name = "Ign2Group1Rpm2"
        Me.Ign2Group1Rpm2.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm2.TabIndex = 107
        Me.Ign2Group1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign2Group1Angle3
        '
        Me.Ign2Group1Angle3.DecimalPlaces = 1
        Me.Ign2Group1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle3.Location = New System.Drawing.Point(98, 57)
        Me.Ign2Group1Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle3.Name = "Ign2Group1Angle3"
        Me.Ign2Group1Angle3.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle3.TabIndex = 128
        Me.Ign2Group1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm3
        '
        Me.Ign2Group1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm3.Location = New System.Drawing.Point(98, 33)
        Me.Ign2Group1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm3.Name = "Ign2Group1Rpm3"
        Me.Ign2Group1Rpm3.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm3.TabIndex = 108
        Me.Ign2Group1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Ign2Group1Angle2
        '
        Me.Ign2Group1Angle2.DecimalPlaces = 1
        Me.Ign2Group1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle2.Location = New System.Drawing.Point(52, 57)
        Me.Ign2Group1Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle2.Name = "Ign2Group1Angle2"
        Me.Ign2Group1Angle2.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle2.TabIndex = 127
        Me.Ign2Group1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm4
        '
        Me.Ign2Group1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm4.Location = New System.Drawing.Point(144, 33)
        Me.Ign2Group1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm4.Name = "Ign2Group1Rpm4"
        Me.Ign2Group1Rpm4.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm4.TabIndex = 109
        Me.Ign2Group1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign2Group1Angle1
        '
        Me.Ign2Group1Angle1.DecimalPlaces = 1
        Me.Ign2Group1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group1Angle1.Location = New System.Drawing.Point(6, 57)
        Me.Ign2Group1Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group1Angle1.Name = "Ign2Group1Angle1"
        Me.Ign2Group1Angle1.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Angle1.TabIndex = 126
        Me.Ign2Group1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Angle1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group1Rpm5
        '
        Me.Ign2Group1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm5.Location = New System.Drawing.Point(190, 33)
        Me.Ign2Group1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm5.Name = "Ign2Group1Rpm5"
        Me.Ign2Group1Rpm5.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm5.TabIndex = 110
        Me.Ign2Group1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label221.Location = New System.Drawing.Point(417, 17)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(38, 12)
        Me.Label221.TabIndex = 125
        Me.Label221.Text = "Point 10"
        '
        'Ign2Group1Rpm7
        '
        Me.Ign2Group1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm7.Location = New System.Drawing.Point(282, 33)
        Me.Ign2Group1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm7.Name = "Ign2Group1Rpm7"
        Me.Ign2Group1Rpm7.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm7.TabIndex = 112
        Me.Ign2Group1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label222.Location = New System.Drawing.Point(371, 17)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(33, 12)
        Me.Label222.TabIndex = 124
        Me.Label222.Text = "Point 9"
        '
        'Ign2Group1Rpm8
        '
        Me.Ign2Group1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm8.Location = New System.Drawing.Point(328, 33)
        Me.Ign2Group1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm8.Name = "Ign2Group1Rpm8"
        Me.Ign2Group1Rpm8.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm8.TabIndex = 113
        Me.Ign2Group1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label223.Location = New System.Drawing.Point(325, 17)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(33, 12)
        Me.Label223.TabIndex = 123
        Me.Label223.Text = "Point 8"
        '
        'Ign2Group1Rpm9
        '
        Me.Ign2Group1Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm9.Location = New System.Drawing.Point(374, 33)
        Me.Ign2Group1Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm9.Name = "Ign2Group1Rpm9"
        Me.Ign2Group1Rpm9.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm9.TabIndex = 114
        Me.Ign2Group1Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label224.Location = New System.Drawing.Point(279, 17)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(33, 12)
        Me.Label224.TabIndex = 122
        Me.Label224.Text = "Point 7"
        '
        'Ign2Group1Rpm10
        '
        Me.Ign2Group1Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group1Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm10.Location = New System.Drawing.Point(420, 33)
        Me.Ign2Group1Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group1Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group1Rpm10.Name = "Ign2Group1Rpm10"
        Me.Ign2Group1Rpm10.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group1Rpm10.TabIndex = 115
        Me.Ign2Group1Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group1Rpm10.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label225.Location = New System.Drawing.Point(233, 17)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(33, 12)
        Me.Label225.TabIndex = 121
        Me.Label225.Text = "Point 6"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label226.Location = New System.Drawing.Point(3, 17)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(33, 12)
        Me.Label226.TabIndex = 116
        Me.Label226.Text = "Point 1"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label227.Location = New System.Drawing.Point(187, 17)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(33, 12)
        Me.Label227.TabIndex = 120
        Me.Label227.Text = "Point 5"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label228.Location = New System.Drawing.Point(49, 17)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(33, 12)
        Me.Label228.TabIndex = 117
        Me.Label228.Text = "Point 2"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label229.Location = New System.Drawing.Point(141, 17)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(33, 12)
        Me.Label229.TabIndex = 119
        Me.Label229.Text = "Point 4"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label230.Location = New System.Drawing.Point(95, 17)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(33, 12)
        Me.Label230.TabIndex = 118
        Me.Label230.Text = "Point 3"
        '
        'NrIgnPoints2
        '
        Me.NrIgnPoints2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NrIgnPoints2.Location = New System.Drawing.Point(12, 20)
        Me.NrIgnPoints2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NrIgnPoints2.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints2.Name = "NrIgnPoints2"
        Me.NrIgnPoints2.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints2.TabIndex = 183
        Me.NrIgnPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints2.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label231.Location = New System.Drawing.Point(70, 22)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(78, 13)
        Me.Label231.TabIndex = 184
        Me.Label231.Text = "Nr. of Points"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox5.Controls.Add(Me.Label386)
        Me.GroupBox5.Controls.Add(Me.ButtonCopyIgn1Angle)
        Me.GroupBox5.Controls.Add(Me.Label384)
        Me.GroupBox5.Controls.Add(Me.ButtonCopyIgn1Revs)
        Me.GroupBox5.Controls.Add(Me.GroupBox11)
        Me.GroupBox5.Controls.Add(Me.GroupBox12)
        Me.GroupBox5.Controls.Add(Me.GroupBox_IgnMap1)
        Me.GroupBox5.Controls.Add(Me.NrIgnPoints1)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1220, 318)
        Me.GroupBox5.TabIndex = 151
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ignition Map #1"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label386.Location = New System.Drawing.Point(544, 22)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(208, 13)
        Me.Label386.TabIndex = 190
        Me.Label386.Text = "Copy Angles to Gear Group 2 and 3"
        '
        'ButtonCopyIgn1Angle
        '
        Me.ButtonCopyIgn1Angle.Location = New System.Drawing.Point(518, 18)
        Me.ButtonCopyIgn1Angle.Name = "ButtonCopyIgn1Angle"
        Me.ButtonCopyIgn1Angle.Size = New System.Drawing.Size(20, 20)
        Me.ButtonCopyIgn1Angle.TabIndex = 189
        Me.ButtonCopyIgn1Angle.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label384.Location = New System.Drawing.Point(222, 24)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(199, 13)
        Me.Label384.TabIndex = 188
        Me.Label384.Text = "Copy Revs to Gear Group 2 and 3"
        '
        'ButtonCopyIgn1Revs
        '
        Me.ButtonCopyIgn1Revs.Location = New System.Drawing.Point(196, 20)
        Me.ButtonCopyIgn1Revs.Name = "ButtonCopyIgn1Revs"
        Me.ButtonCopyIgn1Revs.Size = New System.Drawing.Size(20, 20)
        Me.ButtonCopyIgn1Revs.TabIndex = 187
        Me.ButtonCopyIgn1Revs.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle25)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle24)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle23)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle22)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle21)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle20)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle19)
        Me.GroupBox11.Controls.Add(Me.Label123)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle18)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle17)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle16)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle15)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle14)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle13)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle12)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle11)
        Me.GroupBox11.Controls.Add(Me.Label124)
        Me.GroupBox11.Controls.Add(Me.Label125)
        Me.GroupBox11.Controls.Add(Me.Label126)
        Me.GroupBox11.Controls.Add(Me.Label127)
        Me.GroupBox11.Controls.Add(Me.Label128)
        Me.GroupBox11.Controls.Add(Me.Label129)
        Me.GroupBox11.Controls.Add(Me.Label130)
        Me.GroupBox11.Controls.Add(Me.Label131)
        Me.GroupBox11.Controls.Add(Me.Label132)
        Me.GroupBox11.Controls.Add(Me.Label133)
        Me.GroupBox11.Controls.Add(Me.Label134)
        Me.GroupBox11.Controls.Add(Me.Label135)
        Me.GroupBox11.Controls.Add(Me.Label136)
        Me.GroupBox11.Controls.Add(Me.Label137)
        Me.GroupBox11.Controls.Add(Me.Label138)
        Me.GroupBox11.Controls.Add(Me.Label139)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm21)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm22)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm23)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm24)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm25)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm16)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm11)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm12)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm13)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm14)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm15)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm17)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm18)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm19)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm20)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle10)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle9)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle8)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm6)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle7)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle6)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle5)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm1)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle4)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm2)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle3)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm3)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle2)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm4)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Angle1)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm5)
        Me.GroupBox11.Controls.Add(Me.Label140)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm7)
        Me.GroupBox11.Controls.Add(Me.Label141)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm8)
        Me.GroupBox11.Controls.Add(Me.Label142)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm9)
        Me.GroupBox11.Controls.Add(Me.Label143)
        Me.GroupBox11.Controls.Add(Me.Ign1Group3Rpm10)
        Me.GroupBox11.Controls.Add(Me.Label144)
        Me.GroupBox11.Controls.Add(Me.Label145)
        Me.GroupBox11.Controls.Add(Me.Label146)
        Me.GroupBox11.Controls.Add(Me.Label147)
        Me.GroupBox11.Controls.Add(Me.Label148)
        Me.GroupBox11.Controls.Add(Me.Label149)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1203, 83)
        Me.GroupBox11.TabIndex = 185
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Gear Group 3"
        '
        'Ign1Group3Angle25
        '
        Me.Ign1Group3Angle25.DecimalPlaces = 1
        Me.Ign1Group3Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle25.Location = New System.Drawing.Point(1110, 57)
        Me.Ign1Group3Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle25.Name = "Ign1Group3Angle25"
        Me.Ign1Group3Angle25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle25.TabIndex = 180
        Me.Ign1Group3Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle24
        '
        Me.Ign1Group3Angle24.DecimalPlaces = 1
        Me.Ign1Group3Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle24.Location = New System.Drawing.Point(1064, 57)
        Me.Ign1Group3Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle24.Name = "Ign1Group3Angle24"
        Me.Ign1Group3Angle24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle24.TabIndex = 179
        Me.Ign1Group3Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle23
        '
        Me.Ign1Group3Angle23.DecimalPlaces = 1
        Me.Ign1Group3Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle23.Location = New System.Drawing.Point(1018, 57)
        Me.Ign1Group3Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle23.Name = "Ign1Group3Angle23"
        Me.Ign1Group3Angle23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle23.TabIndex = 178
        Me.Ign1Group3Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle22
        '
        Me.Ign1Group3Angle22.DecimalPlaces = 1
        Me.Ign1Group3Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle22.Location = New System.Drawing.Point(972, 57)
        Me.Ign1Group3Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle22.Name = "Ign1Group3Angle22"
        Me.Ign1Group3Angle22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle22.TabIndex = 177
        Me.Ign1Group3Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle21
        '
        Me.Ign1Group3Angle21.DecimalPlaces = 1
        Me.Ign1Group3Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle21.Location = New System.Drawing.Point(926, 57)
        Me.Ign1Group3Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle21.Name = "Ign1Group3Angle21"
        Me.Ign1Group3Angle21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle21.TabIndex = 176
        Me.Ign1Group3Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle20
        '
        Me.Ign1Group3Angle20.DecimalPlaces = 1
        Me.Ign1Group3Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle20.Location = New System.Drawing.Point(880, 57)
        Me.Ign1Group3Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle20.Name = "Ign1Group3Angle20"
        Me.Ign1Group3Angle20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle20.TabIndex = 175
        Me.Ign1Group3Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle19
        '
        Me.Ign1Group3Angle19.DecimalPlaces = 1
        Me.Ign1Group3Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle19.Location = New System.Drawing.Point(834, 57)
        Me.Ign1Group3Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle19.Name = "Ign1Group3Angle19"
        Me.Ign1Group3Angle19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle19.TabIndex = 174
        Me.Ign1Group3Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label123.Location = New System.Drawing.Point(1160, 58)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(28, 13)
        Me.Label123.TabIndex = 105
        Me.Label123.Text = "deg"
        '
        'Ign1Group3Angle18
        '
        Me.Ign1Group3Angle18.DecimalPlaces = 1
        Me.Ign1Group3Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle18.Location = New System.Drawing.Point(788, 57)
        Me.Ign1Group3Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle18.Name = "Ign1Group3Angle18"
        Me.Ign1Group3Angle18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle18.TabIndex = 173
        Me.Ign1Group3Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle17
        '
        Me.Ign1Group3Angle17.DecimalPlaces = 1
        Me.Ign1Group3Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle17.Location = New System.Drawing.Point(742, 57)
        Me.Ign1Group3Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle17.Name = "Ign1Group3Angle17"
        Me.Ign1Group3Angle17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle17.TabIndex = 172
        Me.Ign1Group3Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Angle16
        '
        Me.Ign1Group3Angle16.DecimalPlaces = 1
        Me.Ign1Group3Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle16.Location = New System.Drawing.Point(696, 57)
        Me.Ign1Group3Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle16.Name = "Ign1Group3Angle16"
        Me.Ign1Group3Angle16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle16.TabIndex = 171
        Me.Ign1Group3Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
    End Sub

End Class
