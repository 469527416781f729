' Stands in for the Jet OLE DB provider (System.Data.OleDb): a connection to the Jet database
' named by Data Source, opened as a SQLite file. |DataDirectory|, backslashes and letter case
' are resolved against the files that exist; the password part is not used.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.IO
Imports System.Linq
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend ReadOnly Readers As New List(Of OleDbDataReader)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Return CStr(b("Data Source"))
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' Neither Open nor Close raises the StateChange event in this stub, unlike
        ''' System.Data.OleDb.
        ''' </summary>
        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim c As New SqliteConnection("Data Source=" & FindFile(DataSource) & ";FailIfMissing=True")
            c.Open()
            Inner = c
        End Sub

        Public Overrides Sub Close()
            For Each r In Readers
                r.Close()
            Next
            Readers.Clear()
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolation level is ignored, and on a closed connection Inner is Nothing, so this
        ''' fails with a NullReferenceException, where System.Data.OleDb throws
        ''' InvalidOperationException.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ' Each part of the path is matched against the existing names, exact case first.
        Private Shared Function FindFile(ByVal source As String) As String
            Dim dir = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)
            Dim full = Path.GetFullPath(source.Replace("|DataDirectory|", CStr(dir) & "/").Replace("\"c, "/"c))
            Dim result = "/"
            For Each part In full.Split("/"c).Where(Function(s) s <> "")
                Dim names = If(Directory.Exists(result), Directory.GetFileSystemEntries(result).Select(Function(e) Path.GetFileName(e)).ToArray(), New String() {})
                Dim name = If(names.FirstOrDefault(Function(n) n = part), names.FirstOrDefault(Function(n) String.Equals(n, part, StringComparison.OrdinalIgnoreCase)))
                result = Path.Combine(result, If(name, part))
            Next
            Return result
        End Function

    End Class

End Namespace
