Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class impostosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrutoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.brutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrutoNull()
            Me(Me.tableimpostos.brutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsirNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.irColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetirNull()
            Me(Me.tableimpostos.irColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsissNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.issColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetissNull()
            Me(Me.tableimpostos.issColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinssNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.inssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinssNull()
            Me(Me.tableimpostos.inssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebitoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.debitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebitoNull()
            Me(Me.tableimpostos.debitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscreditoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.creditoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcreditoNull()
            Me(Me.tableimpostos.creditoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableimpostos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsliquidoNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.liquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetliquidoNull()
            Me(Me.tableimpostos.liquidoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pDetalhadaRow
        Inherits Global.System.Data.DataRow
        
        Private tablepDetalhada As pDetalhadaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepDetalhada = CType(Me.Table,pDetalhadaDataTable)
            End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.premioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premio' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.premioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property segurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.seguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'segurado' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.seguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emitido() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.emitidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emitido' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.emitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.ramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.apoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.propostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proposta' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.propostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.pastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pasta' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.pastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comissaototal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.comissaototalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissaototal' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.comissaototalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.tipodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipods' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.tipodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grupo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.grupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.grupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpfcnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.cpfcnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpfcnpj' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.cpfcnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nproposta' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.npropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentagemcomissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.porcentagemcomissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentagemcomissao' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.porcentagemcomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablepDetalhada.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nendosso' in table 'pDetalhada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepDetalhada.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablepDetalhada.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspremioNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.premioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpremioNull()
            Me(Me.tablepDetalhada.premioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablepDetalhada.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.seguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoraNull()
            Me(Me.tablepDetalhada.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.produtorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprodutorNull()
            Me(Me.tablepDetalhada.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.seguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoNull()
            Me(Me.tablepDetalhada.seguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablepDetalhada.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.emitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemitidoNull()
            Me(Me.tablepDetalhada.emitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.ramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramoNull()
            Me(Me.tablepDetalhada.ramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.apoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapoliceNull()
            Me(Me.tablepDetalhada.apoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostaNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.propostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostaNull()
            Me(Me.tablepDetalhada.propostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspastaNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.pastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpastaNull()
            Me(Me.tablepDetalhada.pastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomissaototalNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.comissaototalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomissaototalNull()
            Me(Me.tablepDetalhada.comissaototalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipodsNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.tipodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipodsNull()
            Me(Me.tablepDetalhada.tipodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrupoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.grupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrupoNull()
            Me(Me.tablepDetalhada.grupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.cpfcnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfcnpjNull()
            Me(Me.tablepDetalhada.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.npropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnpropostaNull()
            Me(Me.tablepDetalhada.npropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporcentagemcomissaoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.porcentagemcomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporcentagemcomissaoNull()
            Me(Me.tablepDetalhada.porcentagemcomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tablepDetalhada.nendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnendossoNull()
            Me(Me.tablepDetalhada.nendossoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class cGeralRow
        Inherits Global.System.Data.DataRow
        
        Private tablecGeral As cGeralDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablecGeral = CType(Me.Table,cGeralDataTable)
            End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcela() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.parcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.parcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property segurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.seguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'segurado' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.seguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.ramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.apoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecGeral.propostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proposta' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecGeral.propostaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
