''' <summary>Switch language.</summary>
Public Class LanguageTests

    Private Shared Function TextIn(lang As Integer, idx As Integer) As String
        ' The language number picks the column, TestoL1 to TestoL3, and idx picks the row.
        Return CStr(Db.Scalar("SELECT TestoL" & lang & " FROM LinguaMenu WHERE ID = " & idx))
    End Function

    <Fact>
    Public Sub ChosenLanguageIsSavedShownAndUsedAtTheNextStart()
        StartAsAdmin()
        Ui.Post(Sub() Forms.frmMain.tsmLingua3.PerformClick())
        ' The menu text changes in the UI, so the test waits for it.
        Ui.WaitFor(Function() Forms.frmMain.tsmPiani.Text = TextIn(3, 39), "the menu in the third language")
        ' InitConf row 1 holds the chosen language's number as text.
        Assert.Equal("3", CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = 1")))
        Ui.Run(Sub()
                   Dim main = Forms.frmMain
                   Assert.True(main.tsmLingua3.Checked)
                   Assert.False(main.tsmLingua1.Checked)
                   Assert.Equal(TextIn(3, 87), main.btnRegistry.Text)
                   Assert.Equal(TextIn(3, 39), main.lstView.Groups(0).Header)
                   Assert.Equal(TextIn(3, 238), main.lstView.Groups(3).Header)
               End Sub)

        ' Restarting on the same database shows the choice is read back at startup: the menu
        ' checks, the list groups and the login label all follow it.
        StartAsAdmin(newDb:=False)
        Ui.Run(Sub()
                   Dim main = Forms.frmMain
                   Assert.True(main.tsmLingua3.Checked)
                   Assert.False(main.tsmLingua1.Checked)
                   Assert.Equal(TextIn(3, 39), main.tsmPiani.Text)
                   Assert.Equal(TextIn(3, 40), main.lstView.Groups(1).Header)
                   Assert.Equal(TextIn(3, 2), Forms.frmLogin.lblUser.Text)
               End Sub)

        ' Switching again saves 2 and unchecks the third language.
        Ui.Post(Sub() Forms.frmMain.tsmLingua2.PerformClick())
        Ui.WaitFor(Function() Forms.frmMain.tsmPiani.Text = TextIn(2, 39), "the menu in the second language")
        Assert.Equal("2", CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = 1")))
        Assert.False(Ui.Run(Function() Forms.frmMain.tsmLingua3.Checked))
    End Sub
End Class
