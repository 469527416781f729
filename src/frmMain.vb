' Main window of a hotel card-access desk program. At load it fills the LinguaMenu and InitConf
' tables, builds the language text table and applies the stored settings, opens the card
' programmer's port through prgALB, and shows a modal login. After login it lists floors, common
' areas, accesses and paid areas read from the .mdb database. A timer polls the programmer,
' decodes any card found and, when the card type changes, checks the plant code and enables the
' check-in, check-out, details, employee or master-configuration buttons to match. The current
' language, the logged-in user's level and the last handled card type are form state that most
' handlers read.
Imports TORVITIA.CardInterface
Imports System.Data.OleDb

Public Class frmMain

    ''' <summary>
    ''' STruttura in cui vengono memorizzati i dati dell'operatore loggato ..
    ''' </summary>
    Structure actualUser
        Dim username As String
        Dim cardId As String
        Dim livello As Integer
    End Structure
    ''' <summary>
    ''' Possibili operazioni da tracciare ..
    ''' </summary>
    Enum operation
        ''' <summary>
        ''' Members start at 1 and each later one is one higher, so iLOGOUT is 2, iFORCEDCHKOUT is
        ''' 12 and iERASECARD is 14; sqlAddOperation receives these values when an action is
        ''' recorded.
        ''' </summary>
        iLOGIN = 1
        iLOGOUT
        iCHECKIN
        iCHECKOUT
        iCREATEEMPLOYEE
        iREMOVEEMPLOYEE
        iCHANGEFLOOR
        iCHANGEAREA
        iCHANGEACCESS
        iCHANGEROOM
        iMODIFYEXPDATE
        iFORCEDCHKOUT
        iCHANGEGHOST
        iERASECARD
    End Enum

    ''' <summary>
    ''' Drag state for the borderless window: set on left-button down and cleared on left-button up;
    ''' MouseMove only moves the form while it is True.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Int32
    Dim MouseDownY As Int32

    ' Variabili di lavoro
    Dim bSuspendPoll As Boolean = False
    ''' <summary>
    ''' Counts ticks while the port is open, so that one program kind searches for a card only on
    ''' every fifth tick.
    ''' </summary>
    Dim cntPoll As Integer = 0
    ''' <summary>
    ''' Last decoded card; btnConfig_Click also passes it to useMasterData.
    ''' </summary>
    Dim readCard As CardData
    ''' <summary>
    ''' Type of the card last acted on, or -1 when no card data is present; buttons change only when
    ''' a newly read type differs from this value.
    ''' </summary>
    Dim statusCard As Integer = -1
    Dim isRoot As Boolean
    Dim tmpByte As String
    Dim tmpString As String
    Dim bStatus As Integer = 0

    ' Variabili auto-definite
    Dim sLingua(,) As String
    ''' <summary>
    ''' One-based language number (1..3), read from InitConf row ID 1; getLanguageText subtracts 1
    ''' to pick the row of sLingua.
    ''' </summary>
    Dim iLanguage As Integer
    ''' <summary>
    ''' Shared cursor row, reused by every configuration and language read in this form.
    ''' </summary>
    Dim myRow As DataRowView

    ' Variabili da ambiente
    Public sDBVersion As String
    ''' <summary>
    ''' Result of the last card search in tmrPoll_Tick.
    ''' </summary>
    Dim isOK As Boolean
    ''' <summary>
    ''' Program kind from InitConf row ID 17; it selects how often the timer searches for a card and
    ''' which code appears in the status text.
    ''' </summary>
    Public prgKind As String

    ' Variabili dati utente
    Public mainUser As actualUser ' Utente attivo
    ''' <summary>
    ''' Only ever set to True, through the licenseActive setter, and only when a license value is
    ''' stored.
    ''' </summary>
    Dim isActivated As Boolean = False

    ''' <summary>
    ''' False once useConfParams finds a COM port in the configuration, True otherwise.
    ''' </summary>
    Dim bFirstRun As Boolean = True

    ' Viene gestito ciò che viene dalla configurazione (programma master) ..
    Public forceGuest As String

    ''' <summary>
    ''' Gestione della form senza il boarder ..
    ''' </summary>
    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsFormBeingDragged = True
            ' The press position is taken relative to the form, so MouseMove can keep that point
            ' under the cursor.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub
    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then IsFormBeingDragged = False
    End Sub
    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If IsFormBeingDragged Then
            Dim tmp As Point = New Point()
            ' e.X is relative to the form, which moves with the cursor, so the form shifts by the
            ' distance from the press point; a press at (10,5) and a move to (30,8) moves the form
            ' by (20,3).
            tmp.X = Me.Location.X + (e.X - MouseDownX)
            tmp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = tmp
            tmp = Nothing
        End If
    End Sub

#Region "PROPERTY"


    Property lastCard() As Integer
        Get
            ' Read and written from outside the form; assigning -1 makes the next poll treat the
            ' inserted card as new.
            Return statusCard
        End Get
        Set(ByVal Value As Integer)
            statusCard = Value
        End Set
    End Property

    Property licenseActive() As Boolean
        Get
            Return isActivated
        End Get
        Set(ByVal Value As Boolean)
            ' Assigning False does nothing and assigning True sets the flag only if
            ' read("License") returns a non-empty value, so once it is True it stays True.
            If Value Then
                Dim tmp As String = read("License")
                If Not tmp = "" Then
                    isActivated = True
                End If
            End If
        End Set
    End Property

    Property isFirstRun() As Boolean
        Get
            Return bFirstRun
        End Get
        Set(ByVal Value As Boolean)
            bFirstRun = Value
        End Set
    End Property

#End Region

#Region "METHODS"

    ''' <summary>
    ''' Utilizzare in runtime per effettuare il login dell'utente ..
    ''' </summary>
    ''' <param name="usr">
    ''' Il login può essere effettuato in due modi:
    ''' 1) Direttamente dall'ambiente grafico
    ''' 2) Dalla lettura del codice utente tramite la tessera ..
    ''' Si comprende che in questo caso il programma deve poter
    ''' rientrare in ambiente utente da un ventaglio primario (stesso
    ''' name della function)
    ''' </param>
    Public Sub setUser(ByVal usr As Object)
        mainUser = usr
        txtUser.Text = mainUser.username.ToString
        txtCard.Text = mainUser.cardId.ToString
        btnReport.Enabled = (mainUser.livello > 1)
        btnEmployees.Enabled = (mainUser.livello > 1)
        tsmPiani.Enabled = (mainUser.livello > 1)
        tsmAggiorna.Enabled = (mainUser.livello > 1)
        tsmAperturePorta.Enabled = (mainUser.livello > 1)
        tsmAreeComuni.Enabled = (mainUser.livello > 1)
        tsmAreeRiservate.Enabled = (mainUser.livello > 1)
        tsmAreePagamento.Enabled = (mainUser.livello > 1)
        tsmCamere.Enabled = (mainUser.livello > 1)
        ' In base al livello, abilitare questo o quell'altro
    End Sub

    Public Sub setControlText()
        ' Every caption comes from getLanguageText, so a call after iLanguage changes relabels the
        ' whole window in the new language.
        tsmAggiorna.Text = getLanguageText(230)
        tsmSeriale.Text = getLanguageText(63)
        tsmAiuto.Text = getLanguageText(62)
        tsmAperturePorta.Text = getLanguageText(240)
        tsmImpostazioni.Text = getLanguageText(61)
        tsmLingua.Text = getLanguageText(64)
        tsmCamere.Text = getLanguageText(42)
        tsmAreeComuni.Text = getLanguageText(40)
        tsmPiani.Text = getLanguageText(39)
        tsmAreePagamento.Text = getLanguageText(41)
        tsmAreeRiservate.Text = getLanguageText(238)
        tsmDatiHotel.Text = getLanguageText(65)

        lblLibereF.Text = getLanguageText(67)
        lblLibereH.Text = getLanguageText(67)
        lblOccupateF.Text = getLanguageText(68)
        lblOccupateH.Text = getLanguageText(68)
        grpFloor.Text = getLanguageText(66)

        ' The title reads sLingua directly with the same one-based offset that getLanguageText
        ' applies, then appends the running assembly version.
        lblTitle.Text = sLingua(iLanguage - 1, 12) & " " & My.Application.Info.Version.ToString

        btnRegistry.Text = getLanguageText(87)
        btnReport.Text = getLanguageText(88)
        btnEmployees.Text = getLanguageText(89)
        btnDetails.Text = getLanguageText(90)
        btnConfig.Text = getLanguageText(91)

        ' Group indexes 0 to 3 are the groups loadPlantConfig fills from Piani, AreeComuni,
        ' Accessi and AreeGhost; each header reuses the caption of the matching administration
        ' menu.
        lstView.Groups.Item(0).Header = getLanguageText(39)
        lstView.Groups.Item(1).Header = getLanguageText(40)
        lstView.Groups.Item(2).Header = getLanguageText(41)
        lstView.Groups.Item(3).Header = getLanguageText(238)

        lblUser.Text = getLanguageText(2)
        lblCard.Text = getLanguageText(4)
    End Sub
    
    ''' <summary>
    ''' Writes iLanguage into InitConf row ID 1, the row loadConfParams reads at start, so a choice
    ''' made from the menu persists; with dbOperations False it does nothing.
    ''' </summary>
    Private Sub updateLanguage(ByVal dbOperations As Boolean)
        If dbOperations Then
            Dim strQuery As String
            strQuery = "UPDATE InitConf SET Parametro = '" & iLanguage & "' WHERE (ID = 1)"
            If Not (sqlUpdateTable(strQuery, Me, True)) Then
                MsgBox("Errore aggiornamento tabella InitConf")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies InitConf rows by ID: 5 to 7 are flag icon files in the resources folder, 2 to 4 are
    ''' language names, 9 is the programmer port, 10 and 12 are ARGB colors, 11 is the hotel name,
    ''' 13 is a font string, 14 is an image path, 15 and 16 are address lines, and 18 gives the
    ''' guest flag.
    ''' </summary>
    Private Sub useConfParams()
        Dim icoTmp As Icon
        Dim imgTmp As Bitmap
        Dim tmpStr As String
        Dim fontConverter As System.ComponentModel.TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))

        ' Immagino correlazione indici lingue ..
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 5)
        myRow = initConfBindingSource.Current
        icoTmp = New Icon(My.Application.Info.DirectoryPath & "\resources\" & myRow.Item("Parametro").ToString)
        imgTmp = icoTmp.ToBitmap
        tsmLingua1.Image = imgTmp
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 6)
        myRow = initConfBindingSource.Current
        icoTmp = New Icon(My.Application.Info.DirectoryPath & "\resources\" & myRow.Item("Parametro").ToString)
        imgTmp = icoTmp.ToBitmap
        tsmLingua2.Image = imgTmp
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 7)
        myRow = initConfBindingSource.Current
        icoTmp = New Icon(My.Application.Info.DirectoryPath & "\resources\" & myRow.Item("Parametro").ToString)
        imgTmp = icoTmp.ToBitmap
        tsmLingua3.Image = imgTmp

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 2)
        myRow = initConfBindingSource.Current
        tsmLingua1.Text = myRow.Item("Parametro").ToString
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 3)
        myRow = initConfBindingSource.Current
        tsmLingua2.Text = myRow.Item("Parametro").ToString
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 4)
        myRow = initConfBindingSource.Current
        tsmLingua3.Text = myRow.Item("Parametro").ToString

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 9)
        myRow = initConfBindingSource.Current
        ' The value is upper-cased before the test, so "com3" and "COM3" both count as a
        ' configured port.
        tmpStr = UCase(myRow.Item("Parametro").ToString)
        If Strings.Left(tmpStr, 3) = "COM" Then
            ' With a configured port, the port is recorded in all three port fields and the status
            ' starts as "Close", so frmMain_Load will try to open it; any other value leaves the
            ' status "Unknown" and the port is not opened.
            prgALB.status = "Close"
            prgALB.selectedPort = tmpStr
            prgALB.configuredPort = tmpStr
            prgALB.dbasePort = tmpStr
            bFirstRun = False
        Else
            bFirstRun = True
            prgALB.status = "Unknown"
            prgALB.selectedPort = "Unknown"
            prgALB.configuredPort = ""
            prgALB.dbasePort = "---"
        End If
        ' Porta del programmatore ..

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 10)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        If (Not (tmpStr = "")) Then
            ' The stored value is a signed ARGB integer; an empty value keeps the designer color,
            ' and a value that is not a number makes Integer.Parse throw.
            lblHotel.BackColor = Color.FromArgb(Integer.Parse(tmpStr))
        End If

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 11)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        lblHotel.Text = tmpStr

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 12)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        If (Not (tmpStr = "")) Then
            lblHotel.ForeColor = Color.FromArgb(Integer.Parse(tmpStr))
        End If

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 13)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        If (Not (tmpStr = "")) Then
            ' The stored text is expected in the format written by Font.ToString; getFontByString
            ' parses it back.
            lblHotel.Font = getFontByString(tmpStr)
        End If


        initConfBindingSource.Position = initConfBindingSource.Find("ID", 15)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        lblAdd1.Text = tmpStr
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 16)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        lblAdd2.Text = tmpStr

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 14)
        myRow = initConfBindingSource.Current
        tmpStr = myRow.Item("Parametro").ToString
        If (Not (tmpStr = "")) Then
            Try
                ' The image path is used exactly as stored, without the resources folder prefix
                ' that the icon reads use.
                pnlHotelImg.BackgroundImage = Image.FromFile(tmpStr)
                pnlHotelImg.BackgroundImageLayout = ImageLayout.Stretch
            Catch err As ArgumentException
                If Len(tmpStr) < 1 Then
                    tmpStr = getLanguageText(76)
                End If
                frmMsgBox.frmMsgBox_Load(getLanguageText(74) & " (" & tmpStr & ")" & vbCr & vbLf & getLanguageText(75), 1, 0, getLanguageText(25), Me, "OK", "", "")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 18)
        myRow = initConfBindingSource.Current
        ' Only the first character of the stored value is kept.
        forceGuest = Strings.Left(myRow.Item("Parametro").ToString, 1)

    End Sub

    ''' <summary>
    ''' Rebuilds a Font from text such as "[Font: Name=X, Size=12, Units=3, GdiCharSet=0,
    ''' GdiVerticalFont=False]". The outer brackets are cut off, ", " separators become "|", the
    ''' "Font:" label is removed, and each "key=value" part sets one constructor argument. Unknown
    ''' keys and parts without "=" are ignored, and Style is honoured when present.
    ''' </summary>
    Private Function getFontByString(ByVal sFont As String) As Font
        Dim sFontName As String
        Dim fFontSize As Single
        Dim GdiCharSet As Byte
        Dim GdiVerticalFont As Boolean
        Dim FontStyle As FontStyle
        Dim Units As GraphicsUnit
        Dim sPart As String
        Dim arrPart() As String
        Dim sCompPart() As String

        ' Drops the first and last characters, assumed to be the square brackets.
        sFont = sFont.Substring(1, sFont.Length - 2)
        ' Only a comma followed by a space is a separator, so it must be turned into "|" before
        ' the split.
        sFont = Replace(sFont, ", ", "| ")
        sFont = Replace(sFont, "Font:", Nothing)
        arrPart = Split(sFont, "|")


        sFontName = ""
        FontStyle = FontStyle.Regular
        Units = GraphicsUnit.Point

        For Each sPart In arrPart
            sPart = Trim(sPart)
            sCompPart = Split(sPart, "=")
            ' An upper bound above 0 means the part held at least one "=", so sCompPart(1) exists.
            If sCompPart.GetUpperBound(0) > 0 Then
                If sCompPart(0) = "Name" Then
                    sFontName = sCompPart(1)
                ElseIf sCompPart(0) = "Size" Then
                    fFontSize = CSng(sCompPart(1))
                ElseIf sCompPart(0) = "Units" Then
                    Units = CInt(sCompPart(1))
                ElseIf sCompPart(0) = "GdiCharSet" Then
                    GdiCharSet = CByte(sCompPart(1))
                ElseIf sCompPart(0) = "GdiVerticalFont" Then
                    GdiVerticalFont = CBool(sCompPart(1))
                ElseIf sCompPart(0) = "Style" Then
                    FontStyle = CInt(sCompPart(1))
                End If
            End If
        Next
        ' Missing keys keep their defaults (Regular style, Point units, charset 0, not vertical);
        ' a missing Size leaves 0, which the Font constructor rejects.
        getFontByString = New Font(sFontName, fFontSize, FontStyle, Units, GdiCharSet, GdiVerticalFont)
    End Function

    ''' <summary>
    ''' Must run after loadDbLanguage, because it ends with setControlText, which reads sLingua
    ''' using the iLanguage set here.
    ''' </summary>
    Private Sub loadConfParams()
        ' Immagino correlazione indici lingue ..
        initConfBindingSource.Position = initConfBindingSource.Find("ID", 1)
        myRow = initConfBindingSource.Current
        ' Row ID 1 holds the language number; only 1, 2 or 3 tick a menu item, and other values
        ' leave every item unticked.
        iLanguage = Integer.Parse(myRow.Item("Parametro"))
        If iLanguage = 1 Then
            tsmLingua1.Checked = True
            tsmLingua2.Checked = False
            tsmLingua3.Checked = False
        ElseIf iLanguage = 2 Then
            tsmLingua1.Checked = False
            tsmLingua2.Checked = True
            tsmLingua3.Checked = False
        ElseIf iLanguage = 3 Then
            tsmLingua1.Checked = False
            tsmLingua2.Checked = False
            tsmLingua3.Checked = True
        End If

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 8)
        myRow = initConfBindingSource.Current
        sDBVersion = myRow.Item("Parametro").ToString

        ' Called with False, so nothing is written back to the row that was just read.
        updateLanguage(False)
        setControlText()

        initConfBindingSource.Position = initConfBindingSource.Find("ID", 17)
        myRow = initConfBindingSource.Current
        prgKind = myRow.Item("Parametro").ToString

    End Sub

    Function getLanguage()
        getLanguage = iLanguage
    End Function

    ''' <summary>
    ''' With the default defLang of 255 the current one-based iLanguage is shifted down by 1; any
    ''' other defLang is used directly as the zero-based row. With iLanguage 2 and idx 67 the text
    ''' is sLingua(1, 67), while defLang 0 gives sLingua(0, 67).
    ''' </summary>
    Function getLanguageText(ByVal idx As Integer, Optional ByVal defLang As Integer = 255) As String
        If defLang = 255 Then
            getLanguageText = sLingua(iLanguage - 1, idx)
        Else
            getLanguageText = sLingua(defLang, idx)
        End If
        Return getLanguageText
    End Function

    ''' <summary>
    ''' Each text's index is the row's position in LinguaMenuBindingSource, not a key column, so the
    ''' order of the filled table fixes the text numbers used throughout the form.
    ''' </summary>
    Sub loadDbLanguage()
        Dim iCntRow As Integer
        Dim iLoopVar As Integer

        ' Allocates 3 languages by 1001 entries (indexes 0 to 1000); a table with more rows fails
        ' inside the Try and reaches the error message.
        ReDim sLingua(2, 1000)
        Try
            iCntRow = LinguaMenuBindingSource.Count
            LinguaMenuBindingSource.MoveFirst()
            For iLoopVar = 0 To iCntRow - 1
                myRow = LinguaMenuBindingSource.Current
                ' Every entry starts as "-", so a NULL translation column shows a dash rather than
                ' an empty caption.
                sLingua(0, iLoopVar) = "-"
                sLingua(1, iLoopVar) = "-"
                sLingua(2, iLoopVar) = "-"
                ' Mi stà sul collo ..
                If Not (IsDBNull(myRow.Item("TestoL1"))) Then sLingua(0, iLoopVar) = myRow.Item("TestoL1")
                If Not (IsDBNull(myRow.Item("TestoL2"))) Then sLingua(1, iLoopVar) = myRow.Item("TestoL2")
                If Not (IsDBNull(myRow.Item("TestoL3"))) Then sLingua(2, iLoopVar) = myRow.Item("TestoL3")
                LinguaMenuBindingSource.MoveNext()
            Next
        Catch err As Exception
            frmMsgBox.frmMsgBox_Load(getLanguageText(211) & " " & err.Message, 1, 1, getLanguageText(17), Me, "", "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lstView from four tables, each read on a newly opened connection with the same
    ''' command object. Only rows whose usato column is True are listed, and each is labelled with
    ''' its id as two digits plus its name. The image index records the row's kind (1 floor, 2
    ''' common area, 3 access, 18 paid area), and the double-click and selection handlers test it.
    ''' </summary>
    Public Sub loadPlantConfig()

        ' The database file is always taken from the resources folder beside the executable.
        Dim conString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
                & "Data Source='" & My.Application.Info.DirectoryPath & "\resources\" & "HSEdb.mdb';"
        conString += "Jet OLEDB:Database Password='<db-password>';"
        Dim connection As OleDbConnection = New OleDbConnection(conString)

        ' Prepara comando per Select
        Dim cmd As OleDbCommand = New OleDbCommand

        Try

            ' Legge la tabella Piano .
            Dim reader As OleDbDataReader
            ' Clearing first means a repeated call does not duplicate entries.
            lstView.Clear()
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "SELECT * FROM Piani ORDER BY numPiano;"
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    If reader.Item("usato") = True Then
                        ' Strings.Right("00" & id, 2) pads to two digits: id 7 gives "07", while
                        ' id 123 gives "23".
                        lstView.Items.Add(Strings.Right("00" & reader.Item("IDPiano").ToString, 2) & " - " & reader.Item("nome").ToString, 1).Group = lstView.Groups(0)
                    End If
                End While
            End If
            ' The connection is closed after each table, ending that reader before the next
            ' ExecuteReader on the same command.
            connection.Close()

            ' Legge la tabella Aree Comuni .
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "SELECT * FROM AreeComuni ORDER BY IDAreaCom;"
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    If reader.Item("usato") = True Then
                        lstView.Items.Add(Strings.Right("00" & reader.Item(0).ToString, 2) & " - " & reader.Item(1).ToString, 2).Group = lstView.Groups(1)
                    End If
                End While
            End If
            connection.Close()

            ' Legge la tabella Accessi .
            ' Add to list view ..
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "SELECT * FROM Accessi ORDER BY IDAccScalare;"
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    If reader.Item("usato") = True Then
                        lstView.Items.Add(Strings.Right("00" & reader.Item(0).ToString, 2) & " - " & reader.Item(1).ToString, 3).Group = lstView.Groups(2)
                    End If
                End While
            End If
            connection.Close()

            ' Legge la tabella Aree pagamento .
            ' Add to list view ..
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "SELECT * FROM AreeGhost ORDER BY IDAreaCom;"
            reader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    If reader.Item("usato") = True Then
                        lstView.Items.Add(Strings.Right("00" & reader.Item(0).ToString, 2) & " - " & reader.Item(1).ToString, 18).Group = lstView.Groups(3)
                    End If
                End While
            End If
            connection.Close()


        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(getLanguageText(63) & " " & getLanguageText(24) & vbCr & vbLf & ex.Message, 1, 1, getLanguageText(1), Me, "", "", "")
            connection.Close()
        End Try

    End Sub

#End Region

#Region "EVENT"

    ''' <summary>
    ''' The order matters. The tables must be filled before the language and configuration reads,
    ''' the texts must be loaded before loadConfParams relabels controls, and useConfParams must set
    ''' the port fields before createPort and openPort use them. The plant list is loaded only after
    ''' the modal login returns.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.LinguaMenuTableAdapter.Fill(Me.HSEdbDataSet.LinguaMenu)
        Me.InitConfTableAdapter.Fill(Me.HSEdbDataSet.InitConf)

        isRoot = True
        loadDbLanguage() ' Attenzione .. carica la Lingua.
        loadConfParams()
        useConfParams()

        ' The plant code is set before any card is polled; tmrPoll_Tick compares card plant codes
        ' with RegInterface.getPlantCode.
        RegInterface.setPlantCode = True

        ' Devo creare la porta e vedere (forse guardare lo stato della porta salvata.
        ' Tenendo conto che l'unica cosa che la mia applicazione gestisce e' l'aprire e chiudere la porta
        ' In questo punto magari uso di una variabile boolean per decidere se poll o meno ..
        prgALB.createPort()
        ' An empty configuredPort means no COM port was stored; the user is told and the login
        ' dialog's reconnect button is disabled.
        If prgALB.configuredPort = "" Then
            frmMsgBox.frmMsgBox_Load(getLanguageText(83) & ". " & getLanguageText(84), 1, 10, getLanguageText(0), Me, "", "", "")
            frmLogin.btnReconnect.Enabled = False
        Else
            If Not prgALB.status = "Unknown" Then
                ' The reconnect button stays enabled only when openPort returns False, so it can
                ' be used after a failed open.
                frmLogin.btnReconnect.Enabled = Not prgALB.openPort()
            End If
        End If
        ' Assigning True runs the setter, which checks the stored license.
        licenseActive = True

        ' Effettua il loggin tramite la maschera ..
        frmLogin.ShowDialog(Me)
        loadPlantConfig()
        updateRoomCounters()
    End Sub

    Private Sub btnCheckIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckIn.Click
        ' An empty room means the check-in dialog opens with no room preselected, unlike a
        ' double-click in the room list.
        frmCheckIn.room = ""
        frmCheckIn.Size = frmCheckIn.MinimumSize
        frmCheckIn.ShowDialog(Me)
    End Sub

    Private Sub btnCheckOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckOut.Click
        frmCheckOut.Size = frmCheckOut.MinimumSize
        frmCheckOut.ShowDialog(Me)
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        frmDetails.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Chooses check-in or check-out from the Camere row whose codStanza matches the card. A free
    ''' room enables check-in, and an occupied room preloads the check-out form with the card and
    ''' enables check-out. With no matching row, details are disabled and check-in enabled.
    ''' Employees and configuration are disabled in every case.
    ''' </summary>
    Private Sub setGuestButtons(ByVal rC As CardData)
        ' Deve essere letto il database solo quando sono state vagliate tutte 
        ' le condizioni...
        ' Se l'hotel accetta o meno un cliente spontaneamente, oppure solo su prenotazione ..
        Dim cmdDB As OleDbConnection = New OleDbConnection
        Dim strSQL As String
        Dim DBRecordSet As OleDbDataReader

        ' Single quotes in the card's room code are doubled so the value stays inside the SQL
        ' string literal.
        strSQL = "SELECT * FROM Camere WHERE codStanza ='" & Replace(rC.codStanza, "'", "''") & "';"
        ' cmdDB is handed to sqlGetRow for the reader and is closed at the end of this method.
        DBRecordSet = sqlGetRow(strSQL, Me, cmdDB)

        If (DBRecordSet IsNot Nothing AndAlso DBRecordSet.HasRows) Then
            ' Caso1 = Stanza libera, da verificare se gli ospiti sono prenotati o meno se tutti devono essere tracciati oppure no .. se arriva uno e
            ' la camera non è prenotata, la porta non si sgancia
            If (DBRecordSet.Item("libera") = True) Then
                btnCheckIn.Enabled = True
                btnCheckOut.Enabled = False
            Else
                frmCheckOut.setValues(rC)

                btnCheckOut.Enabled = True
                btnCheckIn.Enabled = False
            End If
            btnDetails.Enabled = True
        Else
            btnDetails.Enabled = False
            btnCheckIn.Enabled = True
        End If
        btnEmployees.Enabled = False
        btnConfig.Enabled = False

        ' Nota: nei pulsanti master, devo effettuare eventuali procedure batch modificative (Passaggio chiave codice, 
        ' Passaggio chiave configurazione .. NOTA IMPORTANTE NELLA SCRITTURA DEL CODICE
        cmdDB.Close()
    End Sub

    ''' <summary>
    ''' Used for staff card types: check-in and check-out stay off, details are on, and employee
    ''' management follows the user level.
    ''' </summary>
    Private Sub setServiceButtons(ByVal rC As CardData)
        btnCheckOut.Enabled = False
        btnCheckIn.Enabled = False
        btnEmployees.Enabled = (mainUser.livello > 1)
        btnDetails.Enabled = True
        btnConfig.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every timer tick. It first shows the programmer state in the status strip and
    ''' enables or disables the port-dependent controls. While the port is open it searches for a
    ''' card, then reacts only when the decoded card type differs from statusCard, so the buttons
    ''' are set once per card insertion and reset when the card is removed.
    ''' </summary>
    Private Sub tmrPoll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPoll.Tick
        Dim cntIndex As Integer
        Dim strMsg As String

        ' Keeps the close button in step with the room list, which other handlers show and hide.
        btnCloseRoomView.Visible = lstViewRoom.Visible

        If prgALB.status = "Open" Then
            strpProg.Image = My.Resources.AquaBallGreen18
            strpProg.ForeColor = Color.DarkGreen
            strMsg = " " & getLanguageText(137)
            ' These two menus come back only for users above level 1; the other states disable
            ' them for everyone.
            If (mainUser.livello > 1) Then
                tsmAggiorna.Enabled = True
                tsmAperturePorta.Enabled = True
            End If
        Else
            If prgALB.status = "Close" Then
                strpProg.Image = My.Resources.AquaBall18
                btnEmployees.Enabled = False
                btnCheckIn.Enabled = False
                btnCheckOut.Enabled = False
                strpProg.ForeColor = Color.Blue
                tsmAggiorna.Enabled = False
                tsmAperturePorta.Enabled = False
                strMsg = " " & getLanguageText(138)
            Else
                strpProg.Image = My.Resources.AquaBallRed18
                strpProg.ForeColor = Color.DarkRed
                strMsg = " " & getLanguageText(139) & " " & getLanguageText(140)
                tsmAggiorna.Enabled = False
                tsmAperturePorta.Enabled = False
                btnEmployees.Enabled = False
                btnCheckIn.Enabled = False
                btnCheckOut.Enabled = False
            End If
        End If

        ' Both program-kind codes are nine characters long, so Mid from cntIndex + 9 keeps the
        ' text after the replaced code.
        If prgKind = "SCR-ALBM1" Then
            cntIndex = InStr(strMsg, "SCR-ALB04")
            If cntIndex > 0 Then
                strMsg = Strings.Left(strMsg, cntIndex - 1) & "SCR-ALBM1" & Mid(strMsg, cntIndex + 9)
            End If
        End If

        strpProg.Text = strMsg


        If Not prgALB.status = "Open" Then
            pbxCard.Image = imgCard.Images.Item(5)
        Else
            ' The counter grows even while polling is suspended, so after a suspension it is
            ' already 5 or more and the next tick searches at once.
            cntPoll += 1
            If bSuspendPoll Then
                Exit Sub
            End If
            ' One program kind searches on every tick; the other searches only when the counter
            ' reaches 5, that is on every fifth tick, and the counter then restarts.
            If ((prgKind = "SCR-ALBM1") Or ((prgKind = "SCR-ALB04") And (cntPoll >= 5))) Then
                cntPoll = 0
                isOK = prgALB.searchCard()
                If isOK Then
                    ' While the login dialog is open, only the card's serial number is read and
                    ' written into its card field, and the rest of the tick is skipped, so a card
                    ' can be used to log in.
                    If frmLogin.Visible Then
                        ' Riconversione in ASCII della lettura ..
                        prgALB.readRollingCode()
                        frmLogin.txtCard.Text = prgALB.cardSerialNr
                        frmLogin.txtCard.Invalidate()
                        Exit Sub
                    Else
                        prgALB.readWholeCard()
                    End If
                End If
            End If

            If prgALB.isWordDataRead Then
                ' isCardDecoded lets an already decoded card skip retrieveCardData on later ticks;
                ' it is cleared once no card data is read.
                If Not isCardDecoded Then
                    readCard = retrieveCardData(cardWords)
                End If
                ' Type 129 is handled as a guest card (type 1).
                If readCard.type = 129 Then
                    readCard.type = 1
                End If
                ' The details form gets the card on every tick, even when the type has not
                ' changed.
                frmDetails.setValues(readCard)
                If Not readCard.type = statusCard Then
                    statusCard = readCard.type
                    ' Hex of the plant code padded to 4 digits: codImpianto 4660 gives "1234". A
                    ' mismatch message is shown only when the card carries a non-zero code, a
                    ' plant code is registered ("----" means none), and the two differ.
                    If (Not Strings.Right("0000" & Hex(readCard.codImpianto), 4) = "0000") And
                        (Not Strings.Right("0000" & Hex(readCard.codImpianto), 4) = RegInterface.getPlantCode) And
                        (Not RegInterface.getPlantCode = "----") Then
                        frmMsgBox.frmMsgBox_Load(getLanguageText(169), 1, 0, getLanguageText(25), Me, "OK", "", "")
                    Else
                        ' With no registered plant code only master cards (type 6) are acted on;
                        ' statusCard has already been updated, so another card is not reconsidered
                        ' until it is removed.
                        If (RegInterface.getPlantCode = "----") And (Not readCard.type = 6) Then
                            ' Qua bisogna scalare in base alle condizioni ..
                            Exit Sub
                        End If
                        statusCard = readCard.type
                        Select Case readCard.type
                            Case 0 ' Nessuna tessera  inserita ..
                                ' In funzione del feedback
                                btnCheckIn.Enabled = True
                                btnCheckOut.Enabled = False
                                btnDetails.Enabled = False
                                btnEmployees.Enabled = (mainUser.livello > 1)
                                btnConfig.Enabled = False
                            Case 1 ' Guest ..
                                setGuestButtons(readCard)
                            Case 5 ' Prenotazione
                                setGuestButtons(readCard)
                            Case 6 ' Master
                                ' Limite al reload delle informazioni ..
                                If Not frmMaster.Visible Or (frmMaster.bReload) Then
                                    btnConfig.Enabled = True
                                    ' useMasterData runs only after showForm has been set, for
                                    ' example by btnConfig_Click. It runs once this tick has returned,
                                    ' so that the poll goes on while the master form is open.
                                    If frmMaster.showForm Then
                                        BeginInvoke(New Action(Of CardData)(AddressOf useMasterData), readCard)
                                    End If
                                End If
                            ' Types 7 and 8 only show a message; setting statusCard again keeps
                            ' the message from repeating while the card stays in place.
                            Case 7 ' Carta ancora da utilizzare .. (per prendere le configurazioni di fabbrica ??? )
                                statusCard = readCard.type
                                frmMsgBox.frmMsgBox_Load(getLanguageText(172) & " " & getLanguageText(174), 1, 0, getLanguageText(146), Me, "OK", "", "")
                            Case 8 ' Carta bloccata ..
                                statusCard = readCard.type
                                frmMsgBox.frmMsgBox_Load(getLanguageText(172) & " " & getLanguageText(173), 1, 0, getLanguageText(146), Me, "OK", "", "")
                            ' Staff types 2 to 4 and 9 to 14 share the same handling: service
                            ' buttons, and the employee form loaded with the card.
                            Case 2 ' Electrical
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 3 ' Gardener
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 4 ' Medic
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 9 ' Cleaner
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 10 ' Fact.
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 11 ' Admin
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 12 ' Bartender
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 13 ' PortMan
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            Case 14 ' Waiters
                                setServiceButtons(readCard)
                                frmEmployee.setValues(readCard, False)
                            ' Any other type also enables details and loads the employee form, but
                            ' leaves check-in and check-out disabled.
                            Case Else
                                btnCheckIn.Enabled = False
                                btnCheckOut.Enabled = False
                                btnDetails.Enabled = True
                                btnEmployees.Enabled = (mainUser.livello > 1)
                                btnConfig.Enabled = False
                                frmEmployee.setValues(readCard, False)
                        End Select
                    End If
                End If
            Else
                ' No card data was read: every card button is disabled and statusCard goes to -1,
                ' so the same card inserted again is handled as new.
                btnCheckIn.Enabled = False
                btnCheckOut.Enabled = False
                btnDetails.Enabled = False
                btnEmployees.Enabled = False
                btnConfig.Enabled = False
                statusCard = -1
                isCardDecoded = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens or reloads the master form from a master card. With no stored license the card is
    ''' treated as a new activation (licAvail 1, marker "New" in cardWords(34)), unless the login
    ''' dialog is open. A stored license equal to the card's plant code gives licAvail 0 and the
    ''' marker "Same". A stored license that differs does nothing.
    ''' </summary>
    Private Sub useMasterData(ByVal dati As CardData)
        ' Caso master
        Dim licCode As String = Nothing
        Dim licChk As String = Nothing
        ' The plant code is compared in decimal here, while tmrPoll_Tick compares it in hex.
        licCode = CStr(dati.codImpianto)
        licChk = read("License")

        ' In Visual Basic a string compared with Nothing is also equal when it is empty, so an
        ' empty stored license counts as no license.
        If licChk = Nothing Then
            If frmLogin.Visible Then
                Exit Sub
            End If
            If Not frmMaster.Visible Or (frmMaster.bReload) Then
                ' Clearing bReload first means later ticks do not reload the form again unless it
                ' asks once more.
                frmMaster.bReload = False
                frmMaster.licCode = Integer.Parse(licCode)
                frmMaster.licAvail = 1
                cardWords(34) = "New"
                frmMaster.masterWords = cardWords
                frmMaster.loadData(dati)
                ' When the form is already open, only its data is reloaded; ShowDialog is called
                ' only when it is hidden.
                If Not frmMaster.Visible Then
                    frmMaster.ShowDialog(Me)
                End If
            End If
        ElseIf licChk = licCode Then
            If Not frmMaster.Visible Or (frmMaster.bReload) Then
                frmMaster.bReload = False
                frmMaster.licCode = Integer.Parse(licCode)
                frmMaster.licAvail = 0
                cardWords(34) = "Same"
                frmMaster.masterWords = cardWords
                frmMaster.loadData(dati)
                If Not frmMaster.Visible Then
                    frmMaster.ShowDialog(Me)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shared by the three language menu items, which are told apart by control name. Clicking the
    ''' ticked item does nothing. Otherwise the new language is stored in InitConf and every caption
    ''' is reloaded.
    ''' </summary>
    Private Sub tsmLingua1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLingua1.Click, tsmLingua2.Click, tsmLingua3.Click
        Dim menuItem As ToolStripMenuItem
        Dim tmp As String

        menuItem = sender
        If menuItem.Checked Then
            ' Do nothing
        Else
            tmp = menuItem.Name
            If tmp = "tsmLingua1" Then
                iLanguage = 1
                tsmLingua1.Checked = True
                tsmLingua2.Checked = False
                tsmLingua3.Checked = False
            ElseIf tmp = "tsmLingua2" Then
                iLanguage = 2
                tsmLingua1.Checked = False
                tsmLingua2.Checked = True
                tsmLingua3.Checked = False
            ElseIf tmp = "tsmLingua3" Then
                iLanguage = 3
                tsmLingua1.Checked = False
                tsmLingua2.Checked = False
                tsmLingua3.Checked = True
            End If
            updateLanguage(True)
            setControlText()
        End If
    End Sub

    Private Sub btnRegistry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistry.Click
        ' Visualizza la form Anagrafica ..
        frmAnagrafica.Size = frmAnagrafica.MinimumSize
        frmAnagrafica.ShowDialog(Me)
    End Sub

    Private Sub btnConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfig.Click
        ' Passaggio non piatto ..
        ' Deve separare i due binari: Mostra solo configurazione, oppure nuova attivazione
        Dim tmp As Object
        ' licAvail and licCode are set from the stored license here, but useMasterData assigns
        ' both again from the card whenever it goes on to show the form.
        tmp = read("License")
        If tmp = Nothing Then
            frmMaster.licAvail = 1
            frmMaster.licCode = 0
        Else
            frmMaster.licAvail = 0
            frmMaster.licCode = Integer.Parse(tmp)
        End If
        ' Setting showForm also lets later master-card ticks in tmrPoll_Tick queue useMasterData.
        frmMaster.showForm = True
        ' Chiama la master in sola visione ..
        useMasterData(readCard)
    End Sub

    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click

        ' Visualizza "Sei sicuro che ..?"
        ' Effettua i controlli per il loggin out .. (pw scaduta .. preferenze scadute ..)

        ' Se positivo .. Mostra il dialog di login e nasconde la master form ..
        Dim tmp As String

        ' Builds a confirmation text from the user name and card id, putting text 81 in place of
        ' either one that is empty.
        tmp = getLanguageText(78) & " "
        If Len(mainUser.username) > 0 Then
            tmp += mainUser.username
        Else
            tmp += getLanguageText(81)
        End If
        tmp += " (" & getLanguageText(57) & " "
        If Len(mainUser.cardId) > 0 Then
            tmp = tmp & mainUser.cardId & ") "
        Else
            tmp = tmp & getLanguageText(81) & ") "
        End If
        tmp += getLanguageText(85)

        If (frmMsgBox.frmMsgBox_Load(tmp, 2, 0, getLanguageText(26), Me, getLanguageText(38), getLanguageText(32), "") <> MsgBoxResult.Yes) Then Exit Sub


        ' A normale bisognerebbe mettere il logout dietro a un msgbox
        ' Registra il loggout ..
        If sqlAddOperation(operation.iLOGOUT, "---", Me) Then
            Me.Hide()
            ' Ripristino i valori nella form di login ..
            frmLogin.lblUser.Text = getLanguageText(2)
            frmLogin.lblPwd.Text = getLanguageText(3)
            frmLogin.lblCard.Text = getLanguageText(4)
            frmLogin.txtCard.Text = ""
            frmLogin.txtUser.Text = ""
            frmLogin.txtPwd.Text = ""
            ' ShowDialog blocks until a new login completes, then the main window is shown again.
            frmLogin.ShowDialog(Me) ' Torna a far login ..
            Me.Show()
        Else
            frmMsgBox.frmMsgBox_Load(getLanguageText(143), 1, 11, getLanguageText(17), Me, "OK", "", "")
        End If
    End Sub

    Private Sub strpProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the port only when it is not already open and prgALB reports that it can be
        ' opened.
        If Not prgALB.status = "Open" Then
            If prgALB.canOpen() Then prgALB.openPort()
        End If
    End Sub

    ''' <param name="floor">
    ''' Specifica il piano selezionato o -1 relativamente ad AddEvent: MouseDoubleClick di ListView lstView.
    ''' In quel punto, la listView conosce  il piano (floor) conosce il piano selezionato.
    ''' Gli altri eventi dovranno inviare -1 per dare indicazione all'hotel di ricalcolare anche il piano
    ''' (per la gestione in lstView_MouseDoubleClick , l'evento deve ritornare l'esito (true o false) del refresh delle camere 
    ''' di quel piano.
    ''' </param>
    Public Sub updateRoomCounters(Optional ByVal floor As Integer = -1, Optional ByVal floorTxt As String = "---")
        Dim rsCamere(4) As Integer

        rsCamere = sqlGetRooms(Me, floor)
        txtLibereH.Text = rsCamere(1).ToString
        txtOccupateH.Text = (rsCamere(0) - rsCamere(1)).ToString
        If Not (floor = -1) Then
            txtLibereF.Text = rsCamere(3).ToString
            txtOccupateF.Text = (rsCamere(2) - rsCamere(3)).ToString
            grpFloor.Visible = True
        Else
            txtLibereF.Text = "-"
            txtOccupateF.Text = "-"
            grpFloor.Visible = False
        End If
        ' The group caption is set to text 60 on each call, replacing text 66 set by
        ' setControlText.
        grpFloor.Text = getLanguageText(60)
    End Sub

    ''' <summary>
    ''' Lists the rooms of one IDPiano value in lstViewRoom, using image 0 for free rooms and 17 for
    ''' occupied ones; lstViewRoom_MouseClick tests image 17. It returns True whenever it finishes
    ''' without an exception.
    ''' </summary>
    Public Function updateRoomView(ByVal floor As Integer) As Boolean
        Dim cmdDB As OleDbConnection = New OleDbConnection
        Dim DBRecordSet As OleDbDataReader

        lstViewRoom.Items.Clear()
        DBRecordSet = sqlGetRow("SELECT * FROM Camere WHERE IDPiano = " & floor & " ORDER BY nome;", Me, cmdDB)
        If DBRecordSet IsNot Nothing AndAlso DBRecordSet.HasRows Then
            Do
                If (DBRecordSet.Item("libera") = True) Then
                    ' Item(3) is the fourth column of the Camere row, used as the room's visible
                    ' name.
                    lstViewRoom.Items.Add(DBRecordSet.Item(3).ToString, 0).Group = lstViewRoom.Groups(0)
                Else
                    lstViewRoom.Items.Add(DBRecordSet.Item(3).ToString, 17).Group = lstViewRoom.Groups(0)
                End If
            Loop While DBRecordSet.Read()
        End If
        cmdDB.Close()        ' Closes the connection
        lstViewRoom.Refresh()
        updateRoomView = True
    End Function

    Private Sub lstView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseDoubleClick
        Dim cntIndex As Integer
        Dim numFloor As Integer
        Dim isOK As Boolean

        ' Only floor entries (image index 1) open a room view.
        If Not (lstView.Items(lstView.SelectedIndices(0)).ImageIndex = 1) Then
            ' Fine del processo se non e' stato un piano .. 
            Exit Sub
        End If
        ' In numfloor viene inserito il contatore della riga selezionata
        cntIndex = InStr(lstView.Items(lstView.SelectedIndices(0)).Text, "-")
        numFloor = Integer.Parse(Strings.Left(lstView.Items(lstView.SelectedIndices(0)).Text, cntIndex - 1)) - 1
        isOK = updateRoomView(numFloor)
        If Not isOK Then
            frmMsgBox.frmMsgBox_Load(getLanguageText(142), 1, 11, getLanguageText(17), Me, "OK", "", "")
        End If
        If lstViewRoom.Items.Count > 0 Then
            lstViewRoom.RedrawItems(0, lstViewRoom.Items.Count - 1, True)
            lstViewRoom.Refresh()
            ' The room group header repeats the floor entry's text.
            lstViewRoom.Groups(0).Header = lstView.Items(lstView.SelectedIndices(0)).Text
            lstViewRoom.Visible = True
            lstViewRoom.Invalidate()
            Me.lstView.Visible = False
            ' DoEvents lets the list swap repaint before the close button appears.
            My.Application.DoEvents()
            btnCloseRoomView.Visible = True
        Else
            frmMsgBox.frmMsgBox_Load(getLanguageText(212), 1, 0, getLanguageText(146), Me, "OK", "", "")
        End If
    End Sub

    Private Sub lstViewRoom_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstViewRoom.MouseDoubleClick
        ' Modalita' CheckIn ...
        frmCheckIn.room = lstViewRoom.Items(lstViewRoom.SelectedIndices(0)).Text
        frmCheckIn.ShowDialog(Me)
    End Sub

    Private Sub btnCloseRoomView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseRoomView.Click
        lstViewRoom.Visible = False
        lstView.Visible = True
        btnCloseRoomView.Visible = False
    End Sub

    Private Sub btnEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmployees.Click
        ' Passaggio fondamentale per resettare la form ...
        frmEmployee.dgvEmployee.Visible = False
        frmEmployee.Size = frmEmployee.MinimumSize
        frmEmployee.ShowDialog(Me)
    End Sub

    Private Sub tsmPiani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPiani.Click
        ' The menus open the same dialog, configured by number: 1 floors, 2 common areas, 3 paid
        ' areas, 4 rooms, 5 reserved areas.
        frmAggiungi.defineType(1)
        frmAggiungi.ShowDialog(Me)
    End Sub

    Private Sub tsmAreeComuni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAreeComuni.Click
        frmAggiungi.defineType(2)
        frmAggiungi.ShowDialog(Me)
    End Sub

    Private Sub tsmAreePagamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAreePagamento.Click
        frmAggiungi.defineType(3)
        frmAggiungi.ShowDialog(Me)
    End Sub

    Private Sub tsmCamere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCamere.Click
        frmAggiungi.defineType(4)
        frmAggiungi.ShowDialog(Me)
    End Sub

    Private Sub tsmAreeRiservate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAreeRiservate.Click
        frmAggiungi.defineType(5)
        frmAggiungi.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Floor entries show that floor's counters, and any other entry shows only the hotel totals.
    ''' </summary>
    Private Sub lstView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstView.SelectedIndexChanged
        Dim selIdx As Integer

        If (lstView.SelectedIndices.Count <= 0) Then
            Exit Sub
        End If

        selIdx = lstView.Items(lstView.SelectedIndices(0)).ImageIndex
        If (selIdx.Equals(1)) Then ' Floors ..
            ' For "03 - Ground", Left gives "03", so floor 2 is passed, and Mid from position 6
            ' gives "Ground", the text after "NN - ".
            updateRoomCounters((Integer.Parse(Strings.Left(lstView.Items(lstView.SelectedIndices(0)).Text, 2)) - 1), Mid(lstView.Items(lstView.SelectedIndices(0)).Text, 6))
        Else
            updateRoomCounters()
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        frmReport.Size = frmReport.MinimumSize
        frmReport.ShowDialog(Me)
    End Sub

    Private Sub tsmDatiHotel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDatiHotel.Click
        ' The configuration dialog starts from what the main window currently shows, not from a
        ' new read of InitConf.
        frmConfig.lblTitle.Text = tsmDatiHotel.Text
        frmConfig.imgHotel.BackgroundImage = pnlHotelImg.BackgroundImage
        frmConfig.imgHotel.Invalidate()
        frmConfig.lblNomeHotel.Text = lblHotel.Text
        frmConfig.lblNomeHotel.BackColor = lblHotel.BackColor
        frmConfig.lblNomeHotel.ForeColor = lblHotel.ForeColor
        frmConfig.lblNomeHotel.Font = lblHotel.Font
        frmConfig.txtAdd1.Text = lblAdd1.Text
        frmConfig.txtAdd2.Text = lblAdd2.Text
        frmConfig.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Also runs when pbxClose calls Close. Anything other than Yes cancels the close; Yes records
    ''' a logout whose result is not checked.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim tmp As String

        tmp = getLanguageText(78) & " "
        If Len(mainUser.username) > 0 Then
            tmp += mainUser.username
        Else
            tmp += getLanguageText(81)
        End If
        tmp += " (" & getLanguageText(57) & " "
        If Len(mainUser.cardId) > 0 Then
            tmp = tmp & mainUser.cardId & ") "
        Else
            tmp = tmp & getLanguageText(81) & ") "
        End If
        tmp = tmp & getLanguageText(79) & " " & getLanguageText(80)
        If (frmMsgBox.frmMsgBox_Load(tmp, 2, 0, getLanguageText(26), Me, getLanguageText(38), getLanguageText(32), "") <> MsgBoxResult.Yes) Then
            e.Cancel = True
        Else
            sqlAddOperation(operation.iLOGOUT, "---", Me)
        End If
    End Sub

    Private Sub tsmSeriale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSeriale.Click
        frmSerial.Size = frmSerial.MinimumSize
        frmSerial.ShowDialog(Me)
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
        ' The window counts as "small" only when its size equals MinimumSize exactly; in any other
        ' size the button restores it to MinimumSize.
        If Me.Size = Me.MinimumSize Then
            Me.WindowState = FormWindowState.Maximized
            Me.CenterToScreen()
        Else
            Me.WindowState = FormWindowState.Normal
            Me.Size = Me.MinimumSize
            Me.CenterToScreen()
        End If
    End Sub

    Private Sub pbxMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMinimize.MouseEnter
        pbxMinimize.BackgroundImage = My.Resources.minimizeActive
    End Sub

    Private Sub pbxMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMinimize.MouseLeave
        pbxMinimize.BackgroundImage = My.Resources.minimizeInactive
    End Sub

    Private Sub pbxMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tsmAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAggiorna.Click
        ' ShowDialog blocks this handler until the dialog closes, while the timer keeps ticking,
        ' so the flag keeps the poll from using the programmer meanwhile.
        bSuspendPoll = True
        frmDataOra.ShowDialog(Me)
        bSuspendPoll = False
    End Sub

    Private Sub tsmAiuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAiuto.Click
        frmAbout.ShowDialog(Me)
    End Sub

    Private Sub lstViewRoom_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstViewRoom.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The context menu opens only for occupied rooms (image 17), so only they can be
            ' forced free.
            If Me.lstViewRoom.SelectedItems.Item(0).ImageIndex = 17 Then
                Me.ContextMnuRoom.Show(MousePosition)
            End If
        End If
    End Sub

    Private Sub tscmAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tscmAnnulla.Click
        ContextMnuRoom.Hide()
    End Sub

    ''' <summary>
    ''' After confirmation, forces the selected occupied room free. It finds the Camere row whose
    ''' stato is the room text followed by " (CheckIn)", builds the room code, deletes that room's
    ''' guest cards (tipo 1), marks the room free with its plain name as stato, records a forced
    ''' checkout, and refreshes the room list and counters.
    ''' </summary>
    Private Sub tscmLibera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tscmLibera.Click
        ' Forzatura a free della room ..
        ' Tolgo tutte le tessere come se fosse un check-out 
        Dim strSql As String
        Dim strRoom As String
        Dim textMsg As String = getLanguageText(236) & " " & getLanguageText(237)
        Dim dbRowSet As OleDbDataReader
        Dim cmdDB As OleDbConnection = New OleDbConnection
        Dim updDB(4) As String

        If (frmMsgBox.frmMsgBox_Load(textMsg, 2, 0, getLanguageText(26), Me, getLanguageText(38), getLanguageText(32), "") = MsgBoxResult.Yes) Then
            ' Single quotes in the room name are doubled; if no row comes back, the method returns
            ' without changes and the context menu is left as it is.
            dbRowSet = sqlGetRow("SELECT * FROM Camere WHERE stato = '" & Replace(lstViewRoom.SelectedItems.Item(0).Text, "'", "''") & " (CheckIn)'", Me, cmdDB)
            If dbRowSet Is Nothing Then Exit Sub
            ' The room code is two hex digits of IDPiano followed by two of IDStanza: floor 3,
            ' room 12 gives "030C".
            strRoom = Strings.Right("00" & Hex(dbRowSet.Item("IDPiano")), 2) & Strings.Right("00" & Hex(dbRowSet.Item("IDStanza")), 2)
            cmdDB.Close()

            strSql = "DELETE * FROM Tessere WHERE tipo = 1 AND rifCamera = '" & strRoom & "'"
            sqlUpdateTable(strSql, Me, True)

            updDB(0) = "UPDATE Camere SET Camere.libera = True, Camere.stato = '"
            updDB(1) = Replace(lstViewRoom.SelectedItems.Item(0).Text, "'", "''")
            updDB(2) = "' WHERE Camere.codStanza = '"
            updDB(3) = strRoom
            updDB(4) = "';"

            strSql = updDB(0) & updDB(1) & updDB(2) & updDB(3) & updDB(4)
            If Not sqlUpdateTable(strSql, Me, True) Then
                MsgBox(getLanguageText(170) & " " & lstViewRoom.SelectedItems.Item(0).Text & " " & getLanguageText(171))
            Else
                ' Imposta su Room il bottone di checkout ...
                If Not sqlAddOperation(operation.iFORCEDCHKOUT, "Room: " & lstViewRoom.SelectedItems.Item(0).Text & " - Card: All (Forced)", Me) Then
                    frmMsgBox.frmMsgBox_Load(getLanguageText(143), 1, 11, getLanguageText(17), Me, "OK", "", "")
                End If
            End If

            ' Mid(strRoom, 2, 1) is the second hex digit of the floor part: "030C" gives "3",
            ' which parsed as hex is 3.
            updateRoomView(Integer.Parse(Mid(strRoom, 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier))
            updateRoomCounters(Integer.Parse(Mid(strRoom, 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier))
        End If

        ContextMnuRoom.Hide()
    End Sub

    Private Sub tsmAperturePorta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAperturePorta.Click
        ' Suspends card polling while the door passage dialog is open, as tsmAggiorna_Click does.
        bSuspendPoll = True
        frmPassaggi.ShowDialog(Me)
        bSuspendPoll = False
    End Sub

#End Region


End Class
