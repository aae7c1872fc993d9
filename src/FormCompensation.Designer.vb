<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCompensation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCompensation))
        Me.CompAnglePoint15 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.IgnRpmPoint15Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint14 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.IgnRpmPoint14Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint13 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.IgnRpmPoint13Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint12 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.IgnRpmPoint12Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint11 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.IgnRpmPoint11Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint10 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint9 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint8 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint6Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint7 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.CompAnglePoint6 = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.CompAnglePoint5 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint1Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint4 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint2Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint3 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint3Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint2 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint4Map1 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint5Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.IgnRpmPoint7Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.IgnRpmPoint8Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.IgnRpmPoint9Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.IgnRpmPoint10Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBoxCompensation = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonExit = New System.Windows.Forms.Button
        CType(Me.CompAnglePoint15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CompAnglePoint15
        '
        Me.CompAnglePoint15.DecimalPlaces = 1
        Me.CompAnglePoint15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint15.Location = New System.Drawing.Point(808, 113)
        Me.CompAnglePoint15.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint15.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint15.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint15.Name = "CompAnglePoint15"
        Me.CompAnglePoint15.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint15.TabIndex = 301
        Me.CompAnglePoint15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(805, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "Point 15"
        '
        'IgnRpmPoint15Map1
        '
        Me.IgnRpmPoint15Map1.Enabled = False
        Me.IgnRpmPoint15Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Location = New System.Drawing.Point(808, 87)
        Me.IgnRpmPoint15Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint15Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Name = "IgnRpmPoint15Map1"
        Me.IgnRpmPoint15Map1.ReadOnly = True
        Me.IgnRpmPoint15Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint15Map1.TabIndex = 299
        Me.IgnRpmPoint15Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint15Map1.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'CompAnglePoint14
        '
        Me.CompAnglePoint14.DecimalPlaces = 1
        Me.CompAnglePoint14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint14.Location = New System.Drawing.Point(751, 113)
        Me.CompAnglePoint14.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint14.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint14.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint14.Name = "CompAnglePoint14"
        Me.CompAnglePoint14.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint14.TabIndex = 298
        Me.CompAnglePoint14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(748, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 297
        Me.Label4.Text = "Point 14"
        '
        'IgnRpmPoint14Map1
        '
        Me.IgnRpmPoint14Map1.Enabled = False
        Me.IgnRpmPoint14Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Location = New System.Drawing.Point(751, 87)
        Me.IgnRpmPoint14Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint14Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Name = "IgnRpmPoint14Map1"
        Me.IgnRpmPoint14Map1.ReadOnly = True
        Me.IgnRpmPoint14Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint14Map1.TabIndex = 296
        Me.IgnRpmPoint14Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint14Map1.Value = New Decimal(New Integer() {18000, 0, 0, 0})
        '
        'CompAnglePoint13
        '
        Me.CompAnglePoint13.DecimalPlaces = 1
        Me.CompAnglePoint13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint13.Location = New System.Drawing.Point(694, 113)
        Me.CompAnglePoint13.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint13.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint13.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint13.Name = "CompAnglePoint13"
        Me.CompAnglePoint13.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint13.TabIndex = 295
        Me.CompAnglePoint13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(691, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 294
        Me.Label3.Text = "Point 13"
        '
        'IgnRpmPoint13Map1
        '
        Me.IgnRpmPoint13Map1.Enabled = False
        Me.IgnRpmPoint13Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Location = New System.Drawing.Point(694, 87)
        Me.IgnRpmPoint13Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint13Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Name = "IgnRpmPoint13Map1"
        Me.IgnRpmPoint13Map1.ReadOnly = True
        Me.IgnRpmPoint13Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint13Map1.TabIndex = 293
        Me.IgnRpmPoint13Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint13Map1.Value = New Decimal(New Integer() {16000, 0, 0, 0})
        '
        'CompAnglePoint12
        '
        Me.CompAnglePoint12.DecimalPlaces = 1
        Me.CompAnglePoint12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint12.Location = New System.Drawing.Point(637, 113)
        Me.CompAnglePoint12.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint12.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint12.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint12.Name = "CompAnglePoint12"
        Me.CompAnglePoint12.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint12.TabIndex = 292
        Me.CompAnglePoint12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(634, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 291
        Me.Label2.Text = "Point 12"
        '
        'IgnRpmPoint12Map1
        '
        Me.IgnRpmPoint12Map1.Enabled = False
        Me.IgnRpmPoint12Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Location = New System.Drawing.Point(637, 87)
        Me.IgnRpmPoint12Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint12Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Name = "IgnRpmPoint12Map1"
        Me.IgnRpmPoint12Map1.ReadOnly = True
        Me.IgnRpmPoint12Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint12Map1.TabIndex = 290
        Me.IgnRpmPoint12Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint12Map1.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'CompAnglePoint11
        '
        Me.CompAnglePoint11.DecimalPlaces = 1
        Me.CompAnglePoint11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint11.Location = New System.Drawing.Point(580, 113)
        Me.CompAnglePoint11.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint11.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint11.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint11.Name = "CompAnglePoint11"
        Me.CompAnglePoint11.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint11.TabIndex = 289
        Me.CompAnglePoint11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(577, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 288
        Me.Label1.Text = "Point 11"
        '
        'IgnRpmPoint11Map1
        '
        Me.IgnRpmPoint11Map1.Enabled = False
        Me.IgnRpmPoint11Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Location = New System.Drawing.Point(580, 87)
        Me.IgnRpmPoint11Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint11Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Name = "IgnRpmPoint11Map1"
        Me.IgnRpmPoint11Map1.ReadOnly = True
        Me.IgnRpmPoint11Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint11Map1.TabIndex = 287
        Me.IgnRpmPoint11Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint11Map1.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'CompAnglePoint10
        '
        Me.CompAnglePoint10.DecimalPlaces = 1
        Me.CompAnglePoint10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint10.Location = New System.Drawing.Point(523, 113)
        Me.CompAnglePoint10.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint10.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint10.Name = "CompAnglePoint10"
        Me.CompAnglePoint10.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint10.TabIndex = 286
        Me.CompAnglePoint10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint9
        '
        Me.CompAnglePoint9.DecimalPlaces = 1
        Me.CompAnglePoint9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint9.Location = New System.Drawing.Point(466, 113)
        Me.CompAnglePoint9.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint9.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint9.Name = "CompAnglePoint9"
        Me.CompAnglePoint9.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint9.TabIndex = 285
        Me.CompAnglePoint9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompAnglePoint8
        '
        Me.CompAnglePoint8.DecimalPlaces = 1
        Me.CompAnglePoint8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint8.Location = New System.Drawing.Point(409, 113)
        Me.CompAnglePoint8.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint8.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint8.Name = "CompAnglePoint8"
        Me.CompAnglePoint8.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint8.TabIndex = 284
        Me.CompAnglePoint8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint6Map1
        '
        Me.IgnRpmPoint6Map1.Enabled = False
        Me.IgnRpmPoint6Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Location = New System.Drawing.Point(295, 87)
        Me.IgnRpmPoint6Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint6Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Name = "IgnRpmPoint6Map1"
        Me.IgnRpmPoint6Map1.ReadOnly = True
        Me.IgnRpmPoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint6Map1.TabIndex = 262
        Me.IgnRpmPoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint6Map1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'CompAnglePoint7
        '
        Me.CompAnglePoint7.DecimalPlaces = 1
        Me.CompAnglePoint7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint7.Location = New System.Drawing.Point(352, 113)
        Me.CompAnglePoint7.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint7.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint7.Name = "CompAnglePoint7"
        Me.CompAnglePoint7.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint7.TabIndex = 283
        Me.CompAnglePoint7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(867, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 255
        Me.Label26.Text = "RPM"
        '
        'CompAnglePoint6
        '
        Me.CompAnglePoint6.DecimalPlaces = 1
        Me.CompAnglePoint6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint6.Location = New System.Drawing.Point(295, 113)
        Me.CompAnglePoint6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint6.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint6.Name = "CompAnglePoint6"
        Me.CompAnglePoint6.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint6.TabIndex = 282
        Me.CompAnglePoint6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(867, 115)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 256
        Me.Label25.Text = "deg"
        '
        'CompAnglePoint5
        '
        Me.CompAnglePoint5.DecimalPlaces = 1
        Me.CompAnglePoint5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint5.Location = New System.Drawing.Point(238, 113)
        Me.CompAnglePoint5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint5.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint5.Name = "CompAnglePoint5"
        Me.CompAnglePoint5.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint5.TabIndex = 281
        Me.CompAnglePoint5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint1Map1
        '
        Me.IgnRpmPoint1Map1.Enabled = False
        Me.IgnRpmPoint1Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Location = New System.Drawing.Point(10, 87)
        Me.IgnRpmPoint1Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint1Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Name = "IgnRpmPoint1Map1"
        Me.IgnRpmPoint1Map1.ReadOnly = True
        Me.IgnRpmPoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint1Map1.TabIndex = 257
        Me.IgnRpmPoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint1Map1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'CompAnglePoint4
        '
        Me.CompAnglePoint4.DecimalPlaces = 1
        Me.CompAnglePoint4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint4.Location = New System.Drawing.Point(181, 113)
        Me.CompAnglePoint4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint4.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint4.Name = "CompAnglePoint4"
        Me.CompAnglePoint4.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint4.TabIndex = 280
        Me.CompAnglePoint4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint2Map1
        '
        Me.IgnRpmPoint2Map1.Enabled = False
        Me.IgnRpmPoint2Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Location = New System.Drawing.Point(67, 87)
        Me.IgnRpmPoint2Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint2Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Name = "IgnRpmPoint2Map1"
        Me.IgnRpmPoint2Map1.ReadOnly = True
        Me.IgnRpmPoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint2Map1.TabIndex = 258
        Me.IgnRpmPoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint2Map1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'CompAnglePoint3
        '
        Me.CompAnglePoint3.DecimalPlaces = 1
        Me.CompAnglePoint3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint3.Location = New System.Drawing.Point(124, 113)
        Me.CompAnglePoint3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint3.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint3.Name = "CompAnglePoint3"
        Me.CompAnglePoint3.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint3.TabIndex = 279
        Me.CompAnglePoint3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint3Map1
        '
        Me.IgnRpmPoint3Map1.Enabled = False
        Me.IgnRpmPoint3Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Location = New System.Drawing.Point(124, 87)
        Me.IgnRpmPoint3Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint3Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Name = "IgnRpmPoint3Map1"
        Me.IgnRpmPoint3Map1.ReadOnly = True
        Me.IgnRpmPoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint3Map1.TabIndex = 259
        Me.IgnRpmPoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint3Map1.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'CompAnglePoint2
        '
        Me.CompAnglePoint2.DecimalPlaces = 1
        Me.CompAnglePoint2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint2.Location = New System.Drawing.Point(67, 113)
        Me.CompAnglePoint2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint2.Name = "CompAnglePoint2"
        Me.CompAnglePoint2.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint2.TabIndex = 278
        Me.CompAnglePoint2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint4Map1
        '
        Me.IgnRpmPoint4Map1.Enabled = False
        Me.IgnRpmPoint4Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Location = New System.Drawing.Point(181, 87)
        Me.IgnRpmPoint4Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint4Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Name = "IgnRpmPoint4Map1"
        Me.IgnRpmPoint4Map1.ReadOnly = True
        Me.IgnRpmPoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint4Map1.TabIndex = 260
        Me.IgnRpmPoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint4Map1.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'CompAnglePoint1
        '
        Me.CompAnglePoint1.DecimalPlaces = 1
        Me.CompAnglePoint1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CompAnglePoint1.Location = New System.Drawing.Point(10, 113)
        Me.CompAnglePoint1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CompAnglePoint1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CompAnglePoint1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.CompAnglePoint1.Name = "CompAnglePoint1"
        Me.CompAnglePoint1.Size = New System.Drawing.Size(55, 20)
        Me.CompAnglePoint1.TabIndex = 277
        Me.CompAnglePoint1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnRpmPoint5Map1
        '
        Me.IgnRpmPoint5Map1.Enabled = False
        Me.IgnRpmPoint5Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Location = New System.Drawing.Point(238, 87)
        Me.IgnRpmPoint5Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint5Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Name = "IgnRpmPoint5Map1"
        Me.IgnRpmPoint5Map1.ReadOnly = True
        Me.IgnRpmPoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint5Map1.TabIndex = 261
        Me.IgnRpmPoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint5Map1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(520, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 276
        Me.Label15.Text = "Point 10"
        '
        'IgnRpmPoint7Map1
        '
        Me.IgnRpmPoint7Map1.Enabled = False
        Me.IgnRpmPoint7Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Location = New System.Drawing.Point(352, 87)
        Me.IgnRpmPoint7Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint7Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Name = "IgnRpmPoint7Map1"
        Me.IgnRpmPoint7Map1.ReadOnly = True
        Me.IgnRpmPoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint7Map1.TabIndex = 263
        Me.IgnRpmPoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint7Map1.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(463, 71)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 275
        Me.Label16.Text = "Point 9"
        '
        'IgnRpmPoint8Map1
        '
        Me.IgnRpmPoint8Map1.Enabled = False
        Me.IgnRpmPoint8Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Location = New System.Drawing.Point(409, 87)
        Me.IgnRpmPoint8Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint8Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Name = "IgnRpmPoint8Map1"
        Me.IgnRpmPoint8Map1.ReadOnly = True
        Me.IgnRpmPoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map1.TabIndex = 264
        Me.IgnRpmPoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map1.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(406, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 274
        Me.Label17.Text = "Point 8"
        '
        'IgnRpmPoint9Map1
        '
        Me.IgnRpmPoint9Map1.Enabled = False
        Me.IgnRpmPoint9Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Location = New System.Drawing.Point(466, 87)
        Me.IgnRpmPoint9Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint9Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Name = "IgnRpmPoint9Map1"
        Me.IgnRpmPoint9Map1.ReadOnly = True
        Me.IgnRpmPoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map1.TabIndex = 265
        Me.IgnRpmPoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(349, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 273
        Me.Label18.Text = "Point 7"
        '
        'IgnRpmPoint10Map1
        '
        Me.IgnRpmPoint10Map1.Enabled = False
        Me.IgnRpmPoint10Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Location = New System.Drawing.Point(523, 87)
        Me.IgnRpmPoint10Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint10Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Name = "IgnRpmPoint10Map1"
        Me.IgnRpmPoint10Map1.ReadOnly = True
        Me.IgnRpmPoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map1.TabIndex = 266
        Me.IgnRpmPoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map1.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(292, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 272
        Me.Label19.Text = "Point 6"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 71)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 267
        Me.Label24.Text = "Point 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(237, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 271
        Me.Label20.Text = "Point 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(64, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 268
        Me.Label23.Text = "Point 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(178, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 270
        Me.Label21.Text = "Point 4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(121, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 269
        Me.Label22.Text = "Point 3"
        '
        'ComboBoxCompensation
        '
        Me.ComboBoxCompensation.FormattingEnabled = True
        Me.ComboBoxCompensation.Items.AddRange(New Object() {"custom", "PVL 1424 50ohm", "SELETTRA P3356 60ohm"})
        Me.ComboBoxCompensation.Location = New System.Drawing.Point(12, 32)
        Me.ComboBoxCompensation.Name = "ComboBoxCompensation"
        Me.ComboBoxCompensation.Size = New System.Drawing.Size(158, 21)
        Me.ComboBoxCompensation.TabIndex = 304
        Me.ComboBoxCompensation.Text = "custom"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 13)
        Me.Label7.TabIndex = 305
        Me.Label7.Text = "Preset Compensation Curve"
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(788, 30)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 306
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'FormCompensation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 154)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBoxCompensation)
        Me.Controls.Add(Me.CompAnglePoint15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.IgnRpmPoint15Map1)
        Me.Controls.Add(Me.CompAnglePoint14)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.IgnRpmPoint14Map1)
        Me.Controls.Add(Me.CompAnglePoint13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.IgnRpmPoint13Map1)
        Me.Controls.Add(Me.CompAnglePoint12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.IgnRpmPoint12Map1)
        Me.Controls.Add(Me.CompAnglePoint11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.IgnRpmPoint11Map1)
        Me.Controls.Add(Me.CompAnglePoint10)
        Me.Controls.Add(Me.CompAnglePoint9)
        Me.Controls.Add(Me.CompAnglePoint8)
        Me.Controls.Add(Me.IgnRpmPoint6Map1)
        Me.Controls.Add(Me.CompAnglePoint7)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.CompAnglePoint6)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.CompAnglePoint5)
        Me.Controls.Add(Me.IgnRpmPoint1Map1)
        Me.Controls.Add(Me.CompAnglePoint4)
        Me.Controls.Add(Me.IgnRpmPoint2Map1)
        Me.Controls.Add(Me.CompAnglePoint3)
        Me.Controls.Add(Me.IgnRpmPoint3Map1)
        Me.Controls.Add(Me.CompAnglePoint2)
        Me.Controls.Add(Me.IgnRpmPoint4Map1)
        Me.Controls.Add(Me.CompAnglePoint1)
        Me.Controls.Add(Me.IgnRpmPoint5Map1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.IgnRpmPoint7Map1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.IgnRpmPoint8Map1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.IgnRpmPoint9Map1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.IgnRpmPoint10Map1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormCompensation"
        Me.Text = "Compensation Curve - JALVEZO Performance Ignition Systems"
        CType(Me.CompAnglePoint15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CompAnglePoint15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint15Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint14Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint13Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint12Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint11Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint6Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CompAnglePoint6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CompAnglePoint5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint1Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint2Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint3Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint4Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint5Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint7Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint8Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint9Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint10Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCompensation As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
End Class
