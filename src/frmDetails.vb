' Shows a read-only view of one access card's data and lets the operator erase the card or change
' its expiry. The caller must pass the card to setValues before the form loads, because the Load
' handler reads cardval to fill labels, zone checkboxes and area lists from several database
' tables. ItemCheck and CheckedChanged handlers put back the card's own values, so the operator
' cannot change what is shown. Erase and expiry change both re-read cardWords, write words through
' prgALB.writeCard, update the database, and then wait until the card is taken off the reader
' before closing.
Imports System.Data.OleDb
Imports System.Globalization

Public Class frmDetails
    ''' <summary>
    ''' Card being shown; set by setValues and read by nearly every handler.
    ''' </summary>
    Dim cardval As CardData
    ''' <summary>
    ''' While True, the ItemCheck handlers undo every check change; Load keeps it False only while
    ''' updateAreeList sets the card's own check states.
    ''' </summary>
    Dim bLocked As Boolean
    ''' <summary>
    ''' The 16 zone checkboxes in bit order; a VB Collection is 1-based, so zone n sits at item n+1.
    ''' </summary>
    Dim chkZone As New Collection
    ''' <summary>
    ''' Updated by tmrCheck_Tick; the erase wait loop spins on it until the card is removed.
    ''' </summary>
    Dim bCardIsPresent As Boolean
    ''' <summary>
    ''' Holds indices 0 to 34; 0 to 31 are card words written by prgALB.writeCard and 32 takes the
    ''' card serial read back after a write.
    ''' </summary>
    Dim sDati(34) As String

    ''' <summary>
    ''' The parameter has no type, so any value is accepted and converted to CardData when assigned;
    ''' it must be called before the form is shown.
    ''' </summary>
    Public Sub setValues(sCard)

        cardval = sCard

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Erases the card on the reader, then deletes its rows in Tessere and Login and logs the
    ''' operation.
    ''' </summary>
    Private Sub btnErase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErase.Click

        Dim nRet As Integer
        Dim old_card As New CardData
        Dim nIndex As Integer
        Dim sSql As String

        If frmMain.licenseActive = False Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) & " " & frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        ' Re-reads the physical card so that the checks below test what is on the reader, not the
        ' stored cardval.
        old_card = retrieveCardData(cardWords)

        If old_card.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) & " " & frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        ' Refuses to erase unless the card on the reader has the serial prgALB last read as new.
        If old_card.dsnCarta <> prgALB.newSerialNr Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        nRet = frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(251, 255) & " " & frmMain.getLanguageText(252, 255) & " " & frmMain.getLanguageText(253, 255), 2, 0, frmMain.getLanguageText(26, 255), Me, frmMain.getLanguageText(38, 255), frmMain.getLanguageText(32, 255), "")

        If nRet = MsgBoxResult.Cancel Then Exit Sub

        ' DoEvents lets the wait panel paint before the card write blocks the UI thread.
        pnlWait.Visible = True
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()
        pnlWait.BringToFront()
        Me.Invalidate()
        Application.DoEvents()

        ' Only words 3 to 8 are cleared and written; the rest of sDati is not sent.
        For nIndex = 3 To 8
            sDati(nIndex) = "00000000"
        Next
        ' Words 3 to 8 are overwritten with zeros. Only CARD_GENERATED_OK counts as success.
        nRet = prgALB.writeCard(sDati, 3, 8)

        If nRet = prgALB.CARD_GENERATED_OK Then
            sSql = prgALB.cardSerialNr
            ' The serial is taken only if it is exactly 8 characters long; otherwise sDati(32)
            ' keeps whatever it held before.
            If Len(sSql) = 8 Then sDati(32) = sSql
            lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(148, 255)
            ' Single quotes are doubled so the serial stays inside the SQL string literal.
            sSql = "DELETE * FROM Tessere WHERE hex ='" & Replace(sDati(32), "'", "''") & "'"
            myDB.sqlUpdateTable(sSql, Me, True)
            sSql = "DELETE * FROM Login WHERE card = '" & Replace(sDati(32), "'", "''") & "'"
            myDB.sqlUpdateTable(sSql, Me, True)
        Else
            lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(150, 255) & " " & nRet
        End If

        ' The operation is logged whether or not the write succeeded.
        myDB.sqlAddOperation(frmMain.operation.iERASECARD, "Type: " & txtTipoCarta.Text & " - Card: " & sDati(32), Me)

        lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(149, 255)
        ' DoEvents lets tmrCheck fire, which clears bCardIsPresent once the card is lifted and
        ' ends this loop.
        Do
            Application.DoEvents()
        Loop While bCardIsPresent = True

        pnlWait.Visible = False

        Me.Close()

    End Sub

    ''' <summary>
    ''' Keeps each zone checkbox locked to the card's rifZone bitmask: whatever the user clicks,
    ''' Checked is set back to the bit's value, and because the value then matches, the re-raised
    ''' event changes nothing.
    ''' </summary>
    Private Sub chkZona15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZona0.CheckedChanged, chkZona1.CheckedChanged, chkZona10.CheckedChanged, chkZona11.CheckedChanged, chkZona12.CheckedChanged, chkZona13.CheckedChanged, chkZona14.CheckedChanged, chkZona15.CheckedChanged, chkZona2.CheckedChanged, chkZona3.CheckedChanged, chkZona4.CheckedChanged, chkZona5.CheckedChanged, chkZona6.CheckedChanged, chkZona7.CheckedChanged, chkZona8.CheckedChanged, chkZona9.CheckedChanged
        Dim chkSource As CheckBox
        Dim nVal As Integer
        chkSource = CType(sender, CheckBox)
        ' The zone number is the name after the seven-character prefix, e.g. "chkZona12" has 9
        ' characters, so Right takes 2 and gives 12.
        nVal = Integer.Parse(Microsoft.VisualBasic.Right(chkSource.Name, Len(chkSource.Name) - 7))
        ' 2 ^ nVal is a Double that And converts to an integer; a nonzero result means checked,
        ' e.g. rifZone 5 and zone 2 give 5 And 4 = 4, so the box is checked.
        chkSource.Checked = cardval.rifZone And 2 ^ nVal
    End Sub

    ''' <summary>
    ''' Fills every control from cardval and the database, so setValues must already have been
    ''' called.
    ''' </summary>
    Private Sub frmDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim nIndex As Integer
        Dim chkSource As CheckBox
        Dim myCon As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim sSQL As String
        Dim sResult As OleDbDataReader
        Dim nDaysToExpire As Integer
        Dim frmCulture As CultureInfo

        Me.PianiTableAdapter.Fill(Me.HSEdbDataSet.Piani)

        chkZone.Clear()
        chkZone.Add(chkZona0)
        chkZone.Add(chkZona1)
        chkZone.Add(chkZona2)
        chkZone.Add(chkZona3)
        chkZone.Add(chkZona4)
        chkZone.Add(chkZona5)
        chkZone.Add(chkZona6)
        chkZone.Add(chkZona7)
        chkZone.Add(chkZona8)
        chkZone.Add(chkZona9)
        chkZone.Add(chkZona10)
        chkZone.Add(chkZona11)
        chkZone.Add(chkZona12)
        chkZone.Add(chkZona13)
        chkZone.Add(chkZona14)
        chkZone.Add(chkZona15)

        lblTipoCarta.Text = frmMain.getLanguageText(192, 255)
        lblTitle.Text = frmMain.getLanguageText(205, 255)
        lblNome.Text = frmMain.getLanguageText(93, 255)
        lblCognome.Text = frmMain.getLanguageText(92, 255)
        lblDataI.Text = frmMain.getLanguageText(198, 255)
        lblDataF.Text = frmMain.getLanguageText(199, 255)
        lblOraF.Text = frmMain.getLanguageText(201, 255)
        lblNotti.Text = frmMain.getLanguageText(200, 255)
        lblAree.Text = frmMain.getLanguageText(40, 255)
        lblAccessi.Text = frmMain.getLanguageText(41, 255)
        lblReserved.Text = frmMain.getLanguageText(238, 255)
        lblRoom.Text = frmMain.getLanguageText(206, 255)
        lblZone.Text = frmMain.getLanguageText(180, 255)
        lblCreditiServ.Text = frmMain.getLanguageText(204, 255)
        lblDataFineServ.Text = frmMain.getLanguageText(185, 255)
        lblNewExpiryPanel.Text = frmMain.getLanguageText(199, 255)
        lblNewExpiryDate.Text = frmMain.getLanguageText(235, 255)
        btnExpiryChg.Text = frmMain.getLanguageText(46, 255)

        ' For each of the 16 zones, a Piani row whose usato is True enables the box and names it;
        ' otherwise the box is disabled with a placeholder text, but it still shows the card's
        ' bit.
        For nIndex = 0 To 15

            chkSource = CType(chkZone.Item(nIndex + 1), CheckBox)

            sSQL = "SELECT * FROM Piani WHERE numPiano = " & nIndex
            sResult = myDB.sqlGetRow(sSQL, Me, myCon)

            If sResult IsNot Nothing AndAlso sResult("usato") = True Then
                chkSource.Enabled = True
                chkSource.Text = CType(sResult("Nome"), String)
            Else
                chkSource.Enabled = False
                chkSource.Text = frmMain.getLanguageText(36, 255)
            End If
            chkSource.Checked = cardval.rifZone And 2 ^ nIndex

            ' The same connection object is reused for every query, so it is closed after each
            ' read before the next sqlGetRow.
            myCon.Close()

        Next

        ' Check changes are allowed while updateAreeList puts in the card's states, then blocked
        ' again.
        bLocked = False

        Me.AreeGhostTableAdapter.Fill(Me.HSEdbDataSet.AreeGhost)
        Me.AreeComuniTableAdapter.FillUsed(Me.HSEdbDataSet.AreeComuni)
        Me.AccessiTableAdapter.FillUsed(Me.HSEdbDataSet.Accessi)
        updateAreeList()

        bLocked = True

        sSQL = "SELECT * FROM Tipocarte WHERE Tipo = " & cardval.type
        sResult = myDB.sqlGetRow(sSQL, Me, myCon)
        If sResult IsNot Nothing AndAlso sResult.HasRows Then
            ' The description column is picked by the current language, e.g. "DescrL" plus the
            ' language code.
            txtTipoCarta.Text = CType(sResult.Item("DescrL" & frmMain.getLanguage), String)
        End If
        myCon.Close()

        sSQL = "SELECT * FROM Camere WHERE codStanza = '" & Replace(cardval.codStanza, "'", "''") & "'"
        sResult = myDB.sqlGetRow(sSQL, Me, myCon)
        If sResult IsNot Nothing AndAlso sResult.HasRows Then
            txtRoom.Text = CType(sResult.Item("nome"), String)
        Else
            txtRoom.Text = " --- "
        End If
        myCon.Close()

        If cardval.bDataFine = True Then
            ' fineValidita holds the date in its first ten characters and the hour in its last
            ' two, e.g. hour 14 shows as "14:00".
            txtDataF.Text = Microsoft.VisualBasic.Left(cardval.fineValidita, 10)
            txtOraF.Text = Microsoft.VisualBasic.Right(cardval.fineValidita, 2) & ":00"
        Else
            txtDataF.Text = frmMain.getLanguageText(34, 255)
            txtOraF.Text = "--:--"
        End If

        If cardval.bDataInizio = True Then
            txtDataI.Text = Microsoft.VisualBasic.Left(cardval.inizioValidita, 10)
        Else
            txtDataI.Text = frmMain.getLanguageText(34, 255)
        End If

        ' Nights are counted only when both dates exist; both are parsed day-first with the
        ' Italian culture, and DateDiff gives whole days from start to end.
        If cardval.bDataFine = True And cardval.bDataInizio = True Then
            frmCulture = CultureInfo.CreateSpecificCulture("it-IT")
            nDaysToExpire = DateDiff(DateInterval.Day, Date.Parse(txtDataI.Text, frmCulture, DateTimeStyles.AssumeLocal), Date.Parse(txtDataF.Text, frmCulture, DateTimeStyles.AssumeLocal))
            txtNotti.Text = nDaysToExpire
            ' The expiry panel is offered to users with livello above 1, or for card types 1 and
            ' 5.
            If frmMain.mainUser.livello > 1 Or cardval.type = 1 Or cardval.type = 5 Then
                pnlModifyExpiration.Visible = True
            Else
                pnlModifyExpiration.Visible = False
            End If
            dtpDataFine.Value = Date.Parse(Microsoft.VisualBasic.Left(cardval.fineValidita, 10), frmCulture, DateTimeStyles.AssumeLocal)
        Else
            txtNotti.Text = "--"
            pnlModifyExpiration.Visible = False
        End If

        sSQL = "SELECT * FROM Tessere WHERE hex = '" & Replace(cardval.dsnCarta, "'", "''") & "';"
        sResult = myDB.sqlGetRow(sSQL, Me, myCon)

        If sResult Is Nothing OrElse sResult.HasRows = False Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(166, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            txtCognome.Text = ""
            txtNome.Text = ""
        Else
            ' A rifAna of -1 means the Tessere row has no Anagrafica record, so the name fields
            ' stay empty.
            If sResult("rifAna") = -1 Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(167, 255), 1, 14, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                txtCognome.Text = ""
                txtNome.Text = ""
            Else
                sSQL = "SELECT * FROM Anagrafica WHERE ID = " & sResult.Item("rifAna")
                ' The reader is closed before the same connection is used for the Anagrafica
                ' query.
                myCon.Close()
                sResult = myDB.sqlGetRow(sSQL, Me, myCon)
                If sResult Is Nothing OrElse sResult.HasRows = False Then
                    frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(167, 255), 1, 14, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                    txtCognome.Text = ""
                    txtNome.Text = ""
                Else
                    txtCognome.Text = sResult.Item("cognome")
                    txtNome.Text = sResult.Item("nome")
                End If
            End If
        End If
        myCon.Close()

        ' Card types start at 1 while the image list starts at 0, hence the minus one.
        pBoxCard.BackgroundImage = imgCarteI.Images(cardval.type - 1)


    End Sub

    ''' <summary>
    ''' Fills the three checked lists with numbered names and sets their checks from the card; item
    ''' positions must match bit positions, so every slot gets an item, even an unused one.
    ''' </summary>
    Private Sub updateAreeList()

        Dim nIndex As Integer                     ' Indice numerico per cicli
        Dim nReturn As Integer
        Dim drv As DataRowView
        Dim chkState As CheckState

        ckdAccessi.Items.Clear()
        ckdAree.Items.Clear()
        ckdReserved.Items.Clear()

        ' Common and reserved areas get 16 items each, access counters only 8 (nIndex 1 to 8).
        For nIndex = 1 To 16

            nReturn = AreeComuniBindingSource.Find("IDAreaCom", nIndex)

            If nReturn <> -1 Then
                drv = CType(AreeComuniBindingSource.Item(nReturn), DataRowView)
                ' The number is padded to two digits, e.g. 3 becomes "03";
                ' ckdAccessi_SelectedIndexChanged later parses these first two characters.
                ckdAree.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & drv.Item("IDAreaCom").ToString, 2) & " " & drv.Item("nome").ToString)
            Else
                ' A missing row still adds a placeholder item so later indices stay aligned with
                ' the bits.
                ckdAree.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & nIndex.ToString, 2) & " ---", False)
            End If

            nReturn = AreeGhostBindingSource.Find("IDAreaCom", nIndex)

            If nReturn <> -1 Then
                drv = CType(AreeGhostBindingSource.Item(nReturn), DataRowView)
                ckdReserved.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & drv.Item("IDAreaCom").ToString, 2) & " " & drv.Item("nome").ToString)
            Else
                ckdReserved.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & nIndex.ToString, 2) & " ---", False)
            End If

            If nIndex < 9 Then
                nReturn = AccessiBindingSource.Find("IDAccScalare", nIndex)


                If nReturn <> -1 Then
                    drv = CType(AccessiBindingSource.Item(nReturn), DataRowView)
                    ckdAccessi.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & drv.Item("IDAccScalare").ToString, 2) & " " & drv.Item("nome").ToString)
                Else
                    ckdAccessi.Items.Add(Microsoft.VisualBasic.Strings.Right("00" & nIndex.ToString, 2) & " ---", False)
                End If
            End If

        Next

        For nIndex = 0 To 15

            ' The low 16 bits of bmpAreeComuni(0) are the common areas, bit n for item n.
            If (cardval.bmpAreeComuni(0)) And 2 ^ nIndex Then
                chkState = CheckState.Checked
            Else
                chkState = CheckState.Unchecked
            End If

            ckdAree.SetItemCheckState(nIndex, chkState)

        Next

        For nIndex = 0 To 15

            ' The high 16 bits are the reserved areas, e.g. item 0 tests 2 ^ 16 = 65536.
            If (cardval.bmpAreeComuni(0)) And 2 ^ (nIndex + 16) Then
                chkState = CheckState.Checked
            Else
                chkState = CheckState.Unchecked
            End If

            ckdReserved.SetItemCheckState(nIndex, chkState)

        Next

        For nIndex = 0 To 7

            If cardval.bdataServScalareAccessi(nIndex) Then
                chkState = CheckState.Checked
            Else
                chkState = CheckState.Unchecked
            End If

            ckdAccessi.SetItemCheckState(nIndex, chkState)

        Next

    End Sub

    ''' <summary>
    ''' Cancels any check change while bLocked is set by putting back the current value; it serves
    ''' both ckdAccessi and ckdAree.
    ''' </summary>
    Private Sub ckdAccessi_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ckdAccessi.ItemCheck, ckdAree.ItemCheck
        If bLocked = True Then
            e.NewValue = e.CurrentValue
        End If
    End Sub

    Private Sub ckdAccessi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckdAccessi.SelectedIndexChanged
        Dim scLoc As Integer
        Dim chkBx As CheckedListBox = CType(sender, CheckedListBox)
        ' The item's two-digit prefix is the 1-based counter number, e.g. "03 ..." gives array
        ' index 2.
        scLoc = Integer.Parse(Microsoft.VisualBasic.Left(CType(chkBx.SelectedItem, String), 2)) - 1

        If chkBx.CheckedIndices.Contains(chkBx.SelectedIndex) Then
            ' A credit value of 255 shows a language text instead of a number; the literal
            ' "FF/FF/FFFF" date is handled the same way below.
            If cardval.creditiServScalareAccessi(scLoc) = 255 Then
                txtCreditiServ.Text = frmMain.getLanguageText(35, 255)
            Else
                txtCreditiServ.Text = cardval.creditiServScalareAccessi(scLoc).ToString
            End If
            If cardval.dataServScalareAccessi(scLoc) = "FF/FF/FFFF" Then
                txtDataFineServ.Text = frmMain.getLanguageText(34, 255)
            Else
                txtDataFineServ.Text = cardval.dataServScalareAccessi(scLoc)
            End If
            lblCreditPanelTitle.Text = chkBx.SelectedItem
            pnlCredits.Visible = True

        Else
            pnlCredits.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Polls the reader and closes the form as soon as the card is gone; it also keeps
    ''' bCardIsPresent current for the erase wait loop.
    ''' </summary>
    Private Sub tmrCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheck.Tick

        bCardIsPresent = prgALB.isCardPresent
        If bCardIsPresent = False Then
            Me.Close()
        End If

    End Sub

    Private Sub pbxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

    ''' <summary>
    ''' Rewrites only the card's expiry word from dtpDataFine and the hour shown, then updates
    ''' Tessere, logs the change and refreshes the room view in frmMain.
    ''' </summary>
    Private Sub btnExpiryChg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpiryChg.Click

        Dim sSql As String
        Dim nRet As Integer
        Dim nIdx As Integer
        Dim oldCard As New CardData
        Dim myWatch As New Stopwatch
        Dim bWaitCard As Boolean = True
        Dim newCard As New CardData

        If frmMain.licenseActive = False Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) & " " & frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        oldCard = retrieveCardData(cardWords)

        If oldCard.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) & " " & frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        If oldCard.dsnCarta <> prgALB.newSerialNr Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        pnlWait.Visible = True
        pnlWait.BringToFront()
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()

        ' PRODUCE NEW CARD ON BASIC OF MAIN TABLE
        ' SO THIS WILL BE A NEW CARD IN EVERY FIELD
        ' CHANGING ONLY NEEDED INFO TO MODIFY

        nRet = 0
        ' All 32 words are zeroed first, so that retrieveCardData later decodes a card whose only
        ' non-zero word is the new expiry.
        For nIdx = 0 To 31
            sDati(nIdx) = "00000000"
        Next

        sSql = "00"

        ' Builds the word as two-digit year after 2000, month, day and hour, e.g. year offset 7,
        ' month 3 and hour 14 give "07", "03" and "14" in that order.
        sSql = Microsoft.VisualBasic.Right(sSql & (dtpDataFine.Value.Year - 2000), 2)
        sSql = sSql & Microsoft.VisualBasic.Right("00" & dtpDataFine.Value.Month, 2)
        sSql = sSql & Microsoft.VisualBasic.Right("00" & dtpDataFine.Value.Day, 2)

        sDati(5) = sSql & Microsoft.VisualBasic.Right("00" & Microsoft.VisualBasic.Left(txtOraF.Text, 2), 2)

        ' Only word 5 is written to the card.
        nRet = prgALB.writeCard(sDati, 5, 5)

        If nRet = prgALB.CARD_GENERATED_OK Then

            sSql = prgALB.cardSerialNr
            If Len(sSql) = 8 Then sDati(32) = sSql
            ' Decoding sDati gives fineValidita in the same format the database stores.
            newCard = retrieveCardData(sDati)

            ' dataReg is stamped with today's date in dd/MM/yyyy form.
            sSql = "UPDATE Tessere SET " & _
            "Tessere.fineV = '" & Replace(newCard.fineValidita, "'", "''") & "', " & _
            " Tessere.dataReg = '" & Format(Now(), "dd/MM/yyyy") & "' " & _
            "WHERE hex = '" & Replace(sDati(32), "'", "''") & "';"

            myDB.sqlUpdateTable(sSql, Me, True)
            If myDB.sqlAddOperation(frmMain.operation.iMODIFYEXPDATE, "Room: " & txtRoom.Text & " - Card: " & sDati(32), Me) = False Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            End If

            lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(148, 255)

        Else

            lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(150, 255) & " " & nRet

        End If

        ' The second character of word 3 is read as one hex digit, e.g. "A" gives 10, and passed
        ' to both frmMain refresh calls.
        frmMain.updateRoomView(Integer.Parse(Mid(cardWords(3), 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier))
        frmMain.updateRoomCounters(Integer.Parse(Mid(cardWords(3), 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier), "---")

        lblWaitOperation.Text = lblWaitOperation.Text & ControlChars.NewLine & frmMain.getLanguageText(149, 255)
        ' Unlike the erase loop, this loop asks the reader itself, at most once a second, timed by
        ' the stopwatch.
        myWatch.Restart()
        bWaitCard = True
        Do
            Application.DoEvents()
            If myWatch.ElapsedMilliseconds > 1000 Then
                bWaitCard = prgALB.isCardPresent
                myWatch.Restart()
            End If
        Loop While bWaitCard = True

        pnlWait.Visible = False

        Me.Close()

    End Sub

    ''' <summary>
    ''' Same lock as for the other two lists: while bLocked is True the reserved checks cannot
    ''' change.
    ''' </summary>
    Private Sub ckdReserved_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ckdReserved.ItemCheck
        If bLocked = True Then
            e.NewValue = e.CurrentValue
        End If
    End Sub
End Class
