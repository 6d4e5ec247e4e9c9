Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'GroupBox3
        '
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Connected"
        '
        'TextBoxSoftwareVer
        '
        Me.TextBoxSoftwareVer.BackColor = Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New Drawing.Point(280, 31)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product Software ver."
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New Drawing.Point(427, 30)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = Drawing.Color.Gainsboro
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New Drawing.Point(508, 31)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = Drawing.Color.Gainsboro
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New Drawing.Point(508, 60)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New Drawing.Point(427, 59)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = Drawing.Color.LightSteelBlue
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
        Me.GroupBox22.Location = New Drawing.Point(6, 225)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New Drawing.Size(584, 156)
        Me.GroupBox22.TabIndex = 156
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gear Group 2"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New Drawing.Point(6, 119)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New Drawing.Size(72, 13)
        Me.Label275.TabIndex = 154
        Me.Label275.Text = "TPS 67-100%"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New Drawing.Point(6, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New Drawing.Size(66, 13)
        Me.Label276.TabIndex = 153
        Me.Label276.Text = "TPS 34-66%"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.Location = New Drawing.Point(6, 67)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New Drawing.Size(60, 13)
        Me.Label277.TabIndex = 152
        Me.Label277.Text = "TPS 0-33%"
        '
        'NumericUpDown481
        '
        Me.NumericUpDown481.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown481.Location = New Drawing.Point(483, 117)
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown481.TabIndex = 151
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown482
        '
        Me.NumericUpDown482.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown482.Location = New Drawing.Point(426, 117)
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown482.TabIndex = 150
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown483
        '
        Me.NumericUpDown483.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown483.Location = New Drawing.Point(369, 117)
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown483.TabIndex = 149
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown484
        '
        Me.NumericUpDown484.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown484.Location = New Drawing.Point(312, 117)
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown484.TabIndex = 148
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown485
        '
        Me.NumericUpDown485.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown485.Location = New Drawing.Point(255, 117)
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown485.TabIndex = 147
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown486
        '
        Me.NumericUpDown486.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown486.Location = New Drawing.Point(198, 117)
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown486.TabIndex = 146
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown487
        '
        Me.NumericUpDown487.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown487.Location = New Drawing.Point(141, 117)
        Me.NumericUpDown487.Name = "NumericUpDown487"
        Me.NumericUpDown487.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown487.TabIndex = 145
        Me.NumericUpDown487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label278.Location = New Drawing.Point(544, 119)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New Drawing.Size(16, 13)
        Me.Label278.TabIndex = 143
        Me.Label278.Text = "%"
        '
        'NumericUpDown488
        '
        Me.NumericUpDown488.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown488.Location = New Drawing.Point(84, 117)
        Me.NumericUpDown488.Name = "NumericUpDown488"
        Me.NumericUpDown488.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown488.TabIndex = 144
        Me.NumericUpDown488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown489
        '
        Me.NumericUpDown489.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown489.Location = New Drawing.Point(483, 91)
        Me.NumericUpDown489.Name = "NumericUpDown489"
        Me.NumericUpDown489.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown489.TabIndex = 142
        Me.NumericUpDown489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown489.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown490
        '
        Me.NumericUpDown490.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown490.Location = New Drawing.Point(426, 91)
        Me.NumericUpDown490.Name = "NumericUpDown490"
        Me.NumericUpDown490.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown490.TabIndex = 141
        Me.NumericUpDown490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown490.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown491
        '
        Me.NumericUpDown491.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown491.Location = New Drawing.Point(369, 91)
        Me.NumericUpDown491.Name = "NumericUpDown491"
        Me.NumericUpDown491.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown491.TabIndex = 140
        Me.NumericUpDown491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown491.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown492
        '
        Me.NumericUpDown492.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown492.Location = New Drawing.Point(312, 91)
        Me.NumericUpDown492.Name = "NumericUpDown492"
        Me.NumericUpDown492.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown492.TabIndex = 139
        Me.NumericUpDown492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown493
        '
        Me.NumericUpDown493.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown493.Location = New Drawing.Point(255, 91)
        Me.NumericUpDown493.Name = "NumericUpDown493"
        Me.NumericUpDown493.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown493.TabIndex = 138
        Me.NumericUpDown493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown494
        '
        Me.NumericUpDown494.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown494.Location = New Drawing.Point(198, 91)
        Me.NumericUpDown494.Name = "NumericUpDown494"
        Me.NumericUpDown494.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown494.TabIndex = 137
        Me.NumericUpDown494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown495
        '
        Me.NumericUpDown495.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown495.Location = New Drawing.Point(141, 91)
        Me.NumericUpDown495.Name = "NumericUpDown495"
        Me.NumericUpDown495.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown495.TabIndex = 136
        Me.NumericUpDown495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label279.Location = New Drawing.Point(544, 93)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New Drawing.Size(16, 13)
        Me.Label279.TabIndex = 134
        Me.Label279.Text = "%"
        '
        'NumericUpDown496
        '
        Me.NumericUpDown496.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown496.Location = New Drawing.Point(84, 91)
        Me.NumericUpDown496.Name = "NumericUpDown496"
        Me.NumericUpDown496.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown496.TabIndex = 135
        Me.NumericUpDown496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown497
        '
        Me.NumericUpDown497.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown497.Location = New Drawing.Point(483, 65)
        Me.NumericUpDown497.Name = "NumericUpDown497"
        Me.NumericUpDown497.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown497.TabIndex = 133
        Me.NumericUpDown497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown497.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown498
        '
        Me.NumericUpDown498.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown498.Location = New Drawing.Point(426, 65)
        Me.NumericUpDown498.Name = "NumericUpDown498"
        Me.NumericUpDown498.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown498.TabIndex = 132
        Me.NumericUpDown498.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown498.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown499
        '
        Me.NumericUpDown499.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown499.Location = New Drawing.Point(369, 65)
        Me.NumericUpDown499.Name = "NumericUpDown499"
        Me.NumericUpDown499.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown499.TabIndex = 131
        Me.NumericUpDown499.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown499.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown500
        '
        Me.NumericUpDown500.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown500.Location = New Drawing.Point(312, 65)
        Me.NumericUpDown500.Name = "NumericUpDown500"
        Me.NumericUpDown500.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown500.TabIndex = 130
        Me.NumericUpDown500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown501
        '
        Me.NumericUpDown501.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown501.Location = New Drawing.Point(255, 65)
        Me.NumericUpDown501.Name = "NumericUpDown501"
        Me.NumericUpDown501.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown501.TabIndex = 129
        Me.NumericUpDown501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown502
        '
        Me.NumericUpDown502.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown502.Location = New Drawing.Point(198, 65)
        Me.NumericUpDown502.Name = "NumericUpDown502"
        Me.NumericUpDown502.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown502.TabIndex = 128
        Me.NumericUpDown502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown503
        '
        Me.NumericUpDown503.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown503.Location = New Drawing.Point(141, 65)
        Me.NumericUpDown503.Name = "NumericUpDown503"
        Me.NumericUpDown503.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown503.TabIndex = 127
        Me.NumericUpDown503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown504
        '
        Me.NumericUpDown504.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown504.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Location = New Drawing.Point(369, 39)
        Me.NumericUpDown504.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown504.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Name = "NumericUpDown504"
        Me.NumericUpDown504.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown504.TabIndex = 111
        Me.NumericUpDown504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown504.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label280.Location = New Drawing.Point(544, 41)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New Drawing.Size(34, 13)
        Me.Label280.TabIndex = 104
        Me.Label280.Text = "RPM"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label281.Location = New Drawing.Point(544, 67)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New Drawing.Size(16, 13)
        Me.Label281.TabIndex = 105
        Me.Label281.Text = "%"
        '
        'NumericUpDown505
        '
        Me.NumericUpDown505.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown505.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Location = New Drawing.Point(84, 39)
        Me.NumericUpDown505.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown505.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Name = "NumericUpDown505"
        Me.NumericUpDown505.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown505.TabIndex = 106
        Me.NumericUpDown505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown505.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown506
        '
        Me.NumericUpDown506.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown506.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Location = New Drawing.Point(141, 39)
        Me.NumericUpDown506.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown506.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Name = "NumericUpDown506"
        Me.NumericUpDown506.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown506.TabIndex = 107
        Me.NumericUpDown506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown506.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown507
        '
        Me.NumericUpDown507.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown507.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Location = New Drawing.Point(198, 39)
        Me.NumericUpDown507.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown507.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Name = "NumericUpDown507"
        Me.NumericUpDown507.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown507.TabIndex = 108
        Me.NumericUpDown507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown507.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown508
        '
        Me.NumericUpDown508.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown508.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Location = New Drawing.Point(255, 39)
        Me.NumericUpDown508.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown508.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Name = "NumericUpDown508"
        Me.NumericUpDown508.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown508.TabIndex = 109
        Me.NumericUpDown508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown508.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown509
        '
        Me.NumericUpDown509.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown509.Location = New Drawing.Point(84, 65)
        Me.NumericUpDown509.Name = "NumericUpDown509"
        Me.NumericUpDown509.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown509.TabIndex = 126
        Me.NumericUpDown509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown510
        '
        Me.NumericUpDown510.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown510.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Location = New Drawing.Point(312, 39)
        Me.NumericUpDown510.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown510.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Name = "NumericUpDown510"
        Me.NumericUpDown510.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown510.TabIndex = 110
        Me.NumericUpDown510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown510.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown511
        '
        Me.NumericUpDown511.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown511.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Location = New Drawing.Point(426, 39)
        Me.NumericUpDown511.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown511.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Name = "NumericUpDown511"
        Me.NumericUpDown511.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown511.TabIndex = 112
        Me.NumericUpDown511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown511.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown512
        '
        Me.NumericUpDown512.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown512.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Location = New Drawing.Point(483, 39)
        Me.NumericUpDown512.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown512.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Name = "NumericUpDown512"
        Me.NumericUpDown512.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown512.TabIndex = 113
        Me.NumericUpDown512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown512.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label282.Location = New Drawing.Point(508, 23)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New Drawing.Size(40, 13)
        Me.Label282.TabIndex = 123
        Me.Label282.Text = "Point 8"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label283.Location = New Drawing.Point(447, 23)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New Drawing.Size(40, 13)
        Me.Label283.TabIndex = 122
        Me.Label283.Text = "Point 7"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label284.Location = New Drawing.Point(386, 23)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New Drawing.Size(40, 13)
        Me.Label284.TabIndex = 121
        Me.Label284.Text = "Point 6"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label285.Location = New Drawing.Point(81, 23)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New Drawing.Size(40, 13)
        Me.Label285.TabIndex = 116
        Me.Label285.Text = "Point 1"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label286.Location = New Drawing.Point(325, 23)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New Drawing.Size(40, 13)
        Me.Label286.TabIndex = 120
        Me.Label286.Text = "Point 5"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label287.Location = New Drawing.Point(142, 23)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New Drawing.Size(40, 13)
        Me.Label287.TabIndex = 117
        Me.Label287.Text = "Point 2"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label288.Location = New Drawing.Point(264, 23)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New Drawing.Size(40, 13)
        Me.Label288.TabIndex = 119
        Me.Label288.Text = "Point 4"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label289.Location = New Drawing.Point(203, 23)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New Drawing.Size(40, 13)
        Me.Label289.TabIndex = 118
        Me.Label289.Text = "Point 3"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = Drawing.Color.LightSteelBlue
        Me.GroupBox23.Controls.Add(Me.Label290)
        Me.GroupBox23.Controls.Add(Me.Label291)
        Me.GroupBox23.Controls.Add(Me.Label292)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown513)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown514)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown515)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown516)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown517)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown518)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown519)
        Me.GroupBox23.Controls.Add(Me.Label293)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown520)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown521)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown522)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown523)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown524)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown525)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown526)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown527)
        Me.GroupBox23.Controls.Add(Me.Label294)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown528)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown529)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown530)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown531)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown532)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown533)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown534)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown535)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown536)
        Me.GroupBox23.Controls.Add(Me.Label295)
        Me.GroupBox23.Controls.Add(Me.Label296)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown537)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown538)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown539)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown540)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown541)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown542)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown543)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown544)
        Me.GroupBox23.Controls.Add(Me.Label297)
        Me.GroupBox23.Controls.Add(Me.Label298)
        Me.GroupBox23.Controls.Add(Me.Label299)
        Me.GroupBox23.Controls.Add(Me.Label300)
        Me.GroupBox23.Controls.Add(Me.Label301)
        Me.GroupBox23.Controls.Add(Me.Label302)
        Me.GroupBox23.Controls.Add(Me.Label303)
        Me.GroupBox23.Controls.Add(Me.Label304)
        Me.GroupBox23.Location = New Drawing.Point(6, 387)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New Drawing.Size(584, 156)
        Me.GroupBox23.TabIndex = 155
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Gear Group 3"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label290.Location = New Drawing.Point(6, 119)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New Drawing.Size(72, 13)
        Me.Label290.TabIndex = 154
        Me.Label290.Text = "TPS 67-100%"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label291.Location = New Drawing.Point(6, 93)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New Drawing.Size(66, 13)
        Me.Label291.TabIndex = 153
        Me.Label291.Text = "TPS 34-66%"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label292.Location = New Drawing.Point(6, 67)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New Drawing.Size(60, 13)
        Me.Label292.TabIndex = 152
        Me.Label292.Text = "TPS 0-33%"
        '
        'NumericUpDown513
        '
        Me.NumericUpDown513.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown513.Location = New Drawing.Point(483, 117)
        Me.NumericUpDown513.Name = "NumericUpDown513"
        Me.NumericUpDown513.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown513.TabIndex = 151
        Me.NumericUpDown513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown513.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown514
        '
        Me.NumericUpDown514.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown514.Location = New Drawing.Point(426, 117)
        Me.NumericUpDown514.Name = "NumericUpDown514"
        Me.NumericUpDown514.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown514.TabIndex = 150
        Me.NumericUpDown514.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown514.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown515
        '
        Me.NumericUpDown515.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown515.Location = New Drawing.Point(369, 117)
        Me.NumericUpDown515.Name = "NumericUpDown515"
        Me.NumericUpDown515.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown515.TabIndex = 149
        Me.NumericUpDown515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown515.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown516
        '
        Me.NumericUpDown516.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown516.Location = New Drawing.Point(312, 117)
        Me.NumericUpDown516.Name = "NumericUpDown516"
        Me.NumericUpDown516.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown516.TabIndex = 148
        Me.NumericUpDown516.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown517
        '
        Me.NumericUpDown517.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown517.Location = New Drawing.Point(255, 117)
        Me.NumericUpDown517.Name = "NumericUpDown517"
        Me.NumericUpDown517.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown517.TabIndex = 147
        Me.NumericUpDown517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown518
        '
        Me.NumericUpDown518.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown518.Location = New Drawing.Point(198, 117)
        Me.NumericUpDown518.Name = "NumericUpDown518"
        Me.NumericUpDown518.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown518.TabIndex = 146
        Me.NumericUpDown518.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown519
        '
        Me.NumericUpDown519.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown519.Location = New Drawing.Point(141, 117)
        Me.NumericUpDown519.Name = "NumericUpDown519"
        Me.NumericUpDown519.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown519.TabIndex = 145
        Me.NumericUpDown519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label293.Location = New Drawing.Point(544, 119)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New Drawing.Size(16, 13)
        Me.Label293.TabIndex = 143
        Me.Label293.Text = "%"
        '
        'NumericUpDown520
        '
        Me.NumericUpDown520.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown520.Location = New Drawing.Point(84, 117)
        Me.NumericUpDown520.Name = "NumericUpDown520"
        Me.NumericUpDown520.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown520.TabIndex = 144
        Me.NumericUpDown520.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown521
        '
        Me.NumericUpDown521.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown521.Location = New Drawing.Point(483, 91)
        Me.NumericUpDown521.Name = "NumericUpDown521"
        Me.NumericUpDown521.Size = New Drawing.Size(55, 20)
        Me.NumericUpDown521.TabIndex = 142
        Me.NumericUpDown521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown521.Value = New Decimal(New Integer() {100, 0, 0, 0})
    End Sub

End Class
