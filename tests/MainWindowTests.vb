''' <summary>
''' The jobs of the main window, through its menu and buttons.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Each call writes the text to a new file with a unique name in the temp folder and returns
    ''' that file's path.
    ''' </summary>
    Private Function WriteZeeFile(ByVal settings As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".zee")
        File.WriteAllText(path, settings)
        Return path
    End Function

    <Fact>
    Public Sub OpenShowsAZeeFileAndRefusesOneOfAnotherDevice()
        ' CollectData builds avrDataString from the controls of this fresh window, so every file
        ' in this test starts from the same settings.
        Dim window = StartMainWindow()
        CollectData()
        Dim settings = avrDataString

        ' The test relies on those settings containing "05: 20000", so seeing 15000 proves that
        ' the file was read and shown.
        AnswerNextDialog(WriteZeeFile(settings.Replace("05: 20000", "05: 15000")))
        window.OpenToolStripMenuItem.PerformClick()
        Assert.Equal(15000, window.RevLimit.Value)
        Assert.True(window.TabControl1.Enabled)

        ' The header "PSR-P01" fails the check on the "01:" field, which raises an error message
        ' after the Open dialog, so a second answer is queued for that message.
        Dim refused = AnswerNextDialog(WriteZeeFile(settings.Replace("05: 20000", "05: 12000").Replace("PSR-P02", "PSR-P01")))
        AnswerNextDialog()
        window.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("Open zee File", refused())
        ' The rejected file set 12000, so 15000 staying means nothing was shown from it.
        Assert.Equal(15000, window.RevLimit.Value)

        ' The same 12000 with a valid header opens, so a refused file doesn't block later opens.
        AnswerNextDialog(WriteZeeFile(settings.Replace("05: 20000", "05: 12000")))
        window.OpenToolStripMenuItem.PerformClick()
        Assert.Equal(12000, window.RevLimit.Value)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheSettingsOfTheControls()
        Dim window = StartMainWindow()
        window.RevLimit.Value = 15000
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".zee")
        Dim answered = AnswerNextDialog(path)
        window.SaveToolStripMenuItem1.PerformClick()
        Assert.Equal("Save zee File", answered())
        CollectData()
        ' Saving calls CollectData too, so rebuilding it here gives the exact text the file should
        ' hold.
        Assert.Equal(avrDataString, File.ReadAllText(path))
        Assert.Contains("05: 15000 <rev limit>", avrDataString)
    End Sub

    <Fact>
    Public Sub TimerShowsTheProgrammerAndTheController()
        Dim window = StartMainWindow()
        Dim waited = Stopwatch.StartNew()
        ' Timer1 ticks only when messages are pumped on this thread, so DoEvents is called for up
        ' to three seconds.
        Do While window.TextBoxAVRconnect.Text = "not connected" And waited.ElapsedMilliseconds < 3000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.Equal("connected", window.TextBoxFTconnect.Text)
        Assert.Equal("PSR-P02", window.TextBoxAVRconnect.Text)
        Assert.Equal(Color.LightGreen, window.TextBoxAVRconnect.BackColor)
        ' Bytes 3 and 4 are 1 and 4, each formatted as two digits, which gives "0104".
        Assert.Equal("0104", window.TextBoxSoftwareVer.Text)

        ' The programmer stays open, so the next connect fails only on the read: Write returns an
        ' I/O error, comErr becomes 1 and ftConnectStatus stays 0.
        FTD2XX_NET.StandInController.Attached = False
        Try
            window.ConnectToolStripMenuItem.PerformClick()
            Assert.Equal("not connected", window.TextBoxAVRconnect.Text)
            Assert.Equal(Color.Salmon, window.TextBoxAVRconnect.BackColor)
        Finally
            ' Attached is shared by every test, so it must be restored even if an assertion fails.
            FTD2XX_NET.StandInController.Attached = True
        End Try
    End Sub

    <Fact>
    Public Sub ProgramThenReadBringsTheSettingsBack()
        Dim window = StartMainWindow()
        ' One tick sets ftConnectStatus; without it the Program click does nothing.
        window.ConnectToolStripMenuItem.PerformClick()
        window.PowerJetOnRpm.Value = 15000
        window.IgnAnglePoint1Map1.Value = 30
        window.ButtonProgram.PerformClick()
        Assert.Equal("ok", window.LabelProgram.Text)
        ' Program writes from address 7, so data index i lands at Eeprom(7 + i).
        Assert.Equal(150, FTD2XX_NET.StandInController.Eeprom(7 + 155))
        ' Read low byte first, 44 and 1 give 300, ten times the angle of 30.
        Assert.Equal({44, 1}, FTD2XX_NET.StandInController.Eeprom.Skip(7 + 36).Take(2).Select(Function(b) CInt(b)))

        window.PowerJetOnRpm.Value = 6000
        window.IgnAnglePoint1Map1.Value = 23
        window.ButtonRead.PerformClick()
        Assert.Equal("ok", window.LabelRead.Text)
        Assert.Equal(15000, window.PowerJetOnRpm.Value)
        Assert.Equal(30, window.IgnAnglePoint1Map1.Value)
    End Sub

    <Fact>
    Public Sub AboutDisablesTheMainWindowUntilItCloses()
        Dim window = StartMainWindow()
        window.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of Global.DalveLin.FormAbout)().Single()
        Assert.False(window.Enabled)
        about.Close()
        Assert.True(window.Enabled)
    End Sub

    <Fact>
    Public Sub PlusAndMinusMoveEveryPointOfTheirMap()
        Dim window = StartMainWindow()
        ' PerformClick does nothing on a button whose container is disabled.
        window.TabControl1.Enabled = True
        Dim before = Enumerable.Range(1, 16).Select(Function(point) {AnglePoint(window, point, 1).Value, AnglePoint(window, point, 2).Value}).ToArray()
        window.ButtonPlusIgn1.PerformClick()
        window.ButtonPlusIgn1.PerformClick()
        window.ButtonPlusIgn1.PerformClick()
        window.ButtonMinusIgn1.PerformClick()
        window.ButtonPlusIgn2.PerformClick()
        window.ButtonMinusIgn2.PerformClick()
        window.ButtonMinusIgn2.PerformClick()
        For point = 1 To 16
            ' Map 1 gets three plus clicks and one minus click, so +0.2. Map 2 gets one plus click
            ' and two minus clicks, so -0.1. The Decimal literals compare exactly with Value.
            Assert.Equal(before(point - 1)(0) + 0.2D, AnglePoint(window, point, 1).Value)
            Assert.Equal(before(point - 1)(1) - 0.1D, AnglePoint(window, point, 2).Value)
        Next
    End Sub

End Class
