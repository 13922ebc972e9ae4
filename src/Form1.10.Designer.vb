Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Ign1Group3Rpm4
        '
        Me.Ign1Group3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm4.Name = "Ign1Group3Rpm4"
        Me.Ign1Group3Rpm4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm4.TabIndex = 109
        Me.Ign1Group3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign1Group3Angle1
        '
        Me.Ign1Group3Angle1.DecimalPlaces = 1
        Me.Ign1Group3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group3Angle1.Location = New System.Drawing.Point(6, 57)
        Me.Ign1Group3Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group3Angle1.Name = "Ign1Group3Angle1"
        Me.Ign1Group3Angle1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Angle1.TabIndex = 126
        Me.Ign1Group3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Angle1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group3Rpm5
        '
        Me.Ign1Group3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm5.Location = New System.Drawing.Point(190, 33)
        Me.Ign1Group3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm5.Name = "Ign1Group3Rpm5"
        Me.Ign1Group3Rpm5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm5.TabIndex = 110
        Me.Ign1Group3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label140.Location = New System.Drawing.Point(417, 17)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(38, 12)
        Me.Label140.TabIndex = 125
        Me.Label140.Text = "Point 10"
        '
        'Ign1Group3Rpm7
        '
        Me.Ign1Group3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm7.Location = New System.Drawing.Point(282, 33)
        Me.Ign1Group3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm7.Name = "Ign1Group3Rpm7"
        Me.Ign1Group3Rpm7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm7.TabIndex = 112
        Me.Ign1Group3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label141.Location = New System.Drawing.Point(371, 17)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(33, 12)
        Me.Label141.TabIndex = 124
        Me.Label141.Text = "Point 9"
        '
        'Ign1Group3Rpm8
        '
        Me.Ign1Group3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm8.Location = New System.Drawing.Point(328, 33)
        Me.Ign1Group3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm8.Name = "Ign1Group3Rpm8"
        Me.Ign1Group3Rpm8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm8.TabIndex = 113
        Me.Ign1Group3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label142.Location = New System.Drawing.Point(325, 17)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(33, 12)
        Me.Label142.TabIndex = 123
        Me.Label142.Text = "Point 8"
        '
        'Ign1Group3Rpm9
        '
        Me.Ign1Group3Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm9.Location = New System.Drawing.Point(374, 33)
        Me.Ign1Group3Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm9.Name = "Ign1Group3Rpm9"
        Me.Ign1Group3Rpm9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm9.TabIndex = 114
        Me.Ign1Group3Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label143.Location = New System.Drawing.Point(279, 17)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(33, 12)
        Me.Label143.TabIndex = 122
        Me.Label143.Text = "Point 7"
        '
        'Ign1Group3Rpm10
        '
        Me.Ign1Group3Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm10.Location = New System.Drawing.Point(420, 33)
        Me.Ign1Group3Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group3Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group3Rpm10.Name = "Ign1Group3Rpm10"
        Me.Ign1Group3Rpm10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group3Rpm10.TabIndex = 115
        Me.Ign1Group3Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group3Rpm10.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label144.Location = New System.Drawing.Point(233, 17)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(33, 12)
        Me.Label144.TabIndex = 121
        Me.Label144.Text = "Point 6"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label145.Location = New System.Drawing.Point(3, 17)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(33, 12)
        Me.Label145.TabIndex = 116
        Me.Label145.Text = "Point 1"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label146.Location = New System.Drawing.Point(187, 17)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(33, 12)
        Me.Label146.TabIndex = 120
        Me.Label146.Text = "Point 5"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label147.Location = New System.Drawing.Point(49, 17)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(33, 12)
        Me.Label147.TabIndex = 117
        Me.Label147.Text = "Point 2"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label148.Location = New System.Drawing.Point(141, 17)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(33, 12)
        Me.Label148.TabIndex = 119
        Me.Label148.Text = "Point 4"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label149.Location = New System.Drawing.Point(95, 17)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(33, 12)
        Me.Label149.TabIndex = 118
        Me.Label149.Text = "Point 3"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle25)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle24)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle23)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle22)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle21)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle20)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle19)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle18)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle17)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle16)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle15)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle14)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle13)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle12)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle11)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.Label33)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label36)
        Me.GroupBox12.Controls.Add(Me.Label37)
        Me.GroupBox12.Controls.Add(Me.Label38)
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Controls.Add(Me.Label109)
        Me.GroupBox12.Controls.Add(Me.Label110)
        Me.GroupBox12.Controls.Add(Me.Label111)
        Me.GroupBox12.Controls.Add(Me.Label112)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm21)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm22)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm23)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm24)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm25)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm16)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm11)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm12)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm13)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm14)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm15)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm17)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm18)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm19)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm20)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle10)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle9)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle8)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm6)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle7)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle6)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle5)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm1)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle4)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm2)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle3)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm3)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle2)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm4)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Angle1)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm5)
        Me.GroupBox12.Controls.Add(Me.Label113)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm7)
        Me.GroupBox12.Controls.Add(Me.Label114)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm8)
        Me.GroupBox12.Controls.Add(Me.Label115)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm9)
        Me.GroupBox12.Controls.Add(Me.Label116)
        Me.GroupBox12.Controls.Add(Me.Ign1Group2Rpm10)
        Me.GroupBox12.Controls.Add(Me.Label117)
        Me.GroupBox12.Controls.Add(Me.Label118)
        Me.GroupBox12.Controls.Add(Me.Label119)
        Me.GroupBox12.Controls.Add(Me.Label120)
        Me.GroupBox12.Controls.Add(Me.Label121)
        Me.GroupBox12.Controls.Add(Me.Label122)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1203, 83)
        Me.GroupBox12.TabIndex = 186
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Gear Group 2"
        '
        'Ign1Group2Angle25
        '
        Me.Ign1Group2Angle25.DecimalPlaces = 1
        Me.Ign1Group2Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle25.Location = New System.Drawing.Point(1110, 57)
        Me.Ign1Group2Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle25.Name = "Ign1Group2Angle25"
        Me.Ign1Group2Angle25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle25.TabIndex = 180
        Me.Ign1Group2Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle24
        '
        Me.Ign1Group2Angle24.DecimalPlaces = 1
        Me.Ign1Group2Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle24.Location = New System.Drawing.Point(1064, 57)
        Me.Ign1Group2Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle24.Name = "Ign1Group2Angle24"
        Me.Ign1Group2Angle24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle24.TabIndex = 179
        Me.Ign1Group2Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle23
        '
        Me.Ign1Group2Angle23.DecimalPlaces = 1
        Me.Ign1Group2Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle23.Location = New System.Drawing.Point(1018, 57)
        Me.Ign1Group2Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle23.Name = "Ign1Group2Angle23"
        Me.Ign1Group2Angle23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle23.TabIndex = 178
        Me.Ign1Group2Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle22
        '
        Me.Ign1Group2Angle22.DecimalPlaces = 1
        Me.Ign1Group2Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle22.Location = New System.Drawing.Point(972, 57)
        Me.Ign1Group2Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle22.Name = "Ign1Group2Angle22"
        Me.Ign1Group2Angle22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle22.TabIndex = 177
        Me.Ign1Group2Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle21
        '
        Me.Ign1Group2Angle21.DecimalPlaces = 1
        Me.Ign1Group2Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle21.Location = New System.Drawing.Point(926, 57)
        Me.Ign1Group2Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle21.Name = "Ign1Group2Angle21"
        Me.Ign1Group2Angle21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle21.TabIndex = 176
        Me.Ign1Group2Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle20
        '
        Me.Ign1Group2Angle20.DecimalPlaces = 1
        Me.Ign1Group2Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle20.Location = New System.Drawing.Point(880, 57)
        Me.Ign1Group2Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle20.Name = "Ign1Group2Angle20"
        Me.Ign1Group2Angle20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle20.TabIndex = 175
        Me.Ign1Group2Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle19
        '
        Me.Ign1Group2Angle19.DecimalPlaces = 1
        Me.Ign1Group2Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle19.Location = New System.Drawing.Point(834, 57)
        Me.Ign1Group2Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle19.Name = "Ign1Group2Angle19"
        Me.Ign1Group2Angle19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle19.TabIndex = 174
        Me.Ign1Group2Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(1160, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 13)
        Me.Label27.TabIndex = 105
        Me.Label27.Text = "deg"
        '
        'Ign1Group2Angle18
        '
        Me.Ign1Group2Angle18.DecimalPlaces = 1
        Me.Ign1Group2Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle18.Location = New System.Drawing.Point(788, 57)
        Me.Ign1Group2Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle18.Name = "Ign1Group2Angle18"
        Me.Ign1Group2Angle18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle18.TabIndex = 173
        Me.Ign1Group2Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle17
        '
        Me.Ign1Group2Angle17.DecimalPlaces = 1
        Me.Ign1Group2Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle17.Location = New System.Drawing.Point(742, 57)
        Me.Ign1Group2Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle17.Name = "Ign1Group2Angle17"
        Me.Ign1Group2Angle17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle17.TabIndex = 172
        Me.Ign1Group2Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle16
        '
        Me.Ign1Group2Angle16.DecimalPlaces = 1
        Me.Ign1Group2Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle16.Location = New System.Drawing.Point(696, 57)
        Me.Ign1Group2Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle16.Name = "Ign1Group2Angle16"
        Me.Ign1Group2Angle16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle16.TabIndex = 171
        Me.Ign1Group2Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle15
        '
        Me.Ign1Group2Angle15.DecimalPlaces = 1
        Me.Ign1Group2Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle15.Location = New System.Drawing.Point(650, 57)
        Me.Ign1Group2Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle15.Name = "Ign1Group2Angle15"
        Me.Ign1Group2Angle15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle15.TabIndex = 170
        Me.Ign1Group2Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle14
        '
        Me.Ign1Group2Angle14.DecimalPlaces = 1
        Me.Ign1Group2Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle14.Location = New System.Drawing.Point(604, 57)
        Me.Ign1Group2Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle14.Name = "Ign1Group2Angle14"
        Me.Ign1Group2Angle14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle14.TabIndex = 169
        Me.Ign1Group2Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle13
        '
        Me.Ign1Group2Angle13.DecimalPlaces = 1
        Me.Ign1Group2Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle13.Location = New System.Drawing.Point(558, 57)
        Me.Ign1Group2Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle13.Name = "Ign1Group2Angle13"
        Me.Ign1Group2Angle13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle13.TabIndex = 168
        Me.Ign1Group2Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle12
        '
        Me.Ign1Group2Angle12.DecimalPlaces = 1
        Me.Ign1Group2Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle12.Location = New System.Drawing.Point(512, 57)
        Me.Ign1Group2Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle12.Name = "Ign1Group2Angle12"
        Me.Ign1Group2Angle12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle12.TabIndex = 167
        Me.Ign1Group2Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign1Group2Angle11
        '
        Me.Ign1Group2Angle11.DecimalPlaces = 1
        Me.Ign1Group2Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle11.Location = New System.Drawing.Point(466, 57)
        Me.Ign1Group2Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle11.Name = "Ign1Group2Angle11"
        Me.Ign1Group2Angle11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle11.TabIndex = 166
        Me.Ign1Group2Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(923, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 12)
        Me.Label28.TabIndex = 161
        Me.Label28.Text = "Point 21"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(1107, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 12)
        Me.Label29.TabIndex = 165
        Me.Label29.Text = "Point 25"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(969, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 12)
        Me.Label30.TabIndex = 162
        Me.Label30.Text = "Point 22"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(1061, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 12)
        Me.Label31.TabIndex = 164
        Me.Label31.Text = "Point 24"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(1015, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 12)
        Me.Label32.TabIndex = 163
        Me.Label32.Text = "Point 23"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(877, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 12)
        Me.Label33.TabIndex = 160
        Me.Label33.Text = "Point 20"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(831, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 12)
        Me.Label34.TabIndex = 159
        Me.Label34.Text = "Point 19"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(1160, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 13)
        Me.Label35.TabIndex = 104
        Me.Label35.Text = "RPM"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(785, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 12)
        Me.Label36.TabIndex = 158
        Me.Label36.Text = "Point 18"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(739, 17)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 12)
        Me.Label37.TabIndex = 157
        Me.Label37.Text = "Point 17"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(693, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 12)
        Me.Label38.TabIndex = 156
        Me.Label38.Text = "Point 16"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(463, 17)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 12)
        Me.Label39.TabIndex = 151
        Me.Label39.Text = "Point 11"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label109.Location = New System.Drawing.Point(647, 17)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 12)
        Me.Label109.TabIndex = 155
        Me.Label109.Text = "Point 15"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label110.Location = New System.Drawing.Point(509, 17)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(38, 12)
        Me.Label110.TabIndex = 152
        Me.Label110.Text = "Point 12"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.Location = New System.Drawing.Point(601, 17)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(38, 12)
        Me.Label111.TabIndex = 154
        Me.Label111.Text = "Point 14"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label112.Location = New System.Drawing.Point(555, 17)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 12)
        Me.Label112.TabIndex = 153
        Me.Label112.Text = "Point 13"
        '
        'Ign1Group2Rpm21
        '
        Me.Ign1Group2Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm21.Location = New System.Drawing.Point(926, 33)
        Me.Ign1Group2Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm21.Name = "Ign1Group2Rpm21"
        Me.Ign1Group2Rpm21.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm21.TabIndex = 146
        Me.Ign1Group2Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm21.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign1Group2Rpm22
        '
        Me.Ign1Group2Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm22.Location = New System.Drawing.Point(972, 33)
        Me.Ign1Group2Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm22.Name = "Ign1Group2Rpm22"
        Me.Ign1Group2Rpm22.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm22.TabIndex = 147
        Me.Ign1Group2Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign1Group2Rpm23
        '
        Me.Ign1Group2Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm23.Location = New System.Drawing.Point(1018, 33)
        Me.Ign1Group2Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm23.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm23.Name = "Ign1Group2Rpm23"
        Me.Ign1Group2Rpm23.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm23.TabIndex = 148
        Me.Ign1Group2Rpm23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm23.Value = New Decimal(New Integer() {16200, 0, 0, 0})
        '
        'Ign1Group2Rpm24
        '
        Me.Ign1Group2Rpm24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm24.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm24.Location = New System.Drawing.Point(1064, 33)
        Me.Ign1Group2Rpm24.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm24.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm24.Name = "Ign1Group2Rpm24"
        Me.Ign1Group2Rpm24.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm24.TabIndex = 149
        Me.Ign1Group2Rpm24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
