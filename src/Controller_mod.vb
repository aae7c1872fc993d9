Module Controller_mod
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 2049 bytes, indexes 0 to 2048.
    ''' ConvertAvrStringToEepData writes only indexes 0 to 186, and any byte above that keeps
    ''' whatever it held before.
    ''' </summary>
    Public dataArray(2048) As Byte
    ''' <summary>
    ''' Count of meaningful bytes at the start of dataArray; ConvertAvrStringToEepData sets it to
    ''' 187 once it has written indexes 0 to 186.
    ''' </summary>
    Public dataArraySize As UInt32
    ''' <summary>
    ''' avrDataString is the tagged text that ShowDataString reads and CollectData overwrites line
    ''' by line.
    ''' </summary>
    Public avrEepDataString, avrDataString As String
    ''' <summary>
    ''' dataError becomes 1 whenever GetDataPosition cannot find a tag or a value. Only
    ''' ShowDataString sets it back to 0, so any other caller must clear it before checking it.
    ''' </summary>
    Public comErr, ftConnectStatus, dataError As Byte
    ''' <summary>
    ''' Both text builders write these strings verbatim after tags 01 to 04.
    ''' ConvertAvrStringToEepData reads the first four characters after "04:" as two two-digit
    ''' decimal numbers.
    ''' </summary>
    Public AvrDeviceVerTxt, AvrBootVer, AvrSoftwareVer, AvrDataVer, flashDataString As String

    ''' <summary>
    ''' Builds the tagged text from a hex dump in which byte k of the dataArray layout sits at hex
    ''' index 2*(k-2). For example, dataArray(36), the first word of ignition map 1, is read from
    ''' index 68, and dataArray(157) from index 310. The dump therefore starts at layout byte 2, and
    ''' it must hold at least 370 characters or Substring throws. Each line puts its values after
    ''' the tag, separated by single spaces, with a label in angle brackets, so that GetDataPosition
    ''' can later step through them value by value.
    ''' </summary>
    Public Function ConvertAvrEepDataToString(ByVal StringIn As String) As String
        Dim strIgnRpm1, strIgnRpm2, strIgnRpm3, strIgnRpm4, strIgnRpm5, strIgnRpm6, strIgnRpm7, strIgnRpm8, strIgnRpm9, strIgnRpm10, strIgnRpm11 As String
        Dim strIgnRpm12, strIgnRpm13, strIgnRpm14, strIgnRpm15, strIgnRpm16 As String
        Dim StringOut As String
        StringOut = "00: " & vbCrLf
        StringOut += "01: " & AvrDeviceVerTxt & " <device ver>" & vbCrLf
        StringOut += "02: " & AvrBootVer & " <boot ver>" & vbCrLf
        StringOut += "03: " & AvrSoftwareVer & " <software ver>" & vbCrLf
        StringOut += "04: " & AvrDataVer & " <data ver>" & vbCrLf
        ' The rev limit byte is shown times 100: "4B" gives 75, which becomes "7500".
        ' ConvertAvrStringToEepData divides by 100 to get the byte back.
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(0, 2)) * 100)
        StringOut += "05: " & strIgnRpm1 & " <rev limit>" & vbCrLf
        ' A plain byte, shown as read.
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(2, 2)))
        StringOut += "06: " & strIgnRpm1 & " <ign setting nr>" & vbCrLf
        'Ignition Map #1
        strIgnRpm1 = CStr(Convert16StrToDec(StringIn.Substring(68, 4)) / 10)
        ' Sixteen 16-bit words, low byte first, from hex index 68 to 131, each shown divided by
        ' 10. For example, "2C01" gives 300 and then "30". CStr formats the Double with the
        ' current culture's decimal separator, and CDbl reads it back with that same culture.
        strIgnRpm2 = CStr(Convert16StrToDec(StringIn.Substring(72, 4)) / 10)
        strIgnRpm3 = CStr(Convert16StrToDec(StringIn.Substring(76, 4)) / 10)
        strIgnRpm4 = CStr(Convert16StrToDec(StringIn.Substring(80, 4)) / 10)
        strIgnRpm5 = CStr(Convert16StrToDec(StringIn.Substring(84, 4)) / 10)
        strIgnRpm6 = CStr(Convert16StrToDec(StringIn.Substring(88, 4)) / 10)
        strIgnRpm7 = CStr(Convert16StrToDec(StringIn.Substring(92, 4)) / 10)
        strIgnRpm8 = CStr(Convert16StrToDec(StringIn.Substring(96, 4)) / 10)
        strIgnRpm9 = CStr(Convert16StrToDec(StringIn.Substring(100, 4)) / 10)
        strIgnRpm10 = CStr(Convert16StrToDec(StringIn.Substring(104, 4)) / 10)
        strIgnRpm11 = CStr(Convert16StrToDec(StringIn.Substring(108, 4)) / 10)
        strIgnRpm12 = CStr(Convert16StrToDec(StringIn.Substring(112, 4)) / 10)
        strIgnRpm13 = CStr(Convert16StrToDec(StringIn.Substring(116, 4)) / 10)
        strIgnRpm14 = CStr(Convert16StrToDec(StringIn.Substring(120, 4)) / 10)
        strIgnRpm15 = CStr(Convert16StrToDec(StringIn.Substring(124, 4)) / 10)
        strIgnRpm16 = CStr(Convert16StrToDec(StringIn.Substring(128, 4)) / 10)
        ' The line continuation joins the sixteen values with single spaces, ending in one space
        ' before the label.
        StringOut += "07: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & _
        strIgnRpm7 & " " & strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & _
        strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign angle #1>" & vbCrLf

        'Ignition Map #2
        strIgnRpm1 = CStr(Convert16StrToDec(StringIn.Substring(132, 4)) / 10)
        ' Map 2 starts at hex index 132, which is dataArray(68), right after map 1's last word at
        ' index 128.
        strIgnRpm2 = CStr(Convert16StrToDec(StringIn.Substring(136, 4)) / 10)
        strIgnRpm3 = CStr(Convert16StrToDec(StringIn.Substring(140, 4)) / 10)
        strIgnRpm4 = CStr(Convert16StrToDec(StringIn.Substring(144, 4)) / 10)
        strIgnRpm5 = CStr(Convert16StrToDec(StringIn.Substring(148, 4)) / 10)
        strIgnRpm6 = CStr(Convert16StrToDec(StringIn.Substring(152, 4)) / 10)
        strIgnRpm7 = CStr(Convert16StrToDec(StringIn.Substring(156, 4)) / 10)
        strIgnRpm8 = CStr(Convert16StrToDec(StringIn.Substring(160, 4)) / 10)
        strIgnRpm9 = CStr(Convert16StrToDec(StringIn.Substring(164, 4)) / 10)
        strIgnRpm10 = CStr(Convert16StrToDec(StringIn.Substring(168, 4)) / 10)
        strIgnRpm11 = CStr(Convert16StrToDec(StringIn.Substring(172, 4)) / 10)
        strIgnRpm12 = CStr(Convert16StrToDec(StringIn.Substring(176, 4)) / 10)
        strIgnRpm13 = CStr(Convert16StrToDec(StringIn.Substring(180, 4)) / 10)
        strIgnRpm14 = CStr(Convert16StrToDec(StringIn.Substring(184, 4)) / 10)
        strIgnRpm15 = CStr(Convert16StrToDec(StringIn.Substring(188, 4)) / 10)
        strIgnRpm16 = CStr(Convert16StrToDec(StringIn.Substring(192, 4)) / 10)
        StringOut += "08: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign angle #2>" & vbCrLf
        'RPM Map #1
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(228, 2)))
        ' Sixteen single bytes from hex index 228, which is dataArray(116). Each is shown with
        ' "00" appended rather than multiplied, so "2D" gives 45 and then "4500". The text
        ' therefore reads as byte times 100.
        strIgnRpm2 = CStr(ConvertStrToDec(StringIn.Substring(230, 2)))
        strIgnRpm3 = CStr(ConvertStrToDec(StringIn.Substring(232, 2)))
        strIgnRpm4 = CStr(ConvertStrToDec(StringIn.Substring(234, 2)))
        strIgnRpm5 = CStr(ConvertStrToDec(StringIn.Substring(236, 2)))
        strIgnRpm6 = CStr(ConvertStrToDec(StringIn.Substring(238, 2)))
        strIgnRpm7 = CStr(ConvertStrToDec(StringIn.Substring(240, 2)))
        strIgnRpm8 = CStr(ConvertStrToDec(StringIn.Substring(242, 2)))
        strIgnRpm9 = CStr(ConvertStrToDec(StringIn.Substring(244, 2)))
        strIgnRpm10 = CStr(ConvertStrToDec(StringIn.Substring(246, 2)))
        strIgnRpm11 = CStr(ConvertStrToDec(StringIn.Substring(248, 2)))
        strIgnRpm12 = CStr(ConvertStrToDec(StringIn.Substring(250, 2)))
        strIgnRpm13 = CStr(ConvertStrToDec(StringIn.Substring(252, 2)))
        strIgnRpm14 = CStr(ConvertStrToDec(StringIn.Substring(254, 2)))
        strIgnRpm15 = CStr(ConvertStrToDec(StringIn.Substring(256, 2)))
        strIgnRpm16 = CStr(ConvertStrToDec(StringIn.Substring(258, 2)))
        ' Because each value already ends in "00 ", the extra " " before the label leaves two
        ' spaces between the last value and the label on this line.
        StringOut += "09: " & strIgnRpm1 & "00 " & strIgnRpm2 & "00 " & strIgnRpm3 & "00 " & strIgnRpm4 & "00 " & strIgnRpm5 & "00 " & strIgnRpm6 & "00 " & strIgnRpm7 & "00 " & _
        strIgnRpm8 & "00 " & strIgnRpm9 & "00 " & strIgnRpm10 & "00 " & strIgnRpm11 & "00 " & strIgnRpm12 & "00 " & strIgnRpm13 & "00 " & strIgnRpm14 & "00 " & strIgnRpm15 & "00 " & strIgnRpm16 & "00 " & " <ign rev #1>" & vbCrLf
        'RPM Map #2
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(260, 2)))
        ' Map 2 starts at hex index 260, which is dataArray(132). Hex index 292, which is
        ' dataArray(148), is then skipped before the point counts at 294.
        strIgnRpm2 = CStr(ConvertStrToDec(StringIn.Substring(262, 2)))
        strIgnRpm3 = CStr(ConvertStrToDec(StringIn.Substring(264, 2)))
        strIgnRpm4 = CStr(ConvertStrToDec(StringIn.Substring(266, 2)))
        strIgnRpm5 = CStr(ConvertStrToDec(StringIn.Substring(268, 2)))
        strIgnRpm6 = CStr(ConvertStrToDec(StringIn.Substring(270, 2)))
        strIgnRpm7 = CStr(ConvertStrToDec(StringIn.Substring(272, 2)))
        strIgnRpm8 = CStr(ConvertStrToDec(StringIn.Substring(274, 2)))
        strIgnRpm9 = CStr(ConvertStrToDec(StringIn.Substring(276, 2)))
        strIgnRpm10 = CStr(ConvertStrToDec(StringIn.Substring(278, 2)))
        strIgnRpm11 = CStr(ConvertStrToDec(StringIn.Substring(280, 2)))
        strIgnRpm12 = CStr(ConvertStrToDec(StringIn.Substring(282, 2)))
        strIgnRpm13 = CStr(ConvertStrToDec(StringIn.Substring(284, 2)))
        strIgnRpm14 = CStr(ConvertStrToDec(StringIn.Substring(286, 2)))
        strIgnRpm15 = CStr(ConvertStrToDec(StringIn.Substring(288, 2)))
        strIgnRpm16 = CStr(ConvertStrToDec(StringIn.Substring(290, 2)))
        StringOut += "0a: " & strIgnRpm1 & "00 " & strIgnRpm2 & "00 " & strIgnRpm3 & "00 " & strIgnRpm4 & "00 " & strIgnRpm5 & "00 " & strIgnRpm6 & "00 " & strIgnRpm7 & "00 " & _
        strIgnRpm8 & "00 " & strIgnRpm9 & "00 " & strIgnRpm10 & "00 " & strIgnRpm11 & "00 " & strIgnRpm12 & "00 " & strIgnRpm13 & "00 " & strIgnRpm14 & "00 " & strIgnRpm15 & "00 " & strIgnRpm16 & "00 " & " <ign rev #2>" & vbCrLf
        'Number of Ign Points
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(294, 2)))
        ' Two plain bytes, one per map, from hex indexes 294 and 296.
        strIgnRpm2 = CStr(ConvertStrToDec(StringIn.Substring(296, 2)))
        StringOut += "0b: " & strIgnRpm1 & " " & strIgnRpm2 & " <nr ign points>" & vbCrLf
        'Shift Light
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(298, 2)) * 100)
        ' Shift light is shown times 100 and kill time times 10, so a kill time byte of 25 becomes
        ' "250". ConvertAvrStringToEepData divides by the same factors.
        StringOut += "0c: " & strIgnRpm1 & " <shift light>" & vbCrLf
        'Kill Time
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(300, 2)) * 10)
        StringOut += "0d: " & strIgnRpm1 & " <kill time>" & vbCrLf
        'Ignition Map Switch
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(302, 2)))
        ' Shown as the raw byte. ShowDataString hands this text to CBool, so "0" unchecks the box
        ' and any other number checks it.
        StringOut += "0e: " & strIgnRpm1 & " <ign sw>" & vbCrLf
        'Advance
        strIgnRpm1 = CStr(ConvertStrToSignedDec(StringIn.Substring(304, 2)) / 10)
        ' ConvertStrToSignedDec reads the byte as two's complement, then divides by 10. For
        ' example, "F1" gives -15 and then "-1.5".
        StringOut += "0f: " & strIgnRpm1 & " <advance>" & vbCrLf
        'Power Jet
        strIgnRpm1 = CStr(ConvertStrToDec(StringIn.Substring(306, 2)) * 100)
        strIgnRpm2 = CStr(ConvertStrToDec(StringIn.Substring(308, 2)) * 100)
        ' Two bytes, each shown times 100.
        StringOut += "10: " & strIgnRpm1 & " " & strIgnRpm2 & " <power jet>" & vbCrLf
        'Comp Curve
        strIgnRpm1 = CStr(Convert16StrToSignedDec(StringIn.Substring(310, 4)) / 10)
        ' Fifteen signed 16-bit words, low byte first, from hex index 310 to 369, each divided by
        ' 10. "F1FF" gives -15 and then "-1.5". This last field is why StringIn must reach 370
        ' characters.
        strIgnRpm2 = CStr(Convert16StrToSignedDec(StringIn.Substring(314, 4)) / 10)
        strIgnRpm3 = CStr(Convert16StrToSignedDec(StringIn.Substring(318, 4)) / 10)
        strIgnRpm4 = CStr(Convert16StrToSignedDec(StringIn.Substring(322, 4)) / 10)
        strIgnRpm5 = CStr(Convert16StrToSignedDec(StringIn.Substring(326, 4)) / 10)
        strIgnRpm6 = CStr(Convert16StrToSignedDec(StringIn.Substring(330, 4)) / 10)
        strIgnRpm7 = CStr(Convert16StrToSignedDec(StringIn.Substring(334, 4)) / 10)
        strIgnRpm8 = CStr(Convert16StrToSignedDec(StringIn.Substring(338, 4)) / 10)
        strIgnRpm9 = CStr(Convert16StrToSignedDec(StringIn.Substring(342, 4)) / 10)
        strIgnRpm10 = CStr(Convert16StrToSignedDec(StringIn.Substring(346, 4)) / 10)
        strIgnRpm11 = CStr(Convert16StrToSignedDec(StringIn.Substring(350, 4)) / 10)
        strIgnRpm12 = CStr(Convert16StrToSignedDec(StringIn.Substring(354, 4)) / 10)
        strIgnRpm13 = CStr(Convert16StrToSignedDec(StringIn.Substring(358, 4)) / 10)
        strIgnRpm14 = CStr(Convert16StrToSignedDec(StringIn.Substring(362, 4)) / 10)
        strIgnRpm15 = CStr(Convert16StrToSignedDec(StringIn.Substring(366, 4)) / 10)
        StringOut += "11: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & "<comp curve>" & vbCrLf
        Return StringOut
    End Function

    ''' <summary>
    ''' Packs a tagged text, in the layout of ConvertAvrEepDataToString or CollectData, into
    ''' dataArray bytes 0 to 186. Each value is located by tag and index through GetDataPosition and
    ''' GetDataLength, then scaled back to the stored unit. A Double assigned to a Byte slot is
    ''' rounded to the nearest even integer at .5 and throws OverflowException outside 0 to 255.
    ''' CByte and CDbl on text parse decimal, not hex.
    ''' </summary>
    Public Sub ConvertAvrStringToEepData(ByRef dataString As String)
        Dim i As Byte
        Dim temp As Integer
        Dim dataPosition, dataLength As UInt32
        dataPosition = (GetDataPosition(dataString, "04:", 0))
        ' The first four characters after "04:" are taken as two two-digit decimal numbers for
        ' bytes 0 and 1, without checking where the value ends.
        dataArray(0) = CByte(dataString.Substring(dataPosition, 2))
        dataArray(1) = CByte(dataString.Substring(dataPosition + 2, 2))
        'RevLimit
        dataPosition = (GetDataPosition(dataString, "05:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        ' The text "7500" gives 75. The text "12050" gives 120.5, and the Byte conversion rounds
        ' that to the even 120.
        dataArray(2) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        'Ignition Setting
        dataPosition = (GetDataPosition(dataString, "06:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(3) = CByte(dataString.Substring(dataPosition, dataLength))
        ' Bytes 4 to 35 get the fixed pair 170, 0 sixteen times, whatever the text says.
        ' ConvertAvrEepDataToString never reads this range, which is hex indexes 4 to 67.
        For i = 0 To 15
            'Rpm Points empty
            dataArray(4 + (2 * i)) = 170
            dataArray(5 + (2 * i)) = 0
        Next
        For i = 0 To 15
            'Ignition Map #1
            dataPosition = (GetDataPosition(dataString, "07:", i))
            dataLength = GetDataLength(dataString, dataPosition)
            ' The degree value times 10 is rounded into the Integer temp. For example, "30" gives
            ' 300, and "-1.5" gives -15.
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            ' Stored low byte first, the order Convert16StrToDec expects. 300 gives 44 (2C) then
            ' 1. -15 gives F1 then FF, because the masks read its two's complement bits. Bits
            ' above the low 16 are not stored.
            dataArray(36 + (2 * i)) = (temp) And &HFF
            dataArray(37 + (2 * i)) = (temp And &HFF00) >> 8
        Next
        For i = 0 To 15
            'Ignition Map #2
            dataPosition = (GetDataPosition(dataString, "08:", i))
            dataLength = GetDataLength(dataString, dataPosition)
            temp = (CDbl(dataString.Substring(dataPosition, dataLength)) * 10)
            dataArray(68 + (2 * i)) = (temp) And &HFF
            dataArray(69 + (2 * i)) = (temp And &HFF00) >> 8
        Next
        'Rpm Points #2
        For i = 0 To 15
            ' Bytes 100 to 115 are always 20, 30, and so on up to 170. They are computed here and
            ' never taken from the text.
            temp = 20 + (10 * i)
            dataArray(100 + i) = (temp)
        Next
        'RPM Map #1
        For i = 0 To 15
            dataPosition = (GetDataPosition(dataString, "09:", i))
            dataLength = GetDataLength(dataString, dataPosition)
            ' The text holds the full rpm, so "4500" / 100 gives the byte 45. This reverses the
            ' "00" suffix added by ConvertAvrEepDataToString.
            dataArray(116 + i) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        Next
        'RPM Map #2
        For i = 0 To 15
            dataPosition = (GetDataPosition(dataString, "0a:", i))
            dataLength = GetDataLength(dataString, dataPosition)
            dataArray(132 + i) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        Next
        'Ign Map #1
        dataArray(148) = 5
        ' Byte 148 was just fixed at 5. Bytes 149 and 150 take the first and second values of the
        ' "0b:" line.
        dataPosition = (GetDataPosition(dataString, "0b:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(149) = (CByte(dataString.Substring(dataPosition, dataLength)))
        'Ign Map #2
        dataPosition = (GetDataPosition(dataString, "0b:", 1))
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(150) = (CByte(dataString.Substring(dataPosition, dataLength)))
        'ShiftLight
        dataPosition = (GetDataPosition(dataString, "0c:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        ' The divisors 100 and 10 undo the factors ConvertAvrEepDataToString applies to shift
        ' light and kill time. For example, "250" gives 25.
        dataArray(151) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        'Kill Time
        dataPosition = (GetDataPosition(dataString, "0d:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(152) = CDbl(dataString.Substring(dataPosition, dataLength)) / 10
        'Ign Map Switch
        dataPosition = (GetDataPosition(dataString, "0e:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        ' Read as a decimal byte, so the text must be a whole number from 0 to 255, such as the
        ' "0" or "1" CollectData writes.
        dataArray(153) = CByte(dataString.Substring(dataPosition, dataLength))
        'Advance
        dataPosition = (GetDataPosition(dataString, "0f:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        ' The And converts the Double to a whole number and keeps its two's complement low byte.
        ' "-1.5" gives -15 and then 241 (F1), which ConvertStrToSignedDec reads back as -15.
        dataArray(154) = (CDbl(dataString.Substring(dataPosition, dataLength)) * 10) And &HFF
        'PowerJet
        dataPosition = (GetDataPosition(dataString, "10:", 0))
        dataLength = GetDataLength(dataString, dataPosition)
        ' The first value of "10:" goes to byte 155 and the second to byte 156, each divided by
        ' 100.
        dataArray(155) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        dataPosition = (GetDataPosition(dataString, "10:", 1))
        dataLength = GetDataLength(dataString, dataPosition)
        dataArray(156) = CDbl(dataString.Substring(dataPosition, dataLength)) / 100
        'Comp Curve
        For i = 0 To 14
            ' Fifteen signed words at bytes 157 to 186, packed in the same way as the ignition
            ' maps.
            dataPosition = (GetDataPosition(dataString, "11:", i))
            dataLength = GetDataLength(dataString, dataPosition)
            temp = CDbl(dataString.Substring(dataPosition, dataLength)) * 10
            dataArray(157 + (2 * i)) = (temp) And &HFF
            dataArray(158 + (2 * i)) = (temp And &HFF00) >> 8
        Next
        ' 157 + 2*15 = 187, one past the last byte written.
        dataArraySize = 187
    End Sub

    ''' <summary>
    ''' Fills Form1's fields from avrDataString, which must already hold a tagged text. Values are
    ''' copied as text, in the units the text uses, with no scaling. A failed lookup gives position
    ''' 0, so that field receives the text's first token, and the error box appears once at the end
    ''' rather than stopping the fill.
    ''' </summary>
    Public Sub ShowDataString()
        Dim i As Byte
        Dim dataPosition, dataLength As UInt32
        ' Cleared here so that the message at the end reflects only this run's lookups.
        dataError = 0
        dataPosition = (GetDataPosition(avrDataString, "05:", 0))
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.RevLimit.Text = avrDataString.Substring(dataPosition, dataLength)
        dataPosition = (GetDataPosition(avrDataString, "06:", 0))
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.IgnitionMap.Text = avrDataString.Substring(dataPosition, dataLength)
        For i = 0 To 15
            dataPosition = (GetDataPosition(avrDataString, "07:", i)) 'Ignition Map #1
            dataLength = GetDataLength(avrDataString, dataPosition)
            ' Each pass finds value i of the line, and the If chain writes it to the one control
            ' whose number is i + 1.
            If (i = 0) Then Form1.IgnAnglePoint1Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 1) Then Form1.IgnAnglePoint2Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 2) Then Form1.IgnAnglePoint3Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 3) Then Form1.IgnAnglePoint4Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 4) Then Form1.IgnAnglePoint5Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 5) Then Form1.IgnAnglePoint6Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 6) Then Form1.IgnAnglePoint7Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 7) Then Form1.IgnAnglePoint8Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 8) Then Form1.IgnAnglePoint9Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 9) Then Form1.IgnAnglePoint10Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 10) Then Form1.IgnAnglePoint11Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 11) Then Form1.IgnAnglePoint12Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 12) Then Form1.IgnAnglePoint13Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 13) Then Form1.IgnAnglePoint14Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 14) Then Form1.IgnAnglePoint15Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 15) Then Form1.IgnAnglePoint16Map1.Text = avrDataString.Substring(dataPosition, dataLength)
        Next
        For i = 0 To 15
            dataPosition = (GetDataPosition(avrDataString, "08:", i)) 'Ignition Map #2
            dataLength = GetDataLength(avrDataString, dataPosition)
            If (i = 0) Then Form1.IgnAnglePoint1Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 1) Then Form1.IgnAnglePoint2Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 2) Then Form1.IgnAnglePoint3Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 3) Then Form1.IgnAnglePoint4Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 4) Then Form1.IgnAnglePoint5Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 5) Then Form1.IgnAnglePoint6Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 6) Then Form1.IgnAnglePoint7Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 7) Then Form1.IgnAnglePoint8Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 8) Then Form1.IgnAnglePoint9Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 9) Then Form1.IgnAnglePoint10Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 10) Then Form1.IgnAnglePoint11Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 11) Then Form1.IgnAnglePoint12Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 12) Then Form1.IgnAnglePoint13Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 13) Then Form1.IgnAnglePoint14Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 14) Then Form1.IgnAnglePoint15Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 15) Then Form1.IgnAnglePoint16Map2.Text = avrDataString.Substring(dataPosition, dataLength)
        Next
        For i = 0 To 15
            dataPosition = (GetDataPosition(avrDataString, "09:", i)) 'Ign Rpm Points #1
            dataLength = GetDataLength(avrDataString, dataPosition)
            If (i = 0) Then Form1.IgnRpmPoint1Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 1) Then Form1.IgnRpmPoint2Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 2) Then Form1.IgnRpmPoint3Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 3) Then Form1.IgnRpmPoint4Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 4) Then Form1.IgnRpmPoint5Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 5) Then Form1.IgnRpmPoint6Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 6) Then Form1.IgnRpmPoint7Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 7) Then Form1.IgnRpmPoint8Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 8) Then Form1.IgnRpmPoint9Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 9) Then Form1.IgnRpmPoint10Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 10) Then Form1.IgnRpmPoint11Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 11) Then Form1.IgnRpmPoint12Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 12) Then Form1.IgnRpmPoint13Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 13) Then Form1.IgnRpmPoint14Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 14) Then Form1.IgnRpmPoint15Map1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 15) Then Form1.IgnRpmPoint16Map1.Text = avrDataString.Substring(dataPosition, dataLength)
        Next
        For i = 0 To 15
            dataPosition = (GetDataPosition(avrDataString, "0a:", i)) 'Ign Rpm Points #2
            dataLength = GetDataLength(avrDataString, dataPosition)
            If (i = 0) Then Form1.IgnRpmPoint1Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 1) Then Form1.IgnRpmPoint2Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 2) Then Form1.IgnRpmPoint3Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 3) Then Form1.IgnRpmPoint4Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 4) Then Form1.IgnRpmPoint5Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 5) Then Form1.IgnRpmPoint6Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 6) Then Form1.IgnRpmPoint7Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 7) Then Form1.IgnRpmPoint8Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 8) Then Form1.IgnRpmPoint9Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 9) Then Form1.IgnRpmPoint10Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 10) Then Form1.IgnRpmPoint11Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 11) Then Form1.IgnRpmPoint12Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 12) Then Form1.IgnRpmPoint13Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 13) Then Form1.IgnRpmPoint14Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 14) Then Form1.IgnRpmPoint15Map2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 15) Then Form1.IgnRpmPoint16Map2.Text = avrDataString.Substring(dataPosition, dataLength)
        Next
        dataPosition = (GetDataPosition(avrDataString, "0b:", 0)) 'Nr Ign Points Map #1
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.NrIgnPoints1.Text = avrDataString.Substring(dataPosition, dataLength) 'no /10
        dataPosition = (GetDataPosition(avrDataString, "0b:", 1)) 'Nr Ign Points Map #2
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.NrIgnPoints2.Text = avrDataString.Substring(dataPosition, dataLength) 'no /10
        dataPosition = (GetDataPosition(avrDataString, "0c:", 0)) 'ShiftLight
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.ShiftLight.Text = avrDataString.Substring(dataPosition, dataLength) 'no /100
        dataPosition = (GetDataPosition(avrDataString, "0d:", 0)) 'Kill Time
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.ShiftKillTime.Text = avrDataString.Substring(dataPosition, dataLength) 'no /100
        dataPosition = (GetDataPosition(avrDataString, "0e:", 0)) 'Ign Map Switch
        dataLength = GetDataLength(avrDataString, dataPosition)
        ' CBool turns "0" into False and any other number into True.
        Form1.IgnMapSw.Checked = CBool(avrDataString.Substring(dataPosition, dataLength))
        dataPosition = (GetDataPosition(avrDataString, "0f:", 0)) 'Advance
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.Advance.Text = avrDataString.Substring(dataPosition, dataLength) 'no /10
        dataPosition = (GetDataPosition(avrDataString, "10:", 0)) 'PowerJet
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.PowerJetOnRpm.Text = avrDataString.Substring(dataPosition, dataLength) 'no *10
        dataPosition = (GetDataPosition(avrDataString, "10:", 1)) 'PowerJet
        dataLength = GetDataLength(avrDataString, dataPosition)
        Form1.PowerJetOffRpm.Text = avrDataString.Substring(dataPosition, dataLength) 'no *10
        For i = 0 To 14
            dataPosition = (GetDataPosition(avrDataString, "11:", i)) 'Comp Curve
            dataLength = GetDataLength(avrDataString, dataPosition)
            If (i = 0) Then Form1.CompAnglePoint1.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 1) Then Form1.CompAnglePoint2.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 2) Then Form1.CompAnglePoint3.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 3) Then Form1.CompAnglePoint4.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 4) Then Form1.CompAnglePoint5.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 5) Then Form1.CompAnglePoint6.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 6) Then Form1.CompAnglePoint7.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 7) Then Form1.CompAnglePoint8.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 8) Then Form1.CompAnglePoint9.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 9) Then Form1.CompAnglePoint10.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 10) Then Form1.CompAnglePoint11.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 11) Then Form1.CompAnglePoint12.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 12) Then Form1.CompAnglePoint13.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 13) Then Form1.CompAnglePoint14.Text = avrDataString.Substring(dataPosition, dataLength)
            If (i = 14) Then Form1.CompAnglePoint15.Text = avrDataString.Substring(dataPosition, dataLength)
        Next
        ' Runs after every Text is set, so that each NumericUpDown's Value matches its text before
        ' CollectData reads Value.
        TakeShownValues(Form1)
        ' A single message covers any number of failed lookups.
        If (dataError = 1) Then MsgBox("Data error!", , "Error!")
    End Sub

    ''' <summary>
    ''' Mono's NumericUpDown loses a Text that is set after its Value was read back in the format it
    ''' shows: the new text is shown, but Value keeps the old number. Setting each text once more
    ''' makes Value take what is shown, as Windows Forms does at once.
    ''' </summary>
    Public Sub TakeShownValues(ByVal parent As Control)
        ' Walks the control tree depth first. NumericUpDown controls are reset, and every other
        ' control is searched for more.
        Dim shown As String
        For Each item As Control In parent.Controls
            If TypeOf item Is NumericUpDown Then
                shown = item.Text
                ' Going through an empty text makes the second assignment a change from the
                ' current text, not a repeat of it.
                item.Text = ""
                item.Text = shown
            Else
                ' Containers such as panels and group boxes are searched in turn. A
                ' NumericUpDown's own child controls are not visited.
                TakeShownValues(item)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds avrDataString from Form1's current Values, replacing its whole content, with the
    ''' same tags and order that ConvertAvrStringToEepData and ShowDataString read. Each Decimal
    ''' Value is turned into text by the assignment to a String, using the current culture's format.
    ''' Rpm fields are written as their full Value, such as "4500", with no "00" suffix.
    ''' </summary>
    Public Sub CollectData()
        Dim strIgnRpm1, strIgnRpm2, strIgnRpm3, strIgnRpm4, strIgnRpm5, strIgnRpm6, strIgnRpm7, strIgnRpm8, strIgnRpm9, strIgnRpm10, strIgnRpm11 As String
        Dim strIgnRpm12, strIgnRpm13, strIgnRpm14, strIgnRpm15, strIgnRpm16 As String

        avrDataString = "00: " & vbCrLf
        If Not (AvrDeviceVerTxt = "") Then avrDataString += "01: " & AvrDeviceVerTxt & " <device ver>" & vbCrLf
        If (AvrDeviceVerTxt = "") Then avrDataString += "01: " & "PSR-P02" & " <device ver>" & vbCrLf
        avrDataString += "02: " & AvrBootVer & " <boot ver>" & vbCrLf
        avrDataString += "03: " & AvrSoftwareVer & " <software ver>" & vbCrLf
        avrDataString += "04: " & AvrDataVer & " <data ver>" & vbCrLf
        ' Value is a Decimal, and assigning it to a String gives its text, such as "7500".
        strIgnRpm1 = Form1.RevLimit.Value
        avrDataString += "05: " & strIgnRpm1 & " <rev limit>" & vbCrLf
        strIgnRpm1 = Form1.IgnitionMap.Value
        avrDataString += "06: " & strIgnRpm1 & " <ign setting nr>" & vbCrLf
        'Ignition Map #1
        strIgnRpm1 = Form1.IgnAnglePoint1Map1.Value
        strIgnRpm2 = Form1.IgnAnglePoint2Map1.Value
        strIgnRpm3 = Form1.IgnAnglePoint3Map1.Value
        strIgnRpm4 = Form1.IgnAnglePoint4Map1.Value
        strIgnRpm5 = Form1.IgnAnglePoint5Map1.Value
        strIgnRpm6 = Form1.IgnAnglePoint6Map1.Value
        strIgnRpm7 = Form1.IgnAnglePoint7Map1.Value
        strIgnRpm8 = Form1.IgnAnglePoint8Map1.Value
        strIgnRpm9 = Form1.IgnAnglePoint9Map1.Value
        strIgnRpm10 = Form1.IgnAnglePoint10Map1.Value
        strIgnRpm11 = Form1.IgnAnglePoint11Map1.Value
        strIgnRpm12 = Form1.IgnAnglePoint12Map1.Value
        strIgnRpm13 = Form1.IgnAnglePoint13Map1.Value
        strIgnRpm14 = Form1.IgnAnglePoint14Map1.Value
        strIgnRpm15 = Form1.IgnAnglePoint15Map1.Value
        strIgnRpm16 = Form1.IgnAnglePoint16Map1.Value
        avrDataString += "07: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & _
        strIgnRpm7 & " " & strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & _
        strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign angle #1>" & vbCrLf
        'Ignition Map #2
        strIgnRpm1 = Form1.IgnAnglePoint1Map2.Value
        strIgnRpm2 = Form1.IgnAnglePoint2Map2.Value
        strIgnRpm3 = Form1.IgnAnglePoint3Map2.Value
        strIgnRpm4 = Form1.IgnAnglePoint4Map2.Value
        strIgnRpm5 = Form1.IgnAnglePoint5Map2.Value
        strIgnRpm6 = Form1.IgnAnglePoint6Map2.Value
        strIgnRpm7 = Form1.IgnAnglePoint7Map2.Value
        strIgnRpm8 = Form1.IgnAnglePoint8Map2.Value
        strIgnRpm9 = Form1.IgnAnglePoint9Map2.Value
        strIgnRpm10 = Form1.IgnAnglePoint10Map2.Value
        strIgnRpm11 = Form1.IgnAnglePoint11Map2.Value
        strIgnRpm12 = Form1.IgnAnglePoint12Map2.Value
        strIgnRpm13 = Form1.IgnAnglePoint13Map2.Value
        strIgnRpm14 = Form1.IgnAnglePoint14Map2.Value
        strIgnRpm15 = Form1.IgnAnglePoint15Map2.Value
        strIgnRpm16 = Form1.IgnAnglePoint16Map2.Value
        avrDataString += "08: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign angle #2>" & vbCrLf
        'RPM Map #1
        strIgnRpm1 = Form1.IgnRpmPoint1Map1.Value
        strIgnRpm2 = Form1.IgnRpmPoint2Map1.Value
        strIgnRpm3 = Form1.IgnRpmPoint3Map1.Value
        strIgnRpm4 = Form1.IgnRpmPoint4Map1.Value
        strIgnRpm5 = Form1.IgnRpmPoint5Map1.Value
        strIgnRpm6 = Form1.IgnRpmPoint6Map1.Value
        strIgnRpm7 = Form1.IgnRpmPoint7Map1.Value
        strIgnRpm8 = Form1.IgnRpmPoint8Map1.Value
        strIgnRpm9 = Form1.IgnRpmPoint9Map1.Value
        strIgnRpm10 = Form1.IgnRpmPoint10Map1.Value
        strIgnRpm11 = Form1.IgnRpmPoint11Map1.Value
        strIgnRpm12 = Form1.IgnRpmPoint12Map1.Value
        strIgnRpm13 = Form1.IgnRpmPoint13Map1.Value
        strIgnRpm14 = Form1.IgnRpmPoint14Map1.Value
        strIgnRpm15 = Form1.IgnRpmPoint15Map1.Value
        strIgnRpm16 = Form1.IgnRpmPoint16Map1.Value
        ' Here a single space precedes the label, unlike the two spaces on the rpm lines of
        ' ConvertAvrEepDataToString. GetDataPosition handles both because it stops at the label.
        avrDataString += "09: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign rev #1>" & vbCrLf
        'RPM Map #2
        strIgnRpm1 = Form1.IgnRpmPoint1Map2.Value
        strIgnRpm2 = Form1.IgnRpmPoint2Map2.Value
        strIgnRpm3 = Form1.IgnRpmPoint3Map2.Value
        strIgnRpm4 = Form1.IgnRpmPoint4Map2.Value
        strIgnRpm5 = Form1.IgnRpmPoint5Map2.Value
        strIgnRpm6 = Form1.IgnRpmPoint6Map2.Value
        strIgnRpm7 = Form1.IgnRpmPoint7Map2.Value
        strIgnRpm8 = Form1.IgnRpmPoint8Map2.Value
        strIgnRpm9 = Form1.IgnRpmPoint9Map2.Value
        strIgnRpm10 = Form1.IgnRpmPoint10Map2.Value
        strIgnRpm11 = Form1.IgnRpmPoint11Map2.Value
        strIgnRpm12 = Form1.IgnRpmPoint12Map2.Value
        strIgnRpm13 = Form1.IgnRpmPoint13Map2.Value
        strIgnRpm14 = Form1.IgnRpmPoint14Map2.Value
        strIgnRpm15 = Form1.IgnRpmPoint15Map2.Value
        strIgnRpm16 = Form1.IgnRpmPoint16Map2.Value
        avrDataString += "0a: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & strIgnRpm16 & " " & "<ign rev #2>" & vbCrLf
        'Number of Ign Points
        strIgnRpm1 = Form1.NrIgnPoints1.Value
        strIgnRpm2 = Form1.NrIgnPoints2.Value
        avrDataString += "0b: " & strIgnRpm1 & " " & strIgnRpm2 & " <nr ign points>" & vbCrLf
        'Shift Light
        strIgnRpm1 = Form1.ShiftLight.Value 'no /100
        avrDataString += "0c: " & strIgnRpm1 & " <shift light>" & vbCrLf
        'Kill Time
        strIgnRpm1 = Form1.ShiftKillTime.Value 'no /100
        avrDataString += "0d: " & strIgnRpm1 & " <kill time>" & vbCrLf
        'Ignition Map Switch
        strIgnRpm1 = 0
        If Form1.IgnMapSw.Checked = True Then strIgnRpm1 = 1
        avrDataString += "0e: " & strIgnRpm1 & " <ign sw>" & vbCrLf
        'Advance
        strIgnRpm1 = Form1.Advance.Value * 10 / 10 'no /10
        avrDataString += "0f: " & strIgnRpm1 & " <advance>" & vbCrLf
        'Power Jet
        strIgnRpm1 = Form1.PowerJetOnRpm.Value
        strIgnRpm2 = Form1.PowerJetOffRpm.Value
        avrDataString += "10: " & strIgnRpm1 & " " & strIgnRpm2 & " <power jet>" & vbCrLf
        'Comp Curve
        strIgnRpm1 = Form1.CompAnglePoint1.Value 'no *10
        strIgnRpm2 = Form1.CompAnglePoint2.Value 'no *10
        strIgnRpm3 = Form1.CompAnglePoint3.Value 'no *10
        strIgnRpm4 = Form1.CompAnglePoint4.Value 'no *10
        strIgnRpm5 = Form1.CompAnglePoint5.Value 'no *10
        strIgnRpm6 = Form1.CompAnglePoint6.Value 'no *10
        strIgnRpm7 = Form1.CompAnglePoint7.Value 'no *10
        strIgnRpm8 = Form1.CompAnglePoint8.Value 'no *10
        strIgnRpm9 = Form1.CompAnglePoint9.Value 'no *10
        strIgnRpm10 = Form1.CompAnglePoint10.Value 'no *10
        strIgnRpm11 = Form1.CompAnglePoint11.Value 'no *10
        strIgnRpm12 = Form1.CompAnglePoint12.Value 'no *10
        strIgnRpm13 = Form1.CompAnglePoint13.Value 'no *10
        strIgnRpm14 = Form1.CompAnglePoint14.Value 'no *10
        strIgnRpm15 = Form1.CompAnglePoint15.Value 'no *10
        ' Fifteen values, matching the indexes 0 to 14 that ConvertAvrStringToEepData and
        ' ShowDataString ask for.
        avrDataString += "11: " & strIgnRpm1 & " " & strIgnRpm2 & " " & strIgnRpm3 & " " & strIgnRpm4 & " " & strIgnRpm5 & " " & strIgnRpm6 & " " & strIgnRpm7 & " " & _
        strIgnRpm8 & " " & strIgnRpm9 & " " & strIgnRpm10 & " " & strIgnRpm11 & " " & strIgnRpm12 & " " & strIgnRpm13 & " " & strIgnRpm14 & " " & strIgnRpm15 & " " & "<comp curve>" & vbCrLf
    End Sub

    ''' <summary>
    ''' Gives the index in text of value n (from 0) on the line that begins with tag, such as "05:".
    ''' The values follow the tag, each after a single space, up to the label in angle brackets. A
    ''' tag or a value that isn't there sets dataError = 1 and gives 0.
    ''' </summary>
    Public Function GetDataPosition(ByVal text As String, ByVal tag As String, ByVal n As UInt32) As UInt32
        ' lineStart is the tag's index in text, lineEnd is the first CR or LF after it, and
        ' position walks the values between them.
        Dim lineStart, lineEnd, position As Integer
        Dim i As UInt32
        ' Prefixing LF lets a tag at the very start match and restricts matches to line starts.
        ' The match index in the prefixed string equals the tag's index in text. For example, in
        ' "00: \r\n01: x", "01:" is found at 6.
        lineStart = (vbLf & text).IndexOf(vbLf & tag)
        If lineStart >= 0 Then
            ' The appended LF guarantees a hit, so the last line without a newline ends at
            ' text.Length. This keeps lineEnd within text.
            lineEnd = (text & vbLf).IndexOfAny(New Char() {ControlChars.Cr, ControlChars.Lf}, lineStart)
            ' Skips the tag and the single space after it. For "0b: 8 12 <nr ign points>", this
            ' lands on "8".
            position = lineStart + tag.Length + 1
            For i = 1 To n
                ' Each step jumps over one value and its trailing space. In the example, n = 1
                ' moves from "8" to "12". Once position passes lineEnd, the remaining steps do
                ' nothing.
                If position < lineEnd Then position = position + GetDataLength(text, position) + 1
            Next
            ' The result is accepted only inside the line, not on the label's "<", and only if the
            ' value is non-empty. So n = 2 in the example fails at "<", and a doubled space fails
            ' on length 0.
            If position < lineEnd AndAlso text(position) <> "<" AndAlso GetDataLength(text, position) > 0 Then Return position
        End If
        ' Reached for a missing tag or too few values. The 0 returned points at the start of text,
        ' so callers read its first token.
        dataError = 1
        Return 0
    End Function

    ''' <summary>
    ''' How many characters run from position to the next space or the line's end.
    ''' </summary>
    Public Function GetDataLength(ByVal text As String, ByVal position As UInt32) As UInt32
        ' The appended space ensures a terminator even at the end of text. For "05: 7500 <rev
        ' limit>" at position 4, the space at 8 gives 4. Tabs do not end a value.
        Return (text & " ").IndexOfAny(New Char() {" "c, ControlChars.Cr, ControlChars.Lf}, position) - position
    End Function

    ''' <summary>
    ''' Two hex digits as read from the controller, "FF" giving 255.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal hexText As String) As Integer
        ' Convert.ToByte with base 16 throws FormatException on a non-hex digit. A single digit
        ' such as "F" also works, giving 15.
        Return Convert.ToByte(hexText, 16)
    End Function

    ''' <summary>
    ''' Two hex digits in two's complement, "FF" giving -1.
    ''' </summary>
    Public Function ConvertStrToSignedDec(ByVal hexText As String) As Integer
        ' With base 16, Convert.ToSByte takes "80" to "FF" as negative, so the range is -128 to
        ' 127.
        Return Convert.ToSByte(hexText, 16)
    End Function

    ''' <summary>
    ''' Four hex digits, low byte first, as ConvertAvrStringToEepData packs them: "2C01" gives 300.
    ''' </summary>
    Public Function Convert16StrToDec(ByVal hexText As String) As Integer
        ' Swaps the two byte pairs into high-first order before parsing. The input needs at least
        ' four characters, and anything past the fourth is ignored.
        Return Convert.ToUInt16(hexText.Substring(2, 2) & hexText.Substring(0, 2), 16)
    End Function

    ''' <summary>
    ''' Four hex digits, low byte first, in two's complement: "F1FF" gives -15.
    ''' </summary>
    Public Function Convert16StrToSignedDec(ByVal hexText As String) As Integer
        ' Same swap, but Convert.ToInt16 reads "8000" to "FFFF" as negative, giving -32768 to
        ' 32767.
        Return Convert.ToInt16(hexText.Substring(2, 2) & hexText.Substring(0, 2), 16)
    End Function

    ''' <summary>
    ''' Maps a numeric device code to its name through a fixed table of codes 1 to 9, 101 to 103,
    ''' 201 to 203, and 501 to 521. Any other code gives "****". Code 512 gives the same name that
    ''' CollectData uses for an empty device version.
    ''' </summary>
    Public Function GetDeviceName(ByVal Device As UInt32) As String
        Select Case (Device)
            Case (1)
                Return "VCDI-04"
            Case (2)
                Return "VCDI-10"
            Case (3)
                Return "VCDI-12"
            Case (4)
                Return "VCDI-20"
            Case (5)
                Return "VCDI-21"
            Case (6)
                Return "VCDI-22"
            Case (7)
                Return "VCDI-23"
            Case (8)
                Return "VCDI-24"
            Case (9)
                Return "VCDI-30"
            Case (101)
                Return "PCDI-10"
            Case (102)
                Return "PCDI-10V"
            Case (103)
                Return "PCDI-11V"
            Case (201)
                Return "PPV-RZ"
            Case (202)
                Return "PPV-RG"
            Case (203)
                Return "PPV-KR"
            Case (501)
                Return "PSR-S01"
            Case (511)
                Return "PSR-P01"
            Case (512)
                Return "PSR-P02"
            Case (521)
                Return "PSR-R01"
            Case Else
                Return "****"
        End Select
    End Function
End Module
