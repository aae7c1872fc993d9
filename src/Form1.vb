' Declares the controls and working fields of a Windows Forms window: a File menu with Open and
' Save items backed by open and save file dialogs, and a tab control whose pages hold grouped
' NumericUpDown inputs, labels, a check box and a combo box. Every control field is Friend and
' WithEvents, so handlers elsewhere in this partial class can attach with Handles clauses, and
' assigning a new control to a field moves those handlers to it. The fields at the end are shared
' working state for the whole class: a file name, a receive buffer, transfer sizes, a status byte
' and counters. The DesignerGenerated attribute marks these control declarations as
' designer-owned, so hand edits to them can be lost when the designer rewrites the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Save item's name ends in 1, and Handles clauses must use it exactly as written.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The dialogs are components, not child controls of the form; ShowDialog returns
    ''' DialogResult.OK only when the user confirms a file, and FileName should be read only after
    ''' that.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Field declaration order has no effect on which page or group a control sits in, nor on tab
    ''' order or z-order; these fields are only references to the controls.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabIgnParameters As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This group's spinners are declared out of numeric order (6 before 1), so code that walks the
    ''' ten rpm points must name each field rather than rely on declaration position.
    ''' </summary>
    Friend WithEvents GroupBox_IgnMap2 As System.Windows.Forms.GroupBox
    Friend WithEvents NrIgnPoints2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint6Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint1Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint2Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint3Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint4Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint5Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint7Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint8Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint9Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint10Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so storing it in an integer type needs a conversion that
    ''' rounds half to even: CInt(2.5D) gives 2 and CInt(3.5D) gives 4.
    ''' </summary>
    Friend WithEvents GroupBox_IgnMap1 As System.Windows.Forms.GroupBox
    Friend WithEvents IgnAnglePoint10Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NrIgnPoints1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint9Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents IgnAnglePoint8Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint6Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint7Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents IgnAnglePoint6Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents IgnAnglePoint5Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint1Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint4Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint2Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint3Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint3Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint2Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnRpmPoint4Map1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint1Map1 As System.Windows.Forms.NumericUpDown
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
    ''' <summary>
    ''' These three "TextBox" fields are declared as Label, so they only display text set through
    ''' Text, accept no typing, and lack TextBox members such as AppendText.
    ''' </summary>
    Friend WithEvents TextBoxFTconnect As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxAVRconnect As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSoftwareVer As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a Value outside a NumericUpDown's Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so values loaded into this or any spinner must already fit its
    ''' range.
    ''' </summary>
    Friend WithEvents ShiftLight As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents PowerJetOffRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents PowerJetOnRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label161 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as on user clicks, so a handler must
    ''' cope with running while values are being loaded.
    ''' </summary>
    Friend WithEvents IgnMapSw As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected, so code that indexes with it must handle that
    ''' case first.
    ''' </summary>
    Friend WithEvents ComboBoxCompensation As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The compensation page holds fifteen CompAnglePoint spinners and fifteen generically named
    ''' NumericUpDown1 to NumericUpDown15 spinners, interleaved here.
    ''' </summary>
    Friend WithEvents CompAnglePoint15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CompAnglePoint6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents CompAnglePoint5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CompAnglePoint1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Dim at class level makes these fields Private to Form1 and shared by every method of the
    ''' partial class; they start at Nothing or zero and keep their values between events.
    ''' </summary>
    Dim strFilename As String
    Dim data As UInt32
    Dim bW As UInt32
    ''' <summary>
    ''' Byte holds 0 to 255; with Visual Basic's default overflow checking, adding 1 to 255 throws
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim cnt As Byte
    ''' <summary>
    ''' Declared without bounds, rxData is Nothing until a ReDim or an assignment gives it an array,
    ''' and indexing it before then throws NullReferenceException.
    ''' </summary>
    Dim rxData() As Byte
    ''' <summary>
    ''' UInt32 is unsigned, so 3UI - 5UI throws OverflowException under default checking rather than
    ''' giving -2; compare sizes before subtracting them.
    ''' </summary>
    Dim rxSize As UInt32
    Dim txSize As UInt32
    Dim ftStatus As Byte
    ''' <summary>
    ''' Has the same 0 to 255 range as cnt, so a counter bumped once per tick throws
    ''' OverflowException on the 256th increment unless it is reset first.
    ''' </summary>
    Dim ConnectTimerCnt As Byte

End Class
