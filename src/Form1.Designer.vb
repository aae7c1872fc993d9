Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabIgnParameters = New System.Windows.Forms.TabPage
        Me.IgnMapSw = New System.Windows.Forms.CheckBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.PowerJetOffRpm = New System.Windows.Forms.NumericUpDown
        Me.Label162 = New System.Windows.Forms.Label
        Me.PowerJetOnRpm = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.ShiftKillTime = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.ShiftLight = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.Advance = New System.Windows.Forms.NumericUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.IgnitionMap = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.RevLimit = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_IgnMap2 = New System.Windows.Forms.GroupBox
        Me.IgnAnglePoint16Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.IgnRpmPoint16Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint15Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.IgnRpmPoint15Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint14Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.IgnRpmPoint14Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint13Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.IgnRpmPoint13Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint12Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.IgnRpmPoint12Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint11Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.IgnRpmPoint11Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.ButtonMinusIgn2 = New System.Windows.Forms.Button
        Me.ButtonPlusIgn2 = New System.Windows.Forms.Button
        Me.IgnAnglePoint10Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint9Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint8Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint7Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint6Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.IgnAnglePoint5Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint4Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint3Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint2Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint1Map2 = New System.Windows.Forms.NumericUpDown
        Me.NrIgnPoints2 = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.IgnRpmPoint6Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.IgnRpmPoint1Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint2Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint3Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint4Map2 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint5Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.IgnRpmPoint7Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.IgnRpmPoint8Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.IgnRpmPoint9Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.IgnRpmPoint10Map2 = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox_IgnMap1 = New System.Windows.Forms.GroupBox
        Me.IgnAnglePoint16Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.IgnRpmPoint16Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint15Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.IgnRpmPoint15Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint14Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.IgnRpmPoint14Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint13Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.IgnRpmPoint13Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint12Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.IgnRpmPoint12Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint11Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.IgnRpmPoint11Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label199 = New System.Windows.Forms.Label
        Me.IgnAnglePoint10Map1 = New System.Windows.Forms.NumericUpDown
        Me.ButtonMinusIgn1 = New System.Windows.Forms.Button
        Me.NrIgnPoints1 = New System.Windows.Forms.NumericUpDown
        Me.ButtonPlusIgn1 = New System.Windows.Forms.Button
        Me.IgnAnglePoint9Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.IgnAnglePoint8Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint6Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint7Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.IgnAnglePoint6Map1 = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.IgnAnglePoint5Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint1Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint4Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint2Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint3Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint3Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint2Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnRpmPoint4Map1 = New System.Windows.Forms.NumericUpDown
        Me.IgnAnglePoint1Map1 = New System.Windows.Forms.NumericUpDown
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
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CompAnglePoint1 = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBoxCompensation = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.CompAnglePoint15 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.CompAnglePoint14 = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.CompAnglePoint13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint12 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.CompAnglePoint11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint2 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint9 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint3 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint4 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.CompAnglePoint5 = New System.Windows.Forms.NumericUpDown
        Me.CompAnglePoint6 = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBoxFTconnect = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxAVRconnect = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBoxSoftwareVer = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonProgram = New System.Windows.Forms.Button
        Me.LabelProgram = New System.Windows.Forms.Label
        Me.LabelRead = New System.Windows.Forms.Label
        Me.ButtonRead = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabIgnParameters.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PowerJetOffRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJetOnRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_IgnMap2.SuspendLayout()
        CType(Me.IgnAnglePoint16Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint16Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint15Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint15Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint14Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint14Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint13Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint13Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint12Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint12Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint11Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint11Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_IgnMap1.SuspendLayout()
        CType(Me.IgnAnglePoint16Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint16Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint15Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint14Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint13Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint12Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint11Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CompAnglePoint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompAnglePoint6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'OpenToolStripMenuItem
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        'SaveToolStripMenuItem1
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        'ConnectToolStripMenuItem
        Me.ConnectToolStripMenuItem.AccessibleName = "Monitor"
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ConnectToolStripMenuItem.Text = "Monitor"
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabIgnParameters)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(12, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(980, 583)
        Me.TabControl1.TabIndex = 45
        'TabIgnParameters
        Me.TabIgnParameters.Controls.Add(Me.IgnMapSw)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox26)
        Me.TabIgnParameters.Controls.Add(Me.Label40)
        Me.TabIgnParameters.Controls.Add(Me.ShiftKillTime)
        Me.TabIgnParameters.Controls.Add(Me.Label14)
        Me.TabIgnParameters.Controls.Add(Me.ShiftLight)
        Me.TabIgnParameters.Controls.Add(Me.Label89)
        Me.TabIgnParameters.Controls.Add(Me.Advance)
        Me.TabIgnParameters.Controls.Add(Me.Label86)
        Me.TabIgnParameters.Controls.Add(Me.IgnitionMap)
        Me.TabIgnParameters.Controls.Add(Me.Label83)
        Me.TabIgnParameters.Controls.Add(Me.RevLimit)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap2)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap1)
        Me.TabIgnParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnParameters.Name = "TabIgnParameters"
        Me.TabIgnParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnParameters.Size = New System.Drawing.Size(972, 557)
        Me.TabIgnParameters.TabIndex = 0
        Me.TabIgnParameters.Text = "Ignition Parameters"
        Me.TabIgnParameters.UseVisualStyleBackColor = True
        'IgnMapSw
        Me.IgnMapSw.AutoSize = True
        Me.IgnMapSw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnMapSw.Location = New System.Drawing.Point(12, 288)
        Me.IgnMapSw.Name = "IgnMapSw"
        Me.IgnMapSw.Size = New System.Drawing.Size(118, 17)
        Me.IgnMapSw.TabIndex = 243
        Me.IgnMapSw.Text = "Ign. Map Switch"
        Me.IgnMapSw.UseVisualStyleBackColor = True
        'GroupBox26
        Me.GroupBox26.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox26.Controls.Add(Me.PowerJetOffRpm)
        Me.GroupBox26.Controls.Add(Me.Label162)
        Me.GroupBox26.Controls.Add(Me.PowerJetOnRpm)
        Me.GroupBox26.Controls.Add(Me.Label161)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(576, 285)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(166, 74)
        Me.GroupBox26.TabIndex = 240
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Power Jet"
        'PowerJetOffRpm
        Me.PowerJetOffRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOffRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Location = New System.Drawing.Point(6, 45)
        Me.PowerJetOffRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOffRpm.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Name = "PowerJetOffRpm"
        Me.PowerJetOffRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOffRpm.TabIndex = 153
        Me.PowerJetOffRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOffRpm.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        'Label162
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label162.Location = New System.Drawing.Point(67, 47)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(60, 13)
        Me.Label162.TabIndex = 152
        Me.Label162.Text = "'OFF' rpm"
        'PowerJetOnRpm
        Me.PowerJetOnRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOnRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOnRpm.Location = New System.Drawing.Point(6, 19)
        Me.PowerJetOnRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOnRpm.Name = "PowerJetOnRpm"
        Me.PowerJetOnRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOnRpm.TabIndex = 151
        Me.PowerJetOnRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOnRpm.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        'Label161
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label161.Location = New System.Drawing.Point(67, 21)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(55, 13)
        Me.Label161.TabIndex = 147
        Me.Label161.Text = "'ON' rpm"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(358, 339)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 13)
        Me.Label40.TabIndex = 154
        Me.Label40.Text = "Shift Kill Time [ms]"
        'ShiftKillTime
        Me.ShiftKillTime.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTime.Location = New System.Drawing.Point(297, 339)
        Me.ShiftKillTime.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ShiftKillTime.Name = "ShiftKillTime"
        Me.ShiftKillTime.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTime.TabIndex = 153
        Me.ShiftKillTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(358, 315)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 152
        Me.Label14.Text = "Shift Light [rpm]"
        'ShiftLight
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(297, 313)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(55, 20)
        Me.ShiftLight.TabIndex = 151
        Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftLight.Value = New Decimal(New Integer() {12500, 0, 0, 0})
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(73, 341)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(74, 13)
        Me.Label89.TabIndex = 150
        Me.Label89.Text = "Advance [°]"
        'Advance
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(12, 339)
        Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(55, 20)
        Me.Advance.TabIndex = 149
        Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(73, 315)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 143
        Me.Label86.Text = "Select Ignition Map"
        'IgnitionMap
        Me.IgnitionMap.Location = New System.Drawing.Point(12, 313)
        Me.IgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IgnitionMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IgnitionMap.Name = "IgnitionMap"
        Me.IgnitionMap.Size = New System.Drawing.Size(55, 20)
        Me.IgnitionMap.TabIndex = 142
        Me.IgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(358, 289)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 13)
        Me.Label83.TabIndex = 137
        Me.Label83.Text = "Rev Limit [rpm]"
        'RevLimit
        Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(297, 287)
        Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(55, 20)
        Me.RevLimit.TabIndex = 136
        Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        'GroupBox_IgnMap2
        Me.GroupBox_IgnMap2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint16Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label12)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint16Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint15Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label11)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint15Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint14Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label10)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint14Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint13Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label9)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint13Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint12Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label8)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint12Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint11Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label7)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint11Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label94)
        Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonMinusIgn2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonPlusIgn2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint10Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint9Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint8Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint7Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint6Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label29)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint5Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint4Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint3Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint2Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint1Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.NrIgnPoints2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label27)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint6Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label28)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint1Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint2Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint3Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint4Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint5Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label30)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint7Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label31)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint8Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label32)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint9Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label33)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint10Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label34)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label35)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label36)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label37)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label38)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label39)
        Me.GroupBox_IgnMap2.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox_IgnMap2.Name = "GroupBox_IgnMap2"
        Me.GroupBox_IgnMap2.Size = New System.Drawing.Size(960, 120)
        Me.GroupBox_IgnMap2.TabIndex = 48
        Me.GroupBox_IgnMap2.TabStop = False
        Me.GroupBox_IgnMap2.Text = "Ignition Map #2"
        'IgnAnglePoint16Map2
        Me.IgnAnglePoint16Map2.DecimalPlaces = 1
        Me.IgnAnglePoint16Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint16Map2.Location = New System.Drawing.Point(861, 87)
        Me.IgnAnglePoint16Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint16Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint16Map2.Name = "IgnAnglePoint16Map2"
        Me.IgnAnglePoint16Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint16Map2.TabIndex = 257
        Me.IgnAnglePoint16Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint16Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(858, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 256
        Me.Label12.Text = "Point 16"
        'IgnRpmPoint16Map2
        Me.IgnRpmPoint16Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Location = New System.Drawing.Point(861, 61)
        Me.IgnRpmPoint16Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint16Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Name = "IgnRpmPoint16Map2"
        Me.IgnRpmPoint16Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint16Map2.TabIndex = 255
        Me.IgnRpmPoint16Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint16Map2.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        'IgnAnglePoint15Map2
        Me.IgnAnglePoint15Map2.DecimalPlaces = 1
        Me.IgnAnglePoint15Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint15Map2.Location = New System.Drawing.Point(804, 87)
        Me.IgnAnglePoint15Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint15Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint15Map2.Name = "IgnAnglePoint15Map2"
        Me.IgnAnglePoint15Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint15Map2.TabIndex = 254
        Me.IgnAnglePoint15Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint15Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(801, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 253
        Me.Label11.Text = "Point 15"
        'IgnRpmPoint15Map2
        Me.IgnRpmPoint15Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Location = New System.Drawing.Point(804, 61)
        Me.IgnRpmPoint15Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint15Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Name = "IgnRpmPoint15Map2"
        Me.IgnRpmPoint15Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint15Map2.TabIndex = 252
        Me.IgnRpmPoint15Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint15Map2.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        'IgnAnglePoint14Map2
        Me.IgnAnglePoint14Map2.DecimalPlaces = 1
        Me.IgnAnglePoint14Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint14Map2.Location = New System.Drawing.Point(747, 87)
        Me.IgnAnglePoint14Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint14Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint14Map2.Name = "IgnAnglePoint14Map2"
        Me.IgnAnglePoint14Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint14Map2.TabIndex = 251
        Me.IgnAnglePoint14Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint14Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(744, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 250
        Me.Label10.Text = "Point 14"
        'IgnRpmPoint14Map2
        Me.IgnRpmPoint14Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Location = New System.Drawing.Point(747, 61)
        Me.IgnRpmPoint14Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint14Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Name = "IgnRpmPoint14Map2"
        Me.IgnRpmPoint14Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint14Map2.TabIndex = 249
        Me.IgnRpmPoint14Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint14Map2.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        'IgnAnglePoint13Map2
        Me.IgnAnglePoint13Map2.DecimalPlaces = 1
        Me.IgnAnglePoint13Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint13Map2.Location = New System.Drawing.Point(690, 87)
        Me.IgnAnglePoint13Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint13Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint13Map2.Name = "IgnAnglePoint13Map2"
        Me.IgnAnglePoint13Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint13Map2.TabIndex = 248
        Me.IgnAnglePoint13Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint13Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(687, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "Point 13"
        'IgnRpmPoint13Map2
        Me.IgnRpmPoint13Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Location = New System.Drawing.Point(690, 61)
        Me.IgnRpmPoint13Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint13Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Name = "IgnRpmPoint13Map2"
        Me.IgnRpmPoint13Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint13Map2.TabIndex = 246
        Me.IgnRpmPoint13Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint13Map2.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        'IgnAnglePoint12Map2
        Me.IgnAnglePoint12Map2.DecimalPlaces = 1
        Me.IgnAnglePoint12Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint12Map2.Location = New System.Drawing.Point(633, 87)
        Me.IgnAnglePoint12Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint12Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint12Map2.Name = "IgnAnglePoint12Map2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
