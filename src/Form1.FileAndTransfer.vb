' Saves and loads the device settings text as .zee files and transfers it to and from the
' connected device's EEPROM. Saving and programming first call CollectData to rebuild
' avrDataString from the form; opening and reading fill avrDataString and then call ShowDataString
' to push it back into the form. Programming converts the string into dataArray, writes it byte by
' byte, reads it back and compares it. Reading reads the EEPROM twice and accepts the data only if
' both reads match. Both transfer handlers stop Timer1, disable the other controls, and use the
' shared comErr flag to set the status label.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click

        Dim sw As StreamWriter

        CollectData()

        ' Comparing a String to Nothing with = treats Nothing as an empty string, so this catches
        ' both a null and an empty avrDataString.
        If avrDataString = Nothing Then
            MsgBox("Nothing to save!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        With SaveFileDialog1
            .DefaultExt = "zee"
            .FileName = "*.zee"
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .OverwritePrompt = True
            .Title = "Save zee File"
            .RestoreDirectory = True
        End With

        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            strFilename = SaveFileDialog1.FileName
            ' False overwrites an existing file instead of appending, and the Finally block closes
            ' it even if Write throws.
            sw = New StreamWriter(strFilename, False)
            Try
                sw.Write(avrDataString)
            Finally
                sw.Close()
            End Try
            sw = Nothing
        End If

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click

        Dim sr As StreamReader
        Dim dataPosition As UInt32
        Dim dataLength As UInt32
        Dim txtData As String

        ' Both strings are cleared first, so a cancelled dialog leaves avrDataString empty and the
        ' handler exits below, dropping any previously loaded data.
        avrDataString = ""
        flashDataString = ""

        OpenFileDialog1.FileName = "*.zee"
        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open zee File"
            .RestoreDirectory = True
        End With

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            sr = New StreamReader(strFilename)
            Try
                avrDataString = sr.ReadToEnd()
            Finally
                sr.Close()
            End Try
            sr = Nothing
        End If

        If avrDataString.Length = 0 Then Exit Sub

        'check header comment
        dataPosition = GetDataPosition(avrDataString, "01:", 0)
        ' The text after the first "01:" marker must be exactly "PSR-P02". Otherwise the file is
        ' rejected and the tabs stay as they were.
        dataLength = GetDataLength(avrDataString, dataPosition)
        txtData = avrDataString.Substring(dataPosition, dataLength)
        If txtData <> "PSR-P02" Then
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        TabControl1.Enabled = True
        ShowDataString()
        ' This is set after ShowDataString, so the combo box starts at its first entry for the new
        ' data.
        ComboBoxCompensation.SelectedIndex = 0

    End Sub

    Private Sub ButtonProgram_Click(sender As Object, e As EventArgs) Handles ButtonProgram.Click

        Dim dataVerString As String
        Dim da(2048) As Byte
        Dim i As UInt32

        ' With no connection, only the progress bar is hidden and Timer1 re-enabled. Timer1 is
        ' re-enabled at the end in every case.
        If ftConnectStatus <> 0 Then

            Timer1.Enabled = False
            EnableAllFunctions(False)
            ProgressBar.Value = 0
            ProgressBar.Visible = True

            'make string to eep data array
            CollectData()
            ConvertAvrStringToEepData(avrDataString)

            'write data to avr
            LabelProgram.BackColor = Color.Khaki
            LabelProgram.Text = "programming"
            ' DoEvents lets the label repaint before the blocking transfer starts.
            Application.DoEvents()

            AVR_SetAddress(7) 'seek to start of data

            i = 0
            ' Progress is a percentage of bytes written. For example, with dataArraySize 194,
            ' after 97 bytes the bar shows (97/194)*100 = 50.
            Do While i < dataArraySize
                AVR_WriteEeprom(dataArray(i))
                ' A failed write jumps past verification and AVR_ApplyNewSettings straight to the
                ' status display.
                If comErr = 1 Then GoTo ende
                i = i + 1
                ProgressBar.Value = (i / dataArraySize) * 100
            Loop

            'read avr again and check
            LabelProgram.BackColor = Color.Gold
            LabelProgram.Text = "verifying"
            Application.DoEvents()
            dataVerString = ConvertAvrEepDataToString(ReadAllEep(194))
            ' This snapshot is needed because ConvertAvrStringToEepData below overwrites dataArray
            ' with the read-back data. The first dataArraySize bytes of both are then compared.
            For i = 0 To 2047
                da(i) = dataArray(i)
            Next
            ConvertAvrStringToEepData(dataVerString)
            For i = 0 To (dataArraySize - 1)
                If da(i) <> dataArray(i) Then
                    comErr = 1
                    GoTo ende
                End If
            Next

            'apply new data
            AVR_ApplyNewSettings()

ende:
            If comErr = 0 Then
                LabelProgram.BackColor = Color.LightGreen
                LabelProgram.Text = "ok"
            End If
            If comErr = 1 Then
                LabelProgram.BackColor = Color.Salmon
                LabelProgram.Text = "error"
            End If

            EnableAllFunctions(True)
        End If

        ProgressBar.Visible = False
        Timer1.Enabled = True

    End Sub

    Private Sub ButtonRead_Click(sender As Object, e As EventArgs) Handles ButtonRead.Click

        If ftConnectStatus <> 0 Then

            Timer1.Enabled = False
            EnableAllFunctions(False)
            ProgressBar.Value = 0
            ProgressBar.Visible = True

            'read data from avr
            LabelRead.BackColor = Color.Khaki
            LabelRead.Text = "reading"
            Application.DoEvents()
            avrEepDataString = ReadAllEep(194)

            If comErr = 1 Then GoTo ende

            'read avr again and check
            LabelRead.BackColor = Color.Gold
            LabelRead.Text = "verifying"
            Application.DoEvents()
            ' The second read is compared as a whole string, so any differing byte marks the read
            ' as failed.
            If avrEepDataString <> ReadAllEep(194) Then comErr = 1
            If comErr = 1 Then GoTo ende

            LabelRead.BackColor = Color.LightGreen
            LabelRead.Text = "ok"

            'convert data and show
            avrDataString = ConvertAvrEepDataToString(avrEepDataString)
            ShowDataString()
            ComboBoxCompensation.SelectedIndex = 0

ende:
            ' The success colour and text were already set before conversion, so only the error
            ' case is handled here.
            If comErr = 1 Then
                LabelRead.BackColor = Color.Salmon
                LabelRead.Text = "error"
            End If

            EnableAllFunctions(True)
        End If

        ProgressBar.Visible = False
        Timer1.Enabled = True

    End Sub

End Class
