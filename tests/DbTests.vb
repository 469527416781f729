''' <summary>myDB's rules: the operation log, the update count check and the room counts.</summary>
Public Class DbTests

    <Fact>
    Public Sub AddOperationCopiesItsTextsAndTheUserAndRefusesAnUnknownOperation()
        StartAsAdmin()
        Dim before = CLng(Db.Scalar("SELECT COUNT(*) FROM Operazioni"))
        ' Operation 12 with a note returns True and adds exactly one row.
        Assert.True(Ui.Run(Function() sqlAddOperation(12, "Room: S.001", Forms.frmMain)))
        Assert.Equal(before + 1, Db.Scalar("SELECT COUNT(*) FROM Operazioni"))
        ' The row holds the code, the note, the current user and card, and operation 12's text in
        ' all three languages.
        Assert.Equal("12|Room: S.001|Administrator|ADMIN|Check-out forzato|Forced check-out|Erzwungener Check-out",
                     Db.Scalar("SELECT operation || '|' || note || '|' || user || '|' || cardID || '|' || OpTxtL1 || '|' || OpTxtL2 || '|' || OpTxtL3 FROM Operazioni ORDER BY ID DESC LIMIT 1"))
        Assert.Matches("^\d\d/\d\d/\d{4} - \d\d:\d\d\.\d\d$", CStr(Db.Scalar("SELECT timestamp FROM Operazioni ORDER BY ID DESC LIMIT 1")))

        ' Code 99 is unknown: the call returns False and the row count stays where it was.
        Assert.False(Ui.Run(Function() sqlAddOperation(99, "---", Forms.frmMain)))
        Assert.Equal(before + 1, Db.Scalar("SELECT COUNT(*) FROM Operazioni"))
    End Sub

    <Fact>
    Public Sub UpdateTableWithChkResIsTrueOnlyForExactlyOneRow()
        StartAsAdmin()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   ' With chkRes True, only exactly one changed row counts as success. numPiano =
                   ' 0 changes one row, 99 changes none, and < 2 changes floors 0 and 1, so that
                   ' call fails.
                   Assert.True(sqlUpdateTable("UPDATE Piani SET nome = 'Terra' WHERE numPiano = 0;", f, True))
                   Assert.False(sqlUpdateTable("UPDATE Piani SET nome = 'x' WHERE numPiano = 99;", f, True))
                   Assert.False(sqlUpdateTable("UPDATE Piani SET nome = 'y' WHERE numPiano < 2;", f, True))
                   ' With chkRes False, any number of changed rows returns True, zero included.
                   Assert.True(sqlUpdateTable("UPDATE Piani SET nome = 'x' WHERE numPiano = 99;", f, False))
                   Assert.True(sqlUpdateTable("UPDATE Piani SET nome = 'z' WHERE numPiano < 2;", f, False))
               End Sub)
        ' Two rows named 'z' show that the last update reached both floors.
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM Piani WHERE nome = 'z'"))
    End Sub

    <Fact>
    Public Sub GetRoomsCountsTheHotelAndOneFloor()
        ' Five rooms: three on floor 0, two of them free, and two on floor 2, none free.
        StartAsAdmin(Sub() Db.Exec("INSERT INTO Camere (IDPiano, IDStanza, nome, libera, stato, codStanza) VALUES " &
                                   "(0, 1, 'S.001', 1, 'S.001', '0001'), (0, 2, 'S.002', 0, 'S.002 (CheckIn)', '0002'), " &
                                   "(0, 3, 'S.003', 1, 'S.003', '0003'), (2, 1, 'S.101', 0, 'S.101 (CheckIn)', '0201'), " &
                                   "(2, 2, 'S.102', 0, 'S.102 (CheckIn)', '0202')"))
        Ui.Run(Sub()
                   ' The first two values are the hotel's rooms and free rooms (5 and 2). The next
                   ' two are the given floor's rooms and free rooms, and they are -1 when no floor
                   ' is given. Floor 0 gives 3 and 2, floor 2 gives 2 and 0, and floor 5, which
                   ' has no rooms, gives 0 and 0.
                   Assert.Equal({5, 2, -1, -1, 0}, sqlGetRooms(Forms.frmMain))
                   Assert.Equal({5, 2, 3, 2, 0}, sqlGetRooms(Forms.frmMain, 0))
                   Assert.Equal({5, 2, 2, 0, 0}, sqlGetRooms(Forms.frmMain, 2))
                   Assert.Equal({5, 2, 0, 0, 0}, sqlGetRooms(Forms.frmMain, 5))
               End Sub)
    End Sub
End Class
