''' <summary>
''' The settings text of a .zee file, and its packing into the controller's EEPROM bytes.
''' </summary>
Public Class SettingsTextTests

    Private Const Settings As String = "00: " & vbCrLf & "01: PSR-P02 <device ver>" & vbCrLf & "0b: 5 12 <nr ign points>" & vbCrLf & "0c: 8500 <shift light>"

    <Fact>
    Public Sub FindsEachValueByItsTagAndPlace()
        dataError = 0
        ' The place counts the values after a tag from zero, so place 1 of "0b:" is its second
        ' value.
        Dim position = GetDataPosition(Settings, "0b:", 1)
        Assert.Equal("12", Settings.Substring(position, GetDataLength(Settings, position)))
        position = GetDataPosition(Settings, "0c:", 0)
        Assert.Equal("8500", Settings.Substring(position, GetDataLength(Settings, position)))
        Assert.Equal(0, dataError)

        ' A tag that is absent ("0d:") and a tag with no value ("00:") are both errors. Each
        ' lookup starts with dataError at 0 because the test treats it as a flag that lookups set
        ' to 1.
        For Each missing In {"0d:", "00:"}
            dataError = 0
            GetDataPosition(Settings, missing, 0)
            Assert.Equal(1, dataError)
        Next
        dataError = 0
        ' "0b:" holds only two values, so place 2 is past its end.
        GetDataPosition(Settings, "0b:", 2)
        Assert.Equal(1, dataError)
    End Sub

    <Fact>
    Public Sub SettingsComeBackFromTheEepromBytes()
        Dim window = StartMainWindow()
        window.PowerJetOnRpm.Value = 15000
        window.Advance.Value = -2.5D
        window.CompAnglePoint1.Value = -1.5D
        window.IgnAnglePoint1Map1.Value = 30
        AvrDataVer = "0102"
        CollectData()
        ConvertAvrStringToEepData(avrDataString)
        ' The version text "0102" becomes the first two bytes, one byte per two digits.
        Assert.Equal({1, 2}, dataArray.Take(2).Select(Function(b) CInt(b)))
        ' Read low byte first, 44 and 1 make 300.
        Assert.Equal({44, 1}, dataArray.Skip(36).Take(2).Select(Function(b) CInt(b)))
        Assert.Equal(231, dataArray(154))
        Assert.Equal(150, dataArray(155))
        ' Read low byte first as a signed 16-bit value, 241 and 255 make -15, so negative settings
        ' are stored in two's complement.
        Assert.Equal({241, 255}, dataArray.Skip(157).Take(2).Select(Function(b) CInt(b)))

        Dim written = dataArray.Take(dataArraySize).ToArray()
        ' The two version bytes are dropped, and the rest are turned into text with two uppercase
        ' hex digits per byte.
        Dim settingsRead = ConvertAvrEepDataToString(String.Concat(written.Skip(2).Select(Function(b) b.ToString("X2"))))
        Assert.Contains("10: 15000 8000 <power jet>", settingsRead)
        Assert.Contains("0f: -2.5 <advance>", settingsRead)
        ' Packing the text that was read back must give the same bytes again.
        ConvertAvrStringToEepData(settingsRead)
        Assert.Equal(written, dataArray.Take(dataArraySize))
    End Sub

End Class
