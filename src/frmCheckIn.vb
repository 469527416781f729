Imports System.Data.OleDb
Imports System.Globalization

''' <summary>
''' Each card word in sDati is eight hex digits, and the list items carry a two-digit ID prefix that
''' the handlers below parse back with Strings.Left(…, 2).
''' </summary>
Public Class frmCheckIn

    ''' <summary>
    ''' A free room of the combo: its name, its code (floor ID and room ID, two hex digits each)
    ''' and the last guest number written for it.
    ''' </summary>
    Private Structure camera
        Dim nome As String
        Dim codice As String
        Dim progCLI As Integer
        ''' <summary>
        ''' The combo shows a room by its name, while the check-in reads codice and progCLI from the
        ''' selected structure.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return nome
        End Function
    End Structure

    ''' <summary>
    ''' Set by the caller before ShowDialog: empty, or the name of the room to preselect.
    ''' </summary>
    Public room As String = ""
    ''' <summary>
    ''' Filled by frmAnagrafica with the chosen guest when this form is its owner.
    ''' </summary>
    Public anaRow As DataGridViewRow = Nothing
    ''' <summary>
    ''' Stays -1 until btnAnagrafica_Click takes an ID from the chosen row; btnCheckIn_Click refuses
    ''' to go on while it is -1.
    ''' </summary>
    Private idxAnagrafica As Integer = -1
    ''' <summary>
    ''' The ID of the paid access whose credits panel is showing; serv_ValueChanged ignores edits
    ''' while it is below 1.
    ''' </summary>
    Private idxAccesso As Integer = -1
    ''' <summary>
    ''' Indexes 0 to 31 hold the card words and index 32 holds the card serial; btnCheckIn_Click
    ''' fills them and writes words 3 to 31.
    ''' </summary>
    Private sDati(34) As String
    ''' <summary>
    ''' Set while the code itself changes date, night or credit controls, so the ValueChanged
    ''' handlers return at once instead of recomputing each other.
    ''' </summary>
    Private bLocked As Boolean

    Private Sub frmCheckIn_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Held True for the whole load, so setting the pickers and nudNotti below does not run
        ' dtpData_ValueChanged or nudNotti_ValueChanged.
        bLocked = True

        lblTitle.Text = frmMain.getLanguageText(7, 255)
        btnCheckIn.Text = frmMain.getLanguageText(7, 255)
        lblCognome.Text = frmMain.getLanguageText(92, 255)
        lblNome.Text = frmMain.getLanguageText(93, 255)
        btnAnagrafica.Text = frmMain.getLanguageText(87, 255)
        lblRoom.Text = frmMain.getLanguageText(203, 255)
        lblDataI.Text = frmMain.getLanguageText(198, 255)
        lblDataF.Text = frmMain.getLanguageText(199, 255)
        lblOraF.Text = frmMain.getLanguageText(201, 255)
        lblNotti.Text = frmMain.getLanguageText(200, 255)
        lblAree.Text = frmMain.getLanguageText(40, 255)
        lblReserved.Text = frmMain.getLanguageText(238, 255)
        lblAccessi.Text = frmMain.getLanguageText(41, 255)
        lblCreditiServ.Text = frmMain.getLanguageText(204, 255)
        lblDataFineServ.Text = frmMain.getLanguageText(185, 255)
        chkUnlimited.Text = frmMain.getLanguageText(191, 255)
        lblWaitTitle.Text = frmMain.getLanguageText(160, 255)

        ' Clears any guest or access left from an earlier use, so a new check-in needs a fresh
        ' guest choice.
        anaRow = Nothing
        idxAnagrafica = -1
        idxAccesso = -1
        txtCognome.Text = ""
        txtNome.Text = ""
        pnlCredits.Visible = False
        pnlWait.Visible = False

        ' The three tables must be filled before updateAreeList reads them through their binding
        ' sources.
        AreeGhostTableAdapter.Fill(HSEdbDataSet.AreeGhost)
        AreeComuniTableAdapter.Fill(HSEdbDataSet.AreeComuni)
        AccessiTableAdapter.Fill(HSEdbDataSet.Accessi)
        Call updateAreeList()
        ' Resets tmpServScalare so credits edited in an earlier check-in are not written to this
        ' card.
        Call newServTable()
        Call updateRoomList()

        ' With these defaults the stay is one night, and departure is one day after arrival.
        dtpDataInizio.Value = Today
        dtpDataFine.Value = Today.AddDays(1)
        nudNotti.Value = 1

        bLocked = False
    End Sub

    ''' <summary>
    ''' Lists only rooms marked free. The code joins floor ID and room ID as two hex digits each, so
    ''' floor 1 and room 10 give "010A".
    ''' </summary>
    Private Sub updateRoomList()
        Dim DBconn As New OleDbConnection
        Dim drRow As OleDbDataReader
        Dim cam As camera

        cmbRoom.Items.Clear()
        drRow = sqlGetRow("SELECT * FROM Camere WHERE libera = true ORDER BY nome;", Me, DBconn)
        ' The loop body runs before Read is called, so the first row handled is the one the reader
        ' is on when sqlGetRow returns it; HasRows keeps an empty result from being read.
        If drRow IsNot Nothing AndAlso drRow.HasRows Then
            Do
                cam.nome = drRow.Item("nome").ToString
                cam.codice = Strings.Right("00" & Hex(drRow.Item("IDPiano")), 2) & Strings.Right("00" & Hex(drRow.Item("IDStanza")), 2)
                ' A null progCLI counts as 0, so the first guest of that room gets number 1.
                If IsDBNull(drRow.Item("progCLI")) Then cam.progCLI = 0 Else cam.progCLI = CInt(drRow.Item("progCLI"))
                cmbRoom.Items.Add(cam)
                ' Preselects the room the caller named. If no name matches, SelectedIndex stays -1
                ' after Clear and the check-in asks for a room.
                If cam.nome = room Then cmbRoom.SelectedIndex = cmbRoom.Items.Count - 1
            Loop While drRow.Read()
        End If
        DBconn.Close()
    End Sub

    ''' <summary>
    ''' Each list item is the ID padded to two digits, a space, then the name; for example ID 3
    ''' becomes "03 …". showServ and btnCheckIn_Click read the ID back from the first two
    ''' characters.
    ''' </summary>
    Private Sub updateAreeList()
        Dim UserSelRow As DataRowView
        Dim idxFor As Integer

        ckdAree.Items.Clear()
        ckdReserved.Items.Clear()
        ckdAccessi.Items.Clear()

        For idxFor = 0 To AreeComuniBindingSource.Count - 1
            UserSelRow = AreeComuniBindingSource.Item(idxFor)
            If UserSelRow.Item("usato") = True Then
                ckdAree.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAreaCom").ToString, 2) & " " & UserSelRow.Item("nome").ToString, False)
            End If
        Next
        For idxFor = 0 To AreeGhostBindingSource.Count - 1
            UserSelRow = AreeGhostBindingSource.Item(idxFor)
            If UserSelRow.Item("usato") = True Then
                ckdReserved.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAreaCom").ToString, 2) & " " & UserSelRow.Item("nome").ToString, False)
            End If
        Next
        For idxFor = 0 To AccessiBindingSource.Count - 1
            UserSelRow = AccessiBindingSource.Item(idxFor)
            If UserSelRow.Item("usato") = True Then
                ckdAccessi.Items.Add(Strings.Right("00" & UserSelRow.Item("IDAccScalare").ToString, 2) & " " & UserSelRow.Item("nome").ToString, False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the credits, end dates and unlimited flags of the eight paid accesses. An empty date
    ''' stands for the departure date.
    ''' </summary>
    Private Sub newServTable()
        ' One statement covers the eight column sets: cred1/data1/unlim1 through
        ' cred8/data8/unlim8. It has no WHERE clause, so every row of tmpServScalare is reset.
        Dim sqlQ As String = "UPDATE tmpServScalare SET cred1 = 0, data1 = '', unlim1 = false"
        Dim i As Integer

        For i = 2 To 8
            sqlQ &= ", cred" & i & " = 0, data" & i & " = '', unlim" & i & " = false"
        Next
        Call myDB.sqlServiziScalare(sqlQ & ";", Me, False)
    End Sub

    Private Sub btnAnagrafica_Click(sender As System.Object, e As System.EventArgs) Handles btnAnagrafica.Click
        ' Cleared before the dialog, so closing frmAnagrafica without a choice leaves it Nothing
        ' and empties the guest fields.
        anaRow = Nothing
        Call frmAnagrafica.ShowDialog(Me)
        If IsNothing(anaRow) Then
            txtCognome.Text = ""
            txtNome.Text = ""
            idxAnagrafica = -1
        Else
            txtCognome.Text = anaRow.Cells.Item("Cognome").Value.ToString
            txtNome.Text = anaRow.Cells.Item("Nome").Value.ToString
            idxAnagrafica = Integer.Parse(anaRow.Cells.Item("ID").Value)
        End If
    End Sub

#Region "DATES"

    ''' <summary>
    ''' Both pickers share this handler. Setting dtpDataFine here raises the event again, but
    ''' bLocked makes that second call return.
    ''' </summary>
    Private Sub dtpData_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpDataInizio.ValueChanged, dtpDataFine.ValueChanged
        If bLocked Then Exit Sub
        bLocked = True
        ' Departure stays at least one night after arrival.
        If dtpDataFine.Value.Date <= dtpDataInizio.Value.Date Then dtpDataFine.Value = dtpDataInizio.Value.Date.AddDays(1)
        ' The night count is the day difference, for example arrival on the 10th and departure on
        ' the 13th give 3. It is capped at nudNotti.Maximum, while the departure date itself is
        ' kept.
        nudNotti.Value = Math.Min(nudNotti.Maximum, DateDiff(DateInterval.Day, dtpDataInizio.Value.Date, dtpDataFine.Value.Date))
        bLocked = False
    End Sub

    Private Sub nudNotti_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudNotti.ValueChanged
        If bLocked Then Exit Sub
        bLocked = True
        ' Departure follows arrival plus the night count, so arrival on the 10th with 4 nights
        ' gives the 14th.
        dtpDataFine.Value = dtpDataInizio.Value.Date.AddDays(nudNotti.Value)
        bLocked = False
    End Sub

    ''' <summary>
    ''' A date as the card keeps it: YYMMDD.
    ''' </summary>
    Private Function cardDate(ByVal d As Date) As String
        ' The year is given as its offset from 2000, and each part is padded to two digits, so
        ' month 7 becomes "07".
        Return Strings.Right("00" & (d.Year - 2000), 2) & Strings.Right("00" & d.Month, 2) & Strings.Right("00" & d.Day, 2)
    End Function

#End Region

#Region "ACCESSES"

    Private Sub ckdAccessi_ItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles ckdAccessi.ItemCheck
        ' ItemCheck fires before the checked state changes, so the new state comes from e.NewValue
        ' and not from GetItemChecked.
        showServ(e.Index, e.NewValue = CheckState.Checked)
    End Sub

    Private Sub ckdAccessi_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ckdAccessi.SelectedIndexChanged
        ' Nothing is selected during Clear or after a deselect, so index -1 is ignored.
        If ckdAccessi.SelectedIndex < 0 Then Exit Sub
        showServ(ckdAccessi.SelectedIndex, ckdAccessi.GetItemChecked(ckdAccessi.SelectedIndex))
    End Sub

    ''' <summary>
    ''' Shows the credits panel of a checked access with the values kept in tmpServScalare.
    ''' </summary>
    Private Sub showServ(ByVal listIdx As Integer, ByVal bChecked As Boolean)
        Dim data() As Object
        Dim dataFine As Date

        If Not bChecked Then
            pnlCredits.Visible = False
            Exit Sub
        End If

        idxAccesso = Integer.Parse(Strings.Left(ckdAccessi.Items(listIdx).ToString, 2))
        ' Element 0 is taken as credits, 1 as the end date text, and 2 as the unlimited flag, the
        ' same order serv_ValueChanged writes.
        data = myDB.sqlGetAccessData(idxAccesso, Me)
        If IsNothing(data) Then Exit Sub

        ' Without this, filling the controls would run serv_ValueChanged and write the half-loaded
        ' values back to the table.
        bLocked = True
        ' The stored credits are clamped into the control's range, because assigning an
        ' out-of-range Value would throw.
        nudCrediti.Value = Math.Max(nudCrediti.Minimum, Math.Min(nudCrediti.Maximum, CDec(data(0))))
        ' The empty date that newServTable stores fails to parse, so it falls back to the
        ' departure date.
        If Not Date.TryParseExact(data(1).ToString, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, dataFine) Then dataFine = dtpDataFine.Value.Date
        dtpDataServ.Value = dataFine
        chkUnlimited.Checked = data(2)
        dtpDataServ.Enabled = Not chkUnlimited.Checked
        lblCreditPanelTitle.Text = ckdAccessi.Items(listIdx).ToString
        pnlCredits.Visible = True
        bLocked = False
    End Sub

    Private Sub serv_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudCrediti.ValueChanged, dtpDataServ.ValueChanged, chkUnlimited.CheckedChanged
        ' Only writes while a panel is loaded for an access. idxAccesso picks the column set, so
        ' access 3 updates cred3, data3 and unlim3.
        If bLocked Or idxAccesso < 1 Then Exit Sub
        dtpDataServ.Enabled = Not chkUnlimited.Checked
        ' The date is stored as dd/MM/yyyy in the invariant culture, the exact format showServ and
        ' btnCheckIn_Click parse.
        sqlExecute("UPDATE tmpServScalare SET cred" & idxAccesso & " = ?, data" & idxAccesso & " = ?, unlim" & idxAccesso & " = ?;", _
                   CInt(nudCrediti.Value), dtpDataServ.Value.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture), chkUnlimited.Checked)
    End Sub

