Option Strict Off
Option Explicit On

Namespace HSEdbDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TessereTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tessere"
            tableMapping.ColumnMappings.Add("IDTessera", "IDTessera")
            tableMapping.ColumnMappings.Add("codice", "codice")
            tableMapping.ColumnMappings.Add("hex", "hex")
            tableMapping.ColumnMappings.Add("tipo", "tipo")
            tableMapping.ColumnMappings.Add("dataReg", "dataReg")
            tableMapping.ColumnMappings.Add("inizioV", "inizioV")
            tableMapping.ColumnMappings.Add("fineV", "fineV")
            tableMapping.ColumnMappings.Add("user", "user")
            tableMapping.ColumnMappings.Add("pwd", "pwd")
            tableMapping.ColumnMappings.Add("word3", "word3")
            tableMapping.ColumnMappings.Add("word4", "word4")
            tableMapping.ColumnMappings.Add("word5", "word5")
            tableMapping.ColumnMappings.Add("word6", "word6")
            tableMapping.ColumnMappings.Add("word7", "word7")
            tableMapping.ColumnMappings.Add("word8", "word8")
            tableMapping.ColumnMappings.Add("word9", "word9")
            tableMapping.ColumnMappings.Add("word10", "word10")
            tableMapping.ColumnMappings.Add("word11", "word11")
            tableMapping.ColumnMappings.Add("word12", "word12")
            tableMapping.ColumnMappings.Add("word13", "word13")
            tableMapping.ColumnMappings.Add("word14", "word14")
            tableMapping.ColumnMappings.Add("word15", "word15")
            tableMapping.ColumnMappings.Add("word16", "word16")
            tableMapping.ColumnMappings.Add("word17", "word17")
            tableMapping.ColumnMappings.Add("word18", "word18")
            tableMapping.ColumnMappings.Add("word19", "word19")
            tableMapping.ColumnMappings.Add("word20", "word20")
            tableMapping.ColumnMappings.Add("word21", "word21")
            tableMapping.ColumnMappings.Add("word22", "word22")
            tableMapping.ColumnMappings.Add("word23", "word23")
            tableMapping.ColumnMappings.Add("word24", "word24")
            tableMapping.ColumnMappings.Add("word25", "word25")
            tableMapping.ColumnMappings.Add("word26", "word26")
            tableMapping.ColumnMappings.Add("word27", "word27")
            tableMapping.ColumnMappings.Add("word28", "word28")
            tableMapping.ColumnMappings.Add("word29", "word29")
            tableMapping.ColumnMappings.Add("word30", "word30")
            tableMapping.ColumnMappings.Add("word31", "word31")
            tableMapping.ColumnMappings.Add("rifAna", "rifAna")
            tableMapping.ColumnMappings.Add("rifCamera", "rifCamera")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.TORVITIA.My.MySettings.Default.HSEdbConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT IDTessera, codice, hex, tipo, dataReg, inizioV, fineV, [user], pwd, word3"& _ 
                ", word4, word5, word6, word7, word8, word9, word10, word11, word12, word13, word"& _ 
                "14, word15, word16, word17, word18, word19, word20, word21, word22, word23, word"& _ 
                "24, word25, word26, word27, word28, word29, word30, word31, rifAna, rifCamera FR"& _ 
                "OM Tessere WHERE (tipo IN (SELECT Tipo FROM TipoCarte WHERE (isCliente = False) "& _ 
                "AND (Speciale = False)))"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        Public Overloads Overridable Function FillEmployees(ByVal dataTable As HSEdbDataSet.TessereDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
