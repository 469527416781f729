''' <summary>
''' Edits the name and usato flag of the rows in the Piani, AreeComuni, Accessi or AreeGhost table,
''' or adds a numbered range of rows to Camere for one chosen IDPiano, depending on the code passed
''' to defineType. defineType must be called before the form loads, because Load reads addType to
''' pick the tables and maxControls to size its loops, then calls defineType again to size the
''' window. Load puts one table row into each checkbox/textbox pair and leaves the form locked.
''' btnModify unlocks it through setControls. btnConfirm writes every pair back with its own SQL
''' statements, or inserts the rooms, and locks the form again.
''' </summary>
Public Class frmAggiungi
    ''' <summary>
    ''' Holds the binding source's current row while Load copies it into the controls.
    ''' </summary>
    Dim row As DataRowView                 'riga del dataset da leggere
    ''' <summary>
    ''' The three Collections are 1-based: item i holds chkUsed(i-1), txtDescr(i-1) and lblNum(i),
    ''' so index i matches the loops in Load, setControls and btnConfirm.
    ''' </summary>
    Dim chk As Collection = New Collection 'contiene le checkbox
    Dim txt As Collection = New Collection 'contiene le textbox
    Dim lbl As Collection = New Collection 'contiene le label
    Dim c As CheckBox                      'una singola checkbox
    Dim t As TextBox                       'una singola textbox
    Dim l As Label                         'una singola label

    Dim sSql As String                     'comando open sql
    ''' <summary>
    ''' Type code: 1 Piani, 2 AreeComuni, 3 Accessi, 4 room generation into Camere, 5 AreeGhost.
    ''' </summary>
    Dim addType As Integer                 'tipo di risorsa
    ''' <summary>
    ''' Set only by defineType, to 16 or 8; type 4 leaves it unchanged, so the per-row loops do
    ''' nothing on a fresh instance.
    ''' </summary>
    Dim maxControls As Integer             'numero di controlli attivi

    ''' <summary>
    ''' Clearing the selection raises cmbPiani_SelectedIndexChanged, which calls this again with
    ''' False and, for type 4, also disables btnConfirm.
    ''' </summary>
    Private Sub setSubControls(ByVal status As Boolean)
        If status = False Then
            cmbPiani.SelectedIndex = -1
        End If
        numFrom.Enabled = status
        numTo.Enabled = status
        txtPrefix.Enabled = status
    End Sub
    ''' <summary>
    ''' Sets addType and maxControls and shows either the row grid or the room panel.
    ''' </summary>
    Public Sub defineType(ByVal type As Integer)

        'adatta la dimensione della maschera in base 
        'alla configurazione selezionata

        Dim tmpPoint1 As Point = New Point
        Dim tmpPoint2 As Point = New Point
        addType = type
        If addType <> 4 Then
            pnlConfig.Visible = True
            pnlAddRooms.Visible = False
            If addType <> 3 Then
                'aggiunta Piani, Aree Comuni, Ghost
                maxControls = 16
                ' MaximumSize leaves room for all 16 rows; MinimumSize fits the 8 Accessi rows or
                ' the room panel.
                Me.Size = Me.MaximumSize
            Else
                'aggiunta Accessi
                maxControls = 8
                Me.Size = Me.MinimumSize
            End If
        Else
            'aggiunga stanze
            txtPrefix.Text = "S."
            numFrom.Value = 1
            numTo.Value = 2
            ' Builds the preview from the defaults: prefix "S.", 1 and 2 give "S.001 > S.002";
            ' Right keeps only the last three digits, so 1234 would show as 234.
            txtExample.Text = txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numFrom.Value.ToString, 3) + " > " + txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numTo.Value.ToString, 3)
            pnlConfig.Visible = False
            Me.Size = Me.MinimumSize
            pnlAddRooms.Visible = True
        End If

    End Sub

    Private Sub frmAggiungi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.AreeGhostTableAdapter.Fill(Me.HSEdbDataSet.AreeGhost)
        Me.AccessiTableAdapter.Fill(Me.HSEdbDataSet.Accessi)
        Me.AreeComuniTableAdapter.Fill(Me.HSEdbDataSet.AreeComuni)
        If addType <> 4 Then
            Me.PianiTableAdapter.Fill(Me.HSEdbDataSet.Piani)
        Else
            ' Room generation loads Piani through the FillUsed query instead of the full Fill.
            Me.PianiTableAdapter.FillUsed(Me.HSEdbDataSet.Piani)
        End If

        'carica le risorse delle traduzioni
        lblTitle.Text = frmMain.getLanguageText(43, 255)
        ' The subtitle text is picked at offset 38 + addType, except type 5, which uses its own
        ' text entry.
        If addType <> 5 Then
            lblSubtitle.Text = "< " + frmMain.getLanguageText(38 + addType, 255) + " >"
        Else
            lblSubtitle.Text = "< " + frmMain.getLanguageText(238, 255) + " >"
        End If
        btnConfirm.Text = frmMain.getLanguageText(47, 255)
        btnModify.Text = frmMain.getLanguageText(46, 255)
        Label3.Text = frmMain.getLanguageText(44, 255)
        Label4.Text = frmMain.getLanguageText(45, 255)
        lblRoomGen.Text = frmMain.getLanguageText(53, 255)
        lblExample.Text = frmMain.getLanguageText(52, 255)
        lblFromNr.Text = frmMain.getLanguageText(50, 255)
        lblToNr.Text = frmMain.getLanguageText(51, 255)
        lblSelezionaP.Text = frmMain.getLanguageText(48, 255)
        lblPrefix.Text = frmMain.getLanguageText(49, 255)

        'inizilizzazione delle checkbox
        'inseriamo i/le checkbox e textbox nelle liste
        'aiutano molto nella gestione del codice in maniera collettiva
        If addType <> 4 Then
            ' Clearing first keeps a reload from adding the same controls twice. Rows 1-8 are
            ' always added and rows 9-16 only when the type is not 3, matching maxControls.
            lbl.Clear()
            lbl.Add(lblNum1)
            lbl.Add(lblNum2)
            lbl.Add(lblNum3)
            lbl.Add(lblNum4)
            lbl.Add(lblNum5)
            lbl.Add(lblNum6)
            lbl.Add(lblNum7)
            lbl.Add(lblNum8)
            If addType <> 3 Then
                lbl.Add(lblNum9)
                lbl.Add(lblNum10)
                lbl.Add(lblNum11)
                lbl.Add(lblNum12)
                lbl.Add(lblNum13)
                lbl.Add(lblNum14)
                lbl.Add(lblNum15)
                lbl.Add(lblNum16)
            End If

            txt.Clear()
            txt.Add(txtDescr0)
            txt.Add(txtDescr1)
            txt.Add(txtDescr2)
            txt.Add(txtDescr3)
            txt.Add(txtDescr4)
            txt.Add(txtDescr5)
            txt.Add(txtDescr6)
            txt.Add(txtDescr7)
            If addType <> 3 Then
                txt.Add(txtDescr8)
                txt.Add(txtDescr9)
                txt.Add(txtDescr10)
                txt.Add(txtDescr11)
                txt.Add(txtDescr12)
                txt.Add(txtDescr13)
                txt.Add(txtDescr14)
                txt.Add(txtDescr15)
            End If

            chk.Clear()
            chk.Add(chkUsed0)
            chk.Add(chkUsed1)
            chk.Add(chkUsed2)
            chk.Add(chkUsed3)
            chk.Add(chkUsed4)
            chk.Add(chkUsed5)
            chk.Add(chkUsed6)
            chk.Add(chkUsed7)
            If addType <> 3 Then
                chk.Add(chkUsed8)
                chk.Add(chkUsed9)
                chk.Add(chkUsed10)
                chk.Add(chkUsed11)
                chk.Add(chkUsed12)
                chk.Add(chkUsed13)
                chk.Add(chkUsed14)
                chk.Add(chkUsed15)
            End If

            '------------------------
            'carichiamo i dati dalla tabella
            '------------------------
            Me.PianiBindingSource.MoveFirst()
            ' Row order in the binding source decides which pair each record fills, and btnConfirm
            ' writes pair i back to a key derived from i, so this order must match those keys.
            Me.AreeComuniBindingSource.MoveFirst()
            Me.AccessiBindingSource.MoveFirst()
            Me.AreeGhostBindingSource.MoveFirst()
            For i As Integer = 1 To maxControls
                'verifichiamo il tipo per impostare la varaibile row
                'nella riga corretta del dataset
                If addType = 1 Then
                    row = CType(Me.PianiBindingSource.Current, DataRowView)
                ElseIf addType = 2 Then
                    row = CType(Me.AreeComuniBindingSource.Current, DataRowView)
                ElseIf addType = 3 Then
                    row = CType(Me.AccessiBindingSource.Current, DataRowView)
                ElseIf addType = 5 Then
                    row = CType(Me.AreeGhostBindingSource.Current, DataRowView)
                End If
                'estraiamo i dati
                c = chk(i)
                t = txt(i)
                c.Checked = CBool(row("usato"))
                t.Text = (row("nome")).ToString
                'passiamo al prossimo record
                If addType = 1 Then
                    Me.PianiBindingSource.MoveNext()
                ElseIf addType = 2 Then
                    Me.AreeComuniBindingSource.MoveNext()
                ElseIf addType = 3 Then
                    Me.AccessiBindingSource.MoveNext()
                ElseIf addType = 5 Then
                    Me.AreeGhostBindingSource.MoveNext()
                End If
            Next i
        End If

        'disabilitiamo controlli non utilizzati
        setControls(False)
        setSubControls(False)

        'setta il titolo
        defineType(addType)

        'se il tipo di dato da gestire è l'accesso allora bisogna 
        'nascondere le opzioni aggiuntive
        If addType = 3 Then
            ' For Accessi it hides chkUsed8-10, txtDescr8-10 and lblNum9-11. Find searches nested
            ' containers, and First throws if a name is missing.
            Dim i As Integer = 8
            Do
                Me.Controls.Find("chkUsed" + i.ToString, True).First.Visible = False
                Me.Controls.Find("txtDescr" + i.ToString, True).First.Visible = False
                Me.Controls.Find("lblNum" + (i + 1).ToString, True).First.Visible = False
                i += 1
            Loop Until i > 10
        End If
    End Sub

    ''' <summary>
    ''' btnModify always takes the opposite state of btnConfirm, so only one of them is usable at a
    ''' time.
    ''' </summary>
    Private Sub setControls(ByVal status As Boolean)
        btnConfirm.Enabled = status
        btnModify.Enabled = Not status
        cmbPiani.Enabled = status
        txtExample.Enabled = status

        'definiamo il colore in fase di attivazione
        Dim backColor As Color
        If status = True Then
            backColor = Color.FromArgb(64, 0, 64)
            txtExample.ForeColor = Color.MediumPurple
        Else
            backColor = Color.FromArgb(32, 32, 32)
            txtExample.ForeColor = Color.Black
        End If
        txtExample.Invalidate()
        ' Labels stay enabled in both states. Rows above 8 are only reached when maxControls is
        ' 16, which undoes any hiding left for the Accessi layout.
        For i As Integer = 1 To maxControls
            c = chk(i)
            c.Enabled = status
            t = txt(i)
            t.Enabled = status
            t.BackColor = backColor
            l = lbl(i)
            l.Enabled = True
            If i > 8 Then
                t.Visible = True
                c.Visible = True
                l.Visible = True
            End If

        Next i
        txtPrefix.BackColor = backColor
        txtExample.BackColor = backColor
        numFrom.BackColor = backColor
        numTo.BackColor = backColor

    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        setControls(True)
        ' A room range cannot be confirmed until a floor is picked; cmbPiani_SelectedIndexChanged
        ' re-enables the button.
        If addType = 4 And cmbPiani.SelectedIndex = -1 Then
            btnConfirm.Enabled = False
        End If

    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Dim conn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim r As OleDb.OleDbDataReader

        ' Both strings live outside the loop, so they keep their value between passes. sSqlGLOBATO
        ' is only assigned for types 2 and 5. sSqlDelUPDATE is only assigned for type 1 and is
        ' reset there on every pass.
        Dim sSqlDelUPDATE As String = ""
        Dim sSqlGLOBATO As String = ""
        Dim id As Integer
        Dim ultimoNumero As Integer
        Dim codice As String
        Dim nomeStanza As String

        If addType <> 4 Then
            'implementiamo la modifica
            For i As Integer = 1 To maxControls
                ' Pair i maps to numPiano i-1 for Piani and to key i for AreeComuni, Accessi and
                ' AreeGhost. In AreeTotali, common areas use IDbitmap i-1 (0-15) and ghost areas
                ' use i+15, so ghost pair 1 lands on 16. Checked.ToString writes True/False
                ' literals, and single quotes in names are doubled.
                c = chk(i)
                t = txt(i)

                'in base al tipo modifichiamo la riga interessata
                'nella medesima tabella
                If addType = 1 Then
                    'PIANI
                    sSql = "UPDATE Piani SET Piani.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "Piani.usato = " + c.Checked.ToString + _
                           " WHERE numPiano = " + CStr(i - 1) + ";"

                    'disattivazione piano
                    'aggiorniamo lo stato delle stanze deselezionate 
                    If c.Checked = False Then
                        ' Unchecking a floor deletes all Camere rows on it, using the same 0-based
                        ' key i-1.
                        sSqlDelUPDATE = "DELETE * FROM(Camere) WHERE ((Camere.[IDPiano])= " + CStr(i - 1) + ");"

                    Else
                        sSqlDelUPDATE = ""
                    End If

                ElseIf addType = 2 Then
                    'AREEcomuni
                    sSql = "UPDATE AreeComuni SET AreeComuni.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "AreeComuni.usato = " + c.Checked.ToString + _
                           " WHERE IDAreaCom = " + CStr(i) + ";"

                    'agggiorniamo anche su areeTotali
                    sSqlGLOBATO = "UPDATE AreeTotali SET AreeTotali.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "AreeTotali.usato = " + c.Checked.ToString + _
                           " WHERE IDbitmap = " + CStr(i - 1) + ";"
                ElseIf addType = 3 Then
                    'Accessi
                    sSql = "UPDATE Accessi SET Accessi.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "Accessi.usato = " + c.Checked.ToString + _
                           " WHERE IDAccScalare = " + CStr(i) + ";"
                ElseIf addType = 5 Then
                    'Area GHOST
                    sSql = "UPDATE AreeGhost SET AreeGhost.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "AreeGhost.usato = " + c.Checked.ToString + _
                           " WHERE IDAreaCom = " + CStr(i) + ";"

                    'agggiorniamo anche su areeTotali
                    sSqlGLOBATO = "UPDATE AreeTotali SET AreeTotali.nome = '" + t.Text.Replace("'", "''") + "'" + ", " + _
                           "AreeTotali.usato = " + c.Checked.ToString + _
                           " WHERE IDbitmap = " + CStr(i + 15) + ";"
                End If

                'invochiamo la funzione di update
                If Not myDB.sqlUpdateTable(sSql, Me, True) Then
                    frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255), 1, 0, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                End If
                If sSqlGLOBATO <> "" Then
                    If Not myDB.sqlUpdateTable(sSqlGLOBATO, Me, True) Then
                        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255), 1, 0, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                    End If
                End If
                If sSqlDelUPDATE <> "" Then
                    If Not myDB.sqlUpdateTable(sSqlDelUPDATE, Me, False) Then
                        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255), 1, 0, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                    End If
                End If
            Next
            ' The plant configuration is reloaded once, after every row has been written.
            frmMain.loadPlantConfig()

            If addType = 1 Then
                ' One operation is logged per save, chosen by type.
                myDB.sqlAddOperation(frmMain.operation.iCHANGEFLOOR, "---", Me)
            ElseIf addType = 2 Then
                myDB.sqlAddOperation(frmMain.operation.iCHANGEAREA, "---", Me)
            ElseIf addType = 3 Then
                myDB.sqlAddOperation(frmMain.operation.iCHANGEACCESS, "---", Me)
            ElseIf addType = 5 Then
                myDB.sqlAddOperation(frmMain.operation.iCHANGEGHOST, "---", Me)
            End If
        Else
            'in questo caso vogliamo aggiungere stanze
            sSql = "SELECT * FROM Camere WHERE IDPiano = " + CStr(cmbPiani.SelectedValue) + " ORDER BY IDStanza DESC"
            r = myDB.sqlGetRow(sSql, Me, conn)
            ' The operation is logged here, before the range checks below run.
            myDB.sqlAddOperation(frmMain.operation.iCHANGEROOM, "Piano : " + cmbPiani.Text, Me)

            ' On an empty floor, id and ultimoNumero stay 0, so IDs start at 0 and any range
            ' starting at 1 or more passes. Integer.Parse throws if the last three characters of
            ' the name are not digits.
            If r IsNot Nothing AndAlso r.HasRows Then
                id = CInt(r("IDStanza") + 1) 'new ID
                ultimoNumero = Integer.Parse(Microsoft.VisualBasic.Right(CStr(r("nome")), 3))
            End If
            ' The values are read before Close because the reader depends on conn.
            conn.Close()
            ' This is the index of the last new room. Example: last room IDStanza 9 named "S.010",
            ' from 11 to 14 gives id 10, ultimoNumero 10 and nRooms 13.
            Dim nRooms As Integer = (numTo.Value - numFrom.Value) + id

            'controlliamo le impostazioni
            If nRooms > 128 Or nRooms < id Or numTo.Value <= ultimoNumero Or numFrom.Value <= ultimoNumero Then
                ' The range is rejected if the last ID would exceed 128, if numTo is below numFrom
                ' (then nRooms < id), or if either bound is not above the last existing number. In
                ' the example above, a range from 10 to 14 fails because 10 <= 10.
                Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(207, 255), 1, 11, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
                Exit Sub
            Else
                ' nRooms is reused from here as the running IDStanza, starting at id.
                nRooms = id
            End If

            ' Names follow the chosen numbers, while IDs follow on consecutively from the last
            ' existing ID, so the two can differ.
            For i As Integer = numFrom.Value To numTo.Value
                nomeStanza = txtPrefix.Text + Microsoft.VisualBasic.Right("000" + CStr(i), 3)
                ' Example: floor 3 and ID 10 give "0" + "3" + Right("000A", 2) = "030A".
                codice = "0" + Hex(cmbPiani.SelectedValue) + Microsoft.VisualBasic.Right("000" + Hex(nRooms), 2)

                sSql = "INSERT INTO Camere (IDStanza, IDPiano, nome, libera, progCLI, stato, codStanza) "
                sSql += "VALUES (" + CStr(nRooms) + ", " + CStr(cmbPiani.SelectedValue) + ", '"
                sSql += nomeStanza.Replace("'", "''") + "', true, 0, '" + nomeStanza.Replace("'", "''") + "', '" + codice + "');"

                ' The ID is advanced before the insert runs. A failed insert stops the loop, and
                ' rooms already inserted remain.
                nRooms += 1
                If Not myDB.sqlUpdateTable(sSql, Me, True) Then
                    frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(108, 255), 1, 0, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
                    Exit For
                End If
            Next i
        End If

        ' The form is locked again after a save. A rejected range exits earlier and stays
        ' editable.
        setControls(False)
    End Sub

    ''' <summary>
    ''' Any selection enables the prefix and range inputs and the confirm button. Clearing the
    ''' selection blocks confirm only for room generation.
    ''' </summary>
    Private Sub cmbPiani_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPiani.SelectedIndexChanged
        If cmbPiani.SelectedIndex <> -1 Then
            setSubControls(True)
            btnConfirm.Enabled = True
        Else
            setSubControls(False)
            If addType = 4 Then
                btnConfirm.Enabled = False
            End If
        End If

    End Sub

    Private Sub txtPrefix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrefix.TextChanged
        ' The preview rebuilds with the same formatting as defineType.
        txtExample.Text = txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numFrom.Value.ToString, 3) + " > " + txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numTo.Value.ToString, 3)
    End Sub

    Private Sub num_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numFrom.ValueChanged, numTo.ValueChanged
        txtExample.Text = txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numFrom.Value.ToString, 3) + " > " + txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numTo.Value.ToString, 3)
    End Sub

    ''' <summary>
    ''' Also runs on KeyUp, so typing in either box refreshes the preview, not only ValueChanged.
    ''' </summary>
    Private Sub num_KeyUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numFrom.KeyUp, numTo.KeyUp
        txtExample.Text = txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numFrom.Value.ToString, 3) + " > " + txtPrefix.Text + Microsoft.VisualBasic.Right("000" + numTo.Value.ToString, 3)
    End Sub

    Private Sub pbxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter
        ' The close image swaps on hover and back on leave.
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

End Class
