''' <summary>Start, login by user and password, logout and exit.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartLoadsTextsAndSettingsAsksForThePortAndShowsLogin()
        ' Clearing frmMain lets a new default instance be created. On the reset database, loading
        ' it asks for the port (text 83).
        Ui.Run(Sub() Forms.frmMain = Nothing)
        Db.Reset()
        Ui.Post(Sub() Forms.frmMain.Show())
        Assert.Contains(Text(83), Ui.Answer())
        Ui.WaitFor(Function() Forms.frmLogin.Visible, "the login dialog")
        Ui.Run(Sub()
                   Assert.Equal(Text(2), Forms.frmLogin.lblUser.Text)
                   Assert.Equal(Text(39), Forms.frmMain.tsmPiani.Text)
                   Assert.Equal("SCR-ALB04", Forms.frmMain.prgKind)
                   Assert.True(Forms.frmMain.isFirstRun)
                   Assert.False(Forms.frmLogin.btnReconnect.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunAccountLogsInAndIsLoggedWrongPasswordIsRefused()
        StartFresh()
        Login("admin", "wrongpwd")
        Assert.Contains(Text(14), Ui.Answer())
        Assert.True(Ui.Run(Function() Forms.frmLogin.Visible))
        ' A refused login writes nothing to Operazioni.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Operazioni"))

        Login("admin", "password")
        Ui.WaitFor(Function() Not (Forms.frmLogin.Visible OrElse Forms.frmLogin.Modal), "the login dialog to close")
        Assert.Equal("Administrator", Ui.Run(Function() Forms.frmMain.txtUser.Text))
        ' The first-run account logs in as Administrator and is logged as operation 1.
        Assert.Equal("1", CStr(Db.Scalar("SELECT operation FROM Operazioni WHERE [user] = 'Administrator'")))
    End Sub

    <Fact>
    Public Sub UserOfTheLoginTableLogsInWithItsLevel()
        ' A user with level 1 and a card. The wrong password gets the same refusal, text 14, as
        ' for the first-run account.
        StartFresh(Sub() Db.Exec("INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('mario', 'secret1', '1A2B3C4D', 1)"))
        Login("mario", "secret2")
        Assert.Contains(Text(14), Ui.Answer())
        Login("mario", "secret1")
        Ui.WaitFor(Function() Not (Forms.frmLogin.Visible OrElse Forms.frmLogin.Modal), "the login dialog to close")
        Ui.Run(Sub()
                   Assert.Equal("1A2B3C4D", Forms.frmMain.txtCard.Text)
                   ' After logging in, the user's card is shown, and the report button is disabled
                   ' at level 1.
                   Assert.False(Forms.frmMain.btnReport.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogoutAsksIsLoggedAndShowsTheLoginAgain()
        StartAsAdmin()
        Ui.Post(Sub() Forms.frmMain.btnLogout.PerformClick())
        ' Answering No keeps the main window open and logs no operation 2.
        Ui.Answer(yes:=False)
        Assert.True(Ui.Run(Function() Forms.frmMain.Visible))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Operazioni WHERE operation = '2'"))

        Ui.Post(Sub() Forms.frmMain.btnLogout.PerformClick())
        Assert.Contains(Text(85), Ui.Answer())
        Ui.WaitFor(Function() Forms.frmLogin.Visible, "the login dialog")
        ' A confirmed logout is logged once as operation 2, and the login dialog comes back with
        ' the password field empty.
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Operazioni WHERE operation = '2'"))
        Assert.Equal("", Ui.Run(Function() Forms.frmLogin.txtPwd.Text))
    End Sub
End Class