#End Region

    'Toggles Close and CheckIn buttons
    Private Sub setButtons(status As Boolean)
        pbxClose.Enabled = status
        btnCheckIn.Enabled = status
    End Sub

    Private Sub btnCheckIn_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckIn.Click
        Dim i, ret, nGuest, idAcc As Integer
        Dim accZone As Long
        Dim CardInfo As CardData
        Dim dsnCarta As String
        Dim myRoom As camera
        Dim data() As Object
        Dim dataFine As Date
        Dim watch As New Stopwatch
        Dim bCardIsPresent As Boolean = True

        ' Order of checks: the licence, then the guest, then the room, then the card on the
        ' reader; the first one that fails shows a message and stops.
        If Not frmMain.licenseActive Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) & " " & frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        If idxAnagrafica = -1 Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(156, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        If cmbRoom.SelectedIndex < 0 Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(11, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub

        CardInfo = retrieveCardData(cardWords)
        ' The card last read into cardWords is refused if it is the master type.
        If CardInfo.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) & " " & frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        End If

        dsnCarta = prgALB.newSerialNr
        ' The card read before must be the one prgALB now reports, so a card swapped on the reader
        ' is not overwritten.
        If CardInfo.dsnCarta <> dsnCarta Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub

        myRoom = CType(cmbRoom.SelectedItem, camera)

        ' The buttons are locked and the wait panel is painted before the card write, which holds
        ' the UI thread.
        setButtons(False)
        pnlWait.Visible = True
        pnlWait.BringToFront()
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()

        For i = 0 To 31
            ' Words not set below are written as eight zeros.
            sDati(i) = "00000000"
        Next
        sDati(32) = dsnCarta

        ' writeRegister 3: room code and plant code
        sDati(3) = myRoom.codice & Strings.Right("0000" & Hex(RegInterface.read("License")), 4)

        ' writeRegister 4: type 1 (guest), subcode 1, guest number of the room
        nGuest = (myRoom.progCLI Mod &HFFFF) + 1
        ' progCLI is taken modulo &HFFFF before adding one, so the number fits four hex digits: 5
        ' gives 6 ("01010006"), and 65535 gives 1.
        sDati(4) = "0101" & Strings.Right("0000" & Hex(nGuest), 4)

        ' writeRegister 5: departure date and check-out hour
        sDati(5) = cardDate(dtpDataFine.Value) & Strings.Right("00" & nudOraF.Value, 2)

        ' writeRegister 6: arrival date
        sDati(6) = cardDate(dtpDataInizio.Value) & "7F"

        ' writeRegister 7
        sDati(7) = "00000300"

        ' writeRegister 18: common areas (bits 0-15) and reserved areas (bits 16-31)
        accZone = 0
        For Each item In ckdAree.CheckedItems
            ' Common area n sets bit n-1, so areas 01 and 03 give 1 + 4 = 5.
            accZone = CLng(accZone + 2 ^ (Integer.Parse(Strings.Left(CStr(item), 2)) - 1))
        Next
        For Each item In ckdReserved.CheckedItems
            ' Reserved area n sets bit n+15, so reserved area 01 sets bit 16 (&H10000).
            accZone = CLng(accZone + 2 ^ (Integer.Parse(Strings.Left(CStr(item), 2)) + 15))
        Next
        sDati(18) = Strings.Right("00000000" & Hex(accZone), 8)

        ' writeRegister 24-31: paid accesses, end date (FFFFFF unlimited) and credits
        For Each item In ckdAccessi.CheckedItems
            ' Access n goes to word 24+n-1, so access 1 is word 24 and access 8 is word 31.
            idAcc = Integer.Parse(Strings.Left(CStr(item), 2))
            data = myDB.sqlGetAccessData(idAcc, Me)
            If Not IsNothing(data) Then
                If data(2) Then
                    sDati(24 + idAcc - 1) = "FFFFFF"
                Else
                    If Not Date.TryParseExact(data(1).ToString, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, dataFine) Then dataFine = dtpDataFine.Value.Date
                    sDati(24 + idAcc - 1) = cardDate(dataFine)
                End If
                ' The credits are added as two hex digits after the six-digit date or FFFFFF, so
                ' 20 credits give "…14".
                sDati(24 + idAcc - 1) &= Strings.Right("00" & Hex(data(0)), 2)
            End If
        Next

        ret = prgALB.writeCard(sDati, 3, 31)
        If ret = prgALB.CARD_GENERATED_OK Then

            ' The serial reported after writing replaces index 32 only when it has eight
            ' characters; otherwise the earlier value stays.
            dsnCarta = prgALB.cardSerialNr
            If Len(dsnCarta) = 8 Then sDati(32) = dsnCarta

            CardInfo = retrieveCardData(sDati)

            ' Any earlier Tessere or Login records of this card are removed, so the new insert is
            ' its only record.
            sqlExecute("DELETE FROM Tessere WHERE hex = ?;", sDati(32))
            sqlExecute("DELETE FROM Login WHERE card = ?;", sDati(32))

            Dim cmd1 As String = "INSERT INTO Tessere (rifAna, rifCamera, codice, hex, tipo, dataReg, inizioV, fineV, [user], pwd"
            Dim cmd2 As String = ") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?"
            ' codice holds the serial in decimal, so hex "0000001A" is stored as "26". The type 1
            ' matches the type byte written in word 4.
            Dim values As New List(Of Object) From {idxAnagrafica, myRoom.codice, UInteger.Parse(CardInfo.dsnCarta, NumberStyles.AllowHexSpecifier).ToString, sDati(32), 1, Format(Now, "dd/MM/yyyy"), CardInfo.inizioValidita, CardInfo.fineValidita, "", ""}
            ' Adds one column, one placeholder and one value for each of words 3 to 31, in the
            ' same order.
            For i = 3 To 31
                cmd1 &= ", word" & i
                cmd2 &= ", ?"
                values.Add(sDati(i))
            Next

            If sqlExecute(cmd1 & cmd2 & ");", values.ToArray) <> 1 Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255) & " " & frmMain.getLanguageText(151, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            Else
                lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(148, 255))
            End If

            ' The room is occupied: tscmLibera finds it by this state.
            If sqlExecute("UPDATE Camere SET libera = false, stato = ?, progCLI = ? WHERE codStanza = ?;", myRoom.nome & " (CheckIn)", nGuest, myRoom.codice) <> 1 Then
                ' Reached when the room update did not touch exactly one row; the operation is
                ' logged only after a successful room update.
                MsgBox(frmMain.getLanguageText(170, 255) & " " & myRoom.nome & " " & frmMain.getLanguageText(171, 255))
            ElseIf Not myDB.sqlAddOperation(frmMain.operation.iCHECKIN, "Room: " & myRoom.nome & " - Card: " & sDati(32), Me) Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            End If

            ' Only the second character of codice is parsed, which is the low hex digit of the
            ' floor ID: "010A" gives floor 1.
            frmMain.updateRoomView(Integer.Parse(Mid(myRoom.codice, 2, 1), NumberStyles.AllowHexSpecifier))
            frmMain.updateRoomCounters(Integer.Parse(Mid(myRoom.codice, 2, 1), NumberStyles.AllowHexSpecifier), "---")
        Else
            lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(150, 255) & " " & ret)
        End If
        lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(149, 255))

        ' The form closes once the card has left the reader.
        watch.Restart()
        ' DoEvents keeps the form painting, and the stopwatch limits the reader polling to once a
        ' second. The form closes only after a poll finds no card.
        Do
            My.Application.DoEvents()
            If watch.ElapsedMilliseconds > 1000 Then
                bCardIsPresent = prgALB.isCardPresent
                watch.Restart()
            End If
        Loop While bCardIsPresent

        pnlWait.Visible = False
        setButtons(True)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs one statement whose ? placeholders take the values in order; returns the rows touched,
    ''' or -1 after showing the error.
    ''' </summary>
    Private Function sqlExecute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' OleDb binds ? placeholders by position and ignores the @p names, so values must follow
        ' the order of the ? marks.
        Dim Cnn As OleDbConnection
        Dim cmd As New OleDbCommand
        Dim connectionS As String
        Dim i As Integer

        ' Each call opens its own connection to HSEdb.mdb in the resources folder beside the
        ' program, then closes it.
        connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
        connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
        Cnn = New OleDbConnection(connectionS)
        cmd.CommandText = sql
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Try
            Cnn.Open()
            cmd.Connection = Cnn
            sqlExecute = cmd.ExecuteNonQuery
            Cnn.Close()
        Catch ex As Exception
            ' Any failure, at open or at run time, is shown to the user and returns -1. Callers
            ' check for a count of 1, so -1 takes their error branch.
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 1, frmMain.getLanguageText(17, 255), Me, "", "", "")
            Cnn.Close()
            sqlExecute = -1
        End Try
    End Function

#Region "WINDOWCONTROLS"

    Private Sub pbxMaximize_MouseLeave(sender As Object, e As System.EventArgs) Handles pbxMaximize.MouseLeave
        pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
    End Sub

    Private Sub pbxMaximize_MouseEnter(sender As Object, e As System.EventArgs) Handles pbxMaximize.MouseEnter
        pbxMaximize.BackgroundImage = My.Resources.maximizeActive
    End Sub

    Private Sub pbxClose_Click(sender As System.Object, e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(sender As Object, e As System.EventArgs) Handles pbxClose.MouseEnter
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(sender As Object, e As System.EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

    Private Sub pbxMaximize_Click(sender As System.Object, e As System.EventArgs) Handles pbxMaximize.Click
        ' Toggles between the minimum size and the main form's size.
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
