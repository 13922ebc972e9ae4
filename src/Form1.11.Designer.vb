Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Ign1Group2Rpm24.Value = New Decimal(New Integer() {16300, 0, 0, 0})
        Me.Ign1Group2Rpm25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm25.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm25.Location = New System.Drawing.Point(1110, 33)
        Me.Ign1Group2Rpm25.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm25.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm25.Name = "Ign1Group2Rpm25"
        Me.Ign1Group2Rpm25.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm25.TabIndex = 150
        Me.Ign1Group2Rpm25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm25.Value = New Decimal(New Integer() {16400, 0, 0, 0})
        Me.Ign1Group2Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm16.Location = New System.Drawing.Point(696, 33)
        Me.Ign1Group2Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm16.Name = "Ign1Group2Rpm16"
        Me.Ign1Group2Rpm16.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm16.TabIndex = 141
        Me.Ign1Group2Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm16.Value = New Decimal(New Integer() {15400, 0, 0, 0})
        Me.Ign1Group2Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm11.Location = New System.Drawing.Point(466, 33)
        Me.Ign1Group2Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm11.Name = "Ign1Group2Rpm11"
        Me.Ign1Group2Rpm11.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm11.TabIndex = 136
        Me.Ign1Group2Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm11.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.Ign1Group2Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm12.Location = New System.Drawing.Point(512, 33)
        Me.Ign1Group2Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm12.Name = "Ign1Group2Rpm12"
        Me.Ign1Group2Rpm12.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm12.TabIndex = 137
        Me.Ign1Group2Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm12.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        Me.Ign1Group2Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm13.Location = New System.Drawing.Point(558, 33)
        Me.Ign1Group2Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm13.Name = "Ign1Group2Rpm13"
        Me.Ign1Group2Rpm13.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm13.TabIndex = 138
        Me.Ign1Group2Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm13.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.Ign1Group2Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm14.Location = New System.Drawing.Point(604, 33)
        Me.Ign1Group2Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm14.Name = "Ign1Group2Rpm14"
        Me.Ign1Group2Rpm14.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm14.TabIndex = 139
        Me.Ign1Group2Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm14.Value = New Decimal(New Integer() {15200, 0, 0, 0})
        Me.Ign1Group2Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm15.Location = New System.Drawing.Point(650, 33)
        Me.Ign1Group2Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm15.Name = "Ign1Group2Rpm15"
        Me.Ign1Group2Rpm15.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm15.TabIndex = 140
        Me.Ign1Group2Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm15.Value = New Decimal(New Integer() {15300, 0, 0, 0})
        Me.Ign1Group2Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm17.Location = New System.Drawing.Point(742, 33)
        Me.Ign1Group2Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm17.Name = "Ign1Group2Rpm17"
        Me.Ign1Group2Rpm17.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm17.TabIndex = 142
        Me.Ign1Group2Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm17.Value = New Decimal(New Integer() {15500, 0, 0, 0})
        Me.Ign1Group2Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm18.Location = New System.Drawing.Point(788, 33)
        Me.Ign1Group2Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm18.Name = "Ign1Group2Rpm18"
        Me.Ign1Group2Rpm18.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm18.TabIndex = 143
        Me.Ign1Group2Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm18.Value = New Decimal(New Integer() {15600, 0, 0, 0})
        Me.Ign1Group2Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm19.Location = New System.Drawing.Point(834, 33)
        Me.Ign1Group2Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm19.Name = "Ign1Group2Rpm19"
        Me.Ign1Group2Rpm19.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm19.TabIndex = 144
        Me.Ign1Group2Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm19.Value = New Decimal(New Integer() {15700, 0, 0, 0})
        Me.Ign1Group2Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm20.Location = New System.Drawing.Point(880, 33)
        Me.Ign1Group2Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm20.Name = "Ign1Group2Rpm20"
        Me.Ign1Group2Rpm20.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm20.TabIndex = 145
        Me.Ign1Group2Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm20.Value = New Decimal(New Integer() {15800, 0, 0, 0})
        Me.Ign1Group2Angle10.DecimalPlaces = 1
        Me.Ign1Group2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle10.Location = New System.Drawing.Point(420, 57)
        Me.Ign1Group2Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle10.Name = "Ign1Group2Angle10"
        Me.Ign1Group2Angle10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle10.TabIndex = 135
        Me.Ign1Group2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle10.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Angle9.DecimalPlaces = 1
        Me.Ign1Group2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle9.Location = New System.Drawing.Point(374, 57)
        Me.Ign1Group2Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle9.Name = "Ign1Group2Angle9"
        Me.Ign1Group2Angle9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle9.TabIndex = 134
        Me.Ign1Group2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle9.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Angle8.DecimalPlaces = 1
        Me.Ign1Group2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle8.Location = New System.Drawing.Point(328, 57)
        Me.Ign1Group2Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle8.Name = "Ign1Group2Angle8"
        Me.Ign1Group2Angle8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle8.TabIndex = 133
        Me.Ign1Group2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle8.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm6.Location = New System.Drawing.Point(236, 33)
        Me.Ign1Group2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm6.Name = "Ign1Group2Rpm6"
        Me.Ign1Group2Rpm6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm6.TabIndex = 111
        Me.Ign1Group2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Ign1Group2Angle7.DecimalPlaces = 1
        Me.Ign1Group2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle7.Location = New System.Drawing.Point(282, 57)
        Me.Ign1Group2Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle7.Name = "Ign1Group2Angle7"
        Me.Ign1Group2Angle7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle7.TabIndex = 132
        Me.Ign1Group2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle7.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Angle6.DecimalPlaces = 1
        Me.Ign1Group2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle6.Location = New System.Drawing.Point(236, 57)
        Me.Ign1Group2Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle6.Name = "Ign1Group2Angle6"
        Me.Ign1Group2Angle6.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle6.TabIndex = 131
        Me.Ign1Group2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle6.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Angle5.DecimalPlaces = 1
        Me.Ign1Group2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle5.Location = New System.Drawing.Point(190, 57)
        Me.Ign1Group2Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle5.Name = "Ign1Group2Angle5"
        Me.Ign1Group2Angle5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle5.TabIndex = 130
        Me.Ign1Group2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle5.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm1.Location = New System.Drawing.Point(6, 33)
        Me.Ign1Group2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm1.Name = "Ign1Group2Rpm1"
        Me.Ign1Group2Rpm1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm1.TabIndex = 106
        Me.Ign1Group2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Ign1Group2Angle4.DecimalPlaces = 1
        Me.Ign1Group2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle4.Location = New System.Drawing.Point(144, 57)
        Me.Ign1Group2Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle4.Name = "Ign1Group2Angle4"
        Me.Ign1Group2Angle4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle4.TabIndex = 129
        Me.Ign1Group2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle4.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm2.Location = New System.Drawing.Point(52, 33)
        Me.Ign1Group2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm2.Name = "Ign1Group2Rpm2"
        Me.Ign1Group2Rpm2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm2.TabIndex = 107
        Me.Ign1Group2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.Ign1Group2Angle3.DecimalPlaces = 1
        Me.Ign1Group2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle3.Location = New System.Drawing.Point(98, 57)
        Me.Ign1Group2Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle3.Name = "Ign1Group2Angle3"
        Me.Ign1Group2Angle3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle3.TabIndex = 128
        Me.Ign1Group2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm3.Location = New System.Drawing.Point(98, 33)
        Me.Ign1Group2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm3.Name = "Ign1Group2Rpm3"
        Me.Ign1Group2Rpm3.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm3.TabIndex = 108
        Me.Ign1Group2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.Ign1Group2Angle2.DecimalPlaces = 1
        Me.Ign1Group2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle2.Location = New System.Drawing.Point(52, 57)
        Me.Ign1Group2Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle2.Name = "Ign1Group2Angle2"
        Me.Ign1Group2Angle2.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle2.TabIndex = 127
        Me.Ign1Group2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm4.Location = New System.Drawing.Point(144, 33)
        Me.Ign1Group2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm4.Name = "Ign1Group2Rpm4"
        Me.Ign1Group2Rpm4.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm4.TabIndex = 109
        Me.Ign1Group2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Ign1Group2Angle1.DecimalPlaces = 1
        Me.Ign1Group2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Group2Angle1.Location = New System.Drawing.Point(6, 57)
        Me.Ign1Group2Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Group2Angle1.Name = "Ign1Group2Angle1"
        Me.Ign1Group2Angle1.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Angle1.TabIndex = 126
        Me.Ign1Group2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Angle1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.Ign1Group2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm5.Location = New System.Drawing.Point(190, 33)
        Me.Ign1Group2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm5.Name = "Ign1Group2Rpm5"
        Me.Ign1Group2Rpm5.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm5.TabIndex = 110
        Me.Ign1Group2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label113.Location = New System.Drawing.Point(417, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 12)
        Me.Label113.TabIndex = 125
        Me.Label113.Text = "Point 10"
        Me.Ign1Group2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm7.Location = New System.Drawing.Point(282, 33)
        Me.Ign1Group2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm7.Name = "Ign1Group2Rpm7"
        Me.Ign1Group2Rpm7.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm7.TabIndex = 112
        Me.Ign1Group2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label114.Location = New System.Drawing.Point(371, 17)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(33, 12)
        Me.Label114.TabIndex = 124
        Me.Label114.Text = "Point 9"
        Me.Ign1Group2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm8.Location = New System.Drawing.Point(328, 33)
        Me.Ign1Group2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm8.Name = "Ign1Group2Rpm8"
        Me.Ign1Group2Rpm8.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm8.TabIndex = 113
        Me.Ign1Group2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label115.Location = New System.Drawing.Point(325, 17)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(33, 12)
        Me.Label115.TabIndex = 123
        Me.Label115.Text = "Point 8"
        Me.Ign1Group2Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm9.Location = New System.Drawing.Point(374, 33)
        Me.Ign1Group2Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm9.Name = "Ign1Group2Rpm9"
        Me.Ign1Group2Rpm9.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm9.TabIndex = 114
        Me.Ign1Group2Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label116.Location = New System.Drawing.Point(279, 17)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(33, 12)
        Me.Label116.TabIndex = 122
        Me.Label116.Text = "Point 7"
        Me.Ign1Group2Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Group2Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm10.Location = New System.Drawing.Point(420, 33)
        Me.Ign1Group2Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Group2Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Group2Rpm10.Name = "Ign1Group2Rpm10"
        Me.Ign1Group2Rpm10.Size = New System.Drawing.Size(44, 18)
        Me.Ign1Group2Rpm10.TabIndex = 115
        Me.Ign1Group2Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Group2Rpm10.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label117.Location = New System.Drawing.Point(233, 17)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(33, 12)
        Me.Label117.TabIndex = 121
        Me.Label117.Text = "Point 6"
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label118.Location = New System.Drawing.Point(3, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(33, 12)
        Me.Label118.TabIndex = 116
        Me.Label118.Text = "Point 1"
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label119.Location = New System.Drawing.Point(187, 17)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(33, 12)
        Me.Label119.TabIndex = 120
        Me.Label119.Text = "Point 5"
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label120.Location = New System.Drawing.Point(49, 17)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(33, 12)
        Me.Label120.TabIndex = 117
        Me.Label120.Text = "Point 2"
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label121.Location = New System.Drawing.Point(141, 17)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(33, 12)
        Me.Label121.TabIndex = 119
        Me.Label121.Text = "Point 4"
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label122.Location = New System.Drawing.Point(95, 17)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(33, 12)
        Me.Label122.TabIndex = 118
        Me.Label122.Text = "Point 3"
        Me.GroupBox_IgnMap1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle25)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle24)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle23)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle22)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle21)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle20)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle19)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label25)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle18)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle17)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle16)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle15)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle14)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle13)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle12)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle11)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label104)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label105)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label106)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label107)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label108)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label94)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label95)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label26)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label96)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label97)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label98)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label99)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label100)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label101)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label102)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label103)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm21)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm22)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm23)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm24)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm25)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm16)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm11)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm12)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm13)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm14)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm15)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm17)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm18)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm19)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm20)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle10)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle9)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle8)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm6)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle7)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle6)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle5)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle4)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm2)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle3)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm3)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle2)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm4)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Angle1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm5)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label15)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm7)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label16)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm8)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label17)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm9)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label18)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Ign1Group1Rpm10)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label19)
    End Sub

End Class
