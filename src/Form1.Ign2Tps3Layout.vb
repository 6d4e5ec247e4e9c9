Imports System.IO.Ports
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'Ign2Tps3Angle18
        '
        Me.Ign2Tps3Angle18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm18
        '
        Me.Ign2Tps3Rpm18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm18.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm18.Location = New System.Drawing.Point(975, 27)
        Me.Ign2Tps3Rpm18.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm18.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm18.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm18.Name = "Ign2Tps3Rpm18"
        Me.Ign2Tps3Rpm18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm18.TabIndex = 265
        Me.Ign2Tps3Rpm18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm18.Value = New Decimal(New Integer() {13600, 0, 0, 0})
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label138.Location = New System.Drawing.Point(972, 14)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(46, 13)
        Me.Label138.TabIndex = 264
        Me.Label138.Text = "Point 18"
        '
        'Ign2Tps3Angle17
        '
        Me.Ign2Tps3Angle17.DecimalPlaces = 1
        Me.Ign2Tps3Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle17.Location = New System.Drawing.Point(918, 48)
        Me.Ign2Tps3Angle17.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle17.Name = "Ign2Tps3Angle17"
        Me.Ign2Tps3Angle17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle17.TabIndex = 263
        Me.Ign2Tps3Angle17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm17
        '
        Me.Ign2Tps3Rpm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm17.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm17.Location = New System.Drawing.Point(918, 27)
        Me.Ign2Tps3Rpm17.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm17.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm17.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm17.Name = "Ign2Tps3Rpm17"
        Me.Ign2Tps3Rpm17.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm17.TabIndex = 262
        Me.Ign2Tps3Rpm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm17.Value = New Decimal(New Integer() {13500, 0, 0, 0})
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label139.Location = New System.Drawing.Point(915, 14)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(46, 13)
        Me.Label139.TabIndex = 261
        Me.Label139.Text = "Point 17"
        '
        'Ign2Tps3Angle16
        '
        Me.Ign2Tps3Angle16.DecimalPlaces = 1
        Me.Ign2Tps3Angle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle16.Location = New System.Drawing.Point(861, 48)
        Me.Ign2Tps3Angle16.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle16.Name = "Ign2Tps3Angle16"
        Me.Ign2Tps3Angle16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle16.TabIndex = 260
        Me.Ign2Tps3Angle16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm16
        '
        Me.Ign2Tps3Rpm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm16.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm16.Location = New System.Drawing.Point(861, 27)
        Me.Ign2Tps3Rpm16.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm16.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm16.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm16.Name = "Ign2Tps3Rpm16"
        Me.Ign2Tps3Rpm16.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm16.TabIndex = 259
        Me.Ign2Tps3Rpm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm16.Value = New Decimal(New Integer() {13400, 0, 0, 0})
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label140.Location = New System.Drawing.Point(858, 14)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(46, 13)
        Me.Label140.TabIndex = 258
        Me.Label140.Text = "Point 16"
        '
        'Ign2Tps3Angle15
        '
        Me.Ign2Tps3Angle15.DecimalPlaces = 1
        Me.Ign2Tps3Angle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle15.Location = New System.Drawing.Point(804, 48)
        Me.Ign2Tps3Angle15.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle15.Name = "Ign2Tps3Angle15"
        Me.Ign2Tps3Angle15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle15.TabIndex = 257
        Me.Ign2Tps3Angle15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm15
        '
        Me.Ign2Tps3Rpm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm15.Location = New System.Drawing.Point(804, 27)
        Me.Ign2Tps3Rpm15.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm15.Name = "Ign2Tps3Rpm15"
        Me.Ign2Tps3Rpm15.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm15.TabIndex = 256
        Me.Ign2Tps3Rpm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm15.Value = New Decimal(New Integer() {13300, 0, 0, 0})
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label141.Location = New System.Drawing.Point(801, 14)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(46, 13)
        Me.Label141.TabIndex = 255
        Me.Label141.Text = "Point 15"
        '
        'Ign2Tps3Angle14
        '
        Me.Ign2Tps3Angle14.DecimalPlaces = 1
        Me.Ign2Tps3Angle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle14.Location = New System.Drawing.Point(747, 48)
        Me.Ign2Tps3Angle14.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle14.Name = "Ign2Tps3Angle14"
        Me.Ign2Tps3Angle14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle14.TabIndex = 254
        Me.Ign2Tps3Angle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm14
        '
        Me.Ign2Tps3Rpm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm14.Location = New System.Drawing.Point(747, 27)
        Me.Ign2Tps3Rpm14.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm14.Name = "Ign2Tps3Rpm14"
        Me.Ign2Tps3Rpm14.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm14.TabIndex = 253
        Me.Ign2Tps3Rpm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm14.Value = New Decimal(New Integer() {13200, 0, 0, 0})
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label142.Location = New System.Drawing.Point(744, 14)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(46, 13)
        Me.Label142.TabIndex = 252
        Me.Label142.Text = "Point 14"
        '
        'Ign2Tps3Angle13
        '
        Me.Ign2Tps3Angle13.DecimalPlaces = 1
        Me.Ign2Tps3Angle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle13.Location = New System.Drawing.Point(690, 48)
        Me.Ign2Tps3Angle13.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle13.Name = "Ign2Tps3Angle13"
        Me.Ign2Tps3Angle13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle13.TabIndex = 251
        Me.Ign2Tps3Angle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm13
        '
        Me.Ign2Tps3Rpm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm13.Location = New System.Drawing.Point(690, 27)
        Me.Ign2Tps3Rpm13.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm13.Name = "Ign2Tps3Rpm13"
        Me.Ign2Tps3Rpm13.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm13.TabIndex = 250
        Me.Ign2Tps3Rpm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm13.Value = New Decimal(New Integer() {13100, 0, 0, 0})
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label143.Location = New System.Drawing.Point(687, 14)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(46, 13)
        Me.Label143.TabIndex = 249
        Me.Label143.Text = "Point 13"
        '
        'Ign2Tps3Angle12
        '
        Me.Ign2Tps3Angle12.DecimalPlaces = 1
        Me.Ign2Tps3Angle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle12.Location = New System.Drawing.Point(633, 48)
        Me.Ign2Tps3Angle12.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle12.Name = "Ign2Tps3Angle12"
        Me.Ign2Tps3Angle12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle12.TabIndex = 224
        Me.Ign2Tps3Angle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle11
        '
        Me.Ign2Tps3Angle11.DecimalPlaces = 1
        Me.Ign2Tps3Angle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle11.Location = New System.Drawing.Point(576, 48)
        Me.Ign2Tps3Angle11.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle11.Name = "Ign2Tps3Angle11"
        Me.Ign2Tps3Angle11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle11.TabIndex = 223
        Me.Ign2Tps3Angle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle11.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle10
        '
        Me.Ign2Tps3Angle10.DecimalPlaces = 1
        Me.Ign2Tps3Angle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle10.Location = New System.Drawing.Point(519, 48)
        Me.Ign2Tps3Angle10.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle10.Name = "Ign2Tps3Angle10"
        Me.Ign2Tps3Angle10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle10.TabIndex = 222
        Me.Ign2Tps3Angle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle10.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle9
        '
        Me.Ign2Tps3Angle9.DecimalPlaces = 1
        Me.Ign2Tps3Angle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle9.Location = New System.Drawing.Point(462, 48)
        Me.Ign2Tps3Angle9.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle9.Name = "Ign2Tps3Angle9"
        Me.Ign2Tps3Angle9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle9.TabIndex = 221
        Me.Ign2Tps3Angle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle8
        '
        Me.Ign2Tps3Angle8.DecimalPlaces = 1
        Me.Ign2Tps3Angle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle8.Location = New System.Drawing.Point(405, 48)
        Me.Ign2Tps3Angle8.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle8.Name = "Ign2Tps3Angle8"
        Me.Ign2Tps3Angle8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle8.TabIndex = 220
        Me.Ign2Tps3Angle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle8.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle7
        '
        Me.Ign2Tps3Angle7.DecimalPlaces = 1
        Me.Ign2Tps3Angle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle7.Location = New System.Drawing.Point(348, 48)
        Me.Ign2Tps3Angle7.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle7.Name = "Ign2Tps3Angle7"
        Me.Ign2Tps3Angle7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle7.TabIndex = 219
        Me.Ign2Tps3Angle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle7.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle6
        '
        Me.Ign2Tps3Angle6.DecimalPlaces = 1
        Me.Ign2Tps3Angle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle6.Location = New System.Drawing.Point(291, 48)
        Me.Ign2Tps3Angle6.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle6.Name = "Ign2Tps3Angle6"
        Me.Ign2Tps3Angle6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle6.TabIndex = 218
        Me.Ign2Tps3Angle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle5
        '
        Me.Ign2Tps3Angle5.DecimalPlaces = 1
        Me.Ign2Tps3Angle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle5.Location = New System.Drawing.Point(234, 48)
        Me.Ign2Tps3Angle5.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle5.Name = "Ign2Tps3Angle5"
        Me.Ign2Tps3Angle5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle5.TabIndex = 217
        Me.Ign2Tps3Angle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle4
        '
        Me.Ign2Tps3Angle4.DecimalPlaces = 1
        Me.Ign2Tps3Angle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle4.Location = New System.Drawing.Point(177, 48)
        Me.Ign2Tps3Angle4.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle4.Name = "Ign2Tps3Angle4"
        Me.Ign2Tps3Angle4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle4.TabIndex = 216
        Me.Ign2Tps3Angle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle3
        '
        Me.Ign2Tps3Angle3.DecimalPlaces = 1
        Me.Ign2Tps3Angle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle3.Location = New System.Drawing.Point(120, 48)
        Me.Ign2Tps3Angle3.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle3.Name = "Ign2Tps3Angle3"
        Me.Ign2Tps3Angle3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle3.TabIndex = 215
        Me.Ign2Tps3Angle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Angle2
        '
        Me.Ign2Tps3Angle2.DecimalPlaces = 1
        Me.Ign2Tps3Angle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle2.Location = New System.Drawing.Point(63, 48)
        Me.Ign2Tps3Angle2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle2.Name = "Ign2Tps3Angle2"
        Me.Ign2Tps3Angle2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle2.TabIndex = 214
        Me.Ign2Tps3Angle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm12
        '
        Me.Ign2Tps3Rpm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm12.Location = New System.Drawing.Point(633, 27)
        Me.Ign2Tps3Rpm12.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm12.Name = "Ign2Tps3Rpm12"
        Me.Ign2Tps3Rpm12.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm12.TabIndex = 213
        Me.Ign2Tps3Rpm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm12.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Ign2Tps3Rpm11
        '
        Me.Ign2Tps3Rpm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm11.Location = New System.Drawing.Point(576, 27)
        Me.Ign2Tps3Rpm11.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm11.Name = "Ign2Tps3Rpm11"
        Me.Ign2Tps3Rpm11.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm11.TabIndex = 212
        Me.Ign2Tps3Rpm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm11.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'Ign2Tps3Rpm10
        '
        Me.Ign2Tps3Rpm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm10.Location = New System.Drawing.Point(519, 27)
        Me.Ign2Tps3Rpm10.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm10.Name = "Ign2Tps3Rpm10"
        Me.Ign2Tps3Rpm10.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm10.TabIndex = 211
        Me.Ign2Tps3Rpm10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm10.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'Ign2Tps3Rpm9
        '
        Me.Ign2Tps3Rpm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm9.Location = New System.Drawing.Point(462, 27)
        Me.Ign2Tps3Rpm9.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm9.Name = "Ign2Tps3Rpm9"
        Me.Ign2Tps3Rpm9.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm9.TabIndex = 210
        Me.Ign2Tps3Rpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm9.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Ign2Tps3Rpm8
        '
        Me.Ign2Tps3Rpm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm8.Location = New System.Drawing.Point(405, 27)
        Me.Ign2Tps3Rpm8.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm8.Name = "Ign2Tps3Rpm8"
        Me.Ign2Tps3Rpm8.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm8.TabIndex = 209
        Me.Ign2Tps3Rpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm8.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Ign2Tps3Rpm7
        '
        Me.Ign2Tps3Rpm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm7.Location = New System.Drawing.Point(348, 27)
        Me.Ign2Tps3Rpm7.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm7.Name = "Ign2Tps3Rpm7"
        Me.Ign2Tps3Rpm7.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm7.TabIndex = 208
        Me.Ign2Tps3Rpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm7.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Ign2Tps3Rpm6
        '
        Me.Ign2Tps3Rpm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm6.Location = New System.Drawing.Point(291, 27)
        Me.Ign2Tps3Rpm6.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm6.Name = "Ign2Tps3Rpm6"
        Me.Ign2Tps3Rpm6.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm6.TabIndex = 207
        Me.Ign2Tps3Rpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm6.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Ign2Tps3Rpm5
        '
        Me.Ign2Tps3Rpm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm5.Location = New System.Drawing.Point(234, 27)
        Me.Ign2Tps3Rpm5.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm5.Name = "Ign2Tps3Rpm5"
        Me.Ign2Tps3Rpm5.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm5.TabIndex = 206
        Me.Ign2Tps3Rpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm5.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Ign2Tps3Rpm4
        '
        Me.Ign2Tps3Rpm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm4.Location = New System.Drawing.Point(177, 27)
        Me.Ign2Tps3Rpm4.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm4.Name = "Ign2Tps3Rpm4"
        Me.Ign2Tps3Rpm4.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm4.TabIndex = 205
        Me.Ign2Tps3Rpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Ign2Tps3Rpm3
        '
        Me.Ign2Tps3Rpm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm3.Location = New System.Drawing.Point(120, 27)
        Me.Ign2Tps3Rpm3.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm3.Name = "Ign2Tps3Rpm3"
        Me.Ign2Tps3Rpm3.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm3.TabIndex = 204
        Me.Ign2Tps3Rpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Ign2Tps3Rpm2
        '
        Me.Ign2Tps3Rpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm2.Location = New System.Drawing.Point(63, 27)
        Me.Ign2Tps3Rpm2.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm2.Name = "Ign2Tps3Rpm2"
        Me.Ign2Tps3Rpm2.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm2.TabIndex = 203
        Me.Ign2Tps3Rpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(630, 14)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 13)
        Me.Label28.TabIndex = 202
        Me.Label28.Text = "Point 12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(573, 14)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 201
        Me.Label29.Text = "Point 11"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(517, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 200
        Me.Label30.Text = "Point 10"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(459, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 199
        Me.Label31.Text = "Point 9"
        '
        'Ign2Tps3Rpm1
        '
        Me.Ign2Tps3Rpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm1.Location = New System.Drawing.Point(6, 27)
        Me.Ign2Tps3Rpm1.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm1.Name = "Ign2Tps3Rpm1"
        Me.Ign2Tps3Rpm1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm1.TabIndex = 170
        Me.Ign2Tps3Rpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Ign2Tps3Angle1
        '
        Me.Ign2Tps3Angle1.DecimalPlaces = 1
        Me.Ign2Tps3Angle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle1.Location = New System.Drawing.Point(6, 48)
        Me.Ign2Tps3Angle1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle1.Name = "Ign2Tps3Angle1"
        Me.Ign2Tps3Angle1.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle1.TabIndex = 186
        Me.Ign2Tps3Angle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
    End Sub

#End Region

End Class
