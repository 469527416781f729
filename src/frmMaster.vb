''' <summary>
''' A form that shows and edits a card's master settings and unlocks editing only once a license is
''' active. Load fills the lookup tables and localized captions, then calls loadData. loadData
''' copies datiM into the controls when masterWords(34) is "New" or "Same". OK first checks that the
''' card read matches prgALB.newSerialNr, then packs the controls back into masterWords(3) to
''' masterWords(7) as 8-character hex strings and writes the rolling code. The public fields
''' licCode, licAvail and masterWords are shared state that loadData and the button handlers read.
''' </summary>
Public Class frmMaster

#Region "definizioni varibili ed enumerativi"

    ''' <summary>
    ''' Card data last passed to loadData(dati); the parameterless loadData reads it again on every
    ''' refresh.
    ''' </summary>
    Dim datiM As CardInterface.CardData
    Dim bVisible As Boolean = True
    Public licCode As Integer               'codice licenza
    Public licAvail As Integer              'numero licenze disponibili
    ''' <summary>
    ''' Holds 36 entries, indexes 0 to 35; entry 34 selects the load and write mode, and entries 3
    ''' to 7 are rewritten by updateMasterWords.
    ''' </summary>
    Public masterWords(35) As String        'words
    Public bReload As Boolean = False

    ''' <summary>
    ''' Reports the bVisible flag, which the exit button sets to False just before the form closes.
    ''' </summary>
    Public Property showForm() As Boolean
        Get
            Return bVisible
        End Get
        Set(value As Boolean)
            bVisible = value
        End Set
    End Property


#End Region

#Region "funzioni del form"

    ''' <summary>
    ''' Turning controls off also clears them: numeric fields drop to their Minimum, combos lose
    ''' their selection and the lights checkbox is unchecked, so a locked form never shows stale
    ''' card values.
    ''' </summary>
    Private Sub setMasterControls(status As Boolean)
        Me.btnOK.Enabled = status
        Me.btnReload.Enabled = status
        Me.lblAccessoM.Enabled = status
        Me.lblAreaM.Enabled = status
        Me.lblStanzaM.Enabled = status
        Me.lblSerraturaM.Enabled = status
        Me.lblLuceCameraM.Enabled = status
        Me.lblClimaOffM.Enabled = status
        Me.lblCortesiaM.Enabled = status
        Me.lblProssimoClienteM.Enabled = status
        Me.numProssimoClienteM.Enabled = status
        Me.numClimaOffM.Enabled = status
        Me.numSerraturaM.Enabled = status
        Me.numCortesiaM.Enabled = status
        Me.numLuceCameraM.Enabled = status
        If Me.numClimaOffM.Enabled = False Then Me.numClimaOffM.Value = Me.numClimaOffM.Minimum
        If Me.numSerraturaM.Enabled = False Then Me.numSerraturaM.Value = Me.numSerraturaM.Minimum
        If Me.numCortesiaM.Enabled = False Then Me.numCortesiaM.Value = Me.numCortesiaM.Minimum
        If Me.numLuceCameraM.Enabled = False Then Me.numLuceCameraM.Value = Me.numLuceCameraM.Minimum
        If Me.numProssimoClienteM.Enabled = False Then Me.numProssimoClienteM.Value = Me.numProssimoClienteM.Minimum
        Me.chkLuciOnM.Enabled = status
        Me.chkLuciOnM.Checked = status
        Me.cmbAccessoM.Enabled = status
        Me.cmbAreaM.Enabled = status
        Me.cmbStanzaM.Enabled = status
        If Me.cmbAccessoM.Enabled = False Then Me.cmbAccessoM.SelectedIndex = -1
        If Me.cmbAreaM.Enabled = False Then Me.cmbAreaM.SelectedIndex = -1
        If Me.cmbStanzaM.Enabled = False Then Me.cmbStanzaM.SelectedIndex = -1
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        bVisible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The tables are filled before loadData runs so that the combo boxes already hold rows to
    ''' match against.
    ''' </summary>
    Private Sub frmMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AreeTotaliTableAdapter.Fill(Me.HSEdbDataSet.AreeTotali)
        Me.AreeGhostTableAdapter.Fill(Me.HSEdbDataSet.AreeGhost)
        Me.lblCortesiaM.Text = frmMain.getLanguageText(132, 255)
        Me.lblSerraturaM.Text = frmMain.getLanguageText(133, 255)
        Me.chkLuciOnM.Text = frmMain.getLanguageText(134, 255)
        Me.lblClimaOffM.Text = frmMain.getLanguageText(135, 255)
        Me.lblLuceCameraM.Text = frmMain.getLanguageText(136, 255)
        Me.btnExit.Text = frmMain.getLanguageText(32, 255)
        Me.btnOK.Text = frmMain.getLanguageText(91, 255)
        Me.btnReload.Text = frmMain.getLanguageText(131, 255)
        Me.lblTitle.Text = frmMain.getLanguageText(120, 255)
        Me.lblActive.Text = frmMain.getLanguageText(124, 255)
        Me.btnActivate.Text = frmMain.getLanguageText(121, 255)
        Me.lblAvailable.Text = frmMain.getLanguageText(122, 255)
        Me.lblCodice.Text = frmMain.getLanguageText(123, 255)
        Me.lblStanzaM.Text = frmMain.getLanguageText(130, 255)
        Me.lblAreaM.Text = frmMain.getLanguageText(128, 255)
        Me.lblAccessoM.Text = frmMain.getLanguageText(129, 255)
        Me.lblProssimoClienteM.Text = frmMain.getLanguageText(125, 255)
        Me.Label1.Text = frmMain.getLanguageText(126, 255)
        Me.Label2.Text = frmMain.getLanguageText(127, 255)
        Me.CamereTableAdapter.Fill(Me.HSEdbDataSet.Camere)
        Me.AccessiTableAdapter.Fill(Me.HSEdbDataSet.Accessi)
        Me.AreeComuniTableAdapter.Fill(Me.HSEdbDataSet.AreeComuni)
        loadData()
    End Sub

    ''' <summary>
    ''' Stores new card data and refreshes the screen from it.
    ''' </summary>
    Public Sub loadData(dati As Object)
        datiM = dati
        loadData()
    End Sub

    Public Sub loadData()

        Me.lblActive.Visible = licAvail = 0
        Me.btnActivate.Enabled = licCode <> 0
        Me.btnReload.Enabled = licCode = 0

        ' Editing is allowed only when licAvail is zero.
        setMasterControls(licAvail = 0)

        'carica i dati sullo schermo
        Try
            ' Any other value in masterWords(34) leaves the controls as setMasterControls left
            ' them.
            If masterWords(34) = "New" Or masterWords(34) = "Same" Then
                If datiM.flag And 128 Then     'questo bit dovrà chiudere le info di auto-verifica della tessera 0=verificata,1=verificare

                    Me.numProssimoClienteM.Value = datiM.codCliente
                    Me.numClimaOffM.Value = datiM.tmrOffClima
                    Me.numLuceCameraM.Value = datiM.tmrLuceCamera
                    ' The card keeps the lock time at ten times the displayed value, and
                    ' updateMasterWords multiplies by 10 again; for example, a stored 50 shows as
                    ' 5.
                    Me.numSerraturaM.Value = datiM.tmrSerratura / 10
                    Me.numCortesiaM.Value = datiM.tmrCortesia
                    Me.chkLuciOnM.Checked = datiM.flag And 16
                    Dim aree As Integer = datiM.areaIdx


                    ' The card index is zero-based while the access table keys start at 1;
                    ' updateMasterWords subtracts 1 again, so stored 2 selects key 3.
                    Dim accessi As Integer = datiM.payIdx + 1
                    ' A codStanza that is not valid hex throws here, which skips the combo
                    ' matching and shows the error message from Catch.
                    Dim codStanza As UInt16 = UInt16.Parse(datiM.codStanza, Globalization.NumberStyles.AllowHexSpecifier)
                    Dim dr As System.Data.DataRowView

                    'accesso a pagamento
                    Me.cmbAccessoM.SelectedIndex = -1
                    Dim x As Integer
                    ' Each combo search selects the first row whose key matches and leaves -1 when
                    ' none does. Accesses match column 0, areas match column 3 and rooms match the
                    ' codStanza column.
                    For x = 0 To Me.cmbAccessoM.Items.Count - 1
                        dr = Me.cmbAccessoM.Items(x)
                        If Integer.Parse(dr(0)) = accessi Then
                            Me.cmbAccessoM.SelectedIndex = x
                            Exit For
                        End If
                    Next
                    'area comune
                    Me.cmbAreaM.SelectedIndex = -1
                    For x = 0 To Me.cmbAreaM.Items.Count - 1
                        dr = Me.cmbAreaM.Items(x)
                        If Integer.Parse(dr(3)) = aree Then
                            Me.cmbAreaM.SelectedIndex = x
                            Exit For
                        End If
                    Next
                    'prima camera
                    Me.cmbStanzaM.SelectedIndex = -1
                    For x = 0 To Me.cmbStanzaM.Items.Count - 1
                        dr = Me.cmbStanzaM.Items(x)
                        If dr("codStanza") = datiM.codStanza Then
                            Me.cmbStanzaM.SelectedIndex = x
                            Exit For
                        End If
                    Next

                Else        'dati da caricare in automatico
                    Me.cmbAccessoM.SelectedIndex = -1
                    Me.cmbAreaM.SelectedIndex = -1
                    Me.cmbStanzaM.SelectedIndex = -1
                    Me.numClimaOffM.Value = 0
                    Me.numCortesiaM.Value = 0
                    Me.numLuceCameraM.Value = 0
                    Me.numSerraturaM.Value = 0
                    Me.numProssimoClienteM.Value = 0
                End If
            End If
        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(208, 255), 1, 11, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
        Finally
            ' The Finally block runs on success and after an error. It sets the status image and
            ' license labels and re-enables the form that OK or Reload disabled.
            If Me.btnActivate.Visible Then Me.pboxStatus.BackgroundImage = My.Resources.encrypted9 Else Me.pboxStatus.BackgroundImage = My.Resources.decrypted9
            Me.btnOK.Enabled = licAvail = 0
            Me.lblNumAvail.Text = licAvail
            Me.lblLicenseD.Text = licCode
            ' Pads the hex code to four digits; for example, licCode 300 gives "12C", then
            ' "000012C", then "012C".
            Me.lblLicenseH.Text = Strings.Right("0000" & Hex(licCode), 4)
            Me.Enabled = True
        End Try

    End Sub

#End Region

#Region "funzioni  comuni a tutti i form"

    ''' <summary>
    ''' Activation stops at once when the registry already holds a license. Otherwise it writes the
    ''' license and version and treats activation as done only when both read back equal to what was
    ''' written.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim AppVer As Object
        Dim RegStr As Object
        AppVer = My.Application.Info.Version.ToString
        RegStr = RegInterface.read("License")   'Legge le stringhe di Registry
        If RegStr <> vbNullString Then              'Esce se la licenza è già presente  
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(21, 255), 1, 9, frmMain.getLanguageText(20, 255), Me, "", "", "")
            Exit Sub
        End If
        RegInterface.write("License", licCode)             'Scrive la licenza su Registry
        RegInterface.write("AppVer", AppVer)            'Scrive la versione dell'applicazione su Registry
        If RegInterface.read("License") = CStr(licCode) And RegInterface.read("Appver") = CStr(AppVer) Then     'Se le stringhe sono scritte correttamente esci e segnala Riuscita
            ' On success, licAvail is set to zero, which also lets the next loadData unlock the
            ' controls.
            licAvail = 0
            Me.lblNumAvail.Text = "0"
            Me.btnActivate.Visible = False
            Me.lblActive.Visible = True
            Me.pboxStatus.BackgroundImage = My.Resources.decrypted9
            Me.setMasterControls(True)
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(22, 255), 1, 9, frmMain.getLanguageText(20, 255), Me, "", "", "")
            frmMain.licenseActive = True
            RegInterface.setPlantCode = True
        Else             'Se non sono scritte segnala il tipo di errore
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(116, 255) & " " & frmMain.getLanguageText(117, 255), 1, 0, frmMain.getLanguageText(20, 255), Me, "", "", "")
        End If
    End Sub

#End Region

#Region "sezione MASTER"

    ''' <summary>
    ''' Nothing is written when the serial from the card data differs from prgALB.newSerialNr. When
    ''' masterWords(34) is not "Same", the click only runs this check.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim swTimeOut As New Stopwatch
        Dim dati As New CardInterface.CardData
        Dim dsn As String

        dati = CardInterface.retrieveCardData(CardInterface.cardWords)
        dsn = prgALB.newSerialNr

        If dati.dsnCarta <> dsn Then
            Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(239, 255), 1, 0, frmMain.getLanguageText(25, 255), Me, "OK", "", "")
            Return
        End If

        'Write Master Words
        If Me.masterWords(34) = "Same" Then
            ' The form stays disabled while the words are rebuilt and the rolling code is written,
            ' then for at least another 500 ms, measured by the stopwatch loop.
            Me.Enabled = False              'disable master form updates
            Me.updateMasterWords()          'Update all master words
            prgALB.writeRollingCode(100)
            swTimeOut.Restart()
            Do
            Loop Until swTimeOut.ElapsedMilliseconds >= 500
            Me.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each word is 8 hex characters. Bytes with no matching control are copied unchanged from the
    ''' current word, so only the fields this form edits change.
    ''' </summary>
    Private Function updateMasterWords() As Boolean
        Dim data As String
        Dim temp As String

        '003 Prima camera | MSB=VIP
        '004 Numero cliente e file data
        '005 Accessi a pagamento,cortese, serratura, aree comuni
        '006 tempi luce camera/clima off/cortese e serratura 6-9-8-8=9
        '007 opzioni luce
        '008 lista zone cortese e serratura
        '009 pagamento reset=32
        temp = Me.masterWords(3)
        Dim HEX1asWord, HEX2asWord As String
        HEX1asWord = Strings.Left(temp, 4)
        ' The first four characters come from the room when one is selected and otherwise are
        ' kept; for example, a room value "1A" becomes "001A".
        If Me.cmbStanzaM.SelectedIndex <> -1 Then HEX1asWord = Strings.Right("0000" + Me.cmbStanzaM.SelectedValue, 4)
        HEX2asWord = Strings.Right(temp, 4)
        data = HEX1asWord & HEX2asWord
        Me.masterWords(3) = data

        ' A next-customer value of 26 gives "0601001A".
        data = "0601" & Strings.Right("0000" & Hex(Me.numProssimoClienteM.Value), 4)
        Me.masterWords(4) = data


        '005 Accessi a pagamento,cortese, serratura, aree comuni
        temp = Me.masterWords(5)
        ' Each field fills exactly two hex characters. Right("00" & …) pads short values, and a
        ' value above 255 keeps only its last two digits.
        If Me.cmbAccessoM.SelectedIndex <> -1 Then data = Strings.Right("00" & Hex(Me.cmbAccessoM.SelectedValue - 1), 2) Else data = "00"
        data = data & Strings.Right("00" & Hex(Me.numCortesiaM.Value), 2)
        ' The displayed lock time is multiplied back by 10, so 5 is written as "32".
        data = data & Strings.Right("00" & Hex(Me.numSerraturaM.Value * 10), 2)
        If Me.cmbAreaM.SelectedIndex <> -1 Then data = data & Strings.Right("00" & Hex(Me.cmbAreaM.SelectedValue), 2) Else data = data & "00"
        Me.masterWords(5) = data


        '006 tempi luce camera/clima off/cortese e serratura 6-9-8-8=9
        '006
        temp = Me.masterWords(6)
        data = Strings.Left(temp, 4)
        data = data & Strings.Right("00" & Hex(Me.numLuceCameraM.Value), 2)
        data = data & Strings.Right("00" & Hex(Me.numClimaOffM.Value), 2)
        Me.masterWords(6) = data


        '007 opzioni luce
        '007
        temp = Me.masterWords(7)
        data = Strings.Left(temp, 6)
        ' In Visual Basic, True And 1 is 1, so a checked box gives 16 + 128 = 144, written as
        ' "90", and an unchecked box gives "80". Bit 128 is always set, which is the bit loadData
        ' tests before it loads card values.
        data = data & Strings.Right("00" & Hex(16 * (Me.chkLuciOnM.Checked And 1) + 128), 2)
        Me.masterWords(7) = data

        updateMasterWords = True

    End Function

    ''' <summary>
    ''' Clears the read flags and card state, then pumps Windows messages until
    ''' prgALB.isWordDataRead turns True again. The handler returns only after that happens, and the
    ''' form stays disabled until then.
    ''' </summary>
    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        Me.Enabled = False
        bReload = True
        prgALB.isWordDataRead = False
        frmMain.lastCard = &H0
        CardInterface.isCardDecoded = False
        Do
            My.Application.DoEvents()
        Loop Until prgALB.isWordDataRead
        Me.Invalidate()
    End Sub

#End Region

#Region "varie ed eventuali"

    ''' <summary>
    ''' On each timer tick the form closes when prgALB.cardSerialNr is empty.
    ''' </summary>
    Private Sub tmrCheck_Tick(sender As Object, e As EventArgs) Handles tmrCheck.Tick
        If prgALB.cardSerialNr = "" Then Me.Close()
    End Sub

    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.CamereTableAdapter.Fill(Me.HSEdbDataSet.Camere)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


#End Region

End Class
