''' <summary>
''' Shows the PC's current date and time and reads or sets a device clock over the link held by
''' prgALB. Update and Verify both open a monitor session with the device, check each reply for an
''' 06 byte and pause between steps. Update then writes the PC time as seconds since 1 January 2000,
''' and both read the device time back and show it. createLongDateTime and retrieveDateTime convert
''' between dates and that seconds count. Both rely on the daysToMonth table, which Load must fill
''' first. Any failed step calls sendStopMON(True), which shows the wait panel that the timer later
''' hides.
''' </summary>
Public Class frmDataOra


    ''' <summary>
    ''' Number of timer ticks left before the wait panel is hidden; 0 means no countdown is running.
    ''' </summary>
    Private iShowTime As Integer
    ''' <summary>
    ''' Days before each zero-based month in a non-leap year, filled in Load; entry 12 holds 365 so
    ''' the month search in retrieveDateTime can start above December.
    ''' </summary>
    Private daysToMonth(13) As Object

    Private Sub pbxClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseEnter
        Me.pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxClose.MouseLeave
        Me.pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

    Private Sub tmrRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick
        Dim dtA As String
        Dim dtH As String

        ' Counts down only while positive, so the panel is hidden once, on the tick that reaches
        ' zero.
        If (iShowTime > 0) Then
            iShowTime -= 1
            If (iShowTime = 0) Then pnlWait.Visible = False
        End If

        dtA = Format(Now, "dd/MM/yyyy")
        dtH = Format(Now, "HH:mm.ss")

        ' DayOfWeek runs 0 for Sunday to 6, giving text entries 216 to 222; retrieveDateTime uses
        ' the same offsets for the device's weekday.
        lblNowVal.Text = dtA & " " & dtH & " " & frmMain.getLanguageText(216 + Now.DayOfWeek, 255)
    End Sub

    ''' <summary>
    ''' Writes the PC time to the device and reads it back, stopping at the first step whose reply
    ''' is missing or lacks the expected bytes.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Dim sRx As String = ""
        Dim iLunTx As Int32
        Dim buffer(500) As Byte
        Dim sBuffer As String = ""
        Dim dateTime As String
        Dim checksum As String
        Dim cpuTime As String
        Dim i As Integer

        Dim sw As Stopwatch = New Stopwatch()

        ' Nothing is sent unless the link reports itself open.
        If (prgALB.status <> "Open") Then Return

        'Perfroming Init_MON
        prgALB.flushBufferRx()
        iLunTx = prgALB.costruisciBuffer("04", True)
        prgALB.dataTx(0, iLunTx)
        sRx = prgALB.dataRx(8, 1000)
        If sRx <> "" Then
            ' Replies are hex text, so characters 3-4 are the second byte, which must be 06.
            If Mid(sRx, 3, 2) <> "06" Then
                Me.sendStopMON(True)
                Exit Sub
            End If
        Else
            Me.sendStopMON(True)
            Exit Sub
        End If

        sw.Restart()
        ' Clicks and timer ticks wait until this pause ends.
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        'Perfroming TOGGLE_MON
        sBuffer = "06FF010702010096"
        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 500)
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        'Performing WR_PAR_BLK
        sBuffer = "06FF010702010096"
        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        ' The receive buffer is flushed here, so the unchecked TOGGLE_MON reply is discarded
        ' before this reply is read.
        prgALB.flushBufferRx()
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 1000)
            If sRx <> "" Then
                If Mid(sRx, 3, 2) <> "06" Then
                    Me.sendStopMON(True)
                    Exit Sub
                End If
            Else
                Me.sendStopMON(True)
                Exit Sub
            End If
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        'Performing SET_TPREAL'
        dateTime = createLongDateTime()
        ' Time bytes come least significant first from createLongDateTime; if the PC year is 2000
        ' or earlier that string is empty.
        sBuffer = "08010A0206" & dateTime

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)

        ' The frame is built once only to read its checksum byte, which sits just before the last
        ' byte.
        buffer = prgALB.getBuffer()

        ' Pads the hex form to two digits, so byte 3 becomes "03" and then "1B03" below.
        checksum = Microsoft.VisualBasic.Right("00" & Format(buffer(iLunTx - 2), "X"), 2)
        If (checksum = "02") Or (checksum = "03") Or (checksum = "1B") Then checksum = "1B" & checksum

        ' The final payload carries its own checksum and is framed a second time for sending.
        sBuffer = "06" & sBuffer & checksum

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 1000)

            If sRx <> "" Then
                If Mid(sRx, 3, 2) <> "06" Then
                    Me.sendStopMON(True)
                    Exit Sub
                End If
            Else
                Me.sendStopMON(True)
                Exit Sub
            End If
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 400

        'Performing RD_TPREAL
        sBuffer = "080107020204"

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)

        buffer = prgALB.getBuffer()

        checksum = Microsoft.VisualBasic.Right("00" & Format(buffer(iLunTx - 2), "X"), 2)
        If (checksum = "02") Or (checksum = "03") Or (checksum = "1B") Then checksum = "1B" & checksum

        sBuffer = "06" & sBuffer & checksum

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        If prgALB.dataTx(0, iLunTx) = True Then
            ' A longer reply is requested here because it carries the time value.
            sRx = prgALB.dataRx(28, 1000)

            If sRx <> "" Then
                ' Characters 3-8 must be 070108 before the time bytes are read.
                If Mid(sRx, 3, 6) <> "070108" Then
                    Me.sendStopMON(True)
                    Exit Sub
                End If
            Else
                Me.sendStopMON(True)
                Exit Sub
            End If
        Else
            Me.sendStopMON(True)
            Exit Sub
        End If

        dateTime = ""
        ' Takes the four bytes at characters 15-22 from last to first, turning the
        ' least-significant-first order into a plain hex number.
        For i = 21 To 15 Step -2
            dateTime = dateTime & Mid(sRx, i, 2)
        Next

        cpuTime = retrieveDateTime(Long.Parse(dateTime, Globalization.NumberStyles.AllowHexSpecifier))


        ' Orange marks a value just written; Verify shows the same field in lime.
        lblCpuVal.ForeColor = Color.Orange
        lblCpuVal.Text = cpuTime

        Me.sendStopMON()
    End Sub

    ''' <summary>
    ''' Opens the same session as Update but only reads the device clock, without setting it.
    ''' </summary>
    Private Sub btnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerify.Click

        Dim bAnswer As Boolean = False
        Dim buffer() As Byte

        Dim sRx As String
        Dim sBuffer As String
        Dim iLunTx As Int32

        Dim dateTime As String
        Dim checksum As String
        Dim cpuTime As String
        Dim i As Integer

        Dim sw As Stopwatch = New Stopwatch()

        If (prgALB.status <> "Open") Then Return

        'Perfroming Init_MON
        prgALB.flushBufferRx()
        iLunTx = prgALB.costruisciBuffer("04", True)
        prgALB.dataTx(0, iLunTx)
        sRx = prgALB.dataRx(8, 1000)
        If sRx <> "" Then
            If Mid(sRx, 3, 2) <> "06" Then
                Me.sendStopMON(True)
                Exit Sub
            End If
        Else
            Me.sendStopMON(True)
            Exit Sub
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        'Perfroming TOGGLE_MON
        sBuffer = "06FF010702010096"
        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 500)
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        'Performing WR_PAR_BLK
        sBuffer = "06FF010702010096"
        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        prgALB.flushBufferRx()
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 1000)
            If sRx <> "" Then
                If Mid(sRx, 3, 2) <> "06" Then
                    Me.sendStopMON(True)
                    Exit Sub
                End If
            Else
                Me.sendStopMON(True)
                Exit Sub
            End If
        End If

        sw.Restart()
        Do
            System.Threading.Thread.Sleep(1)
        Loop While sw.ElapsedMilliseconds < 200

        sBuffer = "080107020204"

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)

        buffer = prgALB.getBuffer()

        checksum = Microsoft.VisualBasic.Right("00" & Format(buffer(iLunTx - 2), "X"), 2)
        If (checksum = "02") Or (checksum = "03") Or (checksum = "1B") Then checksum = "1B" & checksum

        sBuffer = "06" & sBuffer & checksum

        iLunTx = prgALB.costruisciBuffer(sBuffer, True)
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(28, 1000)

            If sRx <> "" Then
                If Mid(sRx, 3, 6) <> "070108" Then
                    Me.sendStopMON(True)
                    Exit Sub
                End If
            Else
                Me.sendStopMON(True)
                Exit Sub
            End If
        Else
            Me.sendStopMON(True)
            Exit Sub
        End If

        dateTime = ""
        For i = 21 To 15 Step -2
            dateTime = dateTime & Mid(sRx, i, 2)
        Next

        cpuTime = retrieveDateTime(Long.Parse(dateTime, Globalization.NumberStyles.AllowHexSpecifier))


        lblCpuVal.ForeColor = Color.Lime
        lblCpuVal.Text = cpuTime

        Me.sendStopMON()

    End Sub

    ''' <summary>
    ''' Counts seconds from 1 January 2000 00:00 to now and returns them as eight hex digits, lowest
    ''' byte first. For 1 January 2001 00:00 it finds 366 days, which is 31622400 seconds or
    ''' 01E28500, returned as 0085E201.
    ''' </summary>
    Private Function createLongDateTime() As String

        Dim longDateTime As Int64
        Dim yy As Int32
        Dim hexSecondsLsbFirst As String = ""
        Dim hexSeconds As String
        Dim dtNow As DateTime = Now

        If dtNow.Year > 2000 Then
            yy = dtNow.Year - 2000

            ' Days already passed in this year, plus 365 for each earlier year.
            longDateTime = (365 * yy) + daysToMonth(dtNow.Month - 1) + (dtNow.Day - 1)

            ' Adds one leap day for each earlier year divisible by 4, counting 2000; yy=5 gives
            ' (4\4)+1 = 2, for 2000 and 2004.
            If (yy <> 0) Then longDateTime += ((yy - 1) \ 4) + 1

            ' Adds this year's 29 February once March is reached; every year divisible by 4 counts
            ' as a leap year.
            If ((dtNow.Month >= 3) And ((yy Mod 4) = 0)) Then longDateTime += 1
            ' Right keeps only the last eight hex digits of the total.
            hexSeconds = Microsoft.VisualBasic.Right("00000000" & Format((dtNow.Second + (dtNow.Minute * 60) + ((dtNow.Hour + (24 * longDateTime)) * 3600)), "X"), 8)
            hexSecondsLsbFirst = Mid(hexSeconds, 7, 2) & Mid(hexSeconds, 5, 2) & Mid(hexSeconds, 3, 2) & Mid(hexSeconds, 1, 2)
        End If


        Return hexSecondsLsbFirst
    End Function

    ''' <summary>
    ''' Reverses createLongDateTime: splits a seconds count since 2000 into seconds, minutes, hours
    ''' and days, then finds year, month and day using four-year cycles of 1461 days that begin with
    ''' a leap year.
    ''' </summary>
    Private Function retrieveDateTime(ByVal binary As Long) As String
        Dim ret As String = ""
        Dim ddI As Int32
        Dim wdI As Int32

        Dim s As Int32
        Dim mm As Int32
        Dim hh As Int32
        Dim yy As Int32
        Dim totMinutes As Int64
        Dim totHours As Int64
        Dim totDays As Int64
        Dim leapDays As Int64
        Dim remain4 As Int64
        Dim dayOfYear As Int64
        Dim daysBeforeMonth As Int64
        Dim i As Int32

        totMinutes = binary \ 60
        s = binary - (60 * totMinutes)
        totHours = totMinutes \ 60
        mm = totMinutes - (60 * totHours)
        totDays = totHours \ 24
        hh = totHours - (24 * totDays)
        leapDays = totDays \ 1461
        remain4 = totDays Mod 1461

        ' Day 59 of a cycle is 29 February of its leap year, so from day 60 on that day has
        ' already passed.
        If (remain4 >= 60) Then leapDays += 1

        yy = (totDays - leapDays) \ 365
        dayOfYear = totDays - (yy * 365) - leapDays

        ' Inside the leap year after 29 February, the leap day was subtracted above, so it is
        ' added back to restore that year's day numbering. For 1 March 2000, totDays=60 gives yy=0
        ' and dayOfYear 59+1=60.
        If ((remain4 <= 365) And (remain4 >= 60)) Then dayOfYear += 1

        i = 13
        daysBeforeMonth = 366

        Do
            i -= 1
            daysBeforeMonth = daysToMonth(i)

            ' Steps down from December until the month start is not after dayOfYear, adding a day
            ' to starts from March on in leap years; i ends as the zero-based month.
            If ((i >= 2) And ((yy Mod 4) = 0)) Then daysBeforeMonth += 1
        Loop While (dayOfYear < daysBeforeMonth)

        ddI = dayOfYear - daysBeforeMonth + 1
        ' Day 0, 1 January 2000, maps to 6 (Saturday), matching DayOfWeek numbering; 366 days
        ' later gives 1 (Monday).
        wdI = (totDays + 6) Mod 7

        ret = Format(ddI, "0#") & "/"
        ' The year is printed as 20 followed by two digits, so only years 2000-2099 print fully.
        ret &= Format(i + 1, "0#") & "/20"
        ret &= Format(yy, "0#") & " - "
        ret &= Format(hh, "0#") & ":"
        ret &= Format(mm, "0#") & "."
        ret &= Format(s, "0#") & " "
        ret &= frmMain.getLanguageText(216 + wdI, 255)
        Return ret
    End Function

    ''' <summary>
    ''' Closes the monitor session and returns True only when the device acknowledges with 06; with
    ''' bShow it also starts the wait panel countdown.
    ''' </summary>
    Public Function sendStopMON(Optional ByVal bShow As Boolean = False) As Boolean

        Dim iLunTx As Int32
        Dim sRx As String

        sendStopMON = False

        If bShow = True Then
            pnlWait.Visible = True
            ' Ten timer ticks pass before tmrRefresh_Tick hides the panel again.
            iShowTime = 10
        End If

        ' The panel is shown even when the link is closed and nothing is sent.
        If (prgALB.status <> "Open") Then
            sendStopMON = False
            Exit Function
        End If


        iLunTx = prgALB.costruisciBuffer("05", True)
        If prgALB.dataTx(0, iLunTx) = True Then
            sRx = prgALB.dataRx(8, 1000)
            If sRx <> "" Then
                If Mid(sRx, 3, 2) <> "06" Then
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

    Private Sub frmDataOra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.iShowTime = 0
        Me.pnlWait.Visible = False
        Me.lblCpuVal.ForeColor = Color.LightGray
        Me.lblCpuVal.Text = "?"

        Me.lblTitle.Text = frmMain.getLanguageText(223, 255)
        Me.btnVerify.Text = frmMain.getLanguageText(224, 255)
        Me.btnUpdate.Text = frmMain.getLanguageText(225, 255)
        Me.lblNow.Text = frmMain.getLanguageText(226, 255)
        Me.lblText.Text = frmMain.getLanguageText(227, 255) & " " & frmMain.getLanguageText(228, 255) & " " & frmMain.getLanguageText(229, 255)

        Me.lblWaitOperation.Text = frmMain.getLanguageText(231, 255) & " " & frmMain.getLanguageText(232, 255) & " " & frmMain.getLanguageText(233, 255)

        ' Day counts before each month of a non-leap year; leap days are added where the table is
        ' read.
        Me.daysToMonth(0) = 0
        Me.daysToMonth(1) = 31
        Me.daysToMonth(2) = 59
        Me.daysToMonth(3) = 90
        Me.daysToMonth(4) = 120
        Me.daysToMonth(5) = 151
        Me.daysToMonth(6) = 181
        Me.daysToMonth(7) = 212
        Me.daysToMonth(8) = 243
        Me.daysToMonth(9) = 273
        Me.daysToMonth(10) = 304
        Me.daysToMonth(11) = 334
        Me.daysToMonth(12) = 365
    End Sub
End Class
