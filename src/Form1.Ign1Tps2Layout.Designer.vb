Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Ign1Tps3Rpm2
        '
        Me.Ign1Tps3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign1Tps3Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm2.Name = "Ign1Tps3Rpm2"
        Me.Ign1Tps3Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps3Rpm2.TabIndex = 203
        Me.Ign1Tps3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps3Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(630, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 202
        Me.Label13.Text = "Point 12"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(573, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 201
        Me.Label15.Text = "Point 11"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(517, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 200
        Me.Label16.Text = "Point 10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(459, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 199
        Me.Label17.Text = "Point 9"
        '
        'Ign1Tps3Rpm1
        '
        Me.Ign1Tps3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign1Tps3Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm1.Name = "Ign1Tps3Rpm1"
        Me.Ign1Tps3Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps3Rpm1.TabIndex = 170
        Me.Ign1Tps3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps3Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign1Tps3Angle1
        '
        Me.Ign1Tps3Angle1.DecimalPlaces = 1
        Me.Ign1Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign1Tps3Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps3Angle1.Name = "Ign1Tps3Angle1"
        Me.Ign1Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps3Angle1.TabIndex = 186
        Me.Ign1Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps3Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(402, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 185
        Me.Label18.Text = "Point 8"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(345, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "Point 7"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(288, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 183
        Me.Label20.Text = "Point 6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 178
        Me.Label21.Text = "Point 1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(231, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 182
        Me.Label22.Text = "Point 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(60, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 179
        Me.Label23.Text = "Point 2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(174, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 181
        Me.Label24.Text = "Point 4"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(117, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 180
        Me.Label25.Text = "Point 3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(1148, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 13)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "deg"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(1148, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 104
        Me.Label27.Text = "RPM"
        '
        'GroupBoxIgn1Tps2
        '
        Me.GroupBoxIgn1Tps2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle20)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm20)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label46)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle19)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm19)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label47)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle18)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm18)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label48)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle17)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm17)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label49)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle16)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm16)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label50)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle15)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm15)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label51)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle14)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm14)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label52)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle13)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm13)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label53)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle12)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle11)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle10)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle9)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle8)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle7)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle6)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle5)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle4)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle3)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle2)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm12)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm11)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm10)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm9)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm8)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm7)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm6)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm5)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm4)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm3)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm2)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label107)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label108)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label109)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label110)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Rpm1)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Ign1Tps2Angle1)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label111)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label112)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label113)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label114)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label115)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label116)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label117)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label118)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label119)
        Me.GroupBoxIgn1Tps2.Controls.Add(Me.Label120)
        Me.GroupBoxIgn1Tps2.Location = New System.Drawing.Point(6, 119)
        Me.GroupBoxIgn1Tps2.Name = "GroupBoxIgn1Tps2"
        Me.GroupBoxIgn1Tps2.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn1Tps2.TabIndex = 226
        Me.GroupBoxIgn1Tps2.TabStop = False
        Me.GroupBoxIgn1Tps2.Text = "TPS 66%"
        '
        'Ign1Tps2Angle20
        '
        Me.Ign1Tps2Angle20.DecimalPlaces = 1
        Me.Ign1Tps2Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign1Tps2Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle20.Name = "Ign1Tps2Angle20"
        Me.Ign1Tps2Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle20.TabIndex = 272
        Me.Ign1Tps2Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm20
        '
        Me.Ign1Tps2Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign1Tps2Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm20.Name = "Ign1Tps2Rpm20"
        Me.Ign1Tps2Rpm20.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm20.TabIndex = 271
        Me.Ign1Tps2Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(1086, 14)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 13)
        Me.Label46.TabIndex = 270
        Me.Label46.Text = "Point 20"
        '
        'Ign1Tps2Angle19
        '
        Me.Ign1Tps2Angle19.DecimalPlaces = 1
        Me.Ign1Tps2Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle19.Location = New System.Drawing.Point(1032, 48)
        Me.Ign1Tps2Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle19.Name = "Ign1Tps2Angle19"
        Me.Ign1Tps2Angle19.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle19.TabIndex = 269
        Me.Ign1Tps2Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm19
        '
        Me.Ign1Tps2Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm19.Location = New System.Drawing.Point(1032, 27)
        Me.Ign1Tps2Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm19.Name = "Ign1Tps2Rpm19"
        Me.Ign1Tps2Rpm19.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm19.TabIndex = 268
        Me.Ign1Tps2Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(1029, 14)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 13)
        Me.Label47.TabIndex = 267
        Me.Label47.Text = "Point 19"
        '
        'Ign1Tps2Angle18
        '
        Me.Ign1Tps2Angle18.DecimalPlaces = 1
        Me.Ign1Tps2Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle18.Location = New System.Drawing.Point(975, 48)
        Me.Ign1Tps2Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle18.Name = "Ign1Tps2Angle18"
        Me.Ign1Tps2Angle18.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle18.TabIndex = 266
        Me.Ign1Tps2Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm18
        '
        Me.Ign1Tps2Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm18.Location = New System.Drawing.Point(975, 27)
        Me.Ign1Tps2Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm18.Name = "Ign1Tps2Rpm18"
        Me.Ign1Tps2Rpm18.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm18.TabIndex = 265
        Me.Ign1Tps2Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(972, 14)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 13)
        Me.Label48.TabIndex = 264
        Me.Label48.Text = "Point 18"
        '
        'Ign1Tps2Angle17
        '
        Me.Ign1Tps2Angle17.DecimalPlaces = 1
        Me.Ign1Tps2Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle17.Location = New System.Drawing.Point(918, 48)
        Me.Ign1Tps2Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle17.Name = "Ign1Tps2Angle17"
        Me.Ign1Tps2Angle17.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle17.TabIndex = 263
        Me.Ign1Tps2Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm17
        '
        Me.Ign1Tps2Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm17.Location = New System.Drawing.Point(918, 27)
        Me.Ign1Tps2Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm17.Name = "Ign1Tps2Rpm17"
        Me.Ign1Tps2Rpm17.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm17.TabIndex = 262
        Me.Ign1Tps2Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(915, 14)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 261
        Me.Label49.Text = "Point 17"
        '
        'Ign1Tps2Angle16
        '
        Me.Ign1Tps2Angle16.DecimalPlaces = 1
        Me.Ign1Tps2Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle16.Location = New System.Drawing.Point(861, 48)
        Me.Ign1Tps2Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle16.Name = "Ign1Tps2Angle16"
        Me.Ign1Tps2Angle16.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle16.TabIndex = 260
        Me.Ign1Tps2Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm16
        '
        Me.Ign1Tps2Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm16.Location = New System.Drawing.Point(861, 27)
        Me.Ign1Tps2Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm16.Name = "Ign1Tps2Rpm16"
        Me.Ign1Tps2Rpm16.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm16.TabIndex = 259
        Me.Ign1Tps2Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(858, 14)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(46, 13)
        Me.Label50.TabIndex = 258
        Me.Label50.Text = "Point 16"
        '
        'Ign1Tps2Angle15
        '
        Me.Ign1Tps2Angle15.DecimalPlaces = 1
        Me.Ign1Tps2Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle15.Location = New System.Drawing.Point(804, 48)
        Me.Ign1Tps2Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle15.Name = "Ign1Tps2Angle15"
        Me.Ign1Tps2Angle15.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle15.TabIndex = 257
        Me.Ign1Tps2Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm15
        '
        Me.Ign1Tps2Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm15.Location = New System.Drawing.Point(804, 27)
        Me.Ign1Tps2Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm15.Name = "Ign1Tps2Rpm15"
        Me.Ign1Tps2Rpm15.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm15.TabIndex = 256
        Me.Ign1Tps2Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(801, 14)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 13)
        Me.Label51.TabIndex = 255
        Me.Label51.Text = "Point 15"
        '
        'Ign1Tps2Angle14
        '
        Me.Ign1Tps2Angle14.DecimalPlaces = 1
        Me.Ign1Tps2Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle14.Location = New System.Drawing.Point(747, 48)
        Me.Ign1Tps2Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle14.Name = "Ign1Tps2Angle14"
        Me.Ign1Tps2Angle14.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle14.TabIndex = 254
        Me.Ign1Tps2Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm14
        '
        Me.Ign1Tps2Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm14.Location = New System.Drawing.Point(747, 27)
        Me.Ign1Tps2Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm14.Name = "Ign1Tps2Rpm14"
        Me.Ign1Tps2Rpm14.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm14.TabIndex = 253
        Me.Ign1Tps2Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(744, 14)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 13)
        Me.Label52.TabIndex = 252
        Me.Label52.Text = "Point 14"
        '
        'Ign1Tps2Angle13
        '
        Me.Ign1Tps2Angle13.DecimalPlaces = 1
        Me.Ign1Tps2Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle13.Location = New System.Drawing.Point(690, 48)
        Me.Ign1Tps2Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle13.Name = "Ign1Tps2Angle13"
        Me.Ign1Tps2Angle13.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle13.TabIndex = 251
        Me.Ign1Tps2Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Rpm13
        '
        Me.Ign1Tps2Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm13.Location = New System.Drawing.Point(690, 27)
        Me.Ign1Tps2Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm13.Name = "Ign1Tps2Rpm13"
        Me.Ign1Tps2Rpm13.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm13.TabIndex = 250
        Me.Ign1Tps2Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(687, 14)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(46, 13)
        Me.Label53.TabIndex = 249
        Me.Label53.Text = "Point 13"
        '
        'Ign1Tps2Angle12
        '
        Me.Ign1Tps2Angle12.DecimalPlaces = 1
        Me.Ign1Tps2Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle12.Location = New System.Drawing.Point(633, 48)
        Me.Ign1Tps2Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle12.Name = "Ign1Tps2Angle12"
        Me.Ign1Tps2Angle12.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle12.TabIndex = 224
        Me.Ign1Tps2Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle11
        '
        Me.Ign1Tps2Angle11.DecimalPlaces = 1
        Me.Ign1Tps2Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle11.Location = New System.Drawing.Point(576, 48)
        Me.Ign1Tps2Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle11.Name = "Ign1Tps2Angle11"
        Me.Ign1Tps2Angle11.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle11.TabIndex = 223
        Me.Ign1Tps2Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle10
        '
        Me.Ign1Tps2Angle10.DecimalPlaces = 1
        Me.Ign1Tps2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle10.Location = New System.Drawing.Point(519, 48)
        Me.Ign1Tps2Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle10.Name = "Ign1Tps2Angle10"
        Me.Ign1Tps2Angle10.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle10.TabIndex = 222
        Me.Ign1Tps2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle9
        '
        Me.Ign1Tps2Angle9.DecimalPlaces = 1
        Me.Ign1Tps2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle9.Location = New System.Drawing.Point(462, 48)
        Me.Ign1Tps2Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle9.Name = "Ign1Tps2Angle9"
        Me.Ign1Tps2Angle9.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle9.TabIndex = 221
        Me.Ign1Tps2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle8
        '
        Me.Ign1Tps2Angle8.DecimalPlaces = 1
        Me.Ign1Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle8.Location = New System.Drawing.Point(405, 48)
        Me.Ign1Tps2Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle8.Name = "Ign1Tps2Angle8"
        Me.Ign1Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle8.TabIndex = 220
        Me.Ign1Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle7
        '
        Me.Ign1Tps2Angle7.DecimalPlaces = 1
        Me.Ign1Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle7.Location = New System.Drawing.Point(348, 48)
        Me.Ign1Tps2Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle7.Name = "Ign1Tps2Angle7"
        Me.Ign1Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle7.TabIndex = 219
        Me.Ign1Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle6
        '
        Me.Ign1Tps2Angle6.DecimalPlaces = 1
        Me.Ign1Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle6.Location = New System.Drawing.Point(291, 48)
        Me.Ign1Tps2Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle6.Name = "Ign1Tps2Angle6"
        Me.Ign1Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle6.TabIndex = 218
        Me.Ign1Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle5
        '
        Me.Ign1Tps2Angle5.DecimalPlaces = 1
        Me.Ign1Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle5.Location = New System.Drawing.Point(234, 48)
        Me.Ign1Tps2Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle5.Name = "Ign1Tps2Angle5"
        Me.Ign1Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle5.TabIndex = 217
        Me.Ign1Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps2Angle4
        '
        Me.Ign1Tps2Angle4.DecimalPlaces = 1
        Me.Ign1Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle4.Location = New System.Drawing.Point(177, 48)
        Me.Ign1Tps2Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle4.Name = "Ign1Tps2Angle4"
        Me.Ign1Tps2Angle4.Size = New System.Drawing.Size(55, 20)
    End Sub

End Class
