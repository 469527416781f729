''' <summary>Check-in.</summary>
Public Class CheckInTests
    ''' <summary>The plant of the licence: cards carry it as "1234" in word 3.</summary>
    Private Const PLANT As Integer = &H1234
    ''' <summary>
    ''' Serial of the blank card that the check-in fills; the asserts find it in Tessere and in the
    ''' log note.
    ''' </summary>
    Private Const SERIAL As String = "C3000003"

    ''' <summary>Floor 1 used with the free room S.101, a guest, common area 2 and paid access 3 in use.</summary>
    Private Shared Sub FreeRoom()
        ' The registry row is inserted without an ID, and the asserts below expect it to get 1,
        ' both as rifAna and as the card's codCliente.
        Db.Exec("UPDATE Piani SET usato = 1, nome = 'Primo' WHERE numPiano = 1;" &
                "INSERT INTO Camere (IDPiano, IDStanza, nome, libera, progCLI, stato, codStanza) VALUES (1, 1, 'S.101', 1, 0, 'S.101', '0101');" &
                "INSERT INTO Anagrafica (Cognome, Nome) VALUES ('Rossi', 'Mario');" &
                "UPDATE AreeComuni SET usato = 1, nome = 'Piscina' WHERE IDAreaCom = 2;" &
                "UPDATE Accessi SET usato = 1, nome = 'Sauna' WHERE IDAccScalare = 3;")
    End Sub

    ''' <summary>Opens the registry from the check-in form and double clicks the guest's row, as a user picks it.</summary>
    Private Shared Sub PickGuest()
        Ui.Post(Sub() Forms.frmCheckIn.btnAnagrafica.PerformClick())
        Ui.WaitFor(Function() Forms.frmAnagrafica.Visible, "the registry")
        Ui.Post(Sub()
                    Dim dgv = Forms.frmAnagrafica.dgvAnagrafica
                    dgv.Rows(0).Selected = True
                    ' Raising the event with one row selected has the same effect as a user's
                    ' double click on that row.
                    Raise(dgv, "OnMouseDoubleClick")
                End Sub)
        ' Waiting for the surname as well as the closed registry makes sure the pick has reached
        ' the check-in form before it is used.
        Ui.WaitFor(Function() Not (Forms.frmAnagrafica.Visible OrElse Forms.frmAnagrafica.Modal) AndAlso Forms.frmCheckIn.txtCognome.Text <> "", "the guest in the check-in form")
    End Sub

    Private Shared Sub Raise(c As Control, handler As String)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(c, {New MouseEventArgs(MouseButtons.Left, 2, 10, 30, 0)})
    End Sub

    <Fact>
    Public Sub CheckInWritesTheGuestCardRecordsItOccupiesTheRoomAndIsLogged()
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(AddressOf FreeRoom)
            ' Put directly, without CardJobsTests' wait for an empty poll; the check-in button is
            ' awaited instead.
            Device.PutCard(Device.BlankCard(SERIAL))
            Ui.WaitFor(Function() Forms.frmMain.btnCheckIn.Enabled, "the check-in button")
            Ui.Post(Sub() Forms.frmMain.btnCheckIn.PerformClick())
            Ui.WaitFor(Function() Forms.frmCheckIn.Visible, "the check-in form")
            PickGuest()
            Ui.Run(Sub()
                       Dim f = Forms.frmCheckIn
                       Assert.Equal("Rossi", f.txtCognome.Text)
                       Assert.Equal("Mario", f.txtNome.Text)
                       Assert.Equal(1, f.cmbRoom.Items.Count)
                       f.cmbRoom.SelectedIndex = 0
                       f.dtpDataInizio.Value = New Date(2030, 6, 1)
                       ' Three nights from 01/06/2030 moves the end date to 04/06/2030. The end
                       ' hour 11 set next changes only the end, and the start keeps hour 12.
                       f.nudNotti.Value = 3
                       Assert.Equal(New Date(2030, 6, 4), f.dtpDataFine.Value.Date)
                       f.nudOraF.Value = 11
                       Assert.Equal("02 Piscina", f.ckdAree.Items(0).ToString)
                       f.ckdAree.SetItemChecked(0, True)
                       Assert.Equal("03 Sauna", f.ckdAccessi.Items(0).ToString)
                       f.ckdAccessi.SetItemChecked(0, True)
                       ' The credits panel shows once a paid access is checked.
                       Assert.True(f.pnlCredits.Visible)
                       ' The credits and the service date go to index 2 for paid access 3, so
                       ' access n is kept at n - 1, and index 0 stays unused.
                       f.nudCrediti.Value = 10
                       f.dtpDataServ.Value = New Date(2030, 6, 3)
                   End Sub)

            Ui.Post(Sub() Forms.frmCheckIn.btnCheckIn.PerformClick())
            Ui.WaitFor(Function() CLng(Db.Scalar("SELECT COUNT(*) FROM Operazioni WHERE operation = '3'")) = 1, "operation 3 to be logged")
            Dim card = CardInterface.retrieveCardData(Device.Card())
            Assert.Equal("0101", card.codStanza)
            Assert.Equal(CUShort(PLANT), card.codImpianto)
            Assert.Equal(CByte(1), card.type)
            Assert.Equal(CUShort(1), card.codCliente)
            Assert.Equal("04/06/2030 - 11", card.fineValidita)
            Assert.Equal("01/06/2030 - 12", card.inizioValidita)
            ' With common area 2 alone checked, the first bitmap word is 2.
            Assert.Equal(2UI, card.bmpAreeComuni(0))
            Assert.Equal("03/06/2030", card.dataServScalareAccessi(2))
            Assert.Equal(CByte(10), card.creditiServScalareAccessi(2))
            Assert.False(card.bdataServScalareAccessi(0))
            Assert.Equal(SERIAL, card.dsnCarta)
            ' A card with a missing word decodes to nothing and is not taken as decoded.
            Ui.Run(Sub()
                       CardInterface.retrieveCardData(Device.Card())
                       CardInterface.retrieveCardData(Device.Card().Take(20).ToArray())
                       ' The full card is decoded first, so the flag is true before the 20-word
                       ' card; it must then be reset and not left from the earlier decode.
                       Assert.False(CardInterface.isCardDecoded)
                   End Sub)

            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Tessere WHERE hex = '" & SERIAL & "' AND tipo = 1 AND rifCamera = '0101' AND rifAna = 1 AND fineV = '04/06/2030 - 11'"))
            ' Check-in occupies the room, appends " (CheckIn)" to its state and raises progCLI
            ' from 0 to 1.
            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Camere WHERE codStanza = '0101' AND libera = 0 AND stato = 'S.101 (CheckIn)' AND progCLI = 1"))
            Assert.Equal("Room: S.101 - Card: " & SERIAL, CStr(Db.Scalar("SELECT note FROM Operazioni WHERE operation = '3'")))

            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmCheckIn.Visible OrElse Forms.frmCheckIn.Modal), "the check-in form to close once the card is taken")
            Ui.Run(Sub()
                       Dim room = Forms.frmMain.lstViewRoom.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "S.101")
                       ' Once the form closes, the room view shows S.101 with image 17, and the
                       ' occupied count reads 1.
                       Assert.Equal(17, room.ImageIndex)
                       Assert.Equal("1", Forms.frmMain.txtOccupateH.Text)
                   End Sub)
        Finally
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub

    <Fact>
    Public Sub CheckInWritesNothingWithoutLicenceGuestOrRoom()
        Dim blank = Device.BlankCard(SERIAL)
        ' Removed first, so the application starts with no licence even if an earlier test left
        ' one.
        Licence.Remove()
        Try
            ' No licence: the room view's double click opens the form on that room, the card stays blank.
            StartWithProgrammer(AddressOf FreeRoom)
            Device.PutCard(blank)
            Ui.WaitFor(Function() Forms.frmMain.lstView.Items.Count > 0, "the plant view")
            ' Floor 1, "Primo", appears in the plant view as "02 - Primo".
            Ui.Run(Sub() Forms.frmMain.lstView.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "02 - Primo").Selected = True)
            Ui.Post(Sub() Raise(Forms.frmMain.lstView, "OnMouseDoubleClick"))
            Ui.WaitFor(Function() Forms.frmMain.lstViewRoom.Visible, "the room view")
            Ui.Run(Sub() Forms.frmMain.lstViewRoom.Items(0).Selected = True)
            Ui.Post(Sub() Raise(Forms.frmMain.lstViewRoom, "OnMouseDoubleClick"))
            Ui.WaitFor(Function() Forms.frmCheckIn.Visible, "the check-in form")
            ' Opening from the room view preselects that room in the check-in form.
            Assert.Equal("S.101", Ui.Run(Function() Forms.frmCheckIn.cmbRoom.Text))
            PickGuest()
            Ui.Post(Sub() Forms.frmCheckIn.btnCheckIn.PerformClick())
            ' Without a licence the check-in is refused with message 118, even though a guest and
            ' a room are set.
            Assert.Contains(Text(118), Ui.Answer())
            Ui.Run(Sub() Ui.Click(Forms.frmCheckIn.pbxClose))
            Ui.WaitFor(Function() Not (Forms.frmCheckIn.Visible OrElse Forms.frmCheckIn.Modal), "the check-in form to close")

            ' Licence: no guest, then no room.
            Licence.Write(PLANT)
            ' The application is started again so that it reads the licence just written.
            StartWithProgrammer(AddressOf FreeRoom)
            Ui.WaitFor(Function() Forms.frmMain.btnCheckIn.Enabled, "the check-in button")
            Ui.Post(Sub() Forms.frmMain.btnCheckIn.PerformClick())
            Ui.WaitFor(Function() Forms.frmCheckIn.Visible, "the check-in form")
            Ui.Run(Sub() Forms.frmCheckIn.cmbRoom.SelectedIndex = 0)
            Ui.Post(Sub() Forms.frmCheckIn.btnCheckIn.PerformClick())
            ' A room but no guest gives message 156. After the guest is picked, clearing the room
            ' gives message 11.
            Assert.Contains(Text(156), Ui.Answer())
            PickGuest()
            Ui.Run(Sub() Forms.frmCheckIn.cmbRoom.SelectedIndex = -1)
            Ui.Post(Sub() Forms.frmCheckIn.btnCheckIn.PerformClick())
            Assert.Contains(Text(11), Ui.Answer())
            Ui.Run(Sub() Ui.Click(Forms.frmCheckIn.pbxClose))

            ' None of the three refusals wrote the card, recorded a card, occupied a room or
            ' logged a check-in.
            Assert.Equal(blank, Device.Card())
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Tessere"))
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Camere WHERE libera = 0"))
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Operazioni WHERE operation = '3'"))
        Finally
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub
End Class
