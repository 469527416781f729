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
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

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

    ' The types the table adapters give their parameters; the values do not change the binding.
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Boolean] = 11
        UnsignedTinyInt = 17
        Binary = 128
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

End Namespace
