Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.IgnAnglePoint13Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(687, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "Point 13"
        '
        'IgnRpmPoint13Map1
        '
        Me.IgnRpmPoint13Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Location = New System.Drawing.Point(690, 61)
        Me.IgnRpmPoint13Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint13Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Name = "IgnRpmPoint13Map1"
        Me.IgnRpmPoint13Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint13Map1.TabIndex = 243
        Me.IgnRpmPoint13Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint13Map1.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'IgnAnglePoint12Map1
        '
        Me.IgnAnglePoint12Map1.DecimalPlaces = 1
        Me.IgnAnglePoint12Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint12Map1.Location = New System.Drawing.Point(633, 87)
        Me.IgnAnglePoint12Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint12Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint12Map1.Name = "IgnAnglePoint12Map1"
        Me.IgnAnglePoint12Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint12Map1.TabIndex = 242
        Me.IgnAnglePoint12Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint12Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(630, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "Point 12"
        '
        'IgnRpmPoint12Map1
        '
        Me.IgnRpmPoint12Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Location = New System.Drawing.Point(633, 61)
        Me.IgnRpmPoint12Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint12Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Name = "IgnRpmPoint12Map1"
        Me.IgnRpmPoint12Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint12Map1.TabIndex = 240
        Me.IgnRpmPoint12Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint12Map1.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'IgnAnglePoint11Map1
        '
        Me.IgnAnglePoint11Map1.DecimalPlaces = 1
        Me.IgnAnglePoint11Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint11Map1.Location = New System.Drawing.Point(576, 87)
        Me.IgnAnglePoint11Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint11Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint11Map1.Name = "IgnAnglePoint11Map1"
        Me.IgnAnglePoint11Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint11Map1.TabIndex = 239
        Me.IgnAnglePoint11Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint11Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(573, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "Point 11"
        '
        'IgnRpmPoint11Map1
        '
        Me.IgnRpmPoint11Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Location = New System.Drawing.Point(576, 61)
        Me.IgnRpmPoint11Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint11Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Name = "IgnRpmPoint11Map1"
        Me.IgnRpmPoint11Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint11Map1.TabIndex = 237
        Me.IgnRpmPoint11Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint11Map1.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label199.Location = New System.Drawing.Point(245, 24)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 13)
        Me.Label199.TabIndex = 236
        Me.Label199.Text = "deg"
        '
        'IgnAnglePoint10Map1
        '
        Me.IgnAnglePoint10Map1.DecimalPlaces = 1
        Me.IgnAnglePoint10Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint10Map1.Location = New System.Drawing.Point(519, 87)
        Me.IgnAnglePoint10Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint10Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint10Map1.Name = "IgnAnglePoint10Map1"
        Me.IgnAnglePoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint10Map1.TabIndex = 135
        Me.IgnAnglePoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint10Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'ButtonMinusIgn1
        '
        Me.ButtonMinusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn1.Location = New System.Drawing.Point(219, 22)
        Me.ButtonMinusIgn1.Name = "ButtonMinusIgn1"
        Me.ButtonMinusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn1.TabIndex = 235
        Me.ButtonMinusIgn1.Text = "-"
        Me.ButtonMinusIgn1.UseVisualStyleBackColor = True
        '
        'NrIgnPoints1
        '
        Me.NrIgnPoints1.Location = New System.Drawing.Point(6, 22)
        Me.NrIgnPoints1.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NrIgnPoints1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints1.Name = "NrIgnPoints1"
        Me.NrIgnPoints1.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints1.TabIndex = 72
        Me.NrIgnPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints1.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'ButtonPlusIgn1
        '
        Me.ButtonPlusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn1.Location = New System.Drawing.Point(193, 22)
        Me.ButtonPlusIgn1.Name = "ButtonPlusIgn1"
        Me.ButtonPlusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn1.TabIndex = 234
        Me.ButtonPlusIgn1.Text = "+"
        Me.ButtonPlusIgn1.UseVisualStyleBackColor = True
        '
        'IgnAnglePoint9Map1
        '
        Me.IgnAnglePoint9Map1.DecimalPlaces = 1
        Me.IgnAnglePoint9Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint9Map1.Location = New System.Drawing.Point(462, 87)
        Me.IgnAnglePoint9Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint9Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint9Map1.Name = "IgnAnglePoint9Map1"
        Me.IgnAnglePoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint9Map1.TabIndex = 134
        Me.IgnAnglePoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint9Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(67, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "Nr. of Points"
        '
        'IgnAnglePoint8Map1
        '
        Me.IgnAnglePoint8Map1.DecimalPlaces = 1
        Me.IgnAnglePoint8Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint8Map1.Location = New System.Drawing.Point(405, 87)
        Me.IgnAnglePoint8Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint8Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint8Map1.Name = "IgnAnglePoint8Map1"
        Me.IgnAnglePoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint8Map1.TabIndex = 133
        Me.IgnAnglePoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint8Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint6Map1
        '
        Me.IgnRpmPoint6Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Location = New System.Drawing.Point(291, 61)
        Me.IgnRpmPoint6Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint6Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Name = "IgnRpmPoint6Map1"
        Me.IgnRpmPoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint6Map1.TabIndex = 111
        Me.IgnRpmPoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint6Map1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'IgnAnglePoint7Map1
        '
        Me.IgnAnglePoint7Map1.DecimalPlaces = 1
        Me.IgnAnglePoint7Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint7Map1.Location = New System.Drawing.Point(348, 87)
        Me.IgnAnglePoint7Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint7Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint7Map1.Name = "IgnAnglePoint7Map1"
        Me.IgnAnglePoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint7Map1.TabIndex = 132
        Me.IgnAnglePoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint7Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(920, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "RPM"
        '
        'IgnAnglePoint6Map1
        '
        Me.IgnAnglePoint6Map1.DecimalPlaces = 1
        Me.IgnAnglePoint6Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint6Map1.Location = New System.Drawing.Point(291, 87)
        Me.IgnAnglePoint6Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint6Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint6Map1.Name = "IgnAnglePoint6Map1"
        Me.IgnAnglePoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint6Map1.TabIndex = 131
        Me.IgnAnglePoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint6Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(920, 89)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "deg"
        '
        'IgnAnglePoint5Map1
        '
        Me.IgnAnglePoint5Map1.DecimalPlaces = 1
        Me.IgnAnglePoint5Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint5Map1.Location = New System.Drawing.Point(234, 87)
        Me.IgnAnglePoint5Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint5Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint5Map1.Name = "IgnAnglePoint5Map1"
        Me.IgnAnglePoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint5Map1.TabIndex = 130
        Me.IgnAnglePoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint5Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint1Map1
        '
        Me.IgnRpmPoint1Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Location = New System.Drawing.Point(6, 61)
        Me.IgnRpmPoint1Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint1Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Name = "IgnRpmPoint1Map1"
        Me.IgnRpmPoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint1Map1.TabIndex = 106
        Me.IgnRpmPoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint1Map1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'IgnAnglePoint4Map1
        '
        Me.IgnAnglePoint4Map1.DecimalPlaces = 1
        Me.IgnAnglePoint4Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint4Map1.Location = New System.Drawing.Point(177, 87)
        Me.IgnAnglePoint4Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint4Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint4Map1.Name = "IgnAnglePoint4Map1"
        Me.IgnAnglePoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint4Map1.TabIndex = 129
        Me.IgnAnglePoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint4Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint2Map1
        '
        Me.IgnRpmPoint2Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Location = New System.Drawing.Point(63, 61)
        Me.IgnRpmPoint2Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint2Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Name = "IgnRpmPoint2Map1"
        Me.IgnRpmPoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint2Map1.TabIndex = 107
        Me.IgnRpmPoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint2Map1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'IgnAnglePoint3Map1
        '
        Me.IgnAnglePoint3Map1.DecimalPlaces = 1
        Me.IgnAnglePoint3Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint3Map1.Location = New System.Drawing.Point(120, 87)
        Me.IgnAnglePoint3Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint3Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint3Map1.Name = "IgnAnglePoint3Map1"
        Me.IgnAnglePoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint3Map1.TabIndex = 128
        Me.IgnAnglePoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint3Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint3Map1
        '
        Me.IgnRpmPoint3Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Location = New System.Drawing.Point(120, 61)
        Me.IgnRpmPoint3Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint3Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Name = "IgnRpmPoint3Map1"
        Me.IgnRpmPoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint3Map1.TabIndex = 108
        Me.IgnRpmPoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint3Map1.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'IgnAnglePoint2Map1
        '
        Me.IgnAnglePoint2Map1.DecimalPlaces = 1
        Me.IgnAnglePoint2Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint2Map1.Location = New System.Drawing.Point(63, 87)
        Me.IgnAnglePoint2Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint2Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint2Map1.Name = "IgnAnglePoint2Map1"
        Me.IgnAnglePoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint2Map1.TabIndex = 127
        Me.IgnAnglePoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint2Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint4Map1
        '
        Me.IgnRpmPoint4Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Location = New System.Drawing.Point(177, 61)
        Me.IgnRpmPoint4Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint4Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Name = "IgnRpmPoint4Map1"
        Me.IgnRpmPoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint4Map1.TabIndex = 109
        Me.IgnRpmPoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint4Map1.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'IgnAnglePoint1Map1
        '
        Me.IgnAnglePoint1Map1.DecimalPlaces = 1
        Me.IgnAnglePoint1Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint1Map1.Location = New System.Drawing.Point(6, 87)
        Me.IgnAnglePoint1Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint1Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint1Map1.Name = "IgnAnglePoint1Map1"
        Me.IgnAnglePoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint1Map1.TabIndex = 126
        Me.IgnAnglePoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint1Map1.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'IgnRpmPoint5Map1
        '
        Me.IgnRpmPoint5Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Location = New System.Drawing.Point(234, 61)
        Me.IgnRpmPoint5Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint5Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Name = "IgnRpmPoint5Map1"
        Me.IgnRpmPoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint5Map1.TabIndex = 110
        Me.IgnRpmPoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint5Map1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(516, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Point 10"
        '
        'IgnRpmPoint7Map1
        '
        Me.IgnRpmPoint7Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Location = New System.Drawing.Point(348, 61)
        Me.IgnRpmPoint7Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint7Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Name = "IgnRpmPoint7Map1"
        Me.IgnRpmPoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint7Map1.TabIndex = 112
        Me.IgnRpmPoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint7Map1.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(459, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Point 9"
        '
        'IgnRpmPoint8Map1
        '
        Me.IgnRpmPoint8Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Location = New System.Drawing.Point(405, 61)
        Me.IgnRpmPoint8Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint8Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Name = "IgnRpmPoint8Map1"
        Me.IgnRpmPoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map1.TabIndex = 113
        Me.IgnRpmPoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map1.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(402, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Point 8"
        '
        'IgnRpmPoint9Map1
        '
        Me.IgnRpmPoint9Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Location = New System.Drawing.Point(462, 61)
        Me.IgnRpmPoint9Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint9Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Name = "IgnRpmPoint9Map1"
        Me.IgnRpmPoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map1.TabIndex = 114
        Me.IgnRpmPoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(345, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Point 7"
        '
        'IgnRpmPoint10Map1
        '
        Me.IgnRpmPoint10Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Location = New System.Drawing.Point(519, 61)
        Me.IgnRpmPoint10Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint10Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Name = "IgnRpmPoint10Map1"
        Me.IgnRpmPoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map1.TabIndex = 115
        Me.IgnRpmPoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map1.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(288, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Point 6"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Point 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(233, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Point 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(60, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "Point 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(174, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "Point 4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(117, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "Point 3"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(972, 557)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Compensation Curve"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint1)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCompensation)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint15)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint14)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint13)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint12)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint11)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint2)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint9)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint3)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint8)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint4)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint5)
        Me.GroupBox1.Controls.Add(Me.CompAnglePoint6)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(960, 149)
        Me.GroupBox1.TabIndex = 356
        Me.GroupBox1.TabStop = False
        '
        'CompAnglePoint1
        '
        Me.CompAnglePoint1.DecimalPlaces = 1
        Me.CompAnglePoint1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint1.Location = New System.Drawing.Point(13, 114)
        Me.CompAnglePoint1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint1.Name = "CompAnglePoint1"
        Me.CompAnglePoint1.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint1.TabIndex = 329
        Me.CompAnglePoint1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(10, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(163, 13)
        Me.Label41.TabIndex = 355
        Me.Label41.Text = "Preset Compensation Curve"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(124, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 13)
        Me.Label58.TabIndex = 321
        Me.Label58.Text = "Point 3"
        '
        'ComboBoxCompensation
        '
        Me.ComboBoxCompensation.FormattingEnabled = True
        Me.ComboBoxCompensation.Items.AddRange(New Object() {"custom", "PVL 1419", "PVL 1424", "PVL 1443"})
        Me.ComboBoxCompensation.Location = New System.Drawing.Point(15, 33)
        Me.ComboBoxCompensation.Name = "ComboBoxCompensation"
        Me.ComboBoxCompensation.Size = New System.Drawing.Size(158, 21)
        Me.ComboBoxCompensation.TabIndex = 354
        Me.ComboBoxCompensation.Text = "custom"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(181, 72)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 13)
        Me.Label57.TabIndex = 322
        Me.Label57.Text = "Point 4"
        '
        'CompAnglePoint15
        '
        Me.CompAnglePoint15.DecimalPlaces = 1
        Me.CompAnglePoint15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint15.Location = New System.Drawing.Point(811, 114)
        Me.CompAnglePoint15.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint15.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint15.Name = "CompAnglePoint15"
        Me.CompAnglePoint15.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint15.TabIndex = 353
        Me.CompAnglePoint15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(67, 72)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 13)
        Me.Label56.TabIndex = 320
        Me.Label56.Text = "Point 2"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(808, 72)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 13)
        Me.Label42.TabIndex = 352
        Me.Label42.Text = "Point 15"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(240, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 323
        Me.Label55.Text = "Point 5"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(811, 88)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown1.TabIndex = 351
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 72)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 13)
        Me.Label54.TabIndex = 319
        Me.Label54.Text = "Point 1"
        '
        'CompAnglePoint14
        '
        Me.CompAnglePoint14.DecimalPlaces = 1
        Me.CompAnglePoint14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint14.Location = New System.Drawing.Point(754, 114)
    End Sub

End Class
