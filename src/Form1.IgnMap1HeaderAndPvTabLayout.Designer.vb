Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Ign1Tps1Rpm15
        '
        Me.Ign1Tps1Rpm15.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm15.TabIndex = 256
        Me.Ign1Tps1Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label77.Location = New System.Drawing.Point(801, 14)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(46, 13)
        Me.Label77.TabIndex = 255
        Me.Label77.Text = "Point 15"
        '
        'Ign1Tps1Angle14
        '
        Me.Ign1Tps1Angle14.DecimalPlaces = 1
        Me.Ign1Tps1Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle14.Location = New System.Drawing.Point(747, 48)
        Me.Ign1Tps1Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle14.Name = "Ign1Tps1Angle14"
        Me.Ign1Tps1Angle14.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle14.TabIndex = 254
        Me.Ign1Tps1Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Rpm14
        '
        Me.Ign1Tps1Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm14.Location = New System.Drawing.Point(747, 27)
        Me.Ign1Tps1Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm14.Name = "Ign1Tps1Rpm14"
        Me.Ign1Tps1Rpm14.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm14.TabIndex = 253
        Me.Ign1Tps1Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(744, 14)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(46, 13)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "Point 14"
        '
        'Ign1Tps1Angle13
        '
        Me.Ign1Tps1Angle13.DecimalPlaces = 1
        Me.Ign1Tps1Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle13.Location = New System.Drawing.Point(690, 48)
        Me.Ign1Tps1Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle13.Name = "Ign1Tps1Angle13"
        Me.Ign1Tps1Angle13.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle13.TabIndex = 251
        Me.Ign1Tps1Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Rpm13
        '
        Me.Ign1Tps1Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm13.Location = New System.Drawing.Point(690, 27)
        Me.Ign1Tps1Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm13.Name = "Ign1Tps1Rpm13"
        Me.Ign1Tps1Rpm13.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm13.TabIndex = 250
        Me.Ign1Tps1Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(687, 14)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(46, 13)
        Me.Label79.TabIndex = 249
        Me.Label79.Text = "Point 13"
        '
        'Ign1Tps1Angle12
        '
        Me.Ign1Tps1Angle12.DecimalPlaces = 1
        Me.Ign1Tps1Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle12.Location = New System.Drawing.Point(633, 48)
        Me.Ign1Tps1Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle12.Name = "Ign1Tps1Angle12"
        Me.Ign1Tps1Angle12.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle12.TabIndex = 224
        Me.Ign1Tps1Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle11
        '
        Me.Ign1Tps1Angle11.DecimalPlaces = 1
        Me.Ign1Tps1Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle11.Location = New System.Drawing.Point(576, 48)
        Me.Ign1Tps1Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle11.Name = "Ign1Tps1Angle11"
        Me.Ign1Tps1Angle11.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle11.TabIndex = 223
        Me.Ign1Tps1Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle10
        '
        Me.Ign1Tps1Angle10.DecimalPlaces = 1
        Me.Ign1Tps1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle10.Location = New System.Drawing.Point(519, 48)
        Me.Ign1Tps1Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle10.Name = "Ign1Tps1Angle10"
        Me.Ign1Tps1Angle10.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle10.TabIndex = 222
        Me.Ign1Tps1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle9
        '
        Me.Ign1Tps1Angle9.DecimalPlaces = 1
        Me.Ign1Tps1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle9.Location = New System.Drawing.Point(462, 48)
        Me.Ign1Tps1Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle9.Name = "Ign1Tps1Angle9"
        Me.Ign1Tps1Angle9.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle9.TabIndex = 221
        Me.Ign1Tps1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle8
        '
        Me.Ign1Tps1Angle8.DecimalPlaces = 1
        Me.Ign1Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle8.Location = New System.Drawing.Point(405, 48)
        Me.Ign1Tps1Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle8.Name = "Ign1Tps1Angle8"
        Me.Ign1Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle8.TabIndex = 220
        Me.Ign1Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle7
        '
        Me.Ign1Tps1Angle7.DecimalPlaces = 1
        Me.Ign1Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle7.Location = New System.Drawing.Point(348, 48)
        Me.Ign1Tps1Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle7.Name = "Ign1Tps1Angle7"
        Me.Ign1Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle7.TabIndex = 219
        Me.Ign1Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle6
        '
        Me.Ign1Tps1Angle6.DecimalPlaces = 1
        Me.Ign1Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle6.Location = New System.Drawing.Point(291, 48)
        Me.Ign1Tps1Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle6.Name = "Ign1Tps1Angle6"
        Me.Ign1Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle6.TabIndex = 218
        Me.Ign1Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle5
        '
        Me.Ign1Tps1Angle5.DecimalPlaces = 1
        Me.Ign1Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle5.Location = New System.Drawing.Point(234, 48)
        Me.Ign1Tps1Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle5.Name = "Ign1Tps1Angle5"
        Me.Ign1Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle5.TabIndex = 217
        Me.Ign1Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle4
        '
        Me.Ign1Tps1Angle4.DecimalPlaces = 1
        Me.Ign1Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle4.Location = New System.Drawing.Point(177, 48)
        Me.Ign1Tps1Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle4.Name = "Ign1Tps1Angle4"
        Me.Ign1Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle4.TabIndex = 216
        Me.Ign1Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle3
        '
        Me.Ign1Tps1Angle3.DecimalPlaces = 1
        Me.Ign1Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle3.Location = New System.Drawing.Point(120, 48)
        Me.Ign1Tps1Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle3.Name = "Ign1Tps1Angle3"
        Me.Ign1Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle3.TabIndex = 215
        Me.Ign1Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Angle2
        '
        Me.Ign1Tps1Angle2.DecimalPlaces = 1
        Me.Ign1Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle2.Location = New System.Drawing.Point(63, 48)
        Me.Ign1Tps1Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle2.Name = "Ign1Tps1Angle2"
        Me.Ign1Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle2.TabIndex = 214
        Me.Ign1Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps1Rpm12
        '
        Me.Ign1Tps1Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm12.Location = New System.Drawing.Point(633, 27)
        Me.Ign1Tps1Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm12.Name = "Ign1Tps1Rpm12"
        Me.Ign1Tps1Rpm12.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm12.TabIndex = 213
        Me.Ign1Tps1Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign1Tps1Rpm11
        '
        Me.Ign1Tps1Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm11.Location = New System.Drawing.Point(576, 27)
        Me.Ign1Tps1Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm11.Name = "Ign1Tps1Rpm11"
        Me.Ign1Tps1Rpm11.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm11.TabIndex = 212
        Me.Ign1Tps1Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Ign1Tps1Rpm10
        '
        Me.Ign1Tps1Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm10.Location = New System.Drawing.Point(519, 27)
        Me.Ign1Tps1Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm10.Name = "Ign1Tps1Rpm10"
        Me.Ign1Tps1Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm10.TabIndex = 211
        Me.Ign1Tps1Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'Ign1Tps1Rpm9
        '
        Me.Ign1Tps1Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm9.Location = New System.Drawing.Point(462, 27)
        Me.Ign1Tps1Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm9.Name = "Ign1Tps1Rpm9"
        Me.Ign1Tps1Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm9.TabIndex = 210
        Me.Ign1Tps1Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Ign1Tps1Rpm8
        '
        Me.Ign1Tps1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm8.Location = New System.Drawing.Point(405, 27)
        Me.Ign1Tps1Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm8.Name = "Ign1Tps1Rpm8"
        Me.Ign1Tps1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm8.TabIndex = 209
        Me.Ign1Tps1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Ign1Tps1Rpm7
        '
        Me.Ign1Tps1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm7.Location = New System.Drawing.Point(348, 27)
        Me.Ign1Tps1Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm7.Name = "Ign1Tps1Rpm7"
        Me.Ign1Tps1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm7.TabIndex = 208
        Me.Ign1Tps1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Ign1Tps1Rpm6
        '
        Me.Ign1Tps1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm6.Location = New System.Drawing.Point(291, 27)
        Me.Ign1Tps1Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm6.Name = "Ign1Tps1Rpm6"
        Me.Ign1Tps1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm6.TabIndex = 207
        Me.Ign1Tps1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign1Tps1Rpm5
        '
        Me.Ign1Tps1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm5.Location = New System.Drawing.Point(234, 27)
        Me.Ign1Tps1Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm5.Name = "Ign1Tps1Rpm5"
        Me.Ign1Tps1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm5.TabIndex = 206
        Me.Ign1Tps1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Ign1Tps1Rpm4
        '
        Me.Ign1Tps1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm4.Location = New System.Drawing.Point(177, 27)
        Me.Ign1Tps1Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm4.Name = "Ign1Tps1Rpm4"
        Me.Ign1Tps1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm4.TabIndex = 205
        Me.Ign1Tps1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Ign1Tps1Rpm3
        '
        Me.Ign1Tps1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm3.Location = New System.Drawing.Point(120, 27)
        Me.Ign1Tps1Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm3.Name = "Ign1Tps1Rpm3"
        Me.Ign1Tps1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm3.TabIndex = 204
        Me.Ign1Tps1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign1Tps1Rpm2
        '
        Me.Ign1Tps1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign1Tps1Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm2.Name = "Ign1Tps1Rpm2"
        Me.Ign1Tps1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm2.TabIndex = 203
        Me.Ign1Tps1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label74.Location = New System.Drawing.Point(630, 14)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(46, 13)
        Me.Label74.TabIndex = 202
        Me.Label74.Text = "Point 12"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(573, 14)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(46, 13)
        Me.Label94.TabIndex = 201
        Me.Label94.Text = "Point 11"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label95.Location = New System.Drawing.Point(517, 14)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(46, 13)
        Me.Label95.TabIndex = 200
        Me.Label95.Text = "Point 10"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label96.Location = New System.Drawing.Point(459, 14)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 13)
        Me.Label96.TabIndex = 199
        Me.Label96.Text = "Point 9"
        '
        'Ign1Tps1Rpm1
        '
        Me.Ign1Tps1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign1Tps1Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm1.Name = "Ign1Tps1Rpm1"
        Me.Ign1Tps1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm1.TabIndex = 170
        Me.Ign1Tps1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign1Tps1Angle1
        '
        Me.Ign1Tps1Angle1.DecimalPlaces = 1
        Me.Ign1Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign1Tps1Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle1.Name = "Ign1Tps1Angle1"
        Me.Ign1Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle1.TabIndex = 186
        Me.Ign1Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(402, 14)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 13)
        Me.Label97.TabIndex = 185
        Me.Label97.Text = "Point 8"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(345, 14)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(40, 13)
        Me.Label98.TabIndex = 184
        Me.Label98.Text = "Point 7"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label99.Location = New System.Drawing.Point(288, 14)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 13)
        Me.Label99.TabIndex = 183
        Me.Label99.Text = "Point 6"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label100.Location = New System.Drawing.Point(3, 14)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(40, 13)
        Me.Label100.TabIndex = 178
        Me.Label100.Text = "Point 1"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label101.Location = New System.Drawing.Point(231, 14)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 13)
        Me.Label101.TabIndex = 182
        Me.Label101.Text = "Point 5"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label102.Location = New System.Drawing.Point(60, 14)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(40, 13)
        Me.Label102.TabIndex = 179
        Me.Label102.Text = "Point 2"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label103.Location = New System.Drawing.Point(174, 14)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 13)
        Me.Label103.TabIndex = 181
        Me.Label103.Text = "Point 4"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label104.Location = New System.Drawing.Point(117, 14)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(40, 13)
        Me.Label104.TabIndex = 180
        Me.Label104.Text = "Point 3"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label105.Location = New System.Drawing.Point(1148, 50)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(28, 13)
        Me.Label105.TabIndex = 105
        Me.Label105.Text = "deg"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label106.Location = New System.Drawing.Point(1148, 29)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(34, 13)
        Me.Label106.TabIndex = 104
        Me.Label106.Text = "RPM"
        '
        'IgnMap1Points
        '
        Me.IgnMap1Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnMap1Points.Location = New System.Drawing.Point(12, 17)
        Me.IgnMap1Points.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.IgnMap1Points.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.IgnMap1Points.Name = "IgnMap1Points"
        Me.IgnMap1Points.Size = New System.Drawing.Size(55, 20)
        Me.IgnMap1Points.TabIndex = 183
        Me.IgnMap1Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnMap1Points.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label135.Location = New System.Drawing.Point(73, 19)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(78, 13)
        Me.Label135.TabIndex = 184
        Me.Label135.Text = "Nr. of Points"
        '
        'TabPvParameters
        '
        Me.TabPvParameters.Controls.Add(Me.PvMapSw)
        Me.TabPvParameters.Controls.Add(Me.GroupBox6)
        Me.TabPvParameters.Controls.Add(Me.ButtonTestPvOpen)
        Me.TabPvParameters.Controls.Add(Me.ButtonTestPvClose)
        Me.TabPvParameters.Controls.Add(Me.GroupBox1)
        Me.TabPvParameters.Controls.Add(Me.PowerUpTest)
        Me.TabPvParameters.Controls.Add(Me.Label93)
        Me.TabPvParameters.Controls.Add(Me.PvDeviation)
        Me.TabPvParameters.Controls.Add(Me.Label92)
        Me.TabPvParameters.Controls.Add(Me.PvOpenPosition)
        Me.TabPvParameters.Controls.Add(Me.Label91)
        Me.TabPvParameters.Controls.Add(Me.PvClosePosition)
        Me.TabPvParameters.Controls.Add(Me.Label90)
        Me.TabPvParameters.Controls.Add(Me.PvMap)
        Me.TabPvParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabPvParameters.Name = "TabPvParameters"
        Me.TabPvParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPvParameters.Size = New System.Drawing.Size(1214, 842)
        Me.TabPvParameters.TabIndex = 1
        Me.TabPvParameters.Text = "PV Parameters"
        Me.TabPvParameters.UseVisualStyleBackColor = True
        '
        'PvMapSw
        '
        Me.PvMapSw.AutoSize = True
        Me.PvMapSw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PvMapSw.Location = New System.Drawing.Point(540, 47)
        Me.PvMapSw.Name = "PvMapSw"
        Me.PvMapSw.Size = New System.Drawing.Size(112, 17)
        Me.PvMapSw.TabIndex = 226
        Me.PvMapSw.Text = "PV Map Switch"
        Me.PvMapSw.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.PvMap2Points)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 121)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(518, 112)
        Me.GroupBox6.TabIndex = 162
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "PV map #2"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox7.Controls.Add(Me.Pv2Angle8)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle7)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle6)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle5)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle4)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle3)
        Me.GroupBox7.Controls.Add(Me.Pv2Angle2)
        Me.GroupBox7.Controls.Add(Me.Pv2Rpm6)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.Pv2Rpm1)
        Me.GroupBox7.Controls.Add(Me.Pv2Rpm2)
        Me.GroupBox7.Controls.Add(Me.Pv2Rpm3)
        Me.GroupBox7.Controls.Add(Me.Pv2Rpm4)
    End Sub

End Class
