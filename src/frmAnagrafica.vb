''' <summary>
''' Maintains records of the Anagrafica table. It fills a grid through a table adapter, loads a
''' chosen row into text boxes for editing, and builds INSERT, UPDATE or DELETE SQL strings that it
''' passes to myDB.sqlUpdateTable, refilling the grid afterwards. The Name of the owner form, read
''' at load, sets the behaviour: from frmCheckIn or frmEmployee a double-click hands the row back to
''' that form and closes, and from any other owner it loads the row for editing. Handlers share
''' state through fields: isModify chooses UPDATE over INSERT, currID keys the update and selID
''' holds the clicked or deleted row. setFormLayout switches between the grid view and the edit
''' view.
''' </summary>
Public Class frmAnagrafica
    ''' <summary>
    ''' Set True only when a double-click loads a row for editing, and reset by clearFields, so
    ''' after New, Delete or a save the next Save builds an INSERT.
    ''' </summary>
    Dim isModify As Boolean = False
    ''' <summary>
    ''' ID of the row loaded for editing, appended unquoted to the UPDATE's WHERE clause.
    ''' </summary>
    Dim currID As String
    ''' <summary>
    ''' Captured from Me.Owner.Name in Load, so the form must be shown with an owner or Load fails
    ''' on the null Owner.
    ''' </summary>
    Dim myOwner As String
    Dim selID As String = ""                                                ' selected Row ID

    ''' <summary>
    ''' Carries no Handles clause, so nothing in this class attaches it to a click.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmAnagrafica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With ClearBeforeFill set, each Fill replaces the table's rows instead of appending
        ' copies, which matters because Save refills after every write.
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        Me.AnagraficaTableAdapter.Fill(Me.HSEdbDataSet.Anagrafica)
        '
        myOwner = Me.Owner.Name
        '
        Me.btnSave.Text = frmMain.getLanguageText(47, 255)
        Me.btnList.Text = frmMain.getLanguageText(105, 255)
        Me.btnDelete.Text = frmMain.getLanguageText(106, 255)
        Me.btnNew.Text = frmMain.getLanguageText(107, 255)
        '
        Me.dgvAnagrafica.Columns("ID").Visible = False
        ' Each caption index is used for both the label and the matching grid column header, so
        ' the edit field and its column always show the same text.
        Me.lblTitle.Text = frmMain.getLanguageText(87, 255)
        Me.lblCognome.Text = frmMain.getLanguageText(92, 255)
        Me.dgvAnagrafica.Columns("Cognome").HeaderText = frmMain.getLanguageText(92, 255)
        Me.lblNome.Text = frmMain.getLanguageText(93, 255)
        Me.dgvAnagrafica.Columns("Nome").HeaderText = frmMain.getLanguageText(93, 255)
        Me.lblCodFisc.Text = frmMain.getLanguageText(94, 255)
        Me.dgvAnagrafica.Columns("CF").HeaderText = frmMain.getLanguageText(94, 255)
        Me.lblPartIva.Text = frmMain.getLanguageText(95, 255)
        Me.dgvAnagrafica.Columns("PIVA").HeaderText = frmMain.getLanguageText(95, 255)
        Me.lblIndirizzo.Text = frmMain.getLanguageText(96, 255)
        Me.dgvAnagrafica.Columns("Indirizzo").HeaderText = frmMain.getLanguageText(96, 255)
        Me.lblLocalita.Text = frmMain.getLanguageText(97, 255)
        Me.dgvAnagrafica.Columns("Localita").HeaderText = frmMain.getLanguageText(97, 255)
        Me.lblProvincia.Text = frmMain.getLanguageText(98, 255)
        Me.dgvAnagrafica.Columns("Provincia").HeaderText = frmMain.getLanguageText(98, 255)
        Me.lblCAP.Text = frmMain.getLanguageText(99, 255)
        Me.dgvAnagrafica.Columns("CAP").HeaderText = frmMain.getLanguageText(99, 255)
        Me.lblNazione.Text = frmMain.getLanguageText(100, 255)
        Me.dgvAnagrafica.Columns("Nazione").HeaderText = frmMain.getLanguageText(100, 255)
        Me.lblTelefono.Text = frmMain.getLanguageText(101, 255)
        Me.dgvAnagrafica.Columns("Telefono").HeaderText = frmMain.getLanguageText(101, 255)
        Me.lblFAX.Text = frmMain.getLanguageText(102, 255)
        Me.dgvAnagrafica.Columns("FAX").HeaderText = frmMain.getLanguageText(102, 255)
        Me.lblCellulare.Text = frmMain.getLanguageText(103, 255)
        Me.dgvAnagrafica.Columns("Cellulare").HeaderText = frmMain.getLanguageText(103, 255)
        Me.lblEmail.Text = frmMain.getLanguageText(104, 255)
        Me.dgvAnagrafica.Columns("Email").HeaderText = frmMain.getLanguageText(104, 255)
        '
        Call clearFields()
        '
        If myOwner = "frmCheckIn" Or myOwner = "frmEmployee" Then
            ' The two picker owners open straight on the grid so a row can be chosen; any other
            ' owner opens on the empty edit fields.
            Call setFormLayout(True, False)
        Else
            Call setFormLayout(False, False)
        End If
    End Sub

    ''' <summary>
    ''' Toggles between grid and edit view, and hides the ID column again each time the grid is
    ''' shown.
    ''' </summary>
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        If dgvAnagrafica.Visible = False Then
            Me.dgvAnagrafica.Columns("ID").Visible = False
            Call setFormLayout(True, False)
        Else
            Call setFormLayout(False, False)
        End If
    End Sub

    ''' <summary>
    ''' Records the selected row's ID in selID, or an empty string when the grid has no rows.
    ''' </summary>
    Private Sub dgvAnagrafica_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvAnagrafica.MouseClick
        Dim aRow As DataGridViewRow
        '
        If dgvAnagrafica.RowCount > 0 Then
            aRow = dgvAnagrafica.SelectedRows(0)
            selID = aRow.Cells("ID").Value.ToString
        Else
            selID = ""
        End If

    End Sub

    ''' <summary>
    ''' Double-click behaviour depends on myOwner: the picker owners receive the selected row and
    ''' the form closes, while any other owner gets the row copied into the edit fields.
    ''' </summary>
    Private Sub dgvAnagrafica_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvAnagrafica.MouseDoubleClick
        Dim aRow As DataGridViewRow
        '
        ' get the selectedRow (0)
        '
        If dgvAnagrafica.SelectedRows.Count = 0 Then Return             ' no selected Row
        aRow = dgvAnagrafica.SelectedRows(0)                            ' always copy the first Row
        '
        If e.Button = MouseButtons.Right Then                           ' for Right Mouse button ...
        Else
            ' The right button does nothing; a left double-click takes this branch.
            Select Case myOwner                                         ' Left/Double click on the selected Row
                Case "frmCheckIn"                                       ' button Check In
                    btnSave.Enabled = False                             ' don't allow MODIFY in Anagrafica
                    ' The caller receives the DataGridViewRow itself and reads its cells after
                    ' this form closes.
                    frmCheckIn.anaRow = aRow
                    Me.Close()
                Case "frmEmployee"                                      ' Button Assignment
                    btnSave.Enabled = False                             ' don't allow MODIFY in Anagrafica
                    frmEmployee.anaRow = aRow
                    Me.Close()
                Case Else
                    ' Kept so that a later Save can build WHERE ID=currID for this row.
                    currID = aRow.Cells("ID").Value.ToString
                    '
                    txtCognome.Text = aRow.Cells("Cognome").Value.ToString
                    txtCodFisc.Text = aRow.Cells("CF").Value.ToString
                    txtPartIva.Text = aRow.Cells("PIVA").Value.ToString
                    '
                    txtNome.Text = aRow.Cells("Nome").Value.ToString
                    txtIndirizzo.Text = aRow.Cells("Indirizzo").Value.ToString
                    txtLocalita.Text = aRow.Cells("Localita").Value.ToString
                    '
                    txtCAP.Text = aRow.Cells("CAP").Value.ToString
                    txtProvincia.Text = aRow.Cells("Provincia").Value.ToString
                    txtNazione.Text = aRow.Cells("Nazione").Value.ToString
                    '
                    txtTelefono.Text = aRow.Cells("Telefono").Value.ToString
                    txtFAX.Text = aRow.Cells("FAX").Value.ToString
                    txtCellulare.Text = aRow.Cells("Cellulare").Value.ToString
                    txtEmail.Text = aRow.Cells("Email").Value.ToString
                    '
                    Call setFormLayout(False, False)
                    '
                    isModify = True                                     ' set modification flag
            End Select
        End If
    End Sub

    ''' <summary>
    ''' clearFields sets isModify to False, so the next Save inserts a new record rather than
    ''' updating the last one edited.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Call clearFields()
        If dgvAnagrafica.Visible = True Then dgvAnagrafica.Visible = False
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Empties all thirteen edit boxes and drops the modify flag, returning the form to new-record
    ''' state.
    ''' </summary>
    Private Sub clearFields()
        txtCognome.Text = ""
        txtNome.Text = ""
        txtCodFisc.Text = ""                    ' Codice Fiscale
        txtPartIva.Text = ""                    ' PIVA
        txtIndirizzo.Text = ""
        txtLocalita.Text = ""
        txtCAP.Text = ""
        txtProvincia.Text = ""
        txtNazione.Text = ""
        txtTelefono.Text = ""
        txtCellulare.Text = ""
        txtEmail.Text = ""
        txtFAX.Text = ""
        isModify = False
    End Sub

    ''' <summary>
    ''' Asks for confirmation with the row's surname and name, then removes the row and deletes it
    ''' from the database by ID.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        '
        ' Prepare and run the SQL statement to Delete the selected row
        '
        Dim aRow As DataGridViewRow
        Dim sSql As String

        ' An empty grid has no row to delete, so the handler stops before reading SelectedRows.
        If dgvAnagrafica.RowCount = 0 Then Return                       ' no records to delete
        '
        aRow = dgvAnagrafica.SelectedRows(0)
        selID = aRow.Cells("ID").Value.ToString
        '
        If frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(16, 255) + vbCrLf + aRow.Cells("Cognome").Value.ToString + " " + aRow.Cells("Nome").Value.ToString, 2, 15, frmMain.getLanguageText(17, 255), Me, "", "", "") = MsgBoxResult.Yes Then
            '
            AnagraficaBindingSource.RemoveCurrent()
            '
            sSql = "DELETE * FROM Anagrafica WHERE ID = " + selID + ";"
            ' The binding source drops the grid row before the DELETE runs, so the grid is updated
            ' without a refill.
            Call myDB.sqlUpdateTable(sSql, Me, True)
            Call clearFields()
            selID = ""
        End If
    End Sub

    ''' <summary>
    ''' Doubles each apostrophe so a value can sit inside a quoted SQL literal; for example l'Aquila
    ''' becomes l''Aquila, and the database stores it as l'Aquila.
    ''' </summary>
    Private Function sqlText(ByVal sValue As String) As String
        Return Replace(sValue, "'", "''")
    End Function

    ''' <summary>
    ''' Builds UPDATE or INSERT text from the thirteen boxes according to isModify, asks for
    ''' confirmation, runs it, and refills the grid.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sSql As String
        Dim sMsg As String
        '
        If isModify = True Then
            sMsg = frmMain.getLanguageText(19, 255)
            ' Each value goes through sqlText and is wrapped in single quotes, giving for example
            ' Cognome='Rossi', Nome='Anna', and so on.
            sSql = "UPDATE Anagrafica SET Cognome='" + sqlText(Me.txtCognome.Text) + "', "
            sSql = sSql + "Nome='" + sqlText(Me.txtNome.Text) + "', "
            sSql = sSql + "CF='" + sqlText(Me.txtCodFisc.Text) + "', "           ' Codice Fiscale
            sSql = sSql + "PIVA='" + sqlText(Me.txtPartIva.Text) + "', "         ' Partita IVA
            sSql = sSql + "Indirizzo='" + sqlText(Me.txtIndirizzo.Text) + "', "
            sSql = sSql + "CAP='" + sqlText(Me.txtCAP.Text) + "', "
            sSql = sSql + "Localita='" + sqlText(Me.txtLocalita.Text) + "', "
            sSql = sSql + "Provincia='" + sqlText(Me.txtProvincia.Text) + "', "
            sSql = sSql + "Nazione='" + sqlText(Me.txtNazione.Text) + "', "
            sSql = sSql + "Telefono='" + sqlText(Me.txtTelefono.Text) + "', "
            sSql = sSql + "FAX='" + sqlText(Me.txtFAX.Text) + "', "
            sSql = sSql + "Cellulare='" + sqlText(Me.txtCellulare.Text) + "', "
            sSql = sSql + "Email='" + sqlText(Me.txtEmail.Text) + "' "
            ' currID is appended without quotes, so the ID column is compared as a number.
            sSql = sSql + "WHERE ID=" + currID + "; "
        Else
            sMsg = frmMain.getLanguageText(18, 255)
            ' The column list and the VALUES list must stay in the same order; note that CAP comes
            ' before Localita in both.
            sSql = "INSERT INTO Anagrafica (Cognome, Nome, CF, PIVA, Indirizzo, CAP, Localita, Provincia, Nazione, Telefono, FAX, Cellulare, Email) "
            sSql = sSql + "VALUES ('" + sqlText(Me.txtCognome.Text) + "', '"
            sSql = sSql + sqlText(Me.txtNome.Text) + "', '"
            sSql = sSql + sqlText(Me.txtCodFisc.Text) + "', '"              ' Codice Fiscale
            sSql = sSql + sqlText(Me.txtPartIva.Text) + "', '"              ' Partita IVA
            sSql = sSql + sqlText(Me.txtIndirizzo.Text) + "', '"
            sSql = sSql + sqlText(Me.txtCAP.Text) + "', '"
            sSql = sSql + sqlText(Me.txtLocalita.Text) + "', '"
            sSql = sSql + sqlText(Me.txtProvincia.Text) + "', '"
            sSql = sSql + sqlText(Me.txtNazione.Text) + "', '"
            sSql = sSql + sqlText(Me.txtTelefono.Text) + "', '"
            sSql = sSql + sqlText(Me.txtFAX.Text) + "', '"
            sSql = sSql + sqlText(Me.txtCellulare.Text) + "', '"
            sSql = sSql + sqlText(Me.txtEmail.Text) + "');"
        End If
        '
        If frmMsgBox.frmMsgBox_Load(sMsg + vbCrLf + Me.txtCognome.Text + " " + Me.txtNome.Text, 2, 11, frmMain.getLanguageText(17, 255), Me, "", "", "") = MsgBoxResult.Yes Then

            ' On failure an error box is shown and the grid is refilled, but the layout and the
            ' typed values stay, so the user can correct and save again; on success the grid is
            ' refilled and setFormLayout(True, True) shows it and clears the fields.
            If myDB.sqlUpdateTable(sSql, Me, True) = False Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "", "", "")
                AnagraficaTableAdapter.Fill(Me.HSEdbDataSet.Anagrafica)
                Return
            End If
            '
            AnagraficaTableAdapter.Fill(Me.HSEdbDataSet.Anagrafica)
            '
            setFormLayout(True, True)
        End If
    End Sub

    ''' <summary>
    ''' With the grid shown, Delete is enabled and Save disabled; in edit view the reverse holds.
    ''' For example, after a save (True, True) shows the grid, disables Save and clears the fields
    ''' and isModify.
    ''' </summary>
    Private Sub setFormLayout(ByVal bTableVisible As Boolean, Optional ByVal bClearFields As Boolean = False)
        Me.dgvAnagrafica.Visible = bTableVisible
        btnDelete.Enabled = bTableVisible
        btnSave.Enabled = Not bTableVisible
        '
        If bClearFields = True Then
            Call clearFields()
        End If
    End Sub

    Private Sub is_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodFisc.KeyPress, txtPartIva.KeyPress
        ' Uppercases each character typed into the CF and PIVA boxes, so typing a gives A; text
        ' that is pasted in raises no KeyPress and is left as it is.
        e.KeyChar = ChrW(Asc(UCase(Chr(AscW(e.KeyChar)))))
    End Sub

    Private Sub pbxMaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxMaximize.MouseLeave
        ' Hover images: the active picture is shown on enter and the inactive one is restored on
        ' leave.
        Me.pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
    End Sub

    Private Sub pbxMaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxMaximize.MouseEnter
        Me.pbxMaximize.BackgroundImage = My.Resources.maximizeActive
    End Sub

    Private Sub pbxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.Click
        ' Closes without saving; any unsaved edits in the text boxes are lost.
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter
        Me.pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave
        Me.pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

    Private Sub pbxMaximize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxMaximize.Click
        ' At minimum size the form grows to frmMain's size and centres on screen; at any other
        ' size, including one set by manual resizing, it shrinks back to minimum and centres on
        ' its parent.
        If Me.Size = Me.MinimumSize Then
            Me.Size = frmMain.Size
            Me.CenterToScreen()
        Else
            Me.Size = Me.MinimumSize
            Me.CenterToParent()
        End If
    End Sub
End Class
