Module CardInterface
    Structure CardData
        Dim codStanza As String    'cod stanza                                  BCD      16 bit (n 4)
        Dim codImpianto As UShort  'cod impianto                                HEX      16 bit (midw 5, 4)
        Dim type As Byte           'tipo                                        HEX
        Dim subCodImpianto As Byte 'Sub-cod Impianto                            HEX
        Dim codCliente As UShort   'cod Cliente                                 HEX      16 bit (right 4)
        Dim bDataFine As Boolean
        Dim fineValidita As String 'data fine validita                           BCD      3 byte (midw 5, 6)
        Dim payIdx As Byte         '                                            HEX
        Dim tmrCortesia As Byte    'Timer cortesia                              HEX      3 byte (mid 3, 2)
        Dim tmrSerratura As Byte   'timer serratura (ch relè)                   HEX      3 byte (mid 5, 2)
        Dim areaIdx As Byte        '                                            HEX
        Dim tmrLuceCamera As Byte  'Timer luce camera                           HEX      3 byte (midw 5, 2)
        Dim tmrOffClima As Byte    'Timer (off climatizzazione ripristino porta HEX      3 byte (right 2)
        Dim bDataInizio As Boolean
        Dim inizioValidita As String             'data inizio validita ordine YY/MM/DD      BCD      3 byte (midw 5, 6)
        Dim ggAbilitati As Byte    'word 7: Giorni abilitati                    BMP      4 bit
        Dim modoAccesso As Byte    'word 7: modo di accesso periodi             BMP      4 bit (mid 3, 1)
        Dim gender As Byte         'word 7: tipo di abilitazione				  BMP      8 bit (right 10 e 11)
        Dim flag As Byte
        Dim bOraFine As Boolean
        Dim oraFine As String      'word 8: fascia oraria fine  n 4             BCD      2 byte (mid 3, 4)
        Dim bOraInizio As Boolean
        Dim oraInizio As String    'word 8: fascia oraria inizio n 4            BCD      2 byte (right 4)
        Dim word9 As UInteger       'word 9: aree servizio scalare               BMP      10 bit (bit 18..9)
        Dim parGenMonetica As UInteger    'word 10: parametri generali monetica        BMP      32 bit
        Dim moneticaWordA As UInteger     'word A: parametri monetica A                BMP      32 bit
        Dim moneticaWordB As UInteger     'word B: parametri monetica B                BMP      32 bit
        Dim rifAbilitazioni As UShort     'word C: rif abilitazioni
        Dim rifZone As UShort             'word D: rif aree
        Dim bmpStanzeAbilitate() As UInteger 'world E - F - 10 - 11: stanze abilitate
        Dim bmpAreeComuni() As UInteger '20 - 21    : aree comuni
        Dim bdataServScalareStanza() As Boolean 'word 12 - 13 - 14 : servizio a scalare stanza
        Dim dataServScalareStanza() As String
        Dim creditiServScalareStanza() As Byte
        Dim bdataServScalareAccessi() As Boolean '18 - 19 - 1A - 1B - 1C - 1D - 1E - 1F    : servizio a scalare accessi
        Dim dataServScalareAccessi() As String
        Dim creditiServScalareAccessi() As Byte
        Dim dsnCarta As String     'flusso 32: dsn carta
    End Structure

    Public cardWords(0 To 35) As String
    Private bDecoded As Boolean = False

    Public Property isCardDecoded() As Boolean
        Get
            Return bDecoded
        End Get
        Set(ByVal value As Boolean)
            bDecoded = value
        End Set
    End Property

    ''' <summary>
    ''' Expects at least 33 hex words (indices 3 to 32 are read), each 8 characters long. Any index
    ''' or parse failure drops into the Catch, so the result is either fully decoded or empty.
    ''' </summary>
    Public Function retrieveCardData(ByVal rawData() As String) As CardData
        Dim cd As CardData
        cd.bmpAreeComuni = New UInteger(0 To 2) {}
        cd.bmpStanzeAbilitate = New UInteger(0 To 4) {}
        cd.creditiServScalareAccessi = New Byte(0 To 8) {}
        cd.creditiServScalareStanza = New Byte(0 To 4) {}
        cd.dataServScalareAccessi = New String(0 To 8) {}
        cd.dataServScalareStanza = New String(0 To 4) {}
        cd.bdataServScalareAccessi = New Boolean(0 To 8) {}
        cd.bdataServScalareStanza = New Boolean(0 To 4) {}
        Dim i As Integer
        Try
            ' The room code is BCD, so its digits are taken as text. Example: with word 3 =
            ' "0102ABCD", codStanza is "0102" and codImpianto is &HABCD = 43981.
            cd.codStanza = Left(rawData(3), 4)                                                       'word 3 e 4 : cod stanza
            cd.codImpianto = (UShort.Parse(Right(rawData(3), 4), Globalization.NumberStyles.AllowHexSpecifier))     'word 5 e 6 : cod. imp
            cd.type = (Byte.Parse(Left(rawData(4), 2), Globalization.NumberStyles.AllowHexSpecifier))
            cd.subCodImpianto = (Byte.Parse(Mid(rawData(4), 3, 2), Globalization.NumberStyles.AllowHexSpecifier))
            cd.codCliente = (UShort.Parse(Right(rawData(4), 4), Globalization.NumberStyles.AllowHexSpecifier))       'word 1 : dati cliente
            ' Both all-F and all-zero mean "no end date". Types 6, 7 and 8 never carry one.
            If (rawData(5) = "FFFFFFFF") Or (rawData(5) = "00000000") Or cd.type = 6 Or cd.type = 7 Or cd.type = 8 Then
                cd.bDataFine = False
                cd.fineValidita = "FF/FF/FFFF - FF"                                                   'word 0: data fine validita
            Else
                cd.bDataFine = True
                ' Word 5 is laid out YYMMDDhh. Example: "99123108" becomes "31/12/2099 - 08". The
                ' century is always taken as 20.
                cd.fineValidita = Mid(rawData(5), 5, 2) & "/" & Mid(rawData(5), 3, 2) & "/20" & Left(rawData(5), 2) & " - " & Right(rawData(5), 2)
            End If
            ' Only the first 6 characters are tested, because the last byte of word 6 is not part
            ' of the start date.
            If (Left(rawData(6), 6) = "FFFFFF") Or (Left(rawData(6), 6) = "000000") Or cd.type = 6 Or cd.type = 7 Or cd.type = 8 Then
                cd.bDataInizio = False
                cd.inizioValidita = "FF/FF/FFFF - FF"                                                 'word 0: data inizio validita
            Else
                cd.bDataInizio = True
                cd.inizioValidita = Mid(rawData(6), 5, 2) & "/" & Mid(rawData(6), 3, 2) & "/20" & Left(rawData(6), 2)
                ' The hour is not read from the card. The start date is always reported with "12".
                cd.inizioValidita = cd.inizioValidita & " - " & "12"
            End If
            ' For types 6 and 7, words 5 and 6 hold payment, area and timer bytes instead of
            ' dates. This is why the date branches above skip these types. areaIdx and payIdx
            ' share word 5 with the timers.
            If cd.type = 6 Or cd.type = 7 Then
                cd.flag = (Byte.Parse(Right(rawData(7), 2), Globalization.NumberStyles.AllowHexSpecifier))
                cd.areaIdx = (Byte.Parse(Right(rawData(5), 2), Globalization.NumberStyles.AllowHexSpecifier))
                cd.payIdx = (Byte.Parse(Left(rawData(5), 2), Globalization.NumberStyles.AllowHexSpecifier))   'byte 2 : Idx pagamento
                cd.tmrCortesia = (Byte.Parse(Mid(rawData(5), 3, 2), Globalization.NumberStyles.AllowHexSpecifier))
                cd.tmrSerratura = (Byte.Parse(Mid(rawData(5), 5, 2), Globalization.NumberStyles.AllowHexSpecifier))
                cd.tmrLuceCamera = (Byte.Parse(Mid(rawData(6), 5, 2), Globalization.NumberStyles.AllowHexSpecifier))
                cd.tmrOffClima = (Byte.Parse(Right(rawData(6), 2), Globalization.NumberStyles.AllowHexSpecifier))    'word 1 : dati in carta
            End If
            ' End and start are both set or both cleared. A card never has only one bound.
            If rawData(8) = "FFFFFFFF" Or rawData(8) = "00000000" Or cd.type = 6 Or cd.type = 7 Or cd.type = 8 Then 'word 3 : fascia oraria
                cd.bOraFine = False
                cd.bOraInizio = False
                cd.oraFine = "FF:FF"
                cd.oraInizio = "FF:FF"
            Else
                cd.bOraFine = True
                cd.bOraInizio = True
                ' Each time is stored with its two bytes swapped. Example: word "00180008" gives
                ' oraFine "1800" and oraInizio "0800".
                cd.oraFine = Mid(rawData(8), 3, 2) & Left(rawData(8), 2)
                cd.oraInizio = Right(rawData(8), 2) & Mid(rawData(8), 5, 2)
            End If
            cd.word9 = (UInteger.Parse(rawData(9), Globalization.NumberStyles.AllowHexSpecifier))        'word 9: aree servizio scalare               BMP      10 bit (bit 18..9)
            cd.parGenMonetica = (UInteger.Parse(rawData(10), Globalization.NumberStyles.AllowHexSpecifier))        'word B : parametri monetica
            cd.moneticaWordA = (UInteger.Parse(rawData(11), Globalization.NumberStyles.AllowHexSpecifier))       'word C : data e ora ultimo accesso monetica
            cd.moneticaWordB = (UInteger.Parse(rawData(12), Globalization.NumberStyles.AllowHexSpecifier))
            ' Word 13 is split into two 16-bit halves. The left half is enablements and the right
            ' half is zones.
            cd.rifAbilitazioni = (UShort.Parse(Left(rawData(13), 4), Globalization.NumberStyles.AllowHexSpecifier))    'word D : rif abilitazioni e rif aree
            cd.rifZone = (UShort.Parse(Right(rawData(13), 4), Globalization.NumberStyles.AllowHexSpecifier))

            For i = 0 To 3 'word 14 - 15 - 16 - 17 : abilitazioni stanze ausiliario
                cd.bmpStanzeAbilitate(i) = (UInteger.Parse(rawData(14 + i), Globalization.NumberStyles.AllowHexSpecifier))
            Next

            For i = 0 To 1
                cd.bmpAreeComuni(i) = (UInteger.Parse(rawData(18 + i), Globalization.NumberStyles.AllowHexSpecifier))
            Next

            ' Words 20 to 23 fill slots 0 to 3. "00000000" marks an empty slot with 0 credits. The
            ' credits are the last byte, so "0A" gives 10. A leading "FFFFFF" means the slot has
            ' no date.
            For i = 0 To 3  'word 12 - 13 - 14 : servizio a scalare stanza
                If rawData(20 + i) <> "00000000" Then
                    cd.bdataServScalareStanza(i) = True
                    cd.creditiServScalareStanza(i) = (Byte.Parse(Right(rawData(20 + i), 2), Globalization.NumberStyles.AllowHexSpecifier))
                    If Left(rawData(20 + i), 6) = "FFFFFF" Then
                        cd.dataServScalareStanza(i) = "FF/FF/FFFF"
                    Else
                        ' Example: "9912310A" gives "31/12/2099" and 10 credits.
                        cd.dataServScalareStanza(i) = Mid(rawData(20 + i), 5, 2) & "/" & Mid(rawData(20 + i), 3, 2) & "/20" & Left(rawData(20 + i), 2)
                    End If
                Else
                    cd.bdataServScalareStanza(i) = False
                    cd.creditiServScalareStanza(i) = 0
                    cd.dataServScalareStanza(i) = "00/00/0000"
                End If
            Next

            ' Words 24 to 31 fill slots 0 to 7, with the same layout and empty and no-date rules
            ' as the room slots.
            For i = 0 To 7  'word 18 - 19 - 1A - 1B - 1C - 1D - 1E - 1F    : servizio a scalare accessi
                If rawData(24 + i) <> "00000000" Then
                    cd.bdataServScalareAccessi(i) = True
                    cd.creditiServScalareAccessi(i) = (Byte.Parse(Right(rawData(24 + i), 2), Globalization.NumberStyles.AllowHexSpecifier))
                    If Left(rawData(24 + i), 6) = "FFFFFF" Then
                        cd.dataServScalareAccessi(i) = "FF/FF/FFFF"
                    Else
                        cd.dataServScalareAccessi(i) = Mid(rawData(24 + i), 5, 2) & "/" & Mid(rawData(24 + i), 3, 2) & "/20" & Left(rawData(24 + i), 2)
                    End If
                Else
                    cd.bdataServScalareAccessi(i) = False
                    cd.creditiServScalareAccessi(i) = 0
                    cd.dataServScalareAccessi(i) = "00/00/0000"
                End If
            Next
            ' The DSN is kept as the raw hex text and is not parsed.
            cd.dsnCarta = rawData(32)   'word 1f : dsn carta
            ' Set only after every field has parsed, so it is never True for a half-decoded card.
            bDecoded = True
            Return cd

        Catch ex As Exception
            ' CardData is a Structure, so Nothing gives a default instance: numbers zero, strings
            ' and arrays Nothing. Callers must check isCardDecoded or the arrays before use, so
            ' this path clears bDecoded.
            bDecoded = False
            Return Nothing
        End Try
    End Function

End Module
