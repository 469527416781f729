Imports System.Reflection

''' <summary>Plant view and counters, room view, forced free room, plant configuration, room generation.</summary>
Public Class PlantTests

    ''' <summary>Floors 0 (two rooms, S.002 occupied), 1 (no rooms) and 2 (one free room), one area of each kind.</summary>
    Private Shared Sub Plant()
        ' Rows of Piani, AreeComuni, Accessi and AreeGhost are updated in place, setting a name
        ' and usato, while Camere gets three new rows. S.002 is the one room with libera 0, and
        ' its stato carries a "(CheckIn)" suffix. Each codStanza here is floor then room in two
        ' digits each: floor 2, room 1 gives '0201'. The card rows of the forced-free test point
        ' at rooms by this code.
        Db.Exec("UPDATE Piani SET nome = 'Terra', usato = 1 WHERE numPiano = 0; " &
                "UPDATE Piani SET nome = 'Primo', usato = 1 WHERE numPiano = 1; " &
                "UPDATE Piani SET nome = 'Secondo', usato = 1 WHERE numPiano = 2; " &
                "UPDATE AreeComuni SET nome = 'Piscina', usato = 1 WHERE IDAreaCom = 1; " &
                "UPDATE Accessi SET nome = 'Sauna', usato = 1 WHERE IDAccScalare = 2; " &
                "UPDATE AreeGhost SET nome = 'Staff', usato = 1 WHERE IDAreaCom = 3; " &
                "INSERT INTO Camere (IDPiano, IDStanza, nome, libera, stato, codStanza) VALUES " &
                "(0, 2, 'S.002', 0, 'S.002 (CheckIn)', '0002'), (0, 1, 'S.001', 1, 'S.001', '0001'), " &
                "(2, 1, 'S.201', 1, 'S.201', '0201')")
    End Sub

    ''' <summary>
    ''' Plant runs inside StartAsAdmin's prepare step, so the rooms are in the database before the
    ''' main window loads and counts them. The SQL in more runs after Plant, so it can refer to the
    ''' inserted rooms.
    ''' </summary>
    Private Shared Sub StartWithPlant(Optional more As String = "")
        StartAsAdmin(Sub()
                         Plant()
                         If more <> "" Then Db.Exec(more)
                     End Sub)
    End Sub

    ''' <summary>
    ''' The On… methods are protected, so they are looked up by reflection on the control's own type
    ''' and invoked. This raises the event as a real mouse action would, so the form's handlers run.
    ''' </summary>
    Private Shared Sub Raise(c As Control, handler As String, e As EventArgs)
        c.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Selects the plant item with this text, as a click on it does.</summary>
    Private Shared Sub SelectItem(text As String)
        ' First throws if no item has this text. Setting Selected fires the list's selection
        ' handling, which the counter assertions below depend on.
        Ui.Run(Sub() Forms.frmMain.lstView.Items.Cast(Of ListViewItem).First(Function(i) i.Text = text).Selected = True)
    End Sub

    ''' <summary>Double clicks the plant item with this text (it may open a message box).</summary>
    Private Shared Sub DoubleClickItem(text As String)
        SelectItem(text)
        ' The call is posted, not run, because the handler may show a modal message box that would
        ' block a synchronous call until Ui.Answer dismisses it.
        Ui.Post(Sub() Raise(Forms.frmMain.lstView, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)))
    End Sub

    Private Shared Function Rooms() As String
        ' Each room item becomes text:image index, joined with commas. The image index is what
        ' tells a free room from an occupied one, as in "S.001:0,S.002:17".
        Return Ui.Run(Function() String.Join(",", Forms.frmMain.lstViewRoom.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & ":" & i.ImageIndex)))
    End Function

    <Fact>
    Public Sub PlantViewListsWhatIsUsedAndCountsFreeAndOccupiedRooms()
        StartWithPlant()
        Ui.Run(Sub()
                   Dim lst = Forms.frmMain.lstView
                   ' Items are encoded as group index:text:image index and sorted, so the list's
                   ' own order doesn't matter. Floors fall in group 0, areas in 1, accesses in 2
                   ' and reserved areas in 3. The number prefix of a floor is numPiano + 1, so
                   ' numPiano 0 shows as "01 - Terra".
                   Assert.Equal({"0:01 - Terra:1", "0:02 - Primo:1", "0:03 - Secondo:1", "1:01 - Piscina:2", "2:02 - Sauna:3", "3:03 - Staff:18"},
                                lst.Items.Cast(Of ListViewItem).Select(Function(i) lst.Groups.IndexOf(i.Group) & ":" & i.Text & ":" & i.ImageIndex).OrderBy(Function(i) i).ToArray())
                   ' With nothing selected, the hotel-wide counter already shows the one occupied
                   ' room, S.002. The floor box stays hidden until a floor is picked.
                   Assert.Equal("1", Forms.frmMain.txtOccupateH.Text)
                   Assert.False(Forms.frmMain.grpFloor.Visible)
               End Sub)

        SelectItem("01 - Terra")
        ' Terra has S.001 free and S.002 occupied, which gives "1 1". Across the hotel, S.001 and
        ' S.201 are free and S.002 is occupied, which gives "2 1".
        Assert.Equal("1 1 2 1 True", Ui.Run(Function() String.Join(" ", Forms.frmMain.txtLibereF.Text, Forms.frmMain.txtOccupateF.Text,
                                                                    Forms.frmMain.txtLibereH.Text, Forms.frmMain.txtOccupateH.Text, Forms.frmMain.grpFloor.Visible)))
        SelectItem("03 - Secondo")
        ' Secondo holds the single room S.201, which is free.
        Assert.Equal("1 0", Ui.Run(Function() Forms.frmMain.txtLibereF.Text & " " & Forms.frmMain.txtOccupateF.Text))
        SelectItem("02 - Sauna")
        ' Selecting an access rather than a floor puts "-" in both floor counters and hides the
        ' floor box again.
        Assert.Equal("- - False", Ui.Run(Function() String.Join(" ", Forms.frmMain.txtLibereF.Text, Forms.frmMain.txtOccupateF.Text, Forms.frmMain.grpFloor.Visible)))
    End Sub

    <Fact>
    Public Sub DoubleClickOnAFloorShowsItsRoomsFreeAndOccupied()
        StartWithPlant()
        DoubleClickItem("01 - Terra")
        ' The room view opens after the posted double click, so the test waits for its close
        ' button before reading the rooms.
        Ui.WaitFor(Function() Forms.frmMain.btnCloseRoomView.Visible, "the room view")
        ' S.001 comes before S.002 here, although S.002 was inserted first.
        Assert.Equal("S.001:0,S.002:17", Rooms())
        Ui.Run(Sub()
                   Assert.Equal("01 - Terra", Forms.frmMain.lstViewRoom.Groups(0).Header)
                   Assert.False(Forms.frmMain.lstView.Visible)
                   Forms.frmMain.btnCloseRoomView.PerformClick()
                   Assert.True(Forms.frmMain.lstView.Visible)
               End Sub)

        ' Primo has no rooms, so a message (text 212) is answered instead, and the plant list
        ' stays in view.
        DoubleClickItem("02 - Primo")
        Assert.Contains(Text(212), Ui.Answer())
        Ui.Run(Sub()
                   Assert.True(Forms.frmMain.lstView.Visible)
                   Assert.False(Forms.frmMain.lstViewRoom.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ForcingAnOccupiedRoomFreeRemovesItsGuestCardsAndIsLogged()
        ' Three cards point at room 0002 (A1 and A2 of tipo 1, C1 of tipo 2) and one at 0201. Once
        ' the room is forced free, only A1 and A2 should be gone, as the card assertion below
        ' shows.
        StartWithPlant("INSERT INTO Tessere (rifCamera, codice, tipo) VALUES ('0002', 'A1', 1), ('0002', 'A2', 1), " &
                       "('0201', 'B1', 1), ('0002', 'C1', 2)")
        DoubleClickItem("01 - Terra")
        Ui.WaitFor(Function() Forms.frmMain.btnCloseRoomView.Visible, "the room view")
        ' Selects just the item at idx and raises a right click on the room list. It returns
        ' whether the room context menu came up: index 0 (S.001, free) gives no menu, and index 1
        ' (S.002, occupied) does.
        Dim rightClick = Function(idx As Integer)
                             Return Ui.Run(Function()
                                               Dim f = Forms.frmMain
                                               For Each i As ListViewItem In f.lstViewRoom.Items
                                                   i.Selected = (i.Index = idx)
                                               Next
                                               Raise(f.lstViewRoom, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
                                               Return f.ContextMnuRoom.Visible
                                           End Function)
                         End Function
        Assert.False(rightClick(0))
        Assert.True(rightClick(1))

        Ui.Post(Sub() Forms.frmMain.tscmLibera.PerformClick())
        ' The confirmation text is texts 236 and 237 joined by a space. Answering No leaves the
        ' room occupied in the database.
        Assert.Contains(Text(236) & " " & Text(237), Ui.Answer(yes:=False))
        Assert.Equal(False, Db.Scalar("SELECT libera FROM Camere WHERE codStanza = '0002'"))

        ' The menu is opened again, because the previous click on tscmLibera closed it.
        Assert.True(rightClick(1))
        Ui.Post(Sub() Forms.frmMain.tscmLibera.PerformClick())
        Ui.Answer()
        ' The counters refresh after the confirmation is answered, so the test waits for them
        ' before reading the database and the view.
        Ui.WaitFor(Function() Forms.frmMain.txtOccupateF.Text = "0", "the counters of the floor")
        ' A forced free room gets libera 1, and stato drops the "(CheckIn)" suffix back to the
        ' bare name.
        Assert.Equal("1|S.002", Db.Scalar("SELECT libera || '|' || stato FROM Camere WHERE codStanza = '0002'"))
        Assert.Equal("B1,C1", Db.Scalar("SELECT group_concat(codice) FROM (SELECT codice FROM Tessere ORDER BY codice)"))
        Assert.Equal("Room: S.002 - Card: All (Forced)", Db.Scalar("SELECT note FROM Operazioni WHERE operation = '12'"))
        Assert.Equal("S.001:0,S.002:0", Rooms())
        ' With S.002 freed, the hotel has all 3 rooms free and 0 occupied, and Terra has 2 free
        ' and 0 occupied.
        Assert.Equal("3 0 2 0", Ui.Run(Function() String.Join(" ", Forms.frmMain.txtLibereH.Text, Forms.frmMain.txtOccupateH.Text,
                                                              Forms.frmMain.txtLibereF.Text, Forms.frmMain.txtOccupateF.Text)))
    End Sub

    ''' <summary>Opens frmAggiungi from a menu item, edits its rows after Modify, saves and closes it.</summary>
    Private Shared Sub Configure(menu As Func(Of ToolStripMenuItem), edit As Action(Of frmAggiungi))
        ' The menu opens frmAggiungi as a modal dialog, so the click is posted. A synchronous call
        ' would block until the dialog closed.
        Ui.Post(Sub() menu().PerformClick())
        Ui.WaitFor(Function() Forms.frmAggiungi.Visible, "the configuration dialog")
        Ui.Run(Sub()
                   ' The edit callback runs in the same UI call, right after Modify, on the
                   ' dialog's own controls.
                   Forms.frmAggiungi.btnModify.PerformClick()
                   edit(Forms.frmAggiungi)
               End Sub)
        Ui.Post(Sub() Forms.frmAggiungi.btnConfirm.PerformClick())
        ' The save is done when Confirm turns disabled. If an error message box appears instead,
        ' the wait ends as well, and the assertion below then fails at once rather than timing
        ' out.
        Ui.WaitFor(Function() Not Forms.frmAggiungi.btnConfirm.Enabled OrElse Forms.frmMsgBox.Visible, "the save")
        Ui.Run(Sub()
                   Assert.False(Forms.frmMsgBox.Visible)
                   Ui.Click(Forms.frmAggiungi.pbxClose)
               End Sub)
        ' The wait also requires Modal to be off, so ShowDialog has returned before the next
        ' Configure opens the dialog again.
        Ui.WaitFor(Function() Not (Forms.frmAggiungi.Visible OrElse Forms.frmAggiungi.Modal), "the dialog to close")
    End Sub

    Private Shared Function Row(sql As String) As String
        Return CStr(Db.Scalar(sql))
    End Function

    <Fact>
    Public Sub FloorsAreasAccessesAndReservedAreasAreSavedAndLogged()
        StartWithPlant()
        ' Row 3 becomes the floor "Terzo" and is marked used, while row 2 (Secondo) is marked
        ' unused.
        Configure(Function() Forms.frmMain.tsmPiani, Sub(f)
                                                         f.txtDescr3.Text = "Terzo"
                                                         f.chkUsed3.Checked = True
                                                         f.chkUsed2.Checked = False
                                                     End Sub)
        Assert.Equal("Terra,Primo,Terzo", Row("SELECT group_concat(nome) FROM (SELECT nome FROM Piani WHERE usato ORDER BY numPiano)"))
        ' Secondo's room S.201 is gone once the floor is unused, while Terra keeps both of its
        ' rooms.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Camere WHERE IDPiano = 2"))
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM Camere WHERE IDPiano = 0"))

        ' Unchecking row 0 drops Piscina (IDAreaCom 1). Row 15 becomes the area with ID 16, so a
        ' row's ID is its index + 1.
        Configure(Function() Forms.frmMain.tsmAreeComuni, Sub(f)
                                                              f.chkUsed0.Checked = False
                                                              f.txtDescr15.Text = "Palestra"
                                                              f.chkUsed15.Checked = True
                                                          End Sub)
        Configure(Function() Forms.frmMain.tsmAreePagamento, Sub(f)
                                                                 ' Row 8's checkbox is hidden in the payment-area
                                                                 ' dialog. Row 7 maps to IDAccScalare 8.
                                                                 Assert.False(f.chkUsed8.Visible)
                                                                 f.txtDescr7.Text = "Garage"
                                                                 f.chkUsed7.Checked = True
                                                             End Sub)
        Configure(Function() Forms.frmMain.tsmAreeRiservate, Sub(f)
                                                                 f.txtDescr0.Text = "Cucina"
                                                                 f.chkUsed0.Checked = True
                                                             End Sub)
        Assert.Equal("16 Palestra", Row("SELECT group_concat(IDAreaCom || ' ' || nome) FROM AreeComuni WHERE usato"))
        Assert.Equal("2 Sauna,8 Garage", Row("SELECT group_concat(IDAccScalare || ' ' || nome) FROM (SELECT * FROM Accessi WHERE usato ORDER BY IDAccScalare)"))
        Assert.Equal("1 Cucina,3 Staff", Row("SELECT group_concat(IDAreaCom || ' ' || nome) FROM (SELECT * FROM AreeGhost WHERE usato ORDER BY IDAreaCom)"))
        ' AreeTotali lists the used common and reserved areas under their IDbitmap values, but not
        ' the accesses Sauna and Garage.
        Assert.Equal("15 Palestra,16 Cucina,18 Staff", Row("SELECT group_concat(IDbitmap || ' ' || nome) FROM (SELECT * FROM AreeTotali WHERE usato ORDER BY IDbitmap)"))
        ' Piscina keeps its name at IDbitmap 0 after being unchecked.
        Assert.Equal("Piscina", Row("SELECT nome FROM AreeTotali WHERE IDbitmap = 0"))
        ' Each of the four saves logs one operation, in save order. Operation 1 comes from the
        ' login and is left out.
        Assert.Equal("7,8,9,13", Row("SELECT group_concat(operation) FROM (SELECT operation FROM Operazioni WHERE operation <> '1' ORDER BY ID)"))
        ' The rebuilt plant view shows a floor by numPiano + 1 ("04 - Terzo") and any other item
        ' by its ID ("16 - Palestra", "08 - Garage", "01 - Cucina").
        Assert.Equal("0:01 - Terra,0:02 - Primo,0:04 - Terzo,1:16 - Palestra,2:02 - Sauna,2:08 - Garage,3:01 - Cucina,3:03 - Staff",
                     Ui.Run(Function() String.Join(",", Forms.frmMain.lstView.Items.Cast(Of ListViewItem).Select(Function(i) Forms.frmMain.lstView.Groups.IndexOf(i.Group) & ":" & i.Text).OrderBy(Function(i) i))))

        Ui.Post(Sub() Forms.frmMain.tsmPiani.PerformClick())
        Ui.WaitFor(Function() Forms.frmAggiungi.Visible, "the configuration dialog")
        Ui.Run(Sub()
                   Dim f = Forms.frmAggiungi
                   ' Reopening shows the saved state: row 3 is Terzo and checked, and row 2 keeps
                   ' the name Secondo but is unchecked.
                   Assert.Equal("Terzo True Secondo False", String.Join(" ", f.txtDescr3.Text, f.chkUsed3.Checked, f.txtDescr2.Text, f.chkUsed2.Checked))
                   Ui.Click(f.pbxClose)
               End Sub)
    End Sub

    <Fact>
    Public Sub RoomsAreGeneratedOnTheChosenFloorAfterTheLastOne()
        ' Only floors 1 and 3 are in use, and no rooms exist yet.
        StartAsAdmin(Sub() Db.Exec("UPDATE Piani SET nome = 'Primo', usato = 1 WHERE numPiano = 1; " &
                                   "UPDATE Piani SET nome = 'Terzo', usato = 1 WHERE numPiano = 3"))
        ' Picks the first floor in the combo (Primo), prefix "P." and the range fromNr..toNr.
        ' Confirm is posted because it may show a message box.
        Dim generate = Sub(fromNr As Integer, toNr As Integer)
                           Ui.Run(Sub()
                                      Dim f = Forms.frmAggiungi
                                      f.btnModify.PerformClick()
                                      f.cmbPiani.SelectedIndex = 0
                                      f.txtPrefix.Text = "P."
                                      f.numFrom.Value = fromNr
                                      f.numTo.Value = toNr
                                  End Sub)
                           Ui.Post(Sub() Forms.frmAggiungi.btnConfirm.PerformClick())
                       End Sub
        Ui.Post(Sub() Forms.frmMain.tsmCamere.PerformClick())
        Ui.WaitFor(Function() Forms.frmAggiungi.Visible, "the room dialog")
        ' The floor combo lists the used floors only, Primo then Terzo.
        Assert.Equal("Primo,Terzo", Ui.Run(Function() String.Join(",", Forms.frmAggiungi.cmbPiani.Items.Cast(Of DataRowView).Select(Function(r) r("nome")))))

        generate(1, 3)
        Ui.WaitFor(Function() Not Forms.frmAggiungi.btnConfirm.Enabled, "the rooms")
        generate(4, 5)
        Ui.WaitFor(Function() Not Forms.frmAggiungi.btnConfirm.Enabled, "the rooms")
        ' Generating 1..3 and then 4..5 gives five rooms with IDStanza 0..4. Each name is the
        ' prefix plus a three-digit number, and stato equals the name. codStanza is floor 01 plus
        ' IDStanza in two digits, so P.004 has IDStanza 3 and code '0103'.
        Assert.Equal("0 P.001 0100 P.001 1,1 P.002 0101 P.002 1,2 P.003 0102 P.003 1,3 P.004 0103 P.004 1,4 P.005 0104 P.005 1",
                     Row("SELECT group_concat(IDStanza || ' ' || nome || ' ' || codStanza || ' ' || stato || ' ' || libera) FROM " &
                         "(SELECT * FROM Camere WHERE IDPiano = 1 ORDER BY IDStanza)"))

        ' The range 5..7 repeats the existing P.005, and 9..8 runs backwards. Both give message
        ' 207, and the room count stays at 5.
        generate(5, 7)
        Assert.Contains(Text(207), Ui.Answer())
        generate(9, 8)
        Assert.Contains(Text(207), Ui.Answer())
        Assert.Equal(5L, Db.Scalar("SELECT COUNT(*) FROM Camere"))
        ' Room generation is logged as operation 10, with the floor name in the note.
        Assert.Equal("Piano : Primo", Row("SELECT note FROM Operazioni WHERE operation = '10' LIMIT 1"))
        Ui.Run(Sub() Ui.Click(Forms.frmAggiungi.pbxClose))
    End Sub
End Class
