Option Strict Off
Option Explicit On

Partial Public Class HSEdbDataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccessiRowChangeEventHandler(ByVal sender As Object, ByVal e As AccessiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnagraficaRowChangeEventHandler(ByVal sender As Object, ByVal e As AnagraficaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AreeComuniRowChangeEventHandler(ByVal sender As Object, ByVal e As AreeComuniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CamereRowChangeEventHandler(ByVal sender As Object, ByVal e As CamereRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InitConfRowChangeEventHandler(ByVal sender As Object, ByVal e As InitConfRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LinguaMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As LinguaMenuRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PianiRowChangeEventHandler(ByVal sender As Object, ByVal e As PianiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LoginRowChangeEventHandler(ByVal sender As Object, ByVal e As LoginRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TipoCarteRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoCarteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tmpServScalareRowChangeEventHandler(ByVal sender As Object, ByVal e As tmpServScalareRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OperazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As OperazioniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cardInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As cardInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IDOpsRowChangeEventHandler(ByVal sender As Object, ByVal e As IDOpsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AreeGhostRowChangeEventHandler(ByVal sender As Object, ByVal e As AreeGhostRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AreeTotaliRowChangeEventHandler(ByVal sender As Object, ByVal e As AreeTotaliRowChangeEvent)
    
    Partial Public Class cardInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CellulareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inizioVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninizioV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fineVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfineV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDTesseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTessera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rifAnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrifAna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rifCameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrifCamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tessere_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTessere_Tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoCarte_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCarte_Tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeciale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cardImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncardImg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columncodice = MyBase.Columns("codice")
            Me.columnhex = MyBase.Columns("hex")
            Me.columndataReg = MyBase.Columns("dataReg")
            Me.columninizioV = MyBase.Columns("inizioV")
            Me.columnfineV = MyBase.Columns("fineV")
            Me.columnuser = MyBase.Columns("user")
            Me.columnpwd = MyBase.Columns("pwd")
            Me.columnword3 = MyBase.Columns("word3")
            Me.columnword4 = MyBase.Columns("word4")
            Me.columnword5 = MyBase.Columns("word5")
            Me.columnword6 = MyBase.Columns("word6")
            Me.columnword7 = MyBase.Columns("word7")
            Me.columnword8 = MyBase.Columns("word8")
            Me.columnword9 = MyBase.Columns("word9")
            Me.columnword10 = MyBase.Columns("word10")
            Me.columnword11 = MyBase.Columns("word11")
            Me.columnword12 = MyBase.Columns("word12")
            Me.columnword13 = MyBase.Columns("word13")
            Me.columnword14 = MyBase.Columns("word14")
            Me.columnword15 = MyBase.Columns("word15")
            Me.columnword16 = MyBase.Columns("word16")
            Me.columnword17 = MyBase.Columns("word17")
            Me.columnword18 = MyBase.Columns("word18")
            Me.columnword19 = MyBase.Columns("word19")
            Me.columnword20 = MyBase.Columns("word20")
            Me.columnword21 = MyBase.Columns("word21")
            Me.columnword22 = MyBase.Columns("word22")
            Me.columnword23 = MyBase.Columns("word23")
            Me.columnword24 = MyBase.Columns("word24")
            Me.columnword25 = MyBase.Columns("word25")
            Me.columnword26 = MyBase.Columns("word26")
            Me.columnword27 = MyBase.Columns("word27")
            Me.columnword28 = MyBase.Columns("word28")
            Me.columnword29 = MyBase.Columns("word29")
            Me.columnword30 = MyBase.Columns("word30")
            Me.columnword31 = MyBase.Columns("word31")
            Me.columnID = MyBase.Columns("ID")
            Me.columnCF = MyBase.Columns("CF")
            Me.columnPIVA = MyBase.Columns("PIVA")
            Me.columnIDTessera = MyBase.Columns("IDTessera")
            Me.columnrifAna = MyBase.Columns("rifAna")
            Me.columnrifCamera = MyBase.Columns("rifCamera")
            Me.columnTessere_Tipo = MyBase.Columns("Tessere_Tipo")
            Me.columnTipoCarte_Tipo = MyBase.Columns("TipoCarte_Tipo")
            Me.columnDescrL1 = MyBase.Columns("DescrL1")
            Me.columnDescrL2 = MyBase.Columns("DescrL2")
            Me.columnDescrL3 = MyBase.Columns("DescrL3")
            Me.columnSpeciale = MyBase.Columns("Speciale")
            Me.columnisCliente = MyBase.Columns("isCliente")
            Me.columncardImg = MyBase.Columns("cardImg")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TessereDataTable
        Inherits Global.System.Data.TypedTableBase(Of TessereRow)
        
        Private columnIDTessera As Global.System.Data.DataColumn
        
        Private columncodice As Global.System.Data.DataColumn
        
        Private columnhex As Global.System.Data.DataColumn
        
        Private columntipo As Global.System.Data.DataColumn
        
        Private columndataReg As Global.System.Data.DataColumn
        
        Private columninizioV As Global.System.Data.DataColumn
        
        Private columnfineV As Global.System.Data.DataColumn
        
        Private columnuser As Global.System.Data.DataColumn
        
        Private columnpwd As Global.System.Data.DataColumn
        
        Private columnword3 As Global.System.Data.DataColumn
        
        Private columnword4 As Global.System.Data.DataColumn
        
        Private columnword5 As Global.System.Data.DataColumn
        
        Private columnword6 As Global.System.Data.DataColumn
        
        Private columnword7 As Global.System.Data.DataColumn
        
        Private columnword8 As Global.System.Data.DataColumn
        
        Private columnword9 As Global.System.Data.DataColumn
        
        Private columnword10 As Global.System.Data.DataColumn
        
        Private columnword11 As Global.System.Data.DataColumn
        
        Private columnword12 As Global.System.Data.DataColumn
        
        Private columnword13 As Global.System.Data.DataColumn
        
        Private columnword14 As Global.System.Data.DataColumn
        
        Private columnword15 As Global.System.Data.DataColumn
        
        Private columnword16 As Global.System.Data.DataColumn
        
        Private columnword17 As Global.System.Data.DataColumn
        
        Private columnword18 As Global.System.Data.DataColumn
        
        Private columnword19 As Global.System.Data.DataColumn
        
        Private columnword20 As Global.System.Data.DataColumn
        
        Private columnword21 As Global.System.Data.DataColumn
        
        Private columnword22 As Global.System.Data.DataColumn
        
        Private columnword23 As Global.System.Data.DataColumn
        
        Private columnword24 As Global.System.Data.DataColumn
        
        Private columnword25 As Global.System.Data.DataColumn
        
        Private columnword26 As Global.System.Data.DataColumn
        
        Private columnword27 As Global.System.Data.DataColumn
        
        Private columnword28 As Global.System.Data.DataColumn
        
        Private columnword29 As Global.System.Data.DataColumn
        
        Private columnword30 As Global.System.Data.DataColumn
        
        Private columnword31 As Global.System.Data.DataColumn
        
        Private columnrifAna As Global.System.Data.DataColumn
        
        Private columnrifCamera As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tessere"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDTesseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTessera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dataRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inizioVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninizioV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fineVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfineV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property word15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnword15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDTessera = MyBase.Columns("IDTessera")
            Me.columncodice = MyBase.Columns("codice")
            Me.columnhex = MyBase.Columns("hex")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columndataReg = MyBase.Columns("dataReg")
            Me.columninizioV = MyBase.Columns("inizioV")
            Me.columnfineV = MyBase.Columns("fineV")
            Me.columnuser = MyBase.Columns("user")
            Me.columnpwd = MyBase.Columns("pwd")
            Me.columnword3 = MyBase.Columns("word3")
            Me.columnword4 = MyBase.Columns("word4")
            Me.columnword5 = MyBase.Columns("word5")
            Me.columnword6 = MyBase.Columns("word6")
            Me.columnword7 = MyBase.Columns("word7")
            Me.columnword8 = MyBase.Columns("word8")
            Me.columnword9 = MyBase.Columns("word9")
            Me.columnword10 = MyBase.Columns("word10")
            Me.columnword11 = MyBase.Columns("word11")
            Me.columnword12 = MyBase.Columns("word12")
            Me.columnword13 = MyBase.Columns("word13")
            Me.columnword14 = MyBase.Columns("word14")
            Me.columnword15 = MyBase.Columns("word15")
            Me.columnword16 = MyBase.Columns("word16")
            Me.columnword17 = MyBase.Columns("word17")
            Me.columnword18 = MyBase.Columns("word18")
            Me.columnword19 = MyBase.Columns("word19")
            Me.columnword20 = MyBase.Columns("word20")
            Me.columnword21 = MyBase.Columns("word21")
            Me.columnword22 = MyBase.Columns("word22")
            Me.columnword23 = MyBase.Columns("word23")
            Me.columnword24 = MyBase.Columns("word24")
            Me.columnword25 = MyBase.Columns("word25")
            Me.columnword26 = MyBase.Columns("word26")
            Me.columnword27 = MyBase.Columns("word27")
            Me.columnword28 = MyBase.Columns("word28")
            Me.columnword29 = MyBase.Columns("word29")
            Me.columnword30 = MyBase.Columns("word30")
            Me.columnword31 = MyBase.Columns("word31")
            Me.columnrifAna = MyBase.Columns("rifAna")
            Me.columnrifCamera = MyBase.Columns("rifCamera")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDTessera = New Global.System.Data.DataColumn("IDTessera", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTessera)
            Me.columncodice = New Global.System.Data.DataColumn("codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodice)
            Me.columnhex = New Global.System.Data.DataColumn("hex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhex)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columndataReg = New Global.System.Data.DataColumn("dataReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataReg)
            Me.columninizioV = New Global.System.Data.DataColumn("inizioV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninizioV)
            Me.columnfineV = New Global.System.Data.DataColumn("fineV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfineV)
            Me.columnuser = New Global.System.Data.DataColumn("user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser)
            Me.columnpwd = New Global.System.Data.DataColumn("pwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpwd)
            Me.columnword3 = New Global.System.Data.DataColumn("word3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword3)
            Me.columnword4 = New Global.System.Data.DataColumn("word4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword4)
            Me.columnword5 = New Global.System.Data.DataColumn("word5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword5)
            Me.columnword6 = New Global.System.Data.DataColumn("word6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword6)
            Me.columnword7 = New Global.System.Data.DataColumn("word7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword7)
            Me.columnword8 = New Global.System.Data.DataColumn("word8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword8)
            Me.columnword9 = New Global.System.Data.DataColumn("word9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword9)
            Me.columnword10 = New Global.System.Data.DataColumn("word10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword10)
            Me.columnword11 = New Global.System.Data.DataColumn("word11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword11)
            Me.columnword12 = New Global.System.Data.DataColumn("word12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword12)
            Me.columnword13 = New Global.System.Data.DataColumn("word13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword13)
            Me.columnword14 = New Global.System.Data.DataColumn("word14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword14)
            Me.columnword15 = New Global.System.Data.DataColumn("word15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword15)
            Me.columnword16 = New Global.System.Data.DataColumn("word16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword16)
            Me.columnword17 = New Global.System.Data.DataColumn("word17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword17)
            Me.columnword18 = New Global.System.Data.DataColumn("word18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword18)
            Me.columnword19 = New Global.System.Data.DataColumn("word19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword19)
            Me.columnword20 = New Global.System.Data.DataColumn("word20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword20)
            Me.columnword21 = New Global.System.Data.DataColumn("word21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword21)
            Me.columnword22 = New Global.System.Data.DataColumn("word22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword22)
            Me.columnword23 = New Global.System.Data.DataColumn("word23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword23)
            Me.columnword24 = New Global.System.Data.DataColumn("word24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword24)
            Me.columnword25 = New Global.System.Data.DataColumn("word25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword25)
            Me.columnword26 = New Global.System.Data.DataColumn("word26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword26)
            Me.columnword27 = New Global.System.Data.DataColumn("word27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword27)
            Me.columnword28 = New Global.System.Data.DataColumn("word28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword28)
            Me.columnword29 = New Global.System.Data.DataColumn("word29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword29)
            Me.columnword30 = New Global.System.Data.DataColumn("word30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword30)
            Me.columnword31 = New Global.System.Data.DataColumn("word31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnword31)
            Me.columnrifAna = New Global.System.Data.DataColumn("rifAna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrifAna)
            Me.columnrifCamera = New Global.System.Data.DataColumn("rifCamera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrifCamera)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDTessera}, true))
            Me.columnIDTessera.AutoIncrement = true
            Me.columnIDTessera.AutoIncrementSeed = -1
            Me.columnIDTessera.AutoIncrementStep = -1
            Me.columnIDTessera.AllowDBNull = false
            Me.columnIDTessera.Unique = true
            Me.columncodice.MaxLength = 255
            Me.columnhex.MaxLength = 50
            Me.columndataReg.MaxLength = 255
            Me.columninizioV.MaxLength = 255
            Me.columnfineV.MaxLength = 255
            Me.columnuser.MaxLength = 50
            Me.columnpwd.MaxLength = 50
            Me.columnword3.MaxLength = 50
            Me.columnword4.MaxLength = 50
            Me.columnword5.MaxLength = 50
            Me.columnword6.MaxLength = 50
            Me.columnword7.MaxLength = 50
            Me.columnword8.MaxLength = 50
            Me.columnword9.MaxLength = 50
            Me.columnword10.MaxLength = 50
            Me.columnword11.MaxLength = 50
            Me.columnword12.MaxLength = 50
            Me.columnword13.MaxLength = 50
            Me.columnword14.MaxLength = 50
            Me.columnword15.MaxLength = 50
            Me.columnword16.MaxLength = 50
            Me.columnword17.MaxLength = 50
            Me.columnword18.MaxLength = 50
            Me.columnword19.MaxLength = 50
            Me.columnword20.MaxLength = 50
            Me.columnword21.MaxLength = 50
            Me.columnword22.MaxLength = 50
            Me.columnword23.MaxLength = 50
            Me.columnword24.MaxLength = 50
            Me.columnword25.MaxLength = 50
            Me.columnword26.MaxLength = 50
            Me.columnword27.MaxLength = 50
            Me.columnword28.MaxLength = 50
            Me.columnword29.MaxLength = 50
            Me.columnword30.MaxLength = 50
            Me.columnword31.MaxLength = 50
            Me.columnrifCamera.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TessereRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TessereRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LoginDataTable
        
        Private columnuser As Global.System.Data.DataColumn
        
        Private columnpwd As Global.System.Data.DataColumn
        
        Private columncard As Global.System.Data.DataColumn
        
        Private columnlivAbi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Login"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnuser = MyBase.Columns("user")
            Me.columnpwd = MyBase.Columns("pwd")
            Me.columncard = MyBase.Columns("card")
            Me.columnlivAbi = MyBase.Columns("livAbi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnuser = New Global.System.Data.DataColumn("user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser)
            Me.columnpwd = New Global.System.Data.DataColumn("pwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpwd)
            Me.columncard = New Global.System.Data.DataColumn("card", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncard)
            Me.columnlivAbi = New Global.System.Data.DataColumn("livAbi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlivAbi)
            Me.columnuser.MaxLength = 50
            Me.columnpwd.MaxLength = 50
            Me.columncard.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LoginRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LoginRow)
        End Function
    End Class
End Class
