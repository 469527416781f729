Option Strict Off
Option Explicit On

Partial Public Class HSEdbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cardInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word10() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word10' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word11() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word11' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word12() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word12' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word13() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word13' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word14() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word14' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word15() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word15' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word16() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word16' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word17() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word17' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word18() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word18' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word19() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word19' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word20() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word20' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word21() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word21' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word22() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word22' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word23() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word23' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word24() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word24' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word25() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word25' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word26() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word26' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word27() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word27' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word28() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word28' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word29() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word29' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word30() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word30' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property word31() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.word31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'word31' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.word31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CF() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.CFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CF' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.PIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PIVA' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.PIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDTessera() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.IDTesseraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDTessera' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.IDTesseraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rifAna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.rifAnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rifAna' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.rifAnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rifCamera() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.rifCameraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rifCamera' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.rifCameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tessere_Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.Tessere_TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tessere_Tipo' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.Tessere_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCarte_Tipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.TipoCarte_TipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCarte_Tipo' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.TipoCarte_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.DescrL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrL1' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.DescrL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.DescrL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrL2' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.DescrL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.DescrL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrL3' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.DescrL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Speciale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.SpecialeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Speciale' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.SpecialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.isClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'isCliente' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.isClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cardImg() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablecardInfo.cardImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cardImg' nella tabella 'cardInfo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecardInfo.cardImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCognomeNull() As Boolean
            Return Me.IsNull(Me.tablecardInfo.CognomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCognomeNull()
            Me(Me.tablecardInfo.CognomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tablecardInfo.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeNull()
            Me(Me.tablecardInfo.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tablecardInfo.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tablecardInfo.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tablecardInfo.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAPNull()
            Me(Me.tablecardInfo.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
