''' <summary>Hotel data (frmConfig).</summary>
Public Class ConfigTests

    ''' <summary>
    ''' Mono's file dialog reads the folder it last showed once per process: a folder since removed
    ''' (an earlier run's) leaves its Open button without effect.
    ''' </summary>
    Shared Sub New()
        ' The shared constructor runs once per process, before the first test of this class, so
        ' the saved dialog folder is already gone when the first dialog opens.
        IO.File.Delete(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono", "mwf_config"))
    End Sub

    Private Shared Function Conf(id As Integer) As String
        ' The id is joined into the SQL as an integer, so the query text holds only digits. The
        ' Parametro of that InitConf row comes back as text, ready to compare with what the form
        ' saved.
        Return CStr(Db.Scalar("SELECT Parametro FROM InitConf WHERE ID = " & id))
    End Function

    ''' <summary>
    ''' Walks the tree depth first, putting each parent before its own children, and leaves c itself
    ''' out. Example: a form holding a panel that holds a button gives [panel, button].
    ''' </summary>
    Private Shared Function AllControls(c As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In c.Controls
            all.Add(child)
            all.AddRange(AllControls(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Presses a button of frmConfig that opens a colour, font or file dialog, acts on the dialog's
    ''' controls as the user does, presses its button and waits for the handler to end.
    ''' </summary>
    Private Shared Sub UseDialog(opener As Func(Of Button), act As Action(Of List(Of Control)), button As String)
        ' The click is posted rather than run, so this thread can find and drive the dialog while
        ' the click's handler is still inside it. done turns true only after PerformClick returns,
        ' that is after the handler has finished.
        Dim done = False
        Ui.Post(Sub()
                    opener().PerformClick()
                    done = True
                End Sub)
        ' The dialog is found by its runtime type name and by being visible. Because this is a
        ' Func, each call scans OpenForms again.
        Dim dialog As Func(Of Form) = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "DialogForm" AndAlso f.Visible)
        Ui.WaitFor(Function() dialog() IsNot Nothing, "the dialog")
        ' The controls are collected on the UI thread, once the dialog is up, and handed to act.
        Dim all = Ui.Run(Function() AllControls(dialog()))
        Ui.Run(Sub() act(all))
        ' The button is matched by its text, and First throws if none matches. Pressing it closes
        ' the dialog and lets the opener's handler go on, so it is posted too.
        Ui.Post(Sub() all.OfType(Of Button).First(Function(b) b.Text = button).PerformClick())
        Ui.WaitFor(Function() done, "the dialog's choice")
    End Sub

    Private Shared Sub OpenHotelData()
        ' The menu click is posted and the form's visibility is polled, instead of running the
        ' click to its end.
        Ui.Post(Sub() Forms.frmMain.tsmDatiHotel.PerformClick())
        Ui.WaitFor(Function() Forms.frmConfig.Visible, "the hotel data form")
    End Sub

    <Fact>
    Public Sub HotelDataAreSavedShownAndUsedAtTheNextStart()
        ' No image extension: for an image file Mono's file dialog starts a thumbnail thread, which
        ' deadlocks with its Open button when that is pressed (at once, as here) before the thread ends.
        Dim logo = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "logo")
        ' A 7 × 5 image. The main window's background image must later have exactly this size,
        ' which shows that it loaded this very file.
        Using b As New Bitmap(7, 5)
            b.Save(logo, Imaging.ImageFormat.Png)
        End Using
        StartAsAdmin()
        OpenHotelData()
        Ui.Run(Sub()
                   ' The apostrophe is a quote character inside SQL text. The saved row and the
                   ' main label must still hold the name unchanged.
                   Forms.frmConfig.txtNomeHotel.Text = "Hotel O'Sole"
                   Forms.frmConfig.txtAdd1.Text = "Via Roma 1"
                   Forms.frmConfig.txtAdd2.Text = "00100 Roma"
               End Sub)

        Dim back As Color
        UseDialog(Function() Forms.frmConfig.btnBkCol,
                  Sub(c)
                      ' The first swatch is taken, whatever colour it holds. Its colour is read by
                      ' reflection, since the swatch type is reached only by its name, and kept in
                      ' back for the checks.
                      Dim swatch = c.First(Function(x) x.GetType().Name = "SmallColorControl")
                      back = CType(swatch.GetType().GetProperty("InternalColor").GetValue(swatch), Color)
                      Ui.Click(swatch)
                  End Sub, "OK")
        UseDialog(Function() Forms.frmConfig.btnFont,
                  Sub(c)
                      ' The size list and the style list are told apart by what they contain: "14"
                      ' in one, "Bold" in the other.
                      Dim lists = c.OfType(Of ListBox)()
                      lists.First(Function(l) l.Items.Contains("14")).SelectedItem = "14"
                      lists.First(Function(l) l.Items.Contains("Bold")).SelectedItem = "Bold"
                      Dim colours = c.OfType(Of ComboBox).First(Function(x) x.GetType().Name = "ColorComboBox")
                      colours.SelectedItem = colours.Items.Cast(Of Object).First(Function(i) i.ToString = "Navy")
                  End Sub, "OK")
        UseDialog(Function() Forms.frmConfig.btnImage,
                  Sub(c) c.OfType(Of ComboBox).First(Function(x) x.Text = "OpenFileDialog1").Text = logo, "Open")

        Ui.Post(Sub() Forms.frmConfig.btnSave.PerformClick())
        ' The answer shown after saving must contain message 145.
        Assert.Contains(Text(145), Ui.Answer())
        ' Colours are stored as the decimal text of ToArgb. For example, Navy is FF000080, which
        ' gives -16777088.
        Assert.Equal(CStr(back.ToArgb()), Conf(10))
        Assert.Equal("Hotel O'Sole", Conf(11))
        Assert.Equal(CStr(Color.Navy.ToArgb()), Conf(12))
        Assert.Contains("Size=14", Conf(13))
        ' FontStyle.Bold is 1, so a bold-only font is stored with text ending "Style=1]".
        Assert.EndsWith("Style=1]", Conf(13))
        Assert.Equal(logo, Conf(14))
        Assert.Equal("Via Roma 1", Conf(15))
        Assert.Equal("00100 Roma", Conf(16))

        ' The checks run twice: once on the live main window after the form closes, and once after
        ' a restart on the same database. This shows the values are applied both right away and at
        ' startup.
        Dim shown = Sub()
                        Dim main = Forms.frmMain
                        Assert.Equal("Hotel O'Sole", main.lblHotel.Text)
                        Assert.Equal(back.ToArgb(), main.lblHotel.BackColor.ToArgb())
                        Assert.Equal(Color.Navy.ToArgb(), main.lblHotel.ForeColor.ToArgb())
                        Assert.Equal(14.0F, main.lblHotel.Font.Size)
                        Assert.True(main.lblHotel.Font.Bold)
                        Assert.Equal(New Size(7, 5), main.pnlHotelImg.BackgroundImage.Size)
                        Assert.Equal("Via Roma 1", main.lblAdd1.Text)
                        Assert.Equal("00100 Roma", main.lblAdd2.Text)
                    End Sub
        Ui.Run(Sub() Ui.Click(Forms.frmConfig.pbxClose))
        Ui.Run(shown)
        StartAsAdmin(newDb:=False)
        Ui.Run(shown)
    End Sub

    <Fact>
    Public Sub FailedRowIsNamedAndTheMainWindowKeptAsItWas()
        StartAsAdmin()
        ' Without row 15, saving fails at that row.
        Db.Exec("DELETE FROM InitConf WHERE ID = 15")
        OpenHotelData()
        Ui.Run(Sub()
                   Forms.frmConfig.txtNomeHotel.Text = "Hotel Nuovo"
                   Forms.frmConfig.txtAdd1.Text = "Via Nuova 2"
               End Sub)
        Ui.Post(Sub() Forms.frmConfig.btnSave.PerformClick())
        ' The message names the failing row's ID after message 144.
        Assert.Contains(Text(144) & " 15", Ui.Answer())
        ' Row 11 is still saved even though row 15 failed.
        Assert.Equal("Hotel Nuovo", Conf(11))
        ' The main label keeps "Hotel", the name it had before the form was opened.
        Assert.Equal("Hotel", Ui.Run(Function() Forms.frmMain.lblHotel.Text))
    End Sub
End Class
