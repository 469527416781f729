''' <summary>
''' Drives a serial-port card reader/programmer by framing hex-string commands, sending them and
''' decoding the replies into card status, serial number and data words. Every card operation
''' follows the same sequence: costruisciBuffer turns a hex command into an escaped frame with a CRC
''' in the shared myBuff, dataTx writes that buffer, and dataRx rebuilds the reply as a hex string.
''' The port moves through the status strings Unknown, Close and Open. canOpen must copy the
''' selected port into the configuration before openPort will act, and destroyCOMSettings drops it
''' back to Unknown. The last status code, the serial number and the read-once flags are module
''' fields, so searchCard can invalidate what readSN, readRollingCode and readWholeCard have cached.
''' </summary>
Module prgALB
    ''' <summary>
    ''' Returned by writeCard when every word was acknowledged; on failure it returns the failing
    ''' word index instead.
    ''' </summary>
    Public Const CARD_GENERATED_OK As Integer = 255
    Private port As IO.Ports.SerialPort
    ''' <summary>
    ''' Holds the last received byte as two uppercase hex characters; it is shared between dataRx
    ''' calls.
    ''' </summary>
    Private tmpByte As String
    ''' <summary>
    ''' Reply being assembled by dataRx as hex text (two characters per byte). dataTx clears it
    ''' before each send.
    ''' </summary>
    Private tmpString As String
    Private cfgPort As String = ""
    Private selPort As String = ""
    Private dbPort As String = ""
    Private statusPort As String = "Unknown"
    ''' <summary>
    ''' Receive state of the dataRx frame parser: 0 waits for 02, 1 is inside a frame, 2 follows a
    ''' 1B escape. It persists between calls.
    ''' </summary>
    Private bStatus As Integer = 0
    Private owner As IWin32Window = frmMain
    ''' <summary>
    ''' Last status byte from searchCard, clamped to 0..4. It starts at 0, so isCardPresent reads
    ''' True before any search.
    ''' </summary>
    Private cVal As Integer
    Private cardSN As String = ""
    Private bSNOk As Boolean = False
    ''' <summary>
    ''' Shared transmit buffer of 501 bytes, filled from index 0 by costruisciBuffer and sent by
    ''' dataTx, so one frame can be at most 501 bytes.
    ''' </summary>
    Dim myBuff(500) As Byte
    Dim bWordWasRead As Boolean = False
    Dim bRollWasRead As Boolean = False
    ''' <summary>
    ''' The getter reports the result of the last searchCard without polling. Only status 1 counts
    ''' as absent. Assigning True runs a new search.
    ''' </summary>
    Public Property isCardPresent() As Boolean
        Get
            Return cVal <> 1
        End Get
        Set(ByVal value As Boolean)
           If value = True Then searchCard()
        End Set
    End Property
    Public Property isRollDataRead() As Boolean
        Get
            Return bRollWasRead
        End Get
        Set(ByVal value As Boolean)
            bRollWasRead = value
        End Set
    End Property
    Public Property isWordDataRead() As Boolean
        Get
            Return bWordWasRead
        End Get
        Set(ByVal value As Boolean)
            bWordWasRead = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the live port state; assignments are ignored.
    ''' </summary>
    Public Property isPortOpen() As Boolean
        Get
            Return port.IsOpen
        End Get
        Set(ByVal value As Boolean)
            'NOP
        End Set
    End Property
    Public Property SNisOk() As Boolean
        Get
            Return bSNOk
        End Get
        Set(ByVal value As Boolean)
            bSNOk = value
        End Set
    End Property
    Public Property cardSerialNr() As String
        Get
            Return cardSN
        End Get
        Set(ByVal value As String)
            cardSN = value
        End Set
    End Property
    ''' <summary>
    ''' Reading this forces a fresh serial-number query to the card, replacing the cached value,
    ''' whereas cardSerialNr only returns the cache.
    ''' </summary>
    Public Property newSerialNr() As String
        Get
            readSN(True)
            Return cardSN
        End Get
        Set(ByVal value As String)
            cardSN = value
        End Set
    End Property
    Public Property portName() As String
        Get
            Return port.PortName
        End Get
        Set(ByVal value As String)
            port.PortName = value
        End Set
    End Property


    Public Property configuredPort() As String
        Get
            Return cfgPort
        End Get
        Set(ByVal value As String)
            cfgPort = value
        End Set
    End Property

    Public Property selectedPort() As String
        Get
            Return selPort
        End Get
        Set(ByVal value As String)
            selPort = value
        End Set
    End Property

    Public Property dbasePort() As String
        Get
            Return dbPort
        End Get
        Set(ByVal value As String)
            dbPort = value
        End Set
    End Property

    Public Property status() As String
        Get
            Return statusPort
        End Get
        Set(ByVal value As String)
            statusPort = value
        End Set
    End Property

    Public Function createPort() As Boolean
        port = New IO.Ports.SerialPort()
        Return True
    End Function

    ''' <summary>
    ''' Promotes the selected port to the configured one and sets status to Close, which is the
    ''' state openPort needs before it will open. It refuses while the port is open or no port is
    ''' selected.
    ''' </summary>
    Public Function canOpen() As Boolean
        If Not isPortOpen And Not selectedPort = "Unknown" Then
            configuredPort = selectedPort
            status = "Close"
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Sends command 0E without reading a reply, then waits 500 ms (SCR-ALBM1) or 1500 ms while
    ''' pumping UI messages so the form stays responsive. It returns False only when the send fails.
    ''' </summary>
    Public Function sendReset() As Boolean
        Dim strNo As String
        Dim cmdIdx As Integer
        Dim sWatch As New Stopwatch
        Dim tOut As Integer

        If frmMain.prgKind = "SCR-ALBM1" Then tOut = 500 Else tOut = 1500
        strNo = "0E"
        ' With escaping on, "0E" needs no escape, so the frame is 02, 0E, CRC, 03: four bytes,
        ' unless the CRC itself must be escaped.
        cmdIdx = costruisciBuffer(strNo, True)
        If dataTx(0, cmdIdx) Then
            sWatch.Reset()
            sWatch.Start()
            Do
                My.Application.DoEvents()
            Loop While sWatch.ElapsedMilliseconds <= tOut
        Else
            Return False
        End If
        Return True
    End Function
    Public Sub closePort()
        port.Close()
        statusPort = "Close"
    End Sub

    ''' <summary>
    ''' Acts as a toggle: Open closes the port, and Close configures and opens it. Unknown or an
    ''' empty configured name returns False. Any other status string returns True without touching
    ''' the port.
    ''' </summary>
    Public Function openPort() As Boolean
        If statusPort = "Unknown" Then
            Return False
        Else
            If cfgPort = Nothing Then
                Return False
            Else
                If cfgPort.ToString = "" Then
                    Return False
                Else
                    Try
                        If statusPort = "Open" Then
                            port.Close()
                            statusPort = "Close"
                        Else
                            If statusPort = "Close" Then
                                If port Is Nothing Then createPort()
                                ' Fixed link settings: 115200 baud, 8 data bits, no parity, one
                                ' stop bit, no handshake, with RTS and DTR low.
                                With port
                                    .PortName = cfgPort
                                    .BaudRate = 115200
                                    .StopBits = IO.Ports.StopBits.One
                                    .Parity = IO.Ports.Parity.None
                                    .DataBits = 8
                                    .RtsEnable = False
                                    .Handshake = IO.Ports.Handshake.None
                                    .DtrEnable = False
                                    .Handshake = IO.Ports.Handshake.None
                                    .Open()
                                End With
                                statusPort = "Open"

                            End If
                        End If
                    Catch ex As ObjectDisposedException
                        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
                        Return False
                    Catch ex As IO.IOException
                        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
                        Return False
                    Catch ex As UnauthorizedAccessException
                        ' Access denied also discards the configuration, so canOpen has to run
                        ' again before another open.
                        destroyCOMSettings()
                        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
                        Return False
                    End Try
                    Return True
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Closes the port and reports any error. The Finally block always clears the configured port
    ''' and sets status to Unknown, which blocks openPort until canOpen runs.
    ''' </summary>
    Public Sub destroyCOMSettings()
        Try
            port.Close()

        Catch ex As ObjectDisposedException
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As UnauthorizedAccessException
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As InvalidOperationException
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Finally
            cfgPort = ""
            statusPort = "Unknown"
        End Try
    End Sub

    ''' <summary>
    ''' Writes ilen bytes of myBuff starting at idx, with a 10-second write timeout. A disposed or
    ''' closed port just returns False. Access errors and any other exception, including a write
    ''' timeout, also reset the port configuration.
    ''' </summary>
    Public Function dataTx(idx As Integer, ilen As Integer) As Boolean
        Try
            tmpString = ""
            port.WriteTimeout = 10000
            port.Write(myBuff, idx, ilen)
            Return True
        Catch ex As ObjectDisposedException
            Return False
        Catch ex As UnauthorizedAccessException
            destroyCOMSettings()
            Return False
        Catch ex As InvalidOperationException
            Return False
        Catch ex As Exception
            destroyCOMSettings()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties the driver's receive buffer by reading every pending byte, so stale bytes do not
    ''' enter the next reply.
    ''' </summary>
    Public Sub flushBufferRx()
        Dim tmpDato As String = ""
        If port.BytesToRead = 0 Then Exit Sub
        Do
            tmpDato &= Right("00" & Format(port.ReadByte, "X"), 2) & Chr(32)
        Loop While port.BytesToRead > 0
    End Sub

    ''' <summary>
    ''' Collects one reply as hex text. len counts characters, not bytes: 10 means five bytes
    ''' including the 02 and 03 markers. The escape byte 1B itself is never stored. The loop stops
    ''' when exactly len characters are collected or tmr milliseconds pass, and only an exact-length
    ''' result is returned; otherwise the result is an empty string. While the port is closed, the
    ''' loop just spins until the timeout.
    ''' </summary>
    Public Function dataRx(len As Integer, Optional tmr As Integer = 1000) As Object
        Dim sWatch As New Stopwatch

        sWatch.Restart()
        Try
            Do
                If port.IsOpen Then
                    If port.BytesToRead > 0 Then
                        tmpByte = Right("00" & Format(port.ReadByte, "X"), 2)
                        Select Case bStatus
                            ' Bytes before a 02 start marker are discarded.
                            Case 0
                                If tmpByte = "02" Then
                                    tmpString = tmpByte
                                    bStatus = 1
                                End If
                            Case 1
                                If tmpByte = "1B" Then
                                    bStatus = 2
                                Else
                                    ' The end marker is kept and the parser returns to waiting, so
                                    ' any bytes that arrive after it are dropped until the next
                                    ' 02.
                                    If tmpByte = "03" Then
                                        tmpString = tmpString & tmpByte
                                        bStatus = 0
                                    Else
                                        tmpString = tmpString & tmpByte
                                    End If
                                End If
                            ' After 1B only an escaped 02, 03 or 1B is stored as data, and the
                            ' parser goes back to state 1. Any other byte is dropped and the
                            ' parser stays in state 2.
                            Case 2
                                If tmpByte = "02" Or tmpByte = "03" Or tmpByte = "1B" Then
                                    tmpString = tmpString & tmpByte
                                    bStatus = 1
                                End If
                        End Select
                    End If
                End If
            Loop While Not ((Strings.Len(tmpString) = len) Or (sWatch.ElapsedMilliseconds > tmr))
            ' The Return value is captured before the Finally block clears tmpString, so the
            ' caller still receives the full reply.
            If Strings.Len(tmpString) = len Then Return tmpString
        Catch ex As ObjectDisposedException
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As UnauthorizedAccessException
            destroyCOMSettings()
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As InvalidOperationException
            destroyCOMSettings()
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Catch ex As Exception
            destroyCOMSettings()
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 10, frmMain.getLanguageText(0, 255), owner, "OK", "", "")
        Finally
            tmpString = ""
        End Try
        Return tmpString

    End Function
    ''' <summary>
    ''' Polls the reader with command 16 and expects a five-byte reply. The third byte is the
    ''' status: 0 means a card is ready, so its serial number is read; 1 means no card, which also
    ''' forgets the cached data words; other values clear the serial number. It returns True
    ''' whenever a reply arrived.
    ''' </summary>
    Public Function searchCard() As Boolean
        Dim rcvd As String
        Dim strNo As String
        Dim cmdIdx As Integer
        If port.IsOpen Then
            strNo = "16"
            cmdIdx = costruisciBuffer(strNo)
            dataTx(0, cmdIdx)
            rcvd = dataRx(10)
            If Not rcvd = "" Then
                ' Characters 5-6 are the third byte (after 02 and one more). Values above 3 are
                ' clamped to 4, which also serves as the index of the card image shown on the main
                ' form.
                cVal = Int32.Parse(Mid(rcvd, 5, 2), Globalization.NumberStyles.AllowHexSpecifier)
                ' RICEZIONE 0.5
                If cVal > 3 Then cVal = 4
                ' FINE RICEZIONE 0.5
                frmMain.pbxCard.Image = frmMain.imgCard.Images(cVal)
                If Not cVal = 0 Then
                    bSNOk = False
                    cardSN = ""
                    If cVal = 1 Then
                        bWordWasRead = False
                        bRollWasRead = False
                    End If
                Else
                    bSNOk = readSN()
                End If
                Return True
            End If
        End If
        bSNOk = False
        cardSN = ""
        Return False
    End Function

    ''' <summary>
    ''' Unless forced, an already known serial number is kept and no query is sent. Command 11 with
    ''' argument 80 returns an eight-byte reply. Bytes three to six are the serial number, stored in
    ''' reversed byte order, so "12345678" becomes "78563412".
    ''' </summary>
    Public Function readSN(Optional forceRead As Boolean = False) As Boolean
        Dim rcvd As String
        Dim strNo As String
        Dim cmdIdx As Integer

        If port.IsOpen Then
            'evito che alcune schede restituiscano SN = FFFFFFFFF
            If Not (cardSN = "") And Not forceRead Then Return True
            strNo = "1180"
            cmdIdx = costruisciBuffer(strNo)
            If dataTx(0, cmdIdx) Then
                rcvd = dataRx(16)
                If Not rcvd = "" Then
                    rcvd = Mid(rcvd, 5, 8)
                    cardSN = revertByteString(rcvd)
                    Return True
                End If
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Reads the six words at addresses 0C, 10, 14, 18, 1C and 20 into cardWords(3..8); for
    ''' example, j = 20 sends "1114" and fills cardWords(5). This needs a valid serial number. Any
    ''' failure returns False without setting the flag, so the next call starts again from the first
    ''' word. Once all six succeed, later calls return True without talking to the card.
    ''' </summary>
    Public Function readRollingCode() As Boolean
        Dim rcvd As String
        Dim strNo As String
        Dim cmdIdx As Integer
        Dim j As Integer

        If bRollWasRead Then
            Return True
        Else
            If isPortOpen And SNisOk = True Then
                For j = 12 To 32 Step 4
                    strNo = "11" & Right("0" & Hex(j), 2)
                    ' Escaping is skipped. The addresses sent (multiples of 4 up to 84) never
                    ' equal 02, 03 or 1B, so the frame stays unambiguous.
                    cmdIdx = costruisciBuffer(strNo, False)

                    If dataTx(0, cmdIdx) Then
                        rcvd = dataRx(16, 10000)
                        If Not rcvd = "" Then
                            rcvd = Mid(rcvd, 5, 8)
                            cardWords(j \ 4) = revertByteString(rcvd)
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Next
                bRollWasRead = True
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Like readRollingCode, but it covers 31 words, addresses 0C through 84, stored in
    ''' cardWords(3..33). Each read may wait up to 10 seconds.
    ''' </summary>
    Public Function readWholeCard() As Boolean
        Dim rcvd As String
        Dim strNo As String
        Dim cmdIdx As Integer
        Dim j As Integer

        If bWordWasRead Then
            Return True
        Else
            If isPortOpen And SNisOk = True Then
                For j = 12 To 132 Step 4
                    strNo = "11" & Right("0" & Hex(j), 2)
                    cmdIdx = costruisciBuffer(strNo, False)

                    If dataTx(0, cmdIdx) Then
                        rcvd = dataRx(16, 10000)
                        If Not rcvd = "" Then
                            rcvd = Mid(rcvd, 5, 8)
                            cardWords(j \ 4) = revertByteString(rcvd)
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Next
                bWordWasRead = True
                Return True
            Else
                Return False
            End If
        End If
        
    End Function

    ''' <summary>
    ''' Reverses the order of two-character byte pairs: "A1B2C3" becomes "C3B2A1". An odd trailing
    ''' character is dropped.
    ''' </summary>
    Public Function revertByteString(ByVal sIn As String) As String
        Dim idx As Integer
        Dim sOut As String = ""

        For idx = 1 To Len(sIn) - 1 Step 2
            sOut = Mid(sIn, idx, 2) & sOut
        Next

        Return sOut

    End Function

    ''' <summary>
    ''' Checks a reply as returned by dataRx, with the markers still present. The byte just before
    ''' the 03 end marker must equal the CRC of everything between the 02 start marker and that
    ''' byte. Replies shorter than 8 characters give False.
    ''' </summary>
    Private Function checkRcvdCRC(ByVal msg As String) As Boolean

        Dim chkBytes As String
        Dim crcByte As String
        Dim chk As Boolean = False

        ' For "02AABBCC03" the received CRC is Mid(msg, 7, 2) = "CC", and the CRC is computed over
        ' Mid(msg, 3, 4) = "AABB".
        If Len(msg) < 8 Then Exit Function
        'lettura dei byte di CRC ricevuti
        chkBytes = Mid(msg, Len(msg) - 3, 2)
        'calcolo del CRC della stringa
        crcByte = Right("0" + calcolaCRC(Mid(msg, 3, Len(msg) - 6)), 2)
        'controllo
        If chkBytes = crcByte Then chk = True

        Return chk
    End Function

    ''' <summary>
    ''' Computes an 8-bit CRC over a hex string, processing each byte LSB first with the reflected
    ''' polynomial 8C and an initial value of 0. For example, "01" yields "5E". Hex drops a leading
    ''' zero, so callers pad the result to two characters.
    ''' </summary>
    Public Function calcolaCRC(ByVal msg As String)

        Dim CrcByte As Byte
        Dim DatoByte As Byte
        Dim j As Integer
        Dim idx As Integer
        Dim tipo_46x As Boolean = False
        CrcByte = 0
        For idx = 1 To Len(msg) Step 2
            DatoByte = Int32.Parse(Mid(msg, idx, 2), Globalization.NumberStyles.AllowHexSpecifier)
            CrcByte = CrcByte Xor DatoByte
            For j = 0 To 7
                If CrcByte And &H1 Then
                    CrcByte = (CrcByte >> 1) Xor &H8C
                Else
                    CrcByte >>= 1
                End If
            Next
        Next
        Return Hex(CrcByte)
    End Function

    ''' <summary>
    ''' Exposes the transmit array itself, so changes made by the caller alter the next frame sent.
    ''' </summary>
    Public Function getBuffer() As Byte()
        Return myBuff
    End Function
    ''' <summary>
    ''' Builds a frame in myBuff and returns its length in bytes. With chk set, data bytes equal to
    ''' 02, 03 or 1B get a 1B prefix, so "1302" becomes "131B02". The CRC is taken over the
    ''' unescaped message and is always escaped the same way. The frame then gets a leading 02 and a
    ''' trailing 03.
    ''' </summary>
    Public Function costruisciBuffer(ByVal msg As String, Optional ByVal chk As Boolean = True)

        Dim crcByte As String
        Dim Buffer As String = ""
        Dim j As Integer
        Dim msgLen As Integer
        Dim k As String
        If chk Then
            For j = 1 To Len(msg) - 1 Step 2
                'aggiunta doppio 1B per doc
                k = Mid(msg, j, 2)
                If k = "02" Or k = "03" Or k = "1B" Then
                    Buffer &= "1B" & k
                Else
                    Buffer &= k
                End If
            Next
        Else
            Buffer = msg
        End If
        crcByte = Right("0" + calcolaCRC(msg), 2)
        If crcByte = "02" Or crcByte = "03" Or crcByte = "1B" Then crcByte = ("1B" & crcByte)
        Buffer = "02" & Buffer & crcByte & "03"

        'buffer di INVIO
        For j = 1 To Len(Buffer) Step 2
            myBuff((j - 1) \ 2) = Int32.Parse(Mid(Buffer, j, 2), Globalization.NumberStyles.AllowHexSpecifier)
        Next
        ' After the loop, j equals the string length plus 1. An eight-character frame therefore
        ' leaves j = 9, giving 4 bytes.
        Return (j - 1) \ 2

    End Function
    ''' <summary>
    ''' Writes master words 3..8 to addresses 0C..20 with command 13, waiting tOut milliseconds
    ''' after each one without reading any reply. The default 20 ms becomes 400 ms unless the
    ''' program kind is SCR-ALBM1. It returns False at the first failed send.
    ''' </summary>
    Public Function writeRollingCode(Optional tOut As Integer = 20) As Boolean
        Dim strNo As String
        Dim cmdIdx As Integer
        Dim idx As Integer
        Dim sWatch As New Stopwatch

        If Not frmMain.prgKind = "SCR-ALBM1" Then
            tOut = tOut * 20
        End If
        writeRollingCode = False
        ' Programmazione contatore
        If isPortOpen Then
            For idx = 12 To 32 Step 4
                strNo = "13" & Right("0" & Hex(idx), 2) & revertByteString(frmMaster.masterWords(idx \ 4))
                cmdIdx = costruisciBuffer(strNo, True)
                If dataTx(0, cmdIdx) Then
                    sWatch.Reset()
                    sWatch.Start()

                    ' Busy-waits without pumping messages, so the UI is frozen for the pause.
                    Do
                    Loop While sWatch.ElapsedMilliseconds <= tOut

                Else
                    Exit Function
                End If
            Next
            writeRollingCode = True
        End If

    End Function

    ''' <summary>
    ''' Writes dati(dStart..dEnd) to addresses idx*4, waiting 10 ms before each packet (200 ms
    ''' unless SCR-ALBM1). Each packet must get a four-byte reply whose second byte is 06.
    ''' </summary>
    Public Function writeCard(dati() As String, dStart As Integer, dEnd As Integer) As Integer
        Dim strNo As String
        Dim rcvdData As String
        Dim cmdIdx As Integer
        Dim idx As Integer
        Dim sWatch As New Stopwatch
        Dim tOut As Integer

        tOut = 10
        If Not frmMain.prgKind = "SCR-ALBM1" Then tOut = tOut * 20

        For idx = dStart To dEnd
            ' The address is kept to two hex digits, so only the low byte of idx*4 is sent.
            strNo = "13" & Right("00" & Hex(idx * 4), 2) & revertByteString(dati(idx))
            cmdIdx = costruisciBuffer(strNo, True)
            ' Setting the result before sending means any early exit returns the index of the word
            ' that failed; with dStart 3 and a bad reply at word 5, the result is 5.
            writeCard = idx
            'attesa fra un pacchetto e il successivo
            sWatch.Restart()
            Do
            Loop While sWatch.ElapsedMilliseconds < tOut
            sWatch.Stop()
            'invio del pacchetto
            If dataTx(0, cmdIdx) Then
                'attesa e ricezione della risposta
                rcvdData = dataRx(8, 500)
                'controllo CRC (06)
                If Not rcvdData = "" Then
                    rcvdData = Mid(rcvdData, 3, 2)
                    If Not rcvdData = "06" Then
                        Exit Function
                    End If
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        Next
        Return CARD_GENERATED_OK
    End Function


End Module
