''' <summary>
''' The programmer link, through the stand-in FTDI programmer and controller.
''' </summary>
Public Class ProgrammerLinkTests

    ''' <summary>
    ''' Connecting must give a status of 1 and report the controller's version as "PSR-P02". The two
    ''' bytes written after setting the address must come back as the first bytes of the read, in
    ''' order, as the hex text "5AA5".
    ''' </summary>
    <Fact>
    Public Sub WrittenBytesAreReadBack()
        Dim window = StartMainWindow()
        window.AVR_Connect()
        Assert.Equal(1, ftConnectStatus)
        Assert.Equal("PSR-P02", AvrDeviceVerTxt)

        window.AVR_SetAddress(9)
        window.AVR_WriteEeprom(&H5A)
        window.AVR_WriteEeprom(&HA5)
        Dim eeprom = window.ReadAllEep(194)
        Assert.Equal(0, comErr)
        Assert.Equal(370, eeprom.Length)
        Assert.StartsWith("5AA5", eeprom)
    End Sub

    <Fact>
    Public Sub NoAnswerIsAnError()
        Dim window = StartMainWindow()
        window.AVR_Connect()
        FTD2XX_NET.StandInController.Attached = False
        Try
            window.AVR_SetAddress(9)
            Assert.Equal(1, comErr)
            ' A failed link clears the connect status, and a new window fails the same way.
            window.AVR_Connect()
            Assert.Equal(0, ftConnectStatus)
            StartMainWindow().AVR_Connect()
            Assert.Equal(0, ftConnectStatus)
        Finally
            FTD2XX_NET.StandInController.Attached = True
        End Try
    End Sub

End Class
