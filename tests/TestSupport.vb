Imports System.Reflection
Imports System.Threading
Imports System.Collections
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with its own message loop, as the program does, and
''' lets a test act on them from outside while modal dialogs are open.
''' </summary>
Friend Module Ui
    Private ReadOnly pumpLock As New Object
    Private pumpControl As Control
    ''' <summary>Exceptions the program's code let out on the UI thread.</summary>
    Public ReadOnly errors As New Concurrent.ConcurrentQueue(Of Exception)

    ''' <summary>
    ''' A control of the UI thread, made on first use (not in a shared constructor: the new thread
    ''' would wait for that constructor to end).
    ''' </summary>
    Private Function pump() As Control
        SyncLock pumpLock
            If pumpControl Is Nothing Then
                Dim ready As New ManualResetEvent(False)
                Dim created As Control = Nothing
                Dim t As New Thread(Sub()
                                        AddHandler Application.ThreadException, Sub(sender, e) errors.Enqueue(e.Exception)
                                        created = New Control()
                                        Dim handle = created.Handle
                                        ready.Set()
                                        ' Under Mono an exception in a timer tick can end the loop: it is kept and the loop goes on.
                                        Do
                                            Try
                                                Application.Run()
                                                Exit Do
                                            Catch ex As Exception
                                                errors.Enqueue(ex)
                                            End Try
                                        Loop
                                    End Sub)
                t.IsBackground = True
                t.SetApartmentState(ApartmentState.STA)
                t.Start()
                ready.WaitOne()
                pumpControl = created
            End If
            Return pumpControl
        End SyncLock
    End Function

    ''' <summary>The program's default form instances (they belong to the UI thread).</summary>
    Friend ReadOnly Property Forms As TORVITIA.My.MyProject.MyForms
        Get
            Return TORVITIA.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs f on the UI thread and returns its result; a minute without an answer (a dialog left open) fails the test.</summary>
    Public Function Run(Of T)(f As Func(Of T)) As T
        Dim call_ = pump.BeginInvoke(f)
        If Not call_.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The UI thread did not answer")
        Return CType(pump.EndInvoke(call_), T)
    End Function

    Public Sub Run(a As Action)
        Run(Function()
                a()
                Return True
            End Function)
    End Sub

    ''' <summary>Starts an action that may open a modal dialog, without waiting for it.</summary>
    Public Sub Post(a As Action)
        pump.BeginInvoke(New Action(Sub()
                                        Try
                                            a()
                                        Catch ex As Exception
                                            errors.Enqueue(ex)
                                        End Try
                                    End Sub))
    End Sub

    Public Sub WaitFor(cond As Func(Of Boolean), what As String, Optional seconds As Integer = 30)
        Dim sw = Stopwatch.StartNew()
        Do Until Run(cond)
            If Not errors.IsEmpty Then Throw New Exception("The program failed while waiting for " & what, errors.First())
            If sw.Elapsed.TotalSeconds > seconds Then Throw New TimeoutException("Waited for " & what)
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' Waits for the program's message box, presses its first button (Yes/OK) or its second one,
    ''' and returns the text it showed.
    ''' </summary>
    Public Function Answer(Optional yes As Boolean = True) As String
        WaitFor(Function() Forms.frmMsgBox.Visible, "the message box")
        Dim shown = Run(Function()
                            Dim box = Forms.frmMsgBox
                            Dim text = box.lblText.Text
                            If yes Then box.btnOK.PerformClick() Else box.btnCancel.PerformClick()
                            Return text
                        End Function)
        ' Closed but still modal: its ShowDialog has not returned yet, and a box shown meanwhile would fail.
        WaitFor(Function() Forms.frmMsgBox.Visible OrElse Not Forms.frmMsgBox.Modal, "the message box to end")
        Return shown
    End Function

    ''' <summary>Raises Click on any control, as a mouse click does (picture boxes have no PerformClick).</summary>
    Public Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module

''' <summary>The database beside the program, made anew from the shipped SQL text.</summary>
Public Module Db
    Public ReadOnly Folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources")
    Public ReadOnly FilePath As String = IO.Path.Combine(Folder, "HSEdb.mdb")

    Public Sub Reset()
        SqliteConnection.ClearAllPools()
        If IO.File.Exists(FilePath) Then IO.File.Delete(FilePath)
        Exec(IO.File.ReadAllText(IO.Path.Combine(Folder, "HSEdb.sql")))
    End Sub

    Public Function Exec(sql As String) As Integer
        Using c As New SqliteConnection("Data Source=" & FilePath)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Public Function Scalar(sql As String) As Object
        Using c As New SqliteConnection("Data Source=" & FilePath)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module

''' <summary>The licence value that frmMaster's activation writes; a test writes it itself and removes it.</summary>
Public Module Licence
    Private Const KEY As String = "Software\TORVITIA"

    Public Sub Write(plantCode As Integer)
        Using k = Registry.CurrentUser.CreateSubKey(KEY)
            k.SetValue("License", CStr(plantCode))
        End Using
    End Sub

    Public Sub Remove()
        Using k = Registry.CurrentUser.CreateSubKey(KEY)
            For Each n In k.GetValueNames()
                k.DeleteValue(n)
            Next
        End Using
    End Sub
End Module
