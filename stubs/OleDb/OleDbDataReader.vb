' Stands in for the Jet OLE DB provider (System.Data.OleDb): a forward-only reader over the
' rows of a SQLite query, read in full when the command runs so that the database stays
' unlocked. Names are looked up ignoring case; a name that two tables share comes back as
' "table.name", as Jet names it. Closing the connection closes the reader.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Linq
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _names As String()
        Private ReadOnly _types As Type()
        Private ReadOnly _rows As New List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _closed As Boolean

        Friend Sub New(ByVal r As SqliteDataReader)
            _names = Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i)).ToArray()
            _types = Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetFieldType(i)).ToArray()
            If _names.Distinct(StringComparer.OrdinalIgnoreCase).Count() < _names.Length Then
                Dim schema = r.GetSchemaTable(), plain = _names.ToArray()
                For i = 0 To _names.Length - 1
                    Dim n = plain(i)
                    If plain.Count(Function(x) String.Equals(x, n, StringComparison.OrdinalIgnoreCase)) > 1 Then _names(i) = schema.Rows(i)("BaseTableName").ToString() & "." & n
                Next
            End If
            While r.Read()
                Dim values(r.FieldCount - 1) As Object
                r.GetValues(values)
                _rows.Add(values)
            End While
            _recordsAffected = r.RecordsAffected
        End Sub

        Private ReadOnly Property Row As Object()
            Get
                If _closed Then Throw New InvalidOperationException("The reader is closed.")
                If _position < 0 OrElse _position >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return _rows(_position)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("The reader is closed.")
            _position = Math.Min(_position + 1, _rows.Count)
            Return _position < _rows.Count
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                If _closed Then Throw New InvalidOperationException("The reader is closed.")
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides Sub Close()
            _closed = True
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return Row(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim n = Math.Min(values.Length, _names.Length)
            Array.Copy(Row, values, n)
            Return n
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Dim i = Array.FindIndex(_names, Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        ''' <summary>
        ''' Gives the .NET type name such as Int64, where System.Data.OleDb gives the provider's
        ''' type name such as DBTYPE_I4.
        ''' </summary>
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _types(ordinal).Name
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Length
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Always False in this stub, so only the first result set is kept, while System.Data.OleDb
        ''' moves on to a batch's next result.
        ''' </summary>
        Public Overrides Function NextResult() As Boolean
            Return False
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return GetValue(ordinal) Is DBNull.Value
        End Function

        ''' <summary>
        ''' These getters convert whatever value SQLite returned, so GetInt32 on a text column
        ''' parses it, whereas System.Data.OleDb throws InvalidCastException when the column's type
        ''' differs.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        ''' <summary>
        ''' GetBytes, GetChars and GetSchemaTable throw NotSupportedException in this stub, unlike
        ''' System.Data.OleDb, where they read binary or text data in pieces and describe the
        ''' columns.
        ''' </summary>
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Throw New NotSupportedException()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

    End Class

End Namespace
