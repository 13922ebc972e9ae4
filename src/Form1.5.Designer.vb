Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Ign2Group3Angle2
        '
        Me.Ign2Group3Angle2.DecimalPlaces = 1
        Me.Ign2Group3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle2.Location = New System.Drawing.Point(52, 57)
        Me.Ign2Group3Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle2.Name = "Ign2Group3Angle2"
        Me.Ign2Group3Angle2.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle2.TabIndex = 127
        Me.Ign2Group3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm4
        '
        Me.Ign2Group3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm4.Location = New System.Drawing.Point(144, 33)
        Me.Ign2Group3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm4.Name = "Ign2Group3Rpm4"
        Me.Ign2Group3Rpm4.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm4.TabIndex = 109
        Me.Ign2Group3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign2Group3Angle1
        '
        Me.Ign2Group3Angle1.DecimalPlaces = 1
        Me.Ign2Group3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle1.Location = New System.Drawing.Point(6, 57)
        Me.Ign2Group3Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle1.Name = "Ign2Group3Angle1"
        Me.Ign2Group3Angle1.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle1.TabIndex = 126
        Me.Ign2Group3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Rpm5
        '
        Me.Ign2Group3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm5.Location = New System.Drawing.Point(190, 33)
        Me.Ign2Group3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm5.Name = "Ign2Group3Rpm5"
        Me.Ign2Group3Rpm5.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm5.TabIndex = 110
        Me.Ign2Group3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label167.Location = New System.Drawing.Point(417, 17)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(38, 12)
        Me.Label167.TabIndex = 125
        Me.Label167.Text = "Point 10"
        '
        'Ign2Group3Rpm7
        '
        Me.Ign2Group3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm7.Location = New System.Drawing.Point(282, 33)
        Me.Ign2Group3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm7.Name = "Ign2Group3Rpm7"
        Me.Ign2Group3Rpm7.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm7.TabIndex = 112
        Me.Ign2Group3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label168.Location = New System.Drawing.Point(371, 17)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(33, 12)
        Me.Label168.TabIndex = 124
        Me.Label168.Text = "Point 9"
        '
        'Ign2Group3Rpm8
        '
        Me.Ign2Group3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm8.Location = New System.Drawing.Point(328, 33)
        Me.Ign2Group3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm8.Name = "Ign2Group3Rpm8"
        Me.Ign2Group3Rpm8.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm8.TabIndex = 113
        Me.Ign2Group3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label169.Location = New System.Drawing.Point(325, 17)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(33, 12)
        Me.Label169.TabIndex = 123
        Me.Label169.Text = "Point 8"
        '
        'Ign2Group3Rpm9
        '
        Me.Ign2Group3Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm9.Location = New System.Drawing.Point(374, 33)
        Me.Ign2Group3Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm9.Name = "Ign2Group3Rpm9"
        Me.Ign2Group3Rpm9.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm9.TabIndex = 114
        Me.Ign2Group3Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label170.Location = New System.Drawing.Point(279, 17)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(33, 12)
        Me.Label170.TabIndex = 122
        Me.Label170.Text = "Point 7"
        '
        'Ign2Group3Rpm10
        '
        Me.Ign2Group3Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm10.Location = New System.Drawing.Point(420, 33)
        Me.Ign2Group3Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group3Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group3Rpm10.Name = "Ign2Group3Rpm10"
        Me.Ign2Group3Rpm10.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Rpm10.TabIndex = 115
        Me.Ign2Group3Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Rpm10.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label171.Location = New System.Drawing.Point(233, 17)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(33, 12)
        Me.Label171.TabIndex = 121
        Me.Label171.Text = "Point 6"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label172.Location = New System.Drawing.Point(3, 17)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(33, 12)
        Me.Label172.TabIndex = 116
        Me.Label172.Text = "Point 1"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label173.Location = New System.Drawing.Point(187, 17)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(33, 12)
        Me.Label173.TabIndex = 120
        Me.Label173.Text = "Point 5"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label174.Location = New System.Drawing.Point(49, 17)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(33, 12)
        Me.Label174.TabIndex = 117
        Me.Label174.Text = "Point 2"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label175.Location = New System.Drawing.Point(141, 17)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(33, 12)
        Me.Label175.TabIndex = 119
        Me.Label175.Text = "Point 4"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label176.Location = New System.Drawing.Point(95, 17)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(33, 12)
        Me.Label176.TabIndex = 118
        Me.Label176.Text = "Point 3"
        '
        'ButtonCopyIgn2Revs
        '
        Me.ButtonCopyIgn2Revs.Location = New System.Drawing.Point(196, 20)
        Me.ButtonCopyIgn2Revs.Name = "ButtonCopyIgn2Revs"
        Me.ButtonCopyIgn2Revs.Size = New System.Drawing.Size(20, 20)
        Me.ButtonCopyIgn2Revs.TabIndex = 189
        Me.ButtonCopyIgn2Revs.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle25)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle24)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle23)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle22)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle21)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle20)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle19)
        Me.GroupBox15.Controls.Add(Me.Label177)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle18)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle17)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle16)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle15)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle14)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle13)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle12)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle11)
        Me.GroupBox15.Controls.Add(Me.Label178)
        Me.GroupBox15.Controls.Add(Me.Label179)
        Me.GroupBox15.Controls.Add(Me.Label180)
        Me.GroupBox15.Controls.Add(Me.Label181)
        Me.GroupBox15.Controls.Add(Me.Label182)
        Me.GroupBox15.Controls.Add(Me.Label183)
        Me.GroupBox15.Controls.Add(Me.Label184)
        Me.GroupBox15.Controls.Add(Me.Label185)
        Me.GroupBox15.Controls.Add(Me.Label186)
        Me.GroupBox15.Controls.Add(Me.Label187)
        Me.GroupBox15.Controls.Add(Me.Label188)
        Me.GroupBox15.Controls.Add(Me.Label189)
        Me.GroupBox15.Controls.Add(Me.Label190)
        Me.GroupBox15.Controls.Add(Me.Label191)
        Me.GroupBox15.Controls.Add(Me.Label192)
        Me.GroupBox15.Controls.Add(Me.Label193)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm21)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm22)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm23)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm24)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm25)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm16)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm11)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm12)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm13)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm14)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm15)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm17)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm18)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm19)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm20)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle10)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle9)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle8)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm6)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle7)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle6)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle5)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm1)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle4)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm2)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle3)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm3)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle2)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm4)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Angle1)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm5)
        Me.GroupBox15.Controls.Add(Me.Label194)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm7)
        Me.GroupBox15.Controls.Add(Me.Label195)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm8)
        Me.GroupBox15.Controls.Add(Me.Label196)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm9)
        Me.GroupBox15.Controls.Add(Me.Label197)
        Me.GroupBox15.Controls.Add(Me.Ign2Group2Rpm10)
        Me.GroupBox15.Controls.Add(Me.Label198)
        Me.GroupBox15.Controls.Add(Me.Label199)
        Me.GroupBox15.Controls.Add(Me.Label200)
        Me.GroupBox15.Controls.Add(Me.Label201)
        Me.GroupBox15.Controls.Add(Me.Label202)
        Me.GroupBox15.Controls.Add(Me.Label203)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(1203, 83)
        Me.GroupBox15.TabIndex = 186
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Gear Group 2"
        '
        'Ign2Group2Angle25
        '
        Me.Ign2Group2Angle25.DecimalPlaces = 1
        Me.Ign2Group2Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle25.Location = New System.Drawing.Point(1110, 57)
        Me.Ign2Group2Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle25.Name = "Ign2Group2Angle25"
        Me.Ign2Group2Angle25.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle25.TabIndex = 180
        Me.Ign2Group2Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle24
        '
        Me.Ign2Group2Angle24.DecimalPlaces = 1
        Me.Ign2Group2Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle24.Location = New System.Drawing.Point(1064, 57)
        Me.Ign2Group2Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle24.Name = "Ign2Group2Angle24"
        Me.Ign2Group2Angle24.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle24.TabIndex = 179
        Me.Ign2Group2Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle23
        '
        Me.Ign2Group2Angle23.DecimalPlaces = 1
        Me.Ign2Group2Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle23.Location = New System.Drawing.Point(1018, 57)
        Me.Ign2Group2Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle23.Name = "Ign2Group2Angle23"
        Me.Ign2Group2Angle23.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle23.TabIndex = 178
        Me.Ign2Group2Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle22
        '
        Me.Ign2Group2Angle22.DecimalPlaces = 1
        Me.Ign2Group2Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle22.Location = New System.Drawing.Point(972, 57)
        Me.Ign2Group2Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle22.Name = "Ign2Group2Angle22"
        Me.Ign2Group2Angle22.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle22.TabIndex = 177
        Me.Ign2Group2Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle21
        '
        Me.Ign2Group2Angle21.DecimalPlaces = 1
        Me.Ign2Group2Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle21.Location = New System.Drawing.Point(926, 57)
        Me.Ign2Group2Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle21.Name = "Ign2Group2Angle21"
        Me.Ign2Group2Angle21.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle21.TabIndex = 176
        Me.Ign2Group2Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle20
        '
        Me.Ign2Group2Angle20.DecimalPlaces = 1
        Me.Ign2Group2Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle20.Location = New System.Drawing.Point(880, 57)
        Me.Ign2Group2Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle20.Name = "Ign2Group2Angle20"
        Me.Ign2Group2Angle20.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle20.TabIndex = 175
        Me.Ign2Group2Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle19
        '
        Me.Ign2Group2Angle19.DecimalPlaces = 1
        Me.Ign2Group2Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle19.Location = New System.Drawing.Point(834, 57)
        Me.Ign2Group2Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle19.Name = "Ign2Group2Angle19"
        Me.Ign2Group2Angle19.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle19.TabIndex = 174
        Me.Ign2Group2Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label177.Location = New System.Drawing.Point(1160, 58)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(28, 13)
        Me.Label177.TabIndex = 105
        Me.Label177.Text = "deg"
        '
        'Ign2Group2Angle18
        '
        Me.Ign2Group2Angle18.DecimalPlaces = 1
        Me.Ign2Group2Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle18.Location = New System.Drawing.Point(788, 57)
        Me.Ign2Group2Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle18.Name = "Ign2Group2Angle18"
        Me.Ign2Group2Angle18.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle18.TabIndex = 173
        Me.Ign2Group2Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle17
        '
        Me.Ign2Group2Angle17.DecimalPlaces = 1
        Me.Ign2Group2Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle17.Location = New System.Drawing.Point(742, 57)
        Me.Ign2Group2Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle17.Name = "Ign2Group2Angle17"
        Me.Ign2Group2Angle17.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle17.TabIndex = 172
        Me.Ign2Group2Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle17.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle16
        '
        Me.Ign2Group2Angle16.DecimalPlaces = 1
        Me.Ign2Group2Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle16.Location = New System.Drawing.Point(696, 57)
        Me.Ign2Group2Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle16.Name = "Ign2Group2Angle16"
        Me.Ign2Group2Angle16.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle16.TabIndex = 171
        Me.Ign2Group2Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle16.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle15
        '
        Me.Ign2Group2Angle15.DecimalPlaces = 1
        Me.Ign2Group2Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle15.Location = New System.Drawing.Point(650, 57)
        Me.Ign2Group2Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle15.Name = "Ign2Group2Angle15"
        Me.Ign2Group2Angle15.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle15.TabIndex = 170
        Me.Ign2Group2Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle15.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle14
        '
        Me.Ign2Group2Angle14.DecimalPlaces = 1
        Me.Ign2Group2Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle14.Location = New System.Drawing.Point(604, 57)
        Me.Ign2Group2Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle14.Name = "Ign2Group2Angle14"
        Me.Ign2Group2Angle14.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle14.TabIndex = 169
        Me.Ign2Group2Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle14.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle13
        '
        Me.Ign2Group2Angle13.DecimalPlaces = 1
        Me.Ign2Group2Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle13.Location = New System.Drawing.Point(558, 57)
        Me.Ign2Group2Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle13.Name = "Ign2Group2Angle13"
        Me.Ign2Group2Angle13.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle13.TabIndex = 168
        Me.Ign2Group2Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle13.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle12
        '
        Me.Ign2Group2Angle12.DecimalPlaces = 1
        Me.Ign2Group2Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle12.Location = New System.Drawing.Point(512, 57)
        Me.Ign2Group2Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle12.Name = "Ign2Group2Angle12"
        Me.Ign2Group2Angle12.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle12.TabIndex = 167
        Me.Ign2Group2Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle12.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group2Angle11
        '
        Me.Ign2Group2Angle11.DecimalPlaces = 1
        Me.Ign2Group2Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group2Angle11.Location = New System.Drawing.Point(466, 57)
        Me.Ign2Group2Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group2Angle11.Name = "Ign2Group2Angle11"
        Me.Ign2Group2Angle11.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Angle11.TabIndex = 166
        Me.Ign2Group2Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Angle11.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label178.Location = New System.Drawing.Point(923, 17)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(38, 12)
        Me.Label178.TabIndex = 161
        Me.Label178.Text = "Point 21"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label179.Location = New System.Drawing.Point(1107, 17)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(38, 12)
        Me.Label179.TabIndex = 165
        Me.Label179.Text = "Point 25"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label180.Location = New System.Drawing.Point(969, 17)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(38, 12)
        Me.Label180.TabIndex = 162
        Me.Label180.Text = "Point 22"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label181.Location = New System.Drawing.Point(1061, 17)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(38, 12)
        Me.Label181.TabIndex = 164
        Me.Label181.Text = "Point 24"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label182.Location = New System.Drawing.Point(1015, 17)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(38, 12)
        Me.Label182.TabIndex = 163
        Me.Label182.Text = "Point 23"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label183.Location = New System.Drawing.Point(877, 17)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(38, 12)
        Me.Label183.TabIndex = 160
        Me.Label183.Text = "Point 20"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label184.Location = New System.Drawing.Point(831, 17)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(38, 12)
        Me.Label184.TabIndex = 159
        Me.Label184.Text = "Point 19"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label185.Location = New System.Drawing.Point(1160, 34)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(34, 13)
        Me.Label185.TabIndex = 104
        Me.Label185.Text = "RPM"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label186.Location = New System.Drawing.Point(785, 17)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(38, 12)
        Me.Label186.TabIndex = 158
        Me.Label186.Text = "Point 18"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label187.Location = New System.Drawing.Point(739, 17)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(38, 12)
        Me.Label187.TabIndex = 157
        Me.Label187.Text = "Point 17"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label188.Location = New System.Drawing.Point(693, 17)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(38, 12)
        Me.Label188.TabIndex = 156
        Me.Label188.Text = "Point 16"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label189.Location = New System.Drawing.Point(463, 17)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(38, 12)
        Me.Label189.TabIndex = 151
        Me.Label189.Text = "Point 11"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label190.Location = New System.Drawing.Point(647, 17)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(38, 12)
        Me.Label190.TabIndex = 155
        Me.Label190.Text = "Point 15"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label191.Location = New System.Drawing.Point(509, 17)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(38, 12)
        Me.Label191.TabIndex = 152
        Me.Label191.Text = "Point 12"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label192.Location = New System.Drawing.Point(601, 17)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(38, 12)
        Me.Label192.TabIndex = 154
        Me.Label192.Text = "Point 14"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label193.Location = New System.Drawing.Point(555, 17)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(38, 12)
        Me.Label193.TabIndex = 153
        Me.Label193.Text = "Point 13"
        '
        'Ign2Group2Rpm21
        '
        Me.Ign2Group2Rpm21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Rpm21.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group2Rpm21.Location = New System.Drawing.Point(926, 33)
        Me.Ign2Group2Rpm21.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group2Rpm21.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group2Rpm21.Name = "Ign2Group2Rpm21"
        Me.Ign2Group2Rpm21.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Rpm21.TabIndex = 146
        Me.Ign2Group2Rpm21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Rpm21.Value = New Decimal(New Integer() {15900, 0, 0, 0})
        '
        'Ign2Group2Rpm22
        '
        Me.Ign2Group2Rpm22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Rpm22.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group2Rpm22.Location = New System.Drawing.Point(972, 33)
        Me.Ign2Group2Rpm22.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Group2Rpm22.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group2Rpm22.Name = "Ign2Group2Rpm22"
        Me.Ign2Group2Rpm22.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group2Rpm22.TabIndex = 147
        Me.Ign2Group2Rpm22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group2Rpm22.Value = New Decimal(New Integer() {16100, 0, 0, 0})
        '
        'Ign2Group2Rpm23
        '
        Me.Ign2Group2Rpm23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group2Rpm23.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Group2Rpm23.Location = New System.Drawing.Point(1018, 33)
        Me.Ign2Group2Rpm23.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
    End Sub
End Class
