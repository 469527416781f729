' Shows the data of a guest card read-only and performs check-out. Check-out blanks entries 3 to 8
' of the sDati buffer and writes them to the card. Only if that write succeeds does it delete the
' card's records, free the room in the database and log the operation. It then polls until the
' card is withdrawn and closes the form. Load and updateAreeList read cardVal, so setValues has to
' run before the form is shown.
Option Explicit On
Imports System.Data.OleDb
Imports System.Globalization

Public Class frmCheckOut
    Structure aree
        Dim idx As Integer
        Dim name As Integer
    End Structure
    ''' <summary>
    ''' Buffer of 35 strings handed to prgALB.writeCard. Check-out fills entries 3 to 8 with zeros.
    ''' Entry 32 carries the card number used in the delete query and the log text.
    ''' </summary>
    Private sDati(34) As String
    Private cardVal As CardData
    Dim areeCom(16) As aree
    Dim accessi(8) As aree
    ''' <summary>
    ''' False while the lists are filled, so their initial check states can be set. True afterwards,
    ''' so the ItemCheck handler keeps both lists read-only.
    ''' </summary>
    Dim bLocked As Boolean

    'CLOSES form
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close() : Exit Sub
    End Sub

    'Toggles Close and CheckOut buttons
    Private Sub setButtons(status As Boolean)
        pbxClose.Enabled = status
        btnCheckOut.Enabled = status
    End Sub

    'CheckOut function (removes selected services, disables card and shows result)
    Private Sub btnCheckOut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheckOut.Click
        Dim sTarget As String
        Dim rowCount, Ret As Integer
        Dim watch As New Stopwatch

        'Check license
        If Not frmMain.licenseActive Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) + " " + frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        'Checks if Card has been withdrawn from insertion point
        Dim cValues As New CardData
        cValues = CardInterface.retrieveCardData(CardInterface.cardWords)

        ' Catering cards are refused before any confirmation or write.
        If cValues.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) + " " + frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        ' The serial on the reader must equal prgALB.newSerialNr. A different card stops here,
        ' before anything is written.
        If cValues.dsnCarta <> prgALB.newSerialNr Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Exit Sub
        End If

        'Ask confirmation
        Ret = CInt(frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(33, 255), 2, 12, frmMain.getLanguageText(26, 255), Me, frmMain.getLanguageText(38, 255), frmMain.getLanguageText(32, 255), ""))
        ' A cancel returns before the buttons are disabled, so the form stays usable.
        If (Ret = MsgBoxResult.Cancel) Then Exit Sub    'USER CANCELLED
        ' The buttons stay disabled through the write and the removal wait. Refresh paints the
        ' wait panel because the UI thread stays busy until the DoEvents loop.
        setButtons(False)
        pnlWait.Visible = True
        pnlWait.BringToFront()
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()

        'Erase common areas and accesses
        For rowCount = 3 To 8
            sDati(rowCount) = "00000000"
        Next

        'Writes blank sectors to disconnect services
        Ret = prgALB.writeCard(sDati, 3, 8)
        ' Only CARD_GENERATED_OK leads to the database deletes. Any other code is shown to the user
        ' and the records stay untouched.
        If Ret = prgALB.CARD_GENERATED_OK Then

            'Stores card number from CardData to perform deletion operation
            Dim sTmp As String
            sTmp = prgALB.cardSerialNr

            'Adds card number to restore operations
            If Len(sTmp) = 8 Then
                sDati(32) = sTmp
            End If

            'Writes result
            lblWaitOperation.Text = lblWaitOperation.Text + Chr(13) + Chr(10) + frmMain.getLanguageText(148, 255)

            ' Access-style DELETE syntax. Single quotes are doubled so a quote in the value cannot
            ' end the literal.
            sTarget = "DELETE * FROM Tessere WHERE hex =" + "'" + Replace(sDati(32), "'", "''") + "'"
            myDB.sqlUpdateTable(sTarget, Me, True)

            ' Removes every type-1 record linked to the room of cardVal, not only this card's
            ' record.
            sTarget = "DELETE * FROM Tessere WHERE tipo = 1 AND rifCamera = " + "'" + Replace(cardVal.codStanza, "'", "''") + "'"
            myDB.sqlUpdateTable(sTarget, Me, True)

            ' Marks the room free and stores the displayed room name in stato. That name is " ---
            ' " when Load found no room row.
            sTarget = "UPDATE Camere SET Camere.libera = True, Camere.stato = '" + Replace(txtRoom.Text, "'", "''") + "' " & _
                      "WHERE Camere.codStanza = '" + Replace(cardVal.codStanza, "'", "''") + "';"
            ' The ElseIf means the operation is logged only after the room update succeeds. A
            ' failed update shows a message instead.
            If Not myDB.sqlUpdateTable(sTarget, Me, True) Then
                MsgBox(frmMain.getLanguageText(170, 255) + " " + txtRoom.Text + " " + frmMain.getLanguageText(171, 255))
            ElseIf Not myDB.sqlAddOperation(frmMain.operation.iCHECKOUT, "Room: " & txtRoom.Text & " - Card: " & sDati(32), Me) Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            End If
        Else
            ' The raw return code is appended so the failure can be identified.
            lblWaitOperation.Text = lblWaitOperation.Text + Chr(13) + Chr(10) + frmMain.getLanguageText(150, 255) + " " + CStr(Ret)

        End If

        'Updates Room Status view
        frmMain.updateRoomView(Integer.Parse(Mid(cardVal.codStanza, 2, 1), NumberStyles.AllowHexSpecifier))
        frmMain.updateRoomCounters(Integer.Parse(Mid(cardVal.codStanza, 2, 1), NumberStyles.AllowHexSpecifier), "---")
        lblWaitOperation.Text = lblWaitOperation.Text + Chr(13) + Chr(10) + frmMain.getLanguageText(149, 255)

        ' The card is polled at most once per second while DoEvents keeps the UI responsive. The
        ' form closes only after the card is removed, and this also happens after a failed write.
        watch.Restart()
        Dim bCardIsPresent As Boolean = True

        Do
            My.Application.DoEvents()

            If watch.ElapsedMilliseconds > 1000 Then
                bCardIsPresent = prgALB.isCardPresent
                watch.Restart()
            End If
        Loop While bCardIsPresent = True

        pnlWait.Visible = False
        setButtons(True)
        Me.Close()
    End Sub

    'Updates Common area and access body
    Private Sub updateAreeList()
        ' Rebuilds both checklists from the binding sources. Items are read by index, so the
        ' MoveNext calls only move the current position.
        Dim itemIndex As Integer
        Dim itemName As String
        Dim checkState As Boolean
        Dim rv As DataRowView

        ckdAree.Items.Clear()
        ckdAccessi.Items.Clear()

        AccessiBindingSource.MoveFirst()
        AreeComuniBindingSource.MoveFirst()

        For itemIndex = 0 To AreeComuniBindingSource.Count - 1
            rv = CType(AreeComuniBindingSource.Item(itemIndex), DataRowView)
            ' Bit i of bmpAreeComuni(0) sets row i. For example, a mask of 12 (binary 1100) checks
            ' rows 2 and 3.
            checkState = (cardVal.bmpAreeComuni(0) And 2 ^ itemIndex) <> 0
            ' The ID is padded to two digits, e.g. 7 becomes "07". ckdAccessi_SelectedIndexChanged
            ' parses these two leading digits back.
            itemName = Strings.Right("00" + rv.Item("IDAreaCom").ToString(), 2) + " " + rv.Item("nome").ToString()
            ckdAree.Items.Add(itemName, checkState)
            AreeComuniBindingSource.MoveNext()
        Next

        For itemIndex = 0 To AccessiBindingSource.Count - 1
            rv = CType(AccessiBindingSource.Item(itemIndex), DataRowView)
            ' Access IDs are 1-based, so IDAccScalare 1 reads entry 0 of the card's arrays.
            checkState = cardVal.bdataServScalareAccessi(rv.Item("IDAccScalare") - 1)
            itemName = Strings.Right("00" + rv.Item("IDAccScalare").ToString(), 2) + " " + rv.Item("nome").ToString()
            ckdAccessi.Items.Add(itemName, checkState)

            AccessiBindingSource.MoveNext()
        Next

    End Sub

    ''' <summary>
    ''' Stores the card to display. The parameter is untyped and is cast to CardData.
    ''' </summary>
    Public Sub setValues(sCard)
        cardVal = CType(sCard, CardData)
    End Sub

    Private Sub frmCheckOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myConn As New OleDbConnection()
        Dim myReader As OleDbDataReader
        Dim sTarget As String

        bLocked = False

        'Opens tables
        Me.AreeComuniTableAdapter.FillUsed(Me.HSEdbDataSet.AreeComuni)
        Me.AccessiTableAdapter.FillUsed(Me.HSEdbDataSet.Accessi)

        updateAreeList()
        bLocked = True

        'Sets control captions
        lblCognome.Text = frmMain.getLanguageText(92, 255)
        lblNome.Text = frmMain.getLanguageText(93, 255)
        lblTipoCarta.Text = frmMain.getLanguageText(192, 255)
        lblDataI.Text = frmMain.getLanguageText(198, 255)
        lblDataF.Text = frmMain.getLanguageText(199, 255)
        lblNotti.Text = frmMain.getLanguageText(200, 255)
        lblOraF.Text = frmMain.getLanguageText(201, 255)
        lblAree.Text = frmMain.getLanguageText(40, 255)
        lblAccessi.Text = frmMain.getLanguageText(41, 255)
        lblCreditiServ.Text = frmMain.getLanguageText(204, 255)
        lblDataFineServ.Text = frmMain.getLanguageText(185, 255)
        lblRoom.Text = frmMain.getLanguageText(203, 255)
        lblWaitTitle.Text = frmMain.getLanguageText(160, 255)

        'Card type
        sTarget = "SELECT * FROM Tipocarte WHERE Tipo = " & cardVal.type
        myReader = myDB.sqlGetRow(sTarget, Me, myConn)
        If myReader IsNot Nothing AndAlso myReader.HasRows Then
            txtTipoCarta.Text = CStr(myReader.Item("DescrL" & frmMain.getLanguage))
        End If
        ' The connection is closed after each read so the same object can serve the next query.
        myConn.Close()

        'Room ID and Status
        sTarget = "SELECT * FROM Camere WHERE codStanza = " & "'" & Replace(cardVal.codStanza, "'", "''") & "'"
        myReader = myDB.sqlGetRow(sTarget, Me, myConn)
        If myReader IsNot Nothing AndAlso myReader.HasRows Then
            txtRoom.Text = CStr(myReader.Item("nome"))
        Else
            txtRoom.Text = " --- "
        End If
        myConn.Close()

        If cardVal.bDataFine Then
            ' The first ten characters of fineValidita hold the date and the last two the hour,
            ' which is shown with ":00".
            txtDataF.Text = Strings.Left(cardVal.fineValidita, 10)
            txtOraF.Text = Strings.Right(cardVal.fineValidita, 2) + ":00"
        Else
            txtDataF.Text = frmMain.getLanguageText(34, 255)
            txtOraF.Text = "--:--"
        End If
        If cardVal.bDataInizio Then
            txtDataI.Text = Strings.Left(cardVal.inizioValidita, 10)
        Else
            txtDataI.Text = frmMain.getLanguageText(34, 255)
        End If

        ' Nights are computed only when both dates exist. The dates are parsed with it-IT culture
        ' (day first), so a start on day 10 and an end on day 13 of the same month give 3.
        If cardVal.bDataFine And cardVal.bDataInizio Then
            Dim itaDat As CultureInfo = CultureInfo.CreateSpecificCulture("it-IT")
            txtNotti.Text = CStr(DateDiff(DateInterval.Day, Date.Parse(txtDataI.Text, itaDat, DateTimeStyles.AssumeLocal), Date.Parse(txtDataF.Text, itaDat, DateTimeStyles.AssumeLocal)))
        Else
            txtNotti.Text = "--"
        End If
        ' The image index is the card type divided by 5 with integer division, e.g. type 7 gives 1
        ' and types 0 to 4 give 0.
        pBoxCard.BackgroundImage = Me.imgCarte.Images.Item(cardVal.type \ 5)
        ' The guest name comes from the Anagrafica row linked to the Tessere record whose hex
        ' matches the card serial.
        sTarget = "SELECT * FROM Anagrafica INNER JOIN Tessere ON Anagrafica.ID = Tessere.rifAna WHERE Tessere.hex = '" + Replace(cardVal.dsnCarta, "'", "''") + "'"
        myReader = myDB.sqlGetRow(sTarget, Me, myConn)
        If myReader IsNot Nothing AndAlso myReader.HasRows Then
            txtCognome.Text = myReader.Item("cognome").ToString
            txtNome.Text = myReader.Item("nome").ToString

        End If
        myConn.Close()

    End Sub

    Private Sub ckdAccessi_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ckdAccessi.ItemCheck, ckdAree.ItemCheck
        ' Shared by both lists. Once bLocked is set, any click is undone by restoring the current
        ' value.
        If bLocked Then e.NewValue = e.CurrentValue
    End Sub

    Private Sub ckdAccessi_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ckdAccessi.SelectedIndexChanged
        Dim ckdList As CheckedListBox = CType(sender, CheckedListBox)
        ' Item text starts with the two-digit ID, so "05 ..." gives index 4, matching the indexing
        ' in updateAreeList.
        Dim idx As Integer = Integer.Parse(Strings.Left(CStr(ckdList.SelectedItem), 2)) - 1

        If ckdList.CheckedIndices.Contains(ckdList.SelectedIndex) Then
            ' The values &HFF and "FF/FF/FFFF" are not shown as is; language texts 35 and 34 are
            ' shown instead.
            If cardVal.creditiServScalareAccessi(idx) = &HFF Then
                txtCreditiServ.Text = frmMain.getLanguageText(35, 255)
            Else
                txtCreditiServ.Text = cardVal.creditiServScalareAccessi(idx).ToString
            End If
            If cardVal.dataServScalareAccessi(idx) = "FF/FF/FFFF" Then
                txtDataFineServ.Text = frmMain.getLanguageText(34, 255)
            Else
                txtDataFineServ.Text = cardVal.dataServScalareAccessi(idx)
            End If
            lblCreditPanelTitle.Text = CStr(ckdList.SelectedItem)
            pnlCredits.Visible = True
        Else
            ' The credits panel is shown only for checked entries.
            pnlCredits.Visible = False
        End If


    End Sub

#Region "WINDOWCONTROLS"

    Private Sub pbxMaximize_MouseLeave(sender As Object, e As System.EventArgs) Handles pbxMaximize.MouseLeave
        Me.pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
    End Sub

    Private Sub pbxMaximize_MouseEnter(sender As Object, e As System.EventArgs) Handles pbxMaximize.MouseEnter
        Me.pbxMaximize.BackgroundImage = My.Resources.maximizeActive
    End Sub

    Private Sub pbxClose_Click(sender As System.Object, e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(sender As Object, e As System.EventArgs) Handles pbxClose.MouseEnter
        Me.pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(sender As Object, e As System.EventArgs) Handles pbxClose.MouseLeave
        Me.pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

    Private Sub pbxMaximize_Click(sender As System.Object, e As System.EventArgs) Handles pbxMaximize.Click

        ' Switches between the minimum size and the size of the main form.
        If Me.Size = Me.MinimumSize Then
            Me.Size = frmMain.Size
            Me.CenterToScreen()
        Else
            Me.Size = Me.MinimumSize
            Me.CenterToParent()
        End If

    End Sub

#End Region

End Class
