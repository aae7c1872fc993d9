Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CompAnglePoint14
        '
        Me.CompAnglePoint14.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint14.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint14.Name = "CompAnglePoint14"
        Me.CompAnglePoint14.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint14.TabIndex = 350
        Me.CompAnglePoint14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(295, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 13)
        Me.Label53.TabIndex = 324
        Me.Label53.Text = "Point 6"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(751, 72)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 13)
        Me.Label43.TabIndex = 349
        Me.Label43.Text = "Point 14"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Enabled = False
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown15.Location = New System.Drawing.Point(526, 88)
        Me.NumericUpDown15.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.ReadOnly = True
        Me.NumericUpDown15.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown15.TabIndex = 318
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(754, 88)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown2.TabIndex = 348
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {18000, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(352, 72)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 325
        Me.Label52.Text = "Point 7"
        '
        'CompAnglePoint13
        '
        Me.CompAnglePoint13.DecimalPlaces = 1
        Me.CompAnglePoint13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint13.Location = New System.Drawing.Point(697, 114)
        Me.CompAnglePoint13.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint13.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint13.Name = "CompAnglePoint13"
        Me.CompAnglePoint13.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint13.TabIndex = 347
        Me.CompAnglePoint13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Enabled = False
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown14.Location = New System.Drawing.Point(469, 88)
        Me.NumericUpDown14.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.ReadOnly = True
        Me.NumericUpDown14.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown14.TabIndex = 317
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(694, 72)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(46, 13)
        Me.Label44.TabIndex = 346
        Me.Label44.Text = "Point 13"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(409, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 326
        Me.Label51.Text = "Point 8"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(697, 88)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown3.TabIndex = 345
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {16000, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Enabled = False
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown13.Location = New System.Drawing.Point(412, 88)
        Me.NumericUpDown13.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.ReadOnly = True
        Me.NumericUpDown13.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown13.TabIndex = 316
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'CompAnglePoint12
        '
        Me.CompAnglePoint12.DecimalPlaces = 1
        Me.CompAnglePoint12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint12.Location = New System.Drawing.Point(640, 114)
        Me.CompAnglePoint12.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint12.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint12.Name = "CompAnglePoint12"
        Me.CompAnglePoint12.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint12.TabIndex = 344
        Me.CompAnglePoint12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(466, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 13)
        Me.Label50.TabIndex = 327
        Me.Label50.Text = "Point 9"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(637, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(46, 13)
        Me.Label45.TabIndex = 343
        Me.Label45.Text = "Point 12"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Enabled = False
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown12.Location = New System.Drawing.Point(355, 88)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.ReadOnly = True
        Me.NumericUpDown12.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown12.TabIndex = 315
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Enabled = False
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown4.Location = New System.Drawing.Point(640, 88)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.ReadOnly = True
        Me.NumericUpDown4.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown4.TabIndex = 342
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(523, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 328
        Me.Label49.Text = "Point 10"
        '
        'CompAnglePoint11
        '
        Me.CompAnglePoint11.DecimalPlaces = 1
        Me.CompAnglePoint11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint11.Location = New System.Drawing.Point(583, 114)
        Me.CompAnglePoint11.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint11.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint11.Name = "CompAnglePoint11"
        Me.CompAnglePoint11.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint11.TabIndex = 341
        Me.CompAnglePoint11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Enabled = False
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown11.Location = New System.Drawing.Point(241, 88)
        Me.NumericUpDown11.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.ReadOnly = True
        Me.NumericUpDown11.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown11.TabIndex = 313
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(580, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 13)
        Me.Label46.TabIndex = 340
        Me.Label46.Text = "Point 11"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Enabled = False
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown10.Location = New System.Drawing.Point(184, 88)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.ReadOnly = True
        Me.NumericUpDown10.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown10.TabIndex = 312
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown10.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Enabled = False
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown5.Location = New System.Drawing.Point(583, 88)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.ReadOnly = True
        Me.NumericUpDown5.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown5.TabIndex = 339
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'CompAnglePoint2
        '
        Me.CompAnglePoint2.DecimalPlaces = 1
        Me.CompAnglePoint2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint2.Location = New System.Drawing.Point(70, 114)
        Me.CompAnglePoint2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint2.Name = "CompAnglePoint2"
        Me.CompAnglePoint2.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint2.TabIndex = 330
        Me.CompAnglePoint2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint10
        '
        Me.CompAnglePoint10.DecimalPlaces = 1
        Me.CompAnglePoint10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint10.Location = New System.Drawing.Point(526, 114)
        Me.CompAnglePoint10.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint10.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint10.Name = "CompAnglePoint10"
        Me.CompAnglePoint10.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint10.TabIndex = 338
        Me.CompAnglePoint10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Enabled = False
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown9.Location = New System.Drawing.Point(127, 88)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.ReadOnly = True
        Me.NumericUpDown9.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown9.TabIndex = 311
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'CompAnglePoint9
        '
        Me.CompAnglePoint9.DecimalPlaces = 1
        Me.CompAnglePoint9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint9.Location = New System.Drawing.Point(469, 114)
        Me.CompAnglePoint9.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint9.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint9.Name = "CompAnglePoint9"
        Me.CompAnglePoint9.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint9.TabIndex = 337
        Me.CompAnglePoint9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint3
        '
        Me.CompAnglePoint3.DecimalPlaces = 1
        Me.CompAnglePoint3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint3.Location = New System.Drawing.Point(127, 114)
        Me.CompAnglePoint3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint3.Name = "CompAnglePoint3"
        Me.CompAnglePoint3.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint3.TabIndex = 331
        Me.CompAnglePoint3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint8
        '
        Me.CompAnglePoint8.DecimalPlaces = 1
        Me.CompAnglePoint8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint8.Location = New System.Drawing.Point(412, 114)
        Me.CompAnglePoint8.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint8.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint8.Name = "CompAnglePoint8"
        Me.CompAnglePoint8.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint8.TabIndex = 336
        Me.CompAnglePoint8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Enabled = False
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown8.Location = New System.Drawing.Point(70, 88)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.ReadOnly = True
        Me.NumericUpDown8.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown8.TabIndex = 310
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Enabled = False
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown6.Location = New System.Drawing.Point(298, 88)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.ReadOnly = True
        Me.NumericUpDown6.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown6.TabIndex = 314
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'CompAnglePoint4
        '
        Me.CompAnglePoint4.DecimalPlaces = 1
        Me.CompAnglePoint4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint4.Location = New System.Drawing.Point(184, 114)
        Me.CompAnglePoint4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint4.Name = "CompAnglePoint4"
        Me.CompAnglePoint4.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint4.TabIndex = 332
        Me.CompAnglePoint4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint7
        '
        Me.CompAnglePoint7.DecimalPlaces = 1
        Me.CompAnglePoint7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint7.Location = New System.Drawing.Point(355, 114)
        Me.CompAnglePoint7.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint7.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint7.Name = "CompAnglePoint7"
        Me.CompAnglePoint7.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint7.TabIndex = 335
        Me.CompAnglePoint7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Enabled = False
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(13, 88)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.ReadOnly = True
        Me.NumericUpDown7.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown7.TabIndex = 309
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(870, 90)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 307
        Me.Label47.Text = "RPM"
        '
        'CompAnglePoint5
        '
        Me.CompAnglePoint5.DecimalPlaces = 1
        Me.CompAnglePoint5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint5.Location = New System.Drawing.Point(241, 114)
        Me.CompAnglePoint5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint5.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint5.Name = "CompAnglePoint5"
        Me.CompAnglePoint5.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint5.TabIndex = 333
        Me.CompAnglePoint5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint6
        '
        Me.CompAnglePoint6.DecimalPlaces = 1
        Me.CompAnglePoint6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint6.Location = New System.Drawing.Point(298, 114)
        Me.CompAnglePoint6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint6.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CompAnglePoint6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.CompAnglePoint6.Name = "CompAnglePoint6"
        Me.CompAnglePoint6.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint6.TabIndex = 334
        Me.CompAnglePoint6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.Location = New System.Drawing.Point(870, 116)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 13)
        Me.Label48.TabIndex = 308
        Me.Label48.Text = "deg"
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
        Me.GroupBox2.Location = New System.Drawing.Point(12, 36)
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
        Me.GroupBox3.Location = New System.Drawing.Point(146, 36)
        Me.GroupBox3.Name = "GroupBox3"
    End Sub
End Class
