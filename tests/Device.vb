Imports System.IO

''' <summary>
''' The card programmer stand-in (stubs/ScrAlb) at the far end of a pseudo-terminal linked as COM9
''' in the program's working folder, with its card file and its stored passages.
''' </summary>
Friend Module Device
    Public Const Port As String = "COM9"
    Private ReadOnly Base As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly CardFile As String = Path.Combine(Base, "card.txt")
    Public ReadOnly PassagesFile As String = Path.Combine(Base, "passages.txt")
    ''' <summary>What the stand-in printed: "&lt; " and each command received, "&gt; " and each reply.</summary>
    Public ReadOnly Log As New Collections.Concurrent.ConcurrentQueue(Of String)
    Private socat As Process
    Private scralb As Process

    ''' <summary>Starts socat and the stand-in once; they stop with the test run.</summary>
    Public Sub Start()
        If scralb IsNot Nothing AndAlso Not scralb.HasExited Then Return
        Directory.SetCurrentDirectory(Base)
        Dim link = Path.Combine(Base, Port)
        Dim far = Path.Combine(Base, "scralb.pty")
        File.Delete(link)
        File.Delete(far)
        socat = Process.Start("socat", "pty,raw,echo=0,link=" & link & " pty,raw,echo=0,link=" & far)
        Dim sw = Stopwatch.StartNew()
        Do Until File.Exists(link) AndAlso File.Exists(far)
            If sw.ElapsedMilliseconds > 5000 Then Throw New TimeoutException("socat")
            Threading.Thread.Sleep(50)
        Loop
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(Base, "ScrAlb.exe") & """ """ & far & """ """ & CardFile & """ """ & PassagesFile & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        scralb = Process.Start(psi)
        AddHandler scralb.OutputDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then Log.Enqueue(e.Data)
        scralb.BeginOutputReadLine()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Try
                                                                scralb.Kill()
                                                                socat.Kill()
                                                            Catch
                                                            End Try
                                                        End Sub
    End Sub

    ''' <summary>A card as it comes new: zero words but its serial (word 32).</summary>
    Public Function BlankCard(serial As String) As String()
        Dim words = Enumerable.Repeat("00000000", 36).ToArray()
        words(32) = serial
        Return words
    End Function

    Public Sub PutCard(words As String())
        File.WriteAllLines(CardFile, words)
    End Sub

    Public Sub TakeCard()
        File.Delete(CardFile)
    End Sub

    ''' <summary>The words now on the card.</summary>
    Public Function Card() As String()
        Return File.ReadAllLines(CardFile)
    End Function
End Module
