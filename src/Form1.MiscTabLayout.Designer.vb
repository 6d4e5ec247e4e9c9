Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(601, 166)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 13)
        Me.Label92.TabIndex = 149
        Me.Label92.Text = "Open Position"
        '
        'PvOpenPosition
        '
        Me.PvOpenPosition.Location = New System.Drawing.Point(540, 164)
        Me.PvOpenPosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PvOpenPosition.Name = "PvOpenPosition"
        Me.PvOpenPosition.Size = New System.Drawing.Size(55, 20)
        Me.PvOpenPosition.TabIndex = 148
        Me.PvOpenPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvOpenPosition.Value = New Decimal(New Integer() {700, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(601, 140)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(87, 13)
        Me.Label91.TabIndex = 147
        Me.Label91.Text = "Close Position"
        '
        'PvClosePosition
        '
        Me.PvClosePosition.Location = New System.Drawing.Point(540, 138)
        Me.PvClosePosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PvClosePosition.Name = "PvClosePosition"
        Me.PvClosePosition.Size = New System.Drawing.Size(55, 20)
        Me.PvClosePosition.TabIndex = 146
        Me.PvClosePosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvClosePosition.Value = New Decimal(New Integer() {440, 0, 0, 0})
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(601, 72)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(91, 13)
        Me.Label90.TabIndex = 145
        Me.Label90.Text = "Select PV Map"
        '
        'PvMap
        '
        Me.PvMap.Location = New System.Drawing.Point(540, 70)
        Me.PvMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PvMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PvMap.Name = "PvMap"
        Me.PvMap.Size = New System.Drawing.Size(55, 20)
        Me.PvMap.TabIndex = 144
        Me.PvMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SolenoidOutput)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.PulsesPerRev)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.RevLimit)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.ShiftLight)
        Me.TabPage2.Controls.Add(Me.GroupBox30)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1214, 842)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Misc"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SolenoidOutput
        '
        Me.SolenoidOutput.BackColor = System.Drawing.Color.Lavender
        Me.SolenoidOutput.Controls.Add(Me.GroupBoxDutySol)
        Me.SolenoidOutput.Controls.Add(Me.GroupBoxPowerJet)
        Me.SolenoidOutput.Controls.Add(Me.SolOutputType)
        Me.SolenoidOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolenoidOutput.Location = New System.Drawing.Point(336, 14)
        Me.SolenoidOutput.Name = "SolenoidOutput"
        Me.SolenoidOutput.Size = New System.Drawing.Size(518, 259)
        Me.SolenoidOutput.TabIndex = 242
        Me.SolenoidOutput.TabStop = False
        Me.SolenoidOutput.Text = "Solenoid Output"
        '
        'GroupBoxDutySol
        '
        Me.GroupBoxDutySol.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle8)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm1)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle7)
        Me.GroupBoxDutySol.Controls.Add(Me.Label198)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle6)
        Me.GroupBoxDutySol.Controls.Add(Me.Label197)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle5)
        Me.GroupBoxDutySol.Controls.Add(Me.Label196)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle4)
        Me.GroupBoxDutySol.Controls.Add(Me.Label195)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle3)
        Me.GroupBoxDutySol.Controls.Add(Me.Label194)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle2)
        Me.GroupBoxDutySol.Controls.Add(Me.Label193)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm6)
        Me.GroupBoxDutySol.Controls.Add(Me.Label192)
        Me.GroupBoxDutySol.Controls.Add(Me.Label189)
        Me.GroupBoxDutySol.Controls.Add(Me.Label191)
        Me.GroupBoxDutySol.Controls.Add(Me.Label190)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm8)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm7)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm2)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm5)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm3)
        Me.GroupBoxDutySol.Controls.Add(Me.SolAngle1)
        Me.GroupBoxDutySol.Controls.Add(Me.SolRpm4)
        Me.GroupBoxDutySol.Location = New System.Drawing.Point(6, 170)
        Me.GroupBoxDutySol.Name = "GroupBoxDutySol"
        Me.GroupBoxDutySol.Size = New System.Drawing.Size(506, 82)
        Me.GroupBoxDutySol.TabIndex = 204
        Me.GroupBoxDutySol.TabStop = False
        Me.GroupBoxDutySol.Text = "Duty Solenoid"
        '
        'SolAngle8
        '
        Me.SolAngle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle8.Location = New System.Drawing.Point(405, 54)
        Me.SolAngle8.Name = "SolAngle8"
        Me.SolAngle8.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle8.TabIndex = 133
        Me.SolAngle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SolRpm1
        '
        Me.SolRpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm1.Location = New System.Drawing.Point(6, 33)
        Me.SolRpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm1.Name = "SolRpm1"
        Me.SolRpm1.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm1.TabIndex = 106
        Me.SolRpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm1.Value = New Decimal(New Integer() {2200, 0, 0, 0})
        '
        'SolAngle7
        '
        Me.SolAngle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle7.Location = New System.Drawing.Point(348, 54)
        Me.SolAngle7.Name = "SolAngle7"
        Me.SolAngle7.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle7.TabIndex = 132
        Me.SolAngle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label198.Location = New System.Drawing.Point(117, 19)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(40, 13)
        Me.Label198.TabIndex = 118
        Me.Label198.Text = "Point 3"
        '
        'SolAngle6
        '
        Me.SolAngle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle6.Location = New System.Drawing.Point(291, 54)
        Me.SolAngle6.Name = "SolAngle6"
        Me.SolAngle6.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle6.TabIndex = 131
        Me.SolAngle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle6.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label197.Location = New System.Drawing.Point(174, 19)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(40, 13)
        Me.Label197.TabIndex = 119
        Me.Label197.Text = "Point 4"
        '
        'SolAngle5
        '
        Me.SolAngle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle5.Location = New System.Drawing.Point(234, 54)
        Me.SolAngle5.Name = "SolAngle5"
        Me.SolAngle5.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle5.TabIndex = 130
        Me.SolAngle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle5.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label196.Location = New System.Drawing.Point(60, 19)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(40, 13)
        Me.Label196.TabIndex = 117
        Me.Label196.Text = "Point 2"
        '
        'SolAngle4
        '
        Me.SolAngle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle4.Location = New System.Drawing.Point(177, 54)
        Me.SolAngle4.Name = "SolAngle4"
        Me.SolAngle4.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle4.TabIndex = 129
        Me.SolAngle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle4.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label195.Location = New System.Drawing.Point(231, 19)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(40, 13)
        Me.Label195.TabIndex = 120
        Me.Label195.Text = "Point 5"
        '
        'SolAngle3
        '
        Me.SolAngle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle3.Location = New System.Drawing.Point(120, 54)
        Me.SolAngle3.Name = "SolAngle3"
        Me.SolAngle3.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle3.TabIndex = 128
        Me.SolAngle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label194.Location = New System.Drawing.Point(3, 19)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(40, 13)
        Me.Label194.TabIndex = 116
        Me.Label194.Text = "Point 1"
        '
        'SolAngle2
        '
        Me.SolAngle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle2.Location = New System.Drawing.Point(63, 54)
        Me.SolAngle2.Name = "SolAngle2"
        Me.SolAngle2.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle2.TabIndex = 127
        Me.SolAngle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolAngle2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label193.Location = New System.Drawing.Point(288, 19)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(40, 13)
        Me.Label193.TabIndex = 121
        Me.Label193.Text = "Point 6"
        '
        'SolRpm6
        '
        Me.SolRpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm6.Location = New System.Drawing.Point(291, 33)
        Me.SolRpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm6.Name = "SolRpm6"
        Me.SolRpm6.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm6.TabIndex = 111
        Me.SolRpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm6.Value = New Decimal(New Integer() {9500, 0, 0, 0})
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label192.Location = New System.Drawing.Point(345, 19)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(40, 13)
        Me.Label192.TabIndex = 122
        Me.Label192.Text = "Point 7"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label189.Location = New System.Drawing.Point(466, 35)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(34, 13)
        Me.Label189.TabIndex = 104
        Me.Label189.Text = "RPM"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label191.Location = New System.Drawing.Point(402, 19)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(40, 13)
        Me.Label191.TabIndex = 123
        Me.Label191.Text = "Point 8"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label190.Location = New System.Drawing.Point(466, 56)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(16, 13)
        Me.Label190.TabIndex = 105
        Me.Label190.Text = "%"
        '
        'SolRpm8
        '
        Me.SolRpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm8.Location = New System.Drawing.Point(405, 33)
        Me.SolRpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm8.Name = "SolRpm8"
        Me.SolRpm8.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm8.TabIndex = 113
        Me.SolRpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm8.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'SolRpm7
        '
        Me.SolRpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm7.Location = New System.Drawing.Point(348, 33)
        Me.SolRpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm7.Name = "SolRpm7"
        Me.SolRpm7.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm7.TabIndex = 112
        Me.SolRpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm7.Value = New Decimal(New Integer() {11500, 0, 0, 0})
        '
        'SolRpm2
        '
        Me.SolRpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm2.Location = New System.Drawing.Point(63, 33)
        Me.SolRpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm2.Name = "SolRpm2"
        Me.SolRpm2.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm2.TabIndex = 107
        Me.SolRpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'SolRpm5
        '
        Me.SolRpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm5.Location = New System.Drawing.Point(234, 33)
        Me.SolRpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm5.Name = "SolRpm5"
        Me.SolRpm5.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm5.TabIndex = 110
        Me.SolRpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm5.Value = New Decimal(New Integer() {7500, 0, 0, 0})
        '
        'SolRpm3
        '
        Me.SolRpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm3.Location = New System.Drawing.Point(120, 33)
        Me.SolRpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm3.Name = "SolRpm3"
        Me.SolRpm3.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm3.TabIndex = 108
        Me.SolRpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm3.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'SolAngle1
        '
        Me.SolAngle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolAngle1.Location = New System.Drawing.Point(6, 54)
        Me.SolAngle1.Name = "SolAngle1"
        Me.SolAngle1.Size = New System.Drawing.Size(55, 20)
        Me.SolAngle1.TabIndex = 126
        Me.SolAngle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SolRpm4
        '
        Me.SolRpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SolRpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm4.Location = New System.Drawing.Point(177, 33)
        Me.SolRpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.SolRpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SolRpm4.Name = "SolRpm4"
        Me.SolRpm4.Size = New System.Drawing.Size(55, 20)
        Me.SolRpm4.TabIndex = 109
        Me.SolRpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolRpm4.Value = New Decimal(New Integer() {6500, 0, 0, 0})
        '
        'GroupBoxPowerJet
        '
        Me.GroupBoxPowerJet.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxPowerJet.Controls.Add(Me.PowerJetOffTps)
        Me.GroupBoxPowerJet.Controls.Add(Me.PowerJetOnRpm)
        Me.GroupBoxPowerJet.Controls.Add(Me.Label165)
        Me.GroupBoxPowerJet.Controls.Add(Me.Label168)
        Me.GroupBoxPowerJet.Controls.Add(Me.PowerJetOnTps)
        Me.GroupBoxPowerJet.Controls.Add(Me.Label167)
        Me.GroupBoxPowerJet.Controls.Add(Me.Label166)
        Me.GroupBoxPowerJet.Controls.Add(Me.PowerJetOffRpm)
        Me.GroupBoxPowerJet.Location = New System.Drawing.Point(6, 89)
        Me.GroupBoxPowerJet.Name = "GroupBoxPowerJet"
        Me.GroupBoxPowerJet.Size = New System.Drawing.Size(506, 75)
        Me.GroupBoxPowerJet.TabIndex = 203
        Me.GroupBoxPowerJet.TabStop = False
        Me.GroupBoxPowerJet.Text = "Power Jet"
        '
        'PowerJetOffTps
        '
        Me.PowerJetOffTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOffTps.Location = New System.Drawing.Point(172, 45)
        Me.PowerJetOffTps.Name = "PowerJetOffTps"
        Me.PowerJetOffTps.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOffTps.TabIndex = 157
        Me.PowerJetOffTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOffTps.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PowerJetOnRpm
        '
        Me.PowerJetOnRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOnRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOnRpm.Location = New System.Drawing.Point(6, 19)
        Me.PowerJetOnRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOnRpm.Name = "PowerJetOnRpm"
        Me.PowerJetOnRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOnRpm.TabIndex = 151
        Me.PowerJetOnRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOnRpm.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label165.Location = New System.Drawing.Point(233, 49)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(85, 13)
        Me.Label165.TabIndex = 156
        Me.Label165.Text = "'OFF' TPS [%]"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label168.Location = New System.Drawing.Point(67, 23)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(55, 13)
        Me.Label168.TabIndex = 147
        Me.Label168.Text = "'ON' rpm"
        '
        'PowerJetOnTps
        '
        Me.PowerJetOnTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOnTps.Location = New System.Drawing.Point(172, 19)
        Me.PowerJetOnTps.Name = "PowerJetOnTps"
        Me.PowerJetOnTps.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOnTps.TabIndex = 155
        Me.PowerJetOnTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label167.Location = New System.Drawing.Point(67, 49)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(60, 13)
        Me.Label167.TabIndex = 152
        Me.Label167.Text = "'OFF' rpm"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label166.Location = New System.Drawing.Point(233, 23)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(80, 13)
        Me.Label166.TabIndex = 154
        Me.Label166.Text = "'ON' TPS [%]"
        '
        'PowerJetOffRpm
        '
        Me.PowerJetOffRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOffRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Location = New System.Drawing.Point(6, 45)
        Me.PowerJetOffRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOffRpm.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Name = "PowerJetOffRpm"
        Me.PowerJetOffRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOffRpm.TabIndex = 153
        Me.PowerJetOffRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOffRpm.Value = New Decimal(New Integer() {7500, 0, 0, 0})
        '
        'SolOutputType
        '
        Me.SolOutputType.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SolOutputType.Controls.Add(Me.PowerJetEnable)
        Me.SolOutputType.Controls.Add(Me.DutySolenoidEnable)
        Me.SolOutputType.Location = New System.Drawing.Point(6, 19)
        Me.SolOutputType.Name = "SolOutputType"
        Me.SolOutputType.Size = New System.Drawing.Size(506, 64)
        Me.SolOutputType.TabIndex = 202
        Me.SolOutputType.TabStop = False
        Me.SolOutputType.Text = "Output Type"
        '
        'PowerJetEnable
        '
        Me.PowerJetEnable.AutoSize = True
        Me.PowerJetEnable.Location = New System.Drawing.Point(6, 19)
        Me.PowerJetEnable.Name = "PowerJetEnable"
        Me.PowerJetEnable.Size = New System.Drawing.Size(82, 17)
        Me.PowerJetEnable.TabIndex = 201
        Me.PowerJetEnable.Text = "Power Jet"
        Me.PowerJetEnable.UseVisualStyleBackColor = True
        '
        'DutySolenoidEnable
        '
        Me.DutySolenoidEnable.AutoSize = True
        Me.DutySolenoidEnable.Checked = True
        Me.DutySolenoidEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DutySolenoidEnable.Location = New System.Drawing.Point(6, 41)
        Me.DutySolenoidEnable.Name = "DutySolenoidEnable"
        Me.DutySolenoidEnable.Size = New System.Drawing.Size(105, 17)
        Me.DutySolenoidEnable.TabIndex = 200
        Me.DutySolenoidEnable.Text = "Duty Solenoid"
        Me.DutySolenoidEnable.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(76, 19)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(93, 13)
        Me.Label85.TabIndex = 233
        Me.Label85.Text = "Pulses per Rev"
        '
        'PulsesPerRev
        '
        Me.PulsesPerRev.Location = New System.Drawing.Point(15, 17)
        Me.PulsesPerRev.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.PulsesPerRev.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PulsesPerRev.Name = "PulsesPerRev"
        Me.PulsesPerRev.Size = New System.Drawing.Size(55, 20)
        Me.PulsesPerRev.TabIndex = 232
        Me.PulsesPerRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PulsesPerRev.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(76, 45)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 13)
        Me.Label83.TabIndex = 229
        Me.Label83.Text = "Rev Limit [rpm]"
        '
        'RevLimit
        '
        Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(15, 43)
        Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit.Minimum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(55, 20)
        Me.RevLimit.TabIndex = 226
        Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit.Value = New Decimal(New Integer() {12500, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label87.Location = New System.Drawing.Point(76, 71)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(97, 13)
        Me.Label87.TabIndex = 224
        Me.Label87.Text = "Shift Light [rpm]"
        '
        'ShiftLight
        '
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(15, 69)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(55, 20)
        Me.ShiftLight.TabIndex = 223
        Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftLight.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox30.Controls.Add(Me.ButtonCalibrateTpsClose)
        Me.GroupBox30.Controls.Add(Me.TpsClose)
        Me.GroupBox30.Controls.Add(Me.Label371)
        Me.GroupBox30.Controls.Add(Me.ButtonCalibrateTpsOpen)
        Me.GroupBox30.Controls.Add(Me.TpsOpen)
        Me.GroupBox30.Controls.Add(Me.Label370)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(6, 101)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(308, 75)
        Me.GroupBox30.TabIndex = 222
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Throttle Position Sensor"
        '
        'ButtonCalibrateTpsClose
        '
        Me.ButtonCalibrateTpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsClose.Location = New System.Drawing.Point(9, 19)
        Me.ButtonCalibrateTpsClose.Name = "ButtonCalibrateTpsClose"
        Me.ButtonCalibrateTpsClose.Size = New System.Drawing.Size(60, 20)
        Me.ButtonCalibrateTpsClose.TabIndex = 198
        Me.ButtonCalibrateTpsClose.Text = "Calibrate"
        Me.ButtonCalibrateTpsClose.UseVisualStyleBackColor = True
        '
        'TpsClose
        '
        Me.TpsClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsClose.Location = New System.Drawing.Point(75, 19)
        Me.TpsClose.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsClose.Name = "TpsClose"
        Me.TpsClose.Size = New System.Drawing.Size(55, 20)
        Me.TpsClose.TabIndex = 194
        Me.TpsClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsClose.Value = New Decimal(New Integer() {162, 0, 0, 0})
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label371.Location = New System.Drawing.Point(136, 21)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(100, 13)
        Me.Label371.TabIndex = 195
        Me.Label371.Text = "TPS closed (0%)"
        '
        'ButtonCalibrateTpsOpen
        '
        Me.ButtonCalibrateTpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonCalibrateTpsOpen.Location = New System.Drawing.Point(9, 45)
        Me.ButtonCalibrateTpsOpen.Name = "ButtonCalibrateTpsOpen"
        Me.ButtonCalibrateTpsOpen.Size = New System.Drawing.Size(60, 20)
        Me.ButtonCalibrateTpsOpen.TabIndex = 199
        Me.ButtonCalibrateTpsOpen.Text = "Calibrate"
        Me.ButtonCalibrateTpsOpen.UseVisualStyleBackColor = True
        '
        'TpsOpen
        '
        Me.TpsOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsOpen.Location = New System.Drawing.Point(75, 45)
        Me.TpsOpen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TpsOpen.Name = "TpsOpen"
        Me.TpsOpen.Size = New System.Drawing.Size(55, 20)
        Me.TpsOpen.TabIndex = 196
        Me.TpsOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TpsOpen.Value = New Decimal(New Integer() {732, 0, 0, 0})
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label370.Location = New System.Drawing.Point(136, 47)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(119, 13)
        Me.Label370.TabIndex = 197
        Me.Label370.Text = "TPS opened (100%)"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox17.Controls.Add(Me.SmartShift)
        Me.GroupBox17.Controls.Add(Me.ShiftKillTime)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(6, 182)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(308, 85)
        Me.GroupBox17.TabIndex = 222
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Quick Shift"
        '
        'SmartShift
        '
        Me.SmartShift.AutoSize = True
        Me.SmartShift.Checked = True
        Me.SmartShift.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SmartShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SmartShift.Location = New System.Drawing.Point(9, 28)
        Me.SmartShift.Name = "SmartShift"
        Me.SmartShift.Size = New System.Drawing.Size(88, 17)
        Me.SmartShift.TabIndex = 189
        Me.SmartShift.Text = "Smart Shift"
        Me.SmartShift.UseVisualStyleBackColor = True
        '
        'ShiftKillTime
        '
        Me.ShiftKillTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ShiftKillTime.Location = New System.Drawing.Point(9, 51)
        Me.ShiftKillTime.Name = "ShiftKillTime"
        Me.ShiftKillTime.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTime.TabIndex = 151
        Me.ShiftKillTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftKillTime.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label88.Location = New System.Drawing.Point(70, 55)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(82, 13)
        Me.Label88.TabIndex = 147
        Me.Label88.Text = "Kill Time [ms]"
        '
        'TextBoxFTconnect
        '
        Me.TextBoxFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxFTconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxFTconnect.Name = "TextBoxFTconnect"
        Me.TextBoxFTconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTconnect.TabIndex = 21
        Me.TextBoxFTconnect.Text = "not connected"
        Me.TextBoxFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'TextBoxAVRconnect
        '
        Me.TextBoxAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxAVRconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxAVRconnect.Name = "TextBoxAVRconnect"
        Me.TextBoxAVRconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAVRconnect.TabIndex = 21
        Me.TextBoxAVRconnect.Text = "not connected"
        Me.TextBoxAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(146, 31)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
    End Sub

End Class
