''' <summary>About box.</summary>
Public Class AboutTests

    Private Shared Function ShowAbout() As String()
        ' Posted rather than run, so the test thread can go on and wait for the about box while
        ' the menu click is handled on the UI thread.
        Ui.Post(Sub() Forms.frmMain.tsmAiuto.PerformClick())
        Ui.WaitFor(Function() Forms.frmAbout.Visible, "the about box")
        Return Ui.Run(Function()
                          Dim about = Forms.frmAbout
                          ' The three labels are read before the close click, because the box is
                          ' gone once pbxClose is clicked.
                          Dim shown = {about.lblAppVersion.Text, about.lblDBVersion.Text, about.lblMaster.Text}
                          Ui.Click(about.pbxClose)
                          Return shown
                      End Function)
    End Function

    <Fact>
    Public Sub ShowsTheVersionsAndThePlantCodeOnlyWithTheLicence()
        Dim version = GetType(frmAbout).Assembly.GetName().Version.ToString()
        Try
            StartAsAdmin(Sub()
                             Licence.Remove()
                             ' The InitConf row with ID 8 holds the value that shown(1) must
                             ' contain, so setting it to '2.7' fixes what the database version
                             ' label shows.
                             Db.Exec("UPDATE InitConf SET Parametro = '2.7' WHERE ID = 8")
                         End Sub)
            Dim shown = ShowAbout()
            Assert.Contains(version, shown(0))
            Assert.Contains("2.7", shown(1))
            Assert.Contains("not activated", shown(2))

            ' A licence written as &H1A2B must appear as "1A2B" in the plant label, replacing the
            ' "not activated" text.
            StartAsAdmin(Sub() Licence.Write(&H1A2B))
            shown = ShowAbout()
            Assert.Contains("1A2B", shown(2))
            Assert.DoesNotContain("not activated", shown(2))
        Finally
            Licence.Remove()
        End Try
    End Sub
End Class
