' Shared helpers that run SQL against the password-protected Access database in the application's
' resources folder, building the connection string and opening a connection on each call.
' sqlGetRow opens a connection supplied by the caller, moves its reader to the first row and hands
' the reader back, so the caller reads fields and then closes the connection; sqlGetRooms and
' sqlAddOperation use it that way. The other methods run scalar, non-query or single-row reads on
' their own connections. Errors are shown through frmMsgBox with text from
' frmMain.getLanguageText, and the method then returns Nothing instead of rethrowing.
Imports System.Data.OleDb
Module myDB

#Region "query, read row, try catch, scalar"
    ''' <summary>
    ''' Runs sql through ExecuteScalar on a fresh connection. The connection is closed on both the
    ''' success and the error path, and errors appear in a message box parented to owner.
    ''' </summary>
    Public Sub sqlServiziScalare(ByVal sql As String, ByVal owner As System.Windows.Forms.IWin32Window, Optional ByVal getValues As Boolean = False)
        Dim Cnn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim connectionS As String
        Dim output

        ' The path comes from the executable's folder, so HSEdb.mdb must sit in a resources
        ' subfolder next to the program.
        connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
        connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
        Cnn = New OleDbConnection(connectionS)
        cmd = New OleDbCommand
        Try
            Cnn.Open()
            cmd.Connection = Cnn
            cmd.CommandText = sql
            output = cmd.ExecuteScalar
            Cnn.Close()
        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(63, 255) & " " & frmMain.getLanguageText(24, 255) & vbCrLf & ex.Message, 1, 1, frmMain.getLanguageText(1, 255), owner, "", "", "")
            Cnn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Fills output with counts: slot 0 is all rooms, 1 is free rooms, 2 is rooms on the floor and
    ''' 3 is free rooms on the floor. A query that fails leaves its slot at 0.
    ''' </summary>
    Public Function sqlGetRooms(ByVal launcher As System.Windows.Forms.IWin32Window, Optional ByVal floor As Integer = -1) As Integer()
        Dim output(4) As Integer
        Dim myReader As OleDbDataReader
        Dim strSql As String
        Dim myWatch As New Stopwatch
        ' One connection object serves every query. sqlGetRow reassigns its ConnectionString and
        ' opens it, so it must be closed after each read and before the next call.
        Dim myCnn As New OleDbConnection

        'tot camere totali
        strSql = "SELECT COUNT(IDCamera) AS temp FROM Camere"
        myReader = sqlGetRow(strSql, launcher, myCnn)
        ' sqlGetRow has already moved the reader onto the single COUNT row. When it returns
        ' Nothing, the slot keeps its default of 0.
        If myReader IsNot Nothing Then output(0) = myReader.Item("temp")
        myCnn.Close()

        ' Pauses for just over 50 ms between queries, pumping window messages with DoEvents so the
        ' UI keeps handling events during the wait.
        myWatch.Restart()
        Do
            My.Application.DoEvents()
        Loop Until myWatch.ElapsedMilliseconds > 50

        'tot camere libere
        strSql = "SELECT COUNT(IDCamera) AS temp FROM Camere WHERE libera = true"
        myReader = sqlGetRow(strSql, launcher, myCnn)
        If myReader IsNot Nothing Then output(1) = myReader.Item("temp")
        myCnn.Close()

        If floor <> -1 Then
            ' tot camere piano
            myWatch.Restart()
            Do
                My.Application.DoEvents()
            Loop Until myWatch.ElapsedMilliseconds > 50

            ' floor is appended as a number, so floor 3 gives "... WHERE IDPiano =3".
            strSql = "SELECT COUNT(IDCamera) AS temp FROM Camere WHERE IDPiano =" & floor
            myReader = sqlGetRow(strSql, launcher, myCnn)
            If myReader IsNot Nothing Then output(2) = myReader.Item("temp")
            myCnn.Close()

            ' tot camere libere piano
            myWatch.Restart()
            Do
                My.Application.DoEvents()
            Loop Until myWatch.ElapsedMilliseconds > 50

            strSql = "SELECT COUNT(IDCamera) AS temp FROM Camere WHERE libera = true AND IDPiano =" & floor
            myReader = sqlGetRow(strSql, launcher, myCnn)
            If myReader IsNot Nothing Then output(3) = myReader.Item("temp")
            myCnn.Close()
        Else
            ' -1 marks the floor counts as not requested, which keeps them apart from a real count
            ' of 0.
            output(2) = -1
            output(3) = -1
        End If

        Return output
    End Function

    ''' <summary>
    ''' Returns the reader after one Read without checking its result. With no rows the reader still
    ''' comes back, and callers test HasRows. Cnn must be closed on entry, because its
    ''' ConnectionString is reassigned, and the caller must close it afterwards.
    ''' </summary>
    Public Function sqlGetRow(ByVal sql As String, ByVal launcher As System.Windows.Forms.IWin32Window, ByVal Cnn As OleDbConnection) As OleDbDataReader
        Dim cmd As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim connectionS As String

        connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
        connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
        Cnn.ConnectionString = connectionS

        cmd = New OleDbCommand
        Try
            Cnn.Open()
            cmd.Connection = Cnn
            cmd.CommandText = sql
            myReader = cmd.ExecuteReader
            myReader.Read()

            Return myReader

        Catch ex As Exception
            ' On failure the connection is closed here, and the Nothing result is what callers
            ' test before touching Item.
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(63, 255) & " " & frmMain.getLanguageText(24, 255) & vbCrLf & ex.Message, 1, 1, frmMain.getLanguageText(1, 255), launcher, "", "", "")
            Cnn.Close()
            Return Nothing
        End Try
    End Function

#End Region


#Region "special query"

    ''' <summary>
    ''' Looks up idOp in IDOps and inserts an Operazioni row that copies its three language names.
    ''' It returns True only when exactly one row is inserted. A missing operation or a thrown error
    ''' returns Nothing, which is False as a Boolean.
    ''' </summary>
    Public Function sqlAddOperation(ByVal idOp As Integer, ByVal txtNote As String, ByVal launcher As System.Windows.Forms.IWin32Window) As Boolean
        Dim Cnn As New OleDbConnection
        Dim myReader As OleDbDataReader
        Dim strSql As String

        strSql = "SELECT * FROM IDOps WHERE IDOp = " & idOp
        myReader = sqlGetRow(strSql, launcher, Cnn)

        If myReader IsNot Nothing AndAlso myReader.HasRows Then
            Dim insCnn As OleDbConnection
            Dim cmd As New OleDbCommand
            Dim connectionS As String
            Dim output

            strSql = "INSERT INTO Operazioni (operation, [timestamp], [user], cardID, [note], OpTxtL1, OpTxtL2, OpTxtL3 ) "
            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls below
            ' must stay in this column order.
            strSql = strSql & "VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
            cmd.CommandText = strSql
            cmd.Parameters.AddWithValue("@operation", idOp)
            ' Stored as text: day/month/year, then " - ", then hours:minutes with a dot before the
            ' seconds.
            cmd.Parameters.AddWithValue("@timestamp", Format(Now(), "dd/MM/yyyy") & " - " & Format(Now(), "HH:mm.ss"))
            ' If(x, String.Empty) substitutes an empty string when the value is Nothing.
            cmd.Parameters.AddWithValue("@user", If(frmMain.mainUser.username, String.Empty))
            cmd.Parameters.AddWithValue("@cardID", If(frmMain.mainUser.cardId, String.Empty))
            cmd.Parameters.AddWithValue("@note", If(txtNote, String.Empty))
            ' The names are read while the lookup connection is still open. Cnn is closed only
            ' after they have been copied into parameters.
            cmd.Parameters.AddWithValue("@OpTxtL1", myReader.Item("nomeL1"))
            cmd.Parameters.AddWithValue("@OpTxtL2", myReader.Item("nomeL2"))
            cmd.Parameters.AddWithValue("@OpTxtL3", myReader.Item("nomeL3"))
            Cnn.Close()

            connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
            connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
            insCnn = New OleDbConnection(connectionS)
            Try
                insCnn.Open()
                cmd.Connection = insCnn
                output = cmd.ExecuteNonQuery
                insCnn.Close()

                ' ExecuteNonQuery gives the number of affected rows, which is 1 for a successful
                ' single-row insert.
                If output = 1 Then
                    Return True
                Else
                    Return False
                End If

            Catch ex As Exception
                frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 1, frmMain.getLanguageText(17, 255), launcher, "", "", "")
                insCnn.Close()
                Return Nothing
            End Try
        End If

        ' Reached when the lookup gave no reader or no rows.
        Cnn.Close()
        Return Nothing

    End Function

    ''' <summary>
    ''' Reads the first row of tmpServScalare and picks columns by the idx suffix, so idx 2 reads
    ''' cred2, data2 and unlim2. The result holds the credit as an Integer, the data value as stored
    ''' and the unlimited flag as a Boolean.
    ''' </summary>
    Public Function sqlGetAccessData(ByVal idx As Integer, ByVal launcher As System.Windows.Forms.IWin32Window) As Object()
        Dim cmd As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim Cnn As OleDbConnection
        Dim data(3) As Object
        Dim connectionS As String
        Dim sql As String

        connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
        connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
        Cnn = New OleDbConnection(connectionS)

        cmd = New OleDbCommand
        sql = "SELECT * FROM tmpServScalare;"

        Try
            Cnn.Open()
            cmd.Connection = Cnn
            cmd.CommandText = sql
            myReader = cmd.ExecuteReader
            myReader.Read()
            ' A missing row or a value that cannot be parsed throws, and the method ends in the
            ' Catch, returning Nothing.
            data(0) = Integer.Parse(myReader.Item("cred" & idx))
            data(1) = myReader.Item("data" & idx)
            data(2) = Boolean.Parse(myReader.Item("unlim" & idx))

            Cnn.Close()

            Return data

        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(63, 255) & " " & frmMain.getLanguageText(24, 255) & vbCrLf & ex.Message, 1, 1, frmMain.getLanguageText(1, 255), launcher, "", "", "")
            Cnn.Close()
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' With chkRes True, success means exactly one affected row, so an UPDATE touching 0 or 3 rows
    ''' returns False. With chkRes False any count returns True. An error returns Nothing, which is
    ''' False.
    ''' </summary>
    Public Function sqlUpdateTable(ByVal sql As String, ByVal launcher As System.Windows.Forms.IWin32Window, Optional ByVal chkRes As Boolean = True) As Boolean
        Dim Cnn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim connectionS As String
        Dim output

        connectionS = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\resources\HSEdb.mdb';"
        connectionS = connectionS + "Jet OLEDB:Database Password='<db-password>';"
        Cnn = New OleDbConnection(connectionS)
        cmd = New OleDbCommand
        Try
            Cnn.Open()
            cmd.Connection = Cnn
            cmd.CommandText = sql
            output = cmd.ExecuteNonQuery
            Cnn.Close()

            If chkRes Then
                If output = 1 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If

        Catch ex As Exception
            frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(24, 255) & " " & ex.Message, 1, 1, frmMain.getLanguageText(17, 255), launcher, "", "", "")
            Cnn.Close()
            Return Nothing
        End Try
    End Function

#End Region

End Module
