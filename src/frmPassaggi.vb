''' <summary>
''' Downloads the passage records stored in a device reached through prgALB and writes them as a
''' table into a text report in the application folder. btnUpdate_Click runs a fixed exchange. It
''' sends a "04" frame, sends a handshake frame twice, then sends a query whose reply gives the
''' highest record index, and then one query per record. Each reply must carry an expected prefix
''' before its fields are decoded. Any failed step ends in sendStopMON, which sends "05" and can
''' show pnlWait for ten tmrRefresh ticks. Timestamps go through retrieveDateTime, which uses
''' daysToMonth, and card types come from cards; both tables are filled in frmPassaggi_Load.
''' </summary>
Public Class frmPassaggi
    ''' <summary>
    ''' Ticks of tmrRefresh left before pnlWait is hidden; 0 means no countdown is running.
    ''' </summary>
    Private iShowTime As Integer
    ''' <summary>
    ''' Entry m holds the days of a common year before 0-based month m, so entry 12 is 365; leap
    ''' days are added by the callers.
    ''' </summary>
    Private daysToMonth(13) ' Serve allungare di 1 il vettore perchè ad Excel risulta più comodo usare 1=Gennaio,...,12=Dicembre. Il tredicesimo mese serve solo per identificare la fine dell'anno!
    ''' <summary>
    ''' Card-type names read by a single hex digit of a record, so only indexes 0 to 15 are used;
    ''' each name is 11 characters to fit the Type column.
    ''' </summary>
    Private cards(17 - 1) As String

    Private Sub pbxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.Click

        Me.Close()

    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter

        pbxClose.BackgroundImage = My.Resources.closeActive

    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave

        pbxClose.BackgroundImage = My.Resources.closeInactive

    End Sub

    ''' <summary>
    ''' Replies are read as hex text, and Mid is 1-based, so characters 3-4 are the second byte. An
    ''' empty or unexpected reply stops the device with the wait panel shown, and steps are spaced
    ''' by 200 ms pauses.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' Replaced by the array getBuffer returns, so its initial size plays no part.
        Dim bufferAssociationTable(500) As Byte

        Dim fileExist As String
        Dim fileNr As Integer
        Dim result As Integer

        Dim checksum As String
        Dim returnData As String
        Dim serialNr As String
        Dim timeStamp As String
        Dim card_number As String

        Dim prevPassEvent As Integer

        Dim Wait1 = New Stopwatch

        'befor download validity data...
        If prgALB.status <> "Open" Then
            ' With the link not Open the click does nothing, and not even the wait panel appears.
            Exit Sub
        End If

        ' Drops bytes already received so the next read belongs to the "04" frame.
        prgALB.flushBufferRx()

        result = prgALB.costruisciBuffer("04", True)
        prgALB.dataTx(0, result)
        returnData = prgALB.dataRx(8, 1000)
        If returnData <> "" Then
            If Mid(returnData, 3, 2) <> "06" Then
                sendStopMON(True)
                Exit Sub
            End If
        Else
            sendStopMON(True)
            Exit Sub
        End If

        Wait1.Restart()
        ' Clicks and timer ticks wait until each 200 ms pause between frames ends.
        Do : System.Threading.Thread.Sleep(1) : Loop While Wait1.ElapsedMilliseconds < 200

        ' B1 handshake
        card_number = "06FF010702010096"
        result = prgALB.costruisciBuffer(card_number, True)
        ' The same frame is sent twice; only the reply to the second one, read after a flush, is
        ' checked.
        If prgALB.dataTx(0, result) Then returnData = prgALB.dataRx(8, 500)

        Wait1.Restart()
        Do : System.Threading.Thread.Sleep(1) : Loop While Wait1.ElapsedMilliseconds < 200

        card_number = "06FF010702010096"
        result = prgALB.costruisciBuffer(card_number, True)
        prgALB.flushBufferRx()
        If prgALB.dataTx(0, result) Then
            returnData = prgALB.dataRx(8, 1000)
            If returnData <> "" Then
                If Mid(returnData, 3, 2) <> "06" Then
                    sendStopMON(True)
                    Exit Sub
                End If
            Else
                sendStopMON(True)
                Exit Sub
            End If
        End If

        Wait1.Restart()
        Do : System.Threading.Thread.Sleep(1) : Loop While Wait1.ElapsedMilliseconds < 200


        ' The payload is built once without the leading 06 so that its checksum byte can be read
        ' back from the buffer.
        card_number = "08010702020C"
        result = prgALB.costruisciBuffer(card_number, True)
        bufferAssociationTable = prgALB.getBuffer()
        ' The byte two places before the returned length is taken as two hex digits; the "00"
        ' padding turns 5 into "05", and 12 gives "0C".
        checksum = Strings.Right("00" & (Format(bufferAssociationTable(result - 2), "X")), 2)

        ' A checksum of 02, 03 or 1B is sent as 1B followed by that value, so "03" becomes "1B03".
        If checksum = "02" Or checksum = "03" Or checksum = "1B" Then checksum = "1B" & checksum
        card_number = "06" & card_number & checksum

        result = prgALB.costruisciBuffer(card_number, True)
        If prgALB.dataTx(0, result) Then
            returnData = prgALB.dataRx(18, 1000)
            If returnData <> "" Then
                ' A valid reply has 070108 at characters 3-8.
                If Mid(returnData, 3, 6) <> "070108" Then
                    sendStopMON(True)
                    Exit Sub
                End If
            Else
                sendStopMON(True)
                Exit Sub
            End If
        Else
            sendStopMON(True)
            Exit Sub
        End If

        ' Characters 15-16 give the highest stored record index as a hex byte; "1F" gives 31.
        prevPassEvent = Int32.Parse(Mid(returnData, 15, 2), Globalization.NumberStyles.AllowHexSpecifier)

        ' With nothing stored the user is told, no report file is touched, and the device is
        ' stopped without the wait panel.
        If prevPassEvent = 0 Then
            sendStopMON(False)
            Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(245, 255), 1, 10, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
            Exit Sub
        End If

        'preparo il file-report: crea se non esiste, altrimenti append
        fileExist = Dir(My.Application.Info.DirectoryPath & "\" & txtFilename.Text & ".txt")
        ' Dir returns an empty string when the report is missing, so the title box is written only
        ' for a new file; an existing report gets a new section appended.
        fileNr = FreeFile()

        If fileExist = "" Then
            FileOpen(fileNr, My.Application.Info.DirectoryPath & "\" & txtFilename.Text & ".txt", OpenMode.Output, OpenAccess.Write)
            PrintLine(fileNr, "+-----------------------------------------------------------------+")
            PrintLine(fileNr, "|       5 3 G A 7 2 - T M  :  S T O R E D   P A S S A G E S       |")
            PrintLine(fileNr, "+-----------------------------------------------------------------+")
        Else
            FileOpen(fileNr, My.Application.Info.DirectoryPath & "\" & txtFilename.Text & ".txt", OpenMode.Append, OpenAccess.ReadWrite)
        End If
        PrintLine(fileNr, "*** Download procedure executed timestamp : " & Now.ToString & " ***")
        PrintLine(fileNr, "+-----------------------------------------------------------------+")
        PrintLine(fileNr, "|   T i m e s t a m p   |     T y p e     |   S e r i a l   N r   |")
        PrintLine(fileNr, "+-----------------------+-----------------+-----------------------+")

        ' Indexes 0 through prevPassEvent + 1 are queried, so an index of 31 gives 33 frames.
        For i As Integer = 0 To prevPassEvent + 1
            ' The index becomes two hex digits, so 10 yields the payload "08010702070A".
            card_number = "0801070207" & Strings.Right("00" & Hex(i), 2)
            result = prgALB.costruisciBuffer(card_number, True)
            bufferAssociationTable = prgALB.getBuffer()
            checksum = Strings.Right("00" & (Format(bufferAssociationTable(result - 2), "X")), 2)
            If checksum = "02" Or checksum = "03" Or checksum = "1B" Then checksum = "1B" & checksum
            card_number = "06" & card_number & checksum

            result = prgALB.costruisciBuffer(card_number, True)
            prgALB.flushBufferRx()

            If prgALB.dataTx(0, result) Then
                returnData = prgALB.dataRx(18 + 20, 1000)
                If returnData <> "" Then
                    If Mid(returnData, 3, 6) <> "070108" Then
                        ' Each failure writes an error row and closes the report so rows already
                        ' written are kept, then stops the device with the wait panel.
                        PrintLine(fileNr, "****************** DOWNLOAD ERROR (Panel Address) *****************")
                        PrintLine(fileNr, "+-----------------------+-----------------+-----------------------+")

                        FileClose(fileNr)
                        sendStopMON(True)
                        Exit Sub

                    End If
                Else

                    PrintLine(fileNr, "****************** DOWNLOAD ERROR (Panel Address) *****************")
                    PrintLine(fileNr, "+-----------------------+-----------------+-----------------------+")

                    FileClose(fileNr)
                    sendStopMON(True)
                    Exit Sub

                End If
            Else
                PrintLine(fileNr, "****************** DOWNLOAD ERROR (Panel Address) *****************")
                PrintLine(fileNr, "+-----------------------+-----------------+-----------------------+")

                FileClose(fileNr)
                sendStopMON(True)
                Exit Sub
            End If

            Wait1.Restart()
            Do : System.Threading.Thread.Sleep(1) : Loop While Wait1.ElapsedMilliseconds < 200

            ' "FFFFFFFF" in characters 15-22 marks an empty slot, and no row is written for it.
            If Mid(returnData, 15, 8) <> "FFFFFFFF" Then

                Debug.Print(returnData)

                ' The timestamp arrives lowest byte first, so "78563412" is reordered to
                ' "12345678" before the hex parse.
                card_number = Mid(returnData, 21, 2) & Mid(returnData, 19, 2) & Mid(returnData, 17, 2) & Mid(returnData, 15, 2)
                ' The first 21 characters are "dd/mm/20yy - hh:mm.ss", which drops the trailing
                ' space and weekday name from retrieveDateTime.
                timeStamp = Strings.Left(retrieveDateTime(Int32.Parse(card_number, Globalization.NumberStyles.AllowHexSpecifier)), 21)

                ' The serial bytes at characters 25-32 are printed last byte first, so "A1B2C3D4"
                ' prints as "D4 - C3 - B2 - A1".
                serialNr = Mid(returnData, 31, 2) & " - " & Mid(returnData, 29, 2) & " - " & Mid(returnData, 27, 2) & " - " & Mid(returnData, 25, 2)

                ' Only the low hex digit of the byte at characters 23-24 picks the type, so a byte
                ' "3A" selects cards(10).
                card_number = cards(Int32.Parse(Mid(returnData, 24, 1), Globalization.NumberStyles.AllowHexSpecifier)).ToString

                ' The padding gives widths of 23, 17 and 23 between the bars, which match the
                ' header columns.
                PrintLine(fileNr, "| " & timeStamp & " |   " & card_number & "   |   " & serialNr & "   |")

            End If

        Next

        PrintLine(fileNr, "+-----------------------+-----------------+-----------------------+")

        FileClose(fileNr)

        ' The success message includes the full path of the report.
        Call frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(246, 255) & " " & My.Application.Info.DirectoryPath & "\" & txtFilename.Text & ".txt", 1, 10, frmMain.getLanguageText(146, 255), Me, "OK", "", "")

        sendStopMON(False)
    End Sub

    ''' <summary>
    ''' Runs the same opening exchange as btnUpdate_Click, then asks with payload 080107020204 for
    ''' one four-byte value and converts it with retrieveDateTime.
    ''' </summary>
    Private Sub btnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim bufferAssociationTable() As Byte
        Dim reverse_crd_num As Boolean = False

        Dim result As Integer

        Dim checksum As String
        Dim returnData As String
        Dim card_number As String

        Dim Wait1 = New Stopwatch

        'befor download validity data...
        If prgALB.status <> "Open" Then
            Exit Sub
        End If

        prgALB.flushBufferRx()

        result = prgALB.costruisciBuffer("04", True)
        prgALB.dataTx(0, result)
        returnData = prgALB.dataRx(8, 1000)
        If returnData <> "" Then
            If Mid(returnData, 3, 2) <> "06" Then
                sendStopMON(True)
                Exit Sub
            End If
        Else
            sendStopMON(True)
            Exit Sub
        End If

        Wait1.Restart()
        ' Here the 200 ms waits pump DoEvents, so the form keeps handling messages, clicks
        ' included, while waiting.
        Do : My.Application.DoEvents() : Loop While Wait1.ElapsedMilliseconds < 200

        ' B1 handshake
        card_number = "06FF010702010096"
        result = prgALB.costruisciBuffer(card_number, True)
        If prgALB.dataTx(0, result) Then returnData = prgALB.dataRx(8, 500)

        Wait1.Restart()
        Do : My.Application.DoEvents() : Loop While Wait1.ElapsedMilliseconds < 200

        card_number = "06FF010702010096"
        result = prgALB.costruisciBuffer(card_number, True)
        prgALB.flushBufferRx()
        If prgALB.dataTx(0, result) Then
            returnData = prgALB.dataRx(8, 1000)
            If returnData <> "" Then
                If Mid(returnData, 3, 2) <> "06" Then
                    sendStopMON(True)
                    Exit Sub
                End If
            Else
                sendStopMON(True)
                Exit Sub
            End If
        End If

        Wait1.Restart()
        Do : My.Application.DoEvents() : Loop While Wait1.ElapsedMilliseconds < 200

        card_number = "080107020204"
        result = prgALB.costruisciBuffer(card_number, True)
        bufferAssociationTable = prgALB.getBuffer()
        checksum = Strings.Right("00" & (Format(bufferAssociationTable(result - 2), "X")), 2)

        If checksum = "02" Or checksum = "03" Or checksum = "1B" Then checksum = "1B" & checksum
        card_number = "06" & card_number & checksum

        result = prgALB.costruisciBuffer(card_number, True)
        If prgALB.dataTx(0, result) Then
            returnData = prgALB.dataRx(18 + 10, 1000)
            If returnData <> "" Then
                If Mid(returnData, 3, 6) <> "070108" Then
                    sendStopMON(True)
                    Exit Sub

                End If
            Else
                sendStopMON(True)
                Exit Sub
            End If
        End If

        Dim rtrnDateTime As String
        Dim iDummy As Integer

        Dim returnData1 As String = ""
        ' Steps through characters 21, 19, 17 and 15, reversing the four bytes just as
        ' btnUpdate_Click does.
        For iDummy = 21 To 15 Step -2
            returnData1 = returnData1 & Mid(returnData, iDummy, 2)
        Next iDummy

        ' Parsing as Int64 keeps eight hex digits non-negative, so "80000000" gives 2147483648.
        rtrnDateTime = retrieveDateTime(Int64.Parse(returnData1, Globalization.NumberStyles.AllowHexSpecifier))

        sendStopMON(False)

    End Sub


    ''' <summary>
    ''' Encodes the current local time as seconds since 1 January 2000 00:00, as eight hex digits
    ''' with the lowest byte first, in the same layout that btnUpdate_Click reverses.
    ''' </summary>
    Private Function createLongDateTime() As String

        createLongDateTime = ""
        Dim actualDay As Long
        Dim year As Integer
        Dim dataora As String

        ' Any year up to 2000, including 2000 itself, returns an empty string.
        If Now.Year > 2000 Then
            year = Now.Year - 2000
        Else
            Exit Function
        End If
        actualDay = 365 * year
        actualDay = actualDay + daysToMonth(Now.Month - 1)
        actualDay = actualDay + (Now.Day - 1)
        If year Then
            ' Counts the leap years from 2000 before the current year; in 2005 it adds (4 \ 4) + 1
            ' = 2, for 2000 and 2004.
            actualDay = actualDay + ((year - 1) \ 4) + 1 'aggiungo i giorni bisestili.
        End If
        ' The current year's 29 February counts only from March on.
        If Now.Month >= 3 And year Mod 4 = 0 Then
            actualDay = actualDay + 1
        End If
        ' For 1 January 2001 at 00:00:00 there are 366 days, and 366 × 86400 = 31622400, which is
        ' hex 01E28500.
        dataora = Strings.Right("00000000" & Format(Now.Second + (60 * Now.Minute) + (3600 * (Now.Hour + (24 * actualDay))), "X"), 8)
        ' Reverses the byte order, so 01E28500 becomes "0085E201".
        createLongDateTime = Mid(dataora, 7, 2) & Mid(dataora, 5, 2) & Mid(dataora, 3, 2) & Mid(dataora, 1, 2)
    End Function


    ''' <summary>
    ''' Turns seconds since 1 January 2000 into "dd/mm/20yy - hh:mm.ss " followed by a weekday text,
    ''' and is the inverse of createLongDateTime.
    ''' </summary>
    Private Function retrieveDateTime(ByVal binary As Long) As String

        retrieveDateTime = ""

        Dim seconds As Integer
        Dim minutes As Integer
        Dim hh As Integer
        Dim dd As Integer
        Dim weekday As Integer
        Dim year As Integer
        Dim month As Integer
        Dim temp1 As Long
        Dim temp2 As Long
        Dim temp3 As Long

        'siccome i vari report sul giorno non facevano quadrare i conti (saltava ad esempio il giorno 365)
        'ho creato un originale algoritmo che segue il riporto di ogni elemento neille ore!
        'ricalcolo minuti, ore 
        temp1 = binary \ 60
        ' Seconds, minutes and hours are peeled off in turn, which leaves temp1 holding whole
        ' days.
        seconds = binary - (60 * temp1)
        temp2 = temp1 \ 60
        minutes = temp1 - (60 * temp2)
        temp1 = temp2 \ 24
        hh = temp2 - (24 * temp1)
        ' calcolo data
        temp2 = temp1 \ 1461
        ' temp2 counts whole 1461-day four-year cycles and temp3 is the day inside the current
        ' cycle, whose first year is the leap one with 29 February at day 59.
        temp3 = temp1 Mod 1461
        ' Past day 59 of a cycle, that cycle's leap day is counted as well.
        If temp3 >= 60 Then temp2 = temp2 + 1
        ' Removing the leap days lets the year and day of year be found with 365-day years.
        year = (temp1 - temp2) \ 365
        dd = temp1 - (year * 365) - temp2
        ' Inside a leap year after 29 February, the day that was removed is given back; 1 March
        ' 2000 is day 60, turns into 59, and returns to 60 here.
        If temp3 <= 365 And temp3 >= 60 Then dd = dd + 1 ' aggiusto l'eventuale anno bisestile!

        ' Searches from December downwards; month is 0-based and is printed as month + 1.
        month = 13
        temp2 = 366

        Do

            month = month - 1
            temp2 = daysToMonth(month)
            ' In a leap year every month from March starts one day later; for 1 March 2000, month
            ' 2 starts at 60, so dd becomes 1.
            If month >= 2 And year Mod 4 = 0 Then temp2 = temp2 + 1

        Loop Until dd >= temp2

        dd = dd - temp2 + 1

        ' Day 0 maps to 6, and the result offsets the text index from 216, so 1 January 2000 reads
        ' text 222.
        weekday = (temp1 + 6) Mod 7

        ' For 31622400 the result is "01/01/2001 - 00:00.00 " followed by the weekday text.
        retrieveDateTime = Format(dd, "0#") & "/"
        retrieveDateTime = retrieveDateTime & Format(month + 1, "0#") & "/20"
        retrieveDateTime = retrieveDateTime & Format(year, "0#") & " - "
        retrieveDateTime = retrieveDateTime & Format(hh, "0#") & ":"
        retrieveDateTime = retrieveDateTime & Format(minutes, "0#") & "."
        retrieveDateTime = retrieveDateTime & Format(seconds, "0#") & " "
        retrieveDateTime = retrieveDateTime & frmMain.getLanguageText(216 + weekday, 255)

    End Function

    ''' <summary>
    ''' The wait panel is shown before the link check, so it appears even when nothing can be sent.
    ''' The function returns True only when the "05" frame gets a reply with 06 at characters 3-4.
    ''' </summary>
    Public Function sendStopMON(Optional ByVal bShow As Boolean = False) As Boolean
        Dim result As Integer
        Dim returnData As String

        sendStopMON = False

        If bShow = True Then

            pnlWait.Visible = True
            ' tmrRefresh hides the panel after ten ticks.
            iShowTime = 10
        End If

        If prgALB.status <> "Open" Then
            sendStopMON = False
            Exit Function
        End If

        result = prgALB.costruisciBuffer("05", True)
        If prgALB.dataTx(0, result) Then
            returnData = prgALB.dataRx(8, 1000)
            If returnData <> "" Then
                If Mid(returnData, 3, 2) <> "06" Then
                    sendStopMON = False
                    Exit Function
                End If
            Else
                sendStopMON = False
                Exit Function
            End If
        Else
            sendStopMON = False
            Exit Function
        End If

        sendStopMON = True

    End Function

    ''' <summary>
    ''' Fills cards and daysToMonth, which btnUpdate_Click and retrieveDateTime index without
    ''' checks.
    ''' </summary>
    Private Sub frmPassaggi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        iShowTime = 0
        pnlWait.Visible = False

        lblTitle.Text = frmMain.getLanguageText(240, 255)
        btnUpdate.Text = frmMain.getLanguageText(241, 255)
        lblFilename.Text = frmMain.getLanguageText(242, 255)
        lblText.Text = frmMain.getLanguageText(227, 255) & " " & frmMain.getLanguageText(228, 255) & " " & frmMain.getLanguageText(243, 255) & " " & frmMain.getLanguageText(244, 255)
        lblWaitOperation.Text = frmMain.getLanguageText(231, 255) & " " & frmMain.getLanguageText(232, 255) & " " & frmMain.getLanguageText(233, 255)

        ' Each name is padded to 11 characters; index 16 stays unset, and a single hex digit never
        ' reaches it.
        cards(0) = "  Invalid  "
        cards(1) = "   Guest   "
        cards(2) = "Chambermaid"
        cards(3) = "Maintenance"
        cards(4) = " Security  "
        cards(5) = "Super Guest"
        cards(6) = " (!)Master "
        cards(7) = " SubMaster "
        cards(8) = " (!)Eraser "
        cards(9) = "Housekeeper"
        cards(10) = "  Manager  "
        cards(11) = " Suppliers "
        cards(12) = "ServiceUser"
        cards(13) = " Reception "
        cards(14) = "FloorWaiter"
        cards(15) = "Remote Card"

        daysToMonth(0) = 0
        daysToMonth(1) = 31
        daysToMonth(2) = 59
        daysToMonth(3) = 90
        daysToMonth(4) = 120
        daysToMonth(5) = 151
        daysToMonth(6) = 181
        daysToMonth(7) = 212
        daysToMonth(8) = 243
        daysToMonth(9) = 273
        daysToMonth(10) = 304
        daysToMonth(11) = 334
        daysToMonth(12) = 365
    End Sub

    Private Sub tmrRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick

        ' Counts down only while a countdown is running and hides the panel at the tick that
        ' reaches 0.
        If iShowTime > 0 Then
            iShowTime = iShowTime - 1
            If iShowTime = 0 Then
                pnlWait.Visible = False
            End If
        End If
    End Sub

End Class
