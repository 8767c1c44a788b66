Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class parcelasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.pastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pasta' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.pastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparcelas.chaveparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveparcela' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparcelas.chaveparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscheckNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.checkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcheckNull()
            Me(Me.tableparcelas.checkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tableparcelas.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tableparcelas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableparcelas.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagamentoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagamentoNull()
            Me(Me.tableparcelas.pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.formaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformaNull()
            Me(Me.tableparcelas.formaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.ramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramoNull()
            Me(Me.tableparcelas.ramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.seguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoraNull()
            Me(Me.tableparcelas.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.apoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapoliceNull()
            Me(Me.tableparcelas.apoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclienteNull()
            Me(Me.tableparcelas.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableparcelas.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.propostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostaNull()
            Me(Me.tableparcelas.propostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspastaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.pastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpastaNull()
            Me(Me.tableparcelas.pastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableparcelas.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveparcelaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.chaveparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveparcelaNull()
            Me(Me.tableparcelas.chaveparcelaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class consultaparcelasRow
        Inherits Global.System.Data.DataRow
        
        Private tableconsultaparcelas As consultaparcelasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconsultaparcelas = CType(Me.Table,consultaparcelasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nparcela() As String
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.nparcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nparcela' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.vencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property forma() As String
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.formaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forma' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.formaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtpagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.dtpagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtpagamento' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.dtpagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaostatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.descricaostatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaostatus' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.descricaostatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveparcela() As String
            Get
                Try 
                    Return CType(Me(Me.tableconsultaparcelas.chaveparcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveparcela' in table 'consultaparcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconsultaparcelas.chaveparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tableconsultaparcelas.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tableconsultaparcelas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableconsultaparcelas.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformaNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.formaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformaNull()
            Me(Me.tableconsultaparcelas.formaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableconsultaparcelas.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.dtpagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpagamentoNull()
            Me(Me.tableconsultaparcelas.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaostatusNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.descricaostatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaostatusNull()
            Me(Me.tableconsultaparcelas.descricaostatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveparcelaNull() As Boolean
            Return Me.IsNull(Me.tableconsultaparcelas.chaveparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveparcelaNull()
            Me(Me.tableconsultaparcelas.chaveparcelaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class baixa_comissoesRow
        Inherits Global.System.Data.DataRow
        
        Private tablebaixa_comissoes As baixa_comissoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebaixa_comissoes = CType(Me.Table,baixa_comissoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.ramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.apoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.tipopropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoproposta' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.tipopropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcela() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.parcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.parcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property segurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.seguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'segurado' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.seguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.dsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ds' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.dsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.indiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indice' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.indiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property baixa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.baixaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'baixa' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.baixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nendosso' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtfinalvig' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ntitulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.ntituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ntitulo' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.ntituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecomissao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes.chavecomissaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavecomissao' in table 'baixa_comissoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes.chavecomissaoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
