Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Pv2Group2Tps2Angle8
        '
        Me.Pv2Group2Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle8.TabIndex = 142
        Me.Pv2Group2Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle7
        '
        Me.Pv2Group2Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv2Group2Tps2Angle7.Name = "Pv2Group2Tps2Angle7"
        Me.Pv2Group2Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle7.TabIndex = 141
        Me.Pv2Group2Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle6
        '
        Me.Pv2Group2Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv2Group2Tps2Angle6.Name = "Pv2Group2Tps2Angle6"
        Me.Pv2Group2Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle6.TabIndex = 140
        Me.Pv2Group2Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle5
        '
        Me.Pv2Group2Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv2Group2Tps2Angle5.Name = "Pv2Group2Tps2Angle5"
        Me.Pv2Group2Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle5.TabIndex = 139
        Me.Pv2Group2Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle4
        '
        Me.Pv2Group2Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv2Group2Tps2Angle4.Name = "Pv2Group2Tps2Angle4"
        Me.Pv2Group2Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle4.TabIndex = 138
        Me.Pv2Group2Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle3
        '
        Me.Pv2Group2Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv2Group2Tps2Angle3.Name = "Pv2Group2Tps2Angle3"
        Me.Pv2Group2Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle3.TabIndex = 137
        Me.Pv2Group2Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group2Tps2Angle2
        '
        Me.Pv2Group2Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv2Group2Tps2Angle2.Name = "Pv2Group2Tps2Angle2"
        Me.Pv2Group2Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle2.TabIndex = 136
        Me.Pv2Group2Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(544, 93)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 13)
        Me.Label61.TabIndex = 134
        Me.Label61.Text = "%"
        '
        'Pv2Group2Tps2Angle1
        '
        Me.Pv2Group2Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv2Group2Tps2Angle1.Name = "Pv2Group2Tps2Angle1"
        Me.Pv2Group2Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps2Angle1.TabIndex = 135
        Me.Pv2Group2Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group2Tps1Angle8
        '
        Me.Pv2Group2Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv2Group2Tps1Angle8.Name = "Pv2Group2Tps1Angle8"
        Me.Pv2Group2Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle8.TabIndex = 133
        Me.Pv2Group2Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle7
        '
        Me.Pv2Group2Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv2Group2Tps1Angle7.Name = "Pv2Group2Tps1Angle7"
        Me.Pv2Group2Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle7.TabIndex = 132
        Me.Pv2Group2Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle6
        '
        Me.Pv2Group2Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv2Group2Tps1Angle6.Name = "Pv2Group2Tps1Angle6"
        Me.Pv2Group2Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle6.TabIndex = 131
        Me.Pv2Group2Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle5
        '
        Me.Pv2Group2Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv2Group2Tps1Angle5.Name = "Pv2Group2Tps1Angle5"
        Me.Pv2Group2Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle5.TabIndex = 130
        Me.Pv2Group2Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle4
        '
        Me.Pv2Group2Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv2Group2Tps1Angle4.Name = "Pv2Group2Tps1Angle4"
        Me.Pv2Group2Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle4.TabIndex = 129
        Me.Pv2Group2Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle3
        '
        Me.Pv2Group2Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv2Group2Tps1Angle3.Name = "Pv2Group2Tps1Angle3"
        Me.Pv2Group2Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle3.TabIndex = 128
        Me.Pv2Group2Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle2
        '
        Me.Pv2Group2Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv2Group2Tps1Angle2.Name = "Pv2Group2Tps1Angle2"
        Me.Pv2Group2Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle2.TabIndex = 127
        Me.Pv2Group2Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Pv2Group2Rpm6
        '
        Me.Pv2Group2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv2Group2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm6.Name = "Pv2Group2Rpm6"
        Me.Pv2Group2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm6.TabIndex = 111
        Me.Pv2Group2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(544, 41)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(34, 13)
        Me.Label62.TabIndex = 104
        Me.Label62.Text = "RPM"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(544, 67)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 13)
        Me.Label63.TabIndex = 105
        Me.Label63.Text = "%"
        '
        'Pv2Group2Rpm1
        '
        Me.Pv2Group2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv2Group2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm1.Name = "Pv2Group2Rpm1"
        Me.Pv2Group2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm1.TabIndex = 106
        Me.Pv2Group2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        '
        'Pv2Group2Rpm2
        '
        Me.Pv2Group2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv2Group2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm2.Name = "Pv2Group2Rpm2"
        Me.Pv2Group2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm2.TabIndex = 107
        Me.Pv2Group2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        '
        'Pv2Group2Rpm3
        '
        Me.Pv2Group2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv2Group2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm3.Name = "Pv2Group2Rpm3"
        Me.Pv2Group2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm3.TabIndex = 108
        Me.Pv2Group2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'Pv2Group2Rpm4
        '
        Me.Pv2Group2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv2Group2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm4.Name = "Pv2Group2Rpm4"
        Me.Pv2Group2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm4.TabIndex = 109
        Me.Pv2Group2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        '
        'Pv2Group2Tps1Angle1
        '
        Me.Pv2Group2Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv2Group2Tps1Angle1.Name = "Pv2Group2Tps1Angle1"
        Me.Pv2Group2Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Tps1Angle1.TabIndex = 126
        Me.Pv2Group2Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group2Rpm5
        '
        Me.Pv2Group2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv2Group2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm5.Name = "Pv2Group2Rpm5"
        Me.Pv2Group2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm5.TabIndex = 110
        Me.Pv2Group2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv2Group2Rpm7
        '
        Me.Pv2Group2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv2Group2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm7.Name = "Pv2Group2Rpm7"
        Me.Pv2Group2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm7.TabIndex = 112
        Me.Pv2Group2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv2Group2Rpm8
        '
        Me.Pv2Group2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.Pv2Group2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group2Rpm8.Name = "Pv2Group2Rpm8"
        Me.Pv2Group2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group2Rpm8.TabIndex = 113
        Me.Pv2Group2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group2Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(480, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 123
        Me.Label64.Text = "Point 8"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(423, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 13)
        Me.Label65.TabIndex = 122
        Me.Label65.Text = "Point 7"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(366, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 13)
        Me.Label66.TabIndex = 121
        Me.Label66.Text = "Point 6"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.Location = New System.Drawing.Point(81, 23)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 13)
        Me.Label67.TabIndex = 116
        Me.Label67.Text = "Point 1"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.Location = New System.Drawing.Point(309, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 13)
        Me.Label68.TabIndex = 120
        Me.Label68.Text = "Point 5"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(138, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 13)
        Me.Label69.TabIndex = 117
        Me.Label69.Text = "Point 2"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(252, 23)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 13)
        Me.Label70.TabIndex = 119
        Me.Label70.Text = "Point 4"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(195, 23)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 13)
        Me.Label71.TabIndex = 118
        Me.Label71.Text = "Point 3"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox19.Controls.Add(Me.Label72)
        Me.GroupBox19.Controls.Add(Me.Label73)
        Me.GroupBox19.Controls.Add(Me.Label74)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle8)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle7)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle6)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle5)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle4)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle3)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle2)
        Me.GroupBox19.Controls.Add(Me.Label247)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps3Angle1)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle8)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle7)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle6)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle5)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle4)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle3)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle2)
        Me.GroupBox19.Controls.Add(Me.Label248)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps2Angle1)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle8)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle7)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle6)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle5)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle4)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle3)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle2)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm6)
        Me.GroupBox19.Controls.Add(Me.Label249)
        Me.GroupBox19.Controls.Add(Me.Label250)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm1)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm2)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm3)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm4)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Tps1Angle1)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm5)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm7)
        Me.GroupBox19.Controls.Add(Me.Pv2Group3Rpm8)
        Me.GroupBox19.Controls.Add(Me.Label251)
        Me.GroupBox19.Controls.Add(Me.Label252)
        Me.GroupBox19.Controls.Add(Me.Label253)
        Me.GroupBox19.Controls.Add(Me.Label254)
        Me.GroupBox19.Controls.Add(Me.Label255)
        Me.GroupBox19.Controls.Add(Me.Label256)
        Me.GroupBox19.Controls.Add(Me.Label257)
        Me.GroupBox19.Controls.Add(Me.Label258)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 387)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox19.TabIndex = 155
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Gear Group 3"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(6, 119)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 13)
        Me.Label72.TabIndex = 154
        Me.Label72.Text = "TPS 67-100%"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 93)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(66, 13)
        Me.Label73.TabIndex = 153
        Me.Label73.Text = "TPS 34-66%"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.Location = New System.Drawing.Point(6, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 13)
        Me.Label74.TabIndex = 152
        Me.Label74.Text = "TPS 0-33%"
        '
        'Pv2Group3Tps3Angle8
        '
        Me.Pv2Group3Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv2Group3Tps3Angle8.Name = "Pv2Group3Tps3Angle8"
        Me.Pv2Group3Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle8.TabIndex = 151
        Me.Pv2Group3Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle7
        '
        Me.Pv2Group3Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv2Group3Tps3Angle7.Name = "Pv2Group3Tps3Angle7"
        Me.Pv2Group3Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle7.TabIndex = 150
        Me.Pv2Group3Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle6
        '
        Me.Pv2Group3Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv2Group3Tps3Angle6.Name = "Pv2Group3Tps3Angle6"
        Me.Pv2Group3Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle6.TabIndex = 149
        Me.Pv2Group3Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle5
        '
        Me.Pv2Group3Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv2Group3Tps3Angle5.Name = "Pv2Group3Tps3Angle5"
        Me.Pv2Group3Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle5.TabIndex = 148
        Me.Pv2Group3Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle4
        '
        Me.Pv2Group3Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv2Group3Tps3Angle4.Name = "Pv2Group3Tps3Angle4"
        Me.Pv2Group3Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle4.TabIndex = 147
        Me.Pv2Group3Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle3
        '
        Me.Pv2Group3Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv2Group3Tps3Angle3.Name = "Pv2Group3Tps3Angle3"
        Me.Pv2Group3Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle3.TabIndex = 146
        Me.Pv2Group3Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group3Tps3Angle2
        '
        Me.Pv2Group3Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv2Group3Tps3Angle2.Name = "Pv2Group3Tps3Angle2"
        Me.Pv2Group3Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle2.TabIndex = 145
        Me.Pv2Group3Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label247.Location = New System.Drawing.Point(544, 119)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(16, 13)
        Me.Label247.TabIndex = 143
        Me.Label247.Text = "%"
        '
        'Pv2Group3Tps3Angle1
        '
        Me.Pv2Group3Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv2Group3Tps3Angle1.Name = "Pv2Group3Tps3Angle1"
        Me.Pv2Group3Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps3Angle1.TabIndex = 144
        Me.Pv2Group3Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group3Tps2Angle8
        '
        Me.Pv2Group3Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv2Group3Tps2Angle8.Name = "Pv2Group3Tps2Angle8"
        Me.Pv2Group3Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle8.TabIndex = 142
        Me.Pv2Group3Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle7
        '
        Me.Pv2Group3Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv2Group3Tps2Angle7.Name = "Pv2Group3Tps2Angle7"
        Me.Pv2Group3Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle7.TabIndex = 141
        Me.Pv2Group3Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle6
        '
        Me.Pv2Group3Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv2Group3Tps2Angle6.Name = "Pv2Group3Tps2Angle6"
        Me.Pv2Group3Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle6.TabIndex = 140
        Me.Pv2Group3Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle5
        '
        Me.Pv2Group3Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv2Group3Tps2Angle5.Name = "Pv2Group3Tps2Angle5"
        Me.Pv2Group3Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle5.TabIndex = 139
        Me.Pv2Group3Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle4
        '
        Me.Pv2Group3Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv2Group3Tps2Angle4.Name = "Pv2Group3Tps2Angle4"
        Me.Pv2Group3Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle4.TabIndex = 138
        Me.Pv2Group3Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle3
        '
        Me.Pv2Group3Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv2Group3Tps2Angle3.Name = "Pv2Group3Tps2Angle3"
        Me.Pv2Group3Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle3.TabIndex = 137
        Me.Pv2Group3Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group3Tps2Angle2
        '
        Me.Pv2Group3Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv2Group3Tps2Angle2.Name = "Pv2Group3Tps2Angle2"
        Me.Pv2Group3Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle2.TabIndex = 136
        Me.Pv2Group3Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label248.Location = New System.Drawing.Point(544, 93)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(16, 13)
        Me.Label248.TabIndex = 134
        Me.Label248.Text = "%"
        '
        'Pv2Group3Tps2Angle1
        '
        Me.Pv2Group3Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv2Group3Tps2Angle1.Name = "Pv2Group3Tps2Angle1"
        Me.Pv2Group3Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps2Angle1.TabIndex = 135
        Me.Pv2Group3Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Group3Tps1Angle8
        '
        Me.Pv2Group3Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv2Group3Tps1Angle8.Name = "Pv2Group3Tps1Angle8"
        Me.Pv2Group3Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle8.TabIndex = 133
        Me.Pv2Group3Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle7
        '
        Me.Pv2Group3Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv2Group3Tps1Angle7.Name = "Pv2Group3Tps1Angle7"
        Me.Pv2Group3Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle7.TabIndex = 132
        Me.Pv2Group3Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle6
        '
        Me.Pv2Group3Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv2Group3Tps1Angle6.Name = "Pv2Group3Tps1Angle6"
        Me.Pv2Group3Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle6.TabIndex = 131
        Me.Pv2Group3Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle5
        '
        Me.Pv2Group3Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv2Group3Tps1Angle5.Name = "Pv2Group3Tps1Angle5"
        Me.Pv2Group3Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle5.TabIndex = 130
        Me.Pv2Group3Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle4
        '
        Me.Pv2Group3Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv2Group3Tps1Angle4.Name = "Pv2Group3Tps1Angle4"
        Me.Pv2Group3Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle4.TabIndex = 129
        Me.Pv2Group3Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle4.Value = New Decimal(New Integer() {94, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle3
        '
        Me.Pv2Group3Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv2Group3Tps1Angle3.Name = "Pv2Group3Tps1Angle3"
        Me.Pv2Group3Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle3.TabIndex = 128
        Me.Pv2Group3Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv2Group3Tps1Angle2
        '
        Me.Pv2Group3Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Group3Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv2Group3Tps1Angle2.Name = "Pv2Group3Tps1Angle2"
        Me.Pv2Group3Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group3Tps1Angle2.TabIndex = 127
        Me.Pv2Group3Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group3Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
    End Sub

End Class
