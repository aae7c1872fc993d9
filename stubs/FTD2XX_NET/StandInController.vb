''' <summary>
''' Stand-in of the ignition controller behind the USB programmer: a 512-byte EEPROM that answers
''' the programmer's protocol, in single bytes. 'A', low, high sets the address and answers 'A';
''' 'W', value writes value there, moves to the next address and answers value; 'R' answers the
''' byte there and moves to the next address; 'S' takes the EEPROM as the new settings and
''' answers 'S'. Anything else gets no answer.
''' </summary>
Public Module StandInController

    ''' <summary>
    ''' 0–1 device code 512 (low byte first), 2 boot version, 3–4 software version, 7–8 data
    ''' version; the rest erased.
    ''' </summary>
    Public ReadOnly Eeprom() As Byte = NewEeprom()

    ''' <summary>
    ''' Whether the programmer is plugged in, with the controller behind it.
    ''' </summary>
    Public Attached As Boolean = True

    Friend ReadOnly Answers As New Queue(Of Byte)
    Private ReadOnly command As New List(Of Byte)
    Private address As Integer

    Private Function NewEeprom() As Byte()
        Dim memory(511) As Byte
        For i = 0 To 511
            memory(i) = &HFF
        Next
        memory(0) = 0
        memory(1) = 2
        memory(2) = 3
        memory(3) = 1
        memory(4) = 4
        memory(7) = 1
        memory(8) = 0
        Return memory
    End Function

    Friend Sub Receive(ByVal value As Byte)
        command.Add(value)
        Select Case ChrW(command(0))
            Case "A"
                If command.Count < 3 Then Return
                address = (command(1) Or CInt(command(2)) << 8) Mod Eeprom.Length
                Answers.Enqueue(AscW("A"))
            Case "W"
                If command.Count < 2 Then Return
                Eeprom(address) = command(1)
                address = (address + 1) Mod Eeprom.Length
                Answers.Enqueue(command(1))
            Case "R"
                Answers.Enqueue(Eeprom(address))
                address = (address + 1) Mod Eeprom.Length
            Case "S"
                Answers.Enqueue(AscW("S"))
        End Select
        command.Clear()
    End Sub

End Module
