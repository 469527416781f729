' Shows logged operations from the local database in a grid, lets the user narrow them to one
' operation type, and exports the shown rows to a pipe-separated text file. On load, the filter
' combo is filled from the IDOPs table with entries like "03 - name". The grid is then bound
' through OperazioniBindingSource, and its headers follow frmMain's current language. Choosing a
' combo entry sets a filter on that binding source. The export walks the same binding source, so
' the file holds only the rows the filter leaves.
Imports System.Data.OleDb
Public Class frmReport
    ''' <summary>
    ''' Language index read from frmMain, used as the suffix 1 to 3 that picks the per-language
    ''' columns nomeL and OpTxtL.
    ''' </summary>
    Dim iLang As Integer
    Dim sSql As String

    Private Sub frmreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cDati As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\" & "resources\HSEdb.mdb';" 'variabile contenete la stringa di connessione con parametri: provider e percorso database 
        cDati = cDati & "Jet OLEDB:Database Password='<db-password>';"      'aggiungamo la password del database
        Dim oCon As New OleDbConnection(cDati)                        'oggetto connessione al database
        Dim oCmd As New OleDbCommand()
        Dim oRis As OleDbDataReader

        iLang = frmMain.getLanguage()

        btnEsporta.Text = frmMain.getLanguageText(247, 255)
        btnFilter.Text = frmMain.getLanguageText(210, 255)
        btnFilter.ForeColor = Color.Lime
        cmbFilter.Items.Clear()
        ' Entry 0 means all operations; its "00" prefix is never parsed, because index 0 removes
        ' the filter instead.
        cmbFilter.Items.Add("00 - " & frmMain.getLanguageText(209, 255))

        Try

            oCon.Open()

            oCmd.Connection = oCon
            oCmd.CommandText = "SELECT * FROM IDOPs ORDER BY IDOp;"
            oRis = oCmd.ExecuteReader()
            If oRis.HasRows Then
                While oRis.Read()
                    ' The ID is padded to two digits, e.g. IDOp 7 gives "07 - ...", so the filter
                    ' handler can read back the first two characters; an ID above 99 keeps only
                    ' its last two digits.
                    cmbFilter.Items.Add(Strings.Right("00" & oRis("IDOp").ToString, 2) + " - " + oRis("nomeL" & Trim(iLang)))
                End While
            End If

            oCon.Close()

            ' Setting index 0 raises SelectedIndexChanged, which removes any filter on the binding
            ' source.
            cmbFilter.SelectedIndex = 0

        Catch msgEx As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & msgEx.Message, 1, 1, frmMain.getLanguageText(17, 255), Me, "OK", "", "")

        Finally

            ' Runs whether or not the combo query failed, so the grid is filled and its headers
            ' set in both cases.
            oCon.Close()
            OperazioniTableAdapter.Fill(Me.HSEdbDataSet.Operazioni)
            lblTitle.Text = frmMain.getLanguageText(197, 255)
            lblSubtitle.Text = ""
            btnFilter.Enabled = True
            dgwOps.Columns("Timestamp").HeaderText = frmMain.getLanguageText(55, 255)
            dgwOps.Columns("User").HeaderText = frmMain.getLanguageText(56, 255)
            dgwOps.Columns("CardID").HeaderText = frmMain.getLanguageText(57, 255)
            dgwOps.Columns("Note").HeaderText = frmMain.getLanguageText(58, 255)
            ' Only the operation-text column matching iLang stays visible; if iLang is outside 1
            ' to 3, all three are hidden.
            For i As Integer = 1 To 3

                If i = iLang Then
                    dgwOps.Columns("OpTxtL" & i).HeaderText = frmMain.getLanguageText(59, 255)
                    dgwOps.Columns("OpTxtL" & i).Visible = True
                Else
                    dgwOps.Columns("OpTxtL" & i).Visible = False
                End If

            Next


        End Try

    End Sub

    Private Sub pbxMaximize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMaximize.MouseLeave
        pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
    End Sub
    Private Sub pbxMaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMaximize.MouseEnter
        pbxMaximize.BackgroundImage = My.Resources.maximizeActive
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

    Private Sub pbxMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMaximize.Click
        ' Any size other than exactly the minimum counts as enlarged and shrinks back; only the
        ' minimum size grows to the main form's size.
        If Me.Size = Me.MinimumSize Then
            Me.Size = frmMain.Size
            Me.CenterToScreen()
        Else
            Me.Size = Me.MinimumSize
            Me.CenterToParent()
        End If
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        ' The combo's Enabled state doubles as the filter-mode flag, shown by a red button;
        ' turning it off resets to entry 0 and so drops the filter.
        If Not cmbFilter.Enabled Then
            cmbFilter.Enabled = True
            btnFilter.ForeColor = Color.Red
        Else
            btnFilter.ForeColor = Color.Lime
            cmbFilter.Enabled = False
            cmbFilter.SelectedIndex = 0
        End If
    End Sub

    Private Sub cmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFilter.SelectedIndexChanged
        If cmbFilter.SelectedIndex <= 0 Then
            OperazioniBindingSource.RemoveFilter()
        Else
            ' Parses the two-digit prefix, e.g. "07 - ..." gives the filter "operation = 7".
            OperazioniBindingSource.Filter = "operation = " & Int32.Parse(Strings.Left(cmbFilter.SelectedItem, 2))
        End If
        OperazioniBindingSource.ResumeBinding()
    End Sub

    Private Sub btnEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsporta.Click
        Dim nrRecord As Integer
        Dim nrFile As Integer
        Dim i As Integer
        Dim sPath As String
        Dim sFile As String

        Try
            nrRecord = OperazioniBindingSource.Count

            If nrRecord = 0 Then
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(248, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
                Exit Sub
            Else
                nrFile = FreeFile()
                sPath = My.Application.Info.DirectoryPath & "\"
                ' The name is "export" plus year, two-digit month and day, a dash, then two-digit
                ' hour, minute and second.
                sFile = "export" & Now.Year.ToString & Format(Now.Month, "00") & Format(Now.Day, "00") & "-" & Format(Now.Hour, "00") & Format(Now.Minute, "00") & Format(Now.Second, "00") & ".txt"
                ' Names have one-second resolution, so an export repeated within the same second
                ' deletes and rewrites the earlier file.
                If Dir(sPath & sFile) <> "" Then Kill(sPath & sFile)
                FileOpen(nrFile, sPath & sFile, OpenMode.Output)
                Print(nrFile, "[START]----------------------------------------------------------------------------------" & vbCrLf)
                ' Rows come from the binding source, so the file follows the grid's current filter
                ' and order.
                For i = 0 To nrRecord - 1
                    Print(nrFile, addTxtRow(OperazioniBindingSource.Item(i)))
                Next
                Print(nrFile, "[END]------------------------------------------------------------------------------------" & vbCrLf)
                FileClose(nrFile)

                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(249, 255) & " " & sPath & " " & frmMain.getLanguageText(250, 255) & " " & sFile & ")", 1, 11, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
            End If

        Catch errEx As Exception

            ' nrFile is nonzero only once FreeFile has run, so a file number is closed only if one
            ' was obtained.
            If nrFile <> 0 Then FileClose(nrFile)
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(211, 255) & " " & errEx.ToString, 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")

        End Try

    End Sub


    ''' <summary>
    ''' Builds one export line from a DataRowView: seven fields joined by "|" and ending in CR LF.
    ''' The operation text comes from the column for frmMain's current language. Values are written
    ''' unchanged, so a "|" or line break inside a note would split the line's fields.
    ''' </summary>
    Function addTxtRow(ByVal nr) As String
        Dim sTmp As String = ""
        Dim objDRV As DataRowView
        objDRV = nr

        sTmp = sTmp & objDRV("ID").ToString & "|"
        sTmp = sTmp & objDRV("OpTxtL" & frmMain.getLanguage).ToString & "|"
        sTmp = sTmp & objDRV("timestamp").ToString & "|"
        sTmp = sTmp & objDRV("user").ToString & "|"
        sTmp = sTmp & objDRV("cardID").ToString & "|"
        sTmp = sTmp & objDRV("note").ToString & "|"
        sTmp = sTmp & objDRV("livAbil").ToString
        sTmp = sTmp & vbCrLf

        Return sTmp

    End Function

End Class
