Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Pv2Group1Rpm8
        '
        Me.Pv2Group1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Group1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Group1Rpm8.Name = "Pv2Group1Rpm8"
        Me.Pv2Group1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Group1Rpm8.TabIndex = 113
        Me.Pv2Group1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Group1Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label266.Location = New System.Drawing.Point(480, 23)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(40, 13)
        Me.Label266.TabIndex = 123
        Me.Label266.Text = "Point 8"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label267.Location = New System.Drawing.Point(423, 23)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(40, 13)
        Me.Label267.TabIndex = 122
        Me.Label267.Text = "Point 7"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label268.Location = New System.Drawing.Point(366, 23)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(40, 13)
        Me.Label268.TabIndex = 121
        Me.Label268.Text = "Point 6"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label269.Location = New System.Drawing.Point(81, 23)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(40, 13)
        Me.Label269.TabIndex = 116
        Me.Label269.Text = "Point 1"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label270.Location = New System.Drawing.Point(309, 23)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(40, 13)
        Me.Label270.TabIndex = 120
        Me.Label270.Text = "Point 5"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label271.Location = New System.Drawing.Point(138, 23)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(40, 13)
        Me.Label271.TabIndex = 117
        Me.Label271.Text = "Point 2"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label272.Location = New System.Drawing.Point(252, 23)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(40, 13)
        Me.Label272.TabIndex = 119
        Me.Label272.Text = "Point 4"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label273.Location = New System.Drawing.Point(195, 23)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(40, 13)
        Me.Label273.TabIndex = 118
        Me.Label273.Text = "Point 3"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label274.Location = New System.Drawing.Point(76, 30)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(78, 13)
        Me.Label274.TabIndex = 73
        Me.Label274.Text = "Nr. of Points"
        '
        'Pv2NrPoints
        '
        Me.Pv2NrPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2NrPoints.Location = New System.Drawing.Point(15, 28)
        Me.Pv2NrPoints.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Pv2NrPoints.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Pv2NrPoints.Name = "Pv2NrPoints"
        Me.Pv2NrPoints.Size = New System.Drawing.Size(55, 20)
        Me.Pv2NrPoints.TabIndex = 72
        Me.Pv2NrPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2NrPoints.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox18)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Pv1NrPoints)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(597, 550)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PV map #1"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle8)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle7)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle6)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle5)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle4)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle3)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle2)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps3Angle1)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle8)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle7)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle6)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle5)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle4)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle3)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle2)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps2Angle1)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle8)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle7)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle6)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle5)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle4)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle3)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle2)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm6)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm1)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm2)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm3)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm4)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Tps1Angle1)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm5)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm7)
        Me.GroupBox7.Controls.Add(Me.Pv1Group2Rpm8)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox7.TabIndex = 156
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Gear Group 2"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 119)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 13)
        Me.Label42.TabIndex = 154
        Me.Label42.Text = "TPS 67-100%"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 93)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(66, 13)
        Me.Label43.TabIndex = 153
        Me.Label43.Text = "TPS 34-66%"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 67)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 13)
        Me.Label44.TabIndex = 152
        Me.Label44.Text = "TPS 0-33%"
        '
        'Pv1Group2Tps3Angle8
        '
        Me.Pv1Group2Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle8.Location = New System.Drawing.Point(483, 117)
        Me.Pv1Group2Tps3Angle8.Name = "Pv1Group2Tps3Angle8"
        Me.Pv1Group2Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle8.TabIndex = 151
        Me.Pv1Group2Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle7
        '
        Me.Pv1Group2Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle7.Location = New System.Drawing.Point(426, 117)
        Me.Pv1Group2Tps3Angle7.Name = "Pv1Group2Tps3Angle7"
        Me.Pv1Group2Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle7.TabIndex = 150
        Me.Pv1Group2Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle6
        '
        Me.Pv1Group2Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle6.Location = New System.Drawing.Point(369, 117)
        Me.Pv1Group2Tps3Angle6.Name = "Pv1Group2Tps3Angle6"
        Me.Pv1Group2Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle6.TabIndex = 149
        Me.Pv1Group2Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle5
        '
        Me.Pv1Group2Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle5.Location = New System.Drawing.Point(312, 117)
        Me.Pv1Group2Tps3Angle5.Name = "Pv1Group2Tps3Angle5"
        Me.Pv1Group2Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle5.TabIndex = 148
        Me.Pv1Group2Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle4
        '
        Me.Pv1Group2Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle4.Location = New System.Drawing.Point(255, 117)
        Me.Pv1Group2Tps3Angle4.Name = "Pv1Group2Tps3Angle4"
        Me.Pv1Group2Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle4.TabIndex = 147
        Me.Pv1Group2Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle3
        '
        Me.Pv1Group2Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle3.Location = New System.Drawing.Point(198, 117)
        Me.Pv1Group2Tps3Angle3.Name = "Pv1Group2Tps3Angle3"
        Me.Pv1Group2Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle3.TabIndex = 146
        Me.Pv1Group2Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv1Group2Tps3Angle2
        '
        Me.Pv1Group2Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle2.Location = New System.Drawing.Point(141, 117)
        Me.Pv1Group2Tps3Angle2.Name = "Pv1Group2Tps3Angle2"
        Me.Pv1Group2Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle2.TabIndex = 145
        Me.Pv1Group2Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps3Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(544, 119)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 13)
        Me.Label45.TabIndex = 143
        Me.Label45.Text = "%"
        '
        'Pv1Group2Tps3Angle1
        '
        Me.Pv1Group2Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps3Angle1.Location = New System.Drawing.Point(84, 117)
        Me.Pv1Group2Tps3Angle1.Name = "Pv1Group2Tps3Angle1"
        Me.Pv1Group2Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps3Angle1.TabIndex = 144
        Me.Pv1Group2Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv1Group2Tps2Angle8
        '
        Me.Pv1Group2Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle8.Location = New System.Drawing.Point(483, 91)
        Me.Pv1Group2Tps2Angle8.Name = "Pv1Group2Tps2Angle8"
        Me.Pv1Group2Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle8.TabIndex = 142
        Me.Pv1Group2Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle7
        '
        Me.Pv1Group2Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle7.Location = New System.Drawing.Point(426, 91)
        Me.Pv1Group2Tps2Angle7.Name = "Pv1Group2Tps2Angle7"
        Me.Pv1Group2Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle7.TabIndex = 141
        Me.Pv1Group2Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle6
        '
        Me.Pv1Group2Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle6.Location = New System.Drawing.Point(369, 91)
        Me.Pv1Group2Tps2Angle6.Name = "Pv1Group2Tps2Angle6"
        Me.Pv1Group2Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle6.TabIndex = 140
        Me.Pv1Group2Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle5
        '
        Me.Pv1Group2Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle5.Location = New System.Drawing.Point(312, 91)
        Me.Pv1Group2Tps2Angle5.Name = "Pv1Group2Tps2Angle5"
        Me.Pv1Group2Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle5.TabIndex = 139
        Me.Pv1Group2Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle4
        '
        Me.Pv1Group2Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle4.Location = New System.Drawing.Point(255, 91)
        Me.Pv1Group2Tps2Angle4.Name = "Pv1Group2Tps2Angle4"
        Me.Pv1Group2Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle4.TabIndex = 138
        Me.Pv1Group2Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle3
        '
        Me.Pv1Group2Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle3.Location = New System.Drawing.Point(198, 91)
        Me.Pv1Group2Tps2Angle3.Name = "Pv1Group2Tps2Angle3"
        Me.Pv1Group2Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle3.TabIndex = 137
        Me.Pv1Group2Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv1Group2Tps2Angle2
        '
        Me.Pv1Group2Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle2.Location = New System.Drawing.Point(141, 91)
        Me.Pv1Group2Tps2Angle2.Name = "Pv1Group2Tps2Angle2"
        Me.Pv1Group2Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle2.TabIndex = 136
        Me.Pv1Group2Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps2Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(544, 93)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 13)
        Me.Label46.TabIndex = 134
        Me.Label46.Text = "%"
        '
        'Pv1Group2Tps2Angle1
        '
        Me.Pv1Group2Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps2Angle1.Location = New System.Drawing.Point(84, 91)
        Me.Pv1Group2Tps2Angle1.Name = "Pv1Group2Tps2Angle1"
        Me.Pv1Group2Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps2Angle1.TabIndex = 135
        Me.Pv1Group2Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv1Group2Tps1Angle8
        '
        Me.Pv1Group2Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle8.Location = New System.Drawing.Point(483, 65)
        Me.Pv1Group2Tps1Angle8.Name = "Pv1Group2Tps1Angle8"
        Me.Pv1Group2Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle8.TabIndex = 133
        Me.Pv1Group2Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle7
        '
        Me.Pv1Group2Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle7.Location = New System.Drawing.Point(426, 65)
        Me.Pv1Group2Tps1Angle7.Name = "Pv1Group2Tps1Angle7"
        Me.Pv1Group2Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle7.TabIndex = 132
        Me.Pv1Group2Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle6
        '
        Me.Pv1Group2Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle6.Location = New System.Drawing.Point(369, 65)
        Me.Pv1Group2Tps1Angle6.Name = "Pv1Group2Tps1Angle6"
        Me.Pv1Group2Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle6.TabIndex = 131
        Me.Pv1Group2Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle5
        '
        Me.Pv1Group2Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle5.Location = New System.Drawing.Point(312, 65)
        Me.Pv1Group2Tps1Angle5.Name = "Pv1Group2Tps1Angle5"
        Me.Pv1Group2Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle5.TabIndex = 130
        Me.Pv1Group2Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle4
        '
        Me.Pv1Group2Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle4.Location = New System.Drawing.Point(255, 65)
        Me.Pv1Group2Tps1Angle4.Name = "Pv1Group2Tps1Angle4"
        Me.Pv1Group2Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle4.TabIndex = 129
        Me.Pv1Group2Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle3
        '
        Me.Pv1Group2Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle3.Location = New System.Drawing.Point(198, 65)
        Me.Pv1Group2Tps1Angle3.Name = "Pv1Group2Tps1Angle3"
        Me.Pv1Group2Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle3.TabIndex = 128
        Me.Pv1Group2Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle3.Value = New Decimal(New Integer() {54, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle2
        '
        Me.Pv1Group2Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle2.Location = New System.Drawing.Point(141, 65)
        Me.Pv1Group2Tps1Angle2.Name = "Pv1Group2Tps1Angle2"
        Me.Pv1Group2Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle2.TabIndex = 127
        Me.Pv1Group2Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Tps1Angle2.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'Pv1Group2Rpm6
        '
        Me.Pv1Group2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm6.Location = New System.Drawing.Point(369, 39)
        Me.Pv1Group2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm6.Name = "Pv1Group2Rpm6"
        Me.Pv1Group2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm6.TabIndex = 111
        Me.Pv1Group2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(544, 41)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "RPM"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(544, 67)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 13)
        Me.Label48.TabIndex = 105
        Me.Label48.Text = "%"
        '
        'Pv1Group2Rpm1
        '
        Me.Pv1Group2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm1.Location = New System.Drawing.Point(84, 39)
        Me.Pv1Group2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm1.Name = "Pv1Group2Rpm1"
        Me.Pv1Group2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm1.TabIndex = 106
        Me.Pv1Group2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm1.Value = New Decimal(New Integer() {9800, 0, 0, 0})
        '
        'Pv1Group2Rpm2
        '
        Me.Pv1Group2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm2.Location = New System.Drawing.Point(141, 39)
        Me.Pv1Group2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm2.Name = "Pv1Group2Rpm2"
        Me.Pv1Group2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm2.TabIndex = 107
        Me.Pv1Group2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm2.Value = New Decimal(New Integer() {10600, 0, 0, 0})
        '
        'Pv1Group2Rpm3
        '
        Me.Pv1Group2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm3.Location = New System.Drawing.Point(198, 39)
        Me.Pv1Group2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm3.Name = "Pv1Group2Rpm3"
        Me.Pv1Group2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm3.TabIndex = 108
        Me.Pv1Group2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm3.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'Pv1Group2Rpm4
        '
        Me.Pv1Group2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm4.Location = New System.Drawing.Point(255, 39)
        Me.Pv1Group2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm4.Name = "Pv1Group2Rpm4"
        Me.Pv1Group2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm4.TabIndex = 109
        Me.Pv1Group2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm4.Value = New Decimal(New Integer() {12900, 0, 0, 0})
        '
        'Pv1Group2Tps1Angle1
        '
        Me.Pv1Group2Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Tps1Angle1.Location = New System.Drawing.Point(84, 65)
        Me.Pv1Group2Tps1Angle1.Name = "Pv1Group2Tps1Angle1"
        Me.Pv1Group2Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Tps1Angle1.TabIndex = 126
        Me.Pv1Group2Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv1Group2Rpm5
        '
        Me.Pv1Group2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm5.Location = New System.Drawing.Point(312, 39)
        Me.Pv1Group2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm5.Name = "Pv1Group2Rpm5"
        Me.Pv1Group2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm5.TabIndex = 110
        Me.Pv1Group2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv1Group2Rpm7
        '
        Me.Pv1Group2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm7.Location = New System.Drawing.Point(426, 39)
        Me.Pv1Group2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm7.Name = "Pv1Group2Rpm7"
        Me.Pv1Group2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm7.TabIndex = 112
        Me.Pv1Group2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv1Group2Rpm8
        '
        Me.Pv1Group2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Group2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm8.Location = New System.Drawing.Point(483, 39)
        Me.Pv1Group2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Group2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Group2Rpm8.Name = "Pv1Group2Rpm8"
        Me.Pv1Group2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Group2Rpm8.TabIndex = 113
        Me.Pv1Group2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Group2Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(480, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 13)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "Point 8"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(423, 23)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 13)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "Point 7"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(366, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 121
        Me.Label51.Text = "Point 6"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(81, 23)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 116
        Me.Label52.Text = "Point 1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(309, 23)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 13)
        Me.Label53.TabIndex = 120
        Me.Label53.Text = "Point 5"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(138, 23)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 13)
        Me.Label54.TabIndex = 117
        Me.Label54.Text = "Point 2"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(252, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 119
        Me.Label55.Text = "Point 4"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(195, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 13)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "Point 3"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle8)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle7)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle6)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle5)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle4)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle3)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle2)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps3Angle1)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle8)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle7)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle6)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle5)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle4)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle3)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle2)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps2Angle1)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle8)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle7)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle6)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle5)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle4)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle3)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle2)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm6)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm1)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm2)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm3)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm4)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Tps1Angle1)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm5)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm7)
        Me.GroupBox6.Controls.Add(Me.Pv1Group3Rpm8)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 387)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox6.TabIndex = 155
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Gear Group 3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "TPS 67-100%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 93)
        Me.Label2.Name = "Label2"
    End Sub

End Class
