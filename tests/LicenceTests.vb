Imports Microsoft.Win32

''' <summary>Master card (activation, plant settings) and the licence rules of card polling and the card jobs.</summary>
Public Class LicenceTests
    Private Const PLANT As Integer = 300
    ''' <summary>
    ''' 300 is 0x12C, written as four hex digits.
    ''' </summary>
    Private Const PLANT_HEX As String = "012C"

    ''' <summary>
    ''' A master card of the plant: next guest 1000, paid access 2, courtesy 5 s, lock 3.5 s,
    ''' common area 2, room light 16, air-conditioning off 15, lights on, data to load.
    ''' </summary>
    Private Shared Function MasterCard() As String()
        Dim w = Device.BlankCard("1A2B3C4D")
        ' Word 3 is "0000" followed by the plant. Word 4 ends in 03E8, which is 1000, the next
        ' guest.
        w(3) = "0000" & PLANT_HEX
        w(4) = "060103E8"
        w(5) = "01052302"
        w(6) = "0000100F"
        w(7) = "00000090"
        Return w
    End Function

    Private Shared Function GuestCard(plantHex As String) As String()
        Dim w = Device.BlankCard("5E6F7A8B")
        ' The room code 0101, then the plant that is given.
        w(3) = "0101" & plantHex
        w(4) = "01010001"
        Return w
    End Function

    Private Shared Function Stored(name As String) As Object
        ' Returns Nothing when the key is missing, so a check fails instead of throwing.
        Using k = Registry.CurrentUser.OpenSubKey("Software\TORVITIA")
            Return If(k Is Nothing, Nothing, k.GetValue(name))
        End Using
    End Function

    ''' <summary>
    ''' Starts with no card on the programmer and waits until the poll has seen none, so the words
    ''' of a card an earlier start left in prgALB are not taken for the next card.
    ''' </summary>
    Private Shared Sub Start(prepare As Action)
        Device.TakeCard()
        StartWithProgrammer(prepare)
        Ui.WaitFor(Function() Not prgALB.isWordDataRead, "the programmer to find no card")
    End Sub

    Private Shared Sub CleanUp()
        ' CleanUp runs in each test's Finally. It closes any message box or master form left open
        ' by a failed check, then removes the card and the licence.
        Ui.Run(Sub() If Forms.frmMsgBox.Visible Then Forms.frmMsgBox.Close())
        Ui.Run(Sub() If Forms.frmMaster.Visible Then Forms.frmMaster.Close())
        Device.TakeCard()
        Licence.Remove()
    End Sub

    <Fact>
    Public Sub MasterCardOfANewPlantActivatesTheLicence()
        Try
            Start(Sub() Licence.Remove())
            Device.PutCard(MasterCard())
            Ui.WaitFor(Function() Forms.frmMaster.Visible, "the master form")
            Ui.Run(Sub()
                       ' Without a licence, one activation is available, OK is disabled and the
                       ' plant code reads "----".
                       Assert.Equal("1", Forms.frmMaster.lblNumAvail.Text)
                       Assert.Equal(PLANT_HEX, Forms.frmMaster.lblLicenseH.Text)
                       Assert.False(Forms.frmMaster.btnOK.Enabled)
                       Assert.Equal("----", RegInterface.getPlantCode)
                   End Sub)

            Ui.Post(Sub() Forms.frmMaster.btnActivate.PerformClick())
            ' Activation answers message 22 and stores the plant as decimal text, "300", along
            ' with the assembly version.
            Assert.Equal(Text(22), Ui.Answer())
            Assert.Equal(CStr(PLANT), Stored("License"))
            Assert.Equal(GetType(frmMaster).Assembly.GetName().Version.ToString(), Stored("AppVer"))
            Ui.WaitFor(Function() RegInterface.getPlantCode = PLANT_HEX, "the plant code of the licence")
            Ui.Run(Sub()
                       Assert.True(Forms.frmMain.licenseActive)
                       ' After activation no activations are left and OK is enabled.
                       Assert.Equal("0", Forms.frmMaster.lblNumAvail.Text)
                       Assert.True(Forms.frmMaster.btnOK.Enabled)
                   End Sub)
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub MasterCardOfTheLicensedPlantRefusesASecondActivationAndWritesItsSettings()
        Try
            Start(Sub()
                      Licence.Write(PLANT)
                      ' Access 2 and area 2 are named and marked used, so the combos can select
                      ' value 2.
                      Db.Exec("UPDATE Accessi SET nome = 'Spa', usato = 1 WHERE IDAccScalare = 2")
                      Db.Exec("UPDATE AreeTotali SET nome = 'Pool', usato = 1 WHERE IDbitmap = 2")
                  End Sub)
            Dim card = MasterCard()
            Device.PutCard(card)
            Ui.WaitFor(Function() Forms.frmMaster.Visible, "the master form")
            Ui.Post(Sub() Forms.frmMaster.btnActivate.PerformClick())
            ' A second activation answers message 21 and leaves the stored licence unchanged.
            Assert.Equal(Text(21), Ui.Answer())
            Assert.Equal(CStr(PLANT), Stored("License"))
            Ui.Post(Sub() Forms.frmMaster.btnExit.PerformClick())
            Ui.WaitFor(Function() Not (Forms.frmMaster.Visible OrElse Forms.frmMaster.Modal), "the master form to close")

            Assert.True(Ui.Run(Function() Forms.frmMain.btnConfig.Enabled))
            Ui.Post(Sub() Forms.frmMain.btnConfig.PerformClick())
            Ui.WaitFor(Function() Forms.frmMaster.Visible, "the master form")
            Ui.Run(Sub()
                       Dim f = Forms.frmMaster
                       Assert.Equal("0", f.lblNumAvail.Text)
                       ' The form shows the settings decoded from the card's words.
                       Assert.Equal(1000D, f.numProssimoClienteM.Value)
                       Assert.Equal(3.5D, f.numSerraturaM.Value)
                       Assert.Equal(5D, f.numCortesiaM.Value)
                       Assert.Equal(16D, f.numLuceCameraM.Value)
                       Assert.Equal(15D, f.numClimaOffM.Value)
                       Assert.True(f.chkLuciOnM.Checked)
                       Assert.Equal(2, CInt(f.cmbAccessoM.SelectedValue))
                       Assert.Equal(2, CInt(f.cmbAreaM.SelectedValue))
                       f.numProssimoClienteM.Value = 1234
                   End Sub)

            ' 1234 is hex 04D2, so only word 4 should change.
            card(4) = "060104D2"
            Ui.Post(Sub() Forms.frmMaster.btnOK.PerformClick())
            ' The whole card must equal the expected words, word by word.
            Ui.WaitFor(Function() Device.Card().SequenceEqual(card), "the master words on the card", 60)
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub MasterFormOpenedByThePollReloadsTheCardAndClosesWhenTheCardIsTaken()
        Try
            Start(Sub() Licence.Write(PLANT))
            Dim card = MasterCard()
            Device.PutCard(card)
            Ui.WaitFor(Function() Forms.frmMaster.Visible AndAlso Forms.frmMaster.numProssimoClienteM.Value = 1000, "the master form")

            ' 07D0 is 2000. Reload must reread the card into the form.
            card(4) = "060107D0"
            Device.PutCard(card)
            Ui.Post(Sub() Forms.frmMaster.btnReload.PerformClick())
            Ui.WaitFor(Function() Forms.frmMaster.numProssimoClienteM.Value = 2000 AndAlso Forms.frmMaster.Enabled, "the card reloaded")

            Device.TakeCard()
            ' Taking the card closes the master form with no button pressed.
            Ui.WaitFor(Function() Not (Forms.frmMaster.Visible OrElse Forms.frmMaster.Modal), "the master form to close once the card is taken")
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub WithALicenceACardOfAnotherPlantIsRefusedAndOneOfPlant0000Passes()
        Try
            Start(Sub() Licence.Write(PLANT))
            Device.PutCard(GuestCard("00C8"))
            ' Plant 00C8 is not the licensed 012C, so the card is refused with message 169.
            Assert.Equal(Text(169), Ui.Answer())
            Assert.False(Ui.Run(Function() Forms.frmMain.btnCheckIn.Enabled))

            Device.TakeCard()
            ' lastCard goes back to -1 once no card is seen.
            Ui.WaitFor(Function() Forms.frmMain.lastCard = -1, "the card to go")
            Device.PutCard(GuestCard("0000"))
            Ui.WaitFor(Function() Forms.frmMain.btnCheckIn.Enabled, "check-in for a card of plant 0000")
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub WithoutALicenceACardThatIsNotAMasterStopsAndCardJobsAreRefused()
        Try
            Start(Sub() Licence.Remove())
            Device.PutCard(GuestCard("00C8"))
            ' Without a licence the card is still read (lastCard 1), but no message appears and
            ' the card buttons stay disabled.
            Ui.WaitFor(Function() Forms.frmMain.lastCard = 1, "the card to be read")
            Ui.Run(Sub()
                       Assert.False(Forms.frmMsgBox.Visible)
                       Assert.False(Forms.frmMain.btnCheckIn.Enabled)
                       Assert.False(Forms.frmMain.btnDetails.Enabled)
                       Assert.False(Forms.frmMain.licenseActive)
                   End Sub)

            ' The erase job and the generate job are both refused with message 118, a space, and
            ' message 119.
            Dim refused = Text(118) & " " & Text(119)
            Ui.Post(Sub() Ui.Click(Forms.frmDetails.btnErase))
            Assert.Equal(refused, Ui.Answer())
            Ui.Post(Sub() Ui.Click(Forms.frmEmployee.btnGenerate))
            Assert.Equal(refused, Ui.Answer())
        Finally
            CleanUp()
        End Try
    End Sub
End Class
