Imports System.Text.RegularExpressions

''' <summary>Operations report (frmReport).</summary>
Public Class ReportTests

    Private Shared Sub Logged(op As Integer, text As String, note As String)
        ' Adds one operation with a fixed timestamp, the user Administrator, an empty card, level
        ' 9 and the same text in all three language columns.
        Db.Exec("INSERT INTO Operazioni (operation, timestamp, user, cardID, note, OpTxtL1, OpTxtL2, OpTxtL3, livAbil) " &
                "VALUES ('" & op & "', '01/02/2024 - 10:00.00', 'Administrator', '', '" & note & "', '" & text & "', '" & text & "', '" & text & "', 9)")
    End Sub

    Private Shared Sub Filter(op As String)
        Ui.Run(Sub()
                   Dim f = Forms.frmReport
                   ' Picks the filter entry whose text starts with the code followed by " - ", so
                   ' "03" selects "03 - …".
                   f.cmbFilter.SelectedItem = f.cmbFilter.Items.Cast(Of Object).First(Function(i) CStr(i).StartsWith(op & " - "))
               End Sub)
    End Sub

    <Fact>
    Public Sub OperationsAreListedFilteredAndTheShownOnesExported()
        StartAsAdmin(Sub()
                         Logged(3, "Check-in", "Camera 101")
                         Logged(4, "Check-out", "Camera 101")
                     End Sub)
        Ui.Post(Sub() Forms.frmMain.btnReport.PerformClick())
        Ui.WaitFor(Function() Forms.frmReport.Visible, "the report")
        Ui.Run(Sub()
                   Dim f = Forms.frmReport
                   ' The three rows are the two logged here plus the login (operation 1) from
                   ' StartAsAdmin.
                   Assert.Equal(3, f.dgwOps.RowCount)
                   Assert.Equal(Text(55), f.Timestamp.HeaderText)
                   Assert.Equal(Text(59), f.OpTxtL1.HeaderText)
                   Assert.False(f.OpTxtL2.Visible)
                   Assert.Equal(15, f.cmbFilter.Items.Count)
                   ' The filter combo holds 15 entries, and btnFilter makes it usable.
                   f.btnFilter.PerformClick()
                   Assert.True(f.cmbFilter.Enabled)
               End Sub)
        Filter("03")
        Ui.Run(Sub()
                   Dim f = Forms.frmReport
                   Assert.Equal(1, f.dgwOps.RowCount)
                   Assert.Equal("Camera 101", f.dgwOps.Rows(0).Cells(f.Note.Index).Value)
               End Sub)

        Ui.Post(Sub() Forms.frmReport.btnEsporta.PerformClick())
        Dim msg = Ui.Answer()
        Assert.Contains(Text(249), msg)
        ' The export's file name is taken from the message and read from the program's base
        ' directory.
        Dim file = Regex.Match(msg, "export\d{8}-\d{6}\.txt").Value
        Dim lines = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file))
        Dim id = Db.Scalar("SELECT ID FROM Operazioni WHERE operation = '3'")
        ' Only the one shown row is exported, between a [START] and an [END] line. Its fields are
        ' joined with "|" in this order: ID, text, timestamp, user, card, note, level.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("[START]", lines(0))
        Assert.Equal(id & "|Check-in|01/02/2024 - 10:00.00|Administrator||Camera 101|9", lines(1))
        Assert.StartsWith("[END]", lines(2))

        Filter("05")
        Ui.Post(Sub() Forms.frmReport.btnEsporta.PerformClick())
        ' Filter 05 matches no rows, so exporting shows text 248 instead.
        Assert.Contains(Text(248), Ui.Answer())

        ' Pressing the filter button again lifts the filter, and all 3 rows return.
        Ui.Run(Sub() Forms.frmReport.btnFilter.PerformClick())
        Assert.Equal(3, Ui.Run(Function() Forms.frmReport.dgwOps.RowCount))
    End Sub
End Class
