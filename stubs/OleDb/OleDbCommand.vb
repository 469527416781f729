' Stands in for the Jet OLE DB provider (System.Data.OleDb): a command whose Jet SQL is turned
' into SQLite SQL, with the ? parameters bound by position.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = ToSqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c = ToSqlite()
                Return c.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        ''' <summary>
        ''' The behavior argument is ignored, so CommandBehavior.CloseConnection or SingleRow has no
        ''' effect in this stub, unlike System.Data.OleDb, which honors them.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Using c = ToSqlite(), r = c.ExecuteReader()
                Dim reader As New OleDbDataReader(r)
                _connection.Readers.Add(reader)
                Return reader
            End Using
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' An empty body; System.Data.OleDb prepares the statement on the data source here.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, where System.Data.OleDb asks the provider to stop the running
        ''' command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim c As New SqliteCommand(JetToSqlite(CommandText), _connection.Inner)
            If _transaction IsNot Nothing Then c.Transaction = _transaction.Inner
            ' Only each parameter's Value is passed on, so type, size and direction are ignored
            ' and output parameters never receive values; CommandType and CommandTimeout are not
            ' applied either, unlike System.Data.OleDb.
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return c
        End Function

        ' Outside string literals and quoted names: "DELETE * FROM" and "DELETE * FROM(t)" lose
        ' the star and the brackets, "UPDATE t" drops the "t." before its columns, Yes/No become 1/0.
        Private Shared Function JetToSqlite(ByVal sql As String) As String
            Dim parts = Regex.Split(sql, "('(?:[^']|'')*'|""(?:[^""]|"""")*""|\[[^\]]*\]|`[^`]*`)")
            Dim table = Regex.Match(parts(0), "^\s*UPDATE\s+(\w+)\s", RegexOptions.IgnoreCase).Groups(1).Value
            For i = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i), "^\s*DELETE\s*\*\s*FROM\s*(?:\(\s*(\w+)\s*\))?", "DELETE FROM $1 ", RegexOptions.IgnoreCase)
                If table <> "" Then parts(i) = Regex.Replace(parts(i), "\b" & table & "\.", "", RegexOptions.IgnoreCase)
                parts(i) = Regex.Replace(parts(i), "(?<![\w.])(Yes|No)(?![\w.])", Function(m) If(m.Value.Length = 3, "1", "0"), RegexOptions.IgnoreCase)
            Next
            Return String.Concat(parts)
        End Function

    End Class

End Namespace
