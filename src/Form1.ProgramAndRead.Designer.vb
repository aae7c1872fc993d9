Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Connected"
        '
        'TextBoxSoftwareVer
        '
        Me.TextBoxSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(280, 36)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product Software ver."
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(427, 35)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.SystemColors.Control
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(508, 36)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(508, 65)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(427, 64)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(594, 53)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 15)
        Me.ProgressBar.TabIndex = 58
        Me.ProgressBar.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.DalveLin.My.Resources.Resources.jalvezo_perf_logo_200x105
        Me.PictureBox1.Location = New System.Drawing.Point(800, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.LabelRead)
        Me.Controls.Add(Me.ButtonRead)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.ButtonProgram)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalveLin PSR-P02 - JALVEZO Performance Ignition Systems"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabIgnParameters.ResumeLayout(False)
        Me.TabIgnParameters.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PowerJetOffRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerJetOnRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap2.ResumeLayout(False)
        Me.GroupBox_IgnMap2.PerformLayout()
        CType(Me.IgnAnglePoint16Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint16Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint15Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint15Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint14Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint14Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint13Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint13Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint12Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint12Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint11Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint11Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap1.ResumeLayout(False)
        Me.GroupBox_IgnMap1.PerformLayout()
        CType(Me.IgnAnglePoint16Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint16Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint15Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint14Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint13Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint12Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint11Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CompAnglePoint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompAnglePoint6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
