''' <summary>Starts the program as its users do and logs in, for the tests that need the main window.</summary>
Public Module Program

    ''' <summary>A text of the database's LinguaMenu in the first language.</summary>
    Public Function Text(idx As Integer) As String
        Return CStr(Db.Scalar("SELECT TestoL1 FROM LinguaMenu WHERE ID = " & idx))
    End Function

    ''' <summary>
    ''' A new database (the present one with newDb False) and a new main window: frmMain_Load asks
    ''' for the port (first run) and shows the login dialog.
    ''' </summary>
    Public Sub StartFresh(Optional ByVal prepare As Action = Nothing, Optional ByVal newDb As Boolean = True)
        Ui.Run(Sub()
                   If Forms.frmLogin.Visible Then Forms.frmLogin.Hide()
                   Forms.frmMain = Nothing
                   Forms.frmLogin = Nothing
               End Sub)
        If newDb Then Db.Reset()
        If prepare IsNot Nothing Then prepare()
        Ui.Post(Sub() Forms.frmMain.Show())
        If CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = 9")) = "" Then Ui.Answer()
        Ui.WaitFor(Function() Forms.frmLogin.Visible, "the login dialog")
    End Sub

    ''' <summary>Types user and password into the open login dialog and presses its button.</summary>
    Public Sub Login(user As String, pwd As String)
        Ui.Run(Sub()
                   Forms.frmLogin.txtUser.Text = user
                   Forms.frmLogin.txtPwd.Text = pwd
               End Sub)
        Ui.Post(Sub() Ui.Click(Forms.frmLogin.pbxUser))
    End Sub

    ''' <summary>Fresh start with the programmer configured on the stand-in's port, logged in as admin.</summary>
    Public Sub StartWithProgrammer(Optional ByVal prepare As Action = Nothing)
        Device.Start()
        StartAsAdmin(Sub()
                         Db.Exec("UPDATE InitConf SET Parametro = '" & Device.Port & "' WHERE ID = 9")
                         If prepare IsNot Nothing Then prepare()
                     End Sub)
    End Sub

    ''' <summary>Fresh start, logged in with the first-run account (level 9).</summary>
    Public Sub StartAsAdmin(Optional ByVal prepare As Action = Nothing)
        StartFresh(prepare)
        Login("admin", "password")
        Ui.WaitFor(Function() Not Forms.frmLogin.Visible AndAlso Forms.frmMain.Visible, "the main window")
    End Sub
End Module
