Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Ign2Tps2Rpm10
        '
        Me.Ign2Tps2Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm10.Location = New System.Drawing.Point(519, 27)
        Me.Ign2Tps2Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm10.Name = "Ign2Tps2Rpm10"
        Me.Ign2Tps2Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm10.TabIndex = 211
        Me.Ign2Tps2Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'Ign2Tps2Rpm9
        '
        Me.Ign2Tps2Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm9.Location = New System.Drawing.Point(462, 27)
        Me.Ign2Tps2Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm9.Name = "Ign2Tps2Rpm9"
        Me.Ign2Tps2Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm9.TabIndex = 210
        Me.Ign2Tps2Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Ign2Tps2Rpm8
        '
        Me.Ign2Tps2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm8.Location = New System.Drawing.Point(405, 27)
        Me.Ign2Tps2Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm8.Name = "Ign2Tps2Rpm8"
        Me.Ign2Tps2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm8.TabIndex = 209
        Me.Ign2Tps2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Ign2Tps2Rpm7
        '
        Me.Ign2Tps2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm7.Location = New System.Drawing.Point(348, 27)
        Me.Ign2Tps2Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm7.Name = "Ign2Tps2Rpm7"
        Me.Ign2Tps2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm7.TabIndex = 208
        Me.Ign2Tps2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Ign2Tps2Rpm6
        '
        Me.Ign2Tps2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm6.Location = New System.Drawing.Point(291, 27)
        Me.Ign2Tps2Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm6.Name = "Ign2Tps2Rpm6"
        Me.Ign2Tps2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm6.TabIndex = 207
        Me.Ign2Tps2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign2Tps2Rpm5
        '
        Me.Ign2Tps2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm5.Location = New System.Drawing.Point(234, 27)
        Me.Ign2Tps2Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm5.Name = "Ign2Tps2Rpm5"
        Me.Ign2Tps2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm5.TabIndex = 206
        Me.Ign2Tps2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Ign2Tps2Rpm4
        '
        Me.Ign2Tps2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm4.Location = New System.Drawing.Point(177, 27)
        Me.Ign2Tps2Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm4.Name = "Ign2Tps2Rpm4"
        Me.Ign2Tps2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm4.TabIndex = 205
        Me.Ign2Tps2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Ign2Tps2Rpm3
        '
        Me.Ign2Tps2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm3.Location = New System.Drawing.Point(120, 27)
        Me.Ign2Tps2Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm3.Name = "Ign2Tps2Rpm3"
        Me.Ign2Tps2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm3.TabIndex = 204
        Me.Ign2Tps2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign2Tps2Rpm2
        '
        Me.Ign2Tps2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign2Tps2Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm2.Name = "Ign2Tps2Rpm2"
        Me.Ign2Tps2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm2.TabIndex = 203
        Me.Ign2Tps2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.Location = New System.Drawing.Point(630, 14)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(46, 13)
        Me.Label59.TabIndex = 202
        Me.Label59.Text = "Point 12"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(573, 14)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 13)
        Me.Label60.TabIndex = 201
        Me.Label60.Text = "Point 11"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(517, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(46, 13)
        Me.Label61.TabIndex = 200
        Me.Label61.Text = "Point 10"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(459, 14)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 13)
        Me.Label62.TabIndex = 199
        Me.Label62.Text = "Point 9"
        '
        'Ign2Tps2Rpm1
        '
        Me.Ign2Tps2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign2Tps2Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps2Rpm1.Name = "Ign2Tps2Rpm1"
        Me.Ign2Tps2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Rpm1.TabIndex = 170
        Me.Ign2Tps2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign2Tps2Angle1
        '
        Me.Ign2Tps2Angle1.DecimalPlaces = 1
        Me.Ign2Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps2Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps2Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign2Tps2Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps2Angle1.Name = "Ign2Tps2Angle1"
        Me.Ign2Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps2Angle1.TabIndex = 186
        Me.Ign2Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps2Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(402, 14)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 13)
        Me.Label63.TabIndex = 185
        Me.Label63.Text = "Point 8"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(345, 14)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 184
        Me.Label64.Text = "Point 7"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(288, 14)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 13)
        Me.Label65.TabIndex = 183
        Me.Label65.Text = "Point 6"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 14)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 13)
        Me.Label66.TabIndex = 178
        Me.Label66.Text = "Point 1"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.Location = New System.Drawing.Point(231, 14)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 13)
        Me.Label67.TabIndex = 182
        Me.Label67.Text = "Point 5"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.Location = New System.Drawing.Point(60, 14)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 13)
        Me.Label68.TabIndex = 179
        Me.Label68.Text = "Point 2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(174, 14)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 13)
        Me.Label69.TabIndex = 181
        Me.Label69.Text = "Point 4"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(117, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 13)
        Me.Label70.TabIndex = 180
        Me.Label70.Text = "Point 3"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(1148, 50)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(28, 13)
        Me.Label71.TabIndex = 105
        Me.Label71.Text = "deg"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(1148, 29)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 13)
        Me.Label72.TabIndex = 104
        Me.Label72.Text = "RPM"
        '
        'GroupBoxIgn2Tps1
        '
        Me.GroupBoxIgn2Tps1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle20)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm20)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label172)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle19)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm19)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label173)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle18)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm18)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label174)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle17)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm17)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label175)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle16)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm16)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label176)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle15)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm15)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label177)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle14)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm14)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label178)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle13)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm13)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label179)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle12)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle11)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle10)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle9)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle8)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle7)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle6)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle5)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle4)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle3)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle2)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm12)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm11)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm10)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm9)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm8)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm7)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm6)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm5)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm4)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm3)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm2)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label73)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label145)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label146)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label147)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Rpm1)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Ign2Tps1Angle1)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label148)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label149)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label150)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label151)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label152)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label153)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label154)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label155)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label156)
        Me.GroupBoxIgn2Tps1.Controls.Add(Me.Label157)
        Me.GroupBoxIgn2Tps1.Location = New System.Drawing.Point(6, 196)
        Me.GroupBoxIgn2Tps1.Name = "GroupBoxIgn2Tps1"
        Me.GroupBoxIgn2Tps1.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn2Tps1.TabIndex = 186
        Me.GroupBoxIgn2Tps1.TabStop = False
        Me.GroupBoxIgn2Tps1.Text = "TPS 0-33%"
        '
        'Ign2Tps1Angle20
        '
        Me.Ign2Tps1Angle20.DecimalPlaces = 1
        Me.Ign2Tps1Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign2Tps1Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle20.Name = "Ign2Tps1Angle20"
        Me.Ign2Tps1Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle20.TabIndex = 272
        Me.Ign2Tps1Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm20
        '
        Me.Ign2Tps1Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign2Tps1Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm20.Name = "Ign2Tps1Rpm20"
        Me.Ign2Tps1Rpm20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm20.TabIndex = 271
        Me.Ign2Tps1Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label172.Location = New System.Drawing.Point(1086, 14)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(46, 13)
        Me.Label172.TabIndex = 270
        Me.Label172.Text = "Point 20"
        '
        'Ign2Tps1Angle19
        '
        Me.Ign2Tps1Angle19.DecimalPlaces = 1
        Me.Ign2Tps1Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle19.Location = New System.Drawing.Point(1032, 48)
        Me.Ign2Tps1Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle19.Name = "Ign2Tps1Angle19"
        Me.Ign2Tps1Angle19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle19.TabIndex = 269
        Me.Ign2Tps1Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm19
        '
        Me.Ign2Tps1Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm19.Location = New System.Drawing.Point(1032, 27)
        Me.Ign2Tps1Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm19.Name = "Ign2Tps1Rpm19"
        Me.Ign2Tps1Rpm19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm19.TabIndex = 268
        Me.Ign2Tps1Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label173.Location = New System.Drawing.Point(1029, 14)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(46, 13)
        Me.Label173.TabIndex = 267
        Me.Label173.Text = "Point 19"
        '
        'Ign2Tps1Angle18
        '
        Me.Ign2Tps1Angle18.DecimalPlaces = 1
        Me.Ign2Tps1Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle18.Location = New System.Drawing.Point(975, 48)
        Me.Ign2Tps1Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle18.Name = "Ign2Tps1Angle18"
        Me.Ign2Tps1Angle18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle18.TabIndex = 266
        Me.Ign2Tps1Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm18
        '
        Me.Ign2Tps1Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm18.Location = New System.Drawing.Point(975, 27)
        Me.Ign2Tps1Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm18.Name = "Ign2Tps1Rpm18"
        Me.Ign2Tps1Rpm18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm18.TabIndex = 265
        Me.Ign2Tps1Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label174.Location = New System.Drawing.Point(972, 14)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(46, 13)
        Me.Label174.TabIndex = 264
        Me.Label174.Text = "Point 18"
        '
        'Ign2Tps1Angle17
        '
        Me.Ign2Tps1Angle17.DecimalPlaces = 1
        Me.Ign2Tps1Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle17.Location = New System.Drawing.Point(918, 48)
        Me.Ign2Tps1Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle17.Name = "Ign2Tps1Angle17"
        Me.Ign2Tps1Angle17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle17.TabIndex = 263
        Me.Ign2Tps1Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm17
        '
        Me.Ign2Tps1Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm17.Location = New System.Drawing.Point(918, 27)
        Me.Ign2Tps1Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm17.Name = "Ign2Tps1Rpm17"
        Me.Ign2Tps1Rpm17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm17.TabIndex = 262
        Me.Ign2Tps1Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label175.Location = New System.Drawing.Point(915, 14)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(46, 13)
        Me.Label175.TabIndex = 261
        Me.Label175.Text = "Point 17"
        '
        'Ign2Tps1Angle16
        '
        Me.Ign2Tps1Angle16.DecimalPlaces = 1
        Me.Ign2Tps1Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle16.Location = New System.Drawing.Point(861, 48)
        Me.Ign2Tps1Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle16.Name = "Ign2Tps1Angle16"
        Me.Ign2Tps1Angle16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle16.TabIndex = 260
        Me.Ign2Tps1Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm16
        '
        Me.Ign2Tps1Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm16.Location = New System.Drawing.Point(861, 27)
        Me.Ign2Tps1Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm16.Name = "Ign2Tps1Rpm16"
        Me.Ign2Tps1Rpm16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm16.TabIndex = 259
        Me.Ign2Tps1Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label176.Location = New System.Drawing.Point(858, 14)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(46, 13)
        Me.Label176.TabIndex = 258
        Me.Label176.Text = "Point 16"
        '
        'Ign2Tps1Angle15
        '
        Me.Ign2Tps1Angle15.DecimalPlaces = 1
        Me.Ign2Tps1Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle15.Location = New System.Drawing.Point(804, 48)
        Me.Ign2Tps1Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle15.Name = "Ign2Tps1Angle15"
        Me.Ign2Tps1Angle15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle15.TabIndex = 257
        Me.Ign2Tps1Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm15
        '
        Me.Ign2Tps1Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm15.Location = New System.Drawing.Point(804, 27)
        Me.Ign2Tps1Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm15.Name = "Ign2Tps1Rpm15"
        Me.Ign2Tps1Rpm15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm15.TabIndex = 256
        Me.Ign2Tps1Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label177.Location = New System.Drawing.Point(801, 14)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(46, 13)
        Me.Label177.TabIndex = 255
        Me.Label177.Text = "Point 15"
        '
        'Ign2Tps1Angle14
        '
        Me.Ign2Tps1Angle14.DecimalPlaces = 1
        Me.Ign2Tps1Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle14.Location = New System.Drawing.Point(747, 48)
        Me.Ign2Tps1Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle14.Name = "Ign2Tps1Angle14"
        Me.Ign2Tps1Angle14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle14.TabIndex = 254
        Me.Ign2Tps1Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm14
        '
        Me.Ign2Tps1Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm14.Location = New System.Drawing.Point(747, 27)
        Me.Ign2Tps1Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm14.Name = "Ign2Tps1Rpm14"
        Me.Ign2Tps1Rpm14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm14.TabIndex = 253
        Me.Ign2Tps1Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label178.Location = New System.Drawing.Point(744, 14)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(46, 13)
        Me.Label178.TabIndex = 252
        Me.Label178.Text = "Point 14"
        '
        'Ign2Tps1Angle13
        '
        Me.Ign2Tps1Angle13.DecimalPlaces = 1
        Me.Ign2Tps1Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle13.Location = New System.Drawing.Point(690, 48)
        Me.Ign2Tps1Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle13.Name = "Ign2Tps1Angle13"
        Me.Ign2Tps1Angle13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle13.TabIndex = 251
        Me.Ign2Tps1Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm13
        '
        Me.Ign2Tps1Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm13.Location = New System.Drawing.Point(690, 27)
        Me.Ign2Tps1Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
    End Sub
End Class
