Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()

        GroupBox7.Controls.Add(Me.Pv2Angle1)
        GroupBox7.Controls.Add(Me.Pv2Rpm5)
        GroupBox7.Controls.Add(Me.Pv2Rpm7)
        GroupBox7.Controls.Add(Me.Pv2Rpm8)
        GroupBox7.Controls.Add(Me.Label3)
        GroupBox7.Controls.Add(Me.Label4)
        GroupBox7.Controls.Add(Me.Label5)
        GroupBox7.Controls.Add(Me.Label6)
        GroupBox7.Controls.Add(Me.Label7)
        GroupBox7.Controls.Add(Me.Label8)
        GroupBox7.Controls.Add(Me.Label9)
        GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 42)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(506, 63)
        Me.GroupBox7.TabIndex = 50
        Me.GroupBox7.TabStop = False
        '
        'Pv2Angle8
        '
        Me.Pv2Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle8.Location = New System.Drawing.Point(405, 37)
        Me.Pv2Angle8.Name = "Pv2Angle8"
        Me.Pv2Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle8.TabIndex = 133
        Me.Pv2Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Angle7
        '
        Me.Pv2Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle7.Location = New System.Drawing.Point(348, 37)
        Me.Pv2Angle7.Name = "Pv2Angle7"
        Me.Pv2Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle7.TabIndex = 132
        Me.Pv2Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Angle6
        '
        Me.Pv2Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle6.Location = New System.Drawing.Point(291, 37)
        Me.Pv2Angle6.Name = "Pv2Angle6"
        Me.Pv2Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle6.TabIndex = 131
        Me.Pv2Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Angle5
        '
        Me.Pv2Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle5.Location = New System.Drawing.Point(234, 37)
        Me.Pv2Angle5.Name = "Pv2Angle5"
        Me.Pv2Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle5.TabIndex = 130
        Me.Pv2Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Angle4
        '
        Me.Pv2Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle4.Location = New System.Drawing.Point(177, 37)
        Me.Pv2Angle4.Name = "Pv2Angle4"
        Me.Pv2Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle4.TabIndex = 129
        Me.Pv2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv2Angle3
        '
        Me.Pv2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle3.Location = New System.Drawing.Point(120, 37)
        Me.Pv2Angle3.Name = "Pv2Angle3"
        Me.Pv2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle3.TabIndex = 128
        Me.Pv2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle3.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Pv2Angle2
        '
        Me.Pv2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle2.Location = New System.Drawing.Point(63, 37)
        Me.Pv2Angle2.Name = "Pv2Angle2"
        Me.Pv2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle2.TabIndex = 127
        Me.Pv2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Angle2.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Pv2Rpm6
        '
        Me.Pv2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm6.Location = New System.Drawing.Point(291, 16)
        Me.Pv2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm6.Name = "Pv2Rpm6"
        Me.Pv2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm6.TabIndex = 111
        Me.Pv2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(466, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "RPM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(466, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "%"
        '
        'Pv2Rpm1
        '
        Me.Pv2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm1.Location = New System.Drawing.Point(6, 16)
        Me.Pv2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm1.Name = "Pv2Rpm1"
        Me.Pv2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm1.TabIndex = 106
        Me.Pv2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Pv2Rpm2
        '
        Me.Pv2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm2.Location = New System.Drawing.Point(63, 16)
        Me.Pv2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm2.Name = "Pv2Rpm2"
        Me.Pv2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm2.TabIndex = 107
        Me.Pv2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm2.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Pv2Rpm3
        '
        Me.Pv2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm3.Location = New System.Drawing.Point(120, 16)
        Me.Pv2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm3.Name = "Pv2Rpm3"
        Me.Pv2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm3.TabIndex = 108
        Me.Pv2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm3.Value = New Decimal(New Integer() {10500, 0, 0, 0})
        '
        'Pv2Rpm4
        '
        Me.Pv2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm4.Location = New System.Drawing.Point(177, 16)
        Me.Pv2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm4.Name = "Pv2Rpm4"
        Me.Pv2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm4.TabIndex = 109
        Me.Pv2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm4.Value = New Decimal(New Integer() {11100, 0, 0, 0})
        '
        'Pv2Angle1
        '
        Me.Pv2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Angle1.Location = New System.Drawing.Point(6, 37)
        Me.Pv2Angle1.Name = "Pv2Angle1"
        Me.Pv2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Angle1.TabIndex = 126
        Me.Pv2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv2Rpm5
        '
        Me.Pv2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm5.Location = New System.Drawing.Point(234, 16)
        Me.Pv2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm5.Name = "Pv2Rpm5"
        Me.Pv2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm5.TabIndex = 110
        Me.Pv2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv2Rpm7
        '
        Me.Pv2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm7.Location = New System.Drawing.Point(348, 16)
        Me.Pv2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm7.Name = "Pv2Rpm7"
        Me.Pv2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm7.TabIndex = 112
        Me.Pv2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv2Rpm8
        '
        Me.Pv2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm8.Location = New System.Drawing.Point(405, 16)
        Me.Pv2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv2Rpm8.Name = "Pv2Rpm8"
        Me.Pv2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv2Rpm8.TabIndex = 113
        Me.Pv2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv2Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(402, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Point 8"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(345, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Point 7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(288, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Point 6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Point 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(231, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Point 5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "Point 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(174, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Point 4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(117, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "Point 3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(73, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "Nr. of Points"
        '
        'PvMap2Points
        '
        Me.PvMap2Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PvMap2Points.Location = New System.Drawing.Point(12, 17)
        Me.PvMap2Points.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.PvMap2Points.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PvMap2Points.Name = "PvMap2Points"
        Me.PvMap2Points.Size = New System.Drawing.Size(55, 20)
        Me.PvMap2Points.TabIndex = 72
        Me.PvMap2Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvMap2Points.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ButtonTestPvOpen
        '
        Me.ButtonTestPvOpen.Location = New System.Drawing.Point(694, 164)
        Me.ButtonTestPvOpen.Name = "ButtonTestPvOpen"
        Me.ButtonTestPvOpen.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvOpen.TabIndex = 159
        Me.ButtonTestPvOpen.Text = "Test Open"
        Me.ButtonTestPvOpen.UseVisualStyleBackColor = True
        '
        'ButtonTestPvClose
        '
        Me.ButtonTestPvClose.Location = New System.Drawing.Point(694, 138)
        Me.ButtonTestPvClose.Name = "ButtonTestPvClose"
        Me.ButtonTestPvClose.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvClose.TabIndex = 158
        Me.ButtonTestPvClose.Text = "Test Close"
        Me.ButtonTestPvClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.GroupBox18)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.PvMap1Points)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(518, 112)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PV map #1"
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox18.Controls.Add(Me.Pv1Angle8)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle7)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle6)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle5)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle4)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle3)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle2)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm6)
        Me.GroupBox18.Controls.Add(Me.Label81)
        Me.GroupBox18.Controls.Add(Me.Label238)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm1)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm2)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm3)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm4)
        Me.GroupBox18.Controls.Add(Me.Pv1Angle1)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm5)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm7)
        Me.GroupBox18.Controls.Add(Me.Pv1Rpm8)
        Me.GroupBox18.Controls.Add(Me.Label239)
        Me.GroupBox18.Controls.Add(Me.Label240)
        Me.GroupBox18.Controls.Add(Me.Label241)
        Me.GroupBox18.Controls.Add(Me.Label242)
        Me.GroupBox18.Controls.Add(Me.Label243)
        Me.GroupBox18.Controls.Add(Me.Label244)
        Me.GroupBox18.Controls.Add(Me.Label245)
        Me.GroupBox18.Controls.Add(Me.Label246)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 42)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(506, 63)
        Me.GroupBox18.TabIndex = 50
        Me.GroupBox18.TabStop = False
        '
        'Pv1Angle8
        '
        Me.Pv1Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle8.Location = New System.Drawing.Point(405, 37)
        Me.Pv1Angle8.Name = "Pv1Angle8"
        Me.Pv1Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle8.TabIndex = 133
        Me.Pv1Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Angle7
        '
        Me.Pv1Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle7.Location = New System.Drawing.Point(348, 37)
        Me.Pv1Angle7.Name = "Pv1Angle7"
        Me.Pv1Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle7.TabIndex = 132
        Me.Pv1Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Angle6
        '
        Me.Pv1Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle6.Location = New System.Drawing.Point(291, 37)
        Me.Pv1Angle6.Name = "Pv1Angle6"
        Me.Pv1Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle6.TabIndex = 131
        Me.Pv1Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Angle5
        '
        Me.Pv1Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle5.Location = New System.Drawing.Point(234, 37)
        Me.Pv1Angle5.Name = "Pv1Angle5"
        Me.Pv1Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle5.TabIndex = 130
        Me.Pv1Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Angle4
        '
        Me.Pv1Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle4.Location = New System.Drawing.Point(177, 37)
        Me.Pv1Angle4.Name = "Pv1Angle4"
        Me.Pv1Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle4.TabIndex = 129
        Me.Pv1Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Pv1Angle3
        '
        Me.Pv1Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle3.Location = New System.Drawing.Point(120, 37)
        Me.Pv1Angle3.Name = "Pv1Angle3"
        Me.Pv1Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle3.TabIndex = 128
        Me.Pv1Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle3.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Pv1Angle2
        '
        Me.Pv1Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle2.Location = New System.Drawing.Point(63, 37)
        Me.Pv1Angle2.Name = "Pv1Angle2"
        Me.Pv1Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle2.TabIndex = 127
        Me.Pv1Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Angle2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Pv1Rpm6
        '
        Me.Pv1Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm6.Location = New System.Drawing.Point(291, 16)
        Me.Pv1Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm6.Name = "Pv1Rpm6"
        Me.Pv1Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm6.TabIndex = 111
        Me.Pv1Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm6.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(466, 18)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 13)
        Me.Label81.TabIndex = 104
        Me.Label81.Text = "RPM"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label238.Location = New System.Drawing.Point(466, 39)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(16, 13)
        Me.Label238.TabIndex = 105
        Me.Label238.Text = "%"
        '
        'Pv1Rpm1
        '
        Me.Pv1Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm1.Location = New System.Drawing.Point(6, 16)
        Me.Pv1Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm1.Name = "Pv1Rpm1"
        Me.Pv1Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm1.TabIndex = 106
        Me.Pv1Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Pv1Rpm2
        '
        Me.Pv1Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm2.Location = New System.Drawing.Point(63, 16)
        Me.Pv1Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm2.Name = "Pv1Rpm2"
        Me.Pv1Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm2.TabIndex = 107
        Me.Pv1Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm2.Value = New Decimal(New Integer() {8800, 0, 0, 0})
        '
        'Pv1Rpm3
        '
        Me.Pv1Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm3.Location = New System.Drawing.Point(120, 16)
        Me.Pv1Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm3.Name = "Pv1Rpm3"
        Me.Pv1Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm3.TabIndex = 108
        Me.Pv1Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm3.Value = New Decimal(New Integer() {9500, 0, 0, 0})
        '
        'Pv1Rpm4
        '
        Me.Pv1Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm4.Location = New System.Drawing.Point(177, 16)
        Me.Pv1Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm4.Name = "Pv1Rpm4"
        Me.Pv1Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm4.TabIndex = 109
        Me.Pv1Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm4.Value = New Decimal(New Integer() {10100, 0, 0, 0})
        '
        'Pv1Angle1
        '
        Me.Pv1Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Angle1.Location = New System.Drawing.Point(6, 37)
        Me.Pv1Angle1.Name = "Pv1Angle1"
        Me.Pv1Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Angle1.TabIndex = 126
        Me.Pv1Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pv1Rpm5
        '
        Me.Pv1Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm5.Location = New System.Drawing.Point(234, 16)
        Me.Pv1Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm5.Name = "Pv1Rpm5"
        Me.Pv1Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm5.TabIndex = 110
        Me.Pv1Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm5.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Pv1Rpm7
        '
        Me.Pv1Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm7.Location = New System.Drawing.Point(348, 16)
        Me.Pv1Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm7.Name = "Pv1Rpm7"
        Me.Pv1Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm7.TabIndex = 112
        Me.Pv1Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm7.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Pv1Rpm8
        '
        Me.Pv1Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Pv1Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm8.Location = New System.Drawing.Point(405, 16)
        Me.Pv1Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Pv1Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Pv1Rpm8.Name = "Pv1Rpm8"
        Me.Pv1Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Pv1Rpm8.TabIndex = 113
        Me.Pv1Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Pv1Rpm8.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label239.Location = New System.Drawing.Point(402, 2)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(40, 13)
        Me.Label239.TabIndex = 123
        Me.Label239.Text = "Point 8"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label240.Location = New System.Drawing.Point(345, 2)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(40, 13)
        Me.Label240.TabIndex = 122
        Me.Label240.Text = "Point 7"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label241.Location = New System.Drawing.Point(288, 2)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(40, 13)
        Me.Label241.TabIndex = 121
        Me.Label241.Text = "Point 6"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label242.Location = New System.Drawing.Point(3, 2)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(40, 13)
        Me.Label242.TabIndex = 116
        Me.Label242.Text = "Point 1"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label243.Location = New System.Drawing.Point(231, 2)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(40, 13)
        Me.Label243.TabIndex = 120
        Me.Label243.Text = "Point 5"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label244.Location = New System.Drawing.Point(60, 2)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(40, 13)
        Me.Label244.TabIndex = 117
        Me.Label244.Text = "Point 2"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label245.Location = New System.Drawing.Point(174, 2)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(40, 13)
        Me.Label245.TabIndex = 119
        Me.Label245.Text = "Point 4"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label246.Location = New System.Drawing.Point(117, 2)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(40, 13)
        Me.Label246.TabIndex = 118
        Me.Label246.Text = "Point 3"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(73, 19)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(78, 13)
        Me.Label80.TabIndex = 73
        Me.Label80.Text = "Nr. of Points"
        '
        'PvMap1Points
        '
        Me.PvMap1Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PvMap1Points.Location = New System.Drawing.Point(12, 17)
        Me.PvMap1Points.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.PvMap1Points.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PvMap1Points.Name = "PvMap1Points"
        Me.PvMap1Points.Size = New System.Drawing.Size(55, 20)
        Me.PvMap1Points.TabIndex = 72
        Me.PvMap1Points.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvMap1Points.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'PowerUpTest
        '
        Me.PowerUpTest.AutoSize = True
        Me.PowerUpTest.Checked = True
        Me.PowerUpTest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PowerUpTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerUpTest.Location = New System.Drawing.Point(540, 24)
        Me.PowerUpTest.Name = "PowerUpTest"
        Me.PowerUpTest.Size = New System.Drawing.Size(108, 17)
        Me.PowerUpTest.TabIndex = 152
        Me.PowerUpTest.Text = "Power-up Test"
        Me.PowerUpTest.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(601, 192)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 13)
        Me.Label93.TabIndex = 151
        Me.Label93.Text = "Deviation +-"
        '
        'PvDeviation
        '
        Me.PvDeviation.Location = New System.Drawing.Point(540, 190)
        Me.PvDeviation.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PvDeviation.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PvDeviation.Name = "PvDeviation"
        Me.PvDeviation.Size = New System.Drawing.Size(55, 20)
        Me.PvDeviation.TabIndex = 150
        Me.PvDeviation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvDeviation.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True

    End Sub

End Class
