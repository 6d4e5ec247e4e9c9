Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Ign1Tps3Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm20.Name = "Ign1Tps3Rpm20"
        Ign1Tps3Rpm20.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm20.TabIndex = 247
        Ign1Tps3Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label45.Location = New System.Drawing.Point(1086, 14)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(46, 13)
        Label45.TabIndex = 246
        Label45.Text = "Point 20"
        '
        'Ign1Tps3Angle19
        '
        Ign1Tps3Angle19.DecimalPlaces = 1
        Ign1Tps3Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle19.Location = New System.Drawing.Point(1032, 48)
        Ign1Tps3Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle19.Name = "Ign1Tps3Angle19"
        Ign1Tps3Angle19.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle19.TabIndex = 245
        Ign1Tps3Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm19
        '
        Ign1Tps3Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm19.Location = New System.Drawing.Point(1032, 27)
        Ign1Tps3Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm19.Name = "Ign1Tps3Rpm19"
        Ign1Tps3Rpm19.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm19.TabIndex = 244
        Ign1Tps3Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label44.Location = New System.Drawing.Point(1029, 14)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(46, 13)
        Label44.TabIndex = 243
        Label44.Text = "Point 19"
        '
        'Ign1Tps3Angle18
        '
        Ign1Tps3Angle18.DecimalPlaces = 1
        Ign1Tps3Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle18.Location = New System.Drawing.Point(975, 48)
        Ign1Tps3Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle18.Name = "Ign1Tps3Angle18"
        Ign1Tps3Angle18.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle18.TabIndex = 242
        Ign1Tps3Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm18
        '
        Ign1Tps3Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm18.Location = New System.Drawing.Point(975, 27)
        Ign1Tps3Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm18.Name = "Ign1Tps3Rpm18"
        Ign1Tps3Rpm18.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm18.TabIndex = 241
        Ign1Tps3Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label43.Location = New System.Drawing.Point(972, 14)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(46, 13)
        Label43.TabIndex = 240
        Label43.Text = "Point 18"
        '
        'Ign1Tps3Angle17
        '
        Ign1Tps3Angle17.DecimalPlaces = 1
        Ign1Tps3Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle17.Location = New System.Drawing.Point(918, 48)
        Ign1Tps3Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle17.Name = "Ign1Tps3Angle17"
        Ign1Tps3Angle17.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle17.TabIndex = 239
        Ign1Tps3Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm17
        '
        Ign1Tps3Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm17.Location = New System.Drawing.Point(918, 27)
        Ign1Tps3Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm17.Name = "Ign1Tps3Rpm17"
        Ign1Tps3Rpm17.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm17.TabIndex = 238
        Ign1Tps3Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label42.Location = New System.Drawing.Point(915, 14)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(46, 13)
        Label42.TabIndex = 237
        Label42.Text = "Point 17"
        '
        'Ign1Tps3Angle16
        '
        Ign1Tps3Angle16.DecimalPlaces = 1
        Ign1Tps3Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle16.Location = New System.Drawing.Point(861, 48)
        Ign1Tps3Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle16.Name = "Ign1Tps3Angle16"
        Ign1Tps3Angle16.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle16.TabIndex = 236
        Ign1Tps3Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm16
        '
        Ign1Tps3Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm16.Location = New System.Drawing.Point(861, 27)
        Ign1Tps3Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm16.Name = "Ign1Tps3Rpm16"
        Ign1Tps3Rpm16.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm16.TabIndex = 235
        Ign1Tps3Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label41.Location = New System.Drawing.Point(858, 14)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(46, 13)
        Label41.TabIndex = 234
        Label41.Text = "Point 16"
        '
        'Ign1Tps3Angle15
        '
        Ign1Tps3Angle15.DecimalPlaces = 1
        Ign1Tps3Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle15.Location = New System.Drawing.Point(804, 48)
        Ign1Tps3Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle15.Name = "Ign1Tps3Angle15"
        Ign1Tps3Angle15.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle15.TabIndex = 233
        Ign1Tps3Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm15
        '
        Ign1Tps3Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm15.Location = New System.Drawing.Point(804, 27)
        Ign1Tps3Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm15.Name = "Ign1Tps3Rpm15"
        Ign1Tps3Rpm15.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm15.TabIndex = 232
        Ign1Tps3Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label40.Location = New System.Drawing.Point(801, 14)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(46, 13)
        Label40.TabIndex = 231
        Label40.Text = "Point 15"
        '
        'Ign1Tps3Angle14
        '
        Ign1Tps3Angle14.DecimalPlaces = 1
        Ign1Tps3Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle14.Location = New System.Drawing.Point(747, 48)
        Ign1Tps3Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle14.Name = "Ign1Tps3Angle14"
        Ign1Tps3Angle14.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle14.TabIndex = 230
        Ign1Tps3Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm14
        '
        Ign1Tps3Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm14.Location = New System.Drawing.Point(747, 27)
        Ign1Tps3Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm14.Name = "Ign1Tps3Rpm14"
        Ign1Tps3Rpm14.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm14.TabIndex = 229
        Ign1Tps3Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label14.Location = New System.Drawing.Point(744, 14)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(46, 13)
        Label14.TabIndex = 228
        Label14.Text = "Point 14"
        '
        'Ign1Tps3Angle13
        '
        Ign1Tps3Angle13.DecimalPlaces = 1
        Ign1Tps3Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle13.Location = New System.Drawing.Point(690, 48)
        Ign1Tps3Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle13.Name = "Ign1Tps3Angle13"
        Ign1Tps3Angle13.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle13.TabIndex = 227
        Ign1Tps3Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm13
        '
        Ign1Tps3Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm13.Location = New System.Drawing.Point(690, 27)
        Ign1Tps3Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm13.Name = "Ign1Tps3Rpm13"
        Ign1Tps3Rpm13.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm13.TabIndex = 226
        Ign1Tps3Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Label12.Location = New System.Drawing.Point(687, 14)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(46, 13)
        Label12.TabIndex = 225
        Label12.Text = "Point 13"
        '
        'Ign1Tps3Angle12
        '
        Ign1Tps3Angle12.DecimalPlaces = 1
        Ign1Tps3Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle12.Location = New System.Drawing.Point(633, 48)
        Ign1Tps3Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle12.Name = "Ign1Tps3Angle12"
        Ign1Tps3Angle12.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle12.TabIndex = 224
        Ign1Tps3Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle11
        '
        Ign1Tps3Angle11.DecimalPlaces = 1
        Ign1Tps3Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle11.Location = New System.Drawing.Point(576, 48)
        Ign1Tps3Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle11.Name = "Ign1Tps3Angle11"
        Ign1Tps3Angle11.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle11.TabIndex = 223
        Ign1Tps3Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle10
        '
        Ign1Tps3Angle10.DecimalPlaces = 1
        Ign1Tps3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle10.Location = New System.Drawing.Point(519, 48)
        Ign1Tps3Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle10.Name = "Ign1Tps3Angle10"
        Ign1Tps3Angle10.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle10.TabIndex = 222
        Ign1Tps3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle9
        '
        Ign1Tps3Angle9.DecimalPlaces = 1
        Ign1Tps3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle9.Location = New System.Drawing.Point(462, 48)
        Ign1Tps3Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle9.Name = "Ign1Tps3Angle9"
        Ign1Tps3Angle9.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle9.TabIndex = 221
        Ign1Tps3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle8
        '
        Ign1Tps3Angle8.DecimalPlaces = 1
        Ign1Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle8.Location = New System.Drawing.Point(405, 48)
        Ign1Tps3Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle8.Name = "Ign1Tps3Angle8"
        Ign1Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle8.TabIndex = 220
        Ign1Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle7
        '
        Ign1Tps3Angle7.DecimalPlaces = 1
        Ign1Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle7.Location = New System.Drawing.Point(348, 48)
        Ign1Tps3Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle7.Name = "Ign1Tps3Angle7"
        Ign1Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle7.TabIndex = 219
        Ign1Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle6
        '
        Ign1Tps3Angle6.DecimalPlaces = 1
        Ign1Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle6.Location = New System.Drawing.Point(291, 48)
        Ign1Tps3Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle6.Name = "Ign1Tps3Angle6"
        Ign1Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle6.TabIndex = 218
        Ign1Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle5
        '
        Ign1Tps3Angle5.DecimalPlaces = 1
        Ign1Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle5.Location = New System.Drawing.Point(234, 48)
        Ign1Tps3Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle5.Name = "Ign1Tps3Angle5"
        Ign1Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle5.TabIndex = 217
        Ign1Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle4
        '
        Ign1Tps3Angle4.DecimalPlaces = 1
        Ign1Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle4.Location = New System.Drawing.Point(177, 48)
        Ign1Tps3Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle4.Name = "Ign1Tps3Angle4"
        Ign1Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle4.TabIndex = 216
        Ign1Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle3
        '
        Ign1Tps3Angle3.DecimalPlaces = 1
        Ign1Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle3.Location = New System.Drawing.Point(120, 48)
        Ign1Tps3Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle3.Name = "Ign1Tps3Angle3"
        Ign1Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle3.TabIndex = 215
        Ign1Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Angle2
        '
        Ign1Tps3Angle2.DecimalPlaces = 1
        Ign1Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Ign1Tps3Angle2.Location = New System.Drawing.Point(63, 48)
        Ign1Tps3Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Ign1Tps3Angle2.Name = "Ign1Tps3Angle2"
        Ign1Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Angle2.TabIndex = 214
        Ign1Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign1Tps3Rpm12
        '
        Ign1Tps3Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm12.Location = New System.Drawing.Point(633, 27)
        Ign1Tps3Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm12.Name = "Ign1Tps3Rpm12"
        Ign1Tps3Rpm12.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm12.TabIndex = 213
        Ign1Tps3Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign1Tps3Rpm11
        '
        Ign1Tps3Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm11.Location = New System.Drawing.Point(576, 27)
        Ign1Tps3Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm11.Name = "Ign1Tps3Rpm11"
        Ign1Tps3Rpm11.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm11.TabIndex = 212
        Ign1Tps3Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Ign1Tps3Rpm10
        '
        Ign1Tps3Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm10.Location = New System.Drawing.Point(519, 27)
        Ign1Tps3Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm10.Name = "Ign1Tps3Rpm10"
        Ign1Tps3Rpm10.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm10.TabIndex = 211
        Ign1Tps3Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'Ign1Tps3Rpm9
        '
        Ign1Tps3Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm9.Location = New System.Drawing.Point(462, 27)
        Ign1Tps3Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm9.Name = "Ign1Tps3Rpm9"
        Ign1Tps3Rpm9.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm9.TabIndex = 210
        Ign1Tps3Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Ign1Tps3Rpm8
        '
        Ign1Tps3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm8.Location = New System.Drawing.Point(405, 27)
        Ign1Tps3Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm8.Name = "Ign1Tps3Rpm8"
        Ign1Tps3Rpm8.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm8.TabIndex = 209
        Ign1Tps3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Ign1Tps3Rpm7
        '
        Ign1Tps3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm7.Location = New System.Drawing.Point(348, 27)
        Ign1Tps3Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm7.Name = "Ign1Tps3Rpm7"
        Ign1Tps3Rpm7.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm7.TabIndex = 208
        Ign1Tps3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Ign1Tps3Rpm6
        '
        Ign1Tps3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm6.Location = New System.Drawing.Point(291, 27)
        Ign1Tps3Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm6.Name = "Ign1Tps3Rpm6"
        Ign1Tps3Rpm6.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm6.TabIndex = 207
        Ign1Tps3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign1Tps3Rpm5
        '
        Ign1Tps3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm5.Location = New System.Drawing.Point(234, 27)
        Ign1Tps3Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm5.Name = "Ign1Tps3Rpm5"
        Ign1Tps3Rpm5.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm5.TabIndex = 206
        Ign1Tps3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Ign1Tps3Rpm4
        '
        Ign1Tps3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm4.Location = New System.Drawing.Point(177, 27)
        Ign1Tps3Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm4.Name = "Ign1Tps3Rpm4"
        Ign1Tps3Rpm4.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm4.TabIndex = 205
        Ign1Tps3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Ign1Tps3Rpm3
        '
        Ign1Tps3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Ign1Tps3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm3.Location = New System.Drawing.Point(120, 27)
        Ign1Tps3Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Ign1Tps3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Ign1Tps3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Ign1Tps3Rpm3.Name = "Ign1Tps3Rpm3"
        Ign1Tps3Rpm3.Size = New System.Drawing.Size(55, 20)
        Ign1Tps3Rpm3.TabIndex = 204
        Ign1Tps3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Ign1Tps3Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign1Tps3Rpm2
        '
        Ign1Tps3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
