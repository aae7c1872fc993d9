Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'IgnAnglePoint12Map2
        '
        Me.IgnAnglePoint12Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint12Map2.TabIndex = 245
        Me.IgnAnglePoint12Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint12Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(630, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 244
        Me.Label8.Text = "Point 12"
        '
        'IgnRpmPoint12Map2
        '
        Me.IgnRpmPoint12Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Location = New System.Drawing.Point(633, 61)
        Me.IgnRpmPoint12Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint12Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Name = "IgnRpmPoint12Map2"
        Me.IgnRpmPoint12Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint12Map2.TabIndex = 243
        Me.IgnRpmPoint12Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint12Map2.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'IgnAnglePoint11Map2
        '
        Me.IgnAnglePoint11Map2.DecimalPlaces = 1
        Me.IgnAnglePoint11Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint11Map2.Location = New System.Drawing.Point(576, 87)
        Me.IgnAnglePoint11Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint11Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint11Map2.Name = "IgnAnglePoint11Map2"
        Me.IgnAnglePoint11Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint11Map2.TabIndex = 242
        Me.IgnAnglePoint11Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint11Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(573, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 241
        Me.Label7.Text = "Point 11"
        '
        'IgnRpmPoint11Map2
        '
        Me.IgnRpmPoint11Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Location = New System.Drawing.Point(576, 61)
        Me.IgnRpmPoint11Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint11Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Name = "IgnRpmPoint11Map2"
        Me.IgnRpmPoint11Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint11Map2.TabIndex = 240
        Me.IgnRpmPoint11Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint11Map2.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(245, 24)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(28, 13)
        Me.Label94.TabIndex = 239
        Me.Label94.Text = "deg"
        '
        'ButtonMinusIgn2
        '
        Me.ButtonMinusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn2.Location = New System.Drawing.Point(219, 22)
        Me.ButtonMinusIgn2.Name = "ButtonMinusIgn2"
        Me.ButtonMinusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn2.TabIndex = 238
        Me.ButtonMinusIgn2.Text = "-"
        Me.ButtonMinusIgn2.UseVisualStyleBackColor = True
        '
        'ButtonPlusIgn2
        '
        Me.ButtonPlusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn2.Location = New System.Drawing.Point(193, 22)
        Me.ButtonPlusIgn2.Name = "ButtonPlusIgn2"
        Me.ButtonPlusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn2.TabIndex = 237
        Me.ButtonPlusIgn2.Text = "+"
        Me.ButtonPlusIgn2.UseVisualStyleBackColor = True
        '
        'IgnAnglePoint10Map2
        '
        Me.IgnAnglePoint10Map2.DecimalPlaces = 1
        Me.IgnAnglePoint10Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint10Map2.Location = New System.Drawing.Point(519, 87)
        Me.IgnAnglePoint10Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint10Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint10Map2.Name = "IgnAnglePoint10Map2"
        Me.IgnAnglePoint10Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint10Map2.TabIndex = 146
        Me.IgnAnglePoint10Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint10Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint9Map2
        '
        Me.IgnAnglePoint9Map2.DecimalPlaces = 1
        Me.IgnAnglePoint9Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint9Map2.Location = New System.Drawing.Point(462, 87)
        Me.IgnAnglePoint9Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint9Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint9Map2.Name = "IgnAnglePoint9Map2"
        Me.IgnAnglePoint9Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint9Map2.TabIndex = 145
        Me.IgnAnglePoint9Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint9Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint8Map2
        '
        Me.IgnAnglePoint8Map2.DecimalPlaces = 1
        Me.IgnAnglePoint8Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint8Map2.Location = New System.Drawing.Point(405, 87)
        Me.IgnAnglePoint8Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint8Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint8Map2.Name = "IgnAnglePoint8Map2"
        Me.IgnAnglePoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint8Map2.TabIndex = 144
        Me.IgnAnglePoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint8Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint7Map2
        '
        Me.IgnAnglePoint7Map2.DecimalPlaces = 1
        Me.IgnAnglePoint7Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint7Map2.Location = New System.Drawing.Point(348, 87)
        Me.IgnAnglePoint7Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint7Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint7Map2.Name = "IgnAnglePoint7Map2"
        Me.IgnAnglePoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint7Map2.TabIndex = 143
        Me.IgnAnglePoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint7Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint6Map2
        '
        Me.IgnAnglePoint6Map2.DecimalPlaces = 1
        Me.IgnAnglePoint6Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint6Map2.Location = New System.Drawing.Point(291, 87)
        Me.IgnAnglePoint6Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint6Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint6Map2.Name = "IgnAnglePoint6Map2"
        Me.IgnAnglePoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint6Map2.TabIndex = 142
        Me.IgnAnglePoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint6Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(920, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 13)
        Me.Label29.TabIndex = 136
        Me.Label29.Text = "deg"
        '
        'IgnAnglePoint5Map2
        '
        Me.IgnAnglePoint5Map2.DecimalPlaces = 1
        Me.IgnAnglePoint5Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint5Map2.Location = New System.Drawing.Point(234, 87)
        Me.IgnAnglePoint5Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint5Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint5Map2.Name = "IgnAnglePoint5Map2"
        Me.IgnAnglePoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint5Map2.TabIndex = 141
        Me.IgnAnglePoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint5Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint4Map2
        '
        Me.IgnAnglePoint4Map2.DecimalPlaces = 1
        Me.IgnAnglePoint4Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint4Map2.Location = New System.Drawing.Point(177, 87)
        Me.IgnAnglePoint4Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint4Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint4Map2.Name = "IgnAnglePoint4Map2"
        Me.IgnAnglePoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint4Map2.TabIndex = 140
        Me.IgnAnglePoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint4Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint3Map2
        '
        Me.IgnAnglePoint3Map2.DecimalPlaces = 1
        Me.IgnAnglePoint3Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint3Map2.Location = New System.Drawing.Point(120, 87)
        Me.IgnAnglePoint3Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint3Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint3Map2.Name = "IgnAnglePoint3Map2"
        Me.IgnAnglePoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint3Map2.TabIndex = 139
        Me.IgnAnglePoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint3Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint2Map2
        '
        Me.IgnAnglePoint2Map2.DecimalPlaces = 1
        Me.IgnAnglePoint2Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint2Map2.Location = New System.Drawing.Point(63, 87)
        Me.IgnAnglePoint2Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint2Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint2Map2.Name = "IgnAnglePoint2Map2"
        Me.IgnAnglePoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint2Map2.TabIndex = 138
        Me.IgnAnglePoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint2Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint1Map2
        '
        Me.IgnAnglePoint1Map2.DecimalPlaces = 1
        Me.IgnAnglePoint1Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint1Map2.Location = New System.Drawing.Point(6, 87)
        Me.IgnAnglePoint1Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint1Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint1Map2.Name = "IgnAnglePoint1Map2"
        Me.IgnAnglePoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint1Map2.TabIndex = 137
        Me.IgnAnglePoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint1Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'NrIgnPoints2
        '
        Me.NrIgnPoints2.Location = New System.Drawing.Point(6, 22)
        Me.NrIgnPoints2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NrIgnPoints2.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints2.Name = "NrIgnPoints2"
        Me.NrIgnPoints2.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints2.TabIndex = 72
        Me.NrIgnPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints2.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(67, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 13)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "Nr. of Points"
        '
        'IgnRpmPoint6Map2
        '
        Me.IgnRpmPoint6Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Location = New System.Drawing.Point(291, 61)
        Me.IgnRpmPoint6Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint6Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Name = "IgnRpmPoint6Map2"
        Me.IgnRpmPoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint6Map2.TabIndex = 111
        Me.IgnRpmPoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint6Map2.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(920, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "RPM"
        '
        'IgnRpmPoint1Map2
        '
        Me.IgnRpmPoint1Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Location = New System.Drawing.Point(6, 61)
        Me.IgnRpmPoint1Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint1Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Name = "IgnRpmPoint1Map2"
        Me.IgnRpmPoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint1Map2.TabIndex = 106
        Me.IgnRpmPoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint1Map2.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'IgnRpmPoint2Map2
        '
        Me.IgnRpmPoint2Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Location = New System.Drawing.Point(63, 61)
        Me.IgnRpmPoint2Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint2Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Name = "IgnRpmPoint2Map2"
        Me.IgnRpmPoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint2Map2.TabIndex = 107
        Me.IgnRpmPoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint2Map2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'IgnRpmPoint3Map2
        '
        Me.IgnRpmPoint3Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Location = New System.Drawing.Point(120, 61)
        Me.IgnRpmPoint3Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint3Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Name = "IgnRpmPoint3Map2"
        Me.IgnRpmPoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint3Map2.TabIndex = 108
        Me.IgnRpmPoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint3Map2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'IgnRpmPoint4Map2
        '
        Me.IgnRpmPoint4Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Location = New System.Drawing.Point(177, 61)
        Me.IgnRpmPoint4Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint4Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Name = "IgnRpmPoint4Map2"
        Me.IgnRpmPoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint4Map2.TabIndex = 109
        Me.IgnRpmPoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint4Map2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'IgnRpmPoint5Map2
        '
        Me.IgnRpmPoint5Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Location = New System.Drawing.Point(234, 61)
        Me.IgnRpmPoint5Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint5Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Name = "IgnRpmPoint5Map2"
        Me.IgnRpmPoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint5Map2.TabIndex = 110
        Me.IgnRpmPoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint5Map2.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(516, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 125
        Me.Label30.Text = "Point 10"
        '
        'IgnRpmPoint7Map2
        '
        Me.IgnRpmPoint7Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Location = New System.Drawing.Point(348, 61)
        Me.IgnRpmPoint7Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint7Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Name = "IgnRpmPoint7Map2"
        Me.IgnRpmPoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint7Map2.TabIndex = 112
        Me.IgnRpmPoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint7Map2.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(459, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 124
        Me.Label31.Text = "Point 9"
        '
        'IgnRpmPoint8Map2
        '
        Me.IgnRpmPoint8Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Location = New System.Drawing.Point(405, 61)
        Me.IgnRpmPoint8Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint8Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Name = "IgnRpmPoint8Map2"
        Me.IgnRpmPoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map2.TabIndex = 113
        Me.IgnRpmPoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map2.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(402, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 123
        Me.Label32.Text = "Point 8"
        '
        'IgnRpmPoint9Map2
        '
        Me.IgnRpmPoint9Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Location = New System.Drawing.Point(462, 61)
        Me.IgnRpmPoint9Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint9Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Name = "IgnRpmPoint9Map2"
        Me.IgnRpmPoint9Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map2.TabIndex = 114
        Me.IgnRpmPoint9Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map2.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(345, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 122
        Me.Label33.Text = "Point 7"
        '
        'IgnRpmPoint10Map2
        '
        Me.IgnRpmPoint10Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Location = New System.Drawing.Point(519, 61)
        Me.IgnRpmPoint10Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint10Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Name = "IgnRpmPoint10Map2"
        Me.IgnRpmPoint10Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map2.TabIndex = 115
        Me.IgnRpmPoint10Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map2.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(288, 45)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 121
        Me.Label34.Text = "Point 6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 13)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "Point 1"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(231, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 13)
        Me.Label36.TabIndex = 120
        Me.Label36.Text = "Point 5"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(60, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 117
        Me.Label37.Text = "Point 2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(174, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 119
        Me.Label38.Text = "Point 4"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(117, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 118
        Me.Label39.Text = "Point 3"
        '
        'GroupBox_IgnMap1
        '
        Me.GroupBox_IgnMap1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint16Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label6)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint16Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint15Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label5)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint15Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint14Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label4)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint14Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint13Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label3)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint13Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint12Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label2)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint12Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint11Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint11Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label199)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint10Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.ButtonMinusIgn1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.NrIgnPoints1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.ButtonPlusIgn1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint9Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label13)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint8Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint6Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint7Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label26)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint6Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label25)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint5Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint1Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint4Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint2Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint3Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint3Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint2Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint4Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint1Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint5Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label15)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint7Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label16)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint8Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label17)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint9Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label18)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint10Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label19)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label24)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label20)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label23)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label21)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label22)
        Me.GroupBox_IgnMap1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_IgnMap1.Name = "GroupBox_IgnMap1"
        Me.GroupBox_IgnMap1.Size = New System.Drawing.Size(960, 120)
        Me.GroupBox_IgnMap1.TabIndex = 47
        Me.GroupBox_IgnMap1.TabStop = False
        Me.GroupBox_IgnMap1.Text = "Ignition Map #1"
        '
        'IgnAnglePoint16Map1
        '
        Me.IgnAnglePoint16Map1.DecimalPlaces = 1
        Me.IgnAnglePoint16Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint16Map1.Location = New System.Drawing.Point(861, 87)
        Me.IgnAnglePoint16Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint16Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint16Map1.Name = "IgnAnglePoint16Map1"
        Me.IgnAnglePoint16Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint16Map1.TabIndex = 254
        Me.IgnAnglePoint16Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint16Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(858, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "Point 16"
        '
        'IgnRpmPoint16Map1
        '
        Me.IgnRpmPoint16Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Location = New System.Drawing.Point(861, 61)
        Me.IgnRpmPoint16Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint16Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Name = "IgnRpmPoint16Map1"
        Me.IgnRpmPoint16Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint16Map1.TabIndex = 252
        Me.IgnRpmPoint16Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint16Map1.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'IgnAnglePoint15Map1
        '
        Me.IgnAnglePoint15Map1.DecimalPlaces = 1
        Me.IgnAnglePoint15Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint15Map1.Location = New System.Drawing.Point(804, 87)
        Me.IgnAnglePoint15Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint15Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint15Map1.Name = "IgnAnglePoint15Map1"
        Me.IgnAnglePoint15Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint15Map1.TabIndex = 251
        Me.IgnAnglePoint15Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint15Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(801, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 250
        Me.Label5.Text = "Point 15"
        '
        'IgnRpmPoint15Map1
        '
        Me.IgnRpmPoint15Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Location = New System.Drawing.Point(804, 61)
        Me.IgnRpmPoint15Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint15Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Name = "IgnRpmPoint15Map1"
        Me.IgnRpmPoint15Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint15Map1.TabIndex = 249
        Me.IgnRpmPoint15Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint15Map1.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'IgnAnglePoint14Map1
        '
        Me.IgnAnglePoint14Map1.DecimalPlaces = 1
        Me.IgnAnglePoint14Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint14Map1.Location = New System.Drawing.Point(747, 87)
        Me.IgnAnglePoint14Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint14Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint14Map1.Name = "IgnAnglePoint14Map1"
        Me.IgnAnglePoint14Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint14Map1.TabIndex = 248
        Me.IgnAnglePoint14Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint14Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(744, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 247
        Me.Label4.Text = "Point 14"
        '
        'IgnRpmPoint14Map1
        '
        Me.IgnRpmPoint14Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Location = New System.Drawing.Point(747, 61)
        Me.IgnRpmPoint14Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint14Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Name = "IgnRpmPoint14Map1"
        Me.IgnRpmPoint14Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint14Map1.TabIndex = 246
        Me.IgnRpmPoint14Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint14Map1.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'IgnAnglePoint13Map1
        '
        Me.IgnAnglePoint13Map1.DecimalPlaces = 1
        Me.IgnAnglePoint13Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint13Map1.Location = New System.Drawing.Point(690, 87)
        Me.IgnAnglePoint13Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint13Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint13Map1.Name = "IgnAnglePoint13Map1"
        Me.IgnAnglePoint13Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint13Map1.TabIndex = 245
        Me.IgnAnglePoint13Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
