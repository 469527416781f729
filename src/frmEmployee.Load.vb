Imports System.Data.OleDb
Partial Public Class frmEmployee
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the form from the card just read: labels and grid headers come from
    ''' frmMain.getLanguageText, the dataset tables are loaded, and updateAreeList refreshes cardval
    ''' from cardWords. The rest of the method reads cardval to set the zones, card type, holder,
    ''' login and validity dates, and each lookup goes through sqlGetRow on the one DBconn, which is
    ''' closed before the next lookup.
    ''' </summary>
    Private Sub frmEmployee_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim DBconn As New OleDbConnection
        Dim currColumn As Integer = 0

        Me.chkAllowAccess.Checked = False
        Me.btnRemove.Enabled = False
        ' bLocked stays True while the lists and zone boxes are filled, and is set back to False
        ' once the zone loop has finished.
        bLocked = True


        Me.lblTipoCarta.Text = frmMain.getLanguageText(192, 255)
        Me.lblTitle.Text = frmMain.getLanguageText(205, 255)
        Me.lblNome.Text = frmMain.getLanguageText(93, 255)
        Me.lblCognome.Text = frmMain.getLanguageText(92, 255)
        Me.lblDataInizio.Text = frmMain.getLanguageText(198, 255)
        Me.lblDataFine.Text = frmMain.getLanguageText(199, 255)
        Me.lblAree.Text = frmMain.getLanguageText(40, 255)
        Me.lblAccessi.Text = frmMain.getLanguageText(41, 255)
        Me.lblReserved.Text = frmMain.getLanguageText(238, 255)
        Me.lblZone.Text = frmMain.getLanguageText(180, 255)

        Me.btnGenerate.Enabled = True
        Me.btnErase.Enabled = True

        'inizializza le Dataset
        Me.AreeGhostTableAdapter.Fill(Me.HSEdbDataSet.AreeGhost)
        Me.CardInfoTableAdapter.Fill(Me.HSEdbDataSet.cardInfo)
        Me.TessereTableAdapter.FillEmployees(Me.HSEdbDataSet.Tessere)
        Me.TipoCarteTableAdapter.FillEmployees(Me.HSEdbDataSet.TipoCarte)
        Me.AreeComuniTableAdapter.Fill(Me.HSEdbDataSet.AreeComuni)
        Me.AccessiTableAdapter.Fill(Me.HSEdbDataSet.Accessi)

        ' Must come after the fills above and before anything that reads cardval, because it
        ' reloads cardval from cardWords, and the zone loop, the card type choice and every
        ' Tessere lookup below use that value.
        Call updateAreeList()

        'aggiorna i servizi scalari
        Call newServTable()

        'entry privilegi zone
        Me.chkAll.Checked = False
        ' Cleared first so a second load does not add the boxes twice; the add order sets the
        ' one-based index the zone loop uses, so chkZona0 is item 1 and chkZona15 is item 16.
        Me.chkZone.Clear()
        Me.chkZone.Add(Me.chkZona0, Nothing)
        Me.chkZone.Add(Me.chkZona1, Nothing)
        Me.chkZone.Add(Me.chkZona2, Nothing)
        Me.chkZone.Add(Me.chkZona3, Nothing)
        Me.chkZone.Add(Me.chkZona4, Nothing)
        Me.chkZone.Add(Me.chkZona5, Nothing)
        Me.chkZone.Add(Me.chkZona6, Nothing)
        Me.chkZone.Add(Me.chkZona7, Nothing)
        Me.chkZone.Add(Me.chkZona8, Nothing)
        Me.chkZone.Add(Me.chkZona9, Nothing)
        Me.chkZone.Add(Me.chkZona10, Nothing)
        Me.chkZone.Add(Me.chkZona11, Nothing)
        Me.chkZone.Add(Me.chkZona12, Nothing)
        Me.chkZone.Add(Me.chkZona13, Nothing)
        Me.chkZone.Add(Me.chkZona14, Nothing)
        Me.chkZone.Add(Me.chkZona15, Nothing)

        ''' riempe con blank label
        Me.txtCognome.Text = ""
        Me.txtNome.Text = ""


        'riempimento chkZone
        Dim chkZona As CheckBox, idxZona As Integer = 0
        Dim sqlQ As String, drRow As OleDbDataReader

        ' Zone n is enabled only for a Piani row with numPiano = n and usato True; it then shows
        ' that row's Nome and is ticked when bit n of cardval.rifZone is set. With rifZone = 5,
        ' zone 0 gives 5 And 1 = 1 and is ticked, zone 1 gives 5 And 2 = 0 and is not, and zone 2
        ' gives 5 And 4 = 4 and is ticked.
        For idxZona = 0 To 15
            chkZona = Me.chkZone(idxZona + 1)
            sqlQ = "SELECT * FROM Piani WHERE numPiano = " & idxZona
            drRow = sqlGetRow(sqlQ, Me, DBconn)
            If drRow IsNot Nothing AndAlso drRow.HasRows Then
                If drRow.Item("usato") = True Then
                    chkZona.Enabled = True
                    chkZona.Text = drRow.Item("Nome").ToString
                    chkZona.Checked = (cardval.rifZone And 2 ^ idxZona)
                Else
                    chkZona.Enabled = False
                    chkZona.Checked = False
                    chkZona.Text = ""
                End If
            Else
                chkZona.Enabled = False
                chkZona.Checked = False
                chkZona.Text = ""
            End If
            DBconn.Close()
        Next idxZona


        Me.btnChangePWD.Visible = False
        Me.txtChkPwd.Visible = False

        bLocked = False


        Me.lblTitle.Text = frmMain.getLanguageText(234, 255)
        Me.lblPrivilegio.Text = frmMain.getLanguageText(176, 255)
        Me.lblZone.Text = frmMain.getLanguageText(180, 255)
        Me.chkAll.Text = frmMain.getLanguageText(181, 255)
        Me.lblPwdInsert.Text = frmMain.getLanguageText(177, 255)
        Me.lblPwdRepeat.Text = frmMain.getLanguageText(178, 255)
        Me.lblAree.Text = frmMain.getLanguageText(40, 255)
        Me.lblAccessi.Text = frmMain.getLanguageText(41, 255)
        Me.chkAllowAccess.Text = frmMain.getLanguageText(153, 255)
        Me.lblWaitTitle.Text = frmMain.getLanguageText(160, 255)
        Me.btnCheck.Text = frmMain.getLanguageText(164, 255) & Space(7)

        Me.lblTipoCarta.Text = frmMain.getLanguageText(192, 255)

        ' Cleared before the two level entries are added so that reloading does not repeat them;
        ' index 0 stays selected unless a Login row for the card sets another level below.
        Me.cmbLivAbi.Items.Clear()
        Me.cmbLivAbi.Items.Add(frmMain.getLanguageText(158, 255))
        Me.cmbLivAbi.Items.Add(frmMain.getLanguageText(159, 255))
        Me.cmbLivAbi.SelectedIndex = 0

        ' Picks the description column for the current language, so language 2 gives DescrL2.
        Me.cmbTipoCarta.DisplayMember = "DescrL" & frmMain.getLanguage().ToString

        Me.pnlExpiration.Visible = True
        Me.chkUnlimited.Checked = False

        ' Only the grid's DescrL column for the current language stays visible, so language 2
        ' hides DescrL1 and DescrL3; the header line below expects the language number to be 1, 2
        ' or 3, since only those three columns are named.
        currColumn = CInt(frmMain.getLanguage())
        For idxZona = 1 To 3
            Me.dgvEmployee.Columns.Item("DescrL" & idxZona).Visible = idxZona.Equals(currColumn)
        Next
        Me.dgvEmployee.Columns.Item("DescrL" & currColumn).HeaderText = frmMain.getLanguageText(182, 255)
        Me.dgvEmployee.Columns.Item("Cognome").HeaderText = frmMain.getLanguageText(92, 255)
        Me.dgvEmployee.Columns.Item("Nome").HeaderText = frmMain.getLanguageText(93, 255)
        Me.dgvEmployee.Columns.Item("HexCodice").HeaderText = frmMain.getLanguageText(57, 255)
        Me.dgvEmployee.Columns.Item("Indirizzo").HeaderText = frmMain.getLanguageText(96, 255)
        Me.dgvEmployee.Columns.Item("Localita").HeaderText = frmMain.getLanguageText(97, 255)
        Me.dgvEmployee.Columns.Item("Provincia").HeaderText = frmMain.getLanguageText(98, 255)
        Me.dgvEmployee.Columns.Item("CAP").HeaderText = frmMain.getLanguageText(99, 255)
        Me.dgvEmployee.Columns.Item("Nazione").HeaderText = frmMain.getLanguageText(100, 255)
        Me.dgvEmployee.Columns.Item("Telefono").HeaderText = frmMain.getLanguageText(101, 255)
        Me.dgvEmployee.Columns.Item("Cellulare").HeaderText = frmMain.getLanguageText(103, 255)
        Me.dgvEmployee.Columns.Item("Email").HeaderText = frmMain.getLanguageText(104, 255)
        Me.dgvEmployee.Columns.Item("DataReg").HeaderText = frmMain.getLanguageText(183, 255)
        Me.dgvEmployee.Columns.Item("InizioV").HeaderText = frmMain.getLanguageText(184, 255)
        Me.dgvEmployee.Columns.Item("FineV").HeaderText = frmMain.getLanguageText(185, 255)
        Me.dgvEmployee.Columns.Item("User").HeaderText = frmMain.getLanguageText(56, 255)
        Me.dgvEmployee.Columns.Item("CardImg").HeaderText = frmMain.getLanguageText(104, 255)

        Me.btnAnagrafica.Text = frmMain.getLanguageText(87, 255)
        Me.btnList.Text = frmMain.getLanguageText(105, 255)
        Me.btnGenerate.Text = frmMain.getLanguageText(187, 255)
        Me.btnCheck.Text = frmMain.getLanguageText(190, 255) & "       "
        Me.btnErase.Text = frmMain.getLanguageText(189, 255)
        Me.btnRemove.Text = frmMain.getLanguageText(188, 255)
        Me.chkUnlimited.Text = frmMain.getLanguageText(191, 255)

        'Employee non presente
        sqlQ = "SELECT * FROM Tessere WHERE hex ='" & Replace(cardval.dsnCarta, "'", "''") & "';"
        ' Single quotes in the card code are doubled so the value stays one SQL string literal:
        ' a'b becomes 'a''b'. This first lookup only decides, through HasRows, whether the card is
        ' registered.
        drRow = sqlGetRow(sqlQ, Me, DBconn)

        'combo box tipoCarta gestione
        If cardval.type >= 2 Then
            ' From type 2 up, the combo selects the entry whose value equals the card type; types
            ' 0 and 1 fall back to the first entry.
            Me.cmbTipoCarta.SelectedValue = cardval.type
        Else
            Me.cmbTipoCarta.SelectedIndex = 0
        End If

        'visualizza l'immagine della carta in base al tipo di carta rilevata
        If Me.cmbTipoCarta.SelectedValue > 0 Then
            ' Images are indexed from zero and values from one, so value 2 shows image 1; the
            ' check above keeps a value of 0 from asking for image -1.
            Me.pBoxCard.BackgroundImage = Me.imgCarteE.Images.Item(Me.cmbTipoCarta.SelectedValue - 1)
        End If

        'preleva il nome dell'utente collegato alla carta (se presente nel DBhse)

        If drRow IsNot Nothing AndAlso drRow.HasRows Then
            ' For a registered card, the Tessere row is joined to Anagrafica through rifAna to
            ' find the holder, and DBconn is closed first because the same connection is reused.
            DBconn.Close()
            sqlQ = "SELECT Tessere.*, Anagrafica.* FROM Tessere INNER JOIN Anagrafica ON Tessere.rifAna = Anagrafica.ID WHERE (((Tessere.hex)='" & Replace(cardval.dsnCarta, "'", "''") & "'));"
            drRow = sqlGetRow(sqlQ, Me, DBconn)
            If drRow IsNot Nothing AndAlso drRow.HasRows Then
                Me.txtCognome.Text = drRow.Item("cognome")
                Me.txtNome.Text = drRow.Item("nome")
                Me.idxAnagrafica = drRow.Item("ID")
                Me.chkAllowAccess.Enabled = True

                DBconn.Close()
                sqlQ = "SELECT * FROM Login WHERE card = '" & Replace(cardval.dsnCarta, "'", "''") & "'"
                drRow = sqlGetRow(sqlQ, Me, DBconn)
                ' A Login row keyed by the card code means the holder can already log in. The box
                ' is ticked, the stored level is shown, the password fills both fields and is kept
                ' in unlockPwd, and the login group is locked.
                If drRow IsNot Nothing AndAlso drRow.HasRows Then
                    Me.chkAllowAccess.Checked = drRow.HasRows
                    ' livAbi is one-based and the combo index zero-based, so livAbi 1 selects the
                    ' first of the two entries added above and livAbi 2 selects the second.
                    Me.cmbLivAbi.SelectedIndex = Integer.Parse(drRow.Item("livAbi")) - 1
                    Me.txtPwd1.Text = drRow.Item("pwd").ToString
                    Me.txtPwd2.Text = drRow.Item("pwd").ToString
                    Me.grpLogin.Enabled = False
                    Me.unlockPwd = drRow.Item("pwd").ToString
                End If
            Else
                ''' riempe con blank label
                Me.txtCognome.Text = ""
                Me.txtNome.Text = ""


                ' Reached when the card is in Tessere but the join finds no Anagrafica row for its
                ' rifAna, so the name fields stay blank.
                Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(167, 255), 1, 14, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            End If
        Else
            ' The card has no Tessere row; a message appears only when the card reports a non-zero
            ' type, and type 0 shows nothing.
            If cardval.type <> 0 Then
                'dichiarato vuoto
                Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(166, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            End If
        End If
        DBconn.Close()

        ' Tessere is read again because drRow may now hold the join or Login result and DBconn has
        ' just been closed; the validity dates come from this row.
        sqlQ = "SELECT * FROM Tessere WHERE hex ='" & Replace(cardval.dsnCarta, "'", "''") & "';"
        drRow = sqlGetRow(sqlQ, Me, DBconn)

        Dim blankFields As Integer = 0

        'Date field
        If drRow IsNot Nothing AndAlso drRow.HasRows Then
            ' A stored type that differs from the card's own type only raises a message, and the
            ' combo keeps the choice made from the card type above.
            If drRow.Item("tipo") <> cardval.type Then
                Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(168, 255), 1, 14, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            Else
                Me.cmbTipoCarta.SelectedValue = cardval.type
            End If
            'data inizio
            If IsDate(Strings.Left(drRow.Item("inizioV"), 10)) Then
                ' Only the first ten characters, the date part of a value that may carry a time,
                ' are tested and used; a missing or unreadable date shows today and counts as
                ' blank.
                Me.dtpDataInizio.Value = Strings.Left(drRow.Item("inizioV"), 10)
            Else
                Me.dtpDataInizio.Value = Now
                blankFields += 1
            End If
            'data fine
            If IsDate(Strings.Left(drRow.Item("fineV"), 10)) Then
                Me.dtpDataFine.Value = Strings.Left(drRow.Item("fineV"), 10)
            Else
                Me.dtpDataFine.Value = Now
                blankFields += 1
            End If
            ' Both dates blank ticks Unlimited, which hides the expiration panel through
            ' chkUnlimited_CheckedChanged; a single blank date leaves it unticked, with today in
            ' that picker.
            If blankFields = 2 Then
                Me.chkUnlimited.Checked = True
            Else
                Me.chkUnlimited.Checked = False
            End If

        Else
            ' An unregistered card takes each date from the card data, and only when that date's
            ' flag is set.
            If cardval.bDataInizio Then
                Me.dtpDataInizio.Value = Strings.Left(cardval.inizioValidita, 10)
            Else
                Me.dtpDataInizio.Value = Now
                blankFields += 1
            End If

            If cardval.bDataFine Then
                Me.dtpDataFine.Value = Strings.Left(cardval.fineValidita, 10)
            Else
                Me.dtpDataFine.Value = Now
                blankFields += 1
            End If
            ' The same rule as above, except that a card of type 0 is never shown as unlimited,
            ' even when both dates are missing.
            If blankFields = 2 And Not cardval.type = 0 Then
                Me.chkUnlimited.Checked = True
            Else
                Me.chkUnlimited.Checked = False
            End If
        End If

        DBconn.Close()
        ' Builds the login group's caption as the lower-case name, a dot and the surname: name Ada
        ' and surname Lovelace give ada.lovelace.
        Me.grpLogin.Text = LCase(Me.txtNome.Text) & "." & LCase(Me.txtCognome.Text)

    End Sub

    ''' <summary>
    ''' Because the update has no WHERE, every row of tmpServScalare gets zero credits, today's date
    ''' as dd/MM/yyyy text and unlimited off in all eight slots, using Jet's No literal;
    ''' myDB.sqlServiziScalare runs the statement.
    ''' </summary>
    Private Sub newServTable()

        Dim sqlQ As String

        sqlQ = "UPDATE tmpServScalare SET tmpServScalare.cred1 = 0, tmpServScalare.data1 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim1 = No, "
        sqlQ &= "tmpServScalare.cred2 = 0, tmpServScalare.data2 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim2 = No, "
        sqlQ &= "tmpServScalare.cred3 = 0, tmpServScalare.data3 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim3 = No, "
        sqlQ &= "tmpServScalare.cred4 = 0, tmpServScalare.data4 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim4 = No, "
        sqlQ &= "tmpServScalare.cred5 = 0, tmpServScalare.data5 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim5 = No, "
        sqlQ &= "tmpServScalare.cred6 = 0, tmpServScalare.data6 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim6 = No, "
        sqlQ &= "tmpServScalare.cred7 = 0, tmpServScalare.data7 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim7 = No, "
        sqlQ &= "tmpServScalare.cred8 = 0, tmpServScalare.data8 = '" & Format(Now, "dd/MM/yyyy") & "', tmpServScalare.unlim8 = No;"

        Call myDB.sqlServiziScalare(sqlQ, Me, False)

    End Sub

    ''' <summary>
    ''' Loads slot idxAccesso of the first tmpServScalare row into asCrediti, asData and asUnlim.
    ''' For example, idxAccesso 3 reads cred3, data3 and unlim3, so idxAccesso must be 1 to 8; with
    ''' no rows, the three fields keep their previous values.
    ''' </summary>
    Private Sub sqlGetData()
        Dim sqlQ As String, DBconn As New OleDbConnection, drRow As OleDbDataReader

        sqlQ = "SELECT * FROM tmpServScalare;"
        drRow = sqlGetRow(sqlQ, Me, DBconn)
        If drRow IsNot Nothing AndAlso drRow.HasRows Then
            asCrediti = Integer.Parse(drRow.Item("cred" & idxAccesso))
            asData = drRow.Item("data" & idxAccesso)
            asUnlim = Boolean.Parse(drRow.Item("unlim" & idxAccesso))
        End If
        DBconn.Close()
    End Sub

    Private Sub cmbTipoCarta_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbTipoCarta.SelectedIndexChanged
        ' The SelectedIndex check skips the image when nothing is selected; otherwise value n
        ' shows image n - 1, as in the load.
        If Me.cmbTipoCarta.SelectedIndex >= 0 Then Me.pBoxCard.BackgroundImage = Me.imgCarteE.Images.Item(Me.cmbTipoCarta.SelectedValue - 1)
    End Sub

    Private Sub btnAnagrafica_Click(sender As Object, e As System.EventArgs) Handles btnAnagrafica.Click

        ' Cleared before the dialog so a person picked earlier is not taken again. If anaRow is
        ' still Nothing afterwards, the person fields are cleared, idxAnagrafica becomes -1 and
        ' login access is switched off.
        Me.anaRow = Nothing
        Call frmAnagrafica.ShowDialog(Me)
        If IsNothing(anaRow) Then
            Me.txtCognome.Text = ""
            Me.txtNome.Text = ""
            Me.idxAnagrafica = -1
            Me.chkAllowAccess.Enabled = False
            Me.chkAllowAccess.Checked = False
        Else
            Me.txtCognome.Text = anaRow.Cells.Item("Cognome").Value.ToString
            Me.txtNome.Text = anaRow.Cells.Item("Nome").Value.ToString
            Me.idxAnagrafica = Integer.Parse(anaRow.Cells.Item("ID").Value)
            Me.chkAllowAccess.Enabled = True
            Me.grpLogin.Text = LCase(Me.txtNome.Text) & "." & LCase(Me.txtCognome.Text)
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the three check lists from the binding sources and the card. cardval is reloaded
    ''' from cardWords here, and each row with usato True becomes an item labelled with its
    ''' two-digit ID and name, ticked from the card's bits.
    ''' </summary>
    Private Sub updateAreeList()

        Dim UserSelRow As DataRowView
        Dim idxFor As Integer, bSet As Boolean

        Me.ckdAree.Items.Clear()
        Me.ckdAccessi.Items.Clear()
        Me.ckdReserved.Items.Clear()

        ' Rows are read by index below, so MoveFirst and MoveNext only move each binding source's
        ' current position, which controls bound to it follow.
        AccessiBindingSource.MoveFirst()
        AreeComuniBindingSource.MoveFirst()
        AreeGhostBindingSource.MoveFirst()

        cardval = retrieveCardData(cardWords)

        For idxFor = 0 To AreeComuniBindingSource.Count - 1
            UserSelRow = AreeComuniBindingSource.Item(idxFor)

            ' Common area ID n uses bit n - 1 of bmpAreeComuni(0): with a value of 6, IDs 2 and 3
            ' are ticked and ID 1 is not.
            bSet = cardval.bmpAreeComuni(0) And (2 ^ (UserSelRow.Item("IDAreaCom") - 1))

            If UserSelRow.Item("usato") = True Then
                ' Taking the right two characters of "00" plus the ID pads it to two digits, so 7
                ' becomes 07 and 12 stays 12.
                Me.ckdAree.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAreaCom").ToString, 2) & " " & UserSelRow.Item("nome").ToString, bSet)
            End If

            AreeComuniBindingSource.MoveNext()
        Next
        For idxFor = 0 To AreeGhostBindingSource.Count - 1
            UserSelRow = AreeGhostBindingSource.Item(idxFor)

            ' Reserved area ID n uses bit n + 15 of the same word, so ID 1 is bit 16 (value
            ' 65536), above the bits used by the common areas.
            bSet = cardval.bmpAreeComuni(0) And (2 ^ (UserSelRow.Item("IDAreaCom") + 15))

            If UserSelRow.Item("usato") = True Then
                Me.ckdReserved.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAreaCom").ToString, 2) & " " & UserSelRow.Item("nome").ToString, bSet)
            End If

            AreeGhostBindingSource.MoveNext()
        Next

        'seleziona se ha accesso non effettuato

        For idxFor = 0 To AccessiBindingSource.Count - 1
            UserSelRow = AccessiBindingSource.Item(idxFor)
            ' Access items are ticked by row position in AccessiBindingSource, counting unused
            ' rows too, not by IDAccScalare.
            bSet = cardval.bdataServScalareAccessi(idxFor)

            If UserSelRow.Item("usato") = True Then
                Me.ckdAccessi.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAccScalare").ToString, 2) & " " & UserSelRow.Item("nome").ToString, bSet)
            End If

            AccessiBindingSource.MoveNext()
        Next

    End Sub

    Private Sub chkUnlimited_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkUnlimited.CheckedChanged
        ' Load sets the panel visible itself, since setting Checked to False when it is already
        ' False raises no CheckedChanged.
        Me.pnlExpiration.Visible = Not Me.chkUnlimited.Checked
    End Sub


End Class
