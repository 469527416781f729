' Stands in for the Jet OLE DB provider (System.Data.OleDb): a command parameter. Jet binds
' parameters to the ? marks by position; the names are not used for binding.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            ParameterName = name
            Me.OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

    End Class

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        [Boolean] = 11
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

End Namespace
