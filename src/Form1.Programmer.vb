Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The USB programmer, an FTDI chip driven through FTDI's D2XX driver. Each exchange with the
    ''' controller behind it is a command of single bytes and a one-byte answer.
    ''' </summary>
    Dim ftdiDevice As New FTD2XX_NET.FTDI

    ''' <summary>
    ''' Opens the programmer if it isn't open yet, then identifies the controller by reading
    ''' addresses 0 to 8. ftConnectStatus is 1 only while the controller answers.
    ''' </summary>
    Friend Sub AVR_Connect()
        ftConnectStatus = 0
        If Not ftdiDevice.IsOpen Then
            ftStatus = ftdiDevice.GetNumberOfDevices(data)
            If data = 0 Then Exit Sub
            ftStatus = ftdiDevice.OpenByIndex(0)
            If ftStatus <> FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then Exit Sub
            ftdiDevice.SetBaudRate(19200)
            ftdiDevice.SetTimeouts(500, 500)
        End If
        ReadAllEep(9)
        If comErr = 0 Then ftConnectStatus = 1
    End Sub

    ''' <summary>
    ''' Every second, and at once on Monitor, connects and shows the programmer, the controller and
    ''' its software version.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick, ConnectToolStripMenuItem.Click
        AVR_Connect()
        If ftdiDevice.IsOpen Then
            TextBoxFTconnect.Text = "connected"
            TextBoxFTconnect.BackColor = Color.LightGreen
        Else
            TextBoxFTconnect.Text = "not connected"
            TextBoxFTconnect.BackColor = Color.Salmon
        End If
        If ftConnectStatus <> 0 Then
            TextBoxAVRconnect.Text = AvrDeviceVerTxt
            TextBoxAVRconnect.BackColor = Color.LightGreen
        Else
            TextBoxAVRconnect.Text = "not connected"
            TextBoxAVRconnect.BackColor = Color.Salmon
        End If
        TextBoxSoftwareVer.Text = AvrSoftwareVer
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    ''' <summary>
    ''' Sends one command and gives the controller's answer. No answer within the read time-out
    ''' sets comErr = 1.
    ''' </summary>
    Private Function AVR_Command(ByVal ParamArray txData() As Byte) As Byte
        txSize = txData.Length
        ftStatus = ftdiDevice.Write(txData, txSize, bW)
        If ftStatus <> FTD2XX_NET.FTDI.FT_STATUS.FT_OK Or bW <> txSize Then
            comErr = 1
            Return 0
        End If
        ReDim rxData(0)
        ftStatus = ftdiDevice.Read(rxData, 1, rxSize)
        If ftStatus <> FTD2XX_NET.FTDI.FT_STATUS.FT_OK Or rxSize <> 1 Then comErr = 1
        Return rxData(0)
    End Function

    ''' <summary>
    ''' Begins a new exchange (comErr = 0) at an EEPROM address; reads and writes go on from it.
    ''' </summary>
    Friend Sub AVR_SetAddress(ByVal address As UInt32)
        comErr = 0
        If AVR_Command(Asc("A"), address And &HFF, address >> 8) <> Asc("A") Then comErr = 1
    End Sub

    Friend Sub AVR_WriteEeprom(ByVal value As Byte)
        If AVR_Command(Asc("W"), value) <> value Then comErr = 1
    End Sub

    Friend Sub AVR_ApplyNewSettings()
        If AVR_Command(Asc("S")) <> Asc("S") Then comErr = 1
    End Sub

    ''' <summary>
    ''' Reads addresses 0 to count - 1. Addresses 0 to 8 give the device name and the boot, software
    ''' and data versions, two decimal digits a byte; the rest comes back as two hex digits a byte.
    ''' </summary>
    Friend Function ReadAllEep(ByVal count As UInt32) As String
        Dim eep(count - 1) As Byte
        Dim i As UInt32

        AVR_SetAddress(0)
        For i = 0 To count - 1
            If comErr = 0 Then eep(i) = AVR_Command(Asc("R"))
            ProgressBar.Value = ((i + 1) / count) * 100
        Next
        If comErr = 0 Then
            AvrDeviceVerTxt = GetDeviceName(eep(0) + eep(1) * 256)
            AvrBootVer = eep(2).ToString("00")
            AvrSoftwareVer = eep(3).ToString("00") & eep(4).ToString("00")
            AvrDataVer = eep(7).ToString("00") & eep(8).ToString("00")
        End If

        ReadAllEep = ""
        For i = 9 To count - 1
            ReadAllEep &= eep(i).ToString("X2")
        Next
    End Function

    ''' <summary>
    ''' Enables or disables what could start another action while a transfer runs.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal enable As Boolean)
        MenuStrip1.Enabled = enable
        ButtonProgram.Enabled = enable
        ButtonRead.Enabled = enable
        TabControl1.Enabled = enable
    End Sub

End Class
