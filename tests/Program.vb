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
        ' What an earlier test left open: its dialogs are closed, so the code that opened them ends,
        ' and a main window still loading (its room counters pump messages) is let finish.
        For attempt = 1 To 100
            Dim busy = Ui.Run(Function()
                                  Dim dialogs = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.Modal).ToList()
                                  dialogs.ForEach(Sub(f) f.Close())
                                  Return dialogs.Count > 0 OrElse Application.OpenForms.OfType(Of frmMain)().Any(Function(m) m.txtOccupateH.Text = "345")
                              End Function)
            If Not busy Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim earlier As Exception = Nothing
        Do While Ui.errors.TryDequeue(earlier)
        Loop
        ' Apart, so that frmMain_Load ends on a live window once its login dialog is gone.
        Ui.Run(Sub() If Forms.frmLogin.Visible Then Forms.frmLogin.Hide())
        ' Every form of the earlier start goes, with its timers: a closed dialog's timer (the clock's)
        ' would otherwise call the new main window before it has loaded its texts.
        Ui.Run(Sub()
                   For Each p In GetType(TORVITIA.My.MyProject.MyForms).GetProperties()
                       p.SetValue(Forms, Nothing)
                   Next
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

    ''' <summary>Fresh start (on the present database with newDb False), logged in with the first-run account (level 9).</summary>
    Public Sub StartAsAdmin(Optional ByVal prepare As Action = Nothing, Optional ByVal newDb As Boolean = True)
        StartFresh(prepare, newDb)
        Login("admin", "password")
        Ui.WaitFor(Function() Not (Forms.frmLogin.Visible OrElse Forms.frmLogin.Modal) AndAlso Forms.frmMain.Visible, "the main window")
        ' frmMain_Load ends with the room counters (its queries pump messages): wait for them.
        Ui.WaitFor(Function() Forms.frmMain.txtOccupateH.Text <> "345", "the room counters")
    End Sub
End Module
