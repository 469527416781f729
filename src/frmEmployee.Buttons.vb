Option Strict On

Imports System.Data.OleDb
Imports TORVITIA.CardInterface


Partial Public Class frmEmployee
    Inherits System.Windows.Forms.Form

    ' attributes

    Private Sub btnGenerate_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerate.Click
        ' Builds the employee words in sDati, writes words 3 to 31 to the card, and after a
        ' successful write replaces the card's Tessere and Login records.
        Dim i As Integer
        Dim CardInfo As New CardData
        Dim chkZona As CheckBox
        Dim accZone As Long
        Dim cmd1 As String
        ' Only elements 0 and 1 are filled, with the end date and the start year/month.
        Dim changesDate() As String = {"0000", "0000", "0000"}
        Dim dsnCarta As String

        If Not frmMain.licenseActive Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) & " " & frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        If idxAnagrafica = -1 Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(156, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub

        CardInfo = retrieveCardData(cardWords)
        If CardInfo.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) & " " & frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        End If

        dsnCarta = prgALB.newSerialNr
        If CardInfo.dsnCarta <> dsnCarta Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        ' The password is checked only when login access is asked for, and before anything is
        ' written.
        If chkAllowAccess.Checked AndAlso Not checkPWD() Then Exit Sub

        pnlWait.Visible = True
        pnlWait.BringToFront()
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()

        accZone = 0
        For i = 0 To 31
            sDati(i) = "00000000"
        Next

        ' writeRegister 3
        sDati(3) = "0000" & Strings.Right("0000" & Hex(RegInterface.read("License")), 4)

        ' writeRegister 4
        sDati(4) = Strings.Right("00" & Hex(Integer.Parse(CStr(cmbTipoCarta.SelectedValue))), 2) & "010000"

        ' writeRegister 5
        If chkUnlimited.Checked Then
            ' Unlimited cards get FFFFFFFF in words 5 and 6 instead of dates.
            sDati(5) = "FFFFFFFF"
        Else
            ' The end date is built as YYMMDD, then "23" is added as the closing hour.
            changesDate(0) = Strings.Right("00" & (dtpDataFine.Value.Year - 2000), 2) & Strings.Right("00" & dtpDataFine.Value.Month, 2) & Strings.Right("00" & dtpDataFine.Value.Day, 2)
            sDati(5) = changesDate(0) & "23"
        End If

        ' writeRegister 6
        If chkUnlimited.Checked Then
            sDati(6) = "FFFFFFFF"
        Else
            ' The start year and month are followed by the day and "7F", the same layout as the
            ' check-in's word 6.
            changesDate(1) = Strings.Right("00" & (dtpDataInizio.Value.Year - 2000), 2) & Strings.Right("00" & dtpDataInizio.Value.Month, 2)
            sDati(6) = changesDate(1) & Strings.Right("00" & dtpDataInizio.Value.Day, 2) & "7F"
        End If

        ' writeRegister 7
        sDati(7) = "00000300"

        ' writeRegister 8
        sDati(8) = "00000000"

        accZone = 0
        ' Zone checkbox k (1 to 16) sets bit k-1 of word 13, so boxes 1 and 2 give "00000003".
        For i = 0 To 15
            chkZona = CType(chkZone.Item(i + 1), CheckBox)
            If chkZona.Checked Then accZone = CLng(accZone + 2 ^ i)
        Next
        sDati(13) = Strings.Right("00000000" & Hex(accZone), 8)

        accZone = 0
        i = 0
        ' i walks CheckedItems in step with CheckedIndices. As at check-in, area n sets bit n-1
        ' and reserved area n sets bit n+15 of word 18.
        For Each index In ckdAree.CheckedIndices
            accZone = CLng(accZone + 2 ^ (Integer.Parse(Strings.Left(CStr(ckdAree.CheckedItems(i)), 2)) - 1))
            i += 1
        Next
        i = 0
        For Each index In ckdReserved.CheckedIndices
            accZone = CLng(accZone + 2 ^ (Integer.Parse(Strings.Left(CStr(ckdReserved.CheckedItems(i)), 2)) + 15))
            i += 1
        Next
        sDati(18) = Strings.Right("00000000" & Hex(accZone), 8)

        i = 0
        accZone = 0
        For Each index In ckdAccessi.CheckedIndices
            ' A checked paid access n sets word 24+n-1 to FFFFFFFF, with no date or credits.
            sDati(24 + Integer.Parse(Strings.Left(CStr(ckdAccessi.CheckedItems(i)), 2)) - 1) = "FFFFFFFF"
            i += 1
        Next

        Dim ret As Integer = prgALB.writeCard(sDati, 3, 31)
        If ret = prgALB.CARD_GENERATED_OK Then

            ' The new serial replaces index 32 only when eight characters come back.
            dsnCarta = prgALB.cardSerialNr
            If Len(dsnCarta) = 8 Then sDati(32) = dsnCarta

            CardInfo = retrieveCardData(sDati)

            cmd1 = "DELETE * FROM Tessere WHERE hex = '" & sDati(32) & "';"
            myDB.sqlUpdateTable(cmd1, Me, True)
            cmd1 = "DELETE * FROM Login WHERE card = '" & sDati(32) & "';"
            myDB.sqlUpdateTable(cmd1, Me, True)

            cmd1 = "INSERT INTO Tessere (rifana, rifcamera, codice, hex, tipo, dataReg, inizioV, fineV, [user], pwd"

            ' rifcamera 'FFFF' marks the card as tied to no room. codice is the serial in decimal.
            Dim cmd2 As String = ") VALUES (" & idxAnagrafica & ", 'FFFF', '" & UInteger.Parse(CardInfo.dsnCarta, Globalization.NumberStyles.AllowHexSpecifier) & "', '" & sDati(32) & "', "
            cmd2 &= cmbTipoCarta.SelectedValue.ToString & ",'" & Format(Now, "dd/MM/yyyy") & "', "
            If Not chkUnlimited.Checked Then
                cmd2 &= " '" & CardInfo.inizioValidita & "', '" & CardInfo.fineValidita & "'"
            Else
                ' Unlimited cards store this fixed text in place of validity dates.
                cmd2 &= " 'FF/FF/FFFF - FF', 'FF/FF/FFFF - FF'"
            End If
            cmd2 &= ", '', ''"

            ' Columns word3 to word31 take the words as written to the card.
            For i = 3 To 31
                cmd1 &= ", word" & CStr(i)
                cmd2 &= ", '" & sDati(i) & "'"
            Next
            cmd2 &= ");"

            If Not myDB.sqlUpdateTable(cmd1 & cmd2, Me, True) Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255) & " " & frmMain.getLanguageText(151, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
            Else
                lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(148, 255))
            End If

        Else
            lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(150, 255) & " " & ret)
        End If
        ' The operation is logged after both a successful and a failed write.
        If Not myDB.sqlAddOperation(frmMain.operation.iCREATEEMPLOYEE, "Type: " & cmbTipoCarta.Text & " - Card: " & sDati(32), Me) Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")

        If chkAllowAccess.Checked AndAlso ret = prgALB.CARD_GENERATED_OK Then
            ' Added only when the card was written. The level is the combo index plus one, and
            ' quotes in the user and password are doubled.
            Dim cmd As String = "INSERT INTO Login ([user], pwd, card, livAbi) VALUES ('" & Replace(grpLogin.Text, "'", "''") & "', '" & Replace(txtPwd1.Text.ToString, "'", "''") & "', '" & sDati(32) & "', " & (cmbLivAbi.SelectedIndex + 1) & ")"
            If Not myDB.sqlUpdateTable(cmd, Me, True) Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(141, 255) & " " & frmMain.getLanguageText(157, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
        End If

        lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(149, 255))

        ' Waits for bCardIsPresent to turn False; tmrCheck_Tick updates it while DoEvents lets the
        ' timer run.
        Do
            My.Application.DoEvents()
        Loop While bCardIsPresent

        pnlWait.Visible = False
        Me.Close()

    End Sub

    Private Sub chkAllowAccess_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAllowAccess.CheckedChanged
        grpLogin.Visible = chkAllowAccess.Checked
    End Sub

    Private Sub btnCheck_Click(sender As System.Object, e As System.EventArgs) Handles btnCheck.Click
        checkPWD(True)
    End Sub

    ''' <summary>
    ''' The password is accepted only with at least six characters and both boxes equal. The success
    ''' message shows only when btnCheck asks for it.
    ''' </summary>
    Private Function checkPWD(Optional ByVal showMsgOK As Boolean = False) As Boolean
        If Len(txtPwd1.Text) < 6 Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(161, 255) & " " & frmMain.getLanguageText(163, 255), 1, 0, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
            Return False
        End If
        If Not txtPwd1.Text.Equals(txtPwd2.Text) Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(161, 255) & " " & frmMain.getLanguageText(162, 255), 1, 0, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
            Return False
        End If
        If showMsgOK Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(164, 255) & " " & frmMain.getLanguageText(165, 255), 1, 8, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
        Return True
    End Function

    Private Sub tmrCheck_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCheck.Tick
        ' Keeps bCardIsPresent current for the wait loops. btnChangePWD shows only while the
        ' password box is visible but disabled.
        bCardIsPresent = prgALB.isCardPresent
        If txtPwd1.Visible = True And txtPwd1.Enabled = False Then
            btnChangePWD.Visible = True
        Else
            btnChangePWD.Visible = False
        End If
    End Sub

    Private Sub chkAll_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkAll.CheckedChanged
        Dim chkZona As CheckBox

        For i = 1 To 16
            chkZona = CType(Me.chkZone.Item(i), CheckBox)

            ' Disabled zone boxes keep their state.
            If chkZona.Enabled Then chkZona.Checked = chkAll.Checked
        Next
    End Sub

    ''' <summary>
    ''' Zeroes words 3 to 8 only; writeCard is given that range, so words 9 to 31 are not written.
    ''' </summary>
    Private Sub btnErase_Click(sender As System.Object, e As System.EventArgs) Handles btnErase.Click
        Dim i As Integer
        Dim CardInfo As New CardData
        Dim cmd1, dsnCarta As String
        Dim info(3) As Object
        Dim retFrmBox As Integer
        Dim ret As Integer

        If Not frmMain.licenseActive Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(118, 255) & " " & frmMain.getLanguageText(119, 255), 1, 9, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub

        CardInfo = retrieveCardData(CardInterface.cardWords)
        If CardInfo.type = CardType.cateringCard Then
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(214, 255) & " " & frmMain.getLanguageText(215, 255), 1, 10, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub
        End If

        dsnCarta = prgALB.newSerialNr
        If CardInfo.dsnCarta <> dsnCarta Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "") : Exit Sub

        retFrmBox = CInt(frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(213, 255) & " " & txtCognome.Text & " " & txtNome.Text & " ?", 2, 12, frmMain.getLanguageText(26, 255), Me, frmMain.getLanguageText(38, 255), frmMain.getLanguageText(32, 255), ""))
        ' The erase goes on unless the dialog returns Cancel.
        If retFrmBox = MsgBoxResult.Cancel Then Exit Sub

        pnlWait.Visible = True
        lblWaitOperation.Text = frmMain.getLanguageText(147, 255)
        pnlWait.Refresh()
        pnlWait.BringToFront()
        ' Invalidate and DoEvents paint the wait panel before the card write holds the UI thread.
        Me.Invalidate()
        My.Application.DoEvents()

        For i = 3 To 8
            sDati(i) = "00000000"
        Next
        ret = prgALB.writeCard(sDati, 3, 8)
        If ret = prgALB.CARD_GENERATED_OK Then

            dsnCarta = prgALB.cardSerialNr
            If Len(dsnCarta) = 8 Then sDati(32) = dsnCarta
            lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(148, 255))
            ' The records are deleted only after a successful write, while the operation below is
            ' logged after both outcomes.
            cmd1 = "DELETE * FROM Tessere WHERE hex ='" & sDati(32) & "'"
            myDB.sqlUpdateTable(cmd1, Me, True)
            cmd1 = "DELETE * FROM Login WHERE card = '" & sDati(32) & "'"
            myDB.sqlUpdateTable(cmd1, Me, True)

        Else
            lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(150, 255) & " " & ret)
        End If
        myDB.sqlAddOperation(frmMain.operation.iREMOVEEMPLOYEE, "Type: " & cmbTipoCarta.Text & " - Card: " & sDati(32), Me)
        lblWaitOperation.Text &= (vbCrLf & frmMain.getLanguageText(149, 255))

        Do
            My.Application.DoEvents()
        Loop While bCardIsPresent

        pnlWait.Visible = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletes the selected card's Tessere and Login records without touching the card itself.
    ''' </summary>
    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click
        Dim row As DataGridViewRow = dgvEmployee.CurrentRow
        Dim Cnn As OleDbConnection
        Dim cmd As New OleDbCommand
        Dim dsnCarta As String

        If row Is Nothing Then Exit Sub
        dsnCarta = row.Cells.Item("HexCodice").Value.ToString
        If CInt(frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(213, 255) & " " & row.Cells.Item("Cognome").Value.ToString & " " & row.Cells.Item("Nome").Value.ToString & " ?", 2, 12, frmMain.getLanguageText(26, 255), Me, frmMain.getLanguageText(38, 255), frmMain.getLanguageText(32, 255), "")) = MsgBoxResult.Cancel Then Exit Sub

        Cnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';Jet OLEDB:Database Password='<db-password>';")
        ' The single parameter serves both DELETE statements.
        cmd.Parameters.AddWithValue("@hex", dsnCarta)
        Try
            Cnn.Open()
            cmd.Connection = Cnn
            cmd.CommandText = "DELETE FROM Tessere WHERE hex = ?"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM Login WHERE card = ?"
            cmd.ExecuteNonQuery()
            Cnn.Close()
        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 1, frmMain.getLanguageText(17, 255), Me, "", "", "")
            Cnn.Close()
            ' On a database error the removal is not logged and the grid is not refilled.
            Exit Sub
        End Try
        ' The type text comes from the column for the current language, "DescrL" followed by the
        ' language number.
        myDB.sqlAddOperation(frmMain.operation.iREMOVEEMPLOYEE, "Type: " & row.Cells.Item("DescrL" & CStr(frmMain.getLanguage())).Value.ToString & " - Card: " & dsnCarta, Me)
        ' Refilling reloads cardInfo, so the grid drops the removed card.
        Me.CardInfoTableAdapter.Fill(Me.HSEdbDataSet.cardInfo)
    End Sub

    Private Sub btnList_Click(sender As System.Object, e As System.EventArgs) Handles btnList.Click
        ' Remove works only while the list is shown; Generate and Erase work only while it is
        ' hidden.
        dgvEmployee.Visible = Not dgvEmployee.Visible
        dgvEmployee.BringToFront()
        btnRemove.Enabled = dgvEmployee.Visible
        btnGenerate.Enabled = Not dgvEmployee.Visible
        btnErase.Enabled = Not dgvEmployee.Visible

    End Sub

    Private Sub btnChangePWD_Click(sender As System.Object, e As System.EventArgs) Handles btnChangePWD.Click
        txtChkPwd.Text = ""
        txtChkPwd.Visible = True
    End Sub

    Private Sub txtChkPwd_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtChkPwd.KeyUp

        If e.KeyCode = Keys.Enter Then
            ' A matching unlock password hides the box and enables the login group. A wrong one
            ' beeps, and Escape hides the box.
            If txtChkPwd.Text = unlockPwd Then
                txtChkPwd.Visible = False
                grpLogin.Enabled = True
            Else
                Beep()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            txtChkPwd.Visible = False
        End If


    End Sub

    Private Sub pbxMaximize_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pbxMaximize.MouseLeave
        pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
    End Sub

    Private Sub pbxMaximize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pbxMaximize.MouseEnter
        pbxMaximize.BackgroundImage = My.Resources.maximizeActive
    End Sub

    Private Sub pbxClose_Click(sender As System.Object, e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pbxClose.MouseEnter
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive

    End Sub

    Private Sub pbxMaximize_Click(sender As System.Object, e As System.EventArgs) Handles pbxMaximize.Click
        Dim xDiff, i, yDiff As Integer

        If Me.Size = Me.MinimumSize Then
            ' xDiff is a quarter of the width gap. Checkbox i (0 to 15) moves right by xDiff times
            ' i\4 and widens by xDiff: with a 400-pixel gap, xDiff is 100 and box i=5 moves 100.
            xDiff = (frmMain.Size.Width - Me.Size.Width) \ 4
            Me.Size = frmMain.Size

            For i = 0 To 15
                redimCheckbox(i + 1, xDiff * (i \ 4), yDiff * (i Mod 4), xDiff)
            Next
            Me.CenterToScreen()
        Else
            ' Shrinking applies the same offsets negated, which undoes the enlarge step.
            xDiff = Math.Abs(frmMain.Size.Width - Me.MinimumSize.Width) \ 4
            Me.Size = Me.MinimumSize

            For i = 0 To 15
                redimCheckbox(i + 1, -xDiff * (i \ 4), -yDiff * (i Mod 4), (-xDiff))
            Next
            Me.CenterToParent()
        End If
    End Sub

    ''' <summary>
    ''' Shifts one zone checkbox by x and y and widens it by xW; negative values move it back and
    ''' narrow it.
    ''' </summary>
    Private Sub redimCheckbox(ByVal idx As Integer, ByVal x As Integer, y As Integer, xW As Integer)
        Dim chkZona As CheckBox = CType(Me.chkZone.Item(idx), CheckBox)
        Dim coord As Point = chkZona.Location
        Dim chkSize As Drawing.Size = chkZona.Size

        coord.X += x
        coord.Y += y

        chkSize.Width += xW

        chkZona.Location = coord
        chkZona.Size = chkSize

        chkZona.Invalidate()
    End Sub


End Class
