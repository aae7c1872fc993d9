''' <summary>
''' Stand-in for FTDI's D2XX .NET wrapper (FTD2XX_NET.FTDI), which needs FTDI's Windows driver DLL.
''' It holds only the members that the program calls. The one USB programmer it finds is wired to
''' StandInController, a stand-in of the ignition controller, which answers the bytes written.
''' </summary>
Public Class FTDI

    Public Enum FT_STATUS
        FT_OK = 0
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
        FT_IO_ERROR = 4
    End Enum

    Private opened As Boolean

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return opened
        End Get
    End Property

    Public Function GetNumberOfDevices(ByRef devcount As UInt32) As FT_STATUS
        devcount = If(StandInController.Attached, 1, 0)
        Return FT_STATUS.FT_OK
    End Function

    Public Function OpenByIndex(ByVal index As UInt32) As FT_STATUS
        If index <> 0 Or Not StandInController.Attached Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        opened = True
        Return FT_STATUS.FT_OK
    End Function

    Public Function SetBaudRate(ByVal BaudRate As UInt32) As FT_STATUS
        Return If(opened, FT_STATUS.FT_OK, FT_STATUS.FT_DEVICE_NOT_OPENED)
    End Function

    Public Function SetTimeouts(ByVal ReadTimeout As UInt32, ByVal WriteTimeout As UInt32) As FT_STATUS
        Return If(opened, FT_STATUS.FT_OK, FT_STATUS.FT_DEVICE_NOT_OPENED)
    End Function

    ''' <summary>
    ''' Hands the bytes to the controller, which queues its answers.
    ''' </summary>
    Public Function Write(ByVal dataBuffer() As Byte, ByVal numBytesToWrite As Int32, ByRef numBytesWritten As UInt32) As FT_STATUS
        numBytesWritten = 0
        If Not opened Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
        If Not StandInController.Attached Then Return FT_STATUS.FT_IO_ERROR
        Do While numBytesWritten < numBytesToWrite
            StandInController.Receive(dataBuffer(numBytesWritten))
            numBytesWritten += 1
        Loop
        Return FT_STATUS.FT_OK
    End Function

    ''' <summary>
    ''' Takes up to numBytesToRead of the controller's answers. The controller answers at once, so
    ''' what it has not answered by now is what a read time-out leaves out.
    ''' </summary>
    Public Function Read(ByVal dataBuffer() As Byte, ByVal numBytesToRead As UInt32, ByRef numBytesRead As UInt32) As FT_STATUS
        numBytesRead = 0
        If Not opened Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
        Do While numBytesRead < numBytesToRead And StandInController.Answers.Count > 0
            dataBuffer(numBytesRead) = StandInController.Answers.Dequeue()
            numBytesRead += 1
        Loop
        Return FT_STATUS.FT_OK
    End Function

End Class
