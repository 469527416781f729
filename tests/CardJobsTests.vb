Imports System.Reflection

''' <summary>Check-out, card details, erase and expiry change, staff cards.</summary>
Public Class CardJobsTests
    ''' <summary>The plant of the licence: cards carry it as "1234" in word 3.</summary>
    Private Const PLANT As Integer = &H1234
    ''' <summary>
    ''' Serial of the guest card; OccupiedRooms records it for room 0101 with the validity that
    ''' GuestCard also writes.
    ''' </summary>
    Private Const GUEST As String = "A1000001"
    ''' <summary>
    ''' Serial of the staff card; the staff tests record it in Tessere with rifCamera 'FFFF' and in
    ''' Login.
    ''' </summary>
    Private Const STAFF As String = "B2000002"

    ''' <summary>Floor 1 used, two occupied rooms, a guest with two cards for room 0101 and one for 0102.</summary>
    Private Shared Sub OccupiedRooms()
        Db.Exec("UPDATE Piani SET usato = 1, nome = 'Primo' WHERE numPiano = 1;" &
                "INSERT INTO Camere (IDPiano, IDStanza, nome, libera, progCLI, stato, codStanza) VALUES (1, 1, 'S.101', 0, 1, 'S.101 (CheckIn)', '0101');" &
                "INSERT INTO Camere (IDPiano, IDStanza, nome, libera, progCLI, stato, codStanza) VALUES (1, 2, 'S.102', 0, 1, 'S.102 (CheckIn)', '0102');" &
                "INSERT INTO Anagrafica (ID, Cognome, Nome) VALUES (1, 'Rossi', 'Mario');" &
                "INSERT INTO Tessere (rifAna, rifCamera, hex, tipo, inizioV, fineV) VALUES (1, '0101', '" & GUEST & "', 1, '01/06/2026 - 12', '04/06/2026 - 12');" &
                "INSERT INTO Tessere (rifAna, rifCamera, hex, tipo) VALUES (1, '0101', 'A1000009', 1);" &
                "INSERT INTO Tessere (rifAna, rifCamera, hex, tipo) VALUES (1, '0102', 'A1000003', 1);")
    End Sub

    ''' <summary>A guest card of this plant for room 0101, 01/06/2026 to 04/06/2026 at 12, common areas 1 and 2.</summary>
    Private Shared Function GuestCard() As String()
        ' Word 3 is "0101" followed by the plant code 1234. Word 5 holds the end as yymmddhh: 26
        ' 06 04 12 is 04/06/2026 at 12, matching fineV.
        Dim w = Device.BlankCard(GUEST)
        w(3) = "01011234"
        w(4) = "01010000"
        w(5) = "26060412"
        w(6) = "2606017F"
        w(18) = "00000003"
        Return w
    End Function

    Private Shared Function Count(sql As String) As Long
        ' Callers pass a table and an optional WHERE clause. For example, Count("Tessere") counts
        ' every card row. CLng turns the scalar into the Long that the asserts compare with 0L and
        ' 1L.
        Return CLng(Db.Scalar("SELECT COUNT(*) FROM " & sql))
    End Function

    Private Shared Sub WaitLogged(op As Integer)
        ' The operation code is compared as a quoted string, so op 4 becomes operation = '4'. The
        ' wait needs exactly one such row, so a second row with the same code keeps it waiting.
        Ui.WaitFor(Function() Count("Operazioni WHERE operation = '" & op & "'") = 1, "operation " & op & " to be logged")
    End Sub

    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        ' OnMouseDoubleClick and OnKeyUp are protected, so they are reached by reflection. Invoke
        ' dispatches virtually, so a control's override runs, and the event handlers fire as if a
        ' user had acted.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Puts a card on the programmer once the main window has polled without one (the login enables the staff button before that).</summary>
    Private Shared Sub Insert(words As String())
        ' The staff button is disabled only once the main window has polled an empty programmer,
        ' so the card put next is seen as newly inserted.
        Ui.WaitFor(Function() Not Forms.frmMain.btnEmployees.Enabled, "a poll without a card")
        Device.PutCard(words)
    End Sub

    ''' <summary>Clicks a button that opens a dialog and waits for the dialog to have loaded (Mono shows it before Load).</summary>
    Private Shared Sub Open(button As Func(Of Button), dialog As Func(Of Form))
        Dim loaded As Boolean = False
        ' The flag is set by Load and read by the wait below. Each call makes its own local, so a
        ' dialog opened earlier cannot set it.
        Dim onLoad As EventHandler = Sub() loaded = True
        ' The handler is attached before the click is posted, so Load cannot fire before anyone is
        ' listening.
        Ui.Run(Sub() AddHandler dialog().Load, onLoad)
        Ui.Post(Sub() button().PerformClick())
        Ui.WaitFor(Function() loaded AndAlso dialog().Visible, "the dialog to load")
        ' Detached afterwards, so handlers do not pile up on a form instance that is opened again
        ' later in the same test.
        Ui.Run(Sub() RemoveHandler dialog().Load, onLoad)
    End Sub

    <Fact>
    Public Sub CheckOutClearsTheCardDeletesTheRoomsGuestCardsFreesTheRoomAndIsLogged()
        ' The licence is written before the application starts, so it carries plant 1234 as the
        ' card's word 3 does. The Finally block removes it so later tests start without one.
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(AddressOf OccupiedRooms)
            Insert(GuestCard())
            Ui.WaitFor(Function() Forms.frmMain.btnCheckOut.Enabled, "the check-out button")
            Open(Function() Forms.frmMain.btnCheckOut, Function() Forms.frmCheckOut)
            Ui.Run(Sub()
                       Assert.Equal("S.101", Forms.frmCheckOut.txtRoom.Text)
                       Assert.Equal("Rossi", Forms.frmCheckOut.txtCognome.Text)
                       ' Three nights is the span from 01/06 to 04/06 taken from the card's
                       ' validity.
                       Assert.Equal("3", Forms.frmCheckOut.txtNotti.Text)
                   End Sub)

            ' Posted because the click leads to a message whose text Ui.Answer then returns to the
            ' test.
            Ui.Post(Sub() Forms.frmCheckOut.btnCheckOut.PerformClick())
            Assert.Contains(Text(33), Ui.Answer())
            WaitLogged(4)
            Dim card = Device.Card()
            ' Check-out zeroes words 3 to 8, but word 18, the common-area word, keeps the 00000003
            ' that GuestCard wrote.
            For i = 3 To 8
                Assert.Equal("00000000", card(i))
            Next
            Assert.Equal("00000003", card(18))
            ' Both 0101 rows go, the card just read and the other serial A1000009, while the 0102
            ' card of the same guest stays.
            Assert.Equal(0L, Count("Tessere WHERE rifCamera = '0101'"))
            Assert.Equal(1L, Count("Tessere WHERE rifCamera = '0102'"))
            ' The room is freed and its state loses the " (CheckIn)" suffix. Room 0102 stays
            ' occupied.
            Assert.Equal(1L, Count("Camere WHERE codStanza = '0101' AND libera = 1 AND stato = 'S.101'"))
            Assert.Equal(1L, Count("Camere WHERE codStanza = '0102' AND libera = 0"))
            Assert.Equal("Room: S.101 - Card: " & GUEST, CStr(Db.Scalar("SELECT note FROM Operazioni WHERE operation = '4'")))
            ' The form stays open while the card is still on the programmer; it closes only after
            ' TakeCard.
            Assert.True(Ui.Run(Function() Forms.frmCheckOut.Visible))

            Device.TakeCard()
            ' Both Visible and Modal must be false, so the wait also covers a form that is hidden
            ' but still treated as modal.
            Ui.WaitFor(Function() Not (Forms.frmCheckOut.Visible OrElse Forms.frmCheckOut.Modal), "the check-out form to close once the card is taken")
        Finally
            ' Taking the card again in Finally leaves the programmer empty even when an assert
            ' failed with a card on it.
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub

    <Fact>
    Public Sub DetailsShowTheCardExpiryChangeWritesWordFiveAndEraseClearsTheCardAndItsRecords()
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(Sub()
                                    OccupiedRooms()
                                    ' A staff row for STAFF with tipo 2 and rifCamera 'FFFF', so
                                    ' the erase below has a Tessere record to delete.
                                    Db.Exec("INSERT INTO Tessere (rifAna, rifCamera, hex, tipo) VALUES (1, 'FFFF', '" & STAFF & "', 2);")
                                End Sub)
            ' Added once logged in: the first-run account works only while Login is empty.
            Db.Exec("INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('mario.rossi', 'secret1', '" & STAFF & "', 1);")
            Insert(GuestCard())
            Ui.WaitFor(Function() Forms.frmMain.btnDetails.Enabled, "the details button")
            Open(Function() Forms.frmMain.btnDetails, Function() Forms.frmDetails)
            Ui.Run(Sub()
                       Dim f = Forms.frmDetails
                       Assert.Equal("Rossi", f.txtCognome.Text)
                       Assert.Equal("Mario", f.txtNome.Text)
                       Assert.Equal("S.101", f.txtRoom.Text)
                       ' A card with tipo 1 in Tessere is shown as "Cliente", and the end hour 12
                       ' comes from the fineV '04/06/2026 - 12' recorded by OccupiedRooms.
                       Assert.Equal("Cliente", f.txtTipoCarta.Text)
                       Assert.Equal("01/06/2026", f.txtDataI.Text)
                       Assert.Equal("04/06/2026", f.txtDataF.Text)
                       Assert.Equal("12:00", f.txtOraF.Text)
                       Assert.Equal("3", f.txtNotti.Text)
                       Assert.True(f.pnlModifyExpiration.Visible)
                       ' Only the end date changes, so the new word 5 keeps the hour 12:
                       ' 2026-06-10 at 12 gives "26061012".
                       f.dtpDataFine.Value = New Date(2026, 6, 10)
                   End Sub)

            Ui.Post(Sub() Forms.frmDetails.btnExpiryChg.PerformClick())
            WaitLogged(11)
            Dim card = Device.Card()
            Assert.Equal("26061012", card(5))
            ' Word 3, with the room and the plant, must be left as it was by the expiry change.
            Assert.Equal("01011234", card(3))
            ' The room view of floor 1 lists the two rooms of OccupiedRooms once the card's floor
            ' is shown again.
            Ui.WaitFor(Function() Forms.frmMain.lstViewRoom.Items.Count = 2, "the room view of the card's floor")
            Assert.Equal("10/06/2026 - 12", CStr(Db.Scalar("SELECT fineV FROM Tessere WHERE hex = '" & GUEST & "'")))
            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmDetails.Visible OrElse Forms.frmDetails.Modal), "the details form to close once the card is taken")

            ' A staff card: details through the service buttons, then erase.
            Dim staffCard = Device.BlankCard(STAFF)
            ' The staff card has the plant in word 3, with 0000 where a guest card holds its room
            ' code.
            staffCard(3) = "00001234"
            staffCard(4) = "02010000"
            staffCard(13) = "00000002"
            Insert(staffCard)
            Ui.WaitFor(Function() Forms.frmMain.btnDetails.Enabled, "the details button for the staff card")
            Open(Function() Forms.frmMain.btnDetails, Function() Forms.frmDetails)
            Ui.Run(Sub()
                       Assert.Equal("Elettricista", Forms.frmDetails.txtTipoCarta.Text)
                       Assert.Equal("Rossi", Forms.frmDetails.txtCognome.Text)
                       Assert.True(Forms.frmDetails.chkZona1.Checked)
                   End Sub)
            ' Erasing a staff card also removes its Login row, which is why the Login row inserted
            ' above uses this serial.
            Ui.Post(Sub() Forms.frmDetails.btnErase.PerformClick())
            Assert.Contains(Text(251), Ui.Answer())
            WaitLogged(14)
            card = Device.Card()
            For i = 3 To 8
                Assert.Equal("00000000", card(i))
            Next
            ' Like check-out, erase zeroes words 3 to 8 and leaves word 13 as it was.
            Assert.Equal("00000002", card(13))
            Assert.Equal(0L, Count("Tessere WHERE hex = '" & STAFF & "'"))
            Assert.Equal(0L, Count("Login WHERE card = '" & STAFF & "'"))
            ' Three rows remain, the guest cards from OccupiedRooms; only the staff record went.
            Assert.Equal(3L, Count("Tessere"))
            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmDetails.Visible OrElse Forms.frmDetails.Modal), "the details form to close once the card is taken")
        Finally
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub

    ''' <summary>Floors 0 and 1, common areas 1 and 3, reserved area 2 and paid access 2 in use; one person.</summary>
    Private Shared Sub StaffPlant()
        ' The card type, areas and accesses offered by the staff form come from the rows marked
        ' usato here, and Rossi Mario will be the only registry row.
        Db.Exec("UPDATE Piani SET usato = 1, nome = 'Terra' WHERE numPiano = 0;" &
                "UPDATE Piani SET usato = 1, nome = 'Primo' WHERE numPiano = 1;" &
                "UPDATE AreeComuni SET usato = 1, nome = 'Piscina' WHERE IDAreaCom = 1;" &
                "UPDATE AreeComuni SET usato = 1, nome = 'Sauna' WHERE IDAreaCom = 3;" &
                "UPDATE AreeGhost SET usato = 1, nome = 'Magazzino' WHERE IDAreaCom = 2;" &
                "UPDATE Accessi SET usato = 1, nome = 'Palestra' WHERE IDAccScalare = 2;" &
                "INSERT INTO Anagrafica (ID, Cognome, Nome) VALUES (1, 'Rossi', 'Mario');")
    End Sub

    <Fact>
    Public Sub NewStaffCardWritesItsWordsTessereAndLoginAndIsLoggedBadPasswordsAreRefused()
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(AddressOf StaffPlant)
            ' A blank card, so the staff form opens for a new card rather than for an existing
            ' one.
            Insert(Device.BlankCard(STAFF))
            Ui.WaitFor(Function() Forms.frmMain.btnEmployees.Enabled, "the staff button")
            Open(Function() Forms.frmMain.btnEmployees, Function() Forms.frmEmployee)

            ' The person is picked from the registry with a double click.
            Open(Function() Forms.frmEmployee.btnAnagrafica, Function() Forms.frmAnagrafica)
            Ui.Post(Sub()
                        ' Row 0 is the only registry row, Rossi. The double click picks it and
                        ' closes the registry.
                        Forms.frmAnagrafica.dgvAnagrafica.Rows(0).Selected = True
                        Raise(Forms.frmAnagrafica.dgvAnagrafica, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                    End Sub)
            Ui.WaitFor(Function() Not (Forms.frmAnagrafica.Visible OrElse Forms.frmAnagrafica.Modal), "the registry to close")

            Ui.Run(Sub()
                       Dim f = Forms.frmEmployee
                       Assert.Equal("Rossi", f.txtCognome.Text)
                       Assert.Equal(2, CInt(f.cmbTipoCarta.SelectedValue))
                       ' Only used common areas are listed, each as a two-digit id and its name,
                       ' so areas 1 and 3 appear and area 2 does not.
                       Assert.Equal({"01 Piscina", "03 Sauna"}, f.ckdAree.Items.Cast(Of String)())
                       f.chkZona1.Checked = True
                       ' Index 1 is "03 Sauna". Index 0 of ckdReserved and of ckdAccessi are the
                       ' single reserved area and the single paid access in use.
                       f.ckdAree.SetItemChecked(1, True)
                       f.ckdReserved.SetItemChecked(0, True)
                       f.ckdAccessi.SetItemChecked(0, True)
                       f.dtpDataInizio.Value = New Date(2026, 6, 1)
                       f.dtpDataFine.Value = New Date(2026, 12, 31)
                       f.chkAllowAccess.Checked = True
                       ' Index 1 is stored as livAbi 2 in Login, as the assert after generation
                       ' checks.
                       f.cmbLivAbi.SelectedIndex = 1
                       ' The login name is built from the person: Mario Rossi gives "mario.rossi".
                       Assert.Equal("mario.rossi", f.grpLogin.Text)
                   End Sub)

            ' Genera refuses passwords that differ, then a short one, before anything is written.
            For Each pwd In {({"secret1", "secret2", Text(162)}), ({"abc", "abc", Text(163)})}
                Ui.Run(Sub()
                           Forms.frmEmployee.txtPwd1.Text = pwd(0)
                           Forms.frmEmployee.txtPwd2.Text = pwd(1)
                       End Sub)
                Ui.Post(Sub() Forms.frmEmployee.btnGenerate.PerformClick())
                Assert.Contains(pwd(2), Ui.Answer())
                ' After each refusal the card must still equal a blank one and both tables must
                ' stay empty, so the checks run before any write.
                Assert.Equal(Device.BlankCard(STAFF), Device.Card())
                Assert.Equal(0L, Count("Login"))
                Assert.Equal(0L, Count("Tessere"))
            Next
            Ui.Run(Sub()
                       Forms.frmEmployee.txtPwd1.Text = "secret1"
                       Forms.frmEmployee.txtPwd2.Text = "secret1"
                   End Sub)
            ' The check button with two matching passwords of enough length answers with message
            ' 165 and writes nothing yet.
            Ui.Post(Sub() Forms.frmEmployee.btnCheck.PerformClick())
            Assert.Contains(Text(165), Ui.Answer())

            Ui.Post(Sub() Forms.frmEmployee.btnGenerate.PerformClick())
            WaitLogged(5)
            Ui.WaitFor(Function() Count("Login") = 1, "the login row")
            Dim card = Device.Card()
            ' Word 5 is 26123123, the end 31/12/2026 at 23 in yymmddhh. Word 6 starts 260601 like
            ' the guest card's word 6 for a start on 01/06/2026.
            Assert.Equal({"00001234", "02010000", "26123123", "2606017F", "00000300", "00000000"}, card.Skip(3).Take(6))
            Assert.Equal("00000002", card(13))
            Assert.Equal("00020004", card(18))
            Assert.Equal("FFFFFFFF", card(25))
            Assert.Equal(STAFF, card(32))
            ' Tessere keeps the written words, with user and pwd left empty, while the credentials
            ' go to the Login row checked next.
            Assert.Equal(1L, Count("Tessere WHERE hex = '" & STAFF & "' AND tipo = 2 AND rifAna = 1 AND inizioV = '01/06/2026 - 12' AND fineV = '31/12/2026 - 23'" &
                                   " AND [user] = '' AND pwd = '' AND word3 = '00001234' AND word5 = '26123123' AND word18 = '00020004' AND word25 = 'FFFFFFFF' AND word31 = '00000000'"))
            Assert.Equal(1L, Count("Login WHERE [user] = 'mario.rossi' AND pwd = 'secret1' AND card = '" & STAFF & "' AND livAbi = 2"))
            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmEmployee.Visible OrElse Forms.frmEmployee.Modal), "the staff form to close once the card is taken")

            ' A card that is not written (the programmer's port closed) adds no login.
            Insert(card)
            Ui.WaitFor(Function() Forms.frmMain.btnEmployees.Enabled, "the staff button")
            Open(Function() Forms.frmMain.btnEmployees, Function() Forms.frmEmployee)
            ' With the port closed the write cannot reach the card, and the label must end on
            ' message 150 followed by " 3".
            Ui.Run(Sub() prgALB.closePort())
            Ui.Post(Sub() Forms.frmEmployee.btnGenerate.PerformClick())
            Ui.WaitFor(Function() Forms.frmEmployee.lblWaitOperation.Text.Contains(Text(149)), "the write to end")
            Assert.Contains(Text(150) & " 3", Ui.Run(Function() Forms.frmEmployee.lblWaitOperation.Text))
            ' The failed write leaves the single Login row from before; no second row is added.
            Assert.Equal(1L, Count("Login"))
            ' The port is reopened before the card is taken, so the programmer is usable again for
            ' the rest of the test.
            Ui.Run(Sub() prgALB.openPort())
            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmEmployee.Visible OrElse Forms.frmEmployee.Modal), "the staff form to close once the card is taken")
        Finally
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub

    <Fact>
    Public Sub StaffCardIsShownUnlockedRemovedFromTheListAndErased()
        Licence.Write(PLANT)
        Try
            StartWithProgrammer(Sub()
                                    StaffPlant()
                                    ' Bianchi's card C3000003 has tipo 9, logged later as
                                    ' "Pulizie", and a Login row of its own, so removing it must
                                    ' delete both.
                                    Db.Exec("INSERT INTO Anagrafica (ID, Cognome, Nome) VALUES (2, 'Bianchi', 'Anna');" &
                                            "INSERT INTO Tessere (rifAna, rifCamera, hex, tipo, inizioV, fineV) VALUES (1, 'FFFF', '" & STAFF & "', 2, '01/06/2026 - 12', '31/12/2026 - 23');" &
                                            "INSERT INTO Tessere (rifAna, rifCamera, hex, tipo) VALUES (2, 'FFFF', 'C3000003', 9);")
                                End Sub)
            Db.Exec("INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('mario.rossi', 'secret1', '" & STAFF & "', 2);" &
                    "INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('anna.bianchi', 'secret2', 'C3000003', 1);")
            ' Words 3 to 6, 13 and 18 are the values the previous test wrote, so the form should
            ' show the same zone, Sauna and reserved area checked.
            Dim staffCard = Device.BlankCard(STAFF)
            staffCard(3) = "00001234"
            staffCard(4) = "02010000"
            staffCard(5) = "26123123"
            staffCard(6) = "2606017F"
            staffCard(13) = "00000002"
            staffCard(18) = "00020004"
            Insert(staffCard)
            Ui.WaitFor(Function() Forms.frmMain.btnEmployees.Enabled, "the staff button")
            Open(Function() Forms.frmMain.btnEmployees, Function() Forms.frmEmployee)
            Ui.Run(Sub()
                       Dim f = Forms.frmEmployee
                       Assert.Equal("Rossi", f.txtCognome.Text)
                       Assert.True(f.chkZona1.Checked)
                       Assert.False(f.chkZona0.Checked)
                       Assert.Equal({"03 Sauna"}, f.ckdAree.CheckedItems.Cast(Of String)())
                       Assert.Equal(1, f.ckdReserved.CheckedItems.Count)
                       Assert.True(f.chkAllowAccess.Checked)
                       ' Login has livAbi 2 for this card, and the form maps it to index 1, the
                       ' reverse of the mapping asserted in the previous test.
                       Assert.Equal(1, f.cmbLivAbi.SelectedIndex)
                       ' The login group stays locked until the stored password is entered.
                       Assert.False(f.grpLogin.Enabled)
                   End Sub)

            ' Unlock the login with its password.
            Ui.WaitFor(Function() Forms.frmEmployee.btnChangePWD.Visible, "the unlock button")
            Ui.Run(Sub()
                       Dim f = Forms.frmEmployee
                       f.btnChangePWD.PerformClick()
                       f.txtChkPwd.Text = "wrong"
                       ' Enter in the password box checks the text against Login. "wrong" leaves
                       ' the group locked, while "secret1", the stored password, unlocks it and
                       ' hides the box.
                       Raise(f.txtChkPwd, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                       Assert.False(f.grpLogin.Enabled)
                       f.txtChkPwd.Text = "secret1"
                       Raise(f.txtChkPwd, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                       Assert.True(f.grpLogin.Enabled)
                       Assert.False(f.txtChkPwd.Visible)
                   End Sub)

            ' Remove the other staff card from the list: its records go, no card is written.
            Ui.Run(Sub()
                       Dim f = Forms.frmEmployee
                       ' Remove is disabled until the list is shown by the list button.
                       Assert.False(f.btnRemove.Enabled)
                       f.btnList.PerformClick()
                       Assert.True(f.btnRemove.Visible AndAlso f.btnRemove.Enabled)
                       ' The row is found by its serial in the HexCodice column, and setting
                       ' CurrentCell makes it the row that Remove acts on.
                       Dim row = f.dgvEmployee.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("HexCodice").Value) = "C3000003")
                       f.dgvEmployee.CurrentCell = row.Cells("Cognome")
                   End Sub)
            Ui.Post(Sub() Forms.frmEmployee.btnRemove.PerformClick())
            Assert.Contains("Bianchi", Ui.Answer())
            WaitLogged(6)
            ' Removal is logged as operation 6, with a note built as "Type: " plus the card type
            ' and " - Card: " plus the serial.
            Assert.Equal("Type: Pulizie - Card: C3000003", CStr(Db.Scalar("SELECT note FROM Operazioni WHERE operation = '6'")))
            Assert.Equal(0L, Count("Tessere WHERE hex = 'C3000003'"))
            Assert.Equal(0L, Count("Login WHERE card = 'C3000003'"))
            Assert.Equal(1L, Count("Tessere WHERE hex = '" & STAFF & "'"))
            ' Removing from the list touches only the database, so the card on the programmer is
            ' still exactly as it was inserted.
            Assert.Equal(staffCard, Device.Card())
            Ui.Run(Sub()
                       Dim f = Forms.frmEmployee
                       Assert.DoesNotContain(f.dgvEmployee.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("HexCodice").Value) = "C3000003")
                       Assert.Contains(f.dgvEmployee.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("HexCodice").Value) = STAFF)
                       f.btnList.PerformClick()
                   End Sub)

            ' Erase the card on the programmer.
            Ui.Post(Sub() Forms.frmEmployee.btnErase.PerformClick())
            Assert.Contains("Rossi", Ui.Answer())
            ' The erase is also logged as operation 6, so the count rises from one to two instead
            ' of WaitLogged's one.
            Ui.WaitFor(Function() Count("Operazioni WHERE operation = '6'") = 2, "the erase to be logged")
            Dim card = Device.Card()
            For i = 3 To 8
                Assert.Equal("00000000", card(i))
            Next
            ' With Bianchi removed and this card erased, no Tessere or Login rows are left.
            Assert.Equal(0L, Count("Tessere"))
            Assert.Equal(0L, Count("Login"))
            Device.TakeCard()
            Ui.WaitFor(Function() Not (Forms.frmEmployee.Visible OrElse Forms.frmEmployee.Modal), "the staff form to close once the card is taken")
        Finally
            Device.TakeCard()
            Licence.Remove()
        End Try
    End Sub
End Class
