' Stands in for the card programmer (SCR-ALB04 / SCR-ALBM1) on the serial line, and for the door
' control unit behind it, as prgALB, frmDataOra and frmPassaggi talk to them.
' Usage: mono ScrAlb.exe DEVICE CARDFILE PASSAGESFILE
'   DEVICE        the far end of the pseudo-terminal whose near end the program opens as COMn
'   CARDFILE      the card on the programmer: one 8-hex-digit word per line, line = word index,
'                 in the order the program keeps them (cardWords); word 32 is the serial.
'                 The card is present while the file exists; writes go to the file.
'   PASSAGESFILE  stored passages, one a line: yyyy-MM-dd HH:mm:ss TYPE SERIAL
'                 (TYPE 0-15 as frmPassaggi names them, SERIAL 8 hex digits).
' Frames are 02, payload, CRC, 03, with 1B before a 02, 03 or 1B inside; the CRC is the one of
' prgALB.calcolaCRC over the payload.
Imports System.Globalization
Imports System.IO

Module ScrAlb
    Private cardFile As String
    Private passFile As String
    ''' <summary>Seconds the control unit's clock is ahead of the machine's.</summary>
    Private clockOffset As Long = 0
    Private ingresso As FileStream
    Private uscita As FileStream

    Function Main(args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: ScrAlb DEVICE CARDFILE PASSAGESFILE")
            Return 2
        End If
        cardFile = args(1)
        passFile = args(2)
        ' Two streams: one FileStream both reading and writing a terminal sends back what it read.
        ingresso = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        uscita = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)

        Dim frame As New List(Of Byte)
        Dim stato As Integer = 0
        Do
            Dim b As Integer = ingresso.ReadByte()
            If b < 0 Then Return 0
            Select Case stato
                Case 0
                    If b = &H2 Then
                        frame.Clear()
                        stato = 1
                    End If
                Case 1
                    If b = &H1B Then
                        stato = 2
                    ElseIf b = &H3 Then
                        stato = 0
                        If frame.Count >= 2 AndAlso crc(frame, frame.Count - 1) = frame(frame.Count - 1) Then
                            frame.RemoveAt(frame.Count - 1)
                            rispondi(frame.ToArray())
                        Else
                            Console.WriteLine("< bad frame " & hexs(frame.ToArray()))
                        End If
                    ElseIf b = &H2 Then
                        frame.Clear()
                    Else
                        frame.Add(CByte(b))
                    End If
                Case 2
                    frame.Add(CByte(b))
                    stato = 1
            End Select
        Loop
    End Function

    Private Sub rispondi(cmd() As Byte)
        Console.WriteLine("< " & hexs(cmd))
        Select Case cmd(0)
            Case &HE
                ' Reset: no reply.
            Case &H16
                ' Card search: status 0 = card present, 1 = none.
                invia(&H6, If(File.Exists(cardFile), &H0, &H1))
            Case &H11
                ' Read the word at address cmd(1): the card keeps its bytes reversed.
                Dim w() As String = leggiCarta()
                If w Is Nothing Or cmd.Length < 2 Then
                    invia(&H15)
                Else
                    Dim idx As Integer = cmd(1) \ 4
                    Dim parola As String = If(idx < w.Length AndAlso w(idx).Length = 8, w(idx), "00000000")
                    Dim r() As Byte = daHex("06" & parola)
                    Array.Reverse(r, 1, 4)
                    invia(r)
                End If
            Case &H13
                ' Write the word at address cmd(1).
                Dim w() As String = leggiCarta()
                If w Is Nothing Or cmd.Length < 6 Then
                    invia(&H15)
                Else
                    Dim idx As Integer = cmd(1) \ 4
                    If idx >= w.Length Then ReDim Preserve w(idx)
                    For i As Integer = 0 To w.Length - 1
                        If w(i) Is Nothing OrElse w(i).Length <> 8 Then w(i) = "00000000"
                    Next
                    Dim d(3) As Byte
                    Array.Copy(cmd, 2, d, 0, 4)
                    Array.Reverse(d)
                    w(idx) = hexs(d)
                    File.WriteAllLines(cardFile, w)
                    invia(&H6)
                End If
            Case &H4, &H5
                ' Monitor mode on / off.
                invia(&H6)
            Case &H6
                centrale(cmd)
            Case Else
                Console.WriteLine("  unknown command")
        End Select
    End Sub

    ''' <summary>
    ''' Monitor mode: cmd(1..) is a frame for the control unit: destination, source, length, 02,
    ''' command, arguments, CRC. The unit's answers come back as 07, 01, 08, length, 02, command,
    ''' data, CRC, sized as frmDataOra and frmPassaggi read them.
    ''' </summary>
    Private Sub centrale(cmd() As Byte)
        If cmd.Length < 6 OrElse cmd(1) = &HFF Then
            ' Toggle monitor / write parameter block.
            invia(&H6)
            Return
        End If
        Select Case cmd(5)
            Case &H6
                ' Set the clock: seconds since 2000-01-01, least significant byte first.
                clockOffset = BitConverter.ToUInt32(cmd, 6) - adesso()
                invia(&H6)
            Case &H2
                If cmd(6) = &HC Then
                    ' Count of stored passages: 18 characters, the count just before 03.
                    invia(New Byte() {&H7, &H1, &H8, &H6, &H2, &HC, CByte(Math.Min(leggiPassaggi().Count, 255))}, False)
                Else
                    ' Read the clock.
                    rispostaCentrale(&H2, BitConverter.GetBytes(CUInt(adesso() + clockOffset)))
                End If
            Case &H7
                ' Stored passage cmd(6): time, type, serial (least significant byte first);
                ' FFFFFFFF as time marks an empty slot.
                Dim p As List(Of String()) = leggiPassaggi()
                Dim d(8) As Byte
                If cmd(6) < p.Count Then
                    Dim t As DateTime = DateTime.ParseExact(p(cmd(6))(0) & " " & p(cmd(6))(1), "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    BitConverter.GetBytes(CUInt((t - New DateTime(2000, 1, 1)).TotalSeconds)).CopyTo(d, 0)
                    d(4) = CByte(Integer.Parse(p(cmd(6))(2)) And &HF)
                    Dim sn() As Byte = daHex(p(cmd(6))(3))
                    Array.Reverse(sn)
                    sn.CopyTo(d, 5)
                Else
                    For i As Integer = 0 To 8
                        d(i) = &HFF
                    Next
                End If
                rispostaCentrale(&H7, d)
            Case Else
                Console.WriteLine("  unknown unit command")
        End Select
    End Sub

    Private Sub rispostaCentrale(comando As Byte, dati() As Byte)
        Dim r As New List(Of Byte) From {&H1, &H8, CByte(dati.Length + 6), &H2, comando}
        r.AddRange(dati)
        r.Add(crc(r, r.Count))
        r.Insert(0, &H7)
        invia(r.ToArray())
    End Sub

    ''' <summary>Seconds since 2000-01-01 00:00 of the machine's local clock.</summary>
    Private Function adesso() As Long
        Return CLng(Math.Floor((DateTime.Now - New DateTime(2000, 1, 1)).TotalSeconds))
    End Function

    Private Function leggiCarta() As String()
        If Not File.Exists(cardFile) Then Return Nothing
        Return File.ReadAllLines(cardFile).Select(Function(l) l.Trim().ToUpperInvariant()).ToArray()
    End Function

    Private Function leggiPassaggi() As List(Of String())
        Dim p As New List(Of String())
        If File.Exists(passFile) Then
            For Each l As String In File.ReadAllLines(passFile)
                Dim c() As String = l.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If c.Length >= 4 Then p.Add(c)
            Next
        End If
        Return p
    End Function

    Private Sub invia(ParamArray payload() As Byte)
        invia(payload, True)
    End Sub

    ''' <summary>
    ''' Sends 02, payload, CRC (unless conCrc is False), 03, putting 1B before 02, 03 and 1B.
    ''' </summary>
    Private Sub invia(payload() As Byte, conCrc As Boolean)
        Dim dati As New List(Of Byte)(payload)
        If conCrc Then dati.Add(crc(dati, dati.Count))
        Dim buf As New List(Of Byte) From {&H2}
        For Each b As Byte In dati
            If b = &H2 Or b = &H3 Or b = &H1B Then buf.Add(&H1B)
            buf.Add(b)
        Next
        buf.Add(&H3)
        Console.WriteLine("> " & hexs(buf.ToArray()))
        uscita.Write(buf.ToArray(), 0, buf.Count)
        uscita.Flush()
    End Sub

    ''' <summary>Reflected CRC-8, polynomial 0x8C, start 0, over the first n bytes.</summary>
    Private Function crc(dati As IList(Of Byte), n As Integer) As Byte
        Dim c As Byte = 0
        For i As Integer = 0 To n - 1
            c = c Xor dati(i)
            For j As Integer = 0 To 7
                If (c And 1) <> 0 Then c = CByte((c >> 1) Xor &H8C) Else c = CByte(c >> 1)
            Next
        Next
        Return c
    End Function

    Private Function hexs(b() As Byte) As String
        Return BitConverter.ToString(b).Replace("-", "")
    End Function

    Private Function daHex(s As String) As Byte()
        Dim r(s.Length \ 2 - 1) As Byte
        For i As Integer = 0 To r.Length - 1
            r(i) = Byte.Parse(s.Substring(i * 2, 2), NumberStyles.AllowHexSpecifier)
        Next
        Return r
    End Function
End Module
