Imports System.IO

''' <summary>
''' prgALB's frame rules: building, CRC, byte order, reading replies, writing a card. prgALB runs
''' inside the started program (it belongs to the main window, whose poll timer uses the port).
''' </summary>
Public Class FrameTests

    ''' <summary>The bytes costruisciBuffer placed in the transmit buffer, as hex text.</summary>
    Private Shared Function Built(msg As String, Optional chk As Boolean = True) As String
        Return Ui.Run(Function()
                          Dim n As Integer = prgALB.costruisciBuffer(msg, chk)
                          Return BitConverter.ToString(prgALB.getBuffer(), 0, n).Replace("-", "")
                      End Function)
    End Function

    <Fact>
    Public Sub FramesCarryTheCrcAndEscapeControlBytesCrcIncluded()
        StartWithProgrammer()
        Ui.Run(Sub()
                   ' CRC-8/MAXIM check value of "123456789"; Hex drops the leading zero.
                   Assert.Equal("A1", prgALB.calcolaCRC("313233343536373839"))
                   Assert.Equal("40", prgALB.calcolaCRC("16"))
                   Assert.Equal("0", prgALB.calcolaCRC("00"))
                   Assert.Equal("D4C3B2A1", prgALB.revertByteString("A1B2C3D4"))
               End Sub)
        Assert.Equal("021640" & "03", Built("16"))
        Assert.Equal("02" & "131B021B1B1B03" & "D2" & "03", Built("13021B03"))
        Assert.Equal("02" & "13021B03" & "D2" & "03", Built("13021B03", False))
        ' Payloads whose CRC is 1B, 03 and 02.
        Assert.Equal("0211A91B1B03", Built("11A9", False))
        Assert.Equal("0211E81B0303", Built("11E8", False))
        Assert.Equal("0211F11B0203", Built("11F1", True))
    End Sub

    <Fact>
    Public Sub RepliesAreUnescapedAndATimeoutGivesNothing()
        StartWithProgrammer()
        ' Bytes written at the stand-in's end of the line reach the program as a reply would.
        Using line As New FileStream(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scralb.pty"), FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            Dim send = Sub(hex As String)
                           Dim b = Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(i * 2, 2), 16)).ToArray()
                           line.Write(b, 0, b.Length)
                           line.Flush()
                       End Sub
            Ui.Run(Sub()
                       prgALB.flushBufferRx()
                       send("0206" & "1B02" & "1B1B" & "1B03" & "55" & "03")
                       Assert.Equal("0206021B035503", prgALB.dataRx(14))
                       Assert.Equal("", prgALB.dataRx(8, 300))
                       send("02061B")
                       Assert.Equal("", prgALB.dataRx(8, 300))
                   End Sub)
        End Using
        ' The programmer's own replies: a card search answers 06 and the card status (1 = none).
        Device.TakeCard()
        Ui.Run(Sub()
                   prgALB.flushBufferRx()
                   prgALB.dataTx(0, prgALB.costruisciBuffer("16"))
                   Assert.Equal("020601", Left(prgALB.dataRx(10), 6))
               End Sub)
    End Sub

    <Fact>
    Public Sub WritingACardReportsAllAcknowledgedOrTheWordThatFailed()
        StartWithProgrammer()
        Dim words = Device.BlankCard("12345678")
        words(3) = "01020A1B"
        words(4) = "02000003"
        words(5) = "25123112"
        Device.PutCard(Device.BlankCard("12345678"))
        Assert.Equal(prgALB.CARD_GENERATED_OK, Ui.Run(Function() prgALB.writeCard(words, 3, 5)))
        Assert.Equal(words.Skip(3).Take(3), Device.Card().Skip(3).Take(3))
        Assert.Equal(prgALB.CARD_GENERATED_OK, Ui.Run(Function() prgALB.writeCard(words, 6, 5)))

        Device.TakeCard()
        Assert.Equal(3, Ui.Run(Function() prgALB.writeCard(words, 3, 5)))

        ' A word that cannot be sent is a failure too.
        Device.PutCard(Device.BlankCard("12345678"))
        Ui.Run(Sub() prgALB.closePort())
        Assert.Equal(3, Ui.Run(Function() prgALB.writeCard(words, 3, 5)))
    End Sub
End Class
