Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Ign1Tps2Angle4.TabIndex = 216
        Me.Ign1Tps2Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps2Angle3.DecimalPlaces = 1
        Me.Ign1Tps2Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle3.Location = New System.Drawing.Point(120, 48)
        Me.Ign1Tps2Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle3.Name = "Ign1Tps2Angle3"
        Me.Ign1Tps2Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle3.TabIndex = 215
        Me.Ign1Tps2Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps2Angle2.DecimalPlaces = 1
        Me.Ign1Tps2Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle2.Location = New System.Drawing.Point(63, 48)
        Me.Ign1Tps2Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle2.Name = "Ign1Tps2Angle2"
        Me.Ign1Tps2Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle2.TabIndex = 214
        Me.Ign1Tps2Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps2Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm12.Location = New System.Drawing.Point(633, 27)
        Me.Ign1Tps2Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm12.Name = "Ign1Tps2Rpm12"
        Me.Ign1Tps2Rpm12.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm12.TabIndex = 213
        Me.Ign1Tps2Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        Me.Ign1Tps2Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm11.Location = New System.Drawing.Point(576, 27)
        Me.Ign1Tps2Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm11.Name = "Ign1Tps2Rpm11"
        Me.Ign1Tps2Rpm11.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm11.TabIndex = 212
        Me.Ign1Tps2Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.Ign1Tps2Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm10.Location = New System.Drawing.Point(519, 27)
        Me.Ign1Tps2Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm10.Name = "Ign1Tps2Rpm10"
        Me.Ign1Tps2Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm10.TabIndex = 211
        Me.Ign1Tps2Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        Me.Ign1Tps2Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm9.Location = New System.Drawing.Point(462, 27)
        Me.Ign1Tps2Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm9.Name = "Ign1Tps2Rpm9"
        Me.Ign1Tps2Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm9.TabIndex = 210
        Me.Ign1Tps2Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Ign1Tps2Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm8.Location = New System.Drawing.Point(405, 27)
        Me.Ign1Tps2Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm8.Name = "Ign1Tps2Rpm8"
        Me.Ign1Tps2Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm8.TabIndex = 209
        Me.Ign1Tps2Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Ign1Tps2Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm7.Location = New System.Drawing.Point(348, 27)
        Me.Ign1Tps2Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm7.Name = "Ign1Tps2Rpm7"
        Me.Ign1Tps2Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm7.TabIndex = 208
        Me.Ign1Tps2Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.Ign1Tps2Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm6.Location = New System.Drawing.Point(291, 27)
        Me.Ign1Tps2Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm6.Name = "Ign1Tps2Rpm6"
        Me.Ign1Tps2Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm6.TabIndex = 207
        Me.Ign1Tps2Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        Me.Ign1Tps2Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm5.Location = New System.Drawing.Point(234, 27)
        Me.Ign1Tps2Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm5.Name = "Ign1Tps2Rpm5"
        Me.Ign1Tps2Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm5.TabIndex = 206
        Me.Ign1Tps2Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.Ign1Tps2Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm4.Location = New System.Drawing.Point(177, 27)
        Me.Ign1Tps2Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm4.Name = "Ign1Tps2Rpm4"
        Me.Ign1Tps2Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm4.TabIndex = 205
        Me.Ign1Tps2Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.Ign1Tps2Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm3.Location = New System.Drawing.Point(120, 27)
        Me.Ign1Tps2Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm3.Name = "Ign1Tps2Rpm3"
        Me.Ign1Tps2Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm3.TabIndex = 204
        Me.Ign1Tps2Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Ign1Tps2Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign1Tps2Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm2.Name = "Ign1Tps2Rpm2"
        Me.Ign1Tps2Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm2.TabIndex = 203
        Me.Ign1Tps2Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label107.Location = New System.Drawing.Point(630, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(46, 13)
        Me.Label107.TabIndex = 202
        Me.Label107.Text = "Point 12"
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label108.Location = New System.Drawing.Point(573, 14)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(46, 13)
        Me.Label108.TabIndex = 201
        Me.Label108.Text = "Point 11"
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label109.Location = New System.Drawing.Point(517, 14)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(46, 13)
        Me.Label109.TabIndex = 200
        Me.Label109.Text = "Point 10"
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label110.Location = New System.Drawing.Point(459, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(40, 13)
        Me.Label110.TabIndex = 199
        Me.Label110.Text = "Point 9"
        Me.Ign1Tps2Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign1Tps2Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps2Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps2Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps2Rpm1.Name = "Ign1Tps2Rpm1"
        Me.Ign1Tps2Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Rpm1.TabIndex = 170
        Me.Ign1Tps2Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.Ign1Tps2Angle1.DecimalPlaces = 1
        Me.Ign1Tps2Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps2Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps2Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign1Tps2Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps2Angle1.Name = "Ign1Tps2Angle1"
        Me.Ign1Tps2Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps2Angle1.TabIndex = 186
        Me.Ign1Tps2Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps2Angle1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label111.Location = New System.Drawing.Point(402, 14)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 13)
        Me.Label111.TabIndex = 185
        Me.Label111.Text = "Point 8"
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label112.Location = New System.Drawing.Point(345, 14)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 13)
        Me.Label112.TabIndex = 184
        Me.Label112.Text = "Point 7"
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label113.Location = New System.Drawing.Point(288, 14)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 13)
        Me.Label113.TabIndex = 183
        Me.Label113.Text = "Point 6"
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label114.Location = New System.Drawing.Point(3, 14)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 13)
        Me.Label114.TabIndex = 178
        Me.Label114.Text = "Point 1"
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label115.Location = New System.Drawing.Point(231, 14)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(40, 13)
        Me.Label115.TabIndex = 182
        Me.Label115.Text = "Point 5"
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label116.Location = New System.Drawing.Point(60, 14)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(40, 13)
        Me.Label116.TabIndex = 179
        Me.Label116.Text = "Point 2"
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label117.Location = New System.Drawing.Point(174, 14)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 13)
        Me.Label117.TabIndex = 181
        Me.Label117.Text = "Point 4"
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label118.Location = New System.Drawing.Point(117, 14)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 13)
        Me.Label118.TabIndex = 180
        Me.Label118.Text = "Point 3"
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label119.Location = New System.Drawing.Point(1148, 50)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(28, 13)
        Me.Label119.TabIndex = 105
        Me.Label119.Text = "deg"
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label120.Location = New System.Drawing.Point(1148, 29)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(34, 13)
        Me.Label120.TabIndex = 104
        Me.Label120.Text = "RPM"
        Me.GroupBoxIgn1Tps1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle20)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm20)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label54)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle19)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm19)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label55)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle18)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm18)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label56)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle17)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm17)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label75)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle16)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm16)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label76)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle15)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm15)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label77)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle14)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm14)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label78)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle13)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm13)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label79)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle12)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle11)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle10)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle9)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle8)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle7)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle6)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle5)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle4)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle3)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle2)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm12)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm11)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm10)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm9)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm8)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm7)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm6)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm5)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm4)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm3)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm2)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label74)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label94)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label95)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label96)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Rpm1)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Ign1Tps1Angle1)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label97)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label98)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label99)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label100)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label101)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label102)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label103)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label104)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label105)
        Me.GroupBoxIgn1Tps1.Controls.Add(Me.Label106)
        Me.GroupBoxIgn1Tps1.Location = New System.Drawing.Point(6, 196)
        Me.GroupBoxIgn1Tps1.Name = "GroupBoxIgn1Tps1"
        Me.GroupBoxIgn1Tps1.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn1Tps1.TabIndex = 186
        Me.GroupBoxIgn1Tps1.TabStop = False
        Me.GroupBoxIgn1Tps1.Text = "TPS 0-33%"
        Me.Ign1Tps1Angle20.DecimalPlaces = 1
        Me.Ign1Tps1Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign1Tps1Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle20.Name = "Ign1Tps1Angle20"
        Me.Ign1Tps1Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle20.TabIndex = 272
        Me.Ign1Tps1Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign1Tps1Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm20.Name = "Ign1Tps1Rpm20"
        Me.Ign1Tps1Rpm20.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm20.TabIndex = 271
        Me.Ign1Tps1Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(1086, 14)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 13)
        Me.Label54.TabIndex = 270
        Me.Label54.Text = "Point 20"
        Me.Ign1Tps1Angle19.DecimalPlaces = 1
        Me.Ign1Tps1Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle19.Location = New System.Drawing.Point(1032, 48)
        Me.Ign1Tps1Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle19.Name = "Ign1Tps1Angle19"
        Me.Ign1Tps1Angle19.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle19.TabIndex = 269
        Me.Ign1Tps1Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm19.Location = New System.Drawing.Point(1032, 27)
        Me.Ign1Tps1Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm19.Name = "Ign1Tps1Rpm19"
        Me.Ign1Tps1Rpm19.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm19.TabIndex = 268
        Me.Ign1Tps1Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(1029, 14)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 13)
        Me.Label55.TabIndex = 267
        Me.Label55.Text = "Point 19"
        Me.Ign1Tps1Angle18.DecimalPlaces = 1
        Me.Ign1Tps1Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle18.Location = New System.Drawing.Point(975, 48)
        Me.Ign1Tps1Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle18.Name = "Ign1Tps1Angle18"
        Me.Ign1Tps1Angle18.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle18.TabIndex = 266
        Me.Ign1Tps1Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm18.Location = New System.Drawing.Point(975, 27)
        Me.Ign1Tps1Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm18.Name = "Ign1Tps1Rpm18"
        Me.Ign1Tps1Rpm18.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm18.TabIndex = 265
        Me.Ign1Tps1Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(972, 14)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(46, 13)
        Me.Label56.TabIndex = 264
        Me.Label56.Text = "Point 18"
        Me.Ign1Tps1Angle17.DecimalPlaces = 1
        Me.Ign1Tps1Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle17.Location = New System.Drawing.Point(918, 48)
        Me.Ign1Tps1Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle17.Name = "Ign1Tps1Angle17"
        Me.Ign1Tps1Angle17.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle17.TabIndex = 263
        Me.Ign1Tps1Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm17.Location = New System.Drawing.Point(918, 27)
        Me.Ign1Tps1Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm17.Name = "Ign1Tps1Rpm17"
        Me.Ign1Tps1Rpm17.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm17.TabIndex = 262
        Me.Ign1Tps1Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label75.Location = New System.Drawing.Point(915, 14)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 13)
        Me.Label75.TabIndex = 261
        Me.Label75.Text = "Point 17"
        Me.Ign1Tps1Angle16.DecimalPlaces = 1
        Me.Ign1Tps1Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle16.Location = New System.Drawing.Point(861, 48)
        Me.Ign1Tps1Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle16.Name = "Ign1Tps1Angle16"
        Me.Ign1Tps1Angle16.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle16.TabIndex = 260
        Me.Ign1Tps1Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm16.Location = New System.Drawing.Point(861, 27)
        Me.Ign1Tps1Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm16.Name = "Ign1Tps1Rpm16"
        Me.Ign1Tps1Rpm16.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Rpm16.TabIndex = 259
        Me.Ign1Tps1Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label76.Location = New System.Drawing.Point(858, 14)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(46, 13)
        Me.Label76.TabIndex = 258
        Me.Label76.Text = "Point 16"
        Me.Ign1Tps1Angle15.DecimalPlaces = 1
        Me.Ign1Tps1Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign1Tps1Angle15.Location = New System.Drawing.Point(804, 48)
        Me.Ign1Tps1Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign1Tps1Angle15.Name = "Ign1Tps1Angle15"
        Me.Ign1Tps1Angle15.Size = New System.Drawing.Size(55, 20)
        Me.Ign1Tps1Angle15.TabIndex = 257
        Me.Ign1Tps1Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign1Tps1Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Ign1Tps1Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign1Tps1Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm15.Location = New System.Drawing.Point(804, 27)
        Me.Ign1Tps1Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign1Tps1Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign1Tps1Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign1Tps1Rpm15.Name = "Ign1Tps1Rpm15"
    End Sub

End Class
