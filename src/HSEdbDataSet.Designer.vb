Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HSEdbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HSEdbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccessi As AccessiDataTable
    
    Private tableAnagrafica As AnagraficaDataTable
    
    Private tableAreeComuni As AreeComuniDataTable
    
    Private tableCamere As CamereDataTable
    
    Private tableInitConf As InitConfDataTable
    
    Private tableLinguaMenu As LinguaMenuDataTable
    
    Private tablePiani As PianiDataTable
    
    Private tableTessere As TessereDataTable
    
    Private tableLogin As LoginDataTable
    
    Private tableTipoCarte As TipoCarteDataTable
    
    Private tabletmpServScalare As tmpServScalareDataTable
    
    Private tableOperazioni As OperazioniDataTable
    
    Private tablecardInfo As cardInfoDataTable
    
    Private tableIDOps As IDOpsDataTable
    
    Private tableAreeGhost As AreeGhostDataTable
    
    Private tableAreeTotali As AreeTotaliDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Accessi")) Is Nothing) Then
                MyBase.Tables.Add(New AccessiDataTable(ds.Tables("Accessi")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("AreeComuni")) Is Nothing) Then
                MyBase.Tables.Add(New AreeComuniDataTable(ds.Tables("AreeComuni")))
            End If
            If (Not (ds.Tables("Camere")) Is Nothing) Then
                MyBase.Tables.Add(New CamereDataTable(ds.Tables("Camere")))
            End If
            If (Not (ds.Tables("InitConf")) Is Nothing) Then
                MyBase.Tables.Add(New InitConfDataTable(ds.Tables("InitConf")))
            End If
            If (Not (ds.Tables("LinguaMenu")) Is Nothing) Then
                MyBase.Tables.Add(New LinguaMenuDataTable(ds.Tables("LinguaMenu")))
            End If
            If (Not (ds.Tables("Piani")) Is Nothing) Then
                MyBase.Tables.Add(New PianiDataTable(ds.Tables("Piani")))
            End If
            If (Not (ds.Tables("Tessere")) Is Nothing) Then
                MyBase.Tables.Add(New TessereDataTable(ds.Tables("Tessere")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("TipoCarte")) Is Nothing) Then
                MyBase.Tables.Add(New TipoCarteDataTable(ds.Tables("TipoCarte")))
            End If
            If (Not (ds.Tables("tmpServScalare")) Is Nothing) Then
                MyBase.Tables.Add(New tmpServScalareDataTable(ds.Tables("tmpServScalare")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
            End If
            If (Not (ds.Tables("cardInfo")) Is Nothing) Then
                MyBase.Tables.Add(New cardInfoDataTable(ds.Tables("cardInfo")))
            End If
            If (Not (ds.Tables("IDOps")) Is Nothing) Then
                MyBase.Tables.Add(New IDOpsDataTable(ds.Tables("IDOps")))
            End If
            If (Not (ds.Tables("AreeGhost")) Is Nothing) Then
                MyBase.Tables.Add(New AreeGhostDataTable(ds.Tables("AreeGhost")))
            End If
            If (Not (ds.Tables("AreeTotali")) Is Nothing) Then
                MyBase.Tables.Add(New AreeTotaliDataTable(ds.Tables("AreeTotali")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Accessi() As AccessiDataTable
        Get
            Return Me.tableAccessi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafica() As AnagraficaDataTable
        Get
            Return Me.tableAnagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AreeComuni() As AreeComuniDataTable
        Get
            Return Me.tableAreeComuni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Camere() As CamereDataTable
        Get
            Return Me.tableCamere
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InitConf() As InitConfDataTable
        Get
            Return Me.tableInitConf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LinguaMenu() As LinguaMenuDataTable
        Get
            Return Me.tableLinguaMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Piani() As PianiDataTable
        Get
            Return Me.tablePiani
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tessere() As TessereDataTable
        Get
            Return Me.tableTessere
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Login() As LoginDataTable
        Get
            Return Me.tableLogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoCarte() As TipoCarteDataTable
        Get
            Return Me.tableTipoCarte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpServScalare() As tmpServScalareDataTable
        Get
            Return Me.tabletmpServScalare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Operazioni() As OperazioniDataTable
        Get
            Return Me.tableOperazioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cardInfo() As cardInfoDataTable
        Get
            Return Me.tablecardInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IDOps() As IDOpsDataTable
        Get
            Return Me.tableIDOps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AreeGhost() As AreeGhostDataTable
        Get
            Return Me.tableAreeGhost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AreeTotali() As AreeTotaliDataTable
        Get
            Return Me.tableAreeTotali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HSEdbDataSet = CType(MyBase.Clone,HSEdbDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Accessi")) Is Nothing) Then
                MyBase.Tables.Add(New AccessiDataTable(ds.Tables("Accessi")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("AreeComuni")) Is Nothing) Then
                MyBase.Tables.Add(New AreeComuniDataTable(ds.Tables("AreeComuni")))
            End If
            If (Not (ds.Tables("Camere")) Is Nothing) Then
                MyBase.Tables.Add(New CamereDataTable(ds.Tables("Camere")))
            End If
            If (Not (ds.Tables("InitConf")) Is Nothing) Then
                MyBase.Tables.Add(New InitConfDataTable(ds.Tables("InitConf")))
            End If
            If (Not (ds.Tables("LinguaMenu")) Is Nothing) Then
                MyBase.Tables.Add(New LinguaMenuDataTable(ds.Tables("LinguaMenu")))
            End If
            If (Not (ds.Tables("Piani")) Is Nothing) Then
                MyBase.Tables.Add(New PianiDataTable(ds.Tables("Piani")))
            End If
            If (Not (ds.Tables("Tessere")) Is Nothing) Then
                MyBase.Tables.Add(New TessereDataTable(ds.Tables("Tessere")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("TipoCarte")) Is Nothing) Then
                MyBase.Tables.Add(New TipoCarteDataTable(ds.Tables("TipoCarte")))
            End If
            If (Not (ds.Tables("tmpServScalare")) Is Nothing) Then
                MyBase.Tables.Add(New tmpServScalareDataTable(ds.Tables("tmpServScalare")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
            End If
            If (Not (ds.Tables("cardInfo")) Is Nothing) Then
                MyBase.Tables.Add(New cardInfoDataTable(ds.Tables("cardInfo")))
            End If
            If (Not (ds.Tables("IDOps")) Is Nothing) Then
                MyBase.Tables.Add(New IDOpsDataTable(ds.Tables("IDOps")))
            End If
            If (Not (ds.Tables("AreeGhost")) Is Nothing) Then
                MyBase.Tables.Add(New AreeGhostDataTable(ds.Tables("AreeGhost")))
            End If
            If (Not (ds.Tables("AreeTotali")) Is Nothing) Then
                MyBase.Tables.Add(New AreeTotaliDataTable(ds.Tables("AreeTotali")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccessi = CType(MyBase.Tables("Accessi"),AccessiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccessi) Is Nothing) Then
                Me.tableAccessi.InitVars
            End If
        End If
        Me.tableAnagrafica = CType(MyBase.Tables("Anagrafica"),AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica) Is Nothing) Then
                Me.tableAnagrafica.InitVars
            End If
        End If
        Me.tableAreeComuni = CType(MyBase.Tables("AreeComuni"),AreeComuniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreeComuni) Is Nothing) Then
                Me.tableAreeComuni.InitVars
            End If
        End If
        Me.tableCamere = CType(MyBase.Tables("Camere"),CamereDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamere) Is Nothing) Then
                Me.tableCamere.InitVars
            End If
        End If
        Me.tableInitConf = CType(MyBase.Tables("InitConf"),InitConfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInitConf) Is Nothing) Then
                Me.tableInitConf.InitVars
            End If
        End If
        Me.tableLinguaMenu = CType(MyBase.Tables("LinguaMenu"),LinguaMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinguaMenu) Is Nothing) Then
                Me.tableLinguaMenu.InitVars
            End If
        End If
        Me.tablePiani = CType(MyBase.Tables("Piani"),PianiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePiani) Is Nothing) Then
                Me.tablePiani.InitVars
            End If
        End If
        Me.tableTessere = CType(MyBase.Tables("Tessere"),TessereDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTessere) Is Nothing) Then
                Me.tableTessere.InitVars
            End If
        End If
        Me.tableLogin = CType(MyBase.Tables("Login"),LoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin) Is Nothing) Then
                Me.tableLogin.InitVars
            End If
        End If
        Me.tableTipoCarte = CType(MyBase.Tables("TipoCarte"),TipoCarteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoCarte) Is Nothing) Then
                Me.tableTipoCarte.InitVars
            End If
        End If
        Me.tabletmpServScalare = CType(MyBase.Tables("tmpServScalare"),tmpServScalareDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpServScalare) Is Nothing) Then
                Me.tabletmpServScalare.InitVars
            End If
        End If
        Me.tableOperazioni = CType(MyBase.Tables("Operazioni"),OperazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioni) Is Nothing) Then
                Me.tableOperazioni.InitVars
            End If
        End If
        Me.tablecardInfo = CType(MyBase.Tables("cardInfo"),cardInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecardInfo) Is Nothing) Then
                Me.tablecardInfo.InitVars
            End If
        End If
        Me.tableIDOps = CType(MyBase.Tables("IDOps"),IDOpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDOps) Is Nothing) Then
                Me.tableIDOps.InitVars
            End If
        End If
        Me.tableAreeGhost = CType(MyBase.Tables("AreeGhost"),AreeGhostDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreeGhost) Is Nothing) Then
                Me.tableAreeGhost.InitVars
            End If
        End If
        Me.tableAreeTotali = CType(MyBase.Tables("AreeTotali"),AreeTotaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreeTotali) Is Nothing) Then
                Me.tableAreeTotali.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HSEdbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/HSEdbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccessi = New AccessiDataTable()
        MyBase.Tables.Add(Me.tableAccessi)
        Me.tableAnagrafica = New AnagraficaDataTable()
        MyBase.Tables.Add(Me.tableAnagrafica)
        Me.tableAreeComuni = New AreeComuniDataTable()
        MyBase.Tables.Add(Me.tableAreeComuni)
        Me.tableCamere = New CamereDataTable()
        MyBase.Tables.Add(Me.tableCamere)
        Me.tableInitConf = New InitConfDataTable()
        MyBase.Tables.Add(Me.tableInitConf)
        Me.tableLinguaMenu = New LinguaMenuDataTable()
        MyBase.Tables.Add(Me.tableLinguaMenu)
        Me.tablePiani = New PianiDataTable()
        MyBase.Tables.Add(Me.tablePiani)
        Me.tableTessere = New TessereDataTable()
        MyBase.Tables.Add(Me.tableTessere)
        Me.tableLogin = New LoginDataTable()
        MyBase.Tables.Add(Me.tableLogin)
        Me.tableTipoCarte = New TipoCarteDataTable()
        MyBase.Tables.Add(Me.tableTipoCarte)
        Me.tabletmpServScalare = New tmpServScalareDataTable()
        MyBase.Tables.Add(Me.tabletmpServScalare)
        Me.tableOperazioni = New OperazioniDataTable()
        MyBase.Tables.Add(Me.tableOperazioni)
        Me.tablecardInfo = New cardInfoDataTable()
        MyBase.Tables.Add(Me.tablecardInfo)
        Me.tableIDOps = New IDOpsDataTable()
        MyBase.Tables.Add(Me.tableIDOps)
        Me.tableAreeGhost = New AreeGhostDataTable()
        MyBase.Tables.Add(Me.tableAreeGhost)
        Me.tableAreeTotali = New AreeTotaliDataTable()
        MyBase.Tables.Add(Me.tableAreeTotali)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccessi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagrafica() As Boolean
        Return false
    End Function
    
End Class
