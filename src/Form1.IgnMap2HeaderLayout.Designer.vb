Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Ign2Tps1Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm13.Name = "Ign2Tps1Rpm13"
        Me.Ign2Tps1Rpm13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm13.TabIndex = 250
        Me.Ign2Tps1Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label179.Location = New System.Drawing.Point(687, 14)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(46, 13)
        Me.Label179.TabIndex = 249
        Me.Label179.Text = "Point 13"
        '
        'Ign2Tps1Angle12
        '
        Me.Ign2Tps1Angle12.DecimalPlaces = 1
        Me.Ign2Tps1Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle12.Location = New System.Drawing.Point(633, 48)
        Me.Ign2Tps1Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle12.Name = "Ign2Tps1Angle12"
        Me.Ign2Tps1Angle12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle12.TabIndex = 224
        Me.Ign2Tps1Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle11
        '
        Me.Ign2Tps1Angle11.DecimalPlaces = 1
        Me.Ign2Tps1Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle11.Location = New System.Drawing.Point(576, 48)
        Me.Ign2Tps1Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle11.Name = "Ign2Tps1Angle11"
        Me.Ign2Tps1Angle11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle11.TabIndex = 223
        Me.Ign2Tps1Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle10
        '
        Me.Ign2Tps1Angle10.DecimalPlaces = 1
        Me.Ign2Tps1Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle10.Location = New System.Drawing.Point(519, 48)
        Me.Ign2Tps1Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle10.Name = "Ign2Tps1Angle10"
        Me.Ign2Tps1Angle10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle10.TabIndex = 222
        Me.Ign2Tps1Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle9
        '
        Me.Ign2Tps1Angle9.DecimalPlaces = 1
        Me.Ign2Tps1Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle9.Location = New System.Drawing.Point(462, 48)
        Me.Ign2Tps1Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle9.Name = "Ign2Tps1Angle9"
        Me.Ign2Tps1Angle9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle9.TabIndex = 221
        Me.Ign2Tps1Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle8
        '
        Me.Ign2Tps1Angle8.DecimalPlaces = 1
        Me.Ign2Tps1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle8.Location = New System.Drawing.Point(405, 48)
        Me.Ign2Tps1Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle8.Name = "Ign2Tps1Angle8"
        Me.Ign2Tps1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle8.TabIndex = 220
        Me.Ign2Tps1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle7
        '
        Me.Ign2Tps1Angle7.DecimalPlaces = 1
        Me.Ign2Tps1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle7.Location = New System.Drawing.Point(348, 48)
        Me.Ign2Tps1Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle7.Name = "Ign2Tps1Angle7"
        Me.Ign2Tps1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle7.TabIndex = 219
        Me.Ign2Tps1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle6
        '
        Me.Ign2Tps1Angle6.DecimalPlaces = 1
        Me.Ign2Tps1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle6.Location = New System.Drawing.Point(291, 48)
        Me.Ign2Tps1Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle6.Name = "Ign2Tps1Angle6"
        Me.Ign2Tps1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle6.TabIndex = 218
        Me.Ign2Tps1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle5
        '
        Me.Ign2Tps1Angle5.DecimalPlaces = 1
        Me.Ign2Tps1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle5.Location = New System.Drawing.Point(234, 48)
        Me.Ign2Tps1Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle5.Name = "Ign2Tps1Angle5"
        Me.Ign2Tps1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle5.TabIndex = 217
        Me.Ign2Tps1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle4
        '
        Me.Ign2Tps1Angle4.DecimalPlaces = 1
        Me.Ign2Tps1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle4.Location = New System.Drawing.Point(177, 48)
        Me.Ign2Tps1Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle4.Name = "Ign2Tps1Angle4"
        Me.Ign2Tps1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle4.TabIndex = 216
        Me.Ign2Tps1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle3
        '
        Me.Ign2Tps1Angle3.DecimalPlaces = 1
        Me.Ign2Tps1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle3.Location = New System.Drawing.Point(120, 48)
        Me.Ign2Tps1Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle3.Name = "Ign2Tps1Angle3"
        Me.Ign2Tps1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle3.TabIndex = 215
        Me.Ign2Tps1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Angle2
        '
        Me.Ign2Tps1Angle2.DecimalPlaces = 1
        Me.Ign2Tps1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle2.Location = New System.Drawing.Point(63, 48)
        Me.Ign2Tps1Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle2.Name = "Ign2Tps1Angle2"
        Me.Ign2Tps1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle2.TabIndex = 214
        Me.Ign2Tps1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps1Rpm12
        '
        Me.Ign2Tps1Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm12.Location = New System.Drawing.Point(633, 27)
        Me.Ign2Tps1Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm12.Name = "Ign2Tps1Rpm12"
        Me.Ign2Tps1Rpm12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm12.TabIndex = 213
        Me.Ign2Tps1Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign2Tps1Rpm11
        '
        Me.Ign2Tps1Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm11.Location = New System.Drawing.Point(576, 27)
        Me.Ign2Tps1Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm11.Name = "Ign2Tps1Rpm11"
        Me.Ign2Tps1Rpm11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm11.TabIndex = 212
        Me.Ign2Tps1Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Ign2Tps1Rpm10
        '
        Me.Ign2Tps1Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm10.Location = New System.Drawing.Point(519, 27)
        Me.Ign2Tps1Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm10.Name = "Ign2Tps1Rpm10"
        Me.Ign2Tps1Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm10.TabIndex = 211
        Me.Ign2Tps1Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'Ign2Tps1Rpm9
        '
        Me.Ign2Tps1Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm9.Location = New System.Drawing.Point(462, 27)
        Me.Ign2Tps1Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm9.Name = "Ign2Tps1Rpm9"
        Me.Ign2Tps1Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm9.TabIndex = 210
        Me.Ign2Tps1Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Ign2Tps1Rpm8
        '
        Me.Ign2Tps1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm8.Location = New System.Drawing.Point(405, 27)
        Me.Ign2Tps1Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm8.Name = "Ign2Tps1Rpm8"
        Me.Ign2Tps1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm8.TabIndex = 209
        Me.Ign2Tps1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Ign2Tps1Rpm7
        '
        Me.Ign2Tps1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm7.Location = New System.Drawing.Point(348, 27)
        Me.Ign2Tps1Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm7.Name = "Ign2Tps1Rpm7"
        Me.Ign2Tps1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm7.TabIndex = 208
        Me.Ign2Tps1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Ign2Tps1Rpm6
        '
        Me.Ign2Tps1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm6.Location = New System.Drawing.Point(291, 27)
        Me.Ign2Tps1Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm6.Name = "Ign2Tps1Rpm6"
        Me.Ign2Tps1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm6.TabIndex = 207
        Me.Ign2Tps1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign2Tps1Rpm5
        '
        Me.Ign2Tps1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm5.Location = New System.Drawing.Point(234, 27)
        Me.Ign2Tps1Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm5.Name = "Ign2Tps1Rpm5"
        Me.Ign2Tps1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm5.TabIndex = 206
        Me.Ign2Tps1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Ign2Tps1Rpm4
        '
        Me.Ign2Tps1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm4.Location = New System.Drawing.Point(177, 27)
        Me.Ign2Tps1Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm4.Name = "Ign2Tps1Rpm4"
        Me.Ign2Tps1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm4.TabIndex = 205
        Me.Ign2Tps1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Ign2Tps1Rpm3
        '
        Me.Ign2Tps1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm3.Location = New System.Drawing.Point(120, 27)
        Me.Ign2Tps1Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm3.Name = "Ign2Tps1Rpm3"
        Me.Ign2Tps1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm3.TabIndex = 204
        Me.Ign2Tps1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign2Tps1Rpm2
        '
        Me.Ign2Tps1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign2Tps1Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm2.Name = "Ign2Tps1Rpm2"
        Me.Ign2Tps1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm2.TabIndex = 203
        Me.Ign2Tps1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(630, 14)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(46, 13)
        Me.Label73.TabIndex = 202
        Me.Label73.Text = "Point 12"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label145.Location = New System.Drawing.Point(573, 14)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(46, 13)
        Me.Label145.TabIndex = 201
        Me.Label145.Text = "Point 11"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label146.Location = New System.Drawing.Point(517, 14)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(46, 13)
        Me.Label146.TabIndex = 200
        Me.Label146.Text = "Point 10"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label147.Location = New System.Drawing.Point(459, 14)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(40, 13)
        Me.Label147.TabIndex = 199
        Me.Label147.Text = "Point 9"
        '
        'Ign2Tps1Rpm1
        '
        Me.Ign2Tps1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign2Tps1Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps1Rpm1.Name = "Ign2Tps1Rpm1"
        Me.Ign2Tps1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Rpm1.TabIndex = 170
        Me.Ign2Tps1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign2Tps1Angle1
        '
        Me.Ign2Tps1Angle1.DecimalPlaces = 1
        Me.Ign2Tps1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps1Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps1Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign2Tps1Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps1Angle1.Name = "Ign2Tps1Angle1"
        Me.Ign2Tps1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps1Angle1.TabIndex = 186
        Me.Ign2Tps1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps1Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label148.Location = New System.Drawing.Point(402, 14)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(40, 13)
        Me.Label148.TabIndex = 185
        Me.Label148.Text = "Point 8"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label149.Location = New System.Drawing.Point(345, 14)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(40, 13)
        Me.Label149.TabIndex = 184
        Me.Label149.Text = "Point 7"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label150.Location = New System.Drawing.Point(288, 14)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(40, 13)
        Me.Label150.TabIndex = 183
        Me.Label150.Text = "Point 6"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label151.Location = New System.Drawing.Point(3, 14)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(40, 13)
        Me.Label151.TabIndex = 178
        Me.Label151.Text = "Point 1"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label152.Location = New System.Drawing.Point(231, 14)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(40, 13)
        Me.Label152.TabIndex = 182
        Me.Label152.Text = "Point 5"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label153.Location = New System.Drawing.Point(60, 14)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(40, 13)
        Me.Label153.TabIndex = 179
        Me.Label153.Text = "Point 2"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label154.Location = New System.Drawing.Point(174, 14)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(40, 13)
        Me.Label154.TabIndex = 181
        Me.Label154.Text = "Point 4"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label155.Location = New System.Drawing.Point(117, 14)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(40, 13)
        Me.Label155.TabIndex = 180
        Me.Label155.Text = "Point 3"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label156.Location = New System.Drawing.Point(1148, 50)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(28, 13)
        Me.Label156.TabIndex = 105
        Me.Label156.Text = "deg"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label157.Location = New System.Drawing.Point(1148, 29)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(34, 13)
        Me.Label157.TabIndex = 104
        Me.Label157.Text = "RPM"
        '
        'IgnMap2Points
        '
        Me.IgnMap2Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnMap2Points.Location = New System.Drawing.Point(12, 17)
        Me.IgnMap2Points.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.IgnMap2Points.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.IgnMap2Points.Name = "IgnMap2Points"
        Me.IgnMap2Points.Size = New System.Drawing.Size(55, 20)
        Me.IgnMap2Points.TabIndex = 183
        Me.IgnMap2Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnMap2Points.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label158.Location = New System.Drawing.Point(73, 19)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(78, 13)
        Me.Label158.TabIndex = 184
        Me.Label158.Text = "Nr. of Points"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox11.Controls.Add(Me.Label199)
        Me.GroupBox11.Controls.Add(Me.ButtonMinusIgn1)
        Me.GroupBox11.Controls.Add(Me.ButtonPlusIgn1)
        Me.GroupBox11.Controls.Add(Me.GroupBoxIgn1Tps3)
        Me.GroupBox11.Controls.Add(Me.GroupBoxIgn1Tps2)
        Me.GroupBox11.Controls.Add(Me.GroupBoxIgn1Tps1)
        Me.GroupBox11.Controls.Add(Me.IgnMap1Points)
        Me.GroupBox11.Controls.Add(Me.Label135)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1202, 277)
        Me.GroupBox11.TabIndex = 190
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Ignition Map #1"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label199.Location = New System.Drawing.Point(242, 19)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 13)
        Me.Label199.TabIndex = 233
        Me.Label199.Text = "deg"
        '
        'ButtonMinusIgn1
        '
        Me.ButtonMinusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn1.Location = New System.Drawing.Point(216, 17)
        Me.ButtonMinusIgn1.Name = "ButtonMinusIgn1"
        Me.ButtonMinusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn1.TabIndex = 232
        Me.ButtonMinusIgn1.Text = "-"
        Me.ButtonMinusIgn1.UseVisualStyleBackColor = True
        '
        'ButtonPlusIgn1
        '
        Me.ButtonPlusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn1.Location = New System.Drawing.Point(190, 17)
        Me.ButtonPlusIgn1.Name = "ButtonPlusIgn1"
        Me.ButtonPlusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn1.TabIndex = 231
        Me.ButtonPlusIgn1.Text = "+"
        Me.ButtonPlusIgn1.UseVisualStyleBackColor = True
        '
        'GroupBoxIgn1Tps3
        '
        Me.GroupBoxIgn1Tps3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle20)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm20)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label45)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle19)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm19)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label44)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle18)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm18)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label43)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle17)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm17)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label42)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle16)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm16)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label41)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle15)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm15)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label40)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle14)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm14)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label14)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle13)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm13)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label12)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle12)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle11)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle10)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle9)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle8)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle7)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle6)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle5)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle4)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle3)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle2)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm12)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm11)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm10)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm9)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm8)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm7)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm6)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm5)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm4)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm3)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm2)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label13)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label15)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label16)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label17)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Rpm1)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Ign1Tps3Angle1)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label18)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label19)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label20)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label21)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label22)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label23)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label24)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label25)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label26)
        Me.GroupBoxIgn1Tps3.Controls.Add(Me.Label27)
        Me.GroupBoxIgn1Tps3.Location = New System.Drawing.Point(6, 42)
        Me.GroupBoxIgn1Tps3.Name = "GroupBoxIgn1Tps3"
        Me.GroupBoxIgn1Tps3.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn1Tps3.TabIndex = 227
        Me.GroupBoxIgn1Tps3.TabStop = False
        Me.GroupBoxIgn1Tps3.Text = "TPS 100%"
        '
        'Ign1Tps3Angle20
        '
        Me.Ign1Tps3Angle20.DecimalPlaces = 1
        Me.Ign1Tps3Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps3Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps3Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign1Tps3Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps3Angle20.Name = "Ign1Tps3Angle20"
        Me.Ign1Tps3Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps3Angle20.TabIndex = 248
        Me.Ign1Tps3Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps3Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm20
        '
        Me.Ign1Tps3Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps3Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps3Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign1Tps3Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps3Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
    End Sub
End Class
