Imports System.IO

''' <summary>
''' Staff card login, reconnect, programmer port and kind, card polling, control
''' unit clock, door passages, through the program on the programmer stand-in.
''' </summary>
Public Class DeviceTests

    ''' <summary>The plant of the licence the polling tests write, as four hex digits.</summary>
    Private Const PLANT As Integer = &H1A3

    ''' <summary>
    ''' Takes the card away and waits for the program's poll to see the programmer empty: the
    ''' program keeps the last card read (serial, words, decoded data) until it sees no card.
    ''' </summary>
    Private Shared Sub NoCard()
        ' The card file is removed first. The wait then needs the serial to be empty and no word
        ' data read. Outside the login dialog the decoded flag must be cleared too, while at login
        ' the flag is not checked.
        Device.TakeCard()
        Ui.WaitFor(Function() prgALB.cardSerialNr = "" AndAlso Not prgALB.isWordDataRead AndAlso
                       (Forms.frmLogin.Visible OrElse Not CardInterface.isCardDecoded), "the programmer seen empty")
    End Sub

    ''' <summary>Waits until the login dialog's card field shows what the programmer reads.</summary>
    Private Shared Sub WaitCardField(serial As String)
        ' Polls until the poll has copied the serial into the login field.
        Ui.WaitFor(Function() Forms.frmLogin.txtCard.Text = serial, "the card serial """ & serial & """ in the login dialog")
    End Sub

    <Fact>
    Public Sub StaffCardOnTheProgrammerLogsInUnknownCardIsRefused()
        Device.Start()
        ' The programmer port goes into InitConf row 9, and staff user mario gets card A1B2C3D4
        ' before the program starts.
        StartFresh(Sub()
                       Db.Exec("UPDATE InitConf SET Parametro = '" & Device.Port & "' WHERE ID = 9")
                       Db.Exec("INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('mario', 'secret1', 'A1B2C3D4', 2)")
                   End Sub)
        ' A card left by an earlier test must be seen gone first, or it would be taken for the
        ' next card.
        NoCard()
        Device.PutCard(Device.BlankCard("0BADCAFE"))
        WaitCardField("0BADCAFE")
        ' A serial that no user has must give message 15, and the login dialog must stay open.
        Ui.Post(Sub() Ui.Click(Forms.frmLogin.pbxCard))
        Assert.Contains(Text(15), Ui.Answer())
        Assert.True(Ui.Run(Function() Forms.frmLogin.Visible))

        NoCard()
        Device.PutCard(Device.BlankCard("A1B2C3D4"))
        WaitCardField("A1B2C3D4")
        Ui.Post(Sub() Ui.Click(Forms.frmLogin.pbxCard))
        ' The login dialog must be neither visible nor modal, and the main window must be up.
        Ui.WaitFor(Function() Not (Forms.frmLogin.Visible OrElse Forms.frmLogin.Modal) AndAlso Forms.frmMain.Visible, "the main window")
        Ui.Run(Sub()
                   Assert.Equal("mario", Forms.frmMain.txtUser.Text)
                   Assert.Equal("A1B2C3D4", Forms.frmMain.txtCard.Text)
                   Assert.True(Forms.frmMain.btnReport.Enabled)
               End Sub)
        ' Logging in with the card writes operation 1 for mario.
        Assert.Equal("1", CStr(Db.Scalar("SELECT operation FROM Operazioni WHERE [user] = 'mario'")))
        Device.TakeCard()
    End Sub

    <Fact>
    Public Sub ReconnectOpensTheClosedPortAndTheProgrammerAnswers()
        Device.Start()
        StartFresh(Sub() Db.Exec("UPDATE InitConf SET Parametro = '" & Device.Port & "' WHERE ID = 9"))
        ' The reconnect button is disabled while the port is open and becomes enabled only after
        ' closePort.
        Assert.False(Ui.Run(Function() Forms.frmLogin.btnReconnect.Enabled))
        Ui.Run(Sub() prgALB.closePort())
        Ui.WaitFor(Function() Forms.frmLogin.btnReconnect.Enabled, "the reconnect button")

        Ui.Run(Sub() Forms.frmLogin.btnReconnect.PerformClick())
        Ui.Run(Sub()
                   Assert.Equal("Open", prgALB.status)
                   Assert.True(prgALB.isPortOpen)
                   Assert.False(Forms.frmLogin.btnReconnect.Enabled)
               End Sub)
        ' A card read after reconnecting shows that the reopened port really reaches the
        ' programmer.
        NoCard()
        Device.PutCard(Device.BlankCard("5E5E5E5E"))
        WaitCardField("5E5E5E5E")
        Device.TakeCard()
    End Sub

    <Fact>
    Public Sub SerialDialogListsThePortsSavesPortAndKindOpensAndResetsTheProgrammer()
        Device.Start()
        StartAsAdmin()
        ' This admin start has no programmer port set yet.
        Ui.Run(Sub() Assert.Equal("Unknown", prgALB.status))
        Ui.Post(Sub() Forms.frmMain.tsmSeriale.PerformClick())
        Ui.WaitFor(Function() Forms.frmSerial.Visible, "the programmer dialog")
        Ui.Run(Sub()
                   Dim dlg = Forms.frmSerial
                   Assert.Contains("COM9", dlg.cmbPort.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                   dlg.cmbPort.SelectedItem = "COM9"
                   dlg.rbALBM1.Checked = True
               End Sub)
        ' The log is emptied so the check below sees only commands sent after OK.
        While Device.Log.TryDequeue(Nothing)
        End While
        Ui.Post(Sub() Forms.frmSerial.btnOK.PerformClick())
        Ui.WaitFor(Function() Not (Forms.frmSerial.Visible OrElse Forms.frmSerial.Modal), "the programmer dialog to close")

        Assert.Equal("COM9", CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = 9")))
        Assert.Equal("SCR-ALBM1", CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = 17")))
        Assert.Contains(Device.Log, Function(l) l = "< 0E")
        Ui.Run(Sub()
                   Assert.Equal("Open", prgALB.status)
                   Assert.True(prgALB.isPortOpen)
                   Assert.Equal("SCR-ALBM1", Forms.frmMain.prgKind)
               End Sub)
        ' The strip turns green only after the port is opened, so the test waits for it rather
        ' than reading it once.
        Ui.WaitFor(Function() Forms.frmMain.strpProg.ForeColor = Color.DarkGreen, "the green status strip")
        ' The status text is message 137, with the other programmer kind swapped in and a leading
        ' space.
        Assert.Equal(" " & Text(137).Replace("SCR-ALB04", "SCR-ALBM1"), Ui.Run(Function() Forms.frmMain.strpProg.Text))
    End Sub

    ''' <summary>A card of the licensed plant: room code, type, otherwise blank.</summary>
    Private Shared Function PlantCard(room As String, type As String, serial As String) As String()
        Dim words = Device.BlankCard(serial)
        ' Hex drops leading zeros, so four zeros are prepended and the last four digits kept. For
        ' example, &H1A3 gives "1A3", then "00001A3", then "01A3", and room "0102" makes
        ' "010201A3".
        words(3) = room & Strings.Right("0000" & Hex(PLANT), 4)
        words(4) = type & "000001"
        Return words
    End Function

    <Fact>
    Public Sub PolledCardsAreReadAndDecodedButtonsFollowTheTypeUnusedAndBlockedRefused()
        ' The licence is written before the start and removed in Finally, so later tests start
        ' without it.
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(Sub() Db.Exec("INSERT INTO Camere (IDPiano, IDStanza, nome, libera, stato, codStanza) VALUES (1, 2, '102', 1, '102', '0102')"))
            NoCard()
            Ui.Run(Sub() Assert.False(Forms.frmMain.btnCheckIn.Enabled))

            ' A type 01 card of free room 0102 enables check-in and details, but not check-out.
            Device.PutCard(PlantCard("0102", "01", "C0FFEE01"))
            Ui.WaitFor(Function() Forms.frmMain.btnCheckIn.Enabled, "check-in for the guest card of a free room")
            Ui.Run(Sub()
                       Assert.Equal(1, Forms.frmMain.lastCard)
                       Assert.False(Forms.frmMain.btnCheckOut.Enabled)
                       Assert.True(Forms.frmMain.btnDetails.Enabled)
                       Assert.Equal("C0FFEE01", CardInterface.cardWords(32))
                       Assert.Equal("010201A3", CardInterface.cardWords(3))
                   End Sub)

            ' Once the card is taken, the buttons it enabled are disabled again.
            NoCard()
            Ui.Run(Sub()
                       Assert.False(Forms.frmMain.btnCheckIn.Enabled)
                       Assert.False(Forms.frmMain.btnDetails.Enabled)
                   End Sub)

            ' Type 07 gives messages 172 and 174, and type 08 gives 172 and 173. Check-in stays
            ' disabled for both.
            Device.PutCard(PlantCard("0000", "07", "C0FFEE02"))
            Dim unused = Ui.Answer()
            Assert.Contains(Text(172), unused)
            Assert.Contains(Text(174), unused)
            NoCard()

            Device.PutCard(PlantCard("0000", "08", "C0FFEE03"))
            Dim blocked = Ui.Answer()
            Assert.Contains(Text(172), blocked)
            Assert.Contains(Text(173), blocked)
            Ui.Run(Sub() Assert.False(Forms.frmMain.btnCheckIn.Enabled))
            NoCard()
        Finally
            Licence.Remove()
        End Try
    End Sub

    ''' <summary>"dd/MM/yyyy - HH:mm.ss" at the start of a clock label, as a time.</summary>
    Private Shared Function ShownTime(label As String) As DateTime
        ' "dd/MM/yyyy - HH:mm.ss" is 21 characters (10 + 3 + 8). The invariant culture makes "/"
        ' and ":" match literally.
        Return DateTime.ParseExact(label.Substring(0, 21), "dd/MM/yyyy - HH:mm.ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub ClockDialogShowsTheUnitsTimeAndSetsItToThePcs()
        StartWithProgrammer()
        ' The menu item becomes enabled only some time after the start, so the test waits for it.
        Ui.WaitFor(Function() Forms.frmMain.tsmAggiorna.Enabled, "the clock menu item")
        Ui.Post(Sub() Forms.frmMain.tsmAggiorna.PerformClick())
        Ui.WaitFor(Function() Forms.frmDataOra.Visible, "the clock dialog")

        ' The unit's clock put back to 2001-01-01 00:00:00 (31622400 s, least significant byte
        ' first), with the set-clock frame the dialog itself sends.
        Ui.Run(Sub()
                   prgALB.dataTx(0, prgALB.costruisciBuffer("0608010A02060085E20100", True))
                   ' The reply's second byte, hex characters 3 and 4, must be 06.
                   Assert.Equal("06", Mid(prgALB.dataRx(8, 1000), 3, 2))
               End Sub)
        Ui.Run(Sub() Forms.frmDataOra.btnVerify.PerformClick())
        Ui.Run(Sub()
                   Assert.Equal(Color.Lime, Forms.frmDataOra.lblCpuVal.ForeColor)
                   ' The shown time must fall within 30 s of the moment the clock was set.
                   Assert.InRange(ShownTime(Forms.frmDataOra.lblCpuVal.Text), New DateTime(2001, 1, 1), New DateTime(2001, 1, 1, 0, 0, 30))
                   ' Day names start at message 216 and are indexed by DayOfWeek. 2001-01-01 was a
                   ' Monday (1), which gives message 217.
                   Assert.EndsWith(Text(216 + DayOfWeek.Monday), Forms.frmDataOra.lblCpuVal.Text)
               End Sub)

        ' After the update the label turns orange until the next verify.
        Ui.Run(Sub() Forms.frmDataOra.btnUpdate.PerformClick())
        Ui.Run(Sub() Assert.Equal(Color.Orange, Forms.frmDataOra.lblCpuVal.ForeColor))
        Ui.Run(Sub() Forms.frmDataOra.btnVerify.PerformClick())
        Dim shown = Ui.Run(Function() Forms.frmDataOra.lblCpuVal.Text)
        ' Now that the unit follows the PC, the shown time must lie between 30 s before and 5 s
        ' after now.
        Assert.InRange(ShownTime(shown), DateTime.Now.AddSeconds(-30), DateTime.Now.AddSeconds(5))
        Assert.EndsWith(Text(216 + DateTime.Now.DayOfWeek), shown)
        Ui.Run(Sub() Forms.frmDataOra.Close())
    End Sub

    <Fact>
    Public Sub StoredPassagesDownloadIntoTheReportFile()
        File.Delete(Device.PassagesFile)
        StartWithProgrammer()
        Ui.WaitFor(Function() Forms.frmMain.tsmAperturePorta.Enabled, "the door passages menu item")
        Ui.Post(Sub() Forms.frmMain.tsmAperturePorta.PerformClick())
        Ui.WaitFor(Function() Forms.frmPassaggi.Visible, "the door passages dialog")
        ' The report takes the typed name plus ".txt" and goes in the program's folder.
        Dim report = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PassagesTest.txt")
        File.Delete(report)
        Ui.Run(Sub() Forms.frmPassaggi.txtFilename.Text = "PassagesTest")

        Ui.Post(Sub() Forms.frmPassaggi.btnUpdate.PerformClick())
        ' With no passages the answer contains message 245 and no report is written.
        Assert.Contains(Text(245), Ui.Answer())
        Assert.False(File.Exists(report))

        ' Each line holds a date, a time, a passage type and a card serial.
        File.WriteAllLines(Device.PassagesFile, {"2024-05-01 10:15:00 1 A1B2C3D4", "2024-12-31 23:59:58 13 0000001B"})
        Ui.Post(Sub() Forms.frmPassaggi.btnUpdate.PerformClick())
        Assert.Contains(Text(246), Ui.Answer())
        Dim lines = File.ReadAllLines(report)
        ' Type 1 is shown as Guest and 13 as Reception. The serial is split into bytes and the
        ' time rewritten as dd/MM/yyyy - HH:mm.ss.
        Assert.Contains("| 01/05/2024 - 10:15.00 |      Guest      |   A1 - B2 - C3 - D4   |", lines)
        Assert.Contains("| 31/12/2024 - 23:59.58 |    Reception    |   00 - 00 - 00 - 1B   |", lines)
        ' Exactly two data rows, one per stored passage.
        Assert.Equal(2, lines.Count(Function(l) System.Text.RegularExpressions.Regex.IsMatch(l, "^\| \d\d/\d\d/\d{4} ")))
        Ui.Run(Sub() Forms.frmPassaggi.Close())
        File.Delete(Device.PassagesFile)
    End Sub
End Class
