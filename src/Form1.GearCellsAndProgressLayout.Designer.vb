Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'NumericUpDown571
        '
        Me.NumericUpDown571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown571.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown571.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown571.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Name = "NumericUpDown571"
        Me.NumericUpDown571.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown571.TabIndex = 108
        Me.NumericUpDown571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown571.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown572
        '
        Me.NumericUpDown572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown572.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown572.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown572.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Name = "NumericUpDown572"
        Me.NumericUpDown572.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown572.TabIndex = 109
        Me.NumericUpDown572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown572.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown573
        '
        Me.NumericUpDown573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown573.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown573.Name = "NumericUpDown573"
        Me.NumericUpDown573.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown573.TabIndex = 126
        Me.NumericUpDown573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown574
        '
        Me.NumericUpDown574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown574.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown574.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown574.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Name = "NumericUpDown574"
        Me.NumericUpDown574.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown574.TabIndex = 110
        Me.NumericUpDown574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown575
        '
        Me.NumericUpDown575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown575.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown575.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown575.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Name = "NumericUpDown575"
        Me.NumericUpDown575.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown575.TabIndex = 112
        Me.NumericUpDown575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown575.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown576
        '
        Me.NumericUpDown576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown576.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown576.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown576.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Name = "NumericUpDown576"
        Me.NumericUpDown576.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown576.TabIndex = 113
        Me.NumericUpDown576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown576.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(508, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 13)
        Me.Label312.TabIndex = 123
        Me.Label312.Text = "Point 8"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(447, 23)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 122
        Me.Label313.Text = "Point 7"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label314.Location = New System.Drawing.Point(386, 23)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 13)
        Me.Label314.TabIndex = 121
        Me.Label314.Text = "Point 6"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label315.Location = New System.Drawing.Point(81, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 116
        Me.Label315.Text = "Point 1"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(325, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 13)
        Me.Label316.TabIndex = 120
        Me.Label316.Text = "Point 5"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(142, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 117
        Me.Label317.Text = "Point 2"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(264, 23)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 13)
        Me.Label318.TabIndex = 119
        Me.Label318.Text = "Point 4"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label319.Location = New System.Drawing.Point(203, 23)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 13)
        Me.Label319.TabIndex = 118
        Me.Label319.Text = "Point 3"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(76, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(78, 13)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Nr. of Points"
        '
        'NumericUpDown577
        '
        Me.NumericUpDown577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown577.Location = New System.Drawing.Point(15, 28)
        Me.NumericUpDown577.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown577.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown577.Name = "NumericUpDown577"
        Me.NumericUpDown577.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown577.TabIndex = 72
        Me.NumericUpDown577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown577.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelProgramProgress
        '
        Me.LabelProgramProgress.AutoSize = True
        Me.LabelProgramProgress.Location = New System.Drawing.Point(595, 36)
        Me.LabelProgramProgress.Name = "LabelProgramProgress"
        Me.LabelProgramProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelProgramProgress.TabIndex = 55
        '
        'LabelReadProgress
        '
        Me.LabelReadProgress.AutoSize = True
        Me.LabelReadProgress.Location = New System.Drawing.Point(595, 66)
        Me.LabelReadProgress.Name = "LabelReadProgress"
        Me.LabelReadProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelReadProgress.TabIndex = 56
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(594, 48)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 15)
        Me.ProgressBar.TabIndex = 57
        Me.ProgressBar.Visible = False
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.DecimalPlaces = 1
        Me.NumericUpDown121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown121.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown121.Location = New System.Drawing.Point(520, 46)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown121.TabIndex = 229
        Me.NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown121.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.DecimalPlaces = 1
        Me.NumericUpDown122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown122.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown122.Location = New System.Drawing.Point(474, 46)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown122.TabIndex = 228
        Me.NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown122.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.DecimalPlaces = 1
        Me.NumericUpDown123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown123.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown123.Location = New System.Drawing.Point(427, 46)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown123.TabIndex = 227
        Me.NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown123.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.DecimalPlaces = 1
        Me.NumericUpDown124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown124.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown124.Location = New System.Drawing.Point(380, 46)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown124.TabIndex = 226
        Me.NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown124.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.DecimalPlaces = 1
        Me.NumericUpDown125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown125.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown125.Location = New System.Drawing.Point(333, 46)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown125.TabIndex = 225
        Me.NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown125.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.DecimalPlaces = 1
        Me.NumericUpDown126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown126.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown126.Location = New System.Drawing.Point(286, 46)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown126.TabIndex = 224
        Me.NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown126.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.DecimalPlaces = 1
        Me.NumericUpDown127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown127.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown127.Location = New System.Drawing.Point(239, 46)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown127.TabIndex = 223
        Me.NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown127.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.DecimalPlaces = 1
        Me.NumericUpDown128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown128.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown128.Location = New System.Drawing.Point(192, 46)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown128.TabIndex = 222
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown128.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.DecimalPlaces = 1
        Me.NumericUpDown129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown129.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown129.Location = New System.Drawing.Point(145, 46)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown129.TabIndex = 221
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown129.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.DecimalPlaces = 1
        Me.NumericUpDown130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown130.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown130.Location = New System.Drawing.Point(98, 46)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown130.TabIndex = 220
        Me.NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown130.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.DecimalPlaces = 1
        Me.NumericUpDown131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown131.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown131.Location = New System.Drawing.Point(51, 46)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown131.TabIndex = 219
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown131.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown132.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown132.Location = New System.Drawing.Point(520, 27)
        Me.NumericUpDown132.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown132.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown132.TabIndex = 218
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown132.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown133.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown133.Location = New System.Drawing.Point(474, 27)
        Me.NumericUpDown133.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown133.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown133.TabIndex = 217
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown133.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown134.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown134.Location = New System.Drawing.Point(427, 27)
        Me.NumericUpDown134.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown134.TabIndex = 216
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown134.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown135.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown135.Location = New System.Drawing.Point(380, 27)
        Me.NumericUpDown135.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown135.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown135.TabIndex = 215
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown135.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown136.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown136.Location = New System.Drawing.Point(333, 27)
        Me.NumericUpDown136.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown136.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown136.TabIndex = 214
        Me.NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown136.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown137.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown137.Location = New System.Drawing.Point(286, 27)
        Me.NumericUpDown137.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown137.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown137.TabIndex = 213
        Me.NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown137.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown138.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown138.Location = New System.Drawing.Point(239, 27)
        Me.NumericUpDown138.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown138.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown138.TabIndex = 212
        Me.NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown138.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown139.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown139.Location = New System.Drawing.Point(192, 27)
        Me.NumericUpDown139.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown139.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown139.TabIndex = 211
        Me.NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown139.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown140
        '
        Me.NumericUpDown140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown140.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown140.Location = New System.Drawing.Point(145, 27)
        Me.NumericUpDown140.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown140.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown140.TabIndex = 210
        Me.NumericUpDown140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown140.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown141
        '
        Me.NumericUpDown141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown141.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown141.Location = New System.Drawing.Point(98, 27)
        Me.NumericUpDown141.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown141.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown141.TabIndex = 209
        Me.NumericUpDown141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown141.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown142
        '
        Me.NumericUpDown142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown142.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown142.Location = New System.Drawing.Point(51, 27)
        Me.NumericUpDown142.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown142.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Size = New System.Drawing.Size(45, 18)
        Me.NumericUpDown142.TabIndex = 208
        Me.NumericUpDown142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown142.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label121.Location = New System.Drawing.Point(518, 14)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(38, 12)
        Me.Label121.TabIndex = 202
        Me.Label121.Text = "Point 12"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label122.Location = New System.Drawing.Point(472, 14)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(38, 12)
        Me.Label122.TabIndex = 201
        Me.Label122.Text = "Point 11"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label123.Location = New System.Drawing.Point(425, 14)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(38, 12)
        Me.Label123.TabIndex = 200
        Me.Label123.Text = "Point 10"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label124.Location = New System.Drawing.Point(378, 14)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(33, 12)
        Me.Label124.TabIndex = 199
        Me.Label124.Text = "Point 9"
        '
        'NumericUpDown143
        '
        Me.NumericUpDown143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown143.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown143.Location = New System.Drawing.Point(4, 27)
        Me.NumericUpDown143.Margin = New System.Windows.Forms.Padding(1)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown143.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown143.TabIndex = 170
        Me.NumericUpDown143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown143.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown144
        '
        Me.NumericUpDown144.DecimalPlaces = 1
        Me.NumericUpDown144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown144.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown144.Location = New System.Drawing.Point(4, 48)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown144.TabIndex = 186
        Me.NumericUpDown144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown144.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label125.Location = New System.Drawing.Point(331, 14)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(33, 12)
        Me.Label125.TabIndex = 185
        Me.Label125.Text = "Point 8"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label126.Location = New System.Drawing.Point(284, 14)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(33, 12)
        Me.Label126.TabIndex = 184
        Me.Label126.Text = "Point 7"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label127.Location = New System.Drawing.Point(237, 14)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(33, 12)
        Me.Label127.TabIndex = 183
        Me.Label127.Text = "Point 6"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label128.Location = New System.Drawing.Point(3, 14)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(40, 13)
        Me.Label128.TabIndex = 178
        Me.Label128.Text = "Point 1"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label129.Location = New System.Drawing.Point(190, 14)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(33, 12)
        Me.Label129.TabIndex = 182
        Me.Label129.Text = "Point 5"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label130.Location = New System.Drawing.Point(49, 14)
    End Sub

End Class
