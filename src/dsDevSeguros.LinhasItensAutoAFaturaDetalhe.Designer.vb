Option Strict Off
Option Explicit On

Partial Public Class dsDevSeguros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class itens_autoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ano() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.anoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ano' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.anoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zero() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.zeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zero' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.zeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property portas() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.portasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'portas' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.portasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property combustivel() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.combustivelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combustivel' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.combustivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bonus() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.bonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonus' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.bonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.placaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chassi() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.chassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chassi' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.chassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blindado() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.blindadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blindado' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.blindadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kitgas() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.kitgasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kitgas' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.kitgasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rastreador() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_auto.rastreadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rastreador' in table 'itens_auto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_auto.rastreadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsitemNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemNull()
            Me(Me.tableitens_auto.itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableitens_auto.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanoNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.anoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanoNull()
            Me(Me.tableitens_auto.anoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszeroNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.zeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzeroNull()
            Me(Me.tableitens_auto.zeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsportasNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.portasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetportasNull()
            Me(Me.tableitens_auto.portasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscombustivelNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.combustivelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcombustivelNull()
            Me(Me.tableitens_auto.combustivelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbonusNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.bonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbonusNull()
            Me(Me.tableitens_auto.bonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacaNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.placaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacaNull()
            Me(Me.tableitens_auto.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschassiNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.chassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchassiNull()
            Me(Me.tableitens_auto.chassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblindadoNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.blindadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblindadoNull()
            Me(Me.tableitens_auto.blindadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskitgasNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.kitgasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkitgasNull()
            Me(Me.tableitens_auto.kitgasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrastreadorNull() As Boolean
            Return Me.IsNull(Me.tableitens_auto.rastreadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrastreadorNull()
            Me(Me.tableitens_auto.rastreadorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class itens_reRow
        Inherits Global.System.Data.DataRow
        
        Private tableitens_re As itens_reDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableitens_re = CType(Me.Table,itens_reDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_re.itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item' in table 'itens_re' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_re.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens_re.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'itens_re' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens_re.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsitemNull() As Boolean
            Return Me.IsNull(Me.tableitens_re.itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemNull()
            Me(Me.tableitens_re.itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableitens_re.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableitens_re.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class propostaRow
        Inherits Global.System.Data.DataRow
        
        Private tableproposta As propostaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproposta = CType(Me.Table,propostaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableproposta.emitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emitido' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.emitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloqueio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableproposta.bloqueioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bloqueio' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.bloqueioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtfinalvig() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtfinalvigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtfinalvig' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.tipopropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoproposta' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.tipopropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property documentos() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.documentosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documentos' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.documentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sinistros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.sinistrosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sinistros' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.sinistrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property origem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.origemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'origem' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.origemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipochave() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.tipochaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipochave' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.tipochaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property digital() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.digitalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'digital' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.digitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.codchaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchave' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.codchaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.emitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemitidoNull()
            Me(Me.tableproposta.emitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbloqueioNull() As Boolean
            Return Me.IsNull(Me.tableproposta.bloqueioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbloqueioNull()
            Me(Me.tableproposta.bloqueioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tableproposta.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtfinalvigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtfinalvigNull()
            Me(Me.tableproposta.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tableproposta.seguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoraNull()
            Me(Me.tableproposta.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipopropostaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipopropostaNull()
            Me(Me.tableproposta.tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocumentosNull() As Boolean
            Return Me.IsNull(Me.tableproposta.documentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocumentosNull()
            Me(Me.tableproposta.documentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssinistrosNull() As Boolean
            Return Me.IsNull(Me.tableproposta.sinistrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsinistrosNull()
            Me(Me.tableproposta.sinistrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsorigemNull() As Boolean
            Return Me.IsNull(Me.tableproposta.origemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetorigemNull()
            Me(Me.tableproposta.origemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipochaveNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipochaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipochaveNull()
            Me(Me.tableproposta.tipochaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableproposta.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableproposta.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdigitalNull() As Boolean
            Return Me.IsNull(Me.tableproposta.digitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdigitalNull()
            Me(Me.tableproposta.digitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchaveNull() As Boolean
            Return Me.IsNull(Me.tableproposta.codchaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchaveNull()
            Me(Me.tableproposta.codchaveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class fatura_detalheRow
        Inherits Global.System.Data.DataRow
        
        Private tablefatura_detalhe As fatura_detalheDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefatura_detalhe = CType(Me.Table,fatura_detalheDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.parcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.parcelaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
