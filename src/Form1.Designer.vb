Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Ign2Tps3Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(402, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 185
        Me.Label32.Text = "Point 8"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(345, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 184
        Me.Label33.Text = "Point 7"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(288, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 183
        Me.Label34.Text = "Point 6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 13)
        Me.Label35.TabIndex = 178
        Me.Label35.Text = "Point 1"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(231, 14)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 13)
        Me.Label36.TabIndex = 182
        Me.Label36.Text = "Point 5"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(60, 14)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 179
        Me.Label37.Text = "Point 2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(174, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "Point 4"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(117, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 180
        Me.Label39.Text = "Point 3"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.Location = New System.Drawing.Point(1148, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 13)
        Me.Label57.TabIndex = 105
        Me.Label57.Text = "deg"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(1148, 29)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 13)
        Me.Label58.TabIndex = 104
        Me.Label58.Text = "RPM"
        '
        'GroupBoxIgn2Tps2
        '
        Me.GroupBoxIgn2Tps2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle20)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm20)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label144)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle19)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm19)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label161)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle18)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm18)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label162)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle17)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm17)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label163)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle16)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm16)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label164)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle15)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm15)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label169)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle14)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm14)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label170)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle13)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm13)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label171)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle12)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle11)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle10)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle9)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle8)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle7)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle6)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle5)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle4)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle3)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle2)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm12)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm11)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm10)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm9)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm8)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm7)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm6)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm5)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm4)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm3)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm2)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label59)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label60)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label61)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label62)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Rpm1)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Ign2Tps2Angle1)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label63)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label64)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label65)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label66)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label67)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label68)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label69)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label70)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label71)
        Me.GroupBoxIgn2Tps2.Controls.Add(Me.Label72)
        Me.GroupBoxIgn2Tps2.Location = New System.Drawing.Point(6, 119)
        Me.GroupBoxIgn2Tps2.Name = "GroupBoxIgn2Tps2"
        Me.GroupBoxIgn2Tps2.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn2Tps2.TabIndex = 226
        Me.GroupBoxIgn2Tps2.TabStop = False
        Me.GroupBoxIgn2Tps2.Text = "TPS 66%"
        '
        'Ign2Tps2Angle20
        '
        Me.Ign2Tps2Angle20.DecimalPlaces = 1
        Me.Ign2Tps2Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign2Tps2Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle20.Name = "Ign2Tps2Angle20"
        Me.Ign2Tps2Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle20.TabIndex = 272
        Me.Ign2Tps2Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm20
        '
        Me.Ign2Tps2Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign2Tps2Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm20.Name = "Ign2Tps2Rpm20"
        Me.Ign2Tps2Rpm20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm20.TabIndex = 271
        Me.Ign2Tps2Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label144.Location = New System.Drawing.Point(1086, 14)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(46, 13)
        Me.Label144.TabIndex = 270
        Me.Label144.Text = "Point 20"
        '
        'Ign2Tps2Angle19
        '
        Me.Ign2Tps2Angle19.DecimalPlaces = 1
        Me.Ign2Tps2Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle19.Location = New System.Drawing.Point(1032, 48)
        Me.Ign2Tps2Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle19.Name = "Ign2Tps2Angle19"
        Me.Ign2Tps2Angle19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle19.TabIndex = 269
        Me.Ign2Tps2Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm19
        '
        Me.Ign2Tps2Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm19.Location = New System.Drawing.Point(1032, 27)
        Me.Ign2Tps2Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm19.Name = "Ign2Tps2Rpm19"
        Me.Ign2Tps2Rpm19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm19.TabIndex = 268
        Me.Ign2Tps2Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label161.Location = New System.Drawing.Point(1029, 14)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(46, 13)
        Me.Label161.TabIndex = 267
        Me.Label161.Text = "Point 19"
        '
        'Ign2Tps2Angle18
        '
        Me.Ign2Tps2Angle18.DecimalPlaces = 1
        Me.Ign2Tps2Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle18.Location = New System.Drawing.Point(975, 48)
        Me.Ign2Tps2Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle18.Name = "Ign2Tps2Angle18"
        Me.Ign2Tps2Angle18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle18.TabIndex = 266
        Me.Ign2Tps2Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm18
        '
        Me.Ign2Tps2Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm18.Location = New System.Drawing.Point(975, 27)
        Me.Ign2Tps2Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm18.Name = "Ign2Tps2Rpm18"
        Me.Ign2Tps2Rpm18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm18.TabIndex = 265
        Me.Ign2Tps2Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label162.Location = New System.Drawing.Point(972, 14)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(46, 13)
        Me.Label162.TabIndex = 264
        Me.Label162.Text = "Point 18"
        '
        'Ign2Tps2Angle17
        '
        Me.Ign2Tps2Angle17.DecimalPlaces = 1
        Me.Ign2Tps2Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle17.Location = New System.Drawing.Point(918, 48)
        Me.Ign2Tps2Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle17.Name = "Ign2Tps2Angle17"
        Me.Ign2Tps2Angle17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle17.TabIndex = 263
        Me.Ign2Tps2Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm17
        '
        Me.Ign2Tps2Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm17.Location = New System.Drawing.Point(918, 27)
        Me.Ign2Tps2Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm17.Name = "Ign2Tps2Rpm17"
        Me.Ign2Tps2Rpm17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm17.TabIndex = 262
        Me.Ign2Tps2Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label163.Location = New System.Drawing.Point(915, 14)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(46, 13)
        Me.Label163.TabIndex = 261
        Me.Label163.Text = "Point 17"
        '
        'Ign2Tps2Angle16
        '
        Me.Ign2Tps2Angle16.DecimalPlaces = 1
        Me.Ign2Tps2Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle16.Location = New System.Drawing.Point(861, 48)
        Me.Ign2Tps2Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle16.Name = "Ign2Tps2Angle16"
        Me.Ign2Tps2Angle16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle16.TabIndex = 260
        Me.Ign2Tps2Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm16
        '
        Me.Ign2Tps2Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm16.Location = New System.Drawing.Point(861, 27)
        Me.Ign2Tps2Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm16.Name = "Ign2Tps2Rpm16"
        Me.Ign2Tps2Rpm16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm16.TabIndex = 259
        Me.Ign2Tps2Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label164.Location = New System.Drawing.Point(858, 14)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(46, 13)
        Me.Label164.TabIndex = 258
        Me.Label164.Text = "Point 16"
        '
        'Ign2Tps2Angle15
        '
        Me.Ign2Tps2Angle15.DecimalPlaces = 1
        Me.Ign2Tps2Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle15.Location = New System.Drawing.Point(804, 48)
        Me.Ign2Tps2Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle15.Name = "Ign2Tps2Angle15"
        Me.Ign2Tps2Angle15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle15.TabIndex = 257
        Me.Ign2Tps2Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm15
        '
        Me.Ign2Tps2Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm15.Location = New System.Drawing.Point(804, 27)
        Me.Ign2Tps2Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm15.Name = "Ign2Tps2Rpm15"
        Me.Ign2Tps2Rpm15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm15.TabIndex = 256
        Me.Ign2Tps2Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label169.Location = New System.Drawing.Point(801, 14)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(46, 13)
        Me.Label169.TabIndex = 255
        Me.Label169.Text = "Point 15"
        '
        'Ign2Tps2Angle14
        '
        Me.Ign2Tps2Angle14.DecimalPlaces = 1
        Me.Ign2Tps2Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle14.Location = New System.Drawing.Point(747, 48)
        Me.Ign2Tps2Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle14.Name = "Ign2Tps2Angle14"
        Me.Ign2Tps2Angle14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle14.TabIndex = 254
        Me.Ign2Tps2Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm14
        '
        Me.Ign2Tps2Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm14.Location = New System.Drawing.Point(747, 27)
        Me.Ign2Tps2Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm14.Name = "Ign2Tps2Rpm14"
        Me.Ign2Tps2Rpm14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm14.TabIndex = 253
        Me.Ign2Tps2Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label170.Location = New System.Drawing.Point(744, 14)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(46, 13)
        Me.Label170.TabIndex = 252
        Me.Label170.Text = "Point 14"
        '
        'Ign2Tps2Angle13
        '
        Me.Ign2Tps2Angle13.DecimalPlaces = 1
        Me.Ign2Tps2Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle13.Location = New System.Drawing.Point(690, 48)
        Me.Ign2Tps2Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle13.Name = "Ign2Tps2Angle13"
        Me.Ign2Tps2Angle13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle13.TabIndex = 251
        Me.Ign2Tps2Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm13
        '
        Me.Ign2Tps2Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm13.Location = New System.Drawing.Point(690, 27)
        Me.Ign2Tps2Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm13.Name = "Ign2Tps2Rpm13"
        Me.Ign2Tps2Rpm13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm13.TabIndex = 250
        Me.Ign2Tps2Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label171.Location = New System.Drawing.Point(687, 14)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(46, 13)
        Me.Label171.TabIndex = 249
        Me.Label171.Text = "Point 13"
        '
        'Ign2Tps2Angle12
        '
        Me.Ign2Tps2Angle12.DecimalPlaces = 1
        Me.Ign2Tps2Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle12.Location = New System.Drawing.Point(633, 48)
        Me.Ign2Tps2Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle12.Name = "Ign2Tps2Angle12"
        Me.Ign2Tps2Angle12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle12.TabIndex = 224
        Me.Ign2Tps2Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle11
        '
        Me.Ign2Tps2Angle11.DecimalPlaces = 1
        Me.Ign2Tps2Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle11.Location = New System.Drawing.Point(576, 48)
        Me.Ign2Tps2Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle11.Name = "Ign2Tps2Angle11"
        Me.Ign2Tps2Angle11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle11.TabIndex = 223
        Me.Ign2Tps2Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle10
        '
        Me.Ign2Tps2Angle10.DecimalPlaces = 1
        Me.Ign2Tps2Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle10.Location = New System.Drawing.Point(519, 48)
        Me.Ign2Tps2Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle10.Name = "Ign2Tps2Angle10"
        Me.Ign2Tps2Angle10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle10.TabIndex = 222
        Me.Ign2Tps2Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle9
        '
        Me.Ign2Tps2Angle9.DecimalPlaces = 1
        Me.Ign2Tps2Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle9.Location = New System.Drawing.Point(462, 48)
        Me.Ign2Tps2Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle9.Name = "Ign2Tps2Angle9"
        Me.Ign2Tps2Angle9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle9.TabIndex = 221
        Me.Ign2Tps2Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle8
        '
        Me.Ign2Tps2Angle8.DecimalPlaces = 1
        Me.Ign2Tps2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle8.Location = New System.Drawing.Point(405, 48)
        Me.Ign2Tps2Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle8.Name = "Ign2Tps2Angle8"
        Me.Ign2Tps2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle8.TabIndex = 220
        Me.Ign2Tps2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle7
        '
        Me.Ign2Tps2Angle7.DecimalPlaces = 1
        Me.Ign2Tps2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle7.Location = New System.Drawing.Point(348, 48)
        Me.Ign2Tps2Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle7.Name = "Ign2Tps2Angle7"
        Me.Ign2Tps2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle7.TabIndex = 219
        Me.Ign2Tps2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle6
        '
        Me.Ign2Tps2Angle6.DecimalPlaces = 1
        Me.Ign2Tps2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle6.Location = New System.Drawing.Point(291, 48)
        Me.Ign2Tps2Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle6.Name = "Ign2Tps2Angle6"
        Me.Ign2Tps2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle6.TabIndex = 218
        Me.Ign2Tps2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle5
        '
        Me.Ign2Tps2Angle5.DecimalPlaces = 1
        Me.Ign2Tps2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle5.Location = New System.Drawing.Point(234, 48)
        Me.Ign2Tps2Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle5.Name = "Ign2Tps2Angle5"
        Me.Ign2Tps2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle5.TabIndex = 217
        Me.Ign2Tps2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle4
        '
        Me.Ign2Tps2Angle4.DecimalPlaces = 1
        Me.Ign2Tps2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle4.Location = New System.Drawing.Point(177, 48)
        Me.Ign2Tps2Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle4.Name = "Ign2Tps2Angle4"
        Me.Ign2Tps2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle4.TabIndex = 216
        Me.Ign2Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle3
        '
        Me.Ign2Tps2Angle3.DecimalPlaces = 1
        Me.Ign2Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle3.Location = New System.Drawing.Point(120, 48)
        Me.Ign2Tps2Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle3.Name = "Ign2Tps2Angle3"
        Me.Ign2Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle3.TabIndex = 215
        Me.Ign2Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Angle2
        '
        Me.Ign2Tps2Angle2.DecimalPlaces = 1
        Me.Ign2Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle2.Location = New System.Drawing.Point(63, 48)
        Me.Ign2Tps2Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle2.Name = "Ign2Tps2Angle2"
        Me.Ign2Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle2.TabIndex = 214
        Me.Ign2Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps2Rpm12
        '
        Me.Ign2Tps2Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm12.Location = New System.Drawing.Point(633, 27)
        Me.Ign2Tps2Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm12.Name = "Ign2Tps2Rpm12"
        Me.Ign2Tps2Rpm12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm12.TabIndex = 213
        Me.Ign2Tps2Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign2Tps2Rpm11
        '
        Me.Ign2Tps2Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm11.Location = New System.Drawing.Point(576, 27)
        Me.Ign2Tps2Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm11.Name = "Ign2Tps2Rpm11"
        Me.Ign2Tps2Rpm11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm11.TabIndex = 212
        Me.Ign2Tps2Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Ign2Tps2Rpm10
        '
        Me.Ign2Tps2Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
