Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.Ign1Group1Angle8.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm6.Location = New System.Drawing.Point(236, 33)
        Me.Ign1Group1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm6.Name = "Ign1Group1Rpm6"
        Me.Ign1Group1Rpm6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm6.TabIndex = 111
        Me.Ign1Group1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Ign1Group1Angle7.DecimalPlaces = 1
        Me.Ign1Group1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle7.Location = New System.Drawing.Point(282, 57)
        Me.Ign1Group1Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle7.Name = "Ign1Group1Angle7"
        Me.Ign1Group1Angle7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle7.TabIndex = 132
        Me.Ign1Group1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle7.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Angle6.DecimalPlaces = 1
        Me.Ign1Group1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle6.Location = New System.Drawing.Point(236, 57)
        Me.Ign1Group1Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle6.Name = "Ign1Group1Angle6"
        Me.Ign1Group1Angle6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle6.TabIndex = 131
        Me.Ign1Group1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle6.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Angle5.DecimalPlaces = 1
        Me.Ign1Group1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle5.Location = New System.Drawing.Point(190, 57)
        Me.Ign1Group1Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle5.Name = "Ign1Group1Angle5"
        Me.Ign1Group1Angle5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle5.TabIndex = 130
        Me.Ign1Group1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle5.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm1.Location = New System.Drawing.Point(6, 33)
        Me.Ign1Group1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm1.Name = "Ign1Group1Rpm1"
        Me.Ign1Group1Rpm1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm1.TabIndex = 106
        Me.Ign1Group1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Ign1Group1Angle4.DecimalPlaces = 1
        Me.Ign1Group1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle4.Location = New System.Drawing.Point(144, 57)
        Me.Ign1Group1Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle4.Name = "Ign1Group1Angle4"
        Me.Ign1Group1Angle4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle4.TabIndex = 129
        Me.Ign1Group1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle4.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm2.Location = New System.Drawing.Point(52, 33)
        Me.Ign1Group1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm2.Name = "Ign1Group1Rpm2"
        Me.Ign1Group1Rpm2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm2.TabIndex = 107
        Me.Ign1Group1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.Ign1Group1Angle3.DecimalPlaces = 1
        Me.Ign1Group1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle3.Location = New System.Drawing.Point(98, 57)
        Me.Ign1Group1Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle3.Name = "Ign1Group1Angle3"
        Me.Ign1Group1Angle3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle3.TabIndex = 128
        Me.Ign1Group1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm3.Location = New System.Drawing.Point(98, 33)
        Me.Ign1Group1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm3.Name = "Ign1Group1Rpm3"
        Me.Ign1Group1Rpm3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm3.TabIndex = 108
        Me.Ign1Group1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.Ign1Group1Angle2.DecimalPlaces = 1
        Me.Ign1Group1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle2.Location = New System.Drawing.Point(52, 57)
        Me.Ign1Group1Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle2.Name = "Ign1Group1Angle2"
        Me.Ign1Group1Angle2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle2.TabIndex = 127
        Me.Ign1Group1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm4.Location = New System.Drawing.Point(144, 33)
        Me.Ign1Group1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm4.Name = "Ign1Group1Rpm4"
        Me.Ign1Group1Rpm4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm4.TabIndex = 109
        Me.Ign1Group1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Ign1Group1Angle1.DecimalPlaces = 1
        Me.Ign1Group1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group1Angle1.Location = New System.Drawing.Point(6, 57)
        Me.Ign1Group1Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group1Angle1.Name = "Ign1Group1Angle1"
        Me.Ign1Group1Angle1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Angle1.TabIndex = 126
        Me.Ign1Group1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Angle1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm5.Location = New System.Drawing.Point(190, 33)
        Me.Ign1Group1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm5.Name = "Ign1Group1Rpm5"
        Me.Ign1Group1Rpm5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm5.TabIndex = 110
        Me.Ign1Group1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(417, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 12)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Point 10"
        Me.Ign1Group1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm7.Location = New System.Drawing.Point(282, 33)
        Me.Ign1Group1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm7.Name = "Ign1Group1Rpm7"
        Me.Ign1Group1Rpm7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm7.TabIndex = 112
        Me.Ign1Group1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(371, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 12)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Point 9"
        Me.Ign1Group1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm8.Location = New System.Drawing.Point(328, 33)
        Me.Ign1Group1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm8.Name = "Ign1Group1Rpm8"
        Me.Ign1Group1Rpm8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm8.TabIndex = 113
        Me.Ign1Group1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(325, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 12)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Point 8"
        Me.Ign1Group1Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm9.Location = New System.Drawing.Point(374, 33)
        Me.Ign1Group1Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm9.Name = "Ign1Group1Rpm9"
        Me.Ign1Group1Rpm9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm9.TabIndex = 114
        Me.Ign1Group1Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(279, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 12)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Point 7"
        Me.Ign1Group1Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group1Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm10.Location = New System.Drawing.Point(420, 33)
        Me.Ign1Group1Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group1Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group1Rpm10.Name = "Ign1Group1Rpm10"
        Me.Ign1Group1Rpm10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group1Rpm10.TabIndex = 115
        Me.Ign1Group1Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group1Rpm10.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(233, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 12)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Point 6"
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 12)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Point 1"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(187, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 12)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Point 5"
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(49, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 12)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "Point 2"
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(141, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 12)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "Point 4"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(95, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 12)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "Point 3"
        Me.NrIgnPoints1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NrIgnPoints1.Location = New System.Drawing.Point(12, 20)
        Me.NrIgnPoints1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NrIgnPoints1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints1.Name = "NrIgnPoints1"
        Me.NrIgnPoints1.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints1.TabIndex = 183
        Me.NrIgnPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints1.Value = New Decimal(New Integer() {25, 0, 0, 0})
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(70, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 184
        Me.Label13.Text = "Nr. of Points"
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(315, 694)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(74, 13)
        Me.Label89.TabIndex = 150
        Me.Label89.Text = "Advance [°]"
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(254, 692)
        Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(55, 20)
        Me.Advance.TabIndex = 149
        Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(545, 694)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 143
        Me.Label86.Text = "Select Ignition Map"
        Me.IgnitionMap.Location = New System.Drawing.Point(484, 692)
        Me.IgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IgnitionMap.Name = "IgnitionMap"
        Me.IgnitionMap.Size = New System.Drawing.Size(55, 20)
        Me.IgnitionMap.TabIndex = 142
        Me.IgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(85, 716)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(147, 13)
        Me.Label84.TabIndex = 139
        Me.Label84.Text = "Delay Compensation [us]"
        Me.DelayComp.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.DelayComp.Location = New System.Drawing.Point(24, 716)
        Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(55, 20)
        Me.DelayComp.TabIndex = 138
        Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DelayComp.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(85, 744)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 13)
        Me.Label83.TabIndex = 137
        Me.Label83.Text = "Rev Limit [rpm]"
        Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(24, 742)
        Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(55, 20)
        Me.RevLimit.TabIndex = 136
        Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(85, 692)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 13)
        Me.Label82.TabIndex = 136
        Me.Label82.Text = "Static Angle [°]"
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(24, 690)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.StaticAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(55, 20)
        Me.StaticAngle.TabIndex = 136
        Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StaticAngle.Value = New Decimal(New Integer() {34, 0, 0, 0})
        Me.TabPvParameters.Controls.Add(Me.ButtonTestPvOpen)
        Me.TabPvParameters.Controls.Add(Me.ButtonTestPvClose)
        Me.TabPvParameters.Controls.Add(Me.GroupBox8)
        Me.TabPvParameters.Controls.Add(Me.GroupBox1)
        Me.TabPvParameters.Controls.Add(Me.PowerUpTest)
        Me.TabPvParameters.Controls.Add(Me.Label93)
        Me.TabPvParameters.Controls.Add(Me.Deviation)
        Me.TabPvParameters.Controls.Add(Me.Label92)
        Me.TabPvParameters.Controls.Add(Me.OpenPosition)
        Me.TabPvParameters.Controls.Add(Me.Label91)
        Me.TabPvParameters.Controls.Add(Me.ClosePosition)
        Me.TabPvParameters.Controls.Add(Me.Label90)
        Me.TabPvParameters.Controls.Add(Me.PvMap)
        Me.TabPvParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabPvParameters.Name = "TabPvParameters"
        Me.TabPvParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPvParameters.Size = New System.Drawing.Size(1241, 810)
        Me.TabPvParameters.TabIndex = 1
        Me.TabPvParameters.Text = "PV Parameters"
        Me.TabPvParameters.UseVisualStyleBackColor = True
        Me.ButtonTestPvOpen.Location = New System.Drawing.Point(31, 637)
        Me.ButtonTestPvOpen.Name = "ButtonTestPvOpen"
        Me.ButtonTestPvOpen.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvOpen.TabIndex = 159
        Me.ButtonTestPvOpen.Text = "Test Open"
        Me.ButtonTestPvOpen.UseVisualStyleBackColor = True
        Me.ButtonTestPvClose.Location = New System.Drawing.Point(31, 611)
        Me.ButtonTestPvClose.Name = "ButtonTestPvClose"
        Me.ButtonTestPvClose.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvClose.TabIndex = 158
        Me.ButtonTestPvClose.Text = "Test Close"
        Me.ButtonTestPvClose.UseVisualStyleBackColor = True
        Me.GroupBox8.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.GroupBox19)
        Me.GroupBox8.Controls.Add(Me.GroupBox20)
        Me.GroupBox8.Controls.Add(Me.Label274)
        Me.GroupBox8.Controls.Add(Me.Pv2NrPoints)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(622, 15)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(597, 550)
        Me.GroupBox8.TabIndex = 157
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "PV map #2"
        Me.GroupBox9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle8)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle7)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle6)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle5)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle4)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle3)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle2)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps3Angle1)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle8)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle7)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle6)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle5)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle4)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle3)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle2)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps2Angle1)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle8)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle7)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle6)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle5)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle4)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle3)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle2)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm6)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm1)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm2)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm3)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm4)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Tps1Angle1)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm5)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm7)
        Me.GroupBox9.Controls.Add(Me.Pv2Group2Rpm8)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox9.TabIndex = 156
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Gear Group 2"
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 119)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 13)
        Me.Label57.TabIndex = 154
        Me.Label57.Text = "TPS 67-100%"
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 93)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(66, 13)
        Me.Label58.TabIndex = 153
        Me.Label58.Text = "TPS 34-66%"
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.Location = New System.Drawing.Point(6, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(60, 13)
        Me.Label59.TabIndex = 152
        Me.Label59.Text = "TPS 0-33%"
        Me.Pv2Group2Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv2Group2Tps3Angle8.Name = "Pv2Group2Tps3Angle8"
        Me.Pv2Group2Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle8.TabIndex = 151
        Me.Pv2Group2Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv2Group2Tps3Angle7.Name = "Pv2Group2Tps3Angle7"
        Me.Pv2Group2Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle7.TabIndex = 150
        Me.Pv2Group2Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv2Group2Tps3Angle6.Name = "Pv2Group2Tps3Angle6"
        Me.Pv2Group2Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle6.TabIndex = 149
        Me.Pv2Group2Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv2Group2Tps3Angle5.Name = "Pv2Group2Tps3Angle5"
        Me.Pv2Group2Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle5.TabIndex = 148
        Me.Pv2Group2Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv2Group2Tps3Angle4.Name = "Pv2Group2Tps3Angle4"
        Me.Pv2Group2Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle4.TabIndex = 147
        Me.Pv2Group2Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv2Group2Tps3Angle3.Name = "Pv2Group2Tps3Angle3"
        Me.Pv2Group2Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle3.TabIndex = 146
        Me.Pv2Group2Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        Me.Pv2Group2Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv2Group2Tps3Angle2.Name = "Pv2Group2Tps3Angle2"
        Me.Pv2Group2Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle2.TabIndex = 145
        Me.Pv2Group2Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(544, 119)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 13)
        Me.Label60.TabIndex = 143
        Me.Label60.Text = "%"
        Me.Pv2Group2Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv2Group2Tps3Angle1.Name = "Pv2Group2Tps3Angle1"
        Me.Pv2Group2Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps3Angle1.TabIndex = 144
        Me.Pv2Group2Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv2Group2Tps2Angle8.Name = "Pv2Group2Tps2Angle8"
    End Sub

End Class
