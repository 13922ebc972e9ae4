Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.ShiftKillTimeGear3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear3.Location = New System.Drawing.Point(128, 40)
        Me.ShiftKillTimeGear3.Name = "ShiftKillTimeGear3"
        Me.ShiftKillTimeGear3.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear3.TabIndex = 148
        Me.ShiftKillTimeGear3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear3.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ShiftKillTimeGear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTimeGear2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear2.Location = New System.Drawing.Point(67, 40)
        Me.ShiftKillTimeGear2.Name = "ShiftKillTimeGear2"
        Me.ShiftKillTimeGear2.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear2.TabIndex = 147
        Me.ShiftKillTimeGear2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ShiftKillTimeGear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTimeGear1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTimeGear1.Location = New System.Drawing.Point(6, 40)
        Me.ShiftKillTimeGear1.Name = "ShiftKillTimeGear1"
        Me.ShiftKillTimeGear1.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTimeGear1.TabIndex = 146
        Me.ShiftKillTimeGear1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTimeGear1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(372, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(82, 13)
        Me.Label88.TabIndex = 147
        Me.Label88.Text = "Kill Time [ms]"
        Me.GroupBox29.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox29.Controls.Add(Me.GroupBoxSpeedGearSensor)
        Me.GroupBox29.Controls.Add(Me.GroupBoxHondaGearSensor)
        Me.GroupBox29.Controls.Add(Me.GearSensorSpeed)
        Me.GroupBox29.Controls.Add(Me.GearSensorTypeHonda)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(10, 223)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(461, 280)
        Me.GroupBox29.TabIndex = 221
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Gear Sensor"
        Me.GroupBoxSpeedGearSensor.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label389)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.WheelSize)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label390)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear3)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear3)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear6)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear4)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear2)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label391)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label392)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label393)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear6)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear4)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear1)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear2)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear5)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.SpeedGear5)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label394)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.ButtonCalibrateSpeedGear1)
        Me.GroupBoxSpeedGearSensor.Controls.Add(Me.Label395)
        Me.GroupBoxSpeedGearSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxSpeedGearSensor.Location = New System.Drawing.Point(6, 141)
        Me.GroupBoxSpeedGearSensor.Name = "GroupBoxSpeedGearSensor"
        Me.GroupBoxSpeedGearSensor.Size = New System.Drawing.Size(449, 131)
        Me.GroupBoxSpeedGearSensor.TabIndex = 227
        Me.GroupBoxSpeedGearSensor.TabStop = False
        Me.GroupBoxSpeedGearSensor.Text = "Speed Sensor - Gear Ratio (10 x RPM/speed)"
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label389.Location = New System.Drawing.Point(103, 31)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(244, 13)
        Me.Label389.TabIndex = 222
        Me.Label389.Text = "Wheel Size = wheel diameter x 3.14 [mm] "
        Me.WheelSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WheelSize.Location = New System.Drawing.Point(42, 27)
        Me.WheelSize.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.WheelSize.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.WheelSize.Name = "WheelSize"
        Me.WheelSize.Size = New System.Drawing.Size(55, 20)
        Me.WheelSize.TabIndex = 221
        Me.WheelSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WheelSize.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label390.Location = New System.Drawing.Point(172, 59)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(39, 13)
        Me.Label390.TabIndex = 210
        Me.Label390.Text = "Gear 3"
        Me.ButtonCalibrateSpeedGear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear3.Location = New System.Drawing.Point(163, 98)
        Me.ButtonCalibrateSpeedGear3.Name = "ButtonCalibrateSpeedGear3"
        Me.ButtonCalibrateSpeedGear3.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear3.TabIndex = 211
        Me.ButtonCalibrateSpeedGear3.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear3.UseVisualStyleBackColor = True
        Me.SpeedGear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear3.Location = New System.Drawing.Point(164, 75)
        Me.SpeedGear3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear3.Name = "SpeedGear3"
        Me.SpeedGear3.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear3.TabIndex = 209
        Me.SpeedGear3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear3.Value = New Decimal(New Integer() {555, 0, 0, 0})
        Me.ButtonCalibrateSpeedGear6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear6.Location = New System.Drawing.Point(346, 98)
        Me.ButtonCalibrateSpeedGear6.Name = "ButtonCalibrateSpeedGear6"
        Me.ButtonCalibrateSpeedGear6.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear6.TabIndex = 220
        Me.ButtonCalibrateSpeedGear6.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear6.UseVisualStyleBackColor = True
        Me.SpeedGear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear4.Location = New System.Drawing.Point(225, 75)
        Me.SpeedGear4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear4.Name = "SpeedGear4"
        Me.SpeedGear4.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear4.TabIndex = 212
        Me.SpeedGear4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear4.Value = New Decimal(New Integer() {496, 0, 0, 0})
        Me.ButtonCalibrateSpeedGear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear2.Location = New System.Drawing.Point(102, 98)
        Me.ButtonCalibrateSpeedGear2.Name = "ButtonCalibrateSpeedGear2"
        Me.ButtonCalibrateSpeedGear2.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear2.TabIndex = 208
        Me.ButtonCalibrateSpeedGear2.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear2.UseVisualStyleBackColor = True
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label391.Location = New System.Drawing.Point(355, 59)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(39, 13)
        Me.Label391.TabIndex = 219
        Me.Label391.Text = "Gear 6"
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label392.Location = New System.Drawing.Point(233, 59)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(39, 13)
        Me.Label392.TabIndex = 213
        Me.Label392.Text = "Gear 4"
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label393.Location = New System.Drawing.Point(111, 59)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(39, 13)
        Me.Label393.TabIndex = 207
        Me.Label393.Text = "Gear 2"
        Me.SpeedGear6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear6.Location = New System.Drawing.Point(347, 75)
        Me.SpeedGear6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear6.Name = "SpeedGear6"
        Me.SpeedGear6.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear6.TabIndex = 218
        Me.SpeedGear6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear6.Value = New Decimal(New Integer() {419, 0, 0, 0})
        Me.ButtonCalibrateSpeedGear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear4.Location = New System.Drawing.Point(224, 98)
        Me.ButtonCalibrateSpeedGear4.Name = "ButtonCalibrateSpeedGear4"
        Me.ButtonCalibrateSpeedGear4.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear4.TabIndex = 214
        Me.ButtonCalibrateSpeedGear4.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear4.UseVisualStyleBackColor = True
        Me.SpeedGear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear1.Location = New System.Drawing.Point(42, 75)
        Me.SpeedGear1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear1.Name = "SpeedGear1"
        Me.SpeedGear1.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear1.TabIndex = 203
        Me.SpeedGear1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear1.Value = New Decimal(New Integer() {812, 0, 0, 0})
        Me.SpeedGear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear2.Location = New System.Drawing.Point(103, 75)
        Me.SpeedGear2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear2.Name = "SpeedGear2"
        Me.SpeedGear2.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear2.TabIndex = 206
        Me.SpeedGear2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear2.Value = New Decimal(New Integer() {666, 0, 0, 0})
        Me.ButtonCalibrateSpeedGear5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear5.Location = New System.Drawing.Point(285, 98)
        Me.ButtonCalibrateSpeedGear5.Name = "ButtonCalibrateSpeedGear5"
        Me.ButtonCalibrateSpeedGear5.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear5.TabIndex = 217
        Me.ButtonCalibrateSpeedGear5.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear5.UseVisualStyleBackColor = True
        Me.SpeedGear5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SpeedGear5.Location = New System.Drawing.Point(286, 75)
        Me.SpeedGear5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpeedGear5.Name = "SpeedGear5"
        Me.SpeedGear5.Size = New System.Drawing.Size(55, 20)
        Me.SpeedGear5.TabIndex = 215
        Me.SpeedGear5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpeedGear5.Value = New Decimal(New Integer() {442, 0, 0, 0})
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label394.Location = New System.Drawing.Point(50, 59)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(39, 13)
        Me.Label394.TabIndex = 204
        Me.Label394.Text = "Gear 1"
        Me.ButtonCalibrateSpeedGear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateSpeedGear1.Location = New System.Drawing.Point(41, 98)
        Me.ButtonCalibrateSpeedGear1.Name = "ButtonCalibrateSpeedGear1"
        Me.ButtonCalibrateSpeedGear1.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateSpeedGear1.TabIndex = 205
        Me.ButtonCalibrateSpeedGear1.Text = "Calibrate"
        Me.ButtonCalibrateSpeedGear1.UseVisualStyleBackColor = True
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label395.Location = New System.Drawing.Point(294, 59)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(39, 13)
        Me.Label395.TabIndex = 216
        Me.Label395.Text = "Gear 5"
        Me.GroupBoxHondaGearSensor.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label372)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label375)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear3)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear3)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear6)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear4)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear0)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear2)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label378)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label376)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear0)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label374)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear6)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear4)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear1)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear2)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear5)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Gear5)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label373)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.ButtonCalibrateGear1)
        Me.GroupBoxHondaGearSensor.Controls.Add(Me.Label377)
        Me.GroupBoxHondaGearSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxHondaGearSensor.Location = New System.Drawing.Point(6, 42)
        Me.GroupBoxHondaGearSensor.Name = "GroupBoxHondaGearSensor"
        Me.GroupBoxHondaGearSensor.Size = New System.Drawing.Size(449, 93)
        Me.GroupBoxHondaGearSensor.TabIndex = 226
        Me.GroupBoxHondaGearSensor.TabStop = False
        Me.GroupBoxHondaGearSensor.Text = "Honda Gear Sensor"
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label372.Location = New System.Drawing.Point(16, 20)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(39, 13)
        Me.Label372.TabIndex = 201
        Me.Label372.Text = "Gear 0"
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label375.Location = New System.Drawing.Point(199, 20)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(39, 13)
        Me.Label375.TabIndex = 210
        Me.Label375.Text = "Gear 3"
        Me.ButtonCalibrateGear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear3.Location = New System.Drawing.Point(191, 59)
        Me.ButtonCalibrateGear3.Name = "ButtonCalibrateGear3"
        Me.ButtonCalibrateGear3.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear3.TabIndex = 211
        Me.ButtonCalibrateGear3.Text = "Calibrate"
        Me.ButtonCalibrateGear3.UseVisualStyleBackColor = True
        Me.Gear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear3.Location = New System.Drawing.Point(192, 36)
        Me.Gear3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear3.Name = "Gear3"
        Me.Gear3.Size = New System.Drawing.Size(55, 20)
        Me.Gear3.TabIndex = 209
        Me.Gear3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear3.Value = New Decimal(New Integer() {437, 0, 0, 0})
        Me.ButtonCalibrateGear6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear6.Location = New System.Drawing.Point(374, 59)
        Me.ButtonCalibrateGear6.Name = "ButtonCalibrateGear6"
        Me.ButtonCalibrateGear6.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear6.TabIndex = 220
        Me.ButtonCalibrateGear6.Text = "Calibrate"
        Me.ButtonCalibrateGear6.UseVisualStyleBackColor = True
        Me.Gear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear4.Location = New System.Drawing.Point(253, 36)
        Me.Gear4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear4.Name = "Gear4"
        Me.Gear4.Size = New System.Drawing.Size(55, 20)
        Me.Gear4.TabIndex = 212
        Me.Gear4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear4.Value = New Decimal(New Integer() {290, 0, 0, 0})
        Me.Gear0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear0.Location = New System.Drawing.Point(9, 36)
        Me.Gear0.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear0.Name = "Gear0"
        Me.Gear0.Size = New System.Drawing.Size(55, 20)
        Me.Gear0.TabIndex = 200
        Me.Gear0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear0.Value = New Decimal(New Integer() {727, 0, 0, 0})
        Me.ButtonCalibrateGear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear2.Location = New System.Drawing.Point(130, 59)
        Me.ButtonCalibrateGear2.Name = "ButtonCalibrateGear2"
        Me.ButtonCalibrateGear2.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear2.TabIndex = 208
        Me.ButtonCalibrateGear2.Text = "Calibrate"
        Me.ButtonCalibrateGear2.UseVisualStyleBackColor = True
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label378.Location = New System.Drawing.Point(382, 20)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(39, 13)
        Me.Label378.TabIndex = 219
        Me.Label378.Text = "Gear 6"
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label376.Location = New System.Drawing.Point(260, 20)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(39, 13)
        Me.Label376.TabIndex = 213
        Me.Label376.Text = "Gear 4"
        Me.ButtonCalibrateGear0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear0.Location = New System.Drawing.Point(8, 59)
        Me.ButtonCalibrateGear0.Name = "ButtonCalibrateGear0"
        Me.ButtonCalibrateGear0.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear0.TabIndex = 202
        Me.ButtonCalibrateGear0.Text = "Calibrate"
        Me.ButtonCalibrateGear0.UseVisualStyleBackColor = True
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label374.Location = New System.Drawing.Point(138, 20)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(39, 13)
        Me.Label374.TabIndex = 207
        Me.Label374.Text = "Gear 2"
        Me.Gear6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear6.Location = New System.Drawing.Point(375, 36)
        Me.Gear6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear6.Name = "Gear6"
        Me.Gear6.Size = New System.Drawing.Size(55, 20)
        Me.Gear6.TabIndex = 218
        Me.Gear6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ButtonCalibrateGear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear4.Location = New System.Drawing.Point(252, 59)
        Me.ButtonCalibrateGear4.Name = "ButtonCalibrateGear4"
        Me.ButtonCalibrateGear4.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear4.TabIndex = 214
        Me.ButtonCalibrateGear4.Text = "Calibrate"
        Me.ButtonCalibrateGear4.UseVisualStyleBackColor = True
        Me.Gear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear1.Location = New System.Drawing.Point(70, 36)
        Me.Gear1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear1.Name = "Gear1"
        Me.Gear1.Size = New System.Drawing.Size(55, 20)
        Me.Gear1.TabIndex = 203
        Me.Gear1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear1.Value = New Decimal(New Integer() {871, 0, 0, 0})
        Me.Gear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear2.Location = New System.Drawing.Point(131, 36)
        Me.Gear2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear2.Name = "Gear2"
        Me.Gear2.Size = New System.Drawing.Size(55, 20)
        Me.Gear2.TabIndex = 206
        Me.Gear2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear2.Value = New Decimal(New Integer() {578, 0, 0, 0})
        Me.ButtonCalibrateGear5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear5.Location = New System.Drawing.Point(313, 59)
        Me.ButtonCalibrateGear5.Name = "ButtonCalibrateGear5"
        Me.ButtonCalibrateGear5.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear5.TabIndex = 217
        Me.ButtonCalibrateGear5.Text = "Calibrate"
        Me.ButtonCalibrateGear5.UseVisualStyleBackColor = True
        Me.Gear5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Gear5.Location = New System.Drawing.Point(314, 36)
        Me.Gear5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Gear5.Name = "Gear5"
        Me.Gear5.Size = New System.Drawing.Size(55, 20)
        Me.Gear5.TabIndex = 215
        Me.Gear5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Gear5.Value = New Decimal(New Integer() {139, 0, 0, 0})
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label373.Location = New System.Drawing.Point(77, 20)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(39, 13)
        Me.Label373.TabIndex = 204
        Me.Label373.Text = "Gear 1"
        Me.ButtonCalibrateGear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateGear1.Location = New System.Drawing.Point(69, 59)
        Me.ButtonCalibrateGear1.Name = "ButtonCalibrateGear1"
        Me.ButtonCalibrateGear1.Size = New System.Drawing.Size(58, 20)
        Me.ButtonCalibrateGear1.TabIndex = 205
        Me.ButtonCalibrateGear1.Text = "Calibrate"
        Me.ButtonCalibrateGear1.UseVisualStyleBackColor = True
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label377.Location = New System.Drawing.Point(321, 20)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(39, 13)
        Me.Label377.TabIndex = 216
        Me.Label377.Text = "Gear 5"
        Me.GearSensorSpeed.AutoSize = True
        Me.GearSensorSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GearSensorSpeed.Location = New System.Drawing.Point(175, 19)
        Me.GearSensorSpeed.Name = "GearSensorSpeed"
        Me.GearSensorSpeed.Size = New System.Drawing.Size(105, 17)
        Me.GearSensorSpeed.TabIndex = 226
        Me.GearSensorSpeed.Text = "Speed Sensor"
        Me.GearSensorSpeed.UseVisualStyleBackColor = True
        Me.GearSensorTypeHonda.AutoSize = True
        Me.GearSensorTypeHonda.Checked = True
        Me.GearSensorTypeHonda.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GearSensorTypeHonda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GearSensorTypeHonda.Location = New System.Drawing.Point(6, 19)
        Me.GearSensorTypeHonda.Name = "GearSensorTypeHonda"
        Me.GearSensorTypeHonda.Size = New System.Drawing.Size(137, 17)
        Me.GearSensorTypeHonda.TabIndex = 221
        Me.GearSensorTypeHonda.Text = "Honda Gear Sensor"
        Me.GearSensorTypeHonda.UseVisualStyleBackColor = True
        Me.TextBoxFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxFTconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxFTconnect.Name = "TextBoxFTconnect"
        Me.TextBoxFTconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTconnect.TabIndex = 21
        Me.TextBoxFTconnect.Text = "not connected"
        Me.TextBoxFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox2.Controls.Add(Me.TextBoxFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        Me.TextBoxAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxAVRconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxAVRconnect.Name = "TextBoxAVRconnect"
        Me.TextBoxAVRconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAVRconnect.TabIndex = 21
        Me.TextBoxAVRconnect.Text = "not connected"
        Me.TextBoxAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox3.Controls.Add(Me.TextBoxAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(146, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Connected"
        Me.TextBoxSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(280, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product Software ver."
        Me.ButtonProgram.Location = New System.Drawing.Point(427, 34)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        Me.LabelProgram.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(508, 35)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelRead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(508, 64)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonRead.Location = New System.Drawing.Point(427, 63)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.GroupBox22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox22.Controls.Add(Me.Label275)
        Me.GroupBox22.Controls.Add(Me.Label276)
        Me.GroupBox22.Controls.Add(Me.Label277)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown481)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown482)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown483)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown484)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown485)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown486)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown487)
        Me.GroupBox22.Controls.Add(Me.Label278)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown488)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown489)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown490)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown491)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown492)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown493)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown494)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown495)
        Me.GroupBox22.Controls.Add(Me.Label279)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown496)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown497)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown498)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown499)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown500)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown501)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown502)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown503)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown504)
        Me.GroupBox22.Controls.Add(Me.Label280)
        Me.GroupBox22.Controls.Add(Me.Label281)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown505)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown506)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown507)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown508)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown509)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown510)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown511)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown512)
        Me.GroupBox22.Controls.Add(Me.Label282)
        Me.GroupBox22.Controls.Add(Me.Label283)
        Me.GroupBox22.Controls.Add(Me.Label284)
        Me.GroupBox22.Controls.Add(Me.Label285)
        Me.GroupBox22.Controls.Add(Me.Label286)
        Me.GroupBox22.Controls.Add(Me.Label287)
        Me.GroupBox22.Controls.Add(Me.Label288)
        Me.GroupBox22.Controls.Add(Me.Label289)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox22.TabIndex = 156
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gear Group 2"
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New System.Drawing.Point(6, 119)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(72, 13)
        Me.Label275.TabIndex = 154
        Me.Label275.Text = "TPS 67-100%"
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New System.Drawing.Point(6, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(66, 13)
        Me.Label276.TabIndex = 153
        Me.Label276.Text = "TPS 34-66%"
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.Location = New System.Drawing.Point(6, 67)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(60, 13)
        Me.Label277.TabIndex = 152
        Me.Label277.Text = "TPS 0-33%"
        Me.NumericUpDown481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown481.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown481.TabIndex = 151
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown482.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown482.TabIndex = 150
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown483.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown483.TabIndex = 149
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown484.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown484.TabIndex = 148
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown485.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown485.TabIndex = 147
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown486.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown486.TabIndex = 146
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
